' Switches the form between an editable input layout and a read-only inquiry layout, checks the
' year, month and date boxes, and moves amounts between the string buffer m_strData and a grid of
' seven visible rows. The grid scrolls with hsb_input: visible row r shows buffer record
' hsb_input.Value + r, in both subDataShow (buffer to controls) and subDataCompare (controls back
' to buffer). A month that passes subCheckProcDate sets m_blnDateValid, records m_inputDate and
' calls subReadData. SetMaskInput reads m_blnDateValid to decide what may be edited, then redraws
' every visible row. Record 0, column 1 holds the header date, so fncTitleSet and subTitleShow
' share that cell.
Option Explicit On 
Imports Library.Message
Imports Library.CommonLibrary
Imports Report

Partial Public Class frm_Syouyo
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Input layout. The year always comes from the title record and stays locked, so only the
    ''' month can pick the period.
    ''' </summary>
    Private Sub SetMaskInput()
        txt_Year.Enabled = True
        txt_Year.ReadOnly = True
        txt_Year.TabStop = False
        txt_Year.BackColor = SystemColors.Control
        txt_Year.Text = m_strTitle(CSV_TITLE.YEAR)
        ' Until a month has been accepted, the save and print buttons and the date box stay off,
        ' so nothing can be saved without a period.
        If m_blnDateValid Then
            txt_Month.ReadOnly = True
            txt_Month.TabStop = False
            txt_Month.BackColor = SystemColors.Control
            cmd_Save.Enabled = True
            cmd_Daicho.Enabled = True
            cmd_Furikomi.Enabled = True
            cmd_Meisai.Enabled = True
            txt_Date.Enabled = True
            txt_Date.ReadOnly = False
            txt_Date.TabStop = True
        Else
            txt_Month.ReadOnly = False
            txt_Month.TabStop = True
            txt_Month.BackColor = SystemColors.Window
            cmd_Save.Enabled = False
            cmd_Daicho.Enabled = False
            cmd_Furikomi.Enabled = False
            cmd_Meisai.Enabled = False
            txt_Date.Enabled = False
            txt_Date.ReadOnly = True
            txt_Date.TabStop = False
        End If

        Dim intEmpCnt As Integer
        Dim intSikyu As Integer
        Dim intKoujyo As Integer
        ' Unlocks the seven visible rows: six payment cells and seven deduction cells each. Master
        ' cells are not touched here.
        For intEmpCnt = 0 To 6
            m_ChkDeleteGrid(intEmpCnt).Enabled = True
            m_CmdKojinGrid(intEmpCnt).Enabled = True
            m_CmbKojinKindGrid(intEmpCnt).Enabled = True
            For intSikyu = 0 To 5
                m_SikyuDataGrid(intEmpCnt, intSikyu).TabStop = True
                m_SikyuDataGrid(intEmpCnt, intSikyu).ReadOnly = False
                m_SikyuDataGrid(intEmpCnt, intSikyu).BackColor = SystemColors.Window
            Next
            For intKoujyo = 0 To 6
                m_KoujyoDataGrid(intEmpCnt, intKoujyo).TabStop = True
                m_KoujyoDataGrid(intEmpCnt, intKoujyo).ReadOnly = False
                m_KoujyoDataGrid(intEmpCnt, intKoujyo).BackColor = SystemColors.Window
            Next
            ' Redraws the row after unlocking it. In input mode subDataShow also re-applies
            ' subDataMask, so that call can narrow what was just enabled.
            subDataShow(intEmpCnt)
        Next

        ' An empty month means no period is loaded yet, so focus goes to the month. Otherwise it
        ' goes to the date box.
        If txt_Month.Text.Length <= 0 Then
            txt_Month.Focus()
            Me.ActiveControl = txt_Month
        Else
            txt_Date.Focus()
            txt_Date.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Inquiry layout: year and month become the only editable fields. Everything else is greyed,
    ''' including the four master cells per row.
    ''' </summary>
    Private Sub SetMaskInquiry()
        txt_Year.Enabled = True
        txt_Month.Enabled = True
        txt_Year.ReadOnly = False
        txt_Month.ReadOnly = False
        txt_Year.TabStop = True
        txt_Month.TabStop = True
        txt_Year.BackColor = SystemColors.Window
        txt_Month.BackColor = SystemColors.Window
        cmd_Save.Enabled = False
        cmd_Daicho.Enabled = False
        cmd_Furikomi.Enabled = False
        cmd_Meisai.Enabled = False
        txt_Date.Enabled = True
        txt_Date.ReadOnly = True
        txt_Date.TabStop = False

        Dim intEmpCnt As Integer
        Dim intSikyu As Integer
        Dim intKoujyo As Integer
        Dim intMaster As Integer
        ' The row check box, button and combo are disabled outright. Amount cells stay enabled but
        ' read-only, so their text can still be selected.
        For intEmpCnt = 0 To 6
            m_ChkDeleteGrid(intEmpCnt).Enabled = False
            m_CmdKojinGrid(intEmpCnt).Enabled = False
            m_CmbKojinKindGrid(intEmpCnt).Enabled = False
            For intSikyu = 0 To 5
                m_SikyuDataGrid(intEmpCnt, intSikyu).TabStop = False
                m_SikyuDataGrid(intEmpCnt, intSikyu).Enabled = True
                m_SikyuDataGrid(intEmpCnt, intSikyu).ReadOnly = True
                m_SikyuDataGrid(intEmpCnt, intSikyu).BackColor = SystemColors.Control
            Next
            For intKoujyo = 0 To 6
                m_KoujyoDataGrid(intEmpCnt, intKoujyo).TabStop = False
                m_KoujyoDataGrid(intEmpCnt, intKoujyo).Enabled = True
                m_KoujyoDataGrid(intEmpCnt, intKoujyo).ReadOnly = True
                m_KoujyoDataGrid(intEmpCnt, intKoujyo).BackColor = SystemColors.Control
            Next
            For intMaster = 0 To 3
                m_MasterDataGrid(intEmpCnt, intMaster).Enabled = True
                m_MasterDataGrid(intEmpCnt, intMaster).ReadOnly = True
                m_MasterDataGrid(intEmpCnt, intMaster).BackColor = SystemColors.Control
            Next
        Next

        txt_Year.Focus()
        Me.ActiveControl = txt_Year
    End Sub

    ''' <summary>
    ''' Blanks every cell of m_strData, in both dimensions, whatever the array size.
    ''' </summary>
    Private Sub subBufClear()
        Dim i As Integer
        Dim j As Integer
        For i = 0 To UBound(m_strData, 1)
            For j = 0 To UBound(m_strData, 2)
                m_strData(i, j) = String.Empty
            Next
        Next
    End Sub

    ''' <summary>
    ''' Normalises a record's numeric columns through ToDecimal: payments 4 to 9, deductions 11 to
    ''' 17, then 18, 19 and 3. Column 10 is forced to "0" regardless of its content.
    ''' </summary>
    Private Sub subSetNumericZero(ByVal p_intEmpCnt As Integer)
        Dim i As Integer
        For i = 0 To 5
            m_strData(p_intEmpCnt, i + 4) = CStr(ToDecimal(m_strData(p_intEmpCnt, i + 4)))
        Next
        Dim j As Integer
        For j = 0 To 6
            m_strData(p_intEmpCnt, j + 11) = CStr(ToDecimal(m_strData(p_intEmpCnt, j + 11)))
        Next
        m_strData(p_intEmpCnt, 10) = "0"
        m_strData(p_intEmpCnt, 19) = CStr(ToDecimal(m_strData(p_intEmpCnt, 19)))
        m_strData(p_intEmpCnt, 18) = CStr(ToDecimal(m_strData(p_intEmpCnt, 18)))
        m_strData(p_intEmpCnt, 3) = CStr(ToDecimal(m_strData(p_intEmpCnt, 3)))
    End Sub

    ''' <summary>
    ''' Mirror of subSetNumericZero for display or output. Each numeric column is normalised, then a
    ''' value of "0" becomes an empty string. It also covers columns 34 and 37, and it edits the
    ''' array passed in rather than m_strData.
    ''' </summary>
    Private Sub subKillNumericZero(ByRef strData(,) As String, ByVal p_intEmpCnt As Integer)
        Dim i As Integer
        For i = 0 To 5
            strData(p_intEmpCnt, i + 4) = CStr(ToDecimal(strData(p_intEmpCnt, i + 4)))
            If strData(p_intEmpCnt, i + 4) = "0" Then
                strData(p_intEmpCnt, i + 4) = ""
            End If
        Next
        Dim j As Integer
        For j = 0 To 6
            strData(p_intEmpCnt, j + 11) = CStr(ToDecimal(strData(p_intEmpCnt, j + 11)))
            If strData(p_intEmpCnt, j + 11) = "0" Then
                strData(p_intEmpCnt, j + 11) = ""
            End If
        Next
        strData(p_intEmpCnt, 19) = CStr(ToDecimal(strData(p_intEmpCnt, 19)))
        If strData(p_intEmpCnt, 19) = "0" Then
            strData(p_intEmpCnt, 19) = ""
        End If
        strData(p_intEmpCnt, 18) = CStr(ToDecimal(strData(p_intEmpCnt, 18)))
        If strData(p_intEmpCnt, 18) = "0" Then
            strData(p_intEmpCnt, 18) = ""
        End If
        strData(p_intEmpCnt, 3) = CStr(ToDecimal(strData(p_intEmpCnt, 3)))
        If strData(p_intEmpCnt, 3) = "0" Then
            strData(p_intEmpCnt, 3) = ""
        End If
        strData(p_intEmpCnt, 37) = CStr(ToDecimal(strData(p_intEmpCnt, 37)))
        If strData(p_intEmpCnt, 37) = "0" Then
            strData(p_intEmpCnt, 37) = ""
        End If
        strData(p_intEmpCnt, 34) = CStr(ToDecimal(strData(p_intEmpCnt, 34)))
        If strData(p_intEmpCnt, 34) = "0" Then
            strData(p_intEmpCnt, 34) = ""
        End If
    End Sub

    ''' <summary>
    ''' Counts records with a non-empty column 2 over a fixed range of 50 records (0 to 49), not the
    ''' array bound.
    ''' </summary>
    Private Function fncGetDataCount() As Integer
        Dim intCnt As Integer = 0
        Dim i As Integer
        For i = 0 To 49
            If Not String.IsNullOrEmpty(m_strData(i, 2)) Then
                intCnt += 1
            End If
        Next
        Return intCnt
    End Function

    ''' <summary>
    ''' Number of records currently flagged for deletion, scanning the whole flag array.
    ''' </summary>
    Private Function fncGetDeleteCnt() As Integer
        Dim intCnt As Integer = 0
        Dim i As Integer
        For i = 0 To m_blnDeleteFlg.GetUpperBound(0)
            If m_blnDeleteFlg(i) Then
                intCnt += 1
            End If
        Next
        Return intCnt
    End Function

    ''' <summary>
    ''' Returns False and clears the stored header date when isValidday returns a message. In that
    ''' case focus goes back to the date box so it can be corrected.
    ''' </summary>
    Private Function fncTitleSet() As Boolean
        Dim strMsg As String = isValidday(txt_Date)
        If strMsg <> String.Empty Then
            showMessage(strMsg, Me.Text)
            txt_Date.Focus()
            txt_Date.SelectAll()
            m_strData(0, 1) = String.Empty
            Return False
        End If
        ' Stored without slashes or spaces. For example, "2024/05/10" becomes "20240510", which
        ' subTitleShow turns back with DateFormat.
        m_strData(0, 1) = KillSpace(txt_Date.Text.Replace("/", String.Empty))
        Return True
    End Function

    ''' <summary>
    ''' Fills the date box from record 0, column 1, and copies headings from fixed m_strTitle
    ''' positions. Index 5 goes to the name box, 28 to 32 to the first five payment headings, and 33
    ''' to 35 to the first three deduction headings.
    ''' </summary>
    Private Sub subTitleShow()
        If Not String.IsNullOrEmpty(m_strData(0, 1)) Then
            txt_Date.Text = DateFormat(m_strData(0, 1))
        Else
            txt_Date.Text = String.Empty
        End If
        txt_Syamei.Text = m_strTitle(5)
        m_SikyuTitleGrid(0).Text = m_strTitle(28)
        m_SikyuTitleGrid(1).Text = m_strTitle(29)
        m_SikyuTitleGrid(2).Text = m_strTitle(30)
        m_SikyuTitleGrid(3).Text = m_strTitle(31)
        m_SikyuTitleGrid(4).Text = m_strTitle(32)
        m_KoujyoTitleGrid(0).Text = m_strTitle(33)
        m_KoujyoTitleGrid(1).Text = m_strTitle(34)
        m_KoujyoTitleGrid(2).Text = m_strTitle(35)
    End Sub

    ''' <summary>
    ''' Writes one edited amount cell back to the buffer, but only if its value actually differs.
    ''' Inquiry mode never writes.
    ''' </summary>
    Private Sub subDataCompare(ByVal p_objSender As Object, ByVal p_kind As VALUE_KIND)
        If m_inputStatus = INPUT_STATUS.INQUIRY Then
            Exit Sub
        End If

        ' Payment and deduction cells share the naming scheme, so the column found from the name
        ' is offset from a kind-specific starting column.
        Dim intStart As CSV_SYOUYO
        Select Case p_kind
            Case VALUE_KIND.SIKYU
                intStart = CSV_SYOUYO.SIKYU_01
            Case VALUE_KIND.KOUJYO
                intStart = CSV_SYOUYO.KOUJYO_01
            Case Else
                Exit Sub
        End Select

        Dim intIdx As Integer
        Dim intCol As Integer
        subGetEmpColumn(p_objSender, intIdx, intCol)

        Dim strOld As String
        Dim strNew As String = CStr(p_objSender.Text)
        ' The buffer record is the scroll position plus the visible row. For example, with
        ' hsb_input at 10, the third visible row (index 2) maps to record 12.
        strOld = m_strData(hsb_input.Value + intIdx, intCol + intStart)
        If strNew <> String.Empty Then
            strNew = ToDecimal(strNew).ToString()
        End If
        ' A stored "0" counts as empty, matching the blank that subDataShow shows for zero.
        ' Retyping nothing over a zero is therefore not a change.
        If strOld = "0" Then
            strOld = String.Empty
        End If
        ' Only a real difference sets m_blnChanged and recomputes the record through
        ' subSetTekiyou.
        If strNew <> strOld Then
            m_blnChanged = True
            m_strData(hsb_input.Value + intIdx, intCol + intStart) = strNew.ToString()
            subSetTekiyou(hsb_input.Value + intIdx)
        End If
    End Sub

    ''' <summary>
    ''' Paints one visible row from the record it maps to, including its delete flag and kind combo.
    ''' </summary>
    Private Sub subDataShow(ByVal p_intEmp_Cnt As Integer)
        Dim intIdx As Integer = hsb_input.Value + p_intEmp_Cnt
        ' The mask and subSetTekiyou run before the values are read, so the row shows the
        ' recomputed record.
        If m_inputStatus = INPUT_STATUS.INPUT Then
            subDataMask(p_intEmp_Cnt)
            subSetTekiyou(intIdx)
        End If

        Dim strValue As String
        Dim i As Integer
        Dim j As Integer
        m_ChkDeleteGrid(p_intEmp_Cnt).Checked = m_blnDeleteFlg(intIdx)
        m_CmbKojinKindGrid(p_intEmp_Cnt).SelectedValue = m_strKojinKind(intIdx)

        ' Payments come from columns 4 to 9 and deductions from 11 to 17. A value that reads "0"
        ' after AddComma is shown blank.
        For i = 0 To 5
            strValue = AddComma(String.Format("{0:0}", m_strData(intIdx, i + 4)))
            If "0" <> strValue Then
                m_SikyuDataGrid(p_intEmp_Cnt, i).Text = strValue
            Else
                m_SikyuDataGrid(p_intEmp_Cnt, i).Text = String.Empty
            End If
        Next

        For j = 0 To 6
            strValue = AddComma(String.Format("{0:0}", m_strData(intIdx, j + 11)))
            If "0" <> strValue Then
                m_KoujyoDataGrid(p_intEmp_Cnt, j).Text = strValue
            Else
                m_KoujyoDataGrid(p_intEmp_Cnt, j).Text = String.Empty
            End If
        Next

        ' Master cells: cell 0 shows column 20 as stored, and cells 1 to 3 show columns 3, 18 and
        ' 19 with the same blank-for-zero rule.
        m_MasterDataGrid(p_intEmp_Cnt, 0).Text = m_strData(intIdx, 20)

        strValue = AddComma(String.Format("{0:0}", m_strData(intIdx, 3)))
        If "0" <> strValue Then
            m_MasterDataGrid(p_intEmp_Cnt, 1).Text = strValue
        Else
            m_MasterDataGrid(p_intEmp_Cnt, 1).Text = String.Empty
        End If

        strValue = AddComma(String.Format("{0:0}", m_strData(intIdx, 18)))
        If "0" <> strValue Then
            m_MasterDataGrid(p_intEmp_Cnt, 2).Text = strValue
        Else
            m_MasterDataGrid(p_intEmp_Cnt, 2).Text = String.Empty
        End If

        strValue = AddComma(String.Format("{0:0}", m_strData(intIdx, 19)))
        If "0" <> strValue Then
            m_MasterDataGrid(p_intEmp_Cnt, 3).Text = strValue
        Else
            m_MasterDataGrid(p_intEmp_Cnt, 3).Text = String.Empty
        End If
    End Sub

    ''' <summary>
    ''' Reads the grid position from the control name. The last two characters give the row and the
    ''' two characters starting five from the end give the column, both 1-based. For example, a name
    ''' ending "04_02" gives refIdx 1 and refCol 3.
    ''' </summary>
    Private Sub subGetEmpColumn(ByVal sender As Object, ByRef refIdx As Integer, Optional ByRef refCol As Integer = 0)
        Dim strName As String = CType(sender, Control).Name
        Try
            ' A name that does not parse leaves the ByRef arguments as the caller passed them.
            ' Only refIdx may be set if the column part fails.
            refIdx = Integer.Parse(strName.Substring(strName.Length - 2, 2)) - 1
            refCol = Integer.Parse(strName.Substring(strName.Length - 5, 2)) - 1
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Leave-handling for the year and month boxes. fncCheckYear and fncCheckMonth return True on
    ''' failure.
    ''' </summary>
    Private Sub subCheckProcDate(ByRef p_objSender As Object)
        Dim strName As String = CType(p_objSender, Control).Name
        Select Case strName
            Case txt_Year.Name
                ' A valid year moves on to the month and is padded to four digits, so "24" becomes
                ' "0024".
                If Not fncCheckYear() Then
                    txt_Month.Focus()
                    txt_Month.SelectAll()
                    txt_Year.Text = String.Format("{0:0000}", Decimal.Parse(txt_Year.Text))
                End If
            Case txt_Month.Name
                ' The month reloads data only if both year and month pass. A rejected or unchanged
                ' period exits before subReadData.
                If fncCheckYear() Then
                    Exit Sub
                End If
                If fncCheckMonth() Then
                    Exit Sub
                End If
                ' Setting this before subReadData lets SetMaskInput unlock the buttons and date
                ' box for the loaded period.
                m_blnDateValid = True
                subReadData()
                If m_inputStatus = INPUT_STATUS.INPUT Then
                    txt_Date.Focus()
                    txt_Date.SelectAll()
                ElseIf m_inputStatus = INPUT_STATUS.INQUIRY Then
                    txt_Month.Focus()
                    txt_Month.SelectAll()
                End If
        End Select
    End Sub

    ''' <summary>
    ''' True means the year failed fncIsValidDigit with limits 4, 0 and 9999; the message is shown
    ''' and focus returns.
    ''' </summary>
    Private Function fncCheckYear() As Boolean
        Dim strMsg As String = fncIsValidDigit(txt_Year.Text, 4, 0, 9999, False)
        If String.Empty <> strMsg Then
            showMessage(strMsg, Me.Text)
            txt_Year.Focus()
            txt_Year.SelectAll()
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' True means "stop": the month is invalid, the period is not allowed in this mode, or it is
    ''' already loaded.
    ''' </summary>
    Private Function fncCheckMonth() As Boolean
        Dim strMsg As String = fncIsValidDigit(txt_Month.Text, 2, 1, 12, False)
        If String.Empty <> strMsg Then
            showMessage(strMsg, Me.Text)
            txt_Month.Focus()
            txt_Month.SelectAll()
            Return True
        End If
        ' Padded to two digits so that year and month join into a comparable six-digit number.
        txt_Month.Text = String.Format("{0:00}", Decimal.Parse(txt_Month.Text))

        Select Case m_inputStatus
            Case INPUT_STATUS.INPUT
                ' Input may not go back before the title period. For example, title 2024 and 04
                ' gives 202404, and entering 202403 shows ERR0030.
                If CInt(m_strTitle(CSV_TITLE.YEAR) & m_strTitle(CSV_TITLE.MONTH)) > CInt(txt_Year.Text & txt_Month.Text) Then
                    showMessage("ERR0030", Me.Text)
                    txt_Month.Focus()
                    txt_Month.SelectAll()
                    Return True
                End If
                ' Re-entering the loaded period returns True, so subCheckProcDate skips
                ' subReadData and unsaved buffer edits are kept.
                If m_inputDate = txt_Year.Text & txt_Month.Text Then
                    Return True
                End If
            Case INPUT_STATUS.INQUIRY
                ' Inquiry only allows periods strictly before the title period. Entering 202404
                ' against a title of 202404 shows ERR0029.
                If CInt(m_strTitle(CSV_TITLE.YEAR) & m_strTitle(CSV_TITLE.MONTH)) <= CInt(txt_Year.Text & txt_Month.Text) Then
                    showMessage("ERR0029", Me.Text)
                    txt_Month.Focus()
                    txt_Month.SelectAll()
                    Return True
                End If
            Case Else
                Return True
        End Select

        ' Recorded only after every check passes, so the unchanged-period test above compares
        ' against the last accepted period.
        m_inputDate = txt_Year.Text & txt_Month.Text
        Return False
    End Function
End Class
