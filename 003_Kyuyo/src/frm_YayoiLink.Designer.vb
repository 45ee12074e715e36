<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_YayoiLink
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_YayoiLink))
        Me.txt_Year = New System.Windows.Forms.TextBox()
        Me.txt_Month = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmd_Exit = New System.Windows.Forms.Button()
        Me.cmd_Write = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.opt_Syouyo = New System.Windows.Forms.RadioButton()
        Me.opt_Kyuyo = New System.Windows.Forms.RadioButton()
        Me.fbd = New System.Windows.Forms.FolderBrowserDialog()
        Me.txtWareki = New System.Windows.Forms.TextBox()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'txt_Year
        '
        Me.txt_Year.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Year.Font = New System.Drawing.Font("ＭＳ ゴシック", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_Year.Location = New System.Drawing.Point(78, 16)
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
        Me.txt_Month.Location = New System.Drawing.Point(181, 16)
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
        Me.Label5.Location = New System.Drawing.Point(157, 22)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(17, 20)
        Me.Label5.TabIndex = 825
        Me.Label5.Text = "年"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(233, 22)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(49, 20)
        Me.Label2.TabIndex = 824
        Me.Label2.Text = "月分"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmd_Exit
        '
        Me.cmd_Exit.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd_Exit.Location = New System.Drawing.Point(208, 145)
        Me.cmd_Exit.Name = "cmd_Exit"
        Me.cmd_Exit.Size = New System.Drawing.Size(87, 29)
        Me.cmd_Exit.TabIndex = 4
        Me.cmd_Exit.Text = "閉じる"
        Me.cmd_Exit.UseVisualStyleBackColor = True
        '
        'cmd_Write
        '
        Me.cmd_Write.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd_Write.Location = New System.Drawing.Point(40, 145)
        Me.cmd_Write.Name = "cmd_Write"
        Me.cmd_Write.Size = New System.Drawing.Size(87, 29)
        Me.cmd_Write.TabIndex = 3
        Me.cmd_Write.Text = "書込"
        Me.cmd_Write.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.opt_Syouyo)
        Me.GroupBox1.Controls.Add(Me.opt_Kyuyo)
        Me.GroupBox1.Location = New System.Drawing.Point(63, 81)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(200, 46)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'opt_Syouyo
        '
        Me.opt_Syouyo.AutoSize = True
        Me.opt_Syouyo.Location = New System.Drawing.Point(121, 18)
        Me.opt_Syouyo.Name = "opt_Syouyo"
        Me.opt_Syouyo.Size = New System.Drawing.Size(47, 16)
        Me.opt_Syouyo.TabIndex = 1
        Me.opt_Syouyo.Text = "賞与"
        Me.opt_Syouyo.UseVisualStyleBackColor = True
        '
        'opt_Kyuyo
        '
        Me.opt_Kyuyo.AutoSize = True
        Me.opt_Kyuyo.Checked = True
        Me.opt_Kyuyo.Location = New System.Drawing.Point(29, 18)
        Me.opt_Kyuyo.Name = "opt_Kyuyo"
        Me.opt_Kyuyo.Size = New System.Drawing.Size(47, 16)
        Me.opt_Kyuyo.TabIndex = 0
        Me.opt_Kyuyo.TabStop = True
        Me.opt_Kyuyo.Text = "給与"
        Me.opt_Kyuyo.UseVisualStyleBackColor = True
        '
        'txtWareki
        '
        Me.txtWareki.BackColor = System.Drawing.SystemColors.Control
        Me.txtWareki.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtWareki.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtWareki.Location = New System.Drawing.Point(78, 54)
        Me.txtWareki.Margin = New System.Windows.Forms.Padding(4)
        Me.txtWareki.MaxLength = 6
        Me.txtWareki.Name = "txtWareki"
        Me.txtWareki.ReadOnly = True
        Me.txtWareki.Size = New System.Drawing.Size(86, 16)
        Me.txtWareki.TabIndex = 1003
        Me.txtWareki.TabStop = False
        '
        'frm_YayoiLink
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(337, 188)
        Me.Controls.Add(Me.txtWareki)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.txt_Year)
        Me.Controls.Add(Me.txt_Month)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cmd_Exit)
        Me.Controls.Add(Me.cmd_Write)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_YayoiLink"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "弥生リンクCSV作成"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txt_Year As System.Windows.Forms.TextBox
    Friend WithEvents txt_Month As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmd_Exit As System.Windows.Forms.Button
    Friend WithEvents cmd_Write As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents opt_Syouyo As System.Windows.Forms.RadioButton
    Friend WithEvents opt_Kyuyo As System.Windows.Forms.RadioButton
    Friend WithEvents fbd As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents txtWareki As System.Windows.Forms.TextBox
End Class
