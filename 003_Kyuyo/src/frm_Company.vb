' Holds the designer-managed half of a partial Windows Forms class: the text boxes, labels, group
' boxes, status strip and grid column objects, declared WithEvents so that handlers written with
' Handles clauses attach to them, plus private and public state fields. Dispose releases the
' designer's component container and then the form itself.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Company
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes sure the base form is disposed even if disposing the component
        ' container throws.
        Try
            ' The container is released only on an explicit Dispose call (disposing True), not
            ' from finalization; it stays Nothing when the form holds no components that need it,
            ' hence the check.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base call runs last so the form's own handle and child controls are released
            ' after the components they may rely on.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these are WithEvents fields, assigning a new control to one detaches Handles-bound
    ''' handlers from the old instance and attaches them to the new one.
    ''' </summary>
    Friend WithEvents txtSyouyoSikyu_3 As System.Windows.Forms.TextBox
    Friend WithEvents txtSyouyoSikyu_2 As System.Windows.Forms.TextBox
    Friend WithEvents txtSyouyoSikyu_1 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents txtPassward As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Grid columns kept as named fields let code refer to a column by its field rather than by a
    ''' fixed index, so reordering columns does not shift those references.
    ''' </summary>
    Friend WithEvents dgv_c_code As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_c_no As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_c_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_c_abbrev As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_c_phone As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_c_postal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_c_address As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_Address2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_c_leader As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_c_bank As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_c_siten As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_c_yokinKind As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_c_kouzaNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_c_kouzaMeigi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_Kousei_Kyuyo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_Kousei_Syouyo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_Kenko_Kyuyo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_Kenko_Syouyo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_Kaigo_Kyuyo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_Kaigo_Syouyo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_Koyohoken As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_Kyuyo_Sikyu1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_Kyuyo_Sikyu2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_Kyuyo_Sikyu3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_Kyuyo_Sikyu4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_Kyuyo_Sikyu5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_Kyuyo_Koujo1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_Kyuyo_Koujo2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_Syouyo_Sikyu1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_Syouyo_Sikyu2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_Syouyo_Sikyu3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_Syouyo_Sikyu4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_Syouyo_Sikyu5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_Syouyo_Koujo1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_Syouyo_Koujo2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_Syouyo_Koujo3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_c_year As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_c_deleteFlg As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents passward As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grpPass As System.Windows.Forms.GroupBox
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents guide As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lblKaishaNM As System.Windows.Forms.Label
    Friend WithEvents Txt_yubin As System.Windows.Forms.TextBox
    Friend WithEvents txtWareki As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Until assigned, this holds the zero value of DML_MODE.
    ''' </summary>
    Private m_CurrentDMLmode As DML_MODE
    ''' <summary>
    ''' Starts False when the form is created.
    ''' </summary>
    Private m_blnChanged As Boolean
    ''' <summary>
    ''' These public strings are Nothing until set; in VB string concatenation and comparison with
    ''' "" treat Nothing as empty, but .NET string methods called on them throw.
    ''' </summary>
    Public Foldar_Pass As String
    Public FileName As String
    Public Employee_FileName As String
    Public M_FILE_NAME As String


    ''' <summary>
    ''' Declared without a size, these arrays are Nothing until assigned or ReDim'd, so indexing
    ''' them or reading Length before then raises NullReferenceException.
    ''' </summary>
    Private Back_KaishaCD() As String
    Private Back_KaishaNM() As String
    ''' <summary>
    ''' Starts at 0 until assigned.
    ''' </summary>
    Private Back_dgvRowcount As Integer
    ''' <summary>
    ''' Nothing until assigned; not visible outside the form, unlike the public path fields above.
    ''' </summary>
    Private TempFilePass As String
End Class
