' Builds a withholding income tax calculation sheet for one company, either for a single month or
' for a half year, from per-month salary (K_) and bonus (S_) CSV files kept in a company
' subfolder. On load the form reads the configured folder and file names, checks them, opens a Jet
' text-file connection and loads the company's row. On print or preview, fc_GetData validates the
' inputs, has fc_GetKyuyoShouyo load each month file that exists into the Kyuyo_table /
' Syouyo_table arrays, and then calls the single-month or half-year summing function. The summing
' function sizes the shared parallel arrays (Kubun, SiharaiDate, Ninzu and the amount arrays)
' through p_Create_WorkKaraoke and fills one row per month. fc_Create_WorkTable turns those arrays
' into the report table, whose last row is a blank totals row. p_Print or p_Preview then hands
' that table to the report, and p_Hensu_Shokika resets the counts and disposes the connection, so
' each run must start again from fc_GetData.
Option Explicit On

Imports Library

Public Class frm_SyotokuzeiKeisansyo

    ''' <summary>
    ''' Shared by every query in the form. p_JigyoshoConnection and p_Connection_Kyuyo each replace
    ''' it with a new instance, and fc_GetJigyosho and p_Hensu_Shokika dispose it. The instance
    ''' created here has no connection string, so a query can only run after one of the two
    ''' connection methods has been called.
    ''' </summary>
    Public OldbConnection As System.Data.OleDb.OleDbConnection = New System.Data.OleDb.OleDbConnection          'データベース接続文字列
    Public OldbTransaction As System.Data.OleDb.OleDbTransaction                                                'トランザクション処理用
    Private Foldar_Pass As String                                                       'Xmlファイル用フォルダPass
    Private Jigyosho_FileNM As String                                                   'Xmlファイル用Kaisyaファイル名
    Private Jyugyoin_FileNM As String                                                   'Xmlファイル用jyugyoinファイル名
    ''' <summary>
    ''' Only the second character of this setting is used (see Nentyou_option). An empty value stops
    ''' the form in fc_CheckKankyohensu.
    ''' </summary>
    Private SysInf As String                                                            'システムインフォメーション
    ''' <summary>
    ''' Filled from SysInf.Substring(1, 1) through VB's implicit string-to-Integer conversion. For
    ''' example, a second character of "2" gives 2. A non-digit, or a SysInf shorter than two
    ''' characters, throws inside the Load Try block, and the form closes.
    ''' </summary>
    Private Nentyou_option As Integer                                                   '年従区分
    ''' <summary>
    ''' Data folder plus company file name, joined with no separator. Data_Path must therefore
    ''' already end with a path separator.
    ''' </summary>
    Private Jigyosho_FullPass As String                                                 '事業所ＣＳＶファイルパス
    ''' <summary>
    ''' Data folder plus company code plus a trailing "\". Month file names are appended to it
    ''' directly, and it is also the folder that the salary connection opens. For a company code of
    ''' 001 it reads "&lt;Data_Path&gt;001\".
    ''' </summary>
    Private Kyuyo_FullPass As String                                                    '給与奨励金ＣＳＶファイルパス
    Private Jyugyoin_FullPass As String                                                 '従業員ＣＳＶファイルパス
    Private JigyoshoCD As String                                                        '事業所コード
    ''' <summary>
    ''' Replaced at load by the result of fc_GetJigyosho. That result is Nothing when the company
    ''' file cannot be read or queried.
    ''' </summary>
    Private Jigyosho_Table As System.Data.DataTable = New System.Data.DataTable         '事業所資料台帳テーブル
    ''' <summary>
    ''' Holds one DataTable per salary month file found. It is ReDimmed to one slot for a single
    ''' month and to six slots (0–5) for a half year. Found months are packed into slots 0 to
    ''' Kyuyo_DataCount-1 with no gaps, and the summing loops rely on that order.
    ''' </summary>
    Private Kyuyo_table() As System.Data.DataTable                                      '給与資料台帳テーブル
    Private Syouyo_table() As System.Data.DataTable                                     '賞与資料台帳テーブル
    ''' <summary>
    ''' This counts months whose file was found. It is reset in fc_GetData before each read, and in
    ''' p_Hensu_Shokika after a print or preview.
    ''' </summary>
    Private Kyuyo_DataCount As Integer = 0                                              '給与Dataテーブル行数
    ''' <summary>
    ''' Counts the bonus month files loaded, in the same way Kyuyo_DataCount does for salary. It is
    ''' reset to 0 in fc_GetData before each read and in p_Hensu_Shokika after output.
    ''' </summary>
    Private Syouyo_DataCount As Integer = 0                                             '賞与Dataテーブル行数
    ''' <summary>
    ''' Kubun through HikazeiShikyugaku are parallel arrays indexed by report row. They are sized
    ''' together by p_Create_WorkKaraoke and read by fc_Create_WorkTable, so each index means the
    ''' same row in all six arrays.
    ''' </summary>
    Public Kubun() As String                                                            '区分
    Public SiharaiDate() As String                                                      '支給日
    Public Ninzu() As Integer                                                           '人員
    Public KazeiShikyugaku() As Long                                                    '課税支給額
    Public Zeigaku() As Long                                                            '税額
    Public HikazeiShikyugaku() As Long                                                  '非課税支給額
    Private Work_Table As System.Data.DataTable = New System.Data.DataTable             'ワークテーブル
    ''' <summary>
    ''' Sets the number of rows in the report table, and the last of those rows is the blank totals
    ''' row. The summing functions set it before calling p_Create_WorkKaraoke with the same value.
    ''' </summary>
    Private Max_GyoCount As Integer = 0                                                 'ワークテーブル出力最大行数
    ''' <summary>
    ''' Set to 1 just before the form closes itself because of a load-time error.
    ''' </summary>
    Private ERR_CloseFlg As Integer = 0                                                 'エラー時の閉じる用フラグ


    '------------------------------------------------------------------------------------------------------------------------------------------
    '[Ver1]:新規

    '[機能]:コンストラクタ処理

    '[ 機 能 ]  :(1)コントロールの初期設定
    '           （画面起動時の準備後）

    '[ 戻り値 ] : なし
    '------------------------------------------------------------------------------------------------------------------------------------------
    Public Sub New()
        ' この呼び出しはデザイナで必要です。
        Call InitializeComponent()
        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Call p_Control()        'コントロールの定義
    End Sub
    '------------------------------------------------------------------------------------------------------------------------------------------
    '[Ver1]:新規

    '[機能]:フォームロード処理

    '[ 機 能 ]  :(1)スクリーンの初期化
    '           (2)環境変数ＣＨＥＣＫ処理の呼び出し
    '           (3)事業所テーブル作成処理の呼び出し

    '[ 戻り値 ] : なし
    '------------------------------------------------------------------------------------------------------------------------------------------
    Private Sub frm_SyotokuzeiKeisansyo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '①スクリーンの初期化
        Call p_InitScreen()         '画面の初期化
        ' Enables only the input group that matches the option currently checked. If neither
        ' option is checked, both groups keep their designer state.
        Call p_ScreenLock()         '画面コントロールの使用制限
        '半年指定時の月のセットアップ
        cboHantoshi.Items.Clear()
        ' Later code reads only the first character of the chosen entry as the start month.
        ' "1月～6月" gives month 1 and "7月～12月" gives month 7, so the entry text has to keep that
        ' leading digit.
        cboHantoshi.Items.Add("1月～6月")
        cboHantoshi.Items.Add("7月～12月")
        '環境変数の取得
        Try
            ' Any exception in this block shows the fatal error and closes the form. That includes
            ' a missing config value that fails the Substring, and a non-numeric SysInf character.
            Foldar_Pass = xmlEdit.ReadConfig("Data_Path")              'データフォルダPath取得
            Jigyosho_FileNM = xmlEdit.ReadConfig("Company_FileName")   '事業所ファイル名の取得
            Jyugyoin_FileNM = xmlEdit.ReadConfig("Employee_FileName")  '従業員ファイル名の取得
            SysInf = xmlEdit.ReadConfig("SysInf")                      'システムインフォメーション（それぞれの顧客に合わせたカスタマイズ処理）
            ' Index 1 is the second character, and it is converted to Integer by implicit
            ' conversion.
            Nentyou_option = SysInf.Substring(1, 1)                    '年従区分の取得
            Jigyosho_FullPass = Foldar_Pass & Jigyosho_FileNM          '事業所ファイルフルパス文字列
            ' The trailing backslash lets the code append file names such as
            ' "K_<year>_<month>.csv" straight onto this path.
            Kyuyo_FullPass = Foldar_Pass & Common.strCompanyCode & "\"   '給与ファイルフルパス文字列
            Jyugyoin_FullPass = Kyuyo_FullPass & Jyugyoin_FileNM       '従業員ファイルフルパス文字列
            JigyoshoCD = Common.strCompanyCode                         '事業所コードの設定
        Catch ex As Exception
            ' Load ends here without opening a connection, so no query runs on a form that is
            ' closing.
            Message.showMessage("ERR0011", Me.Text) '共通エラーメッセージ"処理続行不可能なエラーが発生しました"
            ERR_CloseFlg = 1        '閉じる処理 
            Me.Close()              '閉じる処理
            Exit Sub
        End Try
        ' 環境変数設定ＣＨＥＣＫ処理
        If fc_CheckKankyohensu() = False Then
            ' Flag and Close are used in the same order as the config-read failure above, so both
            ' fatal paths end the same way.
            ERR_CloseFlg = 1        '閉じる処理 
            Me.Close()              '閉じる処理
            Exit Sub                'エラー時は画面終了
        End If
        'データベースコネクション接続処理
        Call p_JigyoshoConnection()
        '事業所テーブル作成処理
        Jigyosho_Table = fc_GetJigyosho()
    End Sub
    '------------------------------------------------------------------------------------------------------------------------------------------
    '[Ver1]:新規

    '[機能]:文字列フィールドのKeyDown処理

    '[ 機 能 ] :(1)[ENTERKEY]エンターキーが押された時の処理を行う、該当レイアウトにジャンプ

    '[ 戻り値 ] : なし
    '------------------------------------------------------------------------------------------------------------------------------------------
    Private Sub txt_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        Dim IntTemp As Integer                              'Integer型の汎用テンポラリー
        ' Enter moves focus through the inputs in a fixed order, validating each field before
        ' moving on. For single month the order is year, month, print button. For half year it is
        ' year, period combo, print button.
        Select Case e.KeyCode
            Case Keys.Enter
                ' Suppressing the key press keeps the Enter key from reaching the control as a
                ' character or causing a beep.
                e.SuppressKeyPress = True
                Select Case DirectCast(sender, Control).Name
                    Case txtTannenYYYY.Name         '単月指定時の年の処理
                        ' TryParse rejects empty, decimal and non-numeric text before CLng runs,
                        ' so CLng never sees text it cannot convert.
                        If Integer.TryParse(txtTannenYYYY.Text, IntTemp) = False Then
                            Message.showMessage("ERR0001", Me.Text) '共通エラーメッセージ"数字を入力してください"
                        ElseIf CLng(txtTannenYYYY.Text) <= 0 Then
                            Message.showMessage("ERR0010", Me.Text) '共通エラーメッセージ"不正な年です"
                        Else
                            ' Pads the year to four digits, for example "98" becomes "0098". The
                            ' text that fncJpnFormat_Display returns for that year is shown beside
                            ' it in txtWareki.
                            txtTannenYYYY.Text = String.Format(("{0:0000}"), Convert.ToDecimal(txtTannenYYYY.Text))              '書式修正
                            txtWareki.Text = CommonLibrary.fncJpnFormat_Display(txtTannenYYYY.Text)
                            TxtTannenMM.Focus()
                            TxtTannenMM.SelectAll()
                        End If
                    Case TxtTannenMM.Name           '単月指定時の月の処理
                        If Integer.TryParse(TxtTannenMM.Text, IntTemp) = False Then
                            Message.showMessage("ERR0001", Me.Text) '共通エラーメッセージ"数字を入力してください"
                        ElseIf CLng(TxtTannenMM.Text) <= 0 Or CDec(TxtTannenMM.Text) > 12 Then
                            Message.showMessage("ERR0010", Me.Text) '共通エラーメッセージ"不正な月です"
                        Else
                            ' Pads to two digits, for example "4" becomes "04". Month file names
                            ' such as "K_<year>_04.csv" depend on this.
                            TxtTannenMM.Text = String.Format(("{0:00}"), Convert.ToDecimal(TxtTannenMM.Text))              '書式修正
                            cmd_Print.Focus()
                        End If
                    ' The half-year year box uses ERR0010 for every failure, including non-numeric
                    ' text. The single-month year box uses ERR0001 for that case instead.
                    Case txtShiteiNen.Name          '半期指定時の年の処理
                        If Integer.TryParse(txtShiteiNen.Text, IntTemp) = False Then
                            Message.showMessage("ERR0010", Me.Text) '共通エラーメッセージ"不正な年です"
                        ElseIf CLng(txtShiteiNen.Text) <= 0 Then
                            Message.showMessage("ERR0010", Me.Text) '共通エラーメッセージ"不正な年です"
                        ElseIf CommonLibrary.LenB(txtShiteiNen.Text) > 4 Then
                            Message.showMessage("ERR0010", Me.Text) '共通エラーメッセージ"不正な年です"
                        Else
                            txtShiteiNen.Text = String.Format(("{0:0000}"), Convert.ToDecimal(txtShiteiNen.Text))      '書式修正
                            ' Like txtWareki for single month, txtWareki2 shows the
                            ' fncJpnFormat_Display text for the half-year year. It later goes into
                            ' the report's period text.
                            txtWareki2.Text = CommonLibrary.fncJpnFormat_Display(txtShiteiNen.Text)
                            cboHantoshi.Select()
                        End If
                    Case cboHantoshi.Name         '半期指定時の月の処理
                        ' The combo box needs no check here. fc_Check_Hantoshi rejects an empty
                        ' selection when printing.
                        cmd_Print.Select()
                End Select
            Case Keys.Escape
                ' Escape is swallowed and does nothing else, so it neither closes the form nor
                ' clears input.
                e.SuppressKeyPress = True
        End Select
    End Sub
    '----------------------------------------------------------------------------------------------------------------------------------------------------
    '[Ver1]:新規

    '[機能]:指定方法選択オプションボタンクリック処理

    '[ 機 能 ] :(1)選択された指定方法のオプションのチェック
    '　　　　　　(2)選択されていない指定方法の和暦表示クリア処理
    '          (3)選択されていない指定方法画面項目ロック処理

    '[ 戻り値 ] : なし
    '----------------------------------------------------------------------------------------------------------------------------------------------------
    Private Sub opt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Clicking an option clears the era display of the other mode and then re-locks the
        ' groups. That way only the active mode's inputs can be edited.
        Select Case DirectCast(sender, Control).Name
            Case opt_Tangetsu.Name                  '単月指定のオプションを選択した場合の処理
                opt_Tangetsu.Checked = True
                ' The half-year era text is cleared because fc_Create_WorkTable appends the era
                ' text of the active mode to the period line.
                txtWareki2.Text = Nothing
                Call p_ScreenLock()
            Case opt_Hantoshi.Name                  '半期指定のオプションを選択した場合の処理
                opt_Hantoshi.Checked = True
                txtWareki.Text = Nothing
                Call p_ScreenLock()
        End Select
    End Sub
    '----------------------------------------------------------------------------------------------------------------------------------------------------
    '[Ver1]:新規

    '[機能]:指定方法選択オプションボタンキーダウン処理

    '[ 機 能 ] :(1)選択された指定方法のオプションのチェック
    '          (2)選択されていない指定方法画面項目ロック処理
    '          (3)選択された指定方法の入力項目へのフォーカス移動

    '[ 戻り値 ] : なし
    '----------------------------------------------------------------------------------------------------------------------------------------------------
    Private Sub opt_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)

        ' Enter on an option checks it, re-locks the groups and moves focus straight to that
        ' mode's year box. Clicking an option does not move focus.
        Select Case e.KeyCode
            Case Keys.Enter
                Select Case DirectCast(sender, Control).Name
                    Case opt_Tangetsu.Name      '単月指定のオプションを選択した場合の処理
                        opt_Tangetsu.Checked = True
                        Call p_ScreenLock()
                        txtTannenYYYY.Select()
                    Case opt_Hantoshi.Name      '半期指定のオプションを選択した場合の処理
                        opt_Hantoshi.Checked = True
                        Call p_ScreenLock()
                        txtShiteiNen.Select()
                End Select
        End Select
    End Sub

    '------------------------------------------------------------------------------------------------------------------------------------------
    '[Ver1]:新規

    '[ 機能 ]:ボタンクリック処理

    '[ 機 能 ]  :(1)印刷処理
    '           (2)印刷プレビュー呼び出し処理
    '           (3)閉じる処理

    '[ 戻り値 ] : なし
    '------------------------------------------------------------------------------------------------------------------------------------------
    Private Sub cmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Print asks for confirmation first, but Preview does not. Both go ahead only if
        ' fc_GetData returns True, which means the inputs are valid and at least one month file
        ' was loaded and summed.
        Select Case DirectCast(sender, Control).Name
            Case cmd_Print.Name             '印刷処理
                ' Only OK and No are handled. Any other dialog result leaves the method without
                ' printing and without moving focus.
                Select Case Message.showMessage("INF0007", Me.Text)
                    Case DialogResult.OK
                        If fc_GetData() = False Then
                            Exit Sub
                        End If
                        Call p_Print()
                    Case DialogResult.No
                        ' No returns focus to the print button without loading any data.
                        cmd_Print.Select()
                        Exit Sub
                End Select
            Case cmd_Preview.Name           'プレビュー処理
                If fc_GetData() = False Then
                    Exit Sub
                End If
                Call p_Preview()
            Case cmd_Exit.Name              '閉じる処理
                ' Closes without any extra cleanup. The connection may already have been disposed
                ' by fc_GetJigyosho or p_Hensu_Shokika.
                Me.Close()
                Exit Sub
        End Select
    End Sub
    ''------------------------------------------------------------------------------------------------------------------------------------------------------
    ''メソッド周りの処理
    ''------------------------------------------------------------------------------------------------------------------------------------------------------
    '------------------------------------------------------------------------------------------------------------------------------------------
    '[Ver1]:新規

    '[機能]:コントロールの定義

    '[ 機 能 ]  :(1)コントロールの定義

    '[ 戻り値 ] : なし
    '------------------------------------------------------------------------------------------------------------------------------------------
    Private Sub p_Control()
        ' Handlers are attached in code, from the constructor after InitializeComponent, so the
        ' controls already exist here. These handler methods therefore have no Handles clause.
        AddHandler opt_Hantoshi.Click, AddressOf opt_Click      '半期指定のオプションクリック処理
        AddHandler opt_Tangetsu.Click, AddressOf opt_Click      '単月指定のオプションクリック処理
        AddHandler opt_Hantoshi.KeyDown, AddressOf opt_KeyDown '半期指定のオプションキーダウン処理
        AddHandler opt_Tangetsu.KeyDown, AddressOf opt_KeyDown '単月指定のオプションキーダウン処理
        AddHandler txtShiteiNen.KeyDown, AddressOf txt_KeyDown  '対象年
        AddHandler txtTannenYYYY.KeyDown, AddressOf txt_KeyDown '単月年
        AddHandler TxtTannenMM.KeyDown, AddressOf txt_KeyDown   '単月月
        ' The combo box shares txt_KeyDown so that Enter on it moves focus to the print button.
        AddHandler cboHantoshi.KeyDown, AddressOf txt_KeyDown   'cboHantoshi
        AddHandler cmd_Print.Click, AddressOf cmd_Click         '印刷ボタン
        AddHandler cmd_Preview.Click, AddressOf cmd_Click       'プレビューボタン
        AddHandler cmd_Exit.Click, AddressOf cmd_Click          '閉じるボタン
    End Sub
    '------------------------------------------------------------------------------------------------------------------------------------------
    '[機能]:フォーム画面項目クリア処理

    '[ 機 能 ] :(1)年指定画面項目のクリア
    '           (2)和暦表示のクリア　フォーカスセット

    '[ 戻り値 ] : なし
    '------------------------------------------------------------------------------------------------------------------------------------------
    Private Sub p_InitScreen()
        ' Both year boxes and the single-month month box are emptied, so a fresh form always
        ' starts with validation failing until the user types a value.
        txtShiteiNen.Text = ""                      '対象年
        txtTannenYYYY.Text = ""                     '単月年
        TxtTannenMM.Text = ""                       '単月月
        txtWareki.Text = Nothing                    '和暦
        txtWareki2.Text = Nothing                   '和暦
        ' Puts focus on the single-month option, so that mode is where input starts.
        opt_Tangetsu.Select()
    End Sub
    '------------------------------------------------------------------------------------------------------------------------------------------
    '[Ver1]:新規

    '[機能]:オプションボタン連動コントロールロック処理

    '[ 機 能 ]  :指定方法選択オプションによる処理

    '[ 戻り値 ] : なし
    '------------------------------------------------------------------------------------------------------------------------------------------
    Private Sub p_ScreenLock()
        ' Only one of the two input groups is enabled at a time. fc_GetData and the summing code
        ' decide the mode from the same Checked flags.
        If opt_Tangetsu.Checked = True Then
            grpTannen.Enabled = True
            grp_Hantoshi.Enabled = False
        ElseIf opt_Hantoshi.Checked = True Then
            grp_Hantoshi.Enabled = True
            grpTannen.Enabled = False
        End If
    End Sub
    '------------------------------------------------------------------------------------------------------------------------------------------
    '[Ver1]:新規

    '[機能]:環境変数のロード時のチェック

    '[ 機 能 ]:(1)環境変数のロード時のチェック

    '[ 戻り値 ] : True  - 環境変数のロードOK
    '             False - 環境変数のロードNG
    '------------------------------------------------------------------------------------------------------------------------------------------
    Private Function fc_CheckKankyohensu() As Boolean
        ' The company code comes from Common and is used both in the salary folder path and in the
        ' company query. An empty code is therefore treated as fatal.
        If Common.strCompanyCode = "" Then
            Message.showMessage("ERR0011", Me.Text) '共通エラーメッセージ"処理続行不可能なエラーが発生しました"
            Return False
        End If
        ' In VB a Nothing string compares equal to "", so config values that are missing are
        ' caught here as well as empty ones.
        If Foldar_Pass = "" Or Jigyosho_FileNM = "" Or Jyugyoin_FileNM = "" Or SysInf = "" Then
            Message.showMessage("ERR0002", Me.Text) '共通エラーメッセージ"環境変数の設定が正しくありません"
            Return False
        End If
        Return True
    End Function
    '------------------------------------------------------------------------------------------------------------------------------------------
    '[Ver1]:新規

    '[機能]:事業所データベース接続処理

    '[ 機 能 ]:(1)データベースとのコネクション処理の実行

    '[ 戻り値 ] : なし         
    '------------------------------------------------------------------------------------------------------------------------------------------
    Private Sub p_JigyoshoConnection()
        '接続文字列を作成します
        Dim ConStr As String = String.Empty
        ' With the Jet text driver, Data Source is a folder and each CSV file in it is a table.
        ' HDR=Yes takes column names from the first line, and FMT=Delimited reads comma-separated
        ' fields.
        ConStr &= "Provider=Microsoft.Jet.OLEDB.4.0;"
        ConStr &= "Data Source=" & Foldar_Pass & ";"
        ConStr &= "Extended Properties=""text;HDR=Yes;FMT=Delimited"""
        '接続インスタンスを作成します
        OldbConnection = New System.Data.OleDb.OleDbConnection(ConStr)
        'データベース接続処理
        Try
            ' A failed open only shows the exception text and does not stop the load. A later
            ' query failure then ends up in fc_GetJigyosho's Catch.
            OldbConnection.Open()    'データベース接続
        Catch ex As Exception
            MsgBox(ex.Message)          'エラー時にはメッセージを表示
        End Try
    End Sub
    '------------------------------------------------------------------------------------------------------------------------------------------
    '[Ver1]:新規

    '[機能]:給与データベース接続処理

    '[ 機 能 ]:(1)データベースとのコネクション処理の実行

    '[ 戻り値 ] : なし         
    '------------------------------------------------------------------------------------------------------------------------------------------
    Private Sub p_Connection_Kyuyo()
        '接続文字列を作成します
        Dim ConStr As String = String.Empty
        ' This connection points at the company subfolder, so "TEMP.csv" in the salary and bonus
        ' queries resolves inside Kyuyo_FullPass.
        ConStr &= "Provider=Microsoft.Jet.OLEDB.4.0;"
        ConStr &= "Data Source=" & Kyuyo_FullPass & ";"
        ConStr &= "Extended Properties=""text;HDR=Yes;FMT=Delimited"""
        '接続インスタンスを作成します
        OldbConnection = New System.Data.OleDb.OleDbConnection(ConStr)
        'データベース接続処理
        Try
            ' As with the company connection, a failed open only shows a message box. The month
            ' queries that follow then fail and make fc_GetKyuyoShouyo return False.
            OldbConnection.Open()    'データベース接続
        Catch ex As Exception
            MsgBox(ex.Message)          'エラー時にはメッセージを表示
        End Try
    End Sub
    '------------------------------------------------------------------------------------------------------------------------------------------
    '[Ver1]:新規

    '[機能]:事業所テーブル作成処理

    '[ 機 能 ]  :(1)画面に表示するデータの取得およびデータセット

    '[ 戻り値 ] : DataTable -- リストデータ
    '------------------------------------------------------------------------------------------------------------------------------------------
    Private Function fc_GetJigyosho() As System.Data.DataTable
        ' TempCreate.csvRead is given the company file and the data folder, and the query that
        ' follows reads TEMP.csv in that folder. TempDelete runs in Finally whether the query
        ' succeeds or not.
        Dim adapter As New System.Data.OleDb.OleDbDataAdapter
        Dim objCommand As New System.Data.OleDb.OleDbCommand
        Try
            Call TempCreate.csvRead(Jigyosho_FullPass, Foldar_Pass)
            'SQL文設定
            objCommand.Connection = OldbConnection
            ' OleDb binds "?" markers by position, not by name. The single parameter added next
            ' therefore supplies the company code, whatever name it is given.
            objCommand.CommandText = "SELECT * FROM TEMP.csv WHERE 事業所コード = ?"
            objCommand.Parameters.AddWithValue("@JigyoshoCD", JigyoshoCD)

            ' The adapter is built from the text alone, so its SelectCommand is then replaced with
            ' objCommand. That swap is what carries the company-code parameter and the connection.
            Dim objAdapter As New System.Data.OleDb.OleDbDataAdapter(objCommand.CommandText, OldbConnection)      'データアダプタ
            Dim ds As New System.Data.DataSet("Jigyosho_table")           '事業所データテーブル
            objAdapter.SelectCommand = objCommand
            ' Fill opens and closes the connection itself if it is not already open. The table
            ' named "Jigyosho_table" is then taken from the DataSet.
            objAdapter.Fill(ds, "Jigyosho_table")                                                              'データセットにフィル
            Jigyosho_Table = ds.Tables("Jigyosho_table")
            ds.Dispose()
            ' The connection is disposed right after the company row is read. The next data read
            ' replaces it with a new one in p_Connection_Kyuyo.
            OldbConnection.Dispose()
            Return Jigyosho_Table
        Catch ex As Exception
            ' Any failure makes this return Nothing after the message, and Load stores that
            ' Nothing in Jigyosho_Table. Cases include a missing file, a missing column or a
            ' failed connection.
            Message.showMessage("ERR0018", Me.Text) '共通エラーメッセージ"対象データが存在しません"
            Return Nothing
        Finally
            ' Runs after both the Return in Try and the Return in Catch, so the temporary file is
            ' removed on every path.
            Call TempCreate.TempDelete()
        End Try
    End Function
    '------------------------------------------------------------------------------------------------------------------------------------------
    '[Ver1]:新規

    '[機能]:給与、賞与データの取得処理

    '[ 機 能 ]:(1)給与データの取得およびデータセット
    '          (2)賞与データの取得およびデータセット

    '[ 戻り値 ] : True --  給与、賞与データが取得できた時
    '             False -- 取得されなかった時
    '------------------------------------------------------------------------------------------------------------------------------------------
    Private Function fc_GetKyuyoShouyo() As Boolean
        ' Loads the tables for the chosen mode and adds one to the matching count for each month
        ' file read. A month with no file is skipped silently. The method returns False only when
        ' an input cannot be turned into a file name or date, when a file exists but cannot be
        ' read, or when neither option is checked.
        Dim objAdapter As New System.Data.OleDb.OleDbDataAdapter
        Dim objCommand As New System.Data.OleDb.OleDbCommand
        Dim ds As New System.Data.DataSet
        '接続インスタンスを作成します
        Call p_Connection_Kyuyo()
        '--処理概要--------------------------------------------
        ' 対象指定月時点の給与、賞与データテーブルを作成する。
        '------------------------------------------------------
        '指定方法によって必要なテーブル数が異なります。
        Dim TangetuKyuyoPass As String                                                                          '単月時の給与ファイルパス
        ' These names are used only in the single-month branch. The Han* names below belong to the
        ' half-year branch.
        Dim TangetuSyouyoPass As String                                                                         '単月時の賞与ファイルパス
        Dim TangetuKyuyoFileNM As String                                                                        '単月時の給与ファイル名
        Dim TangetuSyouyoFileNM As String                                                                       '単月時の賞与ファイル名
        Dim ReturnStr As String                                                                                 '文字列テンポラリー
        Dim HanKyuyoFileNM As String                                                                            '半期指定時の給与ファイル名
        Dim HanSyouyoFileNM As String                                                                           '半期指定時の賞与ファイル名
        Dim HanKyuyoFullPass As String                                                                          '半期指定時の給与ファイルフルパス文字列
        Dim HanTaishouNen As String                                                                             '半期指定時の対象年文字列
        Dim HanTaishouTuki As String                                                                            '半期指定時の対象月文字列 
        Dim HanTaishouDate As DateTime                                                                          '半期指定時の処理対象日付
        Dim HanTaishouYobi As String                                                                            '半期指定時の判別用対象年日付
        Dim HanKyuyoTableCount As Integer                                                                       '半期指定時の給与テーブルカウンター
        Dim HanSyouyoTableCount As Integer                                                                      '半期指定時の賞与テーブルカウンター
        Dim Tmp_i As Integer                                                                                    '処理月数カウンター
        ' Select Case True runs the first branch whose option is checked. If neither is checked,
        ' control falls to the final Return False.
        Select Case True
            Case opt_Tangetsu.Checked                                '単月指定処理
                '1.給与処理ファイル名の作成処理
                '画面項目値の取得および文字列連結
                Dim nentyou_Temp As String = ""                       '年用テンポラリー
                Dim tukiTemp As String = ""                           '月用テンポラリー
                Try
                    ' These texts were already padded to four and two digits by fc_Check_Tannen,
                    ' so the file name always has the form "K_yyyy_mm.csv".
                    nentyou_Temp = txtTannenYYYY.Text                       '単月指定時年取得
                    tukiTemp = TxtTannenMM.Text                             '単月指定時月取得
                Catch ex As Exception                                   '例外処理(あり得ませんが)
                    Message.showMessage("ERR0001", Me.Text) '共通エラーメッセージを表示
                    txtTannenYYYY.Focus()                               'フォーカスの再設定
                    txtTannenYYYY.SelectAll()                           '文字列の全選択
                    Return False                                        '戻値設定
                End Try
                ' For year Y and month "04" this gives "K_Y_04.csv" for salary and "S_Y_04.csv"
                ' for bonus.
                TangetuKyuyoFileNM = "K_" & nentyou_Temp & "_" & tukiTemp & ".csv"            '単月の場合の給与ファイル名
                TangetuSyouyoFileNM = "S_" & nentyou_Temp & "_" & tukiTemp & ".csv"           '単月の場合の賞与ファイル名
                TangetuKyuyoPass = Me.Kyuyo_FullPass & TangetuKyuyoFileNM                            '単月の場合の給与ファイルフルパス文字列
                TangetuSyouyoPass = Me.Kyuyo_FullPass & "\" & TangetuSyouyoFileNM                           '単月の場合の賞与ファイルフルパス文字列
                '2.単月時の必要な資料台帳テーブルの作成
                '給与資料台帳テーブルの作成
                If System.IO.File.Exists(TangetuKyuyoPass) = True Then                            'ファイルの存在チェック

                    Try
                        'テーブル配列数の設定
                        ReDim Me.Kyuyo_table(0)
                        '処理実行
                        objCommand.Connection = OldbConnection
                        Call TempCreate.csvRead(TangetuKyuyoPass, Kyuyo_FullPass)
                        '対象期間でのデータの抽出
                        objCommand.CommandText = "SELECT 社員コード,氏名,支給日,総支給額,通勤手当,所得税 " &
                                                    "FROM TEMP.csv " &
                                                    "GROUP BY 支給日,社員コード,氏名,総支給額,通勤手当,所得税 "

                        Dim objAdapter2 As New System.Data.OleDb.OleDbDataAdapter(objCommand.CommandText, Me.OldbConnection)      'データアダプタ
                        Dim ds2 As New System.Data.DataSet("Kyuyo_Table")
                        objAdapter2.SelectCommand = objCommand
                        ds.Clear()
                        objAdapter2.Fill(ds2, "Kyuyo_table")                                                              'データセットにフィル
                        Me.Kyuyo_table(0) = ds2.Tables("Kyuyo_Table")
                        ' The count goes up only after a successful Fill, so it always equals the
                        ' number of slots filled.
                        Me.Kyuyo_DataCount = Kyuyo_DataCount + 1
                    Catch ex As Exception                                   '例外処理(あり得ませんが)
                        ' Returns False with no message. fc_GetData then stops quietly, and
                        ' Finally still deletes the temporary file.
                        Return False                                        '戻値設定
                    Finally
                        Call TempCreate.TempDelete()
                    End Try
                End If

                '賞与資料台帳テーブルの作成
                If System.IO.File.Exists(TangetuSyouyoPass) = True Then                                         'ファイルの存在チェック
                    ' The bonus file is handled like the salary file above. Its table goes to
                    ' Syouyo_table(0) and Syouyo_DataCount becomes 1.
                    Try
                        'テーブル配列数の設定
                        ReDim Me.Syouyo_table(0)
                        '処理実行
                        objCommand.Connection = OldbConnection
                        Call TempCreate.csvRead(TangetuSyouyoPass, Me.Kyuyo_FullPass)
                        '対象期間でのデータの抽出
                        objCommand.CommandText = "SELECT 社員コード,氏名,支給日,総支給額,通勤手当,所得税 " &
                                                    "FROM TEMP.csv  " &
                                                    "GROUP BY 支給日,社員コード,氏名,総支給額,通勤手当,所得税"
                        Dim objAdapter3 As New System.Data.OleDb.OleDbDataAdapter(objCommand.CommandText, Me.OldbConnection)      'データアダプタ
                        Dim ds3 As New System.Data.DataSet("Syouyo_Table")
                        objAdapter3.SelectCommand = objCommand
                        ds.Clear()
                        objAdapter3.Fill(ds3, "Syouyo_Table")                                                              'データセットにフィル
                        Me.Syouyo_table(0) = ds3.Tables("Syouyo_Table")
                        Me.Syouyo_DataCount = Syouyo_DataCount + 1
                    Catch ex As Exception
                        Return False
                    Finally
                        Call TempCreate.TempDelete()
                    End Try
                End If
                ' Returns True even when neither file was found. fc_GetData checks the two counts
                ' to report "no data".
                Return True
            Case opt_Hantoshi.Checked            '６ヶ月指定処理
                Try
                    '処理対象月日付作成
                    '指定処理対象月ファイル取得
                    HanTaishouNen = txtShiteiNen.Text                       '対象年の取得
                    ' Takes the first character of the combo text ("1" or "7"), converts it with
                    ' CDec and stores it as text. Format then pads it, so "7" becomes "07".
                    HanTaishouTuki = CDec(cboHantoshi.Text.Substring(0, 1))                   '対象月の取得
                    HanTaishouTuki = String.Format(("{0:00}"), Convert.ToDecimal(HanTaishouTuki))      '書式修正
                Catch ex As Exception
                    Message.showMessage("ERR0010", Me.Text) '共通エラーメッセージを表示
                    txtShiteiNen.Focus()                                'フォーカスの再設定
                    txtShiteiNen.SelectAll()                            '文字列の全選択
                    Return False                                        '戻値設定
                End Try
                '日付変換のチェック
                Try
                    ' The "year/month" text is converted implicitly to a Date on the first of that
                    ' month. A string that cannot be converted is reported as an invalid year.
                    HanTaishouDate = HanTaishouNen & "/" & HanTaishouTuki                     'Date型に
                Catch ex As Exception
                    Message.showMessage("ERR0010", Me.Text) '共通エラーメッセージを表示
                    txtShiteiNen.Focus()                                'フォーカスの再設定
                    txtShiteiNen.SelectAll()                            '文字列の全選択
                    Return False                                        '戻値設定
                End Try
                HanKyuyoFileNM = "K_" & HanTaishouNen & "_" & HanTaishouTuki & ".csv"        '半期指定時の給与ファイル名
                ' There are six slots for up to six salary months. The months found are packed
                ' from slot 0 in calendar order.
                ReDim Kyuyo_table(5)                                            '半期指定時の給与テーブルの配列数の再設定
                ' Tmp_i counts the months actually examined. The For counter cannot do this
                ' because it is moved back whenever a month has no file.
                Tmp_i = 1
                For HanKyuyoTableCount = 1 To 6                                 '六か月分処理を繰り返す
                    ' Guarantees that exactly six months are examined. For example, with the first
                    ' two months missing and the third present, the counter is rewound twice, the
                    ' third month lands in slot 0, and Tmp_i reaches 7 after the sixth month.
                    If Tmp_i > 6 Then
                        Exit For
                    End If
                    HanKyuyoFullPass = Kyuyo_FullPass & HanKyuyoFileNM                          '半期指定時の給与ファイルフルパス文字列
                    If System.IO.File.Exists(HanKyuyoFullPass) = True Then
                        '給与資料台帳テーブルの作成
                        Try
                            '処理実行
                            objCommand.Connection = OldbConnection
                            Call TempCreate.csvRead(HanKyuyoFullPass, Kyuyo_FullPass)
                            '対象期間でのデータの抽出
                            objCommand.CommandText = "SELECT 社員コード,氏名,支給日,総支給額,通勤手当,所得税 " &
                                                            "FROM TEMP.csv GROUP BY 支給日,社員コード,氏名,総支給額,通勤手当,所得税 "
                            Dim objAdapter4 As New System.Data.OleDb.OleDbDataAdapter(objCommand.CommandText, OldbConnection)      'データアダプタ
                            Dim ds4 As New System.Data.DataSet("Kyuyo_Table")
                            objAdapter4.SelectCommand = objCommand
                            ds.Clear()
                            objAdapter4.Fill(ds4, "Kyuyo_table")                                                              'データセットにフィル
                            ' The slot is the loop counter minus one. Because of the rewinds, this
                            ' equals the number of months already found, not the month's position
                            ' in the half year.
                            Kyuyo_table(HanKyuyoTableCount - 1) = ds4.Tables("Kyuyo_Table")
                            Me.Kyuyo_DataCount = Kyuyo_DataCount + 1
                        Catch ex As Exception                                   '例外処理
                            Return False
                        Finally
                            Call TempCreate.TempDelete()
                        End Try
                    Else
                        If HanKyuyoTableCount = 0 Then
                            HanKyuyoTableCount = 0                                          'ファイルが無い月はテーブル位置を進めない
                        Else
                            ' Moving the counter back by one cancels the coming Next, so the next
                            ' month found reuses the same slot.
                            HanKyuyoTableCount = HanKyuyoTableCount - 1
                        End If
                    End If
                    ' Goes to the next month. A half year starting in January or July never
                    ' crosses a year boundary.
                    HanTaishouDate = HanTaishouDate.AddMonths(1)
                    ' The Date is turned into text with the current culture format. Year is then
                    ' read from characters 0–3 and month from 5–6, which requires a form such as
                    ' yyyy/MM/dd.
                    ReturnStr = HanTaishouDate
                    HanTaishouNen = ReturnStr.Substring(0, 4)
                    HanTaishouTuki = ReturnStr.Substring(5, 2)
                    HanKyuyoFileNM = "K_" & HanTaishouNen & "_" & HanTaishouTuki & ".csv"
                    Tmp_i = Tmp_i + 1
                Next
                '賞与資料台帳テーブルの作成
                '初期処理
                Dim HanSyouyoCSVPASS As String                                         '半期指定時の賞与ファイルフルパス文字列
                ' The bonus pass starts again from the first month of the half year, using the
                ' same combo and year inputs as the salary pass.
                HanTaishouNen = txtShiteiNen.Text                                         '対象年の取得
                HanTaishouTuki = CDec(cboHantoshi.Text.Substring(0, 1))                   '対象月の取得
                HanTaishouTuki = String.Format(("{0:00}"), Convert.ToDecimal(HanTaishouTuki))       '書式修正
                HanTaishouDate = HanTaishouNen & "/" & HanTaishouTuki               '処理対象日付のセット
                HanTaishouYobi = HanTaishouDate 'テンポラリー処理年月日文字列
                HanSyouyoFileNM = "S_" & HanTaishouNen & "_" & HanTaishouTuki & ".csv"         '半期指定時の賞与ファイル名
                ' The bonus tables are packed into slots 0 to 5 in the same way, using Tmp_i and a
                ' rewound counter.
                ReDim Syouyo_table(5)                                                      '半期指定時の賞与テーブルの配列数の再設定
                Tmp_i = 1
                For HanSyouyoTableCount = 1 To 6                                           '六か月分処理を繰り返す
                    If Tmp_i > 6 Then
                        Exit For
                    End If
                    HanSyouyoCSVPASS = Kyuyo_FullPass & HanSyouyoFileNM
                    If System.IO.File.Exists(HanSyouyoCSVPASS) = True Then                                         'ファイルの存在チェック
                        Try
                            '処理実行
                            objCommand.Connection = OldbConnection
                            Call TempCreate.csvRead(HanSyouyoCSVPASS, Me.Kyuyo_FullPass)
                            '対象期間でのデータの抽出
                            objCommand.CommandText = "SELECT 社員コード,氏名,支給日,総支給額,通勤手当,所得税 " &
                                                        "FROM  TEMP.csv " &
                                                        "GROUP BY 支給日,社員コード,氏名,総支給額,通勤手当,所得税"
                            Dim objAdapter5 As New System.Data.OleDb.OleDbDataAdapter(objCommand.CommandText, OldbConnection)      'データアダプタ
                            Dim ds5 As New System.Data.DataSet("Syouyo_Table")
                            objAdapter5.SelectCommand = objCommand
                            ds.Clear()
                            objAdapter5.Fill(ds5, "Syouyo_Table")                                                              'データセットにフィル
                            ' As with salary, the slot index equals the number of bonus months
                            ' already found.
                            Me.Syouyo_table(HanSyouyoTableCount - 1) = ds5.Tables("Syouyo_Table")
                            Me.Syouyo_DataCount = Syouyo_DataCount + 1
                        Catch ex As Exception
                            Return False
                        Finally
                            Call TempCreate.TempDelete()
                        End Try

                    Else
                        If HanSyouyoTableCount = 0 Then
                            HanSyouyoTableCount = 0                                          'ファイルが無い月はテーブル位置を進めない
                        Else
                            ' Cancels the coming Next so that a month with no bonus file does not
                            ' leave an empty slot.
                            HanSyouyoTableCount = HanSyouyoTableCount - 1
                        End If
                    End If
                    HanTaishouDate = HanTaishouDate.AddMonths(1)
                    ' The same culture-dependent date-to-text step as in the salary loop gives the
                    ' next bonus file name.
                    HanTaishouYobi = HanTaishouDate
                    HanTaishouNen = HanTaishouYobi.Substring(0, 4)
                    HanTaishouTuki = HanTaishouYobi.Substring(5, 2)
                    HanSyouyoFileNM = "S_" & HanTaishouNen & "_" & HanTaishouTuki & ".csv"
                    Tmp_i = Tmp_i + 1
                Next
                ' Returns True even if no file was found in the half year. The counts tell the
                ' caller whether anything was loaded.
                Return True
        End Select
        Return False
    End Function
    ''------------------------------------------------------------------------------------------------------------------------------------------------------
    ''Region "データ作成処理系"
    ''-----------------------------------------------------------------------------------------------------------------------------------------------------
    '------------------------------------------------------------------------------------------------------------------------------------------
    '[Ver1]:新規

    '[機能]:データ取得処理

    '[ 機 能 ]:(1)画面入力項目チェック

    '[ 戻り値 ] :  True  --  画面入力項目チェック、データ作成処理に問題が無かった時
    '              False --  画面入力項目チェック、データ作成処理に問題があった時
    '------------------------------------------------------------------------------------------------------------------------------------------
    Private Function fc_GetData() As Boolean
        ' The inputs are validated before any file is touched. Validation also pads them to the
        ' digit widths that the file names need.
        If opt_Tangetsu.Checked = True Then         '指定された指定方法が単月の場合の処理
            If fc_Check_Tannen() = False Then
                '単月指定時入力項目のチェック
                Return False
            End If
        Else
            If fc_Check_Hantoshi() = False Then     '指定された指定方法が半期の場合の処理
                '半年指定時の項目チェック処理
                Return False
            End If
        End If
        '指定された年月日現在の給与、賞与データの取得
        Kyuyo_DataCount = 0
        ' Both counts must be zero before the read, because fc_GetKyuyoShouyo only adds to them.
        Syouyo_DataCount = 0
        ' False here can come without any message, for example when an existing file fails to
        ' load.
        If fc_GetKyuyoShouyo() = False Then               '給与、賞与データの取得、取得されなかった場合
            Return False
        End If
        ' If no salary or bonus file exists for the period, the user gets one "no data" message
        ' and nothing is printed.
        If Kyuyo_DataCount = 0 And Syouyo_DataCount = 0 Then                    '該当データなしの場合の処理
            Message.showMessage("ERR0014", Me.Text)                             '共通エラーメッセージ"該当データがありません"
            Return False
        End If
        ' The summing step for the chosen mode sizes and fills the shared arrays.
        ' fc_Create_WorkTable later reads them using Max_GyoCount.
        If opt_Tangetsu.Checked = True Then         '指定された指定方法が単月の場合の処理
            If fc_Sum_KyuyoSyouyo_Tannen() = False Then
                Return False
            End If
        ElseIf opt_Hantoshi.Checked = True Then         '指定された指定方法が半期の場合の処理
            If fc_Sum_KyuyoSyouyo_Hantoshi() = False Then
                Return False
            End If
        End If
        Return True
    End Function
    '------------------------------------------------------------------------------------------------------------------------------------------------------
    '[Ver1]:新規

    '[機能]:単月時の年月入力チェック処理

    '[ 機 能 ]:(1)単月時の年月入力チェック処理
    '            画面上金額項目にない必要項目入力のチェック

    '[ 戻り値 ] :  True  - 問題ない場合
    '              False - 利用者が直す項目がある場合
    '------------------------------------------------------------------------------------------------------------------------------------------------------
    Private Function fc_Check_Tannen() As Boolean
        ' The checks run in order: empty, non-numeric, not positive, then for the month above 12.
        ' Focus goes to the first field that fails.
        Dim IntTemp As Integer                                          '存在チェック用テンポラリー
        If txtTannenYYYY.Text = "" Then
            Message.showMessage("ERR0005", Me.Text)                     '共通エラーメッセージ"必須項目が未入力です"
            txtTannenYYYY.Focus()                                       'フォーカスの再設定
            txtTannenYYYY.SelectAll()                                   '文字列の全選択
            Return False
        End If
        If Integer.TryParse(txtTannenYYYY.Text, IntTemp) = False Then
            Message.showMessage("ERR0001", Me.Text)                     '共通エラーメッセージ"数字を入力してください"
            txtTannenYYYY.Focus()                                       'フォーカスの再設定
            txtTannenYYYY.SelectAll()                                   '文字列の全選択
            Return False
        End If
        If CLng(txtTannenYYYY.Text) <= 0 Then
            Message.showMessage("ERR0010", Me.Text)                     '共通エラーメッセージ"不正な年です"
            txtTannenYYYY.Focus()                                       'フォーカスの再設定
            txtTannenYYYY.SelectAll()                                   '文字列の全選択
            Return False
        End If
        If TxtTannenMM.Text = "" Then
            Message.showMessage("ERR0005", Me.Text)                     '共通エラーメッセージ"必須項目が未入力です"
            TxtTannenMM.Focus()                                         'フォーカスの再設定
            TxtTannenMM.SelectAll()                                     '文字列の全選択
            Return False
        End If
        If Integer.TryParse(TxtTannenMM.Text, IntTemp) = False Then
            Message.showMessage("ERR0001", Me.Text)                     '共通エラーメッセージ"数字を入力してください"
            TxtTannenMM.Focus()                                         'フォーカスの再設定
            TxtTannenMM.SelectAll()                                     '文字列の全選択
            Return False
        End If
        If CLng(TxtTannenMM.Text) <= 0 Or CDec(TxtTannenMM.Text) > 12 Then
            Message.showMessage("ERR0010", Me.Text)                     '共通エラーメッセージ"不正な月です"
            TxtTannenMM.Focus()                                         'フォーカスの再設定
            TxtTannenMM.SelectAll()                                     '文字列の全選択
            Return False
        End If
        ' Pads the year to four digits and the month to two, for example "4" becomes "04".
        ' fc_GetKyuyoShouyo builds "K_yyyy_mm.csv" from these fields.
        txtTannenYYYY.Text = String.Format(("{0:0000}"), Convert.ToDecimal(txtTannenYYYY.Text))               '書式修正
        TxtTannenMM.Text = String.Format(("{0:00}"), Convert.ToDecimal(TxtTannenMM.Text))                  '書式修正
        Return True
    End Function
    '------------------------------------------------------------------------------------------------------------------------------------------------------
    '[Ver1]:新規
    '[機能]:半期時の年月（月はコンボボックスなのでチェックの必要はない）入力チェック処理
    '[ 機 能 ]:(1)半期時の年月（月はコンボボックスなのでチェックの必要はない）入力チェック処理
    '           画面上金額項目にない必要項目入力のチェック
    '[ 戻り値 ] :  True  - 問題ない場合
    '              False - 利用者が直す項目がある場合
    '------------------------------------------------------------------------------------------------------------------------------------------------------
    Private Function fc_Check_Hantoshi() As Boolean
        ' An empty year fails TryParse and is reported as an invalid year. There is no separate
        ' "required" message for it.
        Dim IntTemp As Integer                                          '存在チェック用テンポラリー
        If Integer.TryParse(txtShiteiNen.Text, IntTemp) = False Then
            Message.showMessage("ERR0010", Me.Text)                     '共通エラーメッセージ"不正な年です"
            txtShiteiNen.Focus()                                       'フォーカスの再設定
            txtShiteiNen.SelectAll()                                   '文字列の全選択
            Return False
        End If
        If CLng(txtShiteiNen.Text) <= 0 Then
            Message.showMessage("ERR0010", Me.Text)                     '共通エラーメッセージ"不正な年月日です"
            txtShiteiNen.Focus()                                        'フォーカスの再設定
            txtShiteiNen.SelectAll()                                    '文字列の全選択
            Return False
        End If
        If CommonLibrary.LenB(txtShiteiNen.Text) > 4 Then
            Message.showMessage("ERR0010", Me.Text)                     '共通エラーメッセージ"不正な年月日です"
            txtShiteiNen.Focus()                                        'フォーカスの再設定
            txtShiteiNen.SelectAll()                                    '文字列の全選択
            Return False
        End If
        ' The combo is the only other half-year input. Its first character decides the start month
        ' later.
        If cboHantoshi.Text = "" Then
            Message.showMessage("ERR0005", Me.Text)                     '共通エラーメッセージ"必須項目が未入力です"
            cboHantoshi.Select()
            Return False
        End If
        ' Only the year is normalized here. The month comes from the combo text each time it is
        ' needed.
        txtShiteiNen.Text = String.Format(("{0:0000}"), Convert.ToDecimal(txtShiteiNen.Text))            ''書式修正

        Return True
    End Function
    '------------------------------------------------------------------------------------------------------------------------------------------------------
    '[Ver1]:新規
    '[機能]:単月時の集計処理
    '[ 機 能 ]:(1)単月時の給与、賞与データの集計処理
    '[ 戻り値 ] :  True  - 問題ない場合
    '              False - 資料台帳が不正な場合
    '------------------------------------------------------------------------------------------------------------------------------------------------------
    Private Function fc_Sum_KyuyoSyouyo_Tannen() As Boolean
        ' Report rows for a single month: row 0 is salary and row 1 is bonus when both exist, and
        ' the last row is the blank totals row. With bonus only, row 0 is bonus.
        If opt_Tangetsu.Checked = True Then 'とりあえず切り分け
            Dim szWork_Date As String               '計算用テンポラリ(支給日)
            Dim lw_Kazei_Shikyu As Long             '計算用テンポラリ(課税支給額)
            Dim i As Integer                        '汎用カウンター
            Dim j As Integer                        '汎用カウンター
            Dim p As Integer                        '汎用カウンター
            If Kyuyo_DataCount <> 0 Then
                'ワークテーブル作成処理
                If Syouyo_DataCount <> 0 Then
                    ' Three rows are salary, bonus and totals. p_Create_WorkKaraoke(3) gives
                    ' arrays of four elements, so the arrays are one element larger than the rows
                    ' printed.
                    Max_GyoCount = 3
                    Call p_Create_WorkKaraoke(Max_GyoCount)
                Else
                    Max_GyoCount = 2
                    Call p_Create_WorkKaraoke(Max_GyoCount)
                End If

                '現在月の給与処理
                Try
                    ' In single-month mode Kyuyo_DataCount is at most 1, so the outer loop runs
                    ' once over slot 0.
                    For i = 0 To Kyuyo_DataCount - 1                                        '該当月の給与資料台帳を参照し該当レコードごとの処理
                        For j = 0 To Kyuyo_table(i).Rows.Count - 1                          '該当レコードごとの処理
                            ' A null pay date leaves the date blank instead of failing, but the
                            ' amount columns are still converted.
                            Dim Tmp_Date_Value As Boolean = IsDBNull(Kyuyo_table(i).Rows(j)("支給日")) '空文字検出用テンポラリー
                            If Tmp_Date_Value = False Then
                                szWork_Date = CStr(Kyuyo_table(0).Rows(j)("支給日"))
                                ' The pay date must start with eight digits, year, month and day.
                                ' These become "yyyy年mm月dd日". A shorter value throws, and that is
                                ' reported as ERR0019.
                                szWork_Date = szWork_Date.Substring(0, 4) & "年" & szWork_Date.Substring(4, 2) & "月" & szWork_Date.Substring(6, 2) & "日"              '支給日の月を取得エラーの場合資料台帳が不正です
                            Else
                                szWork_Date = ""
                            End If
                            ' CLng throws on a null or non-numeric amount, and that is also
                            ' reported through ERR0019.
                            lw_Kazei_Shikyu = CLng(Kyuyo_table(0).Rows(j)("総支給額"))         'データテーブルより総支給額のレコード取得
                            Dim llw_TuukinTeate As Long                 '計算用に変数に代入
                            llw_TuukinTeate = CLng(Kyuyo_table(0).Rows(j)("通勤手当"))          'データテーブルより通勤手当のレコード取得
                            Kubun(0) = "給与"
                            ' Each employee row overwrites the date, so the row shows the pay date
                            ' of the last record read.
                            SiharaiDate(0) = szWork_Date
                            ' Ninzu counts grouped rows. Two rows for the same employee with
                            ' different amounts count as two people.
                            Ninzu(0) = Ninzu(0) + 1
                            ' Taxable pay is gross pay minus the commuting allowance. For example,
                            ' gross 300000 with commuting 10000 adds 290000 here and 10000 to
                            ' non-taxable pay.
                            KazeiShikyugaku(0) = CLng(KazeiShikyugaku(0) + lw_Kazei_Shikyu - llw_TuukinTeate)
                            Zeigaku(0) = CLng(Zeigaku(0) + CLng(Kyuyo_table(0).Rows(j)("所得税")))      'データテーブルより税額のレコード取得
                            HikazeiShikyugaku(0) = CLng(HikazeiShikyugaku(0) + llw_TuukinTeate)    '非課税支給額の数字を集計
                        Next
                    Next
                    '現在処理月の賞与があればその処理
                    If Syouyo_DataCount = 1 Then
                        For j = 0 To Syouyo_DataCount - 1                       '該当月の賞与があればその処理
                            For p = 0 To Syouyo_table(j).Rows.Count - 1         '該当月の賞与資料台帳を参照し該当レコードごとの処理
                                Dim Tmp_Date_Value As Boolean = IsDBNull(Syouyo_table(0).Rows(p)("支給日"))
                                If Tmp_Date_Value = False Then
                                    szWork_Date = CStr(Syouyo_table(0).Rows(p)("支給日"))
                                    szWork_Date = szWork_Date.Substring(0, 4) & "年" & szWork_Date.Substring(4, 2) & "月" & szWork_Date.Substring(6, 2) & "日"
                                Else
                                    szWork_Date = ""
                                End If
                                lw_Kazei_Shikyu = CLng(Syouyo_table(0).Rows(p)("総支給額"))
                                Kubun(1) = "賞与"
                                SiharaiDate(1) = szWork_Date
                                Ninzu(1) = Ninzu(1) + 1
                                ' For bonus the whole gross amount is taxable, and the non-taxable
                                ' column is set to zero.
                                KazeiShikyugaku(1) = CLng(KazeiShikyugaku(1) + lw_Kazei_Shikyu)
                                Zeigaku(1) = CLng(Zeigaku(1) + CLng(Syouyo_table(0).Rows(p)("所得税")))
                                HikazeiShikyugaku(1) = 0
                            Next
                        Next
                    End If
                Catch ex As Exception
                    Message.showMessage("ERR0019", Me.Text) '目的の表示資料と作成資料が違う時
                    Return False
                End Try
            ElseIf Syouyo_DataCount <> 0 Then 'Syouyoだけを見る場合の処理
                ' Bonus only: row 0 is bonus and row 1 is the blank totals row.
                Max_GyoCount = 2
                Call p_Create_WorkKaraoke(Max_GyoCount)
                Try
                    'Syouyoテーブルだけがある場合の処理
                    For i = 0 To Syouyo_DataCount - 1                                       '該当月の賞与があればその処理
                        For j = 0 To Syouyo_table(i).Rows.Count - 1                         '該当月の賞与資料台帳を参照し該当レコードごとの処理
                            ' Same conversions as the salary loop. Any bad value ends the summing
                            ' with ERR0019.
                            Dim Tmp_Date_Value As Boolean = IsDBNull(Syouyo_table(0).Rows(j)("支給日"))
                            If Tmp_Date_Value = False Then
                                szWork_Date = CStr(Syouyo_table(0).Rows(j)("支給日"))
                                szWork_Date = szWork_Date.Substring(0, 4) & "年" & szWork_Date.Substring(4, 2) & "月" & szWork_Date.Substring(6, 2) & "日"
                            Else
                                szWork_Date = ""
                            End If
                            lw_Kazei_Shikyu = CLng(Syouyo_table(0).Rows(j)("総支給額"))
                            Kubun(0) = "賞与"
                            SiharaiDate(0) = szWork_Date
                            Ninzu(0) = Ninzu(0) + 1
                            KazeiShikyugaku(0) = CLng(KazeiShikyugaku(0) + lw_Kazei_Shikyu)
                            Zeigaku(0) = CLng(Zeigaku(0) + CLng(Syouyo_table(0).Rows(j)("所得税")))
                            HikazeiShikyugaku(0) = 0
                        Next
                    Next
                Catch ex As Exception
                    Message.showMessage("ERR0019", Me.Text) '目的の表示資料と作成資料が違う時
                    Return False
                End Try
            End If
        End If
        Return True
    End Function
    '------------------------------------------------------------------------------------------------------------------------------------------------------
    '[Ver1]:新規
    '[機能]:6ヶ月毎の計算処理
    '[ 機 能 ]:(1)半期時の給与、賞与データの集計処理
    '[ 戻り値 ] :  True  - 問題ない場合
    '              False - 資料台帳が不正な場合
    '------------------------------------------------------------------------------------------------------------------------------------------------------
    Private Function fc_Sum_KyuyoSyouyo_Hantoshi() As Boolean
        ' Half-year layout with K salary months and S bonus months: rows 0 to K-1 are salary, row
        ' K is an empty separator, bonus rows start at K+1, and the last row is totals. That gives
        ' K+S+2 rows, or K+1 rows when there is no bonus.
        If opt_Hantoshi.Checked = True Then      '指定された指定方法が半期の場合の処理
            If Kyuyo_DataCount <> 0 Then            '給与データがある場合の処理
                Select Case Syouyo_DataCount
                    Case 0
                        ' With no bonus there is no separator. Row K is itself the totals row, so
                        ' K=6 gives 7 rows.
                        Max_GyoCount = Kyuyo_DataCount + 1
                        Call p_Create_WorkKaraoke(Max_GyoCount)
                    Case 1
                        ' Cases 1 and 2 follow the same formula as Case Else. For example K=5, S=1
                        ' gives 8 rows: salary 0–4, separator 5, bonus 6, totals 7.
                        Max_GyoCount = Kyuyo_DataCount + 3
                        Call p_Create_WorkKaraoke(Max_GyoCount)
                    Case 2
                        Max_GyoCount = Kyuyo_DataCount + 4
                        Call p_Create_WorkKaraoke(Max_GyoCount)
                    Case Else
                        Max_GyoCount = Kyuyo_DataCount + Syouyo_DataCount + 2
                        Call p_Create_WorkKaraoke(Max_GyoCount)
                End Select
                Dim szWork_Date As String                       '計算用テンポラリ(支給日)
                Dim lw_Kazei_Shikyu As Long                     '計算用テンポラリ(課税支給額)
                Dim i As Integer                                '汎用カウンター
                Dim j As Integer = 0                            '汎用カウンター
                Dim k As Integer                                '汎用カウンター
                Dim l As Integer                                '汎用カウンター
                Try
                    ' The loop runs up to K inclusive. The extra pass zeroes row K, so the report
                    ' shows it as blank, and then jumps to the bonus part.
                    For i = 0 To Kyuyo_DataCount '該当月の給与データを参照し該当レコードごとの処理
                        If i = Kyuyo_DataCount Then
                            KazeiShikyugaku(i) = 0
                            Ninzu(i) = 0
                            HikazeiShikyugaku(i) = 0
                            Zeigaku(i) = 0
                            ' Leaving the loop early skips the Next, so the salary index never
                            ' goes past K.
                            GoTo Syouyo_Jyoumon
                        Else
                            For j = 0 To Kyuyo_table(i).Rows.Count - 1                    '該当レコードごとの処理
                                Dim Tmp_Date_Value As Boolean = IsDBNull(Kyuyo_table(i).Rows(j)("支給日"))               '空文字検出用テンポラリー
                                If Tmp_Date_Value = False Then
                                    szWork_Date = CStr(Kyuyo_table(i).Rows(j)("支給日"))
                                    szWork_Date = szWork_Date.Substring(0, 4) & "年" & szWork_Date.Substring(4, 2) & "月" & szWork_Date.Substring(6, 2) & "日"   '支給日の書式変換
                                Else
                                    szWork_Date = ""
                                End If
                                ' Each month's taxable pay is again gross minus commuting
                                ' allowance, and the commuting allowance is added to that month's
                                ' non-taxable pay.
                                lw_Kazei_Shikyu = CLng(Kyuyo_table(i).Rows(j)("総支給額"))
                                Dim llw_TuukinTeate As Long
                                llw_TuukinTeate = CLng(Kyuyo_table(i).Rows(j)("通勤手当"))    'データテーブルより通勤手当のレコード取得
                                ' Each salary month gets its own row, whose index is its packed
                                ' slot number.
                                Kubun(i) = "給与"
                                SiharaiDate(i) = szWork_Date
                                Ninzu(i) = Ninzu(i) + 1
                                KazeiShikyugaku(i) = CLng(KazeiShikyugaku(i) + lw_Kazei_Shikyu - llw_TuukinTeate)
                                Zeigaku(i) = CLng(Zeigaku(i) + CLng(Kyuyo_table(i).Rows(j)("所得税")))    'データテーブルより税額のレコード取得
                                HikazeiShikyugaku(i) = CLng(HikazeiShikyugaku(i) + llw_TuukinTeate)
                            Next
                        End If
                    Next
Syouyo_Jyoumon:
                    '処理対象月の賞与がある場合の処理
                    If Syouyo_DataCount <> 0 Then
                        ' Bonus rows start one row after the separator row K.
                        j = Kyuyo_DataCount + 1
                        For k = 0 To Syouyo_DataCount - 1                                       '該当データがある場合の処理
                            For l = 0 To Syouyo_table(k).Rows.Count - 1                         '該当月の賞与資料台帳を参照し該当レコードごとの処理
                                Dim Tmp_Date_Value As Boolean = IsDBNull(Syouyo_table(k).Rows(l)("支給日"))        '空文字検出用テンポラリー
                                If Tmp_Date_Value = False Then
                                    szWork_Date = CStr(Syouyo_table(k).Rows(l)("支給日"))
                                    szWork_Date = szWork_Date.Substring(0, 4) & "年" & szWork_Date.Substring(4, 2) & "月" & szWork_Date.Substring(6, 2) & "日"          '支給日の月を取得エラーの場合資料台帳が不正です
                                Else
                                    szWork_Date = ""
                                End If
                                lw_Kazei_Shikyu = CLng(Syouyo_table(k).Rows(l)("総支給額"))         'データテーブルより課税支給額のレコード取得
                                Kubun(j) = "賞与"
                                SiharaiDate(j) = szWork_Date
                                Ninzu(j) = Ninzu(j) + 1
                                KazeiShikyugaku(j) = CLng(KazeiShikyugaku(j) + lw_Kazei_Shikyu)
                                Zeigaku(j) = CLng(Zeigaku(j) + CLng(Syouyo_table(k).Rows(l)("所得税")))
                                HikazeiShikyugaku(j) = 0
                            Next
                            ' The row moves forward once per bonus month, not once per record. All
                            ' records of one bonus file add up in the same row.
                            j = j + 1
                        Next
                    End If
                Catch ex As Exception
                    Message.showMessage("ERR0019", Me.Text) '目的の表示資料と作成資料が違う時
                    Return False
                End Try
            ElseIf Syouyo_DataCount <> 0 Then                          '該当データが給与がない場合の処理
                ' Bonus only: rows 0 to S-1 are bonus, and row S is totals, with no separator row.
                Dim szWork_Date As String '計算用テンポラリ(支給日)
                Dim lw_Kazei_Shikyu As Long  '計算用テンポラリ(課税支給額)
                Dim j As Integer
                Dim k As Integer
                Select Case Syouyo_DataCount
                    Case 1
                        ' All three cases give S+1 rows, for example 2 bonus months give 3 rows.
                        Max_GyoCount = 2
                        Call p_Create_WorkKaraoke(Max_GyoCount)
                    Case 2
                        Max_GyoCount = 3
                        Call p_Create_WorkKaraoke(Max_GyoCount)
                    Case Else
                        Max_GyoCount = Syouyo_DataCount + 1
                        Call p_Create_WorkKaraoke(Max_GyoCount)
                End Select
                Try
                    'Syouyoテーブルだけがある場合の処理
                    For j = 0 To Syouyo_DataCount - 1                                       '該当月の賞与があればその処理
                        If j = Syouyo_DataCount Then
                            GoTo Out_List
                        Else
                            For k = 0 To Syouyo_table(j).Rows.Count - 1                         '該当月の賞与資料台帳を参照し該当レコードごとの処理
                                Dim Tmp_Date_Value As Boolean = IsDBNull(Syouyo_table(j).Rows(k)("支給日"))
                                If Tmp_Date_Value = False Then
                                    szWork_Date = CStr(Syouyo_table(j).Rows(k)("支給日"))
                                    szWork_Date = szWork_Date.Substring(0, 4) & "年" & szWork_Date.Substring(4, 2) & "月" & szWork_Date.Substring(6, 2) & "日"
                                Else
                                    szWork_Date = ""
                                End If
                                lw_Kazei_Shikyu = CLng(Syouyo_table(j).Rows(k)("総支給額"))
                                ' The row index is the slot index j, so bonus month j goes to row
                                ' j.
                                Kubun(j) = "賞与"
                                SiharaiDate(j) = szWork_Date
                                Ninzu(j) = Ninzu(j) + 1
                                KazeiShikyugaku(j) = CLng(KazeiShikyugaku(j) + lw_Kazei_Shikyu)
                                Zeigaku(j) = CLng(Zeigaku(j) + CLng(Syouyo_table(j).Rows(k)("所得税")))
                                HikazeiShikyugaku(j) = 0
                            Next
                        End If
                    Next
                Catch ex As Exception
                    Message.showMessage("ERR0019", Me.Text) '目的の表示資料と作成資料が違う時
                    Return False
                End Try
            End If
        End If
' Reached by normal completion and by the jump from the bonus-only loop. The result is True in
' both cases, and also when neither option was checked.
Out_List:
        Return True
    End Function

    '------------------------------------------------------------------------------------------------------------------------------------------------------
    '[Ver1]:新規
    '[機能]:合計行含めた数字での計算用配列作成処理
    '[ 機 能 ]:(1)ワークテーブル用配列の再設定
    '[ 戻り値 ] : なし
    '------------------------------------------------------------------------------------------------------------------------------------------------------
    Private Sub p_Create_WorkKaraoke(ByVal icount As Integer)
        ' ReDim without Preserve gives fresh zeroed arrays, so every summing run starts from zero.
        ' ReDim(icount) creates icount+1 elements (0 to icount), one more than the rows written
        ' out.
        ReDim Kubun(icount)                 'ワークテーブル用区分配列
        ReDim SiharaiDate(icount)           'ワークテーブル用支給日配列
        ReDim Ninzu(icount)                 'ワークテーブル用人員配列
        ReDim KazeiShikyugaku(icount)       'ワークテーブル用課税支給額配列
        ReDim Zeigaku(icount)               'ワークテーブル用税額配列
        ReDim HikazeiShikyugaku(icount)     'ワークテーブル用非課税支給額配列
    End Sub
    '------------------------------------------------------------------------------------------------------------------------------------------------------
    '[Ver1]:新規
    '[機能]:印刷ワークテーブル作成処理
    '[ 機 能 ]:(1)集計結果から印刷用ワークテーブルを作成する
    '[ 戻り値 ] : DataTable -- 印刷用ワークテーブル
    '------------------------------------------------------------------------------------------------------------------------------------------------------
    Private Function fc_Create_WorkTable() As System.Data.DataTable
        ' Builds a new table on each call. The local Work_Table hides the field of the same name,
        ' and the callers store the returned table in the field.
        Try
            Dim objNewRow As DataRow                                     'レコード用テンポラリー
            Dim intRow As Integer                                        '処理最大行数用
            Dim Work_Table As New DataTable                              '印刷用ワークテーブル作成用
            Dim TaiyouNen As String                                      '対象年の文字列
            Dim TaiyouTuki As String                                     '対象月の文字列
            Dim TaiyouTuki2 As String                                    '対象月の文字列
            'テーブルスキーマの設定
            Work_Table.Columns.Add("JigyoshoNM", GetType(System.String))
            Work_Table.Columns.Add("Kikan", GetType(System.String))
            Work_Table.Columns.Add("Kubun", GetType(System.String))
            Work_Table.Columns.Add("Shiharaibi", GetType(System.String))
            Work_Table.Columns.Add("Ninzu", GetType(System.Int32))
            Work_Table.Columns.Add("KazeiShikyugaku", GetType(System.Int64))
            Work_Table.Columns.Add("Zeigaku", GetType(System.Int64))
            Work_Table.Columns.Add("HikazeiShikyugaku", GetType(System.Int64))
            'データの設定処理
            For intRow = 0 To Max_GyoCount - 1
                '行を取得
                objNewRow = Work_Table.NewRow()
                '情報の設定
                objNewRow("JigyoshoNM") = Common.strCompanyName                                                                     '事業所処理
                ' The last row carries only the company name, with blank text and null numbers.
                ' Kikan is never set on this row.
                If intRow = Max_GyoCount - 1 Then                                                                                   '合計行処理
                    objNewRow("Kubun") = ""                                                                                     '区分
                    objNewRow("Shiharaibi") = ""                                                                                '支給日
                    objNewRow("Ninzu") = System.DBNull.Value                                                                           '人員
                    objNewRow("KazeiShikyugaku") = System.DBNull.Value                                                                 '課税支給額
                    objNewRow("Zeigaku") = System.DBNull.Value                                                                         '税額
                    objNewRow("HikazeiShikyugaku") = System.DBNull.Value                                                               '非課税支給額
                    Work_Table.Rows.Add(objNewRow)                                         '行を追加
                    ' This row is always the last iteration anyway, so Exit For only ends the loop
                    ' directly.
                    Exit For
                Else
                    If opt_Tangetsu.Checked = True Then                              '単月指定時の処理
                        TaiyouNen = txtTannenYYYY.Text                          '単月指定対象年取得
                        TaiyouTuki = TxtTannenMM.Text                           '単月指定対象月取得
                        ' The period text is the padded year and month plus the era text shown in
                        ' txtWareki.
                        objNewRow("Kikan") = "計算期間　" & TaiyouNen & "年" & TaiyouTuki & "月度" & txtWareki.Text       '対象期間
                        objNewRow("Kubun") = Kubun(intRow)                          '区分
                        objNewRow("Shiharaibi") = SiharaiDate(intRow)               '支給日
                        ' A zero becomes DBNull so the report prints it blank. The separator row
                        ' of the half-year layout therefore appears empty.
                        If Ninzu(intRow) = 0 Then
                            objNewRow("Ninzu") = System.DBNull.Value                    '人員
                        Else
                            objNewRow("Ninzu") = Ninzu(intRow)
                        End If
                        If KazeiShikyugaku(intRow) = 0 Then
                            objNewRow("KazeiShikyugaku") = System.DBNull.Value             '課税支給額
                        Else
                            objNewRow("KazeiShikyugaku") = KazeiShikyugaku(intRow)
                        End If
                        If Zeigaku(intRow) = 0 Then
                            objNewRow("zeigaku") = System.DBNull.Value                         '税額
                        Else
                            objNewRow("Zeigaku") = Zeigaku(intRow)
                        End If
                        If HikazeiShikyugaku(intRow) = 0 Then
                            objNewRow("HikazeiShikyugaku") = System.DBNull.Value              '非課税支給額
                        Else
                            objNewRow("HikazeiShikyugaku") = HikazeiShikyugaku(intRow)
                        End If
                        Work_Table.Rows.Add(objNewRow)                              '行を追加
                    ElseIf opt_Hantoshi.Checked = True Then              '半期指定時の処理
                        TaiyouNen = txtShiteiNen.Text                           '半期指定対象年取得
                        ' The first character of the combo text gives the start month again, and
                        ' Format pads it to two digits.
                        TaiyouTuki = CDec(cboHantoshi.Text.Substring(0, 1))                       '対象月の取得
                        TaiyouTuki2 = ""
                        TaiyouTuki = String.Format(("{0:00}"), Convert.ToDecimal(TaiyouTuki))                  'テンポラリーの書式修正
                        ' The end month follows from the start month: "01" gives "06" and "07"
                        ' gives "12".
                        If TaiyouTuki = "01" Then                               '半年指定の場合の終了月の設定
                            TaiyouTuki2 = "06"
                        ElseIf TaiyouTuki = "07" Then
                            TaiyouTuki2 = "12"
                        End If
                        ' Gives "start year/month to end year/month" in one period string,
                        ' followed by the era text from txtWareki2.
                        objNewRow("Kikan") = "計算期間　" & TaiyouNen & "年" & TaiyouTuki & "月度～" & TaiyouNen & "年" & TaiyouTuki2 & "月度" & txtWareki2.Text       '対象期間
                        objNewRow("Kubun") = Kubun(intRow)                          '区分
                        objNewRow("Shiharaibi") = SiharaiDate(intRow)              '支給日
                        If Ninzu(intRow) = 0 Then
                            objNewRow("Ninzu") = System.DBNull.Value                    '人員
                        Else
                            objNewRow("Ninzu") = Ninzu(intRow)
                        End If
                        If KazeiShikyugaku(intRow) = 0 Then
                            objNewRow("KazeiShikyugaku") = System.DBNull.Value             '課税支給額
                        Else
                            objNewRow("KazeiShikyugaku") = KazeiShikyugaku(intRow)
                        End If
                        If Zeigaku(intRow) = 0 Then
                            objNewRow("zeigaku") = System.DBNull.Value                         '税額
                        Else
                            objNewRow("Zeigaku") = Zeigaku(intRow)
                        End If
                        If HikazeiShikyugaku(intRow) = 0 Then
                            objNewRow("HikazeiShikyugaku") = System.DBNull.Value                '非課税支給額
                        Else
                            objNewRow("HikazeiShikyugaku") = HikazeiShikyugaku(intRow)
                        End If
                        Work_Table.Rows.Add(objNewRow)                              '行を追加
                    End If
                End If
            Next
            Return Work_Table
        Catch ex As Exception
            ' Any failure shows ERR0019 and returns Nothing instead of a table.
            Message.showMessage("ERR0019", Me.Text) '目的の表示資料と作成資料が違う時
            Return Nothing
        End Try

    End Function
    '------------------------------------------------------------------------------------------------------------------------------------------
    '[Ver1]:新規

    '[機能]:印刷プレビュー処理

    '[ 機 能 ]:(1)印刷用ワークテーブルを作成し、プレビュー画面に表示する

    '[ 戻り値 ] : なし
    '------------------------------------------------------------------------------------------------------------------------------------------
    Private Sub p_Preview()
        '印刷用ワークテーブルの作成
        Work_Table = fc_Create_WorkTable()
        'プレビュー処理
        Dim frm As Report.frm_Preview                 'プレビュー呼び出し用テンポラリー
        ' A new report and preview form are created for each preview, so nothing from an earlier
        ' run carries over.
        Dim rpt As Report.rep_SyotokuzeiKeisansyo
        rpt = New Report.rep_SyotokuzeiKeisansyo
        frm = New Report.frm_Preview
        ' PREVIEW receives this form, the report object and the work table.
        frm.PREVIEW(Me, rpt, Work_Table)
        'データセットの破棄とテーブルの開放
        Work_Table.Clear()
        ' The field is cleared so that the next print or preview always builds its table again
        ' from the arrays.
        Work_Table = Nothing
        ' Resets the counts and releases the connection once the preview is done.
        Call p_Hensu_Shokika()
    End Sub
    '------------------------------------------------------------------------------------------------------------------------------------------
    '[Ver1]:新規

    '[機能]:印刷処理

    '[ 機 能 ]:(1)印刷用データテーブルにデータセットされたデータの印刷処理を行う

    '[ 戻り値 ] : なし
    '------------------------------------------------------------------------------------------------------------------------------------------
    Private Sub p_Print()
        Work_Table = fc_Create_WorkTable()                            '印刷用ワークテーブルの作成
        Dim rpt As Report.rep_SyotokuzeiKeisansyo
        rpt = New Report.rep_SyotokuzeiKeisansyo
        ' The report reads its data from the work table built just above.
        rpt.SetDataSource(Work_Table)
        ' One copy is sent straight to the printer with no dialog. The existing comment lists the
        ' order of the arguments.
        rpt.PrintToPrinter(1, False, 0, 0) '順に部数，ｶﾗｰ印刷，開始ページ番号，終了ページ番号
        ' The report is disposed right after printing. Preview leaves its report with the preview
        ' form instead.
        rpt.Dispose()
        'データセットの破棄とテーブルの開放
        Work_Table.Clear()
        Work_Table = Nothing
        ' As after a preview, the counts are reset and the connection is released.
        Call p_Hensu_Shokika()
    End Sub
    '------------------------------------------------------------
    '[Ver1]:新規

    '[機能]:変数初期化処理

    '[ 機 能 ]:(1)変数の初期化処理

    '[ 戻り値 ] : なし
    '------------------------------------------------------------
    Private Sub p_Hensu_Shokika()
        ' Resetting both counts here and again in fc_GetData keeps a later run from adding to old
        ' totals.
        Kyuyo_DataCount = 0                             'データテーブル給与データ数の初期化
        Syouyo_DataCount = 0                            'データテーブル賞与データ数の初期化
        ' The next fc_GetKyuyoShouyo call opens a new connection through p_Connection_Kyuyo, so
        ' disposing it here does not block another print.
        OldbConnection.Dispose()
        ' Focus returns to the year box of the active mode so that the user can enter the next
        ' period.
        If opt_Tangetsu.Checked = True Then
            txtTannenYYYY.Select()
        ElseIf opt_Hantoshi.Checked = True Then
            txtShiteiNen.Select()
        End If
    End Sub
End Class
