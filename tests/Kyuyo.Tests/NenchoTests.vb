Imports System.Configuration
Imports System.Reflection
Imports System.Text
Imports Library
Imports Kyuyo

''' <summary>
''' The year-end adjustment (frm_Nencho) through its own code: Load reads the year of company 0001
''' made by WithholdingPrintTests.MakeYear (K_2024_01..12, S_2024_07/12, N_2024 with 0001's 年税額
''' 100,000; 0003 retired), the annual tax is typed and Enter pressed as a user does, and the
''' buttons are clicked. Message boxes are answered by a timer while they are shown.
''' </summary>
Public Class NenchoTests
    Implements IDisposable

    Private ReadOnly m_dir As String = Path.Combine(Path.GetTempPath(), "kyuyo_nencho_" & Guid.NewGuid().ToString("N")) & Path.DirectorySeparatorChar
    Private ReadOnly m_folder As String = m_dir & "0001" & Path.DirectorySeparatorChar
    Private ReadOnly m_oldDataPath As String = ConfigurationManager.AppSettings("Data_Path")

    Public Sub New()
        WithholdingPrintTests.MakeYear(m_dir)
        WithholdingPrintTests.SetSetting("Data_Path", m_dir)
        Common.strCompanyCode = "0001"
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        WithholdingPrintTests.SetSetting("Data_Path", m_oldDataPath)
        Directory.Delete(m_dir, True)
    End Sub

    ''' <summary>Types the text into the box and presses Enter.</summary>
    Private Shared Sub Type(ByVal box As TextBox, ByVal text As String)
        box.Text = text
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(box, New Object() {New KeyEventArgs(Keys.Enter)})
    End Sub

    ''' <summary>Screen column n (1-7): 総支給額, 非課税額, 社会保険料, 源泉所得税, 年税額, 差引税額.</summary>
    Private Shared Function Column(ByVal f As Form, ByVal n As Integer) As String()
        Return {"txt_Sikyu01_", "txt_Sikyu02_", "txt_Koujyo01_", "txt_Koujyo02_", "txt_NenZeigaku_", "txt_Sashihiki_"}.Select(
            Function(name) f.Controls.Find(name & n.ToString("00"), True)(0).Text).ToArray()
    End Function

    ''' <summary>The rows of N_2024.csv after the header, decrypted: 事業所コード,社員コード,年税額,年度.</summary>
    Private Function SavedTaxes() As String()
        Return File.ReadAllLines(m_folder & "N_2024.csv", Encoding.GetEncoding("Shift_JIS")).Skip(1).Where(Function(l) l <> "").Select(
            Function(l) String.Join(",", l.Split(","c).Select(Function(v) CommonHenkan.DecryptString(v).Trim(""""c)))).ToArray()
    End Function

    ''' <summary>
    ''' Each active employee's year: pay, commuting (non-taxable), health + pension +
    ''' employment insurance and withheld tax of the K_ and S_ files; 0003 (retired) is left out.
    ''' A March bonus file holding only 0001 is added: 0002's July and December bonuses are still summed.
    ''' </summary>
    <Fact>
    Public Sub Open_TotalsEachActiveEmployeesYear_RetiredLeftOut()
        Dim bonus As New DataTable
        For c As Integer = 0 To 44
            bonus.Columns.Add(c.ToString())
        Next
        Dim r As DataRow = bonus.Rows.Add(Enumerable.Repeat("", 45).ToArray())
        r(0) = "0001" : r(1) = "20240315" : r(2) = "0001" : r(3) = "100000" : r(4) = "100000"
        r(11) = "5000" : r(12) = "9150" : r(13) = "600" : r(14) = "3000" : r(20) = "山田 太郎" : r(44) = "202403"
        Call New csvReader(m_folder).EncryptWrite(CommonLibrary.GetCSVFileName(Common.CSV_KIND.SYOUYO, 2024, 3), bonus, Common.CSV_SYOUYO_HEADER_DATA)

        Using answers As New WithholdingPrintTests.DialogAnswerer
            Dim f As New frm_Nencho
            f.Show()
            Try
                Assert.Empty(answers.Messages)
                Assert.Equal("2024", f.txt_Year.Text)
                Assert.Equal({"山田 太郎", "佐藤 花子", ""}, {f.txt_Name01.Text, f.txt_Name02.Text, f.txt_Name03.Text})
                ' 12 x 310,000 + 100,000 + 500,000 + 600,000; 12 x 43,310 + 14,750 + 73,500 + 88,200; tax 100,000
                ' from N_2024, shown bare in the first 年税額 box, which has the focus for editing
                Assert.Equal({"4,920,000", "180,000", "696,170", "177,280", "100000", "-77,280"}, Column(f, 1))
                ' April to December: 9 x 220,000 + 300,000 + 350,000; no 年税額 yet
                Assert.Equal({"2,630,000", "90,000", "362,130", "67,580", "", "-67,580"}, Column(f, 2))
                Assert.False(f.cmd_Kojin03.Enabled)
            Finally
                f.cmd_close.PerformClick()
            End Try
        End Using
    End Sub

    ''' <summary>年税額 typed for two employees: 差引 follows; 書込 (OK) writes N_2024.csv; reopening shows the saved tax.</summary>
    <Fact>
    Public Sub AnnualTax_EnteredForTwo_DifferenceFollows_SavedAndShownAgain()
        Using answers As New WithholdingPrintTests.DialogAnswerer
            Dim f As New frm_Nencho
            f.Show()
            Type(f.txt_NenZeigaku_01, "180000")
            Type(f.txt_NenZeigaku_02, "60000")
            Assert.Equal("5,720", f.txt_Sashihiki_01.Text)
            Assert.Equal("-7,580", f.txt_Sashihiki_02.Text)

            f.cmd_Save.PerformClick()
            Assert.Equal({Message.GetMessage("INF0002")}, answers.Messages.ToArray())
            Assert.Equal({"0001,0001,180000,2024", "0001,0002,60000,2024"}, SavedTaxes())
            f.cmd_close.PerformClick()
            Assert.True(f.IsDisposed)

            f = New frm_Nencho
            f.Show()
            Assert.Equal({"180000", "5,720"}, Column(f, 1).Skip(4))
            Assert.Equal({"60,000", "-7,580"}, Column(f, 2).Skip(4))
            f.cmd_close.PerformClick()
        End Using
    End Sub

    ''' <summary>
    ''' 0002 excluded and saved: N_2024.csv leaves her out. 従業員 opens frm_Employee for her;
    ''' there her retirement date is entered and written; after it closes she is no longer listed.
    ''' </summary>
    <Fact>
    Public Sub Exclude_Save_ThenEmployeeScreenChange_ShowsAfterItCloses()
        ' The employee screen reads 預金種別 as a number; its own writer stores 0 (普通) where the shared year leaves it empty.
        Dim sjis As Encoding = Encoding.GetEncoding("Shift_JIS")
        Dim lines As String() = File.ReadAllLines(m_folder & "Jyugyoin.csv", sjis)
        For i As Integer = 1 To lines.Length - 1
            Dim fields As String() = lines(i).Split(","c)
            fields(12) = CommonHenkan.EncryptString("""0""")
            lines(i) = String.Join(",", fields)
        Next
        Call New CsvControl(m_folder & "Jyugyoin.csv").Write(String.Join(vbCrLf, lines) & vbCrLf)

        Using answers As New WithholdingPrintTests.DialogAnswerer
            Dim f As New frm_Nencho
            f.Show()
            f.chk_Delete02.Checked = True
            f.cmd_Save.PerformClick()
            Assert.Equal({"0001,0001,100000,2024"}, SavedTaxes())
            Assert.Equal({"山田 太郎", "佐藤 花子"}, {f.txt_Name01.Text, f.txt_Name02.Text})

            Dim opened As String = Nothing
            Dim emp As frm_Employee = Nothing
            Using t As New Timer With {.Interval = 100}
                AddHandler t.Tick, Sub()
                                       ' Kept once found: the closed dialog may leave OpenForms before ShowDialog returns. Under Mono a
                                       ' form closed in its own Load stays listed, disposed, so only live ones are looked at.
                                       Dim shown As frm_Employee = Application.OpenForms.OfType(Of frm_Employee)().FirstOrDefault(Function(x) Not x.IsDisposed)
                                       If shown Is Nothing OrElse Not shown.Visible OrElse opened IsNot Nothing Then Return
                                       emp = shown
                                       opened = emp.txt_No.Text & " " & emp.txt_Name.Text
                                       emp.txt_Taisyoku.Text = "20241031"
                                       emp.cmd_Fix.PerformClick()
                                       ' Clicked from the message queue, so the INF0002 box is not shown inside this tick.
                                       emp.BeginInvoke(New MethodInvoker(AddressOf emp.cmd_Write.PerformClick))
                                   End Sub
                t.Start()
                f.cmd_Kojin02.PerformClick()
            End Using
            ' A dialog closed after ShowDialog is only hidden; disposed here, not by a finalizer.
            emp.Dispose()

            Assert.Equal("0002 佐藤 花子", opened)
            Assert.Equal({"山田 太郎", ""}, {f.txt_Name01.Text, f.txt_Name02.Text})
            Assert.False(f.cmd_Kojin02.Enabled)
            f.cmd_close.PerformClick()
            Assert.Equal({"INF0002", "INF0002", "INF0005"}.Select(Function(c) Message.GetMessage(c)), answers.Messages)
        End Using
    End Sub

    ''' <summary>Closing with a changed tax asks INF0004: Cancel keeps the form and writes nothing, Yes saves and closes.</summary>
    <Fact>
    Public Sub Close_WithUnsavedChange_AsksInf0004_CancelStays_YesSaves()
        Dim before As String() = SavedTaxes()
        Using answers As New WithholdingPrintTests.DialogAnswerer
            Dim f As New frm_Nencho
            f.Show()
            Type(f.txt_NenZeigaku_02, "60000")

            answers.Answer = DialogResult.Cancel
            f.cmd_close.PerformClick()
            Assert.Equal({Message.GetMessage("INF0004")}, answers.Messages.ToArray())
            Assert.False(f.IsDisposed)
            Assert.Equal(before, SavedTaxes())

            answers.Answer = DialogResult.Yes
            f.cmd_close.PerformClick()
            Assert.Equal(2, answers.Messages.Count)
            Assert.True(f.IsDisposed)
            Assert.Equal({"0001,0001,100000,2024", "0001,0002,60000,2024"}, SavedTaxes())
        End Using
    End Sub

    ''' <summary>A tax typed and not yet written is still there after the 従業員 screen closes, and closing asks INF0004.</summary>
    <Fact>
    Public Sub EmployeeScreen_KeepsUnsavedTax()
        ' The employee screen reads 預金種別 as a number: 0 (普通) is set as in the test above.
        Dim sjis As Encoding = Encoding.GetEncoding("Shift_JIS")
        Dim lines As String() = File.ReadAllLines(m_folder & "Jyugyoin.csv", sjis)
        For i As Integer = 1 To lines.Length - 1
            Dim fields As String() = lines(i).Split(","c)
            fields(12) = CommonHenkan.EncryptString("""0""")
            lines(i) = String.Join(",", fields)
        Next
        Call New CsvControl(m_folder & "Jyugyoin.csv").Write(String.Join(vbCrLf, lines) & vbCrLf)

        Using answers As New WithholdingPrintTests.DialogAnswerer
            Dim f As New frm_Nencho
            f.Show()
            Type(f.txt_NenZeigaku_01, "90000")
            Dim emp As frm_Employee = Nothing
            Using t As New Timer With {.Interval = 100}
                AddHandler t.Tick, Sub()
                                       emp = Application.OpenForms.OfType(Of frm_Employee)().FirstOrDefault(Function(x) Not x.IsDisposed)
                                       If emp Is Nothing OrElse Not emp.Visible Then Return
                                       t.Stop()
                                       emp.BeginInvoke(New MethodInvoker(AddressOf emp.cmd_Close.PerformClick))
                                   End Sub
                t.Start()
                f.cmd_Kojin01.PerformClick()
            End Using
            emp.Dispose()

            Assert.Equal("90,000", f.txt_NenZeigaku_01.Text)
            answers.Answer = DialogResult.No
            f.cmd_close.PerformClick()
            Assert.Equal(Message.GetMessage("INF0004"), answers.Messages.Last())
        End Using
    End Sub

End Class
