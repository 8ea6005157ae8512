''' <summary>
''' Loads every row of the USERS table into the grid when the form opens, and a button puts the
''' grid's current cell into edit mode.
''' </summary>
Public Class frm9_9
    '画面起動時
    Private Sub frm9_9_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim connectionString As String = "Data Source=(localdb)\v11.0;Initial Catalog=SAMPLE_DB;Integrated Security=True"
        Dim selectCommand As String = "SELECT * FROM USERS"
        Dim dataAdapter As New SqlClient.SqlDataAdapter(selectCommand, connectionString)
        Dim dataSet As New DataSet()
        ' Fill opens and closes the connection itself and names the table USER_TBL, which
        ' DataMember below must match.
        dataAdapter.Fill(dataSet, "USER_TBL")
        DataGridView1.DataSource = dataSet
        DataGridView1.DataMember = "USER_TBL"
    End Sub

    ''' <summary>
    ''' [アクティブセルを編集状態にする]ボタン
    ''' </summary>
    Private Sub btnEditCell_Click(ByVal sender As System.Object, _
                                        ByVal e As System.EventArgs) Handles btnEditCell.Click
        ' Passing True selects all of the cell's text.
        DataGridView1.BeginEdit(True)
    End Sub
End Class
