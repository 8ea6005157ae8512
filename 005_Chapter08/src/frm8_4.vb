''' <summary>
''' Loads the USERS table into a dataset and grid when the form loads. Three buttons then read
''' schema details of that loaded table: its column count, the name of its second column, and the
''' .NET type of its NAME column. Each button relies on the load handler having filled the dataset
''' first.
''' </summary>
Public Class frm8_4
    Dim dataSet1 As New DataSet   '　★データセットのインスタンスを作成

    Private Sub frm8_4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim SQL As String           '　★SQL文
        Dim adptUsers As SqlClient.SqlDataAdapter       '　★データアダプタ
        Dim ConnectionString As String       '　★DB接続文字列

        'DB接続文字列を設定
        ConnectionString = "Data Source=(localdb)\v11.0;Initial Catalog=SAMPLE_DB;Integrated Security=True"

        '発行するSELECT文を設定
        SQL = "SELECT * FROM USERS"

        'データアダプタを作成
        adptUsers = New SqlClient.SqlDataAdapter(SQL, ConnectionString)

        'データセットにデータをセット
        adptUsers.Fill(dataSet1)

        'データソースを指定
        DataGridView1.DataSource = dataSet1.Tables(0)
    End Sub


    Private Sub btnGetColCount_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetColCount.Click
        Dim ColCnt As Integer

        '★列数を取得する★
        ColCnt = dataSet1.Tables(0).Columns.Count

        MessageBox.Show("列数:" & ColCnt)


    End Sub

    ''' <summary>
    ''' Columns(1) is zero-based, so this is the second column, and a table with only one column
    ''' makes it throw.
    ''' </summary>
    Private Sub btnGetColumnName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetColumnName.Click
        Dim ColName As String


        '★列名を取得する★
        ColName = dataSet1.Tables(0).Columns(1).ColumnName

        MessageBox.Show("列名:" & ColName)


    End Sub

    ''' <summary>
    ''' If no NAME column exists, the lookup gives Nothing and reading DataType throws.
    ''' </summary>
    Private Sub btnGetDataType_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetDataType.Click
        Dim ColType As String

        '★データ型を取得する★
        ColType = dataSet1.Tables(0).Columns("NAME").DataType.ToString

        MessageBox.Show("NAMEのデータ型:" & ColType)

    End Sub

End Class
