''' <summary>
''' On load, fills a DataSet table USER_TBL with every row of USERS and shows it in DataGridView1.
''' The check box shows or hides the grid's row header column.
''' </summary>
Public Class frm9_3
    Private Sub frm9_3_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim CnSt As String
        Dim SQL As String
        Dim Da As SqlClient.SqlDataAdapter
        Dim Ds As DataSet

        CnSt = "Data Source=(localdb)\v11.0;Initial Catalog=SAMPLE_DB;Integrated Security=True"
        SQL = "SELECT * FROM USERS"

        Da = New SqlClient.SqlDataAdapter(SQL, CnSt)
        Ds = New DataSet

        Da.Fill(Ds, "USER_TBL")

        DataGridView1.DataSource = Ds
        ' The grid is bound to the whole DataSet, so DataMember must name the table filled above,
        ' "USER_TBL", to pick which table it lists.
        DataGridView1.DataMember = "USER_TBL"
    End Sub

    Private Sub chkRowHeadersVisible_CheckedChanged(sender As Object, e As EventArgs) Handles chkRowHeadersVisible.CheckedChanged
        DataGridView1.RowHeadersVisible = chkRowHeadersVisible.Checked
    End Sub
End Class
