' Handles the events of a form that shows seven employee rows at a time over a buffer of records,
' with the hsb_input scrollbar choosing the first record shown. Each row handler maps its sender
' to a row index from 0 to 6 and adds hsb_input.Value to reach a record slot in the shared arrays
' m_blnDeleteFlg, m_strKojinKind and m_strData, then redraws the grid. Enter moves focus through
' m_ControlArray_Focus column by column, then on to the next employee not marked for deletion, and
' scrolls when the bottom row is passed. The command buttons save and reload the file, clear the
' screen, print, open the employee dialog, and switch between input and inquiry mode. Entering
' inquiry copies the input buffers into saved arrays, and returning to input copies them back
' after the reset helpers have run.
Option Explicit On

Imports Library

Partial Public Class frm_Syouyo
    Inherits System.Windows.Forms.Form

#Region " 部品配列宣言 "

#End Region

#Region " コントロール配列 "
#End Region

#Region " コントロール "
#End Region

#Region " スクロールバー_スクロールイベント"
    ''' <summary>
    ''' スクロール時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub eve_Scroll(ByVal sender As System.Object, _
                           ByVal e As System.EventArgs _
                           )

        '   フォーカスをスクロールバーに移す
        hsb_input.Focus()


        ' 画面表示処理
        subShowCSVData()

    End Sub
#End Region

#Region " 仮払入力パート_テキストボックスイベント(GotFocus)"
    ''' <summary>
    ''' 仮払金入力欄フォーカス時処理
    ''' </summary>
    ''' <param name="sender">送信元オブジェクト</param>
    ''' <param name="e">イベント発生時の情報を持ったオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub eveSikyuLostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        '   仮払金
        Dim p_intEmp_Cnt As Integer     '   配列添字

        ' 現在の従業員インデックスを取得する
        subGetEmpColumn(sender, p_intEmp_Cnt, 0)

        ' 変更チェック
        subDataCompare(sender, VALUE_KIND.SIKYU)

        ' データの再表示
        subDataShow(p_intEmp_Cnt)

    End Sub

#End Region

#Region " 控除入力パート_テキストボックスイベント(GotFocus)"
    ''' <summary>
    ''' 控除金額入力欄フォーカス時処理
    ''' </summary>
    ''' <param name="sender">送信元オブジェクト</param>
    ''' <param name="e">イベント発生時の情報を持ったオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub eveKoujyoLostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        '   控除金額
        Dim p_intEmp_Cnt As Integer     '   配列添字

        ' 現在の従業員インデックスを取得する
        subGetEmpColumn(sender, p_intEmp_Cnt, 0)

        ' 変更チェック
        subDataCompare(sender, VALUE_KIND.KOUJYO)

        ' データの再表示
        subDataShow(p_intEmp_Cnt)

    End Sub

#End Region

#Region " タイトル欄入力 "
    ''' <summary>
    ''' Leaving the year or month box runs the same date check as Enter, but unlike Enter it does
    ''' not refresh txtWareki.
    ''' </summary>
    Private Sub eveYearMonthLostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        subCheckProcDate(sender)
    End Sub
    ''' <summary>
    ''' 年月日処理イベント
    ''' </summary>
    ''' <param name="sender">コントロール</param>
    ''' <param name="e">イベントアーギュメント</param>
    ''' <remarks></remarks>
    Private Sub eveYearMonthKeyDown(ByVal sender As System.Object, _
                          ByVal e As System.Windows.Forms.KeyEventArgs)

        '   キーごとの処理
        Select Case e.KeyCode
            ' The date check runs first, so txtWareki is built from whatever year text
            ' subCheckProcDate leaves in txt_Year.
            Case Keys.Enter         ' エンターキー押下時処理
                '   日付チェック処理
                subCheckProcDate(sender)

                ' When the year box is empty, txtWareki keeps its previous text.
                If Not (txt_Year.Text = "") Then
                    txtWareki.Text = Library.CommonLibrary.fncJpnFormat_Display(txt_Year.Text)

                End If

                ' ホストアプリケーションにキー押下イベントを渡さない
                e.SuppressKeyPress = True

            ' Escape is swallowed and does nothing else; any other key passes through unchanged.
            Case Keys.Escape        ' エスケープキー押下時処理
                ' ホストアプリケーションにキー押下イベントを渡さない
                e.SuppressKeyPress = True

        End Select
    End Sub

    ''' <summary>
    ''' タイトル欄キー押下イベント
    ''' </summary>
    ''' <param name="sender">コントロール</param>
    ''' <param name="e">イベントアーギュメント</param>
    ''' <remarks></remarks>
    Private Sub eveTitleKeyDown(ByVal sender As System.Object, _
                          ByVal e As System.Windows.Forms.KeyEventArgs)

        ' AndAlso short-circuits, so fncTitleSet runs only for txt_Date, and focus moves to the
        ' first delete checkbox only when it returns True; in any other title box Enter is
        ' swallowed and focus stays where it is.
        If e.KeyCode = Keys.Enter Then          ' エンターキー押下時処理
            '   日付欄の場合はタイトル折り返し処理後、削除チェックへ
            If sender.Name = txt_Date.Name AndAlso fncTitleSet() Then
                chk_Delete01.Focus()
            End If

            ' ホストアプリケーションにキー押下イベントを渡さない
            e.SuppressKeyPress = True

        ElseIf e.KeyCode = Keys.Escape Then     ' エスケープキー押下時処理
            ' ホストアプリケーションにキー押下イベントを渡さない
            e.SuppressKeyPress = True

        End If
    End Sub
#End Region

#Region " 入力欄キー押下イベント"
    ''' <summary>
    ''' 入力欄キー押下イベント
    ''' </summary>
    ''' <param name="sender">コントロール</param>
    ''' <param name="e">イベントアーギュメント</param>
    ''' <remarks></remarks>
    Private Sub eveMasterKeyDown(ByVal sender As System.Object, _
                          ByVal e As System.Windows.Forms.KeyEventArgs)

        '   キーごとの処理
        Select Case e.KeyCode
            ' subNextFocus returns at once outside input mode, so in inquiry mode Enter is
            ' consumed without moving focus.
            Case Keys.Enter         ' エンターキー押下時処理
                '   次のコントロールへフォーカスを移す
                subNextFocus(sender)

                ' ホストアプリケーションにキー押下イベントを渡さない
                e.SuppressKeyPress = True

            Case Keys.Escape        ' エスケープキー押下時処理
                ' ホストアプリケーションにキー押下イベントを渡さない
                e.SuppressKeyPress = True

        End Select
    End Sub
#End Region

#Region " 人別入力パート_チェックボックスイベント(Click)"
    ''' <summary>
    ''' チェックボックスイベント
    ''' </summary>
    ''' <param name="sender">チェックボックス</param>
    ''' <param name="e">イベント</param>
    ''' <remarks></remarks>
    Private Sub eveChk_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        ' Maps the clicked checkbox to its visible row and stores its Checked state in the delete
        ' flag for that record slot; for example, with hsb_input.Value at 10, a click on
        ' chk_Delete03 gives row 2 and sets m_blnDeleteFlg(12).
        Dim p_strName As String                 '   オブジェクト名格納
        Dim p_intObjectIndex As Integer = 0     '   索引

        '   オブジェクト名を格納
        p_strName = DirectCast(sender, Control).Name

        '   各コントロール名における索引を取得する
        Select Case p_strName
            ' A sender that matches none of the names leaves the index at 0, so the first visible
            ' row is used.
            Case chk_Delete01.Name
                p_intObjectIndex = 0

            Case chk_Delete02.Name
                p_intObjectIndex = 1

            Case chk_Delete03.Name
                p_intObjectIndex = 2

            Case chk_Delete04.Name
                p_intObjectIndex = 3

            Case chk_Delete05.Name
                p_intObjectIndex = 4

            Case chk_Delete06.Name
                p_intObjectIndex = 5

            Case chk_Delete07.Name
                p_intObjectIndex = 6

        End Select

        '   チェック状態を取得する
        m_blnDeleteFlg(hsb_input.Value + p_intObjectIndex) = m_ChkDeleteGrid(p_intObjectIndex).Checked

        '   データの再表示
        subDataShow(p_intObjectIndex)

    End Sub
#End Region

#Region " 人別入力パート_コンボボックスイベント(GotFocus)"
    ''' <summary>
    ''' コンボボックス選択変更イベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub eveCmBLostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Uses the same name-to-row mapping as the delete checkboxes, then stores the combo's
        ' SelectedValue in the kind slot for that record; nothing is redrawn, and
        ' eveCmD_Kojin_Click later reads this slot back through CInt.
        Dim p_strName As String                 '   オブジェクト名格納
        Dim p_intObjectIndex As Integer = 0     '   索引

        '   オブジェクト名を格納
        p_strName = DirectCast(sender, Control).Name

        '   各コントロール名における索引を取得する
        Select Case p_strName
            ' If the sender matches no name, row 0 is assumed.
            Case cmb_empKind01.Name
                p_intObjectIndex = 0

            Case cmb_empKind02.Name
                p_intObjectIndex = 1

            Case cmb_empKind03.Name
                p_intObjectIndex = 2

            Case cmb_empKind04.Name
                p_intObjectIndex = 3

            Case cmb_empKind05.Name
                p_intObjectIndex = 4

            Case cmb_empKind06.Name
                p_intObjectIndex = 5

            Case cmb_empKind07.Name
                p_intObjectIndex = 6
        End Select

        '   選択された個人種別を変数へ
        m_strKojinKind(hsb_input.Value + p_intObjectIndex) = m_CmbKojinKindGrid(p_intObjectIndex).SelectedValue

    End Sub
#End Region


#Region " テキストボックスイベント(LostFocus)"
    ''' <summary>
    '''     コントロールからのフォーカスが外された時に発生する
    ''' </summary>
    ''' <param name="sender">
    '''     [input]イベント発生元オブジェクト
    ''' </param>
    ''' <param name="e">
    '''     [input]イベント発生時の状態を持ったイベントオブジェクト
    ''' </param>
    Private Sub eveTxtLostFocus(ByVal sender As Object, ByVal e As System.EventArgs)

        ' The text is converted to an Integer and reformatted as digits with slashes; for example,
        ' 1234567 becomes "0123/45/67". m_strData(0, 1) is then set from txt_Date with its slashes
        ' and spaces removed. Empty text, non-numeric text, text that already has slashes, or a
        ' value too large for Integer makes CInt throw, and the empty Catch leaves both the text
        ' and m_strData(0, 1) unchanged.
        Try
            '   フォーカスが外れたデータの整形を行う
            sender.Text = Format(CInt(sender.Text), "0000/00/00")
            '0埋めしたので変数にセット
            m_strData(0, 1) = Library.CommonLibrary.KillSpace(txt_Date.Text.Replace("/", String.Empty))
        Catch

        End Try
    End Sub
#End Region

#Region " 共通ボタンイベント"
    ''' <summary>
    ''' Shared click handler for the save, clear, close and inquiry buttons, which it tells apart by
    ''' control name.
    ''' </summary>
    Private Sub eveCmD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim p_strName As String = DirectCast(sender, Control).Name      '   コントロール名を取得

        '   押されたコントロールによって
        '   処理を変える
        Select Case p_strName
            ' The year check, the month check and the title wrap run in that order, and each of
            ' them can stop the save before the confirmation dialog appears. fncCheckYear and
            ' fncCheckMonth_Save return True on an error. Only an OK from the dialog writes the
            ' file. The write comes before the reload from m_strDataDirectory & m_strSyouyoFile,
            ' so the redrawn screen shows the saved data, and the delete flags are reset
            ' afterwards so that no row is still marked.
            Case cmd_Save.Name      '   保存ボタンクリック
                ' 年チェック
                If (fncCheckYear()) Then
                    Exit Sub  ' エラー時処理終了
                End If

                ' 月チェック
                If (fncCheckMonth_Save()) Then
                    Exit Sub  ' エラー時処理終了
                End If

                '   タイトル折り返し処理
                If Not (fncTitleSet()) Then Exit Sub

                ' 保存確認メッセージの表示
                If Library.Message.showMessage("INF0002", Me.Text) = Windows.Forms.DialogResult.OK Then
                    '   マウスカーソルを待機状態にする
                    Cursor.Current = Cursors.WaitCursor

                    '   データの保存処理
                    subWriteCSVData()

                    '   再読み込み
                    Call fncReadCSVData(m_strDataDirectory & m_strSyouyoFile, False)

                    ' 画面内容の書き換え
                    subShowCSVData()

                    ' 削除フラグの初期化
                    subInitDeleteFlg()

                    '   マウスカーソルを元に戻す
                    Cursor.Current = Cursors.Default

                End If

            ' Cancel on the dialog aborts the clear. In input mode the year text is kept and only
            ' m_blnDateValid is dropped, while in inquiry mode the year box is emptied; the month
            ' and m_inputDate are cleared in both modes. The buffers, flags, kinds and screen are
            ' then reset before the mask switch and the redraw.
            Case cmd_Clear.Name     '    クリアボタンクリック
                '   マスタークリア
                If Library.Message.showMessage("INF0006", Me.Text) = Windows.Forms.DialogResult.Cancel Then Exit Sub
                If Me.m_inputStatus = INPUT_STATUS.INPUT Then
                    '   入力中の時
                    Me.m_blnDateValid = False
                Else
                    '   照会中の時
                    Me.txt_Year.Text = ""
                End If
                m_inputDate = ""
                Me.txt_Month.Text = ""

                ' バッファクリア
                Call subBufClear()
                ' フラグ初期化
                subInitDeleteFlg()
                ' 個人種別の初期化
                subInitKojinCombo()
                ' 画面クリア
                Call subScreenClear()
                ' グリッドのマスク切り替え
                Call subSwitchGridMask()
                ' 画面表示処理
                Call subShowCSVData()

            ' Closes only this form; nothing is saved first.
            Case cmd_close.Name     '   閉じるボタンクリック
                Me.Close()          '   入力画面を閉じる

            ' Toggles between input and inquiry. Going to inquiry, the delete flags and m_strData
            ' are copied into m_blnSavedDeleteFlg and m_strSavedData before the clears, so the
            ' unsaved input outlives the inquiry. Array.Copy walks the two-dimensional m_strData
            ' in row-major order for its full element count, so the saved array must be at least
            ' as large. Coming back, the clears run first and the saved copies are then written
            ' back, so the reset helpers cannot wipe the restored data.
            Case cmd_inq.Name       '   照会ボタンクリック
                If Me.m_inputStatus = INPUT_STATUS.INPUT Then
                    ' 入力時
                    '// 入力中の画面情報を保存する
                    '   削除フラグのコピー
                    Array.Copy(m_blnDeleteFlg, m_blnSavedDeleteFlg, m_blnDeleteFlg.Length)
                    '   データのコピー
                    Array.Copy(m_strData, m_strSavedData, m_strData.Length)

                    ' txtWareki is blanked here, and at the end of this handler it is rebuilt from
                    ' txt_Year, which is empty by then in this branch.
                    Me.txtWareki.Text = ""

                    ' 画面クリア
                    subScreenClear()
                    ' バッファクリア
                    Call subBufClear()
                    ' フラグ初期化
                    subInitDeleteFlg()
                    ' 個人種別の初期化
                    subInitKojinCombo()
                    '   テキストボックスの初期化
                    txt_Year.Text = String.Empty
                    txt_Month.Text = String.Empty

                    ' The status must change before subSwitchGridMask runs below, because the mask
                    ' follows the new mode.
                    Me.m_inputStatus = INPUT_STATUS.INQUIRY     '   ステータスを照会にする
                    cmd_inq.Text = "入力"                       '   照会ボタンテキスト変更（入力に）
                ElseIf Me.m_inputStatus = INPUT_STATUS.INQUIRY Then
                    ' 画面クリア
                    subScreenClear()
                    ' バッファクリア
                    Call subBufClear()
                    ' フラグ初期化
                    subInitDeleteFlg()
                    ' 個人種別の初期化
                    subInitKojinCombo()

                    '// 保存した画面情報を復元する
                    '   データのコピー
                    Array.Copy(m_strSavedData, m_strData, m_strData.Length)

                    '   削除フラグのコピー
                    Array.Copy(m_blnSavedDeleteFlg, m_blnDeleteFlg, m_blnDeleteFlg.Length)
                    '   日付の復元
                    Try
                        ' Row 0, column 44 holds year and month: characters 0–3 are the year, 4–5
                        ' the month. A shorter value or Nothing throws, and all three date boxes
                        ' are blanked and the month is free again. The restored month's file
                        ' and period are set as the month entry sets them.
                        txt_Year.Text = m_strData(0, CSV_SYOUYO.SYORI_DATE).Substring(0, 4)
                        txt_Month.Text = m_strData(0, CSV_SYOUYO.SYORI_DATE).Substring(4, 2)
                        m_strSyouyoFile = Library.CommonLibrary.GetCSVFileName(CSV_KIND.SYOUYO, CInt(Me.txt_Year.Text), CInt(Me.txt_Month.Text))
                        m_inputDate = txt_Year.Text & txt_Month.Text
                        m_blnDateValid = True

                    Catch ex As Exception
                        txt_Year.Text = String.Empty
                        txt_Month.Text = String.Empty
                        txtWareki.Text = String.Empty
                        m_inputDate = ""
                        m_blnDateValid = False
                    End Try

                    '// 画面情報を入力前の状態にして終了
                    Me.m_inputStatus = INPUT_STATUS.INPUT       '   ステータスを入力中にする
                    ' The button caption is set back so that the next click enters inquiry again.
                    cmd_inq.Text = "照会"                       '   照会ボタンテキスト変更（照会に）
                End If

                ' 画面表示処理
                Call subShowCSVData()
                ' グリッドのマスク切り替え
                Call subSwitchGridMask()
                ' This runs after either branch. It redraws the grid, switches the mask to the new
                ' mode and rebuilds the era display from txt_Year, which holds the restored year
                ' on return to input and is empty on entering inquiry.
                txtWareki.Text = Library.CommonLibrary.fncJpnFormat_Display(txt_Year.Text)

        End Select

    End Sub
#End Region

#Region "  印刷ボタンイベント"

    ''' <summary>
    ''' fncTitleSet must succeed before any report runs; the wait cursor stays on while the chosen
    ''' print routine runs, and a sender matching no button prints nothing.
    ''' </summary>
    Private Sub eveCmD_Print_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim p_strName As String = DirectCast(sender, Control).Name      '   コントロール名を取得

        '   タイトル折り返し処理
        If Not (fncTitleSet()) Then Exit Sub

        '   マウスカーソルを待機状態にする
        Cursor.Current = Cursors.WaitCursor

        '   押されたコントロールによって処理を変える
        Select Case p_strName
            Case cmd_Daicho.Name            '   賞与台帳ボタン
                subPrintSyouyoDaicho()

            Case cmd_Furikomi.Name          ' 賞与集計表(振込分)
                subPrintFurikomiIchiran()

            Case cmd_Meisai.Name            ' 賞与明細表(確認表)
                subPrintSyouyoMeisai()

        End Select

        '   マウスカーソルを元に戻す
        Cursor.Current = Cursors.Default

    End Sub

#End Region

#Region " 個人選択ボタンイベント"
    ''' <summary>
    ''' Maps the button to its visible row; for example, with hsb_input.Value at 5, cmd_Kojin07
    ''' gives slot 11. The employee dialog is filled from that slot's kind and from column 2 of
    ''' m_strData, and it opens modally. Once it closes, the file is reloaded with True and the grid
    ''' is redrawn, so any changes made in the dialog appear.
    ''' </summary>
    Private Sub eveCmD_Kojin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim p_strName As String = DirectCast(sender, Control).Name      '   コントロール名を取得

        Dim p_intObjectIndex As Integer = 0

        '   押されたコントロールによって
        '   処理を変える
        Select Case p_strName
            Case cmd_Kojin01.Name
                p_intObjectIndex = 0

            Case cmd_Kojin02.Name
                p_intObjectIndex = 1

            Case cmd_Kojin03.Name
                p_intObjectIndex = 2

            Case cmd_Kojin04.Name
                p_intObjectIndex = 3

            Case cmd_Kojin05.Name
                p_intObjectIndex = 4

            Case cmd_Kojin06.Name
                p_intObjectIndex = 5

            Case cmd_Kojin07.Name
                p_intObjectIndex = 6

        End Select

        ' These assignments must come before ShowDialog so that the dialog opens with this row's
        ' caller, group and data. CInt throws if the stored kind is not numeric.
        frm_Employee.calledForm = frm_Employee.CALLED_FORM.FRM_SYOUYO                      '   呼び出し元画面に賞与を設定
        frm_Employee.showGroup = CInt(m_strKojinKind(hsb_input.Value + p_intObjectIndex))   '   個人種別を渡す
        frm_Employee.f_subShowData(m_strData(hsb_input.Value + p_intObjectIndex, 2))        '   個人データを設定
        '   初期値の設定
        frm_Employee.ShowDialog()                                                           '   従業員画面の表示
        ' 再読み込み
        Call fncReadCSVData(m_strDataDirectory & m_strSyouyoFile, True)
        '   データの再表示 
        subShowCSVData()
    End Sub
#End Region

#Region " フォーカス移動処理"
    ''' <summary>
    ''' 次のコントロールへフォーカスを移す
    ''' </summary>
    ''' <param name="sender">コントロール</param>
    ''' <remarks></remarks>
    Private Sub subNextFocus(ByRef sender As Object)

        '   入力中以外は処理しない
        If m_inputStatus <> INPUT_STATUS.INPUT Then Exit Sub

        ' Scans every cell of the seven rows in m_ControlArray_Focus for the sender's name. The
        ' loops keep going after a match, so a name found in more than one cell calls subSetFocus
        ' for each match.
        Dim p_strName As String = DirectCast(sender, Control).Name      '   コントロール名を取得
        Dim p_intCol As Integer                                         '   列索引
        Dim p_intEmp_Cnt As Integer                                     '   従業員索引
        ' The second dimension of m_ControlArray_Focus holds the columns, so UBound(..., 2) gives
        ' the index of the last column.
        Dim p_intColMax As Integer = UBound(m_ControlArray_Focus, 2)    '   列の最大索引

        '   フォーカスのあるコントロールを探す
        For p_intEmp_Cnt = 0 To 6
            For p_intCol = 0 To p_intColMax
                If p_strName = m_ControlArray_Focus(p_intEmp_Cnt, p_intCol).Name Then
                    subSetFocus(p_intEmp_Cnt, p_intCol)
                End If
            Next
        Next

    End Sub

    ''' <summary>
    ''' 同じ従業員の次の入力欄へフォーカスを移す
    ''' </summary>
    ''' <param name="p_intEmp_Cnt">従業員索引</param>
    ''' <param name="p_intCol">列索引</param>
    ''' <remarks></remarks>
    Private Sub subSetFocus(ByVal p_intEmp_Cnt As Integer, ByVal p_intCol As Integer)

        ' Walks right from the current column. A next column that is disabled or ReadOnly is
        ' skipped by moving on to the next loop pass. For example, from column 2 with column 3
        ' disabled and column 4 enabled, the pass at column 2 fails, and the pass at column 3
        ' focuses column 4. When the walk reaches the last column and it is enabled, the starting
        ' cell is compared and focus moves on to the next employee; if the last column is
        ' disabled, the loop ends and focus does not move.
        Dim p_intColMax As Integer = UBound(m_ControlArray_Focus, 2)    '   列の最大索引
        Dim p_intCnt As Integer                                         '   列カウンタ

        For p_intCnt = p_intCol To p_intColMax
            '   最終列の場合は変更チェック後、次の従業員へ
            If p_intCnt = p_intColMax And m_ControlArray_Focus(p_intEmp_Cnt, p_intColMax).Enabled Then
                ' The value kind comes from the name of the cell that started the walk, not from
                ' the last column. A name containing neither "Sikyu" nor "Koujyo" leaves the loop
                ' with no comparison and no focus change.
                If m_ControlArray_Focus(p_intEmp_Cnt, p_intCol).Name.IndexOf("Sikyu") <> -1 Then
                    subDataCompare(m_ControlArray_Focus(p_intEmp_Cnt, p_intCol), VALUE_KIND.SIKYU)
                ElseIf m_ControlArray_Focus(p_intEmp_Cnt, p_intCol).Name.IndexOf("Koujyo") <> -1 Then
                    subDataCompare(m_ControlArray_Focus(p_intEmp_Cnt, p_intCol), VALUE_KIND.KOUJYO)
                Else
                    Exit For
                End If

                subSetFocus_NextEmployee(p_intEmp_Cnt)
                Exit Sub
            End If

            '   入力可能な次の列へフォーカスを移す
            If p_intCnt < p_intColMax AndAlso m_ControlArray_Focus(p_intEmp_Cnt, p_intCnt + 1).Enabled AndAlso Not m_ControlArray_Focus(p_intEmp_Cnt, p_intCnt + 1).ReadOnly Then
                m_ControlArray_Focus(p_intEmp_Cnt, p_intCnt + 1).Focus()
                m_ControlArray_Focus(p_intEmp_Cnt, p_intCnt + 1).SelectAll()
                Exit Sub
            End If
        Next

    End Sub

    ''' <summary>
    ''' 次の従業員の入力欄へフォーカスを移す
    ''' </summary>
    ''' <param name="p_intEmp_Cnt">従業員索引</param>
    ''' <remarks></remarks>
    Private Sub subSetFocus_NextEmployee(ByVal p_intEmp_Cnt As Integer)

        ' For rows 0 to 5, focus first moves to the next row's first Sikyu cell, or to the Save
        ' button if that cell is disabled. If the next row's record is marked for deletion, the
        ' method calls itself for that row, which moves focus again. For example, with Value 0,
        ' after row 2 with slot 3 deleted, focus ends on row 4.
        If 6 <> p_intEmp_Cnt Then
            '   画面内の次の従業員へ
            If m_SikyuDataGrid(p_intEmp_Cnt + 1, 0).Enabled Then
                m_SikyuDataGrid(p_intEmp_Cnt + 1, 0).Focus()
                m_SikyuDataGrid(p_intEmp_Cnt + 1, 0).SelectAll()
            Else
                cmd_Save.Focus()
            End If

            '   削除対象の従業員は飛ばす
            If hsb_input.Value < hsb_input.Maximum - 10 Then
                If m_blnDeleteFlg(p_intEmp_Cnt + 1 + hsb_input.Value) Then
                    subSetFocus_NextEmployee(p_intEmp_Cnt + 1)
                    Exit Sub
                End If
            End If

        ElseIf hsb_input.Value < hsb_input.Maximum - 9 Then
            '   画面の最終列の場合はスクロールする
            Dim p_intCnt As Integer     '   スクロール位置

            ' Leaving the bottom row scrolls by one unless that row's record is flagged. The loop
            ' then searches positions from the new Value up to Maximum - 10 for one whose
            ' bottom-row slot is not deleted. For example, from Value 3 with slot 9 kept, Value
            ' becomes 4; if slot 10 is deleted and slot 11 is kept, the search stops at 5 and the
            ' bottom row shows slot 11.
            If Not m_blnDeleteFlg(p_intEmp_Cnt + hsb_input.Value) Then
                hsb_input.Value += 1
            End If

            '   削除対象でない従業員を探す
            p_intCnt = hsb_input.Value
            For p_intCnt = hsb_input.Value To hsb_input.Maximum - 10
                If Not m_blnDeleteFlg(p_intEmp_Cnt + p_intCnt) Then Exit For
            Next

            If Not m_blnDeleteFlg(p_intEmp_Cnt + p_intCnt) Then
                hsb_input.Value = p_intCnt
            End If

            ' 画面表示処理
            subShowCSVData()

            ' The grid is redrawn before this check, so the Enabled state tested here belongs to
            ' the newly shown record.
            If m_SikyuDataGrid(p_intEmp_Cnt, 0).Enabled Then
                m_SikyuDataGrid(p_intEmp_Cnt, 0).Focus()
                m_SikyuDataGrid(p_intEmp_Cnt, 0).SelectAll()
            Else
                cmd_Save.Focus()
            End If

        Else
            ' Near the end of the scroll range there is nothing left to scroll to, so focus goes
            ' to the Save button.
            cmd_Save.Focus()
        End If

    End Sub
#End Region

#Region " 初期化処理"
    ''' <summary>
    ''' 削除フラグの初期化
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub subInitDeleteFlg()
        ' Clears the seven checkboxes and flag slots 0 to 49, the same 50-slot range that
        ' subInitKojinCombo uses. Setting Checked in code does not raise Click, so eveChk_Click
        ' does not run here.
        Dim p_intCnt As Integer     '   チェックボックス索引
        Dim p_intFlg As Integer     '   フラグ索引

        '   チェックボックスの初期化
        For p_intCnt = 0 To 6
            m_ChkDeleteGrid(p_intCnt).Checked = False
        Next

        '   削除フラグの初期化
        For p_intFlg = 0 To 49
            m_blnDeleteFlg(p_intFlg) = False
        Next
    End Sub

    ''' <summary>
    ''' 個人種別の初期化
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub subInitKojinCombo()
        ' Puts the value at strKojinCmbData(1, 0) into all 50 kind slots and into the seven
        ' combos. Setting SelectedValue in code does not raise LostFocus, so the buffer is filled
        ' directly rather than through eveCmBLostFocus.
        Dim p_intCnt As Integer     '   データ索引

        '   個人種別データの初期化
        For p_intCnt = 0 To 49
            m_strKojinKind(p_intCnt) = Library.Common.strKojinCmbData(1, 0)
        Next

        Dim p_intIdx As Integer     '   コンボボックス索引

        '   コンボボックスの初期化
        For p_intIdx = 0 To 6
            m_CmbKojinKindGrid(p_intIdx).SelectedValue = Library.Common.strKojinCmbData(1, 0)
        Next
    End Sub

    ''' <summary>
    ''' 画面クリア
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub subScreenClear()
        ' Blanks six Sikyu cells, seven Koujyo cells and four master cells on each of the seven
        ' rows. Only the control text changes, not m_strData or the flags, so callers pair this
        ' with subBufClear.
        Dim p_intCnt As Integer     '   従業員索引

        For p_intCnt = 0 To 6
            '   仮払金
            m_SikyuDataGrid(p_intCnt, 0).Text = ""
            m_SikyuDataGrid(p_intCnt, 1).Text = ""
            m_SikyuDataGrid(p_intCnt, 2).Text = ""
            m_SikyuDataGrid(p_intCnt, 3).Text = ""
            m_SikyuDataGrid(p_intCnt, 4).Text = ""
            m_SikyuDataGrid(p_intCnt, 5).Text = ""
            '   控除金額
            m_KoujyoDataGrid(p_intCnt, 0).Text = ""
            m_KoujyoDataGrid(p_intCnt, 1).Text = ""
            m_KoujyoDataGrid(p_intCnt, 2).Text = ""
            m_KoujyoDataGrid(p_intCnt, 3).Text = ""
            m_KoujyoDataGrid(p_intCnt, 4).Text = ""
            m_KoujyoDataGrid(p_intCnt, 5).Text = ""
            m_KoujyoDataGrid(p_intCnt, 6).Text = ""
            '   マスタ
            m_MasterDataGrid(p_intCnt, 0).Text = ""
            m_MasterDataGrid(p_intCnt, 1).Text = ""
            m_MasterDataGrid(p_intCnt, 2).Text = ""
            m_MasterDataGrid(p_intCnt, 3).Text = ""
        Next
    End Sub
#End Region
End Class
