' Exports one year of payroll data as two CSV files: an employee file and a detail file of salary
' and bonus rows. On load the form checks the config and paths, reads the company management file
' to fill the year box, and reads the employee CSV into m_dtEmployeeTable. On the write button,
' fncGetMeisaiList collects the salary and bonus detail files that exist for months 1 to 12, and
' fncDoReadCSVMeisai loads each one into its own table inside two DataSets. The two builders then
' reshape the employee rows and their matching detail rows into index-named tables, which are
' written to the folder the user picked. Any earlier output with the same names is deleted first,
' and both files are deleted again if either write fails.
Imports Library.Common
Imports Library

Public Class frm_TatsujinLink
#Region "定数・変数"

    ''' <summary>
    ''' The two file-list arrays therefore have slots 0 to 12. Twelve months can fill at most slots
    ''' 0 to 11, so slot 12 always stays empty, and fncGetMeisaiListCount needs that empty slot to
    ''' end its scan.
    ''' </summary>
    Private MAX_MONTH As Integer = 12

    '会社情報ファイル
    Private m_strCompanyDirectory As String   '会社情報格納ルートパス
    ''' <summary>
    ''' Built in fncInitCheck as the Data_Path directory plus Common.strCompanyCode plus a
    ''' backslash. The Data_Path value is joined to names with no separator added, so it must end
    ''' with one. The employee file, the detail files and their temporary copies are all read from
    ''' this directory.
    ''' </summary>
    Private m_strDataDirectory As String      '社員ファイル格納パス
    Private m_strCompanyFile As String        '会社情報ファイル名
    Private m_strEmployeeFile As String       '社員情報ファイル名

    ''' <summary>
    ''' Both output names come from config and are joined to m_strUserSelectDir when writing and
    ''' deleting.
    ''' </summary>
    Private m_strTatsujinEmployee As String   '出力先達人リンク社員ファイル名
    Private m_strTatsujinMeisai As String     '出力先達人リンク明細ファイル名

    ''' <summary>
    ''' fncGetMeisaiList fills this with the names of the detail files that exist, packed from slot
    ''' 0 in month order. Slot i names the file whose contents become table i of m_dsKyuyoMeisai.
    ''' </summary>
    Private m_strKyuyoMeisaiList(MAX_MONTH) As String  '給与明細ファイルリスト
    Private m_strSyouyoMeisaiList(MAX_MONTH) As String  '賞与明細ファイルリスト

    ''' <summary>
    ''' Ends with a backslash so that output file names can be appended directly.
    ''' </summary>
    Private m_strUserSelectDir As String   '選択されたファイル出力先

    ''' <summary>
    ''' The constructor names its columns "0", "1" and so on, and cells are addressed by the
    ''' positions in TATSUJIN_EMP_CSV; the detail table below works the same way with
    ''' TATSUJIN_MEISAI_CSV.
    ''' </summary>
    Private m_dtTatsujinEmployee As DataTable       '達人リンク社員データテーブル
    Private m_dtTatsujinMeisai As DataTable         '達人リンク明細データテーブル
    ''' <summary>
    ''' Filled by fncReadCSVEmployee and sorted by 社員コード. Its row order sets the row order of both
    ''' output tables.
    ''' </summary>
    Private m_dtEmployeeTable As DataTable          '社員データテーブル
    ''' <summary>
    ''' Holds one DataTable per salary file, in the same order as m_strKyuyoMeisaiList.
    ''' </summary>
    Private m_dsKyuyoMeisai As DataSet            '給与明細データテーブル
    ''' <summary>
    ''' Holds one DataTable per bonus file, in the same order as m_strSyouyoMeisaiList.
    ''' </summary>
    Private m_dsSyouyoMeisai As DataSet           '賞与明細データテーブル

    ''' <summary>
    ''' Set to True whenever a step of the load sequence fails and the form closes.
    ''' </summary>
    Private m_blnErr As Boolean = False


#Region "列挙体定義"

    '//===========================================================================
    '//	機能：	社員情報CSVファイル列挙定数
    '//	【注意】	テンプレートCSV_EMPと合わせておくこと
    '//===========================================================================
    Private Enum EMPLOYEE_CSV
        ''' <summary>
        ''' These positions index the columns selected by SQL_EMPLOYEE_COLUMN, so this order must
        ''' follow that list. The twelfth selected column, 扶養親族数, has no member here.
        ''' </summary>
        CODE            'A社員コード
        NAME            'B名前
        FURIGANA        'Cフリガナ
        GENDER          'D性別
        BIRTHDAY        'E生年月日
        RANK            'F役職名
        POSTAL          'G郵便番号
        ADDRESS1        'H住所1
        ADDRESS2        'I住所2
        SYOZOKU         'J所属部課
        TAISYOKU_DATE   'K退職年月日
    End Enum

    '//===========================================================================
    '//	機能：	明細CSVファイル列挙定数
    '//	【注意】	テンプレートCSV_KYUと合わせておくこと
    '//===========================================================================
    Private Enum MEISAI_CSV
        ''' <summary>
        ''' These positions index the columns from SQL_KYUYO_COLUMN and SQL_SYOUYO_COLUMN. Both
        ''' constants list the same nine columns in the same order, so one enum serves salary and
        ''' bonus rows alike.
        ''' </summary>
        CODE                        '社員コード
        TOTAL_PAYMENT               '支給額
        KENKO                       '健康保険
        KOUSEI                      '厚生年金
        KOYOU                       '雇用保険
        SYOTOKU                       '所得税
        NAME                        '氏名
        FUYOU                       '扶養親族数
        SYOZOKU                     '所属部課
    End Enum


    '//===========================================================================
    '//	機能：	達人リンクシステム出力用社員データ列挙定数
    '//===========================================================================
    Private Enum TATSUJIN_EMP_CSV
        ''' <summary>
        ''' Positions 0 to 19 name the output columns and fix the column order of the written
        ''' employee CSV.
        ''' </summary>
        SYOZOKU_CODE       '所属コード
        SYOZOKU                        '所属部課（漢字）
        EMPLOYEE_CODE       '社員コード
        FURIGANA         'ふりがな
        NAME                '氏名（漢字）
        BIRTHDAY                '生年月日
        GENDER            '性別
        POSTAL1                  '郵便番号１
        POSTAL2                 '郵便番号２
        ADDRESS1                   '住所１
        ADDRESS2                       '住所２
        SETAINUSI      '世帯主項目
        ZOKUGARA      '続柄項目
        RANK        '役職名
        HOUJIN_RANK     '法人役職項目
        GENKYOU  '現況項目
        NYUSYA_DATE   '入社日
        TAISYOKU_DATE '退職日
        NOUFU_NO                       '納付①②区分項目
        NOUFUSAKI                       '納付先項目
        ''' <summary>
        ''' MAX_ELEMENT has the same value as the last real position, NOUFUSAKI. The constructor's
        ''' inclusive loop 0 To 19 therefore creates exactly 20 columns.
        ''' </summary>
        MAX_ELEMENT = 19                       '出力要素数


    End Enum

    '//===========================================================================
    '//	機能：	達人リンクシステム出力用給与データ列挙定数
    '//===========================================================================
    Private Enum TATSUJIN_MEISAI_CSV
        ''' <summary>
        ''' Positions 0 to 9 fix the column order of the written detail CSV.
        ''' </summary>
        KIND        '支給区分
        MONTH       '処理年月日
        SYOZOKU_CODE       '所属コード
        SYOZOKU     '所属
        CODE                    '社員コード
        NAME                        '氏名
        TOTAL_PAYMENT               '前月給与合計
        SYAKAI_KOUJYO  '社会保険控除後の
        FUYOU_SINZOKU         'ふようしんぞく
        SYOTOKUZEI         '所得税
        ''' <summary>
        ''' Equal to SYOTOKUZEI, so the constructor's inclusive loop creates exactly 10 columns.
        ''' </summary>
        MAX_ELEMENT = 9
    End Enum

#End Region

    ''' <summary>
    ''' The column order must match MEISAI_CSV, because detail rows are read by position.
    ''' </summary>
    Private Const SQL_KYUYO_COLUMN As String = _
     " 社員コード, " + _
     " 総支給額, " + _
     " 健康保険, " + _
     " 厚生年金, " + _
     " 雇用保険, " + _
     " 所得税, " + _
     " 氏名, " + _
     " 扶養親族数, " + _
     " 所属部課 "

    Private Const SQL_SYOUYO_COLUMN As String = _
     " 社員コード, " + _
     " 総支給額, " + _
     " 健康保険, " + _
     " 厚生年金, " + _
     " 雇用保険, " + _
     " 所得税, " + _
     " 氏名, " + _
     " 扶養親族数, " + _
     " 所属部課 "

    ''' <summary>
    ''' The column order must match EMPLOYEE_CSV, because employee rows are read by position.
    ''' </summary>
    Private Const SQL_EMPLOYEE_COLUMN As String = _
    " 社員コード, " + _
    " 氏名, " + _
    " フリガナ, " + _
    " 性別, " + _
    " 生年月日, " + _
    " 役職名, " + _
    " 郵便番号, " + _
    " 住所1, " + _
    " 住所2, " + _
    " 所属部課, " + _
    " 退職年月日, " + _
    " 扶養親族数 "

    Private Const SQL_COMPANY_COLUMN As String = _
    " 処理年月 "

#End Region

    Public Sub New()

        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        p_Control()

        ' These tables and DataSets are created only here. Later steps only clear them, so the
        ' same objects are reused on every press of the write button.
        Me.m_dtTatsujinEmployee = New DataTable
        Me.m_dtTatsujinMeisai = New DataTable
        Me.m_dtEmployeeTable = New DataTable
        Me.m_dsKyuyoMeisai = New DataSet
        Me.m_dsSyouyoMeisai = New DataSet

        '//	達人リンクシステム出力用社員データにカラムを追加する
        Dim lngCcnt As Integer
        ' Columns.Add with only a name creates string columns named "0" to "19", so numbers stored
        ' later are held as text.
        For lngCcnt = 0 To TATSUJIN_EMP_CSV.MAX_ELEMENT
            Me.m_dtTatsujinEmployee.Columns.Add(lngCcnt.ToString)
        Next

        '//	達人リンクシステム出力用明細データにカラムを追加する
        For lngCcnt = 0 To TATSUJIN_MEISAI_CSV.MAX_ELEMENT
            Me.m_dtTatsujinMeisai.Columns.Add(lngCcnt.ToString)
        Next

    End Sub

    Private Sub p_Control()
        ' Both buttons share cmd_Click, which tells them apart by the control's Name.
        AddHandler Me.cmd_Write.Click, AddressOf Me.cmd_Click
        AddHandler Me.cmd_Exit.Click, AddressOf Me.cmd_Click
    End Sub

    ''' <summary>
    ''' fncInitCheck returns True on failure, the opposite sense from the two read functions below.
    ''' The order matters: the check fills the paths the reads use, and the company read fills
    ''' txt_Year, which both the display below and the detail file search depend on.
    ''' </summary>
    Private Sub frm_TatsujinLink_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        '//	初期チェック処理
        If fncInitCheck() Then
            Me.m_blnErr = True
            Me.Close()
            Exit Sub
        End If

        '//	新会社管理ファイルを読み込む
        If Not Me.fncReadCSVCompany Then
            Me.m_blnErr = True
            Me.Close()
            Exit Sub
        End If

        '//	社員情報ＣＳＶファイルを読み込む
        If Not fncReadCSVEmployee() Then
            Me.m_blnErr = True
            Me.Close()
            Exit Sub
        End If

        ' txt_Year was set by fncReadCSVCompany, so this conversion only runs after a successful
        ' company read.
        txtWareki.Text = CommonLibrary.fncJpnFormat_Display(txt_Year.Text)

        ' Puts the focus on the write button so it is the first control ready to use.
        Me.ActiveControl = Me.cmd_Write

    End Sub

#Region "クラス初期設定"

    ''' <summary>
    '''クラスの初期処理
    ''' </summary>
    ''' <param>なし</param>
    ''' <returns>なし</returns>
    ''' <remarks></remarks>
    ''' <history>
    ''' 
    ''' </history>
    Private Function fncInitCheck() As Boolean

        '//	会社コードチェック
        If String.IsNullOrEmpty(Common.strCompanyCode) Then
            ' Without a company code the data directory cannot be built, so the check stops here
            ' before reading any config.
            Message.showMessage("ERR0011", Me.Text)
            Return True
        End If

        '//	コンフィグ情報から情報を読み込む
        Try
            '//  新会社管理ファイル更新日時取得用ディレクトリパス
            Me.m_strCompanyDirectory = xmlEdit.ReadConfig("Data_Path")
            '//  社員ファイル更新日時取得用ディレクトリパス
            Me.m_strDataDirectory = Me.m_strCompanyDirectory + Common.strCompanyCode + "\"
            '//  新会社管理ファイル名
            Me.m_strCompanyFile = xmlEdit.ReadConfig("Company_FileName")
            '//  新社員ファイル名
            Me.m_strEmployeeFile = xmlEdit.ReadConfig("Employee_FileName")
            '//  出力先達人リンク社員ファイル名
            Me.m_strTatsujinEmployee = xmlEdit.ReadConfig("Tatsujin_Employee_FileName")
            '//  出力先達人リンク明細ファイル名
            Me.m_strTatsujinMeisai = xmlEdit.ReadConfig("Tatsujin_Meisai_FileName")
        Catch ex As Exception
            '//  読み込みに失敗した場合は、エラーメッセージを表示し、終了する。
            Message.showMessage("ERR0002", Me.Text)
            ' Any exception from ReadConfig ends the check with the same message as a missing
            ' value.
            Return True
        End Try

        '// コンフィグ情報の存在チェック
        If String.IsNullOrEmpty(Me.m_strCompanyDirectory) _
            Or String.IsNullOrEmpty(Me.m_strDataDirectory) _
            Or String.IsNullOrEmpty(Me.m_strCompanyFile) _
            Or String.IsNullOrEmpty(Me.m_strEmployeeFile) _
            Or String.IsNullOrEmpty(Me.m_strTatsujinEmployee) _
            Or String.IsNullOrEmpty(Me.m_strTatsujinMeisai) Then
            ' Every config value must be non-empty. An empty file name would otherwise make the
            ' existence checks below test a directory path instead of a file.
            Message.showMessage("ERR0002", Me.Text)
            Return True
        End If

        '// 新会金管理ディレクトリ存在チェック
        If Not My.Computer.FileSystem.DirectoryExists(Me.m_strCompanyDirectory) Then
            Message.showMessage("ERR0011", Me.Text)
            Return True
        End If

        '// 新会社管理ファイル存在チェック
        If Not My.Computer.FileSystem.FileExists(Me.m_strCompanyDirectory + Me.m_strCompanyFile) Then
            ' The company file sits directly in the Data_Path directory, not in the company's
            ' subdirectory.
            Message.showMessage("ERR0003", Me.Text)
            Return True
        End If
        '// 社員ファイル存在チェック
        If Not My.Computer.FileSystem.FileExists(Me.m_strDataDirectory + Me.m_strEmployeeFile) Then
            ' The employee file sits in the company's own subdirectory.
            Message.showMessage("ERR0015", Me.Text)
            Return True
        End If

        ' False means every check passed and the paths are ready for the reads.
        Return False

    End Function

#End Region

#Region "ボタンクリックイベント"

    ''' <summary>
    '''クリックボタンイベント
    ''' </summary>
    ''' <param>イベント発生クラスの情報</param>
    ''' <param>イベント情報オブジェクト</param>
    ''' <returns>なし</returns>
    ''' <remarks></remarks>
    ''' <history>
    ''' 
    ''' </history>
    Private Sub cmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' The sender is always one of the two buttons wired in p_Control.
        With CType(sender, Control)

            Select Case .Name
                Case Me.cmd_Write.Name
                    '出力対象の明細ファイルがあるかをチェック
                    If Not fncGetMeisaiList() Then
                        ' fncGetMeisaiList has already shown ERR0012 when no detail file exists.
                        Exit Sub
                    End If

                    'ユーザーに保存するディレクトリを選択させる
                    Do While String.IsNullOrEmpty(Me.fbd.SelectedPath)
                        ' The dialog is shown only while no path is selected. After a full run the
                        ' path is cleared, so the next click asks again. A cancel at the INF0002
                        ' prompt keeps the path, so the next click goes straight to that prompt.
                        If Me.fbd.ShowDialog() = System.Windows.Forms.DialogResult.Cancel Then
                            Exit Sub
                        End If
                    Loop

                    '指定されたパスにファイルを出力する
                    Select Case Message.showMessage("INF0002", Me.Text)
                        Case Windows.Forms.DialogResult.OK
                            ' The trailing backslash lets the writers and the delete routine
                            ' append file names directly.
                            Me.m_strUserSelectDir = Me.fbd.SelectedPath + "\"
                            Call subCreateCSVTatsujin()
                            ' m_strUserSelectDir is set only while subCreateCSVTatsujin runs; the
                            ' two CSV writers read it from there.
                            Me.m_strUserSelectDir = String.Empty
                            ' Clearing the path makes the folder dialog appear again on the next
                            ' run.
                            Me.fbd.SelectedPath = String.Empty
                        Case Windows.Forms.DialogResult.Cancel
                            Exit Sub
                    End Select

                Case Me.cmd_Exit.Name
                    Me.Close()

            End Select

        End With

    End Sub

    ''' <summary>
    ''' Splits a postal code by position: characters 0 to 2 and characters 3 to 6. For "1234567" the
    ''' parts are "123" and "4567", and any characters after the seventh are dropped. A code shorter
    ''' than seven characters makes Substring throw, and then both parts become "000" and "0000",
    ''' even if the first Substring had already succeeded.
    ''' </summary>
    Private Sub subGetPostal(ByVal postal_code As String, _
                             ByRef postal_3digit As String, _
                             ByRef postal_4digit As String _
                             )

        postal_3digit = String.Empty
        postal_4digit = String.Empty


        Try
            postal_3digit = postal_code.Substring(0, 3)
            postal_4digit = postal_code.Substring(3, 4)
        Catch ex As Exception
            postal_3digit = "000"
            postal_4digit = "0000"
        End Try

    End Sub
#End Region

#Region "出力対象明細ファイル取得"
    ''' <summary>
    '''出力対象の明細ファイルがあるかをチェックする
    ''' </summary>
    ''' <param>なし</param>
    ''' <returns>True：成功／False：失敗</returns>
    ''' <remarks></remarks>
    ''' <history>
    ''' 
    ''' </history>
    Private Function fncGetMeisaiList() As Boolean

        '//  初期化
        ReDim Me.m_strKyuyoMeisaiList(Me.MAX_MONTH)
        ' ReDim without Preserve empties both lists, so file names from an earlier click do not
        ' survive.
        ReDim Me.m_strSyouyoMeisaiList(Me.MAX_MONTH)

        Dim strFileName As String
        Dim bolIsFile As Boolean = False          '//  1件でも明細ファイルが見つかればtrueにする。

        ' Separate counters pack each list on its own. If salary files exist only for months 4 and
        ' 5, they go into slots 0 and 1, so a slot index is not a month number.
        Dim lngKyuyoCnt As Integer = 0
        Dim lngSyouyoCnt As Integer = 0

        Dim cnt As Integer
        For cnt = 1 To Me.MAX_MONTH
            ' The file name comes from GetCSVFileName for the year in txt_Year and month cnt, and
            ' is checked inside the data directory.
            strFileName = CommonLibrary.GetCSVFileName(CSV_KIND.KYUYO, Me.txt_Year.Text, cnt)
            '//  ファイル存在チェック
            If My.Computer.FileSystem.FileExists(Me.m_strDataDirectory + strFileName) Then
                bolIsFile = True
                Me.m_strKyuyoMeisaiList(lngKyuyoCnt) = strFileName
                lngKyuyoCnt += 1
            End If

            '//賞与明細ファイル存在チェック
            strFileName = CommonLibrary.GetCSVFileName(CSV_KIND.SYOUYO, Me.txt_Year.Text, cnt)
            '//  ファイル存在チェック
            If My.Computer.FileSystem.FileExists(Me.m_strDataDirectory + strFileName) Then
                bolIsFile = True
                Me.m_strSyouyoMeisaiList(lngSyouyoCnt) = strFileName
                lngSyouyoCnt += 1
            End If

        Next

        '//	明細ファイルが1件もなかった場合エラー終了
        If bolIsFile = False Then
            ' Reached only when no salary and no bonus file exists. A year that has only bonus
            ' files still passes.
            Message.showMessage("ERR0012", Me.Text)
            Return False
        End If

        Return True

    End Function

    ''' <summary>
    '''配列の現在の要素数を取得する
    ''' </summary>
    ''' <param>チェックする配列</param>
    ''' <returns>配列の要素の数</returns>
    ''' <remarks></remarks>
    ''' <history>
    ''' 
    ''' </history>
    Private Function fncGetMeisaiListCount(ByVal list() As String) As Integer

        ' Counts names up to the first empty slot. Because the lists are packed from slot 0 and
        ' slot 12 always stays empty, the index never passes the array's upper bound.
        Dim cnt As Integer = 0
        Do While Not String.IsNullOrEmpty(list(cnt))
            cnt += 1
        Loop

        Return cnt


    End Function
#End Region

#Region "達人リンクシステム出力用データ作成"
    ''' <summary>
    '''達人リンクシステム出力用CSVファイルを作成する
    ''' </summary>
    ''' <param>なし</param>
    ''' <returns>なし</returns>
    ''' <remarks></remarks>
    ''' <history>
    ''' 
    ''' </history>
    Private Sub subCreateCSVTatsujin()

        '//	達人リンクデータを作成し戻り値で処理を分岐する
        '//	達人リンク用社員データ作成
        '// 明細データ
        If Not fncDoReadCSVMeisai() Then
            ' Reading the detail files first means a read failure stops before the output tables
            ' are cleared or any output file is deleted.
            Message.showMessage("ERR0017", Me.Text)
            Exit Sub
        End If

        '// テーブルがNULLでない場合、テーブル初期化
        If Me.m_dtTatsujinEmployee IsNot Nothing Then Me.m_dtTatsujinEmployee.Rows.Clear()
        '// テーブルがNULLでない場合、テーブル初期化
        If Me.m_dtTatsujinMeisai IsNot Nothing Then Me.m_dtTatsujinMeisai.Rows.Clear()

        '//	達人リンク社員データを用意する
        If Not fncSetTatsujinEmployee() Then
            ' Employee rows are built before detail rows. Each builder returns False on any
            ' exception and leaves the rows it had already added.
            Message.showMessage("ERR0013", Me.Text)
            Exit Sub
        End If

        '//	達人リンク明細データを用意する
        If Not fncDoSetTatsujinMeisai() Then
            ' This branch also covers the exception thrown when an amount's text is longer than
            ' nine characters.
            Message.showMessage("ERR0013", Me.Text)
            Exit Sub
        End If

        '//  作業ファイル群を削除する
        Call fncDeleteCSVTatsujin()

        '//	達人リンクシステム出力用CSVファイルを作成する(社員)
        If Not Me.fncCreateCSVTatsujinEmployee Or Not Me.fncCreateCSVTatsujinMeisai() Then
            '//  失敗した場合は、ファイルを削除し、エラーメッセージを表示し終了する。
            Call fncDeleteCSVTatsujin()
            ' Reached when either write fails. Or evaluates both sides, so the detail writer has
            ' run as well, and the delete just before this removed whichever file exists.
            Message.showMessage("ERR0013", Me.Text)
            Exit Sub
        End If

        ' Shown only after both files were written.
        MsgBox("処理が完了しました。", MsgBoxStyle.Information, Me.Text)

    End Sub

#Region "達人リンクシステム用社員データテーブル作成"
    ''' <summary>
    ''' Builds one output row per employee row, in the same order. It cuts text fields to fixed LenB
    ''' limits, maps the gender and the retirement state, splits the postal code, and fills the
    ''' unused columns with zeros or blanks. Any exception, such as a non-numeric employee code
    ''' reaching CInt, returns False.
    ''' </summary>
    Private Function fncSetTatsujinEmployee() As Boolean

        Dim empCnt As Integer
        Dim RowCnt As Integer
        Dim postal_3digit As String
        Dim postal_4digit As String

        Try

            postal_3digit = ""
            postal_4digit = ""

            '//  達人リンク用社員データを作成する
            For empCnt = 0 To Me.m_dtEmployeeTable.Rows.Count - 1

                ' Rows are addressed by empCnt, so the table must be empty on entry;
                ' subCreateCSVTatsujin clears it first.
                Me.m_dtTatsujinEmployee.Rows.Add(Me.m_dtTatsujinEmployee.NewRow)

                '// 性別編集
                If Me.m_dtEmployeeTable.Rows(empCnt).Item(EMPLOYEE_CSV.GENDER).ToString = CStr(GENDER_KIND.MALE) Then
                    ' Any value other than the two constants, a blank one too, leaves the gender empty.
                    Me.m_dtTatsujinEmployee.Rows(empCnt).Item(TATSUJIN_EMP_CSV.GENDER) = "男性"
                ElseIf Me.m_dtEmployeeTable.Rows(empCnt).Item(EMPLOYEE_CSV.GENDER).ToString = CStr(GENDER_KIND.FEMALE) Then
                    Me.m_dtTatsujinEmployee.Rows(empCnt).Item(TATSUJIN_EMP_CSV.GENDER) = "女性"
                Else
                    Me.m_dtTatsujinEmployee.Rows(empCnt).Item(TATSUJIN_EMP_CSV.GENDER) = String.Empty
                End If

                '// 在職・退職判定編集
                If String.IsNullOrEmpty(Me.m_dtEmployeeTable.Rows(empCnt).Item(EMPLOYEE_CSV.TAISYOKU_DATE).ToString) Then
                    '在職
                    Me.m_dtTatsujinEmployee.Rows(empCnt).Item(TATSUJIN_EMP_CSV.GENKYOU) = "在職"
                Else
                    '退職
                    Me.m_dtTatsujinEmployee.Rows(empCnt).Item(TATSUJIN_EMP_CSV.GENKYOU) = "退職"
                End If

                '郵便番号から３ケタ、４ケタを取得
                subGetPostal(Me.m_dtEmployeeTable.Rows(empCnt).Item(EMPLOYEE_CSV.POSTAL).ToString, postal_3digit, postal_4digit)

                ' subGetPostal catches its own errors, so both parts are always set, three and
                ' four characters long.
                Me.m_dtTatsujinEmployee.Rows(empCnt).Item(TATSUJIN_EMP_CSV.POSTAL1) = postal_3digit.ToString
                Me.m_dtTatsujinEmployee.Rows(empCnt).Item(TATSUJIN_EMP_CSV.POSTAL2) = postal_4digit.ToString

                ' A field whose LenB length is over the limit goes through fncConsecutiveCutting
                ' with start 0 and the limit; otherwise it is copied as it is. The fields below
                ' follow the same rule with their own limits: code 10, furigana 16, name 16, both
                ' dates 8, address 2 30, department 30, rank 20.
                If 40 < LenB(Me.m_dtEmployeeTable.Rows(empCnt).Item(EMPLOYEE_CSV.ADDRESS1).ToString) Then
                    Me.m_dtTatsujinEmployee.Rows(empCnt).Item(TATSUJIN_EMP_CSV.ADDRESS1) _
                     = CommonLibrary.fncConsecutiveCutting(Me.m_dtEmployeeTable.Rows(empCnt).Item(EMPLOYEE_CSV.ADDRESS1).ToString, 0, 40)
                Else
                    Me.m_dtTatsujinEmployee.Rows(empCnt).Item(TATSUJIN_EMP_CSV.ADDRESS1) = Me.m_dtEmployeeTable.Rows(empCnt).Item(EMPLOYEE_CSV.ADDRESS1).ToString
                End If

                ' A code within the limit is parsed with CInt and padded to at least four digits:
                ' "12" becomes "0012", while "12345" stays "12345". A blank or non-numeric code
                ' throws and fails the whole build. A code over the limit is only cut, not parsed
                ' or padded.
                If 10 < LenB(Me.m_dtEmployeeTable.Rows(empCnt).Item(EMPLOYEE_CSV.CODE).ToString) Then
                    Me.m_dtTatsujinEmployee.Rows(empCnt).Item(TATSUJIN_EMP_CSV.EMPLOYEE_CODE) _
                         = CommonLibrary.fncConsecutiveCutting(Me.m_dtEmployeeTable.Rows(empCnt).Item(EMPLOYEE_CSV.CODE).ToString, 0, 10)

                Else
                    Me.m_dtTatsujinEmployee.Rows(empCnt).Item(TATSUJIN_EMP_CSV.EMPLOYEE_CODE) _
                    = String.Format("{0:0000}", CInt(Me.m_dtEmployeeTable.Rows(empCnt).Item(EMPLOYEE_CSV.CODE).ToString))

                End If

                If 16 < LenB(Me.m_dtEmployeeTable.Rows(empCnt).Item(EMPLOYEE_CSV.FURIGANA).ToString) Then
                    Me.m_dtTatsujinEmployee.Rows(empCnt).Item(TATSUJIN_EMP_CSV.FURIGANA) _
                    = CommonLibrary.fncConsecutiveCutting(Me.m_dtEmployeeTable.Rows(empCnt).Item(EMPLOYEE_CSV.FURIGANA).ToString, 0, 16)
                Else

                    Me.m_dtTatsujinEmployee.Rows(empCnt).Item(TATSUJIN_EMP_CSV.FURIGANA) = Me.m_dtEmployeeTable.Rows(empCnt).Item(EMPLOYEE_CSV.FURIGANA).ToString

                End If

                If 16 < LenB(Me.m_dtEmployeeTable.Rows(empCnt).Item(EMPLOYEE_CSV.NAME).ToString) Then
                    Me.m_dtTatsujinEmployee.Rows(empCnt).Item(TATSUJIN_EMP_CSV.NAME) _
                    = CommonLibrary.fncConsecutiveCutting(Me.m_dtEmployeeTable.Rows(empCnt).Item(EMPLOYEE_CSV.NAME).ToString, 0, 16)
                Else
                    Me.m_dtTatsujinEmployee.Rows(empCnt).Item(TATSUJIN_EMP_CSV.NAME) = Me.m_dtEmployeeTable.Rows(empCnt).Item(EMPLOYEE_CSV.NAME).ToString
                End If

                ' Birthday and retirement date are each kept to at most 8 by the same rule. A
                ' blank retirement date stays blank, which matches the 在職 state set above.
                If 8 < LenB(Me.m_dtEmployeeTable.Rows(empCnt).Item(EMPLOYEE_CSV.BIRTHDAY).ToString) Then
                    Me.m_dtTatsujinEmployee.Rows(empCnt).Item(TATSUJIN_EMP_CSV.BIRTHDAY) _
                     = CommonLibrary.fncConsecutiveCutting(Me.m_dtEmployeeTable.Rows(empCnt).Item(EMPLOYEE_CSV.BIRTHDAY).ToString, 0, 8)
                Else
                    Me.m_dtTatsujinEmployee.Rows(empCnt).Item(TATSUJIN_EMP_CSV.BIRTHDAY) = Me.m_dtEmployeeTable.Rows(empCnt).Item(EMPLOYEE_CSV.BIRTHDAY).ToString
                End If

                If 8 < LenB(Me.m_dtEmployeeTable.Rows(empCnt).Item(EMPLOYEE_CSV.TAISYOKU_DATE).ToString) Then
                    Me.m_dtTatsujinEmployee.Rows(empCnt).Item(TATSUJIN_EMP_CSV.TAISYOKU_DATE) _
                     = CommonLibrary.fncConsecutiveCutting(Me.m_dtEmployeeTable.Rows(empCnt).Item(EMPLOYEE_CSV.TAISYOKU_DATE).ToString, 0, 8)
                Else
                    Me.m_dtTatsujinEmployee.Rows(empCnt).Item(TATSUJIN_EMP_CSV.TAISYOKU_DATE) = Me.m_dtEmployeeTable.Rows(empCnt).Item(EMPLOYEE_CSV.TAISYOKU_DATE).ToString
                End If

                If 30 < LenB(Me.m_dtEmployeeTable.Rows(empCnt).Item(EMPLOYEE_CSV.ADDRESS2).ToString) Then
                    Me.m_dtTatsujinEmployee.Rows(empCnt).Item(TATSUJIN_EMP_CSV.ADDRESS2) _
                         = CommonLibrary.fncConsecutiveCutting(Me.m_dtEmployeeTable.Rows(empCnt).Item(EMPLOYEE_CSV.ADDRESS2).ToString, 0, 30)
                Else
                    Me.m_dtTatsujinEmployee.Rows(empCnt).Item(TATSUJIN_EMP_CSV.ADDRESS2) = Me.m_dtEmployeeTable.Rows(empCnt).Item(EMPLOYEE_CSV.ADDRESS2).ToString
                End If

                If 30 < LenB(Me.m_dtEmployeeTable.Rows(empCnt).Item(EMPLOYEE_CSV.SYOZOKU).ToString) Then
                    Me.m_dtTatsujinEmployee.Rows(empCnt).Item(TATSUJIN_EMP_CSV.SYOZOKU) _
                      = CommonLibrary.fncConsecutiveCutting(Me.m_dtEmployeeTable.Rows(empCnt).Item(EMPLOYEE_CSV.SYOZOKU).ToString, 0, 30)
                Else
                    Me.m_dtTatsujinEmployee.Rows(empCnt).Item(TATSUJIN_EMP_CSV.SYOZOKU) = Me.m_dtEmployeeTable.Rows(empCnt).Item(EMPLOYEE_CSV.SYOZOKU).ToString
                End If
                If 20 < LenB(Me.m_dtEmployeeTable.Rows(empCnt).Item(EMPLOYEE_CSV.RANK).ToString) Then

                    Me.m_dtTatsujinEmployee.Rows(empCnt).Item(TATSUJIN_EMP_CSV.RANK) _
                       = CommonLibrary.fncConsecutiveCutting(Me.m_dtEmployeeTable.Rows(empCnt).Item(EMPLOYEE_CSV.RANK).ToString, 0, 20)
                Else

                    Me.m_dtTatsujinEmployee.Rows(empCnt).Item(TATSUJIN_EMP_CSV.RANK) = Me.m_dtEmployeeTable.Rows(empCnt).Item(EMPLOYEE_CSV.RANK).ToString
                End If

                '// 達人リンク出力不要項目空白化処理
                '// その他数字０
                Me.m_dtTatsujinEmployee.Rows(empCnt).Item(TATSUJIN_EMP_CSV.SYOZOKU_CODE) = String.Format("{0:0000000000}", 0)
                ' Output columns with no source are filled here: the department code with ten
                ' zeros just above, the payment number with six zeros, and the remaining five
                ' unused columns with blanks.
                Me.m_dtTatsujinEmployee.Rows(empCnt).Item(TATSUJIN_EMP_CSV.NOUFU_NO) = String.Format("{0:000000}", 0)

                Me.m_dtTatsujinEmployee.Rows(empCnt).Item(TATSUJIN_EMP_CSV.SETAINUSI) = String.Empty
                Me.m_dtTatsujinEmployee.Rows(empCnt).Item(TATSUJIN_EMP_CSV.ZOKUGARA) = String.Empty
                Me.m_dtTatsujinEmployee.Rows(empCnt).Item(TATSUJIN_EMP_CSV.HOUJIN_RANK) = String.Empty
                Me.m_dtTatsujinEmployee.Rows(empCnt).Item(TATSUJIN_EMP_CSV.NYUSYA_DATE) = String.Empty
                Me.m_dtTatsujinEmployee.Rows(empCnt).Item(TATSUJIN_EMP_CSV.NOUFUSAKI) = String.Empty


            Next

        Catch ex As Exception
            ' The rows added so far stay in the table until the next run clears it.
            Return False
        End Try

        Return True

    End Function

#End Region

#Region "達人リンクシステム明細データテーブル作成"
    ''' <summary>
    ''' Walks the employees in m_dtEmployeeTable order. For each one it appends the salary rows and
    ''' then the bonus rows through one shared ByRef counter, so detail rows are grouped by
    ''' employee. For example, an employee found in two salary files and one bonus file takes rows 0
    ''' to 2, and the next employee starts at row 3. A detail row whose code has no matching
    ''' employee row is never output.
    ''' </summary>
    Private Function fncDoSetTatsujinMeisai() As Boolean
        Dim writeDtCnt As Integer = 0

        Try

            For EmpCnt As Integer = 0 To Me.m_dtEmployeeTable.Rows.Count - 1
                '//  達人リンク用給与データを作成する
                Me.subOnSetTatsujinMeisai(CSV_KIND.KYUYO, EmpCnt, writeDtCnt)
                Me.subOnSetTatsujinMeisai(CSV_KIND.SYOUYO, EmpCnt, writeDtCnt)
            Next

        Catch ex As Exception
            ' An exception from any row ends the whole loop, including the nine-character overflow
            ' thrown by subSetTatsujinMeisaiRow.
            Return False
        End Try


        Return True

    End Function

    ''' <summary>
    ''' Searches each table of the salary or bonus DataSet for the employee's code and, for each
    ''' table that has a match, adds one output row and fills it. The table was cleared before the
    ''' build and writeRow rises once per add, so after each add writeRow equals the index of the
    ''' new row.
    ''' </summary>
    Private Sub subOnSetTatsujinMeisai(ByVal kind As CSV_KIND, _
                                       ByVal intEmp_Cnt As Integer, _
                                       ByRef writeRow As Integer)

        Dim drTemp() As DataRow
        Dim ds As DataSet = Nothing

        Select Case kind
            Case CSV_KIND.KYUYO
                ds = Me.m_dsKyuyoMeisai
            Case CSV_KIND.SYOUYO
                ds = Me.m_dsSyouyoMeisai
        End Select

        For meisaiCnt As Integer = 0 To ds.Tables.Count - 1
            ' Column 0 is EMPLOYEE_CSV.CODE. Its value is quoted as a literal with single quotes
            ' doubled, so a quote inside a code cannot break the filter expression.
            drTemp = ds.Tables(meisaiCnt).Select("社員コード = " & "'" & Me.m_dtEmployeeTable.Rows(intEmp_Cnt).Item(0).ToString.Replace("'", "''") & "'")

            If Not drTemp Is Nothing And drTemp.Length <> 0 Then
                '//  明細が取れた場合設定処理を行う
                Me.m_dtTatsujinMeisai.Rows.Add(Me.m_dtTatsujinMeisai.NewRow)
                ' meisaiCnt is the table's position in the DataSet, which follows the packed file
                ' list; the MONTH column takes the month from that file's name. Only the first row
                ' with the employee's code is used; further rows with the same code in one file are
                ' ignored.
                Me.subSetTatsujinMeisaiRow(drTemp(0), writeRow, meisaiCnt, kind)
                writeRow += 1
            End If
        Next

    End Sub

    ''' <summary>
    ''' Fills the output row at writeRow from one detail row. Text fields are cut like the employee
    ''' fields, but by character Length instead of LenB. The three amounts go through
    ''' CommonLibrary.ToDecimal, and if any stored amount's text is longer than nine characters, the
    ''' prepared exception is thrown; fncDoSetTatsujinMeisai turns that into False.
    ''' </summary>
    Private Sub subSetTatsujinMeisaiRow(ByVal drKyuyo As DataRow, ByVal writeRow As Integer, ByVal meisaiCnt As Integer, ByVal kind As CSV_KIND)

        ' One exception object serves all three overflow checks below.
        Dim ex As New Exception("データ設定失敗")

        '// 明細回数
        Dim strFileName As String = If(kind = CSV_KIND.KYUYO, Me.m_strKyuyoMeisaiList(meisaiCnt), Me.m_strSyouyoMeisaiList(meisaiCnt))
        ' The month is the two characters at zero-based positions 7 and 8 of the file name from
        ' GetCSVFileName, converted with CInt. A shorter name, or non-digits at those positions,
        ' throws and fails the build.
        Me.m_dtTatsujinMeisai.Rows(writeRow).Item(TATSUJIN_MEISAI_CSV.MONTH) = CInt(strFileName.Substring(7, 2))


        '///　その他空白設定項目
        '// 所属コード
        Me.m_dtTatsujinMeisai.Rows(writeRow).Item(TATSUJIN_MEISAI_CSV.SYOZOKU_CODE) = String.Format("{0:0000000000}", 0)

        ' The payment kind is 1 for a salary row and 2 for a bonus row.
        Select Case kind
            Case CSV_KIND.KYUYO
                '// 支給区分
                Me.m_dtTatsujinMeisai.Rows(writeRow).Item(TATSUJIN_MEISAI_CSV.KIND) = 1
            Case CSV_KIND.SYOUYO
                '// 支給区分(賞与)
                Me.m_dtTatsujinMeisai.Rows(writeRow).Item(TATSUJIN_MEISAI_CSV.KIND) = 2
        End Select

        '// 社員コード
        If 10 < drKyuyo(MEISAI_CSV.CODE).ToString.Length Then
            ' Unlike the employee code, a code cut here is still parsed with CInt and padded to
            ' four digits, so a non-numeric code throws on either branch.
            Me.m_dtTatsujinMeisai.Rows(writeRow).Item(TATSUJIN_MEISAI_CSV.CODE) _
                = String.Format("{0:0000}", CInt(CommonLibrary.fncConsecutiveCutting(drKyuyo(MEISAI_CSV.CODE).ToString, 0, 10)))

        Else
            Me.m_dtTatsujinMeisai.Rows(writeRow).Item(TATSUJIN_MEISAI_CSV.CODE) _
            = String.Format("{0:0000}", CInt(drKyuyo(MEISAI_CSV.CODE).ToString))

        End If

        '// 所属
        If 2 < drKyuyo(MEISAI_CSV.SYOZOKU).ToString.Length Then
            ' A value longer than two characters goes through fncConsecutiveCutting with 0 and 16;
            ' a value of two characters or fewer is copied.
            Me.m_dtTatsujinMeisai.Rows(writeRow).Item(TATSUJIN_MEISAI_CSV.SYOZOKU) _
                = CommonLibrary.fncConsecutiveCutting(drKyuyo(MEISAI_CSV.SYOZOKU).ToString, 0, 16)
        Else
            Me.m_dtTatsujinMeisai.Rows(writeRow).Item(TATSUJIN_MEISAI_CSV.SYOZOKU) = drKyuyo(MEISAI_CSV.SYOZOKU).ToString
        End If

        '// 扶養親族数
        If 2 < drKyuyo(MEISAI_CSV.FUYOU).ToString.Length Then
            ' A dependents count longer than two characters is cut to two before conversion.
            Me.m_dtTatsujinMeisai.Rows(writeRow).Item(TATSUJIN_MEISAI_CSV.FUYOU_SINZOKU) _
                = CommonLibrary.ToDecimal(CommonLibrary.fncConsecutiveCutting(drKyuyo(MEISAI_CSV.FUYOU).ToString, 0, 2))
        Else
            Me.m_dtTatsujinMeisai.Rows(writeRow).Item(TATSUJIN_MEISAI_CSV.FUYOU_SINZOKU) = CommonLibrary.ToDecimal(drKyuyo(MEISAI_CSV.FUYOU).ToString)
        End If

        '// 氏名
        If 40 < drKyuyo(MEISAI_CSV.NAME).ToString.Length Then
            Me.m_dtTatsujinMeisai.Rows(writeRow).Item(TATSUJIN_MEISAI_CSV.NAME) _
                = CommonLibrary.fncConsecutiveCutting(drKyuyo(MEISAI_CSV.NAME).ToString, 0, 40)
        Else
            Me.m_dtTatsujinMeisai.Rows(writeRow).Item(TATSUJIN_MEISAI_CSV.NAME) = drKyuyo(MEISAI_CSV.NAME).ToString
        End If

        '// 所得税編集
        Me.m_dtTatsujinMeisai.Rows(writeRow).Item(TATSUJIN_MEISAI_CSV.SYOTOKUZEI) _
             = CommonLibrary.ToDecimal(drKyuyo(MEISAI_CSV.SYOTOKU).ToString)
        ' The columns are strings, so this check measures the text of the stored amount: 123456789
        ' has nine characters and passes, while 1234567890 has ten and throws. The check runs
        ' after the assignment, so the row already holds the value when the exception leaves.
        If 9 < Me.m_dtTatsujinMeisai.Rows(writeRow).Item(TATSUJIN_MEISAI_CSV.SYOTOKUZEI).ToString.Length Then
            Throw ex
        End If

        '// 社会保険料計編集
        Me.m_dtTatsujinMeisai.Rows(writeRow).Item(TATSUJIN_MEISAI_CSV.SYAKAI_KOUJYO) _
             = CommonLibrary.ToDecimal(drKyuyo(MEISAI_CSV.KENKO).ToString) + _
               CommonLibrary.ToDecimal(drKyuyo(MEISAI_CSV.KOUSEI).ToString) + _
               CommonLibrary.ToDecimal(drKyuyo(MEISAI_CSV.KOYOU).ToString)

        ' The social insurance total is health plus pension plus employment insurance, for example
        ' 10000 + 18000 + 600 = 28600. The nine-character limit applies to that sum.
        If 9 < Me.m_dtTatsujinMeisai.Rows(writeRow).Item(TATSUJIN_MEISAI_CSV.SYAKAI_KOUJYO).ToString.Length Then
            Throw ex
        End If

        '// 支給額
        Me.m_dtTatsujinMeisai.Rows(writeRow).Item(TATSUJIN_MEISAI_CSV.TOTAL_PAYMENT) _
            = CommonLibrary.ToDecimal(drKyuyo(MEISAI_CSV.TOTAL_PAYMENT).ToString)
        ' The total payment comes from 総支給額 and gets the same nine-character check.
        If 9 < Me.m_dtTatsujinMeisai.Rows(writeRow).Item(TATSUJIN_MEISAI_CSV.TOTAL_PAYMENT).ToString.Length Then
            Throw ex
        End If

    End Sub
#End Region

#Region "達人リンクシステム用CSVファイル作成"

    ''' <summary>
    '''達人リンクシステム出力用CSVファイル(社員データ)を作成する
    ''' </summary>
    ''' <param>なし</param>
    ''' <returns>True：成功／False：失敗</returns>
    ''' <remarks></remarks>
    ''' <history>
    ''' 
    ''' </history>
    Private Function fncCreateCSVTatsujinEmployee() As Boolean

        'CSV出力

        Dim objCsv As New Library.csvReader(Me.m_strUserSelectDir)
        ' Writes m_dtTatsujinEmployee under its configured name into the chosen folder. Any
        ' exception from Write returns False.
        Try

            objCsv.Write(Me.m_strTatsujinEmployee, Me.m_dtTatsujinEmployee, "")

        Catch ex As Exception
            Return False
        End Try


        Return True

    End Function

    ''' <summary>
    '''達人リンクシステム出力用CSVファイル(明細データ)を作成する
    ''' </summary>
    ''' <param>なし</param>
    ''' <returns>True：成功／False：失敗</returns>
    ''' <remarks></remarks>
    ''' <history>
    ''' 
    ''' </history>
    Private Function fncCreateCSVTatsujinMeisai() As Boolean

        'CSV出力

        Dim objCsv As New Library.csvReader(Me.m_strUserSelectDir)
        Try

            objCsv.Write(Me.m_strTatsujinMeisai, Me.m_dtTatsujinMeisai, "")

        Catch ex As Exception
            Return False
        End Try


        Return True

    End Function

    ''' <summary>
    '''一時作成ファイルを削除する
    ''' </summary>
    ''' <param>なし</param>
    ''' <returns>True：成功／False：失敗</returns>
    ''' <remarks></remarks>
    ''' <history>
    ''' 
    ''' </history>
    Private Function fncDeleteCSVTatsujin() As Boolean


        Try

            ' Both files are in the folder the user chose. Failures are caught and reported only
            ' through the return value.
            If My.Computer.FileSystem.FileExists(Me.m_strUserSelectDir + Me.m_strTatsujinEmployee) Then
                My.Computer.FileSystem.DeleteFile(Me.m_strUserSelectDir + Me.m_strTatsujinEmployee)
            End If

            If My.Computer.FileSystem.FileExists(Me.m_strUserSelectDir + Me.m_strTatsujinMeisai) Then
                My.Computer.FileSystem.DeleteFile(Me.m_strUserSelectDir + Me.m_strTatsujinMeisai)
            End If

        Catch ex As Exception
            Return False
        End Try


        Return True

    End Function
#End Region

#Region "達人リンクシステム用CSVファイル読み込み"

    ''' <summary>
    '''給与システム会社管理ファイルを読み込む
    ''' </summary>
    ''' <param>なし</param>
    ''' <returns>True：成功／False：失敗</returns>
    ''' <remarks></remarks>
    ''' <history>
    ''' 
    ''' </history>
    Private Function fncReadCSVCompany() As Boolean

        Dim dt As DataTable = New DataTable
        '選択された事業所コードに対応している会社マスタ明細データをテーブルに格納する
        Using objCsv As New csvReader(Me.m_strCompanyDirectory)
            ' The reader is opened before csvRead runs, and the query then reads TEMP.csv in the
            ' same directory.
            objCsv.Open()
            Try
                ' csvRead is given the company file and its directory. The Finally block calls
                ' TempDelete whether the query succeeds or throws.
                TempCreate.csvRead(Me.m_strCompanyDirectory + Me.m_strCompanyFile, Me.m_strCompanyDirectory)
                ' The company code is quoted with single quotes doubled, so a quote in the code
                ' cannot break the query.
                dt = objCsv.ExecuteReader("SELECT  処理年月  FROM TEMP.csv  WHERE 事業所コード = " & "'" & Common.strCompanyCode.Replace("'", "''") & "'")

                ' If no row matches, Rows(0) throws, which returns False and makes the load close
                ' the form.
                Dim strDATE As String = dt.Rows(0).Item(0)

                ' Only the first four characters of 処理年月 become the year. A value shorter than
                ' four characters throws and returns False.
                txt_Year.Text = strDATE.Substring(0, 4)

            Catch ex As Exception
                Return False
            Finally
                'すべてのCSVファイルを消去
                TempCreate.TempDelete()
            End Try
        End Using

        Return True
    End Function

    ''' <summary>
    '''給与システム社員情報ファイルを読み込む
    ''' </summary>
    ''' <param>なし</param>
    ''' <returns>True：成功／False：失敗</returns>
    ''' <remarks></remarks>
    ''' <history>
    ''' 
    ''' </history>
    Private Function fncReadCSVEmployee() As Boolean

        '//  行操作をするテーブルがある場合は、事前に初期化
        If Me.m_dtEmployeeTable IsNot Nothing Then Me.m_dtEmployeeTable.Clear()

        Using objCsv As New csvReader(Me.m_strDataDirectory)
            objCsv.Open()
            Try
                TempCreate.csvRead(Me.m_strDataDirectory + Me.m_strEmployeeFile, Me.m_strDataDirectory)
                ' The returned table replaces m_dtEmployeeTable. Its rows are sorted by 社員コード and
                ' its columns follow SQL_EMPLOYEE_COLUMN, so the EMPLOYEE_CSV positions apply.
                Me.m_dtEmployeeTable = objCsv.ExecuteReader( _
                                                                "SELECT " + SQL_EMPLOYEE_COLUMN + _
                                                                " FROM TEMP.csv " + _
                                                                " ORDER BY 社員コード ASC " _
                                                                )

            Catch ex As Exception
                ' Returning False makes the load close the form. Because the table was cleared
                ' above, no employee rows from an earlier read remain.
                Return False
            Finally
                'すべてのCSVファイルを消去
                TempCreate.TempDelete()
            End Try
        End Using

        Return True
    End Function

#End Region

#Region "達人リンクシステム用CSVファイル読み込み(明細関係)"
    ''' <summary>
    ''' Loads every listed salary file and then every bonus file, one DataTable each. Any failure in
    ''' fncOnReadCSVMeisai returns False, and the tables added before it stay in the DataSets until
    ''' the next run clears them.
    ''' </summary>
    Private Function fncDoReadCSVMeisai() As Boolean

        ' Each count minus one is the last filled slot. With no files of a kind the value is -1,
        ' so that loop adds nothing; a year with only salary files gives an empty bonus DataSet.
        Dim intMeisaiMaxK As Integer = Me.fncGetMeisaiListCount(Me.m_strKyuyoMeisaiList) - 1
        Dim intMeisaiMaxS As Integer = Me.fncGetMeisaiListCount(Me.m_strSyouyoMeisaiList) - 1

        Try
            '// 給与データを取得する(全データ)
            If Me.m_dsKyuyoMeisai IsNot Nothing Then Me.m_dsKyuyoMeisai.Tables.Clear()

            ' Table i holds the file at list index i; subSetTatsujinMeisaiRow relies on this for
            ' the MONTH value.
            For MeisaiCntK As Integer = 0 To intMeisaiMaxK
                Me.m_dsKyuyoMeisai.Tables.Add(Me.fncOnReadCSVMeisai(Me.m_strKyuyoMeisaiList(MeisaiCntK), CSV_KIND.KYUYO))
            Next

            '// 賞与データを取得する
            If Me.m_dsSyouyoMeisai IsNot Nothing Then Me.m_dsSyouyoMeisai.Tables.Clear()
            For MeisaiCntS As Integer = 0 To intMeisaiMaxS
                Me.m_dsSyouyoMeisai.Tables.Add(Me.fncOnReadCSVMeisai(Me.m_strSyouyoMeisaiList(MeisaiCntS), CSV_KIND.SYOUYO))
            Next


        Catch ex As Exception
            Return False
        End Try

        Return True

    End Function

    ''' <summary>
    ''' Reads one detail file through TEMP.csv in the data directory and returns its nine columns
    ''' sorted by 社員コード. Every error, including an unknown kind, is rethrown as a new exception with
    ''' the message 明細読込失敗.
    ''' </summary>
    Private Function fncOnReadCSVMeisai(ByVal filePath As String, ByVal kind As CSV_KIND) As DataTable

        Using objCsv As New csvReader(Me.m_strDataDirectory)
            objCsv.Open()
            Try
                TempCreate.csvRead(Me.m_strDataDirectory + filePath, Me.m_strDataDirectory)

                Dim sql As String = "SELECT "

                Select Case kind
                    Case CSV_KIND.KYUYO
                        sql += SQL_KYUYO_COLUMN
                    Case CSV_KIND.SYOUYO
                        sql += SQL_SYOUYO_COLUMN
                    Case Else
                        Throw New Exception("引数不正値")
                End Select

                sql += " FROM TEMP.csv  ORDER BY 社員コード ASC"

                ' Returning from inside Try still runs the Finally block, so the temporary file is
                ' removed before the table reaches the caller.
                Return objCsv.ExecuteReader(sql)

            Catch ex As Exception
                Throw New Exception("明細読込失敗")
            Finally
                TempCreate.TempDelete()
            End Try
        End Using

    End Function
#End Region

#End Region


End Class
