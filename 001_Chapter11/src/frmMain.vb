''' <summary>
''' Each handler opens its sample with ShowDialog, which blocks this window until the sample closes,
''' so only one sample is open at a time. A new entry needs a button in Panel1 and a handler with a
''' matching Handles clause.
''' </summary>
Public Class frmMain

    '11.1
    Private Sub btn11_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn11_1.Click
        ' A new instance is made on every click, so each sample starts fresh each time it opens.
        Dim s As New frm11_1
        ' ShowDialog's DialogResult is discarded, so it makes no difference here whether the
        ' sample closes through OK, Cancel or its close box.
        s.ShowDialog()
        ' A form opened with ShowDialog is only hidden when it closes, not disposed, so this call
        ' is what releases its window handle and controls rather than leaving them to garbage
        ' collection.
        s.Dispose()
    End Sub

    '11.2
    Private Sub btn11_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn11_2.Click
        ' Each sample is its own form type, so renaming or deleting one breaks its handler at
        ' compile time, not at run time.
        Dim s As New frm11_2
        s.ShowDialog()
        s.Dispose()
    End Sub

    '11.3
    Private Sub btn11_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn11_3.Click
        Dim s As New frm11_3
        s.ShowDialog()
        s.Dispose()
    End Sub

    '11.4
    Private Sub btn11_4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn11_4.Click
        Dim s As New frm11_4
        s.ShowDialog()
        s.Dispose()
    End Sub

    '11.5
    Private Sub btn11_5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn11_5.Click
        Dim s As New frm11_5
        s.ShowDialog()
        s.Dispose()
    End Sub


    '11.6
    Private Sub btn11_6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn11_6.Click
        Dim s As New frm11_6
        ' Because ShowDialog returns only after the sample closes, the Dispose below cannot reach
        ' a form that is still open.
        s.ShowDialog()
        ' Moving Dispose above ShowDialog would make the show call fail on an already disposed
        ' form, so this order must be kept.
        s.Dispose()
    End Sub


    '11.7
    Private Sub btn11_7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn11_7.Click
        Dim s As New frm11_7
        s.ShowDialog()
        s.Dispose()
    End Sub


    '11.8
    Private Sub btn11_8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn11_8.Click
        Dim s As New frm11_8
        s.ShowDialog()
        s.Dispose()
    End Sub


    '11.9
    Private Sub btn11_9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn11_9.Click
        Dim s As New frm11_9
        s.ShowDialog()
        s.Dispose()
    End Sub

    '11.10
    Private Sub btn11_10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn11_10.Click
        Dim s As New frm11_10
        ' A copied handler must change both the form type and the Handles target, or its button
        ' opens the wrong sample or stays unwired.
        s.ShowDialog()
        s.Dispose()
    End Sub


    '11.11
    Private Sub btn11_11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn11_11.Click
        Dim s As New frm11_11
        s.ShowDialog()
        s.Dispose()
    End Sub

    '11.12
    Private Sub btn11_12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn11_12.Click
        Dim s As New frm11_12
        s.ShowDialog()
        s.Dispose()
    End Sub

    '11.13
    Private Sub btn11_13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn11_13.Click
        Dim s As New frm11_13
        s.ShowDialog()
        s.Dispose()
    End Sub

    '11.14
    Private Sub btn11_14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn11_14.Click
        Dim s As New frm11_14
        s.ShowDialog()
        s.Dispose()
    End Sub

    '11.15
    Private Sub btn11_15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn11_15.Click
        Dim s As New frm11_15
        s.ShowDialog()
        s.Dispose()
    End Sub


    '11.16
    Private Sub btn11_16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn11_16.Click
        ' The local s goes out of scope at End Sub, so no sample form is referenced between clicks
        ' and nothing carries over from one opening to the next.
        Dim s As New frm11_16
        s.ShowDialog()
        s.Dispose()
    End Sub


End Class
