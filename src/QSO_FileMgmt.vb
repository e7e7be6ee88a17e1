' A form lists ADIF log files and QSL card images from three folders and lets the user delete or
' copy the ticked ones to a chosen drive and folder. It can also open one file by clicking its
' name, or upload an image into the QSL folder. Each grid row holds a path relative to its folder
' root in column 0 and a checkbox in column 1. A deleted row stays listed, but its checkbox is
' made read-only, and the click handlers use that to skip the row. A timer rebuilds the list of
' drives every two seconds.
Imports System.IO
Imports System.ComponentModel

Public Class QSO_FileMgmt
    Private Sub QSO_FileMgmt_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' 2000 ms, so the drive grid and label list are rebuilt every two seconds while the form
        ' is open.
        Timer1.Interval = 2000
        Timer1.Start()
        ' The copy target starts as my_call_act; BtnCopyFile prepends the picked drive to it.
        CreateTemp()
        TxtTargetFolder.Text = my_call_act
    End Sub

    Private Sub CreateTemp()

        ' Without the blank new-row, the delete and copy loops only visit real file rows.
        DGV_ADIF.AllowUserToAddRows = False
        DGV_ADIF.Rows.Clear()

        DGV_EQSL.AllowUserToAddRows = False
        DGV_EQSL.Rows.Clear()

        Dgv_QSL.AllowUserToAddRows = False
        Dgv_QSL.Rows.Clear()

        ' Each folder scan has its own empty Try, so a missing or unreadable folder leaves only
        ' its own grid empty and the other scans still run.
        Try
            For Each file As String In My.Computer.FileSystem.GetFiles(ScanFolder & "_ADIF", FileIO.SearchOption.SearchAllSubDirectories, "*.ADI")
                ' Grid rows keep the path relative to the scanned root, subfolders included,
                ' because the search is recursive. For example, with ScanFolder "C:\Log",
                ' "C:\Log_ADIF\2020\a.ADI" becomes "2020\a.ADI". Delete, open and copy rebuild the
                ' full path by putting the same root back in front. The root is written with the
                ' platform's separator, the one the search returns.
                Dim row_filename = file.Replace((ScanFolder & "_ADIF\").Replace("\", IO.Path.DirectorySeparatorChar), "")
                DGV_ADIF.Rows.Add(row_filename)
            Next
        Catch ex As Exception
        End Try

        Try
            ' eQSL images use the same relative-name scheme, rooted at ScanFolder & "_" &
            ' folder_qsl.
            For Each file As String In My.Computer.FileSystem.GetFiles(ScanFolder & "_" & folder_qsl, FileIO.SearchOption.SearchAllSubDirectories, "*.JPG")
                Dim row_filename = file.Replace((ScanFolder & "_" & folder_qsl & "\").Replace("\", IO.Path.DirectorySeparatorChar), "")
                DGV_EQSL.Rows.Add(row_filename)
            Next
        Catch ex As Exception
        End Try

        Try

            ' Only names starting with h_ are listed. JPG and JPEG are gathered in two passes,
            ' with JPG rows first.
            For Each file As String In My.Computer.FileSystem.GetFiles(directory, FileIO.SearchOption.SearchAllSubDirectories, "h_*.JPG")
                Dim row_filename = file.Replace((directory & "\").Replace("\", IO.Path.DirectorySeparatorChar), "")
                Dgv_QSL.Rows.Add(row_filename)
            Next

            For Each file As String In My.Computer.FileSystem.GetFiles(directory, FileIO.SearchOption.SearchAllSubDirectories, "h_*.JPEG")
                Dim row_filename = file.Replace((directory & "\").Replace("\", IO.Path.DirectorySeparatorChar), "")
                Dgv_QSL.Rows.Add(row_filename)
            Next

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' All three grids are walked in turn, and files that no longer exist are skipped silently.
    ''' </summary>
    Private Sub BtnDeleteFile_Click(sender As Object, e As EventArgs) Handles BtnDeleteFile.Click
        For i = 0 To DGV_ADIF.Rows.Count - 1
            ' A checkbox cell never touched holds Nothing, which is not equal to "True", so only
            ' ticked rows act.
            If DGV_ADIF.Rows(i).Cells(1).Value = "True" Then
                ' The relative name is rejoined to its root, e.g. "C:\Log" & "_ADIF\" &
                ' "2020\a.ADI".
                Dim Path As String = ScanFolder & "_ADIF\" & DGV_ADIF.Rows(i).Cells(0).Value
                If My.Computer.FileSystem.FileExists(Path) Then
                    My.Computer.FileSystem.DeleteFile(Path)
                    ' Marking the checkbox read-only records the deletion; the CellClick handlers
                    ' then refuse to open this row.
                    DGV_ADIF.Rows(i).Cells(1).ReadOnly = True
                End If
            End If
        Next
        For i = 0 To DGV_EQSL.Rows.Count - 1
            If DGV_EQSL.Rows(i).Cells(1).Value = "True" Then
                Dim Path As String = ScanFolder & "_" & folder_qsl & "\" & DGV_EQSL.Rows(i).Cells(0).Value
                If My.Computer.FileSystem.FileExists(Path) Then
                    My.Computer.FileSystem.DeleteFile(Path)
                    DGV_EQSL.Rows(i).Cells(1).ReadOnly = True
                End If
            End If
        Next

        For i = 0 To Dgv_QSL.Rows.Count - 1
            If Dgv_QSL.Rows(i).Cells(1).Value = "True" Then
                ' QSL rows are rooted at directory, not at ScanFolder.
                Dim Path As String = directory & "\" & Dgv_QSL.Rows(i).Cells(0).Value
                ' Shows the full path and waits for the user before each QSL deletion.
                MsgBox(Path)
                If My.Computer.FileSystem.FileExists(Path) Then
                    My.Computer.FileSystem.DeleteFile(Path)
                    Dgv_QSL.Rows(i).Cells(1).ReadOnly = True
                End If
            End If
        Next

    End Sub

    ''' <summary>Opens a file with the desktop's program for it; off Windows through xdg-open.</summary>
    Private Sub OpenFile(Path As String)
        ' On Windows the shell opens the path with its associated program. Elsewhere xdg-open gets
        ' the path quoted and with backslashes turned into the platform separator.
        If Environment.OSVersion.Platform = PlatformID.Win32NT Then Process.Start(Path) Else Process.Start("xdg-open", """" & Path.Replace("\", IO.Path.DirectorySeparatorChar) & """")
    End Sub

    Private Sub DGV_ADIF_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGV_ADIF.CellClick
        ' Header clicks arrive with row -1. A click in column 1 only toggles the checkbox, so just
        ' column 0 opens the file.
        If e.RowIndex > -1 Then
            If e.ColumnIndex < 1 Then
                ' A read-only checkbox means BtnDeleteFile already removed this file.
                If Not DGV_ADIF.Rows(e.RowIndex).Cells(1).ReadOnly Then
                    Dim Path As String = ScanFolder & "_ADIF\" & DGV_ADIF.Rows(e.RowIndex).Cells(0).Value
                    OpenFile(Path)
                End If
            End If
        End If
    End Sub

    Private Sub DGV_EQSL_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGV_EQSL.CellClick
        If e.RowIndex > -1 Then
            If e.ColumnIndex < 1 Then
                If Not DGV_EQSL.Rows(e.RowIndex).Cells(1).ReadOnly Then
                    Dim Path As String = ScanFolder & "_" & folder_qsl & "\" & DGV_EQSL.Rows(e.RowIndex).Cells(0).Value
                    OpenFile(Path)
                End If
            End If
        End If
    End Sub

    Private Sub Dgv_QSL_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles Dgv_QSL.CellClick
        If e.RowIndex > -1 Then
            If e.ColumnIndex < 1 Then
                If Not Dgv_QSL.Rows(e.RowIndex).Cells(1).ReadOnly Then
                    Dim Path As String = directory & "\" & Dgv_QSL.Rows(e.RowIndex).Cells(0).Value
                    OpenFile(Path)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' The destination is drive text, then target folder, then "\", then the relative name. Drive
    ''' "E:\", folder "Logs" and row "2020\a.ADI" give "E:\Logs\2020\a.ADI", so subfolders are kept.
    ''' </summary>
    Private Sub BtnCopyFile_Click(sender As Object, e As EventArgs) Handles BtnCopyFile.Click


        For i = 0 To DGV_ADIF.Rows.Count - 1
            If DGV_ADIF.Rows(i).Cells(1).Value = "True" Then
                Dim Path As String = ScanFolder & "_ADIF\" & DGV_ADIF.Rows(i).Cells(0).Value
                If My.Computer.FileSystem.FileExists(Path) Then
                    ' AllDialogs shows the copy progress and overwrite prompts. With DoNothing,
                    ' cancelling a dialog returns quietly instead of throwing.
                    FileIO.FileSystem.CopyFile(Path, TxtSelectedDrive.Text & TxtTargetFolder.Text & "\" & DGV_ADIF.Rows(i).Cells(0).Value, FileIO.UIOption.AllDialogs, FileIO.UICancelOption.DoNothing)
                End If
            End If
        Next
        For i = 0 To DGV_EQSL.Rows.Count - 1
            If DGV_EQSL.Rows(i).Cells(1).Value = "True" Then
                Dim Path As String = ScanFolder & "_" & folder_qsl & "\" & DGV_EQSL.Rows(i).Cells(0).Value
                If My.Computer.FileSystem.FileExists(Path) Then
                    FileIO.FileSystem.CopyFile(Path, TxtSelectedDrive.Text & TxtTargetFolder.Text & "\" & DGV_EQSL.Rows(i).Cells(0).Value, FileIO.UIOption.AllDialogs, FileIO.UICancelOption.DoNothing)
                End If
            End If
        Next

        For i = 0 To Dgv_QSL.Rows.Count - 1
            If Dgv_QSL.Rows(i).Cells(1).Value = "True" Then
                Dim Path As String = directory & "\" & Dgv_QSL.Rows(i).Cells(0).Value
                If My.Computer.FileSystem.FileExists(Path) Then
                    FileIO.FileSystem.CopyFile(Path, TxtSelectedDrive.Text & TxtTargetFolder.Text & "\" & Dgv_QSL.Rows(i).Cells(0).Value, FileIO.UIOption.AllDialogs, FileIO.UICancelOption.DoNothing)
                End If
            End If
        Next
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Both lists are cleared first so each tick does not append duplicates.
        LstDriveLabel.Items.Clear()
        DgvDrive.AllowUserToAddRows = False
        DgvDrive.Rows.Clear()
        Dim driveItem As DriveInfo
        For Each driveItem In DriveInfo.GetDrives()
            ' Every drive gets a grid row, but the label list only covers the five types below, so
            ' the two lists can differ in length.
            DgvDrive.Rows.Add(driveItem.RootDirectory)
            Try
                If driveItem.DriveType = DriveType.Removable Then
                    LstDriveLabel.Items.Add(driveItem.RootDirectory.ToString & " - USB - " & driveItem.VolumeLabel.ToString)
                ElseIf driveItem.DriveType = DriveType.Network Then
                    LstDriveLabel.Items.Add(driveItem.RootDirectory.ToString & " - Network - " & driveItem.VolumeLabel.ToString)
                ElseIf driveItem.DriveType = DriveType.Fixed Then
                    LstDriveLabel.Items.Add(driveItem.RootDirectory.ToString & " - HD - " & driveItem.VolumeLabel.ToString)
                ElseIf driveItem.DriveType = DriveType.CDRom Then
                    LstDriveLabel.Items.Add(driveItem.RootDirectory.ToString & " - CD ROM - " & driveItem.VolumeLabel.ToString)
                ElseIf driveItem.DriveType = DriveType.Unknown Then
                    LstDriveLabel.Items.Add(driveItem.RootDirectory.ToString & " - Unknown - " & driveItem.VolumeLabel.ToString)
                End If
            Catch ex As Exception
                ' VolumeLabel throws for a drive that is not ready, such as an empty card reader,
                ' so a blank entry stands in for it.
                LstDriveLabel.Items.Add("")
            End Try
        Next

    End Sub

    Private Sub DgvDrive_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DgvDrive.CellClick
        If e.RowIndex > -1 Then
            If e.ColumnIndex < 1 Then
                ' The root text, e.g. "E:\", ends with a separator, which is why BtnCopyFile can
                ' join it directly to the target folder.
                TxtSelectedDrive.Text = DgvDrive.Rows(e.RowIndex).Cells(0).Value.ToString
            End If
        End If
    End Sub

    Private Sub BtnUpload_Click(sender As Object, e As EventArgs) Handles BtnUpload.Click
        OFD.FileName = ""
        ' The picker offers only JPG files whose names start with v_ or h_.
        OFD.Filter = "JPG Files |v_*.JPG; h_*.JPG"
        If OFD.ShowDialog() = DialogResult.OK Then
            Dim myStream As System.IO.Stream
            ' Opening and closing the stream checks that the picked file can be read before
            ' anything is copied.
            myStream = OFD.OpenFile
            myStream.Close()
            TxtSourceFolder.Text = OFD.FileName

            If TxtSourceFolder.Text <> "" Then
                TxtSourceFolder.Visible = True
                ' The grids are not rescanned here, so an uploaded file appears only after
                ' CreateTemp runs again. A v_ file is never listed, because the scan matches h_
                ' only.
                copy_upload()
            End If

            Try
                ' The file is opened a second time so that a read failure is reported to the user;
                ' Finally closes whatever stream was opened.
                myStream = OFD.OpenFile()
            Catch Ex As Exception
                MessageBox.Show("Cannot read file from folder. Original error: " & Ex.Message)
            Finally
                ' Check this again, since we need to make sure we didn't throw an exception on open.
                If (Not myStream Is Nothing) Then
                    myStream.Close()
                End If
            End Try
        End If

    End Sub

    Private Sub copy_upload()
        ' The upload keeps its file name and is placed directly in directory. If a file of that
        ' name is already there, CopyFile's overwrite dialog decides what happens.
        Dim fileName = System.IO.Path.GetFileName(OFD.FileName)
        Dim Path = directory & "\" & fileName
        If My.Computer.FileSystem.FileExists(TxtSourceFolder.Text) Then
            FileIO.FileSystem.CopyFile(TxtSourceFolder.Text, Path, FileIO.UIOption.AllDialogs, FileIO.UICancelOption.DoNothing)
        End If
    End Sub

    Private Sub OFD_FileOk(sender As Object, e As CancelEventArgs) Handles OFD.FileOk

    End Sub

End Class
