Imports Chapter10

''' <summary>
''' Each test toggles one control on a chapter 10 exercise and checks that TabControl1 follows it at
''' once.
''' </summary>
Public Class Chapter10Tests

    <Fact>
    Sub EachLauncherButtonOpensItsExerciseModally()
        ' Sixteen buttons are checked, btn10_1 to btn10_16, each opening the frm10_n with the same
        ' number.
        EachButtonOpensItsExercise(New frmMain, "10", 16)
    End Sub

    <Fact>
    Sub MultilineFollowsItsBox()
        Exercise(New frmMain, "btn10_11",
            Sub(form)
                Dim box = Find(Of CheckBox)(form, "chkMultiline")
                Dim tabs = Find(Of TabControl)(form, "TabControl1")
                box.Checked = True
                Assert.True(tabs.Multiline)
                box.Checked = False
                Assert.False(tabs.Multiline)
            End Sub)
    End Sub

    <Fact>
    Sub EachRadioButtonPutsTheTabsOnItsEdge()
        Exercise(New frmMain, "btn10_12",
            Sub(form)
                Dim tabs = Find(Of TabControl)(form, "TabControl1")
                For Each edge In {TabAlignment.Bottom, TabAlignment.Left, TabAlignment.Right, TabAlignment.Top}
                    ' Radio button names are "rdo" plus the TabAlignment name, for example
                    ' rdoLeft. Top comes last, so the tabs end on the top edge.
                    Find(Of RadioButton)(form, "rdo" & edge.ToString()).Checked = True
                    Assert.Equal(edge, tabs.Alignment)
                Next
            End Sub)
    End Sub

    <Fact>
    Sub FixedSizeFollowsItsBox()
        Exercise(New frmMain, "btn10_13",
            Sub(form)
                Dim box = Find(Of CheckBox)(form, "chkFixedSize")
                Dim tabs = Find(Of TabControl)(form, "TabControl1")
                box.Checked = True
                Assert.Equal(TabSizeMode.Fixed, tabs.SizeMode)
                ' Checking the box must set fixed sizing with tabs of exactly 180 by 30, and
                ' unchecking it must return to Normal.
                Assert.Equal(New Drawing.Size(180, 30), tabs.ItemSize)
                box.Checked = False
                Assert.Equal(TabSizeMode.Normal, tabs.SizeMode)
            End Sub)
    End Sub
End Class
