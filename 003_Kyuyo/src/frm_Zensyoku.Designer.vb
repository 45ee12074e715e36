<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Zensyoku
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Zensyoku))
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txt_payment = New System.Windows.Forms.TextBox()
        Me.cmd_Close = New System.Windows.Forms.Button()
        Me.cmd_Fix = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txt_hoken = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txt_zeigaku = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(12, 19)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(90, 20)
        Me.Label16.TabIndex = 8
        Me.Label16.Text = "支払金額"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_payment
        '
        Me.txt_payment.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_payment.Location = New System.Drawing.Point(118, 18)
        Me.txt_payment.Margin = New System.Windows.Forms.Padding(4)
        Me.txt_payment.MaxLength = 8
        Me.txt_payment.Name = "txt_payment"
        Me.txt_payment.Size = New System.Drawing.Size(90, 23)
        Me.txt_payment.TabIndex = 0
        Me.txt_payment.Text = "12345678"
        Me.txt_payment.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmd_Close
        '
        Me.cmd_Close.Location = New System.Drawing.Point(121, 148)
        Me.cmd_Close.Name = "cmd_Close"
        Me.cmd_Close.Size = New System.Drawing.Size(87, 29)
        Me.cmd_Close.TabIndex = 4
        Me.cmd_Close.Text = "閉じる"
        Me.cmd_Close.UseVisualStyleBackColor = True
        '
        'cmd_Fix
        '
        Me.cmd_Fix.Location = New System.Drawing.Point(15, 148)
        Me.cmd_Fix.Name = "cmd_Fix"
        Me.cmd_Fix.Size = New System.Drawing.Size(87, 29)
        Me.cmd_Fix.TabIndex = 3
        Me.cmd_Fix.Text = "確定"
        Me.cmd_Fix.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 60)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(90, 20)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "社会保険料"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_hoken
        '
        Me.txt_hoken.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_hoken.Location = New System.Drawing.Point(118, 59)
        Me.txt_hoken.Margin = New System.Windows.Forms.Padding(4)
        Me.txt_hoken.MaxLength = 8
        Me.txt_hoken.Name = "txt_hoken"
        Me.txt_hoken.Size = New System.Drawing.Size(90, 23)
        Me.txt_hoken.TabIndex = 1
        Me.txt_hoken.Text = "12345678"
        Me.txt_hoken.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(12, 102)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(90, 20)
        Me.Label2.TabIndex = 17
        Me.Label2.Text = "徴収税額"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_zeigaku
        '
        Me.txt_zeigaku.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_zeigaku.Location = New System.Drawing.Point(118, 101)
        Me.txt_zeigaku.Margin = New System.Windows.Forms.Padding(4)
        Me.txt_zeigaku.MaxLength = 8
        Me.txt_zeigaku.Name = "txt_zeigaku"
        Me.txt_zeigaku.Size = New System.Drawing.Size(90, 23)
        Me.txt_zeigaku.TabIndex = 2
        Me.txt_zeigaku.Text = "12345678"
        Me.txt_zeigaku.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'frm_Zensyoku
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(222, 189)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txt_zeigaku)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txt_hoken)
        Me.Controls.Add(Me.cmd_Close)
        Me.Controls.Add(Me.cmd_Fix)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.txt_payment)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_Zensyoku"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "前職分情報"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents Label16 As System.Windows.Forms.Label
    Private WithEvents txt_payment As System.Windows.Forms.TextBox
    Private WithEvents cmd_Close As System.Windows.Forms.Button
    Private WithEvents cmd_Fix As System.Windows.Forms.Button
    Private WithEvents Label1 As System.Windows.Forms.Label
    Private WithEvents txt_hoken As System.Windows.Forms.TextBox
    Private WithEvents Label2 As System.Windows.Forms.Label
    Private WithEvents txt_zeigaku As System.Windows.Forms.TextBox
End Class
