Imports Library

''' <summary>
''' The Library calculators through their own public calls, reading the tax tables shipped in the
''' program's data folder (copied to Data\ beside the test assembly; Data_Path in App.config).
''' </summary>
Public Class CalculatorTests

    <Fact>
    Public Sub Housyu_FindsStandardMonthlyRemuneration()
        Dim calc As New Housyu_Calc()
        ' 健康保険: inside a band, on a band edge (MORE is inclusive), above the top band
        Assert.Equal(300000D, calc.fncGetHousyu(Housyu_Calc.HOUSYU_KIND.KENPO, "305500"))
        Assert.Equal(320000D, calc.fncGetHousyu(Housyu_Calc.HOUSYU_KIND.KENPO, "310000"))
        Assert.Equal(1390000D, calc.fncGetHousyu(Housyu_Calc.HOUSYU_KIND.KENPO, "2000000"))
        ' 厚生年金: its bands stop at 650,000 and start at 88,000
        Assert.Equal(300000D, calc.fncGetHousyu(Housyu_Calc.HOUSYU_KIND.KOUSEI, "305500"))
        Assert.Equal(650000D, calc.fncGetHousyu(Housyu_Calc.HOUSYU_KIND.KOUSEI, "635000"))
        Assert.Equal(650000D, calc.fncGetHousyu(Housyu_Calc.HOUSYU_KIND.KOUSEI, "2000000"))
        Assert.Equal(88000D, calc.fncGetHousyu(Housyu_Calc.HOUSYU_KIND.KOUSEI, "50000"))
    End Sub

    <Fact>
    Public Sub KyuyoGensen_ReadsMonthlyTable()
        Dim calc As New KyuyoGensen_Calc()
        ' 甲: 299,000 - 302,000 row, 0 and 3 dependants
        Assert.Equal(8420D, calc.GetGensen("1", "300000", "0"))
        Assert.Equal(3510D, calc.GetGensen("1", "300000", "3"))
        ' 甲 "*" zone: 780,000 row's tax + 20,000 x 23.483%
        Assert.Equal(86256D, calc.GetGensen("1", "800000", "0"))
        ' 甲 over 7 dependants: 7 dependants' tax less 1,610 for each further one
        Assert.Equal(28120D - 3D * 1610D, calc.GetGensen("1", "740000", "10"))
        ' 乙: under 88,000 3.063% of the amount; "*" zones on the 740,000 and 1,700,000 rows' tax
        Assert.Equal(1531D, calc.GetGensen("2", "50000", "0"))
        Assert.Equal(283704D, calc.GetGensen("2", "800000", "0"))
        Assert.Equal(789135D, calc.GetGensen("2", "2000000", "0"))
        ' a kind other than 甲 (1) or 乙 (2)
        Assert.Equal(0D, calc.GetGensen("0", "300000", "0"))
    End Sub

    <Fact>
    Public Sub SyouyoGensen_RateChosenByPreviousMonth()
        Dim calc As New SyouyoGensen_Calc()
        ' 甲, 0 dependants: 300,000 is the lower edge of the 8.168% band, 299,999 is in 6.126%
        Assert.Equal(40840D, calc.GetGensen("1", 500000D, 300000D, "0"))
        Assert.Equal(30630D, calc.GetGensen("1", 500000D, 299999D, "0"))
        ' 甲, 2 dependants: 300,000 lies in the 4.084% band
        Assert.Equal(20420D, calc.GetGensen("1", 500000D, 300000D, "2"))
        ' 甲, open top band 45.945%
        Assert.Equal(229725D, calc.GetGensen("1", 500000D, 3000000D, "0"))
        ' 乙: 30.63% from 293,000, 10.21% under 222,000
        Assert.Equal(153150D, calc.GetGensen("2", 500000D, 300000D, "0"))
        Assert.Equal(51050D, calc.GetGensen("2", 500000D, 100000D, "0"))
    End Sub

    <Fact>
    Public Sub GensenChosyu_KyuyoSyotokugoKoujyo()
        Dim calc As New GensenChosyu_Calc()
        Assert.Equal(450000D, calc.GetKyuyoSyotokugoKoujyo(1000000D))
        ' 1,619,000 - 1,627,999 in 1,000 / 2,000 / 4,000 steps
        Assert.Equal(1070000D, calc.GetKyuyoSyotokugoKoujyo(1621500D))
        ' from 1,628,000 the pay is cut to a 4,000 step first
        Assert.Equal(1076800D, calc.GetKyuyoSyotokugoKoujyo(1630500D))
        Assert.Equal(2020000D, calc.GetKyuyoSyotokugoKoujyo(3000000D))
        Assert.Equal(3560000D, calc.GetKyuyoSyotokugoKoujyo(5003999D))
        Assert.Equal(5200000D, calc.GetKyuyoSyotokugoKoujyo(7000000D))
        Assert.Equal(8050000D, calc.GetKyuyoSyotokugoKoujyo(10000000D))
        ' 20,000,000 and over: no year-end adjustment
        Assert.Equal(0D, calc.GetKyuyoSyotokugoKoujyo(25000000D))
    End Sub

    <Fact>
    Public Sub SyakaiHoken_FractionalRates()
        ' employee shares: 厚生年金 9.15%, 健康保険 4.99%, 介護 0.80%, 雇用 0.6%
        Dim calc As New SyakaiHoken_Calc(0.0915D, 0.0499D, 0.008D, 0.006D)
        ' pay cut to 312,000 for 厚生 and 健康
        Assert.Equal(28548D, calc.fncKouseiNenkin("1", "312800"))
        Assert.Equal(0D, calc.fncKouseiNenkin("2", "312800"))
        Assert.Equal(18065D, calc.fncKenkoHoken("1", "312800"))
        Assert.Equal(15569D, calc.fncKenkoHoken("0", "312800"))
        ' 雇用 on the full pay; a fraction of exactly .5 is dropped
        Assert.Equal(1877D, calc.fncKoyouHoken("312800"))
        Assert.Equal(1501D, calc.fncKoyouHoken("250250"))
    End Sub

    <Fact>
    Public Sub YenDenomination_CountsNotesAndCoins()
        Dim c = YenDenomination.GetMoneyCount(18765D)
        Assert.Equal(New Integer() {1, 1, 0, 3, 1, 2, 1, 1, 1, 0},
                     New Integer() {CInt(c.count_10k), c.count_5k, c.count_2k, c.count_1k, c.count_500,
                                    c.count_100, c.count_50, c.count_10, c.count_5, c.count_1})
        ' with 2,000-yen notes: 8,000 = 5,000 + 2,000 + 1,000
        c = YenDenomination.GetMoneyCount(8000D, True)
        Assert.Equal(New Integer() {0, 1, 1, 1}, New Integer() {CInt(c.count_10k), c.count_5k, c.count_2k, c.count_1k})
    End Sub

End Class
