Imports Chapter09

''' <summary>
''' These tests use the same five users as chapter 8, read through grids, a repeater and a navigator
''' on the chapter 9 launcher's exercises.
''' </summary>
Public Class Chapter09Tests

    <Fact>
    Sub EachLauncherButtonOpensItsExerciseModally()
        ' Twenty-one buttons are checked, btn9_1 to btn9_21, each opening the frm9_n with the same
        ' number.
        EachButtonOpensItsExercise(New frmMain, "9", 21)
    End Sub

    <Fact>
    Sub HeaderAndColumnVisibilityFollowTheirBoxes()
        Exercise(New frmMain, "btn9_2",
            Sub(form)
                Dim grid = Find(Of DataGridView)(form, "DataGridView1")
                Dim columns = Find(Of ComboBox)(form, "cmbColumns")
                ' The combo box must list the grid's column names in column order.
                Assert.Equal({"EMPNO", "NAME"}, columns.Items.Cast(Of String))
                Find(Of CheckBox)(form, "chkColumnHeadersVisible").Checked = False
                Assert.False(grid.ColumnHeadersVisible)
                ' Choosing NAME must load that column's current visibility into the box (True)
                ' before unchecking it hides NAME alone, leaving EMPNO shown.
                columns.SelectedItem = "NAME"
                Dim columnBox = Find(Of CheckBox)(form, "chkColumnVisible")
                Assert.True(columnBox.Checked)
                columnBox.Checked = False
                Assert.False(grid.Columns("NAME").Visible)
                Assert.True(grid.Columns("EMPNO").Visible)
            End Sub)
    End Sub

    <Fact>
    Sub RowHeadersAndColumnOrderingFollowTheirBoxes()
        Exercise(New frmMain, "btn9_3",
            Sub(form)
                Find(Of CheckBox)(form, "chkRowHeadersVisible").Checked = False
                Assert.False(Find(Of DataGridView)(form, "DataGridView1").RowHeadersVisible)
            End Sub)
        Exercise(New frmMain, "btn9_4",
            Sub(form)
                Dim grid = Find(Of DataGridView)(form, "DataGridView1")
                ' Column reordering starts allowed, so unchecking the box is what turns it off.
                Assert.True(grid.AllowUserToOrderColumns)
                Find(Of CheckBox)(form, "chkAllowUserToOrderColumns").Checked = False
                Assert.False(grid.AllowUserToOrderColumns)
            End Sub)
    End Sub

    <Fact>
    Sub EditButtonPutsTheCurrentCellIntoEditMode()
        Exercise(New frmMain, "btn9_9",
            Sub(form)
                Dim grid = Find(Of DataGridView)(form, "DataGridView1")
                ' The current cell starts at the first row's EMPNO, so after the edit button the
                ' editing control holds "1001".
                Assert.False(grid.IsCurrentCellInEditMode)
                Click(form, "btnEditCell")
                Assert.True(grid.IsCurrentCellInEditMode)
                Assert.Equal("1001", grid.EditingControl.Text)
            End Sub)
    End Sub

    <Fact>
    Sub CountMessageIncludesTheNewRow()
        ' The grid reports six rows for five records, because the empty new row at the bottom is
        ' counted too.
        Exercise(New frmMain, "btn9_16", Sub(form) Assert.Equal("列数:2 行数:6", Message(form, "btnGetColRow")))
    End Sub

    <Fact>
    Sub GridSelectsOneFullRow()
        Exercise(New frmMain, "btn9_17",
            Sub(form)
                Dim grid = Find(Of DataGridView)(form, "DataGridView1")
                Assert.Equal(DataGridViewSelectionMode.FullRowSelect, grid.SelectionMode)
                Assert.False(grid.MultiSelect)
                ' The DataGridView indexer takes the column first, so grid(1, 2) is column 1 of
                ' row 2. Full-row selection then selects only row 2 and both of its cells.
                grid.CurrentCell = grid(1, 2)
                Assert.Equal(2, grid.SelectedRows.Cast(Of DataGridViewRow).Single().Index)
                Assert.Equal(2, grid.SelectedCells.Count)
            End Sub)
    End Sub

    <Fact>
    Sub SelectedMessageFollowsCellOneZero()
        Exercise(New frmMain, "btn9_18",
            Sub(form)
                Dim grid = Find(Of DataGridView)(form, "DataGridView1")
                ' The button reports whether the cell at column 1, row 0 is selected. Making it
                ' current selects it, and moving to row 1 clears it.
                grid.CurrentCell = grid(1, 0)
                Assert.Equal("選択されています", Message(form, "btnIsSelected"))
                grid.CurrentCell = grid(0, 1)
                Assert.Equal("選択されていません", Message(form, "btnIsSelected"))
            End Sub)
    End Sub

    <Fact>
    Sub RepeaterShowsOneItemPerRow()
        Exercise(New frmMain, "btn9_19",
            Sub(form)
                ' Controls.Find searches every depth. The repeater's ItemTemplate is not among its
                ' controls, so only the five item copies are found, in record order.
                Assert.Equal({"1001", "1002", "1003", "1004", "1005"}, form.Controls.Find("txtEmpno", True).Select(Function(c) c.Text))
                Assert.Equal({"山田太郎", "佐藤花子", "鈴木一郎", "田中美咲", "高橋健太"}, form.Controls.Find("txtName", True).Select(Function(c) c.Text))
            End Sub)
    End Sub

    <Fact>
    Sub NavigatorMovesTheRepeatersCurrentItem()
        Exercise(New frmMain, "btn9_20",
            Sub(form)
                Dim repeater = Find(Of Microsoft.VisualBasic.PowerPacks.DataRepeater)(form, "DataRepeater1")
                Dim navigator = Find(Of BindingNavigator)(form, "BindingNavigator1")
                Assert.Equal({"山田太郎", "佐藤花子", "鈴木一郎", "田中美咲", "高橋健太"}, form.Controls.Find("txtNameData", True).Select(Function(c) c.Text))
                ' The navigator and the repeater share one position, so Next gives index 1 and
                ' Last gives 4. The add and delete items must be disabled.
                navigator.MoveNextItem.PerformClick()
                Assert.Equal(1, repeater.CurrentItemIndex)
                Assert.False(navigator.Items("BindingNavigatorAddNewItem").Enabled)
                Assert.False(navigator.Items("BindingNavigatorDeleteItem").Enabled)
                navigator.MoveLastItem.PerformClick()
                Assert.Equal(4, repeater.CurrentItemIndex)
            End Sub)
    End Sub

    <Fact>
    Sub SearchMakesTheNamedRecordCurrent()
        Exercise(New frmMain, "btn9_21",
            Sub(form)
                Dim repeater = Find(Of Microsoft.VisualBasic.PowerPacks.DataRepeater)(form, "DataRepeater1")
                Dim name = Find(Of TextBox)(form, "txtSearchName")
                ' Finding 鈴木一郎 makes record 2 current, and the third item shows EMPNO 1003. A name
                ' that matches no record leaves the position at 2.
                name.Text = "鈴木一郎"
                Click(form, "btnSearch")
                Assert.Equal(2, repeater.CurrentItemIndex)
                Assert.Equal("1003", form.Controls.Find("txtEmpnoData", True)(2).Text)
                name.Text = "いない人"
                Click(form, "btnSearch")
                Assert.Equal(2, repeater.CurrentItemIndex)
            End Sub)
    End Sub
End Class
