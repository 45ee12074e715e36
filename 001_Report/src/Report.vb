''' <summary>
''' レポート関連のプロシージャ集
''' </summary>
''' <remarks></remarks>
Public Class Report

#Region "レポート用の構造体"

    ''' <summary>
    ''' 給与台帳帳票のヘッダー部分に設定する値
    ''' </summary>
    ''' <remarks></remarks>
    Public Enum col_DaichoHeader
        ''' <summary>
        ''' The header table is filled by column position from p_strHeader, so these members give
        ''' indices in declaration order: CompanyName is 0, Total_Sikyu_Value1 is 11 and
        ''' Sum_SashihikiShikyugaku is 27. MAX_ELEMENT equals the number of members before it.
        ''' </summary>
        CompanyName         '会社名
        Month               '給与支払年月(西暦)
        Pay_Date            '支給日
        Sikyu_Name2         '　　　項目名２
        Sikyu_Name3         '　　　項目名３
        Sikyu_Name4         '　　　項目名４
        Sikyu_Name5         '　　　項目名５
        Sikyu_Name6         '　　　項目名６
        Koujyo_Name5        '　　　項目名５
        Koujyo_Name6        '　　　項目名６
        Koujyo_Name7        '　　　項目名７
        Total_Sikyu_Value1  '　　　１の合計金額
        Total_Sikyu_Value2  '　　　２の合計金額
        Total_Sikyu_Value3  '　　　３の合計金額
        Total_Sikyu_Value4  '　　　４の合計金額
        Total_Sikyu_Value5  '　　　５の合計金額
        Total_Sikyu_Value6  '　　　６の合計金額
        Total_Sikyu_Value7  '　　　７の合計金額
        Sum_Total_Sikyu_Value '支給の合計金額
        Total_Koujyo_Value1  '　　　１の合計金額
        Total_Koujyo_Value2  '　　　２の合計金額
        Total_Koujyo_Value3  '　　　３の合計金額
        Total_Koujyo_Value4  '　　　４の合計金額
        Total_Koujyo_Value5  '　　　５の合計金額
        Total_Koujyo_Value6  '　　　６の合計金額
        Total_Koujyo_Value7  '　　　７の合計金額
        Sum_Total_Koujyo_Value  '　　　控除の合計金額
        Sum_SashihikiShikyugaku 'さしひき支給額
        Sikyu_Name7         '    項目名７
        Sikyu_Name1         '　　項目名１
        WAREKI              '西暦(和暦)
        MAX_ELEMENT
    End Enum

    ''' <summary>
    ''' 給与台帳帳票のマスター部分に設定する値
    ''' </summary>
    ''' <remarks></remarks>
    Public Enum col_DaichoMaster
        ''' <summary>
        ''' The members give column positions in each DaichoMaster table, read from the second index
        ''' of p_strData; ColumnNo is 0 and Name is 29.
        ''' </summary>
        ColumnNo             '連番
        Sikyu_Value1         '1の金額
        Sikyu_Value2         '2の金額
        Sikyu_Value3         '3の金額
        Sikyu_Value4         '4の金額
        Sikyu_Value5         '5の金額
        Sikyu_Value6         '6の金額
        Sikyu_Value7         '7の金額
        Total_Sikyu_Value    '支給計
        Koujyo_Value1        '1の金額
        Koujyo_Value2        '2の金額
        Koujyo_Value3        '3の金額
        Koujyo_Value4        '4の金額
        Koujyo_Value5        '5の金額
        Koujyo_Value6        '6の金額
        Koujyo_Value7        '7の金額
        Total_Koujyo_Value   '控除計
        SashihikiSikyugaku   'さしひき支給額
        FuyouSinzoku         '扶養親族数
        GensenKind           '源泉区分
        SyakaiHoken         '控除　社会保険料
        HyoujyunHousyu      '控除　標準報酬月額
        KaigoHoken          '控除　介護保険料  
        KoyouHoken       '控除　雇用保険料  
        Bank      '振込　銀行名  
        Siten     '振込　支店名  
        Yokin      '振込　預金種類  
        Kouza          '振込　口座番号
        Furigana            'ふりがな
        Name                '名前
        MAX_ELEMENT
    End Enum

    ''' <summary>
    ''' 振込一覧書帳票のヘッダー部分に設定する値
    ''' </summary>
    ''' <remarks></remarks>
    Public Enum col_FurikomiHeader
        Month               '給与支払年月
        Pay_Date            '支給日
        CompanyName         '会社名
        TotalValue          '当月給与
        Year                '西暦
        Wareki              '和暦
        MAX_ELEMENT
    End Enum

    ''' <summary>
    ''' 振込一覧書帳票のマスター部分に設定する値
    ''' </summary>
    ''' <remarks></remarks>
    Public Enum col_FurikomiMaster
        No                  '項番
        BankName            '銀行名
        SitenName           '支店名
        YokinKind           '預金種別
        KouzaNo             '口座番号
        Furigana            'フリガナ
        FurikomiValue       '振込金額
        MAX_ELEMENT
    End Enum

    ''' <summary>
    ''' 給与明細帳票に設定する値
    ''' </summary>
    ''' <remarks></remarks>
    Public Enum col_KyuyoMeisai
        JigyosyoName
        ReportTitle
        JugyoinName
        Sikyu_Name2
        Sikyu_Name3
        Sikyu_Name4
        Sikyu_Name5
        Sikyu_Name6
        Koujyo_Name5
        Koujyo_Name6
        Koujyo_Name7
        Sikyu_Value1
        Sikyu_Value2
        Sikyu_Value3
        Sikyu_Value4
        Sikyu_Value5
        Sikyu_Value6
        Sikyu_Value7
        Koujyo_Value1
        Koujyo_Value2
        Koujyo_Value3
        Koujyo_Value4
        Koujyo_Value5
        Koujyo_Value6
        Koujyo_Value7
        Sikyu_ValueTotal
        Koujyo_ValueTotal
        SashihikiShikyugaku
        Sikyu_Name7
        Sikyu_Name1
        MAX_ELEMENT
    End Enum

#End Region

#Region "給与台帳の印刷"

    ''' <summary>
    ''' 給与台帳の印刷（複数ページ）
    ''' </summary>
    ''' <param name="p_strHeader">ヘッダー部分に印字する文字列</param>
    ''' <param name="p_strData">データ部分に印字する文字列</param>
    ''' <remarks></remarks>
    Public Shared Sub subPrintKyuyoDaicho(ByVal p_strHeader As String(), ByVal p_strData As String(,), ByVal printer As String)
        Dim count As Integer
        Dim max_count As Integer
        Dim blnExit As Boolean
        Dim i As Integer
        Dim j As Integer
        Dim m As Integer
        Dim dr As DataRow

        ' Rows 0 through UBound minus one are printed. For example, a (20, n) array gives
        ' max_count 19, so rows 0 to 19 are printed.
        max_count = UBound(p_strData, 1) - 1
        count = 0
        blnExit = False

        ' Each pass prints one page from a fresh dataset that holds one header row and ten one-row
        ' master tables. At most five pages are printed, which covers up to fifty data rows.
        For i = 0 To 4
            Dim dsMeisai As New ds_Kyuyo
            Dim dtHeader As DataTable = dsMeisai.Tables("DaichoHeader") 'DSのヘッダー部
            Dim DaichoDtArray(9) As DataTable
            DaichoDtArray(0) = dsMeisai.Tables("DaichoMaster1")
            DaichoDtArray(1) = dsMeisai.Tables("DaichoMaster2")
            DaichoDtArray(2) = dsMeisai.Tables("DaichoMaster3")
            DaichoDtArray(3) = dsMeisai.Tables("DaichoMaster4")
            DaichoDtArray(4) = dsMeisai.Tables("DaichoMaster5")
            DaichoDtArray(5) = dsMeisai.Tables("DaichoMaster6")
            DaichoDtArray(6) = dsMeisai.Tables("DaichoMaster7")
            DaichoDtArray(7) = dsMeisai.Tables("DaichoMaster8")
            DaichoDtArray(8) = dsMeisai.Tables("DaichoMaster9")
            DaichoDtArray(9) = dsMeisai.Tables("DaichoMaster10")

            dr = dtHeader.NewRow

            'DSヘッダー部の作成
            For j = 0 To dtHeader.Columns.Count - 1
                ' The header array must have at least as many elements as DaichoHeader has
                ' columns, since each column j reads p_strHeader(j).
                dr.Item(j) = p_strHeader(j)
            Next
            dtHeader.Rows.Add(dr)

            'ヘッダー用財務項目クリア
            For j = 11 To 27
                ' Indices 11 to 27 hold the support and deduction totals and the net amount.
                ' Blanking them after the first page means only page one prints them. The caller's
                ' array is changed as well, because arrays are passed by reference.
                p_strHeader(j) = ""
            Next

            'DSマスター部の作成

            For j = 0 To UBound(DaichoDtArray)
                ' A row is created for every table but added only while data remains, so tables
                ' past the last record stay empty on the final page.
                dr = DaichoDtArray(j).NewRow
                If count <= max_count Then

                    For m = 0 To DaichoDtArray(j).Columns.Count - 1
                        '値がNothingでないなら設定
                        If p_strData(count, m) IsNot Nothing Then
                            dr(m) = p_strData(count, m)
                        End If
                    Next
                    DaichoDtArray(j).Rows.Add(dr)
                    count = count + 1
                Else
                    ' The data ran out partway through this page, so no further page is needed.
                    blnExit = True
                End If

            Next

            'Reportの設定値作成
            Dim m_rep_KyuyoDaicho As New rep_KyuyoDaicho
            Try
                ' Binding, printer choice and printing must come in this order, so the report
                ' prints from this page's dataset on the named printer. Using 0 for both page
                ' arguments prints every page, as one uncollated copy.
                m_rep_KyuyoDaicho.SetDataSource(dsMeisai)
                m_rep_KyuyoDaicho.PrintOptions.PrinterName = printer
                m_rep_KyuyoDaicho.PrintToPrinter(1, False, 0, 0)
            Finally
                'Dispose
                dsMeisai.Dispose()
                ' Both objects are disposed even when printing throws, and the exception still
                ' propagates to the caller.
                m_rep_KyuyoDaicho.Dispose()
            End Try

            ' The second test stops the loop when data ends exactly on a page boundary. With
            ' max_count 19, page two leaves count at 20, so no blank third page is printed. With
            ' an empty first dimension, max_count is -1 and only one header-only page prints.
            If blnExit OrElse count > max_count Then Exit For
        Next
    End Sub


#End Region

End Class
