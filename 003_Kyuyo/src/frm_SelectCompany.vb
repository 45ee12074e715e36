' Lists companies from a comma-separated file so the user can pick one and go on to the password
' form. On load, subReadCSVData builds the file path from two config values and skips the header
' line. For each record it decrypts fields 0, 5 and 6 and adds them as the code, name and
' abbreviation columns of dgv_Company. The OK button and a double-click on the grid both pass the
' current row to subGetGridData. That method stores the code and name in shared Library.Common
' fields and then shows frm_Passward modally.
Option Explicit On
Option Infer Off

Imports System
Imports System.Text
Imports System.Drawing


Public Class frm_SelectCompany

#Region " 定数定義 "

    ''' <summary>
    ''' Index positions in each grid row array; MAX_ELEMENT is 3, so ReDim strDGVRow(MAX_ELEMENT)
    ''' makes indices 0 through 3 and the last slot stays Nothing.
    ''' </summary>
    Private Enum DGV_COLUMN As Integer
        CODE = 0
        NAME
        ABBREV
        MAX_ELEMENT
    End Enum

#End Region

#Region " 変数定義 "
    ''' <summary>
    ''' The two values are joined with no separator when the file is opened, so Data_Path must
    ''' already end with a path separator.
    ''' </summary>
    Private Foldar_Pass As String = Library.xmlEdit.ReadConfig("Data_Path")
    Private FileName As String = Library.xmlEdit.ReadConfig("Company_FileName")

#End Region

    Public Sub New()

        ' この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()
        AddEventHandler()
        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

#Region " イベント追加 "

    ''' <summary>
    ''' イベント追加
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub AddEventHandler()
        ' Both buttons share one handler, which tells them apart by control Name.
        AddHandler Me.cmd_OK.Click, AddressOf eveCmd_Click
        AddHandler Me.cmd_Close.Click, AddressOf eveCmd_Click

        AddHandler Me.dgv_Company.CellDoubleClick, AddressOf eveDgv_DoubleClick
        AddHandler MyBase.Load, AddressOf eveFrmLoad
    End Sub
    ''' <summary>
    ''' Form初期処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub eveFrmLoad(ByVal sender As System.Object, ByVal e As System.EventArgs)

        subReadCSVData()

    End Sub

    ''' <summary>
    ''' Click処理(Button)
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub eveCmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim strName As String
        strName = CType(sender, Control).Name

        ' Dispatch is by Name, so the two buttons must keep distinct names.
        Select Case strName
            Case Me.cmd_OK.Name
                ' 選択したCompanyCodeを取り出す
                If Me.dgv_Company.CurrentRow IsNot Nothing Then
                    ' CurrentRow is Nothing when the grid is empty, so OK then does nothing.
                    subGetGridData(Me.dgv_Company.CurrentRow.Index)
                End If
            Case Me.cmd_Close.Name
                Me.Close()
        End Select

    End Sub
    ''' <summary>
    ''' DoubleClick処理(DataGridView)
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub eveDgv_DoubleClick(ByVal sender As Object, ByVal e As EventArgs)

        Dim strName As String
        strName = CType(sender, Control).Name

        Select Case strName
            Case Me.dgv_Company.Name
                ' 選択したCompanyCodeを取り出す
                If Me.dgv_Company.CurrentRow IsNot Nothing Then
                    subGetGridData(Me.dgv_Company.CurrentRow.Index)
                End If
        End Select

    End Sub

    ''' <summary>
    ''' Suppressing the key stops the grid's own Enter behaviour of moving to the next row, so the
    ''' selected row stays current when focus reaches OK.
    ''' </summary>
    Private Sub dgv_Company_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgv_Company.KeyDown

        Select Case e.KeyCode
            Case Keys.Enter
                e.SuppressKeyPress = True
                cmd_OK.Focus()
        End Select

    End Sub


    ''' <summary>
    ''' グリッドから会社コードを取り出す
    ''' </summary>
    ''' <param name="p_intRow"></param>
    ''' <remarks></remarks>
    Private Sub subGetGridData(ByVal p_intRow As Integer)

        ' 会社のコードと名前をグローバル変数に格納
        Library.Common.strCompanyCode = dgv_Company.Item(DGV_COLUMN.CODE, p_intRow).Value
        ' These shared fields are written before the password dialog opens, and nothing here
        ' clears them if that dialog is closed.
        Library.Common.strCompanyName = dgv_Company.Item(DGV_COLUMN.NAME, p_intRow).Value

        '-- パスワード入力画面起動
        frm_Passward.ShowDialog()

    End Sub

#End Region

    ''' <summary>
    ''' CSVを読み込み
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub subReadCSVData()
        ' CSVファイルの内容を1行ずつ得る
        Dim ExpressionParser As New FileIO.TextFieldParser(Foldar_Pass & FileName, System.Text.Encoding.GetEncoding("Shift_JIS"))
        Dim currentRow As String()
        Dim strDGVRow As String()
        Try

            ' フィールドが固定長？それとも区切り文字付きか
            ExpressionParser.TextFieldType = FileIO.FieldType.Delimited
            ' 区切り文字にカンマを設定
            ExpressionParser.SetDelimiters(",")
            ' GridView Clear
            dgv_Company.Rows.Clear()

            ' 1行目は読飛ばし(カラム名が書かれた行)
            ExpressionParser.ReadFields()
            ' 最終行まで
            While Not ExpressionParser.EndOfData
                ' 1行読込
                currentRow = ExpressionParser.ReadFields()

                ' 念のため、領域を確保し直す
                ReDim strDGVRow(DGV_COLUMN.MAX_ELEMENT)

                '----- Gridに出力する文字を編集する

                strDGVRow(DGV_COLUMN.CODE) = Library.CommonHenkan.DecryptString(currentRow(0))
                ' Quotes are stripped after decryption, so quotes inside the decrypted text are
                ' removed as well.
                strDGVRow(DGV_COLUMN.CODE) = strDGVRow(DGV_COLUMN.CODE).Replace("""", "")

                ' Fields 1 to 4 of each record are not shown; a record with fewer than seven
                ' fields raises an index exception that propagates out of Load, after Finally has
                ' released the parser.
                strDGVRow(DGV_COLUMN.NAME) = Library.CommonHenkan.DecryptString(currentRow(5))
                strDGVRow(DGV_COLUMN.NAME) = strDGVRow(DGV_COLUMN.NAME).Replace("""", "")

                strDGVRow(DGV_COLUMN.ABBREV) = Library.CommonHenkan.DecryptString(currentRow(6))
                strDGVRow(DGV_COLUMN.ABBREV) = strDGVRow(DGV_COLUMN.ABBREV).Replace("""", "")
                '-- Gridに編集文字を出力
                Me.dgv_Company.Rows.Add(strDGVRow)

            End While
        Finally
            ExpressionParser.Dispose()
            ExpressionParser.Close()
        End Try

    End Sub

End Class
