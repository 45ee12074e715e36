' Handles the employee form's key validation, input locking and the transfer of records between
' the in-memory table m_strData, the edit controls and the grid dgv_Data. f_subShowData runs
' fncInitCheck and subReadCSVData, then calls subShowData to load one record into the controls and
' subSetMask to lock or unlock them. fncCheckError validates the fields in a fixed order, starting
' with fncIsValidKey, which normalises the key, sets m_blnValidKey and re-applies the mask.
' subDataSet writes the controls back into one row of m_strData. subSetGridData then rebuilds the
' grid, and subMaskGridData greys out rows flagged as deleted. m_strData, m_blnValidKey and
' m_CurrentDMLmode are the state these methods share.
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports Library
Imports Library.CommonLibrary

Partial Public Class frm_Employee
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets which controls are enabled, using m_CurrentDMLmode and m_blnValidKey. Delete mode or an
    ''' invalid key disables every input and enables cmd_Select. Update mode with a valid key
    ''' enables the inputs and disables cmd_Select. Any other combination leaves the input controls
    ''' as they were. The last block always runs: the number box and cmd_Fix are switched in
    ''' opposite directions, so an accepted key locks the number and enables cmd_Fix.
    ''' </summary>
    Private Sub subSetMask()
        ' Either condition alone locks the inputs, so a valid key in delete mode still gets a
        ' read-only form.
        If m_CurrentDMLmode = DML_MODE.DELETE Or Not m_blnValidKey Then
            Me.txt_Name.Enabled = False
            Me.txt_furigana.Enabled = False
            Me.txt_buka.Enabled = False
            Me.txt_Yaku.Enabled = False
            Me.txt_Postal.Enabled = False
            Me.txt_address1.Enabled = False
            Me.txt_address2.Enabled = False
            Me.opt_Male.Enabled = False
            Me.opt_Female.Enabled = False
            Me.txt_Birth.Enabled = False
            Me.txt_bank.Enabled = False
            Me.txt_siten.Enabled = False
            Me.opt_Normal.Enabled = False
            Me.opt_touza.Enabled = False
            Me.txt_Kouza.Enabled = False
            Me.txt_Fuyou.Enabled = False
            Me.cmb_Gensen.Enabled = False
            Me.txt_Taisyoku.Enabled = False
            Me.txt_Not6Month.Enabled = False
            Me.txt_6Month.Enabled = False
            Me.cmb_KoyouKubun.Enabled = False
            Me.cmb_RousaiKubun.Enabled = False
            Me.cmb_Syakai.Enabled = False
            Me.cmb_Koyou.Enabled = False
            Me.txt_Kazei.Enabled = False
            Me.txt_Housyu.Enabled = False
            Me.cmb_Kaigo.Enabled = False
            Me.cmd_Select.Enabled = True
        End If
        If m_CurrentDMLmode = DML_MODE.UPDATE AndAlso m_blnValidKey Then
            Me.txt_Name.Enabled = True
            Me.txt_furigana.Enabled = True
            Me.txt_buka.Enabled = True
            Me.txt_Yaku.Enabled = True
            Me.txt_Postal.Enabled = True
            Me.txt_address1.Enabled = True
            Me.txt_address2.Enabled = True
            Me.opt_Male.Enabled = True
            Me.opt_Female.Enabled = True
            Me.txt_Birth.Enabled = True
            Me.txt_bank.Enabled = True
            Me.txt_siten.Enabled = True
            Me.opt_Normal.Enabled = True
            Me.opt_touza.Enabled = True
            Me.txt_Kouza.Enabled = True
            Me.txt_Fuyou.Enabled = True
            Me.cmb_Gensen.Enabled = True
            Me.txt_Taisyoku.Enabled = True
            Me.txt_Not6Month.Enabled = True
            Me.txt_6Month.Enabled = True
            Me.txt_Kazei.Enabled = True
            Me.cmb_KoyouKubun.Enabled = True
            Me.cmb_RousaiKubun.Enabled = True
            Me.cmb_Syakai.Enabled = True
            Me.cmb_Koyou.Enabled = True
            Me.cmd_Select.Enabled = False
            ' This runs after the combos have been enabled, so any state it gives them is not
            ' overwritten by the assignments above.
            subSetCMB_Mask()
        End If

        ' Example: when fncIsValidKey rejects a key, m_blnValidKey is False, so txt_No stays
        ' editable and cmd_Fix stays off until a valid number is entered.
        If m_blnValidKey Then
            Me.txt_No.Enabled = False
            Me.cmd_Fix.Enabled = True
        Else
            Me.txt_No.Enabled = True
            Me.cmd_Fix.Enabled = False
        End If

    End Sub


    ''' <summary>
    ''' Toggles the delete flag of the m_strData row whose NO equals txt_No.Text exactly, so the
    ''' text must already be in the padded four-digit form that fncIsValidKey produces. The flag is
    ''' held as the strings Boolean.TrueString or Boolean.FalseString. Only marking a row asks for
    ''' confirmation; unmarking an already flagged row happens without a prompt. If no row matches,
    ''' nothing changes.
    ''' </summary>
    Private Sub subDeleteItem()
        For i As Integer = 0 To 50
            ' 先頭からグリッドの行を比較する
            ' 現在表示されているレコードと
            If m_strData(i, CSV_EMPLOYEE.NO) = txt_No.Text Then
                'もし削除フラグがfalseだったら削除確認メッセージを表示
                If Not m_strData(i, CSV_EMPLOYEE.DELETE_FLG) = Boolean.TrueString Then

                    ' Any answer other than OK leaves the flag unchanged and ends the method.
                    If message.showMessage("INF0001", Me.Text) <> DialogResult.OK Then
                        Exit Sub
                    End If
                End If
                '削除フラグの反転
                m_strData(i, CSV_EMPLOYEE.DELETE_FLG) = CStr(IIf(m_strData(i, CSV_EMPLOYEE.DELETE_FLG) = Boolean.TrueString, Boolean.FalseString, Boolean.TrueString))
                ' Only the first matching row is toggled.
                Exit For
            End If
        Next i
    End Sub

    ''' <summary>
    ''' Recolours the grid from the delete flags in m_strData. Each slot's NO is passed to
    ''' subSetColor, which paints the matching grid rows. A flagged row turns gray and every other
    ''' row gets the normal window colour, so a row that was unflagged loses its gray.
    ''' </summary>
    Private Sub subMaskGridData()

        For index As Integer = 0 To 49
            If m_strData(index, CSV_EMPLOYEE.DELETE_FLG) = Boolean.TrueString Then
                subSetColor(System.Drawing.Color.Gray, m_strData(index, CSV_EMPLOYEE.NO))
            Else
                subSetColor(System.Drawing.SystemColors.Window, m_strData(index, CSV_EMPLOYEE.NO))
            End If

        Next
        ' subClear runs here on every recolour, so every grid rebuild through subSetGridData is
        ' followed by it.
        subClear()
    End Sub


    ''' <summary>
    ''' Paints every cell of each grid row whose NO cell equals code. CSV_EMPLOYEE.NO is used as the
    ''' grid column index, so this relies on the grid columns following the CSV column order. A code
    ''' that matches no row changes nothing.
    ''' </summary>
    Private Sub subSetColor(ByVal color As System.Drawing.Color, ByVal code As String)
        For Item1 As Integer = 0 To dgv_Data.RowCount - 1
            If dgv_Data(CSV_EMPLOYEE.NO, Item1).Value = code Then
                For Item2 As Integer = 0 To dgv_Data.Columns.Count - 1
                    dgv_Data(Item2, Item1).Style.BackColor = color
                Next Item2
            End If
        Next Item1
    End Sub

    ''' <summary>
    ''' Returns True on failure and False when everything is ready, after showing the message that
    ''' matches the failure. The data folder is Data_Path followed by the company code and a
    ''' backslash, so Data_Path must end with a separator. For example, "data\" with code "0001"
    ''' gives "data\0001\". The company file path is Data_Path joined directly to Company_FileName.
    ''' </summary>
    Private Function fncInitCheck() As Boolean

        '会社コードの確認
        If String.IsNullOrEmpty(strCompanyCode) Then
            m_blnError = True
            message.showMessage("ERR0011", Me.Text)
            Return True
        End If


        Dim strCompanyFile As String

        ' Any exception from reading the configuration is reported as ERR0002.
        Try

            '会社情報ファイルの設定
            strCompanyFile = xmlEdit.ReadConfig("Data_Path") & xmlEdit.ReadConfig("Company_FileName")
            'データフォルダの設定
            m_strDirectory = xmlEdit.ReadConfig("Data_Path") & strCompanyCode & "\"
            'ファイル名の設定
            m_strFileName = xmlEdit.ReadConfig("Employee_FileName")

            '情報メッセージ
            tsLbl_info.Text = xmlEdit.ReadConfig("guide")

        Catch ex As Exception
            message.showMessage("ERR0002", Me.Text)
            Return True
        End Try

        'フォルダ存在チェック
        If String.IsNullOrEmpty(m_strDirectory) Or String.IsNullOrEmpty(m_strFileName) Then
            m_blnError = True
            message.showMessage("ERR0002", Me.Text)
            Return True
        ElseIf Not My.Computer.FileSystem.DirectoryExists(m_strDirectory) Then
            m_blnError = True
            message.showMessage("ERR0011", Me.Text)
            Return True
        End If

        ' A missing company file also closes the form before returning, and the caller
        ' f_subShowData then disposes it.
        If (Not My.Computer.FileSystem.FileExists(strCompanyFile)) Then
            Call message.showMessage("ERR0003", Me.Text)
            Call Me.Close()
            m_blnError = True
            Return True
        End If


        Return False

    End Function

    ''' <summary>
    ''' Validates the inputs in screen order and stops at the first failure. It shows the error code
    ''' returned by the validator, then focuses and selects the offending box so the user can retype
    ''' it, and returns True. False means every check passed.
    ''' </summary>
    Private Function fncCheckError() As Boolean

        Dim strErr As String = String.Empty


        ' The key is checked first because fncIsValidKey also rewrites txt_No, updates
        ' m_blnValidKey and refreshes the mask before any other field is examined.
        strErr = fncIsValidKey()
        If string.Empty <> strErr Then
            message.showMessage(strErr, Me.Text)
            txt_No.Focus()
            txt_No.SelectAll()
            Return True

        End If

        ' The number is the length limit passed to the validator: 20 here, 10 for txt_Yaku, 40 for
        ' the address lines and 30 for the bank fields. The name passes False as the last argument
        ' where the other text fields pass True.
        strErr = fncIsValidString(txt_Name.Text, 20, False)
        If String.Empty <> strErr Then
            message.showMessage(strErr, Me.Text)
            txt_Name.Focus()
            txt_Name.SelectAll()
            Return True
        End If

        strErr = fncIsValidString(txt_furigana.Text, 20, True)
        If String.Empty <> strErr Then
            message.showMessage(strErr, Me.Text)
            txt_furigana.Focus()
            txt_furigana.SelectAll()
            Return True
        End If


        strErr = fncIsValidString(txt_buka.Text, 20, True)
        If String.Empty <> strErr Then
            message.showMessage(strErr, Me.Text)
            txt_buka.Focus()
            txt_buka.SelectAll()
            Return True
        End If

        strErr = fncIsValidString(txt_Yaku.Text, 10, True)
        If String.Empty <> strErr Then
            message.showMessage(strErr, Me.Text)
            txt_Yaku.Focus()
            txt_Yaku.SelectAll()
            Return True
        End If


        ' Unlike the others, the postal check receives the control itself rather than its text.
        strErr = isValidZipCode(txt_Postal)
        If String.Empty <> strErr Then
            message.showMessage(strErr, Me.Text)
            txt_Postal.Focus()
            txt_Postal.SelectAll()
            Return True
        End If


        strErr = fncIsValidString(txt_address1.Text, 40, True)
        If String.Empty <> strErr Then
            message.showMessage(strErr, Me.Text)
            txt_address1.Focus()
            txt_address1.SelectAll()
            Return True
        End If


        strErr = fncIsValidString(txt_address2.Text, 40, True)
        If String.Empty <> strErr Then
            message.showMessage(strErr, Me.Text)
            txt_address2.Focus()
            txt_address2.SelectAll()
            Return True
        End If

        strErr = fncIsValidDate(txt_Birth.Text, True)
        If String.Empty <> strErr Then
            message.showMessage(strErr, Me.Text)
            txt_Birth.Focus()
            txt_Birth.SelectAll()
            Return True
        End If

        strErr = fncIsValidString(txt_bank.Text, 30, True)
        If String.Empty <> strErr Then
            message.showMessage(strErr, Me.Text)
            txt_bank.Focus()
            txt_bank.SelectAll()
            Return True
        End If


        strErr = fncIsValidString(txt_siten.Text, 30, True)
        If String.Empty <> strErr Then
            message.showMessage(strErr, Me.Text)
            txt_siten.Focus()
            txt_siten.SelectAll()
            Return True
        End If

        ' The account number and the amount fields use a width of 7 and a range of 0 to 9999999.
        ' Only this field passes True as the last argument.
        strErr = fncIsValidDigit(txt_Kouza.Text, 7, 0, 9999999, True)
        If String.Empty <> strErr Then
            message.showMessage(strErr, Me.Text)
            txt_Kouza.Focus()
            txt_Kouza.SelectAll()
            Return True
        End If


        strErr = fncIsValidDigit(txt_Housyu.Text, 7, 0, 9999999, False)
        If String.Empty <> strErr Then
            message.showMessage(strErr, Me.Text)
            txt_Housyu.Focus()
            txt_Housyu.SelectAll()
            Return True
        End If

        ' This field allows at most 2 digits, within 0 to 99.
        strErr = fncIsValidDigit(txt_Fuyou.Text, 2, 0, 99, False)
        If String.Empty <> strErr Then
            message.showMessage(strErr, Me.Text)
            txt_Fuyou.Focus()
            txt_Fuyou.SelectAll()
            Return True
        End If

        strErr = fncIsValidDigit(txt_6Month.Text, 7, 0, 9999999, False)
        If String.Empty <> strErr Then
            message.showMessage(strErr, Me.Text)
            txt_6Month.Focus()
            txt_6Month.SelectAll()
            Return True
        End If

        strErr = fncIsValidDigit(txt_Not6Month.Text, 7, 0, 9999999, False)
        If String.Empty <> strErr Then
            message.showMessage(strErr, Me.Text)
            txt_Not6Month.Focus()
            txt_Not6Month.SelectAll()
            Return True
        End If

        ' This call uses a shorter argument list, with no range, unlike the other numeric checks.
        strErr = fncIsValidDigit(txt_Kazei.Text, 7, False)
        If String.Empty <> strErr Then
            message.showMessage(strErr, Me.Text)
            txt_Kazei.Focus()
            txt_Kazei.SelectAll()
            Return True
        End If

        strErr = fncIsValidDate(txt_Taisyoku.Text, True)
        If String.Empty <> strErr Then
            message.showMessage(strErr, Me.Text)
            txt_Taisyoku.Focus()
            txt_Taisyoku.SelectAll()
            Return True
        End If

        Return False

    End Function

    ''' <summary>
    ''' Returns an error code, or String.Empty when the key is acceptable, and sets m_blnValidKey to
    ''' match. The key is first padded to four digits, so "12" becomes "0012". A non-numeric or
    ''' empty key makes CInt throw and yields ERR0001. Exit Try jumps straight past the checks, so
    ''' the first failure wins. subSetMask always runs at the end, so the form locks or unlocks
    ''' according to the result.
    ''' </summary>
    Private Function fncIsValidKey() As String

        Dim strErr As String = String.Empty

        m_blnValidKey = True

        Try
            ' A value such as 12345 keeps all five digits after formatting and is left to the
            ' width check below.
            txt_No.Text = String.Format("{0:0000}", CInt(txt_No.Text))
            If CInt(txt_No.Text) = 0 Then
                strErr = "ERR0006"
                m_blnValidKey = False
                Exit Try
            End If

            If String.Empty <> fncIsValidDigit(txt_No.Text, 4, 1, 9999, False) Then
                ' The check is run a second time to capture its error code.
                strErr = fncIsValidDigit(txt_No.Text, 4, 1, 9999, False)
                m_blnValidKey = False
                Exit Try
            End If

            ' Update mode rejects a key with ERR0027 only when there is no empty slot left and the
            ' number is not already present. An existing number is edited in place, and a new one
            ' takes a free slot.
            If m_CurrentDMLmode = DML_MODE.UPDATE Then
                If Not IsFind(m_strData, CSV_EMPLOYEE.NO, String.Empty) And _
                    Not IsFind(m_strData, CSV_EMPLOYEE.NO, txt_No.Text) Then

                    strErr = "ERR0027"
                    m_blnValidKey = False
                    Exit Try
                End If

            ElseIf m_CurrentDMLmode = DML_MODE.DELETE Then
                ' Delete mode requires the number to exist in m_strData.
                If Not IsFind(m_strData, CSV_EMPLOYEE.NO, txt_No.Text) Then
                    strErr = "ERR0007"
                    m_blnValidKey = False
                    Exit Try
                End If
            End If

        Catch Ex As Exception
            strErr = "ERR0001"
            m_blnValidKey = False
        End Try
        subSetMask()
        Return strErr

    End Function

    ''' <summary>
    ''' Returns fncJpnFormat_Display of the first four characters of txt_Birth, or "" when the box
    ''' is empty. It relies on the text starting with the four-character year of the slash-separated
    ''' date.
    ''' </summary>
    Private Function fncGetWareki() As String

        Dim strWareki As String = ""

        If txt_Birth.Text <> "" Then

            strWareki = fncJpnFormat_Display(txt_Birth.Text.Substring(0, 4))
            Return strWareki
        Else
            strWareki = ""
            Return strWareki
        End If

    End Function

    ''' <summary>
    ''' Writes the screen into m_strData. It uses the row whose NO matches the key; when there is
    ''' none, it uses the first slot whose NO is empty. Text is trimmed and the key is re-padded
    ''' after spaces are removed. After writing, it rebuilds the grid, clears the form when opened
    ''' from the menu, and sets Changed.
    ''' </summary>
    Private Sub subDataSet()

        Dim index As Integer

        ' 現在のレコードを探してindexに設定する
        If Not IsFind(m_strData, CSV_EMPLOYEE.NO, txt_No.Text, index) Then
            ' 見つけられなければ 新規に index は空きレコードを指す
            IsFind(m_strData, CSV_EMPLOYEE.NO, String.Empty, index)
        End If

        ' 入力されたデータをm_strDataに設定する
        m_strData(index, CSV_EMPLOYEE.NO) = String.Format("{0:0000}", CInt(KillSpace(txt_No.Text)))
        m_strData(index, CSV_EMPLOYEE.NAME) = TrimSpace(txt_Name.Text)
        m_strData(index, CSV_EMPLOYEE.FURIGANA) = TrimSpace(txt_furigana.Text)
        m_strData(index, CSV_EMPLOYEE.BUKA) = TrimSpace(txt_buka.Text)
        m_strData(index, CSV_EMPLOYEE.YAKU) = TrimSpace(txt_Yaku.Text)
        m_strData(index, CSV_EMPLOYEE.ADDRESS1) = TrimSpace(txt_address1.Text)
        m_strData(index, CSV_EMPLOYEE.ADDRESS2) = TrimSpace(txt_address2.Text)
        ' The radio choice is stored as CStr of the enum value and is read back with CDbl in
        ' subSetGridData and subShowData.
        m_strData(index, CSV_EMPLOYEE.GENDER) = CStr(IIf(opt_Male.Checked, GENDER_KIND.Male, GENDER_KIND.Female))
        m_strData(index, CSV_EMPLOYEE.BANK) = TrimSpace(txt_bank.Text)
        m_strData(index, CSV_EMPLOYEE.SITEN) = TrimSpace(txt_siten.Text)
        m_strData(index, CSV_EMPLOYEE.YOKIN) = CStr(IIf(opt_Normal.Checked, YOKIN_KIND.Normal, YOKIN_KIND.TOUZA))
        If Not String.IsNullOrEmpty(txt_Kouza.Text) Then
            ' The account number is zero-padded to seven digits, so "123" is stored as "0000123".
            ' An empty box stays empty instead of making CInt throw.
            m_strData(index, CSV_EMPLOYEE.KOUZA) = String.Format("{0:0000000}", CInt(txt_Kouza.Text))
        Else
            m_strData(index, CSV_EMPLOYEE.KOUZA) = String.Empty
        End If
        m_strData(index, CSV_EMPLOYEE.GENSEN) = CStr(cmb_Gensen.SelectedValue)
        m_strData(index, CSV_EMPLOYEE.SYAKAI) = CStr(cmb_Syakai.SelectedValue)
        m_strData(index, CSV_EMPLOYEE.KAIGO) = CStr(cmb_Kaigo.SelectedValue)
        m_strData(index, CSV_EMPLOYEE.KOYOU) = CStr(cmb_Koyou.SelectedValue)
        m_strData(index, CSV_EMPLOYEE.KOYOU_KUBUN) = CStr(cmb_KoyouKubun.SelectedValue)
        m_strData(index, CSV_EMPLOYEE.ROUSAI_KUBUN) = CStr(cmb_RousaiKubun.SelectedValue)
        m_strData(index, CSV_EMPLOYEE.FUYOU) = txt_Fuyou.Text
        ' Amounts are stored in the form AddComma returns.
        m_strData(index, CSV_EMPLOYEE.HOUSYU) = AddComma(txt_Housyu.Text)
        m_strData(index, CSV_EMPLOYEE.SIX_MONTH) = AddComma(txt_6Month.Text)
        m_strData(index, CSV_EMPLOYEE.NOT_SIX_MONTH) = AddComma(txt_Not6Month.Text)
        ' The hyphen is removed before storing, so "123-4567" is saved as "1234567", which is the
        ' seven-character form that subSetGridData re-hyphenates.
        Dim tmpStr As String = KillSpace(txt_Postal.Text.Replace("-", String.Empty))
        If String.Empty = tmpStr Then
            m_strData(index, CSV_EMPLOYEE.POSTAL) = String.Empty
        Else
            m_strData(index, CSV_EMPLOYEE.POSTAL) = tmpStr
        End If

        ' The slashes are removed, so "yyyy/mm/dd" is saved as "yyyymmdd", the eight-character
        ' form that subSetGridData expects.
        tmpStr = KillSpace(txt_Birth.Text.Replace("/", String.Empty))
        If String.Empty = tmpStr Then
            m_strData(index, CSV_EMPLOYEE.BIRTH) = String.Empty
        Else
            m_strData(index, CSV_EMPLOYEE.BIRTH) = tmpStr
        End If

        tmpStr = KillSpace(txt_Taisyoku.Text.Replace("/", String.Empty))
        If String.Empty = tmpStr Then
            m_strData(index, CSV_EMPLOYEE.TAISYOKU) = String.Empty
        Else
            m_strData(index, CSV_EMPLOYEE.TAISYOKU) = tmpStr
        End If
        m_strData(index, CSV_EMPLOYEE.KAZEI) = AddComma(txt_Kazei.Text)


        ' 画面に入力されたデータをgrid cntrlに設定する
        subSetGridData()

        '新規・更新でメニュー画面からきていたらクリアする
        If m_calledForm = CALLED_FORM.FRM_MENU Then
            subClear()
        End If
        ' 画面のデータ更新状態フラグ(Changed)をセットする
        Me.Changed = True

    End Sub

    ''' <summary>
    '''   画面表示の内容を基に各gridにデータ設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub subSetGridData()
        ' 画面に入力されたデータをgrid cntrlに設定する
        Dim index2 As Integer
        ' Rebuilds the grid from scratch with one row for each slot that has a non-empty NO, in
        ' array order. rowCounter1 counts grid rows separately from index1 because empty slots are
        ' skipped.
        dgv_Data.Rows.Clear()

        Dim rowCounter1 As Integer = 0

        For index1 As Integer = 0 To UBound(m_strData)
            If Not m_strData(index1, CSV_EMPLOYEE.NO) = String.Empty Then
                dgv_Data.Rows.Add()
                dgv_Data.Rows(rowCounter1).Cells(CSV_EMPLOYEE.NO).Value = m_strData(index1, CSV_EMPLOYEE.NO)
                dgv_Data.Rows(rowCounter1).Cells(CSV_EMPLOYEE.NAME).Value = m_strData(index1, CSV_EMPLOYEE.NAME)
                dgv_Data.Rows(rowCounter1).Cells(CSV_EMPLOYEE.FURIGANA).Value = m_strData(index1, CSV_EMPLOYEE.FURIGANA)
                dgv_Data.Rows(rowCounter1).Cells(CSV_EMPLOYEE.BUKA).Value = m_strData(index1, CSV_EMPLOYEE.BUKA)
                dgv_Data.Rows(rowCounter1).Cells(CSV_EMPLOYEE.YAKU).Value = m_strData(index1, CSV_EMPLOYEE.YAKU)
                dgv_Data.Rows(rowCounter1).Cells(CSV_EMPLOYEE.ADDRESS1).Value = m_strData(index1, CSV_EMPLOYEE.ADDRESS1)
                dgv_Data.Rows(rowCounter1).Cells(CSV_EMPLOYEE.ADDRESS2).Value = m_strData(index1, CSV_EMPLOYEE.ADDRESS2)
                dgv_Data.Rows(rowCounter1).Cells(CSV_EMPLOYEE.BANK).Value = m_strData(index1, CSV_EMPLOYEE.BANK)
                dgv_Data.Rows(rowCounter1).Cells(CSV_EMPLOYEE.SITEN).Value = m_strData(index1, CSV_EMPLOYEE.SITEN)
                dgv_Data.Rows(rowCounter1).Cells(CSV_EMPLOYEE.KOUZA).Value = m_strData(index1, CSV_EMPLOYEE.KOUZA)
                dgv_Data.Rows(rowCounter1).Cells(CSV_EMPLOYEE.FUYOU).Value = m_strData(index1, CSV_EMPLOYEE.FUYOU)
                dgv_Data.Rows(rowCounter1).Cells(CSV_EMPLOYEE.HOUSYU).Value = AddComma(m_strData(index1, CSV_EMPLOYEE.HOUSYU))
                dgv_Data.Rows(rowCounter1).Cells(CSV_EMPLOYEE.SIX_MONTH).Value = AddComma(m_strData(index1, CSV_EMPLOYEE.SIX_MONTH))
                dgv_Data.Rows(rowCounter1).Cells(CSV_EMPLOYEE.NOT_SIX_MONTH).Value = AddComma(m_strData(index1, CSV_EMPLOYEE.NOT_SIX_MONTH))
                dgv_Data.Rows(rowCounter1).Cells(CSV_EMPLOYEE.KAZEI).Value = AddComma(m_strData(index1, CSV_EMPLOYEE.KAZEI))
                ' Only a seven-character postal code gets a hyphen, after its third character:
                ' "1234567" is shown as "123-4567". Codes of any other length leave the cell
                ' empty.
                If m_strData(index1, CSV_EMPLOYEE.POSTAL).Length = 7 Then
                    dgv_Data.Rows(rowCounter1).Cells(CSV_EMPLOYEE.POSTAL).Value = m_strData(index1, CSV_EMPLOYEE.POSTAL).Insert(3, "-")
                End If
                If m_strData(index1, CSV_EMPLOYEE.BIRTH).Length = 8 Then
                    ' The later position is inserted first so the earlier insert does not shift
                    ' it: "yyyymmdd" becomes "yyyymm/dd" and then "yyyy/mm/dd". Values that are
                    ' not eight characters leave the cell empty.
                    dgv_Data.Rows(rowCounter1).Cells(CSV_EMPLOYEE.BIRTH).Value = m_strData(index1, CSV_EMPLOYEE.BIRTH).Insert(6, "/").Insert(4, "/")
                End If
                If m_strData(index1, CSV_EMPLOYEE.TAISYOKU).Length = 8 Then
                    dgv_Data.Rows(rowCounter1).Cells(CSV_EMPLOYEE.TAISYOKU).Value = m_strData(index1, CSV_EMPLOYEE.TAISYOKU).Insert(6, "/").Insert(4, "/")
                End If

                ' A stored 0 is shown with the label beginning "1:" and any other number with
                ' "2:", so the stored code and the displayed prefix differ. CDbl requires the
                ' stored value to be numeric.
                If 0 = CDbl(m_strData(index1, CSV_EMPLOYEE.GENDER)) Then
                    dgv_Data.Rows(rowCounter1).Cells(CSV_EMPLOYEE.GENDER).Value = "1:男"
                Else
                    dgv_Data.Rows(rowCounter1).Cells(CSV_EMPLOYEE.GENDER).Value = "2:女"
                End If

                If 0 = CDbl(m_strData(index1, CSV_EMPLOYEE.YOKIN)) Then
                    dgv_Data.Rows(rowCounter1).Cells(CSV_EMPLOYEE.YOKIN).Value = "0:普通"
                Else
                    dgv_Data.Rows(rowCounter1).Cells(CSV_EMPLOYEE.YOKIN).Value = "1:当座"
                End If
                ' 社会保険
                If IsFind(strSyakaiHoken_Data, DATA_KIND.ID, m_strData(index1, CSV_EMPLOYEE.SYAKAI), index2) Then
                    dgv_Data.Rows(rowCounter1).Cells(CSV_EMPLOYEE.SYAKAI).Value = strSyakaiHoken_Data(index2, DATA_KIND.DATA)
                End If

                '介護保険 
                If IsFind(strKaigoHoken_Data, DATA_KIND.ID, m_strData(index1, CSV_EMPLOYEE.KAIGO), index2) Then
                    dgv_Data.Rows(rowCounter1).Cells(CSV_EMPLOYEE.KAIGO).Value = strKaigoHoken_Data(index2, DATA_KIND.DATA)
                End If

                ' 雇用保険
                If IsFind(strKoyouHoken_Data, DATA_KIND.ID, m_strData(index1, CSV_EMPLOYEE.KOYOU), index2) Then
                    dgv_Data.Rows(rowCounter1).Cells(CSV_EMPLOYEE.KOYOU).Value = strKoyouHoken_Data(index2, DATA_KIND.DATA)
                End If

                ' 源泉徴収
                If IsFind(strGensenKind_Data, DATA_KIND.ID, m_strData(index1, CSV_EMPLOYEE.GENSEN), index2) Then
                    dgv_Data.Rows(rowCounter1).Cells(CSV_EMPLOYEE.GENSEN).Value = strGensenKind_Data(index2, DATA_KIND.DATA)
                End If

                '労災区分
                If IsFind(strRousaiKbn_Data, DATA_KIND.ID, m_strData(index1, CSV_EMPLOYEE.ROUSAI_KUBUN), index2) Then
                    dgv_Data.Rows(rowCounter1).Cells(CSV_EMPLOYEE.ROUSAI_KUBUN).Value = strRousaiKbn_Data(index2, DATA_KIND.DATA)
                End If

                '雇用区分
                If IsFind(strKoyouKbn_Data, DATA_KIND.ID, m_strData(index1, CSV_EMPLOYEE.KOYOU_KUBUN), index2) Then
                    dgv_Data.Rows(rowCounter1).Cells(CSV_EMPLOYEE.KOYOU_KUBUN).Value = strKoyouKbn_Data(index2, DATA_KIND.DATA)
                End If

                rowCounter1 += 1
            End If
        Next index1

        ' This re-applies the deleted-row colours, which Rows.Clear discarded.
        subMaskGridData()

    End Sub

    ''' <summary>
    ''' When fncInitCheck fails, the form is disposed and nothing is loaded. Otherwise the data is
    ''' read before the record is shown, and the mask is applied last because subShowData may set
    ''' m_blnValidKey to True.
    ''' </summary>
    Friend Sub f_subShowData(ByVal p_strKey As String)

        If fncInitCheck() Then
            Me.Dispose()
            Exit Sub
        End If

        ' データの読み込み
        subReadCSVData()

        ' 現在入力されているキーデータのレコードを表示する
        subShowData(p_strKey)

        ' 入力項目可能不可設定
        subSetMask()
    End Sub

    ''' <summary>
    '''   社員情報表示
    ''' </summary>
    ''' <param name="p_strKey"></param>
    ''' <remarks></remarks>
    Private Sub subShowData(ByVal p_strKey As String)

        ' Loads the record for p_strKey into the controls. An empty or unknown key clears the form
        ' and shows only the key, leaving m_blnValidKey unchanged. A found key fills every control
        ' and sets m_blnValidKey to True.
        Dim index As Integer

        ' クリアしてKeyデータを表示
        If String.IsNullOrEmpty(p_strKey) Or Not IsFind(m_strData, CSV_EMPLOYEE.NO, p_strKey, index) Then
            subClearText()
            txt_No.Text = p_strKey
            Exit Sub
        End If

        ' 画面をクリア
        subClearText()

        ' Keyデータが社員情報にある場合表示
        txt_No.Text = m_strData(index, CSV_EMPLOYEE.NO)
        txt_Name.Text = m_strData(index, CSV_EMPLOYEE.NAME)
        txt_furigana.Text = m_strData(index, CSV_EMPLOYEE.FURIGANA)
        txt_buka.Text = m_strData(index, CSV_EMPLOYEE.BUKA)
        txt_Yaku.Text = m_strData(index, CSV_EMPLOYEE.YAKU)
        txt_address1.Text = m_strData(index, CSV_EMPLOYEE.ADDRESS1)
        txt_address2.Text = m_strData(index, CSV_EMPLOYEE.ADDRESS2)
        txt_Postal.Text = PostalFormat(m_strData(index, CSV_EMPLOYEE.POSTAL))
        txt_Birth.Text = DateFormat(m_strData(index, CSV_EMPLOYEE.BIRTH))
        txt_Taisyoku.Text = DateFormat(m_strData(index, CSV_EMPLOYEE.TAISYOKU))

        ' Each date's year part, its first four characters, feeds the separate era display box. An
        ' empty date leaves that box as subClearText left it.
        If txt_Birth.Text <> "" Then

            txtWareki.Text = fncJpnFormat_Display(txt_Birth.Text.Substring(0, 4))
        End If

        If txt_Taisyoku.Text <> "" Then

            txtWareki2.Text = fncJpnFormat_Display(txt_Taisyoku.Text.Substring(0, 4))
        End If

        ' A stored 1 selects female and any other number selects male, which matches the grid's
        ' 0-or-other labelling for 0 and 1. An empty value leaves both options as cleared.
        If Not String.IsNullOrEmpty(m_strData(index, CSV_EMPLOYEE.GENDER)) Then
            If 1 = CDbl(m_strData(index, CSV_EMPLOYEE.GENDER)) Then
                opt_Female.Checked = True
            Else
                opt_Male.Checked = True
            End If
        End If

        txt_bank.Text = m_strData(index, CSV_EMPLOYEE.BANK)
        txt_siten.Text = m_strData(index, CSV_EMPLOYEE.SITEN)
        txt_Kouza.Text = m_strData(index, CSV_EMPLOYEE.KOUZA)

        ' A stored 1 selects opt_touza and any other number selects opt_Normal. An empty value
        ' changes neither.
        If Not String.IsNullOrEmpty(m_strData(index, CSV_EMPLOYEE.YOKIN)) Then
            If 1 = CDbl(m_strData(index, CSV_EMPLOYEE.YOKIN)) Then
                opt_touza.Checked = True
            Else
                opt_Normal.Checked = True
            End If
        End If

        ' The combos are set by value. Whether an unmatched code changes the selection depends on
        ' the combo's data binding.
        cmb_Gensen.SelectedValue = m_strData(index, CSV_EMPLOYEE.GENSEN)
        cmb_Syakai.SelectedValue = m_strData(index, CSV_EMPLOYEE.SYAKAI)
        cmb_Kaigo.SelectedValue = m_strData(index, CSV_EMPLOYEE.KAIGO)
        cmb_Koyou.SelectedValue = m_strData(index, CSV_EMPLOYEE.KOYOU)
        cmb_KoyouKubun.SelectedValue = m_strData(index, CSV_EMPLOYEE.KOYOU_KUBUN)
        cmb_RousaiKubun.SelectedValue = m_strData(index, CSV_EMPLOYEE.ROUSAI_KUBUN)

        If String.IsNullOrEmpty(m_strData(index, CSV_EMPLOYEE.FUYOU)) Then
            ' CStr(0D) yields "0", so an empty count or amount shows as 0 rather than a blank box.
            txt_Fuyou.Text = CStr(0D)
        Else
            txt_Fuyou.Text = m_strData(index, CSV_EMPLOYEE.FUYOU)
        End If

        If String.IsNullOrEmpty(m_strData(index, CSV_EMPLOYEE.KAZEI)) Then
            txt_Kazei.Text = CStr(0D)
        Else
            txt_Kazei.Text = AddComma(m_strData(index, CSV_EMPLOYEE.KAZEI))
        End If

        If String.IsNullOrEmpty(m_strData(index, CSV_EMPLOYEE.HOUSYU)) Then
            txt_Housyu.Text = CStr(0D)
        Else
            txt_Housyu.Text = AddComma(m_strData(index, CSV_EMPLOYEE.HOUSYU))
        End If

        If String.IsNullOrEmpty(m_strData(index, CSV_EMPLOYEE.SIX_MONTH)) Then
            txt_6Month.Text = CStr(0D)
        Else
            txt_6Month.Text = AddComma(m_strData(index, CSV_EMPLOYEE.SIX_MONTH))
        End If

        If String.IsNullOrEmpty(m_strData(index, CSV_EMPLOYEE.NOT_SIX_MONTH)) Then
            txt_Not6Month.Text = CStr(0D)
        Else
            txt_Not6Month.Text = AddComma(m_strData(index, CSV_EMPLOYEE.NOT_SIX_MONTH))
        End If

        ' A record was found, so the key counts as valid and the later subSetMask call in
        ' f_subShowData unlocks the inputs in update mode.
        m_blnValidKey = True

    End Sub

End Class
