Imports Library.Common
Imports Library.Message

Public Class frm_Passward

    Public OldbConnection As New OleDb.OleDbConnection
    Public OldbTransaction As OleDb.OleDbTransaction
    Public Jigyosho_table As New DataTable
    Private Foldar_Pass As String '路名
    Private Company_FileName As String
    Private SysInf As String
    Private fullpass As String
    Private ALL_Passward As String
    Private Jigyosho_option As Integer
    Private JigyoshoPass As String

    ''' <summary>
    ''' Load reads the configuration, checks it, opens the text connection and loads the office
    ''' table once. Any exception while reading the configuration shows ERR0011 and closes the form
    ''' before the rest runs. This includes a first character of SysInf that is not a digit.
    ''' </summary>
    Private Sub frm_Passward_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
#Region "変数定義"

        Try
            Foldar_Pass = Library.xmlEdit.ReadConfig("Data_Path")
            Company_FileName = Library.xmlEdit.ReadConfig("Company_FileName")
            SysInf = Library.xmlEdit.ReadConfig("SysInf")
            fullpass = Foldar_Pass & Company_FileName
            ALL_Passward = Library.xmlEdit.ReadConfig("ALL_Passward")
            ' Only the first character of SysInf is used. An empty SysInf makes Substring throw,
            ' and the Catch handles it.
            Jigyosho_option = CType(SysInf.Substring(0, 1), Integer)
        Catch ex As Exception
            showMessage("ERR0011", Text)
            Me.Close()
            Exit Sub
        End Try

#End Region

        ' 環境変数チェック
        If Not fc_CheckKankyohensu() Then
            ' Reached when the data path, the master password or SysInf is empty. The form closes
            ' without opening a connection.
            Me.Close()
            Exit Sub
        End If

        'コネクション
        Call p_Connection()

        '事業所テーブル取得
        Jigyosho_table = fc_GetJigyosho()

        txtpassward.Text = ""
        txtpassward.Select()
    End Sub

    Private Sub txtpassward_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtpassward.KeyDown
        ' Masking turns on at the first key press rather than when the form loads.
        txtpassward.PasswordChar = "●"c
        Select Case e.KeyCode

            Case Keys.Enter
                ' Enter does not submit. It moves focus to the confirm button, and the check runs
                ' only from cmd_Fix_Click.
                e.SuppressKeyPress = True
                cmd_Fix.Focus()

            Case Keys.Escape
                ' Escape is swallowed and has no other effect.
                e.SuppressKeyPress = True

        End Select

    End Sub

    ''' <summary>
    ''' The master password is checked first and sets Pass_ALLflg to 1. Otherwise the office
    ''' password for strCompanyCode is checked and sets Pass_ALLflg to 0. On success the entered
    ''' text is stored in Passward, and the form chosen by calledPass opens modally before this form
    ''' closes.
    ''' </summary>
    Private Sub cmd_Fix_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_Fix.Click
        Dim Pass As String = txtpassward.Text

        If Pass = "" Then
            showMessage("ERR0005", Me.Text)
            txtpassward.Focus()
            txtpassward.Select()
            Exit Sub
        End If

        If Pass = ALL_Passward Then '全体パスワード
            Pass_ALLflg = 1
            Passward = Pass
            Select Case calledPass
                Case PASS_CALLED.OTHER
                    frm_Menu.ShowDialog()
                Case PASS_CALLED.TATSUJIN
                    frm_TatsujinLink.ShowDialog()
                Case PASS_CALLED.YAYOI
                    frm_YayoiLink.ShowDialog()
                Case PASS_CALLED.BACKUP
                    frm_Backup.ShowDialog()
            End Select
            Me.Close()
            Exit Sub

        Else '月末用・年末用パスワード
            ' The first row whose office code equals strCompanyCode decides the result. A wrong
            ' password there exits at once without looking at later rows.
            For i As Integer = 0 To Jigyosho_table.Rows.Count - 1 Step 1
                If strCompanyCode = Jigyosho_table.Rows(i)("事業所コード") Then
                    JigyoshoPass = CType(Jigyosho_table.Rows(i)("パスワード"), String)
                    If Pass = JigyoshoPass Then
                        Pass_ALLflg = 0
                        Passward = Pass
                        Select Case calledPass
                            Case PASS_CALLED.OTHER
                                frm_Menu.ShowDialog()
                            Case PASS_CALLED.TATSUJIN
                                frm_TatsujinLink.ShowDialog()
                            Case PASS_CALLED.YAYOI
                                frm_YayoiLink.ShowDialog()
                            Case PASS_CALLED.BACKUP
                                frm_Backup.ShowDialog()
                        End Select
                        Me.Close()
                        Exit Sub
                    Else
                        showMessage("ERR0023", Me.Text)
                        txtpassward.Focus()
                        txtpassward.SelectAll()
                        Exit Sub
                    End If
                End If


            Next
            ' Reached when no row has the company code. This includes the empty table returned
            ' when loading failed.
            showMessage("ERR0023", Me.Text)
            txtpassward.Focus()
            txtpassward.SelectAll()

        End If


        Exit Sub


    End Sub

#Region "ファンクション"


    Private Function fc_CheckKankyohensu() As Boolean

        ' Or evaluates all three tests, and any one empty value fails the check.
        If Foldar_Pass = "" Or ALL_Passward = "" Or SysInf = "" Then
            showMessage("ERR0002", Me.Text)
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' The Jet text provider treats the data folder as a database and each file in it as a table.
    ''' HDR=Yes takes the column names from the first CSV line. A failed Open only shows its
    ''' message, so the later query fails and an empty table is returned.
    ''' </summary>
    Private Sub p_Connection()
        Dim con_str As String = String.Empty
        '------------------------------
        'CSV 出力用 OLE Connection String
        '------------------------------
        con_str &= "Provider=Microsoft.Jet.OLEDB.4.0;"
        con_str &= "Data Source=" & Foldar_Pass & ";"
        con_str &= "Extended Properties=""text;HDR=Yes;FMT=Delimited"""

        OldbConnection = New OleDb.OleDbConnection(con_str)

        Try

            OldbConnection.Open()

        Catch ex As Exception

            MsgBox(ex.Message)

        End Try

    End Sub

    Private Function fc_GetJigyosho() As DataTable

        Try
            Dim OLDCmd As New OleDb.OleDbCommand

            ' Runs before the query so that TEMP.csv is available in the data folder. The Finally
            ' block removes it again through TempDelete.
            Call Library.TempCreate.csvRead(fullpass, Foldar_Pass)

            OLDCmd.Connection = OldbConnection
            OLDCmd.CommandText = "SELECT * FROM TEMP.csv ORDER BY 事業所コード "

            'SelectComanndプロパティにコマンドを設定
            Dim DataSet1 As DataSet
            'DataAdapterを作成
            Dim OleDbDataAdapter1 As OleDb.OleDbDataAdapter = New OleDb.OleDbDataAdapter(OLDCmd.CommandText, OldbConnection)
            DataSet1 = New DataSet("Jigyosho_Table")
            OleDbDataAdapter1.SelectCommand = OLDCmd
            'SELECT実行
            OleDbDataAdapter1.Fill(DataSet1, "Jigyosho_Table")
            Jigyosho_table = DataSet1.Tables("Jigyosho_Table")

            DataSet1.Dispose()

            OldbConnection.Dispose()

            Return Jigyosho_table

        Catch ex As Exception
            ' Any failure gives an empty table with no columns, so only the master password can
            ' succeed.
            Return New DataTable

        Finally
            ' The connection is disposed after this single load, so later code in this form cannot
            ' reuse it.
            OldbConnection.Dispose()
            Library.TempCreate.TempDelete()
        End Try

    End Function

#End Region

End Class
