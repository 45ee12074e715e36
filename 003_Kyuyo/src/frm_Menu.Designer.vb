<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Menu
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
        Me.cmd_Company = New System.Windows.Forms.Button
        Me.cmd_Employee = New System.Windows.Forms.Button
        Me.cmd_Syouyo = New System.Windows.Forms.Button
        Me.cmd_Nencho = New System.Windows.Forms.Button
        Me.cmd_GensenChosyuHyo_Input = New System.Windows.Forms.Button
        Me.cmd_GensenChosyuBo = New System.Windows.Forms.Button
        Me.cmd_GensenChosyuHyo = New System.Windows.Forms.Button
        Me.cmd_GensenChosyuHyo_2 = New System.Windows.Forms.Button
        Me.cmd_Kinsyu_Kyuyo = New System.Windows.Forms.Button
        Me.cmd_Kinsyu_Syouyo = New System.Windows.Forms.Button
        Me.cmd_SyotokuzeiKeisansyo = New System.Windows.Forms.Button
        Me.cmd_TinginSyuukei = New System.Windows.Forms.Button
        Me.cmd_santeiKiso = New System.Windows.Forms.Button
        Me.cmd_Tatsujin = New System.Windows.Forms.Button
        Me.cmd_Yayoi = New System.Windows.Forms.Button
        Me.cmd_Backup = New System.Windows.Forms.Button
        Me.cmd_End = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'cmd_Company
        '
        Me.cmd_Company.Location = New System.Drawing.Point(12, 12)
        Me.cmd_Company.Name = "cmd_Company"
        Me.cmd_Company.Size = New System.Drawing.Size(160, 36)
        Me.cmd_Company.TabIndex = 0
        Me.cmd_Company.Text = "会社"
        Me.cmd_Company.UseVisualStyleBackColor = True
        '
        'cmd_Employee
        '
        Me.cmd_Employee.Location = New System.Drawing.Point(12, 56)
        Me.cmd_Employee.Name = "cmd_Employee"
        Me.cmd_Employee.Size = New System.Drawing.Size(160, 36)
        Me.cmd_Employee.TabIndex = 1
        Me.cmd_Employee.Text = "従業員"
        Me.cmd_Employee.UseVisualStyleBackColor = True
        '
        'cmd_Syouyo
        '
        Me.cmd_Syouyo.Location = New System.Drawing.Point(12, 100)
        Me.cmd_Syouyo.Name = "cmd_Syouyo"
        Me.cmd_Syouyo.Size = New System.Drawing.Size(160, 36)
        Me.cmd_Syouyo.TabIndex = 2
        Me.cmd_Syouyo.Text = "賞与"
        Me.cmd_Syouyo.UseVisualStyleBackColor = True
        '
        'cmd_Nencho
        '
        Me.cmd_Nencho.Location = New System.Drawing.Point(12, 144)
        Me.cmd_Nencho.Name = "cmd_Nencho"
        Me.cmd_Nencho.Size = New System.Drawing.Size(160, 36)
        Me.cmd_Nencho.TabIndex = 3
        Me.cmd_Nencho.Text = "年末調整"
        Me.cmd_Nencho.UseVisualStyleBackColor = True
        '
        'cmd_GensenChosyuHyo_Input
        '
        Me.cmd_GensenChosyuHyo_Input.Location = New System.Drawing.Point(12, 188)
        Me.cmd_GensenChosyuHyo_Input.Name = "cmd_GensenChosyuHyo_Input"
        Me.cmd_GensenChosyuHyo_Input.Size = New System.Drawing.Size(160, 36)
        Me.cmd_GensenChosyuHyo_Input.TabIndex = 4
        Me.cmd_GensenChosyuHyo_Input.Text = "源泉徴収票入力"
        Me.cmd_GensenChosyuHyo_Input.UseVisualStyleBackColor = True
        '
        'cmd_GensenChosyuBo
        '
        Me.cmd_GensenChosyuBo.Location = New System.Drawing.Point(180, 12)
        Me.cmd_GensenChosyuBo.Name = "cmd_GensenChosyuBo"
        Me.cmd_GensenChosyuBo.Size = New System.Drawing.Size(160, 36)
        Me.cmd_GensenChosyuBo.TabIndex = 5
        Me.cmd_GensenChosyuBo.Text = "源泉徴収簿"
        Me.cmd_GensenChosyuBo.UseVisualStyleBackColor = True
        '
        'cmd_GensenChosyuHyo
        '
        Me.cmd_GensenChosyuHyo.Location = New System.Drawing.Point(180, 56)
        Me.cmd_GensenChosyuHyo.Name = "cmd_GensenChosyuHyo"
        Me.cmd_GensenChosyuHyo.Size = New System.Drawing.Size(160, 36)
        Me.cmd_GensenChosyuHyo.TabIndex = 6
        Me.cmd_GensenChosyuHyo.Text = "源泉徴収票(簡易)"
        Me.cmd_GensenChosyuHyo.UseVisualStyleBackColor = True
        '
        'cmd_GensenChosyuHyo_2
        '
        Me.cmd_GensenChosyuHyo_2.Location = New System.Drawing.Point(180, 100)
        Me.cmd_GensenChosyuHyo_2.Name = "cmd_GensenChosyuHyo_2"
        Me.cmd_GensenChosyuHyo_2.Size = New System.Drawing.Size(160, 36)
        Me.cmd_GensenChosyuHyo_2.TabIndex = 7
        Me.cmd_GensenChosyuHyo_2.Text = "源泉徴収票"
        Me.cmd_GensenChosyuHyo_2.UseVisualStyleBackColor = True
        '
        'cmd_Kinsyu_Kyuyo
        '
        Me.cmd_Kinsyu_Kyuyo.Location = New System.Drawing.Point(180, 144)
        Me.cmd_Kinsyu_Kyuyo.Name = "cmd_Kinsyu_Kyuyo"
        Me.cmd_Kinsyu_Kyuyo.Size = New System.Drawing.Size(160, 36)
        Me.cmd_Kinsyu_Kyuyo.TabIndex = 8
        Me.cmd_Kinsyu_Kyuyo.Text = "金種表(給与)"
        Me.cmd_Kinsyu_Kyuyo.UseVisualStyleBackColor = True
        '
        'cmd_Kinsyu_Syouyo
        '
        Me.cmd_Kinsyu_Syouyo.Location = New System.Drawing.Point(180, 188)
        Me.cmd_Kinsyu_Syouyo.Name = "cmd_Kinsyu_Syouyo"
        Me.cmd_Kinsyu_Syouyo.Size = New System.Drawing.Size(160, 36)
        Me.cmd_Kinsyu_Syouyo.TabIndex = 9
        Me.cmd_Kinsyu_Syouyo.Text = "金種表(賞与)"
        Me.cmd_Kinsyu_Syouyo.UseVisualStyleBackColor = True
        '
        'cmd_SyotokuzeiKeisansyo
        '
        Me.cmd_SyotokuzeiKeisansyo.Location = New System.Drawing.Point(180, 232)
        Me.cmd_SyotokuzeiKeisansyo.Name = "cmd_SyotokuzeiKeisansyo"
        Me.cmd_SyotokuzeiKeisansyo.Size = New System.Drawing.Size(160, 36)
        Me.cmd_SyotokuzeiKeisansyo.TabIndex = 10
        Me.cmd_SyotokuzeiKeisansyo.Text = "所得税徴収高計算"
        Me.cmd_SyotokuzeiKeisansyo.UseVisualStyleBackColor = True
        '
        'cmd_TinginSyuukei
        '
        Me.cmd_TinginSyuukei.Location = New System.Drawing.Point(348, 12)
        Me.cmd_TinginSyuukei.Name = "cmd_TinginSyuukei"
        Me.cmd_TinginSyuukei.Size = New System.Drawing.Size(160, 36)
        Me.cmd_TinginSyuukei.TabIndex = 11
        Me.cmd_TinginSyuukei.Text = "賃金集計"
        Me.cmd_TinginSyuukei.UseVisualStyleBackColor = True
        '
        'cmd_santeiKiso
        '
        Me.cmd_santeiKiso.Location = New System.Drawing.Point(348, 56)
        Me.cmd_santeiKiso.Name = "cmd_santeiKiso"
        Me.cmd_santeiKiso.Size = New System.Drawing.Size(160, 36)
        Me.cmd_santeiKiso.TabIndex = 12
        Me.cmd_santeiKiso.Text = "算定基礎届"
        Me.cmd_santeiKiso.UseVisualStyleBackColor = True
        '
        'cmd_Tatsujin
        '
        Me.cmd_Tatsujin.Location = New System.Drawing.Point(348, 100)
        Me.cmd_Tatsujin.Name = "cmd_Tatsujin"
        Me.cmd_Tatsujin.Size = New System.Drawing.Size(160, 36)
        Me.cmd_Tatsujin.TabIndex = 13
        Me.cmd_Tatsujin.Text = "達人連携"
        Me.cmd_Tatsujin.UseVisualStyleBackColor = True
        '
        'cmd_Yayoi
        '
        Me.cmd_Yayoi.Location = New System.Drawing.Point(348, 144)
        Me.cmd_Yayoi.Name = "cmd_Yayoi"
        Me.cmd_Yayoi.Size = New System.Drawing.Size(160, 36)
        Me.cmd_Yayoi.TabIndex = 14
        Me.cmd_Yayoi.Text = "弥生連携"
        Me.cmd_Yayoi.UseVisualStyleBackColor = True
        '
        'cmd_Backup
        '
        Me.cmd_Backup.Location = New System.Drawing.Point(348, 188)
        Me.cmd_Backup.Name = "cmd_Backup"
        Me.cmd_Backup.Size = New System.Drawing.Size(160, 36)
        Me.cmd_Backup.TabIndex = 15
        Me.cmd_Backup.Text = "バックアップ"
        Me.cmd_Backup.UseVisualStyleBackColor = True
        '
        'cmd_End
        '
        Me.cmd_End.Location = New System.Drawing.Point(348, 232)
        Me.cmd_End.Name = "cmd_End"
        Me.cmd_End.Size = New System.Drawing.Size(160, 36)
        Me.cmd_End.TabIndex = 16
        Me.cmd_End.Text = "終了"
        Me.cmd_End.UseVisualStyleBackColor = True
        '
        'frm_Menu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(516, 276)
        Me.Controls.Add(Me.cmd_Company)
        Me.Controls.Add(Me.cmd_Employee)
        Me.Controls.Add(Me.cmd_Syouyo)
        Me.Controls.Add(Me.cmd_Nencho)
        Me.Controls.Add(Me.cmd_GensenChosyuHyo_Input)
        Me.Controls.Add(Me.cmd_GensenChosyuBo)
        Me.Controls.Add(Me.cmd_GensenChosyuHyo)
        Me.Controls.Add(Me.cmd_GensenChosyuHyo_2)
        Me.Controls.Add(Me.cmd_Kinsyu_Kyuyo)
        Me.Controls.Add(Me.cmd_Kinsyu_Syouyo)
        Me.Controls.Add(Me.cmd_SyotokuzeiKeisansyo)
        Me.Controls.Add(Me.cmd_TinginSyuukei)
        Me.Controls.Add(Me.cmd_santeiKiso)
        Me.Controls.Add(Me.cmd_Tatsujin)
        Me.Controls.Add(Me.cmd_Yayoi)
        Me.Controls.Add(Me.cmd_Backup)
        Me.Controls.Add(Me.cmd_End)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.Name = "frm_Menu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "給与 メニュー"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cmd_Company As System.Windows.Forms.Button
    Friend WithEvents cmd_Employee As System.Windows.Forms.Button
    Friend WithEvents cmd_Syouyo As System.Windows.Forms.Button
    Friend WithEvents cmd_Nencho As System.Windows.Forms.Button
    Friend WithEvents cmd_GensenChosyuHyo_Input As System.Windows.Forms.Button
    Friend WithEvents cmd_GensenChosyuBo As System.Windows.Forms.Button
    Friend WithEvents cmd_GensenChosyuHyo As System.Windows.Forms.Button
    Friend WithEvents cmd_GensenChosyuHyo_2 As System.Windows.Forms.Button
    Friend WithEvents cmd_Kinsyu_Kyuyo As System.Windows.Forms.Button
    Friend WithEvents cmd_Kinsyu_Syouyo As System.Windows.Forms.Button
    Friend WithEvents cmd_SyotokuzeiKeisansyo As System.Windows.Forms.Button
    Friend WithEvents cmd_TinginSyuukei As System.Windows.Forms.Button
    Friend WithEvents cmd_santeiKiso As System.Windows.Forms.Button
    Friend WithEvents cmd_Tatsujin As System.Windows.Forms.Button
    Friend WithEvents cmd_Yayoi As System.Windows.Forms.Button
    Friend WithEvents cmd_Backup As System.Windows.Forms.Button
    Friend WithEvents cmd_End As System.Windows.Forms.Button
End Class
