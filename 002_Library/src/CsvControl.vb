Imports System.IO
Imports System.Text

''' <summary>
''' One data file: Write puts the prepared (already encrypted) text into it, Read gives back the
''' decrypted fields without their quotes.
''' </summary>
Public Class CsvControl

    Private filePath As String

    Public Sub New(ByVal fullPath As String)
        filePath = fullPath
    End Sub

    ''' <summary>Writes the text as it is, Shift_JIS, replacing the file.</summary>
    Public Sub Write(ByVal text As String)
        File.WriteAllText(filePath, text, Encoding.GetEncoding("Shift_JIS"))
    End Sub

    ''' <summary>
    ''' Reads at most maxRows lines from line startLine (1 = header) into data(row, column). Each
    ''' field is decrypted and its surrounding quotes removed. Empty lines are skipped.
    ''' </summary>
    Public Sub Read(ByRef data As String(,), ByVal startLine As Integer, ByVal maxRows As Integer)
        Dim lines() As String = File.ReadAllLines(filePath, Encoding.GetEncoding("Shift_JIS"))
        Dim row As Integer = 0
        For i As Integer = startLine - 1 To lines.Length - 1
            If row >= maxRows OrElse row > UBound(data, 1) Then Exit For
            If lines(i) = "" Then Continue For
            Dim fields() As String = lines(i).Split(","c)
            For j As Integer = 0 To Math.Min(fields.Length - 1, UBound(data, 2))
                Dim value As String = CommonHenkan.DecryptString(fields(j))
                If value.Length >= 2 AndAlso value.StartsWith("""") AndAlso value.EndsWith("""") Then
                    value = value.Substring(1, value.Length - 2)
                End If
                data(row, j) = value
            Next
            row += 1
        Next
    End Sub

End Class
