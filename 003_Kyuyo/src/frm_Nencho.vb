' Designer-managed half of a partial Windows Forms class that declares the form's labels, seven
' numbered text boxes, a tooltip and a status strip with one label, alongside private state for
' company directories and file paths, company, employee and per-employee data tables, a 51-row
' text buffer, and change and delete flags. Dispose releases the designer's component container
' before handing off to the base form.
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frm_Nencho
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    ''' <summary>
    ''' The seven numbered text boxes are declared WithEvents so that Handles clauses can bind to
    ''' their events.
    ''' </summary>
    Friend WithEvents txt_Sashihiki_07 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Sashihiki_06 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Sashihiki_05 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Sashihiki_04 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Sashihiki_03 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Sashihiki_02 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Sashihiki_01 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A single ToolTip component can hold tip text for many controls.
    ''' </summary>
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    ''' <summary>
    ''' The status strip shows messages through the tsLbl_info label declared below.
    ''' </summary>
    Friend WithEvents StatusStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents tsLbl_info As System.Windows.Forms.ToolStripStatusLabel

#Region "定数定義"
#End Region

#Region "変数定義"

    ''' <summary>フォーカス確認用コントロール配列変数</summary>
    Private m_ControlArray_Focus As Object

    ''' <summary>入力モード</summary>
    Private m_inputStatus As INPUT_STATUS

    ''' <summary>データ変更チェック変数</summary>
    Private m_blnChanged As Boolean

    ''' <summary>削除フラグ</summary>
    Private m_blnDeleteFlg(50) As Boolean

    '会社用ディレクトリパス
    ''' <summary>会社の格納されているフォルダへのパス</summary>
    Private m_strCompanyDirectory As String

    ''' <summary>会社データの格納されているフォルダへのパス</summary>
    Private m_strDataDirectory As String

    '会社用ファイル
    ''' <summary>会社マスタファイル</summary>
    Private m_strCompanyFile As String

    ''' <summary>社員マスタファイル</summary>
    Private m_strEmployeeFile As String

    ''' <summary>年末調整マスタファイル</summary>
    Private m_strNenchoFile As String

    '会社用データテーブル
    ''' <summary>会社データテーブル</summary>
    Private m_drCompanyData As DataRow

    ''' <summary>社員マスタデータテーブル</summary>
    Private m_dtEmployeeTable As DataTable

    ''' <summary>年末調整マスタテーブル</summary>
    Private m_dtNenchoTable As DataTable

    ''' <summary>給与マスタデータテーブル　※社員数分</summary>
    Private m_dtKyuyoTable() As DataTable

    ''' <summary>賞与マスタデータテーブル　※社員数分</summary>
    Private m_dtSyouyoTable() As DataTable

    ''' <summary>画面内テキストボックスデータ</summary>
    Private m_strData(50, CSV_DATA.MAX_ELEMENT) As String

#End Region

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are released only on an explicit Dispose, since a finalizer call may find
            ' them already collected; components may also be Nothing.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' This sits in Finally so the base form is still disposed if a component throws while
            ' being disposed.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
