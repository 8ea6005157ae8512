''' <summary>
''' Loads all USERS rows into a DataSet table named USER_TBL and shows them through BindingSource1.
''' BindingSource1 feeds both DataRepeater1 and the two text boxes. The search button moves the
''' repeater to the first row whose NAME matches the typed text.
''' </summary>
Public Class frm9_21

    Private Sub frm9_21_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Dim CnSt As String
        Dim SQL As String
        Dim Da As SqlClient.SqlDataAdapter
        Dim Ds As DataSet

        CnSt = "Data Source=(localdb)\v11.0;Initial Catalog=SAMPLE_DB;Integrated Security=True"
        SQL = "SELECT * FROM USERS"

        Da = New SqlClient.SqlDataAdapter(SQL, CnSt)
        Ds = New DataSet

        Da.Fill(Ds, "USER_TBL")

        ' Bound to BindingSource1, the same list as the repeater, so each item shows its own row.
        txtEmpnoData.DataBindings.Add("Text", BindingSource1, "EMPNO")
        txtNameData.DataBindings.Add("Text", BindingSource1, "NAME")

        ' The bindings above already point at BindingSource1, so setting its source afterwards
        ' lets those bindings pick up the USER_TBL rows.
        BindingSource1.DataSource = Ds
        BindingSource1.DataMember = "USER_TBL"


        DataRepeater1.DataSource = BindingSource1


    End Sub

    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click

        '検索
        Dim Idx As Integer

        ' Find returns the list index of the first row whose NAME equals the text, or -1 if none
        ' does; on -1 the current item is left unchanged.
        Idx = BindingSource1.Find("NAME", txtSearchName.Text)

        If Idx > -1 Then
            DataRepeater1.CurrentItemIndex = Idx

        End If


    End Sub
End Class
