' Builds a yearly per-employee payroll ledger for the year and employees chosen on the form, then
' prints it or shows a preview. For each selected employee it reads up to twelve monthly salary
' CSV files (K_YYYY_MM.csv) and twelve bonus CSV files (S_YYYY_MM.csv) through the Jet OLE DB text
' driver, copies the values into parallel per-row arrays, and turns those arrays into one
' DataTable that a Crystal Reports report uses as its data source. Form load reads the configured
' paths, the company master (which also fills the year box) and the employee master, then lists
' the employees as code plus name. Print and Preview both run fc_Mainsyori, which for each
' employee calls fc_Get_Kyuyo_shouyo, fc_DataJyunbi and fc_CreateWorkTable in that order; these
' share state through form fields, counters and the single OldbConnection. After output or
' failure, p_Hensu_Shokika resets the counters and UpdateFlg so that the next run starts a new
' table.
Imports Library
Imports CrystalDecisions.CrystalReports
Imports CrystalDecisions.CrystalReports.Engine

Public Class frm_GensenChosyuBo
    '◆共通変数
    Public OldbConnection As New OleDb.OleDbConnection '// データベース・コネクション
    Public OldbTransaction As OleDb.OleDbTransaction '// Transaction
    ''' <summary>
    ''' Holds the four-character employee code that fc_Mainsyori cuts from the selected list entry.
    ''' fc_WorkKojin reads this field, not a parameter, to find the employee row, so it must be set
    ''' before fc_DataJyunbi runs for that employee.
    ''' </summary>
    Private strShainCD As String    '//選択された社員コードをコピー
    '◆環境変数
    Dim Foldar_Pass As String       ' データ格納パス
    Dim Jigyosho_FileNM As String   ' 事業所ファイル名
    Dim Jyugyoin_FileNM As String   ' 従業員ファイル名
    Dim SysInf As String            ' システム情報ＳＥＴ
    Dim Nentyou_option As Integer   '年調対象(1:固定)
    '◆読込専用変数
    Dim Jigyosho_FullPass As String
    ''' <summary>
    ''' The per-company folder: the data path, then the company code, then a backslash. It holds the
    ''' employee file and the K_ and S_ monthly CSVs, and the salary connection uses it as its data
    ''' source.
    ''' </summary>
    Dim Kyuyo_FullPass As String
    Dim Jyugyoin_FullPass As String
    'データ
    Dim JigyoshoCD As String                    '事業所コード（マスタより取得)
    Dim Jigyosho_Table As New DataTable              '事業所マスターDatatable
    ''' <summary>
    ''' After the ReDim in fc_Get_Kyuyo_shouyo this has twelve slots, filled in month order with
    ''' only the months whose file contains the employee. Slot n is therefore the n-th month found,
    ''' not calendar month n+1, and slots past Kyuyo_Data_Count stay Nothing.
    ''' </summary>
    Dim Kyuyo_table() As DataTable              '給与データDatatable ' 1value=1month
    ''' <summary>
    ''' The bonus tables use the same packing as Kyuyo_table: found bonus months fill slots 0, 1, 2
    ''' and so on, with no gaps for months that have no file or no row for the employee.
    ''' </summary>
    Dim Syouyo_table() As DataTable             '賞与データDatatable
    Dim ERR_CloseFlg As Integer = 0             'エラー時はフォームを閉じる
    ''' <summary>
    ''' This is the number of filled slots in Kyuyo_table for the current employee. fc_DataJyunbi
    ''' and fc_CreateWorkTable both read it, and fc_Mainsyori zeroes it only after both have run.
    ''' </summary>
    Dim Kyuyo_Data_Count As Integer = 0         '給与データカウント
    Dim Syouyo_DataCount As Integer = 0         '賞与データカウント
    ''' <summary>
    ''' The report data source. fc_CreateWorkTable creates it new while UpdateFlg is 0, then adds
    ''' rows for each further employee in the same run. p_Preview and p_Print clear it and set it to
    ''' Nothing after output.
    ''' </summary>
    Dim Work_Table As New DataTable            'データ受け渡し用
    ''' <summary>
    ''' Counts the employees that produced rows in the current run. A value of zero after the loop
    ''' means there is nothing to print and raises ERR0014.
    ''' </summary>
    Dim WorkTableCount As Integer = 0
    Dim Jyugyoin_Table As New DataTable     '在籍従業員データ DataTable
    ''' <summary>
    ''' fc_WorkKojin sets these employee fields, and every row of that employee copies them. They
    ''' are not cleared between employees, so a code that is not found in Jyugyoin_Table keeps the
    ''' previous employee's values.
    ''' </summary>
    Public Shimei As String                'DBから取得した氏名をコピー
    Public Seinengappi As String           'DBから取得した生年月日をコピー
    Public Seibetsu As String              'DBから取得した性別をコピー
    Public Taishoku As String              'DBから取得した退職日をコピー
    Public Adress1 As String
    Public Adress2 As String
    ''' <summary>
    ''' p_CreateWorkKaraoke rebuilds all of these per-row arrays with indices 0 to Max_GyoCount.
    ''' Salary values go in from index 0 upward and bonus values from index 13 upward.
    ''' fc_CreateWorkTable later turns every zero in them into DBNull.
    ''' </summary>
    Public Sonota_Shikyu() As Decimal      '給食を除く「その他支給額」
    Public Sonota_Koujo() As Decimal       'その他控除額
    Public Kihonkyu() As Long             '基本給
    Public Sikyu1() As Long               '支給内容1
    Public Sikyu2() As Long               '支給内容2
    Public Sikyu3() As Long               '支給内容3
    Public Sikyu4() As Long               '支給内容4
    Public Sikyu5() As Long               '支給内容5
    Public Tuukin() As Long               '通勤手当
    Public Kazeitaishou() As Long         '課税対象額
    Public SouShikyugaku() As Long        '総支給額
    Public Kenkohoken() As Long           '健康保険
    Public Kouseinenkin() As Long         '厚生年金
    Public Koyouhoken() As Long           '雇用保険
    ''' <summary>
    ''' This is the sum of the three insurance amounts, computed in fc_DataJyunbi and not read from
    ''' the CSV.
    ''' </summary>
    Public Shakaihoken() As Long          '社会保険計
    Public Syotokuzei() As Long           '所得税
    Public Jyuminzei() As Long            '住民税
    Public Koujo1() As Decimal              '控除1
    Public Koujo2() As Decimal              '控除2
    Public Koujo3() As Decimal
    ''' <summary>
    ''' This is read directly from the 総控除金額 column rather than summed from the deductions. A null
    ''' cell gives 0.
    ''' </summary>
    Public KoujoKei() As Long             '控除計
    Public Sashihikishikyu() As Long      '差引支給額
    Public Shikyubi() As String           '支給日
    Private SyoriNendo As String
    '配列：カウンタ変数
    Dim Max_GyoCount As Integer = 17    '給与＋賞与の合計(レコード数)
    '同じデータフラグ
    Dim UpdateFlg As Integer = 0
    '給与データｶｳﾝﾄ
    Dim KyuyoData_nothingCount As Integer = 0
    ''' <summary>
    ''' Counts bonus months whose file is missing. Neither p_Hensu_Shokika nor fc_Mainsyori resets
    ''' it, so it keeps growing across employees and runs.
    ''' </summary>
    Dim SyouyoData_nothingCount As Integer = 0
    '進捗画面bar
    Dim progress As New ProgressDialog()
    ''' <summary>
    ''' The number of selected list entries. It sets both the loop length in fc_Mainsyori and the
    ''' progress bar maximum, but the bar advances only for employees that actually produce rows.
    ''' </summary>
    Dim ListKensu As Integer

    Public Sub New()
        InitializeComponent()
        ' This call must follow InitializeComponent, because p_Contorol attaches handlers to
        ' designer controls that exist only after it.
        p_Contorol()
    End Sub
    '******************************************
    '   KeyDownイベント                       *
    '   [実行]Enterキーでフォーカス移動       *
    '******************************************
    Private Sub txt_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        ' On Enter, the year is validated. Empty text gives ERR0005, and text that does not parse
        ' as a Short gives ERR0001. Zero, a negative value, or text longer than four bytes gives
        ' ERR0010. Only a valid year is padded, converted to its era display, and moves focus to
        ' the employee list.
        Dim tempNendo As Integer
        Select Case e.KeyCode
            Case Keys.Enter
                ' SuppressKeyPress keeps the Enter key from reaching the text box itself, so the
                ' box does not react to it after the checks.
                e.SuppressKeyPress = True
                Select Case CType(sender, Control).Name
                    Case txtSyoriNendo.Name
                        If txtSyoriNendo.Text = "" Then
                            Message.showMessage("ERR0005", Me.Text)
                        ElseIf Not Short.TryParse(txtSyoriNendo.Text, tempNendo) Then
                            Message.showMessage("ERR0001", Me.Text)
                        ElseIf CLng(txtSyoriNendo.Text) <= 0 Then
                            Message.showMessage("ERR0010", Me.Text)
                        ElseIf CommonLibrary.LenB(txtSyoriNendo.Text) > 4 Then
                            Message.showMessage("ERR0010", Me.Text)
                        Else
                            ' Pads the year to four digits, so 25 becomes 0025. The file names
                            ' later in the form are built from this exact text, for example
                            ' K_2024_01.csv and S_2024_06.csv for 2024.
                            txtSyoriNendo.Text = String.Format("{0:0000}", Convert.ToDecimal(txtSyoriNendo.Text))
                            txtWareki.Text = CommonLibrary.fncJpnFormat_Display(txtSyoriNendo.Text)
                            lstShain.Focus()
                        End If
                End Select
            Case Keys.Escape
                ' Escape is only swallowed here; it neither closes the form nor clears the box.
                e.SuppressKeyPress = True
        End Select
    End Sub

    '***********************************************
    '*  Clickイベント 　　　　　　　　　　　　　　　　　　*
    '*  印刷・プレビュー・終了                       *
    '***********************************************
    Private Sub cmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' All three buttons share this handler and are told apart by control Name. Print asks for
        ' confirmation with INF0007 and runs only on OK. No puts focus back on the print button,
        ' and any other answer just returns. Preview skips the question. Both build the data with
        ' fc_Mainsyori first and stop if it returns False.
        Select Case CType(sender, Control).Name

            '印刷・この条件で作成した帳票の印刷・プレビュー
            Case cmd_Print.Name
                Select Case Message.showMessage("INF0007", Me.Text)
                    Case Windows.Forms.DialogResult.OK
                        If Not fc_Mainsyori() Then Exit Sub
                        p_Print()
                    Case Windows.Forms.DialogResult.No
                        cmd_Print.Select()
                        Exit Sub
                    Case Else
                        Exit Sub
                End Select

            Case cmd_Preview.Name
                If Not fc_Mainsyori() Then Exit Sub
                p_Preview()

                '終了・フォームを閉じる
            Case cmd_Exit.Name
                Me.Close()

            Case Else
                Exit Sub
        End Select
    End Sub

    '***********************************************
    '*  FORM_LOADイベント 　　　　　　　　　　　　　　　　　*
    '***********************************************
    Private Sub frm_GensenChosyuBo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        '環境変数設定
        Try
            ' Any failure while reading these settings ends in the catch below, which shows
            ' ERR0011 and closes the form.
            Foldar_Pass = xmlEdit.ReadConfig("Data_Path")
            Jigyosho_FileNM = xmlEdit.ReadConfig("Company_FileName")
            Jyugyoin_FileNM = xmlEdit.ReadConfig("Employee_FileName")
            SysInf = xmlEdit.ReadConfig("SysInf")
            ' The second character of SysInf is converted to a number. An empty SysInf, or one
            ' shorter than two characters, throws at Substring and so reaches ERR0011 here, before
            ' fc_CheckKankyohensu can report ERR0002.
            Nentyou_option = CInt(SysInf.Substring(1, 1))
            Jigyosho_FullPass = Foldar_Pass & Jigyosho_FileNM               '//事業所csvファイルフルパス
            ' The company folder already ends in a backslash, so file names are appended directly.
            ' The employee file lives inside the company folder, while the company file sits
            ' directly under the data path.
            Kyuyo_FullPass = Foldar_Pass & Common.strCompanyCode & "\"       '//給与データcsvフルパス
            Jyugyoin_FullPass = Kyuyo_FullPass & Jyugyoin_FileNM             '//従業員cvsファイルフルパス
            JigyoshoCD = Common.strCompanyCode                                              '//事業所コードセット
        Catch ex As Exception
            Message.showMessage("ERR0011", Me.Text)
            ERR_CloseFlg = 1
            Me.Close()
            Exit Sub
        End Try

        '環境変数チェック
        If Not fc_CheckKankyohensu() Then
            ' ERR_CloseFlg records that the form is closing because of a setup error; the method
            ' then stops before any connection is opened.
            ERR_CloseFlg = 1
            Me.Close()
            Exit Sub
        End If

        '事業所マスタのコネクション作成
        p_JigyoshoConnection()

        '事業所データ取得
        Try
            ' fc_GetJigyosho also fills the year boxes from the master's 処理年月 and disposes the
            ' connection when it succeeds. Any failure, including a company code with no matching
            ' row, is reported here as ERR0018.
            Jigyosho_Table = fc_GetJigyosho()
        Catch ex As Exception
            Message.showMessage("ERR0018", Me.Text)
            OldbConnection.Dispose()
            Me.Close()
            Exit Sub
        End Try

        '給与用コネクション作成
        p_Connection_Kyuyo()

        '従業員データ取得
        Try
            ' The employee read runs on the per-company connection opened just before it. The
            ' table it returns stays in memory, both for the list below and for lookups in
            ' fc_WorkKojin.
            Jyugyoin_Table = fc_GetJyugyoin()
        Catch ex As Exception
            Message.showMessage("ERR0015", Me.Text)
            Me.Close()
        End Try
        '従業員データ取得後はコネクションを解放。
        OldbConnection.Dispose()

        Call lstShain.ClearSelected()
        Call lstShain.Items.Clear()

        '社員リスト表示
        Dim strShainName As String
        Dim shainCode As String
        Dim strLstString As String
        ' Each list entry is the code, three spaces, then the name. fc_Mainsyori later takes the
        ' first four characters as the code, so the codes are expected to be exactly four
        ' characters long.
        For i As Integer = 0 To Jyugyoin_Table.Rows.Count - 1
            shainCode = CType(Jyugyoin_Table.Rows(i).Item("社員コード"), String)
            strShainName = CType(Jyugyoin_Table.Rows(i).Item("氏名"), String)

            strLstString = shainCode & "   " & strShainName
            Call lstShain.Items.Add(strLstString)
        Next
        txtSyoriNendo.Select()

    End Sub

    '***********************************************
    '*  コントロール制御
    '***********************************************
    Private Sub p_Contorol()
        ' Handlers are attached in code rather than by Handles clauses. All three buttons route to
        ' the one cmd_Click.
        AddHandler txtSyoriNendo.KeyDown, AddressOf txt_KeyDown

        AddHandler cmd_Print.Click, AddressOf cmd_Click                    '印刷
        AddHandler cmd_Preview.Click, AddressOf cmd_Click                  'プレビュー
        AddHandler cmd_Exit.Click, AddressOf cmd_Click                     '終了
    End Sub

    '***********************************************
    '* 環境変数チェックおよびデータ用変数セット
    '***********************************************
    Private Function fc_CheckKankyohensu() As Boolean
        '会社コードチェック
        If Common.strCompanyCode = "" Then
            ' The company code comes from Common rather than from the configuration file. The
            ' checks stop at the first missing value, and Load then closes the form.
            Message.showMessage("ERR0011", Me.Text)
            Return False
        End If
        ''//各種環境変数のnullチェック
        If Foldar_Pass = "" Or Jigyosho_FileNM = "" Or Jyugyoin_FileNM = "" Or SysInf = "" Then
            Message.showMessage("ERR0002", Me.Text)
            Return False
        End If

        Return True
    End Function

    '***********************************************
    '* 変数初期化
    '***********************************************
    Private Sub p_Hensu_Shokika()
        ' Resets per-run state after output, cancel or failure. Setting UpdateFlg to 0 makes the
        ' next fc_CreateWorkTable build a new table, which matters because p_Preview and p_Print
        ' leave Work_Table as Nothing. The connection is disposed here, and fc_Get_Kyuyo_shouyo
        ' opens a new one for each employee.
        Kyuyo_Data_Count = 0
        Syouyo_DataCount = 0
        UpdateFlg = 0
        WorkTableCount = 0
        KyuyoData_nothingCount = 0
        OldbConnection.Dispose()
    End Sub

    '******************************************
    '*　データベースコネクション作成            *
    '*　事業所データテーブルに格納              *
    '******************************************
    Private Sub p_JigyoshoConnection()
        '事業所データコネクション作成
        Dim StrConnect As String = String.Empty
        ' These are Jet text-driver settings. Data Source is a folder, each CSV file in it acts as
        ' a table (queried here as TEMP.csv), HDR=Yes takes the column names from the first line,
        ' and FMT=Delimited reads delimited fields.
        StrConnect &= "Provider=Microsoft.Jet.OLEDB.4.0;"
        StrConnect &= "Data Source=" & Foldar_Pass & ";"
        StrConnect &= "Extended Properties=""text;HDR=Yes;FMT=Delimited"""

        OldbConnection = New OleDb.OleDbConnection(StrConnect)
        '事業所データ読込開始
        Try
            ' A failure to open is only shown in a message box and execution continues. The later
            ' query on this connection then fails, and its caller reports that with its own error
            ' code.
            OldbConnection.Open()
        Catch e As Exception
            MsgBox(e.Message)
        End Try
    End Sub

    '******************************************
    '*　給与データコネクション作成              *
    '******************************************
    Private Sub p_Connection_Kyuyo()
        Dim StrConnect As String = String.Empty
        StrConnect &= "Provider=Microsoft.Jet.OLEDB.4.0;"
        ' The driver settings are the same as in p_JigyoshoConnection, but the source is the
        ' per-company folder where the employee file and the K_ and S_ files are.
        StrConnect &= "Data Source=" & Kyuyo_FullPass & ";"
        StrConnect &= "Extended Properties=""text;HDR=Yes;FMT=Delimited"""

        OldbConnection = New OleDb.OleDbConnection(StrConnect)

        '給与データ読込
        Try
            OldbConnection.Open()
        Catch e As Exception
            MsgBox(e.Message)
        End Try
    End Sub

    '******************************************
    '*　事業所データ取得（コネクション利用）    *
    '******************************************
    Private Function fc_GetJigyosho() As DataTable
        ' Stages the company file as TEMP.csv in the data folder through TempCreate.csvRead,
        ' selects the rows whose 事業所コード equals the current company code, and calls
        ' TempCreate.TempDelete in Finally so the cleanup runs on both the success and the failure
        ' path.
        Try
            Dim OldbAdapter As New OleDb.OleDbDataAdapter
            Dim OldbCommand As New OleDb.OleDbCommand

            '■csvファイルをtempに作成する。
            TempCreate.csvRead(Jigyosho_FullPass, Foldar_Pass)

            '■コマンドオブジェクトにコネクションと列参照文をセット。
            OldbCommand.Connection = OldbConnection                                             'コネクション
            OldbCommand.CommandText = "SELECT * FROM TEMP.csv WHERE 事業所コード = ?"
            ' The Jet OLE DB provider binds ? placeholders by position, so the parameter name here
            ' is only a label and the order of AddWithValue calls is what counts.
            OldbCommand.Parameters.AddWithValue("@JigyoshoCD", JigyoshoCD)

            '■ＤＢとアダプタ、データセットの３メンバを連動させる。
            'DB⇔アダプタ⇔データセット
            Dim oldbTable As System.Data.OleDb.OleDbDataAdapter _
                = New System.Data.OleDb.OleDbDataAdapter(OldbCommand.CommandText, OldbConnection)      '読込テーブルテンポラリー
            Dim oldbSet As System.Data.DataSet = New DataSet("Jigyosho_table")                          '読込データの格納先はDataSet

            OldbAdapter.SelectCommand = OldbCommand                                             '参照ＳＱＬコマンドをセット
            ' Fill executes OldbCommand through OldbAdapter and creates the Jigyosho_table table,
            ' with its columns taken from the CSV header line.
            OldbAdapter.Fill(oldbSet, "Jigyosho_table")                                   'データセット設定（ここでＤＢからデータをセットする。）

            '■データセットからデータテーブルにセットする。
            Jigyosho_Table = oldbSet.Tables("Jigyosho_table")
            oldbSet.Dispose()
            ' On success the connection is disposed here, so Load must open a new one with
            ' p_Connection_Kyuyo before it reads the employees.
            OldbConnection.Dispose()

            Dim strSyoriNen As String
            Dim strNen As String
            ' Only the first matching row is used. 処理年月 must begin with a four-digit year; for
            ' example, 202403 gives 2024 for the year box and its era text. With no matching row,
            ' Rows(0) throws, and that becomes the plain exception below.
            strSyoriNen = CStr(Jigyosho_Table.Rows(0)("処理年月"))
            strNen = strSyoriNen.Substring(0, 4)
            txtSyoriNendo.Text = strNen
            txtWareki.Text = CommonLibrary.fncJpnFormat_Display(strNen)
            Return Jigyosho_Table

        Catch ex As Exception
            ' The details of the caught exception are dropped. Callers see only a plain Exception
            ' and show their own message for it.
            Throw New Exception()
        Finally
            TempCreate.TempDelete()
        End Try

    End Function

    '******************************************
    '*　従業員データ取得（コネクション利用）    *
    '******************************************
    Private Function fc_GetJyugyoin() As DataTable
        ' Uses the same staging pattern on the per-company folder, but reads every employee row
        ' with no filter. Unlike fc_GetJigyosho, it leaves the connection open, and Load disposes
        ' it afterwards.
        Try
            Dim OldbAdapter As New OleDb.OleDbDataAdapter
            Dim OldbCommand As New OleDb.OleDbCommand

            '■csvファイルをtempに作成する。
            TempCreate.csvRead(Jyugyoin_FullPass, Kyuyo_FullPass)

            '■コマンドオブジェクトにコネクションと列参照文をセット。
            OldbCommand.Connection = OldbConnection                ' コネクション
            OldbCommand.CommandText = "SELECT * FROM TEMP.csv "

            '■ＤＢとアダプタ、データセットの３メンバを連動させる。
            'DB⇔アダプタ⇔データセット
            Dim oldbTable As System.Data.OleDb.OleDbDataAdapter _
                = New System.Data.OleDb.OleDbDataAdapter(OldbCommand.CommandText, OldbConnection)      '読込テーブルテンポラリー
            Dim oldbSet As System.Data.DataSet = New DataSet("Jyugyoin_Table")                          '読込データの格納先はDataSet

            OldbAdapter.SelectCommand = OldbCommand     '参照ＳＱＬコマンドをセット
            OldbAdapter.Fill(oldbSet, "Jyugyoin_Table")  'データセット設定（ここでＤＢからデータをセットする。）

            '■データセットからデータテーブルにセットする。
            Jyugyoin_Table = oldbSet.Tables("Jyugyoin_Table")
            oldbSet.Dispose()

            Return Jyugyoin_Table

        Catch ex As Exception
            Throw New Exception()
        Finally
            TempCreate.TempDelete()
        End Try
    End Function

    '******************************************
    '   給与賞与ファイル事前チェック          *
    '******************************************
    Private Function fc_FileSonzaiCheck() As Boolean
        ' This pre-check succeeds when at least one file whose name starts with K_ or S_ followed
        ' by the year exists in the company folder, for example K_2024_05.csv for 2024. It does
        ' not check whether the selected employees appear in those files.
        Dim files As String()
        Dim filesCount As Integer = 0
        Dim KyuyoFileSearchNM As String
        Dim Files2 As String()
        Dim Files2Count As Integer = 0
        Dim SyouyoFileSearchNM As String
        '■給与ファイルの存在チェック
        KyuyoFileSearchNM = "K_" & txtSyoriNendo.Text & "*"
        ' 検索
        files = System.IO.Directory.GetFiles(Kyuyo_FullPass, KyuyoFileSearchNM)
        filesCount = files.Length
        '■賞与ファイルの存在チェック
        SyouyoFileSearchNM = "S_" & txtSyoriNendo.Text & "*"
        ' 検索
        Files2 = System.IO.Directory.GetFiles(Kyuyo_FullPass, SyouyoFileSearchNM)
        Files2Count = Files2.Length

        ' Returns False only when both searches come back empty; one kind of file on its own is
        ' enough to continue.
        If filesCount = 0 And Files2Count = 0 Then
            Return False
        End If

        Return True
    End Function

    '******************************************
    '  メインメソッド                         *
    '******************************************
    Private Function fc_Mainsyori() As Boolean
        '変数宣言
        Dim progress As New ProgressDialog
        ' リストボックスで選択された個数を取得するためのコレクション
        Dim obj As ListBox.SelectedObjectCollection

        ' リストボックスで選択された項目名のコレクションを取得する   
        obj = lstShain.SelectedItems
        ' The selected entries are read through obj by index in the loop below. With nothing
        ' selected the loop does not run, WorkTableCount stays 0, and the method ends with
        ' ERR0014.
        ListKensu = lstShain.SelectedItems.Count

        '事前項目のチェック
        '給与賞与ファイルのチェック
        If Not fc_FileSonzaiCheck() Then
            Message.showMessage("ERR0014", Me.Text)
            Return False
        End If

        'プログレスバー 開始
        Try
            With progress
                .Message = "印刷用データを作成中です。"
                .Title = Me.Text
                .MinimumValue = 0
                ' The bar maximum is the number of selected employees, while .Value rises only for
                ' employees that produced rows. If some had no data, the bar stops short of its
                ' maximum.
                .MaximumValue = ListKensu
                .Show(Me)
                System.Threading.Thread.Sleep(300)

                '選択した個数 = 取得するデータ数　だけデータ取得
                For cnt As Integer = 0 To ListKensu - 1

                    '社員コード・名称取得処理
                    strShainCD = CStr(obj(cnt))
                    ' Takes the first four characters of the list entry, so "0012   氏名" gives
                    ' "0012". This code is both the CSV filter and the key for fc_WorkKojin.
                    strShainCD = strShainCD.Substring(0, 4)

                    '給与、賞与データの取得
                    If Not fc_Get_Kyuyo_shouyo(strShainCD) Then
                        KyuyoData_nothingCount = 0
                    Else
                        '個人のデータがない場合、次の処理に移る
                        If Kyuyo_Data_Count = 0 And Syouyo_DataCount = 0 Then
                            '給与データカウンタ、賞与データカウンタ、給与データ取得無データカウンタの初期化
                            Kyuyo_Data_Count = 0
                            ' An employee with neither salary nor bonus rows is skipped: the
                            ' counters and table slots are cleared, no rows are added, and the
                            ' progress value does not advance.
                            Syouyo_DataCount = 0
                            KyuyoData_nothingCount = 0
                            For index As Integer = 0 To 11
                                Kyuyo_table(index) = Nothing
                                Syouyo_table(index) = Nothing
                            Next
                        Else
                            '個人のデータがある場合、データをセットする
                            If Not fc_DataJyunbi() Then
                                ' A False from fc_DataJyunbi is turned into an exception, so the
                                ' Catch shows ERR0019, closes the dialog and resets state. The
                                ' whole run then returns False, and nothing is printed for any
                                ' employee.
                                Throw New Exception()
                            End If

                            ' This call must come before the counters below are zeroed, because
                            ' fc_CreateWorkTable reads Kyuyo_Data_Count and Syouyo_DataCount to
                            ' decide whether to emit the 12 salary rows and the 4 bonus rows.
                            Work_Table = fc_CreateWorkTable()
                            Kyuyo_Data_Count = 0
                            Syouyo_DataCount = 0
                            KyuyoData_nothingCount = 0

                            '給与データカウンタ、賞与データカウンタ、給与データ取得無データカウンタの初期化
                            For index As Integer = 0 To 11
                                ' Emptying the slots keeps one employee's tables from carrying
                                ' over to the next; fc_Get_Kyuyo_shouyo also re-creates both
                                ' arrays at its start.
                                Kyuyo_table(index) = Nothing
                                Syouyo_table(index) = Nothing
                            Next

                            WorkTableCount = WorkTableCount + 1
                            .Value += 1
                            ' Cancel is checked only after an employee has been fully processed.
                            ' p_Hensu_Shokika then resets state, and the Finally block still
                            ' closes the dialog.
                            If .Canceled = True Then
                                p_Hensu_Shokika()
                                Return False
                            End If
                        End If
                    End If
                Next
            End With

        Catch ex As Exception
            progress.Close(500)
            ' Setting progress to Nothing after closing it keeps the Finally block from closing
            ' the dialog a second time.
            progress = Nothing
            Message.showMessage("ERR0019", Me.Text)
            p_Hensu_Shokika()
            Return False
        Finally
            If Not progress Is Nothing Then
                Call System.Threading.Thread.Sleep(300)
                Call progress.Close(500)
            End If
        End Try
        ' Reached when every selected employee had no data, or when none were selected. The method
        ' reports ERR0014 and resets state.
        If WorkTableCount = 0 Then
            Message.showMessage("ERR0014", Me.Text)
            p_Hensu_Shokika()
            Return False
        End If
        ' Releases the connection that fc_Get_Kyuyo_shouyo opened for the last employee.
        ' Work_Table stays filled for p_Print or p_Preview.
        OldbConnection.Dispose()
        Return True
    End Function

    '******************************************
    '　給与データと賞与データを取得
    '******************************************
    Private Function fc_Get_Kyuyo_shouyo(ByVal ShainCD As String) As Boolean
        ' Reads the employee's rows from each monthly salary file K_YYYY_MM.csv and bonus file
        ' S_YYYY_MM.csv for months 01 to 12. Each non-empty result goes into the next free slot of
        ' Kyuyo_table or Syouyo_table and is counted in Kyuyo_Data_Count or Syouyo_DataCount. A
        ' missing file or a month without the employee leaves no gap. A read error in one month
        ' shows a message and moves on to the next month. The method reopens the per-company
        ' connection first and leaves it open.
        Dim OldbAdapter As New OleDb.OleDbDataAdapter
        Dim OldbCommand As New OleDb.OleDbCommand
        Dim dsWork As New DataSet                        ' データセット

        '給与データファイル数のカウント
        Dim files As String()
        Dim filesCount As Integer = 0
        Dim KyuyoFileSearchNM As String                 ' 検索ファイル名
        Dim LoopCount1 As Integer = 0
        Dim KyuyoTukiDate As DateTime
        Dim syoriMonth As String
        Dim tempSyoriMonth As String
        Dim KyuyoTukiFileNM As String
        '賞与データファイル数のカウント
        Dim Files2 As String()
        Dim Files2Count As Integer = 0
        Dim SyouyoFileSearchNM As String                 ' 賞与データファイル名
        Dim SyouyoTukiDate As DateTime
        Dim SyouyoTukiFileNM As String                   ' 検索ファイル名
        '給与データ
        KyuyoFileSearchNM = "K*"                        '給与データcsvファイル検索縛り
        Files2Count = 0
        ' The K* search only decides whether the salary loop runs at all: if no file in the folder
        ' starts with K, no salary month is read. Each month is then probed by its exact file
        ' name.
        files = System.IO.Directory.GetFiles(Kyuyo_FullPass, KyuyoFileSearchNM) '検索
        filesCount = files.Length
        KyuyoTukiFileNM = "K_" & txtSyoriNendo.Text & "_01.csv"                     '給与データ処理月セット
        ' Starts from 1 January of the year; only its month part is used afterwards, through
        ' AddMonths.
        KyuyoTukiDate = CDate(txtSyoriNendo.Text & "/01")    '給与データ初期日付セット
        ' Creates twelve empty slots; the ReDim also drops any tables left from the previous
        ' employee.
        ReDim Kyuyo_table(11)                               '処理年数のテーブル初期化
        Dim i As Integer = 1
        ' Releases any previous connection and opens a new one on the per-company folder, so
        ' TEMP.csv in the queries below resolves there.
        OldbConnection.Dispose()
        Call p_Connection_Kyuyo()                           '給与データコネクション作成
        LoopCount1 = 1
        'データセットの中，給与データファイルのみを取得
        Do
            ' i counts calendar months 1 to 12 and is the real stop for this loop, while
            ' LoopCount1 counts table slots.
            If filesCount = 0 OrElse i > 12 Then
                Exit Do
            End If

            Dim kyuyoFileFullPass As String
            kyuyoFileFullPass = Kyuyo_FullPass & "\" & KyuyoTukiFileNM      ' 給与データファイルフルパス

            ' 指定した値のファイルの存在チェック
            If System.IO.File.Exists(kyuyoFileFullPass) Then

                Try
                    OldbCommand.Connection = OldbConnection                           '//DBコネクション

                    '■csvファイルをtempに作成する。
                    TempCreate.csvRead(kyuyoFileFullPass, Kyuyo_FullPass)
                    ' The query selects only this employee's rows from the staged month file,
                    ' using the same positional ? binding as the master reads.
                    OldbCommand.CommandText = "SELECT * FROM TEMP.csv WHERE 社員コード = ?"
                    OldbCommand.Parameters.Clear()
                    OldbCommand.Parameters.AddWithValue("@ShainCD", ShainCD)

                    '■ＤＢとアダプタ、データセットの３メンバを連動させる。
                    'DB⇔アダプタ⇔データセット
                    Dim readTable As System.Data.OleDb.OleDbDataAdapter _
                            = New System.Data.OleDb.OleDbDataAdapter(OldbCommand.CommandText, OldbConnection)      '読込テーブルテンポラリー
                    Dim readSet As System.Data.DataSet = New DataSet("Kyuyo_Table")                          '読込データの格納先はDataSet

                    readTable.SelectCommand = OldbCommand                                     '参照ＳＱＬコマンドをセット
                    dsWork.Clear()                                                              'データローダー
                    readTable.Fill(readSet, "Kyuyo_table")                                   'データセット設定（ここでＤＢからデータをセットする。）

                    ' At the top of each pass LoopCount1 equals Kyuyo_Data_Count + 1, so slot
                    ' LoopCount1 - 1 is the first free slot.
                    Kyuyo_table(LoopCount1 - 1) = readSet.Tables("Kyuyo_table")                                 'データセット内のデータをフォームに格納

                    '■給与データ中に社員データが含まれているかどうかのチェック
                    If Kyuyo_table(LoopCount1 - 1).Rows.Count = 0 Then
                        ' An empty result gives its slot back: the decrement here and the
                        ' increment at LoopKyuyo leave LoopCount1 unchanged, so the next month
                        ' overwrites the slot. For example, if March is empty and April is found,
                        ' April goes into the slot March used.
                        LoopCount1 = LoopCount1 - 1
                        OldbCommand.Dispose()                                           '//OLE解放
                        OldbAdapter.Dispose()

                        GoTo LoopKyuyo
                    Else

                        OldbCommand.Dispose()                                           '//OLE解放
                        OldbAdapter.Dispose()
                        ' Only months that actually hold a row for the employee are counted. For
                        ' example, rows in March and May give a count of 2, filling slots 0 and 1.
                        Kyuyo_Data_Count = Kyuyo_Data_Count + 1                        '給与データがある月数を管理
                        GoTo LoopKyuyo
                    End If

                Catch ex As Exception
                    ' A failed read is reported and that month is passed over. The count is not
                    ' raised for it, and its slot goes to the next month.
                    Message.showMessage("ERR0017", Me.Text)
                    LoopCount1 = LoopCount1 - 1
                Finally
                    TempCreate.TempDelete()
                End Try

            Else
                If LoopCount1 = 0 Then
                    LoopCount1 = 0
                Else
                    ' A missing month file gives back its slot the same way and adds one to
                    ' KyuyoData_nothingCount.
                    LoopCount1 = LoopCount1 - 1
                End If

                KyuyoData_nothingCount = KyuyoData_nothingCount + 1
            End If

LoopKyuyo:
            '次月にシフト・
            KyuyoTukiDate = KyuyoTukiDate.AddMonths(1)
            ' The next file name is built from the date's text. CStr of a date written as
            ' yyyy/MM/dd, for example 2024/02/01, gives 02 at positions 5 and 6, so this step
            ' depends on the current culture formatting short dates that way.
            tempSyoriMonth = CStr(KyuyoTukiDate)
            syoriMonth = tempSyoriMonth.Substring(5, 2)
            KyuyoTukiFileNM = "K_" & txtSyoriNendo.Text & "_" & syoriMonth & ".csv"         ' 給与データファイル名(YYYY_MM.csv)

            '次データセット
            i = i + 1
            ' LoopCount1 is never more than 13, so the While test ends the loop only when all 12
            ' slots are filled; otherwise the i > 12 test at the top ends it.
            LoopCount1 = LoopCount1 + 1
        Loop While LoopCount1 <= 12

        '賞与データ
        SyouyoFileSearchNM = "S_" & txtSyoriNendo.Text & "_01.csv"                  '賞与データ処理月セット
        ' Here SyouyoFileSearchNM holds the exact month file name, starting at S_YYYY_01.csv, and
        ' SyouyoTukiFileNM holds the S* pattern. Unlike the salary part, the search result does
        ' not gate the loop, which always probes all 12 months.
        SyouyoTukiFileNM = "S*"                                                         '賞与データcsvファイル検索縛り
        Files2 = System.IO.Directory.GetFiles(Kyuyo_FullPass, SyouyoTukiFileNM)     ' ファイル検索
        ' The salary loop has left i at 13 or past it, so i is reset to 1 for the bonus months.
        i = 1                                                                           ' i 初期化

        SyouyoTukiDate = CDate(txtSyoriNendo.Text & "/01")  ' 賞与データ初期日付セット
        ReDim Syouyo_table(11)                          ' 処理年数のテーブル初期化

        'データセットの中，賞与データファイルのみを取得
        Dim q As Integer = 1
        Do
            If i > 12 Then
                Exit Do
            End If

            ' 指定した値のファイルの存在チェック
            Dim SyouyoFileFullPass As String
            SyouyoFileFullPass = Kyuyo_FullPass & "\" & SyouyoFileSearchNM
            If System.IO.File.Exists(SyouyoFileFullPass) Then
                Try
                    OldbCommand.Connection = OldbConnection                           '//DBコネクション

                    '■csvファイルをtempに作成する。
                    TempCreate.csvRead(SyouyoFileFullPass, Kyuyo_FullPass)
                    OldbCommand.CommandText = "SELECT * FROM TEMP.csv WHERE 社員コード = ?"
                    OldbCommand.Parameters.Clear()
                    OldbCommand.Parameters.AddWithValue("@ShainCD", ShainCD)

                    '■ＤＢとアダプタ、データセットの３メンバを連動させる。
                    'DB⇔アダプタ⇔データセット
                    Dim readTable As System.Data.OleDb.OleDbDataAdapter _
                            = New System.Data.OleDb.OleDbDataAdapter(OldbCommand.CommandText, OldbConnection)      '読込テーブルテンポラリー
                    Dim readSet As System.Data.DataSet = New DataSet("Syouyo_Table")                          '読込データの格納先はDataSet

                    readTable.SelectCommand = OldbCommand                                     '参照ＳＱＬコマンドをセット
                    dsWork.Clear()                                                             'データローダー
                    readTable.Fill(readSet, "Syouyo_Table")                                   'データセット設定（ここでＤＢからデータをセットする。）

                    ' Bonus slots are packed exactly like the salary ones: q equals
                    ' Syouyo_DataCount + 1 at the top of each pass, so found bonus months fill
                    ' slots 0, 1, 2 and so on, in month order.
                    Syouyo_table(q - 1) = readSet.Tables("Syouyo_Table")                                 'データセット内のデータをフォームに格納

                    '■賞与データ中に社員データが含まれているかどうかのチェック
                    If Syouyo_table(q - 1).Rows.Count = 0 Then
                        q = q - 1
                        OldbCommand.Dispose()                                           '//OLE解放
                        OldbAdapter.Dispose()

                        GoTo LoopSyouyo
                    Else

                        OldbCommand.Dispose()                                           '//OLE解放
                        OldbAdapter.Dispose()
                        Syouyo_DataCount = Syouyo_DataCount + 1                        '賞与データがある月数を管理
                        GoTo LoopSyouyo
                    End If

                Catch ex As Exception
                    ' As in the salary part, a failed read is reported and its slot is reused by
                    ' the next month; the bonus count is not raised for it.
                    Message.showMessage("ERR0020", Me.Text)
                    q = q - 1
                Finally
                    TempCreate.TempDelete()
                End Try

            Else
                If q = 0 Then
                    q = 0
                Else
                    q = q - 1
                End If
                ' Unlike KyuyoData_nothingCount, this counter is not reset between employees.
                SyouyoData_nothingCount = SyouyoData_nothingCount + 1
            End If

LoopSyouyo:
            '次月にシフト
            SyouyoTukiDate = SyouyoTukiDate.AddMonths(1)
            tempSyoriMonth = CStr(SyouyoTukiDate)
            syoriMonth = tempSyoriMonth.Substring(5, 2)
            SyouyoFileSearchNM = "S_" & txtSyoriNendo.Text & "_" & syoriMonth & ".csv"         ' 賞与データファイル名(YYYY_MM.csv)

            '次データセット
            i = i + 1
            q = q + 1
        Loop While q <= 12
        ' Every normal exit returns True. Failures outside the per-file Try, such as the directory
        ' search or the date conversion, propagate to the Catch in fc_Mainsyori.
        Return True
    End Function

    '******************************************
    '　共通のINT型テキストボックス数値チェック（基本給）
    '******************************************
    Private Function fc_Check_INTTextbox(ByRef txtbox As TextBox, ByVal Int_byte As Integer) As Boolean
        ' Returns False with ERR0001 when the text is not an Integer, and with ERR0009 when its
        ' byte length exceeds Int_byte. Only the outcome matters; the parsed value is thrown away.
        Dim tempRetu1 As Long               '//型変換用。値を格納する事には意味無し。

        '数値チェック
        If Not Integer.TryParse(txtbox.Text, tempRetu1) Then
            Message.showMessage("ERR0001", Me.Text)
            Return False
        End If

        'サイズチェック
        If CommonLibrary.LenB(txtbox.Text) > Int_byte Then
            Message.showMessage("ERR0009", Me.Text)
            Return False
        End If

        Return True
    End Function

    '********************************************
    '　帳票に出力する部分のワークテーブル作成　　*
    '********************************************
    Private Function fc_DataJyunbi() As Boolean
        ' Copies the current employee's packed salary and bonus tables into the per-row arrays:
        ' salary slot n goes to array index n, and bonus rows go to index 13 upward. The arrays
        ' are re-created first with indices 0 to 17, so no values remain from the previous
        ' employee. Returns False if any read or conversion fails.
        p_CreateWorkKaraoke(Max_GyoCount)
        '開始日
        Dim sinentukihi As DateTime
        Dim syoriNendoStr As String
        Dim wareki As String
        Dim MAIN_COUNT As Integer   'データループ
        Dim LOOP_count As Integer   '賞与の格納位置
        Dim Roop_Count As Integer   'データ行のループ
        Dim nullcheckFlg As Boolean
        Dim shikyubikari As String
        Try
            syoriNendoStr = txtSyoriNendo.Text
            ' The year text with /01/01 appended is converted to a date, so 2024 gives 2024/01/01,
            ' and then formatted in era style.
            sinentukihi = syoriNendoStr & "/01/01"
            wareki = CommonLibrary.fncJpnFormat(sinentukihi)

            ' Keeps the first five characters of the era-formatted 1 January of the processing
            ' year. It is printed with 分 on each row.
            SyoriNendo = wareki.Substring(0, 5)
            '給与が存在する場合
            If Not Kyuyo_Data_Count = 0 Then

                ' fc_WorkKojin fills the name, birth date, sex, retirement date and addresses from
                ' the employee master. It runs here once, or in the bonus part when there is no
                ' salary data.
                If Not fc_WorkKojin() Then Return False
                ' Salary rows are placed by slot, not by calendar month. If only the March and May
                ' files contain the employee, their values land at indices 0 and 1 and print as
                ' rows 1 and 2, told apart only by their payment dates.
                For MAIN_COUNT = 0 To Kyuyo_Data_Count - 1
                    ' When a month file holds several rows for the employee, each row writes to
                    ' the same index, so the last row read wins.
                    For Roop_Count = 0 To Kyuyo_table(MAIN_COUNT).Rows.Count - 1
                        '支給日
                        nullcheckFlg = IsDBNull(Kyuyo_table(MAIN_COUNT).Rows(Roop_Count)("支給日"))
                        If nullcheckFlg = False Then
                            shikyubikari = Kyuyo_table(MAIN_COUNT).Rows(Roop_Count)("支給日")
                            Dim getMonth As String
                            Dim getDay As String
                            ' 支給日 is read as yyyyMMdd text. For example, 20240325 gives month 03
                            ' and day 25, and the {0:#0} format drops the leading zero to give
                            ' 3月25日. A shorter value makes Substring throw, and the method returns
                            ' False.
                            getMonth = shikyubikari.Substring(4, 2)
                            getDay = shikyubikari.Substring(6, 2)
                            getMonth = String.Format("{0:#0}", Convert.ToDecimal(getMonth))
                            getDay = String.Format("{0:#0}", Convert.ToDecimal(getDay))
                            shikyubikari = getMonth & "月" & getDay & "日"
                        Else
                            shikyubikari = ""
                        End If

                        '給与データから情報を取得
                        Shikyubi(MAIN_COUNT) = shikyubikari                                                    '支給日
                        ' 基本給, 通勤手当, 総支給額, the three insurance columns, 所得税, 住民税 and 差引支給額 are
                        ' read without a DBNull check. An empty cell in any of them makes the
                        ' assignment throw, and the method returns False.
                        Kihonkyu(MAIN_COUNT) = Kyuyo_table(MAIN_COUNT).Rows(Roop_Count)("基本給")               '//基本給
                        nullcheckFlg = IsDBNull(Kyuyo_table(MAIN_COUNT).Rows(Roop_Count)("支給内容1"))          '//給食費
                        If nullcheckFlg = False Then
                            Sikyu1(MAIN_COUNT) = Kyuyo_table(MAIN_COUNT).Rows(Roop_Count)("支給内容1")
                        Else
                            Sikyu1(MAIN_COUNT) = 0
                        End If
                        nullcheckFlg = IsDBNull(Kyuyo_table(MAIN_COUNT).Rows(Roop_Count)("支給内容2"))
                        If nullcheckFlg = False Then
                            Sikyu2(MAIN_COUNT) = Kyuyo_table(MAIN_COUNT).Rows(Roop_Count)("支給内容2")
                        Else
                            Sikyu2(MAIN_COUNT) = 0
                        End If
                        nullcheckFlg = IsDBNull(Kyuyo_table(MAIN_COUNT).Rows(Roop_Count)("支給内容3"))
                        If nullcheckFlg = False Then
                            Sikyu3(MAIN_COUNT) = Kyuyo_table(MAIN_COUNT).Rows(Roop_Count)("支給内容3")
                        Else
                            Sikyu3(MAIN_COUNT) = 0
                        End If
                        nullcheckFlg = IsDBNull(Kyuyo_table(MAIN_COUNT).Rows(Roop_Count)("支給内容4"))
                        If nullcheckFlg = False Then
                            Sikyu4(MAIN_COUNT) = Kyuyo_table(MAIN_COUNT).Rows(Roop_Count)("支給内容4")
                        Else
                            Sikyu4(MAIN_COUNT) = 0
                        End If
                        nullcheckFlg = IsDBNull(Kyuyo_table(MAIN_COUNT).Rows(Roop_Count)("支給内容5"))
                        If nullcheckFlg = False Then
                            Sikyu5(MAIN_COUNT) = Kyuyo_table(MAIN_COUNT).Rows(Roop_Count)("支給内容5")
                        Else
                            Sikyu5(MAIN_COUNT) = 0
                        End If
                        ' The five 支給内容 amounts are summed, with nulls already set to 0. For
                        ' example, 3000 + 0 + 5000 + 0 + 0 = 8000.
                        Sonota_Shikyu(MAIN_COUNT) = Sikyu1(MAIN_COUNT) + Sikyu2(MAIN_COUNT) + Sikyu3(MAIN_COUNT) + Sikyu4(MAIN_COUNT) + Sikyu5(MAIN_COUNT)       '支給その他支給額

                        Tuukin(MAIN_COUNT) = Kyuyo_table(MAIN_COUNT).Rows(Roop_Count)("通勤手当")               '//通勤手当
                        SouShikyugaku(MAIN_COUNT) = Kyuyo_table(MAIN_COUNT).Rows(Roop_Count)("総支給額")        '//総支給額
                        Kenkohoken(MAIN_COUNT) = Kyuyo_table(MAIN_COUNT).Rows(Roop_Count)("健康保険")           '//健康保険
                        Kouseinenkin(MAIN_COUNT) = Kyuyo_table(MAIN_COUNT).Rows(Roop_Count)("厚生年金")         '//厚生年金
                        Koyouhoken(MAIN_COUNT) = Kyuyo_table(MAIN_COUNT).Rows(Roop_Count)("雇用保険")           '//雇用保険
                        ' For example, 12000 + 22000 + 1500 gives 35500.
                        Shakaihoken(MAIN_COUNT) = Kenkohoken(MAIN_COUNT) + Kouseinenkin(MAIN_COUNT) + Koyouhoken(MAIN_COUNT)     '//社会保険計
                        ' The taxable amount is the total pay minus the commuting allowance. For
                        ' example, 250000 - 12000 = 238000.
                        Kazeitaishou(MAIN_COUNT) = SouShikyugaku(MAIN_COUNT) - Tuukin(MAIN_COUNT)
                        Syotokuzei(MAIN_COUNT) = Kyuyo_table(MAIN_COUNT).Rows(Roop_Count)("所得税")             '//所得税
                        Jyuminzei(MAIN_COUNT) = Kyuyo_table(MAIN_COUNT).Rows(Roop_Count)("住民税")              '//住民税
                        nullcheckFlg = IsDBNull(Kyuyo_table(MAIN_COUNT).Rows(Roop_Count)("控除内容1"))
                        If nullcheckFlg = False Then
                            Koujo1(MAIN_COUNT) = Kyuyo_table(MAIN_COUNT).Rows(Roop_Count)("控除内容1")
                        Else
                            Koujo1(MAIN_COUNT) = 0
                        End If

                        '■Koujo2:控除２セット
                        nullcheckFlg = IsDBNull(Kyuyo_table(MAIN_COUNT).Rows(Roop_Count)("控除内容2"))
                        If nullcheckFlg = False Then
                            Koujo2(MAIN_COUNT) = CType(Kyuyo_table(MAIN_COUNT).Rows(Roop_Count)("控除内容2"), Decimal)
                        Else
                            Koujo2(MAIN_COUNT) = 0
                        End If
                        ' For salary, the other deductions combine only 控除内容1 and 控除内容2; the bonus
                        ' part below also adds 控除内容3.
                        Sonota_Koujo(MAIN_COUNT) = Koujo1(MAIN_COUNT) + Koujo2(MAIN_COUNT)
                        nullcheckFlg = IsDBNull(Kyuyo_table(MAIN_COUNT).Rows(Roop_Count)("総控除金額"))          '//総控除金額
                        If nullcheckFlg = False Then
                            KoujoKei(MAIN_COUNT) = Kyuyo_table(MAIN_COUNT).Rows(Roop_Count)("総控除金額")
                        Else
                            KoujoKei(MAIN_COUNT) = 0
                        End If
                        Sashihikishikyu(MAIN_COUNT) = Kyuyo_table(MAIN_COUNT).Rows(Roop_Count)("差引支給額")    '//差引支給額

                    Next
                Next
            End If
        Catch ex As Exception
            Return False
        End Try

        ' Bonus rows start at index 13 so that they never overlap salary indices 0 to 11.
        LOOP_count = 13
        Try

            '賞与が存在する場合
            If Not Syouyo_DataCount = 0 Then
                '給与データがなく、賞与データが存在した場合
                If Kyuyo_Data_Count = 0 Then
                    ' Employee details are loaded here only when the salary part has not already
                    ' loaded them.
                    If Not fc_WorkKojin() Then Return False
                End If

                ' LOOP_count advances per row, not per slot, so several bonus rows in one file
                ' each get their own index. Only indices 13 to 17 exist, so a sixth bonus row runs
                ' past the array; the exception is caught and the method returns False.
                For MAIN_COUNT = 0 To Syouyo_DataCount - 1
                    For Roop_Count = 0 To Syouyo_table(MAIN_COUNT).Rows.Count - 1
                        '支給日
                        nullcheckFlg = IsDBNull(Syouyo_table(MAIN_COUNT).Rows(Roop_Count)("支給日"))
                        If nullcheckFlg = False Then
                            shikyubikari = Syouyo_table(MAIN_COUNT).Rows(Roop_Count)("支給日")
                            Dim getMonth As String
                            Dim getDay As String
                            getMonth = shikyubikari.Substring(4, 2)
                            getDay = shikyubikari.Substring(6, 2)
                            getMonth = String.Format("{0:#0}", Convert.ToDecimal(getMonth))
                            getDay = String.Format("{0:#0}", Convert.ToDecimal(getDay))
                            shikyubikari = getMonth & "月" & getDay & "日"
                        Else
                            shikyubikari = ""
                        End If
                        Shikyubi(LOOP_count) = shikyubikari

                        '賞与データから情報を取得
                        Kihonkyu(LOOP_count) = Syouyo_table(MAIN_COUNT).Rows(Roop_Count)("基本給")              '//基本給
                        nullcheckFlg = IsDBNull(Syouyo_table(MAIN_COUNT).Rows(Roop_Count)("支給内容1"))             '//給食費
                        If nullcheckFlg = False Then
                            Sikyu1(LOOP_count) = Syouyo_table(MAIN_COUNT).Rows(Roop_Count)("支給内容1")
                        Else
                            Sikyu1(LOOP_count) = 0
                        End If
                        nullcheckFlg = IsDBNull(Syouyo_table(MAIN_COUNT).Rows(Roop_Count)("支給内容2"))
                        If nullcheckFlg = False Then
                            Sikyu2(LOOP_count) = Syouyo_table(MAIN_COUNT).Rows(Roop_Count)("支給内容2")
                        Else
                            Sikyu2(LOOP_count) = 0
                        End If
                        nullcheckFlg = IsDBNull(Syouyo_table(MAIN_COUNT).Rows(Roop_Count)("支給内容3"))
                        If nullcheckFlg = False Then
                            Sikyu3(LOOP_count) = Syouyo_table(MAIN_COUNT).Rows(Roop_Count)("支給内容3")
                        Else
                            Sikyu3(LOOP_count) = 0
                        End If
                        nullcheckFlg = IsDBNull(Syouyo_table(MAIN_COUNT).Rows(Roop_Count)("支給内容4"))
                        If nullcheckFlg = False Then
                            Sikyu4(LOOP_count) = Syouyo_table(MAIN_COUNT).Rows(Roop_Count)("支給内容4")
                        Else
                            Sikyu4(LOOP_count) = 0
                        End If
                        nullcheckFlg = IsDBNull(Syouyo_table(MAIN_COUNT).Rows(Roop_Count)("支給内容5"))
                        If nullcheckFlg = False Then
                            Sikyu5(LOOP_count) = Syouyo_table(MAIN_COUNT).Rows(Roop_Count)("支給内容5")
                        Else
                            Sikyu5(LOOP_count) = 0
                        End If
                        Sonota_Shikyu(LOOP_count) = Sikyu1(LOOP_count) + Sikyu2(LOOP_count) + Sikyu3(LOOP_count) + Sikyu4(LOOP_count) + Sikyu5(LOOP_count)       '支給その他支給額


                        Tuukin(LOOP_count) = Syouyo_table(MAIN_COUNT).Rows(Roop_Count)("通勤手当")              '//通勤手当
                        SouShikyugaku(LOOP_count) = Syouyo_table(MAIN_COUNT).Rows(Roop_Count)("総支給額")       '//総支給額
                        Kenkohoken(LOOP_count) = Syouyo_table(MAIN_COUNT).Rows(Roop_Count)("健康保険")          '//健康保険
                        Kouseinenkin(LOOP_count) = Syouyo_table(MAIN_COUNT).Rows(Roop_Count)("厚生年金")        '//厚生年金
                        Koyouhoken(LOOP_count) = Syouyo_table(MAIN_COUNT).Rows(Roop_Count)("雇用保険")          '//雇用保険
                        Shakaihoken(LOOP_count) = Kenkohoken(LOOP_count) + Kouseinenkin(LOOP_count) + Koyouhoken(LOOP_count)     '//社会保険計
                        Kazeitaishou(LOOP_count) = SouShikyugaku(LOOP_count) - Tuukin(LOOP_count)
                        ' 住民税 is not read for bonus rows, so Jyuminzei stays 0 at these indices
                        ' and later becomes DBNull.
                        Syotokuzei(LOOP_count) = Syouyo_table(MAIN_COUNT).Rows(Roop_Count)("所得税")            '//所得税

                        nullcheckFlg = IsDBNull(Syouyo_table(MAIN_COUNT).Rows(Roop_Count)("控除内容1"))          '//控除１
                        If nullcheckFlg = False Then
                            Koujo1(LOOP_count) = Syouyo_table(MAIN_COUNT).Rows(Roop_Count)("控除内容1")
                        Else
                            Koujo1(LOOP_count) = 0
                        End If

                        'Koujo2:控除２セット
                        nullcheckFlg = IsDBNull(Syouyo_table(MAIN_COUNT).Rows(Roop_Count)("控除内容2"))          '//控除2
                        If nullcheckFlg = False Then
                            Koujo2(LOOP_count) = Syouyo_table(MAIN_COUNT).Rows(Roop_Count)("控除内容2")
                        Else
                            Koujo2(LOOP_count) = 0
                        End If

                        'Koujo3:控除3セット
                        nullcheckFlg = IsDBNull(Syouyo_table(MAIN_COUNT).Rows(Roop_Count)("控除内容3"))          '//控除3
                        If nullcheckFlg = False Then
                            Koujo3(LOOP_count) = Syouyo_table(MAIN_COUNT).Rows(Roop_Count)("控除内容3")
                        Else
                            Koujo3(LOOP_count) = 0
                        End If
                        Sonota_Koujo(LOOP_count) = Koujo1(LOOP_count) + Koujo2(LOOP_count) + Koujo3(LOOP_count)
                        nullcheckFlg = IsDBNull(Syouyo_table(MAIN_COUNT).Rows(Roop_Count)("総控除金額"))          '//総控除金額
                        If nullcheckFlg = False Then
                            KoujoKei(LOOP_count) = Syouyo_table(MAIN_COUNT).Rows(Roop_Count)("総控除金額")
                        Else
                            KoujoKei(LOOP_count) = 0
                        End If
                        Sashihikishikyu(LOOP_count) = Syouyo_table(MAIN_COUNT).Rows(Roop_Count)("差引支給額")  '//差引支給額
                        LOOP_count = LOOP_count + 1
                    Next
                Next
            End If
        Catch ex As Exception
            Return False
        End Try

        Return True

    End Function

    '★Private FUNCTION fc_DataJyunbi用メソッド
    ' 　「fc_DataJyunbi」内: 1.で呼ばれる。給与計算上必要な配列をクリアする
    Private Sub p_CreateWorkKaraoke(ByVal icount As Integer)
        ' ReDim without Preserve creates new arrays with upper bound icount, so a value of 17
        ' gives 18 elements. Numbers start at 0 and strings at Nothing, and any previous values
        ' are gone.
        ReDim Kihonkyu(icount)
        ReDim Sikyu1(icount)
        ReDim Sikyu2(icount)
        ReDim Sikyu3(icount)
        ReDim Sikyu4(icount)
        ReDim Sikyu5(icount)
        ReDim Tuukin(icount)
        ReDim Kazeitaishou(icount)
        ReDim SouShikyugaku(icount)
        ReDim Kenkohoken(icount)
        ReDim Kouseinenkin(icount)
        ReDim Koyouhoken(icount)
        ReDim Shakaihoken(icount)
        ReDim Syotokuzei(icount)
        ReDim Jyuminzei(icount)
        ReDim Koujo1(icount)
        ReDim Koujo2(icount)
        ReDim Koujo3(icount)
        ReDim KoujoKei(icount)
        ReDim Sashihikishikyu(icount)
        ReDim Shikyubi(icount)              '支給日
        ReDim Sonota_Shikyu(icount)               '// 給食を除く「その他支給額」
        ReDim Sonota_Koujo(icount)
    End Sub

    '　「fc_DataJyunbi」内: 2-1.で呼ばれる。社員データをセットする
    Private Function fc_WorkKojin() As Boolean
        ' Looks up strShainCD in Jyugyoin_Table and copies the first matching row into the public
        ' employee fields, converting yyyyMMdd dates to era text. If no row matches, the fields
        ' keep their old values and the method still returns True; any conversion error returns
        ' False.
        Dim sinentukihi As DateTime
        Dim syoriNendoStr As String
        Dim wareki As String
        Dim i As Integer
        Try
            For i = 0 To Jyugyoin_Table.Rows.Count - 1
                If strShainCD = Jyugyoin_Table.Rows(i)("社員コード") Then
                    Shimei = CType(Jyugyoin_Table.Rows(i)("氏名"), String)                                                       '//氏名
                    'Ｆ生年月日 変換
                    Dim nullcheckFlg As Boolean = IsDBNull(Jyugyoin_Table.Rows(i)("生年月日"))    '//生年月日
                    If nullcheckFlg = False Then
                        syoriNendoStr = CType(Jyugyoin_Table.Rows(i)("生年月日"), String)
                        ' 生年月日 is expected as yyyyMMdd text. For example, 19850407 becomes
                        ' 1985/04/07 before era formatting; a null cell gives an empty string.
                        sinentukihi = CDate(syoriNendoStr.Substring(0, 4) + "/" + syoriNendoStr.Substring(4, 2) + "/" + syoriNendoStr.Substring(6, 2))
                        wareki = CommonLibrary.fncJpnFormat(sinentukihi)
                        Seinengappi = wareki
                    Else
                        Seinengappi = ""
                    End If
                    Seibetsu = CType(Jyugyoin_Table.Rows(i)("性別"), String)                                                      '//性別
                    ' 性別 is compared as a number: 0 becomes 男 and 1 becomes 女, while any other
                    ' number stays as it was read. Text that is not numeric makes the comparison
                    ' throw, and the method returns False.
                    If Seibetsu = 0 Then
                        Seibetsu = "男"
                    ElseIf Seibetsu = 1 Then
                        Seibetsu = "女"
                    End If
                    If strShainCD = Jyugyoin_Table.Rows(i)("社員コード") Then
                        nullcheckFlg = IsDBNull(Jyugyoin_Table.Rows(i)("退職年月日"))       '//退職年月日
                        If nullcheckFlg = False Then
                            syoriNendoStr = CType(Jyugyoin_Table.Rows(i)("退職年月日"), String)
                            ' 退職年月日 uses the same yyyyMMdd conversion as the birth date. A null
                            ' value gives an empty string, so no retirement date is printed.
                            sinentukihi = CDate(syoriNendoStr.Substring(0, 4) + "/" + syoriNendoStr.Substring(4, 2) + "/" + syoriNendoStr.Substring(6, 2))
                            wareki = CommonLibrary.fncJpnFormat(sinentukihi)
                            Taishoku = wareki
                        Else
                            Taishoku = ""
                        End If
                    End If
                    nullcheckFlg = IsDBNull(Jyugyoin_Table.Rows(i)("住所1"))       '//住所1
                    If nullcheckFlg = False Then
                        Adress1 = CType(Jyugyoin_Table.Rows(i)("住所1"), String)
                    Else
                        Adress1 = ""
                    End If
                    nullcheckFlg = IsDBNull(Jyugyoin_Table.Rows(i)("住所2"))       '//住所2
                    If nullcheckFlg = False Then
                        Adress2 = CType(Jyugyoin_Table.Rows(i)("住所2"), String)
                    Else
                        Adress2 = ""
                    End If
                    Exit For
                End If
            Next

            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    '******************************************
    '　フォームにバインドするテーブル作成　　  *
    '******************************************
    Private Function fc_CreateWorkTable() As DataTable
        Try
            ' With UpdateFlg at 0, a new table with the report's columns is built and filled for
            ' the current employee, and UpdateFlg becomes 1; later calls add the same kind of rows
            ' to Work_Table. Each employee gets 12 salary rows when Kyuyo_Data_Count is not 0, and
            ' 4 bonus rows when Syouyo_DataCount is not 0. Returns Nothing on any error.
            If UpdateFlg = 0 Then
                '■一括作成
                Dim Table1 As New DataTable

                Dim tableRow As DataRow                 ' 行(データセットに行の新データを生成し設定値を格納)
                Dim tukirenzokuSyouyo As Integer = 0
                Dim tukirenzokuSyouyo2 As Integer = 0
                Table1.Columns.Add("JigyoshoNM", GetType(String))
                Table1.Columns.Add("Shimei", GetType(String))
                Table1.Columns.Add("Seibetu", GetType(String))                          '性別
                Table1.Columns.Add("SeinenGappi", GetType(String))                      '生年月日
                Table1.Columns.Add("Taishoku", GetType(String))
                Table1.Columns.Add("address1", GetType(String))
                Table1.Columns.Add("address2", GetType(String))
                Table1.Columns.Add("Kihonkyu", GetType(Long))
                Table1.Columns.Add("Shikyu1_NM", GetType(String))                  '給食
                Table1.Columns.Add("Shikyu1", GetType(Long))
                Table1.Columns.Add("Shikyu2_NM", GetType(String))
                Table1.Columns.Add("Shikyu2", GetType(Long))
                Table1.Columns.Add("Shikyu3_NM", GetType(String))
                Table1.Columns.Add("Shikyu3", GetType(Long))
                Table1.Columns.Add("Shikyu4_NM", GetType(String))
                Table1.Columns.Add("Shikyu4", GetType(Long))
                Table1.Columns.Add("Shikyu5_NM", GetType(String))
                Table1.Columns.Add("Shikyu5", GetType(Long))
                Table1.Columns.Add("Tuukin", GetType(Long))
                Table1.Columns.Add("kazeitaishou", GetType(Long))                   '課税対象額
                Table1.Columns.Add("Shikyugakukei", GetType(Long))
                Table1.Columns.Add("Kenkouhoken", GetType(Long))
                Table1.Columns.Add("Kouseinenkin", GetType(Long))
                Table1.Columns.Add("Koyouhoken", GetType(Long))
                Table1.Columns.Add("ShakaihokenKei", GetType(Long))                 '社会保険計
                Table1.Columns.Add("Syotokuzei", GetType(Long))
                Table1.Columns.Add("Jyuminzei", GetType(Long))
                Table1.Columns.Add("Koujo1_NM", GetType(String))                  'その他
                Table1.Columns.Add("Koujo1", GetType(Long))
                Table1.Columns.Add("Koujo2_NM", GetType(String))                  'その他
                Table1.Columns.Add("Koujo2", GetType(Long))         '控除２（その他）
                Table1.Columns.Add("Koujo3_NM", GetType(String))                  'その他
                Table1.Columns.Add("Koujo3", GetType(Long))
                Table1.Columns.Add("KoujoKei", GetType(Long))
                Table1.Columns.Add("Sashihiki", GetType(Long))                      '差引支給額
                Table1.Columns.Add("Shiharaibi", GetType(String))
                ' GyoCount holds the row number as text: 1 to 12 for salary rows and 1 to 4 for
                ' bonus rows. HanteiFlg is 1 for salary rows and 2 for bonus rows.
                Table1.Columns.Add("GyoCount", GetType(String))
                Table1.Columns.Add("Shubetsu", GetType(String))
                Table1.Columns.Add("SyoriNendo", GetType(String))

                ' All amount columns are Long except these two, which are Decimal like the arrays
                ' they come from.
                Table1.Columns.Add("Sonota_Shikyu", GetType(Decimal))
                Table1.Columns.Add("Sonota_Koujo", GetType(Decimal))
                Table1.Columns.Add("HanteiFlg", GetType(Integer))
                If Kyuyo_Data_Count <> 0 Then


                    ' All 12 salary rows are emitted even when fewer months were found. Rows past
                    ' the found months carry zero amounts, which become DBNull, so they print
                    ' blank apart from the employee details.
                    For i As Integer = 0 To 11
                        tableRow = Table1.NewRow()
                        ' The company name comes from Common, not from Jigyosho_Table.
                        tableRow("JigyoshoNM") = Common.strCompanyName                     '//事業所（マスタ）
                        tableRow("Shimei") = Shimei                                 '氏名
                        tableRow("Seibetu") = Seibetsu                              '性別
                        tableRow("SeinenGappi") = Seinengappi                       '生年月日
                        tableRow("Taishoku") = Taishoku
                        tableRow("address1") = Adress1
                        tableRow("address2") = Adress2
                        tableRow("GyoCount") = i + 1
                        tableRow("Shiharaibi") = Shikyubi(i)
                        tableRow("Shubetsu") = "給与"
                        tableRow("SyoriNendo") = SyoriNendo & "分"
                        tableRow("HanteiFlg") = 1

                        ' Every zero amount is stored as DBNull, here and in all the checks below,
                        ' so the report shows a blank instead of 0.
                        If Kihonkyu(i) <> 0 Then
                            tableRow("Kihonkyu") = Kihonkyu(i)                         '基本給
                        Else
                            tableRow("Kihonkyu") = DBNull.Value
                        End If
                        If Sonota_Shikyu(i) <> 0 Then
                            tableRow("Sonota_Shikyu") = Sonota_Shikyu(i)               'その他支給額
                        Else
                            tableRow("Sonota_Shikyu") = DBNull.Value
                        End If
                        If Tuukin(i) <> 0 Then
                            tableRow("Tuukin") = Tuukin(i)                             '通勤手当
                        Else
                            tableRow("Tuukin") = DBNull.Value
                        End If
                        If SouShikyugaku(i) <> 0 Then
                            tableRow("Shikyugakukei") = SouShikyugaku(i)               '支給額計
                        Else
                            tableRow("Shikyugakukei") = DBNull.Value
                        End If
                        If Kenkohoken(i) <> 0 Then
                            tableRow("Kenkouhoken") = Kenkohoken(i)                    '健康保険
                        Else
                            tableRow("Kenkouhoken") = DBNull.Value
                        End If
                        If Kouseinenkin(i) <> 0 Then
                            tableRow("Kouseinenkin") = Kouseinenkin(i)                  '厚生年金
                        Else
                            tableRow("Kouseinenkin") = DBNull.Value
                        End If
                        If Koyouhoken(i) <> 0 Then
                            tableRow("Koyouhoken") = Koyouhoken(i)                      '雇用保険
                        Else
                            tableRow("Koyouhoken") = DBNull.Value
                        End If
                        If Shakaihoken(i) <> 0 Then
                            tableRow("ShakaihokenKei") = Shakaihoken(i)                 '社会保険計
                        Else
                            tableRow("ShakaihokenKei") = DBNull.Value
                        End If
                        If Syotokuzei(i) <> 0 Then
                            tableRow("Syotokuzei") = Syotokuzei(i)                      '所得税
                        Else
                            tableRow("Syotokuzei") = DBNull.Value
                        End If
                        If Jyuminzei(i) <> 0 Then
                            tableRow("Jyuminzei") = Jyuminzei(i)                        '住民税
                        Else
                            tableRow("Jyuminzei") = DBNull.Value
                        End If
                        If Kazeitaishou(i) <> 0 Then
                            tableRow("kazeitaishou") = Kazeitaishou(i)                  '課税対象額
                        Else
                            tableRow("kazeitaishou") = DBNull.Value
                        End If
                        If Sonota_Koujo(i) <> 0 Then
                            tableRow("Sonota_Koujo") = Sonota_Koujo(i)                'その他控除額
                        Else
                            tableRow("Sonota_Koujo") = DBNull.Value
                        End If
                        If KoujoKei(i) <> 0 Then
                            tableRow("KoujoKei") = KoujoKei(i)                           '控除計
                        Else
                            tableRow("KoujoKei") = DBNull.Value
                        End If

                        If Sashihikishikyu(i) <> 0 Then
                            tableRow("Sashihiki") = Sashihikishikyu(i)                   '差引支給額
                        Else
                            tableRow("Sashihiki") = DBNull.Value
                            ' In this first-build branch the 給与 label is cleared when 差引支給額 is 0,
                            ' leaving rows without net pay untyped.
                            tableRow("Shubetsu") = ""
                        End If
                        Table1.Rows.Add(tableRow)
                    Next
                End If


                tukirenzokuSyouyo = 1
                tukirenzokuSyouyo2 = 13
                If Syouyo_DataCount <> 0 Then
                    ' Only indices 13 to 16 become rows, so at most four bonus payments print and
                    ' a value stored at index 17 is not shown. tukirenzokuSyouyo restarts the
                    ' bonus row number at 1.
                    For i As Integer = 13 To 16

                        tableRow = Table1.NewRow()
                        tableRow("JigyoshoNM") = Common.strCompanyName                          '//事業所（マスタ）
                        tableRow("Shimei") = Shimei                                       '//氏名
                        tableRow("Seibetu") = Seibetsu
                        tableRow("SeinenGappi") = Seinengappi
                        tableRow("Taishoku") = Taishoku
                        tableRow("address1") = Adress1
                        tableRow("address2") = Adress2
                        tableRow("Shiharaibi") = Shikyubi(tukirenzokuSyouyo2)               '支給日
                        tableRow("GyoCount") = tukirenzokuSyouyo
                        tableRow("Shubetsu") = "賞与"
                        tableRow("HanteiFlg") = 2
                        tableRow("SyoriNendo") = SyoriNendo & "分"
                        If Kihonkyu(tukirenzokuSyouyo2) <> 0 Then
                            tableRow("Kihonkyu") = Kihonkyu(tukirenzokuSyouyo2)                     '基本給
                        Else
                            tableRow("Kihonkyu") = DBNull.Value
                            ' A bonus row with no 基本給 loses its 賞与 label, which is also true of
                            ' every row past the bonuses found.
                            tableRow("Shubetsu") = ""
                        End If
                        If Sonota_Shikyu(tukirenzokuSyouyo2) <> 0 Then
                            tableRow("Sonota_Shikyu") = Sonota_Shikyu(tukirenzokuSyouyo2)           'その他支給額
                        Else
                            tableRow("Sonota_Shikyu") = DBNull.Value
                        End If
                        If Tuukin(tukirenzokuSyouyo2) <> 0 Then
                            tableRow("Tuukin") = Tuukin(tukirenzokuSyouyo2)                         '通勤手当
                        Else
                            tableRow("Tuukin") = DBNull.Value
                        End If
                        If SouShikyugaku(tukirenzokuSyouyo2) <> 0 Then
                            tableRow("Shikyugakukei") = SouShikyugaku(tukirenzokuSyouyo2)           '支給額計
                        Else
                            tableRow("Shikyugakukei") = DBNull.Value
                        End If
                        If Kenkohoken(tukirenzokuSyouyo2) <> 0 Then
                            tableRow("Kenkouhoken") = Kenkohoken(tukirenzokuSyouyo2)                '健康保険
                        Else
                            tableRow("Kenkouhoken") = DBNull.Value
                        End If
                        If Kouseinenkin(tukirenzokuSyouyo2) <> 0 Then
                            tableRow("Kouseinenkin") = Kouseinenkin(tukirenzokuSyouyo2)             '厚生年金
                        Else
                            tableRow("Kouseinenkin") = DBNull.Value
                        End If
                        If Koyouhoken(tukirenzokuSyouyo2) <> 0 Then
                            tableRow("Koyouhoken") = Koyouhoken(tukirenzokuSyouyo2)                 '雇用保険
                        Else
                            tableRow("Koyouhoken") = DBNull.Value
                        End If
                        If Shakaihoken(tukirenzokuSyouyo2) <> 0 Then
                            tableRow("ShakaihokenKei") = Shakaihoken(tukirenzokuSyouyo2)           '社会保険計
                        Else
                            tableRow("ShakaihokenKei") = DBNull.Value
                        End If
                        If Syotokuzei(tukirenzokuSyouyo2) <> 0 Then
                            tableRow("Syotokuzei") = Syotokuzei(tukirenzokuSyouyo2)                '所得税
                        Else
                            tableRow("Syotokuzei") = DBNull.Value
                        End If
                        If Jyuminzei(tukirenzokuSyouyo2) <> 0 Then
                            tableRow("Jyuminzei") = Jyuminzei(tukirenzokuSyouyo2)                  '住民税
                        Else
                            tableRow("Jyuminzei") = DBNull.Value
                        End If
                        If Kazeitaishou(tukirenzokuSyouyo2) <> 0 Then
                            tableRow("kazeitaishou") = Kazeitaishou(tukirenzokuSyouyo2)            '課税対象額
                        Else
                            tableRow("kazeitaishou") = DBNull.Value
                        End If
                        If Sonota_Koujo(tukirenzokuSyouyo2) <> 0 Then
                            tableRow("Sonota_Koujo") = Sonota_Koujo(tukirenzokuSyouyo2)        'その他控除額
                        Else
                            tableRow("Sonota_Koujo") = DBNull.Value
                        End If

                        If KoujoKei(tukirenzokuSyouyo2) <> 0 Then
                            tableRow("KoujoKei") = KoujoKei(tukirenzokuSyouyo2)                   '控除計
                        Else
                            tableRow("KoujoKei") = DBNull.Value
                        End If
                        If Sashihikishikyu(tukirenzokuSyouyo2) <> 0 Then
                            tableRow("Sashihiki") = Sashihikishikyu(tukirenzokuSyouyo2)              '差引支給額
                        Else
                            tableRow("Sashihiki") = DBNull.Value
                        End If
                        Table1.Rows.Add(tableRow)
                        tukirenzokuSyouyo = tukirenzokuSyouyo + 1
                        tukirenzokuSyouyo2 = tukirenzokuSyouyo2 + 1
                    Next
                End If


                ' AcceptChanges marks the rows as unchanged, and UpdateFlg = 1 sends the next
                ' employee in this run to the append branch.
                Table1.AcceptChanges()
                UpdateFlg = 1

                Return Table1
            End If

            ' The append branch expects Work_Table to be the table returned by the first call in
            ' this run, and fills the same columns in the same way for the current employee.
            Dim tableRow2 As DataRow                                            ' 行(データセットに行の新データを生成し設定値を格納)
            Dim je As Integer = 1
            Dim loopCount4 As Integer = 0
            '■給与データの行を追加
            If Kyuyo_Data_Count <> 0 Then
                For loop_kyuyo As Integer = 0 To 11
                    tableRow2 = Work_Table.NewRow()
                    tableRow2("JigyoshoNM") = Common.strCompanyName                    '//事業所（マスタ）
                    tableRow2("Shimei") = Shimei
                    tableRow2("Seibetu") = Seibetsu                              '性別
                    tableRow2("SeinenGappi") = Seinengappi                       '生年月
                    tableRow2("Taishoku") = Taishoku
                    tableRow2("address1") = Adress1
                    tableRow2("address2") = Adress2
                    tableRow2("Shiharaibi") = Shikyubi(loop_kyuyo)               '支給日
                    tableRow2("GyoCount") = loop_kyuyo + 1
                    tableRow2("Shubetsu") = "給与"
                    tableRow2("HanteiFlg") = 1
                    tableRow2("SyoriNendo") = SyoriNendo & "分"
                    If Kihonkyu(loop_kyuyo) <> 0 Then
                        tableRow2("Kihonkyu") = Kihonkyu(loop_kyuyo)                   '基本給
                    Else
                        tableRow2("Kihonkyu") = DBNull.Value
                        ' In the append branch the 給与 label is cleared when 基本給 is 0.
                        tableRow2("Shubetsu") = ""
                    End If
                    If Sonota_Shikyu(loop_kyuyo) <> 0 Then
                        tableRow2("Sonota_Shikyu") = Sonota_Shikyu(loop_kyuyo)            'その他支給額
                    Else
                        tableRow2("Sonota_Shikyu") = DBNull.Value
                    End If


                    If Tuukin(loop_kyuyo) <> 0 Then
                        tableRow2("Tuukin") = Tuukin(loop_kyuyo)                       '通勤手当
                    Else
                        tableRow2("Tuukin") = DBNull.Value
                    End If
                    If SouShikyugaku(loop_kyuyo) <> 0 Then
                        tableRow2("Shikyugakukei") = SouShikyugaku(loop_kyuyo)         '支給額計
                    Else
                        tableRow2("Shikyugakukei") = DBNull.Value
                    End If
                    If Kenkohoken(loop_kyuyo) <> 0 Then
                        tableRow2("Kenkouhoken") = Kenkohoken(loop_kyuyo)               '健康保険
                    Else
                        tableRow2("Kenkouhoken") = DBNull.Value
                    End If
                    If Kouseinenkin(loop_kyuyo) <> 0 Then
                        tableRow2("Kouseinenkin") = Kouseinenkin(loop_kyuyo)           '厚生年金
                    Else
                        tableRow2("Kouseinenkin") = DBNull.Value
                    End If
                    If Koyouhoken(loop_kyuyo) <> 0 Then
                        tableRow2("Koyouhoken") = Koyouhoken(loop_kyuyo)               '雇用保険
                    Else
                        tableRow2("Koyouhoken") = DBNull.Value
                    End If
                    If Shakaihoken(loop_kyuyo) <> 0 Then
                        tableRow2("ShakaihokenKei") = Shakaihoken(loop_kyuyo)           '社会保険計
                    Else
                        tableRow2("ShakaihokenKei") = DBNull.Value
                    End If
                    If Syotokuzei(loop_kyuyo) <> 0 Then
                        tableRow2("Syotokuzei") = Syotokuzei(loop_kyuyo)                '所得税
                    Else
                        tableRow2("Syotokuzei") = DBNull.Value
                    End If
                    If Jyuminzei(loop_kyuyo) <> 0 Then
                        tableRow2("Jyuminzei") = Jyuminzei(loop_kyuyo)                  '住民税
                    Else
                        tableRow2("Jyuminzei") = DBNull.Value
                    End If
                    If Kazeitaishou(loop_kyuyo) <> 0 Then
                        tableRow2("kazeitaishou") = Kazeitaishou(loop_kyuyo)            '課税対象額
                    Else
                        tableRow2("kazeitaishou") = DBNull.Value
                    End If

                    If Sonota_Koujo(loop_kyuyo) <> 0 Then
                        tableRow2("Sonota_Koujo") = Sonota_Koujo(loop_kyuyo)        'その他控除額
                    Else
                        tableRow2("Sonota_Koujo") = DBNull.Value
                    End If
                    If KoujoKei(loop_kyuyo) <> 0 Then
                        tableRow2("KoujoKei") = KoujoKei(loop_kyuyo)        '控除計
                    Else
                        tableRow2("KoujoKei") = DBNull.Value
                    End If
                    If Sashihikishikyu(loop_kyuyo) <> 0 Then
                        tableRow2("Sashihiki") = Sashihikishikyu(loop_kyuyo)            '差引支給額
                    Else
                        tableRow2("Sashihiki") = DBNull.Value
                    End If
                    Work_Table.Rows.Add(tableRow2)
                Next
            End If

            loopCount4 = 13
            je = 1
            '賞与あり
            If Syouyo_DataCount <> 0 Then


                ' This uses the same 13 to 16 window as the first-build branch; je restarts the
                ' bonus row number at 1 for each employee.
                For LoopCount0 As Integer = 13 To 16

                    tableRow2 = Work_Table.NewRow()
                    tableRow2("JigyoshoNM") = Common.strCompanyName                                      '//事業所（マスタ）
                    tableRow2("Shimei") = Shimei
                    tableRow2("Seibetu") = Seibetsu                              '性別
                    tableRow2("SeinenGappi") = Seinengappi                       '生年月
                    tableRow2("Taishoku") = Taishoku
                    tableRow2("address1") = Adress1
                    tableRow2("address2") = Adress2
                    tableRow2("Shiharaibi") = Shikyubi(loopCount4)            '支給日
                    tableRow2("GyoCount") = je
                    tableRow2("Shubetsu") = "賞与"
                    tableRow2("HanteiFlg") = 2
                    tableRow2("SyoriNendo") = SyoriNendo & "分"
                    If Kihonkyu(loopCount4) <> 0 Then
                        tableRow2("Kihonkyu") = Kihonkyu(loopCount4)              '基本給
                    Else
                        tableRow2("Kihonkyu") = DBNull.Value
                        tableRow2("Shubetsu") = ""
                    End If
                    If Sonota_Shikyu(loopCount4) <> 0 Then
                        tableRow2("Sonota_Shikyu") = Sonota_Shikyu(loopCount4)            'その他支給額
                    Else
                        tableRow2("Sonota_Shikyu") = DBNull.Value
                    End If
                    If Tuukin(loopCount4) <> 0 Then
                        tableRow2("Tuukin") = Tuukin(loopCount4)                  '通勤手当
                    Else
                        tableRow2("Tuukin") = DBNull.Value
                    End If
                    If SouShikyugaku(loopCount4) <> 0 Then
                        tableRow2("Shikyugakukei") = SouShikyugaku(loopCount4)    '支給額計
                    Else
                        tableRow2("Shikyugakukei") = DBNull.Value
                    End If
                    If Kenkohoken(loopCount4) <> 0 Then
                        tableRow2("Kenkouhoken") = Kenkohoken(loopCount4)         '健康保険
                    Else
                        tableRow2("Kenkouhoken") = DBNull.Value
                    End If
                    If Kouseinenkin(loopCount4) <> 0 Then
                        tableRow2("Kouseinenkin") = Kouseinenkin(loopCount4)      '厚生年金
                    Else
                        tableRow2("Kouseinenkin") = DBNull.Value
                    End If
                    If Koyouhoken(loopCount4) <> 0 Then
                        tableRow2("Koyouhoken") = Koyouhoken(loopCount4)          '雇用保険
                    Else
                        tableRow2("Koyouhoken") = DBNull.Value
                    End If
                    If Shakaihoken(loopCount4) <> 0 Then
                        tableRow2("ShakaihokenKei") = Shakaihoken(loopCount4)     '社会保険計
                    Else
                        tableRow2("ShakaihokenKei") = DBNull.Value
                    End If
                    If Syotokuzei(loopCount4) <> 0 Then
                        tableRow2("Syotokuzei") = Syotokuzei(loopCount4)          '所得税
                    Else
                        tableRow2("Syotokuzei") = DBNull.Value
                    End If
                    If Jyuminzei(loopCount4) <> 0 Then
                        tableRow2("Jyuminzei") = Jyuminzei(loopCount4)            '住民税
                    Else
                        tableRow2("Jyuminzei") = DBNull.Value
                    End If
                    If Kazeitaishou(loopCount4) <> 0 Then
                        tableRow2("kazeitaishou") = Kazeitaishou(loopCount4)      '課税対象額
                    Else
                        tableRow2("kazeitaishou") = DBNull.Value
                    End If
                    If Sonota_Koujo(loopCount4) <> 0 Then
                        tableRow2("Sonota_Koujo") = Sonota_Koujo(loopCount4)        'その他控除額
                    Else
                        tableRow2("Sonota_Koujo") = DBNull.Value
                    End If
                    If KoujoKei(loopCount4) <> 0 Then
                        tableRow2("KoujoKei") = KoujoKei(loopCount4)                   '控除計
                    Else
                        tableRow2("KoujoKei") = DBNull.Value
                    End If

                    If Sashihikishikyu(loopCount4) <> 0 Then
                        tableRow2("Sashihiki") = Sashihikishikyu(loopCount4)         '差引支給額
                    Else
                        tableRow2("Sashihiki") = DBNull.Value
                    End If
                    Work_Table.Rows.Add(tableRow2)
                    loopCount4 = loopCount4 + 1
                    je = je + 1
                Next
            End If


            Work_Table.AcceptChanges()
            Return Work_Table

        Catch ex As Exception
            ' On failure this returns Nothing, and fc_Mainsyori stores that in Work_Table.
            Return Nothing
        End Try
    End Function

    '***********************************************
    ' プレビュー
    '***********************************************
    Private Sub p_Preview()

        ' レポートを読み込む
        Dim myPreview As New Report.rep_GensenChosyuBo
        ' フォームを作成する
        Dim frmPreview As New Report.frm_Preview
        ' The preview form receives the report and the table that was built. Once the call
        ' returns, the table is cleared and dropped, and p_Hensu_Shokika sets UpdateFlg back to 0
        ' so the next run builds a new table.
        frmPreview.PREVIEW(Me, myPreview, Work_Table)
        Work_Table.Clear()
        Work_Table = Nothing

        txtSyoriNendo.Select()

        p_Hensu_Shokika()
    End Sub

    '***********************************************
    ' 印刷
    '***********************************************
    Private Sub p_Print()
        Dim myPrint As New Report.rep_GensenChosyuBo
        myPrint.SetDataSource(Work_Table)
        ' PrintToPrinter(1, False, 0, 0) prints one uncollated copy of all pages; 0 and 0 as the
        ' page range mean every page.
        myPrint.PrintToPrinter(1, False, 0, 0)
        myPrint.Dispose()
        ' As in p_Preview, the table is cleared and dropped after output, and p_Hensu_Shokika
        ' resets the state the next run depends on.
        Work_Table.Clear()
        Work_Table = Nothing

        p_Hensu_Shokika()
    End Sub

End Class
