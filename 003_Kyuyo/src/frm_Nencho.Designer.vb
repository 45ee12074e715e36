Partial Class frm_Nencho
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Nencho))
        Me.txt_Year = New System.Windows.Forms.TextBox
        Me.chk_Delete07 = New System.Windows.Forms.CheckBox
        Me.chk_Delete06 = New System.Windows.Forms.CheckBox
        Me.chk_Delete05 = New System.Windows.Forms.CheckBox
        Me.chk_Delete04 = New System.Windows.Forms.CheckBox
        Me.chk_Delete03 = New System.Windows.Forms.CheckBox
        Me.chk_Delete02 = New System.Windows.Forms.CheckBox
        Me.chk_Delete01 = New System.Windows.Forms.CheckBox
        Me.cmd_Save = New System.Windows.Forms.Button
        Me.cmd_close = New System.Windows.Forms.Button
        Me.cmd_Kojin07 = New System.Windows.Forms.Button
        Me.cmd_Kojin06 = New System.Windows.Forms.Button
        Me.cmd_Kojin05 = New System.Windows.Forms.Button
        Me.cmd_Kojin04 = New System.Windows.Forms.Button
        Me.cmd_Kojin03 = New System.Windows.Forms.Button
        Me.cmd_Kojin02 = New System.Windows.Forms.Button
        Me.cmd_Kojin01 = New System.Windows.Forms.Button
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.hsb_input = New System.Windows.Forms.HScrollBar
        Me.Label3 = New System.Windows.Forms.Label
        Me.txt_Name07 = New System.Windows.Forms.TextBox
        Me.txt_Name06 = New System.Windows.Forms.TextBox
        Me.txt_Name05 = New System.Windows.Forms.TextBox
        Me.txt_Name04 = New System.Windows.Forms.TextBox
        Me.txt_Name03 = New System.Windows.Forms.TextBox
        Me.txt_Name02 = New System.Windows.Forms.TextBox
        Me.txt_Name01 = New System.Windows.Forms.TextBox
        Me.txt_Syamei = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.txt_Sikyu02_02 = New System.Windows.Forms.TextBox
        Me.txt_Sikyu02_01 = New System.Windows.Forms.TextBox
        Me.txt_Sikyu02_03 = New System.Windows.Forms.TextBox
        Me.txt_Sikyu02_04 = New System.Windows.Forms.TextBox
        Me.txt_NenZeigaku_07 = New System.Windows.Forms.TextBox
        Me.txt_Sikyu02_05 = New System.Windows.Forms.TextBox
        Me.txt_NenZeigaku_06 = New System.Windows.Forms.TextBox
        Me.txt_Sikyu02_06 = New System.Windows.Forms.TextBox
        Me.txt_Sikyu01_01 = New System.Windows.Forms.TextBox
        Me.txt_Sikyu02_07 = New System.Windows.Forms.TextBox
        Me.txt_NenZeigaku_05 = New System.Windows.Forms.TextBox
        Me.txt_Koujyo01_01 = New System.Windows.Forms.TextBox
        Me.txt_Sikyu01_02 = New System.Windows.Forms.TextBox
        Me.txt_Koujyo01_02 = New System.Windows.Forms.TextBox
        Me.txt_NenZeigaku_04 = New System.Windows.Forms.TextBox
        Me.lbl_Sikyu01 = New System.Windows.Forms.Label
        Me.txt_Sikyu01_03 = New System.Windows.Forms.TextBox
        Me.txt_Koujyo01_03 = New System.Windows.Forms.TextBox
        Me.txt_Sikyu01_04 = New System.Windows.Forms.TextBox
        Me.txt_NenZeigaku_03 = New System.Windows.Forms.TextBox
        Me.txt_Koujyo01_04 = New System.Windows.Forms.TextBox
        Me.txt_Sikyu01_05 = New System.Windows.Forms.TextBox
        Me.txt_Koujyo01_05 = New System.Windows.Forms.TextBox
        Me.txt_NenZeigaku_02 = New System.Windows.Forms.TextBox
        Me.txt_Koujyo01_06 = New System.Windows.Forms.TextBox
        Me.txt_Sikyu01_06 = New System.Windows.Forms.TextBox
        Me.txt_Koujyo01_07 = New System.Windows.Forms.TextBox
        Me.txt_NenZeigaku_01 = New System.Windows.Forms.TextBox
        Me.txt_Koujyo02_01 = New System.Windows.Forms.TextBox
        Me.txt_Sikyu01_07 = New System.Windows.Forms.TextBox
        Me.txt_Koujyo02_02 = New System.Windows.Forms.TextBox
        Me.txt_Koujyo02_03 = New System.Windows.Forms.TextBox
        Me.txt_Koujyo02_04 = New System.Windows.Forms.TextBox
        Me.txt_Koujyo02_05 = New System.Windows.Forms.TextBox
        Me.txt_Koujyo02_06 = New System.Windows.Forms.TextBox
        Me.txt_Koujyo02_07 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.txt_Sashihiki_07 = New System.Windows.Forms.TextBox
        Me.txt_Sashihiki_06 = New System.Windows.Forms.TextBox
        Me.txt_Sashihiki_05 = New System.Windows.Forms.TextBox
        Me.txt_Sashihiki_04 = New System.Windows.Forms.TextBox
        Me.txt_Sashihiki_03 = New System.Windows.Forms.TextBox
        Me.txt_Sashihiki_02 = New System.Windows.Forms.TextBox
        Me.txt_Sashihiki_01 = New System.Windows.Forms.TextBox
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.StatusStrip = New System.Windows.Forms.StatusStrip
        Me.tsLbl_info = New System.Windows.Forms.ToolStripStatusLabel
        Me.StatusStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'txt_Year
        '
        Me.txt_Year.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Year.Font = New System.Drawing.Font("ＭＳ ゴシック", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_Year.Location = New System.Drawing.Point(11, 7)
        Me.txt_Year.Name = "txt_Year"
        Me.txt_Year.ReadOnly = True
        Me.txt_Year.Size = New System.Drawing.Size(75, 31)
        Me.txt_Year.TabIndex = 0
        Me.txt_Year.TabStop = False
        Me.txt_Year.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chk_Delete07
        '
        Me.chk_Delete07.Location = New System.Drawing.Point(718, 57)
        Me.chk_Delete07.Name = "chk_Delete07"
        Me.chk_Delete07.Size = New System.Drawing.Size(89, 20)
        Me.chk_Delete07.TabIndex = 54
        Me.chk_Delete07.Text = "削除"
        Me.chk_Delete07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chk_Delete07.UseVisualStyleBackColor = True
        '
        'chk_Delete06
        '
        Me.chk_Delete06.Location = New System.Drawing.Point(622, 57)
        Me.chk_Delete06.Name = "chk_Delete06"
        Me.chk_Delete06.Size = New System.Drawing.Size(89, 20)
        Me.chk_Delete06.TabIndex = 45
        Me.chk_Delete06.Text = "削除"
        Me.chk_Delete06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chk_Delete06.UseVisualStyleBackColor = True
        '
        'chk_Delete05
        '
        Me.chk_Delete05.Location = New System.Drawing.Point(526, 57)
        Me.chk_Delete05.Name = "chk_Delete05"
        Me.chk_Delete05.Size = New System.Drawing.Size(89, 20)
        Me.chk_Delete05.TabIndex = 36
        Me.chk_Delete05.Text = "削除"
        Me.chk_Delete05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chk_Delete05.UseVisualStyleBackColor = True
        '
        'chk_Delete04
        '
        Me.chk_Delete04.Location = New System.Drawing.Point(431, 57)
        Me.chk_Delete04.Name = "chk_Delete04"
        Me.chk_Delete04.Size = New System.Drawing.Size(89, 20)
        Me.chk_Delete04.TabIndex = 27
        Me.chk_Delete04.Text = "削除"
        Me.chk_Delete04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chk_Delete04.UseVisualStyleBackColor = True
        '
        'chk_Delete03
        '
        Me.chk_Delete03.Location = New System.Drawing.Point(334, 57)
        Me.chk_Delete03.Name = "chk_Delete03"
        Me.chk_Delete03.Size = New System.Drawing.Size(89, 20)
        Me.chk_Delete03.TabIndex = 18
        Me.chk_Delete03.Text = "削除"
        Me.chk_Delete03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chk_Delete03.UseVisualStyleBackColor = True
        '
        'chk_Delete02
        '
        Me.chk_Delete02.Location = New System.Drawing.Point(239, 57)
        Me.chk_Delete02.Name = "chk_Delete02"
        Me.chk_Delete02.Size = New System.Drawing.Size(89, 20)
        Me.chk_Delete02.TabIndex = 9
        Me.chk_Delete02.Text = "削除"
        Me.chk_Delete02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chk_Delete02.UseVisualStyleBackColor = True
        '
        'chk_Delete01
        '
        Me.chk_Delete01.Location = New System.Drawing.Point(143, 57)
        Me.chk_Delete01.Name = "chk_Delete01"
        Me.chk_Delete01.Size = New System.Drawing.Size(89, 20)
        Me.chk_Delete01.TabIndex = 0
        Me.chk_Delete01.Text = "削除"
        Me.chk_Delete01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chk_Delete01.UseVisualStyleBackColor = True
        '
        'cmd_Save
        '
        Me.cmd_Save.Location = New System.Drawing.Point(622, 341)
        Me.cmd_Save.Name = "cmd_Save"
        Me.cmd_Save.Size = New System.Drawing.Size(90, 23)
        Me.cmd_Save.TabIndex = 63
        Me.cmd_Save.Text = "書込"
        Me.cmd_Save.UseVisualStyleBackColor = True
        '
        'cmd_close
        '
        Me.cmd_close.Location = New System.Drawing.Point(718, 341)
        Me.cmd_close.Name = "cmd_close"
        Me.cmd_close.Size = New System.Drawing.Size(90, 23)
        Me.cmd_close.TabIndex = 64
        Me.cmd_close.Text = "閉じる"
        Me.cmd_close.UseVisualStyleBackColor = True
        '
        'cmd_Kojin07
        '
        Me.cmd_Kojin07.Location = New System.Drawing.Point(718, 83)
        Me.cmd_Kojin07.Name = "cmd_Kojin07"
        Me.cmd_Kojin07.Size = New System.Drawing.Size(89, 23)
        Me.cmd_Kojin07.TabIndex = 55
        Me.cmd_Kojin07.Text = "従業員"
        Me.cmd_Kojin07.UseVisualStyleBackColor = True
        '
        'cmd_Kojin06
        '
        Me.cmd_Kojin06.Location = New System.Drawing.Point(622, 83)
        Me.cmd_Kojin06.Name = "cmd_Kojin06"
        Me.cmd_Kojin06.Size = New System.Drawing.Size(89, 23)
        Me.cmd_Kojin06.TabIndex = 46
        Me.cmd_Kojin06.Text = "従業員"
        Me.cmd_Kojin06.UseVisualStyleBackColor = True
        '
        'cmd_Kojin05
        '
        Me.cmd_Kojin05.Location = New System.Drawing.Point(526, 83)
        Me.cmd_Kojin05.Name = "cmd_Kojin05"
        Me.cmd_Kojin05.Size = New System.Drawing.Size(89, 23)
        Me.cmd_Kojin05.TabIndex = 37
        Me.cmd_Kojin05.Text = "従業員"
        Me.cmd_Kojin05.UseVisualStyleBackColor = True
        '
        'cmd_Kojin04
        '
        Me.cmd_Kojin04.Location = New System.Drawing.Point(430, 83)
        Me.cmd_Kojin04.Name = "cmd_Kojin04"
        Me.cmd_Kojin04.Size = New System.Drawing.Size(89, 23)
        Me.cmd_Kojin04.TabIndex = 28
        Me.cmd_Kojin04.Text = "従業員"
        Me.cmd_Kojin04.UseVisualStyleBackColor = True
        '
        'cmd_Kojin03
        '
        Me.cmd_Kojin03.Location = New System.Drawing.Point(333, 83)
        Me.cmd_Kojin03.Name = "cmd_Kojin03"
        Me.cmd_Kojin03.Size = New System.Drawing.Size(89, 23)
        Me.cmd_Kojin03.TabIndex = 19
        Me.cmd_Kojin03.Text = "従業員"
        Me.cmd_Kojin03.UseVisualStyleBackColor = True
        '
        'cmd_Kojin02
        '
        Me.cmd_Kojin02.Location = New System.Drawing.Point(238, 83)
        Me.cmd_Kojin02.Name = "cmd_Kojin02"
        Me.cmd_Kojin02.Size = New System.Drawing.Size(89, 23)
        Me.cmd_Kojin02.TabIndex = 10
        Me.cmd_Kojin02.Text = "従業員"
        Me.cmd_Kojin02.UseVisualStyleBackColor = True
        '
        'cmd_Kojin01
        '
        Me.cmd_Kojin01.Location = New System.Drawing.Point(142, 83)
        Me.cmd_Kojin01.Name = "cmd_Kojin01"
        Me.cmd_Kojin01.Size = New System.Drawing.Size(89, 23)
        Me.cmd_Kojin01.TabIndex = 1
        Me.cmd_Kojin01.Text = "従業員"
        Me.cmd_Kojin01.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(419, 14)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(41, 20)
        Me.Label6.TabIndex = 880
        Me.Label6.Text = "社名"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(90, 13)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(46, 20)
        Me.Label5.TabIndex = 879
        Me.Label5.Text = "年分"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'hsb_input
        '
        Me.hsb_input.Location = New System.Drawing.Point(142, 141)
        Me.hsb_input.Name = "hsb_input"
        Me.hsb_input.Size = New System.Drawing.Size(666, 17)
        Me.hsb_input.TabIndex = 860
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(46, 113)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(90, 20)
        Me.Label3.TabIndex = 859
        Me.Label3.Text = "社員名"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_Name07
        '
        Me.txt_Name07.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Name07.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txt_Name07.Location = New System.Drawing.Point(718, 112)
        Me.txt_Name07.MaxLength = 7
        Me.txt_Name07.Name = "txt_Name07"
        Me.txt_Name07.ReadOnly = True
        Me.txt_Name07.Size = New System.Drawing.Size(90, 23)
        Me.txt_Name07.TabIndex = 56
        Me.txt_Name07.TabStop = False
        '
        'txt_Name06
        '
        Me.txt_Name06.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Name06.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txt_Name06.Location = New System.Drawing.Point(622, 112)
        Me.txt_Name06.MaxLength = 7
        Me.txt_Name06.Name = "txt_Name06"
        Me.txt_Name06.ReadOnly = True
        Me.txt_Name06.Size = New System.Drawing.Size(90, 23)
        Me.txt_Name06.TabIndex = 47
        Me.txt_Name06.TabStop = False
        '
        'txt_Name05
        '
        Me.txt_Name05.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Name05.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txt_Name05.Location = New System.Drawing.Point(526, 112)
        Me.txt_Name05.MaxLength = 7
        Me.txt_Name05.Name = "txt_Name05"
        Me.txt_Name05.ReadOnly = True
        Me.txt_Name05.Size = New System.Drawing.Size(90, 23)
        Me.txt_Name05.TabIndex = 38
        Me.txt_Name05.TabStop = False
        '
        'txt_Name04
        '
        Me.txt_Name04.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Name04.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txt_Name04.Location = New System.Drawing.Point(430, 112)
        Me.txt_Name04.MaxLength = 7
        Me.txt_Name04.Name = "txt_Name04"
        Me.txt_Name04.ReadOnly = True
        Me.txt_Name04.Size = New System.Drawing.Size(90, 23)
        Me.txt_Name04.TabIndex = 29
        Me.txt_Name04.TabStop = False
        '
        'txt_Name03
        '
        Me.txt_Name03.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Name03.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txt_Name03.Location = New System.Drawing.Point(334, 112)
        Me.txt_Name03.MaxLength = 7
        Me.txt_Name03.Name = "txt_Name03"
        Me.txt_Name03.ReadOnly = True
        Me.txt_Name03.Size = New System.Drawing.Size(90, 23)
        Me.txt_Name03.TabIndex = 20
        Me.txt_Name03.TabStop = False
        '
        'txt_Name02
        '
        Me.txt_Name02.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Name02.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txt_Name02.Location = New System.Drawing.Point(238, 112)
        Me.txt_Name02.MaxLength = 7
        Me.txt_Name02.Name = "txt_Name02"
        Me.txt_Name02.ReadOnly = True
        Me.txt_Name02.Size = New System.Drawing.Size(90, 23)
        Me.txt_Name02.TabIndex = 11
        Me.txt_Name02.TabStop = False
        '
        'txt_Name01
        '
        Me.txt_Name01.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Name01.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txt_Name01.Location = New System.Drawing.Point(142, 112)
        Me.txt_Name01.MaxLength = 7
        Me.txt_Name01.Name = "txt_Name01"
        Me.txt_Name01.ReadOnly = True
        Me.txt_Name01.Size = New System.Drawing.Size(90, 23)
        Me.txt_Name01.TabIndex = 2
        Me.txt_Name01.TabStop = False
        '
        'txt_Syamei
        '
        Me.txt_Syamei.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Syamei.Location = New System.Drawing.Point(460, 12)
        Me.txt_Syamei.Name = "txt_Syamei"
        Me.txt_Syamei.ReadOnly = True
        Me.txt_Syamei.Size = New System.Drawing.Size(347, 23)
        Me.txt_Syamei.TabIndex = 851
        Me.txt_Syamei.TabStop = False
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.Location = New System.Drawing.Point(12, 271)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(28, 20)
        Me.Label15.TabIndex = 1035
        Me.Label15.Text = "5"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.Location = New System.Drawing.Point(12, 236)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(28, 20)
        Me.Label11.TabIndex = 1033
        Me.Label11.Text = "4"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(12, 212)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(28, 20)
        Me.Label10.TabIndex = 1032
        Me.Label10.Text = "3"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(12, 188)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(28, 20)
        Me.Label9.TabIndex = 1031
        Me.Label9.Text = "2"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(12, 164)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(28, 20)
        Me.Label8.TabIndex = 1030
        Me.Label8.Text = "1"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_Sikyu02_02
        '
        Me.txt_Sikyu02_02.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Sikyu02_02.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Sikyu02_02.Location = New System.Drawing.Point(238, 188)
        Me.txt_Sikyu02_02.MaxLength = 7
        Me.txt_Sikyu02_02.Name = "txt_Sikyu02_02"
        Me.txt_Sikyu02_02.ReadOnly = True
        Me.txt_Sikyu02_02.Size = New System.Drawing.Size(90, 23)
        Me.txt_Sikyu02_02.TabIndex = 13
        Me.txt_Sikyu02_02.TabStop = False
        Me.txt_Sikyu02_02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Sikyu02_01
        '
        Me.txt_Sikyu02_01.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Sikyu02_01.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Sikyu02_01.Location = New System.Drawing.Point(142, 188)
        Me.txt_Sikyu02_01.MaxLength = 7
        Me.txt_Sikyu02_01.Name = "txt_Sikyu02_01"
        Me.txt_Sikyu02_01.ReadOnly = True
        Me.txt_Sikyu02_01.Size = New System.Drawing.Size(90, 23)
        Me.txt_Sikyu02_01.TabIndex = 4
        Me.txt_Sikyu02_01.TabStop = False
        Me.txt_Sikyu02_01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Sikyu02_03
        '
        Me.txt_Sikyu02_03.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Sikyu02_03.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Sikyu02_03.Location = New System.Drawing.Point(334, 188)
        Me.txt_Sikyu02_03.MaxLength = 7
        Me.txt_Sikyu02_03.Name = "txt_Sikyu02_03"
        Me.txt_Sikyu02_03.ReadOnly = True
        Me.txt_Sikyu02_03.Size = New System.Drawing.Size(90, 23)
        Me.txt_Sikyu02_03.TabIndex = 22
        Me.txt_Sikyu02_03.TabStop = False
        Me.txt_Sikyu02_03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Sikyu02_04
        '
        Me.txt_Sikyu02_04.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Sikyu02_04.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Sikyu02_04.Location = New System.Drawing.Point(430, 188)
        Me.txt_Sikyu02_04.MaxLength = 7
        Me.txt_Sikyu02_04.Name = "txt_Sikyu02_04"
        Me.txt_Sikyu02_04.ReadOnly = True
        Me.txt_Sikyu02_04.Size = New System.Drawing.Size(90, 23)
        Me.txt_Sikyu02_04.TabIndex = 31
        Me.txt_Sikyu02_04.TabStop = False
        Me.txt_Sikyu02_04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_NenZeigaku_07
        '
        Me.txt_NenZeigaku_07.BackColor = System.Drawing.SystemColors.Window
        Me.txt_NenZeigaku_07.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_NenZeigaku_07.Location = New System.Drawing.Point(718, 270)
        Me.txt_NenZeigaku_07.MaxLength = 7
        Me.txt_NenZeigaku_07.Name = "txt_NenZeigaku_07"
        Me.txt_NenZeigaku_07.Size = New System.Drawing.Size(90, 23)
        Me.txt_NenZeigaku_07.TabIndex = 61
        Me.txt_NenZeigaku_07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Sikyu02_05
        '
        Me.txt_Sikyu02_05.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Sikyu02_05.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Sikyu02_05.Location = New System.Drawing.Point(526, 188)
        Me.txt_Sikyu02_05.MaxLength = 7
        Me.txt_Sikyu02_05.Name = "txt_Sikyu02_05"
        Me.txt_Sikyu02_05.ReadOnly = True
        Me.txt_Sikyu02_05.Size = New System.Drawing.Size(90, 23)
        Me.txt_Sikyu02_05.TabIndex = 40
        Me.txt_Sikyu02_05.TabStop = False
        Me.txt_Sikyu02_05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_NenZeigaku_06
        '
        Me.txt_NenZeigaku_06.BackColor = System.Drawing.SystemColors.Window
        Me.txt_NenZeigaku_06.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_NenZeigaku_06.Location = New System.Drawing.Point(622, 270)
        Me.txt_NenZeigaku_06.MaxLength = 7
        Me.txt_NenZeigaku_06.Name = "txt_NenZeigaku_06"
        Me.txt_NenZeigaku_06.Size = New System.Drawing.Size(90, 23)
        Me.txt_NenZeigaku_06.TabIndex = 52
        Me.txt_NenZeigaku_06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Sikyu02_06
        '
        Me.txt_Sikyu02_06.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Sikyu02_06.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Sikyu02_06.Location = New System.Drawing.Point(622, 188)
        Me.txt_Sikyu02_06.MaxLength = 7
        Me.txt_Sikyu02_06.Name = "txt_Sikyu02_06"
        Me.txt_Sikyu02_06.ReadOnly = True
        Me.txt_Sikyu02_06.Size = New System.Drawing.Size(90, 23)
        Me.txt_Sikyu02_06.TabIndex = 49
        Me.txt_Sikyu02_06.TabStop = False
        Me.txt_Sikyu02_06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Sikyu01_01
        '
        Me.txt_Sikyu01_01.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Sikyu01_01.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Sikyu01_01.Location = New System.Drawing.Point(142, 165)
        Me.txt_Sikyu01_01.MaxLength = 7
        Me.txt_Sikyu01_01.Name = "txt_Sikyu01_01"
        Me.txt_Sikyu01_01.ReadOnly = True
        Me.txt_Sikyu01_01.Size = New System.Drawing.Size(90, 23)
        Me.txt_Sikyu01_01.TabIndex = 3
        Me.txt_Sikyu01_01.TabStop = False
        Me.txt_Sikyu01_01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Sikyu02_07
        '
        Me.txt_Sikyu02_07.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Sikyu02_07.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Sikyu02_07.Location = New System.Drawing.Point(718, 188)
        Me.txt_Sikyu02_07.MaxLength = 7
        Me.txt_Sikyu02_07.Name = "txt_Sikyu02_07"
        Me.txt_Sikyu02_07.ReadOnly = True
        Me.txt_Sikyu02_07.Size = New System.Drawing.Size(90, 23)
        Me.txt_Sikyu02_07.TabIndex = 58
        Me.txt_Sikyu02_07.TabStop = False
        Me.txt_Sikyu02_07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_NenZeigaku_05
        '
        Me.txt_NenZeigaku_05.BackColor = System.Drawing.SystemColors.Window
        Me.txt_NenZeigaku_05.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_NenZeigaku_05.Location = New System.Drawing.Point(526, 270)
        Me.txt_NenZeigaku_05.MaxLength = 7
        Me.txt_NenZeigaku_05.Name = "txt_NenZeigaku_05"
        Me.txt_NenZeigaku_05.Size = New System.Drawing.Size(90, 23)
        Me.txt_NenZeigaku_05.TabIndex = 43
        Me.txt_NenZeigaku_05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Koujyo01_01
        '
        Me.txt_Koujyo01_01.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Koujyo01_01.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Koujyo01_01.Location = New System.Drawing.Point(142, 211)
        Me.txt_Koujyo01_01.MaxLength = 7
        Me.txt_Koujyo01_01.Name = "txt_Koujyo01_01"
        Me.txt_Koujyo01_01.ReadOnly = True
        Me.txt_Koujyo01_01.Size = New System.Drawing.Size(90, 23)
        Me.txt_Koujyo01_01.TabIndex = 5
        Me.txt_Koujyo01_01.TabStop = False
        Me.txt_Koujyo01_01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Sikyu01_02
        '
        Me.txt_Sikyu01_02.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Sikyu01_02.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Sikyu01_02.Location = New System.Drawing.Point(238, 165)
        Me.txt_Sikyu01_02.MaxLength = 7
        Me.txt_Sikyu01_02.Name = "txt_Sikyu01_02"
        Me.txt_Sikyu01_02.ReadOnly = True
        Me.txt_Sikyu01_02.Size = New System.Drawing.Size(90, 23)
        Me.txt_Sikyu01_02.TabIndex = 12
        Me.txt_Sikyu01_02.TabStop = False
        Me.txt_Sikyu01_02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Koujyo01_02
        '
        Me.txt_Koujyo01_02.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Koujyo01_02.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Koujyo01_02.Location = New System.Drawing.Point(238, 211)
        Me.txt_Koujyo01_02.MaxLength = 7
        Me.txt_Koujyo01_02.Name = "txt_Koujyo01_02"
        Me.txt_Koujyo01_02.ReadOnly = True
        Me.txt_Koujyo01_02.Size = New System.Drawing.Size(90, 23)
        Me.txt_Koujyo01_02.TabIndex = 14
        Me.txt_Koujyo01_02.TabStop = False
        Me.txt_Koujyo01_02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_NenZeigaku_04
        '
        Me.txt_NenZeigaku_04.BackColor = System.Drawing.SystemColors.Window
        Me.txt_NenZeigaku_04.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_NenZeigaku_04.Location = New System.Drawing.Point(430, 270)
        Me.txt_NenZeigaku_04.MaxLength = 7
        Me.txt_NenZeigaku_04.Name = "txt_NenZeigaku_04"
        Me.txt_NenZeigaku_04.Size = New System.Drawing.Size(90, 23)
        Me.txt_NenZeigaku_04.TabIndex = 34
        Me.txt_NenZeigaku_04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl_Sikyu01
        '
        Me.lbl_Sikyu01.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_Sikyu01.Location = New System.Drawing.Point(46, 164)
        Me.lbl_Sikyu01.Name = "lbl_Sikyu01"
        Me.lbl_Sikyu01.Size = New System.Drawing.Size(90, 20)
        Me.lbl_Sikyu01.TabIndex = 1015
        Me.lbl_Sikyu01.Text = "総支給額"
        Me.lbl_Sikyu01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_Sikyu01_03
        '
        Me.txt_Sikyu01_03.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Sikyu01_03.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Sikyu01_03.Location = New System.Drawing.Point(334, 165)
        Me.txt_Sikyu01_03.MaxLength = 7
        Me.txt_Sikyu01_03.Name = "txt_Sikyu01_03"
        Me.txt_Sikyu01_03.ReadOnly = True
        Me.txt_Sikyu01_03.Size = New System.Drawing.Size(90, 23)
        Me.txt_Sikyu01_03.TabIndex = 21
        Me.txt_Sikyu01_03.TabStop = False
        Me.txt_Sikyu01_03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Koujyo01_03
        '
        Me.txt_Koujyo01_03.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Koujyo01_03.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Koujyo01_03.Location = New System.Drawing.Point(334, 211)
        Me.txt_Koujyo01_03.MaxLength = 7
        Me.txt_Koujyo01_03.Name = "txt_Koujyo01_03"
        Me.txt_Koujyo01_03.ReadOnly = True
        Me.txt_Koujyo01_03.Size = New System.Drawing.Size(90, 23)
        Me.txt_Koujyo01_03.TabIndex = 23
        Me.txt_Koujyo01_03.TabStop = False
        Me.txt_Koujyo01_03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Sikyu01_04
        '
        Me.txt_Sikyu01_04.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Sikyu01_04.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Sikyu01_04.Location = New System.Drawing.Point(430, 165)
        Me.txt_Sikyu01_04.MaxLength = 7
        Me.txt_Sikyu01_04.Name = "txt_Sikyu01_04"
        Me.txt_Sikyu01_04.ReadOnly = True
        Me.txt_Sikyu01_04.Size = New System.Drawing.Size(90, 23)
        Me.txt_Sikyu01_04.TabIndex = 30
        Me.txt_Sikyu01_04.TabStop = False
        Me.txt_Sikyu01_04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_NenZeigaku_03
        '
        Me.txt_NenZeigaku_03.BackColor = System.Drawing.SystemColors.Window
        Me.txt_NenZeigaku_03.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_NenZeigaku_03.Location = New System.Drawing.Point(334, 270)
        Me.txt_NenZeigaku_03.MaxLength = 7
        Me.txt_NenZeigaku_03.Name = "txt_NenZeigaku_03"
        Me.txt_NenZeigaku_03.Size = New System.Drawing.Size(90, 23)
        Me.txt_NenZeigaku_03.TabIndex = 25
        Me.txt_NenZeigaku_03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Koujyo01_04
        '
        Me.txt_Koujyo01_04.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Koujyo01_04.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Koujyo01_04.Location = New System.Drawing.Point(430, 211)
        Me.txt_Koujyo01_04.MaxLength = 7
        Me.txt_Koujyo01_04.Name = "txt_Koujyo01_04"
        Me.txt_Koujyo01_04.ReadOnly = True
        Me.txt_Koujyo01_04.Size = New System.Drawing.Size(90, 23)
        Me.txt_Koujyo01_04.TabIndex = 32
        Me.txt_Koujyo01_04.TabStop = False
        Me.txt_Koujyo01_04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Sikyu01_05
        '
        Me.txt_Sikyu01_05.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Sikyu01_05.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Sikyu01_05.Location = New System.Drawing.Point(526, 165)
        Me.txt_Sikyu01_05.MaxLength = 7
        Me.txt_Sikyu01_05.Name = "txt_Sikyu01_05"
        Me.txt_Sikyu01_05.ReadOnly = True
        Me.txt_Sikyu01_05.Size = New System.Drawing.Size(90, 23)
        Me.txt_Sikyu01_05.TabIndex = 39
        Me.txt_Sikyu01_05.TabStop = False
        Me.txt_Sikyu01_05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Koujyo01_05
        '
        Me.txt_Koujyo01_05.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Koujyo01_05.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Koujyo01_05.Location = New System.Drawing.Point(526, 211)
        Me.txt_Koujyo01_05.MaxLength = 7
        Me.txt_Koujyo01_05.Name = "txt_Koujyo01_05"
        Me.txt_Koujyo01_05.ReadOnly = True
        Me.txt_Koujyo01_05.Size = New System.Drawing.Size(90, 23)
        Me.txt_Koujyo01_05.TabIndex = 41
        Me.txt_Koujyo01_05.TabStop = False
        Me.txt_Koujyo01_05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_NenZeigaku_02
        '
        Me.txt_NenZeigaku_02.BackColor = System.Drawing.SystemColors.Window
        Me.txt_NenZeigaku_02.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_NenZeigaku_02.Location = New System.Drawing.Point(238, 270)
        Me.txt_NenZeigaku_02.MaxLength = 7
        Me.txt_NenZeigaku_02.Name = "txt_NenZeigaku_02"
        Me.txt_NenZeigaku_02.Size = New System.Drawing.Size(90, 23)
        Me.txt_NenZeigaku_02.TabIndex = 16
        Me.txt_NenZeigaku_02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Koujyo01_06
        '
        Me.txt_Koujyo01_06.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Koujyo01_06.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Koujyo01_06.Location = New System.Drawing.Point(622, 211)
        Me.txt_Koujyo01_06.MaxLength = 7
        Me.txt_Koujyo01_06.Name = "txt_Koujyo01_06"
        Me.txt_Koujyo01_06.ReadOnly = True
        Me.txt_Koujyo01_06.Size = New System.Drawing.Size(90, 23)
        Me.txt_Koujyo01_06.TabIndex = 50
        Me.txt_Koujyo01_06.TabStop = False
        Me.txt_Koujyo01_06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Sikyu01_06
        '
        Me.txt_Sikyu01_06.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Sikyu01_06.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Sikyu01_06.Location = New System.Drawing.Point(622, 165)
        Me.txt_Sikyu01_06.MaxLength = 7
        Me.txt_Sikyu01_06.Name = "txt_Sikyu01_06"
        Me.txt_Sikyu01_06.ReadOnly = True
        Me.txt_Sikyu01_06.Size = New System.Drawing.Size(90, 23)
        Me.txt_Sikyu01_06.TabIndex = 48
        Me.txt_Sikyu01_06.TabStop = False
        Me.txt_Sikyu01_06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Koujyo01_07
        '
        Me.txt_Koujyo01_07.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Koujyo01_07.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Koujyo01_07.Location = New System.Drawing.Point(718, 211)
        Me.txt_Koujyo01_07.MaxLength = 7
        Me.txt_Koujyo01_07.Name = "txt_Koujyo01_07"
        Me.txt_Koujyo01_07.ReadOnly = True
        Me.txt_Koujyo01_07.Size = New System.Drawing.Size(90, 23)
        Me.txt_Koujyo01_07.TabIndex = 59
        Me.txt_Koujyo01_07.TabStop = False
        Me.txt_Koujyo01_07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_NenZeigaku_01
        '
        Me.txt_NenZeigaku_01.BackColor = System.Drawing.SystemColors.Window
        Me.txt_NenZeigaku_01.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_NenZeigaku_01.Location = New System.Drawing.Point(142, 270)
        Me.txt_NenZeigaku_01.MaxLength = 7
        Me.txt_NenZeigaku_01.Name = "txt_NenZeigaku_01"
        Me.txt_NenZeigaku_01.Size = New System.Drawing.Size(90, 23)
        Me.txt_NenZeigaku_01.TabIndex = 7
        Me.txt_NenZeigaku_01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Koujyo02_01
        '
        Me.txt_Koujyo02_01.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Koujyo02_01.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Koujyo02_01.Location = New System.Drawing.Point(142, 234)
        Me.txt_Koujyo02_01.MaxLength = 7
        Me.txt_Koujyo02_01.Name = "txt_Koujyo02_01"
        Me.txt_Koujyo02_01.ReadOnly = True
        Me.txt_Koujyo02_01.Size = New System.Drawing.Size(90, 23)
        Me.txt_Koujyo02_01.TabIndex = 6
        Me.txt_Koujyo02_01.TabStop = False
        Me.txt_Koujyo02_01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Sikyu01_07
        '
        Me.txt_Sikyu01_07.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Sikyu01_07.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Sikyu01_07.Location = New System.Drawing.Point(718, 165)
        Me.txt_Sikyu01_07.MaxLength = 7
        Me.txt_Sikyu01_07.Name = "txt_Sikyu01_07"
        Me.txt_Sikyu01_07.ReadOnly = True
        Me.txt_Sikyu01_07.Size = New System.Drawing.Size(90, 23)
        Me.txt_Sikyu01_07.TabIndex = 57
        Me.txt_Sikyu01_07.TabStop = False
        Me.txt_Sikyu01_07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Koujyo02_02
        '
        Me.txt_Koujyo02_02.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Koujyo02_02.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Koujyo02_02.Location = New System.Drawing.Point(238, 234)
        Me.txt_Koujyo02_02.MaxLength = 7
        Me.txt_Koujyo02_02.Name = "txt_Koujyo02_02"
        Me.txt_Koujyo02_02.ReadOnly = True
        Me.txt_Koujyo02_02.Size = New System.Drawing.Size(90, 23)
        Me.txt_Koujyo02_02.TabIndex = 15
        Me.txt_Koujyo02_02.TabStop = False
        Me.txt_Koujyo02_02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Koujyo02_03
        '
        Me.txt_Koujyo02_03.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Koujyo02_03.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Koujyo02_03.Location = New System.Drawing.Point(334, 234)
        Me.txt_Koujyo02_03.MaxLength = 7
        Me.txt_Koujyo02_03.Name = "txt_Koujyo02_03"
        Me.txt_Koujyo02_03.ReadOnly = True
        Me.txt_Koujyo02_03.Size = New System.Drawing.Size(90, 23)
        Me.txt_Koujyo02_03.TabIndex = 24
        Me.txt_Koujyo02_03.TabStop = False
        Me.txt_Koujyo02_03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Koujyo02_04
        '
        Me.txt_Koujyo02_04.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Koujyo02_04.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Koujyo02_04.Location = New System.Drawing.Point(430, 234)
        Me.txt_Koujyo02_04.MaxLength = 7
        Me.txt_Koujyo02_04.Name = "txt_Koujyo02_04"
        Me.txt_Koujyo02_04.ReadOnly = True
        Me.txt_Koujyo02_04.Size = New System.Drawing.Size(90, 23)
        Me.txt_Koujyo02_04.TabIndex = 33
        Me.txt_Koujyo02_04.TabStop = False
        Me.txt_Koujyo02_04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Koujyo02_05
        '
        Me.txt_Koujyo02_05.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Koujyo02_05.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Koujyo02_05.Location = New System.Drawing.Point(526, 234)
        Me.txt_Koujyo02_05.MaxLength = 7
        Me.txt_Koujyo02_05.Name = "txt_Koujyo02_05"
        Me.txt_Koujyo02_05.ReadOnly = True
        Me.txt_Koujyo02_05.Size = New System.Drawing.Size(90, 23)
        Me.txt_Koujyo02_05.TabIndex = 42
        Me.txt_Koujyo02_05.TabStop = False
        Me.txt_Koujyo02_05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Koujyo02_06
        '
        Me.txt_Koujyo02_06.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Koujyo02_06.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Koujyo02_06.Location = New System.Drawing.Point(622, 234)
        Me.txt_Koujyo02_06.MaxLength = 7
        Me.txt_Koujyo02_06.Name = "txt_Koujyo02_06"
        Me.txt_Koujyo02_06.ReadOnly = True
        Me.txt_Koujyo02_06.Size = New System.Drawing.Size(90, 23)
        Me.txt_Koujyo02_06.TabIndex = 51
        Me.txt_Koujyo02_06.TabStop = False
        Me.txt_Koujyo02_06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Koujyo02_07
        '
        Me.txt_Koujyo02_07.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Koujyo02_07.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Koujyo02_07.Location = New System.Drawing.Point(718, 234)
        Me.txt_Koujyo02_07.MaxLength = 7
        Me.txt_Koujyo02_07.Name = "txt_Koujyo02_07"
        Me.txt_Koujyo02_07.ReadOnly = True
        Me.txt_Koujyo02_07.Size = New System.Drawing.Size(90, 23)
        Me.txt_Koujyo02_07.TabIndex = 60
        Me.txt_Koujyo02_07.TabStop = False
        Me.txt_Koujyo02_07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(46, 189)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(90, 20)
        Me.Label1.TabIndex = 1036
        Me.Label1.Text = "非課税額"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(46, 212)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(90, 20)
        Me.Label2.TabIndex = 1037
        Me.Label2.Text = "社会保険料"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(46, 236)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(90, 20)
        Me.Label4.TabIndex = 1038
        Me.Label4.Text = "源泉所得税"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(46, 271)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(90, 20)
        Me.Label7.TabIndex = 1039
        Me.Label7.Text = "年税額"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.Location = New System.Drawing.Point(46, 306)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(90, 20)
        Me.Label12.TabIndex = 1048
        Me.Label12.Text = "差引税額"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Label12, "No.5からNo.4を差し引いた額を表します。")
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.Location = New System.Drawing.Point(12, 306)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(28, 20)
        Me.Label13.TabIndex = 1047
        Me.Label13.Text = "6"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_Sashihiki_07
        '
        Me.txt_Sashihiki_07.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Sashihiki_07.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Sashihiki_07.Location = New System.Drawing.Point(718, 305)
        Me.txt_Sashihiki_07.MaxLength = 7
        Me.txt_Sashihiki_07.Name = "txt_Sashihiki_07"
        Me.txt_Sashihiki_07.ReadOnly = True
        Me.txt_Sashihiki_07.Size = New System.Drawing.Size(90, 23)
        Me.txt_Sashihiki_07.TabIndex = 62
        Me.txt_Sashihiki_07.TabStop = False
        Me.txt_Sashihiki_07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Sashihiki_06
        '
        Me.txt_Sashihiki_06.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Sashihiki_06.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Sashihiki_06.Location = New System.Drawing.Point(622, 305)
        Me.txt_Sashihiki_06.MaxLength = 7
        Me.txt_Sashihiki_06.Name = "txt_Sashihiki_06"
        Me.txt_Sashihiki_06.ReadOnly = True
        Me.txt_Sashihiki_06.Size = New System.Drawing.Size(90, 23)
        Me.txt_Sashihiki_06.TabIndex = 53
        Me.txt_Sashihiki_06.TabStop = False
        Me.txt_Sashihiki_06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Sashihiki_05
        '
        Me.txt_Sashihiki_05.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Sashihiki_05.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Sashihiki_05.Location = New System.Drawing.Point(526, 305)
        Me.txt_Sashihiki_05.MaxLength = 7
        Me.txt_Sashihiki_05.Name = "txt_Sashihiki_05"
        Me.txt_Sashihiki_05.ReadOnly = True
        Me.txt_Sashihiki_05.Size = New System.Drawing.Size(90, 23)
        Me.txt_Sashihiki_05.TabIndex = 44
        Me.txt_Sashihiki_05.TabStop = False
        Me.txt_Sashihiki_05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Sashihiki_04
        '
        Me.txt_Sashihiki_04.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Sashihiki_04.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Sashihiki_04.Location = New System.Drawing.Point(430, 305)
        Me.txt_Sashihiki_04.MaxLength = 7
        Me.txt_Sashihiki_04.Name = "txt_Sashihiki_04"
        Me.txt_Sashihiki_04.ReadOnly = True
        Me.txt_Sashihiki_04.Size = New System.Drawing.Size(90, 23)
        Me.txt_Sashihiki_04.TabIndex = 35
        Me.txt_Sashihiki_04.TabStop = False
        Me.txt_Sashihiki_04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Sashihiki_03
        '
        Me.txt_Sashihiki_03.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Sashihiki_03.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Sashihiki_03.Location = New System.Drawing.Point(334, 305)
        Me.txt_Sashihiki_03.MaxLength = 7
        Me.txt_Sashihiki_03.Name = "txt_Sashihiki_03"
        Me.txt_Sashihiki_03.ReadOnly = True
        Me.txt_Sashihiki_03.Size = New System.Drawing.Size(90, 23)
        Me.txt_Sashihiki_03.TabIndex = 26
        Me.txt_Sashihiki_03.TabStop = False
        Me.txt_Sashihiki_03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Sashihiki_02
        '
        Me.txt_Sashihiki_02.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Sashihiki_02.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Sashihiki_02.Location = New System.Drawing.Point(238, 305)
        Me.txt_Sashihiki_02.MaxLength = 7
        Me.txt_Sashihiki_02.Name = "txt_Sashihiki_02"
        Me.txt_Sashihiki_02.ReadOnly = True
        Me.txt_Sashihiki_02.Size = New System.Drawing.Size(90, 23)
        Me.txt_Sashihiki_02.TabIndex = 17
        Me.txt_Sashihiki_02.TabStop = False
        Me.txt_Sashihiki_02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Sashihiki_01
        '
        Me.txt_Sashihiki_01.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Sashihiki_01.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Sashihiki_01.Location = New System.Drawing.Point(142, 305)
        Me.txt_Sashihiki_01.MaxLength = 7
        Me.txt_Sashihiki_01.Name = "txt_Sashihiki_01"
        Me.txt_Sashihiki_01.ReadOnly = True
        Me.txt_Sashihiki_01.Size = New System.Drawing.Size(90, 23)
        Me.txt_Sashihiki_01.TabIndex = 8
        Me.txt_Sashihiki_01.TabStop = False
        Me.txt_Sashihiki_01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ToolTip
        '
        Me.ToolTip.AutomaticDelay = 3000
        Me.ToolTip.AutoPopDelay = 999999999
        Me.ToolTip.InitialDelay = 500
        Me.ToolTip.IsBalloon = True
        Me.ToolTip.ReshowDelay = 0
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label27.Location = New System.Drawing.Point(12, 142)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(28, 20)
        Me.Label27.TabIndex = 32769
        Me.Label27.Text = "No."
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label28
        '
        Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label28.Location = New System.Drawing.Point(18, 263)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(790, 2)
        Me.Label28.TabIndex = 32773
        '
        'Label14
        '
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label14.Location = New System.Drawing.Point(18, 298)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(790, 2)
        Me.Label14.TabIndex = 32774
        '
        'Label16
        '
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label16.Location = New System.Drawing.Point(19, 333)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(790, 2)
        Me.Label16.TabIndex = 32775
        '
        'StatusStrip
        '
        Me.StatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsLbl_info})
        Me.StatusStrip.Location = New System.Drawing.Point(0, 369)
        Me.StatusStrip.Name = "StatusStrip"
        Me.StatusStrip.Size = New System.Drawing.Size(819, 22)
        Me.StatusStrip.SizingGrip = False
        Me.StatusStrip.TabIndex = 32776
        Me.StatusStrip.Text = "StatusStrip1"
        '
        'tsLbl_info
        '
        Me.tsLbl_info.Name = "tsLbl_info"
        Me.tsLbl_info.Size = New System.Drawing.Size(0, 17)
        '
        'frm_Nencho
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(819, 391)
        Me.Controls.Add(Me.StatusStrip)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.txt_Sashihiki_07)
        Me.Controls.Add(Me.txt_Sashihiki_06)
        Me.Controls.Add(Me.txt_Sashihiki_05)
        Me.Controls.Add(Me.txt_Sashihiki_04)
        Me.Controls.Add(Me.txt_Sashihiki_03)
        Me.Controls.Add(Me.txt_Sashihiki_02)
        Me.Controls.Add(Me.txt_Sashihiki_01)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txt_Sikyu02_02)
        Me.Controls.Add(Me.txt_Sikyu02_01)
        Me.Controls.Add(Me.txt_Sikyu02_03)
        Me.Controls.Add(Me.txt_Sikyu02_04)
        Me.Controls.Add(Me.txt_NenZeigaku_07)
        Me.Controls.Add(Me.txt_Sikyu02_05)
        Me.Controls.Add(Me.txt_NenZeigaku_06)
        Me.Controls.Add(Me.txt_Sikyu02_06)
        Me.Controls.Add(Me.txt_Sikyu01_01)
        Me.Controls.Add(Me.txt_Sikyu02_07)
        Me.Controls.Add(Me.txt_NenZeigaku_05)
        Me.Controls.Add(Me.txt_Koujyo01_01)
        Me.Controls.Add(Me.txt_Sikyu01_02)
        Me.Controls.Add(Me.txt_Koujyo01_02)
        Me.Controls.Add(Me.txt_NenZeigaku_04)
        Me.Controls.Add(Me.lbl_Sikyu01)
        Me.Controls.Add(Me.txt_Sikyu01_03)
        Me.Controls.Add(Me.txt_Koujyo01_03)
        Me.Controls.Add(Me.txt_Sikyu01_04)
        Me.Controls.Add(Me.txt_NenZeigaku_03)
        Me.Controls.Add(Me.txt_Koujyo01_04)
        Me.Controls.Add(Me.txt_Sikyu01_05)
        Me.Controls.Add(Me.txt_Koujyo01_05)
        Me.Controls.Add(Me.txt_NenZeigaku_02)
        Me.Controls.Add(Me.txt_Koujyo01_06)
        Me.Controls.Add(Me.txt_Sikyu01_06)
        Me.Controls.Add(Me.txt_Koujyo01_07)
        Me.Controls.Add(Me.txt_NenZeigaku_01)
        Me.Controls.Add(Me.txt_Koujyo02_01)
        Me.Controls.Add(Me.txt_Sikyu01_07)
        Me.Controls.Add(Me.txt_Koujyo02_02)
        Me.Controls.Add(Me.txt_Koujyo02_03)
        Me.Controls.Add(Me.txt_Koujyo02_04)
        Me.Controls.Add(Me.txt_Koujyo02_05)
        Me.Controls.Add(Me.txt_Koujyo02_06)
        Me.Controls.Add(Me.txt_Koujyo02_07)
        Me.Controls.Add(Me.txt_Year)
        Me.Controls.Add(Me.chk_Delete07)
        Me.Controls.Add(Me.chk_Delete06)
        Me.Controls.Add(Me.chk_Delete05)
        Me.Controls.Add(Me.chk_Delete04)
        Me.Controls.Add(Me.chk_Delete03)
        Me.Controls.Add(Me.chk_Delete02)
        Me.Controls.Add(Me.chk_Delete01)
        Me.Controls.Add(Me.cmd_Save)
        Me.Controls.Add(Me.cmd_close)
        Me.Controls.Add(Me.cmd_Kojin07)
        Me.Controls.Add(Me.cmd_Kojin06)
        Me.Controls.Add(Me.cmd_Kojin05)
        Me.Controls.Add(Me.cmd_Kojin04)
        Me.Controls.Add(Me.cmd_Kojin03)
        Me.Controls.Add(Me.cmd_Kojin02)
        Me.Controls.Add(Me.cmd_Kojin01)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.hsb_input)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txt_Name07)
        Me.Controls.Add(Me.txt_Name06)
        Me.Controls.Add(Me.txt_Name05)
        Me.Controls.Add(Me.txt_Name04)
        Me.Controls.Add(Me.txt_Name03)
        Me.Controls.Add(Me.txt_Name02)
        Me.Controls.Add(Me.txt_Name01)
        Me.Controls.Add(Me.txt_Syamei)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_Nencho"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "年調入力"
        Me.StatusStrip.ResumeLayout(False)
        Me.StatusStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
