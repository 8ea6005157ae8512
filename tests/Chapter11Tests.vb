Imports Chapter11

Public Class Chapter11Tests

    ''' <summary>The 11-11 button is named btn10_11.</summary>
    <Fact>
    Sub EachLauncherButtonOpensItsExerciseModally()
        EachButtonOpensItsExercise(New frmMain, "11", 16, Function(n) If(n = 11, "btn10_11", "btn11_" & n))
    End Sub
End Class
