Partial Class frm_Syouyo
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Syouyo))
        Me.cmd_inq = New System.Windows.Forms.Button()
        Me.cmb_empKind07 = New System.Windows.Forms.ComboBox()
        Me.cmb_empKind06 = New System.Windows.Forms.ComboBox()
        Me.cmb_empKind05 = New System.Windows.Forms.ComboBox()
        Me.cmb_empKind04 = New System.Windows.Forms.ComboBox()
        Me.cmb_empKind03 = New System.Windows.Forms.ComboBox()
        Me.cmb_empKind02 = New System.Windows.Forms.ComboBox()
        Me.cmb_empKind01 = New System.Windows.Forms.ComboBox()
        Me.txt_Year = New System.Windows.Forms.TextBox()
        Me.txt_Month = New System.Windows.Forms.TextBox()
        Me.chk_Delete07 = New System.Windows.Forms.CheckBox()
        Me.chk_Delete06 = New System.Windows.Forms.CheckBox()
        Me.chk_Delete05 = New System.Windows.Forms.CheckBox()
        Me.chk_Delete04 = New System.Windows.Forms.CheckBox()
        Me.chk_Delete03 = New System.Windows.Forms.CheckBox()
        Me.chk_Delete02 = New System.Windows.Forms.CheckBox()
        Me.chk_Delete01 = New System.Windows.Forms.CheckBox()
        Me.cmd_Save = New System.Windows.Forms.Button()
        Me.cmd_close = New System.Windows.Forms.Button()
        Me.cmd_Kojin07 = New System.Windows.Forms.Button()
        Me.cmd_Kojin06 = New System.Windows.Forms.Button()
        Me.cmd_Kojin05 = New System.Windows.Forms.Button()
        Me.cmd_Kojin04 = New System.Windows.Forms.Button()
        Me.cmd_Kojin03 = New System.Windows.Forms.Button()
        Me.cmd_Kojin02 = New System.Windows.Forms.Button()
        Me.cmd_Kojin01 = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cmd_Meisai = New System.Windows.Forms.Button()
        Me.cmd_Furikomi = New System.Windows.Forms.Button()
        Me.cmd_Daicho = New System.Windows.Forms.Button()
        Me.hsb_input = New System.Windows.Forms.HScrollBar()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txt_Name07 = New System.Windows.Forms.TextBox()
        Me.txt_Name06 = New System.Windows.Forms.TextBox()
        Me.txt_Name05 = New System.Windows.Forms.TextBox()
        Me.txt_Name04 = New System.Windows.Forms.TextBox()
        Me.txt_Name03 = New System.Windows.Forms.TextBox()
        Me.txt_Name02 = New System.Windows.Forms.TextBox()
        Me.txt_Name01 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txt_Syamei = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txt_Koujyo01_02 = New System.Windows.Forms.TextBox()
        Me.txt_Koujyo06_02 = New System.Windows.Forms.TextBox()
        Me.lbl_Koujyo03 = New System.Windows.Forms.Label()
        Me.txt_Koujyo07_07 = New System.Windows.Forms.TextBox()
        Me.txt_Koujyo05_05 = New System.Windows.Forms.TextBox()
        Me.txt_souKoujyo01 = New System.Windows.Forms.TextBox()
        Me.lbl_Koujyo02 = New System.Windows.Forms.Label()
        Me.txt_Koujyo07 = New System.Windows.Forms.TextBox()
        Me.txt_Koujyo05_06 = New System.Windows.Forms.TextBox()
        Me.txt_souKoujyo02 = New System.Windows.Forms.TextBox()
        Me.txt_Koujyo05_07 = New System.Windows.Forms.TextBox()
        Me.txt_Koujyo04_01 = New System.Windows.Forms.TextBox()
        Me.txt_souKoujyo03 = New System.Windows.Forms.TextBox()
        Me.txt_Koujyo05_04 = New System.Windows.Forms.TextBox()
        Me.txt_Koujyo02_02 = New System.Windows.Forms.TextBox()
        Me.txt_Koujyo03_07 = New System.Windows.Forms.TextBox()
        Me.txt_souKoujyo04 = New System.Windows.Forms.TextBox()
        Me.txt_Koujyo04_02 = New System.Windows.Forms.TextBox()
        Me.txt_Koujyo07_06 = New System.Windows.Forms.TextBox()
        Me.txt_Koujyo06_01 = New System.Windows.Forms.TextBox()
        Me.txt_souKoujyo05 = New System.Windows.Forms.TextBox()
        Me.txt_Koujyo05_03 = New System.Windows.Forms.TextBox()
        Me.txt_Koujyo02_01 = New System.Windows.Forms.TextBox()
        Me.lbl_Koujyo04 = New System.Windows.Forms.Label()
        Me.txt_souKoujyo06 = New System.Windows.Forms.TextBox()
        Me.txt_Koujyo04_03 = New System.Windows.Forms.TextBox()
        Me.txt_Koujyo02_03 = New System.Windows.Forms.TextBox()
        Me.txt_Koujyo05_02 = New System.Windows.Forms.TextBox()
        Me.txt_souKoujyo07 = New System.Windows.Forms.TextBox()
        Me.txt_Koujyo03_06 = New System.Windows.Forms.TextBox()
        Me.txt_Koujyo06 = New System.Windows.Forms.TextBox()
        Me.txt_Koujyo04_04 = New System.Windows.Forms.TextBox()
        Me.txt_Koujyo06_03 = New System.Windows.Forms.TextBox()
        Me.txt_Koujyo02_04 = New System.Windows.Forms.TextBox()
        Me.txt_Koujyo05_01 = New System.Windows.Forms.TextBox()
        Me.txt_Koujyo03_05 = New System.Windows.Forms.TextBox()
        Me.txt_Koujyo07_05 = New System.Windows.Forms.TextBox()
        Me.txt_Koujyo04_05 = New System.Windows.Forms.TextBox()
        Me.txt_Koujyo06_04 = New System.Windows.Forms.TextBox()
        Me.txt_Koujyo02_05 = New System.Windows.Forms.TextBox()
        Me.txt_Koujyo04_06 = New System.Windows.Forms.TextBox()
        Me.txt_Koujyo06_05 = New System.Windows.Forms.TextBox()
        Me.txt_Koujyo07_04 = New System.Windows.Forms.TextBox()
        Me.txt_Koujyo04_07 = New System.Windows.Forms.TextBox()
        Me.txt_Koujyo03_04 = New System.Windows.Forms.TextBox()
        Me.txt_Koujyo02_06 = New System.Windows.Forms.TextBox()
        Me.txt_Koujyo01_07 = New System.Windows.Forms.TextBox()
        Me.txt_Koujyo06_06 = New System.Windows.Forms.TextBox()
        Me.txt_Koujyo07_03 = New System.Windows.Forms.TextBox()
        Me.txt_Koujyo01_06 = New System.Windows.Forms.TextBox()
        Me.txt_Koujyo03_03 = New System.Windows.Forms.TextBox()
        Me.txt_Koujyo02_07 = New System.Windows.Forms.TextBox()
        Me.txt_Koujyo01_05 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txt_Koujyo06_07 = New System.Windows.Forms.TextBox()
        Me.txt_Koujyo07_02 = New System.Windows.Forms.TextBox()
        Me.txt_Koujyo01_04 = New System.Windows.Forms.TextBox()
        Me.lbl_Koujyo01 = New System.Windows.Forms.Label()
        Me.txt_Koujyo03_01 = New System.Windows.Forms.TextBox()
        Me.txt_Koujyo01_03 = New System.Windows.Forms.TextBox()
        Me.txt_Koujyo01_01 = New System.Windows.Forms.TextBox()
        Me.txt_Koujyo03_02 = New System.Windows.Forms.TextBox()
        Me.txt_Koujyo07_01 = New System.Windows.Forms.TextBox()
        Me.txt_Sikyu02 = New System.Windows.Forms.TextBox()
        Me.txt_Sikyu06 = New System.Windows.Forms.TextBox()
        Me.txt_Sikyu05 = New System.Windows.Forms.TextBox()
        Me.txt_Sikyu04 = New System.Windows.Forms.TextBox()
        Me.txt_Sikyu03 = New System.Windows.Forms.TextBox()
        Me.txt_Sikyu02_02 = New System.Windows.Forms.TextBox()
        Me.txt_Sikyu02_01 = New System.Windows.Forms.TextBox()
        Me.txt_Sikyu02_03 = New System.Windows.Forms.TextBox()
        Me.txt_Sikyu02_04 = New System.Windows.Forms.TextBox()
        Me.txt_Sikyu06_07 = New System.Windows.Forms.TextBox()
        Me.txt_Sikyu02_05 = New System.Windows.Forms.TextBox()
        Me.txt_Sikyu06_06 = New System.Windows.Forms.TextBox()
        Me.txt_Sikyu02_06 = New System.Windows.Forms.TextBox()
        Me.txt_Sikyu01_01 = New System.Windows.Forms.TextBox()
        Me.txt_Sikyu02_07 = New System.Windows.Forms.TextBox()
        Me.txt_Sikyu06_05 = New System.Windows.Forms.TextBox()
        Me.txt_Sikyu03_01 = New System.Windows.Forms.TextBox()
        Me.txt_Sikyu01_02 = New System.Windows.Forms.TextBox()
        Me.txt_Sikyu03_02 = New System.Windows.Forms.TextBox()
        Me.txt_Sikyu06_04 = New System.Windows.Forms.TextBox()
        Me.lbl_Sikyu01 = New System.Windows.Forms.Label()
        Me.txt_Sikyu01_03 = New System.Windows.Forms.TextBox()
        Me.txt_Sikyu03_03 = New System.Windows.Forms.TextBox()
        Me.txt_Sikyu01_04 = New System.Windows.Forms.TextBox()
        Me.txt_Sikyu06_03 = New System.Windows.Forms.TextBox()
        Me.txt_Sikyu03_04 = New System.Windows.Forms.TextBox()
        Me.txt_Sikyu01_05 = New System.Windows.Forms.TextBox()
        Me.txt_Sikyu03_05 = New System.Windows.Forms.TextBox()
        Me.txt_Sikyu06_02 = New System.Windows.Forms.TextBox()
        Me.txt_Sikyu03_06 = New System.Windows.Forms.TextBox()
        Me.txt_Sikyu01_06 = New System.Windows.Forms.TextBox()
        Me.txt_Sikyu03_07 = New System.Windows.Forms.TextBox()
        Me.txt_Sikyu06_01 = New System.Windows.Forms.TextBox()
        Me.txt_Sikyu04_01 = New System.Windows.Forms.TextBox()
        Me.txt_Sikyu01_07 = New System.Windows.Forms.TextBox()
        Me.txt_Sikyu04_02 = New System.Windows.Forms.TextBox()
        Me.txt_Sikyu05_07 = New System.Windows.Forms.TextBox()
        Me.txt_Sikyu04_03 = New System.Windows.Forms.TextBox()
        Me.txt_Sikyu05_06 = New System.Windows.Forms.TextBox()
        Me.txt_Sikyu04_04 = New System.Windows.Forms.TextBox()
        Me.txt_Sikyu05_05 = New System.Windows.Forms.TextBox()
        Me.txt_Sikyu04_05 = New System.Windows.Forms.TextBox()
        Me.txt_Sikyu05_04 = New System.Windows.Forms.TextBox()
        Me.txt_Sikyu04_06 = New System.Windows.Forms.TextBox()
        Me.txt_Sikyu05_03 = New System.Windows.Forms.TextBox()
        Me.txt_Sikyu04_07 = New System.Windows.Forms.TextBox()
        Me.txt_Sikyu05_02 = New System.Windows.Forms.TextBox()
        Me.txt_Sikyu05_01 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txt_souSikyu07 = New System.Windows.Forms.TextBox()
        Me.txt_souSikyu06 = New System.Windows.Forms.TextBox()
        Me.txt_souSikyu05 = New System.Windows.Forms.TextBox()
        Me.txt_souSikyu04 = New System.Windows.Forms.TextBox()
        Me.txt_souSikyu03 = New System.Windows.Forms.TextBox()
        Me.txt_souSikyu02 = New System.Windows.Forms.TextBox()
        Me.txt_souSikyu01 = New System.Windows.Forms.TextBox()
        Me.txt_Sasihiki01 = New System.Windows.Forms.TextBox()
        Me.txt_Sasihiki02 = New System.Windows.Forms.TextBox()
        Me.txt_Sasihiki03 = New System.Windows.Forms.TextBox()
        Me.txt_Sasihiki04 = New System.Windows.Forms.TextBox()
        Me.txt_Sasihiki05 = New System.Windows.Forms.TextBox()
        Me.txt_Sasihiki06 = New System.Windows.Forms.TextBox()
        Me.txt_Sasihiki07 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txt_koujyo05 = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.cmd_Clear = New System.Windows.Forms.Button()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.PrintDialog = New System.Windows.Forms.PrintDialog()
        Me.StatusStrip = New System.Windows.Forms.StatusStrip()
        Me.tsLbl_info = New System.Windows.Forms.ToolStripStatusLabel()
        Me.txt_Date = New System.Windows.Forms.TextBox()
        Me.txtWareki = New System.Windows.Forms.TextBox()
        Me.StatusStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmd_inq
        '
        Me.cmd_inq.Location = New System.Drawing.Point(526, 613)
        Me.cmd_inq.Name = "cmd_inq"
        Me.cmd_inq.Size = New System.Drawing.Size(90, 23)
        Me.cmd_inq.TabIndex = 143
        Me.cmd_inq.Text = "照会"
        Me.cmd_inq.UseVisualStyleBackColor = True
        '
        'cmb_empKind07
        '
        Me.cmb_empKind07.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_empKind07.FormattingEnabled = True
        Me.cmb_empKind07.Location = New System.Drawing.Point(718, 91)
        Me.cmb_empKind07.Name = "cmb_empKind07"
        Me.cmb_empKind07.Size = New System.Drawing.Size(89, 24)
        Me.cmb_empKind07.TabIndex = 130
        '
        'cmb_empKind06
        '
        Me.cmb_empKind06.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_empKind06.FormattingEnabled = True
        Me.cmb_empKind06.Location = New System.Drawing.Point(622, 91)
        Me.cmb_empKind06.Name = "cmb_empKind06"
        Me.cmb_empKind06.Size = New System.Drawing.Size(89, 24)
        Me.cmb_empKind06.TabIndex = 107
        '
        'cmb_empKind05
        '
        Me.cmb_empKind05.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_empKind05.FormattingEnabled = True
        Me.cmb_empKind05.Location = New System.Drawing.Point(526, 91)
        Me.cmb_empKind05.Name = "cmb_empKind05"
        Me.cmb_empKind05.Size = New System.Drawing.Size(89, 24)
        Me.cmb_empKind05.TabIndex = 87
        '
        'cmb_empKind04
        '
        Me.cmb_empKind04.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_empKind04.FormattingEnabled = True
        Me.cmb_empKind04.Location = New System.Drawing.Point(430, 90)
        Me.cmb_empKind04.Name = "cmb_empKind04"
        Me.cmb_empKind04.Size = New System.Drawing.Size(89, 24)
        Me.cmb_empKind04.TabIndex = 67
        '
        'cmb_empKind03
        '
        Me.cmb_empKind03.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_empKind03.FormattingEnabled = True
        Me.cmb_empKind03.Location = New System.Drawing.Point(333, 91)
        Me.cmb_empKind03.Name = "cmb_empKind03"
        Me.cmb_empKind03.Size = New System.Drawing.Size(89, 24)
        Me.cmb_empKind03.TabIndex = 47
        '
        'cmb_empKind02
        '
        Me.cmb_empKind02.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_empKind02.FormattingEnabled = True
        Me.cmb_empKind02.Location = New System.Drawing.Point(238, 91)
        Me.cmb_empKind02.Name = "cmb_empKind02"
        Me.cmb_empKind02.Size = New System.Drawing.Size(89, 24)
        Me.cmb_empKind02.TabIndex = 27
        '
        'cmb_empKind01
        '
        Me.cmb_empKind01.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_empKind01.FormattingEnabled = True
        Me.cmb_empKind01.Location = New System.Drawing.Point(142, 91)
        Me.cmb_empKind01.Name = "cmb_empKind01"
        Me.cmb_empKind01.Size = New System.Drawing.Size(89, 24)
        Me.cmb_empKind01.TabIndex = 7
        '
        'txt_Year
        '
        Me.txt_Year.BackColor = System.Drawing.SystemColors.Window
        Me.txt_Year.Font = New System.Drawing.Font("ＭＳ ゴシック", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_Year.Location = New System.Drawing.Point(11, 7)
        Me.txt_Year.Name = "txt_Year"
        Me.txt_Year.Size = New System.Drawing.Size(75, 31)
        Me.txt_Year.TabIndex = 0
        Me.txt_Year.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Month
        '
        Me.txt_Month.BackColor = System.Drawing.SystemColors.Window
        Me.txt_Month.Font = New System.Drawing.Font("ＭＳ ゴシック", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_Month.Location = New System.Drawing.Point(114, 7)
        Me.txt_Month.Name = "txt_Month"
        Me.txt_Month.Size = New System.Drawing.Size(50, 31)
        Me.txt_Month.TabIndex = 1
        Me.txt_Month.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chk_Delete07
        '
        Me.chk_Delete07.Location = New System.Drawing.Point(718, 68)
        Me.chk_Delete07.Name = "chk_Delete07"
        Me.chk_Delete07.Size = New System.Drawing.Size(89, 20)
        Me.chk_Delete07.TabIndex = 129
        Me.chk_Delete07.Text = "削除"
        Me.chk_Delete07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chk_Delete07.UseVisualStyleBackColor = True
        '
        'chk_Delete06
        '
        Me.chk_Delete06.Location = New System.Drawing.Point(622, 68)
        Me.chk_Delete06.Name = "chk_Delete06"
        Me.chk_Delete06.Size = New System.Drawing.Size(89, 20)
        Me.chk_Delete06.TabIndex = 106
        Me.chk_Delete06.Text = "削除"
        Me.chk_Delete06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chk_Delete06.UseVisualStyleBackColor = True
        '
        'chk_Delete05
        '
        Me.chk_Delete05.Location = New System.Drawing.Point(526, 68)
        Me.chk_Delete05.Name = "chk_Delete05"
        Me.chk_Delete05.Size = New System.Drawing.Size(89, 20)
        Me.chk_Delete05.TabIndex = 86
        Me.chk_Delete05.Text = "削除"
        Me.chk_Delete05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chk_Delete05.UseVisualStyleBackColor = True
        '
        'chk_Delete04
        '
        Me.chk_Delete04.Location = New System.Drawing.Point(431, 68)
        Me.chk_Delete04.Name = "chk_Delete04"
        Me.chk_Delete04.Size = New System.Drawing.Size(89, 20)
        Me.chk_Delete04.TabIndex = 66
        Me.chk_Delete04.Text = "削除"
        Me.chk_Delete04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chk_Delete04.UseVisualStyleBackColor = True
        '
        'chk_Delete03
        '
        Me.chk_Delete03.Location = New System.Drawing.Point(334, 68)
        Me.chk_Delete03.Name = "chk_Delete03"
        Me.chk_Delete03.Size = New System.Drawing.Size(89, 20)
        Me.chk_Delete03.TabIndex = 46
        Me.chk_Delete03.Text = "削除"
        Me.chk_Delete03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chk_Delete03.UseVisualStyleBackColor = True
        '
        'chk_Delete02
        '
        Me.chk_Delete02.Location = New System.Drawing.Point(239, 68)
        Me.chk_Delete02.Name = "chk_Delete02"
        Me.chk_Delete02.Size = New System.Drawing.Size(89, 20)
        Me.chk_Delete02.TabIndex = 26
        Me.chk_Delete02.Text = "削除"
        Me.chk_Delete02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chk_Delete02.UseVisualStyleBackColor = True
        '
        'chk_Delete01
        '
        Me.chk_Delete01.Location = New System.Drawing.Point(143, 68)
        Me.chk_Delete01.Name = "chk_Delete01"
        Me.chk_Delete01.Size = New System.Drawing.Size(89, 20)
        Me.chk_Delete01.TabIndex = 6
        Me.chk_Delete01.Text = "削除"
        Me.chk_Delete01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chk_Delete01.UseVisualStyleBackColor = True
        '
        'cmd_Save
        '
        Me.cmd_Save.Location = New System.Drawing.Point(430, 613)
        Me.cmd_Save.Name = "cmd_Save"
        Me.cmd_Save.Size = New System.Drawing.Size(90, 23)
        Me.cmd_Save.TabIndex = 142
        Me.cmd_Save.Text = "書込"
        Me.cmd_Save.UseVisualStyleBackColor = True
        '
        'cmd_close
        '
        Me.cmd_close.Location = New System.Drawing.Point(718, 612)
        Me.cmd_close.Name = "cmd_close"
        Me.cmd_close.Size = New System.Drawing.Size(90, 23)
        Me.cmd_close.TabIndex = 145
        Me.cmd_close.Text = "閉じる"
        Me.cmd_close.UseVisualStyleBackColor = True
        '
        'cmd_Kojin07
        '
        Me.cmd_Kojin07.Location = New System.Drawing.Point(718, 120)
        Me.cmd_Kojin07.Name = "cmd_Kojin07"
        Me.cmd_Kojin07.Size = New System.Drawing.Size(89, 23)
        Me.cmd_Kojin07.TabIndex = 131
        Me.cmd_Kojin07.Text = "従業員"
        Me.cmd_Kojin07.UseVisualStyleBackColor = True
        '
        'cmd_Kojin06
        '
        Me.cmd_Kojin06.Location = New System.Drawing.Point(622, 120)
        Me.cmd_Kojin06.Name = "cmd_Kojin06"
        Me.cmd_Kojin06.Size = New System.Drawing.Size(89, 23)
        Me.cmd_Kojin06.TabIndex = 108
        Me.cmd_Kojin06.Text = "従業員"
        Me.cmd_Kojin06.UseVisualStyleBackColor = True
        '
        'cmd_Kojin05
        '
        Me.cmd_Kojin05.Location = New System.Drawing.Point(526, 120)
        Me.cmd_Kojin05.Name = "cmd_Kojin05"
        Me.cmd_Kojin05.Size = New System.Drawing.Size(89, 23)
        Me.cmd_Kojin05.TabIndex = 88
        Me.cmd_Kojin05.Text = "従業員"
        Me.cmd_Kojin05.UseVisualStyleBackColor = True
        '
        'cmd_Kojin04
        '
        Me.cmd_Kojin04.Location = New System.Drawing.Point(430, 120)
        Me.cmd_Kojin04.Name = "cmd_Kojin04"
        Me.cmd_Kojin04.Size = New System.Drawing.Size(89, 23)
        Me.cmd_Kojin04.TabIndex = 68
        Me.cmd_Kojin04.Text = "従業員"
        Me.cmd_Kojin04.UseVisualStyleBackColor = True
        '
        'cmd_Kojin03
        '
        Me.cmd_Kojin03.Location = New System.Drawing.Point(333, 120)
        Me.cmd_Kojin03.Name = "cmd_Kojin03"
        Me.cmd_Kojin03.Size = New System.Drawing.Size(89, 23)
        Me.cmd_Kojin03.TabIndex = 48
        Me.cmd_Kojin03.Text = "従業員"
        Me.cmd_Kojin03.UseVisualStyleBackColor = True
        '
        'cmd_Kojin02
        '
        Me.cmd_Kojin02.Location = New System.Drawing.Point(238, 120)
        Me.cmd_Kojin02.Name = "cmd_Kojin02"
        Me.cmd_Kojin02.Size = New System.Drawing.Size(89, 23)
        Me.cmd_Kojin02.TabIndex = 28
        Me.cmd_Kojin02.Text = "従業員"
        Me.cmd_Kojin02.UseVisualStyleBackColor = True
        '
        'cmd_Kojin01
        '
        Me.cmd_Kojin01.Location = New System.Drawing.Point(142, 120)
        Me.cmd_Kojin01.Name = "cmd_Kojin01"
        Me.cmd_Kojin01.Size = New System.Drawing.Size(89, 23)
        Me.cmd_Kojin01.TabIndex = 8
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
        Me.Label5.Size = New System.Drawing.Size(17, 20)
        Me.Label5.TabIndex = 879
        Me.Label5.Text = "年"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmd_Meisai
        '
        Me.cmd_Meisai.Location = New System.Drawing.Point(698, 38)
        Me.cmd_Meisai.Name = "cmd_Meisai"
        Me.cmd_Meisai.Size = New System.Drawing.Size(112, 23)
        Me.cmd_Meisai.TabIndex = 5
        Me.cmd_Meisai.Text = "賞与明細出力"
        Me.cmd_Meisai.UseVisualStyleBackColor = True
        '
        'cmd_Furikomi
        '
        Me.cmd_Furikomi.Location = New System.Drawing.Point(580, 38)
        Me.cmd_Furikomi.Name = "cmd_Furikomi"
        Me.cmd_Furikomi.Size = New System.Drawing.Size(112, 23)
        Me.cmd_Furikomi.TabIndex = 4
        Me.cmd_Furikomi.Text = "振込一覧出力"
        Me.cmd_Furikomi.UseVisualStyleBackColor = True
        '
        'cmd_Daicho
        '
        Me.cmd_Daicho.Location = New System.Drawing.Point(462, 38)
        Me.cmd_Daicho.Name = "cmd_Daicho"
        Me.cmd_Daicho.Size = New System.Drawing.Size(112, 23)
        Me.cmd_Daicho.TabIndex = 3
        Me.cmd_Daicho.Text = "賞与台帳出力"
        Me.cmd_Daicho.UseVisualStyleBackColor = True
        '
        'hsb_input
        '
        Me.hsb_input.LargeChange = 7
        Me.hsb_input.Location = New System.Drawing.Point(142, 179)
        Me.hsb_input.Name = "hsb_input"
        Me.hsb_input.Size = New System.Drawing.Size(666, 17)
        Me.hsb_input.TabIndex = 860
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(46, 150)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(90, 20)
        Me.Label3.TabIndex = 859
        Me.Label3.Text = "社員名"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_Name07
        '
        Me.txt_Name07.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Name07.ImeMode = System.Windows.Forms.ImeMode.On
        Me.txt_Name07.Location = New System.Drawing.Point(718, 149)
        Me.txt_Name07.MaxLength = 7
        Me.txt_Name07.Name = "txt_Name07"
        Me.txt_Name07.ReadOnly = True
        Me.txt_Name07.Size = New System.Drawing.Size(90, 23)
        Me.txt_Name07.TabIndex = 132
        Me.txt_Name07.TabStop = False
        '
        'txt_Name06
        '
        Me.txt_Name06.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Name06.ImeMode = System.Windows.Forms.ImeMode.On
        Me.txt_Name06.Location = New System.Drawing.Point(622, 149)
        Me.txt_Name06.MaxLength = 7
        Me.txt_Name06.Name = "txt_Name06"
        Me.txt_Name06.ReadOnly = True
        Me.txt_Name06.Size = New System.Drawing.Size(90, 23)
        Me.txt_Name06.TabIndex = 109
        Me.txt_Name06.TabStop = False
        '
        'txt_Name05
        '
        Me.txt_Name05.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Name05.ImeMode = System.Windows.Forms.ImeMode.On
        Me.txt_Name05.Location = New System.Drawing.Point(526, 149)
        Me.txt_Name05.MaxLength = 7
        Me.txt_Name05.Name = "txt_Name05"
        Me.txt_Name05.ReadOnly = True
        Me.txt_Name05.Size = New System.Drawing.Size(90, 23)
        Me.txt_Name05.TabIndex = 89
        Me.txt_Name05.TabStop = False
        '
        'txt_Name04
        '
        Me.txt_Name04.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Name04.ImeMode = System.Windows.Forms.ImeMode.On
        Me.txt_Name04.Location = New System.Drawing.Point(430, 149)
        Me.txt_Name04.MaxLength = 7
        Me.txt_Name04.Name = "txt_Name04"
        Me.txt_Name04.ReadOnly = True
        Me.txt_Name04.Size = New System.Drawing.Size(90, 23)
        Me.txt_Name04.TabIndex = 69
        Me.txt_Name04.TabStop = False
        '
        'txt_Name03
        '
        Me.txt_Name03.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Name03.ImeMode = System.Windows.Forms.ImeMode.On
        Me.txt_Name03.Location = New System.Drawing.Point(334, 149)
        Me.txt_Name03.MaxLength = 7
        Me.txt_Name03.Name = "txt_Name03"
        Me.txt_Name03.ReadOnly = True
        Me.txt_Name03.Size = New System.Drawing.Size(90, 23)
        Me.txt_Name03.TabIndex = 49
        Me.txt_Name03.TabStop = False
        '
        'txt_Name02
        '
        Me.txt_Name02.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Name02.ImeMode = System.Windows.Forms.ImeMode.On
        Me.txt_Name02.Location = New System.Drawing.Point(238, 149)
        Me.txt_Name02.MaxLength = 7
        Me.txt_Name02.Name = "txt_Name02"
        Me.txt_Name02.ReadOnly = True
        Me.txt_Name02.Size = New System.Drawing.Size(90, 23)
        Me.txt_Name02.TabIndex = 29
        Me.txt_Name02.TabStop = False
        '
        'txt_Name01
        '
        Me.txt_Name01.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Name01.ImeMode = System.Windows.Forms.ImeMode.On
        Me.txt_Name01.Location = New System.Drawing.Point(142, 149)
        Me.txt_Name01.MaxLength = 7
        Me.txt_Name01.Name = "txt_Name01"
        Me.txt_Name01.ReadOnly = True
        Me.txt_Name01.Size = New System.Drawing.Size(90, 23)
        Me.txt_Name01.TabIndex = 9
        Me.txt_Name01.TabStop = False
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(166, 13)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(49, 20)
        Me.Label2.TabIndex = 848
        Me.Label2.Text = "月分"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(224, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(59, 20)
        Me.Label1.TabIndex = 850
        Me.Label1.Text = "支給日"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_Syamei
        '
        Me.txt_Syamei.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Syamei.Location = New System.Drawing.Point(462, 12)
        Me.txt_Syamei.Name = "txt_Syamei"
        Me.txt_Syamei.ReadOnly = True
        Me.txt_Syamei.Size = New System.Drawing.Size(347, 23)
        Me.txt_Syamei.TabIndex = 851
        Me.txt_Syamei.TabStop = False
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label26.Location = New System.Drawing.Point(12, 580)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(28, 20)
        Me.Label26.TabIndex = 1046
        Me.Label26.Text = "16"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label25.Location = New System.Drawing.Point(12, 543)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(28, 20)
        Me.Label25.TabIndex = 1045
        Me.Label25.Text = "15"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label24.Location = New System.Drawing.Point(12, 520)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(28, 20)
        Me.Label24.TabIndex = 1044
        Me.Label24.Text = "14"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label23.Location = New System.Drawing.Point(12, 496)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(28, 20)
        Me.Label23.TabIndex = 1043
        Me.Label23.Text = "13"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label22.Location = New System.Drawing.Point(12, 473)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(28, 20)
        Me.Label22.TabIndex = 1042
        Me.Label22.Text = "12"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label21.Location = New System.Drawing.Point(12, 450)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(28, 20)
        Me.Label21.TabIndex = 1041
        Me.Label21.Text = "11"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label20.Location = New System.Drawing.Point(12, 426)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(28, 20)
        Me.Label20.TabIndex = 1040
        Me.Label20.Text = "10"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.Location = New System.Drawing.Point(12, 403)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(28, 20)
        Me.Label19.TabIndex = 1039
        Me.Label19.Text = "9"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.Location = New System.Drawing.Point(12, 380)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(28, 20)
        Me.Label18.TabIndex = 1038
        Me.Label18.Text = "8"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.Location = New System.Drawing.Point(12, 346)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(28, 20)
        Me.Label17.TabIndex = 1037
        Me.Label17.Text = "7"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.Location = New System.Drawing.Point(12, 321)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(28, 20)
        Me.Label15.TabIndex = 1035
        Me.Label15.Text = "6"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.Location = New System.Drawing.Point(12, 297)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(28, 20)
        Me.Label14.TabIndex = 1034
        Me.Label14.Text = "5"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.Location = New System.Drawing.Point(12, 273)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(28, 20)
        Me.Label11.TabIndex = 1033
        Me.Label11.Text = "4"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(12, 251)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(28, 20)
        Me.Label10.TabIndex = 1032
        Me.Label10.Text = "3"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(12, 228)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(28, 20)
        Me.Label9.TabIndex = 1031
        Me.Label9.Text = "2"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(12, 205)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(28, 20)
        Me.Label8.TabIndex = 1030
        Me.Label8.Text = "1"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_Koujyo01_02
        '
        Me.txt_Koujyo01_02.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Koujyo01_02.Location = New System.Drawing.Point(238, 380)
        Me.txt_Koujyo01_02.MaxLength = 7
        Me.txt_Koujyo01_02.Name = "txt_Koujyo01_02"
        Me.txt_Koujyo01_02.Size = New System.Drawing.Size(90, 23)
        Me.txt_Koujyo01_02.TabIndex = 37
        Me.txt_Koujyo01_02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Koujyo06_02
        '
        Me.txt_Koujyo06_02.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Koujyo06_02.Location = New System.Drawing.Point(238, 495)
        Me.txt_Koujyo06_02.MaxLength = 7
        Me.txt_Koujyo06_02.Name = "txt_Koujyo06_02"
        Me.txt_Koujyo06_02.Size = New System.Drawing.Size(90, 23)
        Me.txt_Koujyo06_02.TabIndex = 42
        Me.txt_Koujyo06_02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl_Koujyo03
        '
        Me.lbl_Koujyo03.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_Koujyo03.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl_Koujyo03.Location = New System.Drawing.Point(43, 427)
        Me.lbl_Koujyo03.Name = "lbl_Koujyo03"
        Me.lbl_Koujyo03.Size = New System.Drawing.Size(89, 20)
        Me.lbl_Koujyo03.TabIndex = 1025
        Me.lbl_Koujyo03.Text = "雇用保険"
        Me.lbl_Koujyo03.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_Koujyo07_07
        '
        Me.txt_Koujyo07_07.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Koujyo07_07.Location = New System.Drawing.Point(718, 518)
        Me.txt_Koujyo07_07.MaxLength = 7
        Me.txt_Koujyo07_07.Name = "txt_Koujyo07_07"
        Me.txt_Koujyo07_07.Size = New System.Drawing.Size(90, 23)
        Me.txt_Koujyo07_07.TabIndex = 139
        Me.txt_Koujyo07_07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Koujyo05_05
        '
        Me.txt_Koujyo05_05.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Koujyo05_05.Location = New System.Drawing.Point(526, 472)
        Me.txt_Koujyo05_05.MaxLength = 7
        Me.txt_Koujyo05_05.Name = "txt_Koujyo05_05"
        Me.txt_Koujyo05_05.Size = New System.Drawing.Size(90, 23)
        Me.txt_Koujyo05_05.TabIndex = 101
        Me.txt_Koujyo05_05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_souKoujyo01
        '
        Me.txt_souKoujyo01.BackColor = System.Drawing.SystemColors.Control
        Me.txt_souKoujyo01.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_souKoujyo01.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_souKoujyo01.Location = New System.Drawing.Point(142, 541)
        Me.txt_souKoujyo01.MaxLength = 7
        Me.txt_souKoujyo01.Name = "txt_souKoujyo01"
        Me.txt_souKoujyo01.ReadOnly = True
        Me.txt_souKoujyo01.Size = New System.Drawing.Size(90, 23)
        Me.txt_souKoujyo01.TabIndex = 24
        Me.txt_souKoujyo01.TabStop = False
        Me.txt_souKoujyo01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl_Koujyo02
        '
        Me.lbl_Koujyo02.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_Koujyo02.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl_Koujyo02.Location = New System.Drawing.Point(43, 403)
        Me.lbl_Koujyo02.Name = "lbl_Koujyo02"
        Me.lbl_Koujyo02.Size = New System.Drawing.Size(89, 20)
        Me.lbl_Koujyo02.TabIndex = 1024
        Me.lbl_Koujyo02.Text = "厚生年金"
        Me.lbl_Koujyo02.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_Koujyo07
        '
        Me.txt_Koujyo07.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_Koujyo07.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txt_Koujyo07.Location = New System.Drawing.Point(46, 519)
        Me.txt_Koujyo07.MaxLength = 7
        Me.txt_Koujyo07.Name = "txt_Koujyo07"
        Me.txt_Koujyo07.ReadOnly = True
        Me.txt_Koujyo07.Size = New System.Drawing.Size(90, 20)
        Me.txt_Koujyo07.TabIndex = 1028
        Me.txt_Koujyo07.TabStop = False
        '
        'txt_Koujyo05_06
        '
        Me.txt_Koujyo05_06.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Koujyo05_06.Location = New System.Drawing.Point(622, 472)
        Me.txt_Koujyo05_06.MaxLength = 7
        Me.txt_Koujyo05_06.Name = "txt_Koujyo05_06"
        Me.txt_Koujyo05_06.Size = New System.Drawing.Size(90, 23)
        Me.txt_Koujyo05_06.TabIndex = 121
        Me.txt_Koujyo05_06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_souKoujyo02
        '
        Me.txt_souKoujyo02.BackColor = System.Drawing.SystemColors.Control
        Me.txt_souKoujyo02.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_souKoujyo02.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_souKoujyo02.Location = New System.Drawing.Point(238, 541)
        Me.txt_souKoujyo02.MaxLength = 7
        Me.txt_souKoujyo02.Name = "txt_souKoujyo02"
        Me.txt_souKoujyo02.ReadOnly = True
        Me.txt_souKoujyo02.Size = New System.Drawing.Size(90, 23)
        Me.txt_souKoujyo02.TabIndex = 44
        Me.txt_souKoujyo02.TabStop = False
        Me.txt_souKoujyo02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Koujyo05_07
        '
        Me.txt_Koujyo05_07.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Koujyo05_07.Location = New System.Drawing.Point(718, 472)
        Me.txt_Koujyo05_07.MaxLength = 7
        Me.txt_Koujyo05_07.Name = "txt_Koujyo05_07"
        Me.txt_Koujyo05_07.Size = New System.Drawing.Size(90, 23)
        Me.txt_Koujyo05_07.TabIndex = 137
        Me.txt_Koujyo05_07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Koujyo04_01
        '
        Me.txt_Koujyo04_01.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Koujyo04_01.Location = New System.Drawing.Point(142, 449)
        Me.txt_Koujyo04_01.MaxLength = 7
        Me.txt_Koujyo04_01.Name = "txt_Koujyo04_01"
        Me.txt_Koujyo04_01.Size = New System.Drawing.Size(90, 23)
        Me.txt_Koujyo04_01.TabIndex = 20
        Me.txt_Koujyo04_01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_souKoujyo03
        '
        Me.txt_souKoujyo03.BackColor = System.Drawing.SystemColors.Control
        Me.txt_souKoujyo03.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_souKoujyo03.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_souKoujyo03.Location = New System.Drawing.Point(334, 541)
        Me.txt_souKoujyo03.MaxLength = 7
        Me.txt_souKoujyo03.Name = "txt_souKoujyo03"
        Me.txt_souKoujyo03.ReadOnly = True
        Me.txt_souKoujyo03.Size = New System.Drawing.Size(90, 23)
        Me.txt_souKoujyo03.TabIndex = 64
        Me.txt_souKoujyo03.TabStop = False
        Me.txt_souKoujyo03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Koujyo05_04
        '
        Me.txt_Koujyo05_04.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Koujyo05_04.Location = New System.Drawing.Point(430, 472)
        Me.txt_Koujyo05_04.MaxLength = 7
        Me.txt_Koujyo05_04.Name = "txt_Koujyo05_04"
        Me.txt_Koujyo05_04.Size = New System.Drawing.Size(90, 23)
        Me.txt_Koujyo05_04.TabIndex = 81
        Me.txt_Koujyo05_04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Koujyo02_02
        '
        Me.txt_Koujyo02_02.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Koujyo02_02.Location = New System.Drawing.Point(238, 403)
        Me.txt_Koujyo02_02.MaxLength = 7
        Me.txt_Koujyo02_02.Name = "txt_Koujyo02_02"
        Me.txt_Koujyo02_02.Size = New System.Drawing.Size(90, 23)
        Me.txt_Koujyo02_02.TabIndex = 38
        Me.txt_Koujyo02_02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Koujyo03_07
        '
        Me.txt_Koujyo03_07.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Koujyo03_07.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Koujyo03_07.Location = New System.Drawing.Point(718, 426)
        Me.txt_Koujyo03_07.MaxLength = 7
        Me.txt_Koujyo03_07.Name = "txt_Koujyo03_07"
        Me.txt_Koujyo03_07.ReadOnly = True
        Me.txt_Koujyo03_07.Size = New System.Drawing.Size(90, 23)
        Me.txt_Koujyo03_07.TabIndex = 135
        Me.txt_Koujyo03_07.TabStop = False
        Me.txt_Koujyo03_07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_souKoujyo04
        '
        Me.txt_souKoujyo04.BackColor = System.Drawing.SystemColors.Control
        Me.txt_souKoujyo04.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_souKoujyo04.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_souKoujyo04.Location = New System.Drawing.Point(430, 541)
        Me.txt_souKoujyo04.MaxLength = 7
        Me.txt_souKoujyo04.Name = "txt_souKoujyo04"
        Me.txt_souKoujyo04.ReadOnly = True
        Me.txt_souKoujyo04.Size = New System.Drawing.Size(90, 23)
        Me.txt_souKoujyo04.TabIndex = 84
        Me.txt_souKoujyo04.TabStop = False
        Me.txt_souKoujyo04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Koujyo04_02
        '
        Me.txt_Koujyo04_02.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Koujyo04_02.Location = New System.Drawing.Point(238, 449)
        Me.txt_Koujyo04_02.MaxLength = 7
        Me.txt_Koujyo04_02.Name = "txt_Koujyo04_02"
        Me.txt_Koujyo04_02.Size = New System.Drawing.Size(90, 23)
        Me.txt_Koujyo04_02.TabIndex = 40
        Me.txt_Koujyo04_02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Koujyo07_06
        '
        Me.txt_Koujyo07_06.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Koujyo07_06.Location = New System.Drawing.Point(622, 518)
        Me.txt_Koujyo07_06.MaxLength = 7
        Me.txt_Koujyo07_06.Name = "txt_Koujyo07_06"
        Me.txt_Koujyo07_06.Size = New System.Drawing.Size(90, 23)
        Me.txt_Koujyo07_06.TabIndex = 123
        Me.txt_Koujyo07_06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Koujyo06_01
        '
        Me.txt_Koujyo06_01.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Koujyo06_01.Location = New System.Drawing.Point(142, 495)
        Me.txt_Koujyo06_01.MaxLength = 7
        Me.txt_Koujyo06_01.Name = "txt_Koujyo06_01"
        Me.txt_Koujyo06_01.Size = New System.Drawing.Size(90, 23)
        Me.txt_Koujyo06_01.TabIndex = 22
        Me.txt_Koujyo06_01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_souKoujyo05
        '
        Me.txt_souKoujyo05.BackColor = System.Drawing.SystemColors.Control
        Me.txt_souKoujyo05.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_souKoujyo05.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_souKoujyo05.Location = New System.Drawing.Point(526, 541)
        Me.txt_souKoujyo05.MaxLength = 7
        Me.txt_souKoujyo05.Name = "txt_souKoujyo05"
        Me.txt_souKoujyo05.ReadOnly = True
        Me.txt_souKoujyo05.Size = New System.Drawing.Size(90, 23)
        Me.txt_souKoujyo05.TabIndex = 104
        Me.txt_souKoujyo05.TabStop = False
        Me.txt_souKoujyo05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Koujyo05_03
        '
        Me.txt_Koujyo05_03.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Koujyo05_03.Location = New System.Drawing.Point(334, 472)
        Me.txt_Koujyo05_03.MaxLength = 7
        Me.txt_Koujyo05_03.Name = "txt_Koujyo05_03"
        Me.txt_Koujyo05_03.Size = New System.Drawing.Size(90, 23)
        Me.txt_Koujyo05_03.TabIndex = 61
        Me.txt_Koujyo05_03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Koujyo02_01
        '
        Me.txt_Koujyo02_01.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Koujyo02_01.Location = New System.Drawing.Point(142, 403)
        Me.txt_Koujyo02_01.MaxLength = 7
        Me.txt_Koujyo02_01.Name = "txt_Koujyo02_01"
        Me.txt_Koujyo02_01.Size = New System.Drawing.Size(90, 23)
        Me.txt_Koujyo02_01.TabIndex = 18
        Me.txt_Koujyo02_01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl_Koujyo04
        '
        Me.lbl_Koujyo04.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_Koujyo04.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl_Koujyo04.Location = New System.Drawing.Point(43, 450)
        Me.lbl_Koujyo04.Name = "lbl_Koujyo04"
        Me.lbl_Koujyo04.Size = New System.Drawing.Size(89, 20)
        Me.lbl_Koujyo04.TabIndex = 1026
        Me.lbl_Koujyo04.Text = "所得税"
        Me.lbl_Koujyo04.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_souKoujyo06
        '
        Me.txt_souKoujyo06.BackColor = System.Drawing.SystemColors.Control
        Me.txt_souKoujyo06.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_souKoujyo06.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_souKoujyo06.Location = New System.Drawing.Point(622, 541)
        Me.txt_souKoujyo06.MaxLength = 7
        Me.txt_souKoujyo06.Name = "txt_souKoujyo06"
        Me.txt_souKoujyo06.ReadOnly = True
        Me.txt_souKoujyo06.Size = New System.Drawing.Size(90, 23)
        Me.txt_souKoujyo06.TabIndex = 124
        Me.txt_souKoujyo06.TabStop = False
        Me.txt_souKoujyo06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Koujyo04_03
        '
        Me.txt_Koujyo04_03.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Koujyo04_03.Location = New System.Drawing.Point(334, 449)
        Me.txt_Koujyo04_03.MaxLength = 7
        Me.txt_Koujyo04_03.Name = "txt_Koujyo04_03"
        Me.txt_Koujyo04_03.Size = New System.Drawing.Size(90, 23)
        Me.txt_Koujyo04_03.TabIndex = 60
        Me.txt_Koujyo04_03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Koujyo02_03
        '
        Me.txt_Koujyo02_03.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Koujyo02_03.Location = New System.Drawing.Point(334, 403)
        Me.txt_Koujyo02_03.MaxLength = 7
        Me.txt_Koujyo02_03.Name = "txt_Koujyo02_03"
        Me.txt_Koujyo02_03.Size = New System.Drawing.Size(90, 23)
        Me.txt_Koujyo02_03.TabIndex = 58
        Me.txt_Koujyo02_03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Koujyo05_02
        '
        Me.txt_Koujyo05_02.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Koujyo05_02.Location = New System.Drawing.Point(238, 472)
        Me.txt_Koujyo05_02.MaxLength = 7
        Me.txt_Koujyo05_02.Name = "txt_Koujyo05_02"
        Me.txt_Koujyo05_02.Size = New System.Drawing.Size(90, 23)
        Me.txt_Koujyo05_02.TabIndex = 41
        Me.txt_Koujyo05_02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_souKoujyo07
        '
        Me.txt_souKoujyo07.BackColor = System.Drawing.SystemColors.Control
        Me.txt_souKoujyo07.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_souKoujyo07.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_souKoujyo07.Location = New System.Drawing.Point(718, 541)
        Me.txt_souKoujyo07.MaxLength = 7
        Me.txt_souKoujyo07.Name = "txt_souKoujyo07"
        Me.txt_souKoujyo07.ReadOnly = True
        Me.txt_souKoujyo07.Size = New System.Drawing.Size(90, 23)
        Me.txt_souKoujyo07.TabIndex = 140
        Me.txt_souKoujyo07.TabStop = False
        Me.txt_souKoujyo07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Koujyo03_06
        '
        Me.txt_Koujyo03_06.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Koujyo03_06.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Koujyo03_06.Location = New System.Drawing.Point(622, 426)
        Me.txt_Koujyo03_06.MaxLength = 7
        Me.txt_Koujyo03_06.Name = "txt_Koujyo03_06"
        Me.txt_Koujyo03_06.ReadOnly = True
        Me.txt_Koujyo03_06.Size = New System.Drawing.Size(90, 23)
        Me.txt_Koujyo03_06.TabIndex = 119
        Me.txt_Koujyo03_06.TabStop = False
        Me.txt_Koujyo03_06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Koujyo06
        '
        Me.txt_Koujyo06.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_Koujyo06.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txt_Koujyo06.Location = New System.Drawing.Point(46, 496)
        Me.txt_Koujyo06.MaxLength = 7
        Me.txt_Koujyo06.Name = "txt_Koujyo06"
        Me.txt_Koujyo06.ReadOnly = True
        Me.txt_Koujyo06.Size = New System.Drawing.Size(90, 20)
        Me.txt_Koujyo06.TabIndex = 1027
        Me.txt_Koujyo06.TabStop = False
        '
        'txt_Koujyo04_04
        '
        Me.txt_Koujyo04_04.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Koujyo04_04.Location = New System.Drawing.Point(430, 449)
        Me.txt_Koujyo04_04.MaxLength = 7
        Me.txt_Koujyo04_04.Name = "txt_Koujyo04_04"
        Me.txt_Koujyo04_04.Size = New System.Drawing.Size(90, 23)
        Me.txt_Koujyo04_04.TabIndex = 80
        Me.txt_Koujyo04_04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Koujyo06_03
        '
        Me.txt_Koujyo06_03.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Koujyo06_03.Location = New System.Drawing.Point(334, 495)
        Me.txt_Koujyo06_03.MaxLength = 7
        Me.txt_Koujyo06_03.Name = "txt_Koujyo06_03"
        Me.txt_Koujyo06_03.Size = New System.Drawing.Size(90, 23)
        Me.txt_Koujyo06_03.TabIndex = 62
        Me.txt_Koujyo06_03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Koujyo02_04
        '
        Me.txt_Koujyo02_04.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Koujyo02_04.Location = New System.Drawing.Point(430, 403)
        Me.txt_Koujyo02_04.MaxLength = 7
        Me.txt_Koujyo02_04.Name = "txt_Koujyo02_04"
        Me.txt_Koujyo02_04.Size = New System.Drawing.Size(90, 23)
        Me.txt_Koujyo02_04.TabIndex = 78
        Me.txt_Koujyo02_04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Koujyo05_01
        '
        Me.txt_Koujyo05_01.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Koujyo05_01.Location = New System.Drawing.Point(142, 472)
        Me.txt_Koujyo05_01.MaxLength = 7
        Me.txt_Koujyo05_01.Name = "txt_Koujyo05_01"
        Me.txt_Koujyo05_01.Size = New System.Drawing.Size(90, 23)
        Me.txt_Koujyo05_01.TabIndex = 21
        Me.txt_Koujyo05_01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Koujyo03_05
        '
        Me.txt_Koujyo03_05.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Koujyo03_05.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Koujyo03_05.Location = New System.Drawing.Point(526, 426)
        Me.txt_Koujyo03_05.MaxLength = 7
        Me.txt_Koujyo03_05.Name = "txt_Koujyo03_05"
        Me.txt_Koujyo03_05.ReadOnly = True
        Me.txt_Koujyo03_05.Size = New System.Drawing.Size(90, 23)
        Me.txt_Koujyo03_05.TabIndex = 99
        Me.txt_Koujyo03_05.TabStop = False
        Me.txt_Koujyo03_05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Koujyo07_05
        '
        Me.txt_Koujyo07_05.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Koujyo07_05.Location = New System.Drawing.Point(526, 518)
        Me.txt_Koujyo07_05.MaxLength = 7
        Me.txt_Koujyo07_05.Name = "txt_Koujyo07_05"
        Me.txt_Koujyo07_05.Size = New System.Drawing.Size(90, 23)
        Me.txt_Koujyo07_05.TabIndex = 103
        Me.txt_Koujyo07_05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Koujyo04_05
        '
        Me.txt_Koujyo04_05.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Koujyo04_05.Location = New System.Drawing.Point(526, 449)
        Me.txt_Koujyo04_05.MaxLength = 7
        Me.txt_Koujyo04_05.Name = "txt_Koujyo04_05"
        Me.txt_Koujyo04_05.Size = New System.Drawing.Size(90, 23)
        Me.txt_Koujyo04_05.TabIndex = 100
        Me.txt_Koujyo04_05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Koujyo06_04
        '
        Me.txt_Koujyo06_04.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Koujyo06_04.Location = New System.Drawing.Point(430, 495)
        Me.txt_Koujyo06_04.MaxLength = 7
        Me.txt_Koujyo06_04.Name = "txt_Koujyo06_04"
        Me.txt_Koujyo06_04.Size = New System.Drawing.Size(90, 23)
        Me.txt_Koujyo06_04.TabIndex = 82
        Me.txt_Koujyo06_04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Koujyo02_05
        '
        Me.txt_Koujyo02_05.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Koujyo02_05.Location = New System.Drawing.Point(526, 403)
        Me.txt_Koujyo02_05.MaxLength = 7
        Me.txt_Koujyo02_05.Name = "txt_Koujyo02_05"
        Me.txt_Koujyo02_05.Size = New System.Drawing.Size(90, 23)
        Me.txt_Koujyo02_05.TabIndex = 98
        Me.txt_Koujyo02_05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Koujyo04_06
        '
        Me.txt_Koujyo04_06.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Koujyo04_06.Location = New System.Drawing.Point(622, 449)
        Me.txt_Koujyo04_06.MaxLength = 7
        Me.txt_Koujyo04_06.Name = "txt_Koujyo04_06"
        Me.txt_Koujyo04_06.Size = New System.Drawing.Size(90, 23)
        Me.txt_Koujyo04_06.TabIndex = 120
        Me.txt_Koujyo04_06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Koujyo06_05
        '
        Me.txt_Koujyo06_05.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Koujyo06_05.Location = New System.Drawing.Point(526, 495)
        Me.txt_Koujyo06_05.MaxLength = 7
        Me.txt_Koujyo06_05.Name = "txt_Koujyo06_05"
        Me.txt_Koujyo06_05.Size = New System.Drawing.Size(90, 23)
        Me.txt_Koujyo06_05.TabIndex = 102
        Me.txt_Koujyo06_05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Koujyo07_04
        '
        Me.txt_Koujyo07_04.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Koujyo07_04.Location = New System.Drawing.Point(430, 518)
        Me.txt_Koujyo07_04.MaxLength = 7
        Me.txt_Koujyo07_04.Name = "txt_Koujyo07_04"
        Me.txt_Koujyo07_04.Size = New System.Drawing.Size(90, 23)
        Me.txt_Koujyo07_04.TabIndex = 83
        Me.txt_Koujyo07_04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Koujyo04_07
        '
        Me.txt_Koujyo04_07.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Koujyo04_07.Location = New System.Drawing.Point(718, 449)
        Me.txt_Koujyo04_07.MaxLength = 7
        Me.txt_Koujyo04_07.Name = "txt_Koujyo04_07"
        Me.txt_Koujyo04_07.Size = New System.Drawing.Size(90, 23)
        Me.txt_Koujyo04_07.TabIndex = 136
        Me.txt_Koujyo04_07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Koujyo03_04
        '
        Me.txt_Koujyo03_04.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Koujyo03_04.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Koujyo03_04.Location = New System.Drawing.Point(430, 426)
        Me.txt_Koujyo03_04.MaxLength = 7
        Me.txt_Koujyo03_04.Name = "txt_Koujyo03_04"
        Me.txt_Koujyo03_04.ReadOnly = True
        Me.txt_Koujyo03_04.Size = New System.Drawing.Size(90, 23)
        Me.txt_Koujyo03_04.TabIndex = 79
        Me.txt_Koujyo03_04.TabStop = False
        Me.txt_Koujyo03_04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Koujyo02_06
        '
        Me.txt_Koujyo02_06.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Koujyo02_06.Location = New System.Drawing.Point(622, 403)
        Me.txt_Koujyo02_06.MaxLength = 7
        Me.txt_Koujyo02_06.Name = "txt_Koujyo02_06"
        Me.txt_Koujyo02_06.Size = New System.Drawing.Size(90, 23)
        Me.txt_Koujyo02_06.TabIndex = 118
        Me.txt_Koujyo02_06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Koujyo01_07
        '
        Me.txt_Koujyo01_07.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Koujyo01_07.Location = New System.Drawing.Point(718, 380)
        Me.txt_Koujyo01_07.MaxLength = 7
        Me.txt_Koujyo01_07.Name = "txt_Koujyo01_07"
        Me.txt_Koujyo01_07.Size = New System.Drawing.Size(90, 23)
        Me.txt_Koujyo01_07.TabIndex = 133
        Me.txt_Koujyo01_07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Koujyo06_06
        '
        Me.txt_Koujyo06_06.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Koujyo06_06.Location = New System.Drawing.Point(622, 495)
        Me.txt_Koujyo06_06.MaxLength = 7
        Me.txt_Koujyo06_06.Name = "txt_Koujyo06_06"
        Me.txt_Koujyo06_06.Size = New System.Drawing.Size(90, 23)
        Me.txt_Koujyo06_06.TabIndex = 122
        Me.txt_Koujyo06_06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Koujyo07_03
        '
        Me.txt_Koujyo07_03.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Koujyo07_03.Location = New System.Drawing.Point(334, 518)
        Me.txt_Koujyo07_03.MaxLength = 7
        Me.txt_Koujyo07_03.Name = "txt_Koujyo07_03"
        Me.txt_Koujyo07_03.Size = New System.Drawing.Size(90, 23)
        Me.txt_Koujyo07_03.TabIndex = 63
        Me.txt_Koujyo07_03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Koujyo01_06
        '
        Me.txt_Koujyo01_06.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Koujyo01_06.Location = New System.Drawing.Point(622, 380)
        Me.txt_Koujyo01_06.MaxLength = 7
        Me.txt_Koujyo01_06.Name = "txt_Koujyo01_06"
        Me.txt_Koujyo01_06.Size = New System.Drawing.Size(90, 23)
        Me.txt_Koujyo01_06.TabIndex = 117
        Me.txt_Koujyo01_06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Koujyo03_03
        '
        Me.txt_Koujyo03_03.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Koujyo03_03.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Koujyo03_03.Location = New System.Drawing.Point(334, 426)
        Me.txt_Koujyo03_03.MaxLength = 7
        Me.txt_Koujyo03_03.Name = "txt_Koujyo03_03"
        Me.txt_Koujyo03_03.ReadOnly = True
        Me.txt_Koujyo03_03.Size = New System.Drawing.Size(90, 23)
        Me.txt_Koujyo03_03.TabIndex = 59
        Me.txt_Koujyo03_03.TabStop = False
        Me.txt_Koujyo03_03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Koujyo02_07
        '
        Me.txt_Koujyo02_07.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Koujyo02_07.Location = New System.Drawing.Point(718, 403)
        Me.txt_Koujyo02_07.MaxLength = 7
        Me.txt_Koujyo02_07.Name = "txt_Koujyo02_07"
        Me.txt_Koujyo02_07.Size = New System.Drawing.Size(90, 23)
        Me.txt_Koujyo02_07.TabIndex = 134
        Me.txt_Koujyo02_07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Koujyo01_05
        '
        Me.txt_Koujyo01_05.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Koujyo01_05.Location = New System.Drawing.Point(526, 380)
        Me.txt_Koujyo01_05.MaxLength = 7
        Me.txt_Koujyo01_05.Name = "txt_Koujyo01_05"
        Me.txt_Koujyo01_05.Size = New System.Drawing.Size(90, 23)
        Me.txt_Koujyo01_05.TabIndex = 97
        Me.txt_Koujyo01_05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label12.Location = New System.Drawing.Point(43, 543)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(89, 20)
        Me.Label12.TabIndex = 1022
        Me.Label12.Text = "総控除金額"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip.SetToolTip(Me.Label12, "No.8～14を合計した額を表します。")
        '
        'txt_Koujyo06_07
        '
        Me.txt_Koujyo06_07.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Koujyo06_07.Location = New System.Drawing.Point(718, 495)
        Me.txt_Koujyo06_07.MaxLength = 7
        Me.txt_Koujyo06_07.Name = "txt_Koujyo06_07"
        Me.txt_Koujyo06_07.Size = New System.Drawing.Size(90, 23)
        Me.txt_Koujyo06_07.TabIndex = 138
        Me.txt_Koujyo06_07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Koujyo07_02
        '
        Me.txt_Koujyo07_02.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Koujyo07_02.Location = New System.Drawing.Point(238, 518)
        Me.txt_Koujyo07_02.MaxLength = 7
        Me.txt_Koujyo07_02.Name = "txt_Koujyo07_02"
        Me.txt_Koujyo07_02.Size = New System.Drawing.Size(90, 23)
        Me.txt_Koujyo07_02.TabIndex = 43
        Me.txt_Koujyo07_02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Koujyo01_04
        '
        Me.txt_Koujyo01_04.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Koujyo01_04.Location = New System.Drawing.Point(430, 380)
        Me.txt_Koujyo01_04.MaxLength = 7
        Me.txt_Koujyo01_04.Name = "txt_Koujyo01_04"
        Me.txt_Koujyo01_04.Size = New System.Drawing.Size(90, 23)
        Me.txt_Koujyo01_04.TabIndex = 77
        Me.txt_Koujyo01_04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl_Koujyo01
        '
        Me.lbl_Koujyo01.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_Koujyo01.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl_Koujyo01.Location = New System.Drawing.Point(43, 380)
        Me.lbl_Koujyo01.Name = "lbl_Koujyo01"
        Me.lbl_Koujyo01.Size = New System.Drawing.Size(89, 20)
        Me.lbl_Koujyo01.TabIndex = 1023
        Me.lbl_Koujyo01.Text = "健康保険"
        Me.lbl_Koujyo01.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_Koujyo03_01
        '
        Me.txt_Koujyo03_01.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Koujyo03_01.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Koujyo03_01.Location = New System.Drawing.Point(142, 426)
        Me.txt_Koujyo03_01.MaxLength = 7
        Me.txt_Koujyo03_01.Name = "txt_Koujyo03_01"
        Me.txt_Koujyo03_01.ReadOnly = True
        Me.txt_Koujyo03_01.Size = New System.Drawing.Size(90, 23)
        Me.txt_Koujyo03_01.TabIndex = 19
        Me.txt_Koujyo03_01.TabStop = False
        Me.txt_Koujyo03_01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Koujyo01_03
        '
        Me.txt_Koujyo01_03.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Koujyo01_03.Location = New System.Drawing.Point(334, 380)
        Me.txt_Koujyo01_03.MaxLength = 7
        Me.txt_Koujyo01_03.Name = "txt_Koujyo01_03"
        Me.txt_Koujyo01_03.Size = New System.Drawing.Size(90, 23)
        Me.txt_Koujyo01_03.TabIndex = 57
        Me.txt_Koujyo01_03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Koujyo01_01
        '
        Me.txt_Koujyo01_01.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Koujyo01_01.Location = New System.Drawing.Point(142, 380)
        Me.txt_Koujyo01_01.MaxLength = 7
        Me.txt_Koujyo01_01.Name = "txt_Koujyo01_01"
        Me.txt_Koujyo01_01.Size = New System.Drawing.Size(90, 23)
        Me.txt_Koujyo01_01.TabIndex = 17
        Me.txt_Koujyo01_01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Koujyo03_02
        '
        Me.txt_Koujyo03_02.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Koujyo03_02.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Koujyo03_02.Location = New System.Drawing.Point(238, 426)
        Me.txt_Koujyo03_02.MaxLength = 7
        Me.txt_Koujyo03_02.Name = "txt_Koujyo03_02"
        Me.txt_Koujyo03_02.ReadOnly = True
        Me.txt_Koujyo03_02.Size = New System.Drawing.Size(90, 23)
        Me.txt_Koujyo03_02.TabIndex = 39
        Me.txt_Koujyo03_02.TabStop = False
        Me.txt_Koujyo03_02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Koujyo07_01
        '
        Me.txt_Koujyo07_01.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Koujyo07_01.Location = New System.Drawing.Point(142, 518)
        Me.txt_Koujyo07_01.MaxLength = 7
        Me.txt_Koujyo07_01.Name = "txt_Koujyo07_01"
        Me.txt_Koujyo07_01.Size = New System.Drawing.Size(90, 23)
        Me.txt_Koujyo07_01.TabIndex = 23
        Me.txt_Koujyo07_01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Sikyu02
        '
        Me.txt_Sikyu02.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_Sikyu02.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txt_Sikyu02.Location = New System.Drawing.Point(46, 229)
        Me.txt_Sikyu02.MaxLength = 7
        Me.txt_Sikyu02.Name = "txt_Sikyu02"
        Me.txt_Sikyu02.ReadOnly = True
        Me.txt_Sikyu02.Size = New System.Drawing.Size(90, 20)
        Me.txt_Sikyu02.TabIndex = 1021
        Me.txt_Sikyu02.TabStop = False
        '
        'txt_Sikyu06
        '
        Me.txt_Sikyu06.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_Sikyu06.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txt_Sikyu06.Location = New System.Drawing.Point(46, 321)
        Me.txt_Sikyu06.MaxLength = 7
        Me.txt_Sikyu06.Name = "txt_Sikyu06"
        Me.txt_Sikyu06.ReadOnly = True
        Me.txt_Sikyu06.Size = New System.Drawing.Size(90, 20)
        Me.txt_Sikyu06.TabIndex = 1019
        Me.txt_Sikyu06.TabStop = False
        '
        'txt_Sikyu05
        '
        Me.txt_Sikyu05.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_Sikyu05.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txt_Sikyu05.Location = New System.Drawing.Point(46, 298)
        Me.txt_Sikyu05.MaxLength = 7
        Me.txt_Sikyu05.Name = "txt_Sikyu05"
        Me.txt_Sikyu05.ReadOnly = True
        Me.txt_Sikyu05.Size = New System.Drawing.Size(90, 20)
        Me.txt_Sikyu05.TabIndex = 1018
        Me.txt_Sikyu05.TabStop = False
        '
        'txt_Sikyu04
        '
        Me.txt_Sikyu04.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_Sikyu04.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txt_Sikyu04.Location = New System.Drawing.Point(46, 275)
        Me.txt_Sikyu04.MaxLength = 7
        Me.txt_Sikyu04.Name = "txt_Sikyu04"
        Me.txt_Sikyu04.ReadOnly = True
        Me.txt_Sikyu04.Size = New System.Drawing.Size(90, 20)
        Me.txt_Sikyu04.TabIndex = 1017
        Me.txt_Sikyu04.TabStop = False
        '
        'txt_Sikyu03
        '
        Me.txt_Sikyu03.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_Sikyu03.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txt_Sikyu03.Location = New System.Drawing.Point(46, 252)
        Me.txt_Sikyu03.MaxLength = 7
        Me.txt_Sikyu03.Name = "txt_Sikyu03"
        Me.txt_Sikyu03.ReadOnly = True
        Me.txt_Sikyu03.Size = New System.Drawing.Size(90, 20)
        Me.txt_Sikyu03.TabIndex = 1016
        Me.txt_Sikyu03.TabStop = False
        '
        'txt_Sikyu02_02
        '
        Me.txt_Sikyu02_02.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Sikyu02_02.Location = New System.Drawing.Point(238, 227)
        Me.txt_Sikyu02_02.MaxLength = 7
        Me.txt_Sikyu02_02.Name = "txt_Sikyu02_02"
        Me.txt_Sikyu02_02.Size = New System.Drawing.Size(90, 23)
        Me.txt_Sikyu02_02.TabIndex = 31
        Me.txt_Sikyu02_02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Sikyu02_01
        '
        Me.txt_Sikyu02_01.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Sikyu02_01.Location = New System.Drawing.Point(142, 227)
        Me.txt_Sikyu02_01.MaxLength = 7
        Me.txt_Sikyu02_01.Name = "txt_Sikyu02_01"
        Me.txt_Sikyu02_01.Size = New System.Drawing.Size(90, 23)
        Me.txt_Sikyu02_01.TabIndex = 11
        Me.txt_Sikyu02_01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Sikyu02_03
        '
        Me.txt_Sikyu02_03.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Sikyu02_03.Location = New System.Drawing.Point(334, 227)
        Me.txt_Sikyu02_03.MaxLength = 7
        Me.txt_Sikyu02_03.Name = "txt_Sikyu02_03"
        Me.txt_Sikyu02_03.Size = New System.Drawing.Size(90, 23)
        Me.txt_Sikyu02_03.TabIndex = 51
        Me.txt_Sikyu02_03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Sikyu02_04
        '
        Me.txt_Sikyu02_04.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Sikyu02_04.Location = New System.Drawing.Point(430, 227)
        Me.txt_Sikyu02_04.MaxLength = 7
        Me.txt_Sikyu02_04.Name = "txt_Sikyu02_04"
        Me.txt_Sikyu02_04.Size = New System.Drawing.Size(90, 23)
        Me.txt_Sikyu02_04.TabIndex = 71
        Me.txt_Sikyu02_04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Sikyu06_07
        '
        Me.txt_Sikyu06_07.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Sikyu06_07.Location = New System.Drawing.Point(718, 319)
        Me.txt_Sikyu06_07.MaxLength = 7
        Me.txt_Sikyu06_07.Name = "txt_Sikyu06_07"
        Me.txt_Sikyu06_07.Size = New System.Drawing.Size(90, 23)
        Me.txt_Sikyu06_07.TabIndex = 131
        Me.txt_Sikyu06_07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Sikyu02_05
        '
        Me.txt_Sikyu02_05.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Sikyu02_05.Location = New System.Drawing.Point(526, 227)
        Me.txt_Sikyu02_05.MaxLength = 7
        Me.txt_Sikyu02_05.Name = "txt_Sikyu02_05"
        Me.txt_Sikyu02_05.Size = New System.Drawing.Size(90, 23)
        Me.txt_Sikyu02_05.TabIndex = 91
        Me.txt_Sikyu02_05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Sikyu06_06
        '
        Me.txt_Sikyu06_06.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Sikyu06_06.Location = New System.Drawing.Point(622, 319)
        Me.txt_Sikyu06_06.MaxLength = 7
        Me.txt_Sikyu06_06.Name = "txt_Sikyu06_06"
        Me.txt_Sikyu06_06.Size = New System.Drawing.Size(90, 23)
        Me.txt_Sikyu06_06.TabIndex = 115
        Me.txt_Sikyu06_06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Sikyu02_06
        '
        Me.txt_Sikyu02_06.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Sikyu02_06.Location = New System.Drawing.Point(622, 227)
        Me.txt_Sikyu02_06.MaxLength = 7
        Me.txt_Sikyu02_06.Name = "txt_Sikyu02_06"
        Me.txt_Sikyu02_06.Size = New System.Drawing.Size(90, 23)
        Me.txt_Sikyu02_06.TabIndex = 111
        Me.txt_Sikyu02_06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Sikyu01_01
        '
        Me.txt_Sikyu01_01.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Sikyu01_01.Location = New System.Drawing.Point(142, 204)
        Me.txt_Sikyu01_01.MaxLength = 7
        Me.txt_Sikyu01_01.Name = "txt_Sikyu01_01"
        Me.txt_Sikyu01_01.Size = New System.Drawing.Size(90, 23)
        Me.txt_Sikyu01_01.TabIndex = 10
        Me.txt_Sikyu01_01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Sikyu02_07
        '
        Me.txt_Sikyu02_07.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Sikyu02_07.Location = New System.Drawing.Point(718, 227)
        Me.txt_Sikyu02_07.MaxLength = 7
        Me.txt_Sikyu02_07.Name = "txt_Sikyu02_07"
        Me.txt_Sikyu02_07.Size = New System.Drawing.Size(90, 23)
        Me.txt_Sikyu02_07.TabIndex = 127
        Me.txt_Sikyu02_07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Sikyu06_05
        '
        Me.txt_Sikyu06_05.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Sikyu06_05.Location = New System.Drawing.Point(526, 319)
        Me.txt_Sikyu06_05.MaxLength = 7
        Me.txt_Sikyu06_05.Name = "txt_Sikyu06_05"
        Me.txt_Sikyu06_05.Size = New System.Drawing.Size(90, 23)
        Me.txt_Sikyu06_05.TabIndex = 95
        Me.txt_Sikyu06_05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Sikyu03_01
        '
        Me.txt_Sikyu03_01.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Sikyu03_01.Location = New System.Drawing.Point(142, 250)
        Me.txt_Sikyu03_01.MaxLength = 7
        Me.txt_Sikyu03_01.Name = "txt_Sikyu03_01"
        Me.txt_Sikyu03_01.Size = New System.Drawing.Size(90, 23)
        Me.txt_Sikyu03_01.TabIndex = 12
        Me.txt_Sikyu03_01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Sikyu01_02
        '
        Me.txt_Sikyu01_02.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Sikyu01_02.Location = New System.Drawing.Point(238, 204)
        Me.txt_Sikyu01_02.MaxLength = 7
        Me.txt_Sikyu01_02.Name = "txt_Sikyu01_02"
        Me.txt_Sikyu01_02.Size = New System.Drawing.Size(90, 23)
        Me.txt_Sikyu01_02.TabIndex = 30
        Me.txt_Sikyu01_02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Sikyu03_02
        '
        Me.txt_Sikyu03_02.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Sikyu03_02.Location = New System.Drawing.Point(238, 250)
        Me.txt_Sikyu03_02.MaxLength = 7
        Me.txt_Sikyu03_02.Name = "txt_Sikyu03_02"
        Me.txt_Sikyu03_02.Size = New System.Drawing.Size(90, 23)
        Me.txt_Sikyu03_02.TabIndex = 32
        Me.txt_Sikyu03_02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Sikyu06_04
        '
        Me.txt_Sikyu06_04.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Sikyu06_04.Location = New System.Drawing.Point(430, 319)
        Me.txt_Sikyu06_04.MaxLength = 7
        Me.txt_Sikyu06_04.Name = "txt_Sikyu06_04"
        Me.txt_Sikyu06_04.Size = New System.Drawing.Size(90, 23)
        Me.txt_Sikyu06_04.TabIndex = 75
        Me.txt_Sikyu06_04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl_Sikyu01
        '
        Me.lbl_Sikyu01.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_Sikyu01.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl_Sikyu01.Location = New System.Drawing.Point(46, 204)
        Me.lbl_Sikyu01.Name = "lbl_Sikyu01"
        Me.lbl_Sikyu01.Size = New System.Drawing.Size(90, 20)
        Me.lbl_Sikyu01.TabIndex = 1015
        Me.lbl_Sikyu01.Text = "支給額"
        Me.lbl_Sikyu01.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_Sikyu01_03
        '
        Me.txt_Sikyu01_03.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Sikyu01_03.Location = New System.Drawing.Point(334, 204)
        Me.txt_Sikyu01_03.MaxLength = 7
        Me.txt_Sikyu01_03.Name = "txt_Sikyu01_03"
        Me.txt_Sikyu01_03.Size = New System.Drawing.Size(90, 23)
        Me.txt_Sikyu01_03.TabIndex = 50
        Me.txt_Sikyu01_03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Sikyu03_03
        '
        Me.txt_Sikyu03_03.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Sikyu03_03.Location = New System.Drawing.Point(334, 250)
        Me.txt_Sikyu03_03.MaxLength = 7
        Me.txt_Sikyu03_03.Name = "txt_Sikyu03_03"
        Me.txt_Sikyu03_03.Size = New System.Drawing.Size(90, 23)
        Me.txt_Sikyu03_03.TabIndex = 52
        Me.txt_Sikyu03_03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Sikyu01_04
        '
        Me.txt_Sikyu01_04.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Sikyu01_04.Location = New System.Drawing.Point(430, 204)
        Me.txt_Sikyu01_04.MaxLength = 7
        Me.txt_Sikyu01_04.Name = "txt_Sikyu01_04"
        Me.txt_Sikyu01_04.Size = New System.Drawing.Size(90, 23)
        Me.txt_Sikyu01_04.TabIndex = 70
        Me.txt_Sikyu01_04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Sikyu06_03
        '
        Me.txt_Sikyu06_03.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Sikyu06_03.Location = New System.Drawing.Point(334, 319)
        Me.txt_Sikyu06_03.MaxLength = 7
        Me.txt_Sikyu06_03.Name = "txt_Sikyu06_03"
        Me.txt_Sikyu06_03.Size = New System.Drawing.Size(90, 23)
        Me.txt_Sikyu06_03.TabIndex = 55
        Me.txt_Sikyu06_03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Sikyu03_04
        '
        Me.txt_Sikyu03_04.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Sikyu03_04.Location = New System.Drawing.Point(430, 250)
        Me.txt_Sikyu03_04.MaxLength = 7
        Me.txt_Sikyu03_04.Name = "txt_Sikyu03_04"
        Me.txt_Sikyu03_04.Size = New System.Drawing.Size(90, 23)
        Me.txt_Sikyu03_04.TabIndex = 72
        Me.txt_Sikyu03_04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Sikyu01_05
        '
        Me.txt_Sikyu01_05.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Sikyu01_05.Location = New System.Drawing.Point(526, 204)
        Me.txt_Sikyu01_05.MaxLength = 7
        Me.txt_Sikyu01_05.Name = "txt_Sikyu01_05"
        Me.txt_Sikyu01_05.Size = New System.Drawing.Size(90, 23)
        Me.txt_Sikyu01_05.TabIndex = 90
        Me.txt_Sikyu01_05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Sikyu03_05
        '
        Me.txt_Sikyu03_05.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Sikyu03_05.Location = New System.Drawing.Point(526, 250)
        Me.txt_Sikyu03_05.MaxLength = 7
        Me.txt_Sikyu03_05.Name = "txt_Sikyu03_05"
        Me.txt_Sikyu03_05.Size = New System.Drawing.Size(90, 23)
        Me.txt_Sikyu03_05.TabIndex = 92
        Me.txt_Sikyu03_05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Sikyu06_02
        '
        Me.txt_Sikyu06_02.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Sikyu06_02.Location = New System.Drawing.Point(238, 319)
        Me.txt_Sikyu06_02.MaxLength = 7
        Me.txt_Sikyu06_02.Name = "txt_Sikyu06_02"
        Me.txt_Sikyu06_02.Size = New System.Drawing.Size(90, 23)
        Me.txt_Sikyu06_02.TabIndex = 35
        Me.txt_Sikyu06_02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Sikyu03_06
        '
        Me.txt_Sikyu03_06.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Sikyu03_06.Location = New System.Drawing.Point(622, 250)
        Me.txt_Sikyu03_06.MaxLength = 7
        Me.txt_Sikyu03_06.Name = "txt_Sikyu03_06"
        Me.txt_Sikyu03_06.Size = New System.Drawing.Size(90, 23)
        Me.txt_Sikyu03_06.TabIndex = 112
        Me.txt_Sikyu03_06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Sikyu01_06
        '
        Me.txt_Sikyu01_06.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Sikyu01_06.Location = New System.Drawing.Point(622, 204)
        Me.txt_Sikyu01_06.MaxLength = 7
        Me.txt_Sikyu01_06.Name = "txt_Sikyu01_06"
        Me.txt_Sikyu01_06.Size = New System.Drawing.Size(90, 23)
        Me.txt_Sikyu01_06.TabIndex = 110
        Me.txt_Sikyu01_06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Sikyu03_07
        '
        Me.txt_Sikyu03_07.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Sikyu03_07.Location = New System.Drawing.Point(718, 250)
        Me.txt_Sikyu03_07.MaxLength = 7
        Me.txt_Sikyu03_07.Name = "txt_Sikyu03_07"
        Me.txt_Sikyu03_07.Size = New System.Drawing.Size(90, 23)
        Me.txt_Sikyu03_07.TabIndex = 128
        Me.txt_Sikyu03_07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Sikyu06_01
        '
        Me.txt_Sikyu06_01.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Sikyu06_01.Location = New System.Drawing.Point(142, 319)
        Me.txt_Sikyu06_01.MaxLength = 7
        Me.txt_Sikyu06_01.Name = "txt_Sikyu06_01"
        Me.txt_Sikyu06_01.Size = New System.Drawing.Size(90, 23)
        Me.txt_Sikyu06_01.TabIndex = 15
        Me.txt_Sikyu06_01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Sikyu04_01
        '
        Me.txt_Sikyu04_01.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Sikyu04_01.Location = New System.Drawing.Point(142, 273)
        Me.txt_Sikyu04_01.MaxLength = 7
        Me.txt_Sikyu04_01.Name = "txt_Sikyu04_01"
        Me.txt_Sikyu04_01.Size = New System.Drawing.Size(90, 23)
        Me.txt_Sikyu04_01.TabIndex = 13
        Me.txt_Sikyu04_01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Sikyu01_07
        '
        Me.txt_Sikyu01_07.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Sikyu01_07.Location = New System.Drawing.Point(718, 204)
        Me.txt_Sikyu01_07.MaxLength = 7
        Me.txt_Sikyu01_07.Name = "txt_Sikyu01_07"
        Me.txt_Sikyu01_07.Size = New System.Drawing.Size(90, 23)
        Me.txt_Sikyu01_07.TabIndex = 126
        Me.txt_Sikyu01_07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Sikyu04_02
        '
        Me.txt_Sikyu04_02.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Sikyu04_02.Location = New System.Drawing.Point(238, 273)
        Me.txt_Sikyu04_02.MaxLength = 7
        Me.txt_Sikyu04_02.Name = "txt_Sikyu04_02"
        Me.txt_Sikyu04_02.Size = New System.Drawing.Size(90, 23)
        Me.txt_Sikyu04_02.TabIndex = 33
        Me.txt_Sikyu04_02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Sikyu05_07
        '
        Me.txt_Sikyu05_07.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Sikyu05_07.Location = New System.Drawing.Point(718, 296)
        Me.txt_Sikyu05_07.MaxLength = 7
        Me.txt_Sikyu05_07.Name = "txt_Sikyu05_07"
        Me.txt_Sikyu05_07.Size = New System.Drawing.Size(90, 23)
        Me.txt_Sikyu05_07.TabIndex = 130
        Me.txt_Sikyu05_07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Sikyu04_03
        '
        Me.txt_Sikyu04_03.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Sikyu04_03.Location = New System.Drawing.Point(334, 273)
        Me.txt_Sikyu04_03.MaxLength = 7
        Me.txt_Sikyu04_03.Name = "txt_Sikyu04_03"
        Me.txt_Sikyu04_03.Size = New System.Drawing.Size(90, 23)
        Me.txt_Sikyu04_03.TabIndex = 53
        Me.txt_Sikyu04_03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Sikyu05_06
        '
        Me.txt_Sikyu05_06.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Sikyu05_06.Location = New System.Drawing.Point(622, 296)
        Me.txt_Sikyu05_06.MaxLength = 7
        Me.txt_Sikyu05_06.Name = "txt_Sikyu05_06"
        Me.txt_Sikyu05_06.Size = New System.Drawing.Size(90, 23)
        Me.txt_Sikyu05_06.TabIndex = 114
        Me.txt_Sikyu05_06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Sikyu04_04
        '
        Me.txt_Sikyu04_04.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Sikyu04_04.Location = New System.Drawing.Point(430, 273)
        Me.txt_Sikyu04_04.MaxLength = 7
        Me.txt_Sikyu04_04.Name = "txt_Sikyu04_04"
        Me.txt_Sikyu04_04.Size = New System.Drawing.Size(90, 23)
        Me.txt_Sikyu04_04.TabIndex = 73
        Me.txt_Sikyu04_04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Sikyu05_05
        '
        Me.txt_Sikyu05_05.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Sikyu05_05.Location = New System.Drawing.Point(526, 296)
        Me.txt_Sikyu05_05.MaxLength = 7
        Me.txt_Sikyu05_05.Name = "txt_Sikyu05_05"
        Me.txt_Sikyu05_05.Size = New System.Drawing.Size(90, 23)
        Me.txt_Sikyu05_05.TabIndex = 94
        Me.txt_Sikyu05_05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Sikyu04_05
        '
        Me.txt_Sikyu04_05.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Sikyu04_05.Location = New System.Drawing.Point(526, 273)
        Me.txt_Sikyu04_05.MaxLength = 7
        Me.txt_Sikyu04_05.Name = "txt_Sikyu04_05"
        Me.txt_Sikyu04_05.Size = New System.Drawing.Size(90, 23)
        Me.txt_Sikyu04_05.TabIndex = 93
        Me.txt_Sikyu04_05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Sikyu05_04
        '
        Me.txt_Sikyu05_04.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Sikyu05_04.Location = New System.Drawing.Point(430, 296)
        Me.txt_Sikyu05_04.MaxLength = 7
        Me.txt_Sikyu05_04.Name = "txt_Sikyu05_04"
        Me.txt_Sikyu05_04.Size = New System.Drawing.Size(90, 23)
        Me.txt_Sikyu05_04.TabIndex = 74
        Me.txt_Sikyu05_04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Sikyu04_06
        '
        Me.txt_Sikyu04_06.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Sikyu04_06.Location = New System.Drawing.Point(622, 273)
        Me.txt_Sikyu04_06.MaxLength = 7
        Me.txt_Sikyu04_06.Name = "txt_Sikyu04_06"
        Me.txt_Sikyu04_06.Size = New System.Drawing.Size(90, 23)
        Me.txt_Sikyu04_06.TabIndex = 113
        Me.txt_Sikyu04_06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Sikyu05_03
        '
        Me.txt_Sikyu05_03.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Sikyu05_03.Location = New System.Drawing.Point(334, 296)
        Me.txt_Sikyu05_03.MaxLength = 7
        Me.txt_Sikyu05_03.Name = "txt_Sikyu05_03"
        Me.txt_Sikyu05_03.Size = New System.Drawing.Size(90, 23)
        Me.txt_Sikyu05_03.TabIndex = 54
        Me.txt_Sikyu05_03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Sikyu04_07
        '
        Me.txt_Sikyu04_07.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Sikyu04_07.Location = New System.Drawing.Point(718, 273)
        Me.txt_Sikyu04_07.MaxLength = 7
        Me.txt_Sikyu04_07.Name = "txt_Sikyu04_07"
        Me.txt_Sikyu04_07.Size = New System.Drawing.Size(90, 23)
        Me.txt_Sikyu04_07.TabIndex = 129
        Me.txt_Sikyu04_07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Sikyu05_02
        '
        Me.txt_Sikyu05_02.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Sikyu05_02.Location = New System.Drawing.Point(238, 296)
        Me.txt_Sikyu05_02.MaxLength = 7
        Me.txt_Sikyu05_02.Name = "txt_Sikyu05_02"
        Me.txt_Sikyu05_02.Size = New System.Drawing.Size(90, 23)
        Me.txt_Sikyu05_02.TabIndex = 34
        Me.txt_Sikyu05_02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Sikyu05_01
        '
        Me.txt_Sikyu05_01.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Sikyu05_01.Location = New System.Drawing.Point(142, 296)
        Me.txt_Sikyu05_01.MaxLength = 7
        Me.txt_Sikyu05_01.Name = "txt_Sikyu05_01"
        Me.txt_Sikyu05_01.Size = New System.Drawing.Size(90, 23)
        Me.txt_Sikyu05_01.TabIndex = 14
        Me.txt_Sikyu05_01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(46, 345)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(90, 20)
        Me.Label4.TabIndex = 1014
        Me.Label4.Text = "総支給金額"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip.SetToolTip(Me.Label4, "No.1～6を合計した額を表します。")
        '
        'txt_souSikyu07
        '
        Me.txt_souSikyu07.BackColor = System.Drawing.SystemColors.Control
        Me.txt_souSikyu07.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_souSikyu07.Location = New System.Drawing.Point(718, 343)
        Me.txt_souSikyu07.MaxLength = 7
        Me.txt_souSikyu07.Name = "txt_souSikyu07"
        Me.txt_souSikyu07.ReadOnly = True
        Me.txt_souSikyu07.Size = New System.Drawing.Size(90, 23)
        Me.txt_souSikyu07.TabIndex = 132
        Me.txt_souSikyu07.TabStop = False
        Me.txt_souSikyu07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_souSikyu06
        '
        Me.txt_souSikyu06.BackColor = System.Drawing.SystemColors.Control
        Me.txt_souSikyu06.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_souSikyu06.Location = New System.Drawing.Point(622, 343)
        Me.txt_souSikyu06.MaxLength = 7
        Me.txt_souSikyu06.Name = "txt_souSikyu06"
        Me.txt_souSikyu06.ReadOnly = True
        Me.txt_souSikyu06.Size = New System.Drawing.Size(90, 23)
        Me.txt_souSikyu06.TabIndex = 116
        Me.txt_souSikyu06.TabStop = False
        Me.txt_souSikyu06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_souSikyu05
        '
        Me.txt_souSikyu05.BackColor = System.Drawing.SystemColors.Control
        Me.txt_souSikyu05.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_souSikyu05.Location = New System.Drawing.Point(526, 343)
        Me.txt_souSikyu05.MaxLength = 7
        Me.txt_souSikyu05.Name = "txt_souSikyu05"
        Me.txt_souSikyu05.ReadOnly = True
        Me.txt_souSikyu05.Size = New System.Drawing.Size(90, 23)
        Me.txt_souSikyu05.TabIndex = 96
        Me.txt_souSikyu05.TabStop = False
        Me.txt_souSikyu05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_souSikyu04
        '
        Me.txt_souSikyu04.BackColor = System.Drawing.SystemColors.Control
        Me.txt_souSikyu04.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_souSikyu04.Location = New System.Drawing.Point(430, 343)
        Me.txt_souSikyu04.MaxLength = 7
        Me.txt_souSikyu04.Name = "txt_souSikyu04"
        Me.txt_souSikyu04.ReadOnly = True
        Me.txt_souSikyu04.Size = New System.Drawing.Size(90, 23)
        Me.txt_souSikyu04.TabIndex = 76
        Me.txt_souSikyu04.TabStop = False
        Me.txt_souSikyu04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_souSikyu03
        '
        Me.txt_souSikyu03.BackColor = System.Drawing.SystemColors.Control
        Me.txt_souSikyu03.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_souSikyu03.Location = New System.Drawing.Point(334, 343)
        Me.txt_souSikyu03.MaxLength = 7
        Me.txt_souSikyu03.Name = "txt_souSikyu03"
        Me.txt_souSikyu03.ReadOnly = True
        Me.txt_souSikyu03.Size = New System.Drawing.Size(90, 23)
        Me.txt_souSikyu03.TabIndex = 56
        Me.txt_souSikyu03.TabStop = False
        Me.txt_souSikyu03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_souSikyu02
        '
        Me.txt_souSikyu02.BackColor = System.Drawing.SystemColors.Control
        Me.txt_souSikyu02.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_souSikyu02.Location = New System.Drawing.Point(238, 343)
        Me.txt_souSikyu02.MaxLength = 7
        Me.txt_souSikyu02.Name = "txt_souSikyu02"
        Me.txt_souSikyu02.ReadOnly = True
        Me.txt_souSikyu02.Size = New System.Drawing.Size(90, 23)
        Me.txt_souSikyu02.TabIndex = 36
        Me.txt_souSikyu02.TabStop = False
        Me.txt_souSikyu02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_souSikyu01
        '
        Me.txt_souSikyu01.BackColor = System.Drawing.SystemColors.Control
        Me.txt_souSikyu01.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_souSikyu01.Location = New System.Drawing.Point(142, 343)
        Me.txt_souSikyu01.MaxLength = 7
        Me.txt_souSikyu01.Name = "txt_souSikyu01"
        Me.txt_souSikyu01.ReadOnly = True
        Me.txt_souSikyu01.Size = New System.Drawing.Size(90, 23)
        Me.txt_souSikyu01.TabIndex = 16
        Me.txt_souSikyu01.TabStop = False
        Me.txt_souSikyu01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Sasihiki01
        '
        Me.txt_Sasihiki01.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Sasihiki01.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_Sasihiki01.Location = New System.Drawing.Point(142, 577)
        Me.txt_Sasihiki01.MaxLength = 7
        Me.txt_Sasihiki01.Name = "txt_Sasihiki01"
        Me.txt_Sasihiki01.ReadOnly = True
        Me.txt_Sasihiki01.Size = New System.Drawing.Size(90, 23)
        Me.txt_Sasihiki01.TabIndex = 25
        Me.txt_Sasihiki01.TabStop = False
        Me.txt_Sasihiki01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Sasihiki02
        '
        Me.txt_Sasihiki02.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Sasihiki02.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_Sasihiki02.Location = New System.Drawing.Point(238, 577)
        Me.txt_Sasihiki02.MaxLength = 7
        Me.txt_Sasihiki02.Name = "txt_Sasihiki02"
        Me.txt_Sasihiki02.ReadOnly = True
        Me.txt_Sasihiki02.Size = New System.Drawing.Size(90, 23)
        Me.txt_Sasihiki02.TabIndex = 45
        Me.txt_Sasihiki02.TabStop = False
        Me.txt_Sasihiki02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Sasihiki03
        '
        Me.txt_Sasihiki03.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Sasihiki03.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_Sasihiki03.Location = New System.Drawing.Point(334, 577)
        Me.txt_Sasihiki03.MaxLength = 7
        Me.txt_Sasihiki03.Name = "txt_Sasihiki03"
        Me.txt_Sasihiki03.ReadOnly = True
        Me.txt_Sasihiki03.Size = New System.Drawing.Size(90, 23)
        Me.txt_Sasihiki03.TabIndex = 65
        Me.txt_Sasihiki03.TabStop = False
        Me.txt_Sasihiki03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Sasihiki04
        '
        Me.txt_Sasihiki04.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Sasihiki04.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_Sasihiki04.Location = New System.Drawing.Point(430, 577)
        Me.txt_Sasihiki04.MaxLength = 7
        Me.txt_Sasihiki04.Name = "txt_Sasihiki04"
        Me.txt_Sasihiki04.ReadOnly = True
        Me.txt_Sasihiki04.Size = New System.Drawing.Size(90, 23)
        Me.txt_Sasihiki04.TabIndex = 85
        Me.txt_Sasihiki04.TabStop = False
        Me.txt_Sasihiki04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Sasihiki05
        '
        Me.txt_Sasihiki05.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Sasihiki05.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_Sasihiki05.Location = New System.Drawing.Point(526, 577)
        Me.txt_Sasihiki05.MaxLength = 7
        Me.txt_Sasihiki05.Name = "txt_Sasihiki05"
        Me.txt_Sasihiki05.ReadOnly = True
        Me.txt_Sasihiki05.Size = New System.Drawing.Size(90, 23)
        Me.txt_Sasihiki05.TabIndex = 105
        Me.txt_Sasihiki05.TabStop = False
        Me.txt_Sasihiki05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Sasihiki06
        '
        Me.txt_Sasihiki06.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Sasihiki06.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_Sasihiki06.Location = New System.Drawing.Point(622, 577)
        Me.txt_Sasihiki06.MaxLength = 7
        Me.txt_Sasihiki06.Name = "txt_Sasihiki06"
        Me.txt_Sasihiki06.ReadOnly = True
        Me.txt_Sasihiki06.Size = New System.Drawing.Size(90, 23)
        Me.txt_Sasihiki06.TabIndex = 125
        Me.txt_Sasihiki06.TabStop = False
        Me.txt_Sasihiki06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Sasihiki07
        '
        Me.txt_Sasihiki07.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Sasihiki07.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_Sasihiki07.Location = New System.Drawing.Point(718, 577)
        Me.txt_Sasihiki07.MaxLength = 7
        Me.txt_Sasihiki07.Name = "txt_Sasihiki07"
        Me.txt_Sasihiki07.ReadOnly = True
        Me.txt_Sasihiki07.Size = New System.Drawing.Size(90, 23)
        Me.txt_Sasihiki07.TabIndex = 141
        Me.txt_Sasihiki07.TabStop = False
        Me.txt_Sasihiki07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label13.Location = New System.Drawing.Point(43, 579)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(89, 20)
        Me.Label13.TabIndex = 1013
        Me.Label13.Text = "差引支給額"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip.SetToolTip(Me.Label13, "No.7からNo.15を差し引いた額を表します。")
        '
        'txt_koujyo05
        '
        Me.txt_koujyo05.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_koujyo05.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txt_koujyo05.Location = New System.Drawing.Point(46, 473)
        Me.txt_koujyo05.MaxLength = 7
        Me.txt_koujyo05.Name = "txt_koujyo05"
        Me.txt_koujyo05.ReadOnly = True
        Me.txt_koujyo05.Size = New System.Drawing.Size(90, 20)
        Me.txt_koujyo05.TabIndex = 1047
        Me.txt_koujyo05.TabStop = False
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label27.Location = New System.Drawing.Point(12, 185)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(28, 20)
        Me.Label27.TabIndex = 32769
        Me.Label27.Text = "No."
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ToolTip
        '
        Me.ToolTip.AutomaticDelay = 3000
        Me.ToolTip.AutoPopDelay = 999999999
        Me.ToolTip.InitialDelay = 500
        Me.ToolTip.IsBalloon = True
        Me.ToolTip.ReshowDelay = 0
        '
        'Label7
        '
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label7.Location = New System.Drawing.Point(18, 372)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(790, 2)
        Me.Label7.TabIndex = 32770
        '
        'Label16
        '
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label16.Location = New System.Drawing.Point(18, 570)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(790, 2)
        Me.Label16.TabIndex = 32771
        '
        'cmd_Clear
        '
        Me.cmd_Clear.Location = New System.Drawing.Point(622, 613)
        Me.cmd_Clear.Name = "cmd_Clear"
        Me.cmd_Clear.Size = New System.Drawing.Size(90, 23)
        Me.cmd_Clear.TabIndex = 144
        Me.cmd_Clear.Text = "クリア"
        Me.cmd_Clear.UseVisualStyleBackColor = True
        '
        'Label28
        '
        Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label28.Location = New System.Drawing.Point(19, 605)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(790, 2)
        Me.Label28.TabIndex = 32773
        '
        'PrintDialog
        '
        Me.PrintDialog.UseEXDialog = True
        '
        'StatusStrip
        '
        Me.StatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsLbl_info})
        Me.StatusStrip.Location = New System.Drawing.Point(0, 642)
        Me.StatusStrip.Name = "StatusStrip"
        Me.StatusStrip.Size = New System.Drawing.Size(819, 22)
        Me.StatusStrip.SizingGrip = False
        Me.StatusStrip.TabIndex = 32774
        Me.StatusStrip.Text = "StatusStrip1"
        '
        'tsLbl_info
        '
        Me.tsLbl_info.Name = "tsLbl_info"
        Me.tsLbl_info.Size = New System.Drawing.Size(0, 17)
        '
        'txt_Date
        '
        Me.txt_Date.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Date.Location = New System.Drawing.Point(286, 11)
        Me.txt_Date.Name = "txt_Date"
        Me.txt_Date.Size = New System.Drawing.Size(100, 23)
        Me.txt_Date.TabIndex = 3
        '
        'txtWareki
        '
        Me.txtWareki.BackColor = System.Drawing.SystemColors.Control
        Me.txtWareki.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtWareki.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtWareki.Location = New System.Drawing.Point(11, 45)
        Me.txtWareki.Margin = New System.Windows.Forms.Padding(4)
        Me.txtWareki.MaxLength = 6
        Me.txtWareki.Name = "txtWareki"
        Me.txtWareki.ReadOnly = True
        Me.txtWareki.Size = New System.Drawing.Size(86, 16)
        Me.txtWareki.TabIndex = 32781
        Me.txtWareki.TabStop = False
        '
        'frm_Syouyo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(819, 664)
        Me.Controls.Add(Me.txtWareki)
        Me.Controls.Add(Me.txt_Date)
        Me.Controls.Add(Me.StatusStrip)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.cmd_Clear)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.txt_koujyo05)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txt_Koujyo01_02)
        Me.Controls.Add(Me.txt_Koujyo06_02)
        Me.Controls.Add(Me.lbl_Koujyo03)
        Me.Controls.Add(Me.txt_Koujyo07_07)
        Me.Controls.Add(Me.txt_Koujyo05_05)
        Me.Controls.Add(Me.txt_souKoujyo01)
        Me.Controls.Add(Me.lbl_Koujyo02)
        Me.Controls.Add(Me.txt_Koujyo07)
        Me.Controls.Add(Me.txt_Koujyo05_06)
        Me.Controls.Add(Me.txt_souKoujyo02)
        Me.Controls.Add(Me.txt_Koujyo05_07)
        Me.Controls.Add(Me.txt_Koujyo04_01)
        Me.Controls.Add(Me.txt_souKoujyo03)
        Me.Controls.Add(Me.txt_Koujyo05_04)
        Me.Controls.Add(Me.txt_Koujyo02_02)
        Me.Controls.Add(Me.txt_Koujyo03_07)
        Me.Controls.Add(Me.txt_souKoujyo04)
        Me.Controls.Add(Me.txt_Koujyo04_02)
        Me.Controls.Add(Me.txt_Koujyo07_06)
        Me.Controls.Add(Me.txt_Koujyo06_01)
        Me.Controls.Add(Me.txt_souKoujyo05)
        Me.Controls.Add(Me.txt_Koujyo05_03)
        Me.Controls.Add(Me.txt_Koujyo02_01)
        Me.Controls.Add(Me.lbl_Koujyo04)
        Me.Controls.Add(Me.txt_souKoujyo06)
        Me.Controls.Add(Me.txt_Koujyo04_03)
        Me.Controls.Add(Me.txt_Koujyo02_03)
        Me.Controls.Add(Me.txt_Koujyo05_02)
        Me.Controls.Add(Me.txt_souKoujyo07)
        Me.Controls.Add(Me.txt_Koujyo03_06)
        Me.Controls.Add(Me.txt_Koujyo06)
        Me.Controls.Add(Me.txt_Koujyo04_04)
        Me.Controls.Add(Me.txt_Koujyo06_03)
        Me.Controls.Add(Me.txt_Koujyo02_04)
        Me.Controls.Add(Me.txt_Koujyo05_01)
        Me.Controls.Add(Me.txt_Koujyo03_05)
        Me.Controls.Add(Me.txt_Koujyo07_05)
        Me.Controls.Add(Me.txt_Koujyo04_05)
        Me.Controls.Add(Me.txt_Koujyo06_04)
        Me.Controls.Add(Me.txt_Koujyo02_05)
        Me.Controls.Add(Me.txt_Koujyo04_06)
        Me.Controls.Add(Me.txt_Koujyo06_05)
        Me.Controls.Add(Me.txt_Koujyo07_04)
        Me.Controls.Add(Me.txt_Koujyo04_07)
        Me.Controls.Add(Me.txt_Koujyo03_04)
        Me.Controls.Add(Me.txt_Koujyo02_06)
        Me.Controls.Add(Me.txt_Koujyo01_07)
        Me.Controls.Add(Me.txt_Koujyo06_06)
        Me.Controls.Add(Me.txt_Koujyo07_03)
        Me.Controls.Add(Me.txt_Koujyo01_06)
        Me.Controls.Add(Me.txt_Koujyo03_03)
        Me.Controls.Add(Me.txt_Koujyo02_07)
        Me.Controls.Add(Me.txt_Koujyo01_05)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.txt_Koujyo06_07)
        Me.Controls.Add(Me.txt_Koujyo07_02)
        Me.Controls.Add(Me.txt_Koujyo01_04)
        Me.Controls.Add(Me.lbl_Koujyo01)
        Me.Controls.Add(Me.txt_Koujyo03_01)
        Me.Controls.Add(Me.txt_Koujyo01_03)
        Me.Controls.Add(Me.txt_Koujyo01_01)
        Me.Controls.Add(Me.txt_Koujyo03_02)
        Me.Controls.Add(Me.txt_Koujyo07_01)
        Me.Controls.Add(Me.txt_Sikyu02)
        Me.Controls.Add(Me.txt_Sikyu06)
        Me.Controls.Add(Me.txt_Sikyu05)
        Me.Controls.Add(Me.txt_Sikyu04)
        Me.Controls.Add(Me.txt_Sikyu03)
        Me.Controls.Add(Me.txt_Sikyu02_02)
        Me.Controls.Add(Me.txt_Sikyu02_01)
        Me.Controls.Add(Me.txt_Sikyu02_03)
        Me.Controls.Add(Me.txt_Sikyu02_04)
        Me.Controls.Add(Me.txt_Sikyu06_07)
        Me.Controls.Add(Me.txt_Sikyu02_05)
        Me.Controls.Add(Me.txt_Sikyu06_06)
        Me.Controls.Add(Me.txt_Sikyu02_06)
        Me.Controls.Add(Me.txt_Sikyu01_01)
        Me.Controls.Add(Me.txt_Sikyu02_07)
        Me.Controls.Add(Me.txt_Sikyu06_05)
        Me.Controls.Add(Me.txt_Sikyu03_01)
        Me.Controls.Add(Me.txt_Sikyu01_02)
        Me.Controls.Add(Me.txt_Sikyu03_02)
        Me.Controls.Add(Me.txt_Sikyu06_04)
        Me.Controls.Add(Me.lbl_Sikyu01)
        Me.Controls.Add(Me.txt_Sikyu01_03)
        Me.Controls.Add(Me.txt_Sikyu03_03)
        Me.Controls.Add(Me.txt_Sikyu01_04)
        Me.Controls.Add(Me.txt_Sikyu06_03)
        Me.Controls.Add(Me.txt_Sikyu03_04)
        Me.Controls.Add(Me.txt_Sikyu01_05)
        Me.Controls.Add(Me.txt_Sikyu03_05)
        Me.Controls.Add(Me.txt_Sikyu06_02)
        Me.Controls.Add(Me.txt_Sikyu03_06)
        Me.Controls.Add(Me.txt_Sikyu01_06)
        Me.Controls.Add(Me.txt_Sikyu03_07)
        Me.Controls.Add(Me.txt_Sikyu06_01)
        Me.Controls.Add(Me.txt_Sikyu04_01)
        Me.Controls.Add(Me.txt_Sikyu01_07)
        Me.Controls.Add(Me.txt_Sikyu04_02)
        Me.Controls.Add(Me.txt_Sikyu05_07)
        Me.Controls.Add(Me.txt_Sikyu04_03)
        Me.Controls.Add(Me.txt_Sikyu05_06)
        Me.Controls.Add(Me.txt_Sikyu04_04)
        Me.Controls.Add(Me.txt_Sikyu05_05)
        Me.Controls.Add(Me.txt_Sikyu04_05)
        Me.Controls.Add(Me.txt_Sikyu05_04)
        Me.Controls.Add(Me.txt_Sikyu04_06)
        Me.Controls.Add(Me.txt_Sikyu05_03)
        Me.Controls.Add(Me.txt_Sikyu04_07)
        Me.Controls.Add(Me.txt_Sikyu05_02)
        Me.Controls.Add(Me.txt_Sikyu05_01)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txt_souSikyu07)
        Me.Controls.Add(Me.txt_souSikyu06)
        Me.Controls.Add(Me.txt_souSikyu05)
        Me.Controls.Add(Me.txt_souSikyu04)
        Me.Controls.Add(Me.txt_souSikyu03)
        Me.Controls.Add(Me.txt_souSikyu02)
        Me.Controls.Add(Me.txt_souSikyu01)
        Me.Controls.Add(Me.txt_Sasihiki01)
        Me.Controls.Add(Me.txt_Sasihiki02)
        Me.Controls.Add(Me.txt_Sasihiki03)
        Me.Controls.Add(Me.txt_Sasihiki04)
        Me.Controls.Add(Me.txt_Sasihiki05)
        Me.Controls.Add(Me.txt_Sasihiki06)
        Me.Controls.Add(Me.txt_Sasihiki07)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.cmd_inq)
        Me.Controls.Add(Me.cmb_empKind07)
        Me.Controls.Add(Me.cmb_empKind06)
        Me.Controls.Add(Me.cmb_empKind05)
        Me.Controls.Add(Me.cmb_empKind04)
        Me.Controls.Add(Me.cmb_empKind03)
        Me.Controls.Add(Me.cmb_empKind02)
        Me.Controls.Add(Me.cmb_empKind01)
        Me.Controls.Add(Me.txt_Year)
        Me.Controls.Add(Me.txt_Month)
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
        Me.Controls.Add(Me.cmd_Meisai)
        Me.Controls.Add(Me.cmd_Furikomi)
        Me.Controls.Add(Me.cmd_Daicho)
        Me.Controls.Add(Me.hsb_input)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txt_Name07)
        Me.Controls.Add(Me.txt_Name06)
        Me.Controls.Add(Me.txt_Name05)
        Me.Controls.Add(Me.txt_Name04)
        Me.Controls.Add(Me.txt_Name03)
        Me.Controls.Add(Me.txt_Name02)
        Me.Controls.Add(Me.txt_Name01)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txt_Syamei)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_Syouyo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "賞与入力"
        Me.StatusStrip.ResumeLayout(False)
        Me.StatusStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
