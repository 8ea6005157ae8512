<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm7_1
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.rdoNormal = New System.Windows.Forms.RadioButton()
        Me.rdoStretchImage = New System.Windows.Forms.RadioButton()
        Me.rdoAutoSize = New System.Windows.Forms.RadioButton()
        Me.rdoCenterImage = New System.Windows.Forms.RadioButton()
        Me.rdoZoom = New System.Windows.Forms.RadioButton()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.rdoZoom)
        Me.GroupBox1.Controls.Add(Me.rdoCenterImage)
        Me.GroupBox1.Controls.Add(Me.rdoAutoSize)
        Me.GroupBox1.Controls.Add(Me.rdoStretchImage)
        Me.GroupBox1.Controls.Add(Me.rdoNormal)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(350, 100)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "SizeMode"
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(12, 118)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(350, 350)
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'rdoNormal
        '
        Me.rdoNormal.AutoSize = True
        Me.rdoNormal.Checked = True
        Me.rdoNormal.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdoNormal.Location = New System.Drawing.Point(6, 64)
        Me.rdoNormal.Name = "rdoNormal"
        Me.rdoNormal.Size = New System.Drawing.Size(85, 28)
        Me.rdoNormal.TabIndex = 0
        Me.rdoNormal.TabStop = True
        Me.rdoNormal.Text = "Normal"
        Me.rdoNormal.UseVisualStyleBackColor = True
        '
        'rdoStretchImage
        '
        Me.rdoStretchImage.AutoSize = True
        Me.rdoStretchImage.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdoStretchImage.Location = New System.Drawing.Point(108, 64)
        Me.rdoStretchImage.Name = "rdoStretchImage"
        Me.rdoStretchImage.Size = New System.Drawing.Size(133, 28)
        Me.rdoStretchImage.TabIndex = 1
        Me.rdoStretchImage.Text = "StretchImage"
        Me.rdoStretchImage.UseVisualStyleBackColor = True
        '
        'rdoAutoSize
        '
        Me.rdoAutoSize.AutoSize = True
        Me.rdoAutoSize.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdoAutoSize.Location = New System.Drawing.Point(6, 30)
        Me.rdoAutoSize.Name = "rdoAutoSize"
        Me.rdoAutoSize.Size = New System.Drawing.Size(96, 28)
        Me.rdoAutoSize.TabIndex = 2
        Me.rdoAutoSize.Text = "AutoSize"
        Me.rdoAutoSize.UseVisualStyleBackColor = True
        '
        'rdoCenterImage
        '
        Me.rdoCenterImage.AutoSize = True
        Me.rdoCenterImage.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdoCenterImage.Location = New System.Drawing.Point(108, 30)
        Me.rdoCenterImage.Name = "rdoCenterImage"
        Me.rdoCenterImage.Size = New System.Drawing.Size(129, 28)
        Me.rdoCenterImage.TabIndex = 3
        Me.rdoCenterImage.Text = "CenterImage"
        Me.rdoCenterImage.UseVisualStyleBackColor = True
        '
        'rdoZoom
        '
        Me.rdoZoom.AutoSize = True
        Me.rdoZoom.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdoZoom.Location = New System.Drawing.Point(247, 64)
        Me.rdoZoom.Name = "rdoZoom"
        Me.rdoZoom.Size = New System.Drawing.Size(73, 28)
        Me.rdoZoom.TabIndex = 4
        Me.rdoZoom.Text = "Zoom"
        Me.rdoZoom.UseVisualStyleBackColor = True
        '
        'frm7_1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(11.0!, 24.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(379, 485)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Margin = New System.Windows.Forms.Padding(6)
        Me.Name = "frm7_1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents rdoCenterImage As System.Windows.Forms.RadioButton
    Friend WithEvents rdoAutoSize As System.Windows.Forms.RadioButton
    Friend WithEvents rdoStretchImage As System.Windows.Forms.RadioButton
    Friend WithEvents rdoNormal As System.Windows.Forms.RadioButton
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents rdoZoom As System.Windows.Forms.RadioButton

End Class
