''' <summary>
''' Form whose load handler is empty, so it does nothing at startup.
''' </summary>
Public Class frm7_7

    Private Sub frm7_7_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
