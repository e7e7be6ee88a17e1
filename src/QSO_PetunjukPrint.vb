''' <summary>
''' Shows a fixed help screen, in Indonesian, on printing eQSL cards: on load it sets a caption
''' label and fills a rich text box with step-by-step instructions.
''' </summary>
Public Class QSO_PetunjukPrint

    ''' <summary>
    ''' Runs on each form load and rebuilds the whole text, so nothing from an earlier display
    ''' carries over.
    ''' </summary>
    Private Sub QSO_PetunjukPrint_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LblInfo.Text = "Petunjuk mencetak eQSL Card"
        ' Plain assignment replaces any existing text; each later line appends with &= and ends in
        ' vbCrLf, so each instruction sits on its own line.
        RichTextBox1.Text = "Go Green, Save Earth" & vbCrLf
        RichTextBox1.Text &= "Berikut ini petunjuk cara mencetak eQSL Card" & vbCrLf
        RichTextBox1.Text &= "1. Pilih Gambar eQSL" & vbCrLf
        RichTextBox1.Text &= "    Apabila ingin mencetak denga Gambar yang sama, " & vbCrLf
        RichTextBox1.Text &= "    hilangkan centang di sebelah Random " & vbCrLf
        RichTextBox1.Text &= "    agar bisa memilih Gambar yang dikehendaki" & vbCrLf
        RichTextBox1.Text &= "    Pilihlah Gambar yang ada pada menu Picture " & vbCrLf
        RichTextBox1.Text &= "    Gambar akan muncul pada layar Aplikasi" & vbCrLf
        RichTextBox1.Text &= "2. Apabila ingin mencetak dengan Gambar yang berbeda" & vbCrLf
        RichTextBox1.Text &= "    centang Random, maka file eQSL yang akan terbentuk berasal dari gambar yang berbeda " & vbCrLf
        RichTextBox1.Text &= "3. Folder penyimpanan hasil QSO" & vbCrLf
        ' The default folder name is year, month, day and a two-digit sequence number; for
        ' example, 2021100201 is the first folder on 2 October 2021.
        RichTextBox1.Text &= "    Secara otomatis, kolom Folder akan terisi dengan nama folder berformat YYYYMMDDXX" & vbCrLf
        RichTextBox1.Text &= "    menggambarkan tahun bulan tanggal dan no. urut, misalnya 2021100201." & vbCrLf
        RichTextBox1.Text &= "    Anda dapat juga menyimpan file hasil proses ke dalam 1 folder dengan nama khusus" & vbCrLf
        ' The doubled vbCrLf leaves a blank line before the closing lines.
        RichTextBox1.Text &= "    misal : BataviaContest2021, CQWW, dll, jangan ada spasi diantara tulisan" & vbCrLf & vbCrLf
        RichTextBox1.Text &= "Semoga Bermanfaat" & vbCrLf
        RichTextBox1.Text &= "Bila menemui kendala, silahkan menghubungi administrator iLog support1@mail.example atau support2@mail.example" & vbCrLf
        RichTextBox1.Text &= "Sertakan juga capture layar yang bermasalah dalam pesan Anda" & vbCrLf
    End Sub
End Class
