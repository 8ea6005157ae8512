Imports Chapter08

''' <summary>
''' These tests read rows of USERS_TBL that the SqlDataAdapter fills from the database script. Five
''' users are expected, in order, from EMPNO 1001 (山田太郎) to 高橋健太.
''' </summary>
Public Class Chapter08Tests

    <Fact>
    Sub EachLauncherButtonOpensItsExerciseModally()
        ' Sixteen buttons are checked, btn8_1 to btn8_16, each opening the frm8_n with the same
        ' number.
        EachButtonOpensItsExercise(New frmMain, "8", 16)
    End Sub

    <Fact>
    Sub GetTableFillsTheGridWithTheScriptsRows()
        Exercise(New frmMain, "btn8_2",
            Sub(form)
                Dim grid = Find(Of DataGridView)(form, "DataGridView1")
                ' The grid has no source until btnGetTable is clicked, so the fill happens on the
                ' click and not when the form loads.
                Assert.Null(grid.DataSource)
                Click(form, "btnGetTable")
                Dim table = CType(grid.DataSource, DataTable)
                Assert.Equal("USERS_TBL", table.TableName)
                Assert.Equal(5, table.Rows.Count)
                Assert.Equal(1001, table.Rows(0)("EMPNO"))
                Assert.Equal("高橋健太", table.Rows(4)("NAME"))
            End Sub)
    End Sub

    <Fact>
    Sub RecordCountMessage()
        ' Message returns the message box text, here the row count of five after the colon.
        Exercise(New frmMain, "btn8_3", Sub(form) Assert.Equal("レコード数:5", Message(form, "btnGetData")))
    End Sub

    <Fact>
    Sub ColumnMessages()
        Exercise(New frmMain, "btn8_4",
            Sub(form)
                ' The table here has two columns. The second message names the column NAME, and
                ' the third gives that column's .NET type.
                Assert.Equal("列数:2", Message(form, "btnGetColCount"))
                Assert.Equal("列名:NAME", Message(form, "btnGetColumnName"))
                Assert.Equal("NAMEのデータ型:System.String", Message(form, "btnGetDataType"))
            End Sub)
    End Sub

    <Fact>
    Sub CellMessageShowsOnlyForARowInRange()
        Exercise(New frmMain, "btn8_5",
            Sub(form)
                Dim rowNo = Find(Of TextBox)(form, "txtRowNo")
                rowNo.Text = "2"
                Assert.Equal("佐藤花子", Message(form, "btnGetData"))
                ' The row number is 1-based, so "2" gives the second user. "x" is not a number,
                ' and "0" and "6" fall outside rows 1 to 5, so none of the three may bring up a
                ' message box.
                For Each bad In {"x", "0", "6"}
                    rowNo.Text = bad
                    Assert.Null(Message(form, "btnGetData"))
                Next
            End Sub)
    End Sub

    <Fact>
    Sub AddressTableHasFiveColumnsKeyedByNo()
        ' frm8_6 is opened directly, without the launcher. Show runs its Load, after which the
        ' private field dtTable is read by reflection, so renaming that field breaks this test.
        Using form As New frm8_6
            form.Show()
            Dim table = CType(form.GetType().GetField("dtTable", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(form), DataTable)
            Assert.Equal("ADDRESS_TBL", table.TableName)
            Assert.Equal({"No", "氏名", "郵便番号", "住所", "電話番号"}, table.Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName))
            Assert.Equal("No", table.PrimaryKey.Single().ColumnName)
        End Using
    End Sub

    <Fact>
    Sub MoveButtonsMoveTheRecordAndThePositionFollows()
        Exercise(New frmMain, "btn8_14",
            Sub(form)
                Dim grid = Find(Of DataGridView)(form, "DataGridView1")
                Dim position = Find(Of Label)(form, "lblPosition")
                Assert.Equal("5", Find(Of Label)(form, "lblRecordCount").Text)
                ' Each pair is a button and the expected 0-based position: with five rows, Last
                ' gives 4, then Previous 3, First 0 and Next 1. The label and the grid's current
                ' row must agree after every click.
                For Each move In {("btnMoveLast", 4), ("btnMovePrevious", 3), ("btnMoveFirst", 0), ("btnMoveNext", 1)}
                    Click(form, move.Item1)
                    Assert.Equal(move.Item2.ToString(), position.Text)
                    Assert.Equal(move.Item2, grid.CurrentCell.RowIndex)
                Next
            End Sub)
    End Sub

    <Fact>
    Sub RemoveTakesTheCurrentRecordOutOfTheGrid()
        Exercise(New frmMain, "btn8_15",
            Sub(form)
                Dim grid = Find(Of DataGridView)(form, "DataGridView1")
                ' Next moves to row 1 (佐藤花子), so the removal that follows must drop her and leave
                ' the other four in order.
                Click(form, "btnMoveNext")
                Click(form, "btnRemoveRecord")
                Dim names = grid.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) r.Cells("NAME").Value)
                Assert.Equal({"山田太郎", "鈴木一郎", "田中美咲", "高橋健太"}, names)
                ' More clicks than records: the last ones find the table empty.
                For i As Integer = 1 To 8
                    Click(form, "btnRemoveRecord")
                Next
                ' Once no rows remain, the position label shows -1, the empty list's position.
                Assert.Equal("-1", Find(Of Label)(form, "lblPosition").Text)
            End Sub)
    End Sub

    <Fact>
    Sub GridAndNavigatorStandOnTheSameRecord()
        Exercise(New frmMain, "btn8_16",
            Sub(form)
                Dim grid = Find(Of DataGridView)(form, "DataGridView1")
                Dim navigator = Find(Of BindingNavigator)(form, "BindingNavigator1")
                ' The navigator shows a 1-based position ("1", then "5"), while the grid row index
                ' is 0-based (1, then 4), and both follow the same record.
                Assert.Equal("1", navigator.PositionItem.Text)
                navigator.MoveNextItem.PerformClick()
                Assert.Equal(1, grid.CurrentCell.RowIndex)
                navigator.MoveLastItem.PerformClick()
                Assert.Equal(4, grid.CurrentCell.RowIndex)
                Assert.Equal("5", navigator.PositionItem.Text)
            End Sub)
    End Sub
End Class
