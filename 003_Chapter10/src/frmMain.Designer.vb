<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btn10_16 = New System.Windows.Forms.Button()
        Me.btn10_15 = New System.Windows.Forms.Button()
        Me.btn10_14 = New System.Windows.Forms.Button()
        Me.btn10_13 = New System.Windows.Forms.Button()
        Me.btn10_12 = New System.Windows.Forms.Button()
        Me.btn10_11 = New System.Windows.Forms.Button()
        Me.btn10_10 = New System.Windows.Forms.Button()
        Me.btn10_9 = New System.Windows.Forms.Button()
        Me.btn10_8 = New System.Windows.Forms.Button()
        Me.btn10_7 = New System.Windows.Forms.Button()
        Me.btn10_6 = New System.Windows.Forms.Button()
        Me.btn10_5 = New System.Windows.Forms.Button()
        Me.btn10_4 = New System.Windows.Forms.Button()
        Me.btn10_3 = New System.Windows.Forms.Button()
        Me.btn10_2 = New System.Windows.Forms.Button()
        Me.btn10_1 = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.btn10_16)
        Me.Panel1.Controls.Add(Me.btn10_15)
        Me.Panel1.Controls.Add(Me.btn10_14)
        Me.Panel1.Controls.Add(Me.btn10_13)
        Me.Panel1.Controls.Add(Me.btn10_12)
        Me.Panel1.Controls.Add(Me.btn10_11)
        Me.Panel1.Controls.Add(Me.btn10_10)
        Me.Panel1.Controls.Add(Me.btn10_9)
        Me.Panel1.Controls.Add(Me.btn10_8)
        Me.Panel1.Controls.Add(Me.btn10_7)
        Me.Panel1.Controls.Add(Me.btn10_6)
        Me.Panel1.Controls.Add(Me.btn10_5)
        Me.Panel1.Controls.Add(Me.btn10_4)
        Me.Panel1.Controls.Add(Me.btn10_3)
        Me.Panel1.Controls.Add(Me.btn10_2)
        Me.Panel1.Controls.Add(Me.btn10_1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(284, 262)
        Me.Panel1.TabIndex = 0
        '
        'btn10_16
        '
        Me.btn10_16.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn10_16.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn10_16.Location = New System.Drawing.Point(0, 510)
        Me.btn10_16.Name = "btn10_16"
        Me.btn10_16.Size = New System.Drawing.Size(267, 34)
        Me.btn10_16.TabIndex = 17
        Me.btn10_16.Text = "10-16"
        Me.btn10_16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn10_16.UseVisualStyleBackColor = True
        '
        'btn10_15
        '
        Me.btn10_15.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn10_15.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn10_15.Location = New System.Drawing.Point(0, 476)
        Me.btn10_15.Name = "btn10_15"
        Me.btn10_15.Size = New System.Drawing.Size(267, 34)
        Me.btn10_15.TabIndex = 16
        Me.btn10_15.Text = "10-15"
        Me.btn10_15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn10_15.UseVisualStyleBackColor = True
        '
        'btn10_14
        '
        Me.btn10_14.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn10_14.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn10_14.Location = New System.Drawing.Point(0, 442)
        Me.btn10_14.Name = "btn10_14"
        Me.btn10_14.Size = New System.Drawing.Size(267, 34)
        Me.btn10_14.TabIndex = 15
        Me.btn10_14.Text = "10-14"
        Me.btn10_14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn10_14.UseVisualStyleBackColor = True
        '
        'btn10_13
        '
        Me.btn10_13.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn10_13.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn10_13.Location = New System.Drawing.Point(0, 408)
        Me.btn10_13.Name = "btn10_13"
        Me.btn10_13.Size = New System.Drawing.Size(267, 34)
        Me.btn10_13.TabIndex = 14
        Me.btn10_13.Text = "10-13"
        Me.btn10_13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn10_13.UseVisualStyleBackColor = True
        '
        'btn10_12
        '
        Me.btn10_12.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn10_12.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn10_12.Location = New System.Drawing.Point(0, 374)
        Me.btn10_12.Name = "btn10_12"
        Me.btn10_12.Size = New System.Drawing.Size(267, 34)
        Me.btn10_12.TabIndex = 13
        Me.btn10_12.Text = "10-12"
        Me.btn10_12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn10_12.UseVisualStyleBackColor = True
        '
        'btn10_11
        '
        Me.btn10_11.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn10_11.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn10_11.Location = New System.Drawing.Point(0, 340)
        Me.btn10_11.Name = "btn10_11"
        Me.btn10_11.Size = New System.Drawing.Size(267, 34)
        Me.btn10_11.TabIndex = 12
        Me.btn10_11.Text = "10-11"
        Me.btn10_11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn10_11.UseVisualStyleBackColor = True
        '
        'btn10_10
        '
        Me.btn10_10.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn10_10.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn10_10.Location = New System.Drawing.Point(0, 306)
        Me.btn10_10.Name = "btn10_10"
        Me.btn10_10.Size = New System.Drawing.Size(267, 34)
        Me.btn10_10.TabIndex = 11
        Me.btn10_10.Text = "10-10"
        Me.btn10_10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn10_10.UseVisualStyleBackColor = True
        '
        'btn10_9
        '
        Me.btn10_9.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn10_9.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn10_9.Location = New System.Drawing.Point(0, 272)
        Me.btn10_9.Name = "btn10_9"
        Me.btn10_9.Size = New System.Drawing.Size(267, 34)
        Me.btn10_9.TabIndex = 10
        Me.btn10_9.Text = "10-9"
        Me.btn10_9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn10_9.UseVisualStyleBackColor = True
        '
        'btn10_8
        '
        Me.btn10_8.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn10_8.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn10_8.Location = New System.Drawing.Point(0, 238)
        Me.btn10_8.Name = "btn10_8"
        Me.btn10_8.Size = New System.Drawing.Size(267, 34)
        Me.btn10_8.TabIndex = 9
        Me.btn10_8.Text = "10-8"
        Me.btn10_8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn10_8.UseVisualStyleBackColor = True
        '
        'btn10_7
        '
        Me.btn10_7.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn10_7.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn10_7.Location = New System.Drawing.Point(0, 204)
        Me.btn10_7.Name = "btn10_7"
        Me.btn10_7.Size = New System.Drawing.Size(267, 34)
        Me.btn10_7.TabIndex = 8
        Me.btn10_7.Text = "10-7"
        Me.btn10_7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn10_7.UseVisualStyleBackColor = True
        '
        'btn10_6
        '
        Me.btn10_6.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn10_6.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn10_6.Location = New System.Drawing.Point(0, 170)
        Me.btn10_6.Name = "btn10_6"
        Me.btn10_6.Size = New System.Drawing.Size(267, 34)
        Me.btn10_6.TabIndex = 7
        Me.btn10_6.Text = "10-6"
        Me.btn10_6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn10_6.UseVisualStyleBackColor = True
        '
        'btn10_5
        '
        Me.btn10_5.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn10_5.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn10_5.Location = New System.Drawing.Point(0, 136)
        Me.btn10_5.Name = "btn10_5"
        Me.btn10_5.Size = New System.Drawing.Size(267, 34)
        Me.btn10_5.TabIndex = 6
        Me.btn10_5.Text = "10-5"
        Me.btn10_5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn10_5.UseVisualStyleBackColor = True
        '
        'btn10_4
        '
        Me.btn10_4.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn10_4.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn10_4.Location = New System.Drawing.Point(0, 102)
        Me.btn10_4.Name = "btn10_4"
        Me.btn10_4.Size = New System.Drawing.Size(267, 34)
        Me.btn10_4.TabIndex = 5
        Me.btn10_4.Text = "10-4"
        Me.btn10_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn10_4.UseVisualStyleBackColor = True
        '
        'btn10_3
        '
        Me.btn10_3.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn10_3.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn10_3.Location = New System.Drawing.Point(0, 68)
        Me.btn10_3.Name = "btn10_3"
        Me.btn10_3.Size = New System.Drawing.Size(267, 34)
        Me.btn10_3.TabIndex = 4
        Me.btn10_3.Text = "10-3"
        Me.btn10_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn10_3.UseVisualStyleBackColor = True
        '
        'btn10_2
        '
        Me.btn10_2.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn10_2.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn10_2.Location = New System.Drawing.Point(0, 34)
        Me.btn10_2.Name = "btn10_2"
        Me.btn10_2.Size = New System.Drawing.Size(267, 34)
        Me.btn10_2.TabIndex = 3
        Me.btn10_2.Text = "10-2"
        Me.btn10_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn10_2.UseVisualStyleBackColor = True
        '
        'btn10_1
        '
        Me.btn10_1.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn10_1.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn10_1.Location = New System.Drawing.Point(0, 0)
        Me.btn10_1.Name = "btn10_1"
        Me.btn10_1.Size = New System.Drawing.Size(267, 34)
        Me.btn10_1.TabIndex = 2
        Me.btn10_1.Text = "10-1"
        Me.btn10_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn10_1.UseVisualStyleBackColor = True
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(11.0!, 24.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 262)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Margin = New System.Windows.Forms.Padding(6)
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btn10_16 As System.Windows.Forms.Button
    Friend WithEvents btn10_15 As System.Windows.Forms.Button
    Friend WithEvents btn10_14 As System.Windows.Forms.Button
    Friend WithEvents btn10_13 As System.Windows.Forms.Button
    Friend WithEvents btn10_12 As System.Windows.Forms.Button
    Friend WithEvents btn10_11 As System.Windows.Forms.Button
    Friend WithEvents btn10_10 As System.Windows.Forms.Button
    Friend WithEvents btn10_9 As System.Windows.Forms.Button
    Friend WithEvents btn10_8 As System.Windows.Forms.Button
    Friend WithEvents btn10_7 As System.Windows.Forms.Button
    Friend WithEvents btn10_6 As System.Windows.Forms.Button
    Friend WithEvents btn10_5 As System.Windows.Forms.Button
    Friend WithEvents btn10_4 As System.Windows.Forms.Button
    Friend WithEvents btn10_3 As System.Windows.Forms.Button
    Friend WithEvents btn10_2 As System.Windows.Forms.Button
    Friend WithEvents btn10_1 As System.Windows.Forms.Button

End Class
