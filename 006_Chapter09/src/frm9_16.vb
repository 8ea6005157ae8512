' Loads every row of the USERS table into a grid when the form opens, and a button then shows the
' grid's column and row counts.
Imports System.Data.SqlClient

Public Class frm9_16

    Private Sub frm9_16_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'データセットを取得
        Dim strConnection As String = "Data Source=(localdb)\v11.0;Initial Catalog=SAMPLE_DB;Integrated Security=True"
        Dim strSelect As String = "SELECT * FROM USERS"
        Dim da As New SqlDataAdapter(strSelect, strConnection)
        Dim ds As New DataSet

        da.Fill(ds, "USER_TBL")

        'データグリッドビューにバインドする
        DataGridView1.DataSource = ds
        DataGridView1.DataMember = "USER_TBL"
    End Sub

    Private Sub btnGetColRow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetColRow.Click
        Dim ColumnCount As String = DataGridView1.ColumnCount
        ' RowCount includes the blank new-row line while users may add rows, so it can be one more
        ' than the number of rows loaded.
        Dim RowCount As String = DataGridView1.RowCount

        MessageBox.Show("列数:" & ColumnCount & " " & "行数:" & RowCount)
    End Sub
End Class
