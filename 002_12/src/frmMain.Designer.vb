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
        Me.btn12_6 = New System.Windows.Forms.Button()
        Me.btn12_5 = New System.Windows.Forms.Button()
        Me.btn12_4 = New System.Windows.Forms.Button()
        Me.btn12_3 = New System.Windows.Forms.Button()
        Me.btn12_2 = New System.Windows.Forms.Button()
        Me.btn12_1 = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.btn12_6)
        Me.Panel1.Controls.Add(Me.btn12_5)
        Me.Panel1.Controls.Add(Me.btn12_4)
        Me.Panel1.Controls.Add(Me.btn12_3)
        Me.Panel1.Controls.Add(Me.btn12_2)
        Me.Panel1.Controls.Add(Me.btn12_1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(284, 262)
        Me.Panel1.TabIndex = 2
        '
        'btn12_6
        '
        Me.btn12_6.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn12_6.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn12_6.Location = New System.Drawing.Point(0, 170)
        Me.btn12_6.Name = "btn12_6"
        Me.btn12_6.Size = New System.Drawing.Size(284, 34)
        Me.btn12_6.TabIndex = 7
        Me.btn12_6.Text = "12-6"
        Me.btn12_6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn12_6.UseVisualStyleBackColor = True
        '
        'btn12_5
        '
        Me.btn12_5.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn12_5.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn12_5.Location = New System.Drawing.Point(0, 136)
        Me.btn12_5.Name = "btn12_5"
        Me.btn12_5.Size = New System.Drawing.Size(284, 34)
        Me.btn12_5.TabIndex = 6
        Me.btn12_5.Text = "12-5"
        Me.btn12_5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn12_5.UseVisualStyleBackColor = True
        '
        'btn12_4
        '
        Me.btn12_4.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn12_4.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn12_4.Location = New System.Drawing.Point(0, 102)
        Me.btn12_4.Name = "btn12_4"
        Me.btn12_4.Size = New System.Drawing.Size(284, 34)
        Me.btn12_4.TabIndex = 5
        Me.btn12_4.Text = "12-4"
        Me.btn12_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn12_4.UseVisualStyleBackColor = True
        '
        'btn12_3
        '
        Me.btn12_3.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn12_3.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn12_3.Location = New System.Drawing.Point(0, 68)
        Me.btn12_3.Name = "btn12_3"
        Me.btn12_3.Size = New System.Drawing.Size(284, 34)
        Me.btn12_3.TabIndex = 4
        Me.btn12_3.Text = "12-3"
        Me.btn12_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn12_3.UseVisualStyleBackColor = True
        '
        'btn12_2
        '
        Me.btn12_2.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn12_2.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn12_2.Location = New System.Drawing.Point(0, 34)
        Me.btn12_2.Name = "btn12_2"
        Me.btn12_2.Size = New System.Drawing.Size(284, 34)
        Me.btn12_2.TabIndex = 3
        Me.btn12_2.Text = "12-2"
        Me.btn12_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn12_2.UseVisualStyleBackColor = True
        '
        'btn12_1
        '
        Me.btn12_1.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn12_1.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn12_1.Location = New System.Drawing.Point(0, 0)
        Me.btn12_1.Name = "btn12_1"
        Me.btn12_1.Size = New System.Drawing.Size(284, 34)
        Me.btn12_1.TabIndex = 2
        Me.btn12_1.Text = "12-1"
        Me.btn12_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn12_1.UseVisualStyleBackColor = True
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(11.0!, 24.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 262)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "第12章"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btn12_6 As System.Windows.Forms.Button
    Friend WithEvents btn12_5 As System.Windows.Forms.Button
    Friend WithEvents btn12_4 As System.Windows.Forms.Button
    Friend WithEvents btn12_3 As System.Windows.Forms.Button
    Friend WithEvents btn12_2 As System.Windows.Forms.Button
    Friend WithEvents btn12_1 As System.Windows.Forms.Button

End Class
