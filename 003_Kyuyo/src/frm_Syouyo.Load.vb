' Prepares and closes a form that shows seven screen rows of amounts, each with six Sikyu cells
' and seven Koujyo cells. On load, the company code and the configured paths are checked before
' any screen setup. If a check fails, the form closes itself with m_inputStatus left at ERR, and
' that status makes the closing handler skip every prompt. CreateControlArray gathers the boxes
' into arrays indexed by row 0 to 6. subSaveScreenData uses those arrays to pass every cell
' through subDataCompare and then redraw each row with subDataShow. On close, the screen is saved
' first, and m_blnChanged then decides between a prompt that validates and writes CSV data and a
' plain confirmation.
Option Explicit On

Imports Library.MenuCommon
Imports Library.Common
Imports Library.CommonLibrary
Imports Microsoft.VisualBasic
Imports Library.xmlEdit

Imports Library.Message


Partial Public Class frm_Syouyo
    Inherits System.Windows.Forms.Form

#Region "Private Method"

    ''' <summary>
    ''' Attaches eveTxtGotFocus to the Enter event of the 42 Sikyu and 49 Koujyo cell boxes, which
    ''' are the same boxes held in m_SikyuDataGrid and m_KoujyoDataGrid. AddHandler adds a new
    ''' subscription on every call, so running this method twice makes the handler fire twice for
    ''' each Enter.
    ''' </summary>
    Private Sub AddGotFocusEventHandler()

        '支給項目
        AddHandler txt_Sikyu01_01.Enter, AddressOf eveTxtGotFocus
        AddHandler txt_Sikyu02_01.Enter, AddressOf eveTxtGotFocus
        AddHandler txt_Sikyu03_01.Enter, AddressOf eveTxtGotFocus
        AddHandler txt_Sikyu04_01.Enter, AddressOf eveTxtGotFocus
        AddHandler txt_Sikyu05_01.Enter, AddressOf eveTxtGotFocus
        AddHandler txt_Sikyu06_01.Enter, AddressOf eveTxtGotFocus

        AddHandler txt_Sikyu01_02.Enter, AddressOf eveTxtGotFocus
        AddHandler txt_Sikyu02_02.Enter, AddressOf eveTxtGotFocus
        AddHandler txt_Sikyu03_02.Enter, AddressOf eveTxtGotFocus
        AddHandler txt_Sikyu04_02.Enter, AddressOf eveTxtGotFocus
        AddHandler txt_Sikyu05_02.Enter, AddressOf eveTxtGotFocus
        AddHandler txt_Sikyu06_02.Enter, AddressOf eveTxtGotFocus

        AddHandler txt_Sikyu01_03.Enter, AddressOf eveTxtGotFocus
        AddHandler txt_Sikyu02_03.Enter, AddressOf eveTxtGotFocus
        AddHandler txt_Sikyu03_03.Enter, AddressOf eveTxtGotFocus
        AddHandler txt_Sikyu04_03.Enter, AddressOf eveTxtGotFocus
        AddHandler txt_Sikyu05_03.Enter, AddressOf eveTxtGotFocus
        AddHandler txt_Sikyu06_03.Enter, AddressOf eveTxtGotFocus

        AddHandler txt_Sikyu01_04.Enter, AddressOf eveTxtGotFocus
        AddHandler txt_Sikyu02_04.Enter, AddressOf eveTxtGotFocus
        AddHandler txt_Sikyu03_04.Enter, AddressOf eveTxtGotFocus
        AddHandler txt_Sikyu04_04.Enter, AddressOf eveTxtGotFocus
        AddHandler txt_Sikyu05_04.Enter, AddressOf eveTxtGotFocus
        AddHandler txt_Sikyu06_04.Enter, AddressOf eveTxtGotFocus

        AddHandler txt_Sikyu01_05.Enter, AddressOf eveTxtGotFocus
        AddHandler txt_Sikyu02_05.Enter, AddressOf eveTxtGotFocus
        AddHandler txt_Sikyu03_05.Enter, AddressOf eveTxtGotFocus
        AddHandler txt_Sikyu04_05.Enter, AddressOf eveTxtGotFocus
        AddHandler txt_Sikyu05_05.Enter, AddressOf eveTxtGotFocus
        AddHandler txt_Sikyu06_05.Enter, AddressOf eveTxtGotFocus

        AddHandler txt_Sikyu01_06.Enter, AddressOf eveTxtGotFocus
        AddHandler txt_Sikyu02_06.Enter, AddressOf eveTxtGotFocus
        AddHandler txt_Sikyu03_06.Enter, AddressOf eveTxtGotFocus
        AddHandler txt_Sikyu04_06.Enter, AddressOf eveTxtGotFocus
        AddHandler txt_Sikyu05_06.Enter, AddressOf eveTxtGotFocus
        AddHandler txt_Sikyu06_06.Enter, AddressOf eveTxtGotFocus

        AddHandler txt_Sikyu01_07.Enter, AddressOf eveTxtGotFocus
        AddHandler txt_Sikyu02_07.Enter, AddressOf eveTxtGotFocus
        AddHandler txt_Sikyu03_07.Enter, AddressOf eveTxtGotFocus
        AddHandler txt_Sikyu04_07.Enter, AddressOf eveTxtGotFocus
        AddHandler txt_Sikyu05_07.Enter, AddressOf eveTxtGotFocus
        AddHandler txt_Sikyu06_07.Enter, AddressOf eveTxtGotFocus

        '控除項目

        AddHandler txt_Koujyo01_01.Enter, AddressOf eveTxtGotFocus
        AddHandler txt_Koujyo02_01.Enter, AddressOf eveTxtGotFocus
        AddHandler txt_Koujyo03_01.Enter, AddressOf eveTxtGotFocus
        AddHandler txt_Koujyo04_01.Enter, AddressOf eveTxtGotFocus
        AddHandler txt_Koujyo05_01.Enter, AddressOf eveTxtGotFocus
        AddHandler txt_Koujyo06_01.Enter, AddressOf eveTxtGotFocus
        AddHandler txt_Koujyo07_01.Enter, AddressOf eveTxtGotFocus

        AddHandler txt_Koujyo01_02.Enter, AddressOf eveTxtGotFocus
        AddHandler txt_Koujyo02_02.Enter, AddressOf eveTxtGotFocus
        AddHandler txt_Koujyo03_02.Enter, AddressOf eveTxtGotFocus
        AddHandler txt_Koujyo04_02.Enter, AddressOf eveTxtGotFocus
        AddHandler txt_Koujyo05_02.Enter, AddressOf eveTxtGotFocus
        AddHandler txt_Koujyo06_02.Enter, AddressOf eveTxtGotFocus
        AddHandler txt_Koujyo07_02.Enter, AddressOf eveTxtGotFocus

        AddHandler txt_Koujyo01_03.Enter, AddressOf eveTxtGotFocus
        AddHandler txt_Koujyo02_03.Enter, AddressOf eveTxtGotFocus
        AddHandler txt_Koujyo03_03.Enter, AddressOf eveTxtGotFocus
        AddHandler txt_Koujyo04_03.Enter, AddressOf eveTxtGotFocus
        AddHandler txt_Koujyo05_03.Enter, AddressOf eveTxtGotFocus
        AddHandler txt_Koujyo06_03.Enter, AddressOf eveTxtGotFocus
        AddHandler txt_Koujyo07_03.Enter, AddressOf eveTxtGotFocus

        AddHandler txt_Koujyo01_04.Enter, AddressOf eveTxtGotFocus
        AddHandler txt_Koujyo02_04.Enter, AddressOf eveTxtGotFocus
        AddHandler txt_Koujyo03_04.Enter, AddressOf eveTxtGotFocus
        AddHandler txt_Koujyo04_04.Enter, AddressOf eveTxtGotFocus
        AddHandler txt_Koujyo05_04.Enter, AddressOf eveTxtGotFocus
        AddHandler txt_Koujyo06_04.Enter, AddressOf eveTxtGotFocus
        AddHandler txt_Koujyo07_04.Enter, AddressOf eveTxtGotFocus

        AddHandler txt_Koujyo01_05.Enter, AddressOf eveTxtGotFocus
        AddHandler txt_Koujyo02_05.Enter, AddressOf eveTxtGotFocus
        AddHandler txt_Koujyo03_05.Enter, AddressOf eveTxtGotFocus
        AddHandler txt_Koujyo04_05.Enter, AddressOf eveTxtGotFocus
        AddHandler txt_Koujyo05_05.Enter, AddressOf eveTxtGotFocus
        AddHandler txt_Koujyo06_05.Enter, AddressOf eveTxtGotFocus
        AddHandler txt_Koujyo07_05.Enter, AddressOf eveTxtGotFocus

        AddHandler txt_Koujyo01_06.Enter, AddressOf eveTxtGotFocus
        AddHandler txt_Koujyo02_06.Enter, AddressOf eveTxtGotFocus
        AddHandler txt_Koujyo03_06.Enter, AddressOf eveTxtGotFocus
        AddHandler txt_Koujyo04_06.Enter, AddressOf eveTxtGotFocus
        AddHandler txt_Koujyo05_06.Enter, AddressOf eveTxtGotFocus
        AddHandler txt_Koujyo06_06.Enter, AddressOf eveTxtGotFocus
        AddHandler txt_Koujyo07_06.Enter, AddressOf eveTxtGotFocus

        AddHandler txt_Koujyo01_07.Enter, AddressOf eveTxtGotFocus
        AddHandler txt_Koujyo02_07.Enter, AddressOf eveTxtGotFocus
        AddHandler txt_Koujyo03_07.Enter, AddressOf eveTxtGotFocus
        AddHandler txt_Koujyo04_07.Enter, AddressOf eveTxtGotFocus
        AddHandler txt_Koujyo05_07.Enter, AddressOf eveTxtGotFocus
        AddHandler txt_Koujyo06_07.Enter, AddressOf eveTxtGotFocus
        AddHandler txt_Koujyo07_07.Enter, AddressOf eveTxtGotFocus

    End Sub

    ''' <summary>
    ''' Binds the combo to a two-column string table built from strKojinCmbData. Column 0 of each
    ''' source row becomes the value (ID) and column 1 the shown text (DATA). The loop starts at 1,
    ''' so row 0 of strKojinCmbData never becomes an item. UBound with no dimension argument reads
    ''' the first dimension, so source rows 0 to 3 give three items, from rows 1, 2 and 3.
    ''' </summary>
    Private Sub AddComboBoxItems(ByVal p_objCtrl As ComboBox)

        Dim dtData As DataTable = New DataTable
        dtData.Columns.Add("ID", GetType(System.String))
        dtData.Columns.Add("DATA", GetType(System.String))
        Dim drData As DataRow
        For intCount As Integer = 1 To UBound(strKojinCmbData)
            drData = dtData.NewRow
            drData("ID") = strKojinCmbData(intCount, 0)
            drData("DATA") = strKojinCmbData(intCount, 1)
            dtData.Rows.Add(drData)
        Next
        ' Marks the added rows as Unchanged before binding, so the bound table carries no pending
        ' inserts.
        dtData.AcceptChanges()
        p_objCtrl.DataSource = dtData
        ' These member names must match the column names ID and DATA added above, or the combo
        ' cannot resolve its text and values.
        p_objCtrl.DisplayMember = "DATA"
        p_objCtrl.ValueMember = "ID"

    End Sub

    ''' <summary>
    ''' Groups the form's controls into arrays whose first index is the screen row 0 to 6, so other
    ''' methods can loop by row and column instead of naming each box. The two-dimensional grids are
    ''' declared with explicit upper bounds, and each initializer must match them exactly. For
    ''' example, New Object(6, 5) needs seven rows of six items. These arrays must exist before
    ''' subSaveScreenData runs, because it indexes them directly.
    ''' </summary>
    Private Sub CreateControlArray()

        ' One delete check box and one cmd_Kojin button per screen row, with index 0 for row 01
        ' through index 6 for row 07.
        m_ChkDeleteGrid = New Object() {Me.chk_Delete01, Me.chk_Delete02, Me.chk_Delete03, Me.chk_Delete04, Me.chk_Delete05, Me.chk_Delete06, Me.chk_Delete07}
        m_CmdKojinGrid = New Object() {Me.cmd_Kojin01, Me.cmd_Kojin02, Me.cmd_Kojin03, Me.cmd_Kojin04, Me.cmd_Kojin05, Me.cmd_Kojin06, Me.cmd_Kojin07}
        '支給
        m_SikyuTitleGrid = New Object() {Me.txt_Sikyu02, Me.txt_Sikyu03, Me.txt_Sikyu04, Me.txt_Sikyu05, Me.txt_Sikyu06}
        '控除
        m_KoujyoTitleGrid = New Object() {Me.txt_koujyo05, Me.txt_Koujyo06, Me.txt_Koujyo07}

        ' One cmb_empKind combo per screen row, indexed the same way as the arrays above.
        m_CmbKojinKindGrid = New Object() {Me.cmb_empKind01, Me.cmb_empKind02, Me.cmb_empKind03, Me.cmb_empKind04, _
                                             Me.cmb_empKind05, Me.cmb_empKind06, Me.cmb_empKind07}

        ' Each row holds, by column: 0 the name box, 1 souSikyu, 2 souKoujyo, 3 Sasihiki.
        m_MasterDataGrid = New Object(6, 3) {{Me.txt_Name01, Me.txt_souSikyu01, Me.txt_souKoujyo01, Me.txt_Sasihiki01}, _
                                              {Me.txt_Name02, Me.txt_souSikyu02, Me.txt_souKoujyo02, Me.txt_Sasihiki02}, _
                                              {Me.txt_Name03, Me.txt_souSikyu03, Me.txt_souKoujyo03, Me.txt_Sasihiki03}, _
                                              {Me.txt_Name04, Me.txt_souSikyu04, Me.txt_souKoujyo04, Me.txt_Sasihiki04}, _
                                              {Me.txt_Name05, Me.txt_souSikyu05, Me.txt_souKoujyo05, Me.txt_Sasihiki05}, _
                                              {Me.txt_Name06, Me.txt_souSikyu06, Me.txt_souKoujyo06, Me.txt_Sasihiki06}, _
                                              {Me.txt_Name07, Me.txt_souSikyu07, Me.txt_souKoujyo07, Me.txt_Sasihiki07}}

        ' Column c of row r holds txt_Sikyu(c+1)_(r+1). GetUpperBound(1) on this grid is 5, so
        ' subSaveScreenData visits six Sikyu cells per row.
        m_SikyuDataGrid = New Object(6, 5) {{Me.txt_Sikyu01_01, Me.txt_Sikyu02_01, Me.txt_Sikyu03_01, Me.txt_Sikyu04_01, Me.txt_Sikyu05_01, Me.txt_Sikyu06_01}, _
                                                 {Me.txt_Sikyu01_02, Me.txt_Sikyu02_02, Me.txt_Sikyu03_02, Me.txt_Sikyu04_02, Me.txt_Sikyu05_02, Me.txt_Sikyu06_02}, _
                                                 {Me.txt_Sikyu01_03, Me.txt_Sikyu02_03, Me.txt_Sikyu03_03, Me.txt_Sikyu04_03, Me.txt_Sikyu05_03, Me.txt_Sikyu06_03}, _
                                                 {Me.txt_Sikyu01_04, Me.txt_Sikyu02_04, Me.txt_Sikyu03_04, Me.txt_Sikyu04_04, Me.txt_Sikyu05_04, Me.txt_Sikyu06_04}, _
                                                 {Me.txt_Sikyu01_05, Me.txt_Sikyu02_05, Me.txt_Sikyu03_05, Me.txt_Sikyu04_05, Me.txt_Sikyu05_05, Me.txt_Sikyu06_05}, _
                                                 {Me.txt_Sikyu01_06, Me.txt_Sikyu02_06, Me.txt_Sikyu03_06, Me.txt_Sikyu04_06, Me.txt_Sikyu05_06, Me.txt_Sikyu06_06}, _
                                                 {Me.txt_Sikyu01_07, Me.txt_Sikyu02_07, Me.txt_Sikyu03_07, Me.txt_Sikyu04_07, Me.txt_Sikyu05_07, Me.txt_Sikyu06_07}}


        ' Column c of row r holds txt_Koujyo(c+1)_(r+1). GetUpperBound(1) here is 6, so each row
        ' has seven Koujyo cells, one more than the Sikyu grid.
        m_KoujyoDataGrid = New Object(6, 6) {{Me.txt_Koujyo01_01, Me.txt_Koujyo02_01, Me.txt_Koujyo03_01, Me.txt_Koujyo04_01, Me.txt_Koujyo05_01, Me.txt_Koujyo06_01, Me.txt_Koujyo07_01}, _
                                              {Me.txt_Koujyo01_02, Me.txt_Koujyo02_02, Me.txt_Koujyo03_02, Me.txt_Koujyo04_02, Me.txt_Koujyo05_02, Me.txt_Koujyo06_02, Me.txt_Koujyo07_02}, _
                                              {Me.txt_Koujyo01_03, Me.txt_Koujyo02_03, Me.txt_Koujyo03_03, Me.txt_Koujyo04_03, Me.txt_Koujyo05_03, Me.txt_Koujyo06_03, Me.txt_Koujyo07_03}, _
                                              {Me.txt_Koujyo01_04, Me.txt_Koujyo02_04, Me.txt_Koujyo03_04, Me.txt_Koujyo04_04, Me.txt_Koujyo05_04, Me.txt_Koujyo06_04, Me.txt_Koujyo07_04}, _
                                              {Me.txt_Koujyo01_05, Me.txt_Koujyo02_05, Me.txt_Koujyo03_05, Me.txt_Koujyo04_05, Me.txt_Koujyo05_05, Me.txt_Koujyo06_05, Me.txt_Koujyo07_05}, _
                                              {Me.txt_Koujyo01_06, Me.txt_Koujyo02_06, Me.txt_Koujyo03_06, Me.txt_Koujyo04_06, Me.txt_Koujyo05_06, Me.txt_Koujyo06_06, Me.txt_Koujyo07_06}, _
                                              {Me.txt_Koujyo01_07, Me.txt_Koujyo02_07, Me.txt_Koujyo03_07, Me.txt_Koujyo04_07, Me.txt_Koujyo05_07, Me.txt_Koujyo06_07, Me.txt_Koujyo07_07}}


        ' Each row lists all 17 boxes of one screen row in this order: name, six Sikyu cells,
        ' souSikyu, seven Koujyo cells, souKoujyo and Sasihiki. That is 1 + 6 + 1 + 7 + 1 + 1 =
        ' 17, which matches the upper bound of 16.
        m_ControlArray_Focus = New Object(6, 16) {{Me.txt_Name01, Me.txt_Sikyu01_01, Me.txt_Sikyu02_01, Me.txt_Sikyu03_01, Me.txt_Sikyu04_01, Me.txt_Sikyu05_01, Me.txt_Sikyu06_01, Me.txt_souSikyu01, Me.txt_Koujyo01_01, Me.txt_Koujyo02_01, Me.txt_Koujyo03_01, Me.txt_Koujyo04_01, Me.txt_Koujyo05_01, Me.txt_Koujyo06_01, Me.txt_Koujyo07_01, Me.txt_souKoujyo01, Me.txt_Sasihiki01}, _
                                                   {Me.txt_Name02, Me.txt_Sikyu01_02, Me.txt_Sikyu02_02, Me.txt_Sikyu03_02, Me.txt_Sikyu04_02, Me.txt_Sikyu05_02, Me.txt_Sikyu06_02, Me.txt_souSikyu02, Me.txt_Koujyo01_02, Me.txt_Koujyo02_02, Me.txt_Koujyo03_02, Me.txt_Koujyo04_02, Me.txt_Koujyo05_02, Me.txt_Koujyo06_02, Me.txt_Koujyo07_02, Me.txt_souKoujyo02, Me.txt_Sasihiki02}, _
                                                   {Me.txt_Name03, Me.txt_Sikyu01_03, Me.txt_Sikyu02_03, Me.txt_Sikyu03_03, Me.txt_Sikyu04_03, Me.txt_Sikyu05_03, Me.txt_Sikyu06_03, Me.txt_souSikyu03, Me.txt_Koujyo01_03, Me.txt_Koujyo02_03, Me.txt_Koujyo03_03, Me.txt_Koujyo04_03, Me.txt_Koujyo05_03, Me.txt_Koujyo06_03, Me.txt_Koujyo07_03, Me.txt_souKoujyo03, Me.txt_Sasihiki03}, _
                                                   {Me.txt_Name04, Me.txt_Sikyu01_04, Me.txt_Sikyu02_04, Me.txt_Sikyu03_04, Me.txt_Sikyu04_04, Me.txt_Sikyu05_04, Me.txt_Sikyu06_04, Me.txt_souSikyu04, Me.txt_Koujyo01_04, Me.txt_Koujyo02_04, Me.txt_Koujyo03_04, Me.txt_Koujyo04_04, Me.txt_Koujyo05_04, Me.txt_Koujyo06_04, Me.txt_Koujyo07_04, Me.txt_souKoujyo04, Me.txt_Sasihiki04}, _
                                                   {Me.txt_Name05, Me.txt_Sikyu01_05, Me.txt_Sikyu02_05, Me.txt_Sikyu03_05, Me.txt_Sikyu04_05, Me.txt_Sikyu05_05, Me.txt_Sikyu06_05, Me.txt_souSikyu05, Me.txt_Koujyo01_05, Me.txt_Koujyo02_05, Me.txt_Koujyo03_05, Me.txt_Koujyo04_05, Me.txt_Koujyo05_05, Me.txt_Koujyo06_05, Me.txt_Koujyo07_05, Me.txt_souKoujyo05, Me.txt_Sasihiki05}, _
                                                   {Me.txt_Name06, Me.txt_Sikyu01_06, Me.txt_Sikyu02_06, Me.txt_Sikyu03_06, Me.txt_Sikyu04_06, Me.txt_Sikyu05_06, Me.txt_Sikyu06_06, Me.txt_souSikyu06, Me.txt_Koujyo01_06, Me.txt_Koujyo02_06, Me.txt_Koujyo03_06, Me.txt_Koujyo04_06, Me.txt_Koujyo05_06, Me.txt_Koujyo06_06, Me.txt_Koujyo07_06, Me.txt_souKoujyo06, Me.txt_Sasihiki06}, _
                                                   {Me.txt_Name07, Me.txt_Sikyu01_07, Me.txt_Sikyu02_07, Me.txt_Sikyu03_07, Me.txt_Sikyu04_07, Me.txt_Sikyu05_07, Me.txt_Sikyu06_07, Me.txt_souSikyu07, Me.txt_Koujyo01_07, Me.txt_Koujyo02_07, Me.txt_Koujyo03_07, Me.txt_Koujyo04_07, Me.txt_Koujyo05_07, Me.txt_Koujyo06_07, Me.txt_Koujyo07_07, Me.txt_souKoujyo07, Me.txt_Sasihiki07}}


    End Sub


    ''' <summary>
    ''' Returns True when the form cannot start and False when it can. Each failing branch sets
    ''' m_inputStatus to ERR, shows one message and stops at that first failure. On success, the
    ''' directory and file fields and the two combined paths JigyoshoFilePass and JyugyoinFilePass
    ''' are filled for the later reads.
    ''' </summary>
    Private Function fncInitCheck() As Boolean

        ' The company code is tested before any config read, since it becomes part of the data
        ' directory path.
        If String.IsNullOrEmpty(strCompanyCode) Then
            m_inputStatus = INPUT_STATUS.ERR
            '事業所を選択してください。
            Call Library.Message.showMessage("ERR0011", Me.Text)
            Return True
        End If

        Try
            ' A failure in any of the four ReadConfig calls in this block lands in the catch and
            ' reports ERR0002. The company code is appended with no separator added, so Data_Path
            ' must end with one. With C:\Kyuyo\ and code 001, the data directory becomes
            ' C:\Kyuyo\001\.
            m_strCompanyDirectory = ReadConfig("Data_Path")
            m_strDataDirectory = m_strCompanyDirectory & strCompanyCode & "\"
            m_strCompanyFile = ReadConfig("Company_FileName")
            m_strEmployeeFile = ReadConfig("Employee_FileName")
            ' The company file sits directly in the configured directory, while the employee file
            ' sits in the company's own subdirectory.
            JigyoshoFilePass = m_strCompanyDirectory & m_strCompanyFile
            JyugyoinFilePass = m_strDataDirectory & m_strEmployeeFile

            ' The guide text is read inside the same Try, so a failure here also stops the load.
            tsLbl_info.Text = ReadConfig("guide")
        Catch ex As Exception
            'XMLファイルの必要な項目が読み込めませんでした。
            m_inputStatus = INPUT_STATUS.ERR
            Library.Message.showMessage("ERR0002", Me.Text)
            Return True
        End Try

        ' Or does not short-circuit, so all four tests run; IsNullOrEmpty does not throw, so
        ' evaluating them all is harmless.
        If String.IsNullOrEmpty(m_strCompanyDirectory) Or _
            String.IsNullOrEmpty(m_strDataDirectory) Or _
            String.IsNullOrEmpty(m_strCompanyFile) Or _
            String.IsNullOrEmpty(m_strEmployeeFile) Then
            'XMLファイルの必要な項目が読み込めませんでした。
            m_inputStatus = INPUT_STATUS.ERR
            Library.Message.showMessage("ERR0002", Me.Text)
            Return True
        End If

        ''マスターデータ(DATA)
        If My.Computer.FileSystem.DirectoryExists(CStr(m_strCompanyDirectory)) = False Then
            ' Only the shared configured directory is tested here; the company subdirectory is
            ' reached only through the employee file test below.
            m_inputStatus = INPUT_STATUS.ERR
            '事業所を選択してください。
            Call Library.Message.showMessage("ERR0011", Me.Text)
            Return True
        End If
        '事業所基本情報ファイル
        If My.Computer.FileSystem.FileExists(m_strCompanyDirectory & m_strCompanyFile) = False Then
            'データがありません
            m_inputStatus = INPUT_STATUS.ERR
            Library.Message.showMessage("ERR0003", Me.Text)
            Return True
        End If
        '従業員情報ファイル
        If My.Computer.FileSystem.FileExists(m_strDataDirectory & m_strEmployeeFile) = False Then
            'データがありません
            m_inputStatus = INPUT_STATUS.ERR
            ' A missing company file reports ERR0003, while a missing employee file reports the
            ' separate code ERR0015.
            Library.Message.showMessage("ERR0015", Me.Text)
            Return True
        End If
        ' The success path leaves m_inputStatus alone; eveFrmLoad sets it to INPUT afterwards.
        Return False

    End Function

#End Region



#Region "Handles"

    ''' <summary>
    ''' If fncInitCheck fails, the form closes and none of the setup below runs. m_inputStatus
    ''' stays ERR.
    ''' </summary>
    Private Sub eveFrmLoad(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Cleared first, so the flag starts False even when the init check fails and the form
        ' closes.
        m_blnDateValid = False
        ' The combos get their default first: a close validates every box, and a combo row
        ' without its kind throws there.
        Call subInitKojinCombo()
        'ビジネスロジックの初期化
        If fncInitCheck() Then
            ' Closing from inside Load is safe here only because m_inputStatus is already ERR.
            ' With that status, eveFrmClose returns at once, with no save and no prompt.
            Me.Close()
            Return
        End If
        ' The status becomes INPUT only after the paths are known; until then the close handler
        ' treats the form as failed.
        m_inputStatus = INPUT_STATUS.INPUT
        cmd_inq.Text = "照会"
        m_blnChanged = False
        Me.hsb_input.Value = 0
        m_inputDate = ""
        Me.txt_Month.Text = ""

        ReDim m_strTitle(CSV_TITLE.MAX_ELEMENT)
        ' ReDim without Preserve discards any earlier contents. m_strData gets rows 0 to 50, which
        ' is 51 rows, each with CSV_SYOUYO.MAX_ELEMENT + 1 fields.
        ReDim m_strData(50, CSV_SYOUYO.MAX_ELEMENT)

        ' These three steps run on the freshly sized buffers before subInitReadData. The status is
        ' checked again only after that read.
        Call subInitDeleteFlg()
        Call subSwitchGridMask()
        Call subScreenClear()
        Dim intTopRowNo As Integer

        intTopRowNo = Me.hsb_input.Value
        Call subInitReadData()
        ' After a read failure, the form stays open in the ERR state, with no era display and no
        ' activation. That state also makes a later close skip saving.
        If m_inputStatus = INPUT_STATUS.ERR Then Return


        ' When the year box holds text after the read, txtWareki shows the value that
        ' fncJpnFormat_Display derives from it.
        If Me.txt_Year.Text <> "" Then
            Me.txtWareki.Text = fncJpnFormat_Display(txt_Year.Text)
        End If

        Me.Activate()

    End Sub

    ''' <summary>
    ''' フォームクローズ
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub eveFrmClose(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs)
        ' ERR means setup never finished or reading failed, so the close goes ahead with no save
        ' and no prompt.
        If m_inputStatus = INPUT_STATUS.ERR Then Return
        ' Runs before m_blnChanged is tested, so edits still sitting in the boxes are compared
        ' first.
        Call subSaveScreenData()
        If m_blnChanged Then
            ' Yes validates and saves, No closes without saving, and any other answer keeps the
            ' form open.
            Select Case Library.Message.showMessage("INF0004", Me.Text)
                Case Windows.Forms.DialogResult.Yes
                    ' fncCheckYear and fncCheckMonth_Save signal failure with True, while
                    ' fncTitleSet signals success with True. Any failure cancels the close so the
                    ' input can be corrected. subWriteCSVData runs only after all three checks
                    ' pass.
                    If fncCheckYear() Then
                        e.Cancel = True
                        Return
                    End If
                    If fncCheckMonth_Save() Then
                        e.Cancel = True
                        Return
                    End If
                    If fncTitleSet() Then
                        Call subWriteCSVData()
                    Else
                        e.Cancel = True
                        Return
                    End If
                ' No falls out of the Select, so the form closes and the unsaved changes are
                ' dropped.
                Case Windows.Forms.DialogResult.No
                Case Else
                    e.Cancel = True
                    Return
            End Select
        Else
            ' With nothing changed, only Cancel on the INF0005 prompt keeps the form open; any
            ' other answer lets it close.
            If Windows.Forms.DialogResult.Cancel = Library.Message.showMessage("INF0005", Me.Text) Then
                e.Cancel = True
                Return

            End If

        End If

    End Sub

    ''' <summary>
    ''' Moves every on-screen cell into the data before redrawing: all seven rows are compared
    ''' before any row is shown. Column bounds come from the grids, so widening a grid in
    ''' CreateControlArray widens these loops too. The row range, however, is fixed at 0 to 6.
    ''' </summary>
    Private Sub subSaveScreenData()
        Dim intCol As Integer
        Dim intRow As Integer
        Dim intRowNo As Integer

        ' For each row, the six Sikyu cells go to subDataCompare tagged VALUE_KIND.SIKYU, then the
        ' seven Koujyo cells tagged VALUE_KIND.KOUJYO.
        For intRow = 0 To 6
            For intCol = 0 To Me.m_SikyuDataGrid.GetUpperBound(1)
                Call subDataCompare(Me.m_SikyuDataGrid(intRow, intCol), VALUE_KIND.SIKYU)
            Next
            For intCol = 0 To Me.m_KoujyoDataGrid.GetUpperBound(1)
                Call subDataCompare(Me.m_KoujyoDataGrid(intRow, intCol), VALUE_KIND.KOUJYO)
            Next
        Next

        For intRowNo = 0 To 6
            Call subDataShow(intRowNo)
        Next

    End Sub

    ''' <summary>
    ''' Selects the whole text on entry. Focus and SelectAll are resolved on sender by late binding
    ''' at run time, which compiles only with Option Strict off. A sender lacking either member
    ''' throws here, since there is no catch.
    ''' </summary>
    Private Sub mtxt_Date_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        sender.Focus()
        sender.SelectAll()
    End Sub

#End Region


    ''' <summary>
    ''' Rewrites an entered cell's text as a plain decimal so it is ready for editing; disabled and
    ''' read-only boxes are left alone. Members of sender are late-bound. Any exception, whether
    ''' from binding or from conversion, is swallowed, so entering a box raises no error from here.
    ''' </summary>
    Private Sub eveTxtGotFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim decCurValue As Decimal
        Try
            ' And does not short-circuit, so ReadOnly is read even on a disabled box. Both members
            ' must resolve on sender, or the catch absorbs the failure.
            If sender.Enabled And Not sender.ReadOnly Then
                decCurValue = Library.CommonLibrary.ToDecimal(sender.Text)
                ' When ToDecimal returns 0, the text is kept exactly as shown. Otherwise the
                ' Decimal is turned back into text with no formatting: if ToDecimal gives 12500,
                ' the box then shows 12500.
                If 0 <> decCurValue Then
                    sender.Text = decCurValue
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub
End Class
