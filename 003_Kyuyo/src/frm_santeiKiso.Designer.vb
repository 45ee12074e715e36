<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_santeiKiso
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_santeiKiso))
        Me.cmd_Print = New System.Windows.Forms.Button
        Me.cmd_Preview = New System.Windows.Forms.Button
        Me.cmd_Exit = New System.Windows.Forms.Button
        Me.txt_objYear = New System.Windows.Forms.TextBox
        Me.txt_objMonth1 = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.txt_objMonth2 = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txt_objMonth3 = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txt_kisoDay3 = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txt_kisoDay2 = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.txt_kisoDay1 = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.txt_targetYear = New System.Windows.Forms.TextBox
        Me.txt_targetMonth = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.txtWareki = New System.Windows.Forms.TextBox
        Me.txtWareki2 = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'cmd_Print
        '
        Me.cmd_Print.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd_Print.Location = New System.Drawing.Point(82, 163)
        Me.cmd_Print.Name = "cmd_Print"
        Me.cmd_Print.Size = New System.Drawing.Size(87, 29)
        Me.cmd_Print.TabIndex = 9
        Me.cmd_Print.Text = "印刷"
        Me.cmd_Print.UseVisualStyleBackColor = True
        '
        'cmd_Preview
        '
        Me.cmd_Preview.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd_Preview.Location = New System.Drawing.Point(192, 163)
        Me.cmd_Preview.Name = "cmd_Preview"
        Me.cmd_Preview.Size = New System.Drawing.Size(87, 29)
        Me.cmd_Preview.TabIndex = 10
        Me.cmd_Preview.Text = "プレビュー"
        Me.cmd_Preview.UseVisualStyleBackColor = True
        '
        'cmd_Exit
        '
        Me.cmd_Exit.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd_Exit.Location = New System.Drawing.Point(301, 162)
        Me.cmd_Exit.Name = "cmd_Exit"
        Me.cmd_Exit.Size = New System.Drawing.Size(87, 29)
        Me.cmd_Exit.TabIndex = 11
        Me.cmd_Exit.Text = "閉じる"
        Me.cmd_Exit.UseVisualStyleBackColor = True
        '
        'txt_objYear
        '
        Me.txt_objYear.BackColor = System.Drawing.SystemColors.Control
        Me.txt_objYear.Font = New System.Drawing.Font("ＭＳ ゴシック", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_objYear.Location = New System.Drawing.Point(94, 12)
        Me.txt_objYear.MaxLength = 4
        Me.txt_objYear.Name = "txt_objYear"
        Me.txt_objYear.ReadOnly = True
        Me.txt_objYear.Size = New System.Drawing.Size(75, 31)
        Me.txt_objYear.TabIndex = 0
        Me.txt_objYear.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_objMonth1
        '
        Me.txt_objMonth1.BackColor = System.Drawing.SystemColors.Window
        Me.txt_objMonth1.Font = New System.Drawing.Font("ＭＳ ゴシック", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_objMonth1.Location = New System.Drawing.Point(197, 12)
        Me.txt_objMonth1.MaxLength = 2
        Me.txt_objMonth1.Name = "txt_objMonth1"
        Me.txt_objMonth1.Size = New System.Drawing.Size(50, 31)
        Me.txt_objMonth1.TabIndex = 1
        Me.txt_objMonth1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(172, 18)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(17, 20)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "年"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(10, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 16)
        Me.Label1.TabIndex = 819
        Me.Label1.Text = "対象年"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(249, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(17, 20)
        Me.Label2.TabIndex = 820
        Me.Label2.Text = "月"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(360, 18)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(17, 20)
        Me.Label3.TabIndex = 822
        Me.Label3.Text = "月"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_objMonth2
        '
        Me.txt_objMonth2.BackColor = System.Drawing.SystemColors.Control
        Me.txt_objMonth2.Font = New System.Drawing.Font("ＭＳ ゴシック", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_objMonth2.Location = New System.Drawing.Point(308, 12)
        Me.txt_objMonth2.MaxLength = 2
        Me.txt_objMonth2.Name = "txt_objMonth2"
        Me.txt_objMonth2.ReadOnly = True
        Me.txt_objMonth2.Size = New System.Drawing.Size(50, 31)
        Me.txt_objMonth2.TabIndex = 3
        Me.txt_objMonth2.TabStop = False
        Me.txt_objMonth2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(437, 18)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(17, 20)
        Me.Label4.TabIndex = 824
        Me.Label4.Text = "月"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_objMonth3
        '
        Me.txt_objMonth3.BackColor = System.Drawing.SystemColors.Control
        Me.txt_objMonth3.Font = New System.Drawing.Font("ＭＳ ゴシック", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_objMonth3.Location = New System.Drawing.Point(385, 12)
        Me.txt_objMonth3.MaxLength = 2
        Me.txt_objMonth3.Name = "txt_objMonth3"
        Me.txt_objMonth3.ReadOnly = True
        Me.txt_objMonth3.Size = New System.Drawing.Size(50, 31)
        Me.txt_objMonth3.TabIndex = 5
        Me.txt_objMonth3.TabStop = False
        Me.txt_objMonth3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(438, 55)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(17, 20)
        Me.Label6.TabIndex = 828
        Me.Label6.Text = "日"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_kisoDay3
        '
        Me.txt_kisoDay3.BackColor = System.Drawing.SystemColors.Window
        Me.txt_kisoDay3.Font = New System.Drawing.Font("ＭＳ ゴシック", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_kisoDay3.Location = New System.Drawing.Point(385, 52)
        Me.txt_kisoDay3.MaxLength = 2
        Me.txt_kisoDay3.Name = "txt_kisoDay3"
        Me.txt_kisoDay3.Size = New System.Drawing.Size(50, 31)
        Me.txt_kisoDay3.TabIndex = 6
        Me.txt_kisoDay3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(361, 58)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(17, 20)
        Me.Label7.TabIndex = 826
        Me.Label7.Text = "日"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_kisoDay2
        '
        Me.txt_kisoDay2.BackColor = System.Drawing.SystemColors.Window
        Me.txt_kisoDay2.Font = New System.Drawing.Font("ＭＳ ゴシック", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_kisoDay2.Location = New System.Drawing.Point(308, 52)
        Me.txt_kisoDay2.MaxLength = 2
        Me.txt_kisoDay2.Name = "txt_kisoDay2"
        Me.txt_kisoDay2.Size = New System.Drawing.Size(50, 31)
        Me.txt_kisoDay2.TabIndex = 4
        Me.txt_kisoDay2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(10, 61)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(72, 16)
        Me.Label8.TabIndex = 829
        Me.Label8.Text = "基礎日数"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(250, 58)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(17, 20)
        Me.Label9.TabIndex = 831
        Me.Label9.Text = "日"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_kisoDay1
        '
        Me.txt_kisoDay1.BackColor = System.Drawing.SystemColors.Window
        Me.txt_kisoDay1.Font = New System.Drawing.Font("ＭＳ ゴシック", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_kisoDay1.Location = New System.Drawing.Point(197, 52)
        Me.txt_kisoDay1.MaxLength = 2
        Me.txt_kisoDay1.Name = "txt_kisoDay1"
        Me.txt_kisoDay1.Size = New System.Drawing.Size(50, 31)
        Me.txt_kisoDay1.TabIndex = 2
        Me.txt_kisoDay1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(249, 99)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(17, 20)
        Me.Label10.TabIndex = 836
        Me.Label10.Text = "月"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.Location = New System.Drawing.Point(10, 101)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(72, 16)
        Me.Label11.TabIndex = 835
        Me.Label11.Text = "適用年月"
        '
        'txt_targetYear
        '
        Me.txt_targetYear.BackColor = System.Drawing.SystemColors.Window
        Me.txt_targetYear.Font = New System.Drawing.Font("ＭＳ ゴシック", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_targetYear.Location = New System.Drawing.Point(94, 93)
        Me.txt_targetYear.MaxLength = 4
        Me.txt_targetYear.Name = "txt_targetYear"
        Me.txt_targetYear.Size = New System.Drawing.Size(75, 31)
        Me.txt_targetYear.TabIndex = 7
        Me.txt_targetYear.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_targetMonth
        '
        Me.txt_targetMonth.BackColor = System.Drawing.SystemColors.Window
        Me.txt_targetMonth.Font = New System.Drawing.Font("ＭＳ ゴシック", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_targetMonth.Location = New System.Drawing.Point(197, 93)
        Me.txt_targetMonth.MaxLength = 2
        Me.txt_targetMonth.Name = "txt_targetMonth"
        Me.txt_targetMonth.Size = New System.Drawing.Size(50, 31)
        Me.txt_targetMonth.TabIndex = 8
        Me.txt_targetMonth.Text = "10"
        Me.txt_targetMonth.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(172, 99)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(17, 20)
        Me.Label12.TabIndex = 834
        Me.Label12.Text = "年"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtWareki
        '
        Me.txtWareki.BackColor = System.Drawing.SystemColors.Control
        Me.txtWareki.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtWareki.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtWareki.Location = New System.Drawing.Point(94, 52)
        Me.txtWareki.Margin = New System.Windows.Forms.Padding(4)
        Me.txtWareki.MaxLength = 6
        Me.txtWareki.Name = "txtWareki"
        Me.txtWareki.ReadOnly = True
        Me.txtWareki.Size = New System.Drawing.Size(86, 16)
        Me.txtWareki.TabIndex = 1005
        Me.txtWareki.TabStop = False
        '
        'txtWareki2
        '
        Me.txtWareki2.BackColor = System.Drawing.SystemColors.Control
        Me.txtWareki2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtWareki2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtWareki2.Location = New System.Drawing.Point(94, 131)
        Me.txtWareki2.Margin = New System.Windows.Forms.Padding(4)
        Me.txtWareki2.MaxLength = 6
        Me.txtWareki2.Name = "txtWareki2"
        Me.txtWareki2.ReadOnly = True
        Me.txtWareki2.Size = New System.Drawing.Size(86, 16)
        Me.txtWareki2.TabIndex = 1006
        Me.txtWareki2.TabStop = False
        '
        'frm_santeiKiso
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(462, 204)
        Me.Controls.Add(Me.txtWareki2)
        Me.Controls.Add(Me.txtWareki)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.txt_targetYear)
        Me.Controls.Add(Me.txt_targetMonth)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.txt_kisoDay1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txt_kisoDay3)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txt_kisoDay2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txt_objMonth3)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txt_objMonth2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txt_objYear)
        Me.Controls.Add(Me.txt_objMonth1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.cmd_Exit)
        Me.Controls.Add(Me.cmd_Preview)
        Me.Controls.Add(Me.cmd_Print)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_santeiKiso"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "算定基礎届"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmd_Print As System.Windows.Forms.Button
    Friend WithEvents cmd_Preview As System.Windows.Forms.Button
    Friend WithEvents cmd_Exit As System.Windows.Forms.Button
    Friend WithEvents txt_objYear As System.Windows.Forms.TextBox
    Friend WithEvents txt_objMonth1 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txt_objMonth2 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txt_objMonth3 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txt_kisoDay3 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txt_kisoDay2 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txt_kisoDay1 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txt_targetYear As System.Windows.Forms.TextBox
    Friend WithEvents txt_targetMonth As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtWareki As System.Windows.Forms.TextBox
    Friend WithEvents txtWareki2 As System.Windows.Forms.TextBox
End Class
