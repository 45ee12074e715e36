Imports System.Configuration
Imports System.Reflection
Imports Library
Imports Kyuyo

''' <summary>
''' The summary prints (金種表, 所得税徴収高計算用資料, 労働保険 賃金集計表, 算定基礎届) run through the
''' forms' own buttons on a company with three employees, salary files for April to June 2024 and
''' bonus files for June, July and December 2024, all written with the Library's own writer.
''' </summary>
<Collection("Forms")>
Public Class SummaryPrintTests
    Implements IDisposable

    Private ReadOnly m_root As String
    Private ReadOnly m_data As String
    Private ReadOnly m_company As String
    Private ReadOnly m_print As String
    Private ReadOnly m_oldSettings As New Dictionary(Of String, String)

    Public Sub New()
        m_root = Path.Combine(Path.GetTempPath(), "summary_" & Guid.NewGuid().ToString("N"))
        m_data = m_root & "/data/"
        m_company = m_data & "0001/"
        m_print = m_root & "/print"
        Directory.CreateDirectory(m_company)
        Directory.CreateDirectory(m_print)
        Dim binDir As String = Path.GetDirectoryName(GetType(SummaryPrintTests).Assembly.Location)
        For Each kv In {"Company_FileName=Jigyosho.csv", "Employee_FileName=Jyugyoin.csv", "SysInf=1100000000",
                        "Kenpo_FileName=Kenpo.csv", "Nenkin_FileName=Nenkin.csv"}
            If ReadSetting(kv.Split("="c)(0)) Is Nothing Then SetSetting(kv.Split("="c)(0), kv.Split("="c)(1))
        Next
        SetSetting("Message", Path.Combine(binDir, "Message.xml"))
        SetSetting("Data_Path", m_data)
        SummaryData.Make(m_data, Path.Combine(binDir, "Data"))
        Environment.SetEnvironmentVariable("REPORT_PRINT_DIR", m_print)
        Common.strCompanyCode = "0001"
        Common.strCompanyName = "テスト商事"
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each kv In m_oldSettings
            SetSetting(kv.Key, kv.Value)
        Next
        Environment.SetEnvironmentVariable("REPORT_PRINT_DIR", Nothing)
        Try
            Directory.Delete(m_root, True)
        Catch
        End Try
    End Sub

#Region "金種表"

    ''' <summary>
    ''' Employee 0001 in April nets 320000 minus deductions 15000+27450+1920+7070+10000 = 61440,
    ''' which gives 258560. Split into coins, that is 25×10000 + 1×5000 + 3×1000 + 1×500 + 0×100 +
    ''' 1×50 + 1×10. Employee 0003 nets 420000 − 85015 = 334985. The year and month boxes start at
    ''' 2024/04, taken from the company's processing month 202404.
    ''' </summary>
    <Fact>
    Public Sub Kinsyu_Salary_PrintsCoinsOfCashPaidEmployees()
        Dim rows As List(Of Dictionary(Of String, String))
        ' Both objects are disposed in reverse order at End Using, so the answerer's timer stops
        ' before the form is disposed.
        Using frm As New frm_Kinsyu, dlg As New ModalAnswerer
            frm.Show()
            Assert.Equal("2024", Box(frm, "txt_Year").Text)
            Assert.Equal("04", Box(frm, "txt_Month").Text)
            Click(frm, "cmd_Print")
            Assert.Equal({Message.GetMessage("INF0007")}, dlg.Messages.ToArray())
            ' Reads the printed report straight from the print folder once the INF0007 box has
            ' been answered.
            rows = ReadPrint("rep_KinsyuTable")
        End Using
        ' 0002 is paid into a full bank account; 0003 has only a bank name, so is paid in cash.
        Assert.Equal({"山田太郎", "鈴木一郎"}, rows.Select(Function(r) r("EmployeeName")).ToArray())
        Dim r1 = rows(0)
        Assert.Equal("258560", r1("TotalPayment"))
        Assert.Equal({"25", "1", "3", "1", "0", "1", "1", "0", "0"},
                     {r1("10kCnt"), r1("5kCnt"), r1("1kCnt"), r1("500Cnt"), r1("100Cnt"), r1("50Cnt"), r1("10Cnt"), r1("5Cnt"), r1("1Cnt")})
        Assert.Equal("250000", r1("10kYen"))
        Assert.EndsWith("度　給与", r1("ProcDate"))
        Assert.Equal("334985", rows(1)("TotalPayment"))
    End Sub

    ''' <summary>
    ''' In bonus mode the year box starts empty. Employee 0001's July net is 500000 − 90250 = 409750
    ''' and employee 0003's is 600000 − 109300 = 490700. Employee 0002 does not appear because its
    ''' bank account is complete.
    ''' </summary>
    <Fact>
    Public Sub Kinsyu_Bonus_PreviewsTypedMonth()
        Using frm As New frm_Kinsyu, dlg As New ModalAnswerer
            frm.MeisaiMode = Common.CSV_KIND.SYOUYO
            frm.Show()
            Assert.Equal("", Box(frm, "txt_Year").Text)
            Box(frm, "txt_Year").Text = "2024"
            Box(frm, "txt_Month").Text = "7"
            Click(frm, "cmd_Preview")
            Assert.Empty(dlg.Messages)
            Assert.Equal(1, dlg.Previews.Count)
            Dim rows = ParseReport(dlg.Previews(0))
            Assert.Equal({"409750", "490700"}, rows.Select(Function(r) r("TotalPayment")).ToArray())
            Assert.Equal("2024年7月度　賞与", rows(0)("ProcDate"))
            Assert.Equal("令和06年", rows(0)("Wareki"))            ' the typed year, with no Enter pressed
            Assert.Equal("07", Box(frm, "txt_Month").Text)
        End Using
    End Sub

    ''' <summary>
    ''' Month 03 comes before the processing month 202404, which gives ERR0010. Month 08 has no
    ''' S_2024_08.csv, which gives ERR0012. Neither run opens a preview.
    ''' </summary>
    <Fact>
    Public Sub Kinsyu_Bonus_RejectsMonthBeforeProcessingMonthOrWithoutFile()
        Using frm As New frm_Kinsyu, dlg As New ModalAnswerer
            frm.MeisaiMode = Common.CSV_KIND.SYOUYO
            frm.Show()
            Box(frm, "txt_Year").Text = "2024"
            Box(frm, "txt_Month").Text = "03"
            Click(frm, "cmd_Preview")
            Box(frm, "txt_Month").Text = "08"
            Click(frm, "cmd_Preview")
            Assert.Equal({Message.GetMessage("ERR0010"), Message.GetMessage("ERR0012")}, dlg.Messages.ToArray())
            Assert.Empty(dlg.Previews)
        End Using
    End Sub

    ''' <summary>
    ''' An empty company code makes each form show ERR0011 and hide itself while loading. DoEvents
    ''' lets the queued work run before Visible is checked. The constructor sets the code back to
    ''' 0001 for the next test.
    ''' </summary>
    <Fact>
    Public Sub LoadCheckFailure_ShowsMessageAndClosesWithoutException()
        Common.strCompanyCode = ""
        Using dlg As New ModalAnswerer
            Using frm As New frm_Kinsyu
                frm.Show()
                ' Pumps the message queue once so the form's pending close has happened before the
                ' assertion.
                Application.DoEvents()
                Assert.False(frm.Visible)
            End Using
            Using frm As New frm_santeiKiso
                frm.Show()
                Application.DoEvents()
                Assert.False(frm.Visible)
            End Using
            Assert.Equal({Message.GetMessage("ERR0011"), Message.GetMessage("ERR0011")}, dlg.Messages.ToArray())
        End Using
    End Sub

#End Region

#Region "所得税徴収高計算用資料"

    ''' <summary>
    ''' June salary: the three grosses 340000+250000+420000 come to 1010000. Taking out commuting of
    ''' 20000+10000 leaves 980000 taxable, with 30000 shown as non-taxable. The tax is
    ''' 7070+5130+12000 = 24200. The June bonus is 300000+200000 with tax 10200+6800 = 17000. The
    ''' third row is the total row, and its four cells are all empty.
    ''' </summary>
    <Fact>
    Public Sub Syotokuzei_SingleMonth_PrintsSalaryAndBonusRows()
        Dim rows As List(Of Dictionary(Of String, String))
        Using frm As New frm_SyotokuzeiKeisansyo, dlg As New ModalAnswerer
            frm.Show()
            Box(frm, "txtTannenYYYY").Text = "2024"
            Box(frm, "TxtTannenMM").Text = "6"
            Click(frm, "cmd_Print")
            Assert.Equal({Message.GetMessage("INF0007")}, dlg.Messages.ToArray())
            rows = ReadPrint("rep_SyotokuzeiKeisansyo")
        End Using
        Assert.Equal(3, rows.Count)
        Assert.Equal({"給与", "2024年06月25日", "3", "980000", "24200", "30000"}, Cells(rows(0), "Kubun", "Shiharaibi", "Ninzu", "KazeiShikyugaku", "Zeigaku", "HikazeiShikyugaku"))
        Assert.Equal({"賞与", "2024年06月28日", "2", "500000", "17000", ""}, Cells(rows(1), "Kubun", "Shiharaibi", "Ninzu", "KazeiShikyugaku", "Zeigaku", "HikazeiShikyugaku"))
        Assert.Equal("計算期間　2024年06月度", rows(0)("Kikan"))
        Assert.Equal({"", "", "", ""}, Cells(rows(2), "Ninzu", "KazeiShikyugaku", "Zeigaku", "HikazeiShikyugaku"))
    End Sub

    ''' <summary>
    ''' The half-year option takes a year box and a two-item combo. Index 0 gives the January–June
    ''' half and index 1 gives July–December, and each click adds one preview.
    ''' </summary>
    <Fact>
    Public Sub Syotokuzei_HalfYear_PreviewsBothHalves()
        Using frm As New frm_SyotokuzeiKeisansyo, dlg As New ModalAnswerer
            frm.Show()
            Dim opt = DirectCast(frm.Controls.Find("opt_Hantoshi", True)(0), RadioButton)
            opt.PerformClick()
            Box(frm, "txtShiteiNen").Text = "2024"
            Dim cbo = DirectCast(frm.Controls.Find("cboHantoshi", True)(0), ComboBox)
            cbo.SelectedIndex = 0
            Click(frm, "cmd_Preview")
            cbo.SelectedIndex = 1
            Click(frm, "cmd_Preview")
            Assert.Empty(dlg.Messages)
            Assert.Equal(2, dlg.Previews.Count)

            ' 1月～6月: April to June salary, a blank separator row, the June bonus, the total row.
            Dim first = ParseReport(dlg.Previews(0))
            ' Taxable salary rises by the 10000 a month that SummaryData.Make adds for employee
            ' 0001: April is 990000 − 30000 = 960000, then 970000 and 980000.
            Assert.Equal({"給与", "給与", "給与", "", "賞与", ""}, first.Select(Function(r) r("Kubun")).ToArray())
            Assert.Equal({"960000", "970000", "980000", "", "500000", ""}, first.Select(Function(r) r("KazeiShikyugaku")).ToArray())
            Assert.Equal("計算期間　2024年01月度～2024年06月度", first(0)("Kikan"))
            ' 7月～12月: bonuses only (July, December) and the total row.
            Dim second = ParseReport(dlg.Previews(1))
            Assert.Equal({"2024年07月10日", "2024年12月10日", ""}, second.Select(Function(r) r("Shiharaibi")).ToArray())
            Assert.Equal({"1500000", "1560000", ""}, second.Select(Function(r) r("KazeiShikyugaku")).ToArray())
            Assert.Equal({"55000", "57100", ""}, second.Select(Function(r) r("Zeigaku")).ToArray())
        End Using
    End Sub

    ''' <summary>
    ''' Two extra one-row bonus files are written for employee 0001. The second half then has four
    ''' bonus rows in date order before the empty total row.
    ''' </summary>
    <Fact>
    Public Sub Syotokuzei_HalfYear_GivesEachOfFourBonusFilesARow()
        SummaryData.WriteBonus(m_company, "S_2024_08.csv", "20240809", 100000)
        SummaryData.WriteBonus(m_company, "S_2024_09.csv", "20240910", 200000)
        Using frm As New frm_SyotokuzeiKeisansyo, dlg As New ModalAnswerer
            frm.Show()
            DirectCast(frm.Controls.Find("opt_Hantoshi", True)(0), RadioButton).PerformClick()
            Box(frm, "txtShiteiNen").Text = "2024"
            DirectCast(frm.Controls.Find("cboHantoshi", True)(0), ComboBox).SelectedIndex = 1
            Click(frm, "cmd_Preview")
            Assert.Empty(dlg.Messages)
            Dim rows = ParseReport(dlg.Previews(0))
            Assert.Equal({"2024年07月10日", "2024年08月09日", "2024年09月10日", "2024年12月10日", ""}, rows.Select(Function(r) r("Shiharaibi")).ToArray())
        End Using
    End Sub

    ''' <summary>
    ''' Month 13 gives ERR0010 and February, which has no files, gives ERR0014. Emptying June's
    ''' bonus file then makes the June run end with no message and no preview. May's run still shows
    ''' only its own taxable salary of 970000.
    ''' </summary>
    <Fact>
    Public Sub Syotokuzei_RejectsBadMonthAndMonthWithoutData()
        Using frm As New frm_SyotokuzeiKeisansyo, dlg As New ModalAnswerer
            frm.Show()
            Box(frm, "txtTannenYYYY").Text = "2024"
            Box(frm, "TxtTannenMM").Text = "13"
            Click(frm, "cmd_Preview")
            Box(frm, "TxtTannenMM").Text = "02"
            Click(frm, "cmd_Preview")
            Assert.Equal({Message.GetMessage("ERR0010"), Message.GetMessage("ERR0014")}, dlg.Messages.ToArray())
            Assert.Empty(dlg.Previews)

            ' June's bonus file cannot be read: that run stops, and May's run after it counts only its own files.
            File.WriteAllText(m_company & "S_2024_06.csv", "")
            ' Clears the earlier errors so the next assertion sees only what the June and May runs
            ' show.
            dlg.Messages.Clear()
            Box(frm, "TxtTannenMM").Text = "06"
            Click(frm, "cmd_Preview")
            Box(frm, "TxtTannenMM").Text = "05"
            Click(frm, "cmd_Preview")
            Assert.Empty(dlg.Messages)
            Assert.Equal("970000", ParseReport(dlg.Previews.Single())(0)("KazeiShikyugaku"))
        End Using
    End Sub

#End Region

#Region "労働保険 賃金集計表"

    ''' <summary>
    ''' The start date defaults to 2024-04-01. The class comes from each employee's column 39: "0"
    ''' is 常用 (0001, 320000), "2" is 臨時 (0002, 250000) and "1" is 役員 (0003, 420000).
    ''' Employment-insurance column 40 puts 0001 and 0002 in 被保険者, giving 570000. The June salary
    ''' row totals 340000+250000+420000 = 1010000. The June bonus row counts two people and 500000.
    ''' </summary>
    <Fact>
    Public Sub Tingin_TwelveMonths_PrintsCountsAndSumsByClass()
        Dim rows As List(Of Dictionary(Of String, String))
        Using frm As New frm_TinginSyuukei, dlg As New ModalAnswerer
            frm.Show()
            Dim dtp = DirectCast(frm.Controls.Find("dtp_Kaishi", True)(0), DateTimePicker)
            Assert.Equal(New Date(2024, 4, 1), dtp.Value.Date)
            Click(frm, "cmd_Print")
            Assert.Equal({Message.GetMessage("INF0007")}, dlg.Messages.ToArray())
            rows = ReadPrint("rep_TinginSyuukei")
        End Using
        ' Three salary months, an empty separator row, the three bonus months, then the empty
        ' total row.
        Assert.Equal({"2024年04月給与", "2024年05月給与", "2024年06月給与", "", "2024年06月賞与", "2024年07月賞与", "2024年12月賞与", ""},
                     rows.Select(Function(r) r("SyoriNengetsu")).ToArray())
        ' 労災: 0001 常用, 0002 臨時, 0003 役員; 雇用: 0001 and 0002 被保険者, 0003 役員; 高年齢者: 0002 (66) and
        ' 0003 (64 on 1 April).
        Assert.Equal({"1", "320000", "1", "420000", "1", "250000", "3", "990000"},
                     Cells(rows(0), "JyouyoNinzu", "JyouyoKingaku", "YakuinNinzu", "YakuinKingaku", "RinjiNinzu", "RinjiKingaku", "R_TotalNinzu", "R_TotalKingaku"))
        Assert.Equal({"2", "570000", "1", "420000", "3", "990000", "2", "670000"},
                     Cells(rows(0), "HihokenNinzu", "HihokenKingaku", "YakuinhokenNinzu", "YakuinhokenKingaku", "K_TotalNinzu", "K_TotalKingaku", "KoureishaNinzu", "KoureishaKingaku"))
        Assert.Equal("1010000", rows(2)("R_TotalKingaku"))
        Assert.Equal({"2", "500000"}, Cells(rows(4), "R_TotalNinzu", "R_TotalKingaku"))
        Assert.Equal({"2024", "04", "2025", "03"}, Cells(rows(0), "Kaishi_YYYY", "Kaishi_MM", "End_YYYY", "End_MM"))
    End Sub

    ''' <summary>
    ''' A fourth bonus file still gets its own titled row between July and December. A start date of
    ''' 2030, which has no files, gives ERR0014.
    ''' </summary>
    <Fact>
    Public Sub Tingin_TitlesEveryBonusBeyondThree_AndSaysWhenThereIsNoData()
        SummaryData.WriteBonus(m_company, "S_2024_08.csv", "20240809", 100000)
        Using frm As New frm_TinginSyuukei, dlg As New ModalAnswerer
            frm.Show()
            Click(frm, "cmd_Preview")
            Dim rows = ParseReport(dlg.Previews(0))
            Assert.Equal({"", "2024年06月賞与", "2024年07月賞与", "2024年08月賞与", "2024年12月賞与", ""},
                         rows.Skip(3).Select(Function(r) r("SyoriNengetsu")).ToArray())
            ' Moving the start date to a year with no salary or bonus files is what triggers
            ' ERR0014.
            DirectCast(frm.Controls.Find("dtp_Kaishi", True)(0), DateTimePicker).Value = New Date(2030, 4, 1)
            Click(frm, "cmd_Preview")
            Assert.Equal({Message.GetMessage("ERR0014")}, dlg.Messages.ToArray())
        End Using
    End Sub

#End Region

#Region "算定基礎届"

    ''' <summary>
    ''' Employee 0001's April–June pay is 320000, 330000 and 340000, a sum of 990000 and an average
    ''' of 330000. The previous health-insurance figure comes from the employee file's 300000. The
    ''' new ones come from the average, and the test computes the expected grades with Housyu_Calc
    ''' rather than fixed numbers. The effective date is the target month 2024/9.
    ''' </summary>
    <Fact>
    Public Sub Santei_AprilToJune_PrintsPreviousAndNewStandardRemuneration()
        Dim rows As List(Of Dictionary(Of String, String))
        Using frm As New frm_santeiKiso, dlg As New ModalAnswerer
            frm.Show()
            Assert.Equal("2024", Box(frm, "txt_objYear").Text)
            FillSantei(frm)
            Click(frm, "cmd_Print")
            Assert.Equal({Message.GetMessage("INF0007")}, dlg.Messages.ToArray())
            rows = ReadPrint("rep_SanteiKiso")
        End Using
        Dim calc As New Housyu_Calc
        Assert.Equal({"山田太郎", "佐藤花子", "鈴木一郎"}, rows.Select(Function(r) r("EmployeeName")).ToArray())
        Dim r1 = rows(0)
        Assert.Equal({"4月", "5月", "6月", "31日", "30日", "31日", "320000", "330000", "340000", "990000", "330000"},
                     Cells(r1, "Taisyou_Month1", "Taisyou_Month2", "Taisyou_Month3", "Kiso_Day1", "Kiso_Day2", "Kiso_Day3", "Total_Payment1", "Total_Payment2", "Total_Payment3", "Summary", "Average"))
        Assert.Equal(calc.fncGetHousyu(Housyu_Calc.HOUSYU_KIND.KENPO, "300000").ToString, r1("Housyu_Kenko"))
        Assert.Equal(calc.fncGetHousyu(Housyu_Calc.HOUSYU_KIND.KENPO, "330000").ToString, r1("Getugaku_Kenko"))
        Assert.Equal(calc.fncGetHousyu(Housyu_Calc.HOUSYU_KIND.KOUSEI, "330000").ToString, r1("Getugaku_Kousei"))
        Assert.NotEqual("0", r1("Getugaku_Kenko"))
        ' Compares only the first 8 characters of the Japanese-era form of 1 September 2024, which
        ' is the year and month taken from FillSantei's target boxes.
        Assert.Equal(CommonLibrary.fncJpnFormat(New Date(2024, 9, 1)).Substring(0, 8), r1("Tekiyou_Date"))
    End Sub

    ''' <summary>
    ''' With May's salary file removed, May's slot is left empty and June stays third. The sum is
    ''' 320000+340000 = 660000, and the average over the two months found is 330000.
    ''' </summary>
    <Fact>
    Public Sub Santei_MissingMiddleMonth_KeepsJuneInThirdSlot()
        File.Delete(m_company & "K_2024_05.csv")
        Using frm As New frm_santeiKiso, dlg As New ModalAnswerer
            frm.Show()
            FillSantei(frm)
            Click(frm, "cmd_Preview")
            Assert.Empty(dlg.Messages)
            Dim r1 = ParseReport(dlg.Previews(0))(0)
            Assert.Equal({"4月", "", "6月", "31日", "", "31日", "320000", "", "340000", "660000", "330000"},
                         Cells(r1, "Taisyou_Month1", "Taisyou_Month2", "Taisyou_Month3", "Kiso_Day1", "Kiso_Day2", "Kiso_Day3", "Total_Payment1", "Total_Payment2", "Total_Payment3", "Summary", "Average"))
        End Using
    End Sub

    ''' <summary>
    ''' Month 13 gives ERR0010. Month 01 has no salary file, so it gives ERR0012.
    ''' </summary>
    <Fact>
    Public Sub Santei_RejectsBadMonthAndMonthWithoutData()
        Using frm As New frm_santeiKiso, dlg As New ModalAnswerer
            frm.Show()
            FillSantei(frm)
            Box(frm, "txt_objMonth1").Text = "13"
            Click(frm, "cmd_Preview")
            Box(frm, "txt_objMonth1").Text = "01"
            Click(frm, "cmd_Preview")
            Assert.Equal({Message.GetMessage("ERR0010"), Message.GetMessage("ERR0012")}, dlg.Messages.ToArray())
            Assert.Empty(dlg.Previews)
        End Using
    End Sub

    ''' <summary>
    ''' Month 4 makes the three months April–June. The days 31/30/31 are the base days for those
    ''' months, and 2024/9 is the month the new remuneration applies from.
    ''' </summary>
    Private Shared Sub FillSantei(ByVal frm As Form)
        Box(frm, "txt_objMonth1").Text = "4"
        Box(frm, "txt_kisoDay1").Text = "31"
        Box(frm, "txt_kisoDay2").Text = "30"
        Box(frm, "txt_kisoDay3").Text = "31"
        Box(frm, "txt_targetYear").Text = "2024"
        Box(frm, "txt_targetMonth").Text = "9"
    End Sub

#End Region

#Region "helpers"

    ''' <summary>
    ''' Searches the whole control tree, nested containers included. It throws if no control has
    ''' that name or if the match is not a TextBox.
    ''' </summary>
    Private Shared Function Box(ByVal frm As Form, ByVal name As String) As TextBox
        Return DirectCast(frm.Controls.Find(name, True)(0), TextBox)
    End Function

    ''' <summary>
    ''' Same lookup as Box. PerformClick runs the button's Click handler in place, so any modal box
    ''' it opens is answered by ModalAnswerer's timer while the click is still running.
    ''' </summary>
    Private Shared Sub Click(ByVal frm As Form, ByVal name As String)
        DirectCast(frm.Controls.Find(name, True)(0), Button).PerformClick()
    End Sub

    ''' <summary>
    ''' Values come back in the order the names are given, which lets a test compare a whole set of
    ''' cells at once. A name missing from the row throws KeyNotFoundException.
    ''' </summary>
    Private Shared Function Cells(ByVal row As Dictionary(Of String, String), ByVal ParamArray names() As String) As String()
        Return names.Select(Function(n) row(n)).ToArray()
    End Function

    Private Function ReadPrint(ByVal report As String) As List(Of Dictionary(Of String, String))
        Return ParseReport(File.ReadAllText(Path.Combine(m_print, report & ".txt")))
    End Function

    ''' <summary>Rows of the (last) table in the stand-in's report text, by column name.</summary>
    Private Shared Function ParseReport(ByVal text As String) As List(Of Dictionary(Of String, String))
        ' A line starting with "[" opens a table, and the line after it holds the tab-separated
        ' column names. Clearing rows there means only the last table survives. A data line is any
        ' later line containing a tab, and it must have at least as many cells as there are names.
        Dim lines = text.Replace(vbCrLf, vbLf).Split(ChrW(10))
        Dim rows As New List(Of Dictionary(Of String, String))
        Dim names() As String = Nothing
        For i As Integer = 0 To lines.Length - 1
            If lines(i).StartsWith("[") Then
                names = lines(i + 1).Split(ChrW(9))
                rows.Clear()
                ' Skips the header line so it is not read back as a data row.
                i += 1
            ElseIf names IsNot Nothing AndAlso lines(i).Contains(vbTab) Then
                Dim cells = lines(i).Split(ChrW(9))
                Dim row As New Dictionary(Of String, String)
                For c As Integer = 0 To names.Length - 1
                    row(names(c)) = cells(c)
                Next
                rows.Add(row)
            End If
        Next
        Return rows
    End Function

    Private Shared Function ReadSetting(ByVal key As String) As String
        Return ConfigurationManager.AppSettings(key)
    End Function

    ''' <summary>Sets a key in the loaded appSettings section (the forms read it through AppSettingsReader).</summary>
    Private Sub SetSetting(ByVal key As String, ByVal value As String)
        ' Remembers only the first value seen for a key, so several changes to one key still
        ' restore the value from before the test.
        If Not m_oldSettings.ContainsKey(key) Then m_oldSettings(key) = ReadSetting(key)
        Dim settings = LoadedConfiguration().AppSettings.Settings
        ' Removes the key before adding it because adding to a key that already exists would
        ' append to its value instead of replacing it. A Nothing value leaves the key absent.
        settings.Remove(key)
        If value IsNot Nothing Then settings.Add(key, value)
    End Sub

    Private Shared Function LoadedConfiguration() As Configuration
        ' Reading AppSettings makes ConfigurationManager load its configuration system, so the
        ' private fields searched below are filled.
        Dim loadedSettings = ConfigurationManager.AppSettings    ' read so that the configuration is loaded
        ' Walks ConfigurationManager's private static fields to find the loaded configuration
        ' system. It then returns that system's first instance field holding a Configuration,
        ' which is the object the AppSettings values come from.
        For Each f In GetType(ConfigurationManager).GetFields(BindingFlags.NonPublic Or BindingFlags.Static)
            Dim configSystem = f.GetValue(Nothing)
            If configSystem Is Nothing Then Continue For
            For Each g In configSystem.GetType().GetFields(BindingFlags.NonPublic Or BindingFlags.Instance)
                If GetType(Configuration).IsAssignableFrom(g.FieldType) Then Return DirectCast(g.GetValue(configSystem), Configuration)
            Next
        Next
        ' Reached only when no such field exists, so a test fails at once rather than running with
        ' the wrong settings.
        Throw New InvalidOperationException("appSettings not found")
    End Function

#End Region

End Class

''' <summary>
''' Answers the modal windows the forms open while a test runs: each message box gets OK (its
''' text is kept) and each preview is closed (its viewer text is kept).
''' </summary>
Public Class ModalAnswerer
    Implements IDisposable

    ''' <summary>
    ''' Texts of the answered message boxes, in the order they appeared. Tests clear this list to
    ''' check a later step on its own.
    ''' </summary>
    Public ReadOnly Messages As New List(Of String)
    Public ReadOnly Previews As New List(Of String)
    ''' <summary>
    ''' A Windows Forms timer ticks on the UI thread, so it keeps firing while a form's button waits
    ''' inside a modal ShowDialog loop.
    ''' </summary>
    Private WithEvents m_timer As New Timer With {.Interval = 50}

    Public Sub New()
        m_timer.Start()
    End Sub

    ''' <summary>
    ''' Each tick answers at most one window and then leaves the loop, so OpenForms is never walked
    ''' on after a window has been closed. Several stacked windows are handled over successive
    ''' ticks.
    ''' </summary>
    Private Sub m_timer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles m_timer.Tick
        For Each frm As Form In Application.OpenForms
            If frm.GetType().FullName.Contains("MessageBox") Then
                Dim field = frm.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                ' The text comes from the box's private msgbox_text field. Setting DialogResult
                ' ends the box's modal loop as if OK had been pressed.
                Messages.Add(CStr(field.GetValue(frm)))
                frm.DialogResult = DialogResult.OK
                Exit For
            ElseIf TypeOf frm Is Report.frm_Preview AndAlso frm.Visible Then
                ' The first child control of the preview holds the report text that ParseReport
                ' reads.
                Previews.Add(frm.Controls(0).Text)
                frm.Close()
                Exit For
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        m_timer.Stop()
        m_timer.Dispose()
    End Sub
End Class

''' <summary>
''' Writes the company, employee, salary (K_) and bonus (S_) files of company 0001 with the
''' Library's own writer, and copies the shipped tax tables, into a data folder.
''' </summary>
Public Module SummaryData

    ' 社員コード, 氏名, 性別, 生年月日, 銀行名, 支店名, 口座番号, 標準報酬額, 労災保険区分, 雇用保険区分
    Private ReadOnly Employees As String()() = {
        New String() {"0001", "山田太郎", "0", "19800510", "", "", "", "300000", "0", "0"},
        New String() {"0002", "佐藤花子", "1", "19580615", "みずほ銀行", "新宿支店", "1234567", "240000", "2", "0"},
        New String() {"0003", "鈴木一郎", "0", "19600210", "三井銀行", "", "", "410000", "1", "1"}}

    ''' <summary>Makes the whole data folder (dataPath ends with a separator).</summary>
    Public Sub Make(ByVal dataPath As String, ByVal shippedDataPath As String)
        ' The company folder name 0001 matches Common.strCompanyCode and the code written into
        ' every row. dataPath must end with a separator because the paths are joined by
        ' concatenation.
        Dim companyDir As String = dataPath & "0001/"
        Directory.CreateDirectory(companyDir)
        ' Shipped CSV files are copied into the data root, overwriting any copy already there. A
        ' missing or empty shippedDataPath skips the copy.
        If Not String.IsNullOrEmpty(shippedDataPath) AndAlso Directory.Exists(shippedDataPath) Then
            For Each f In Directory.GetFiles(shippedDataPath, "*.csv")
                File.Copy(f, dataPath & Path.GetFileName(f), True)
            Next
        End If

        ' 事業所 (CSV_DATA_TEMP: 38 columns, 処理年月 at 36)
        Dim company As DataTable = Table(Common.CSV_DATA_TEMP.Split(","c).Length)
        ' The array is sized for 38 columns. This matches CSV_DATA_TEMP only while that header has
        ' 38 fields; otherwise Rows.Add rejects the row.
        Dim c(37) As Object
        For i As Integer = 0 To 37 : c(i) = "" : Next
        ' Processing month 202404 is why the salary form defaults to 2024/04 and why earlier bonus
        ' months are rejected. The last column is the company password.
        c(0) = "0001" : c(5) = "テスト商事" : c(6) = "テスト" : c(36) = "202404" : c(37) = "123456"
        company.Rows.Add(c)
        Call New csvReader(dataPath).EncryptWrite(xmlEdit.ReadConfig("Company_FileName"), company, Common.CSV_DATA_TEMP)

        ' 社員 (CSV_EMPLOYEE_HEADER: 26 columns)
        Dim emp As DataTable = Table(26)
        For Each e In Employees
            Dim r(25) As Object
            For i As Integer = 0 To 25 : r(i) = "" : Next
            ' Fields land at fixed positions of the 26-column employee layout. The same values
            ' reappear 19 columns later in every pay row that WritePay writes.
            r(0) = e(0) : r(1) = e(1) : r(8) = e(2) : r(9) = e(3) : r(10) = e(4) : r(11) = e(5) : r(13) = e(6)
            r(14) = "1" : r(15) = e(7) : r(16) = "0" : r(17) = "1" : r(18) = "0" : r(19) = "1" : r(20) = e(8) : r(21) = e(9)
            emp.Rows.Add(r)
        Next
        Call New csvReader(companyDir).EncryptWrite(xmlEdit.ReadConfig("Employee_FileName"), emp, Common.CSV_EMPLOYEE_HEADER)

        ' 給与 April to June: 総支給額, 基本給, 支給内容1, 通勤手当, 健康保険, 厚生年金, 雇用保険, 所得税, 住民税
        For m As Integer = 4 To 6
            ' April adds 0, May 10000 and June 20000 to employee 0001's gross and first allowance.
            ' That gives 320000, 330000 and 340000, while the other two employees stay the same
            ' each month.
            Dim extra As Decimal = (m - 4) * 10000D
            WritePay(companyDir, String.Format("K_2024_{0:00}.csv", m), "2024" & String.Format("{0:00}", m) & "25", Common.CSV_KYUYO_HEADER_DATA, {
                New Decimal() {320000 + extra, 300000, extra, 20000, 15000, 27450, 1920, 7070, 10000},
                New Decimal() {250000, 240000, 0, 10000, 12000, 21960, 1500, 5130, 8000},
                New Decimal() {420000, 420000, 0, 0, 20500, 37515, 0, 12000, 15000}})
        Next
        ' 賞与 June (two employees), July, December
        WritePay(companyDir, "S_2024_06.csv", "20240628", Common.CSV_SYOUYO_HEADER_DATA, {
            New Decimal() {300000, 300000, 0, 0, 14700, 27450, 1800, 10200, 0},
            New Decimal() {200000, 200000, 0, 0, 9800, 18300, 1200, 6800, 0}})
        ' Three amount sets, so all three employees get a July bonus. June's file had only two
        ' sets, so only 0001 and 0002.
        WritePay(companyDir, "S_2024_07.csv", "20240710", Common.CSV_SYOUYO_HEADER_DATA, {
            New Decimal() {500000, 500000, 0, 0, 24500, 45750, 3000, 17000, 0},
            New Decimal() {400000, 400000, 0, 0, 19600, 36600, 2400, 13000, 0},
            New Decimal() {600000, 600000, 0, 0, 29400, 54900, 0, 25000, 0}})
        WritePay(companyDir, "S_2024_12.csv", "20241210", Common.CSV_SYOUYO_HEADER_DATA, {
            New Decimal() {520000, 520000, 0, 0, 25480, 47580, 3120, 17700, 0},
            New Decimal() {420000, 420000, 0, 0, 20580, 38430, 2520, 13400, 0},
            New Decimal() {620000, 620000, 0, 0, 30380, 56730, 0, 26000, 0}})
    End Sub

    ''' <summary>Writes a bonus file with one row, for employee 0001.</summary>
    Public Sub WriteBonus(ByVal companyDir As String, ByVal fileName As String, ByVal payDate As String, ByVal amount As Decimal)
        ' Only the gross and base amounts are set, with every deduction zero, so the net equals
        ' the amount.
        WritePay(companyDir, fileName, payDate, Common.CSV_SYOUYO_HEADER_DATA, {New Decimal() {amount, amount, 0, 0, 0, 0, 0, 0, 0}})
    End Sub

    ''' <summary>One row per amount set, for employees 0001, 0002, ... in the K_/S_ layout (45 columns).</summary>
    Private Sub WritePay(ByVal companyDir As String, ByVal fileName As String, ByVal payDate As String, ByVal header As String, ByVal amounts As Decimal()())
        ' Amount set i belongs to Employees(i), so a file takes at most three sets, and they
        ' always start with employee 0001.
        Dim dt As DataTable = Table(45)
        For i As Integer = 0 To amounts.Length - 1
            Dim a = amounts(i)
            Dim e = Employees(i)
            Dim r(44) As Object
            For k As Integer = 0 To 44 : r(k) = "" : Next
            ' Total deductions are the five amounts from index 4 onward. For 0001 in April that is
            ' 15000+27450+1920+7070+10000 = 61440, so column 19 holds the net of 258560.
            Dim koujyo As Decimal = a(4) + a(5) + a(6) + a(7) + a(8)
            r(0) = "0001" : r(1) = payDate : r(2) = e(0) : r(3) = a(0) : r(4) = a(1) : r(5) = a(2) : r(10) = a(3)
            r(11) = a(4) : r(12) = a(5) : r(13) = a(6) : r(14) = a(7) : r(15) = a(8)
            r(18) = koujyo : r(19) = a(0) - koujyo
            ' Employee fields are copied into columns 20–40 at their employee-file position plus
            ' 19; for example, name column 1 lands at 20 and account column 13 at 32.
            r(20) = e(1) : r(27) = e(2) : r(28) = e(3) : r(29) = e(4) : r(30) = e(5) : r(32) = e(6)
            r(33) = "1" : r(34) = e(7) : r(35) = "0" : r(36) = "1" : r(37) = "0" : r(38) = "1" : r(39) = e(8) : r(40) = e(9)
            ' Every pay row carries the processing month 202404, the same as the company file.
            r(44) = "202404"
            dt.Rows.Add(r)
        Next
        Call New csvReader(companyDir).EncryptWrite(fileName, dt, header)
    End Sub

    ''' <summary>
    ''' All columns are strings named C1..Cn. Column names are not used; the CSV header passed to
    ''' EncryptWrite is given separately.
    ''' </summary>
    Private Function Table(ByVal columns As Integer) As DataTable
        Dim dt As New DataTable
        For i As Integer = 1 To columns
            dt.Columns.Add("C" & i, GetType(String))
        Next
        Return dt
    End Function

End Module
