''' <summary>
''' Modal dialog shown by MessageDialog.Show. Its properties put the title, the message and three
''' button captions onto the form's controls. Each button's click handler records which button was
''' pressed and closes the form. The recorded value starts as CLOSED, so closing the form any other
''' way leaves CLOSED as the result.
''' </summary>
Friend Class frmMsgDialog

#Region "プロパティをEXEより操作"
    '■プロパティ(タイトルバー)
    Friend Property Title() As String
        Get
            Return Me.Text
        End Get
        Set(ByVal value As String)
            Me.Text = value
        End Set
    End Property

    '■プロパティ(メッセージ)
    Friend Property Message() As String
        Get
            Return Me.lblMsg.Text
        End Get
        Set(ByVal value As String)
            Me.lblMsg.Text = value
        End Set
    End Property

    '■プロパティ(ボタン1のテキスト)
    Friend Property Button1Text() As String
        Get
            Return Me.cmd1.Text
        End Get
        Set(ByVal value As String)
            ' An empty caption hides and disables the button instead of showing a blank one; any
            ' other text shows and enables it again, so the setter can safely be called more than
            ' once.
            If value = String.Empty Then
                Me.cmd1.Enabled = False
                Me.cmd1.Visible = False
            Else
                Me.cmd1.Enabled = True
                Me.cmd1.Visible = True
                Me.cmd1.Text = value
            End If
        End Set
    End Property

    '■プロパティ(ボタン2のテキスト)
    Friend Property Button2Text() As String
        Get
            Return Me.cmd2.Text
        End Get
        Set(ByVal value As String)
            If value = String.Empty Then
                Me.cmd2.Enabled = False
                Me.cmd2.Visible = False
            Else
                Me.cmd2.Enabled = True
                Me.cmd2.Visible = True
                Me.cmd2.Text = value
            End If
        End Set
    End Property

    '■プロパティ(ボタン3のテキスト)
    Friend Property Button3Text() As String
        Get
            Return Me.cmd3.Text
        End Get
        Set(ByVal value As String)
            If value = String.Empty Then
                Me.cmd3.Enabled = False
                Me.cmd3.Visible = False
            Else
                Me.cmd3.Enabled = True
                Me.cmd3.Visible = True
                Me.cmd3.Text = value
            End If
        End Set
    End Property

#End Region

    '■変数定義
    Private m_PressButton As MessageDialog.PRESS_BUTTON = MessageDialog.PRESS_BUTTON.CLOSED

    '■コマンドボタン1押下
    Private Sub cmd1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmd1.Click
        ' The result is recorded before Close, so it is already set when ShowDialog returns to
        ' MessageDialog.Show.
        Me.m_PressButton = MessageDialog.PRESS_BUTTON.CMD1
        Me.Close()
    End Sub

    '■コマンドボタン2押下
    Private Sub cmd2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmd2.Click
        Me.m_PressButton = MessageDialog.PRESS_BUTTON.CMD2
        Me.Close()
    End Sub

    '■コマンドボタン3押下
    Private Sub cmd3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmd3.Click
        Me.m_PressButton = MessageDialog.PRESS_BUTTON.CMD3
        Me.Close()
    End Sub

#Region "プロパティ："
    '■押下されたボタン()
    Friend ReadOnly Property GetPressButton() As MessageDialog.PRESS_BUTTON
        Get
            ' Read by MessageDialog.Show after ShowDialog returns and before the Using block
            ' disposes the form.
            Return Me.m_PressButton
        End Get
    End Property
#End Region



End Class
