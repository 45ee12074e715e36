' Looks up message text by code in an XML file and shows it in a MessageBox. The file's path comes
' from the application setting "Message". The file is loaded into a DataSet on every call, and a
' row is picked from its Msg table by id. showMessage also fills numbered placeholders and takes
' the icon and button layout from the same row. Errors inside showMessage are shown through
' showErrorMessage instead of being passed to the caller.
Imports System.Data
Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports System.Drawing.Drawing2D

Public Class Message
    Private Shared Function GetSettingFilePath() As String
        Return Library.xmlEdit.ReadConfig("Message")
    End Function

    ''' <summary>
    ''' Returns the string column of the first Msg row whose id equals code, or an empty string when
    ''' no row matches; errors reading or parsing the file are rethrown.
    ''' </summary>
    Public Shared Function GetMessage(ByVal code As String) As String
        Dim settingFilePath As String = GetSettingFilePath()
        Dim ds As DataSet
        Dim drList() As DataRow
        Dim retStr As String = ""

        Try
            ds = New DataSet
            ds.ReadXml(settingFilePath)
            drList = ds.Tables("Msg").Select("id='" & code & "'")
            If 0 < drList.Length Then
                With drList(0)
                    retStr = .Item("string").ToString
                End With
            End If
            GetMessage = retStr
        Catch ex As Exception
            Throw ex
        End Try
        Return GetMessage
    End Function

    Public Shared Function showMessage(ByVal code As String, ByVal title As String, ByVal ParamArray replace() As String) As DialogResult
        Dim settingFilePath As String = GetSettingFilePath()
        Dim ds As DataSet
        Dim drList() As DataRow
        Dim msg As String = "メッセージがありません。"
        Dim buttons As MessageBoxButtons = MessageBoxButtons.OK
        Dim icons As MessageBoxIcon = MessageBoxIcon.Error
        Dim defaultButton As MessageBoxDefaultButton = MessageBoxDefaultButton.Button1

        Try
            ds = New DataSet
            ds.ReadXml(settingFilePath)
            drList = ds.Tables("Msg").Select("id='" & code & "'")
            If 0 < drList.Length Then
                With drList(0)
                    msg = .Item("string").ToString
                    'Replace
                    For i As Integer = 0 To replace.Length - 1
                        ' Placeholders are numbered from 1: replace(0) fills %s1, replace(1) fills
                        ' %s2, and so on, and an empty argument leaves its placeholder unchanged.
                        ' Example: "%s1 not found" with replace = {"A"} becomes "A not found".
                        If Not replace(i).Equals("") Then
                            msg = msg.Replace("%s" & i + 1, replace(i))
                        End If
                    Next

                    ' The icon, button and defaultbutton columns are converted to the MessageBox
                    ' enums, so they must hold values those enums accept; when no row matches, the
                    ' OK button, Error icon and first default button set above are used.
                    icons = CType(.Item("icon"), MessageBoxIcon)
                    buttons = CType(.Item("button"), MessageBoxButtons)
                    defaultButton = CType(.Item("defaultbutton"), MessageBoxDefaultButton)
                End With

            End If

            Return MessageBox.Show(msg, title, buttons, icons, defaultButton)
        Catch ex As Exception
            ' After the error is shown, the function ends with no Return, so the caller gets the
            ' default DialogResult value.
            showErrorMessage("メッセージボックス", ex)
        End Try
    End Function

    Public Shared Sub showErrorMessage(ByVal title As String, ByVal ex As Exception)
        Dim msg As String
        Dim buttons As MessageBoxButtons
        Dim icons As MessageBoxIcon

        msg = ex.Message
        icons = MessageBoxIcon.Error
        buttons = MessageBoxButtons.OK

        MessageBox.Show(msg, title, buttons, icons)

    End Sub
    Public Shared Sub showErrorMessage(ByVal title As String, ByVal ex As SqlException)
        Dim msg As String
        Dim buttons As MessageBoxButtons
        Dim icons As MessageBoxIcon

        ' This overload is chosen when the argument is typed as SqlException, and it puts the
        ' error code on its own line above the message.
        msg = ex.ErrorCode & vbNewLine & ex.Message
        icons = MessageBoxIcon.Error
        buttons = MessageBoxButtons.OK

        MessageBox.Show(msg, title, buttons, icons)

    End Sub

End Class
