<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm8_4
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
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.btnGetColumnName = New System.Windows.Forms.Button()
        Me.btnGetColCount = New System.Windows.Forms.Button()
        Me.btnGetDataType = New System.Windows.Forms.Button()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(12, 56)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowTemplate.Height = 21
        Me.DataGridView1.Size = New System.Drawing.Size(472, 192)
        Me.DataGridView1.TabIndex = 4
        '
        'btnGetColumnName
        '
        Me.btnGetColumnName.Location = New System.Drawing.Point(163, 12)
        Me.btnGetColumnName.Name = "btnGetColumnName"
        Me.btnGetColumnName.Size = New System.Drawing.Size(145, 35)
        Me.btnGetColumnName.TabIndex = 3
        Me.btnGetColumnName.Text = "列名を取得する"
        Me.btnGetColumnName.UseVisualStyleBackColor = True
        '
        'btnGetColCount
        '
        Me.btnGetColCount.Location = New System.Drawing.Point(12, 12)
        Me.btnGetColCount.Name = "btnGetColCount"
        Me.btnGetColCount.Size = New System.Drawing.Size(145, 35)
        Me.btnGetColCount.TabIndex = 5
        Me.btnGetColCount.Text = "列数を取得する"
        Me.btnGetColCount.UseVisualStyleBackColor = True
        '
        'btnGetDataType
        '
        Me.btnGetDataType.Location = New System.Drawing.Point(314, 12)
        Me.btnGetDataType.Name = "btnGetDataType"
        Me.btnGetDataType.Size = New System.Drawing.Size(170, 35)
        Me.btnGetDataType.TabIndex = 6
        Me.btnGetDataType.Text = "データ型を取得する"
        Me.btnGetDataType.UseVisualStyleBackColor = True
        '
        'frm8_4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(11.0!, 24.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(496, 262)
        Me.Controls.Add(Me.btnGetDataType)
        Me.Controls.Add(Me.btnGetColCount)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.btnGetColumnName)
        Me.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Margin = New System.Windows.Forms.Padding(6)
        Me.Name = "frm8_4"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents btnGetColumnName As System.Windows.Forms.Button
    Friend WithEvents btnGetColCount As System.Windows.Forms.Button
    Friend WithEvents btnGetDataType As System.Windows.Forms.Button

End Class
