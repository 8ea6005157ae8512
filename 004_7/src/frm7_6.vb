''' <summary>
''' Fills a list view with three rows of a name and a reading, each with an icon, and switches
''' between the detailed and large-icon views when either radio button changes.
''' </summary>
Public Class frm7_6

    Private Sub frm7_6_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ListView1.SmallImageList = ImageList1
        ListView1.LargeImageList = ImageList2

        'Columnの追加
        ListView1.Columns.Add("名称", 50, HorizontalAlignment.Left)
        ListView1.Columns.Add("読み", 150, HorizontalAlignment.Left)
        'ListViewItemを追加
        ListView1.Items.Add(New ListViewItem(New String() {"VB", "ぶいびー"}, 0))
        ListView1.Items.Add(New ListViewItem(New String() {"C#", "しーしゃーぷ"}, 1))
        ListView1.Items.Add(New ListViewItem(New String() {"F#", "えふしゃーぷ"}, 2))
    End Sub

    ''' <summary>
    ''' Both radio buttons share this handler, so the view follows the LargeIcon button's state.
    ''' </summary>
    Private Sub rdoView_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoDetails.CheckedChanged, rdoLargeIcon.CheckedChanged
        '"LargeIcon"がチェックされている場合
        If rdoLargeIcon.Checked Then
            'ListViewのViewをLargeIconにする
            ListView1.View = View.LargeIcon
        Else
            'ListViewのViewを詳細（Details）にする
            ListView1.View = View.Details
        End If
    End Sub
End Class
