''' <summary>
''' Loads a fixed image file into PictureBox1 when the form opens. Five radio buttons share one
''' handler that sets the picture box's SizeMode, choosing the mode from the caption text of the
''' button that raised the event.
''' </summary>
Public Class frm7_1

    Private Sub frm7_1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Image.FromFile throws if this path does not exist, which stops the rest of the load
        ' handler.
        PictureBox1.Image = Image.FromFile("C:\Work\Flower.png")
    End Sub

    Private Sub rdoSizeMode_CheckedChanged(sender As Object, e As EventArgs) Handles rdoNormal.CheckedChanged, rdoStretchImage.CheckedChanged, rdoAutoSize.CheckedChanged, rdoCenterImage.CheckedChanged, rdoZoom.CheckedChanged
        ' The mode is chosen by matching the caption text, so a button whose Text differs from
        ' these five strings leaves SizeMode unchanged.
        Select Case CType(sender, RadioButton).Text
            Case "AutoSize"
                PictureBox1.SizeMode = PictureBoxSizeMode.AutoSize
            Case "CenterImage"
                PictureBox1.SizeMode = PictureBoxSizeMode.CenterImage
            Case "Normal"
                PictureBox1.SizeMode = PictureBoxSizeMode.Normal
            Case "StretchImage"
                PictureBox1.SizeMode = PictureBoxSizeMode.StretchImage
            Case "Zoom"
                PictureBox1.SizeMode = PictureBoxSizeMode.Zoom
        End Select
    End Sub
End Class
