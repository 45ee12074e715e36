Partial Class frm_Employee
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Employee))
        Me.opt_Update = New System.Windows.Forms.RadioButton()
        Me.opt_Delete = New System.Windows.Forms.RadioButton()
        Me.dgv_Data = New System.Windows.Forms.DataGridView()
        Me.dgv_C_no = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_C_Name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_C_furigana = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_C_buka = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_C_Yaku = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_c_postal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_c_address1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_c_address2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_c_gender = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_c_birth = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_c_bank = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_c_siten = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_c_yokin = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_c_kouza = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_c_syakai = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_c_housyu = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_c_kaigo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_c_koyou = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_c_fuyou = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_c_gensen = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_c_rousai = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_c_koyou_kbn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_c_6month = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_c_Not6month = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_c_taisyoku = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_C_kazei = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txt_siten = New System.Windows.Forms.TextBox()
        Me.txt_bank = New System.Windows.Forms.TextBox()
        Me.cmd_Fix = New System.Windows.Forms.Button()
        Me.cmd_Clear = New System.Windows.Forms.Button()
        Me.opt_touza = New System.Windows.Forms.RadioButton()
        Me.opt_Normal = New System.Windows.Forms.RadioButton()
        Me.cmd_Close = New System.Windows.Forms.Button()
        Me.cmd_Write = New System.Windows.Forms.Button()
        Me.grp_Kojin = New System.Windows.Forms.GroupBox()
        Me.cmd_Select = New System.Windows.Forms.Button()
        Me.txt_Birth = New System.Windows.Forms.TextBox()
        Me.txt_Postal = New System.Windows.Forms.TextBox()
        Me.opt_Male = New System.Windows.Forms.RadioButton()
        Me.opt_Female = New System.Windows.Forms.RadioButton()
        Me.txt_No = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txt_address2 = New System.Windows.Forms.TextBox()
        Me.txt_address1 = New System.Windows.Forms.TextBox()
        Me.txt_Yaku = New System.Windows.Forms.TextBox()
        Me.txt_buka = New System.Windows.Forms.TextBox()
        Me.txt_furigana = New System.Windows.Forms.TextBox()
        Me.txt_Name = New System.Windows.Forms.TextBox()
        Me.grp_Furikomi = New System.Windows.Forms.GroupBox()
        Me.txt_Kouza = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.grp_Hoken = New System.Windows.Forms.GroupBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.cmb_KoyouKubun = New System.Windows.Forms.ComboBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.cmb_RousaiKubun = New System.Windows.Forms.ComboBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.cmb_Koyou = New System.Windows.Forms.ComboBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.cmb_Syakai = New System.Windows.Forms.ComboBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.txt_Housyu = New System.Windows.Forms.TextBox()
        Me.cmb_Kaigo = New System.Windows.Forms.ComboBox()
        Me.cmb_Gensen = New System.Windows.Forms.ComboBox()
        Me.txt_Fuyou = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txt_6Month = New System.Windows.Forms.TextBox()
        Me.txt_Not6Month = New System.Windows.Forms.TextBox()
        Me.grpJyumin = New System.Windows.Forms.GroupBox()
        Me.grpTaisyoku = New System.Windows.Forms.GroupBox()
        Me.txt_Taisyoku = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.grp_DML = New System.Windows.Forms.GroupBox()
        Me.grp_Kazei = New System.Windows.Forms.GroupBox()
        Me.txt_Kazei = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.StatusStrip = New System.Windows.Forms.StatusStrip()
        Me.tsLbl_info = New System.Windows.Forms.ToolStripStatusLabel()
        Me.txtWareki = New System.Windows.Forms.TextBox()
        Me.txtWareki2 = New System.Windows.Forms.TextBox()
        CType(Me.dgv_Data, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp_Kojin.SuspendLayout()
        Me.grp_Furikomi.SuspendLayout()
        Me.grp_Hoken.SuspendLayout()
        Me.grpJyumin.SuspendLayout()
        Me.grpTaisyoku.SuspendLayout()
        Me.grp_DML.SuspendLayout()
        Me.grp_Kazei.SuspendLayout()
        Me.StatusStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'opt_Update
        '
        Me.opt_Update.AutoSize = True
        Me.opt_Update.Checked = True
        Me.opt_Update.Location = New System.Drawing.Point(8, 15)
        Me.opt_Update.Margin = New System.Windows.Forms.Padding(4)
        Me.opt_Update.Name = "opt_Update"
        Me.opt_Update.Size = New System.Drawing.Size(58, 20)
        Me.opt_Update.TabIndex = 0
        Me.opt_Update.TabStop = True
        Me.opt_Update.Text = "更新"
        Me.opt_Update.UseVisualStyleBackColor = True
        '
        'opt_Delete
        '
        Me.opt_Delete.AutoSize = True
        Me.opt_Delete.Location = New System.Drawing.Point(74, 15)
        Me.opt_Delete.Margin = New System.Windows.Forms.Padding(4)
        Me.opt_Delete.Name = "opt_Delete"
        Me.opt_Delete.Size = New System.Drawing.Size(58, 20)
        Me.opt_Delete.TabIndex = 1
        Me.opt_Delete.Text = "削除"
        Me.opt_Delete.UseVisualStyleBackColor = True
        '
        'dgv_Data
        '
        Me.dgv_Data.AllowUserToAddRows = False
        Me.dgv_Data.AllowUserToDeleteRows = False
        Me.dgv_Data.AllowUserToResizeRows = False
        Me.dgv_Data.BackgroundColor = System.Drawing.SystemColors.ControlDark
        Me.dgv_Data.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgv_Data.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.dgv_C_no, Me.dgv_C_Name, Me.dgv_C_furigana, Me.dgv_C_buka, Me.dgv_C_Yaku, Me.dgv_c_postal, Me.dgv_c_address1, Me.dgv_c_address2, Me.dgv_c_gender, Me.dgv_c_birth, Me.dgv_c_bank, Me.dgv_c_siten, Me.dgv_c_yokin, Me.dgv_c_kouza, Me.dgv_c_syakai, Me.dgv_c_housyu, Me.dgv_c_kaigo, Me.dgv_c_koyou, Me.dgv_c_fuyou, Me.dgv_c_gensen, Me.dgv_c_rousai, Me.dgv_c_koyou_kbn, Me.dgv_c_6month, Me.dgv_c_Not6month, Me.dgv_c_taisyoku, Me.dgv_C_kazei})
        Me.dgv_Data.Location = New System.Drawing.Point(16, 474)
        Me.dgv_Data.MultiSelect = False
        Me.dgv_Data.Name = "dgv_Data"
        Me.dgv_Data.ReadOnly = True
        Me.dgv_Data.RowHeadersVisible = False
        Me.dgv_Data.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dgv_Data.RowTemplate.Height = 21
        Me.dgv_Data.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv_Data.Size = New System.Drawing.Size(738, 146)
        Me.dgv_Data.TabIndex = 8
        Me.dgv_Data.TabStop = False
        '
        'dgv_C_no
        '
        Me.dgv_C_no.HeaderText = "社員コード"
        Me.dgv_C_no.Name = "dgv_C_no"
        Me.dgv_C_no.ReadOnly = True
        Me.dgv_C_no.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'dgv_C_Name
        '
        Me.dgv_C_Name.HeaderText = "氏名"
        Me.dgv_C_Name.Name = "dgv_C_Name"
        Me.dgv_C_Name.ReadOnly = True
        Me.dgv_C_Name.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.dgv_C_Name.Width = 180
        '
        'dgv_C_furigana
        '
        Me.dgv_C_furigana.HeaderText = "フリガナ"
        Me.dgv_C_furigana.Name = "dgv_C_furigana"
        Me.dgv_C_furigana.ReadOnly = True
        Me.dgv_C_furigana.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.dgv_C_furigana.Width = 180
        '
        'dgv_C_buka
        '
        Me.dgv_C_buka.HeaderText = "所属部課"
        Me.dgv_C_buka.Name = "dgv_C_buka"
        Me.dgv_C_buka.ReadOnly = True
        Me.dgv_C_buka.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.dgv_C_buka.Width = 200
        '
        'dgv_C_Yaku
        '
        Me.dgv_C_Yaku.HeaderText = "役職名"
        Me.dgv_C_Yaku.Name = "dgv_C_Yaku"
        Me.dgv_C_Yaku.ReadOnly = True
        Me.dgv_C_Yaku.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.dgv_C_Yaku.Width = 150
        '
        'dgv_c_postal
        '
        Me.dgv_c_postal.HeaderText = "郵便番号"
        Me.dgv_c_postal.Name = "dgv_c_postal"
        Me.dgv_c_postal.ReadOnly = True
        Me.dgv_c_postal.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.dgv_c_postal.Width = 97
        '
        'dgv_c_address1
        '
        Me.dgv_c_address1.HeaderText = "住所1"
        Me.dgv_c_address1.Name = "dgv_c_address1"
        Me.dgv_c_address1.ReadOnly = True
        Me.dgv_c_address1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.dgv_c_address1.Width = 400
        '
        'dgv_c_address2
        '
        Me.dgv_c_address2.HeaderText = "住所2"
        Me.dgv_c_address2.Name = "dgv_c_address2"
        Me.dgv_c_address2.ReadOnly = True
        Me.dgv_c_address2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.dgv_c_address2.Width = 400
        '
        'dgv_c_gender
        '
        Me.dgv_c_gender.HeaderText = "性別"
        Me.dgv_c_gender.Name = "dgv_c_gender"
        Me.dgv_c_gender.ReadOnly = True
        Me.dgv_c_gender.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.dgv_c_gender.Width = 65
        '
        'dgv_c_birth
        '
        Me.dgv_c_birth.HeaderText = "生年月日"
        Me.dgv_c_birth.Name = "dgv_c_birth"
        Me.dgv_c_birth.ReadOnly = True
        Me.dgv_c_birth.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.dgv_c_birth.Width = 97
        '
        'dgv_c_bank
        '
        Me.dgv_c_bank.HeaderText = "銀行名"
        Me.dgv_c_bank.Name = "dgv_c_bank"
        Me.dgv_c_bank.ReadOnly = True
        Me.dgv_c_bank.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.dgv_c_bank.Width = 300
        '
        'dgv_c_siten
        '
        Me.dgv_c_siten.HeaderText = "支店名"
        Me.dgv_c_siten.Name = "dgv_c_siten"
        Me.dgv_c_siten.ReadOnly = True
        Me.dgv_c_siten.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.dgv_c_siten.Width = 300
        '
        'dgv_c_yokin
        '
        Me.dgv_c_yokin.HeaderText = "預金種別"
        Me.dgv_c_yokin.Name = "dgv_c_yokin"
        Me.dgv_c_yokin.ReadOnly = True
        Me.dgv_c_yokin.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.dgv_c_yokin.Width = 97
        '
        'dgv_c_kouza
        '
        Me.dgv_c_kouza.HeaderText = "口座番号"
        Me.dgv_c_kouza.Name = "dgv_c_kouza"
        Me.dgv_c_kouza.ReadOnly = True
        Me.dgv_c_kouza.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.dgv_c_kouza.Width = 97
        '
        'dgv_c_syakai
        '
        Me.dgv_c_syakai.HeaderText = "社会保険"
        Me.dgv_c_syakai.Name = "dgv_c_syakai"
        Me.dgv_c_syakai.ReadOnly = True
        Me.dgv_c_syakai.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.dgv_c_syakai.Width = 97
        '
        'dgv_c_housyu
        '
        Me.dgv_c_housyu.HeaderText = "標準報酬額"
        Me.dgv_c_housyu.Name = "dgv_c_housyu"
        Me.dgv_c_housyu.ReadOnly = True
        Me.dgv_c_housyu.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.dgv_c_housyu.Width = 113
        '
        'dgv_c_kaigo
        '
        Me.dgv_c_kaigo.HeaderText = "介護保険"
        Me.dgv_c_kaigo.Name = "dgv_c_kaigo"
        Me.dgv_c_kaigo.ReadOnly = True
        Me.dgv_c_kaigo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.dgv_c_kaigo.Width = 97
        '
        'dgv_c_koyou
        '
        Me.dgv_c_koyou.HeaderText = "雇用保険"
        Me.dgv_c_koyou.Name = "dgv_c_koyou"
        Me.dgv_c_koyou.ReadOnly = True
        Me.dgv_c_koyou.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.dgv_c_koyou.Width = 97
        '
        'dgv_c_fuyou
        '
        Me.dgv_c_fuyou.HeaderText = "扶養親族数"
        Me.dgv_c_fuyou.Name = "dgv_c_fuyou"
        Me.dgv_c_fuyou.ReadOnly = True
        Me.dgv_c_fuyou.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.dgv_c_fuyou.Width = 113
        '
        'dgv_c_gensen
        '
        Me.dgv_c_gensen.HeaderText = "源泉種別"
        Me.dgv_c_gensen.Name = "dgv_c_gensen"
        Me.dgv_c_gensen.ReadOnly = True
        Me.dgv_c_gensen.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.dgv_c_gensen.Width = 97
        '
        'dgv_c_rousai
        '
        Me.dgv_c_rousai.HeaderText = "労災保険区分"
        Me.dgv_c_rousai.Name = "dgv_c_rousai"
        Me.dgv_c_rousai.ReadOnly = True
        Me.dgv_c_rousai.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.dgv_c_rousai.Width = 129
        '
        'dgv_c_koyou_kbn
        '
        Me.dgv_c_koyou_kbn.HeaderText = "雇用保険区分"
        Me.dgv_c_koyou_kbn.Name = "dgv_c_koyou_kbn"
        Me.dgv_c_koyou_kbn.ReadOnly = True
        Me.dgv_c_koyou_kbn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.dgv_c_koyou_kbn.Width = 145
        '
        'dgv_c_6month
        '
        Me.dgv_c_6month.HeaderText = "住民税(6月分)"
        Me.dgv_c_6month.Name = "dgv_c_6month"
        Me.dgv_c_6month.ReadOnly = True
        Me.dgv_c_6month.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.dgv_c_6month.Width = 137
        '
        'dgv_c_Not6month
        '
        Me.dgv_c_Not6month.HeaderText = "住民税(6月以外)"
        Me.dgv_c_Not6month.Name = "dgv_c_Not6month"
        Me.dgv_c_Not6month.ReadOnly = True
        Me.dgv_c_Not6month.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.dgv_c_Not6month.Width = 153
        '
        'dgv_c_taisyoku
        '
        Me.dgv_c_taisyoku.HeaderText = "退職年月"
        Me.dgv_c_taisyoku.Name = "dgv_c_taisyoku"
        Me.dgv_c_taisyoku.ReadOnly = True
        Me.dgv_c_taisyoku.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.dgv_c_taisyoku.Width = 97
        '
        'dgv_C_kazei
        '
        Me.dgv_C_kazei.HeaderText = "前月課税対象額"
        Me.dgv_C_kazei.Name = "dgv_C_kazei"
        Me.dgv_C_kazei.ReadOnly = True
        Me.dgv_C_kazei.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.dgv_C_kazei.Width = 120
        '
        'txt_siten
        '
        Me.txt_siten.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txt_siten.Location = New System.Drawing.Point(104, 44)
        Me.txt_siten.Margin = New System.Windows.Forms.Padding(4)
        Me.txt_siten.Name = "txt_siten"
        Me.txt_siten.Size = New System.Drawing.Size(254, 23)
        Me.txt_siten.TabIndex = 1
        Me.txt_siten.Text = "123456789012345678901234567890"
        '
        'txt_bank
        '
        Me.txt_bank.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txt_bank.Location = New System.Drawing.Point(104, 18)
        Me.txt_bank.Margin = New System.Windows.Forms.Padding(4)
        Me.txt_bank.Name = "txt_bank"
        Me.txt_bank.Size = New System.Drawing.Size(254, 23)
        Me.txt_bank.TabIndex = 0
        Me.txt_bank.Text = "123456789012345678901234567890"
        '
        'cmd_Fix
        '
        Me.cmd_Fix.Location = New System.Drawing.Point(667, 442)
        Me.cmd_Fix.Name = "cmd_Fix"
        Me.cmd_Fix.Size = New System.Drawing.Size(87, 29)
        Me.cmd_Fix.TabIndex = 7
        Me.cmd_Fix.Text = "確定"
        Me.cmd_Fix.UseVisualStyleBackColor = True
        '
        'cmd_Clear
        '
        Me.cmd_Clear.Location = New System.Drawing.Point(573, 626)
        Me.cmd_Clear.Name = "cmd_Clear"
        Me.cmd_Clear.Size = New System.Drawing.Size(87, 29)
        Me.cmd_Clear.TabIndex = 10
        Me.cmd_Clear.Text = "クリア"
        Me.cmd_Clear.UseVisualStyleBackColor = True
        '
        'opt_touza
        '
        Me.opt_touza.AutoSize = True
        Me.opt_touza.Location = New System.Drawing.Point(170, 71)
        Me.opt_touza.Margin = New System.Windows.Forms.Padding(4)
        Me.opt_touza.Name = "opt_touza"
        Me.opt_touza.Size = New System.Drawing.Size(58, 20)
        Me.opt_touza.TabIndex = 3
        Me.opt_touza.Text = "当座"
        Me.opt_touza.UseVisualStyleBackColor = True
        '
        'opt_Normal
        '
        Me.opt_Normal.AutoSize = True
        Me.opt_Normal.Checked = True
        Me.opt_Normal.Location = New System.Drawing.Point(104, 71)
        Me.opt_Normal.Margin = New System.Windows.Forms.Padding(4)
        Me.opt_Normal.Name = "opt_Normal"
        Me.opt_Normal.Size = New System.Drawing.Size(58, 20)
        Me.opt_Normal.TabIndex = 2
        Me.opt_Normal.TabStop = True
        Me.opt_Normal.Text = "普通"
        Me.opt_Normal.UseVisualStyleBackColor = True
        '
        'cmd_Close
        '
        Me.cmd_Close.Location = New System.Drawing.Point(667, 626)
        Me.cmd_Close.Name = "cmd_Close"
        Me.cmd_Close.Size = New System.Drawing.Size(87, 29)
        Me.cmd_Close.TabIndex = 11
        Me.cmd_Close.Text = "閉じる"
        Me.cmd_Close.UseVisualStyleBackColor = True
        '
        'cmd_Write
        '
        Me.cmd_Write.Location = New System.Drawing.Point(479, 626)
        Me.cmd_Write.Name = "cmd_Write"
        Me.cmd_Write.Size = New System.Drawing.Size(87, 29)
        Me.cmd_Write.TabIndex = 9
        Me.cmd_Write.Text = "書込"
        Me.cmd_Write.UseVisualStyleBackColor = True
        '
        'grp_Kojin
        '
        Me.grp_Kojin.Controls.Add(Me.txtWareki)
        Me.grp_Kojin.Controls.Add(Me.cmd_Select)
        Me.grp_Kojin.Controls.Add(Me.txt_Birth)
        Me.grp_Kojin.Controls.Add(Me.txt_Postal)
        Me.grp_Kojin.Controls.Add(Me.opt_Male)
        Me.grp_Kojin.Controls.Add(Me.opt_Female)
        Me.grp_Kojin.Controls.Add(Me.txt_No)
        Me.grp_Kojin.Controls.Add(Me.Label9)
        Me.grp_Kojin.Controls.Add(Me.Label8)
        Me.grp_Kojin.Controls.Add(Me.Label7)
        Me.grp_Kojin.Controls.Add(Me.Label6)
        Me.grp_Kojin.Controls.Add(Me.Label5)
        Me.grp_Kojin.Controls.Add(Me.Label11)
        Me.grp_Kojin.Controls.Add(Me.Label4)
        Me.grp_Kojin.Controls.Add(Me.Label3)
        Me.grp_Kojin.Controls.Add(Me.Label2)
        Me.grp_Kojin.Controls.Add(Me.Label1)
        Me.grp_Kojin.Controls.Add(Me.txt_address2)
        Me.grp_Kojin.Controls.Add(Me.txt_address1)
        Me.grp_Kojin.Controls.Add(Me.txt_Yaku)
        Me.grp_Kojin.Controls.Add(Me.txt_buka)
        Me.grp_Kojin.Controls.Add(Me.txt_furigana)
        Me.grp_Kojin.Controls.Add(Me.txt_Name)
        Me.grp_Kojin.Location = New System.Drawing.Point(16, 45)
        Me.grp_Kojin.Name = "grp_Kojin"
        Me.grp_Kojin.Size = New System.Drawing.Size(446, 289)
        Me.grp_Kojin.TabIndex = 1
        Me.grp_Kojin.TabStop = False
        Me.grp_Kojin.Text = "個人情報"
        '
        'cmd_Select
        '
        Me.cmd_Select.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd_Select.Location = New System.Drawing.Point(158, 15)
        Me.cmd_Select.Name = "cmd_Select"
        Me.cmd_Select.Size = New System.Drawing.Size(89, 23)
        Me.cmd_Select.TabIndex = 13
        Me.cmd_Select.Text = "従業員選択"
        Me.cmd_Select.UseVisualStyleBackColor = True
        '
        'txt_Birth
        '
        Me.txt_Birth.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Birth.Location = New System.Drawing.Point(103, 259)
        Me.txt_Birth.Margin = New System.Windows.Forms.Padding(4)
        Me.txt_Birth.Name = "txt_Birth"
        Me.txt_Birth.Size = New System.Drawing.Size(93, 23)
        Me.txt_Birth.TabIndex = 10
        Me.txt_Birth.Text = "1234567890"
        '
        'txt_Postal
        '
        Me.txt_Postal.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Postal.Location = New System.Drawing.Point(104, 151)
        Me.txt_Postal.Margin = New System.Windows.Forms.Padding(4)
        Me.txt_Postal.Name = "txt_Postal"
        Me.txt_Postal.Size = New System.Drawing.Size(93, 23)
        Me.txt_Postal.TabIndex = 5
        Me.txt_Postal.Text = "1234567890"
        '
        'opt_Male
        '
        Me.opt_Male.AutoSize = True
        Me.opt_Male.Checked = True
        Me.opt_Male.Location = New System.Drawing.Point(104, 235)
        Me.opt_Male.Margin = New System.Windows.Forms.Padding(4)
        Me.opt_Male.Name = "opt_Male"
        Me.opt_Male.Size = New System.Drawing.Size(42, 20)
        Me.opt_Male.TabIndex = 8
        Me.opt_Male.TabStop = True
        Me.opt_Male.Text = "男"
        Me.opt_Male.UseVisualStyleBackColor = True
        '
        'opt_Female
        '
        Me.opt_Female.AutoSize = True
        Me.opt_Female.Location = New System.Drawing.Point(154, 235)
        Me.opt_Female.Margin = New System.Windows.Forms.Padding(4)
        Me.opt_Female.Name = "opt_Female"
        Me.opt_Female.Size = New System.Drawing.Size(42, 20)
        Me.opt_Female.TabIndex = 9
        Me.opt_Female.Text = "女"
        Me.opt_Female.UseVisualStyleBackColor = True
        '
        'txt_No
        '
        Me.txt_No.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_No.Location = New System.Drawing.Point(104, 15)
        Me.txt_No.Margin = New System.Windows.Forms.Padding(4)
        Me.txt_No.Name = "txt_No"
        Me.txt_No.Size = New System.Drawing.Size(47, 23)
        Me.txt_No.TabIndex = 0
        Me.txt_No.Text = "1234"
        Me.txt_No.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(9, 259)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(90, 20)
        Me.Label9.TabIndex = 19
        Me.Label9.Text = "生年月日"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(9, 234)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(90, 20)
        Me.Label8.TabIndex = 18
        Me.Label8.Text = "性別"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(9, 208)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(90, 20)
        Me.Label7.TabIndex = 17
        Me.Label7.Text = "住所2"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(9, 180)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(90, 20)
        Me.Label6.TabIndex = 16
        Me.Label6.Text = "住所1"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(9, 154)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(90, 20)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "郵便番号"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(9, 126)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(90, 20)
        Me.Label11.TabIndex = 14
        Me.Label11.Text = "役職名"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(9, 99)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(90, 20)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "所属部課"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(9, 70)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(90, 20)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "ﾌﾘｶﾞﾅ"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(9, 43)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(90, 20)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "氏名"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(9, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(90, 20)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "社員コード"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_address2
        '
        Me.txt_address2.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txt_address2.Location = New System.Drawing.Point(104, 207)
        Me.txt_address2.Margin = New System.Windows.Forms.Padding(4)
        Me.txt_address2.Name = "txt_address2"
        Me.txt_address2.Size = New System.Drawing.Size(330, 23)
        Me.txt_address2.TabIndex = 7
        Me.txt_address2.Text = "1234567890123456789012345678901234567890"
        '
        'txt_address1
        '
        Me.txt_address1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txt_address1.Location = New System.Drawing.Point(104, 179)
        Me.txt_address1.Margin = New System.Windows.Forms.Padding(4)
        Me.txt_address1.Name = "txt_address1"
        Me.txt_address1.Size = New System.Drawing.Size(330, 23)
        Me.txt_address1.TabIndex = 6
        Me.txt_address1.Text = "1234567890123456789012345678901234567890"
        '
        'txt_Yaku
        '
        Me.txt_Yaku.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txt_Yaku.Location = New System.Drawing.Point(104, 123)
        Me.txt_Yaku.Margin = New System.Windows.Forms.Padding(4)
        Me.txt_Yaku.Name = "txt_Yaku"
        Me.txt_Yaku.Size = New System.Drawing.Size(93, 23)
        Me.txt_Yaku.TabIndex = 4
        Me.txt_Yaku.Text = "1234567890"
        '
        'txt_buka
        '
        Me.txt_buka.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txt_buka.Location = New System.Drawing.Point(104, 96)
        Me.txt_buka.Margin = New System.Windows.Forms.Padding(4)
        Me.txt_buka.Name = "txt_buka"
        Me.txt_buka.Size = New System.Drawing.Size(170, 23)
        Me.txt_buka.TabIndex = 3
        Me.txt_buka.Text = "12345678901234567890"
        '
        'txt_furigana
        '
        Me.txt_furigana.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txt_furigana.Location = New System.Drawing.Point(104, 69)
        Me.txt_furigana.Margin = New System.Windows.Forms.Padding(4)
        Me.txt_furigana.Name = "txt_furigana"
        Me.txt_furigana.Size = New System.Drawing.Size(170, 23)
        Me.txt_furigana.TabIndex = 2
        Me.txt_furigana.Text = "12345678901234567890"
        '
        'txt_Name
        '
        Me.txt_Name.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_Name.Location = New System.Drawing.Point(104, 42)
        Me.txt_Name.Margin = New System.Windows.Forms.Padding(4)
        Me.txt_Name.Name = "txt_Name"
        Me.txt_Name.Size = New System.Drawing.Size(170, 23)
        Me.txt_Name.TabIndex = 1
        Me.txt_Name.Text = "12345678901234567890"
        '
        'grp_Furikomi
        '
        Me.grp_Furikomi.Controls.Add(Me.opt_Normal)
        Me.grp_Furikomi.Controls.Add(Me.opt_touza)
        Me.grp_Furikomi.Controls.Add(Me.txt_Kouza)
        Me.grp_Furikomi.Controls.Add(Me.Label23)
        Me.grp_Furikomi.Controls.Add(Me.Label22)
        Me.grp_Furikomi.Controls.Add(Me.Label21)
        Me.grp_Furikomi.Controls.Add(Me.Label17)
        Me.grp_Furikomi.Controls.Add(Me.txt_bank)
        Me.grp_Furikomi.Controls.Add(Me.txt_siten)
        Me.grp_Furikomi.Location = New System.Drawing.Point(16, 339)
        Me.grp_Furikomi.Name = "grp_Furikomi"
        Me.grp_Furikomi.Size = New System.Drawing.Size(446, 128)
        Me.grp_Furikomi.TabIndex = 2
        Me.grp_Furikomi.TabStop = False
        Me.grp_Furikomi.Text = "振込先"
        '
        'txt_Kouza
        '
        Me.txt_Kouza.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Kouza.Location = New System.Drawing.Point(104, 96)
        Me.txt_Kouza.Margin = New System.Windows.Forms.Padding(4)
        Me.txt_Kouza.MaxLength = 7
        Me.txt_Kouza.Name = "txt_Kouza"
        Me.txt_Kouza.Size = New System.Drawing.Size(93, 23)
        Me.txt_Kouza.TabIndex = 4
        Me.txt_Kouza.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(9, 97)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(90, 20)
        Me.Label23.TabIndex = 7
        Me.Label23.Text = "口座番号"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(9, 71)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(90, 20)
        Me.Label22.TabIndex = 6
        Me.Label22.Text = "預金種別"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(9, 44)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(90, 20)
        Me.Label21.TabIndex = 5
        Me.Label21.Text = "支店名"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(9, 19)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(90, 20)
        Me.Label17.TabIndex = 4
        Me.Label17.Text = "銀行名"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'grp_Hoken
        '
        Me.grp_Hoken.Controls.Add(Me.Label13)
        Me.grp_Hoken.Controls.Add(Me.cmb_KoyouKubun)
        Me.grp_Hoken.Controls.Add(Me.Label14)
        Me.grp_Hoken.Controls.Add(Me.cmb_RousaiKubun)
        Me.grp_Hoken.Controls.Add(Me.Label15)
        Me.grp_Hoken.Controls.Add(Me.Label19)
        Me.grp_Hoken.Controls.Add(Me.Label18)
        Me.grp_Hoken.Controls.Add(Me.cmb_Koyou)
        Me.grp_Hoken.Controls.Add(Me.Label20)
        Me.grp_Hoken.Controls.Add(Me.Label16)
        Me.grp_Hoken.Controls.Add(Me.cmb_Syakai)
        Me.grp_Hoken.Controls.Add(Me.Label25)
        Me.grp_Hoken.Controls.Add(Me.txt_Housyu)
        Me.grp_Hoken.Controls.Add(Me.cmb_Kaigo)
        Me.grp_Hoken.Controls.Add(Me.cmb_Gensen)
        Me.grp_Hoken.Controls.Add(Me.txt_Fuyou)
        Me.grp_Hoken.Location = New System.Drawing.Point(468, 45)
        Me.grp_Hoken.Name = "grp_Hoken"
        Me.grp_Hoken.Size = New System.Drawing.Size(286, 247)
        Me.grp_Hoken.TabIndex = 3
        Me.grp_Hoken.TabStop = False
        Me.grp_Hoken.Text = "保険適用"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(7, 213)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(105, 20)
        Me.Label13.TabIndex = 7
        Me.Label13.Text = "雇用保険区分"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmb_KoyouKubun
        '
        Me.cmb_KoyouKubun.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_KoyouKubun.FormattingEnabled = True
        Me.cmb_KoyouKubun.Location = New System.Drawing.Point(126, 211)
        Me.cmb_KoyouKubun.Name = "cmb_KoyouKubun"
        Me.cmb_KoyouKubun.Size = New System.Drawing.Size(154, 24)
        Me.cmb_KoyouKubun.TabIndex = 7
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(7, 185)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(105, 20)
        Me.Label14.TabIndex = 6
        Me.Label14.Text = "労災保険区分"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmb_RousaiKubun
        '
        Me.cmb_RousaiKubun.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_RousaiKubun.FormattingEnabled = True
        Me.cmb_RousaiKubun.Location = New System.Drawing.Point(126, 183)
        Me.cmb_RousaiKubun.Name = "cmb_RousaiKubun"
        Me.cmb_RousaiKubun.Size = New System.Drawing.Size(154, 24)
        Me.cmb_RousaiKubun.TabIndex = 6
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(7, 157)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(90, 20)
        Me.Label15.TabIndex = 5
        Me.Label15.Text = "源泉種別"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(7, 130)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(90, 20)
        Me.Label19.TabIndex = 4
        Me.Label19.Text = "扶養親族数"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(7, 102)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(90, 20)
        Me.Label18.TabIndex = 3
        Me.Label18.Text = "雇用保険"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmb_Koyou
        '
        Me.cmb_Koyou.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_Koyou.FormattingEnabled = True
        Me.cmb_Koyou.Location = New System.Drawing.Point(126, 101)
        Me.cmb_Koyou.Name = "cmb_Koyou"
        Me.cmb_Koyou.Size = New System.Drawing.Size(90, 24)
        Me.cmb_Koyou.TabIndex = 3
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(7, 74)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(90, 20)
        Me.Label20.TabIndex = 2
        Me.Label20.Text = "介護保険"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(7, 47)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(90, 20)
        Me.Label16.TabIndex = 1
        Me.Label16.Text = "標準報酬額"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmb_Syakai
        '
        Me.cmb_Syakai.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_Syakai.FormattingEnabled = True
        Me.cmb_Syakai.Location = New System.Drawing.Point(126, 18)
        Me.cmb_Syakai.Name = "cmb_Syakai"
        Me.cmb_Syakai.Size = New System.Drawing.Size(90, 24)
        Me.cmb_Syakai.TabIndex = 0
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(7, 19)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(90, 20)
        Me.Label25.TabIndex = 0
        Me.Label25.Text = "社会保険"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_Housyu
        '
        Me.txt_Housyu.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Housyu.Location = New System.Drawing.Point(126, 46)
        Me.txt_Housyu.Margin = New System.Windows.Forms.Padding(4)
        Me.txt_Housyu.MaxLength = 7
        Me.txt_Housyu.Name = "txt_Housyu"
        Me.txt_Housyu.Size = New System.Drawing.Size(90, 23)
        Me.txt_Housyu.TabIndex = 1
        Me.txt_Housyu.Text = "1234567"
        Me.txt_Housyu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmb_Kaigo
        '
        Me.cmb_Kaigo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_Kaigo.FormattingEnabled = True
        Me.cmb_Kaigo.Location = New System.Drawing.Point(126, 73)
        Me.cmb_Kaigo.Name = "cmb_Kaigo"
        Me.cmb_Kaigo.Size = New System.Drawing.Size(90, 24)
        Me.cmb_Kaigo.TabIndex = 2
        '
        'cmb_Gensen
        '
        Me.cmb_Gensen.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_Gensen.FormattingEnabled = True
        Me.cmb_Gensen.Location = New System.Drawing.Point(126, 156)
        Me.cmb_Gensen.Name = "cmb_Gensen"
        Me.cmb_Gensen.Size = New System.Drawing.Size(90, 24)
        Me.cmb_Gensen.TabIndex = 5
        '
        'txt_Fuyou
        '
        Me.txt_Fuyou.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Fuyou.Location = New System.Drawing.Point(126, 129)
        Me.txt_Fuyou.Margin = New System.Windows.Forms.Padding(4)
        Me.txt_Fuyou.MaxLength = 2
        Me.txt_Fuyou.Name = "txt_Fuyou"
        Me.txt_Fuyou.Size = New System.Drawing.Size(27, 23)
        Me.txt_Fuyou.TabIndex = 4
        Me.txt_Fuyou.Text = "12"
        Me.txt_Fuyou.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(7, 46)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(90, 20)
        Me.Label10.TabIndex = 3
        Me.Label10.Text = "6月以外"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(7, 19)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(90, 20)
        Me.Label12.TabIndex = 2
        Me.Label12.Text = "6月分"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_6Month
        '
        Me.txt_6Month.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_6Month.Location = New System.Drawing.Point(126, 16)
        Me.txt_6Month.Margin = New System.Windows.Forms.Padding(4)
        Me.txt_6Month.MaxLength = 7
        Me.txt_6Month.Name = "txt_6Month"
        Me.txt_6Month.Size = New System.Drawing.Size(93, 23)
        Me.txt_6Month.TabIndex = 0
        Me.txt_6Month.Text = "1234567"
        Me.txt_6Month.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Not6Month
        '
        Me.txt_Not6Month.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Not6Month.Location = New System.Drawing.Point(126, 43)
        Me.txt_Not6Month.Margin = New System.Windows.Forms.Padding(4)
        Me.txt_Not6Month.MaxLength = 7
        Me.txt_Not6Month.Name = "txt_Not6Month"
        Me.txt_Not6Month.Size = New System.Drawing.Size(93, 23)
        Me.txt_Not6Month.TabIndex = 1
        Me.txt_Not6Month.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'grpJyumin
        '
        Me.grpJyumin.Controls.Add(Me.txt_6Month)
        Me.grpJyumin.Controls.Add(Me.txt_Not6Month)
        Me.grpJyumin.Controls.Add(Me.Label12)
        Me.grpJyumin.Controls.Add(Me.Label10)
        Me.grpJyumin.Location = New System.Drawing.Point(468, 294)
        Me.grpJyumin.Name = "grpJyumin"
        Me.grpJyumin.Size = New System.Drawing.Size(286, 75)
        Me.grpJyumin.TabIndex = 4
        Me.grpJyumin.TabStop = False
        Me.grpJyumin.Text = "住民税"
        '
        'grpTaisyoku
        '
        Me.grpTaisyoku.Controls.Add(Me.txt_Taisyoku)
        Me.grpTaisyoku.Controls.Add(Me.Label24)
        Me.grpTaisyoku.Location = New System.Drawing.Point(468, 399)
        Me.grpTaisyoku.Name = "grpTaisyoku"
        Me.grpTaisyoku.Size = New System.Drawing.Size(286, 38)
        Me.grpTaisyoku.TabIndex = 6
        Me.grpTaisyoku.TabStop = False
        '
        'txt_Taisyoku
        '
        Me.txt_Taisyoku.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Taisyoku.Location = New System.Drawing.Point(126, 11)
        Me.txt_Taisyoku.Margin = New System.Windows.Forms.Padding(4)
        Me.txt_Taisyoku.Name = "txt_Taisyoku"
        Me.txt_Taisyoku.Size = New System.Drawing.Size(93, 23)
        Me.txt_Taisyoku.TabIndex = 22
        Me.txt_Taisyoku.Text = "1234567890"
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(5, 13)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(90, 20)
        Me.Label24.TabIndex = 1
        Me.Label24.Text = "退職日付"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'grp_DML
        '
        Me.grp_DML.Controls.Add(Me.opt_Delete)
        Me.grp_DML.Controls.Add(Me.opt_Update)
        Me.grp_DML.Location = New System.Drawing.Point(16, -3)
        Me.grp_DML.Name = "grp_DML"
        Me.grp_DML.Size = New System.Drawing.Size(146, 42)
        Me.grp_DML.TabIndex = 0
        Me.grp_DML.TabStop = False
        '
        'grp_Kazei
        '
        Me.grp_Kazei.Controls.Add(Me.txt_Kazei)
        Me.grp_Kazei.Controls.Add(Me.Label26)
        Me.grp_Kazei.Location = New System.Drawing.Point(468, 365)
        Me.grp_Kazei.Name = "grp_Kazei"
        Me.grp_Kazei.Size = New System.Drawing.Size(286, 38)
        Me.grp_Kazei.TabIndex = 5
        Me.grp_Kazei.TabStop = False
        '
        'txt_Kazei
        '
        Me.txt_Kazei.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_Kazei.Location = New System.Drawing.Point(126, 11)
        Me.txt_Kazei.Margin = New System.Windows.Forms.Padding(4)
        Me.txt_Kazei.MaxLength = 7
        Me.txt_Kazei.Name = "txt_Kazei"
        Me.txt_Kazei.Size = New System.Drawing.Size(93, 23)
        Me.txt_Kazei.TabIndex = 0
        Me.txt_Kazei.Text = "1234567"
        Me.txt_Kazei.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(5, 13)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(120, 20)
        Me.Label26.TabIndex = 1
        Me.Label26.Text = "前月課税対象額"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StatusStrip
        '
        Me.StatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsLbl_info})
        Me.StatusStrip.Location = New System.Drawing.Point(0, 660)
        Me.StatusStrip.Name = "StatusStrip"
        Me.StatusStrip.Size = New System.Drawing.Size(771, 22)
        Me.StatusStrip.SizingGrip = False
        Me.StatusStrip.TabIndex = 12
        Me.StatusStrip.Text = "StatusStrip1"
        '
        'tsLbl_info
        '
        Me.tsLbl_info.Name = "tsLbl_info"
        Me.tsLbl_info.Size = New System.Drawing.Size(0, 17)
        '
        'txtWareki
        '
        Me.txtWareki.BackColor = System.Drawing.SystemColors.Control
        Me.txtWareki.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtWareki.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtWareki.Location = New System.Drawing.Point(205, 263)
        Me.txtWareki.Margin = New System.Windows.Forms.Padding(4)
        Me.txtWareki.MaxLength = 6
        Me.txtWareki.Name = "txtWareki"
        Me.txtWareki.ReadOnly = True
        Me.txtWareki.Size = New System.Drawing.Size(86, 16)
        Me.txtWareki.TabIndex = 1003
        Me.txtWareki.TabStop = False
        '
        'txtWareki2
        '
        Me.txtWareki2.BackColor = System.Drawing.SystemColors.Control
        Me.txtWareki2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtWareki2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtWareki2.Location = New System.Drawing.Point(578, 444)
        Me.txtWareki2.Margin = New System.Windows.Forms.Padding(4)
        Me.txtWareki2.MaxLength = 6
        Me.txtWareki2.Name = "txtWareki2"
        Me.txtWareki2.ReadOnly = True
        Me.txtWareki2.Size = New System.Drawing.Size(86, 16)
        Me.txtWareki2.TabIndex = 1004
        Me.txtWareki2.TabStop = False
        '
        'frm_Employee
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(771, 682)
        Me.Controls.Add(Me.txtWareki2)
        Me.Controls.Add(Me.StatusStrip)
        Me.Controls.Add(Me.grp_DML)
        Me.Controls.Add(Me.grpJyumin)
        Me.Controls.Add(Me.grp_Hoken)
        Me.Controls.Add(Me.grp_Furikomi)
        Me.Controls.Add(Me.grp_Kojin)
        Me.Controls.Add(Me.cmd_Close)
        Me.Controls.Add(Me.cmd_Write)
        Me.Controls.Add(Me.cmd_Clear)
        Me.Controls.Add(Me.cmd_Fix)
        Me.Controls.Add(Me.dgv_Data)
        Me.Controls.Add(Me.grp_Kazei)
        Me.Controls.Add(Me.grpTaisyoku)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_Employee"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "従業員情報入力"
        CType(Me.dgv_Data, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp_Kojin.ResumeLayout(False)
        Me.grp_Kojin.PerformLayout()
        Me.grp_Furikomi.ResumeLayout(False)
        Me.grp_Furikomi.PerformLayout()
        Me.grp_Hoken.ResumeLayout(False)
        Me.grp_Hoken.PerformLayout()
        Me.grpJyumin.ResumeLayout(False)
        Me.grpJyumin.PerformLayout()
        Me.grpTaisyoku.ResumeLayout(False)
        Me.grpTaisyoku.PerformLayout()
        Me.grp_DML.ResumeLayout(False)
        Me.grp_DML.PerformLayout()
        Me.grp_Kazei.ResumeLayout(False)
        Me.grp_Kazei.PerformLayout()
        Me.StatusStrip.ResumeLayout(False)
        Me.StatusStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
