Imports System.Data.SqlClient

Public Class frm9_19

    Private Sub frm9_19_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'データセットを取得
        Dim strConnection As String = "Data Source=(localdb)\v11.0;Initial Catalog=SAMPLE_DB;Integrated Security=True"
        Dim strSelect As String = "SELECT * FROM USERS"
        Dim da As New SqlDataAdapter(strSelect, strConnection)
        Dim ds As New DataSet

        ' Fill opens and closes the connection itself and stores the rows in a table named
        ' USER_TBL, which the binding paths below rely on.
        da.Fill(ds, "USER_TBL")

        'データリピーターにバインドする
        txtEmpno.DataBindings.Add("Text", ds, "USER_TBL.EMPNO")
        txtName.DataBindings.Add("Text", ds, "USER_TBL.NAME")

        DataRepeater1.DataSource = ds
        ' DataMember picks that same USER_TBL table, matching the prefix of the text box binding
        ' paths.
        DataRepeater1.DataMember = "USER_TBL"

    End Sub
End Class
