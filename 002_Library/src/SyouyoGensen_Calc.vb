' Computes withholding tax on a bonus with a rate table. The previous month's pay after social
' insurance selects a bracket, and that bracket's percentage rate is applied to the bonus amount.
' The constructor loads a Kou and an Otu table from CSV files named in configuration. GetGensen
' parses the dependent count and dispatches on the kind string. Table bounds are stored in
' thousands of yen and scaled by 1000 when read, an empty or "0" upper bound means no limit, each
' result is floored to whole yen, and failures return 0.
Option Explicit On
Option Strict On

Imports System.IO

Public Class SyouyoGensen_Calc

#Region "列挙型"

    ''' <summary>
    ''' CSVファイルの構成：賞与源泉徴収税額（甲欄）
    ''' </summary>
    ''' <remarks></remarks>
    Private Enum CSV_SYOUYO_KOU As Integer
        ''' <summary>
        ''' RATE comes first. It is followed by a MORE/LESS bound pair for each dependent count from
        ''' 0 to 7, and cells are read by these positions.
        ''' </summary>
        RATE
        FUYOU_MORE_00
        FUYOU_LESS_00
        FUYOU_MORE_01
        FUYOU_LESS_01
        FUYOU_MORE_02
        FUYOU_LESS_02
        FUYOU_MORE_03
        FUYOU_LESS_03
        FUYOU_MORE_04
        FUYOU_LESS_04
        FUYOU_MORE_05
        FUYOU_LESS_05
        FUYOU_MORE_06
        FUYOU_LESS_06
        FUYOU_MORE_07
        FUYOU_LESS_07
        MAX_ELEMENT
    End Enum

    ''' <summary>
    ''' CSVファイルの構成：賞与源泉徴収税額（乙欄）
    ''' </summary>
    ''' <remarks></remarks>
    Private Enum CSV_SYOUYO_OTU As Integer
        ''' <summary>
        ''' The Otu table has one bound pair that applies to every dependent count.
        ''' </summary>
        RATE
        MORE
        LESS
        MAX_ELEMENT
    End Enum

#End Region
#Region "フィールド"
    Private DIRECTORY As String
    Private FILE_CSV_SYOUYO_KOU As String
    Private FILE_CSV_SYOUYO_OTU As String
    Private m_dtKou_S As New DataTable
    Private m_dtOtu_S As New DataTable
#End Region

#Region "コンストラクタ"

    Public Sub New()

        DIRECTORY = xmlEdit.ReadConfig("Data_Path")
        FILE_CSV_SYOUYO_KOU = xmlEdit.ReadConfig("Syouyo_Gensen_Kou_FileName")
        FILE_CSV_SYOUYO_OTU = xmlEdit.ReadConfig("Syouyo_Gensen_Otsu_FileName")


        subReadCSVData()
    End Sub

#End Region


#Region "賞与計算"

    '------------------------------------------------------------
    ' 機能：賞与から源泉徴収の金額を計算する手順を行う関数
    '------------------------------------------------------------
    ' 引数：p_strGensenKind：源泉徴収の種類
    '       p_decKoujyoPayment：控除した額
    '       p_decZengetuKazeiTaisyo：前月課税対象額
    '       p_strFuyouSinzoku：扶養親族人数
    ' 返値：成功---源泉徴収税額
    '       失敗---0
    '------------------------------------------------------------
    '手順１ その月（申告、計算対象の月）の賞与額で税額を求める
    '手順１ 賞与に対する源泉徴収税額の算出率の表の「賞与の前月の社会保険料等控除後」欄に掲げる金額のうちから、前月の社会保険料を控除したその月分の金額を軸とする
    '------------------------------------------------------------
    Public Function GetGensen( _
                               ByVal p_strGensenKind As String _
                               , ByVal p_decKoujyoPayment As Decimal _
                               , ByVal p_decZengetuKazeiTaisyo As Decimal _
                               , ByVal p_strFuyouSinzoku As String _
                       ) As Decimal
        Dim decGensen As Decimal
        Dim intFuyouSinzoku As Integer

        ' Only the dependent count arrives as text, and a non-integer returns 0 before any table
        ' is read. Row 0 of Common.strGensenKind_Data selects Kou, row 1 selects Otu, and any
        ' other kind gives 0.
        Try
            intFuyouSinzoku = Integer.Parse(p_strFuyouSinzoku)
        Catch ex As Exception
            Return 0D
        End Try

        Select Case p_strGensenKind
            Case Common.strGensenKind_Data(0, 0)
                '源泉徴収税額（甲欄）
                decGensen = GetKouran(p_decKoujyoPayment, p_decZengetuKazeiTaisyo, intFuyouSinzoku)

            Case Common.strGensenKind_Data(1, 0)
                'O:乙欄
                decGensen = GetOturan(p_decKoujyoPayment, p_decZengetuKazeiTaisyo, intFuyouSinzoku)
            Case Else
                decGensen = 0D
        End Select

        Return decGensen

    End Function

    '------------------------------------------------------------
    ' 機能：課税額から甲欄で税額を計算する関数
    '------------------------------------------------------------
    ' 引数：p_decKazei      ：課税額
    '       p_decZengetuKazei: 前月の課税額
    '       p_intFuyouSinzoku：扶養親族の数
    ' 返値：成功---税額
    '       失敗---0
    '------------------------------------------------------------
    Private Function GetKouran(ByVal p_decKazei As Decimal, ByVal p_decZengetuKazei As Decimal, ByVal p_intFuyouSinzoku As Integer) As Decimal
        '賞与控除後の金額が０の時は０を返す
        If p_decKazei <= 0D Then Return 0D

        Dim decGensen As Decimal                    '返す値
        Dim decMore As Decimal                      '以上
        Dim decLess As Decimal                      '未満
        Dim i As Integer                            'ループ変数
        ' Counts above 7 use the 7-dependent bounds, so the Case Else below is reached only by
        ' negative counts.
        If p_intFuyouSinzoku > 7 Then
            p_intFuyouSinzoku = 7
        End If
        Dim fuyouMax As CSV_SYOUYO_KOU
        Dim fuyouLess As CSV_SYOUYO_KOU

        Select Case p_intFuyouSinzoku
            Case 0
                fuyouMax = CSV_SYOUYO_KOU.FUYOU_MORE_00
                fuyouLess = CSV_SYOUYO_KOU.FUYOU_LESS_00
            Case 1
                fuyouMax = CSV_SYOUYO_KOU.FUYOU_MORE_01
                fuyouLess = CSV_SYOUYO_KOU.FUYOU_LESS_01
            Case 2
                fuyouMax = CSV_SYOUYO_KOU.FUYOU_MORE_02
                fuyouLess = CSV_SYOUYO_KOU.FUYOU_LESS_02
            Case 3
                fuyouMax = CSV_SYOUYO_KOU.FUYOU_MORE_03
                fuyouLess = CSV_SYOUYO_KOU.FUYOU_LESS_03
            Case 4
                fuyouMax = CSV_SYOUYO_KOU.FUYOU_MORE_04
                fuyouLess = CSV_SYOUYO_KOU.FUYOU_LESS_04
            Case 5
                fuyouMax = CSV_SYOUYO_KOU.FUYOU_MORE_05
                fuyouLess = CSV_SYOUYO_KOU.FUYOU_LESS_05
            Case 6
                fuyouMax = CSV_SYOUYO_KOU.FUYOU_MORE_06
                fuyouLess = CSV_SYOUYO_KOU.FUYOU_LESS_06
            Case 7
                fuyouMax = CSV_SYOUYO_KOU.FUYOU_MORE_07
                fuyouLess = CSV_SYOUYO_KOU.FUYOU_LESS_07
            Case Else
                fuyouMax = CSV_SYOUYO_KOU.FUYOU_MORE_07
                fuyouLess = CSV_SYOUYO_KOU.FUYOU_LESS_07
        End Select

        decGensen = 0D

        Try

            For i = 0 To m_dtKou_S.Rows.Count - 1
                '以上
                decMore = CDec(m_dtKou_S.Rows(i)(CInt(fuyouMax))) * 1000D
                '未満
                If String.IsNullOrEmpty(m_dtKou_S.Rows(i)(CInt(fuyouLess)).ToString) _
                    Or m_dtKou_S.Rows(i)(CInt(fuyouLess)).ToString = "0" Then
                    decLess = 9999999D
                Else
                    decLess = CDec(m_dtKou_S.Rows(i)(CInt(fuyouLess))) * 1000D
                End If
                ' The bracket is chosen by the previous month's amount, but the rate applies to
                ' the bonus. For example, previous month 250000 falls in a row with bounds 200 and
                ' 300; at RATE 4 a bonus of 500000 pays 500000 × 0.04 = 20000. The first matching
                ' row wins, and with no match the tax stays 0.
                If ((decMore <= p_decZengetuKazei) And (decLess = 9999999D) _
                    Or ((decMore <= p_decZengetuKazei) And (p_decZengetuKazei < decLess))) Then
                    decGensen = p_decKazei * (CDec(m_dtKou_S.Rows(i)(CSV_SYOUYO_KOU.RATE)) / 100D)
                    Exit For
                End If

            Next

        Catch ex As Exception

            ' Any cell that cannot be converted ends the whole calculation with 0.
            Return 0D    'エラー時の戻り値

        End Try

        '戻り値：数値型 小数点第一位で切り捨て
        Return Math.Floor(decGensen)

    End Function

    '------------------------------------------------------------
    ' 機能：課税額から乙欄で税額を計算する関数
    '------------------------------------------------------------
    ' 引数：p_decKazei         ：賞与対象額
    '       p_decZengetuKazei  ：前月の課税額
    '       p_intFuyouSinzoku  ：扶養親族人数
    ' 返値：成功---税額
    '       失敗---0
    '------------------------------------------------------------
    Private Function GetOturan(ByVal p_decKazei As Decimal, ByVal p_decZengetuKazei As Decimal, ByVal p_intFuyouSinzoku As Integer) As Decimal

        Dim decGensen As Decimal           'デフォルトを前提とした源泉徴収額
        decGensen = 0D

        Dim decMore As Decimal                      '以上
        Dim decLess As Decimal                      '未満
        Dim i As Integer                            'ループ変数


        Try

            ' Uses the same bound scaling, no-limit marker and first-match rule as GetKouran, but
            ' on the single Otu bound pair. The dependent count plays no part here.
            For i = 0 To m_dtOtu_S.Rows.Count - 1
                '以上
                decMore = CDec(m_dtOtu_S.Rows(i)(CSV_SYOUYO_OTU.MORE)) * 1000D
                '未満
                If String.IsNullOrEmpty(m_dtOtu_S.Rows(i)(CSV_SYOUYO_OTU.LESS).ToString) _
                    Or m_dtOtu_S.Rows(i)(CSV_SYOUYO_OTU.LESS).ToString = "0" Then
                    decLess = 9999999D
                Else
                    decLess = CDec(m_dtOtu_S.Rows(i)(CSV_SYOUYO_OTU.LESS)) * 1000D
                End If

                If ((decMore <= p_decZengetuKazei) And (decLess = 9999999D) _
                    Or ((decMore <= p_decZengetuKazei) And (p_decZengetuKazei < decLess))) Then
                    decGensen = p_decKazei * (CDec(m_dtOtu_S.Rows(i)(CSV_SYOUYO_OTU.RATE)) / 100D)
                    Exit For
                End If
            Next

        Catch ex As Exception
            Return 0D

        End Try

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
        m_dtKou_S.Clear()
        m_dtOtu_S.Clear()

        Using read As New csvReader(DIRECTORY)

            read.TextHeader = False
            read.Open()

            Try
                m_dtKou_S = read.ExecuteReader("SELECT * FROM " & FILE_CSV_SYOUYO_KOU)
                m_dtOtu_S = read.ExecuteReader("SELECT * FROM " & FILE_CSV_SYOUYO_OTU)

            Catch ex As Exception

                Throw ex

            End Try

        End Using

    End Sub
#End Region

End Class
