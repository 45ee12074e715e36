Imports System.Text
Imports Library

''' <summary>
''' Reads data files as the forms do: the encrypted file is decrypted by TempCreate.csvRead into
''' TEMP.csv and queried through csvReader.
''' </summary>
Public Class CsvReaderTests
    Implements IDisposable

    ''' <summary>
    ''' Each test instance gets its own folder under the temp path. The separator is added at the
    ''' end because every path below is built by plain concatenation (m_dir &amp; fileName).
    ''' </summary>
    Private ReadOnly m_dir As String = Path.Combine(Path.GetTempPath(), "kyuyo_csv_" & Guid.NewGuid().ToString("N")) & Path.DirectorySeparatorChar

    ''' <summary>
    ''' The constructor encrypts this header as one whole line, while each row field is quoted and
    ''' encrypted on its own.
    ''' </summary>
    Private Const EMPLOYEE_HEADER As String = """社員コード"",""氏名"",""総支給額"",""支給日"",""退職年月日"""

    Public Sub New()
        Directory.CreateDirectory(m_dir)
        ' The four rows are out of code order, 0001 appears twice identically, and one name holds
        ' an apostrophe. The ORDER BY, GROUP BY and WHERE tests depend on each of these.
        WriteEncrypted("K_2014_04.csv", CommonHenkan.EncryptString(EMPLOYEE_HEADER), New String()() {
            New String() {"0003", "佐藤", "300000", "2014/04/25", ""},
            New String() {"0001", "鈴木", "250000", "2014/04/25", "2014/03/31"},
            New String() {"0002", "O'Brien", "90000", "2014/04/10", ""},
            New String() {"0001", "鈴木", "250000", "2014/04/25", "2014/03/31"}})
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Directory.Delete(m_dir, True)
    End Sub

    ''' <summary>Header line as given (none when Nothing), then each field quoted and encrypted on its own, joined by plain commas.</summary>
    Private Sub WriteEncrypted(ByVal fileName As String, ByVal headerLine As String, ByVal rows As String()())
        Dim sb As New StringBuilder()
        ' A Nothing header writes no header line, so the first line of the file is already data,
        ' as the no-header test needs.
        If headerLine IsNot Nothing Then sb.Append(headerLine & vbNewLine)
        For Each r As String() In rows
            ' Each value gets its double quotes before it is encrypted, so the quotes sit inside
            ' the encrypted text and only the separating commas stay plain.
            sb.Append(String.Join(",", Array.ConvertAll(r, Function(v) CommonHenkan.EncryptString("""" & v & """"))) & vbNewLine)
        Next
        File.WriteAllText(m_dir & fileName, sb.ToString(), Encoding.GetEncoding("Shift_JIS"))
    End Sub

    Private Function Query(ByVal fileName As String, ByVal sql As String, Optional ByVal header As Boolean = True) As DataTable
        Using reader As New csvReader(m_dir)
            reader.TextHeader = header
            reader.Open()
            Try
                ' Decrypts the chosen file into TEMP.csv in the same folder the reader was opened
                ' on, so every query names TEMP.csv whatever the source file was.
                TempCreate.csvRead(m_dir & fileName, m_dir)
                Return reader.ExecuteReader(sql)
            Finally
                ' This sits in Finally, so it also runs when ExecuteReader throws, as the last
                ' test makes it do four times.
                TempCreate.TempDelete()
            End Try
        End Using
    End Function

    <Fact>
    Public Sub SelectAll_TypesCodesAsTextAmountsAsNumbersEmptyAsNull()
        Dim dt As DataTable = Query("K_2014_04.csv", "SELECT * FROM TEMP.CSV ORDER BY 社員コード")

        ' The duplicate 0001 row is kept, so the count is 4, not 3.
        Assert.Equal(4, dt.Rows.Count)
        Assert.Equal(5, dt.Columns.Count)
        Assert.Equal("0001", dt.Rows(0)("社員コード"))
        Assert.Equal("0003", dt.Rows(3).Item(0).ToString().Substring(0, 4))
        Assert.Equal(Of Object)(300000D, dt.Rows(3)("総支給額"))
        ' Rows 0 and 1 are both 0001 after sorting: 250000 + 250000 = 500000, summed as decimals.
        Assert.True(CDec(dt.Rows(0)(2)) + CDec(dt.Rows(1)(2)) = 500000D)
        Assert.Equal("2014/03/31", dt.Rows(0)("退職年月日"))
        ' The empty 退職年月日 of 0003 comes back as DBNull, not as an empty string.
        Assert.True(IsDBNull(dt.Rows(3)("退職年月日")))
    End Sub

    <Fact>
    Public Sub ColumnList_OrderBy_AscAndDesc()
        ' The extra spaces, the mixed-case file name and the trailing space must all be accepted.
        Dim dt As DataTable = Query("K_2014_04.csv", "SELECT  社員コード,  氏名  FROM TEMP.csv  ORDER BY 社員コード ASC ")
        Assert.Equal(New String() {"社員コード", "氏名"}, dt.Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName).ToArray())
        Assert.Equal(New String() {"0001", "0001", "0002", "0003"}, dt.Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))).ToArray())

        ' Amounts sort as numbers: 90000 comes last when descending.
        dt = Query("K_2014_04.csv", "select 社員コード, 総支給額 from TEMP.csv order by 総支給額 desc")
        ' Descending order gives 300000, 250000, 250000, 90000. Sorted as text, "90000" would come
        ' first.
        Assert.Equal(New String() {"0003", "0001", "0001", "0002"}, dt.Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))).ToArray())
    End Sub

    <Fact>
    Public Sub Where_LiteralWithDoubledQuote_AndCompanyHeaderWithSpaces()
        ' The apostrophe is doubled as in SQL string literals, so the literal reads O'Brien.
        Dim dt As DataTable = Query("K_2014_04.csv", "SELECT * FROM TEMP.csv WHERE 氏名 = '" & "O'Brien".Replace("'", "''") & "'")
        Assert.Equal(1, dt.Rows.Count)
        Assert.Equal("0002", dt.Rows(0)("社員コード"))

        ' A new company file starts with the plain header of CSV_DATA_TEMP, names separated by ", ".
        WriteEncrypted("Company.csv", "事業所コード, 事業所名,処理年月", New String()() {
            New String() {"0001", "本社", "201404"},
            New String() {"0002", "支店", "201405"}})
        ' This header is plain and unencrypted, with a space after one comma, yet 事業所名 and 処理年月
        ' must still resolve.
        dt = Query("Company.csv", "SELECT 事業所名, 処理年月 FROM TEMP.csv " & " WHERE 事業所コード = '0002'")
        Assert.Equal(1, dt.Rows.Count)
        Assert.Equal("支店", dt.Rows(0)(0))
        ' ToString keeps this assertion true whether 処理年月 comes back as text or as a number.
        Assert.Equal("201405", dt.Rows(0)(1).ToString())
    End Sub

    <Fact>
    Public Sub GroupBy_GivesDistinctRowsOrderedByKeys()
        ' 支給日 sorts first: 0002 (2014/04/10) comes before 0001 and 0003 (2014/04/25). The
        ' duplicate 0001 collapses, which leaves three rows.
        Dim dt As DataTable = Query("K_2014_04.csv", "SELECT 社員コード,氏名,支給日 FROM TEMP.csv GROUP BY 支給日,社員コード,氏名 ")
        Assert.Equal(3, dt.Rows.Count)
        Assert.Equal(New String() {"0002", "0001", "0003"}, dt.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("社員コード"))).ToArray())
        Assert.Equal("社員コード", dt.Columns(0).ColumnName)
    End Sub

    <Fact>
    Public Sub NoHeader_NamesColumnsByPosition()
        WriteEncrypted("Table.csv", Nothing, New String()() {
            New String() {"0", "88000", "0"},
            New String() {"88000", "89000", "130"},
            New String() {"89000", "", "*"}})
        ' With header False, columns get positional names F1, F2, F3.
        Dim dt As DataTable = Query("Table.csv", "SELECT * FROM TEMP.csv", False)

        Assert.Equal(3, dt.Rows.Count)
        Assert.Equal("F1", dt.Columns(0).ColumnName)
        ' 88000 comes back as a Decimal, not as text.
        Assert.Equal(Of Object)(88000D, dt.Rows(1)(0))
        Assert.Equal(Of Object)("130", dt.Rows(1)(2))
        Assert.Equal("*", dt.Rows(2)(2).ToString())
        ' The empty middle field of the last row is DBNull.
        Assert.True(IsDBNull(dt.Rows(2)(1)))
    End Sub

    <Fact>
    Public Sub MissingFile_UnknownColumn_OtherSql_Throw()
        ' In order: a missing file, an unknown column in the select list, an unknown column in
        ' WHERE, and a statement that is not SELECT. ThrowsAny accepts any exception type.
        Assert.ThrowsAny(Of Exception)(Function() Query("K_2014_04.csv", "SELECT * FROM NOFILE.csv"))
        Assert.ThrowsAny(Of Exception)(Function() Query("K_2014_04.csv", "SELECT 社員コード, 住所9 FROM TEMP.csv"))
        Assert.ThrowsAny(Of Exception)(Function() Query("K_2014_04.csv", "SELECT * FROM TEMP.csv WHERE 住所9 = 'x'"))
        Assert.ThrowsAny(Of Exception)(Function() Query("K_2014_04.csv", "DELETE FROM TEMP.csv"))
    End Sub

End Class
