Partial Class frm_GensenChosyuHyo_Input
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_GensenChosyuHyo_Input))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.psx = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.txt_syakai = New System.Windows.Forms.TextBox()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.lbl_gensen = New System.Windows.Forms.Label()
        Me.txt_nenZeigaku = New System.Windows.Forms.TextBox()
        Me.lbl_nenZeigaku = New System.Windows.Forms.Label()
        Me.txt_memo2 = New System.Windows.Forms.TextBox()
        Me.txt_memo1 = New System.Windows.Forms.TextBox()
        Me.txt_empCode = New System.Windows.Forms.TextBox()
        Me.lbl_empAddress2 = New System.Windows.Forms.Label()
        Me.lbl_empAddress1 = New System.Windows.Forms.Label()
        Me.lbl_comAddress2 = New System.Windows.Forms.Label()
        Me.lbl_payment = New System.Windows.Forms.Label()
        Me.lbl_koujyoGo = New System.Windows.Forms.Label()
        Me.lbl_empName = New System.Windows.Forms.Label()
        Me.lbl_empFurigana = New System.Windows.Forms.Label()
        Me.Label202 = New System.Windows.Forms.Label()
        Me.txt_totalKoujyo = New System.Windows.Forms.TextBox()
        Me.lbl_comName = New System.Windows.Forms.Label()
        Me.lbl_comAddress1 = New System.Windows.Forms.Label()
        Me.Label196 = New System.Windows.Forms.Label()
        Me.lbl_comTel = New System.Windows.Forms.Label()
        Me.Label194 = New System.Windows.Forms.Label()
        Me.Label193 = New System.Windows.Forms.Label()
        Me.Label192 = New System.Windows.Forms.Label()
        Me.Label189 = New System.Windows.Forms.Label()
        Me.Label190 = New System.Windows.Forms.Label()
        Me.Label191 = New System.Windows.Forms.Label()
        Me.Label186 = New System.Windows.Forms.Label()
        Me.Label187 = New System.Windows.Forms.Label()
        Me.Label188 = New System.Windows.Forms.Label()
        Me.Label184 = New System.Windows.Forms.Label()
        Me.Label185 = New System.Windows.Forms.Label()
        Me.txt_gaikoku = New System.Windows.Forms.TextBox()
        Me.txt_saigaisya = New System.Windows.Forms.TextBox()
        Me.txt_KIA = New System.Windows.Forms.TextBox()
        Me.txt_kinroGakusei = New System.Windows.Forms.TextBox()
        Me.txt_Kafu_Male = New System.Windows.Forms.TextBox()
        Me.txt_KafuSP = New System.Windows.Forms.TextBox()
        Me.txt_KafuNormal = New System.Windows.Forms.TextBox()
        Me.txt_thisSyogaiOther = New System.Windows.Forms.TextBox()
        Me.txt_thisSyogaiSP = New System.Windows.Forms.TextBox()
        Me.txt_otu = New System.Windows.Forms.TextBox()
        Me.Label183 = New System.Windows.Forms.Label()
        Me.Label182 = New System.Windows.Forms.Label()
        Me.Label181 = New System.Windows.Forms.Label()
        Me.Label180 = New System.Windows.Forms.Label()
        Me.Label179 = New System.Windows.Forms.Label()
        Me.Label178 = New System.Windows.Forms.Label()
        Me.Label177 = New System.Windows.Forms.Label()
        Me.Label176 = New System.Windows.Forms.Label()
        Me.Label175 = New System.Windows.Forms.Label()
        Me.Label174 = New System.Windows.Forms.Label()
        Me.Label173 = New System.Windows.Forms.Label()
        Me.Label172 = New System.Windows.Forms.Label()
        Me.txt_Mijyukumono = New System.Windows.Forms.TextBox()
        Me.lbl_jyukyuDay = New System.Windows.Forms.Label()
        Me.lbl_jyukyuMonth = New System.Windows.Forms.Label()
        Me.lbl_jyukyuYear = New System.Windows.Forms.Label()
        Me.lbl_heisei = New System.Windows.Forms.Label()
        Me.lbl_syowa = New System.Windows.Forms.Label()
        Me.lbl_taisyo = New System.Windows.Forms.Label()
        Me.lbl_meiji = New System.Windows.Forms.Label()
        Me.lbl_taisyokuDay = New System.Windows.Forms.Label()
        Me.lbl_taisyokuMonth = New System.Windows.Forms.Label()
        Me.lbl_taisyokuYear = New System.Windows.Forms.Label()
        Me.lbl_taisyoku = New System.Windows.Forms.Label()
        Me.Label160 = New System.Windows.Forms.Label()
        Me.lbl_gaikoku = New System.Windows.Forms.Label()
        Me.lbl_saigaisya = New System.Windows.Forms.Label()
        Me.lbl_KIA = New System.Windows.Forms.Label()
        Me.lbl_kinrogakusei = New System.Windows.Forms.Label()
        Me.lbl_kafuMale = New System.Windows.Forms.Label()
        Me.lbl_kafuSP = New System.Windows.Forms.Label()
        Me.lbl_kafuNormal = New System.Windows.Forms.Label()
        Me.lbl_thisSyogaiOther = New System.Windows.Forms.Label()
        Me.lbl_thisSyogaiSP = New System.Windows.Forms.Label()
        Me.lbl_otu = New System.Windows.Forms.Label()
        Me.lbl_mijyukumono = New System.Windows.Forms.Label()
        Me.Label148 = New System.Windows.Forms.Label()
        Me.Label147 = New System.Windows.Forms.Label()
        Me.Label146 = New System.Windows.Forms.Label()
        Me.Label145 = New System.Windows.Forms.Label()
        Me.Label144 = New System.Windows.Forms.Label()
        Me.Label143 = New System.Windows.Forms.Label()
        Me.Label142 = New System.Windows.Forms.Label()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.Label139 = New System.Windows.Forms.Label()
        Me.Label140 = New System.Windows.Forms.Label()
        Me.Label141 = New System.Windows.Forms.Label()
        Me.Label138 = New System.Windows.Forms.Label()
        Me.Label137 = New System.Windows.Forms.Label()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.Label135 = New System.Windows.Forms.Label()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.Label133 = New System.Windows.Forms.Label()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.Label130 = New System.Windows.Forms.Label()
        Me.Label129 = New System.Windows.Forms.Label()
        Me.Label128 = New System.Windows.Forms.Label()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.txt_kokuminNenkin = New System.Windows.Forms.TextBox()
        Me.lbl_kokuminNenkin = New System.Windows.Forms.Label()
        Me.txt_jyutakuKariireKanou = New System.Windows.Forms.TextBox()
        Me.lbl_jyutakuKariireKanou = New System.Windows.Forms.Label()
        Me.txt_sonpo = New System.Windows.Forms.TextBox()
        Me.lbl_sonpo = New System.Windows.Forms.Label()
        Me.txt_kojinNenkin = New System.Windows.Forms.TextBox()
        Me.lbl_kojinnenkin = New System.Windows.Forms.Label()
        Me.txt_haiguSyotoku = New System.Windows.Forms.TextBox()
        Me.lbl_haiguSyotoku = New System.Windows.Forms.Label()
        Me.hghg = New System.Windows.Forms.Label()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.txt_jyutakuKariireKoujyo = New System.Windows.Forms.TextBox()
        Me.lbl_jyutakuKarireKoujyo = New System.Windows.Forms.Label()
        Me.txt_quake = New System.Windows.Forms.TextBox()
        Me.lbl_quake = New System.Windows.Forms.Label()
        Me.txt_seimei = New System.Windows.Forms.TextBox()
        Me.lbl_seimei = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txt_syogaiOther = New System.Windows.Forms.TextBox()
        Me.txt_syogaiSP = New System.Windows.Forms.TextBox()
        Me.txt_syogaiIN = New System.Windows.Forms.TextBox()
        Me.txt_fuyouOtherJyunin = New System.Windows.Forms.TextBox()
        Me.txt_fuyouOther = New System.Windows.Forms.TextBox()
        Me.txt_fuyouOldJyunin = New System.Windows.Forms.TextBox()
        Me.txt_fuyouOld = New System.Windows.Forms.TextBox()
        Me.txt_fuyouOldIN = New System.Windows.Forms.TextBox()
        Me.txt_fuyouSPjyunin = New System.Windows.Forms.TextBox()
        Me.txt_fuyouSP = New System.Windows.Forms.TextBox()
        Me.txt_oldman = New System.Windows.Forms.TextBox()
        Me.txt_jyuNone = New System.Windows.Forms.TextBox()
        Me.txt_jyuValid = New System.Windows.Forms.TextBox()
        Me.txt_valid = New System.Windows.Forms.TextBox()
        Me.txt_none = New System.Windows.Forms.TextBox()
        Me.lbl_syakai = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.lbl_syogaiSP = New System.Windows.Forms.Label()
        Me.lbl_syogaiOther = New System.Windows.Forms.Label()
        Me.lbl_syogaiSPin = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.lbl_fuyouOtherJyunin = New System.Windows.Forms.Label()
        Me.lbl_fuyouOther = New System.Windows.Forms.Label()
        Me.lbl_fuyouOldJyunin = New System.Windows.Forms.Label()
        Me.lbl_fuyouOldSP = New System.Windows.Forms.Label()
        Me.lbl_fuyouOldIN = New System.Windows.Forms.Label()
        Me.lbl_fuyouSPjyunin = New System.Windows.Forms.Label()
        Me.lbl_fuyouSP = New System.Windows.Forms.Label()
        Me.lbl_oldMan = New System.Windows.Forms.Label()
        Me.lbl_jyuValid = New System.Windows.Forms.Label()
        Me.lbl_none = New System.Windows.Forms.Label()
        Me.lbl_valid = New System.Windows.Forms.Label()
        Me.lbl_jyuNone = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.txt_haiguKoujyo = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lbl_haiguKoujyo = New System.Windows.Forms.Label()
        Me.lbl_totalKoujyo = New System.Windows.Forms.Label()
        Me.Label200 = New System.Windows.Forms.Label()
        Me.lbl_empCode = New System.Windows.Forms.Label()
        Me.txt_memo3 = New System.Windows.Forms.TextBox()
        Me.cmd_Close = New System.Windows.Forms.Button()
        Me.cmd_Clear = New System.Windows.Forms.Button()
        Me.cmd_Write = New System.Windows.Forms.Button()
        Me.txt_Year = New System.Windows.Forms.TextBox()
        Me.Label153 = New System.Windows.Forms.Label()
        Me.grp_DML = New System.Windows.Forms.GroupBox()
        Me.opt_Delete = New System.Windows.Forms.RadioButton()
        Me.opt_Input = New System.Windows.Forms.RadioButton()
        Me.StatusStrip = New System.Windows.Forms.StatusStrip()
        Me.tsLbl_info = New System.Windows.Forms.ToolStripStatusLabel()
        Me.cmd_zensyoku = New System.Windows.Forms.Button()
        Me.txtWareki = New System.Windows.Forms.TextBox()
        Me.Panel1.SuspendLayout()
        Me.grp_DML.SuspendLayout()
        Me.StatusStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(-2, -1)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 108)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "支　払       を受け       る　者"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Location = New System.Drawing.Point(57, -1)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(24, 108)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "住所又は住居"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'psx
        '
        Me.psx.BackColor = System.Drawing.SystemColors.Control
        Me.psx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.psx.Font = New System.Drawing.Font("ＭＳ ゴシック", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.psx.Location = New System.Drawing.Point(80, -1)
        Me.psx.Name = "psx"
        Me.psx.Size = New System.Drawing.Size(417, 108)
        Me.psx.TabIndex = 2
        Me.psx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Black
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.txt_syakai)
        Me.Panel1.Controls.Add(Me.Label108)
        Me.Panel1.Controls.Add(Me.Label105)
        Me.Panel1.Controls.Add(Me.lbl_gensen)
        Me.Panel1.Controls.Add(Me.txt_nenZeigaku)
        Me.Panel1.Controls.Add(Me.lbl_nenZeigaku)
        Me.Panel1.Controls.Add(Me.txt_memo2)
        Me.Panel1.Controls.Add(Me.txt_memo1)
        Me.Panel1.Controls.Add(Me.txt_empCode)
        Me.Panel1.Controls.Add(Me.lbl_empAddress2)
        Me.Panel1.Controls.Add(Me.lbl_empAddress1)
        Me.Panel1.Controls.Add(Me.lbl_comAddress2)
        Me.Panel1.Controls.Add(Me.lbl_payment)
        Me.Panel1.Controls.Add(Me.lbl_koujyoGo)
        Me.Panel1.Controls.Add(Me.lbl_empName)
        Me.Panel1.Controls.Add(Me.lbl_empFurigana)
        Me.Panel1.Controls.Add(Me.Label202)
        Me.Panel1.Controls.Add(Me.txt_totalKoujyo)
        Me.Panel1.Controls.Add(Me.lbl_comName)
        Me.Panel1.Controls.Add(Me.lbl_comAddress1)
        Me.Panel1.Controls.Add(Me.Label196)
        Me.Panel1.Controls.Add(Me.lbl_comTel)
        Me.Panel1.Controls.Add(Me.Label194)
        Me.Panel1.Controls.Add(Me.Label193)
        Me.Panel1.Controls.Add(Me.Label192)
        Me.Panel1.Controls.Add(Me.Label189)
        Me.Panel1.Controls.Add(Me.Label190)
        Me.Panel1.Controls.Add(Me.Label191)
        Me.Panel1.Controls.Add(Me.Label186)
        Me.Panel1.Controls.Add(Me.Label187)
        Me.Panel1.Controls.Add(Me.Label188)
        Me.Panel1.Controls.Add(Me.Label184)
        Me.Panel1.Controls.Add(Me.Label185)
        Me.Panel1.Controls.Add(Me.txt_gaikoku)
        Me.Panel1.Controls.Add(Me.txt_saigaisya)
        Me.Panel1.Controls.Add(Me.txt_KIA)
        Me.Panel1.Controls.Add(Me.txt_kinroGakusei)
        Me.Panel1.Controls.Add(Me.txt_Kafu_Male)
        Me.Panel1.Controls.Add(Me.txt_KafuSP)
        Me.Panel1.Controls.Add(Me.txt_KafuNormal)
        Me.Panel1.Controls.Add(Me.txt_thisSyogaiOther)
        Me.Panel1.Controls.Add(Me.txt_thisSyogaiSP)
        Me.Panel1.Controls.Add(Me.txt_otu)
        Me.Panel1.Controls.Add(Me.Label183)
        Me.Panel1.Controls.Add(Me.Label182)
        Me.Panel1.Controls.Add(Me.Label181)
        Me.Panel1.Controls.Add(Me.Label180)
        Me.Panel1.Controls.Add(Me.Label179)
        Me.Panel1.Controls.Add(Me.Label178)
        Me.Panel1.Controls.Add(Me.Label177)
        Me.Panel1.Controls.Add(Me.Label176)
        Me.Panel1.Controls.Add(Me.Label175)
        Me.Panel1.Controls.Add(Me.Label174)
        Me.Panel1.Controls.Add(Me.Label173)
        Me.Panel1.Controls.Add(Me.Label172)
        Me.Panel1.Controls.Add(Me.txt_Mijyukumono)
        Me.Panel1.Controls.Add(Me.lbl_jyukyuDay)
        Me.Panel1.Controls.Add(Me.lbl_jyukyuMonth)
        Me.Panel1.Controls.Add(Me.lbl_jyukyuYear)
        Me.Panel1.Controls.Add(Me.lbl_heisei)
        Me.Panel1.Controls.Add(Me.lbl_syowa)
        Me.Panel1.Controls.Add(Me.lbl_taisyo)
        Me.Panel1.Controls.Add(Me.lbl_meiji)
        Me.Panel1.Controls.Add(Me.lbl_taisyokuDay)
        Me.Panel1.Controls.Add(Me.lbl_taisyokuMonth)
        Me.Panel1.Controls.Add(Me.lbl_taisyokuYear)
        Me.Panel1.Controls.Add(Me.lbl_taisyoku)
        Me.Panel1.Controls.Add(Me.Label160)
        Me.Panel1.Controls.Add(Me.lbl_gaikoku)
        Me.Panel1.Controls.Add(Me.lbl_saigaisya)
        Me.Panel1.Controls.Add(Me.lbl_KIA)
        Me.Panel1.Controls.Add(Me.lbl_kinrogakusei)
        Me.Panel1.Controls.Add(Me.lbl_kafuMale)
        Me.Panel1.Controls.Add(Me.lbl_kafuSP)
        Me.Panel1.Controls.Add(Me.lbl_kafuNormal)
        Me.Panel1.Controls.Add(Me.lbl_thisSyogaiOther)
        Me.Panel1.Controls.Add(Me.lbl_thisSyogaiSP)
        Me.Panel1.Controls.Add(Me.lbl_otu)
        Me.Panel1.Controls.Add(Me.lbl_mijyukumono)
        Me.Panel1.Controls.Add(Me.Label148)
        Me.Panel1.Controls.Add(Me.Label147)
        Me.Panel1.Controls.Add(Me.Label146)
        Me.Panel1.Controls.Add(Me.Label145)
        Me.Panel1.Controls.Add(Me.Label144)
        Me.Panel1.Controls.Add(Me.Label143)
        Me.Panel1.Controls.Add(Me.Label142)
        Me.Panel1.Controls.Add(Me.Label115)
        Me.Panel1.Controls.Add(Me.Label116)
        Me.Panel1.Controls.Add(Me.Label139)
        Me.Panel1.Controls.Add(Me.Label140)
        Me.Panel1.Controls.Add(Me.Label141)
        Me.Panel1.Controls.Add(Me.Label138)
        Me.Panel1.Controls.Add(Me.Label137)
        Me.Panel1.Controls.Add(Me.Label136)
        Me.Panel1.Controls.Add(Me.Label135)
        Me.Panel1.Controls.Add(Me.Label134)
        Me.Panel1.Controls.Add(Me.Label133)
        Me.Panel1.Controls.Add(Me.Label132)
        Me.Panel1.Controls.Add(Me.Label131)
        Me.Panel1.Controls.Add(Me.Label130)
        Me.Panel1.Controls.Add(Me.Label129)
        Me.Panel1.Controls.Add(Me.Label128)
        Me.Panel1.Controls.Add(Me.Label127)
        Me.Panel1.Controls.Add(Me.Label126)
        Me.Panel1.Controls.Add(Me.Label125)
        Me.Panel1.Controls.Add(Me.Label124)
        Me.Panel1.Controls.Add(Me.Label123)
        Me.Panel1.Controls.Add(Me.Label122)
        Me.Panel1.Controls.Add(Me.Label121)
        Me.Panel1.Controls.Add(Me.Label120)
        Me.Panel1.Controls.Add(Me.Label119)
        Me.Panel1.Controls.Add(Me.Label118)
        Me.Panel1.Controls.Add(Me.Label117)
        Me.Panel1.Controls.Add(Me.Label114)
        Me.Panel1.Controls.Add(Me.Label113)
        Me.Panel1.Controls.Add(Me.Label112)
        Me.Panel1.Controls.Add(Me.Label111)
        Me.Panel1.Controls.Add(Me.txt_kokuminNenkin)
        Me.Panel1.Controls.Add(Me.lbl_kokuminNenkin)
        Me.Panel1.Controls.Add(Me.txt_jyutakuKariireKanou)
        Me.Panel1.Controls.Add(Me.lbl_jyutakuKariireKanou)
        Me.Panel1.Controls.Add(Me.txt_sonpo)
        Me.Panel1.Controls.Add(Me.lbl_sonpo)
        Me.Panel1.Controls.Add(Me.txt_kojinNenkin)
        Me.Panel1.Controls.Add(Me.lbl_kojinnenkin)
        Me.Panel1.Controls.Add(Me.txt_haiguSyotoku)
        Me.Panel1.Controls.Add(Me.lbl_haiguSyotoku)
        Me.Panel1.Controls.Add(Me.hghg)
        Me.Panel1.Controls.Add(Me.Label97)
        Me.Panel1.Controls.Add(Me.Label96)
        Me.Panel1.Controls.Add(Me.Label94)
        Me.Panel1.Controls.Add(Me.Label95)
        Me.Panel1.Controls.Add(Me.Label92)
        Me.Panel1.Controls.Add(Me.Label93)
        Me.Panel1.Controls.Add(Me.Label90)
        Me.Panel1.Controls.Add(Me.Label91)
        Me.Panel1.Controls.Add(Me.txt_jyutakuKariireKoujyo)
        Me.Panel1.Controls.Add(Me.lbl_jyutakuKarireKoujyo)
        Me.Panel1.Controls.Add(Me.txt_quake)
        Me.Panel1.Controls.Add(Me.lbl_quake)
        Me.Panel1.Controls.Add(Me.txt_seimei)
        Me.Panel1.Controls.Add(Me.lbl_seimei)
        Me.Panel1.Controls.Add(Me.Label82)
        Me.Panel1.Controls.Add(Me.Label26)
        Me.Panel1.Controls.Add(Me.Label22)
        Me.Panel1.Controls.Add(Me.txt_syogaiOther)
        Me.Panel1.Controls.Add(Me.txt_syogaiSP)
        Me.Panel1.Controls.Add(Me.txt_syogaiIN)
        Me.Panel1.Controls.Add(Me.txt_fuyouOtherJyunin)
        Me.Panel1.Controls.Add(Me.txt_fuyouOther)
        Me.Panel1.Controls.Add(Me.txt_fuyouOldJyunin)
        Me.Panel1.Controls.Add(Me.txt_fuyouOld)
        Me.Panel1.Controls.Add(Me.txt_fuyouOldIN)
        Me.Panel1.Controls.Add(Me.txt_fuyouSPjyunin)
        Me.Panel1.Controls.Add(Me.txt_fuyouSP)
        Me.Panel1.Controls.Add(Me.txt_oldman)
        Me.Panel1.Controls.Add(Me.txt_jyuNone)
        Me.Panel1.Controls.Add(Me.txt_jyuValid)
        Me.Panel1.Controls.Add(Me.txt_valid)
        Me.Panel1.Controls.Add(Me.txt_none)
        Me.Panel1.Controls.Add(Me.lbl_syakai)
        Me.Panel1.Controls.Add(Me.Label77)
        Me.Panel1.Controls.Add(Me.Label78)
        Me.Panel1.Controls.Add(Me.Label79)
        Me.Panel1.Controls.Add(Me.Label70)
        Me.Panel1.Controls.Add(Me.Label66)
        Me.Panel1.Controls.Add(Me.Label74)
        Me.Panel1.Controls.Add(Me.Label75)
        Me.Panel1.Controls.Add(Me.Label76)
        Me.Panel1.Controls.Add(Me.Label73)
        Me.Panel1.Controls.Add(Me.lbl_syogaiSP)
        Me.Panel1.Controls.Add(Me.lbl_syogaiOther)
        Me.Panel1.Controls.Add(Me.lbl_syogaiSPin)
        Me.Panel1.Controls.Add(Me.Label71)
        Me.Panel1.Controls.Add(Me.Label72)
        Me.Panel1.Controls.Add(Me.Label62)
        Me.Panel1.Controls.Add(Me.Label61)
        Me.Panel1.Controls.Add(Me.lbl_fuyouOtherJyunin)
        Me.Panel1.Controls.Add(Me.lbl_fuyouOther)
        Me.Panel1.Controls.Add(Me.lbl_fuyouOldJyunin)
        Me.Panel1.Controls.Add(Me.lbl_fuyouOldSP)
        Me.Panel1.Controls.Add(Me.lbl_fuyouOldIN)
        Me.Panel1.Controls.Add(Me.lbl_fuyouSPjyunin)
        Me.Panel1.Controls.Add(Me.lbl_fuyouSP)
        Me.Panel1.Controls.Add(Me.lbl_oldMan)
        Me.Panel1.Controls.Add(Me.lbl_jyuValid)
        Me.Panel1.Controls.Add(Me.lbl_none)
        Me.Panel1.Controls.Add(Me.lbl_valid)
        Me.Panel1.Controls.Add(Me.lbl_jyuNone)
        Me.Panel1.Controls.Add(Me.Label40)
        Me.Panel1.Controls.Add(Me.Label39)
        Me.Panel1.Controls.Add(Me.Label38)
        Me.Panel1.Controls.Add(Me.Label37)
        Me.Panel1.Controls.Add(Me.Label36)
        Me.Panel1.Controls.Add(Me.Label35)
        Me.Panel1.Controls.Add(Me.txt_haiguKoujyo)
        Me.Panel1.Controls.Add(Me.Label34)
        Me.Panel1.Controls.Add(Me.Label33)
        Me.Panel1.Controls.Add(Me.Label32)
        Me.Panel1.Controls.Add(Me.Label31)
        Me.Panel1.Controls.Add(Me.Label29)
        Me.Panel1.Controls.Add(Me.Label28)
        Me.Panel1.Controls.Add(Me.Label27)
        Me.Panel1.Controls.Add(Me.Label25)
        Me.Panel1.Controls.Add(Me.Label24)
        Me.Panel1.Controls.Add(Me.Label21)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.psx)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.lbl_haiguKoujyo)
        Me.Panel1.Controls.Add(Me.lbl_totalKoujyo)
        Me.Panel1.Controls.Add(Me.Label200)
        Me.Panel1.Controls.Add(Me.lbl_empCode)
        Me.Panel1.Controls.Add(Me.txt_memo3)
        Me.Panel1.Location = New System.Drawing.Point(12, 47)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(910, 565)
        Me.Panel1.TabIndex = 0
        '
        'txt_syakai
        '
        Me.txt_syakai.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.txt_syakai.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_syakai.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_syakai.Location = New System.Drawing.Point(472, 262)
        Me.txt_syakai.MaxLength = 6
        Me.txt_syakai.Name = "txt_syakai"
        Me.txt_syakai.Size = New System.Drawing.Size(90, 16)
        Me.txt_syakai.TabIndex = 19
        Me.txt_syakai.Text = "5,000"
        Me.txt_syakai.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label108
        '
        Me.Label108.BackColor = System.Drawing.SystemColors.Control
        Me.Label108.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label108.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label108.Location = New System.Drawing.Point(331, 295)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(141, 28)
        Me.Label108.TabIndex = 180
        Me.Label108.Text = "国民年金保険料等の金額"
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label105
        '
        Me.Label105.BackColor = System.Drawing.SystemColors.Control
        Me.Label105.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label105.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label105.Location = New System.Drawing.Point(-1, 295)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(223, 28)
        Me.Label105.TabIndex = 176
        Me.Label105.Text = "(摘要) 住宅借入金等特別控除可能額"
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_gensen
        '
        Me.lbl_gensen.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_gensen.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_gensen.Location = New System.Drawing.Point(750, 137)
        Me.lbl_gensen.Name = "lbl_gensen"
        Me.lbl_gensen.Size = New System.Drawing.Size(141, 19)
        Me.lbl_gensen.TabIndex = 305
        Me.lbl_gensen.Text = "14,800"
        Me.lbl_gensen.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt_nenZeigaku
        '
        Me.txt_nenZeigaku.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.txt_nenZeigaku.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_nenZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_nenZeigaku.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_nenZeigaku.Location = New System.Drawing.Point(732, 165)
        Me.txt_nenZeigaku.MaxLength = 7
        Me.txt_nenZeigaku.Name = "txt_nenZeigaku"
        Me.txt_nenZeigaku.Size = New System.Drawing.Size(154, 19)
        Me.txt_nenZeigaku.TabIndex = 2
        Me.txt_nenZeigaku.Text = "5,000"
        Me.txt_nenZeigaku.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl_nenZeigaku
        '
        Me.lbl_nenZeigaku.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_nenZeigaku.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_nenZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_nenZeigaku.Location = New System.Drawing.Point(723, 160)
        Me.lbl_nenZeigaku.Name = "lbl_nenZeigaku"
        Me.lbl_nenZeigaku.Size = New System.Drawing.Size(187, 28)
        Me.lbl_nenZeigaku.TabIndex = 311
        Me.lbl_nenZeigaku.Text = "円"
        Me.lbl_nenZeigaku.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt_memo2
        '
        Me.txt_memo2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.txt_memo2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_memo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_memo2.ImeMode = System.Windows.Forms.ImeMode.On
        Me.txt_memo2.Location = New System.Drawing.Point(-1, 340)
        Me.txt_memo2.MaxLength = 90
        Me.txt_memo2.Name = "txt_memo2"
        Me.txt_memo2.Size = New System.Drawing.Size(581, 19)
        Me.txt_memo2.TabIndex = 26
        Me.txt_memo2.Text = "源泉"
        '
        'txt_memo1
        '
        Me.txt_memo1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.txt_memo1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_memo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_memo1.ImeMode = System.Windows.Forms.ImeMode.On
        Me.txt_memo1.Location = New System.Drawing.Point(-1, 322)
        Me.txt_memo1.MaxLength = 90
        Me.txt_memo1.Name = "txt_memo1"
        Me.txt_memo1.Size = New System.Drawing.Size(581, 19)
        Me.txt_memo1.TabIndex = 25
        Me.txt_memo1.Text = "012345678901234567890123456789012345678901234567890123456789012345678901234567890" & _
    "123456789"
        '
        'txt_empCode
        '
        Me.txt_empCode.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.txt_empCode.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_empCode.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_empCode.Location = New System.Drawing.Point(632, 5)
        Me.txt_empCode.MaxLength = 4
        Me.txt_empCode.Name = "txt_empCode"
        Me.txt_empCode.Size = New System.Drawing.Size(273, 16)
        Me.txt_empCode.TabIndex = 0
        Me.txt_empCode.Text = "@@@@"
        '
        'lbl_empAddress2
        '
        Me.lbl_empAddress2.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_empAddress2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_empAddress2.Location = New System.Drawing.Point(119, 58)
        Me.lbl_empAddress2.Name = "lbl_empAddress2"
        Me.lbl_empAddress2.Size = New System.Drawing.Size(372, 39)
        Me.lbl_empAddress2.TabIndex = 309
        Me.lbl_empAddress2.Text = "0123456789012345678901234567890123456789"
        '
        'lbl_empAddress1
        '
        Me.lbl_empAddress1.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_empAddress1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_empAddress1.Location = New System.Drawing.Point(84, 33)
        Me.lbl_empAddress1.Name = "lbl_empAddress1"
        Me.lbl_empAddress1.Size = New System.Drawing.Size(406, 18)
        Me.lbl_empAddress1.TabIndex = 308
        Me.lbl_empAddress1.Text = "大23456789012345678901234567890123456789"
        Me.lbl_empAddress1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_comAddress2
        '
        Me.lbl_comAddress2.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_comAddress2.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_comAddress2.Location = New System.Drawing.Point(239, 486)
        Me.lbl_comAddress2.Name = "lbl_comAddress2"
        Me.lbl_comAddress2.Size = New System.Drawing.Size(666, 21)
        Me.lbl_comAddress2.TabIndex = 307
        Me.lbl_comAddress2.Text = "00-0000-0000"
        Me.lbl_comAddress2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_payment
        '
        Me.lbl_payment.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_payment.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_payment.Location = New System.Drawing.Point(187, 152)
        Me.lbl_payment.Name = "lbl_payment"
        Me.lbl_payment.Size = New System.Drawing.Size(152, 19)
        Me.lbl_payment.TabIndex = 305
        Me.lbl_payment.Text = "14,800"
        Me.lbl_payment.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_koujyoGo
        '
        Me.lbl_koujyoGo.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_koujyoGo.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_koujyoGo.Location = New System.Drawing.Point(368, 152)
        Me.lbl_koujyoGo.Name = "lbl_koujyoGo"
        Me.lbl_koujyoGo.Size = New System.Drawing.Size(152, 19)
        Me.lbl_koujyoGo.TabIndex = 304
        Me.lbl_koujyoGo.Text = "14,800"
        Me.lbl_koujyoGo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_empName
        '
        Me.lbl_empName.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_empName.Location = New System.Drawing.Point(629, 84)
        Me.lbl_empName.Name = "lbl_empName"
        Me.lbl_empName.Size = New System.Drawing.Size(276, 20)
        Me.lbl_empName.TabIndex = 303
        Me.lbl_empName.Text = "＠＠"
        Me.lbl_empName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_empFurigana
        '
        Me.lbl_empFurigana.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_empFurigana.Location = New System.Drawing.Point(629, 27)
        Me.lbl_empFurigana.Name = "lbl_empFurigana"
        Me.lbl_empFurigana.Size = New System.Drawing.Size(281, 26)
        Me.lbl_empFurigana.TabIndex = 302
        Me.lbl_empFurigana.Text = "@@@@"
        Me.lbl_empFurigana.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label202
        '
        Me.Label202.BackColor = System.Drawing.SystemColors.Control
        Me.Label202.Location = New System.Drawing.Point(629, 54)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(281, 26)
        Me.Label202.TabIndex = 301
        Me.Label202.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_totalKoujyo
        '
        Me.txt_totalKoujyo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.txt_totalKoujyo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_totalKoujyo.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_totalKoujyo.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_totalKoujyo.Location = New System.Drawing.Point(549, 152)
        Me.txt_totalKoujyo.MaxLength = 8
        Me.txt_totalKoujyo.Name = "txt_totalKoujyo"
        Me.txt_totalKoujyo.Size = New System.Drawing.Size(149, 19)
        Me.txt_totalKoujyo.TabIndex = 1
        Me.txt_totalKoujyo.Text = "5,000"
        Me.txt_totalKoujyo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl_comName
        '
        Me.lbl_comName.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_comName.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_comName.Location = New System.Drawing.Point(172, 515)
        Me.lbl_comName.Name = "lbl_comName"
        Me.lbl_comName.Size = New System.Drawing.Size(445, 44)
        Me.lbl_comName.TabIndex = 296
        Me.lbl_comName.Text = "(有) 見本工業"
        Me.lbl_comName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_comAddress1
        '
        Me.lbl_comAddress1.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_comAddress1.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_comAddress1.Location = New System.Drawing.Point(166, 462)
        Me.lbl_comAddress1.Name = "lbl_comAddress1"
        Me.lbl_comAddress1.Size = New System.Drawing.Size(739, 21)
        Me.lbl_comAddress1.TabIndex = 295
        Me.lbl_comAddress1.Text = "00-0000-0000"
        Me.lbl_comAddress1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label196
        '
        Me.Label196.BackColor = System.Drawing.SystemColors.Control
        Me.Label196.Location = New System.Drawing.Point(520, 81)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(389, 25)
        Me.Label196.TabIndex = 294
        Me.Label196.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_comTel
        '
        Me.lbl_comTel.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_comTel.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_comTel.Location = New System.Drawing.Point(679, 543)
        Me.lbl_comTel.Name = "lbl_comTel"
        Me.lbl_comTel.Size = New System.Drawing.Size(139, 16)
        Me.lbl_comTel.TabIndex = 293
        Me.lbl_comTel.Text = "00-0000-0000"
        Me.lbl_comTel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label194
        '
        Me.Label194.BackColor = System.Drawing.SystemColors.Control
        Me.Label194.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label194.Location = New System.Drawing.Point(623, 543)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(67, 16)
        Me.Label194.TabIndex = 292
        Me.Label194.Text = "(電話)"
        Me.Label194.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label193
        '
        Me.Label193.BackColor = System.Drawing.SystemColors.Control
        Me.Label193.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label193.Location = New System.Drawing.Point(159, 510)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(752, 55)
        Me.Label193.TabIndex = 291
        Me.Label193.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label192
        '
        Me.Label192.BackColor = System.Drawing.SystemColors.Control
        Me.Label192.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label192.Location = New System.Drawing.Point(159, 456)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(751, 55)
        Me.Label192.TabIndex = 290
        Me.Label192.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label189
        '
        Me.Label189.BackColor = System.Drawing.SystemColors.Control
        Me.Label189.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label189.Location = New System.Drawing.Point(46, 537)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(106, 17)
        Me.Label189.TabIndex = 289
        Me.Label189.Text = "名　 　　称"
        Me.Label189.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label190
        '
        Me.Label190.BackColor = System.Drawing.SystemColors.Control
        Me.Label190.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label190.Location = New System.Drawing.Point(46, 520)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(106, 17)
        Me.Label190.TabIndex = 288
        Me.Label190.Text = "氏 名 又 は"
        Me.Label190.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label191
        '
        Me.Label191.BackColor = System.Drawing.SystemColors.Control
        Me.Label191.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label191.Location = New System.Drawing.Point(39, 510)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(121, 55)
        Me.Label191.TabIndex = 287
        Me.Label191.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label186
        '
        Me.Label186.BackColor = System.Drawing.SystemColors.Control
        Me.Label186.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label186.Location = New System.Drawing.Point(54, 483)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(93, 17)
        Me.Label186.TabIndex = 286
        Me.Label186.Text = "又は所在地"
        Me.Label186.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label187
        '
        Me.Label187.BackColor = System.Drawing.SystemColors.Control
        Me.Label187.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label187.Location = New System.Drawing.Point(55, 466)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(97, 17)
        Me.Label187.TabIndex = 285
        Me.Label187.Text = "住所 (住居)"
        Me.Label187.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label188
        '
        Me.Label188.BackColor = System.Drawing.SystemColors.Control
        Me.Label188.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label188.Location = New System.Drawing.Point(39, 456)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(121, 55)
        Me.Label188.TabIndex = 284
        Me.Label188.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label184
        '
        Me.Label184.BackColor = System.Drawing.SystemColors.Control
        Me.Label184.Location = New System.Drawing.Point(7, 468)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(24, 85)
        Me.Label184.TabIndex = 283
        Me.Label184.Text = "支　払　者"
        Me.Label184.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label185
        '
        Me.Label185.BackColor = System.Drawing.SystemColors.Control
        Me.Label185.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label185.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label185.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label185.Location = New System.Drawing.Point(-1, 456)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(41, 111)
        Me.Label185.TabIndex = 282
        Me.Label185.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_gaikoku
        '
        Me.txt_gaikoku.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.txt_gaikoku.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_gaikoku.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_gaikoku.Location = New System.Drawing.Point(408, 435)
        Me.txt_gaikoku.MaxLength = 1
        Me.txt_gaikoku.Name = "txt_gaikoku"
        Me.txt_gaikoku.Size = New System.Drawing.Size(24, 16)
        Me.txt_gaikoku.TabIndex = 41
        Me.txt_gaikoku.Text = "8"
        Me.txt_gaikoku.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_saigaisya
        '
        Me.txt_saigaisya.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.txt_saigaisya.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_saigaisya.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_saigaisya.Location = New System.Drawing.Point(368, 435)
        Me.txt_saigaisya.MaxLength = 1
        Me.txt_saigaisya.Name = "txt_saigaisya"
        Me.txt_saigaisya.Size = New System.Drawing.Size(24, 16)
        Me.txt_saigaisya.TabIndex = 40
        Me.txt_saigaisya.Text = "8"
        Me.txt_saigaisya.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_KIA
        '
        Me.txt_KIA.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.txt_KIA.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_KIA.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_KIA.Location = New System.Drawing.Point(328, 435)
        Me.txt_KIA.MaxLength = 1
        Me.txt_KIA.Name = "txt_KIA"
        Me.txt_KIA.Size = New System.Drawing.Size(24, 16)
        Me.txt_KIA.TabIndex = 39
        Me.txt_KIA.Text = "8"
        Me.txt_KIA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_kinroGakusei
        '
        Me.txt_kinroGakusei.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.txt_kinroGakusei.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_kinroGakusei.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_kinroGakusei.Location = New System.Drawing.Point(287, 435)
        Me.txt_kinroGakusei.MaxLength = 1
        Me.txt_kinroGakusei.Name = "txt_kinroGakusei"
        Me.txt_kinroGakusei.Size = New System.Drawing.Size(24, 16)
        Me.txt_kinroGakusei.TabIndex = 38
        Me.txt_kinroGakusei.Text = "8"
        Me.txt_kinroGakusei.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Kafu_Male
        '
        Me.txt_Kafu_Male.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.txt_Kafu_Male.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_Kafu_Male.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Kafu_Male.Location = New System.Drawing.Point(248, 435)
        Me.txt_Kafu_Male.MaxLength = 1
        Me.txt_Kafu_Male.Name = "txt_Kafu_Male"
        Me.txt_Kafu_Male.Size = New System.Drawing.Size(24, 16)
        Me.txt_Kafu_Male.TabIndex = 37
        Me.txt_Kafu_Male.Text = "8"
        Me.txt_Kafu_Male.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_KafuSP
        '
        Me.txt_KafuSP.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.txt_KafuSP.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_KafuSP.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_KafuSP.Location = New System.Drawing.Point(207, 435)
        Me.txt_KafuSP.MaxLength = 1
        Me.txt_KafuSP.Name = "txt_KafuSP"
        Me.txt_KafuSP.Size = New System.Drawing.Size(24, 16)
        Me.txt_KafuSP.TabIndex = 36
        Me.txt_KafuSP.Text = "8"
        Me.txt_KafuSP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_KafuNormal
        '
        Me.txt_KafuNormal.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.txt_KafuNormal.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_KafuNormal.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_KafuNormal.Location = New System.Drawing.Point(168, 435)
        Me.txt_KafuNormal.MaxLength = 1
        Me.txt_KafuNormal.Name = "txt_KafuNormal"
        Me.txt_KafuNormal.Size = New System.Drawing.Size(24, 16)
        Me.txt_KafuNormal.TabIndex = 35
        Me.txt_KafuNormal.Text = "8"
        Me.txt_KafuNormal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_thisSyogaiOther
        '
        Me.txt_thisSyogaiOther.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.txt_thisSyogaiOther.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_thisSyogaiOther.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_thisSyogaiOther.Location = New System.Drawing.Point(128, 435)
        Me.txt_thisSyogaiOther.MaxLength = 1
        Me.txt_thisSyogaiOther.Name = "txt_thisSyogaiOther"
        Me.txt_thisSyogaiOther.Size = New System.Drawing.Size(24, 16)
        Me.txt_thisSyogaiOther.TabIndex = 34
        Me.txt_thisSyogaiOther.Text = "8"
        Me.txt_thisSyogaiOther.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_thisSyogaiSP
        '
        Me.txt_thisSyogaiSP.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.txt_thisSyogaiSP.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_thisSyogaiSP.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_thisSyogaiSP.Location = New System.Drawing.Point(88, 435)
        Me.txt_thisSyogaiSP.MaxLength = 1
        Me.txt_thisSyogaiSP.Name = "txt_thisSyogaiSP"
        Me.txt_thisSyogaiSP.Size = New System.Drawing.Size(24, 16)
        Me.txt_thisSyogaiSP.TabIndex = 33
        Me.txt_thisSyogaiSP.Text = "8"
        Me.txt_thisSyogaiSP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_otu
        '
        Me.txt_otu.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.txt_otu.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_otu.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_otu.Location = New System.Drawing.Point(48, 435)
        Me.txt_otu.MaxLength = 1
        Me.txt_otu.Name = "txt_otu"
        Me.txt_otu.Size = New System.Drawing.Size(24, 16)
        Me.txt_otu.TabIndex = 32
        Me.txt_otu.Text = "8"
        Me.txt_otu.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label183
        '
        Me.Label183.BackColor = System.Drawing.SystemColors.Control
        Me.Label183.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label183.Location = New System.Drawing.Point(873, 408)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(33, 16)
        Me.Label183.TabIndex = 258
        Me.Label183.Text = "日"
        Me.Label183.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label182
        '
        Me.Label182.BackColor = System.Drawing.SystemColors.Control
        Me.Label182.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label182.Location = New System.Drawing.Point(834, 408)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(33, 16)
        Me.Label182.TabIndex = 257
        Me.Label182.Text = "月"
        Me.Label182.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label181
        '
        Me.Label181.BackColor = System.Drawing.SystemColors.Control
        Me.Label181.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label181.Location = New System.Drawing.Point(795, 408)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(33, 16)
        Me.Label181.TabIndex = 252
        Me.Label181.Text = "年"
        Me.Label181.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label180
        '
        Me.Label180.BackColor = System.Drawing.SystemColors.Control
        Me.Label180.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label180.Location = New System.Drawing.Point(756, 409)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(33, 16)
        Me.Label180.TabIndex = 256
        Me.Label180.Text = "平"
        Me.Label180.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label179
        '
        Me.Label179.BackColor = System.Drawing.SystemColors.Control
        Me.Label179.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label179.Location = New System.Drawing.Point(716, 408)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(33, 16)
        Me.Label179.TabIndex = 255
        Me.Label179.Text = "昭"
        Me.Label179.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label178
        '
        Me.Label178.BackColor = System.Drawing.SystemColors.Control
        Me.Label178.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label178.Location = New System.Drawing.Point(676, 408)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(33, 16)
        Me.Label178.TabIndex = 254
        Me.Label178.Text = "大"
        Me.Label178.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label177
        '
        Me.Label177.BackColor = System.Drawing.SystemColors.Control
        Me.Label177.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label177.Location = New System.Drawing.Point(637, 408)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(33, 16)
        Me.Label177.TabIndex = 253
        Me.Label177.Text = "明"
        Me.Label177.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label176
        '
        Me.Label176.BackColor = System.Drawing.SystemColors.Control
        Me.Label176.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label176.Location = New System.Drawing.Point(598, 408)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(33, 16)
        Me.Label176.TabIndex = 252
        Me.Label176.Text = "日"
        Me.Label176.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label175
        '
        Me.Label175.BackColor = System.Drawing.SystemColors.Control
        Me.Label175.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label175.Location = New System.Drawing.Point(560, 408)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(33, 16)
        Me.Label175.TabIndex = 251
        Me.Label175.Text = "月"
        Me.Label175.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label174
        '
        Me.Label174.BackColor = System.Drawing.SystemColors.Control
        Me.Label174.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label174.Location = New System.Drawing.Point(521, 408)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(33, 16)
        Me.Label174.TabIndex = 250
        Me.Label174.Text = "年"
        Me.Label174.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label173
        '
        Me.Label173.BackColor = System.Drawing.SystemColors.Control
        Me.Label173.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label173.Location = New System.Drawing.Point(483, 408)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(33, 16)
        Me.Label173.TabIndex = 249
        Me.Label173.Text = "退職"
        Me.Label173.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label172
        '
        Me.Label172.BackColor = System.Drawing.SystemColors.Control
        Me.Label172.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label172.Location = New System.Drawing.Point(443, 408)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(33, 16)
        Me.Label172.TabIndex = 248
        Me.Label172.Text = "就職"
        Me.Label172.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_Mijyukumono
        '
        Me.txt_Mijyukumono.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.txt_Mijyukumono.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_Mijyukumono.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Mijyukumono.Location = New System.Drawing.Point(7, 435)
        Me.txt_Mijyukumono.MaxLength = 1
        Me.txt_Mijyukumono.Name = "txt_Mijyukumono"
        Me.txt_Mijyukumono.Size = New System.Drawing.Size(24, 16)
        Me.txt_Mijyukumono.TabIndex = 31
        Me.txt_Mijyukumono.Text = "8"
        Me.txt_Mijyukumono.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbl_jyukyuDay
        '
        Me.lbl_jyukyuDay.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_jyukyuDay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_jyukyuDay.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_jyukyuDay.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_jyukyuDay.Location = New System.Drawing.Point(869, 429)
        Me.lbl_jyukyuDay.Name = "lbl_jyukyuDay"
        Me.lbl_jyukyuDay.Size = New System.Drawing.Size(41, 28)
        Me.lbl_jyukyuDay.TabIndex = 246
        Me.lbl_jyukyuDay.Text = "１"
        Me.lbl_jyukyuDay.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_jyukyuMonth
        '
        Me.lbl_jyukyuMonth.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_jyukyuMonth.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_jyukyuMonth.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_jyukyuMonth.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_jyukyuMonth.Location = New System.Drawing.Point(830, 429)
        Me.lbl_jyukyuMonth.Name = "lbl_jyukyuMonth"
        Me.lbl_jyukyuMonth.Size = New System.Drawing.Size(41, 28)
        Me.lbl_jyukyuMonth.TabIndex = 245
        Me.lbl_jyukyuMonth.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_jyukyuYear
        '
        Me.lbl_jyukyuYear.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_jyukyuYear.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_jyukyuYear.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_jyukyuYear.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_jyukyuYear.Location = New System.Drawing.Point(791, 429)
        Me.lbl_jyukyuYear.Name = "lbl_jyukyuYear"
        Me.lbl_jyukyuYear.Size = New System.Drawing.Size(41, 28)
        Me.lbl_jyukyuYear.TabIndex = 244
        Me.lbl_jyukyuYear.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_heisei
        '
        Me.lbl_heisei.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_heisei.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_heisei.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_heisei.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_heisei.Location = New System.Drawing.Point(752, 429)
        Me.lbl_heisei.Name = "lbl_heisei"
        Me.lbl_heisei.Size = New System.Drawing.Size(41, 28)
        Me.lbl_heisei.TabIndex = 243
        Me.lbl_heisei.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_syowa
        '
        Me.lbl_syowa.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_syowa.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_syowa.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_syowa.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_syowa.Location = New System.Drawing.Point(713, 429)
        Me.lbl_syowa.Name = "lbl_syowa"
        Me.lbl_syowa.Size = New System.Drawing.Size(41, 28)
        Me.lbl_syowa.TabIndex = 242
        Me.lbl_syowa.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_taisyo
        '
        Me.lbl_taisyo.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_taisyo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_taisyo.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_taisyo.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_taisyo.Location = New System.Drawing.Point(673, 429)
        Me.lbl_taisyo.Name = "lbl_taisyo"
        Me.lbl_taisyo.Size = New System.Drawing.Size(41, 28)
        Me.lbl_taisyo.TabIndex = 241
        Me.lbl_taisyo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_meiji
        '
        Me.lbl_meiji.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_meiji.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_meiji.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_meiji.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_meiji.Location = New System.Drawing.Point(633, 429)
        Me.lbl_meiji.Name = "lbl_meiji"
        Me.lbl_meiji.Size = New System.Drawing.Size(41, 28)
        Me.lbl_meiji.TabIndex = 240
        Me.lbl_meiji.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_taisyokuDay
        '
        Me.lbl_taisyokuDay.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_taisyokuDay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_taisyokuDay.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_taisyokuDay.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_taisyokuDay.Location = New System.Drawing.Point(594, 429)
        Me.lbl_taisyokuDay.Name = "lbl_taisyokuDay"
        Me.lbl_taisyokuDay.Size = New System.Drawing.Size(41, 28)
        Me.lbl_taisyokuDay.TabIndex = 239
        Me.lbl_taisyokuDay.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_taisyokuMonth
        '
        Me.lbl_taisyokuMonth.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_taisyokuMonth.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_taisyokuMonth.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_taisyokuMonth.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_taisyokuMonth.Location = New System.Drawing.Point(557, 429)
        Me.lbl_taisyokuMonth.Name = "lbl_taisyokuMonth"
        Me.lbl_taisyokuMonth.Size = New System.Drawing.Size(41, 28)
        Me.lbl_taisyokuMonth.TabIndex = 238
        Me.lbl_taisyokuMonth.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_taisyokuYear
        '
        Me.lbl_taisyokuYear.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_taisyokuYear.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_taisyokuYear.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_taisyokuYear.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_taisyokuYear.Location = New System.Drawing.Point(518, 429)
        Me.lbl_taisyokuYear.Name = "lbl_taisyokuYear"
        Me.lbl_taisyokuYear.Size = New System.Drawing.Size(41, 28)
        Me.lbl_taisyokuYear.TabIndex = 237
        Me.lbl_taisyokuYear.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_taisyoku
        '
        Me.lbl_taisyoku.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_taisyoku.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_taisyoku.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_taisyoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_taisyoku.Location = New System.Drawing.Point(479, 429)
        Me.lbl_taisyoku.Name = "lbl_taisyoku"
        Me.lbl_taisyoku.Size = New System.Drawing.Size(41, 28)
        Me.lbl_taisyoku.TabIndex = 236
        Me.lbl_taisyoku.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label160
        '
        Me.Label160.BackColor = System.Drawing.SystemColors.Control
        Me.Label160.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label160.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label160.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label160.Location = New System.Drawing.Point(439, 429)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(41, 28)
        Me.Label160.TabIndex = 235
        Me.Label160.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_gaikoku
        '
        Me.lbl_gaikoku.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_gaikoku.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_gaikoku.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_gaikoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_gaikoku.Location = New System.Drawing.Point(399, 429)
        Me.lbl_gaikoku.Name = "lbl_gaikoku"
        Me.lbl_gaikoku.Size = New System.Drawing.Size(41, 28)
        Me.lbl_gaikoku.TabIndex = 234
        Me.lbl_gaikoku.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_saigaisya
        '
        Me.lbl_saigaisya.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_saigaisya.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_saigaisya.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_saigaisya.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_saigaisya.Location = New System.Drawing.Point(359, 429)
        Me.lbl_saigaisya.Name = "lbl_saigaisya"
        Me.lbl_saigaisya.Size = New System.Drawing.Size(41, 28)
        Me.lbl_saigaisya.TabIndex = 233
        Me.lbl_saigaisya.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_KIA
        '
        Me.lbl_KIA.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_KIA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_KIA.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_KIA.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_KIA.Location = New System.Drawing.Point(319, 429)
        Me.lbl_KIA.Name = "lbl_KIA"
        Me.lbl_KIA.Size = New System.Drawing.Size(41, 28)
        Me.lbl_KIA.TabIndex = 232
        Me.lbl_KIA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_kinrogakusei
        '
        Me.lbl_kinrogakusei.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_kinrogakusei.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_kinrogakusei.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_kinrogakusei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_kinrogakusei.Location = New System.Drawing.Point(279, 429)
        Me.lbl_kinrogakusei.Name = "lbl_kinrogakusei"
        Me.lbl_kinrogakusei.Size = New System.Drawing.Size(41, 28)
        Me.lbl_kinrogakusei.TabIndex = 231
        Me.lbl_kinrogakusei.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_kafuMale
        '
        Me.lbl_kafuMale.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_kafuMale.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_kafuMale.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_kafuMale.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_kafuMale.Location = New System.Drawing.Point(239, 429)
        Me.lbl_kafuMale.Name = "lbl_kafuMale"
        Me.lbl_kafuMale.Size = New System.Drawing.Size(41, 28)
        Me.lbl_kafuMale.TabIndex = 230
        Me.lbl_kafuMale.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_kafuSP
        '
        Me.lbl_kafuSP.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_kafuSP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_kafuSP.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_kafuSP.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_kafuSP.Location = New System.Drawing.Point(199, 429)
        Me.lbl_kafuSP.Name = "lbl_kafuSP"
        Me.lbl_kafuSP.Size = New System.Drawing.Size(41, 28)
        Me.lbl_kafuSP.TabIndex = 229
        Me.lbl_kafuSP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_kafuNormal
        '
        Me.lbl_kafuNormal.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_kafuNormal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_kafuNormal.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_kafuNormal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_kafuNormal.Location = New System.Drawing.Point(159, 429)
        Me.lbl_kafuNormal.Name = "lbl_kafuNormal"
        Me.lbl_kafuNormal.Size = New System.Drawing.Size(41, 28)
        Me.lbl_kafuNormal.TabIndex = 228
        Me.lbl_kafuNormal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_thisSyogaiOther
        '
        Me.lbl_thisSyogaiOther.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_thisSyogaiOther.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_thisSyogaiOther.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_thisSyogaiOther.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_thisSyogaiOther.Location = New System.Drawing.Point(119, 429)
        Me.lbl_thisSyogaiOther.Name = "lbl_thisSyogaiOther"
        Me.lbl_thisSyogaiOther.Size = New System.Drawing.Size(41, 28)
        Me.lbl_thisSyogaiOther.TabIndex = 227
        Me.lbl_thisSyogaiOther.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_thisSyogaiSP
        '
        Me.lbl_thisSyogaiSP.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_thisSyogaiSP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_thisSyogaiSP.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_thisSyogaiSP.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_thisSyogaiSP.Location = New System.Drawing.Point(79, 429)
        Me.lbl_thisSyogaiSP.Name = "lbl_thisSyogaiSP"
        Me.lbl_thisSyogaiSP.Size = New System.Drawing.Size(41, 28)
        Me.lbl_thisSyogaiSP.TabIndex = 226
        Me.lbl_thisSyogaiSP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_otu
        '
        Me.lbl_otu.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_otu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_otu.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_otu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_otu.Location = New System.Drawing.Point(39, 429)
        Me.lbl_otu.Name = "lbl_otu"
        Me.lbl_otu.Size = New System.Drawing.Size(41, 28)
        Me.lbl_otu.TabIndex = 225
        Me.lbl_otu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_mijyukumono
        '
        Me.lbl_mijyukumono.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_mijyukumono.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_mijyukumono.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_mijyukumono.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_mijyukumono.Location = New System.Drawing.Point(-1, 429)
        Me.lbl_mijyukumono.Name = "lbl_mijyukumono"
        Me.lbl_mijyukumono.Size = New System.Drawing.Size(41, 28)
        Me.lbl_mijyukumono.TabIndex = 224
        Me.lbl_mijyukumono.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label148
        '
        Me.Label148.BackColor = System.Drawing.SystemColors.Control
        Me.Label148.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label148.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label148.Location = New System.Drawing.Point(633, 375)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(276, 28)
        Me.Label148.TabIndex = 223
        Me.Label148.Text = "受 給 者 生 年 月 日"
        Me.Label148.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label147
        '
        Me.Label147.BackColor = System.Drawing.SystemColors.Control
        Me.Label147.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label147.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label147.Location = New System.Drawing.Point(439, 375)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(195, 28)
        Me.Label147.TabIndex = 222
        Me.Label147.Text = "中 途 就 ・ 退 職"
        Me.Label147.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label146
        '
        Me.Label146.BackColor = System.Drawing.SystemColors.Control
        Me.Label146.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label146.Location = New System.Drawing.Point(409, 383)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(21, 44)
        Me.Label146.TabIndex = 221
        Me.Label146.Text = "外国人"
        Me.Label146.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label145
        '
        Me.Label145.BackColor = System.Drawing.SystemColors.Control
        Me.Label145.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label145.Location = New System.Drawing.Point(369, 383)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(21, 44)
        Me.Label145.TabIndex = 220
        Me.Label145.Text = "災害者"
        Me.Label145.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label144
        '
        Me.Label144.BackColor = System.Drawing.SystemColors.Control
        Me.Label144.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label144.Location = New System.Drawing.Point(328, 376)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(24, 53)
        Me.Label144.TabIndex = 219
        Me.Label144.Text = "死亡退職"
        Me.Label144.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label143
        '
        Me.Label143.BackColor = System.Drawing.SystemColors.Control
        Me.Label143.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label143.Location = New System.Drawing.Point(288, 376)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(24, 53)
        Me.Label143.TabIndex = 218
        Me.Label143.Text = "勤労学生"
        Me.Label143.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label142
        '
        Me.Label142.BackColor = System.Drawing.SystemColors.Control
        Me.Label142.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label142.Location = New System.Drawing.Point(248, 376)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(24, 53)
        Me.Label142.TabIndex = 217
        Me.Label142.Text = "寡　　夫"
        Me.Label142.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label115
        '
        Me.Label115.BackColor = System.Drawing.SystemColors.Control
        Me.Label115.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label115.Location = New System.Drawing.Point(213, 392)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(13, 37)
        Me.Label115.TabIndex = 216
        Me.Label115.Text = "特 別"
        Me.Label115.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label116
        '
        Me.Label116.BackColor = System.Drawing.SystemColors.Control
        Me.Label116.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label116.Location = New System.Drawing.Point(174, 392)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(13, 37)
        Me.Label116.TabIndex = 215
        Me.Label116.Text = "一 般"
        Me.Label116.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label139
        '
        Me.Label139.BackColor = System.Drawing.SystemColors.Control
        Me.Label139.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label139.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label139.Location = New System.Drawing.Point(159, 375)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(81, 16)
        Me.Label139.TabIndex = 214
        Me.Label139.Text = "寡　婦"
        Me.Label139.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label140
        '
        Me.Label140.BackColor = System.Drawing.SystemColors.Control
        Me.Label140.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label140.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label140.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label140.Location = New System.Drawing.Point(199, 390)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(41, 40)
        Me.Label140.TabIndex = 213
        Me.Label140.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label141
        '
        Me.Label141.BackColor = System.Drawing.SystemColors.Control
        Me.Label141.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label141.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label141.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label141.Location = New System.Drawing.Point(159, 390)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(41, 40)
        Me.Label141.TabIndex = 212
        Me.Label141.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label138
        '
        Me.Label138.BackColor = System.Drawing.SystemColors.Control
        Me.Label138.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label138.Location = New System.Drawing.Point(134, 392)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(13, 37)
        Me.Label138.TabIndex = 211
        Me.Label138.Text = "その他"
        Me.Label138.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label137
        '
        Me.Label137.BackColor = System.Drawing.SystemColors.Control
        Me.Label137.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label137.Location = New System.Drawing.Point(94, 392)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(13, 37)
        Me.Label137.TabIndex = 210
        Me.Label137.Text = "特 別"
        Me.Label137.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label136
        '
        Me.Label136.BackColor = System.Drawing.SystemColors.Control
        Me.Label136.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label136.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label136.Location = New System.Drawing.Point(79, 375)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(81, 16)
        Me.Label136.TabIndex = 209
        Me.Label136.Text = "本人が障害者"
        Me.Label136.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label135
        '
        Me.Label135.BackColor = System.Drawing.SystemColors.Control
        Me.Label135.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label135.Location = New System.Drawing.Point(48, 376)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(24, 53)
        Me.Label135.TabIndex = 208
        Me.Label135.Text = "乙　　欄"
        Me.Label135.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label134
        '
        Me.Label134.BackColor = System.Drawing.SystemColors.Control
        Me.Label134.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label134.Location = New System.Drawing.Point(8, 376)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(24, 53)
        Me.Label134.TabIndex = 207
        Me.Label134.Text = "未成年者"
        Me.Label134.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label133
        '
        Me.Label133.BackColor = System.Drawing.SystemColors.Control
        Me.Label133.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label133.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label133.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label133.Location = New System.Drawing.Point(869, 402)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(40, 28)
        Me.Label133.TabIndex = 206
        Me.Label133.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label132
        '
        Me.Label132.BackColor = System.Drawing.SystemColors.Control
        Me.Label132.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label132.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label132.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label132.Location = New System.Drawing.Point(830, 402)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(40, 28)
        Me.Label132.TabIndex = 205
        Me.Label132.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label131
        '
        Me.Label131.BackColor = System.Drawing.SystemColors.Control
        Me.Label131.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label131.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label131.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label131.Location = New System.Drawing.Point(791, 402)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(40, 28)
        Me.Label131.TabIndex = 204
        Me.Label131.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label130
        '
        Me.Label130.BackColor = System.Drawing.SystemColors.Control
        Me.Label130.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label130.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label130.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label130.Location = New System.Drawing.Point(752, 402)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(40, 28)
        Me.Label130.TabIndex = 203
        Me.Label130.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label129
        '
        Me.Label129.BackColor = System.Drawing.SystemColors.Control
        Me.Label129.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label129.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label129.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label129.Location = New System.Drawing.Point(713, 402)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(40, 28)
        Me.Label129.TabIndex = 202
        Me.Label129.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label128
        '
        Me.Label128.BackColor = System.Drawing.SystemColors.Control
        Me.Label128.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label128.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label128.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label128.Location = New System.Drawing.Point(673, 402)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(41, 28)
        Me.Label128.TabIndex = 201
        Me.Label128.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label127
        '
        Me.Label127.BackColor = System.Drawing.SystemColors.Control
        Me.Label127.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label127.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label127.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label127.Location = New System.Drawing.Point(633, 402)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(41, 28)
        Me.Label127.TabIndex = 200
        Me.Label127.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label126
        '
        Me.Label126.BackColor = System.Drawing.SystemColors.Control
        Me.Label126.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label126.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label126.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label126.Location = New System.Drawing.Point(594, 402)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(40, 28)
        Me.Label126.TabIndex = 199
        Me.Label126.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label125
        '
        Me.Label125.BackColor = System.Drawing.SystemColors.Control
        Me.Label125.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label125.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label125.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label125.Location = New System.Drawing.Point(557, 402)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(40, 28)
        Me.Label125.TabIndex = 198
        Me.Label125.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label124
        '
        Me.Label124.BackColor = System.Drawing.SystemColors.Control
        Me.Label124.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label124.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label124.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label124.Location = New System.Drawing.Point(518, 402)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(40, 28)
        Me.Label124.TabIndex = 197
        Me.Label124.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label123
        '
        Me.Label123.BackColor = System.Drawing.SystemColors.Control
        Me.Label123.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label123.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label123.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label123.Location = New System.Drawing.Point(479, 402)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(40, 28)
        Me.Label123.TabIndex = 196
        Me.Label123.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label122
        '
        Me.Label122.BackColor = System.Drawing.SystemColors.Control
        Me.Label122.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label122.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label122.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label122.Location = New System.Drawing.Point(439, 402)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(41, 28)
        Me.Label122.TabIndex = 195
        Me.Label122.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label121
        '
        Me.Label121.BackColor = System.Drawing.SystemColors.Control
        Me.Label121.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label121.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label121.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label121.Location = New System.Drawing.Point(399, 375)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(41, 55)
        Me.Label121.TabIndex = 194
        Me.Label121.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label120
        '
        Me.Label120.BackColor = System.Drawing.SystemColors.Control
        Me.Label120.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label120.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label120.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label120.Location = New System.Drawing.Point(359, 375)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(41, 55)
        Me.Label120.TabIndex = 193
        Me.Label120.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label119
        '
        Me.Label119.BackColor = System.Drawing.SystemColors.Control
        Me.Label119.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label119.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label119.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label119.Location = New System.Drawing.Point(319, 375)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(41, 55)
        Me.Label119.TabIndex = 192
        Me.Label119.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label118
        '
        Me.Label118.BackColor = System.Drawing.SystemColors.Control
        Me.Label118.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label118.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label118.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label118.Location = New System.Drawing.Point(279, 375)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(41, 55)
        Me.Label118.TabIndex = 191
        Me.Label118.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label117
        '
        Me.Label117.BackColor = System.Drawing.SystemColors.Control
        Me.Label117.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label117.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label117.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label117.Location = New System.Drawing.Point(239, 375)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(41, 55)
        Me.Label117.TabIndex = 190
        Me.Label117.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label114
        '
        Me.Label114.BackColor = System.Drawing.SystemColors.Control
        Me.Label114.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label114.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label114.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label114.Location = New System.Drawing.Point(119, 390)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(41, 40)
        Me.Label114.TabIndex = 187
        Me.Label114.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label113
        '
        Me.Label113.BackColor = System.Drawing.SystemColors.Control
        Me.Label113.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label113.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label113.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label113.Location = New System.Drawing.Point(79, 390)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(41, 40)
        Me.Label113.TabIndex = 186
        Me.Label113.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label112
        '
        Me.Label112.BackColor = System.Drawing.SystemColors.Control
        Me.Label112.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label112.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label112.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label112.Location = New System.Drawing.Point(39, 375)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(41, 55)
        Me.Label112.TabIndex = 185
        Me.Label112.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label111
        '
        Me.Label111.BackColor = System.Drawing.SystemColors.Control
        Me.Label111.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label111.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label111.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label111.Location = New System.Drawing.Point(-1, 375)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(41, 55)
        Me.Label111.TabIndex = 184
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_kokuminNenkin
        '
        Me.txt_kokuminNenkin.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.txt_kokuminNenkin.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_kokuminNenkin.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_kokuminNenkin.Location = New System.Drawing.Point(478, 301)
        Me.txt_kokuminNenkin.MaxLength = 6
        Me.txt_kokuminNenkin.Name = "txt_kokuminNenkin"
        Me.txt_kokuminNenkin.Size = New System.Drawing.Size(82, 16)
        Me.txt_kokuminNenkin.TabIndex = 24
        Me.txt_kokuminNenkin.Text = "5,000"
        Me.txt_kokuminNenkin.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl_kokuminNenkin
        '
        Me.lbl_kokuminNenkin.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_kokuminNenkin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_kokuminNenkin.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_kokuminNenkin.Location = New System.Drawing.Point(466, 295)
        Me.lbl_kokuminNenkin.Name = "lbl_kokuminNenkin"
        Me.lbl_kokuminNenkin.Size = New System.Drawing.Size(114, 28)
        Me.lbl_kokuminNenkin.TabIndex = 181
        Me.lbl_kokuminNenkin.Text = "円"
        Me.lbl_kokuminNenkin.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt_jyutakuKariireKanou
        '
        Me.txt_jyutakuKariireKanou.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.txt_jyutakuKariireKanou.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_jyutakuKariireKanou.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_jyutakuKariireKanou.Location = New System.Drawing.Point(224, 301)
        Me.txt_jyutakuKariireKanou.MaxLength = 7
        Me.txt_jyutakuKariireKanou.Name = "txt_jyutakuKariireKanou"
        Me.txt_jyutakuKariireKanou.Size = New System.Drawing.Size(88, 16)
        Me.txt_jyutakuKariireKanou.TabIndex = 23
        Me.txt_jyutakuKariireKanou.Text = "5,000"
        Me.txt_jyutakuKariireKanou.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl_jyutakuKariireKanou
        '
        Me.lbl_jyutakuKariireKanou.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_jyutakuKariireKanou.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_jyutakuKariireKanou.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_jyutakuKariireKanou.Location = New System.Drawing.Point(221, 295)
        Me.lbl_jyutakuKariireKanou.Name = "lbl_jyutakuKariireKanou"
        Me.lbl_jyutakuKariireKanou.Size = New System.Drawing.Size(111, 28)
        Me.lbl_jyutakuKariireKanou.TabIndex = 177
        Me.lbl_jyutakuKariireKanou.Text = "円"
        Me.lbl_jyutakuKariireKanou.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt_sonpo
        '
        Me.txt_sonpo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.txt_sonpo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_sonpo.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_sonpo.Location = New System.Drawing.Point(775, 355)
        Me.txt_sonpo.MaxLength = 7
        Me.txt_sonpo.Name = "txt_sonpo"
        Me.txt_sonpo.Size = New System.Drawing.Size(109, 16)
        Me.txt_sonpo.TabIndex = 30
        Me.txt_sonpo.Text = "5,000"
        Me.txt_sonpo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl_sonpo
        '
        Me.lbl_sonpo.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_sonpo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_sonpo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_sonpo.Location = New System.Drawing.Point(768, 349)
        Me.lbl_sonpo.Name = "lbl_sonpo"
        Me.lbl_sonpo.Size = New System.Drawing.Size(141, 28)
        Me.lbl_sonpo.TabIndex = 172
        Me.lbl_sonpo.Text = "円"
        Me.lbl_sonpo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt_kojinNenkin
        '
        Me.txt_kojinNenkin.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.txt_kojinNenkin.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_kojinNenkin.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_kojinNenkin.Location = New System.Drawing.Point(775, 328)
        Me.txt_kojinNenkin.MaxLength = 7
        Me.txt_kojinNenkin.Name = "txt_kojinNenkin"
        Me.txt_kojinNenkin.Size = New System.Drawing.Size(109, 16)
        Me.txt_kojinNenkin.TabIndex = 29
        Me.txt_kojinNenkin.Text = "5,000"
        Me.txt_kojinNenkin.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl_kojinnenkin
        '
        Me.lbl_kojinnenkin.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_kojinnenkin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_kojinnenkin.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_kojinnenkin.Location = New System.Drawing.Point(768, 322)
        Me.lbl_kojinnenkin.Name = "lbl_kojinnenkin"
        Me.lbl_kojinnenkin.Size = New System.Drawing.Size(141, 28)
        Me.lbl_kojinnenkin.TabIndex = 169
        Me.lbl_kojinnenkin.Text = "円"
        Me.lbl_kojinnenkin.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt_haiguSyotoku
        '
        Me.txt_haiguSyotoku.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.txt_haiguSyotoku.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_haiguSyotoku.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_haiguSyotoku.Location = New System.Drawing.Point(775, 301)
        Me.txt_haiguSyotoku.MaxLength = 7
        Me.txt_haiguSyotoku.Name = "txt_haiguSyotoku"
        Me.txt_haiguSyotoku.Size = New System.Drawing.Size(109, 16)
        Me.txt_haiguSyotoku.TabIndex = 28
        Me.txt_haiguSyotoku.Text = "1,234,567"
        Me.txt_haiguSyotoku.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl_haiguSyotoku
        '
        Me.lbl_haiguSyotoku.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_haiguSyotoku.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_haiguSyotoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_haiguSyotoku.Location = New System.Drawing.Point(768, 295)
        Me.lbl_haiguSyotoku.Name = "lbl_haiguSyotoku"
        Me.lbl_haiguSyotoku.Size = New System.Drawing.Size(141, 28)
        Me.lbl_haiguSyotoku.TabIndex = 166
        Me.lbl_haiguSyotoku.Text = "円"
        Me.lbl_haiguSyotoku.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'hghg
        '
        Me.hghg.BackColor = System.Drawing.SystemColors.Control
        Me.hghg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.hghg.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.hghg.Location = New System.Drawing.Point(579, 349)
        Me.hghg.Name = "hghg"
        Me.hghg.Size = New System.Drawing.Size(190, 28)
        Me.hghg.TabIndex = 165
        Me.hghg.Text = "旧長期損害保険料の金額"
        Me.hghg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label97
        '
        Me.Label97.BackColor = System.Drawing.SystemColors.Control
        Me.Label97.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label97.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label97.Location = New System.Drawing.Point(579, 322)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(190, 28)
        Me.Label97.TabIndex = 164
        Me.Label97.Text = "個人年金保険料の金額"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label96
        '
        Me.Label96.BackColor = System.Drawing.SystemColors.Control
        Me.Label96.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label96.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label96.Location = New System.Drawing.Point(579, 295)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(190, 28)
        Me.Label96.TabIndex = 163
        Me.Label96.Text = "配偶者の合計所得"
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label94
        '
        Me.Label94.BackColor = System.Drawing.SystemColors.Control
        Me.Label94.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label94.Location = New System.Drawing.Point(801, 214)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(105, 17)
        Me.Label94.TabIndex = 162
        Me.Label94.Text = "特別控除の額"
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label95
        '
        Me.Label95.BackColor = System.Drawing.SystemColors.Control
        Me.Label95.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label95.Location = New System.Drawing.Point(800, 197)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(108, 17)
        Me.Label95.TabIndex = 161
        Me.Label95.Text = "住宅借入金等"
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label92
        '
        Me.Label92.BackColor = System.Drawing.SystemColors.Control
        Me.Label92.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label92.Location = New System.Drawing.Point(702, 214)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(89, 17)
        Me.Label92.TabIndex = 160
        Me.Label92.Text = "の控除額"
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label93
        '
        Me.Label93.BackColor = System.Drawing.SystemColors.Control
        Me.Label93.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label93.Location = New System.Drawing.Point(702, 197)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(89, 17)
        Me.Label93.TabIndex = 159
        Me.Label93.Text = "地震保険料"
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label90
        '
        Me.Label90.BackColor = System.Drawing.SystemColors.Control
        Me.Label90.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label90.Location = New System.Drawing.Point(591, 214)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(89, 17)
        Me.Label90.TabIndex = 158
        Me.Label90.Text = "の控除額"
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label91
        '
        Me.Label91.BackColor = System.Drawing.SystemColors.Control
        Me.Label91.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label91.Location = New System.Drawing.Point(591, 197)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(89, 17)
        Me.Label91.TabIndex = 157
        Me.Label91.Text = "生命保険料"
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_jyutakuKariireKoujyo
        '
        Me.txt_jyutakuKariireKoujyo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.txt_jyutakuKariireKoujyo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_jyutakuKariireKoujyo.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_jyutakuKariireKoujyo.Location = New System.Drawing.Point(800, 262)
        Me.txt_jyutakuKariireKoujyo.MaxLength = 6
        Me.txt_jyutakuKariireKoujyo.Name = "txt_jyutakuKariireKoujyo"
        Me.txt_jyutakuKariireKoujyo.Size = New System.Drawing.Size(90, 16)
        Me.txt_jyutakuKariireKoujyo.TabIndex = 22
        Me.txt_jyutakuKariireKoujyo.Text = "5,000"
        Me.txt_jyutakuKariireKoujyo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl_jyutakuKarireKoujyo
        '
        Me.lbl_jyutakuKarireKoujyo.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_jyutakuKarireKoujyo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_jyutakuKarireKoujyo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_jyutakuKarireKoujyo.Location = New System.Drawing.Point(799, 241)
        Me.lbl_jyutakuKarireKoujyo.Name = "lbl_jyutakuKarireKoujyo"
        Me.lbl_jyutakuKarireKoujyo.Size = New System.Drawing.Size(110, 55)
        Me.lbl_jyutakuKarireKoujyo.TabIndex = 154
        Me.lbl_jyutakuKarireKoujyo.Text = "円"
        Me.lbl_jyutakuKarireKoujyo.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txt_quake
        '
        Me.txt_quake.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.txt_quake.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_quake.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_quake.Location = New System.Drawing.Point(692, 262)
        Me.txt_quake.MaxLength = 6
        Me.txt_quake.Name = "txt_quake"
        Me.txt_quake.Size = New System.Drawing.Size(88, 16)
        Me.txt_quake.TabIndex = 21
        Me.txt_quake.Text = "5,000"
        Me.txt_quake.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl_quake
        '
        Me.lbl_quake.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_quake.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_quake.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_quake.Location = New System.Drawing.Point(689, 241)
        Me.lbl_quake.Name = "lbl_quake"
        Me.lbl_quake.Size = New System.Drawing.Size(111, 55)
        Me.lbl_quake.TabIndex = 151
        Me.lbl_quake.Text = "円"
        Me.lbl_quake.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txt_seimei
        '
        Me.txt_seimei.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.txt_seimei.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_seimei.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_seimei.Location = New System.Drawing.Point(580, 262)
        Me.txt_seimei.MaxLength = 6
        Me.txt_seimei.Name = "txt_seimei"
        Me.txt_seimei.Size = New System.Drawing.Size(90, 16)
        Me.txt_seimei.TabIndex = 20
        Me.txt_seimei.Text = "5,000"
        Me.txt_seimei.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl_seimei
        '
        Me.lbl_seimei.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_seimei.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_seimei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_seimei.Location = New System.Drawing.Point(579, 241)
        Me.lbl_seimei.Name = "lbl_seimei"
        Me.lbl_seimei.Size = New System.Drawing.Size(111, 55)
        Me.lbl_seimei.TabIndex = 148
        Me.lbl_seimei.Text = "円"
        Me.lbl_seimei.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label82
        '
        Me.Label82.BackColor = System.Drawing.SystemColors.Control
        Me.Label82.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label82.Location = New System.Drawing.Point(799, 187)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(110, 55)
        Me.Label82.TabIndex = 146
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.SystemColors.Control
        Me.Label26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label26.Location = New System.Drawing.Point(689, 187)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(111, 55)
        Me.Label26.TabIndex = 145
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.SystemColors.Control
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label22.Location = New System.Drawing.Point(579, 187)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(111, 55)
        Me.Label22.TabIndex = 144
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_syogaiOther
        '
        Me.txt_syogaiOther.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.txt_syogaiOther.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_syogaiOther.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_syogaiOther.Location = New System.Drawing.Point(446, 264)
        Me.txt_syogaiOther.MaxLength = 2
        Me.txt_syogaiOther.Name = "txt_syogaiOther"
        Me.txt_syogaiOther.Size = New System.Drawing.Size(15, 16)
        Me.txt_syogaiOther.TabIndex = 18
        Me.txt_syogaiOther.Text = "12"
        Me.txt_syogaiOther.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_syogaiSP
        '
        Me.txt_syogaiSP.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.txt_syogaiSP.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_syogaiSP.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_syogaiSP.Location = New System.Drawing.Point(417, 264)
        Me.txt_syogaiSP.MaxLength = 2
        Me.txt_syogaiSP.Name = "txt_syogaiSP"
        Me.txt_syogaiSP.Size = New System.Drawing.Size(15, 16)
        Me.txt_syogaiSP.TabIndex = 17
        Me.txt_syogaiSP.Text = "12"
        Me.txt_syogaiSP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_syogaiIN
        '
        Me.txt_syogaiIN.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.txt_syogaiIN.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_syogaiIN.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_syogaiIN.Location = New System.Drawing.Point(392, 264)
        Me.txt_syogaiIN.MaxLength = 2
        Me.txt_syogaiIN.Name = "txt_syogaiIN"
        Me.txt_syogaiIN.Size = New System.Drawing.Size(15, 16)
        Me.txt_syogaiIN.TabIndex = 16
        Me.txt_syogaiIN.Text = "12"
        Me.txt_syogaiIN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_fuyouOtherJyunin
        '
        Me.txt_fuyouOtherJyunin.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.txt_fuyouOtherJyunin.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_fuyouOtherJyunin.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_fuyouOtherJyunin.Location = New System.Drawing.Point(365, 264)
        Me.txt_fuyouOtherJyunin.MaxLength = 2
        Me.txt_fuyouOtherJyunin.Name = "txt_fuyouOtherJyunin"
        Me.txt_fuyouOtherJyunin.Size = New System.Drawing.Size(15, 16)
        Me.txt_fuyouOtherJyunin.TabIndex = 15
        Me.txt_fuyouOtherJyunin.Text = "12"
        Me.txt_fuyouOtherJyunin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_fuyouOther
        '
        Me.txt_fuyouOther.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.txt_fuyouOther.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_fuyouOther.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_fuyouOther.Location = New System.Drawing.Point(335, 264)
        Me.txt_fuyouOther.MaxLength = 2
        Me.txt_fuyouOther.Name = "txt_fuyouOther"
        Me.txt_fuyouOther.Size = New System.Drawing.Size(15, 16)
        Me.txt_fuyouOther.TabIndex = 14
        Me.txt_fuyouOther.Text = "12"
        Me.txt_fuyouOther.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_fuyouOldJyunin
        '
        Me.txt_fuyouOldJyunin.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.txt_fuyouOldJyunin.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_fuyouOldJyunin.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_fuyouOldJyunin.Location = New System.Drawing.Point(312, 264)
        Me.txt_fuyouOldJyunin.MaxLength = 2
        Me.txt_fuyouOldJyunin.Name = "txt_fuyouOldJyunin"
        Me.txt_fuyouOldJyunin.Size = New System.Drawing.Size(15, 16)
        Me.txt_fuyouOldJyunin.TabIndex = 13
        Me.txt_fuyouOldJyunin.Text = "12"
        Me.txt_fuyouOldJyunin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_fuyouOld
        '
        Me.txt_fuyouOld.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.txt_fuyouOld.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_fuyouOld.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_fuyouOld.Location = New System.Drawing.Point(284, 264)
        Me.txt_fuyouOld.MaxLength = 2
        Me.txt_fuyouOld.Name = "txt_fuyouOld"
        Me.txt_fuyouOld.Size = New System.Drawing.Size(15, 16)
        Me.txt_fuyouOld.TabIndex = 12
        Me.txt_fuyouOld.Text = "12"
        Me.txt_fuyouOld.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_fuyouOldIN
        '
        Me.txt_fuyouOldIN.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.txt_fuyouOldIN.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_fuyouOldIN.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_fuyouOldIN.Location = New System.Drawing.Point(256, 264)
        Me.txt_fuyouOldIN.MaxLength = 2
        Me.txt_fuyouOldIN.Name = "txt_fuyouOldIN"
        Me.txt_fuyouOldIN.Size = New System.Drawing.Size(15, 16)
        Me.txt_fuyouOldIN.TabIndex = 11
        Me.txt_fuyouOldIN.Text = "12"
        Me.txt_fuyouOldIN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_fuyouSPjyunin
        '
        Me.txt_fuyouSPjyunin.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.txt_fuyouSPjyunin.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_fuyouSPjyunin.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_fuyouSPjyunin.Location = New System.Drawing.Point(229, 264)
        Me.txt_fuyouSPjyunin.MaxLength = 2
        Me.txt_fuyouSPjyunin.Name = "txt_fuyouSPjyunin"
        Me.txt_fuyouSPjyunin.Size = New System.Drawing.Size(15, 16)
        Me.txt_fuyouSPjyunin.TabIndex = 10
        Me.txt_fuyouSPjyunin.Text = "12"
        Me.txt_fuyouSPjyunin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_fuyouSP
        '
        Me.txt_fuyouSP.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.txt_fuyouSP.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_fuyouSP.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_fuyouSP.Location = New System.Drawing.Point(201, 264)
        Me.txt_fuyouSP.MaxLength = 2
        Me.txt_fuyouSP.Name = "txt_fuyouSP"
        Me.txt_fuyouSP.Size = New System.Drawing.Size(15, 16)
        Me.txt_fuyouSP.TabIndex = 9
        Me.txt_fuyouSP.Text = "12"
        Me.txt_fuyouSP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_oldman
        '
        Me.txt_oldman.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.txt_oldman.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_oldman.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_oldman.Location = New System.Drawing.Point(74, 274)
        Me.txt_oldman.MaxLength = 1
        Me.txt_oldman.Name = "txt_oldman"
        Me.txt_oldman.Size = New System.Drawing.Size(15, 16)
        Me.txt_oldman.TabIndex = 7
        Me.txt_oldman.Text = "*"
        Me.txt_oldman.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_jyuNone
        '
        Me.txt_jyuNone.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.txt_jyuNone.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_jyuNone.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_jyuNone.Location = New System.Drawing.Point(55, 274)
        Me.txt_jyuNone.MaxLength = 1
        Me.txt_jyuNone.Name = "txt_jyuNone"
        Me.txt_jyuNone.Size = New System.Drawing.Size(15, 16)
        Me.txt_jyuNone.TabIndex = 6
        Me.txt_jyuNone.Text = "*"
        Me.txt_jyuNone.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_jyuValid
        '
        Me.txt_jyuValid.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.txt_jyuValid.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_jyuValid.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_jyuValid.Location = New System.Drawing.Point(38, 274)
        Me.txt_jyuValid.MaxLength = 1
        Me.txt_jyuValid.Name = "txt_jyuValid"
        Me.txt_jyuValid.Size = New System.Drawing.Size(15, 16)
        Me.txt_jyuValid.TabIndex = 5
        Me.txt_jyuValid.Text = "*"
        Me.txt_jyuValid.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_valid
        '
        Me.txt_valid.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.txt_valid.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_valid.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_valid.Location = New System.Drawing.Point(2, 274)
        Me.txt_valid.MaxLength = 1
        Me.txt_valid.Name = "txt_valid"
        Me.txt_valid.Size = New System.Drawing.Size(15, 16)
        Me.txt_valid.TabIndex = 3
        Me.txt_valid.Text = "*"
        Me.txt_valid.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_none
        '
        Me.txt_none.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.txt_none.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_none.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_none.Location = New System.Drawing.Point(20, 274)
        Me.txt_none.MaxLength = 1
        Me.txt_none.Name = "txt_none"
        Me.txt_none.Size = New System.Drawing.Size(15, 16)
        Me.txt_none.TabIndex = 4
        Me.txt_none.Text = "*"
        Me.txt_none.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbl_syakai
        '
        Me.lbl_syakai.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_syakai.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_syakai.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_syakai.Location = New System.Drawing.Point(471, 241)
        Me.lbl_syakai.Name = "lbl_syakai"
        Me.lbl_syakai.Size = New System.Drawing.Size(109, 55)
        Me.lbl_syakai.TabIndex = 126
        Me.lbl_syakai.Text = "内             円"
        '
        'Label77
        '
        Me.Label77.BackColor = System.Drawing.SystemColors.Control
        Me.Label77.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label77.Location = New System.Drawing.Point(482, 214)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(89, 17)
        Me.Label77.TabIndex = 125
        Me.Label77.Text = "等の金額"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label78
        '
        Me.Label78.BackColor = System.Drawing.SystemColors.Control
        Me.Label78.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label78.Location = New System.Drawing.Point(482, 197)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(89, 17)
        Me.Label78.TabIndex = 124
        Me.Label78.Text = "社会保険料"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label79
        '
        Me.Label79.BackColor = System.Drawing.SystemColors.Control
        Me.Label79.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label79.Location = New System.Drawing.Point(471, 187)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(109, 55)
        Me.Label79.TabIndex = 123
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label70
        '
        Me.Label70.BackColor = System.Drawing.SystemColors.Control
        Me.Label70.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label70.Location = New System.Drawing.Point(393, 206)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(78, 16)
        Me.Label70.TabIndex = 122
        Me.Label70.Text = "(本人を除く)"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label66
        '
        Me.Label66.BackColor = System.Drawing.SystemColors.Control
        Me.Label66.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label66.Location = New System.Drawing.Point(393, 190)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(78, 16)
        Me.Label66.TabIndex = 121
        Me.Label66.Text = "障害者の数"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label74
        '
        Me.Label74.BackColor = System.Drawing.SystemColors.Control
        Me.Label74.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label74.Location = New System.Drawing.Point(438, 227)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(12, 11)
        Me.Label74.TabIndex = 118
        Me.Label74.Text = "そ"
        '
        'Label75
        '
        Me.Label75.BackColor = System.Drawing.SystemColors.Control
        Me.Label75.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label75.Location = New System.Drawing.Point(447, 227)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(12, 11)
        Me.Label75.TabIndex = 117
        Me.Label75.Text = "の"
        '
        'Label76
        '
        Me.Label76.BackColor = System.Drawing.SystemColors.Control
        Me.Label76.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label76.Location = New System.Drawing.Point(457, 227)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(12, 11)
        Me.Label76.TabIndex = 119
        Me.Label76.Text = "他"
        '
        'Label73
        '
        Me.Label73.BackColor = System.Drawing.SystemColors.Control
        Me.Label73.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label73.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label73.Location = New System.Drawing.Point(437, 223)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(35, 19)
        Me.Label73.TabIndex = 115
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_syogaiSP
        '
        Me.lbl_syogaiSP.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_syogaiSP.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_syogaiSP.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_syogaiSP.Location = New System.Drawing.Point(414, 242)
        Me.lbl_syogaiSP.Name = "lbl_syogaiSP"
        Me.lbl_syogaiSP.Size = New System.Drawing.Size(23, 53)
        Me.lbl_syogaiSP.TabIndex = 112
        Me.lbl_syogaiSP.Text = "人"
        Me.lbl_syogaiSP.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_syogaiOther
        '
        Me.lbl_syogaiOther.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_syogaiOther.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_syogaiOther.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_syogaiOther.Location = New System.Drawing.Point(438, 242)
        Me.lbl_syogaiOther.Name = "lbl_syogaiOther"
        Me.lbl_syogaiOther.Size = New System.Drawing.Size(33, 53)
        Me.lbl_syogaiOther.TabIndex = 108
        Me.lbl_syogaiOther.Text = "人"
        Me.lbl_syogaiOther.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_syogaiSPin
        '
        Me.lbl_syogaiSPin.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_syogaiSPin.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_syogaiSPin.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_syogaiSPin.Location = New System.Drawing.Point(389, 242)
        Me.lbl_syogaiSPin.Name = "lbl_syogaiSPin"
        Me.lbl_syogaiSPin.Size = New System.Drawing.Size(24, 53)
        Me.lbl_syogaiSPin.TabIndex = 105
        Me.lbl_syogaiSPin.Text = "内"
        '
        'Label71
        '
        Me.Label71.BackColor = System.Drawing.SystemColors.Control
        Me.Label71.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label71.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label71.Location = New System.Drawing.Point(388, 223)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(53, 19)
        Me.Label71.TabIndex = 102
        Me.Label71.Text = "特 別"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label72
        '
        Me.Label72.BackColor = System.Drawing.SystemColors.Control
        Me.Label72.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label72.Location = New System.Drawing.Point(388, 187)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(84, 37)
        Me.Label72.TabIndex = 101
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label62
        '
        Me.Label62.BackColor = System.Drawing.SystemColors.Control
        Me.Label62.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label62.Location = New System.Drawing.Point(102, 214)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(89, 17)
        Me.Label62.TabIndex = 100
        Me.Label62.Text = "控除の額"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label61
        '
        Me.Label61.BackColor = System.Drawing.SystemColors.Control
        Me.Label61.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label61.Location = New System.Drawing.Point(102, 197)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(89, 17)
        Me.Label61.TabIndex = 99
        Me.Label61.Text = "配偶者特別"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_fuyouOtherJyunin
        '
        Me.lbl_fuyouOtherJyunin.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_fuyouOtherJyunin.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_fuyouOtherJyunin.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_fuyouOtherJyunin.Location = New System.Drawing.Point(357, 242)
        Me.lbl_fuyouOtherJyunin.Name = "lbl_fuyouOtherJyunin"
        Me.lbl_fuyouOtherJyunin.Size = New System.Drawing.Size(31, 53)
        Me.lbl_fuyouOtherJyunin.TabIndex = 96
        Me.lbl_fuyouOtherJyunin.Text = "従人"
        Me.lbl_fuyouOtherJyunin.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_fuyouOther
        '
        Me.lbl_fuyouOther.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_fuyouOther.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_fuyouOther.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_fuyouOther.Location = New System.Drawing.Point(332, 242)
        Me.lbl_fuyouOther.Name = "lbl_fuyouOther"
        Me.lbl_fuyouOther.Size = New System.Drawing.Size(24, 53)
        Me.lbl_fuyouOther.TabIndex = 94
        Me.lbl_fuyouOther.Text = "人"
        Me.lbl_fuyouOther.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_fuyouOldJyunin
        '
        Me.lbl_fuyouOldJyunin.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_fuyouOldJyunin.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_fuyouOldJyunin.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_fuyouOldJyunin.Location = New System.Drawing.Point(277, 242)
        Me.lbl_fuyouOldJyunin.Name = "lbl_fuyouOldJyunin"
        Me.lbl_fuyouOldJyunin.Size = New System.Drawing.Size(31, 53)
        Me.lbl_fuyouOldJyunin.TabIndex = 91
        Me.lbl_fuyouOldJyunin.Text = "従人"
        Me.lbl_fuyouOldJyunin.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_fuyouOldSP
        '
        Me.lbl_fuyouOldSP.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_fuyouOldSP.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_fuyouOldSP.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_fuyouOldSP.Location = New System.Drawing.Point(309, 242)
        Me.lbl_fuyouOldSP.Name = "lbl_fuyouOldSP"
        Me.lbl_fuyouOldSP.Size = New System.Drawing.Size(22, 53)
        Me.lbl_fuyouOldSP.TabIndex = 87
        Me.lbl_fuyouOldSP.Text = "人"
        Me.lbl_fuyouOldSP.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_fuyouOldIN
        '
        Me.lbl_fuyouOldIN.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_fuyouOldIN.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_fuyouOldIN.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_fuyouOldIN.Location = New System.Drawing.Point(253, 242)
        Me.lbl_fuyouOldIN.Name = "lbl_fuyouOldIN"
        Me.lbl_fuyouOldIN.Size = New System.Drawing.Size(23, 53)
        Me.lbl_fuyouOldIN.TabIndex = 78
        Me.lbl_fuyouOldIN.Text = "内"
        '
        'lbl_fuyouSPjyunin
        '
        Me.lbl_fuyouSPjyunin.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_fuyouSPjyunin.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_fuyouSPjyunin.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_fuyouSPjyunin.Location = New System.Drawing.Point(222, 242)
        Me.lbl_fuyouSPjyunin.Name = "lbl_fuyouSPjyunin"
        Me.lbl_fuyouSPjyunin.Size = New System.Drawing.Size(30, 53)
        Me.lbl_fuyouSPjyunin.TabIndex = 74
        Me.lbl_fuyouSPjyunin.Text = "従人"
        Me.lbl_fuyouSPjyunin.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_fuyouSP
        '
        Me.lbl_fuyouSP.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_fuyouSP.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_fuyouSP.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_fuyouSP.Location = New System.Drawing.Point(198, 242)
        Me.lbl_fuyouSP.Name = "lbl_fuyouSP"
        Me.lbl_fuyouSP.Size = New System.Drawing.Size(23, 53)
        Me.lbl_fuyouSP.TabIndex = 72
        Me.lbl_fuyouSP.Text = "人"
        Me.lbl_fuyouSP.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_oldMan
        '
        Me.lbl_oldMan.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_oldMan.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_oldMan.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_oldMan.Location = New System.Drawing.Point(72, 242)
        Me.lbl_oldMan.Name = "lbl_oldMan"
        Me.lbl_oldMan.Size = New System.Drawing.Size(17, 53)
        Me.lbl_oldMan.TabIndex = 68
        Me.lbl_oldMan.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_jyuValid
        '
        Me.lbl_jyuValid.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_jyuValid.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_jyuValid.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_jyuValid.Location = New System.Drawing.Point(36, 269)
        Me.lbl_jyuValid.Name = "lbl_jyuValid"
        Me.lbl_jyuValid.Size = New System.Drawing.Size(17, 26)
        Me.lbl_jyuValid.TabIndex = 66
        Me.lbl_jyuValid.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_none
        '
        Me.lbl_none.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_none.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_none.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_none.Location = New System.Drawing.Point(18, 269)
        Me.lbl_none.Name = "lbl_none"
        Me.lbl_none.Size = New System.Drawing.Size(17, 26)
        Me.lbl_none.TabIndex = 64
        Me.lbl_none.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_valid
        '
        Me.lbl_valid.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_valid.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_valid.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_valid.Location = New System.Drawing.Point(0, 269)
        Me.lbl_valid.Name = "lbl_valid"
        Me.lbl_valid.Size = New System.Drawing.Size(17, 26)
        Me.lbl_valid.TabIndex = 62
        Me.lbl_valid.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_jyuNone
        '
        Me.lbl_jyuNone.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_jyuNone.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_jyuNone.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_jyuNone.Location = New System.Drawing.Point(54, 269)
        Me.lbl_jyuNone.Name = "lbl_jyuNone"
        Me.lbl_jyuNone.Size = New System.Drawing.Size(17, 26)
        Me.lbl_jyuNone.TabIndex = 60
        Me.lbl_jyuNone.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.SystemColors.Control
        Me.Label40.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label40.Location = New System.Drawing.Point(207, 205)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(173, 16)
        Me.Label40.TabIndex = 58
        Me.Label40.Text = "(配 偶 者 を 除 く)"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.SystemColors.Control
        Me.Label39.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label39.Location = New System.Drawing.Point(206, 189)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(173, 16)
        Me.Label39.TabIndex = 57
        Me.Label39.Text = "扶 養 親 族 の 数"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.SystemColors.Control
        Me.Label38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label38.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label38.Location = New System.Drawing.Point(331, 223)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(58, 19)
        Me.Label38.TabIndex = 56
        Me.Label38.Text = "その他"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.SystemColors.Control
        Me.Label37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label37.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label37.Location = New System.Drawing.Point(252, 223)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(80, 19)
        Me.Label37.TabIndex = 55
        Me.Label37.Text = "老 人"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.SystemColors.Control
        Me.Label36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label36.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label36.Location = New System.Drawing.Point(197, 223)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(56, 19)
        Me.Label36.TabIndex = 54
        Me.Label36.Text = "特 定"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.SystemColors.Control
        Me.Label35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label35.Location = New System.Drawing.Point(197, 187)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(192, 37)
        Me.Label35.TabIndex = 53
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_haiguKoujyo
        '
        Me.txt_haiguKoujyo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.txt_haiguKoujyo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_haiguKoujyo.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_haiguKoujyo.Location = New System.Drawing.Point(91, 262)
        Me.txt_haiguKoujyo.MaxLength = 6
        Me.txt_haiguKoujyo.Name = "txt_haiguKoujyo"
        Me.txt_haiguKoujyo.Size = New System.Drawing.Size(86, 16)
        Me.txt_haiguKoujyo.TabIndex = 8
        Me.txt_haiguKoujyo.Text = "5,000"
        Me.txt_haiguKoujyo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.SystemColors.Control
        Me.Label34.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label34.Location = New System.Drawing.Point(-1, 222)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(71, 17)
        Me.Label34.TabIndex = 45
        Me.Label34.Text = "有無等"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.SystemColors.Control
        Me.Label33.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label33.Location = New System.Drawing.Point(-1, 205)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(71, 17)
        Me.Label33.TabIndex = 44
        Me.Label33.Text = "配偶者の"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.SystemColors.Control
        Me.Label32.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label32.Location = New System.Drawing.Point(-1, 188)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(71, 17)
        Me.Label32.TabIndex = 43
        Me.Label32.Text = "控除対象"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.SystemColors.Control
        Me.Label31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label31.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label31.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label31.Location = New System.Drawing.Point(71, 212)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(19, 30)
        Me.Label31.TabIndex = 42
        Me.Label31.Text = "老人"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.SystemColors.Control
        Me.Label29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label29.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label29.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label29.Location = New System.Drawing.Point(53, 241)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(19, 28)
        Me.Label29.TabIndex = 40
        Me.Label29.Text = "従無"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.SystemColors.Control
        Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label28.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label28.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label28.Location = New System.Drawing.Point(35, 241)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(19, 28)
        Me.Label28.TabIndex = 39
        Me.Label28.Text = "従有"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.SystemColors.Control
        Me.Label27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label27.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label27.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label27.Location = New System.Drawing.Point(17, 241)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(19, 28)
        Me.Label27.TabIndex = 38
        Me.Label27.Text = "　無"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.SystemColors.Control
        Me.Label25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label25.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label25.Location = New System.Drawing.Point(-1, 241)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(19, 28)
        Me.Label25.TabIndex = 36
        Me.Label25.Text = "　有"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.SystemColors.Control
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label24.Location = New System.Drawing.Point(89, 187)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(109, 55)
        Me.Label24.TabIndex = 35
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.SystemColors.Control
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label21.Location = New System.Drawing.Point(-1, 187)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(91, 55)
        Me.Label21.TabIndex = 32
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.SystemColors.Control
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label15.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.Location = New System.Drawing.Point(361, 133)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(182, 55)
        Me.Label15.TabIndex = 24
        Me.Label15.Text = "円"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.SystemColors.Control
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.Location = New System.Drawing.Point(180, 133)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(182, 55)
        Me.Label13.TabIndex = 23
        Me.Label13.Text = "内                         円"
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.SystemColors.Control
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Location = New System.Drawing.Point(-1, 133)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(182, 55)
        Me.Label14.TabIndex = 22
        Me.Label14.Text = "給 料　・　賞 与"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.SystemColors.Control
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Location = New System.Drawing.Point(723, 106)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(186, 28)
        Me.Label12.TabIndex = 16
        Me.Label12.Text = "源 泉 徴 収 税 額"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.SystemColors.Control
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Location = New System.Drawing.Point(542, 106)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(182, 28)
        Me.Label11.TabIndex = 15
        Me.Label11.Text = "所得控除の額の合計額"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.SystemColors.Control
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(361, 106)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(182, 28)
        Me.Label10.TabIndex = 14
        Me.Label10.Text = "給与所得控除後の金額"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.SystemColors.Control
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Location = New System.Drawing.Point(180, 106)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(182, 28)
        Me.Label9.TabIndex = 13
        Me.Label9.Text = "支　払　金　額"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.SystemColors.Control
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Location = New System.Drawing.Point(-1, 106)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(182, 28)
        Me.Label8.TabIndex = 12
        Me.Label8.Text = "種　　　　別"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Location = New System.Drawing.Point(519, 53)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(110, 28)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "(役職名)"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Location = New System.Drawing.Point(519, 26)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(110, 28)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "(フリガナ)"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Location = New System.Drawing.Point(519, -1)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(110, 28)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "(受給者番号)"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Location = New System.Drawing.Point(496, -1)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(24, 108)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "氏　名"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_haiguKoujyo
        '
        Me.lbl_haiguKoujyo.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_haiguKoujyo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_haiguKoujyo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_haiguKoujyo.Location = New System.Drawing.Point(89, 241)
        Me.lbl_haiguKoujyo.Name = "lbl_haiguKoujyo"
        Me.lbl_haiguKoujyo.Size = New System.Drawing.Size(109, 55)
        Me.lbl_haiguKoujyo.TabIndex = 34
        Me.lbl_haiguKoujyo.Text = "円"
        Me.lbl_haiguKoujyo.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_totalKoujyo
        '
        Me.lbl_totalKoujyo.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_totalKoujyo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_totalKoujyo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_totalKoujyo.Location = New System.Drawing.Point(542, 133)
        Me.lbl_totalKoujyo.Name = "lbl_totalKoujyo"
        Me.lbl_totalKoujyo.Size = New System.Drawing.Size(182, 55)
        Me.lbl_totalKoujyo.TabIndex = 299
        Me.lbl_totalKoujyo.Text = "円"
        Me.lbl_totalKoujyo.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label200
        '
        Me.Label200.BackColor = System.Drawing.SystemColors.Control
        Me.Label200.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label200.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label200.Location = New System.Drawing.Point(718, 133)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(192, 28)
        Me.Label200.TabIndex = 300
        Me.Label200.Text = "円"
        Me.Label200.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_empCode
        '
        Me.lbl_empCode.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_empCode.Location = New System.Drawing.Point(629, 0)
        Me.lbl_empCode.Name = "lbl_empCode"
        Me.lbl_empCode.Size = New System.Drawing.Size(281, 26)
        Me.lbl_empCode.TabIndex = 310
        Me.lbl_empCode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_memo3
        '
        Me.txt_memo3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.txt_memo3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_memo3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_memo3.ImeMode = System.Windows.Forms.ImeMode.On
        Me.txt_memo3.Location = New System.Drawing.Point(-1, 358)
        Me.txt_memo3.MaxLength = 90
        Me.txt_memo3.Name = "txt_memo3"
        Me.txt_memo3.Size = New System.Drawing.Size(581, 19)
        Me.txt_memo3.TabIndex = 27
        Me.txt_memo3.Text = "源泉"
        '
        'cmd_Close
        '
        Me.cmd_Close.Location = New System.Drawing.Point(830, 617)
        Me.cmd_Close.Name = "cmd_Close"
        Me.cmd_Close.Size = New System.Drawing.Size(87, 29)
        Me.cmd_Close.TabIndex = 9998
        Me.cmd_Close.Text = "閉じる"
        Me.cmd_Close.UseVisualStyleBackColor = True
        '
        'cmd_Clear
        '
        Me.cmd_Clear.Location = New System.Drawing.Point(734, 617)
        Me.cmd_Clear.Name = "cmd_Clear"
        Me.cmd_Clear.Size = New System.Drawing.Size(87, 29)
        Me.cmd_Clear.TabIndex = 9997
        Me.cmd_Clear.Text = "クリア"
        Me.cmd_Clear.UseVisualStyleBackColor = True
        '
        'cmd_Write
        '
        Me.cmd_Write.Location = New System.Drawing.Point(637, 617)
        Me.cmd_Write.Name = "cmd_Write"
        Me.cmd_Write.Size = New System.Drawing.Size(87, 29)
        Me.cmd_Write.TabIndex = 9996
        Me.cmd_Write.Text = "書込"
        Me.cmd_Write.UseVisualStyleBackColor = True
        '
        'txt_Year
        '
        Me.txt_Year.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Year.Font = New System.Drawing.Font("ＭＳ ゴシック", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_Year.Location = New System.Drawing.Point(12, 7)
        Me.txt_Year.Name = "txt_Year"
        Me.txt_Year.ReadOnly = True
        Me.txt_Year.Size = New System.Drawing.Size(75, 31)
        Me.txt_Year.TabIndex = 12
        Me.txt_Year.TabStop = False
        Me.txt_Year.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label153
        '
        Me.Label153.BackColor = System.Drawing.SystemColors.Control
        Me.Label153.Location = New System.Drawing.Point(89, 7)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(44, 31)
        Me.Label153.TabIndex = 14
        Me.Label153.Text = "年度"
        Me.Label153.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grp_DML
        '
        Me.grp_DML.Controls.Add(Me.opt_Delete)
        Me.grp_DML.Controls.Add(Me.opt_Input)
        Me.grp_DML.Location = New System.Drawing.Point(227, -3)
        Me.grp_DML.Name = "grp_DML"
        Me.grp_DML.Size = New System.Drawing.Size(146, 45)
        Me.grp_DML.TabIndex = 10000
        Me.grp_DML.TabStop = False
        '
        'opt_Delete
        '
        Me.opt_Delete.AutoSize = True
        Me.opt_Delete.Location = New System.Drawing.Point(74, 16)
        Me.opt_Delete.Margin = New System.Windows.Forms.Padding(4)
        Me.opt_Delete.Name = "opt_Delete"
        Me.opt_Delete.Size = New System.Drawing.Size(58, 20)
        Me.opt_Delete.TabIndex = 1
        Me.opt_Delete.Text = "削除"
        Me.opt_Delete.UseVisualStyleBackColor = True
        '
        'opt_Input
        '
        Me.opt_Input.AutoSize = True
        Me.opt_Input.Checked = True
        Me.opt_Input.Location = New System.Drawing.Point(8, 16)
        Me.opt_Input.Margin = New System.Windows.Forms.Padding(4)
        Me.opt_Input.Name = "opt_Input"
        Me.opt_Input.Size = New System.Drawing.Size(58, 20)
        Me.opt_Input.TabIndex = 0
        Me.opt_Input.TabStop = True
        Me.opt_Input.Text = "入力"
        Me.opt_Input.UseVisualStyleBackColor = True
        '
        'StatusStrip
        '
        Me.StatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsLbl_info})
        Me.StatusStrip.Location = New System.Drawing.Point(0, 651)
        Me.StatusStrip.Name = "StatusStrip"
        Me.StatusStrip.Size = New System.Drawing.Size(934, 22)
        Me.StatusStrip.SizingGrip = False
        Me.StatusStrip.TabIndex = 10001
        Me.StatusStrip.Text = "StatusStrip1"
        '
        'tsLbl_info
        '
        Me.tsLbl_info.Name = "tsLbl_info"
        Me.tsLbl_info.Size = New System.Drawing.Size(0, 17)
        '
        'cmd_zensyoku
        '
        Me.cmd_zensyoku.Location = New System.Drawing.Point(531, 9)
        Me.cmd_zensyoku.Name = "cmd_zensyoku"
        Me.cmd_zensyoku.Size = New System.Drawing.Size(87, 29)
        Me.cmd_zensyoku.TabIndex = 10002
        Me.cmd_zensyoku.Text = "前職"
        Me.cmd_zensyoku.UseVisualStyleBackColor = True
        '
        'txtWareki
        '
        Me.txtWareki.BackColor = System.Drawing.SystemColors.Control
        Me.txtWareki.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtWareki.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtWareki.Location = New System.Drawing.Point(133, 14)
        Me.txtWareki.Margin = New System.Windows.Forms.Padding(4)
        Me.txtWareki.MaxLength = 6
        Me.txtWareki.Name = "txtWareki"
        Me.txtWareki.ReadOnly = True
        Me.txtWareki.Size = New System.Drawing.Size(86, 16)
        Me.txtWareki.TabIndex = 10003
        Me.txtWareki.TabStop = False
        '
        'frm_GensenChosyuHyo_Input
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(934, 673)
        Me.Controls.Add(Me.txtWareki)
        Me.Controls.Add(Me.cmd_zensyoku)
        Me.Controls.Add(Me.StatusStrip)
        Me.Controls.Add(Me.grp_DML)
        Me.Controls.Add(Me.Label153)
        Me.Controls.Add(Me.txt_Year)
        Me.Controls.Add(Me.cmd_Write)
        Me.Controls.Add(Me.cmd_Clear)
        Me.Controls.Add(Me.cmd_Close)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_GensenChosyuHyo_Input"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "源泉徴収票入力"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.grp_DML.ResumeLayout(False)
        Me.grp_DML.PerformLayout()
        Me.StatusStrip.ResumeLayout(False)
        Me.StatusStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
