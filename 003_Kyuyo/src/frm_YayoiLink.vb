' Exports one month's salary or bonus data into two CSV files laid out by the YAYOI_EMP_CSV and
' YAYOI_MEISAI_CSV column orders. On load, fncInitCheck resolves and checks the configured paths.
' subSetMask then reads the company CSV to get the processing year and month (m_Year, m_Month) and
' reads the employee master. Switching between salary and bonus runs subSetMask again, so both
' reads repeat. On Write, cmd_Click validates the input and picks an output folder, then
' subCreateCSVYayoi reads the detail CSV, maps it into the two output tables and writes both files
' into m_strUserSelectDir. The paths set by fncInitCheck and the current m_csvKind are shared by
' every read.
Imports Library
Imports Library.Common
Imports Library.TempCreate
Imports Library.xmlEdit
Imports Library.CommonLibrary
Imports Library.Message

''' <summary>
''' Keeps all loaded tables and settings in fields, so every read and write depends on fncInitCheck
''' having filled the path fields first.
''' </summary>
Public Class frm_YayoiLink
    Inherits System.Windows.Forms.Form

    '/*************************************************/
    '/*  列挙体：弥生出力用【社員マスタ】CSV構成      */
    '/*************************************************/
    Private Enum YAYOI_EMP_CSV
        FAMILY_NAME  '姓
        FIRST_NAME  '名
        FAMILY_FURIGANA '姓（フリガナ）
        FIRST_FURIGANA  '名（フリガナ）
        CODE '代表者コード
        GENDER  '性別
        BIRTHDAY '生年月日
        RANK '役職
        NYUSYA_DATE '入社年月日
        TEL '電話番号
        POSTAL '郵便番号
        ADDRESS '住所
        ''' <summary>
        ''' MAX_ELEMENT aliases the last member (ADDRESS = 11), so the constructor loop 0 To
        ''' MAX_ELEMENT creates 12 columns named "0" to "11", and the output file's column order is
        ''' this enum's order.
        ''' </summary>
        MAX_ELEMENT = ADDRESS
    End Enum

    '/*************************************************/
    '/*  列挙体：弥生出力用【勤・給・賞・退作成】CSV構成      */
    '/*************************************************/
    Private Enum YAYOI_MEISAI_CSV
        CODE '代表者コード
        KIHON
        SIKYU_01
        SIKYU_02
        SIKYU_03
        SIKYU_04
        SIKYU_05
        TUKIN
        TOTAL_SIKYU
        KENKO
        KOUSEI
        KOYOU
        SYOTOKU
        KOUJYO_01
        KOUJYO_02
        KOUJYO_03
        TOTAL_KOUJYO
        SASHIHIKI
        ''' <summary>
        ''' MAX_ELEMENT equals SASHIHIKI (17), giving 18 output columns; fncSetYayoiMeisai's length
        ''' check loops from KIHON up to this value.
        ''' </summary>
        MAX_ELEMENT = SASHIHIKI
    End Enum

    '/*-------------------------------------------*/
    '/*  列挙体：【社員マスタ】CSV構成          */
    '/*-------------------------------------------*/
    Private Enum EMPLOYEE_CSV
        ''' <summary>
        ''' Ordinals index the employee table by position, so this order must match the select list
        ''' in SQL_EMPLOYEE_COLUMN (9 columns, 社員コード first).
        ''' </summary>
        CODE    '社員コード
        NAME    '氏名
        FURIGANA    'フリガナ（氏名）
        GENDER  '性別
        BIRTHDAY    '生年月日
        RANK     '役職名
        POSTAL   '郵便番号
        ADDRESS1    '住所1
        ADDRESS2    '住所2
    End Enum

    '/*-------------------------------------------*/
    '/*  列挙体：【勤・給・賞・退作成】CSV構成          */
    '/*-------------------------------------------*/
    Private Enum MEISAI_CSV
        ''' <summary>
        ''' Ordinals index the detail table by position. They match SQL_SYOUYO_COLUMN one to one.
        ''' For salary, SQL_KYUYO_COLUMN puts 住民税, 控除内容1 and 控除内容2 at positions 13 to 15, so
        ''' KOUJYO_01 to KOUJYO_03 read those columns.
        ''' </summary>
        CODE    '社員コード
        KIHON   '基本給
        SIKYU_01    '支給内容1
        SIKYU_02    '支給内容2
        SIKYU_03    '支給内容3
        SIKYU_04    '支給内容4
        SIKYU_05    '支給内容5
        TUKIN       '通勤手当
        TOTAL_SIKYU '総支給額
        KENKO       '健康保険
        KOUSEI      '厚生年金
        KOYOU       '雇用保険
        SYOTOKU     '所得税
        KOUJYO_01       '控除内容1
        KOUJYO_02       '控除内容2
        KOUJYO_03       '控除内容3
        TOTAL_KOUJYO    '総控除金額
        SASHIHIKI       '差引支給額
    End Enum

    ''' <summary>
    ''' Value of the Data_Path setting, used directly as a prefix for file names, so it must already
    ''' end in a path separator.
    ''' </summary>
    Private m_strCompanyDirectory As String 'CSVファイル実体を格納しているディレクトリ
    ''' <summary>
    ''' Built in fncInitCheck as the company directory plus strCompanyCode plus "\", so the employee
    ''' and detail files are looked up per company.
    ''' </summary>
    Private m_strDataDirectory As String 'CSVファイル実体を格納しているディレクトリ(事業所ごとの切り分け後)
    Private m_strCompanyFile As String '事業所設定ファイル名
    Private m_strEmployeeFile As String '社員設定ファイル名
    Private m_strYayoiEmployee As String '生成する弥生、社員マスタＣＳＶファイル名
    Private m_strYayoiMeisai As String   ' 生成する弥生、勤・給・賞・退作成ＣＳＶファイル名

    ''' <summary>
    ''' Holds the chosen folder plus "\" only while subCreateCSVYayoi runs and is cleared afterward;
    ''' the create and delete functions prepend it to the output file names.
    ''' </summary>
    Private m_strUserSelectDir As String ' ユーザー選択フォルダ

    ''' <summary>
    ''' Columns are created once in the constructor; rows are cleared and rebuilt on each export.
    ''' </summary>
    Private m_dtYayoiEmployee As DataTable  ' 弥生社員データテーブル
    Private m_dtYayoiMeisai As DataTable  'CSV データテーブル

    ''' <summary>
    ''' Replaced wholesale by the query result in fncReadCSVEmployee, so its columns follow
    ''' SQL_EMPLOYEE_COLUMN.
    ''' </summary>
    Private m_dtEmployeeTable As DataTable  ' 社員データテーブル
    Private m_dtMeisaiTable As DataTable  'CSV データテーブル

    ''' <summary>
    ''' Set from 処理年月 in fncReadCSVCompany; fncCheckMonth uses m_Year and m_Month as the earliest
    ''' year and month a bonus may be exported for.
    ''' </summary>
    Private m_Year As String ' 処理年月（年）
    Private m_Month As String ' 処理年月（月）

    ''' <summary>
    ''' Selects both the detail file name passed to GetCSVFileName and the column list used in
    ''' fncReadCSVMeisai.
    ''' </summary>
    Private m_csvKind As Library.Common.CSV_KIND = CSV_KIND.KYUYO
    ''' <summary>
    ''' Set whenever an initial check or a reload fails and the form closes itself.
    ''' </summary>
    Private m_blnErr As Boolean = False ' 初期処理時エラーチェック用

    '/*-------------------------------------------*/
    '/*  定数 ： 【社員マスタ】取得カラム           */
    '/*-------------------------------------------*/
    Private Const SQL_KYUYO_COLUMN As String = " 社員コード,  基本給,  支給内容1,  支給内容2,  支給内容3,  支給内容4,  支給内容5,  通勤手当,  総支給額,  健康保険,  厚生年金,  雇用保険,  所得税,  住民税,  控除内容1,  控除内容2,  総控除金額,  差引支給額 "
    Private Const SQL_SYOUYO_COLUMN As String = " 社員コード,  基本給,  支給内容1,  支給内容2,  支給内容3,  支給内容4,  支給内容5,  通勤手当,  総支給額,  健康保険,  厚生年金,  雇用保険,  所得税,  控除内容1,  控除内容2,  控除内容3,  総控除金額,  差引支給額 "
    Private Const SQL_EMPLOYEE_COLUMN As String = " 社員コード,  氏名,  フリガナ,  性別,  生年月日,  役職名,  郵便番号,  住所1,  住所2 "
    ''' <summary>
    ''' 処理年月 is read as text; fncReadCSVCompany takes characters 0 to 3 as the year and characters 4
    ''' to 5 as the month.
    ''' </summary>
    Private Const SQL_COMPANY_COLUMN As String = " 処理年月 "

    ''' <summary>
    ''' Handlers are wired and the output columns created here, before Load runs the first
    ''' subSetMask.
    ''' </summary>
    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
        p_Control()

        m_dtYayoiEmployee = New DataTable
        m_dtYayoiMeisai = New DataTable

        m_dtEmployeeTable = New DataTable
        m_dtMeisaiTable = New DataTable

        ' Columns are named by ordinal text; cells are later addressed by the enum value, which
        ' converts to the integer column index.
        For i As Integer = 0 To YAYOI_EMP_CSV.MAX_ELEMENT
            m_dtYayoiEmployee.Columns.Add(i.ToString)
        Next

        For i As Integer = 0 To YAYOI_MEISAI_CSV.MAX_ELEMENT
            m_dtYayoiMeisai.Columns.Add(i.ToString)
        Next
    End Sub

    ''' <summary>
    ''' Both buttons share cmd_Click and both option buttons share opt_Change; the handlers tell
    ''' senders apart by control Name.
    ''' </summary>
    Private Sub p_Control()
        AddHandler cmd_Write.Click, AddressOf cmd_Click
        AddHandler cmd_Exit.Click, AddressOf cmd_Click

        AddHandler txt_Year.KeyDown, AddressOf key_Down
        AddHandler txt_Month.KeyDown, AddressOf key_Down
        ' opt_Kyuyo listens on CheckedChanged, which also fires when it is unchecked, so
        ' subSetMask and its file reads can run more than once per switch.
        AddHandler opt_Kyuyo.CheckedChanged, AddressOf opt_Change
        AddHandler opt_Syouyo.Click, AddressOf opt_Change
    End Sub

    Private Sub frm_YayoiLink_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' fncInitCheck returns True on failure, the reverse of the read functions, which return
        ' False. On failure the form closes itself from Load instead of opening.
        If fncInitCheck() = True Then
            m_blnErr = True
            Me.Close()
            Exit Sub
        End If

        ' m_csvKind is set before subSetMask because the company read only copies the year and
        ' month into the boxes for salary.
        opt_Kyuyo.Checked = True
        m_csvKind = CSV_KIND.KYUYO

        subSetMask()

        Me.ActiveControl = opt_Kyuyo
        ' Runs after subSetMask, which has refilled txt_Year, so the Japanese-era display matches
        ' the loaded year.
        txtWareki.Text = fncJpnFormat_Display(txt_Year.Text)
    End Sub

    '/*************************************************/
    '/*  初期処理チェック                             */
    '/*************************************************/
    Private Function fncInitCheck() As Boolean

        ' 事業所未登録チェック
        If String.IsNullOrEmpty(strCompanyCode) = True Then
            ' 未選択
            showMessage("ERR0011", Me.Text)
            ' True means a check failed; every failure path shows its own message before
            ' returning.
            Return True
        End If


        ' Any exception while reading the settings is reported the same way as an empty setting
        ' (ERR0002).
        Try
            '/*------------------*/
            '/* 設定情報の取得     */
            '/*------------------*/
            m_strCompanyDirectory = ReadConfig("Data_Path")
            ' Paths are joined by plain concatenation, so no separator is inserted between the
            ' directory and the company code.
            m_strDataDirectory = m_strCompanyDirectory & strCompanyCode & "\"
            m_strCompanyFile = ReadConfig("Company_FileName")
            m_strEmployeeFile = ReadConfig("Employee_FileName")

            m_strYayoiEmployee = ReadConfig("Yayoi_Employee_FileName")
            m_strYayoiMeisai = ReadConfig("Yayoi_Meisai_FileName")

        Catch ex As Exception

            showMessage("ERR0002", Me.Text)
            Return True
        End Try


        '/*-----------------------*/
        '/* 設定ファイル情報の取得 */
        '/*-----------------------*/

        If String.IsNullOrEmpty(m_strCompanyDirectory) = True Or _
            String.IsNullOrEmpty(m_strDataDirectory) = True Or _
            String.IsNullOrEmpty(m_strCompanyFile) = True Or _
            String.IsNullOrEmpty(m_strEmployeeFile) = True Or _
            String.IsNullOrEmpty(m_strYayoiEmployee) = True Or _
            String.IsNullOrEmpty(m_strYayoiMeisai) = True Then

            ' 設定ファイル情報の取得失敗
            showMessage("ERR0002", Me.Text)
            ' An empty value for any setting stops initialization; m_strDataDirectory always
            ' contains at least "\" after concatenation.
            Return True
        End If

        '/*--------------------------------*/
        '/* データディレクトリの存在チェック */
        '/*--------------------------------*/
        If My.Computer.FileSystem.DirectoryExists(m_strCompanyDirectory) = False Then

            ' 事業所が選択されていない
            showMessage("ERR0011", Me.Text)
            ' Only the shared data directory is checked here; a missing per-company folder shows
            ' up as the employee file check failing.
            Return True
        End If

        '/*--------------------------------*/
        '/* CSV会社ファイルの存在チェック   */
        '/*--------------------------------*/
        If My.Computer.FileSystem.FileExists(m_strCompanyDirectory & m_strCompanyFile) = False Then

            ' CSV会社ファイルが存在しない
            showMessage("ERR0003", Me.Text)
            Return True
        End If

        '/*----------------------------*/
        '/* 社員マスターの存在チェック  */
        '/*----------------------------*/
        If My.Computer.FileSystem.FileExists(m_strDataDirectory & m_strEmployeeFile) = False Then

            ' 社員マスターファイルが存在しない
            showMessage("ERR0015", Me.Text)
            Return True
        End If

        ' False means every check passed and Load may continue.
        Return False
    End Function
    Private Sub cmd_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        ' Dispatches on the sender's Name, so both buttons must keep distinct names.
        Select Case DirectCast(sender, Control).Name
            Case cmd_Write.Name
                '/*--------*/
                '/* 書込   */
                '/*--------*/

                Dim idx As Integer

                '■年の入力チェック
                If m_csvKind = CSV_KIND.SYOUYO Then
                    ' Year and month are checked only for bonus; for salary the boxes are
                    ' read-only and filled from the company file.
                    If fncCheckYear() Then Exit Sub
                End If
                '■月の入力チェック
                If m_csvKind = CSV_KIND.SYOUYO Then
                    ' Runs after fncCheckYear has padded the year to four digits, so the
                    ' concatenated yyyymm comparison in fncCheckMonth lines up.
                    If fncCheckMonth() Then Exit Sub
                End If

                '■明細ファイルの存在チェック
                If fncMeisaiExist() = False Then Exit Sub

                '■フォルダ選択（未選択の間はダイアログを表示）
                Do While String.IsNullOrEmpty(fbd.SelectedPath)
                    ' Shows the dialog until a path is chosen. SelectedPath is reset after each
                    ' export, so the dialog normally shows every time. A Cancel at the
                    ' confirmation keeps the path, and the next Write reuses that folder without
                    ' asking.
                    If (fbd.ShowDialog() = Windows.Forms.DialogResult.Cancel) Then
                        Exit Sub
                    End If
                Loop

                ' The confirmation result is compared against DialogResult values; only OK starts
                ' the export.
                idx = showMessage("INF0002", Me.Text)

                Select Case idx
                    Case Windows.Forms.DialogResult.OK
                        ' CSV出力処理
                        m_strUserSelectDir = fbd.SelectedPath & "\"
                        subCreateCSVYayoi()
                        m_strUserSelectDir = String.Empty
                        fbd.SelectedPath = String.Empty
                    Case Windows.Forms.DialogResult.Cancel
                        Exit Sub
                End Select

            Case cmd_Exit.Name

                Me.Close()

        End Select


    End Sub
    ''' <summary>
    ''' In bonus mode Enter moves focus from year to month to the Write button. Enter and Escape
    ''' have SuppressKeyPress set, so the key press is not passed on to the text box.
    ''' </summary>
    Private Sub key_Down(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

        If e.KeyCode = Keys.Enter Then

            If m_csvKind = CSV_KIND.SYOUYO Then
                Select Case DirectCast(sender, Control).Name
                    Case txt_Year.Name

                        txt_Month.Focus()

                    Case txt_Month.Name

                        cmd_Write.Focus()

                End Select

            End If

            e.SuppressKeyPress = True

        ElseIf e.KeyCode = Keys.Escape Then

            e.SuppressKeyPress = True

        End If

    End Sub

    ''' <summary>
    ''' Records the chosen kind and then reloads everything through subSetMask.
    ''' </summary>
    Private Sub opt_Change(ByVal sender As Object, ByVal e As System.EventArgs)

        Select Case DirectCast(sender, Control).Name
            Case opt_Kyuyo.Name
                m_csvKind = CSV_KIND.KYUYO
            Case opt_Syouyo.Name
                m_csvKind = CSV_KIND.SYOUYO
        End Select

        subSetMask()

    End Sub

    ''' <summary>
    ''' In both modes the boxes stay enabled. Salary makes them read-only with the control colour
    ''' and takes them out of the tab order; bonus makes them editable. Both are then cleared and
    ''' the company and employee files re-read.
    ''' </summary>
    Private Sub subSetMask()

        If m_csvKind = CSV_KIND.KYUYO Then
            txt_Year.Enabled = True
            txt_Year.ReadOnly = True
            txt_Year.BackColor = SystemColors.Control
            txt_Year.TabStop = False

            txt_Month.Enabled = True
            txt_Month.ReadOnly = True
            txt_Month.BackColor = SystemColors.Control
            txt_Month.TabStop = False

            cmd_Write.Focus()

        ElseIf m_csvKind = CSV_KIND.SYOUYO Then
            txt_Year.Enabled = True
            txt_Year.ReadOnly = False
            txt_Year.BackColor = SystemColors.Window
            txt_Year.TabStop = True

            txt_Month.Enabled = True
            txt_Month.ReadOnly = False
            txt_Month.BackColor = SystemColors.Window
            txt_Month.TabStop = True

            txt_Year.Focus()
        End If

        ' Clearing before the company read means that after a switch to bonus the boxes stay empty
        ' for the user to type, while salary gets m_Year and m_Month back.
        txt_Year.Text = String.Empty
        txt_Month.Text = String.Empty

        ' Runs after m_csvKind is set, since the company read fills the boxes only for salary. A
        ' failed read closes the form.
        If fncReadCSVCompany() = False Then
            m_blnErr = True
            Me.Close()
            Exit Sub
        End If

        If fncReadCSVEmployee() = False Then
            m_blnErr = True
            Me.Close()
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' fncIsValidDigit returns an empty string when the text passes (4 digits, 0 to 9999),
    ''' otherwise a message ID that is shown. Returns True on failure.
    ''' </summary>
    Private Function fncCheckYear() As Boolean

        Dim strChk As String = fncIsValidDigit(txt_Year.Text, 4, 0, 9999, False)

        If strChk <> String.Empty Then
            showMessage(strChk, Me.Text)
            txt_Year.Focus()
            txt_Year.SelectAll()
            Return True
        Else
            ' Normalises to four digits, for example "24" becomes "0024", so GetCSVFileName and
            ' the month comparison see a fixed width.
            txt_Year.Text = String.Format("{0:0000}", Decimal.Parse(txt_Year.Text))
        End If

        Return False
    End Function
    Private Function fncCheckMonth() As Boolean

        ' Same pattern as the year: up to 2 digits in the range 1 to 12, then padded, for example
        ' "3" becomes "03".
        Dim strChk As String = fncIsValidDigit(txt_Month.Text, 2, 1, 12, False)

        If strChk <> String.Empty Then
            showMessage(strChk, Me.Text)
            txt_Month.Focus()
            txt_Month.SelectAll()
            Return True
        Else
            txt_Month.Text = String.Format("{0:00}", Decimal.Parse(txt_Month.Text))
        End If

        '処理年月より過去の時は、Return True
        If CInt(m_Year + m_Month) > CInt(txt_Year.Text + txt_Month.Text) Then
            showMessage("ERR0010", Me.Text)
            txt_Month.Focus()
            txt_Month.SelectAll()
            Return True
        End If

        Return False
    End Function

    ''' <summary>
    ''' Uses the same GetCSVFileName call as fncReadCSVMeisai, so the file found here is the one
    ''' read later; for salary the boxes hold the company's year and month.
    ''' </summary>
    Private Function fncMeisaiExist() As Boolean
        '/*--------------------------*/
        '/* 該当年月のデータ存在チェック    */
        '/*--------------------------*/
        If My.Computer.FileSystem.FileExists(m_strDataDirectory & GetCSVFileName(m_csvKind, txt_Year.Text, txt_Month.Text)) = False Then

            ' データファイル不備
            showMessage("ERR0012", Me.Text)
            Return False

        End If

        Return True

    End Function

    ''' <summary>
    ''' Steps run in this order: read details, clear the output rows, map employees, map details,
    ''' delete old outputs, write both files. Any failure stops the run with a message.
    ''' </summary>
    Private Sub subCreateCSVYayoi()
        '/*------------------------*/
        '/*  弥生用CSVファイルの作成 */
        '/*------------------------*/

        '/*--------------------------*/
        '/* データ明細CSVファイル読込み 　    */
        '/*--------------------------*/
        If fncReadCSVMeisai() = False Then

            ' CSVファイル情報不備
            showMessage("ERR0017", Me.Text)
            Exit Sub
        End If

        ' Only rows are cleared and the columns are kept, so row intRow in fncSetYayoiEmployee
        ' lines up with employee row intRow.
        If m_dtYayoiEmployee IsNot Nothing Then
            m_dtYayoiEmployee.Rows.Clear()
        End If

        If m_dtYayoiMeisai IsNot Nothing Then
            m_dtYayoiMeisai.Rows.Clear()
        End If
        If fncSetYayoiEmployee() = False Then
            showMessage("ERR0013", Me.Text)
            Exit Sub
        End If

        If fncSetYayoiMeisai() = False Then
            showMessage("ERR0013", Me.Text)
            Exit Sub
        End If

        ' Old output files are removed before writing, so a failed write cannot leave a previous
        ' run's file looking current.
        fncDeleteCSVYayoi()

        ' Or evaluates both sides, so the detail file is still written when the employee write
        ' fails; both files are then deleted again.
        If fncCreateCSVYayoiEmployee() = False Or fncCreateCSVYayoiMeisai() = False Then
            fncDeleteCSVYayoi()
            showMessage("ERR0013", Me.Text)
            Exit Sub
        End If

        MsgBox("処理が完了しました。", MsgBoxStyle.Information, Me.Text)

    End Sub
    Private Sub subGetName(ByVal fullName As String, ByRef familyName As String, ByRef firstName As String)

        Dim wkIdx As Integer
        familyName = String.Empty
        firstName = String.Empty

        Try
            wkIdx = fullName.LastIndexOf(" "c)
            familyName = fullName
            If wkIdx <> -1 Then
                familyName = fullName.Remove(wkIdx)
            End If

            wkIdx = familyName.LastIndexOf("　"c)
            If wkIdx <> -1 Then
                familyName = familyName.Remove(wkIdx)
            End If

            firstName = fullName
            wkIdx = fullName.LastIndexOf(" "c)
            If wkIdx <> -1 Then
                firstName = fullName.Substring(wkIdx + 1)
            End If

            wkIdx = firstName.LastIndexOf("　"c)
            If wkIdx <> -1 Then
                firstName = firstName.Substring(wkIdx + 1)
            End If

        Catch ex As Exception
            familyName = String.Empty
            firstName = String.Empty
        End Try
    End Sub

    ''' <summary>
    ''' Maps each employee row to the output row at the same index. Any exception, such as a
    ''' non-numeric code in CInt, makes the whole mapping fail with False and the export stops.
    ''' </summary>
    Private Function fncSetYayoiEmployee() As Boolean
        Try
            Dim wkFamily As String = ""
            Dim wkFirst As String = ""
            Dim strAddress As String
            Dim strBirtyday As String
            Dim strWork As String
            For intRow As Integer = 0 To m_dtEmployeeTable.Rows.Count - 1

                m_dtYayoiEmployee.Rows.Add(m_dtYayoiEmployee.NewRow)

                ' 氏名
                subGetName(m_dtEmployeeTable.Rows(intRow).Item(EMPLOYEE_CSV.NAME).ToString, wkFamily, wkFirst)
                m_dtYayoiEmployee.Rows(intRow).Item(YAYOI_EMP_CSV.FAMILY_NAME) = wkFamily
                m_dtYayoiEmployee.Rows(intRow).Item(YAYOI_EMP_CSV.FIRST_NAME) = wkFirst

                ' フリガナ
                subGetName(m_dtEmployeeTable.Rows(intRow).Item(EMPLOYEE_CSV.FURIGANA).ToString, wkFamily, wkFirst)
                m_dtYayoiEmployee.Rows(intRow).Item(YAYOI_EMP_CSV.FAMILY_FURIGANA) = wkFamily
                m_dtYayoiEmployee.Rows(intRow).Item(YAYOI_EMP_CSV.FIRST_FURIGANA) = wkFirst

                '性別
                If m_dtEmployeeTable.Rows(intRow).Item(EMPLOYEE_CSV.GENDER).ToString = "0" Then
                    m_dtYayoiEmployee.Rows(intRow).Item(YAYOI_EMP_CSV.GENDER) = "男"
                ElseIf m_dtEmployeeTable.Rows(intRow).Item(EMPLOYEE_CSV.GENDER).ToString = "1" Then
                    m_dtYayoiEmployee.Rows(intRow).Item(YAYOI_EMP_CSV.GENDER) = "女"
                Else
                    m_dtYayoiEmployee.Rows(intRow).Item(YAYOI_EMP_CSV.GENDER) = String.Empty
                End If

                '生年月日
                Try

                    ' Expects yyyyMMdd, for example "19800115" becomes "1980/01/15"; text shorter
                    ' than 8 characters makes Substring throw, and the birthday is left empty
                    ' instead of failing the row.
                    strBirtyday = m_dtEmployeeTable.Rows(intRow).Item(EMPLOYEE_CSV.BIRTHDAY).ToString
                    strWork = strBirtyday.Substring(0, 4) & "/"
                    strWork &= strBirtyday.Substring(4, 2) & "/"
                    strWork &= strBirtyday.Substring(6, 2)

                    m_dtYayoiEmployee.Rows(intRow).Item(YAYOI_EMP_CSV.BIRTHDAY) = strWork
                Catch ex As Exception
                    m_dtYayoiEmployee.Rows(intRow).Item(YAYOI_EMP_CSV.BIRTHDAY) = String.Empty
                End Try

                ' 代表者コード
                If LenB(m_dtEmployeeTable.Rows(intRow).Item(EMPLOYEE_CSV.CODE).ToString) > 10 Then

                    m_dtYayoiEmployee.Rows(intRow).Item(YAYOI_EMP_CSV.CODE) = _
                                                String.Format( _
                                                    "{0:0000}" _
                                                   , CInt(fncConsecutiveCutting( _
                                                            m_dtEmployeeTable.Rows(intRow).Item(EMPLOYEE_CSV.CODE).ToString, 0, 10)) _
                                                   )
                Else
                    m_dtYayoiEmployee.Rows(intRow).Item(YAYOI_EMP_CSV.CODE) = _
                                                String.Format( _
                                                    "{0:0000}" _
                                                   , CInt(m_dtEmployeeTable.Rows(intRow).Item(EMPLOYEE_CSV.CODE).ToString) _
                                                   )
                End If
                '役職
                If LenB(m_dtEmployeeTable.Rows(intRow).Item(EMPLOYEE_CSV.RANK).ToString) > 20 Then

                    m_dtYayoiEmployee.Rows(intRow).Item(YAYOI_EMP_CSV.RANK) = _
                                                fncConsecutiveCutting( _
                                                    m_dtEmployeeTable.Rows(intRow).Item(EMPLOYEE_CSV.RANK).ToString, 0, 20)

                Else
                    m_dtYayoiEmployee.Rows(intRow).Item(YAYOI_EMP_CSV.RANK) = _
                                                m_dtEmployeeTable.Rows(intRow).Item(EMPLOYEE_CSV.RANK).ToString
                End If

                ' 郵便番号
                If LenB(m_dtEmployeeTable.Rows(intRow).Item(EMPLOYEE_CSV.POSTAL).ToString) > 10 Then

                    m_dtYayoiEmployee.Rows(intRow).Item(YAYOI_EMP_CSV.POSTAL) = _
                                                fncConsecutiveCutting( _
                                                    m_dtEmployeeTable.Rows(intRow).Item(EMPLOYEE_CSV.POSTAL).ToString, 0, 10)
                Else
                    m_dtYayoiEmployee.Rows(intRow).Item(YAYOI_EMP_CSV.POSTAL) = _
                                                m_dtEmployeeTable.Rows(intRow).Item(EMPLOYEE_CSV.POSTAL).ToString
                End If

                ' 住所
                strAddress = m_dtEmployeeTable.Rows(intRow).Item(EMPLOYEE_CSV.ADDRESS1).ToString & _
                             m_dtEmployeeTable.Rows(intRow).Item(EMPLOYEE_CSV.ADDRESS2).ToString
                If LenB(strAddress) > 80 Then
                    m_dtYayoiEmployee.Rows(intRow).Item(YAYOI_EMP_CSV.ADDRESS) = _
                                                fncConsecutiveCutting( _
                                                    strAddress, 0, 80)
                Else
                    m_dtYayoiEmployee.Rows(intRow).Item(YAYOI_EMP_CSV.ADDRESS) = _
                                                strAddress.ToString

                End If

                ' Hire date and phone number are always written empty; the employee master query
                ' does not select them.
                m_dtYayoiEmployee.Rows(intRow).Item(YAYOI_EMP_CSV.NYUSYA_DATE) = _
                                            String.Empty

                m_dtYayoiEmployee.Rows(intRow).Item(YAYOI_EMP_CSV.TEL) = _
                                            String.Empty
            Next
        Catch ex As Exception
            Return False
        End Try

        Return True

    End Function

    ''' <summary>
    ''' Walks employees in master order and looks up each one's detail row. Employees without
    ''' details are skipped, so idx counts only written rows and can fall behind intRow.
    ''' </summary>
    Private Function fncSetYayoiMeisai() As Boolean
        Try

            Dim idx As Integer = 0

            Dim da As DataRow()

            For intRow As Integer = 0 To m_dtEmployeeTable.Rows.Count - 1
                ' Item(0) is the employee code; single quotes are doubled so the code can sit
                ' inside the quoted filter literal.
                da = m_dtMeisaiTable.Select("社員コード = '" & Replace(m_dtEmployeeTable.Rows(intRow).Item(0).ToString, "'", "''") & "'")

                If da Is Nothing Or da.Length = 0 Then

                Else
                    ' Only da(0) is used, so if a code appears more than once in the detail file,
                    ' only the first match is exported.
                    m_dtYayoiMeisai.Rows.Add(m_dtYayoiMeisai.NewRow)

                    '* 社員コード
                    If da(0).Item(0).ToString.Length > 10 Then
                        m_dtYayoiMeisai.Rows(idx).Item(YAYOI_MEISAI_CSV.CODE) = _
                                                    String.Format( _
                                                        "{0:0000}" _
                                                       , CInt(fncConsecutiveCutting( _
                                                                da(0).Item(0).ToString, 0, 10)) _
                                                       )
                    Else
                        m_dtYayoiMeisai.Rows(idx).Item(YAYOI_MEISAI_CSV.CODE) = _
                                                    String.Format( _
                                                        "{0:0000}" _
                                                       , CInt(da(0).Item(0).ToString) _
                                                       )
                    End If

                    '* 基本給
                    m_dtYayoiMeisai.Rows(idx).Item(YAYOI_MEISAI_CSV.KIHON) = _
                                                ToDecimal(da(0).Item(MEISAI_CSV.KIHON).ToString)

                    '* 支給内容１
                    m_dtYayoiMeisai.Rows(idx).Item(YAYOI_MEISAI_CSV.SIKYU_01) = _
                                                ToDecimal(da(0).Item(MEISAI_CSV.SIKYU_01).ToString)

                    '* 支給内容２
                    m_dtYayoiMeisai.Rows(idx).Item(YAYOI_MEISAI_CSV.SIKYU_02) = _
                                                ToDecimal(da(0).Item(MEISAI_CSV.SIKYU_02).ToString)

                    '* 支給内容３
                    m_dtYayoiMeisai.Rows(idx).Item(YAYOI_MEISAI_CSV.SIKYU_03) = _
                                                ToDecimal(da(0).Item(MEISAI_CSV.SIKYU_03).ToString)

                    '* 支給内容４
                    m_dtYayoiMeisai.Rows(idx).Item(YAYOI_MEISAI_CSV.SIKYU_04) = _
                                                ToDecimal(da(0).Item(MEISAI_CSV.SIKYU_04).ToString)

                    '* 支給内容５
                    m_dtYayoiMeisai.Rows(idx).Item(YAYOI_MEISAI_CSV.SIKYU_05) = _
                                                ToDecimal(da(0).Item(MEISAI_CSV.SIKYU_05).ToString)

                    '* 通勤手当
                    m_dtYayoiMeisai.Rows(idx).Item(YAYOI_MEISAI_CSV.TUKIN) = _
                                                ToDecimal(da(0).Item(MEISAI_CSV.TUKIN).ToString)

                    '* 総支給額
                    m_dtYayoiMeisai.Rows(idx).Item(YAYOI_MEISAI_CSV.TOTAL_SIKYU) = _
                                                ToDecimal(da(0).Item(MEISAI_CSV.TOTAL_SIKYU).ToString)

                    '* 健康保険
                    m_dtYayoiMeisai.Rows(idx).Item(YAYOI_MEISAI_CSV.KENKO) = _
                                                ToDecimal(da(0).Item(MEISAI_CSV.KENKO).ToString)

                    '* 厚生年金
                    m_dtYayoiMeisai.Rows(idx).Item(YAYOI_MEISAI_CSV.KOUSEI) = _
                                                ToDecimal(da(0).Item(MEISAI_CSV.KOUSEI).ToString)

                    '* 雇用保険
                    m_dtYayoiMeisai.Rows(idx).Item(YAYOI_MEISAI_CSV.KOYOU) = _
                                                ToDecimal(da(0).Item(MEISAI_CSV.KOYOU).ToString)

                    '* 所得税
                    m_dtYayoiMeisai.Rows(idx).Item(YAYOI_MEISAI_CSV.SYOTOKU) = _
                                                ToDecimal(da(0).Item(MEISAI_CSV.SYOTOKU).ToString)

                    '* 控除内容１
                    m_dtYayoiMeisai.Rows(idx).Item(YAYOI_MEISAI_CSV.KOUJYO_01) = _
                                                ToDecimal(da(0).Item(MEISAI_CSV.KOUJYO_01).ToString)

                    '* 控除内容２
                    m_dtYayoiMeisai.Rows(idx).Item(YAYOI_MEISAI_CSV.KOUJYO_02) = _
                                                ToDecimal(da(0).Item(MEISAI_CSV.KOUJYO_02).ToString)

                    '* 控除内容３
                    m_dtYayoiMeisai.Rows(idx).Item(YAYOI_MEISAI_CSV.KOUJYO_03) = _
                                                ToDecimal(da(0).Item(MEISAI_CSV.KOUJYO_03).ToString)

                    '* 総控除金額
                    m_dtYayoiMeisai.Rows(idx).Item(YAYOI_MEISAI_CSV.TOTAL_KOUJYO) = _
                                                ToDecimal(da(0).Item(MEISAI_CSV.TOTAL_KOUJYO).ToString)

                    '* 差引支給額
                    m_dtYayoiMeisai.Rows(idx).Item(YAYOI_MEISAI_CSV.SASHIHIKI) = _
                                                ToDecimal(da(0).Item(MEISAI_CSV.SASHIHIKI).ToString)

                    ' Any amount whose text form is longer than 9 characters makes the whole
                    ' export fail: 123456789 passes, 1234567890 does not, and a minus sign counts
                    ' toward the limit.
                    For enmWk As YAYOI_MEISAI_CSV = YAYOI_MEISAI_CSV.KIHON To YAYOI_MEISAI_CSV.MAX_ELEMENT
                        If m_dtYayoiMeisai.Rows(idx).Item(enmWk).ToString.Length > 9 Then
                            Return False
                        End If
                    Next

                    ' Advances only after a row was added, keeping idx equal to the index of the
                    ' last added row plus one.
                    idx += 1

                End If
            Next
        Catch ex As Exception
            Return False
        End Try

        Return True
    End Function

    ''' <summary>
    ''' The writer is created on the chosen folder and given the file name from the settings; any
    ''' exception is returned as False, and the caller then deletes both outputs.
    ''' </summary>
    Private Function fncCreateCSVYayoiEmployee() As Boolean

        Dim csvWrite As New csvReader(m_strUserSelectDir)

        Try
            csvWrite.Write(m_strYayoiEmployee, m_dtYayoiEmployee, "")

        Catch ex As Exception
            Return False
        End Try

        Return True
    End Function

    Private Function fncCreateCSVYayoiMeisai() As Boolean
        Dim csvWrite As New csvReader(m_strUserSelectDir)

        Try
            csvWrite.Write(m_strYayoiMeisai, m_dtYayoiMeisai, "")

        Catch ex As Exception
            Return False
        End Try

        Return True
    End Function
    ''' <summary>
    ''' Deletes each output file only if it exists, so a first run with no earlier files succeeds.
    ''' </summary>
    Private Function fncDeleteCSVYayoi() As Boolean
        Try
            '社員
            If My.Computer.FileSystem.FileExists(m_strUserSelectDir & m_strYayoiEmployee) = True Then
                My.Computer.FileSystem.DeleteFile(m_strUserSelectDir & m_strYayoiEmployee)
            End If

            '勤・給・賞・退
            If My.Computer.FileSystem.FileExists(m_strUserSelectDir & m_strYayoiMeisai) = True Then
                My.Computer.FileSystem.DeleteFile(m_strUserSelectDir & m_strYayoiMeisai)
            End If

        Catch ex As Exception
            Return False
        End Try

        Return True
    End Function
    Private Function fncReadCSVCompany() As Boolean

        Dim dt As New DataTable

        ' The query reads TEMP.csv in this directory, so it depends on csvRead having been called
        ' with the source path first. TempDelete runs in Finally whether the read succeeds or
        ' fails.
        Using Csv As New csvReader(m_strCompanyDirectory)

            Csv.Open()

            Try

                Try
                    csvRead(m_strCompanyDirectory & m_strCompanyFile, m_strCompanyDirectory)

                    ' The company code's single quotes are doubled before it goes into the WHERE
                    ' literal.
                    dt = Csv.ExecuteReader("SELECT " & SQL_COMPANY_COLUMN & " FROM TEMP.csv " & _
                                           " WHERE 事業所コード = '" & Replace(Library.Common.strCompanyCode, "'", "''") & "'")

                    ' 処理年月は年月の順で表示
                    Dim wk As String = CType(dt.Rows(0).Item(0), String)

                    ' For example "202404" gives m_Year "2024" and m_Month "04"; text shorter than
                    ' 6 characters throws and is treated as a failed read.
                    m_Year = wk.Substring(0, 4)
                    m_Month = wk.Substring(4, 2)

                    ' Only salary shows the processing year and month; bonus leaves the boxes
                    ' empty for user input.
                    If m_csvKind = CSV_KIND.KYUYO Then
                        txt_Year.Text = m_Year
                        txt_Month.Text = m_Month
                    End If

                Catch ex As Exception
                    Return False
                End Try

            Finally
                TempDelete()

            End Try

        End Using

        Return True
    End Function

    ''' <summary>
    ''' Re-reads the whole employee master each time the mode changes; the result replaces the table
    ''' rather than filling the cleared one.
    ''' </summary>
    Private Function fncReadCSVEmployee() As Boolean

        If m_dtEmployeeTable IsNot Nothing Then
            m_dtEmployeeTable.Clear()
        End If

        Using Csv As New csvReader(m_strDataDirectory)

            Csv.Open()

            '社員データをCSVファイルチェック
            Try
                ' Same staging pattern as the company read: csvRead with the source path, a query
                ' against TEMP.csv, then TempDelete in Finally.
                csvRead(m_strDataDirectory & m_strEmployeeFile, m_strDataDirectory)

                m_dtEmployeeTable = Csv.ExecuteReader("SELECT " & SQL_EMPLOYEE_COLUMN & _
                " FROM TEMP.csv " & _
                " ORDER BY 社員コード ASC ")
            Catch ex As Exception
                Return False

            Finally
                TempDelete()

            End Try

        End Using

        Return True
    End Function

    ''' <summary>
    ''' Reads the detail file for the current kind and year/month into m_dtMeisaiTable; any failure
    ''' makes subCreateCSVYayoi show ERR0017 and stop.
    ''' </summary>
    Private Function fncReadCSVMeisai() As Boolean

        If m_dtMeisaiTable IsNot Nothing Then
            m_dtMeisaiTable.Clear()
        End If

        Using Csv As New csvReader(m_strDataDirectory)

            Csv.Open()

            '明細データをCSVファイルチェック
            Try

                Dim setFile As String
                Dim strSql As String

                ' Must produce the same name that fncMeisaiExist checked, so the year and month
                ' boxes must not change between that check and this read.
                setFile = GetCSVFileName(m_csvKind, txt_Year.Text, txt_Month.Text)
                csvRead(m_strDataDirectory & setFile, m_strDataDirectory)

                strSql = "SELECT "
                ' The column list depends on the kind, and MEISAI_CSV ordinals are applied to it
                ' by position in fncSetYayoiMeisai.
                If m_csvKind = CSV_KIND.KYUYO Then
                    strSql &= SQL_KYUYO_COLUMN
                ElseIf m_csvKind = CSV_KIND.SYOUYO Then
                    strSql &= SQL_SYOUYO_COLUMN
                Else
                    Return False
                End If
                strSql &= " FROM TEMP.csv " & " ORDER BY 社員コード ASC"

                m_dtMeisaiTable = Csv.ExecuteReader(strSql)

            Catch ex As Exception
                Return False

            Finally
                TempDelete()

            End Try

        End Using

        Return True
    End Function

End Class
