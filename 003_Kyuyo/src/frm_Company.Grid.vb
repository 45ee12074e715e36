' Keeps the company master list: it loads the master CSV into the grid dgv_Data, applies
' additions, updates and deletion marks from the entry form by company code, and copies a grid row
' back into the form's text boxes. subReadCSVData makes sure the folder and file exist, reads a
' temporary copy of the CSV as Shift_JIS, and fills a fixed 39-column layout (0 code … 36
' processing month, 37 delete check, 38 password) that every method here indexes by number.
' fc_subAddGridData chooses between p_Gyo_Update and p_dgv_Gyo_Insert, subMaskGridData toggles a
' row's deletion mark, and subDeleteGridData hands off to subWriteCSVData. Changes are tracked in
' the shared flag m_blnChanged, and Error_Close_FLG is set before the form closes on a load error.
Imports System.IO

Partial Public Class frm_Company
    Inherits System.Windows.Forms.Form

    ' //更新されたか
    ' //保存先

    '//エラー終了フック

    '' <summary>
    '' CSVファイル読み込み処理
    '' </summary>
    '' <remarks></remarks>
    Private Sub subReadCSVData()

        ' strBuf is reused for every record; ReDim strBuf(39) gives indexes 0 to 39, and only 0 to
        ' 38 are filled.
        Dim strBuf() As String
        Dim cnt As Integer
        Dim str_cut As String

        '----------------------------------------
        ' マスタ保存フォルダーが存在するか
        '----------------------------------------
        If IO.Directory.Exists(Foldar_Pass) = True Then
            '------------------------------
            'マスタCSVファイル存在チェック
            '------------------------------
            If System.IO.File.Exists(M_FILE_NAME) Then
            Else
                ' An empty master file is created so the read below can go ahead; with an empty
                ' file the header read returns nothing, EndOfData is already true and the grid
                ' stays empty.
                Dim FILE_STR As FileStream
                FILE_STR = System.IO.File.Create(M_FILE_NAME)
                FILE_STR.Close()
            End If
        Else
            ' //フォルダーが存在しない場合の生成の場合
            Call IO.Directory.CreateDirectory(Foldar_Pass)

            Dim FILE_STR As FileStream
            FILE_STR = System.IO.File.Create(M_FILE_NAME)
            FILE_STR.Close()
        End If

        'マスタチェック
        If System.IO.File.Exists(M_FILE_NAME) Then
        Else
            '//マスタが存在しない場合
            Call Library.Message.showMessage("ERR0003", Me.Text)
            ' The flag is set before Me.Close so that the form's closing code can tell this close
            ' came from an error.
            Error_Close_FLG = 1
            ' //エラーマークを建てる（フォームクローズ条件）
            Me.Close()
            ' Exit Sub is needed because Me.Close does not stop this method from running on.
            Exit Sub
        End If

        ' Declared outside the Try so that the Finally block can still close it when the parser
        ' constructor or a later step throws.
        Dim TempFileReader As Microsoft.VisualBasic.FileIO.TextFieldParser = Nothing
        Try

            ''--------------------------
            '' テンポラリフォルダ作成
            ''--------------------------
            Library.TempCreate.csvRead(M_FILE_NAME, Foldar_Pass)
            ' //テンポラリフォルダ生成 & csvデータ複写

            '一時保管フォルダよりデータ読み込み
            TempFileReader = New Microsoft.VisualBasic.FileIO.TextFieldParser(TempFilePass, System.Text.Encoding.GetEncoding("Shift_JIS"))

            ' Sized once per load; each record overwrites the same slots, and Rows.Add takes the
            ' values as they stand at that moment.
            ReDim strBuf(39)

            ' Fields are split on commas, and field positions in the file differ from grid column
            ' positions; for example file field 5 (name) goes to grid column 2.
            TempFileReader.TextFieldType = FileIO.FieldType.Delimited
            TempFileReader.SetDelimiters(",")

            ' //更新データグリッド格納
            dgv_Data.Rows.Clear()
            ' The back-up arrays hold indexes 0 to 500, one per data record in file order; a
            ' record past index 500 throws and ends in the Catch below with ERR0018.
            ReDim Back_KaishaCD(500)
            ReDim Back_KaishaNM(500)
            cnt = 0
            ' The first line of the file is read and discarded, so data starts from the second
            ' line.
            TempFileReader.ReadFields()

            While (TempFileReader.EndOfData = False)
                Dim curfields() As String = TempFileReader.ReadFields

                'マスタ　テーブル転送
                strBuf(0) = curfields(0) ' //会社コード
                ' Back_KaishaCD and Back_KaishaNM keep file order, while the grid is sorted later,
                ' so their indexes match file order rather than grid row numbers.
                Back_KaishaCD(cnt) = curfields(0)

                Back_KaishaNM(cnt) = curfields(5)
                strBuf(1) = curfields(1) ' //No
                strBuf(2) = curfields(5) ' //name
                strBuf(3) = curfields(6) ' //abbrev
                strBuf(4) = curfields(8) ' //phone

                ' //郵便番号
                str_cut = curfields(2)
                ' A non-empty postal code is split after its third character, e.g. "1234567"
                ' becomes "123-4567"; a value shorter than seven characters throws and is handled
                ' by the Catch.
                If (str_cut) <> "" Then
                    str_cut = str_cut.Substring(0, 3) & "-" & str_cut.Substring(3, 4)
                    strBuf(5) = str_cut
                Else
                    strBuf(5) = str_cut
                End If

                strBuf(6) = curfields(3) ' //address1
                strBuf(7) = curfields(4) ' //address2
                strBuf(8) = curfields(7) ' //leader
                strBuf(9) = curfields(9) ' //bank ５個

                strBuf(10) = curfields(10) ' //siten
                strBuf(11) = curfields(11) ' //type
                strBuf(12) = curfields(12) ' //kouzaNo
                strBuf(13) = curfields(13) ' //kouzameigi
                Dim KouseiKyuyo As Double
                Dim KouseiSyouyo As Double
                Dim KenkoKyuyo As Double
                Dim KenkoSyouyo As Double
                Dim KaigoKyuyo As Double
                Dim KaigoSyouyo As Double
                Dim Koyou As Double

                ' CDbl throws on empty or non-numeric rate fields, which ends the whole load
                ' through the Catch.
                KouseiKyuyo = CDbl(curfields(14))
                KouseiSyouyo = CDbl(curfields(15))
                KenkoKyuyo = CDbl(curfields(16))
                KenkoSyouyo = CDbl(curfields(17))
                KaigoKyuyo = CDbl(curfields(18))
                KaigoSyouyo = CDbl(curfields(19))
                Koyou = CDbl(curfields(20))

                ' //1000倍

                KouseiKyuyo = KouseiKyuyo * 1000
                ' The file stores rates as fractions and the grid shows them multiplied by 1000,
                ' e.g. 0.125 in the file becomes 125; the same multiplied form is what
                ' p_Gyo_Update and p_dgv_Gyo_Insert write back into the grid.
                KouseiSyouyo = KouseiSyouyo * 1000
                KenkoKyuyo = KenkoKyuyo * 1000
                KenkoSyouyo = KenkoSyouyo * 1000
                KaigoKyuyo = KaigoKyuyo * 1000
                KaigoSyouyo = KaigoSyouyo * 1000
                Koyou = Koyou * 1000
                ' CStr formats with the current culture and drops trailing zeros, so 125 shows as
                ' "125" and not "125.000".
                strBuf(14) = CStr(KouseiKyuyo) ' //厚生年金料率（給与）
                strBuf(15) = CStr(KouseiSyouyo) '//厚生年金料率（賞与）
                strBuf(16) = CStr(KenkoKyuyo) ' //健康保険料率（給与）
                strBuf(17) = CStr(KenkoSyouyo) ' //健康保険料率（賞与）
                strBuf(18) = CStr(KaigoKyuyo) ' //介護保険料率（給与）
                strBuf(19) = CStr(KaigoSyouyo) ' //介護保険料率（賞与）
                strBuf(20) = CStr(Koyou) ' //雇用保険料率（賞与）
                strBuf(21) = curfields(21) ' //給与支給その他１
                strBuf(22) = curfields(22) ' //2
                strBuf(23) = curfields(23) ' //3
                strBuf(24) = curfields(24) ' //4
                strBuf(25) = curfields(25) ' //5

                strBuf(26) = curfields(26) ' //給与控除その他１
                strBuf(27) = curfields(27) ' //2

                strBuf(28) = curfields(28) ' //賞与支給その他１
                strBuf(29) = curfields(29) ' //2
                strBuf(30) = curfields(30) ' //3
                strBuf(31) = curfields(31) ' //4
                strBuf(32) = curfields(32) ' //5　　

                strBuf(33) = curfields(33) ' //賞与控除その他１
                strBuf(34) = curfields(34) ' //2
                strBuf(35) = curfields(35) ' //3
                Dim str_work As String
                ' The processing month is stored as six or more characters, four of year then two
                ' of month, and is shown as "YYYY/MM"; fc_Get_KaishaData splits it back at the
                ' same positions.
                str_work = curfields(36).Substring(0, 4) & "/" & curfields(36).Substring(4, 2)
                strBuf(36) = str_work ' //処理年月
                ' Column 37 is the delete check; it gets the text "False" here and is set to the
                ' Boolean False right after the row is added.
                strBuf(37) = CStr(False)
                strBuf(38) = curfields(37) ' //passward

                ' No sort runs while loading, so each row is appended in file order and its index
                ' equals cnt, which the two Item(…, cnt) calls below depend on.
                dgv_Data.Rows.Add(strBuf)

                dgv_Data.Item(37, cnt).Value = False '//チェック

                ' Column 38 already holds this password through strBuf(38); the assignment writes
                ' the same value again.
                dgv_Data.Item(38, cnt).Value = curfields(37)

                ' cnt counts data records and drives both the back-up arrays and the grid row
                ' index.
                cnt = cnt + 1
            End While

            '最終保管レコード
            Back_dgvRowcount = dgv_Data.Rows.Count - 1

            ' //会社コードの昇順にする
            Me.dgv_Data.Sort(dgv_c_code, System.ComponentModel.ListSortDirection.Ascending)

            TempFileReader.Close()
            TempFileReader.Dispose()

        Catch ex As Exception
            ' Any failure while parsing, such as a short line, a bad number or a short postal
            ' code, shows ERR0018, marks the error and closes the form; the Finally still runs
            ' after Exit Sub.
            Call Library.Message.showMessage("ERR0018", Me.Text)
            Error_Close_FLG = 1
            Me.Close()
            Exit Sub
        Finally
            ' Runs on every path, so the parser is closed and the temporary copy deleted both
            ' after a normal load and after a failure.
            If TempFileReader IsNot Nothing Then TempFileReader.Close()
            Library.TempCreate.TempDelete()

        End Try
    End Sub

    '' <summary>
    '' 追加された明細が存在すればテーブルにレコードを追加
    '' </summary>
    '' <remarks>追加された明細の数のレコードを追加</remarks>
    Private Function fc_subAddGridData() As Boolean

        ' Input is validated first; on failure the grid is left untouched and False is returned.
        If fc_Total_Nyuryoku_Check() = False Then Return False

        ' //会社コードで同一分がなければinsert
        For i As Integer = 0 To Me.dgv_Data.Rows.Count - 1

            ' The text box value is converted with CDec and compared against the cell's string, so
            ' the comparison is numeric: "007" in the box matches a cell holding "7". The first
            ' matching row is updated in place and the search stops; when no row matches, a new
            ' row is inserted.
            If CDec(Me.txt_code.Text) = Me.dgv_Data.Item(0, i).Value Then
                ' //修正
                Call p_Gyo_Update(i)
                Return True
            End If
        Next


        Call p_dgv_Gyo_Insert()

        Return True
    End Function

    ''' <summary>
    ''' Overwrites every column of the given row from the form, clears any deletion mark on it, sets
    ''' m_blnChanged and then clears the form.
    ''' </summary>
    Private Sub p_Gyo_Update(ByVal intRow As Integer)
        ' //会社コード
        Me.dgv_Data.Rows(intRow).Cells(0).Value = Me.txt_code.Text
        ' //№
        Me.dgv_Data.Rows(intRow).Cells(1).Value = Me.txt_No.Text
        ' //会社名
        Me.dgv_Data.Rows(intRow).Cells(2).Value = Me.txt_name.Text
        ' //略式名
        Me.dgv_Data.Rows(intRow).Cells(3).Value = Me.txt_abbrev.Text
        ' //電話
        Me.dgv_Data.Rows(intRow).Cells(4).Value = Me.txt_phone.Text
        ' //郵便
        Me.dgv_Data.Rows(intRow).Cells(5).Value = Me.Txt_yubin.Text
        ' //住所１
        Me.dgv_Data.Rows(intRow).Cells(6).Value = Me.txt_address1.Text
        ' //住所２
        Me.dgv_Data.Rows(intRow).Cells(7).Value = Me.txtAdress_2.Text
        ' //代表者
        Me.dgv_Data.Rows(intRow).Cells(8).Value = Me.txt_leader.Text
        ' //銀行
        Me.dgv_Data.Rows(intRow).Cells(9).Value = Me.txt_bank.Text
        ' //支店
        Me.dgv_Data.Rows(intRow).Cells(10).Value = Me.txt_siten.Text
        ' //種別
        Me.dgv_Data.Rows(intRow).Cells(11).Value = IIf(Me.opt_Normal.Checked = True, "普通", "当座")
        ' //口座
        Me.dgv_Data.Rows(intRow).Cells(12).Value = Me.txt_kouzaNo.Text
        ' //口座名義
        Me.dgv_Data.Rows(intRow).Cells(13).Value = Me.txt_kouzaMeigi.Text

        ' Each rate box is normalised to three decimals before it is copied, so "5" becomes
        ' "5.000"; Convert.ToDecimal throws on an empty or non-numeric box, and the text box
        ' itself keeps the reformatted value.
        Me.txtKouseiKyuyo.Text = String.Format("{0:##0.000}", Convert.ToDecimal(Me.txtKouseiKyuyo.Text))
        Me.txtKouseiSyouyo.Text = String.Format("{0:##0.000}", Convert.ToDecimal(Me.txtKouseiSyouyo.Text))
        Me.txtKenkoKyuyo.Text = String.Format("{0:##0.000}", Convert.ToDecimal(Me.txtKenkoKyuyo.Text))
        Me.txtKenkoSyouyo.Text = String.Format("{0:##0.000}", Convert.ToDecimal(Me.txtKenkoSyouyo.Text))
        Me.txtKaigoKyuyo.Text = String.Format("{0:##0.000}", Convert.ToDecimal(Me.txtKaigoKyuyo.Text))
        Me.txtKaigoSyouyo.Text = String.Format("{0:##0.000}", Convert.ToDecimal(Me.txtKaigoSyouyo.Text))
        Me.txtKoyou.Text = String.Format("{0:##0.000}", Convert.ToDecimal(Me.txtKoyou.Text))

        '' //厚生年金料率（給与）
        Me.dgv_Data.Rows(intRow).Cells(14).Value = Me.txtKouseiKyuyo.Text
        '' //厚生年金料率（賞与）
        Me.dgv_Data.Rows(intRow).Cells(15).Value = Me.txtKouseiSyouyo.Text
        '' //健康保険料率（給与）
        Me.dgv_Data.Rows(intRow).Cells(16).Value = Me.txtKenkoKyuyo.Text
        '' //健康保険料率（賞与）
        Me.dgv_Data.Rows(intRow).Cells(17).Value = Me.txtKenkoSyouyo.Text
        '' //介護保険料率（給与）
        Me.dgv_Data.Rows(intRow).Cells(18).Value = Me.txtKaigoKyuyo.Text
        '' //介護保険料率（賞与）
        Me.dgv_Data.Rows(intRow).Cells(19).Value = Me.txtKaigoSyouyo.Text
        '' //雇用保険料率（賞与）
        Me.dgv_Data.Rows(intRow).Cells(20).Value = Me.txtKoyou.Text
        '' //給与支給その他１
        Me.dgv_Data.Rows(intRow).Cells(21).Value = Me.txtKyuyoSikyu_1.Text
        '' //2
        Me.dgv_Data.Rows(intRow).Cells(22).Value = Me.txtKyuyoSikyu_2.Text
        '' //3
        Me.dgv_Data.Rows(intRow).Cells(23).Value = Me.txtKyuyoSikyu_3.Text
        '' //4
        Me.dgv_Data.Rows(intRow).Cells(24).Value = Me.txtKyuyoSikyu_4.Text
        '' //5
        Me.dgv_Data.Rows(intRow).Cells(25).Value = Me.txtKyuyoSikyu_5.Text
        '' //給与控除その他１
        Me.dgv_Data.Rows(intRow).Cells(26).Value = Me.txtKyuyoKoujo_1.Text
        '' //2
        Me.dgv_Data.Rows(intRow).Cells(27).Value = Me.txtKyuyoKoujo_2.Text
        '' //賞与支給その他１
        Me.dgv_Data.Rows(intRow).Cells(28).Value = Me.txtSyouyoSikyu_1.Text
        '' //2
        Me.dgv_Data.Rows(intRow).Cells(29).Value = Me.txtSyouyoSikyu_2.Text
        '' //3
        Me.dgv_Data.Rows(intRow).Cells(30).Value = Me.txtSyouyoSikyu_3.Text
        '' //4
        Me.dgv_Data.Rows(intRow).Cells(31).Value = Me.txtSyouyoSikyu_4.Text
        '' //5
        Me.dgv_Data.Rows(intRow).Cells(32).Value = Me.txtSyouyoSikyu_5.Text
        '' //賞与控除その他１
        Me.dgv_Data.Rows(intRow).Cells(33).Value = Me.txtSyouyoKoujo_1.Text
        '' //2
        Me.dgv_Data.Rows(intRow).Cells(34).Value = Me.txtSyouyoKoujo_2.Text
        '' //3
        Me.dgv_Data.Rows(intRow).Cells(35).Value = Me.txtSyouyoKoujo_3.Text
        '' //処理年月
        Dim strSyori As String = Me.txtSyoriYYYY.Text & "/" & Me.txtSyoriMM.Text
        ' Built as "YYYY/MM" to match the loaded rows; fc_Get_KaishaData reads the month back as
        ' the two characters after the slash, so the month box is expected to hold two digits.
        Me.dgv_Data.Rows(intRow).Cells(36).Value = strSyori
        '' //チェック
        Me.dgv_Data.Rows(intRow).Cells(37).Value = False
        '' //パスワード
        Me.dgv_Data.Rows(intRow).Cells(38).Value = Me.txtPassward.Text

        ' Restoring white on all 39 columns, together with setting column 37 to False above,
        ' removes the dark-gray deletion shading that subMaskGridData may have applied to this
        ' row.
        For i As Integer = 0 To 38
            Me.dgv_Data.Rows(intRow).Cells(i).Style.BackColor = Color.White
        Next

        ' With m_blnChanged set, subDeleteGridData writes the CSV without asking for confirmation
        ' first.
        m_blnChanged = True
        ' //入力値のクリア
        Call subClearForm()
    End Sub

    '' <summary>
    '' 新しい行にセルを追加する
    '' </summary>
    '' <remarks></remarks>
    Private Sub p_dgv_Gyo_Insert()
        ' Builds a new 39-value row in the same column layout as subReadCSVData, appends it,
        ' re-sorts by company code and clears the form.
        Dim w_intRow As Integer

        '' //新しい明細行にテキストボックス値を登録
        Dim strWork(39) As String
        '' //会社コード
        strWork(0) = Me.txt_code.Text
        '' //№
        strWork(1) = Me.txt_No.Text
        '' //会社名
        strWork(2) = Me.txt_name.Text
        '' //略式名
        strWork(3) = Me.txt_abbrev.Text
        '' //電話
        strWork(4) = Me.txt_phone.Text
        '郵便
        strWork(5) = Me.Txt_yubin.Text
        '' //住所１
        strWork(6) = Me.txt_address1.Text
        '' //住所２
        strWork(7) = Me.txtAdress_2.Text
        '' //代表者
        strWork(8) = Me.txt_leader.Text
        '' //銀行
        strWork(9) = Me.txt_bank.Text
        '' //支店
        strWork(10) = Me.txt_siten.Text
        '' //種別
        strWork(11) = IIf(Me.opt_Normal.Checked = True, "普通", "当座")
        '' //口座
        strWork(12) = Me.txt_kouzaNo.Text
        '' //口座名義
        strWork(13) = Me.txt_kouzaMeigi.Text

        ' As in p_Gyo_Update, each rate box is reformatted to three decimals first and the
        ' formatted text is what goes into the row.
        Me.txtKouseiKyuyo.Text = String.Format("{0:##0.000}", Convert.ToDecimal(Me.txtKouseiKyuyo.Text))
        strWork(14) = Me.txtKouseiKyuyo.Text
        Me.txtKouseiSyouyo.Text = String.Format("{0:##0.000}", Convert.ToDecimal(Me.txtKouseiSyouyo.Text))
        strWork(15) = Me.txtKouseiSyouyo.Text
        Me.txtKenkoKyuyo.Text = String.Format("{0:##0.000}", Convert.ToDecimal(Me.txtKenkoKyuyo.Text))
        strWork(16) = Me.txtKenkoKyuyo.Text
        Me.txtKenkoSyouyo.Text = String.Format("{0:##0.000}", Convert.ToDecimal(Me.txtKenkoSyouyo.Text))
        strWork(17) = Me.txtKenkoSyouyo.Text
        Me.txtKaigoKyuyo.Text = String.Format("{0:##0.000}", Convert.ToDecimal(Me.txtKaigoKyuyo.Text))
        strWork(18) = Me.txtKaigoKyuyo.Text
        Me.txtKaigoSyouyo.Text = String.Format("{0:##0.000}", Convert.ToDecimal(Me.txtKaigoSyouyo.Text))
        strWork(19) = Me.txtKaigoSyouyo.Text
        Me.txtKoyou.Text = String.Format("{0:##0.000}", Convert.ToDecimal(Me.txtKoyou.Text))
        strWork(20) = Me.txtKoyou.Text
        strWork(21) = Me.txtKyuyoSikyu_1.Text
        strWork(22) = Me.txtKyuyoSikyu_2.Text
        strWork(23) = Me.txtKyuyoSikyu_3.Text
        strWork(24) = Me.txtKyuyoSikyu_4.Text
        strWork(25) = Me.txtKyuyoSikyu_5.Text
        strWork(26) = Me.txtKyuyoKoujo_1.Text
        strWork(27) = Me.txtKyuyoKoujo_2.Text
        strWork(28) = Me.txtSyouyoSikyu_1.Text
        strWork(29) = Me.txtSyouyoSikyu_2.Text
        strWork(30) = Me.txtSyouyoSikyu_3.Text
        strWork(31) = Me.txtSyouyoSikyu_4.Text
        strWork(32) = Me.txtSyouyoSikyu_5.Text
        strWork(33) = Me.txtSyouyoKoujo_1.Text
        strWork(34) = Me.txtSyouyoKoujo_2.Text
        strWork(35) = Me.txtSyouyoKoujo_3.Text
        '' //処理年月
        Dim strSyori As String = Me.txtSyoriYYYY.Text & "/" & Me.txtSyoriMM.Text
        ' Same "YYYY/MM" shape that subReadCSVData produces and fc_Get_KaishaData splits.
        strWork(36) = strSyori
        ''　//削除フラグ
        strWork(37) = CStr(False)
        ' Column 38 holds the password; column 37, the delete check, starts as the text "False".
        strWork(38) = Me.txtPassward.Text

        ' //明細に追加
        Me.dgv_Data.Rows.Add(strWork)
        ' Marking the change here lets a later subDeleteGridData write the file without its
        ' confirmation prompt.
        m_blnChanged = True

        '// 追加したレコードが何行目かを計算
        w_intRow = Me.dgv_Data.Rows.Count - 1

        ' //会社コードの昇順にする
        Me.dgv_Data.Sort(dgv_c_code, System.ComponentModel.ListSortDirection.Ascending)

        ' //登録が終わったら、テキストボックスクリア
        Call subClearForm()
    End Sub

    '' <summary>
    '' チェックの入ったレコードを削除
    '' </summary>
    '' <remarks></remarks>
    Private Sub subMaskGridData()
        ' Toggles the deletion mark on the first row whose code numerically matches txt_code: a
        ' marked row is unmarked, and an unmarked row is marked after the user confirms. Rows are
        ' only marked here; they leave the file when subWriteCSVData runs.
        Dim i As Integer
        Dim x As Integer
        ' //会社コードで同一分があればチェックを入れる
        For i = 0 To Me.dgv_Data.Rows.Count - 1
            ' A row counts as marked when its first cell is dark gray or its column 37 check is
            ' true, and either condition is enough to unmark it.
            If CDec(Me.txt_code.Text) = Me.dgv_Data.Item(0, i).Value Then
                ' //削除チェックが入っていた場合色を戻す
                If Me.dgv_Data.Item(0, i).Style.BackColor = Color.DarkGray Or _
                    Me.dgv_Data.Item(37, i).Value Then
                    ' Unmarking clears the check and repaints all 39 columns white; it does not
                    ' set m_blnChanged.
                    Me.dgv_Data.Item(37, i).Value = False
                    ' //色を戻す
                    For x = 0 To 38
                        Me.dgv_Data.Rows(i).Cells(x).Style.BackColor = Color.White
                    Next
                Else
                    ' When the user cancels, the method exits before subClearForm, so the form
                    ' keeps its input.
                    If Library.Message.showMessage("INF0001", Me.Text) = Windows.Forms.DialogResult.Cancel Then
                        Exit Sub
                    End If
                    '' //削除
                    For x = 0 To 36
                        ' Only columns 0 to 36 are grayed; the check column 37 and password column
                        ' 38 keep their colour, and the gray in column 0 is one of the two signals
                        ' tested above.
                        Me.dgv_Data.Item(x, i).Style.BackColor = Color.DarkGray
                        Me.dgv_Data.Item(37, i).Value = True ' //削除チェックにチェックを入れる
                    Next
                    ' Marking counts as a change, so the confirmation in subDeleteGridData is
                    ' skipped afterwards.
                    m_blnChanged = True
                End If

                ' Only the first matching row is handled, even if several rows share the code.
                Exit For
            End If
        Next

        '' //入力値のクリア
        Call subClearForm()
    End Sub

    '' <summary>
    '' グリッドデータレコードを削除
    '' </summary>
    '' <remarks>チェックマークの入ってるレコードを削除</remarks>
    Private Sub subDeleteGridData()
        '' //削除した場合の処理
        If m_blnChanged = False Then
            ' The user is asked to confirm only when nothing has changed since loading; with
            ' pending changes, or after OK, the grid is written straight to the CSV.
            If Library.Message.showMessage("INF0002", Me.Text) = Windows.Forms.DialogResult.Cancel Then
                Exit Sub
            End If
        End If
        '' //CSVファイルに書き出し
        Call subWriteCSVData()
    End Sub


    '' <summary>
    '' 会社コードに一致する明細の値を各テキストボックスに代入する処理
    '' </summary>
    '' <returns>True:成功 False:失敗</returns>
    '' <remarks></remarks>
    Private Function fc_Get_KaishaData() As Boolean
        ' Copies the first grid row whose code matches txt_code into the form's text boxes and
        ' returns True; when no row matches, it returns False and leaves the boxes as they were.
        Dim Kaisya_code_serch As Integer
        Dim Kaisya_CD As Integer
        Dim i As Integer
        Dim str_work As String
        ' The code text goes through CDec and then CInt, so "12.6" searches for 13; each cell is
        ' converted with CInt as well, which throws on a non-numeric code.
        Kaisya_code_serch = CInt(CDec(Me.txt_code.Text))
        '' //レコードの数だけ回す

        For i = 0 To Me.dgv_Data.RowCount - 1
            Kaisya_CD = CInt(Me.dgv_Data.Rows(i).Cells(0).Value)
            If Kaisya_code_serch = Kaisya_CD Then
                Me.txt_No.Text = CStr(Me.dgv_Data.Rows(i).Cells(1).Value)
                Me.Txt_yubin.Text = CStr(Me.dgv_Data.Rows(i).Cells(5).Value)
                Me.txt_address1.Text = CStr(Me.dgv_Data.Rows(i).Cells(6).Value)
                Me.txtAdress_2.Text = CStr(Me.dgv_Data.Rows(i).Cells(7).Value)
                Me.txt_name.Text = CStr(Me.dgv_Data.Rows(i).Cells(2).Value)
                Me.txt_abbrev.Text = CStr(Me.dgv_Data.Rows(i).Cells(3).Value)
                Me.txt_leader.Text = CStr(Me.dgv_Data.Rows(i).Cells(8).Value)
                Me.txt_phone.Text = CStr(Me.dgv_Data.Rows(i).Cells(4).Value)
                Me.txt_bank.Text = CStr(Me.dgv_Data.Rows(i).Cells(9).Value)
                Me.txt_siten.Text = CStr(Me.dgv_Data.Rows(i).Cells(10).Value)
                Me.txt_kouzaNo.Text = CStr(Me.dgv_Data.Rows(i).Cells(12).Value)
                Me.txt_kouzaMeigi.Text = CStr(Me.dgv_Data.Rows(i).Cells(13).Value)

                ' Only the exact text "普通" selects the ordinary account option; any other value,
                ' including empty, selects the other option.
                If Me.dgv_Data.Rows(i).Cells(11).Value = "普通" Then
                    Me.opt_Normal.Checked = True
                Else
                    Me.opt_touza.Checked = True
                End If
                Me.txtKouseiKyuyo.Text = CStr(Me.dgv_Data.Item(14, i).Value())
                ' The grid holds rates multiplied by 1000, and the box shows them with three
                ' decimals, e.g. "125" becomes "125.000"; Convert.ToDecimal throws on an empty or
                ' non-numeric cell.
                Me.txtKouseiKyuyo.Text = String.Format("{0:##0.000}", Convert.ToDecimal(Me.txtKouseiKyuyo.Text))

                Me.txtKouseiSyouyo.Text = CStr(Me.dgv_Data.Item(15, i).Value())
                Me.txtKouseiSyouyo.Text = String.Format("{0:##0.000}", Convert.ToDecimal(Me.txtKouseiSyouyo.Text))

                Me.txtKenkoKyuyo.Text = CStr(Me.dgv_Data.Item(16, i).Value())
                Me.txtKenkoKyuyo.Text = String.Format("{0:##0.000}", Convert.ToDecimal(Me.txtKenkoKyuyo.Text))

                Me.txtKenkoSyouyo.Text = CStr(Me.dgv_Data.Item(17, i).Value())
                Me.txtKenkoSyouyo.Text = String.Format("{0:##0.000}", Convert.ToDecimal(Me.txtKenkoSyouyo.Text))

                Me.txtKaigoKyuyo.Text = CStr(Me.dgv_Data.Item(18, i).Value())
                Me.txtKaigoKyuyo.Text = String.Format("{0:##0.000}", Convert.ToDecimal(Me.txtKaigoKyuyo.Text))

                Me.txtKaigoSyouyo.Text = CStr(Me.dgv_Data.Item(19, i).Value())
                Me.txtKaigoSyouyo.Text = String.Format("{0:##0.000}", Convert.ToDecimal(Me.txtKaigoSyouyo.Text))

                Me.txtKoyou.Text = CStr(Me.dgv_Data.Item(20, i).Value())
                Me.txtKoyou.Text = String.Format("{0:##0.000}", Convert.ToDecimal(txtKoyou.Text))


                ' //給与支給その他１
                Me.txtKyuyoSikyu_1.Text = CStr(Me.dgv_Data.Rows(i).Cells(21).Value)
                ' //2
                Me.txtKyuyoSikyu_2.Text = CStr(Me.dgv_Data.Rows(i).Cells(22).Value)
                '' //3
                Me.txtKyuyoSikyu_3.Text = CStr(Me.dgv_Data.Rows(i).Cells(23).Value)
                '' //4
                Me.txtKyuyoSikyu_4.Text = CStr(Me.dgv_Data.Rows(i).Cells(24).Value)
                '' //5
                Me.txtKyuyoSikyu_5.Text = CStr(Me.dgv_Data.Rows(i).Cells(25).Value)
                '' //給与控除その他１
                Me.txtKyuyoKoujo_1.Text = CStr(Me.dgv_Data.Rows(i).Cells(26).Value)
                '' //2
                Me.txtKyuyoKoujo_2.Text = CStr(Me.dgv_Data.Rows(i).Cells(27).Value)
                '' //賞与支給その他１
                Me.txtSyouyoSikyu_1.Text = CStr(Me.dgv_Data.Rows(i).Cells(28).Value)
                '' //2
                Me.txtSyouyoSikyu_2.Text = CStr(Me.dgv_Data.Rows(i).Cells(29).Value)
                '' //3
                Me.txtSyouyoSikyu_3.Text = CStr(Me.dgv_Data.Rows(i).Cells(30).Value)
                '' //4
                Me.txtSyouyoSikyu_4.Text = CStr(Me.dgv_Data.Rows(i).Cells(31).Value)
                '' //5
                Me.txtSyouyoSikyu_5.Text = CStr(Me.dgv_Data.Rows(i).Cells(32).Value)
                '' //賞与控除その他１
                Me.txtSyouyoKoujo_1.Text = CStr(Me.dgv_Data.Rows(i).Cells(33).Value)
                '' //2
                Me.txtSyouyoKoujo_2.Text = CStr(Me.dgv_Data.Rows(i).Cells(34).Value)
                '' //3
                Me.txtSyouyoKoujo_3.Text = CStr(Me.dgv_Data.Rows(i).Cells(35).Value)
                '' //処理年月
                str_work = CStr(Me.dgv_Data.Rows(i).Cells(36).Value)
                ' The month cell must be at least seven characters in "YYYY/MM" form; characters 0
                ' to 3 are the year and characters 5 and 6 the month, skipping the slash at index
                ' 4.
                Me.txtSyoriYYYY.Text = str_work.Substring(0, 4)
                Me.txtSyoriMM.Text = str_work.Substring(5, 2)
                '' //パスワード
                Me.txtPassward.Text = CStr(Me.dgv_Data.Rows(i).Cells(38).Value)

                ' Returns on the first match, so when codes repeat, the row that sorts first wins.
                Return True
            End If

        Next
        Return False

    End Function

End Class
