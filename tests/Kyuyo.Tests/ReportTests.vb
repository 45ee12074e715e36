Imports Report

''' <summary>
''' Each print call writes its report as text to a file in the folder that REPORT_PRINT_DIR names,
''' and these tests read that file back.
''' </summary>
Public Class ReportTests

    ''' <summary>
    ''' 給与台帳: 12 rows print as a page of ten and a page of two, the totals on the first page only;
    ''' with no rows one header-only page prints.
    ''' </summary>
    <Fact>
    Public Sub subPrintKyuyoDaicho_PagesTenRowsAndTotalsOnFirstPage()
        Dim dir As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(dir)
        Environment.SetEnvironmentVariable("REPORT_PRINT_DIR", dir)
        Dim outFile As String = Path.Combine(dir, "rep_KyuyoDaicho.txt")
        ' Splits the printed text into pages, each page into its lines.
        Dim pages = Function() File.ReadAllText(outFile).Split({"Report: rep_KyuyoDaicho"}, StringSplitOptions.RemoveEmptyEntries) _
                        .Select(Function(p) p.Split({vbCrLf, vbLf}, StringSplitOptions.None)).ToArray()
        ' The DaichoHeader row of a page: the line after its column names.
        Dim headerRow = Function(page As String()) page(Array.IndexOf(page, "[DaichoHeader]") + 2).Split(CChar(vbTab))
        Try
            ' Each header value is H plus its index, so a printed value shows which column it came
            ' from.
            Dim header(Report.Report.col_DaichoHeader.MAX_ELEMENT - 1) As String
            For j As Integer = 0 To UBound(header)
                header(j) = "H" & j
            Next
            Dim data(12, Report.Report.col_DaichoMaster.MAX_ELEMENT - 1) As String
            For i As Integer = 0 To 11
                data(i, Report.Report.col_DaichoMaster.ColumnNo) = CStr(i + 1)
                data(i, Report.Report.col_DaichoMaster.Name) = "社員" & (i + 1)
            Next
            ' This last row has only a Name and no ColumnNo, and the asserts show that it is never
            ' printed.
            data(12, Report.Report.col_DaichoMaster.Name) = "読まれない行"

            Report.Report.subPrintKyuyoDaicho(header, data, "TestPrinter")

            Dim printed = pages()
            ' Twelve rows at ten to a page give two pages, holding 10 and 2 rows.
            Assert.Equal(2, printed.Length)
            Assert.Contains("Printer: TestPrinter", printed(0))
            Assert.Equal(10, printed(0).Count(Function(l) l.Contains("社員")))
            Assert.Equal(2, printed(1).Count(Function(l) l.Contains("社員")))
            Assert.Contains(printed(1), Function(l) l.Contains("社員12"))
            Assert.DoesNotContain(printed(1), Function(l) l.Contains("読まれない行"))
            Dim first = headerRow(printed(0))
            Dim second = headerRow(printed(1))
            Assert.Equal("H0", second(Report.Report.col_DaichoHeader.CompanyName))
            ' The loop relies on the total columns lying contiguously between Total_Sikyu_Value1
            ' and Sum_SashihikiShikyugaku in the enum; the company name repeats on page two, but
            ' these totals do not.
            For j As Integer = Report.Report.col_DaichoHeader.Total_Sikyu_Value1 To Report.Report.col_DaichoHeader.Sum_SashihikiShikyugaku
                Assert.Equal("H" & j, first(j))
                Assert.Equal("", second(j))
            Next

            ' No rows: one page with the header and no master rows.
            File.Delete(outFile)
            Report.Report.subPrintKyuyoDaicho(header, New String(0, Report.Report.col_DaichoMaster.MAX_ELEMENT - 1) {}, "TestPrinter")
            printed = pages()
            Assert.Equal(1, printed.Length)
            Assert.Equal("H0", headerRow(printed(0))(0))
            ' A line made only of tabs would be an empty master row, and none is printed.
            Assert.DoesNotContain(printed(0), Function(l) l.Length > 0 AndAlso l.Trim(CChar(vbTab)) = "")
        Finally
            ' The variable is cleared so that it does not carry into other tests in the same
            ' process.
            Environment.SetEnvironmentVariable("REPORT_PRINT_DIR", Nothing)
            Directory.Delete(dir, True)
        End Try
    End Sub

    ''' <summary>Each cached report wrapper builds its own report.</summary>
    <Fact>
    Public Sub Cachedrep_CreateReport_ReturnsItsReport()
        Assert.IsType(Of rep_GensenChosyuHyo_2)(New Cachedrep_GensenChosyuHyo_2().CreateReport())
        Assert.IsType(Of rep_KinsyuTable)(New Cachedrep_KinsyuTable().CreateReport())
        Assert.IsType(Of rep_KyuyoDaicho)(New Cachedrep_KyuyoDaicho().CreateReport())
        Assert.IsType(Of rep_KyuyoMeisai)(New Cachedrep_KyuyoMeisai().CreateReport())
        Assert.IsType(Of rep_KyuyoShiharaiGokei)(New Cachedrep_KyuyoShiharaiGokei().CreateReport())
        Assert.IsType(Of rep_KyuyoShiharaiGokei_2)(New Cachedrep_KyuyoShiharaiGokei_2().CreateReport())
        Assert.IsType(Of rep_SanteiKiso)(New Cachedrep_SanteiKiso().CreateReport())
        Assert.IsType(Of rep_SyotokuzeiKeisansyo)(New Cachedrep_SyotokuzeiKeisansyo().CreateReport())
        Assert.IsType(Of rep_TinginSyuukei)(New Cachedrep_TinginSyuukei().CreateReport())
    End Sub

End Class
