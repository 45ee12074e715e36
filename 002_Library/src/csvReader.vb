' Reads and writes CSV files in one directory. Reading goes through the Jet OLE DB text driver,
' with the directory as the data source and each file queried as a table. Writing builds the text
' in memory, saves it as Shift_JIS to a name_TEMP file, and then replaces the target by renaming.
' Open must be called before ExecuteReader, and TextHeader must be set before Open, because the
' header flag is put into the connection string there.
Imports System.Collections.Generic
Imports System.Text
Imports System.Data.OleDb
Public Class csvReader
    Implements IDisposable

    Private connector As New OleDbConnection()

    ''' <summary>
    ''' Joined directly to file names, so it needs a trailing path separator.
    ''' </summary>
    Private directoryPath As String

    Public Sub New(ByVal p_directoryPath As String)
        directoryPath = p_directoryPath
    End Sub

    Public Sub Open()
        ' The HDR value comes from the Yes or No string held behind TextHeader and tells the
        ' driver whether each file's first line holds column names.
        Dim ConnectString As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & directoryPath & ";Extended Properties=""text;HDR=" & textHeaderValid & ";FMT=Delimited"""
        connector.ConnectionString = ConnectString
        Try
            connector.Open()
        Catch ex As Exception
            Throw ex

        End Try

    End Sub

    Public Sub Close()
        ' Closes only a connection that is not already closed, so Close can be called more than
        ' once and again from Dispose.
        If connector.State <> ConnectionState.Closed Then
            connector.Close()
        End If
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Close()
        connector.Dispose()
    End Sub
    Public Function ExecuteReader(ByVal sqlCmd As String) As DataTable
        Dim adp As New OleDbDataAdapter(sqlCmd, connector)
        Dim dt As New DataTable()
        Try
            ' A query that matches no rows returns an empty table; query errors are rethrown after
            ' the adapter is disposed.
            adp.Fill(dt)
        Catch ex As Exception
            Throw ex
        Finally
            adp.Dispose()
        End Try

        Return dt
    End Function

    Public Sub Write(ByVal fileName As String, ByRef table As DataTable, Optional ByVal header As String = "")

        Dim tempFile As String = fileName + "_TEMP"
        '同名のテンポラリファイルがあれば強制削除
        Try
            If My.Computer.FileSystem.FileExists(directoryPath + tempFile) Then
                My.Computer.FileSystem.DeleteFile(directoryPath + tempFile)
            End If

            Dim strCSV As String
            Dim i As Integer
            Dim j As Integer


            strCSV = header + vbNewLine
            ' An empty or missing header writes no header line, so the file starts with the data
            ' rows.
            If (String.IsNullOrEmpty(header)) Then
                strCSV = ""
            Else
                strCSV = header + vbNewLine
            End If

            For i = 0 To table.Rows.Count - 1
                For j = 0 To table.Columns.Count - 1
                    ' Each value is wrapped in double quotes after CommonLibrary.KillComma,
                    ' followed by a comma.
                    strCSV = strCSV + """" + CommonLibrary.KillComma(table.Rows(i).Item(j).ToString()) + ""","

                Next

                ' InStrRev is 1-based, so subtracting 1 gives the 0-based index of the row's last
                ' comma, and Remove cuts it off: "a","b", becomes "a","b" before the newline.
                strCSV = strCSV.Remove(InStrRev(strCSV, ",") - 1) + vbNewLine

            Next


            My.Computer.FileSystem.WriteAllText(directoryPath + tempFile, strCSV, False, Encoding.GetEncoding("Shift_JIS"))

            ' The existing file is deleted only after the temporary file has been fully written,
            ' so a failed write leaves the old file in place.
            If My.Computer.FileSystem.FileExists(directoryPath + fileName) Then
                My.Computer.FileSystem.DeleteFile(directoryPath + fileName)
            End If

            ' RenameFile takes only a new name, so fileName must not contain a path.
            My.Computer.FileSystem.RenameFile(directoryPath + tempFile, fileName)

        Catch ex As Exception
            '失敗時、テンポラリファイルは削除
            If My.Computer.FileSystem.FileExists(directoryPath + tempFile) Then
                My.Computer.FileSystem.DeleteFile(directoryPath + tempFile)
            End If
            Throw ex
        End Try

    End Sub
    Public Sub EncryptWrite(ByVal fileName As String, ByRef table As DataTable, Optional ByVal header As String = "")

        Dim tempFile As String = fileName + "_TEMP"
        '同名のテンポラリファイルがあれば強制削除
        Try
            If My.Computer.FileSystem.FileExists(directoryPath + tempFile) Then
                My.Computer.FileSystem.DeleteFile(directoryPath + tempFile)
            End If

            Dim strCSV As String
            Dim i As Integer
            Dim j As Integer


            ' Unlike Write, this method always writes a header line, even when header is empty.
            strCSV = CommonHenkan.EncryptString(header) + vbNewLine


            For i = 0 To table.Rows.Count - 1
                For j = 0 To table.Columns.Count - 1
                    ' The surrounding double quotes are inside the value passed to EncryptString,
                    ' while the separating commas stay outside it, so the trailing comma can still
                    ' be removed below.
                    strCSV = strCSV + CommonHenkan.EncryptString("""" + CommonLibrary.KillComma(table.Rows(i).Item(j).ToString()) + """") + ","

                Next

                strCSV = strCSV.Remove(InStrRev(strCSV, ",") - 1) + vbNewLine

            Next


            My.Computer.FileSystem.WriteAllText(directoryPath + tempFile, strCSV, False, Encoding.GetEncoding("Shift_JIS"))

            If My.Computer.FileSystem.FileExists(directoryPath + fileName) Then
                My.Computer.FileSystem.DeleteFile(directoryPath + fileName)
            End If

            My.Computer.FileSystem.RenameFile(directoryPath + tempFile, fileName)

        Catch ex As Exception
            '失敗時、テンポラリファイルは削除
            If My.Computer.FileSystem.FileExists(directoryPath + tempFile) Then
                My.Computer.FileSystem.DeleteFile(directoryPath + tempFile)
            End If
            Throw ex
        End Try

    End Sub

    ''' <summary>
    ''' Holds the literal Yes or No that TextHeader maps to and Open puts into the connection
    ''' string; it starts as Yes.
    ''' </summary>
    Private textHeaderValid As String = "Yes"
    Public Property TextHeader() As Boolean
        Get
            If textHeaderValid = "Yes" Then
                Return True

            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            If value Then
                textHeaderValid = "Yes"
            Else
                textHeaderValid = "No"

            End If
        End Set
    End Property

End Class
