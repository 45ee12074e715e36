' Builds a twelve-month summary of gross pay and head counts, split by the 労災保険区分 and 雇用保険区分
' columns plus a 64-or-over group, and prints or previews it through the report class
' Report.rep_TinginSyuukei. On load the form reads folder settings, finds the company's 処理年月 in
' the office CSV and presets the picker to April of that year. It then keeps an OLE DB text
' connection open on the company folder. A Print or Preview click runs fc_MainSyori: p_Get_Kyuyo
' loads each existing K_yyyy_mm.csv and S_yyyy_mm.csv for the twelve months from the picked month,
' the totals go into row-indexed field arrays, and fc_CreateWorkTable turns those arrays into
' report rows. Salary months fill the first rows, then come one empty row, the bonus rows and a
' final empty row; the file counts that size all this accumulate until p_Initialize resets them.
Option Explicit On

Imports System.IO
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Data.OleDb
Imports System.Data.Odbc

Public Class frm_TinginSyuukei

    ''' <summary>
    ''' One DataTable per salary month that was found, packed from index 0 in month order with
    ''' missing months skipped, so index i lines up with Csv_FileName(i) and with row i of the
    ''' totals arrays.
    ''' </summary>
    Dim Kyuyo_table() As DataTable
    ''' <summary>
    ''' Report rows built by fc_CreateWorkTable; filled just before each print or preview, then
    ''' cleared and released right after the output.
    ''' </summary>
    Dim Work_Table As New DataTable

    ''' <summary>
    ''' Bonus counterpart of Kyuyo_table, packed the same way and lined up with Syouyo_FileName.
    ''' </summary>
    Dim Syouyo_Table() As DataTable
    ''' <summary>
    ''' Highest row index of the summary. The totals arrays get Gyo_MaxRowCount + 1 entries, and
    ''' after a successful fc_MainSyori the entry at this index is always an empty row.
    ''' </summary>
    Dim Gyo_MaxRowCount As Integer = 0             '行数設定
    ''' <summary>
    ''' Shared Jet text connection. Load first points it at the Data_Path folder to read the office
    ''' file, fc_GetJigyosho disposes it, and p_Connection replaces it with one on the company
    ''' folder, which every monthly file read in p_Get_Kyuyo goes through.
    ''' </summary>
    Dim OldbConnection As New OleDb.OleDbConnection()
    Dim OldbTransaction As OleDb.OleDbTransaction        'トランザクション

    Dim Foldar_Pass As String               ' ﾌｫﾙﾀﾞﾊﾟｽ名
    Dim Jigyosho_FileNM As String           ' 事業所ファイル名
    Dim SysInf As String                    ' Joyゴシック
    Dim Employee_FileName As String         '給与等のファイル名

    ''' <summary>
    ''' Data_Path, then the company code, then a trailing backslash; monthly file names are appended
    ''' straight onto it, so the backslash must stay.
    ''' </summary>
    Dim M_FILE_Pass As String               '会社ファルダー
    ''' <summary>
    ''' Data_Path and the office file name joined with no separator, so the Data_Path setting has to
    ''' end with one.
    ''' </summary>
    Dim Jigyosho_FullPass As String         '事業所csvフルパス
    '一時ファイル作成定数
    Dim CSV_DATA_TEMP As String = "事業所コード, 整理番号, 郵便番号, 住所1, 住所2, 事業所名, 事業所略称, 代表者氏名, 電話番号, 銀行名, 支店名, 預金種別, 口座番号, 口座名義, " & _
                                   "給与厚生年金料率, 賞与厚生年金料率,給与健康保険料率,賞与健康保険料率, 給与介護保険料率, 賞与介護保険料率, 雇用保険料率, " & _
                                   "給与支給項目1, 給与支給項目2, 給与支給項目3,給与支給項目4,給与支給項目5, 給与控除項目1, 給与控除項目2, " & _
                                   "賞与支給項目1, 賞与支給項目2, 賞与支給項目3,賞与支給項目4,賞与支給項目5, 賞与控除項目1, 賞与控除項目2, 賞与控除項目3, " & _
                                   "処理年月,パスワード"              '追加
    ''' <summary>
    ''' Company code, used as the parameter value when the office file is queried.
    ''' </summary>
    Dim JigyoshoCD As String                '事業所コード
    ''' <summary>
    ''' This and every Total_, Sum_ and Count_ array below is indexed by summary row and recreated,
    ''' all zero, by p_Create_Karawaku at the start of each run.
    ''' </summary>
    Dim Total_Jyouyou() As Long             '常用労災総支給額
    Dim Total_Yakuin() As Long              '役員労災総支給額
    Dim Total_Rinji() As Long               '臨時労災総支給額
    Dim Total_Shukko() As Long

    Dim Sum_RousaiTotal() As Long           '労災総合計
    Dim Total_Hihoken() As Long             '雇用保険被保険者総支給額
    Dim Total_Yakuinhoken() As Long         '雇用保険役員総支給額

    Dim Sum_KoyouTotal() As Long            '雇用総合計
    ''' <summary>
    ''' Filled only for rows that pass the 64-or-over test in fc_MainSyori, whose cutoff comes from
    ''' the picked year and is the same for every month and bonus.
    ''' </summary>
    Dim Total_Kounenreisha() As Long        '６４歳以上の総支給
    '各人数設定変数
    Dim Count_Jyouyou() As Integer          '常用人数
    Dim Count_Yakuin() As Integer           '役員人数
    Dim Count_Rinji() As Integer            '臨時
    Dim Count_Shukko() As Integer           '出向

    Dim Sum_Count_Rousai() As Integer       '労災合計人数
    Dim Count_HIhoken() As Integer          '雇用被保険者人数
    Dim Count_Yakuinhoken() As Integer      '雇用保険役員人数
    Dim Sum_Count_Koyou() As Integer        '雇用の合計人数
    Dim Count_Kounenrei() As Integer        '６４歳以上の人数
    ''' <summary>
    ''' Titles for salary rows only; bonus row titles are built later in fc_CreateWorkTable from
    ''' Syouyo_FileName.
    ''' </summary>
    Dim Koumoku_Title() As String           '項目タイトル
    ''' <summary>
    ''' Number of S* files in the company folder; it is only compared with zero, to skip the bonus
    ''' scan when there are none.
    ''' </summary>
    Dim Kensu As Integer
    ''' <summary>
    ''' Number of salary months loaded. p_Get_Kyuyo adds to it without resetting it, so it must be
    ''' zero before each run; fc_MainSyori also sets it to -1 for a moment when only bonuses exist.
    ''' </summary>
    Dim Kyuyo_Data_Count As Integer = 0
    ''' <summary>
    ''' Salary file names such as K_2023_04.csv, packed in step with Kyuyo_table.
    ''' </summary>
    Dim Csv_FileName() As String
    ''' <summary>
    ''' Number of bonus files loaded; it accumulates across runs the same way as Kyuyo_Data_Count.
    ''' </summary>
    Dim Syouyo_DataCount As Integer = 0
    ''' <summary>
    ''' Year and month of each loaded bonus file as six characters, e.g. 202307 taken from
    ''' S_2023_07.csv.
    ''' </summary>
    Dim Syouyo_FileName() As String
    Dim ProgressBar As New ProgressDialog
    Dim ERR_CloseFlg As Integer = 0 ' 1：ERR発生後
    ''' <summary>
    ''' First four characters of the office file's 処理年月, used only to preset the picker.
    ''' </summary>
    Dim SyoriYYYY As String
    ''' <summary>
    ''' Office file rows whose 事業所コード matches the company code; only the first row's 処理年月 is read.
    ''' </summary>
    Dim Jigyosho_Table As New DataTable
    'コントロール配列宣言

#Region "開始処理"
    ''' <summary>
    ''' The buttons are wired here, after InitializeComponent has created them, so every button
    ''' click goes through cmd_Click.
    ''' </summary>
    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        p_Control()
    End Sub

#End Region

#Region "画面スタート"
    ''' <summary>
    ''' 初期処理(12)
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frm_TinginSyuukei_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Reads the folder and file settings. Any failure here shows ERR0011 and closes the form
        ' before the settings check runs.
        Try
            Foldar_Pass = Library.xmlEdit.ReadConfig("Data_Path") ' ﾌｫﾙﾀﾞ名
            Jigyosho_FileNM = Library.xmlEdit.ReadConfig("Company_FileName")  ' 事業所ファイル名
            SysInf = Library.xmlEdit.ReadConfig("SysInf")                           ' Joyゴシック
            Employee_FileName = Library.xmlEdit.ReadConfig("Employee_FileName")

            '会社ファルダーの作成
            M_FILE_Pass = Foldar_Pass & Library.Common.strCompanyCode & "\"       '変数の格納
            '事業所csvフルパス　変数の格納
            Jigyosho_FullPass = Foldar_Pass & Jigyosho_FileNM        '変数の格納
            JigyoshoCD = Library.Common.strCompanyCode

            txtWareki.Text = Nothing

        Catch ex As Exception
            Library.Message.showMessage("ERR0011", Me.Text)
            ERR_CloseFlg = 1
            Me.Close()
            Exit Sub
        End Try
        '環境変数
        If Not fc_CheckKankyohensu() Then
            ERR_CloseFlg = 1
            Me.Close()
            Exit Sub
        End If
        '事業所ファイル読み込み
        p_JigyoshoConnection()
        ' fc_GetJigyosho uses the connection just opened on the Data_Path folder and disposes it.
        ' On failure it returns Nothing, which makes the next step throw and close the form with
        ' ERR0026.
        Jigyosho_Table = fc_GetJigyosho()
        Try
            ' 処理年月 must begin with a four-digit year, e.g. 202305 gives 2023 and the picker is set
            ' to 2023/04. An empty table, a null value or a shorter string also ends in the Catch.
            Dim SyoriYYYYMM As String = Jigyosho_Table.Rows(0).Item("処理年月")
            SyoriYYYY = SyoriYYYYMM.Substring(0, 4)
            dtp_Kaishi.Value = SyoriYYYY & "/04"
        Catch ex As Exception
            Library.Message.showMessage("ERR0026", Me.Text)
            ERR_CloseFlg = 1
            Me.Close()
            Exit Sub
        End Try
        ' Must come after fc_GetJigyosho, which disposed the previous connection. The new
        ' connection on the company folder is the one p_Get_Kyuyo reads the monthly files through.
        p_Connection()

    End Sub

#End Region

#Region "日付変換"

    ''' <summary>
    ''' Enter shows the era text for the picked year and moves focus on to Print. Enter and Escape
    ''' are both marked as handled, so neither keystroke goes any further.
    ''' </summary>
    Private Sub dtp_Kaishi_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dtp_Kaishi.KeyDown


        Select Case e.KeyCode
            '入力時
            Case Keys.Enter
                e.SuppressKeyPress = True

                ' Only the first four characters of the picker text, the year, are passed on; the
                ' month plays no part in the era text.
                Me.txtWareki.Text = Library.CommonLibrary.fncJpnFormat_Display(Me.dtp_Kaishi.Text.Substring(0, 4))
                Me.cmd_Print.Focus()

            Case Keys.Escape
                e.SuppressKeyPress = True
        End Select

    End Sub

    ''' <summary>
    ''' Runs on every change of value, including the one Load makes when it presets April, so the
    ''' era text follows the picker however it was changed.
    ''' </summary>
    Private Sub dtp_Kaishi_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtp_Kaishi.ValueChanged

        Me.txtWareki.Text = Library.CommonLibrary.fncJpnFormat_Display(Me.dtp_Kaishi.Text.Substring(0, 4))

    End Sub

#End Region

#Region "コントロール"

    ''' <summary>
    ''' Dispatches on the sender's Name. Print asks for confirmation with INF0007 and Preview does
    ''' not. Both run fc_MainSyori and produce output only when it returns True, and focus goes back
    ''' to the picker in every case.
    ''' </summary>
    Private Sub cmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim strObjName As String

        '押されたコントロールのNameプロパティを取得
        strObjName = DirectCast(sender, Control).Name

        Select Case strObjName
            Case cmd_Print.Name
                Select Case Library.Message.showMessage("INF0007", Me.Text)
                    Case System.Windows.Forms.DialogResult.OK
                        '計算処理
                        If Not fc_MainSyori() Then
                            dtp_Kaishi.Select()
                            Exit Sub
                        Else
                            '集計表印刷
                            p_Print()
                            dtp_Kaishi.Select()
                        End If
                    Case System.Windows.Forms.DialogResult.Cancel
                        dtp_Kaishi.Select()
                        Exit Sub
                End Select

            Case cmd_Preview.Name
                '計算処理
                If Not fc_MainSyori() Then
                    dtp_Kaishi.Select()
                    Exit Sub
                Else
                    '集計表プレビュー
                    p_Preview()
                    dtp_Kaishi.Select()
                End If

            Case cmd_Exit.Name
                Me.Close()

        End Select

    End Sub

    ''' <summary>
    ''' Called once, from the constructor. Calling it again would attach a second handler and run
    ''' each click twice.
    ''' </summary>
    Private Sub p_Control()

        AddHandler cmd_Print.Click, AddressOf cmd_Click
        AddHandler cmd_Preview.Click, AddressOf cmd_Click
        AddHandler cmd_Exit.Click, AddressOf cmd_Click

    End Sub

#End Region

#Region "環境変数"

    ''' <summary>
    ''' 環境変数のチェック
    ''' </summary>
    ''' <returns>
    ''' True :正常
    ''' False:エラー
    ''' </returns>
    ''' <remarks>
    ''' </remarks>
    Private Function fc_CheckKankyohensu() As Boolean

        ' An empty company code fails first with ERR0011. After that, an empty data folder, office
        ' file name or SysInf value fails with ERR0002.
        If Library.Common.strCompanyCode = "" Then
            Library.Message.showMessage("ERR0011", Me.Text)
            Return False
        End If


        ' ｴﾗｰﾁｪｯｸ
        If Foldar_Pass = "" Or Jigyosho_FileNM = "" Or SysInf = "" Then
            Library.Message.showMessage("ERR0002", Me.Text)
            Return False
        End If

        Return True


    End Function

#End Region

#Region "事業所ファイル読込み"
    ''' <summary>
    ''' Opens a Jet text-driver connection whose Data Source is a folder, so each CSV in it is
    ''' queried as a table named by its file name, and HDR=Yes takes column names from the first
    ''' line. An open failure is only shown in a message box.
    ''' </summary>
    Private Sub p_JigyoshoConnection()


        ' ADO接続文字列宣言
        Dim strAdoConnection As String


        strAdoConnection = String.Empty

        '接続文字列設定
        strAdoConnection = strAdoConnection & "Provider=Microsoft.Jet.OLEDB.4.0;"
        strAdoConnection = strAdoConnection & "Data Source=" & Foldar_Pass & ";"
        strAdoConnection = strAdoConnection & "Extended Properties=""text;HDR=Yes;FMT=Delimited"""

        OldbConnection = New OleDb.OleDbConnection(strAdoConnection)

        Try

            OldbConnection.Open()

        Catch ex As Exception
            MsgBox(ex.Message)

        End Try

    End Sub
#End Region

#Region "事業所情報取得"
    ''' <summary>
    ''' Calls Library.TempCreate.csvRead with the office file and its folder, then selects the
    ''' TEMP.csv rows whose 事業所コード equals the company code. The temporary file is deleted in Finally
    ''' whether or not the query worked.
    ''' </summary>
    Private Function fc_GetJigyosho() As DataTable

        Try

            Dim MyOleDbAdapter As New OleDb.OleDbDataAdapter
            Dim myOleDbCommand As New OleDb.OleDbCommand
            Library.TempCreate.csvRead(Jigyosho_FullPass, Foldar_Pass)

            ' コネクションの定義　
            myOleDbCommand.Connection = OldbConnection
            ' OLE DB binds ? placeholders by position, so only the order of the parameter added
            ' below matters, not its name.
            myOleDbCommand.CommandText = "SELECT * FROM TEMP.csv WHERE 事業所コード = ?"
            myOleDbCommand.Parameters.AddWithValue("@事業所コード", JigyoshoCD)

            ' データセットの生成
            Dim myDataAdapter As New System.Data.OleDb.OleDbDataAdapter(myOleDbCommand.CommandText, OldbConnection)
            Dim myDataSet As New DataSet("Jigyosho_table")

            ' データセットから「Table」に接続するData Adapterが述語を埋める
            myDataAdapter.SelectCommand = myOleDbCommand
            ' Because SelectCommand was replaced with the command that carries the parameter, the
            ' fill sends the company code with the query.
            myDataAdapter.Fill(myDataSet, "Jigyosho_table")
            Jigyosho_Table = myDataSet.Tables("Jigyosho_table")

            'データテーブルの取り出し
            myDataSet.Dispose()
            ' The Data_Path connection is released here after a successful read; Load replaces it
            ' right after with p_Connection.
            OldbConnection.Dispose()

            Return Jigyosho_Table

        Catch ex As Exception
            Library.Message.showMessage("ERR0018", Me.Text)
            Return Nothing
        Finally
            '一時ファイル削除
            Library.TempCreate.TempDelete()
        End Try


    End Function

#End Region

#Region "接続"

    ''' <summary>
    ''' Same text-driver settings as p_JigyoshoConnection, but on the company folder, where the K_
    ''' and S_ monthly files are. p_Get_Kyuyo does not close this connection and reuses it on every
    ''' run.
    ''' </summary>
    Private Sub p_Connection()

        ' ADO接続文字列宣言
        Dim strAdoConnection As String


        strAdoConnection = String.Empty

        '接続文字列設定
        strAdoConnection = strAdoConnection & "Provider=Microsoft.Jet.OLEDB.4.0;"
        strAdoConnection = strAdoConnection & "Data Source=" & M_FILE_Pass & ";"
        strAdoConnection = strAdoConnection & "Extended Properties=""text;HDR=Yes;FMT=Delimited"""

        OldbConnection = New OleDb.OleDbConnection(strAdoConnection)

        Try

            OldbConnection.Open()

        Catch ex As Exception
            MsgBox(ex.Message)

        End Try

    End Sub

#End Region

#Region "前処理"
    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''     給与マスタの読込み処理 </summary>
    ''' <remarks>
    ''' </remarks>
    Private Sub p_Get_Kyuyo()
        Dim MyOleDbAdapter As New OleDb.OleDbDataAdapter
        Dim MyOleDbCommand As OleDb.OleDbCommand
        Dim MyOleDbDataSet As New DataSet
        MyOleDbCommand = New OleDb.OleDbCommand
        '給与ファイル名作成用
        Dim EmployeeFileNm As String
        '給与用変数定義
        Dim Kyuyo_Month As Date
        Dim Kyuyoyear As String
        Dim Kyuyomonth As String
        Dim Nextyear As String
        Dim Nextmonth As String
        'パラメーター格納
        Dim str As String
        '賞与
        Dim Sou_Month As Date

        Dim pattern As String ' 検索パターン

        Dim YYYMM As String
        Dim iFileCount As Integer = 0
        Dim filePaths() As String

        ' Scans up to twelve months starting at the picked month, first for salary files
        ' K_yyyy_mm.csv and then for bonus files S_yyyy_mm.csv. Each file that exists goes into
        ' the next free slot, so the tables end up packed in month order with the gaps skipped.
        ' The K* and S* listings only decide whether to scan at all; with no match the loop exits
        ' at once.
        pattern = "K*"
        '' ディレクトリ内のファイル名を取得する
        '' (ディレクトリが存在しない場合は例外が発生する)
        filePaths = Directory.GetFiles(Path.GetFullPath(M_FILE_Pass), pattern)

        '' ファイル数を取得
        iFileCount = filePaths.Length

        '給与ＤＴを初期化

        ReDim Kyuyo_table(11)
        '処理月の取得給与ファイルを決定
        YYYMM = Me.dtp_Kaishi.Text.Substring(0, 7)


        ' The picker text is converted to a Date, and its first seven characters, e.g. 2023/04,
        ' give the year and month of the first file name, K_2023_04.csv.
        Kyuyo_Month = Me.dtp_Kaishi.Text.Substring(0, 7)
        Kyuyoyear = YYYMM.Substring(0, 4)
        Kyuyomonth = YYYMM.Substring(5, 2)


        'レコード数カウント
        Dim Count As Integer
        '給与ファル
        EmployeeFileNm = "K_" & Kyuyoyear & "_" & Kyuyomonth & ".csv"

        'レコードのカウント
        Count = 1


        '年月処理件数取得
        ReDim Csv_FileName(11)
        ' j is the 1-based slot for the next file found and Count the month being tried. A missing
        ' month takes j back by one and the increment at the bottom undoes that, so the slot is
        ' reused. The loop therefore ends through Count passing 12, or through j reaching 13 when
        ' all twelve months exist.
        Dim j As Integer = 1
        Do

            If iFileCount = 0 OrElse Count > 12 Then
                Exit Do
                ' ファイルが存在しなかったとき
            End If

            '検索パス　指定パス＋検索ファイル名
            Dim GEmployeeFullFileNm As String = M_FILE_Pass & EmployeeFileNm

            If File.Exists(GEmployeeFullFileNm) = True Then

                ' GROUP BY over every selected column returns each distinct row once, so lines
                ' repeated exactly in a file are counted once.
                Try         'エラー処理

                    MyOleDbCommand.Connection = OldbConnection
                    '一時ファイル作成
                    Library.TempCreate.csvRead(GEmployeeFullFileNm, M_FILE_Pass)

                    MyOleDbCommand.CommandText = "SELECT 事業所コード,社員コード,氏名,生年月日,総支給額,労災保険区分,雇用保険区分 " & _
                                                 "FROM  TEMP.csv " & _
                                                 "GROUP BY 労災保険区分,雇用保険区分,事業所コード,社員コード,氏名,生年月日,総支給額 "

                    Dim MyOleDbAdapter_Kyuyo As New System.Data.OleDb.OleDbDataAdapter(MyOleDbCommand.CommandText, OldbConnection)
                    Dim MyOleDbDataSet_Kyuyo As New DataSet("Kyuyo_Table")

                    MyOleDbAdapter_Kyuyo.SelectCommand = MyOleDbCommand
                    MyOleDbDataSet.Clear()
                    MyOleDbAdapter_Kyuyo.Fill(MyOleDbDataSet_Kyuyo, "Kyuyo_table")

                    'データテーブルの取り出し
                    Kyuyo_table(j - 1) = MyOleDbDataSet_Kyuyo.Tables("Kyuyo_table")
                    Csv_FileName(j - 1) = EmployeeFileNm
                    MyOleDbCommand.Dispose()
                    MyOleDbAdapter.Dispose()
                    ' Counted only after the fill succeeded. A failure drops into the empty Catch
                    ' without raising the count, and the temporary file is still deleted in
                    ' Finally.
                    Kyuyo_Data_Count = Kyuyo_Data_Count + 1

                Catch ex As Exception

                Finally
                    '一時ファイル削除
                    Library.TempCreate.TempDelete()

                End Try
            Else
                If j = 0 Then
                    j = 0
                Else
                    j = j - 1
                End If
            End If

            Kyuyo_Month = Kyuyo_Month.AddMonths(1)

            ' The next name comes from the Date text that CStr produces, whose layout follows the
            ' current culture. The substrings expect year first, e.g. 2023/05/01 gives
            ' K_2023_05.csv.
            str = CStr(Kyuyo_Month)
            Nextyear = str.Substring(0, 4)
            Nextmonth = str.Substring(5, 2)

            ' Later code only reads characters 2-5 and 7-8 of the names kept in Csv_FileName.
            EmployeeFileNm = "K_" & Nextyear & "_" & Nextmonth & ".csv"
            'レコードのカウント
            Count = Count + 1
            j = j + 1
        Loop While j <= 12

        '給与ファル
        EmployeeFileNm = "S_" & Kyuyoyear & "_" & Kyuyomonth & ".csv"

        ' The bonus scan repeats the salary scan with the S_ prefix, its own slot counter K and
        ' the Syouyo arrays, again starting at the picked month.
        Dim SEmployeeFileNm As String
        SEmployeeFileNm = "S*"

        ReDim Syouyo_FileName(11)

        '' ディレクトリ内のファイル名を取得する
        '' (ディレクトリが存在しない場合は例外が発生する)
        filePaths = Directory.GetFiles(Path.GetFullPath(M_FILE_Pass), SEmployeeFileNm)

        '' ファイル数を取得
        Kensu = filePaths.Length

        '給与ＤＴを初期化
        '賞与商談数を初期化

        'レコードのカウント
        Count = 1
        '年月処理件数取得
        Sou_Month = Me.dtp_Kaishi.Text.Substring(0, 7)
        ReDim Syouyo_Table(11)

        Dim Syear As String
        Dim Smonth As String
        Syear = ""
        Smonth = ""
        Dim K As Integer = 1
        Do

            If Kensu = 0 OrElse Count > 12 Then
                Exit Do
                ' ファイルが存在しなかったとき
            End If

            '検索パス　指定パス＋検索ファイル名
            Dim SEmployeeFullFileNm As String = M_FILE_Pass & EmployeeFileNm


            If File.Exists(SEmployeeFullFileNm) = True Then

                Try         'エラー処理

                    MyOleDbCommand.Connection = OldbConnection
                    '一時ファイル作成
                    Library.TempCreate.csvRead(SEmployeeFullFileNm, M_FILE_Pass)

                    MyOleDbCommand.CommandText = "SELECT 事業所コード,社員コード,氏名,生年月日,総支給額,労災保険区分,雇用保険区分 " & _
                                                 "FROM TEMP.csv " & _
                                                 "GROUP BY 労災保険区分,雇用保険区分,事業所コード,社員コード,氏名,生年月日,総支給額 "

                    Dim MyOleDbAdapter_Syouyo As New System.Data.OleDb.OleDbDataAdapter(MyOleDbCommand.CommandText, OldbConnection)
                    Dim MyOleDbDataSet_Syouyo As New DataSet("Syouyo_Table")

                    MyOleDbAdapter_Syouyo.SelectCommand = MyOleDbCommand
                    MyOleDbDataSet.Clear()
                    MyOleDbAdapter_Syouyo.Fill(MyOleDbDataSet_Syouyo, "Syouyo_Table")
                    Syouyo_Table(K - 1) = MyOleDbDataSet_Syouyo.Tables("Syouyo_Table")

                    MyOleDbCommand.Dispose()
                    MyOleDbAdapter.Dispose()
                    '賞与件数用フィールド
                    'フォルダ名とファイル名の取得
                    Syear = EmployeeFileNm.Substring(2, 4)
                    ' In S_2023_07.csv, characters 2-5 and 7-8 are 2023 and 07, which are stored
                    ' together as 202307 for the bonus row title.
                    Smonth = EmployeeFileNm.Substring(7, 2)
                    Syouyo_FileName(K - 1) = Syear & Smonth
                    Syouyo_DataCount = Syouyo_DataCount + 1

                Catch ex As Exception

                Finally
                    '一時ファイル削除
                    Library.TempCreate.TempDelete()

                End Try
            Else
                If K = 0 Then
                    K = 0
                Else
                    K = K - 1
                End If
            End If

            Sou_Month = Sou_Month.AddMonths(1)

            str = CStr(Sou_Month)
            Nextyear = str.Substring(0, 4)
            Nextmonth = str.Substring(5, 2)

            EmployeeFileNm = "S_" & Nextyear & "_" & Nextmonth & ".csv"
            'レコードのカウント
            Count = Count + 1

            K = K + 1
        Loop While K <= 12


    End Sub

#End Region

#Region "メイン処理"
    ''' <summary>
    ''' Loads the files, sizes the row arrays and fills them. Salary month i goes to row i, row
    ''' Kyuyo_Data_Count stays empty, bonuses follow from the next row, and the last row,
    ''' Gyo_MaxRowCount, is zeroed. Returns False with a message when nothing was found or when
    ''' totalling fails.
    ''' </summary>
    Private Function fc_MainSyori() As Boolean

        '前処理
        p_Get_Kyuyo()

        ' Either kind alone is enough; ERR0014 appears only when neither a salary file nor a bonus
        ' file was loaded.
        If Kyuyo_Data_Count = 0 And Syouyo_DataCount = 0 Then
            Library.Message.showMessage("ERR0014", Me.Text)
            Return False
        End If

        '賞与、給与の存在チェック
        If Kyuyo_Data_Count = 0 And Syouyo_DataCount = 1 Then
            ' With bonuses only, the bonus rows start at row 0, so the highest index equals the
            ' bonus count: e.g. 2 bonuses give rows 0 and 1 and an empty row 2. All three branches
            ' give that same value.
            Gyo_MaxRowCount = 1
        ElseIf Kyuyo_Data_Count = 0 And Syouyo_DataCount = 2 Then
            Gyo_MaxRowCount = 2
        ElseIf Kyuyo_Data_Count = 0 And Syouyo_DataCount >= 3 Then
            Gyo_MaxRowCount = Syouyo_DataCount
        End If

        If Kyuyo_Data_Count > 0 Then

            If Syouyo_DataCount = 0 Then
                ' Salary only: rows 0 to count - 1 are salary, and row count is the empty last
                ' row.
                Gyo_MaxRowCount = Kyuyo_Data_Count
            ElseIf Syouyo_DataCount = 1 Then
                ' Example: 12 salary months and 2 bonuses give 12 + 2 + 1 = 15, so rows 0-11 are
                ' salary, 12 is empty, 13-14 are bonus and 15 is empty.
                Gyo_MaxRowCount = Kyuyo_Data_Count + Syouyo_DataCount + 1
            ElseIf Syouyo_DataCount = 2 Then
                Gyo_MaxRowCount = Kyuyo_Data_Count + Syouyo_DataCount + 1
            ElseIf Syouyo_DataCount >= 3 Then
                Gyo_MaxRowCount = Kyuyo_Data_Count + Syouyo_DataCount + 1
            End If

        End If
        '計算枠の作成

        p_Create_Karawaku(Gyo_MaxRowCount)
        '計算処理（給与)

        Dim Kyuyo_Date As Date = Me.dtp_Kaishi.Text.Substring(0, 7)
        '計算対象年月退避
        Dim Base_Year As Date = Kyuyo_Date
        'ユーザー定義の値を算出　タイトル用
        Dim YYYYMMDD As String = Kyuyo_Date
        Dim Target_YYYY As String
        Dim Target_MM As String
        Dim Target_Title As String
        Dim i As Integer '行数
        Dim j As Integer 'レコード数
        Dim Total As Long

        Dim Birth As Boolean
        Dim BirthDate As Date
        Dim BirthYYYY As String '生年月日用
        Dim EndYearMonth As Date '比較用日付
        Dim BirthMonth As Integer
        Dim BirthYear As Integer


        Try

            Dim G As Integer
            If Kyuyo_Data_Count > 0 Then



                ' Runs one step past the last salary month, so that row Kyuyo_Data_Count, the
                ' separator, is cleared before the loop ends.
                For i = 0 To Kyuyo_Data_Count

                    If i = Kyuyo_Data_Count Then
                        '賞与が存在する場合は、給与を初期化
                        Total_Jyouyou(i) = 0
                        Total_Yakuin(i) = 0
                        Total_Rinji(i) = 0
                        Total_Shukko(i) = 0
                        Sum_RousaiTotal(i) = 0

                        Count_Jyouyou(i) = 0
                        Count_Rinji(i) = 0
                        Count_Yakuin(i) = 0
                        Count_Shukko(i) = 0
                        Sum_Count_Rousai(i) = 0

                        Total_Hihoken(i) = 0
                        Total_Yakuinhoken(i) = 0
                        Total_Kounenreisha(i) = 0
                        Sum_KoyouTotal(i) = 0

                        Count_HIhoken(i) = 0
                        Count_Yakuinhoken(i) = 0
                        Count_Kounenrei(i) = 0
                        Sum_Count_Koyou(i) = 0
                        Exit For

                    Else


                        ' Titles come from the file name rather than a counter because missing
                        ' months are skipped; e.g. K_2023_06.csv gives 2023年06月給与.
                        Target_YYYY = Csv_FileName(i).Substring(2, 4)
                        Target_MM = Csv_FileName(i).Substring(7, 2)
                        Target_Title = Target_YYYY & "年" & Target_MM & "月給与"


                        For j = 0 To Kyuyo_table(i).Rows.Count - 1

                            ' 総支給額 is converted to Long. A row where it is empty or not numeric
                            ' throws and ends the run with ERR0019.
                            Total = Kyuyo_table(i).Rows(j).Item("総支給額")
                            Birth = IsDBNull(Kyuyo_table(i).Rows(j).Item("生年月日"))
                            If Birth = False Then
                                '年齢計算用(生年月日より計算)
                                BirthYYYY = Kyuyo_table(i).Rows(j).Item("生年月日")
                                ' 生年月日 is read as an eight-digit yyyyMMdd string, e.g. 19590331
                                ' becomes 1959/03/31, and BirthMonth receives the year part, 1959.
                                BirthDate = BirthYYYY.Substring(0, 4) & "/" & BirthYYYY.Substring(4, 2) & "/" & BirthYYYY.Substring(6, 2)
                                YYYYMMDD = BirthYYYY.Substring(0, 4)
                                BirthMonth = CInt(YYYYMMDD)

                                Dim t As Integer
                                Dim Monthrei As String
                                ' The cutoff is April 1 of the picked year minus 64, taken from
                                ' the picker and not from the month being totalled.
                                t = CInt(Me.dtp_Kaishi.Text.Substring(0, 4))
                                Monthrei = "/04/01"
                                EndYearMonth = CStr((t - 64)) & Monthrei '-->年度に変更
                                BirthYear = t - BirthMonth
                                ' Both tests must hold. With 2023 picked, a birth date of
                                ' 1959/03/31 gives 2023 - 1959 = 64 and is before 1959/04/01,
                                ' so it counts. A birth date of 1959/04/01 is 63 on the cutoff
                                ' and does not count.
                                If BirthYear >= 64 Then
                                    If BirthDate < EndYearMonth Then
                                        '６４歳以上の処理
                                        Count_Kounenrei(i) = Count_Kounenrei(i) + 1
                                        Total_Kounenreisha(i) = Total_Kounenreisha(i) + Total
                                    End If
                                End If
                            End If

                            '労災保険区分0は常用（一致）1は役員（一致）2は臨時(一致）3は出向
                            If Kyuyo_table(i).Rows(j).Item("労災保険区分") = "0" Then
                                Count_Jyouyou(i) = Count_Jyouyou(i) + 1
                                Total_Jyouyou(i) = Total_Jyouyou(i) + Total
                                '合計値を求める
                            ElseIf Kyuyo_table(i).Rows(j).Item("労災保険区分") = "1" Then
                                Count_Yakuin(i) = Count_Yakuin(i) + 1
                                Total_Yakuin(i) = Total_Yakuin(i) + Total
                            ElseIf Kyuyo_table(i).Rows(j).Item("労災保険区分") = "2" Then
                                Count_Rinji(i) = Count_Rinji(i) + 1
                                Total_Rinji(i) = Total_Rinji(i) + Total
                            ElseIf Kyuyo_table(i).Rows(j).Item("労災保険区分") = "3" Then
                                Count_Shukko(i) = Count_Shukko(i) + 1
                                Total_Shukko(i) = Total_Shukko(i) + Total

                            End If

                            ' Only 0 and 1 of 雇用保険区分 are counted, so the 雇用 totals can be smaller
                            ' than the 労災 totals for the same month.
                            If Kyuyo_table(i).Rows(j).Item("雇用保険区分") = "0" Then
                                Count_HIhoken(i) = Count_HIhoken(i) + 1
                                Total_Hihoken(i) = Total_Hihoken(i) + Total
                            ElseIf Kyuyo_table(i).Rows(j).Item("雇用保険区分") = "1" Then
                                Count_Yakuinhoken(i) = Count_Yakuinhoken(i) + 1
                                Total_Yakuinhoken(i) = Total_Yakuinhoken(i) + Total
                            End If
                        Next

                        ' Row totals add up the buckets just filled rather than the raw rows, so
                        ' unclassified rows are left out here as well.
                        Sum_RousaiTotal(i) = Total_Jyouyou(i) + Total_Rinji(i) + _
                                             Total_Yakuin(i) + Total_Shukko(i)

                        Sum_Count_Rousai(i) = Count_Jyouyou(i) + Count_Yakuin(i) + _
                                              Count_Rinji(i) + Count_Shukko(i)

                        Sum_KoyouTotal(i) = Total_Hihoken(i) + Total_Yakuinhoken(i)

                        Sum_Count_Koyou(i) = Count_HIhoken(i) + Count_Yakuinhoken(i)
                        Koumoku_Title(i) = Target_Title

                    End If


                Next i
            End If

            '賞与
            If Syouyo_DataCount > 0 Then

                ' With no salary rows, the count is set to -1 so that k and the totals loop below
                ' start at row 0 instead of leaving an empty first row. It is put back to 0 at the
                ' end.
                If Kyuyo_Data_Count = 0 Then
                    Kyuyo_Data_Count = -1
                End If
                '給与の終わり次の給与が始まる事を示す
                Dim k As Integer
                ' k is the row of the next bonus, one past the empty separator row: e.g. row 13
                ' after 12 salary months.
                k = Kyuyo_Data_Count + 1

                ' Each loaded bonus file becomes one row, in the order the scan found them.
                For G = 0 To Syouyo_DataCount - 1

                    For j = 0 To Syouyo_Table(G).Rows.Count - 1

                        Total = Syouyo_Table(G).Rows(j).Item("総支給額")
                        Birth = IsDBNull(Syouyo_Table(G).Rows(j).Item("生年月日"))
                        If Birth = False Then
                            '年齢計算用(生年月日より計算)
                            BirthYYYY = Syouyo_Table(G).Rows(j).Item("生年月日")
                            BirthDate = BirthYYYY.Substring(0, 4) & "/" & BirthYYYY.Substring(4, 2) & "/" & BirthYYYY.Substring(6, 2)
                            YYYYMMDD = BirthYYYY.Substring(0, 4)
                            BirthMonth = CInt(YYYYMMDD)

                            Dim t As Integer
                            Dim Monthrei As String
                            t = CInt(Me.dtp_Kaishi.Text.Substring(0, 4))
                            Monthrei = "/04/01"
                            EndYearMonth = CStr((t - 64)) & Monthrei '--＞年度に変更
                            BirthYear = t - BirthMonth
                            If BirthYear >= 64 Then

                                If BirthDate < EndYearMonth Then
                                    '６４歳以上の処理
                                    Count_Kounenrei(k) = Count_Kounenrei(k) + 1
                                    Total_Kounenreisha(k) = Total_Kounenreisha(k) + Total
                                End If
                            End If
                        End If

                        ''雇用保険区分が1の場合役員となる。
                        If Syouyo_Table(G).Rows(j).Item("労災保険区分") = "0" Then
                            Count_Jyouyou(k) = Count_Jyouyou(k) + 1
                            Total_Jyouyou(k) = Total_Jyouyou(k) + Total
                        ElseIf Syouyo_Table(G).Rows(j).Item("労災保険区分") = "1" Then
                            Count_Yakuin(k) = Count_Yakuin(k) + 1
                            Total_Yakuin(k) = Total_Yakuin(k) + Total
                        ElseIf Syouyo_Table(G).Rows(j).Item("労災保険区分") = "2" Then
                            Count_Rinji(k) = Count_Rinji(k) + 1
                            Total_Rinji(k) = Total_Rinji(k) + Total
                        ElseIf Syouyo_Table(G).Rows(j).Item("労災保険区分") = "3" Then
                            Count_Shukko(k) = Count_Shukko(k) + 1
                            Total_Shukko(k) = Total_Shukko(k) + Total
                        End If

                        If Syouyo_Table(G).Rows(j).Item("雇用保険区分") = "0" Then
                            Count_HIhoken(k) = Count_HIhoken(k) + 1
                            Total_Hihoken(k) = Total_Hihoken(k) + Total
                        ElseIf Syouyo_Table(G).Rows(j).Item("雇用保険区分") = "1" Then
                            Count_Yakuinhoken(k) = Count_Yakuinhoken(k) + 1
                            Total_Yakuinhoken(k) = Total_Yakuinhoken(k) + Total
                        End If

                    Next

                    k = k + 1
                    ' Leaves the last index, Gyo_MaxRowCount, for the empty end row.
                    If k = Gyo_MaxRowCount Then
                        Exit For
                    End If
                Next

                '累計の計算
                For G = Kyuyo_Data_Count + 1 To Gyo_MaxRowCount
                    ' Sums every bonus row and then zeroes the last row, which holds no bonus.
                    ' With 12 salary months and 2 bonuses, rows 13 and 14 are summed and row 15 is
                    ' cleared.
                    Sum_RousaiTotal(G) = Total_Jyouyou(G) + Total_Rinji(G) + _
                     Total_Yakuin(G) + Total_Shukko(G)
                    'ヘッダー
                    Sum_Count_Rousai(G) = Count_Jyouyou(G) + Count_Yakuin(G) + _
                     Count_Rinji(G) + Count_Shukko(G)

                    Sum_KoyouTotal(G) = Total_Hihoken(G) + Total_Yakuinhoken(G)

                    Sum_Count_Koyou(G) = Count_HIhoken(G) + Count_Yakuinhoken(G)

                    If G = Gyo_MaxRowCount Then

                        Total_Jyouyou(G) = 0
                        Total_Yakuin(G) = 0
                        Total_Rinji(G) = 0
                        Total_Shukko(G) = 0
                        Sum_RousaiTotal(G) = 0

                        Count_Jyouyou(G) = 0
                        Count_Rinji(G) = 0
                        Count_Yakuin(G) = 0
                        Count_Shukko(G) = 0
                        Sum_Count_Rousai(G) = 0

                        Total_Hihoken(G) = 0
                        Total_Yakuinhoken(G) = 0
                        Total_Kounenreisha(G) = 0
                        Sum_KoyouTotal(G) = 0

                        Count_HIhoken(G) = 0
                        Count_Yakuinhoken(G) = 0
                        Count_Kounenrei(G) = 0
                        Sum_Count_Koyou(G) = 0

                        Exit For
                    End If
                Next

                If Kyuyo_Data_Count = -1 Then

                    Kyuyo_Data_Count = 0

                End If

            End If


        Catch ex As Exception
            ' A failure while totalling resets the counts and the row size through p_Initialize,
            ' so the next click starts from zero.
            Library.Message.showMessage("ERR0019", Me.Text)
            p_Initialize()
            Return False
        End Try
        Return True

    End Function

#End Region

#Region "変数初期化"

    ''' <summary>
    ''' Resets both file counts and disposes the shared connection. p_Get_Kyuyo reads through that
    ''' connection, so p_Connection would have to run again before another summary.
    ''' </summary>
    Private Sub p_Hensu_Shokika()

        Kyuyo_Data_Count = 0
        Syouyo_DataCount = 0

        OldbConnection.Dispose()

    End Sub

    ''' <summary>
    ''' ReDim without Preserve gives fresh zeroed arrays with upper bound icount, i.e. icount + 1
    ''' rows; 15 gives rows 0 to 15. It runs once per summary before any totals are added, which is
    ''' why the totalling loops can add without clearing first.
    ''' </summary>
    Private Sub p_Create_Karawaku(ByVal icount As Integer)

        ReDim Total_Jyouyou(icount) '常用労災総支給額
        ReDim Total_Yakuin(icount)  '役員労災総支給額
        ReDim Total_Rinji(icount)   '臨時労災総支給額
        ReDim Total_Shukko(icount)

        ReDim Sum_RousaiTotal(icount)   '労災総合計
        ReDim Total_Hihoken(icount)     '雇用保険被保険者総支給額
        ReDim Total_Yakuinhoken(icount) '雇用保険役員総支給額

        ReDim Sum_KoyouTotal(icount)    '雇用総合計
        ReDim Total_Kounenreisha(icount)    '６４歳以上の総支給
        '各人数設定変数
        ReDim Count_Jyouyou(icount) '常用人数
        ReDim Count_Yakuin(icount)  '役員人数
        ReDim Count_Rinji(icount)   '臨時
        ReDim Count_Shukko(icount)

        ReDim Sum_Count_Rousai(icount)  '労災合計人数
        ReDim Count_HIhoken(icount)     '雇用被保険者人数
        ReDim Count_Yakuinhoken(icount) '雇用保険役員人数
        ReDim Sum_Count_Koyou(icount)   '雇用の合計人数
        ReDim Count_Kounenrei(icount)   '６４歳以上の人数
        ReDim Koumoku_Title(icount)     '項目タイトル

    End Sub
#End Region

#Region "ワークテーブル作成"

    ''' <summary>
    ''' Turns the row arrays into one report row for each index from 0 to Gyo_MaxRowCount. Period
    ''' and era fields are set on row 0 only. Salary rows take their titles from Koumoku_Title,
    ''' bonus rows get titles built from Syouyo_FileName, and the separator and end rows get an
    ''' empty title.
    ''' </summary>
    Private Function fc_CreateWorkTable() As DataTable

        Dim Calc_Date As Date
        Dim Base_Date As Date
        Dim TitleMonth As String
        Dim YYYYMMDD As String
        Dim Target_YYYY As String
        Dim Target_MM As String
        Dim Target_Month As String
        Dim Target_Title As String
        Dim MyDataTable As DataTable

        Try
            'ヘッダー部分
            MyDataTable = New DataTable
            MyDataTable.Columns.Add("JigyoshoNM", GetType(String))
            MyDataTable.Columns.Add("JyouyoNinzu", GetType(Integer))
            MyDataTable.Columns.Add("JyouyoKingaku", GetType(Long))
            MyDataTable.Columns.Add("YakuinNinzu", GetType(Integer))
            MyDataTable.Columns.Add("YakuinKingaku", GetType(Long))
            MyDataTable.Columns.Add("RinjiNinzu", GetType(Integer))
            MyDataTable.Columns.Add("RinjiKingaku", GetType(Long))
            MyDataTable.Columns.Add("ShukkoNinzu", GetType(Integer))
            MyDataTable.Columns.Add("ShukkoKingaku", GetType(Long))
            MyDataTable.Columns.Add("R_TotalNinzu", GetType(Integer))
            MyDataTable.Columns.Add("R_TotalKingaku", GetType(Long))
            MyDataTable.Columns.Add("HihokenNinzu", GetType(Integer))
            MyDataTable.Columns.Add("HihokenKingaku", GetType(Long))
            MyDataTable.Columns.Add("YakuinhokenNinzu", GetType(Integer))
            MyDataTable.Columns.Add("YakuinhokenKingaku", GetType(Long))
            MyDataTable.Columns.Add("K_TotalNinzu", GetType(Integer))
            MyDataTable.Columns.Add("K_TotalKingaku", GetType(Long))
            MyDataTable.Columns.Add("KoureishaNinzu", GetType(Integer))
            MyDataTable.Columns.Add("KoureishaKingaku", GetType(Long))
            MyDataTable.Columns.Add("SyoriNengetsu", GetType(String))
            MyDataTable.Columns.Add("Kaishi_YYYY", GetType(String))
            MyDataTable.Columns.Add("Kaishi_MM", GetType(String))
            MyDataTable.Columns.Add("End_YYYY", GetType(String))
            MyDataTable.Columns.Add("End_MM", GetType(String))
            MyDataTable.Columns.Add("Wareki_1", GetType(String))
            MyDataTable.Columns.Add("Wareki_2", GetType(String))
            Dim MyDatarow As DataRow
            Dim i As Integer '行数
            Dim EndYYYY As String
            Dim EndMM As String

            '計算対象年月退避
            '日付関数定義
            Calc_Date = Me.dtp_Kaishi.Text.Substring(0, 7)
            '年月-ユーザー関数用
            Base_Date = Calc_Date
            'タイトル用変数定義
            TitleMonth = Calc_Date
            Target_Month = TitleMonth.Substring(5, 2)
            Target_YYYY = TitleMonth.Substring(0, 4)
            Target_Title = Target_YYYY & "年" & Target_Month & "月給与"

            'ユーザー定義の値を算出　タイトル用
            For i = 0 To Gyo_MaxRowCount

                MyDatarow = MyDataTable.NewRow

                YYYYMMDD = CStr(Calc_Date)

                Target_YYYY = YYYYMMDD.Substring(0, 4)
                Target_MM = YYYYMMDD.Substring(5, 2)

                EndYYYY = ""
                EndMM = ""

                ' Row 0 also carries the report period, from the picked month to eleven months
                ' later (e.g. 2023/04 to 2024/03), with the era text for each end. Calc_Date is
                ' set back to the picked month afterwards.
                If i = 0 Then
                    Calc_Date = Calc_Date.AddMonths(11)

                    YYYYMMDD = CStr(Calc_Date)
                    EndYYYY = YYYYMMDD.Substring(0, 4)
                    EndMM = YYYYMMDD.Substring(5, 2)
                    Calc_Date = Me.dtp_Kaishi.Text.Substring(0, 7)

                    MyDatarow("Wareki_1") = Me.txtWareki.Text
                    MyDatarow("Kaishi_YYYY") = Target_YYYY
                    MyDatarow("Kaishi_MM") = Target_MM
                    MyDatarow("End_YYYY") = EndYYYY
                    MyDatarow("End_MM") = EndMM
                    MyDatarow("Wareki_2") = Library.CommonLibrary.fncJpnFormat_Display(EndYYYY)
                End If

                If i <= Gyo_MaxRowCount Then

                    MyDatarow("JigyoshoNM") = Library.Common.strCompanyName
                    MyDatarow("SyoriNengetsu") = Koumoku_Title(i)

                    ' In this column and every count and amount column below, a zero is stored as
                    ' DBNull instead of 0.
                    If Count_Jyouyou(i) = 0 Then
                        MyDatarow("JyouyoNinzu") = DBNull.Value
                    Else
                        MyDatarow("JyouyoNinzu") = Count_Jyouyou(i)
                    End If

                    If Total_Jyouyou(i) = 0 Then
                        MyDatarow("JyouyoKingaku") = DBNull.Value
                    Else
                        MyDatarow("JyouyoKingaku") = Total_Jyouyou(i)
                    End If

                    If Count_Yakuin(i) = 0 Then
                        MyDatarow("YakuinNinzu") = DBNull.Value
                    Else
                        MyDatarow("YakuinNinzu") = Count_Yakuin(i)
                    End If

                    If Total_Yakuin(i) = 0 Then
                        MyDatarow("YakuinKingaku") = DBNull.Value
                    Else
                        MyDatarow("YakuinKingaku") = Total_Yakuin(i)
                    End If

                    If Count_Rinji(i) = 0 Then
                        MyDatarow("RinjiNinzu") = DBNull.Value
                    Else
                        MyDatarow("RinjiNinzu") = Count_Rinji(i)
                    End If

                    If Total_Rinji(i) = 0 Then
                        MyDatarow("RinjiKingaku") = DBNull.Value
                    Else
                        MyDatarow("RinjiKingaku") = Total_Rinji(i)
                    End If

                    If Count_Shukko(i) = 0 Then
                        MyDatarow("ShukkoNinzu") = DBNull.Value
                    Else
                        MyDatarow("ShukkoNinzu") = Count_Shukko(i)
                    End If

                    If Total_Shukko(i) = 0 Then
                        MyDatarow("ShukkoKingaku") = DBNull.Value
                    Else
                        MyDatarow("ShukkoKingaku") = Total_Shukko(i)
                    End If

                    If Sum_Count_Rousai(i) = 0 Then
                        MyDatarow("R_TotalNinzu") = DBNull.Value
                    Else
                        MyDatarow("R_TotalNinzu") = Sum_Count_Rousai(i)
                    End If

                    If Sum_RousaiTotal(i) = 0 Then
                        MyDatarow("R_TotalKingaku") = DBNull.Value
                    Else
                        MyDatarow("R_TotalKingaku") = Sum_RousaiTotal(i)
                    End If

                    If Count_HIhoken(i) = 0 Then
                        MyDatarow("HihokenNinzu") = DBNull.Value
                    Else
                        MyDatarow("HihokenNinzu") = Count_HIhoken(i)
                    End If

                    If Total_Hihoken(i) = 0 Then
                        MyDatarow("HihokenKingaku") = DBNull.Value
                    Else
                        MyDatarow("HihokenKingaku") = Total_Hihoken(i)
                    End If

                    If Count_Yakuinhoken(i) = 0 Then
                        MyDatarow("YakuinhokenNinzu") = DBNull.Value
                    Else
                        MyDatarow("YakuinhokenNinzu") = Count_Yakuinhoken(i)
                    End If

                    If Total_Yakuinhoken(i) = 0 Then
                        MyDatarow("YakuinhokenKingaku") = DBNull.Value
                    Else
                        MyDatarow("YakuinhokenKingaku") = Total_Yakuinhoken(i)
                    End If

                    If Sum_Count_Koyou(i) = 0 Then
                        MyDatarow("K_TotalNinzu") = DBNull.Value
                    Else
                        MyDatarow("K_TotalNinzu") = Sum_Count_Koyou(i)
                    End If

                    If Sum_KoyouTotal(i) = 0 Then
                        MyDatarow("K_TotalKingaku") = DBNull.Value
                    Else
                        MyDatarow("K_TotalKingaku") = Sum_KoyouTotal(i)
                    End If

                    If Count_Kounenrei(i) = 0 Then
                        MyDatarow("KoureishaNinzu") = DBNull.Value
                    Else
                        MyDatarow("KoureishaNinzu") = Count_Kounenrei(i)
                    End If

                    If Total_Kounenreisha(i) = 0 Then
                        MyDatarow("KoureishaKingaku") = DBNull.Value
                    Else
                        MyDatarow("KoureishaKingaku") = Total_Kounenreisha(i)
                    End If


                    '給与がない場合は賞与のみ

                    If Kyuyo_Data_Count <> 0 Then

                        ' With salary rows present, row Kyuyo_Data_Count is the separator and row
                        ' Gyo_MaxRowCount the end row. Both get an empty title in place of the
                        ' Koumoku_Title entry, which was never set for them.
                        If i = Kyuyo_Data_Count Or i = Gyo_MaxRowCount Then

                            MyDatarow("SyoriNengetsu") = ""
                        End If

                    Else
                        ' Without salary rows only the end row is blank. Since it is the last
                        ' index, it is added here and the loop stops.
                        If i = Gyo_MaxRowCount Then

                            MyDatarow("SyoriNengetsu") = ""
                            MyDataTable.Rows.Add(MyDatarow)
                            Exit For

                        End If
                    End If


                    If Kyuyo_Data_Count <> 0 Then

                        ' Rows between the separator and the end row are bonus rows, and bonus n
                        ' sits at row Kyuyo_Data_Count + 1 + n. With 3 salary months and 1 bonus,
                        ' Gyo_MaxRowCount is 5 and row 4 takes Syouyo_FileName(0).
                        If i > Kyuyo_Data_Count And i < Gyo_MaxRowCount Then

                            Dim MM As String
                            Dim YYYY As String
                            YYYY = ""
                            MM = ""

                            ' The one-, two- and three-bonus branches pick the same entry as the
                            ' general branch, index i - Kyuyo_Data_Count - 1.
                            If Syouyo_DataCount = 1 Then

                                If i = Kyuyo_Data_Count + 1 Then
                                    '給与があった分とること
                                    YYYY = Syouyo_FileName(0).Substring(0, 4)
                                    MM = Syouyo_FileName(0).Substring(4, 2)
                                End If

                            ElseIf Syouyo_DataCount = 2 Then

                                If i = Kyuyo_Data_Count + 1 Then
                                    '給与があった分とること
                                    YYYY = Syouyo_FileName(0).Substring(0, 4)
                                    MM = Syouyo_FileName(0).Substring(4, 2)

                                ElseIf i = (Kyuyo_Data_Count + 2) Then

                                    YYYY = Syouyo_FileName(1).Substring(0, 4)
                                    MM = Syouyo_FileName(1).Substring(4, 2)

                                End If

                            ElseIf Syouyo_DataCount = 3 Then

                                If i = Kyuyo_Data_Count + 1 Then
                                    '給与があった分とること
                                    YYYY = Syouyo_FileName(0).Substring(0, 4)
                                    MM = Syouyo_FileName(0).Substring(4, 2)

                                ElseIf i = (Kyuyo_Data_Count + 2) Then

                                    YYYY = Syouyo_FileName(1).Substring(0, 4)
                                    MM = Syouyo_FileName(1).Substring(4, 2)

                                ElseIf i = Kyuyo_Data_Count + 3 Then

                                    YYYY = Syouyo_FileName(2).Substring(0, 4)
                                    MM = Syouyo_FileName(2).Substring(4, 2)
                                End If

                            Else
                                YYYY = Syouyo_FileName(i - Kyuyo_Data_Count - 1).Substring(0, 4)
                                MM = Syouyo_FileName(i - Kyuyo_Data_Count - 1).Substring(4, 2)
                            End If

                            'タイトル作成
                            Target_Title = YYYY & "年" & MM & "月賞与"

                            ' e.g. 202307 becomes 2023年07月賞与. The row is added here, and Continue
                            ' For skips the shared Add at the bottom so it is not added twice.
                            MyDatarow("SyoriNengetsu") = Target_Title
                            MyDataTable.Rows.Add(MyDatarow)
                            Continue For

                        End If
                    Else
                        ' No salary rows: bonus n is row n, so Syouyo_FileName(i) gives the title.
                        ' As above, the fixed-count branches match the general one.
                        Dim MM As String
                        Dim YYYY As String
                        YYYY = ""
                        MM = ""

                        If Syouyo_DataCount = 1 Then

                            If i = 0 Then
                                YYYY = Syouyo_FileName(0).Substring(0, 4)
                                MM = Syouyo_FileName(0).Substring(4, 2)
                            End If

                        ElseIf Syouyo_DataCount = 2 Then

                            If i = 0 Then
                                YYYY = Syouyo_FileName(0).Substring(0, 4)
                                MM = Syouyo_FileName(0).Substring(4, 2)

                            ElseIf i = 1 Then

                                YYYY = Syouyo_FileName(1).Substring(0, 4)
                                MM = Syouyo_FileName(1).Substring(4, 2)

                            End If

                        ElseIf Syouyo_DataCount = 3 Then

                            If i = 0 Then
                                YYYY = Syouyo_FileName(0).Substring(0, 4)
                                MM = Syouyo_FileName(0).Substring(4, 2)

                            ElseIf i = 1 Then

                                YYYY = Syouyo_FileName(1).Substring(0, 4)
                                MM = Syouyo_FileName(1).Substring(4, 2)

                            ElseIf i = 2 Then

                                YYYY = Syouyo_FileName(2).Substring(0, 4)
                                MM = Syouyo_FileName(2).Substring(4, 2)

                            End If
                        Else
                            YYYY = Syouyo_FileName(i).Substring(0, 4)
                            MM = Syouyo_FileName(i).Substring(4, 2)
                        End If

                        'タイトル作成
                        Target_Title = YYYY & "年" & MM & "月賞与"

                        MyDatarow("SyoriNengetsu") = Target_Title
                        MyDataTable.Rows.Add(MyDatarow)
                        Continue For

                    End If


                End If
                ' Salary rows are added here, and when salary rows exist, the separator and end
                ' rows as well.
                MyDataTable.Rows.Add(MyDatarow)
            Next
            Return MyDataTable


        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        End Try

    End Function

#End Region

#Region "帳票出力処理"
    ''' <summary>
    ''' プレビュー処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub p_Preview()

        ''--- 印刷データ作成
        Work_Table = fc_CreateWorkTable()

        Dim rpt As New Report.rep_TinginSyuukei
        Dim frmPreviewForm As New Report.frm_Preview
        frmPreviewForm.PREVIEW(Me, rpt, Work_Table)

        ''=== 後処理
        Work_Table.Clear()
        Work_Table = Nothing

        ' Resets the counts that p_Get_Kyuyo adds to, so the next Print or Preview counts from
        ' zero.
        p_Initialize() '変数クリア
        dtp_Kaishi.Select() '最初の行へポイント

    End Sub

    Private Sub p_Print()

        '--- 印刷データ作成
        Work_Table = fc_CreateWorkTable()

        Dim rpt As New Report.rep_TinginSyuukei
        ' The report takes its rows from the work table. It is then printed as one uncollated
        ' copy, with start and end page 0, which prints all pages, and disposed.
        rpt.SetDataSource(Work_Table)
        '-- 帳票印刷処理　印刷
        rpt.PrintToPrinter(1, False, 0, 0)
        rpt.Dispose()

        '=== 後処理
        Work_Table.Clear()
        Work_Table = Nothing

        p_Initialize() '変数クリア
        dtp_Kaishi.Select() '最初の行へポイント

    End Sub

#End Region

#Region "::::: 変数初期化処理"

    ''' <summary>
    ''' Zeroes the row size and both file counts. The row arrays keep their old contents until
    ''' p_Create_Karawaku recreates them on the next run.
    ''' </summary>
    Private Sub p_Initialize()

        Gyo_MaxRowCount = 0             '行数設定
        Kyuyo_Data_Count = 0
        Syouyo_DataCount = 0

    End Sub

#End Region

End Class
