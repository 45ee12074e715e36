' Sets up the form's controls and event wiring, and declares the per-row arrays the form keeps.
' The constructor initializes the designer controls, caps the year and month text boxes at 4 and 2
' characters, builds the control arrays, fills seven combo boxes, then attaches handlers. Related
' controls share one handler each: seven delete check boxes, four command buttons, three print
' buttons and seven row buttons, so each handler must tell its sender apart. The row arrays have
' an upper bound of 50, giving 51 rows (indices 0 to 50).
Partial Public Class frm_Syouyo
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        InitializeComponent()
        hsb_input.Minimum = 0
        txt_Year.MaxLength = 4
        txt_Month.MaxLength = 2

        '共通クラス生成
        CreateControlArray()

        ' Indices 0 to 6 give seven rows, the same count as the chk_Delete and cmd_Kojin controls
        ' wired below.
        For i As Integer = 0 To 6
            '個人種類（員数）の初期化
            AddComboBoxItems(m_CmbKojinKindGrid(i))
        Next

        '基本イベントの追加
        AddEventHandler()
        ' Handlers are attached only after InitializeComponent has created the controls they refer
        ' to.
        AddKeyDownEventHandler()
        AddLostFocusEventHandler()
        AddGotFocusEventHandler()

    End Sub

    ''' <summary>
    ''' イベントの追加
    ''' </summary>
    Private Sub AddEventHandler()
        AddHandler Me.Load, AddressOf eveFrmLoad
        AddHandler Me.FormClosing, AddressOf eveFrmClose
        AddHandler hsb_input.Scroll, AddressOf eve_Scroll
        AddHandler chk_Delete01.CheckedChanged, AddressOf eveChk_Click
        AddHandler chk_Delete02.CheckedChanged, AddressOf eveChk_Click
        AddHandler chk_Delete03.CheckedChanged, AddressOf eveChk_Click
        AddHandler chk_Delete04.CheckedChanged, AddressOf eveChk_Click
        AddHandler chk_Delete05.CheckedChanged, AddressOf eveChk_Click
        AddHandler chk_Delete06.CheckedChanged, AddressOf eveChk_Click
        AddHandler chk_Delete07.CheckedChanged, AddressOf eveChk_Click
        ' Close, save, inquiry and clear all go to eveCmD_Click, which has to branch on the
        ' sender.
        AddHandler cmd_close.Click, AddressOf eveCmD_Click
        AddHandler cmd_Save.Click, AddressOf eveCmD_Click
        AddHandler cmd_inq.Click, AddressOf eveCmD_Click
        AddHandler cmd_Clear.Click, AddressOf eveCmD_Click
        ' The three print buttons share eveCmD_Print_Click, kept apart from the other command
        ' buttons.
        AddHandler cmd_Daicho.Click, AddressOf eveCmD_Print_Click
        AddHandler cmd_Meisai.Click, AddressOf eveCmD_Print_Click
        AddHandler cmd_Furikomi.Click, AddressOf eveCmD_Print_Click
        AddHandler cmd_Kojin01.Click, AddressOf eveCmD_Kojin_Click
        AddHandler cmd_Kojin02.Click, AddressOf eveCmD_Kojin_Click
        AddHandler cmd_Kojin03.Click, AddressOf eveCmD_Kojin_Click
        AddHandler cmd_Kojin04.Click, AddressOf eveCmD_Kojin_Click
        AddHandler cmd_Kojin05.Click, AddressOf eveCmD_Kojin_Click
        AddHandler cmd_Kojin06.Click, AddressOf eveCmD_Kojin_Click
        AddHandler cmd_Kojin07.Click, AddressOf eveCmD_Kojin_Click

    End Sub
    ''' <summary>
    ''' 入力された日付を管理
    ''' </summary>
    Dim m_inputDate As String = ""

    Private m_strTitle(CSV_TITLE.MAX_ELEMENT) As String
    Private m_strData(50, CSV_SYOUYO.MAX_ELEMENT) As String
    ''' <summary>
    ''' Has the same dimensions as m_strData, so each row index means the same row in both arrays.
    ''' </summary>
    Private m_strSavedData(50, CSV_SYOUYO.MAX_ELEMENT) As String
    Private m_blnDeleteFlg(50) As Boolean
    ''' <summary>
    ''' Parallels m_blnDeleteFlg with the same 51 entries.
    ''' </summary>
    Private m_blnSavedDeleteFlg(50) As Boolean
    Private m_blnDateValid As Boolean = False
    Dim m_strKojinKind(50) As String
End Class
