' Backs up the data folder by copying it into a dated subfolder of a folder the user picks. On
' load, the form reads the data folder path and several file and table names from the config file;
' if that fails, it shows an error and closes. The backup button opens a folder picker and builds
' a name of the form year_month_day_DATA from the current date. It then copies the whole data
' folder under that name, reports success and closes the form.
Imports Library
Public Class frm_Backup
#Region "変数宣言"
    Dim SysDate As Date
    Dim SysYYMMDD As String

    Dim SysYYYY As String
    Dim SysMM As String
    Dim SysDD As String
    '上記の結合
    Dim Back_FoldarNM As String
    '関数用？PATH
    Public Foldar_Pass As String


    Dim Getsugaku_Otsu_FileName As String
    Dim Getsugaku_Kou_FileName As String
    Dim Kenpo_FileName As String
    Dim Syouyo_Gensen_Otsu_FileName As String
    Dim Syouyo_Gensen_Kou_FileName As String
    Dim Nenkin_FileName As String

    Dim Syotoku_Koujyo_Table As String
    Dim Nencho_Kyuyogaku_Table As String

    '画面を閉じるフラグ
    Dim Close_flg As Integer
#End Region
#Region "初期処理"
    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub
    Private Sub frm_Backup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            '------------------------------------------------
            ' 念のため、コンフィグファイルから値を読み込む
            '------------------------------------------------
            Foldar_Pass = xmlEdit.ReadConfig("Data_Path")
            ' These names are kept in fields; the backup below copies the whole folder at
            ' Foldar_Pass rather than individual files.
            Getsugaku_Otsu_FileName = xmlEdit.ReadConfig("Getsugaku_Otsu_FileName")
            Getsugaku_Kou_FileName = xmlEdit.ReadConfig("Getsugaku_Kou_FileName")
            Kenpo_FileName = xmlEdit.ReadConfig("Kenpo_FileName")
            Syouyo_Gensen_Otsu_FileName = xmlEdit.ReadConfig("Syouyo_Gensen_Otsu_FileName")
            Syouyo_Gensen_Kou_FileName = xmlEdit.ReadConfig("Syouyo_Gensen_Kou_FileName")
            Nenkin_FileName = xmlEdit.ReadConfig("Nenkin_FileName")
            Syotoku_Koujyo_Table = xmlEdit.ReadConfig("Syotoku_Koujyo_Table")
            Nencho_Kyuyogaku_Table = xmlEdit.ReadConfig("Nencho_Kyuyogaku_Table")
            '画面を閉じるフラグ
            Close_flg = 0

        Catch ex As Exception
            Call Message.showMessage("ERR0011", Me.Text)
            ' Setting the flag and closing here means the form cannot be used for a backup when
            ' the configuration could not be read.
            Close_flg = 1
            Me.Close()
        End Try

    End Sub
#End Region
#Region "ボタンクリック時処理"
    '実行ボタン押下時バックアップ
    Private Sub cmdBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBack.Click
        Call p_DataBackUp()
    End Sub
    '画面を閉じるボタンの処理
    Private Sub cmd_Close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_Close.Click
        '閉じる
        Me.Close()
    End Sub
#End Region
#Region "処理サブルーチン"
    '---------------------------------------------------
    '処理②          : p_DataBackUp
    '処理概要        : DataBackUp処理
    '---------------------------------------------------
    Private Sub p_DataBackUp()

        ' If the user cancels the dialog, nothing happens and the form stays open for another try.
        Dim fbd As New FolderBrowserDialog

        'ダイアログボックスに表示するメッセージを指定する。
        fbd.Description = "フォルダを指定してください。"

        'ルートフォルダを指定する。
        '既定値はDesktop。
        fbd.RootFolder = System.Environment.SpecialFolder.Desktop

        '既定で選択されているフォルダを指定する。
        fbd.SelectedPath = "C:\"

        'ユーザーが新しいフォルダを作成できるようにする。
        '既定値はTrue。
        fbd.ShowNewFolderButton = True

        'ダイアログを表示する。
        If fbd.ShowDialog(Me) = DialogResult.OK Then
            'ユーザーが選択したフォルダを表示する。
            Console.WriteLine(fbd.SelectedPath)

            Dim Back_FilePath As String

            ' The date parsing is inside the Try, so a date format that doesn't fit is reported
            ' through the general handler below.
            Try
                'システム日付取得
                SysDate = Now
                SysYYMMDD = CStr(SysDate)

                ' The offsets assume the culture's date text begins with a four-digit year, then a
                ' two-digit month and day at positions 5 and 8, as in yyyy/MM/dd. Other formats
                ' give wrong parts, or throw when the text is too short.
                SysYYYY = SysYYMMDD.Substring(0, 4)
                SysMM = SysYYMMDD.Substring(5, 2)
                SysDD = SysYYMMDD.Substring(8, 2)

                '上記の結合
                Back_FoldarNM = SysYYYY + "_" + SysMM + "_" + SysDD + "_" + "DATA"

                'パス指定
                Back_FilePath = fbd.SelectedPath + "\" + Back_FoldarNM

                ' The whole data folder is copied into the new dated folder under the chosen path.
                ' AllDialogs shows progress and asks before overwriting files of an earlier backup
                ' made the same day. With ThrowException, cancelling raises an exception, so the
                ' confirmation below is skipped.
                My.Computer.FileSystem.CopyDirectory(Foldar_Pass, Back_FilePath, FileIO.UIOption.AllDialogs, FileIO.UICancelOption.ThrowException)

                'メッセージ表示
                Call Message.showMessage("INF0010", Me.Text)
                ' After a successful copy the form closes, so each opening performs at most one
                ' backup.
                Close_flg = 1
                Me.Close()

            Catch ex As OperationCanceledException

            Catch ex As Exception
                ' Other failures, such as a missing data folder or denied access, show only the
                ' exception text, and the form stays open.
                MsgBox(ex.Message)
            End Try

        End If

    End Sub
#End Region
End Class
