Partial Public Class ds_Kyuyo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FurikomiMasterRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BankName() As String
            Get
                Try 
                    Return CType(Me(Me.tableFurikomiMaster.BankNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'FurikomiMaster' にある列 'BankName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableFurikomiMaster.BankNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SitenName() As String
            Get
                Try 
                    Return CType(Me(Me.tableFurikomiMaster.SitenNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'FurikomiMaster' にある列 'SitenName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableFurikomiMaster.SitenNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property YokinKind() As String
            Get
                Try 
                    Return CType(Me(Me.tableFurikomiMaster.YokinKindColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'FurikomiMaster' にある列 'YokinKind' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableFurikomiMaster.YokinKindColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KouzaNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableFurikomiMaster.KouzaNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'FurikomiMaster' にある列 'KouzaNo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableFurikomiMaster.KouzaNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableFurikomiMaster.NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'FurikomiMaster' にある列 'Name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableFurikomiMaster.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FurikomiValue() As String
            Get
                Try 
                    Return CType(Me(Me.tableFurikomiMaster.FurikomiValueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'FurikomiMaster' にある列 'FurikomiValue' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableFurikomiMaster.FurikomiValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNoNull() As Boolean
            Return Me.IsNull(Me.tableFurikomiMaster.NoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNoNull()
            Me(Me.tableFurikomiMaster.NoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBankNameNull() As Boolean
            Return Me.IsNull(Me.tableFurikomiMaster.BankNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBankNameNull()
            Me(Me.tableFurikomiMaster.BankNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSitenNameNull() As Boolean
            Return Me.IsNull(Me.tableFurikomiMaster.SitenNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSitenNameNull()
            Me(Me.tableFurikomiMaster.SitenNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYokinKindNull() As Boolean
            Return Me.IsNull(Me.tableFurikomiMaster.YokinKindColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYokinKindNull()
            Me(Me.tableFurikomiMaster.YokinKindColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKouzaNoNull() As Boolean
            Return Me.IsNull(Me.tableFurikomiMaster.KouzaNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKouzaNoNull()
            Me(Me.tableFurikomiMaster.KouzaNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tableFurikomiMaster.NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNameNull()
            Me(Me.tableFurikomiMaster.NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFurikomiValueNull() As Boolean
            Return Me.IsNull(Me.tableFurikomiMaster.FurikomiValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFurikomiValueNull()
            Me(Me.tableFurikomiMaster.FurikomiValueColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class FurikomiHeaderRow
        Inherits Global.System.Data.DataRow
        
        Private tableFurikomiHeader As FurikomiHeaderDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFurikomiHeader = CType(Me.Table,FurikomiHeaderDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Month() As String
            Get
                Try 
                    Return CType(Me(Me.tableFurikomiHeader.MonthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'FurikomiHeader' にある列 'Month' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableFurikomiHeader.MonthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Date() As String
            Get
                Try 
                    Return CType(Me(Me.tableFurikomiHeader.DateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'FurikomiHeader' にある列 'Date' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableFurikomiHeader.DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompanyName() As String
            Get
                Try 
                    Return CType(Me(Me.tableFurikomiHeader.CompanyNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'FurikomiHeader' にある列 'CompanyName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableFurikomiHeader.CompanyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalValue() As String
            Get
                Try 
                    Return CType(Me(Me.tableFurikomiHeader.TotalValueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'FurikomiHeader' にある列 'TotalValue' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableFurikomiHeader.TotalValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Year() As String
            Get
                Try 
                    Return CType(Me(Me.tableFurikomiHeader.YearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'FurikomiHeader' にある列 'Year' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableFurikomiHeader.YearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Wareki() As String
            Get
                Try 
                    Return CType(Me(Me.tableFurikomiHeader.WarekiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'FurikomiHeader' にある列 'Wareki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableFurikomiHeader.WarekiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMonthNull() As Boolean
            Return Me.IsNull(Me.tableFurikomiHeader.MonthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMonthNull()
            Me(Me.tableFurikomiHeader.MonthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_DateNull() As Boolean
            Return Me.IsNull(Me.tableFurikomiHeader.DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_DateNull()
            Me(Me.tableFurikomiHeader.DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompanyNameNull() As Boolean
            Return Me.IsNull(Me.tableFurikomiHeader.CompanyNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCompanyNameNull()
            Me(Me.tableFurikomiHeader.CompanyNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalValueNull() As Boolean
            Return Me.IsNull(Me.tableFurikomiHeader.TotalValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalValueNull()
            Me(Me.tableFurikomiHeader.TotalValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYearNull() As Boolean
            Return Me.IsNull(Me.tableFurikomiHeader.YearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYearNull()
            Me(Me.tableFurikomiHeader.YearColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWarekiNull() As Boolean
            Return Me.IsNull(Me.tableFurikomiHeader.WarekiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWarekiNull()
            Me(Me.tableFurikomiHeader.WarekiColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class DaichoHeaderRow
        Inherits Global.System.Data.DataRow
        
        Private tableDaichoHeader As DaichoHeaderDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDaichoHeader = CType(Me.Table,DaichoHeaderDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompanyName() As String
            Get
                Try 
                    Return CType(Me(Me.tableDaichoHeader.CompanyNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DaichoHeader' にある列 'CompanyName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDaichoHeader.CompanyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Month() As String
            Get
                Try 
                    Return CType(Me(Me.tableDaichoHeader.MonthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DaichoHeader' にある列 'Month' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDaichoHeader.MonthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Date() As String
            Get
                Try 
                    Return CType(Me(Me.tableDaichoHeader.DateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DaichoHeader' にある列 'Date' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDaichoHeader.DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sikyu_Name2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDaichoHeader.Sikyu_Name2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DaichoHeader' にある列 'Sikyu_Name2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDaichoHeader.Sikyu_Name2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sikyu_Name3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDaichoHeader.Sikyu_Name3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DaichoHeader' にある列 'Sikyu_Name3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDaichoHeader.Sikyu_Name3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sikyu_Name4() As String
            Get
                Try 
                    Return CType(Me(Me.tableDaichoHeader.Sikyu_Name4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DaichoHeader' にある列 'Sikyu_Name4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDaichoHeader.Sikyu_Name4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sikyu_Name5() As String
            Get
                Try 
                    Return CType(Me(Me.tableDaichoHeader.Sikyu_Name5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DaichoHeader' にある列 'Sikyu_Name5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDaichoHeader.Sikyu_Name5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sikyu_Name6() As String
            Get
                Try 
                    Return CType(Me(Me.tableDaichoHeader.Sikyu_Name6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DaichoHeader' にある列 'Sikyu_Name6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDaichoHeader.Sikyu_Name6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Koujyo_Name5() As String
            Get
                Try 
                    Return CType(Me(Me.tableDaichoHeader.Koujyo_Name5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DaichoHeader' にある列 'Koujyo_Name5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDaichoHeader.Koujyo_Name5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Koujyo_Name6() As String
            Get
                Try 
                    Return CType(Me(Me.tableDaichoHeader.Koujyo_Name6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DaichoHeader' にある列 'Koujyo_Name6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDaichoHeader.Koujyo_Name6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Koujyo_Name7() As String
            Get
                Try 
                    Return CType(Me(Me.tableDaichoHeader.Koujyo_Name7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DaichoHeader' にある列 'Koujyo_Name7' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDaichoHeader.Koujyo_Name7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Total_Sikyu_Value1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDaichoHeader.Total_Sikyu_Value1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DaichoHeader' にある列 'Total_Sikyu_Value1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDaichoHeader.Total_Sikyu_Value1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Total_Sikyu_Value2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDaichoHeader.Total_Sikyu_Value2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DaichoHeader' にある列 'Total_Sikyu_Value2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDaichoHeader.Total_Sikyu_Value2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Total_Sikyu_Value3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDaichoHeader.Total_Sikyu_Value3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DaichoHeader' にある列 'Total_Sikyu_Value3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDaichoHeader.Total_Sikyu_Value3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Total_Sikyu_Value4() As String
            Get
                Try 
                    Return CType(Me(Me.tableDaichoHeader.Total_Sikyu_Value4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DaichoHeader' にある列 'Total_Sikyu_Value4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDaichoHeader.Total_Sikyu_Value4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Total_Sikyu_Value5() As String
            Get
                Try 
                    Return CType(Me(Me.tableDaichoHeader.Total_Sikyu_Value5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DaichoHeader' にある列 'Total_Sikyu_Value5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDaichoHeader.Total_Sikyu_Value5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Total_Sikyu_Value6() As String
            Get
                Try 
                    Return CType(Me(Me.tableDaichoHeader.Total_Sikyu_Value6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DaichoHeader' にある列 'Total_Sikyu_Value6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDaichoHeader.Total_Sikyu_Value6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Total_Sikyu_Value7() As String
            Get
                Try 
                    Return CType(Me(Me.tableDaichoHeader.Total_Sikyu_Value7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DaichoHeader' にある列 'Total_Sikyu_Value7' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDaichoHeader.Total_Sikyu_Value7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sum_Total_Sikyu_Value() As String
            Get
                Try 
                    Return CType(Me(Me.tableDaichoHeader.Sum_Total_Sikyu_ValueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DaichoHeader' にある列 'Sum_Total_Sikyu_Value' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDaichoHeader.Sum_Total_Sikyu_ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Total_Koujyo_Value1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDaichoHeader.Total_Koujyo_Value1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DaichoHeader' にある列 'Total_Koujyo_Value1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDaichoHeader.Total_Koujyo_Value1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Total_Koujyo_Value2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDaichoHeader.Total_Koujyo_Value2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DaichoHeader' にある列 'Total_Koujyo_Value2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDaichoHeader.Total_Koujyo_Value2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Total_Koujyo_Value3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDaichoHeader.Total_Koujyo_Value3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DaichoHeader' にある列 'Total_Koujyo_Value3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDaichoHeader.Total_Koujyo_Value3Column) = value
            End Set
        End Property
        
    End Class
    
End Class
