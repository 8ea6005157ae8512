<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm7_6
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm7_6))
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.ImageList2 = New System.Windows.Forms.ImageList(Me.components)
        Me.rdoLargeIcon = New System.Windows.Forms.RadioButton()
        Me.rdoDetails = New System.Windows.Forms.RadioButton()
        Me.SuspendLayout()
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "vb_small.png")
        Me.ImageList1.Images.SetKeyName(1, "cs_small.png")
        Me.ImageList1.Images.SetKeyName(2, "fs_small.png")
        '
        'ListView1
        '
        Me.ListView1.Location = New System.Drawing.Point(12, 41)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(260, 209)
        Me.ListView1.TabIndex = 0
        Me.ListView1.UseCompatibleStateImageBehavior = False
        '
        'ImageList2
        '
        Me.ImageList2.ImageStream = CType(resources.GetObject("ImageList2.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList2.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList2.Images.SetKeyName(0, "vb.png")
        Me.ImageList2.Images.SetKeyName(1, "cs.png")
        Me.ImageList2.Images.SetKeyName(2, "fs.png")
        '
        'rdoLargeIcon
        '
        Me.rdoLargeIcon.AutoSize = True
        Me.rdoLargeIcon.Location = New System.Drawing.Point(12, 7)
        Me.rdoLargeIcon.Name = "rdoLargeIcon"
        Me.rdoLargeIcon.Size = New System.Drawing.Size(115, 28)
        Me.rdoLargeIcon.TabIndex = 1
        Me.rdoLargeIcon.TabStop = True
        Me.rdoLargeIcon.Text = "LargeIcon"
        Me.rdoLargeIcon.UseVisualStyleBackColor = True
        '
        'rdoDetails
        '
        Me.rdoDetails.AutoSize = True
        Me.rdoDetails.Location = New System.Drawing.Point(133, 7)
        Me.rdoDetails.Name = "rdoDetails"
        Me.rdoDetails.Size = New System.Drawing.Size(87, 28)
        Me.rdoDetails.TabIndex = 2
        Me.rdoDetails.TabStop = True
        Me.rdoDetails.Text = "Details"
        Me.rdoDetails.UseVisualStyleBackColor = True
        '
        'frm7_6
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(11.0!, 24.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 262)
        Me.Controls.Add(Me.rdoDetails)
        Me.Controls.Add(Me.rdoLargeIcon)
        Me.Controls.Add(Me.ListView1)
        Me.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Margin = New System.Windows.Forms.Padding(6)
        Me.Name = "frm7_6"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents ImageList2 As System.Windows.Forms.ImageList
    Friend WithEvents rdoLargeIcon As System.Windows.Forms.RadioButton
    Friend WithEvents rdoDetails As System.Windows.Forms.RadioButton
End Class
