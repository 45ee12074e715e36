<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_TatsujinLink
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_TatsujinLink))
        Me.fbd = New System.Windows.Forms.FolderBrowserDialog
        Me.txt_Year = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.cmd_Exit = New System.Windows.Forms.Button
        Me.cmd_Write = New System.Windows.Forms.Button
        Me.txtWareki = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'txt_Year
        '
        Me.txt_Year.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Year.Font = New System.Drawing.Font("ＭＳ ゴシック", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_Year.Location = New System.Drawing.Point(39, 42)
        Me.txt_Year.MaxLength = 4
        Me.txt_Year.Name = "txt_Year"
        Me.txt_Year.ReadOnly = True
        Me.txt_Year.Size = New System.Drawing.Size(75, 31)
        Me.txt_Year.TabIndex = 827
        Me.txt_Year.TabStop = False
        Me.txt_Year.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(118, 48)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(17, 20)
        Me.Label5.TabIndex = 832
        Me.Label5.Text = "年"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmd_Exit
        '
        Me.cmd_Exit.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd_Exit.Location = New System.Drawing.Point(141, 98)
        Me.cmd_Exit.Name = "cmd_Exit"
        Me.cmd_Exit.Size = New System.Drawing.Size(87, 29)
        Me.cmd_Exit.TabIndex = 830
        Me.cmd_Exit.Text = "閉じる"
        Me.cmd_Exit.UseVisualStyleBackColor = True
        '
        'cmd_Write
        '
        Me.cmd_Write.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd_Write.Location = New System.Drawing.Point(39, 98)
        Me.cmd_Write.Name = "cmd_Write"
        Me.cmd_Write.Size = New System.Drawing.Size(87, 29)
        Me.cmd_Write.TabIndex = 829
        Me.cmd_Write.Text = "書込"
        Me.cmd_Write.UseVisualStyleBackColor = True
        '
        'txtWareki
        '
        Me.txtWareki.BackColor = System.Drawing.SystemColors.Control
        Me.txtWareki.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtWareki.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtWareki.Location = New System.Drawing.Point(142, 51)
        Me.txtWareki.Margin = New System.Windows.Forms.Padding(4)
        Me.txtWareki.MaxLength = 6
        Me.txtWareki.Name = "txtWareki"
        Me.txtWareki.ReadOnly = True
        Me.txtWareki.Size = New System.Drawing.Size(86, 16)
        Me.txtWareki.TabIndex = 1003
        Me.txtWareki.TabStop = False
        '
        'frm_TatsujinLink
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(254, 143)
        Me.Controls.Add(Me.txtWareki)
        Me.Controls.Add(Me.txt_Year)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.cmd_Exit)
        Me.Controls.Add(Me.cmd_Write)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_TatsujinLink"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "達人リンクCSV作成"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents fbd As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents txt_Year As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cmd_Exit As System.Windows.Forms.Button
    Friend WithEvents cmd_Write As System.Windows.Forms.Button
    Friend WithEvents txtWareki As System.Windows.Forms.TextBox
End Class
