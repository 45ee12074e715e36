' Drives a company record form: it decides which input controls are enabled, tidies numeric
' entries when focus leaves a box, moves focus on Enter, and copies a selected grid row into the
' fields. AddEventHandler connects the controls to handlers in this file and elsewhere in the
' class. subClearForm blanks every field, then calls p_Nyuryokumask so that only the company code
' box stays open, and p_dgvInit to set up the grid. Once a code is entered, p_NyuryokuKaijo or
' p_Clear_Kaisha unlock editing, and subSetMask sets the locks again for the current DML mode.
' subGetGridData starts from a cleared form and then fills it by fixed column index. The methods
' share state through the controls' Enabled flags, m_dgvFont and m_CurrentDMLmode.
Imports Library.Common
Imports Library.Message
Imports Library.CommonLibrary

Partial Public Class frm_Company
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rewrites a box's text when focus leaves it. AddEventHandler gives this handler only to the
    ''' seven rate boxes and txt_kouzaNo, so the Select Case on the sender's Name covers every
    ''' caller. Text that fails a check is not rejected; it stays exactly as typed.
    ''' </summary>
    Private Sub txt_Leave(ByVal sender As Object, ByVal e As System.EventArgs)

        Select Case CType(sender, System.Windows.Forms.Control).Name
            ' Every rate case uses the same rule. The text must pass IsNumeric, be below 999.9,
            ' and still parse as a Long once the dot is removed. That last test turns away forms
            ' IsNumeric accepts, such as "1E2" or "1,000". Text that passes is rewritten with
            ' three decimals, so "12.5" becomes "12.500" and "3" becomes "3.000". "999.95" fails
            ' the range test and stays unchanged.
            Case txtKouseiKyuyo.Name
                '数字チェック（小数点も含む）
                If IsNumeric(txtKouseiKyuyo.Text) = True Then
                    Dim result As Long
                    '999.9未満ならば、条件に当てはまる
                    If (CType(txtKouseiKyuyo.Text, Decimal) < 999.9 AndAlso Long.TryParse(txtKouseiKyuyo.Text.Replace(".", ""), result)) Then
                        ' The "##0.000" format rounds to three places, so "1.23456" becomes
                        ' "1.235". A negative value also passes: "-1.5" becomes "-15", which
                        ' parses as a Long, and the box shows "-1.500".
                        txtKouseiKyuyo.Text = String.Format("{0:##0.000}", Convert.ToDecimal(txtKouseiKyuyo.Text))
                    End If
                End If

            ' Same rule as the case above, applied to txtKouseiSyouyo.
            Case txtKouseiSyouyo.Name
                '数字チェック（小数点も含む）
                If IsNumeric(txtKouseiSyouyo.Text) = True Then
                    Dim result As Long
                    '999.9未満ならば、条件に当てはまる
                    If (CType(txtKouseiSyouyo.Text, Decimal) < 999.9 AndAlso Long.TryParse(txtKouseiSyouyo.Text.Replace(".", ""), result)) Then
                        txtKouseiSyouyo.Text = String.Format("{0:##0.000}", Convert.ToDecimal(txtKouseiSyouyo.Text))
                    End If
                End If

            ' Same rule, applied to txtKenkoKyuyo.
            Case txtKenkoKyuyo.Name
                '数字チェック（小数点も含む）
                If IsNumeric(txtKenkoKyuyo.Text) = True Then
                    Dim result As Long
                    '999.9未満ならば、条件に当てはまる
                    If (CType(txtKenkoKyuyo.Text, Decimal) < 999.9 AndAlso Long.TryParse(txtKenkoKyuyo.Text.Replace(".", ""), result)) Then
                        txtKenkoKyuyo.Text = String.Format("{0:##0.000}", Convert.ToDecimal(txtKenkoKyuyo.Text))
                    End If
                End If

            ' Same rule, applied to txtKenkoSyouyo.
            Case txtKenkoSyouyo.Name
                '数字チェック（小数点も含む）
                If IsNumeric(txtKenkoSyouyo.Text) = True Then
                    Dim result As Long
                    '999.9未満ならば、条件に当てはまる
                    If (CType(txtKenkoSyouyo.Text, Decimal) < 999.9 AndAlso Long.TryParse(txtKenkoSyouyo.Text.Replace(".", ""), result)) Then
                        txtKenkoSyouyo.Text = String.Format("{0:##0.000}", Convert.ToDecimal(txtKenkoSyouyo.Text))
                    End If
                End If

            ' Same rule, applied to txtKaigoKyuyo.
            Case txtKaigoKyuyo.Name
                '数字チェック（小数点も含む）
                If IsNumeric(txtKaigoKyuyo.Text) = True Then
                    Dim result As Long
                    '999.9未満ならば、条件に当てはまる
                    If (CType(txtKaigoKyuyo.Text, Decimal) < 999.9 AndAlso Long.TryParse(txtKaigoKyuyo.Text.Replace(".", ""), result)) Then
                        txtKaigoKyuyo.Text = String.Format("{0:##0.000}", Convert.ToDecimal(txtKaigoKyuyo.Text))
                    End If
                End If

            ' Same rule, applied to txtKaigoSyouyo.
            Case txtKaigoSyouyo.Name
                '数字チェック（小数点も含む）
                If IsNumeric(txtKaigoSyouyo.Text) = True Then
                    Dim result As Long
                    '999.9未満ならば、条件に当てはまる
                    If (CType(txtKaigoSyouyo.Text, Decimal) < 999.9 AndAlso Long.TryParse(txtKaigoSyouyo.Text.Replace(".", ""), result)) Then
                        txtKaigoSyouyo.Text = String.Format("{0:##0.000}", Convert.ToDecimal(txtKaigoSyouyo.Text))
                    End If
                End If

            ' Same rule, applied to txtKoyou.
            Case txtKoyou.Name
                '数字チェック（小数点も含む）
                If IsNumeric(txtKoyou.Text) = True Then
                    Dim result As Long
                    '999.9未満ならば、条件に当てはまる
                    If (CType(txtKoyou.Text, Decimal) < 999.9 AndAlso Long.TryParse(txtKoyou.Text.Replace(".", ""), result)) Then
                        txtKoyou.Text = String.Format("{0:##0.000}", Convert.ToDecimal(txtKoyou.Text))
                    End If
                End If

            ' Numeric account number text is zero-padded to seven digits, so "123" becomes
            ' "0000123". Non-numeric text leaves the handler at once and is kept as typed.
            Case txt_kouzaNo.Name
                If Not IsNumeric(txt_kouzaNo.Text) Then Exit Sub

                Dim curValue, resultOrg As Decimal
                Dim result As Long
                curValue = CDec(txt_kouzaNo.Text)
                If (txt_kouzaNo.Text <> "") Then
                    If Not Decimal.TryParse(CStr(curValue), resultOrg) Then Exit Sub
                End If
                ' If LenB of the text is over 7, the text is left untouched and no padding
                ' happens.
                If LenB(txt_kouzaNo.Text) > 7 Then
                    Exit Sub
                End If
                If IsNumeric(txt_kouzaNo.Text) Then
                    ' The limit of 10000000 keeps the result within seven digits. The "0000000"
                    ' format only pads and never cuts digits, and it rounds away any fraction, so
                    ' "12.6" becomes "0000013".
                    If CType(txt_kouzaNo.Text, Decimal) < 10000000 Then
                        If Long.TryParse(txt_kouzaNo.Text.Replace(".", ""), result) Then
                            txt_kouzaNo.Text = String.Format("{0:0000000}", Convert.ToDecimal(txt_kouzaNo.Text))
                        End If
                    End If
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Only the Enter key does anything here; every other key reaches the empty Case Else. All four
    ''' option buttons share this handler and are told apart by their Name.
    ''' </summary>
    Private Sub opt_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        Select Case e.KeyCode
            Case Windows.Forms.Keys.Enter
                Select Case CType(sender, Control).Name
                    ' In delete or update mode, Enter moves focus to the company code box while
                    ' that box is still enabled. Otherwise focus goes to the processing year box,
                    ' which p_Clear_Kaisha and p_NyuryokuKaijo enable at the same moment they lock
                    ' the code box.
                    Case opt_Delete.Name
                        If txt_code.Enabled = True Then
                            txt_code.Select()
                        Else
                            txtSyoriYYYY.Select()
                        End If
                    Case opt_Update.Name
                        If txt_code.Enabled = True Then
                            txt_code.Select()
                        Else
                            txtSyoriYYYY.Select()
                        End If

                    ' Both account-type options send focus to the account number box.
                    Case opt_Normal.Name
                        txt_kouzaNo.Select()
                    Case opt_touza.Name
                        txt_kouzaNo.Select()
                End Select

            Case Else

        End Select
    End Sub

    Private Sub txtPassward_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPassward.KeyDown
        ' The mask character is set again on every key press. This keeps the box masked from the
        ' first keystroke even if nothing set it earlier.
        txtPassward.PasswordChar = "●"c
        Select Case e.KeyCode
            Case Keys.Enter
                ' On Enter, LenB of the text must be exactly 6. If it is not, "ERR0024" and the
                ' form title are passed to showMessage and focus stays in this box.
                If LenB(txtPassward.Text) <> 6 Then
                    showMessage("ERR0024", Me.Text)
                    Exit Sub
                Else
                    ' Focus moves on to cmd_Fix only after the entry passes the length check.
                    cmd_Fix.Focus()
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Each AddHandler adds one more subscription. If this method ran twice, every handler listed
    ''' here would run twice per event, so it is meant to be called once.
    ''' </summary>
    Private Sub AddEventHandler()
        '// ***************************************************************************************
        '// 処理説明 : 操作によるイベントを追加する
        '// 戻　り値 :
        '// ***************************************************************************************
        '//更新オプション
        AddHandler opt_Update.CheckedChanged, AddressOf eveOpt_Checked
        AddHandler opt_Delete.CheckedChanged, AddressOf eveOpt_Checked

        ' All four option buttons share opt_KeyDown, which tells them apart by Name.
        AddHandler opt_Update.KeyDown, AddressOf opt_KeyDown
        AddHandler opt_Delete.KeyDown, AddressOf opt_KeyDown
        AddHandler opt_Normal.KeyDown, AddressOf opt_KeyDown
        AddHandler opt_touza.KeyDown, AddressOf opt_KeyDown

        'ボタン-イベント
        AddHandler cmd_Fix.Click, AddressOf eveCmd_Click
        ' All four command buttons share eveCmd_Click, so that handler must work out which button
        ' raised the event.
        AddHandler cmd_Clear.Click, AddressOf eveCmd_Click
        AddHandler cmd_Write.Click, AddressOf eveCmd_Click
        AddHandler cmd_Close.Click, AddressOf eveCmd_Click
        '// テキストにキーダウンイベント追加
        AddHandler txt_abbrev.KeyDown, AddressOf txt_KeyDown
        ' Every text box wired below shares txt_KeyDown.
        AddHandler txt_code.KeyDown, AddressOf txt_KeyDown
        AddHandler txt_address1.KeyDown, AddressOf txt_KeyDown
        AddHandler txt_bank.KeyDown, AddressOf txt_KeyDown
        AddHandler txt_kouzaMeigi.KeyDown, AddressOf txt_KeyDown
        AddHandler txt_kouzaNo.KeyDown, AddressOf txt_KeyDown
        AddHandler txt_leader.KeyDown, AddressOf txt_KeyDown
        AddHandler txt_name.KeyDown, AddressOf txt_KeyDown
        AddHandler txt_No.KeyDown, AddressOf txt_KeyDown
        AddHandler txt_phone.KeyDown, AddressOf txt_KeyDown
        AddHandler Txt_yubin.KeyDown, AddressOf txt_KeyDown

        AddHandler txt_siten.KeyDown, AddressOf txt_KeyDown

        '住所-その他追加　2014/11/19
        AddHandler txtAdress_2.KeyDown, AddressOf txt_KeyDown

        AddHandler txtKaigoKyuyo.KeyDown, AddressOf txt_KeyDown
        AddHandler txtKaigoSyouyo.KeyDown, AddressOf txt_KeyDown
        AddHandler txtKenkoKyuyo.KeyDown, AddressOf txt_KeyDown

        AddHandler txtKenkoSyouyo.KeyDown, AddressOf txt_KeyDown
        AddHandler txtKyuyoKoujo_1.KeyDown, AddressOf txt_KeyDown
        AddHandler txtKyuyoKoujo_2.KeyDown, AddressOf txt_KeyDown

        AddHandler txtKouseiKyuyo.KeyDown, AddressOf txt_KeyDown
        AddHandler txtKouseiSyouyo.KeyDown, AddressOf txt_KeyDown
        AddHandler txtKoyou.KeyDown, AddressOf txt_KeyDown
        AddHandler txtKyuyoSikyu_1.KeyDown, AddressOf txt_KeyDown
        AddHandler txtKyuyoSikyu_2.KeyDown, AddressOf txt_KeyDown
        AddHandler txtKyuyoSikyu_3.KeyDown, AddressOf txt_KeyDown
        AddHandler txtKyuyoSikyu_4.KeyDown, AddressOf txt_KeyDown
        AddHandler txtKyuyoSikyu_5.KeyDown, AddressOf txt_KeyDown
        AddHandler txtSyoriYYYY.KeyDown, AddressOf txt_KeyDown
        AddHandler txtSyoriMM.KeyDown, AddressOf txt_KeyDown
        AddHandler txtSyouyoSikyu_1.KeyDown, AddressOf txt_KeyDown
        AddHandler txtSyouyoSikyu_2.KeyDown, AddressOf txt_KeyDown
        AddHandler txtSyouyoSikyu_3.KeyDown, AddressOf txt_KeyDown
        AddHandler txtSyouyoSikyu_4.KeyDown, AddressOf txt_KeyDown
        AddHandler txtSyouyoSikyu_5.KeyDown, AddressOf txt_KeyDown

        AddHandler txtSyouyoKoujo_1.KeyDown, AddressOf txt_KeyDown
        AddHandler txtSyouyoKoujo_2.KeyDown, AddressOf txt_KeyDown
        AddHandler txtSyouyoKoujo_3.KeyDown, AddressOf txt_KeyDown

        ' Leave is attached to exactly the eight boxes that txt_Leave has cases for. A box added
        ' here without a matching case would get no rewriting. A case added there without a
        ' handler here would never run.
        AddHandler txtKouseiKyuyo.Leave, AddressOf txt_Leave
        AddHandler txtKouseiSyouyo.Leave, AddressOf txt_Leave

        AddHandler txtKenkoKyuyo.Leave, AddressOf txt_Leave
        AddHandler txtKenkoSyouyo.Leave, AddressOf txt_Leave

        AddHandler txtKaigoKyuyo.Leave, AddressOf txt_Leave

        AddHandler txtKaigoSyouyo.Leave, AddressOf txt_Leave

        AddHandler txtKoyou.Leave, AddressOf txt_Leave

        AddHandler txt_kouzaNo.Leave, AddressOf txt_Leave

        ' Double-clicking a grid cell is routed to eveDgv_DoubleClick.
        AddHandler dgv_Data.CellDoubleClick, AddressOf eveDgv_DoubleClick

    End Sub

    ''' <summary>
    ''' Full reset. It blanks every input, including the company code and txtWareki. It sets the
    ''' seven rates to "0.000", the same shape txt_Leave produces, and selects the ordinary account
    ''' option.
    ''' </summary>
    Private Sub subClearForm()
        '// ***************************************************************************************
        '// 処理説明 : フォームを初期化する
        '// 戻　り値 :
        '// ***************************************************************************************
        txt_code.Text = Nothing
        txt_No.Text = Nothing
        Txt_yubin.Text = Nothing
        txt_address1.Text = Nothing
        txt_name.Text = Nothing
        txt_abbrev.Text = Nothing
        txt_leader.Text = Nothing
        txt_phone.Text = Nothing
        txt_bank.Text = Nothing

        txt_siten.Text = Nothing
        opt_Normal.Checked = True
        opt_touza.Checked = False
        txt_kouzaNo.Text = Nothing
        txt_kouzaMeigi.Text = Nothing
        txtAdress_2.Text = Nothing
        txtKaigoKyuyo.Text = "0.000"
        txtKaigoSyouyo.Text = "0.000"
        txtKenkoKyuyo.Text = "0.000"
        txtKenkoSyouyo.Text = "0.000"
        txtKouseiKyuyo.Text = "0.000"
        txtKouseiSyouyo.Text = "0.000"
        txtKoyou.Text = "0.000"

        txtKyuyoSikyu_1.Text = Nothing
        txtKyuyoSikyu_2.Text = Nothing
        txtKyuyoSikyu_3.Text = Nothing
        txtKyuyoSikyu_4.Text = Nothing
        txtKyuyoSikyu_5.Text = Nothing
        '2014/11/04
        txtKyuyoKoujo_1.Text = Nothing
        txtKyuyoKoujo_2.Text = Nothing


        txtSyoriMM.Text = Nothing
        txtSyoriYYYY.Text = Nothing


        txtSyouyoKoujo_1.Text = Nothing
        txtSyouyoKoujo_2.Text = Nothing
        txtSyouyoKoujo_3.Text = Nothing

        txtSyouyoSikyu_1.Text = Nothing
        txtSyouyoSikyu_2.Text = Nothing
        txtSyouyoSikyu_3.Text = Nothing
        txtSyouyoSikyu_4.Text = Nothing
        txtSyouyoSikyu_5.Text = Nothing

        txtPassward.Text = Nothing

        txtWareki.Text = Nothing


        ' The order matters: values are cleared first, then p_Nyuryokumask locks everything except
        ' the code box, then p_dgvInit applies the grid settings again. subGetGridData relies on
        ' this to start from a blank, locked form.
        p_Nyuryokumask()

        p_dgvInit()

    End Sub

    ''' <summary>
    ''' Clears the same fields as subClearForm but keeps the txt_code text and txtWareki, and leaves
    ''' the grid alone. It then opens the form for editing: the code box is locked, the fields and
    ''' groups are enabled, opt_Delete is disabled and cmd_Fix is enabled.
    ''' </summary>
    Private Sub p_Clear_Kaisha()
        txt_No.Text = Nothing
        Txt_yubin.Text = Nothing
        txt_address1.Text = Nothing
        txt_name.Text = Nothing
        txt_abbrev.Text = Nothing
        txt_leader.Text = Nothing
        txt_phone.Text = Nothing
        txt_bank.Text = Nothing

        txt_siten.Text = Nothing
        opt_Normal.Checked = True
        opt_touza.Checked = False
        txt_kouzaNo.Text = Nothing
        txt_kouzaMeigi.Text = Nothing
        txtAdress_2.Text = Nothing
        txtKaigoKyuyo.Text = "0.000"
        txtKaigoSyouyo.Text = "0.000"
        txtKenkoKyuyo.Text = "0.000"
        txtKenkoSyouyo.Text = "0.000"
        txtKouseiKyuyo.Text = "0.000"
        txtKouseiSyouyo.Text = "0.000"
        txtKoyou.Text = "0.000"

        txtKyuyoSikyu_1.Text = Nothing
        txtKyuyoSikyu_2.Text = Nothing
        txtKyuyoSikyu_3.Text = Nothing
        txtKyuyoSikyu_4.Text = Nothing
        txtKyuyoSikyu_5.Text = Nothing
        '2014/11/04
        txtKyuyoKoujo_1.Text = Nothing
        txtKyuyoKoujo_2.Text = Nothing


        txtSyoriMM.Text = Nothing
        txtSyoriYYYY.Text = Nothing


        txtSyouyoKoujo_1.Text = Nothing
        txtSyouyoKoujo_2.Text = Nothing
        txtSyouyoKoujo_3.Text = Nothing

        txtSyouyoSikyu_1.Text = Nothing
        txtSyouyoSikyu_2.Text = Nothing
        txtSyouyoSikyu_3.Text = Nothing
        txtSyouyoSikyu_4.Text = Nothing
        txtSyouyoSikyu_5.Text = Nothing

        txtPassward.Text = Nothing


        '会社コード
        txt_code.Enabled = False

        '権限オプション
        txt_No.Enabled = True
        Txt_yubin.Enabled = True
        txt_address1.Enabled = True
        txt_name.Enabled = True
        txt_abbrev.Enabled = True
        txt_leader.Enabled = True
        txt_phone.Enabled = True
        grp_Kouza.Enabled = True

        grphoken.Enabled = True
        grpKyuyo.Enabled = True
        grpSyouyo.Enabled = True

        txtSyoriYYYY.Enabled = True
        txtSyoriMM.Enabled = True

        txtAdress_2.Enabled = True

        '削除
        opt_Delete.Enabled = False

        grpPass.Enabled = True

        cmd_Fix.Enabled = True

        ' Focus goes to the year box, the same place opt_KeyDown sends it once the code box is
        ' disabled.
        txtSyoriYYYY.Focus()

    End Sub

    ''' <summary>
    ''' Disables only these eight boxes. The account, rate, amount and password groups and the
    ''' buttons keep whatever state they already had.
    ''' </summary>
    Private Sub p_sampleEnable()
        Txt_yubin.Enabled = False
        txt_address1.Enabled = False
        txt_phone.Enabled = False
        txtAdress_2.Enabled = False
        txt_leader.Enabled = False
        txt_No.Enabled = False
        txt_name.Enabled = False
        txt_abbrev.Enabled = False
    End Sub

    ''' <summary>
    ''' Created on the first call to p_dgvInit and reused on every later call, so repeated clears do
    ''' not build a new Font each time.
    ''' </summary>
    Private m_dgvFont As Font

    ''' <summary>
    ''' Makes the grid read-only, takes it out of the Tab order, and stops header clicks from
    ''' sorting any column.
    ''' </summary>
    Private Sub p_dgvInit()

        '// ***************************************************************************************
        '// 処理説明 : データグリッドの初期化
        '// 戻　り値 :
        '// ***************************************************************************************
        '//列単位にてソートしない設定
        Dim WclmX As DataGridViewColumn
        For Each WclmX In dgv_Data.Columns
            WclmX.SortMode = DataGridViewColumnSortMode.NotSortable
        Next WclmX
        dgv_Data.ReadOnly = True
        dgv_Data.TabStop = False

        ' Column widths are fitted to the content of every cell at the moment of this call. Rows
        ' added later do not resize the columns.
        dgv_Data.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.AllCells)

        If m_dgvFont Is Nothing Then m_dgvFont = New Font("ＭＳ ゴシック", 12)
        dgv_Data.DefaultCellStyle.Font = m_dgvFont

    End Sub

    ''' <summary>
    ''' Sets the locks for m_CurrentDMLmode. UPDATE enables the editable fields and groups. DELETE
    ''' disables the same set, so the loaded record can only be viewed. txt_code, opt_Delete and
    ''' cmd_Fix are not touched here.
    ''' </summary>
    Private Sub subSetMask()
        '// ***************************************************************************************
        '// 機能説明 : DMLモードによってマスクを設定する
        '// 戻り値   :
        '// 機能説明 :
        '// ***************************************************************************************

        Select Case m_CurrentDMLmode
            Case DML_MODE.UPDATE
                txt_No.Enabled = True
                Txt_yubin.Enabled = True
                txt_address1.Enabled = True
                txt_name.Enabled = True
                txt_abbrev.Enabled = True
                txt_leader.Enabled = True
                txt_phone.Enabled = True
                grp_Kouza.Enabled = True
                grphoken.Enabled = True
                grpKyuyo.Enabled = True
                grpSyouyo.Enabled = True
                txtAdress_2.Enabled = True
                txtSyoriYYYY.Enabled = True
                txtSyoriMM.Enabled = True
                grpPass.Enabled = True
            Case DML_MODE.DELETE
                txt_No.Enabled = False
                Txt_yubin.Enabled = False
                txt_address1.Enabled = False
                txt_name.Enabled = False
                txt_abbrev.Enabled = False
                txt_leader.Enabled = False
                txt_phone.Enabled = False
                grp_Kouza.Enabled = False
                grphoken.Enabled = False
                grpKyuyo.Enabled = False
                grpSyouyo.Enabled = False
                txtSyoriYYYY.Enabled = False
                txtSyoriMM.Enabled = False
                txtAdress_2.Enabled = False
                grpPass.Enabled = False
            Case Else
                ' Any other mode is replaced by UPDATE and the method runs again. This changes the
                ' mode field as a side effect and recurses only once, because the second pass
                ' matches the UPDATE case.
                m_CurrentDMLmode = DML_MODE.UPDATE
                Call subSetMask()
        End Select
    End Sub

    ''' <summary>
    ''' Sets the starting locks. Only the company code box is enabled; every edit field, group and
    ''' cmd_Fix is disabled.
    ''' </summary>
    Private Sub p_Nyuryokumask()
        '// ***************************************************************************************
        '// 機能説明 : DMLモードによってマスクを設定する
        '// 戻り値   :
        '// 機能説明 :
        '// ***************************************************************************************

        If Library.Common.Pass_ALLflg = 0 Then
            txt_code.Enabled = True
            txt_No.Enabled = False
            Txt_yubin.Enabled = False
            txt_address1.Enabled = False
            txt_name.Enabled = False
            txt_abbrev.Enabled = False
            txt_leader.Enabled = False
            txt_phone.Enabled = False
            grp_Kouza.Enabled = False
            grphoken.Enabled = False
            grpKyuyo.Enabled = False
            grpSyouyo.Enabled = False
            txtSyoriYYYY.Enabled = False
            txtSyoriMM.Enabled = False
            txtAdress_2.Enabled = False
            opt_Delete.Enabled = False
            grpPass.Enabled = False
            cmd_Fix.Enabled = False
        Else
            txt_code.Enabled = True
            txt_No.Enabled = False
            Txt_yubin.Enabled = False
            txt_address1.Enabled = False
            txt_name.Enabled = False
            txt_abbrev.Enabled = False
            txt_leader.Enabled = False
            txt_phone.Enabled = False
            grp_Kouza.Enabled = False
            grphoken.Enabled = False
            grpKyuyo.Enabled = False
            grpSyouyo.Enabled = False
            txtSyoriYYYY.Enabled = False
            txtSyoriMM.Enabled = False
            txtAdress_2.Enabled = False
            opt_Delete.Enabled = True
            grpPass.Enabled = False
            cmd_Fix.Enabled = False

        End If
    End Sub

    ''' <summary>
    ''' Unlocks the edit fields only when txt_code.Text equals strCompanyCode. If they differ,
    ''' nothing changes and the form stays locked as p_Nyuryokumask left it. When it does unlock,
    ''' the enabled set is the same as in p_Clear_Kaisha, but no values are cleared and focus is not
    ''' moved.
    ''' </summary>
    Private Sub p_NyuryokuKaijo()
        '// ***************************************************************************************
        '// 機能説明 : NyuryokuKaijoモードによってマスクを設定する
        '// 戻り値   :
        '// 機能説明 :
        If txt_code.Text = strCompanyCode Then
            txt_code.Enabled = False
            txt_No.Enabled = True
            Txt_yubin.Enabled = True
            txt_address1.Enabled = True
            txt_name.Enabled = True
            txt_abbrev.Enabled = True
            txt_leader.Enabled = True
            txt_phone.Enabled = True
            grp_Kouza.Enabled = True
            grphoken.Enabled = True
            grpKyuyo.Enabled = True
            grpSyouyo.Enabled = True
            txtSyoriYYYY.Enabled = True
            txtSyoriMM.Enabled = True
            txtAdress_2.Enabled = True
            opt_Delete.Enabled = False
            grpPass.Enabled = True
            cmd_Fix.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Fills the form from grid row p_intCurRow by fixed column index. The only guard is for an
    ''' empty grid, so the caller must pass a valid row index.
    ''' </summary>
    Private Sub subGetGridData(ByVal p_intCurRow As Integer)
        '// ***************************************************************************************
        '// 処理説明 : データグリッドからデータを取得する
        '// 戻　り値 :
        '// ***************************************************************************************

        Call subClearForm()
        ' The form is cleared first, so it starts from defaults and locks. If the grid has no
        ' rows, the method returns and leaves the form blank.
        Dim strtmp As String
        If dgv_Data.Rows.Count = 0 Then Exit Sub
        ' Column layout: 0 txt_code, 1 txt_No, 2 txt_name, 3 txt_abbrev, 4 txt_phone, 5 Txt_yubin,
        ' 6 txt_address1, 7 txtAdress_2, 8 txt_leader, 9 txt_bank, 10 txt_siten, 11 account type,
        ' 12 txt_kouzaNo, 13 txt_kouzaMeigi.
        txt_code.Text = CStr(dgv_Data(0, p_intCurRow).Value)
        txt_No.Text = CStr(dgv_Data(1, p_intCurRow).Value)
        Txt_yubin.Text = CStr(dgv_Data(5, p_intCurRow).Value)
        txt_address1.Text = CStr(dgv_Data(6, p_intCurRow).Value)

        txtAdress_2.Text = CStr(dgv_Data(7, p_intCurRow).Value)

        txt_name.Text = CStr(dgv_Data(2, p_intCurRow).Value)
        txt_abbrev.Text = CStr(dgv_Data(3, p_intCurRow).Value)
        txt_leader.Text = CStr(dgv_Data(8, p_intCurRow).Value)
        txt_phone.Text = CStr(dgv_Data(4, p_intCurRow).Value)
        txt_bank.Text = CStr(dgv_Data(9, p_intCurRow).Value)

        txt_siten.Text = CStr(dgv_Data(10, p_intCurRow).Value)

        ' Only the exact value "普通" selects opt_Normal. Any other value selects opt_touza.
        If dgv_Data(11, p_intCurRow).Value = "普通" Then
            opt_Normal.Checked = True
            opt_touza.Checked = False
        Else
            opt_Normal.Checked = False
            opt_touza.Checked = True
        End If

        txt_kouzaNo.Text = CStr(dgv_Data(12, p_intCurRow).Value)
        txt_kouzaMeigi.Text = CStr(dgv_Data(13, p_intCurRow).Value)

        '社会保険料
        txtKouseiKyuyo.Text = CStr(dgv_Data(14, p_intCurRow).Value)
        ' Columns 14 to 20 hold the seven rates. Each goes through Convert.ToDecimal and the
        ' three-decimal format, so those cells must hold numeric text or the conversion throws. A
        ' cell holding "5.5" shows as "5.500".
        txtKouseiKyuyo.Text = String.Format("{0:##0.000}", Convert.ToDecimal(txtKouseiKyuyo.Text))
        txtKouseiSyouyo.Text = CStr(dgv_Data(15, p_intCurRow).Value)
        txtKouseiSyouyo.Text = String.Format("{0:##0.000}", Convert.ToDecimal(txtKouseiSyouyo.Text))
        txtKenkoKyuyo.Text = CStr(dgv_Data(16, p_intCurRow).Value)
        txtKenkoKyuyo.Text = String.Format("{0:##0.000}", Convert.ToDecimal(txtKenkoKyuyo.Text))
        txtKenkoSyouyo.Text = CStr(dgv_Data(17, p_intCurRow).Value)
        txtKenkoSyouyo.Text = String.Format("{0:##0.000}", Convert.ToDecimal(txtKenkoSyouyo.Text))
        txtKaigoKyuyo.Text = CStr(dgv_Data(18, p_intCurRow).Value)
        txtKaigoKyuyo.Text = String.Format("{0:##0.000}", Convert.ToDecimal(txtKaigoKyuyo.Text))

        txtKaigoSyouyo.Text = CStr(dgv_Data(19, p_intCurRow).Value)
        txtKaigoSyouyo.Text = String.Format("{0:##0.000}", Convert.ToDecimal(txtKaigoSyouyo.Text))
        txtKoyou.Text = CStr(dgv_Data(20, p_intCurRow).Value)
        txtKoyou.Text = String.Format("{0:##0.000}", Convert.ToDecimal(txtKoyou.Text))

        ' Columns 21–25 fill txtKyuyoSikyu, 26–27 txtKyuyoKoujo, 28–32 txtSyouyoSikyu and 33–35
        ' txtSyouyoKoujo. They are copied as text with no formatting.
        txtKyuyoSikyu_1.Text = CStr(dgv_Data(21, p_intCurRow).Value)
        txtKyuyoSikyu_2.Text = CStr(dgv_Data(22, p_intCurRow).Value)
        txtKyuyoSikyu_3.Text = CStr(dgv_Data(23, p_intCurRow).Value)
        txtKyuyoSikyu_4.Text = CStr(dgv_Data(24, p_intCurRow).Value)
        txtKyuyoSikyu_5.Text = CStr(dgv_Data(25, p_intCurRow).Value)
        '2014/11/04
        txtKyuyoKoujo_1.Text = CStr(dgv_Data(26, p_intCurRow).Value)
        txtKyuyoKoujo_2.Text = CStr(dgv_Data(27, p_intCurRow).Value)


        txtSyouyoSikyu_1.Text = CStr(dgv_Data(28, p_intCurRow).Value)
        txtSyouyoSikyu_2.Text = CStr(dgv_Data(29, p_intCurRow).Value)
        txtSyouyoSikyu_3.Text = CStr(dgv_Data(30, p_intCurRow).Value)
        txtSyouyoSikyu_4.Text = CStr(dgv_Data(31, p_intCurRow).Value)
        txtSyouyoSikyu_5.Text = CStr(dgv_Data(32, p_intCurRow).Value)

        txtSyouyoKoujo_1.Text = CStr(dgv_Data(33, p_intCurRow).Value)
        txtSyouyoKoujo_2.Text = CStr(dgv_Data(34, p_intCurRow).Value)
        txtSyouyoKoujo_3.Text = CStr(dgv_Data(35, p_intCurRow).Value)

        ' Column 36 must be at least seven characters long. Characters 0–3 become the year and
        ' characters 5–6 the month; the character at index 4 is skipped. A shorter value makes
        ' Substring throw.
        strtmp = CStr(dgv_Data(36, p_intCurRow).Value)
        txtSyoriYYYY.Text = strtmp.Substring(0, 4)
        txtSyoriMM.Text = strtmp.Substring(5, 2)

        '選択
        dgv_Data(37, p_intCurRow).Value = False

        'サイドパス
        txtPassward.Text = CStr(dgv_Data(38, p_intCurRow).Value)

        ' The mask is set here because otherwise only txtPassward_KeyDown sets it, and the loaded
        ' value would show until a key was pressed.
        txtPassward.PasswordChar = "●"c

        ' txtWareki is worked out from the year just loaded by passing it to fncJpnFormat_Display.
        ' It is recomputed on every load, and subClearForm blanks it.
        txtWareki.Text = fncJpnFormat_Display(txtSyoriYYYY.Text)
    End Sub

End Class
