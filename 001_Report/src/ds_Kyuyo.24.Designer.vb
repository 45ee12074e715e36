Partial Public Class ds_Kyuyo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class KyuyoMeisaiRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Koujyo_Name6() As String
            Get
                Try 
                    Return CType(Me(Me.tableKyuyoMeisai.Koujyo_Name6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'KyuyoMeisai' にある列 'Koujyo_Name6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKyuyoMeisai.Koujyo_Name6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Koujyo_Name7() As String
            Get
                Try 
                    Return CType(Me(Me.tableKyuyoMeisai.Koujyo_Name7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'KyuyoMeisai' にある列 'Koujyo_Name7' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKyuyoMeisai.Koujyo_Name7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sikyu_Value1() As String
            Get
                Try 
                    Return CType(Me(Me.tableKyuyoMeisai.Sikyu_Value1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'KyuyoMeisai' にある列 'Sikyu_Value1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKyuyoMeisai.Sikyu_Value1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sikyu_Value2() As String
            Get
                Try 
                    Return CType(Me(Me.tableKyuyoMeisai.Sikyu_Value2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'KyuyoMeisai' にある列 'Sikyu_Value2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKyuyoMeisai.Sikyu_Value2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sikyu_Value3() As String
            Get
                Try 
                    Return CType(Me(Me.tableKyuyoMeisai.Sikyu_Value3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'KyuyoMeisai' にある列 'Sikyu_Value3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKyuyoMeisai.Sikyu_Value3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sikyu_Value4() As String
            Get
                Try 
                    Return CType(Me(Me.tableKyuyoMeisai.Sikyu_Value4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'KyuyoMeisai' にある列 'Sikyu_Value4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKyuyoMeisai.Sikyu_Value4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sikyu_Value5() As String
            Get
                Try 
                    Return CType(Me(Me.tableKyuyoMeisai.Sikyu_Value5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'KyuyoMeisai' にある列 'Sikyu_Value5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKyuyoMeisai.Sikyu_Value5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sikyu_Value6() As String
            Get
                Try 
                    Return CType(Me(Me.tableKyuyoMeisai.Sikyu_Value6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'KyuyoMeisai' にある列 'Sikyu_Value6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKyuyoMeisai.Sikyu_Value6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sikyu_Value7() As String
            Get
                Try 
                    Return CType(Me(Me.tableKyuyoMeisai.Sikyu_Value7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'KyuyoMeisai' にある列 'Sikyu_Value7' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKyuyoMeisai.Sikyu_Value7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Koujyo_Value1() As String
            Get
                Try 
                    Return CType(Me(Me.tableKyuyoMeisai.Koujyo_Value1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'KyuyoMeisai' にある列 'Koujyo_Value1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKyuyoMeisai.Koujyo_Value1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Koujyo_Value2() As String
            Get
                Try 
                    Return CType(Me(Me.tableKyuyoMeisai.Koujyo_Value2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'KyuyoMeisai' にある列 'Koujyo_Value2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKyuyoMeisai.Koujyo_Value2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Koujyo_Value3() As String
            Get
                Try 
                    Return CType(Me(Me.tableKyuyoMeisai.Koujyo_Value3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'KyuyoMeisai' にある列 'Koujyo_Value3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKyuyoMeisai.Koujyo_Value3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Koujyo_Value4() As String
            Get
                Try 
                    Return CType(Me(Me.tableKyuyoMeisai.Koujyo_Value4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'KyuyoMeisai' にある列 'Koujyo_Value4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKyuyoMeisai.Koujyo_Value4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Koujyo_Value5() As String
            Get
                Try 
                    Return CType(Me(Me.tableKyuyoMeisai.Koujyo_Value5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'KyuyoMeisai' にある列 'Koujyo_Value5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKyuyoMeisai.Koujyo_Value5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Koujyo_Value6() As String
            Get
                Try 
                    Return CType(Me(Me.tableKyuyoMeisai.Koujyo_Value6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'KyuyoMeisai' にある列 'Koujyo_Value6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKyuyoMeisai.Koujyo_Value6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Koujyo_Value7() As String
            Get
                Try 
                    Return CType(Me(Me.tableKyuyoMeisai.Koujyo_Value7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'KyuyoMeisai' にある列 'Koujyo_Value7' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKyuyoMeisai.Koujyo_Value7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sikyu_ValueTotal() As String
            Get
                Try 
                    Return CType(Me(Me.tableKyuyoMeisai.Sikyu_ValueTotalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'KyuyoMeisai' にある列 'Sikyu_ValueTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKyuyoMeisai.Sikyu_ValueTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Koujyo_ValueTotal() As String
            Get
                Try 
                    Return CType(Me(Me.tableKyuyoMeisai.Koujyo_ValueTotalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'KyuyoMeisai' にある列 'Koujyo_ValueTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKyuyoMeisai.Koujyo_ValueTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SashihikiShikyugaku() As String
            Get
                Try 
                    Return CType(Me(Me.tableKyuyoMeisai.SashihikiShikyugakuColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'KyuyoMeisai' にある列 'SashihikiShikyugaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKyuyoMeisai.SashihikiShikyugakuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sikyu_Name7() As String
            Get
                Try 
                    Return CType(Me(Me.tableKyuyoMeisai.Sikyu_Name7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'KyuyoMeisai' にある列 'Sikyu_Name7' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKyuyoMeisai.Sikyu_Name7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sikyu_Name1() As String
            Get
                Try 
                    Return CType(Me(Me.tableKyuyoMeisai.Sikyu_Name1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'KyuyoMeisai' にある列 'Sikyu_Name1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKyuyoMeisai.Sikyu_Name1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJigyosyoNameNull() As Boolean
            Return Me.IsNull(Me.tableKyuyoMeisai.JigyosyoNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJigyosyoNameNull()
            Me(Me.tableKyuyoMeisai.JigyosyoNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReportTitleNull() As Boolean
            Return Me.IsNull(Me.tableKyuyoMeisai.ReportTitleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReportTitleNull()
            Me(Me.tableKyuyoMeisai.ReportTitleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJugyoinNameNull() As Boolean
            Return Me.IsNull(Me.tableKyuyoMeisai.JugyoinNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJugyoinNameNull()
            Me(Me.tableKyuyoMeisai.JugyoinNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSikyu_Name2Null() As Boolean
            Return Me.IsNull(Me.tableKyuyoMeisai.Sikyu_Name2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSikyu_Name2Null()
            Me(Me.tableKyuyoMeisai.Sikyu_Name2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSikyu_Name3Null() As Boolean
            Return Me.IsNull(Me.tableKyuyoMeisai.Sikyu_Name3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSikyu_Name3Null()
            Me(Me.tableKyuyoMeisai.Sikyu_Name3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSikyu_Name4Null() As Boolean
            Return Me.IsNull(Me.tableKyuyoMeisai.Sikyu_Name4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSikyu_Name4Null()
            Me(Me.tableKyuyoMeisai.Sikyu_Name4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSikyu_Name5Null() As Boolean
            Return Me.IsNull(Me.tableKyuyoMeisai.Sikyu_Name5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSikyu_Name5Null()
            Me(Me.tableKyuyoMeisai.Sikyu_Name5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSikyu_Name6Null() As Boolean
            Return Me.IsNull(Me.tableKyuyoMeisai.Sikyu_Name6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSikyu_Name6Null()
            Me(Me.tableKyuyoMeisai.Sikyu_Name6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKoujyo_Name5Null() As Boolean
            Return Me.IsNull(Me.tableKyuyoMeisai.Koujyo_Name5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKoujyo_Name5Null()
            Me(Me.tableKyuyoMeisai.Koujyo_Name5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKoujyo_Name6Null() As Boolean
            Return Me.IsNull(Me.tableKyuyoMeisai.Koujyo_Name6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKoujyo_Name6Null()
            Me(Me.tableKyuyoMeisai.Koujyo_Name6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKoujyo_Name7Null() As Boolean
            Return Me.IsNull(Me.tableKyuyoMeisai.Koujyo_Name7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKoujyo_Name7Null()
            Me(Me.tableKyuyoMeisai.Koujyo_Name7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSikyu_Value1Null() As Boolean
            Return Me.IsNull(Me.tableKyuyoMeisai.Sikyu_Value1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSikyu_Value1Null()
            Me(Me.tableKyuyoMeisai.Sikyu_Value1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSikyu_Value2Null() As Boolean
            Return Me.IsNull(Me.tableKyuyoMeisai.Sikyu_Value2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSikyu_Value2Null()
            Me(Me.tableKyuyoMeisai.Sikyu_Value2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSikyu_Value3Null() As Boolean
            Return Me.IsNull(Me.tableKyuyoMeisai.Sikyu_Value3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSikyu_Value3Null()
            Me(Me.tableKyuyoMeisai.Sikyu_Value3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSikyu_Value4Null() As Boolean
            Return Me.IsNull(Me.tableKyuyoMeisai.Sikyu_Value4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSikyu_Value4Null()
            Me(Me.tableKyuyoMeisai.Sikyu_Value4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSikyu_Value5Null() As Boolean
            Return Me.IsNull(Me.tableKyuyoMeisai.Sikyu_Value5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSikyu_Value5Null()
            Me(Me.tableKyuyoMeisai.Sikyu_Value5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSikyu_Value6Null() As Boolean
            Return Me.IsNull(Me.tableKyuyoMeisai.Sikyu_Value6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSikyu_Value6Null()
            Me(Me.tableKyuyoMeisai.Sikyu_Value6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSikyu_Value7Null() As Boolean
            Return Me.IsNull(Me.tableKyuyoMeisai.Sikyu_Value7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSikyu_Value7Null()
            Me(Me.tableKyuyoMeisai.Sikyu_Value7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKoujyo_Value1Null() As Boolean
            Return Me.IsNull(Me.tableKyuyoMeisai.Koujyo_Value1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKoujyo_Value1Null()
            Me(Me.tableKyuyoMeisai.Koujyo_Value1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKoujyo_Value2Null() As Boolean
            Return Me.IsNull(Me.tableKyuyoMeisai.Koujyo_Value2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKoujyo_Value2Null()
            Me(Me.tableKyuyoMeisai.Koujyo_Value2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKoujyo_Value3Null() As Boolean
            Return Me.IsNull(Me.tableKyuyoMeisai.Koujyo_Value3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKoujyo_Value3Null()
            Me(Me.tableKyuyoMeisai.Koujyo_Value3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKoujyo_Value4Null() As Boolean
            Return Me.IsNull(Me.tableKyuyoMeisai.Koujyo_Value4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKoujyo_Value4Null()
            Me(Me.tableKyuyoMeisai.Koujyo_Value4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKoujyo_Value5Null() As Boolean
            Return Me.IsNull(Me.tableKyuyoMeisai.Koujyo_Value5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKoujyo_Value5Null()
            Me(Me.tableKyuyoMeisai.Koujyo_Value5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKoujyo_Value6Null() As Boolean
            Return Me.IsNull(Me.tableKyuyoMeisai.Koujyo_Value6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKoujyo_Value6Null()
            Me(Me.tableKyuyoMeisai.Koujyo_Value6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKoujyo_Value7Null() As Boolean
            Return Me.IsNull(Me.tableKyuyoMeisai.Koujyo_Value7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKoujyo_Value7Null()
            Me(Me.tableKyuyoMeisai.Koujyo_Value7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSikyu_ValueTotalNull() As Boolean
            Return Me.IsNull(Me.tableKyuyoMeisai.Sikyu_ValueTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSikyu_ValueTotalNull()
            Me(Me.tableKyuyoMeisai.Sikyu_ValueTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKoujyo_ValueTotalNull() As Boolean
            Return Me.IsNull(Me.tableKyuyoMeisai.Koujyo_ValueTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKoujyo_ValueTotalNull()
            Me(Me.tableKyuyoMeisai.Koujyo_ValueTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSashihikiShikyugakuNull() As Boolean
            Return Me.IsNull(Me.tableKyuyoMeisai.SashihikiShikyugakuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSashihikiShikyugakuNull()
            Me(Me.tableKyuyoMeisai.SashihikiShikyugakuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSikyu_Name7Null() As Boolean
            Return Me.IsNull(Me.tableKyuyoMeisai.Sikyu_Name7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSikyu_Name7Null()
            Me(Me.tableKyuyoMeisai.Sikyu_Name7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSikyu_Name1Null() As Boolean
            Return Me.IsNull(Me.tableKyuyoMeisai.Sikyu_Name1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSikyu_Name1Null()
            Me(Me.tableKyuyoMeisai.Sikyu_Name1Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class FurikomiMasterRow
        Inherits Global.System.Data.DataRow
        
        Private tableFurikomiMaster As FurikomiMasterDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFurikomiMaster = CType(Me.Table,FurikomiMasterDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property No() As String
            Get
                Try 
                    Return CType(Me(Me.tableFurikomiMaster.NoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'FurikomiMaster' にある列 'No' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableFurikomiMaster.NoColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
