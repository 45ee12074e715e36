Option Strict Off
Option Explicit On

Partial Public Class ds_Kyuyo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DaichoMaster8Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotal_Sikyu_ValueNull()
            Me(Me.tableDaichoMaster8.Total_Sikyu_ValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKoujyo_Value1Null() As Boolean
            Return Me.IsNull(Me.tableDaichoMaster8.Koujyo_Value1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKoujyo_Value1Null()
            Me(Me.tableDaichoMaster8.Koujyo_Value1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKoujyo_Value2Null() As Boolean
            Return Me.IsNull(Me.tableDaichoMaster8.Koujyo_Value2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKoujyo_Value2Null()
            Me(Me.tableDaichoMaster8.Koujyo_Value2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKoujyo_Value3Null() As Boolean
            Return Me.IsNull(Me.tableDaichoMaster8.Koujyo_Value3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKoujyo_Value3Null()
            Me(Me.tableDaichoMaster8.Koujyo_Value3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKoujyo_Value4Null() As Boolean
            Return Me.IsNull(Me.tableDaichoMaster8.Koujyo_Value4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKoujyo_Value4Null()
            Me(Me.tableDaichoMaster8.Koujyo_Value4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKoujyo_Value5Null() As Boolean
            Return Me.IsNull(Me.tableDaichoMaster8.Koujyo_Value5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKoujyo_Value5Null()
            Me(Me.tableDaichoMaster8.Koujyo_Value5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKoujyo_Value6Null() As Boolean
            Return Me.IsNull(Me.tableDaichoMaster8.Koujyo_Value6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKoujyo_Value6Null()
            Me(Me.tableDaichoMaster8.Koujyo_Value6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKoujyo_Value7Null() As Boolean
            Return Me.IsNull(Me.tableDaichoMaster8.Koujyo_Value7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKoujyo_Value7Null()
            Me(Me.tableDaichoMaster8.Koujyo_Value7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotal_Koujyo_ValueNull() As Boolean
            Return Me.IsNull(Me.tableDaichoMaster8.Total_Koujyo_ValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotal_Koujyo_ValueNull()
            Me(Me.tableDaichoMaster8.Total_Koujyo_ValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSashihikiShikyugakuNull() As Boolean
            Return Me.IsNull(Me.tableDaichoMaster8.SashihikiShikyugakuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSashihikiShikyugakuNull()
            Me(Me.tableDaichoMaster8.SashihikiShikyugakuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFuyouSinzokuNull() As Boolean
            Return Me.IsNull(Me.tableDaichoMaster8.FuyouSinzokuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFuyouSinzokuNull()
            Me(Me.tableDaichoMaster8.FuyouSinzokuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGensenKindNull() As Boolean
            Return Me.IsNull(Me.tableDaichoMaster8.GensenKindColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGensenKindNull()
            Me(Me.tableDaichoMaster8.GensenKindColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSyakaiHokenNull() As Boolean
            Return Me.IsNull(Me.tableDaichoMaster8.SyakaiHokenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSyakaiHokenNull()
            Me(Me.tableDaichoMaster8.SyakaiHokenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHyoujyunHousyuNull() As Boolean
            Return Me.IsNull(Me.tableDaichoMaster8.HyoujyunHousyuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHyoujyunHousyuNull()
            Me(Me.tableDaichoMaster8.HyoujyunHousyuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKaigoHokenNull() As Boolean
            Return Me.IsNull(Me.tableDaichoMaster8.KaigoHokenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKaigoHokenNull()
            Me(Me.tableDaichoMaster8.KaigoHokenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKoyouHokenNull() As Boolean
            Return Me.IsNull(Me.tableDaichoMaster8.KoyouHokenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKoyouHokenNull()
            Me(Me.tableDaichoMaster8.KoyouHokenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBankNameNull() As Boolean
            Return Me.IsNull(Me.tableDaichoMaster8.BankNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBankNameNull()
            Me(Me.tableDaichoMaster8.BankNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSitenNameNull() As Boolean
            Return Me.IsNull(Me.tableDaichoMaster8.SitenNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSitenNameNull()
            Me(Me.tableDaichoMaster8.SitenNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYokinKindNull() As Boolean
            Return Me.IsNull(Me.tableDaichoMaster8.YokinKindColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYokinKindNull()
            Me(Me.tableDaichoMaster8.YokinKindColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKozuaNoNull() As Boolean
            Return Me.IsNull(Me.tableDaichoMaster8.KozuaNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKozuaNoNull()
            Me(Me.tableDaichoMaster8.KozuaNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFuriganaNull() As Boolean
            Return Me.IsNull(Me.tableDaichoMaster8.FuriganaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFuriganaNull()
            Me(Me.tableDaichoMaster8.FuriganaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tableDaichoMaster8.NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNameNull()
            Me(Me.tableDaichoMaster8.NameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ShukinTableRow
        Inherits Global.System.Data.DataRow
        
        Private tableShukinTable As ShukinTableDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableShukinTable = CType(Me.Table,ShukinTableDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JigyoshoNM() As String
            Get
                Try 
                    Return CType(Me(Me.tableShukinTable.JigyoshoNMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ShukinTable' にある列 'JigyoshoNM' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableShukinTable.JigyoshoNMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JyouyoNinzu() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableShukinTable.JyouyoNinzuColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ShukinTable' にある列 'JyouyoNinzu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableShukinTable.JyouyoNinzuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JyouyoKingaku() As Long
            Get
                Try 
                    Return CType(Me(Me.tableShukinTable.JyouyoKingakuColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ShukinTable' にある列 'JyouyoKingaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableShukinTable.JyouyoKingakuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property YakuinNinzu() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableShukinTable.YakuinNinzuColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ShukinTable' にある列 'YakuinNinzu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableShukinTable.YakuinNinzuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property YakuinKingaku() As Long
            Get
                Try 
                    Return CType(Me(Me.tableShukinTable.YakuinKingakuColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ShukinTable' にある列 'YakuinKingaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableShukinTable.YakuinKingakuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RinjiNinzu() As Long
            Get
                Try 
                    Return CType(Me(Me.tableShukinTable.RinjiNinzuColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ShukinTable' にある列 'RinjiNinzu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableShukinTable.RinjiNinzuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RinjiKingaku() As Long
            Get
                Try 
                    Return CType(Me(Me.tableShukinTable.RinjiKingakuColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ShukinTable' にある列 'RinjiKingaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableShukinTable.RinjiKingakuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ShukkoNinzu() As Long
            Get
                Try 
                    Return CType(Me(Me.tableShukinTable.ShukkoNinzuColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ShukinTable' にある列 'ShukkoNinzu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableShukinTable.ShukkoNinzuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ShukkoKingaku() As Long
            Get
                Try 
                    Return CType(Me(Me.tableShukinTable.ShukkoKingakuColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ShukinTable' にある列 'ShukkoKingaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableShukinTable.ShukkoKingakuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property R_TotalNinzu() As Long
            Get
                Try 
                    Return CType(Me(Me.tableShukinTable.R_TotalNinzuColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ShukinTable' にある列 'R_TotalNinzu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableShukinTable.R_TotalNinzuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property R_TotalKingaku() As Long
            Get
                Try 
                    Return CType(Me(Me.tableShukinTable.R_TotalKingakuColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ShukinTable' にある列 'R_TotalKingaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableShukinTable.R_TotalKingakuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HihokenNinzu() As Long
            Get
                Try 
                    Return CType(Me(Me.tableShukinTable.HihokenNinzuColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ShukinTable' にある列 'HihokenNinzu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableShukinTable.HihokenNinzuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HihokenKingaku() As Long
            Get
                Try 
                    Return CType(Me(Me.tableShukinTable.HihokenKingakuColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ShukinTable' にある列 'HihokenKingaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableShukinTable.HihokenKingakuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property YakuinhokenNinzu() As Long
            Get
                Try 
                    Return CType(Me(Me.tableShukinTable.YakuinhokenNinzuColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ShukinTable' にある列 'YakuinhokenNinzu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableShukinTable.YakuinhokenNinzuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property YakuinhokenKingaku() As Long
            Get
                Try 
                    Return CType(Me(Me.tableShukinTable.YakuinhokenKingakuColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ShukinTable' にある列 'YakuinhokenKingaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableShukinTable.YakuinhokenKingakuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K_TotalNinzu() As Long
            Get
                Try 
                    Return CType(Me(Me.tableShukinTable.K_TotalNinzuColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ShukinTable' にある列 'K_TotalNinzu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableShukinTable.K_TotalNinzuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K_TotalKingaku() As Long
            Get
                Try 
                    Return CType(Me(Me.tableShukinTable.K_TotalKingakuColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ShukinTable' にある列 'K_TotalKingaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableShukinTable.K_TotalKingakuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KoureishaNinzu() As Long
            Get
                Try 
                    Return CType(Me(Me.tableShukinTable.KoureishaNinzuColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ShukinTable' にある列 'KoureishaNinzu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableShukinTable.KoureishaNinzuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KoureishaKingaku() As Long
            Get
                Try 
                    Return CType(Me(Me.tableShukinTable.KoureishaKingakuColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ShukinTable' にある列 'KoureishaKingaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableShukinTable.KoureishaKingakuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SyoriNengetsu() As String
            Get
                Try 
                    Return CType(Me(Me.tableShukinTable.SyoriNengetsuColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ShukinTable' にある列 'SyoriNengetsu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableShukinTable.SyoriNengetsuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kaishi_YYYY() As String
            Get
                Try 
                    Return CType(Me(Me.tableShukinTable.Kaishi_YYYYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ShukinTable' にある列 'Kaishi_YYYY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableShukinTable.Kaishi_YYYYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kaishi_MM() As String
            Get
                Try 
                    Return CType(Me(Me.tableShukinTable.Kaishi_MMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ShukinTable' にある列 'Kaishi_MM' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableShukinTable.Kaishi_MMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property End_YYYY() As String
            Get
                Try 
                    Return CType(Me(Me.tableShukinTable.End_YYYYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ShukinTable' にある列 'End_YYYY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableShukinTable.End_YYYYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property End_MM() As String
            Get
                Try 
                    Return CType(Me(Me.tableShukinTable.End_MMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ShukinTable' にある列 'End_MM' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableShukinTable.End_MMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Wareki_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableShukinTable.Wareki_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ShukinTable' にある列 'Wareki_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableShukinTable.Wareki_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Wareki_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableShukinTable.Wareki_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ShukinTable' にある列 'Wareki_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableShukinTable.Wareki_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJigyoshoNMNull() As Boolean
            Return Me.IsNull(Me.tableShukinTable.JigyoshoNMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJigyoshoNMNull()
            Me(Me.tableShukinTable.JigyoshoNMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJyouyoNinzuNull() As Boolean
            Return Me.IsNull(Me.tableShukinTable.JyouyoNinzuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJyouyoNinzuNull()
            Me(Me.tableShukinTable.JyouyoNinzuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJyouyoKingakuNull() As Boolean
            Return Me.IsNull(Me.tableShukinTable.JyouyoKingakuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJyouyoKingakuNull()
            Me(Me.tableShukinTable.JyouyoKingakuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYakuinNinzuNull() As Boolean
            Return Me.IsNull(Me.tableShukinTable.YakuinNinzuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYakuinNinzuNull()
            Me(Me.tableShukinTable.YakuinNinzuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYakuinKingakuNull() As Boolean
            Return Me.IsNull(Me.tableShukinTable.YakuinKingakuColumn)
        End Function
        
    End Class
    
End Class
