Imports System.Data.OleDb
Imports Library
Imports Library.Message
''' <summary>
''' Lists employees from the employee CSV and leaves the chosen four-character code in
''' Library.Common.strShainCD. An empty string there means nothing was chosen.
''' </summary>
Public Class frm_Employee_Select
    '初期設定・接続設定
    Dim Foldar_Pass As String
    Dim Jyugyoin_FileNM As String
    Dim Jyugyoin_FullPass As String
    Dim Kyuyo_FullPass As String
    Dim Jyugyoin_Table As New DataTable
    Dim strShainCD As String
    ''' <summary>
    ''' Load treats a value of zero as a read failure.
    ''' </summary>
    Dim Filecount As Integer = 0

    ''' <summary>
    ''' p_Control must run after InitializeComponent, because the buttons it wires up do not exist
    ''' before that.
    ''' </summary>
    Public Sub New()

        ' このメソッド コールは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Call p_Control()

    End Sub

    Private Sub frm_Employee_Select_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        '-------------------------------------------------------------------------------
        '処  理  名     frm_Employee_Select_Load
        'モ  ジ ュ ー ル frm_Employee_Select
        '機能             開始処理
        '返      送      なし
        'ｉ  数          なし
        '備  考          なし
        '-------------------------------------------------------------------------------

        '変数に入れ直す
        Try
            Foldar_Pass = xmlEdit.ReadConfig("Data_Path")
            Jyugyoin_FileNM = xmlEdit.ReadConfig("Employee_FileName")
            'CSV用データベース接続設定
            Kyuyo_FullPass = Foldar_Pass & Common.strCompanyCode & "\"
            Jyugyoin_FullPass = Kyuyo_FullPass & Jyugyoin_FileNM
            ' Cleared first, so closing the dialog without a choice leaves no code from an earlier
            ' call.
            Library.Common.strShainCD = ""
        Catch ex As Exception
            Call showMessage("ERR0011", Me.Text)
            Me.Close()
            Exit Sub
        End Try

        If fc_CheckKankyohensu() = False Then
            Me.Close()
            Exit Sub
        End If
        Call p_Connection_Kyuyo()

        Try
            Jyugyoin_Table = fc_GetJyugyoin()
            If Filecount = 0 Then
                Throw New Exception()
            End If
        Catch ex As Exception
            Call showMessage("ERR0015", Me.Text)
            Me.Close()
        End Try

        ' The rows are already copied into Jyugyoin_Table, so the list can be filled after the
        ' connection is disposed.
        OldbConnection.Dispose()

        lstShain.ClearSelected()
        lstShain.Items.Clear()

        Dim strShainCD As String
        Dim strShainKANA As String
        Dim strData As String = ""

        For w As Integer = 0 To Jyugyoin_Table.Rows.Count - 1
            ' The column names come from the CSV header row (HDR=Yes) and must match it. This file
            ' has no Option Strict, so the Object values convert implicitly.
            strShainCD = Jyugyoin_Table.Rows(w)("社員コード")
            strShainKANA = Jyugyoin_Table.Rows(w)("氏名")

            ' The code must come first and be four characters wide, because the select handlers
            ' cut the first four characters back out. "0001   name" gives "0001", while a shorter
            ' code would pick up separator spaces.
            strData = strShainCD & "   " & strShainKANA

            lstShain.Items.Add(strData)
        Next

    End Sub

    ''' <summary>
    ''' Shared handler for both buttons, wired in p_Control and told apart by control name. When
    ''' fc_Main returns False the dialog stays open.
    ''' </summary>
    Private Sub cmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        '-------------------------------------------------------------------------------
        '処  理  名     cmd_Click
        'モ  ジ ュ ー ル frm_Employee_Select
        '機能                        ボタン押下処理
        '返      送      なし
        'ｉ  数          なし
        '備  考          なし
        '-------------------------------------------------------------------------------
        Select Case CType(sender, Control).Name
            '選択ボタン
            Case cmd_Select.Name
                If fc_Main() = False Then
                    Exit Sub
                End If
                Me.Close()

                '閉じるボタン
            Case cmd_Exit.Name
                Me.Close()

        End Select
    End Sub
    ''' <summary>
    ''' The list allows several selections, and this takes the first one without the check that
    ''' fc_Main makes.
    ''' </summary>
    Private Sub lstShain_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstShain.DoubleClick
        '-------------------------------------------------------------------------------
        '処  理  名     lstShain_DoubleClick
        'モ  ジ ュ ー ル frm_Employee_Select
        '機能            従業員をダブルクリックしたら処理
        '返      送      なし
        'ｉ  数          Byval sender As Object, ByVal e As System.EventArgs
        '備  考          なし
        '-------------------------------------------------------------------------------
        'ListBoxで選択したオブジェクトのコレクションを取得
        Dim colObj As ListBox.SelectedObjectCollection

        colObj = lstShain.SelectedItems

        If colObj.Count = 0 Then
            Exit Sub
        End If

        strShainCD = colObj(0)

        strShainCD = strShainCD.Substring(0, 4)

        Library.Common.strShainCD = strShainCD
        Me.Close()
    End Sub

    ''' <summary>
    ''' Enter follows the same path as a double click, and other keys are left to the list box.
    ''' </summary>
    Private Sub lstShain_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lstShain.KeyDown
        '-------------------------------------------------------------------------------
        '処  理  名     lstShain_KeyDown
        'モ  ジ ュ ー ル frm_Employee_Select
        '機能            従業員をリターンキーで選択したら処理
        '返      送      なし
        'ｉ  数          Byval Byval sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs
        '備  考          なし
        '-------------------------------------------------------------------------------
        Select Case e.KeyCode
            Case Keys.Enter
                'ListBoxで選択したオブジェクトのコレクションを取得
                Dim colObj As ListBox.SelectedObjectCollection

                colObj = lstShain.SelectedItems

                If colObj.Count = 0 Then
                    Exit Sub
                End If

                strShainCD = colObj(0)

                strShainCD = strShainCD.Substring(0, 4)

                Library.Common.strShainCD = strShainCD
                Me.Close()
        End Select
    End Sub
    ''' <summary>
    ''' cmd_Click has no Handles clause, so these lines are its only wiring. Adding Handles as well
    ''' would run it twice per click.
    ''' </summary>
    Private Sub p_Control()
        '-------------------------------------------------------------------------------
        '処  理  名     P_Control()
        'モ  ジ ュ ー ル frm_Employee_Select
        '機能                        コントロールの設定する処理
        '返      送      なし
        'ｉ  数          なし
        '備  考          なし
        '-------------------------------------------------------------------------------
        AddHandler cmd_Select.Click, AddressOf cmd_Click
        AddHandler cmd_Exit.Click, AddressOf cmd_Click

    End Sub
    ''' <summary>
    ''' An empty company code shows ERR0011, and an empty folder or file name shows ERR0002. Both
    ''' return False and Load closes the form.
    ''' </summary>
    Private Function fc_CheckKankyohensu() As Boolean
        '-------------------------------------------------------------------------------
        '関  数  名     fc_CheckKankyohensu
        'モ  ジ ュ ー ル frm_Employee_Select
        '機能                        必要な環境変数を読込み
        '返      送      なし
        'ｉ  数          なし
        '備  考          なし
        '-------------------------------------------------------------------------------
        If Common.strCompanyCode = "" Then
            Call showMessage("ERR0011", Me.Text)
            Return False
        End If
        If Foldar_Pass = "" Or Jyugyoin_FileNM = "" Then
            Call showMessage("ERR0002", Me.Text)
            Return False
        End If
        Return True
    End Function
    ''' <summary>
    ''' With the Jet text driver the Data Source is a folder and each CSV file in it is a table, and
    ''' HDR=Yes takes column names from the first row. An open failure only shows the message and
    ''' leaves the connection closed.
    ''' </summary>
    Private Sub p_Connection_Kyuyo()
        '-------------------------------------------------------------------------------
        '処  理  名     p_Connection_Kyuyo() 給与管理マスタ用
        'モ  ジ ュ ー ル frm_Employee_Select
        '機能              DBへ接続するためのコネクション文字列生成 給与管理サーバー用
        '返      送      なし
        'ｉ  数          なし
        '備  考          なし
        '-------------------------------------------------------------------------------

        Dim strConnection As String = String.Empty
        strConnection &= "Provider=Microsoft.Jet.OLEDB.4.0;"
        strConnection &= "Data Source=" & Kyuyo_FullPass & ";"
        strConnection &= "Extended Properties=""text;HDR=Yes;FMT=Delimited"""

        ' ｵｰﾌﾟﾝ...
        OldbConnection = New OleDbConnection(strConnection)

        Try
            OldbConnection.Open()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Copies the employee file to TEMP.csv in the company folder and queries that copy, and the
    ''' Finally deletes it even on failure. Any error is rethrown as a plain Exception, so Load can
    ''' only show ERR0015.
    ''' </summary>
    Private Function fc_GetJyugyoin() As DataTable
        '-------------------------------------------------------------------------------
        '処  理  名     fc_GetJyugyoin
        'モ  ジ ュ ー ル frm_Employee_Select
        '機能                        CSVデータを取得する
        '返      送      なし
        'ｉ  数          なし
        '備  考          なし
        '-------------------------------------------------------------------------------

        Try
            Dim objAdapter As New OleDbDataAdapter
            Dim objCmd As New OleDbCommand


            '従業員情報取得
            Library.TempCreate.csvRead(Jyugyoin_FullPass, Kyuyo_FullPass)

            '従業員情報取得
            objCmd.Connection = OldbConnection
            objCmd.CommandText = "SELECT * FROM TEMP.csv "
            Dim adp As New OleDbDataAdapter(objCmd.CommandText, OldbConnection)
            Dim dsTmp As New DataSet("Jyugyoin_Table")

            objAdapter.SelectCommand = objCmd
            objAdapter.Fill(dsTmp, "Jyugyoin_Table")

            Jyugyoin_Table = dsTmp.Tables("Jyugyoin_Table")
            dsTmp.Dispose()

            Filecount = Jyugyoin_Table.Rows.Count

            Return Jyugyoin_Table

        Catch ex As Exception
            Throw New Exception
        Finally
            TempCreate.TempDelete()
        End Try

    End Function

    Private Function fc_Main() As Boolean
        '-------------------------------------------------------------------------------
        '処  理  名     fc_Main
        'モ  ジ ュ ー ル frm_Employee_Select
        '機能             選択されているものを取得して処理をかける
        '返      送      なし
        'ｉ  数          なし
        '備  考          なし
        '-------------------------------------------------------------------------------
        'ListBoxで選択したオブジェクトのコレクションを取得
        Dim Cnt As Integer = 0
        Dim colObj As ListBox.SelectedObjectCollection

        colObj = lstShain.SelectedItems
        Cnt = lstShain.SelectedItems.Count
        ' More than one selection shows ERR0032, and none returns False without a message. Either
        ' way the dialog stays open.
        If Cnt > 1 Then
            Call showMessage("ERR0032", Me.Text)
            Return False
        End If
        If Cnt = 0 Then
            Return False
        End If

        strShainCD = colObj(0)

        strShainCD = strShainCD.Substring(0, 4)

        Library.Common.strShainCD = strShainCD


        Return True
    End Function
End Class
