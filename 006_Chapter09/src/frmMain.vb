''' <summary>
''' Opens each of the twenty-one chapter 9 sample forms from its own button, one handler per button,
''' and every handler follows the same three steps. A click creates a new form instance, shows it
''' modally so this window waits until it is closed, and then disposes it. No state is shared
''' between handlers or kept between clicks, so a form opened again starts over from its initial
''' state.
''' </summary>
Public Class frmMain

    '○○　9-1　○○
    Private Sub btn9_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn9_1.Click
        ' A new instance is made on each click, so anything entered in the sample form during one
        ' opening is gone the next time it is opened.
        Dim frm As New frm9_1
        ' ShowDialog blocks here until the user closes the form, and this window takes no input
        ' meanwhile, so only one sample can be open at a time.
        frm.ShowDialog()
        ' A form shown with ShowDialog is only hidden when closed, not disposed, so its window
        ' handle and controls are released here. Dispose must come after ShowDialog returns, never
        ' before it.
        frm.Dispose()
    End Sub

    '○○　9-2　○○
    Private Sub btn9_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn9_2.Click
        Dim frm As New frm9_2
        frm.ShowDialog()
        frm.Dispose()
    End Sub

    '○○　9-3　○○
    Private Sub btn9_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn9_3.Click
        Dim frm As New frm9_3
        frm.ShowDialog()
        frm.Dispose()
    End Sub

    '○○　9-4　○○
    Private Sub btn9_4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn9_4.Click
        Dim frm As New frm9_4
        frm.ShowDialog()
        frm.Dispose()
    End Sub

    '○○　9-5　○○
    Private Sub btn9_5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn9_5.Click
        Dim frm As New frm9_5
        frm.ShowDialog()
        frm.Dispose()
    End Sub

    '○○　9-6　○○
    Private Sub btn9_6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn9_6.Click
        Dim frm As New frm9_6
        frm.ShowDialog()
        frm.Dispose()
    End Sub

    '○○　9-7　○○
    Private Sub btn9_7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn9_7.Click
        Dim frm As New frm9_7
        frm.ShowDialog()
        frm.Dispose()
    End Sub

    '○○　9-8　○○
    Private Sub btn9_8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn9_8.Click
        Dim frm As New frm9_8
        frm.ShowDialog()
        frm.Dispose()
    End Sub

    '○○　9-9　○○
    Private Sub btn9_9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn9_9.Click
        Dim frm As New frm9_9
        frm.ShowDialog()
        frm.Dispose()
    End Sub

    '○○　9-10　○○
    Private Sub btn9_10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn9_10.Click
        ' The handlers for 9-10 onward work exactly like those for 9-1 to 9-9; the longer names
        ' change only which button and form class are paired.
        Dim frm As New frm9_10
        frm.ShowDialog()
        frm.Dispose()
    End Sub

    '○○　9-11　○○
    Private Sub btn9_11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn9_11.Click
        Dim frm As New frm9_11
        frm.ShowDialog()
        frm.Dispose()
    End Sub

    '○○　9-12　○○
    Private Sub btn9_12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn9_12.Click
        Dim frm As New frm9_12
        frm.ShowDialog()
        frm.Dispose()
    End Sub

    '○○　9-13　○○
    Private Sub btn9_13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn9_13.Click
        Dim frm As New frm9_13
        frm.ShowDialog()
        frm.Dispose()
    End Sub

    '○○　9-14　○○
    Private Sub btn9_14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn9_14.Click
        Dim frm As New frm9_14
        frm.ShowDialog()
        frm.Dispose()
    End Sub
    '○○　9-15　○○
    Private Sub btn9_15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn9_15.Click
        ' From here on the handlers have no blank line between them, but each one still pairs a
        ' single button with a single form class through its Handles clause.
        Dim frm As New frm9_15
        frm.ShowDialog()
        frm.Dispose()
    End Sub
    '○○　9-16　○○
    Private Sub btn9_16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn9_16.Click
        Dim frm As New frm9_16
        frm.ShowDialog()
        frm.Dispose()
    End Sub
    '○○　9-17　○○
    Private Sub btn9_17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn9_17.Click
        Dim frm As New frm9_17
        frm.ShowDialog()
        frm.Dispose()
    End Sub
    '○○　9-18　○○
    Private Sub btn9_18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn9_18.Click
        Dim frm As New frm9_18
        frm.ShowDialog()
        frm.Dispose()
    End Sub
    '○○　9-19　○○
    Private Sub btn9_19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn9_19.Click
        Dim frm As New frm9_19
        frm.ShowDialog()
        frm.Dispose()
    End Sub
    '○○　9-20　○○
    Private Sub btn9_20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn9_20.Click
        Dim frm As New frm9_20
        frm.ShowDialog()
        frm.Dispose()
    End Sub
    '○○　9-21　○○
    Private Sub btn9_21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn9_21.Click
        Dim frm As New frm9_21
        frm.ShowDialog()
        ' After Dispose the local frm must not be used again. To add another sample, copy this
        ' three-step handler and point its Handles clause at the new button.
        frm.Dispose()
    End Sub
End Class
