''' <summary>
''' Computes a salary amount after income deduction from a payment, using two range tables loaded
''' from CSV once at construction. The constructor reads a folder and two table names from
''' configuration and then loads both tables. The public method first rounds the payment down
''' through the first table, then applies the rate and subtracted value of the matching row in the
''' second table. In both tables the first row whose inclusive range holds the value wins. No
''' matching row, or a cell that fails to parse, yields 0.
''' </summary>
Public Class GensenChosyu_Calc

    Private DIRECTORY As String 'CSV,XMLファイルが配置されているフォルダ 
    Private FILE_CSV_NENCHO As String '年調用
    Private FILE_CSV_SYOTOKU As String '所得用
    Private m_dtNencho As New DataTable() '年調データ(CSV読み込み)
    Private m_dtSyotoku As New DataTable() '所得データ(CSV読み込み)

    ''' <summary>
    ''' Column positions in the first table, which has no header: lower bound, upper bound, rounding
    ''' step and the base the step is counted from.
    ''' </summary>
    Private Enum CSV_NENCHO
        MORE
        LESS
        KAISA
        KAISA_MIN
    End Enum
    ''' <summary>
    ''' Column positions in the second table: lower bound, upper bound, percentage rate and the
    ''' amount subtracted.
    ''' </summary>
    Private Enum CSV_SYOTOKU_KOUJYO
        MORE
        LESS
        RATE
        VALUE
    End Enum

    Public Sub New()
        '起動時にXMLファイルとCSVファイル読み込み
        DIRECTORY = xmlEdit.ReadConfig("Data_Path") 'XML読み込み
        FILE_CSV_NENCHO = xmlEdit.ReadConfig("Nencho_Kyuyogaku_Table") 'XML読み込み
        FILE_CSV_SYOTOKU = xmlEdit.ReadConfig("Syotoku_Koujyo_Table") 'XML読み込み
        subReadCSVData()

    End Sub

    Public Function GetKyuyoSyotokugoKoujyo(ByVal decPayment As Decimal) As Decimal
        '給与所得後控除後(A)-(B)の金額

        Dim decNenchoKyuyo As Decimal
        decNenchoKyuyo = GetNenchoKyuyo(decPayment)

        ' Amounts of 0 or less, or of 20,000,000 or more, return 0 without consulting the second
        ' table.
        If decNenchoKyuyo <= 0 Or decNenchoKyuyo >= 20000000 Then Return 0

        Dim decResult As Decimal

        Try
            '(A・合計収入金額*保険料率 - B・調整控除額)

            Dim sMin As Decimal, sMax As Decimal, sRate As Decimal, sValue As Decimal
            For i As Integer = 0 To m_dtSyotoku.Rows.Count - 1
                sMin = Decimal.Parse(m_dtSyotoku.Rows(i)(CSV_SYOTOKU_KOUJYO.MORE).ToString)
                sMax = Decimal.Parse(m_dtSyotoku.Rows(i)(CSV_SYOTOKU_KOUJYO.LESS).ToString)
                sValue = Decimal.Parse(m_dtSyotoku.Rows(i)(CSV_SYOTOKU_KOUJYO.VALUE).ToString)
                sRate = Decimal.Parse(m_dtSyotoku.Rows(i)(CSV_SYOTOKU_KOUJYO.RATE).ToString)

                ' Both bounds are inclusive, so where two ranges share an edge the earlier row is
                ' used.
                If (sMin <= decNenchoKyuyo And sMax >= decNenchoKyuyo) Then
                    If sRate = 0 And sValue = 0 Then
                        decResult = 0
                    ElseIf sRate = 0 Then
                        decResult = Math.Floor(decNenchoKyuyo - sValue)
                    Else
                        ' Example: A = 2,000,000, rate 80 and value 440,000 give 1,600,000 −
                        ' 440,000 = 1,160,000.
                        decResult = Math.Floor(((decNenchoKyuyo * sRate) / 100) - sValue)
                    End If
                    GoTo Result ' ループを抜ける;
                End If
            Next
        Catch ex As Exception
            decResult = 0
            GoTo Result
        End Try

        ' Reached only when no row covers the amount.
        Return 0

Result:

        Return decResult

    End Function

    Private Function GetNenchoKyuyo(ByVal decPayment As Decimal) As Decimal
        'ARG 支給額
        '年調用給与所得控除後(A)
        Dim decResult As Decimal 'YEAR_NENCHOU 年調用給与所得控除後
        Try

            Dim sMin As Decimal, sMax As Decimal, sKaisa As Decimal
            For i As Integer = 0 To m_dtNencho.Rows.Count - 1
                sMin = Decimal.Parse(m_dtNencho.Rows(i)(CSV_NENCHO.MORE).ToString)
                sMax = Decimal.Parse(m_dtNencho.Rows(i)(CSV_NENCHO.LESS).ToString)
                sKaisa = Decimal.Parse(m_dtNencho.Rows(i)(CSV_NENCHO.KAISA).ToString)

                If sMin <= decPayment And sMax >= decPayment Then

                    ' A step of 0 keeps the payment as is. Otherwise the payment is rounded down
                    ' to the step, counted from KAISA_MIN. Example: payment 1,623,500, KAISA_MIN
                    ' 1,620,000 and step 4,000 give 3,500 mod 4,000 = 3,500, so the result is
                    ' 1,620,000.
                    If sKaisa = 0 Then
                        decResult = decPayment
                    Else
                        '((1000 || 唯の位)-( (1000 || 唯の位)-A)) mod 1000) ) 
                        decResult = (decPayment - ((decPayment - (CDec(m_dtNencho.Rows(i)(CSV_NENCHO.KAISA_MIN).ToString()))) Mod sKaisa))
                    End If
                    GoTo Result ' ループを抜ける;
                End If
            Next

        Catch ex As Exception
            decResult = 0
            GoTo Result
        End Try

        Return 0

Result:
        Return decResult
    End Function

    Private Sub subReadCSVData()
        m_dtNencho.Clear()
        m_dtSyotoku.Clear()

        ' Each table file is queried by name within the folder. Because there is no header row,
        ' columns are read by position in the enum order. Any load error propagates out of the
        ' constructor.
        Using CSV As New csvReader(DIRECTORY)
            CSV.TextHeader = False ' ヘッダがない場合
            CSV.Open()
            Try
                m_dtNencho = CSV.ExecuteReader("SELECT * FROM " & FILE_CSV_NENCHO)
                m_dtSyotoku = CSV.ExecuteReader("SELECT * FROM " & FILE_CSV_SYOTOKU)
            Catch ex As Exception
                Throw ex
            End Try
        End Using
    End Sub


End Class
