Option Strict Off
Option Explicit On

Partial Public Class ds_Kyuyo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class _GenTyoushuboRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kojinaddress2() As String
            Get
                Try 
                    Return CType(Me(Me._tableGenTyoushubo.Kojinaddress2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'GenTyoushubo' にある列 'Kojinaddress2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me._tableGenTyoushubo.Kojinaddress2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShimeiNull() As Boolean
            Return Me.IsNull(Me._tableGenTyoushubo.ShimeiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShimeiNull()
            Me(Me._tableGenTyoushubo.ShimeiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKojinaddressNull() As Boolean
            Return Me.IsNull(Me._tableGenTyoushubo.KojinaddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKojinaddressNull()
            Me(Me._tableGenTyoushubo.KojinaddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShainCDNull() As Boolean
            Return Me.IsNull(Me._tableGenTyoushubo.ShainCDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShainCDNull()
            Me(Me._tableGenTyoushubo.ShainCDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFuriganaNull() As Boolean
            Return Me.IsNull(Me._tableGenTyoushubo.FuriganaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFuriganaNull()
            Me(Me._tableGenTyoushubo.FuriganaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShubetsuNull() As Boolean
            Return Me.IsNull(Me._tableGenTyoushubo.ShubetsuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShubetsuNull()
            Me(Me._tableGenTyoushubo.ShubetsuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShikyugakuNull() As Boolean
            Return Me.IsNull(Me._tableGenTyoushubo.ShikyugakuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShikyugakuNull()
            Me(Me._tableGenTyoushubo.ShikyugakuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGensentyoushuuNull() As Boolean
            Return Me.IsNull(Me._tableGenTyoushubo.GensentyoushuuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGensentyoushuuNull()
            Me(Me._tableGenTyoushubo.GensentyoushuuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShakaihokenKeiNull() As Boolean
            Return Me.IsNull(Me._tableGenTyoushubo.ShakaihokenKeiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShakaihokenKeiNull()
            Me(Me._tableGenTyoushubo.ShakaihokenKeiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHaigu_ariNull() As Boolean
            Return Me.IsNull(Me._tableGenTyoushubo.Haigu_ariColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHaigu_ariNull()
            Me(Me._tableGenTyoushubo.Haigu_ariColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHaigu_NasiNull() As Boolean
            Return Me.IsNull(Me._tableGenTyoushubo.Haigu_NasiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHaigu_NasiNull()
            Me(Me._tableGenTyoushubo.Haigu_NasiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaishokuNull() As Boolean
            Return Me.IsNull(Me._tableGenTyoushubo.TaishokuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaishokuNull()
            Me(Me._tableGenTyoushubo.TaishokuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTai_YYNull() As Boolean
            Return Me.IsNull(Me._tableGenTyoushubo.Tai_YYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTai_YYNull()
            Me(Me._tableGenTyoushubo.Tai_YYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTai_MMNull() As Boolean
            Return Me.IsNull(Me._tableGenTyoushubo.Tai_MMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTai_MMNull()
            Me(Me._tableGenTyoushubo.Tai_MMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTai_DDNull() As Boolean
            Return Me.IsNull(Me._tableGenTyoushubo.Tai_DDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTai_DDNull()
            Me(Me._tableGenTyoushubo.Tai_DDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMeijiNull() As Boolean
            Return Me.IsNull(Me._tableGenTyoushubo.MeijiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMeijiNull()
            Me(Me._tableGenTyoushubo.MeijiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaishouNull() As Boolean
            Return Me.IsNull(Me._tableGenTyoushubo.TaishouColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaishouNull()
            Me(Me._tableGenTyoushubo.TaishouColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSyouwaNull() As Boolean
            Return Me.IsNull(Me._tableGenTyoushubo.SyouwaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSyouwaNull()
            Me(Me._tableGenTyoushubo.SyouwaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHeiseiNull() As Boolean
            Return Me.IsNull(Me._tableGenTyoushubo.HeiseiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHeiseiNull()
            Me(Me._tableGenTyoushubo.HeiseiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBirth_YYNull() As Boolean
            Return Me.IsNull(Me._tableGenTyoushubo.Birth_YYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBirth_YYNull()
            Me(Me._tableGenTyoushubo.Birth_YYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBirth_MMNull() As Boolean
            Return Me.IsNull(Me._tableGenTyoushubo.Birth_MMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBirth_MMNull()
            Me(Me._tableGenTyoushubo.Birth_MMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBirth_DDNull() As Boolean
            Return Me.IsNull(Me._tableGenTyoushubo.Birth_DDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBirth_DDNull()
            Me(Me._tableGenTyoushubo.Birth_DDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKaishaNMNull() As Boolean
            Return Me.IsNull(Me._tableGenTyoushubo.KaishaNMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKaishaNMNull()
            Me(Me._tableGenTyoushubo.KaishaNMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKaisha_addressNull() As Boolean
            Return Me.IsNull(Me._tableGenTyoushubo.Kaisha_addressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKaisha_addressNull()
            Me(Me._tableGenTyoushubo.Kaisha_addressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKaishaTelNull() As Boolean
            Return Me.IsNull(Me._tableGenTyoushubo.KaishaTelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKaishaTelNull()
            Me(Me._tableGenTyoushubo.KaishaTelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKojinaddress2Null() As Boolean
            Return Me.IsNull(Me._tableGenTyoushubo.Kojinaddress2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKojinaddress2Null()
            Me(Me._tableGenTyoushubo.Kojinaddress2Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class GenTyoushuHyo_2Row
        Inherits Global.System.Data.DataRow
        
        Private tableGenTyoushuHyo_2 As GenTyoushuHyo_2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGenTyoushuHyo_2 = CType(Me.Table,GenTyoushuHyo_2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Shimei() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenTyoushuHyo_2.ShimeiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'GenTyoushuHyo_2' にある列 'Shimei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGenTyoushuHyo_2.ShimeiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kojinaddress() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenTyoushuHyo_2.KojinaddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'GenTyoushuHyo_2' にある列 'Kojinaddress' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGenTyoushuHyo_2.KojinaddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ShainCD() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenTyoushuHyo_2.ShainCDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'GenTyoushuHyo_2' にある列 'ShainCD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGenTyoushuHyo_2.ShainCDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Furigana() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenTyoushuHyo_2.FuriganaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'GenTyoushuHyo_2' にある列 'Furigana' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGenTyoushuHyo_2.FuriganaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Shubetsu() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenTyoushuHyo_2.ShubetsuColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'GenTyoushuHyo_2' にある列 'Shubetsu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGenTyoushuHyo_2.ShubetsuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Shikyugaku() As Long
            Get
                Try 
                    Return CType(Me(Me.tableGenTyoushuHyo_2.ShikyugakuColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'GenTyoushuHyo_2' にある列 'Shikyugaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGenTyoushuHyo_2.ShikyugakuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Gensentyoushuu() As Long
            Get
                Try 
                    Return CType(Me(Me.tableGenTyoushuHyo_2.GensentyoushuuColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'GenTyoushuHyo_2' にある列 'Gensentyoushuu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGenTyoushuHyo_2.GensentyoushuuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ShakaihokenKei() As Long
            Get
                Try 
                    Return CType(Me(Me.tableGenTyoushuHyo_2.ShakaihokenKeiColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'GenTyoushuHyo_2' にある列 'ShakaihokenKei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGenTyoushuHyo_2.ShakaihokenKeiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Haigu_ari() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenTyoushuHyo_2.Haigu_ariColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'GenTyoushuHyo_2' にある列 'Haigu_ari' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGenTyoushuHyo_2.Haigu_ariColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Haigu_Nasi() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenTyoushuHyo_2.Haigu_NasiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'GenTyoushuHyo_2' にある列 'Haigu_Nasi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGenTyoushuHyo_2.Haigu_NasiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Taishoku() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenTyoushuHyo_2.TaishokuColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'GenTyoushuHyo_2' にある列 'Taishoku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGenTyoushuHyo_2.TaishokuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tai_YY() As Short
            Get
                Try 
                    Return CType(Me(Me.tableGenTyoushuHyo_2.Tai_YYColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'GenTyoushuHyo_2' にある列 'Tai_YY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGenTyoushuHyo_2.Tai_YYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tai_MM() As Short
            Get
                Try 
                    Return CType(Me(Me.tableGenTyoushuHyo_2.Tai_MMColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'GenTyoushuHyo_2' にある列 'Tai_MM' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGenTyoushuHyo_2.Tai_MMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tai_DD() As Short
            Get
                Try 
                    Return CType(Me(Me.tableGenTyoushuHyo_2.Tai_DDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'GenTyoushuHyo_2' にある列 'Tai_DD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGenTyoushuHyo_2.Tai_DDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Meiji() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenTyoushuHyo_2.MeijiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'GenTyoushuHyo_2' にある列 'Meiji' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGenTyoushuHyo_2.MeijiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Taishou() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenTyoushuHyo_2.TaishouColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'GenTyoushuHyo_2' にある列 'Taishou' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGenTyoushuHyo_2.TaishouColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Syouwa() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenTyoushuHyo_2.SyouwaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'GenTyoushuHyo_2' にある列 'Syouwa' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGenTyoushuHyo_2.SyouwaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Heisei() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenTyoushuHyo_2.HeiseiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'GenTyoushuHyo_2' にある列 'Heisei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGenTyoushuHyo_2.HeiseiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Birth_YY() As Short
            Get
                Try 
                    Return CType(Me(Me.tableGenTyoushuHyo_2.Birth_YYColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'GenTyoushuHyo_2' にある列 'Birth_YY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGenTyoushuHyo_2.Birth_YYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Birth_MM() As Short
            Get
                Try 
                    Return CType(Me(Me.tableGenTyoushuHyo_2.Birth_MMColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'GenTyoushuHyo_2' にある列 'Birth_MM' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGenTyoushuHyo_2.Birth_MMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Birth_DD() As Short
            Get
                Try 
                    Return CType(Me(Me.tableGenTyoushuHyo_2.Birth_DDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'GenTyoushuHyo_2' にある列 'Birth_DD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGenTyoushuHyo_2.Birth_DDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KaishaNM() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenTyoushuHyo_2.KaishaNMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'GenTyoushuHyo_2' にある列 'KaishaNM' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGenTyoushuHyo_2.KaishaNMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kaisha_address() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenTyoushuHyo_2.Kaisha_addressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'GenTyoushuHyo_2' にある列 'Kaisha_address' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGenTyoushuHyo_2.Kaisha_addressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KaishaTel() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenTyoushuHyo_2.KaishaTelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'GenTyoushuHyo_2' にある列 'KaishaTel' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGenTyoushuHyo_2.KaishaTelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kojinaddress2() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenTyoushuHyo_2.Kojinaddress2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'GenTyoushuHyo_2' にある列 'Kojinaddress2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableGenTyoushuHyo_2.Kojinaddress2Column) = value
            End Set
        End Property
        
    End Class
    
End Class
