Imports System.Collections.Generic
Imports System.Reflection
Imports System.Text
Imports Library
Imports Kyuyo

''' <summary>
''' The employee master (frm_Employee, frm_Employee_Select) driven through its own handlers on a company
''' folder in the test data folder. Message boxes are answered by a timer that runs inside their modal
''' loop; each shown text is recorded. The select dialog is answered the same way.
''' </summary>
Public Class EmployeeTests
    Implements IDisposable

    Private Const CODE As String = "0007"
    Private ReadOnly m_dataDir As String = xmlEdit.ReadConfig("Data_Path")
    Private ReadOnly m_companyDir As String = m_dataDir & CODE & "\"
    Private ReadOnly m_employeeFile As String = m_companyDir & xmlEdit.ReadConfig("Employee_FileName")
    Private ReadOnly m_answers As New Queue(Of DialogResult)
    Private ReadOnly m_shown As New List(Of String)
    Private ReadOnly m_forms As New List(Of Form)
    Private m_listed As String()
    Private WithEvents m_timer As New Timer With {.Interval = 50}

    ''' <summary>Two employees in the file layout (CSV_EMPLOYEE order, 26 columns).</summary>
    Private Shared ReadOnly Yamada As String() = {"0001", "山田太郎", "ヤマダタロウ", "総務部", "課長", "1500002", "東京都渋谷区渋谷2-1", "渋谷ビル301",
        "0", "19800415", "三井住友銀行", "渋谷支店", "0", "1234567", "1", "300000", "1", "1", "2", "1", "0", "0", "12000", "11000", "", "280000"}
    Private Shared ReadOnly Sato As String() = {"0002", "佐藤花子", "サトウハナコ", "営業部", "主任", "5300001", "大阪府大阪市北区梅田1-1", "",
        "1", "19920101", "みずほ銀行", "梅田支店", "1", "7654321", "1", "220000", "0", "1", "0", "2", "2", "0", "8000", "7500", "", "200000"}

    Public Sub New()
        ' The company file (CSV_DATA_TEMP layout) with this company, and its data folder.
        Dim table As New DataTable
        For i As Integer = 0 To 37
            table.Columns.Add("c" & i)
        Next
        Dim row As DataRow = table.NewRow()
        For i As Integer = 0 To 37
            row(i) = ""
        Next
        row(0) = CODE : row(5) = "テスト商事株式会社" : row(6) = "テスト商事" : row(36) = "202404" : row(37) = "123456"
        table.Rows.Add(row)
        Directory.CreateDirectory(m_dataDir)
        Call New csvReader(m_dataDir).EncryptWrite(xmlEdit.ReadConfig("Company_FileName"), table, Common.CSV_DATA_TEMP)
        If Directory.Exists(m_companyDir) Then Directory.Delete(m_companyDir, True)
        Directory.CreateDirectory(m_companyDir)
        Common.strCompanyCode = CODE
        Common.strShainCD = ""
        m_timer.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f As Form In m_forms
            If Not f.IsDisposed Then f.Dispose()
        Next
        m_timer.Stop()
        m_timer.Dispose()
        If Directory.Exists(m_companyDir) Then Directory.Delete(m_companyDir, True)
    End Sub

    ''' <summary>
    ''' Answers the open message box with the next queued answer (No when none is queued: it closes the
    ''' form at INF0004/INF0005). In the select dialog it notes the list and chooses employee 0002.
    ''' </summary>
    Private Sub m_timer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles m_timer.Tick
        For Each f As Form In Application.OpenForms
            If Not f.Visible Then Continue For
            If f.GetType().Name.Contains("MessageBox") Then
                Dim fi As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                m_shown.Add(If(fi Is Nothing, "", CStr(fi.GetValue(f))))
                f.DialogResult = If(m_answers.Count > 0, m_answers.Dequeue(), DialogResult.No)
                Exit For
            ElseIf TypeOf f Is frm_Employee_Select AndAlso m_listed Is Nothing Then
                Dim s As frm_Employee_Select = CType(f, frm_Employee_Select)
                m_listed = New String(s.lstShain.Items.Count - 1) {}
                s.lstShain.Items.CopyTo(m_listed, 0)
                s.lstShain.SelectedIndex = Array.FindIndex(m_listed, Function(x) x.StartsWith("0002"))
                s.cmd_Select.PerformClick()
                Exit For
            End If
        Next
    End Sub

    ''' <summary>Writes the employee file as the program's writers do: encrypted header, each quoted field encrypted.</summary>
    Private Sub WriteEmployees(ByVal ParamArray rows As String()())
        Dim sb As New StringBuilder(CommonHenkan.EncryptString(Common.CSV_EMPLOYEE_HEADER) & vbCrLf)
        For Each r As String() In rows
            sb.Append(String.Join(",", Array.ConvertAll(r, Function(v) CommonHenkan.EncryptString("""" & v & """"))) & vbCrLf)
        Next
        Call New CsvControl(m_employeeFile).Write(sb.ToString())
    End Sub

    ''' <summary>The employee file's rows, decrypted by the Library's reader.</summary>
    Private Function ReadEmployees() As List(Of String())
        Dim data(49, 25) As String
        Call New CsvControl(m_employeeFile).Read(data, 2, 50)
        Dim rows As New List(Of String())
        For i As Integer = 0 To 49
            If data(i, 0) Is Nothing Then Exit For
            Dim r(25) As String
            For j As Integer = 0 To 25
                r(j) = data(i, j)
            Next
            rows.Add(r)
        Next
        Return rows
    End Function

    Private Function OpenForm() As frm_Employee
        Dim f As New frm_Employee
        m_forms.Add(f)
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>Types text into a box and presses Enter there (the form's KeyDown handler).</summary>
    Private Shared Sub Type(ByVal f As frm_Employee, ByVal box As Control, ByVal text As String)
        box.Text = text
        f.GetType().GetMethod("eve_TxtEnterKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, New Object() {box, New KeyEventArgs(Keys.Enter)})
        Application.DoEvents()
    End Sub

    ''' <summary>Fills every field of the screen from a row in the file layout.</summary>
    Private Shared Sub Fill(ByVal f As frm_Employee, ByVal r As String())
        f.txt_Name.Text = r(1) : f.txt_furigana.Text = r(2) : f.txt_buka.Text = r(3) : f.txt_Yaku.Text = r(4)
        f.txt_Postal.Text = r(5) : f.txt_address1.Text = r(6) : f.txt_address2.Text = r(7)
        f.opt_Male.Checked = (r(8) = "0") : f.opt_Female.Checked = (r(8) <> "0")
        f.txt_Birth.Text = r(9) : f.txt_bank.Text = r(10) : f.txt_siten.Text = r(11)
        f.opt_Normal.Checked = (r(12) = "0") : f.opt_touza.Checked = (r(12) <> "0")
        f.txt_Kouza.Text = r(13)
        ' 社会保険 and 源泉種別 first: their change handlers reset 介護保険, 標準報酬額 and 扶養親族数.
        f.cmb_Syakai.SelectedValue = r(14) : f.cmb_Gensen.SelectedValue = r(19)
        f.txt_Housyu.Text = r(15) : f.cmb_Kaigo.SelectedValue = r(16) : f.cmb_Koyou.SelectedValue = r(17)
        f.txt_Fuyou.Text = r(18) : f.cmb_RousaiKubun.SelectedValue = r(20) : f.cmb_KoyouKubun.SelectedValue = r(21)
        f.txt_6Month.Text = r(22) : f.txt_Not6Month.Text = r(23) : f.txt_Taisyoku.Text = r(24) : f.txt_Kazei.Text = r(25)
    End Sub

    Private Shared Function GridRows(ByVal f As frm_Employee) As String()
        Dim rows As New List(Of String)
        For Each r As DataGridViewRow In f.dgv_Data.Rows
            If r.IsNewRow Then Continue For
            rows.Add(CStr(r.Cells(0).Value) & " " & CStr(r.Cells(1).Value))
        Next
        Return rows.ToArray()
    End Function

    Private Shared Function Msg(ByVal code As String) As String
        Return Message.GetMessage(code)
    End Function

    ''' <summary>Two employees typed in with every field, 確定 each, 書込: the file holds them; reopening lists them.</summary>
    <Fact>
    Public Sub AddTwoEmployees_FileHoldsThemAndReopenedGridListsThem()
        Dim f As frm_Employee = OpenForm()
        Assert.Empty(GridRows(f))
        For Each r As String() In {Yamada, Sato}
            Type(f, f.txt_No, CStr(CInt(r(0))))
            Assert.True(f.txt_Name.Enabled)
            Fill(f, r)
            f.cmd_Fix.PerformClick()
        Next
        Assert.Empty(m_shown)
        m_answers.Enqueue(DialogResult.OK)
        f.cmd_Write.PerformClick()

        Assert.Equal(New String() {Msg("INF0002")}, m_shown.ToArray())
        Dim rows As List(Of String()) = ReadEmployees()
        Assert.Equal(2, rows.Count)
        Assert.Equal(Yamada, rows(0))
        Assert.Equal(Sato, rows(1))
        Assert.False(f.cmd_Write.Enabled)

        Dim again As frm_Employee = OpenForm()
        Assert.Equal(New String() {"0001 山田太郎", "0002 佐藤花子"}, GridRows(again))
        Assert.Equal("1:男", again.dgv_Data.Rows(0).Cells(frm_Employee.CSV_EMPLOYEE.GENDER).Value)
        Assert.Equal("1:当座", again.dgv_Data.Rows(1).Cells(frm_Employee.CSV_EMPLOYEE.YOKIN).Value)
        Assert.Equal("2:乙欄", again.dgv_Data.Rows(1).Cells(frm_Employee.CSV_EMPLOYEE.GENSEN).Value)
        Assert.Equal("300,000", again.dgv_Data.Rows(0).Cells(frm_Employee.CSV_EMPLOYEE.HOUSYU).Value)
    End Sub

    ''' <summary>The number of an existing employee loads it; the changed record replaces it (one record, not a second one).</summary>
    <Fact>
    Public Sub UpdateEmployee_SameNumber_OneChangedRecord()
        WriteEmployees(Yamada, Sato)
        Dim f As frm_Employee = OpenForm()
        Type(f, f.txt_No, "2")
        Assert.Equal("0002", f.txt_No.Text)
        Assert.Equal("佐藤花子", f.txt_Name.Text)
        Assert.True(f.opt_touza.Checked)
        f.txt_Yaku.Text = "係長"
        f.txt_6Month.Text = "9000"
        f.cmd_Fix.PerformClick()
        m_answers.Enqueue(DialogResult.OK)
        f.cmd_Write.PerformClick()

        Dim changed As String() = CType(Sato.Clone(), String())
        changed(4) = "係長" : changed(22) = "9000"
        Dim rows As List(Of String()) = ReadEmployees()
        Assert.Equal(2, rows.Count)
        Assert.Equal(Yamada, rows(0))
        Assert.Equal(changed, rows(1))
        Assert.Equal(New String() {"0001 山田太郎", "0002 佐藤花子"}, GridRows(OpenForm()))
    End Sub

    ''' <summary>With the 50 employees the master holds, an edit of the first and 書込 keeps all 50 (the 50th too).</summary>
    <Fact>
    Public Sub FiftyEmployees_EditAndSave_KeepsAllFifty()
        Dim fifty As String()() = Enumerable.Range(1, 50).Select(Function(n) Yamada.Select(Function(v, i) If(i = 0, n.ToString("0000"), v)).ToArray()).ToArray()
        WriteEmployees(fifty)
        Dim f As frm_Employee = OpenForm()
        Assert.Equal(50, GridRows(f).Length)
        Type(f, f.txt_No, "1")
        f.txt_Yaku.Text = "部長"
        f.cmd_Fix.PerformClick()
        m_answers.Enqueue(DialogResult.OK)
        f.cmd_Write.PerformClick()

        Dim rows As List(Of String()) = ReadEmployees()
        Assert.Equal(50, rows.Count)
        Assert.Equal("部長", rows(0)(4))
        Assert.Equal(fifty(49), rows(49))
    End Sub

    ''' <summary>削除, the number, 確定 (INF0001), 書込: the employee is gone from the file and from the reopened grid.</summary>
    <Fact>
    Public Sub DeleteEmployee_GoneAfterSave()
        WriteEmployees(Yamada, Sato)
        Dim f As frm_Employee = OpenForm()
        f.opt_Delete.Checked = True
        Type(f, f.txt_No, "1")
        m_answers.Enqueue(DialogResult.OK)
        f.cmd_Fix.PerformClick()
        Assert.Equal(New String() {Msg("INF0001")}, m_shown.ToArray())
        Assert.Equal(Drawing.Color.Gray, f.dgv_Data.Rows(0).Cells(0).Style.BackColor)
        m_answers.Enqueue(DialogResult.OK)
        f.cmd_Write.PerformClick()

        Dim rows As List(Of String()) = ReadEmployees()
        Assert.Equal(1, rows.Count)
        Assert.Equal(Sato, rows(0))
        Assert.Equal(New String() {"0002 佐藤花子"}, GridRows(OpenForm()))
    End Sub

    ''' <summary>従業員選択 lists the employees ("code   氏名"); the chosen one is loaded for editing.</summary>
    <Fact>
    Public Sub SelectButton_ListsEmployeesAndLoadsTheChosenOne()
        WriteEmployees(Yamada, Sato)
        ' No company list was read at start (the menu was opened directly).
        mdl_Kyuyo.Jigyosho_table = Nothing
        Dim f As frm_Employee = OpenForm()
        f.cmd_Select.PerformClick()

        Assert.Empty(m_shown)
        Assert.Equal(New String() {"0001   山田太郎", "0002   佐藤花子"}, m_listed)
        Assert.Equal("0002", Common.strShainCD)
        Assert.Equal("0002", f.txt_No.Text)
        Assert.Equal("佐藤花子", f.txt_Name.Text)
        Assert.Equal("7654321", f.txt_Kouza.Text)
        Assert.True(f.txt_Name.Enabled)
        Assert.True(f.cmd_Fix.Enabled)
    End Sub

    ''' <summary>Mistakes the form checks stop the entry with their message and change nothing.</summary>
    <Fact>
    Public Sub InputMistakes_ShowTheirMessageAndChangeNothing()
        WriteEmployees(Yamada)
        Dim f As frm_Employee = OpenForm()
        ' number 0, a number that is not numeric
        Type(f, f.txt_No, "0")
        Type(f, f.txt_No, "abc")
        Assert.Equal(New String() {Msg("ERR0006"), Msg("ERR0001")}, m_shown.ToArray())
        Assert.False(f.txt_Name.Enabled)
        Assert.False(f.cmd_Fix.Enabled)

        ' a birth date that is no date: 確定 stops on it
        m_shown.Clear()
        Type(f, f.txt_No, "5")
        Fill(f, Sato)
        f.txt_Birth.Text = "19921340"
        f.cmd_Fix.PerformClick()
        Assert.Equal(New String() {Msg("ERR0010")}, m_shown.ToArray())
        Assert.Equal(New String() {"0001 山田太郎"}, GridRows(f))
        Assert.False(f.cmd_Write.Enabled)

        ' deleting a number that is not in the file
        m_shown.Clear()
        f.opt_Delete.Checked = True
        Type(f, f.txt_No, "9")
        Assert.Equal(New String() {Msg("ERR0007")}, m_shown.ToArray())
        Assert.False(f.cmd_Fix.Enabled)
        Assert.Equal(New String()() {Yamada}, ReadEmployees().ToArray())
    End Sub

    ''' <summary>
    ''' Opened for one employee from the bonus screen (calledForm, showGroup, f_subShowData, then shown): the number
    ''' is fixed, only the personal group is open; 書込 saves the change and closes the form.
    ''' </summary>
    <Fact>
    Public Sub OpenedForOneEmployee_EditsThatGroupAndClosesAfterSave()
        WriteEmployees(Yamada, Sato)
        Dim f As New frm_Employee
        m_forms.Add(f)
        f.calledForm = frm_Employee.CALLED_FORM.FRM_SYOUYO
        f.showGroup = Common.KOJIN_KIND.KOJIN
        f.f_subShowData("0002")
        f.Show()
        Application.DoEvents()
        Assert.Equal("佐藤花子", f.txt_Name.Text)
        Assert.True(f.txt_No.ReadOnly)
        Assert.True(f.grp_Kojin.Enabled)
        Assert.False(f.grp_Furikomi.Enabled)
        Assert.False(f.grp_Hoken.Enabled)

        f.txt_buka.Text = "経理部"
        f.cmd_Fix.PerformClick()
        m_answers.Enqueue(DialogResult.OK)
        f.cmd_Write.PerformClick()

        Assert.Equal(New String() {Msg("INF0002")}, m_shown.ToArray())
        Assert.True(f.IsDisposed)
        Dim changed As String() = CType(Sato.Clone(), String())
        changed(3) = "経理部"
        Assert.Equal(New String()() {Yamada, changed}, ReadEmployees().ToArray())
    End Sub

    ''' <summary>An employee file that cannot be read (no 社員コード column): ERR0016, the form closes, the file stays.</summary>
    <Fact>
    Public Sub UnreadableFile_ShowsERR0016AndClosesWithoutTouchingIt()
        File.WriteAllText(m_employeeFile, "x" & vbCrLf & "1" & vbCrLf)
        Dim f As frm_Employee = OpenForm()
        Assert.Equal(New String() {Msg("ERR0016")}, m_shown.ToArray())
        Assert.True(f.IsDisposed)
        Assert.Equal("x" & vbCrLf & "1" & vbCrLf, File.ReadAllText(m_employeeFile))
    End Sub

End Class
