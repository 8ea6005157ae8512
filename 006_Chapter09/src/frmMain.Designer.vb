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
        Me.btn9_21 = New System.Windows.Forms.Button()
        Me.btn9_20 = New System.Windows.Forms.Button()
        Me.btn9_19 = New System.Windows.Forms.Button()
        Me.btn9_18 = New System.Windows.Forms.Button()
        Me.btn9_17 = New System.Windows.Forms.Button()
        Me.btn9_16 = New System.Windows.Forms.Button()
        Me.btn9_15 = New System.Windows.Forms.Button()
        Me.btn9_14 = New System.Windows.Forms.Button()
        Me.btn9_13 = New System.Windows.Forms.Button()
        Me.btn9_12 = New System.Windows.Forms.Button()
        Me.btn9_11 = New System.Windows.Forms.Button()
        Me.btn9_10 = New System.Windows.Forms.Button()
        Me.btn9_9 = New System.Windows.Forms.Button()
        Me.btn9_8 = New System.Windows.Forms.Button()
        Me.btn9_7 = New System.Windows.Forms.Button()
        Me.btn9_6 = New System.Windows.Forms.Button()
        Me.btn9_5 = New System.Windows.Forms.Button()
        Me.btn9_4 = New System.Windows.Forms.Button()
        Me.btn9_3 = New System.Windows.Forms.Button()
        Me.btn9_2 = New System.Windows.Forms.Button()
        Me.btn9_1 = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.btn9_21)
        Me.Panel1.Controls.Add(Me.btn9_20)
        Me.Panel1.Controls.Add(Me.btn9_19)
        Me.Panel1.Controls.Add(Me.btn9_18)
        Me.Panel1.Controls.Add(Me.btn9_17)
        Me.Panel1.Controls.Add(Me.btn9_16)
        Me.Panel1.Controls.Add(Me.btn9_15)
        Me.Panel1.Controls.Add(Me.btn9_14)
        Me.Panel1.Controls.Add(Me.btn9_13)
        Me.Panel1.Controls.Add(Me.btn9_12)
        Me.Panel1.Controls.Add(Me.btn9_11)
        Me.Panel1.Controls.Add(Me.btn9_10)
        Me.Panel1.Controls.Add(Me.btn9_9)
        Me.Panel1.Controls.Add(Me.btn9_8)
        Me.Panel1.Controls.Add(Me.btn9_7)
        Me.Panel1.Controls.Add(Me.btn9_6)
        Me.Panel1.Controls.Add(Me.btn9_5)
        Me.Panel1.Controls.Add(Me.btn9_4)
        Me.Panel1.Controls.Add(Me.btn9_3)
        Me.Panel1.Controls.Add(Me.btn9_2)
        Me.Panel1.Controls.Add(Me.btn9_1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(284, 262)
        Me.Panel1.TabIndex = 0
        '
        'btn9_21
        '
        Me.btn9_21.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn9_21.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn9_21.Location = New System.Drawing.Point(0, 680)
        Me.btn9_21.Name = "btn9_21"
        Me.btn9_21.Size = New System.Drawing.Size(267, 34)
        Me.btn9_21.TabIndex = 21
        Me.btn9_21.Text = "9-21"
        Me.btn9_21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn9_21.UseVisualStyleBackColor = True
        '
        'btn9_20
        '
        Me.btn9_20.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn9_20.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn9_20.Location = New System.Drawing.Point(0, 646)
        Me.btn9_20.Name = "btn9_20"
        Me.btn9_20.Size = New System.Drawing.Size(267, 34)
        Me.btn9_20.TabIndex = 20
        Me.btn9_20.Text = "9-20"
        Me.btn9_20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn9_20.UseVisualStyleBackColor = True
        '
        'btn9_19
        '
        Me.btn9_19.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn9_19.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn9_19.Location = New System.Drawing.Point(0, 612)
        Me.btn9_19.Name = "btn9_19"
        Me.btn9_19.Size = New System.Drawing.Size(267, 34)
        Me.btn9_19.TabIndex = 19
        Me.btn9_19.Text = "9-19"
        Me.btn9_19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn9_19.UseVisualStyleBackColor = True
        '
        'btn9_18
        '
        Me.btn9_18.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn9_18.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn9_18.Location = New System.Drawing.Point(0, 578)
        Me.btn9_18.Name = "btn9_18"
        Me.btn9_18.Size = New System.Drawing.Size(267, 34)
        Me.btn9_18.TabIndex = 18
        Me.btn9_18.Text = "9-18"
        Me.btn9_18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn9_18.UseVisualStyleBackColor = True
        '
        'btn9_17
        '
        Me.btn9_17.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn9_17.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn9_17.Location = New System.Drawing.Point(0, 544)
        Me.btn9_17.Name = "btn9_17"
        Me.btn9_17.Size = New System.Drawing.Size(267, 34)
        Me.btn9_17.TabIndex = 17
        Me.btn9_17.Text = "9-17"
        Me.btn9_17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn9_17.UseVisualStyleBackColor = True
        '
        'btn9_16
        '
        Me.btn9_16.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn9_16.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn9_16.Location = New System.Drawing.Point(0, 510)
        Me.btn9_16.Name = "btn9_16"
        Me.btn9_16.Size = New System.Drawing.Size(267, 34)
        Me.btn9_16.TabIndex = 16
        Me.btn9_16.Text = "9-16"
        Me.btn9_16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn9_16.UseVisualStyleBackColor = True
        '
        'btn9_15
        '
        Me.btn9_15.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn9_15.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn9_15.Location = New System.Drawing.Point(0, 476)
        Me.btn9_15.Name = "btn9_15"
        Me.btn9_15.Size = New System.Drawing.Size(267, 34)
        Me.btn9_15.TabIndex = 15
        Me.btn9_15.Text = "9-15"
        Me.btn9_15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn9_15.UseVisualStyleBackColor = True
        '
        'btn9_14
        '
        Me.btn9_14.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn9_14.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn9_14.Location = New System.Drawing.Point(0, 442)
        Me.btn9_14.Name = "btn9_14"
        Me.btn9_14.Size = New System.Drawing.Size(267, 34)
        Me.btn9_14.TabIndex = 14
        Me.btn9_14.Text = "9-14"
        Me.btn9_14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn9_14.UseVisualStyleBackColor = True
        '
        'btn9_13
        '
        Me.btn9_13.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn9_13.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn9_13.Location = New System.Drawing.Point(0, 408)
        Me.btn9_13.Name = "btn9_13"
        Me.btn9_13.Size = New System.Drawing.Size(267, 34)
        Me.btn9_13.TabIndex = 13
        Me.btn9_13.Text = "9-13"
        Me.btn9_13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn9_13.UseVisualStyleBackColor = True
        '
        'btn9_12
        '
        Me.btn9_12.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn9_12.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn9_12.Location = New System.Drawing.Point(0, 374)
        Me.btn9_12.Name = "btn9_12"
        Me.btn9_12.Size = New System.Drawing.Size(267, 34)
        Me.btn9_12.TabIndex = 12
        Me.btn9_12.Text = "9-12"
        Me.btn9_12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn9_12.UseVisualStyleBackColor = True
        '
        'btn9_11
        '
        Me.btn9_11.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn9_11.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn9_11.Location = New System.Drawing.Point(0, 340)
        Me.btn9_11.Name = "btn9_11"
        Me.btn9_11.Size = New System.Drawing.Size(267, 34)
        Me.btn9_11.TabIndex = 11
        Me.btn9_11.Text = "9-11"
        Me.btn9_11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn9_11.UseVisualStyleBackColor = True
        '
        'btn9_10
        '
        Me.btn9_10.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn9_10.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn9_10.Location = New System.Drawing.Point(0, 306)
        Me.btn9_10.Name = "btn9_10"
        Me.btn9_10.Size = New System.Drawing.Size(267, 34)
        Me.btn9_10.TabIndex = 10
        Me.btn9_10.Text = "9-10"
        Me.btn9_10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn9_10.UseVisualStyleBackColor = True
        '
        'btn9_9
        '
        Me.btn9_9.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn9_9.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn9_9.Location = New System.Drawing.Point(0, 272)
        Me.btn9_9.Name = "btn9_9"
        Me.btn9_9.Size = New System.Drawing.Size(267, 34)
        Me.btn9_9.TabIndex = 9
        Me.btn9_9.Text = "9-9"
        Me.btn9_9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn9_9.UseVisualStyleBackColor = True
        '
        'btn9_8
        '
        Me.btn9_8.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn9_8.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn9_8.Location = New System.Drawing.Point(0, 238)
        Me.btn9_8.Name = "btn9_8"
        Me.btn9_8.Size = New System.Drawing.Size(267, 34)
        Me.btn9_8.TabIndex = 8
        Me.btn9_8.Text = "9-8"
        Me.btn9_8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn9_8.UseVisualStyleBackColor = True
        '
        'btn9_7
        '
        Me.btn9_7.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn9_7.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn9_7.Location = New System.Drawing.Point(0, 204)
        Me.btn9_7.Name = "btn9_7"
        Me.btn9_7.Size = New System.Drawing.Size(267, 34)
        Me.btn9_7.TabIndex = 7
        Me.btn9_7.Text = "9-7"
        Me.btn9_7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn9_7.UseVisualStyleBackColor = True
        '
        'btn9_6
        '
        Me.btn9_6.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn9_6.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn9_6.Location = New System.Drawing.Point(0, 170)
        Me.btn9_6.Name = "btn9_6"
        Me.btn9_6.Size = New System.Drawing.Size(267, 34)
        Me.btn9_6.TabIndex = 6
        Me.btn9_6.Text = "9-6"
        Me.btn9_6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn9_6.UseVisualStyleBackColor = True
        '
        'btn9_5
        '
        Me.btn9_5.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn9_5.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn9_5.Location = New System.Drawing.Point(0, 136)
        Me.btn9_5.Name = "btn9_5"
        Me.btn9_5.Size = New System.Drawing.Size(267, 34)
        Me.btn9_5.TabIndex = 5
        Me.btn9_5.Text = "9-5"
        Me.btn9_5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn9_5.UseVisualStyleBackColor = True
        '
        'btn9_4
        '
        Me.btn9_4.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn9_4.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn9_4.Location = New System.Drawing.Point(0, 102)
        Me.btn9_4.Name = "btn9_4"
        Me.btn9_4.Size = New System.Drawing.Size(267, 34)
        Me.btn9_4.TabIndex = 4
        Me.btn9_4.Text = "9-4"
        Me.btn9_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn9_4.UseVisualStyleBackColor = True
        '
        'btn9_3
        '
        Me.btn9_3.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn9_3.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn9_3.Location = New System.Drawing.Point(0, 68)
        Me.btn9_3.Name = "btn9_3"
        Me.btn9_3.Size = New System.Drawing.Size(267, 34)
        Me.btn9_3.TabIndex = 3
        Me.btn9_3.Text = "9-3"
        Me.btn9_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn9_3.UseVisualStyleBackColor = True
        '
        'btn9_2
        '
        Me.btn9_2.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn9_2.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn9_2.Location = New System.Drawing.Point(0, 34)
        Me.btn9_2.Name = "btn9_2"
        Me.btn9_2.Size = New System.Drawing.Size(267, 34)
        Me.btn9_2.TabIndex = 2
        Me.btn9_2.Text = "9-2"
        Me.btn9_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn9_2.UseVisualStyleBackColor = True
        '
        'btn9_1
        '
        Me.btn9_1.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn9_1.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn9_1.Location = New System.Drawing.Point(0, 0)
        Me.btn9_1.Name = "btn9_1"
        Me.btn9_1.Size = New System.Drawing.Size(267, 34)
        Me.btn9_1.TabIndex = 1
        Me.btn9_1.Text = "9-1"
        Me.btn9_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn9_1.UseVisualStyleBackColor = True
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
    Friend WithEvents btn9_21 As System.Windows.Forms.Button
    Friend WithEvents btn9_20 As System.Windows.Forms.Button
    Friend WithEvents btn9_19 As System.Windows.Forms.Button
    Friend WithEvents btn9_18 As System.Windows.Forms.Button
    Friend WithEvents btn9_17 As System.Windows.Forms.Button
    Friend WithEvents btn9_16 As System.Windows.Forms.Button
    Friend WithEvents btn9_15 As System.Windows.Forms.Button
    Friend WithEvents btn9_14 As System.Windows.Forms.Button
    Friend WithEvents btn9_13 As System.Windows.Forms.Button
    Friend WithEvents btn9_12 As System.Windows.Forms.Button
    Friend WithEvents btn9_11 As System.Windows.Forms.Button
    Friend WithEvents btn9_10 As System.Windows.Forms.Button
    Friend WithEvents btn9_9 As System.Windows.Forms.Button
    Friend WithEvents btn9_8 As System.Windows.Forms.Button
    Friend WithEvents btn9_7 As System.Windows.Forms.Button
    Friend WithEvents btn9_6 As System.Windows.Forms.Button
    Friend WithEvents btn9_5 As System.Windows.Forms.Button
    Friend WithEvents btn9_4 As System.Windows.Forms.Button
    Friend WithEvents btn9_3 As System.Windows.Forms.Button
    Friend WithEvents btn9_2 As System.Windows.Forms.Button
    Friend WithEvents btn9_1 As System.Windows.Forms.Button

End Class
