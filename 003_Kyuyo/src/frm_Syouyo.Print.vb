' Builds the form's three bonus print jobs: a ledger of employee rows with per-column totals, a
' bank transfer list, and one pay slip per employee. Each job reads the bonus records again into
' its own 51 by 47 string array through fncReadPrintData. It then walks rows 0 to
' fncGetDataCount() - 1, calls subKillNumericZero on each row before reading it, and skips rows
' that have no employee code. The ledger goes to Report.Report.subPrintKyuyoDaicho as a header
' array plus a row array. The transfer list and the slips are built as a typed DataSet and a
' DataTable, then bound to Crystal Reports documents that are printed or previewed. Company name,
' year and item titles come from m_strTitle; month and era text come from the form's text boxes.
Imports Library.Common
Imports Library
Partial Public Class frm_Syouyo
    Inherits System.Windows.Forms.Form

#Region "Enum"
    ''' <summary>
    ''' 入力モード
    ''' </summary>
    ''' <remarks></remarks>
    Private Enum INPUT_STATUS As Integer
        INPUT = 0
        INQUIRY
        ERR
    End Enum

    Private Enum MASTER_ROW As Integer
        TXT_NAME = 0
        TXT_SOU_SIKYU
        TXT_SOU_KOUJYO
        TXT_SASIHIKI
    End Enum

    Private Enum SIKYU_ROW As Integer
        TXT_SIKYU_01 = 0
        TXT_SIKYU_02
        TXT_SIKYU_03
        TXT_SIKYU_04
        TXT_SIKYU_05
        TXT_SIKYU_06
    End Enum

    Private Enum KOUJYO_ROW As Integer
        TXT_KENKO_HOKEN = 0
        TXT_KOUSEI_NENKIN
        TXT_KOYOU_HOKEN
        TXT_GENNSEN_SYOTOKU
        TXT_KOUJYO_05
        TXT_KOUJYO_06
        TXT_KOUJYO_07
    End Enum

    Private Enum VALUE_KIND As Integer
        SIKYU = 0
        KOUJYO
    End Enum

    ''' <summary>
    ''' Indexes into m_strTitle. This file reads only COMPANY_NAME (5), YEAR (36) and the bonus
    ''' title entries SYOUYO_SIKYU_TITLE_02 to SYOUYO_KOUJYO_TITLE_07 (28 to 35). MAX_ELEMENT is 38.
    ''' </summary>
    Private Enum CSV_TITLE As Integer
        COMPANY_CODE = 0
        SEIRI
        POSTAL
        ADDRESS1
        ADDRESS2
        COMPANY_NAME
        COMPANY_ABBREV
        LEADER_NAME
        TEL
        BANK
        SITEN
        YOKIN
        KOUZA_NO
        KOUZA_NAME
        KYUYO_KOUSEI_RATE
        SYOUYO_KOUSEI_RATE
        KYUYO_KENKO_RATE
        SYOUYO_KENKO_RATE
        KYUYO_KAIGO_RATE
        SYOUYO_KAIGO_RATE
        KOYOU_RATE
        KYUYO_SIKYU_TITLE_02
        KYUYO_SIKYU_TITLE_03
        KYUYO_SIKYU_TITLE_04
        KYUYO_SIKYU_TITLE_05
        KYUYO_SIKYU_TITLE_06
        KYUYO_KOUJYO_TITLE_06
        KYUYO_KOUJYO_TITLE_07
        SYOUYO_SIKYU_TITLE_02
        SYOUYO_SIKYU_TITLE_03
        SYOUYO_SIKYU_TITLE_04
        SYOUYO_SIKYU_TITLE_05
        SYOUYO_SIKYU_TITLE_06
        SYOUYO_KOUJYO_TITLE_05
        SYOUYO_KOUJYO_TITLE_06
        SYOUYO_KOUJYO_TITLE_07
        YEAR
        MONTH
        MAX_ELEMENT
    End Enum

    ''' <summary>
    ''' Column positions of one bonus record in strMasterRecord. MAX_ELEMENT (46) is the last
    ''' column index those arrays are sized to.
    ''' </summary>
    Private Enum CSV_SYOUYO As Integer
        COMPANY_CODE = 0
        PAY_DATE
        EMPLOYEE_CODE
        TOTAL_PAYMENT
        ''' <summary>
        ''' SIKYU_01 to SIKYU_07 (4 to 10) and KOUJYO_01 to KOUJYO_07 (11 to 17) must stay
        ''' contiguous and in order. The ledger totals reach them as SIKYU_01 + m and KOUJYO_01 + n.
        ''' </summary>
        SIKYU_01
        SIKYU_02
        SIKYU_03
        SIKYU_04
        SIKYU_05
        SIKYU_06
        SIKYU_07
        KOUJYO_01
        KOUJYO_02
        KOUJYO_03
        KOUJYO_04
        KOUJYO_05
        KOUJYO_06
        KOUJYO_07
        TOTAL_KOUJYO
        SASIHIKI_PAY
        NAME
        FURIGANA
        BUKA
        YAKU
        POSTAL
        ADDRESS1
        ADDRESS2
        GENDER
        BIRTH
        BANK
        SITEN
        YOKIN
        KOUZA
        SYAKAI
        HOUSYU
        KAIGO
        KOYOU
        FUYOU
        GENSEN
        ROUSAI_KUBUN
        KOYOU_KUBUN
        SIX_MONTH
        NOT_SIX_MONTH
        TAISYOKU
        SYORI_DATE
        KAZEI
        MAX_ELEMENT
    End Enum

#End Region


    ''' <summary>
    ''' 賞与台帳出力
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub subPrintSyouyoDaicho()
        ' Walks the records once. Each kept row goes into strKyuyoDaicho, and running totals are
        ' kept per pay item, per deduction item and for net pay. Those totals and the titles form
        ' the strTextBox header array. When at least one row was kept and the user confirms and
        ' picks a printer, both arrays go to the report routine.
        Dim intRows As Integer = fncGetDataCount()
        Dim i As Integer
        ' Six running totals for SIKYU_01..06 and seven for KOUJYO_01..07, all accumulated as
        ' Decimal despite the int prefix.
        Dim intSikyuRowCount(5) As Decimal          ' 支給項目ごとの合計
        Dim intKoujyoRowCount(6) As Decimal         ' 控除項目ごとの合計
        Dim intSasihikiPayCount As Decimal = 0      ' 差引支給額
        ' Sized intRows + 1 by 31. Kept rows are packed from index 0 through intIdx, so skipped
        ' records leave unset rows at the end rather than gaps in the middle.
        Dim strKyuyoDaicho(intRows, 30) As String
        Dim intIdx As Integer = 0
        Dim blnDataExist As Boolean = False         'データの有無
        ' Fixed at 51 rows by 47 columns, the last being CSV_SYOUYO.MAX_ELEMENT (46). The loop
        ' below indexes rows up to fncGetDataCount() - 1, so the count must stay at 51 or below.
        Dim strMasterRecord(50, CSV_SYOUYO.MAX_ELEMENT) As String       'CSV__SYOUYOのレコード数-1(47-1)
        Dim strTextBox() As String
        Dim intSikyuSum As Decimal
        Dim intKoujyoSum As Decimal
        Dim m, n As Integer
        Dim dlgResult As DialogResult
        Dim intCsvIndex As Integer = 0

        ' Must run before the loop, because every later read, including the pay date from record
        ' 0, comes from this array.
        Call fncReadPrintData(strMasterRecord)

        For i = 0 To intRows - 1

            Call subKillNumericZero(strMasterRecord, i)
            '個人台帳ファイルがない場合
            If String.IsNullOrEmpty(strMasterRecord(i, CSV_SYOUYO.EMPLOYEE_CODE)) = True Then
                Continue For
            End If
            blnDataExist = True

            ' The printed number is the record's position plus one, not intIdx + 1. If record 1 is
            ' skipped, the kept rows are numbered 1, 3, 4 and so on.
            strKyuyoDaicho(intIdx, 0) = i + 1
            strKyuyoDaicho(intIdx, 29) = strMasterRecord(i, CSV_SYOUYO.NAME)
            strKyuyoDaicho(intIdx, 1) = AddComma(strMasterRecord(i, CSV_SYOUYO.SIKYU_01))
            strKyuyoDaicho(intIdx, 2) = AddComma(strMasterRecord(i, CSV_SYOUYO.SIKYU_02))
            strKyuyoDaicho(intIdx, 3) = AddComma(strMasterRecord(i, CSV_SYOUYO.SIKYU_03))
            strKyuyoDaicho(intIdx, 4) = AddComma(strMasterRecord(i, CSV_SYOUYO.SIKYU_04))
            strKyuyoDaicho(intIdx, 5) = AddComma(strMasterRecord(i, CSV_SYOUYO.SIKYU_05))
            strKyuyoDaicho(intIdx, 6) = AddComma(strMasterRecord(i, CSV_SYOUYO.SIKYU_06))
            strKyuyoDaicho(intIdx, 7) = AddComma(strMasterRecord(i, CSV_SYOUYO.SIKYU_07))
            strKyuyoDaicho(intIdx, 8) = AddComma(strMasterRecord(i, CSV_SYOUYO.TOTAL_PAYMENT))
            strKyuyoDaicho(intIdx, 9) = AddComma(strMasterRecord(i, CSV_SYOUYO.KOUJYO_01))
            strKyuyoDaicho(intIdx, 10) = AddComma(strMasterRecord(i, CSV_SYOUYO.KOUJYO_02))
            strKyuyoDaicho(intIdx, 11) = AddComma(strMasterRecord(i, CSV_SYOUYO.KOUJYO_03))
            strKyuyoDaicho(intIdx, 12) = AddComma(strMasterRecord(i, CSV_SYOUYO.KOUJYO_04))
            strKyuyoDaicho(intIdx, 13) = AddComma(strMasterRecord(i, CSV_SYOUYO.KOUJYO_05))
            strKyuyoDaicho(intIdx, 14) = AddComma(strMasterRecord(i, CSV_SYOUYO.KOUJYO_06))
            strKyuyoDaicho(intIdx, 15) = AddComma(strMasterRecord(i, CSV_SYOUYO.KOUJYO_07))
            strKyuyoDaicho(intIdx, 16) = AddComma(strMasterRecord(i, CSV_SYOUYO.TOTAL_KOUJYO))
            strKyuyoDaicho(intIdx, 17) = AddComma(strMasterRecord(i, CSV_SYOUYO.SASIHIKI_PAY))
            ' Dependant count, bank, branch, account number and reading of the name are copied as
            ' plain text. Only money columns go through AddComma.
            strKyuyoDaicho(intIdx, 18) = strMasterRecord(i, CSV_SYOUYO.FUYOU)
            strKyuyoDaicho(intIdx, 21) = AddComma(strMasterRecord(i, CSV_SYOUYO.HOUSYU))
            strKyuyoDaicho(intIdx, 24) = strMasterRecord(i, CSV_SYOUYO.BANK)
            strKyuyoDaicho(intIdx, 25) = strMasterRecord(i, CSV_SYOUYO.SITEN)
            strKyuyoDaicho(intIdx, 27) = strMasterRecord(i, CSV_SYOUYO.KOUZA)
            strKyuyoDaicho(intIdx, 28) = strMasterRecord(i, CSV_SYOUYO.FURIGANA)

            ' The four lookups share intCsvIndex. Each one that finds the code in the ID column
            ' shows that entry's DATA text through fncSubString_Colon. When nothing is found, the
            ' target cell (20, 22, 23 or 19) stays unset.
            If IsFind(strSyakaiHoken_Data, DATA_KIND.ID, strMasterRecord(i, CSV_SYOUYO.SYAKAI), intCsvIndex) = True Then
                strKyuyoDaicho(intIdx, 20) = fncSubString_Colon(strSyakaiHoken_Data(intCsvIndex, DATA_KIND.DATA))
            End If

            If IsFind(strKaigoHoken_Data, DATA_KIND.ID, strMasterRecord(i, CSV_SYOUYO.KAIGO), intCsvIndex) = True Then
                strKyuyoDaicho(intIdx, 22) = fncSubString_Colon(strKaigoHoken_Data(intCsvIndex, DATA_KIND.DATA))
            End If

            If IsFind(strKoyouHoken_Data, DATA_KIND.ID, strMasterRecord(i, CSV_SYOUYO.KOYOU), intCsvIndex) = True Then
                strKyuyoDaicho(intIdx, 23) = fncSubString_Colon(strKoyouHoken_Data(intCsvIndex, DATA_KIND.DATA))
            End If

            If IsFind(strGensenKind_Data, DATA_KIND.ID, strMasterRecord(i, CSV_SYOUYO.GENSEN), intCsvIndex) = True Then
                strKyuyoDaicho(intIdx, 19) = fncSubString_Colon(strGensenKind_Data(intCsvIndex, DATA_KIND.DATA))
            End If

            ' With no bank, branch and account number, the account-type cell is blank. Otherwise a
            ' YOKIN of 0 shows the ordinary label and any other value shows the current-account
            ' label. The transfer list instead maps only 0 and 1 and leaves other values blank.
            If String.IsNullOrEmpty(strMasterRecord(i, CSV_SYOUYO.BANK)) = True And _
               String.IsNullOrEmpty(strMasterRecord(i, CSV_SYOUYO.SITEN)) = True And _
               String.IsNullOrEmpty(strMasterRecord(i, CSV_SYOUYO.KOUZA)) = True Then
                strKyuyoDaicho(intIdx, 26) = String.Empty
            Else
                If strMasterRecord(i, CSV_SYOUYO.YOKIN) = 0 Then
                    strKyuyoDaicho(intIdx, 26) = fncSubString_Colon("0:普通")
                Else
                    strKyuyoDaicho(intIdx, 26) = fncSubString_Colon("1:当座")
                End If
            End If


            ' 手当・賞与の合計値
            For m = 0 To UBound(intSikyuRowCount)
                ' m runs 0 to 5, so SIKYU_01 through SIKYU_06 (columns 4 to 9) are totalled and
                ' SIKYU_07 never enters the column totals.
                intSikyuRowCount(m) = intSikyuRowCount(m) + ToDecimal(strMasterRecord(i, CSV_SYOUYO.SIKYU_01 + m))
            Next
            For n = 0 To UBound(intKoujyoRowCount)
                ' n runs 0 to 6, over KOUJYO_01 through KOUJYO_07 (columns 11 to 17).
                intKoujyoRowCount(n) = intKoujyoRowCount(n) + ToDecimal(strMasterRecord(i, CSV_SYOUYO.KOUJYO_01 + n))
            Next

            ' Net pay is totalled straight from SASIHIKI_PAY of each kept row, not derived from
            ' the pay and deduction totals.
            intSasihikiPayCount = intSasihikiPayCount + ToDecimal(strMasterRecord(i, CSV_SYOUYO.SASIHIKI_PAY))
            ' CSVのデータ数
            intIdx = intIdx + 1
        Next

        ' Holds indices 0 to 31. Slot 17 and slot 31 are never set here.
        ReDim strTextBox(31)
        ' txt_Month must hold an integer. CInt runs here even when no rows were kept, so a
        ' non-numeric month raises an error before the no-data message.
        strTextBox(1) = CInt(txt_Month.Text)
        strTextBox(30) = txtWareki.Text
        strTextBox(0) = m_strTitle(CSV_TITLE.COMPANY_NAME)
        ' The pay date comes from record 0 even if that record was skipped above.
        strTextBox(2) = fncFormatYYYYMD(strMasterRecord(0, CSV_SYOUYO.PAY_DATE))
        strTextBox(29) = "支給額"
        strTextBox(3) = m_strTitle(CSV_TITLE.SYOUYO_SIKYU_TITLE_02)
        strTextBox(4) = m_strTitle(CSV_TITLE.SYOUYO_SIKYU_TITLE_03)
        strTextBox(5) = m_strTitle(CSV_TITLE.SYOUYO_SIKYU_TITLE_04)
        strTextBox(6) = m_strTitle(CSV_TITLE.SYOUYO_SIKYU_TITLE_05)
        strTextBox(7) = m_strTitle(CSV_TITLE.SYOUYO_SIKYU_TITLE_06)
        strTextBox(28) = ""
        strTextBox(8) = m_strTitle(CSV_TITLE.SYOUYO_KOUJYO_TITLE_05)
        strTextBox(9) = m_strTitle(CSV_TITLE.SYOUYO_KOUJYO_TITLE_06)
        strTextBox(10) = m_strTitle(CSV_TITLE.SYOUYO_KOUJYO_TITLE_07)

        ' 手当・賞与の合計値のセット
        intSikyuSum = 0
        ' Column totals go to slots 11 to 16 for pay items and 19 to 25 for deduction items. A
        ' zero total prints blank. For example, if column 2 totals 30000, slot 13 gets
        ' AddComma(30000) and 30000 is added to intSikyuSum.
        For i = 0 To UBound(intSikyuRowCount)
            If intSikyuRowCount(i) = 0 Then
                strTextBox(i + 11) = ""
            Else
                strTextBox(i + 11) = AddComma(intSikyuRowCount(i))
                intSikyuSum = intSikyuSum + intSikyuRowCount(i)
            End If
        Next
        ' All seven deduction totals feed intKoujyoSum. The pay sum, by contrast, covers only
        ' SIKYU_01..06, so it can differ from the summed TOTAL_PAYMENT column.
        intKoujyoSum = 0
        For i = 0 To UBound(intKoujyoRowCount)
            If intKoujyoRowCount(i) = 0 Then
                strTextBox(i + 19) = ""
            Else
                strTextBox(i + 19) = AddComma(intKoujyoRowCount(i))
                intKoujyoSum = intKoujyoSum + intKoujyoRowCount(i)

            End If
        Next

        ' 支給額合計、控除額合計
        If intSikyuSum = 0 Then
            ' Grand totals follow the same rule as column totals: zero prints as an empty slot
            ' (18, 26, 27) rather than "0".
            strTextBox(18) = ""
        Else
            strTextBox(18) = AddComma(intSikyuSum)
        End If
        If intKoujyoSum = 0 Then
            strTextBox(26) = ""
        Else
            strTextBox(26) = AddComma(intKoujyoSum)
        End If
        ' 差引支給額合計
        If intSasihikiPayCount = 0 Then
            strTextBox(27) = ""
        Else
            strTextBox(27) = AddComma(intSasihikiPayCount)
        End If

        ' Checked only after the header is built, so the header work above runs even for an empty
        ' data set.
        If blnDataExist = False Then
            Message.showMessage("ERR0012", Me.Text)
            Exit Sub
        End If

        'メッセージボックス表示
        If MsgBox("賞与台帳を印刷しますか？", MsgBoxStyle.YesNo, "給与台帳出力") = MsgBoxResult.Yes Then

            'プリントダイアログ起動
            dlgResult = PrintDialog.ShowDialog()
            ' Cancelling the printer dialog ends without printing. The chosen printer name is
            ' passed through instead of a settings object.
            If dlgResult = Windows.Forms.DialogResult.Cancel Then
                Exit Sub
            Else
                'レポートプリント処理呼び出し
                Call Report.Report.subPrintKyuyoDaicho(strTextBox, strKyuyoDaicho, PrintDialog.PrinterSettings.PrinterName)
            End If
        End If

    End Sub


    ''' <summary>
    ''' 振込一覧出力
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub subPrintFurikomiIchiran()

        ' The instance created here is replaced by the one SetPrintFurikomiColumn returns. The
        ' Finally block disposes whichever one Syouyo holds at that point.
        Dim Syouyo As New Report.ds_Kyuyo

        Dim dt1 As DataTable = Syouyo.Tables("FurikomiMaster")
        Dim dt2 As DataTable = Syouyo.Tables("FurikomiHeader")

        Dim cryrep As New Report.rep_Furikomi           'CrystalReportの指定
        Dim frmPre As New Report.frm_Preview            'プレビューの指定

        Try
            Syouyo = SetPrintFurikomiColumn()

            '0件チェック
            If Syouyo.Tables("FurikomiMaster").Rows.Count = 0 Then
                Message.showMessage("ERR0012", Text)
                Exit Sub
            End If

            ' Binding happens before the user chooses, so print and preview use the same bound
            ' report.
            cryrep.SetDataSource(Syouyo)

            'CrystalReportのインスタンス作成
            Select Case MessageDialog.Show("振込一覧出力", "振込一覧表を印刷しますか？", "印刷", "プレビュー", "キャンセル")
                Case MessageDialog.PRESS_BUTTON.CMD1            '印刷

                    ' One copy, uncollated. A start and end page of 0 tells Crystal Reports to
                    ' print every page.
                    cryrep.PrintToPrinter(1, False, 0, 0)

                Case MessageDialog.PRESS_BUTTON.CMD2            'プレビュー

                    ' The Finally block disposes the report, the data set and the preview form as
                    ' soon as PREVIEW returns.
                    frmPre.PREVIEW(Me, cryrep, Syouyo)

                Case MessageDialog.PRESS_BUTTON.CMD3            'キャンセル
                    Exit Sub
                Case Else
                    Exit Sub
            End Select

        Catch ex As Exception
            ' Any exception, including one thrown while SetPrintFurikomiColumn builds the data,
            ' ends here with a single generic message. Exit Sub inside the Try still runs the
            ' Finally block.
            Message.showMessage("ERR0019", Text)
        Finally
            Syouyo.Dispose()
            cryrep.Dispose()
            frmPre.Dispose()
        End Try

    End Sub


    ''' <summary>
    ''' 賞与明細出力
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub subPrintSyouyoMeisai()

        ' Replaced by the table SetPrintMeisaiColumn returns. That returned table is the one
        ' disposed in Finally.
        Dim Kyuyo As New DataTable

        Dim frmPre As New Report.frm_Preview            'プレビューの指定
        Dim cryrep As New Report.rep_KyuyoMeisai        'CrystalReportの指定


        Try
            Kyuyo = SetPrintMeisaiColumn()

            '0件チェック
            If Kyuyo.Rows.Count = 0 Then
                Message.showMessage("ERR0012", Text)
                Exit Sub
            End If

            cryrep.SetDataSource(Kyuyo)

            'CrystalReportのインスタンス作成
            Select Case MessageDialog.Show("賞与明細出力", "賞与明細を印刷しますか？", "印刷", "プレビュー", "キャンセル")
                Case MessageDialog.PRESS_BUTTON.CMD1            '印刷

                    ' Same print and preview handling as the transfer list: one uncollated copy of
                    ' all pages, or a preview, after which all three objects are disposed.
                    cryrep.PrintToPrinter(1, False, 0, 0)

                Case MessageDialog.PRESS_BUTTON.CMD2            'プレビュー

                    frmPre.PREVIEW(Me, cryrep, Kyuyo)

                Case MessageDialog.PRESS_BUTTON.CMD3            'キャンセル

                    Exit Sub

                Case Else

                    Exit Sub

            End Select

        Catch ex As Exception
            ' Errors from building the slip table, such as a non-numeric month, are also reported
            ' here rather than raised.
            Message.showMessage("ERR0019", Text)
        Finally

            Kyuyo.Dispose()
            cryrep.Dispose()
            frmPre.Dispose()

        End Try

    End Sub

    ''' <summary>
    ''' 振込一覧印刷用カラムセット
    ''' </summary>
    ''' <remarks></remarks>
    Private Function SetPrintFurikomiColumn() As DataSet

        ' Fills the FurikomiMaster detail table with one row per payable employee and
        ' FurikomiHeader with a single summary row, then returns the whole data set.
        Dim Furikomi As New Report.ds_Kyuyo

        Dim dt1 As DataTable = Furikomi.Tables("FurikomiMaster")
        Dim dt2 As DataTable = Furikomi.Tables("FurikomiHeader")
        Dim sum_Syoyo As Decimal = 0                                            '差引支給額の合計
        Dim intDataCount As Integer = 0                                         ' データ数

        Dim i As Integer

        Dim strMasterRecord(50, CSV_SYOUYO.MAX_ELEMENT) As String       'CSV__SYOUYOのレコード数-1(47-1)
        Call fncReadPrintData(strMasterRecord)

        ' A record is listed only if employee code, bank, branch and account number are all
        ' present. For example, with records 0 and 2 complete and record 1 missing its branch, the
        ' list numbers them 1 and 2 and the total is their two net pays.
        For i = 0 To fncGetDataCount() - 1

            Call subKillNumericZero(strMasterRecord, i)
            ' 空行ならカウントしない
            If Not (String.IsNullOrEmpty(strMasterRecord(i, CSV_SYOUYO.EMPLOYEE_CODE)) Or _
                    String.IsNullOrEmpty(strMasterRecord(i, CSV_SYOUYO.BANK)) Or _
                    String.IsNullOrEmpty(strMasterRecord(i, CSV_SYOUYO.SITEN)) Or _
                    String.IsNullOrEmpty(strMasterRecord(i, CSV_SYOUYO.KOUZA))) Then

                ' Relies on dt1 having no rows before the loop, so intDataCount is always the
                ' index of the row just added.
                dt1.Rows.Add(dt1.NewRow)
                ' Unlike the ledger, numbering counts listed rows, so it stays 1, 2, 3 with no
                ' gaps.
                dt1.Rows(intDataCount).Item(0) = intDataCount + 1
                dt1.Rows(intDataCount).Item(1) = strMasterRecord(i, CSV_SYOUYO.BANK)
                dt1.Rows(intDataCount).Item(2) = strMasterRecord(i, CSV_SYOUYO.SITEN)
                dt1.Rows(intDataCount).Item(4) = strMasterRecord(i, CSV_SYOUYO.KOUZA)
                dt1.Rows(intDataCount).Item(5) = strMasterRecord(i, CSV_SYOUYO.NAME)
                dt1.Rows(intDataCount).Item(6) = AddComma(strMasterRecord(i, CSV_SYOUYO.SASIHIKI_PAY))
                ' Only YOKIN values 0 and 1 map to an account-type label. Anything else leaves
                ' column 3 empty.
                If strMasterRecord(i, CSV_SYOUYO.YOKIN) = 0 Then
                    dt1.Rows(intDataCount).Item(3) = fncSubString_Colon("0:普通")
                ElseIf strMasterRecord(i, CSV_SYOUYO.YOKIN) = 1 Then
                    dt1.Rows(intDataCount).Item(3) = fncSubString_Colon("1:当座")
                Else
                    dt1.Rows(intDataCount).Item(3) = String.Empty
                End If

                '差引支給額の合計
                sum_Syoyo = sum_Syoyo + ToDecimal(strMasterRecord(i, CSV_SYOUYO.SASIHIKI_PAY))

                ' CSVのデータ数
                intDataCount = intDataCount + 1
            End If

        Next

        ' The header row is added even when no detail rows were listed. The caller's zero check
        ' looks only at FurikomiMaster.
        dt2.Rows.Add(dt2.NewRow) 'レコード行の追加
        dt2.Rows(0).Item(4) = m_strTitle(CSV_TITLE.YEAR) '年
        dt2.Rows(0).Item(0) = CInt(txt_Month.Text) '月
        dt2.Rows(0).Item(5) = txtWareki.Text
        dt2.Rows(0).Item(2) = m_strTitle(CSV_TITLE.COMPANY_NAME) '会社名
        ' AddComma is applied even to a zero sum. Unlike the ledger totals, this amount is never
        ' blanked.
        dt2.Rows(0).Item(3) = AddComma(sum_Syoyo) '合計額
        ' As in the ledger, the pay date comes from record 0 regardless of whether that record was
        ' listed.
        dt2.Rows(0).Item(1) = fncFormatYYYYMD(strMasterRecord(0, CSV_SYOUYO.PAY_DATE))
        SetPrintFurikomiColumn = Furikomi

    End Function


    ''' <summary>
    ''' 賞与明細印刷用カラムセット
    ''' </summary>
    ''' <remarks></remarks>
    Private Function SetPrintMeisaiColumn() As DataTable

        ' Builds a plain DataTable with one row per employee, carrying company, title, item names
        ' and amounts for the slip report.
        Dim Kyuyo As New DataTable

        Dim intIdx As Integer = 0                                                      ' カウンタ変数
        Dim strMasterRecord(50, CSV_SYOUYO.MAX_ELEMENT) As String       'CSV__SYOUYOのレコード数-1(47-1)
        Dim i As Integer

        ' Rows below are filled by position, so the Add order fixes which value lands in which
        ' named column. Index 28 is Sikyu_Name7 and 29 is Sikyu_Name1, even though they are added
        ' last.
        Kyuyo.Columns.Add("JigyosyoName", GetType(String))
        Kyuyo.Columns.Add("ReportTitle", GetType(String))
        Kyuyo.Columns.Add("JugyoinName", GetType(String))
        Kyuyo.Columns.Add("Sikyu_Name2", GetType(String))
        Kyuyo.Columns.Add("Sikyu_Name3", GetType(String))
        Kyuyo.Columns.Add("Sikyu_Name4", GetType(String))
        Kyuyo.Columns.Add("Sikyu_Name5", GetType(String))
        Kyuyo.Columns.Add("Sikyu_Name6", GetType(String))
        Kyuyo.Columns.Add("Koujyo_Name5", GetType(String))
        Kyuyo.Columns.Add("Koujyo_Name6", GetType(String))
        Kyuyo.Columns.Add("Koujyo_Name7", GetType(String))
        Kyuyo.Columns.Add("Sikyu_Value1", GetType(String))
        Kyuyo.Columns.Add("Sikyu_Value2", GetType(String))
        Kyuyo.Columns.Add("Sikyu_Value3", GetType(String))
        Kyuyo.Columns.Add("Sikyu_Value4", GetType(String))
        Kyuyo.Columns.Add("Sikyu_Value5", GetType(String))
        Kyuyo.Columns.Add("Sikyu_Value6", GetType(String))
        Kyuyo.Columns.Add("Sikyu_Value7", GetType(String))
        Kyuyo.Columns.Add("Koujyo_Value1", GetType(String))
        Kyuyo.Columns.Add("Koujyo_Value2", GetType(String))
        Kyuyo.Columns.Add("Koujyo_Value3", GetType(String))
        Kyuyo.Columns.Add("Koujyo_Value4", GetType(String))
        Kyuyo.Columns.Add("Koujyo_Value5", GetType(String))
        Kyuyo.Columns.Add("Koujyo_Value6", GetType(String))
        Kyuyo.Columns.Add("Koujyo_Value7", GetType(String))
        Kyuyo.Columns.Add("Sikyu_ValueTotal", GetType(String))
        Kyuyo.Columns.Add("Koujyo_ValueTotal", GetType(String))
        Kyuyo.Columns.Add("SashihikiShikyugaku", GetType(String))
        Kyuyo.Columns.Add("Sikyu_Name7", GetType(String))
        Kyuyo.Columns.Add("Sikyu_Name1", GetType(String))

        ' CSVファイル情報の取得
        Call fncReadPrintData(strMasterRecord)

        ' データ作成
        For i = 0 To fncGetDataCount() - 1

            ' strMasterRecord is local to each builder and filled by its own fncReadPrintData
            ' call, so this per-row step is repeated in all three reports.
            Call subKillNumericZero(strMasterRecord, i)
            ' 空行ならカウントしない
            If Not (String.IsNullOrEmpty(strMasterRecord(i, CSV_SYOUYO.EMPLOYEE_CODE))) Then

                ' intIdx counts added rows only, so Rows(intIdx) is always the row just added.
                Kyuyo.Rows.Add(Kyuyo.NewRow) 'レコード行の追加

                ' 基本情報
                Kyuyo.Rows(intIdx).Item(0) = m_strTitle(CSV_TITLE.COMPANY_NAME)                                ' 会社名
                ' For example, a YEAR entry of "6" and a month box of "07" give "6 年 7 月分 賞与明細",
                ' since CInt drops the leading zero.
                Kyuyo.Rows(intIdx).Item(1) = m_strTitle(CSV_TITLE.YEAR) & " 年 " & CInt(txt_Month.Text) & " 月分 賞与明細"

                Kyuyo.Rows(intIdx).Item(2) = strMasterRecord(i, CSV_SYOUYO.NAME)         '氏名

                ' Index 29 is Sikyu_Name1, so the first pay line is labelled with this fixed text
                ' rather than a title from m_strTitle.
                Kyuyo.Rows(intIdx).Item(29) = "支給額"

                '支給行のタイトル
                Kyuyo.Rows(intIdx).Item(3) = m_strTitle(CSV_TITLE.SYOUYO_SIKYU_TITLE_02)
                Kyuyo.Rows(intIdx).Item(4) = m_strTitle(CSV_TITLE.SYOUYO_SIKYU_TITLE_03)
                Kyuyo.Rows(intIdx).Item(5) = m_strTitle(CSV_TITLE.SYOUYO_SIKYU_TITLE_04)
                Kyuyo.Rows(intIdx).Item(6) = m_strTitle(CSV_TITLE.SYOUYO_SIKYU_TITLE_05)
                Kyuyo.Rows(intIdx).Item(7) = m_strTitle(CSV_TITLE.SYOUYO_SIKYU_TITLE_06)
                ' Index 28 is Sikyu_Name7. Together with index 17 (Sikyu_Value7) being left empty,
                ' the seventh pay item never shows on a slip.
                Kyuyo.Rows(intIdx).Item(28) = String.Empty

                Kyuyo.Rows(intIdx).Item(8) = m_strTitle(CSV_TITLE.SYOUYO_KOUJYO_TITLE_05)
                Kyuyo.Rows(intIdx).Item(9) = m_strTitle(CSV_TITLE.SYOUYO_KOUJYO_TITLE_06)
                Kyuyo.Rows(intIdx).Item(10) = m_strTitle(CSV_TITLE.SYOUYO_KOUJYO_TITLE_07)


                '支給額
                Kyuyo.Rows(intIdx).Item(11) = AddComma(strMasterRecord(i, CSV_SYOUYO.SIKYU_01))
                Kyuyo.Rows(intIdx).Item(12) = AddComma(strMasterRecord(i, CSV_SYOUYO.SIKYU_02))
                Kyuyo.Rows(intIdx).Item(13) = AddComma(strMasterRecord(i, CSV_SYOUYO.SIKYU_03))
                Kyuyo.Rows(intIdx).Item(14) = AddComma(strMasterRecord(i, CSV_SYOUYO.SIKYU_04))
                Kyuyo.Rows(intIdx).Item(15) = AddComma(strMasterRecord(i, CSV_SYOUYO.SIKYU_05))
                Kyuyo.Rows(intIdx).Item(16) = AddComma(strMasterRecord(i, CSV_SYOUYO.SIKYU_06))
                Kyuyo.Rows(intIdx).Item(17) = String.Empty

                '控除額
                Kyuyo.Rows(intIdx).Item(18) = AddComma(strMasterRecord(i, CSV_SYOUYO.KOUJYO_01))
                Kyuyo.Rows(intIdx).Item(19) = AddComma(strMasterRecord(i, CSV_SYOUYO.KOUJYO_02))
                Kyuyo.Rows(intIdx).Item(20) = AddComma(strMasterRecord(i, CSV_SYOUYO.KOUJYO_03))
                Kyuyo.Rows(intIdx).Item(21) = AddComma(strMasterRecord(i, CSV_SYOUYO.KOUJYO_04))
                Kyuyo.Rows(intIdx).Item(22) = AddComma(strMasterRecord(i, CSV_SYOUYO.KOUJYO_05))
                Kyuyo.Rows(intIdx).Item(23) = AddComma(strMasterRecord(i, CSV_SYOUYO.KOUJYO_06))
                Kyuyo.Rows(intIdx).Item(24) = AddComma(strMasterRecord(i, CSV_SYOUYO.KOUJYO_07))
                '支給額合計
                Kyuyo.Rows(intIdx).Item(25) = AddComma(strMasterRecord(i, CSV_SYOUYO.TOTAL_PAYMENT))


                Kyuyo.Rows(intIdx).Item(26) = AddComma(strMasterRecord(i, CSV_SYOUYO.TOTAL_KOUJYO))
                Kyuyo.Rows(intIdx).Item(27) = AddComma(strMasterRecord(i, CSV_SYOUYO.SASIHIKI_PAY))

                intIdx = intIdx + 1
            Else
                Continue For
            End If

        Next
        ' The caller owns the returned table and disposes it after printing or preview.
        SetPrintMeisaiColumn = Kyuyo

    End Function


End Class
