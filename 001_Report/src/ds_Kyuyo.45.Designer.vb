Partial Public Class ds_Kyuyo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class GenTyoushuHyo_2Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kyuyo_Koujo() As Long
            Get
                Try 
                    Return CType(Me(Me.tableGenTyoushuHyo_2.Kyuyo_KoujoColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'GenTyoushuHyo_2' にある列 'Kyuyo_Koujo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGenTyoushuHyo_2.Kyuyo_KoujoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Syotoku_Koujo() As Long
            Get
                Try 
                    Return CType(Me(Me.tableGenTyoushuHyo_2.Syotoku_KoujoColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'GenTyoushuHyo_2' にある列 'Syotoku_Koujo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGenTyoushuHyo_2.Syotoku_KoujoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Koujo_Taisho_Ari() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenTyoushuHyo_2.Koujo_Taisho_AriColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'GenTyoushuHyo_2' にある列 'Koujo_Taisho_Ari' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGenTyoushuHyo_2.Koujo_Taisho_AriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Koujo_Taisho_Nasi() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenTyoushuHyo_2.Koujo_Taisho_NasiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'GenTyoushuHyo_2' にある列 'Koujo_Taisho_Nasi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGenTyoushuHyo_2.Koujo_Taisho_NasiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Koujo_Jyu_Ari() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenTyoushuHyo_2.Koujo_Jyu_AriColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'GenTyoushuHyo_2' にある列 'Koujo_Jyu_Ari' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGenTyoushuHyo_2.Koujo_Jyu_AriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Koujo_Jyu_Nasi() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenTyoushuHyo_2.Koujo_Jyu_NasiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'GenTyoushuHyo_2' にある列 'Koujo_Jyu_Nasi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGenTyoushuHyo_2.Koujo_Jyu_NasiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Koujo_Roujin() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenTyoushuHyo_2.Koujo_RoujinColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'GenTyoushuHyo_2' にある列 'Koujo_Roujin' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGenTyoushuHyo_2.Koujo_RoujinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Haigusha_Koujo() As Long
            Get
                Try 
                    Return CType(Me(Me.tableGenTyoushuHyo_2.Haigusha_KoujoColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'GenTyoushuHyo_2' にある列 'Haigusha_Koujo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGenTyoushuHyo_2.Haigusha_KoujoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Huyou_Tokutei_Nin() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGenTyoushuHyo_2.Huyou_Tokutei_NinColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'GenTyoushuHyo_2' にある列 'Huyou_Tokutei_Nin' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGenTyoushuHyo_2.Huyou_Tokutei_NinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Huyou_Tokutei_Jyu() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGenTyoushuHyo_2.Huyou_Tokutei_JyuColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'GenTyoushuHyo_2' にある列 'Huyou_Tokutei_Jyu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGenTyoushuHyo_2.Huyou_Tokutei_JyuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Huyou_Silver_uchi() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGenTyoushuHyo_2.Huyou_Silver_uchiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'GenTyoushuHyo_2' にある列 'Huyou_Silver_uchi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGenTyoushuHyo_2.Huyou_Silver_uchiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Huyou_Silver_Nin() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGenTyoushuHyo_2.Huyou_Silver_NinColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'GenTyoushuHyo_2' にある列 'Huyou_Silver_Nin' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGenTyoushuHyo_2.Huyou_Silver_NinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Huyou_Silver_Jyu() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGenTyoushuHyo_2.Huyou_Silver_JyuColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'GenTyoushuHyo_2' にある列 'Huyou_Silver_Jyu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGenTyoushuHyo_2.Huyou_Silver_JyuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Huyou_Sonota() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGenTyoushuHyo_2.Huyou_SonotaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'GenTyoushuHyo_2' にある列 'Huyou_Sonota' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGenTyoushuHyo_2.Huyou_SonotaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Huyou_Sonota_Jyu() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGenTyoushuHyo_2.Huyou_Sonota_JyuColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'GenTyoushuHyo_2' にある列 'Huyou_Sonota_Jyu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGenTyoushuHyo_2.Huyou_Sonota_JyuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Syogai_TokubetuNai() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGenTyoushuHyo_2.Syogai_TokubetuNaiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'GenTyoushuHyo_2' にある列 'Syogai_TokubetuNai' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGenTyoushuHyo_2.Syogai_TokubetuNaiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Syogai_Tokubetu() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGenTyoushuHyo_2.Syogai_TokubetuColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'GenTyoushuHyo_2' にある列 'Syogai_Tokubetu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGenTyoushuHyo_2.Syogai_TokubetuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Syogai_Sonota() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGenTyoushuHyo_2.Syogai_SonotaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'GenTyoushuHyo_2' にある列 'Syogai_Sonota' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGenTyoushuHyo_2.Syogai_SonotaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Seimei_Koujo() As Long
            Get
                Try 
                    Return CType(Me(Me.tableGenTyoushuHyo_2.Seimei_KoujoColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'GenTyoushuHyo_2' にある列 'Seimei_Koujo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGenTyoushuHyo_2.Seimei_KoujoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Jishin_Koujo() As Long
            Get
                Try 
                    Return CType(Me(Me.tableGenTyoushuHyo_2.Jishin_KoujoColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'GenTyoushuHyo_2' にある列 'Jishin_Koujo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGenTyoushuHyo_2.Jishin_KoujoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Jyutaku_Tokubetu() As Long
            Get
                Try 
                    Return CType(Me(Me.tableGenTyoushuHyo_2.Jyutaku_TokubetuColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'GenTyoushuHyo_2' にある列 'Jyutaku_Tokubetu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGenTyoushuHyo_2.Jyutaku_TokubetuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Jyutaku_Koujo_Kanou() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenTyoushuHyo_2.Jyutaku_Koujo_KanouColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'GenTyoushuHyo_2' にある列 'Jyutaku_Koujo_Kanou' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGenTyoushuHyo_2.Jyutaku_Koujo_KanouColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KokuminNenkin() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenTyoushuHyo_2.KokuminNenkinColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'GenTyoushuHyo_2' にある列 'KokuminNenkin' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGenTyoushuHyo_2.KokuminNenkinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tekiyo1() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenTyoushuHyo_2.Tekiyo1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'GenTyoushuHyo_2' にある列 'Tekiyo1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGenTyoushuHyo_2.Tekiyo1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tekiyo2() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenTyoushuHyo_2.Tekiyo2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'GenTyoushuHyo_2' にある列 'Tekiyo2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGenTyoushuHyo_2.Tekiyo2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tekiyo3() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenTyoushuHyo_2.Tekiyo3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'GenTyoushuHyo_2' にある列 'Tekiyo3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGenTyoushuHyo_2.Tekiyo3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Haigusha_Syotoku() As Long
            Get
                Try 
                    Return CType(Me(Me.tableGenTyoushuHyo_2.Haigusha_SyotokuColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'GenTyoushuHyo_2' にある列 'Haigusha_Syotoku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGenTyoushuHyo_2.Haigusha_SyotokuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kojin_Nenkin() As Long
            Get
                Try 
                    Return CType(Me(Me.tableGenTyoushuHyo_2.Kojin_NenkinColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'GenTyoushuHyo_2' にある列 'Kojin_Nenkin' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGenTyoushuHyo_2.Kojin_NenkinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tyouki_Songai() As Long
            Get
                Try 
                    Return CType(Me(Me.tableGenTyoushuHyo_2.Tyouki_SongaiColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'GenTyoushuHyo_2' にある列 'Tyouki_Songai' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGenTyoushuHyo_2.Tyouki_SongaiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Miseinen() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenTyoushuHyo_2.MiseinenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'GenTyoushuHyo_2' にある列 'Miseinen' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGenTyoushuHyo_2.MiseinenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Otsuran() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenTyoushuHyo_2.OtsuranColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'GenTyoushuHyo_2' にある列 'Otsuran' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGenTyoushuHyo_2.OtsuranColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Honnin_Tokubetu() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenTyoushuHyo_2.Honnin_TokubetuColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'GenTyoushuHyo_2' にある列 'Honnin_Tokubetu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGenTyoushuHyo_2.Honnin_TokubetuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Honnin_Sonota() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenTyoushuHyo_2.Honnin_SonotaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'GenTyoushuHyo_2' にある列 'Honnin_Sonota' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGenTyoushuHyo_2.Honnin_SonotaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kahu_Ippan() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenTyoushuHyo_2.Kahu_IppanColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'GenTyoushuHyo_2' にある列 'Kahu_Ippan' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGenTyoushuHyo_2.Kahu_IppanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kahu_Tokubetu() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenTyoushuHyo_2.Kahu_TokubetuColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'GenTyoushuHyo_2' にある列 'Kahu_Tokubetu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGenTyoushuHyo_2.Kahu_TokubetuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kahu() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenTyoushuHyo_2.KahuColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'GenTyoushuHyo_2' にある列 'Kahu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGenTyoushuHyo_2.KahuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kinrou_Gakusei() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenTyoushuHyo_2.Kinrou_GakuseiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'GenTyoushuHyo_2' にある列 'Kinrou_Gakusei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGenTyoushuHyo_2.Kinrou_GakuseiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sibou_Taishoku() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenTyoushuHyo_2.Sibou_TaishokuColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'GenTyoushuHyo_2' にある列 'Sibou_Taishoku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGenTyoushuHyo_2.Sibou_TaishokuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Saigaisha() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenTyoushuHyo_2.SaigaishaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'GenTyoushuHyo_2' にある列 'Saigaisha' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGenTyoushuHyo_2.SaigaishaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Gaikokujin() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenTyoushuHyo_2.GaikokujinColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'GenTyoushuHyo_2' にある列 'Gaikokujin' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGenTyoushuHyo_2.GaikokujinColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
