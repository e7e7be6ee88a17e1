Imports System.Reflection

''' <summary>
''' Checks QSO_FileMgmt's three grids, a click on a name, and its delete, copy and upload steps
''' against a small file tree that the constructor writes into the test's own folder.
''' </summary>
Public Class FileMgmtTests
    Inherits Ui

    ''' <summary>
    ''' One level below the ADIF folder, so the grid must show it with its folder part, not just its
    ''' file name.
    ''' </summary>
    Private ReadOnly Nested As String = Path.Combine("2020", "a.ADI")

    ''' <summary>
    ''' The login sets the active call to YB1ABC, which is why the tests expect the folders
    ''' YB1ABC_ADIF and YB1ABC_eQSL.
    ''' </summary>
    Public Sub New()
        LogIn("YB1ABC")
        folder_qsl = "eQSL"
        ' Each file holds its own relative path as its text, so a copied file can be traced back
        ' to its source by reading it.
        For Each name In {Path.Combine("YB1ABC_ADIF", "b.ADI"), Path.Combine("YB1ABC_ADIF", Nested), Path.Combine("YB1ABC_eQSL", "c.JPG"), "h_card.JPG"}
            IO.Directory.CreateDirectory(Path.GetDirectoryName(Path.Combine(Folder, name)))
            File.WriteAllText(Path.Combine(Folder, name), name)
        Next
    End Sub

    ''' <summary>
    ''' Sorted so that the assertions don't depend on the order the grid lists its rows in; the
    ''' nested name starts with a digit and sorts before b.ADI.
    ''' </summary>
    Private Shared Function Names(grid As DataGridView) As String()
        Return grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(0).Value)).OrderBy(Function(n) n).ToArray()
    End Function

    <Fact>
    Public Sub GridsListNamesRelativeToTheirFolders()
        Dim f = Open(Of QSO_FileMgmt)()
        Assert.Equal({Nested, "b.ADI"}, Names(f.DGV_ADIF))
        Assert.Equal({"c.JPG"}, Names(f.DGV_EQSL))
        ' h_card.JPG lies at the top of the folder, not in a call folder, and is expected only in
        ' the QSL grid.
        Assert.Equal({"h_card.JPG"}, Names(f.Dgv_QSL))
    End Sub

    <Fact>
    Public Sub AClickOnANameHandsTheFullPathToTheDesktopOpener()
        Dim opened = Path.Combine(Folder, "opened.txt")
        ' A shell script named xdg-open that appends its first argument to opened.txt, so each
        ' path handed to the desktop opener can be read back.
        File.WriteAllText(Path.Combine(Folder, "xdg-open"), "#!/bin/sh" & vbLf & "echo ""$1"" >> """ & opened & """" & vbLf)
        Process.Start("chmod", "+x " & Path.Combine(Folder, "xdg-open")).WaitForExit()
        Dim oldPath = Environment.GetEnvironmentVariable("PATH")
        ' Putting the folder first on PATH makes the script the opener that is found; the Finally
        ' block puts PATH back.
        Environment.SetEnvironmentVariable("PATH", Folder & Path.PathSeparator & oldPath)
        Try
            Dim f = Open(Of QSO_FileMgmt)()
            Dim expected As New List(Of String)
            For Each click In {(f.DGV_ADIF, Nested, Path.Combine(Folder, "YB1ABC_ADIF", Nested)), (f.DGV_EQSL, "c.JPG", Path.Combine(Folder, "YB1ABC_eQSL", "c.JPG")), (f.Dgv_QSL, "h_card.JPG", Path.Combine(Folder, "h_card.JPG"))}
                ' The row is found by its name because the grid's order isn't fixed.
                Dim row = click.Item1.Rows.Cast(Of DataGridViewRow).Single(Function(r) CStr(r.Cells(0).Value) = click.Item2).Index
                Raise(click.Item1, "OnCellClick", New DataGridViewCellEventArgs(0, row))
                expected.Add(click.Item3)
                ' The opener runs as its own process, so the test polls every 100 ms, for at most
                ' 10 seconds, until the file has one line per click.
                Dim deadline = Now.AddSeconds(10)
                While (Not File.Exists(opened) OrElse File.ReadAllLines(opened).Length < expected.Count) AndAlso Now < deadline
                    Threading.Thread.Sleep(100)
                End While
            Next
            ' Each grid hands over the full path under its own folder, including the nested part
            ' for the ADIF file.
            Assert.Equal(expected, File.ReadAllLines(opened))
            ' Opening a file leaves the form open.
            Assert.True(f.Visible)
        Finally
            Environment.SetEnvironmentVariable("PATH", oldPath)
        End Try
    End Sub

    <Fact>
    Public Sub DeleteSelectedRemovesOnlyTheTickedFiles()
        Dim f = Open(Of QSO_FileMgmt)()
        Dim ticked = f.DGV_ADIF.Rows.Cast(Of DataGridViewRow).Single(Function(r) CStr(r.Cells(0).Value) = "b.ADI")
        ' Column 1 is the tick box; only b.ADI is ticked.
        ticked.Cells(1).Value = True
        f.BtnDeleteFile.PerformClick()
        Assert.False(File.Exists(Path.Combine(Folder, "YB1ABC_ADIF", "b.ADI")))
        Assert.True(File.Exists(Path.Combine(Folder, "YB1ABC_ADIF", Nested)))
        ' Two rows remain and exactly one has a read-only tick cell; ordering by Not b puts True
        ' first, so the check doesn't depend on which row it is.
        Assert.Equal({True, False}, f.DGV_ADIF.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(1).ReadOnly).OrderBy(Function(b) Not b))
    End Sub

    <Fact>
    Public Sub CopySelectedKeepsTheRelativePathUnderTheTargetFolder()
        Dim f = Open(Of QSO_FileMgmt)()
        f.DGV_ADIF.Rows.Cast(Of DataGridViewRow).Single(Function(r) CStr(r.Cells(0).Value) = Nested).Cells(1).Value = True
        ' The drive text ends with a separator, and the target folder is added after it, so the
        ' copy lands under Folder/backup.
        f.TxtSelectedDrive.Text = Folder & Path.DirectorySeparatorChar
        f.TxtTargetFolder.Text = "backup"
        f.BtnCopyFile.PerformClick()
        ' The copy keeps the 2020 folder under the target, and its text shows that it came from
        ' the nested ADIF file.
        Assert.Equal(Path.Combine("YB1ABC_ADIF", Nested), File.ReadAllText(Path.Combine(Folder, "backup", Nested)))
        Assert.False(File.Exists(Path.Combine(Folder, "backup", "b.ADI")))
    End Sub

    <Fact>
    Public Sub UploadCopiesThePickedPictureIntoTheProgramFolder()
        Dim f = Open(Of QSO_FileMgmt)()
        Dim picked = Path.Combine(Folder, "YB1ABC_eQSL", "c.JPG")
        f.OFD.FileName = picked
        f.TxtSourceFolder.Text = picked
        ' copy_upload is private and is called directly, with the file name set as the dialog
        ' would leave it, so no file dialog opens.
        GetType(QSO_FileMgmt).GetMethod("copy_upload", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, Nothing)
        ' The picture is copied into the program folder, which Ui points at the test's folder,
        ' under its own name.
        Assert.True(File.Exists(Path.Combine(Folder, "c.JPG")))
    End Sub
End Class
