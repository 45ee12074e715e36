' Sets up and runs an employee data entry form. The constructor loads the combo boxes from
' two-column string tables, caps text lengths and wires every event handler. Load then either
' closes the form or prepares it, depending on m_calledForm. When called from the menu, it reads
' data, shows the first stored employee and offers update or delete options. Other callers lock
' the employee number and get only the input groups chosen by m_showGroup. Closing asks to save or
' discard when Changed is set, and Enter on an option button moves focus to the matching input
' field.
Imports System.Windows.Forms

Imports Library
Imports Library.Common
Imports Library.Message
Imports Report.clsReport

Partial Public Class frm_Employee
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' The combo boxes are bound before AddEventHandler runs. Binding a DataSource can raise
    ''' SelectedValueChanged, and because eveCmB_Change is attached only afterwards, it does not
    ''' fire during construction. m_ctrlArray keeps the input controls in screen order, from the
    ''' employee number through to the retirement date.
    ''' </summary>
    Public Sub New()
                ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

                ' InitializeComponent() 呼び出しの後で初期化を追加します。
        m_ctrlArray = New Object() {txt_No, txt_Name, txt_furigana, txt_buka, txt_Yaku,
                                txt_Postal, txt_address1, txt_address2, txt_Birth,
                                txt_bank, txt_siten, txt_Kouza,
                                cmb_Syakai, txt_Housyu, cmb_Kaigo, cmb_Koyou,
                                txt_Fuyou, cmb_Gensen, cmb_RousaiKubun, cmb_KoyouKubun,
                                txt_6Month, txt_Not6Month, txt_Taisyoku}
                ' コンボボックスのリスト設定
        AddComboBoxItems(cmb_Gensen, strGensenKind_Data)
        ' Each table passed here must be a two-dimensional array with the ID in column 0 and the
        ' display text in column 1, as AddComboBoxItems expects.
        AddComboBoxItems(cmb_Syakai, strSyakaiHoken_Data)
        AddComboBoxItems(cmb_Kaigo, strKaigoHoken_Data)
        AddComboBoxItems(cmb_Koyou, strKoyouHoken_Data)
        AddComboBoxItems(cmb_RousaiKubun, strRousaiKbn_Data)
        AddComboBoxItems(cmb_KoyouKubun, strKoyouKbn_Data)

                ' イベントハンドラ設定
        AddEventHandler()

                ' テキストボックスの最大入力桁数設定
        txt_No.MaxLength = 4
        ' No length cap is set here for txt_Postal, txt_Birth, txt_Housyu, txt_Kazei or
        ' txt_Taisyoku. Their values are handled by the Validated handlers wired in
        ' AddEventHandler.
        txt_Name.MaxLength = 20
        txt_furigana.MaxLength = 20
        txt_buka.MaxLength = 20
        txt_Yaku.MaxLength = 10
        txt_address1.MaxLength = 40
        txt_address2.MaxLength = 40
        txt_bank.MaxLength = 30
        txt_siten.MaxLength = 30
        txt_Kouza.MaxLength = 7
        txt_Fuyou.MaxLength = 2
        txt_6Month.MaxLength = 7
        txt_Not6Month.MaxLength = 7

    End Sub


#Region "初期化関連"

        '************************************************************
        'サブルーチン 名称 : AddEventHandler
        '機能 : イベントハンドラ設定
        '入力 : なし
        '出力 : なし
        '************************************************************
    Private Sub AddEventHandler()
                '------------------------------------------
                'イベントハンドラ設定
                '------------------------------------------
                ' フォームイベント
        AddHandler Load, AddressOf Me.eveForm_Load
        ' These handlers are attached once, from the constructor, so eveForm_Load and eveClosing
        ' each run a single time per Load or close.
        AddHandler FormClosing, AddressOf Me.eveClosing

                ' 登録処理選択オプションイベント
        AddHandler opt_Update.CheckedChanged, AddressOf Me.eveOpt_Checked
        ' Both option buttons share one handler, which must tell them apart by sender.
        AddHandler opt_Delete.CheckedChanged, AddressOf Me.eveOpt_Checked

                ' ボタンイベント
        AddHandler cmd_Fix.Click, AddressOf Me.eveCmd_Click
        ' All five command buttons go to eveCmd_Click, so the button is told apart inside that
        ' handler, not by separate methods.
        AddHandler cmd_Clear.Click, AddressOf Me.eveCmd_Click
        AddHandler cmd_Write.Click, AddressOf Me.eveCmd_Click
        AddHandler cmd_Close.Click, AddressOf Me.eveCmd_Click
        AddHandler cmd_Select.Click, AddressOf Me.eveCmd_Click

                ' オプションEnterキーイベント
        AddHandler opt_Update.KeyDown, AddressOf Me.eve_OptEnterKeyDown
        ' Enter on any of these six option buttons is handled by eve_OptEnterKeyDown below, which
        ' moves focus to the field that follows the option group.
        AddHandler opt_Delete.KeyDown, AddressOf Me.eve_OptEnterKeyDown
        AddHandler opt_Male.KeyDown, AddressOf Me.eve_OptEnterKeyDown
        AddHandler opt_Female.KeyDown, AddressOf Me.eve_OptEnterKeyDown
        AddHandler opt_Normal.KeyDown, AddressOf Me.eve_OptEnterKeyDown
        AddHandler opt_touza.KeyDown, AddressOf Me.eve_OptEnterKeyDown

                ' テキストEnterキーイベント
        AddHandler txt_No.KeyDown, AddressOf Me.eve_TxtEnterKeyDown
        ' The combo boxes in this list share the text box Enter-key handler, so that handler must
        ' accept any Control as sender, not only TextBox.
        AddHandler txt_Name.KeyDown, AddressOf Me.eve_TxtEnterKeyDown
        AddHandler txt_furigana.KeyDown, AddressOf Me.eve_TxtEnterKeyDown
        AddHandler txt_buka.KeyDown, AddressOf Me.eve_TxtEnterKeyDown
        AddHandler txt_Yaku.KeyDown, AddressOf Me.eve_TxtEnterKeyDown
        AddHandler txt_Postal.KeyDown, AddressOf Me.eve_TxtEnterKeyDown
        AddHandler txt_address1.KeyDown, AddressOf Me.eve_TxtEnterKeyDown
        AddHandler txt_address2.KeyDown, AddressOf Me.eve_TxtEnterKeyDown
        AddHandler txt_Birth.KeyDown, AddressOf Me.eve_TxtEnterKeyDown
        AddHandler txt_bank.KeyDown, AddressOf Me.eve_TxtEnterKeyDown
        AddHandler txt_siten.KeyDown, AddressOf Me.eve_TxtEnterKeyDown
        AddHandler txt_Kouza.KeyDown, AddressOf Me.eve_TxtEnterKeyDown
        AddHandler cmb_Syakai.KeyDown, AddressOf Me.eve_TxtEnterKeyDown
        AddHandler txt_Housyu.KeyDown, AddressOf Me.eve_TxtEnterKeyDown
        AddHandler cmb_Kaigo.KeyDown, AddressOf Me.eve_TxtEnterKeyDown
        AddHandler cmb_Koyou.KeyDown, AddressOf Me.eve_TxtEnterKeyDown
        AddHandler txt_Fuyou.KeyDown, AddressOf Me.eve_TxtEnterKeyDown
        AddHandler cmb_Gensen.KeyDown, AddressOf Me.eve_TxtEnterKeyDown
        AddHandler cmb_RousaiKubun.KeyDown, AddressOf Me.eve_TxtEnterKeyDown
        AddHandler cmb_KoyouKubun.KeyDown, AddressOf Me.eve_TxtEnterKeyDown
        AddHandler txt_6Month.KeyDown, AddressOf Me.eve_TxtEnterKeyDown
        AddHandler txt_Not6Month.KeyDown, AddressOf Me.eve_TxtEnterKeyDown
        AddHandler txt_Kazei.KeyDown, AddressOf Me.eve_TxtEnterKeyDown
        AddHandler txt_Taisyoku.KeyDown, AddressOf Me.eve_TxtEnterKeyDown

                ' テキストボックス入力妥当性チェック
        AddHandler txt_No.Validated, AddressOf Me.eveTxt_Valid
        ' Validated fires only after focus has left the box and validation has passed. These six
        ' boxes are the numeric-style fields checked by eveTxt_Valid.
        AddHandler txt_Housyu.Validated, AddressOf Me.eveTxt_Valid
        AddHandler txt_6Month.Validated, AddressOf Me.eveTxt_Valid
        AddHandler txt_Not6Month.Validated, AddressOf Me.eveTxt_Valid
        AddHandler txt_Kazei.Validated, AddressOf Me.eveTxt_Valid
        AddHandler txt_Fuyou.Validated, AddressOf Me.eveTxt_Valid

                ' 選択テキスト全選択
        AddHandler txt_Housyu.Enter, AddressOf Me.eveTxtGotFocus
        ' Selecting the whole text on Enter lets a typed value replace the old amount or count.
        AddHandler txt_6Month.Enter, AddressOf Me.eveTxtGotFocus
        AddHandler txt_Not6Month.Enter, AddressOf Me.eveTxtGotFocus
        AddHandler txt_Kazei.Enter, AddressOf Me.eveTxtGotFocus
        AddHandler txt_Fuyou.Enter, AddressOf Me.eveTxtGotFocus

                ' 選択コンボボックスチェンジイベント
        AddHandler cmb_Syakai.SelectedValueChanged, AddressOf Me.eveCmB_Change
        ' Only the social insurance and withholding combos react to a selection change. The other
        ' four combos carry plain values.
        AddHandler cmb_Gensen.SelectedValueChanged, AddressOf Me.eveCmB_Change

                ' DBDataGrid
        AddHandler dgv_Data.CellDoubleClick, AddressOf Me.eveDgv_DoubleClick


                ' フォーカス喪失イベント
        AddHandler txt_Postal.Validated, AddressOf Me.evePostalTxt_LostFocus
        ' Birth and retirement dates share one date handler, while the postal code gets its own.
        AddHandler txt_Birth.Validated, AddressOf Me.eveDateTxt_LostFocus
        AddHandler txt_Taisyoku.Validated, AddressOf Me.eveDateTxt_LostFocus

    End Sub

        '************************************************************
        'サブルーチン 名称 : AddComboBoxItems
        '機能 : コンボボックスの項目設定を行う
        '入力 : p_objCtrl   :   対象コンボボックス
        '       p_strData   :   設定データ
        '出力 : なし
        '************************************************************
    Private Sub AddComboBoxItems(ByVal p_objCtrl As ComboBox,
                                ByVal p_strData(,) As String)

        ' Builds a two-column DataTable from p_strData and binds it, so the box shows DATA and
        ' SelectedValue returns the ID string of the chosen row.
        Dim dtTable As DataTable
        Dim drRow As DataRow
        Dim lngLoopCnt As Integer

        dtTable = New DataTable
        dtTable.Columns.Add("ID", GetType(System.String))
        dtTable.Columns.Add("DATA", GetType(System.String))

        ' UBound with no rank argument gives the upper bound of the first dimension, so the loop
        ' runs once per row. For example, a 3-by-2 table gives UBound 2 and rows 0, 1 and 2.
        For lngLoopCnt = 0 To UBound(p_strData)
            drRow = dtTable.NewRow
            drRow("ID") = p_strData(lngLoopCnt, 0)
            drRow("DATA") = p_strData(lngLoopCnt, 1)
            dtTable.Rows.Add(drRow)
        Next
        ' AcceptChanges marks the added rows as unchanged, so the table starts with no pending
        ' edits.
        dtTable.AcceptChanges()

        ' DataSource is assigned before DisplayMember and ValueMember. Both members name columns
        ' created above, so a spelling change there must also be made here.
        p_objCtrl.DataSource = dtTable
        p_objCtrl.DisplayMember = "DATA"
        p_objCtrl.ValueMember = "ID"

    End Sub

        '************************************************************
        'サブルーチン 名称 : subInitialize
        '機能 : 各コントロールの初期処理を行う
        '入力 : なし
        '出力 : なし
        '************************************************************
    Private Sub subInitialize()

        ' Only the four listed callers are handled. Any other m_calledForm value skips every case
        ' and goes straight to subShowGroup.
        Select Case m_calledForm
            Case CALLED_FORM.FRM_MENU
                Dim lngLoopCnt As Integer

                ' The screen is cleared first, so if all 50 rows have an empty ID, the form stays
                ' blank.
                subClear()
                ' Scans rows 0 to 49 of m_strData and shows only the first row whose column 0 is
                ' non-empty. m_blnValidKey is then False and subSetMask runs for that record
                ' before the loop exits.
                For lngLoopCnt = 0 To 49
                    If m_strData(lngLoopCnt, 0) <> String.Empty Then
                        subShowData(m_strData(lngLoopCnt, 0))
                        m_blnValidKey = False
                        subSetMask()
                        Exit For
                    End If
                Next
                ' Only the menu caller may edit the employee number and choose between update and
                ' delete.
                txt_No.ReadOnly = False
                grp_DML.Visible = True
                grp_DML.Enabled = True
                opt_Update.Checked = True
                opt_Delete.Checked = False
                grp_Kazei.Enabled = True
            ' The three non-menu callers lock the number, hide the update/delete group and set
            ' m_blnValidKey True. Among them, only FRM_SYOUYO starts with grp_Kazei enabled.
            Case CALLED_FORM.FRM_KYUYO
                txt_No.ReadOnly = True
                m_blnValidKey = True
                grp_DML.Visible = False
                grp_DML.Enabled = False
                opt_Update.Checked = True
                opt_Delete.Checked = False
                grp_Kazei.Enabled = False
            Case CALLED_FORM.FRM_SYOUYO
                txt_No.ReadOnly = True
                m_blnValidKey = True
                grp_DML.Visible = False
                grp_DML.Enabled = False
                opt_Update.Checked = True
                opt_Delete.Checked = False
                grp_Kazei.Enabled = True
            Case CALLED_FORM.FRM_NENCHO
                txt_No.ReadOnly = True
                m_blnValidKey = True
                grp_DML.Visible = False
                grp_DML.Enabled = False
                opt_Update.Checked = True
                opt_Delete.Checked = False
                grp_Kazei.Enabled = False
        End Select

        ' Runs last, so its per-group Enabled settings override the grp_Kazei value set above. For
        ' example, FRM_KYUYO with m_showGroup ALL ends with grp_Kazei enabled again.
        subShowGroup()

    End Sub

        '************************************************************
        'サブルーチン 名称 : subShowGroup
        '機能 : グループ情報の初期表示を行う
        '入力 : なし
        '出力 : なし
        '************************************************************
    Private Sub subShowGroup()

        ' The menu caller always gets every group, whatever m_showGroup held before.
        If m_calledForm = CALLED_FORM.FRM_MENU Then
            m_showGroup = KOJIN_KIND.ALL
        End If

        ' Each case opens only the groups for that kind of edit. KOJIN enables grp_Kazei only for
        ' FRM_SYOUYO and disables grpJyumin only for FRM_NENCHO.
        Select Case m_showGroup

            Case KOJIN_KIND.ALL
                grpTaisyoku.Enabled = True
                grp_Kojin.Enabled = True
                grp_Furikomi.Enabled = True
                grp_Hoken.Enabled = True
                grpJyumin.Enabled = True
                grp_Kazei.Enabled = True
                ' Focus does nothing while the form is not yet visible, which is the case when
                ' this runs from Load. Setting ActiveControl as well makes the option button
                ' current once the form appears.
                opt_Update.Focus()
                Me.ActiveControl = opt_Update
                ' Clear is offered only in the ALL view. Each restricted view below turns it off,
                ' so a partial edit cannot wipe the other groups.
                cmd_Clear.Enabled = True

            ' KOJIN opens only the personal group, plus the taxation and resident-tax groups as
            ' the caller allows, and starts the cursor in the name field with its text selected.
            Case KOJIN_KIND.KOJIN
                If (m_calledForm = CALLED_FORM.FRM_SYOUYO) Then
                    grp_Kazei.Enabled = True
                Else
                    grp_Kazei.Enabled = False
                End If
                If (m_calledForm = CALLED_FORM.FRM_NENCHO) Then
                    grpJyumin.Enabled = False
                Else
                    grpJyumin.Enabled = True
                End If
                grpTaisyoku.Enabled = False
                grp_Kojin.Enabled = True
                grp_Furikomi.Enabled = False
                grp_Hoken.Enabled = False
                cmd_Clear.Enabled = False
                txt_Name.Focus()
                Me.ActiveControl = txt_Name
                txt_Name.SelectAll()

            ' FURIKOMI opens only the bank transfer group and starts in the bank name field.
            Case KOJIN_KIND.FURIKOMI
                grp_Furikomi.Enabled = True
                grp_Hoken.Enabled = False
                grp_Kojin.Enabled = False
                grpJyumin.Enabled = False
                grpTaisyoku.Enabled = False
                grp_Kazei.Enabled = False
                txt_bank.Focus()
                txt_bank.SelectAll()
                cmd_Clear.Enabled = False
                txt_bank.Focus()
                Me.ActiveControl = txt_bank
                txt_bank.SelectAll()
            ' HOKEN opens only the insurance group and starts on the social insurance combo.
            Case KOJIN_KIND.HOKEN
                grp_Hoken.Enabled = True
                grp_Kojin.Enabled = False
                grp_Furikomi.Enabled = False
                grpTaisyoku.Enabled = False
                grp_Kazei.Enabled = False
                grpJyumin.Enabled = False
                cmb_Syakai.Focus()
                cmb_Syakai.Select()
                cmd_Clear.Enabled = False
                cmb_Syakai.Focus()
                Me.ActiveControl = cmb_Syakai
            ' An unknown group falls back to ALL and runs once more. The ALL case does not
            ' recurse, so there is at most one extra call.
            Case Else
                m_showGroup = KOJIN_KIND.ALL
                subShowGroup()
        End Select

    End Sub

#End Region

#Region "イベント処理"


        '************************************************************
        'サブルーチン 名称 : eveForm_Load
        '機能 : フォームロード時のイベントを処理する
        '入力 : sender  :   発生元オブジェクト
        '      : e       :   イベント情報
        '出力 : なし
        '************************************************************
    Private Sub eveForm_Load(ByVal sender As System.Object,
                             ByVal e As System.EventArgs)

        ' m_blnValidKey is reset before the init check, and subInitialize later sets it again
        ' according to the caller.
        m_blnValidKey = False

                '初期化チェック
        If fncInitCheck() = True Then
            ' When the check returns True, the form closes inside Load, and neither the CSV
            ' read nor subInitialize runs.
            Me.Close()
            Return
        End If

                'DBデータグリッドオートリサイズ
        dgv_Data.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.AllCells)

                'Changed（更新フラグ）を初期化
        Me.Changed = False

                '呼出ﾌｫｰﾑがメニュー画面の場合
        If m_calledForm = CALLED_FORM.FRM_MENU Then
                    '職員データＣＳＶ読込
            subReadCSVData()
            ' A file that cannot be read has closed the form.
            If Me.IsDisposed Then Return
        End If

                'コントロール初期設定
        subInitialize()

    End Sub

        '************************************************************
        'サブルーチン 名称 : eveClosing
        '機能 : フォームクロージング時のイベントを処理する
        '入力 : sender  :   発生元オブジェクト
        '       e       :   イベント情報
        '出力 : なし
        '************************************************************
    Private Sub eveClosing(ByVal sender As System.Object,
                           ByVal e As System.Windows.Forms.FormClosingEventArgs)

        ' An error flag suppresses the prompts for one close only. It is reset here, so the next
        ' close asks again as usual.
        If m_blnError = True Then
            m_blnError = False
            Exit Sub
        End If

        ' With unsaved changes, INF0004 offers three answers. Yes writes the data and clears the
        ' screen, No discards, and any other answer cancels the close.
        If Me.Changed = True Then
            Select Case showMessage("INF0004", Me.Text)
                            '書出ＣＳＶ
                Case MsgBoxResult.Yes
                    subWriteCSVData()
                    subWriteCSVData()
                    ' Clearing and resetting Changed before the form actually closes keeps a later
                    ' close from prompting again.
                    subClear()
                    Me.Changed = False
                    '画面を消去
                Case MsgBoxResult.No
                    subClear()
                    Me.Changed = False
                ' Any answer other than Yes or No, such as Cancel, keeps the form open.
                Case Else
                    e.Cancel = True
            End Select
        Else
            ' With no changes, INF0005 asks only for confirmation. Cancel keeps the form open, and
            ' any other answer lets it close.
            If showMessage("INF0005", Me.Text) = vbCancel Then
                e.Cancel = True
            End If
        End If

    End Sub

        '************************************************************
        'サブルーチン 名称 : eve_OptEnterKeyDown
        '機能 : オプションボタンコントロールにてEnterキーが押された場合の
        '       イベントを処理する
        '入力 : sender  :   発生元オブジェクト
        '       e       :   イベント情報
        '出力 : なし
        '************************************************************
    Private Sub eve_OptEnterKeyDown(ByVal sender As System.Object,
                                   ByVal e As System.Windows.Forms.KeyEventArgs)

                'Enter Key 押下
        If Keys.Enter = e.KeyCode Then
            ' Cases are matched on control Name, so sender must be a Control. A control not listed
            ' here still has the key suppressed but keeps its focus.
            Select Case DirectCast(sender, Control).Name
                ' Update and delete share the same focus rule: the number field when it is
                ' enabled, otherwise the name field.
                Case opt_Update.Name
                            '登録を選択した場合
                    If txt_No.Enabled = True Then
                                '職員番号入力項目フォーカス
                        txt_No.Focus()
                        txt_No.SelectAll()
                    Else
                                '職員名入力項目フォーカス
                        txt_Name.Focus()
                        txt_Name.SelectAll()
                    End If
                Case opt_Delete.Name
                            '削除優先を選択した場合
                    If txt_No.Enabled = True Then
                                '職員番号入力項目フォーカス
                        txt_No.Focus()
                        txt_No.SelectAll()
                    Else
                                '職員名入力項目フォーカス
                        txt_Name.Focus()
                        txt_Name.SelectAll()
                    End If
                ' Either gender choice moves on to the birth date field.
                Case opt_Male.Name
                            '生年月日入力項目フォーカス
                    txt_Birth.Focus()
                    txt_Birth.SelectAll()
                Case opt_Female.Name
                            '生年月日入力項目フォーカス
                    txt_Birth.Focus()
                    txt_Birth.SelectAll()
                ' Either account type moves on to the account number field.
                Case opt_Normal.Name
                            '口座番号入力項目フォーカス
                    txt_Kouza.Focus()
                    txt_Kouza.SelectAll()
                Case opt_touza.Name
                            '口座番号入力項目フォーカス
                    txt_Kouza.Focus()
                    txt_Kouza.SelectAll()
            End Select
                    'Enterキーによる音を抑止
            e.SuppressKeyPress = True

                'Esc Key 押下
        ElseIf Keys.Escape = e.KeyCode Then
                    'Escapeキーによる音を抑止
            e.SuppressKeyPress = True
        End If

    End Sub

#End Region

End Class
