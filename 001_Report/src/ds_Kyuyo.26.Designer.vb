Option Strict Off
Option Explicit On

Partial Public Class ds_Kyuyo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DaichoHeaderRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Total_Koujyo_Value4() As String
            Get
                Try 
                    Return CType(Me(Me.tableDaichoHeader.Total_Koujyo_Value4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DaichoHeader' にある列 'Total_Koujyo_Value4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDaichoHeader.Total_Koujyo_Value4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Total_Koujyo_Value5() As String
            Get
                Try 
                    Return CType(Me(Me.tableDaichoHeader.Total_Koujyo_Value5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DaichoHeader' にある列 'Total_Koujyo_Value5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDaichoHeader.Total_Koujyo_Value5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Total_Koujyo_Value6() As String
            Get
                Try 
                    Return CType(Me(Me.tableDaichoHeader.Total_Koujyo_Value6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DaichoHeader' にある列 'Total_Koujyo_Value6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDaichoHeader.Total_Koujyo_Value6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Total_Koujyo_Value7() As String
            Get
                Try 
                    Return CType(Me(Me.tableDaichoHeader.Total_Koujyo_Value7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DaichoHeader' にある列 'Total_Koujyo_Value7' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDaichoHeader.Total_Koujyo_Value7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sum_Total_Koujyo_Value() As String
            Get
                Try 
                    Return CType(Me(Me.tableDaichoHeader.Sum_Total_Koujyo_ValueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DaichoHeader' にある列 'Sum_Total_Koujyo_Value' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDaichoHeader.Sum_Total_Koujyo_ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sum_SashihikiShikyugaku() As String
            Get
                Try 
                    Return CType(Me(Me.tableDaichoHeader.Sum_SashihikiShikyugakuColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DaichoHeader' にある列 'Sum_SashihikiShikyugaku' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableDaichoHeader.Sum_SashihikiShikyugakuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sikyu_Name7() As String
            Get
                Try 
                    Return CType(Me(Me.tableDaichoHeader.Sikyu_Name7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DaichoHeader' にある列 'Sikyu_Name7' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDaichoHeader.Sikyu_Name7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sikyu_Name1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDaichoHeader.Sikyu_Name1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DaichoHeader' にある列 'Sikyu_Name1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDaichoHeader.Sikyu_Name1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Wareki() As String
            Get
                Try 
                    Return CType(Me(Me.tableDaichoHeader.WarekiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DaichoHeader' にある列 'Wareki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDaichoHeader.WarekiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompanyNameNull() As Boolean
            Return Me.IsNull(Me.tableDaichoHeader.CompanyNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCompanyNameNull()
            Me(Me.tableDaichoHeader.CompanyNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMonthNull() As Boolean
            Return Me.IsNull(Me.tableDaichoHeader.MonthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMonthNull()
            Me(Me.tableDaichoHeader.MonthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_DateNull() As Boolean
            Return Me.IsNull(Me.tableDaichoHeader.DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_DateNull()
            Me(Me.tableDaichoHeader.DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSikyu_Name2Null() As Boolean
            Return Me.IsNull(Me.tableDaichoHeader.Sikyu_Name2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSikyu_Name2Null()
            Me(Me.tableDaichoHeader.Sikyu_Name2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSikyu_Name3Null() As Boolean
            Return Me.IsNull(Me.tableDaichoHeader.Sikyu_Name3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSikyu_Name3Null()
            Me(Me.tableDaichoHeader.Sikyu_Name3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSikyu_Name4Null() As Boolean
            Return Me.IsNull(Me.tableDaichoHeader.Sikyu_Name4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSikyu_Name4Null()
            Me(Me.tableDaichoHeader.Sikyu_Name4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSikyu_Name5Null() As Boolean
            Return Me.IsNull(Me.tableDaichoHeader.Sikyu_Name5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSikyu_Name5Null()
            Me(Me.tableDaichoHeader.Sikyu_Name5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSikyu_Name6Null() As Boolean
            Return Me.IsNull(Me.tableDaichoHeader.Sikyu_Name6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSikyu_Name6Null()
            Me(Me.tableDaichoHeader.Sikyu_Name6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKoujyo_Name5Null() As Boolean
            Return Me.IsNull(Me.tableDaichoHeader.Koujyo_Name5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKoujyo_Name5Null()
            Me(Me.tableDaichoHeader.Koujyo_Name5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKoujyo_Name6Null() As Boolean
            Return Me.IsNull(Me.tableDaichoHeader.Koujyo_Name6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKoujyo_Name6Null()
            Me(Me.tableDaichoHeader.Koujyo_Name6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKoujyo_Name7Null() As Boolean
            Return Me.IsNull(Me.tableDaichoHeader.Koujyo_Name7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKoujyo_Name7Null()
            Me(Me.tableDaichoHeader.Koujyo_Name7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotal_Sikyu_Value1Null() As Boolean
            Return Me.IsNull(Me.tableDaichoHeader.Total_Sikyu_Value1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotal_Sikyu_Value1Null()
            Me(Me.tableDaichoHeader.Total_Sikyu_Value1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotal_Sikyu_Value2Null() As Boolean
            Return Me.IsNull(Me.tableDaichoHeader.Total_Sikyu_Value2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotal_Sikyu_Value2Null()
            Me(Me.tableDaichoHeader.Total_Sikyu_Value2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotal_Sikyu_Value3Null() As Boolean
            Return Me.IsNull(Me.tableDaichoHeader.Total_Sikyu_Value3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotal_Sikyu_Value3Null()
            Me(Me.tableDaichoHeader.Total_Sikyu_Value3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotal_Sikyu_Value4Null() As Boolean
            Return Me.IsNull(Me.tableDaichoHeader.Total_Sikyu_Value4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotal_Sikyu_Value4Null()
            Me(Me.tableDaichoHeader.Total_Sikyu_Value4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotal_Sikyu_Value5Null() As Boolean
            Return Me.IsNull(Me.tableDaichoHeader.Total_Sikyu_Value5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotal_Sikyu_Value5Null()
            Me(Me.tableDaichoHeader.Total_Sikyu_Value5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotal_Sikyu_Value6Null() As Boolean
            Return Me.IsNull(Me.tableDaichoHeader.Total_Sikyu_Value6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotal_Sikyu_Value6Null()
            Me(Me.tableDaichoHeader.Total_Sikyu_Value6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotal_Sikyu_Value7Null() As Boolean
            Return Me.IsNull(Me.tableDaichoHeader.Total_Sikyu_Value7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotal_Sikyu_Value7Null()
            Me(Me.tableDaichoHeader.Total_Sikyu_Value7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSum_Total_Sikyu_ValueNull() As Boolean
            Return Me.IsNull(Me.tableDaichoHeader.Sum_Total_Sikyu_ValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSum_Total_Sikyu_ValueNull()
            Me(Me.tableDaichoHeader.Sum_Total_Sikyu_ValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotal_Koujyo_Value1Null() As Boolean
            Return Me.IsNull(Me.tableDaichoHeader.Total_Koujyo_Value1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotal_Koujyo_Value1Null()
            Me(Me.tableDaichoHeader.Total_Koujyo_Value1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotal_Koujyo_Value2Null() As Boolean
            Return Me.IsNull(Me.tableDaichoHeader.Total_Koujyo_Value2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotal_Koujyo_Value2Null()
            Me(Me.tableDaichoHeader.Total_Koujyo_Value2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotal_Koujyo_Value3Null() As Boolean
            Return Me.IsNull(Me.tableDaichoHeader.Total_Koujyo_Value3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotal_Koujyo_Value3Null()
            Me(Me.tableDaichoHeader.Total_Koujyo_Value3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotal_Koujyo_Value4Null() As Boolean
            Return Me.IsNull(Me.tableDaichoHeader.Total_Koujyo_Value4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotal_Koujyo_Value4Null()
            Me(Me.tableDaichoHeader.Total_Koujyo_Value4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotal_Koujyo_Value5Null() As Boolean
            Return Me.IsNull(Me.tableDaichoHeader.Total_Koujyo_Value5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotal_Koujyo_Value5Null()
            Me(Me.tableDaichoHeader.Total_Koujyo_Value5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotal_Koujyo_Value6Null() As Boolean
            Return Me.IsNull(Me.tableDaichoHeader.Total_Koujyo_Value6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotal_Koujyo_Value6Null()
            Me(Me.tableDaichoHeader.Total_Koujyo_Value6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotal_Koujyo_Value7Null() As Boolean
            Return Me.IsNull(Me.tableDaichoHeader.Total_Koujyo_Value7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotal_Koujyo_Value7Null()
            Me(Me.tableDaichoHeader.Total_Koujyo_Value7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSum_Total_Koujyo_ValueNull() As Boolean
            Return Me.IsNull(Me.tableDaichoHeader.Sum_Total_Koujyo_ValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSum_Total_Koujyo_ValueNull()
            Me(Me.tableDaichoHeader.Sum_Total_Koujyo_ValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSum_SashihikiShikyugakuNull() As Boolean
            Return Me.IsNull(Me.tableDaichoHeader.Sum_SashihikiShikyugakuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSum_SashihikiShikyugakuNull()
            Me(Me.tableDaichoHeader.Sum_SashihikiShikyugakuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSikyu_Name7Null() As Boolean
            Return Me.IsNull(Me.tableDaichoHeader.Sikyu_Name7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSikyu_Name7Null()
            Me(Me.tableDaichoHeader.Sikyu_Name7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSikyu_Name1Null() As Boolean
            Return Me.IsNull(Me.tableDaichoHeader.Sikyu_Name1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSikyu_Name1Null()
            Me(Me.tableDaichoHeader.Sikyu_Name1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWarekiNull() As Boolean
            Return Me.IsNull(Me.tableDaichoHeader.WarekiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWarekiNull()
            Me(Me.tableDaichoHeader.WarekiColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class DaichoMaster1Row
        Inherits Global.System.Data.DataRow
        
        Private tableDaichoMaster1 As DaichoMaster1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDaichoMaster1 = CType(Me.Table,DaichoMaster1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ColumnNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableDaichoMaster1.ColumnNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DaichoMaster1' にある列 'ColumnNo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDaichoMaster1.ColumnNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sikyu_Value1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDaichoMaster1.Sikyu_Value1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DaichoMaster1' にある列 'Sikyu_Value1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDaichoMaster1.Sikyu_Value1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sikyu_Value2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDaichoMaster1.Sikyu_Value2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DaichoMaster1' にある列 'Sikyu_Value2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDaichoMaster1.Sikyu_Value2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sikyu_Value3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDaichoMaster1.Sikyu_Value3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DaichoMaster1' にある列 'Sikyu_Value3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDaichoMaster1.Sikyu_Value3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sikyu_Value4() As String
            Get
                Try 
                    Return CType(Me(Me.tableDaichoMaster1.Sikyu_Value4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DaichoMaster1' にある列 'Sikyu_Value4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDaichoMaster1.Sikyu_Value4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sikyu_Value5() As String
            Get
                Try 
                    Return CType(Me(Me.tableDaichoMaster1.Sikyu_Value5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DaichoMaster1' にある列 'Sikyu_Value5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDaichoMaster1.Sikyu_Value5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sikyu_Value6() As String
            Get
                Try 
                    Return CType(Me(Me.tableDaichoMaster1.Sikyu_Value6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DaichoMaster1' にある列 'Sikyu_Value6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDaichoMaster1.Sikyu_Value6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sikyu_Value7() As String
            Get
                Try 
                    Return CType(Me(Me.tableDaichoMaster1.Sikyu_Value7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DaichoMaster1' にある列 'Sikyu_Value7' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDaichoMaster1.Sikyu_Value7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Total_Sikyu_Value() As String
            Get
                Try 
                    Return CType(Me(Me.tableDaichoMaster1.Total_Sikyu_ValueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DaichoMaster1' にある列 'Total_Sikyu_Value' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDaichoMaster1.Total_Sikyu_ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Koujyo_Value1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDaichoMaster1.Koujyo_Value1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DaichoMaster1' にある列 'Koujyo_Value1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDaichoMaster1.Koujyo_Value1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Koujyo_Value2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDaichoMaster1.Koujyo_Value2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DaichoMaster1' にある列 'Koujyo_Value2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDaichoMaster1.Koujyo_Value2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Koujyo_Value3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDaichoMaster1.Koujyo_Value3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DaichoMaster1' にある列 'Koujyo_Value3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDaichoMaster1.Koujyo_Value3Column) = value
            End Set
        End Property
        
    End Class
    
End Class
