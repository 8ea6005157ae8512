''' <summary>
''' A checkbox switches TabControl1 between fixed-size tabs of 180 by 30 pixels and normal sizing;
''' unchecking it does not reset ItemSize.
''' </summary>
Public Class frm10_13

    Private Sub chkFixedSize_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkFixedSize.CheckedChanged
        If Me.chkFixedSize.Checked Then
            TabControl1.SizeMode = TabSizeMode.Fixed
            TabControl1.ItemSize = New Size(180, 30)
        Else
            TabControl1.SizeMode = TabSizeMode.Normal
        End If
    End Sub
End Class
