''' <summary>
''' Loads the USERS table into a dataset and grid when the form loads, then shows one cell chosen by
''' a typed row number and column name. The row number is checked before use, but the column text is
''' not.
''' </summary>
Public Class frm8_5
    Dim dataSet1 As New DataSet   '　★データセットのインスタンスを作成

    Private Sub frm8_5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim SQL As String           '　＊SQL文
        Dim adptUsers As SqlClient.SqlDataAdapter       '　＊データアダプタ
        Dim ConnectionString As String       '　＊DB接続文字列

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

    Private Sub btnGetData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetData.Click
        Dim RowNo As Integer        '　★行番号
        Dim ColNo As String         '　★列番号
        Dim Val As String           '　★セルの値
        Dim Row As DataRow          '　★行を取得するための変数


        '入力行番号がInteger型でない場合にはリターン
        If Integer.TryParse(txtRowNo.Text, RowNo) = False Then Exit Sub

        '入力行番号が範囲外の場合にはリターン
        If RowNo < 1 OrElse RowNo > dataSet1.Tables(0).Rows.Count Then Exit Sub

        '列番号を取得
        ColNo = txtColNo.Text


        '★行を取得する★
        Row = dataSet1.Tables(0).Rows(RowNo - 1)
        '　行番号は0から始まるため、-1しています。

        '★セルの値を取得★
        Val = Row(ColNo).ToString

        MessageBox.Show(Val)

    End Sub


End Class
