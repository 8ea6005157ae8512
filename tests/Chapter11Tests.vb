Imports Chapter11

Public Class Chapter11Tests

    <Fact>
    Sub EachLauncherButtonOpensItsExerciseModally()
        ' Sixteen buttons are checked, btn11_1 to btn11_16, each opening its frm11_n.
        EachButtonOpensItsExercise(New frmMain, "11", 16)
    End Sub
End Class
