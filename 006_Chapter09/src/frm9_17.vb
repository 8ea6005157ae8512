' Loads the USERS table into a grid on form load and sets the grid so that a click selects the
' whole row, one row at a time.
Imports System.Data.SqlClient

Public Class frm9_17

    Private Sub frm9_17_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'データセットを取得
        Dim strConnection As String = "Data Source=(localdb)\v11.0;Initial Catalog=SAMPLE_DB;Integrated Security=True"
        Dim strSelect As String = "SELECT * FROM USERS"
        Dim da As New SqlDataAdapter(strSelect, strConnection)
        Dim ds As New DataSet

        da.Fill(ds, "USER_TBL")

        'データグリッドビューにバインドする
        DataGridView1.DataSource = ds
        DataGridView1.DataMember = "USER_TBL"

        ' With MultiSelect off, Ctrl or Shift clicks cannot extend the selection past a single
        ' row.
        DataGridView1.MultiSelect = False
        DataGridView1.SelectionMode = DataGridViewSelectionMode.FullRowSelect

    End Sub
End Class
