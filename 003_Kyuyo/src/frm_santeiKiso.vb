' Builds a per-employee report of pay over three consecutive months, with their sum, their average
' and amounts that Housyu_Calc looks up from a stored value and from that average. On load the
' form checks its configured paths, then reads the company row and the employee list from CSV.
' Leaving the first month box works out which monthly pay CSVs exist and enables the matching
' base-day boxes. Print and Preview both run fncDoCreateReport, which validates input, rebuilds
' the print table, loads each month file into m_dsMeisai and adds one row per eligible employee.
' The file list, the month and day box arrays and the month table names must stay aligned by MONTH
' index, because rows are filled by that index.
Imports Library
Imports Report
Imports CrystalDecisions.CrystalReports.Engine

Public Class frm_santeiKiso

#Region "Enum"

    ''' <summary>
    ''' Column positions of the company query result, which selects the name and then the processing
    ''' year; m_drCompanyData is read with these same positions.
    ''' </summary>
    Private Enum COMPANY_CSV As Integer
        NAME = 0
        PROC_YEAR = 1
    End Enum

    ''' <summary>
    ''' Index into m_strFileList, m_txtTaisyoMonth and m_txtKisoDay. MONTH1 is the month the user
    ''' typed, and MONTH2 and MONTH3 are the one and two months after it.
    ''' </summary>
    Private Enum MONTH As Integer
        MONTH1 = 0
        MONTH2 = 1
        MONTH3 = 2
    End Enum

    ''' <summary>
    ''' Rows are filled by these ordinals, so this order must match the column order in
    ''' subSetTableColumn. The MONTH, KISO_DAY and TOTAL_PAYMENT groups must each stay consecutive,
    ''' because fncSumming3Month adds a month index to the first member of each group.
    ''' </summary>
    Private Enum PRINT_COLUMN
        COMPANY_NAME
        PROC_YEAR
        EMPLOYEE_NAME
        BIRTHDAY
        HOUSYU_KENKO
        HOUSYU_KOUSEI
        TAISYOU_MONTH1
        TAISYOU_MONTH2
        TAISYOU_MONTH3
        KISO_DAY1
        KISO_DAY2
        KISO_DAY3
        TOTAL_PAYMENT1
        TOTAL_PAYMENT2
        TOTAL_PAYMENT3
        SUMMARY
        AVERAGE
        GETUGAKU_KENKO
        GETUGAKU_KOUSEI
        TEKIYOU_DATE
        MACHINE_DATE
        WAREKI
    End Enum

    ''' <summary>
    ''' Ordinals follow the column order of the SELECT in fncReadCSVEmployee, so reordering that
    ''' SELECT breaks every lookup by these values.
    ''' </summary>
    Private Enum EMPLOYEE_CSV
        CODE = 0
        NAME = 1
        BIRTHDAY = 2
        HOUSYU = 3
        TAISYOKU = 4
    End Enum

    ''' <summary>
    ''' Follows the two-column SELECT in fncReadCSVMeisai: code first, total pay second.
    ''' </summary>
    Private Enum MEISAI_CSV
        CODE = 0
        TOTAL_PAYMENT = 1
    End Enum

#End Region

#Region "Member Variables"

    Private m_SyakaiCalc As SyakaiHoken_Calc

    ''' <summary>
    ''' Three file names indexed by MONTH. An empty entry means that month's pay CSV was not found,
    ''' which disables its base-day box and skips it when loading.
    ''' </summary>
    Private m_strFileList(2) As String
    ''' <summary>
    ''' The company file is joined directly to this path and the data folder is built from it, so
    ''' the configured Data_Path must already end with a separator.
    ''' </summary>
    Private m_strCompanyDirectory As String
    ''' <summary>
    ''' Configured data path plus the company code and a backslash; this folder holds the employee
    ''' file and the monthly pay files.
    ''' </summary>
    Private m_strDataDirectory As String
    Private m_strCompanyFile As String
    Private m_strEmployeeFile As String

    ''' <summary>
    ''' Created by subSetTableColumn on each report run, then cleared, disposed and set to Nothing
    ''' after print or preview.
    ''' </summary>
    Private m_dtPrintData As DataTable
    ''' <summary>
    ''' Row from the company query; item 1 is cut to its first four characters, which then fill
    ''' txt_objYear.
    ''' </summary>
    Private m_drCompanyData As DataRow
    Private m_dtEmployeeTable As DataTable

    ''' <summary>
    ''' One table per loaded month file, named by that file name so fncSumming3Month can map it back
    ''' to a MONTH index.
    ''' </summary>
    Private m_dsMeisai As DataSet

    ''' <summary>
    ''' Parallel to m_strFileList: entry i shows the month of file i, and entry i of m_txtKisoDay
    ''' holds its base day.
    ''' </summary>
    Private m_txtTaisyoMonth() As TextBox

    Private m_txtKisoDay() As TextBox

    Private m_blnErr As Boolean = False

#End Region

#Region "Contructor"

    Public Sub New()

        Me.InitializeComponent()

        p_Control()
        ' Array order must match MONTH so that index i pairs with m_strFileList(i) and with the
        ' table mapped to it.
        m_txtTaisyoMonth = New TextBox() {Me.txt_objMonth1, Me.txt_objMonth2, Me.txt_objMonth3}
        m_txtKisoDay = New TextBox() {Me.txt_kisoDay1, Me.txt_kisoDay2, Me.txt_kisoDay3}

    End Sub

#End Region

#Region "Procedures"

    ''' <summary>
    ''' Print, Preview and Exit share one click handler. Enter-key navigation is wired only on the
    ''' editable boxes, and only txt_objMonth1 starts a file lookup when it is validated.
    ''' </summary>
    Private Sub p_Control()

        AddHandler Me.cmd_Print.Click, AddressOf cmd_Click
        AddHandler Me.cmd_Preview.Click, AddressOf cmd_Click
        AddHandler Me.cmd_Exit.Click, AddressOf cmd_Click

        AddHandler Me.txt_objYear.KeyDown, AddressOf key_Down
        AddHandler Me.txt_objMonth1.KeyDown, AddressOf key_Down
        AddHandler Me.txt_kisoDay1.KeyDown, AddressOf key_Down
        AddHandler Me.txt_kisoDay2.KeyDown, AddressOf key_Down
        AddHandler Me.txt_kisoDay3.KeyDown, AddressOf key_Down
        AddHandler Me.txt_targetYear.KeyDown, AddressOf key_Down
        AddHandler Me.txt_targetMonth.KeyDown, AddressOf key_Down

        ' Validated fires once the box accepts its value on leaving, so the file list and the
        ' masks follow the month just entered.
        AddHandler Me.txt_objMonth1.Validated, AddressOf lost_Focus

    End Sub

    ''' <summary>
    ''' If the startup checks fail, the form closes itself before any CSV is read.
    ''' </summary>
    Private Sub frm_santeiKiso_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' fncInitCheck returns True on failure and has already shown its message, so no CSV is
        ' read.
        If fncInitCheck() Then
            m_blnErr = True
            Me.Close()
            Return
        End If

        txt_objYear.Text = String.Empty
        txt_objMonth1.Text = String.Empty
        txt_objMonth2.Text = String.Empty
        txt_objMonth3.Text = String.Empty
        txt_kisoDay1.Text = String.Empty
        txt_kisoDay2.Text = String.Empty
        txt_kisoDay3.Text = String.Empty
        txt_targetYear.Text = String.Empty
        ' Default target month; the target year is left for the user to type.
        txt_targetMonth.Text = "10"

        txtWareki.Text = Nothing
        txtWareki2.Text = Nothing
        ' Clears every file entry, so subSetMask below starts with both extra base-day boxes
        ' disabled.
        Call subClearFileList()

        m_dtEmployeeTable = New DataTable
        m_dsMeisai = New DataSet

        ' The company read also sets txt_objYear. The employee list is read once here and reused
        ' by every report run.
        Call fncReadCSVCompany()
        Call fncReadCSVEmployee()
        Call subSetMask()

        ' txt_objYear is filled only when the company row was read, so the era-style display is
        ' set only in that case.
        If txt_objYear.Text <> "" Then
            txtWareki.Text = CommonLibrary.fncJpnFormat_Display(txt_objYear.Text)
        End If


    End Sub

    Private Sub cmd_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        ' Dispatches on control name. Print asks for confirmation first and Preview does not; both
        ' build the data only right before output.
        Select Case CType(sender, Control).Name
            Case cmd_Print.Name

                Select Case Library.Message.showMessage("INF0007", Me.Text)
                    Case System.Windows.Forms.DialogResult.OK
                        ' A failed build has already shown its own message, so the handler just
                        ' stops.
                        If Not fncDoCreateReport() Then Exit Sub
                        Call p_Print()
                    Case System.Windows.Forms.DialogResult.Cancel
                        Exit Sub
                    Case Else
                End Select

            Case cmd_Preview.Name
                If Not fncDoCreateReport() Then Exit Sub
                Call p_Preview()
            Case cmd_Exit.Name
                Me.Close()
        End Select
    End Sub

    Private Sub frm_santeiKiso_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        If m_dtEmployeeTable IsNot Nothing Then
            m_dtEmployeeTable.Dispose()
        End If

        If m_dsMeisai IsNot Nothing Then
            m_dsMeisai.Dispose()
        End If

    End Sub

    ''' <summary>
    ''' Enter walks a fixed focus chain and suppresses the key press. The base-day steps skip boxes
    ''' that subSetMask disabled. Escape is suppressed with no other action.
    ''' </summary>
    Private Sub key_Down(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

        If e.KeyCode = Keys.Enter Then

            Select Case CType(sender, Control).Name
                Case txt_objYear.Name

                    ' Refreshes the era-style year display before moving on.
                    If txt_objYear.Text <> "" Then
                        txtWareki.Text = CommonLibrary.fncJpnFormat_Display(txt_objYear.Text)
                    End If

                    txt_objMonth1.Focus()
                Case txt_objMonth1.Name

                    txt_kisoDay1.Focus()

                Case txt_kisoDay1.Name

                    ' A month without a file has its base-day box disabled, so focus jumps to the
                    ' next enabled box or on to the target year.
                    If txt_kisoDay2.Enabled Then
                        txt_kisoDay2.Focus()
                    ElseIf txt_kisoDay3.Enabled Then
                        txt_kisoDay3.Focus()
                    Else
                        txt_targetYear.Focus()
                    End If

                Case txt_kisoDay2.Name
                    If txt_kisoDay3.Enabled Then
                        txt_kisoDay3.Focus()
                    Else
                        txt_targetYear.Focus()
                    End If

                Case txt_kisoDay3.Name
                    txt_targetYear.Focus()

                Case txt_targetYear.Name
                    ' Same era-style display for the target year as for the processing year.
                    If txt_targetYear.Text <> "" Then
                        txtWareki2.Text = CommonLibrary.fncJpnFormat_Display(txt_targetYear.Text)
                    End If

                    txt_targetMonth.Focus()

                Case txt_targetMonth.Name
                    cmd_Print.Focus()
            End Select

            e.SuppressKeyPress = True

        ElseIf e.KeyCode = Keys.Escape Then
            e.SuppressKeyPress = True
        End If
    End Sub

    Private Sub lost_Focus(ByVal sender As Object, ByVal e As System.EventArgs)

        ' Only txt_objMonth1 is routed here.
        Select Case sender.Name
            Case txt_objMonth1.Name
                ' The result is ignored: on failure the list stays cleared and subSetMask disables
                ' both extra boxes.
                Call fncGetFileList()
                Call subSetMask()
        End Select
    End Sub

    Private Sub p_Preview()

        Dim p_Frm As frm_Preview
        Dim p_Rep As New rep_SanteiKiso
        p_Frm = New frm_Preview
        ' Preview receives the print table; once PREVIEW returns, the table is emptied and
        ' released, and the next run recreates it.
        p_Frm.PREVIEW(Me, p_Rep, m_dtPrintData)
        m_dtPrintData.Clear()
        m_dtPrintData.Dispose()
        m_dtPrintData = Nothing

    End Sub

    Private Sub p_Print()

        Dim p_Rep As New rep_SanteiKiso
        ' Binds the filled rows to the report and prints one copy, uncollated, with start and end
        ' page both 0.
        p_Rep.SetDataSource(m_dtPrintData)
        p_Rep.PrintToPrinter(1, False, 0, 0)
        p_Rep.Dispose()

        m_dtPrintData.Clear()
        m_dtPrintData.Dispose()
        m_dtPrintData = Nothing

    End Sub

    ''' <summary>
    ''' Disposes any earlier table and rebuilds the schema; column order must match PRINT_COLUMN,
    ''' because fncSetPrintData and fncSumming3Month fill rows by ordinal.
    ''' </summary>
    Private Sub subSetTableColumn()
        If m_dtPrintData IsNot Nothing Then
            m_dtPrintData.Dispose()
            m_dtPrintData = Nothing
        End If

        m_dtPrintData = New DataTable
        m_dtPrintData.Columns.Add("CompanyName", GetType(String))
        m_dtPrintData.Columns.Add("ProcYear", GetType(String))
        m_dtPrintData.Columns.Add("EmployeeName", GetType(String))
        m_dtPrintData.Columns.Add("Birthday", GetType(String))
        m_dtPrintData.Columns.Add("Housyu_Kenko", GetType(Decimal))
        m_dtPrintData.Columns.Add("Housyu_Kousei", GetType(Decimal))
        m_dtPrintData.Columns.Add("Taisyou_Month1", GetType(String))
        m_dtPrintData.Columns.Add("Taisyou_Month2", GetType(String))
        m_dtPrintData.Columns.Add("Taisyou_Month3", GetType(String))
        m_dtPrintData.Columns.Add("Kiso_Day1", GetType(String))
        m_dtPrintData.Columns.Add("Kiso_Day2", GetType(String))
        m_dtPrintData.Columns.Add("Kiso_Day3", GetType(String))
        m_dtPrintData.Columns.Add("Total_Payment1", GetType(Decimal))
        m_dtPrintData.Columns.Add("Total_Payment2", GetType(Decimal))
        m_dtPrintData.Columns.Add("Total_Payment3", GetType(Decimal))
        m_dtPrintData.Columns.Add("Summary", GetType(Decimal))
        m_dtPrintData.Columns.Add("Average", GetType(Decimal))
        m_dtPrintData.Columns.Add("Getugaku_Kenko", GetType(Decimal))
        m_dtPrintData.Columns.Add("Getugaku_Kousei", GetType(Decimal))
        m_dtPrintData.Columns.Add("Tekiyou_Date", GetType(String))
        m_dtPrintData.Columns.Add("Machine_Date", GetType(String))
        m_dtPrintData.Columns.Add("Wareki", GetType(String))
    End Sub

    ''' <summary>
    ''' An extra month's base-day box is usable only when its file was found. Otherwise its text is
    ''' cleared and it is greyed out, which matches the boxes fncDateIsError skips.
    ''' </summary>
    Private Sub subSetMask()

        If String.IsNullOrEmpty(m_strFileList(CType(MONTH.MONTH2, Integer))) Then
            txt_kisoDay2.Text = String.Empty
            txt_kisoDay2.Enabled = False
            txt_kisoDay2.BackColor = SystemColors.Control
        Else
            txt_kisoDay2.Enabled = True
            txt_kisoDay2.BackColor = SystemColors.Window
        End If

        If String.IsNullOrEmpty(m_strFileList(CType(MONTH.MONTH3, Integer))) Then
            txt_kisoDay3.Text = String.Empty
            txt_kisoDay3.Enabled = False
            txt_kisoDay3.BackColor = SystemColors.Control
        Else
            txt_kisoDay3.Enabled = True
            txt_kisoDay3.BackColor = SystemColors.Window
        End If

    End Sub

#End Region

#Region "Functions"
    ''' <summary>
    ''' Rebuilds m_strFileList from the year and the first month. Month 1 must exist or the function
    ''' returns False with the list empty. Months 2 and 3 are derived from month 1's name and kept
    ''' only if their files exist. Returns True only after the month boxes are refreshed.
    ''' </summary>
    Private Function fncGetFileList() As Boolean

        Call subClearFileList()

        ' An out-of-range month stops here with every entry empty.
        If fncTaisyoMonthIsError() Then
            Return False
        End If

        Dim p_strTmp As String

        Try
            ' The month 1 name comes from GetCSVFileName; later months are computed from that
            ' name, so they share its layout.
            p_strTmp = CommonLibrary.GetCSVFileName(Common.CSV_KIND.KYUYO, txt_objYear.Text, txt_objMonth1.Text)
            If Not My.Computer.FileSystem.FileExists(m_strDataDirectory & p_strTmp) Then
                Return False
            Else
                m_strFileList(CType(MONTH.MONTH1, Integer)) = p_strTmp
            End If

            ' Each later month is checked on its own, so month 3 can be present while month 2 is
            ' empty.
            For value As MONTH = MONTH.MONTH2 To MONTH.MONTH3
                p_strTmp = fncAddValueToCsvMonth(m_strFileList(CType(MONTH.MONTH1, Integer)), value)
                If Not My.Computer.FileSystem.FileExists(m_strDataDirectory & p_strTmp) Then
                    m_strFileList(CType(value, Integer)) = String.Empty
                Else
                    m_strFileList(CType(value, Integer)) = p_strTmp
                End If
            Next

        Catch ex As Exception
            Return False
        End Try

        Call subShowFileList()

        Return True

    End Function

    Private Sub subShowFileList()

        If Not String.IsNullOrEmpty(m_strFileList(CType(MONTH.MONTH1, Integer))) Then
            ' Characters 7 and 8 of a name laid out like K_YYYY_05.csv are the month, here "05".
            txt_objMonth1.Text = m_strFileList(CType(MONTH.MONTH1, Integer)).Substring(7, 2)

        End If

        If Not String.IsNullOrEmpty(m_strFileList(CType(MONTH.MONTH2, Integer))) Then
            txt_objMonth2.Text = m_strFileList(CType(MONTH.MONTH2, Integer)).Substring(7, 2)
        End If

        If Not String.IsNullOrEmpty(m_strFileList(CType(MONTH.MONTH3, Integer))) Then
            txt_objMonth3.Text = m_strFileList(CType(MONTH.MONTH3, Integer)).Substring(7, 2)
        End If

    End Sub

    Private Sub subClearFileList()

        ' Month 1's box is left alone because it holds the user's input; only the derived month
        ' boxes are cleared.
        For i As Integer = MONTH.MONTH1 To MONTH.MONTH3
            m_strFileList(i) = String.Empty
        Next

        txt_objMonth2.Text = String.Empty
        txt_objMonth3.Text = String.Empty

    End Sub

    ''' <summary>
    ''' Adds one row per employee who has no retirement entry and some positive pay across the
    ''' loaded months. Any exception stops the loop and returns False.
    ''' </summary>
    Private Function fncSetPrintData() As Boolean

        If m_dtPrintData IsNot Nothing Then
            m_dtPrintData.Clear()
        End If

        Try
            Dim p_Calc As New Housyu_Calc
            ' Index of the next row to fill. Because the table starts empty and rows are only
            ' appended, it always equals the index of the row just added.
            Dim p_intValidCnt As Integer = 0
            For p_intEmp_Cnt As Integer = 0 To m_dtEmployeeTable.Rows.Count - 1
                ' A non-empty retirement value, or no positive pay in the loaded months, skips the
                ' employee without using a row index.
                If Not String.IsNullOrEmpty(m_dtEmployeeTable.Rows(p_intEmp_Cnt).Item(EMPLOYEE_CSV.TAISYOKU).ToString) Or Not fncPayDataExist(p_intEmp_Cnt) Then
                    Continue For
                End If

                m_dtPrintData.Rows.Add(m_dtPrintData.NewRow)

                '事業所名
                m_dtPrintData.Rows(p_intValidCnt).Item(0) = m_drCompanyData(0).ToString
                '処理年月
                m_dtPrintData.Rows(p_intValidCnt).Item(1) = m_drCompanyData(1).ToString
                '和暦処理年月
                m_dtPrintData.Rows(p_intValidCnt).Item(PRINT_COLUMN.WAREKI) = txtWareki.Text
                '社員名
                m_dtPrintData.Rows(p_intValidCnt).Item(2) = m_dtEmployeeTable.Rows(p_intEmp_Cnt).Item(EMPLOYEE_CSV.NAME).ToString
                '生年月日
                m_dtPrintData.Rows(p_intValidCnt).Item(3) = CommonLibrary.fncFormatYYYYMD(m_dtEmployeeTable.Rows(p_intEmp_Cnt).Item(EMPLOYEE_CSV.BIRTHDAY).ToString)
                '適用年月日
                Try
                    ' Target year and month form a first-of-month date, which is formatted by
                    ' fncJpnFormat and cut to eight characters. If the date cannot be parsed, the
                    ' column is left empty rather than failing the row.
                    m_dtPrintData.Rows(p_intValidCnt).Item(PRINT_COLUMN.TEKIYOU_DATE) = CommonLibrary.fncJpnFormat(DateTime.Parse(txt_targetYear.Text & "/" & txt_targetMonth.Text & "/01")).Substring(0, 8)
                Catch ex As Exception
                    m_dtPrintData.Rows(p_intValidCnt).Item(PRINT_COLUMN.TEKIYOU_DATE) = String.Empty
                End Try
                '作成年月日
                m_dtPrintData.Rows(p_intValidCnt).Item(PRINT_COLUMN.MACHINE_DATE) = String.Format("{0:yyyy/MM/dd}", Now())

                '標準報酬額
                m_dtPrintData.Rows(p_intValidCnt).Item(4) = p_Calc.fncGetHousyu(Housyu_Calc.HOUSYU_KIND.KENPO, m_dtEmployeeTable.Rows(p_intEmp_Cnt).Item(EMPLOYEE_CSV.HOUSYU).ToString)
                ' Both amounts come from the employee's stored value, one for each HOUSYU_KIND.
                m_dtPrintData.Rows(p_intValidCnt).Item(5) = p_Calc.fncGetHousyu(Housyu_Calc.HOUSYU_KIND.KOUSEI, m_dtEmployeeTable.Rows(p_intEmp_Cnt).Item(EMPLOYEE_CSV.HOUSYU).ToString)
                '給与支給額の取得及び和
                fncSumming3Month(p_intValidCnt, p_intEmp_Cnt)
                '月額から健保・厚生の等級を取得
                If Not String.IsNullOrEmpty(m_dtPrintData.Rows(p_intValidCnt).Item(PRINT_COLUMN.AVERAGE).ToString) Then
                    ' Same lookup, but fed by the three-month average instead of the stored value;
                    ' it is skipped when the average is empty.
                    m_dtPrintData.Rows(p_intValidCnt).Item(PRINT_COLUMN.GETUGAKU_KENKO) = p_Calc.fncGetHousyu(Housyu_Calc.HOUSYU_KIND.KENPO, m_dtPrintData.Rows(p_intValidCnt).Item(PRINT_COLUMN.AVERAGE).ToString)
                    m_dtPrintData.Rows(p_intValidCnt).Item(PRINT_COLUMN.GETUGAKU_KOUSEI) = p_Calc.fncGetHousyu(Housyu_Calc.HOUSYU_KIND.KOUSEI, m_dtPrintData.Rows(p_intValidCnt).Item(PRINT_COLUMN.AVERAGE).ToString)
                End If

                p_intValidCnt += 1

            Next

        Catch ex As Exception
            Return False
        End Try

        Return True

    End Function

    ''' <summary>
    ''' Returns True when the form cannot work: missing company code, unreadable or empty config
    ''' values, a missing company folder, company file or employee file. Each case shows a message
    ''' first. The company file sits directly in the data path, while the employee file sits in the
    ''' company-code subfolder.
    ''' </summary>
    Private Function fncInitCheck() As Boolean

        '事業所コードが存在しない場合
        If String.IsNullOrEmpty(Common.strCompanyCode) Then
            Call Message.showMessage("ERR0011", Me.Text)
            Return True
        End If

        Try
            m_strCompanyDirectory = xmlEdit.ReadConfig("Data_Path")
            m_strDataDirectory = m_strCompanyDirectory & Common.strCompanyCode & "\"
            m_strCompanyFile = xmlEdit.ReadConfig("Company_FileName")
            m_strEmployeeFile = xmlEdit.ReadConfig("Employee_FileName")

        Catch ex As Exception
            Call Message.showMessage("ERR0002", Me.Text)
            Return True
        End Try

        ' Or evaluates every operand; any single empty setting is enough to fail.
        If String.IsNullOrEmpty(m_strCompanyDirectory) Or String.IsNullOrEmpty(m_strDataDirectory) Or String.IsNullOrEmpty(m_strCompanyFile) Or String.IsNullOrEmpty(m_strEmployeeFile) Then
            Call Message.showMessage("ERR0002", Me.Text)
            Return True
        End If

        If Not My.Computer.FileSystem.DirectoryExists(m_strCompanyDirectory) Then
            Call Message.showMessage("ERR0011", Me.Text)
            Return True
        End If

        If Not My.Computer.FileSystem.FileExists(m_strCompanyDirectory & m_strCompanyFile) Then
            Call Message.showMessage("ERR0003", Me.Text)
            Return True
        End If

        If Not My.Computer.FileSystem.FileExists(m_strDataDirectory & m_strEmployeeFile) Then
            Call Message.showMessage("ERR0015", Me.Text)
            Return True
        End If

        Return False

    End Function

    ''' <summary>
    ''' Checks in input order and stops at the first failure, so focus lands on one bad box at a
    ''' time. fncCheckMonth also zero-pads month 1, which the later year-month comparison relies on.
    ''' </summary>
    Private Function fncDateIsError() As Boolean

        If fncCheckMonth(txt_objMonth1) Then Return True

        If fncTaisyoMonthIsError() Then
            Call Message.showMessage("ERR0010", Me.Text)
            Return True
        End If

        If fncCheckDay(txt_kisoDay1) Then Return True
        ' Base days 2 and 3 are required only when their month file exists, matching the boxes
        ' subSetMask enables.
        If Not String.IsNullOrEmpty(m_strFileList(CType(MONTH.MONTH2, Integer))) Then
            If fncCheckDay(txt_kisoDay2) Then Return True
        End If
        If Not String.IsNullOrEmpty(m_strFileList(CType(MONTH.MONTH3, Integer))) Then
            If fncCheckDay(txt_kisoDay3) Then Return True
        End If

        If fncTekiyouDateIsError() Then Return True

        Return False

    End Function

    ''' <summary>
    ''' True only when month 1 parses as an integer outside 1 to 12. Text that does not parse is
    ''' left to fncCheckMonth, which rejects it in fncDateIsError.
    ''' </summary>
    Private Function fncTaisyoMonthIsError() As Boolean
        Try
            If CInt(txt_objMonth1.Text) < 1 Or 12 < CInt(txt_objMonth1.Text) Then
                Return True
            End If
        Catch ex As Exception : Return False
        End Try

        Return False

    End Function

    ''' <summary>
    ''' Every filled month box must fall strictly before the target month. Year and month strings
    ''' are joined and compared as integers: for year Y, target month 10 gives Y10 and month box 06
    ''' gives Y06, and Y10 &lt;= Y06 is false, so it passes; a month box of 10 would fail. This
    ''' relies on two-digit months and on all months sharing txt_objYear.
    ''' </summary>
    Private Function fncTekiyouDateIsError() As Boolean

        If fncCheckYear(txt_targetYear) Then Return True
        If fncCheckMonth(txt_targetMonth) Then Return True

        For p_intCnt As Integer = 0 To m_txtTaisyoMonth.GetUpperBound(0)
            If Not String.IsNullOrEmpty(m_txtTaisyoMonth(p_intCnt).Text.ToString) Then
                '取得月が適用年月を超えている月があった場合はError
                If CInt(txt_targetYear.Text & txt_targetMonth.Text) <= CInt(txt_objYear.Text & m_txtTaisyoMonth(p_intCnt).Text) Then

                    Call Message.showMessage("ERR0010", Me.Text)
                    txt_targetMonth.Focus() : txt_targetMonth.SelectAll()
                    Return True

                End If
            End If
        Next

        Return False

    End Function

    Private Function fncCheckYear(ByRef txtBox As TextBox) As Boolean
        ' fncIsValidDigit returns an error code, which is empty when the text passes. On success
        ' the box is rewritten with four zero-padded digits, so "98" becomes "0098".
        Dim strErrCode As String = CommonLibrary.fncIsValidDigit(txtBox.Text, 4, 0, 9999, False)

        If strErrCode <> String.Empty Then
            Call Message.showMessage(strErrCode, Me.Text)
            txtBox.Focus() : txtBox.SelectAll()
            Return True
        Else
            txtBox.Text = String.Format("{0:0000}", Decimal.Parse(txtBox.Text))

            Return False
        End If
    End Function

    Private Function fncCheckMonth(ByRef txtBox As TextBox) As Boolean
        ' Same pattern for months, with two zero-padded digits: "4" becomes "04".
        Dim strErrCode As String = CommonLibrary.fncIsValidDigit(txtBox.Text, 2, 1, 12, False)

        If strErrCode <> String.Empty Then
            Call Message.showMessage(strErrCode, Me.Text)
            txtBox.Focus() : txtBox.SelectAll()
            Return True
        Else
            txtBox.Text = String.Format("{0:00}", Decimal.Parse(txtBox.Text))

            Return False
        End If
    End Function

    Private Function fncCheckDay(ByRef txtBox As TextBox) As Boolean
        ' Same pattern as fncCheckMonth, called with 31 as the upper argument.
        Dim strErrCode As String = CommonLibrary.fncIsValidDigit(txtBox.Text, 2, 1, 31, False)

        If strErrCode <> String.Empty Then
            Call Message.showMessage(strErrCode, Me.Text)
            txtBox.Focus() : txtBox.SelectAll()
            Return True
        Else
            txtBox.Text = String.Format("{0:00}", Decimal.Parse(txtBox.Text))

            Return False
        End If

    End Function

    ''' <summary>
    ''' True when some month table has the employee's code and the pay summed over all months is
    ''' positive. It returns at the first table that has the code, because fncPaymentIsValid then
    ''' scans every table itself.
    ''' </summary>
    Private Function fncPayDataExist(ByVal p_intEmp_Cnt As Integer) As Boolean

        Dim p_drFiltered() As DataRow

        For Tbl_Cnt As Integer = 0 To m_dsMeisai.Tables.Count - 1
            ' Single quotes in the code are doubled so the Select filter expression stays valid.
            p_drFiltered = m_dsMeisai.Tables(Tbl_Cnt).Select("社員コード = '" & m_dtEmployeeTable.Rows(p_intEmp_Cnt).Item(0).ToString.Replace("'", "''") & "'")
            If Not p_drFiltered Is Nothing And Not p_drFiltered.Length = 0 Then
                Return fncPaymentIsValid(p_intEmp_Cnt)
            End If
        Next

        Return False

    End Function

    ''' <summary>
    ''' Adds up the total pay of the first matching row in each month table. For example, 0 in one
    ''' month and 250000 in another gives 250000, so the employee is kept; an employee with 0 in
    ''' every month is dropped.
    ''' </summary>
    Private Function fncPaymentIsValid(ByVal p_intEmp_Cnt As Integer) As Boolean

        Dim p_drFiltered() As DataRow
        Dim p_decPaySum As Decimal = 0

        For Tbl_Cnt As Integer = 0 To m_dsMeisai.Tables.Count - 1
            p_drFiltered = m_dsMeisai.Tables(Tbl_Cnt).Select("社員コード = '" & m_dtEmployeeTable.Rows(p_intEmp_Cnt).Item(0).ToString.Replace("'", "''") & "'")
            If p_drFiltered Is Nothing Or p_drFiltered.Length = 0 Then
                Continue For
            End If

            p_decPaySum += CDec(p_drFiltered(0).Item(1).ToString)

        Next

        If 0 < p_decPaySum Then Return True
        Return False

    End Function

    ''' <summary>
    ''' Fills one print row from every month table that holds the employee. The column offset is the
    ''' month's index in m_strFileList, found through the table's name (its file name).
    ''' </summary>
    Private Function fncSumming3Month(ByVal validCnt As Integer, ByVal p_intEmp_Cnt As Integer) As Boolean

        Dim p_drMonth() As DataRow
        Dim p_intMonthCnt As Integer
        ' Only loaded months are visited, so the columns of a missing month keep their empty
        ' value.
        Dim p_intTblCnt As Integer = m_dsMeisai.Tables.Count

        p_intMonthCnt = 0

        ' SUMMARY starts at 0 so that += can add to it. The payment columns start as DBNull and
        ' stay that way for months without data.
        m_dtPrintData.Rows(validCnt).Item(PRINT_COLUMN.SUMMARY) = 0
        m_dtPrintData.Rows(validCnt).Item(PRINT_COLUMN.TOTAL_PAYMENT1) = DBNull.Value
        m_dtPrintData.Rows(validCnt).Item(PRINT_COLUMN.TOTAL_PAYMENT2) = DBNull.Value
        m_dtPrintData.Rows(validCnt).Item(PRINT_COLUMN.TOTAL_PAYMENT3) = DBNull.Value

        For p_intTbl As Integer = 0 To p_intTblCnt - 1
            p_drMonth = m_dsMeisai.Tables(p_intTbl).Select("社員コード = '" & m_dtEmployeeTable.Rows(p_intEmp_Cnt).Item(0).ToString.Replace("'", "''") & "'")
            If p_drMonth Is Nothing Or p_drMonth.Length = 0 Then
                Continue For
            End If

            ' Maps the table back to its month by file name. For example, a table named after
            ' m_strFileList(1) gives offset 1, which fills TAISYOU_MONTH2, KISO_DAY2 and
            ' TOTAL_PAYMENT2.
            Dim p_intMonth As Integer = Array.IndexOf(m_strFileList, m_dsMeisai.Tables(p_intTbl).TableName)
            '対象月の取得
            m_dtPrintData.Rows(validCnt).Item(PRINT_COLUMN.TAISYOU_MONTH1 + p_intMonth) = fncSetTaisyoMonth(m_txtTaisyoMonth(p_intMonth).Text)
            '基礎日
            m_dtPrintData.Rows(validCnt).Item(PRINT_COLUMN.KISO_DAY1 + p_intMonth) = fncSetKisoDay(m_txtKisoDay(p_intMonth).Text)
            '給与支給額の取得及び和
            '１．支給額
            m_dtPrintData.Rows(validCnt).Item(PRINT_COLUMN.TOTAL_PAYMENT1 + p_intMonth) = p_drMonth(0).Item(MEISAI_CSV.TOTAL_PAYMENT).ToString
            '２．和
            m_dtPrintData.Rows(validCnt).Item(PRINT_COLUMN.SUMMARY) += CDec(p_drMonth(0).Item(MEISAI_CSV.TOTAL_PAYMENT).ToString)
            '並び用
            p_intMonthCnt += 1

        Next

        '３．平均
        Try
            ' The average divides by the months in which the employee appears, not by three:
            ' 300000 and 310000 over two months give 305000.
            m_dtPrintData.Rows(validCnt).Item(PRINT_COLUMN.AVERAGE) = m_dtPrintData.Rows(validCnt).Item(PRINT_COLUMN.SUMMARY).ToString
            m_dtPrintData.Rows(validCnt).Item(PRINT_COLUMN.AVERAGE) /= p_intMonthCnt
        Catch ex As Exception
            ' Any failure in the two steps above sets the average to 0.
            m_dtPrintData.Rows(validCnt).Item(PRINT_COLUMN.AVERAGE) = CDec(0)
            m_dtPrintData.Rows(validCnt).Item(PRINT_COLUMN.AVERAGE) = CDec(0)
        End Try

        If p_intMonthCnt < 0 Then Return True

        Return False

    End Function

    ''' <summary>
    ''' Drops leading zeros, so "05" gives "5月"; empty input gives an empty cell.
    ''' </summary>
    Private Function fncSetTaisyoMonth(ByVal strTaisyoMonth As String) As String

        If Not String.IsNullOrEmpty(strTaisyoMonth) Then
            Return CInt(strTaisyoMonth) & "月"
        End If

        Return String.Empty
    End Function

    ''' <summary>
    ''' Same as fncSetTaisyoMonth, with the 日 suffix: "07" gives "7日".
    ''' </summary>
    Private Function fncSetKisoDay(ByVal strKisoDay As String) As String

        If Not String.IsNullOrEmpty(strKisoDay) Then
            Return CInt(strKisoDay) & "日"
        End If

        Return String.Empty
    End Function

    ''' <summary>
    ''' Derives a later month's file name from one laid out as K_YYYY_MM.csv: the year comes from
    ''' characters 2 to 5 and the month from 7 and 8, to which value is added. "K_YYYY_04.csv" with
    ''' 2 gives "K_YYYY_06.csv". A name without "K_", or a sum above 13 (such as 12 plus 2), returns
    ''' an empty string, and the file check in fncGetFileList then fails for it.
    ''' </summary>
    Private Function fncAddValueToCsvMonth(ByVal strCsvFileName As String, ByVal value As Integer) As String

        If strCsvFileName.LastIndexOf("K_") = -1 Then
            Return String.Empty
        End If

        Dim strTmp As String = String.Empty
        Dim strYYYY As String = strCsvFileName.Substring(2, 4)
        strTmp = "K_" & String.Format("{0:0000}", Integer.Parse(strYYYY)) & "_"

        Dim strMM As String = strCsvFileName.Substring(7, 2)
        If 13 < Integer.Parse(strMM) + value Then
            Return String.Empty
        End If

        strTmp = strTmp & String.Format("{0:00}", Integer.Parse(strMM) + value) & ".csv"

        Return strTmp
    End Function

    ''' <summary>
    ''' Reads the row that matches Common.strCompanyCode from the company file. The query reads
    ''' TEMP.csv, so csvRead runs first, and Finally closes the reader and calls TempDelete on every
    ''' path, including the early Return False. With no matching row, Rows(0) throws and the
    ''' function returns False, leaving txt_objYear untouched.
    ''' </summary>
    Private Function fncReadCSVCompany() As Boolean

        If m_drCompanyData IsNot Nothing Then
            m_drCompanyData.Delete()
        End If

        Dim p_dtCompany As New DataTable
        Dim p_Reader As New csvReader(m_strCompanyDirectory)
        p_Reader.Open()
        Try
            Try
                TempCreate.csvRead(m_strCompanyDirectory & m_strCompanyFile, m_strCompanyDirectory)
                p_dtCompany = p_Reader.ExecuteReader("SELECT 事業所名, 処理年月 FROM TEMP.csv " _
                                                        & " WHERE 事業所コード = '" & Library.Common.strCompanyCode.Replace("'", "''") & "'")
                m_drCompanyData = p_dtCompany.Rows(0)
                Dim strtmp As String = CStr(m_drCompanyData(1))
                ' Only the first four characters of 処理年月 are kept, so "YYYYMM" keeps "YYYY".
                m_drCompanyData(1) = strtmp.Substring(0, 4)
                txt_objYear.Text = m_drCompanyData(1).ToString

            Catch ex As Exception
                Return False
            End Try

        Finally
            p_Reader.Close()
            p_Reader.Dispose()
            TempCreate.TempDelete()
        End Try

        Return True
    End Function

    ''' <summary>
    ''' Reads employee rows sorted by code, with columns in EMPLOYEE_CSV order; the result replaces
    ''' the table created in Load. It uses the same TEMP.csv steps and Finally cleanup as the
    ''' company read.
    ''' </summary>
    Private Function fncReadCSVEmployee() As Boolean

        If m_dtEmployeeTable IsNot Nothing Then
            m_dtEmployeeTable.Clear()
        End If

        Dim p_Reader As New csvReader(m_strDataDirectory)
        p_Reader.Open()
        Try
            Try
                TempCreate.csvRead(m_strDataDirectory & m_strEmployeeFile, m_strDataDirectory)
                m_dtEmployeeTable = p_Reader.ExecuteReader("SELECT 社員コード, 氏名, 生年月日, 標準報酬額, 退職年月日 " _
                                                            & " FROM TEMP.csv " _
                                                            & " ORDER BY 社員コード ASC ")
                Return True

            Catch ex As Exception
                Return False

            End Try

        Finally
            p_Reader.Close()
            p_Reader.Dispose()
            TempCreate.TempDelete()
        End Try


    End Function

    ''' <summary>
    ''' Loads each non-empty file in m_strFileList into its own table named after the file, with a
    ''' progress dialog that counts only those files. Fails when any read throws or when no table
    ''' was added.
    ''' </summary>
    Private Function fncReadCSVMeisai() As Boolean

        If m_dsMeisai IsNot Nothing Then
            m_dsMeisai.Tables.Clear()
        End If

        Using p_Reader As New csvReader(m_strDataDirectory)
            p_Reader.Open()

            Dim p_dt As DataTable
            Using p_ProgressDialog As New ProgressDialog
                Dim p_sglMaxValue As Integer = 0

                ' The maximum is the number of files that exist, so the bar reaches its end after
                ' the last table is added.
                For p_sglSum As Integer = 0 To m_strFileList.GetUpperBound(0)

                    If String.IsNullOrEmpty(m_strFileList(p_sglSum)) Then Continue For
                    p_sglMaxValue += 1

                Next
                p_ProgressDialog.MaximumValue = p_sglMaxValue
                p_ProgressDialog.MinimumValue = 0
                p_ProgressDialog.Value = 0
                p_ProgressDialog.Message = "データを読み込んでいます。"
                p_ProgressDialog.Title = Me.Text
                p_ProgressDialog.Show(Me)
                Threading.Thread.Sleep(150)
                Dim p_strCsvName As String

                Try
                    For p_SetCnt As Integer = 0 To m_strFileList.GetUpperBound(0)

                        If String.IsNullOrEmpty(m_strFileList(p_SetCnt)) Then Continue For

                        p_strCsvName = m_strFileList(p_SetCnt)
                        Library.TempCreate.csvRead(m_strDataDirectory & p_strCsvName, m_strDataDirectory)
                        p_dt = p_Reader.ExecuteReader("SELECT 社員コード, 総支給額 " _
                                             & " FROM TEMP.csv " _
                                             & " ORDER BY 社員コード ASC")
                        ' The table name is the file name, so fncSumming3Month can find its MONTH
                        ' index with Array.IndexOf.
                        p_dt.TableName = p_strCsvName
                        m_dsMeisai.Tables.Add(p_dt)
                        ' Removed after each file, because every file is read through the same
                        ' TEMP.csv.
                        TempCreate.TempDelete()
                        p_ProgressDialog.Value += 1
                        Threading.Thread.Sleep(100)

                    Next

                Catch ex As Exception
                    Return False
                End Try

            End Using

        End Using

        Me.Update()

        ' No table loaded means there is no pay data to report.
        If m_dsMeisai Is Nothing Or m_dsMeisai.Tables.Count <= 0 Then
            Return False
        End If

        Return True

    End Function

    ''' <summary>
    ''' Runs the report pipeline in dependency order: check month 1, validate all input, re-resolve
    ''' files, reset masks, rebuild the print schema, load the month tables, then fill rows. Each
    ''' failure shows a message and returns False, so the caller neither prints nor previews.
    ''' </summary>
    Private Function fncDoCreateReport() As Boolean

        If fncTaisyoMonthIsError() Then
            Call Message.showMessage("ERR0010", Me.Text)
            txt_objMonth1.Focus() : txt_objMonth1.SelectAll()
            Return False
        End If

        If fncDateIsError() Then Return False

        ' Resolved again here because the year or month may have changed since the last Validated
        ' event, and the month tables must match the current list.
        If Not fncGetFileList() Then
            Call Message.showMessage("ERR0012", Me.Text)
            txt_objMonth1.Focus() : txt_objMonth1.SelectAll()
            Return False
        End If
        Call subSetMask()

        '印刷テーブルカラムのセット
        Call subSetTableColumn()
        If Not fncReadCSVMeisai() Then
            Call Message.showMessage("ERR0017", Me.Text)
            cmd_Print.Focus()
            Return False
        End If
        If Not fncSetPrintData() Then
            Call Message.showMessage("ERR0019", Me.Text)
            cmd_Print.Focus()
            Return False
        End If
        ' Every employee was filtered out as retired or without positive pay, so there is nothing
        ' to output.
        If m_dtPrintData.Rows.Count = 0 Then
            Call Message.showMessage("ERR0012", Me.Text)
            Return False
        End If

        Return True
    End Function

#End Region

End Class
