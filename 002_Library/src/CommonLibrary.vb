Imports System.Text
Imports System.Globalization

''' <summary>
''' Shared helpers for the forms: number and date formatting, input checks, byte lengths in
''' Shift_JIS and the data file names. Callers reach the members unqualified through
''' Imports Library.
''' The checks return "" when the input passes, otherwise the message code the caller shows:
''' ERR0005 必須入力, ERR0001 数字以外, ERR0009 桁数超過, ERR0010 不正な値・日付.
''' </summary>
Public Module CommonLibrary

#Region "数値"
    ''' <summary>Removes every comma.</summary>
    Public Function KillComma(ByVal value As String) As String
        If value Is Nothing Then Return ""
        Return value.Replace(",", "")
    End Function

    ''' <summary>"1,234" -> 1234. Nothing, DBNull, empty or non-numeric text gives 0.</summary>
    Public Function ToDecimal(ByVal value As Object) As Decimal
        Dim result As Decimal
        If value Is Nothing OrElse IsDBNull(value) Then Return 0D
        If Decimal.TryParse(KillComma(value.ToString()).Trim(), NumberStyles.Number, CultureInfo.CurrentCulture, result) Then
            Return result
        End If
        Return 0D
    End Function

    ''' <summary>Formats a number as #,##0 ("0" stays "0"); other text is returned as it is.</summary>
    Public Function AddComma(ByVal value As Object) As String
        Dim result As Decimal
        If value Is Nothing OrElse IsDBNull(value) Then Return ""
        If Decimal.TryParse(KillComma(value.ToString()).Trim(), NumberStyles.Number, CultureInfo.CurrentCulture, result) Then
            Return result.ToString("#,##0")
        End If
        Return value.ToString()
    End Function

    ''' <summary>A zero value is shown blank; anything else is returned unchanged.</summary>
    Public Function ToZeroSuppress(ByVal value As String) As String
        Dim result As Decimal
        If value Is Nothing Then Return ""
        If Decimal.TryParse(KillComma(value).Trim(), NumberStyles.Number, CultureInfo.CurrentCulture, result) AndAlso result = 0D Then
            Return ""
        End If
        Return value
    End Function
#End Region

#Region "文字列"
    ''' <summary>Removes every half- and full-width space.</summary>
    Public Function KillSpace(ByVal value As String) As String
        If value Is Nothing Then Return ""
        Return value.Replace(" ", "").Replace("　", "")
    End Function

    ''' <summary>Trims half- and full-width spaces at both ends.</summary>
    Public Function TrimSpace(ByVal value As String) As String
        If value Is Nothing Then Return ""
        Return value.Trim(" "c, "　"c)
    End Function

    ''' <summary>Byte length in Shift_JIS (full-width characters count 2).</summary>
    Public Function LenB(ByVal value As String) As Integer
        If value Is Nothing Then Return 0
        Return Encoding.GetEncoding("Shift_JIS").GetByteCount(value)
    End Function

    ''' <summary>
    ''' Cuts lenBytes Shift_JIS bytes from startByte (0-based). A double-byte character that
    ''' would be split at either end is left out.
    ''' </summary>
    Public Function fncConsecutiveCutting(ByVal value As String, ByVal startByte As Integer, ByVal lenBytes As Integer) As String
        If value Is Nothing Then Return ""
        Dim sjis As Encoding = Encoding.GetEncoding("Shift_JIS")
        Dim sb As New StringBuilder()
        Dim pos As Integer = 0
        For Each c As Char In value
            Dim size As Integer = sjis.GetByteCount(c.ToString())
            If pos >= startByte AndAlso pos + size <= startByte + lenBytes Then sb.Append(c)
            pos += size
            If pos >= startByte + lenBytes Then Exit For
        Next
        Return sb.ToString()
    End Function

    ''' <summary>"1234567" -> "123-4567"; other text is returned as it is.</summary>
    Public Function PostalFormat(ByVal value As String) As String
        If value Is Nothing Then Return ""
        If value.Length = 7 Then Return value.Substring(0, 3) & "-" & value.Substring(3)
        Return value
    End Function

    ''' <summary>
    ''' Finds the first row whose column col holds value and sets index to it. "" finds the
    ''' first empty row.
    ''' </summary>
    Public Function IsFind(ByVal data As String(,), ByVal col As Integer, ByVal value As String, Optional ByRef index As Integer = 0) As Boolean
        For i As Integer = 0 To UBound(data, 1)
            If data(i, col) = value Then
                index = i
                Return True
            End If
        Next
        Return False
    End Function

    ''' <summary>
    ''' Data file name in the company folder: K_yyyy_MM.csv (給与), S_yyyy_MM.csv (賞与),
    ''' N_yyyy.csv (年調), G_yyyy.csv (源泉). The month is ignored for the yearly files.
    ''' </summary>
    Public Function GetCSVFileName(ByVal kind As Common.CSV_KIND, ByVal year As Object, ByVal month As Object) As String
        Dim strYear As String = String.Format("{0:0000}", CInt(year))
        Select Case kind
            Case CSV_KIND.KYUYO
                Return "K_" & strYear & "_" & String.Format("{0:00}", CInt(month)) & ".csv"
            Case CSV_KIND.SYOUYO
                Return "S_" & strYear & "_" & String.Format("{0:00}", CInt(month)) & ".csv"
            Case CSV_KIND.NENCHO
                Return "N_" & strYear & ".csv"
            Case CSV_KIND.GENSEN
                Return "G_" & strYear & ".csv"
        End Select
        Return ""
    End Function
#End Region

#Region "日付"
    ''' <summary>ja-JP with the Japanese calendar, for era text such as 平成25年.</summary>
    Private Function JpnCulture() As CultureInfo
        Dim ci As New CultureInfo("ja-JP")
        ci.DateTimeFormat.Calendar = New JapaneseCalendar()
        Return ci
    End Function

    ''' <summary>Era date as ggyy年MM月dd日, e.g. 平成25年04月01日 (callers cut it with Substring).</summary>
    Public Function fncJpnFormat(ByVal value As Date) As String
        Return value.ToString("ggyy年MM月dd日", JpnCulture())
    End Function

    ''' <summary>
    ''' Era year text of a western year, e.g. "2013" -> 平成25年. The era is the one in force at the
    ''' end of that year. Text that is not a year gives "".
    ''' </summary>
    Public Function fncJpnFormat_Display(ByVal year As String) As String
        Try
            Return New Date(CInt(year), 12, 31).ToString("ggyy年", JpnCulture())
        Catch
            Return ""
        End Try
    End Function

    ''' <summary>"20130425" (or "2013/04/25") -> 2013年4月25日; other text is returned as it is.</summary>
    Public Function fncFormatYYYYMD(ByVal value As String) As String
        Dim d As Date
        If value Is Nothing Then Return ""
        If Date.TryParseExact(value.Replace("/", ""), "yyyyMMdd", CultureInfo.InvariantCulture, DateTimeStyles.None, d) Then
            Return d.ToString("yyyy年M月d日")
        End If
        Return value
    End Function

    ''' <summary>"201304" (or "2013/04") -> 2013年4月; other text is returned as it is.</summary>
    Public Function fncFormatYYYYM(ByVal value As String) As String
        Dim d As Date
        If value Is Nothing Then Return ""
        If Date.TryParseExact(value.Replace("/", ""), "yyyyMM", CultureInfo.InvariantCulture, DateTimeStyles.None, d) Then
            Return d.ToString("yyyy年M月")
        End If
        Return value
    End Function

    ''' <summary>"yyyyMMdd" -> "yyyy/MM/dd"; "" stays "", other text is returned as it is.</summary>
    Public Function DateFormat(ByVal value As String) As String
        If value Is Nothing Then Return ""
        If value.Length = 8 Then Return value.Substring(0, 4) & "/" & value.Substring(4, 2) & "/" & value.Substring(6, 2)
        Return value
    End Function
#End Region

#Region "入力チェック"
    ''' <summary>
    ''' Digits only (commas allowed), at most maxLength digits, within min..max.
    ''' </summary>
    Public Function fncIsValidDigit(ByVal text As String, ByVal maxLength As Integer, ByVal min As Decimal, ByVal max As Decimal, ByVal allowEmpty As Boolean) As String
        Dim strErr As String = fncIsValidDigit(text, maxLength, allowEmpty)
        If strErr <> "" OrElse KillComma(text) = "" Then Return strErr
        Dim value As Decimal = CDec(KillComma(text))
        If value < min OrElse max < value Then Return "ERR0010"
        Return ""
    End Function

    ''' <summary>Digits only (commas allowed), at most maxLength digits.</summary>
    Public Function fncIsValidDigit(ByVal text As String, ByVal maxLength As Integer, ByVal allowEmpty As Boolean) As String
        Dim digits As String = KillComma(text)
        If digits = "" Then
            If allowEmpty Then Return ""
            Return "ERR0005"
        End If
        For Each c As Char In digits
            If c < "0"c OrElse "9"c < c Then Return "ERR0001"
        Next
        If digits.Length > maxLength Then Return "ERR0009"
        Return ""
    End Function

    ''' <summary>At most maxBytes Shift_JIS bytes.</summary>
    Public Function fncIsValidString(ByVal text As String, ByVal maxBytes As Integer, ByVal allowEmpty As Boolean) As String
        If String.IsNullOrEmpty(text) Then
            If allowEmpty Then Return ""
            Return "ERR0005"
        End If
        If LenB(text) > maxBytes Then Return "ERR0009"
        Return ""
    End Function

    ''' <summary>A postal code as "1234567" or "123-4567".</summary>
    Public Function fncIsValidPostal(ByVal text As String, ByVal allowEmpty As Boolean) As String
        If String.IsNullOrEmpty(text) Then
            If allowEmpty Then Return ""
            Return "ERR0005"
        End If
        If text.Length = 8 AndAlso text.IndexOf("-") = 3 Then text = text.Remove(3, 1)
        For Each c As Char In text
            If c < "0"c OrElse "9"c < c Then Return "ERR0001"
        Next
        If text.Length <> 7 Then Return "ERR0009"
        Return ""
    End Function

    ''' <summary>A date as "yyyyMMdd" or "yyyy/MM/dd" (also "yyyy/M/d").</summary>
    Public Function fncIsValidDate(ByVal text As String, ByVal allowEmpty As Boolean) As String
        Dim d As Date
        If String.IsNullOrEmpty(text) Then
            If allowEmpty Then Return ""
            Return "ERR0005"
        End If
        If Not Date.TryParseExact(text, New String() {"yyyyMMdd", "yyyy/MM/dd", "yyyy/M/d"}, CultureInfo.InvariantCulture, DateTimeStyles.None, d) Then
            Return "ERR0010"
        End If
        Return ""
    End Function

    ''' <summary>The date in a box (empty passes).</summary>
    Public Function isValidday(ByVal txt As TextBox) As String
        Return fncIsValidDate(txt.Text, True)
    End Function

    ''' <summary>The postal code in a box (empty passes).</summary>
    Public Function isValidZipCode(ByVal txt As TextBox) As String
        Return fncIsValidPostal(txt.Text, True)
    End Function
#End Region

End Module
