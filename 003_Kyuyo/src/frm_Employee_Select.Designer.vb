<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Employee_Select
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Employee_Select))
        Me.lstShain = New System.Windows.Forms.ListBox()
        Me.cmd_Select = New System.Windows.Forms.Button()
        Me.cmd_Exit = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lstShain
        '
        Me.lstShain.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lstShain.FormattingEnabled = True
        Me.lstShain.ItemHeight = 16
        Me.lstShain.Location = New System.Drawing.Point(22, 30)
        Me.lstShain.Name = "lstShain"
        Me.lstShain.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.lstShain.Size = New System.Drawing.Size(258, 164)
        Me.lstShain.TabIndex = 15
        '
        'cmd_Select
        '
        Me.cmd_Select.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd_Select.Location = New System.Drawing.Point(37, 211)
        Me.cmd_Select.Name = "cmd_Select"
        Me.cmd_Select.Size = New System.Drawing.Size(87, 29)
        Me.cmd_Select.TabIndex = 16
        Me.cmd_Select.Text = "選択"
        Me.cmd_Select.UseVisualStyleBackColor = True
        '
        'cmd_Exit
        '
        Me.cmd_Exit.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd_Exit.Location = New System.Drawing.Point(166, 211)
        Me.cmd_Exit.Name = "cmd_Exit"
        Me.cmd_Exit.Size = New System.Drawing.Size(87, 29)
        Me.cmd_Exit.TabIndex = 17
        Me.cmd_Exit.Text = "閉じる"
        Me.cmd_Exit.UseVisualStyleBackColor = True
        '
        'frm_Employee_Select
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(292, 266)
        Me.Controls.Add(Me.cmd_Exit)
        Me.Controls.Add(Me.cmd_Select)
        Me.Controls.Add(Me.lstShain)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_Employee_Select"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "従業員選択"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lstShain As System.Windows.Forms.ListBox
    Friend WithEvents cmd_Select As System.Windows.Forms.Button
    Friend WithEvents cmd_Exit As System.Windows.Forms.Button
End Class
