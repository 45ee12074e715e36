Imports System.Reflection
Imports System.Text
Imports Library

''' <summary>
''' The company master (frm_Company) driven through its own handlers on the test data folder. Message
''' boxes are answered by a timer that runs inside their modal loop; each shown text is recorded.
''' </summary>
Public Class CompanyTests
    Implements IDisposable

    ''' <summary>The data folder of the test settings (Data_Path of Kyuyo.Tests.dll.config).</summary>
    Private ReadOnly m_dir As String = xmlEdit.ReadConfig("Data_Path")
    ''' <summary>
    ''' Answers for the message boxes, taken in order by the timer, one per box; when it is empty
    ''' the box gets Cancel, so each test queues exactly the answers its steps need.
    ''' </summary>
    Private ReadOnly m_answers As New Queue(Of DialogResult)
    ''' <summary>
    ''' Text of every message box answered, in the order shown; tests compare it with
    ''' Message.GetMessage of the expected codes.
    ''' </summary>
    Private ReadOnly m_shown As New List(Of String)
    ''' <summary>
    ''' A Windows Forms timer ticks through the UI thread's message loop, so it keeps firing while a
    ''' modal box runs its own loop; WithEvents lets m_timer_Tick attach with Handles.
    ''' </summary>
    Private WithEvents m_timer As New Timer With {.Interval = 50}
    Private m_form As Kyuyo.frm_Company
    ''' <summary>
    ''' Subfolders of the data folder before the test, so Dispose deletes only the ones the test's
    ''' saves created.
    ''' </summary>
    Private m_folders As String()

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test starts with company 0001 logged in,
    ''' the flag at 0 and a fresh two-company file.
    ''' </summary>
    Public Sub New()
        Directory.CreateDirectory(m_dir)
        ' Taken after CreateDirectory so the folder exists to list.
        m_folders = Directory.GetDirectories(m_dir)
        Common.strCompanyCode = "0001"
        Common.Pass_ALLflg = 0
        WriteCompanies(CompanyRow("0001", "株式会社一号", "pass01"), CompanyRow("0002", "二号商店", "pass02"))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Closing a form may raise boxes; No then OK are queued for them so the close does not
        ' stall on Cancel answers.
        If m_form IsNot Nothing AndAlso Not m_form.IsDisposed Then
            m_answers.Enqueue(DialogResult.No)
            m_answers.Enqueue(DialogResult.OK)
            m_form.Close()
            m_form.Dispose()
        End If
        ' Stopped only after the form is gone, since closing it can still show boxes that need the
        ' timer.
        m_timer.Stop()
        m_timer.Dispose()
        File.Delete(m_dir & "Jigyosho.csv")
        ' Company folders made by the saves.
        For Each d As String In Directory.GetDirectories(m_dir)
            ' IndexOf below 0 means the folder was not in the snapshot, so the test made it.
            If Array.IndexOf(m_folders, d) < 0 Then Directory.Delete(d, True)
        Next
    End Sub

    ''' <summary>Answers the open message box with the next queued answer (Cancel when none is queued).</summary>
    Private Sub m_timer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles m_timer.Tick
        ' The box is matched by its type name as a string and its text read from the private field
        ' msgbox_text by reflection; a missing field records "".
        For Each f As Form In Application.OpenForms
            If f.GetType().Name = "MessageBoxForm" AndAlso f.Visible Then
                Dim fi As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                m_shown.Add(If(fi Is Nothing, "", CStr(fi.GetValue(f))))
                ' Setting DialogResult on a modal form closes it and returns that value to its
                ' ShowDialog caller; Exit For answers at most one box per tick.
                f.DialogResult = If(m_answers.Count > 0, m_answers.Dequeue(), DialogResult.Cancel)
                Exit For
            End If
        Next
    End Sub

    ''' <summary>The 38 file columns (CSV_DATA_TEMP order) of one company.</summary>
    Private Shared Function CompanyRow(ByVal code As String, ByVal name As String, ByVal password As String) As String()
        ' Rates are fractions here but per-mille on the form: 0.0915 shows as 91.500. Index 36 is
        ' the processing year and month, 37 the password.
        Return New String() {code, "11223344", "1000001", "東京都千代田区1-1", "", name, name, "代表 太郎", "03-0000-0000",
            "みずほ銀行", "本店", "普通", "1234567", "カ)イチゴウ", "0.0915", "0.0915", "0.0498", "0.0498", "0.0091", "0.0091", "0.006",
            "役職手当", "", "", "", "", "欠勤控除", "", "賞与1", "", "", "", "", "", "", "", "202404", password}
    End Function

    ''' <summary>Writes the company file as the program's writers do: encrypted header, each quoted field encrypted.</summary>
    Private Sub WriteCompanies(ByVal ParamArray rows As String()())
        ' The header is encrypted as one string; each field is quoted before encryption, so the
        ' quotes sit inside the cipher text.
        Dim sb As New StringBuilder(CommonHenkan.EncryptString(Common.CSV_DATA_TEMP) & vbCrLf)
        For Each r As String() In rows
            sb.Append(String.Join(",", Array.ConvertAll(r, Function(v) CommonHenkan.EncryptString("""" & v & """"))) & vbCrLf)
        Next
        Dim csv As New CsvControl(m_dir & "Jigyosho.csv")
        csv.Write(sb.ToString())
    End Sub

    ''' <summary>The company file's rows, decrypted by the Library's reader.</summary>
    Private Function ReadCompanies() As List(Of String())
        ' 50 rows of 38 columns; rows the reader leaves unfilled stay Nothing and mark the end in
        ' the loop below.
        Dim data(49, 37) As String
        Dim csv As New CsvControl(m_dir & "Jigyosho.csv")
        csv.Read(data, 2, 50)
        Dim rows As New List(Of String())
        For i As Integer = 0 To 49
            If data(i, 0) Is Nothing Then Exit For
            Dim r(37) As String
            For j As Integer = 0 To 37
                r(j) = data(i, j)
            Next
            rows.Add(r)
        Next
        Return rows
    End Function

    Private Function OpenForm() As Kyuyo.frm_Company
        ' Started before Show so boxes raised while the form loads are answered too.
        m_timer.Start()
        m_form = New Kyuyo.frm_Company()
        m_form.Show()
        Application.DoEvents()
        Return m_form
    End Function

    Private Function Box(ByVal name As String) As TextBox
        ' Find with True searches nested containers; a missing name throws on (0) and a control of
        ' another type throws in CType.
        Return CType(m_form.Controls.Find(name, True)(0), TextBox)
    End Function

    Private Sub Click(ByVal name As String)
        ' PerformClick runs the handler synchronously, with any box inside it answered by the
        ' timer; DoEvents then drains pending messages.
        CType(m_form.Controls.Find(name, True)(0), Button).PerformClick()
        Application.DoEvents()
    End Sub

    ''' <summary>Types text into a box and presses Enter there (the form's KeyDown handler).</summary>
    Private Sub Type(ByVal name As String, ByVal text As String)
        Dim ctl As Control = m_form.Controls.Find(name, True)(0)
        ctl.Text = text
        ' Setting Text raises no KeyDown, so the private handler is invoked by reflection with
        ' Enter; the password box has its own handler, the rest share txt_KeyDown.
        Dim handler As String = If(name = "txtPassward", "txtPassward_KeyDown", "txt_KeyDown")
        m_form.GetType().GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(m_form, New Object() {ctl, New KeyEventArgs(Keys.Enter)})
        Application.DoEvents()
    End Sub

    Private Function Grid() As DataGridView
        Return CType(m_form.Controls.Find("dgv_Data", True)(0), DataGridView)
    End Function

    Private Shared Function Msg(ByVal code As String) As String
        Return Message.GetMessage(code)
    End Function

    <Fact>
    Public Sub RegisterNewCompany_WritesItInTheFileLayoutAndMakesItsDataFolder()
        OpenForm()
        ' Entering "12" pads the code to four digits, 0012, and opens the other boxes for a new
        ' company.
        Type("txt_code", "12")
        Assert.Equal("0012", Box("txt_code").Text)
        Assert.True(Box("txt_name").Enabled)
        Type("txtSyoriYYYY", "2024")
        Type("txtSyoriMM", "4")
        Box("txt_No").Text = "99887766"
        Box("Txt_yubin").Text = "150-0002"
        Box("txt_address1").Text = "東京都渋谷区渋谷2-1"
        Box("txt_name").Text = "株式会社テスト商事"
        Box("txt_abbrev").Text = "テスト商事"
        Box("txt_bank").Text = "三井住友銀行"
        Box("txt_kouzaNo").Text = "7654321"
        Box("txtKouseiKyuyo").Text = "91.5"
        Box("txtKenkoSyouyo").Text = "49.8"
        Box("txtKoyou").Text = "6"
        Box("txtKyuyoSikyu_1").Text = "住宅手当"
        Type("txtPassward", "abc123")
        Click("cmd_Fix")
        ' Two companies from the file plus the new one.
        Assert.Equal(3, Grid().Rows.Count)

        ' One OK for the save; the recorded list below shows it as the only box.
        m_answers.Enqueue(DialogResult.OK)
        Click("cmd_Write")

        Assert.Equal(New String() {Msg("INF0002")}, m_shown.ToArray())
        Dim rows As List(Of String()) = ReadCompanies()
        Assert.Equal(3, rows.Count)
        Dim r As String() = rows.Find(Function(x) x(0) = "0012")
        Assert.Equal("99887766", r(1))
        ' The hyphen is dropped: 150-0002 is stored as 1500002.
        Assert.Equal("1500002", r(2))
        Assert.Equal("東京都渋谷区渋谷2-1", r(3))
        Assert.Equal("株式会社テスト商事", r(5))
        Assert.Equal("テスト商事", r(6))
        Assert.Equal("三井住友銀行", r(9))
        Assert.Equal("普通", r(11))
        Assert.Equal("7654321", r(12))
        ' Entered as 91.5 per mille, stored as 91.5 / 1000 = 0.0915.
        Assert.Equal(0.0915, CDbl(r(14)))
        Assert.Equal(0.0498, CDbl(r(17)))
        Assert.Equal(0.006, CDbl(r(20)))
        Assert.Equal("住宅手当", r(21))
        ' Year 2024 and month 4 join as 202404, with the month padded to two digits.
        Assert.Equal("202404", r(36))
        Assert.Equal("abc123", r(37))
        ' The folder as the employee, bonus and year-end forms look for it.
        Assert.True(Directory.Exists(m_dir & "0012\"))
        ' The other companies are written back unchanged.
        Assert.Equal(CompanyRow("0001", "株式会社一号", "pass01"), rows.Find(Function(x) x(0) = "0001"))
    End Sub

    <Fact>
    Public Sub EditLoggedInCompany_ChangeReadsBackInANewForm()
        OpenForm()
        Type("txt_code", "1")
        Assert.Equal("株式会社一号", Box("txt_name").Text)
        Assert.Equal("91.500", Box("txtKouseiKyuyo").Text)
        Box("txt_name").Text = "株式会社一号改"
        Box("txtKenkoKyuyo").Text = "50.1"
        Box("txtSyoriMM").Text = "05"
        Click("cmd_Fix")
        m_answers.Enqueue(DialogResult.OK)
        Click("cmd_Write")

        Dim r As String() = ReadCompanies().Find(Function(x) x(0) = "0001")
        Assert.Equal("株式会社一号改", r(5))
        Assert.Equal(0.0501, CDbl(r(16)))
        Assert.Equal("202405", r(36))
        ' Not retyped, so the password in the file stays as it was.
        Assert.Equal("pass01", r(37))

        m_answers.Enqueue(DialogResult.OK)
        m_form.Close()
        ' Replaces m_form with a new form, so the values below come from the file and not from the
        ' first form's memory.
        OpenForm()
        Type("txt_code", "1")
        Assert.Equal("株式会社一号改", Box("txt_name").Text)
        Assert.Equal("50.100", Box("txtKenkoKyuyo").Text)
        Assert.Equal("05", Box("txtSyoriMM").Text)
    End Sub

    <Fact>
    Public Sub DeleteWithMasterPassword_MarkedCompanyIsGoneFromTheFile()
        ' Flag 1 with the logged-in company set to the one being deleted.
        Common.Pass_ALLflg = 1
        Common.strCompanyCode = "0002"
        OpenForm()
        CType(m_form.Controls.Find("opt_Delete", True)(0), RadioButton).Checked = True
        Type("txt_code", "2")
        ' Answers INF0001, raised by 確定 in delete mode; INF0009 comes from the write.
        m_answers.Enqueue(DialogResult.OK)
        Click("cmd_Fix")
        ' Column 37 holds the row's deletion mark.
        Assert.Equal(True, Grid().Rows(1).Cells(37).Value)

        m_answers.Enqueue(DialogResult.OK)
        Click("cmd_Write")

        Assert.Equal(New String() {Msg("INF0001"), Msg("INF0009")}, m_shown.ToArray())
        Dim rows As List(Of String()) = ReadCompanies()
        Assert.Equal(1, rows.Count)
        Assert.Equal("0001", rows(0)(0))
        Assert.Equal(1, Grid().Rows.Count)
    End Sub

    <Fact>
    Public Sub Checks_PasswordLengthRequiredFieldsAndRateRange()
        OpenForm()
        Type("txt_code", "1")

        ' 処理年 empty
        Type("txtSyoriYYYY", "")
        ' password of 5 bytes, then 7
        Type("txtPassward", "abc12")
        ' Five and seven bytes are both rejected with the same message.
        Type("txtPassward", "abc1234")
        ' rate over the limit, rate not a number
        Type("txtKouseiKyuyo", "999.9")
        Type("txtKenkoKyuyo", "abc")
        ' more bytes than the field holds (20 for 略称)
        Type("txt_abbrev", "あいうえおかきくけこさ")
        ' code of five digits
        Box("txt_code").Enabled = True
        Type("txt_code", "12345")
        Assert.Equal(New String() {Msg("ERR0005"), Msg("ERR0024"), Msg("ERR0024"), Msg("ERR0009"), Msg("ERR0001"), Msg("ERR0009"), Msg("ERR0009")}, m_shown.ToArray())

        ' 確定 re-checks every field: an empty 処理月 stops it and the grid row stays as it was.
        m_shown.Clear()
        Type("txt_code", "1")
        Box("txt_name").Text = "変更"
        Box("txtSyoriMM").Text = ""
        Click("cmd_Fix")
        Assert.Equal(New String() {Msg("ERR0005")}, m_shown.ToArray())
        ' Column 2 still holds the name from the file, so the failed 確定 changed nothing.
        Assert.Equal("株式会社一号", Grid().Rows(0).Cells(2).Value)
        Assert.False(CType(m_form.Controls.Find("cmd_Write", True)(0), Button).Enabled)
    End Sub

    <Fact>
    Public Sub CloseWithUnsavedChanges_YesSaves()
        OpenForm()
        Type("txt_code", "1")
        Box("txt_leader").Text = "新代表"
        Click("cmd_Fix")

        ' Yes answers INF0004, the question Close raises over the unsaved 確定.
        m_answers.Enqueue(DialogResult.Yes)
        m_form.Close()

        Assert.Equal(New String() {Msg("INF0004")}, m_shown.ToArray())
        ' Either a disposed or a hidden form counts as closed.
        Assert.True(m_form.IsDisposed OrElse Not m_form.Visible)
        ' Column 7 is the representative's name.
        Assert.Equal("新代表", ReadCompanies().Find(Function(x) x(0) = "0001")(7))
    End Sub

End Class
