Option Strict Off
Option Explicit On

Partial Public Class ds_Kyuyo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DaichoMaster10Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KozuaNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableDaichoMaster10.KozuaNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DaichoMaster10' にある列 'KozuaNo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDaichoMaster10.KozuaNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Furigana() As String
            Get
                Try 
                    Return CType(Me(Me.tableDaichoMaster10.FuriganaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DaichoMaster10' にある列 'Furigana' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDaichoMaster10.FuriganaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableDaichoMaster10.NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DaichoMaster10' にある列 'Name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDaichoMaster10.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColumnNoNull() As Boolean
            Return Me.IsNull(Me.tableDaichoMaster10.ColumnNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColumnNoNull()
            Me(Me.tableDaichoMaster10.ColumnNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSikyu_Value1Null() As Boolean
            Return Me.IsNull(Me.tableDaichoMaster10.Sikyu_Value1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSikyu_Value1Null()
            Me(Me.tableDaichoMaster10.Sikyu_Value1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSikyu_Value2Null() As Boolean
            Return Me.IsNull(Me.tableDaichoMaster10.Sikyu_Value2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSikyu_Value2Null()
            Me(Me.tableDaichoMaster10.Sikyu_Value2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSikyu_Value3Null() As Boolean
            Return Me.IsNull(Me.tableDaichoMaster10.Sikyu_Value3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSikyu_Value3Null()
            Me(Me.tableDaichoMaster10.Sikyu_Value3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSikyu_Value4Null() As Boolean
            Return Me.IsNull(Me.tableDaichoMaster10.Sikyu_Value4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSikyu_Value4Null()
            Me(Me.tableDaichoMaster10.Sikyu_Value4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSikyu_Value5Null() As Boolean
            Return Me.IsNull(Me.tableDaichoMaster10.Sikyu_Value5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSikyu_Value5Null()
            Me(Me.tableDaichoMaster10.Sikyu_Value5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSikyu_Value6Null() As Boolean
            Return Me.IsNull(Me.tableDaichoMaster10.Sikyu_Value6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSikyu_Value6Null()
            Me(Me.tableDaichoMaster10.Sikyu_Value6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSikyu_Value7Null() As Boolean
            Return Me.IsNull(Me.tableDaichoMaster10.Sikyu_Value7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSikyu_Value7Null()
            Me(Me.tableDaichoMaster10.Sikyu_Value7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotal_Sikyu_ValueNull() As Boolean
            Return Me.IsNull(Me.tableDaichoMaster10.Total_Sikyu_ValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotal_Sikyu_ValueNull()
            Me(Me.tableDaichoMaster10.Total_Sikyu_ValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKoujyo_Value1Null() As Boolean
            Return Me.IsNull(Me.tableDaichoMaster10.Koujyo_Value1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKoujyo_Value1Null()
            Me(Me.tableDaichoMaster10.Koujyo_Value1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKoujyo_Value2Null() As Boolean
            Return Me.IsNull(Me.tableDaichoMaster10.Koujyo_Value2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKoujyo_Value2Null()
            Me(Me.tableDaichoMaster10.Koujyo_Value2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKoujyo_Value3Null() As Boolean
            Return Me.IsNull(Me.tableDaichoMaster10.Koujyo_Value3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKoujyo_Value3Null()
            Me(Me.tableDaichoMaster10.Koujyo_Value3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKoujyo_Value4Null() As Boolean
            Return Me.IsNull(Me.tableDaichoMaster10.Koujyo_Value4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKoujyo_Value4Null()
            Me(Me.tableDaichoMaster10.Koujyo_Value4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKoujyo_Value5Null() As Boolean
            Return Me.IsNull(Me.tableDaichoMaster10.Koujyo_Value5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKoujyo_Value5Null()
            Me(Me.tableDaichoMaster10.Koujyo_Value5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKoujyo_Value6Null() As Boolean
            Return Me.IsNull(Me.tableDaichoMaster10.Koujyo_Value6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKoujyo_Value6Null()
            Me(Me.tableDaichoMaster10.Koujyo_Value6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKoujyo_Value7Null() As Boolean
            Return Me.IsNull(Me.tableDaichoMaster10.Koujyo_Value7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKoujyo_Value7Null()
            Me(Me.tableDaichoMaster10.Koujyo_Value7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotal_Koujyo_ValueNull() As Boolean
            Return Me.IsNull(Me.tableDaichoMaster10.Total_Koujyo_ValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotal_Koujyo_ValueNull()
            Me(Me.tableDaichoMaster10.Total_Koujyo_ValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSashihikiShikyugakuNull() As Boolean
            Return Me.IsNull(Me.tableDaichoMaster10.SashihikiShikyugakuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSashihikiShikyugakuNull()
            Me(Me.tableDaichoMaster10.SashihikiShikyugakuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFuyouSinzokuNull() As Boolean
            Return Me.IsNull(Me.tableDaichoMaster10.FuyouSinzokuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFuyouSinzokuNull()
            Me(Me.tableDaichoMaster10.FuyouSinzokuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGensenKindNull() As Boolean
            Return Me.IsNull(Me.tableDaichoMaster10.GensenKindColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGensenKindNull()
            Me(Me.tableDaichoMaster10.GensenKindColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSyakaiHokenNull() As Boolean
            Return Me.IsNull(Me.tableDaichoMaster10.SyakaiHokenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSyakaiHokenNull()
            Me(Me.tableDaichoMaster10.SyakaiHokenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHyoujyunHousyuNull() As Boolean
            Return Me.IsNull(Me.tableDaichoMaster10.HyoujyunHousyuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHyoujyunHousyuNull()
            Me(Me.tableDaichoMaster10.HyoujyunHousyuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKaigoHokenNull() As Boolean
            Return Me.IsNull(Me.tableDaichoMaster10.KaigoHokenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKaigoHokenNull()
            Me(Me.tableDaichoMaster10.KaigoHokenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKoyouHokenNull() As Boolean
            Return Me.IsNull(Me.tableDaichoMaster10.KoyouHokenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKoyouHokenNull()
            Me(Me.tableDaichoMaster10.KoyouHokenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBankNameNull() As Boolean
            Return Me.IsNull(Me.tableDaichoMaster10.BankNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBankNameNull()
            Me(Me.tableDaichoMaster10.BankNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSitenNameNull() As Boolean
            Return Me.IsNull(Me.tableDaichoMaster10.SitenNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSitenNameNull()
            Me(Me.tableDaichoMaster10.SitenNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYokinKindNull() As Boolean
            Return Me.IsNull(Me.tableDaichoMaster10.YokinKindColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYokinKindNull()
            Me(Me.tableDaichoMaster10.YokinKindColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKozuaNoNull() As Boolean
            Return Me.IsNull(Me.tableDaichoMaster10.KozuaNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKozuaNoNull()
            Me(Me.tableDaichoMaster10.KozuaNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFuriganaNull() As Boolean
            Return Me.IsNull(Me.tableDaichoMaster10.FuriganaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFuriganaNull()
            Me(Me.tableDaichoMaster10.FuriganaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tableDaichoMaster10.NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNameNull()
            Me(Me.tableDaichoMaster10.NameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class DaichoMaster3Row
        Inherits Global.System.Data.DataRow
        
        Private tableDaichoMaster3 As DaichoMaster3DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDaichoMaster3 = CType(Me.Table,DaichoMaster3DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ColumnNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableDaichoMaster3.ColumnNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DaichoMaster3' にある列 'ColumnNo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDaichoMaster3.ColumnNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sikyu_Value1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDaichoMaster3.Sikyu_Value1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DaichoMaster3' にある列 'Sikyu_Value1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDaichoMaster3.Sikyu_Value1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sikyu_Value2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDaichoMaster3.Sikyu_Value2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DaichoMaster3' にある列 'Sikyu_Value2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDaichoMaster3.Sikyu_Value2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sikyu_Value3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDaichoMaster3.Sikyu_Value3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DaichoMaster3' にある列 'Sikyu_Value3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDaichoMaster3.Sikyu_Value3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sikyu_Value4() As String
            Get
                Try 
                    Return CType(Me(Me.tableDaichoMaster3.Sikyu_Value4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DaichoMaster3' にある列 'Sikyu_Value4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDaichoMaster3.Sikyu_Value4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sikyu_Value5() As String
            Get
                Try 
                    Return CType(Me(Me.tableDaichoMaster3.Sikyu_Value5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DaichoMaster3' にある列 'Sikyu_Value5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDaichoMaster3.Sikyu_Value5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sikyu_Value6() As String
            Get
                Try 
                    Return CType(Me(Me.tableDaichoMaster3.Sikyu_Value6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DaichoMaster3' にある列 'Sikyu_Value6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDaichoMaster3.Sikyu_Value6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sikyu_Value7() As String
            Get
                Try 
                    Return CType(Me(Me.tableDaichoMaster3.Sikyu_Value7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DaichoMaster3' にある列 'Sikyu_Value7' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDaichoMaster3.Sikyu_Value7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Total_Sikyu_Value() As String
            Get
                Try 
                    Return CType(Me(Me.tableDaichoMaster3.Total_Sikyu_ValueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DaichoMaster3' にある列 'Total_Sikyu_Value' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDaichoMaster3.Total_Sikyu_ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Koujyo_Value1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDaichoMaster3.Koujyo_Value1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DaichoMaster3' にある列 'Koujyo_Value1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDaichoMaster3.Koujyo_Value1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Koujyo_Value2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDaichoMaster3.Koujyo_Value2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DaichoMaster3' にある列 'Koujyo_Value2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDaichoMaster3.Koujyo_Value2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Koujyo_Value3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDaichoMaster3.Koujyo_Value3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DaichoMaster3' にある列 'Koujyo_Value3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDaichoMaster3.Koujyo_Value3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Koujyo_Value4() As String
            Get
                Try 
                    Return CType(Me(Me.tableDaichoMaster3.Koujyo_Value4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DaichoMaster3' にある列 'Koujyo_Value4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDaichoMaster3.Koujyo_Value4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Koujyo_Value5() As String
            Get
                Try 
                    Return CType(Me(Me.tableDaichoMaster3.Koujyo_Value5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DaichoMaster3' にある列 'Koujyo_Value5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDaichoMaster3.Koujyo_Value5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Koujyo_Value6() As String
            Get
                Try 
                    Return CType(Me(Me.tableDaichoMaster3.Koujyo_Value6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DaichoMaster3' にある列 'Koujyo_Value6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDaichoMaster3.Koujyo_Value6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Koujyo_Value7() As String
            Get
                Try 
                    Return CType(Me(Me.tableDaichoMaster3.Koujyo_Value7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DaichoMaster3' にある列 'Koujyo_Value7' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDaichoMaster3.Koujyo_Value7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Total_Koujyo_Value() As String
            Get
                Try 
                    Return CType(Me(Me.tableDaichoMaster3.Total_Koujyo_ValueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DaichoMaster3' にある列 'Total_Koujyo_Value' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDaichoMaster3.Total_Koujyo_ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SashihikiShikyugaku() As String
            Get
                Try 
                    Return CType(Me(Me.tableDaichoMaster3.SashihikiShikyugakuColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DaichoMaster3' にある列 'SashihikiShikyugaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDaichoMaster3.SashihikiShikyugakuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FuyouSinzoku() As String
            Get
                Try 
                    Return CType(Me(Me.tableDaichoMaster3.FuyouSinzokuColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DaichoMaster3' にある列 'FuyouSinzoku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDaichoMaster3.FuyouSinzokuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GensenKind() As String
            Get
                Try 
                    Return CType(Me(Me.tableDaichoMaster3.GensenKindColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DaichoMaster3' にある列 'GensenKind' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDaichoMaster3.GensenKindColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
