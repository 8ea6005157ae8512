''' <summary>
''' Each of the six button handlers opens its matching form as a modal dialog, waits until the user
''' closes it, then disposes it, so every click builds a fresh form and nothing carries over between
''' clicks.
''' </summary>
Public Class frmMain

    Private Sub btn12_1_Click(
    ByVal sender As System.Object, _
    ByVal e As System.EventArgs) _
    Handles btn12_1.Click

        Dim frm12_1 As New frm12_1
        ' ShowDialog blocks this handler until the dialog closes, so the Dispose below runs only
        ' after the user is done.
        frm12_1.ShowDialog()
        ' A form shown with ShowDialog is hidden rather than disposed on close, so its resources
        ' are released explicitly here.
        frm12_1.Dispose()
    End Sub


    Private Sub btn12_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn12_2.Click
        ' Same create, show modally, then dispose sequence as above.
        Dim frm12_2 As New frm12_2
        frm12_2.ShowDialog()
        frm12_2.Dispose()
    End Sub

    Private Sub btn12_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn12_3.Click
        Dim frm12_3 As New frm12_3
        frm12_3.ShowDialog()
        frm12_3.Dispose()
    End Sub

    Private Sub btn12_4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn12_4.Click
        Dim frm12_4 As New frm12_4
        frm12_4.ShowDialog()
        frm12_4.Dispose()
    End Sub

    Private Sub btn12_5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn12_5.Click
        Dim frm12_5 As New frm12_5
        frm12_5.ShowDialog()
        frm12_5.Dispose()
    End Sub

    Private Sub btn12_6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn12_6.Click
        Dim frm12_6 As New frm12_6
        frm12_6.ShowDialog()
        frm12_6.Dispose()
    End Sub
End Class
