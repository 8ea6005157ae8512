' Loads all rows of USERS into a DataSet when the form opens and shows them in a grid through one
' BindingSource, which the four buttons also move. Grid and buttons share that current row, and a
' label follows its position.
Imports System.Data.SqlClient

Public Class frm8_14

    Dim dtSet As New DataSet()

    Private Sub frm8_14_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim CONNSTR As String = "Data Source=(localdb)\v11.0;Initial Catalog=SAMPLE_DB;Integrated Security=True"

        Dim SQLSTR As String = "SELECT * FROM USERS"

        Dim dt As New SqlClient.SqlDataAdapter(SQLSTR, CONNSTR)

        ' The adapter opens and closes the connection itself; the table name given here must match
        ' DataMember below.
        dt.Fill(dtSet, "USER_TABLE")

        BindingSource1.DataSource = dtSet
        BindingSource1.DataMember = "USER_TABLE"

        DataGridView1.DataSource = BindingSource1

        ' The count is read once at load and is not refreshed afterward.
        lblRecordCount.Text = BindingSource1.Count.ToString()
    End Sub
    Private Sub btnMoveFirst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMoveFirst.Click
        BindingSource1.MoveFirst()
    End Sub

    Private Sub btnMovePrevious_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMovePrevious.Click
        BindingSource1.MovePrevious()
    End Sub

    Private Sub btnMoveNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMoveNext.Click
        BindingSource1.MoveNext()
    End Sub

    Private Sub btnMoveLast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMoveLast.Click
        BindingSource1.MoveLast()
    End Sub

    Private Sub BindingSource1_PositionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingSource1.PositionChanged
        ' Position is zero-based, so the first row shows 0.
        lblPosition.Text = BindingSource1.Position.ToString
    End Sub

End Class
