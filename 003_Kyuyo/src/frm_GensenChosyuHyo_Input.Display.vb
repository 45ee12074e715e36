' Validates the input boxes, fills the screen from loaded company, employee and saved rows, clears
' and locks the screen, totals amounts and reads the CSV files behind it. The Read functions load
' CSV data through a temporary TEMP.csv into m_drCompany, m_dtEmployee and m_dtGensen. ShowData
' then moves values from m_drCurrentEmp, m_dtGensen and m_udtCurrency into labels and the
' m_txtCtrl boxes. SummingCurrency only adds to m_udtCurrency, so ClearCurrency has to run before
' totalling another employee. SetMask and SetColor set read-only state, colors and focus from
' m_blnValidKey and m_dmlMode, and SetGensenRow writes the boxes back in the same column layout
' that ShowGensenData reads.
Imports Library
Imports System.ComponentModel
Imports CrystalDecisions.CrystalReports.Engine

Partial Public Class frm_GensenChosyuHyo_Input
    Inherits System.Windows.Forms.Form


#Region "入力チェック"
    ''' <summary>
    ''' 扶養親族控除対象
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsFuyouSinzokuError() As Boolean
        ' Checks seven count boxes in screen order and stops at the first failure. fncIsValidDigit
        ' returns an empty string when the box passes; otherwise its message is shown, that box
        ' gets focus, and True is returned so the caller can stop.
        Dim strMessage As String

        ' Each box is checked against its own MaxLength and the bounds 0 and 99. Only the first
        ' failing box gets the message and focus, so the order of these checks sets which error
        ' the user sees first.
        strMessage = CommonLibrary.fncIsValidDigit(txt_fuyouSP.Text, txt_fuyouSP.MaxLength, 0, 99, True)
        If strMessage <> String.Empty Then
            'メッセージの表示
            Message.showMessage(strMessage, Me.Text)

            'フォーカスの設定
            txt_fuyouSP.Focus()
            ' Selecting the whole text after focusing lets the user overwrite the rejected value
            ' in one go.
            txt_fuyouSP.SelectAll()

            Return True
        End If

        strMessage = CommonLibrary.fncIsValidDigit(txt_fuyouSPjyunin.Text, txt_fuyouSPjyunin.MaxLength, 0, 99, True)
        If strMessage <> String.Empty Then
            'メッセージの表示
            Message.showMessage(strMessage, Me.Text)

            'フォーカスの設定
            txt_fuyouSPjyunin.Focus()
            txt_fuyouSPjyunin.SelectAll()

            Return True
        End If


        strMessage = CommonLibrary.fncIsValidDigit(txt_fuyouOldIN.Text, txt_fuyouOldIN.MaxLength, 0, 99, True)
        If strMessage <> String.Empty Then
            'メッセージの表示
            Message.showMessage(strMessage, Me.Text)

            'フォーカスの設定
            txt_fuyouOldIN.Focus()
            txt_fuyouOldIN.SelectAll()

            Return True
        End If

        strMessage = CommonLibrary.fncIsValidDigit(txt_fuyouOld.Text, txt_fuyouOld.MaxLength, 0, 99, True)
        If strMessage <> String.Empty Then
            'メッセージの表示
            Message.showMessage(strMessage, Me.Text)

            'フォーカスの設定
            txt_fuyouOld.Focus()
            txt_fuyouOld.SelectAll()

            Return True
        End If

        strMessage = CommonLibrary.fncIsValidDigit(txt_fuyouOldJyunin.Text, txt_fuyouOldJyunin.MaxLength, 0, 99, True)
        If strMessage <> String.Empty Then
            'メッセージの表示
            Message.showMessage(strMessage, Me.Text)

            'フォーカスの設定
            txt_fuyouOldJyunin.Focus()
            txt_fuyouOldJyunin.SelectAll()

            Return True
        End If


        strMessage = CommonLibrary.fncIsValidDigit(txt_fuyouOther.Text, txt_fuyouOther.MaxLength, 0, 99, True)
        If strMessage <> String.Empty Then
            'メッセージの表示
            Message.showMessage(strMessage, Me.Text)

            'フォーカスの設定
            txt_fuyouOther.Focus()
            txt_fuyouOther.SelectAll()

            Return True
        End If

        strMessage = CommonLibrary.fncIsValidDigit(txt_fuyouOtherJyunin.Text, txt_fuyouOtherJyunin.MaxLength, 0, 99, True)
        If strMessage <> String.Empty Then
            'メッセージの表示
            Message.showMessage(strMessage, Me.Text)

            'フォーカスの設定
            txt_fuyouOtherJyunin.Focus()
            txt_fuyouOtherJyunin.SelectAll()

            Return True
        End If

        ' Reached only when all seven boxes passed.
        Return False
    End Function
    ''' <summary>
    ''' 障害者
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsSyougaisyaError() As Boolean
        ' Uses the same first-failure pattern as IsFuyouSinzokuError, over three boxes with the 0
        ' to 99 range.
        Dim strMessage As String

        strMessage = CommonLibrary.fncIsValidDigit(txt_syogaiIN.Text, txt_syogaiIN.MaxLength, 0, 99, True)
        If strMessage <> String.Empty Then
            'メッセージの表示
            Message.showMessage(strMessage, Me.Text)

            'フォーカスの設定
            txt_syogaiIN.Focus()
            txt_syogaiIN.SelectAll()

            Return True
        End If


        strMessage = CommonLibrary.fncIsValidDigit(txt_syogaiSP.Text, txt_syogaiSP.MaxLength, 0, 99, True)
        If strMessage <> String.Empty Then
            'メッセージの表示
            Message.showMessage(strMessage, Me.Text)

            'フォーカスの設定
            txt_syogaiSP.Focus()
            txt_syogaiSP.SelectAll()

            Return True
        End If

        strMessage = CommonLibrary.fncIsValidDigit(txt_syogaiOther.Text, txt_syogaiOther.MaxLength, 0, 99, True)
        If strMessage <> String.Empty Then
            'メッセージの表示
            Message.showMessage(strMessage, Me.Text)

            'フォーカスの設定
            txt_syogaiOther.Focus()
            txt_syogaiOther.SelectAll()

            Return True
        End If

        ' False means all three boxes passed.
        Return False
    End Function
    ''' <summary>
    ''' 控除対象者
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsKoujyoTaisyoError() As Boolean
        ' Checks five boxes with fncIsValidString and a length limit of 2. It stops at the first
        ' non-empty message, with the same message and focus handling as the digit checks.
        Dim strMessage As String
        Dim blnReturn As Boolean
        strMessage = String.Empty

        strMessage = CommonLibrary.fncIsValidString(txt_valid.Text, 2, True)
        If strMessage <> String.Empty Then
            'メッセージの表示
            Message.showMessage(strMessage, Me.Text)

            'フォーカスの設定
            txt_valid.Focus()
            txt_valid.SelectAll()

            Return True
        End If


        strMessage = CommonLibrary.fncIsValidString(txt_none.Text, 2, True)
        If strMessage <> String.Empty Then
            'メッセージの表示
            Message.showMessage(strMessage, Me.Text)

            'フォーカスの設定
            txt_none.Focus()
            txt_none.SelectAll()

            Return True
        End If

        strMessage = CommonLibrary.fncIsValidString(txt_jyuValid.Text, 2, True)
        If strMessage <> String.Empty Then
            'メッセージの表示
            Message.showMessage(strMessage, Me.Text)

            'フォーカスの設定
            txt_jyuValid.Focus()
            txt_jyuValid.SelectAll()

            Return True
        End If


        strMessage = CommonLibrary.fncIsValidString(txt_jyuNone.Text, 2, True)
        If strMessage <> String.Empty Then
            'メッセージの表示
            Message.showMessage(strMessage, Me.Text)

            'フォーカスの設定
            txt_jyuNone.Focus()
            txt_jyuNone.SelectAll()

            Return True
        End If


        strMessage = CommonLibrary.fncIsValidString(txt_oldman.Text, 2, True)
        If strMessage <> String.Empty Then
            'メッセージの表示
            Message.showMessage(strMessage, Me.Text)

            'フォーカスの設定
            txt_oldman.Focus()
            txt_oldman.SelectAll()

            Return True
        End If

        ' blnReturn is never assigned, so this returns the Boolean default False once every box
        ' has passed.
        Return blnReturn
    End Function
    ''' <summary>
    ''' メモ
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsMemoError() As Boolean
        ' Checks the three memo boxes against a length limit of 180, stopping at the first
        ' failure.
        Dim strMessage As String
        Dim blnReturn As Boolean
        strMessage = String.Empty

        strMessage = CommonLibrary.fncIsValidString(txt_memo1.Text, 180, True)
        If strMessage <> String.Empty Then
            'メッセージの表示
            Message.showMessage(strMessage, Me.Text)

            'フォーカスの設定
            txt_memo1.Focus()
            txt_memo1.SelectAll()

            Return True
        End If

        strMessage = CommonLibrary.fncIsValidString(txt_memo2.Text, 180, True)
        If strMessage <> String.Empty Then
            'メッセージの表示
            Message.showMessage(strMessage, Me.Text)

            'フォーカスの設定
            txt_memo2.Focus()
            txt_memo2.SelectAll()

            Return True
        End If

        strMessage = CommonLibrary.fncIsValidString(txt_memo3.Text, 180, True)
        If strMessage <> String.Empty Then
            'メッセージの表示
            Message.showMessage(strMessage, Me.Text)

            'フォーカスの設定
            txt_memo3.Focus()
            txt_memo3.SelectAll()

            Return True
        End If
        ' Returns the unassigned default False when all three memos passed.
        Return blnReturn
    End Function
    ''' <summary>
    ''' 本人該当項目
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsOwnerError() As Boolean
        ' Checks eleven boxes, each with a length limit of 2, in screen order. The first failing
        ' box gets the message, focus and selection, and True is returned.
        Dim strMessage As String
        Dim blnReturn As Boolean
        strMessage = String.Empty

        strMessage = CommonLibrary.fncIsValidString(txt_Mijyukumono.Text, 2, True)
        If strMessage <> String.Empty Then
            'メッセージの表示
            Message.showMessage(strMessage, Me.Text)

            'フォーカスの設定
            txt_Mijyukumono.Focus()
            txt_Mijyukumono.SelectAll()

            Return True
        End If


        strMessage = CommonLibrary.fncIsValidString(txt_otu.Text, 2, True)
        If strMessage <> String.Empty Then
            'メッセージの表示
            Message.showMessage(strMessage, Me.Text)

            'フォーカスの設定
            txt_otu.Focus()
            txt_otu.SelectAll()

            Return True
        End If

        strMessage = CommonLibrary.fncIsValidString(txt_thisSyogaiSP.Text, 2, True)
        If strMessage <> String.Empty Then
            'メッセージの表示
            Message.showMessage(strMessage, Me.Text)

            'フォーカスの設定
            txt_thisSyogaiSP.Focus()
            txt_thisSyogaiSP.SelectAll()

            Return True
        End If

        strMessage = CommonLibrary.fncIsValidString(txt_thisSyogaiOther.Text, 2, True)
        If strMessage <> String.Empty Then
            'メッセージの表示
            Message.showMessage(strMessage, Me.Text)

            'フォーカスの設定
            txt_thisSyogaiOther.Focus()
            txt_thisSyogaiOther.SelectAll()

            Return True
        End If

        strMessage = CommonLibrary.fncIsValidString(txt_KafuNormal.Text, 2, True)
        If strMessage <> String.Empty Then
            'メッセージの表示
            Message.showMessage(strMessage, Me.Text)

            'フォーカスの設定
            txt_KafuNormal.Focus()
            txt_KafuNormal.SelectAll()

            Return True
        End If

        strMessage = CommonLibrary.fncIsValidString(txt_KafuSP.Text, 2, True)
        If strMessage <> String.Empty Then
            'メッセージの表示
            Message.showMessage(strMessage, Me.Text)

            'フォーカスの設定
            txt_KafuSP.Focus()
            txt_KafuSP.SelectAll()

            Return True
        End If

        strMessage = CommonLibrary.fncIsValidString(txt_Kafu_Male.Text, 2, True)
        If strMessage <> String.Empty Then
            'メッセージの表示
            Message.showMessage(strMessage, Me.Text)

            'フォーカスの設定
            txt_Kafu_Male.Focus()
            txt_Kafu_Male.SelectAll()

            Return True
        End If

        strMessage = CommonLibrary.fncIsValidString(txt_kinroGakusei.Text, 2, True)
        If strMessage <> String.Empty Then
            'メッセージの表示
            Message.showMessage(strMessage, Me.Text)

            'フォーカスの設定
            txt_kinroGakusei.Focus()
            txt_kinroGakusei.SelectAll()

            Return True
        End If

        strMessage = CommonLibrary.fncIsValidString(txt_KIA.Text, 2, True)
        If strMessage <> String.Empty Then
            'メッセージの表示
            Message.showMessage(strMessage, Me.Text)

            'フォーカスの設定
            txt_KIA.Focus()
            txt_KIA.SelectAll()

            Return True
        End If

        strMessage = CommonLibrary.fncIsValidString(txt_saigaisya.Text, 2, True)
        If strMessage <> String.Empty Then
            'メッセージの表示
            Message.showMessage(strMessage, Me.Text)

            'フォーカスの設定
            txt_saigaisya.Focus()
            txt_saigaisya.SelectAll()

            Return True
        End If

        strMessage = CommonLibrary.fncIsValidString(txt_gaikoku.Text, 2, True)
        If strMessage <> String.Empty Then
            'メッセージの表示
            Message.showMessage(strMessage, Me.Text)

            'フォーカスの設定
            txt_gaikoku.Focus()
            txt_gaikoku.SelectAll()

            Return True
        End If
        ' Returns the unassigned default False when all eleven boxes passed.
        Return blnReturn
    End Function

#End Region

#Region "表示"
    ''' <summary>
    ''' 表示
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ShowData()

        ' The order matters. ShowGensenData may replace syakai and the frm_Zensyoku amounts and
        ' always recomputes koujyoGo, and ShowCurrency displays those values, so it has to come
        ' last.
        Try

            ShowEmployee()

            ShowGensenData()

            ShowCurrency()

        Catch ex As Exception
            ' ShowEmployee rethrows any failure as ERR0016, and ShowGensenData has no handler of
            ' its own, so their exceptions land here. The message is shown, the key is dropped,
            ' the code box is emptied, the screen is cleared and SetMask relocks it, which returns
            ' the user to code entry. ShowCurrency swallows its own errors.
            Message.showMessage(ex.Message, Me.Text)
            m_blnValidKey = False
            txt_empCode.Text = String.Empty
            ClearScreen()
            SetMask()
        End Try

        'フラグをfalseへ
        m_blnTxtChanged = False

    End Sub

    ''' <summary>
    ''' 事業所情報を表示
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ShowCompany() As Boolean
        ' Copies m_drCompany items 0 to 4 by position into the labels and txt_Year. Any failure,
        ' including m_drCompany being Nothing, gives False instead of an exception.
        Try
            lbl_comName.Text = m_drCompany.Item(0).ToString
            lbl_comTel.Text = m_drCompany.Item(3).ToString
            lbl_comAddress1.Text = m_drCompany.Item(1).ToString
            lbl_comAddress2.Text = m_drCompany.Item(2).ToString
            ' Item 4 was cut to four characters by ReadCompanyCSV. ReadGensenCSV builds its file
            ' name from txt_Year, which is set here.
            txt_Year.Text = m_drCompany.Item(4).ToString
        Catch ex As Exception
            Return False
        End Try

        Return True
    End Function
    ''' <summary>
    ''' 給与部分を表示
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ShowCurrency()

        ' Each amount is passed through AddComma and then ToZeroSuppress. The payment and
        ' withholding labels add the amounts held on frm_Zensyoku, so those amounts must first be
        ' loaded by ShowGensenData or zeroed by ClearCurrency. Errors are ignored and leave the
        ' earlier text in place.
        Try

            '社会保険料等の金額
            txt_syakai.Text = CommonLibrary.ToZeroSuppress(CStr(CommonLibrary.AddComma(m_udtCurrency.syakai)))

            '支払金額
            lbl_payment.Text = CommonLibrary.ToZeroSuppress(CStr(CommonLibrary.AddComma(m_udtCurrency.totalPayment + frm_Zensyoku.Payment)))

            '控除後の支給金額
            lbl_koujyoGo.Text = CommonLibrary.ToZeroSuppress(CStr(CommonLibrary.AddComma(m_udtCurrency.koujyoGo)))

            '源泉徴収税額
            lbl_gensen.Text = CommonLibrary.ToZeroSuppress(CStr(CommonLibrary.AddComma(m_udtCurrency.gensen + frm_Zensyoku.Zeigaku)))

        Catch ex As Exception
            'なにもしない
        End Try
    End Sub

    ''' <summary>
    ''' 社員情報を表示
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ShowEmployee()

        ' Items 1 to 4 of m_drCurrentEmp go into the name and address labels, and then the date
        ' helpers read items 5 and 6. SetBirthday and SetTaisyoku swallow their own errors, so
        ' only failures in the four assignments, such as m_drCurrentEmp being Nothing, become the
        ' ERR0016 exception that ShowData shows.
        Try

            '氏名
            lbl_empName.Text = m_drCurrentEmp.Item(1).ToString

            'フリガナ
            lbl_empFurigana.Text = m_drCurrentEmp.Item(2).ToString

            'アドレス1
            lbl_empAddress1.Text = m_drCurrentEmp.Item(3).ToString

            'アドレス2
            lbl_empAddress2.Text = m_drCurrentEmp.Item(4).ToString

            '生年月日
            SetBirthday()

            '就職／退職
            SetTaisyoku()

        Catch ex As Exception
            Throw New Exception("ERR0016")
        End Try


    End Sub
    ''' <summary>
    ''' 源泉徴収データを表示
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ShowGensenData()
        ' Starting with an empty array keeps the Length test below valid when the Select is
        ' skipped.
        Dim drGensen() As DataRow = New DataRow() {}
        ' The amount boxes, shown with commas as after their input (eveCurrencyLostFocus).
        Dim txtCurrency() As TextBox = {txt_totalKoujyo, txt_nenZeigaku, txt_haiguKoujyo, txt_syakai, txt_seimei, txt_quake, _
            txt_jyutakuKariireKoujyo, txt_jyutakuKariireKanou, txt_kokuminNenkin, txt_haiguSyotoku, txt_kojinNenkin, txt_sonpo}

        ' Without a G file the table has no columns, and the employee has no saved row.
        If m_dtGensen.Columns.Contains("社員コード") Then
            ' Matches the employee code as text. Only the first matching row is used below.
            drGensen = m_dtGensen.Select("社員コード = '" & txt_empCode.Text & "'")
        End If

        ' When no row is found, the boxes and the frm_Zensyoku amounts keep their current values,
        ' and only koujyoGo is recomputed from totalPayment plus the previous employer's payment.
        If drGensen.Length > 0 Then
            ' The inverse of SetGensenRow: box cnt+1 from column 3+cnt, the previous employer's
            ' amounts from columns 44 to 46.
            For cnt = 0 To m_txtCtrl.GetUpperBound(0) - 1
                ' Zero suppression runs first. AddComma is applied only to boxes listed in
                ' txtCurrency. For example, if m_txtCtrl's upper bound were 41, boxes 1 to 41
                ' would take columns 3 to 43, just below column 44.
                m_txtCtrl(cnt + 1).Text = CommonLibrary.ToZeroSuppress(drGensen(0).Item(3 + cnt).ToString)
                If Array.IndexOf(txtCurrency, m_txtCtrl(cnt + 1)) >= 0 Then
                    m_txtCtrl(cnt + 1).Text = CommonLibrary.AddComma(m_txtCtrl(cnt + 1).Text)
                End If
            Next
            ' The saved row's previous-employer amounts replace whatever frm_Zensyoku held before.
            frm_Zensyoku.Payment = CommonLibrary.ToDecimal(drGensen(0).Item(CSV_GENSEN.ZEN_PAYMENT))
            frm_Zensyoku.Hoken = CommonLibrary.ToDecimal(drGensen(0).Item(CSV_GENSEN.ZEN_HOKEN))
            frm_Zensyoku.Zeigaku = CommonLibrary.ToDecimal(drGensen(0).Item(CSV_GENSEN.ZEN_ZEIGAKU))
            ' ShowCurrency shows the saved social insurance, not the month files' total.
            m_udtCurrency.syakai = CommonLibrary.ToDecimal(drGensen(0).Item(CSV_GENSEN.SYAKAI))
        End If

        '控除後の支給金額
        m_udtCurrency.koujyoGo = m_calc.GetKyuyoSyotokugoKoujyo(m_udtCurrency.totalPayment + frm_Zensyoku.Payment)
    End Sub
    ''' <summary>
    ''' 生年月日の表示
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetBirthday()
        ' Item 5 is handled as an eight-digit yyyyMMdd string. Inserting "/" at 4 and then at 7
        ' turns 19800115 into 1980/01/15, which CType can parse as a Date.
        Dim dtBirthday As Date
        Dim strJpnDate As String
        Dim strJpnDate2 As String


        ' Any failure, such as text that is too short or is not a date, is swallowed and leaves
        ' the labels as they were.
        Try
            '生年月日
            dtBirthday = CType(m_drCurrentEmp.Item(5).ToString.Insert(4, "/").Insert(7, "/"), Date)


            '和暦に変換
            strJpnDate = CommonLibrary.fncJpnFormat(dtBirthday)
            ' The code relies on fncJpnFormat putting a two-character era name first, with a
            ' two-character year right after it, which is read at offset 2.
            strJpnDate = strJpnDate.Substring(0, 2)

            strJpnDate2 = CommonLibrary.fncJpnFormat(dtBirthday)
            strJpnDate2 = strJpnDate2.Substring(2, 2)

            With Me
                ' Only the matching era label gets "*". The other labels are not cleared here;
                ' ClearScreen does that. An era not listed here marks no label.
                Select Case strJpnDate
                    Case "平成"
                        .lbl_heisei.Text = "*"
                    Case "昭和"
                        .lbl_syowa.Text = "*"
                    Case "大正"
                        .lbl_taisyo.Text = "*"
                    Case "明治"
                        .lbl_meiji.Text = "*"
                End Select

                .lbl_jyukyuYear.Text = strJpnDate2
                ' Month and day are cut from the stored digits rather than from the Date, so their
                ' leading zeros stay.
                .lbl_jyukyuMonth.Text = m_drCurrentEmp.Item(5).ToString.Substring(4, 2)
                .lbl_jyukyuDay.Text = m_drCurrentEmp.Item(5).ToString.Substring(6, 2)
            End With
        Catch ex As Exception
            'なにもしない
        End Try
    End Sub
    ''' <summary>
    ''' 退職の日付を設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetTaisyoku()
        ' An empty item 6 leaves every retirement label untouched. Otherwise the mark is set and
        ' the date is handled as in SetBirthday, showing the era year without an era mark.
        Dim dtTaisyoku As Date
        Dim strTaishokuYear As String

        Try
            '退職
            If m_drCurrentEmp.Item(6).ToString <> String.Empty Then
                lbl_taisyoku.Text = "*"

                '年月日
                dtTaisyoku = CType(m_drCurrentEmp.Item(6).ToString.Insert(4, "/").Insert(7, "/"), Date)
                strTaishokuYear = CommonLibrary.fncJpnFormat(dtTaisyoku)
                ' Takes the two characters after the era name as the year, the same offset
                ' SetBirthday uses.
                lbl_taisyokuYear.Text = (strTaishokuYear.Substring(2, 2))
                With Me
                    .lbl_taisyokuMonth.Text = m_drCurrentEmp.Item(6).ToString.Substring(4, 2)
                    .lbl_taisyokuDay.Text = m_drCurrentEmp.Item(6).ToString.Substring(6, 2)
                End With
            End If
        Catch ex As Exception
            'なにもしない
        End Try
    End Sub
#End Region

#Region "クリア"
    ''' <summary>
    '''  画面クリア
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ClearScreen()
        ' Empties the labels and every m_txtCtrl box, then resets the key and change flags. It
        ' does not touch read-only state, colors or m_udtCurrency, so SetMask and ClearCurrency
        ' have to be called separately.
        With Me
            .lbl_empAddress1.Text = String.Empty
            .lbl_empAddress2.Text = String.Empty
            .lbl_empFurigana.Text = String.Empty
            .lbl_empName.Text = String.Empty
            .lbl_koujyoGo.Text = String.Empty
            .lbl_payment.Text = String.Empty
            .lbl_gensen.Text = String.Empty
            .txt_syakai.Text = String.Empty
            .lbl_meiji.Text = String.Empty
            .lbl_taisyo.Text = String.Empty
            .lbl_syowa.Text = String.Empty
            .lbl_heisei.Text = String.Empty
            .lbl_jyukyuYear.Text = String.Empty
            .lbl_jyukyuMonth.Text = String.Empty
            .lbl_jyukyuDay.Text = String.Empty
            .lbl_taisyoku.Text = String.Empty
            .lbl_taisyokuDay.Text = String.Empty
            .lbl_taisyokuMonth.Text = String.Empty
            .lbl_taisyokuYear.Text = String.Empty
        End With


        lbl_meiji.Text = String.Empty
        lbl_meiji.Text = String.Empty

        ' Index 0 of m_txtCtrl is skipped here and also in SetMask, ShowGensenData and
        ' SetGensenRow. The boxes in use run from 1 to the upper bound.
        For cnt = 1 To m_txtCtrl.GetUpperBound(0)
            m_txtCtrl(cnt).Text = String.Empty
        Next
        m_blnValidKey = False
        m_blnTxtChanged = False

    End Sub

    ''' <summary>
    ''' 給与の部分のクリア
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ClearCurrency()
        ' Zeroes the totals that SummingCurrency adds to and the previous-employer amounts shared
        ' on frm_Zensyoku. Without this step, the next employee's totals would start from the last
        ' employee's.
        m_udtCurrency.totalPayment = 0
        m_udtCurrency.syakai = 0
        m_udtCurrency.koujyoGo = 0
        m_udtCurrency.gensen = 0
        frm_Zensyoku.Payment = 0
        frm_Zensyoku.Hoken = 0
        frm_Zensyoku.Zeigaku = 0
    End Sub
    ''' <summary>
    ''' マスク設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetMask()
        ' The boxes are editable with a window background only when the key is valid and the mode
        ' is INPUT. In DELETE mode, or without a valid key, they are read-only and grey.
        Dim blnReadOnly As Boolean
        Dim objColor As Color

        If (m_blnValidKey = True) And (m_dmlMode = DML_MODE.INPUT) Then
            blnReadOnly = False
            objColor = SystemColors.Window
        Else
            blnReadOnly = True
            objColor = SystemColors.Control

        End If

        For cnt = 1 To m_txtCtrl.GetUpperBound(0)
            m_txtCtrl(cnt).ReadOnly = blnReadOnly
            m_txtCtrl(cnt).BackColor = objColor
        Next

        If (m_dmlMode = DML_MODE.INPUT) Then
            ' The previous-employer button follows the key in INPUT mode and is always off in
            ' other modes.
            cmd_zensyoku.Enabled = m_blnValidKey
        Else
            cmd_zensyoku.Enabled = False
        End If

        ' The code box works the opposite way to the data boxes: it locks once a key is valid, so
        ' the code cannot change under loaded data. Write is enabled whenever the key is valid, in
        ' either mode.
        txt_empCode.ReadOnly = m_blnValidKey
        txt_empCode.BackColor = IIf(m_blnValidKey, SystemColors.Control, SystemColors.Window)
        cmd_Write.Enabled = m_blnValidKey

        'カラーの設定
        SetColor()
    End Sub
    ''' <summary>
    ''' 色設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetColor()
        ' Besides setting colors, this moves focus: to the code box when there is no valid key,
        ' otherwise to m_txtCtrl(1).
        Dim objBackColor As Color

        '------- 背景色取得 -------
        If m_blnValidKey = False Then
            '背景色(控)
            objBackColor = SystemColors.Control
            '社員のフォーカスを設定
            lbl_empCode.BackColor = SystemColors.Window
            txt_empCode.Focus()
            txt_empCode.SelectAll()
        Else
            ' Only INPUT and DELETE are handled. Any other mode leaves objBackColor at its default
            ' value, an empty Color.
            Select Case m_dmlMode
                Case DML_MODE.INPUT
                    '背景色(白)
                    objBackColor = SystemColors.Window

                Case DML_MODE.DELETE
                    '背景色(控)
                    objBackColor = SystemColors.Control
            End Select
            lbl_empCode.BackColor = SystemColors.Control

            '区分のフォーカスを設定
            m_txtCtrl(1).Focus()
            m_txtCtrl(1).SelectAll()

        End If

        '背景色の設定
        For cnt = 1 To m_lblCtrl.GetUpperBound(0)
            ' m_lblCtrl is also used from index 1, like m_txtCtrl.
            m_lblCtrl(cnt).BackColor = objBackColor
        Next
    End Sub
#End Region

#Region "計算"
    ''' <summary>
    ''' 金額の計算
    ''' </summary>
    ''' <param name="dt"></param>
    ''' <remarks></remarks>
    Private Sub SummingCurrency(ByVal dt As DataTable)
        ' Adds one table's first row for the employee into m_udtCurrency, so repeated calls
        ' accumulate across tables. Item 1 minus item 2 goes to totalPayment, item 3 to gensen,
        ' and items 4 to 6 to syakai. For example, item 1 = 300000 and item 2 = 10000 add 290000
        ' to totalPayment.
        Dim dr As DataRow()

        '該当データを取得する
        dr = dt.Select("社員コード = '" + txt_empCode.Text.Replace("'", "''") + "'")
        ' A table with no row for this employee adds nothing and leaves the totals unchanged.
        If ((dr Is Nothing) Or (dr.Length = 0)) = True Then Exit Sub

        '総給与額(支給金額－非課税額の計算)
        m_udtCurrency.totalPayment = m_udtCurrency.totalPayment + ((CommonLibrary.ToDecimal(dr(0).Item(1))) - (CommonLibrary.ToDecimal(dr(0).Item(2))))
        '源泉徴収額の計算
        m_udtCurrency.gensen = m_udtCurrency.gensen + CommonLibrary.ToDecimal(dr(0).Item(3))
        '社会保険料の計算
        m_udtCurrency.syakai = m_udtCurrency.syakai + (CommonLibrary.ToDecimal(dr(0).Item(4)) + CommonLibrary.ToDecimal(dr(0).Item(5)) + CommonLibrary.ToDecimal(dr(0).Item(6)))
    End Sub
#End Region

#Region "終訂"
    ''' <summary>
    ''' 元泉データの設定
    ''' </summary>
    ''' <param name="dr"></param>
    ''' <remarks></remarks>
    Private Sub SetGensenRow(ByRef dr As DataRow)
        ' Writes company, employee and year into columns 0 to 2, then "0" into a fixed set of
        ' columns. Columns 5 to 9, 27 to 29 and 33 to 43 get no default, so they keep whatever the
        ' row already held.
        dr.Item(0) = Common.strCompanyCode.ToString
        dr.Item(1) = txt_empCode.Text
        dr.Item(2) = txt_Year.Text          '年分
        dr.Item(3) = "0"                                                    '摘要
        dr.Item(4) = "0"                                                    '摘要
        dr.Item(10) = "0"                                                   '摘要
        dr.Item(11) = "0"                                                   '摘要
        dr.Item(12) = "0"                                                   '摘要
        dr.Item(13) = "0"                                                   '摘要
        dr.Item(14) = "0"                                                   '摘要
        dr.Item(15) = "0"                                                   '摘要
        dr.Item(16) = "0"                                                   '摘要
        dr.Item(17) = "0"                                                   '摘要
        dr.Item(18) = "0"                                                   '摘要
        dr.Item(19) = "0"                                                   '摘要
        dr.Item(20) = "0"                                                   '摘要
        dr.Item(22) = "0"                                                   '摘要
        dr.Item(23) = "0"                                                   '摘要
        dr.Item(24) = "0"                                                   '摘要
        dr.Item(25) = "0"                                                   '摘要
        dr.Item(26) = "0"                                                   '摘要
        dr.Item(30) = "0"                                                   '摘要
        dr.Item(31) = "0"                                                   '摘要
        dr.Item(32) = "0"                                                   '摘要
        dr.Item(21) = "0"                                                   '摘要
        ' The previous-employer amounts go into columns 44 to 46, where ShowGensenData reads them
        ' back.
        dr.Item(44) = frm_Zensyoku.Payment
        dr.Item(45) = frm_Zensyoku.Hoken
        dr.Item(46) = frm_Zensyoku.Zeigaku


        ' Runs after the defaults, so typed values take priority. Empty boxes are skipped, so
        ' their column keeps the "0" set above or its earlier value. Text is stored exactly as
        ' shown, including any formatting that ShowGensenData added.
        For cnt = 0 To m_txtCtrl.GetUpperBound(0) - 1
            If String.IsNullOrEmpty(m_txtCtrl(cnt + 1).Text) = False Then
                dr.Item(3 + cnt) = m_txtCtrl(cnt + 1).Text
            End If
        Next


    End Sub

    ''' <summary>
    ''' 元泉データのコピー
    ''' </summary>
    ''' <param name="target"></param>
    ''' <param name="origin"></param>
    ''' <remarks></remarks>
    Private Sub CopyGensenRow(ByRef target As DataRow, ByRef origin As DataRow)
        ' Copies values as strings by index, starting at 0. The loop ends at the first assignment
        ' that throws, such as an index past the end of either row, so the shorter row sets how
        ' many columns are copied.
        Dim intCount As Integer
        intCount = 0

        Do
            Try
                target.Item(intCount) = origin.Item(intCount).ToString
                intCount = intCount + 1

            Catch ex As Exception
                Exit Do
            End Try

        Loop

    End Sub
    ''' <summary>
    ''' 位置の設定
    ''' </summary>
    ''' <param name="dt"></param>
    ''' <remarks></remarks>
    Private Sub SetWriteTable(ByRef dt As DataTable)
        ' Adds 47 columns named "0" to "46", matching the indexes SetGensenRow writes. Calling
        ' this twice on the same table would throw on the duplicate column names.
        For intCount = 0 To 46
            dt.Columns.Add(CStr(intCount))
        Next
    End Sub
    ''' <summary>
    ''' 事業所ファイル読込
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ReadCompanyCSV() As Boolean
        ' The query reads TEMP.csv, which csvRead prepares from the company file. TempDelete in
        ' Finally removes it whether the read succeeds or fails.
        Using csv As csvReader = New csvReader(m_strCompanyDirectory)
            Try
                Dim dtCompany As DataTable

                TempCreate.csvRead(m_strCompanyDirectory + m_strCompanyFile, m_strCompanyDirectory)

                dtCompany = New DataTable

                '事業所一覧のオープン
                csv.Open()


                ' Quotes in the company code are doubled so the filter string stays well formed.
                dtCompany = csv.ExecuteReader("SELECT " + SQL_COMPANY_COLUMN + " FROM TEMP.csv " + " WHERE 事業所コード = '" + Replace(Common.strCompanyCode, "'", "''") + "'")

                ' Rows(0) throws when no company matches, which returns False. The first match is
                ' kept.
                m_drCompany = dtCompany.Rows(0)
                ' Keeps the first four characters for ShowCompany's txt_Year. Text shorter than
                ' four characters throws and also returns False.
                m_drCompany.Item(4) = m_drCompany.Item(4).ToString.Substring(0, 4)

            Catch ex As Exception
                Return False
            Finally
                'tempファイルの削除
                TempCreate.TempDelete()

            End Try
        End Using
        Return True
    End Function
    ''' <summary>
    ''' 社員ファイル読込
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ReadEmployeeCSV() As Boolean


        ' Clears the old table, then replaces it with all employees sorted by code. On failure it
        ' returns False and leaves the old table cleared.
        Using csv As csvReader = New csvReader(m_strDataDirectory)

            Try
                If m_dtEmployee IsNot Nothing Then
                    m_dtEmployee.Clear()
                End If

                TempCreate.csvRead(m_strDataDirectory + m_strEmployeeFile, m_strDataDirectory)
                csv.Open()
                m_dtEmployee = csv.ExecuteReader("SELECT " + SQL_EMPLOYEE_COLUMN + " FROM TEMP.csv " + _
                 " ORDER BY 社員コード ASC ")
            Catch ex As Exception
                Return False
            Finally
                TempCreate.TempDelete()
            End Try
        End Using

        Return True
    End Function
    ''' <summary>
    ''' 元泉データの読込
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ReadGensenCSV() As Boolean
        ' Reads every column of the year's file, sorted by employee code. On failure the old table
        ' stays cleared and False is returned.
        Using csv As csvReader = New csvReader(m_strDataDirectory)
            Try
                Dim strFileName As String
                If m_dtGensen IsNot Nothing Then
                    m_dtGensen.Clear()
                End If
                ' The file name comes from txt_Year, so ShowCompany has to fill it before this
                ' runs.
                strFileName = CommonLibrary.GetCSVFileName(Common.CSV_KIND.GENSEN, txt_Year.Text, 0)
                TempCreate.csvRead(m_strDataDirectory + strFileName, m_strDataDirectory)
                csv.Open()
                m_dtGensen = csv.ExecuteReader("SELECT *" + " FROM TEMP.csv " + _
                " ORDER BY 社員コード ASC ")
            Catch ex As Exception
                Return False
            Finally
                TempCreate.TempDelete()
            End Try
        End Using

        Return True
    End Function

    ''' <summary>
    ''' 明細データの処理
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function DoReadMeisaiData() As Boolean

        ' Shows a progress dialog with a range of 0 to 24 and hands it to OnReadMeisaiData. Using
        ' disposes the dialog on every path, and any exception gives False.
        Using progDlg As ProgressDialog = New ProgressDialog()

            Try
                progDlg.MaximumValue = 24
                progDlg.MinimumValue = 0
                progDlg.Value = 0
                progDlg.Message = "データを読み込んでいます。"
                progDlg.Title = Me.Text
                progDlg.Show(Me)
                ' The 200 ms pauses before and after the work hold the dialog on screen.
                System.Threading.Thread.Sleep(200) '0.2s
                ' The parentheses pass progDlg as a value, so OnReadMeisaiData cannot replace this
                ' reference even if its parameter is ByRef.
                Me.OnReadMeisaiData((progDlg))
                System.Threading.Thread.Sleep(200) '0.2s
            Catch ex As Exception
                Return False

            End Try
        End Using

        Return True
    End Function

#End Region


End Class
