' Backs the bonus entry form. It loads company settings and per-employee data from CSV files into
' the 50-row grid buffer m_strData, recalculates social insurance, employment insurance,
' withholding tax and totals for each row, and writes the buffer back as an encrypted CSV file.
' subInitReadData runs first: it fills m_strTitle from the company file and builds the calculator
' objects that the per-row calculations later use. subReadData then loads the month's bonus file
' and merges it with the employee master through subSetData, or in inquiry mode reads the saved
' file as it stands. Both paths end in subShowCSVData, and subWriteCSVData recalculates every row
' through subSetTekiyou before saving.
Option Strict Off
Option Explicit On

Imports System.Data
Imports Library
Imports Library.Common

Partial Public Class frm_Syouyo
    Inherits System.Windows.Forms.Form

    '社会保険計算クラス

    '-------------------------------------------------------------
    ' Member
    '-------------------------------------------------------------

    '-------------------------------------------------------------
    ' Name       : 支給月チェック(保存時)
    ' Description: 支給月の妥当性をチェックする
    ' Parameter  : なし
    ' Return     : エラー:True 正常:False
    '-------------------------------------------------------------
    Private Function fncCheckMonth_Save() As Boolean

        Dim strMsgId As String

        '支給月の桁数・範囲チェック
        strMsgId = Library.CommonLibrary.fncIsValidDigit(txt_Month.Text, 2, 1, 12, False)

        ' fncIsValidDigit yields an empty string when the text passes; otherwise its result is the
        ' message id that is shown. After a pass the month is reformatted to two digits, so "5"
        ' becomes "05", which the joined year-month comparisons below need in order to compare
        ' correctly.
        If String.Empty <> strMsgId Then
            'エラーメッセージを表示
            Library.Message.showMessage(strMsgId, Me.Text)
            '支給月にフォーカスを設定
            txt_Month.Focus()
            txt_Month.SelectAll()
            Return True
        Else
            '2桁にフォーマット
            txt_Month.Text = String.Format("{0:00}", Decimal.Parse(txt_Month.Text))
        End If

        ' Only input mode can save; any other status returns True without a message. In input mode
        ' the entered year and month, joined as yyyymm, must not be earlier than the processing
        ' year-month in m_strTitle. They must also equal m_inputDate, the year-month that the
        ' current data was entered under.
        Select Case m_inputStatus
            Case INPUT_STATUS.INPUT
                '処理年月より前の年月が入力された場合はエラーとする
                If CInt(m_strTitle(CSV_TITLE.YEAR) & m_strTitle(CSV_TITLE.MONTH)) > CInt(txt_Year.Text & txt_Month.Text) Then
                    Library.Message.showMessage("ERR0010", Me.Text)
                    txt_Month.Focus()
                    txt_Month.SelectAll()
                    Return True
                End If

                '入力中の年月が変わっていた場合はエラーとする
                If m_inputDate <> (txt_Year.Text & txt_Month.Text) Then
                    'エラーメッセージを表示する
                    Library.Message.showMessage("ERR0013", Me.Text)
                    txt_Month.Focus()
                    txt_Month.SelectAll()
                    Return True
                End If
            Case Else
                Return True
        End Select

        '入力年月を保持する
        m_inputDate = txt_Year.Text & txt_Month.Text

        Return False

    End Function
    '-------------------------------------------------------------
    ' Name       : データ読み込み
    ' Description: データの読み込み
    ' Parameter  : なし
    ' Return     : なし
    '-------------------------------------------------------------
    Private Sub subReadData()

        'ファイル名を取得
        m_strSyouyoFile = Library.CommonLibrary.GetCSVFileName(CSV_KIND.SYOUYO, CInt(Me.txt_Year.Text), CInt(Me.txt_Month.Text))

        ' Input mode merges the employee master with the month's bonus file. When that file does
        ' not exist, the buffer is cleared and only employee data is loaded, which gives blank
        ' rows to fill. Inquiry mode loads the saved file straight into m_strData and then
        ' switches grid operation through subSwitchGridMask. A failed read in either mode, or any
        ' other status, exits before subShowCSVData, so the screen is not redrawn.
        Select Case Me.m_inputStatus
            Case INPUT_STATUS.INPUT
                If My.Computer.FileSystem.FileExists(m_strDataDirectory & m_strSyouyoFile) Then
                    'データの読み込み
                    If Not fncReadCSVData(m_strDataDirectory & m_strSyouyoFile, False) Then Exit Sub
                Else
                    '空データの設定
                    Call subBufClear()
                    'データの読み込み
                    If Not fncReadCSVData(m_strDataDirectory & m_strSyouyoFile, True) Then Exit Sub
                End If
            Case INPUT_STATUS.INQUIRY
                If (fncReadInquiryData() = False) Then
                    Library.Message.showMessage("ERR0012", Me.Text)
                    txt_Month.Focus()
                    txt_Month.SelectAll()
                    Exit Sub
                Else
                    '操作の切り替え
                    Call subSwitchGridMask()
                    hsb_input.Focus()
                End If
            Case Else
                Exit Sub
        End Select

        'データの表示
        Call subShowCSVData()
    End Sub
    '-------------------------------------------------------------
    ' Name       : 摘要データの設定
    ' Description: 摘要データの設定
    ' Parameter  : p_intEmp_Cnt 行番号
    ' Return     : なし
    '-------------------------------------------------------------
    Private Sub subSetTekiyou(ByVal p_intEmp_Cnt As Integer)

        '社会保険区分で摘要を設定する
        Call subSetSyakai(p_intEmp_Cnt)

        '雇用保険加入区分で摘要を設定する
        Call subSetKoyou(p_intEmp_Cnt)

        '源泉所得税の設定
        Call subSetGensen(p_intEmp_Cnt)

        '支給額、控除額の集計を計算
        Call subSumSikyu(p_intEmp_Cnt)

    End Sub
    '-------------------------------------------------------------
    ' Name       : 支給額控除額の集計
    ' Description: 支給額、控除額の合計を求め差引額を計算する
    ' Parameter  : p_intEmp_Cnt 行番号
    ' Return     : なし
    '-------------------------------------------------------------
    Private Sub subSumSikyu(ByVal p_intEmp_Cnt As Integer)

        ' Totals are rebuilt from the row's columns on each call. Payments are columns 4 to 9
        ' (basic pay and the five payment items, not commuting allowance in column 10), and
        ' deductions are columns 11 to 17. For example, 200000 basic pay plus 30000 in one payment
        ' item gives 230000 in column 3; deductions of 15000 then give 15000 in column 18 and
        ' 215000 in column 19.
        Dim decWork As Decimal
        Dim decSikyu As Decimal
        Dim decKoujyo As Decimal

        decSikyu = 0
        decKoujyo = 0

        '支給額を求める
        For i As Integer = 0 To 5
            decSikyu = decSikyu + CommonLibrary.ToDecimal(m_strData(p_intEmp_Cnt, i + 4))
        Next

        '控除額を求める
        For i As Integer = 0 To 6
            decKoujyo = decKoujyo + CommonLibrary.ToDecimal(m_strData(p_intEmp_Cnt, i + 11))
        Next

        ' A zero total is stored as an empty string rather than "0". A net of exactly zero, such
        ' as equal payments and deductions, is blank as well.
        If decSikyu = 0 Then
            m_strData(p_intEmp_Cnt, 3) = String.Empty
        Else
            m_strData(p_intEmp_Cnt, 3) = CStr(decSikyu)
        End If
        If decKoujyo = 0 Then
            m_strData(p_intEmp_Cnt, 18) = String.Empty
        Else
            m_strData(p_intEmp_Cnt, 18) = CStr(decKoujyo)
        End If
        decWork = decSikyu - decKoujyo
        If decWork = 0 Then
            m_strData(p_intEmp_Cnt, 19) = String.Empty
        Else
            m_strData(p_intEmp_Cnt, 19) = CStr(decWork)
        End If

    End Sub
    '-------------------------------------------------------------
    ' Name       : 社会保険の設定
    ' Description: 社会保険の設定
    ' Parameter  : p_intEmp_Cnt 行番号
    ' Return     : なし
    '-------------------------------------------------------------
    Public Sub subSetSyakai(ByVal p_intEmp_Cnt As Integer)

        Dim decWork As Decimal

        ' The social insurance class in column 33 is matched against the first column of
        ' strSyakaiHoken_Data. Entry 2 leaves health insurance (11) and pension (12) untouched,
        ' entry 1 clears both, entry 0 recomputes both from the gross in column 3, and
        ' unrecognised values clear both. The gross read here is whatever column 3 held before
        ' this call, because subSetTekiyou refreshes totals only afterwards through subSumSikyu.
        Select Case Me.m_strData(p_intEmp_Cnt, 33)
            Case strSyakaiHoken_Data(2, 0)
                Exit Sub
            Case strSyakaiHoken_Data(1, 0)
                '社会保険料の加入区分が「1 未加入」の場合は、健康保険及び厚生年金は設定しない
                Me.m_strData(p_intEmp_Cnt, 11) = String.Empty
                Me.m_strData(p_intEmp_Cnt, 12) = String.Empty

            Case strSyakaiHoken_Data(0, 0)
                '健康保険
                decWork = m_SyakaiCalc.fncKenkoHoken(Me.m_strData(p_intEmp_Cnt, 35), Me.m_strData(p_intEmp_Cnt, 3))
                ' Health insurance is computed from the long-term care class in column 35 and the
                ' gross; a zero premium is stored as blank.
                If decWork = 0 Then
                    Me.m_strData(p_intEmp_Cnt, 11) = String.Empty
                Else
                    Me.m_strData(p_intEmp_Cnt, 11) = CStr(decWork)
                End If

                '厚生年金
                decWork = m_SyakaiCalc.fncKouseiNenkin(Me.m_strData(p_intEmp_Cnt, 33), Me.m_strData(p_intEmp_Cnt, 3))
                ' Pension is computed from the social insurance class in column 33 and the same
                ' gross, and is blanked when zero.
                If decWork = 0 Then
                    Me.m_strData(p_intEmp_Cnt, 12) = String.Empty
                Else
                    Me.m_strData(p_intEmp_Cnt, 12) = CStr(decWork)
                End If

            Case Else
                'それ以外の場合は健康保険及び厚生年金は設定しない
                Me.m_strData(p_intEmp_Cnt, 11) = String.Empty
                Me.m_strData(p_intEmp_Cnt, 12) = String.Empty
        End Select

    End Sub
    '-------------------------------------------------------------
    ' Name       : 源泉所得税の設定
    ' Description: 源泉所得税の設定
    ' Parameter  : p_intEmp_Cnt  行番号
    ' Return     : なし
    '-------------------------------------------------------------
    Private Sub subSetGensen(ByVal p_intEmp_Cnt As Integer)

        Dim decWork As Decimal
        ' Column 38 holds the withholding kind. Kind 2 keeps whatever tax is already in column 14,
        ' kinds 0 and 1 recompute it through fncGetGensen, and other values clear it. Because
        ' subSetTekiyou calls this after the insurance setters, the tax uses the freshly set
        ' columns 11 to 13.
        Select Case Me.m_strData(p_intEmp_Cnt, 38)
            Case strGensenKind_Data(2, 0)
                '何もしない
                Exit Sub
            Case strGensenKind_Data(0, 0), strGensenKind_Data(1, 0)
                decWork = fncGetGensen(p_intEmp_Cnt)
                If decWork = 0 Then
                    Me.m_strData(p_intEmp_Cnt, 14) = String.Empty
                Else
                    Me.m_strData(p_intEmp_Cnt, 14) = CStr(decWork)
                End If
            Case Else
                'それ以外の場合は所得税は設定しない
                Me.m_strData(p_intEmp_Cnt, 14) = String.Empty
        End Select
    End Sub
    '-------------------------------------------------------------
    ' Name       : 源泉所得税の取得
    ' Description: 源泉所得税を計算する
    ' Parameter  : p_intEmp_Cnt 社員配列添字
    ' Return     : 源泉所得税
    '-------------------------------------------------------------
    Private Function fncGetGensen(ByVal p_intEmp_Cnt As Integer)

        Dim decHuyou As Decimal         ' 扶養親族数
        Dim decGensen As Decimal        ' 源泉所得税
        Dim decKenpo As Decimal         ' 健康保険
        Dim decTuki As Decimal          ' 支給額
        Dim decNenkin As Decimal        ' 厚生年金
        Dim decKoyou As Decimal         ' 雇用保険

        decHuyou = CommonLibrary.ToDecimal(Me.m_strData(p_intEmp_Cnt, 37))  ' 扶養親族数を取得する

        decKenpo = CommonLibrary.ToDecimal(Me.m_strData(p_intEmp_Cnt, 11))  ' 健康保険を取得する

        decNenkin = CommonLibrary.ToDecimal(Me.m_strData(p_intEmp_Cnt, 12)) ' 厚生年金を取得する

        decKoyou = CommonLibrary.ToDecimal(m_strData(p_intEmp_Cnt, 13))     ' 雇用保険を取得する

        decTuki = CommonLibrary.ToDecimal(m_strData(p_intEmp_Cnt, 3))       ' 支給額を取得する

        ' The taxable amount is the gross minus the three insurance deductions. For example, a
        ' gross of 300000 with health 15000, pension 27000 and employment 900 passes 257100 to the
        ' calculator. The calculator also receives the kind, column 45 as a number and the
        ' dependant count as a string.
        decTuki = decTuki - (decKenpo + decNenkin + decKoyou)

        '源泉種別ごとの計算を行う
        decGensen = m_GensenCalc.GetGensen(Me.m_strData(p_intEmp_Cnt, 38), decTuki, CommonLibrary.ToDecimal(Me.m_strData(p_intEmp_Cnt, 45)), CStr(decHuyou))

        ' A result of zero or below is returned as 0, so a negative amount never reaches column
        ' 14.
        If 0 < decGensen Then
            Return decGensen
        End If

        Return 0D

    End Function
    '-------------------------------------------------------------
    ' Name       : 雇用保険の摘要設定
    ' Description: 雇用保険加入区分で摘要を設定する
    ' Parameter  : p_intEmp_Cnt 行番号
    ' Return     : なし
    '-------------------------------------------------------------
    Private Sub subSetKoyou(ByVal p_intEmp_Cnt As Integer)

        Dim decWork As Decimal
        ' Column 36 is the employment insurance enrolment class. Entry 1 clears column 13, and
        ' entry 0 computes the premium from the gross in column 3 and blanks a zero result. Entry
        ' 2 leaves the stored value as it was, and anything else clears it.
        Select Case Me.m_strData(p_intEmp_Cnt, 36)
            Case strKoyouHoken_Data(1, 0)
                '雇用保険加入区分が「加入対象外」の場合は、雇用保険は設定しない
                Me.m_strData(p_intEmp_Cnt, 13) = ""
            Case strKoyouHoken_Data(0, 0)
                decWork = m_SyakaiCalc.fncKoyouHoken(Me.m_strData(p_intEmp_Cnt, 3))
                If decWork = 0 Then
                    Me.m_strData(p_intEmp_Cnt, 13) = ""
                Else
                    Me.m_strData(p_intEmp_Cnt, 13) = CStr(decWork)
                End If
            Case strKoyouHoken_Data(2, 0)
                '何もしない
            Case Else
                'それ以外の場合は雇用保険は設定しない
                Me.m_strData(p_intEmp_Cnt, 13) = ""
        End Select
    End Sub
    '-------------------------------------------------------------
    ' Name       : データ書き込み処理
    ' Description: データ書き込み処理(csv)
    ' Parameter  : なし
    ' Return     : なし
    '-------------------------------------------------------------
    Private Sub subWriteCSVData()

        Dim strWriteBuf As String
        Dim i As Integer
        Dim strWork As String

        ' 全行削除のチェック
        Try
            ' When every row counts as deleted there is nothing to save, so the month's file is
            ' removed and nothing is written. A failure in the count or the delete shows ERR0013
            ' and keeps m_blnChanged, so the data still counts as unsaved.
            If fncGetDeleteCnt() = fncGetDataCount() Then
                '全行削除（書き込み不要）
                If My.Computer.FileSystem.FileExists(m_strDataDirectory & m_strSyouyoFile) Then
                    My.Computer.FileSystem.DeleteFile(m_strDataDirectory & m_strSyouyoFile)
                End If
                Exit Sub
            End If
        Catch ex As Exception
            Library.Message.showMessage("ERR0013", Me.Text)
            cmd_Save.Focus()
            Exit Sub
        End Try

        ' タイトルデータ
        strWriteBuf = CommonHenkan.EncryptString("""事業所コード"",""支給日"",""社員コード"",""総支給額"",""基本給"",""支給内容1"",""支給内容2"",""支給内容3"",""支給内容4"",""支給内容5"",""通勤手当"",""健康保険"",""厚生年金"",""雇用保険"",""所得税"",""控除内容1"",""控除内容2"",""控除内容3"",""総控除金額"",""差引支給額"",""氏名"",""フリガナ"",""所属部課"",""役職名"",""郵便番号"",""住所1"",""住所2"",""性別"",""生年月日"",""銀行名"",""支店名"",""預金種別"",""口座番号"",""社会保険区分"",""標準報酬額"",""介護保険区分"",""雇用保険加入区分"",""扶養親族数"",""源泉種別"",""労災保険区分"",""雇用保険区分"",""住民税6月分"",""住民税6月以外"",""退職年月日"",""処理年月""")
        ' The header line is encrypted as a whole, whereas each data line is built from separately
        ' encrypted fields joined by plain commas.
        strWriteBuf = strWriteBuf & vbCrLf
        ' データ作成
        For i = 0 To 49
            ' All 50 rows are recalculated before the filter, so rows that are then skipped are
            ' refreshed too.
            Call subSetTekiyou(i)

            ' Only rows with an employee code in column 2 and no delete flag are written. Each
            ' written row first gets the pay date from row 0, so every saved row carries the same
            ' date.
            If Me.m_strData(i, 2) <> "" And Me.m_blnDeleteFlg(i) = False Then
                ' 数値項目にゼロを設定する
                subSetNumericZero(i)

                ' 支給日にタイトル部分の支給日を設定
                m_strData(i, 1) = m_strData(0, 1)

                ' Columns 0 to 44 are written in order, each wrapped in double quotes after
                ' KillComma and then encrypted. This gives 45 fields that line up with the 45
                ' header names; column 45 stays in memory only.
                For j As Integer = 0 To 45
                    If j <> 45 Then ' 登録順を表す項目はCSVに書き込まない
                        strWork = """" & CommonLibrary.KillComma(m_strData(i, j)) & """"
                        strWork = CommonHenkan.EncryptString(strWork)
                        strWriteBuf &= strWork & ","
                    End If
                Next
                ' InStrRev returns the 1-based position of the last comma, so Remove from that
                ' position minus one drops the trailing separator. For example, in "a,b," the last
                ' comma is at 4 and Remove(3) leaves "a,b".
                strWriteBuf = strWriteBuf.Remove(InStrRev(strWriteBuf, ",") - 1) & vbCrLf
            End If

        Next

        'ファイルの書き込みに失敗した場合はエラー
        Try
            ' CsvControl writes the whole buffer in one call. On any exception ERR0013 is shown
            ' and the method returns before m_blnChanged is cleared, so a failed save still counts
            ' as unsaved.
            Dim csvWriter As New CsvControl(m_strDataDirectory & m_strSyouyoFile)

            csvWriter.Write(strWriteBuf)
        Catch ex As Exception
            Library.Message.showMessage("ERR0013", Me.Text)
            cmd_Save.Focus()
            Return
        End Try

        '変更フラグを落とす
        Me.m_blnChanged = False

    End Sub
    '-------------------------------------------------------------
    ' Name       : データ読み込み関数
    ' Description: データの読み込み処理
    ' Parameter  : なし
    ' Return     : なし
    '-------------------------------------------------------------
    Private Sub subInitReadData()

        '会社基本データの読込
        If Not fncReadCSVCompany() Then
            ' A failed company read sets the status to ERR, which the status checks in this class
            ' treat as neither input nor inquiry, and then closes the form. The later steps build
            ' the file name and the calculators from m_strTitle, which only that read fills.
            m_inputStatus = INPUT_STATUS.ERR
            Library.Message.showMessage("ERR0018", Me.Text)
            Me.Close()
            Exit Sub
        End If

        '賞与データのファイル名を取得
        m_strSyouyoFile = Library.CommonLibrary.GetCSVFileName(CSV_KIND.SYOUYO, m_strTitle(CSV_TITLE.YEAR), m_strTitle(CSV_TITLE.MONTH))

        '計算クラスを生成する
        If Not fncReadZeigakuData() Then
            ' fncReadZeigakuData has already set ERR and shown its own message, so this branch
            ' only closes the form.
            Me.Close()
            Exit Sub
        End If

        'データを表示
        Call subShowCSVData()

    End Sub
    '-------------------------------------------------------------
    ' Name       : 計算クラス生成処理
    ' Description: 社会保険・源泉所得税の計算クラスを生成する
    ' Parameter  : なし
    ' Return     : OK:True NG:False
    '-------------------------------------------------------------
    Private Function fncReadZeigakuData()

        ' The four rates come from the bonus pension, health and care rate entries and the
        ' employment rate entry of m_strTitle. CDec throws on text that is not a number, which
        ' lands in the Catch with status ERR and message ERR0002. The calculators built here are
        ' the ones that subSetSyakai, subSetKoyou and fncGetGensen call.
        Try
            '計算クラスの生成
            m_SyakaiCalc = New Library.SyakaiHoken_Calc(CDec(m_strTitle(CSV_TITLE.SYOUYO_KOUSEI_RATE)), CDec(m_strTitle(CSV_TITLE.SYOUYO_KENKO_RATE)), CDec(m_strTitle(CSV_TITLE.SYOUYO_KAIGO_RATE)), CDec(m_strTitle(CSV_TITLE.KOYOU_RATE)))
            m_HousyuCalc = New Library.Housyu_Calc()
            m_GensenCalc = New Library.SyouyoGensen_Calc()

        Catch ex As Exception

            m_inputStatus = INPUT_STATUS.ERR

            '計算クラスの生成に失敗した場合はエラー
            Library.Message.showMessage("ERR0002", Me.Text)
            Return False
        End Try

        Return True

    End Function
    '-------------------------------------------------------------
    ' Name       : データ照会処理
    ' Description: データの読み込み
    ' Parameter  : なし
    ' Return     : 成功:True 失敗:False
    '-------------------------------------------------------------
    Private Function fncReadInquiryData() As Boolean

        Dim m_csvReadFile As Library.CsvControl

        'ファイル名の取得
        Dim strFileName As String = Library.CommonLibrary.GetCSVFileName(CSV_KIND.SYOUYO, Decimal.Parse(Me.txt_Year.Text), Decimal.Parse(Me.txt_Month.Text))

        'ファイルが存在しない場合はエラー
        If My.Computer.FileSystem.FileExists(m_strDataDirectory & strFileName) = False Then
            ' A missing file returns False, and subReadData then shows ERR0012.
            Return False
        End If

        m_csvReadFile = New Library.CsvControl(m_strDataDirectory & strFileName)

        ' Unlike input mode, the saved file goes straight into m_strData with no employee merge
        ' and no recalculation; any read exception becomes False.
        Try
            '基本データを読み込む
            Call m_csvReadFile.Read(m_strData, 2, 50)
        Catch ex As Exception
            Return False
        End Try

        Return True

    End Function
    '-------------------------------------------------------------
    ' Name       : CSV会社基本データ読み込み処理
    ' Description: 基本情報ファイルから情報を取得する
    ' Parameter  : なし
    ' Return     : 失敗:False 成功:True
    '-------------------------------------------------------------
    Private Function fncReadCSVCompany() As Boolean

        Dim dt As New System.Data.DataTable
        Dim dr As DataRow

        ' The company file is copied to a temporary TEMP.csv, which csvReader queries by company
        ' code. Single quotes in the code are doubled so that it stays one literal. The Finally
        ' removes the temporary file whether the query succeeds, fails or returns.
        Using sr As New Library.csvReader(m_strCompanyDirectory)

            sr.Open()

            Try
                Library.TempCreate.csvRead(JigyoshoFilePass, m_strCompanyDirectory)

                '事業所コードをもとに参照する
                dt = sr.ExecuteReader("SELECT *  FROM TEMP.csv  WHERE 事業所コード = '" & Replace(Library.Common.strCompanyCode, "'", "''") & "'")

                ' When no row matches, Rows(0) throws and the function returns False.
                dr = dt.Rows(0)

            Catch ex As Exception
                Return False
            Finally
                Library.TempCreate.TempDelete()
            End Try

            'データパラメータの反映処理

            '基本情報をタイトル配列に設定
            Try
                ' Company columns 0 to 35 fill m_strTitle by position. Column 36 is a string whose
                ' first four characters are the year and next two the month; it also fills the
                ' year box. A shorter value makes Substring throw, and the read returns False.
                For i As Integer = 0 To 35
                    m_strTitle(i) = dt.Rows(0).Item(i).ToString
                Next

                txt_Year.Text = dt.Rows(0).Item(36).ToString.Substring(0, 4)

                '処理年
                m_strTitle(CSV_TITLE.YEAR) = dt.Rows(0).Item(36).ToString.Substring(0, 4)
                '処理月
                m_strTitle(CSV_TITLE.MONTH) = dt.Rows(0).Item(36).ToString.Substring(4, 2)

            Catch ex As Exception
                Return False
            End Try

        End Using

        Return True

    End Function
    '-------------------------------------------------------------
    ' Name       : CSVデータ読み込み処理
    ' Description: CSVファイルから情報を取得する
    ' Parameter  : p_strFileName         ファイル名
    '              p_blnReadKojinOnly    個人データのみ読み込む指定
    ' Return     : 失敗:False 成功:True
    '-------------------------------------------------------------
    Private Function fncReadCSVData(ByVal p_strFileName As String, ByVal p_blnReadKojinOnly As Boolean) As Boolean

        ' The result defaults to True through the function name, so only the two explicit failures
        ' return False. The employee file always comes from m_strEmployeeFile, whatever
        ' p_strFileName is.
        fncReadCSVData = True
        Dim strKojinDat(50, 27) As String
        Dim strSyouyoDat(50, CSV_SYOUYO.MAX_ELEMENT) As String
        Dim csvReadKojinFile As New Library.CsvControl(m_strDataDirectory & m_strEmployeeFile)
        Dim csvReadSyouyoFile As New Library.CsvControl(p_strFileName)

        Try
            ' The employee master is required, and a read failure shows ERR0016.
            Call csvReadKojinFile.Read(strKojinDat, 2, 50)
        Catch ex As Exception
            Library.Message.showMessage("ERR0016", Me.Text)
            Return False
        End Try
        Try
            ' In kojin-only mode a failed bonus read is ignored and the merge goes on with
            ' whatever strSyouyoDat holds; in full mode it shows ERR0012 and stops.
            Call csvReadSyouyoFile.Read(strSyouyoDat, 2, 50)
        Catch ex As Exception
            ' 個人データのみ読み込む場合は明細書ファイルが無くてもよい
            If Not p_blnReadKojinOnly Then
                Library.Message.showMessage("ERR0012", Me.Text)
                Return False
            End If
        End Try

        ' Loading counts as unchanged, so the change flag is reset after the merge.
        Call subSetData(strSyouyoDat, strKojinDat, p_blnReadKojinOnly)

        '変更フラグを初期設定に戻す
        Me.m_blnChanged = False

    End Function
    '-------------------------------------------------------------
    ' Name       : 表示用データの準備
    ' Description: 社員基本ファイルと支給明細書情報を基に処理データを作成する
    ' Parameter  : strSyouyo             明細書情報(既に登録されているもの)
    '              strKojin              社員基本情報(処理対象データ)
    '              p_blnReadKojinOnly    個人データのみ読み込む指定
    ' Return     : なし
    '-------------------------------------------------------------
    Private Sub subSetData(ByVal strSyouyo(,) As String, ByVal strKojin(,) As String, ByVal p_blnReadKojinOnly As Boolean)

        ' Output rows are packed from 0. Employees found in the bonus file take rows in
        ' employee-file order, and unmatched ones follow. For example, if master rows 0, 1 and 3
        ' are active and only 1 is in the bonus file, row 0 gets employee 1 and rows 1 and 2 get
        ' employees 0 and 3.
        Dim m_NewdataIndex As Integer
        Dim m_NotExistCnt As Integer
        Dim m_NotExistIndex(50) As Integer

        ' In kojin-only mode the buffer is left as it is, because subReadData cleared it before
        ' calling.
        If p_blnReadKojinOnly = False Then
            Call subBufClear()
        End If

        m_NotExistCnt = 0
        m_NewdataIndex = 0

        ' 社員基本情報の件数は最大50件
        For p_intKojin_index As Integer = 0 To 49
            ' 退職していない有効な社員のみ対象
            If "" = strKojin(p_intKojin_index, 24) And "" <> strKojin(p_intKojin_index, 0) Then

                ' Only employees with an empty retirement field in master column 24 and a code in
                ' column 0 are placed, so retired or blank master rows never appear.
                If fncSetExistData(m_NewdataIndex, p_intKojin_index, strSyouyo, strKojin, p_blnReadKojinOnly) Then
                    ' この社員は新しいデータ番号にデータがセットされる
                    m_NewdataIndex += 1
                Else
                    ' 支給明細書に未登録のデータは最後にまとめて表示
                    m_NotExistIndex(m_NotExistCnt) = p_intKojin_index
                    m_NotExistCnt += 1
                End If
            End If
        Next

        Call subAddNotExistData(m_NewdataIndex, m_NotExistCnt, m_NotExistIndex, strKojin)

        ' Every row is recalculated after placement, including rows no employee was placed in.
        For i As Integer = 0 To 49
            Call subSetTekiyou(i)
        Next

    End Sub
    '-------------------------------------------------------------
    ' Name       : 既存データのセット
    ' Description: 既存データをセットする
    ' Parameter  : intTargetIndex     セット対象の配列添字
    '            : intEmpIndex        社員基本データの配列添字
    '            : strSyouyo          セット元の支給明細書配列変数
    '            : strKojin           セット元社員基本配列変数
    '            : p_blnReadKojinOnly 個人データのみ読み込む指定
    ' Return     : Boolean        True 成功(セット実施) False 失敗
    '-------------------------------------------------------------
    Private Function fncSetExistData(ByVal intTargetIndex As Integer, _
                                     ByVal intEmpIndex As Integer, _
                                     ByVal strSyouyo(,) As String, _
                                     ByVal strKojin(,) As String, _
                                     ByVal p_blnReadKojinOnly As Boolean) As Boolean

        Dim m_NotExistCnt As Integer
        Dim m_NotExistIndex(50) As Integer

        m_NotExistCnt = 0

        ' The bonus rows are scanned for the employee code in column 2, and the first match is
        ' used. A code that appears twice in the bonus file therefore uses its earliest row.
        For i As Integer = 0 To 49
            If strKojin(intEmpIndex, 0) = strSyouyo(i, 2) Then
                ' 支給明細のデータを設定
                If p_blnReadKojinOnly = False Then
                    ' 支給・控除データを設定
                    For j As Integer = 3 To 18
                        ' Amounts in columns 3 to 18 come from the saved bonus row. The pay date
                        ' comes from bonus row 0, so all merged rows share the first saved row's
                        ' date.
                        m_strData(intTargetIndex, j) = strSyouyo(i, j)
                    Next
                    m_strData(intTargetIndex, 1) = strSyouyo(0, 1)
                End If

                ' 社員の基本情報を設定する
                For j As Integer = 1 To 26
                    ' Master columns 1 to 26 land in buffer columns 20 to 45; for example, master
                    ' column 1 goes to column 20. Columns 44 and 45 are then overwritten with the
                    ' processing year-month and master column 25.
                    m_strData(intTargetIndex, j + 19) = strKojin(intEmpIndex, j)
                Next

                m_strData(intTargetIndex, 2) = strKojin(intEmpIndex, 0)
                m_strData(intTargetIndex, 45) = strKojin(intEmpIndex, 25)

                ' 事業所コードを設定
                m_strData(intTargetIndex, 0) = m_strTitle(0)
                ' 処理年月を作成
                m_strData(intTargetIndex, 44) = Me.txt_Year.Text & Me.txt_Month.Text

                ' ゼロ→Null変換を行う
                subKillNumericZero(m_strData, intTargetIndex)
                ' Zero amounts are converted to blanks before returning, the same convention the
                ' setters use.
                Return True
            End If
        Next

        Return False

    End Function
    '-------------------------------------------------------------
    ' Name       : 支給明細書未存在のデータの追加
    ' Description: 支給明細書未存在のデータの追加
    ' Parameter  : p_intLastIndex     この処理までセットされているIndex
    '            : p_intNotExistCnt   未存在のIndex数
    '            : p_intNotExistIndex 未存在のIndexの配列
    '            : p_strKojin         社員基本データ
    ' Return     : なし
    '-------------------------------------------------------------
    Private Sub subAddNotExistData(ByVal p_intLastIndex As Integer, _
                                   ByVal p_intNotExistCnt As Integer, _
                                   ByVal p_intNotExistIndex() As Integer, _
                                   ByVal p_strKojin(,) As String)

        Dim i As Integer

        ' p_intLastIndex is passed by value, so advancing it here does not change the caller's
        ' count. Appended rows get the same master layout as fncSetExistData but no amounts, and
        ' their pay date is copied from row 0.
        For i = 0 To p_intNotExistCnt - 1
            ' 社員の基本情報を設定する
            For j As Integer = 1 To 26
                m_strData(p_intLastIndex, j + 19) = p_strKojin(p_intNotExistIndex(i), j)
            Next

            m_strData(p_intLastIndex, 2) = p_strKojin(p_intNotExistIndex(i), 0)
            m_strData(p_intLastIndex, 45) = p_strKojin(p_intNotExistIndex(i), 25)

            ' 事業所コードと支給日を設定
            m_strData(p_intLastIndex, 0) = m_strTitle(0)
            m_strData(p_intLastIndex, 1) = m_strData(0, 1)

            ' 処理年月を作成
            m_strData(p_intLastIndex, 44) = Me.txt_Year.Text & Me.txt_Month.Text

            ' ゼロ→Null変換を行う
            subKillNumericZero(m_strData, p_intLastIndex)

            ' 次のデータへ
            p_intLastIndex += 1

        Next
    End Sub
    '-------------------------------------------------------------
    ' Name       : データの表示
    ' Description: データの表示
    ' Parameter  : なし
    ' Return     : なし
    '-------------------------------------------------------------
    Private Sub subShowCSVData()

        '画面クリア
        Call subScreenClear()

        Dim intOldScrollBarPos As Integer
        Dim intNewScrollBarPos As Integer

        intOldScrollBarPos = Me.hsb_input.Value
        'スクロールバーの設定
        Call subMaskScrBar()
        intNewScrollBarPos = Me.hsb_input.Value

        '操作の切り替え
        Call subSwitchGridMask()

        'タイトルを設定する
        Call subTitleShow()

        'データを表示する
        For i As Integer = 0 To 6
            ' subDataShow is called for display positions 0 to 6 after the scroll bar and grid
            ' mask are set up.
            subDataShow(i)
        Next

    End Sub
    '-------------------------------------------------------------
    ' Name       : 出力用データの読み込み
    ' Description: 印刷用に全データを読む
    ' Parameter  : strPrint    印刷用配列
    ' Return     : 成功:True 失敗:False
    '-------------------------------------------------------------
    Private Function fncReadPrintData(ByRef strPrint(,) As String) As Boolean
        ' When False comes back, strPrint is untouched. A read exception is not caught here and
        ' passes to the caller. Saved rows are read as stored, with no recalculation.
        Dim objReadFile As New Library.CsvControl(m_strDataDirectory & m_strSyouyoFile)
        ' A month with no saved file gives no rows.
        If Not My.Computer.FileSystem.FileExists(m_strDataDirectory & m_strSyouyoFile) Then Return False
        objReadFile.Read(strPrint, 2, 50)
        Return True
    End Function
    '-------------------------------------------------------------
    ' Name       : 半角コロン以降の文字列の抽出
    ' Description: 半角コロン以降の文字列をかえす
    ' Parameter  : p_strBuf  String
    ' Return     : String
    '-------------------------------------------------------------
    Private Function fncSubString_Colon(ByVal p_strBuf As String) As String
        ' InStr gives the 1-based colon position, which as a 0-based Substring start skips the
        ' colon itself: "ab:cd" has the colon at 3 and yields "cd". With no colon InStr returns 0,
        ' so the whole string comes back. A Nothing input throws, and the result is an empty
        ' string.
        Try
            fncSubString_Colon = p_strBuf.Substring(InStr(p_strBuf, ":"))

        Catch ex As Exception
            fncSubString_Colon = ""
        End Try
    End Function
End Class
