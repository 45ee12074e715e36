<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_SyotokuzeiKeisansyo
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_SyotokuzeiKeisansyo))
        Me.opt_Tangetsu = New System.Windows.Forms.RadioButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.opt_Hantoshi = New System.Windows.Forms.RadioButton
        Me.txtTannenYYYY = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtShiteiNen = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.cboHantoshi = New System.Windows.Forms.ComboBox
        Me.cmd_Exit = New System.Windows.Forms.Button
        Me.cmd_Preview = New System.Windows.Forms.Button
        Me.cmd_Print = New System.Windows.Forms.Button
        Me.grpTannen = New System.Windows.Forms.GroupBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.TxtTannenMM = New System.Windows.Forms.TextBox
        Me.grp_Hantoshi = New System.Windows.Forms.GroupBox
        Me.txtWareki = New System.Windows.Forms.TextBox
        Me.txtWareki2 = New System.Windows.Forms.TextBox
        Me.GroupBox1.SuspendLayout()
        Me.grpTannen.SuspendLayout()
        Me.grp_Hantoshi.SuspendLayout()
        Me.SuspendLayout()
        '
        'opt_Tangetsu
        '
        Me.opt_Tangetsu.AutoSize = True
        Me.opt_Tangetsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.opt_Tangetsu.Location = New System.Drawing.Point(6, 28)
        Me.opt_Tangetsu.Name = "opt_Tangetsu"
        Me.opt_Tangetsu.Size = New System.Drawing.Size(89, 19)
        Me.opt_Tangetsu.TabIndex = 1
        Me.opt_Tangetsu.TabStop = True
        Me.opt_Tangetsu.Text = "単月指定"
        Me.opt_Tangetsu.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.opt_Hantoshi)
        Me.GroupBox1.Controls.Add(Me.opt_Tangetsu)
        Me.GroupBox1.Location = New System.Drawing.Point(30, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(231, 59)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "指定方法選択"
        '
        'opt_Hantoshi
        '
        Me.opt_Hantoshi.AutoSize = True
        Me.opt_Hantoshi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.opt_Hantoshi.Location = New System.Drawing.Point(114, 28)
        Me.opt_Hantoshi.Name = "opt_Hantoshi"
        Me.opt_Hantoshi.Size = New System.Drawing.Size(105, 19)
        Me.opt_Hantoshi.TabIndex = 2
        Me.opt_Hantoshi.TabStop = True
        Me.opt_Hantoshi.Text = "６ヶ月指定"
        Me.opt_Hantoshi.UseVisualStyleBackColor = True
        '
        'txtTannenYYYY
        '
        Me.txtTannenYYYY.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTannenYYYY.Location = New System.Drawing.Point(107, 12)
        Me.txtTannenYYYY.MaxLength = 4
        Me.txtTannenYYYY.Name = "txtTannenYYYY"
        Me.txtTannenYYYY.Size = New System.Drawing.Size(44, 23)
        Me.txtTannenYYYY.TabIndex = 2
        Me.txtTannenYYYY.Text = "999999"
        Me.txtTannenYYYY.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(15, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 16)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "単月年月："
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(6, 25)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(128, 16)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "６ヶ月指定 年："
        '
        'txtShiteiNen
        '
        Me.txtShiteiNen.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiteiNen.Location = New System.Drawing.Point(140, 22)
        Me.txtShiteiNen.MaxLength = 4
        Me.txtShiteiNen.Name = "txtShiteiNen"
        Me.txtShiteiNen.Size = New System.Drawing.Size(42, 23)
        Me.txtShiteiNen.TabIndex = 5
        Me.txtShiteiNen.Text = "9999"
        Me.txtShiteiNen.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(6, 69)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(128, 16)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "６ヶ月指定 月："
        '
        'cboHantoshi
        '
        Me.cboHantoshi.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboHantoshi.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboHantoshi.FormattingEnabled = True
        Me.cboHantoshi.Location = New System.Drawing.Point(140, 66)
        Me.cboHantoshi.Name = "cboHantoshi"
        Me.cboHantoshi.Size = New System.Drawing.Size(121, 24)
        Me.cboHantoshi.TabIndex = 7
        '
        'cmd_Exit
        '
        Me.cmd_Exit.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd_Exit.Location = New System.Drawing.Point(241, 276)
        Me.cmd_Exit.Name = "cmd_Exit"
        Me.cmd_Exit.Size = New System.Drawing.Size(87, 29)
        Me.cmd_Exit.TabIndex = 22
        Me.cmd_Exit.Text = "閉じる"
        Me.cmd_Exit.UseVisualStyleBackColor = True
        '
        'cmd_Preview
        '
        Me.cmd_Preview.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd_Preview.Location = New System.Drawing.Point(132, 277)
        Me.cmd_Preview.Name = "cmd_Preview"
        Me.cmd_Preview.Size = New System.Drawing.Size(87, 29)
        Me.cmd_Preview.TabIndex = 21
        Me.cmd_Preview.Text = "プレビュー"
        Me.cmd_Preview.UseVisualStyleBackColor = True
        '
        'cmd_Print
        '
        Me.cmd_Print.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd_Print.Location = New System.Drawing.Point(22, 277)
        Me.cmd_Print.Name = "cmd_Print"
        Me.cmd_Print.Size = New System.Drawing.Size(87, 29)
        Me.cmd_Print.TabIndex = 20
        Me.cmd_Print.Text = "印刷"
        Me.cmd_Print.UseVisualStyleBackColor = True
        '
        'grpTannen
        '
        Me.grpTannen.Controls.Add(Me.Label30)
        Me.grpTannen.Controls.Add(Me.TxtTannenMM)
        Me.grpTannen.Controls.Add(Me.Label1)
        Me.grpTannen.Controls.Add(Me.txtTannenYYYY)
        Me.grpTannen.Location = New System.Drawing.Point(30, 88)
        Me.grpTannen.Name = "grpTannen"
        Me.grpTannen.Size = New System.Drawing.Size(231, 44)
        Me.grpTannen.TabIndex = 11
        Me.grpTannen.TabStop = False
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(157, 19)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(11, 12)
        Me.Label30.TabIndex = 107
        Me.Label30.Text = "/"
        '
        'TxtTannenMM
        '
        Me.TxtTannenMM.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtTannenMM.Location = New System.Drawing.Point(172, 12)
        Me.TxtTannenMM.MaxLength = 2
        Me.TxtTannenMM.Name = "TxtTannenMM"
        Me.TxtTannenMM.Size = New System.Drawing.Size(22, 23)
        Me.TxtTannenMM.TabIndex = 8
        Me.TxtTannenMM.Text = "9999"
        Me.TxtTannenMM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'grp_Hantoshi
        '
        Me.grp_Hantoshi.Controls.Add(Me.txtWareki2)
        Me.grp_Hantoshi.Controls.Add(Me.Label2)
        Me.grp_Hantoshi.Controls.Add(Me.txtShiteiNen)
        Me.grp_Hantoshi.Controls.Add(Me.Label3)
        Me.grp_Hantoshi.Controls.Add(Me.cboHantoshi)
        Me.grp_Hantoshi.Location = New System.Drawing.Point(30, 138)
        Me.grp_Hantoshi.Name = "grp_Hantoshi"
        Me.grp_Hantoshi.Size = New System.Drawing.Size(298, 111)
        Me.grp_Hantoshi.TabIndex = 12
        Me.grp_Hantoshi.TabStop = False
        '
        'txtWareki
        '
        Me.txtWareki.BackColor = System.Drawing.SystemColors.Control
        Me.txtWareki.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtWareki.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtWareki.Location = New System.Drawing.Point(268, 103)
        Me.txtWareki.Margin = New System.Windows.Forms.Padding(4)
        Me.txtWareki.MaxLength = 6
        Me.txtWareki.Name = "txtWareki"
        Me.txtWareki.ReadOnly = True
        Me.txtWareki.Size = New System.Drawing.Size(86, 16)
        Me.txtWareki.TabIndex = 1004
        Me.txtWareki.TabStop = False
        '
        'txtWareki2
        '
        Me.txtWareki2.BackColor = System.Drawing.SystemColors.Control
        Me.txtWareki2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtWareki2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtWareki2.Location = New System.Drawing.Point(193, 25)
        Me.txtWareki2.Margin = New System.Windows.Forms.Padding(4)
        Me.txtWareki2.MaxLength = 6
        Me.txtWareki2.Name = "txtWareki2"
        Me.txtWareki2.ReadOnly = True
        Me.txtWareki2.Size = New System.Drawing.Size(86, 16)
        Me.txtWareki2.TabIndex = 1005
        Me.txtWareki2.TabStop = False
        '
        'frm_SyotokuzeiKeisansyo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(374, 321)
        Me.Controls.Add(Me.txtWareki)
        Me.Controls.Add(Me.grp_Hantoshi)
        Me.Controls.Add(Me.grpTannen)
        Me.Controls.Add(Me.cmd_Exit)
        Me.Controls.Add(Me.cmd_Preview)
        Me.Controls.Add(Me.cmd_Print)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_SyotokuzeiKeisansyo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "所得税徴収高計算用資料"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.grpTannen.ResumeLayout(False)
        Me.grpTannen.PerformLayout()
        Me.grp_Hantoshi.ResumeLayout(False)
        Me.grp_Hantoshi.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents opt_Tangetsu As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents opt_Hantoshi As System.Windows.Forms.RadioButton
    Friend WithEvents txtTannenYYYY As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtShiteiNen As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cboHantoshi As System.Windows.Forms.ComboBox
    Friend WithEvents cmd_Exit As System.Windows.Forms.Button
    Friend WithEvents cmd_Preview As System.Windows.Forms.Button
    Friend WithEvents cmd_Print As System.Windows.Forms.Button
    Friend WithEvents grpTannen As System.Windows.Forms.GroupBox
    Friend WithEvents grp_Hantoshi As System.Windows.Forms.GroupBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents TxtTannenMM As System.Windows.Forms.TextBox
    Friend WithEvents txtWareki As System.Windows.Forms.TextBox
    Friend WithEvents txtWareki2 As System.Windows.Forms.TextBox
End Class
