' Builds year-end withholding slip data for the employees picked in a list, then prints it or
' shows a preview through a Crystal report. On load it reads configuration paths, loads the
' company row from a CSV through the Jet text provider, then loads the employee CSV from the
' company's own folder and fills the list. Printing or previewing calls fc_Mainsyori. For each
' selected employee, it loads up to twelve monthly K_ and S_ files plus the year's G_ file
' (fc_Get_Kyuyo_shouyo), sums them (fc_DataJyunbi, fc_KojinJyouhou) and adds one row to Work_Table
' (fc_CreateWorkTable). Totals, counters and tables are shared form fields, so they must be reset
' between employees, and p_Hensu_Shokika must run once a run ends. Every CSV read calls csvRead,
' queries TEMP.csv on the shared OldbConnection, and then calls TempDelete; the connection is
' opened again before each group of reads.
Imports Library
Imports Library.Message
Imports Library.xmlEdit
Imports Library.Common
Imports Library.CommonLibrary
Imports Library.CommonLibrary_Syuukei
Imports Library.CommonLibrary_Kyuyo
Imports Library.TempCreate
Imports CrystalDecisions
Imports System.IO
Imports System.Data.OleDb
Imports System.Threading


Public Class frm_GensenChosyuHyo_2
    ''' <summary>
    ''' Shared by every loader in the form. p_JigyoshoConnection and p_Connection_Kyuyo each replace
    ''' it with a newly opened connection, and the loaders or their callers dispose it. A method
    ''' that queries it must therefore run after one of those two has opened it.
    ''' </summary>
    Public OldbConnection As New OleDbConnection
    Public OldbTransaction As OleDbTransaction

    ''' <summary>
    ''' Four-character code of the employee being processed. fc_Mainsyori sets it for each selected
    ''' list entry, and fc_KojinJyouhou reads it to find that employee's row in Jyugyoin_Table.
    ''' </summary>
    Private strShainCD As String
    Private Foldar_Pass As String
    Private Jigyosho_FileNM As String
    Private Jyugyoin_FileNM As String
    Private SysInf As String
    Private Nentyou_option As Integer
    ''' <summary>
    ''' Jigyosho_FullPass is the full path of the company CSV. Kyuyo_FullPass is the per-company
    ''' folder that holds the employee CSV and the K_, S_ and G_ files. Jyugyoin_FullPass is the
    ''' employee CSV inside that folder.
    ''' </summary>
    Private Jigyosho_FullPass As String
    Private Kyuyo_FullPass As String
    Private Jyugyoin_FullPass As String
    Private JigyoshoCD As String
    Private Jigyosho_Table As New DataTable
    ''' <summary>
    ''' Kyuyo_table and Syouyo_table each get twelve slots, one possible month each.
    ''' fc_Get_Kyuyo_shouyo fills them from slot 0 with no gaps, so Kyuyo_Data_Count and
    ''' Syouyo_DataCount tell how many leading slots fc_DataJyunbi may read.
    ''' </summary>
    Private Kyuyo_table() As DataTable
    Private Syouyo_table() As DataTable
    Private ERR_CloseFlg As Integer = 0
    Private Kyuyo_Data_Count As Integer = 0
    Private Syouyo_DataCount As Integer = 0
    ''' <summary>
    ''' Holds every slip row built in one run, one row per employee that had data. It is the data
    ''' source handed to the report, and it is cleared and set to Nothing after each print or
    ''' preview.
    ''' </summary>
    Private Work_Table As New DataTable
    Private WorkTableCount As Integer = 0
    Private Jyugyoin_Table As New DataTable
    Private Nentyou_table As New DataTable
    Private UpdateFlg As Integer = 0
    Private KyuyoData_nothingCount As Integer = 0
    Private SyouyoData_nothingCount As Integer = 0
    Private SyoriNendo As String
    Private Nentyo_ari As Integer = 0
    ''' <summary>
    ''' Full path of the year's G_&lt;year&gt;.csv in the company folder. fc_Get_Kyuyo_shouyo sets
    ''' it, and fc_GetGensenData reads it into Gensen_table.
    ''' </summary>
    Private GensenFile As String
    Private Gensen_table As New DataTable
    ''' <summary>
    ''' Goes up by one each time fc_GetGensenData loads the G_ file. fc_DataJyunbi and
    ''' fc_CreateWorkTable look up extra figures in Gensen_table only when this is nonzero, and
    ''' p_Hensu_Shokika sets it back to 0.
    ''' </summary>
    Private Gensen_count As Integer = 0
    Private Kojin_address As String
    Private Kojin_address2 As String
    Private ShainCD As String
    Private ShainNM As String
    Private Furigana As String
    Private Shubetu As String
    ''' <summary>
    ''' Running yearly totals for the current employee: ShiharaiKin is pay less commuting allowance,
    ''' GensenTyoushu and Syotokuzei hold income tax, ShakaiHoken is social insurance. fc_Mainsyori
    ''' zeroes them after each employee's row is written.
    ''' </summary>
    Private ShiharaiKin As Long
    Private GensenTyoushu As Long
    Private HaiguuAri As String
    Private HaiguuNasi As String
    Private ShakaiHoken As Long
    Private Taishoku As String
    Private Tai_YY As Integer
    Private Tai_MM As Integer
    Private Tai_DD As Integer
    ''' <summary>
    ''' Birth era markers. fc_KojinJyouhou sets exactly one of the four to "*" and the rest to "",
    ''' or all four to "" when there is no birth date, and the report receives them as separate
    ''' columns.
    ''' </summary>
    Private Meiji As String
    Private Taisho As String
    Private Syouwa As String
    Private Heisei As String
    Private Sei_YY As Integer
    Private Sei_MM As Integer
    Private Sei_DD As Integer
    Private Kaisha_address As String
    Private KaishaNM As String
    Private KaishaTel As String
    Private SouShikyugaku As Long
    Private Kenkohoken As Long
    Private KouseiNenkin As Long
    Private Koyouhoken As Long
    Private Tuukin As Long
    Private Syotokuzei As Long
    Private ProgressBar As New ProgressDialog
    ''' <summary>
    ''' Number of list entries selected when the run started. It is used both as the loop bound and
    ''' as the progress dialog maximum in fc_Mainsyori.
    ''' </summary>
    Private ListKensu As Integer

    'コンストラクタ
    Public Sub New()
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
        ' The three buttons are wired to cmd_Click here, in code, instead of with Handles clauses,
        ' so this call must come after InitializeComponent has created them.
        p_Contorol()          'コントロール
    End Sub

    Private Sub frm_GensenChosyuHyo_2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '===================================================================================================
        '環境変数パス名を取得
        Try
            ' These four settings must all be present. An exception while reading them, or while
            ' taking the character from SysInf, ends the form with ERR0011. Empty values are
            ' caught next by fc_CheckKankyohensu.
            Foldar_Pass = ReadConfig("Data_Path")
            Jigyosho_FileNM = ReadConfig("Company_FileName")
            Jyugyoin_FileNM = ReadConfig("Employee_FileName")
            SysInf = ReadConfig("SysInf")
            ' Takes the second character of SysInf as a number. A SysInf shorter than two
            ' characters, or a non-digit there, throws and lands in the Catch below.
            Nentyou_option = CInt(SysInf.Substring(1, 1))

            ' Plain concatenation with no separator added, so Data_Path must already end with a
            ' path separator. Kyuyo_FullPass adds one after the company code, so the employee file
            ' name joins onto it directly.
            Jigyosho_FullPass = Foldar_Pass & Jigyosho_FileNM
            Kyuyo_FullPass = Foldar_Pass & strCompanyCode & "\"
            Jyugyoin_FullPass = Kyuyo_FullPass & Jyugyoin_FileNM
            JigyoshoCD = Library.Common.strCompanyCode
            Gensen_count = 0

        Catch ex As Exception
            showMessage("ERR0011", Me.Text)
            '環境変数が取得できない場合は処理終了
            ERR_CloseFlg = 1
            Me.Close()
            Exit Sub
        End Try
        '環境変数の存在チェック
        If fc_CheckKankyohensu() = False Then
            ERR_CloseFlg = 1
            Me.Close()
            Exit Sub
        End If
        '事業所txtとDataTable紐付け
        Call p_JigyoshoConnection()
        '事業所データ取得  
        Try
            ' Also fills txtSyoriNendo and txtWareki from the company's 処理年月 as a side effect, so
            ' the year box starts with the company's current processing year.
            Jigyosho_Table = fc_GetJigyosho()

        Catch ex As Exception
            showMessage("ERR0018", Me.Text)
            '事業所データが取得できなければ画面を閉じる
            OldbConnection.Dispose()
            Me.Close()
            Exit Sub
        End Try
        'Kyuyoフォルダ内の就業員txt DataTable紐付け
        '就業員データ取得
        Call p_Connection_Kyuyo()
        Try
            Jyugyoin_Table = fc_GetJyugyoin()

        Catch ex As Exception
            showMessage("ERR0015", Me.Text)
            Me.Close()
        End Try
        '変数開放
        OldbConnection.Dispose()
        Dim limit As Integer
        Dim n As Integer
        '社員コンボボックスに就業員情報を持たせる
        lstShain.ClearSelected()
        lstShain.Items.Clear()
        n = 0
        ' Each entry has the form code, three spaces, name. fc_Mainsyori later takes the first
        ' four characters of a selected entry as the employee code, so this layout and a
        ' four-character code are what that step relies on.
        For limit = n To Me.Jyugyoin_Table.Rows.Count - 1 Step 1
            Dim ShainCD As String
            Dim ShainNM As String
            Dim ShainInfo As String

            ShainCD = CStr(Jyugyoin_Table.Rows(limit).Item("社員コード"))
            ShainNM = CStr(Jyugyoin_Table.Rows(limit).Item("氏名"))

            ShainInfo = ShainCD & "   " & ShainNM

            lstShain.Items.Add(ShainInfo)

        Next
        ' Leaves focus in the year box so the user can confirm or change the year before choosing
        ' employees.
        txtSyoriNendo.Select()
    End Sub

#Region "イベント"
    ''' <summary>
    ''' Handles all three buttons through p_Contorol and dispatches on the sender's Name. Print and
    ''' preview both build Work_Table with fc_Mainsyori first. They run p_Print or p_Preview only
    ''' when the build returns True, and otherwise put focus back on the button that was pressed.
    ''' </summary>
    Private Sub cmd_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim btn As Control
        'senderをTypeConversion
        btn = CType(sender, Control)

        Select Case btn.Name
            '印刷ボタンの動作
            Case cmd_Print.Name
                ' Printing asks for confirmation with INF0007 first; preview does not.
                Select Case showMessage("INF0007", Me.Text)
                    Case DialogResult.OK
                        If fc_Mainsyori() = False Then
                            cmd_Print.Focus()
                            Exit Sub
                        Else
                            p_Print()
                        End If
                    ' Only OK starts the build. No returns focus to the print button, and any
                    ' other result leaves the Select with nothing done.
                    Case DialogResult.No
                        ''フォーカスの移動を入力項目先頭へ
                        cmd_Print.Select()
                        Exit Sub
                End Select
                'プレビューボタンの動作
            Case cmd_Preview.Name
                If fc_Mainsyori() = False Then
                    cmd_Preview.Focus()
                    Exit Sub
                Else
                    p_Preview()
                End If
                '閉じるボタンの動作
            Case cmd_Exit.Name
                Me.Close()
                Exit Sub
        End Select

    End Sub

    ''' <summary>
    ''' Checks the processing year when Enter is pressed and, once the check passes, moves on to the
    ''' employee list. SuppressKeyPress keeps the Enter and Escape keys out of the text box.
    ''' </summary>
    Private Sub txtSyoriNendo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSyoriNendo.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                'エンターキーを使用不可とする
                e.SuppressKeyPress = True
                Dim btn As Control
                '処理年度エンター
                btn = CType(sender, Control)
                Select Case btn.Name
                    Case txtSyoriNendo.Name
                        ' The checks run in order and the first failure wins: empty gives ERR0005,
                        ' non-numeric gives ERR0001, zero or negative gives ERR0010, and a LenB
                        ' result over 4 gives ERR0010. "40000" fails the Short parse because it is
                        ' above 32767, so it gets ERR0001 rather than the length error.
                        If (txtSyoriNendo.Text = "") Then
                            showMessage("ERR0005", Me.Text)
                            Exit Sub
                        ElseIf Short.TryParse(txtSyoriNendo.Text, Nothing) = False Then
                            showMessage("ERR0001", Me.Text)
                            Exit Sub
                        ElseIf CLng(txtSyoriNendo.Text) <= 0 Then
                            showMessage("ERR0010", Me.Text)
                            Exit Sub
                        ElseIf LenB(txtSyoriNendo.Text) > 4 Then
                            showMessage("ERR0010", Me.Text)
                            Exit Sub
                        Else
                            ' Pads the year to four digits, so "7" becomes "0007". The K_, S_ and
                            ' G_ file names are built from this text, so the padding must match
                            ' how those files are named.
                            txtSyoriNendo.Text = String.Format("{0:0000}", Convert.ToDecimal(txtSyoriNendo.Text))
                            ' Refreshes the era display from the padded year, the same way
                            ' fc_GetJigyosho fills it on load.
                            txtWareki.Text = fncJpnFormat_Display(txtSyoriNendo.Text)
                            lstShain.Focus()
                        End If
                End Select
            Case Keys.Escape
                e.SuppressKeyPress = True
        End Select
    End Sub

    ''' <summary>
    ''' Called from the constructor. Because the handlers are added here and not with Handles
    ''' clauses, calling this twice would attach cmd_Click twice and run each button's action twice
    ''' per click.
    ''' </summary>
    Private Sub p_Contorol()
        '*** EVENT 定義
        AddHandler cmd_Print.Click, New System.EventHandler(AddressOf cmd_Click)
        AddHandler cmd_Preview.Click, New System.EventHandler(AddressOf cmd_Click)
        AddHandler cmd_Exit.Click, New System.EventHandler(AddressOf cmd_Click)

    End Sub

#End Region

#Region "ファンクション"

    ''' <summary>
    ''' Returns False after showing the matching message. A missing company code gives ERR0011, and
    ''' an empty path, file name or SysInf gives ERR0002. Load closes the form when this returns
    ''' False.
    ''' </summary>
    Private Function fc_CheckKankyohensu() As Boolean
        If strCompanyCode = "" Then
            showMessage("ERR0011", Me.Text)
            Return False
        ElseIf Foldar_Pass = "" Or Jigyosho_FileNM = "" _
            Or Jyugyoin_FileNM = "" Or SysInf = "" Then
            showMessage("ERR0002", Me.Text)
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Returns the screen to its pre-run state. The counters and running totals go to zero,
    ''' UpdateFlg goes to 0 so fc_CreateWorkTable starts a new table, and the connection is released.
    ''' </summary>
    Private Sub p_Hensu_Shokika()
        Kyuyo_Data_Count = 0
        Syouyo_DataCount = 0
        Gensen_count = 0
        WorkTableCount = 0
        UpdateFlg = 0
        KyuyoData_nothingCount = 0
        ShiharaiKin = 0
        Syotokuzei = 0
        ShakaiHoken = 0
        OldbConnection.Dispose()
    End Sub

    ''' <summary>
    ''' Jet text-driver connection where Data Source is a folder and each CSV in it is a table.
    ''' HDR=Yes makes the first line the column names, which is why queries can use names such as
    ''' 事業所コード.
    ''' </summary>
    Private Sub p_JigyoshoConnection()
        Dim sbConnect As String = String.Empty

        sbConnect += "Provider=Microsoft.Jet.OLEDB.4.0;"
        sbConnect += "Data Source=" & Foldar_Pass & ";"
        sbConnect += "Extended Properties=""text;HDR=Yes;FMT=Delimited"""

        OldbConnection = New OleDbConnection(sbConnect)
        Try
            OldbConnection.Open()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same driver settings as p_JigyoshoConnection, but pointed at the per-company folder where
    ''' the employee, K_, S_ and G_ files are read. Any previous OldbConnection object is simply
    ''' replaced, not disposed, here.
    ''' </summary>
    Private Sub p_Connection_Kyuyo()
        Dim sbConnect As String = String.Empty

        sbConnect += "Provider=Microsoft.Jet.OLEDB.4.0;"
        sbConnect += "Data Source=" & Kyuyo_FullPass & ";"
        sbConnect += "Extended Properties=""text;HDR=Yes;FMT=Delimited"""

        OldbConnection = New OleDbConnection(sbConnect)
        Try
            OldbConnection.Open()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' 事業所情報取得
    ''' </summary>
    ''' <returns>事業所データテーブル</returns>
    ''' <remarks></remarks>
    Private Function fc_GetJigyosho() As DataTable
        ' Reads the company CSV, keeps only the row for the current company code, and sets the
        ' year fields from that row. On any failure it throws, and Load shows ERR0018 and closes.
        Try
            Dim oldbAdapter As New OleDbDataAdapter
            Dim oldbCommand As New OleDbCommand
            Dim OldbDataset As DataSet

            '一時ファイル生成
            csvRead(Jigyosho_FullPass, Foldar_Pass)

            oldbCommand.Connection = OldbConnection
            ' OleDb passes ? parameters by position, so the name given to AddWithValue is only a
            ' label. The single value fills the single placeholder.
            oldbCommand.CommandText = "SELECT * FROM TEMP.csv WHERE 事業所コード = ?"
            oldbCommand.Parameters.AddWithValue("事業所コード", JigyoshoCD)

            ' The adapter's own command is replaced on the next lines by oldbCommand, which
            ' carries the parameter. Without that replacement the query would run with no value
            ' for the placeholder.
            Dim oldbAdapter1 As New OleDbDataAdapter(oldbCommand.CommandText, OldbConnection)

            OldbDataset = New DataSet("Jigyosho_table")
            oldbAdapter1.SelectCommand = oldbCommand
            oldbAdapter1.Fill(OldbDataset, "Jigyosho_table")

            Jigyosho_Table = OldbDataset.Tables("Jigyosho_table")

            OldbDataset.Dispose()
            OldbConnection.Dispose()
            Dim Nendo As String
            Dim syoriNengetu As String

            ' Rows(0) assumes the company code matched at least one row. With no match this line
            ' throws, and the Catch turns it into the generic exception Load reports as ERR0018.
            syoriNengetu = CStr(Jigyosho_Table.Rows(0).Item("処理年月"))

            ' 処理年度の格納
            Nendo = syoriNengetu.Substring(0, 4)
            txtSyoriNendo.Text = Nendo
            txtWareki.Text = Library.CommonLibrary.fncJpnFormat_Display(Nendo)

            Return Jigyosho_Table

        Catch ex As Exception
            ' Callers only learn that reading failed, not why. The Finally still removes the
            ' temporary file before the exception leaves.
            Throw New Exception

        Finally
            TempDelete()
        End Try
    End Function

    ''' <summary>
    ''' 就業員情報取得
    ''' </summary>
    ''' <returns>就業員データテーブル</returns>
    ''' <remarks></remarks>
    Private Function fc_GetJyugyoin() As DataTable
        ' Reads every row of the employee CSV with no filter, on the connection that
        ' p_Connection_Kyuyo opened. The caller must dispose that connection, because this method
        ' leaves it open.
        Try
            Dim oldbAdapter As New OleDbDataAdapter
            Dim oldbCommand As New OleDbCommand
            Dim OldbDataset As DataSet

            csvRead(Jyugyoin_FullPass, Kyuyo_FullPass)
            oldbCommand.Connection = OldbConnection
            oldbCommand.CommandText = "SELECT * FROM TEMP.csv "

            Dim oldbAdapter1 As New OleDbDataAdapter(oldbCommand.CommandText, OldbConnection)

            OldbDataset = New DataSet("Jyugyoin_Table")
            oldbAdapter1.SelectCommand = oldbCommand
            oldbAdapter1.Fill(OldbDataset, "Jyugyoin_Table")

            Jyugyoin_Table = OldbDataset.Tables("Jyugyoin_Table")

            OldbDataset.Dispose()

            Return Jyugyoin_Table

        Catch ex As Exception
            Throw New Exception
        Finally
            TempDelete()
        End Try

    End Function

    ''' <summary>
    ''' 前期検索結果取得
    ''' </summary>
    ''' <returns>前期検索結果データテーブル</returns>
    ''' <remarks></remarks>
    Private Function fc_GetGensenData() As DataTable
        ' Opens its own connection on the company folder, so it can be called at any point. The G_
        ' file's rows become Gensen_table, and Gensen_count goes up to mark that the lookup table
        ' is usable.
        Call p_Connection_Kyuyo()
        Try

            Dim oldbAdapter As New OleDbDataAdapter
            Dim oldbCommand As New OleDbCommand
            Dim OldbDataset As DataSet

            'TxtからDataTableへ値を格納 

            csvRead(GensenFile, Kyuyo_FullPass)

            oldbCommand.Connection = OldbConnection
            oldbCommand.CommandText = "SELECT * FROM TEMP.csv "

            Dim oldbAdapter1 As New OleDbDataAdapter(oldbCommand.CommandText, OldbConnection)

            OldbDataset = New DataSet("Gensen_table")
            oldbAdapter1.SelectCommand = oldbCommand
            oldbAdapter1.Fill(OldbDataset, "Gensen_table")

            Gensen_table = OldbDataset.Tables("Gensen_table")

            OldbDataset.Dispose()
            ' Disposes the connection only on the success path. fc_Get_Kyuyo_shouyo disposes and
            ' reopens it right after this call, so either outcome leaves it in a usable state.
            OldbConnection.Dispose()

            Gensen_count += 1

            '検索結果テーブルを戻す
            Return Gensen_table

        Catch ex As Exception
            '取得失敗時はNothingを返す
            Return Nothing
        Finally
            TempDelete()
        End Try
    End Function

    ''' <summary>
    ''' 入力された処理年度に該当するテキストファイルの存在をチェックするファンクション
    ''' </summary>
    ''' <returns>true(処理対象データが１件以上)
    ''' False(処理対象データが0件)</returns>
    ''' <remarks></remarks>
    Private Function fc_FileSonzaiCheck() As Boolean
        ' Checks only whether any K_ or S_ file for the year exists in the company folder, for
        ' example K_<year>_03.csv or S_<year>_12.csv. It does not check whether those files hold
        ' rows for the selected employees; that comes later per employee.
        Dim FileInfoAry() As String
        Dim FileInfoAry2() As String

        Dim k_Find As String
        Dim s_Find As String
        Dim KyuyoCount As Integer = 0
        Dim SyouyoCount As Integer = 0
        Dim total As Integer = 0

        s_Find = "S_" & txtSyoriNendo.Text & "*"
        k_Find = "K_" & txtSyoriNendo.Text & "*"

        FileInfoAry = IO.Directory.GetFiles(Kyuyo_FullPass, k_Find)
        KyuyoCount = FileInfoAry.Length
        FileInfoAry2 = IO.Directory.GetFiles(Kyuyo_FullPass, s_Find)
        SyouyoCount = FileInfoAry2.Length

        ' Returns False only when both searches find nothing. One salary file or one bonus file
        ' for the year is enough for the run to go ahead.
        If (KyuyoCount = 0) And (SyouyoCount = 0) Then
            Return False
        End If

        Return True

    End Function

    ''' <summary>
    ''' 給与データ・賞与データ読み込み
    ''' </summary>
    ''' <returns>True(読み込み処理完了)
    ''' False(処理年度エラー)</returns>
    ''' <remarks></remarks>
    Private Function fc_Get_Kyuyo_shouyo(ByVal ShainCD As String) As Boolean

        ' Loads the selected employee's rows from the year's monthly salary files K_<year>_01.csv
        ' to _12.csv and bonus files S_<year>_01.csv to _12.csv. It also refreshes Gensen_table
        ' from the G_ file. Tables with rows are packed into the leading slots of Kyuyo_table and
        ' Syouyo_table, and their numbers are added to Kyuyo_Data_Count and Syouyo_DataCount.
        Dim OldbAdapter1 As New OleDbDataAdapter
        Dim OldbCommand As New OleDbCommand
        Dim OldbDataset As New DataSet
        Dim i As Integer
        Dim Syouyo_file As String
        Dim Syouyo_Find_File As String

        Dim Kyuyo_File As String
        Dim Kyuyo_Find_File As String

        Dim SyoriTuki As Date

        Dim fileInfoAry() As String
        Dim fileInfoCount As Integer

        Dim getMonth As String

        OldbCommand = New OleDbCommand

        Try

            '処理年度から、処理対象ファイル（賞与：S_処理年度_01.txt〜，給与：K_処理年度_01ｔ〜を取得）
            Kyuyo_Find_File = "K_" & txtSyoriNendo.Text & "*"
            SyoriNendo = txtSyoriNendo.Text
            ' Fixes the G_ file path for this year before fc_GetGensenData reads it, for example
            ' <folder>G_<year>.csv.
            GensenFile = Kyuyo_FullPass & "G_" & SyoriNendo & ".csv"


        Catch ex As Exception
            '処理年度が４桁で無い場合(入力ミスを想定)
            showMessage("ERR0010", Me.Text)
            txtSyoriNendo.Focus()
            txtSyoriNendo.SelectAll()
            Return False
        End Try
        ' Reloaded for every employee in the run, so Gensen_count rises once per successful read,
        ' not once per run.
        Gensen_table = fc_GetGensenData()
        'ファイルの数を取得
        i = 0

        ' Counts the year's salary files. When there are none, the salary loop below ends straight
        ' away and Kyuyo_table keeps twelve empty slots.
        fileInfoAry = IO.Directory.GetFiles(Kyuyo_FullPass, Kyuyo_Find_File)
        fileInfoCount = fileInfoAry.Length

        Kyuyo_File = "K_" & txtSyoriNendo.Text & "_01.csv"

        ' Built as a Date from the year plus "/01" so that AddMonths can step through January to
        ' December. The file name for each month is taken from this date.
        SyoriTuki = txtSyoriNendo.Text & "/01"
        ReDim Kyuyo_table(11)

        ' t is one more than the next free slot. A month that yields rows keeps its table at t-1
        ' and t moves on. A missing file, an empty result or a read error pulls t back by one
        ' before the increment at the end of the loop, so the next month reuses that slot.
        Dim t As Integer = 1

        ' Whatever state fc_GetGensenData left the connection in, it is replaced by a freshly
        ' opened one on the company folder, and all twelve monthly reads share it.
        OldbConnection.Dispose()
        Call p_Connection_Kyuyo()
        For j = 1 To 12 Step 1

            If fileInfoCount = 0 Then
                Exit For
            Else
                If t > 12 Then
                    Exit For
                End If
            End If

            ' Example of the packing: files for months 1 and 3 only. Month 1 goes to slot 0 and t
            ' becomes 2. Month 2 is missing, so t goes back to 1 and then up to 2. Month 3 goes to
            ' slot 1. Kyuyo_Data_Count ends at 2 and slots 0 and 1 are filled.
            Kyuyo_Find_File = Kyuyo_FullPass & "\" & Kyuyo_File
            If System.IO.File.Exists(Kyuyo_Find_File) = True Then
                Try

                    csvRead(Kyuyo_Find_File, Kyuyo_FullPass)

                    OldbCommand.Connection = OldbConnection
                    OldbCommand.CommandText = "SELECT * FROM  TEMP.csv WHERE 社員コード = ?"
                    ' The same command object is reused for each month. Clearing first keeps
                    ' exactly one value for the one placeholder, instead of piling up one value
                    ' per month read.
                    OldbCommand.Parameters.Clear()
                    OldbCommand.Parameters.AddWithValue("社員コード", ShainCD)
                    Dim OldbAdapter As New OleDbDataAdapter(OldbCommand.CommandText, OldbConnection)

                    Dim oldbDataset1 As New DataSet("Kyuyo_Table")
                    OldbAdapter.SelectCommand = OldbCommand
                    OldbDataset.Clear()
                    OldbAdapter.Fill(oldbDataset1, "Kyuyo_table")

                    ' The table is stored before its row count is checked. An empty table in slot
                    ' t-1 is overwritten by the next month that has rows. If no later month has
                    ' rows, it sits beyond Kyuyo_Data_Count, where fc_DataJyunbi never looks.
                    Kyuyo_table(t - 1) = oldbDataset1.Tables("Kyuyo_table")
                    If Kyuyo_table(t - 1).Rows.Count = 0 Then
                        OldbCommand.Dispose()
                        OldbAdapter1.Dispose()
                        Dim KyuyoTemp As Integer
                        If t = 0 Then
                            KyuyoTemp = 0
                        Else
                            KyuyoTemp = t - 1
                        End If
                        t = KyuyoTemp
                        KyuyoData_nothingCount += 1
                    Else
                        OldbCommand.Dispose()
                        OldbAdapter1.Dispose()

                        Kyuyo_Data_Count += 1
                    End If
                Catch ex As Exception
                    showMessage("ERR0017", Me.Text)
                    t -= 1
                Finally
                    TempDelete()
                End Try
            Else
                Dim KyuyoTemp As Integer
                If t = 0 Then
                    KyuyoTemp = 0
                Else
                    KyuyoTemp = t - 1
                End If
                t = KyuyoTemp
                KyuyoData_nothingCount += 1
            End If
            '次の月の給与データ(賞与データ)へ
            SyoriTuki = SyoriTuki.AddMonths(1)
            getMonth = CStr(SyoriTuki)
            getMonth = getMonth.Substring(5, 2)
            Kyuyo_File = "K_" & txtSyoriNendo.Text & "_" & getMonth & ".csv"

            i += 1
            t += 1
        Next

        'ファイルの数を取得
        Syouyo_file = "S_" & txtSyoriNendo.Text & "_01.csv"
        Syouyo_Find_File = "S*"
        fileInfoAry = IO.Directory.GetFiles(Kyuyo_FullPass, Syouyo_Find_File)

        ' Bonus files go through the same slot packing as salary, with s in place of t. Unlike the
        ' salary loop, it does not first require any bonus file to exist; each month is just
        ' checked for its S_ file.
        i = 1
        SyoriTuki = txtSyoriNendo.Text & "/01"
        ReDim Syouyo_table(11)

        Dim s As Integer = 1

        For j = 1 To 12 Step 1
            If i > 12 Then
                Exit For
            End If

            Kyuyo_Find_File = Kyuyo_FullPass & "\" & Syouyo_file
            If System.IO.File.Exists(Kyuyo_Find_File) = True Then
                Try
                    csvRead(Kyuyo_Find_File, Kyuyo_FullPass)

                    OldbCommand.Connection = OldbConnection
                    OldbCommand.CommandText = "SELECT * FROM TEMP.csv WHERE 社員コード = ?"
                    OldbCommand.Parameters.Clear()
                    OldbCommand.Parameters.AddWithValue("社員コード", ShainCD)
                    Dim OldbAdapter As New OleDbDataAdapter(OldbCommand.CommandText, OldbConnection)

                    Dim oldbDataset1 As New DataSet("Syouyo_Table")
                    OldbAdapter.SelectCommand = OldbCommand
                    OldbDataset.Clear()
                    OldbAdapter.Fill(oldbDataset1, "Syouyo_Table")

                    ' Same handling as the salary slots. Rows go into slot s-1 and count toward
                    ' Syouyo_DataCount, and an empty or failed month gives its slot back to the
                    ' next month. Read errors show ERR0020 instead of ERR0017.
                    Syouyo_table(s - 1) = oldbDataset1.Tables("Syouyo_Table")
                    If Syouyo_table(s - 1).Rows.Count = 0 Then
                        OldbCommand.Dispose()
                        OldbAdapter1.Dispose()
                        Dim SyouyoTemp As Integer
                        If s = 0 Then
                            SyouyoTemp = 0
                        Else
                            SyouyoTemp = s - 1
                        End If
                        s = SyouyoTemp
                        SyouyoData_nothingCount += 1
                    Else
                        OldbCommand.Dispose()
                        OldbAdapter1.Dispose()

                        Syouyo_DataCount += 1
                    End If
                Catch ex As Exception
                    showMessage("ERR0020", Me.Text)
                    s -= 1
                Finally
                    TempDelete()
                End Try
            Else
                Dim SyouyoTemp As Integer
                If s = 0 Then
                    SyouyoTemp = 0
                Else
                    SyouyoTemp = s - 1
                End If
                s = SyouyoTemp
                SyouyoData_nothingCount += 1
            End If
            '次の月の給与データ(賞与データ)へ
            SyoriTuki = SyoriTuki.AddMonths(1)
            getMonth = CStr(SyoriTuki)
            getMonth = getMonth.Substring(5, 2)
            Syouyo_file = "S_" & txtSyoriNendo.Text & "_" & getMonth & ".csv"

            i += 1
            s += 1
        Next
        ' Once the opening Try has passed, the result is always True. Missing files, empty months
        ' and per-month read errors only lower the two counts, and fc_Mainsyori decides from those
        ' counts whether this employee gets a row.
        Return True

    End Function

    ''' <summary>
    ''' メイン処理
    ''' </summary>
    ''' <returns>True(処理成功)
    ''' False(処理失敗)</returns>
    ''' <remarks></remarks>
    Private Function fc_Mainsyori() As Boolean
        ' Builds Work_Table for every selected employee and returns True if at least one row was
        ' written. Each employee runs through load, sum and add-row in that order. Any failure in
        ' summing or building the row aborts the whole run with ERR0019 and resets state through
        ' p_Hensu_Shokika.
        Dim M As Integer
        'プログレスバー
        Dim sb As New ProgressDialog

        Dim collection As ListBox.SelectedObjectCollection

        collection = CType(lstShain.SelectedItems, ListBox.SelectedObjectCollection)
        ' With nothing selected, ListKensu is 0, the loop never runs, WorkTableCount stays 0, and
        ' the run ends with ERR0014 after the dialog closes.
        ListKensu = lstShain.SelectedItems.Count

        ' Checked once for the whole run before the dialog opens, so a year with no K_ or S_ files
        ' at all fails straight away with ERR0014.
        If fc_FileSonzaiCheck() = False Then
            showMessage("ERR0014", Me.Text)
            Return False
        End If

        Try
            Dim num As Integer
            Try
                ' The dialog range is 0 to the number of selected employees. Its value only
                ' advances for employees that actually got a row, so it can finish short of the
                ' maximum.
                sb.Message = "印刷データを作成中です。"
                sb.Title = Me.Text
                sb.MinimumValue = 0
                sb.MaximumValue = ListKensu
                sb.Show(Me)
                System.Threading.Thread.Sleep(300)

                For num = 0 To (ListKensu - 1) Step 1
                    strShainCD = CStr(collection.Item(num))
                    ' Cuts the entry text built in Load back to the employee code. A two-character
                    ' code such as "12" would come out as "12" plus two spaces, which would not
                    ' match any row in the data files.
                    strShainCD = strShainCD.Substring(0, 4)
                    ' A False result here only resets the missing-month counter. The employee gets
                    ' no row and the loop goes on to the next one.
                    If fc_Get_Kyuyo_shouyo(strShainCD) = False Then
                        KyuyoData_nothingCount = 0
                    Else
                        ' The employee has no salary or bonus rows for the year: no row is built,
                        ' and the month slots are cleared so that nothing carries over to the next
                        ' employee.
                        If Kyuyo_Data_Count = 0 And Syouyo_DataCount = 0 Then
                            Kyuyo_Data_Count = 0
                            Syouyo_DataCount = 0
                            KyuyoData_nothingCount = 0
                            ''変数初期化
                            For m = 0 To 11
                                Kyuyo_table(m) = Nothing
                                Syouyo_table(m) = Nothing
                            Next
                        Else
                            ' Summing must finish before the row is built, because
                            ' fc_CreateWorkTable only copies the totals and personal fields that
                            ' fc_DataJyunbi and fc_KojinJyouhou leave in the form fields. Either
                            ' failure is thrown so that the Catch below ends the whole run.
                            If fc_DataJyunbi() = False Then
                                Throw New Exception

                            Else
                                Work_Table = fc_CreateWorkTable()
                                If Work_Table Is Nothing Then
                                    Throw New Exception
                                End If
                                ' This reset between employees is needed because the counts, slots
                                ' and running totals are form fields that the next
                                ' fc_Get_Kyuyo_shouyo and fc_DataJyunbi add to. Skipping it would
                                ' carry this employee's figures into the next one's slip.
                                Kyuyo_Data_Count = 0
                                Syouyo_DataCount = 0
                                KyuyoData_nothingCount = 0
                                ''変数初期化
                                For m = 0 To 11
                                    Kyuyo_table(m) = Nothing
                                    Syouyo_table(m) = Nothing
                                Next
                                WorkTableCount += 1
                                ShiharaiKin = 0
                                Syotokuzei = 0
                                ShakaiHoken = 0
                                sb.Value += 1
                                'プログレスバー表示
                            End If
                        End If
                    End If
                Next

                '中止ボタンが押下されていたら処理を中止する
                If sb.Canceled = True Then
                    p_Hensu_Shokika()
                    Return False
                End If
            Catch ex As Exception
                sb.Close(500)
                sb = Nothing
                showMessage("ERR0019", Me.Text)
                p_Hensu_Shokika()
                Return False
            End Try
        Finally
            ' On the normal and cancel paths the dialog is still open at this point. It is closed
            ' here after a short pause.
            If Not sb Is Nothing Then
                '少し待つ処理
                System.Threading.Thread.Sleep(300)
                sb.Close(500)
            End If
        End Try
        ' Selections whose employees had no data for the year all lead here. With nothing to
        ' print, the state is reset and the caller skips printing.
        If WorkTableCount = 0 Then
            showMessage("ERR0014", Me.Text)
            p_Hensu_Shokika()
            Return False
        End If

        ' Releases the connection that the last fc_Get_Kyuyo_shouyo call opened for its monthly
        ' reads.
        OldbConnection.Dispose()
        Return True
    End Function

    ''' <summary>
    ''' Clears the per-row figures before each salary or bonus row is read. The yearly totals are
    ''' left alone, since they have to build up across rows.
    ''' </summary>
    Private Sub p_Workhensu_Init()
        SouShikyugaku = 0
        Tuukin = 0
        Kenkohoken = 0
        KouseiNenkin = 0
        Koyouhoken = 0

    End Sub

    ''' <summary>
    ''' 処理月の準備
    ''' </summary>
    ''' <remarks></remarks>
    Private Function fc_DataJyunbi() As Boolean
        ' Turns the loaded month tables into yearly totals for the current employee and, through
        ' fc_KojinJyouhou, fills the personal and company fields. After that it applies the G_
        ' file's figures for this employee. It returns False on any conversion or lookup error,
        ' and fc_Mainsyori then aborts the run.
        Dim K As Integer
        Dim W As Integer
        Dim S As Integer
        Dim Kyuyo_ShainCD As String
        '個人情報取得
        Try
            Dim Nendo As String
            Dim Nendo1 As String
            Dim tempTuki As Date

            ' Builds the first day of the processing year and keeps the first five characters of
            ' its fncJpnFormat text in SyoriNendo, replacing the plain year that
            ' fc_Get_Kyuyo_shouyo stored there.
            Nendo = txtSyoriNendo.Text
            tempTuki = Nendo & "/01" & "/01"
            Nendo1 = fncJpnFormat(tempTuki)

            SyoriNendo = Nendo1.Substring(0, 5)

            If Kyuyo_Data_Count <> 0 Then
                '個人データ
                If fc_KojinJyouhou() = False Then
                    Return False
                Else
                    ' Walks only the packed slots 0 to Kyuyo_Data_Count-1, along with every row in
                    ' each slot. A slot holding an empty table beyond the count is never read.
                    For K = 0 To Kyuyo_Data_Count - 1 Step 1
                        For W = 0 To Kyuyo_table(K).Rows.Count() - 1
                            p_Workhensu_Init()
                            Kyuyo_ShainCD = CStr(Kyuyo_table(K).Rows(W).Item("社員コード"))
                            ' Each of these columns must hold a number. A DBNull or text cell
                            ' makes CLng throw, the Catch returns False, and fc_Mainsyori stops
                            ' the whole run with ERR0019.
                            SouShikyugaku = CLng(Kyuyo_table(K).Rows(W).Item("総支給額"))
                            Tuukin = CLng(Kyuyo_table(K).Rows(W).Item("通勤手当"))
                            Kenkohoken = CLng(Kyuyo_table(K).Rows(W).Item("健康保険"))
                            KouseiNenkin = CLng(Kyuyo_table(K).Rows(W).Item("厚生年金"))
                            Koyouhoken = CLng(Kyuyo_table(K).Rows(W).Item("雇用保険"))
                            ' ShakaiHoken, Syotokuzei and ShiharaiKin keep adding across every
                            ' month and row, bonuses included. They are zeroed in fc_Mainsyori
                            ' after this employee's row is built, and by p_Hensu_Shokika when a
                            ' run ends; the next employee depends on that reset.
                            ShakaiHoken = Kenkohoken + KouseiNenkin + Koyouhoken + ShakaiHoken
                            ' Worked example: two salary months, each with 総支給額 300000, 通勤手当
                            ' 10000, 健康保険 15000, 厚生年金 27000, 雇用保険 900 and 所得税 7000. The result is
                            ' ShiharaiKin 580000, ShakaiHoken 85800 and Syotokuzei 14000.
                            Syotokuzei = CLng(Kyuyo_table(K).Rows(W).Item("所得税") + Syotokuzei)
                            ShiharaiKin = ShiharaiKin + SouShikyugaku - Tuukin

                        Next
                    Next
                End If
            End If
        Catch ex As Exception
            Return False
        End Try

        Try
            If Syouyo_DataCount <> 0 Then
                ' Bonus-only employees have not loaded their personal fields yet, so that happens
                ' here. When salary months exist, the call above has already done it.
                If Kyuyo_Data_Count = 0 Then
                    If fc_KojinJyouhou() = False Then
                        Return False
                    End If
                End If

                ' Bonus rows are added to the same totals as salary, so the slip shows one
                ' combined figure. A 200000 bonus with 5000 commuting allowance adds 195000 to
                ' ShiharaiKin.
                For S = 0 To Syouyo_DataCount - 1 Step 1
                    For W = 0 To Syouyo_table(S).Rows.Count() - 1
                        p_Workhensu_Init()
                        Tuukin = CLng(Syouyo_table(S).Rows(W).Item("通勤手当"))
                        SouShikyugaku = CLng(Syouyo_table(S).Rows(W).Item("総支給額"))
                        Kenkohoken = CLng(Syouyo_table(S).Rows(W).Item("健康保険"))
                        KouseiNenkin = CLng(Syouyo_table(S).Rows(W).Item("厚生年金"))
                        Koyouhoken = CLng(Syouyo_table(S).Rows(W).Item("雇用保険"))
                        ShakaiHoken = Kenkohoken + KouseiNenkin + Koyouhoken + ShakaiHoken
                        Syotokuzei = CLng(Syouyo_table(S).Rows(W).Item("所得税") + Syotokuzei)
                        ShiharaiKin = ShiharaiKin + SouShikyugaku - Tuukin

                    Next
                Next
            End If
        Catch ex As Exception
            Return False
        End Try

        '前期取得データ
        If Gensen_count <> 0 Then
            For M = 0 To Gensen_table.Rows.Count - 1
                If ShainCD = Gensen_table.Rows(M).Item("社員コード") Then

                    If Gensen_table.Rows(M).Item("前勤務支払金額") <> 0 Then
                        Dim zenKin As Decimal
                        zenKin = CDec(Gensen_table.Rows(M).Item("前勤務支払金額"))
                        ' Example: summed pay of 580000 plus a 前勤務支払金額 of 200000 gives a
                        ' ShiharaiKin of 780000.
                        ShiharaiKin = CLng(CDec(ShiharaiKin) + zenKin)
                    End If
                    If Gensen_table.Rows(M).Item("前勤務社会保険料") <> 0 Then
                        Dim zen_Shakai As Decimal
                        zen_Shakai = CDec(Gensen_table.Rows(M).Item("前勤務社会保険料"))
                        ShakaiHoken = CLng(CDec(ShakaiHoken) + zen_Shakai)
                    End If

                    Dim Syotoku As Decimal
                    Syotoku = CDec(Gensen_table.Rows(M).Item("源泉徴収税"))
                    Syotokuzei = CLng(Syotoku)
                End If

            Next
        End If
        Return True

    End Function


    ''' <summary>
    ''' 個人情報を取得してworkテーブルに確保するファンクション
    ''' </summary>
    ''' <returns>True:取得</returns>
    ''' <remarks></remarks>
    Private Function fc_KojinJyouhou() As Boolean
        ' Copies the company's address, phone and name, plus the current employee's name, reading,
        ' address, birth and leaving dates, into form fields for fc_CreateWorkTable. Nulls become
        ' empty strings or zeros. Any exception, such as a date string that is too short, returns
        ' False.
        Dim SeiTmp As String
        Dim Sei_Date As Date
        Dim Jigyosho_address As String
        Dim Jigyosho_address2 As String
        Dim Jyutaku As Boolean
        Dim TaisyokuTemp As String
        Dim TaiDate As Date
        Dim W_Jyugyoin_Count As Integer

        '事務所・会社情報取得
        Try
            ' Always uses the first row of Jigyosho_Table. fc_GetJigyosho already required that
            ' row to exist, or the form would have closed.
            Jyutaku = IsDBNull(Jigyosho_Table.Rows(0).Item("住所1"))
            If Jyutaku = False Then
                Jigyosho_address = CStr(Jigyosho_Table.Rows(0).Item("住所1"))
            Else
                Jigyosho_address = ""
            End If

            Jyutaku = IsDBNull(Jigyosho_Table.Rows(0).Item("住所2"))
            If Jyutaku = False Then
                Jigyosho_address2 = CStr(Jigyosho_Table.Rows(0).Item("住所2"))
            Else
                Jigyosho_address2 = ""
            End If

            ' Joined with no separator, so the report shows 住所1 followed directly by 住所2.
            Kaisha_address = Jigyosho_address & Jigyosho_address2

            Jyutaku = IsDBNull(Jigyosho_Table.Rows(0).Item("電話番号"))
            If Jyutaku = False Then
                KaishaTel = CStr(Jigyosho_Table.Rows(0).Item("電話番号"))
            Else
                KaishaTel = ""
            End If

            KaishaNM = Library.Common.strCompanyName

            ' Finds the row whose 社員コード equals strShainCD and stops at the first match. If nothing
            ' matches, ShainCD, name, address and date fields keep whatever earlier values they
            ' had, and the function still returns True.
            For W_Jyugyoin_Count = 0 To Jyugyoin_Table.Rows.Count - 1
                If strShainCD = Jyugyoin_Table.Rows(W_Jyugyoin_Count).Item("社員コード") Then
                    ShainCD = strShainCD
                    Jyutaku = IsDBNull(Jyugyoin_Table.Rows(W_Jyugyoin_Count).Item("氏名"))
                    If Jyutaku = False Then
                        ShainNM = CStr(Jyugyoin_Table.Rows(W_Jyugyoin_Count).Item("氏名"))
                    Else
                        ShainNM = ""
                    End If

                    Jyutaku = IsDBNull(Jyugyoin_Table.Rows(W_Jyugyoin_Count).Item("フリガナ"))
                    If Jyutaku = False Then
                        Furigana = CStr(Jyugyoin_Table.Rows(W_Jyugyoin_Count).Item("フリガナ"))
                    Else
                        Furigana = ""
                    End If

                    ' Every slip built here is labelled as covering both salary and bonus, even
                    ' for an employee with only one kind of data.
                    Shubetu = "給与・賞与"

                    Jyutaku = IsDBNull(Jyugyoin_Table.Rows(W_Jyugyoin_Count).Item("住所1"))
                    If Jyutaku = False Then
                        Kojin_address = CStr(Jyugyoin_Table.Rows(W_Jyugyoin_Count).Item("住所1"))
                    Else
                        Kojin_address = ""
                    End If

                    Jyutaku = IsDBNull(Jyugyoin_Table.Rows(W_Jyugyoin_Count).Item("住所2"))
                    If Jyutaku = False Then
                        Kojin_address2 = CStr(Jyugyoin_Table.Rows(W_Jyugyoin_Count).Item("住所2"))
                    Else
                        Kojin_address2 = ""
                    End If

                    Jyutaku = IsDBNull(Jyugyoin_Table.Rows(W_Jyugyoin_Count).Item("生年月日"))
                    If Jyutaku = True Then
                        Sei_YY = 0
                        Sei_MM = 0
                        Sei_DD = 0
                        Meiji = ""
                        Taisho = ""
                        Syouwa = ""
                        Heisei = ""
                    Else
                        ' 生年月日 is expected as eight digits, yyyyMMdd. It is rebuilt as yyyy/MM/dd
                        ' so it can be converted to a Date, and fncJpnFormat then renders it in
                        ' the Japanese era format.
                        SeiTmp = CStr(Jyugyoin_Table.Rows(W_Jyugyoin_Count).Item("生年月日"))
                        Sei_Date = SeiTmp.Substring(0, 4) & "/" & SeiTmp.Substring(4, 2) & "/" & SeiTmp.Substring(6, 2)
                        Dim Sei_Date1 As String

                        Sei_Date1 = fncJpnFormat(Sei_Date)
                        ' The first two characters of the fncJpnFormat text name the era. Only the
                        ' four eras listed set a marker; for any other value the four markers keep
                        ' their earlier values.
                        Select Case Sei_Date1.Substring(0, 2)
                            Case "明治"
                                Meiji = "*"
                                Taisho = ""
                                Syouwa = ""
                                Heisei = ""

                            Case "大正"
                                Taisho = "*"
                                Meiji = ""
                                Syouwa = ""
                                Heisei = ""

                            Case "昭和"
                                Syouwa = "*"
                                Meiji = ""
                                Taisho = ""
                                Heisei = ""

                            Case "平成"
                                Heisei = "*"
                                Meiji = ""
                                Taisho = ""
                                Syouwa = ""

                        End Select

                        ' Positions 2-3, 5-6 and 8-9 of the era text are read as year, month and
                        ' day. This expects a two-digit era year and one-character separators, for
                        ' example an era name, "05", a separator, "04", a separator, "15".
                        Sei_YY = CInt(Sei_Date1.Substring(2, 2))
                        Sei_MM = CInt(Sei_Date1.Substring(5, 2))
                        Sei_DD = CInt(Sei_Date1.Substring(8, 2))
                    End If
                    ' An empty 退職年月日 means the employee has not left: the marker is "" and the
                    ' three parts are 0, which fc_CreateWorkTable writes as DBNull. A filled date
                    ' uses the same yyyyMMdd parsing and era positions as the birth date.
                    Jyutaku = IsDBNull(Jyugyoin_Table.Rows(W_Jyugyoin_Count).Item("退職年月日"))
                    If Jyutaku = True Then
                        Taishoku = ""
                        Tai_YY = CInt("0")
                        Tai_MM = CInt("0")
                        Tai_DD = CInt("0")
                    Else
                        TaisyokuTemp = CStr(Jyugyoin_Table.Rows(W_Jyugyoin_Count).Item("退職年月日"))

                        TaiDate = TaisyokuTemp.Substring(0, 4) & "/" & TaisyokuTemp.Substring(4, 2) & "/" & TaisyokuTemp.Substring(6, 2)
                        Dim Tai_Date As String
                        Tai_Date = fncJpnFormat(TaiDate)

                        Taishoku = "*"
                        Tai_YY = CInt(Tai_Date.Substring(2, 2))
                        Tai_MM = CInt(Tai_Date.Substring(5, 2))
                        Tai_DD = CInt(Tai_Date.Substring(8, 2))
                    End If
                    Exit For
                End If
            Next

            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
    ''' <summary>
    ''' 源泉徴収票データ確保テーブル作成
    ''' </summary>
    ''' <returns>源泉徴収票データテーブル</returns>
    ''' <remarks></remarks>
    Private Function fc_CreateWorkTable() As DataTable
        ' Turns the current employee's form fields into one slip row and returns the table holding
        ' all rows so far. A row is added when there were salary months, or when there were only
        ' bonus months. The G_ file's deduction and status fields are copied when Gensen_count is
        ' nonzero and a row matches ShainCD. Any exception returns Nothing, which fc_Mainsyori
        ' treats as a failed run.
        Dim w_Table As DataTable
        Dim WorkRow As System.Data.DataRow
        Try
            ' UpdateFlg 0 means no table exists yet in this run. This branch builds the schema,
            ' adds the first row and returns the new table, which fc_Mainsyori stores in
            ' Work_Table. UpdateFlg then becomes 1 and later calls append to Work_Table.
            ' p_Hensu_Shokika sets it back to 0 after printing, previewing, a cancel or a failed run.
            If UpdateFlg = 0 Then
                '源泉徴収票データ確保テーブル作成
                w_Table = New DataTable
                ' These column names are the fields the report reads from the data source given in
                ' p_Print and p_Preview. Renaming or dropping a column here changes what the
                ' report can show.
                w_Table.Columns.Add(New Data.DataColumn("Shimei", GetType(System.String)))
                w_Table.Columns.Add(New Data.DataColumn("Kojinaddress", GetType(System.String)))
                w_Table.Columns.Add(New Data.DataColumn("Kojinaddress2", GetType(System.String)))
                w_Table.Columns.Add(New Data.DataColumn("ShainCD", GetType(System.String)))
                w_Table.Columns.Add(New Data.DataColumn("Furigana", GetType(System.String)))
                w_Table.Columns.Add(New Data.DataColumn("Shubetsu", GetType(System.String)))
                w_Table.Columns.Add(New Data.DataColumn("Shikyugaku", GetType(System.Int64)))
                w_Table.Columns.Add(New Data.DataColumn("Gensentyoushuu", GetType(System.Int64)))
                w_Table.Columns.Add(New Data.DataColumn("ShakaihokenKei", GetType(System.Int64)))
                w_Table.Columns.Add(New Data.DataColumn("Haigu_ari", GetType(System.String)))
                w_Table.Columns.Add(New Data.DataColumn("Haigu_Nasi", GetType(System.String)))
                w_Table.Columns.Add(New Data.DataColumn("Taishoku", GetType(System.String)))
                w_Table.Columns.Add(New Data.DataColumn("Tai_YY", GetType(System.Int32)))
                w_Table.Columns.Add(New Data.DataColumn("Tai_MM", GetType(System.Int32)))
                w_Table.Columns.Add(New Data.DataColumn("Tai_DD", GetType(System.Int32)))
                w_Table.Columns.Add(New Data.DataColumn("Meiji", GetType(System.String)))
                w_Table.Columns.Add(New Data.DataColumn("Taishou", GetType(System.String)))
                w_Table.Columns.Add(New Data.DataColumn("Syouwa", GetType(System.String)))
                w_Table.Columns.Add(New Data.DataColumn("Heisei", GetType(System.String)))
                w_Table.Columns.Add(New Data.DataColumn("Birth_YY", GetType(System.Int32)))
                w_Table.Columns.Add(New Data.DataColumn("Birth_MM", GetType(System.Int32)))
                w_Table.Columns.Add(New Data.DataColumn("Birth_DD", GetType(System.Int32)))
                w_Table.Columns.Add(New Data.DataColumn("KaishaNM", GetType(System.String)))
                w_Table.Columns.Add(New Data.DataColumn("Kaisha_address", GetType(System.String)))
                w_Table.Columns.Add(New Data.DataColumn("KaishaTel", GetType(System.String)))

                w_Table.Columns.Add(New Data.DataColumn("Kyuyo_Koujo", GetType(System.Int64)))
                w_Table.Columns.Add(New Data.DataColumn("Syotoku_Koujo", GetType(System.Int64)))
                w_Table.Columns.Add(New Data.DataColumn("Koujo_Taisho_Ari", GetType(System.String)))
                w_Table.Columns.Add(New Data.DataColumn("Koujo_Taisho_Nasi", GetType(System.String)))
                w_Table.Columns.Add(New Data.DataColumn("Koujo_Jyu_Ari", GetType(System.String)))
                w_Table.Columns.Add(New Data.DataColumn("Koujo_Jyu_Nasi", GetType(System.String)))
                w_Table.Columns.Add(New Data.DataColumn("Koujo_Roujin", GetType(System.String)))
                w_Table.Columns.Add(New Data.DataColumn("Haigusha_Koujo", GetType(System.Int64)))
                w_Table.Columns.Add(New Data.DataColumn("Huyou_Tokutei_Nin", GetType(System.Int32)))
                w_Table.Columns.Add(New Data.DataColumn("Huyou_Tokutei_Jyu", GetType(System.Int32)))
                w_Table.Columns.Add(New Data.DataColumn("Huyou_Silver_uchi", GetType(System.Int32)))
                w_Table.Columns.Add(New Data.DataColumn("Huyou_Silver_Nin", GetType(System.Int32)))
                w_Table.Columns.Add(New Data.DataColumn("Huyou_Silver_Jyu", GetType(System.Int32)))
                w_Table.Columns.Add(New Data.DataColumn("Huyou_Sonota", GetType(System.Int32)))
                w_Table.Columns.Add(New Data.DataColumn("Huyou_Sonota_Jyu", GetType(System.Int32)))
                w_Table.Columns.Add(New Data.DataColumn("Syogai_TokubetuNai", GetType(System.Int32)))
                w_Table.Columns.Add(New Data.DataColumn("Syogai_Tokubetu", GetType(System.Int32)))
                w_Table.Columns.Add(New Data.DataColumn("Syogai_Sonota", GetType(System.Int32)))
                w_Table.Columns.Add(New Data.DataColumn("Seimei_Koujo", GetType(System.Int64)))
                w_Table.Columns.Add(New Data.DataColumn("Jishin_Koujo", GetType(System.Int64)))
                w_Table.Columns.Add(New Data.DataColumn("Jyutaku_Tokubetu", GetType(System.Int64)))
                w_Table.Columns.Add(New Data.DataColumn("Jyutaku_Koujo_Kanou", GetType(System.String)))
                w_Table.Columns.Add(New Data.DataColumn("KokuminNenkin", GetType(System.String)))
                w_Table.Columns.Add(New Data.DataColumn("Tekiyo1", GetType(System.String)))
                w_Table.Columns.Add(New Data.DataColumn("Tekiyo2", GetType(System.String)))
                w_Table.Columns.Add(New Data.DataColumn("Tekiyo3", GetType(System.String)))
                w_Table.Columns.Add(New Data.DataColumn("Haigusha_Syotoku", GetType(System.Int64)))
                w_Table.Columns.Add(New Data.DataColumn("Kojin_Nenkin", GetType(System.Int64)))
                w_Table.Columns.Add(New Data.DataColumn("Tyouki_Songai", GetType(System.Int64)))
                w_Table.Columns.Add(New Data.DataColumn("Miseinen", GetType(System.String)))
                w_Table.Columns.Add(New Data.DataColumn("Otsuran", GetType(System.String)))
                w_Table.Columns.Add(New Data.DataColumn("Honnin_Tokubetu", GetType(System.String)))
                w_Table.Columns.Add(New Data.DataColumn("Honnin_Sonota", GetType(System.String)))
                w_Table.Columns.Add(New Data.DataColumn("Kahu_Ippan", GetType(System.String)))
                w_Table.Columns.Add(New Data.DataColumn("Kahu_Tokubetu", GetType(System.String)))
                w_Table.Columns.Add(New Data.DataColumn("Kahu", GetType(System.String)))
                w_Table.Columns.Add(New Data.DataColumn("Kinrou_Gakusei", GetType(System.String)))
                w_Table.Columns.Add(New Data.DataColumn("Sibou_Taishoku", GetType(System.String)))
                w_Table.Columns.Add(New Data.DataColumn("Saigaisha", GetType(System.String)))
                w_Table.Columns.Add(New Data.DataColumn("Gaikokujin", GetType(System.String)))

                ' Salary row. Amounts are taken from the running totals, and dates of 0 become
                ' DBNull so the report leaves them blank.
                If Kyuyo_Data_Count <> 0 Then
                    WorkRow = w_Table.NewRow()
                    WorkRow.Item("Shimei") = ShainNM
                    WorkRow.Item("Taishoku") = Taishoku
                    ' The column was added as "Kojinaddress". DataRow lookup by name falls back to
                    ' a case-insensitive match, so "KojinAddress" still reaches it.
                    WorkRow.Item("KojinAddress") = Kojin_address
                    WorkRow.Item("Kojinaddress2") = Kojin_address2
                    WorkRow.Item("ShainCD") = ShainCD
                    WorkRow.Item("Furigana") = Furigana
                    WorkRow.Item("Shubetsu") = Shubetu

                    WorkRow.Item("Haigu_ari") = HaiguuAri
                    WorkRow.Item("Haigu_Nasi") = HaiguuNasi
                    WorkRow.Item("Meiji") = Meiji
                    WorkRow.Item("Taishou") = Taisho
                    WorkRow.Item("Syouwa") = Syouwa
                    WorkRow.Item("Heisei") = Heisei
                    ' Starts at 0 and is overwritten below only when the G_ file has a row for
                    ' this employee with a nonzero 所得控除合計.
                    WorkRow.Item("Syotoku_Koujo") = 0

                    If Sei_YY <> 0 Then
                        WorkRow.Item("Birth_YY") = Sei_YY
                    Else
                        WorkRow.Item("Birth_YY") = DBNull.Value
                    End If

                    If Sei_MM <> 0 Then
                        WorkRow.Item("Birth_MM") = Sei_MM
                    Else
                        WorkRow.Item("Birth_MM") = DBNull.Value
                    End If

                    If Sei_DD <> 0 Then
                        WorkRow.Item("Birth_DD") = Sei_DD
                    Else
                        WorkRow.Item("Birth_DD") = DBNull.Value
                    End If

                    WorkRow.Item("KaishaNM") = KaishaNM
                    WorkRow.Item("Kaisha_address") = Kaisha_address

                    ' The prefix is always added, so a company with no phone number still shows
                    ' "(Tel) ".
                    WorkRow.Item("KaishaTel") = "(Tel) " & KaishaTel

                    If ShakaiHoken <> 0 Then
                        WorkRow.Item("ShakaihokenKei") = ShakaiHoken
                    Else
                        WorkRow.Item("ShakaihokenKei") = 0
                    End If
                    If ShiharaiKin <> 0 Then
                        WorkRow.Item("Shikyugaku") = ShiharaiKin
                    Else
                        WorkRow.Item("Shikyugaku") = 0
                    End If
                    '給与所得控除額
                    Try
                        ' The salary income deduction is computed from the combined pay total. If
                        ' the calculation throws, the exception is swallowed and Kyuyo_Koujo stays
                        ' DBNull, so the row is still added.
                        Dim ClassInst As New GensenChosyu_Calc
                        WorkRow.Item("Kyuyo_Koujo") = ClassInst.GetKyuyoSyotokugoKoujyo(ShiharaiKin)
                    Catch ex As Exception

                    End Try

                    If Syotokuzei = 0 Then
                        WorkRow.Item("Gensentyoushuu") = 0
                    Else
                        WorkRow.Item("Gensentyoushuu") = Syotokuzei
                    End If
                    ' Looks up this employee in the G_ file and stops at the first matching row.
                    ' With no match, every deduction and status column apart from those already
                    ' set keeps its default DBNull.
                    If Gensen_count <> 0 Then
                        For W = 0 To Gensen_table.Rows.Count - 1
                            If ShainCD = Gensen_table.Rows(W).Item("社員コード") Then
                                ' Comparisons with 0 are late-bound on the cell values, so these
                                ' columns must hold numbers. A DBNull or text cell would throw and
                                ' make the whole row fail.
                                If Gensen_table.Rows(W).Item("所得控除合計") = 0 Then
                                    WorkRow.Item("Syotoku_Koujo") = 0
                                Else
                                    WorkRow.Item("Syotoku_Koujo") = Gensen_table.Rows(W).Item("所得控除合計")
                                End If


                                WorkRow.Item("Koujo_Taisho_Ari") = Gensen_table.Rows(W).Item("控除対象配偶者有")
                                WorkRow.Item("Koujo_Taisho_Nasi") = Gensen_table.Rows(W).Item("控除対象配偶者無")
                                WorkRow.Item("Koujo_Jyu_Ari") = Gensen_table.Rows(W).Item("控除対象配偶者従有")
                                WorkRow.Item("Koujo_Jyu_Nasi") = Gensen_table.Rows(W).Item("控除対象配偶者従無")
                                WorkRow.Item("Koujo_Roujin") = Gensen_table.Rows(W).Item("控除対象配偶者老")
                                ' The G_ file decides whether social insurance is printed. A
                                ' 社会保険料等 of 0 blanks the column even when premiums were summed
                                ' from the monthly files; any other value prints the summed
                                ' ShakaiHoken rather than the G_ figure.
                                If Gensen_table.Rows(W).Item("社会保険料等") = 0 Then
                                    WorkRow.Item("ShakaihokenKei") = DBNull.Value
                                Else
                                    WorkRow.Item("ShakaihokenKei") = ShakaiHoken

                                End If
                                ' Zero amounts and zero head counts are written as DBNull, not 0,
                                ' so the report leaves those boxes empty instead of printing
                                ' zeros.
                                If Gensen_table.Rows(W).Item("配偶者特別控除") = 0 Then
                                    WorkRow.Item("Haigusha_Koujo") = DBNull.Value
                                Else
                                    WorkRow.Item("Haigusha_Koujo") = Gensen_table.Rows(W).Item("配偶者特別控除")
                                End If
                                If Gensen_table.Rows(W).Item("扶養特定") = 0 Then
                                    WorkRow.Item("Huyou_Tokutei_Nin") = DBNull.Value
                                Else
                                    WorkRow.Item("Huyou_Tokutei_Nin") = Gensen_table.Rows(W).Item("扶養特定")
                                End If
                                If Gensen_table.Rows(W).Item("扶養特定従") = 0 Then
                                    WorkRow.Item("Huyou_Tokutei_Jyu") = DBNull.Value
                                Else
                                    WorkRow.Item("Huyou_Tokutei_Jyu") = Gensen_table.Rows(W).Item("扶養特定従")
                                End If
                                If Gensen_table.Rows(W).Item("扶養老人内") = 0 Then
                                    WorkRow.Item("Huyou_Silver_uchi") = DBNull.Value
                                Else
                                    WorkRow.Item("Huyou_Silver_uchi") = Gensen_table.Rows(W).Item("扶養老人内")
                                End If
                                If Gensen_table.Rows(W).Item("扶養老人") = 0 Then
                                    WorkRow.Item("Huyou_Silver_Nin") = DBNull.Value
                                Else
                                    WorkRow.Item("Huyou_Silver_Nin") = Gensen_table.Rows(W).Item("扶養老人")
                                End If
                                If Gensen_table.Rows(W).Item("扶養老人従") = 0 Then
                                    WorkRow.Item("Huyou_Silver_Jyu") = DBNull.Value
                                Else
                                    WorkRow.Item("Huyou_Silver_Jyu") = Gensen_table.Rows(W).Item("扶養老人従")
                                End If
                                If Gensen_table.Rows(W).Item("扶養その他") = 0 Then
                                    WorkRow.Item("Huyou_Sonota") = DBNull.Value
                                Else
                                    WorkRow.Item("Huyou_Sonota") = Gensen_table.Rows(W).Item("扶養その他")
                                End If
                                If Gensen_table.Rows(W).Item("扶養その他従") = 0 Then
                                    WorkRow.Item("Huyou_Sonota_Jyu") = DBNull.Value
                                Else
                                    WorkRow.Item("Huyou_Sonota_Jyu") = Gensen_table.Rows(W).Item("扶養その他従")
                                End If
                                If Gensen_table.Rows(W).Item("障害者特別内") = 0 Then
                                    WorkRow.Item("Syogai_TokubetuNai") = DBNull.Value
                                Else
                                    WorkRow.Item("Syogai_TokubetuNai") = Gensen_table.Rows(W).Item("障害者特別内")
                                End If
                                If Gensen_table.Rows(W).Item("障害者特別") = 0 Then
                                    WorkRow.Item("Syogai_Tokubetu") = DBNull.Value
                                Else
                                    WorkRow.Item("Syogai_Tokubetu") = Gensen_table.Rows(W).Item("障害者特別")
                                End If
                                If Gensen_table.Rows(W).Item("障害者その他") = 0 Then
                                    WorkRow.Item("Syogai_Sonota") = DBNull.Value
                                Else
                                    WorkRow.Item("Syogai_Sonota") = Gensen_table.Rows(W).Item("障害者その他")
                                End If
                                If Gensen_table.Rows(W).Item("生命保険") = 0 Then
                                    WorkRow.Item("Seimei_Koujo") = DBNull.Value
                                Else
                                    WorkRow.Item("Seimei_Koujo") = Gensen_table.Rows(W).Item("生命保険")
                                End If
                                If Gensen_table.Rows(W).Item("地震保険") = 0 Then
                                    WorkRow.Item("Jishin_Koujo") = DBNull.Value
                                Else
                                    WorkRow.Item("Jishin_Koujo") = Gensen_table.Rows(W).Item("地震保険")
                                End If
                                If Gensen_table.Rows(W).Item("住宅借入特別控除") = 0 Then
                                    WorkRow.Item("Jyutaku_Tokubetu") = DBNull.Value
                                Else
                                    WorkRow.Item("Jyutaku_Tokubetu") = Gensen_table.Rows(W).Item("住宅借入特別控除")
                                End If
                                ' The amount is formatted with thousands separators and wrapped in
                                ' a label. For example, 123456 becomes "住宅借入金等特別控除可能額 123,456円",
                                ' while 0 leaves the text empty.
                                If Gensen_table.Rows(W).Item("住宅借入特別可能") = 0 Then
                                    WorkRow.Item("Jyutaku_Koujo_Kanou") = ""
                                Else
                                    Dim JyutakuAmo As String
                                    Dim Text1 As String
                                    Dim Text2 As String
                                    Text1 = "住宅借入金等特別控除可能額 "
                                    JyutakuAmo = CStr(Gensen_table.Rows(W).Item("住宅借入特別可能"))

                                    JyutakuAmo = String.Format("{0:#,###,###,##0}", Convert.ToDecimal(JyutakuAmo))
                                    Text2 = "円"
                                    WorkRow.Item("Jyutaku_Koujo_Kanou") = Text1 & JyutakuAmo & Text2
                                End If
                                If Gensen_table.Rows(W).Item("国民年金保険料") = 0 Then
                                    WorkRow.Item("KokuminNenkin") = ""
                                Else
                                    Dim NenkinAmo As String
                                    Dim Text1 As String
                                    Dim Text2 As String
                                    Text1 = "国民年金保険料等の金額 "
                                    NenkinAmo = CStr(Gensen_table.Rows(W).Item("国民年金保険料"))
                                    NenkinAmo = String.Format("{0:#,###,###,##0}", Convert.ToDecimal(NenkinAmo))
                                    Text2 = "円"
                                    WorkRow.Item("KokuminNenkin") = Text1 & NenkinAmo & Text2
                                End If
                                ' Remarks and status flags are copied as they are, with no zero
                                ' check, so empty cells stay DBNull.
                                WorkRow.Item("Tekiyo1") = Gensen_table.Rows(W).Item("摘要1")
                                WorkRow.Item("Tekiyo2") = Gensen_table.Rows(W).Item("摘要2")
                                WorkRow.Item("Tekiyo3") = Gensen_table.Rows(W).Item("摘要3")
                                If Gensen_table.Rows(W).Item("配偶者合計所得") = 0 Then
                                    WorkRow.Item("Haigusha_Syotoku") = DBNull.Value
                                Else
                                    WorkRow.Item("Haigusha_Syotoku") = Gensen_table.Rows(W).Item("配偶者合計所得")
                                End If
                                If Gensen_table.Rows(W).Item("個人年金保険料") = 0 Then
                                    WorkRow.Item("Kojin_Nenkin") = DBNull.Value
                                Else
                                    WorkRow.Item("Kojin_Nenkin") = Gensen_table.Rows(W).Item("個人年金保険料")
                                End If
                                If Gensen_table.Rows(W).Item("旧長期損害保険料") = 0 Then
                                    WorkRow.Item("Tyouki_Songai") = DBNull.Value
                                Else
                                    WorkRow.Item("Tyouki_Songai") = Gensen_table.Rows(W).Item("旧長期損害保険料")
                                End If
                                WorkRow.Item("Miseinen") = Gensen_table.Rows(W).Item("未成年者")
                                WorkRow.Item("Otsuran") = Gensen_table.Rows(W).Item("乙欄者")
                                WorkRow.Item("Honnin_Tokubetu") = Gensen_table.Rows(W).Item("本人障害者特別")
                                WorkRow.Item("Honnin_Sonota") = Gensen_table.Rows(W).Item("本人障害者その他")
                                WorkRow.Item("Kahu_Ippan") = Gensen_table.Rows(W).Item("寡婦一般")
                                WorkRow.Item("Kahu_Tokubetu") = Gensen_table.Rows(W).Item("寡婦特別")
                                WorkRow.Item("Kahu") = Gensen_table.Rows(W).Item("寡夫")
                                WorkRow.Item("Kinrou_Gakusei") = Gensen_table.Rows(W).Item("勤労学生")
                                WorkRow.Item("Sibou_Taishoku") = Gensen_table.Rows(W).Item("死亡退職")
                                WorkRow.Item("Saigaisha") = Gensen_table.Rows(W).Item("災害者")
                                WorkRow.Item("Gaikokujin") = Gensen_table.Rows(W).Item("外国人")
                                Exit For
                            End If
                        Next
                    End If
                    ' The leaving date parts come from fc_KojinJyouhou. 0 means no leaving date
                    ' and becomes DBNull.
                    If Tai_YY <> 0 Then
                        WorkRow.Item("Tai_YY") = Tai_YY
                    Else
                        WorkRow.Item("Tai_YY") = DBNull.Value
                    End If

                    If Tai_MM <> 0 Then
                        WorkRow.Item("Tai_MM") = Tai_MM
                    Else
                        WorkRow.Item("Tai_MM") = DBNull.Value
                    End If

                    If Tai_DD <> 0 Then
                        WorkRow.Item("Tai_DD") = Tai_DD
                    Else
                        WorkRow.Item("Tai_DD") = DBNull.Value
                    End If
                    ' Adds at most one row per call. The bonus block below only adds a row when
                    ' this salary block did not.
                    w_Table.Rows.Add(WorkRow)
                End If

                ' Bonus-only row. It is built the same way as the salary row, except that a
                ' ShakaiHoken of 0 here gives DBNull instead of 0.
                If Syouyo_DataCount <> 0 Then
                    If Kyuyo_Data_Count = 0 Then
                        WorkRow = w_Table.NewRow()
                        WorkRow.Item("Shimei") = ShainNM
                        WorkRow.Item("Taishoku") = Taishoku
                        WorkRow.Item("KojinAddress") = Kojin_address
                        WorkRow.Item("Kojinaddress2") = Kojin_address2
                        WorkRow.Item("ShainCD") = ShainCD
                        WorkRow.Item("Furigana") = Furigana
                        WorkRow.Item("Shubetsu") = Shubetu

                        WorkRow.Item("Haigu_ari") = HaiguuAri
                        WorkRow.Item("Haigu_Nasi") = HaiguuNasi
                        WorkRow.Item("Meiji") = Meiji
                        WorkRow.Item("Taishou") = Taisho
                        WorkRow.Item("Syouwa") = Syouwa
                        WorkRow.Item("Heisei") = Heisei
                        WorkRow.Item("Syotoku_Koujo") = 0

                        If Sei_YY <> 0 Then
                            WorkRow.Item("Birth_YY") = Sei_YY
                        Else
                            WorkRow.Item("Birth_YY") = DBNull.Value
                        End If

                        If Sei_MM <> 0 Then
                            WorkRow.Item("Birth_MM") = Sei_MM
                        Else
                            WorkRow.Item("Birth_MM") = DBNull.Value
                        End If

                        If Sei_DD <> 0 Then
                            WorkRow.Item("Birth_DD") = Sei_DD
                        Else
                            WorkRow.Item("Birth_DD") = DBNull.Value
                        End If

                        WorkRow.Item("KaishaNM") = KaishaNM
                        WorkRow.Item("Kaisha_address") = Kaisha_address

                        WorkRow.Item("KaishaTel") = "(Tel) " & KaishaTel

                        If ShakaiHoken <> 0 Then
                            WorkRow.Item("ShakaihokenKei") = ShakaiHoken
                        Else
                            WorkRow.Item("ShakaihokenKei") = DBNull.Value
                        End If

                        If ShiharaiKin <> 0 Then
                            WorkRow.Item("Shikyugaku") = ShiharaiKin
                        Else
                            WorkRow.Item("Shikyugaku") = 0
                        End If
                        '給与所得控除額
                        Try
                            Dim ClassInst As New GensenChosyu_Calc
                            WorkRow.Item("Kyuyo_Koujo") = ClassInst.GetKyuyoSyotokugoKoujyo(ShiharaiKin)
                        Catch ex As Exception

                        End Try

                        If Syotokuzei = 0 Then
                            WorkRow.Item("Gensentyoushuu") = 0
                        Else
                            WorkRow.Item("Gensentyoushuu") = Syotokuzei
                        End If
                        If Gensen_count <> 0 Then
                            For M = 0 To Gensen_table.Rows.Count - 1
                                If ShainCD = Gensen_table.Rows(M).Item("社員コード") Then
                                    If Gensen_table.Rows(M).Item("所得控除合計") = 0 Then
                                        WorkRow.Item("Syotoku_Koujo") = 0
                                    Else
                                        WorkRow.Item("Syotoku_Koujo") = Gensen_table.Rows(M).Item("所得控除合計")
                                    End If

                                    WorkRow.Item("Koujo_Taisho_Ari") = Gensen_table.Rows(M).Item("控除対象配偶者有")
                                    WorkRow.Item("Koujo_Taisho_Nasi") = Gensen_table.Rows(M).Item("控除対象配偶者無")
                                    WorkRow.Item("Koujo_Jyu_Ari") = Gensen_table.Rows(M).Item("控除対象配偶者従有")
                                    WorkRow.Item("Koujo_Jyu_Nasi") = Gensen_table.Rows(M).Item("控除対象配偶者従無")
                                    WorkRow.Item("Koujo_Roujin") = Gensen_table.Rows(M).Item("控除対象配偶者老")
                                    If Gensen_table.Rows(M).Item("社会保険料等") = 0 Then
                                        WorkRow.Item("ShakaihokenKei") = DBNull.Value
                                    Else
                                        WorkRow.Item("ShakaihokenKei") = ShakaiHoken
                                    End If

                                    If Gensen_table.Rows(M).Item("配偶者特別控除") = 0 Then
                                        WorkRow.Item("Haigusha_Koujo") = DBNull.Value
                                    Else
                                        WorkRow.Item("Haigusha_Koujo") = Gensen_table.Rows(M).Item("配偶者特別控除")
                                    End If
                                    If Gensen_table.Rows(M).Item("扶養特定") = 0 Then
                                        WorkRow.Item("Huyou_Tokutei_Nin") = DBNull.Value
                                    Else
                                        WorkRow.Item("Huyou_Tokutei_Nin") = Gensen_table.Rows(M).Item("扶養特定")
                                    End If
                                    If Gensen_table.Rows(M).Item("扶養特定従") = 0 Then
                                        WorkRow.Item("Huyou_Tokutei_Jyu") = DBNull.Value
                                    Else
                                        WorkRow.Item("Huyou_Tokutei_Jyu") = Gensen_table.Rows(M).Item("扶養特定従")
                                    End If
                                    If Gensen_table.Rows(M).Item("扶養老人内") = 0 Then
                                        WorkRow.Item("Huyou_Silver_uchi") = DBNull.Value
                                    Else
                                        WorkRow.Item("Huyou_Silver_uchi") = Gensen_table.Rows(M).Item("扶養老人内")
                                    End If
                                    If Gensen_table.Rows(M).Item("扶養老人") = 0 Then
                                        WorkRow.Item("Huyou_Silver_Nin") = DBNull.Value
                                    Else
                                        WorkRow.Item("Huyou_Silver_Nin") = Gensen_table.Rows(M).Item("扶養老人")
                                    End If
                                    If Gensen_table.Rows(M).Item("扶養老人従") = 0 Then
                                        WorkRow.Item("Huyou_Silver_Jyu") = DBNull.Value
                                    Else
                                        WorkRow.Item("Huyou_Silver_Jyu") = Gensen_table.Rows(M).Item("扶養老人従")
                                    End If
                                    If Gensen_table.Rows(M).Item("扶養その他") = 0 Then
                                        WorkRow.Item("Huyou_Sonota") = DBNull.Value
                                    Else
                                        WorkRow.Item("Huyou_Sonota") = Gensen_table.Rows(M).Item("扶養その他")
                                    End If
                                    If Gensen_table.Rows(M).Item("扶養その他従") = 0 Then
                                        WorkRow.Item("Huyou_Sonota_Jyu") = DBNull.Value
                                    Else
                                        WorkRow.Item("Huyou_Sonota_Jyu") = Gensen_table.Rows(M).Item("扶養その他従")
                                    End If
                                    If Gensen_table.Rows(M).Item("障害者特別内") = 0 Then
                                        WorkRow.Item("Syogai_TokubetuNai") = DBNull.Value
                                    Else
                                        WorkRow.Item("Syogai_TokubetuNai") = Gensen_table.Rows(M).Item("障害者特別内")
                                    End If
                                    If Gensen_table.Rows(M).Item("障害者特別") = 0 Then
                                        WorkRow.Item("Syogai_Tokubetu") = DBNull.Value
                                    Else
                                        WorkRow.Item("Syogai_Tokubetu") = Gensen_table.Rows(M).Item("障害者特別")
                                    End If
                                    If Gensen_table.Rows(M).Item("障害者その他") = 0 Then
                                        WorkRow.Item("Syogai_Sonota") = DBNull.Value
                                    Else
                                        WorkRow.Item("Syogai_Sonota") = Gensen_table.Rows(M).Item("障害者その他")
                                    End If
                                    If Gensen_table.Rows(M).Item("生命保険") = 0 Then
                                        WorkRow.Item("Seimei_Koujo") = DBNull.Value
                                    Else
                                        WorkRow.Item("Seimei_Koujo") = Gensen_table.Rows(M).Item("生命保険")
                                    End If
                                    If Gensen_table.Rows(M).Item("地震保険") = 0 Then
                                        WorkRow.Item("Jishin_Koujo") = DBNull.Value
                                    Else
                                        WorkRow.Item("Jishin_Koujo") = Gensen_table.Rows(M).Item("地震保険")
                                    End If
                                    If Gensen_table.Rows(M).Item("住宅借入特別控除") = 0 Then
                                        WorkRow.Item("Jyutaku_Tokubetu") = DBNull.Value
                                    Else
                                        WorkRow.Item("Jyutaku_Tokubetu") = Gensen_table.Rows(M).Item("住宅借入特別控除")
                                    End If
                                    If Gensen_table.Rows(M).Item("住宅借入特別可能") = 0 Then
                                        WorkRow.Item("Jyutaku_Koujo_Kanou") = ""
                                    Else
                                        Dim JyutakuAmo As String
                                        Dim Text1 As String
                                        Dim Text2 As String
                                        Text1 = "住宅借入金等特別控除可能額 "
                                        JyutakuAmo = CStr(Gensen_table.Rows(M).Item("住宅借入特別可能"))

                                        JyutakuAmo = String.Format("{0:#,###,###,##0}", Convert.ToDecimal(JyutakuAmo))
                                        Text2 = "円"
                                        WorkRow.Item("Jyutaku_Koujo_Kanou") = Text1 & JyutakuAmo & Text2
                                    End If
                                    If Gensen_table.Rows(M).Item("国民年金保険料") = 0 Then
                                        WorkRow.Item("KokuminNenkin") = ""
                                    Else
                                        Dim NenkinAmo As String
                                        Dim Text1 As String
                                        Dim Text2 As String
                                        Text1 = "国民年金保険料等の金額 "
                                        NenkinAmo = CStr(Gensen_table.Rows(M).Item("国民年金保険料"))
                                        NenkinAmo = String.Format("{0:#,###,###,##0}", Convert.ToDecimal(NenkinAmo))
                                        Text2 = "円"
                                        WorkRow.Item("KokuminNenkin") = Text1 & NenkinAmo & Text2
                                    End If
                                    WorkRow.Item("Tekiyo1") = Gensen_table.Rows(M).Item("摘要1")
                                    WorkRow.Item("Tekiyo2") = Gensen_table.Rows(M).Item("摘要2")
                                    WorkRow.Item("Tekiyo3") = Gensen_table.Rows(M).Item("摘要3")
                                    If Gensen_table.Rows(M).Item("配偶者合計所得") = 0 Then
                                        WorkRow.Item("Haigusha_Syotoku") = DBNull.Value
                                    Else
                                        WorkRow.Item("Haigusha_Syotoku") = Gensen_table.Rows(M).Item("配偶者合計所得")
                                    End If
                                    If Gensen_table.Rows(M).Item("個人年金保険料") = 0 Then
                                        WorkRow.Item("Kojin_Nenkin") = DBNull.Value
                                    Else
                                        WorkRow.Item("Kojin_Nenkin") = Gensen_table.Rows(M).Item("個人年金保険料")
                                    End If
                                    If Gensen_table.Rows(M).Item("旧長期損害保険料") = 0 Then
                                        WorkRow.Item("Tyouki_Songai") = DBNull.Value
                                    Else
                                        WorkRow.Item("Tyouki_Songai") = Gensen_table.Rows(M).Item("旧長期損害保険料")
                                    End If
                                    WorkRow.Item("Miseinen") = Gensen_table.Rows(M).Item("未成年者")
                                    WorkRow.Item("Otsuran") = Gensen_table.Rows(M).Item("乙欄者")
                                    WorkRow.Item("Honnin_Tokubetu") = Gensen_table.Rows(M).Item("本人障害者特別")
                                    WorkRow.Item("Honnin_Sonota") = Gensen_table.Rows(M).Item("本人障害者その他")
                                    WorkRow.Item("Kahu_Ippan") = Gensen_table.Rows(M).Item("寡婦一般")
                                    WorkRow.Item("Kahu_Tokubetu") = Gensen_table.Rows(M).Item("寡婦特別")
                                    WorkRow.Item("Kahu") = Gensen_table.Rows(M).Item("寡夫")
                                    WorkRow.Item("Kinrou_Gakusei") = Gensen_table.Rows(M).Item("勤労学生")
                                    WorkRow.Item("Sibou_Taishoku") = Gensen_table.Rows(M).Item("死亡退職")
                                    WorkRow.Item("Saigaisha") = Gensen_table.Rows(M).Item("災害者")
                                    WorkRow.Item("Gaikokujin") = Gensen_table.Rows(M).Item("外国人")
                                    Exit For
                                End If
                            Next
                        End If

                        If Tai_YY <> 0 Then
                            WorkRow.Item("Tai_YY") = Tai_YY
                        Else
                            WorkRow.Item("Tai_YY") = DBNull.Value
                        End If

                        If Tai_MM <> 0 Then
                            WorkRow.Item("Tai_MM") = Tai_MM
                        Else
                            WorkRow.Item("Tai_MM") = DBNull.Value
                        End If

                        If Tai_DD <> 0 Then
                            WorkRow.Item("Tai_DD") = Tai_DD
                        Else
                            WorkRow.Item("Tai_DD") = DBNull.Value
                        End If

                        w_Table.Rows.Add(WorkRow)
                    End If
                End If
                ' Commits the added rows so they read as Unchanged. UpdateFlg then moves to 1, so
                ' later calls in the run take the Else branch and add to Work_Table.
                w_Table.AcceptChanges()

                UpdateFlg = 1

                Return w_Table

            Else
                ' Later employees in the same run take this branch. It uses the same row mapping
                ' as the first-run branch, but the row goes straight into Work_Table, which must
                ' still be the table returned by the first call.
                If Kyuyo_Data_Count <> 0 Then

                    ' A ShakaiHoken of 0 becomes DBNull here rather than 0, so blank social
                    ' insurance looks the same on every slip after the first.
                    WorkRow = Work_Table.NewRow()
                    WorkRow.Item("Shimei") = ShainNM
                    WorkRow.Item("Taishoku") = Taishoku
                    WorkRow.Item("KojinAddress") = Kojin_address
                    WorkRow.Item("Kojinaddress2") = Kojin_address2
                    WorkRow.Item("ShainCD") = ShainCD
                    WorkRow.Item("Furigana") = Furigana
                    WorkRow.Item("Shubetsu") = Shubetu
                    WorkRow.Item("Haigu_ari") = HaiguuAri
                    WorkRow.Item("Haigu_Nasi") = HaiguuNasi
                    WorkRow.Item("Meiji") = Meiji
                    WorkRow.Item("Taishou") = Taisho
                    WorkRow.Item("Syouwa") = Syouwa
                    WorkRow.Item("Heisei") = Heisei
                    WorkRow.Item("Syotoku_Koujo") = 0

                    If Sei_YY <> 0 Then
                        WorkRow.Item("Birth_YY") = Sei_YY
                    Else
                        WorkRow.Item("Birth_YY") = DBNull.Value
                    End If

                    If Sei_MM <> 0 Then
                        WorkRow.Item("Birth_MM") = Sei_MM
                    Else
                        WorkRow.Item("Birth_MM") = DBNull.Value
                    End If

                    If Sei_DD <> 0 Then
                        WorkRow.Item("Birth_DD") = Sei_DD
                    Else
                        WorkRow.Item("Birth_DD") = DBNull.Value
                    End If

                    WorkRow.Item("KaishaNM") = KaishaNM
                    WorkRow.Item("Kaisha_address") = Kaisha_address
                    WorkRow.Item("KaishaTel") = "(Tel) " & KaishaTel

                    '社会保険料
                    If ShakaiHoken <> 0 Then
                        WorkRow.Item("ShakaihokenKei") = ShakaiHoken
                    Else
                        WorkRow.Item("ShakaihokenKei") = DBNull.Value
                    End If

                    '支払金額
                    If ShiharaiKin <> 0 Then
                        WorkRow.Item("Shikyugaku") = ShiharaiKin
                    Else
                        WorkRow.Item("Shikyugaku") = 0
                    End If

                    '給与所得控除額
                    Try
                        Dim ClassInst As New GensenChosyu_Calc
                        WorkRow.Item("Kyuyo_Koujo") = ClassInst.GetKyuyoSyotokugoKoujyo(ShiharaiKin)
                    Catch ex As Exception

                    End Try

                    '源泉徴収税
                    If Syotokuzei = 0 Then
                        WorkRow.Item("Gensentyoushuu") = 0
                    Else
                        WorkRow.Item("Gensentyoushuu") = Syotokuzei
                    End If

                    If Gensen_count <> 0 Then
                        For W = 0 To Gensen_table.Rows.Count - 1
                            If ShainCD = Gensen_table.Rows(W).Item("社員コード") Then
                                If Gensen_table.Rows(W).Item("所得控除合計") = 0 Then
                                    WorkRow.Item("Syotoku_Koujo") = 0
                                Else
                                    WorkRow.Item("Syotoku_Koujo") = Gensen_table.Rows(W).Item("所得控除合計")
                                End If
                                WorkRow.Item("Koujo_Taisho_Ari") = Gensen_table.Rows(W).Item("控除対象配偶者有")
                                WorkRow.Item("Koujo_Taisho_Nasi") = Gensen_table.Rows(W).Item("控除対象配偶者無")
                                WorkRow.Item("Koujo_Jyu_Ari") = Gensen_table.Rows(W).Item("控除対象配偶者従有")
                                WorkRow.Item("Koujo_Jyu_Nasi") = Gensen_table.Rows(W).Item("控除対象配偶者従無")
                                WorkRow.Item("Koujo_Roujin") = Gensen_table.Rows(W).Item("控除対象配偶者老")
                                If Gensen_table.Rows(W).Item("社会保険料等") = 0 Then
                                    WorkRow.Item("ShakaihokenKei") = DBNull.Value
                                Else
                                    WorkRow.Item("ShakaihokenKei") = ShakaiHoken
                                End If

                                If Gensen_table.Rows(W).Item("配偶者特別控除") = 0 Then
                                    WorkRow.Item("Haigusha_Koujo") = DBNull.Value
                                Else
                                    WorkRow.Item("Haigusha_Koujo") = Gensen_table.Rows(W).Item("配偶者特別控除")

                                End If
                                If Gensen_table.Rows(W).Item("扶養特定") = 0 Then
                                    WorkRow.Item("Huyou_Tokutei_Nin") = DBNull.Value
                                Else
                                    WorkRow.Item("Huyou_Tokutei_Nin") = Gensen_table.Rows(W).Item("扶養特定")
                                End If
                                If Gensen_table.Rows(W).Item("扶養特定従") = 0 Then
                                    WorkRow.Item("Huyou_Tokutei_Jyu") = DBNull.Value
                                Else
                                    WorkRow.Item("Huyou_Tokutei_Jyu") = Gensen_table.Rows(W).Item("扶養特定従")
                                End If
                                If Gensen_table.Rows(W).Item("扶養老人内") = 0 Then
                                    WorkRow.Item("Huyou_Silver_uchi") = DBNull.Value
                                Else
                                    WorkRow.Item("Huyou_Silver_uchi") = Gensen_table.Rows(W).Item("扶養老人内")
                                End If
                                If Gensen_table.Rows(W).Item("扶養老人") = 0 Then
                                    WorkRow.Item("Huyou_Silver_Nin") = DBNull.Value
                                Else
                                    WorkRow.Item("Huyou_Silver_Nin") = Gensen_table.Rows(W).Item("扶養老人")
                                End If
                                If Gensen_table.Rows(W).Item("扶養老人従") = 0 Then
                                    WorkRow.Item("Huyou_Silver_Jyu") = DBNull.Value
                                Else
                                    WorkRow.Item("Huyou_Silver_Jyu") = Gensen_table.Rows(W).Item("扶養老人従")
                                End If
                                If Gensen_table.Rows(W).Item("扶養その他") = 0 Then
                                    WorkRow.Item("Huyou_Sonota") = DBNull.Value
                                Else
                                    WorkRow.Item("Huyou_Sonota") = Gensen_table.Rows(W).Item("扶養その他")
                                End If
                                If Gensen_table.Rows(W).Item("扶養その他従") = 0 Then
                                    WorkRow.Item("Huyou_Sonota_Jyu") = DBNull.Value
                                Else
                                    WorkRow.Item("Huyou_Sonota_Jyu") = Gensen_table.Rows(W).Item("扶養その他従")
                                End If
                                If Gensen_table.Rows(W).Item("障害者特別内") = 0 Then
                                    WorkRow.Item("Syogai_TokubetuNai") = DBNull.Value
                                Else
                                    WorkRow.Item("Syogai_TokubetuNai") = Gensen_table.Rows(W).Item("障害者特別内")
                                End If
                                If Gensen_table.Rows(W).Item("障害者特別") = 0 Then
                                    WorkRow.Item("Syogai_Tokubetu") = DBNull.Value
                                Else
                                    WorkRow.Item("Syogai_Tokubetu") = Gensen_table.Rows(W).Item("障害者特別")
                                End If
                                If Gensen_table.Rows(W).Item("障害者その他") = 0 Then
                                    WorkRow.Item("Syogai_Sonota") = DBNull.Value
                                Else
                                    WorkRow.Item("Syogai_Sonota") = Gensen_table.Rows(W).Item("障害者その他")
                                End If
                                If Gensen_table.Rows(W).Item("生命保険") = 0 Then
                                    WorkRow.Item("Seimei_Koujo") = DBNull.Value
                                Else
                                    WorkRow.Item("Seimei_Koujo") = Gensen_table.Rows(W).Item("生命保険")
                                End If
                                If Gensen_table.Rows(W).Item("地震保険") = 0 Then
                                    WorkRow.Item("Jishin_Koujo") = DBNull.Value
                                Else
                                    WorkRow.Item("Jishin_Koujo") = Gensen_table.Rows(W).Item("地震保険")
                                End If
                                If Gensen_table.Rows(W).Item("住宅借入特別控除") = 0 Then
                                    WorkRow.Item("Jyutaku_Tokubetu") = DBNull.Value
                                Else
                                    WorkRow.Item("Jyutaku_Tokubetu") = Gensen_table.Rows(W).Item("住宅借入特別控除")
                                End If
                                If Gensen_table.Rows(W).Item("住宅借入特別可能") = 0 Then
                                    WorkRow.Item("Jyutaku_Koujo_Kanou") = ""
                                Else
                                    Dim JyutakuAmo As String
                                    Dim Text1 As String
                                    Dim Text2 As String
                                    Text1 = "住宅借入金等特別控除可能額 "
                                    JyutakuAmo = CStr(Gensen_table.Rows(W).Item("住宅借入特別可能"))

                                    JyutakuAmo = String.Format("{0:#,###,###,##0}", Convert.ToDecimal(JyutakuAmo))
                                    Text2 = "円"
                                    WorkRow.Item("Jyutaku_Koujo_Kanou") = Text1 & JyutakuAmo & Text2
                                End If
                                If Gensen_table.Rows(W).Item("国民年金保険料") = 0 Then
                                    WorkRow.Item("KokuminNenkin") = ""
                                Else
                                    Dim NenkinAmo As String
                                    Dim Text1 As String
                                    Dim Text2 As String
                                    Text1 = "国民年金保険料等の金額 "
                                    NenkinAmo = CStr(Gensen_table.Rows(W).Item("国民年金保険料"))
                                    NenkinAmo = String.Format("{0:#,###,###,##0}", Convert.ToDecimal(NenkinAmo))
                                    Text2 = "円"
                                    WorkRow.Item("KokuminNenkin") = Text1 & NenkinAmo & Text2
                                End If
                                WorkRow.Item("Tekiyo1") = Gensen_table.Rows(W).Item("摘要1")
                                WorkRow.Item("Tekiyo2") = Gensen_table.Rows(W).Item("摘要2")
                                WorkRow.Item("Tekiyo3") = Gensen_table.Rows(W).Item("摘要3")
                                If Gensen_table.Rows(W).Item("配偶者合計所得") = 0 Then
                                    WorkRow.Item("Haigusha_Syotoku") = DBNull.Value
                                Else
                                    WorkRow.Item("Haigusha_Syotoku") = Gensen_table.Rows(W).Item("配偶者合計所得")
                                End If
                                If Gensen_table.Rows(W).Item("個人年金保険料") = 0 Then
                                    WorkRow.Item("Kojin_Nenkin") = DBNull.Value
                                Else
                                    WorkRow.Item("Kojin_Nenkin") = Gensen_table.Rows(W).Item("個人年金保険料")
                                End If
                                If Gensen_table.Rows(W).Item("旧長期損害保険料") = 0 Then
                                    WorkRow.Item("Tyouki_Songai") = DBNull.Value
                                Else
                                    WorkRow.Item("Tyouki_Songai") = Gensen_table.Rows(W).Item("旧長期損害保険料")
                                End If
                                WorkRow.Item("Miseinen") = Gensen_table.Rows(W).Item("未成年者")
                                WorkRow.Item("Otsuran") = Gensen_table.Rows(W).Item("乙欄者")
                                WorkRow.Item("Honnin_Tokubetu") = Gensen_table.Rows(W).Item("本人障害者特別")
                                WorkRow.Item("Honnin_Sonota") = Gensen_table.Rows(W).Item("本人障害者その他")
                                WorkRow.Item("Kahu_Ippan") = Gensen_table.Rows(W).Item("寡婦一般")
                                WorkRow.Item("Kahu_Tokubetu") = Gensen_table.Rows(W).Item("寡婦特別")
                                WorkRow.Item("Kahu") = Gensen_table.Rows(W).Item("寡夫")
                                WorkRow.Item("Kinrou_Gakusei") = Gensen_table.Rows(W).Item("勤労学生")
                                WorkRow.Item("Sibou_Taishoku") = Gensen_table.Rows(W).Item("死亡退職")
                                WorkRow.Item("Saigaisha") = Gensen_table.Rows(W).Item("災害者")
                                WorkRow.Item("Gaikokujin") = Gensen_table.Rows(W).Item("外国人")
                                Exit For
                            End If
                        Next
                    End If
                    If Tai_YY <> 0 Then
                        WorkRow.Item("Tai_YY") = Tai_YY
                    Else
                        WorkRow.Item("Tai_YY") = DBNull.Value
                    End If

                    If Tai_MM <> 0 Then
                        WorkRow.Item("Tai_MM") = Tai_MM
                    Else
                        WorkRow.Item("Tai_MM") = DBNull.Value
                    End If

                    If Tai_DD <> 0 Then
                        WorkRow.Item("Tai_DD") = Tai_DD
                    Else
                        WorkRow.Item("Tai_DD") = DBNull.Value
                    End If

                    ' Work_Table grows by one row per employee. The return below hands back the
                    ' same object, which fc_Mainsyori assigns to Work_Table again.
                    Work_Table.Rows.Add(WorkRow)
                End If

                ' Bonus-only row for later employees. One difference from the other branches: a
                ' 配偶者特別控除 of 0 is written as 0 instead of DBNull.
                If Syouyo_DataCount <> 0 Then
                    If Kyuyo_Data_Count = 0 Then

                        WorkRow = Work_Table.NewRow()
                        WorkRow.Item("Shimei") = ShainNM
                        WorkRow.Item("Taishoku") = Taishoku
                        WorkRow.Item("KojinAddress") = Kojin_address
                        WorkRow.Item("Kojinaddress2") = Kojin_address2
                        WorkRow.Item("ShainCD") = ShainCD
                        WorkRow.Item("Furigana") = Furigana
                        WorkRow.Item("Shubetsu") = Shubetu
                        WorkRow.Item("Haigu_ari") = HaiguuAri
                        WorkRow.Item("Haigu_Nasi") = HaiguuNasi
                        WorkRow.Item("Meiji") = Meiji
                        WorkRow.Item("Taishou") = Taisho
                        WorkRow.Item("Syouwa") = Syouwa
                        WorkRow.Item("Heisei") = Heisei
                        WorkRow.Item("Syotoku_Koujo") = 0

                        If Sei_YY <> 0 Then
                            WorkRow.Item("Birth_YY") = Sei_YY
                        Else
                            WorkRow.Item("Birth_YY") = DBNull.Value
                        End If

                        If Sei_MM <> 0 Then
                            WorkRow.Item("Birth_MM") = Sei_MM
                        Else
                            WorkRow.Item("Birth_MM") = DBNull.Value
                        End If

                        If Sei_DD <> 0 Then
                            WorkRow.Item("Birth_DD") = Sei_DD
                        Else
                            WorkRow.Item("Birth_DD") = DBNull.Value
                        End If

                        WorkRow.Item("KaishaNM") = KaishaNM
                        WorkRow.Item("Kaisha_address") = Kaisha_address
                        WorkRow.Item("KaishaTel") = "(Tel) " & KaishaTel

                        '社会保険料
                        If ShakaiHoken <> 0 Then
                            WorkRow.Item("ShakaihokenKei") = ShakaiHoken
                        Else
                            WorkRow.Item("ShakaihokenKei") = DBNull.Value
                        End If

                        '支払金額
                        If ShiharaiKin <> 0 Then
                            WorkRow.Item("Shikyugaku") = ShiharaiKin
                        Else
                            WorkRow.Item("Shikyugaku") = 0
                        End If

                        '給与所得控除額
                        Try
                            Dim ClassInst As New GensenChosyu_Calc
                            WorkRow.Item("Kyuyo_Koujo") = ClassInst.GetKyuyoSyotokugoKoujyo(ShiharaiKin)
                        Catch ex As Exception

                        End Try

                        '源泉徴収税
                        If Syotokuzei = 0 Then
                            WorkRow.Item("Gensentyoushuu") = 0
                        Else
                            WorkRow.Item("Gensentyoushuu") = Syotokuzei
                        End If

                        If Gensen_count <> 0 Then
                            For W = 0 To Gensen_table.Rows.Count - 1
                                If ShainCD = Gensen_table.Rows(W).Item("社員コード") Then
                                    If Gensen_table.Rows(W).Item("所得控除合計") = 0 Then
                                        WorkRow.Item("Syotoku_Koujo") = 0
                                    Else
                                        WorkRow.Item("Syotoku_Koujo") = Gensen_table.Rows(W).Item("所得控除合計")
                                    End If
                                    WorkRow.Item("Koujo_Taisho_Ari") = Gensen_table.Rows(W).Item("控除対象配偶者有")
                                    WorkRow.Item("Koujo_Taisho_Nasi") = Gensen_table.Rows(W).Item("控除対象配偶者無")
                                    WorkRow.Item("Koujo_Jyu_Ari") = Gensen_table.Rows(W).Item("控除対象配偶者従有")
                                    WorkRow.Item("Koujo_Jyu_Nasi") = Gensen_table.Rows(W).Item("控除対象配偶者従無")
                                    WorkRow.Item("Koujo_Roujin") = Gensen_table.Rows(W).Item("控除対象配偶者老")
                                    If Gensen_table.Rows(W).Item("配偶者特別控除") = 0 Then
                                        WorkRow.Item("Haigusha_Koujo") = 0
                                    Else
                                        WorkRow.Item("Haigusha_Koujo") = Gensen_table.Rows(W).Item("配偶者特別控除")
                                    End If
                                    If Gensen_table.Rows(W).Item("社会保険料等") = 0 Then
                                        WorkRow.Item("ShakaihokenKei") = DBNull.Value
                                    Else
                                        WorkRow.Item("ShakaihokenKei") = ShakaiHoken
                                    End If
                                    If Gensen_table.Rows(W).Item("扶養特定") = 0 Then
                                        WorkRow.Item("Huyou_Tokutei_Nin") = DBNull.Value
                                    Else
                                        WorkRow.Item("Huyou_Tokutei_Nin") = Gensen_table.Rows(W).Item("扶養特定")
                                    End If
                                    If Gensen_table.Rows(W).Item("扶養特定従") = 0 Then
                                        WorkRow.Item("Huyou_Tokutei_Jyu") = DBNull.Value
                                    Else
                                        WorkRow.Item("Huyou_Tokutei_Jyu") = Gensen_table.Rows(W).Item("扶養特定従")
                                    End If
                                    If Gensen_table.Rows(W).Item("扶養老人内") = 0 Then
                                        WorkRow.Item("Huyou_Silver_uchi") = DBNull.Value
                                    Else
                                        WorkRow.Item("Huyou_Silver_uchi") = Gensen_table.Rows(W).Item("扶養老人内")
                                    End If
                                    If Gensen_table.Rows(W).Item("扶養老人") = 0 Then
                                        WorkRow.Item("Huyou_Silver_Nin") = DBNull.Value
                                    Else
                                        WorkRow.Item("Huyou_Silver_Nin") = Gensen_table.Rows(W).Item("扶養老人")
                                    End If
                                    If Gensen_table.Rows(W).Item("扶養老人従") = 0 Then
                                        WorkRow.Item("Huyou_Silver_Jyu") = DBNull.Value
                                    Else
                                        WorkRow.Item("Huyou_Silver_Jyu") = Gensen_table.Rows(W).Item("扶養老人従")
                                    End If
                                    If Gensen_table.Rows(W).Item("扶養その他") = 0 Then
                                        WorkRow.Item("Huyou_Sonota") = DBNull.Value
                                    Else
                                        WorkRow.Item("Huyou_Sonota") = Gensen_table.Rows(W).Item("扶養その他")
                                    End If
                                    If Gensen_table.Rows(W).Item("扶養その他従") = 0 Then
                                        WorkRow.Item("Huyou_Sonota_Jyu") = DBNull.Value
                                    Else
                                        WorkRow.Item("Huyou_Sonota_Jyu") = Gensen_table.Rows(W).Item("扶養その他従")
                                    End If
                                    If Gensen_table.Rows(W).Item("障害者特別内") = 0 Then
                                        WorkRow.Item("Syogai_TokubetuNai") = DBNull.Value
                                    Else
                                        WorkRow.Item("Syogai_TokubetuNai") = Gensen_table.Rows(W).Item("障害者特別内")
                                    End If
                                    If Gensen_table.Rows(W).Item("障害者特別") = 0 Then
                                        WorkRow.Item("Syogai_Tokubetu") = DBNull.Value
                                    Else
                                        WorkRow.Item("Syogai_Tokubetu") = Gensen_table.Rows(W).Item("障害者特別")
                                    End If
                                    If Gensen_table.Rows(W).Item("障害者その他") = 0 Then
                                        WorkRow.Item("Syogai_Sonota") = DBNull.Value
                                    Else
                                        WorkRow.Item("Syogai_Sonota") = Gensen_table.Rows(W).Item("障害者その他")
                                    End If
                                    If Gensen_table.Rows(W).Item("生命保険") = 0 Then
                                        WorkRow.Item("Seimei_Koujo") = DBNull.Value
                                    Else
                                        WorkRow.Item("Seimei_Koujo") = Gensen_table.Rows(W).Item("生命保険")
                                    End If
                                    If Gensen_table.Rows(W).Item("地震保険") = 0 Then
                                        WorkRow.Item("Jishin_Koujo") = DBNull.Value
                                    Else
                                        WorkRow.Item("Jishin_Koujo") = Gensen_table.Rows(W).Item("地震保険")
                                    End If
                                    If Gensen_table.Rows(W).Item("住宅借入特別控除") = 0 Then
                                        WorkRow.Item("Jyutaku_Tokubetu") = DBNull.Value
                                    Else
                                        WorkRow.Item("Jyutaku_Tokubetu") = Gensen_table.Rows(W).Item("住宅借入特別控除")
                                    End If
                                    If Gensen_table.Rows(W).Item("住宅借入特別可能") = 0 Then
                                        WorkRow.Item("Jyutaku_Koujo_Kanou") = ""
                                    Else
                                        Dim JyutakuAmo As String
                                        Dim Text1 As String
                                        Dim Text2 As String
                                        Text1 = "住宅借入金等特別控除可能額 "
                                        JyutakuAmo = CStr(Gensen_table.Rows(W).Item("住宅借入特別可能"))

                                        JyutakuAmo = String.Format("{0:#,###,###,##0}", Convert.ToDecimal(JyutakuAmo))
                                        Text2 = "円"
                                        WorkRow.Item("Jyutaku_Koujo_Kanou") = Text1 & JyutakuAmo & Text2
                                    End If
                                    If Gensen_table.Rows(W).Item("国民年金保険料") = 0 Then
                                        WorkRow.Item("KokuminNenkin") = ""
                                    Else
                                        Dim NenkinAmo As String
                                        Dim Text1 As String
                                        Dim Text2 As String
                                        Text1 = "国民年金保険料等の金額 "
                                        NenkinAmo = CStr(Gensen_table.Rows(W).Item("国民年金保険料"))
                                        NenkinAmo = String.Format("{0:#,###,###,##0}", Convert.ToDecimal(NenkinAmo))
                                        Text2 = "円"
                                        WorkRow.Item("KokuminNenkin") = Text1 & NenkinAmo & Text2
                                    End If
                                    WorkRow.Item("Tekiyo1") = Gensen_table.Rows(W).Item("摘要1")
                                    WorkRow.Item("Tekiyo2") = Gensen_table.Rows(W).Item("摘要2")
                                    WorkRow.Item("Tekiyo3") = Gensen_table.Rows(W).Item("摘要3")
                                    If Gensen_table.Rows(W).Item("配偶者合計所得") = 0 Then
                                        WorkRow.Item("Haigusha_Syotoku") = DBNull.Value
                                    Else
                                        WorkRow.Item("Haigusha_Syotoku") = Gensen_table.Rows(W).Item("配偶者合計所得")
                                    End If
                                    If Gensen_table.Rows(W).Item("個人年金保険料") = 0 Then
                                        WorkRow.Item("Kojin_Nenkin") = DBNull.Value
                                    Else
                                        WorkRow.Item("Kojin_Nenkin") = Gensen_table.Rows(W).Item("個人年金保険料")
                                    End If
                                    If Gensen_table.Rows(W).Item("旧長期損害保険料") = 0 Then
                                        WorkRow.Item("Tyouki_Songai") = DBNull.Value
                                    Else
                                        WorkRow.Item("Tyouki_Songai") = Gensen_table.Rows(W).Item("旧長期損害保険料")
                                    End If
                                    WorkRow.Item("Miseinen") = Gensen_table.Rows(W).Item("未成年者")
                                    WorkRow.Item("Otsuran") = Gensen_table.Rows(W).Item("乙欄者")
                                    WorkRow.Item("Honnin_Tokubetu") = Gensen_table.Rows(W).Item("本人障害者特別")
                                    WorkRow.Item("Honnin_Sonota") = Gensen_table.Rows(W).Item("本人障害者その他")
                                    WorkRow.Item("Kahu_Ippan") = Gensen_table.Rows(W).Item("寡婦一般")
                                    WorkRow.Item("Kahu_Tokubetu") = Gensen_table.Rows(W).Item("寡婦特別")
                                    WorkRow.Item("Kahu") = Gensen_table.Rows(W).Item("寡夫")
                                    WorkRow.Item("Kinrou_Gakusei") = Gensen_table.Rows(W).Item("勤労学生")
                                    WorkRow.Item("Sibou_Taishoku") = Gensen_table.Rows(W).Item("死亡退職")
                                    WorkRow.Item("Saigaisha") = Gensen_table.Rows(W).Item("災害者")
                                    WorkRow.Item("Gaikokujin") = Gensen_table.Rows(W).Item("外国人")
                                    Exit For
                                End If
                            Next
                        End If

                        If Tai_YY <> 0 Then
                            WorkRow.Item("Tai_YY") = Tai_YY
                        Else
                            WorkRow.Item("Tai_YY") = DBNull.Value
                        End If

                        If Tai_MM <> 0 Then
                            WorkRow.Item("Tai_MM") = Tai_MM
                        Else
                            WorkRow.Item("Tai_MM") = DBNull.Value
                        End If

                        If Tai_DD <> 0 Then
                            WorkRow.Item("Tai_DD") = Tai_DD
                        Else
                            WorkRow.Item("Tai_DD") = DBNull.Value
                        End If
                        Work_Table.Rows.Add(WorkRow)
                    End If
                End If
                ' Commits the new row and returns the shared table, so fc_Mainsyori's Nothing
                ' check passes on every successful call.
                Work_Table.AcceptChanges()
                Return Work_Table
            End If
        Catch ex As Exception
            ' A failure in any branch reports only as Nothing. fc_Mainsyori turns that into
            ' ERR0019 and throws away the whole run.
            Return Nothing

        End Try
    End Function

    Private Sub p_Print()

        ' Sends Work_Table to the report and prints it straight away, then clears every piece of
        ' run state so the next print builds a new table.
        Dim RptDoc As New Report.rep_GensenChosyuHyo_2

        'メニューに戻る際にDatasetをクリアする
        RptDoc.SetDataSource(Work_Table)
        ' Prints one copy, not collated; a start and end page of 0 prints every page.
        RptDoc.PrintToPrinter(1, False, 0, 0)
        RptDoc.Dispose()

        ' The table has to be emptied and released before p_Hensu_Shokika sets UpdateFlg back to
        ' 0. That way the next run's fc_CreateWorkTable starts a new table instead of adding to
        ' this one.
        Work_Table.Clear()
        Work_Table = Nothing

        txtSyoriNendo.Select()
        'メニューに戻る
        p_Hensu_Shokika()


    End Sub
    Private Sub p_Preview()
        ' Shows the built slips in the preview form, then resets state the same way p_Print does.
        Dim RptDoc As New Report.rep_GensenChosyuHyo_2
        Dim FrmPreview As New Report.frm_Preview

        ' Work_Table is cleared as soon as PREVIEW returns, so PREVIEW must have finished using
        ' the table by then.
        FrmPreview.PREVIEW(Me, RptDoc, Work_Table)


        ''''メニューに戻る際にDatasetをクリアする
        Work_Table.Clear()
        Work_Table = Nothing
        txtSyoriNendo.Select()
        ''メニューに戻る
        p_Hensu_Shokika()

    End Sub

#End Region
End Class
