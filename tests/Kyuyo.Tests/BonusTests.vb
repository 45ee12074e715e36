Imports System.Reflection
Imports Library
Imports Kyuyo

''' <summary>
''' 賞与入力 (frm_Syouyo) through the form's own handlers: a company (処理年月 2024/12) with two
''' employees in service and one retired, written with the Library's writers into the test data
''' folder, beside the tax tables shipped with the program. Every dialog the form opens is
''' answered by the test (see Answering).
''' </summary>
Public Class BonusTests
    Implements IDisposable

    Private Const CODE As String = "0001"
    ''' <summary>The data folder of the test settings (Data_Path of Kyuyo.Tests.dll.config, with the shipped tax tables).</summary>
    Private ReadOnly m_Data As String = xmlEdit.ReadConfig("Data_Path")
    Private ReadOnly m_PrintDir As String = Path.Combine(Path.GetTempPath(), "kyuyo_bonus_" & Guid.NewGuid().ToString("N"))
    Private m_Form As frm_Syouyo

    Public Sub New()
        If Directory.Exists(m_Data & CODE) Then Directory.Delete(m_Data & CODE, True)
        Directory.CreateDirectory(m_Data & CODE)
        Directory.CreateDirectory(m_PrintDir)
        Environment.SetEnvironmentVariable("REPORT_PRINT_DIR", m_PrintDir)
        Common.strCompanyCode = CODE

        ' Rates as fractions; the salary (給与) rates differ from the bonus (賞与) ones on purpose.
        WriteFile(m_Data & "Jigyosho.csv", Common.CSV_DATA_TEMP,
                  {CODE, "1", "1000001", "東京都千代田区1-1", "", "テスト商事株式会社", "テスト商事", "代表太郎", "03-1111-2222",
                   "みずほ銀行", "本店", "0", "1234567", "テストショウジ",
                   "0.0915", "0.0915", "0.04905", "0.0499", "0.0082", "0.008", "0.006",
                   "役職手当", "", "", "", "", "財形", "",
                   "特別賞与", "", "", "", "", "財形貯蓄", "", "",
                   "202412", "123456"})
        ' 社員コード … 退職年月日, 前月課税対象額 (Common.CSV_EMPLOYEE_HEADER)
        WriteFile(m_Data & CODE & Path.DirectorySeparatorChar & "Jyugyoin.csv", Common.CSV_EMPLOYEE_HEADER,
                  {"0001", "山田太郎", "ヤマダタロウ", "営業部", "課長", "1000001", "東京都千代田区2-2", "", "0", "19800101",
                   "みずほ銀行", "本店", "0", "1111111", "1", "500000", "0", "1", "0", "1", "0", "0", "0", "0", "", "300000"},
                  {"0002", "鈴木花子", "スズキハナコ", "総務部", "", "1000002", "東京都千代田区3-3", "", "1", "19750505",
                   "三井住友銀行", "新宿支店", "1", "2222222", "1", "300000", "1", "1", "2", "1", "0", "0", "0", "0", "", "250000"},
                  {"0003", "佐藤次郎", "サトウジロウ", "営業部", "", "1000003", "東京都港区4-4", "", "0", "19900202",
                   "", "", "0", "", "1", "280000", "0", "1", "0", "1", "0", "0", "0", "0", "20240331", "0"})
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If m_Form IsNot Nothing Then CloseForm()
        Environment.SetEnvironmentVariable("REPORT_PRINT_DIR", Nothing)
        File.Delete(m_Data & "Jigyosho.csv")
        Directory.Delete(m_Data & CODE, True)
        Directory.Delete(m_PrintDir, True)
    End Sub

#Region "Jobs"

    ''' <summary>Amounts for December; premiums, tax and totals computed; 書込 writes S_2024_12.csv; reopening shows it.</summary>
    <Fact>
    Public Sub EnterBonus_ComputesDeductions_SavesAndReopens()
        OpenForm()
        PressEnter("txt_Month", "12")
        Assert.Equal("山田太郎", Box("txt_Name01").Text)
        Assert.Equal("鈴木花子", Box("txt_Name02").Text)
        Assert.Equal("", Box("txt_Name03").Text)            ' retired
        PressEnter("txt_Date", "20241210")
        Leave("txt_Sikyu01_01", "500000")
        Leave("txt_Sikyu01_02", "300000")

        ' 山田: 500,000 × 4.99% / 9.15% / 0.6%; tax 8.168% (前月 300,000, no dependants) of 426,300
        Assert.Equal({"500,000", "24,950", "45,750", "3,000", "34,820", "108,520", "391,480"},
                     Texts("txt_souSikyu01", "txt_Koujyo01_01", "txt_Koujyo02_01", "txt_Koujyo03_01", "txt_Koujyo04_01", "txt_souKoujyo01", "txt_Sasihiki01"))
        ' 鈴木: 介護 (4.99% + 0.8%), tax 2.042% (前月 250,000, 2 dependants) of 253,380
        Assert.Equal({"300,000", "17,370", "27,450", "1,800", "5,174", "51,794", "248,206"},
                     Texts("txt_souSikyu02", "txt_Koujyo01_02", "txt_Koujyo02_02", "txt_Koujyo03_02", "txt_Koujyo04_02", "txt_souKoujyo02", "txt_Sasihiki02"))

        Dim shown As List(Of String) = Answering(Sub() Cmd("cmd_Save").PerformClick(), "OK")
        Assert.Equal({Message.GetMessage("INF0002")}, shown.ToArray())
        Dim saved(,) As String = ReadSyouyo(12)
        ' 事業所, 支給日, 社員, 総支給, 基本給, …, 健保, 厚年, 雇用, 所得税, …, 総控除, 差引, 氏名
        Assert.Equal({"0001", "20241210", "0001", "500000", "500000", "24950", "45750", "3000", "34820", "108520", "391480", "山田太郎", "202412"},
                     Row(saved, 0, 0, 1, 2, 3, 4, 11, 12, 13, 14, 18, 19, 20, 44))
        Assert.Equal({"0002", "300000", "17370", "27450", "1800", "5174", "51794", "248206"}, Row(saved, 1, 2, 3, 11, 12, 13, 14, 18, 19))
        Assert.Null(saved(2, 2))

        CloseForm()
        OpenForm()
        PressEnter("txt_Month", "12")
        Assert.Equal({"2024/12/10", "500,000", "34,820", "300,000", "248,206"},
                     Texts("txt_Date", "txt_Sikyu01_01", "txt_Koujyo04_01", "txt_Sikyu01_02", "txt_Sasihiki02"))
    End Sub

    ''' <summary>照会 of an earlier month shows the saved amounts read only; a month without a file gives ERR0012.</summary>
    <Fact>
    Public Sub Inquiry_ShowsSavedMonthReadOnly_AndMissingMonthSaysSo()
        WriteSyouyo(6, "20240610", {"0001", "400000", "400000", "19960", "36600", "2400", "30000", "88960", "311040", "山田太郎"})
        OpenForm()
        Cmd("cmd_inq").PerformClick()
        Assert.Equal("入力", Cmd("cmd_inq").Text)
        PressEnter("txt_Year", "2024")

        Dim shown As List(Of String) = Answering(Sub() PressEnter("txt_Month", "11"), "OK")
        Assert.Equal({Message.GetMessage("ERR0012")}, shown.ToArray())

        PressEnter("txt_Month", "06")
        ' the saved figures, not figures computed again
        Assert.Equal({"2024/06/10", "山田太郎", "400,000", "19,960", "30,000", "88,960", "311,040", ""},
                     Texts("txt_Date", "txt_Name01", "txt_Sikyu01_01", "txt_Koujyo01_01", "txt_Koujyo04_01", "txt_souKoujyo01", "txt_Sasihiki01", "txt_Name02"))
        Assert.True(Box("txt_Sikyu01_01").ReadOnly)
        Assert.False(Cmd("cmd_Save").Enabled)
        Assert.False(Cmd("cmd_Daicho").Enabled)
    End Sub

    ''' <summary>An employee marked 削除 is left out of the saved month.</summary>
    <Fact>
    Public Sub ExcludedEmployee_IsLeftOutOfTheFile()
        OpenForm()
        PressEnter("txt_Month", "12")
        PressEnter("txt_Date", "20241210")
        Leave("txt_Sikyu01_01", "500000")
        Leave("txt_Sikyu01_02", "300000")
        DirectCast(Ctl("chk_Delete02"), CheckBox).Checked = True
        Answering(Sub() Cmd("cmd_Save").PerformClick(), "OK")

        Dim saved(,) As String = ReadSyouyo(12)
        Assert.Equal({"0001", "500000"}, Row(saved, 0, 2, 3))
        Assert.Null(saved(1, 2))
        ' after the reload the employee is back on screen, without amounts
        Assert.Equal({"鈴木花子", ""}, Texts("txt_Name02", "txt_Sikyu01_02"))
    End Sub

    ''' <summary>
    ''' 従業員 opens frm_Employee for that employee with the group of the row's combo
    ''' (保険適用); a change made there (扶養 2 → 0) shows in the bonus form after it closes.
    ''' </summary>
    <Fact>
    Public Sub EmployeeButton_OpensEmployeeWithChosenGroup_AndChangeShows()
        OpenForm()
        PressEnter("txt_Month", "12")
        Leave("txt_Sikyu01_02", "300000")
        Assert.Equal("5,174", Box("txt_Koujyo04_02").Text)
        Dim kind As ComboBox = DirectCast(Ctl("cmb_empKind02"), ComboBox)
        kind.SelectedValue = "3"
        Raise(kind, "OnValidated", EventArgs.Empty)

        Dim employeeNo As String = Nothing
        Dim groups As Boolean() = Nothing
        Dim edit As Action(Of Form) =
            Sub(emp As Form)
                employeeNo = Find(emp, "txt_No").Text
                groups = {Find(emp, "grp_Hoken").Enabled, Find(emp, "grp_Kojin").Enabled, Find(emp, "grp_Furikomi").Enabled}
                Find(emp, "txt_Fuyou").Text = "0"
                DirectCast(Find(emp, "cmd_Fix"), Button).PerformClick()
                Answering(Sub() DirectCast(Find(emp, "cmd_Write"), Button).PerformClick(), "OK")
            End Sub
        Answering(Sub() Cmd("cmd_Kojin02").PerformClick(), edit)

        Assert.Equal("0002", employeeNo)
        Assert.Equal({True, False, False}, groups)
        ' tax 4.084% (前月 250,000, no dependants) of 253,380
        Assert.Equal("10,348", Box("txt_Koujyo04_02").Text)
    End Sub

    ''' <summary>賞与台帳出力 → print dialog → Report.subPrintKyuyoDaicho prints the saved month.</summary>
    <Fact>
    Public Sub Ledger_PrintsTheSavedMonth()
        WriteSavedDecember()
        OpenForm()
        PressEnter("txt_Month", "12")
        Dim shown As List(Of String) = Answering(Sub() Cmd("cmd_Daicho").PerformClick(), "Yes", "OK")
        Assert.Equal(2, shown.Count)                        ' the question, then the print dialog

        Dim printed As String() = File.ReadAllLines(Path.Combine(m_PrintDir, "rep_KyuyoDaicho.txt"))
        Dim header As String() = printed(Array.IndexOf(printed, "[DaichoHeader]") + 2).Split(CChar(vbTab))
        Assert.Equal({"テスト商事株式会社", "12", "2024年12月10日"}, header.Take(3).ToArray())
        Assert.Contains("800,000", header)                  ' 支給額 total
        Assert.Contains("639,686", header)                  ' 差引支給額 total
        Dim first As String() = printed(Array.IndexOf(printed, "[DaichoMaster1]") + 2).Split(CChar(vbTab))
        Assert.Equal({"1", "500,000"}, first.Take(2).ToArray())
        Assert.Equal("山田太郎", first.Last())
        Assert.Contains("391,480", first)
        Assert.Contains("甲欄", first)
        Dim second As String() = printed(Array.IndexOf(printed, "[DaichoMaster2]") + 2).Split(CChar(vbTab))
        Assert.Equal({"2", "300,000"}, second.Take(2).ToArray())
        Assert.Contains("当座", second)
    End Sub

    ''' <summary>振込一覧 and 賞与明細: 印刷 prints through the report, プレビュー shows frm_Preview with the data.</summary>
    <Fact>
    Public Sub TransferListAndSlips_PrintAndPreview()
        WriteSavedDecember()
        OpenForm()
        PressEnter("txt_Month", "12")

        Answering(Sub() Cmd("cmd_Furikomi").PerformClick(), "印刷")
        Dim furikomi As String = File.ReadAllText(Path.Combine(m_PrintDir, "rep_Furikomi.txt"))
        Assert.Contains("1" & vbTab & "みずほ銀行" & vbTab & "本店" & vbTab & "普通" & vbTab & "1111111" & vbTab & "山田太郎" & vbTab & "391,480", furikomi)
        Assert.Contains("2" & vbTab & "三井住友銀行" & vbTab & "新宿支店" & vbTab & "当座" & vbTab & "2222222" & vbTab & "鈴木花子" & vbTab & "248,206", furikomi)
        Assert.Contains("12" & vbTab & "2024年12月10日" & vbTab & "テスト商事株式会社" & vbTab & "639,686" & vbTab & "2024", furikomi)
        Dim shown As List(Of String) = Answering(Sub() Cmd("cmd_Furikomi").PerformClick(), "プレビュー", "")
        Assert.Contains("Report: rep_Furikomi", shown(1))
        Assert.Contains("鈴木花子" & vbTab & "248,206", shown(1))

        Answering(Sub() Cmd("cmd_Meisai").PerformClick(), "印刷")
        Dim meisai As String() = File.ReadAllLines(Path.Combine(m_PrintDir, "rep_KyuyoMeisai.txt"))
        Dim slip As String() = meisai.First(Function(l) l.Contains("山田太郎")).Split(CChar(vbTab))
        Assert.Equal({"テスト商事株式会社", "2024 年 12 月分 賞与明細", "山田太郎", "特別賞与"}, slip.Take(4).ToArray())
        Assert.Equal({"500,000", "24,950", "45,750", "3,000", "34,820", "500,000", "108,520", "391,480"},
                     {slip(11), slip(18), slip(19), slip(20), slip(21), slip(25), slip(26), slip(27)})
        shown = Answering(Sub() Cmd("cmd_Meisai").PerformClick(), "プレビュー", "")
        Assert.Contains("Report: rep_KyuyoMeisai", shown(1))
        Assert.Contains("鈴木花子", shown(1))
    End Sub

    ''' <summary>台帳, 振込一覧 and 明細 of a month with no saved file: ERR0012 each, nothing printed.</summary>
    <Fact>
    Public Sub Prints_OfUnsavedMonth_SayThereIsNoData()
        OpenForm()
        PressEnter("txt_Month", "12")
        Dim shown As List(Of String) = Answering(Sub() Cmd("cmd_Daicho").PerformClick(), "OK")
        shown.AddRange(Answering(Sub() Cmd("cmd_Furikomi").PerformClick(), "OK"))
        shown.AddRange(Answering(Sub() Cmd("cmd_Meisai").PerformClick(), "OK"))
        Assert.Equal(Enumerable.Repeat(Message.GetMessage("ERR0012"), 3), shown)
        Assert.Empty(Directory.GetFiles(m_PrintDir))
    End Sub

    ''' <summary>
    ''' 照会 and back to 入力: the month typed before comes back and is the one saved and printed; with
    ''' no month typed before, the month is free to type.
    ''' </summary>
    <Fact>
    Public Sub BackFromInquiry_RestoredMonthIsSavedAndPrinted()
        WriteSyouyo(6, "20240610", {"0001", "400000", "400000", "19960", "36600", "2400", "30000", "88960", "311040", "山田太郎"})
        OpenForm()
        For Each before As String In {"", "12"}
            If before <> "" Then PressEnter("txt_Month", before)
            Cmd("cmd_inq").PerformClick()
            PressEnter("txt_Year", "2024")
            PressEnter("txt_Month", "06")
            Cmd("cmd_inq").PerformClick()
            Assert.Equal({before, CStr(before <> "")}, {Box("txt_Month").Text, CStr(Box("txt_Month").ReadOnly)})
        Next
        PressEnter("txt_Date", "20241210")
        Leave("txt_Sikyu01_01", "500000")

        Assert.Equal({Message.GetMessage("INF0002")}, Answering(Sub() Cmd("cmd_Save").PerformClick(), "OK").ToArray())
        Assert.Equal({"20241210", "0001", "500000", "391480"}, Row(ReadSyouyo(12), 0, 1, 2, 3, 19))
        Answering(Sub() Cmd("cmd_Furikomi").PerformClick(), "印刷")
        Assert.Contains("12" & vbTab & "2024年12月10日" & vbTab & "テスト商事株式会社", File.ReadAllText(Path.Combine(m_PrintDir, "rep_Furikomi.txt")))
    End Sub

    ''' <summary>A month before 処理年月 (ERR0030), a month that is not a number (ERR0001); an amount that is not a number counts as nothing.</summary>
    <Fact>
    Public Sub Mistakes_MonthBeforeProcessingMonth_NonNumericEntries()
        OpenForm()
        Dim shown As List(Of String) = Answering(Sub() PressEnter("txt_Month", "11"), "OK")
        Assert.Equal({Message.GetMessage("ERR0030")}, shown.ToArray())
        Assert.Equal("", Box("txt_Name01").Text)            ' nothing read
        shown = Answering(Sub() PressEnter("txt_Month", "ab"), "OK")
        Assert.Equal({Message.GetMessage("ERR0001")}, shown.ToArray())

        PressEnter("txt_Month", "12")
        Leave("txt_Sikyu01_01", "abc")
        Assert.Equal({"", "", ""}, Texts("txt_Sikyu01_01", "txt_souSikyu01", "txt_Koujyo01_01"))
    End Sub

#End Region

#Region "Form and dialogs"

    Private Sub OpenForm()
        m_Form = New frm_Syouyo()
        Assert.Empty(Answering(Sub() m_Form.Show()))
    End Sub

    Private Sub CloseForm()
        ' Closing asks INF0004 (changes) or INF0005; leave without saving.
        Answering(Sub() m_Form.Close(), "No|OK")
        m_Form.Dispose()
        m_Form = Nothing
    End Sub

    Private Function Ctl(ByVal name As String) As Control
        Return Find(m_Form, name)
    End Function

    Private Function Box(ByVal name As String) As TextBox
        Return DirectCast(Ctl(name), TextBox)
    End Function

    Private Function Cmd(ByVal name As String) As Button
        Return DirectCast(Ctl(name), Button)
    End Function

    Private Function Texts(ByVal ParamArray names() As String) As String()
        Return names.Select(Function(n) Ctl(n).Text).ToArray()
    End Function

    Private Shared Function Find(ByVal owner As Control, ByVal name As String) As Control
        Return owner.Controls.Find(name, True)(0)
    End Function

    ''' <summary>Runs a control's own On… method, so the handlers the form attached run as for a user.</summary>
    Private Shared Sub Raise(ByVal c As Control, ByVal method As String, ByVal e As EventArgs)
        c.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {e.GetType()}, Nothing).Invoke(c, {e})
    End Sub

    ''' <summary>Types into a box and presses Enter.</summary>
    Private Sub PressEnter(ByVal name As String, ByVal text As String)
        Ctl(name).Text = text
        Raise(Ctl(name), "OnKeyDown", New KeyEventArgs(Keys.Enter))
    End Sub

    ''' <summary>Types into a box and leaves it (its Validated handler runs).</summary>
    Private Sub Leave(ByVal name As String, ByVal text As String)
        Ctl(name).Text = text
        Raise(Ctl(name), "OnValidated", EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' Runs action and answers each window that opens meanwhile, in order: a String presses the
    ''' first button whose text it names ("No|OK": No, else OK; "" closes the window), an
    ''' Action(Of Form) works the window; a window with no answer left is closed. Returns the text
    ''' each window showed.
    ''' </summary>
    Private Function Answering(ByVal action As Action, ByVal ParamArray answers() As Object) As List(Of String)
        Dim shown As New List(Of String)
        Dim queue As New Queue(Of Object)(answers)
        Dim handled As New HashSet(Of Form)(Application.OpenForms.Cast(Of Form)())
        If m_Form IsNot Nothing Then handled.Add(m_Form)
        Using t As New Timer With {.Interval = 50}
            AddHandler t.Tick,
                Sub()
                    For Each f As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                        If handled.Contains(f) OrElse Not f.Visible Then Continue For
                        handled.Add(f)
                        shown.Add(WindowText(f))
                        Dim answer As Object = If(queue.Count > 0, queue.Dequeue(), "")
                        If TypeOf answer Is Action(Of Form) Then
                            DirectCast(answer, Action(Of Form))(f)
                        Else
                            Dim buttons As Button() = AllControls(f).OfType(Of Button)().ToArray()
                            Dim press As Button = CStr(answer).Split("|"c).Select(Function(a) buttons.FirstOrDefault(Function(b) a <> "" AndAlso b.Text.Replace("&", "") = a)).FirstOrDefault(Function(b) b IsNot Nothing)
                            If press IsNot Nothing Then press.PerformClick() Else f.Close()
                        End If
                    Next
                End Sub
            t.Start()
            action()
            t.Stop()
        End Using
        Return shown
    End Function

    Private Shared Function AllControls(ByVal owner As Control) As IEnumerable(Of Control)
        Return owner.Controls.Cast(Of Control)().SelectMany(Function(c) {c}.Concat(AllControls(c)))
    End Function

    ''' <summary>A message box's text (Mono keeps it in a field), else the texts of the window's controls.</summary>
    Private Shared Function WindowText(ByVal f As Form) As String
        Dim field As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
        If field IsNot Nothing Then Return CStr(field.GetValue(f))
        Return String.Join(vbLf, AllControls(f).Select(Function(c) c.Text))
    End Function

#End Region

#Region "Data"

    ''' <summary>A data file as the program writes it: the header encrypted whole, each quoted field on its own.</summary>
    Private Shared Sub WriteFile(ByVal file As String, ByVal header As String, ByVal ParamArray rows()() As String)
        Dim text As String = CommonHenkan.EncryptString(header) & vbCrLf
        For Each r As String() In rows
            text &= String.Join(",", r.Select(Function(v) CommonHenkan.EncryptString("""" & v & """"))) & vbCrLf
        Next
        Call New CsvControl(file).Write(text)
    End Sub

    Private Function SyouyoFile(ByVal month As Integer) As String
        Return m_Data & CODE & Path.DirectorySeparatorChar & CommonLibrary.GetCSVFileName(Common.CSV_KIND.SYOUYO, 2024, month)
    End Function

    ''' <summary>
    ''' A saved bonus month; each row gives 社員コード, 総支給額, 基本給, 健保, 厚年, 雇用, 所得税,
    ''' 総控除, 差引, 氏名 and takes the rest from the employee file's layout.
    ''' </summary>
    Private Sub WriteSyouyo(ByVal month As Integer, ByVal payDate As String, ByVal ParamArray rows()() As String)
        Dim employees(9, 26) As String
        Call New CsvControl(m_Data & CODE & Path.DirectorySeparatorChar & "Jyugyoin.csv").Read(employees, 2, 10)
        Dim lines As New List(Of String())
        For Each r As String() In rows
            Dim e As Integer = Enumerable.Range(0, 10).First(Function(i) employees(i, 0) = r(0))
            Dim f(44) As String
            For j As Integer = 0 To 44
                f(j) = "0"
            Next
            f(0) = CODE : f(1) = payDate : f(2) = r(0) : f(3) = r(1) : f(4) = r(2)
            f(11) = r(3) : f(12) = r(4) : f(13) = r(5) : f(14) = r(6) : f(18) = r(7) : f(19) = r(8)
            For j As Integer = 1 To 24
                f(j + 19) = employees(e, j)
            Next
            f(20) = r(9)
            f(44) = "2024" & month.ToString("00")
            lines.Add(f)
        Next
        WriteFile(SyouyoFile(month), Common.CSV_SYOUYO_HEADER_DATA, lines.ToArray())
    End Sub

    ''' <summary>December as EnterBonus_ComputesDeductions_SavesAndReopens saves it.</summary>
    Private Sub WriteSavedDecember()
        WriteSyouyo(12, "20241210",
                    {"0001", "500000", "500000", "24950", "45750", "3000", "34820", "108520", "391480", "山田太郎"},
                    {"0002", "300000", "300000", "17370", "27450", "1800", "5174", "51794", "248206", "鈴木花子"})
    End Sub

    Private Function ReadSyouyo(ByVal month As Integer) As String(,)
        Dim data(9, 45) As String
        Call New CsvControl(SyouyoFile(month)).Read(data, 2, 10)
        Return data
    End Function

    Private Shared Function Row(ByVal data(,) As String, ByVal r As Integer, ByVal ParamArray columns() As Integer) As String()
        Return columns.Select(Function(c) data(r, c)).ToArray()
    End Function

#End Region

End Class
