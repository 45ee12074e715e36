' Runs a per-employee entry screen. At load it checks the configuration and data files, reads the
' company, employee and Gensen data, and closes with m_blnCriticalError set if any step fails.
' Pressing Enter on an employee code validates it through IsKeyError, loads and shows that
' employee's data, and then Enter moves through the text boxes in m_txtCtrl order. Edits made
' after a valid key set m_blnTxtChanged, which the close prompt uses to offer a save. Saving or
' deleting runs IsError and WriteGensenCSV, then clears the screen and rereads the Gensen data.
Option Explicit On
Imports Library
Imports Library.Common
Imports Library.Message
Imports Library.CommonLibrary
Imports Library.xmlEdit
Imports Library.GensenChosyu_Calc
Partial Public Class frm_GensenChosyuHyo_Input
    Inherits System.Windows.Forms.Form

#Region "定数"
    Private SQL_EMPLOYEE_COLUMN As String = " 社員コード,  氏名,  フリガナ,  住所1,  住所2,  生年月日,  退職年月日 "
    Private SQL_COMPANY_COLUMN As String = " 事業所名,  住所1,  住所2,  電話番号,  処理年月 "
    Private SQL_MEISAI_COLUMN As String = " 社員コード,  総支給額,  通勤手当,  所得税,  健康保険,  厚生年金,  雇用保険 "
#End Region

#Region "メンバー変数"
    ''' <summary>
    ''' Employee rows searched by IsKeyExistInEmployee with a string filter on 社員コード.
    ''' </summary>
    Private m_dtEmployee As New DataTable
    Private m_dsKyuyo As New DataSet
    Private m_dsSyouyo As New DataSet
    ''' <summary>
    ''' Gensen rows searched by IsKeyExistInGensen. ReadGensenCSV refreshes it after each successful
    ''' write, so existence checks in delete mode see the saved state.
    ''' </summary>
    Private m_dtGensen As New DataTable
    Private m_drGensen As DataRow
    ''' <summary>
    ''' Dirty flag for the close prompt. eveTxtChange sets it only while m_blnValidKey is True, and
    ''' the previous-employer button sets it unconditionally.
    ''' </summary>
    Private m_blnTxtChanged As Boolean = False
    ''' <summary>
    ''' True only after the last IsKeyError call passed. eveTxtChange and eveNextFocus both depend
    ''' on it, and eveOptChange resets it.
    ''' </summary>
    Private m_blnValidKey As Boolean = False
    ''' <summary>
    ''' Set just before a load-time Close so that eveClosing skips its prompts for that one close.
    ''' </summary>
    Private m_blnCriticalError As Boolean = False

#End Region

    ''' <summary>
    ''' InitControlArray must run before AddEventHandler, because AddEventHandler_NextFocus and
    ''' AddEventHandler_TxtChange loop over m_txtCtrl and would find no array without it.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        InitControlArray()
        AddEventHandler()
    End Sub

    Private Sub InitControlArray()
        ' The order of this array is the Enter navigation order used by eveNextFocus. Index 0 must
        ' stay txt_empCode: the TextChanged loop skips index 0, and the navigation fallback
        ' returns focus to index 0.
        m_txtCtrl = New TextBox() {txt_empCode, _
        txt_totalKoujyo, txt_nenZeigaku, _
        txt_valid, txt_none, _
        txt_jyuValid, txt_jyuNone, _
        txt_oldman, _
        txt_haiguKoujyo, _
        txt_fuyouSP, txt_fuyouSPjyunin, _
        txt_fuyouOldIN, txt_fuyouOld, txt_fuyouOldJyunin, _
        txt_fuyouOther, txt_fuyouOtherJyunin, _
        txt_syogaiIN, txt_syogaiSP, txt_syogaiOther, _
        txt_syakai, txt_seimei, txt_quake, _
        txt_jyutakuKariireKoujyo, txt_jyutakuKariireKanou, _
        txt_kokuminNenkin, _
        txt_memo1, txt_memo2, txt_memo3, _
        txt_haiguSyotoku, txt_kojinNenkin, _
        txt_sonpo, _
        txt_Mijyukumono, txt_otu, _
        txt_thisSyogaiSP, txt_thisSyogaiOther, _
        txt_KafuNormal, txt_KafuSP, txt_Kafu_Male, _
        txt_kinroGakusei, txt_KIA, txt_saigaisya, txt_gaikoku}

        ' The label array has no entries for the three memo boxes, so its indices match m_txtCtrl
        ' only up to the kokuminNenkin entries and drift by three after that.
        m_lblCtrl = New Label() {lbl_empCode, _
        lbl_totalKoujyo, lbl_nenZeigaku, _
        lbl_valid, lbl_none, _
        lbl_jyuValid, lbl_jyuNone, _
        lbl_oldMan, _
        lbl_haiguKoujyo, _
        lbl_fuyouSP, lbl_fuyouSPjyunin, _
        lbl_fuyouOldIN, lbl_fuyouOldSP, lbl_fuyouOldJyunin, _
        lbl_fuyouOther, lbl_fuyouOtherJyunin, _
        lbl_syogaiSPin, lbl_syogaiSP, lbl_syogaiOther, _
        lbl_syakai, lbl_seimei, lbl_quake, _
        lbl_jyutakuKarireKoujyo, lbl_jyutakuKariireKanou, _
        lbl_kokuminNenkin, _
        lbl_haiguSyotoku, lbl_kojinnenkin, _
        lbl_sonpo, _
        lbl_mijyukumono, lbl_otu, _
        lbl_thisSyogaiSP, lbl_thisSyogaiOther, _
        lbl_kafuNormal, lbl_kafuSP, lbl_kafuMale, _
        lbl_kinrogakusei, lbl_KIA, lbl_saigaisya, lbl_gaikoku}
    End Sub

#Region "イベントハンドラ"
    ''' <summary>
    ''' Handlers are attached in the constructor, so the control changes made in eveLoad already
    ''' fire them. On txt_empCode, eveKeyDown is subscribed before eveNextFocus, so on the same
    ''' Enter key the lookup runs first and navigation second.
    ''' </summary>
    Private Sub AddEventHandler()
        AddHandler Me.Load, AddressOf eveLoad
        AddHandler Me.FormClosing, AddressOf eveClosing
        AddEventHandler_KeyDown()
        AddEventHandler_GotFocus()
        AddEventHandler_LostFocus()
        AddEventHandler_NextFocus()
        AddEventHandler_Cmd()
        AddEventHandler_TxtChange()
        AddEventHandler_Option()
    End Sub
    ''' <summary>
    ''' The same twelve amount boxes appear here, in AddEventHandler_LostFocus and in
    ''' IsCurrencyError, so adding or removing an amount field means updating all three.
    ''' </summary>
    Private Sub AddEventHandler_GotFocus()
        AddHandler txt_totalKoujyo.Enter, AddressOf eveCurrencyGotFocus
        AddHandler txt_nenZeigaku.Enter, AddressOf eveCurrencyGotFocus
        AddHandler txt_haiguKoujyo.Enter, AddressOf eveCurrencyGotFocus
        AddHandler txt_syakai.Enter, AddressOf eveCurrencyGotFocus
        AddHandler txt_seimei.Enter, AddressOf eveCurrencyGotFocus
        AddHandler txt_quake.Enter, AddressOf eveCurrencyGotFocus
        AddHandler txt_jyutakuKariireKoujyo.Enter, AddressOf eveCurrencyGotFocus
        AddHandler txt_jyutakuKariireKanou.Enter, AddressOf eveCurrencyGotFocus
        AddHandler txt_kokuminNenkin.Enter, AddressOf eveCurrencyGotFocus
        AddHandler txt_haiguSyotoku.Enter, AddressOf eveCurrencyGotFocus
        AddHandler txt_kojinNenkin.Enter, AddressOf eveCurrencyGotFocus
        AddHandler txt_sonpo.Enter, AddressOf eveCurrencyGotFocus
    End Sub
    ''' <summary>
    ''' Validated fires only after a control's validation succeeds on leaving it, so the display
    ''' formatting is reapplied each time focus leaves a box normally.
    ''' </summary>
    Private Sub AddEventHandler_LostFocus()
        AddHandler txt_totalKoujyo.Validated, AddressOf eveCurrencyLostFocus
        AddHandler txt_nenZeigaku.Validated, AddressOf eveCurrencyLostFocus
        AddHandler txt_haiguKoujyo.Validated, AddressOf eveCurrencyLostFocus
        AddHandler txt_syakai.Validated, AddressOf eveCurrencyLostFocus
        AddHandler txt_seimei.Validated, AddressOf eveCurrencyLostFocus
        AddHandler txt_quake.Validated, AddressOf eveCurrencyLostFocus
        AddHandler txt_jyutakuKariireKoujyo.Validated, AddressOf eveCurrencyLostFocus
        AddHandler txt_jyutakuKariireKanou.Validated, AddressOf eveCurrencyLostFocus
        AddHandler txt_kokuminNenkin.Validated, AddressOf eveCurrencyLostFocus
        AddHandler txt_haiguSyotoku.Validated, AddressOf eveCurrencyLostFocus
        AddHandler txt_kojinNenkin.Validated, AddressOf eveCurrencyLostFocus
        AddHandler txt_sonpo.Validated, AddressOf eveCurrencyLostFocus
    End Sub
    ''' <summary>
    ''' txt_totalKoujyo also receives eveNextFocus through m_txtCtrl, so on Enter both its handlers
    ''' run and both suppress the key.
    ''' </summary>
    Private Sub AddEventHandler_KeyDown()
        AddHandler txt_empCode.KeyDown, AddressOf eveKeyDown
        AddHandler txt_totalKoujyo.KeyDown, AddressOf eveCurrencyKeyDown
        AddHandler lbl_gensen.KeyDown, AddressOf eveCurrencyKeyDown
    End Sub
    Private Sub AddEventHandler_NextFocus()
        For intCnt As Integer = 0 To m_txtCtrl.GetUpperBound(0)
            AddHandler m_txtCtrl(intCnt).KeyDown, AddressOf eveNextFocus
        Next
    End Sub
    Private Sub AddEventHandler_Cmd()
        AddHandler cmd_Write.Click, AddressOf eveCtrlCmd_Click
        AddHandler cmd_Clear.Click, AddressOf eveCtrlCmd_Click
        AddHandler cmd_Close.Click, AddressOf eveCtrlCmd_Click
        AddHandler cmd_zensyoku.Click, AddressOf eveCtrlCmd_Click
    End Sub
    Private Sub AddEventHandler_TxtChange()
        AddHandler txt_empCode.TextChanged, AddressOf eveKeyTxtChange
        ' Starting at 1 leaves txt_empCode out. Editing the key clears the screen through
        ' eveKeyTxtChange instead of marking the record as changed.
        For intCnt As Integer = 1 To m_txtCtrl.GetUpperBound(0)
            AddHandler m_txtCtrl(intCnt).TextChanged, AddressOf eveTxtChange
        Next
    End Sub
    Private Sub AddEventHandler_Option()
        AddHandler opt_Input.CheckedChanged, AddressOf eveOptChange
        AddHandler opt_Delete.CheckedChanged, AddressOf eveOptChange
    End Sub

    '************************************************************
    'フォームロード
    '************************************************************
    Private Sub eveLoad(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Setting opt_Input.Checked raises CheckedChanged when the value changes, which runs
        ' eveOptChange and SetMask. Clearing txt_empCode likewise runs ClearScreen through
        ' eveKeyTxtChange before the explicit call below.
        m_dmlMode = DML_MODE.INPUT
        opt_Input.Checked = True
        txt_empCode.Text = String.Empty

        ClearScreen()

        ' IsInitError and its helpers already show their own messages, so this branch closes
        ' without a second message.
        If IsInitError() Then
            m_blnCriticalError = True
            ' Return is needed so the remaining load steps do not run on a closed form.
            Me.Close()
            Return
        End If

        '会社情報の読みこみ
        If ReadCompanyCSV() = False Then
            showMessage("ERR0018", Me.Text)
            m_blnCriticalError = True
            Me.Close()
            Return
        End If

        '社員情報を読込
        If ReadEmployeeCSV() = False Then
            showMessage("ERR0016", Me.Text)
            m_blnCriticalError = True
            Me.Close()
            Return
        End If

        ' ShowCompany depends on the company data read just above, so the two steps must stay in
        ' this order.
        If ShowCompany() = False Then
            showMessage("ERR0018", Me.Text)
            m_blnCriticalError = True
            Me.Close()
            Return
        End If

        ' The result is not checked, so the form still opens when the Gensen data cannot be read.
        ReadGensenCSV()

        SetMask()

        ' Runs after ShowCompany and SetMask so that it formats whatever txt_Year holds at that
        ' point.
        txtWareki.Text = fncJpnFormat_Display(txt_Year.Text)

        Me.ActiveControl = txt_empCode
    End Sub

    '************************************************************
    'フォームクロージング
    '************************************************************
    Private Sub eveClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs)
        ' Close during load raises FormClosing. This flag skips the save and confirm prompts for
        ' that close only, and is reset so later closes prompt again.
        If m_blnCriticalError Then
            m_blnCriticalError = False
            Return
        End If
        ' Yes saves and closes, and keeps the form open if the check or the save fails. No closes
        ' without saving, and Cancel keeps the form open.
        If m_blnTxtChanged Then
            Select Case showMessage("INF0004", Me.Text)
                Case Windows.Forms.DialogResult.Yes
                    If IsError() OrElse Not WriteGensenCSV() Then
                        e.Cancel = True
                    End If
                Case Windows.Forms.DialogResult.No
                Case Windows.Forms.DialogResult.Cancel
                    e.Cancel = True
            End Select
        Else
            ' With no unsaved edits this is only a close confirmation: Yes and No both let the
            ' form close, and only Cancel keeps it open.
            Select Case showMessage("INF0005", Me.Text)
                Case Windows.Forms.DialogResult.Yes
                Case Windows.Forms.DialogResult.No
                Case Windows.Forms.DialogResult.Cancel
                    e.Cancel = True
            End Select
        End If

    End Sub
    '************************************************************
    'コントロールフォーカス取得時
    '************************************************************
    Private Sub eveCurrencyGotFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        ' In delete mode the box keeps its display formatting, while eveCurrencyLostFocus still
        ' applies AddComma on leaving in every mode.
        If m_dmlMode = DML_MODE.INPUT Then
            sender.Text = KillComma(sender.Text)
        End If
    End Sub
    '************************************************************
    'コントロールフォーカス喪失時
    '************************************************************
    Private Sub eveCurrencyLostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        sender.Text = AddComma(sender.Text)
    End Sub
    Private Sub eveKeyTxtChange()
        ClearScreen()
    End Sub
    '************************************************************
    'コントロールテキスト変更時
    '************************************************************
    Private Sub eveTxtChange(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Before a key is accepted, text set by ClearScreen or by loading does not count as a user
        ' edit.
        If m_blnValidKey Then
            m_blnTxtChanged = True
        End If
    End Sub
    '************************************************************
    'コントロールボタンクリック時
    '************************************************************
    Private Sub eveCtrlCmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim strMode As String
        Dim strSyakai As String
        Select Case sender.Name

            Case cmd_Write.Name

                strMode = String.Empty
                ' Input mode asks for confirmation with INF0002 and delete mode with INF0003. The
                ' write itself goes ahead only when the dialog returns OK and IsError finds
                ' nothing.
                Select Case m_dmlMode

                    Case DML_MODE.INPUT
                        strMode = "INF0002"
                    Case DML_MODE.DELETE
                        strMode = "INF0003"
                    Case Else

                End Select

                If showMessage(strMode, Me.Text) = Windows.Forms.DialogResult.OK Then
                    If Not IsError() Then
                        If WriteGensenCSV() Then
                            ' Clearing the key raises eveKeyTxtChange, which clears the screen.
                            ' ReadGensenCSV then reloads the table so later key checks match what
                            ' was just written.
                            txt_empCode.Text = String.Empty
                            ClearScreen()
                            SetMask()
                            ReadGensenCSV()
                        End If
                    End If
                End If

            Case cmd_Clear.Name
                If showMessage("INF0006", Me.Text) = Windows.Forms.DialogResult.OK Then
                    txt_empCode.Text = String.Empty
                    ClearScreen()
                    SetMask()
                End If

            Case cmd_Close.Name
                Me.Close()

            Case cmd_zensyoku.Name
                frm_Zensyoku.ShowDialog()

                ' Recomputes koujyoGo from this employer's total payment plus the amount entered
                ' in frm_Zensyoku, then redraws the amounts with ShowCurrency.
                m_udtCurrency.koujyoGo = m_calc.GetKyuyoSyotokugoKoujyo(m_udtCurrency.totalPayment + frm_Zensyoku.Payment)

                ' txt_syakai is saved and restored around ShowCurrency so the redraw does not
                ' overwrite what the user typed in that box.
                strSyakai = txt_syakai.Text
                ShowCurrency()
                txt_syakai.Text = strSyakai

                m_blnTxtChanged = True

            Case Else

        End Select

    End Sub

    '************************************************************
    'モードオプション変更時
    '************************************************************
    Private Sub eveOptChange(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Select Case sender.Name
            Case opt_Input.Name
                m_dmlMode = DML_MODE.INPUT
            Case opt_Delete.Name
                m_dmlMode = DML_MODE.DELETE
            Case Else

        End Select
        ' Switching mode invalidates the current key, so the user has to press Enter on the
        ' employee code again before editing or deleting under the new mode.
        m_blnValidKey = False
        SetMask()
    End Sub
    '************************************************************
    'キー押下時
    '************************************************************
    Private Sub eveKeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            ' Once the key is valid, Enter here does no lookup; eveNextFocus, which runs after
            ' this handler, moves focus instead.
            If Not m_blnValidKey Then

                ClearScreen()
                ' On success IsKeyError sets m_blnValidKey to True. Because eveNextFocus runs next
                ' on the same key press, focus then moves to the next box, or to cmd_Write in
                ' delete mode.
                If Not IsKeyError() Then
                    If (DoReadMeisaiData()) Then
                        ReadGensenCSV()
                        ShowData()
                        If m_dmlMode = DML_MODE.DELETE Then
                            cmd_Write.Focus()
                        End If
                    End If
                End If
                SetMask()

            End If
            ' Suppressing the key press keeps Enter and Escape from reaching the text box as
            ' input.
            e.SuppressKeyPress = True
        ElseIf Keys.Escape = e.KeyCode Then
            e.SuppressKeyPress = True
        End If
    End Sub

    Private Sub eveCurrencyKeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        ' Only input mode swallows Enter and Escape here; in delete mode eveNextFocus still
        ' suppresses them for boxes in m_txtCtrl.
        If m_dmlMode = DML_MODE.INPUT Then
            If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Escape Then
                e.SuppressKeyPress = True
            End If
        End If
    End Sub
    '************************************************************
    'Enter時のフォーカス移動
    '************************************************************
    Private Sub eveNextFocus(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then

            ' Navigation happens only after a valid key. txt_gaikoku is the last box and jumps to
            ' the write button, and in delete mode the key box jumps straight there too.
            If m_blnValidKey Then
                If sender Is txt_gaikoku Then
                    cmd_Write.Focus()
                    Exit Sub
                ElseIf sender Is txt_empCode And m_dmlMode = DML_MODE.DELETE Then
                    cmd_Write.Focus()
                    Exit Sub
                End If
                ' If Index + 1 falls past the end of the array, the indexing exception is caught
                ' and focus returns to the employee code box at index 0.
                Try
                    For Index As Integer = 0 To m_txtCtrl.GetUpperBound(0)
                        If sender Is m_txtCtrl(Index) Then
                            m_txtCtrl(Index + 1).Focus()
                            m_txtCtrl(Index + 1).SelectAll()
                            Exit For
                        End If
                    Next
                Catch ex As Exception
                    m_txtCtrl(0).Focus()
                    m_txtCtrl(0).SelectAll()
                End Try
            End If
            e.SuppressKeyPress = True
        ElseIf Keys.Escape = e.KeyCode Then
            e.SuppressKeyPress = True
        End If
    End Sub

    '************************************************************
    'コントロールの切り分け処理
    '************************************************************
    '初期化エラーチェック
    Private Function IsInitError() As Boolean
        ' An empty company code stops initialisation before any configuration is read.
        If String.IsNullOrEmpty(strCompanyCode) Then
            showMessage("ERR0011", Me.Text)
            Return True
        End If
        If Not ConfigIsValid() Then
            Return True
        End If
        If Not FileIsExist() Then
            Return True
        End If
        Return False
    End Function
    '設定内容のチェック
    Private Function ConfigIsValid() As Boolean
        Try
            m_strCompanyDirectory = ReadConfig("Data_Path")
            ' No separator is added between Data_Path and the company code, so Data_Path must end
            ' with one. For example, a Data_Path of "X\" and a code of "0001" give "X\0001\".
            m_strDataDirectory = m_strCompanyDirectory & strCompanyCode & "\"
            m_strCompanyFile = ReadConfig("Company_FileName")
            m_strEmployeeFile = ReadConfig("Employee_FileName")
            tsLbl_info.Text = ReadConfig("guide")
            ' Any exception from ReadConfig or from constructing the calculator is reported as
            ' ERR0002 and fails the check.
            m_calc = New GensenChosyu_Calc
        Catch ex As Exception
            showMessage("ERR0002", Me.Text)
            Return False
        End Try
        If String.IsNullOrEmpty(m_strCompanyDirectory) Or String.IsNullOrEmpty(m_strDataDirectory) Or String.IsNullOrEmpty(m_strCompanyFile) Or String.IsNullOrEmpty(m_strEmployeeFile) Then
            showMessage("ERR0002", Me.Text)
            Return False
        End If
        Return True
    End Function
    'フォルダ・ファイルの存在チェック
    Private Function FileIsExist() As Boolean
        ' The company file sits directly in the company directory, while the employee file sits in
        ' the per-company data directory. Each missing item gets its own message.
        If Not My.Computer.FileSystem.DirectoryExists(m_strCompanyDirectory) Then
            showMessage("ERR0011", Me.Text)
            Return False
        End If
        If Not My.Computer.FileSystem.FileExists(m_strCompanyDirectory & m_strCompanyFile) Then
            showMessage("ERR0003", Me.Text)
            Return False
        End If
        If Not My.Computer.FileSystem.FileExists(m_strDataDirectory & m_strEmployeeFile) Then
            showMessage("ERR0015", Me.Text)
            Return False
        End If
        Return True
    End Function
    '画面内容のエラーチェック
    Private Function IsError() As Boolean
        ' Checks run in a fixed order and stop at the first failure, which has already shown its
        ' message and moved focus. The key is rechecked first, so a save in delete mode still
        ' requires an existing Gensen row.
        If IsKeyError() Then
            Return True
        End If
        If IsCurrencyError() Then
            Return True
        End If
        If IsFuyouSinzokuError() Then
            Return True
        End If
        If IsSyougaisyaError() Then
            Return True
        End If
        If IsKoujyoTaisyoError() Then
            Return True
        End If
        If IsMemoError() Then
            Return True
        End If
        If IsOwnerError() Then
            Return True
        End If
        Return False
    End Function
    '社員コードのチェック
    Private Function IsKeyError() As Boolean
        Dim strMsg As String = String.Empty
        ' An empty strMsg from fncIsValidDigit means the code passed the range check of 0 to 9999.
        strMsg = fncIsValidDigit(txt_empCode.Text, txt_empCode.MaxLength, 0, 9999, False)
        Try
            If strMsg = String.Empty Then
                ' Normalises the key to four digits, for example "12" becomes "0012", so the
                ' string filters in the existence checks compare in a single form. The change of
                ' text also raises eveKeyTxtChange.
                txt_empCode.Text = String.Format("{0:0000}", Integer.Parse(txt_empCode.Text))
                If Not IsKeyExistInEmployee() Then
                    strMsg = "ERR0012"
                End If
                ' Assigned after the employee check, so in delete mode a missing Gensen row's
                ' ERR0007 replaces ERR0012 when both apply.
                If m_dmlMode = DML_MODE.DELETE AndAlso Not IsKeyExistInGensen() Then
                    strMsg = "ERR0007"
                End If
            End If
        Catch ex As Exception
            ' A parse failure, or any exception from the existence checks, is reported as ERR0001.
            strMsg = "ERR0001"
        End Try
        If strMsg <> String.Empty Then
            showMessage(strMsg, Me.Text)
            txt_empCode.Focus()
            txt_empCode.SelectAll()
            ' Both exits set m_blnValidKey, so the flag always reflects the most recent call.
            m_blnValidKey = False
            Return True
        End If
        m_blnValidKey = True
        Return False
    End Function
    '社員情報に存在するか
    Private Function IsKeyExistInEmployee() As Boolean
        Dim drEmp() As DataRow
        Try
            ' The filter compares 社員コード as a quoted string, so it matches only when the stored
            ' code has exactly the formatted text, for example "0012".
            drEmp = m_dtEmployee.Select("社員コード = '" & txt_empCode.Text & "'")
            If drEmp Is Nothing Or drEmp.Length = 0 Then
                Return False
            End If
        Catch ex As Exception
            m_drCurrentEmp = Nothing
            Return False
        End Try
        ' Stores the first matching row in m_drCurrentEmp. The no-match return above leaves that
        ' field as it was, and only the exception path clears it.
        m_drCurrentEmp = drEmp(0)
        Return True
    End Function
    '源泉徴収データに存在するか
    Private Function IsKeyExistInGensen() As Boolean
        Try
            ' Only existence matters here; the matching rows themselves are not kept.
            Dim drGensen() As DataRow = m_dtGensen.Select("社員コード = '" & txt_empCode.Text & "'")
            If drGensen Is Nothing Or drGensen.Length = 0 Then
                Return False
            End If
        Catch ex As Exception
            Return False
        End Try
        Return True
    End Function
    '金額項目のチェック
    Private Function IsCurrencyError() As Boolean
        ' Each box is checked in turn and the first failure shows its message and takes focus. The
        ' upper limits differ by field: 99999999 for txt_totalKoujyo, 9999999 for several boxes,
        ' and 999999 for the others.
        Dim strMsg As String = fncIsValidDigit(txt_totalKoujyo.Text, txt_totalKoujyo.MaxLength, 0, 99999999, True)
        If String.Empty <> strMsg Then
            showMessage(strMsg, Me.Text)
            txt_totalKoujyo.Focus()
            txt_totalKoujyo.SelectAll()
            Return True
        End If
        strMsg = fncIsValidDigit(txt_nenZeigaku.Text, txt_nenZeigaku.MaxLength, 0, 9999999, True)
        If String.Empty <> strMsg Then
            showMessage(strMsg, Me.Text)
            txt_nenZeigaku.Focus()
            txt_nenZeigaku.SelectAll()
            Return True
        End If
        strMsg = fncIsValidDigit(txt_haiguKoujyo.Text, txt_haiguKoujyo.MaxLength, 0, 999999, True)
        If String.Empty <> strMsg Then
            showMessage(strMsg, Me.Text)
            txt_haiguKoujyo.Focus()
            txt_haiguKoujyo.SelectAll()
            Return True
        End If
        strMsg = fncIsValidDigit(txt_syakai.Text, txt_syakai.MaxLength, 0, 999999, True)
        If String.Empty <> strMsg Then
            showMessage(strMsg, Me.Text)
            txt_syakai.Focus()
            txt_syakai.SelectAll()
            Return True
        End If
        strMsg = fncIsValidDigit(txt_seimei.Text, txt_seimei.MaxLength, 0, 999999, True)
        If String.Empty <> strMsg Then
            showMessage(strMsg, Me.Text)
            txt_seimei.Focus()
            txt_seimei.SelectAll()
            Return True
        End If
        strMsg = fncIsValidDigit(txt_quake.Text, txt_quake.MaxLength, 0, 999999, True)
        If String.Empty <> strMsg Then
            showMessage(strMsg, Me.Text)
            txt_quake.Focus()
            txt_quake.SelectAll()
            Return True
        End If
        strMsg = fncIsValidDigit(txt_jyutakuKariireKoujyo.Text, txt_jyutakuKariireKoujyo.MaxLength, 0, 999999, True)
        If String.Empty <> strMsg Then
            showMessage(strMsg, Me.Text)
            txt_jyutakuKariireKoujyo.Focus()
            txt_jyutakuKariireKoujyo.SelectAll()
            Return True
        End If
        strMsg = fncIsValidDigit(txt_jyutakuKariireKanou.Text, txt_jyutakuKariireKanou.MaxLength, 0, 9999999, True)
        If String.Empty <> strMsg Then
            showMessage(strMsg, Me.Text)
            txt_jyutakuKariireKanou.Focus()
            txt_jyutakuKariireKanou.SelectAll()
            Return True
        End If
        strMsg = fncIsValidDigit(txt_kokuminNenkin.Text, txt_kokuminNenkin.MaxLength, 0, 999999, True)
        If String.Empty <> strMsg Then
            showMessage(strMsg, Me.Text)
            txt_kokuminNenkin.Focus()
            txt_kokuminNenkin.SelectAll()
            Return True
        End If
        strMsg = fncIsValidDigit(txt_haiguSyotoku.Text, txt_haiguSyotoku.MaxLength, 0, 9999999, True)
        If String.Empty <> strMsg Then
            showMessage(strMsg, Me.Text)
            txt_haiguSyotoku.Focus()
            txt_haiguSyotoku.SelectAll()
            Return True
        End If
        strMsg = fncIsValidDigit(txt_kojinNenkin.Text, txt_kojinNenkin.MaxLength, 0, 9999999, True)
        If String.Empty <> strMsg Then
            showMessage(strMsg, Me.Text)
            txt_kojinNenkin.Focus()
            txt_kojinNenkin.SelectAll()
            Return True
        End If
        strMsg = fncIsValidDigit(txt_sonpo.Text, txt_sonpo.MaxLength, 0, 9999999, True)
        If String.Empty <> strMsg Then
            showMessage(strMsg, Me.Text)
            txt_sonpo.Focus()
            txt_sonpo.SelectAll()
            Return True
        End If
        Return False
    End Function
#End Region

End Class
