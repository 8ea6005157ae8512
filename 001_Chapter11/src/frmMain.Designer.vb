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

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btn11_16 = New System.Windows.Forms.Button()
        Me.btn11_15 = New System.Windows.Forms.Button()
        Me.btn11_14 = New System.Windows.Forms.Button()
        Me.btn11_13 = New System.Windows.Forms.Button()
        Me.btn11_12 = New System.Windows.Forms.Button()
        Me.btn11_11 = New System.Windows.Forms.Button()
        Me.btn11_10 = New System.Windows.Forms.Button()
        Me.btn11_9 = New System.Windows.Forms.Button()
        Me.btn11_8 = New System.Windows.Forms.Button()
        Me.btn11_7 = New System.Windows.Forms.Button()
        Me.btn11_6 = New System.Windows.Forms.Button()
        Me.btn11_5 = New System.Windows.Forms.Button()
        Me.btn11_4 = New System.Windows.Forms.Button()
        Me.btn11_3 = New System.Windows.Forms.Button()
        Me.btn11_2 = New System.Windows.Forms.Button()
        Me.btn11_1 = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.btn11_16)
        Me.Panel1.Controls.Add(Me.btn11_15)
        Me.Panel1.Controls.Add(Me.btn11_14)
        Me.Panel1.Controls.Add(Me.btn11_13)
        Me.Panel1.Controls.Add(Me.btn11_12)
        Me.Panel1.Controls.Add(Me.btn11_11)
        Me.Panel1.Controls.Add(Me.btn11_10)
        Me.Panel1.Controls.Add(Me.btn11_9)
        Me.Panel1.Controls.Add(Me.btn11_8)
        Me.Panel1.Controls.Add(Me.btn11_7)
        Me.Panel1.Controls.Add(Me.btn11_6)
        Me.Panel1.Controls.Add(Me.btn11_5)
        Me.Panel1.Controls.Add(Me.btn11_4)
        Me.Panel1.Controls.Add(Me.btn11_3)
        Me.Panel1.Controls.Add(Me.btn11_2)
        Me.Panel1.Controls.Add(Me.btn11_1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(284, 262)
        Me.Panel1.TabIndex = 1
        '
        'btn11_16
        '
        Me.btn11_16.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn11_16.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn11_16.Location = New System.Drawing.Point(0, 510)
        Me.btn11_16.Name = "btn11_16"
        Me.btn11_16.Size = New System.Drawing.Size(267, 34)
        Me.btn11_16.TabIndex = 17
        Me.btn11_16.Text = "11-16"
        Me.btn11_16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn11_16.UseVisualStyleBackColor = True
        '
        'btn11_15
        '
        Me.btn11_15.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn11_15.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn11_15.Location = New System.Drawing.Point(0, 476)
        Me.btn11_15.Name = "btn11_15"
        Me.btn11_15.Size = New System.Drawing.Size(267, 34)
        Me.btn11_15.TabIndex = 16
        Me.btn11_15.Text = "11-15"
        Me.btn11_15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn11_15.UseVisualStyleBackColor = True
        '
        'btn11_14
        '
        Me.btn11_14.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn11_14.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn11_14.Location = New System.Drawing.Point(0, 442)
        Me.btn11_14.Name = "btn11_14"
        Me.btn11_14.Size = New System.Drawing.Size(267, 34)
        Me.btn11_14.TabIndex = 15
        Me.btn11_14.Text = "11-14"
        Me.btn11_14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn11_14.UseVisualStyleBackColor = True
        '
        'btn11_13
        '
        Me.btn11_13.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn11_13.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn11_13.Location = New System.Drawing.Point(0, 408)
        Me.btn11_13.Name = "btn11_13"
        Me.btn11_13.Size = New System.Drawing.Size(267, 34)
        Me.btn11_13.TabIndex = 14
        Me.btn11_13.Text = "11-13"
        Me.btn11_13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn11_13.UseVisualStyleBackColor = True
        '
        'btn11_12
        '
        Me.btn11_12.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn11_12.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn11_12.Location = New System.Drawing.Point(0, 374)
        Me.btn11_12.Name = "btn11_12"
        Me.btn11_12.Size = New System.Drawing.Size(267, 34)
        Me.btn11_12.TabIndex = 13
        Me.btn11_12.Text = "11-12"
        Me.btn11_12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn11_12.UseVisualStyleBackColor = True
        '
        'btn11_11
        '
        Me.btn11_11.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn11_11.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn11_11.Location = New System.Drawing.Point(0, 340)
        Me.btn11_11.Name = "btn11_11"
        Me.btn11_11.Size = New System.Drawing.Size(267, 34)
        Me.btn11_11.TabIndex = 12
        Me.btn11_11.Text = "11-11"
        Me.btn11_11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn11_11.UseVisualStyleBackColor = True
        '
        'btn11_10
        '
        Me.btn11_10.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn11_10.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn11_10.Location = New System.Drawing.Point(0, 306)
        Me.btn11_10.Name = "btn11_10"
        Me.btn11_10.Size = New System.Drawing.Size(267, 34)
        Me.btn11_10.TabIndex = 11
        Me.btn11_10.Text = "11-10"
        Me.btn11_10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn11_10.UseVisualStyleBackColor = True
        '
        'btn11_9
        '
        Me.btn11_9.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn11_9.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn11_9.Location = New System.Drawing.Point(0, 272)
        Me.btn11_9.Name = "btn11_9"
        Me.btn11_9.Size = New System.Drawing.Size(267, 34)
        Me.btn11_9.TabIndex = 10
        Me.btn11_9.Text = "11-9"
        Me.btn11_9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn11_9.UseVisualStyleBackColor = True
        '
        'btn11_8
        '
        Me.btn11_8.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn11_8.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn11_8.Location = New System.Drawing.Point(0, 238)
        Me.btn11_8.Name = "btn11_8"
        Me.btn11_8.Size = New System.Drawing.Size(267, 34)
        Me.btn11_8.TabIndex = 9
        Me.btn11_8.Text = "11-8"
        Me.btn11_8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn11_8.UseVisualStyleBackColor = True
        '
        'btn11_7
        '
        Me.btn11_7.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn11_7.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn11_7.Location = New System.Drawing.Point(0, 204)
        Me.btn11_7.Name = "btn11_7"
        Me.btn11_7.Size = New System.Drawing.Size(267, 34)
        Me.btn11_7.TabIndex = 8
        Me.btn11_7.Text = "11-7"
        Me.btn11_7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn11_7.UseVisualStyleBackColor = True
        '
        'btn11_6
        '
        Me.btn11_6.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn11_6.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn11_6.Location = New System.Drawing.Point(0, 170)
        Me.btn11_6.Name = "btn11_6"
        Me.btn11_6.Size = New System.Drawing.Size(267, 34)
        Me.btn11_6.TabIndex = 7
        Me.btn11_6.Text = "11-6"
        Me.btn11_6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn11_6.UseVisualStyleBackColor = True
        '
        'btn11_5
        '
        Me.btn11_5.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn11_5.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn11_5.Location = New System.Drawing.Point(0, 136)
        Me.btn11_5.Name = "btn11_5"
        Me.btn11_5.Size = New System.Drawing.Size(267, 34)
        Me.btn11_5.TabIndex = 6
        Me.btn11_5.Text = "11-5"
        Me.btn11_5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn11_5.UseVisualStyleBackColor = True
        '
        'btn11_4
        '
        Me.btn11_4.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn11_4.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn11_4.Location = New System.Drawing.Point(0, 102)
        Me.btn11_4.Name = "btn11_4"
        Me.btn11_4.Size = New System.Drawing.Size(267, 34)
        Me.btn11_4.TabIndex = 5
        Me.btn11_4.Text = "11-4"
        Me.btn11_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn11_4.UseVisualStyleBackColor = True
        '
        'btn11_3
        '
        Me.btn11_3.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn11_3.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn11_3.Location = New System.Drawing.Point(0, 68)
        Me.btn11_3.Name = "btn11_3"
        Me.btn11_3.Size = New System.Drawing.Size(267, 34)
        Me.btn11_3.TabIndex = 4
        Me.btn11_3.Text = "11-3"
        Me.btn11_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn11_3.UseVisualStyleBackColor = True
        '
        'btn11_2
        '
        Me.btn11_2.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn11_2.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn11_2.Location = New System.Drawing.Point(0, 34)
        Me.btn11_2.Name = "btn11_2"
        Me.btn11_2.Size = New System.Drawing.Size(267, 34)
        Me.btn11_2.TabIndex = 3
        Me.btn11_2.Text = "11-2"
        Me.btn11_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn11_2.UseVisualStyleBackColor = True
        '
        'btn11_1
        '
        Me.btn11_1.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn11_1.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn11_1.Location = New System.Drawing.Point(0, 0)
        Me.btn11_1.Name = "btn11_1"
        Me.btn11_1.Size = New System.Drawing.Size(267, 34)
        Me.btn11_1.TabIndex = 2
        Me.btn11_1.Text = "11-1"
        Me.btn11_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn11_1.UseVisualStyleBackColor = True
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
    Friend WithEvents btn11_16 As System.Windows.Forms.Button
    Friend WithEvents btn11_15 As System.Windows.Forms.Button
    Friend WithEvents btn11_14 As System.Windows.Forms.Button
    Friend WithEvents btn11_13 As System.Windows.Forms.Button
    Friend WithEvents btn11_12 As System.Windows.Forms.Button
    Friend WithEvents btn11_11 As System.Windows.Forms.Button
    Friend WithEvents btn11_10 As System.Windows.Forms.Button
    Friend WithEvents btn11_9 As System.Windows.Forms.Button
    Friend WithEvents btn11_8 As System.Windows.Forms.Button
    Friend WithEvents btn11_7 As System.Windows.Forms.Button
    Friend WithEvents btn11_6 As System.Windows.Forms.Button
    Friend WithEvents btn11_5 As System.Windows.Forms.Button
    Friend WithEvents btn11_4 As System.Windows.Forms.Button
    Friend WithEvents btn11_3 As System.Windows.Forms.Button
    Friend WithEvents btn11_2 As System.Windows.Forms.Button
    Friend WithEvents btn11_1 As System.Windows.Forms.Button

End Class
