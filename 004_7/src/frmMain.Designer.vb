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
        Me.btn7_12 = New System.Windows.Forms.Button()
        Me.btn7_11 = New System.Windows.Forms.Button()
        Me.btn7_10 = New System.Windows.Forms.Button()
        Me.btn7_9 = New System.Windows.Forms.Button()
        Me.btn7_8 = New System.Windows.Forms.Button()
        Me.btn7_7 = New System.Windows.Forms.Button()
        Me.btn7_6 = New System.Windows.Forms.Button()
        Me.btn7_5 = New System.Windows.Forms.Button()
        Me.btn7_4 = New System.Windows.Forms.Button()
        Me.btn7_3 = New System.Windows.Forms.Button()
        Me.btn7_2 = New System.Windows.Forms.Button()
        Me.btn7_1 = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.btn7_12)
        Me.Panel1.Controls.Add(Me.btn7_11)
        Me.Panel1.Controls.Add(Me.btn7_10)
        Me.Panel1.Controls.Add(Me.btn7_9)
        Me.Panel1.Controls.Add(Me.btn7_8)
        Me.Panel1.Controls.Add(Me.btn7_7)
        Me.Panel1.Controls.Add(Me.btn7_6)
        Me.Panel1.Controls.Add(Me.btn7_5)
        Me.Panel1.Controls.Add(Me.btn7_4)
        Me.Panel1.Controls.Add(Me.btn7_3)
        Me.Panel1.Controls.Add(Me.btn7_2)
        Me.Panel1.Controls.Add(Me.btn7_1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(284, 262)
        Me.Panel1.TabIndex = 1
        '
        'btn7_12
        '
        Me.btn7_12.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn7_12.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn7_12.Location = New System.Drawing.Point(0, 374)
        Me.btn7_12.Name = "btn7_12"
        Me.btn7_12.Size = New System.Drawing.Size(267, 34)
        Me.btn7_12.TabIndex = 11
        Me.btn7_12.Text = "7-12"
        Me.btn7_12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn7_12.UseVisualStyleBackColor = True
        '
        'btn7_11
        '
        Me.btn7_11.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn7_11.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn7_11.Location = New System.Drawing.Point(0, 340)
        Me.btn7_11.Name = "btn7_11"
        Me.btn7_11.Size = New System.Drawing.Size(267, 34)
        Me.btn7_11.TabIndex = 10
        Me.btn7_11.Text = "7-11"
        Me.btn7_11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn7_11.UseVisualStyleBackColor = True
        '
        'btn7_10
        '
        Me.btn7_10.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn7_10.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn7_10.Location = New System.Drawing.Point(0, 306)
        Me.btn7_10.Name = "btn7_10"
        Me.btn7_10.Size = New System.Drawing.Size(267, 34)
        Me.btn7_10.TabIndex = 9
        Me.btn7_10.Text = "7-10"
        Me.btn7_10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn7_10.UseVisualStyleBackColor = True
        '
        'btn7_9
        '
        Me.btn7_9.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn7_9.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn7_9.Location = New System.Drawing.Point(0, 272)
        Me.btn7_9.Name = "btn7_9"
        Me.btn7_9.Size = New System.Drawing.Size(267, 34)
        Me.btn7_9.TabIndex = 8
        Me.btn7_9.Text = "7-9"
        Me.btn7_9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn7_9.UseVisualStyleBackColor = True
        '
        'btn7_8
        '
        Me.btn7_8.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn7_8.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn7_8.Location = New System.Drawing.Point(0, 238)
        Me.btn7_8.Name = "btn7_8"
        Me.btn7_8.Size = New System.Drawing.Size(267, 34)
        Me.btn7_8.TabIndex = 7
        Me.btn7_8.Text = "7-8"
        Me.btn7_8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn7_8.UseVisualStyleBackColor = True
        '
        'btn7_7
        '
        Me.btn7_7.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn7_7.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn7_7.Location = New System.Drawing.Point(0, 204)
        Me.btn7_7.Name = "btn7_7"
        Me.btn7_7.Size = New System.Drawing.Size(267, 34)
        Me.btn7_7.TabIndex = 6
        Me.btn7_7.Text = "7-7"
        Me.btn7_7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn7_7.UseVisualStyleBackColor = True
        '
        'btn7_6
        '
        Me.btn7_6.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn7_6.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn7_6.Location = New System.Drawing.Point(0, 170)
        Me.btn7_6.Name = "btn7_6"
        Me.btn7_6.Size = New System.Drawing.Size(267, 34)
        Me.btn7_6.TabIndex = 5
        Me.btn7_6.Text = "7-6"
        Me.btn7_6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn7_6.UseVisualStyleBackColor = True
        '
        'btn7_5
        '
        Me.btn7_5.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn7_5.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn7_5.Location = New System.Drawing.Point(0, 136)
        Me.btn7_5.Name = "btn7_5"
        Me.btn7_5.Size = New System.Drawing.Size(267, 34)
        Me.btn7_5.TabIndex = 4
        Me.btn7_5.Text = "7-5"
        Me.btn7_5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn7_5.UseVisualStyleBackColor = True
        '
        'btn7_4
        '
        Me.btn7_4.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn7_4.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn7_4.Location = New System.Drawing.Point(0, 102)
        Me.btn7_4.Name = "btn7_4"
        Me.btn7_4.Size = New System.Drawing.Size(267, 34)
        Me.btn7_4.TabIndex = 3
        Me.btn7_4.Text = "7-4"
        Me.btn7_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn7_4.UseVisualStyleBackColor = True
        '
        'btn7_3
        '
        Me.btn7_3.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn7_3.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn7_3.Location = New System.Drawing.Point(0, 68)
        Me.btn7_3.Name = "btn7_3"
        Me.btn7_3.Size = New System.Drawing.Size(267, 34)
        Me.btn7_3.TabIndex = 2
        Me.btn7_3.Text = "7-3"
        Me.btn7_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn7_3.UseVisualStyleBackColor = True
        '
        'btn7_2
        '
        Me.btn7_2.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn7_2.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn7_2.Location = New System.Drawing.Point(0, 34)
        Me.btn7_2.Name = "btn7_2"
        Me.btn7_2.Size = New System.Drawing.Size(267, 34)
        Me.btn7_2.TabIndex = 1
        Me.btn7_2.Text = "7-2"
        Me.btn7_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn7_2.UseVisualStyleBackColor = True
        '
        'btn7_1
        '
        Me.btn7_1.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn7_1.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn7_1.Location = New System.Drawing.Point(0, 0)
        Me.btn7_1.Name = "btn7_1"
        Me.btn7_1.Size = New System.Drawing.Size(267, 34)
        Me.btn7_1.TabIndex = 0
        Me.btn7_1.Text = "7-1"
        Me.btn7_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn7_1.UseVisualStyleBackColor = True
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 262)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "第7章"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btn7_9 As System.Windows.Forms.Button
    Friend WithEvents btn7_8 As System.Windows.Forms.Button
    Friend WithEvents btn7_7 As System.Windows.Forms.Button
    Friend WithEvents btn7_6 As System.Windows.Forms.Button
    Friend WithEvents btn7_5 As System.Windows.Forms.Button
    Friend WithEvents btn7_4 As System.Windows.Forms.Button
    Friend WithEvents btn7_3 As System.Windows.Forms.Button
    Friend WithEvents btn7_2 As System.Windows.Forms.Button
    Friend WithEvents btn7_1 As System.Windows.Forms.Button
    Friend WithEvents btn7_12 As System.Windows.Forms.Button
    Friend WithEvents btn7_11 As System.Windows.Forms.Button
    Friend WithEvents btn7_10 As System.Windows.Forms.Button

End Class
