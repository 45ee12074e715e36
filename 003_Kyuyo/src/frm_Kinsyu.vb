' Builds and prints a cash denomination table for a salary run or a bonus run, covering employees
' who do not have a complete bank account. At load the form checks the configured paths and reads
' two CSVs: the company row, which gives the name and processing year-month, and the employee
' list. In salary mode the year and month come from the company row; in bonus mode the user types
' them. Print or Preview then validates the period, reads that period's per-employee net pay CSV,
' rebuilds m_dtPrintData and fills one row per qualifying employee with note and coin counts.
' Every CSV is queried as TEMP.csv after Library.TempCreate.csvRead, and TempDelete runs after
' each read; MeisaiMode must be set before Load, which lays out the inputs by mode.
Option Explicit On
Imports Library
Imports Library.Common
Imports Library.CommonLibrary

Public Class frm_Kinsyu

    '==========================================================
    ' 定数
    '==========================================================
    ' 会社CSV列インデックス
    Private Enum COMPANY_CSV
        ''' <summary>
        ''' Positions follow the SELECT in fncReadCSVCompany (事業所名, 処理年月), so reordering that query
        ''' changes these indexes.
        ''' </summary>
        NAME = 0
        PROC_DATE
    End Enum
    ' 社員CSV列インデックス
    Private Enum EMPLOYEE_CSV
        ''' <summary>
        ''' Positions follow the SELECT column order in fncReadCSVEmployee; subSetPrintValue reads
        ''' the name and the three bank fields by these indexes.
        ''' </summary>
        CODE = 0
        NAME
        BANK
        SITEN
        KOUZA
    End Enum
    ' 明細CSV列インデックス
    Private Enum MEISAI_CSV
        ''' <summary>
        ''' Positions follow the SELECT in fncReadCSVMeisai; SASHIHIKI is 1, which subSetPrintValue
        ''' reads as a literal index.
        ''' </summary>
        CODE = 0
        SASHIHIKI
        PAY_DATE
    End Enum
    ' 印刷用データテーブル列インデックス
    Private Enum DATA_COLUMN
        ''' <summary>
        ''' Each value must equal the position of the matching column added in subSetTableColumn,
        ''' because rows are written by this integer index, not by column name.
        ''' </summary>
        NAME = 0
        SASHIHIKI
        YEN_10K
        YEN_5K
        YEN_1K
        YEN_500
        YEN_100
        YEN_50
        YEN_10
        YEN_5
        YEN_1
        CNT_10K
        CNT_5K
        CNT_1K
        CNT_500
        CNT_100
        CNT_50
        CNT_10
        CNT_5
        CNT_1
        COMPANY_NAME
        PROC_DATE
        PAY_DATE
        MACHINE_DATE
        WAREKI
    End Enum

    '==========================================================
    ' フィールド
    '==========================================================
    Private m_strCompanyDirectory As String         ' 会社データディレクトリ
    ''' <summary>
    ''' Per-company folder, built in fncInitCheck as the base data path plus the company code plus a
    ''' backslash; employee and detail CSVs are read from here.
    ''' </summary>
    Private m_strDataDirectory As String            ' データディレクトリ
    Private m_strCompanyFile As String              ' 会社CSVファイル名
    Private m_strEmployeeFile As String             ' 社員CSVファイル名
    Private m_dtPrintData As DataTable              ' 印刷用データ
    Private m_drCompanyData As DataRow              ' 会社データ
    Private m_dtEmployeeTable As DataTable          ' 社員リスト
    Private m_dtMeisaiTable As DataTable            ' 社員別支給控除項目
    ''' <summary>
    ''' Year and month taken from the company processing date; fncCheckMonth uses them as the
    ''' earliest period a bonus may be printed for.
    ''' </summary>
    Private m_Year As String                        ' 会社データ処理年
    Private m_Month As String                       ' 会社データ処理月
    ''' <summary>
    ''' Replaced through MeisaiMode before the form loads; Load, the Enter handling, validation and
    ''' the printed header all branch on it.
    ''' </summary>
    Private m_csvKind As CSV_KIND = CSV_KIND.KYUYO      ' 給賞与区分
    Private m_blnErr As Boolean = False

    '==========================================================
    ' コンストラクタ
    '==========================================================
    Public Sub New()
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        ' 印刷用データテーブルを設定
        subSetTableColumn()
        'コントロールイベント定義処理
        p_Control()
    End Sub

    '==========================================================
    ' Load
    '==========================================================
    Private Sub frm_Kinsyu_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        '初期処理チェック
        If fncInitCheck() Then
            ' fncInitCheck returns True on failure, the opposite of the CSV readers below.
            ' Closing inside Load ends the form before it is shown.
            m_blnErr = True
            Me.Close()
            Exit Sub
        End If

        ' Salary mode shows the company period read-only and skips it on Tab, so focus starts on
        ' Print; bonus mode makes both boxes editable and starts on the year.
        If m_csvKind = CSV_KIND.KYUYO Then
            With txt_Year
                .Enabled = True
                .ReadOnly = True
                .BackColor = SystemColors.Control
                .TabStop = False
            End With
            With txt_Month
                .Enabled = True
                .ReadOnly = True
                .BackColor = SystemColors.Control
                .TabStop = False
            End With
            Me.ActiveControl = cmd_Print
        ElseIf m_csvKind = CSV_KIND.SYOUYO Then
            With txt_Year
                .Enabled = True
                .ReadOnly = False
                .BackColor = SystemColors.Window
                .TabStop = True
            End With
            With txt_Month
                .Enabled = True
                .ReadOnly = False
                .BackColor = SystemColors.Window
                .TabStop = True
            End With
            Me.ActiveControl = txt_Year
        End If

        ' Cleared before the company read, which refills them only in salary mode, so bonus mode
        ' starts with empty boxes.
        txt_Year.Text = String.Empty
        txt_Month.Text = String.Empty

        ' テーブル初期化
        m_dtEmployeeTable = New DataTable()                  ' 社員リスト
        m_dtMeisaiTable = New DataTable()                    ' 社員別支給控除項目

        '会社データCSVファイルの読込
        If Not fncReadCSVCompany() Then
            ' A failed company read closes the form, and the ElseIf then skips the employee read.
            m_blnErr = True
            Me.Close()

        '社員リスト
        ElseIf Not fncReadCSVEmployee() Then
            m_blnErr = True
            Me.Close()
        End If

        ' At load this fills only when the year box was filled, that is in salary mode; in bonus
        ' mode it is set from the typed year.
        txtWareki.Text = Nothing
        If txt_Year.Text <> "" Then txtWareki.Text = Library.CommonLibrary.fncJpnFormat_Display(txt_Year.Text)

    End Sub

    '==========================================================
    ' ボタン押下
    '==========================================================
    Private Sub cmd_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' One handler serves all three buttons, attached in p_Control; the sender's Name selects
        ' the action.
        Select Case DirectCast(sender, System.Windows.Forms.Control).Name

            Case cmd_Print.Name                                 ' 印刷
                '印刷用データを設定
                If Not fncSetPrintData() Then Exit Sub
                ' The print data is built before the confirmation, so a cancelled print leaves
                ' m_dtPrintData filled until the next fncSetPrintData disposes it.
                Select Case Message.showMessage("INF0007", Me.Text)
                    Case DialogResult.OK
                        '印刷
                        p_Print()
                    Case DialogResult.Cancel

                        Exit Sub
                End Select
            ' Preview builds the same data as Print but shows no confirmation first.
            Case cmd_Preview.Name                               ' ﾌﾟﾚﾋﾞｭｰ
                '印刷用データを設定
                If Not fncSetPrintData() Then Exit Sub
                ' プレビュー
                p_Preview()
            Case cmd_Exit.Name                                  ' 閉じる
                Me.Close()
        End Select
    End Sub

    '==========================================================
    ' Form Closing
    '==========================================================
    Private Sub frm_Kinsyu_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' テーブル解放
        If m_dtEmployeeTable IsNot Nothing Then
            ' Only the two CSV tables are released here; m_dtPrintData is released by p_Print,
            ' p_Preview or the next fncSetPrintData.
            m_dtEmployeeTable.Dispose()
        End If
        If m_dtMeisaiTable IsNot Nothing Then
            m_dtMeisaiTable.Dispose()
        End If
    End Sub


    '==========================================================
    ' KeyDown
    '==========================================================
    Private Sub key_Down(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        ' Enter moves focus only in bonus mode, because the boxes are read-only in salary mode; in
        ' both modes the key press is suppressed so it never reaches the text box.
        If e.KeyCode = Keys.Enter Then
            If m_csvKind = CSV_KIND.SYOUYO Then
                Select Case DirectCast(sender, System.Windows.Forms.Control).Name

                    ' Load, this and the print refresh txtWareki, so the printed wareki is the
                    ' typed year's.
                    Case txt_Year.Name : If txt_Year.Text <> "" Then txtWareki.Text = Library.CommonLibrary.fncJpnFormat_Display(txt_Year.Text)
                        txt_Month.Focus()
                    Case txt_Month.Name : cmd_Print.Focus()
                End Select
            End If
            '改行抑止
            e.SuppressKeyPress = True

        ElseIf e.KeyCode = Keys.Escape Then '20130124
            ' Escape is suppressed in the same way inside the year and month boxes.
            e.SuppressKeyPress = True
        End If

    End Sub

    '==========================================================
    ' プロパティ
    '==========================================================
    '賞与・給与区分
    Friend WriteOnly Property MeisaiMode() As Library.Common.CSV_KIND
        Set(ByVal value As Library.Common.CSV_KIND)
            ' 処理種別が給与以外の場合、賞与に設定
            If value <> CSV_KIND.KYUYO Then
                ' Any kind other than KYUYO becomes SYOUYO, so the form only ever runs in one of
                ' these two modes.
                m_csvKind = CSV_KIND.SYOUYO
            Else
                m_csvKind = CSV_KIND.KYUYO
            End If
        End Set
    End Property

    '==========================================================
    ' コントロールイベント定義処理
    '==========================================================
    Private Sub p_Control()
        ' The handlers are attached in code rather than with Handles; the constructor is the only
        ' caller, so each handler is attached once.
        AddHandler cmd_Print.Click, AddressOf cmd_Click
        AddHandler cmd_Preview.Click, AddressOf cmd_Click
        AddHandler cmd_Exit.Click, AddressOf cmd_Click
        AddHandler txt_Year.KeyDown, AddressOf key_Down
        AddHandler txt_Month.KeyDown, AddressOf key_Down
    End Sub

    '==========================================================
    ' プレビュー
    '==========================================================
    Private Sub p_Preview()
        Dim rep As Report.rep_KinsyuTable
        Dim frm As Report.frm_Preview

        ' A new report and preview window are created for every preview.
        rep = New Report.rep_KinsyuTable
        frm = New Report.frm_Preview

        Try
            frm.PREVIEW(Me, rep, m_dtPrintData)

        Catch ex As Exception
            Message.showMessage("ERR0019", Me.Text)
        Finally
            ' The print data is released whether or not the preview fails, so nothing may read
            ' m_dtPrintData after this until fncSetPrintData rebuilds it.
            m_dtPrintData.Clear()
            m_dtPrintData.Dispose()
            m_dtPrintData = Nothing
        End Try
    End Sub

    '==========================================================
    ' 印刷
    '==========================================================
    Private Sub p_Print()
        ' A new report instance is created for each print and disposed in Finally.
        Dim rep = New Report.rep_KinsyuTable

        Try
            ' Binds the freshly built table, then prints one copy, not collated, with a start and
            ' end page of 0 so all pages print.
            rep.SetDataSource(m_dtPrintData)
            rep.PrintToPrinter(1, False, 0, 0)

        Catch ex As Exception
            Message.showMessage("ERR0022", Me.Text)
        Finally
            ' The report and the print data are released on both the success path and the error
            ' path.
            rep.Dispose()
            m_dtPrintData.Clear()
            m_dtPrintData.Dispose()
            m_dtPrintData = Nothing
        End Try
    End Sub

    '==========================================================
    ' 印刷用データテーブルを設定
    '==========================================================
    Private Sub subSetTableColumn()
        ' Columns are added in DATA_COLUMN order; inserting or moving one here without changing
        ' the enum makes subSetPrintValue write values into the wrong columns.
        m_dtPrintData = New DataTable
        '指定した列名をもつ列を作成
        m_dtPrintData.Columns.Add("EmployeeName", GetType(String))          ' 社員名
        m_dtPrintData.Columns.Add("TotalPayment", GetType(Decimal))         ' 差引支給額
        ' The nine amount columns come first, then nine count columns in the same denomination
        ' order; each amount is its count times the face value.
        m_dtPrintData.Columns.Add("10kYen", GetType(Decimal))               ' 一万円 金額
        m_dtPrintData.Columns.Add("5kYen", GetType(Decimal))                ' 五千円 金額
        m_dtPrintData.Columns.Add("1kYen", GetType(Decimal))                ' 千円 金額
        m_dtPrintData.Columns.Add("500Yen", GetType(Decimal))               ' 五百円 金額
        m_dtPrintData.Columns.Add("100Yen", GetType(Decimal))               ' 百円 金額
        m_dtPrintData.Columns.Add("50Yen", GetType(Decimal))                ' 五十円 金額
        m_dtPrintData.Columns.Add("10Yen", GetType(Decimal))                ' 十円 金額
        m_dtPrintData.Columns.Add("5Yen", GetType(Decimal))                 ' 五円 金額
        m_dtPrintData.Columns.Add("1Yen", GetType(Decimal))                 ' 一円 金額
        m_dtPrintData.Columns.Add("10kCnt", GetType(Decimal))               ' 一万円 枚数
        m_dtPrintData.Columns.Add("5kCnt", GetType(Decimal))                ' 五千円 枚数
        m_dtPrintData.Columns.Add("1kCnt", GetType(Decimal))                ' 千円 枚数
        m_dtPrintData.Columns.Add("500Cnt", GetType(Decimal))               ' 五百円 枚数
        m_dtPrintData.Columns.Add("100Cnt", GetType(Decimal))               ' 百円 枚数
        m_dtPrintData.Columns.Add("50Cnt", GetType(Decimal))                ' 五十円 枚数
        m_dtPrintData.Columns.Add("10Cnt", GetType(Decimal))                ' 十円 枚数
        m_dtPrintData.Columns.Add("5Cnt", GetType(Decimal))                 ' 五円 枚数
        m_dtPrintData.Columns.Add("1Cnt", GetType(Decimal))                 ' 一円 枚数
        m_dtPrintData.Columns.Add("CompanyName", GetType(String))           ' 会社名
        m_dtPrintData.Columns.Add("ProcDate", GetType(String))              ' 処理年月
        m_dtPrintData.Columns.Add("PayDate", GetType(String))               ' 支払日
        m_dtPrintData.Columns.Add("OutputDate", GetType(String))            ' 作成日付
        m_dtPrintData.Columns.Add("Wareki", GetType(String))                ' 和暦


    End Sub

    '==========================================================
    ' 初期処理チェック
    '==========================================================
    Private Function fncInitCheck() As Boolean

        '会社コードチェック
        If String.IsNullOrEmpty(strCompanyCode) Then
            ' Every failure path shows a message and returns True; only the final line returns
            ' False, meaning the checks passed.
            Message.showMessage("ERR0011", Me.Text)
            Return True
        End If

        Try
            ' Any exception while reading the configuration is reported as ERR0002, the same as an
            ' empty value below.
            m_strCompanyDirectory = Library.xmlEdit.ReadConfig("Data_Path")
            ' The base path is concatenated with no separator added, so the configured Data_Path
            ' must already end with one.
            m_strDataDirectory = m_strCompanyDirectory & strCompanyCode & "\"
            m_strCompanyFile = Library.xmlEdit.ReadConfig("Company_FileName")
            m_strEmployeeFile = Library.xmlEdit.ReadConfig("Employee_FileName")

        Catch ex As Exception
            Message.showMessage("ERR0002", Me.Text)
            Return True
        End Try

        ' Or evaluates all four tests; any single empty value fails the check.
        If String.IsNullOrEmpty(m_strCompanyDirectory) Or _
           String.IsNullOrEmpty(m_strDataDirectory) Or _
           String.IsNullOrEmpty(m_strCompanyFile) Or _
           String.IsNullOrEmpty(m_strEmployeeFile) Then
            Message.showMessage("ERR0002", Me.Text)
            Return True
        End If

        ' 会社データディレクトリチェック
        If Not My.Computer.FileSystem.DirectoryExists(m_strCompanyDirectory) Then
            Message.showMessage("ERR0011", Me.Text)
            Return True
        End If

        ' 会社データーファイル存在チェック
        If Not My.Computer.FileSystem.FileExists(m_strCompanyDirectory & m_strCompanyFile) Then
            ' The company file is looked up in the base directory, while the employee file is
            ' looked up in the per-company directory.
            Message.showMessage("ERR0003", Me.Text)
            Return True
        End If

        ' 社員データファイル存在チェック
        If Not My.Computer.FileSystem.FileExists(m_strDataDirectory & m_strEmployeeFile) Then
            Message.showMessage("ERR0015", Me.Text)
            Return True
        End If

        Return False

    End Function

    '==========================================================
    ' 処理年チェック
    '==========================================================
    Private Function fncCheckYear() As Boolean
        ' fncIsValidDigit returns a message ID, or an empty string when the text passes, and that
        ' ID is shown unchanged.
        Dim strErrID As String = fncIsValidDigit(txt_Year.Text, 4, 0, 9999, False)
        If strErrID <> String.Empty Then
            Message.showMessage(strErrID, Me.Text)
            txt_Year.Focus()
            txt_Year.SelectAll()
            Return True
        End If
        ' Pads the year to four digits (25 becomes 0025), so the concatenation in fncCheckMonth
        ' always joins fixed widths.
        txt_Year.Text = String.Format("{0:0000}", Decimal.Parse(txt_Year.Text))

        Return False
    End Function
    '==========================================================
    ' 処理月チェック
    '==========================================================
    Private Function fncCheckMonth() As Boolean
        ' 入力が不正
        Dim strErrID As String = fncIsValidDigit(txt_Month.Text, 2, 1, 12, False)
        'データエラーチェック
        If strErrID <> String.Empty Then
            Message.showMessage(strErrID, Me.Text)
            txt_Month.Focus()
            txt_Month.SelectAll()
            Return True
        End If

        ' Pads the month to two digits (3 becomes 03); without this, a year joined with "3" would
        ' give a five-digit number and compare wrongly.
        txt_Month.Text = String.Format("{0:00}", Decimal.Parse(txt_Month.Text))

        ' Compares YYYYMM integers: with the same year, a company month of 04 and a typed month of
        ' 03 make the right side smaller, so ERR0010 is shown and a bonus period may not come
        ' before the company processing month.
        If CInt(m_Year & m_Month) > CInt(txt_Year.Text & txt_Month.Text) Then
            Message.showMessage("ERR0010", Me.Text)
            txt_Month.Focus()
            txt_Month.SelectAll()
            Return True
        End If

        Return False
    End Function

    '==========================================================
    ' 会社データCSV読込
    '==========================================================
    Private Function fncReadCSVCompany() As Boolean

        '初期化
        If m_drCompanyData IsNot Nothing Then m_drCompanyData.Delete()

        ' 会社データ(一行)
        Dim dtCommpany As New DataTable
        ' The reader and csvRead are given the same company directory, and the query then reads
        ' TEMP.csv there.
        Dim _csvReader As New csvReader(m_strCompanyDirectory)
        Dim strData As String

        Try
            _csvReader.Open()
            ' In the query below, single quotes in the company code are doubled so the code stays
            ' one SQL string literal.
            Library.TempCreate.csvRead(m_strCompanyDirectory & m_strCompanyFile, m_strCompanyDirectory)

            'データを読込む
            dtCommpany = _csvReader.ExecuteReader("SELECT 事業所名, 処理年月 FROM TEMP.csv " & _
                                                   " WHERE 事業所コード = '" & strCompanyCode.Replace("'", "''") & "'")
            '会社名・処理年月を設定
            m_drCompanyData = dtCommpany.Rows(0)
            ' Rows(0) throws when no row matches the company code; the Catch turns that into
            ' ERR0003 and False.
            strData = m_drCompanyData(COMPANY_CSV.PROC_DATE)
            ' The processing date is read as YYYYMM, with four characters of year and then two of
            ' month; a shorter value throws into the same Catch.
            m_Year = strData.Substring(0, 4)
            m_Month = strData.Substring(4, 2)

            ' Only salary mode copies the company period into the boxes; bonus mode keeps what the
            ' user types.
            If m_csvKind = CSV_KIND.KYUYO Then     '給与
                txt_Year.Text = m_Year
                txt_Month.Text = m_Month

            End If

        Catch ex As Exception
            Message.showMessage("ERR0003", Me.Text)
            Return False

        Finally
            ' Finally also runs on the Return False path, so the reader is closed and the temp
            ' file removed after every attempt.
            _csvReader.Close()
            _csvReader.Dispose()
            _csvReader = Nothing

            Library.TempCreate.TempDelete()
        End Try

        Return True

    End Function

    '==========================================================
    ' 社員リスト読込
    '==========================================================
    Private Function fncReadCSVEmployee() As Boolean
        '初期化
        If m_dtEmployeeTable IsNot Nothing Then m_dtEmployeeTable.Clear()

        ' The employee list is read from the per-company directory, not from the base directory
        ' used for the company file.
        Dim _csvReader As New csvReader(m_strDataDirectory)

        Try
            ' 社員マスタの読み込み
            _csvReader.Open()
            ' The query sorts by employee code, and that order becomes the row order of the
            ' printed table.
            Library.TempCreate.csvRead(m_strDataDirectory & m_strEmployeeFile, m_strDataDirectory)

            'データを読込む
            m_dtEmployeeTable = _csvReader.ExecuteReader( _
                                    "SELECT 社員コード, 氏名, 銀行名, 支店名, 口座番号 " & _
                                    " FROM TEMP.csv " & _
                                    " ORDER BY 社員コード ASC ")
        Catch ex As Exception
            Message.showMessage("ERR0015", Me.Text)
            Return False

        Finally
            _csvReader.Close()
            _csvReader.Dispose()
            _csvReader = Nothing

            Library.TempCreate.TempDelete()
        End Try

        Return True
    End Function

    '==========================================================
    ' 差引支給額読込
    '==========================================================
    Private Function fncReadCSVMeisai() As Boolean
        '初期化
        If m_dtMeisaiTable IsNot Nothing Then m_dtMeisaiTable.Clear()

        Dim _csvReader As New csvReader(m_strDataDirectory)

        Try
            _csvReader.Open()

            Dim strCsvFile As String

            ' The file name depends on the mode and on the period in the boxes; in bonus mode
            ' fncCheckYear and fncCheckMonth have already padded both values.
            strCsvFile = GetCSVFileName(m_csvKind, txt_Year.Text, txt_Month.Text)


            Library.TempCreate.csvRead(m_strDataDirectory & strCsvFile, m_strDataDirectory)

            'データを読込む
            m_dtMeisaiTable = _csvReader.ExecuteReader(
                                    "SELECT 社員コード, 差引支給額, 支給日" & _
                                    " FROM TEMP.csv " & _
                                    " ORDER BY 社員コード ASC")

        Catch ex As Exception
            ' No message is shown here; fncSetPrintData reports a missing or unreadable detail
            ' file as ERR0012.
            Return False

        Finally
            _csvReader.Close()
            _csvReader.Dispose()
            _csvReader = Nothing

            Library.TempCreate.TempDelete()
        End Try

        Return True
    End Function

    '==========================================================
    ' 印刷用データセット
    '==========================================================
    Private Function fncSetPrintData() As Boolean
        ' 初期化
        If m_dtPrintData IsNot Nothing Then
            ' Releases any table left by a cancelled print before a new one is built.
            m_dtPrintData.Clear()
            m_dtPrintData.Dispose()
            m_dtPrintData = Nothing
        End If


        ' Only bonus mode validates the typed period; salary mode uses the company period loaded
        ' at startup.
        If m_csvKind = CSV_KIND.SYOUYO Then     '賞与

            ' 処理年月をセット
            If fncCheckYear() Then Return False
            If fncCheckMonth() Then Return False
            ' Refreshes the era display from the validated and padded year, so the printed wareki
            ' matches the period that was read.
            txtWareki.Text = Library.CommonLibrary.fncJpnFormat_Display(txt_Year.Text)

        End If

        ' 処理年月の明細データが存在しない場合
        If Not fncReadCSVMeisai() Then
            ' A failed detail read is reported the same way as an empty result below.
            Message.showMessage("ERR0012", Me.Text)
            Return False

        End If

        ' 印刷用データテーブルを設定
        subSetTableColumn()

        '印刷用データテーブルに値をセット
        subSetPrintValue()

        ' 対象データがない場合
        If m_dtPrintData.Rows.Count = 0 Then
            ' Zero rows means every employee was skipped: no detail row, a complete bank account,
            ' or net pay of zero or less.
            Message.showMessage("ERR0012", Me.Text)
            Return False
        End If

        Return True

    End Function

    '==========================================================
    ' 印刷用データテーブルに値をセット
    '==========================================================
    Private Sub subSetPrintValue()
        ' Loops over the employee list, so detail rows whose codes are not in that list are
        ' ignored. In the skip test below, And binds tighter than Or, so a row is skipped when no
        ' detail row matches or when bank, branch and account are all filled; a row with net pay
        ' of zero or less is skipped next.
        For i As Integer = 0 To m_dtEmployeeTable.Rows.Count - 1

            '行データの生成
            Dim drPrintData As DataRow = m_dtPrintData.NewRow()

            '明細データから社員ごとのデータを取得
            Dim dtPrint As DataRow() = m_dtMeisaiTable.Select("社員コード = '" & _
                                                                m_dtEmployeeTable.Rows(i)(EMPLOYEE_CSV.CODE).ToString().Replace("'", "''") & "'")
            ' 該当データがない場合、または口座振込の場合
            If dtPrint Is Nothing Or dtPrint.Length = 0 Or _
            (m_dtEmployeeTable.Rows(i)(EMPLOYEE_CSV.BANK).ToString() <> String.Empty) And _
            (m_dtEmployeeTable.Rows(i)(EMPLOYEE_CSV.SITEN).ToString() <> String.Empty) And _
            (m_dtEmployeeTable.Rows(i)(EMPLOYEE_CSV.KOUZA).ToString() <> String.Empty) Then Continue For

            '差引支給額
            If dtPrint(0)(1) <= 0D Then Continue For

            ' Only the first detail row matching the code is used, and its column 1 is the net
            ' pay.
            drPrintData(DATA_COLUMN.SASHIHIKI) = dtPrint(0)(1)
            '金種をセット
            Dim monyCnt As Library.YenDenomination.MoneyCount
            ' The net pay is passed as a Decimal, and the returned counts fill the nine count
            ' columns.
            monyCnt = Library.YenDenomination.GetMoneyCount(CDec(dtPrint(0)(1)), False)
            drPrintData(DATA_COLUMN.CNT_10K) = monyCnt.count_10k
            drPrintData(DATA_COLUMN.CNT_5K) = monyCnt.count_5k
            drPrintData(DATA_COLUMN.CNT_1K) = monyCnt.count_1k
            drPrintData(DATA_COLUMN.CNT_500) = monyCnt.count_500
            drPrintData(DATA_COLUMN.CNT_100) = monyCnt.count_100
            drPrintData(DATA_COLUMN.CNT_50) = monyCnt.count_50
            drPrintData(DATA_COLUMN.CNT_10) = monyCnt.count_10
            drPrintData(DATA_COLUMN.CNT_5) = monyCnt.count_5
            drPrintData(DATA_COLUMN.CNT_1) = monyCnt.count_1

            ' Each amount is its count times the face value; for example, 3 ten-thousand notes
            ' store 30000.
            drPrintData(DATA_COLUMN.YEN_10K) = monyCnt.count_10k * 10000D
            drPrintData(DATA_COLUMN.YEN_5K) = monyCnt.count_5k * 5000D
            drPrintData(DATA_COLUMN.YEN_1K) = monyCnt.count_1k * 1000D
            drPrintData(DATA_COLUMN.YEN_500) = monyCnt.count_500 * 500D
            drPrintData(DATA_COLUMN.YEN_100) = monyCnt.count_100 * 100D
            drPrintData(DATA_COLUMN.YEN_50) = monyCnt.count_50 * 50D
            drPrintData(DATA_COLUMN.YEN_10) = monyCnt.count_10 * 10D
            drPrintData(DATA_COLUMN.YEN_5) = monyCnt.count_5 * 5D
            drPrintData(DATA_COLUMN.YEN_1) = monyCnt.count_1 * 1D

            ' 処理年月
            drPrintData(DATA_COLUMN.PROC_DATE) = fncFormatYYYYM(txt_Year.Text & txt_Month.Text) & "度"
            ' The header month is the month printed: the processing month for salary, the typed
            ' month for a bonus. The suffix is appended after a full-width space.
            If m_csvKind = CSV_KIND.KYUYO Then     '給与
                drPrintData(DATA_COLUMN.PROC_DATE) += "　給与"
            ElseIf m_csvKind = CSV_KIND.SYOUYO Then     '賞与
                drPrintData(DATA_COLUMN.PROC_DATE) += "　賞与"
            End If

            ' 会社名
            drPrintData(DATA_COLUMN.COMPANY_NAME) = m_drCompanyData(0)

            ' 社員名
            drPrintData(DATA_COLUMN.NAME) = m_dtEmployeeTable.Rows(i)(EMPLOYEE_CSV.NAME)

            ' 給与支払日
            drPrintData(DATA_COLUMN.PAY_DATE) = fncFormatYYYYMD(dtPrint(0)(MEISAI_CSV.PAY_DATE).ToString())

            ' 作成日付
            drPrintData(DATA_COLUMN.MACHINE_DATE) = String.Format("{0:yyyy年M月d日}", Now)

            '和暦
            drPrintData(DATA_COLUMN.WAREKI) = txtWareki.Text

            ' 印刷用データテーブルへ追加
            m_dtPrintData.Rows.Add(drPrintData)
        Next
    End Sub
End Class
