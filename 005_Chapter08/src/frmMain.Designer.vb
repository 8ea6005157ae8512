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
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.btn8_16 = New System.Windows.Forms.Button
        Me.btn8_15 = New System.Windows.Forms.Button
        Me.btn8_14 = New System.Windows.Forms.Button
        Me.btn8_13 = New System.Windows.Forms.Button
        Me.btn8_12 = New System.Windows.Forms.Button
        Me.btn8_11 = New System.Windows.Forms.Button
        Me.btn8_10 = New System.Windows.Forms.Button
        Me.btn8_9 = New System.Windows.Forms.Button
        Me.btn8_8 = New System.Windows.Forms.Button
        Me.btn8_7 = New System.Windows.Forms.Button
        Me.btn8_6 = New System.Windows.Forms.Button
        Me.btn8_5 = New System.Windows.Forms.Button
        Me.btn8_4 = New System.Windows.Forms.Button
        Me.btn8_3 = New System.Windows.Forms.Button
        Me.btn8_2 = New System.Windows.Forms.Button
        Me.btn8_1 = New System.Windows.Forms.Button
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.btn8_16)
        Me.Panel1.Controls.Add(Me.btn8_15)
        Me.Panel1.Controls.Add(Me.btn8_14)
        Me.Panel1.Controls.Add(Me.btn8_13)
        Me.Panel1.Controls.Add(Me.btn8_12)
        Me.Panel1.Controls.Add(Me.btn8_11)
        Me.Panel1.Controls.Add(Me.btn8_10)
        Me.Panel1.Controls.Add(Me.btn8_9)
        Me.Panel1.Controls.Add(Me.btn8_8)
        Me.Panel1.Controls.Add(Me.btn8_7)
        Me.Panel1.Controls.Add(Me.btn8_6)
        Me.Panel1.Controls.Add(Me.btn8_5)
        Me.Panel1.Controls.Add(Me.btn8_4)
        Me.Panel1.Controls.Add(Me.btn8_3)
        Me.Panel1.Controls.Add(Me.btn8_2)
        Me.Panel1.Controls.Add(Me.btn8_1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(284, 262)
        Me.Panel1.TabIndex = 2
        '
        'btn8_16
        '
        Me.btn8_16.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn8_16.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn8_16.Location = New System.Drawing.Point(0, 510)
        Me.btn8_16.Name = "btn8_16"
        Me.btn8_16.Size = New System.Drawing.Size(267, 34)
        Me.btn8_16.TabIndex = 15
        Me.btn8_16.Text = "8-16"
        Me.btn8_16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn8_16.UseVisualStyleBackColor = True
        '
        'btn8_15
        '
        Me.btn8_15.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn8_15.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn8_15.Location = New System.Drawing.Point(0, 476)
        Me.btn8_15.Name = "btn8_15"
        Me.btn8_15.Size = New System.Drawing.Size(267, 34)
        Me.btn8_15.TabIndex = 14
        Me.btn8_15.Text = "8-15"
        Me.btn8_15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn8_15.UseVisualStyleBackColor = True
        '
        'btn8_14
        '
        Me.btn8_14.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn8_14.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn8_14.Location = New System.Drawing.Point(0, 442)
        Me.btn8_14.Name = "btn8_14"
        Me.btn8_14.Size = New System.Drawing.Size(267, 34)
        Me.btn8_14.TabIndex = 13
        Me.btn8_14.Text = "8-14"
        Me.btn8_14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn8_14.UseVisualStyleBackColor = True
        '
        'btn8_13
        '
        Me.btn8_13.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn8_13.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn8_13.Location = New System.Drawing.Point(0, 408)
        Me.btn8_13.Name = "btn8_13"
        Me.btn8_13.Size = New System.Drawing.Size(267, 34)
        Me.btn8_13.TabIndex = 12
        Me.btn8_13.Text = "8-13"
        Me.btn8_13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn8_13.UseVisualStyleBackColor = True
        '
        'btn8_12
        '
        Me.btn8_12.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn8_12.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn8_12.Location = New System.Drawing.Point(0, 374)
        Me.btn8_12.Name = "btn8_12"
        Me.btn8_12.Size = New System.Drawing.Size(267, 34)
        Me.btn8_12.TabIndex = 11
        Me.btn8_12.Text = "8-12"
        Me.btn8_12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn8_12.UseVisualStyleBackColor = True
        '
        'btn8_11
        '
        Me.btn8_11.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn8_11.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn8_11.Location = New System.Drawing.Point(0, 340)
        Me.btn8_11.Name = "btn8_11"
        Me.btn8_11.Size = New System.Drawing.Size(267, 34)
        Me.btn8_11.TabIndex = 10
        Me.btn8_11.Text = "8-11"
        Me.btn8_11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn8_11.UseVisualStyleBackColor = True
        '
        'btn8_10
        '
        Me.btn8_10.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn8_10.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn8_10.Location = New System.Drawing.Point(0, 306)
        Me.btn8_10.Name = "btn8_10"
        Me.btn8_10.Size = New System.Drawing.Size(267, 34)
        Me.btn8_10.TabIndex = 9
        Me.btn8_10.Text = "8-10"
        Me.btn8_10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn8_10.UseVisualStyleBackColor = True
        '
        'btn8_9
        '
        Me.btn8_9.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn8_9.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn8_9.Location = New System.Drawing.Point(0, 272)
        Me.btn8_9.Name = "btn8_9"
        Me.btn8_9.Size = New System.Drawing.Size(267, 34)
        Me.btn8_9.TabIndex = 8
        Me.btn8_9.Text = "8-9"
        Me.btn8_9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn8_9.UseVisualStyleBackColor = True
        '
        'btn8_8
        '
        Me.btn8_8.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn8_8.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn8_8.Location = New System.Drawing.Point(0, 238)
        Me.btn8_8.Name = "btn8_8"
        Me.btn8_8.Size = New System.Drawing.Size(267, 34)
        Me.btn8_8.TabIndex = 7
        Me.btn8_8.Text = "8-8"
        Me.btn8_8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn8_8.UseVisualStyleBackColor = True
        '
        'btn8_7
        '
        Me.btn8_7.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn8_7.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn8_7.Location = New System.Drawing.Point(0, 204)
        Me.btn8_7.Name = "btn8_7"
        Me.btn8_7.Size = New System.Drawing.Size(267, 34)
        Me.btn8_7.TabIndex = 6
        Me.btn8_7.Text = "8-7"
        Me.btn8_7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn8_7.UseVisualStyleBackColor = True
        '
        'btn8_6
        '
        Me.btn8_6.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn8_6.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn8_6.Location = New System.Drawing.Point(0, 170)
        Me.btn8_6.Name = "btn8_6"
        Me.btn8_6.Size = New System.Drawing.Size(267, 34)
        Me.btn8_6.TabIndex = 5
        Me.btn8_6.Text = "8-6"
        Me.btn8_6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn8_6.UseVisualStyleBackColor = True
        '
        'btn8_5
        '
        Me.btn8_5.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn8_5.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn8_5.Location = New System.Drawing.Point(0, 136)
        Me.btn8_5.Name = "btn8_5"
        Me.btn8_5.Size = New System.Drawing.Size(267, 34)
        Me.btn8_5.TabIndex = 4
        Me.btn8_5.Text = "8-5"
        Me.btn8_5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn8_5.UseVisualStyleBackColor = True
        '
        'btn8_4
        '
        Me.btn8_4.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn8_4.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn8_4.Location = New System.Drawing.Point(0, 102)
        Me.btn8_4.Name = "btn8_4"
        Me.btn8_4.Size = New System.Drawing.Size(267, 34)
        Me.btn8_4.TabIndex = 3
        Me.btn8_4.Text = "8-4"
        Me.btn8_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn8_4.UseVisualStyleBackColor = True
        '
        'btn8_3
        '
        Me.btn8_3.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn8_3.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn8_3.Location = New System.Drawing.Point(0, 68)
        Me.btn8_3.Name = "btn8_3"
        Me.btn8_3.Size = New System.Drawing.Size(267, 34)
        Me.btn8_3.TabIndex = 2
        Me.btn8_3.Text = "8-3"
        Me.btn8_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn8_3.UseVisualStyleBackColor = True
        '
        'btn8_2
        '
        Me.btn8_2.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn8_2.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn8_2.Location = New System.Drawing.Point(0, 34)
        Me.btn8_2.Name = "btn8_2"
        Me.btn8_2.Size = New System.Drawing.Size(267, 34)
        Me.btn8_2.TabIndex = 1
        Me.btn8_2.Text = "8-2"
        Me.btn8_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn8_2.UseVisualStyleBackColor = True
        '
        'btn8_1
        '
        Me.btn8_1.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn8_1.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn8_1.Location = New System.Drawing.Point(0, 0)
        Me.btn8_1.Name = "btn8_1"
        Me.btn8_1.Size = New System.Drawing.Size(267, 34)
        Me.btn8_1.TabIndex = 0
        Me.btn8_1.Text = "8-1"
        Me.btn8_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn8_1.UseVisualStyleBackColor = True
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 262)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btn8_14 As System.Windows.Forms.Button
    Friend WithEvents btn8_13 As System.Windows.Forms.Button
    Friend WithEvents btn8_12 As System.Windows.Forms.Button
    Friend WithEvents btn8_11 As System.Windows.Forms.Button
    Friend WithEvents btn8_10 As System.Windows.Forms.Button
    Friend WithEvents btn8_9 As System.Windows.Forms.Button
    Friend WithEvents btn8_8 As System.Windows.Forms.Button
    Friend WithEvents btn8_7 As System.Windows.Forms.Button
    Friend WithEvents btn8_6 As System.Windows.Forms.Button
    Friend WithEvents btn8_5 As System.Windows.Forms.Button
    Friend WithEvents btn8_4 As System.Windows.Forms.Button
    Friend WithEvents btn8_3 As System.Windows.Forms.Button
    Friend WithEvents btn8_2 As System.Windows.Forms.Button
    Friend WithEvents btn8_1 As System.Windows.Forms.Button
    Friend WithEvents btn8_16 As System.Windows.Forms.Button
    Friend WithEvents btn8_15 As System.Windows.Forms.Button

End Class
