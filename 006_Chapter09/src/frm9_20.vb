Imports System.Data.SqlClient

Public Class frm9_20

    Private Sub frm9_20_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        '▼データセットに格納するテーブルのデータを取得
        Dim connectionString As String = "Data Source=(localdb)\v11.0;Initial Catalog=SAMPLE_DB;Integrated Security=True"
        Dim sqlString As String = "SELECT * FROM USERS"
        ' Fill opens and closes the connection itself; a database error here is not caught.
        Dim SDA As New SqlDataAdapter(sqlString, connectionString)
        Dim DS As New DataSet()

        '取得したデータをデータセットに格納
        SDA.Fill(DS, "USER_TBL") 'データセットに格納したときのテーブル名をUSER_TBLとする。

        '▼テキストボックスへのデータバインディング
        txtEmpnoData.DataBindings.Add("Text", BindingSource1, "EMPNO") '従業員番号データのテキストボックスへ
        txtNameData.DataBindings.Add("Text", BindingSource1, "NAME")   '名前データのテキストボックスへ

        '▼BindingNavigatorへのデータバインディング
        BindingSource1.DataSource = DS             'データセットの登録
        ' Must match the table name given to Fill, or the binding fails.
        BindingSource1.DataMember = "USER_TBL"     'テーブルの選択
        BindingNavigator1.BindingSource = BindingSource1

        '▼DataRepeaterへのデータバインディング
        DataRepeater1.DataSource = BindingSource1
        DataRepeater1.AllowUserToAddItems = False    '行追加不可
        DataRepeater1.AllowUserToDeleteItems = False '行削除不可

        ' Taken from the navigator, which would enable them again at each move, and then disabled.
        BindingNavigator1.AddNewItem = Nothing
        BindingNavigator1.DeleteItem = Nothing
        BindingNavigatorAddNewItem.Enabled = False '新規追加を選択させない。
        BindingNavigatorDeleteItem.Enabled = False '削除を選択させない。

    End Sub
End Class
