Imports System.Data.SQLite

''' <summary>
''' Drives QSO_Data as a user would: saving, duplicate checks, band, country, distance, editing, the
''' call book and the date button, all against the YB1ABC table.
''' </summary>
Public Class QsoDataTests
    Inherits Ui

    ''' <summary>
    ''' Stored in date_qso as its yyyyMMddHHmmss digits, which the edit test uses as its key.
    ''' </summary>
    Private ReadOnly QsoTime As New DateTime(2026, 12, 15, 10, 30, 45)

    Public Sub New()
        For Each name In {"IARU-COUNTRY.txt", "continent.txt"}
            ' The form reads the country and continent lists from the working folder, so they are
            ' copied in from the test output.
            File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, name), name)
        Next
        LogIn("YB1ABC")
    End Sub

    ''' <summary>Opens the contact form as the log window does.</summary>
    Private Function OpenData(state As FormState, Optional dateQso As String = Nothing, Optional callsign As String = Nothing) As QSO_Data
        ' The mode and key are set before Show, so Load sees them.
        Dim f As New QSO_Data With {.State = state, .date_qso = dateQso, .s_callsign = callsign}
        f.Show()
        ' The tests raise the focus events themselves, so no text box holds the focus.
        f.ActiveControl = f.btnClose
        Return f
    End Function

    Private Sub FillContact(f As QSO_Data, callsign As String)
        f.DTP_Tanggal.Value = QsoTime
        f.TxtCallsign.Text = callsign
        f.TxtOperator.Text = "Budi"
        f.TxtFreq.Text = "14.074"
        ' Leaving the frequency box sets the band, 20m for 14.074.
        Raise(f.TxtFreq, "OnLostFocus", EventArgs.Empty)
        f.CboMode.Text = "FT8"
        f.TxtRST.Text = "59"
        f.TxtMyRST.Text = "57"
        f.TxtGridSquare.Text = "PM95"
    End Sub

    ''' <summary>
    ''' Each row comes back as its values joined with "|".
    ''' </summary>
    Private Function Rows(sql As String) As List(Of String)
        Dim found As New List(Of String)
        Using cn As New SQLiteConnection(cnString)
            cn.Open()
            Using r = New SQLiteCommand(sql, cn).ExecuteReader()
                While r.Read()
                    found.Add(String.Join("|", Enumerable.Range(0, r.FieldCount).Select(Function(i) r.GetValue(i).ToString())))
                End While
            End Using
        End Using
        Return found
    End Function

    <Fact>
    Public Sub SaveNeedsTheRequiredFieldsThenStoresTheRowAndTheAdifRecord()
        Dim f = OpenData(FormState.adStateAddMode)
        FillContact(f, "")
        ' With an empty call, the save is refused and only the required-fields message is shown.
        f.btnSave.PerformClick()
        Assert.Equal({"Call Sign/Frekuensi/Mode/RST harus diisi"}, Shown)

        f.TxtCallsign.Text = "YC2XYZ"
        ' Enter in the last RST box saves, just as the Save button does.
        Raise(f.TxtMyRST, "OnKeyPress", New KeyPressEventArgs(ChrW(13)))
        ' The band was derived from the frequency, and the date comes from the date picker.
        Assert.Equal({"20261215103045|YC2XYZ|Budi|20m|14.074|FT8|59|57|PM95"}, Rows("SELECT date_qso, callsign, operator, band, frequency, mode, rst, my_rst, GridSquare FROM qso_YB1ABC"))
        Dim adif = File.ReadAllText(Assert.Single(IO.Directory.GetFiles(Folder, "YB1ABC-YC2XYZ-*.adi")))
        ' Each ADIF length counts the value's characters, for example 6 for YC2XYZ and 6 for
        ' 14.074.
        Assert.StartsWith("<CALL:6>YC2XYZ <QSO_DATE:8>20261215 <TIME_ON:6>103045 <BAND:3>20m <FREQ:6>14.074 <MODE:3>FT8 <RST_SENT:2>59 <RST_RCVD:2>57", adif)
        Assert.EndsWith("<EOR>" & Environment.NewLine, adif)
        ' After a save, the call, operator and grid boxes are cleared for the next contact.
        Assert.Equal({"", "", ""}, {f.TxtCallsign.Text, f.TxtOperator.Text, f.TxtGridSquare.Text})
        Assert.Equal("YC2XYZ successfully saved (NEW DATA)", f.LblPesan.Text)
    End Sub

    <Fact>
    Public Sub BandFollowsTheFrequencyAndIsClearedOutsideEveryBand()
        Dim f = OpenData(FormState.adStateAddMode)
        f.TxtFreq.Text = "7.05"
        Raise(f.TxtFreq, "OnLostFocus", EventArgs.Empty)
        ' 7.05 falls in the 40m band.
        Assert.Equal("40m", f.TxtBand.Text)
        f.TxtFreq.Text = "14.5"
        Raise(f.TxtFreq, "OnLostFocus", EventArgs.Empty)
        ' 14.5 falls outside every band, so the band is cleared.
        Assert.Equal("", f.TxtBand.Text)
    End Sub

    <Fact>
    Public Sub TheSameCallBandAndMinuteIsWarnedAndRejected()
        Dim f = OpenData(FormState.adStateAddMode)
        FillContact(f, "YC2XYZ")
        f.btnSave.PerformClick()
        Assert.Empty(Shown)

        FillContact(f, "YC2XYZ")
        ' The duplicate warning comes while the form is being filled, before any save.
        Assert.Equal("Data Dupe : QSO pada waktu dan band yang sama", Shown(0))
        f.btnSave.PerformClick()
        ' The refusal shows the contact's time as dd-MM-yyyy HH:mm:ss.
        Assert.Equal("Duplikat Data : 15-12-2026 10:30:45", Shown.Last())
        Assert.Single(Rows("SELECT * FROM qso_YB1ABC"))

        ' The refused row is dropped, so the next contact in the same form saves on its own.
        FillContact(f, "VK2ABC")
        f.btnSave.PerformClick()
        Assert.Equal("VK2ABC successfully saved (NEW DATA)", f.LblPesan.Text)
        Assert.Equal({"VK2ABC", "YC2XYZ"}, Rows("SELECT callsign FROM qso_YB1ABC ORDER BY callsign"))
    End Sub

    <Fact>
    Public Sub CountryComesFromTheFilesWithTheLastMatchingLineWinning()
        Dim f = OpenData(FormState.adStateAddMode)
        f.TxtCallsign.Text = "KH6ABC"
        Raise(f.TxtCallsign, "OnLostFocus", EventArgs.Empty)
        ' One lookup fills the country, DXCC, prefix, continent and both zones.
        Assert.Equal({"Hawaii", "110", "KH6", "OC", "31", "61"}, {f.TxtCountry.Text, f.TxtDXCC.Text, f.TxtPrefix.Text, f.TxtContinent.Text, f.TxtCQZ.Text, f.TxtITUZ.Text})
        f.TxtCallsign.Text = "W"
        Raise(f.TxtCallsign, "OnLostFocus", EventArgs.Empty)
        ' A bare W still finds a country.
        Assert.Equal("United States", f.TxtCountry.Text)
    End Sub

    <Fact>
    Public Sub AMissingCountryFileFindsNoCountryAndTheContactStillSaves()
        ' Deleted before the form opens, so Load finds no country list.
        File.Delete("IARU-COUNTRY.txt")
        Dim f = OpenData(FormState.adStateAddMode)
        FillContact(f, "YC2XYZ")
        Raise(f.TxtCallsign, "OnLostFocus", EventArgs.Empty)
        Assert.Equal("", f.TxtCountry.Text)
        f.btnSave.PerformClick()
        Assert.Equal({"YC2XYZ"}, Rows("SELECT callsign FROM qso_YB1ABC"))
    End Sub

    <Fact>
    Public Sub OnlineLookupsThatCannotReachTheirServicesLeaveTheFormWorking()
        Dim proxy = Net.WebRequest.DefaultWebProxy
        ' Nothing listens on this port, so every service is unreachable.
        Net.WebRequest.DefaultWebProxy = New Net.WebProxy("http://127.0.0.1:1")
        Try
            Dim f = OpenData(FormState.adStateAddMode)
            f.ChkInternet.Checked = True
            ' Ticking the box shows a single notice, even with every service unreachable.
            Assert.StartsWith("Koneksi Online", Assert.Single(Shown))
            ' A QRZ session opened earlier.
            qrz_open = True
            f.TxtCallsign.Text = "YC2XYZ"
            Raise(f.TxtCallsign, "OnLostFocus", EventArgs.Empty)
            ' The country still comes from the local list.
            Assert.Equal("Indonesia", f.TxtCountry.Text)
        Finally
            Net.WebRequest.DefaultWebProxy = proxy
            qrz_open = False
        End Try
    End Sub

    <Fact>
    Public Sub DistanceIsWorkedOutFromFourAndSixCharacterGridSquares()
        Dim f = OpenData(FormState.adStateAddMode)
        f.TxtGridSquare.Text = "PM95"
        Raise(f.TxtGridSquare, "OnLostFocus", EventArgs.Empty)
        ' A four-character grid is extended with ll; my grid is the one given at login.
        Assert.Equal({"PM95ll", "OI33jq", "5735"}, {f.TxtGridSquare.Text, f.TxtMyGrid.Text, f.TxtDistance.Text})
        f.TxtGridSquare.Text = "pm95LL"
        Raise(f.TxtGridSquare, "OnLostFocus", EventArgs.Empty)
        ' Case doesn't matter: the six-character form of the same square gives the same distance.
        Assert.Equal("5735", f.TxtDistance.Text)
    End Sub

    <Fact>
    Public Sub EditLoadsTheContactByDateAndCallAndSavesTheChange()
        Dim add = OpenData(FormState.adStateAddMode)
        FillContact(add, "YC2XYZ")
        add.btnSave.PerformClick()

        ' The log window opens the form by these two values, the date digits and the call.
        Dim f = OpenData(FormState.adStateEditMode, "20261215103045", "YC2XYZ")
        ' The date picker is set back to the saved time.
        Assert.Equal({"YC2XYZ", "Budi", "20m", "PM95", QsoTime.ToString()}, {f.TxtCallsign.Text, f.TxtOperator.Text, f.TxtBand.Text, f.TxtGridSquare.Text, f.DTP_Tanggal.Value.ToString()})
        f.TxtOperator.Text = "Budi Santoso"
        f.btnSave.PerformClick()
        Assert.Equal("YC2XYZ successfully saved (DATA EDITED)", f.LblPesan.Text)
        ' The edit changes the existing row rather than adding a second one.
        Assert.Equal({"YC2XYZ|Budi Santoso"}, Rows("SELECT callsign, operator FROM qso_YB1ABC"))
    End Sub

    <Fact>
    Public Sub AnUnknownCallOffersRekamAndIsFoundNextTime()
        Dim f = OpenData(FormState.adStateAddMode)
        f.TxtCallsign.Text = "YC2XYZ"
        Raise(f.TxtCallsign, "OnLostFocus", EventArgs.Empty)
        ' An unknown call shows one message and offers BtnNewCall.
        Assert.StartsWith("Call Sign tidak ditemukan", Assert.Single(Shown))
        Assert.True(f.BtnNewCall.Visible)
        f.TxtOperator.Text = "Budi"
        f.BtnNewCall.PerformClick()
        ' The new call and its operator are written as one tab-separated line.
        Assert.Equal({"YC2XYZ" & vbTab & "Budi"}, File.ReadAllLines("CallBookNew.txt"))
        Assert.False(f.BtnNewCall.Visible)

        f.TxtOperator.Text = ""
        Raise(f.TxtCallsign, "OnLostFocus", EventArgs.Empty)
        Assert.Equal("Budi", f.TxtOperator.Text)
        ' The second lookup finds the call in that file and fills the operator without another
        ' message.
        Assert.Single(Shown)
    End Sub

    <Fact>
    Public Sub SesuaikanRestoresTheActivityAndTheUtcButtonSetsTheClock()
        Dim f = OpenData(FormState.adStateAddMode)
        ' The activity text comes from the login.
        Assert.Equal("Contest", f.RtbKegiatan.Text)
        f.TxtCallsign.Text = "YC2XYZ"
        Raise(f.TxtCallsign, "OnLostFocus", EventArgs.Empty)
        ' A lookup clears the activity; ticking ChkKegiatan restores it.
        Assert.Equal("", f.RtbKegiatan.Text)
        f.ChkKegiatan.Checked = True
        Assert.Equal("Contest", f.RtbKegiatan.Text)

        f.DTP_Tanggal.Value = QsoTime
        f.BtnTanggal.PerformClick()
        ' BtnTanggal sets the picker to the current UTC time, allowing 5 seconds before and 1
        ' after.
        Assert.InRange(f.DTP_Tanggal.Value, Now.ToUniversalTime.AddSeconds(-5), Now.ToUniversalTime.AddSeconds(1))
    End Sub
End Class
