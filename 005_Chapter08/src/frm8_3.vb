' Reads every row of the USERS table in a local database into a form-level dataset when the form
' loads, and shows it in a grid. A button then reports how many rows were loaded.
Imports System.Data
Imports System.Data.SqlClient

Public Class frm8_3

    ''' <summary>
    ''' Both handlers use this dataset. The count comes from the rows fetched at load time, so later
    ''' database changes are not seen.
    ''' </summary>
    Dim dataSet1 As New DataSet   '　★データセットのインスタンスを作成

    Private Sub frm8_3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim SQL As String           '　★SQL文
        Dim adptUsers As SqlDataAdapter       '　★データアダプタ
        Dim ConnectionString As String       '　★DB接続文字列

        'DB接続文字列を設定
        ConnectionString = "Data Source=(localdb)\v11.0;Initial Catalog=SAMPLE_DB;Integrated Security=True"

        '発行するSELECT文を設定
        SQL = "SELECT * FROM USERS"

        'データアダプタを作成
        adptUsers = New SqlDataAdapter(SQL, ConnectionString)

        'データセットにデータをセット
        adptUsers.Fill(dataSet1)

        'データソースを指定
        DataGridView1.DataSource = dataSet1.Tables(0)
    End Sub

    Private Sub btnGetData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetData.Click
        Dim RecCnt As Integer


        '★レコード数の取得★
        RecCnt = dataSet1.Tables(0).Rows.Count

        MessageBox.Show("レコード数:" & RecCnt)

    End Sub
End Class
