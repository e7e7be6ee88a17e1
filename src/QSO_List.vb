Imports System.Data.SQLite
''' <summary>
''' The log window of the active call. It lists the call's table each time it is shown, and again
''' after each form it opens has closed. Each form is a new instance, because they read their files
''' in Load.
''' </summary>
Public Class QSO_List
    Private Sub QSO_List_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Visible Then ListQso()
    End Sub

    Private Sub ListQso()
        LvQSO.Clear()
        ' GetData hands back the exception in place of a reader when the query fails.
        Dim dr = GetData("SELECT * FROM  qso_" & my_call_act)
        If TypeOf dr Is SQLiteDataReader Then
            FillListView(LvQSO, dr)
            dr.Close()
            For i = 0 To num_field - 1
                LvQSO.Columns.Add(field_name(i), 100)
            Next
        End If
    End Sub

    Private Sub OpenForm(ByVal f As Form)
        f.ShowDialog()
        ListQso()
    End Sub

    Private Sub BtnAdd_Click(sender As Object, e As EventArgs) Handles BtnAdd.Click
        OpenForm(New QSO_Data With {.State = FormState.adStateAddMode})
    End Sub

    ''' <summary>
    ''' The first column holds date_qso and the second the callsign, the key QSO_Data loads by.
    ''' </summary>
    Private Sub BtnEdit_Click(sender As Object, e As EventArgs) Handles BtnEdit.Click, LvQSO.DoubleClick
        If LvQSO.SelectedItems.Count = 0 Then Exit Sub
        Dim item As ListViewItem = LvQSO.SelectedItems(0)
        OpenForm(New QSO_Data With {.State = FormState.adStateEditMode, .date_qso = item.Text, .s_callsign = item.SubItems(1).Text})
    End Sub

    Private Sub BtnADIF2CAB_Click(sender As Object, e As EventArgs) Handles BtnADIF2CAB.Click
        OpenForm(New ADIF2CAB)
    End Sub

    Private Sub BtnFileMgmt_Click(sender As Object, e As EventArgs) Handles BtnFileMgmt.Click
        OpenForm(New QSO_FileMgmt)
    End Sub

    Private Sub BtnMyAddress_Click(sender As Object, e As EventArgs) Handles BtnMyAddress.Click
        OpenForm(New QSO_MyAddress)
    End Sub

    Private Sub BtnPetunjukPrint_Click(sender As Object, e As EventArgs) Handles BtnPetunjukPrint.Click
        OpenForm(New QSO_PetunjukPrint)
    End Sub

    Private Sub BtnReport_Click(sender As Object, e As EventArgs) Handles BtnReport.Click
        OpenForm(New QSO_Report1)
    End Sub

    Private Sub BtnPremium_Click(sender As Object, e As EventArgs) Handles BtnPremium.Click
        OpenForm(New PremiumRequest)
    End Sub
End Class
