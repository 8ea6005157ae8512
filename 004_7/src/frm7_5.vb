''' <summary>
''' Loads an image from a fixed path, zoomed to fit the picture box, and lets a button clear it.
''' </summary>
Public Class frm7_5

    Private Sub frm7_5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'サイズを調整
        PictureBox1.SizeMode = PictureBoxSizeMode.Zoom
        'イメージの表示
        PictureBox1.Image = Image.FromFile("C:\Work\Flower.jpg")
    End Sub

    Private Sub btnImageClear_Click(sender As System.Object, e As System.EventArgs) Handles btnImageClear.Click
        'イメージをnullにする
        Dim oldImage As Image = PictureBox1.Image
        PictureBox1.Image = Nothing
        ' The image is disposed only after it is detached, and ?. skips disposal when no image is
        ' shown.
        oldImage?.Dispose()
    End Sub
End Class
