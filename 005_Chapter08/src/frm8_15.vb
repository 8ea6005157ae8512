' Loads every row of the USERS table into a DataSet when the form opens and shows it in a grid
' through a BindingSource. The navigation and delete buttons all act on that BindingSource's
' current position, so the grid's selected row and the position label follow each move.
Imports System.Data.Sql
Imports System.Data.SqlClient

Public Class frm8_15

    ''' <summary>
    ''' Kept at form level so the filled table outlives the Load handler and stays bound for later
    ''' button clicks.
    ''' </summary>
    Dim dtSet As New DataSet

    Private Sub frm8_15_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Dim SqlCon As String = "Data Source=(localdb)\v11.0;Initial Catalog=SAMPLE_DB;Integrated Security=True"
        Dim SqlComm As String = "SELECT * FROM USERS"
        Dim DtAdapter As New SqlDataAdapter(SqlComm, SqlCon)
        ' Fill opens and closes the connection itself, and the table name given here must match
        ' the DataMember set below.
        DtAdapter.Fill(dtSet, "USER_TABLE")

        '①データセットをセット
        BindingSource1.DataSource = dtSet
        '②BindingSource内で表示させるテーブル名をセット
        BindingSource1.DataMember = "USER_TABLE"
        '③BindingSourceをレイアウトをするDataGridViewのDataSourceプロパティにセット
        DataGridView1.DataSource = BindingSource1

    End Sub

    '========================
    '最初のレコードへ移動ボタン
    Private Sub btnMoveFirst_Click(sender As Object, e As EventArgs) Handles btnMoveFirst.Click
        BindingSource1.MoveFirst()
    End Sub
    '前のレコードへ移動ボタン
    Private Sub btnMovePrevious_Click(sender As Object, e As EventArgs) Handles btnMovePrevious.Click
        BindingSource1.MovePrevious()
    End Sub
    '次のレコードへボタン
    Private Sub btnMoveNext_Click(sender As Object, e As EventArgs) Handles btnMoveNext.Click
        BindingSource1.MoveNext()
    End Sub
    '最後のレコードへ移動ボタン
    Private Sub btnMoveLast_Click(sender As Object, e As EventArgs) Handles btnMoveLast.Click
        BindingSource1.MoveLast()
    End Sub
    '=========================

    '移動した際にレコード位置を表示
    Private Sub BindingSource1_PositionChanged(sender As Object, e As EventArgs) Handles BindingSource1.PositionChanged
        ' Position is zero-based, so the first row shows as 0.
        lblPosition.Text = BindingSource1.Position.ToString
    End Sub

    'レコード削除ボタン
    Private Sub btnRemoveRecord_Click(sender As Object, e As EventArgs) Handles btnRemoveRecord.Click
        ' Removes the row from the loaded DataSet only, since no Update is ever called. With no
        ' rows left there is no current item, and nothing is removed.
        If BindingSource1.Count > 0 Then BindingSource1.RemoveCurrent()
    End Sub
End Class
