Imports System.Data.SQLite

Public Class QsoListTests
    Inherits Ui

    <Fact>
    Public Sub EditOpensTheSelectedContactAndNothingWithNoRowSelected()
        LogIn("YB1ABC")
        Using cn As New SQLiteConnection(cnString)
            cn.Open()
            Call New SQLiteCommand("INSERT INTO qso_YB1ABC (date_qso, callsign, band) VALUES ('20261215103000', 'YC2XYZ', '20m')", cn).ExecuteNonQuery()
        End Using
        Dim opened As New List(Of Form)
        OnDialog = AddressOf opened.Add
        ' The count of open connections must be the same before and after listing, so the reader's
        ' connection is closed.
        Dim connections = SQLiteConnection.OpenCount - SQLiteConnection.CloseCount
        Dim f = Open(Of QSO_List)()
        Assert.Equal(connections, SQLiteConnection.OpenCount - SQLiteConnection.CloseCount)
        f.BtnEdit.PerformClick()
        ' With no row selected, Edit opens nothing.
        Assert.Empty(opened)

        f.LvQSO.Items(0).Selected = True
        f.BtnEdit.PerformClick()
        Dim edit = CType(Assert.Single(opened), QSO_Data)
        ' The form gets edit mode and the row's first two columns.
        Assert.Equal({FormState.adStateEditMode.ToString, "20261215103000", "YC2XYZ"}, {edit.State.ToString, edit.date_qso, edit.s_callsign})
    End Sub
End Class
