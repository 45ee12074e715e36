Imports Library

Partial Public Class frm_Syouyo
    Inherits System.Windows.Forms.Form

#Region " 変数 "

#End Region

#Region " マスク制御 "
    ''' <summary>
    ''' データグリッド項目の各セルにマスクをかける
    ''' </summary>
    ''' <param name="p_intEmp_Cnt">グリッド内のループの順番</param>
    ''' <remarks></remarks>
    Private Sub subDataMask(ByVal p_intEmp_Cnt As Integer)
        ' For a record marked for deletion, p_blnEnable is set False and p_colColor is set to
        ' Control: the data cells lock while the delete box,
        ' button and combo stay enabled.
        Dim p_blnEnable As Boolean
        Dim p_colColor As System.Drawing.Color
        Dim intCol As Integer
        'レコードがある場合
        If String.IsNullOrEmpty(m_strData(hsb_input.Value + p_intEmp_Cnt, 2)) = False Then

            ' The data row is hsb_input.Value plus the grid row, because the scroll value is the
            ' index of the first visible record; with Value 3, grid row 2 shows record 5.
            m_ChkDeleteGrid(p_intEmp_Cnt).Enabled = True        '・削除チェックボックス
            m_CmdKojinGrid(p_intEmp_Cnt).Enabled = True         '・個人情報ボタン

            '・個人区分コンボボックス
            m_CmbKojinKindGrid(p_intEmp_Cnt).Enabled = True

            '削除対象のデータでない場合
            If m_blnDeleteFlg(hsb_input.Value + p_intEmp_Cnt) = False Then
                p_blnEnable = True
                p_colColor = SystemColors.Window
            Else
                p_blnEnable = False
                p_colColor = SystemColors.Control
            End If
        Else
            m_ChkDeleteGrid(p_intEmp_Cnt).Enabled = False       '・削除チェックボックス
            m_CmdKojinGrid(p_intEmp_Cnt).Enabled = False        '・個人情報ボタン

            '・個人区分コンボボックス
            m_CmbKojinKindGrid(p_intEmp_Cnt).Enabled = False

            p_blnEnable = False
            p_colColor = SystemColors.Control
        End If

        '項目名
        m_SikyuDataGrid(p_intEmp_Cnt, 0).Enabled = p_blnEnable                  '　本人・配偶・子・親
        m_SikyuDataGrid(p_intEmp_Cnt, 0).BackColor = p_colColor

        '控除データ
        m_KoujyoDataGrid(p_intEmp_Cnt, 0).Enabled = p_blnEnable                 '　項目名
        m_KoujyoDataGrid(p_intEmp_Cnt, 1).Enabled = p_blnEnable                 '　種別
        m_KoujyoDataGrid(p_intEmp_Cnt, 2).Enabled = p_blnEnable                 '　保険区分
        m_KoujyoDataGrid(p_intEmp_Cnt, 3).Enabled = p_blnEnable                 '　減免区分
        m_KoujyoDataGrid(p_intEmp_Cnt, 4).Enabled = p_blnEnable                 '　ＤＶ

        m_KoujyoDataGrid(p_intEmp_Cnt, 0).BackColor = p_colColor                '　項目名
        m_KoujyoDataGrid(p_intEmp_Cnt, 1).BackColor = p_colColor                '　種別
        m_KoujyoDataGrid(p_intEmp_Cnt, 2).BackColor = p_colColor                '　保険区分
        m_KoujyoDataGrid(p_intEmp_Cnt, 3).BackColor = p_colColor                '　減免区分
        ' The ＤＶ cell is always painted Control here, but subVarMask later writes column 4 again,
        ' because its control-item loop starts at that column.
        m_KoujyoDataGrid(p_intEmp_Cnt, 4).BackColor = SystemColors.Control      '　ＤＶ

        ' Only master columns 0 to 3 are switched, and their colour is left as it is.
        For intCol = 0 To 3
            m_MasterDataGrid(p_intEmp_Cnt, intCol).Enabled = p_blnEnable
        Next


        '給与データ並びに控除データの変数部分にマスクをかける
        Call subVarMask(p_intEmp_Cnt, p_blnEnable)

        ' These run after subVarMask and overwrite deduction columns 0 to 3 set above, so they
        ' must stay last. A category value that matches no Case leaves its cells as set above.
        If p_blnEnable = True Then
            '社保区分に依存する入力項目にマスクをかける
            Call subSetSyakaiMask(p_intEmp_Cnt)

            '雇用保険区分に依存する入力項目にマスクをかける
            Call subSetKoyouMask(p_intEmp_Cnt)

            '減免区分に依存する入力項目にマスクをかける
            Call subSetGensenMask(p_intEmp_Cnt)
        End If

    End Sub

    ''' <summary>
    ''' 項目数が可変である夜間配慮額及び控除項目の各項目にマスクをかける
    ''' </summary>
    ''' <param name="p_intEmp_Cnt">グリッド内のループの順番</param>
    ''' <param name="p_blnEnable">使用可=True、使用不可=False</param>
    ''' <remarks></remarks>
    Private Sub subVarMask(ByVal p_intEmp_Cnt As Integer, ByVal p_blnEnable As Boolean)
        Dim intDat_Cnt As Integer
        Dim intKou_Cnt As Integer
        Dim intDelete_Cnt As Integer
        Dim intFlag_Cnt As Integer

        If p_blnEnable = True Then
            '夜間配慮額
            For intDat_Cnt = 0 To UBound(m_SikyuTitleGrid)
                ' Sikyu title i sits at m_strTitle(28 + i) and drives data column i + 1, so title
                ' 28 controls column 1. In VB, = "" is also True for Nothing, so an unset title
                ' locks the cell even in an editable row.
                If m_strTitle(intDat_Cnt + 28) = "" Then
                    m_SikyuDataGrid(p_intEmp_Cnt, intDat_Cnt + 1).TabStop = False             '夜間配慮額　タイトル未設定時に利用不可設定
                    m_SikyuDataGrid(p_intEmp_Cnt, intDat_Cnt + 1).Enabled = False             '夜間配慮額　タイトル未設定時に利用不可設定
                    m_SikyuDataGrid(p_intEmp_Cnt, intDat_Cnt + 1).BackColor = SystemColors.Control      '夜間配慮額　タイトル未設定時に利用不可設定
                Else
                    m_SikyuDataGrid(p_intEmp_Cnt, intDat_Cnt + 1).TabStop = True             '夜間配慮額　マスク解除
                    m_SikyuDataGrid(p_intEmp_Cnt, intDat_Cnt + 1).Enabled = True             '夜間配慮額　マスク解除
                    m_SikyuDataGrid(p_intEmp_Cnt, intDat_Cnt + 1).BackColor = SystemColors.Window           '夜間配慮額　マスク解除
                End If
            Next

            '非課税項目・控除項目
            For intKou_Cnt = 0 To UBound(m_KoujyoTitleGrid)
                ' Koujyo title i sits at m_strTitle(33 + i) and drives data column i + 4, so title
                ' 33 controls column 4.
                If m_strTitle(intKou_Cnt + 33) = "" Then
                    m_KoujyoDataGrid(p_intEmp_Cnt, intKou_Cnt + 4).TabStop = False             '非課税項目・控除項目　タイトル未設定時に利用不可設定
                    m_KoujyoDataGrid(p_intEmp_Cnt, intKou_Cnt + 4).Enabled = False             '非課税項目・控除項目　タイトル未設定時に利用不可設定
                    m_KoujyoDataGrid(p_intEmp_Cnt, intKou_Cnt + 4).BackColor = SystemColors.Control      '非課税項目・控除項目　タイトル未設定時に利用不可設定
                Else
                    m_KoujyoDataGrid(p_intEmp_Cnt, intKou_Cnt + 4).TabStop = True            '非課税項目・控除項目　マスク解除時
                    m_KoujyoDataGrid(p_intEmp_Cnt, intKou_Cnt + 4).Enabled = True            '非課税項目・控除項目　マスク解除時
                    m_KoujyoDataGrid(p_intEmp_Cnt, intKou_Cnt + 4).BackColor = SystemColors.Window          '非課税項目・控除項目　マスク解除時

                End If
            Next
        Else

            '夜間配慮額
            For intDelete_Cnt = 0 To UBound(m_SikyuTitleGrid)
                '項目名１セット
                m_SikyuDataGrid(p_intEmp_Cnt, intDelete_Cnt + 1).TabStop = False             '夜間配慮額　マスク設定
                ' A locked row ignores the titles and locks every variable cell.
                m_SikyuDataGrid(p_intEmp_Cnt, intDelete_Cnt + 1).Enabled = False             '夜間配慮額　マスク設定
                m_SikyuDataGrid(p_intEmp_Cnt, intDelete_Cnt + 1).BackColor = SystemColors.Control      '夜間配慮額　マスク設定
            Next

            '非課税項目・控除項目
            For intFlag_Cnt = 0 To UBound(m_KoujyoTitleGrid)
                m_KoujyoDataGrid(p_intEmp_Cnt, intFlag_Cnt + 4).TabStop = False            '非課税項目・控除項目　マスク設定
                m_KoujyoDataGrid(p_intEmp_Cnt, intFlag_Cnt + 4).Enabled = False            '非課税項目・控除項目　マスク設定
                m_KoujyoDataGrid(p_intEmp_Cnt, intFlag_Cnt + 4).BackColor = SystemColors.Control       '非課税項目・控除項目　マスク設定
            Next
        End If
    End Sub

    ''' <summary>
    ''' 控除データの社保区分に依存する入力項目の制御
    ''' </summary>
    ''' <param name="p_intEmp_Cnt">グリッド内のループの順番</param>
    ''' <remarks></remarks>
    Public Sub subSetSyakaiMask(ByVal p_intEmp_Cnt As Integer)

        Select Case m_strData(hsb_input.Value + p_intEmp_Cnt, 33)
            Case Common.strSyakaiHoken_Data(2, 0)             '社保区分　入力可
                m_KoujyoDataGrid(p_intEmp_Cnt, 0).TabStop = True             '項目名　マスク解除時
                m_KoujyoDataGrid(p_intEmp_Cnt, 0).Enabled = True             '項目名　マスク解除時
                m_KoujyoDataGrid(p_intEmp_Cnt, 0).ReadOnly = False           '項目名　マスク解除時
                m_KoujyoDataGrid(p_intEmp_Cnt, 0).BackColor = SystemColors.Window '項目名　マスク解除時

                m_KoujyoDataGrid(p_intEmp_Cnt, 1).TabStop = True             '種別　マスク解除時
                m_KoujyoDataGrid(p_intEmp_Cnt, 1).Enabled = True             '種別　マスク解除時
                m_KoujyoDataGrid(p_intEmp_Cnt, 1).ReadOnly = False           '種別　マスク解除時
                m_KoujyoDataGrid(p_intEmp_Cnt, 1).BackColor = SystemColors.Window         '種別　マスク解除時

            ' Read-only keeps the cell enabled but not editable and drops it from the tab order;
            ' the next Case disables it fully.
            Case Common.strSyakaiHoken_Data(0, 0)             '社保区分　読取専用
                m_KoujyoDataGrid(p_intEmp_Cnt, 0).TabStop = False            '項目名　読取専用
                m_KoujyoDataGrid(p_intEmp_Cnt, 0).Enabled = True             '項目名　読取専用
                m_KoujyoDataGrid(p_intEmp_Cnt, 0).ReadOnly = True            '項目名　読取専用
                m_KoujyoDataGrid(p_intEmp_Cnt, 0).BackColor = SystemColors.Control '項目名　読取専用

                m_KoujyoDataGrid(p_intEmp_Cnt, 1).TabStop = False            '種別　読取専用
                m_KoujyoDataGrid(p_intEmp_Cnt, 1).Enabled = True             '種別　読取専用
                m_KoujyoDataGrid(p_intEmp_Cnt, 1).ReadOnly = True            '種別　読取専用
                m_KoujyoDataGrid(p_intEmp_Cnt, 1).BackColor = SystemColors.Control        '種別　読取専用
            Case Common.strSyakaiHoken_Data(1, 0)             '社保区分　利用不可
                m_KoujyoDataGrid(p_intEmp_Cnt, 0).TabStop = False            '項目名　利用不可
                m_KoujyoDataGrid(p_intEmp_Cnt, 0).Enabled = False            '項目名　利用不可
                m_KoujyoDataGrid(p_intEmp_Cnt, 0).ReadOnly = True            '項目名　利用不可
                m_KoujyoDataGrid(p_intEmp_Cnt, 0).BackColor = SystemColors.Control '項目名　利用不可

                m_KoujyoDataGrid(p_intEmp_Cnt, 1).TabStop = False            '種別　利用不可
                m_KoujyoDataGrid(p_intEmp_Cnt, 1).Enabled = False            '種別　利用不可
                m_KoujyoDataGrid(p_intEmp_Cnt, 1).ReadOnly = True            '種別　利用不可
                m_KoujyoDataGrid(p_intEmp_Cnt, 1).BackColor = SystemColors.Control        '種別　利用不可
        End Select

    End Sub

    ''' <summary>
    ''' 控除データの減免区分入力項目の制御
    ''' </summary>
    ''' <param name="p_intEmp_Cnt">グリッド内のループの順番</param>
    ''' <remarks></remarks>
    Private Sub subSetGensenMask(ByVal p_intEmp_Cnt As Integer)

        '減免区分が１：有の場合
        If m_strData(hsb_input.Value + p_intEmp_Cnt, 38) = Common.strGensenKind_Data(2, 0) Then
            ' Only ReadOnly, TabStop and colour change here; Enabled stays as subDataMask left it.
            m_KoujyoDataGrid(p_intEmp_Cnt, 3).TabStop = True              '減額率入力項目　マスク解除
            m_KoujyoDataGrid(p_intEmp_Cnt, 3).ReadOnly = False            '減額率入力項目　マスク解除
            m_KoujyoDataGrid(p_intEmp_Cnt, 3).BackColor = SystemColors.Window    '減額率入力項目　マスク解除

            '上記以外の場合
        Else
            ' The stored reduction value is cleared on every mask pass for a row whose category is
            ' not the "has reduction" value, including a pass caused by scrolling, so it is lost
            ' without any user edit.
            m_strData(hsb_input.Value + p_intEmp_Cnt, 14) = String.Empty           '減額入力値　初期化

            m_KoujyoDataGrid(p_intEmp_Cnt, 3).TabStop = False             '減額率入力項目
            m_KoujyoDataGrid(p_intEmp_Cnt, 3).ReadOnly = True             '減額率入力項目
            m_KoujyoDataGrid(p_intEmp_Cnt, 3).BackColor = SystemColors.Control  '減額率入力項目

        End If
    End Sub

    ''' <summary>
    ''' 控除データの雇用保険加入区分入力項目の制御
    ''' </summary>
    ''' <param name="p_intEmp_Cnt">グリッド内のループの順番</param>
    ''' <remarks></remarks>
    Private Sub subSetKoyouMask(ByVal p_intEmp_Cnt As Integer)

        '雇用保険区分
        '１：雇用保険加入者
        Select Case m_strData(hsb_input.Value + p_intEmp_Cnt, 36)

            Case Common.strKoyouHoken_Data(2, 0)
                m_KoujyoDataGrid(p_intEmp_Cnt, 2).Enabled = True            '雇用保険入力項目　入力可設定
                m_KoujyoDataGrid(p_intEmp_Cnt, 2).ReadOnly = False            '雇用保険入力項目　入力可設定
                m_KoujyoDataGrid(p_intEmp_Cnt, 2).TabStop = True             '雇用保険入力項目　入力可設定
                m_KoujyoDataGrid(p_intEmp_Cnt, 2).BackColor = SystemColors.Window    '雇用保険入力項目　入力可設定
                '雇用保険区分
                '０：雇用保険なし
            Case Common.strKoyouHoken_Data(0, 0)
                ' Read-only but still enabled; the next Case also disables the cell.
                m_KoujyoDataGrid(p_intEmp_Cnt, 2).Enabled = True            '雇用保険入力項目　使用不可設定
                m_KoujyoDataGrid(p_intEmp_Cnt, 2).ReadOnly = True            '雇用保険入力項目　使用不可設定
                m_KoujyoDataGrid(p_intEmp_Cnt, 2).TabStop = False             '雇用保険入力項目　使用不可設定
                m_KoujyoDataGrid(p_intEmp_Cnt, 2).BackColor = SystemColors.Control   '雇用保険入力項目　使用不可設定
                '雇用保険区分
                '２：雇用保険加入者以外
            Case Common.strKoyouHoken_Data(1, 0)
                m_KoujyoDataGrid(p_intEmp_Cnt, 2).Enabled = False           '雇用保険入力項目　使用不可設定
                m_KoujyoDataGrid(p_intEmp_Cnt, 2).ReadOnly = True            '雇用保険入力項目　使用不可設定
                m_KoujyoDataGrid(p_intEmp_Cnt, 2).TabStop = False             '雇用保険入力項目　使用不可設定
                m_KoujyoDataGrid(p_intEmp_Cnt, 2).BackColor = SystemColors.Control   '雇用保険入力項目　使用不可設定
        End Select
    End Sub

#End Region

#Region " スクロールバー制御 "
    ''' <summary>
    ''' スクロールバーのマスク
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub subMaskScrBar()
        'ヘッダ部の項目行数が７行以下の場合
        If fncGetDataCount() <= 7 Then
            '各項目数がグリッドの行数に満たない場合、スクロールバーをマスクする
            hsb_input.Enabled = False
            ' Value goes back to 0 so that the row index Value plus grid row starts at the first
            ' record when the bar is locked.
            hsb_input.Value = 0
            'ヘッダ部の項目数がグリッドの行数を超える場合はスクロールバーを活性（利用可）状態とする
        Else
            hsb_input.Enabled = True
            ' WinForms lets the user drag Value only up to Maximum − LargeChange + 1, so
            ' LargeChange sets how far the last page scrolls.
            hsb_input.Maximum = fncGetDataCount() - 1
        End If
    End Sub

#End Region


    ''' <summary>
    ''' 入力ステータスに応じてグリッドの活性状態を制御
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub subSwitchGridMask()

        '２．マスク制御
        'フェーズの状態により処理を分ける
        '(1) 入力時
        '(2) 照会時
        Select Case m_inputStatus

            'フェーズ１：入力
            '入力状態にあわせてマスクをかける
            Case INPUT_STATUS.INPUT
                'ヘッダ部設定
                Call SetMaskInput()
                'フェーズ２：照会
                '入力状態にあわせてマスクをかける
            Case INPUT_STATUS.INQUIRY
                'ヘッダ部設定
                Call SetMaskInquiry()

        End Select
    End Sub
End Class
