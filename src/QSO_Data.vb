' A Windows Forms dialog that adds or edits one QSO record in the SQLite table qso_<my_call_act>.
' On load it reads two lookup text files into memory, opens the connection and fills dsQSO through
' daQSO. In add mode it loads the whole table; in edit mode it loads only the row keyed by
' date_qso and s_callsign. Leaving the call, frequency and grid fields fills in country data,
' operator name (from online lookups or a local call book), band, a dupe warning and distance.
' Saving writes the row, appends an ADIF line to a per-save file and passes that line to the
' upload routines. State, date_qso and s_callsign must be set before the form loads.
Imports System.Data.SQLite
Imports System.Drawing.Printing
Friend Class QSO_Data
    Dim cancel_convert As Boolean = False
    ''' <summary>
    ''' Shared by load and save: the SelectCommand set on load lets the command builder made there
    ''' generate the INSERT and UPDATE commands that btnSave_Click's Update call runs.
    ''' </summary>
    Dim daQSO As New SQLiteDataAdapter
    ''' <summary>
    ''' Holds one table named "QSO"; in edit mode Rows(0) is the record being edited.
    ''' </summary>
    Dim dsQSO As New DataSet
    ''' <summary>
    ''' Set by CariCallsign and read by Search_Dupe right after.
    ''' </summary>
    Dim adaData As Boolean
    ''' <summary>
    ''' Set by Search_ORARI; when it stays False, TxtCallsign_LostFocus falls back to Search_QRZ.
    ''' </summary>
    Dim orari_ada As Boolean
    Dim qrz_ada As Boolean
    Dim new_ada As Boolean
    Dim dxp_ada As Boolean
    ''' <summary>
    ''' Positions in degrees from hitung_jarak; the 1 pair is the other station's locator and the 2
    ''' pair is the own locator.
    ''' </summary>
    Dim PosLat1 As Double
    Dim PosLon1 As Double
    Dim PosLat2 As Double
    Dim PosLon2 As Double
    ''' <summary>
    ''' Key of the row to edit, in the yyyyMMddHHmmss form that btnSave_Click writes; the load
    ''' parses it by fixed character positions, so it must be at least 14 characters long.
    ''' </summary>
    Public date_qso As String
    Public s_callsign As String
    ''' <summary>
    ''' Chooses between add mode and edit mode for load and save.
    ''' </summary>
    Public State As FormState
    Private WithEvents m_PrintDocument As PrintDocument
    Private m_NextPage As Integer
    ''' <summary>
    ''' Keeps konek_internet while the edit-mode load unticks ChkInternet, whose handler clears the
    ''' global flag.
    ''' </summary>
    Private koneksi As Boolean
    ''' <summary>
    ''' Built by fill_adif_line and passed to every upload call on save.
    ''' </summary>
    Dim adif_line As String
    ''' <summary>
    ''' Set on each save just before fill_adif_line, which appends to this file; FormClosing deletes
    ''' whichever file it names last.
    ''' </summary>
    Dim filename_lotw As String
    ''' <summary>
    ''' Lines of IARU-COUNTRY.txt and continent.txt, searched by country_check on every call-sign
    ''' lookup.
    ''' </summary>
    Dim country_lines As String()
    Dim continent_lines As String()
    Dim cnQSO As SQLiteConnection

    Private Sub QSO_Data_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        load_key()
        ' A lookup file that cannot be read leaves its list empty, so no country is found.
        Try
            country_lines = IO.File.ReadAllLines("IARU-COUNTRY.txt")
        Catch ex As Exception

            country_lines = {}
        End Try

        Try
            continent_lines = IO.File.ReadAllLines("continent.txt")
        Catch ex As Exception

            continent_lines = {}
        End Try
        DtpValid.Visible = False
        LblInternet.Visible = False
        ' konek_internet already equals the new value, so the CheckedChanged handler does not show
        ' its prompt here.
        ChkInternet.Checked = konek_internet
        TimerUTC.Start()
        If ChkInternet.Checked Then check_internet()
        ' QSO times are kept in UTC, matching the live clock in TimerUTC_Tick.
        DTP_Tanggal.Value = Now.ToUniversalTime
        TxtMyGrid.Text = my_grid
        LblMyCallsign.Text = my_call.ToUpper
        RtbKegiatan.Text = my_kegiatan
        LblDatabase.Text = If(State = FormState.adStateAddMode, "Add Data", "Edit Data")
        LblQSO_id.Text = If(State = FormState.adStateAddMode, "* New Data *", "")
        cnQSO = New SQLiteConnection
        CboMode.DropDownStyle = ComboBoxStyle.DropDownList
        CboPropMode.DropDownStyle = ComboBoxStyle.DropDownList
        Try
                With cnQSO
                    ' Closing first lets the same connection object be opened again with the
                    ' current connection string.
                    If .State = ConnectionState.Open Then .Close()
                    .ConnectionString = cnString
                    .Open()
                End With
        Catch ex As SQLiteException
            MsgBox(ex.ToString)
        End Try
        If State = FormState.adStateAddMode Then
            Try
                ' The table name is built from my_call_act, so each station call has its own QSO
                ' table.
                Dim sSQL As String = "SELECT * FROM  qso_" & my_call_act
                daQSO.SelectCommand = New SQLite.SQLiteCommand(sSQL, cnQSO)
                ' The builder attaches itself to daQSO and supplies the insert and update commands
                ' from the SELECT.
                Dim cb As New SQLiteCommandBuilder(daQSO)
                daQSO.Fill(dsQSO, "QSO")

            Catch ex As SQLiteException
                MsgBox(ex.ToString)
            Finally
                ' Marks the loaded rows as unchanged, so a later Update sends only what the save
                ' adds or edits.
                dsQSO.AcceptChanges()
                ' The adapter opens a closed connection itself for Update and closes it again.
                cnQSO.Close()
            End Try

        ElseIf State = FormState.adStateEditMode Then
            koneksi = konek_internet
            ' Unticking runs ChkInternet_CheckedChanged, which clears konek_internet; the box
            ' stays unticked, so leaving the call field afterwards uses the offline call book
            ' unless the user ticks it again.
            ChkInternet.Checked = False

            ' Parameters carry the key values, and only the table name is concatenated.
            Dim sSQL As String = "SELECT * FROM  qso_" & my_call_act & " WHERE date_qso  = @date_qso AND callsign = @callsign"
            daQSO.SelectCommand = New SQLiteCommand(sSQL, cnQSO)
            daQSO.SelectCommand.Parameters.AddWithValue("@date_qso", date_qso)
            daQSO.SelectCommand.Parameters.AddWithValue("@callsign", s_callsign)
            Dim cb As New SQLiteCommandBuilder(daQSO)
            daQSO.Fill(dsQSO, "QSO")
            Dim dt As DataTable
            dt = dsQSO.Tables("QSO")
            Try
                ' Reorders the stored yyyyMMddHHmmss key into dd/MM/yyyy HH:mm:ss text for the
                ' date picker.
                Dim dtm_date As String = date_qso.Substring(6, 2) & "/" & date_qso.Substring(4, 2) & "/" & date_qso.Substring(0, 4) & " " & date_qso.Substring(8, 2) & ":" & date_qso.Substring(10, 2) & ":" & date_qso.Substring(12, 2)
                DTP_Tanggal.Text = dtm_date
                ' Each column that is DBNull is shown as an empty string.
                TxtCallsign.Text = If(IsDBNull(dt.Rows(0)("callsign")), "", dt.Rows(0)("callsign"))
                TxtOperator.Text = IIf(IsDBNull(dt.Rows(0)("operator")), "", dt.Rows(0)("operator"))
                TxtBand.Text = IIf(IsDBNull(dt.Rows(0)("band")), "", dt.Rows(0)("band"))
                TxtFreq.Text = IIf(IsDBNull(dt.Rows(0)("frequency")), "", dt.Rows(0)("frequency"))
                CboMode.Text = IIf(IsDBNull(dt.Rows(0)("mode")), "", dt.Rows(0)("mode"))
                TxtRST.Text = IIf(IsDBNull(dt.Rows(0)("rst")), "", dt.Rows(0)("rst"))
                RtbKegiatan.Text = IIf(IsDBNull(dt.Rows(0)("my_kegiatan")), "", dt.Rows(0)("my_kegiatan"))
                LblMyCallsign.Text = IIf(IsDBNull(dt.Rows(0)("my_callsign")), "", dt.Rows(0)("my_callsign"))
                TxtMyRST.Text = IIf(IsDBNull(dt.Rows(0)("my_rst")), "", dt.Rows(0)("my_rst"))
                TxtMyGrid.Text = IIf(IsDBNull(dt.Rows(0)("my_grid")), "", dt.Rows(0)("my_grid"))
                TxtGridSquare.Text = IIf(IsDBNull(dt.Rows(0)("GridSquare")), "", dt.Rows(0)("GridSquare"))
                TxtDistance.Text = IIf(IsDBNull(dt.Rows(0)("distance")), "", dt.Rows(0)("distance"))
                TxtSatName.Text = IIf(IsDBNull(dt.Rows(0)("sat_name")), "", dt.Rows(0)("sat_name"))
                CboPropMode.Text = IIf(IsDBNull(dt.Rows(0)("prop_mode")), "", dt.Rows(0)("prop_mode"))
                TxtDXP_ID.Text = IIf(IsDBNull(dt.Rows(0)("dxp_id")), "", dt.Rows(0)("dxp_id"))
                TxtCallsign.Select()
            Catch ex As SQLiteException
                MsgBox(ex.ToString)
            Finally
                dsQSO.AcceptChanges()
                cnQSO.Close()
            End Try
            ' Restores the global online flag that the unticking above cleared.
            konek_internet = koneksi
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Dim dt As DataTable
        dt = dsQSO.Tables("QSO")
        ' Call sign, frequency, mode and both reports are required before anything is written.
        If TxtCallsign.Text = "" Or TxtFreq.Text = "" Or CboMode.Text = "" Or TxtRST.Text = "" Or TxtMyRST.Text = "" Then
            MsgBox("Call Sign/Frekuensi/Mode/RST harus diisi", MsgBoxStyle.Critical)
            Exit Sub
        End If
        Try

            If State = FormState.adStateAddMode Then
                Dim dr As DataRow
                With dt
                    dr = .NewRow
                    ' Same yyyyMMddHHmmss key that the edit-mode load parses and that Search_Dupe
                    ' matches by prefix.
                    dr.Item("date_qso") = Format(DTP_Tanggal.Value, "yyyyMMddHHmmss")
                    dr.Item("callsign") = TxtCallsign.Text
                    dr.Item("operator") = TxtOperator.Text
                    dr.Item("band") = TxtBand.Text
                    dr.Item("frequency") = TxtFreq.Text
                    dr.Item("mode") = CboMode.Text
                    dr.Item("rst") = TxtRST.Text
                    dr.Item("my_kegiatan") = RtbKegiatan.Text
                    dr.Item("my_callsign") = LblMyCallsign.Text
                    dr.Item("my_rst") = TxtMyRST.Text
                    dr.Item("my_grid") = TxtMyGrid.Text
                    dr.Item("GridSquare") = TxtGridSquare.Text
                    dr.Item("distance") = TxtDistance.Text
                    dr.Item("sat_name") = TxtSatName.Text
                    dr.Item("prop_mode") = CboPropMode.Text
                    dr.Item("dxp_id") = TxtDXP_ID.Text
                    ' An empty home_call falls back to the active station call.
                    dr.Item("home_call") = IIf(home_call = "", my_call_act, home_call)
                    ' A slash cannot appear in a file name, so a call such as "X/P" becomes "X_P";
                    ' the timestamp to the second makes each save's file distinct.
                    filename_lotw = my_call_act & "-" & TxtCallsign.Text.Replace("/", "_") & "-" & Format(Now(), "yyyyMMdd_HHmmss") & ".adi"
                    ' The row is only staged here; nothing reaches the database until daQSO.Update
                    ' below.
                    .Rows.Add(dr)
                    ' Must come after filename_lotw is set, because fill_adif_line writes to that
                    ' file.
                    fill_adif_line()
                End With


            Else '---edit data
                With dt
                    ' Edit mode overwrites the single loaded row, including its key, so a changed
                    ' date or call is written through the UPDATE.
                    .Rows(0)("date_qso") = Format(DTP_Tanggal.Value, "yyyyMMddHHmmss")
                    .Rows(0)("callsign") = TxtCallsign.Text
                    .Rows(0)("operator") = TxtOperator.Text
                    .Rows(0)("band") = TxtBand.Text
                    .Rows(0)("frequency") = TxtFreq.Text
                    .Rows(0)("mode") = CboMode.Text
                    .Rows(0)("rst") = TxtRST.Text
                    .Rows(0)("my_grid") = TxtMyGrid.Text
                    .Rows(0)("my_kegiatan") = RtbKegiatan.Text
                    .Rows(0)("my_callsign") = LblMyCallsign.Text
                    .Rows(0)("my_rst") = TxtMyRST.Text
                    .Rows(0)("my_grid") = TxtMyGrid.Text
                    .Rows(0)("GridSquare") = TxtGridSquare.Text
                    .Rows(0)("distance") = TxtDistance.Text
                    .Rows(0)("sat_name") = TxtSatName.Text
                    .Rows(0)("prop_mode") = CboPropMode.Text
                    .Rows(0)("dxp_id") = TxtDXP_ID.Text
                    .Rows(0)("home_call") = IIf(home_call = "", my_call_act, home_call)
                    filename_lotw = my_call_act & "-" & TxtCallsign.Text.Replace("/", "_") & "-" & Format(Now(), "yyyyMMdd_HHmmss") & ".adi"
                    fill_adif_line()
                End With
            End If
            Try
                ' Sends the added row as an INSERT or the modified row as an UPDATE, using the
                ' builder's commands.
                daQSO.Update(dsQSO, "QSO")
                ' Uploaded only once the log has taken the record.
                Upload_hrdlog(adif_line)
                Upload_clublog(adif_line)
                Upload_eQSL(adif_line)
                Upload_lotw(filename_lotw)
                Upload_QRZ(adif_line)
                LblPesan.Text = TxtCallsign.Text & " successfully saved (" & IIf(State = FormState.adStateAddMode, "NEW DATA", "DATA EDITED") & ")"
                ' After a new contact, only call, operator and grid are cleared; band, frequency,
                ' mode and reports stay for the next entry.
                If State = FormState.adStateAddMode Then
                    TxtCallsign.Text = ""
                    TxtOperator.Text = ""
                    TxtGridSquare.Text = ""
                End If

                TxtCallsign.Select()
            Catch ex As SQLiteException
                ' A key violation is a duplicate; any other failure is reported as it is.
                If ex.ResultCode = SQLiteErrorCode.Constraint Then
                    MsgBox("Duplikat Data : " & Format(DTP_Tanggal.Value, "dd-MM-yyyy HH:mm:ss"))
                Else
                    MsgBox(ex.Message)
                End If
                ' Drops the staged insert or edit, so the next save does not resend the rejected
                ' row.
                dsQSO.RejectChanges()
            End Try
        Catch ex As SQLiteException
            MsgBox(ex.ToString)
        End Try


        ' Brings the box back in line with the global flag, which the save path leaves unchanged.
        ChkInternet.Checked = konek_internet
    End Sub

    ''' <summary>
    ''' Each ADIF field is written as &lt;NAME:length&gt;value, with the length taken from the text.
    ''' A five-character call gives "&lt;CALL:5&gt;" followed by the call. Date and time have fixed
    ''' lengths of 8 and 6.
    ''' </summary>
    Private Sub fill_adif_line()
        Dim dtm As String
        Dim dt As String
        dtm = Format(DTP_Tanggal.Value, "yyyyMMdd")
        dt = Format(DTP_Tanggal.Value, "HHmmss")
        adif_line = "<CALL:" & TxtCallsign.Text.Length & ">" & TxtCallsign.Text & " "
        adif_line &= "<QSO_DATE:8>" & dtm & " "
        adif_line &= "<TIME_ON:6>" & dt & " "
        adif_line &= "<BAND:" & TxtBand.Text.Length & ">" & TxtBand.Text & " "
        adif_line &= "<FREQ:" & TxtFreq.Text.Length & ">" & TxtFreq.Text & " "
        adif_line &= "<MODE:" & CboMode.Text.Length & ">" & CboMode.Text & " "
        adif_line &= "<RST_SENT:" & TxtRST.Text.Length & ">" & TxtRST.Text & " "
        adif_line &= "<RST_RCVD:" & TxtMyRST.Text.Length & ">" & TxtMyRST.Text & " "
        adif_line &= "<STATION_CALLSIGN:" & LblMyCallsign.Text.Length & ">" & LblMyCallsign.Text & " "
        adif_line &= "<OPERATOR:" & my_call_act.Length & ">" & my_call_act & " "
        ' Uses the global my_grid, not TxtMyGrid, and states its length before upper-casing.
        adif_line &= "<MY_GRIDSQUARE:" & my_grid.Length & ">" & my_grid.ToUpper() & " "

        adif_line &= "<GRIDSQUARE:" & TxtGridSquare.Text.Length & ">" & TxtGridSquare.Text.ToUpper() & " "
        adif_line &= "<DISTANCE:" & TxtDistance.Text.Length & ">" & TxtDistance.Text & " "
        adif_line &= "<SAT_NAME:" & TxtSatName.Text.Length & ">" & TxtSatName.Text & " "
        adif_line &= "<PROP_MODE:" & CboPropMode.Text.Length & ">" & CboPropMode.Text
        adif_line &= "<COMMENT:10>" & "iLogApps 0"
        adif_line &= "<PROGRAMID:10>" & "iLogApps 0"
        adif_line &= " <EOR>"
        ' Opened in append mode; two saves within the same second share a file name, so both lines
        ' land in one file.
        Dim objWriter As New System.IO.StreamWriter(filename_lotw, True)
        objWriter.Write(adif_line)
        objWriter.WriteLine()
        objWriter.Close()
    End Sub

    Private Sub TimerUTC_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerUTC.Tick
        LblUTC.Text = Now.ToUniversalTime.ToString & " UTC Live"
        ' While auto date is ticked, the QSO time follows the clock on every tick, so the saved
        ' time is that of the last tick before saving.
        If ChkAutoDate.Checked Then DTP_Tanggal.Value = Now.ToUniversalTime
    End Sub

    Private Sub BtnTanggal_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnTanggal.Click
        DTP_Tanggal.Value = Now.ToUniversalTime
    End Sub

    ''' <summary>
    ''' The country is worked out offline first. Online, ORARI is tried first and QRZ only when
    ''' ORARI has no match. dxportable is queried in every online case. Offline, the own call book
    ''' CallBookNew.txt is searched instead.
    ''' </summary>
    Private Sub TxtCallsign_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtCallsign.LostFocus
        If TxtCallsign.Text = "" Then
            Exit Sub
        End If
        ' Runs whether or not the online lookups follow, so country fields are always refreshed
        ' from the local files.
        country_check()
        If TxtCallsign.Text <> "" Then
            ' Hides the add-to-call-book button until Search_New offers it again.
            BtnNewCall.Visible = False
            If ChkInternet.Checked Then

                Search_ORARI()
                If Not orari_ada Then
                    Search_QRZ()
                End If

                Search_dxportable()

            Else
                Search_New()
            End If
        End If

        ' Moves focus to the band field, the next field in the entry order.
        TxtBand.Select()
    End Sub

    ''' <summary>
    ''' A dupe is the same call on the same band within the same minute: the LIKE pattern is the
    ''' yyyyMMddHHmm of the picker plus "%", so it matches any seconds.
    ''' </summary>
    Private Sub Search_Dupe()
        Dim sWhere As String = ""
        ' With an empty call the WHERE clause is left empty and the query throws; CariCallsign
        ' then reports no rows, so no warning appears.
        If TxtCallsign.Text <> "" Then
            sWhere = sWhere & " callsign = @callsign AND date_qso LIKE @date_qso AND band = @band"
        End If
        Dim sSQL As String = "SELECT * FROM  qso_" & my_call_act & " WHERE " & sWhere
        CariCallsign(sSQL, New SQLiteParameter("@callsign", TxtCallsign.Text), New SQLiteParameter("@date_qso", Format(DTP_Tanggal.Value, "yyyyMMddHHmm") & "%"), New SQLiteParameter("@band", TxtBand.Text))
        If adaData Then
            ' Only warns in add mode and does not block the save.
            If State = FormState.adStateAddMode Then MsgBox("Data Dupe : QSO pada waktu dan band yang sama")
        End If
    End Sub

    ''' <summary>
    ''' The result is also left in adaData, which is what Search_Dupe reads. If the query throws,
    ''' both are False.
    ''' </summary>
    Private Function CariCallsign(ByVal sSQL As String, ByVal ParamArray parameters() As SQLiteParameter)
        Dim cmd As New SQLiteCommand(sSQL)
        cmd.Parameters.AddRange(parameters)
        Dim cn As New SQLiteConnection(cnString)
        Try
            cn.Open()
            cmd.Connection = cn
            Dim rdr As SQLiteDataReader
            rdr = cmd.ExecuteReader
            ' HasRows is read before the loop, so the answer does not depend on the rows being
            ' read.
            adaData = rdr.HasRows
            While rdr.Read
            End While
            cmd.Connection.Close()
            Return adaData
        Catch ex As Exception
            cn.Close()
            adaData = False
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Any "/" suffix is cut off before the lookup, so "X/P" is searched as "X".
    ''' </summary>
    Private Sub Search_ORARI()
        orari_ada = False
        Dim sCallsign As String = TxtCallsign.Text
        Dim iPos1 As Integer = sCallsign.IndexOf("/")
        If iPos1 > -1 Then
            sCallsign = sCallsign.Substring(0, iPos1)
        End If

        Dim request As System.Net.WebRequest
        Dim response As System.Net.HttpWebResponse
        Dim stream As System.IO.Stream
        Dim reader As System.IO.StreamReader
        Dim sHTML As String = ""
        Try
            request = System.Net.WebRequest.Create("https://myqsl.id/callsign/" & sCallsign)

            response = request.GetResponse()
            stream = response.GetResponseStream()
            reader = New System.IO.StreamReader(stream)
            sHTML = reader.ReadToEnd
            response.Close()
        Catch ex As Exception
            ' A network or HTTP failure leaves orari_ada False and the operator field unchanged,
            ' so the caller falls back to Search_QRZ.
            Exit Sub
        End Try
        Dim i1 As Integer
        Dim i2 As Integer
        Dim s1 As String
        Dim s2 As String
        Dim sResult As String
        Dim iPos2 As Integer
        Dim iPosTinggal As Integer
        Dim iTinggal As Integer
        s1 = "<div class=" & Chr(34) & "title-meta" & Chr(34) & ">Nama Pemilik <i>(Full name)</i> :</div>"
        s2 = "<div class=" & Chr(34) & "title-meta" & Chr(34) & ">Penggunaan Stasiun <i>(Full name)</i> :</div>"
        i1 = sHTML.IndexOf(s1)
        i2 = sHTML.IndexOf(s2)
        ' IndexOf gives -1 for a missing label, so both labels missing sum to -2 and fail the
        ' check at the If below; a label found past position 0 makes the sum exceed -1.
        Dim iLen As Integer = i1 + i2
        ' The owner-name label pairs with the end marker "Provinsi" and an offset of 65; the other
        ' label pairs with "Alamat Stasiun" and 69.
        If i1 > -1 Then
            s2 = "Provinsi"
            iTinggal = 65
        Else
            s2 = "Alamat Stasiun"
            iTinggal = 69
        End If

        If iLen > -1 Then
            ' Math.Max picks the position of whichever label was found.
            iLen = Math.Max(i1, i2)
            iPosTinggal = sHTML.IndexOf(s2)
            sResult = sHTML.Substring(iLen + iTinggal, iPosTinggal - iLen)
            ' Strips the wrapper div and bold tags, leaving the name followed by its closing div.
            sResult = sResult.Replace("<div class=" & Chr(34) & "meta-details" & Chr(34) & ">", "")
            sResult = sResult.Replace("<b>", "")
            sResult = sResult.Replace("</b>", "")
            iPos2 = sResult.IndexOf("</div>")

            ' Keeps the text after its first character up to the first closing div, then removes
            ' double spaces.
            sResult = sResult.Substring(1, iPos2 - 1)
            TxtOperator.Text = sResult.Replace("  ", "")
            orari_ada = True
        Else
            orari_ada = False
            TxtOperator.Text = "Tidak ada di data SDPPI"
        End If
    End Sub

    Private Sub Search_QRZ()
        If ChkInternet.Checked Then
            qrz_ada = False

            Dim sCallsign As String = TxtCallsign.Text
            Dim iPos1 As Integer = sCallsign.IndexOf("/")

            If iPos1 > -1 Then
                sCallsign = sCallsign.Substring(0, iPos1)
            End If
            ' A session is opened only when none exists; an empty result from Open_QRZ abandons
            ' the lookup with qrz_ada False.
            If Not qrz_open Then
                If Open_QRZ() = "" Then
                    Exit Sub
                End If
            End If
            qrz_ada = True

            Dim request As System.Net.WebRequest
            Dim response As System.Net.HttpWebResponse
            Dim stream As System.IO.Stream
            Dim reader As System.IO.StreamReader

            Dim sResult As String
            Dim cariString1 As String
            Dim cariString2 As String
            Dim iPos As Long
            Dim iPos2 As Integer

            Dim sHTML As String = ""
            Try
                request = System.Net.WebRequest.Create("https://xmldata.qrz.com/xml/current/?s=" & qrz_key & ";callsign=" & sCallsign)
                response = request.GetResponse()
                stream = response.GetResponseStream()

                reader = New System.IO.StreamReader(stream)
                sHTML = reader.ReadToEnd
                response.Close()
            Catch ex As Exception
                Exit Sub
            End Try
            iPos2 = sHTML.Length

            cariString1 = "<name_fmt>"
            iPos = sHTML.IndexOf(cariString1)
            If iPos > -1 Then
                cariString2 = "</name_fmt"
                iPos2 = sHTML.IndexOf(cariString2)
                ' "<name_fmt>" is 10 characters, so the text starts just after it; a length of
                ' iPos2 - iPos runs 10 characters past iPos2, which takes in the whole
                ' "</name_fmt" marker, and the Replace on the next line removes it.
                sResult = sHTML.Substring(iPos + 10, iPos2 - iPos)
                sResult = sResult.Replace(cariString2, "")
                ' The XML escapes ampersands, so "&amp;" is turned back into "&".
                sResult = sResult.Replace("&amp;", "&")
                TxtOperator.Text = sResult
                cariString1 = "<email>"
                cariString2 = "</email"
                iPos = sHTML.IndexOf(cariString1)
                iPos2 = sHTML.IndexOf(cariString2)
                ' "<email>" and "</email" are both 7 characters long, so the same take-then-remove
                ' method as for the name applies.
                Dim sEmail As String = sHTML.Substring(iPos + 7, iPos2 - iPos)
                sEmail = sEmail.Replace(cariString2, "")
                cariString1 = "<addr1>"
                cariString2 = "</addr1"
                iPos = sHTML.IndexOf(cariString1)
                iPos2 = sHTML.IndexOf(cariString2)
                cariString1 = "<addr2>"
                cariString2 = "</addr2"
                iPos = sHTML.IndexOf(cariString1)
                iPos2 = sHTML.IndexOf(cariString2)
                cariString1 = "<zip>"
                cariString2 = "</zip"
                iPos = sHTML.IndexOf(cariString1)
                iPos2 = sHTML.IndexOf(cariString2)

                cariString1 = "<country>"
                cariString2 = "</country"
                iPos = sHTML.IndexOf(cariString1)
                iPos2 = sHTML.IndexOf(cariString2)
                qrz_ada = True
            Else
                ' Shown in the operator field when the response has no name element.
                TxtOperator.Text = "Tidak ada di QRZ.COM"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Any exception in the request or in the parsing clears the ID and hides the validity date.
    ''' </summary>
    Private Sub Search_dxportable()
        dxp_ada = False
        Try
            Dim sCallsign As String = TxtCallsign.Text
            Dim iPos1 As Integer = sCallsign.IndexOf("/")
            If iPos1 > -1 Then
                sCallsign = sCallsign.Substring(0, iPos1)
            End If

            Dim request As System.Net.WebRequest
            Dim response As System.Net.HttpWebResponse
            Dim stream As System.IO.Stream
            Dim reader As System.IO.StreamReader

            Dim cariString1 As String
            Dim iPos As Long


            request = System.Net.WebRequest.Create("https://dxportable.com/api/YOUR_DXPORTABLE_KEY_getCallsign/" & sCallsign)
            response = request.GetResponse()

            stream = response.GetResponseStream()


            reader = New System.IO.StreamReader(stream)
            Dim sHTML As String = reader.ReadToEnd
            response.Close()

            ' The response counts as a match only if it contains the upper-cased base call.
            cariString1 = sCallsign.ToUpper
            iPos = sHTML.IndexOf(cariString1)
            If iPos > -1 Then
                DtpValid.Visible = False
                dxp_ada = True
                Dim i1 As Long
                Dim i2 As Long
                Dim s1 As String
                Dim s2 As String
                Dim a1 As Integer
                Dim a2 As Integer

                Dim sResp As String

                Dim Valid As Double
                Dim ValidDate As String
                ' The text between the 8-character opening marker and the first "," is read with
                ' Val as the numeric ID.
                s2 = "[{" & Chr(34) & "id" & Chr(34) & ":" & Chr(34)
                s1 = Chr(34) & "," & Chr(34)

                i1 = sHTML.IndexOf(s2)
                i2 = sHTML.IndexOf(s1)
                sResp = Val(sHTML.Substring(i1 + 8, i2 - i1 - 8))
                TxtDXP_ID.Text = sResp

                s1 = "ikat" & Chr(34) & ":" & Chr(34)
                s2 = Chr(34) & "}]"
                i1 = sHTML.IndexOf(s1)
                i2 = sHTML.IndexOf(s2)
                ' The 7-character key marker is skipped, and Val stops at the trailing quote that
                ' the length takes in.
                a1 = i2 - i1 - 6
                a2 = CInt(Val(sHTML.Substring(i1 + 7, a1)))
                s1 = "mium" & Chr(34) & ":" & Chr(34)
                s2 = Chr(34) & "," & Chr(34) & "nomor"
                i1 = sHTML.IndexOf(s1)
                i2 = sHTML.IndexOf(s2)
                a1 = i2 - i1 - 6
                ValidDate = sHTML.Substring(i1 + 7, a1)
                ' The first 10 characters are read as a count of Unix seconds.
                ValidDate = ValidDate.Substring(0, 10)
                Valid = Val(ValidDate)
                DtpValid.Text = UnixToDateTime(Valid)
                ' A value of 0 or less hides the date, although the picker text is still set.
                If Valid > 0 Then
                    DtpValid.Visible = True
                Else
                    DtpValid.Visible = False
                End If

                ' The yyyyMMdd strings compare in date order. If the validity date is not before
                ' the QSO date, the second number is shown; otherwise that number is shown only
                ' when it is positive, and the ID is kept.
                If Not (Format(DtpValid.Value, "yyyyMMdd") < Format(DTP_Tanggal.Value, "yyyyMMdd")) Then
                    sResp = a2
                Else
                    sResp = IIf(a2 > 0, a2, sResp)
                End If
                TxtDXP_ID.Text = sResp
            Else
                DtpValid.Visible = False
                TxtDXP_ID.Text = "Not Registered"
                LblPesan.Text = "Call Sign tidak ada di dxportable.com"
                Exit Sub
            End If
        Catch ex As Exception
            TxtDXP_ID.Text = ""
            DtpValid.Visible = False
        End Try
    End Sub
    ''' <summary>
    ''' Adds the seconds to the 1970 epoch, so 86400 gives one day later. The epoch is marked Local,
    ''' so ToLocalTime leaves it unchanged and no zone shift is applied.
    ''' </summary>
    Private Function UnixToDateTime(ByVal unixTimeStamp As Double) As DateTime
        Dim dateTime As New DateTime(1970, 1, 1, 0, 0, 0, 0, DateTimeKind.Local)
        dateTime = dateTime.AddSeconds(unixTimeStamp).ToLocalTime()
        Return dateTime
    End Function
    ''' <summary>
    ''' Offline lookup in the local call book, where each line is the call, a tab and the operator
    ''' name.
    ''' </summary>
    Private Sub Search_New()
        new_ada = False
        Dim sCallSign As String = TxtCallsign.Text
        Dim iPos As Integer = sCallSign.IndexOf("/")
        If iPos > -1 Then
            sCallSign = sCallSign.Substring(0, iPos)
        End If
        ' Creates an empty call book on first use, so both reading it here and appending to it in
        ' BtnNewCall_Click find a file.
        If Not IO.File.Exists("CallBookNew.txt") Then
            Dim objWriter As New System.IO.StreamWriter("CallBookNew.txt")
            objWriter.Close()
        End If
        Dim lines() As String
        Try
            lines = IO.File.ReadAllLines("CallBookNew.txt")
        Catch ex As Exception
            Exit Sub
        End Try
        Dim op As String = ""
        For Each line As String In lines
            ' A match needs the base call followed by a tab; the first matching line wins.
            Dim iPos1 As Integer = line.IndexOf(sCallSign & vbTab)
            If iPos1 > -1 Then
                ' The operator text is the line with the call and every tab removed.
                op = line.Replace(sCallSign, "")
                op = op.Replace(vbTab, "")
                TxtOperator.Text = op

                LblPesan.Text = ""
                new_ada = True
                Exit For
            End If
        Next
        If Not new_ada Then
            ' Answering Yes only shows the button, and nothing is written until it is clicked.
            If MsgBox("Call Sign tidak ditemukan, " & vbCrLf & "Pilih Yes untuk menambah data Call Sign", MsgBoxStyle.YesNo, "Tambah Data Call Sign!") = MsgBoxResult.Yes Then
                BtnNewCall.Visible = True
            End If
        End If


    End Sub

    Private Sub BtnNewCall_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnNewCall.Click
        Dim filePath As String = "CallBookNew.txt"
        If (IO.File.Exists(filePath) = True) Then
            Using writer As IO.StreamWriter = New IO.StreamWriter(filePath, True)
                ' Writes the full call as typed, suffix included, with the operator text currently
                ' in the field.
                writer.WriteLine(TxtCallsign.Text & vbTab & TxtOperator.Text)
            End Using
        End If
        LblPesan.Text = "Data Call Sign baru telah ditambahkan"
        BtnNewCall.Visible = False
    End Sub

    Private Sub ChkKegiatan_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkKegiatan.CheckedChanged
        ' Resets the activity text to the global default whether the box is ticked or unticked.
        RtbKegiatan.Text = my_kegiatan
    End Sub
    Private Sub hitung_jarak()
        ' A four-character locator gets "ll" added, which puts the point near the centre of the
        ' square (11/24 + 1/48 ≈ 0.48 of it); the padded text stays in the box.
        If Mid(TxtGridSquare.Text, 5, 2) = "" Then TxtGridSquare.Text &= "ll"
        ' Maidenhead locator to degrees. Field letters count from 'A' = 0 and subsquare letters
        ' from 'a' = 0, in either case. Latitude is 10° per field letter, 1° per digit and 1/24°
        ' per subsquare, plus 1/48° to reach the subsquare centre, minus 90. For "OI33ll": 8*10 +
        ' 3 + 11/24 + 1/48 - 90 ≈ -6.52.
        PosLat1 = ((Asc(UCase(Mid(TxtGridSquare.Text, 2, 1))) - 65) * 10) + Val(Mid(TxtGridSquare.Text, 4, 1)) + ((Asc(LCase(Mid(TxtGridSquare.Text, 6, 1))) - 97) / 24) + (1 / 48) - 90
        ' Longitude uses the same scheme at double the scale: 20° per field letter, 2° per digit
        ' and 1/12° per subsquare, plus a 1/24° half step, minus 180. For "OI33ll": 14*20 + 6 +
        ' 11/12 + 1/24 - 180 ≈ 106.96.
        PosLon1 = ((Asc(UCase(Mid(TxtGridSquare.Text, 1, 1))) - 65) * 20) + (Val(Mid(TxtGridSquare.Text, 3, 1)) * 2) + ((Asc(LCase(Mid(TxtGridSquare.Text, 5, 1))) - 97) / 12) + (1 / 24) - 180
        If Mid(TxtMyGrid.Text, 5, 2) = "" Then TxtMyGrid.Text &= "ll"
        PosLat2 = ((Asc(UCase(Mid(TxtMyGrid.Text, 2, 1))) - 65) * 10) + Val(Mid(TxtMyGrid.Text, 4, 1)) + ((Asc(LCase(Mid(TxtMyGrid.Text, 6, 1))) - 97) / 24) + (1 / 48) - 90
        PosLon2 = ((Asc(UCase(Mid(TxtMyGrid.Text, 1, 1))) - 65) * 20) + (Val(Mid(TxtMyGrid.Text, 3, 1)) * 2) + ((Asc(LCase(Mid(TxtMyGrid.Text, 5, 1))) - 97) / 12) + (1 / 24) - 180
        ' Int drops the fraction, so the distance is stored in whole kilometres.
        TxtDistance.Text = Int(distance(PosLat1, PosLon1, PosLat2, PosLon2, "K"))
    End Sub

    Private Sub TxtGridSquare_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtGridSquare.LostFocus
        If TxtGridSquare.Text <> "" Then
            hitung_jarak()
        Else
            TxtDistance.Text = ""
        End If

    End Sub

    Private Sub TxtBand_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtBand.LostFocus
        ' Val keeps only the leading number, so "20m" becomes "20".
        TxtBand.Text = Val(TxtBand.Text)
    End Sub

    Private Sub TxtFreq_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtFreq.LostFocus
        ' Ranges are in MHz and inclusive at both ends; for example, 14.074 falls in 14.0–14.350
        ' and gives "20m".
        If Val(TxtFreq.Text) >= 0.136 And Val(TxtFreq.Text) <= 0.137 Then
            TxtBand.Text = "2190m"
        ElseIf Val(TxtFreq.Text) >= 0.501 And Val(TxtFreq.Text) <= 0.504 Then
            TxtBand.Text = "560m"
        ElseIf Val(TxtFreq.Text) >= 1.8 And Val(TxtFreq.Text) <= 2.0 Then
            TxtBand.Text = "160m"
        ElseIf Val(TxtFreq.Text) >= 3.5 And Val(TxtFreq.Text) <= 4.0 Then
            TxtBand.Text = "80m"
        ElseIf Val(TxtFreq.Text) >= 5.102 And Val(TxtFreq.Text) <= 5.404 Then
            TxtBand.Text = "60m"
        ElseIf Val(TxtFreq.Text) >= 7.0 And Val(TxtFreq.Text) <= 7.3 Then
            TxtBand.Text = "40m"
        ElseIf Val(TxtFreq.Text) >= 10.0 And Val(TxtFreq.Text) <= 10.15 Then
            TxtBand.Text = "30m"
        ElseIf Val(TxtFreq.Text) >= 14.0 And Val(TxtFreq.Text) <= 14.350 Then
            TxtBand.Text = "20m"
        ElseIf Val(TxtFreq.Text) >= 18.068 And Val(TxtFreq.Text) <= 18.168 Then
            TxtBand.Text = "17m"
        ElseIf Val(TxtFreq.Text) >= 21.0 And Val(TxtFreq.Text) <= 21.450 Then
            TxtBand.Text = "15m"
        ElseIf Val(TxtFreq.Text) >= 24.89 And Val(TxtFreq.Text) <= 24.99 Then
            TxtBand.Text = "12m"
        ElseIf Val(TxtFreq.Text) >= 28.0 And Val(TxtFreq.Text) <= 29.7 Then
            TxtBand.Text = "10m"
        ElseIf Val(TxtFreq.Text) >= 50.0 And Val(TxtFreq.Text) <= 54.0 Then
            TxtBand.Text = "6m"
        ElseIf Val(TxtFreq.Text) >= 70.0 And Val(TxtFreq.Text) <= 71.0 Then
            TxtBand.Text = "4m"
        ElseIf Val(TxtFreq.Text) >= 144.0 And Val(TxtFreq.Text) <= 148.0 Then
            TxtBand.Text = "2m"
        ElseIf Val(TxtFreq.Text) >= 222.0 And Val(TxtFreq.Text) <= 225.0 Then
            TxtBand.Text = "1.25m"
        ElseIf Val(TxtFreq.Text) >= 420.0 And Val(TxtFreq.Text) <= 450.0 Then
            TxtBand.Text = "70cm"
        ElseIf Val(TxtFreq.Text) >= 902.0 And Val(TxtFreq.Text) <= 928.0 Then
            TxtBand.Text = "33cm"
        ElseIf Val(TxtFreq.Text) >= 1240 And Val(TxtFreq.Text) <= 1300.0 Then
            TxtBand.Text = "23cm"
        ElseIf Val(TxtFreq.Text) >= 2300 And Val(TxtFreq.Text) <= 2450.0 Then
            TxtBand.Text = "13cm"
        ElseIf Val(TxtFreq.Text) >= 3300 And Val(TxtFreq.Text) <= 3500.0 Then
            TxtBand.Text = "9cm"
        ElseIf Val(TxtFreq.Text) >= 5650 And Val(TxtFreq.Text) <= 5925.0 Then
            TxtBand.Text = "6cm"
        ElseIf Val(TxtFreq.Text) >= 10000 And Val(TxtFreq.Text) <= 10500 Then
            TxtBand.Text = "3cm"
        ElseIf Val(TxtFreq.Text) >= 24000 And Val(TxtFreq.Text) <= 24250 Then
            TxtBand.Text = "1.25cm"
        Else
            ' A frequency outside every range clears the band.
            TxtBand.Text = ""
        End If
        ' Runs after the band has been set, so the dupe check uses the derived band.
        Search_Dupe()
    End Sub
    Private Sub country_check()
        ' Clears the activity text before the country lookup.
        RtbKegiatan.Text = ""
        Dim CTY_Name As String = ""
        Dim prefix As String
        Dim line As String
        Dim prefix_ctr As String
        Dim prefix_split As Integer = Val(Mid(TxtCallsign.Text, 2, 1))
        For Each line_string As String In country_lines
            line = line_string
            ' Each line needs at least 8 characters: the first 7 hold a single prefix or an
            ' en-dash range "A – B", and the country name starts at character 8.
            prefix = line.Substring(0, 7)
            Dim prefix_cek1 As Integer = prefix.IndexOf("–")
            Dim prefix_1 As String
            Dim prefix_2 As String
            If prefix_cek1 > -1 Then
                prefix_1 = prefix.Substring(0, prefix_cek1)
                prefix_1 = prefix_1.Replace(" ", "")
                ' The upper bound is the two characters after the dash, taken from the line with
                ' spaces removed.
                prefix_2 = line.Substring(prefix_cek1 + 1, 2)
                prefix_2 = prefix_2.Replace(" ", "")
            Else
                prefix_1 = prefix.Substring(0, 7)
                prefix_1 = prefix_1.Replace(" ", "")
                prefix_2 = prefix_1
            End If

            prefix_ctr = ""
            Try
                ' A call shorter than the prefix throws here; the empty string left behind sorts
                ' below any non-empty prefix, so that line does not match.
                prefix_ctr = TxtCallsign.Text.Substring(0, prefix_1.Length)
            Catch ex As Exception
            End Try
            ' String range test: the start of the call must sort between the two bounds. There is
            ' no Exit For, so the last matching line sets the country.
            If prefix_ctr >= prefix_1 And prefix_ctr <= prefix_2 Then

                CTY_Name = line.Substring(8)
                TxtCountry.Text = CTY_Name
            End If
        Next
        If CTY_Name = "" Then Exit Sub
        For Each line_string As String In continent_lines
            line = line_string
            ' The first continent line that contains the country name is used.
            If line_string.IndexOf(CTY_Name) > -1 Then
                Dim iPos As Integer

                ' Tab-separated columns, in order: country, DXCC, prefix, continent, CQ zone and
                ' ITU zone; the last column is the rest of the line.
                iPos = line.IndexOf(vbTab)
                TxtCountry.Text = line.Substring(0, iPos)
                line = line.Substring(iPos + 1, Len(line) - iPos - 1)
                iPos = line.IndexOf(vbTab)
                TxtDXCC.Text = line.Substring(0, iPos)
                line = line.Substring(iPos + 1, Len(line) - iPos - 1)
                iPos = line.IndexOf(vbTab)
                TxtPrefix.Text = line.Substring(0, iPos)
                line = line.Substring(iPos + 1, Len(line) - iPos - 1)
                iPos = line.IndexOf(vbTab)
                TxtContinent.Text = line.Substring(0, iPos)
                line = line.Substring(iPos + 1, Len(line) - iPos - 1)
                iPos = line.IndexOf(vbTab)
                TxtCQZ.Text = line.Substring(0, iPos)
                line = line.Substring(iPos + 1, Len(line) - iPos - 1)
                TxtITUZ.Text = line
                Exit Sub

            End If
        Next


    End Sub

    Private Sub ChkInternet_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChkInternet.CheckedChanged
        ' The prompt appears only when ticking while the global flag is off, so ticking by code
        ' with the flag already on stays silent.
        If ChkInternet.Checked And Not konek_internet Then
            Dim t As MsgBoxResult = MsgBox("Koneksi Online berdampak memperlambat proses perekaman data" & vbCrLf & "Akan mengaktifkan Online ?", MsgBoxStyle.YesNo)
            If t = MsgBoxResult.No Then
                ' Unticking here runs this handler again through the ElseIf branch, which also
                ' clears the flag.
                ChkInternet.Checked = False
                konek_internet = False
            Else
                konek_internet = True
            End If
        ElseIf Not ChkInternet.Checked Then
            konek_internet = False
        End If
    End Sub

    Private Sub TxtMyRST_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtMyRST.KeyPress
        ' Enter in the last report field saves the contact, as clicking Save would.
        If e.KeyChar = vbCr Then
            btnSave.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Spherical law of cosines: the arc in degrees times 60 nautical miles per degree times 1.1515
    ''' gives statute miles. "K" converts to kilometres and "N" to nautical miles; any other unit
    ''' returns miles. One degree of arc gives 60 × 1.1515 ≈ 69.09 miles ≈ 111.19 km.
    ''' </summary>
    Public Function distance(ByVal lat1 As Double, ByVal lon1 As Double, ByVal lat2 As Double, ByVal lon2 As Double, ByVal unit As Char) As Double
        Dim theta As Double
        Dim dist As Double
        ' Identical points return 0 before Acos is reached.
        If ((lat1 = lat2) And (lon1 = lon2)) Then
            Return 0
        Else
            theta = lon1 - lon2
            dist = Math.Sin(deg2rad(lat1)) * Math.Sin(deg2rad(lat2)) + Math.Cos(deg2rad(lat1)) * Math.Cos(deg2rad(lat2)) * Math.Cos(deg2rad(theta))
            dist = Math.Acos(dist)
            dist = rad2deg(dist)
            dist = dist * 60 * 1.1515
            If unit = "K" Then
                dist = dist * 1.609344
            ElseIf unit = "N" Then
                dist = dist * 0.8684
            End If
            Return dist
        End If
    End Function

    ''This converts decimal degrees to radians  
    Private Function deg2rad(ByVal deg As Double) As Double
        Return (deg * Math.PI / 180.0)
    End Function

    ''This converts radians to decimal degrees  
    Private Function rad2deg(ByVal rad As Double) As Double
        Return (rad / Math.PI * 180.0)
    End Function

    ''' <summary>
    ''' Any failure of the test request, whether network or HTTP, sets the warning label; success
    ''' clears it.
    ''' </summary>
    Private Sub check_internet()
        Dim testURL As String = "https://status.example"
        Dim request As System.Net.WebRequest = System.Net.WebRequest.Create(testURL)
        Dim response As System.Net.HttpWebResponse
        Try
            response = request.GetResponse()
            response.Close()
            LblInternet.Text = ""
        Catch ex As Exception
            LblInternet.Text = "Internet tidak tersedia"
        End Try
    End Sub
    Private Sub QSO_Data_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Only the file named by the last save is removed.
        If My.Computer.FileSystem.FileExists(filename_lotw) Then
            My.Computer.FileSystem.DeleteFile(filename_lotw)
        End If
    End Sub
End Class
