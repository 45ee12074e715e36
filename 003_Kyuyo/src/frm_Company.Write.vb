Imports Library.Common
Imports Library.Message
Imports Library.CommonLibrary
Imports Library.CommonHenkan

Partial Public Class frm_Company
    Inherits System.Windows.Forms.Form

#Region "定数"
    ''' <summary>
    ''' m_CurrentDMLmode starts at 0, so UPDATE must stay 0.
    ''' </summary>
    Private Enum DML_MODE
        UPDATE = 0
        DELETE
    End Enum
#End Region

#Region "CSVデータ書き込み処理"

    ''' <summary>
    ''' グリッドの内容を事業所マスタに書き出す
    ''' </summary>
    ''' <remarks>
    ''' The inverse of the mapping in subReadCSVData: the file's column order, rates back from the
    ''' ×1000 display, postal code without "-", 処理年月 without "/", the password into the last
    ''' column. Rows marked for deletion (column 37) are left out. Each company written gets its
    ''' data folder Data_Path &amp; code &amp; "\" if it has none.
    ''' </remarks>
    Private Sub subWriteCSVData()
        ' Thirty-eight slots, indices 0 to 37, one for each output column; grid indices match file
        ' indices only for 0 and 9 to 36.
        Dim strAllData As String
        Dim strRow(37) As String

        'ヘッダ
        strAllData = EncryptString(CSV_DATA_TEMP) & vbCrLf

        For i As Integer = 0 To dgv_Data.Rows.Count - 1

            '削除チェックが入っている場合
            If dgv_Data.Item(37, i).Value = True Then
                ' A skipped row also gets no folder created, because the folder step below comes
                ' later in the same pass.
                Continue For
            End If

            ' The file order is not the grid order. Grid columns 2 to 8 are rearranged, so that,
            ' for example, grid column 5 (postal code) lands in file column 2.
            strRow(0) = CStr(dgv_Data.Item(0, i).Value) ' //会社コード
            strRow(1) = CStr(dgv_Data.Item(1, i).Value) ' //No
            ' "123-4567" is written as "1234567".
            strRow(2) = CStr(dgv_Data.Item(5, i).Value).Replace("-", "") ' //郵便番号
            strRow(3) = CStr(dgv_Data.Item(6, i).Value) ' //address1
            strRow(4) = CStr(dgv_Data.Item(7, i).Value) ' //address2
            strRow(5) = CStr(dgv_Data.Item(2, i).Value) ' //name
            strRow(6) = CStr(dgv_Data.Item(3, i).Value) ' //abbrev
            strRow(7) = CStr(dgv_Data.Item(8, i).Value) ' //leader
            strRow(8) = CStr(dgv_Data.Item(4, i).Value) ' //phone
            For j As Integer = 9 To 13 ' //銀行～口座名義
                strRow(j) = CStr(dgv_Data.Item(j, i).Value)
            Next
            For j As Integer = 14 To 20 ' //料率（1000分の1に戻す）
                ' For example, 91.5 shown in the grid is written as 0.0915.
                strRow(j) = CStr(CDbl(dgv_Data.Item(j, i).Value) / 1000)
            Next
            For j As Integer = 21 To 35 ' //支給・控除項目
                strRow(j) = CStr(dgv_Data.Item(j, i).Value)
            Next
            ' A "yyyy/mm" value is written as "yyyymm".
            strRow(36) = CStr(dgv_Data.Item(36, i).Value).Replace("/", "") ' //処理年月
            ' Grid column 37 is the delete checkbox, so the password is read from grid column 38
            ' and shifts down into file column 37.
            strRow(37) = CStr(dgv_Data.Item(38, i).Value) ' //passward

            '暗号化
            For j As Integer = 0 To 37
                ' Each field is wrapped in double quotes and the quoted text is encrypted as a
                ' whole. The separating comma is appended outside the encryption, so columns still
                ' split on plain commas.
                strAllData &= EncryptString("""" & KillComma(strRow(j)) & """") & ","
            Next
            '末尾のカンマを削除して改行を加える
            strAllData = strAllData.Remove(InStrRev(strAllData, ",") - 1) & vbCrLf

            ' //会社別データフォルダ
            If Not IO.Directory.Exists(Foldar_Pass & strRow(0) & "\") Then
                ' Folders are created while rows are built, before the file is written, so they
                ' remain even if the write below fails.
                IO.Directory.CreateDirectory(Foldar_Pass & strRow(0) & "\")
            End If
        Next

        Try
            Dim csvWriter As New Library.CsvControl(M_FILE_NAME)
            csvWriter.Write(strAllData)
        Catch ex As Exception
            ' On failure the method leaves before the flag reset and the reload, so m_blnChanged
            ' stays set and the grid keeps the unsaved edits.
            showMessage("ERR0013", Me.Text)
            Exit Sub
        End Try

        ' Cleared only after a successful write.
        m_blnChanged = False

        'データ再読込
        subReadCSVData()

    End Sub

#End Region

#Region "入力チェック"

    ''' <summary>
    ''' 確定前に全項目を入力順にチェックする
    ''' </summary>
    ''' <returns>True:OK False:エラー（メッセージ表示済み）</returns>
    Private Function fc_Total_Nyuryoku_Check() As Boolean
        Dim intWork As Integer
        Dim lngWork As Long
        Dim strMsgID As String

        ' Company code is required, digits only, and limited to 4 by LenB.
        If Not fc_Check_INTTextbox(txt_code, 4) Then Return False

        '処理年
        If txtSyoriYYYY.Text = "" Then
            ' Each check returns on the first failure through fc_Check_Error, so only one message
            ' is shown and focus lands on the first bad field in screen order.
            Return fc_Check_Error(txtSyoriYYYY, "ERR0005")
        ElseIf Not Int16.TryParse(txtSyoriYYYY.Text, intWork) Then
            Return fc_Check_Error(txtSyoriYYYY, "ERR0001")
        ElseIf CLng(txtSyoriYYYY.Text) <= 1752 Or LenB(txtSyoriYYYY.Text) > 4 Then
            ' Int16.TryParse accepts a sign, so "-1" reaches this test and fails the 1752 bound.
            ' "1752" is rejected and "1753" passes.
            Return fc_Check_Error(txtSyoriYYYY, "ERR0010")
        End If

        '処理月
        If txtSyoriMM.Text = "" Then
            Return fc_Check_Error(txtSyoriMM, "ERR0005")
        ElseIf Not Int16.TryParse(txtSyoriMM.Text, intWork) Then
            Return fc_Check_Error(txtSyoriMM, "ERR0001")
        ElseIf CInt(txtSyoriMM.Text) < 1 Or 12 < CInt(txtSyoriMM.Text) Or LenB(txtSyoriMM.Text) > 2 Then
            Return fc_Check_Error(txtSyoriMM, "ERR0010")
        End If
        ' Runs only after the month passed, rewriting the box with two digits, e.g. "3" becomes
        ' "03", even if a later field then fails.
        txtSyoriMM.Text = String.Format("{0:00}", Convert.ToDecimal(txtSyoriMM.Text))

        If Not fc_Check_Strtxtbox(txt_No, 20) Then Return False

        '郵便番号
        strMsgID = isValidZipCode(Txt_yubin)
        ' isValidZipCode returns an empty string when the box is acceptable, otherwise the message
        ' ID to show.
        If strMsgID <> "" Then
            Return fc_Check_Error(Txt_yubin, strMsgID)
        End If

        If Not fc_Check_Strtxtbox(txt_address1, 40) Then Return False
        If Not fc_Check_Strtxtbox(txtAdress_2, 40) Then Return False
        If Not fc_Check_Strtxtbox(txt_name, 40) Then Return False
        If Not fc_Check_Strtxtbox(txt_abbrev, 20) Then Return False
        If Not fc_Check_Strtxtbox(txt_leader, 20) Then Return False
        If Not fc_Check_Strtxtbox(txt_phone, 14) Then Return False
        If Not fc_Check_Strtxtbox(txt_bank, 30) Then Return False
        If Not fc_Check_Strtxtbox(txt_siten, 30) Then Return False

        '口座番号
        If txt_kouzaNo.Text <> "" AndAlso Not Int64.TryParse(txt_kouzaNo.Text, lngWork) Then
            ' An empty account number is allowed; a filled one must parse as Int64 before the
            ' length test.
            Return fc_Check_Error(txt_kouzaNo, "ERR0001")
        ElseIf LenB(txt_kouzaNo.Text) > 7 Then
            Return fc_Check_Error(txt_kouzaNo, "ERR0009")
        End If

        If Not fc_Check_Strtxtbox(txt_kouzaMeigi, 20) Then Return False

        '保険料率
        For Each txt As TextBox In New TextBox() {txtKouseiKyuyo, txtKouseiSyouyo, txtKenkoKyuyo, txtKenkoSyouyo, txtKaigoKyuyo, txtKaigoSyouyo, txtKoyou}
            ' Rates are required, unlike the text fields, because fc_Check_Hokenritu rejects empty
            ' input.
            If Not fc_Check_Hokenritu(txt) Then Return False
        Next

        '支給・控除項目
        For Each txt As TextBox In New TextBox() {txtKyuyoSikyu_1, txtKyuyoSikyu_2, txtKyuyoSikyu_3, txtKyuyoSikyu_4, txtKyuyoSikyu_5, txtKyuyoKoujo_1, txtKyuyoKoujo_2, _
                                                   txtSyouyoSikyu_1, txtSyouyoSikyu_2, txtSyouyoSikyu_3, txtSyouyoSikyu_4, txtSyouyoSikyu_5, txtSyouyoKoujo_1, txtSyouyoKoujo_2, txtSyouyoKoujo_3}
            ' Fifteen payment and deduction item names, each limited to 12.
            If Not fc_Check_Strtxtbox(txt, 12) Then Return False
        Next

        'パスワード
        If LenB(txtPassward.Text) <> 6 Then
            ' Exactly 6 is required, so an empty password fails too.
            Return fc_Check_Error(txtPassward, "ERR0024")
        End If

        Return True
    End Function

    ''' <summary>
    ''' 数字のみ・桁数チェック（必須）
    ''' </summary>
    Private Function fc_Check_INTTextbox(ByVal txt As TextBox, ByVal intKeta As Integer) As Boolean
        Dim intWork As Integer

        '必須チェック
        If txt.Text = "" Then
            Return fc_Check_Error(txt, "ERR0005")
        End If
        '数字チェック
        If Not Integer.TryParse(txt.Text, Globalization.NumberStyles.None, Nothing, intWork) Then
            ' NumberStyles.None rejects signs and spaces, so "-1" or " 12" give ERR0001. Text too
            ' large for Integer also fails here, e.g. "12345678901" gets ERR0001 rather than
            ' ERR0009.
            Return fc_Check_Error(txt, "ERR0001")
        End If
        '桁数チェック
        If LenB(txt.Text) > intKeta Then
            Return fc_Check_Error(txt, "ERR0009")
        End If

        Return True
    End Function

    ''' <summary>
    ''' 最大バイト数チェック
    ''' </summary>
    Private Function fc_Check_Strtxtbox(ByVal txt As TextBox, ByVal intMaxByte As Integer) As Boolean

        ' Empty text passes, so every field checked only here is optional.
        If LenB(txt.Text) > intMaxByte Then
            Return fc_Check_Error(txt, "ERR0009")
        End If

        Return True
    End Function

    ''' <summary>
    ''' 保険料率チェック（1000分率、小数点を含む数字、999.9未満）: the test txt_Leave makes before it
    ''' formats the box.
    ''' </summary>
    Private Function fc_Check_Hokenritu(ByVal txt As TextBox) As Boolean
        Dim result As Long

        '必須チェック
        If txt.Text = "" Then
            Return fc_Check_Error(txt, "ERR0005")
        End If
        '数字チェック（小数点も含む）
        If Not IsNumeric(txt.Text) OrElse Not Long.TryParse(txt.Text.Replace(".", ""), result) Then
            ' The dot is removed before Long.TryParse, so "12.5" passes as "125", while "1,000"
            ' passes IsNumeric but fails the parse.
            Return fc_Check_Error(txt, "ERR0001")
        End If
        '999.9未満
        If CType(txt.Text, Decimal) >= 999.9 Then
            ' "999.8" passes and "999.9" fails.
            Return fc_Check_Error(txt, "ERR0009")
        End If

        Return True
    End Function

    ''' <summary>
    ''' メッセージを表示し、エラー項目を選択する
    ''' </summary>
    ''' <returns>常にFalse</returns>
    Private Function fc_Check_Error(ByVal txt As TextBox, ByVal strMsgID As String) As Boolean
        showMessage(strMsgID, Me.Text)
        txt.Focus()
        txt.SelectAll()
        ' Always False, so callers end the whole check with Return fc_Check_Error(...).
        Return False
    End Function

#End Region

End Class
