' Computes monthly social insurance premiums from a pay amount given as text: pension, health
' (with or without nursing care) and employment insurance. The four rates are fixed at
' construction and multiplied directly with the amount, so they are fractions, not percentages.
' Pension and health first floor the pay to whole thousands of yen, while employment uses the
' exact pay. Each premium then passes through fncRound, and pay that does not parse gives 0.
Option Explicit On
Option Strict On

''' <summary>
''' 社会保険計算クラス
''' </summary>
''' <remarks></remarks>
Public Class SyakaiHoken_Calc


#Region "フィールド"

    ''' <summary>厚生年金保険料率</summary>
    Private m_decKouseiRate As Decimal = 0D

    ''' <summary>健康保険料率</summary>
    Private m_decKenkoRate As Decimal = 0D

    ''' <summary>介護保険料率</summary>
    Private m_decKaigoRate As Decimal = 0D

    ''' <summary>雇用保険料率</summary>
    Private m_decKoyouRate As Decimal = 0D

#End Region

#Region "コンストラクタ"

    ''' <summary>
    ''' 社会保険計算クラス
    ''' </summary>
    ''' <param name="p_decKouseiRate">厚生年金保険料率</param>
    ''' <param name="p_decKenkouRate">健康保険料率</param>
    ''' <param name="p_decKaigoRate">介護保険料率</param>
    ''' <param name="p_decKoyouRate">雇用保険料率</param>
    ''' <remarks></remarks>
    Public Sub New(ByVal p_decKouseiRate As Decimal, ByVal p_decKenkouRate As Decimal _
                   , ByVal p_decKaigoRate As Decimal, ByVal p_decKoyouRate As Decimal)

        m_decKouseiRate = p_decKouseiRate
        m_decKenkoRate = p_decKenkouRate
        m_decKaigoRate = p_decKaigoRate
        m_decKoyouRate = p_decKoyouRate

    End Sub

#End Region


#Region "サブルーチン・ファンクション"

    ''' <summary>
    ''' 厚生年金保険料算出
    ''' </summary>
    ''' <param name="p_strSyakai">社会保険</param>
    ''' <param name="p_strSumAmountMoney">総支給金額</param>
    ''' <returns>社会保険を考慮した厚生年金保険料</returns>
    ''' <remarks>社会保険に加入していない時は頭に強制的にゼロが入る為。「0160,0100」など</remarks>
    Public Function fncKouseiNenkin(ByVal p_strSyakai As String, ByVal p_strSumAmountMoney As String) As Decimal

        ' The premium is computed only when p_strSyakai equals Common.strSyakaiHoken_Data(0, 0).
        ' In every other case it keeps its default of 0.
        Dim decKouseiSyakaiHoken As Decimal                         ' 手順５の戻り値

        Dim decMoney As Decimal = 0D                                ' 金額

        ' 文字型のデータを金額型にする
        Try
            ' Flooring happens before the rate is applied, so 123456 is charged as 123000, and pay
            ' below 1000 gives a premium of 0.
            decMoney = fncFloor1kYen(Decimal.Parse(p_strSumAmountMoney))
        Catch ex As Exception
            Return 0D
        End Try


        ' 手順５：厚生年金保険料を求める
        If p_strSyakai = Common.strSyakaiHoken_Data(0, 0) Then
            ' 社会保険に加入済の時は計算
            decKouseiSyakaiHoken = decMoney * m_decKouseiRate
        ElseIf decMoney = 0D Then
            ' 社会保険に加入しておらず総支給が０円の時は保険料はおかしくので０円にする。
            decKouseiSyakaiHoken = 0D
        End If

        ' 関数の戻り値を返し、処理終了
        Return fncRound(decKouseiSyakaiHoken)

    End Function

    ''' <summary>
    ''' 健康保険料算出
    ''' </summary>
    ''' <param name="p_strKaigo">介護保険</param>
    ''' <param name="p_strSumAmountMoney">総支給金額</param>
    ''' <returns>介護保険を考慮した健康保険料</returns>
    ''' <remarks></remarks>
    Public Function fncKenkoHoken(ByVal p_strKaigo As String, ByVal p_strSumAmountMoney As String) As Decimal

        Dim decKenkoHoken As Decimal                                ' 戻り値：健康保険料

        Dim decMoney As Decimal = 0D                                ' 金額

        ' 文字型のデータを金額型にする
        Try
            decMoney = fncFloor1kYen(Decimal.Parse(p_strSumAmountMoney))
        Catch ex As Exception
            Return 0D
        End Try


        ' A p_strKaigo that matches neither data row leaves the premium at its default of 0.
        If 0D <> decMoney Then
            ' 総支給額が０円以外の時
            Select Case p_strKaigo
                ' Row 1 adds the nursing care rate to the health rate. For example, rates 0.05 and
                ' 0.009 on 300000 give 300000 × 0.059 = 17700.
                Case Common.strKaigoHoken_Data(1, 0)
                    ' 介護保険に加入済の時は計算
                    decKenkoHoken = decMoney * (m_decKenkoRate + m_decKaigoRate)
                Case Common.strKaigoHoken_Data(0, 0)
                    ' 介護保険未加入時の計算
                    decKenkoHoken = decMoney * m_decKenkoRate
            End Select
        ElseIf decMoney = 0D Then
            ' 総支給が０円の時は保険料はおかしくので０円にする。
            decKenkoHoken = 0D
        End If

        ' 関数の戻り値を返し、処理終了
        Return fncRound(decKenkoHoken)

    End Function

    ''' <summary>
    ''' 雇用保険料算出
    ''' </summary>
    ''' <param name="p_strTotalPayment">総支給金額</param>
    ''' <returns>雇用保険料</returns>
    ''' <remarks></remarks>
    Public Function fncKoyouHoken(ByVal p_strTotalPayment As String) As Decimal

        Dim decMoney As Decimal = 0D                                ' 金額

        ' 文字型のデータを金額型にする
        Try
            ' Unlike the pension and health premiums, this pay is not floored to thousands before
            ' the rate is applied.
            decMoney = Decimal.Parse(p_strTotalPayment)
        Catch ex As Exception
            Return 0D
        End Try

        ' 関数の戻り値を返し、処理終了
        Return fncRound(decMoney * m_decKoyouRate)

    End Function

    ''' <summary>
    ''' 小数点第一位で四捨五入する
    ''' </summary>
    ''' <param name="decMoney">演算する金額</param>
    ''' <returns>戻り値</returns>
    ''' <remarks>小数点第一位が四捨五入で０．５以上か、４．５以下かを判断する。
    ''' <para>小数点第一位が０．５以上実行から、４．５以下だと判断した。
    ''' 仕様が曖昧だった為。詳しい仕様が発生した時は変更を要する </para></remarks>
    Private Function fncRound(ByVal decMoney As Decimal) As Decimal

        ' 小数点第一位で四捨五入
        If (decMoney - Int(decMoney)) > 0.5D Then
            ' Only a fraction strictly above 0.5 rounds up. So 11254.6 becomes 11255, while
            ' 11254.5 and 11254.4 both become 11254.
            decMoney = Int(decMoney) + 1D
        Else
            decMoney = Int(decMoney)
        End If

        ' 戻り値を返す
        Return decMoney

    End Function

    ''' <summary>
    ''' 千円未満は切り捨てに直す関数
    ''' </summary>
    ''' <param name="decMoney">対象金額</param>
    ''' <returns>切り捨て後の金額</returns>
    ''' <remarks></remarks>
    Private Function fncFloor1kYen(ByVal decMoney As Decimal) As Decimal
        ' Dividing, flooring and multiplying back drops everything below 1000 yen. For example,
        ' 123456 gives 123000 and 999 gives 0.
        Return Math.Floor(decMoney / 1000D) * 1000D
    End Function

#End Region

End Class
