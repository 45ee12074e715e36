Imports System.Collections.Generic
Imports System.Linq
Imports System.Reflection
Imports System.Text
Imports Library
Imports Kyuyo

''' <summary>
''' The start path: mdl_Kyuyo → frm_SelectCompany or frm_Passward → frm_Menu, through the forms' own code.
''' The company file lives in the test output's data folder (Data_Path of Kyuyo.Tests.dll.config).
''' </summary>
Public Class StartTests

    Private Shared ReadOnly DataDir As String = xmlEdit.ReadConfig("Data_Path")
    Private Shared ReadOnly CompanyFileName As String = xmlEdit.ReadConfig("Company_FileName")
    Private Shared ReadOnly CompanyFile As String = DataDir & CompanyFileName

    ''' <summary>Writes the company file with Library's own writer: code, name, abbreviation, password per company.</summary>
    Private Shared Sub WriteCompanies(ByVal ParamArray companies As String()())
        Dim table As New DataTable
        For i As Integer = 0 To 37
            table.Columns.Add("c" & i)
        Next
        For Each c As String() In companies
            Dim row As DataRow = table.NewRow()
            For i As Integer = 0 To 37
                row(i) = ""
            Next
            row(0) = c(0) : row(5) = c(1) : row(6) = c(2) : row(36) = "202404" : row(37) = c(3)
            table.Rows.Add(row)
        Next
        Directory.CreateDirectory(DataDir)
        Call New csvReader(DataDir).EncryptWrite(CompanyFileName, table, Common.CSV_DATA_TEMP)
    End Sub

    ''' <summary>
    ''' Answers the windows that open while the code under test waits in a modal loop. Every 100 ms each
    ''' open form not seen before is noted in Seen (message boxes as "MSG:" and their text) and handed to act.
    ''' </summary>
    Private NotInheritable Class Answerer
        Implements IDisposable

        Public ReadOnly Seen As New List(Of String)
        Private ReadOnly m_handled As New HashSet(Of Form)
        Private ReadOnly m_timer As New Timer With {.Interval = 100}
        Private ReadOnly m_act As Action(Of Form)
        Private ReadOnly m_own As Form()

        Public Sub New(ByVal act As Action(Of Form))
            m_act = act
            m_own = Application.OpenForms.Cast(Of Form)().ToArray()
            AddHandler m_timer.Tick, AddressOf OnTick
            m_timer.Start()
        End Sub

        Private Sub OnTick(ByVal sender As Object, ByVal e As EventArgs)
            For Each f As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                If m_own.Contains(f) OrElse m_handled.Contains(f) OrElse Not f.Visible Then Continue For
                m_handled.Add(f)
                If f.GetType().Name.Contains("MessageBox") Then
                    Dim field As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
                    Seen.Add("MSG:" & CStr(field.GetValue(f)))
                    f.DialogResult = DialogResult.OK
                Else
                    Seen.Add(f.GetType().Name)
                    m_act(f)
                End If
            Next
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            m_timer.Stop()
            m_timer.Dispose()
        End Sub
    End Class

    Private Shared Function Msg(ByVal code As String) As String
        Return "MSG:" & Message.GetMessage(code)
    End Function

    ''' <summary>With no company file, Sub Main writes one holding the header (plain, as DecryptString passes it through) and opens the menu; the file reads back.</summary>
    <Fact>
    Public Sub Main_NoCompanyFile_WritesHeaderAndOpensMenu()
        If File.Exists(CompanyFile) Then File.Delete(CompanyFile)

        Using answer As New Answerer(Sub(f) f.Close())
            mdl_Kyuyo.Main()
            Assert.Equal(New String() {"frm_Menu"}, answer.Seen.ToArray())
        End Using

        Assert.True(File.Exists(CompanyFile))
        TempCreate.csvRead(CompanyFile, DataDir)
        Try
            Dim lines As String() = File.ReadAllLines(Common.TempFilePass, Encoding.GetEncoding("Shift_JIS"))
            Assert.Equal(New String() {mdl_Kyuyo.CSV_DATA_TEMP}, lines)
        Finally
            TempCreate.TempDelete()
        End Try
    End Sub

    ''' <summary>One company: its password or the master password opens the menu and closes the form; a wrong one gives ERR0023, none ERR0005, and the form stays.</summary>
    <Fact>
    Public Sub Passward_OneCompany_RoutesToMenuOrShowsError()
        WriteCompanies(New String() {"0001", "テスト商事株式会社", "テスト商事", "123456"})
        Common.strCompanyCode = "0001"
        Common.calledPass = Common.PASS_CALLED.OTHER

        Dim cases As String()() = {
            New String() {"123456", "frm_Menu", "0"},
            New String() {xmlEdit.ReadConfig("ALL_Passward"), "frm_Menu", "1"},
            New String() {"654321", Msg("ERR0023"), ""},
            New String() {"", Msg("ERR0005"), ""}}
        For Each c As String() In cases
            Common.Pass_ALLflg = -1
            Dim f As New frm_Passward
            f.Show()
            f.txtpassward.Text = c(0)
            Using answer As New Answerer(Sub(x) x.Close())
                f.cmd_Fix.PerformClick()
                Assert.Equal(New String() {c(1)}, answer.Seen.ToArray())
            End Using
            If c(2) = "" Then
                Assert.False(f.IsDisposed, c(0))
                Assert.Equal(-1, Common.Pass_ALLflg)
                f.Close()
            Else
                Assert.True(f.IsDisposed, c(0))
                Assert.Equal(CInt(c(2)), Common.Pass_ALLflg)
            End If
        Next
    End Sub

    ''' <summary>Two companies: the grid lists code, name and abbreviation without quotes; the chosen one goes to its password, then the menu.</summary>
    <Fact>
    Public Sub SelectCompany_TwoCompanies_ListsThemAndChosenGoesThroughPasswordToMenu()
        WriteCompanies(New String() {"0001", "テスト商事株式会社", "テスト商事", "123456"},
                       New String() {"0002", "サンプル工業有限会社", "サンプル工業", "654321"})
        Common.calledPass = Common.PASS_CALLED.OTHER

        Dim f As New frm_SelectCompany
        f.Show()
        Try
            Dim grid As DataGridView = f.dgv_Company
            Dim listed As New List(Of String)
            For Each r As DataGridViewRow In grid.Rows
                If r.IsNewRow Then Continue For
                listed.Add(String.Join("|", CStr(r.Cells(0).Value), CStr(r.Cells(1).Value), CStr(r.Cells(2).Value)))
            Next
            Assert.Equal(New String() {"0001|テスト商事株式会社|テスト商事", "0002|サンプル工業有限会社|サンプル工業"}, listed.ToArray())

            grid.CurrentCell = grid.Item(0, 1)
            Using answer As New Answerer(Sub(x)
                                             If TypeOf x Is frm_Passward Then
                                                 ' Clicked from the message queue, so the menu's modal loop does not run inside this timer tick.
                                                 CType(x, frm_Passward).txtpassward.Text = "654321"
                                                 x.BeginInvoke(New MethodInvoker(AddressOf CType(x, frm_Passward).cmd_Fix.PerformClick))
                                             Else
                                                 x.Close()
                                             End If
                                         End Sub)
                f.cmd_OK.PerformClick()
                Assert.Equal(New String() {"frm_Passward", "frm_Menu"}, answer.Seen.ToArray())
            End Using
            Assert.Equal("0002", Common.strCompanyCode)
            Assert.Equal("サンプル工業有限会社", Common.strCompanyName)
        Finally
            f.Close()
        End Try
    End Sub

    ''' <summary>
    ''' With no company chosen, each form refused at opening shows ERR0011 and closes itself: the menu's
    ''' ShowDialog returns, nothing is thrown, and the next button still opens its form (its Load runs).
    ''' </summary>
    <Fact>
    Public Sub Menu_FormRefusedAtOpening_ReturnsToTheMenu()
        Common.strCompanyCode = ""
        Dim m As New frm_Menu
        m.Show()
        Try
            Using answer As New Answerer(Sub(x) Return)
                For Each b As Button In {m.cmd_Employee, m.cmd_Syouyo, m.cmd_Nencho, m.cmd_GensenChosyuHyo_Input}
                    b.PerformClick()
                Next
                Assert.Equal(Enumerable.Repeat(Msg("ERR0011"), 4), answer.Seen.Where(Function(s) s.StartsWith("MSG:")))
            End Using
        Finally
            m.Close()
            ' the dialogs are only hidden: the next test gets new ones
            Global.Kyuyo.My.MyProject.Forms.frm_Employee = Nothing
            Global.Kyuyo.My.MyProject.Forms.frm_Syouyo = Nothing
            Global.Kyuyo.My.MyProject.Forms.frm_Nencho = Nothing
            Global.Kyuyo.My.MyProject.Forms.frm_GensenChosyuHyo_Input = Nothing
        End Try
    End Sub

    ''' <summary>The menu's backup button marks the caller and asks for the password.</summary>
    <Fact>
    Public Sub Menu_Backup_SetsCalledPassAndOpensPassword()
        Common.calledPass = Common.PASS_CALLED.OTHER
        Dim m As New frm_Menu
        m.Show()
        Try
            Using answer As New Answerer(Sub(x) x.Close())
                m.cmd_Backup.PerformClick()
                Assert.Equal(New String() {"frm_Passward"}, answer.Seen.ToArray())
            End Using
            Assert.Equal(Common.PASS_CALLED.BACKUP, Common.calledPass)
        Finally
            m.Close()
            Common.calledPass = Common.PASS_CALLED.OTHER
        End Try
    End Sub

End Class
