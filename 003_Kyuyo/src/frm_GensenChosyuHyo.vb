' Builds one annual pay, social-insurance and income-tax row per selected employee for a chosen
' year, then prints it or previews it through a report. The data comes from CSV files read with
' the Jet OLE DB text driver. On load, the form reads the company row and the full employee list,
' and fills the year box from the company's processing month. For each selected employee,
' fc_Mainsyori runs a fixed chain: fc_Get_Kyuyo_shouyo loads up to twelve monthly salary tables
' and twelve bonus tables, plus an optional year-end file; p_DataJyunbi totals them into form
' fields; fc_CreateWorkTable turns those fields into a row of the shared Work_Table. p_Print or
' p_Preview then hands Work_Table to the report, and p_Hensu_Shokika resets counters, totals and
' UpdateFlg so the next run starts a new table.
Imports System
Imports System.Threading
Imports Library.Common
Imports Library.CommonLibrary
Imports Library.Message
Imports Library.xmlEdit
Imports Library.TempCreate
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Data
Imports System.Data.OleDb
Imports System.IO
Imports Report

''' <summary>
''' The methods below pass data through form fields rather than parameters. They only give correct
''' results in the order fc_Mainsyori calls them for each employee, with the per-employee counters
''' and totals reset between employees.
''' </summary>
Public Class frm_GensenChosyuHyo

    '事業所テーブル用プロパティ
    Public OldbConnection As New OleDbConnection
    ''' <summary>
    ''' OldbConnection is replaced by each connection method with a new Jet text connection and is
    ''' disposed after each read phase. The method that assigned it last decides which folder
    ''' TEMP.csv is read from.
    ''' </summary>
    Public OldbTransaction As OleDbTransaction

    '印刷用変数
    Private strShainCD As String

    'コンフィグ
    Private Foldar_Pass As String
    Private Jigyosho_FileNM As String
    Private Jyugyoin_FileNM As String
    Private SysInf As String
    ''' <summary>
    ''' The second character of SysInf, as an integer. The value 1 makes fc_Get_Kyuyo_shouyo load
    ''' the year-end file N_&lt;year&gt;.csv for every employee.
    ''' </summary>
    Private Nentyou_option As Integer

    ''' <summary>
    ''' These paths are built by plain concatenation in Load, so Data_Path must end with a path
    ''' separator. Kyuyo_FullPass is the company folder that holds the employee file and the K_, S_
    ''' and N_ CSV files.
    ''' </summary>
    Private Jigyosho_FullPass As String
    Private Kyuyo_FullPass As String
    Private Jyugyoin_FullPass As String
    Private JigyoshoCD As String

    Private Jigyosho_Table As New DataTable
    ''' <summary>
    ''' Each array has twelve slots. They are filled from index 0 with only the months whose file
    ''' had rows for the current employee; Kyuyo_Data_Count and Syouyo_DataCount tell how many
    ''' leading slots are valid.
    ''' </summary>
    Private Kyuyo_table() As DataTable
    Private Syouyo_table() As DataTable
    ''' <summary>
    ''' Set to 1 when Load fails, so that FormClosing closes the form without asking for
    ''' confirmation.
    ''' </summary>
    Private ERR_CloseFlg As Integer = 0
    Private Kyuyo_Data_Count As Integer = 0
    Private Syouyo_DataCount As Integer = 0
    ''' <summary>
    ''' Collects one row per employee across a whole run. WorkTableCount counts the rows added, and
    ''' p_Print and p_Preview clear the table afterwards.
    ''' </summary>
    Private Work_Table As New DataTable
    Private WorkTableCount As Integer = 0
    Private Jyugyoin_Table As New DataTable
    Private Nentyou_table As New DataTable
    ''' <summary>
    ''' At 0, fc_CreateWorkTable creates a new table. At 1, it appends to Work_Table.
    ''' </summary>
    Private UpdateFlg As Integer = 0
    ''' <summary>
    ''' Counts the monthly salary files that were missing for the current employee. fc_Mainsyori
    ''' sets it back to 0 after each employee.
    ''' </summary>
    Private KyuyoData_nothingCount As Integer = 0
    Private SyouyoData_nothingCount As Integer = 0
    Private SyoriNendo As String

    ''' <summary>
    ''' Holds 0 when the year-end table can be applied (or was never requested) and 1 when the N_
    ''' file for the year was missing. p_DataJyunbi applies year-end tax only at 0.
    ''' </summary>
    Private Nentyo_ari As Integer = 0

    ''' <summary>
    ''' Personal and company values for the current employee, filled by p_KojinJyouhou and copied
    ''' into a work row by fc_CreateWorkTable.
    ''' </summary>
    Private Kojin_address As String
    Private Kojin_address2 As String
    Private ShainCD As String
    Private ShainNM As String
    Private Furigana As String
    Private Shubetu As String
    ''' <summary>
    ''' ShiharaiKin, GensenTyoushu-related Syotokuzei and ShakaiHoken are running totals over all of
    ''' an employee's rows. p_DataJyunbi adds onto their current values, so fc_Mainsyori and
    ''' p_Hensu_Shokika must zero them between employees.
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
    ''' For a birth date that was read, p_KojinJyouhou sets exactly one of these four to "*" when
    ''' the era is one it knows. A missing birth date clears all four.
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

    ''' <summary>
    ''' Scratch values for a single salary or bonus row. p_Workhensu_Init clears them before each
    ''' row is read.
    ''' </summary>
    Private SouShikyugaku As Long
    Private Kenkohoken As Long
    Private KouseiNenkin As Long
    Private Koyouhoken As Long
    Private Tuukin As Long
    Private Syotokuzei As Long


    Private ProgressBar As New ProgressDialog
    ''' <summary>
    ''' The number of selected list entries, taken at the start of fc_Mainsyori. fc_Get_Kyuyo_shouyo
    ''' reads it to detect a single-employee run.
    ''' </summary>
    Private ListKensu As Integer

    ''' <summary>
    ''' p_Contorol must run after InitializeComponent because it attaches handlers to buttons that
    ''' exist only once the designer code has built them.
    ''' </summary>
    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Call p_Contorol()


    End Sub
    ''' <summary>
    ''' Reads the configuration, loads the company row and then the employee list over two separate
    ''' connections, and fills the list box. Any failure before the reads sets ERR_CloseFlg and
    ''' closes the form without a prompt.
    ''' </summary>
    Private Sub frm_GensenChosyuHyo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load


        Try
            Foldar_Pass = ReadConfig("Data_Path")
            Jigyosho_FileNM = ReadConfig("Company_FileName")
            Jyugyoin_FileNM = ReadConfig("Employee_FileName")
            SysInf = ReadConfig("SysInf")
            ' Substring(1, 1) needs SysInf to have at least two characters. A shorter or missing
            ' value, or a non-digit character, throws and lands in the Catch below.
            Nentyou_option = CInt(SysInf.Substring(1, 1))

            Jigyosho_FullPass = Foldar_Pass & Jigyosho_FileNM
            ' The company code names a subfolder of Data_Path. The trailing backslash lets the
            ' employee file name be appended directly.
            Kyuyo_FullPass = Foldar_Pass & strCompanyCode & "\"
            Jyugyoin_FullPass = Kyuyo_FullPass & Jyugyoin_FileNM
            JigyoshoCD = strCompanyCode
        Catch ex As Exception
            Call showMessage("ERR0011", Me.Text)
            ' The flag must be set before Close, because Close raises FormClosing, which reads it
            ' to skip the INF0005 confirmation.
            ERR_CloseFlg = 1
            Me.Close()
            Exit Sub
        End Try


        If fc_CheckKankyohensu() = False Then
            ERR_CloseFlg = 1
            Me.Close()
            Exit Sub
        End If

        ' The Jet text driver treats a folder as its Data Source, so each folder needs its own
        ' connection. The company file sits in Data_Path, while the employee file sits in the
        ' company folder. fc_GetJigyosho disposes this first connection itself.
        p_JigyoshoConnection()

        Jigyosho_Table = fc_GetJigyosho()

        p_Connection_Kyuyo()

        Jyugyoin_Table = fc_GetJyugyoin()


        '終了処理
        OldbConnection.Dispose()

        lstShain.ClearSelected()
        lstShain.Items.Clear()

        Dim i As Integer = 0
        Dim Shain As String
        Dim ShainNM As String
        Dim vbNewItem As String

        ' Each entry is the code, three spaces, then the name, for example "0012   " followed by
        ' the name. fc_Mainsyori takes the first four characters back as the code, so codes are
        ' expected to be exactly four characters long.
        For i = 0 To Jyugyoin_Table.Rows.Count() - 1
            Shain = CStr(Jyugyoin_Table.Rows(i)("社員コード"))
            ShainNM = CStr(Jyugyoin_Table.Rows(i)("氏名"))
            vbNewItem = Shain & "   " & ShainNM
            lstShain.Items.Add(vbNewItem)
        Next
        txtSyoriNendo.Select()

    End Sub

    ''--------------------------------------------------------------------
    ''' <summary>
    '''  処理概要：コントロールのイベント定義を行う
    ''' </summary>
    ''--------------------------------------------------------------------
    Private Sub p_Contorol()

        ' All three buttons share cmd_Click, which tells them apart by control Name.
        AddHandler cmd_Print.Click, AddressOf cmd_Click
        AddHandler cmd_Preview.Click, AddressOf cmd_Click
        AddHandler cmd_Exit.Click, AddressOf cmd_Click


    End Sub
    Private Sub cmd_Click(ByVal sender As Object, ByVal e As EventArgs)

        Select Case DirectCast(sender, Control).Name

            Case cmd_Print.Name
                ' Only printing asks INF0007 first; preview goes straight to fc_Mainsyori. On Yes
                ' nothing happens, on No focus returns to the button, and only OK builds the data
                ' and prints.
                Select Case Library.Message.showMessage("INF0007", Me.Text)

                    Case DialogResult.Cancel
                        Exit Sub

                    Case DialogResult.Yes

                    Case DialogResult.No
                        Call cmd_Print.Select()
                        Exit Sub

                    Case DialogResult.OK
                        ' p_Print reads Work_Table, which only holds rows after fc_Mainsyori has
                        ' returned True.
                        If fc_Mainsyori() = False Then
                            cmd_Print.Focus()
                            Exit Sub
                        Else
                            Call p_Print()
                            Exit Sub
                        End If
                End Select

            Case cmd_Preview.Name

                If fc_Mainsyori() = False Then
                    cmd_Preview.Focus()
                    Exit Sub
                Else
                    Call p_Preview()
                End If

            ' Close raises FormClosing, which asks INF0005 before the form goes away.
            Case cmd_Exit.Name
                Me.Close()

        End Select

    End Sub


    ''-------------------------------------------------------------------------
    ''   処理概要：テキストボックスでキーが押された時の処理を行う
    ''-------------------------------------------------------------------------
    Private Sub txtSyoriNendo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSyoriNendo.KeyDown
        ' Shori_Nendo only receives the TryParse result; every later check reads the text box
        ' directly.
        Dim Shori_Nendo As Integer

        Select Case e.KeyCode

            Case Keys.Enter

                ' Suppressing the key press stops the Enter keystroke from reaching the text box.
                e.SuppressKeyPress = True
                Select Case DirectCast(sender, Control).Name

                    ' These checks run only when Enter is pressed. fc_Mainsyori uses the box text
                    ' as it stands when a button is clicked.
                    Case txtSyoriNendo.Name
                        If txtSyoriNendo.Text = "" Then
                            Call showMessage("ERR0005", Me.Text)
                            Exit Sub
                        Else
                            ' Short.TryParse rejects empty parts, non-digit characters and any
                            ' value outside -32768 to 32767.
                            If Short.TryParse(txtSyoriNendo.Text, Shori_Nendo) = False Then
                                Call showMessage("ERR0001", Me.Text)
                                Exit Sub
                            End If

                            ' Zero and negative years are rejected here, after parsing has
                            ' succeeded.
                            If CLng(txtSyoriNendo.Text) <= 0 Then
                                Call showMessage("ERR0010", Me.Text)
                                Exit Sub
                            End If
                        End If

                        ' Rejects anything LenB measures as longer than four, such as "20235".
                        If LenB(txtSyoriNendo.Text) > 4 Then
                            Call showMessage("ERR0010", Me.Text)
                            Exit Sub
                        Else
                            ' Pads the year to four digits, so "998" becomes "0998". The K_, S_
                            ' and N_ file names and the CDate calls in fc_Get_Kyuyo_shouyo are
                            ' built from this text.
                            txtSyoriNendo.Text = String.Format("{0:0000}", Convert.ToDecimal(txtSyoriNendo.Text))
                            lstShain.Focus()
                        End If

                End Select

            Case Keys.Escape

                ' Escape is swallowed so it has no effect in the year box.
                e.SuppressKeyPress = True

        End Select

    End Sub
    ''---------------------------------------------------------------
    ''   フォームを閉じるときの処理を行う
    ''---------------------------------------------------------------
    Private Sub frm_GensenChosyuHyo_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' After a load failure the form closes without a question. Otherwise Cancel on INF0005
        ' keeps it open.
        If ERR_CloseFlg = 1 Then
            Exit Sub
        End If

        If showMessage("INF0005", Me.Text) = DialogResult.Cancel Then
            e.Cancel = True
        End If
    End Sub
    ''--------------------------------------------------------------
    ''   環境変数のチェック
    ''--------------------------------------------------------------
    Private Function fc_CheckKankyohensu() As Boolean
        ' Starts at False, so each Exit Function below returns False after its message.
        fc_CheckKankyohensu = False

        ' strCompanyCode is set outside this form. Without it, the company folder path has no
        ' subfolder.
        If strCompanyCode = "" Then
            Call showMessage("ERR0011", Me.Text)
            Exit Function
        End If

        ' Any blank setting among the data folder, both file names and SysInf stops the form with
        ' ERR0002.
        If Foldar_Pass = "" Or
                Jigyosho_FileNM = "" Or
                Jyugyoin_FileNM = "" Or
                SysInf = "" Then
            Call showMessage("ERR0002", Me.Text)
            Exit Function
        End If

        Return True

    End Function

    ''' <summary>
    ''' Clears the per-run counters, running totals and UpdateFlg, and disposes the connection.
    ''' </summary>
    Private Sub p_Hensu_Shokika()


        Kyuyo_Data_Count = 0
        Syouyo_DataCount = 0
        WorkTableCount = 0


        ' Print and preview set Work_Table to Nothing before calling here. Resetting UpdateFlg to
        ' 0 makes the next fc_CreateWorkTable build a new table instead of appending to Nothing.
        UpdateFlg = 0
        KyuyoData_nothingCount = 0
        ShiharaiKin = 0
        Syotokuzei = 0
        ShakaiHoken = 0

        ' Disposing an already disposed connection is harmless, so this can follow fc_Mainsyori's
        ' own Dispose.
        OldbConnection.Dispose()
    End Sub

    ''---------------------------------------------------------------------------------
    '' 　processing overview: 事業所ファイルに対するコネクションの定義を行う
    ''--------------------------------------------------------------------------------
    Private Sub p_JigyoshoConnection()
        ' With the Jet text driver, Data Source is a folder and each file in it acts as a table.
        ' HDR=Yes makes the first CSV line the column names used in the queries, and FMT=Delimited
        ' splits fields on the delimiter.
        Dim ConnStr As String = String.Empty
        Dim tmp As String

        'ProviderのOLE DB プロバイダとして Microsoft.Jet.OLEDB.4.0を使用。
        ConnStr = ConnStr & "Provider=Microsoft.Jet.OLEDB.4.0;"
        tmp = Foldar_Pass

        'Sourceに保存場所を指定する。
        ConnStr = ConnStr & "Data Source=" & tmp & ";"
        ConnStr = ConnStr & "Extended Properties=""text;HDR=Yes;FMT=Delimited"""

        OldbConnection = New OleDbConnection(ConnStr)

        ' An open failure is only shown in a message box. The caller carries on, and its query
        ' then fails inside its own Catch.
        Try
            OldbConnection.Open()
        Catch oleDbEx As Exception
            MsgBox(oleDbEx.Message)
        End Try


    End Sub
    ''' <summary>
    ''' Same connection settings as p_JigyoshoConnection, but on the company folder, where the
    ''' employee file and the K_, S_ and N_ files live.
    ''' </summary>
    Private Sub p_Connection_Kyuyo()
        Dim ConnStr As String = String.Empty
        Dim tmp As String

        ConnStr = ConnStr & "Provider=Microsoft.Jet.OLEDB.4.0;"
        tmp = Kyuyo_FullPass

        ConnStr = ConnStr & "Data Source=" & tmp & ";"
        ConnStr = ConnStr & "Extended Properties=""text;HDR=Yes;FMT=Delimited"""

        OldbConnection = New OleDbConnection(ConnStr)

        Try
            OldbConnection.Open()
        Catch oleDbEx As Exception
            MsgBox(oleDbEx.Message)
        End Try


    End Sub

    ''-----------------------------------------------------------
    ''　処理概要：事業所ファイルより、データの取得を行う
    ''----------------------------------------------------------
    Private Function fc_GetJigyosho() As DataTable
        ' Returns the company row for strCompanyCode and puts its year into txtSyoriNendo. On any
        ' failure it shows ERR0018 and returns Nothing.
        Try
            Dim Adapter As New OleDbDataAdapter
            Dim Cmd As New OleDbCommand
            Dim ds As DataSet

            ' csvRead receives the company file and the folder the connection reads, and the query
            ' then reads TEMP.csv from that folder. TempDelete in Finally runs after every read,
            ' whether it succeeded or not.
            Call Library.TempCreate.csvRead(Jigyosho_FullPass, Foldar_Pass)

            Cmd.Connection = OldbConnection
            ' OleDb placeholders are positional, so only the order of AddWithValue calls matters,
            ' not the parameter name.
            Cmd.CommandText = "SELECT * FROM TEMP.csv WHERE 事業所コード = ?"
            Cmd.Parameters.AddWithValue("事業所コード", JigyoshoCD)

            Dim da As New OleDb.OleDbDataAdapter(Cmd.CommandText, OldbConnection)
            ds = New DataSet("Jigyosho_table")

            Adapter.SelectCommand = Cmd
            Adapter.Fill(ds, "Jigyosho_table")

            Jigyosho_Table = ds.Tables("Jigyosho_table")

            ds.Dispose()
            ' The connection is disposed here, so Load has to open a new one with
            ' p_Connection_Kyuyo before fc_GetJyugyoin.
            OldbConnection.Dispose()

            Dim Gengou, gengou_YY, shori_YYMM As String

            ' Only row 0 is used. With no row for the company code, Rows(0) throws, and the Catch
            ' shows ERR0018 and returns Nothing. The first four characters of 処理年月 become the
            ' default year: a value starting "2023" gives "2023".
            shori_YYMM = CStr(Jigyosho_Table.Rows(0)("処理年月"))
            gengou_YY = shori_YYMM.Substring(0, 4)
            txtSyoriNendo.Text = gengou_YY

            Return Jigyosho_Table
        Catch ex As Exception
            Call showMessage("ERR0018", Me.Text)
            Return Nothing
        Finally
            'Temp削除 
            TempDelete()

        End Try
    End Function

    ''' <summary>
    ''' Reads every employee row with no filter, over the company-folder connection that Load opened
    ''' just before.
    ''' </summary>
    Private Function fc_GetJyugyoin() As DataTable

        Try
            Dim Adapter As New OleDbDataAdapter
            Dim Cmd As New OleDbCommand
            Dim ds As DataSet

            ' Same TEMP.csv pattern as fc_GetJigyosho. Finally removes the temporary file whether
            ' the read succeeded or failed.
            Call Library.TempCreate.csvRead(Jyugyoin_FullPass, Kyuyo_FullPass)

            Cmd.Connection = OldbConnection

            Cmd.CommandText = "SELECT * " & _
            "FROM TEMP.csv "

            Dim da As New OleDb.OleDbDataAdapter(Cmd.CommandText, OldbConnection)
            ds = New DataSet("Jyugyoin_Table")

            Adapter.SelectCommand = Cmd
            Adapter.Fill(ds, "Jyugyoin_Table")

            Jyugyoin_Table = ds.Tables("Jyugyoin_Table")

            ds.Dispose()

            Return Jyugyoin_Table

        Catch ex As Exception
            Call showMessage("ERR0018", Me.Text)
            Return Nothing
        Finally

            'Temp削除 
            TempDelete()

        End Try
    End Function

    ''-----------------------------------------------------------------
    ''   処理概要：処理年度のCSVが存在するか確認する
    ''-----------------------------------------------------------------
    Private Function fc_FileSonzaiCheck() As Boolean

        ' Returns True when the company folder holds at least one file whose name starts with K_
        ' or S_ followed by the year, such as K_2023_04.csv for 2023. The wildcard also matches
        ' any other name that merely starts that way.
        Dim FILELIST1() As String
        Dim FILELIST2() As String

        Dim myFiles1 As String
        Dim myFiles2 As String

        Dim KFile_Count As Integer = 0
        Dim SFile_Count As Integer = 0

        myFiles1 = "K_" & txtSyoriNendo.Text & "*"
        FILELIST1 = Directory.GetFiles(Kyuyo_FullPass, myFiles1)
        KFile_Count = FILELIST1.Length

        myFiles2 = "S_" & txtSyoriNendo.Text & "*"
        FILELIST2 = Directory.GetFiles(Kyuyo_FullPass, myFiles2)
        SFile_Count = FILELIST2.Length

        If KFile_Count = 0 And
                SFile_Count = 0 Then
            Return False
        Else
            Return True
        End If

    End Function

    ''-------------------定数給与用---------------------------------------------
    Private Function fc_Get_Kyuyo_shouyo(ByVal ShainCD As String) As Boolean
        ' Loads one employee's rows from the twelve monthly salary files and the twelve bonus
        ' files of the year, packed from slot 0. When Nentyou_option is 1, it also loads the whole
        ' year-end file. It returns False only for a single-employee run whose salary loop found
        ' none of the twelve month files; otherwise it returns True, and a year-end read failure
        ' is thrown to the caller.
        Dim adapter As New OleDbDataAdapter
        Dim Temp_CSV_pass As String
        Dim Shain As String
        Dim Cmd As New OleDbCommand
        Dim ds As New DataSet
        Dim SyoriDate As Date
        Dim monthcount As String
        Dim k_fileCount As Integer
        Dim FILELIST() As String
        Dim counter As Integer = 0
        Dim kyuyo_file As String
        Dim i As Integer
        Dim kyuyo_index As Integer
        Dim FILELIST1() As String
        Dim Syouyo_datestr As String
        Dim myFiles1 As String
        Dim counter1 As Integer

        '定数給与用
        myFiles1 = "K_" & txtSyoriNendo.Text & "*"
        k_fileCount = 0

        FILELIST = Directory.GetFiles(Kyuyo_FullPass, myFiles1)
        counter = FILELIST.Length

        kyuyo_file = "K_" & txtSyoriNendo.Text & "_01.csv"
        ' CDate of "2023/01" gives 1 January of that year. Each pass advances it one month to
        ' build the next file name.
        SyoriDate = CDate(txtSyoriNendo.Text & "/01")

        ' ReDim without Preserve gives every employee twelve empty salary slots.
        ReDim Kyuyo_table(11)

        i = 1

        ' A new connection on the company folder is opened for this employee's reads.
        OldbConnection.Dispose()
        p_Connection_Kyuyo()

        kyuyo_index = 1

        'csvが含まれている数でループ
        Do While True
            ' Ends the salary loop when the year has no K_ files or when all twelve months have
            ' been tried.
            If counter = 0 OrElse i > 12 Then
                Exit Do
            End If
            Temp_CSV_pass = Kyuyo_FullPass & "\" & kyuyo_file


            'パスがあるならCSVファイルを取得
            If File.Exists(Temp_CSV_pass) Then
                Try
                    'TMPへコピー
                    Call Library.TempCreate.csvRead(Temp_CSV_pass, Kyuyo_FullPass)

                    Cmd.Connection = OldbConnection

                    Cmd.CommandText = "SELECT * " & _
                    "FROM  TEMP.csv " & _
                    "WHERE 社員コード = ?"
                    Cmd.Parameters.Clear()
                    Cmd.Parameters.AddWithValue("社員コード", ShainCD)

                    Dim da As New OleDb.OleDbDataAdapter(Cmd.CommandText, OldbConnection)
                    ds = New DataSet("Kyuyo_Table")

                    adapter.SelectCommand = Cmd

                    ds.Clear()
                    adapter.Fill(ds, "Kyuyo_table")
                    ' The slot index is kyuyo_index - 1. For example: January has rows and goes to
                    ' slot 0, raising the index to 2. February's file is missing, so the index
                    ' drops from 2 to 1 and climbs back to 2. March has rows and goes to slot 1.
                    ' Kyuyo_Data_Count is then 2, and slots 0 and 1 hold January and March.
                    Kyuyo_table(kyuyo_index - 1) = ds.Tables("Kyuyo_table")

                    Cmd.Dispose()
                    adapter.Dispose()

                    ' A month with no row for this employee gives its slot to the next month.
                    If Kyuyo_table(kyuyo_index - 1).Rows.Count = 0 Then
                        kyuyo_index = kyuyo_index - 1
                    Else
                        Kyuyo_Data_Count = Kyuyo_Data_Count + 1
                    End If

                Catch ex As Exception
                    ' A read failure shows ERR0017 and, like an empty month, gives its slot to the
                    ' next month.
                    Call showMessage("ERR0017", Me.Text)
                    kyuyo_index = kyuyo_index - 1
                Finally
                    'Temp削除 
                    TempDelete()
                End Try

            Else

                ' A missing file also rolls the slot back. It is counted in
                ' KyuyoData_nothingCount, which the single-employee check after both loops reads.
                If kyuyo_index = 0 Then
                    kyuyo_index = 0
                Else
                    kyuyo_index = kyuyo_index - 1
                End If
                KyuyoData_nothingCount = KyuyoData_nothingCount + 1

            End If

            ' CStr formats the date in the current culture's short format, and characters 5 and 6
            ' are taken as the month, so this needs a yyyy/MM/dd style format. With that format,
            ' 2023/02/01 yields "02", and the next file is K_2023_02.csv.
            SyoriDate = SyoriDate.AddMonths(1)
            monthcount = CStr(SyoriDate)
            monthcount = monthcount.Substring(5, 2)

            kyuyo_file = "K_" & txtSyoriNendo.Text & "_" & monthcount & ".csv"
            k_fileCount = k_fileCount + 1
            i = i + 1
            kyuyo_index = kyuyo_index + 1

            'loop fileneed count
            If kyuyo_index > 12 Then
                Exit Do
            End If
        Loop

        '賞与(複数ファイル)
        Syouyo_datestr = "S_" & txtSyoriNendo.Text & "_01.csv"

        myFiles1 = "S*"

        FILELIST1 = Directory.GetFiles(Kyuyo_FullPass, myFiles1)
        counter1 = FILELIST1.Length

        i = 1
        SyoriDate = CDate(txtSyoriNendo.Text & "/01")

        ReDim Syouyo_table(11)
        ' counter1 is reset to 1 and from here on serves as the bonus slot index. The bonus loop
        ' therefore tries all twelve S_ month names, whatever files the folder holds.
        counter1 = 1
        '賞与ファイル数でループ
        Do While True
            If i > 12 Then
                Exit Do
            End If

            Temp_CSV_pass = Kyuyo_FullPass & "\" & Syouyo_datestr

            'パスがあるならCSVファイルを取得
            If File.Exists(Temp_CSV_pass) Then
                Try
                    'TMPへコピー
                    Call Library.TempCreate.csvRead(Temp_CSV_pass, Kyuyo_FullPass)

                    Cmd.Connection = OldbConnection

                    Cmd.CommandText = "SELECT * " & _
                    "FROM TEMP.csv " & _
                    "WHERE 社員コード = ?"
                    Cmd.Parameters.Clear()
                    Cmd.Parameters.AddWithValue("社員コード", ShainCD)

                    Dim da As New OleDb.OleDbDataAdapter(Cmd.CommandText, OldbConnection)
                    ds = New DataSet("Syouyo_Table")

                    adapter.SelectCommand = Cmd

                    ds.Clear()
                    adapter.Fill(ds, "Syouyo_Table")
                    ' Bonus tables are packed the same way as salary tables: an empty month or a
                    ' failed read (ERR0020) gives its slot to the next month.
                    Syouyo_table(counter1 - 1) = ds.Tables("Syouyo_Table")

                    Cmd.Dispose()
                    adapter.Dispose()

                    If Syouyo_table(counter1 - 1).Rows.Count = 0 Then
                        counter1 = counter1 - 1
                    Else
                        Syouyo_DataCount = Syouyo_DataCount + 1
                    End If

                Catch ex As Exception
                    Call showMessage("ERR0020", Me.Text)
                    counter1 = counter1 - 1
                Finally
                    'Temp削除 
                    TempDelete()
                End Try

            Else

                If counter1 = 0 Then
                    counter1 = 0
                Else
                    counter1 = counter1 - 1
                End If

                SyouyoData_nothingCount = SyouyoData_nothingCount + 1

            End If
            ' Same month-name derivation as in the salary loop, so it also depends on a yyyy/MM/dd
            ' short date format.
            SyoriDate = SyoriDate.AddMonths(1)
            monthcount = CStr(SyoriDate)
            monthcount = monthcount.Substring(5, 2)

            Syouyo_datestr = "S_" & txtSyoriNendo.Text & "_" & monthcount & ".csv"
            i = i + 1
            counter1 = counter1 + 1

            If counter1 > 12 Then
                Exit Do
            End If
        Loop

        ' With one employee selected and none of the twelve salary month files found, the year-end
        ' read is skipped. fc_Mainsyori then adds no row, even when bonus rows were loaded.
        If ListKensu = 1 AndAlso KyuyoData_nothingCount = 12 Then
            Return False
        End If

        ' With the option off, Nentyo_ari keeps its earlier value and Nentyou_table stays as it
        ' was. For a session where the option is never 1, that is the empty table created with the
        ' form.
        If Nentyou_option = 1 Then
            Dim Nentyou_File As String
            Dim Nentyou_Path As String

            Nentyou_File = "N_" & txtSyoriNendo.Text & ".csv"
            Nentyou_Path = Kyuyo_FullPass & "\" & Nentyou_File

            'パスがあるならCSVファイルを取得
            If File.Exists(Nentyou_Path) Then
                Try
                    'TMPへコピー
                    Cmd.Connection = OldbConnection
                    ' The year-end file is read again for every employee. The whole file is kept,
                    ' and p_DataJyunbi picks out this employee's row.
                    Call Library.TempCreate.csvRead(Nentyou_Path, Kyuyo_FullPass)

                    ' There is no WHERE clause here: every row, ordered by 社員コード.
                    Cmd.CommandText = "SELECT * " & "from TEMP.csv " & _
                    "ORDER BY 社員コード"
                    Cmd.Parameters.Clear()

                    Dim da As New OleDb.OleDbDataAdapter(Cmd.CommandText, OldbConnection)
                    Dim ds1 As New DataSet("Nentyou_table")

                    da.SelectCommand = Cmd

                    ds1.Clear()
                    da.Fill(ds1, "Nentyou_table")
                    Nentyou_table = ds1.Tables("Nentyou_table")
                    ' 0 tells p_DataJyunbi to replace the summed income tax with the year-end
                    ' figure.
                    Nentyo_ari = 0
                    Cmd.Dispose()
                    adapter.Dispose()

                Catch ex As Exception
                    ' A year-end file that cannot be read ends the run (ERR0019 in fc_Mainsyori),
                    ' so no slip prints without its year-end tax.
                    Throw
                Finally
                    'Temp削除 
                    TempDelete()
                End Try

            Else
                ' 1 tells p_DataJyunbi to keep the summed income tax. Nentyou_table keeps whatever
                ' the last successful read left in it.
                Nentyo_ari = 1

            End If

        End If

        Return True
    End Function

    ''' <summary>
    ''' Runs the per-employee chain for every selected list entry and leaves all resulting rows in
    ''' Work_Table. It returns True only when at least one row was added and the progress dialog was
    ''' not cancelled. Failures after the loop has started call p_Hensu_Shokika, so the next attempt
    ''' builds a new table.
    ''' </summary>
    Private Function fc_Mainsyori() As Boolean

        Dim frm As New ProgressDialog
        Dim i As Integer
        Dim listindex As Integer


        Dim Shain_SelectItems As ListBox.SelectedObjectCollection = lstShain.SelectedItems
        ' With nothing selected the loop never runs, and the WorkTableCount check at the end
        ' reports ERR0014.
        ListKensu = lstShain.SelectedItems.Count

        ' Stops early with ERR0014 when the company folder holds no K_ or S_ file for the year at
        ' all.
        If fc_FileSonzaiCheck() = False Then
            Call showMessage("ERR0014", Me.Text)
            Return False
        End If

        Try
            frm.Message = "印刷データを作成中です。"
            frm.Title = Me.Text

            frm.MinimumValue = 0
            ' The progress maximum is the number of selected employees.
            frm.MaximumValue = ListKensu

            frm.Show(Nothing)

            Thread.Sleep(300)

            For listindex = 0 To ListKensu - 1

                ' The list entry is code, three spaces, then name, so the first four characters
                ' are taken as the employee code.
                strShainCD = Shain_SelectItems(listindex)
                strShainCD = strShainCD.Substring(0, 4)

                ' On False, only the missing-file count is reset; no row is added for this
                ' employee.
                If fc_Get_Kyuyo_shouyo(strShainCD) = False Then
                    KyuyoData_nothingCount = 0
                Else
                    ' An employee with no salary or bonus row in the year gets no work row, but the
                    ' arrays and counters are still cleared for the next one.
                    If Kyuyo_Data_Count = 0 And Syouyo_DataCount = 0 Then
                        Kyuyo_Data_Count = 0
                        Syouyo_DataCount = 0
                        KyuyoData_nothingCount = 0
                        For i = 0 To 11
                            Kyuyo_table(i) = Nothing
                            Syouyo_table(i) = Nothing
                        Next

                    Else

                        p_DataJyunbi()

                        ' fc_CreateWorkTable returns Work_Table itself once a table exists, so
                        ' this assignment keeps the same object.
                        Work_Table = fc_CreateWorkTable()
                        ' fc_CreateWorkTable has shown ERR0019 and returned Nothing.
                        If Work_Table Is Nothing Then
                            Call p_Hensu_Shokika()
                            Return False
                        End If

                        ' Counts, slots and totals are cleared before the next employee, because
                        ' fc_Get_Kyuyo_shouyo and p_DataJyunbi add onto whatever is left.
                        Kyuyo_Data_Count = 0
                        Syouyo_DataCount = 0

                        KyuyoData_nothingCount = 0

                        For i = 0 To 11
                            Kyuyo_table(i) = Nothing
                            Syouyo_table(i) = Nothing
                        Next

                        WorkTableCount = WorkTableCount + 1

                        ShiharaiKin = 0
                        Syotokuzei = 0
                        ShakaiHoken = 0

                        ' Progress advances only for employees that produced a row, so the bar can
                        ' stop short of its maximum.
                        frm.Value += 1

                    End If
                End If

            Next

            ' Cancel is checked once, after every employee has been processed. p_Hensu_Shokika
            ' then resets UpdateFlg so that the rows built so far are replaced by the next run.
            If frm.Canceled = True Then
                Call p_Hensu_Shokika()
                Return False
            End If
        Catch ex As System.Exception

            ' Exceptions from fc_Get_Kyuyo_shouyo, including a rethrown year-end read error, and
            ' from p_DataJyunbi all end here.
            Call showMessage("ERR0019", Me.Text)
            Call p_Hensu_Shokika()
            Return False

        Finally
            Thread.Sleep(300)
            frm.Close(500)

        End Try

        ' Every selected employee may have been skipped for lack of data, leaving nothing to
        ' print.
        If WorkTableCount = 0 Then
            Call showMessage("ERR0014", Me.Text)
            Call p_Hensu_Shokika()
            Return False
        End If

        ' The per-employee connection opened in fc_Get_Kyuyo_shouyo is released once the run
        ' succeeds.
        OldbConnection.Dispose()

        Return True

    End Function
    ''' <summary>
    ''' Zeroes the per-row scratch values only. The running totals ShiharaiKin, ShakaiHoken and
    ''' Syotokuzei are left alone.
    ''' </summary>
    Private Sub p_Workhensu_Init()

        SouShikyugaku = 0
        Tuukin = 0
        Kenkohoken = 0
        KouseiNenkin = 0
        Koyouhoken = 0

    End Sub

    ''' <summary>
    ''' Sums one employee's salary and bonus rows into ShiharaiKin, ShakaiHoken and Syotokuzei. It
    ''' calls p_KojinJyouhou once, when either kind of data exists, and then applies the year-end
    ''' tax override.
    ''' </summary>
    Private Sub p_DataJyunbi()

        Dim gengouYYMM As String
        Dim cnt As Integer

        Dim Date_str As String = txtSyoriNendo.Text
        Dim Date_Now As Date = CDate(Date_str & "/01/01")


        Dim Seireki As String
        Dim SyoriNendo_str As String

        Dim kyuyo_i As Integer
        Dim syouyo As Integer

        Dim j, k, l, taishoku_i, ShainCD_i As Integer

        Dim Shain, gengouStr As String

        '和暦変換
        gengouYYMM = fncJpnFormat(Date_Now)

        SyoriNendo = gengouYYMM.Substring(0, 5)

        If Kyuyo_Data_Count = 0 Then

        Else

            Call p_KojinJyouhou()

            ' Only the first Kyuyo_Data_Count slots are read: the packed slots filled by
            ' fc_Get_Kyuyo_shouyo.
            For kyuyo_i = 0 To Kyuyo_Data_Count - 1
                For j = 0 To Kyuyo_table(kyuyo_i).Rows.Count - 1

                    p_Workhensu_Init()

                    Shain = CStr(Kyuyo_table(kyuyo_i).Rows(j)("社員コード"))

                    ' Cell values convert implicitly to Long. A DBNull in any of these columns
                    ' throws, and fc_Mainsyori reports it as ERR0019.
                    SouShikyugaku = Kyuyo_table(kyuyo_i).Rows(j)("総支給額")
                    Tuukin = Kyuyo_table(kyuyo_i).Rows(j)("通勤手当")
                    Kenkohoken = Kyuyo_table(kyuyo_i).Rows(j)("健康保険")
                    KouseiNenkin = Kyuyo_table(kyuyo_i).Rows(j)("厚生年金")
                    Koyouhoken = Kyuyo_table(kyuyo_i).Rows(j)("雇用保険")
                    ' Social insurance adds health, pension and employment insurance for every
                    ' row. Pay counts 総支給額 less 通勤手当: a month with 300000 gross and 10000
                    ' commuting adds 290000 to ShiharaiKin.
                    ShakaiHoken = Kenkohoken + KouseiNenkin + Koyouhoken + ShakaiHoken

                    Syotokuzei = Kyuyo_table(kyuyo_i).Rows(j)("所得税") + Syotokuzei
                    ShiharaiKin = ShiharaiKin + SouShikyugaku - Tuukin

                Next
            Next

        End If

        If Syouyo_DataCount = 0 Then
        Else
            ' p_KojinJyouhou is called here only for an employee with bonus rows but no salary
            ' rows, so it runs once per employee.
            If Kyuyo_Data_Count = 0 Then
                Call p_KojinJyouhou()
            End If
            For syouyo = 0 To Syouyo_DataCount - 1
                For k = 0 To Syouyo_table(syouyo).Rows.Count - 1

                    p_Workhensu_Init()

                    ' Bonus rows are totalled with the same formulas as salary rows, into the same
                    ' running totals.
                    Tuukin = Syouyo_table(syouyo).Rows(k)("通勤手当")
                    SouShikyugaku = Syouyo_table(syouyo).Rows(k)("総支給額")
                    Kenkohoken = Syouyo_table(syouyo).Rows(k)("健康保険")
                    KouseiNenkin = Syouyo_table(syouyo).Rows(k)("厚生年金")
                    Koyouhoken = Syouyo_table(syouyo).Rows(k)("雇用保険")
                    ShakaiHoken = Kenkohoken + KouseiNenkin + Koyouhoken + ShakaiHoken

                    Syotokuzei = Syouyo_table(syouyo).Rows(k)("所得税") + Syotokuzei
                    ShiharaiKin = ShiharaiKin + SouShikyugaku - Tuukin

                Next

            Next

        End If

        ' Skipped when the year-end file was missing. When the option is off and the table was
        ' never loaded, the loop finds no rows.
        If Nentyo_ari = 0 Then
            For taishoku_i = 0 To Nentyou_table.Rows.Count - 1
                If ShainCD = Nentyou_table.Rows(taishoku_i)("社員コード") Then
                    ' The year-end 年税額 replaces the summed monthly and bonus income tax rather
                    ' than adding to it, and if several rows carry the same code, the last one
                    ' wins. It matches on ShainCD, which p_KojinJyouhou sets earlier.
                    Syotokuzei = Nentyou_table.Rows(taishoku_i)("年税額")
                End If
            Next
        End If


    End Sub


    ''' <summary>
    ''' Copies the company address, phone and name from row 0 of Jigyosho_Table. It then copies
    ''' name, furigana, address, birth and retirement details from the first employee row whose
    ''' 社員コード equals strShainCD. DBNull text columns become empty strings.
    ''' </summary>
    Private Sub p_KojinJyouhou()

        Dim bunriStr, gengouStr As String
        Dim datestr As Date
        Dim adStr As String
        Dim ad2Str As String
        Dim Telstr As String


        Dim gengouStr1 As String
        Dim datestr1 As Date
        Dim year, month, day As String
        Dim i As Integer

        Dim work_Rec_Kojin_YY, work_Rec_Kojin_MM, work_Rec_Kojin_DD As String
        Dim work_Rec_Taishoku_YY, work_Rec_Taishoku_MM, work_Rec_Taishoku_DD As String
        Dim bunriStr1, bunriStr2, bunriStr3 As String

        If Microsoft.VisualBasic.IsDBNull(Jigyosho_Table.Rows(0)("住所1")) = False Then
            adStr = CStr(Jigyosho_Table.Rows(0)("住所1"))
        Else
            adStr = ""
        End If

        If Microsoft.VisualBasic.IsDBNull(Jigyosho_Table.Rows(0)("住所2")) = False Then
            ad2Str = CStr(Jigyosho_Table.Rows(0)("住所2"))
        Else
            ad2Str = ""
        End If

        ' The two company address parts are joined with no separator between them.
        Kaisha_address = adStr & ad2Str

        If Microsoft.VisualBasic.IsDBNull(Jigyosho_Table.Rows(0)("電話番号")) = False Then
            Telstr = CStr(Jigyosho_Table.Rows(0)("電話番号"))
        Else
            Telstr = ""
        End If
        KaishaNM = strCompanyName
        KaishaTel = Telstr


        For i = 0 To Jyugyoin_Table.Rows.Count() - 1

            ' The cell is compared with the code as text. When no row matches, none of the
            ' employee fields are assigned in this call.
            If strShainCD = Jyugyoin_Table.Rows(i)("社員コード") Then
                ShainCD = strShainCD

                If Microsoft.VisualBasic.IsDBNull(Jyugyoin_Table.Rows(i)("氏名")) = False Then
                    ShainNM = CStr(Jyugyoin_Table.Rows(i)("氏名"))
                Else
                    ShainNM = ""
                End If

                If Microsoft.VisualBasic.IsDBNull(Jyugyoin_Table.Rows(i)("フリガナ")) = False Then
                    Furigana = CStr(Jyugyoin_Table.Rows(i)("フリガナ"))
                Else
                    Furigana = ""
                End If

                ' The type is a fixed label covering both salary and bonus.
                Shubetu = "給与・賞与"

                If Microsoft.VisualBasic.IsDBNull(Jyugyoin_Table.Rows(i)("住所1")) = False Then
                    Kojin_address = CStr(Jyugyoin_Table.Rows(i)("住所1"))
                Else
                    Kojin_address = ""
                End If

                If Microsoft.VisualBasic.IsDBNull(Jyugyoin_Table.Rows(i)("住所2")) = False Then
                    Kojin_address2 = CStr(Jyugyoin_Table.Rows(i)("住所2"))
                Else
                    Kojin_address2 = ""
                End If

                If Microsoft.VisualBasic.IsDBNull(Jyugyoin_Table.Rows(i)("生年月日")) = True Then
                    Sei_YY = 0
                    Sei_MM = 0
                    Sei_DD = 0
                    Meiji = ""
                    Taisho = ""
                    Syouwa = ""
                    Heisei = ""
                Else
                    '生年月日
                    bunriStr1 = CStr(Jyugyoin_Table.Rows(i)("生年月日"))
                    ' 生年月日 is read as yyyyMMdd: "19850412" becomes "1985/04/12", which converts
                    ' implicitly to a Date before the era conversion. A value shorter than eight
                    ' characters throws.
                    datestr1 = bunriStr1.Substring(0, 4) & "/" & bunriStr1.Substring(4, 2) & "/" & bunriStr1.Substring(6, 2)
                    gengouStr1 = fncJpnFormat(datestr1)
                    ' The first two characters of fncJpnFormat's result are matched against four
                    ' era names. Any other name leaves all four markers unchanged.
                    Dim gengou As String = gengouStr1.Substring(0, 2)
                    If gengou = "明治" Then
                        Meiji = "*"
                        Taisho = ""
                        Syouwa = ""
                        Heisei = ""
                    ElseIf gengou = "大正" Then
                        Taisho = "*"
                        Meiji = ""
                        Syouwa = ""
                        Heisei = ""
                    ElseIf gengou = "昭和" Then
                        Syouwa = "*"
                        Meiji = ""
                        Taisho = ""
                        Heisei = ""
                    ElseIf gengou = "平成" Then
                        Heisei = "*"
                        Meiji = ""
                        Taisho = ""
                        Syouwa = ""
                    End If

                    ' The era year, month and day are taken from positions 2-3, 5-6 and 8-9 of the
                    ' same formatted string.
                    Sei_YY = CInt(gengouStr1.Substring(2, 2))
                    Sei_MM = CInt(gengouStr1.Substring(5, 2))
                    Sei_DD = CInt(gengouStr1.Substring(8, 2))

                End If

                ' Without a retirement date, the marker is empty and the parts are 0, which become
                ' DBNull in the work row.
                If Microsoft.VisualBasic.IsDBNull(Jyugyoin_Table.Rows(i)("退職年月日")) = True Then
                    Taishoku = ""

                    Tai_YY = CInt("0")
                    Tai_MM = CInt("0")
                    Tai_DD = CInt("0")


                Else

                    '退職年月日
                    bunriStr = CStr(Jyugyoin_Table.Rows(i)("退職年月日"))
                    ' 退職年月日 uses the same yyyyMMdd layout and the same positions as the birth
                    ' date. The string parts convert implicitly to Integer.
                    datestr = bunriStr.Substring(0, 4) & "/" & bunriStr.Substring(4, 2) & "/" & bunriStr.Substring(6, 2)
                    gengouStr = fncJpnFormat(datestr)
                    Taishoku = "*"

                    Tai_YY = gengouStr.Substring(2, 2)
                    Tai_MM = gengouStr.Substring(5, 2)
                    Tai_DD = gengouStr.Substring(8, 2)


                End If
                ' Only the first matching employee row is used.
                Exit For

            End If

        Next

    End Sub

    ''' <summary>
    ''' Builds one report row from the form fields for the current employee. The bonus block runs
    ''' only when Kyuyo_Data_Count is 0, so each call from fc_Mainsyori, which only calls it when
    ''' one of the counts is non-zero, adds exactly one row. Any exception shows ERR0019 and returns
    ''' Nothing.
    ''' </summary>
    Private Function fc_CreateWorkTable() As DataTable

        Try
            Dim dt As DataTable
            Dim reckin As DataRow

            ' With UpdateFlg at 0, the table and its columns are created for the first employee
            ' with data. Later employees are appended to Work_Table, so all selected employees end
            ' up in one table with one row each. p_Hensu_Shokika sets the flag back to 0 after
            ' printing, preview, a cancel or a failed run.
            If UpdateFlg = 0 Then

                ' Work_Table's column set is defined only here. A new column must be added here
                ' and also filled in all four row blocks below.
                dt = New DataTable

                dt.Columns.Add("Shimei", GetType(String))
                dt.Columns.Add("Kojinaddress", GetType(String))
                dt.Columns.Add("Kojinaddress2", GetType(String))
                dt.Columns.Add("ShainCD", GetType(String))
                dt.Columns.Add("Furigana", GetType(String))
                dt.Columns.Add("Shubetsu", GetType(String))
                dt.Columns.Add("Shikyugaku", GetType(Long))
                dt.Columns.Add("Gensentyoushuu", GetType(Long))
                dt.Columns.Add("ShakaihokenKei", GetType(Long))
                dt.Columns.Add("Haigu_ari", GetType(String))
                dt.Columns.Add("Haigu_Nasi", GetType(String))
                dt.Columns.Add("Taishoku", GetType(String))
                dt.Columns.Add("Tai_YY", GetType(Integer))
                dt.Columns.Add("Tai_MM", GetType(Integer))
                dt.Columns.Add("Tai_DD", GetType(Integer))
                dt.Columns.Add("Meiji", GetType(String))
                dt.Columns.Add("Taishou", GetType(String))
                dt.Columns.Add("Syouwa", GetType(String))
                dt.Columns.Add("Heisei", GetType(String))
                dt.Columns.Add("Birth_YY", GetType(Integer))
                dt.Columns.Add("Birth_MM", GetType(Integer))
                dt.Columns.Add("Birth_DD", GetType(Integer))
                dt.Columns.Add("KaishaNM", GetType(String))
                dt.Columns.Add("Kaisha_address", GetType(String))
                dt.Columns.Add("KaishaTel", GetType(String))

                If Kyuyo_Data_Count <> 0 Then

                    reckin = dt.NewRow()

                    reckin("Shimei") = ShainNM
                    reckin("Taishoku") = Taishoku
                    ' The code uses "KojinAddress" while the column is "Kojinaddress". DataRow
                    ' falls back to a case-insensitive name match, so the value reaches that
                    ' column.
                    reckin("KojinAddress") = Kojin_address
                    reckin("Kojinaddress2") = Kojin_address2
                    reckin("ShainCD") = ShainCD
                    reckin("Furigana") = Furigana
                    reckin("Shubetsu") = Shubetu
                    reckin("Haigu_ari") = HaiguuAri
                    reckin("Haigu_Nasi") = HaiguuNasi

                    reckin("Meiji") = Meiji
                    reckin("Taishou") = Taisho
                    reckin("Syouwa") = Syouwa
                    reckin("Heisei") = Heisei

                    ' Zero stands for "no value" and is stored as DBNull, so the report field is
                    ' empty rather than 0.
                    If Sei_YY <> 0 Then
                        reckin("Birth_YY") = Sei_YY
                    Else
                        reckin("Birth_YY") = DBNull.Value
                    End If
                    If Sei_MM <> 0 Then
                        reckin("Birth_MM") = Sei_MM
                    Else
                        reckin("Birth_MM") = DBNull.Value
                    End If

                    If Sei_DD <> 0 Then
                        reckin("Birth_DD") = Sei_DD
                    Else
                        reckin("Birth_DD") = DBNull.Value
                    End If

                    reckin("KaishaNM") = KaishaNM

                    reckin("Kaisha_address") = Kaisha_address
                    ' The "(Tel) " prefix is added even when the phone number is empty.
                    reckin("KaishaTel") = "(Tel) " & KaishaTel

                    ' Money totals of 0 are also stored as DBNull. With the year-end override, a
                    ' 年税額 of 0 likewise leaves the tax field empty.
                    If ShakaiHoken <> 0 Then
                        reckin("ShakaihokenKei") = ShakaiHoken
                    Else
                        reckin("ShakaihokenKei") = DBNull.Value
                    End If

                    If ShiharaiKin <> 0 Then
                        reckin("Shikyugaku") = ShiharaiKin
                    Else
                        reckin("Shikyugaku") = DBNull.Value
                    End If

                    If Syotokuzei <> 0 Then
                        reckin("Gensentyoushuu") = Syotokuzei
                    Else
                        reckin("Gensentyoushuu") = DBNull.Value
                    End If
                    If Tai_YY <> 0 Then
                        reckin("Tai_YY") = Tai_YY
                    Else
                        reckin("Tai_YY") = DBNull.Value
                    End If

                    If Tai_MM <> 0 Then
                        reckin("Tai_MM") = Tai_MM
                    Else
                        reckin("Tai_MM") = DBNull.Value
                    End If

                    If Tai_DD <> 0 Then
                        reckin("Tai_DD") = Tai_DD
                    Else
                        reckin("Tai_DD") = DBNull.Value
                    End If

                    dt.Rows.Add(reckin)
                End If

                If Syouyo_DataCount <> 0 Then
                    ' A bonus-only employee gets the same row layout, with totals that come from
                    ' bonus rows alone.
                    If Kyuyo_Data_Count = 0 Then
                        reckin = dt.NewRow()

                        reckin("Shimei") = ShainNM
                        reckin("Taishoku") = Taishoku
                        reckin("KojinAddress") = Kojin_address
                        reckin("Kojinaddress2") = Kojin_address2
                        reckin("ShainCD") = ShainCD
                        reckin("Furigana") = Furigana
                        reckin("Shubetsu") = Shubetu
                        reckin("Haigu_ari") = HaiguuAri
                        reckin("Haigu_Nasi") = HaiguuNasi

                        reckin("Meiji") = Meiji
                        reckin("Taishou") = Taisho
                        reckin("Syouwa") = Syouwa
                        reckin("Heisei") = Heisei

                        If Sei_YY <> 0 Then
                            reckin("Birth_YY") = Sei_YY
                        Else
                            reckin("Birth_YY") = DBNull.Value
                        End If
                        If Sei_MM <> 0 Then
                            reckin("Birth_MM") = Sei_MM
                        Else
                            reckin("Birth_MM") = DBNull.Value
                        End If

                        If Sei_DD <> 0 Then
                            reckin("Birth_DD") = Sei_DD
                        Else
                            reckin("Birth_DD") = DBNull.Value
                        End If

                        reckin("KaishaNM") = KaishaNM

                        reckin("Kaisha_address") = Kaisha_address
                        reckin("KaishaTel") = "(Tel) " & KaishaTel

                        If ShakaiHoken <> 0 Then
                            reckin("ShakaihokenKei") = ShakaiHoken
                        Else
                            reckin("ShakaihokenKei") = DBNull.Value
                        End If

                        If ShiharaiKin <> 0 Then
                            reckin("Shikyugaku") = ShiharaiKin
                        Else
                            reckin("Shikyugaku") = DBNull.Value
                        End If

                        If Syotokuzei <> 0 Then
                            reckin("Gensentyoushuu") = Syotokuzei
                        Else
                            reckin("Gensentyoushuu") = DBNull.Value
                        End If
                        If Tai_YY <> 0 Then
                            reckin("Tai_YY") = Tai_YY
                        Else
                            reckin("Tai_YY") = DBNull.Value
                        End If

                        If Tai_MM <> 0 Then
                            reckin("Tai_MM") = Tai_MM
                        Else
                            reckin("Tai_MM") = DBNull.Value
                        End If

                        If Tai_DD <> 0 Then
                            reckin("Tai_DD") = Tai_DD
                        Else
                            reckin("Tai_DD") = DBNull.Value
                        End If

                        dt.Rows.Add(reckin)
                    End If

                End If

                ' Marks the new rows as unchanged before the table is handed back.
                dt.AcceptChanges()

                ' Later employees in the same run take the append branch below.
                UpdateFlg = 1
                Return dt

            Else
                ' The append branch follows the same per-column rules as the creation branch
                ' above.
                If Kyuyo_Data_Count <> 0 Then
                    reckin = Work_Table.NewRow()

                    reckin("Shimei") = ShainNM
                    reckin("Taishoku") = Taishoku
                    reckin("KojinAddress") = Kojin_address
                    reckin("Kojinaddress2") = Kojin_address2
                    reckin("ShainCD") = ShainCD
                    reckin("Furigana") = Furigana
                    reckin("Shubetsu") = Shubetu
                    reckin("Haigu_ari") = HaiguuAri
                    reckin("Haigu_Nasi") = HaiguuNasi

                    reckin("Meiji") = Meiji
                    reckin("Taishou") = Taisho
                    reckin("Syouwa") = Syouwa
                    reckin("Heisei") = Heisei

                    If Sei_YY <> 0 Then
                        reckin("Birth_YY") = Sei_YY
                    Else
                        reckin("Birth_YY") = DBNull.Value
                    End If
                    If Sei_MM <> 0 Then
                        reckin("Birth_MM") = Sei_MM
                    Else
                        reckin("Birth_MM") = DBNull.Value
                    End If

                    If Sei_DD <> 0 Then
                        reckin("Birth_DD") = Sei_DD
                    Else
                        reckin("Birth_DD") = DBNull.Value
                    End If

                    reckin("KaishaNM") = KaishaNM

                    reckin("Kaisha_address") = Kaisha_address
                    reckin("KaishaTel") = "(Tel) " & KaishaTel

                    If ShakaiHoken <> 0 Then
                        reckin("ShakaihokenKei") = ShakaiHoken
                    Else
                        reckin("ShakaihokenKei") = DBNull.Value
                    End If

                    If ShiharaiKin <> 0 Then
                        reckin("Shikyugaku") = ShiharaiKin
                    Else
                        reckin("Shikyugaku") = DBNull.Value
                    End If

                    If Syotokuzei <> 0 Then
                        reckin("Gensentyoushuu") = Syotokuzei
                    Else
                        reckin("Gensentyoushuu") = DBNull.Value
                    End If

                    If Tai_YY <> 0 Then
                        reckin("Tai_YY") = Tai_YY
                    Else
                        reckin("Tai_YY") = DBNull.Value
                    End If

                    If Tai_MM <> 0 Then
                        reckin("Tai_MM") = Tai_MM
                    Else
                        reckin("Tai_MM") = DBNull.Value
                    End If

                    If Tai_DD <> 0 Then
                        reckin("Tai_DD") = Tai_DD
                    Else
                        reckin("Tai_DD") = DBNull.Value
                    End If

                    Work_Table.Rows.Add(reckin)

                End If

                If Syouyo_DataCount <> 0 Then
                    If Kyuyo_Data_Count = 0 Then
                        reckin = Work_Table.NewRow()

                        reckin("Shimei") = ShainNM
                        reckin("Taishoku") = Taishoku
                        reckin("KojinAddress") = Kojin_address
                        reckin("Kojinaddress2") = Kojin_address2
                        reckin("ShainCD") = ShainCD
                        reckin("Furigana") = Furigana
                        reckin("Shubetsu") = Shubetu
                        reckin("Haigu_ari") = HaiguuAri
                        reckin("Haigu_Nasi") = HaiguuNasi

                        reckin("Meiji") = Meiji
                        reckin("Taishou") = Taisho
                        reckin("Syouwa") = Syouwa
                        reckin("Heisei") = Heisei

                        If Sei_YY <> 0 Then
                            reckin("Birth_YY") = Sei_YY
                        Else
                            reckin("Birth_YY") = DBNull.Value
                        End If
                        If Sei_MM <> 0 Then
                            reckin("Birth_MM") = Sei_MM
                        Else
                            reckin("Birth_MM") = DBNull.Value
                        End If

                        If Sei_DD <> 0 Then
                            reckin("Birth_DD") = Sei_DD
                        Else
                            reckin("Birth_DD") = DBNull.Value
                        End If

                        reckin("KaishaNM") = KaishaNM

                        reckin("Kaisha_address") = Kaisha_address
                        reckin("KaishaTel") = "(Tel) " & KaishaTel

                        If ShakaiHoken <> 0 Then
                            reckin("ShakaihokenKei") = ShakaiHoken
                        Else
                            reckin("ShakaihokenKei") = DBNull.Value
                        End If

                        If ShiharaiKin <> 0 Then
                            reckin("Shikyugaku") = ShiharaiKin
                        Else
                            reckin("Shikyugaku") = DBNull.Value
                        End If

                        If Syotokuzei <> 0 Then
                            reckin("Gensentyoushuu") = Syotokuzei
                        Else
                            reckin("Gensentyoushuu") = DBNull.Value
                        End If

                        If Tai_YY <> 0 Then
                            reckin("Tai_YY") = Tai_YY
                        Else
                            reckin("Tai_YY") = DBNull.Value
                        End If

                        If Tai_MM <> 0 Then
                            reckin("Tai_MM") = Tai_MM
                        Else
                            reckin("Tai_MM") = DBNull.Value
                        End If

                        If Tai_DD <> 0 Then
                            reckin("Tai_DD") = Tai_DD
                        Else
                            reckin("Tai_DD") = DBNull.Value
                        End If

                        Work_Table.Rows.Add(reckin)
                    End If

                End If
                Work_Table.AcceptChanges()
                ' Returns the same Work_Table object that fc_Mainsyori assigns back to itself.
                Return Work_Table
            End If

        Catch ex As System.Exception

            Call showMessage("ERR0019", Me.Text)
            Return Nothing

        End Try

    End Function

    ''' <summary>
    ''' Sends Work_Table to the report and prints it, then releases the table and resets the run
    ''' state.
    ''' </summary>
    Private Sub p_Print()

        Dim rptGensen As New rep_GensenChosyuHyo


        rptGensen.SetDataSource(Work_Table)

        ' PrintToPrinter(1, False, 0, 0) prints one uncollated copy of all pages to the report's
        ' printer.
        rptGensen.PrintToPrinter(1, False, 0, 0)
        rptGensen.Dispose()

        ' Work_Table is emptied and released here. p_Hensu_Shokika then resets UpdateFlg so the
        ' next run creates a new table.
        Work_Table.Clear()
        Work_Table = Nothing

        txtSyoriNendo.Select()
        Call p_Hensu_Shokika()

    End Sub
    ''' <summary>
    ''' Hands the report and Work_Table to frm_Preview.PREVIEW. As soon as PREVIEW returns, the
    ''' table is cleared and released, and the run state is reset as in p_Print.
    ''' </summary>
    Private Sub p_Preview()

        Dim rptGensen As New rep_GensenChosyuHyo
        Dim wFrmPreview As New frm_Preview

        wFrmPreview.PREVIEW(Me, rptGensen, Work_Table)


        Work_Table.Clear()
        Work_Table = Nothing
        txtSyoriNendo.Select()
        Call p_Hensu_Shokika()


    End Sub

End Class
