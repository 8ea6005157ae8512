''' <summary>
''' On load, fills a DataSet table USER_TBL with every row of USERS and shows it in DataGridView1.
''' The check box controls whether users may drag columns into a new order.
''' </summary>
Public Class frm9_4

    Private Sub frm9_4_Load(sender As Object, e As EventArgs) Handles MyBase.Load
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
        DataGridView1.DataMember = "USER_TBL"
    End Sub

    Private Sub chkAllowUserToOrderColumns_CheckedChanged(sender As Object, e As EventArgs) Handles chkAllowUserToOrderColumns.CheckedChanged
        ' When True, dragging a column header rearranges the grid's display order only; the
        ' USER_TBL columns keep their order.
        DataGridView1.AllowUserToOrderColumns = chkAllowUserToOrderColumns.Checked
    End Sub
End Class
