Imports Library

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frm_Syouyo
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each deduction box is declared WithEvents, so it is wrapped in a property; assigning a new
    ''' TextBox to the field moves any Handles-bound event handlers of this class to the new
    ''' control. These declarations follow the names txt_KoujyoNN_MM, both parts two-digit numbers,
    ''' and they come in no sorted order, so their place here says nothing about tab order or
    ''' layout.
    ''' </summary>
    Friend WithEvents txt_Koujyo04_02 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Koujyo07_06 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Koujyo06_01 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The three txt_souKoujyo boxes listed here carry only a single two-digit number, so they
    ''' stand outside the txt_KoujyoNN_MM pattern.
    ''' </summary>
    Friend WithEvents txt_souKoujyo05 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Koujyo05_03 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Koujyo02_01 As System.Windows.Forms.TextBox
    Friend WithEvents lbl_Koujyo04 As System.Windows.Forms.Label
    Friend WithEvents txt_souKoujyo06 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Koujyo04_03 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Koujyo02_03 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Koujyo05_02 As System.Windows.Forms.TextBox
    Friend WithEvents txt_souKoujyo07 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Koujyo03_06 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' txt_Koujyo06 has no second number, the same single-number form as txt_Sikyu02 to 06.
    ''' </summary>
    Friend WithEvents txt_Koujyo06 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Koujyo04_04 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Koujyo06_03 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Koujyo02_04 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Koujyo05_01 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Koujyo03_05 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Koujyo07_05 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Koujyo04_05 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Koujyo06_04 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Koujyo02_05 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Koujyo04_06 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Koujyo06_05 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Koujyo07_04 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Koujyo04_07 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Koujyo03_04 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Koujyo02_06 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Koujyo01_07 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Koujyo06_06 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Koujyo07_03 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Koujyo01_06 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Koujyo03_03 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Koujyo02_07 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Koujyo01_05 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Label12 and the other LabelNN fields keep generic numbered names, so their role shows only
    ''' from the text and position the designer gives them.
    ''' </summary>
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txt_Koujyo06_07 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Koujyo07_02 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Koujyo01_04 As System.Windows.Forms.TextBox
    Friend WithEvents lbl_Koujyo01 As System.Windows.Forms.Label
    Friend WithEvents txt_Koujyo03_01 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Koujyo01_03 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Koujyo01_01 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Koujyo03_02 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Koujyo07_01 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The payment boxes form a six by seven set named txt_SikyuNN_MM, with the first part 01 to 06
    ''' and the second 01 to 07. The single boxes txt_Sikyu02 to 06 and lbl_Sikyu01 sit outside that
    ''' set.
    ''' </summary>
    Friend WithEvents txt_Sikyu02 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Sikyu06 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Sikyu05 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Sikyu04 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Sikyu03 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Sikyu02_02 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Sikyu02_01 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Sikyu02_03 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Sikyu02_04 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Sikyu06_07 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Sikyu02_05 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Sikyu06_06 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Sikyu02_06 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Sikyu01_01 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Sikyu02_07 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Sikyu06_05 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Sikyu03_01 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Sikyu01_02 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Sikyu03_02 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Sikyu06_04 As System.Windows.Forms.TextBox
    Friend WithEvents lbl_Sikyu01 As System.Windows.Forms.Label
    Friend WithEvents txt_Sikyu01_03 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Sikyu03_03 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Sikyu01_04 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Sikyu06_03 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Sikyu03_04 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Sikyu01_05 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Sikyu03_05 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Sikyu06_02 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Sikyu03_06 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Sikyu01_06 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Sikyu03_07 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Sikyu06_01 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Sikyu04_01 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Sikyu01_07 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Sikyu04_02 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Sikyu05_07 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Sikyu04_03 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Sikyu05_06 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Sikyu04_04 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Sikyu05_05 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Sikyu04_05 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Sikyu05_04 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Sikyu04_06 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Sikyu05_03 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Sikyu04_07 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Sikyu05_02 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Sikyu05_01 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Label4 is one more generic label, named the same way as Label12.
    ''' </summary>
    Friend WithEvents Label4 As System.Windows.Forms.Label
    ''' <summary>
    ''' Seven boxes txt_souSikyu01 to 07 are declared here. Their numbers run over the same 01 to 07
    ''' range as the second part of the txt_SikyuNN_MM names.
    ''' </summary>
    Friend WithEvents txt_souSikyu07 As System.Windows.Forms.TextBox
    Friend WithEvents txt_souSikyu06 As System.Windows.Forms.TextBox
    Friend WithEvents txt_souSikyu05 As System.Windows.Forms.TextBox
    Friend WithEvents txt_souSikyu04 As System.Windows.Forms.TextBox
    Friend WithEvents txt_souSikyu03 As System.Windows.Forms.TextBox
    Friend WithEvents txt_souSikyu02 As System.Windows.Forms.TextBox
    Friend WithEvents txt_souSikyu01 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The seven txt_Sasihiki boxes use the same 01 to 07 numbering as the txt_souSikyu boxes
    ''' above.
    ''' </summary>
    Friend WithEvents txt_Sasihiki01 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Sasihiki02 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Sasihiki03 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Sasihiki04 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Sasihiki05 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Sasihiki06 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Sasihiki07 As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    ''' <summary>
    ''' Visual Basic names ignore case, so this field already holds the name txt_Koujyo05. Declaring
    ''' that spelling again in this class would not compile.
    ''' </summary>
    Friend WithEvents txt_koujyo05 As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    ''' <summary>
    ''' The field name ToolTip is the same as its type's name, so inside this class a bare ToolTip
    ''' means the field; a declaration of that type must spell out System.Windows.Forms.ToolTip, as
    ''' this line does.
    ''' </summary>
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    ''' <summary>
    ''' cmd_Clear is declared WithEvents, so a handler in this class can attach to its Click event
    ''' with a Handles clause.
    ''' </summary>
    Friend WithEvents cmd_Clear As System.Windows.Forms.Button
    Friend WithEvents Label28 As System.Windows.Forms.Label
    ''' <summary>
    ''' PrintDialog and StatusStrip are also field names that hide their own type names, so each
    ''' uses the fully qualified type.
    ''' </summary>
    Friend WithEvents PrintDialog As System.Windows.Forms.PrintDialog
    Friend WithEvents StatusStrip As System.Windows.Forms.StatusStrip
    ''' <summary>
    ''' tsLbl_info is a ToolStripStatusLabel. It is not a Control, so it can only be shown inside a
    ''' strip, such as the StatusStrip declared just above.
    ''' </summary>
    Friend WithEvents tsLbl_info As System.Windows.Forms.ToolStripStatusLabel
    ''' <summary>
    ''' txt_Date and txtWareki are plain TextBox fields. Their contents are whatever text is typed
    ''' or set, with no date type enforced by the declaration.
    ''' </summary>
    Friend WithEvents txt_Date As System.Windows.Forms.TextBox
    Friend WithEvents txtWareki As System.Windows.Forms.TextBox

#Region "プライベート宣言"
    '==================================================================
    '   プライベート宣言
    '==================================================================
    '計算クラス宣言
    Private m_HousyuCalc As Housyu_Calc             '俸給計算
    ''' <summary>
    ''' These reference fields start as Nothing. Each calculator must be created before its first
    ''' use, or the call throws NullReferenceException.
    ''' </summary>
    Private m_SyakaiCalc As SyakaiHoken_Calc        '社会保険計算
    Private m_GensenCalc As SyouyoGensen_Calc       '源泉徴収計算

    ''' <summary>
    ''' This field holds the default value of INPUT_STATUS until code assigns it.
    ''' </summary>
    Private m_inputStatus As INPUT_STATUS      '入力状態
    ''' <summary>
    ''' A Boolean field starts as False, so the form counts as unchanged until code sets this flag.
    ''' </summary>
    Private m_blnChanged As Boolean             'データ変更フラグ

    '--------------------------------------------------------------
    Dim m_strCompanyDirectory As String         '会社ディレクトリ
    ''' <summary>
    ''' Dim at class level declares a Private field, the same access as the Private fields above.
    ''' </summary>
    Dim m_strDataDirectory As String            'データディレクトリ
    ''' <summary>
    ''' These String fields start as Nothing, not as text. Code that calls a String method on one of
    ''' them before it is assigned throws NullReferenceException.
    ''' </summary>
    Dim m_strCompanyFile As String              '会社マスターファイル
    Dim m_strEmployeeFile As String             '個人マスターファイル
    Dim m_strSyouyoFile As String               '賞与テーブルファイル
    ''' <summary>
    ''' JigyoshoFilePass and JyugyoinFilePass drop the m_str prefix, but because they are declared
    ''' with Dim they are still Private fields.
    ''' </summary>
    Dim JigyoshoFilePass As String              ' 会社マスターファイル フルパス
    Dim JyugyoinFilePass As String              '個人マスターファイル フルパス

    ''' <summary>
    ''' These grids hold controls typed as Object, so any member call on an element is late bound.
    ''' It compiles only with Option Strict Off, and a misspelt member fails at run time, not at
    ''' build.
    ''' </summary>
    Dim m_ChkDeleteGrid As Object()             '削除チェックボックス
    ''' <summary>
    ''' Each of these arrays is Nothing until it is assigned. Reading Length or an element before
    ''' then throws NullReferenceException.
    ''' </summary>
    Dim m_CmdKojinGrid As Object()              '個人選択ボタン
    Dim m_SikyuTitleGrid As Object()            '支給項目タイトル
    Dim m_KoujyoTitleGrid As Object()           '控除項目タイトル
    ''' <summary>
    ''' Object(,) fixes the rank at two. ReDim can change the bounds but not the rank, and ReDim
    ''' Preserve may only resize the last dimension, so adding rows while keeping data means the row
    ''' index must be the second one.
    ''' </summary>
    Dim m_MasterDataGrid As Object(,)           '社員名マスター
    ''' <summary>
    ''' The payment grid is two-dimensional, like the master grid. If code reads it side by side
    ''' with the deduction grid, each index must stay inside both arrays' bounds, or the access
    ''' throws IndexOutOfRangeException.
    ''' </summary>
    Dim m_SikyuDataGrid As Object(,)            '支給項目Gridデータ
    Dim m_KoujyoDataGrid As Object(,)           '控除項目Gridデータ
    ''' <summary>
    ''' Unlike the three grids above, this one is one-dimensional, so it is indexed by a single
    ''' position.
    ''' </summary>
    Dim m_CmbKojinKindGrid As Object()          '給与種類Gridデータ
    '--------------------------------------------------------------
    Dim m_ControlArray_Focus As Object
#End Region

End Class
