' Runs the Enter-key input flow of an employee edit form. Each field is checked on Enter and focus
' moves along a fixed chain of fields, with branches set by m_calledForm, m_showGroup and
' m_CurrentDMLmode. Focus handlers strip and re-add number formatting, and the option and button
' handlers switch between update and delete modes and run the fix, clear, write, close and select
' actions. The combo handlers reset dependent fields and then call subSetMask. Loading a record
' always calls subShowData before subSetMask, and clearing resets the combos to their defaults
' before their dependent values and enabled states are reapplied.
Option Explicit On

Imports Library

Partial Public Class frm_Employee
    Inherits System.Windows.Forms.Form

#Region "   イベント処理        Events"

    ''' <summary>
    ''' Handles KeyDown for the entry controls and picks the case by the sender's Name. Each
    ''' validator returns String.Empty when the text is accepted, or a message code for
    ''' Message.showMessage. On an error, focus and selection go back to the same field so the user
    ''' can retype. On success, focus moves to the next field in the chain. The next field can
    ''' depend on the calling form, the shown group or whether a control is enabled.
    ''' </summary>
    Private Sub eve_TxtEnterKeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)

        Dim strErrorCode As String
        Dim CurrentControlName As String

        If e.KeyCode = System.Windows.Forms.Keys.Enter Then
            CurrentControlName = CType(sender, Control).Name
            Select Case CurrentControlName
                Case txt_No.Name
                    ' fncIsValidKey reads the key field itself. An empty result means the number
                    ' may be used.
                    strErrorCode = fncIsValidKey()
                    If strErrorCode <> String.Empty Then
                        Message.showMessage(strErrorCode, Me.Text)
                        txt_No.Focus()
                        txt_No.SelectAll()
                    Else
                        ' Pads the accepted key to four digits, for example "12" becomes "0012",
                        ' and a longer number such as "12345" stays as it is. CInt would throw on
                        ' non-numeric text, so this line relies on fncIsValidKey having rejected
                        ' such text.
                        txt_No.Text = String.Format("{0:0000}", CInt(txt_No.Text))
                        ' subShowData loads the record before subSetMask runs, so the mask is set
                        ' for the loaded data. Focus moves on to the name only in update mode.
                        subShowData(txt_No.Text)
                        subSetMask()
                        If m_CurrentDMLmode = DML_MODE.UPDATE Then
                            txt_Name.Focus()
                            txt_Name.SelectAll()
                        End If
                    End If
                    ' This check sits outside the If/Else, so in delete mode focus ends on cmd_Fix
                    ' in both branches, including after an error message.
                    If m_CurrentDMLmode = DML_MODE.DELETE Then
                        cmd_Fix.Focus()
                    End If
                Case txt_Name.Name
                    ' The name is the only string field here that passes False as the third
                    ' argument; the others pass True. The numeric argument differs per field: 20
                    ' here, 10 for txt_Yaku, 40 for the address lines and 30 for the bank fields.
                    strErrorCode = CommonLibrary.fncIsValidString(txt_Name.Text, 20, False)
                    If strErrorCode <> String.Empty Then
                        Message.showMessage(strErrorCode, Me.Text)
                        txt_Name.Focus()
                        txt_Name.SelectAll()
                    Else
                        txt_furigana.Focus()
                        txt_furigana.SelectAll()
                    End If
                Case txt_furigana.Name
                    strErrorCode = CommonLibrary.fncIsValidString(txt_furigana.Text, 20, True)
                    If strErrorCode <> String.Empty Then
                        Message.showMessage(strErrorCode, Me.Text)
                        txt_furigana.Focus()
                        txt_furigana.SelectAll()
                    Else
                        txt_buka.Focus()
                        txt_buka.SelectAll()
                    End If
                Case txt_buka.Name
                    strErrorCode = CommonLibrary.fncIsValidString(txt_buka.Text, 20, True)
                    If strErrorCode <> String.Empty Then
                        Message.showMessage(strErrorCode, Me.Text)
                        txt_buka.Focus()
                        txt_buka.SelectAll()
                    Else
                        txt_Yaku.Focus()
                        txt_Yaku.SelectAll()
                    End If
                Case txt_Yaku.Name
                    strErrorCode = CommonLibrary.fncIsValidString(txt_Yaku.Text, 10, True)
                    If strErrorCode <> String.Empty Then
                        Message.showMessage(strErrorCode, Me.Text)
                        txt_Yaku.Focus()
                        txt_Yaku.SelectAll()
                    Else
                        txt_Postal.Focus()
                        txt_Postal.SelectAll()
                    End If
                Case txt_Postal.Name
                    strErrorCode = CommonLibrary.fncIsValidPostal(txt_Postal.Text, True)
                    If strErrorCode <> String.Empty Then
                        Message.showMessage(strErrorCode, Me.Text)
                        txt_Postal.Focus()
                        txt_Postal.SelectAll()
                    Else
                        txt_address1.Focus()
                        txt_address1.SelectAll()
                    End If
                Case txt_address1.Name
                    strErrorCode = CommonLibrary.fncIsValidString(txt_address1.Text, 40, True)
                    If strErrorCode <> String.Empty Then
                        Message.showMessage(strErrorCode, Me.Text)
                        txt_address1.Focus()
                        txt_address1.SelectAll()
                    Else
                        txt_address2.Focus()
                        txt_address2.SelectAll()
                    End If
                Case txt_address2.Name
                    strErrorCode = CommonLibrary.fncIsValidString(txt_address2.Text, 40, True)
                    If strErrorCode <> String.Empty Then
                        Message.showMessage(strErrorCode, Me.Text)
                        txt_address2.Focus()
                        txt_address2.SelectAll()
                    Else
                        ' Focus goes to whichever gender option is already checked, not always to
                        ' the first one.
                        If opt_Male.Checked = True Then
                            opt_Male.Focus()
                        Else
                            opt_Female.Focus()
                        End If
                    End If
                Case txt_Birth.Name

                    ' isValidday is passed the control itself, not its text. txtWareki is filled
                    ' by fncGetWareki in all three success branches. FRM_NENCHO is tested first,
                    ' so for that caller the flow ends at cmd_Fix whatever the group. Otherwise
                    ' the KOJIN group jumps to txt_6Month and every other group goes on to the
                    ' bank fields.
                    strErrorCode = CommonLibrary.isValidday(txt_Birth)
                    If strErrorCode <> String.Empty Then
                        Message.showMessage(strErrorCode, Me.Text)
                        txt_Birth.Focus()
                        txt_Birth.SelectAll()
                    Else
                        If m_calledForm = CALLED_FORM.FRM_NENCHO Then
                            txtWareki.Text = fncGetWareki()
                            cmd_Fix.Focus()
                        ElseIf m_showGroup = KOJIN_KIND.KOJIN Then
                            txtWareki.Text = fncGetWareki()
                            txt_6Month.Focus()
                            txt_6Month.SelectAll()
                        Else
                            txtWareki.Text = fncGetWareki()
                            txt_bank.Focus()
                            txt_bank.SelectAll()
                        End If
                    End If

                Case txt_bank.Name
                    strErrorCode = CommonLibrary.fncIsValidString(txt_bank.Text, 30, True)
                    If strErrorCode <> String.Empty Then
                        Message.showMessage(strErrorCode, Me.Text)
                        txt_bank.Focus()
                        txt_bank.SelectAll()
                    Else
                        txt_siten.Focus()
                        txt_siten.SelectAll()
                    End If
                Case txt_siten.Name
                    strErrorCode = CommonLibrary.fncIsValidString(txt_siten.Text, 30, True)
                    If strErrorCode <> String.Empty Then
                        Message.showMessage(strErrorCode, Me.Text)
                        txt_siten.Focus()
                        txt_siten.SelectAll()
                    Else
                        ' As with the gender options, focus moves to whichever account option is
                        ' currently checked.
                        If opt_Normal.Checked = True Then
                            opt_Normal.Focus()
                        Else
                            opt_touza.Focus()
                        End If
                    End If
                Case txt_Kouza.Name
                    ' Accepts up to seven digits in the range 0 to 9999999. After the check, a
                    ' non-empty value is padded to seven digits, for example "123" becomes
                    ' "0000123". Empty text is skipped because CInt would throw on it.
                    strErrorCode = CommonLibrary.fncIsValidDigit(txt_Kouza.Text, 7, 0, 9999999, True)
                    If strErrorCode <> String.Empty Then
                        Message.showMessage(strErrorCode, Me.Text)
                        txt_Kouza.Focus()
                        txt_Kouza.SelectAll()
                    Else
                        If Not String.IsNullOrEmpty(txt_Kouza.Text) Then
                            txt_Kouza.Text = String.Format("{0:0000000}", CInt(txt_Kouza.Text))
                        End If
                        ' The FURIKOMI group ends its chain here; the other groups continue to the
                        ' insurance combos.
                        If m_showGroup = KOJIN_KIND.FURIKOMI Then
                            cmd_Fix.Focus()
                        Else
                            cmb_Syakai.Focus()
                            cmb_Syakai.SelectAll()
                        End If
                    End If
                Case cmb_Syakai.Name
                    ' Focus goes to txt_Housyu only for strSyakaiHoken_Data(0, 0), the one value
                    ' for which subSetCMB_Mask enables txt_Housyu and cmb_Kaigo. Any other value
                    ' skips both.
                    If cmb_Syakai.SelectedValue = strSyakaiHoken_Data(0, 0) Then
                        txt_Housyu.Focus()
                        txt_Housyu.SelectAll()
                    Else
                        cmb_Koyou.Focus()
                        cmb_Koyou.SelectAll()
                    End If
                Case txt_Housyu.Name
                    strErrorCode = CommonLibrary.fncIsValidDigit(txt_Housyu.Text, 7, 0, 9999999, False)
                    If strErrorCode <> String.Empty Then
                        Message.showMessage(strErrorCode, Me.Text)
                        txt_Housyu.Focus()
                        txt_Housyu.SelectAll()
                    Else
                        cmb_Kaigo.Focus()
                        cmb_Kaigo.SelectAll()
                    End If
                Case cmb_Kaigo.Name
                    cmb_Koyou.Focus()
                    cmb_Koyou.SelectAll()
                Case cmb_Koyou.Name
                    ' txt_Fuyou is disabled by subSetCMB_Mask when cmb_Gensen holds
                    ' strGensenKind_Data(2, 0). In that case focus skips straight to cmb_Gensen.
                    If txt_Fuyou.Enabled = True Then
                        txt_Fuyou.Focus()
                        txt_Fuyou.SelectAll()
                    Else
                        cmb_Gensen.Focus()
                        cmb_Gensen.SelectAll()
                    End If
                Case txt_Fuyou.Name
                    ' Two digits, range 0 to 99.
                    strErrorCode = CommonLibrary.fncIsValidDigit(txt_Fuyou.Text, 2, 0, 99, False)
                    If strErrorCode <> String.Empty Then
                        Message.showMessage(strErrorCode, Me.Text)
                        txt_Fuyou.Focus()
                        txt_Fuyou.SelectAll()
                    Else
                        cmb_Gensen.Focus()
                        cmb_Gensen.SelectAll()
                    End If
                Case cmb_Gensen.Name
                    cmb_RousaiKubun.Focus()
                    cmb_RousaiKubun.SelectAll()
                Case cmb_RousaiKubun.Name
                    cmb_KoyouKubun.Focus()
                    cmb_KoyouKubun.SelectAll()
                Case cmb_KoyouKubun.Name
                    ' The HOKEN group ends its chain after the insurance combos.
                    If m_showGroup = KOJIN_KIND.HOKEN Then
                        cmd_Fix.Focus()
                    Else
                        txt_6Month.Focus()
                        txt_6Month.SelectAll()
                    End If
                Case txt_6Month.Name
                    strErrorCode = CommonLibrary.fncIsValidDigit(txt_6Month.Text, 7, 0, 9999999, False)
                    If strErrorCode <> String.Empty Then
                        Message.showMessage(strErrorCode, Me.Text)
                        txt_6Month.Focus()
                        txt_6Month.SelectAll()
                    Else
                        txt_Not6Month.Focus()
                        txt_Not6Month.SelectAll()
                    End If
                Case txt_Not6Month.Name
                    strErrorCode = CommonLibrary.fncIsValidDigit(txt_Not6Month.Text, 7, 0, 9999999, False)
                    If strErrorCode <> String.Empty Then
                        Message.showMessage(strErrorCode, Me.Text)
                        txt_Not6Month.Focus()
                        txt_Not6Month.SelectAll()
                    Else
                        ' And binds tighter than Or, so this reads as (FRM_SYOUYO And KOJIN)
                        ' Or ALL. ALL moves on to txt_Kazei whatever form called
                        ' this one.
                        If m_calledForm = CALLED_FORM.FRM_SYOUYO And m_showGroup = KOJIN_KIND.KOJIN Or m_showGroup = KOJIN_KIND.ALL Then
                            txt_Kazei.Focus()
                            txt_Kazei.SelectAll()
                        Else
                            cmd_Fix.Focus()
                        End If
                    End If
                Case txt_Kazei.Name
                    ' Uses the shorter overload: a digit count of 7 and no explicit range.
                    strErrorCode = CommonLibrary.fncIsValidDigit(txt_Kazei.Text, 7, False)
                    If strErrorCode <> String.Empty Then
                        Message.showMessage(strErrorCode, Me.Text)
                        txt_Kazei.Focus()
                        txt_Kazei.SelectAll()
                    Else
                        ' Only a form called from FRM_MENU continues to txt_Taisyoku. Any other
                        ' caller finishes at cmd_Fix.
                        If m_calledForm = CALLED_FORM.FRM_MENU Then
                            txt_Taisyoku.Focus()
                            txt_Taisyoku.SelectAll()
                        Else
                            cmd_Fix.Focus()
                        End If
                    End If
                Case txt_Taisyoku.Name
                    ' A blank value is allowed through. The Substring call is guarded because it
                    ' would throw on text shorter than four characters.
                    strErrorCode = CommonLibrary.isValidday(txt_Taisyoku)
                    If strErrorCode <> String.Empty Then
                        Message.showMessage(strErrorCode, Me.Text)
                        txt_Taisyoku.Focus()
                        txt_Taisyoku.SelectAll()
                    Else
                        If txt_Taisyoku.Text <> "" Then
                            ' The first four characters are the year part of the text, which
                            ' eveDateTxt_LostFocus formats as "0000/00/00". Only that year is
                            ' passed to fncJpnFormat_Display.
                            txtWareki2.Text = CommonLibrary.fncJpnFormat_Display(txt_Taisyoku.Text.Substring(0, 4))
                        End If
                        cmd_Fix.Focus()
                    End If
            End Select
            ' Suppressing the key press stops the Enter character from reaching the control.
            ' Escape is suppressed the same way and does nothing else.
            e.SuppressKeyPress = True
        ElseIf e.KeyCode = System.Windows.Forms.Keys.Escape Then
            e.SuppressKeyPress = True
        End If
    End Sub

    ''' <summary>
    ''' イベントハンドラです。
    ''' TextBoxの数値データにコンマを追加します。
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">An <see cref="System.EventArgs" /> that contains the event data.</param>
    Private Sub eveTxt_Valid(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Adds thousands separators to the numeric fields when they are validated. It undoes what
        ' eveTxtGotFocus did on entry, so the user edits plain digits and sees grouped digits
        ' afterwards.
        Dim CurrentControlName As String
        CurrentControlName = CType(sender, Control).Name
        Select Case CurrentControlName
            ' The key case is empty on purpose, so the zero-padded number is never given commas.
            Case txt_No.Name
            Case txt_Housyu.Name
                txt_Housyu.Text = CommonLibrary.AddComma(txt_Housyu.Text)
            Case txt_6Month.Name
                txt_6Month.Text = CommonLibrary.AddComma(txt_6Month.Text)
            Case txt_Not6Month.Name
                txt_Not6Month.Text = CommonLibrary.AddComma(txt_Not6Month.Text)
            Case txt_Kazei.Name
                txt_Kazei.Text = CommonLibrary.AddComma(txt_Kazei.Text)
            Case txt_Fuyou.Name
                txt_Fuyou.Text = CommonLibrary.AddComma(txt_Fuyou.Text)
        End Select
    End Sub

    ''' <summary>
    ''' GotFocus eventhandlerです。TextBox.Text内にコンマが存在する場合に
    ''' 取り除きます。
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">An <see cref="System.EventArgs" /> that contains the event data.</param>
    Private Sub eveTxtGotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            ' sender is used late bound, so Enabled and ReadOnly are looked up at run time. A
            ' control without ReadOnly throws, and the Catch below silently ignores it. VB's And
            ' evaluates both sides.
            If sender.Enabled And Not sender.ReadOnly Then
                Dim temp As Decimal = CommonLibrary.ToDecimal(sender.Text)
                ' A value of zero leaves the text as it is. Any other value is replaced by the
                ' Decimal's default string form, which has no group separators.
                If 0 <> temp Then
                    sender.Text = temp
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' LostFocus eventhandlerです。TextBox.TextをFormatします。
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">An <see cref="System.EventArgs" /> that contains the event data.</param>
    Private Sub evePostalTxt_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            ' Formats a seven-digit number as a postal code, for example 1234567 becomes
            ' "123-4567" and 12345 becomes "001-2345". Text that already contains the hyphen, or
            ' any other non-numeric text, makes CInt throw, and the text is left unchanged. This
            ' makes a second LostFocus harmless.
            sender.Text = Format(CInt(sender.Text), "000-0000")
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' LostFocus eventhandlerです。TextBox.TextをFormatします。
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">An <see cref="System.EventArgs" /> that contains the event data.</param>
    Private Sub eveDateTxt_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            ' Turns eight digits into the slash form, for example 12345678 becomes "1234/56/78".
            ' Already-formatted or non-numeric text fails CInt and stays as typed. No date check
            ' is made here; isValidday does that on Enter.
            sender.Text = Format(CInt(sender.Text), "0000/00/00")
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' CheckChanged eventhandlerです。
    ''' 選択されたModeから処理を決定します。
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">An <see cref="System.EventArgs" /> that contains the event data.</param>
    Private Sub eveOpt_Checked(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim CurrentControlName As String
        ' The mode is taken from the sender's name without reading its Checked state. Any change
        ' resets m_blnValidKey, so a key accepted earlier no longer counts. subSetMask then
        ' re-applies the mask for the new mode.
        CurrentControlName = CType(sender, Control).Name
        Select Case CurrentControlName
            Case opt_Update.Name
                m_CurrentDMLmode = DML_MODE.UPDATE
            Case opt_Delete.Name
                m_CurrentDMLmode = DML_MODE.DELETE
        End Select
        m_blnValidKey = False
        subSetMask()
    End Sub

    ''' <summary>
    ''' Clickイベントハンドラです。
    ''' Button.Nameから処理を決定します。
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">An <see cref="System.EventArgs" /> that contains the event data.</param>
    Private Sub eveCmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim CurrentControlName As String
        Dim strErrorCode As String
        ' Dispatches on the clicked button's Name.
        CurrentControlName = CType(sender, Control).Name
        Select Case CurrentControlName
            Case cmd_Fix.Name
                Select Case m_CurrentDMLmode
                    Case DML_MODE.UPDATE
                        ' fncCheckError returns True when something is wrong. The method then
                        ' returns before subDataSet, leaving the grid and the Changed flag
                        ' untouched.
                        If fncCheckError() Then
                            Return
                        End If
                        subDataSet()
                    Case DML_MODE.DELETE
                        ' The key is checked again before deleting, because it may have been
                        ' edited since Enter was pressed.
                        strErrorCode = fncIsValidKey()
                        If strErrorCode <> String.Empty Then
                            Message.showMessage(strErrorCode, Me.Text)
                            txt_No.Focus()
                            txt_No.SelectAll()
                            Return
                        End If
                        subDeleteItem()
                End Select
                ' Reached after a successful update or delete. Changed is set, the grid is
                ' refreshed and sorted by dgv_C_no, and focus moves to cmd_Write for the next
                ' step.
                Changed = True
                subMaskGridData()
                dgv_Data.Sort(dgv_C_no, System.ComponentModel.ListSortDirection.Ascending)
                cmd_Write.Focus()

            Case cmd_Clear.Name
                ' Clearing happens only if the user answers OK to the INF0006 prompt.
                If Library.Message.showMessage("INF0006", Me.Text) = Windows.Forms.DialogResult.OK Then
                    subClear()
                End If

            Case cmd_Write.Name
                If Library.Message.showMessage("INF0002", Me.Text) = Windows.Forms.DialogResult.OK Then
                    ' The wait cursor is shown while the CSV data is written and restored
                    ' afterwards.
                    Cursor.Current = Cursors.WaitCursor
                    subWriteCSVData()
                    subWriteCSVData()
                    Cursor.Current = Cursors.Default
                End If
                ' When another form called this one, the form sets m_blnError and closes after the
                ' write prompt, whichever answer was given. Only the FRM_MENU caller stays open.
                If m_calledForm <> CALLED_FORM.FRM_MENU Then
                    m_blnError = True
                    Me.Close()
                End If
                txt_No.Focus()
            Case cmd_Close.Name
                Me.Close()
            Case cmd_Select.Name
                ' The selection dialog passes its choice back through Library.Common.strShainCD.
                ' An empty value means nothing was picked. cmd_Select is disabled only in update
                ' mode, after a record has been loaded.
                frm_Employee_Select.ShowDialog()
                If Library.Common.strShainCD <> "" Then
                    subShowData(Library.Common.strShainCD)
                    subSetMask()
                    If m_CurrentDMLmode = DML_MODE.UPDATE Then
                        txt_Name.Focus()
                        txt_Name.SelectAll()
                        cmd_Select.Enabled = False
                    End If
                End If
        End Select
    End Sub

    ''' <summary>
    ''' DoubleClick eventhandlerです。
    ''' Dgvから選択されたデータを表示します。
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">An <see cref="System.EventArgs" /> that contains the event data.</param>
    Private Sub eveDgv_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim CurrentControlName As String

        ' Picking from the grid is allowed only when the form was opened from FRM_MENU.
        If m_calledForm <> CALLED_FORM.FRM_MENU Then
            Return
        End If

        CurrentControlName = CType(sender, Control).Name
        Select Case CurrentControlName
            Case dgv_Data.Name
                ' Skips the new-row placeholder, a missing current row or an empty first cell, any
                ' of which would fail at ToString.
                If dgv_Data.CurrentRow Is Nothing OrElse dgv_Data.CurrentRow.IsNewRow OrElse dgv_Data.CurrentRow.Cells(0).Value Is Nothing Then
                    Return
                End If
                subShowData(dgv_Data.CurrentRow.Cells(0).Value.ToString)
                ' The key comes from an existing grid row, so m_blnValidKey is set directly
                ' instead of going through fncIsValidKey.
                m_blnValidKey = True
                subSetMask()
                txt_Name.Focus()
                txt_Name.SelectAll()
        End Select
    End Sub

    ''' <summary>
    ''' ComboBox SelectedIndexChangeイベントハンドラ
    ''' </summary>
    Private Sub eveCmB_Change(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' sender.Name is late bound. After the dependent values are reset, subSetMask runs for
        ' every combo that uses this handler, not only the two handled here.
        Select Case sender.Name
            Case cmb_Gensen.Name
                subSetGensenCMB()

            Case cmb_Syakai.Name
                subSetSyakaiCMB()

        End Select
        subSetMask()

    End Sub

    Private Sub subSetGensenCMB()
        ' For strGensenKind_Data(2, 0), and for any value not listed, txt_Fuyou is forced to 0.
        ' These match the cases in which subSetCMB_Mask disables txt_Fuyou. The other cases assign
        ' the combo's current value back to it.
        Select Case cmb_Gensen.SelectedValue
            Case strGensenKind_Data(2, 0)
                txt_Fuyou.Text = 0
                Me.cmb_Gensen.SelectedValue = strGensenKind_Data(2, 0)
            Case strGensenKind_Data(0, 0)
                Me.cmb_Gensen.SelectedValue = strGensenKind_Data(0, 0)
            Case strGensenKind_Data(1, 0)
                Me.cmb_Gensen.SelectedValue = strGensenKind_Data(1, 0)
            Case Else
                txt_Fuyou.Text = 0
        End Select
    End Sub

    Private Sub subSetSyakaiCMB()
        ' For strSyakaiHoken_Data(1, 0), (2, 0) and any unlisted value, txt_Housyu is zeroed; the
        ' first two also set cmb_Kaigo to strKaigoHoken_Data(0, 0). Only strSyakaiHoken_Data(0, 0)
        ' selects strKaigoHoken_Data(1, 0), the same default subClearText uses. Case Else leaves
        ' cmb_Kaigo alone.
        Select Case cmb_Syakai.SelectedValue
            Case strSyakaiHoken_Data(2, 0)
                txt_Housyu.Text = 0
                Me.cmb_Kaigo.SelectedValue = strKaigoHoken_Data(0, 0)
            Case strSyakaiHoken_Data(1, 0)
                txt_Housyu.Text = 0
                Me.cmb_Kaigo.SelectedValue = strKaigoHoken_Data(0, 0)
            Case strSyakaiHoken_Data(0, 0)
                Me.cmb_Kaigo.SelectedValue = strKaigoHoken_Data(1, 0)
            Case Else
                txt_Housyu.Text = 0
        End Select
    End Sub


    Private Sub subSetCMB_Mask()

        ' Changes only Enabled states; the values are set by subSetGensenCMB and subSetSyakaiCMB.
        ' txt_Fuyou is disabled only for strGensenKind_Data(2, 0).
        Select Case cmb_Gensen.SelectedValue
            Case strGensenKind_Data(2, 0)
                txt_Fuyou.Enabled = False
            Case Else
                txt_Fuyou.Enabled = True
        End Select
        ' Only strSyakaiHoken_Data(0, 0) enables txt_Housyu and cmb_Kaigo. Every other value,
        ' listed or not, disables both, which matches the cases in which subSetSyakaiCMB zeroes
        ' txt_Housyu.
        Select Case cmb_Syakai.SelectedValue
            Case strSyakaiHoken_Data(2, 0)
                Me.txt_Housyu.Enabled = False
                Me.cmb_Kaigo.Enabled = False
            Case strSyakaiHoken_Data(1, 0)
                Me.txt_Housyu.Enabled = False
                Me.cmb_Kaigo.Enabled = False
            Case strSyakaiHoken_Data(0, 0)
                Me.txt_Housyu.Enabled = True
                Me.cmb_Kaigo.Enabled = True
            Case Else
                Me.txt_Housyu.Enabled = False
                Me.cmb_Kaigo.Enabled = False
        End Select
    End Sub

    Private Sub subClear()
        ' subClearText must run first so that the two combo routines work on the default
        ' selections. With those defaults, cmb_Kaigo ends up at strKaigoHoken_Data(1, 0), and
        ' txt_Fuyou and txt_Housyu stay enabled.
        subClearText()
        dgv_Data.AutoResizeColumns(Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells)
        ' A cleared form has no accepted key, so the flag is reset before the mask is applied.
        m_blnValidKey = False
        Call subSetGensenCMB()
        Call subSetSyakaiCMB()
        subSetMask()
        Me.txt_No.Focus()
        Me.txt_No.SelectAll()
    End Sub

    Private Sub subClearText()
        Me.txt_No.Text = Nothing
        Me.txt_Name.Text = Nothing
        Me.txt_furigana.Text = Nothing
        Me.txt_buka.Text = Nothing
        Me.txt_Yaku.Text = Nothing
        Me.txt_Postal.Text = Nothing
        Me.txt_address1.Text = Nothing
        Me.txt_address2.Text = Nothing
        ' The option pairs are set explicitly to their first choice, male and normal, so a cleared
        ' form never has neither option checked.
        Me.opt_Male.Checked = True
        Me.opt_Female.Checked = False
        Me.txt_Birth.Text = Nothing
        Me.txt_bank.Text = Nothing
        Me.txt_siten.Text = Nothing
        Me.opt_Normal.Checked = True
        Me.opt_touza.Checked = False
        Me.txt_Kouza.Text = Nothing
        ' txt_Kazei is emptied here and set to 0 again below, so its final text is "0".
        Me.txt_Kazei.Text = Nothing
        Me.txt_Taisyoku.Text = Nothing
        Me.txtWareki.Text = Nothing
        Me.txtWareki2.Text = Nothing
        ' Each combo returns to its first entry. For cmb_Gensen and cmb_Syakai, these are the
        ' values that subSetCMB_Mask treats as enabling their dependent fields.
        Me.cmb_Gensen.SelectedValue = strGensenKind_Data(0, 0)
        Me.cmb_Syakai.SelectedValue = strSyakaiHoken_Data(0, 0)
        Me.cmb_Kaigo.SelectedValue = strKaigoHoken_Data(1, 0)
        Me.cmb_Koyou.SelectedValue = strKoyouHoken_Data(0, 0)
        Me.cmb_KoyouKubun.SelectedValue = strKoyouKbn_Data(0, 0)
        Me.cmb_RousaiKubun.SelectedValue = strRousaiKbn_Data(0, 0)
        ' The numeric fields get the integer 0, which converts implicitly to the text "0".
        ' eveTxtGotFocus leaves zero as it is.
        Me.txt_Fuyou.Text = 0
        Me.txt_Housyu.Text = 0
        Me.txt_6Month.Text = 0
        Me.txt_Not6Month.Text = 0
        Me.txt_Kazei.Text = 0
    End Sub



#End Region

End Class
