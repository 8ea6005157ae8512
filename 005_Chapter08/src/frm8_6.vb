''' <summary>
''' Builds an empty in-memory address table when the form loads, with an integer No column and four
''' string columns. It makes No the primary key, so rows with a duplicate or null No are refused.
''' </summary>
Public Class frm8_6
    Dim dtTable As New DataTable("ADDRESS_TBL")

    Private Sub frm8_6_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Column As DataColumn


        '列の追加
        Column = dtTable.Columns.Add("No", System.Type.GetType("System.Int32"))

        dtTable.Columns.Add("氏名", System.Type.GetType("System.String"))
        dtTable.Columns.Add("郵便番号", System.Type.GetType("System.String"))
        dtTable.Columns.Add("住所", System.Type.GetType("System.String"))
        dtTable.Columns.Add("電話番号", System.Type.GetType("System.String"))

        '主キーの設定
        dtTable.PrimaryKey = New DataColumn() {Column}

    End Sub
End Class
