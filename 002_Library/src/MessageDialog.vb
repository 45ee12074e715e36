''' <summary>
''' Shows frmMsgDialog modally with a title, a message and up to three button captions, and returns
''' which button closed it. A caption left empty hides that button, and the form is disposed only
''' after its result has been read.
''' </summary>
Public Class MessageDialog

    'DLL内のフォーム起動
    Public Overloads Shared Function Show( _
    ByVal title As String _
    , ByVal MsgText As String _
    , Optional ByVal cmd1Text As String = "" _
    , Optional ByVal cmd2Text As String = "" _
    , Optional ByVal cmd3Text As String = "" _
    ) As PRESS_BUTTON

        Using mdlg As New frmMsgDialog()
            mdlg.Title = title
            mdlg.Message = MsgText
            mdlg.Button1Text = cmd1Text
            mdlg.Button2Text = cmd2Text
            mdlg.Button3Text = cmd3Text
            mdlg.ShowDialog()

            Return mdlg.GetPressButton
        End Using


    End Function

#Region "プロパティ："
    '■押下されたボタン()
    Public Enum PRESS_BUTTON
        CMD1
        CMD2
        CMD3
        ''' <summary>
        ''' Returned when the form is closed without pressing any of the three buttons.
        ''' </summary>
        CLOSED
    End Enum
#End Region


End Class
