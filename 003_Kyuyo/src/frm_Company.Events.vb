' Handles the company master form's user input: button clicks, Enter-key movement between fields
' with a check on each field, postal code formatting, grid double-click and close confirmation.
' Entry starts at txt_code, whose Enter loads the company data through fc_Get_KaishaData. Each
' later field is checked and then hands focus to the next in a fixed chain that ends at
' txtPassward. Fix pushes the edits into dgv_Data through fc_subAddGridData (update) or
' subMaskGridData (delete) and unlocks Write. Write and form closing both scan grid column 37 to
' choose a confirmation before calling subWriteCSVData. The handlers share form state:
' m_CurrentDMLmode, Delete_Hantei, m_blnChanged, Error_Close_FLG, Pass_ALLflg and strCompanyCode.
Imports Library.Common
Imports Library.CommonLibrary

Partial Public Class frm_Company
    Inherits System.Windows.Forms.Form

#Region "変数"

#End Region

#Region "Load処理"

#End Region

#Region "Formclosing"

#End Region

#Region "コントロールイベント"

#Region "Clickイベント"

    ''' <summary>
    ''' Clickイベント共通処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub eveCmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        'コントロールの名前を変数に格納
        Dim sender_name As String = DirectCast(sender, Control).Name
        ' Hantei is the row index for the column-37 scan in the Write case.
        Dim Hantei As Integer


        ' Routing goes by the sender's Name, so a control whose name matches none of the four
        ' cases does nothing; DirectCast throws if sender is not a Control.
        Select Case sender_name
            Case cmd_Fix.Name

                ' Only UPDATE and DELETE are handled; in any other mode Fix does nothing and Write
                ' keeps its current enabled state.
                Select Case m_CurrentDMLmode

                    Case frm_Company.DML_MODE.UPDATE

                        ' If fc_subAddGridData returns False the handler exits before Write is
                        ' enabled, so Write is unlocked only after the grid update succeeds.
                        If Not fc_subAddGridData() Then
                            Exit Sub
                        End If
                        cmd_Write.Enabled = True
                        cmd_Write.Focus()

                    Case frm_Company.DML_MODE.DELETE

                        ' In delete mode no result is checked; subMaskGridData runs
                        ' unconditionally and Write is then enabled.
                        subMaskGridData()
                        cmd_Write.Enabled = True
                        cmd_Write.Focus()

                End Select

            ' The form is cleared only after confirmation; Cancel on INF0006 leaves it untouched.
            Case cmd_Clear.Name
                'クリア
                If Library.Message.showMessage("INF0006", Me.Text) = Windows.Forms.DialogResult.Cancel Then

                    Exit Sub

                End If

                subClearForm()

            Case cmd_Write.Name
                ' Delete_Hantei ends as 1 if any row has True in column 37, else 0. For example,
                ' rows False, True, False stop at row 1 with 1. With zero rows the loop body never
                ' runs, so Delete_Hantei keeps its earlier value.
                For Hantei = 0 To dgv_Data.Rows.Count - 1
                    If dgv_Data.Rows(Hantei).Cells(37).Value = True Then
                        Delete_Hantei = 1
                        Exit For
                    Else
                        Delete_Hantei = 0
                    End If
                Next Hantei

                ' Delete_Hantei only selects the confirmation text: INF0002 when no row is
                ' flagged, INF0009 when at least one is. Both branches then write the same way.
                If Delete_Hantei = 0 Then
                    '書き込み
                    If Library.Message.showMessage("INF0002", Me.Text) = Windows.Forms.DialogResult.OK Then

                        subWriteCSVData()

                        ' After writing, focus returns to the code field and Write is disabled, so
                        ' the next write needs another Fix first.
                        txt_code.Select()
                        '書込ボタンを押下不可とする。
                        cmd_Write.Enabled = False

                    End If
                Else
                    '書き込み
                    If Library.Message.showMessage("INF0009", Me.Text) = Windows.Forms.DialogResult.OK Then

                        subWriteCSVData()

                        txt_code.Select()
                        '書込ボタンを押下不可とする。
                        cmd_Write.Enabled = False

                    End If
                End If

            ' Closing goes through frm_Company_FormClosing, which may cancel it.
            Case cmd_Close.Name
                Me.Close()

        End Select

    End Sub

#End Region

#Region "KeyDownイベント"

    ''' <summary>
    ''' KeyDownイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txt_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)

        ' intCode and intNo only receive TryParse output; the range checks below reparse the text
        ' itself.
        Dim intCode As Integer
        Dim intNo As Integer

        ' lngSaguoti_No receives the parsed account number, but only the success flag of the parse
        ' is used.
        Dim lngSaguoti_No As Long
        Dim strSaguoti_No As String

        ' Only Enter and Escape are handled; any other key passes through unchanged.
        Select Case e.KeyCode

            'Enter押下時
            Case Keys.Enter

                ' The Enter key is suppressed so it is not passed on to the text box; the focus
                ' moves below take its place.
                e.SuppressKeyPress = True

                ' Each case checks the field that raised the event and moves focus to the next
                ' field only if the check passes. On failure the handler exits with focus
                ' unchanged, so Enter cannot advance past an invalid value.
                Select Case DirectCast(sender, Control).Name

                    Case txt_code.Name

                        'テキストボックスのチェック
                        If Not fc_Check_INTTextbox(txt_code, 4) Then
                            Exit Sub

                        End If

                        ' The code, already accepted as numeric by fc_Check_INTTextbox, is
                        ' zero-padded to four digits; for example "12" becomes "0012".
                        txt_code.Text = String.Format("{0:0000}", Convert.ToDecimal(txt_code.Text))

                        ' In delete mode an unknown code is an error (ERR0007). In other modes an
                        ' unknown code clears the display through p_Clear_Kaisha and stops there.
                        If opt_Delete.Checked Then

                            '会社マスタ対象外
                            If Not fc_Get_KaishaData() Then
                                'コード範囲外時
                                Library.Message.showMessage("ERR0007", Me.Text)
                                Exit Sub
                            End If

                        Else
                            '会社マスタ対象外
                            If Not fc_Get_KaishaData() Then
                                'マスタ未登録時、表示項目部を初期化
                                p_Clear_Kaisha()
                                Exit Sub
                            End If
                        End If

                        '処理区分=削除  
                        If opt_Delete.Checked AndAlso Pass_ALLflg = 1 Then
                            If txt_code.Text = strCompanyCode Then
                                txt_code.Enabled = False

                                cmd_Fix.Enabled = True
                                cmd_Fix.Focus()

                            End If

                        Else
                            ' With an empty grid the mask step is skipped. Otherwise
                            ' p_Nyuryokumask runs, and a code other than strCompanyCode sends
                            ' focus to Fix without reaching the year field.
                            If dgv_Data.Rows.Count = 0 Then
                            Else
                                p_Nyuryokumask()
                                '確認後に入力許可
                                If txt_code.Text <> strCompanyCode Then
                                    cmd_Fix.Focus()
                                    Exit Sub
                                End If
                            End If
                            ' Input is unlocked only for the code matching strCompanyCode, then
                            ' entry continues at the year.
                            If txt_code.Text = strCompanyCode Then
                                p_NyuryokuKaijo()
                            End If
                            Me.txtSyoriYYYY.Focus()
                            Me.txtSyoriYYYY.SelectAll()
                        End If

                    Case txtSyoriYYYY.Name

                        '必須チェック
                        If Me.txtSyoriYYYY.Text = "" Then
                            Library.Message.showMessage("ERR0005", Me.Text)
                            Exit Sub
                        End If

                        '数字変換チェック
                        If Not Int16.TryParse(Me.txtSyoriYYYY.Text, intCode) Then
                            Library.Message.showMessage("ERR0001", Me.Text)
                            Exit Sub
                        Else
                            ' Years up to 1752 are rejected; "1752" fails and "1753" passes.
                            If CLng(Me.txtSyoriYYYY.Text) <= 1752 Then
                                Library.Message.showMessage("ERR0010", Me.Text)
                                Exit Sub

                            End If
                        End If

                        '桁数チェック
                        If LenB(txtSyoriYYYY.Text) > 4 Then
                            Library.Message.showMessage("ERR0010", Me.Text)
                            Exit Sub
                        End If
                        ' The accepted text is normalised to four digits before txtWareki is
                        ' derived from it.
                        txtSyoriYYYY.Text = String.Format("{0:0000}", Convert.ToDecimal(txtSyoriYYYY.Text))


                        ' txtWareki is set only here, so it changes only when Enter is pressed on
                        ' the year field.
                        Me.txtWareki.Text = fncJpnFormat_Display(txtSyoriYYYY.Text)
                        Me.txtSyoriMM.Focus()
                        Me.txtSyoriMM.SelectAll()

                    Case txtSyoriMM.Name


                        '必須チェック
                        If Me.txtSyoriMM.Text = "" Then
                            Library.Message.showMessage("ERR0005", Me.Text)
                            Exit Sub
                        End If

                        '数字変換チェック
                        If Not Int16.TryParse(Me.txtSyoriMM.Text, intNo) Then
                            Library.Message.showMessage("ERR0001", Me.Text)
                            Exit Sub
                        Else



                            ' 数値
                            If CInt(Me.txtSyoriMM.Text) < 1 Or 12 < CInt(Me.txtSyoriMM.Text) Then
                                Library.Message.showMessage("ERR0010", Me.Text)
                                Exit Sub
                            End If
                        End If

                        '桁数チェック
                        If LenB(txtSyoriMM.Text) > 2 Then
                            Library.Message.showMessage("ERR0010", Me.Text)
                            Exit Sub
                        End If
                        ' The month is padded to two digits, for example "3" becomes "03".
                        txtSyoriMM.Text = String.Format("{0:00}", Convert.ToDecimal(txtSyoriMM.Text))


                        Me.txt_No.Focus()
                        Me.txt_No.SelectAll()

                    Case txt_No.Name

                        ' fc_Check_Strtxtbox receives each field's maximum length. The text fields
                        ' down to txt_siten follow this pattern with limits 20, 40, 40, 40, 20,
                        ' 20, 14, 30 and 30.
                        If Not fc_Check_Strtxtbox(txt_No, 20) Then
                            Exit Sub
                        End If

                        Me.Txt_yubin.Focus()
                        Me.Txt_yubin.SelectAll()

                    Case Txt_yubin.Name

                        Dim strMsgID As String

                        ' isValidZipCode returns a message ID, with an empty string meaning valid.
                        ' On failure the message is shown and the postal field is reselected for
                        ' retyping.
                        strMsgID = isValidZipCode(Txt_yubin)

                        If strMsgID <> "" Then

                            Library.Message.showMessage(strMsgID, Me.Text)
                            Me.Txt_yubin.Focus()
                            Me.Txt_yubin.SelectAll()
                            Exit Sub

                        End If

                        Me.txt_address1.Focus()
                        Me.txt_address1.SelectAll()

                    Case txt_address1.Name

                        If Not fc_Check_Strtxtbox(txt_address1, 40) Then
                            Exit Sub
                        End If

                        Me.txtAdress_2.Focus()
                        Me.txtAdress_2.SelectAll()

                    Case txtAdress_2.Name

                        If Not fc_Check_Strtxtbox(txtAdress_2, 40) Then
                            Exit Sub
                        End If

                        Me.txt_name.Focus()
                        Me.txt_name.SelectAll()

                    Case txt_name.Name

                        If Not fc_Check_Strtxtbox(txt_name, 40) Then
                            Exit Sub
                        End If

                        Me.txt_abbrev.Focus()
                        Me.txt_abbrev.SelectAll()

                    Case txt_abbrev.Name

                        If Not fc_Check_Strtxtbox(txt_abbrev, 20) Then
                            Exit Sub
                        End If

                        Me.txt_leader.Focus()
                        Me.txt_leader.SelectAll()

                    Case txt_leader.Name

                        If Not fc_Check_Strtxtbox(txt_leader, 20) Then
                            Exit Sub
                        End If

                        Me.txt_phone.Focus()
                        Me.txt_phone.SelectAll()

                    Case txt_phone.Name

                        If Not fc_Check_Strtxtbox(txt_phone, 14) Then
                            Exit Sub
                        End If

                        Me.txt_bank.Focus()
                        Me.txt_bank.SelectAll()

                    Case txt_bank.Name

                        If Not fc_Check_Strtxtbox(txt_bank, 30) Then
                            Exit Sub
                        End If

                        Me.txt_siten.Focus()
                        Me.txt_siten.SelectAll()

                    Case txt_siten.Name

                        If Not fc_Check_Strtxtbox(txt_siten, 30) Then
                            Exit Sub
                        End If

                        ' After the branch name, focus goes to whichever account-type option is
                        ' already checked, so Enter lands on the current choice instead of
                        ' changing it.
                        If Me.opt_Normal.Checked Then
                            Me.opt_Normal.Select()
                        Else
                            Me.opt_touza.Select()
                        End If


                    Case txt_kouzaNo.Name

                        '数字変換チェック
                        strSaguoti_No = Me.txt_kouzaNo.Text
                        ' An empty account number is allowed. Non-empty text must parse as Int64,
                        ' otherwise ERR0001 is shown.
                        If Not Me.txt_kouzaNo.Text = "" Then
                            If Not Int64.TryParse(strSaguoti_No, lngSaguoti_No) Then
                                Library.Message.showMessage("ERR0001", Me.Text)
                                Exit Sub
                            End If
                        End If

                        '最大文字数
                        If LenB(txt_kouzaNo.Text) > 7 Then
                            Library.Message.showMessage("ERR0009", Me.Text)
                            Exit Sub
                        End If

                        Me.txt_kouzaMeigi.Focus()
                        Me.txt_kouzaMeigi.SelectAll()

                    Case txt_kouzaMeigi.Name

                        If Not fc_Check_Strtxtbox(txt_kouzaMeigi, 20) Then
                            Exit Sub
                        End If

                        Me.txtKouseiKyuyo.Focus()
                        Me.txtKouseiKyuyo.SelectAll()

                    Case txtKouseiKyuyo.Name

                        ' The seven fields from txtKouseiKyuyo to txtKoyou are each checked by
                        ' fc_Check_Hokenritu, which takes the text box itself, and are visited in
                        ' this fixed order.
                        If Not fc_Check_Hokenritu(txtKouseiKyuyo) Then
                            Exit Sub
                        End If

                        Me.txtKouseiSyouyo.Focus()
                        Me.txtKouseiSyouyo.SelectAll()

                    Case txtKouseiSyouyo.Name

                        If Not fc_Check_Hokenritu(txtKouseiSyouyo) Then
                            Exit Sub
                        End If

                        Me.txtKenkoKyuyo.Focus()
                        Me.txtKenkoKyuyo.SelectAll()


                    Case txtKenkoKyuyo.Name

                        If Not fc_Check_Hokenritu(txtKenkoKyuyo) Then
                            Exit Sub
                        End If

                        Me.txtKenkoSyouyo.Focus()
                        Me.txtKenkoSyouyo.SelectAll()


                    Case txtKenkoSyouyo.Name

                        If Not fc_Check_Hokenritu(txtKenkoSyouyo) Then
                            Exit Sub
                        End If

                        Me.txtKaigoKyuyo.Focus()
                        Me.txtKaigoKyuyo.SelectAll()


                    Case txtKaigoKyuyo.Name

                        If Not fc_Check_Hokenritu(txtKaigoKyuyo) Then
                            Exit Sub
                        End If

                        Me.txtKaigoSyouyo.Focus()
                        Me.txtKaigoSyouyo.SelectAll()


                    Case txtKaigoSyouyo.Name

                        If Not fc_Check_Hokenritu(txtKaigoSyouyo) Then
                            Exit Sub
                        End If

                        Me.txtKoyou.Focus()
                        Me.txtKoyou.SelectAll()

                    Case txtKoyou.Name

                        If Not fc_Check_Hokenritu(txtKoyou) Then
                            Exit Sub
                        End If

                        Me.txtKyuyoSikyu_1.Focus()
                        Me.txtKyuyoSikyu_1.SelectAll()

                    Case txtKyuyoSikyu_1.Name

                        ' The fifteen fields txtKyuyoSikyu_1 to txtSyouyoKoujo_3 are all checked
                        ' with the same limit of 12.
                        If Not fc_Check_Strtxtbox(txtKyuyoSikyu_1, 12) Then
                            Exit Sub
                        End If

                        Me.txtKyuyoSikyu_2.Focus()
                        Me.txtKyuyoSikyu_2.SelectAll()

                    Case txtKyuyoSikyu_2.Name

                        If Not fc_Check_Strtxtbox(txtKyuyoSikyu_2, 12) Then
                            Exit Sub
                        End If

                        Me.txtKyuyoSikyu_3.Focus()
                        Me.txtKyuyoSikyu_3.SelectAll()

                    Case txtKyuyoSikyu_3.Name

                        If Not fc_Check_Strtxtbox(txtKyuyoSikyu_3, 12) Then
                            Exit Sub
                        End If

                        Me.txtKyuyoSikyu_4.Focus()
                        Me.txtKyuyoSikyu_4.SelectAll()

                    Case txtKyuyoSikyu_4.Name

                        If Not fc_Check_Strtxtbox(txtKyuyoSikyu_4, 12) Then
                            Exit Sub
                        End If

                        Me.txtKyuyoSikyu_5.Focus()
                        Me.txtKyuyoSikyu_5.SelectAll()

                    Case txtKyuyoSikyu_5.Name

                        If Not fc_Check_Strtxtbox(txtKyuyoSikyu_5, 12) Then
                            Exit Sub
                        End If

                        Me.txtKyuyoKoujo_1.Focus()
                        Me.txtKyuyoKoujo_1.SelectAll()

                    Case txtKyuyoKoujo_1.Name

                        If Not fc_Check_Strtxtbox(txtKyuyoKoujo_1, 12) Then
                            Exit Sub
                        End If

                        Me.txtKyuyoKoujo_2.Focus()
                        Me.txtKyuyoKoujo_2.SelectAll()

                    Case txtKyuyoKoujo_2.Name

                        If Not fc_Check_Strtxtbox(txtKyuyoKoujo_2, 12) Then
                            Exit Sub
                        End If

                        Me.txtSyouyoSikyu_1.Focus()
                        Me.txtSyouyoSikyu_1.SelectAll()


                    Case txtSyouyoSikyu_1.Name

                        If Not fc_Check_Strtxtbox(txtSyouyoSikyu_1, 12) Then
                            Exit Sub
                        End If

                        Me.txtSyouyoSikyu_2.Focus()
                        Me.txtSyouyoSikyu_2.SelectAll()


                    Case txtSyouyoSikyu_2.Name

                        If Not fc_Check_Strtxtbox(txtSyouyoSikyu_2, 12) Then
                            Exit Sub
                        End If

                        Me.txtSyouyoSikyu_3.Focus()
                        Me.txtSyouyoSikyu_3.SelectAll()


                    Case txtSyouyoSikyu_3.Name

                        If Not fc_Check_Strtxtbox(txtSyouyoSikyu_3, 12) Then
                            Exit Sub
                        End If

                        Me.txtSyouyoSikyu_4.Focus()
                        Me.txtSyouyoSikyu_4.SelectAll()


                    Case txtSyouyoSikyu_4.Name

                        If Not fc_Check_Strtxtbox(txtSyouyoSikyu_4, 12) Then
                            Exit Sub
                        End If

                        Me.txtSyouyoSikyu_5.Focus()
                        Me.txtSyouyoSikyu_5.SelectAll()


                    Case txtSyouyoSikyu_5.Name

                        If Not fc_Check_Strtxtbox(txtSyouyoSikyu_5, 12) Then
                            Exit Sub
                        End If

                        Me.txtSyouyoKoujo_1.Focus()
                        Me.txtSyouyoKoujo_1.SelectAll()


                    Case txtSyouyoKoujo_1.Name

                        If Not fc_Check_Strtxtbox(txtSyouyoKoujo_1, 12) Then
                            Exit Sub
                        End If

                        Me.txtSyouyoKoujo_2.Focus()
                        Me.txtSyouyoKoujo_2.SelectAll()


                    Case txtSyouyoKoujo_2.Name

                        If Not fc_Check_Strtxtbox(txtSyouyoKoujo_2, 12) Then
                            Exit Sub
                        End If

                        Me.txtSyouyoKoujo_3.Focus()
                        Me.txtSyouyoKoujo_3.SelectAll()


                    Case txtSyouyoKoujo_3.Name

                        If Not fc_Check_Strtxtbox(txtSyouyoKoujo_3, 12) Then
                            Exit Sub
                        End If

                        ' The chain ends at txtPassward; no case here handles Enter on that field.
                        Me.txtPassward.Focus()
                        Me.txtPassward.SelectAll()

                End Select

            ' Escape is swallowed with no other action, so it never reaches the text box.
            Case Keys.Escape

                e.SuppressKeyPress = True

        End Select

    End Sub

#End Region

#Region "Enterイベント"

    ''' <summary>
    ''' Enterイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Txt_yubin_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)

        '郵便番号
        Me.Txt_yubin.Focus()
        ' Selecting all on entry lets typing replace the whole postal code at once.
        Me.Txt_yubin.SelectAll()

    End Sub

    ''' <summary>
    ''' Leaveイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Txt_yubin_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_yubin.Leave

        Dim strBuff As String
        Dim intTemp As Integer

        Try
            ' Hyphens are removed first, so text typed with or without the hyphen reaches the same
            ' length check.
            strBuff = Me.Txt_yubin.Text.Replace("-", "")

            ' Only text whose LenB is 7 is reformatted; anything else stays as typed.
            If LenB(strBuff) <> 7 Then Exit Sub

            ' CDec throws on non-numeric text, and the empty Catch leaves the field unchanged. For
            ' "0012345", CDec gives 12345 and the parse succeeds, so the format restores the
            ' leading zeros as "001-2345". For "12.4567" the parse of "12.4567" fails and nothing
            ' changes.
            If (Integer.TryParse(CStr(CDec(strBuff)), intTemp)) Then
                Me.Txt_yubin.Text = Format(CInt(strBuff), "000-0000")
            End If

        Catch ex As Exception

        End Try

    End Sub

#End Region

#Region "DoubleClickイベント"

    ''' <summary>
    ''' Double_Clickイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub eveDgv_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' The event is ignored when there is no current row or its first cell is blank or only
        ' spaces.
        If dgv_Data.CurrentRow IsNot Nothing AndAlso Not RTrim(dgv_Data.CurrentRow.Cells(0).Value) = "" Then

            ' Both branches load the row and mask input; the Checked assignments re-set an option
            ' that is already on. With neither option checked, only the focus move below runs.
            If opt_Delete.Checked Then
                subGetGridData(dgv_Data.CurrentRow.Index)
                p_Nyuryokumask()
                opt_Delete.Checked = True
            ElseIf opt_Update.Checked Then
                opt_Update.Checked = True
                subGetGridData(dgv_Data.CurrentRow.Index)
                p_Nyuryokumask()
            End If
            txt_code.Select()
        End If

    End Sub

#End Region

#Region "Closing"

    ''' <summary>
    ''' Formclosingイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frm_Company_FormClosing(ByVal sender As Object, _
                                        ByVal e As System.Windows.Forms.FormClosingEventArgs) _
                                            Handles Me.FormClosing

        Dim intRet As DialogResult
        Dim Hantei As Integer

        '異常終了時フラグ追加
        If Error_Close_FLG = 1 Then
            Error_Close_FLG = 0
            Exit Sub
        End If

        ' With unsaved changes, Yes writes, No discards, and any other answer cancels the close.
        If m_blnChanged = True Then
            intRet = Library.Message.showMessage("INF0004", Me.Text)
            Select Case intRet

                Case Windows.Forms.DialogResult.Yes

                    ' This is the same column-37 scan as the Write button. Here the unflagged path
                    ' writes without a further prompt because INF0004 has already asked.
                    For Hantei = 0 To dgv_Data.Rows.Count - 1
                        If dgv_Data.Rows(Hantei).Cells(37).Value = True Then
                            Delete_Hantei = 1
                            Exit For
                        Else
                            Delete_Hantei = 0
                        End If
                    Next Hantei

                    If Delete_Hantei = 0 Then
                        '書き込み
                        subWriteCSVData()

                        txt_code.Select()
                    Else
                        '書き込み
                        If Library.Message.showMessage("INF0009", Me.Text) = Windows.Forms.DialogResult.OK Then

                            subWriteCSVData()

                            txt_code.Select()

                        Else
                            subClearForm()
                            m_blnChanged = False

                        End If
                    End If
                Case Windows.Forms.DialogResult.No

                    subClearForm()
                    m_blnChanged = False

                Case Else

                    e.Cancel = True

            End Select

        Else

            ' With no pending changes INF0005 is still asked; Cancel keeps the form open and any
            ' other answer closes it.
            If Library.Message.showMessage("INF0005", Me.Text) = Windows.Forms.DialogResult.Cancel Then

                e.Cancel = True

            End If

        End If

    End Sub

#End Region

#End Region

End Class
