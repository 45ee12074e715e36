' Runs a form that shows seven lines at a time of the row buffer m_strData, paged by the scroll
' bar hsb_input, with per-line text boxes, delete checks and buttons that open frm_Employee for
' the line's row. The constructor builds control arrays over the designer controls and then
' attaches every handler. Load checks the configuration and files, reads the data and draws the
' current page. Scrolling, saving and returning from frm_Employee all redraw through
' subShowCSVData. m_inputStatus and m_blnChanged are shared between these handlers and decide
' whether closing prompts to save.
Imports Library
Imports Library.Common
Imports Library.CommonLibrary

Partial Public Class frm_Nencho
    Inherits System.Windows.Forms.Form

#Region "Const Definition"

#End Region

#Region "Public Constructor"
    Public Sub New()
        Call InitializeComponent()
        ' Runs after InitializeComponent because the arrays hold the designer's controls, and
        ' before the handlers are added, so handlers never see unset arrays.
        Call CreateControlArray()

        ' The scroll value is the row offset of the top line. A button on screen line k reads row
        ' hsb_input.Value + k (k from 0 to 6).
        hsb_input.Minimum = 0
        hsb_input.Maximum = 52

        txt_Year.MaxLength = 4

        ' Handlers are attached here rather than with Handles clauses, so each group of boxes
        ' shares one routine that finds its control through sender.
        Call AddEventHandler()
        Call AddKeyDownEventHandler()
        Call AddLostFocusEventHandler()
        Call AddGotFocusEventHandler()

        ' VB ReDim takes the upper bound, so each table gets 13 elements, indices 0 to 12.
        ReDim m_dtKyuyoTable(12)
        ReDim m_dtSyouyoTable(12)
    End Sub
#End Region

#Region "Events"

    ''' <summary>
    ''' 各イベントハンドラー追加
    ''' </summary>
    Private Sub AddEventHandler()
        AddHandler Load, AddressOf eveFrmLoad
        AddHandler FormClosing, AddressOf eveFrmClose
        AddHandler hsb_input.Scroll, AddressOf eve_Scroll
        ' All seven delete checks share one handler, so it must find its line from sender.
        AddHandler chk_Delete01.CheckedChanged, AddressOf eveChk_Click
        AddHandler chk_Delete02.CheckedChanged, AddressOf eveChk_Click
        AddHandler chk_Delete03.CheckedChanged, AddressOf eveChk_Click
        AddHandler chk_Delete04.CheckedChanged, AddressOf eveChk_Click
        AddHandler chk_Delete05.CheckedChanged, AddressOf eveChk_Click
        AddHandler chk_Delete06.CheckedChanged, AddressOf eveChk_Click
        AddHandler chk_Delete07.CheckedChanged, AddressOf eveChk_Click
        ' Save and Close share eveCmD_Click, which tells them apart by control name.
        AddHandler cmd_close.Click, AddressOf eveCmD_Click
        AddHandler cmd_Save.Click, AddressOf eveCmD_Click
        ' Each button maps to a line offset from 0 to 6 by its name in eveCmD_Kojin_Click.
        AddHandler cmd_Kojin01.Click, AddressOf eveCmD_Kojin_Click
        AddHandler cmd_Kojin02.Click, AddressOf eveCmD_Kojin_Click
        AddHandler cmd_Kojin03.Click, AddressOf eveCmD_Kojin_Click
        AddHandler cmd_Kojin04.Click, AddressOf eveCmD_Kojin_Click
        AddHandler cmd_Kojin05.Click, AddressOf eveCmD_Kojin_Click
        AddHandler cmd_Kojin06.Click, AddressOf eveCmD_Kojin_Click
        AddHandler cmd_Kojin07.Click, AddressOf eveCmD_Kojin_Click
    End Sub

    ''' <summary>
    ''' イベント「KeyDown」テキストボックス
    ''' </summary>
    Private Sub AddKeyDownEventHandler()
        ' Every editable box on the seven lines shares one KeyDown routine, which receives the box
        ' as sender.
        AddHandler txt_Name01.KeyDown, AddressOf eveTxtKeyDown
        AddHandler txt_Name02.KeyDown, AddressOf eveTxtKeyDown
        AddHandler txt_Name03.KeyDown, AddressOf eveTxtKeyDown
        AddHandler txt_Name04.KeyDown, AddressOf eveTxtKeyDown
        AddHandler txt_Name05.KeyDown, AddressOf eveTxtKeyDown
        AddHandler txt_Name06.KeyDown, AddressOf eveTxtKeyDown
        AddHandler txt_Name07.KeyDown, AddressOf eveTxtKeyDown
        AddHandler txt_Sashihiki_01.KeyDown, AddressOf eveTxtKeyDown
        AddHandler txt_Sashihiki_02.KeyDown, AddressOf eveTxtKeyDown
        AddHandler txt_Sashihiki_03.KeyDown, AddressOf eveTxtKeyDown
        AddHandler txt_Sashihiki_04.KeyDown, AddressOf eveTxtKeyDown
        AddHandler txt_Sashihiki_05.KeyDown, AddressOf eveTxtKeyDown
        AddHandler txt_Sashihiki_06.KeyDown, AddressOf eveTxtKeyDown
        AddHandler txt_Sashihiki_07.KeyDown, AddressOf eveTxtKeyDown
        AddHandler txt_NenZeigaku_01.KeyDown, AddressOf eveTxtKeyDown
        AddHandler txt_NenZeigaku_02.KeyDown, AddressOf eveTxtKeyDown
        AddHandler txt_NenZeigaku_03.KeyDown, AddressOf eveTxtKeyDown
        AddHandler txt_NenZeigaku_04.KeyDown, AddressOf eveTxtKeyDown
        AddHandler txt_NenZeigaku_05.KeyDown, AddressOf eveTxtKeyDown
        AddHandler txt_NenZeigaku_06.KeyDown, AddressOf eveTxtKeyDown
        AddHandler txt_NenZeigaku_07.KeyDown, AddressOf eveTxtKeyDown
        AddHandler txt_Sikyu01_01.KeyDown, AddressOf eveTxtKeyDown
        AddHandler txt_Sikyu02_01.KeyDown, AddressOf eveTxtKeyDown
        AddHandler txt_Sikyu01_02.KeyDown, AddressOf eveTxtKeyDown
        AddHandler txt_Sikyu02_02.KeyDown, AddressOf eveTxtKeyDown
        AddHandler txt_Sikyu01_03.KeyDown, AddressOf eveTxtKeyDown
        AddHandler txt_Sikyu02_03.KeyDown, AddressOf eveTxtKeyDown
        AddHandler txt_Sikyu01_04.KeyDown, AddressOf eveTxtKeyDown
        AddHandler txt_Sikyu02_04.KeyDown, AddressOf eveTxtKeyDown
        AddHandler txt_Sikyu01_05.KeyDown, AddressOf eveTxtKeyDown
        AddHandler txt_Sikyu02_05.KeyDown, AddressOf eveTxtKeyDown
        AddHandler txt_Sikyu01_06.KeyDown, AddressOf eveTxtKeyDown
        AddHandler txt_Sikyu02_06.KeyDown, AddressOf eveTxtKeyDown
        AddHandler txt_Sikyu01_07.KeyDown, AddressOf eveTxtKeyDown
        AddHandler txt_Sikyu02_07.KeyDown, AddressOf eveTxtKeyDown
        AddHandler txt_Koujyo01_01.KeyDown, AddressOf eveTxtKeyDown
        AddHandler txt_Koujyo02_01.KeyDown, AddressOf eveTxtKeyDown
        AddHandler txt_Koujyo01_02.KeyDown, AddressOf eveTxtKeyDown
        AddHandler txt_Koujyo02_02.KeyDown, AddressOf eveTxtKeyDown
        AddHandler txt_Koujyo01_03.KeyDown, AddressOf eveTxtKeyDown
        AddHandler txt_Koujyo02_03.KeyDown, AddressOf eveTxtKeyDown
        AddHandler txt_Koujyo01_04.KeyDown, AddressOf eveTxtKeyDown
        AddHandler txt_Koujyo02_04.KeyDown, AddressOf eveTxtKeyDown
        AddHandler txt_Koujyo01_05.KeyDown, AddressOf eveTxtKeyDown
        AddHandler txt_Koujyo02_05.KeyDown, AddressOf eveTxtKeyDown
        AddHandler txt_Koujyo01_06.KeyDown, AddressOf eveTxtKeyDown
        AddHandler txt_Koujyo02_06.KeyDown, AddressOf eveTxtKeyDown
        AddHandler txt_Koujyo01_07.KeyDown, AddressOf eveTxtKeyDown
        AddHandler txt_Koujyo02_07.KeyDown, AddressOf eveTxtKeyDown
    End Sub

    ''' <summary>
    ''' イベント「LostFocus」テキストボックス
    ''' </summary>
    Private Sub AddLostFocusEventHandler()
        ' Validated is used instead of LostFocus, so the comparison runs only after the box's
        ' validation has passed; only the annual tax boxes get it.
        AddHandler txt_NenZeigaku_01.Validated, AddressOf eveTxtLostFocus
        AddHandler txt_NenZeigaku_02.Validated, AddressOf eveTxtLostFocus
        AddHandler txt_NenZeigaku_03.Validated, AddressOf eveTxtLostFocus
        AddHandler txt_NenZeigaku_04.Validated, AddressOf eveTxtLostFocus
        AddHandler txt_NenZeigaku_05.Validated, AddressOf eveTxtLostFocus
        AddHandler txt_NenZeigaku_06.Validated, AddressOf eveTxtLostFocus
        AddHandler txt_NenZeigaku_07.Validated, AddressOf eveTxtLostFocus
    End Sub

    ''' <summary>
    ''' イベント「GotFocus」テキストボックス
    ''' </summary>
    Private Sub AddGotFocusEventHandler()
        ' Enter fires when focus arrives by keyboard or mouse, and only the annual tax boxes get
        ' this handler.
        AddHandler txt_NenZeigaku_01.Enter, AddressOf eveTxtGotFocus
        AddHandler txt_NenZeigaku_02.Enter, AddressOf eveTxtGotFocus
        AddHandler txt_NenZeigaku_03.Enter, AddressOf eveTxtGotFocus
        AddHandler txt_NenZeigaku_04.Enter, AddressOf eveTxtGotFocus
        AddHandler txt_NenZeigaku_05.Enter, AddressOf eveTxtGotFocus
        AddHandler txt_NenZeigaku_06.Enter, AddressOf eveTxtGotFocus
        AddHandler txt_NenZeigaku_07.Enter, AddressOf eveTxtGotFocus
    End Sub

    ''' <summary>
    ''' コントロール配列の設定を行う
    ''' </summary>
    Private Sub CreateControlArray()
        ' Index i of each one-dimensional array is screen line i, from 0 to 6, matching the order
        ' of the designer controls.
        m_ChkDeleteGrid = New Object() {chk_Delete01, chk_Delete02, chk_Delete03, _
                                   chk_Delete04, chk_Delete05, chk_Delete06, chk_Delete07}
        m_CmdKojinGrid = New Object() {cmd_Kojin01, cmd_Kojin02, cmd_Kojin03, _
                                       cmd_Kojin04, cmd_Kojin05, cmd_Kojin06, cmd_Kojin07}
        ' A 7 by 4 grid with one row per screen line, in column order Sikyu01, Sikyu02, Koujyo01,
        ' Koujyo02.
        m_DataGrid = New Object(6, 3) {{txt_Sikyu01_01, txt_Sikyu02_01, txt_Koujyo01_01, txt_Koujyo02_01}, _
                                       {txt_Sikyu01_02, txt_Sikyu02_02, txt_Koujyo01_02, txt_Koujyo02_02}, _
                                       {txt_Sikyu01_03, txt_Sikyu02_03, txt_Koujyo01_03, txt_Koujyo02_03}, _
                                       {txt_Sikyu01_04, txt_Sikyu02_04, txt_Koujyo01_04, txt_Koujyo02_04}, _
                                       {txt_Sikyu01_05, txt_Sikyu02_05, txt_Koujyo01_05, txt_Koujyo02_05}, _
                                       {txt_Sikyu01_06, txt_Sikyu02_06, txt_Koujyo01_06, txt_Koujyo02_06}, _
                                       {txt_Sikyu01_07, txt_Sikyu02_07, txt_Koujyo01_07, txt_Koujyo02_07}}

        m_NameGrid = New Object() {txt_Name01, txt_Name02, txt_Name03, txt_Name04, _
                                   txt_Name05, txt_Name06, txt_Name07}

        m_NenZeigakuGrid = New Object() {txt_NenZeigaku_01, txt_NenZeigaku_02, txt_NenZeigaku_03, _
                                         txt_NenZeigaku_04, txt_NenZeigaku_05, txt_NenZeigaku_06, _
                                         txt_NenZeigaku_07}

        m_SashihikiGrid = New Object() {txt_Sashihiki_01, txt_Sashihiki_02, txt_Sashihiki_03, txt_Sashihiki_04, _
                                        txt_Sashihiki_05, txt_Sashihiki_06, txt_Sashihiki_07}

        ' A 7 by 7 grid with one row per screen line, holding every box of that line in the order
        ' Name, Sikyu01, Sikyu02, Koujyo01, Koujyo02, NenZeigaku, Sashihiki.
        m_ControlArray_Focus = New Object(6, 6) {{txt_Name01, txt_Sikyu01_01, txt_Sikyu02_01, txt_Koujyo01_01, txt_Koujyo02_01, txt_NenZeigaku_01, txt_Sashihiki_01}, _
                                                 {txt_Name02, txt_Sikyu01_02, txt_Sikyu02_02, txt_Koujyo01_02, txt_Koujyo02_02, txt_NenZeigaku_02, txt_Sashihiki_02}, _
                                                 {txt_Name03, txt_Sikyu01_03, txt_Sikyu02_03, txt_Koujyo01_03, txt_Koujyo02_03, txt_NenZeigaku_03, txt_Sashihiki_03}, _
                                                 {txt_Name04, txt_Sikyu01_04, txt_Sikyu02_04, txt_Koujyo01_04, txt_Koujyo02_04, txt_NenZeigaku_04, txt_Sashihiki_04}, _
                                                 {txt_Name05, txt_Sikyu01_05, txt_Sikyu02_05, txt_Koujyo01_05, txt_Koujyo02_05, txt_NenZeigaku_05, txt_Sashihiki_05}, _
                                                 {txt_Name06, txt_Sikyu01_06, txt_Sikyu02_06, txt_Koujyo01_06, txt_Koujyo02_06, txt_NenZeigaku_06, txt_Sashihiki_06}, _
                                                 {txt_Name07, txt_Sikyu01_07, txt_Sikyu02_07, txt_Koujyo01_07, txt_Koujyo02_07, txt_NenZeigaku_07, txt_Sashihiki_07}}
    End Sub

#End Region

#Region "Private Sub"


    ''' <summary>
    ''' 初期チェック
    ''' </summary>
    ''' <returns>True:エラー有り False:エラー無し</returns>
    Private Function fncInitCheck() As Boolean

        '会社コードは設定されているか
        If String.IsNullOrEmpty(strCompanyCode) Then
            ' Each failure sets ERR before showing its message, so the close that Load then
            ' triggers skips the save prompts.
            m_inputStatus = INPUT_STATUS.ERR
            Message.showMessage("ERR0011", Me.Text)
            Return True
        End If

        ' ReadConfig may throw if the settings cannot be read, and any exception becomes the same
        ' ERR0002 result as missing values.
        Try
            '設定ファイルよりデータ取得
            m_strCompanyDirectory = xmlEdit.ReadConfig("Data_Path")
            ' The company code is appended directly to Data_Path, so the configured path must
            ' already end with a separator for the folder name to be valid.
            m_strDataDirectory = m_strCompanyDirectory + strCompanyCode + "\"
            m_strCompanyFile = xmlEdit.ReadConfig("Company_FileName")
            m_strEmployeeFile = xmlEdit.ReadConfig("Employee_FileName")
            Me.tsLbl_info.Text = xmlEdit.ReadConfig("guide")

        Catch ex As Exception
            m_inputStatus = INPUT_STATUS.ERR
            Message.showMessage("ERR0002", Me.Text)
            Return True
        End Try

        'データが存在していること
        If String.IsNullOrEmpty(m_strCompanyDirectory) Or _
            String.IsNullOrEmpty(m_strDataDirectory) Or _
            String.IsNullOrEmpty(m_strCompanyFile) Or _
            String.IsNullOrEmpty(m_strEmployeeFile) Then
            ' Covers settings that exist but are empty, which the Try block does not catch.
            m_inputStatus = INPUT_STATUS.ERR
            Message.showMessage("ERR0002", Me.Text)
            Return True
        End If

        '企業フォルダが存在するか
        If Not My.Computer.FileSystem.DirectoryExists(m_strCompanyDirectory) Then
            ' The checks run in order from folder to file, so the first missing item decides which
            ' message is shown.
            m_inputStatus = INPUT_STATUS.ERR
            Message.showMessage("ERR0011", Me.Text)
            Return True
        End If

        '企業ファイルが存在するか
        If Not My.Computer.FileSystem.FileExists(m_strCompanyDirectory & m_strCompanyFile) Then
            ' The company file is looked up in the shared data folder, not in the company's own
            ' subfolder.
            m_inputStatus = INPUT_STATUS.ERR
            Message.showMessage("ERR0003", Me.Text)
            Return True
        End If

        'データファイルが存在するか
        If Not My.Computer.FileSystem.FileExists(m_strDataDirectory & m_strEmployeeFile) Then
            ' The employee file is looked up inside the per-company folder built above.
            m_inputStatus = INPUT_STATUS.ERR
            Message.showMessage("ERR0015", Me.Text)
            Return True
        End If

        ' Reaching here means every setting was present and every path existed.
        Return False

    End Function


    ''' <summary>
    ''' フォーム表示イベント 初期処理
    ''' </summary>
    Private Sub eveFrmLoad(ByVal sender As Object, ByVal e As System.EventArgs)

        '初期チェック
        If fncInitCheck() = True Then
            ' The form closes from Load and Exit Sub stops all further loading; fncInitCheck
            ' has already set ERR and shown the message.
            Me.Close()
            Exit Sub
        End If

        ' Set only after the checks pass. A failed check leaves ERR, so the Close above runs
        ' without prompts.
        m_inputStatus = INPUT_STATUS.INPUT

        ' Cleared before reading, so loading the file never counts as an unsaved change.
        m_blnChanged = False
        'メイン画面の初期化
        Call subScreenClear()
        'データ読込
        If Not fncInitReadData() Then Exit Sub
        'データの表示
        Call subShowCSVData()

        'マスク設定
        Call subSwitchGridMask()

        ' Brings the form to the front once the first page is drawn. When reading fails, Load
        ' returns before drawing, masking or activating.
        Me.Activate()

    End Sub

    ''' <summary>
    ''' フォームクローズイベント
    ''' </summary>
    Private Sub eveFrmClose(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs)

        Dim i As Integer

        ' Each annual tax box goes through subBufCompare, the same call made when such a box is
        ' validated, before m_blnChanged is read below.
        For i = 0 To m_NenZeigakuGrid.GetUpperBound(0)
            Call subBufCompare(m_NenZeigakuGrid(i))
        Next i

        ' In ERR state the close goes ahead with no prompt and no save. The state is reset so the
        ' next close of this form asks as usual.
        If m_inputStatus = INPUT_STATUS.ERR Then
            m_inputStatus = INPUT_STATUS.INPUT
            Return
        End If

        ' With changes, Yes saves and then closes, No closes without saving, and any other answer
        ' cancels the close.
        If m_blnChanged Then
            Select Case Message.showMessage("INF0004", Me.Text)
                Case System.Windows.Forms.DialogResult.Yes
                    '保存処理
                    Call subWriteCSVData()

                Case System.Windows.Forms.DialogResult.No
                    'No時はそのままメインウィンドウ閉じるに行く

                Case Else
                    ' Cancelling keeps the form open with the buffer and screen as they are.
                    e.Cancel = True
                    Exit Sub
            End Select
        Else
            'データの値が変わっていない場合
            If Message.showMessage("INF0005", Me.Text) = Windows.Forms.DialogResult.Cancel Then
                ' With no changes, only Cancel keeps the form open. Any other answer falls through
                ' to clear the form.
                e.Cancel = True
                Exit Sub
            End If
        End If

        '画面クリア配列再構成
        ReDim m_strData(50, CSV_DATA.MAX_ELEMENT)
        ' With the ReDim above, this clears the data before the form closes, giving 51 rows (0 to
        ' 50) with fresh elements.
        Call subScreenClear()
    End Sub

    ''' <summary>
    ''' テキストボックス「GotFocus」用処理
    ''' </summary>
    Private Sub eveTxtGotFocus(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim decBuf As Decimal

        ' sender is typed Object, so Enabled, ReadOnly and Text are resolved late at run time. Any
        ' error from them or from ToDecimal is swallowed by the empty Catch, leaving the text
        ' unchanged.
        Try
            ' Disabled or read-only boxes keep their displayed text.
            If sender.Enabled And Not sender.ReadOnly Then
                decBuf = ToDecimal(sender.Text)

                ' A zero result leaves the text as it was, so an empty or non-numeric box is not
                ' filled with 0.
                If 0 <> decBuf Then
                    '数値ならば数字をセットする
                    sender.Text = decBuf
                End If

            End If

        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' テキストボックス「LostFocus」用処理
    ''' </summary>
    Private Sub eveTxtLostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Lets one box's edit be compared as soon as focus leaves it, instead of waiting for save
        ' or close.
        Call subBufCompare(sender)
    End Sub


    ''' <summary>
    '''  スクロールバー専用処理
    ''' </summary>
    Private Sub eve_Scroll(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Taking focus off an annual tax box raises that box's Validated handler before the page
        ' is redrawn. The edit is compared while the old row is still on screen.
        hsb_input.Focus()
        Call subShowCSVData()
    End Sub

    ''' <summary>
    ''' イベント「Click」コマンドボタン
    ''' </summary>
    Private Sub eveCmD_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim strBuf As String
        Dim Ret As Integer

        ' Save and Close are told apart by control name, because both buttons share this handler.
        strBuf = CType(sender, System.Windows.Forms.Control).Name

        Select Case strBuf
            Case cmd_Save.Name
                ' Only OK goes on to save. Any other answer leaves the data and screen untouched.
                Ret = Message.showMessage("INF0002", Me.Text)
                If Ret <> Windows.Forms.DialogResult.OK Then
                    Exit Sub
                End If

                'カーソルを処理中に変える
                System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

                'データ作成
                Call subWriteCSVData()

                'データファイル読込
                Call subReadCSVData(True)
                'ノーマル画面表示
                Call subShowCSVData()

                'ティック状態ｸﾘｱ
                Call subInitDeleteFlg()

                'カーソルを元に戻す
                System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default

            ' Closing runs eveFrmClose, which prompts again based on m_blnChanged.
            Case cmd_close.Name
                Me.Close()
        End Select

    End Sub

    ''' <summary>
    ''' イベント「Click」個人情報
    ''' </summary>
    Private Sub eveCmD_Kojin_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim strName As String
        Dim Code As Integer

        ' The offset 0 to 6 is the screen line of the pressed button. Added to the scroll value it
        ' gives the buffer row, so scroll value 10 and cmd_Kojin03 give row 12.
        strName = CType(sender, System.Windows.Forms.Control).Name
        ' cmd_Kojin01 has an empty Case, so it relies on this default of 0.
        Code = 0

        Select Case strName
            Case cmd_Kojin01.Name
            Case cmd_Kojin02.Name
                Code = 1
            Case cmd_Kojin03.Name
                Code = 2
            Case cmd_Kojin04.Name
                Code = 3
            Case cmd_Kojin05.Name
                Code = 4
            Case cmd_Kojin06.Name
                Code = 5
            Case cmd_Kojin07.Name
                Code = 6
        End Select


        ' These members are set on frm_Employee before the modal show, so the dialog opens knowing
        ' its caller and showing every group.
        frm_Employee.calledForm = frm_Employee.CALLED_FORM.FRM_NENCHO
        frm_Employee.showGroup = KOJIN_KIND.ALL
        ' Passes element 1 of the selected row to the dialog.
        frm_Employee.f_subShowData(m_strData(hsb_input.Value + Code, 1))

        ' Blocks until the dialog closes, and only then is the employee table reloaded.
        frm_Employee.ShowDialog()

        '戻り時テーブル再読み込み
        If fncReadCSVEmployee() = False Then
            ' On failure the screen is not rebuilt, and ERR makes the next close skip the save
            ' prompts.
            m_inputStatus = INPUT_STATUS.ERR
            Message.showMessage("ERR0016", Me.Text)
            Exit Sub
        End If

        ' The screen shows the buffer, so it is rebuilt from the reloaded employees, as after 書込;
        ' the annual taxes typed and not yet written are kept by employee code, with the change flag.
        Dim l_dicTax As New Dictionary(Of String, String)
        ' Saved before the reload and restored afterwards, so the reload cannot clear the record
        ' of unsaved edits.
        Dim l_blnChanged As Boolean = m_blnChanged
        For l_intLoop As Integer = 0 To 49
            ' Rows with an empty code are skipped. If two rows share a code, the later row's tax
            ' wins.
            If m_strData(l_intLoop, CSV_DATA.EMPLOYEE_CODE) <> String.Empty Then l_dicTax(m_strData(l_intLoop, CSV_DATA.EMPLOYEE_CODE)) = m_strData(l_intLoop, CSV_DATA.NEN_ZEIGAKU)
        Next
        ' Rebuilds the buffer from the files, which may change row order or employee codes after
        ' edits in the dialog.
        Call subReadCSVData(False)
        For l_intLoop As Integer = 0 To 49
            ' The & "" turns a Nothing code into an empty string, which Dictionary accepts as a
            ' key. Example: code A with tax 120000 before the reload gets 120000 back at whatever
            ' row A lands on. Codes no longer present lose their typed tax.
            If l_dicTax.ContainsKey(m_strData(l_intLoop, CSV_DATA.EMPLOYEE_CODE) & "") Then m_strData(l_intLoop, CSV_DATA.NEN_ZEIGAKU) = l_dicTax(m_strData(l_intLoop, CSV_DATA.EMPLOYEE_CODE))
        Next
        ' Tax values put back from the dictionary do not count as new changes. Only the state from
        ' before the dialog remains.
        m_blnChanged = l_blnChanged
        Call subShowCSVData()
        Call subInitDeleteFlg()

    End Sub

#End Region

End Class
