' Runs a progress form on its own STA background thread with its own modal message loop, so the
' calling thread can keep working while the form stays responsive. Show starts that thread and
' blocks until the form signals that it is on screen. Run builds the form from the cached fields,
' shows it modally and disposes it when it closes. The property setters store values in fields
' and, once the form exists, push each change onto the form's thread through Invoke. A cancel from
' the button or the close box only sets a flag that the caller reads through Canceled, and only
' Close actually ends the form.
Imports System.Reflection

Public Class ProgressDialog : Implements IDisposable

    ''' <summary>
    ''' Set on the form thread by the cancel button or a close attempt. The dialog itself never
    ''' stops on it; the form stays open until Close.
    ''' </summary>
    Private m_cancelDown As Boolean = False
    Private m_form As frm_Progress
    Private m_parentForm As Form
    Private m_threadEvent As Threading.ManualResetEvent
    ''' <summary>
    ''' Makes Show one-shot: it is never reset, so a second Show on the same instance returns at
    ''' once.
    ''' </summary>
    Private m_showed As Boolean = False
    ''' <summary>
    ''' Lets form_Closing tell a close started by Close apart from a user close, so that only the
    ''' former goes through.
    ''' </summary>
    Private m_closing As Boolean = False
    Private m_subThread As Threading.Thread

    Private m_prgTitle As String = String.Empty
    Private m_prgMessage As String = String.Empty
    Private m_prgMinimum As Integer = 0
    Private m_prgMaximum As Integer = 100
    Private m_prgValue As Integer = 0
    ''' <summary>
    ''' Milliseconds that EndProcess sleeps before closing, so the final progress state stays
    ''' visible; each Close overwrites it.
    ''' </summary>
    Private m_endProcWait As Integer = 500

    ''' <summary>
    ''' ダイアログの表示
    ''' </summary>
    ''' <param name="calledForm"></param>
    ''' <remarks></remarks>
    Public Sub Show(Optional ByVal calledForm As Form = Nothing)
        If m_showed Then Exit Sub
        m_showed = True

        m_cancelDown = False
        m_parentForm = calledForm

        ' The event starts unsignaled and form_Activated sets it, so WaitOne holds the caller
        ' until the form is up. The setters and Close therefore find m_form already created.
        m_threadEvent = New Threading.ManualResetEvent(False)
        m_subThread = New Threading.Thread(AddressOf Run)
        ' Background, so a dialog left open does not keep the process alive at exit.
        m_subThread.IsBackground = True
        ' Windows Forms needs a single-threaded apartment to run ShowDialog on this thread.
        m_subThread.SetApartmentState(Threading.ApartmentState.STA)
        m_subThread.Start()
        m_threadEvent.WaitOne()
        Threading.Thread.Sleep(150) 'ダイアログの生成待ち
    End Sub

    ''' <summary>
    ''' ダイアログのクローズ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub Close(Optional ByVal wait As Integer = 500)
        ' Invoke is synchronous, so Close blocks the caller for this wait too; with the default,
        ' that is about 500 ms.
        m_endProcWait = wait
        ' Must be set before EndProcess runs, or form_Closing would treat the close as a user
        ' cancel and refuse it.
        m_closing = True
        m_form.Invoke(New MethodInvoker(AddressOf EndProcess))
    End Sub

    ''' <summary>
    ''' Dispose
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub Dispose() Implements System.IDisposable.Dispose
        ' Run disposes the form once it closes, so a form still open is closed here (ending its
        ' modal loop, which re-enables the other windows) and its thread waited for.
        If m_form IsNot Nothing AndAlso Not m_closing Then Close(0)
        If m_subThread IsNot Nothing Then m_subThread.Join()
    End Sub

#Region "thread"

    ''' <summary>
    ''' スレッドの実行
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Run()
        SettingDialog()
        ' Blocks this thread until EndProcess closes the form; only then is the form disposed.
        m_form.ShowDialog()
        m_form.Dispose()
    End Sub

    ''' <summary>
    ''' フォームの生成と各種設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SettingDialog()
        m_form = New frm_Progress

        m_form.Text = m_prgTitle
        m_form.lblText.Text = m_prgMessage
        m_form.prgProgress.Minimum = m_prgMinimum
        m_form.prgProgress.Maximum = m_prgMaximum
        m_form.prgProgress.Value = m_prgValue

        AddHandler m_form.cmdCancel.Click, AddressOf cmdCancel_Click
        AddHandler m_form.Closing, AddressOf form_Closing
        AddHandler m_form.Activated, AddressOf form_Activated
        ' Without a window manager (Mono under Xvfb) a window is never activated; Shown still marks it on screen.
        AddHandler m_form.Shown, AddressOf form_Activated

        ' With a parent, the form is centred by hand over the parent's bounds. For example, a
        ' parent at Left 100 with Width 800 and a 300-wide dialog gives Left 100 + (500 \ 2) =
        ' 350.
        If m_parentForm Is Nothing Then
            m_form.StartPosition = FormStartPosition.CenterParent
        Else
            m_form.StartPosition = FormStartPosition.Manual
            m_form.Left = m_parentForm.Left + (m_parentForm.Width - m_form.Width) \ 2
            m_form.Top = m_parentForm.Top + (m_parentForm.Height - m_form.Height) \ 2
        End If
    End Sub

    ''' <summary>
    ''' Each Set helper runs on the form thread through Invoke and copies its cached field onto the
    ''' control.
    ''' </summary>
    Private Sub SetProgressMinimum()
        If Not m_form Is Nothing And Not m_form.IsDisposed Then
            m_form.prgProgress.Minimum = m_prgMinimum
        End If
    End Sub

    Private Sub SetProgressMaximun()
        If Not m_form Is Nothing And Not m_form.IsDisposed Then
            m_form.prgProgress.Maximum = m_prgMaximum
        End If
    End Sub

    Private Sub SetProgressValue()
        If Not m_form Is Nothing And Not m_form.IsDisposed Then
            m_form.prgProgress.Value = m_prgValue
        End If
    End Sub

    Private Sub SetTitle()
        If Not m_form Is Nothing And Not m_form.IsDisposed Then
            m_form.Text = m_prgTitle
        End If
    End Sub

    Private Sub SetMessage()
        If Not m_form Is Nothing And Not m_form.IsDisposed Then
            m_form.lblText.Text = m_prgMessage
        End If
    End Sub

    Private Sub EndProcess()
        Threading.Thread.Sleep(m_endProcWait)
        m_form.Close()
    End Sub

#End Region

#Region "Event"

    ''' <summary>
    ''' フォームのアクティブ化（表示完了の通知）
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub form_Activated(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Activated can fire again whenever the form regains focus, so the handler is dropped
        ' after the first call. A second Set coming from Shown leaves the event signaled.
        RemoveHandler m_form.Activated, AddressOf form_Activated

        m_threadEvent.Set()
    End Sub

    ''' <summary>
    ''' 中止ボタン押下時イベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        m_cancelDown = True
    End Sub

    ''' <summary>
    ''' フォームがXボタン押されたらキャンセル扱い（その場でフォームをクローズしない）
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub form_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        If Not m_closing Then
            m_cancelDown = True
            e.Cancel = True 'フォームをクローズしない
        End If
    End Sub

#End Region

    ''' <summary>
    ''' The field is always stored, so a value set before Show becomes the form's initial state in
    ''' SettingDialog; after Show, the change is pushed synchronously to the form thread.
    ''' </summary>
    Public Property MinimumValue As Integer
        Get
            Return m_prgMinimum
        End Get
        Set(ByVal value As Integer)
            m_prgMinimum = value
            If m_form IsNot Nothing Then
                m_form.Invoke(New MethodInvoker(AddressOf SetProgressMinimum))
            End If
        End Set
    End Property

    Public Property MaximumValue As Integer
        Get
            Return m_prgMaximum
        End Get
        Set(ByVal value As Integer)
            m_prgMaximum = value
            If m_form IsNot Nothing Then
                m_form.Invoke(New MethodInvoker(AddressOf SetProgressMaximun))
            End If
        End Set
    End Property

    ''' <summary>
    ''' ProgressBar rejects a Value outside Minimum..Maximum, so set the range before the value.
    ''' </summary>
    Public Property Value As Integer
        Get
            Return m_prgValue
        End Get
        Set(ByVal value As Integer)
            m_prgValue = value
            If m_form IsNot Nothing Then
                m_form.Invoke(New MethodInvoker(AddressOf SetProgressValue))
            End If
        End Set
    End Property

    ''' <summary>
    ''' プロパティでタイトル設定／取得（フォーム上のタイトルは使わない）
    ''' </summary>
    ''' <remarks></remarks>
    Public Property Title As String
        Get
            Return m_prgTitle
        End Get
        Set(ByVal value As String)
            ' The getter returns this cached value and never reads the form.
            m_prgTitle = value
            If m_form IsNot Nothing Then
                m_form.Invoke(New MethodInvoker(AddressOf SetTitle))
            End If
        End Set
    End Property

    ''' <summary>
    ''' プロパティでメッセージ設定／取得（フォーム上のラベルは使わない）
    ''' </summary>
    ''' <remarks></remarks>
    Public Property Message As String
        Get
            Return m_prgMessage
        End Get
        Set(ByVal value As String)
            m_prgMessage = value
            If m_form IsNot Nothing Then
                m_form.Invoke(New MethodInvoker(AddressOf SetMessage))
            End If
        End Set
    End Property

    ''' <summary>
    ''' プロパティでキャンセルボタン取得
    ''' </summary>
    ''' <remarks></remarks>
    Public ReadOnly Property Canceled As Boolean
        Get
            ' Since Show runs only once per instance, the flag stays True for the rest of the
            ' instance's life after a cancel.
            Return m_cancelDown
        End Get
    End Property


End Class
