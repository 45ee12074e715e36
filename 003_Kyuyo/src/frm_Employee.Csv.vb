' Loads the employee CSV into the 50-row string grid m_strData, sorted by employee code, and
' writes that grid back to the same file. Saving builds a header line plus one line per live row,
' writes the file, and then always reloads it, so the grid matches what is on disk. The Changed
' flag controls whether the write button is enabled and is cleared after a successful save. Both
' routines share m_strData, m_strDirectory and m_strFileName.
Option Strict On
Option Explicit On

Imports Library.Common
Imports Library.Message
Imports Library.CommonLibrary
Imports Library.xmlEdit
Imports Library.CommonHenkan

Partial Public Class frm_Employee
    Inherits System.Windows.Forms.Form

#Region "定数"
    Private Enum DML_MODE
        UPDATE = 0
        DELETE
    End Enum

    ''' <summary>
    ''' 呼び出し元フォームID
    ''' </summary>
    ''' <remarks></remarks>
    Friend Enum CALLED_FORM
        FRM_MENU = 0
        FRM_KYUYO
        FRM_SYOUYO
        FRM_NENCHO
    End Enum

#Region "CSVカラム名定数"

    ''' <summary>
    ''' Each member's value is its column position in the file, in the same order as the header in
    ''' subWriteCSVData; NO through KAZEI are the 26 stored columns.
    ''' </summary>
    Friend Enum CSV_EMPLOYEE
        NO = 0          '0
        NAME            '1
        FURIGANA        '2
        BUKA            '3
        YAKU            '4
        POSTAL          '5
        ADDRESS1        '6
        ADDRESS2        '7
        GENDER          '8
        BIRTH           '9
        BANK            '10
        SITEN           '11
        YOKIN           '12
        KOUZA           '13
        SYAKAI          '14
        HOUSYU          '15
        KAIGO           '16
        KOYOU           '17
        FUYOU           '18
        GENSEN          '19
        ROUSAI_KUBUN    '20
        KOYOU_KUBUN     '21
        SIX_MONTH       '22
        NOT_SIX_MONTH   '23
        TAISYOKU        '24
        KAZEI           '25
        ''' <summary>
        ''' Value 26 is kept in memory only, because both copy loops stop at KAZEI.
        ''' </summary>
        DELETE_FLG
        ''' <summary>
        ''' Value 27 is used as the column count when m_strData is sized.
        ''' </summary>
        MAX_ELEMENT
    End Enum

#End Region

#End Region

#Region "フォームレベル宣言"

    Friend WriteOnly Property showGroup() As KOJIN_KIND
        Set(ByVal value As KOJIN_KIND)
            m_showGroup = value
        End Set
    End Property

    Friend WriteOnly Property calledForm() As CALLED_FORM
        Set(ByVal value As CALLED_FORM)
            m_calledForm = value
        End Set
    End Property

    ''' <summary>
    ''' Setting this also enables or disables cmd_Write, so the button always follows the flag.
    ''' </summary>
    Private Property Changed() As Boolean
        Get
            Return m_blnChanged
        End Get
        Set(ByVal value As Boolean)
            m_blnChanged = value
            cmd_Write.Enabled = value
        End Set
    End Property

#Region "データ書き込み時のディレクトリ格納用変数"
#End Region

#End Region

#Region "モジュールレベル宣言"
#End Region

#Region "CSVデータ書き込み処理スタート"

    ''' <summary>
    ''' CSVデータの書き込み
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub subWriteCSVData()
        Dim strAllData As String

        ' The header is passed to EncryptString as one whole line, while each data field below is
        ' quoted and encrypted on its own.
        strAllData = """社員コード"",""氏名"",""フリガナ"",""所属部課"",""役職名"",""郵便番号"",""住所1"",""住所2"",""性別"",""生年月日"",""銀行名"",""支店名"",""預金種別"",""口座番号"",""社会保険区分"",""標準報酬額"",""介護保険区分"",""雇用保険加入区分"",""扶養親族数"",""源泉種別"",""労災保険区分"",""雇用保険区分"",""住民税6月分"",""住民税6月以外"",""退職年月日"",""前月課税対象額"""
        strAllData = EncryptString(strAllData)
        strAllData = strAllData & vbCrLf

        ' The 0 to 49 range matches the 50 rows allocated by ReDim in subReadCSVData.
        For i As Integer = 0 To 49
            ' Rows flagged as deleted or with no employee code are skipped, so they disappear from
            ' the file on save.
            If m_strData(i, CSV_EMPLOYEE.DELETE_FLG) = Boolean.TrueString Then
                '削除済みの場合
                Continue For
            ElseIf String.IsNullOrEmpty(m_strData(i, CSV_EMPLOYEE.NO)) Then
                Continue For
            End If
            For j As Integer = 0 To CSV_EMPLOYEE.KAZEI
                '暗号化
                Dim strSaveData As String = """" & KillComma(m_strData(i, j)) & """"
                strSaveData = EncryptString(strSaveData)
                strAllData &= strSaveData & ","
            Next

            '末尾のカンマを削除して改行を加える
            strAllData = strAllData.Remove(InStrRev(strAllData, ",") - 1)
            strAllData = strAllData & vbCrLf
        Next

        Try
            Dim oldCSV As New Library.CsvControl(m_strDirectory & m_strFileName)
            oldCSV.Write(strAllData)
        Catch ex As Exception
            showMessage("ERR0013", Me.Text)
            cmd_Write.Focus()
            Exit Sub
        Finally
            ' This also runs after the Catch's Exit Sub, so a failed write reloads the disk data
            ' over unsaved edits, while Changed stays True.
            Call subReadCSVData()
        End Try

        '更新ボタンを無効に
        Changed = False
    End Sub

    ''' <summary>
    ''' CSVデータの読み込み
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub subReadCSVData()

        ' ReDim throws away the previous grid and leaves 50 rows by 27 columns of Nothing.
        ReDim m_strData(49, CSV_EMPLOYEE.MAX_ELEMENT - 1)
        Dim objLocalTable As New DataTable

        Dim objRreader As New Library.csvReader(m_strDirectory)

        Try
            objRreader.Open()
            'CSVからローカルへ
            Library.TempCreate.csvRead(m_strDirectory & m_strFileName, m_strDirectory)
            ' The query reads TEMP.CSV, a temporary copy made by csvRead in m_strDirectory.
            objLocalTable = objRreader.ExecuteReader("SELECT * FROM TEMP.CSV ORDER BY 社員コード")
        Catch ex As Exception
            ' No file yet leaves the grid empty. A file that cannot be read closes the screen, so
            ' that no save writes the empty grid over the employees in it.
            If My.Computer.FileSystem.FileExists(m_strDirectory & m_strFileName) Then
                m_blnError = True
                showMessage("ERR0016", Me.Text)
                Me.Close()
            End If
        Finally
            '一時ファイル削除
            Library.TempCreate.TempDelete()
            'RSを閉じる
            objRreader.Close()
        End Try

        '取得データの格納
        For i As Integer = 0 To objLocalTable.Rows.Count - 1
            ' Rows past the 50th are dropped, and a later save writes only the rows kept here.
            If 50 <= i Then
                Exit For
            End If
            For j As Integer = 0 To CSV_EMPLOYEE.KAZEI
                ' Fields are copied by position, so the file's column order must match
                ' CSV_EMPLOYEE.
                m_strData(i, j) = objLocalTable.Rows(i)(j).ToString
            Next
            '社員番号
            m_strData(i, 0) = String.Format("{0:0000}", CType(m_strData(i, 0), Integer))
        Next

        objLocalTable.Dispose()

        'データをグリッドにセット
        Call subSetGridData()
    End Sub
#End Region


End Class
