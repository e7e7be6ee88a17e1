Imports System.Reflection
''' <summary>
''' Gives each test its own working folder, and closes the message boxes and dialogs that a job
''' opens from a WinForms timer, keeping what each one showed. A message box is answered Yes (or OK).
''' </summary>
Public MustInherit Class Ui
    Implements IDisposable

    Protected ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "qsolog-" & Guid.NewGuid().ToString("N"))
    ''' <summary>The texts of the message boxes closed so far, in order.</summary>
    Protected ReadOnly Shown As New List(Of String)
    ''' <summary>Called with each other dialog before it is closed.</summary>
    Protected OnDialog As Action(Of Form)
    Private ReadOnly seen As New HashSet(Of Form)
    Private WithEvents timer As New Timer With {.Interval = 200}

    Protected Sub New()
        IO.Directory.CreateDirectory(Folder)
        Environment.CurrentDirectory = Folder
        QSO_Module.directory = Folder
        konek_internet = False
        timer.Start()
    End Sub

    Private Sub Tick(sender As Object, e As EventArgs) Handles timer.Tick
        seen.RemoveWhere(Function(f) Not f.Visible)
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            ' A dialog is taken on the tick after the one that first sees it, once its modal loop runs.
            If Not f.Modal OrElse Not f.Visible OrElse seen.Add(f) Then Continue For
            seen.Remove(f)
            Dim text = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
            If text IsNot Nothing Then
                Shown.Add(CStr(text.GetValue(f)))
                f.DialogResult = DialogResult.Yes
            Else
                OnDialog?.Invoke(f)
                f.Close()
            End If
        Next
    End Sub

    ''' <summary>
    ''' Enters the log of a call from Login, as a user does: it sets the active call and creates its
    ''' table. The log window it opens is closed.
    ''' </summary>
    Protected Sub LogIn(callsign As String)
        Using f As New Login
            f.Show()
            f.TxtCallSign.Text = callsign
            f.TxtGrid.Text = "OI33jq"
            f.RtbKegiatan.Text = "Contest"
            f.BtnOK.PerformClick()
        End Using
        Shown.Clear()
    End Sub

    ''' <summary>Opens a form as a new instance, as the program does.</summary>
    Protected Shared Function Open(Of T As {Form, New})() As T
        Dim f As New T
        f.Show()
        Return f
    End Function

    ''' <summary>Raises a control's event as the user's action would, through its OnXxx method.</summary>
    Protected Shared Sub Raise(c As Control, onEvent As String, e As EventArgs)
        c.GetType().GetMethod(onEvent, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {e})
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
        timer.Dispose()
        Environment.CurrentDirectory = Path.GetTempPath()
        IO.Directory.Delete(Folder, True)
    End Sub
End Class
