Imports System.Data.SQLite
Imports System.Management

Module QSO_Module
    Public table_name, app_version, host_name, ip_address As String
    Public server_name As String = "db.example"
    Public user_id As String = ""
    Public pass_word As String = ""
    Public database_name As String = "QsoLog"
    Public cnString As String = ""
    Public ask_status As Boolean = False
    Public directory As String = My.Application.Info.DirectoryPath
    Public emailFrom As String = ""
    Public emailTo As String = ""
    Public emailCc As String = ""
    Public emailBcc As String = ""
    Public emailReply As String = ""
    Public g_terminal_id, my_ip, my_call, my_grid, my_kegiatan, my_email, my_name As String
    Private ip_status As String = ""
    Public slashCall, konek_internet As Boolean
    Public my_call_act, home_call As String
    Public cab_name As String
    Public Enum FormState
        adStateAddMode
        adStateEditMode
    End Enum
    Public usr_pesan, field_name() As String, field_type() As String
    Public num_line, num_field, free_premium As Integer
    Public record_number As Integer
    Public recordcounter As Integer
    Public ColumnList As String
    Public ExternalIP, WriteLog, folder_qsl, qrz_api As String
    Public ScanFolder As String
    Public startdate As Date
    Public key_hrdlog, key_clublog, key_eqsl, key_lotw, lotw_loc, a_email As String
    Public qrz_user, qrz_pass, qrz_key, eqsl_key As String
    Public qrz_open As Boolean
    Public Sub FillListView(ByRef lvList As System.Windows.Forms.ListView, ByRef myData As SQLite.SQLiteDataReader)
        Dim oListItem As ListViewItem
        record_number = 0
        num_field = myData.FieldCount
        ReDim field_name(num_field)
        ReDim field_type(num_field)
        For i = 0 To myData.FieldCount - 1
            field_name(i) = myData.GetName(i).ToString
        Next
        While myData.Read
            record_number = record_number + 1
            oListItem = New ListViewItem
            oListItem.Text = IIf(myData.IsDBNull(0), "", myData.GetValue(0))
            For i = 1 To myData.FieldCount - 1
                If myData.IsDBNull(i) Then
                    oListItem.SubItems.Add("")
                Else
                    oListItem.SubItems.Add(myData.GetString(i))
                End If
            Next
            lvList.Items.Add(oListItem)
        End While

    End Sub
    Public Function ExecNonQuery(ByVal strSQL As String)
        Dim cmd As SQLiteCommand
        Dim cn As New SQLiteConnection

        Try
            With cn
                If .State = ConnectionState.Open Then .Close()
                .ConnectionString = cnString
                .Open()
            End With

            cmd = New SQLiteCommand(strSQL, cn)
            cmd.ExecuteNonQuery()
            ExecNonQuery = True
        Catch ex As SQLiteException
            ExecNonQuery = ex
        Finally
            cn.Close()
        End Try

    End Function
    Public Function GetData(ByVal sSQL As String)
        Dim cmd As New SQLiteCommand(sSQL)
        Dim cn As New SQLiteConnection(cnString)

        Try
            cn.Open()
            cmd.Connection = cn
            ' Closing the reader closes the connection.
            Dim dr As SQLiteDataReader = cmd.ExecuteReader(CommandBehavior.CloseConnection)
            Return dr
        Catch ex As Exception
            cn.Close()
            Return ex
        End Try

    End Function

    Public Sub FillCombobox(ByVal cboCombo As ComboBox, ByVal cn As System.Data.Common.DbConnection, ByVal sSQL As String, ByVal strTable As String, ByVal strDisplayMember As String)
        Try
            With cn
                If .State = ConnectionState.Open Then .Close()
                .ConnectionString = cnString
                .Open()
            End With

            Dim da As SQLiteDataAdapter
            da = New SQLiteDataAdapter(sSQL, cn)

            Dim ds As New DataSet
            da.Fill(ds, strTable)
            cboCombo.DataSource = ds.Tables(strTable).DefaultView
            cboCombo.DisplayMember = strDisplayMember

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            cn.Close()
        End Try
    End Sub
    Public Sub WriteSqliteLog()
        ' The connection string of the check-in database is kept in checkin_db.txt, not in the program.
        Dim sqlConnection1 As New SQLiteConnection(System.IO.File.ReadAllText("checkin_db.txt").Trim)
        Dim cmdSelect As New SQLiteCommand("SELECT * FROM AppCheckin", sqlConnection1)
        Dim ds As DataSet = New DataSet
        Dim da As New SQLiteDataAdapter

        Dim myCommand As String

        myCommand = "INSERT INTO AppCheckin(date_in, ip_address, host_name, AppID) VALUES("
        myCommand = myCommand & "@date_in, @ip_address, "
        myCommand = myCommand & "@host_name, 'AppPribadi.exe') "
        myCommand = myCommand & "ON CONFLICT DO UPDATE SET date_out = '" & Format(DateTime.Now, "yyyy.MM.dd HH:mm:ss") & "'"

        sqlConnection1.Open()

        Dim cmd As New SQLiteCommand(myCommand, sqlConnection1)
        cmd.Parameters.AddWithValue("@date_in", WriteLog)
        cmd.Parameters.AddWithValue("@ip_address", ExternalIP)
        cmd.Parameters.AddWithValue("@host_name", System.Net.Dns.GetHostName())
        cmd.ExecuteNonQuery()
        sqlConnection1.Close()

    End Sub
    Public Function GetMotherBoardID() As String
        Dim mbInfo As String = String.Empty
        Dim query As SelectQuery = New SelectQuery("Win32_BaseBoard")
        Dim search As ManagementObjectSearcher = New ManagementObjectSearcher(query)
        Dim MO As ManagementObject

        For Each MO In search.Get

            mbInfo = MO("SerialNumber").ToString()

        Next

        Return mbInfo

    End Function

    Public Function GetProcessorId() As String
        Dim mbInfo As String = String.Empty
        Dim query As SelectQuery = New SelectQuery("Win32_processor")
        Dim search As ManagementObjectSearcher = New ManagementObjectSearcher(query)
        Dim MO As ManagementObject

        For Each MO In search.Get

            mbInfo = MO("processorId").ToString()

        Next

        Return mbInfo

    End Function
    Public Function GetVolumeSerial(Optional strDriveLetter As String = "C") As String
        Dim disk As ManagementObject = New ManagementObject(String.Format("win32_logicaldisk.deviceid=""{0}:""", strDriveLetter))
        disk.Get()
        GetVolumeSerial = disk("VolumeSerialNumber").ToString()
    End Function


    Public Function ValidateEmail(ByVal strCheck As String) As Boolean
        Dim NewEmail As Net.Mail.MailAddress
        Try
            NewEmail = New System.Net.Mail.MailAddress(strCheck)
        Catch
            Return False
        End Try
        Return True
    End Function
    Public Function check_install_date()
        Dim i As Integer
        Dim strDate1(20) As Date
        Dim TempHold As String
        Dim num_line As Integer

        i = 1
        num_line = 30
        Try
            'get list of all files in folders and subfolders using wildcards:
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(directory, FileIO.SearchOption.SearchAllSubDirectories, "*.QsoLog")
                TempHold = foundFile.Replace(directory & "\", "")
                strDate1(i) = System.IO.File.GetCreationTime(TempHold)
                i = i + 1
            Next
        Catch ex As Exception

        End Try
        i = i - 1
        Array.Sort(strDate1)
        If i = 0 Then
            num_line = 30
        Else
            num_line = DateDiff(DateInterval.Day, strDate1(21 - i), Date.Now)
        End If

        Return num_line

    End Function
    Public Function Open_QRZ()
        'Get QRZ user and pass -----------------------------------------------
        Dim LinkQSL As String = "https://qsl.example/operator"
        ' Create a request using a URL that can receive a post. 
        Dim request_User_login As System.Net.WebRequest = System.Net.WebRequest.Create(LinkQSL & "/qrz.txt")
        'Get the response.
        Dim response_User_Login As System.Net.HttpWebResponse
        Try
            response_User_Login = request_User_login.GetResponse()
        Catch
            MsgBox("Internet tidak tersedia")
            qrz_open = False
            Return ""
        End Try
        Dim dataStream As System.IO.Stream = response_User_Login.GetResponseStream()
        ' Open the stream using a StreamReader for easy access.
        Dim reader As New System.IO.StreamReader(dataStream)
        ' read the bytes in responseStream and output it.
        Dim QRZuserThings As String = reader.ReadToEnd
        response_User_Login.Close()

        'filter
        Dim strStart, strEnd As String
        Dim PosStart As Long, PosEnd As Integer
        strStart = "<user>"
        strEnd = "</user"
        PosStart = QRZuserThings.IndexOf(strStart)
        PosEnd = QRZuserThings.IndexOf(strEnd)
        qrz_user = QRZuserThings.Substring(PosStart + 6, PosEnd - PosStart)
        qrz_user = qrz_user.Replace(strEnd, "")

        strStart = "<pass>"
        strEnd = "</pass"
        PosStart = QRZuserThings.IndexOf(strStart)
        PosEnd = QRZuserThings.IndexOf(strEnd)
        qrz_pass = QRZuserThings.Substring(PosStart + 6, PosEnd - PosStart)
        qrz_pass = qrz_pass.Replace(strEnd, "")

        'Get QRZ key will renew every one hour ----------------------------------
        Dim request_key As System.Net.WebRequest = System.Net.WebRequest.Create("https://xmldata.qrz.com/xml/?username=" & qrz_user & ";password=" & qrz_pass)
        Dim response_key As System.Net.HttpWebResponse
        Try
            response_key = request_key.GetResponse()
        Catch
            MsgBox("Internet tidak tersedia")
            qrz_open = False
            Return ""
        End Try
        Dim dataStream_key As System.IO.Stream = response_key.GetResponseStream()
        Dim reader_key As New System.IO.StreamReader(dataStream_key)
        Dim Key_ResponseFromServer As String = reader_key.ReadToEnd()
        response_key.Close()

        strStart = "<Key>"
        strEnd = "</Key"
        PosStart = Key_ResponseFromServer.IndexOf(strStart)
        PosEnd = Key_ResponseFromServer.IndexOf(strEnd)
        qrz_key = Key_ResponseFromServer.Substring(PosStart + 5, PosEnd - PosStart)
        qrz_key = qrz_key.Replace(strEnd, "")

        qrz_open = True
        Return qrz_key
    End Function

#Region "Uploads"

    Public Function Upload_hrdlog(ByVal QSOAdif As String)
        Dim application_data As String
        If konek_internet = False Then
            Exit Function
        End If

        'Hrdlog
        application_data = "Callsign=" & my_call & "&Code=" & key_hrdlog & "&App=" & app_version & "&ADIFData=" & QSOAdif

        ' Create a request using a URL that can receive a post. 
        Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("http://robot.hrdlog.net/newentry.aspx")
        ' set Timout to 5 second.
        request.Timeout = 5000
        ' Set the Method property of the request to POST.
        request.Method = "POST"
        ' Set the ContentType property of the WebRequest.
        request.ContentType = "application/x-www-form-urlencoded"
        ' Set the ContentLength property of the WebRequest.
        request.ContentLength = System.Text.Encoding.UTF8.GetByteCount(application_data)
        ' Get the request stream.
        Dim dataStream As System.IO.StreamWriter
        Try
            dataStream = New System.IO.StreamWriter(request.GetRequestStream())
            ' Write the data to the request stream.
            dataStream.Write(application_data)
            ' Close the Stream object.
            dataStream.Close()
        Catch
            konek_internet = False
            Exit Function
        End Try

        ' Get the response.
        Dim response As System.Net.HttpWebResponse
        Try
            response = request.GetResponse()
        Catch
            konek_internet = False
            Exit Function
        End Try

        ' Get the stream containing content returned by the server.
        Dim responseStream As System.IO.Stream = response.GetResponseStream()
        ' Open the stream using a StreamReader for easy access.
        Dim reader As New System.IO.StreamReader(responseStream)

        ' Read the content.
        Dim responseFromServer As String = reader.ReadToEnd()
        response.Close()

    End Function
    Public Function Upload_clublog(ByVal QSOAdif As String)
        Dim application_data As String
        If konek_internet = False Then
            Exit Function
        End If

        Dim key As String
        key = "<clublog-api-key>"
        application_data = "callsign=" & my_call & "&email=" & a_email & "&api=" & key & "&password=" & key_clublog & "&adif=" & QSOAdif

        ' Create a request using a URL that can receive a post. 
        Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://clublog.org/realtime.php")
        ' set Timout to 5 second.
        request.Timeout = 5000
        ' Set the Method property of the request to POST.
        request.Method = "POST"
        ' Set the ContentType property of the WebRequest.
        request.ContentType = "application/x-www-form-urlencoded"
        ' Set the ContentLength property of the WebRequest.
        request.ContentLength = System.Text.Encoding.UTF8.GetByteCount(application_data)
        ' Get the request stream.
        Dim dataStream As System.IO.StreamWriter
        Try
            dataStream = New System.IO.StreamWriter(request.GetRequestStream())
            ' Write the data to the request stream.
            dataStream.Write(application_data)
            ' Close the Stream object.
            dataStream.Close()
        Catch
            konek_internet = False
            Exit Function
        End Try
        ' Get the response.
        Dim response As System.Net.HttpWebResponse
        Try
            response = request.GetResponse()
        Catch
            konek_internet = False
            Exit Function
        End Try
        ' Get the stream containing content returned by the server.
        Dim responseStream As System.IO.Stream = response.GetResponseStream()
        ' Open the stream using a StreamReader for easy access.
        Dim reader As New System.IO.StreamReader(responseStream)
        ' Read the content.
        Dim responseFromServer As String = reader.ReadToEnd()
        response.Close()

    End Function
    Public Function Upload_eQSL(ByVal QSOAdif As String)
        Dim application_data As String
        If konek_internet = False Then
            Exit Function
        End If

        application_data = "ADIFData=iLogApps <ADIF_VER:5>3.1.3 <PROGRAMID:8>iLogApps "
        application_data += "<EQSL_USER:" & my_call.Length & ">" & my_call & "<EQSL_PSWD: " & key_eqsl.Length & ">" & key_eqsl & "<EOH> "
        application_data += QSOAdif

        ' Create a request using a URL that can receive a post. 
        Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://www.eQSL.cc/qslcard/importADIF.cfm?")
        ' set Timout to 5 second.
        request.Timeout = 5000
        ' Set the Method property of the request to POST.
        request.Method = "POST"
        ' Set the ContentType property of the WebRequest.
        request.ContentType = "application/x-www-form-urlencoded"
        ' Set the ContentLength property of the WebRequest.
        request.ContentLength = System.Text.Encoding.UTF8.GetByteCount(application_data)
        ' Get the request stream.
        Dim dataStream As System.IO.StreamWriter
        Try
            dataStream = New System.IO.StreamWriter(request.GetRequestStream())
            ' Write the data to the request stream.
            dataStream.Write(application_data)
            ' Close the Stream object.
            dataStream.Close()
        Catch
            konek_internet = False
            Exit Function
        End Try
        ' Get the response.
        Dim response As System.Net.HttpWebResponse
        Try
            response = request.GetResponse()
        Catch
            konek_internet = False
            Exit Function
        End Try
        ' Get the stream containing content returned by the server.
        Dim responseStream As System.IO.Stream = response.GetResponseStream()
        ' Open the stream using a StreamReader for easy access.
        Dim reader As New System.IO.StreamReader(responseStream)
        ' Read the content.
        Dim responseFromServer As String = reader.ReadToEnd()
        response.Close()

    End Function
    Public Function Upload_lotw(ByVal QSOAdif As String)

        If konek_internet = False Then
            Exit Function
        End If

        'LoTW
        Dim p As New System.Diagnostics.Process
        ' Redirect the output and error streams of the child process.
        p.StartInfo.FileName = "tqsl"
        p.StartInfo.Arguments = "-p " & QuoteArgument(key_lotw) & " -d -u -a compliant -x -l " & QuoteArgument(lotw_loc) & " " & QuoteArgument(QSOAdif)
        p.StartInfo.UseShellExecute = False
        p.StartInfo.RedirectStandardOutput = True
        p.StartInfo.RedirectStandardError = True
        Try
            p.Start()
            Dim outputTask As System.Threading.Tasks.Task(Of String) = p.StandardOutput.ReadToEndAsync()
            Dim errorText As String = p.StandardError.ReadToEnd()
            outputTask.Wait()
            p.WaitForExit()
            System.IO.File.WriteAllText(my_call & "_MyLog-result.txt", errorText)
            p.Close()

        Catch
            konek_internet = False
            Exit Function
        End Try

    End Function
    Private Function QuoteArgument(ByVal value As String) As String
        value = If(value, "")
        Dim sb As New System.Text.StringBuilder("""")
        Dim backslashes As Integer = 0
        For Each c As Char In value
            If c = "\"c Then
                backslashes += 1
            ElseIf c = """"c Then
                sb.Append("\"c, backslashes * 2 + 1)
                backslashes = 0
                sb.Append(c)
            Else
                sb.Append("\"c, backslashes)
                backslashes = 0
                sb.Append(c)
            End If
        Next
        sb.Append("\"c, backslashes * 2)
        sb.Append(""""c)
        Return sb.ToString()
    End Function
    Public Function Upload_QRZ(ByVal QSOAdif As String)
        Dim application_data As String
        If konek_internet = False Then
            Exit Function
        End If

        'QRZ
        load_key()
        'Post to QRZ
        application_data = "KEY=" & qrz_api & "&ACTION=INSERT&ADIF=" & QSOAdif & vbNewLine

        ' Create a request using a URL that can receive a post. 
        Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://logbook.qrz.com/api")
        ' set Timout to 5 second.
        request.Timeout = 5000
        ' Set the Method property of the request to POST.
        request.Method = "POST"
        ' Set the ContentType property of the WebRequest.
        request.ContentType = "application/x-www-form-urlencoded"
        ' Set the ContentLength property of the WebRequest.
        request.ContentLength = System.Text.Encoding.UTF8.GetByteCount(application_data)
        ' Get the request stream.
        Dim dataStream As System.IO.StreamWriter
        Try
            dataStream = New System.IO.StreamWriter(request.GetRequestStream())
            ' Write the data to the request stream.
            dataStream.Write(application_data)
            ' Close the Stream object.
            dataStream.Close()
        Catch
            konek_internet = False
            Exit Function
        End Try
        ' Get the response.
        Dim response As System.Net.HttpWebResponse
        Try
            response = request.GetResponse()
        Catch
            konek_internet = False
            Exit Function
        End Try

        ' Get the stream containing content returned by the server.
        Dim responseStream As System.IO.Stream = response.GetResponseStream()
        ' Open the stream using a StreamReader for easy access.
        Dim reader As New System.IO.StreamReader(responseStream)
        ' Read the content.
        Dim responseFromServer As String = reader.ReadToEnd()
        response.Close()

    End Function

    Public Sub load_key()
        'hrdlog
        If Not System.IO.File.Exists(my_call_act & "_HRDLOG_key.txt") Then
            Dim file As New System.IO.StreamWriter(my_call_act & "_HRDLOG_key.txt")
            file.Close()
        End If
        key_hrdlog = System.IO.File.ReadAllText(my_call_act & "_HRDLOG_key.txt")
        key_hrdlog = key_hrdlog.Replace(vbNewLine, "")
        'clublog
        If Not System.IO.File.Exists(my_call_act & "_CLUBLOG_key.txt") Then
            Dim file As New System.IO.StreamWriter(my_call_act & "_CLUBLOG_key.txt")
            file.Close()
        End If
        key_clublog = System.IO.File.ReadAllText(my_call_act & "_CLUBLOG_key.txt")
        key_clublog = key_clublog.Replace(vbNewLine, "")
        'email
        If Not System.IO.File.Exists(my_call_act & "_email.txt") Then
            Dim file As New System.IO.StreamWriter(my_call_act & "_email.txt")
            file.Close()
        End If
        a_email = System.IO.File.ReadAllText(my_call_act & "_email.txt")
        a_email = a_email.Replace(vbNewLine, "")
        'send_eqsl
        If Not System.IO.File.Exists(my_call_act & "_eQSL_key.txt") Then
            Dim file As New System.IO.StreamWriter(my_call_act & "_eQSL_key.txt")
            file.Close()
        End If
        key_eqsl = System.IO.File.ReadAllText(my_call_act & "_eQSL_key.txt")
        key_eqsl = key_eqsl.Replace(vbNewLine, "")
        'Lotw
        If Not System.IO.File.Exists(my_call_act & "_lotw_key.txt") Then
            Dim file As New System.IO.StreamWriter(my_call_act & "_lotw_key.txt")
            file.Close()
        End If
        key_lotw = System.IO.File.ReadAllText(my_call_act & "_lotw_key.txt")
        key_lotw = key_lotw.Replace(vbNewLine, "")
        'Lotw loc
        If Not System.IO.File.Exists(my_call_act & "_lotw_loc.txt") Then
            Dim file As New System.IO.StreamWriter(my_call_act & "_lotw_loc.txt")
            file.Close()
        End If
        lotw_loc = System.IO.File.ReadAllText(my_call_act & "_lotw_loc.txt")
        lotw_loc = lotw_loc.Replace(vbNewLine, "")
        'qrz
        If Not System.IO.File.Exists(my_call_act & "_qrz_API.txt") Then
            Dim file As New System.IO.StreamWriter(my_call_act & "_qrz_API.txt")
            file.Close()
        End If
        qrz_api = System.IO.File.ReadAllText(my_call_act & "_qrz_API.txt")
        qrz_api = qrz_api.Replace(vbNewLine, "")
    End Sub
#End Region
End Module
