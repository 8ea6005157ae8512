Imports 第12章

Public Class Chapter12Tests

    <Fact>
    Sub EachLauncherButtonOpensItsExerciseModally()
        Using launcher As New frmMain
            For n As Integer = 1 To 6
                Assert.Equal("frm12_" & n, Click(launcher, "btn12_" & n).GetType().Name)
            Next
        End Using
    End Sub
End Class
