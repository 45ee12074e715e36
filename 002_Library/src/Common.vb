''' <summary>
''' Holds the program-wide vocabulary for salary and bonus processing: enums naming stored codes,
''' CSV header and field-list strings, lookup tables for combo boxes, and mutable module-level
''' fields. Because it is a Module, every member is shared and reachable without qualification from
''' anywhere in the project, so the fields act as global state that one screen sets and another
''' reads. Each two-column string array pairs a stored code in column 0 with display text in column
''' 1. Several tables number their codes from 1 while the matching enums start at 0, so converting
''' between them needs an offset.
''' </summary>
Public Module Common

#Region "Enum列挙"
    Public Enum PASS_CALLED
        YAYOI = 0
        TATSUJIN = 1
        OTHER = 2
        BACKUP = 3

    End Enum
    Public Enum YOKIN_KIND
        NORMAL = 0
        TOUZA = 1

    End Enum
    Public Enum FORM_MODE
        KYUYO = 0
        SYOUYO = 1

    End Enum
    Public Enum CSV_KIND
        NENCHO = 0
        KYUYO = 1
        SYOUYO = 2
        GENSEN = 3
    End Enum
    Public Enum DATA_KIND
        ID = 0
        DATA = 1
    End Enum
    Public Enum GENDER_KIND
        MALE = 0
        FEMALE = 1

    End Enum
    Public Enum ROUSAI_KBN
        IPPAN = 0 ' 0.一般常用
        YAKUIN = 1 '1.役員で労働者
        RINJI = 2 ' 2.臨時労働者
        SYUKKOU = 3 ' 3.出向労働者
        OTHER = 4

    End Enum

    Public Enum KOYOU_KBN
        IPPAN = 0 ' 0.一般常用
        YAKUIN = 1 '1.役員で労働者
        OTHER = 2
    End Enum

    Public Enum SYAKAI_HOKEN
        JOIN = 0    '1、加入
        NOT_JOIN = 1 ' 2.未加入
        ARBIT = 2       ' 3、任意
    End Enum
    Public Enum KAIGO_HOKEN
        NEGATIVE = 0   ' 0 非該当
        ACTIVE = 1     '1 該当
    End Enum
    Public Enum KOYOU_HOKEN
        JOIN = 0     ' 0 被保険者
        NOT_JOIN = 1 ' 1 役員で被保険者
        ARBIT = 2
    End Enum
    Public Enum GENSEN_KIND
        KOU = 0  '   1 甲欄 
        OTU = 1  '   2 乙欄 
        ARBIT = 2 '    3 任意 
        GAIKO = 3 ' 4 外交員 
    End Enum

    ''' <summary>
    ''' Each named value is one less than the count in its name (SEVEN = 6, ONE = 0); MAX_ELEMENT is
    ''' set apart at 50 and does not follow that offset.
    ''' </summary>
    Public Enum EMPLOYEE_COUNT
        ONE = 0
        TWO = 1
        THREE = 2
        FOUR = 3
        FIVE = 4
        SIX = 5
        SEVEN = 6
        MAX_ELEMENT = 50

    End Enum

    Public Enum KOJIN_KIND
        ALL = 0             ' 全表示
        KOJIN = 1           ' 個人情報
        FURIKOMI = 2        ' 振込先
        HOKEN = 3           ' 保険適用

    End Enum
#End Region
#Region "定数値"
    ''' <summary>
    ''' The code before the colon is part of the display text, and GENDER_KIND starts at 0 while
    ''' these gender codes start at 1, so MALE (0) pairs with "1:男"; the deposit-type codes 0 and 1
    ''' match YOKIN_KIND directly.
    ''' </summary>
    Public Const M_MALE As String = "1:男"
    Public Const M_FEMALE As String = "2:女"
    Public Const M_NORMAL As String = "0:普通"
    Public Const M_TOUZA As String = "1:当座"

    ''' <summary>
    ''' CSVインポート：事業所情報取り込み時の項目情報
    ''' </summary>
    Public Const CSV_DATA_TEMP As String = "事業所コード, 整理番号, 郵便番号, 住所1, 住所2, 事業所名, 事業所略称, 代表者氏名, 電話番号, 銀行名, 支店名, 預金種別, 口座番号, 口座名義, " & _
                                                                        "給与厚生年金料率, 賞与厚生年金料率,給与健康保険料率,賞与健康保険料率, 給与介護保険料率, 賞与介護保険料率, 雇用保険料率, " & _
                                                                        "給与支給項目1, 給与支給項目2, 給与支給項目3,給与支給項目4,給与支給項目5, 給与控除項目1, 給与控除項目2, " & _
                                                                        "賞与支給項目1, 賞与支給項目2, 賞与支給項目3,賞与支給項目4,賞与支給項目5, 賞与控除項目1, 賞与控除項目2, 賞与控除項目3, " & _
                                                                        "処理年月,パスワード"

    ''' <summary>
    ''' CSV出力:社員マスターヘッダー
    ''' </summary>
    Public Const CSV_EMPLOYEE_HEADER As String = _
                                                                        """社員コード"",""氏名"",""フリガナ"",""所属部課"",""役職名"",""郵便番号"",""住所1"",""住所2"",""性別""," & _
                                                                        """生年月日"",""銀行名"",""支店名"",""預金種別""," & _
                                                                        """口座番号"",""社会保険区分"",""標準報酬額"",""介護保険区分"",""雇用保険加入区分"",""扶養親族数""," & _
                                                                        """源泉種別"",""労災保険区分"",""雇用保険区分"",""住民税6月分"",""住民税6月以外"",""退職年月日"",""前月課税対象額"""

    ''' <summary>
    ''' CSV出力:賞与、給与データヘッダー
    ''' </summary>
    Public Const CSV_KYUYO_HEADER_DATA As String = _
                                                                        """事業所コード"",""支給日"",""社員コード"",""総支給額"",""基本給"",""支給内容1"",""支給内容2"",""支給内容3"",""支給内容4"",""支給内容5"",""通勤手当"",""健康保険"",""厚生年金""," & _
                                                                        """雇用保険"",""所得税"",""住民税"",""控除内容1"",""控除内容2"",""総控除金額"",""差引支給額""," & _
                                                                        """氏名"",""フリガナ"",""所属部課"",""役職名"",""郵便番号"",""住所1"",""住所2"",""性別""," & _
                                                                        """生年月日"",""銀行名"",""支店名"",""預金種別"",""口座番号"",""社会保険区分"",""標準報酬額"",""介護保険区分""," & _
                                                                        """雇用保険加入区分"",""扶養親族数"",""源泉種別"",""労災保険区分"",""雇用保険区分""," & _
                                                                        """住民税6月分"",""住民税6月以外"",""退職年月日"",""処理年月"""

    ''' <summary>
    ''' Each doubled quote in the literal becomes one quote character, so every column name comes
    ''' out quoted. Against the salary header this one drops 住民税 and adds 控除内容3, so both headers
    ''' have the same column count but different meanings at those positions.
    ''' </summary>
    Public Const CSV_SYOUYO_HEADER_DATA As String = _
                                                                        """事業所コード"",""支給日"",""社員コード"",""総支給額"",""基本給"",""支給内容1"",""支給内容2"",""支給内容3"",""支給内容4"",""支給内容5"",""通勤手当"",""健康保険"",""厚生年金""," & _
                                                                        """雇用保険"",""所得税"",""控除内容1"",""控除内容2"",""控除内容3"",""総控除金額"",""差引支給額""," & _
                                                                        """氏名"",""フリガナ"",""所属部課"",""役職名"",""郵便番号"",""住所1"",""住所2"",""性別""," & _
                                                                        """生年月日"",""銀行名"",""支店名"",""預金種別"",""口座番号"",""社会保険区分"",""標準報酬額"",""介護保険区分""," & _
                                                                        """雇用保険加入区分"",""扶養親族数"",""源泉種別"",""労災保険区分"",""雇用保険区分""," & _
                                                                        """住民税6月分"",""住民税6月以外"",""退職年月日"",""処理年月"""

    Public Const CSV_NENCHO_HEADER_DATA As String = _
        """事業所コード"",""社員コード"",""年税額"",""年度"""

    ''' <summary>
    ''' Column order here fixes the order of each exported row, so inserting a name shifts every
    ''' later column for any code that builds or reads those rows.
    ''' </summary>
    Public Const CSV_GENSEN_HEADER As String = _
                                                                        """事業所コード"",""社員コード"",""年度"",""所得控除合計"",""源泉徴収税"",""控除対象配偶者有"",""控除対象配偶者無"",""控除対象配偶者従有"",""控除対象配偶者従無""," & _
                                                                        """控除対象配偶者老"",""配偶者特別控除"",""扶養特定"",""扶養特定従"",""扶養老人内"",""扶養老人"",""扶養老人従""," & _
                                                                        """扶養その他"",""扶養その他従"",""障害者特別内"",""障害者特別"",""障害者その他"",""社会保険料等"",""生命保険""," & _
                                                                        """地震保険"",""住宅借入特別控除"",""住宅借入特別可能"",""国民年金保険料""," & _
                                                                        """摘要1"",""摘要2"",""摘要3"",""配偶者合計所得"",""個人年金保険料"",""旧長期損害保険料"",""未成年者"",""乙欄者"",""本人障害者特別""," & _
                                                                        """本人障害者その他"",""寡婦一般"",""寡婦特別"",""寡夫"",""勤労学生"",""死亡退職"",""災害者"",""外国人"",""前勤務支払金額"",""前勤務社会保険料"",""前勤務徴収税額"""
#End Region

    ''' <summary>
    ''' These fields are shared by all code in the application and start as Nothing or 0 until some
    ''' screen assigns them; nothing here controls which caller sets them first.
    ''' </summary>
    Public strCompanyCode As String
    Public strCompanyName As String
    Public IntSyukeiOption As Integer
    Public IntLinkOption As Integer
    Public IntNentyouOption As Integer
    Public TempFilePass As String

    Public Pass_ALLflg As Integer

    Public Pass_Oneflg As Integer

    Public Passward As String

    Public IntSampleOption As Integer

    Public calledPass As PASS_CALLED = PASS_CALLED.OTHER ' Enum値(PASS_CALLED)関数を呼び出した画面を格納する


#Region "コンボボックス用定数値"

    '個人情報-全表示用コンボボックス
    Public strKojinCmbData As String(,) = New String(3, 1) _
                                         {{"0", "全て表示"},
                                         {"1", "個人情報"},
                                         {"2", "振込先"},
                                         {"3", "保険適用"}}
    Public strShainCD As String

    ''' <summary>
    ''' New String(2, 1) gives upper bounds, not lengths, so this is three rows by two columns. Row
    ''' index equals the SYAKAI_HOKEN value and the code is one higher: NOT_JOIN (1) selects row 1,
    ''' whose code is "2".
    ''' </summary>
    Public strSyakaiHoken_Data As String(,) = New String(2, 1) _
                                            {{"1", "1:加入"},
                                            {"2", "2:未加入"},
                                            {"3", "3:任意"}}
    ''' <summary>
    ''' Unlike the neighbouring tables, the codes here equal the KAIGO_HOKEN values directly, so
    ''' ACTIVE (1) selects row 1 with code "1".
    ''' </summary>
    Public strKaigoHoken_Data As String(,) = New String(1, 1) _
                                    {{"0", "0:非該当"},
                                    {"1", "1:該当"}}
    ''' <summary>
    ''' Same codes and labels as strSyakaiHoken_Data; KOYOU_HOKEN values index the rows, and each
    ''' code is one higher than its index.
    ''' </summary>
    Public strKoyouHoken_Data As String(,) = New String(2, 1) _
                                            {{"1", "1:加入"},
                                            {"2", "2:未加入"},
                                            {"3", "3:任意"}}
    ''' <summary>
    ''' The three rows pair with KOU, OTU and ARBIT by index, each code one higher; GAIKO (3) has no
    ''' row, and using it as an index here would go past the upper bound of 2.
    ''' </summary>
    Public strGensenKind_Data As String(,) = New String(2, 1) _
                                            {{"1", "1:甲欄"},
                                            {"2", "2:乙欄"},
                                            {"3", "3:任意"}}
    ''' <summary>
    ''' Four rows with codes "0" to "3" matching ROUSAI_KBN IPPAN through SYUKKOU by value; OTHER
    ''' (4) has no row.
    ''' </summary>
    Public strRousaiKbn_Data As String(,) = New String(3, 1) _
                                            {{"0", "0:一般常用"},
                                             {"1", "1:役員で労働者"},
                                             {"2", "2:臨時労働者"},
                                             {"3", "3:出向労働者"}}
    ''' <summary>
    ''' Two rows with codes "0" and "1", matching KOYOU_KBN IPPAN and YAKUIN by value;
    ''' KOYOU_KBN.OTHER has no row.
    ''' </summary>
    Public strKoyouKbn_Data As String(,) = New String(1, 1) _
                                             {{"0", "0:被保険者"},
                                              {"1", "1:役員で被保険者"}}
#End Region

#Region "検索ボタンTEXT"
    Public Const CMD_INPUT_TEXT As String = "照会"
    Public Const CMD_INQUIRY_TEXT As String = "入力"
#End Region

End Module
