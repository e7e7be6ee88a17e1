''' <summary>
''' Shows the application's title and version from the assembly information in two labels, and
''' closes on its button.
''' </summary>
Public Class QSO_AboutUs
    Private Sub QSO_AboutUs_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LblTitle.Text = My.Application.Info.Title
        LblVersion.Text = "Version " & My.Application.Info.Version.ToString
    End Sub

    Private Sub BtnClose_Click(sender As Object, e As EventArgs) Handles BtnClose.Click
        Me.Close()
    End Sub
End Class
