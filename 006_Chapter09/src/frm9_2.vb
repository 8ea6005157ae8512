' Loads every row of the USERS table into a grid when the form loads, then fills a combo box with
' the grid's column names. The check boxes change header visibility and the visibility of the
' column named in the combo box.
Imports System.Data.SqlClient
Imports System.Data

Public Class frm9_2
    Private Sub frm9_2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim connectionString As String = "Data Source=(localdb)\v11.0;Initial Catalog=SAMPLE_DB;Integrated Security=True"
        Dim SELECTコマンド As String = "SELECT * FROM USERS"
        ' The adapter opens and closes the connection by itself during Fill, so no connection
        ' object is kept.
        Dim adapter As New SqlDataAdapter(SELECTコマンド, connectionString)


        Dim dst As New DataSet '変換結果の保存先
        adapter.Fill(dst, "USER_TBL") '変換した結果を保存する


        DataGridView1.DataSource = dst
        ' DataMember picks the USER_TBL table out of the bound DataSet.
        DataGridView1.DataMember = "USER_TBL"


        ' This runs after binding so the generated columns exist; their names become the keys for
        ' the Columns(name) lookups below.
        For Each col As DataGridViewColumn In DataGridView1.Columns
            cmbColumns.Items.Add(col.Name)
        Next

    End Sub

    Private Sub chkColumnHeadersVisible_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkColumnHeadersVisible.CheckedChanged
        DataGridView1.ColumnHeadersVisible = chkColumnHeadersVisible.Checked
    End Sub

    Private Sub chkColumnVisible_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkColumnVisible.CheckedChanged
        ' If the combo text matches no column name, the lookup yields Nothing and the check is
        ' ignored.
        Dim column As DataGridViewColumn = DataGridView1.Columns(cmbColumns.Text)
        If column IsNot Nothing Then
            column.Visible = chkColumnVisible.Checked
        End If
    End Sub

    Private Sub cmbColumns_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbColumns.SelectedIndexChanged
        ' Setting Checked here raises chkColumnVisible_CheckedChanged, which writes the same
        ' visibility back to the column.
        chkColumnVisible.Checked = DataGridView1.Columns(cmbColumns.Text).Visible
    End Sub
End Class
