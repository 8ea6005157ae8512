' Loads the USERS table into a grid on form load, and a button then reports whether one fixed cell
' is currently selected.
Imports System.Data.SqlClient

Public Class frm9_18

    Private Sub frm9_18_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'データセットを取得
        Dim strConnection As String = "Data Source=(localdb)\v11.0;Initial Catalog=SAMPLE_DB;Integrated Security=True"
        Dim strSelect As String = "SELECT * FROM USERS"
        Dim da As New SqlDataAdapter(strSelect, strConnection)
        Dim ds As New DataSet

        ' The table name given to Fill must match the DataMember set below, or the grid will not
        ' find the table.
        da.Fill(ds, "USER_TBL")

        'データグリッドビューにバインドする
        DataGridView1.DataSource = ds
        DataGridView1.DataMember = "USER_TBL"
    End Sub

    Private Sub btnIsSelected_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIsSelected.Click
        ' Item takes the column index first and the row index second, so this tests the second
        ' column of the first row.
        If DataGridView1.Item(1, 0).Selected Then
            MessageBox.Show("選択されています")
        Else
            MessageBox.Show("選択されていません")
        End If
    End Sub

End Class
