' Starts the program by allowing one running instance, reading the data folder, the company file
' name and a flag string from configuration, and picking the first form. When the company CSV is
' missing, it is created with only the header row and the menu opens. Otherwise the folder is
' opened as an OLE DB text database and the company rows are loaded, sorted by code. The module
' fields Jigyosho_table, JigyoshoCount and OldbConnection carry state between Main and
' fc_GetJigyosho, and fc_GetJigyosho disposes the connection that p_Connection opened.
Option Strict On
Option Explicit On

Imports Library.CommonLibrary
Imports Library.Common
Imports System.Data.OleDb
Imports System.IO


Module mdl_Kyuyo


    ''' <summary>
    ''' Holds the rows loaded by fc_GetJigyosho, or Nothing when that load fails.
    ''' </summary>
    Public Jigyosho_table As New DataTable()      '//事業所テーブル

    Public OldbConnection As New OleDbConnection()              'コネクションオブジェクト
    Public OldbTransaction As OleDbTransaction

    ''' <summary>
    ''' Written as the only line when the company file is created.
    ''' </summary>
    Public CSV_DATA_TEMP As String = "事業所コード, 整理番号, 郵便番号, 住所1, 住所2, 事業所名, 事業所略称, 代表者氏名, 電話番号, 銀行名, 支店名, 預金種別, 口座番号, 口座名義, 給与厚生年金料率, 賞与厚生年金料率,給与健康保険料率,賞与健康保険料率, 給与介護保険料率, 賞与介護保険料率, 雇用保険料率, 給与支給項目1, 給与支給項目2, 給与支給項目3,給与支給項目4,給与支給項目5, 給与控除項目1, 給与控除項目2, 賞与支給項目1, 賞与支給項目2, 賞与支給項目3,賞与支給項目4,賞与支給項目5, 賞与控除項目1, 賞与控除項目2, 賞与控除項目3, 処理年月,パスワード"


    ''' <summary>
    ''' These module-level values are read from configuration once, when the module's fields are
    ''' initialized, before Main runs its checks.
    ''' </summary>
    Dim Foldar_Pass As String = Library.xmlEdit.ReadConfig("Data_Path")             '//フォルダパス
    Dim Company_FileName As String = Library.xmlEdit.ReadConfig("Company_FileName") '//会社情報格納ファイル名
    Dim SysInf As String = Library.xmlEdit.ReadConfig("SysInf")                     '//チェック情報

    ''' <summary>
    ''' Joined with no separator added; this is the path tested for existence and passed to csvRead.
    ''' </summary>
    Dim fullpass As String = Foldar_Pass & Company_FileName                 '//フルパス保持

    ''' <summary>
    ''' Set only when fc_GetJigyosho succeeds, so it stays 0 after a failed load and sends the
    ''' JigyoshoFG = 1 path to the menu.
    ''' </summary>
    Dim JigyoshoCount As Integer = 0
    Dim NullHantei As Boolean

    <STAThread()>
    Public Sub Main()
        ' WaitOne(0) returns at once, so a second launch that cannot take the named mutex exits
        ' silently.
        Using m As New System.Threading.Mutex(False, "Kyuyo")
            If m.WaitOne(0, False) = False Then
                Return
            End If

            ' Any empty configuration value ends the program with no message.
            If Foldar_Pass = "" Or Company_FileName = "" Or SysInf = "" Then
                Return
            End If

            ' SysInf needs digits at positions 0, 1, 2, 3 and 9, so it must be at least ten
            ' characters long; otherwise Substring or the Integer conversion throws.
            Dim JigyoshoFG As Integer = CType(SysInf.Substring(0, 1), Integer)
            Dim NentyoFG As Integer = CType(SysInf.Substring(1, 1), Integer)
            Dim SyukeiFG As Integer = CType(SysInf.Substring(2, 1), Integer)
            Dim LinkFG As Integer = CType(SysInf.Substring(3, 1), Integer)
            Dim SampleFG As Integer = CType(SysInf.Substring(9, 1), Integer)

            Library.Common.IntSyukeiOption = SyukeiFG
            Library.Common.IntLinkOption = LinkFG
            Library.Common.IntNentyouOption = NentyoFG
            Library.Common.IntSampleOption = SampleFG

            'フォルダが存在しない場合はフォルダの作成
            If System.IO.Directory.Exists(Foldar_Pass) Then
            Else
                System.IO.Directory.CreateDirectory(Foldar_Pass)
            End If
            'ファイルが存在しない場合は新規作成
            If System.IO.File.Exists(fullpass) = False Then
                ' A new file gets only the header, so the menu opens and Main returns without a
                ' connection; a write failure is reported, but the menu still opens.
                Dim data As String = CSV_DATA_TEMP
                '//データの書き込み

                Try

                    Dim csvcont As New Library.CsvControl(Foldar_Pass & "\" & Company_FileName)
                    csvcont.Write(data)

                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try

                '2014.05.30ADD
                System.Windows.Forms.Application.EnableVisualStyles()
                System.Windows.Forms.Application.SetCompatibleTextRenderingDefault(False)
                System.Windows.Forms.Application.Run(New frm_Menu)
                '2014.05.30ADD
                Exit Sub
            End If

            ' The folder, not the file, is the data source, since the Jet text driver treats a
            ' folder as the database and its files as tables.
            Call p_Connection(Foldar_Pass)  '//コネクション接続

            Jigyosho_table = fc_GetJigyosho()

            ' With JigyoshoFG = 1, several companies open the selection form, one company opens
            ' the password form, and none opens the menu. Any other value sends the first row
            ' straight to the password form.
            If JigyoshoFG = 1 Then
                If JigyoshoCount > 1 Then
                    System.Windows.Forms.Application.EnableVisualStyles()
                    System.Windows.Forms.Application.SetCompatibleTextRenderingDefault(False)
                    System.Windows.Forms.Application.Run(New frm_SelectCompany())
                ElseIf JigyoshoCount = 1 Then
                    '件数取得、件数の変数にセットする
                    NullHantei = IsDBNull(Jigyosho_table.Rows(0).Item("事業所名")) '//DB NULLは例外が発生するためIs False
                    ' Casting DBNull to String throws, so a missing name becomes an empty string;
                    ' the code column is cast without this check.
                    If NullHantei = False Then
                        strCompanyName = CType(Jigyosho_table.Rows(0).Item("事業所名"), String)
                    Else
                        strCompanyName = ""

                    End If
                    Library.Common.strCompanyCode = CType(Jigyosho_table.Rows(0).Item("事業所コード"), String)

                    System.Windows.Forms.Application.EnableVisualStyles()
                    System.Windows.Forms.Application.SetCompatibleTextRenderingDefault(False)
                    System.Windows.Forms.Application.Run(New frm_Passward)
                Else
                    '2014.05.30ADD
                    System.Windows.Forms.Application.EnableVisualStyles()
                    System.Windows.Forms.Application.SetCompatibleTextRenderingDefault(False)
                    System.Windows.Forms.Application.Run(New frm_Menu)
                End If
            Else
                ' Tests for Nothing because a failed load returns Nothing, whereas the JigyoshoFG
                ' = 1 branch relies on JigyoshoCount staying 0.
                If Jigyosho_table IsNot Nothing AndAlso Jigyosho_table.Rows.Count > 0 Then
                    '件数取得、件数の変数にセットする
                    NullHantei = IsDBNull(Jigyosho_table.Rows(0).Item("事業所名")) '//DB NULLは例外が発生するためIs False
                    If NullHantei = False Then
                        strCompanyName = CType(Jigyosho_table.Rows(0).Item("事業所名"), String)
                    Else
                        strCompanyName = ""

                    End If
                    Library.Common.strCompanyCode = CType(Jigyosho_table.Rows(0).Item("事業所コード"), String)

                    System.Windows.Forms.Application.EnableVisualStyles()
                    System.Windows.Forms.Application.SetCompatibleTextRenderingDefault(False)
                    System.Windows.Forms.Application.Run(New frm_Passward)
                Else
                    '2014.05.30ADD
                    System.Windows.Forms.Application.EnableVisualStyles()
                    System.Windows.Forms.Application.SetCompatibleTextRenderingDefault(False)
                    System.Windows.Forms.Application.Run(New frm_Menu)
                End If

            End If
        End Using

    End Sub

    ''' <summary>
    ''' HDR=Yes makes the first line supply column names. An open failure is only shown and leaves
    ''' the connection closed, so the later Fill fails.
    ''' </summary>
    Private Sub p_Connection(ByRef FullPass As String)  '//DB_データベース同一フォルダ

        Dim strConnection As String = String.Empty
        strConnection = String.Concat(strConnection, "Provider=Microsoft.Jet.OLEDB.4.0;")
        strConnection = String.Concat(strConnection, "Data Source=", FullPass, ";")
        strConnection = String.Concat(strConnection, CStr("Extended Properties=" & Chr(34) & "text;" & "HDR=Yes;" & "FMT=Delimited" & Chr(34)))

        OldbConnection = New OleDbConnection(strConnection)

        Try
            OldbConnection.Open()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Function fc_GetJigyosho() As DataTable

        Try

            'csv->table
            Dim cmd As New OleDbCommand

            ' The query below reads TEMP.csv from the folder, so it depends on what csvRead leaves
            ' there.
            Library.TempCreate.csvRead(fullpass, Foldar_Pass)

            cmd.Connection = OldbConnection
            cmd.CommandText = "SELECT * FROM TEMP.csv ORDER BY 事業所コード "

            Dim oleAdapter As New OleDbDataAdapter(cmd.CommandText, OldbConnection)
            Dim Dset As New DataSet("Jigyosho_Table")

            ' Replaces the adapter's select command with cmd, which has the same text and
            ' connection.
            oleAdapter.SelectCommand = cmd
            oleAdapter.Fill(Dset, "Jigyosho_Table")

            Jigyosho_table = Dset.Tables("Jigyosho_Table")
            ' Disposing the DataSet does not drop the table already taken from it.
            Dset.Dispose()
            '2015.04.20 ADD
            OldbConnection.Dispose()

            JigyoshoCount = Jigyosho_table.Rows.Count

            Return Jigyosho_table

        Catch ex As Exception
            ' Any failure returns Nothing and leaves JigyoshoCount unchanged.
            Return Nothing
        Finally
            ' Runs on success and failure alike: the shared connection is disposed and TempDelete
            ' runs, so OldbConnection cannot be reused after this call.
            OldbConnection.Dispose()
            Library.TempCreate.TempDelete()
        End Try
    End Function

End Module
