<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Kinsyu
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Kinsyu))
        Me.cmd_Print = New System.Windows.Forms.Button
        Me.cmd_Preview = New System.Windows.Forms.Button
        Me.cmd_Exit = New System.Windows.Forms.Button
        Me.txt_Year = New System.Windows.Forms.TextBox
        Me.txt_Month = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtWareki = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'cmd_Print
        '
        Me.cmd_Print.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd_Print.Location = New System.Drawing.Point(12, 112)
        Me.cmd_Print.Name = "cmd_Print"
        Me.cmd_Print.Size = New System.Drawing.Size(87, 29)
        Me.cmd_Print.TabIndex = 3
        Me.cmd_Print.Text = "印刷"
        Me.cmd_Print.UseVisualStyleBackColor = True
        '
        'cmd_Preview
        '
        Me.cmd_Preview.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd_Preview.Location = New System.Drawing.Point(122, 112)
        Me.cmd_Preview.Name = "cmd_Preview"
        Me.cmd_Preview.Size = New System.Drawing.Size(87, 29)
        Me.cmd_Preview.TabIndex = 4
        Me.cmd_Preview.Text = "プレビュー"
        Me.cmd_Preview.UseVisualStyleBackColor = True
        '
        'cmd_Exit
        '
        Me.cmd_Exit.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd_Exit.Location = New System.Drawing.Point(231, 111)
        Me.cmd_Exit.Name = "cmd_Exit"
        Me.cmd_Exit.Size = New System.Drawing.Size(87, 29)
        Me.cmd_Exit.TabIndex = 5
        Me.cmd_Exit.Text = "閉じる"
        Me.cmd_Exit.UseVisualStyleBackColor = True
        '
        'txt_Year
        '
        Me.txt_Year.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Year.Font = New System.Drawing.Font("ＭＳ ゴシック", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_Year.Location = New System.Drawing.Point(80, 40)
        Me.txt_Year.MaxLength = 4
        Me.txt_Year.Name = "txt_Year"
        Me.txt_Year.ReadOnly = True
        Me.txt_Year.Size = New System.Drawing.Size(75, 31)
        Me.txt_Year.TabIndex = 1
        Me.txt_Year.TabStop = False
        Me.txt_Year.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Month
        '
        Me.txt_Month.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Month.Font = New System.Drawing.Font("ＭＳ ゴシック", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_Month.Location = New System.Drawing.Point(183, 40)
        Me.txt_Month.MaxLength = 2
        Me.txt_Month.Name = "txt_Month"
        Me.txt_Month.ReadOnly = True
        Me.txt_Month.Size = New System.Drawing.Size(50, 31)
        Me.txt_Month.TabIndex = 2
        Me.txt_Month.TabStop = False
        Me.txt_Month.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(159, 46)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(17, 20)
        Me.Label5.TabIndex = 818
        Me.Label5.Text = "年"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(235, 46)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(49, 20)
        Me.Label2.TabIndex = 817
        Me.Label2.Text = "月分"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtWareki
        '
        Me.txtWareki.BackColor = System.Drawing.SystemColors.Control
        Me.txtWareki.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtWareki.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtWareki.Location = New System.Drawing.Point(80, 10)
        Me.txtWareki.Margin = New System.Windows.Forms.Padding(4)
        Me.txtWareki.MaxLength = 6
        Me.txtWareki.Name = "txtWareki"
        Me.txtWareki.ReadOnly = True
        Me.txtWareki.Size = New System.Drawing.Size(86, 16)
        Me.txtWareki.TabIndex = 1003
        Me.txtWareki.TabStop = False
        '
        'frm_Kinsyu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(337, 171)
        Me.Controls.Add(Me.txtWareki)
        Me.Controls.Add(Me.txt_Year)
        Me.Controls.Add(Me.txt_Month)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cmd_Exit)
        Me.Controls.Add(Me.cmd_Preview)
        Me.Controls.Add(Me.cmd_Print)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_Kinsyu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "金種表"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmd_Print As System.Windows.Forms.Button
    Friend WithEvents cmd_Preview As System.Windows.Forms.Button
    Friend WithEvents cmd_Exit As System.Windows.Forms.Button
    Friend WithEvents txt_Year As System.Windows.Forms.TextBox
    Friend WithEvents txt_Month As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtWareki As System.Windows.Forms.TextBox

End Class
