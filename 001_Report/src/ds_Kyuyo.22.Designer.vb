Option Strict Off
Option Explicit On

Partial Public Class ds_Kyuyo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class GenTyoushuHyo_2DataTable
        Inherits Global.System.Data.TypedTableBase(Of GenTyoushuHyo_2Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Haigusha_SyotokuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaigusha_Syotoku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Kojin_NenkinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKojin_Nenkin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tyouki_SongaiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTyouki_Songai
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MiseinenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMiseinen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OtsuranColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtsuran
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Honnin_TokubetuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHonnin_Tokubetu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Honnin_SonotaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHonnin_Sonota
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Kahu_IppanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKahu_Ippan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Kahu_TokubetuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKahu_Tokubetu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KahuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKahu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Kinrou_GakuseiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKinrou_Gakusei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sibou_TaishokuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSibou_Taishoku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SaigaishaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaigaisha
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GaikokujinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGaikokujin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As GenTyoushuHyo_2Row
            Get
                Return CType(Me.Rows(index),GenTyoushuHyo_2Row)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddGenTyoushuHyo_2Row(ByVal row As GenTyoushuHyo_2Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddGenTyoushuHyo_2Row( _
                    ByVal Shimei As String,  _
                    ByVal Kojinaddress As String,  _
                    ByVal ShainCD As String,  _
                    ByVal Furigana As String,  _
                    ByVal Shubetsu As String,  _
                    ByVal Shikyugaku As Long,  _
                    ByVal Gensentyoushuu As Long,  _
                    ByVal ShakaihokenKei As Long,  _
                    ByVal Haigu_ari As String,  _
                    ByVal Haigu_Nasi As String,  _
                    ByVal Taishoku As String,  _
                    ByVal Tai_YY As Short,  _
                    ByVal Tai_MM As Short,  _
                    ByVal Tai_DD As Short,  _
                    ByVal Meiji As String,  _
                    ByVal Taishou As String,  _
                    ByVal Syouwa As String,  _
                    ByVal Heisei As String,  _
                    ByVal Birth_YY As Short,  _
                    ByVal Birth_MM As Short,  _
                    ByVal Birth_DD As Short,  _
                    ByVal KaishaNM As String,  _
                    ByVal Kaisha_address As String,  _
                    ByVal KaishaTel As String,  _
                    ByVal Kojinaddress2 As String,  _
                    ByVal Kyuyo_Koujo As Long,  _
                    ByVal Syotoku_Koujo As Long,  _
                    ByVal Koujo_Taisho_Ari As String,  _
                    ByVal Koujo_Taisho_Nasi As String,  _
                    ByVal Koujo_Jyu_Ari As String,  _
                    ByVal Koujo_Jyu_Nasi As String,  _
                    ByVal Koujo_Roujin As String,  _
                    ByVal Haigusha_Koujo As Long,  _
                    ByVal Huyou_Tokutei_Nin As Integer,  _
                    ByVal Huyou_Tokutei_Jyu As Integer,  _
                    ByVal Huyou_Silver_uchi As Integer,  _
                    ByVal Huyou_Silver_Nin As Integer,  _
                    ByVal Huyou_Silver_Jyu As Integer,  _
                    ByVal Huyou_Sonota As Integer,  _
                    ByVal Huyou_Sonota_Jyu As Integer,  _
                    ByVal Syogai_TokubetuNai As Integer,  _
                    ByVal Syogai_Tokubetu As Integer,  _
                    ByVal Syogai_Sonota As Integer,  _
                    ByVal Seimei_Koujo As Long,  _
                    ByVal Jishin_Koujo As Long,  _
                    ByVal Jyutaku_Tokubetu As Long,  _
                    ByVal Jyutaku_Koujo_Kanou As String,  _
                    ByVal KokuminNenkin As String,  _
                    ByVal Tekiyo1 As String,  _
                    ByVal Tekiyo2 As String,  _
                    ByVal Tekiyo3 As String,  _
                    ByVal Haigusha_Syotoku As Long,  _
                    ByVal Kojin_Nenkin As Long,  _
                    ByVal Tyouki_Songai As Long,  _
                    ByVal Miseinen As String,  _
                    ByVal Otsuran As String,  _
                    ByVal Honnin_Tokubetu As String,  _
                    ByVal Honnin_Sonota As String,  _
                    ByVal Kahu_Ippan As String,  _
                    ByVal Kahu_Tokubetu As String,  _
                    ByVal Kahu As String,  _
                    ByVal Kinrou_Gakusei As String,  _
                    ByVal Sibou_Taishoku As String,  _
                    ByVal Saigaisha As String,  _
                    ByVal Gaikokujin As String) As GenTyoushuHyo_2Row
            Dim rowGenTyoushuHyo_2Row As GenTyoushuHyo_2Row = CType(Me.NewRow,GenTyoushuHyo_2Row)
            Dim columnValuesArray() As Object = New Object() {Shimei, Kojinaddress, ShainCD, Furigana, Shubetsu, Shikyugaku, Gensentyoushuu, ShakaihokenKei, Haigu_ari, Haigu_Nasi, Taishoku, Tai_YY, Tai_MM, Tai_DD, Meiji, Taishou, Syouwa, Heisei, Birth_YY, Birth_MM, Birth_DD, KaishaNM, Kaisha_address, KaishaTel, Kojinaddress2, Kyuyo_Koujo, Syotoku_Koujo, Koujo_Taisho_Ari, Koujo_Taisho_Nasi, Koujo_Jyu_Ari, Koujo_Jyu_Nasi, Koujo_Roujin, Haigusha_Koujo, Huyou_Tokutei_Nin, Huyou_Tokutei_Jyu, Huyou_Silver_uchi, Huyou_Silver_Nin, Huyou_Silver_Jyu, Huyou_Sonota, Huyou_Sonota_Jyu, Syogai_TokubetuNai, Syogai_Tokubetu, Syogai_Sonota, Seimei_Koujo, Jishin_Koujo, Jyutaku_Tokubetu, Jyutaku_Koujo_Kanou, KokuminNenkin, Tekiyo1, Tekiyo2, Tekiyo3, Haigusha_Syotoku, Kojin_Nenkin, Tyouki_Songai, Miseinen, Otsuran, Honnin_Tokubetu, Honnin_Sonota, Kahu_Ippan, Kahu_Tokubetu, Kahu, Kinrou_Gakusei, Sibou_Taishoku, Saigaisha, Gaikokujin}
            rowGenTyoushuHyo_2Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowGenTyoushuHyo_2Row)
            Return rowGenTyoushuHyo_2Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As GenTyoushuHyo_2DataTable = CType(MyBase.Clone,GenTyoushuHyo_2DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New GenTyoushuHyo_2DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnShimei = MyBase.Columns("Shimei")
            Me.columnKojinaddress = MyBase.Columns("Kojinaddress")
            Me.columnShainCD = MyBase.Columns("ShainCD")
            Me.columnFurigana = MyBase.Columns("Furigana")
            Me.columnShubetsu = MyBase.Columns("Shubetsu")
            Me.columnShikyugaku = MyBase.Columns("Shikyugaku")
            Me.columnGensentyoushuu = MyBase.Columns("Gensentyoushuu")
            Me.columnShakaihokenKei = MyBase.Columns("ShakaihokenKei")
            Me.columnHaigu_ari = MyBase.Columns("Haigu_ari")
            Me.columnHaigu_Nasi = MyBase.Columns("Haigu_Nasi")
            Me.columnTaishoku = MyBase.Columns("Taishoku")
            Me.columnTai_YY = MyBase.Columns("Tai_YY")
            Me.columnTai_MM = MyBase.Columns("Tai_MM")
            Me.columnTai_DD = MyBase.Columns("Tai_DD")
            Me.columnMeiji = MyBase.Columns("Meiji")
            Me.columnTaishou = MyBase.Columns("Taishou")
            Me.columnSyouwa = MyBase.Columns("Syouwa")
            Me.columnHeisei = MyBase.Columns("Heisei")
            Me.columnBirth_YY = MyBase.Columns("Birth_YY")
            Me.columnBirth_MM = MyBase.Columns("Birth_MM")
            Me.columnBirth_DD = MyBase.Columns("Birth_DD")
            Me.columnKaishaNM = MyBase.Columns("KaishaNM")
            Me.columnKaisha_address = MyBase.Columns("Kaisha_address")
            Me.columnKaishaTel = MyBase.Columns("KaishaTel")
            Me.columnKojinaddress2 = MyBase.Columns("Kojinaddress2")
            Me.columnKyuyo_Koujo = MyBase.Columns("Kyuyo_Koujo")
            Me.columnSyotoku_Koujo = MyBase.Columns("Syotoku_Koujo")
            Me.columnKoujo_Taisho_Ari = MyBase.Columns("Koujo_Taisho_Ari")
            Me.columnKoujo_Taisho_Nasi = MyBase.Columns("Koujo_Taisho_Nasi")
            Me.columnKoujo_Jyu_Ari = MyBase.Columns("Koujo_Jyu_Ari")
            Me.columnKoujo_Jyu_Nasi = MyBase.Columns("Koujo_Jyu_Nasi")
            Me.columnKoujo_Roujin = MyBase.Columns("Koujo_Roujin")
            Me.columnHaigusha_Koujo = MyBase.Columns("Haigusha_Koujo")
            Me.columnHuyou_Tokutei_Nin = MyBase.Columns("Huyou_Tokutei_Nin")
            Me.columnHuyou_Tokutei_Jyu = MyBase.Columns("Huyou_Tokutei_Jyu")
            Me.columnHuyou_Silver_uchi = MyBase.Columns("Huyou_Silver_uchi")
            Me.columnHuyou_Silver_Nin = MyBase.Columns("Huyou_Silver_Nin")
            Me.columnHuyou_Silver_Jyu = MyBase.Columns("Huyou_Silver_Jyu")
            Me.columnHuyou_Sonota = MyBase.Columns("Huyou_Sonota")
            Me.columnHuyou_Sonota_Jyu = MyBase.Columns("Huyou_Sonota_Jyu")
            Me.columnSyogai_TokubetuNai = MyBase.Columns("Syogai_TokubetuNai")
            Me.columnSyogai_Tokubetu = MyBase.Columns("Syogai_Tokubetu")
            Me.columnSyogai_Sonota = MyBase.Columns("Syogai_Sonota")
            Me.columnSeimei_Koujo = MyBase.Columns("Seimei_Koujo")
            Me.columnJishin_Koujo = MyBase.Columns("Jishin_Koujo")
            Me.columnJyutaku_Tokubetu = MyBase.Columns("Jyutaku_Tokubetu")
            Me.columnJyutaku_Koujo_Kanou = MyBase.Columns("Jyutaku_Koujo_Kanou")
            Me.columnKokuminNenkin = MyBase.Columns("KokuminNenkin")
            Me.columnTekiyo1 = MyBase.Columns("Tekiyo1")
            Me.columnTekiyo2 = MyBase.Columns("Tekiyo2")
            Me.columnTekiyo3 = MyBase.Columns("Tekiyo3")
            Me.columnHaigusha_Syotoku = MyBase.Columns("Haigusha_Syotoku")
            Me.columnKojin_Nenkin = MyBase.Columns("Kojin_Nenkin")
            Me.columnTyouki_Songai = MyBase.Columns("Tyouki_Songai")
            Me.columnMiseinen = MyBase.Columns("Miseinen")
            Me.columnOtsuran = MyBase.Columns("Otsuran")
            Me.columnHonnin_Tokubetu = MyBase.Columns("Honnin_Tokubetu")
            Me.columnHonnin_Sonota = MyBase.Columns("Honnin_Sonota")
            Me.columnKahu_Ippan = MyBase.Columns("Kahu_Ippan")
            Me.columnKahu_Tokubetu = MyBase.Columns("Kahu_Tokubetu")
            Me.columnKahu = MyBase.Columns("Kahu")
            Me.columnKinrou_Gakusei = MyBase.Columns("Kinrou_Gakusei")
            Me.columnSibou_Taishoku = MyBase.Columns("Sibou_Taishoku")
            Me.columnSaigaisha = MyBase.Columns("Saigaisha")
            Me.columnGaikokujin = MyBase.Columns("Gaikokujin")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnShimei = New Global.System.Data.DataColumn("Shimei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShimei)
            Me.columnKojinaddress = New Global.System.Data.DataColumn("Kojinaddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKojinaddress)
            Me.columnShainCD = New Global.System.Data.DataColumn("ShainCD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShainCD)
            Me.columnFurigana = New Global.System.Data.DataColumn("Furigana", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFurigana)
            Me.columnShubetsu = New Global.System.Data.DataColumn("Shubetsu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShubetsu)
            Me.columnShikyugaku = New Global.System.Data.DataColumn("Shikyugaku", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShikyugaku)
            Me.columnGensentyoushuu = New Global.System.Data.DataColumn("Gensentyoushuu", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGensentyoushuu)
            Me.columnShakaihokenKei = New Global.System.Data.DataColumn("ShakaihokenKei", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShakaihokenKei)
            Me.columnHaigu_ari = New Global.System.Data.DataColumn("Haigu_ari", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHaigu_ari)
            Me.columnHaigu_Nasi = New Global.System.Data.DataColumn("Haigu_Nasi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHaigu_Nasi)
            Me.columnTaishoku = New Global.System.Data.DataColumn("Taishoku", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaishoku)
            Me.columnTai_YY = New Global.System.Data.DataColumn("Tai_YY", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTai_YY)
            Me.columnTai_MM = New Global.System.Data.DataColumn("Tai_MM", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTai_MM)
            Me.columnTai_DD = New Global.System.Data.DataColumn("Tai_DD", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTai_DD)
            Me.columnMeiji = New Global.System.Data.DataColumn("Meiji", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMeiji)
            Me.columnTaishou = New Global.System.Data.DataColumn("Taishou", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaishou)
            Me.columnSyouwa = New Global.System.Data.DataColumn("Syouwa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSyouwa)
            Me.columnHeisei = New Global.System.Data.DataColumn("Heisei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHeisei)
            Me.columnBirth_YY = New Global.System.Data.DataColumn("Birth_YY", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBirth_YY)
            Me.columnBirth_MM = New Global.System.Data.DataColumn("Birth_MM", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBirth_MM)
            Me.columnBirth_DD = New Global.System.Data.DataColumn("Birth_DD", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBirth_DD)
            Me.columnKaishaNM = New Global.System.Data.DataColumn("KaishaNM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaishaNM)
            Me.columnKaisha_address = New Global.System.Data.DataColumn("Kaisha_address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaisha_address)
            Me.columnKaishaTel = New Global.System.Data.DataColumn("KaishaTel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaishaTel)
            Me.columnKojinaddress2 = New Global.System.Data.DataColumn("Kojinaddress2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKojinaddress2)
            Me.columnKyuyo_Koujo = New Global.System.Data.DataColumn("Kyuyo_Koujo", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKyuyo_Koujo)
            Me.columnSyotoku_Koujo = New Global.System.Data.DataColumn("Syotoku_Koujo", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSyotoku_Koujo)
            Me.columnKoujo_Taisho_Ari = New Global.System.Data.DataColumn("Koujo_Taisho_Ari", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoujo_Taisho_Ari)
            Me.columnKoujo_Taisho_Nasi = New Global.System.Data.DataColumn("Koujo_Taisho_Nasi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoujo_Taisho_Nasi)
            Me.columnKoujo_Jyu_Ari = New Global.System.Data.DataColumn("Koujo_Jyu_Ari", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoujo_Jyu_Ari)
            Me.columnKoujo_Jyu_Nasi = New Global.System.Data.DataColumn("Koujo_Jyu_Nasi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoujo_Jyu_Nasi)
            Me.columnKoujo_Roujin = New Global.System.Data.DataColumn("Koujo_Roujin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoujo_Roujin)
            Me.columnHaigusha_Koujo = New Global.System.Data.DataColumn("Haigusha_Koujo", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHaigusha_Koujo)
            Me.columnHuyou_Tokutei_Nin = New Global.System.Data.DataColumn("Huyou_Tokutei_Nin", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHuyou_Tokutei_Nin)
            Me.columnHuyou_Tokutei_Jyu = New Global.System.Data.DataColumn("Huyou_Tokutei_Jyu", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHuyou_Tokutei_Jyu)
            Me.columnHuyou_Silver_uchi = New Global.System.Data.DataColumn("Huyou_Silver_uchi", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHuyou_Silver_uchi)
            Me.columnHuyou_Silver_Nin = New Global.System.Data.DataColumn("Huyou_Silver_Nin", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHuyou_Silver_Nin)
            Me.columnHuyou_Silver_Jyu = New Global.System.Data.DataColumn("Huyou_Silver_Jyu", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHuyou_Silver_Jyu)
            Me.columnHuyou_Sonota = New Global.System.Data.DataColumn("Huyou_Sonota", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHuyou_Sonota)
            Me.columnHuyou_Sonota_Jyu = New Global.System.Data.DataColumn("Huyou_Sonota_Jyu", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHuyou_Sonota_Jyu)
            Me.columnSyogai_TokubetuNai = New Global.System.Data.DataColumn("Syogai_TokubetuNai", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSyogai_TokubetuNai)
            Me.columnSyogai_Tokubetu = New Global.System.Data.DataColumn("Syogai_Tokubetu", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSyogai_Tokubetu)
            Me.columnSyogai_Sonota = New Global.System.Data.DataColumn("Syogai_Sonota", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSyogai_Sonota)
            Me.columnSeimei_Koujo = New Global.System.Data.DataColumn("Seimei_Koujo", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeimei_Koujo)
            Me.columnJishin_Koujo = New Global.System.Data.DataColumn("Jishin_Koujo", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJishin_Koujo)
            Me.columnJyutaku_Tokubetu = New Global.System.Data.DataColumn("Jyutaku_Tokubetu", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJyutaku_Tokubetu)
            Me.columnJyutaku_Koujo_Kanou = New Global.System.Data.DataColumn("Jyutaku_Koujo_Kanou", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJyutaku_Koujo_Kanou)
            Me.columnKokuminNenkin = New Global.System.Data.DataColumn("KokuminNenkin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKokuminNenkin)
            Me.columnTekiyo1 = New Global.System.Data.DataColumn("Tekiyo1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTekiyo1)
            Me.columnTekiyo2 = New Global.System.Data.DataColumn("Tekiyo2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTekiyo2)
            Me.columnTekiyo3 = New Global.System.Data.DataColumn("Tekiyo3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTekiyo3)
            Me.columnHaigusha_Syotoku = New Global.System.Data.DataColumn("Haigusha_Syotoku", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHaigusha_Syotoku)
            Me.columnKojin_Nenkin = New Global.System.Data.DataColumn("Kojin_Nenkin", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKojin_Nenkin)
            Me.columnTyouki_Songai = New Global.System.Data.DataColumn("Tyouki_Songai", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTyouki_Songai)
            Me.columnMiseinen = New Global.System.Data.DataColumn("Miseinen", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMiseinen)
            Me.columnOtsuran = New Global.System.Data.DataColumn("Otsuran", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtsuran)
            Me.columnHonnin_Tokubetu = New Global.System.Data.DataColumn("Honnin_Tokubetu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHonnin_Tokubetu)
            Me.columnHonnin_Sonota = New Global.System.Data.DataColumn("Honnin_Sonota", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHonnin_Sonota)
            Me.columnKahu_Ippan = New Global.System.Data.DataColumn("Kahu_Ippan", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKahu_Ippan)
            Me.columnKahu_Tokubetu = New Global.System.Data.DataColumn("Kahu_Tokubetu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKahu_Tokubetu)
            Me.columnKahu = New Global.System.Data.DataColumn("Kahu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKahu)
            Me.columnKinrou_Gakusei = New Global.System.Data.DataColumn("Kinrou_Gakusei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKinrou_Gakusei)
            Me.columnSibou_Taishoku = New Global.System.Data.DataColumn("Sibou_Taishoku", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSibou_Taishoku)
            Me.columnSaigaisha = New Global.System.Data.DataColumn("Saigaisha", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaigaisha)
            Me.columnGaikokujin = New Global.System.Data.DataColumn("Gaikokujin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGaikokujin)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewGenTyoushuHyo_2Row() As GenTyoushuHyo_2Row
            Return CType(Me.NewRow,GenTyoushuHyo_2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GenTyoushuHyo_2Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GenTyoushuHyo_2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.GenTyoushuHyo_2RowChangedEvent) Is Nothing) Then
                RaiseEvent GenTyoushuHyo_2RowChanged(Me, New GenTyoushuHyo_2RowChangeEvent(CType(e.Row,GenTyoushuHyo_2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.GenTyoushuHyo_2RowChangingEvent) Is Nothing) Then
                RaiseEvent GenTyoushuHyo_2RowChanging(Me, New GenTyoushuHyo_2RowChangeEvent(CType(e.Row,GenTyoushuHyo_2Row), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
