' Declares part of a Windows Forms form: the disposal of its designer-managed components, the grid
' text columns, the button and the two text boxes it holds as WithEvents fields, and private
' fields that keep the form's state, such as the current DML mode, the valid, changed and error
' flags, and the Excel output directory and file name. Members declared here are meant to be read
' and set by the form's other partial parts.
Imports System.Data.Common
Imports System.Data.OleDb
Imports Report

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frm_Employee
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes sure the base form's Dispose still runs even if releasing the
        ' component container throws.
        Try
            ' Components are released only on an explicit Dispose (disposing is True), not on the
            ' finalizer path, and only when the container was ever created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Runs in every case so the base Form releases its window handle and child controls
            ' after the container.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses in the form's other partial parts attach to the events of
    ''' these grid columns and controls.
    ''' </summary>
    Friend WithEvents dgv_c_address2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_c_gender As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_c_birth As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_c_bank As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_c_siten As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_c_yokin As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_c_kouza As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_c_syakai As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_c_housyu As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_c_kaigo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_c_koyou As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_c_fuyou As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_c_gensen As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_c_rousai As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_c_koyou_kbn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_c_6month As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_c_Not6month As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_c_taisyoku As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_C_kazei As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cmd_Select As System.Windows.Forms.Button
    Friend WithEvents txtWareki As System.Windows.Forms.TextBox
    Friend WithEvents txtWareki2 As System.Windows.Forms.TextBox

    ''' <summary>個人情報区分</summary>
    Private m_showGroup As Library.Common.KOJIN_KIND

    ''' <summary>
    ''' オブジェクト間の遷移に使われる変数
    ''' </summary>
    Private m_calledForm As CALLED_FORM

    ''' <summary>
    ''' 現在の処理状態
    ''' </summary>
    Private m_CurrentDMLmode As DML_MODE

    ''' <summary>
    ''' Two-dimensional string array that is Nothing until it is assigned, so code must check it or
    ''' set its bounds before indexing.
    ''' </summary>
    Private m_strData(,) As String
    ''' <summary>
    ''' フォームのコントロールを順番に指定するときに使われる配列
    ''' </summary>
    Private m_ctrlArray As Object

    ''' <summary>入力エラーがない場合は True が代入される</summary>
    Private m_blnValidKey As Boolean
    ''' <summary>フォームの状態が変化している場合に True が代入される</summary>
    Private m_blnChanged As Boolean

    ''' <summary>エラーがある場合に True が代入される</summary>
    Private m_blnError As Boolean

    ''' <summary>エクセル出力先ディレクトリ</summary>
    Private m_strDirectory As String

    ''' <summary>エクセル出力先ファイル名</summary>
    Private m_strFileName As String
End Class
