' Computes monthly withholding tax on pay from two CSV tables, Kou (甲欄) and Otu (乙欄). The
' constructor loads both tables once from file names in configuration. GetGensen parses the
' taxable amount and the dependent count from text, then dispatches on the kind string to
' GetKouran or GetOturan. Each of these scans its table for the bracket that holds the amount. It
' takes the listed tax, or, where the cell holds "*", extends the previous row's tax by a
' percentage of the excess. The result is floored to whole yen, and any parse or lookup failure
' returns 0 instead of raising.
Option Explicit On
Option Strict On

Imports System.IO

Public Class KyuyoGensen_Calc
#Region "列挙型"
    ''' <summary>
    ''' CSVファイルの構成：甲欄
    ''' </summary>
    ''' <remarks></remarks>
    Private Enum CSV_KYUYO_KOU As Integer
        ''' <summary>
        ''' Kou layout by position: bracket bounds, one tax column for each dependent count from 0
        ''' to 7, a per-person deduction for each dependent beyond 7, and a percentage RATE used by
        ''' "*" rows.
        ''' </summary>
        NO
        MORE
        LESS
        FUYOU_KOUJYO_00
        FUYOU_KOUJYO_01
        FUYOU_KOUJYO_02
        FUYOU_KOUJYO_03
        FUYOU_KOUJYO_04
        FUYOU_KOUJYO_05
        FUYOU_KOUJYO_06
        FUYOU_KOUJYO_07
        FUYOU_KOUJYO_08_OVER
        RATE
        MAX_ELEMENT
    End Enum

    ''' <summary>
    ''' CSVファイルの構成：乙欄
    ''' </summary>
    ''' <remarks></remarks>
    Private Enum CSV_KYUYO_OTU As Integer
        ''' <summary>
        ''' Otu rows hold a single tax VALUE, so the dependent count never selects a column in this
        ''' table.
        ''' </summary>
        NO
        MORE
        LESS
        VALUE
        FUYOU_KOUJYO
        RATE
        MAX_ELEMENT
    End Enum
#End Region

    Private DIRECTORY As String
    Private FILE_CSV_KYUYO_KOU As String
    Private FILE_CSV_KYUYO_OTU As String

    Private m_dtKou_K As New DataTable
    Private m_dtOtu_K As New DataTable

    '------------------------------------------------------------
    ' コンストラクタ
    '------------------------------------------------------------
    Public Sub New()

        DIRECTORY = xmlEdit.ReadConfig("Data_Path")
        FILE_CSV_KYUYO_KOU = xmlEdit.ReadConfig("Getsugaku_Kou_FileName")
        FILE_CSV_KYUYO_OTU = xmlEdit.ReadConfig("Getsugaku_Otsu_FileName")

        subReadCSVData()

    End Sub

    '------------------------------------------------------------
    ' 機能：給与から源泉徴収の金額を計算する手順を行う関数
    '------------------------------------------------------------
    '手順―給与所得の源泉徴収税額を求めます
    '手順―課税額から税額をCSVファイルから求めます
    '------------------------------------------------------------
    Public Function GetGensen(ByVal p_strGensenKind As String, ByVal p_strKoujyoPayment As String, ByVal p_strFuyouSinzoku As String) As Decimal

        Dim decKazei As Decimal
        Dim decGensen As Decimal
        '第三引数をIntegerにする
        Dim decFuyou As Integer

        ' Both strings must parse, the count as Integer and the amount as Decimal, or the result
        ' is 0. The kind is compared with the first column of Common.strGensenKind_Data: row 0
        ' selects Kou, row 1 selects Otu, and anything else gives 0.
        Try
            decFuyou = Integer.Parse(p_strFuyouSinzoku)
            '控除後の金額を変換
            decKazei = Decimal.Parse(p_strKoujyoPayment)

            Select Case p_strGensenKind
                Case Common.strGensenKind_Data(0, 0)
                    '源泉徴収税額（甲欄）
                    decGensen = GetKouran(decKazei, decFuyou)
                Case Common.strGensenKind_Data(1, 0)
                    'O:乙欄
                    decGensen = GetOturan(decKazei, decFuyou)
                Case Else
                    decGensen = 0D

            End Select
        Catch ex As Exception
            Return 0D
        End Try

        GetGensen = decGensen


    End Function

    '------------------------------------------------------------
    ' 機能：課税額から甲欄で税額を計算する関数
    '------------------------------------------------------------
    ' 引数：
    '       p_decKazei      ：課税額
    '       p_intFuyouSinzoku：扶養親族の数
    ' 返値：成功---税額
    '       失敗---0
    '------------------------------------------------------------
    Private Function GetKouran(ByVal p_decKazei As Decimal, ByVal p_intFuyouSinzoku As Integer) As Decimal

        '給与控除後の金額が０の時は０を返す
        If p_decKazei <= 0D Then Return 0D

        Dim decGensen As Decimal                    '返す値
        Dim decMore As Decimal                      '以上
        Dim decLess As Decimal                      '未満
        Dim i As Integer                            'ループ変数
        Dim j As Integer                            'ループ変数

        ' Splits the dependent count. Up to 7 are covered by a table column, and each one beyond 7
        ' is subtracted afterwards. For 9 dependents, fuyou2 is 2, so the FUYOU_KOUJYO_08_OVER
        ' amount is taken twice from the 7-dependent tax.
        Dim fuyou As Integer = 0
        Dim fuyou2 As Integer = 0
        If p_intFuyouSinzoku <= 7 Then
            fuyou = p_intFuyouSinzoku
            fuyou2 = 0
        ElseIf p_intFuyouSinzoku > 7 Then
            fuyou = 7
            fuyou2 = p_intFuyouSinzoku - 7
        End If

        Dim fuyouMax As CSV_KYUYO_KOU

        ' Counts above 7 and counts below 0 both reach Case Else and read the 7-dependent column.
        Select Case p_intFuyouSinzoku
            Case 0
                fuyouMax = CSV_KYUYO_KOU.FUYOU_KOUJYO_00
            Case 1
                fuyouMax = CSV_KYUYO_KOU.FUYOU_KOUJYO_01
            Case 2
                fuyouMax = CSV_KYUYO_KOU.FUYOU_KOUJYO_02
            Case 3
                fuyouMax = CSV_KYUYO_KOU.FUYOU_KOUJYO_03
            Case 4
                fuyouMax = CSV_KYUYO_KOU.FUYOU_KOUJYO_04
            Case 5
                fuyouMax = CSV_KYUYO_KOU.FUYOU_KOUJYO_05
            Case 6
                fuyouMax = CSV_KYUYO_KOU.FUYOU_KOUJYO_06
            Case 7
                fuyouMax = CSV_KYUYO_KOU.FUYOU_KOUJYO_07
            Case Else
                fuyouMax = CSV_KYUYO_KOU.FUYOU_KOUJYO_07
        End Select

        decGensen = 0D

        Try

            ' The first row that matches wins. A row matches when MORE ≤ amount < LESS, when MORE
            ' ≤ amount and LESS is 9999999 (no upper bound), or when the amount equals a row whose
            ' MORE and LESS are equal.
            For i = 0 To m_dtKou_K.Rows.Count - 1
                '以上
                decMore = CDec(m_dtKou_K.Rows(i)(CSV_KYUYO_KOU.MORE))
                '未満
                decLess = CDec(m_dtKou_K.Rows(i)(CSV_KYUYO_KOU.LESS))

                If ((decMore <= p_decKazei) And (decLess = 9999999D) _
                    Or ((decMore <= p_decKazei) And (p_decKazei < decLess))) _
                    Or ((decMore = p_decKazei) And (p_decKazei = decLess)) Then
                    ' A "*" cell means the table lists no tax for this row. The tax is then the
                    ' previous row's value in the same column plus (amount − MORE) × RATE / 100.
                    ' For example, previous tax 1000, MORE 800000, RATE 20 and amount 810000 give
                    ' 1000 + 10000 × 0.2 = 3000. On the first row, Rows(i - 1) raises and the
                    ' Catch returns 0.
                    If "*" = m_dtKou_K.Rows(i)(fuyouMax).ToString Then
                        '表に税額がない時は、前の行の税額に（課税額－以上の額）×割合を加算する
                        Dim decSa As Decimal = p_decKazei - CDec(m_dtKou_K.Rows(i)(CSV_KYUYO_KOU.MORE))                    '差額
                        Dim decTax As Decimal = decSa * (CDec(m_dtKou_K.Rows(i)(CSV_KYUYO_KOU.RATE).ToString) / 100D)      '税額

                        decGensen = CDec(m_dtKou_K.Rows(i - 1)(fuyouMax)) + decTax

                    Else
                        decGensen = CDec(m_dtKou_K.Rows(i)(fuyouMax))
                    End If
                    Exit For
                End If
            Next


            ' After Exit For, i still indexes the matched row. If no row matched, i equals
            ' Rows.Count, Rows(i) raises, and the Catch returns 0.
            If fuyou2 > 0 Then
                For j = 0 To fuyou2 - 1 Step 1
                    decGensen = decGensen - CDec(m_dtKou_K.Rows(i)(CSV_KYUYO_KOU.FUYOU_KOUJYO_08_OVER))
                Next
            End If

            ' This check runs after the extra-dependent deductions, so any tax they push below
            ' 100, including a negative one, becomes 0.
            If decGensen < 100D Then
                '100円未満の時、源泉徴収税額（甲欄）に要約はない。
                decGensen = 0D
            End If

        Catch ex As Exception

            Return 0D    'エラー時の戻り値

        End Try

        '戻り値：数値型
        Return Math.Floor(decGensen)

    End Function

    '------------------------------------------------------------
    ' 機能：課税額から乙欄で税額を計算する関数
    '------------------------------------------------------------
    ' 引数：
    '       p_decKazei        ：課税額
    '       p_intFuyouSinzoku ：扶養親族人数
    ' 返値：成功---税額
    '       失敗---0
    '------------------------------------------------------------
    Private Function GetOturan(ByVal p_decKazei As Decimal, ByVal p_intFuyouSinzoku As Integer) As Decimal

        Dim decGensen As Decimal                    '返す値
        Dim decMore As Decimal                      '以上
        Dim decLess As Decimal                      '未満
        Dim i As Integer                            'ループ変数
        Dim decSa As Decimal                        '差額
        Dim decTax As Decimal                       '税額

        decGensen = 0D

        Try

            For i = 0 To m_dtOtu_K.Rows.Count - 1
                '以上
                decMore = CDec(m_dtOtu_K.Rows(i)(CSV_KYUYO_OTU.MORE))
                '未満
                decLess = CDec(m_dtOtu_K.Rows(i)(CSV_KYUYO_OTU.LESS))

                ' A bracket starting at 0 taxes the whole amount at RATE percent instead of using
                ' a table value. For example, 50000 at RATE 3 gives 1500.
                If decMore = 0D And (decMore <= p_decKazei And p_decKazei < decLess) Then
                    decGensen = p_decKazei * (CDec(m_dtOtu_K.Rows(i)(CSV_KYUYO_OTU.RATE).ToString) / 100D) '202円は0.02の割合
                    Exit For
                ElseIf ((decMore <= p_decKazei) And (decLess = 9999999D)) _
                    Or ((decMore <= p_decKazei) And (p_decKazei < decLess)) _
                    Or ((decMore = p_decKazei) And (p_decKazei = decLess)) Then
                    ' Follows the same "*" rule as the Kou table but on the VALUE column. This
                    ' path has no dependent adjustment and no 100-yen cutoff.
                    If "*" = m_dtOtu_K.Rows(i)(CSV_KYUYO_OTU.VALUE).ToString Then
                        decSa = p_decKazei - CDec(m_dtOtu_K.Rows(i)(CSV_KYUYO_OTU.MORE))            '差額
                        decTax = decSa * (CDec(m_dtOtu_K.Rows(i)(CSV_KYUYO_OTU.RATE).ToString) / 100D) '202円は0.02の割合
                        decGensen = CDec(m_dtOtu_K.Rows(i - 1)(CSV_KYUYO_OTU.VALUE)) + decTax
                    Else
                        decGensen = CDec(m_dtOtu_K.Rows(i)(CSV_KYUYO_OTU.VALUE))
                    End If
                    Exit For
                End If

            Next

        Catch ex As Exception
            Return 0D
        End Try

        '戻り値：数値型
        Return Math.Floor(decGensen)


    End Function

    '------------------------------------------------------------
    ' 機能：Data配下のCSVファイルを読み込む関数
    '------------------------------------------------------------
    ' 引数：なし
    ' 返値：なし
    '------------------------------------------------------------
    Private Sub subReadCSVData()

        ' Columns are read by position through the enums, so each file's column order must match
        ' them. The returned tables replace both fields, and a read error is rethrown, so
        ' construction fails.
        m_dtKou_K.Clear()
        m_dtOtu_K.Clear()

        Using read As New csvReader(DIRECTORY)

            read.TextHeader = False
            read.Open()

            Try
                m_dtKou_K = read.ExecuteReader("SELECT * FROM " & FILE_CSV_KYUYO_KOU)
                m_dtOtu_K = read.ExecuteReader("SELECT * FROM " & FILE_CSV_KYUYO_OTU)

            Catch ex As Exception

                Throw ex

            End Try

        End Using

    End Sub

End Class
