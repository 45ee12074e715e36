Option Strict Off
Option Explicit On


Partial Public Class ds_Kyuyo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class KinsyuTableRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_10YenNull() As Boolean
            Return Me.IsNull(Me.tableKinsyuTable._10YenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_10YenNull()
            Me(Me.tableKinsyuTable._10YenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_5YenNull() As Boolean
            Return Me.IsNull(Me.tableKinsyuTable._5YenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_5YenNull()
            Me(Me.tableKinsyuTable._5YenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_1YenNull() As Boolean
            Return Me.IsNull(Me.tableKinsyuTable._1YenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_1YenNull()
            Me(Me.tableKinsyuTable._1YenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_10kCntNull() As Boolean
            Return Me.IsNull(Me.tableKinsyuTable._10kCntColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_10kCntNull()
            Me(Me.tableKinsyuTable._10kCntColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_5kCntNull() As Boolean
            Return Me.IsNull(Me.tableKinsyuTable._5kCntColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_5kCntNull()
            Me(Me.tableKinsyuTable._5kCntColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_1kCntNull() As Boolean
            Return Me.IsNull(Me.tableKinsyuTable._1kCntColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_1kCntNull()
            Me(Me.tableKinsyuTable._1kCntColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_500CntNull() As Boolean
            Return Me.IsNull(Me.tableKinsyuTable._500CntColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_500CntNull()
            Me(Me.tableKinsyuTable._500CntColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_100CntNull() As Boolean
            Return Me.IsNull(Me.tableKinsyuTable._100CntColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_100CntNull()
            Me(Me.tableKinsyuTable._100CntColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_50CntNull() As Boolean
            Return Me.IsNull(Me.tableKinsyuTable._50CntColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_50CntNull()
            Me(Me.tableKinsyuTable._50CntColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_10CntNull() As Boolean
            Return Me.IsNull(Me.tableKinsyuTable._10CntColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_10CntNull()
            Me(Me.tableKinsyuTable._10CntColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_5CntNull() As Boolean
            Return Me.IsNull(Me.tableKinsyuTable._5CntColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_5CntNull()
            Me(Me.tableKinsyuTable._5CntColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_1CntNull() As Boolean
            Return Me.IsNull(Me.tableKinsyuTable._1CntColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_1CntNull()
            Me(Me.tableKinsyuTable._1CntColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompanyNameNull() As Boolean
            Return Me.IsNull(Me.tableKinsyuTable.CompanyNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCompanyNameNull()
            Me(Me.tableKinsyuTable.CompanyNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProcDateNull() As Boolean
            Return Me.IsNull(Me.tableKinsyuTable.ProcDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProcDateNull()
            Me(Me.tableKinsyuTable.ProcDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPayDateNull() As Boolean
            Return Me.IsNull(Me.tableKinsyuTable.PayDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPayDateNull()
            Me(Me.tableKinsyuTable.PayDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOutputDateNull() As Boolean
            Return Me.IsNull(Me.tableKinsyuTable.OutputDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOutputDateNull()
            Me(Me.tableKinsyuTable.OutputDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWarekiNull() As Boolean
            Return Me.IsNull(Me.tableKinsyuTable.WarekiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWarekiNull()
            Me(Me.tableKinsyuTable.WarekiColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class NenkanKyuyoShiharaiRow
        Inherits Global.System.Data.DataRow
        
        Private tableNenkanKyuyoShiharai As NenkanKyuyoShiharaiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNenkanKyuyoShiharai = CType(Me.Table,NenkanKyuyoShiharaiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JigyoshoNM() As String
            Get
                Try 
                    Return CType(Me(Me.tableNenkanKyuyoShiharai.JigyoshoNMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'NenkanKyuyoShiharai' にある列 'JigyoshoNM' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableNenkanKyuyoShiharai.JigyoshoNMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SyoriYYYY() As String
            Get
                Try 
                    Return CType(Me(Me.tableNenkanKyuyoShiharai.SyoriYYYYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'NenkanKyuyoShiharai' にある列 'SyoriYYYY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableNenkanKyuyoShiharai.SyoriYYYYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ShainCD() As String
            Get
                Try 
                    Return CType(Me(Me.tableNenkanKyuyoShiharai.ShainCDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'NenkanKyuyoShiharai' にある列 'ShainCD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableNenkanKyuyoShiharai.ShainCDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ShainNM() As String
            Get
                Try 
                    Return CType(Me(Me.tableNenkanKyuyoShiharai.ShainNMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'NenkanKyuyoShiharai' にある列 'ShainNM' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableNenkanKyuyoShiharai.ShainNMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SouShikyugaku() As Long
            Get
                Try 
                    Return CType(Me(Me.tableNenkanKyuyoShiharai.SouShikyugakuColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'NenkanKyuyoShiharai' にある列 'SouShikyugaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableNenkanKyuyoShiharai.SouShikyugakuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Hikazeigaku() As Long
            Get
                Try 
                    Return CType(Me(Me.tableNenkanKyuyoShiharai.HikazeigakuColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'NenkanKyuyoShiharai' にある列 'Hikazeigaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableNenkanKyuyoShiharai.HikazeigakuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Shakaihoken() As Long
            Get
                Try 
                    Return CType(Me(Me.tableNenkanKyuyoShiharai.ShakaihokenColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'NenkanKyuyoShiharai' にある列 'Shakaihoken' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableNenkanKyuyoShiharai.ShakaihokenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Gensentyoushu() As Long
            Get
                Try 
                    Return CType(Me(Me.tableNenkanKyuyoShiharai.GensentyoushuColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'NenkanKyuyoShiharai' にある列 'Gensentyoushu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableNenkanKyuyoShiharai.GensentyoushuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nenzeigaku() As Long
            Get
                Try 
                    Return CType(Me(Me.tableNenkanKyuyoShiharai.NenzeigakuColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'NenkanKyuyoShiharai' にある列 'Nenzeigaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableNenkanKyuyoShiharai.NenzeigakuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Wareki() As String
            Get
                Try 
                    Return CType(Me(Me.tableNenkanKyuyoShiharai.WarekiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'NenkanKyuyoShiharai' にある列 'Wareki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableNenkanKyuyoShiharai.WarekiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJigyoshoNMNull() As Boolean
            Return Me.IsNull(Me.tableNenkanKyuyoShiharai.JigyoshoNMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJigyoshoNMNull()
            Me(Me.tableNenkanKyuyoShiharai.JigyoshoNMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSyoriYYYYNull() As Boolean
            Return Me.IsNull(Me.tableNenkanKyuyoShiharai.SyoriYYYYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSyoriYYYYNull()
            Me(Me.tableNenkanKyuyoShiharai.SyoriYYYYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShainCDNull() As Boolean
            Return Me.IsNull(Me.tableNenkanKyuyoShiharai.ShainCDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShainCDNull()
            Me(Me.tableNenkanKyuyoShiharai.ShainCDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShainNMNull() As Boolean
            Return Me.IsNull(Me.tableNenkanKyuyoShiharai.ShainNMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShainNMNull()
            Me(Me.tableNenkanKyuyoShiharai.ShainNMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSouShikyugakuNull() As Boolean
            Return Me.IsNull(Me.tableNenkanKyuyoShiharai.SouShikyugakuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSouShikyugakuNull()
            Me(Me.tableNenkanKyuyoShiharai.SouShikyugakuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHikazeigakuNull() As Boolean
            Return Me.IsNull(Me.tableNenkanKyuyoShiharai.HikazeigakuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHikazeigakuNull()
            Me(Me.tableNenkanKyuyoShiharai.HikazeigakuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShakaihokenNull() As Boolean
            Return Me.IsNull(Me.tableNenkanKyuyoShiharai.ShakaihokenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShakaihokenNull()
            Me(Me.tableNenkanKyuyoShiharai.ShakaihokenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGensentyoushuNull() As Boolean
            Return Me.IsNull(Me.tableNenkanKyuyoShiharai.GensentyoushuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGensentyoushuNull()
            Me(Me.tableNenkanKyuyoShiharai.GensentyoushuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNenzeigakuNull() As Boolean
            Return Me.IsNull(Me.tableNenkanKyuyoShiharai.NenzeigakuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNenzeigakuNull()
            Me(Me.tableNenkanKyuyoShiharai.NenzeigakuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWarekiNull() As Boolean
            Return Me.IsNull(Me.tableNenkanKyuyoShiharai.WarekiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWarekiNull()
            Me(Me.tableNenkanKyuyoShiharai.WarekiColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SyotokuzeiKeisanRow
        Inherits Global.System.Data.DataRow
        
        Private tableSyotokuzeiKeisan As SyotokuzeiKeisanDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSyotokuzeiKeisan = CType(Me.Table,SyotokuzeiKeisanDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JigyoshoNM() As String
            Get
                Try 
                    Return CType(Me(Me.tableSyotokuzeiKeisan.JigyoshoNMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'SyotokuzeiKeisan' にある列 'JigyoshoNM' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableSyotokuzeiKeisan.JigyoshoNMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kikan() As String
            Get
                Try 
                    Return CType(Me(Me.tableSyotokuzeiKeisan.KikanColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'SyotokuzeiKeisan' にある列 'Kikan' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableSyotokuzeiKeisan.KikanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kubun() As String
            Get
                Try 
                    Return CType(Me(Me.tableSyotokuzeiKeisan.KubunColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'SyotokuzeiKeisan' にある列 'Kubun' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableSyotokuzeiKeisan.KubunColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Shiharaibi() As String
            Get
                Try 
                    Return CType(Me(Me.tableSyotokuzeiKeisan.ShiharaibiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'SyotokuzeiKeisan' にある列 'Shiharaibi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableSyotokuzeiKeisan.ShiharaibiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ninzu() As Short
            Get
                Try 
                    Return CType(Me(Me.tableSyotokuzeiKeisan.NinzuColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'SyotokuzeiKeisan' にある列 'Ninzu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableSyotokuzeiKeisan.NinzuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KazeiShikyugaku() As Long
            Get
                Try 
                    Return CType(Me(Me.tableSyotokuzeiKeisan.KazeiShikyugakuColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'SyotokuzeiKeisan' にある列 'KazeiShikyugaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableSyotokuzeiKeisan.KazeiShikyugakuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Zeigaku() As Long
            Get
                Try 
                    Return CType(Me(Me.tableSyotokuzeiKeisan.ZeigakuColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'SyotokuzeiKeisan' にある列 'Zeigaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableSyotokuzeiKeisan.ZeigakuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HikazeiShikyugaku() As Long
            Get
                Try 
                    Return CType(Me(Me.tableSyotokuzeiKeisan.HikazeiShikyugakuColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'SyotokuzeiKeisan' にある列 'HikazeiShikyugaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableSyotokuzeiKeisan.HikazeiShikyugakuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJigyoshoNMNull() As Boolean
            Return Me.IsNull(Me.tableSyotokuzeiKeisan.JigyoshoNMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJigyoshoNMNull()
            Me(Me.tableSyotokuzeiKeisan.JigyoshoNMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKikanNull() As Boolean
            Return Me.IsNull(Me.tableSyotokuzeiKeisan.KikanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKikanNull()
            Me(Me.tableSyotokuzeiKeisan.KikanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKubunNull() As Boolean
            Return Me.IsNull(Me.tableSyotokuzeiKeisan.KubunColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKubunNull()
            Me(Me.tableSyotokuzeiKeisan.KubunColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShiharaibiNull() As Boolean
            Return Me.IsNull(Me.tableSyotokuzeiKeisan.ShiharaibiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShiharaibiNull()
            Me(Me.tableSyotokuzeiKeisan.ShiharaibiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNinzuNull() As Boolean
            Return Me.IsNull(Me.tableSyotokuzeiKeisan.NinzuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNinzuNull()
            Me(Me.tableSyotokuzeiKeisan.NinzuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKazeiShikyugakuNull() As Boolean
            Return Me.IsNull(Me.tableSyotokuzeiKeisan.KazeiShikyugakuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKazeiShikyugakuNull()
            Me(Me.tableSyotokuzeiKeisan.KazeiShikyugakuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsZeigakuNull() As Boolean
            Return Me.IsNull(Me.tableSyotokuzeiKeisan.ZeigakuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetZeigakuNull()
            Me(Me.tableSyotokuzeiKeisan.ZeigakuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHikazeiShikyugakuNull() As Boolean
            Return Me.IsNull(Me.tableSyotokuzeiKeisan.HikazeiShikyugakuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHikazeiShikyugakuNull()
            Me(Me.tableSyotokuzeiKeisan.HikazeiShikyugakuColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class GentyoushuboRow
        Inherits Global.System.Data.DataRow
        
        Private tableGentyoushubo As GentyoushuboDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGentyoushubo = CType(Me.Table,GentyoushuboDataTable)
        End Sub
        
    End Class
    
End Class
