' Each click queries USERS into a new DataSet and shows that table in the grid, replacing any
' earlier result.
Imports System.Data.SqlClient
Imports System.Data
Public Class frm8_2
    Private Sub btnGetTable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetTable.Click

        Dim myConnectionString As String = "Data Source=(localdb)\v11.0;Initial Catalog=SAMPLE_DB;Integrated Security=True"
        Dim strSql As String = "SELECT * FROM USERS"
        Dim da As SqlDataAdapter = New SqlDataAdapter(strSql, myConnectionString)

        Dim dtSet As DataSet = New DataSet
        da.Fill(dtSet, "USERS_TBL")

        ' The lookup uses the name given to Fill, and a mismatch returns Nothing.
        Dim dtTable As DataTable = dtSet.Tables("USERS_TBL")

        DataGridView1.DataSource = dtTable

    End Sub

End Class
