''' <summary>
''' Checks the tool forms: the Cabrillo header written by ADIF2CAB and its saved entries,
''' QSO_MyAddress's files and member level, the print instructions, and that Report and Premium open
''' from the log window and close. Every form is opened as a new instance after logging in as
''' YB1ABC.
''' </summary>
Public Class ToolFormsTests
    Inherits Ui

    Public Sub New()
        LogIn("YB1ABC")
    End Sub

    <Fact>
    Public Sub Adif2CabShowsTheDefaultsThenCreatesTheCabrilloHeaderAndKeepsTheEntries()
        Dim f = Open(Of ADIF2CAB)()
        ' The defaults shown before anything is entered.
        Assert.Equal({"MELMEFEN", "name=", "address1="}, {f.TxtClub.Text, f.TxtName.Text, f.TxtAddress1.Text})
        f.CboContest.Text = "CQ-WW-SSB"
        f.CboCategoryOperator.Text = "SINGLE-OP"
        f.CboCategoryMode.Text = "PH"
        f.TxtName.Text = "Budi"
        f.TxtAddress1.Text = "Jl. Merdeka 1"
        f.TxtAddress2.Text = ""
        f.TxtAddress3.Text = "Jakarta"
        f.TxtOperators.Text = "YB1ABC"
        f.TxtEmail.Text = "budi@example.com"
        f.TxtSoapBox.Text = "73 de YB1ABC"
        f.BtnCreate.PerformClick()

        ' The log is written to the YB1ABC_CAB folder, with a file name built from the call.
        Dim log = File.ReadAllLines(Assert.Single(IO.Directory.GetFiles(Path.Combine(Folder, "YB1ABC_CAB"), "YB1ABC-cab-*.log")))
        Assert.Equal("START-OF-LOG: 3.0", log(0))
        Assert.Equal({"CONTEST: CQ-WW-SSB", "CALLSIGN: YB1ABC", "CATEGORY-OPERATOR: SINGLE-OP"}, log.Skip(1).Take(3))
        Assert.Contains("CATEGORY-MODE: PH", log)
        Assert.Contains("SOAPBOX: 73 de YB1ABC", log)
        ' Exactly one LOCATION line.
        Assert.Single(log, Function(l) l.StartsWith("LOCATION:"))
        ' The empty second address line writes no ADDRESS line, so only two follow NAME.
        Assert.Equal({"CLUB: MELMEFEN", "NAME: Budi", "ADDRESS: Jl. Merdeka 1", "ADDRESS: Jakarta", "OPERATORS: YB1ABC", "EMAIL: budi@example.com"},
                     log.SkipWhile(Function(l) Not l.StartsWith("CLUB:")).Take(6))
        Dim again = Open(Of ADIF2CAB)()
        ' A new instance shows what the last run entered.
        Assert.Equal({"Budi", "Jakarta", "CQ-WW-SSB", "PH"}, {again.TxtName.Text, again.TxtAddress3.Text, again.CboContest.Text, again.CboCategoryMode.Text})
    End Sub

    <Fact>
    Public Sub MyAddressSavesTheAddressAndKeyAndAMadeUpKeyStaysBasic()
        Dim f = Open(Of QSO_MyAddress)()
        Assert.Contains("YB1ABC_send_me.txt", f.RtbProsedur.Text)
        ' Upgrade is off before any key is saved.
        Assert.False(f.BtnUpgrade.Enabled)
        f.RtbAlamat.Text = "Jl. Merdeka 1"
        f.TxtPC_ID.Text = "MADE-UP-KEY"
        f.BtnSave.PerformClick()
        Assert.StartsWith("Jl. Merdeka 1", File.ReadAllText("YB1ABC_alamat.txt"))
        ' The key is saved to iLog_key.txt.
        Assert.StartsWith("MADE-UP-KEY", File.ReadAllText("iLog_key.txt"))

        Dim again = Open(Of QSO_MyAddress)()
        ' A made-up key leaves the member level at Basic and turns Upgrade on.
        Assert.Equal("Basic Member", again.LblPC_ID.Text)
        Assert.True(again.BtnUpgrade.Enabled)
        again.BtnUpgrade.PerformClick()
        ' Upgrading without an email is refused with a message.
        Assert.Equal("Kolom Email harus diisi", Shown.Last())
    End Sub

    <Fact>
    Public Sub PetunjukPrintFillsTheInstructions()
        Dim f = Open(Of QSO_PetunjukPrint)()
        Assert.StartsWith("Go Green, Save Earth", f.RichTextBox1.Text)
        Assert.Equal("Petunjuk mencetak eQSL Card", f.LblInfo.Text)
    End Sub

    <Fact>
    Public Sub ReportAndPremiumRequestOpenFromTheLogWindowAndClose()
        Dim opened As New List(Of Form)
        OnDialog = AddressOf opened.Add
        Dim f = Open(Of QSO_List)()
        f.BtnReport.PerformClick()
        f.BtnPremium.PerformClick()
        Assert.IsType(Of QSO_Report1)(opened(0))
        Assert.IsType(Of PremiumRequest)(opened(1))
        ' Both dialogs were closed, not just hidden behind the log window.
        Assert.All(opened, Sub(d) Assert.False(d.Visible))
    End Sub
End Class
