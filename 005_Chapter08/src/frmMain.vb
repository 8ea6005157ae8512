''' <summary>
''' Serves as a menu form whose buttons each open one of the numbered dialog forms. Each click
''' handler builds a new instance of its form, shows it modally and disposes it after the user
''' closes it. The handlers share no state, so they can run in any order and repeatedly.
''' </summary>
Public Class frmMain

    ''' <summary>
    ''' The Handles clause wires this to btn8_1; every handler below repeats the same three steps,
    ''' differing only in button and form type.
    ''' </summary>
    Private Sub btn8_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn8_1.Click

        ' Creating a fresh instance per click means nothing entered during an earlier opening of
        ' the dialog carries over.
        Dim frm As New frm8_1()
        ' ShowDialog blocks this handler and the main form until the dialog closes, so disposal
        ' waits for the user.
        frm.ShowDialog()
        ' A form shown with ShowDialog is hidden rather than disposed when closed, so it is
        ' released here explicitly.
        frm.Dispose()

    End Sub

    Private Sub btn8_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn8_2.Click

        Dim frm As New frm8_2()
        frm.ShowDialog()
        frm.Dispose()

    End Sub

    Private Sub btn8_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn8_3.Click

        Dim frm As New frm8_3()
        frm.ShowDialog()
        frm.Dispose()

    End Sub

    Private Sub btn8_4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn8_4.Click

        Dim frm As New frm8_4()
        frm.ShowDialog()
        frm.Dispose()

    End Sub

    Private Sub btn8_5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn8_5.Click

        Dim frm As New frm8_5()
        frm.ShowDialog()
        frm.Dispose()

    End Sub

    Private Sub btn8_6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn8_6.Click

        Dim frm As New frm8_6()
        frm.ShowDialog()
        frm.Dispose()

    End Sub

    Private Sub btn8_7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn8_7.Click

        Dim frm As New frm8_7()
        frm.ShowDialog()
        frm.Dispose()

    End Sub

    Private Sub btn8_8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn8_8.Click

        Dim frm As New frm8_8()
        frm.ShowDialog()
        frm.Dispose()

    End Sub

    Private Sub btn8_9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn8_9.Click

        Dim frm As New frm8_9()
        frm.ShowDialog()
        frm.Dispose()

    End Sub

    Private Sub btn8_10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn8_10.Click

        Dim frm As New frm8_10()
        frm.ShowDialog()
        frm.Dispose()

    End Sub

    Private Sub btn8_11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn8_11.Click

        Dim frm As New frm8_11()
        frm.ShowDialog()
        frm.Dispose()

    End Sub

    Private Sub btn8_12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn8_12.Click

        Dim frm As New frm8_12()
        frm.ShowDialog()
        frm.Dispose()

    End Sub

    Private Sub btn8_13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn8_13.Click

        Dim frm As New frm8_13()
        frm.ShowDialog()
        frm.Dispose()

    End Sub

    Private Sub btn8_14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn8_14.Click

        Dim frm As New frm8_14()
        frm.ShowDialog()
        frm.Dispose()

    End Sub

    Private Sub btn8_15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn8_15.Click

        Dim frm As New frm8_15()
        frm.ShowDialog()
        frm.Dispose()

    End Sub

    ''' <summary>
    ''' Adding another button means copying this pattern and wiring it with its own Handles clause.
    ''' </summary>
    Private Sub btn8_16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn8_16.Click

        Dim frm As New frm8_16()
        frm.ShowDialog()
        ' Without this call, each closed dialog would keep its window resources until garbage
        ' collection.
        frm.Dispose()

    End Sub

End Class
