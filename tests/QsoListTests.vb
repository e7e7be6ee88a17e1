Imports System.Data.SQLite

Public Class QsoListTests
    Inherits Ui

    <Fact>
    Public Sub EditOpensTheSelectedContactAndNothingWithNoRowSelected()
        my_call_act = "YB1ABC"
        cnString = "Data Source=YB1ABC.QsoLog;Version=3;"
        Using cn As New SQLiteConnection(cnString)
            cn.Open()
            Call New SQLiteCommand("CREATE TABLE qso_YB1ABC (date_qso TEXT, callsign TEXT); INSERT INTO qso_YB1ABC VALUES ('20261215103000', 'YC2XYZ')", cn).ExecuteNonQuery()
        End Using
        Dim opened As New List(Of Form)
        OnDialog = AddressOf opened.Add
        Dim f = Open(Of QSO_List)()
        f.BtnEdit.PerformClick()
        Assert.Empty(opened)

        f.LvQSO.Items(0).Selected = True
        f.BtnEdit.PerformClick()
        Dim edit = CType(Assert.Single(opened), QSO_Data)
        Assert.Equal({FormState.adStateEditMode.ToString, "20261215103000", "YC2XYZ"}, {edit.State.ToString, edit.date_qso, edit.s_callsign})
    End Sub
End Class
