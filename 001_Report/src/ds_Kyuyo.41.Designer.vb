Option Strict Off
Option Explicit On

Partial Public Class ds_Kyuyo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class GentyoushuboRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JigyoshoNM() As String
            Get
                Try 
                    Return CType(Me(Me.tableGentyoushubo.JigyoshoNMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Gentyoushubo' にある列 'JigyoshoNM' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGentyoushubo.JigyoshoNMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Shimei() As String
            Get
                Try 
                    Return CType(Me(Me.tableGentyoushubo.ShimeiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Gentyoushubo' にある列 'Shimei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGentyoushubo.ShimeiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Seibetu() As String
            Get
                Try 
                    Return CType(Me(Me.tableGentyoushubo.SeibetuColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Gentyoushubo' にある列 'Seibetu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGentyoushubo.SeibetuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SeinenGappi() As String
            Get
                Try 
                    Return CType(Me(Me.tableGentyoushubo.SeinenGappiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Gentyoushubo' にある列 'SeinenGappi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGentyoushubo.SeinenGappiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Taishoku() As String
            Get
                Try 
                    Return CType(Me(Me.tableGentyoushubo.TaishokuColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Gentyoushubo' にある列 'Taishoku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGentyoushubo.TaishokuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property address1() As String
            Get
                Try 
                    Return CType(Me(Me.tableGentyoushubo.address1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Gentyoushubo' にある列 'address1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGentyoushubo.address1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property address2() As String
            Get
                Try 
                    Return CType(Me(Me.tableGentyoushubo.address2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Gentyoushubo' にある列 'address2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGentyoushubo.address2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kihonkyu() As Long
            Get
                Try 
                    Return CType(Me(Me.tableGentyoushubo.KihonkyuColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Gentyoushubo' にある列 'Kihonkyu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGentyoushubo.KihonkyuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Shikyu1_NM() As String
            Get
                Try 
                    Return CType(Me(Me.tableGentyoushubo.Shikyu1_NMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Gentyoushubo' にある列 'Shikyu1_NM' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGentyoushubo.Shikyu1_NMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Shikyu1() As Long
            Get
                Try 
                    Return CType(Me(Me.tableGentyoushubo.Shikyu1Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Gentyoushubo' にある列 'Shikyu1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGentyoushubo.Shikyu1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Shikyu2_NM() As String
            Get
                Try 
                    Return CType(Me(Me.tableGentyoushubo.Shikyu2_NMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Gentyoushubo' にある列 'Shikyu2_NM' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGentyoushubo.Shikyu2_NMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Shikyu2() As Long
            Get
                Try 
                    Return CType(Me(Me.tableGentyoushubo.Shikyu2Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Gentyoushubo' にある列 'Shikyu2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGentyoushubo.Shikyu2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Shikyu3_NM() As String
            Get
                Try 
                    Return CType(Me(Me.tableGentyoushubo.Shikyu3_NMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Gentyoushubo' にある列 'Shikyu3_NM' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGentyoushubo.Shikyu3_NMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Shikyu3() As Long
            Get
                Try 
                    Return CType(Me(Me.tableGentyoushubo.Shikyu3Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Gentyoushubo' にある列 'Shikyu3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGentyoushubo.Shikyu3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Shikyu4_NM() As String
            Get
                Try 
                    Return CType(Me(Me.tableGentyoushubo.Shikyu4_NMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Gentyoushubo' にある列 'Shikyu4_NM' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGentyoushubo.Shikyu4_NMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Shikyu4() As Long
            Get
                Try 
                    Return CType(Me(Me.tableGentyoushubo.Shikyu4Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Gentyoushubo' にある列 'Shikyu4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGentyoushubo.Shikyu4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Shikyu5_NM() As String
            Get
                Try 
                    Return CType(Me(Me.tableGentyoushubo.Shikyu5_NMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Gentyoushubo' にある列 'Shikyu5_NM' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGentyoushubo.Shikyu5_NMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Shikyu5() As Long
            Get
                Try 
                    Return CType(Me(Me.tableGentyoushubo.Shikyu5Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Gentyoushubo' にある列 'Shikyu5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGentyoushubo.Shikyu5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tuukin() As Long
            Get
                Try 
                    Return CType(Me(Me.tableGentyoushubo.TuukinColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Gentyoushubo' にある列 'Tuukin' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGentyoushubo.TuukinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property kazeitaishou() As Long
            Get
                Try 
                    Return CType(Me(Me.tableGentyoushubo.kazeitaishouColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Gentyoushubo' にある列 'kazeitaishou' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGentyoushubo.kazeitaishouColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Shikyugakukei() As Long
            Get
                Try 
                    Return CType(Me(Me.tableGentyoushubo.ShikyugakukeiColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Gentyoushubo' にある列 'Shikyugakukei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGentyoushubo.ShikyugakukeiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kenkouhoken() As Long
            Get
                Try 
                    Return CType(Me(Me.tableGentyoushubo.KenkouhokenColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Gentyoushubo' にある列 'Kenkouhoken' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGentyoushubo.KenkouhokenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kouseinenkin() As Long
            Get
                Try 
                    Return CType(Me(Me.tableGentyoushubo.KouseinenkinColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Gentyoushubo' にある列 'Kouseinenkin' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGentyoushubo.KouseinenkinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Koyouhoken() As Long
            Get
                Try 
                    Return CType(Me(Me.tableGentyoushubo.KoyouhokenColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Gentyoushubo' にある列 'Koyouhoken' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGentyoushubo.KoyouhokenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ShakaihokenKei() As Long
            Get
                Try 
                    Return CType(Me(Me.tableGentyoushubo.ShakaihokenKeiColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Gentyoushubo' にある列 'ShakaihokenKei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGentyoushubo.ShakaihokenKeiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Syotokuzei() As Long
            Get
                Try 
                    Return CType(Me(Me.tableGentyoushubo.SyotokuzeiColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Gentyoushubo' にある列 'Syotokuzei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGentyoushubo.SyotokuzeiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Jyuminzei() As Long
            Get
                Try 
                    Return CType(Me(Me.tableGentyoushubo.JyuminzeiColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Gentyoushubo' にある列 'Jyuminzei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGentyoushubo.JyuminzeiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Koujo1_NM() As String
            Get
                Try 
                    Return CType(Me(Me.tableGentyoushubo.Koujo1_NMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Gentyoushubo' にある列 'Koujo1_NM' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGentyoushubo.Koujo1_NMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Koujo1() As Long
            Get
                Try 
                    Return CType(Me(Me.tableGentyoushubo.Koujo1Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Gentyoushubo' にある列 'Koujo1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGentyoushubo.Koujo1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Koujo2_NM() As String
            Get
                Try 
                    Return CType(Me(Me.tableGentyoushubo.Koujo2_NMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Gentyoushubo' にある列 'Koujo2_NM' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGentyoushubo.Koujo2_NMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Koujo2() As Long
            Get
                Try 
                    Return CType(Me(Me.tableGentyoushubo.Koujo2Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Gentyoushubo' にある列 'Koujo2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGentyoushubo.Koujo2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Koujo3_NM() As String
            Get
                Try 
                    Return CType(Me(Me.tableGentyoushubo.Koujo3_NMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Gentyoushubo' にある列 'Koujo3_NM' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGentyoushubo.Koujo3_NMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Koujo3() As Long
            Get
                Try 
                    Return CType(Me(Me.tableGentyoushubo.Koujo3Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Gentyoushubo' にある列 'Koujo3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGentyoushubo.Koujo3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KoujoKei() As Long
            Get
                Try 
                    Return CType(Me(Me.tableGentyoushubo.KoujoKeiColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Gentyoushubo' にある列 'KoujoKei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGentyoushubo.KoujoKeiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sashihiki() As Long
            Get
                Try 
                    Return CType(Me(Me.tableGentyoushubo.SashihikiColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Gentyoushubo' にある列 'Sashihiki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGentyoushubo.SashihikiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Shiharaibi() As String
            Get
                Try 
                    Return CType(Me(Me.tableGentyoushubo.ShiharaibiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Gentyoushubo' にある列 'Shiharaibi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGentyoushubo.ShiharaibiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GyoCount() As String
            Get
                Try 
                    Return CType(Me(Me.tableGentyoushubo.GyoCountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Gentyoushubo' にある列 'GyoCount' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGentyoushubo.GyoCountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Shubetsu() As String
            Get
                Try 
                    Return CType(Me(Me.tableGentyoushubo.ShubetsuColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Gentyoushubo' にある列 'Shubetsu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGentyoushubo.ShubetsuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SyoriNendo() As String
            Get
                Try 
                    Return CType(Me(Me.tableGentyoushubo.SyoriNendoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Gentyoushubo' にある列 'SyoriNendo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGentyoushubo.SyoriNendoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HanteiFlg() As Short
            Get
                Try 
                    Return CType(Me(Me.tableGentyoushubo.HanteiFlgColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Gentyoushubo' にある列 'HanteiFlg' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGentyoushubo.HanteiFlgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sonota_Shikyu() As Long
            Get
                Try 
                    Return CType(Me(Me.tableGentyoushubo.Sonota_ShikyuColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Gentyoushubo' にある列 'Sonota_Shikyu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGentyoushubo.Sonota_ShikyuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sonota_Koujo() As Long
            Get
                Try 
                    Return CType(Me(Me.tableGentyoushubo.Sonota_KoujoColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Gentyoushubo' にある列 'Sonota_Koujo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGentyoushubo.Sonota_KoujoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJigyoshoNMNull() As Boolean
            Return Me.IsNull(Me.tableGentyoushubo.JigyoshoNMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJigyoshoNMNull()
            Me(Me.tableGentyoushubo.JigyoshoNMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShimeiNull() As Boolean
            Return Me.IsNull(Me.tableGentyoushubo.ShimeiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShimeiNull()
            Me(Me.tableGentyoushubo.ShimeiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSeibetuNull() As Boolean
            Return Me.IsNull(Me.tableGentyoushubo.SeibetuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSeibetuNull()
            Me(Me.tableGentyoushubo.SeibetuColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
