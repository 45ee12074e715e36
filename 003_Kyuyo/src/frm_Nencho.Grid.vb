' Manages a seven-row input grid that shows a window onto up to fifty employee records held in
' m_strData, with visible row r showing record hsb_input.Value + r. Records are loaded in two
' passes, subExistDataSet and then subNotExistDataAdd. The scroll range is set from the record
' count, and each row is enabled or disabled from its record and from the exclusion flags in
' m_blnDeleteFlg. Pressing Enter moves focus through the editable controls, writes each edited tax
' value back into column 2 of the buffer and sets m_blnChanged when that value differs. The flags
' must be reset before rows are masked, because masking reads them, so subSwitchGridMask calls
' subInitDeleteFlg first.
Imports Library

Partial Public Class frm_Nencho
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' テキスト：年税額
    ''' </summary>
    Private m_NenZeigakuGrid As Object()

    ''' <summary>
    ''' チェックボックス：対象外
    ''' </summary>
    Private m_ChkDeleteGrid As Object()

    ''' <summary>
    ''' ラベル：円
    ''' </summary>
    Private m_SashihikiGrid As Object()

    ''' <summary>
    ''' 個人テキスト（表形式）
    ''' </summary>
    Private m_DataGrid As Object(,)

    ''' <summary>
    ''' テキスト：社員名称
    ''' </summary>
    Private m_NameGrid As Object()

    ''' <summary>
    ''' ボタン：個人
    ''' </summary>
    Private m_CmdKojinGrid As Object()

    ''' <summary>
    ''' 「対象外」チェックボックス選択時、メソッドに処理させるためのイベントハンドラ
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub eveChk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim p_strControl As String = CType(sender, System.Windows.Forms.Control).Name '制御名束縛変数
        Dim p_intChkCntPoint As Integer = 0 'チェックボックスカウント格納変数

        ' The sender's name identifies which visible row, 0 to 6, was toggled, and the flag is
        ' then stored for that row's absolute record position.
        Select Case p_strControl

            ' chk_Delete01 maps to row 0, which is already the initial value, so its case is
            ' empty; an unmatched name also leaves row 0.
            Case chk_Delete01.Name

            Case chk_Delete02.Name
                p_intChkCntPoint = 1
            Case chk_Delete03.Name
                p_intChkCntPoint = 2
            Case chk_Delete04.Name
                p_intChkCntPoint = 3
            Case chk_Delete05.Name
                p_intChkCntPoint = 4
            Case chk_Delete06.Name
                p_intChkCntPoint = 5
            Case chk_Delete07.Name
                p_intChkCntPoint = 6

        End Select

        '*対象外フラグの状態を格納*
        m_blnDeleteFlg(hsb_input.Value + p_intChkCntPoint) = CBool(m_ChkDeleteGrid(p_intChkCntPoint).Checked)

        'データマスク
        subDataMask(p_intChkCntPoint)

    End Sub

    ''' <summary>
    ''' キー押下動作メソッド
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub eveTxtKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

        Select Case e.KeyCode

            Case System.Windows.Forms.Keys.Enter

                Call subNextFocus(sender)
                ' Suppressing the key press after moving focus stops the Enter from also being
                ' handled as ordinary input by the text box.
                e.SuppressKeyPress = True

            Case System.Windows.Forms.Keys.Escape

                '***ESCキーを無効化（エラーの原因）***
                e.SuppressKeyPress = True

        End Select

    End Sub

    ''' <summary>
    ''' 次フォーカス移動メソッド
    ''' </summary>
    ''' <param name="sender"></param>
    Private Sub subNextFocus(ByRef sender As Object)

        ' Navigation runs only in INPUT status; in other statuses Enter is simply swallowed.
        If m_inputStatus = INPUT_STATUS.INPUT Then

            Dim p_strClickFlg As String = CType(sender, System.Windows.Forms.Control).Name '制御名クリック束縛変数
            Dim p_intEmp_Cnt As Integer '社員数カウント変数
            Dim p_intBufCnt As Integer '入力項目名比較カウント変数
            Dim p_intEmp_Cnt_Max As Integer = UBound(m_ControlArray_Focus, 2) '入力項目の最大数格納

            p_intEmp_Cnt = 0

            ' Scans every visible row and every focus column for a control whose Name equals the
            ' sender's, and the scan is not stopped after a match.
            Do While p_intEmp_Cnt <= 6

                For p_intBufCnt = 0 To p_intEmp_Cnt_Max

                    If p_strClickFlg = m_ControlArray_Focus(p_intEmp_Cnt, p_intBufCnt).Name Then

                        subSetFocus(p_intEmp_Cnt, p_intBufCnt)

                    End If

                Next p_intBufCnt

                p_intEmp_Cnt += 1

            Loop

        End If

    End Sub

    ''' <summary>
    ''' テキスト選択メソッド
    ''' </summary>
    ''' <param name="p_intEmp_Cnt"></param>
    ''' <param name="p_intCol"></param>
    Private Sub subSetFocus(ByVal p_intEmp_Cnt As Integer, ByVal p_intCol As Integer)

        Dim p_intEmp_Cnt_Max As Integer = UBound(m_ControlArray_Focus, 2)

        ' Walks right from the sender's column. Reaching the last column while its control is
        ' enabled commits the value of the starting column and moves focus to the next employee
        ' row; otherwise the first later column that is enabled and not read-only gets focus with
        ' its text selected. For example, with a single focus column, Enter on an enabled cell
        ' always commits and moves down.
        For p_intBufCnt As Integer = p_intCol To p_intEmp_Cnt_Max

            If p_intBufCnt = p_intEmp_Cnt_Max And _
                m_ControlArray_Focus(p_intEmp_Cnt, p_intEmp_Cnt_Max).Enabled Then

                '*取り込まれたデータと比較するメソッドを実行
                Call subBufCompare(m_ControlArray_Focus(p_intEmp_Cnt, p_intCol))

                '*次の社員のテキストへフォーカス動作を行うメソッドを実行
                Call subSetFocus_NextEmployee(p_intEmp_Cnt)

                Exit For

            Else

                If m_ControlArray_Focus(p_intEmp_Cnt, p_intBufCnt + 1).Enabled And _
                    Not m_ControlArray_Focus(p_intEmp_Cnt, p_intBufCnt + 1).ReadOnly Then

                    m_ControlArray_Focus(p_intEmp_Cnt, p_intBufCnt + 1).Focus()
                    m_ControlArray_Focus(p_intEmp_Cnt, p_intBufCnt + 1).SelectAll()

                    Exit For

                End If

            End If

        Next p_intBufCnt

    End Sub

    ''' <summary>
    ''' 次の社員のテキストへフォーカスを移すメソッド
    ''' </summary>
    ''' <param name="p_intEmp_Cnt"></param>
    Private Sub subSetFocus_NextEmployee(ByVal p_intEmp_Cnt As Integer)

        ' Rows 0 to 5 move down inside the visible window; row 6 is the bottom of the window, so
        ' moving on from it needs the scroll bar.
        If p_intEmp_Cnt <> 6 Then

            If m_NenZeigakuGrid(p_intEmp_Cnt + 1).Enabled Then

                m_NenZeigakuGrid(p_intEmp_Cnt + 1).Focus()
                m_NenZeigakuGrid(p_intEmp_Cnt + 1).SelectAll()

            Else

                Call cmd_Save.Focus()

            End If

            ' Maximum is the record count + 2, so excluded rows are skipped only while Value is
            ' below count - 8; with 10 records, Maximum is 12 and the skipping happens only at
            ' Value 0 or 1.
            If hsb_input.Value >= hsb_input.Maximum - 10 Then
                Exit Sub
            End If

            '*次の社員が対象外なら飛ばすループ処理*
            If m_blnDeleteFlg(p_intEmp_Cnt + 1 + hsb_input.Value) Then
                ' The recursion moves on by one row for each excluded record, and a chain that
                ' reaches row 6 falls into the scrolling branch.
                Call subSetFocus_NextEmployee(p_intEmp_Cnt + 1)
            End If

        Else

            'フォーカスがスクロールバーの上にある時は保存ボタンへ移して抜ける
            If hsb_input.Value >= hsb_input.Maximum - 9 Then
                ' With Maximum = count + 2, Value >= count - 7 means row 6 already shows the last
                ' record; with 10 records, Value 3 puts record 9 in row 6, so focus goes to Save.
                cmd_Save.Focus()
                Exit Sub
            End If

            'スクロールバーを動かしてデータを表示する
            If Not m_blnDeleteFlg(p_intEmp_Cnt + hsb_input.Value) Then
                ' Advances the window by one record only when the record now in row 6 is not
                ' excluded.
                hsb_input.Value += 1
            End If

            Dim p_intCnt As Integer
            ' Finds the first offset whose record in row 6 is not excluded; if none is found the
            ' loop variable ends one past Maximum - 10, which the following check tests before it
            ' is assigned.
            For p_intCnt = hsb_input.Value To hsb_input.Maximum - 10
                If Not m_blnDeleteFlg(p_intEmp_Cnt + p_intCnt) Then
                    Exit For
                End If
            Next

            If Not m_blnDeleteFlg(p_intEmp_Cnt + p_intCnt) Then
                hsb_input.Value = p_intCnt
            End If

            '*サブルーチンを呼び出す
            Call subShowCSVData()

            ' After the window moves, row 6 holds the new record, and its tax box gets focus if
            ' enabled, otherwise Save does.
            If m_NenZeigakuGrid(p_intEmp_Cnt).Enabled Then

                m_NenZeigakuGrid(p_intEmp_Cnt).Focus()
                m_NenZeigakuGrid(p_intEmp_Cnt).SelectAll()
                Exit Sub

            Else
                cmd_Save.Focus()
            End If

        End If

    End Sub

    ''' <summary>
    ''' 表外フラグの初期化メソッド
    ''' </summary>
    Private Sub subInitDeleteFlg()

        Dim p_intEmpCnt As Integer

        'チェックボックスを初期化する
        For p_intEmpCnt = 0 To 6
            ' Seven check boxes cover the visible rows while fifty flags cover every record slot,
            ' so both loops are needed to reset exclusion.
            m_ChkDeleteGrid(p_intEmpCnt).Checked = False
        Next


        'フラグの初期化
        For p_intEmpCnt = 0 To 49
            m_blnDeleteFlg(p_intEmpCnt) = False
        Next p_intEmpCnt

    End Sub

    ''' <summary>
    ''' 画面表示内容の初期化メソッド
    ''' </summary>
    Private Sub subScreenClear()

        Dim p_intEmpCnt As Integer
        Dim p_intColCnt As Integer

        ' Clears only the displayed texts of all seven rows; the buffer m_strData is left
        ' unchanged.
        For p_intEmpCnt = 0 To 6

            For p_intColCnt = 0 To 3

                m_DataGrid(p_intEmpCnt, p_intColCnt).Text = ""

            Next

            m_NameGrid(p_intEmpCnt).Text = ""
            m_NenZeigakuGrid(p_intEmpCnt).Text = ""
            m_SashihikiGrid(p_intEmpCnt).Text = ""

        Next p_intEmpCnt

    End Sub

    ''' <summary>
    ''' データマスク
    ''' </summary>
    ''' <param name="p_intEmp_Cnt"></param>
    Private Sub subDataMask(ByVal p_intEmp_Cnt As Integer)

        ' Despite its name, True here means the row's controls are enabled for input.
        Dim p_blnDeleteFlg As Boolean 'マスク動作用論理形変数
        Dim p_clrShowBackColor As Color '背景色用色形変数
        Dim p_intDtCnt As Integer 'データカウント変数

        ' A record exists at this position when its column 1, filled from the employee row's first
        ' item, is non-empty.
        If Not String.IsNullOrEmpty(m_strData(hsb_input.Value + p_intEmp_Cnt, 1)) Then
            '*外されたデータは編集不可
            m_ChkDeleteGrid(p_intEmp_Cnt).Enabled = True
            m_CmdKojinGrid(p_intEmp_Cnt).Enabled = True
            ' For an excluded record both locals keep their defaults, False and Color.Empty, so
            ' its texts are disabled while the check box and button stay enabled and the exclusion
            ' can be undone.
            If Not m_blnDeleteFlg(hsb_input.Value + p_intEmp_Cnt) Then
                p_blnDeleteFlg = True
                p_clrShowBackColor = SystemColors.Window
            End If
        Else
            ' Positions past the last record get every control disabled and the Control
            ' background.
            m_ChkDeleteGrid(p_intEmp_Cnt).Enabled = False
            m_CmdKojinGrid(p_intEmp_Cnt).Enabled = False
            p_blnDeleteFlg = False
            p_clrShowBackColor = SystemColors.Control
        End If

        With Me

            ' The name, the 円 label, the tax box and all four data columns share one enable state.
            m_NameGrid(p_intEmp_Cnt).Enabled = p_blnDeleteFlg
            m_SashihikiGrid(p_intEmp_Cnt).Enabled = p_blnDeleteFlg
            m_NenZeigakuGrid(p_intEmp_Cnt).Enabled = p_blnDeleteFlg
            m_NenZeigakuGrid(p_intEmp_Cnt).BackColor = p_clrShowBackColor

            For p_intDtCnt = 0 To 3

                m_DataGrid(p_intEmp_Cnt, p_intDtCnt).Enabled = p_blnDeleteFlg

            Next

        End With

    End Sub

    ''' <summary>
    ''' スクロールバーの数値を確認して動作を行うメソッド
    ''' </summary>
    Private Sub subMaskScrBar()

        '*スクロールバーが一行表示を移動するかしないかを確認*!
        If fncGetDataCount() <= 7 Then
            ' Seven or fewer records fit in the visible rows, so scrolling is disabled and the
            ' window is reset to the top.
            hsb_input.Enabled = False
            hsb_input.Value = 0
        Else
            hsb_input.Enabled = True
        End If
        ' Maximum is set to count + 2 in both cases; the focus logic subtracts 9 and 10 from it to
        ' find the last scroll positions.
        hsb_input.Maximum = fncGetDataCount() + 2

    End Sub

    ''' <summary>
    ''' グリッド表示切替用メソッド
    ''' </summary>
    Private Sub subSwitchGridMask()

        Dim p_intEmpCnt As Integer
        Dim p_intColCnt As Integer

        '*削除選択フラグを初期化*!
        Call subInitDeleteFlg()

        '****************
        '*入力可能に設定*
        '****************
        Select Case m_inputStatus

            ' Only INPUT status prepares the grid; in any other status only the flags and check
            ' boxes are reset.
            Case INPUT_STATUS.INPUT

                '保存ボタンの使用可否
                If fncGetDataCount() = 0 Then
                    ' With no records Save is disabled; otherwise the first row's tax box becomes
                    ' the active control.
                    cmd_Save.Enabled = False
                Else
                    cmd_Save.Enabled = True
                    ActiveControl = txt_NenZeigaku_01
                End If

                'グリッドの初期処理
                For p_intEmpCnt = 0 To 6

                    'チェックボックス・個人ボタン
                    m_ChkDeleteGrid(p_intEmpCnt).Enabled = True
                    m_CmdKojinGrid(p_intEmpCnt).Enabled = True

                    'テキスト
                    For p_intColCnt = 0 To 3

                        ' Data columns stay reachable by Tab but read-only, and since subSetFocus
                        ' only focuses controls that are not read-only, Enter navigation passes
                        ' over them.
                        m_DataGrid(p_intEmpCnt, p_intColCnt).TabStop = True
                        m_DataGrid(p_intEmpCnt, p_intColCnt).ReadOnly = True

                    Next p_intColCnt

                    'ラベル
                    m_NameGrid(p_intEmpCnt).Enabled = True
                    ' Every row is enabled first, and subDataMask then narrows each one from the
                    ' buffer and the flags.
                    m_NenZeigakuGrid(p_intEmpCnt).Enabled = True
                    m_SashihikiGrid(p_intEmpCnt).Enabled = True

                    'データマスク
                    Call subDataMask(p_intEmpCnt)

                Next p_intEmpCnt

        End Select

    End Sub

    ''' <summary>
    ''' テキスト矮小化メソッドで呼び出し、比較するためのメソッド（データがシフトする為）
    ''' </summary>
    ''' <param name="sender"></param>
    Private Sub subBufCompare(ByVal sender As Object)

        Dim p_intBufCnt As Integer = 0 'バッファカウント変数
        Dim p_strBuf As String 'バッファ変数
        Dim p_strCellBuf As String '取り込まれたデータと比較する為のバッファ

        ' Name and Text are read late-bound on the Object parameter, and an unmatched name leaves
        ' the row at 0.
        Select Case sender.Name

            Case txt_NenZeigaku_01.Name

            Case txt_NenZeigaku_02.Name

                p_intBufCnt = 1

            Case txt_NenZeigaku_03.Name

                p_intBufCnt = 2

            Case txt_NenZeigaku_04.Name

                p_intBufCnt = 3

            Case txt_NenZeigaku_05.Name

                p_intBufCnt = 4

            Case txt_NenZeigaku_06.Name

                p_intBufCnt = 5

            Case txt_NenZeigaku_07.Name

                p_intBufCnt = 6

        End Select

        p_strCellBuf = sender.Text
        p_strBuf = m_strData(hsb_input.Value + p_intBufCnt, 2)
        ' A non-empty cell is passed through ToDecimal, and that string form is what is compared
        ' and stored; an empty cell stays empty.
        If sender.Text <> String.Empty Then p_strCellBuf = CommonLibrary.ToDecimal(sender.Text).ToString

        ' A stored "0" counts as empty, so a blank cell against a zero value is not a change: both
        ' sides become empty and m_blnChanged is left as it is.
        If p_strBuf = "0" Then p_strBuf = String.Empty

        If p_strCellBuf <> p_strBuf Then

            m_blnChanged = True

        End If

        ' The normalised cell text is written back whether it changed or not, and subDataShow then
        ' redraws that row.
        m_strData(hsb_input.Value + p_intBufCnt, 2) = p_strCellBuf.ToString

        '*スクロールバー変化時にグリッドへ表示する*!
        Call subDataShow(p_intBufCnt)

    End Sub

    ''' <summary>
    ''' バッファを初期化するメソッド
    ''' </summary>
    Private Sub subBufClear()

        Dim p_intEmpCnt As Integer
        Dim p_intColCnt As Integer

        ' Every cell of each record is emptied, and subSetNumericZero then rewrites that record's
        ' numeric columns with ToDecimal's result.
        For p_intEmpCnt = 0 To m_strData.GetUpperBound(0)
            For p_intColCnt = 0 To m_strData.GetUpperBound(1)
                m_strData(p_intEmpCnt, p_intColCnt) = String.Empty
            Next
            Call subSetNumericZero(p_intEmpCnt)
        Next

    End Sub

    ''' <summary>
    ''' データベースに書き込む動作を行う直前にたまたま0が入力されていれば、バッファから
    ''' 削除するメソッド
    ''' </summary>
    Private Sub subKillNumericZero()

        Dim p_intEmpCnt As Integer

        ' Columns 2, 5, 6, 7 and 9 go through ToDecimal and are blanked when they read "0"; unlike
        ' subSetNumericZero, column 8 is not touched here.
        For p_intEmpCnt = 0 To 49


            m_strData(p_intEmpCnt, 2) = CommonLibrary.ToDecimal(m_strData(p_intEmpCnt, 2))
            If m_strData(p_intEmpCnt, 2) = "0" Then
                m_strData(p_intEmpCnt, 2) = ""
            End If
            m_strData(p_intEmpCnt, 5) = CommonLibrary.ToDecimal(m_strData(p_intEmpCnt, 5))
            If m_strData(p_intEmpCnt, 5) = "0" Then
                m_strData(p_intEmpCnt, 5) = ""
            End If
            m_strData(p_intEmpCnt, 6) = CommonLibrary.ToDecimal(m_strData(p_intEmpCnt, 6))
            If m_strData(p_intEmpCnt, 6) = "0" Then
                m_strData(p_intEmpCnt, 6) = ""
            End If
            m_strData(p_intEmpCnt, 7) = CommonLibrary.ToDecimal(m_strData(p_intEmpCnt, 7))
            If m_strData(p_intEmpCnt, 7) = "0" Then
                m_strData(p_intEmpCnt, 7) = ""
            End If
            m_strData(p_intEmpCnt, 9) = CommonLibrary.ToDecimal(m_strData(p_intEmpCnt, 9))
            If m_strData(p_intEmpCnt, 9) = "0" Then
                m_strData(p_intEmpCnt, 9) = ""
            End If

        Next

    End Sub
    ''' <summary>
    ''' 数値項目を数値形式に変換するメソッド
    ''' </summary>
    ''' <param name="p_intEmpCnt"></param>
    Private Sub subSetNumericZero(ByVal p_intEmpCnt As Integer)

        ' The Decimal results are stored back as strings through implicit conversion, replacing
        ' columns 2 and 5 to 9 of one record.
        m_strData(p_intEmpCnt, 2) = CommonLibrary.ToDecimal(m_strData(p_intEmpCnt, 2))
        m_strData(p_intEmpCnt, 5) = CommonLibrary.ToDecimal(m_strData(p_intEmpCnt, 5))
        m_strData(p_intEmpCnt, 6) = CommonLibrary.ToDecimal(m_strData(p_intEmpCnt, 6))
        m_strData(p_intEmpCnt, 7) = CommonLibrary.ToDecimal(m_strData(p_intEmpCnt, 7))
        m_strData(p_intEmpCnt, 8) = CommonLibrary.ToDecimal(m_strData(p_intEmpCnt, 8))
        m_strData(p_intEmpCnt, 9) = CommonLibrary.ToDecimal(m_strData(p_intEmpCnt, 9))

    End Sub

    ''' <summary>
    ''' データカウントを取得するファンクション
    ''' </summary>
    ''' <returns>データカウント数</returns>
    Private Function fncGetDataCount() As Integer

        Dim p_intDataCnt As Integer = 0 'データカウント変数
        Dim p_intIndexCnt As Integer 'インデックスカウント

        '*データカウント*!
        For p_intIndexCnt = 0 To 49

            ' Counts every one of the fifty slots whose column 1 is non-empty, whether or not the
            ' slots are contiguous.
            If Not String.IsNullOrEmpty(m_strData(p_intIndexCnt, 1)) Then
                p_intDataCnt += 1
            End If

        Next

        '*戻り値にデータカウントをセットする*!
        Return p_intDataCnt

    End Function

    ''' <summary>
    ''' 対象外チェックボックスに何件チェックがあるのか取得するための関数
    ''' </summary>
    ''' <returns></returns>
    Private Function fncGetDeleteCnt() As Integer

        Dim p_intDataCnt As Integer = 0 '対象外数での表示件数
        Dim p_intBufCnt As Integer

        ' Counts set flags across the whole array, including positions beyond the loaded records.
        For p_intBufCnt = 0 To m_blnDeleteFlg.GetUpperBound(0)
            If m_blnDeleteFlg(p_intBufCnt) Then
                p_intDataCnt += 1
            End If
        Next

        Return p_intDataCnt

    End Function

    ''' <summary>
    ''' データセットを起動させる
    ''' </summary>
    Private Sub subDataSet()

        '*データがある時*!
        subExistDataSet()

    End Sub

    ''' <summary>
    ''' DBデータがある時データをセットする
    ''' 【年末調整・保険年金プログラム】
    ''' </summary>
    Private Sub subExistDataSet()

        ' The next buffer slot to fill; it advances only when a record is stored, independently of
        ' intEmpCnt.
        Dim p_intBufEmp As Integer = 0
        Dim p_drBuf() As DataRow
        Dim intEmpCnt As Integer

        Try

            ' Only the first fifty employee rows are considered.
            For intEmpCnt = 0 To m_dtEmployeeTable.Rows.Count - 1 '５０人
                If intEmpCnt > 49 Then Exit For

                With m_dtEmployeeTable.Rows(intEmpCnt)

                    If .IsNull(2) Then
                        If IsEmployeeExist(intEmpCnt) Then

                            ' VB's Or evaluates both operands, so both summing functions run for
                            ' every candidate, and each receives the buffer slot about to be
                            ' filled.
                            If fncOnSummingKyuyo(p_intBufEmp, intEmpCnt) Or _
                            fncOnSummingSyouyo(p_intBufEmp, intEmpCnt) Then

                                '年末調整市民税確認処理
                                If My.Computer.FileSystem.FileExists _
                                (m_strDataDirectory & m_strNenchoFile) Then

                                    ' The nencho table is consulted only when its file exists, and
                                    ' the first row matching the employee's code supplies column
                                    ' 2.
                                    p_drBuf = m_dtNenchoTable.Select("社員コード = '" & _
                                    m_dtEmployeeTable.Rows(intEmpCnt).Item(0) & "'")

                                    If Not p_drBuf Is Nothing And Not p_drBuf.Length = 0 Then
                                        m_strData(p_intBufEmp, 2) = p_drBuf(0).Item(1).ToString()
                                    End If

                                End If

                                '社員データを格納
                                m_strData(p_intBufEmp, 0) = m_drCompanyData(0).ToString
                                ' Columns 0 and 3 come from the company row, and columns 1, 4 and
                                ' 10 from items 0, 1 and 2 of the employee row; item 2 is null on
                                ' this path, so column 10 gets DBNull's empty string.
                                m_strData(p_intBufEmp, 3) = m_drCompanyData(2).ToString
                                m_strData(p_intBufEmp, 1) = _
                                    m_dtEmployeeTable.Rows(intEmpCnt).Item(0).ToString
                                m_strData(p_intBufEmp, 4) = _
                                    m_dtEmployeeTable.Rows(intEmpCnt).Item(1).ToString
                                m_strData(p_intBufEmp, 10) = _
                                    m_dtEmployeeTable.Rows(intEmpCnt).Item(2).ToString

                                p_intBufEmp += 1

                            End If

                        End If
                    End If

                End With

            Next

        Catch ex As Exception
            Throw
        End Try

        ' This runs only when the loop above completed; an exception there is passed on to the
        ' caller. The second pass continues from p_intBufEmp.
        Call subNotExistDataAdd(p_intBufEmp)

    End Sub

    ''' <summary>
    ''' データ未存在時のデータセットメソッド
    ''' 【年末調整市年末調整・保険年金プログラム】
    ''' </summary>
    ''' <param name="intBufIndex"></param>
    Private Sub subNotExistDataAdd(ByVal intBufIndex As Integer)

        ' Second pass over the same rows with a null item 2, now taking those for which
        ' IsEmployeeExist is false and appending them after the first pass's records, with no
        ' nencho lookup.
        Dim p_intBufEmp As Integer

        Try

            '前月処理済み比較ループ
            For p_intBufEmp = 0 To m_dtEmployeeTable.Rows.Count - 1
                ' Return ends the pass at the fiftieth employee row, the same limit as the first
                ' pass.
                If p_intBufEmp > 49 Then Return

                With m_dtEmployeeTable.Rows(p_intBufEmp)

                    'データが存在しない
                    If .IsNull(2) Then


                        If Not (IsEmployeeExist(p_intBufEmp)) Then
                            If fncOnSummingKyuyo(intBufIndex, p_intBufEmp) Or _
                            fncOnSummingSyouyo(intBufIndex, p_intBufEmp) Then


                                '社員データを格納
                                m_strData(intBufIndex, 0) = m_drCompanyData(0).ToString
                                m_strData(intBufIndex, 3) = m_drCompanyData(2).ToString
                                m_strData(intBufIndex, 1) = _
                                    m_dtEmployeeTable.Rows(p_intBufEmp).Item(0).ToString
                                m_strData(intBufIndex, 4) = _
                                    m_dtEmployeeTable.Rows(p_intBufEmp).Item(1).ToString
                                m_strData(intBufIndex, 10) = _
                                    m_dtEmployeeTable.Rows(p_intBufEmp).Item(2).ToString
                                ' Advances the shared slot index so the next accepted employee
                                ' lands directly after this one.
                                intBufIndex += 1
                            End If


                        End If

                    End If

                End With
            Next p_intBufEmp

        Catch ex As Exception
            ' Throw without an argument rethrows the exception with its original stack trace.
            Throw
        End Try

    End Sub


End Class
