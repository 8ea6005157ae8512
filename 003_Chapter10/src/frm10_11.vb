''' <summary>
''' Lets the checkbox switch the tab control between single-row and wrapping tab headers.
''' </summary>
Public Class frm10_11

    Private Sub chkMultiline_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkMultiline.CheckedChanged
        ' Runs on every toggle, so the tab control always mirrors the checkbox.
        TabControl1.Multiline = chkMultiline.Checked
    End Sub
End Class
