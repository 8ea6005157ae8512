''' <summary>
''' One shared handler for four radio buttons sets TabControl1's tab alignment from whichever button
''' is checked, reading their state rather than the sender; Right is the fallback when Top, Bottom
''' and Left are all unchecked.
''' </summary>
Public Class frm10_12

    Private Sub rdoTabAlignment_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoTop.CheckedChanged, rdoLeft.CheckedChanged, rdoRight.CheckedChanged, rdoBottom.CheckedChanged
        If Me.rdoTop.Checked Then
            Me.TabControl1.Alignment = TabAlignment.Top
        ElseIf Me.rdoBottom.Checked Then
            Me.TabControl1.Alignment = TabAlignment.Bottom
        ElseIf Me.rdoLeft.Checked Then
            Me.TabControl1.Alignment = TabAlignment.Left
        Else
            Me.TabControl1.Alignment = TabAlignment.Right
        End If
    End Sub

End Class
