Option Strict Off
Option Explicit On

Partial Public Class ds_Kyuyo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class GentyoushuboRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSeinenGappiNull() As Boolean
            Return Me.IsNull(Me.tableGentyoushubo.SeinenGappiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSeinenGappiNull()
            Me(Me.tableGentyoushubo.SeinenGappiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaishokuNull() As Boolean
            Return Me.IsNull(Me.tableGentyoushubo.TaishokuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaishokuNull()
            Me(Me.tableGentyoushubo.TaishokuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isaddress1Null() As Boolean
            Return Me.IsNull(Me.tableGentyoushubo.address1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setaddress1Null()
            Me(Me.tableGentyoushubo.address1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isaddress2Null() As Boolean
            Return Me.IsNull(Me.tableGentyoushubo.address2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setaddress2Null()
            Me(Me.tableGentyoushubo.address2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKihonkyuNull() As Boolean
            Return Me.IsNull(Me.tableGentyoushubo.KihonkyuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKihonkyuNull()
            Me(Me.tableGentyoushubo.KihonkyuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShikyu1_NMNull() As Boolean
            Return Me.IsNull(Me.tableGentyoushubo.Shikyu1_NMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShikyu1_NMNull()
            Me(Me.tableGentyoushubo.Shikyu1_NMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShikyu1Null() As Boolean
            Return Me.IsNull(Me.tableGentyoushubo.Shikyu1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShikyu1Null()
            Me(Me.tableGentyoushubo.Shikyu1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShikyu2_NMNull() As Boolean
            Return Me.IsNull(Me.tableGentyoushubo.Shikyu2_NMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShikyu2_NMNull()
            Me(Me.tableGentyoushubo.Shikyu2_NMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShikyu2Null() As Boolean
            Return Me.IsNull(Me.tableGentyoushubo.Shikyu2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShikyu2Null()
            Me(Me.tableGentyoushubo.Shikyu2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShikyu3_NMNull() As Boolean
            Return Me.IsNull(Me.tableGentyoushubo.Shikyu3_NMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShikyu3_NMNull()
            Me(Me.tableGentyoushubo.Shikyu3_NMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShikyu3Null() As Boolean
            Return Me.IsNull(Me.tableGentyoushubo.Shikyu3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShikyu3Null()
            Me(Me.tableGentyoushubo.Shikyu3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShikyu4_NMNull() As Boolean
            Return Me.IsNull(Me.tableGentyoushubo.Shikyu4_NMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShikyu4_NMNull()
            Me(Me.tableGentyoushubo.Shikyu4_NMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShikyu4Null() As Boolean
            Return Me.IsNull(Me.tableGentyoushubo.Shikyu4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShikyu4Null()
            Me(Me.tableGentyoushubo.Shikyu4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShikyu5_NMNull() As Boolean
            Return Me.IsNull(Me.tableGentyoushubo.Shikyu5_NMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShikyu5_NMNull()
            Me(Me.tableGentyoushubo.Shikyu5_NMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShikyu5Null() As Boolean
            Return Me.IsNull(Me.tableGentyoushubo.Shikyu5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShikyu5Null()
            Me(Me.tableGentyoushubo.Shikyu5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTuukinNull() As Boolean
            Return Me.IsNull(Me.tableGentyoushubo.TuukinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTuukinNull()
            Me(Me.tableGentyoushubo.TuukinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IskazeitaishouNull() As Boolean
            Return Me.IsNull(Me.tableGentyoushubo.kazeitaishouColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetkazeitaishouNull()
            Me(Me.tableGentyoushubo.kazeitaishouColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShikyugakukeiNull() As Boolean
            Return Me.IsNull(Me.tableGentyoushubo.ShikyugakukeiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShikyugakukeiNull()
            Me(Me.tableGentyoushubo.ShikyugakukeiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKenkouhokenNull() As Boolean
            Return Me.IsNull(Me.tableGentyoushubo.KenkouhokenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKenkouhokenNull()
            Me(Me.tableGentyoushubo.KenkouhokenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKouseinenkinNull() As Boolean
            Return Me.IsNull(Me.tableGentyoushubo.KouseinenkinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKouseinenkinNull()
            Me(Me.tableGentyoushubo.KouseinenkinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKoyouhokenNull() As Boolean
            Return Me.IsNull(Me.tableGentyoushubo.KoyouhokenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKoyouhokenNull()
            Me(Me.tableGentyoushubo.KoyouhokenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShakaihokenKeiNull() As Boolean
            Return Me.IsNull(Me.tableGentyoushubo.ShakaihokenKeiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShakaihokenKeiNull()
            Me(Me.tableGentyoushubo.ShakaihokenKeiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSyotokuzeiNull() As Boolean
            Return Me.IsNull(Me.tableGentyoushubo.SyotokuzeiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSyotokuzeiNull()
            Me(Me.tableGentyoushubo.SyotokuzeiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJyuminzeiNull() As Boolean
            Return Me.IsNull(Me.tableGentyoushubo.JyuminzeiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJyuminzeiNull()
            Me(Me.tableGentyoushubo.JyuminzeiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKoujo1_NMNull() As Boolean
            Return Me.IsNull(Me.tableGentyoushubo.Koujo1_NMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKoujo1_NMNull()
            Me(Me.tableGentyoushubo.Koujo1_NMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKoujo1Null() As Boolean
            Return Me.IsNull(Me.tableGentyoushubo.Koujo1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKoujo1Null()
            Me(Me.tableGentyoushubo.Koujo1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKoujo2_NMNull() As Boolean
            Return Me.IsNull(Me.tableGentyoushubo.Koujo2_NMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKoujo2_NMNull()
            Me(Me.tableGentyoushubo.Koujo2_NMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKoujo2Null() As Boolean
            Return Me.IsNull(Me.tableGentyoushubo.Koujo2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKoujo2Null()
            Me(Me.tableGentyoushubo.Koujo2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKoujo3_NMNull() As Boolean
            Return Me.IsNull(Me.tableGentyoushubo.Koujo3_NMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKoujo3_NMNull()
            Me(Me.tableGentyoushubo.Koujo3_NMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKoujo3Null() As Boolean
            Return Me.IsNull(Me.tableGentyoushubo.Koujo3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKoujo3Null()
            Me(Me.tableGentyoushubo.Koujo3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKoujoKeiNull() As Boolean
            Return Me.IsNull(Me.tableGentyoushubo.KoujoKeiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKoujoKeiNull()
            Me(Me.tableGentyoushubo.KoujoKeiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSashihikiNull() As Boolean
            Return Me.IsNull(Me.tableGentyoushubo.SashihikiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSashihikiNull()
            Me(Me.tableGentyoushubo.SashihikiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShiharaibiNull() As Boolean
            Return Me.IsNull(Me.tableGentyoushubo.ShiharaibiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShiharaibiNull()
            Me(Me.tableGentyoushubo.ShiharaibiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGyoCountNull() As Boolean
            Return Me.IsNull(Me.tableGentyoushubo.GyoCountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGyoCountNull()
            Me(Me.tableGentyoushubo.GyoCountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShubetsuNull() As Boolean
            Return Me.IsNull(Me.tableGentyoushubo.ShubetsuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShubetsuNull()
            Me(Me.tableGentyoushubo.ShubetsuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSyoriNendoNull() As Boolean
            Return Me.IsNull(Me.tableGentyoushubo.SyoriNendoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSyoriNendoNull()
            Me(Me.tableGentyoushubo.SyoriNendoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHanteiFlgNull() As Boolean
            Return Me.IsNull(Me.tableGentyoushubo.HanteiFlgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHanteiFlgNull()
            Me(Me.tableGentyoushubo.HanteiFlgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSonota_ShikyuNull() As Boolean
            Return Me.IsNull(Me.tableGentyoushubo.Sonota_ShikyuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSonota_ShikyuNull()
            Me(Me.tableGentyoushubo.Sonota_ShikyuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSonota_KoujoNull() As Boolean
            Return Me.IsNull(Me.tableGentyoushubo.Sonota_KoujoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSonota_KoujoNull()
            Me(Me.tableGentyoushubo.Sonota_KoujoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class SanteiKisoTableRow
        Inherits Global.System.Data.DataRow
        
        Private tableSanteiKisoTable As SanteiKisoTableDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSanteiKisoTable = CType(Me.Table,SanteiKisoTableDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompanyName() As String
            Get
                Try 
                    Return CType(Me(Me.tableSanteiKisoTable.CompanyNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'SanteiKisoTable' にある列 'CompanyName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableSanteiKisoTable.CompanyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProcYear() As String
            Get
                Try 
                    Return CType(Me(Me.tableSanteiKisoTable.ProcYearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'SanteiKisoTable' にある列 'ProcYear' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableSanteiKisoTable.ProcYearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EmployeeName() As String
            Get
                Try 
                    Return CType(Me(Me.tableSanteiKisoTable.EmployeeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'SanteiKisoTable' にある列 'EmployeeName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableSanteiKisoTable.EmployeeNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Birthday() As String
            Get
                Try 
                    Return CType(Me(Me.tableSanteiKisoTable.BirthdayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'SanteiKisoTable' にある列 'Birthday' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableSanteiKisoTable.BirthdayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Housyu_Kenko() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSanteiKisoTable.Housyu_KenkoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'SanteiKisoTable' にある列 'Housyu_Kenko' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableSanteiKisoTable.Housyu_KenkoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Housyu_Kousei() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSanteiKisoTable.Housyu_KouseiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'SanteiKisoTable' にある列 'Housyu_Kousei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableSanteiKisoTable.Housyu_KouseiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Taisyou_Month1() As String
            Get
                Try 
                    Return CType(Me(Me.tableSanteiKisoTable.Taisyou_Month1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'SanteiKisoTable' にある列 'Taisyou_Month1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableSanteiKisoTable.Taisyou_Month1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Taisyou_Month2() As String
            Get
                Try 
                    Return CType(Me(Me.tableSanteiKisoTable.Taisyou_Month2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'SanteiKisoTable' にある列 'Taisyou_Month2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableSanteiKisoTable.Taisyou_Month2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Taisyou_Month3() As String
            Get
                Try 
                    Return CType(Me(Me.tableSanteiKisoTable.Taisyou_Month3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'SanteiKisoTable' にある列 'Taisyou_Month3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableSanteiKisoTable.Taisyou_Month3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kiso_Day1() As String
            Get
                Try 
                    Return CType(Me(Me.tableSanteiKisoTable.Kiso_Day1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'SanteiKisoTable' にある列 'Kiso_Day1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableSanteiKisoTable.Kiso_Day1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kiso_Day2() As String
            Get
                Try 
                    Return CType(Me(Me.tableSanteiKisoTable.Kiso_Day2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'SanteiKisoTable' にある列 'Kiso_Day2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableSanteiKisoTable.Kiso_Day2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kiso_Day3() As String
            Get
                Try 
                    Return CType(Me(Me.tableSanteiKisoTable.Kiso_Day3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'SanteiKisoTable' にある列 'Kiso_Day3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableSanteiKisoTable.Kiso_Day3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Total_Payment1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSanteiKisoTable.Total_Payment1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'SanteiKisoTable' にある列 'Total_Payment1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableSanteiKisoTable.Total_Payment1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Total_Payment2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSanteiKisoTable.Total_Payment2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'SanteiKisoTable' にある列 'Total_Payment2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableSanteiKisoTable.Total_Payment2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Total_Payment3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSanteiKisoTable.Total_Payment3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'SanteiKisoTable' にある列 'Total_Payment3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableSanteiKisoTable.Total_Payment3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Summary() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSanteiKisoTable.SummaryColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'SanteiKisoTable' にある列 'Summary' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableSanteiKisoTable.SummaryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Average() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSanteiKisoTable.AverageColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'SanteiKisoTable' にある列 'Average' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableSanteiKisoTable.AverageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Getugaku_Kenko() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSanteiKisoTable.Getugaku_KenkoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'SanteiKisoTable' にある列 'Getugaku_Kenko' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableSanteiKisoTable.Getugaku_KenkoColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
