Partial Public Class ds_Kyuyo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ShukinTableRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYakuinKingakuNull()
            Me(Me.tableShukinTable.YakuinKingakuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRinjiNinzuNull() As Boolean
            Return Me.IsNull(Me.tableShukinTable.RinjiNinzuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRinjiNinzuNull()
            Me(Me.tableShukinTable.RinjiNinzuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRinjiKingakuNull() As Boolean
            Return Me.IsNull(Me.tableShukinTable.RinjiKingakuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRinjiKingakuNull()
            Me(Me.tableShukinTable.RinjiKingakuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShukkoNinzuNull() As Boolean
            Return Me.IsNull(Me.tableShukinTable.ShukkoNinzuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShukkoNinzuNull()
            Me(Me.tableShukinTable.ShukkoNinzuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShukkoKingakuNull() As Boolean
            Return Me.IsNull(Me.tableShukinTable.ShukkoKingakuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShukkoKingakuNull()
            Me(Me.tableShukinTable.ShukkoKingakuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsR_TotalNinzuNull() As Boolean
            Return Me.IsNull(Me.tableShukinTable.R_TotalNinzuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetR_TotalNinzuNull()
            Me(Me.tableShukinTable.R_TotalNinzuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsR_TotalKingakuNull() As Boolean
            Return Me.IsNull(Me.tableShukinTable.R_TotalKingakuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetR_TotalKingakuNull()
            Me(Me.tableShukinTable.R_TotalKingakuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHihokenNinzuNull() As Boolean
            Return Me.IsNull(Me.tableShukinTable.HihokenNinzuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHihokenNinzuNull()
            Me(Me.tableShukinTable.HihokenNinzuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHihokenKingakuNull() As Boolean
            Return Me.IsNull(Me.tableShukinTable.HihokenKingakuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHihokenKingakuNull()
            Me(Me.tableShukinTable.HihokenKingakuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYakuinhokenNinzuNull() As Boolean
            Return Me.IsNull(Me.tableShukinTable.YakuinhokenNinzuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYakuinhokenNinzuNull()
            Me(Me.tableShukinTable.YakuinhokenNinzuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYakuinhokenKingakuNull() As Boolean
            Return Me.IsNull(Me.tableShukinTable.YakuinhokenKingakuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYakuinhokenKingakuNull()
            Me(Me.tableShukinTable.YakuinhokenKingakuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsK_TotalNinzuNull() As Boolean
            Return Me.IsNull(Me.tableShukinTable.K_TotalNinzuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetK_TotalNinzuNull()
            Me(Me.tableShukinTable.K_TotalNinzuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsK_TotalKingakuNull() As Boolean
            Return Me.IsNull(Me.tableShukinTable.K_TotalKingakuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetK_TotalKingakuNull()
            Me(Me.tableShukinTable.K_TotalKingakuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKoureishaNinzuNull() As Boolean
            Return Me.IsNull(Me.tableShukinTable.KoureishaNinzuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKoureishaNinzuNull()
            Me(Me.tableShukinTable.KoureishaNinzuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKoureishaKingakuNull() As Boolean
            Return Me.IsNull(Me.tableShukinTable.KoureishaKingakuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKoureishaKingakuNull()
            Me(Me.tableShukinTable.KoureishaKingakuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSyoriNengetsuNull() As Boolean
            Return Me.IsNull(Me.tableShukinTable.SyoriNengetsuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSyoriNengetsuNull()
            Me(Me.tableShukinTable.SyoriNengetsuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKaishi_YYYYNull() As Boolean
            Return Me.IsNull(Me.tableShukinTable.Kaishi_YYYYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKaishi_YYYYNull()
            Me(Me.tableShukinTable.Kaishi_YYYYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKaishi_MMNull() As Boolean
            Return Me.IsNull(Me.tableShukinTable.Kaishi_MMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKaishi_MMNull()
            Me(Me.tableShukinTable.Kaishi_MMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEnd_YYYYNull() As Boolean
            Return Me.IsNull(Me.tableShukinTable.End_YYYYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEnd_YYYYNull()
            Me(Me.tableShukinTable.End_YYYYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEnd_MMNull() As Boolean
            Return Me.IsNull(Me.tableShukinTable.End_MMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEnd_MMNull()
            Me(Me.tableShukinTable.End_MMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWareki_1Null() As Boolean
            Return Me.IsNull(Me.tableShukinTable.Wareki_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWareki_1Null()
            Me(Me.tableShukinTable.Wareki_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWareki_2Null() As Boolean
            Return Me.IsNull(Me.tableShukinTable.Wareki_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWareki_2Null()
            Me(Me.tableShukinTable.Wareki_2Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class KinsyuTableRow
        Inherits Global.System.Data.DataRow
        
        Private tableKinsyuTable As KinsyuTableDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableKinsyuTable = CType(Me.Table,KinsyuTableDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EmployeeName() As String
            Get
                Try 
                    Return CType(Me(Me.tableKinsyuTable.EmployeeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'KinsyuTable' にある列 'EmployeeName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKinsyuTable.EmployeeNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalPayment() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKinsyuTable.TotalPaymentColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'KinsyuTable' にある列 'TotalPayment' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKinsyuTable.TotalPaymentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _10kYen() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKinsyuTable._10kYenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'KinsyuTable' にある列 '10kYen' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKinsyuTable._10kYenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _5kYen() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKinsyuTable._5kYenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'KinsyuTable' にある列 '5kYen' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKinsyuTable._5kYenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _1kYen() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKinsyuTable._1kYenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'KinsyuTable' にある列 '1kYen' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKinsyuTable._1kYenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _500Yen() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKinsyuTable._500YenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'KinsyuTable' にある列 '500Yen' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKinsyuTable._500YenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _100Yen() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKinsyuTable._100YenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'KinsyuTable' にある列 '100Yen' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKinsyuTable._100YenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _50Yen() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKinsyuTable._50YenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'KinsyuTable' にある列 '50Yen' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKinsyuTable._50YenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _10Yen() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKinsyuTable._10YenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'KinsyuTable' にある列 '10Yen' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKinsyuTable._10YenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _5Yen() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKinsyuTable._5YenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'KinsyuTable' にある列 '5Yen' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKinsyuTable._5YenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _1Yen() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKinsyuTable._1YenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'KinsyuTable' にある列 '1Yen' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKinsyuTable._1YenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _10kCnt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKinsyuTable._10kCntColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'KinsyuTable' にある列 '10kCnt' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKinsyuTable._10kCntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _5kCnt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKinsyuTable._5kCntColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'KinsyuTable' にある列 '5kCnt' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKinsyuTable._5kCntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _1kCnt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKinsyuTable._1kCntColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'KinsyuTable' にある列 '1kCnt' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKinsyuTable._1kCntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _500Cnt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKinsyuTable._500CntColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'KinsyuTable' にある列 '500Cnt' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKinsyuTable._500CntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _100Cnt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKinsyuTable._100CntColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'KinsyuTable' にある列 '100Cnt' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKinsyuTable._100CntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _50Cnt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKinsyuTable._50CntColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'KinsyuTable' にある列 '50Cnt' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKinsyuTable._50CntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _10Cnt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKinsyuTable._10CntColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'KinsyuTable' にある列 '10Cnt' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKinsyuTable._10CntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _5Cnt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKinsyuTable._5CntColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'KinsyuTable' にある列 '5Cnt' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKinsyuTable._5CntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _1Cnt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKinsyuTable._1CntColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'KinsyuTable' にある列 '1Cnt' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKinsyuTable._1CntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompanyName() As String
            Get
                Try 
                    Return CType(Me(Me.tableKinsyuTable.CompanyNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'KinsyuTable' にある列 'CompanyName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKinsyuTable.CompanyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProcDate() As String
            Get
                Try 
                    Return CType(Me(Me.tableKinsyuTable.ProcDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'KinsyuTable' にある列 'ProcDate' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKinsyuTable.ProcDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PayDate() As String
            Get
                Try 
                    Return CType(Me(Me.tableKinsyuTable.PayDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'KinsyuTable' にある列 'PayDate' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKinsyuTable.PayDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OutputDate() As String
            Get
                Try 
                    Return CType(Me(Me.tableKinsyuTable.OutputDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'KinsyuTable' にある列 'OutputDate' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKinsyuTable.OutputDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Wareki() As String
            Get
                Try 
                    Return CType(Me(Me.tableKinsyuTable.WarekiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'KinsyuTable' にある列 'Wareki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKinsyuTable.WarekiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmployeeNameNull() As Boolean
            Return Me.IsNull(Me.tableKinsyuTable.EmployeeNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmployeeNameNull()
            Me(Me.tableKinsyuTable.EmployeeNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalPaymentNull() As Boolean
            Return Me.IsNull(Me.tableKinsyuTable.TotalPaymentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalPaymentNull()
            Me(Me.tableKinsyuTable.TotalPaymentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_10kYenNull() As Boolean
            Return Me.IsNull(Me.tableKinsyuTable._10kYenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_10kYenNull()
            Me(Me.tableKinsyuTable._10kYenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_5kYenNull() As Boolean
            Return Me.IsNull(Me.tableKinsyuTable._5kYenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_5kYenNull()
            Me(Me.tableKinsyuTable._5kYenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_1kYenNull() As Boolean
            Return Me.IsNull(Me.tableKinsyuTable._1kYenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_1kYenNull()
            Me(Me.tableKinsyuTable._1kYenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_500YenNull() As Boolean
            Return Me.IsNull(Me.tableKinsyuTable._500YenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_500YenNull()
            Me(Me.tableKinsyuTable._500YenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_100YenNull() As Boolean
            Return Me.IsNull(Me.tableKinsyuTable._100YenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_100YenNull()
            Me(Me.tableKinsyuTable._100YenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_50YenNull() As Boolean
            Return Me.IsNull(Me.tableKinsyuTable._50YenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_50YenNull()
            Me(Me.tableKinsyuTable._50YenColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
