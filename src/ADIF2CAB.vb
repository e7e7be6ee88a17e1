''' <summary>
''' A settings form that builds the header of a Cabrillo contest log from its text boxes and combo
''' boxes, and keeps those entries in CAB.txt between sessions. On load, a 17-line template is
''' created if CAB.txt is absent, then read_cab fills the controls from it line by line.
''' BtnCreate_Click writes the header to a new file and then calls write_cab, so the values just
''' used become the next defaults. read_cab, write_cab and the template must keep the same field
''' order, because positions in CAB.txt carry no labels the reader checks.
''' </summary>
Public Class ADIF2CAB


    Private Sub BtnCreate_Click(sender As Object, e As EventArgs) Handles BtnCreate.Click
        Dim tr0 As String

        ' All paths here are relative to the current working directory; CreateDirectory does
        ' nothing if the folder already exists.
        My.Computer.FileSystem.CreateDirectory(my_call_act & "_CAB")
        'Création fichier log de sortie : concaténation avec le nom du XP
        cab_name = my_call_act & "-cab-" & Format(Now(), "yyyyMMdd_HHmmss") & ".log"
        Dim o_file As New System.IO.StreamWriter(my_call_act & "_CAB" & "\" & cab_name, True)

        tr0 = "START-OF-LOG: 3.0" & vbCrLf
        tr0 += "CONTEST: " & CboContest.Text & vbCrLf
        tr0 += "CALLSIGN: " & my_call_act & vbCrLf
        tr0 += "CATEGORY-OPERATOR: " & CboCategoryOperator.Text & vbCrLf
        tr0 += "CATEGORY-BAND: " & CboCategoryBand.Text & vbCrLf
        tr0 += "CATEGORY-MODE: " & CboCategoryMode.Text & vbCrLf
        tr0 += "CATEGORY-POWER: " & CboCategoryPower.Text & vbCrLf
        tr0 += "CATEGORY-TRANSMITTER: " & CboCategoryTransmitter.Text & vbCrLf
        tr0 += "CATEGORY-STATION: " & CboCategoryStation.Text & vbCrLf
        tr0 += "CATEGORY-ASSISTED: " & CboCategoryAssisted.Text & vbCrLf
        tr0 += "LOCATION: " & CboLocation.Text & vbCrLf
        ' The claimed score is always written as 0.
        tr0 += "CLAIMED-SCORE: " & 0 & vbCrLf
        tr0 += "SOAPBOX: " & TxtSoapBox.Text & vbCrLf
        tr0 += "CLUB: " & TxtClub.Text & vbCrLf
        tr0 += "NAME: " & TxtName.Text & vbCrLf
        ' The first ADDRESS line is always written, even when empty, while the second and third
        ' appear only when filled.
        tr0 += "ADDRESS: " & TxtAddress1.Text & vbCrLf
        If TxtAddress2.Text <> "" Then tr0 += "ADDRESS: " & TxtAddress2.Text & vbCrLf
        If TxtAddress3.Text <> "" Then tr0 += "ADDRESS: " & TxtAddress3.Text & vbCrLf
        tr0 += "OPERATORS: " & TxtOperators.Text & vbCrLf
        tr0 += "EMAIL: " & TxtEmail.Text & vbCrLf
        tr0 += "Created-BY: iLogV1 SOLSADEX" & vbCrLf

        ' The header lines followed by one blank line form the whole file; no QSO lines are
        ' written here.
        o_file.Write(tr0)
        o_file.WriteLine()

        o_file.Close()

        ' The settings are saved only after the log file has been closed, and the form closes
        ' right after.
        write_cab()
        Me.Close()

    End Sub

    Private Sub read_cab()

        ' Each ReadLine maps to one control in fixed order; once the file runs out, ReadLine
        ' returns Nothing and the remaining controls end up empty.
        Dim i_file As System.IO.StreamReader = My.Computer.FileSystem.OpenTextFileReader("CAB.txt")

        TxtClub.Text = i_file.ReadLine()
        TxtName.Text = i_file.ReadLine()
        TxtEmail.Text = i_file.ReadLine()
        TxtAddress1.Text = i_file.ReadLine()
        TxtAddress2.Text = i_file.ReadLine()
        TxtAddress3.Text = i_file.ReadLine()
        TxtOperators.Text = i_file.ReadLine()
        TxtSoapBox.Text = i_file.ReadLine()
        CboContest.Text = i_file.ReadLine()
        CboCategoryOperator.Text = i_file.ReadLine()
        CboCategoryBand.Text = i_file.ReadLine()
        CboCategoryMode.Text = i_file.ReadLine()
        CboCategoryPower.Text = i_file.ReadLine()
        CboCategoryTransmitter.Text = i_file.ReadLine()
        CboCategoryStation.Text = i_file.ReadLine()
        CboCategoryAssisted.Text = i_file.ReadLine()
        CboLocation.Text = i_file.ReadLine()
        i_file.Close()
    End Sub
    Private Sub write_cab()
        Dim tr0 As String
        tr0 = TxtClub.Text & vbCrLf
        tr0 += TxtName.Text & vbCrLf
        tr0 += TxtEmail.Text & vbCrLf
        tr0 += TxtAddress1.Text & vbCrLf
        tr0 += TxtAddress2.Text & vbCrLf
        tr0 += TxtAddress3.Text & vbCrLf
        tr0 += TxtOperators.Text & vbCrLf
        tr0 += TxtSoapBox.Text & vbCrLf
        tr0 += CboContest.Text & vbCrLf
        tr0 += CboCategoryOperator.Text & vbCrLf
        tr0 += CboCategoryBand.Text & vbCrLf
        tr0 += CboCategoryMode.Text & vbCrLf
        tr0 += CboCategoryPower.Text & vbCrLf
        tr0 += CboCategoryTransmitter.Text & vbCrLf
        tr0 += CboCategoryStation.Text & vbCrLf
        tr0 += CboCategoryAssisted.Text & vbCrLf
        tr0 += CboLocation.Text & vbCrLf

        ' False overwrites CAB.txt; WriteLine adds one more line break after the 17 lines, which
        ' read_cab never reaches.
        Dim file As System.IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter("CAB.txt", False)
        file.WriteLine(tr0)

        file.Close()

    End Sub


    Private Sub ADIF2CAB_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim tr As String

        ' On the first run the template's label lines, such as "name=", become the control texts
        ' as they stand, since read_cab does not strip labels.
        If System.IO.File.Exists("CAB.txt") = False Then
            tr = "MELMEFEN" & vbCrLf
            tr += "name=" & vbCrLf
            tr += "email=" & vbCrLf
            tr += "address1=" & vbCrLf
            tr += "address2=" & vbCrLf
            tr += "address3=" & vbCrLf
            tr += "operators=" & vbCrLf
            tr += "soapbox=" & vbCrLf
            tr += "contest=" & vbCrLf
            tr += "category-operator=" & vbCrLf
            tr += "category-band=" & vbCrLf
            tr += "category-mode=" & vbCrLf
            tr += "category-power=" & vbCrLf
            tr += "category-transmitter=" & vbCrLf
            tr += "category-station=" & vbCrLf
            tr += "category-assisted=" & vbCrLf
            tr += "location=" & vbCrLf
            Dim file As System.IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter("CAB.txt", True)
            file.WriteLine(tr)

            file.Close()
        End If

        read_cab()

    End Sub


End Class
