' Returns the appSettings value under the given key as a string, read through AppSettingsReader.
Imports System.Configuration
Imports System.Drawing.Drawing2D

Public Class xmlEdit
    Public Shared Function ReadConfig(ByVal NodePath As String) As String
        Dim configAppSettings As New AppSettingsReader()
        Return configAppSettings.GetValue(NodePath, GetType(System.String)).ToString

    End Function
End Class
