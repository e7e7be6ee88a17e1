Imports System.Net.Mail
Imports System.IO
Public Class QSO_MyAddress
    Dim text_to_display As String


    ''' <summary>
    ''' Builds the membership procedure text shown on the form, derives the membership label by
    ''' comparing the stored key with this machine's processor and motherboard IDs, and loads the
    ''' saved address lines for the active call sign.
    ''' </summary>
    Private Sub QSO_MyAddress_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        text_to_display = "1. Harga Premium Member adalah Rp. 50.000, ditransfer ke" + vbCrLf
        text_to_display += "    Bank Mandiri 000 00 0000000 0 a/n Admin" & vbCrLf
        text_to_display += "2. Pengguna harus mengisi email dan klik Upgrade" & vbCrLf
        ' The file name built here from my_call_act is the same one that the upgrade handlers
        ' create, so the instructions point at the file the user will later send.
        text_to_display += "3. Pengguna harus mengirim file " & my_call_act & "_send_me.txt " & vbCrLf
        text_to_display += "    yang terletak pada folder "
        text_to_display += directory & vbCrLf
        text_to_display += "    kepada admin admin@example.com dan "
        text_to_display += "support@example.com" & vbCrLf

        text_to_display += "4. Pengguna harus mengirim bukti transfer kepada Admin" & vbCrLf
        text_to_display += "    melalui email atau WhatsApp" & vbCrLf
        text_to_display += "5. Apabila prosedur 3 dan 4 sudah dijalankan maka permintaan" & vbCrLf
        text_to_display += "    akan segera diproses, dan pengguna akan mendapat kode" & vbCrLf
        text_to_display += "    melalui email atau WhatsApp dari Admin" & vbCrLf
        text_to_display += "6. Pengguna dapat memasukkan Premium Key di aplikasi dan" & vbCrLf
        text_to_display += "    mengaktifkannya dengan menekan tombol Save"

        RtbProsedur.Text = text_to_display
        ' Reads my_call.txt directly, so the form cannot load unless that file exists in the
        ' current folder.
        Label3.Text = "Call Sign : " + IO.File.ReadAllText("my_call.txt")
        Dim tw As StreamWriter

        ' Creates an empty key file on first run so the ReadAllText below has something to read.
        ' The result is Basic Member unless one of the ID functions also returns an empty string.
        If Not IO.File.Exists("iLog_key.txt") Then
            tw = New StreamWriter("iLog_key.txt")
            tw.Close()

        End If
        TxtPC_ID.Text = IO.File.ReadAllText("iLog_key.txt")
        ' BtnSave writes the key with WriteLine, which adds a trailing CRLF. Removing it here lets
        ' the stored key compare equal to the ID strings.
        TxtPC_ID.Text = TxtPC_ID.Text.Replace(vbCrLf, "")
        ' Or does not short-circuit, so both hardware ID functions run every time. A key that
        ' matches either ID is accepted.
        If GetProcessorId() = TxtPC_ID.Text Or GetMotherBoardID() = TxtPC_ID.Text Then
            LblPC_ID.Text = "Premium Member"
        Else
            LblPC_ID.Text = "Basic Member"
        End If

        RtbAlamat.Text = ""

        ' Creates an empty address file if it does not exist yet. Upgrading is allowed only when
        ' the address file already existed before this form opened, so a user must save an address
        ' at least once first.
        If Not IO.File.Exists(my_call_act + "_alamat.txt") Then
            tw = New StreamWriter(my_call_act + "_alamat.txt")
            tw.Close()
            BtnUpgrade.Enabled = False
            TxtEmail.Enabled = False
        Else
            BtnUpgrade.Enabled = True
            TxtEmail.Enabled = True
        End If
        Dim reader As System.IO.StreamReader
        reader = My.Computer.FileSystem.OpenTextFileReader(my_call_act + "_alamat.txt")
        Dim alamat As String
        ' Reads line by line and puts a CRLF back after each line. An empty file leaves RtbAlamat
        ' blank, and a file without a final newline gains one.
        Do
            alamat = reader.ReadLine()
            If alamat IsNot Nothing Then RtbAlamat.Text += alamat + vbCrLf
        Loop Until alamat Is Nothing
        reader.Close()

    End Sub

    ''' <summary>
    ''' Overwrites both the address file and the key file with what is on the form. The key is
    ''' written with a trailing CRLF that the Load handler strips again.
    ''' </summary>
    Private Sub BtnSave_Click(sender As Object, e As EventArgs) Handles BtnSave.Click
        Dim outfile As New StreamWriter(my_call_act + "_alamat.txt")
        outfile.Write(RtbAlamat.Text)
        outfile.Close()
        Dim keyfile As New StreamWriter("iLog_key.txt")
        keyfile.WriteLine(TxtPC_ID.Text)
        keyfile.Close()
        ' Closes the form through the Close button's handler, so any closing logic stays in one
        ' place.
        BtnClose.PerformClick()
    End Sub

    Private Sub BtnClose_Click(sender As Object, e As EventArgs) Handles BtnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Collects machine details and writes them, with the lowercase call sign, to the send-me file
    ''' and uploads it by FTP. It then overwrites the same local file with the RC4-encrypted details
    ''' plus the lowercase call sign. The uploaded copy is therefore the unencrypted one.
    ''' </summary>
    Private Sub BtnUpgrade_Click(sender As Object, e As EventArgs) Handles BtnUpgrade.Click
        Dim jawab As MsgBoxResult = MsgBox("Untuk Upgrade ke Premium Member, Anda diwajibkan untuk melakukan pembayaran kepada Admin" & vbCrLf & "Tanpa bukti Transfer, maka permintaan tidak akan di proses." & vbCrLf & "Melanjutkan Proses ?", MsgBoxStyle.YesNo, "Upgrading ")
        ' And does not short-circuit. The Else message appears both when the user answers No and
        ' when the email box is empty.
        If jawab = MsgBoxResult.Yes And TxtEmail.Text <> "" Then
            Dim msg As String = "Computer Name : " & System.Environment.MachineName.ToString & vbCrLf
            msg += "User email : " + TxtEmail.Text + vbCrLf
            msg += "Computer OS : " & My.Computer.Info.OSFullName & vbCrLf
            msg += "Hard Disk S/N : " + GetVolumeSerial("C") + vbCrLf
            msg += "Motherboard S/N : " + GetMotherBoardID() + vbCrLf
            msg += "Processor ID: " + GetProcessorId() + vbCrLf
            ' TotalPhysicalMemory is in bytes, and dividing by 1048576 gives a count of 2^20-byte
            ' units. For example, 8589934592 bytes becomes 8192.
            msg += "Memory Available : " + (My.Computer.Info.TotalPhysicalMemory / 1048576).ToString + " GB" + vbCrLf
            Dim enc_msg As String
            Dim my_pass = my_call_act.ToLower
            ' Opening and closing a writer first truncates or creates the file, so the appending
            ' writer below leaves only the new content in it.
            Dim tw = New StreamWriter(my_call_act + "_send_me.txt")
            tw.Close()
            Dim tw2 As StreamWriter
            Using outputFile As StreamWriter = New StreamWriter(my_call_act + "_send_me.txt", True)
                outputFile.WriteLine(msg + my_pass)
            End Using

            My.Computer.Network.UploadFile(
              my_call_act + "_send_me.txt",
              "ftp://ftp.qsl.net/" & my_call_act + "_send_me.txt",
              "ftpadmin", "<FTP_PASSWORD>")

            Me.Close()
            ' The lowercase call sign is the RC4 key and is also appended in clear text after the
            ' ciphertext. Anyone holding the file can therefore recover the key needed to decrypt
            ' it.
            enc_msg = rc4(msg, my_pass)
            enc_msg += vbCrLf + my_call_act.ToLower
            tw2 = New StreamWriter(my_call_act + "_send_me.txt")
            tw2.Close()
            Using outputFile As StreamWriter = New StreamWriter(my_call_act + "_send_me.txt", True)
                outputFile.WriteLine(enc_msg)
            End Using

            Me.Close()

            MsgBox("Gunakan email " & TxtEmail.Text & " atau WhatsApp untuk mengirim file " & my_call_act & "_send_me.txt yang ada pada folder " & CurDir())
        Else
            MsgBox("Kolom Email harus diisi")
        End If
    End Sub

    ''' <summary>
    ''' Mails the same machine details as HTML through SMTP on port 587 with SSL, then writes and
    ''' uploads the RC4-encrypted form of the details.
    ''' </summary>
    Private Sub Upgrade_Click(sender As Object, e As EventArgs)
        Dim jawab As MsgBoxResult = MsgBox("Untuk Upgrade ke Premium Member, Anda diwajibkan untuk melakukan pembayaran kepada Admin" & vbCrLf & "Tanpa bukti Transfer, maka permintaan tidak akan di proses." & vbCrLf & "Melanjutkan Proses ?", MsgBoxStyle.YesNo, "Upgrading ")
        If jawab = MsgBoxResult.Yes And TxtEmail.Text <> "" Then
            Dim from = "apps@example.com"
            Dim send_to As String = "owner@example.com"
            Dim send_cc As String = "admin@example.com"
            Dim msg As String = ""
            Dim e_sett As New SmtpClient
            Dim userme = "apps@example.com"
            from = "apps@example.com"
            Dim passme = "<SMTP_PASSWORD>"

            e_sett.Host = "smtp.gmail.com"

            msg = "Computer Name : " & System.Environment.MachineName.ToString & "<BR>"
            msg += "User email : " + TxtEmail.Text + "<BR>"
            msg += "Computer OS : " & My.Computer.Info.OSFullName & "<BR>"
            msg += "Hard Disk S/N : " + GetVolumeSerial("C") + "<BR>"
            msg += "Motherboard S/N : " + GetMotherBoardID() + "<BR>"
            msg += "Processor ID: " + GetProcessorId() + "<BR>"
            msg += "Memory Available : " + (My.Computer.Info.TotalPhysicalMemory / 1048576).ToString + " GB<BR>"

            ' The inner Try swallows any exception from Send. The outer Catch, and its fallback
            ' message, only cover failures while the message is being built, such as an invalid
            ' address.
            Try

                Dim msgg As New MailMessage
                e_sett.UseDefaultCredentials = True
                e_sett.Port = 587
                e_sett.EnableSsl = True
                e_sett.Credentials = New System.Net.NetworkCredential(userme, passme)
                msgg = New MailMessage
                msgg.From = New MailAddress(from, "iLogApps System")
                msgg.To.Add(send_to)
                If send_cc <> "" Then
                    msgg.Bcc.Add(send_cc)
                End If

                msgg.Subject = "Premium Key for Computer " & System.Environment.MachineName.ToString
                msgg.IsBodyHtml = True
                msgg.Body = msg
                Try
                    e_sett.Send(msgg)
                Catch ex As Exception

                End Try

            Catch ex As Exception
                MsgBox("Gagal melakukan Registrasi Online," + vbCrLf + "Gunakan email " & TxtEmail.Text & " untuk mengirim file " & my_call_act & "_send_me.txt yang ada pada folder " & CurDir())
            End Try
            ' Turns the HTML line breaks back into CRLF, so the encrypted text has the same layout
            ' as the plain text that BtnUpgrade_Click builds.
            Dim msg1 = msg.Replace("<BR>", vbCrLf)
            Dim my_pass = my_call_act.ToLower
            Dim enc_msg As String = rc4(msg1, my_pass)
            enc_msg += vbCrLf + my_call_act.ToLower
            Dim tw = New StreamWriter(my_call_act + "_send_me.txt")
            tw.Close()
            Using outputFile As StreamWriter = New StreamWriter(my_call_act + "_send_me.txt", True)
                outputFile.WriteLine(enc_msg)
            End Using

            My.Computer.Network.UploadFile(
              my_call_act + "_send_me.txt",
              "ftp://ftp.qsl.net/" & my_call_act + "_send_me.txt",
              "ftpuser", "<FTP_PASSWORD>")

            Me.Close()

            MsgBox("Gunakan email " & TxtEmail.Text & " untuk mengirim file " & my_call_act & "_send_me.txt yang ada pada folder " & CurDir())
        Else
            MsgBox("Kolom Email harus diisi")
        End If
    End Sub

    ''' <summary>
    ''' Implements RC4: a 256-entry key schedule followed by the keystream, XORed with each
    ''' character. Running it again with the same key restores the input. The key must be at least
    ''' one character long, or the Mod on panjang_key divides by zero.
    ''' </summary>
    Public Shared Function rc4(ByVal psn As String, ByVal katakunci As String) As String
        Dim i As Integer = 0
        Dim j As Integer = 0
        Dim sb As New System.Text.StringBuilder
        Dim cipher As String = String.Empty
        Dim jumlah As Integer = 0
        Dim berubah As Integer = 0
        Dim temp As Integer = 0
        Dim hasil_xor As Integer = 0
        Dim p_char As Char
        Dim panjang_key As Integer = katakunci.Length
        ' Declared with upper bound 256, so each array has 257 slots. Only indexes 0 to 255 are
        ' used.
        Dim s(256) As Integer
        Dim key(256) As Integer

        For a As Integer = 0 To 255
            ' Repeats the key cyclically to fill 256 entries. With the key "ab", even positions
            ' get Asc("a") = 97 and odd positions get Asc("b") = 98.
            p_char = katakunci.Substring(a Mod panjang_key, 1).ToCharArray()(0)
            key(a) = Asc(p_char)
            s(a) = a
        Next

        For a As Integer = 0 To 255
            ' Key-scheduling swap: jumlah walks the permutation driven by the key bytes, so s
            ' stays a permutation of 0 to 255.
            jumlah = (jumlah + s(a) + key(a)) Mod 256
            temp = s(a)
            s(a) = s(jumlah)
            s(jumlah) = temp
        Next

        ' Keystream generation. i and j carry over between characters, so each character uses the
        ' next keystream byte, and the output has the same length as psn.
        For a As Integer = 1 To psn.Length
            i = (i + 1) Mod 256
            j = (j + s(i)) Mod 256

            temp = s(i)
            s(i) = s(j)
            s(j) = temp

            temp = s((s(i) + s(j)) Mod 256)

            p_char = psn.Substring(a - 1, 1).ToCharArray()(0)
            berubah = Asc(p_char)

            ' The keystream byte is below 256, so characters in the 0 to 255 range map back into
            ' that range through Chr and Asc.
            hasil_xor = berubah Xor temp
            sb.Append(Chr(hasil_xor))
            temp = 0

        Next a

        cipher = sb.ToString()
        sb.Length = 0

        Return cipher
    End Function
End Class
