' Sets up the company form. The constructor attaches event handlers once designer initialization
' is done. The Load handler reads file paths from configuration, loads the CSV data into the grid,
' and starts in update mode with the change flag cleared. A radio-button handler sets the shared
' DML mode to update or delete and reapplies the matching input mask.
Imports System.Data.OleDb
Imports Library.clsDB
Imports Library.Common
Imports Library.Message
Imports Library.clsInputCheck
Partial Class frm_Company
    Inherits System.Windows.Forms.Form

#Region "Variable"

    ''' <summary>
    ''' Header text naming the CSV columns in their field order.
    ''' </summary>
    Dim CSV_DATA_TEMP As String = "事業所コード, 整理番号, 郵便番号, 住所1, 住所2, 事業所名, 事業所略称, 代表者氏名, 電話番号, 銀行名, 支店名, 預金種別, 口座番号, 口座名義, 給与厚生年金料率, 賞与厚生年金料率,給与健康保険料率,賞与健康保険料率, 給与介護保険料率, 賞与介護保険料率, 雇用保険料率, 給与支給項目1, 給与支給項目2, 給与支給項目3,給与支給項目4,給与支給項目5, 給与控除項目1, 給与控除項目2, 賞与支給項目1, 賞与支給項目2, 賞与支給項目3,賞与支給項目4,賞与支給項目5, 賞与控除項目1, 賞与控除項目2, 賞与控除項目3, 処理年月,パスワード"

    Dim Error_Close_FLG As Integer = 0      'エラー処理中にForm close機能を設定
    Dim Delete_Hantei As Integer = 0
#End Region


#Region "フォームロード・フォームクローズ"

    ''' <summary>
    ''' AddEventHandler comes after InitializeComponent so the handlers attach to controls that
    ''' already exist.
    ''' </summary>
    Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

        'イベント設定は最後に記載すること
        AddEventHandler()

    End Sub

    Private Sub frm_Company_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'CSV Path 
        Try
            ' If reading any config key below fails, the catch reports ERR0011 and closes the form
            ' before any data is read.
            Foldar_Pass = Library.xmlEdit.ReadConfig("Data_Path")

            'ファイル名
            FileName = Library.xmlEdit.ReadConfig("Company_FileName")
            Employee_FileName = Library.xmlEdit.ReadConfig("Employee_FileName")

            'M ファイル取得パス
            M_FILE_NAME = Foldar_Pass & FileName

            'テンポラリーファイル
            TempFilePass = Foldar_Pass & "TEMP.csv"

            'コメント
            guide.Text = Library.xmlEdit.ReadConfig("guide")

        Catch ex As Exception

            Library.Message.showMessage("ERR0011", Me.Text)
            Me.Close()
            Exit Sub

        End Try

        'フォーム設定
        subClearForm()

        'データ読込
        subReadCSVData()

        'グリッドにデータ表示
        subGetGridData(0)

        '初期選択ラジオボタン
        opt_Update.Select()

        '変更チェック初期化
        m_blnChanged = False

        'データがなくなった場合
        If dgv_Data.Rows.Count = 0 Then
            ' With an empty grid, the mask and write-button setup are skipped.
            Exit Sub
        Else

            p_Nyuryokumask()

            Delete_Hantei = 0
            cmd_Write.Enabled = False

        End If

    End Sub

#End Region
    Private Sub eveOpt_Checked(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim strOptName As String = DirectCast(sender, Control).Name

        Select Case strOptName
            ' When Pass_ALLflg is 1, update mode uses p_Nyuryokumask. Otherwise the mode changes
            ' only when the grid is empty, and then subSetMask is used.
            Case opt_Update.Name

                '押されたLockボタンが認証の場合
                If Library.Common.Pass_ALLflg = 1 Then
                    m_CurrentDMLmode = DML_MODE.UPDATE
                    p_Nyuryokumask()
                Else
                    '登録されたデータがない場合
                    If dgv_Data.Rows.Count = 0 Then
                        m_CurrentDMLmode = DML_MODE.UPDATE
                        subSetMask()
                    End If
                End If

            Case opt_Delete.Name
                m_CurrentDMLmode = DML_MODE.DELETE
                subSetMask()
        End Select


    End Sub
End Class
