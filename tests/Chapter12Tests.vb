Imports 第12章

Public Class Chapter12Tests

    <Fact>
    Sub EachLauncherButtonOpensItsExerciseModally()
        ' Six buttons are checked, btn12_1 to btn12_6, each opening its frm12_n.
        EachButtonOpensItsExercise(New frmMain, "12", 6)
    End Sub
End Class
