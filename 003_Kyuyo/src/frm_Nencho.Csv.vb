' Reads a company's salary and bonus detail files for one year, plus the employee master and the
' saved year-end adjustment file, and shows per-employee totals in a grid of seven visible rows
' scrolled by hsb_input. The summing functions add each employee's gross pay, non-taxable pay,
' social insurance and withheld income tax into the shared m_strData buffer, indexed by buffer row
' and CSV_DATA column. fncInitReadData must read the company master first, because it fills
' txt_Year, from which the year-end, salary and bonus file names are built. The monthly tables are
' packed from slot 0, and the summing loops stop at the first empty slot. subWriteCSVData saves
' only company code, employee code, annual tax and year, encrypting each field separately.
Option Explicit On
Imports Microsoft.VisualBasic
Imports System.Windows.Forms
Imports Library
Imports Library.CommonLibrary
Imports Library.CommonHenkan
Imports Library.Message
Imports Library.Common

Partial Public Class frm_Nencho
    Inherits System.Windows.Forms.Form

#Region "定数・変数定義 --------------------------------------------------------------------------"
#Region "定数定義"


    'CSVファイル項目インデックス定数 
    Private Enum COMPANY_CSV As Integer '---事業所マスタ
        ''' <summary>
        ''' Column positions of the company master; NAME and YEAR match the order 事業所コード, 事業所名, 処理年月
        ''' selected in fncReadCSVCompany.
        ''' </summary>
        CODE = 0
        NAME
        YEAR
    End Enum

    'データ項目インデックス定数
    Private Enum CSV_DATA As Integer '---CSVデータ

        ''' <summary>
        ''' Second index of m_strData, numbered from 0. SOUSIKYU through SYOTOKU (5 to 8) must stay
        ''' consecutive and in the same order as DATA_ROW, because subDataShow finds a grid column's
        ''' data as DATA_ROW value plus SOUSIKYU.
        ''' </summary>
        COMPANY_CODE '事業所コード
        EMPLOYEE_CODE '社員コード

        NEN_ZEIGAKU '年税額
        YEAR '年度
        NAME '氏名
        SOUSIKYU '総支給額 
        HIKAZEI '非課税
        SYAKAI '社会保険
        SYOTOKU '所得税
        SASHIHIKI '差引支給額 
        TAISYOKU_DATE '退職日 
        MAX_ELEMENT 'ダミーデータ
    End Enum

    '社員マスタ
    Private Enum EMPLOYEE_CSV As Integer
        ''' <summary>
        ''' Column positions matching the 社員コード, 氏名, 退職年月日 order selected in fncReadCSVEmployee.
        ''' </summary>
        CODE = 0
        NAME
        TAISYOKU_DATE

    End Enum

    'データグリッド間隔定数 
    Private Enum DATA_ROW As Integer
        ''' <summary>
        ''' Amount columns of the grid, 0 to 3. subDataShow loops from TXT_SOUSIKYU to TXT_SYOTOKU,
        ''' so members added here must keep that order and stay consecutive.
        ''' </summary>
        TXT_SOUSIKYU
        TXT_HIKAZEI
        TXT_SYAKAI
        TXT_SYOTOKU
    End Enum

    '給与明細CSV
    Private Enum KYUYO_CSV As Integer
        ''' <summary>
        ''' Positions in the salary query result. HIKAZEI is the 通勤手当 column, and GENSEN is 所得税, the
        ''' sixth column.
        ''' </summary>
        CODE = 0
        SOUSIKYU
        HIKAZEI
        KENKO
        KOUSEI
        KOYOU
        GENSEN
    End Enum

    ''' <summary>
    ''' Bonus query positions. The bonus files have no commuting allowance, so KENKO moves up to 2
    ''' and GENSEN is 5.
    ''' </summary>
    Private Enum SYOUYO_CSV As Integer
        CODE = 0
        SOUSIKYU
        KENKO
        KOUSEI
        KOYOU
        GENSEN
    End Enum

    '処理ステータス用定数
    Private Enum INPUT_STATUS
        ''' <summary>
        ''' INPUT means the data loaded; ERR is set when the employee or detail files fail to load,
        ''' which stops subDataShow from masking rows.
        ''' </summary>
        INPUT
        ERR
    End Enum
#End Region

#Region "変数定義"

#End Region
#End Region

#Region "フォームイベント-------------------------------------------------------------------"
#Region "チェックボックス削除---------------------------------------------------------"

    ''' <summary>
    ''' Fills visible grid row p_intEmp_Cnt from buffer row hsb_input.Value + p_intEmp_Cnt. With the
    ''' scroll bar at 10, screen row 2 shows buffer row 12.
    ''' </summary>
    Private Sub subDataShow(ByVal p_intEmp_Cnt As Integer)

        If m_inputStatus = INPUT_STATUS.INPUT Then
            subDataMask(p_intEmp_Cnt)
        End If

        m_ChkDeleteGrid(p_intEmp_Cnt).Checked = m_blnDeleteFlg(hsb_input.Value + p_intEmp_Cnt)

        Dim l_decCheckGrid As Decimal
        Dim l_strBufData As String
        Dim l_intDataRowBuf As DATA_ROW

        l_intDataRowBuf = DATA_ROW.TXT_SOUSIKYU

        ' The four amount cells map to m_strData columns 5 to 8. Each value is formatted with no
        ' decimals and then passed through AddComma. A result that is exactly "0" leaves the cell
        ' blank, so empty and zero amounts look the same.
        Do Until l_intDataRowBuf > DATA_ROW.TXT_SYOTOKU
            l_strBufData = _
            AddComma( _
            String.Format("{0:0}", _
            m_strData(hsb_input.Value + p_intEmp_Cnt, l_intDataRowBuf + CSV_DATA.SOUSIKYU)))

            If Not "0" = l_strBufData Then
                m_DataGrid(p_intEmp_Cnt, l_intDataRowBuf).Text = _
                    l_strBufData
            Else
                m_DataGrid(p_intEmp_Cnt, l_intDataRowBuf).Text = _
                    String.Empty
            End If

            l_intDataRowBuf += 1
        Loop


        '氏名
        m_NameGrid(p_intEmp_Cnt).Text = m_strData(hsb_input.Value + p_intEmp_Cnt, CSV_DATA.NAME)

        '年税額
        l_strBufData = _
        AddComma( _
        String.Format("{0:0}", _
        m_strData(hsb_input.Value + p_intEmp_Cnt, CSV_DATA.NEN_ZEIGAKU)))

        If Not "0" = l_strBufData Then
            m_NenZeigakuGrid(p_intEmp_Cnt).Text = _
              l_strBufData
        Else
            m_NenZeigakuGrid(p_intEmp_Cnt).Text = _
               String.Empty
        End If


        ' The difference column is annual tax minus withheld income tax. For an annual tax of
        ' 120000 and 130000 withheld, it shows -10000 after formatting. A zero result is shown
        ' blank, like the other cells.
        l_decCheckGrid = _
        ToDecimal(m_strData(hsb_input.Value + p_intEmp_Cnt, CSV_DATA.NEN_ZEIGAKU)) - _
        ToDecimal(m_strData(hsb_input.Value + p_intEmp_Cnt, CSV_DATA.SYOTOKU))

        l_strBufData = _
        AddComma( _
        String.Format("{0:0}", _
        l_decCheckGrid))

        If Not "0" = l_strBufData Then
            m_SashihikiGrid(p_intEmp_Cnt).Text = _
              l_strBufData
        Else
            m_SashihikiGrid(p_intEmp_Cnt).Text = _
               String.Empty
        End If

    End Sub

#End Region
#End Region

    ''' <summary>
    ''' True when the year-end file exists and m_dtNenchoTable has a row whose 社員コード equals the code
    ''' in employee table row intEmp_Cnt. Single quotes are doubled so the code cannot break the
    ''' Select filter string. Any exception, such as a table that was never loaded, gives False.
    ''' </summary>
    Private Function IsEmployeeExist(ByVal intEmp_Cnt As Integer) As Boolean

        Dim l_drResult() As DataRow
        Try
            If My.Computer.FileSystem.FileExists(m_strDataDirectory & m_strNenchoFile) Then

                l_drResult = m_dtNenchoTable.Select("社員コード = '" & Replace(Convert.ToString(m_dtEmployeeTable.Rows(intEmp_Cnt)(0)), "'", "''") & "'")

                If Not l_drResult Is Nothing And Not l_drResult.Length = 0 Then

                    Return True
                End If
            End If
        Catch ex As Exception
            Return False
        End Try
        Return False

    End Function
    ''' <summary>
    ''' Adds one employee's monthly salary amounts into buffer row p_intBufIndex. Only the first
    ''' matching row of each monthly table is used. The cells are added onto, so they must be reset
    ''' before the first sum for that employee. Returns True only if at least one month had a
    ''' non-zero amount.
    ''' </summary>
    Private Function fncOnSummingKyuyo( _
                                       ByVal p_intBufIndex As Integer, _
                                       ByVal p_intEmp_Cnt As Integer _
                                       ) As Boolean

        Dim l_drData() As DataRow = Nothing '対象条件の行データ
        Dim l_blnNencho As Boolean = False

        ' Slots are filled without gaps by fncReadCSVMeisai, so the first Nothing marks the end of
        ' the loaded months. Nothing in slot 0 means no salary file was read, and False is
        ' returned at once.
        For l_intFileCnt = 0 To m_dtKyuyoTable.GetUpperBound(0) - 1


            If m_dtKyuyoTable(l_intFileCnt) Is Nothing Then
                If 0 = l_intFileCnt Then
                    Return False
                End If
                Exit For
            End If

            l_drData = m_dtKyuyoTable(l_intFileCnt).Select("社員コード = '" & Replace(Convert.ToString(m_dtEmployeeTable.Rows(p_intEmp_Cnt)(0)), "'", "''") & "'")

            ' Employees missing from a month's file are skipped, so a mid-year hire simply has
            ' fewer months added.
            If l_drData Is Nothing Or l_drData.Length = 0 Then
                Continue For
            End If

            'データの計算- 一カ月分
            If _
            ToDecimal(l_drData(0)(KYUYO_CSV.SOUSIKYU)) = 0 And _
            ToDecimal(l_drData(0)(KYUYO_CSV.HIKAZEI)) = 0 And _
            ToDecimal(l_drData(0)(KYUYO_CSV.GENSEN)) = 0 And _
            ToDecimal(l_drData(0)(KYUYO_CSV.KENKO)) = 0 And _
            ToDecimal(l_drData(0)(KYUYO_CSV.KOUSEI)) = 0 And _
            ToDecimal(l_drData(0)(KYUYO_CSV.KOYOU)) = 0 _
            Then
                Continue For
            End If


            l_blnNencho = True


            ' Totals grow month by month. Gross pay of 300000 and 310000 in two months adds 610000
            ' to SOUSIKYU.
            m_strData(p_intBufIndex, CSV_DATA.SOUSIKYU) += _
            CType(ToDecimal(l_drData(0)(KYUYO_CSV.SOUSIKYU)), Double)

            m_strData(p_intBufIndex, CSV_DATA.HIKAZEI) += _
            CType(ToDecimal(l_drData(0)(KYUYO_CSV.HIKAZEI)), Double)

            m_strData(p_intBufIndex, CSV_DATA.SYOTOKU) += _
            CType(ToDecimal(l_drData(0)(KYUYO_CSV.GENSEN)), Double)

            ' Social insurance is the sum of health insurance, pension and employment insurance.
            ' For 15000, 27000 and 1800, the cell gains 43800.
            m_strData(p_intBufIndex, CSV_DATA.SYAKAI) += _
            CType( _
            ToDecimal(l_drData(0)(KYUYO_CSV.KENKO)) + _
            ToDecimal(l_drData(0)(KYUYO_CSV.KOUSEI)) + _
            ToDecimal(l_drData(0)(KYUYO_CSV.KOYOU)), Double)

        Next

        Return l_blnNencho

    End Function

    ''' <summary>
    ''' Bonus counterpart of fncOnSummingKyuyo, with the same packed-slot scan and the same return
    ''' rule. Bonuses add to gross pay, income tax and social insurance, but never to the
    ''' non-taxable column.
    ''' </summary>
    Private Function fncOnSummingSyouyo( _
                                       ByVal p_intBufIndex As Integer, _
                                       ByVal p_intEmp_Cnt As Integer _
                                       ) As Boolean

        Dim l_drData() As DataRow = Nothing '対象条件の行データ
        Dim l_blnNencho As Boolean = False


        ' As in the salary scan, a bonus file with no row or only zero amounts is skipped.
        For l_intFileCnt = 0 To m_dtSyouyoTable.GetUpperBound(0) - 1


            If m_dtSyouyoTable(l_intFileCnt) Is Nothing Then
                If 0 = l_intFileCnt Then
                    Return False
                End If
                Exit For
            End If

            l_drData = m_dtSyouyoTable(l_intFileCnt).Select("社員コード = '" & Replace(Convert.ToString(m_dtEmployeeTable.Rows(p_intEmp_Cnt)(0)), "'", "''") & "'")

            '条件によるデータ無し
            If l_drData Is Nothing Or l_drData.Length = 0 Then
                Continue For
            End If

            'データの計算-一カ月分
            If _
            ToDecimal(l_drData(0)(SYOUYO_CSV.SOUSIKYU)) = 0 And _
            ToDecimal(l_drData(0)(SYOUYO_CSV.GENSEN)) = 0 And _
            ToDecimal(l_drData(0)(SYOUYO_CSV.KENKO)) = 0 And _
            ToDecimal(l_drData(0)(SYOUYO_CSV.KOUSEI)) = 0 And _
            ToDecimal(l_drData(0)(SYOUYO_CSV.KOYOU)) = 0 _
            Then
                Continue For
            End If

            l_blnNencho = True

            'ファイル一行分を一時保存
            m_strData(p_intBufIndex, CSV_DATA.SOUSIKYU) += _
            CType(ToDecimal(l_drData(0)(SYOUYO_CSV.SOUSIKYU)), Double)

            m_strData(p_intBufIndex, CSV_DATA.SYOTOKU) += _
            CType(ToDecimal(l_drData(0)(SYOUYO_CSV.GENSEN)), Double)

            m_strData(p_intBufIndex, CSV_DATA.SYAKAI) += _
            CType( _
            ToDecimal(l_drData(0)(SYOUYO_CSV.KENKO)) + _
            ToDecimal(l_drData(0)(SYOUYO_CSV.KOUSEI)) + _
            ToDecimal(l_drData(0)(SYOUYO_CSV.KOYOU)), Double)

        Next

        Return l_blnNencho

    End Function

#Region "CSV出力-------------------------------------------------------------------------------"
    ''' <summary>
    ''' Saves the year-end file. When every data row is checked for deletion, the file is deleted
    ''' instead of written. A failure in that step or in the write shows ERR0013 and leaves
    ''' m_blnChanged set, so the data still counts as unsaved.
    ''' </summary>
    Private Sub subWriteCSVData()

        Dim l_strNenchoData As String

        Try

            '削除チェックボックスの総件数がデータにある件数と同じなら
            If fncGetDeleteCnt() = fncGetDataCount() Then
                If My.Computer.FileSystem.FileExists(m_strDataDirectory & m_strNenchoFile) Then
                    My.Computer.FileSystem.DeleteFile(m_strDataDirectory & m_strNenchoFile)

                End If
                Exit Sub
            End If

        Catch ex As Exception

            showMessage("ERR0013", Me.Text)
            Me.cmd_Save.Focus()

            Exit Sub
        End Try

        ' Each field is encrypted on its own, with its surrounding quotes inside the encrypted
        ' text. The separating commas and CRLF stay plain, so lines and fields can still be split
        ' before decryption.
        l_strNenchoData = EncryptString( _
         Chr(34) & "事業所コード" & Chr(34) & "," & _
         Chr(34) & "社員コード" & Chr(34) & "," & _
         Chr(34) & "年税額" & Chr(34) & "," & _
         Chr(34) & "年度" & Chr(34) _
         ) & vbCrLf


        ' The buffer holds 50 employee rows. Rows with no employee code, or with the delete box
        ' checked, are left out of the file.
        For l_intEmpLoopCount = 0 To 49

            If Not (String.Empty = m_strData(l_intEmpLoopCount, CSV_DATA.EMPLOYEE_CODE)) And _
               Not m_blnDeleteFlg(l_intEmpLoopCount) Then


                'データ確認、値０で保存or保存しない場合、ここで０を入れる。
                subSetNumericZero(l_intEmpLoopCount)

                'ファイル一行分を一時保存 
                l_strNenchoData &= _
                EncryptString(Chr(34) & KillComma(m_strData(l_intEmpLoopCount, CSV_DATA.COMPANY_CODE)) & Chr(34)) & ","
                l_strNenchoData &= _
                EncryptString(Chr(34) & KillComma(m_strData(l_intEmpLoopCount, CSV_DATA.EMPLOYEE_CODE)) & Chr(34)) & ","
                l_strNenchoData &= _
                EncryptString(Chr(34) & KillComma(m_strData(l_intEmpLoopCount, CSV_DATA.NEN_ZEIGAKU)) & Chr(34)) & ","
                l_strNenchoData &= _
                EncryptString(Chr(34) & KillComma(m_strData(l_intEmpLoopCount, CSV_DATA.YEAR)) & Chr(34)) & vbCrLf

            End If
        Next

        Try
            ' The whole text, including the header line, is written in one call after all rows are
            ' built.
            Dim l_csv As New CsvControl(m_strDataDirectory & m_strNenchoFile)

            l_csv.Write(l_strNenchoData)

        Catch ex As Exception
            showMessage("ERR0013", Me.Text)
            Me.cmd_Save.Focus()

            Exit Sub
        End Try


        m_blnChanged = False

    End Sub


#End Region

#Region "CSV読込-------------------------------------------------------------------------------"
    ''' <summary>
    ''' Reloads all data for the year in txt_Year. Employees are read before the detail files,
    ''' because the summing functions look up codes by employee table row. A missing or unreadable
    ''' year-end file is ignored, since fncReadCSVNencho's result is not checked. An employee or
    ''' detail failure sets ERR and stops before subDataSet.
    ''' </summary>
    Private Sub subReadCSVData(ByVal reload As Boolean)

        subBufClear()

        m_strNenchoFile = GetCSVFileName( _
                          CSV_KIND.Nencho, _
                          txt_Year.Text, 0)

        If Not fncReadCSVEmployee() Then
            m_inputStatus = INPUT_STATUS.ERR
            showMessage("ERR0016", Me.Text)
            Exit Sub
        End If
        If Not fncReadCSVMeisai(reload) Then
            m_inputStatus = INPUT_STATUS.ERR
            showMessage("ERR0012", Me.Text)
            Exit Sub
        End If

        fncReadCSVNencho()

        ' subDataSet runs before subKillNumericZero, so the latter sees the filled buffer.
        subDataSet()
        subKillNumericZero()

        m_strNenchoFile = GetCSVFileName( _
                          CSV_KIND.Nencho, _
                          txt_Year.Text, 0)

        m_blnChanged = False


    End Sub


    '/*+----------------------------------------------------------------------*/
    '/* [関数名]fncInitReadData                                      */
    '/* [機能] 初期データ読込処理                                            */
    '/*+----------------------------------------------------------------------*/
    Private Function fncInitReadData() As Boolean

        'バッファクリア
        subBufClear()


        ' Without a company row there is no year to build file names from, so the form closes.
        ' Once this succeeds, True is returned whatever subReadCSVData reports.
        If Not fncReadCSVCompany() Then

            m_inputStatus = INPUT_STATUS.ERR
            showMessage("ERR0018", Me.Text)
            Me.Close()
            Return False
        End If


        ' False marks a plain load, which picks the loading message in the progress dialog.
        subReadCSVData(False)
        Return True

    End Function

    '/*+----------------------------------------------------------------------*/
    '/* [関数名]fncReadCSVCompany                                          */
    '/* [機能] 事業所マスタ読込処理 
    '/*+----------------------------------------------------------------------*/
    Private Function fncReadCSVCompany() As Boolean

        ' Any earlier company row is marked deleted before the master is read again.
        If Not m_drCompanyData Is Nothing Then

            m_drCompanyData.Delete()
        End If

        Dim l_strBuf As String
        Dim l_dtCSVTable As DataTable = New DataTable

        Using l_cCSVBasicData As New csvReader(m_strCompanyDirectory)

            l_cCSVBasicData.Open()

            Try
                ' The company file is copied to TEMP.csv for the query and removed in Finally,
                ' whether or not the query succeeds. No matching row makes Rows(0) throw, which
                ' returns False.
                TempCreate.csvRead(m_strCompanyDirectory & m_strCompanyFile, m_strCompanyDirectory)

                l_dtCSVTable = l_cCSVBasicData.ExecuteReader( _
                "SELECT 事業所コード, 事業所名, 処理年月 " & _
                "FROM TEMP.csv" & _
                "  WHERE 事業所コード = '" & Replace(Common.strCompanyCode, "'", "''") & "'")

                m_drCompanyData = l_dtCSVTable.Rows(0)
            Catch ex As Exception
                Return False
            Finally
                TempCreate.TempDelete()
            End Try


        End Using

        Try
            '読込んだ情報よりフォームに設定する。

            l_strBuf = m_drCompanyData(2)
            ' Only the first four characters of 処理年月 are kept as the year shown in txt_Year. A
            ' value shorter than four characters makes Substring throw, and the function returns
            ' False.
            m_drCompanyData(2) = l_strBuf.Substring(0, 4)

            txt_Year.Text = m_drCompanyData(2).ToString

            txt_Syamei.Text = m_drCompanyData(1)

        Catch ex As Exception
            Return False
        End Try

        Return True

    End Function 'fncReadCSVCompany


    '/*+----------------------------------------------------------------------*/
    '/* [関数名]fncReadCSVEmployee                                    */
    '/* [機能] 社員マスタ読込処理 */
    '/*+----------------------------------------------------------------------*/
    Private Function fncReadCSVEmployee() As Boolean

        ' The rows are cleared, but the query below assigns a new table in place of the old one.
        If Not m_dtEmployeeTable Is Nothing Then

            m_dtEmployeeTable.Clear()
        End If

        Using l_cCSVBasicData As New csvReader(m_strDataDirectory)

            l_cCSVBasicData.Open()

            Try
                TempCreate.csvRead(m_strDataDirectory & m_strEmployeeFile, m_strDataDirectory)

                ' Rows are ordered by 社員コード. Row indexes into this table are the p_intEmp_Cnt and
                ' intEmp_Cnt values used by the lookup and summing functions.
                m_dtEmployeeTable = l_cCSVBasicData.ExecuteReader( _
                "SELECT 社員コード, 氏名, 退職年月日 " & _
                " FROM TEMP.csv" & _
                "  ORDER BY 社員コード ASC ")


            Catch ex As Exception
                Return False
            Finally
                TempCreate.TempDelete()
            End Try


        End Using

        Return True

    End Function 'fncReadCSVEmployee

    ''' <summary>
    ''' True as soon as any month from 1 to 12 has either a salary or a bonus file for the year in
    ''' txt_Year.
    ''' </summary>
    Private Function fncExistMeisaiData() As Boolean

        For l_intMonthCnt As Integer = 1 To 12

            If My.Computer.FileSystem.FileExists(m_strDataDirectory & _
                   GetCSVFileName( _
                   CSV_KIND.Kyuyo, _
                   txt_Year.Text, _
                   l_intMonthCnt)) Then
                Return True
            End If

            If My.Computer.FileSystem.FileExists(m_strDataDirectory & _
                       GetCSVFileName( _
                       CSV_KIND.Syouyo, _
                       txt_Year.Text, _
                       l_intMonthCnt)) Then
                Return True
            End If

        Next

        Return False

    End Function

    '/*+----------------------------------------------------------------------*/
    '/* [関数名]fncReadCSVMeisai                                    */
    '/* [機能] 給与・賞与読込処理 */
    '/*+----------------------------------------------------------------------*/
    Private Function fncReadCSVMeisai(ByVal reload As Boolean) As Boolean

        Dim l_strKyuyoFile As String
        Dim l_strSyouyoFile As String
        Dim l_intKyuyoTableCnt As Integer = 0
        Dim l_intSyouyoTableCnt As Integer = 0

        ' The dialog maximum of 24 is 12 months times two file kinds. The value goes up by one
        ' after each check, whether or not the file exists, so it always ends at 24.
        Dim pd As New ProgressDialog

        Using l_CsvReader As New csvReader(m_strDataDirectory)

            l_CsvReader.Open()

            Try

                pd.Title = Text
                ' reload True shows the saving message, False the loading message.
                pd.Message = IIf(reload, "データを保存しています。", "データを読み込んでいます。")
                pd.MinimumValue = 0
                pd.MaximumValue = 24
                pd.Value = 0
                pd.Show(Me)
                Threading.Thread.Sleep(200)

                For l_intFileCnt = 1 To 12


                    l_strKyuyoFile = GetCSVFileName( _
                           CSV_KIND.Kyuyo, _
                           txt_Year.Text, l_intFileCnt)

                    ' The slot at the current counter is emptied before each check. After the
                    ' loop, the slot just past the last loaded month is Nothing. That is the end
                    ' marker the summing loops rely on, even when an earlier load filled more
                    ' slots.
                    If Not m_dtKyuyoTable(l_intKyuyoTableCnt) Is Nothing Then
                        m_dtKyuyoTable(l_intKyuyoTableCnt).Clear()
                        m_dtKyuyoTable(l_intKyuyoTableCnt).Dispose()
                        m_dtKyuyoTable(l_intKyuyoTableCnt) = Nothing
                    End If

                    If My.Computer.FileSystem.FileExists(m_strDataDirectory & l_strKyuyoFile) Then

                        TempCreate.csvRead(m_strDataDirectory & l_strKyuyoFile, m_strDataDirectory)

                        m_dtKyuyoTable(l_intKyuyoTableCnt) = l_CsvReader.ExecuteReader( _
                        "SELECT 社員コード, 総支給額, 通勤手当, 健康保険, 厚生年金, 雇用保険, 所得税 " & _
                        " FROM TEMP.csv" & _
                        "  ORDER BY 社員コード ASC")

                        ' The counter moves only when a file is loaded, so slots are packed and do
                        ' not keep month numbers. Salary for months 4 and 7 lands in slots 0 and
                        ' 1.
                        l_intKyuyoTableCnt += 1
                        TempCreate.TempDelete()
                    End If

                    pd.Value += 1
                    Update()

                    l_strSyouyoFile = GetCSVFileName( _
                              CSV_KIND.Syouyo, _
                              txt_Year.Text, l_intFileCnt)

                    If Not m_dtSyouyoTable(l_intSyouyoTableCnt) Is Nothing Then
                        m_dtSyouyoTable(l_intSyouyoTableCnt).Clear()
                        m_dtSyouyoTable(l_intSyouyoTableCnt).Dispose()
                        m_dtSyouyoTable(l_intSyouyoTableCnt) = Nothing
                    End If

                    If My.Computer.FileSystem.FileExists(m_strDataDirectory & l_strSyouyoFile) Then

                        TempCreate.csvRead(m_strDataDirectory & l_strSyouyoFile, m_strDataDirectory)

                        m_dtSyouyoTable(l_intSyouyoTableCnt) = l_CsvReader.ExecuteReader( _
                    "SELECT 社員コード, 総支給額, 健康保険, 厚生年金, 雇用保険, 所得税 " & _
                    " FROM TEMP.csv" & _
                    "  ORDER BY 社員コード ASC")

                        l_intSyouyoTableCnt += 1
                        TempCreate.TempDelete()

                    End If

                    pd.Value += 1
                    Update()

                Next

            Catch ex As Exception
                ' Any read error gives False, which subReadCSVData reports as ERR0012. The Finally
                ' block still closes the dialog.
                Return False
            Finally

                Threading.Thread.Sleep(200)
                pd.Close(500)
            End Try

        End Using

        Return True

    End Function 'fncReadCSVMeisai

    '*+----------------------------------------------------------------------*/
    '/* [関数名]fncReadCSVNencho                                    */
    '/* [機能] 年調データ読込処理 
    '/*+----------------------------------------------------------------------*/
    Private Function fncReadCSVNencho() As Boolean

        Dim l_CsvReader As New csvReader(m_strDataDirectory)

        l_CsvReader.Open()
        Try

            TempCreate.csvRead(m_strDataDirectory & m_strNenchoFile, m_strDataDirectory)

            m_dtNenchoTable = l_CsvReader.ExecuteReader( _
            "SELECT 社員コード, 年税額 " & _
            " FROM TEMP.csv" & _
            "  ORDER BY 社員コード ASC")

        Catch ex As Exception
            Return False
        Finally
            l_CsvReader.Close()
            l_CsvReader.Dispose()
            TempCreate.TempDelete()

        End Try


        Return True

    End Function

#End Region

#Region " 計算して画面に表示する "

    ''' <summary>
    ''' Redraws the seven visible grid rows, 0 to 6, for the current scroll position after clearing
    ''' the screen and updating the scroll bar.
    ''' </summary>
    Private Sub subShowCSVData()

        subScreenClear()

        subMaskScrBar()

        For l_intLoop As Integer = 0 To 6

            subDataShow(l_intLoop)
        Next

    End Sub

#End Region

End Class
