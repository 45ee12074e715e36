Imports System.Text

''' <summary>
''' The per-field encryption of the data files. Each field is encrypted on its own and the
''' commas and line breaks between fields stay plain, so the cipher text is upper-case hex
''' (no comma, double quote or line break, and plain ASCII in Shift_JIS).
''' </summary>
Public Class CommonHenkan

    Private Const KEY As String = "KYUYO"

    ''' <summary>Encrypts one field (quotes included) or one whole header line.</summary>
    Public Shared Function EncryptString(ByVal value As String) As String
        Dim bytes As Byte() = Encoding.UTF8.GetBytes(If(value, ""))
        Dim sb As New StringBuilder(bytes.Length * 2)
        For i As Integer = 0 To bytes.Length - 1
            sb.Append((bytes(i) Xor CByte(AscW(KEY(i Mod KEY.Length)))).ToString("X2"))
        Next
        Return sb.ToString()
    End Function

    ''' <summary>
    ''' Gives back exactly what EncryptString was given. Text that is not cipher text (the plain
    ''' header that a new company file starts with) is returned as it is.
    ''' </summary>
    Public Shared Function DecryptString(ByVal value As String) As String
        If value Is Nothing OrElse value.Length Mod 2 <> 0 Then Return value
        Dim bytes(value.Length \ 2 - 1) As Byte
        For i As Integer = 0 To bytes.Length - 1
            Dim b As Byte
            If Not Byte.TryParse(value.Substring(i * 2, 2), Globalization.NumberStyles.AllowHexSpecifier, Nothing, b) _
                OrElse value.Substring(i * 2, 2).ToUpperInvariant() <> value.Substring(i * 2, 2) Then Return value
            bytes(i) = b Xor CByte(AscW(KEY(i Mod KEY.Length)))
        Next
        Return Encoding.UTF8.GetString(bytes)
    End Function

End Class
