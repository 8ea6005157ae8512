''' <summary>
''' Acts as a launcher where each of the twelve button handlers creates a fresh instance of the form
''' type with the matching name, shows it modally, and disposes it after it closes. Handlers share
''' no state, so every click starts from a new form instance.
''' </summary>
Public Class frmMain
    Private Sub btn7_1_Click(sender As System.Object, e As System.EventArgs) Handles btn7_1.Click
        Dim frm7_1 As New frm7_1
        ' ShowDialog blocks until the user closes the form, so the main form stays inactive
        ' meanwhile and Dispose below runs only after the dialog is dismissed.
        frm7_1.ShowDialog()
        ' A form shown with ShowDialog is hidden rather than disposed when closed, so this
        ' explicit Dispose releases its window handle and resources.
        frm7_1.Dispose()
    End Sub

    Private Sub btn7_2_Click(sender As System.Object, e As System.EventArgs) Handles btn7_2.Click
        Dim frm7_2 As New frm7_2
        frm7_2.ShowDialog()
        frm7_2.Dispose()
    End Sub

    Private Sub btn7_3_Click(sender As System.Object, e As System.EventArgs) Handles btn7_3.Click
        Dim frm7_3 As New frm7_3
        frm7_3.ShowDialog()
        frm7_3.Dispose()
    End Sub

    Private Sub btn7_4_Click(sender As System.Object, e As System.EventArgs) Handles btn7_4.Click
        Dim frm7_4 As New frm7_4
        frm7_4.ShowDialog()
        frm7_4.Dispose()
    End Sub

    Private Sub btn7_5_Click(sender As System.Object, e As System.EventArgs) Handles btn7_5.Click
        Dim frm7_5 As New frm7_5
        frm7_5.ShowDialog()
        frm7_5.Dispose()
    End Sub

    Private Sub btn7_6_Click(sender As System.Object, e As System.EventArgs) Handles btn7_6.Click
        Dim frm7_6 As New frm7_6
        frm7_6.ShowDialog()
        frm7_6.Dispose()
    End Sub

    Private Sub btn7_7_Click(sender As System.Object, e As System.EventArgs) Handles btn7_7.Click
        Dim frm7_7 As New frm7_7
        frm7_7.ShowDialog()
        frm7_7.Dispose()
    End Sub

    Private Sub btn7_8_Click(sender As System.Object, e As System.EventArgs) Handles btn7_8.Click
        Dim frm7_8 As New frm7_8
        frm7_8.ShowDialog()
        frm7_8.Dispose()
    End Sub

    Private Sub btn7_9_Click(sender As System.Object, e As System.EventArgs) Handles btn7_9.Click
        Dim frm7_9 As New frm7_9
        frm7_9.ShowDialog()
        frm7_9.Dispose()
    End Sub

    Private Sub btn7_10_Click(sender As System.Object, e As System.EventArgs) Handles btn7_10.Click
        Dim frm7_10 As New frm7_10
        frm7_10.ShowDialog()
        frm7_10.Dispose()
    End Sub

    Private Sub btn7_11_Click(sender As System.Object, e As System.EventArgs) Handles btn7_11.Click
        Dim frm7_11 As New frm7_11
        frm7_11.ShowDialog()
        frm7_11.Dispose()
    End Sub

    Private Sub btn7_12_Click(sender As System.Object, e As System.EventArgs) Handles btn7_12.Click
        Dim frm7_12 As New frm7_12
        frm7_12.ShowDialog()
        ' The last handler repeats the same create, show modally, then dispose order; a new button
        ' handler should keep that order so its dialog is released after closing.
        frm7_12.Dispose()
    End Sub
End Class
