<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm9_19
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
        Me.DataRepeater1 = New Microsoft.VisualBasic.PowerPacks.DataRepeater()
        Me.txtName = New System.Windows.Forms.TextBox()
        Me.txtEmpno = New System.Windows.Forms.TextBox()
        Me.lblName = New System.Windows.Forms.Label()
        Me.lblEmpno = New System.Windows.Forms.Label()
        Me.DataRepeater1.ItemTemplate.SuspendLayout()
        Me.DataRepeater1.SuspendLayout()
        Me.SuspendLayout()
        '
        'DataRepeater1
        '
        Me.DataRepeater1.Dock = System.Windows.Forms.DockStyle.Fill
        '
        'DataRepeater1.ItemTemplate
        '
        Me.DataRepeater1.ItemTemplate.Controls.Add(Me.txtName)
        Me.DataRepeater1.ItemTemplate.Controls.Add(Me.txtEmpno)
        Me.DataRepeater1.ItemTemplate.Controls.Add(Me.lblName)
        Me.DataRepeater1.ItemTemplate.Controls.Add(Me.lblEmpno)
        Me.DataRepeater1.ItemTemplate.Size = New System.Drawing.Size(276, 79)
        Me.DataRepeater1.Location = New System.Drawing.Point(0, 0)
        Me.DataRepeater1.Name = "DataRepeater1"
        Me.DataRepeater1.Size = New System.Drawing.Size(284, 262)
        Me.DataRepeater1.TabIndex = 2
        Me.DataRepeater1.Text = "DataRepeater1"
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(103, 41)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(155, 31)
        Me.txtName.TabIndex = 6
        '
        'txtEmpno
        '
        Me.txtEmpno.Location = New System.Drawing.Point(103, 4)
        Me.txtEmpno.Name = "txtEmpno"
        Me.txtEmpno.Size = New System.Drawing.Size(155, 31)
        Me.txtEmpno.TabIndex = 5
        '
        'lblName
        '
        Me.lblName.AutoSize = True
        Me.lblName.Location = New System.Drawing.Point(3, 44)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(42, 24)
        Me.lblName.TabIndex = 3
        Me.lblName.Text = "名前"
        '
        'lblEmpno
        '
        Me.lblEmpno.AutoSize = True
        Me.lblEmpno.Location = New System.Drawing.Point(3, 11)
        Me.lblEmpno.Name = "lblEmpno"
        Me.lblEmpno.Size = New System.Drawing.Size(90, 24)
        Me.lblEmpno.TabIndex = 1
        Me.lblEmpno.Text = "従業員番号"
        '
        'frm9_19
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(11.0!, 24.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 262)
        Me.Controls.Add(Me.DataRepeater1)
        Me.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Margin = New System.Windows.Forms.Padding(6)
        Me.Name = "frm9_19"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.DataRepeater1.ItemTemplate.ResumeLayout(False)
        Me.DataRepeater1.ItemTemplate.PerformLayout()
        Me.DataRepeater1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DataRepeater1 As Microsoft.VisualBasic.PowerPacks.DataRepeater
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents txtEmpno As System.Windows.Forms.TextBox
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents lblEmpno As System.Windows.Forms.Label
End Class
