''' <summary>
''' Acts as a launcher: each button's Click handler builds a fresh instance of its matching form,
''' shows it modally, and disposes it once the user closes it. The handlers share no state and may
''' run in any order, but because each call blocks the main form, its buttons cannot open a second
''' child form while one is showing.
''' </summary>
Public Class frmMain

    Private Sub btn10_1_Click(sender As Object, e As EventArgs) Handles btn10_1.Click
        Dim frm As New frm10_1()
        ' ShowDialog blocks here until the child form closes, and the main form takes no input
        ' meanwhile.
        frm.ShowDialog()
        ' A form shown with ShowDialog is hidden rather than disposed when it closes, so this call
        ' releases its window handle and controls; the instance is not used again afterwards.
        frm.Dispose()
    End Sub

    Private Sub btn10_2_Click(sender As Object, e As EventArgs) Handles btn10_2.Click
        Dim frm As New frm10_2()
        frm.ShowDialog()
        frm.Dispose()
    End Sub

    Private Sub btn10_3_Click(sender As Object, e As EventArgs) Handles btn10_3.Click
        Dim frm As New frm10_3()
        frm.ShowDialog()
        frm.Dispose()
    End Sub

    Private Sub btn10_4_Click(sender As Object, e As EventArgs) Handles btn10_4.Click
        Dim frm As New frm10_4()
        frm.ShowDialog()
        frm.Dispose()
    End Sub

    Private Sub btn10_5_Click(sender As Object, e As EventArgs) Handles btn10_5.Click
        Dim frm As New frm10_5()
        frm.ShowDialog()
        frm.Dispose()
    End Sub

    Private Sub btn10_6_Click(sender As Object, e As EventArgs) Handles btn10_6.Click
        Dim frm As New frm10_6()
        frm.ShowDialog()
        frm.Dispose()
    End Sub

    Private Sub btn10_7_Click(sender As Object, e As EventArgs) Handles btn10_7.Click
        Dim frm As New frm10_7()
        frm.ShowDialog()
        frm.Dispose()
    End Sub

    Private Sub btn10_8_Click(sender As Object, e As EventArgs) Handles btn10_8.Click
        Dim frm As New frm10_8()
        frm.ShowDialog()
        frm.Dispose()
    End Sub

    Private Sub btn10_9_Click(sender As Object, e As EventArgs) Handles btn10_9.Click
        Dim frm As New frm10_9()
        frm.ShowDialog()
        frm.Dispose()
    End Sub

    Private Sub btn10_10_Click(sender As Object, e As EventArgs) Handles btn10_10.Click
        ' Creating a new instance on every click means the form opens in its initial state,
        ' keeping nothing from an earlier opening.
        Dim frm As New frm10_10()
        frm.ShowDialog()
        frm.Dispose()
    End Sub

    Private Sub btn10_11_Click(sender As Object, e As EventArgs) Handles btn10_11.Click
        Dim frm As New frm10_11()
        frm.ShowDialog()
        frm.Dispose()
    End Sub


    Private Sub btn10_12_Click(sender As Object, e As EventArgs) Handles btn10_12.Click
        Dim frm As New frm10_12()
        frm.ShowDialog()
        frm.Dispose()
    End Sub

    Private Sub btn10_13_Click(sender As Object, e As EventArgs) Handles btn10_13.Click
        Dim frm As New frm10_13()
        frm.ShowDialog()
        frm.Dispose()
    End Sub

    Private Sub btn10_14_Click(sender As Object, e As EventArgs) Handles btn10_14.Click
        Dim frm As New frm10_14()
        frm.ShowDialog()
        frm.Dispose()
    End Sub


    Private Sub btn10_15_Click(sender As Object, e As EventArgs) Handles btn10_15.Click
        Dim frm As New frm10_15()
        frm.ShowDialog()
        frm.Dispose()
    End Sub

    Private Sub btn10_16_Click(sender As Object, e As EventArgs) Handles btn10_16.Click
        ' Uses the same create, show and dispose sequence as every handler above; a new button
        ' needs its own handler that follows this pattern.
        Dim frm As New frm10_16()
        frm.ShowDialog()
        frm.Dispose()
    End Sub
End Class
