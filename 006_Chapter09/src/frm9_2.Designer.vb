<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm9_2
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
        Me.chkColumnHeadersVisible = New System.Windows.Forms.CheckBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.chkColumnVisible = New System.Windows.Forms.CheckBox()
        Me.cmbColumns = New System.Windows.Forms.ComboBox()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'chkColumnHeadersVisible
        '
        Me.chkColumnHeadersVisible.AutoSize = True
        Me.chkColumnHeadersVisible.Checked = True
        Me.chkColumnHeadersVisible.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkColumnHeadersVisible.Location = New System.Drawing.Point(22, 15)
        Me.chkColumnHeadersVisible.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.chkColumnHeadersVisible.Name = "chkColumnHeadersVisible"
        Me.chkColumnHeadersVisible.Size = New System.Drawing.Size(157, 28)
        Me.chkColumnHeadersVisible.TabIndex = 4
        Me.chkColumnHeadersVisible.Text = "列ヘッダーの表示"
        Me.chkColumnHeadersVisible.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(22, 52)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowTemplate.Height = 21
        Me.DataGridView1.Size = New System.Drawing.Size(472, 192)
        Me.DataGridView1.TabIndex = 5
        '
        'chkColumnVisible
        '
        Me.chkColumnVisible.AutoSize = True
        Me.chkColumnVisible.Location = New System.Drawing.Point(268, 22)
        Me.chkColumnVisible.Name = "chkColumnVisible"
        Me.chkColumnVisible.Size = New System.Drawing.Size(15, 14)
        Me.chkColumnVisible.TabIndex = 6
        Me.chkColumnVisible.UseVisualStyleBackColor = True
        '
        'cmbColumns
        '
        Me.cmbColumns.FormattingEnabled = True
        Me.cmbColumns.Location = New System.Drawing.Point(289, 11)
        Me.cmbColumns.Name = "cmbColumns"
        Me.cmbColumns.Size = New System.Drawing.Size(121, 32)
        Me.cmbColumns.TabIndex = 7
        '
        'frm9_2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(11.0!, 24.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(513, 256)
        Me.Controls.Add(Me.cmbColumns)
        Me.Controls.Add(Me.chkColumnVisible)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.chkColumnHeadersVisible)
        Me.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.Name = "frm9_2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents chkColumnHeadersVisible As System.Windows.Forms.CheckBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents chkColumnVisible As System.Windows.Forms.CheckBox
    Friend WithEvents cmbColumns As System.Windows.Forms.ComboBox

End Class
