Option Strict Off
Option Explicit On

Partial Public Class ds_Kyuyo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class GenTyoushuHyo_2Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShimeiNull() As Boolean
            Return Me.IsNull(Me.tableGenTyoushuHyo_2.ShimeiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShimeiNull()
            Me(Me.tableGenTyoushuHyo_2.ShimeiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKojinaddressNull() As Boolean
            Return Me.IsNull(Me.tableGenTyoushuHyo_2.KojinaddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKojinaddressNull()
            Me(Me.tableGenTyoushuHyo_2.KojinaddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShainCDNull() As Boolean
            Return Me.IsNull(Me.tableGenTyoushuHyo_2.ShainCDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShainCDNull()
            Me(Me.tableGenTyoushuHyo_2.ShainCDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFuriganaNull() As Boolean
            Return Me.IsNull(Me.tableGenTyoushuHyo_2.FuriganaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFuriganaNull()
            Me(Me.tableGenTyoushuHyo_2.FuriganaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShubetsuNull() As Boolean
            Return Me.IsNull(Me.tableGenTyoushuHyo_2.ShubetsuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShubetsuNull()
            Me(Me.tableGenTyoushuHyo_2.ShubetsuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShikyugakuNull() As Boolean
            Return Me.IsNull(Me.tableGenTyoushuHyo_2.ShikyugakuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShikyugakuNull()
            Me(Me.tableGenTyoushuHyo_2.ShikyugakuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGensentyoushuuNull() As Boolean
            Return Me.IsNull(Me.tableGenTyoushuHyo_2.GensentyoushuuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGensentyoushuuNull()
            Me(Me.tableGenTyoushuHyo_2.GensentyoushuuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShakaihokenKeiNull() As Boolean
            Return Me.IsNull(Me.tableGenTyoushuHyo_2.ShakaihokenKeiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShakaihokenKeiNull()
            Me(Me.tableGenTyoushuHyo_2.ShakaihokenKeiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHaigu_ariNull() As Boolean
            Return Me.IsNull(Me.tableGenTyoushuHyo_2.Haigu_ariColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHaigu_ariNull()
            Me(Me.tableGenTyoushuHyo_2.Haigu_ariColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHaigu_NasiNull() As Boolean
            Return Me.IsNull(Me.tableGenTyoushuHyo_2.Haigu_NasiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHaigu_NasiNull()
            Me(Me.tableGenTyoushuHyo_2.Haigu_NasiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaishokuNull() As Boolean
            Return Me.IsNull(Me.tableGenTyoushuHyo_2.TaishokuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaishokuNull()
            Me(Me.tableGenTyoushuHyo_2.TaishokuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTai_YYNull() As Boolean
            Return Me.IsNull(Me.tableGenTyoushuHyo_2.Tai_YYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTai_YYNull()
            Me(Me.tableGenTyoushuHyo_2.Tai_YYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTai_MMNull() As Boolean
            Return Me.IsNull(Me.tableGenTyoushuHyo_2.Tai_MMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTai_MMNull()
            Me(Me.tableGenTyoushuHyo_2.Tai_MMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTai_DDNull() As Boolean
            Return Me.IsNull(Me.tableGenTyoushuHyo_2.Tai_DDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTai_DDNull()
            Me(Me.tableGenTyoushuHyo_2.Tai_DDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMeijiNull() As Boolean
            Return Me.IsNull(Me.tableGenTyoushuHyo_2.MeijiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMeijiNull()
            Me(Me.tableGenTyoushuHyo_2.MeijiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaishouNull() As Boolean
            Return Me.IsNull(Me.tableGenTyoushuHyo_2.TaishouColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaishouNull()
            Me(Me.tableGenTyoushuHyo_2.TaishouColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSyouwaNull() As Boolean
            Return Me.IsNull(Me.tableGenTyoushuHyo_2.SyouwaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSyouwaNull()
            Me(Me.tableGenTyoushuHyo_2.SyouwaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHeiseiNull() As Boolean
            Return Me.IsNull(Me.tableGenTyoushuHyo_2.HeiseiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHeiseiNull()
            Me(Me.tableGenTyoushuHyo_2.HeiseiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBirth_YYNull() As Boolean
            Return Me.IsNull(Me.tableGenTyoushuHyo_2.Birth_YYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBirth_YYNull()
            Me(Me.tableGenTyoushuHyo_2.Birth_YYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBirth_MMNull() As Boolean
            Return Me.IsNull(Me.tableGenTyoushuHyo_2.Birth_MMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBirth_MMNull()
            Me(Me.tableGenTyoushuHyo_2.Birth_MMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBirth_DDNull() As Boolean
            Return Me.IsNull(Me.tableGenTyoushuHyo_2.Birth_DDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBirth_DDNull()
            Me(Me.tableGenTyoushuHyo_2.Birth_DDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKaishaNMNull() As Boolean
            Return Me.IsNull(Me.tableGenTyoushuHyo_2.KaishaNMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKaishaNMNull()
            Me(Me.tableGenTyoushuHyo_2.KaishaNMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKaisha_addressNull() As Boolean
            Return Me.IsNull(Me.tableGenTyoushuHyo_2.Kaisha_addressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKaisha_addressNull()
            Me(Me.tableGenTyoushuHyo_2.Kaisha_addressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKaishaTelNull() As Boolean
            Return Me.IsNull(Me.tableGenTyoushuHyo_2.KaishaTelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKaishaTelNull()
            Me(Me.tableGenTyoushuHyo_2.KaishaTelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKojinaddress2Null() As Boolean
            Return Me.IsNull(Me.tableGenTyoushuHyo_2.Kojinaddress2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKojinaddress2Null()
            Me(Me.tableGenTyoushuHyo_2.Kojinaddress2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKyuyo_KoujoNull() As Boolean
            Return Me.IsNull(Me.tableGenTyoushuHyo_2.Kyuyo_KoujoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKyuyo_KoujoNull()
            Me(Me.tableGenTyoushuHyo_2.Kyuyo_KoujoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSyotoku_KoujoNull() As Boolean
            Return Me.IsNull(Me.tableGenTyoushuHyo_2.Syotoku_KoujoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSyotoku_KoujoNull()
            Me(Me.tableGenTyoushuHyo_2.Syotoku_KoujoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKoujo_Taisho_AriNull() As Boolean
            Return Me.IsNull(Me.tableGenTyoushuHyo_2.Koujo_Taisho_AriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKoujo_Taisho_AriNull()
            Me(Me.tableGenTyoushuHyo_2.Koujo_Taisho_AriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKoujo_Taisho_NasiNull() As Boolean
            Return Me.IsNull(Me.tableGenTyoushuHyo_2.Koujo_Taisho_NasiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKoujo_Taisho_NasiNull()
            Me(Me.tableGenTyoushuHyo_2.Koujo_Taisho_NasiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKoujo_Jyu_AriNull() As Boolean
            Return Me.IsNull(Me.tableGenTyoushuHyo_2.Koujo_Jyu_AriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKoujo_Jyu_AriNull()
            Me(Me.tableGenTyoushuHyo_2.Koujo_Jyu_AriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKoujo_Jyu_NasiNull() As Boolean
            Return Me.IsNull(Me.tableGenTyoushuHyo_2.Koujo_Jyu_NasiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKoujo_Jyu_NasiNull()
            Me(Me.tableGenTyoushuHyo_2.Koujo_Jyu_NasiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKoujo_RoujinNull() As Boolean
            Return Me.IsNull(Me.tableGenTyoushuHyo_2.Koujo_RoujinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKoujo_RoujinNull()
            Me(Me.tableGenTyoushuHyo_2.Koujo_RoujinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHaigusha_KoujoNull() As Boolean
            Return Me.IsNull(Me.tableGenTyoushuHyo_2.Haigusha_KoujoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHaigusha_KoujoNull()
            Me(Me.tableGenTyoushuHyo_2.Haigusha_KoujoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHuyou_Tokutei_NinNull() As Boolean
            Return Me.IsNull(Me.tableGenTyoushuHyo_2.Huyou_Tokutei_NinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHuyou_Tokutei_NinNull()
            Me(Me.tableGenTyoushuHyo_2.Huyou_Tokutei_NinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHuyou_Tokutei_JyuNull() As Boolean
            Return Me.IsNull(Me.tableGenTyoushuHyo_2.Huyou_Tokutei_JyuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHuyou_Tokutei_JyuNull()
            Me(Me.tableGenTyoushuHyo_2.Huyou_Tokutei_JyuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHuyou_Silver_uchiNull() As Boolean
            Return Me.IsNull(Me.tableGenTyoushuHyo_2.Huyou_Silver_uchiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHuyou_Silver_uchiNull()
            Me(Me.tableGenTyoushuHyo_2.Huyou_Silver_uchiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHuyou_Silver_NinNull() As Boolean
            Return Me.IsNull(Me.tableGenTyoushuHyo_2.Huyou_Silver_NinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHuyou_Silver_NinNull()
            Me(Me.tableGenTyoushuHyo_2.Huyou_Silver_NinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHuyou_Silver_JyuNull() As Boolean
            Return Me.IsNull(Me.tableGenTyoushuHyo_2.Huyou_Silver_JyuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHuyou_Silver_JyuNull()
            Me(Me.tableGenTyoushuHyo_2.Huyou_Silver_JyuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHuyou_SonotaNull() As Boolean
            Return Me.IsNull(Me.tableGenTyoushuHyo_2.Huyou_SonotaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHuyou_SonotaNull()
            Me(Me.tableGenTyoushuHyo_2.Huyou_SonotaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHuyou_Sonota_JyuNull() As Boolean
            Return Me.IsNull(Me.tableGenTyoushuHyo_2.Huyou_Sonota_JyuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHuyou_Sonota_JyuNull()
            Me(Me.tableGenTyoushuHyo_2.Huyou_Sonota_JyuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSyogai_TokubetuNaiNull() As Boolean
            Return Me.IsNull(Me.tableGenTyoushuHyo_2.Syogai_TokubetuNaiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSyogai_TokubetuNaiNull()
            Me(Me.tableGenTyoushuHyo_2.Syogai_TokubetuNaiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSyogai_TokubetuNull() As Boolean
            Return Me.IsNull(Me.tableGenTyoushuHyo_2.Syogai_TokubetuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSyogai_TokubetuNull()
            Me(Me.tableGenTyoushuHyo_2.Syogai_TokubetuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSyogai_SonotaNull() As Boolean
            Return Me.IsNull(Me.tableGenTyoushuHyo_2.Syogai_SonotaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSyogai_SonotaNull()
            Me(Me.tableGenTyoushuHyo_2.Syogai_SonotaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSeimei_KoujoNull() As Boolean
            Return Me.IsNull(Me.tableGenTyoushuHyo_2.Seimei_KoujoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSeimei_KoujoNull()
            Me(Me.tableGenTyoushuHyo_2.Seimei_KoujoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJishin_KoujoNull() As Boolean
            Return Me.IsNull(Me.tableGenTyoushuHyo_2.Jishin_KoujoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJishin_KoujoNull()
            Me(Me.tableGenTyoushuHyo_2.Jishin_KoujoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJyutaku_TokubetuNull() As Boolean
            Return Me.IsNull(Me.tableGenTyoushuHyo_2.Jyutaku_TokubetuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJyutaku_TokubetuNull()
            Me(Me.tableGenTyoushuHyo_2.Jyutaku_TokubetuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJyutaku_Koujo_KanouNull() As Boolean
            Return Me.IsNull(Me.tableGenTyoushuHyo_2.Jyutaku_Koujo_KanouColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJyutaku_Koujo_KanouNull()
            Me(Me.tableGenTyoushuHyo_2.Jyutaku_Koujo_KanouColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKokuminNenkinNull() As Boolean
            Return Me.IsNull(Me.tableGenTyoushuHyo_2.KokuminNenkinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKokuminNenkinNull()
            Me(Me.tableGenTyoushuHyo_2.KokuminNenkinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTekiyo1Null() As Boolean
            Return Me.IsNull(Me.tableGenTyoushuHyo_2.Tekiyo1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTekiyo1Null()
            Me(Me.tableGenTyoushuHyo_2.Tekiyo1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTekiyo2Null() As Boolean
            Return Me.IsNull(Me.tableGenTyoushuHyo_2.Tekiyo2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTekiyo2Null()
            Me(Me.tableGenTyoushuHyo_2.Tekiyo2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTekiyo3Null() As Boolean
            Return Me.IsNull(Me.tableGenTyoushuHyo_2.Tekiyo3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTekiyo3Null()
            Me(Me.tableGenTyoushuHyo_2.Tekiyo3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHaigusha_SyotokuNull() As Boolean
            Return Me.IsNull(Me.tableGenTyoushuHyo_2.Haigusha_SyotokuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHaigusha_SyotokuNull()
            Me(Me.tableGenTyoushuHyo_2.Haigusha_SyotokuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKojin_NenkinNull() As Boolean
            Return Me.IsNull(Me.tableGenTyoushuHyo_2.Kojin_NenkinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKojin_NenkinNull()
            Me(Me.tableGenTyoushuHyo_2.Kojin_NenkinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTyouki_SongaiNull() As Boolean
            Return Me.IsNull(Me.tableGenTyoushuHyo_2.Tyouki_SongaiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTyouki_SongaiNull()
            Me(Me.tableGenTyoushuHyo_2.Tyouki_SongaiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMiseinenNull() As Boolean
            Return Me.IsNull(Me.tableGenTyoushuHyo_2.MiseinenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMiseinenNull()
            Me(Me.tableGenTyoushuHyo_2.MiseinenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOtsuranNull() As Boolean
            Return Me.IsNull(Me.tableGenTyoushuHyo_2.OtsuranColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOtsuranNull()
            Me(Me.tableGenTyoushuHyo_2.OtsuranColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHonnin_TokubetuNull() As Boolean
            Return Me.IsNull(Me.tableGenTyoushuHyo_2.Honnin_TokubetuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHonnin_TokubetuNull()
            Me(Me.tableGenTyoushuHyo_2.Honnin_TokubetuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHonnin_SonotaNull() As Boolean
            Return Me.IsNull(Me.tableGenTyoushuHyo_2.Honnin_SonotaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHonnin_SonotaNull()
            Me(Me.tableGenTyoushuHyo_2.Honnin_SonotaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKahu_IppanNull() As Boolean
            Return Me.IsNull(Me.tableGenTyoushuHyo_2.Kahu_IppanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKahu_IppanNull()
            Me(Me.tableGenTyoushuHyo_2.Kahu_IppanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKahu_TokubetuNull() As Boolean
            Return Me.IsNull(Me.tableGenTyoushuHyo_2.Kahu_TokubetuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKahu_TokubetuNull()
            Me(Me.tableGenTyoushuHyo_2.Kahu_TokubetuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKahuNull() As Boolean
            Return Me.IsNull(Me.tableGenTyoushuHyo_2.KahuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKahuNull()
            Me(Me.tableGenTyoushuHyo_2.KahuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKinrou_GakuseiNull() As Boolean
            Return Me.IsNull(Me.tableGenTyoushuHyo_2.Kinrou_GakuseiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKinrou_GakuseiNull()
            Me(Me.tableGenTyoushuHyo_2.Kinrou_GakuseiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSibou_TaishokuNull() As Boolean
            Return Me.IsNull(Me.tableGenTyoushuHyo_2.Sibou_TaishokuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSibou_TaishokuNull()
            Me(Me.tableGenTyoushuHyo_2.Sibou_TaishokuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSaigaishaNull() As Boolean
            Return Me.IsNull(Me.tableGenTyoushuHyo_2.SaigaishaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSaigaishaNull()
            Me(Me.tableGenTyoushuHyo_2.SaigaishaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
