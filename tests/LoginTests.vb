Imports System.Data.SQLite

Public Class LoginTests
    Inherits Ui

    <Fact>
    Public Sub StartFillsTheFieldsFromTheFilesAndShowsTheTrial()
        ' The four files that Login reads when it starts.
        File.WriteAllText("my_call.txt", "YB1ABC")
        File.WriteAllText("my_grid.txt", "OI33jq")
        File.WriteAllText("kegiatan.txt", "Contest")
        File.WriteAllText("home_call.txt", "YB0XYZ")
        ' A culture whose date text is short ("15-12-26") still starts with today's date.
        Dim culture = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("fr-BE")
        Try
            Dim f = Open(Of Login)()
            Assert.Equal({"YB1ABC", "OI33jq", "Contest", "YB0XYZ"}, {f.TxtCallSign.Text, f.TxtGrid.Text, f.RtbKegiatan.Text, f.TxtHomeCall.Text})
            ' The only message box shown on start is the trial notice.
            Assert.StartsWith("Masa Free Premium tersisa :", Assert.Single(Shown))
            ' startdate holds today's date in UTC.
            Assert.Equal(Now.ToUniversalTime.Date, startdate)
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try
    End Sub

    <Fact>
    Public Sub EnterSavesTheFilesCreatesTheLogAndListsIt()
        Dim f = Open(Of Login)()
        f.TxtCallSign.Text = "YB1ABC"
        f.TxtGrid.Text = "OI33jq"
        f.RtbKegiatan.Text = "Contest"
        f.TxtHomeCall.Text = "YB0XYZ"
        Dim listed As String() = Nothing
        ' Reads the callsign column of the log window that BtnOK opens, before Ui closes it.
        OnDialog = Sub(d) listed = CType(d, QSO_List).LvQSO.Items.Cast(Of ListViewItem).Select(Function(i) i.SubItems(1).Text).ToArray()
        f.BtnOK.PerformClick()
        ' BtnOK writes each field back to its file.
        Assert.Equal({"YB1ABC", "OI33jq", "Contest", "YB0XYZ"}, {"my_call.txt", "my_grid.txt", "kegiatan.txt", "home_call.txt"}.Select(AddressOf File.ReadAllText))
        Assert.Contains("Database YB1ABC is ready !!", Shown)
        ' The newly created table lists no contacts.
        Assert.Empty(listed)
        Assert.True(f.Visible)

        Using cn As New SQLiteConnection(cnString)
            cn.Open()
            ' A row added straight into the table that the first entry created.
            Dim cmd As New SQLiteCommand("INSERT INTO qso_YB1ABC (date_qso, callsign, band) VALUES (@d, @c, '20m')", cn)
            cmd.Parameters.AddWithValue("@d", "20261215103000")
            cmd.Parameters.AddWithValue("@c", "YC2XYZ")
            cmd.ExecuteNonQuery()
        End Using
        f.TxtCallSign.Text = "YD3DEF"
        ' Another call gets its own table, so nothing is listed.
        f.BtnOK.PerformClick()
        Assert.Empty(listed)
        f.TxtCallSign.Text = "YB1ABC"
        f.BtnOK.PerformClick()
        ' Entering YB1ABC again lists the inserted row, so each call's table is kept between
        ' entries.
        Assert.Equal({"YC2XYZ"}, listed)
    End Sub

    <Fact>
    Public Sub AboutUsShowsTheTitleAndVersionAndCloses()
        Dim f = Open(Of Login)()
        Dim labels As String() = Nothing
        OnDialog = Sub(d)
                       Dim about = CType(d, QSO_AboutUs)
                       labels = {about.LblTitle.Text, about.LblVersion.Text}
                       about.BtnClose.PerformClick()
                   End Sub
        ' Ui reads the labels and closes the dialog with its own button; Login stays visible.
        f.BtnAboutUs.PerformClick()
        Assert.Equal({QsoLog.My.Application.Info.Title, "Version " & QsoLog.My.Application.Info.Version.ToString}, labels)
        Assert.True(f.Visible)
    End Sub
End Class
