''' <summary>
''' 金額から硬貨枚数を取得する
''' </summary>
Public Class YenDenomination

    ''' <summary>
    ''' 硬貨の枚数を格納する構造体
    ''' </summary>
    Public Structure MoneyCount
        ''' <summary>
        ''' Only the ten-thousand count is a ULong because no larger denomination bounds it, while
        ''' each other count is limited by the remainder of the next larger note or coin.
        ''' </summary>
        Public count_10k As ULong
        Public count_5k As UShort
        Public count_2k As UShort
        Public count_1k As UShort
        Public count_500 As UShort
        Public count_100 As UShort
        Public count_50 As UShort
        Public count_10 As UShort
        Public count_5 As UShort
        Public count_1 As UShort
    End Structure

    ''' <summary>
    ''' 金額から枚数を求め、MoneyCountに格納して返す。
    ''' </summary>
    ''' <param name="money">金額 (0 .. )</param>
    ''' <param name="summing_2kYen">２千円を積み上げる場合、TRUE</param>
    Public Shared Function GetMoneyCount( _
    ByVal money As Decimal, _
 Optional ByVal summing_2kYen As Boolean = False _
    ) As MoneyCount

        ' A structure local starts with every count at zero, and the Else branch below also sets
        ' all of them to zero explicitly.
        Dim moneyCnt As MoneyCount

        Try

            ' Amounts of zero or below give all zero counts. Otherwise each count divides the
            ' remainder left by the next larger denomination by its own face value. Example
            ' without 2,000s: 18,765 gives 1, 1, 0, 3, 1, 2, 1, 1, 1 and 0 for 10,000 down to 1.
            ' Any fraction below 1 yen is dropped by the last Floor.
            If 0 < money Then

                ' 10,000円の枚数
                moneyCnt.count_10k = Math.Floor(money / 10000)
                ' 5,000円の枚数
                moneyCnt.count_5k = Math.Floor((money Mod 10000) / 5000)

                ' 2,000円の枚数が積み上げられているか調べる
                If summing_2kYen = True Then

                    ' 金種前提：2,000円の枚数
                    ' 1,000円の枚数
                    moneyCnt.count_2k = Math.Floor((money Mod 5000) / 2000)
                    ' With 2,000s enabled, the part below 5,000 goes into 2,000s first and the
                    ' rest into 1,000s: 3,765 gives one 2,000 and one 1,000, and 4,000 gives two
                    ' 2,000s and no 1,000.
                    moneyCnt.count_1k = Math.Floor(((money Mod 5000) Mod 2000) / 1000)

                Else

                    ' Without 2,000s, the whole part below 5,000 goes into 1,000s, so 3,765 gives
                    ' three 1,000s.
                    moneyCnt.count_2k = 0
                    ' 2,000円の枚数が積み上げられていない場合
                    ' 1,000円の枚数
                    moneyCnt.count_1k = Math.Floor((money Mod 5000) / 1000)

                End If

                ' 500円の枚数
                moneyCnt.count_500 = Math.Floor((money Mod 1000) / 500)
                ' 100円の枚数
                moneyCnt.count_100 = Math.Floor((money Mod 500) / 100)

                ' 50円の枚数
                moneyCnt.count_50 = Math.Floor((money Mod 100) / 50)
                ' 10円の枚数
                moneyCnt.count_10 = Math.Floor((money Mod 50) / 10)
                ' 5円の枚数
                moneyCnt.count_5 = Math.Floor((money Mod 10) / 5)
                ' 1円の枚数
                moneyCnt.count_1 = Math.Floor((money Mod 5) / 1)

            Else

                moneyCnt.count_10k = 0
                moneyCnt.count_5k = 0
                moneyCnt.count_2k = 0
                moneyCnt.count_1k = 0
                moneyCnt.count_500 = 0
                moneyCnt.count_100 = 0
                moneyCnt.count_50 = 0
                moneyCnt.count_10 = 0
                moneyCnt.count_5 = 0
                moneyCnt.count_1 = 0

            End If

        Catch

            Throw

        End Try

        Return moneyCnt

    End Function

End Class
