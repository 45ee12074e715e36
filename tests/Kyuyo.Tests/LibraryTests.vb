Imports System.Collections.Generic
Imports System.Text
Imports Library

''' <summary>
''' Each test checks the shared Library helpers against a real file in a fresh temporary folder or
''' against plain values, reading any written file back as Shift_JIS text.
''' </summary>
Public Class LibraryTests

    Private Shared ReadOnly SJIS As Encoding = Encoding.GetEncoding("Shift_JIS")

    ''' <summary>A data file as the forms write it: header encrypted whole, each quoted field encrypted, plain commas.</summary>
    <Fact>
    Public Sub DataFile_WrittenEncrypted_ReadsBackThroughCsvControlAndTempCreate()
        ' The GUID makes the folder unique for each run, and the trailing separator is needed
        ' because later paths are built by plain concatenation, as in dir & file name.
        Dim dir As String = Path.Combine(Path.GetTempPath(), "kyuyo_lib_" & Guid.NewGuid().ToString("N")) & Path.DirectorySeparatorChar
        Directory.CreateDirectory(dir)
        Try
            ' The second row holds an embedded quote and an empty field so that both are checked
            ' through encryption and reading back; KillComma turns 1,234,567 into 1234567 before
            ' it is quoted.
            Dim rows As String()() = {New String() {"0001", "山田　太郎", "1,234,567"}, New String() {"0002", "a""b", ""}}
            ' The header is encrypted as one string, quotes and commas included, while each data
            ' field below is quoted and encrypted alone and joined with plain commas.
            Dim text As String = CommonHenkan.EncryptString("""社員コード"",""氏名"",""支給額""") & vbCrLf
            For Each r As String() In rows
                Dim fields As New List(Of String)
                For Each v As String In r
                    fields.Add(CommonHenkan.EncryptString("""" & CommonLibrary.KillComma(v) & """"))
                Next
                text &= String.Join(",", fields) & vbCrLf
            Next
            ' By the naming test below, SYOUYO with 2013 and 4 gives S_2013_04.csv.
            Dim fileName As String = dir & CommonLibrary.GetCSVFileName(CSV_KIND.SYOUYO, 2013, 4)
            Call New CsvControl(fileName).Write(text)

            ' Written as given: nothing but ASCII cipher text, commas and line breaks.
            Assert.Equal(text, File.ReadAllText(fileName, SJIS))
            ' The cipher text holds no double quote, so every quote in the fields is hidden inside
            ' the encryption.
            Assert.DoesNotContain("""", text)

            Dim data(50, 46) As String
            ' The asserts show that the header is skipped and the rows fill from index 0; data(2,
            ' 0) staying Nothing shows that only the two data rows were stored.
            Call New CsvControl(fileName).Read(data, 2, 50)
            Assert.Equal({"0001", "山田　太郎", "1234567", "0002", "a""b", "", Nothing},
                         {data(0, 0), data(0, 1), data(0, 2), data(1, 0), data(1, 1), data(1, 2), data(2, 0)})

            ' csvRead decrypts into TEMP.csv in the given folder and records its path in
            ' Common.TempFilePass; each field comes out quoted again, and a"b keeps its bare inner
            ' quote.
            TempCreate.csvRead(fileName, dir)
            Assert.Equal(dir & "TEMP.csv", Common.TempFilePass)
            Assert.Equal("""社員コード"",""氏名"",""支給額""" & vbCrLf & """0001"",""山田　太郎"",""1234567""" & vbCrLf & """0002"",""a""b"",""""" & vbCrLf,
                         File.ReadAllText(Common.TempFilePass, SJIS))
            TempCreate.TempDelete()
            Assert.False(File.Exists(dir & "TEMP.csv"))

            ' A new company file holds only the plain header (mdl_Kyuyo); it reads back unchanged.
            Call New CsvControl(dir & "company.csv").Write(Common.CSV_DATA_TEMP)
            TempCreate.csvRead(dir & "company.csv", dir)
            ' The plain header passes through csvRead unchanged, apart from the line break that
            ' follows it.
            Assert.Equal(Common.CSV_DATA_TEMP & vbCrLf, File.ReadAllText(Common.TempFilePass, SJIS))
            TempCreate.TempDelete()
        Finally
            ' The folder is removed even when an assertion fails.
            Directory.Delete(dir, True)
        End Try
    End Sub

    <Fact>
    Public Sub GetCSVFileName_NamesEachKind()
        ' Year and month are accepted as strings or numbers; the month is padded to two digits,
        ' NENCHO drops the month, and GENSEN pads 999 to 0999.
        Assert.Equal("K_2013_04.csv", CommonLibrary.GetCSVFileName(CSV_KIND.KYUYO, "2013", 4))
        Assert.Equal("S_2013_12.csv", CommonLibrary.GetCSVFileName(CSV_KIND.SYOUYO, 2013D, "12"))
        Assert.Equal("N_2013.csv", CommonLibrary.GetCSVFileName(CSV_KIND.NENCHO, "2013", 0))
        Assert.Equal("G_0999.csv", CommonLibrary.GetCSVFileName(CSV_KIND.GENSEN, 999, 0))
    End Sub

    <Fact>
    Public Sub Validators_ReturnEmptyOrMessageCode()
        ' digits: commas allowed, digit count, range, empty
        Assert.Equal("", CommonLibrary.fncIsValidDigit("99,999,999", 8, 0, 99999999, False))
        ' The last argument lets an empty value pass when True; with False, empty gives ERR0005.
        Assert.Equal("", CommonLibrary.fncIsValidDigit("", 2, 0, 99, True))
        Assert.Equal("ERR0005", CommonLibrary.fncIsValidDigit("", 4, 1, 9999, False))
        Assert.Equal("ERR0001", CommonLibrary.fncIsValidDigit("-0005", 4, 1, 9999, False))
        Assert.Equal("ERR0009", CommonLibrary.fncIsValidDigit("12345", 4, 1, 9999, False))
        ' 0000 has the right length but is below the minimum of 1, so the range check gives
        ' ERR0010.
        Assert.Equal("ERR0010", CommonLibrary.fncIsValidDigit("0000", 4, 1, 9999, False))
        Assert.Equal("ERR0001", CommonLibrary.fncIsValidDigit("1a", 8, True))
        ' strings: limit in Shift_JIS bytes
        Assert.Equal("", CommonLibrary.fncIsValidString("山田太郎", 8, False))
        ' Each kanji is two Shift_JIS bytes, so 山田太郎 fills the 8-byte limit exactly and the added
        ' a makes 9.
        Assert.Equal("ERR0009", CommonLibrary.fncIsValidString("山田太郎a", 8, False))
        Assert.Equal("ERR0005", CommonLibrary.fncIsValidString("", 20, False))
        ' postal codes and dates, in the boxes too
        Assert.Equal("", CommonLibrary.fncIsValidPostal("123-4567", False))
        Assert.Equal("ERR0009", CommonLibrary.fncIsValidPostal("123456", False))
        Assert.Equal("ERR0001", CommonLibrary.isValidZipCode(New TextBox With {.Text = "12a-4567"}))
        Assert.Equal("", CommonLibrary.isValidZipCode(New TextBox With {.Text = ""}))
        Assert.Equal("", CommonLibrary.fncIsValidDate("2012/02/29", False))
        ' 2013 is not a leap year, so 0229 fails the range check, while the form without slashes
        ' is accepted, as in 20130425 below.
        Assert.Equal("ERR0010", CommonLibrary.fncIsValidDate("20130229", False))
        Assert.Equal("ERR0005", CommonLibrary.fncIsValidDate("", False))
        Assert.Equal("", CommonLibrary.isValidday(New TextBox With {.Text = "20130425"}))
        Assert.Equal("ERR0010", CommonLibrary.isValidday(New TextBox With {.Text = "2013/13/01"}))
    End Sub

    <Fact>
    Public Sub AddCommaToDecimalKillComma_RoundTrip()
        Assert.Equal("1,234,567", CommonLibrary.AddComma("1234567"))
        Assert.Equal(1234567D, CommonLibrary.ToDecimal(CommonLibrary.AddComma(1234567D)))
        Assert.Equal("1234567", CommonLibrary.KillComma(CommonLibrary.AddComma("1234567")))
        Assert.Equal("-1,500", CommonLibrary.AddComma(CommonLibrary.ToDecimal("-1,500")))
        ' zero stays "0" (callers compare with "0"), empty and text stay as they are
        Assert.Equal("0", CommonLibrary.AddComma("0"))
        Assert.Equal("0", CommonLibrary.ToDecimal(DBNull.Value).ToString())
        Assert.Equal("", CommonLibrary.AddComma(""))
        Assert.Equal("abc", CommonLibrary.AddComma("abc"))
        Assert.Equal(0D, CommonLibrary.ToDecimal("abc"))
        ' AddComma keeps zero as "0", and ToZeroSuppress then turns that "0" into an empty string.
        Assert.Equal("", CommonLibrary.ToZeroSuppress(CommonLibrary.AddComma("0")))
    End Sub

    <Fact>
    Public Sub LenBAndConsecutiveCutting_CountShiftJisBytes()
        ' Half-width kana count one byte each and kanji two each: 2 + 4 × 2 = 10.
        Assert.Equal(10, CommonLibrary.LenB("ｶﾅ山田太郎"))
        Assert.Equal("ｶﾅ山田", CommonLibrary.fncConsecutiveCutting("ｶﾅ山田太郎", 0, 6))
        ' a double-byte character is not split
        Assert.Equal("ｶﾅ山", CommonLibrary.fncConsecutiveCutting("ｶﾅ山田太郎", 0, 5))
        Assert.Equal("0001", CommonLibrary.fncConsecutiveCutting("0001", 0, 10))
    End Sub

    <Fact>
    Public Sub JpnFormat_HeiseiAndReiwa()
        ' 2013 is Heisei 25 and 2020 is Reiwa 2, shown as 02; year, month and day are all
        ' zero-padded to two digits.
        Dim heisei As String = CommonLibrary.fncJpnFormat(New Date(2013, 4, 25))
        Assert.Equal("平成25年04月25日", heisei)
        Assert.Equal("平成25年", heisei.Substring(0, 5))
        Assert.Equal("令和02年04月01日", CommonLibrary.fncJpnFormat("2020/04/01"))
        Assert.Equal("平成25年", CommonLibrary.fncJpnFormat_Display("2013"))
    End Sub

End Class
