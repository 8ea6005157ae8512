' Loads the USERS rows once when the form opens and shares them through one BindingSource, so the
' navigator and the grid always stay on the same current row.
Imports System.Data.SqlClient

Public Class frm8_16
    Dim dtSet As DataSet = New DataSet
    Private Sub frm8_16_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim myConnectionString As String = "Data Source=(localdb)\v11.0;Initial Catalog=SAMPLE_DB;Integrated Security=True"
        Dim strSql As String = "SELECT * FROM USERS"
        Dim da As SqlDataAdapter = New SqlDataAdapter(strSql, myConnectionString)
        da.Fill(dtSet, "USER_TABLE")

        BindingSource1.DataSource = dtSet
        ' This must match the table name passed to Fill.
        BindingSource1.DataMember = "USER_TABLE"
        BindingNavigator1.BindingSource = BindingSource1
        DataGridView1.DataSource = BindingSource1
    End Sub
End Class
