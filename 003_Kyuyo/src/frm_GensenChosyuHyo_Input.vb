' Declares one part of a Windows Forms input form: the text boxes, labels, status strip, status
' label and button it holds as Friend WithEvents fields, plus its private working state. Because
' the controls are WithEvents, any Handles clause in the class binds to whatever control the field
' currently holds, and assigning a new control moves that binding to it. The private state is
' class-level, so every part of the partial class shares it: file and directory path strings, a
' company row, a current employee row, a calculation object, a currency value, control arrays and
' a DML_MODE value.
Imports Library.General
Imports Library.Printing
Imports Library.Kyuyo.GensenChosyuHyo
Imports Microsoft.Win32
Imports Kyuyo.PermissionKyuyo

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frm_GensenChosyuHyo_Input
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナに必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend access lets code elsewhere in the same assembly read or replace this control.
    ''' Replacing it detaches the old control's Handles-bound events and attaches the new one's.
    ''' </summary>
    Friend WithEvents txt_valid As System.Windows.Forms.TextBox
    Friend WithEvents txt_seimei As System.Windows.Forms.TextBox
    Friend WithEvents lbl_seimei As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents txt_jyutakuKariireKoujyo As System.Windows.Forms.TextBox
    Friend WithEvents lbl_jyutakuKarireKoujyo As System.Windows.Forms.Label
    Friend WithEvents txt_quake As System.Windows.Forms.TextBox
    Friend WithEvents lbl_quake As System.Windows.Forms.Label
    Friend WithEvents hghg As System.Windows.Forms.Label
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents txt_memo1 As System.Windows.Forms.TextBox
    Friend WithEvents txt_sonpo As System.Windows.Forms.TextBox
    Friend WithEvents lbl_sonpo As System.Windows.Forms.Label
    Friend WithEvents txt_kojinNenkin As System.Windows.Forms.TextBox
    Friend WithEvents lbl_kojinnenkin As System.Windows.Forms.Label
    Friend WithEvents txt_haiguSyotoku As System.Windows.Forms.TextBox
    Friend WithEvents lbl_haiguSyotoku As System.Windows.Forms.Label
    Friend WithEvents txt_kokuminNenkin As System.Windows.Forms.TextBox
    Friend WithEvents lbl_kokuminNenkin As System.Windows.Forms.Label
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents txt_jyutakuKariireKanou As System.Windows.Forms.TextBox
    Friend WithEvents lbl_jyutakuKariireKanou As System.Windows.Forms.Label
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents Label133 As System.Windows.Forms.Label
    Friend WithEvents Label132 As System.Windows.Forms.Label
    Friend WithEvents Label131 As System.Windows.Forms.Label
    Friend WithEvents Label130 As System.Windows.Forms.Label
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents Label127 As System.Windows.Forms.Label
    Friend WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Label137 As System.Windows.Forms.Label
    Friend WithEvents Label136 As System.Windows.Forms.Label
    Friend WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents Label134 As System.Windows.Forms.Label
    Friend WithEvents Label145 As System.Windows.Forms.Label
    Friend WithEvents Label144 As System.Windows.Forms.Label
    Friend WithEvents Label143 As System.Windows.Forms.Label
    Friend WithEvents Label142 As System.Windows.Forms.Label
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents Label139 As System.Windows.Forms.Label
    Friend WithEvents Label140 As System.Windows.Forms.Label
    Friend WithEvents Label141 As System.Windows.Forms.Label
    Friend WithEvents Label138 As System.Windows.Forms.Label
    Friend WithEvents Label148 As System.Windows.Forms.Label
    Friend WithEvents Label147 As System.Windows.Forms.Label
    Friend WithEvents Label146 As System.Windows.Forms.Label
    Friend WithEvents lbl_otu As System.Windows.Forms.Label
    Friend WithEvents lbl_mijyukumono As System.Windows.Forms.Label
    Friend WithEvents Label160 As System.Windows.Forms.Label
    Friend WithEvents lbl_gaikoku As System.Windows.Forms.Label
    Friend WithEvents lbl_saigaisya As System.Windows.Forms.Label
    Friend WithEvents lbl_KIA As System.Windows.Forms.Label
    Friend WithEvents lbl_kinrogakusei As System.Windows.Forms.Label
    Friend WithEvents lbl_kafuMale As System.Windows.Forms.Label
    Friend WithEvents lbl_kafuSP As System.Windows.Forms.Label
    Friend WithEvents txt_syakai As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Inside the class, the bare name StatusStrip means this field, so the type is written with
    ''' its full namespace to avoid the clash.
    ''' </summary>
    Friend WithEvents StatusStrip As System.Windows.Forms.StatusStrip
    ''' <summary>
    ''' The Text of this ToolStripStatusLabel appears inside the StatusStrip field above, not as a
    ''' standalone control on the form.
    ''' </summary>
    Friend WithEvents tsLbl_info As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents cmd_zensyoku As System.Windows.Forms.Button
    Friend WithEvents txtWareki As System.Windows.Forms.TextBox

#Region "   Constant Defination"

#End Region

#Region "   Enumerated Defination"

#End Region

#Region "   Object Defination"


#End Region

#Region "   Window Handle Defination"


#End Region

#Region "   Variable Defination"

    ''' <summary>
    ''' These four strings share one declaration and are all Nothing until assigned. Code that joins
    ''' or compares them must allow for that before they are set.
    ''' </summary>
    Private m_strCompanyDirectory As String, m_strDataDirectory As String, m_strCompanyFile As String, m_strEmployeeFile As String
    ''' <summary>
    ''' A DataRow is a reference type, so edits made through this field change the same row object
    ''' that any other holder of the reference sees.
    ''' </summary>
    Private m_drCompany As DataRow

    ''' <summary>
    ''' Starts as Nothing, so reading a column through it before a row is assigned throws
    ''' NullReferenceException.
    ''' </summary>
    Private m_drCurrentEmp As DataRow
    ''' <summary>
    ''' Typed with the qualified name Library.GensenChosyu_Calc rather than through one of the
    ''' imported namespaces. It is Nothing until an instance is created and assigned.
    ''' </summary>
    Private m_calc As Library.GensenChosyu_Calc
    Private m_udtCurrency As GensenCurrency
    ''' <summary>
    ''' Declared without a size, so the array reference is Nothing until one is assigned. Indexing
    ''' it or reading its Length before then throws NullReferenceException. Together with the label
    ''' array below, it can group controls for indexed access.
    ''' </summary>
    Private m_txtCtrl() As TextBox
    ''' <summary>
    ''' Like the text box array, this stays Nothing until assigned. Pairing any index with the text
    ''' box array is only meaningful if both arrays are filled in matching order.
    ''' </summary>
    Private m_lblCtrl() As Label

    ''' <summary>
    ''' Holds the default value of DML_MODE until assigned: the zero value if DML_MODE is an enum,
    ''' or Nothing if it is a class.
    ''' </summary>
    Private m_dmlMode As DML_MODE

#End Region

End Class
