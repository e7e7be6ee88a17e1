Imports System.Data.SQLite
Imports System.Net
Imports System.Net.Sockets
Imports System.Text

Public Class ModuleTests
    Inherits Ui

    <Fact>
    Public Sub TheCheckInIsWrittenToTheDatabaseThatItsSettingNames()
        ' The setting holds a connection string followed by a newline, which the check-in must
        ' cope with.
        File.WriteAllText("checkin_db.txt", "Data Source=checkin.db;Version=3;" & Environment.NewLine)
        Using cn As New SQLiteConnection("Data Source=checkin.db;Version=3;")
            cn.Open()
            ' host_name is the primary key, so a second check-in from the same host can't add a
            ' second row.
            Call New SQLiteCommand("CREATE TABLE AppCheckin (date_in TEXT, ip_address TEXT, host_name TEXT PRIMARY KEY, AppID TEXT, date_out TEXT)", cn).ExecuteNonQuery()
        End Using
        ' WriteLog holds the check-in time that date_in is expected to get.
        WriteLog = "2026.12.15 10:00:00"
        WriteSqliteLog()
        ' A second check-in from the same host updates its row.
        WriteSqliteLog()
        Using cn As New SQLiteConnection("Data Source=checkin.db;Version=3;")
            cn.Open()
            ' Reads the row count, the host, date_in, and 1 when date_out is set.
            Using r = New SQLiteCommand("SELECT count(*), host_name, date_in, date_out IS NOT NULL FROM AppCheckin", cn).ExecuteReader()
                r.Read()
                Assert.Equal({"1", Dns.GetHostName(), WriteLog, "1"}, Enumerable.Range(0, 4).Select(Function(i) r.GetValue(i).ToString()))
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub AnUploadSendsTextBeyondAsciiWhole()
        ' Port 0 lets the system pick a free port.
        Dim listener As New TcpListener(IPAddress.Loopback, 0)
        listener.Start()
        Dim body As String = Nothing
        Dim server As New Threading.Thread(
            Sub()
                Try
                    Using client = listener.AcceptTcpClient(), s = client.GetStream()
                        Dim head = ""
                        ' Reads the header one byte at a time up to the blank line; header bytes
                        ' are ASCII, so ChrW per byte gives the text.
                        While Not head.EndsWith(vbCrLf & vbCrLf)
                            head &= ChrW(s.ReadByte())
                        End While
                        ' "HTTP/1.1 100 Continue" is 21 bytes, plus CRLF CRLF makes 25.
                        If head.Contains("100-continue") Then s.Write(Encoding.ASCII.GetBytes("HTTP/1.1 100 Continue" & vbCrLf & vbCrLf), 0, 25)
                        ' The body is sized from Content-Length, the 15 characters of
                        ' "Content-Length:" skipped; it counts bytes, so é adds 2, and a length
                        ' counted in characters would cut the body short.
                        Dim bytes(CInt(head.Split({vbCrLf}, StringSplitOptions.None).First(Function(l) l.StartsWith("Content-Length:")).Substring(15)) - 1) As Byte
                        Dim count = 0
                        ' A Read can return fewer bytes than asked for, so it loops until the body
                        ' is full.
                        While count < bytes.Length
                            count += s.Read(bytes, count, bytes.Length - count)
                        End While
                        body = Encoding.UTF8.GetString(bytes)
                        Dim reply = Encoding.ASCII.GetBytes("HTTP/1.1 200 OK" & vbCrLf & "Content-Length: 0" & vbCrLf & vbCrLf)
                        s.Write(reply, 0, reply.Length)
                    End Using
                Catch ex As Exception
                End Try
            End Sub)
        server.Start()
        ' Kept so that the Finally block can put the proxy back.
        Dim proxy = WebRequest.DefaultWebProxy
        ' The upload's host is reached through a proxy on this machine.
        WebRequest.DefaultWebProxy = New WebProxy("http://127.0.0.1:" & CType(listener.LocalEndpoint, IPEndPoint).Port)
        Try
            ' Set so that the upload is tried; it is expected to stay True after a successful
            ' upload.
            konek_internet = True
            Upload_hrdlog("<NAME:4>José <EOR>")
            server.Join(5000)
            Assert.True(konek_internet)
            ' The form field ends with the ADIF text intact, é included.
            Assert.EndsWith("&ADIFData=<NAME:4>José <EOR>", body)
        Finally
            WebRequest.DefaultWebProxy = proxy
            listener.Stop()
        End Try
    End Sub
End Class
