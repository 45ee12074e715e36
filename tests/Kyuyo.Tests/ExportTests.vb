Imports System.Collections.Generic
Imports System.Linq
Imports System.Reflection
Imports System.Text
Imports Library
Imports Kyuyo

''' <summary>
''' The 達人 and 弥生 links and the backup (frm_TatsujinLink, frm_YayoiLink, frm_Backup), driven through their own
''' buttons on company 0001 of the test data folder: two employees, salary files for April and May 2024 and a
''' bonus file for July 2024, all written with the Library's writers. Output goes to a temporary folder.
''' </summary>
Public Class ExportTests
    Implements IDisposable

    Private Shared ReadOnly DataDir As String = xmlEdit.ReadConfig("Data_Path")
    Private Shared ReadOnly CompanyFileName As String = xmlEdit.ReadConfig("Company_FileName")
    Private Shared ReadOnly SJIS As Encoding = Encoding.GetEncoding("Shift_JIS")

    Private ReadOnly m_out As String = Path.Combine(Path.GetTempPath(), "exports_" & Guid.NewGuid().ToString("N"))

    Public Sub New()
        Directory.CreateDirectory(m_out)
        Common.strCompanyCode = "0001"
        Common.strCompanyName = "テスト商事株式会社"
        WriteData(DataDir, "202404")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Directory.Delete(m_out, True)
        Directory.Delete(DataDir & "0001", True)
        File.Delete(DataDir & CompanyFileName)
        Common.calledPass = Common.PASS_CALLED.OTHER
    End Sub

#Region "test data"
    ''' <summary>Writes rows with csvReader.EncryptWrite: encrypted header line, each quoted field encrypted.</summary>
    Private Shared Sub EncryptWrite(ByVal dir As String, ByVal fileName As String, ByVal header As String, ByVal rows As String()())
        Dim table As New DataTable
        For i As Integer = 0 To rows(0).Length - 1
            table.Columns.Add("c" & i)
        Next
        For Each r As String() In rows
            table.Rows.Add(r)
        Next
        Directory.CreateDirectory(dir)
        Call New csvReader(dir).EncryptWrite(fileName, table, header)
    End Sub

    ''' <summary>One salary or bonus row (CSV_KYUYO_HEADER_DATA / CSV_SYOUYO_HEADER_DATA): amounts are columns 3 to 19.</summary>
    Private Shared Function Meisai(ByVal emp As String(), ByVal payDay As String, ByVal amounts As String()) As String()
        Dim r As New List(Of String)({"0001", payDay, emp(0)})
        r.AddRange(amounts)
        ' 氏名 .. 退職年月日 as in the employee file, then 処理年月.
        r.AddRange({emp(1), emp(2), emp(3), emp(4), emp(5), emp(6), emp(7), emp(8), emp(9), emp(10), emp(11), emp(12), emp(13),
                    emp(14), emp(15), emp(16), emp(17), emp(18), emp(19), emp(20), emp(21), emp(22), emp(23), emp(24), payDay.Substring(0, 6)})
        Return r.ToArray()
    End Function

    ''' <summary>Company 0001 (処理年月 as given, password pass01), its employee file (佐藤's 性別 as given) and K_2024_04, K_2024_05, S_2024_07.</summary>
    Public Shared Sub WriteData(ByVal dataDir As String, ByVal syoriNengetsu As String, Optional ByVal satoGender As String = "1")
        Dim company(37) As String
        For i As Integer = 0 To 37
            company(i) = ""
        Next
        company(0) = "0001" : company(5) = "テスト商事株式会社" : company(6) = "テスト商事" : company(36) = syoriNengetsu : company(37) = "pass01"
        EncryptWrite(dataDir, xmlEdit.ReadConfig("Company_FileName"), Common.CSV_DATA_TEMP, {company})

        ' CSV_EMPLOYEE_HEADER: 社員コード, 氏名, フリガナ, 所属部課, 役職名, 郵便番号, 住所1, 住所2, 性別, 生年月日, 銀行名, 支店名, 預金種別,
        ' 口座番号, 社会保険区分, 標準報酬額, 介護保険区分, 雇用保険加入区分, 扶養親族数, 源泉種別, 労災保険区分, 雇用保険区分,
        ' 住民税6月分, 住民税6月以外, 退職年月日, 前月課税対象額
        Dim yamada As String() = {"0001", "山田 太郎", "ヤマダ タロウ", "総務部", "部長", "1000001", "東京都千代田区1-1", "ビル2F", "0", "19800401",
                                  "みずほ銀行", "本店", "0", "1234567", "0", "320000", "1", "0", "2", "0", "0", "0", "15000", "15000", "", "0"}
        Dim sato As String() = {"0002", "佐藤　花子", "サトウ　ハナコ", "営業部", "", "5300001", "大阪府大阪市北区2-2", "", satoGender, "19900915",
                                "", "", "0", "", "0", "220000", "0", "0", "0", "0", "0", "0", "9000", "9000", "20240531", "0"}
        Dim dir As String = dataDir & "0001" & Path.DirectorySeparatorChar
        EncryptWrite(dir, xmlEdit.ReadConfig("Employee_FileName"), Common.CSV_EMPLOYEE_HEADER, {yamada, sato})

        ' 総支給額, 基本給, 支給内容1-5, 通勤手当, 健康保険, 厚生年金, 雇用保険, 所得税, 住民税(賞与: 控除内容1), 控除内容1-2(賞与: 2-3), 総控除金額, 差引支給額
        EncryptWrite(dir, "K_2024_04.csv", Common.CSV_KYUYO_HEADER_DATA, {
            Meisai(yamada, "20240425", {"330000", "300000", "20000", "", "", "", "", "10000", "16500", "30195", "1980", "6640", "15000", "", "", "70315", "259685"}),
            Meisai(sato, "20240425", {"228000", "220000", "", "", "", "", "", "8000", "11000", "20130", "1368", "4770", "9000", "", "", "46268", "181732"})})
        EncryptWrite(dir, "K_2024_05.csv", Common.CSV_KYUYO_HEADER_DATA, {
            Meisai(yamada, "20240524", {"345000", "300000", "20000", "15000", "", "", "", "10000", "16500", "30195", "2070", "7070", "15000", "", "", "70835", "274165"}),
            Meisai(sato, "20240524", {"228000", "220000", "", "", "", "", "", "8000", "11000", "20130", "1368", "4770", "9000", "", "", "46268", "181732"})})
        EncryptWrite(dir, "S_2024_07.csv", Common.CSV_SYOUYO_HEADER_DATA, {
            Meisai(yamada, "20240710", {"500000", "500000", "", "", "", "", "", "", "24900", "45750", "3000", "17620", "", "", "", "91270", "408730"})})
    End Sub

    Private Function ReadOut(ByVal fileName As String) As String()
        Return File.ReadAllLines(Path.Combine(m_out, fileName), SJIS)
    End Function

    ''' <summary>With 佐藤's 性別 made blank, opens the link form and writes as a user does: folder, INF0002, done.</summary>
    Private Sub WriteWithBlankGender(ByVal f As Form, ByVal write As Button)
        WriteData(DataDir, "202404", "")
        f.Show()
        Using answer As New Answerer(m_out)
            write.PerformClick()
            Assert.Equal(New String() {"FOLDER", Msg("INF0002"), "MSG:処理が完了しました。"}, answer.Seen.ToArray())
        End Using
        f.Close()
    End Sub

    Private Shared Function Msg(ByVal code As String) As String
        Return "MSG:" & Message.GetMessage(code)
    End Function
#End Region

    ''' <summary>
    ''' Answers the windows that open while the code under test waits in a modal loop, every 100 ms: a message box
    ''' is noted as "MSG:" and its text and answered OK (or the next queued answer); a folder dialog gets the
    ''' folder typed into it and its OK button, as a user picks a folder; any other form is noted by name and closed
    ''' (or only noted).
    ''' </summary>
    Private NotInheritable Class Answerer
        Implements IDisposable

        Public ReadOnly Seen As New List(Of String)
        Public ReadOnly Answers As New Queue(Of DialogResult)
        Private ReadOnly m_folder As String
        Private ReadOnly m_closeForms As Boolean
        Private ReadOnly m_handled As New HashSet(Of Form)
        Private ReadOnly m_timer As New Timer With {.Interval = 100}
        Private ReadOnly m_own As Form()

        Public Sub New(Optional ByVal folder As String = Nothing, Optional ByVal closeForms As Boolean = True)
            m_folder = folder
            m_closeForms = closeForms
            m_own = Application.OpenForms.Cast(Of Form)().ToArray()
            AddHandler m_timer.Tick, AddressOf OnTick
            m_timer.Start()
        End Sub

        Private Sub OnTick(ByVal sender As Object, ByVal e As EventArgs)
            For Each f As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                If m_own.Contains(f) OrElse m_handled.Contains(f) OrElse Not f.Visible Then Continue For
                m_handled.Add(f)
                Dim owner As FieldInfo = f.GetType().GetField("owner", BindingFlags.Instance Or BindingFlags.NonPublic)
                If f.GetType().Name.Contains("MessageBox") Then
                    Dim field As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
                    Seen.Add("MSG:" & CStr(field.GetValue(f)))
                    f.DialogResult = If(Answers.Count > 0, Answers.Dequeue(), DialogResult.OK)
                ElseIf owner IsNot Nothing AndAlso TypeOf owner.GetValue(f) Is FolderBrowserDialog Then
                    Seen.Add("FOLDER")
                    CType(owner.GetValue(f), FolderBrowserDialog).SelectedPath = m_folder
                    CType(f.AcceptButton, Button).PerformClick()
                Else
                    Seen.Add(f.GetType().Name)
                    If m_closeForms Then f.Close()
                End If
            Next
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            m_timer.Stop()
            m_timer.Dispose()
        End Sub
    End Class

    ''' <summary>
    ''' 達人 link for 2024: the folder dialog is answered, INF0002 OK, then the done message. One employee row per
    ''' employee; one payment row per salary file (kind 1) and bonus file (kind 2), the MONTH column being the file's month.
    ''' </summary>
    <Fact>
    Public Sub Tatsujin_Write_WritesEmployeeAndPaymentFilesForTheYear()
        Dim f As New frm_TatsujinLink
        f.Show()
        Try
            Assert.Equal("2024", f.txt_Year.Text)
            Using answer As New Answerer(m_out)
                f.cmd_Write.PerformClick()
                Assert.Equal(New String() {"FOLDER", Msg("INF0002"), "MSG:処理が完了しました。"}, answer.Seen.ToArray())
            End Using
        Finally
            f.Close()
        End Try

        Assert.Equal(New String() {
            """0000000000"",""総務部"",""0001"",""ヤマダ タロウ"",""山田 太郎"",""19800401"",""男性"",""100"",""0001"",""東京都千代田区1-1"",""ビル2F"","""","""",""部長"","""",""在職"","""","""",""000000"",""""",
            """0000000000"",""営業部"",""0002"",""サトウ　ハナコ"",""佐藤　花子"",""19900915"",""女性"",""530"",""0001"",""大阪府大阪市北区2-2"","""","""","""","""","""",""退職"","""",""20240531"",""000000"","""""},
            ReadOut("Tatsujin_Employee.csv"))
        Assert.Equal(New String() {
            """1"",""4"",""0000000000"",""総務部"",""0001"",""山田 太郎"",""330000"",""48675"",""2"",""6640""",
            """1"",""5"",""0000000000"",""総務部"",""0001"",""山田 太郎"",""345000"",""48765"",""2"",""7070""",
            """2"",""7"",""0000000000"",""総務部"",""0001"",""山田 太郎"",""500000"",""73650"",""2"",""17620""",
            """1"",""4"",""0000000000"",""営業部"",""0002"",""佐藤　花子"",""228000"",""32498"",""0"",""4770""",
            """1"",""5"",""0000000000"",""営業部"",""0002"",""佐藤　花子"",""228000"",""32498"",""0"",""4770"""},
            ReadOut("Tatsujin_Meisai.csv"))

        ' a blank 性別 is written blank and the export goes on
        f = New frm_TatsujinLink
        WriteWithBlankGender(f, f.cmd_Write)
        Assert.Contains(""",""19900915"","""",""530"",""", ReadOut("Tatsujin_Employee.csv")(1))
    End Sub

    ''' <summary>
    ''' 弥生 link: salary for the 処理年月 (2024/04), then bonus for a typed month (2024/07) into the same folder.
    ''' Names split at the last half- or full-width space; salary puts 住民税 in the first deduction column.
    ''' </summary>
    <Fact>
    Public Sub Yayoi_Write_SalaryThenBonus_WritesTheMonthsFiles()
        Dim f As New frm_YayoiLink
        f.Show()
        Try
            Assert.Equal("202404", f.txt_Year.Text & f.txt_Month.Text)
            Using answer As New Answerer(m_out)
                f.cmd_Write.PerformClick()
                Assert.Equal(New String() {"FOLDER", Msg("INF0002"), "MSG:処理が完了しました。"}, answer.Seen.ToArray())
            End Using
            Assert.Equal(New String() {
                """山田"",""太郎"",""ヤマダ"",""タロウ"",""0001"",""男"",""1980/04/01"",""部長"","""","""",""1000001"",""東京都千代田区1-1ビル2F""",
                """佐藤"",""花子"",""サトウ"",""ハナコ"",""0002"",""女"",""1990/09/15"","""","""","""",""5300001"",""大阪府大阪市北区2-2"""},
                ReadOut("Yayoi_Employee.csv"))
            Assert.Equal(New String() {
                """0001"",""300000"",""20000"",""0"",""0"",""0"",""0"",""10000"",""330000"",""16500"",""30195"",""1980"",""6640"",""15000"",""0"",""0"",""70315"",""259685""",
                """0002"",""220000"",""0"",""0"",""0"",""0"",""0"",""8000"",""228000"",""11000"",""20130"",""1368"",""4770"",""9000"",""0"",""0"",""46268"",""181732"""},
                ReadOut("Yayoi_Meisai.csv"))

            f.opt_Syouyo.PerformClick()
            f.txt_Year.Text = "2024"
            f.txt_Month.Text = "7"
            Using answer As New Answerer(m_out)
                f.cmd_Write.PerformClick()
                Assert.Equal(New String() {"FOLDER", Msg("INF0002"), "MSG:処理が完了しました。"}, answer.Seen.ToArray())
            End Using
            Assert.Equal("07", f.txt_Month.Text)
            Assert.Equal(New String() {
                """0001"",""500000"",""0"",""0"",""0"",""0"",""0"",""0"",""500000"",""24900"",""45750"",""3000"",""17620"",""0"",""0"",""0"",""91270"",""408730"""},
                ReadOut("Yayoi_Meisai.csv"))
            Assert.Equal(2, ReadOut("Yayoi_Employee.csv").Length)
        Finally
            f.Close()
        End Try

        ' a blank 性別 is written blank and the export goes on
        f = New frm_YayoiLink
        WriteWithBlankGender(f, f.cmd_Write)
        Assert.Equal("""佐藤"",""花子"",""サトウ"",""ハナコ"",""0002"","""",""1990/09/15"","""","""","""",""5300001"",""大阪府大阪市北区2-2""", ReadOut("Yayoi_Employee.csv")(1))
    End Sub

    ''' <summary>Backup: the chosen folder gets yyyy_MM_dd_DATA, a copy of the data folder; INF0010, and the form closes.</summary>
    <Fact>
    Public Sub Backup_Run_CopiesTheDataFolderIntoADatedFolder()
        Dim f As New frm_Backup
        f.Show()
        Using answer As New Answerer(m_out)
            f.cmdBack.PerformClick()
            Assert.Equal(New String() {"FOLDER", Msg("INF0010")}, answer.Seen.ToArray())
        End Using
        Assert.True(f.IsDisposed)

        Dim copy As String = Path.Combine(m_out, Now.ToString("yyyy_MM_dd") & "_DATA")
        Assert.Equal(New String() {copy}, Directory.GetDirectories(m_out))
        For Each name As String In {CompanyFileName, "0001/Jyugyoin.csv", "0001/K_2024_04.csv", "0001/K_2024_05.csv", "0001/S_2024_07.csv"}
            Assert.Equal(File.ReadAllBytes(DataDir & name), File.ReadAllBytes(Path.Combine(copy, name)))
        Next
    End Sub

    ''' <summary>
    ''' The menu's buttons reach the three forms only through the password: the master or the company password opens
    ''' the form the caller set, a wrong one gives ERR0023 and opens nothing.
    ''' </summary>
    <Fact>
    Public Sub Passward_RoutesEachCallerToItsFormOnlyWithAValidPassword()
        Dim callers As New Dictionary(Of Common.PASS_CALLED, String) From {
            {Common.PASS_CALLED.TATSUJIN, "frm_TatsujinLink"}, {Common.PASS_CALLED.YAYOI, "frm_YayoiLink"}, {Common.PASS_CALLED.BACKUP, "frm_Backup"}}
        For Each c As KeyValuePair(Of Common.PASS_CALLED, String) In callers
            For Each pass As String In {xmlEdit.ReadConfig("ALL_Passward"), "pass01", "wrong1"}
                Common.calledPass = c.Key
                Dim f As New frm_Passward
                f.Show()
                f.txtpassward.Text = pass
                Using answer As New Answerer()
                    f.cmd_Fix.PerformClick()
                    Dim expected As String = If(pass = "wrong1", Msg("ERR0023"), c.Value)
                    Assert.Equal(New String() {expected}, answer.Seen.ToArray())
                End Using
                Assert.Equal(pass <> "wrong1", f.IsDisposed)
                f.Close()
            Next
        Next
    End Sub

    ''' <summary>A company without an employee file: each link shows ERR0015 and closes, and the password form returns.</summary>
    <Fact>
    Public Sub Links_NoEmployeeFile_ShowERR0015AndClose()
        File.Delete(DataDir & "0001/" & xmlEdit.ReadConfig("Employee_FileName"))
        Dim callers As New Dictionary(Of Common.PASS_CALLED, String) From {
            {Common.PASS_CALLED.TATSUJIN, "frm_TatsujinLink"}, {Common.PASS_CALLED.YAYOI, "frm_YayoiLink"}}
        For Each c As KeyValuePair(Of Common.PASS_CALLED, String) In callers
            Common.calledPass = c.Key
            Dim f As New frm_Passward
            f.Show()
            f.txtpassward.Text = xmlEdit.ReadConfig("ALL_Passward")
            Using answer As New Answerer(closeForms:=False)
                f.cmd_Fix.PerformClick()
                ' The form is on screen while its Load shows the message.
                Assert.Equal(New String() {c.Value, Msg("ERR0015")}, answer.Seen.ToArray())
            End Using
            Assert.True(f.IsDisposed)
        Next
        ' The default instances closed in their Load are disposed here, not left to the finalizer at unload.
        Kyuyo.My.MyProject.Forms.frm_TatsujinLink.Dispose()
        Kyuyo.My.MyProject.Forms.frm_YayoiLink.Dispose()
    End Sub

    ''' <summary>
    ''' Checks before any file is written: a bonus month before the 処理年月 (ERR0010), a bonus month with no file
    ''' and a 処理年月 year with no salary or bonus file (ERR0012).
    ''' </summary>
    <Fact>
    Public Sub Checks_StopBeforeTheFolderDialog()
        Dim y As New frm_YayoiLink
        y.Show()
        Try
            y.opt_Syouyo.PerformClick()
            For Each c As String() In {New String() {"2024", "3", "ERR0010"}, New String() {"2024", "8", "ERR0012"}}
                y.txt_Year.Text = c(0)
                y.txt_Month.Text = c(1)
                Using answer As New Answerer(m_out)
                    y.cmd_Write.PerformClick()
                    Assert.Equal(New String() {Msg(c(2))}, answer.Seen.ToArray())
                End Using
            Next
        Finally
            y.Close()
        End Try

        WriteData(DataDir, "202504")
        Dim t As New frm_TatsujinLink
        t.Show()
        Try
            Using answer As New Answerer(m_out)
                t.cmd_Write.PerformClick()
                Assert.Equal(New String() {Msg("ERR0012")}, answer.Seen.ToArray())
            End Using
        Finally
            t.Close()
        End Try
        Assert.Empty(Directory.GetFileSystemEntries(m_out))
    End Sub

End Class
