Partial Class frm_Company
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Company))
        Me.cmd_Close = New System.Windows.Forms.Button()
        Me.cmd_Write = New System.Windows.Forms.Button()
        Me.cmd_Clear = New System.Windows.Forms.Button()
        Me.cmd_Fix = New System.Windows.Forms.Button()
        Me.dgv_Data = New System.Windows.Forms.DataGridView()
        Me.dgv_c_code = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_c_no = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_c_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_c_abbrev = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_c_phone = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_c_postal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_c_address = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_Address2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_c_leader = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_c_bank = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_c_siten = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_c_yokinKind = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_c_kouzaNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_c_kouzaMeigi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_Kousei_Kyuyo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_Kousei_Syouyo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_Kenko_Kyuyo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_Kenko_Syouyo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_Kaigo_Kyuyo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_Kaigo_Syouyo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_Koyohoken = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_Kyuyo_Sikyu1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_Kyuyo_Sikyu2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_Kyuyo_Sikyu3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_Kyuyo_Sikyu4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_Kyuyo_Sikyu5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_Kyuyo_Koujo1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_Kyuyo_Koujo2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_Syouyo_Sikyu1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_Syouyo_Sikyu2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_Syouyo_Sikyu3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_Syouyo_Sikyu4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_Syouyo_Sikyu5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_Syouyo_Koujo1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_Syouyo_Koujo2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_Syouyo_Koujo3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_c_year = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_c_deleteFlg = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.passward = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txt_phone = New System.Windows.Forms.TextBox()
        Me.txt_leader = New System.Windows.Forms.TextBox()
        Me.txt_abbrev = New System.Windows.Forms.TextBox()
        Me.txt_name = New System.Windows.Forms.TextBox()
        Me.txt_address1 = New System.Windows.Forms.TextBox()
        Me.txt_No = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txt_code = New System.Windows.Forms.TextBox()
        Me.opt_Delete = New System.Windows.Forms.RadioButton()
        Me.opt_Update = New System.Windows.Forms.RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txt_kouzaMeigi = New System.Windows.Forms.TextBox()
        Me.pnl_Yokin = New System.Windows.Forms.Panel()
        Me.opt_touza = New System.Windows.Forms.RadioButton()
        Me.opt_Normal = New System.Windows.Forms.RadioButton()
        Me.txt_kouzaNo = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txt_siten = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txt_bank = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.grp_Kouza = New System.Windows.Forms.GroupBox()
        Me.grphoken = New System.Windows.Forms.GroupBox()
        Me.txtKaigoSyouyo = New System.Windows.Forms.TextBox()
        Me.lblKaishaNM = New System.Windows.Forms.Label()
        Me.txtKenkoSyouyo = New System.Windows.Forms.TextBox()
        Me.txtKouseiSyouyo = New System.Windows.Forms.TextBox()
        Me.txtKoyou = New System.Windows.Forms.TextBox()
        Me.txtKaigoKyuyo = New System.Windows.Forms.TextBox()
        Me.txtKenkoKyuyo = New System.Windows.Forms.TextBox()
        Me.txtKouseiKyuyo = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.grpKyuyo = New System.Windows.Forms.GroupBox()
        Me.txtKyuyoKoujo_2 = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.txtKyuyoKoujo_1 = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.txtKyuyoSikyu_5 = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.txtKyuyoSikyu_4 = New System.Windows.Forms.TextBox()
        Me.txtKyuyoSikyu_3 = New System.Windows.Forms.TextBox()
        Me.txtKyuyoSikyu_2 = New System.Windows.Forms.TextBox()
        Me.txtKyuyoSikyu_1 = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtAdress_2 = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.txtSyoriYYYY = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.txtSyoriMM = New System.Windows.Forms.TextBox()
        Me.grpSyouyo = New System.Windows.Forms.GroupBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.txtSyouyoKoujo_3 = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.txtSyouyoKoujo_2 = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.txtSyouyoKoujo_1 = New System.Windows.Forms.TextBox()
        Me.txtSyouyoSikyu_5 = New System.Windows.Forms.TextBox()
        Me.txtSyouyoSikyu_4 = New System.Windows.Forms.TextBox()
        Me.txtSyouyoSikyu_3 = New System.Windows.Forms.TextBox()
        Me.txtSyouyoSikyu_2 = New System.Windows.Forms.TextBox()
        Me.txtSyouyoSikyu_1 = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.txtPassward = New System.Windows.Forms.TextBox()
        Me.grpPass = New System.Windows.Forms.GroupBox()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.guide = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Txt_yubin = New System.Windows.Forms.TextBox()
        Me.txtWareki = New System.Windows.Forms.TextBox()
        CType(Me.dgv_Data, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl_Yokin.SuspendLayout()
        Me.grp_Kouza.SuspendLayout()
        Me.grphoken.SuspendLayout()
        Me.grpKyuyo.SuspendLayout()
        Me.grpSyouyo.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.grpPass.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmd_Close
        '
        Me.cmd_Close.Location = New System.Drawing.Point(728, 637)
        Me.cmd_Close.Name = "cmd_Close"
        Me.cmd_Close.Size = New System.Drawing.Size(77, 29)
        Me.cmd_Close.TabIndex = 120
        Me.cmd_Close.Text = "閉じる"
        Me.cmd_Close.UseVisualStyleBackColor = True
        '
        'cmd_Write
        '
        Me.cmd_Write.Location = New System.Drawing.Point(559, 638)
        Me.cmd_Write.Name = "cmd_Write"
        Me.cmd_Write.Size = New System.Drawing.Size(77, 29)
        Me.cmd_Write.TabIndex = 100
        Me.cmd_Write.Text = "書込"
        Me.cmd_Write.UseVisualStyleBackColor = True
        '
        'cmd_Clear
        '
        Me.cmd_Clear.Location = New System.Drawing.Point(644, 637)
        Me.cmd_Clear.Name = "cmd_Clear"
        Me.cmd_Clear.Size = New System.Drawing.Size(77, 29)
        Me.cmd_Clear.TabIndex = 110
        Me.cmd_Clear.Text = "クリア"
        Me.cmd_Clear.UseVisualStyleBackColor = True
        '
        'cmd_Fix
        '
        Me.cmd_Fix.Location = New System.Drawing.Point(739, 509)
        Me.cmd_Fix.Name = "cmd_Fix"
        Me.cmd_Fix.Size = New System.Drawing.Size(67, 32)
        Me.cmd_Fix.TabIndex = 50
        Me.cmd_Fix.Text = "確定"
        Me.cmd_Fix.UseVisualStyleBackColor = True
        '
        'dgv_Data
        '
        Me.dgv_Data.AllowUserToAddRows = False
        Me.dgv_Data.AllowUserToResizeRows = False
        Me.dgv_Data.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.dgv_c_code, Me.dgv_c_no, Me.dgv_c_name, Me.dgv_c_abbrev, Me.dgv_c_phone, Me.dgv_c_postal, Me.dgv_c_address, Me.dgv_Address2, Me.dgv_c_leader, Me.dgv_c_bank, Me.dgv_c_siten, Me.dgv_c_yokinKind, Me.dgv_c_kouzaNo, Me.dgv_c_kouzaMeigi, Me.dgv_Kousei_Kyuyo, Me.dgv_Kousei_Syouyo, Me.dgv_Kenko_Kyuyo, Me.dgv_Kenko_Syouyo, Me.dgv_Kaigo_Kyuyo, Me.dgv_Kaigo_Syouyo, Me.dgv_Koyohoken, Me.dgv_Kyuyo_Sikyu1, Me.dgv_Kyuyo_Sikyu2, Me.dgv_Kyuyo_Sikyu3, Me.dgv_Kyuyo_Sikyu4, Me.dgv_Kyuyo_Sikyu5, Me.dgv_Kyuyo_Koujo1, Me.dgv_Kyuyo_Koujo2, Me.dgv_Syouyo_Sikyu1, Me.dgv_Syouyo_Sikyu2, Me.dgv_Syouyo_Sikyu3, Me.dgv_Syouyo_Sikyu4, Me.dgv_Syouyo_Sikyu5, Me.dgv_Syouyo_Koujo1, Me.dgv_Syouyo_Koujo2, Me.dgv_Syouyo_Koujo3, Me.dgv_c_year, Me.dgv_c_deleteFlg, Me.passward})
        Me.dgv_Data.Location = New System.Drawing.Point(15, 550)
        Me.dgv_Data.Name = "dgv_Data"
        Me.dgv_Data.ReadOnly = True
        Me.dgv_Data.RowHeadersVisible = False
        Me.dgv_Data.RowTemplate.Height = 21
        Me.dgv_Data.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv_Data.Size = New System.Drawing.Size(790, 82)
        Me.dgv_Data.TabIndex = 1000
        '
        'dgv_c_code
        '
        Me.dgv_c_code.HeaderText = "コード"
        Me.dgv_c_code.Name = "dgv_c_code"
        Me.dgv_c_code.ReadOnly = True
        Me.dgv_c_code.Width = 65
        '
        'dgv_c_no
        '
        Me.dgv_c_no.HeaderText = "社保事業所整理番号"
        Me.dgv_c_no.Name = "dgv_c_no"
        Me.dgv_c_no.ReadOnly = True
        '
        'dgv_c_name
        '
        Me.dgv_c_name.HeaderText = "事業所名称"
        Me.dgv_c_name.Name = "dgv_c_name"
        Me.dgv_c_name.ReadOnly = True
        Me.dgv_c_name.Width = 200
        '
        'dgv_c_abbrev
        '
        Me.dgv_c_abbrev.HeaderText = "事業所略称"
        Me.dgv_c_abbrev.Name = "dgv_c_abbrev"
        Me.dgv_c_abbrev.ReadOnly = True
        Me.dgv_c_abbrev.Width = 125
        '
        'dgv_c_phone
        '
        Me.dgv_c_phone.HeaderText = "電話番号"
        Me.dgv_c_phone.Name = "dgv_c_phone"
        Me.dgv_c_phone.ReadOnly = True
        '
        'dgv_c_postal
        '
        Me.dgv_c_postal.HeaderText = "郵便番号"
        Me.dgv_c_postal.Name = "dgv_c_postal"
        Me.dgv_c_postal.ReadOnly = True
        '
        'dgv_c_address
        '
        Me.dgv_c_address.HeaderText = "事業所住所1"
        Me.dgv_c_address.Name = "dgv_c_address"
        Me.dgv_c_address.ReadOnly = True
        Me.dgv_c_address.Width = 191
        '
        'dgv_Address2
        '
        Me.dgv_Address2.HeaderText = "住所2"
        Me.dgv_Address2.Name = "dgv_Address2"
        Me.dgv_Address2.ReadOnly = True
        '
        'dgv_c_leader
        '
        Me.dgv_c_leader.HeaderText = "代表者氏名"
        Me.dgv_c_leader.Name = "dgv_c_leader"
        Me.dgv_c_leader.ReadOnly = True
        '
        'dgv_c_bank
        '
        Me.dgv_c_bank.HeaderText = "銀行名"
        Me.dgv_c_bank.Name = "dgv_c_bank"
        Me.dgv_c_bank.ReadOnly = True
        '
        'dgv_c_siten
        '
        Me.dgv_c_siten.HeaderText = "支店名"
        Me.dgv_c_siten.Name = "dgv_c_siten"
        Me.dgv_c_siten.ReadOnly = True
        '
        'dgv_c_yokinKind
        '
        Me.dgv_c_yokinKind.HeaderText = "預金種別"
        Me.dgv_c_yokinKind.Name = "dgv_c_yokinKind"
        Me.dgv_c_yokinKind.ReadOnly = True
        '
        'dgv_c_kouzaNo
        '
        Me.dgv_c_kouzaNo.HeaderText = "口座番号"
        Me.dgv_c_kouzaNo.Name = "dgv_c_kouzaNo"
        Me.dgv_c_kouzaNo.ReadOnly = True
        '
        'dgv_c_kouzaMeigi
        '
        Me.dgv_c_kouzaMeigi.HeaderText = "口座名義人"
        Me.dgv_c_kouzaMeigi.Name = "dgv_c_kouzaMeigi"
        Me.dgv_c_kouzaMeigi.ReadOnly = True
        '
        'dgv_Kousei_Kyuyo
        '
        Me.dgv_Kousei_Kyuyo.HeaderText = "厚生年金(給与)"
        Me.dgv_Kousei_Kyuyo.Name = "dgv_Kousei_Kyuyo"
        Me.dgv_Kousei_Kyuyo.ReadOnly = True
        '
        'dgv_Kousei_Syouyo
        '
        Me.dgv_Kousei_Syouyo.HeaderText = "厚生年金(賞与)"
        Me.dgv_Kousei_Syouyo.Name = "dgv_Kousei_Syouyo"
        Me.dgv_Kousei_Syouyo.ReadOnly = True
        '
        'dgv_Kenko_Kyuyo
        '
        Me.dgv_Kenko_Kyuyo.HeaderText = "健康保険(給与)"
        Me.dgv_Kenko_Kyuyo.Name = "dgv_Kenko_Kyuyo"
        Me.dgv_Kenko_Kyuyo.ReadOnly = True
        '
        'dgv_Kenko_Syouyo
        '
        Me.dgv_Kenko_Syouyo.HeaderText = "健康保険(賞与)"
        Me.dgv_Kenko_Syouyo.Name = "dgv_Kenko_Syouyo"
        Me.dgv_Kenko_Syouyo.ReadOnly = True
        '
        'dgv_Kaigo_Kyuyo
        '
        Me.dgv_Kaigo_Kyuyo.HeaderText = "介護保険(給与)"
        Me.dgv_Kaigo_Kyuyo.Name = "dgv_Kaigo_Kyuyo"
        Me.dgv_Kaigo_Kyuyo.ReadOnly = True
        '
        'dgv_Kaigo_Syouyo
        '
        Me.dgv_Kaigo_Syouyo.HeaderText = "介護保険(賞与)"
        Me.dgv_Kaigo_Syouyo.Name = "dgv_Kaigo_Syouyo"
        Me.dgv_Kaigo_Syouyo.ReadOnly = True
        '
        'dgv_Koyohoken
        '
        Me.dgv_Koyohoken.HeaderText = "雇用保険"
        Me.dgv_Koyohoken.Name = "dgv_Koyohoken"
        Me.dgv_Koyohoken.ReadOnly = True
        '
        'dgv_Kyuyo_Sikyu1
        '
        Me.dgv_Kyuyo_Sikyu1.HeaderText = "支給項目1(給与)"
        Me.dgv_Kyuyo_Sikyu1.Name = "dgv_Kyuyo_Sikyu1"
        Me.dgv_Kyuyo_Sikyu1.ReadOnly = True
        '
        'dgv_Kyuyo_Sikyu2
        '
        Me.dgv_Kyuyo_Sikyu2.HeaderText = "支給項目2(給与)"
        Me.dgv_Kyuyo_Sikyu2.Name = "dgv_Kyuyo_Sikyu2"
        Me.dgv_Kyuyo_Sikyu2.ReadOnly = True
        '
        'dgv_Kyuyo_Sikyu3
        '
        Me.dgv_Kyuyo_Sikyu3.HeaderText = "支給項目3(給与)"
        Me.dgv_Kyuyo_Sikyu3.Name = "dgv_Kyuyo_Sikyu3"
        Me.dgv_Kyuyo_Sikyu3.ReadOnly = True
        '
        'dgv_Kyuyo_Sikyu4
        '
        Me.dgv_Kyuyo_Sikyu4.HeaderText = "支給項目4(給与)"
        Me.dgv_Kyuyo_Sikyu4.Name = "dgv_Kyuyo_Sikyu4"
        Me.dgv_Kyuyo_Sikyu4.ReadOnly = True
        '
        'dgv_Kyuyo_Sikyu5
        '
        Me.dgv_Kyuyo_Sikyu5.HeaderText = "支給項目5(給与)"
        Me.dgv_Kyuyo_Sikyu5.Name = "dgv_Kyuyo_Sikyu5"
        Me.dgv_Kyuyo_Sikyu5.ReadOnly = True
        '
        'dgv_Kyuyo_Koujo1
        '
        Me.dgv_Kyuyo_Koujo1.HeaderText = "控除項目1(給与)"
        Me.dgv_Kyuyo_Koujo1.Name = "dgv_Kyuyo_Koujo1"
        Me.dgv_Kyuyo_Koujo1.ReadOnly = True
        '
        'dgv_Kyuyo_Koujo2
        '
        Me.dgv_Kyuyo_Koujo2.HeaderText = "控除項目2(給与)"
        Me.dgv_Kyuyo_Koujo2.Name = "dgv_Kyuyo_Koujo2"
        Me.dgv_Kyuyo_Koujo2.ReadOnly = True
        '
        'dgv_Syouyo_Sikyu1
        '
        Me.dgv_Syouyo_Sikyu1.HeaderText = "支給項目1(賞与)"
        Me.dgv_Syouyo_Sikyu1.Name = "dgv_Syouyo_Sikyu1"
        Me.dgv_Syouyo_Sikyu1.ReadOnly = True
        '
        'dgv_Syouyo_Sikyu2
        '
        Me.dgv_Syouyo_Sikyu2.HeaderText = "支給項目2(賞与)"
        Me.dgv_Syouyo_Sikyu2.Name = "dgv_Syouyo_Sikyu2"
        Me.dgv_Syouyo_Sikyu2.ReadOnly = True
        '
        'dgv_Syouyo_Sikyu3
        '
        Me.dgv_Syouyo_Sikyu3.HeaderText = "支給項目3(賞与)"
        Me.dgv_Syouyo_Sikyu3.Name = "dgv_Syouyo_Sikyu3"
        Me.dgv_Syouyo_Sikyu3.ReadOnly = True
        '
        'dgv_Syouyo_Sikyu4
        '
        Me.dgv_Syouyo_Sikyu4.HeaderText = "支給項目4(賞与)"
        Me.dgv_Syouyo_Sikyu4.Name = "dgv_Syouyo_Sikyu4"
        Me.dgv_Syouyo_Sikyu4.ReadOnly = True
        '
        'dgv_Syouyo_Sikyu5
        '
        Me.dgv_Syouyo_Sikyu5.HeaderText = "支給項目5(賞与)"
        Me.dgv_Syouyo_Sikyu5.Name = "dgv_Syouyo_Sikyu5"
        Me.dgv_Syouyo_Sikyu5.ReadOnly = True
        '
        'dgv_Syouyo_Koujo1
        '
        Me.dgv_Syouyo_Koujo1.HeaderText = "控除項目1(賞与)"
        Me.dgv_Syouyo_Koujo1.Name = "dgv_Syouyo_Koujo1"
        Me.dgv_Syouyo_Koujo1.ReadOnly = True
        '
        'dgv_Syouyo_Koujo2
        '
        Me.dgv_Syouyo_Koujo2.HeaderText = "控除項目2(賞与)"
        Me.dgv_Syouyo_Koujo2.Name = "dgv_Syouyo_Koujo2"
        Me.dgv_Syouyo_Koujo2.ReadOnly = True
        '
        'dgv_Syouyo_Koujo3
        '
        Me.dgv_Syouyo_Koujo3.HeaderText = "控除項目3(賞与)"
        Me.dgv_Syouyo_Koujo3.Name = "dgv_Syouyo_Koujo3"
        Me.dgv_Syouyo_Koujo3.ReadOnly = True
        '
        'dgv_c_year
        '
        Me.dgv_c_year.HeaderText = "処理年度"
        Me.dgv_c_year.Name = "dgv_c_year"
        Me.dgv_c_year.ReadOnly = True
        '
        'dgv_c_deleteFlg
        '
        Me.dgv_c_deleteFlg.HeaderText = "DeleteFlg"
        Me.dgv_c_deleteFlg.Name = "dgv_c_deleteFlg"
        Me.dgv_c_deleteFlg.ReadOnly = True
        Me.dgv_c_deleteFlg.Visible = False
        '
        'passward
        '
        Me.passward.HeaderText = "passward"
        Me.passward.Name = "passward"
        Me.passward.ReadOnly = True
        Me.passward.Visible = False
        '
        'txt_phone
        '
        Me.txt_phone.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_phone.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_phone.Location = New System.Drawing.Point(164, 271)
        Me.txt_phone.Margin = New System.Windows.Forms.Padding(4)
        Me.txt_phone.MaxLength = 14
        Me.txt_phone.Name = "txt_phone"
        Me.txt_phone.Size = New System.Drawing.Size(132, 23)
        Me.txt_phone.TabIndex = 13
        '
        'txt_leader
        '
        Me.txt_leader.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_leader.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_leader.Location = New System.Drawing.Point(164, 243)
        Me.txt_leader.Margin = New System.Windows.Forms.Padding(4)
        Me.txt_leader.MaxLength = 20
        Me.txt_leader.Name = "txt_leader"
        Me.txt_leader.Size = New System.Drawing.Size(166, 23)
        Me.txt_leader.TabIndex = 12
        '
        'txt_abbrev
        '
        Me.txt_abbrev.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_abbrev.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_abbrev.Location = New System.Drawing.Point(164, 215)
        Me.txt_abbrev.Margin = New System.Windows.Forms.Padding(4)
        Me.txt_abbrev.MaxLength = 20
        Me.txt_abbrev.Name = "txt_abbrev"
        Me.txt_abbrev.Size = New System.Drawing.Size(166, 23)
        Me.txt_abbrev.TabIndex = 11
        '
        'txt_name
        '
        Me.txt_name.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_name.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_name.Location = New System.Drawing.Point(164, 186)
        Me.txt_name.Margin = New System.Windows.Forms.Padding(4)
        Me.txt_name.MaxLength = 40
        Me.txt_name.Name = "txt_name"
        Me.txt_name.Size = New System.Drawing.Size(327, 23)
        Me.txt_name.TabIndex = 10
        '
        'txt_address1
        '
        Me.txt_address1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_address1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_address1.Location = New System.Drawing.Point(164, 130)
        Me.txt_address1.Margin = New System.Windows.Forms.Padding(4)
        Me.txt_address1.MaxLength = 40
        Me.txt_address1.Name = "txt_address1"
        Me.txt_address1.Size = New System.Drawing.Size(327, 23)
        Me.txt_address1.TabIndex = 8
        Me.txt_address1.Text = "XXXXXXXXX*XXXXXXXXX*XXXXXXXXX*XXXXXXXXX*"
        '
        'txt_No
        '
        Me.txt_No.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_No.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_No.Location = New System.Drawing.Point(164, 74)
        Me.txt_No.Margin = New System.Windows.Forms.Padding(4)
        Me.txt_No.MaxLength = 20
        Me.txt_No.Name = "txt_No"
        Me.txt_No.Size = New System.Drawing.Size(166, 23)
        Me.txt_No.TabIndex = 6
        Me.txt_No.Text = "XXXXXXXXX*XXXXXXXXX*"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 77)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(156, 17)
        Me.Label2.TabIndex = 43
        Me.Label2.Text = "社保事業所整理番号"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_code
        '
        Me.txt_code.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_code.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_code.Location = New System.Drawing.Point(165, 48)
        Me.txt_code.Margin = New System.Windows.Forms.Padding(4)
        Me.txt_code.MaxLength = 4
        Me.txt_code.Name = "txt_code"
        Me.txt_code.Size = New System.Drawing.Size(40, 23)
        Me.txt_code.TabIndex = 3
        Me.txt_code.Text = "9999"
        Me.txt_code.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'opt_Delete
        '
        Me.opt_Delete.AutoSize = True
        Me.opt_Delete.Location = New System.Drawing.Point(75, 14)
        Me.opt_Delete.Margin = New System.Windows.Forms.Padding(4)
        Me.opt_Delete.Name = "opt_Delete"
        Me.opt_Delete.Size = New System.Drawing.Size(58, 20)
        Me.opt_Delete.TabIndex = 2
        Me.opt_Delete.Text = "削除"
        Me.opt_Delete.UseVisualStyleBackColor = True
        '
        'opt_Update
        '
        Me.opt_Update.AutoSize = True
        Me.opt_Update.Checked = True
        Me.opt_Update.Location = New System.Drawing.Point(12, 14)
        Me.opt_Update.Margin = New System.Windows.Forms.Padding(4)
        Me.opt_Update.Name = "opt_Update"
        Me.opt_Update.Size = New System.Drawing.Size(58, 20)
        Me.opt_Update.TabIndex = 1
        Me.opt_Update.TabStop = True
        Me.opt_Update.Text = "更新"
        Me.opt_Update.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 51)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(106, 17)
        Me.Label1.TabIndex = 78
        Me.Label1.Text = "会社コード"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(12, 105)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(124, 17)
        Me.Label3.TabIndex = 79
        Me.Label3.Text = "事業所郵便番号"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(12, 133)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(138, 17)
        Me.Label4.TabIndex = 80
        Me.Label4.Text = "事業所住所　１"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(12, 189)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(122, 17)
        Me.Label5.TabIndex = 81
        Me.Label5.Text = "事業所名称"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(12, 218)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(122, 17)
        Me.Label7.TabIndex = 83
        Me.Label7.Text = "事業所略称"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(12, 246)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(136, 17)
        Me.Label8.TabIndex = 84
        Me.Label8.Text = "代表者氏名"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(12, 274)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(106, 17)
        Me.Label9.TabIndex = 85
        Me.Label9.Text = "電話番号"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.Location = New System.Drawing.Point(9, 166)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(80, 17)
        Me.Label16.TabIndex = 96
        Me.Label16.Text = "口座名義人"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_kouzaMeigi
        '
        Me.txt_kouzaMeigi.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_kouzaMeigi.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_kouzaMeigi.Location = New System.Drawing.Point(93, 163)
        Me.txt_kouzaMeigi.Margin = New System.Windows.Forms.Padding(4)
        Me.txt_kouzaMeigi.MaxLength = 20
        Me.txt_kouzaMeigi.Name = "txt_kouzaMeigi"
        Me.txt_kouzaMeigi.Size = New System.Drawing.Size(153, 23)
        Me.txt_kouzaMeigi.TabIndex = 19
        '
        'pnl_Yokin
        '
        Me.pnl_Yokin.Controls.Add(Me.opt_touza)
        Me.pnl_Yokin.Controls.Add(Me.opt_Normal)
        Me.pnl_Yokin.Location = New System.Drawing.Point(93, 101)
        Me.pnl_Yokin.Margin = New System.Windows.Forms.Padding(4)
        Me.pnl_Yokin.Name = "pnl_Yokin"
        Me.pnl_Yokin.Size = New System.Drawing.Size(131, 25)
        Me.pnl_Yokin.TabIndex = 16
        '
        'opt_touza
        '
        Me.opt_touza.AutoSize = True
        Me.opt_touza.Location = New System.Drawing.Point(74, 4)
        Me.opt_touza.Margin = New System.Windows.Forms.Padding(4)
        Me.opt_touza.Name = "opt_touza"
        Me.opt_touza.Size = New System.Drawing.Size(58, 20)
        Me.opt_touza.TabIndex = 17
        Me.opt_touza.Text = "当座"
        Me.opt_touza.UseVisualStyleBackColor = True
        '
        'opt_Normal
        '
        Me.opt_Normal.AutoSize = True
        Me.opt_Normal.Checked = True
        Me.opt_Normal.Location = New System.Drawing.Point(4, 4)
        Me.opt_Normal.Margin = New System.Windows.Forms.Padding(4)
        Me.opt_Normal.Name = "opt_Normal"
        Me.opt_Normal.Size = New System.Drawing.Size(58, 20)
        Me.opt_Normal.TabIndex = 16
        Me.opt_Normal.TabStop = True
        Me.opt_Normal.Text = "普通"
        Me.opt_Normal.UseVisualStyleBackColor = True
        '
        'txt_kouzaNo
        '
        Me.txt_kouzaNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_kouzaNo.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_kouzaNo.Location = New System.Drawing.Point(93, 132)
        Me.txt_kouzaNo.Margin = New System.Windows.Forms.Padding(4)
        Me.txt_kouzaNo.MaxLength = 10
        Me.txt_kouzaNo.Name = "txt_kouzaNo"
        Me.txt_kouzaNo.Size = New System.Drawing.Size(62, 23)
        Me.txt_kouzaNo.TabIndex = 18
        Me.txt_kouzaNo.Text = "1234567"
        Me.txt_kouzaNo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.Location = New System.Drawing.Point(9, 135)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(80, 17)
        Me.Label11.TabIndex = 91
        Me.Label11.Text = "口座番号"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.Location = New System.Drawing.Point(9, 105)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(80, 17)
        Me.Label12.TabIndex = 90
        Me.Label12.Text = "預金種別"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_siten
        '
        Me.txt_siten.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_siten.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_siten.Location = New System.Drawing.Point(93, 70)
        Me.txt_siten.Margin = New System.Windows.Forms.Padding(4)
        Me.txt_siten.MaxLength = 30
        Me.txt_siten.Name = "txt_siten"
        Me.txt_siten.Size = New System.Drawing.Size(201, 23)
        Me.txt_siten.TabIndex = 15
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.Location = New System.Drawing.Point(9, 73)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(58, 17)
        Me.Label13.TabIndex = 88
        Me.Label13.Text = "支店名"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_bank
        '
        Me.txt_bank.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_bank.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_bank.Location = New System.Drawing.Point(93, 39)
        Me.txt_bank.Margin = New System.Windows.Forms.Padding(4)
        Me.txt_bank.MaxLength = 30
        Me.txt_bank.Name = "txt_bank"
        Me.txt_bank.Size = New System.Drawing.Size(201, 23)
        Me.txt_bank.TabIndex = 14
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.Location = New System.Drawing.Point(9, 42)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(58, 17)
        Me.Label14.TabIndex = 86
        Me.Label14.Text = "銀行名"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'grp_Kouza
        '
        Me.grp_Kouza.Controls.Add(Me.txt_siten)
        Me.grp_Kouza.Controls.Add(Me.Label14)
        Me.grp_Kouza.Controls.Add(Me.Label16)
        Me.grp_Kouza.Controls.Add(Me.txt_bank)
        Me.grp_Kouza.Controls.Add(Me.txt_kouzaMeigi)
        Me.grp_Kouza.Controls.Add(Me.Label13)
        Me.grp_Kouza.Controls.Add(Me.Label12)
        Me.grp_Kouza.Controls.Add(Me.pnl_Yokin)
        Me.grp_Kouza.Controls.Add(Me.Label11)
        Me.grp_Kouza.Controls.Add(Me.txt_kouzaNo)
        Me.grp_Kouza.Location = New System.Drawing.Point(494, 18)
        Me.grp_Kouza.Name = "grp_Kouza"
        Me.grp_Kouza.Size = New System.Drawing.Size(318, 197)
        Me.grp_Kouza.TabIndex = 14
        Me.grp_Kouza.TabStop = False
        Me.grp_Kouza.Text = "取引口座"
        '
        'grphoken
        '
        Me.grphoken.Controls.Add(Me.txtKaigoSyouyo)
        Me.grphoken.Controls.Add(Me.lblKaishaNM)
        Me.grphoken.Controls.Add(Me.txtKenkoSyouyo)
        Me.grphoken.Controls.Add(Me.txtKouseiSyouyo)
        Me.grphoken.Controls.Add(Me.txtKoyou)
        Me.grphoken.Controls.Add(Me.txtKaigoKyuyo)
        Me.grphoken.Controls.Add(Me.txtKenkoKyuyo)
        Me.grphoken.Controls.Add(Me.txtKouseiKyuyo)
        Me.grphoken.Controls.Add(Me.Label19)
        Me.grphoken.Controls.Add(Me.Label18)
        Me.grphoken.Controls.Add(Me.Label17)
        Me.grphoken.Controls.Add(Me.Label15)
        Me.grphoken.Controls.Add(Me.Label10)
        Me.grphoken.Controls.Add(Me.Label6)
        Me.grphoken.Location = New System.Drawing.Point(401, 219)
        Me.grphoken.Name = "grphoken"
        Me.grphoken.Size = New System.Drawing.Size(411, 103)
        Me.grphoken.TabIndex = 20
        Me.grphoken.TabStop = False
        Me.grphoken.Text = "保険料率(個人負担分)"
        '
        'txtKaigoSyouyo
        '
        Me.txtKaigoSyouyo.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKaigoSyouyo.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtKaigoSyouyo.Location = New System.Drawing.Point(224, 73)
        Me.txtKaigoSyouyo.MaxLength = 7
        Me.txtKaigoSyouyo.Name = "txtKaigoSyouyo"
        Me.txtKaigoSyouyo.Size = New System.Drawing.Size(69, 23)
        Me.txtKaigoSyouyo.TabIndex = 25
        Me.txtKaigoSyouyo.Text = "999.999"
        Me.txtKaigoSyouyo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblKaishaNM
        '
        Me.lblKaishaNM.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblKaishaNM.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaishaNM.Location = New System.Drawing.Point(302, 73)
        Me.lblKaishaNM.Name = "lblKaishaNM"
        Me.lblKaishaNM.Size = New System.Drawing.Size(106, 23)
        Me.lblKaishaNM.TabIndex = 1002
        Me.lblKaishaNM.Text = "単位： /1000"
        Me.lblKaishaNM.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtKenkoSyouyo
        '
        Me.txtKenkoSyouyo.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKenkoSyouyo.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtKenkoSyouyo.Location = New System.Drawing.Point(147, 73)
        Me.txtKenkoSyouyo.MaxLength = 7
        Me.txtKenkoSyouyo.Name = "txtKenkoSyouyo"
        Me.txtKenkoSyouyo.Size = New System.Drawing.Size(65, 23)
        Me.txtKenkoSyouyo.TabIndex = 23
        Me.txtKenkoSyouyo.Text = "999.999"
        Me.txtKenkoSyouyo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtKouseiSyouyo
        '
        Me.txtKouseiSyouyo.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKouseiSyouyo.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtKouseiSyouyo.Location = New System.Drawing.Point(69, 73)
        Me.txtKouseiSyouyo.MaxLength = 7
        Me.txtKouseiSyouyo.Name = "txtKouseiSyouyo"
        Me.txtKouseiSyouyo.Size = New System.Drawing.Size(70, 23)
        Me.txtKouseiSyouyo.TabIndex = 21
        Me.txtKouseiSyouyo.Text = "999.999"
        Me.txtKouseiSyouyo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtKoyou
        '
        Me.txtKoyou.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKoyou.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtKoyou.Location = New System.Drawing.Point(302, 44)
        Me.txtKoyou.MaxLength = 7
        Me.txtKoyou.Name = "txtKoyou"
        Me.txtKoyou.Size = New System.Drawing.Size(70, 23)
        Me.txtKoyou.TabIndex = 26
        Me.txtKoyou.Text = "999.999"
        Me.txtKoyou.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtKaigoKyuyo
        '
        Me.txtKaigoKyuyo.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKaigoKyuyo.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtKaigoKyuyo.Location = New System.Drawing.Point(224, 44)
        Me.txtKaigoKyuyo.MaxLength = 7
        Me.txtKaigoKyuyo.Name = "txtKaigoKyuyo"
        Me.txtKaigoKyuyo.Size = New System.Drawing.Size(67, 23)
        Me.txtKaigoKyuyo.TabIndex = 24
        Me.txtKaigoKyuyo.Text = "999.999"
        Me.txtKaigoKyuyo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtKenkoKyuyo
        '
        Me.txtKenkoKyuyo.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKenkoKyuyo.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtKenkoKyuyo.Location = New System.Drawing.Point(147, 44)
        Me.txtKenkoKyuyo.MaxLength = 7
        Me.txtKenkoKyuyo.Name = "txtKenkoKyuyo"
        Me.txtKenkoKyuyo.Size = New System.Drawing.Size(65, 23)
        Me.txtKenkoKyuyo.TabIndex = 22
        Me.txtKenkoKyuyo.Text = "999.999"
        Me.txtKenkoKyuyo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtKouseiKyuyo
        '
        Me.txtKouseiKyuyo.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKouseiKyuyo.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtKouseiKyuyo.Location = New System.Drawing.Point(69, 44)
        Me.txtKouseiKyuyo.MaxLength = 7
        Me.txtKouseiKyuyo.Name = "txtKouseiKyuyo"
        Me.txtKouseiKyuyo.Size = New System.Drawing.Size(70, 23)
        Me.txtKouseiKyuyo.TabIndex = 20
        Me.txtKouseiKyuyo.Text = "999.999"
        Me.txtKouseiKyuyo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.Location = New System.Drawing.Point(300, 19)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(72, 16)
        Me.Label19.TabIndex = 5
        Me.Label19.Text = "雇用保険"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.Location = New System.Drawing.Point(221, 19)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(72, 16)
        Me.Label18.TabIndex = 4
        Me.Label18.Text = "介護保険"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.Location = New System.Drawing.Point(144, 19)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(72, 16)
        Me.Label17.TabIndex = 3
        Me.Label17.Text = "健康保険"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.Location = New System.Drawing.Point(67, 19)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(72, 16)
        Me.Label15.TabIndex = 2
        Me.Label15.Text = "厚生年金"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(13, 76)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(40, 16)
        Me.Label10.TabIndex = 1
        Me.Label10.Text = "賞与"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(13, 44)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(40, 16)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "給与"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'grpKyuyo
        '
        Me.grpKyuyo.Controls.Add(Me.txtKyuyoKoujo_2)
        Me.grpKyuyo.Controls.Add(Me.Label28)
        Me.grpKyuyo.Controls.Add(Me.txtKyuyoKoujo_1)
        Me.grpKyuyo.Controls.Add(Me.Label26)
        Me.grpKyuyo.Controls.Add(Me.txtKyuyoSikyu_5)
        Me.grpKyuyo.Controls.Add(Me.Label25)
        Me.grpKyuyo.Controls.Add(Me.txtKyuyoSikyu_4)
        Me.grpKyuyo.Controls.Add(Me.txtKyuyoSikyu_3)
        Me.grpKyuyo.Controls.Add(Me.txtKyuyoSikyu_2)
        Me.grpKyuyo.Controls.Add(Me.txtKyuyoSikyu_1)
        Me.grpKyuyo.Controls.Add(Me.Label24)
        Me.grpKyuyo.Controls.Add(Me.Label23)
        Me.grpKyuyo.Controls.Add(Me.Label22)
        Me.grpKyuyo.Controls.Add(Me.Label21)
        Me.grpKyuyo.Location = New System.Drawing.Point(15, 328)
        Me.grpKyuyo.Name = "grpKyuyo"
        Me.grpKyuyo.Size = New System.Drawing.Size(381, 177)
        Me.grpKyuyo.TabIndex = 27
        Me.grpKyuyo.TabStop = False
        Me.grpKyuyo.Text = "支給・控除項目(給　与)"
        '
        'txtKyuyoKoujo_2
        '
        Me.txtKyuyoKoujo_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKyuyoKoujo_2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKyuyoKoujo_2.Location = New System.Drawing.Point(272, 60)
        Me.txtKyuyoKoujo_2.Margin = New System.Windows.Forms.Padding(4)
        Me.txtKyuyoKoujo_2.MaxLength = 12
        Me.txtKyuyoKoujo_2.Name = "txtKyuyoKoujo_2"
        Me.txtKyuyoKoujo_2.Size = New System.Drawing.Size(106, 23)
        Me.txtKyuyoKoujo_2.TabIndex = 33
        Me.txtKyuyoKoujo_2.Text = "XXXXXXXXX*XX"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label28.Location = New System.Drawing.Point(256, 65)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(24, 16)
        Me.Label28.TabIndex = 105
        Me.Label28.Text = "2."
        '
        'txtKyuyoKoujo_1
        '
        Me.txtKyuyoKoujo_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKyuyoKoujo_1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKyuyoKoujo_1.Location = New System.Drawing.Point(272, 33)
        Me.txtKyuyoKoujo_1.Margin = New System.Windows.Forms.Padding(4)
        Me.txtKyuyoKoujo_1.MaxLength = 12
        Me.txtKyuyoKoujo_1.Name = "txtKyuyoKoujo_1"
        Me.txtKyuyoKoujo_1.Size = New System.Drawing.Size(106, 23)
        Me.txtKyuyoKoujo_1.TabIndex = 32
        Me.txtKyuyoKoujo_1.Text = "XXXXXXXXX*XX"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label26.Location = New System.Drawing.Point(192, 36)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(88, 16)
        Me.Label26.TabIndex = 103
        Me.Label26.Text = "控除項目1."
        '
        'txtKyuyoSikyu_5
        '
        Me.txtKyuyoSikyu_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKyuyoSikyu_5.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKyuyoSikyu_5.Location = New System.Drawing.Point(88, 143)
        Me.txtKyuyoSikyu_5.Margin = New System.Windows.Forms.Padding(4)
        Me.txtKyuyoSikyu_5.MaxLength = 12
        Me.txtKyuyoSikyu_5.Name = "txtKyuyoSikyu_5"
        Me.txtKyuyoSikyu_5.Size = New System.Drawing.Size(102, 23)
        Me.txtKyuyoSikyu_5.TabIndex = 31
        Me.txtKyuyoSikyu_5.Text = "XXXXXXXXX*XX"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label25.Location = New System.Drawing.Point(71, 147)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(24, 16)
        Me.Label25.TabIndex = 101
        Me.Label25.Text = "5."
        '
        'txtKyuyoSikyu_4
        '
        Me.txtKyuyoSikyu_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKyuyoSikyu_4.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKyuyoSikyu_4.Location = New System.Drawing.Point(88, 116)
        Me.txtKyuyoSikyu_4.Margin = New System.Windows.Forms.Padding(4)
        Me.txtKyuyoSikyu_4.MaxLength = 12
        Me.txtKyuyoSikyu_4.Name = "txtKyuyoSikyu_4"
        Me.txtKyuyoSikyu_4.Size = New System.Drawing.Size(102, 23)
        Me.txtKyuyoSikyu_4.TabIndex = 30
        Me.txtKyuyoSikyu_4.Text = "XXXXXXXXX*XX"
        '
        'txtKyuyoSikyu_3
        '
        Me.txtKyuyoSikyu_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKyuyoSikyu_3.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKyuyoSikyu_3.Location = New System.Drawing.Point(88, 88)
        Me.txtKyuyoSikyu_3.Margin = New System.Windows.Forms.Padding(4)
        Me.txtKyuyoSikyu_3.MaxLength = 12
        Me.txtKyuyoSikyu_3.Name = "txtKyuyoSikyu_3"
        Me.txtKyuyoSikyu_3.Size = New System.Drawing.Size(102, 23)
        Me.txtKyuyoSikyu_3.TabIndex = 29
        Me.txtKyuyoSikyu_3.Text = "XXXXXXXXX*XX"
        '
        'txtKyuyoSikyu_2
        '
        Me.txtKyuyoSikyu_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKyuyoSikyu_2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKyuyoSikyu_2.Location = New System.Drawing.Point(88, 61)
        Me.txtKyuyoSikyu_2.Margin = New System.Windows.Forms.Padding(4)
        Me.txtKyuyoSikyu_2.MaxLength = 12
        Me.txtKyuyoSikyu_2.Name = "txtKyuyoSikyu_2"
        Me.txtKyuyoSikyu_2.Size = New System.Drawing.Size(102, 23)
        Me.txtKyuyoSikyu_2.TabIndex = 28
        Me.txtKyuyoSikyu_2.Text = "XXXXXXXXX*XX"
        '
        'txtKyuyoSikyu_1
        '
        Me.txtKyuyoSikyu_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKyuyoSikyu_1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKyuyoSikyu_1.Location = New System.Drawing.Point(88, 34)
        Me.txtKyuyoSikyu_1.Margin = New System.Windows.Forms.Padding(4)
        Me.txtKyuyoSikyu_1.MaxLength = 12
        Me.txtKyuyoSikyu_1.Name = "txtKyuyoSikyu_1"
        Me.txtKyuyoSikyu_1.Size = New System.Drawing.Size(102, 23)
        Me.txtKyuyoSikyu_1.TabIndex = 27
        Me.txtKyuyoSikyu_1.Text = "XXXXXXXXX*XX"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label24.Location = New System.Drawing.Point(71, 120)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(24, 16)
        Me.Label24.TabIndex = 3
        Me.Label24.Text = "4."
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label23.Location = New System.Drawing.Point(71, 93)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(24, 16)
        Me.Label23.TabIndex = 2
        Me.Label23.Text = "3."
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label22.Location = New System.Drawing.Point(71, 65)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(24, 16)
        Me.Label22.TabIndex = 1
        Me.Label22.Text = "2."
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label21.Location = New System.Drawing.Point(7, 36)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(88, 16)
        Me.Label21.TabIndex = 0
        Me.Label21.Text = "支給項目1."
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label20.Location = New System.Drawing.Point(12, 161)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(124, 17)
        Me.Label20.TabIndex = 102
        Me.Label20.Text = "            ２"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtAdress_2
        '
        Me.txtAdress_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtAdress_2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtAdress_2.Location = New System.Drawing.Point(164, 158)
        Me.txtAdress_2.Margin = New System.Windows.Forms.Padding(4)
        Me.txtAdress_2.MaxLength = 40
        Me.txtAdress_2.Name = "txtAdress_2"
        Me.txtAdress_2.Size = New System.Drawing.Size(327, 23)
        Me.txtAdress_2.TabIndex = 9
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label29.Location = New System.Drawing.Point(228, 51)
        Me.Label29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(96, 17)
        Me.Label29.TabIndex = 104
        Me.Label29.Text = "処理年月"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSyoriYYYY
        '
        Me.txtSyoriYYYY.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSyoriYYYY.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSyoriYYYY.Location = New System.Drawing.Point(299, 48)
        Me.txtSyoriYYYY.Margin = New System.Windows.Forms.Padding(4)
        Me.txtSyoriYYYY.MaxLength = 4
        Me.txtSyoriYYYY.Name = "txtSyoriYYYY"
        Me.txtSyoriYYYY.Size = New System.Drawing.Size(47, 23)
        Me.txtSyoriYYYY.TabIndex = 4
        Me.txtSyoriYYYY.Text = "9999"
        Me.txtSyoriYYYY.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(349, 52)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(16, 16)
        Me.Label30.TabIndex = 106
        Me.Label30.Text = "/"
        '
        'txtSyoriMM
        '
        Me.txtSyoriMM.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSyoriMM.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSyoriMM.Location = New System.Drawing.Point(364, 48)
        Me.txtSyoriMM.Margin = New System.Windows.Forms.Padding(4)
        Me.txtSyoriMM.MaxLength = 2
        Me.txtSyoriMM.Name = "txtSyoriMM"
        Me.txtSyoriMM.Size = New System.Drawing.Size(28, 23)
        Me.txtSyoriMM.TabIndex = 5
        Me.txtSyoriMM.Text = "99"
        Me.txtSyoriMM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'grpSyouyo
        '
        Me.grpSyouyo.Controls.Add(Me.Label39)
        Me.grpSyouyo.Controls.Add(Me.Label31)
        Me.grpSyouyo.Controls.Add(Me.Label34)
        Me.grpSyouyo.Controls.Add(Me.Label32)
        Me.grpSyouyo.Controls.Add(Me.txtSyouyoKoujo_3)
        Me.grpSyouyo.Controls.Add(Me.Label35)
        Me.grpSyouyo.Controls.Add(Me.txtSyouyoKoujo_2)
        Me.grpSyouyo.Controls.Add(Me.Label36)
        Me.grpSyouyo.Controls.Add(Me.Label37)
        Me.grpSyouyo.Controls.Add(Me.Label38)
        Me.grpSyouyo.Controls.Add(Me.txtSyouyoKoujo_1)
        Me.grpSyouyo.Controls.Add(Me.txtSyouyoSikyu_5)
        Me.grpSyouyo.Controls.Add(Me.txtSyouyoSikyu_4)
        Me.grpSyouyo.Controls.Add(Me.txtSyouyoSikyu_3)
        Me.grpSyouyo.Controls.Add(Me.txtSyouyoSikyu_2)
        Me.grpSyouyo.Controls.Add(Me.txtSyouyoSikyu_1)
        Me.grpSyouyo.Location = New System.Drawing.Point(402, 328)
        Me.grpSyouyo.Name = "grpSyouyo"
        Me.grpSyouyo.Size = New System.Drawing.Size(410, 177)
        Me.grpSyouyo.TabIndex = 35
        Me.grpSyouyo.TabStop = False
        Me.grpSyouyo.Text = "支給・控除項目(賞　与)"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label39.Location = New System.Drawing.Point(209, 37)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(88, 16)
        Me.Label39.TabIndex = 107
        Me.Label39.Text = "控除項目1."
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label31.Location = New System.Drawing.Point(271, 91)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(24, 16)
        Me.Label31.TabIndex = 109
        Me.Label31.Text = "3."
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label34.Location = New System.Drawing.Point(73, 147)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(24, 16)
        Me.Label34.TabIndex = 111
        Me.Label34.Text = "5."
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label32.Location = New System.Drawing.Point(272, 63)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(24, 16)
        Me.Label32.TabIndex = 108
        Me.Label32.Text = "2."
        '
        'txtSyouyoKoujo_3
        '
        Me.txtSyouyoKoujo_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSyouyoKoujo_3.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSyouyoKoujo_3.Location = New System.Drawing.Point(298, 86)
        Me.txtSyouyoKoujo_3.Margin = New System.Windows.Forms.Padding(4)
        Me.txtSyouyoKoujo_3.MaxLength = 12
        Me.txtSyouyoKoujo_3.Name = "txtSyouyoKoujo_3"
        Me.txtSyouyoKoujo_3.Size = New System.Drawing.Size(102, 23)
        Me.txtSyouyoKoujo_3.TabIndex = 42
        Me.txtSyouyoKoujo_3.Text = "XXXXXXXXX*XX"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label35.Location = New System.Drawing.Point(72, 120)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(24, 16)
        Me.Label35.TabIndex = 110
        Me.Label35.Text = "4."
        '
        'txtSyouyoKoujo_2
        '
        Me.txtSyouyoKoujo_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSyouyoKoujo_2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSyouyoKoujo_2.Location = New System.Drawing.Point(298, 60)
        Me.txtSyouyoKoujo_2.Margin = New System.Windows.Forms.Padding(4)
        Me.txtSyouyoKoujo_2.MaxLength = 12
        Me.txtSyouyoKoujo_2.Name = "txtSyouyoKoujo_2"
        Me.txtSyouyoKoujo_2.Size = New System.Drawing.Size(102, 23)
        Me.txtSyouyoKoujo_2.TabIndex = 41
        Me.txtSyouyoKoujo_2.Text = "XXXXXXXXX*XX"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label36.Location = New System.Drawing.Point(72, 93)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(24, 16)
        Me.Label36.TabIndex = 109
        Me.Label36.Text = "3."
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label37.Location = New System.Drawing.Point(72, 64)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(24, 16)
        Me.Label37.TabIndex = 108
        Me.Label37.Text = "2."
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label38.Location = New System.Drawing.Point(9, 36)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(88, 16)
        Me.Label38.TabIndex = 107
        Me.Label38.Text = "支給項目1."
        '
        'txtSyouyoKoujo_1
        '
        Me.txtSyouyoKoujo_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSyouyoKoujo_1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSyouyoKoujo_1.Location = New System.Drawing.Point(298, 33)
        Me.txtSyouyoKoujo_1.Margin = New System.Windows.Forms.Padding(4)
        Me.txtSyouyoKoujo_1.MaxLength = 12
        Me.txtSyouyoKoujo_1.Name = "txtSyouyoKoujo_1"
        Me.txtSyouyoKoujo_1.Size = New System.Drawing.Size(102, 23)
        Me.txtSyouyoKoujo_1.TabIndex = 40
        Me.txtSyouyoKoujo_1.Text = "XXXXXXXXX*XX"
        '
        'txtSyouyoSikyu_5
        '
        Me.txtSyouyoSikyu_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSyouyoSikyu_5.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSyouyoSikyu_5.Location = New System.Drawing.Point(99, 143)
        Me.txtSyouyoSikyu_5.Margin = New System.Windows.Forms.Padding(4)
        Me.txtSyouyoSikyu_5.MaxLength = 12
        Me.txtSyouyoSikyu_5.Name = "txtSyouyoSikyu_5"
        Me.txtSyouyoSikyu_5.Size = New System.Drawing.Size(109, 23)
        Me.txtSyouyoSikyu_5.TabIndex = 39
        Me.txtSyouyoSikyu_5.Text = "XXXXXXXXX*XX"
        '
        'txtSyouyoSikyu_4
        '
        Me.txtSyouyoSikyu_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSyouyoSikyu_4.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSyouyoSikyu_4.Location = New System.Drawing.Point(99, 116)
        Me.txtSyouyoSikyu_4.Margin = New System.Windows.Forms.Padding(4)
        Me.txtSyouyoSikyu_4.MaxLength = 12
        Me.txtSyouyoSikyu_4.Name = "txtSyouyoSikyu_4"
        Me.txtSyouyoSikyu_4.Size = New System.Drawing.Size(109, 23)
        Me.txtSyouyoSikyu_4.TabIndex = 38
        Me.txtSyouyoSikyu_4.Text = "XXXXXXXXX*XX"
        '
        'txtSyouyoSikyu_3
        '
        Me.txtSyouyoSikyu_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSyouyoSikyu_3.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSyouyoSikyu_3.Location = New System.Drawing.Point(99, 88)
        Me.txtSyouyoSikyu_3.Margin = New System.Windows.Forms.Padding(4)
        Me.txtSyouyoSikyu_3.MaxLength = 12
        Me.txtSyouyoSikyu_3.Name = "txtSyouyoSikyu_3"
        Me.txtSyouyoSikyu_3.Size = New System.Drawing.Size(109, 23)
        Me.txtSyouyoSikyu_3.TabIndex = 37
        Me.txtSyouyoSikyu_3.Text = "XXXXXXXXX*XX"
        '
        'txtSyouyoSikyu_2
        '
        Me.txtSyouyoSikyu_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSyouyoSikyu_2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSyouyoSikyu_2.Location = New System.Drawing.Point(99, 60)
        Me.txtSyouyoSikyu_2.Margin = New System.Windows.Forms.Padding(4)
        Me.txtSyouyoSikyu_2.MaxLength = 12
        Me.txtSyouyoSikyu_2.Name = "txtSyouyoSikyu_2"
        Me.txtSyouyoSikyu_2.Size = New System.Drawing.Size(109, 23)
        Me.txtSyouyoSikyu_2.TabIndex = 36
        Me.txtSyouyoSikyu_2.Text = "XXXXXXXXX*XX"
        '
        'txtSyouyoSikyu_1
        '
        Me.txtSyouyoSikyu_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSyouyoSikyu_1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSyouyoSikyu_1.Location = New System.Drawing.Point(99, 33)
        Me.txtSyouyoSikyu_1.Margin = New System.Windows.Forms.Padding(4)
        Me.txtSyouyoSikyu_1.MaxLength = 12
        Me.txtSyouyoSikyu_1.Name = "txtSyouyoSikyu_1"
        Me.txtSyouyoSikyu_1.Size = New System.Drawing.Size(109, 23)
        Me.txtSyouyoSikyu_1.TabIndex = 35
        Me.txtSyouyoSikyu_1.Text = "XXXXXXXXX*XX"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.opt_Update)
        Me.GroupBox1.Controls.Add(Me.opt_Delete)
        Me.GroupBox1.Location = New System.Drawing.Point(19, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(153, 41)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label27.Location = New System.Drawing.Point(15, 16)
        Me.Label27.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(122, 17)
        Me.Label27.TabIndex = 1001
        Me.Label27.Text = "パスワード"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPassward
        '
        Me.txtPassward.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtPassward.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtPassward.Location = New System.Drawing.Point(107, 12)
        Me.txtPassward.Margin = New System.Windows.Forms.Padding(4)
        Me.txtPassward.MaxLength = 6
        Me.txtPassward.Name = "txtPassward"
        Me.txtPassward.Size = New System.Drawing.Size(132, 23)
        Me.txtPassward.TabIndex = 43
        '
        'grpPass
        '
        Me.grpPass.Controls.Add(Me.txtPassward)
        Me.grpPass.Controls.Add(Me.Label27)
        Me.grpPass.Location = New System.Drawing.Point(16, 505)
        Me.grpPass.Name = "grpPass"
        Me.grpPass.Size = New System.Drawing.Size(259, 39)
        Me.grpPass.TabIndex = 43
        Me.grpPass.TabStop = False
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.guide})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 673)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(824, 22)
        Me.StatusStrip1.TabIndex = 1001
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'guide
        '
        Me.guide.Name = "guide"
        Me.guide.Size = New System.Drawing.Size(117, 17)
        Me.guide.Text = "ToolStripStatusLabel1"
        '
        'Txt_yubin
        '
        Me.Txt_yubin.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Txt_yubin.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Txt_yubin.Location = New System.Drawing.Point(165, 102)
        Me.Txt_yubin.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_yubin.MaxLength = 8
        Me.Txt_yubin.Name = "Txt_yubin"
        Me.Txt_yubin.Size = New System.Drawing.Size(80, 23)
        Me.Txt_yubin.TabIndex = 7
        Me.Txt_yubin.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtWareki
        '
        Me.txtWareki.BackColor = System.Drawing.SystemColors.Control
        Me.txtWareki.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtWareki.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtWareki.Location = New System.Drawing.Point(294, 22)
        Me.txtWareki.Margin = New System.Windows.Forms.Padding(4)
        Me.txtWareki.MaxLength = 6
        Me.txtWareki.Name = "txtWareki"
        Me.txtWareki.ReadOnly = True
        Me.txtWareki.Size = New System.Drawing.Size(86, 16)
        Me.txtWareki.TabIndex = 1002
        Me.txtWareki.TabStop = False
        '
        'frm_Company
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(824, 695)
        Me.Controls.Add(Me.txtWareki)
        Me.Controls.Add(Me.Txt_yubin)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.grpPass)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.grpSyouyo)
        Me.Controls.Add(Me.txtSyoriMM)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.txtSyoriYYYY)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.txtAdress_2)
        Me.Controls.Add(Me.grpKyuyo)
        Me.Controls.Add(Me.grphoken)
        Me.Controls.Add(Me.grp_Kouza)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmd_Close)
        Me.Controls.Add(Me.cmd_Write)
        Me.Controls.Add(Me.cmd_Clear)
        Me.Controls.Add(Me.cmd_Fix)
        Me.Controls.Add(Me.dgv_Data)
        Me.Controls.Add(Me.txt_phone)
        Me.Controls.Add(Me.txt_leader)
        Me.Controls.Add(Me.txt_abbrev)
        Me.Controls.Add(Me.txt_name)
        Me.Controls.Add(Me.txt_address1)
        Me.Controls.Add(Me.txt_No)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txt_code)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_Company"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "事業所情報入力"
        CType(Me.dgv_Data, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl_Yokin.ResumeLayout(False)
        Me.pnl_Yokin.PerformLayout()
        Me.grp_Kouza.ResumeLayout(False)
        Me.grp_Kouza.PerformLayout()
        Me.grphoken.ResumeLayout(False)
        Me.grphoken.PerformLayout()
        Me.grpKyuyo.ResumeLayout(False)
        Me.grpKyuyo.PerformLayout()
        Me.grpSyouyo.ResumeLayout(False)
        Me.grpSyouyo.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.grpPass.ResumeLayout(False)
        Me.grpPass.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
