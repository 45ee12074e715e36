Imports System.Reflection
Imports Library

''' <summary>
''' The withholding slip input (frm_GensenChosyuHyo_Input) and its previous-employer dialog
''' (frm_Zensyoku), driven through their own handlers on company 0001's year 2024 as the withholding
''' print tests make it (WithholdingPrintTests.MakeYear): 0001 paid all year with bonuses in July and
''' December, 0002 from April with the same bonuses, 0003 January to June (retired 2024/06/30); G_2024
''' holds slips for 0001 and 0002. Message boxes and the dialog are answered by a timer that runs
''' inside their modal loop; each shown message is recorded.
''' </summary>
Public Class WithholdingInputTests
    Implements IDisposable

    Private Const COMPANY As String = "0001"

    ''' <summary>The data folder of the test settings (Data_Path of Kyuyo.Tests.dll.config).</summary>
    Private ReadOnly m_dir As String = xmlEdit.ReadConfig("Data_Path")
    Private ReadOnly m_comDir As String = m_dir & COMPANY & Path.DirectorySeparatorChar
    Private ReadOnly m_answers As New Queue(Of DialogResult)
    Private ReadOnly m_dialog As New Queue(Of Action(Of Form))
    Private ReadOnly m_shown As New List(Of String)
    Private WithEvents m_timer As New Timer With {.Interval = 50}
    Private m_form As Kyuyo.frm_GensenChosyuHyo_Input
    Private m_zensyoku As Form

    Public Sub New()
        Common.strCompanyCode = COMPANY
        If Directory.Exists(m_comDir) Then Directory.Delete(m_comDir, True)
        WithholdingPrintTests.MakeYear(m_dir)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The dialog's default instance is owned by the input form: disposed here, not by the finalizer.
        If m_zensyoku IsNot Nothing Then m_zensyoku.Dispose()
        If m_form IsNot Nothing AndAlso Not m_form.IsDisposed Then
            m_answers.Enqueue(DialogResult.No)
            m_answers.Enqueue(DialogResult.OK)
            m_form.Close()
            m_form.Dispose()
        End If
        m_timer.Stop()
        m_timer.Dispose()
        File.Delete(m_dir & "Jigyosho.csv")
        Directory.Delete(m_comDir, True)
    End Sub

    ''' <summary>
    ''' Answers the open message box with the next queued answer (Cancel when none is queued), or
    ''' runs the next queued step on the open 前職 dialog.
    ''' </summary>
    Private Sub m_timer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles m_timer.Tick
        For Each f As Form In Application.OpenForms
            If f.GetType().Name = "MessageBoxForm" AndAlso f.Visible Then
                Dim fi As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                m_shown.Add(If(fi Is Nothing, "", CStr(fi.GetValue(f))))
                f.DialogResult = If(m_answers.Count > 0, m_answers.Dequeue(), DialogResult.Cancel)
                Exit Sub
            End If
        Next
        For Each f As Form In Application.OpenForms
            If f.GetType().Name = "frm_Zensyoku" AndAlso f.Visible AndAlso m_dialog.Count > 0 Then
                ' Posted, so the dialog's own handlers run in its loop after this tick returns.
                Dim stepOn As Action(Of Form) = m_dialog.Dequeue()
                m_zensyoku = f
                f.BeginInvoke(New MethodInvoker(Sub() stepOn(f)))
                Exit Sub
            End If
        Next
    End Sub

    ''' <summary>G_2024.csv decrypted and read as the form reads it.</summary>
    Private Function ReadGensen() As DataTable
        Using csv As New csvReader(m_comDir)
            Try
                TempCreate.csvRead(m_comDir & "G_2024.csv", m_comDir)
                Assert.StartsWith(Common.CSV_GENSEN_HEADER & vbCrLf, File.ReadAllText(Common.TempFilePass, Text.Encoding.GetEncoding("Shift_JIS")).Replace(vbCrLf, vbLf).Replace(vbLf, vbCrLf))
                csv.Open()
                Return csv.ExecuteReader("SELECT * FROM TEMP.csv ORDER BY 社員コード")
            Finally
                TempCreate.TempDelete()
            End Try
        End Using
    End Function

    Private Sub OpenForm()
        m_timer.Start()
        m_form = New Kyuyo.frm_GensenChosyuHyo_Input()
        m_form.Show()
        Application.DoEvents()
    End Sub

    Private Function Box(ByVal name As String) As TextBox
        Return CType(m_form.Controls.Find(name, True)(0), TextBox)
    End Function

    Private Function Lbl(ByVal name As String) As String
        Return m_form.Controls.Find(name, True)(0).Text
    End Function

    Private Sub Click(ByVal name As String)
        CType(m_form.Controls.Find(name, True)(0), Button).PerformClick()
        Application.DoEvents()
    End Sub

    ''' <summary>Types an employee code and presses Enter there (the form's KeyDown handler).</summary>
    Private Sub EnterCode(ByVal code As String)
        Box("txt_empCode").Text = code
        m_form.GetType().GetMethod("eveKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(m_form, New Object() {Box("txt_empCode"), New KeyEventArgs(Keys.Enter)})
        Application.DoEvents()
    End Sub

    ''' <summary>Queues the 前職 dialog steps: type the three amounts, then 確定.</summary>
    Private Sub QueueZensyoku(ByVal payment As String, ByVal hoken As String, ByVal zeigaku As String)
        m_dialog.Enqueue(Sub(f)
                             f.Controls.Find("txt_payment", True)(0).Text = payment
                             f.Controls.Find("txt_hoken", True)(0).Text = hoken
                             f.Controls.Find("txt_zeigaku", True)(0).Text = zeigaku
                             CType(f.Controls.Find("cmd_Fix", True)(0), Button).PerformClick()
                         End Sub)
    End Sub

    Private Shared Function Msg(ByVal code As String) As String
        Return Message.GetMessage(code)
    End Function


    <Fact>
    Public Sub ChooseEmployee_YearsPayInsuranceAndTaxComeFromSalaryAndBonusFiles()
        OpenForm()
        Assert.Equal("2024", Box("txt_Year").Text)
        Assert.Equal("テスト商事", Lbl("lbl_comName"))

        ' 0002: 9 x (220,000 - 10,000 commuting) + 300,000 + 350,000 bonus
        EnterCode("2")
        Assert.Equal("0002", Box("txt_empCode").Text)
        Assert.Equal("佐藤 花子", Lbl("lbl_empName"))
        Assert.Equal("*", Lbl("lbl_heisei"))
        Assert.Equal("02", Lbl("lbl_jyukyuYear"))
        Assert.Equal("2,540,000", Lbl("lbl_payment"))
        ' 9 x 3,620 + 16,000 + 19,000
        Assert.Equal("67,580", Lbl("lbl_gensen"))
        ' 2,540,000 x 70% - 80,000 (年末調整等のための給与所得控除後の給与等の金額)
        Assert.Equal("1,698,000", Lbl("lbl_koujyoGo"))
        Assert.Empty(m_shown)

        ' 0003, salary files only, retired: 6 x 240,000; insurance 6 x (12,000 + 22,875 + 1,500)
        m_answers.Enqueue(DialogResult.OK)
        Click("cmd_Clear")
        EnterCode("3")
        Assert.Equal("1,440,000", Lbl("lbl_payment"))
        Assert.Equal("218,250", Box("txt_syakai").Text)
        Assert.Equal("30,780", Lbl("lbl_gensen"))
        Assert.Equal("890,000", Lbl("lbl_koujyoGo"))
        Assert.Equal("*", Lbl("lbl_taisyoku"))
        Assert.Equal("06", Lbl("lbl_taisyokuMonth"))
        Assert.False(Box("txt_seimei").ReadOnly)
    End Sub

    <Fact>
    Public Sub EnterDeductionsAndPreviousEmployer_WriteAddsTheRowToTheYearFile()
        OpenForm()
        EnterCode("3")
        Box("txt_totalKoujyo").Text = "1,250,000"
        Box("txt_nenZeigaku").Text = "28,500"
        Box("txt_valid").Text = "○"
        Box("txt_fuyouOther").Text = "2"
        Box("txt_seimei").Text = "40,000"
        Box("txt_quake").Text = "20000"
        Box("txt_memo1").Text = "前職 株式会社甲 令和6年3月退職"
        QueueZensyoku("500000", "70000", "15000")
        Click("cmd_zensyoku")

        ' The figures follow the previous employer's amounts; the entered premium stays.
        Assert.Empty(m_dialog)
        Assert.Equal("1,940,000", Lbl("lbl_payment"))
        Assert.Equal("45,780", Lbl("lbl_gensen"))
        Assert.Equal("1,278,000", Lbl("lbl_koujyoGo"))
        Assert.Equal("40,000", Box("txt_seimei").Text)

        m_answers.Enqueue(DialogResult.OK)
        Click("cmd_Write")

        Assert.Equal(New String() {Msg("INF0002")}, m_shown.ToArray())
        Assert.Equal("", Box("txt_empCode").Text)
        Dim dt As DataTable = ReadGensen()
        Assert.Equal(3, dt.Rows.Count)
        Assert.Equal(47, dt.Columns.Count)
        Dim r As DataRow = dt.Rows(2)
        Assert.Equal({COMPANY, "0003", "2024", "1250000", "28500", "○"}, {r(0), r(1), r(2), r(3), r(4), r(5)}.Select(Function(v) v.ToString()).ToArray())
        Assert.Equal("2", r("扶養その他").ToString())
        Assert.Equal("218250", r("社会保険料等").ToString())
        Assert.Equal("40000", r("生命保険").ToString())
        Assert.Equal("20000", r("地震保険").ToString())
        Assert.Equal("前職 株式会社甲 令和6年3月退職", r("摘要1").ToString())
        Assert.Equal("0", r("配偶者特別控除").ToString())
        Assert.Equal({"500000", "70000", "15000"}, {r(44), r(45), r(46)}.Select(Function(v) v.ToString()).ToArray())
        ' The other slips are written back as they were.
        Assert.Equal("前職 株式会社前田", dt.Rows(0)("摘要1").ToString())
        Assert.Equal("400000", dt.Rows(0)(44).ToString())
    End Sub

    <Fact>
    Public Sub ChooseSavedEmployeeAgain_RowIsShown_DeleteTakesItOutOfTheFile()
        OpenForm()
        EnterCode("1")
        ' The first box has the focus and shows its digits for editing.
        Assert.Equal("1480000", Box("txt_totalKoujyo").Text)
        Assert.Equal("98,000", Box("txt_nenZeigaku").Text)
        Assert.Equal("○", Box("txt_valid").Text)
        Assert.Equal("1", Box("txt_fuyouSP").Text)
        Assert.Equal("40,000", Box("txt_seimei").Text)
        Assert.Equal("5,000", Box("txt_quake").Text)
        Assert.Equal("前職 株式会社前田", Box("txt_memo1").Text)
        Assert.Equal("", Box("txt_haiguKoujyo").Text)
        ' The previous employer's amounts come back with the row: 4,640,000 + 400,000 and
        ' 174,280 + 8,000; 5,040,000 x 80% - 440,000.
        Assert.Equal("5,040,000", Lbl("lbl_payment"))
        Assert.Equal("182,280", Lbl("lbl_gensen"))
        Assert.Equal("3,592,000", Lbl("lbl_koujyoGo"))

        m_answers.Enqueue(DialogResult.OK)
        Click("cmd_Clear")
        CType(m_form.Controls.Find("opt_Delete", True)(0), RadioButton).Checked = True
        EnterCode("1")
        Assert.True(Box("txt_seimei").ReadOnly)
        Assert.Equal("40,000", Box("txt_seimei").Text)
        m_answers.Enqueue(DialogResult.OK)
        Click("cmd_Write")

        Assert.Equal(Msg("INF0003"), m_shown.Last())
        Dim dt As DataTable = ReadGensen()
        Assert.Equal(1, dt.Rows.Count)
        Assert.Equal("0002", dt.Rows(0)("社員コード"))
        Assert.Equal("980000", dt.Rows(0)("所得控除合計").ToString())

        ' The last row deleted: the year file goes.
        EnterCode("2")
        m_answers.Enqueue(DialogResult.OK)
        Click("cmd_Write")
        Assert.False(File.Exists(m_comDir & "G_2024.csv"))
    End Sub

    <Fact>
    Public Sub Mistakes_UnknownCodeNonNumericAmountsAndPreviousEmployerCheckKeepsTheDialogOpen()
        File.Delete(m_comDir & "G_2024.csv")
        OpenForm()
        EnterCode("9999")
        EnterCode("12a")
        Assert.Equal(New String() {Msg("ERR0012"), Msg("ERR0001")}, m_shown.ToArray())
        Assert.True(Box("txt_seimei").ReadOnly)
        Assert.Equal("", Lbl("lbl_empName"))

        ' 書込 with a premium that is not a number: the message, and no file.
        m_shown.Clear()
        EnterCode("3")
        Box("txt_seimei").Text = "4万"
        m_answers.Enqueue(DialogResult.OK)
        Click("cmd_Write")
        Assert.Equal(New String() {Msg("INF0002"), Msg("ERR0001")}, m_shown.ToArray())
        Assert.False(File.Exists(m_comDir & "G_2024.csv"))

        ' Closing and answering Yes to saving checks the same way: the message, no file, the form stays.
        m_shown.Clear()
        m_answers.Enqueue(DialogResult.Yes)
        m_answers.Enqueue(DialogResult.OK)
        m_form.Close()
        Assert.Equal(New String() {Msg("INF0004"), Msg("ERR0001")}, m_shown.ToArray())
        Assert.False(File.Exists(m_comDir & "G_2024.csv"))
        Assert.True(m_form.Visible)

        ' 前職: a wrong amount is reported and the dialog stays open with the input; then corrected.
        m_shown.Clear()
        Dim stillOpen As Boolean = False
        QueueZensyoku("50万", "70000", "15000")
        m_dialog.Enqueue(Sub(f)
                             stillOpen = f.Visible AndAlso f.Controls.Find("txt_payment", True)(0).Text = "50万"
                             f.Controls.Find("txt_payment", True)(0).Text = "500000"
                             CType(f.Controls.Find("cmd_Fix", True)(0), Button).PerformClick()
                         End Sub)
        Click("cmd_zensyoku")
        Assert.True(stillOpen)
        Assert.Equal(New String() {Msg("ERR0001")}, m_shown.ToArray())
        Assert.Equal("1,940,000", Lbl("lbl_payment"))
    End Sub

End Class
