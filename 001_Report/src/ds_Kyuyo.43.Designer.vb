Partial Public Class ds_Kyuyo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SanteiKisoTableRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Getugaku_Kousei() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSanteiKisoTable.Getugaku_KouseiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'SanteiKisoTable' にある列 'Getugaku_Kousei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableSanteiKisoTable.Getugaku_KouseiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tekiyou_Date() As String
            Get
                Try 
                    Return CType(Me(Me.tableSanteiKisoTable.Tekiyou_DateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'SanteiKisoTable' にある列 'Tekiyou_Date' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableSanteiKisoTable.Tekiyou_DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Machine_Date() As String
            Get
                Try 
                    Return CType(Me(Me.tableSanteiKisoTable.Machine_DateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'SanteiKisoTable' にある列 'Machine_Date' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableSanteiKisoTable.Machine_DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Wareki() As String
            Get
                Try 
                    Return CType(Me(Me.tableSanteiKisoTable.WarekiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'SanteiKisoTable' にある列 'Wareki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableSanteiKisoTable.WarekiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompanyNameNull() As Boolean
            Return Me.IsNull(Me.tableSanteiKisoTable.CompanyNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCompanyNameNull()
            Me(Me.tableSanteiKisoTable.CompanyNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProcYearNull() As Boolean
            Return Me.IsNull(Me.tableSanteiKisoTable.ProcYearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProcYearNull()
            Me(Me.tableSanteiKisoTable.ProcYearColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmployeeNameNull() As Boolean
            Return Me.IsNull(Me.tableSanteiKisoTable.EmployeeNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmployeeNameNull()
            Me(Me.tableSanteiKisoTable.EmployeeNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBirthdayNull() As Boolean
            Return Me.IsNull(Me.tableSanteiKisoTable.BirthdayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBirthdayNull()
            Me(Me.tableSanteiKisoTable.BirthdayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHousyu_KenkoNull() As Boolean
            Return Me.IsNull(Me.tableSanteiKisoTable.Housyu_KenkoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHousyu_KenkoNull()
            Me(Me.tableSanteiKisoTable.Housyu_KenkoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHousyu_KouseiNull() As Boolean
            Return Me.IsNull(Me.tableSanteiKisoTable.Housyu_KouseiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHousyu_KouseiNull()
            Me(Me.tableSanteiKisoTable.Housyu_KouseiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaisyou_Month1Null() As Boolean
            Return Me.IsNull(Me.tableSanteiKisoTable.Taisyou_Month1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaisyou_Month1Null()
            Me(Me.tableSanteiKisoTable.Taisyou_Month1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaisyou_Month2Null() As Boolean
            Return Me.IsNull(Me.tableSanteiKisoTable.Taisyou_Month2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaisyou_Month2Null()
            Me(Me.tableSanteiKisoTable.Taisyou_Month2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaisyou_Month3Null() As Boolean
            Return Me.IsNull(Me.tableSanteiKisoTable.Taisyou_Month3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaisyou_Month3Null()
            Me(Me.tableSanteiKisoTable.Taisyou_Month3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKiso_Day1Null() As Boolean
            Return Me.IsNull(Me.tableSanteiKisoTable.Kiso_Day1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKiso_Day1Null()
            Me(Me.tableSanteiKisoTable.Kiso_Day1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKiso_Day2Null() As Boolean
            Return Me.IsNull(Me.tableSanteiKisoTable.Kiso_Day2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKiso_Day2Null()
            Me(Me.tableSanteiKisoTable.Kiso_Day2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKiso_Day3Null() As Boolean
            Return Me.IsNull(Me.tableSanteiKisoTable.Kiso_Day3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKiso_Day3Null()
            Me(Me.tableSanteiKisoTable.Kiso_Day3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotal_Payment1Null() As Boolean
            Return Me.IsNull(Me.tableSanteiKisoTable.Total_Payment1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotal_Payment1Null()
            Me(Me.tableSanteiKisoTable.Total_Payment1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotal_Payment2Null() As Boolean
            Return Me.IsNull(Me.tableSanteiKisoTable.Total_Payment2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotal_Payment2Null()
            Me(Me.tableSanteiKisoTable.Total_Payment2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotal_Payment3Null() As Boolean
            Return Me.IsNull(Me.tableSanteiKisoTable.Total_Payment3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotal_Payment3Null()
            Me(Me.tableSanteiKisoTable.Total_Payment3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSummaryNull() As Boolean
            Return Me.IsNull(Me.tableSanteiKisoTable.SummaryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSummaryNull()
            Me(Me.tableSanteiKisoTable.SummaryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAverageNull() As Boolean
            Return Me.IsNull(Me.tableSanteiKisoTable.AverageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAverageNull()
            Me(Me.tableSanteiKisoTable.AverageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGetugaku_KenkoNull() As Boolean
            Return Me.IsNull(Me.tableSanteiKisoTable.Getugaku_KenkoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGetugaku_KenkoNull()
            Me(Me.tableSanteiKisoTable.Getugaku_KenkoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGetugaku_KouseiNull() As Boolean
            Return Me.IsNull(Me.tableSanteiKisoTable.Getugaku_KouseiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGetugaku_KouseiNull()
            Me(Me.tableSanteiKisoTable.Getugaku_KouseiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTekiyou_DateNull() As Boolean
            Return Me.IsNull(Me.tableSanteiKisoTable.Tekiyou_DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTekiyou_DateNull()
            Me(Me.tableSanteiKisoTable.Tekiyou_DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMachine_DateNull() As Boolean
            Return Me.IsNull(Me.tableSanteiKisoTable.Machine_DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMachine_DateNull()
            Me(Me.tableSanteiKisoTable.Machine_DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWarekiNull() As Boolean
            Return Me.IsNull(Me.tableSanteiKisoTable.WarekiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWarekiNull()
            Me(Me.tableSanteiKisoTable.WarekiColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class _GenTyoushuboRow
        Inherits Global.System.Data.DataRow
        
        Private _tableGenTyoushubo As _GenTyoushuboDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._tableGenTyoushubo = CType(Me.Table,_GenTyoushuboDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Shimei() As String
            Get
                Try 
                    Return CType(Me(Me._tableGenTyoushubo.ShimeiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'GenTyoushubo' にある列 'Shimei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me._tableGenTyoushubo.ShimeiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kojinaddress() As String
            Get
                Try 
                    Return CType(Me(Me._tableGenTyoushubo.KojinaddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'GenTyoushubo' にある列 'Kojinaddress' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me._tableGenTyoushubo.KojinaddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ShainCD() As String
            Get
                Try 
                    Return CType(Me(Me._tableGenTyoushubo.ShainCDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'GenTyoushubo' にある列 'ShainCD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me._tableGenTyoushubo.ShainCDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Furigana() As String
            Get
                Try 
                    Return CType(Me(Me._tableGenTyoushubo.FuriganaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'GenTyoushubo' にある列 'Furigana' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me._tableGenTyoushubo.FuriganaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Shubetsu() As String
            Get
                Try 
                    Return CType(Me(Me._tableGenTyoushubo.ShubetsuColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'GenTyoushubo' にある列 'Shubetsu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me._tableGenTyoushubo.ShubetsuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Shikyugaku() As Long
            Get
                Try 
                    Return CType(Me(Me._tableGenTyoushubo.ShikyugakuColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'GenTyoushubo' にある列 'Shikyugaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me._tableGenTyoushubo.ShikyugakuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Gensentyoushuu() As Long
            Get
                Try 
                    Return CType(Me(Me._tableGenTyoushubo.GensentyoushuuColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'GenTyoushubo' にある列 'Gensentyoushuu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me._tableGenTyoushubo.GensentyoushuuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ShakaihokenKei() As Long
            Get
                Try 
                    Return CType(Me(Me._tableGenTyoushubo.ShakaihokenKeiColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'GenTyoushubo' にある列 'ShakaihokenKei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me._tableGenTyoushubo.ShakaihokenKeiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Haigu_ari() As String
            Get
                Try 
                    Return CType(Me(Me._tableGenTyoushubo.Haigu_ariColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'GenTyoushubo' にある列 'Haigu_ari' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me._tableGenTyoushubo.Haigu_ariColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Haigu_Nasi() As String
            Get
                Try 
                    Return CType(Me(Me._tableGenTyoushubo.Haigu_NasiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'GenTyoushubo' にある列 'Haigu_Nasi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me._tableGenTyoushubo.Haigu_NasiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Taishoku() As String
            Get
                Try 
                    Return CType(Me(Me._tableGenTyoushubo.TaishokuColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'GenTyoushubo' にある列 'Taishoku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me._tableGenTyoushubo.TaishokuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tai_YY() As Short
            Get
                Try 
                    Return CType(Me(Me._tableGenTyoushubo.Tai_YYColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'GenTyoushubo' にある列 'Tai_YY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me._tableGenTyoushubo.Tai_YYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tai_MM() As Short
            Get
                Try 
                    Return CType(Me(Me._tableGenTyoushubo.Tai_MMColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'GenTyoushubo' にある列 'Tai_MM' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me._tableGenTyoushubo.Tai_MMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tai_DD() As Short
            Get
                Try 
                    Return CType(Me(Me._tableGenTyoushubo.Tai_DDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'GenTyoushubo' にある列 'Tai_DD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me._tableGenTyoushubo.Tai_DDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Meiji() As String
            Get
                Try 
                    Return CType(Me(Me._tableGenTyoushubo.MeijiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'GenTyoushubo' にある列 'Meiji' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me._tableGenTyoushubo.MeijiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Taishou() As String
            Get
                Try 
                    Return CType(Me(Me._tableGenTyoushubo.TaishouColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'GenTyoushubo' にある列 'Taishou' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me._tableGenTyoushubo.TaishouColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Syouwa() As String
            Get
                Try 
                    Return CType(Me(Me._tableGenTyoushubo.SyouwaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'GenTyoushubo' にある列 'Syouwa' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me._tableGenTyoushubo.SyouwaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Heisei() As String
            Get
                Try 
                    Return CType(Me(Me._tableGenTyoushubo.HeiseiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'GenTyoushubo' にある列 'Heisei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me._tableGenTyoushubo.HeiseiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Birth_YY() As Short
            Get
                Try 
                    Return CType(Me(Me._tableGenTyoushubo.Birth_YYColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'GenTyoushubo' にある列 'Birth_YY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me._tableGenTyoushubo.Birth_YYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Birth_MM() As Short
            Get
                Try 
                    Return CType(Me(Me._tableGenTyoushubo.Birth_MMColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'GenTyoushubo' にある列 'Birth_MM' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me._tableGenTyoushubo.Birth_MMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Birth_DD() As Short
            Get
                Try 
                    Return CType(Me(Me._tableGenTyoushubo.Birth_DDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'GenTyoushubo' にある列 'Birth_DD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me._tableGenTyoushubo.Birth_DDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KaishaNM() As String
            Get
                Try 
                    Return CType(Me(Me._tableGenTyoushubo.KaishaNMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'GenTyoushubo' にある列 'KaishaNM' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me._tableGenTyoushubo.KaishaNMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kaisha_address() As String
            Get
                Try 
                    Return CType(Me(Me._tableGenTyoushubo.Kaisha_addressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'GenTyoushubo' にある列 'Kaisha_address' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me._tableGenTyoushubo.Kaisha_addressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KaishaTel() As String
            Get
                Try 
                    Return CType(Me(Me._tableGenTyoushubo.KaishaTelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'GenTyoushubo' にある列 'KaishaTel' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me._tableGenTyoushubo.KaishaTelColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
