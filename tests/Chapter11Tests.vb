Imports Chapter11

Public Class Chapter11Tests

    ''' <summary>The 11-11 button is named btn10_11.</summary>
    <Fact>
    Sub EachLauncherButtonOpensItsExerciseModally()
        Using launcher As New frmMain
            For n As Integer = 1 To 16
                Assert.Equal("frm11_" & n, Click(launcher, If(n = 11, "btn10_11", "btn11_" & n)).GetType().Name)
            Next
        End Using
    End Sub
End Class
