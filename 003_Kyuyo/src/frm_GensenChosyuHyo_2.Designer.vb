<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_GensenChosyuHyo_2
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_GensenChosyuHyo_2))
        Me.txtSyoriNendo = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.lstShain = New System.Windows.Forms.ListBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.cmd_Exit = New System.Windows.Forms.Button
        Me.cmd_Preview = New System.Windows.Forms.Button
        Me.cmd_Print = New System.Windows.Forms.Button
        Me.txtWareki = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'txtSyoriNendo
        '
        Me.txtSyoriNendo.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSyoriNendo.Location = New System.Drawing.Point(143, 23)
        Me.txtSyoriNendo.MaxLength = 4
        Me.txtSyoriNendo.Name = "txtSyoriNendo"
        Me.txtSyoriNendo.Size = New System.Drawing.Size(40, 23)
        Me.txtSyoriNendo.TabIndex = 21
        Me.txtSyoriNendo.Text = "9999"
        Me.txtSyoriNendo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(49, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 16)
        Me.Label1.TabIndex = 27
        Me.Label1.Text = "処理年度："
        '
        'lstShain
        '
        Me.lstShain.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lstShain.FormattingEnabled = True
        Me.lstShain.ItemHeight = 16
        Me.lstShain.Location = New System.Drawing.Point(52, 71)
        Me.lstShain.Name = "lstShain"
        Me.lstShain.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.lstShain.Size = New System.Drawing.Size(258, 164)
        Me.lstShain.TabIndex = 22
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(49, 52)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(88, 16)
        Me.Label2.TabIndex = 26
        Me.Label2.Text = "社員リスト"
        '
        'cmd_Exit
        '
        Me.cmd_Exit.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd_Exit.Location = New System.Drawing.Point(241, 250)
        Me.cmd_Exit.Name = "cmd_Exit"
        Me.cmd_Exit.Size = New System.Drawing.Size(87, 29)
        Me.cmd_Exit.TabIndex = 25
        Me.cmd_Exit.Text = "閉じる"
        Me.cmd_Exit.UseVisualStyleBackColor = True
        '
        'cmd_Preview
        '
        Me.cmd_Preview.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd_Preview.Location = New System.Drawing.Point(132, 250)
        Me.cmd_Preview.Name = "cmd_Preview"
        Me.cmd_Preview.Size = New System.Drawing.Size(87, 29)
        Me.cmd_Preview.TabIndex = 24
        Me.cmd_Preview.Text = "プレビュー"
        Me.cmd_Preview.UseVisualStyleBackColor = True
        '
        'cmd_Print
        '
        Me.cmd_Print.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd_Print.Location = New System.Drawing.Point(22, 251)
        Me.cmd_Print.Name = "cmd_Print"
        Me.cmd_Print.Size = New System.Drawing.Size(87, 29)
        Me.cmd_Print.TabIndex = 23
        Me.cmd_Print.Text = "印刷"
        Me.cmd_Print.UseVisualStyleBackColor = True
        '
        'txtWareki
        '
        Me.txtWareki.BackColor = System.Drawing.SystemColors.Control
        Me.txtWareki.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtWareki.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtWareki.Location = New System.Drawing.Point(190, 26)
        Me.txtWareki.Margin = New System.Windows.Forms.Padding(4)
        Me.txtWareki.MaxLength = 6
        Me.txtWareki.Name = "txtWareki"
        Me.txtWareki.ReadOnly = True
        Me.txtWareki.Size = New System.Drawing.Size(86, 16)
        Me.txtWareki.TabIndex = 1004
        Me.txtWareki.TabStop = False
        '
        'frm_GensenChosyuHyo_2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(362, 310)
        Me.Controls.Add(Me.txtWareki)
        Me.Controls.Add(Me.txtSyoriNendo)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lstShain)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cmd_Exit)
        Me.Controls.Add(Me.cmd_Preview)
        Me.Controls.Add(Me.cmd_Print)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_GensenChosyuHyo_2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "源泉徴収票"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtSyoriNendo As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lstShain As System.Windows.Forms.ListBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmd_Exit As System.Windows.Forms.Button
    Friend WithEvents cmd_Preview As System.Windows.Forms.Button
    Friend WithEvents cmd_Print As System.Windows.Forms.Button
    Friend WithEvents txtWareki As System.Windows.Forms.TextBox
End Class
