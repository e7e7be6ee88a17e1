' Runs the logger's startup screen. On load it stamps the build from the executable's write time
' and checks an online version file. During a 30-day free period it weighs a stored key against
' hardware identifiers. It then fills the form from plain text files in the working directory,
' creating each empty file first. Pressing OK writes the fields back to those files, sets the
' shared QSO_Module values, builds the SQLite table for the callsign and opens the QSO list
' modally, so fields such as my_call_act and cnString are set before QSO_List runs.
Imports System
Imports System.IO
Imports System.Net
Imports QsoLog.QSO_Module
Public Class Login
    Private Sub Login_Load(sender As Object, e As EventArgs) Handles MyBase.Load


        ' The twelve-digit stamp doubles as the local build number that chkversion compares
        ' against, so it must be set before chkversion runs.
        Dim lastUpdated As String = File.GetLastWriteTime("iLog.exe").ToString("yyyyMMddHHmm")
        LblBuild.Text = lastUpdated

        chkversion()

        ' The key file is created empty if absent so ReadAllText below does not hit a missing
        ' file; the same pattern repeats for each settings file.
        If Not (File.Exists("iLog_key.txt")) Then
            Dim createFile As New StreamWriter("iLog_key.txt")
            createFile.Close()
        End If
        Dim read_key As String
        read_key = File.ReadAllText("iLog_key.txt")
        ' Line breaks are stripped so a key saved with a trailing newline still equals the
        ' identifier string.
        read_key = read_key.Replace(ControlChars.CrLf, "")

        free_premium = check_install_date()
        ' The reminder appears only while the value from check_install_date is 30 or less and
        ' neither identifier matches the key; for example a value of 12 shows 18 days left.
        If Not (free_premium > 30) Then

            If GetProcessorId() = read_key Or GetMotherBoardID() = read_key Then

            Else
                MsgBox("Masa Free Premium tersisa :" + ControlChars.CrLf + (30 - free_premium).ToString + " hari")

            End If
        End If
        startdate = Now.ToUniversalTime()
        ' Keeps the date of the UTC time, at midnight.
        startdate = startdate.Date

        If Not (File.Exists("my_call.txt")) Then
            Dim createFile As New StreamWriter("my_call.txt")
            createFile.Write("")
            createFile.Close()
        End If
        my_call = File.ReadAllText("my_call.txt")
        TxtCallSign.Text = my_call
        ' A slash is swapped for an underscore because the result names a folder and a database
        ' file; for example X/P becomes X_P.
        slashCall = TxtCallSign.Text.IndexOf("/") > -1
        my_call = TxtCallSign.Text
        my_call_act = If(slashCall, my_call.Replace("/", "_"), my_call)
        ScanFolder = QSO_Module.directory + "\" + my_call_act

        If Not (File.Exists("my_grid.txt")) Then
            Dim createFile As New StreamWriter("my_grid.txt")
            createFile.Write("")
            createFile.Close()
        End If
        my_grid = File.ReadAllText("my_grid.txt")
        TxtGrid.Text = my_grid


        If Not (File.Exists("kegiatan.txt")) Then
            Dim createFile As New StreamWriter("kegiatan.txt")
            createFile.Write("")
            createFile.Close()
        End If
        my_kegiatan = File.ReadAllText("kegiatan.txt")
        RtbKegiatan.Text = my_kegiatan

        If Not (File.Exists("home_call.txt")) Then
            Dim createFile As New StreamWriter("home_call.txt")
            createFile.Write("")
            createFile.Close()
        End If
        home_call = File.ReadAllText("home_call.txt")
        TxtHomeCall.Text = home_call
    End Sub
    ''' <summary>
    ''' Launches cmd with redirected input, sends it one command to open format_log.txt in Notepad,
    ''' then closes input so cmd reaches the end of its input and exits.
    ''' </summary>
    Private Sub ShowFile()
        Dim p As Process = New Process()
        Dim pi As ProcessStartInfo = New ProcessStartInfo()
        pi.FileName = "cmd.exe"
        pi.UseShellExecute = False
        pi.RedirectStandardInput = True
        pi.RedirectStandardOutput = True
        p.StartInfo = pi
        p.Start()

        Dim sIn As StreamWriter = p.StandardInput
        Dim sOut As StreamReader = p.StandardOutput

        sIn.WriteLine("notepad format_log.txt")
        sIn.Close()
        p.WaitForExit()
        p.Close()
    End Sub
    Private Sub BtnOK_Click(sender As Object, e As EventArgs) Handles BtnOK.Click
        ' An empty callsign leaves everything untouched, since every file name and table name
        ' below derives from it.
        If Not (TxtCallSign.Text = "") Then
            slashCall = TxtCallSign.Text.IndexOf("/") > -1
            my_call = TxtCallSign.Text
            my_call_act = If(slashCall, my_call.Replace("/", "_"), my_call)
            ScanFolder = QSO_Module.directory + "\" + my_call_act
            server_name = "localhost"
            user_id = "root"
            pass_word = ""
            home_call = TxtHomeCall.Text

            ' Each StreamWriter overwrites its file, so the values saved here are what Login_Load
            ' reads on the next start.
            Dim createFileCall As New StreamWriter("my_call.txt")
            createFileCall.Write(TxtCallSign.Text)
            createFileCall.Close()

            Dim createFileGrid As New StreamWriter("my_grid.txt")
            createFileGrid.Write(TxtGrid.Text)
            createFileGrid.Close()

            Dim createFileKegiatan As New StreamWriter("kegiatan.txt")
            createFileKegiatan.Write(RtbKegiatan.Text)
            createFileKegiatan.Close()

            Dim createHomeCall As New StreamWriter("home_call.txt")
            createHomeCall.Write(TxtHomeCall.Text)
            createHomeCall.Close()

            my_call = TxtCallSign.Text
            If my_call.IndexOf("/") > -1 Then
                slashCall = True
            End If
            my_grid = TxtGrid.Text
            my_kegiatan = RtbKegiatan.Text
            table_name = TxtCallSign.Text
            CreateSqlite()

            ' Built after CreateSqlite so later screens open the same file that received the
            ' table, named from the underscore form of the callsign.
            cnString = "Data Source=" + my_call_act + "." + database_name + " ;Version=3;"

            Me.Hide()
            ' ShowDialog blocks until the QSO list closes, and only then does the login form
            ' reappear.
            QSO_List.ShowDialog()
            Me.Show()
        End If
    End Sub


    Private Sub CreateSqlite()

        Dim conn As System.Data.SQLite.SQLiteConnection
        Dim sqlcmd As New System.Data.SQLite.SQLiteCommand
        Dim adapter As New System.Data.SQLite.SQLiteDataAdapter

        conn = New System.Data.SQLite.SQLiteConnection("Data Source=" + my_call + "." + database_name + " ;Version=3;")

        Dim rowsAffected As Integer
        'Create database
        Dim query As String = "CREATE DATABASE `" + my_call_act.Replace("`", "``") + ".SQLite`;"
        Try
            conn.Open()
            With sqlcmd
                .Connection = conn
                .CommandText = query
                rowsAffected = sqlcmd.ExecuteNonQuery()
            End With
        Catch ex As Exception
        End Try
        conn.Close()

        'SKEMA

        'Create table
        conn = New System.Data.SQLite.SQLiteConnection("Data Source=" + my_call_act + "." + database_name + " ;Version=3;")
        ' Backticks in the callsign are doubled so the name stays one quoted identifier.
        query = "CREATE TABLE `qso_" & my_call_act.Replace("`", "``") & "` "
        query = query + "(`date_qso`          TEXT, "
        query = query + " `callsign`          TEXT, "
        query = query + " `operator`          TEXT, "
        query = query + " `band`              TEXT, "
        query = query + " `frequency`         TEXT, "
        query = query + " `mode`              TEXT, "
        query = query + " `rst`               TEXT, "
        query = query + " `my_kegiatan`       TEXT, "
        query = query + " `my_callsign`       TEXT, "
        query = query + " `my_rst`            TEXT, "
        query = query + " `my_grid`           TEXT, "
        query = query + " `GridSquare`        TEXT, "
        query = query + " `distance`          TEXT, "
        query = query + " `sat_name`          TEXT, "
        query = query + " `prop_mode`         TEXT, "
        query = query + " `home_call`         TEXT, "
        query = query + " `dxp_id`            TEXT, "
        ' The composite key rejects a second row with the same time, callsign and band.
        query = query + " PRIMARY KEY(date_qso, callsign, band));"
        Try
            conn.Open()
            With sqlcmd
                .Connection = conn
                .CommandText = query
                rowsAffected = sqlcmd.ExecuteNonQuery()
                ' The ready message appears only when ExecuteNonQuery returns 0; errors such as an
                ' existing table fall into the empty Catch and show no message.
                If rowsAffected = 0 Then
                    MsgBox("Database " + TxtCallSign.Text.ToUpper + " is ready !!")
                Else
                    MsgBox("Database " + TxtCallSign.Text.ToUpper + " failed to created !!")
                End If
            End With
        Catch ex As Exception
        End Try
        conn.Close()

    End Sub

    Private Sub BtnAboutUs_Click(sender As Object, e As EventArgs) Handles BtnAboutUs.Click
        Me.Hide()
        QSO_AboutUs.ShowDialog()
        Me.Show()
    End Sub

    Private Sub chkversion()

        Dim ServerURL As String = "https://downloads.example/ilog"
        Dim fullpath As String = ServerURL & "/iLogApps.txt"
        Dim onlineVersion As String
        Dim request As WebRequest = WebRequest.Create(fullpath)
        Dim strmIN As Stream
        Dim strmReader As StreamReader

        Dim response As HttpWebResponse
        ' Any network or HTTP failure ends the check silently, and startup continues.
        Try
            response = CType(request.GetResponse(), HttpWebResponse)
        Catch ex As Exception
            Exit Sub
        End Try
        strmIN = response.GetResponseStream()
        strmReader = New StreamReader(strmIN)

        ' Trim removes the trailing newline so the online stamp compares cleanly with LblBuild.
        onlineVersion = strmReader.ReadToEnd.Trim
        response.Close()


        ' This is a string comparison; with equal-length digit stamps, character order matches
        ' numeric order, so a later online stamp prompts the update message.
        If onlineVersion > LblBuild.Text Then
            MsgBox("Update Aplikasi Anda dengan versi terbaru" + vbCrLf + "Lakukan Download dan Update sesuai dengan prosedur yang telah dijelaskan pada Petunjuk Penggunaan aplikasi ini.")
        End If


    End Sub


End Class
