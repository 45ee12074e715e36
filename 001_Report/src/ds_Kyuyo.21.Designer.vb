Option Strict Off
Option Explicit On

Partial Public Class ds_Kyuyo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class _GenTyoushuboDataTable
        Inherits Global.System.Data.TypedTableBase(Of _GenTyoushuboRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Add_GenTyoushuboRow( _
                    ByVal Shimei As String,  _
                    ByVal Kojinaddress As String,  _
                    ByVal ShainCD As String,  _
                    ByVal Furigana As String,  _
                    ByVal Shubetsu As String,  _
                    ByVal Shikyugaku As Long,  _
                    ByVal Gensentyoushuu As Long,  _
                    ByVal ShakaihokenKei As Long,  _
                    ByVal Haigu_ari As String,  _
                    ByVal Haigu_Nasi As String,  _
                    ByVal Taishoku As String,  _
                    ByVal Tai_YY As Short,  _
                    ByVal Tai_MM As Short,  _
                    ByVal Tai_DD As Short,  _
                    ByVal Meiji As String,  _
                    ByVal Taishou As String,  _
                    ByVal Syouwa As String,  _
                    ByVal Heisei As String,  _
                    ByVal Birth_YY As Short,  _
                    ByVal Birth_MM As Short,  _
                    ByVal Birth_DD As Short,  _
                    ByVal KaishaNM As String,  _
                    ByVal Kaisha_address As String,  _
                    ByVal KaishaTel As String,  _
                    ByVal Kojinaddress2 As String) As _GenTyoushuboRow
            Dim row_GenTyoushuboRow As _GenTyoushuboRow = CType(Me.NewRow,_GenTyoushuboRow)
            Dim columnValuesArray() As Object = New Object() {Shimei, Kojinaddress, ShainCD, Furigana, Shubetsu, Shikyugaku, Gensentyoushuu, ShakaihokenKei, Haigu_ari, Haigu_Nasi, Taishoku, Tai_YY, Tai_MM, Tai_DD, Meiji, Taishou, Syouwa, Heisei, Birth_YY, Birth_MM, Birth_DD, KaishaNM, Kaisha_address, KaishaTel, Kojinaddress2}
            row_GenTyoushuboRow.ItemArray = columnValuesArray
            Me.Rows.Add(row_GenTyoushuboRow)
            Return row_GenTyoushuboRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As _GenTyoushuboDataTable = CType(MyBase.Clone,_GenTyoushuboDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New _GenTyoushuboDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnShimei = MyBase.Columns("Shimei")
            Me.columnKojinaddress = MyBase.Columns("Kojinaddress")
            Me.columnShainCD = MyBase.Columns("ShainCD")
            Me.columnFurigana = MyBase.Columns("Furigana")
            Me.columnShubetsu = MyBase.Columns("Shubetsu")
            Me.columnShikyugaku = MyBase.Columns("Shikyugaku")
            Me.columnGensentyoushuu = MyBase.Columns("Gensentyoushuu")
            Me.columnShakaihokenKei = MyBase.Columns("ShakaihokenKei")
            Me.columnHaigu_ari = MyBase.Columns("Haigu_ari")
            Me.columnHaigu_Nasi = MyBase.Columns("Haigu_Nasi")
            Me.columnTaishoku = MyBase.Columns("Taishoku")
            Me.columnTai_YY = MyBase.Columns("Tai_YY")
            Me.columnTai_MM = MyBase.Columns("Tai_MM")
            Me.columnTai_DD = MyBase.Columns("Tai_DD")
            Me.columnMeiji = MyBase.Columns("Meiji")
            Me.columnTaishou = MyBase.Columns("Taishou")
            Me.columnSyouwa = MyBase.Columns("Syouwa")
            Me.columnHeisei = MyBase.Columns("Heisei")
            Me.columnBirth_YY = MyBase.Columns("Birth_YY")
            Me.columnBirth_MM = MyBase.Columns("Birth_MM")
            Me.columnBirth_DD = MyBase.Columns("Birth_DD")
            Me.columnKaishaNM = MyBase.Columns("KaishaNM")
            Me.columnKaisha_address = MyBase.Columns("Kaisha_address")
            Me.columnKaishaTel = MyBase.Columns("KaishaTel")
            Me.columnKojinaddress2 = MyBase.Columns("Kojinaddress2")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnShimei = New Global.System.Data.DataColumn("Shimei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShimei)
            Me.columnKojinaddress = New Global.System.Data.DataColumn("Kojinaddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKojinaddress)
            Me.columnShainCD = New Global.System.Data.DataColumn("ShainCD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShainCD)
            Me.columnFurigana = New Global.System.Data.DataColumn("Furigana", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFurigana)
            Me.columnShubetsu = New Global.System.Data.DataColumn("Shubetsu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShubetsu)
            Me.columnShikyugaku = New Global.System.Data.DataColumn("Shikyugaku", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShikyugaku)
            Me.columnGensentyoushuu = New Global.System.Data.DataColumn("Gensentyoushuu", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGensentyoushuu)
            Me.columnShakaihokenKei = New Global.System.Data.DataColumn("ShakaihokenKei", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShakaihokenKei)
            Me.columnHaigu_ari = New Global.System.Data.DataColumn("Haigu_ari", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHaigu_ari)
            Me.columnHaigu_Nasi = New Global.System.Data.DataColumn("Haigu_Nasi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHaigu_Nasi)
            Me.columnTaishoku = New Global.System.Data.DataColumn("Taishoku", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaishoku)
            Me.columnTai_YY = New Global.System.Data.DataColumn("Tai_YY", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTai_YY)
            Me.columnTai_MM = New Global.System.Data.DataColumn("Tai_MM", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTai_MM)
            Me.columnTai_DD = New Global.System.Data.DataColumn("Tai_DD", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTai_DD)
            Me.columnMeiji = New Global.System.Data.DataColumn("Meiji", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMeiji)
            Me.columnTaishou = New Global.System.Data.DataColumn("Taishou", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaishou)
            Me.columnSyouwa = New Global.System.Data.DataColumn("Syouwa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSyouwa)
            Me.columnHeisei = New Global.System.Data.DataColumn("Heisei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHeisei)
            Me.columnBirth_YY = New Global.System.Data.DataColumn("Birth_YY", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBirth_YY)
            Me.columnBirth_MM = New Global.System.Data.DataColumn("Birth_MM", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBirth_MM)
            Me.columnBirth_DD = New Global.System.Data.DataColumn("Birth_DD", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBirth_DD)
            Me.columnKaishaNM = New Global.System.Data.DataColumn("KaishaNM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaishaNM)
            Me.columnKaisha_address = New Global.System.Data.DataColumn("Kaisha_address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaisha_address)
            Me.columnKaishaTel = New Global.System.Data.DataColumn("KaishaTel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaishaTel)
            Me.columnKojinaddress2 = New Global.System.Data.DataColumn("Kojinaddress2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKojinaddress2)
            Me.ExtendedProperties.Add("Generator_RowClassName", "_GenTyoushuboRow")
            Me.ExtendedProperties.Add("Generator_RowEvArgName", "_GenTyoushuboRowChangeEvent")
            Me.ExtendedProperties.Add("Generator_RowEvHandlerName", "_GenTyoushuboRowChangeEventHandler")
            Me.ExtendedProperties.Add("Generator_TableClassName", "_GenTyoushuboDataTable")
            Me.ExtendedProperties.Add("Generator_TablePropName", "_GenTyoushubo")
            Me.ExtendedProperties.Add("Generator_TableVarName", "_tableGenTyoushubo")
            Me.ExtendedProperties.Add("Generator_UserTableName", "GenTyoushubo")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function New_GenTyoushuboRow() As _GenTyoushuboRow
            Return CType(Me.NewRow,_GenTyoushuboRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New _GenTyoushuboRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(_GenTyoushuboRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent _GenTyoushuboRowChanged(Me, New _GenTyoushuboRowChangeEvent(CType(e.Row,_GenTyoushuboRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent _GenTyoushuboRowChanging(Me, New _GenTyoushuboRowChangeEvent(CType(e.Row,_GenTyoushuboRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent _GenTyoushuboRowDeleted(Me, New _GenTyoushuboRowChangeEvent(CType(e.Row,_GenTyoushuboRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent _GenTyoushuboRowDeleting(Me, New _GenTyoushuboRowChangeEvent(CType(e.Row,_GenTyoushuboRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Remove_GenTyoushuboRow(ByVal row As _GenTyoushuboRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ds_Kyuyo = New ds_Kyuyo()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "_GenTyoushuboDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class GenTyoushuHyo_2DataTable
        Inherits Global.System.Data.TypedTableBase(Of GenTyoushuHyo_2Row)
        
        Private columnShimei As Global.System.Data.DataColumn
        
        Private columnKojinaddress As Global.System.Data.DataColumn
        
        Private columnShainCD As Global.System.Data.DataColumn
        
        Private columnFurigana As Global.System.Data.DataColumn
        
        Private columnShubetsu As Global.System.Data.DataColumn
        
        Private columnShikyugaku As Global.System.Data.DataColumn
        
        Private columnGensentyoushuu As Global.System.Data.DataColumn
        
        Private columnShakaihokenKei As Global.System.Data.DataColumn
        
        Private columnHaigu_ari As Global.System.Data.DataColumn
        
        Private columnHaigu_Nasi As Global.System.Data.DataColumn
        
        Private columnTaishoku As Global.System.Data.DataColumn
        
        Private columnTai_YY As Global.System.Data.DataColumn
        
        Private columnTai_MM As Global.System.Data.DataColumn
        
        Private columnTai_DD As Global.System.Data.DataColumn
        
        Private columnMeiji As Global.System.Data.DataColumn
        
        Private columnTaishou As Global.System.Data.DataColumn
        
        Private columnSyouwa As Global.System.Data.DataColumn
        
        Private columnHeisei As Global.System.Data.DataColumn
        
        Private columnBirth_YY As Global.System.Data.DataColumn
        
        Private columnBirth_MM As Global.System.Data.DataColumn
        
        Private columnBirth_DD As Global.System.Data.DataColumn
        
        Private columnKaishaNM As Global.System.Data.DataColumn
        
        Private columnKaisha_address As Global.System.Data.DataColumn
        
        Private columnKaishaTel As Global.System.Data.DataColumn
        
        Private columnKojinaddress2 As Global.System.Data.DataColumn
        
        Private columnKyuyo_Koujo As Global.System.Data.DataColumn
        
        Private columnSyotoku_Koujo As Global.System.Data.DataColumn
        
        Private columnKoujo_Taisho_Ari As Global.System.Data.DataColumn
        
        Private columnKoujo_Taisho_Nasi As Global.System.Data.DataColumn
        
        Private columnKoujo_Jyu_Ari As Global.System.Data.DataColumn
        
        Private columnKoujo_Jyu_Nasi As Global.System.Data.DataColumn
        
        Private columnKoujo_Roujin As Global.System.Data.DataColumn
        
        Private columnHaigusha_Koujo As Global.System.Data.DataColumn
        
        Private columnHuyou_Tokutei_Nin As Global.System.Data.DataColumn
        
        Private columnHuyou_Tokutei_Jyu As Global.System.Data.DataColumn
        
        Private columnHuyou_Silver_uchi As Global.System.Data.DataColumn
        
        Private columnHuyou_Silver_Nin As Global.System.Data.DataColumn
        
        Private columnHuyou_Silver_Jyu As Global.System.Data.DataColumn
        
        Private columnHuyou_Sonota As Global.System.Data.DataColumn
        
        Private columnHuyou_Sonota_Jyu As Global.System.Data.DataColumn
        
        Private columnSyogai_TokubetuNai As Global.System.Data.DataColumn
        
        Private columnSyogai_Tokubetu As Global.System.Data.DataColumn
        
        Private columnSyogai_Sonota As Global.System.Data.DataColumn
        
        Private columnSeimei_Koujo As Global.System.Data.DataColumn
        
        Private columnJishin_Koujo As Global.System.Data.DataColumn
        
        Private columnJyutaku_Tokubetu As Global.System.Data.DataColumn
        
        Private columnJyutaku_Koujo_Kanou As Global.System.Data.DataColumn
        
        Private columnKokuminNenkin As Global.System.Data.DataColumn
        
        Private columnTekiyo1 As Global.System.Data.DataColumn
        
        Private columnTekiyo2 As Global.System.Data.DataColumn
        
        Private columnTekiyo3 As Global.System.Data.DataColumn
        
        Private columnHaigusha_Syotoku As Global.System.Data.DataColumn
        
        Private columnKojin_Nenkin As Global.System.Data.DataColumn
        
        Private columnTyouki_Songai As Global.System.Data.DataColumn
        
        Private columnMiseinen As Global.System.Data.DataColumn
        
        Private columnOtsuran As Global.System.Data.DataColumn
        
        Private columnHonnin_Tokubetu As Global.System.Data.DataColumn
        
        Private columnHonnin_Sonota As Global.System.Data.DataColumn
        
        Private columnKahu_Ippan As Global.System.Data.DataColumn
        
        Private columnKahu_Tokubetu As Global.System.Data.DataColumn
        
        Private columnKahu As Global.System.Data.DataColumn
        
        Private columnKinrou_Gakusei As Global.System.Data.DataColumn
        
        Private columnSibou_Taishoku As Global.System.Data.DataColumn
        
        Private columnSaigaisha As Global.System.Data.DataColumn
        
        Private columnGaikokujin As Global.System.Data.DataColumn
        
        Public Event GenTyoushuHyo_2RowChanging As GenTyoushuHyo_2RowChangeEventHandler
        
        Public Event GenTyoushuHyo_2RowChanged As GenTyoushuHyo_2RowChangeEventHandler
        
        Public Event GenTyoushuHyo_2RowDeleting As GenTyoushuHyo_2RowChangeEventHandler
        
        Public Event GenTyoushuHyo_2RowDeleted As GenTyoushuHyo_2RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "GenTyoushuHyo_2"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ShimeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShimei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KojinaddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKojinaddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ShainCDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShainCD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FuriganaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFurigana
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ShubetsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShubetsu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ShikyugakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShikyugaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GensentyoushuuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGensentyoushuu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ShakaihokenKeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShakaihokenKei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Haigu_ariColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaigu_ari
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Haigu_NasiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaigu_Nasi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TaishokuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaishoku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tai_YYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTai_YY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tai_MMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTai_MM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tai_DDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTai_DD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MeijiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMeiji
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TaishouColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaishou
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SyouwaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSyouwa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HeiseiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHeisei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Birth_YYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBirth_YY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Birth_MMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBirth_MM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Birth_DDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBirth_DD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KaishaNMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaishaNM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Kaisha_addressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaisha_address
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KaishaTelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaishaTel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Kojinaddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKojinaddress2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Kyuyo_KoujoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuyo_Koujo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Syotoku_KoujoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSyotoku_Koujo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Koujo_Taisho_AriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoujo_Taisho_Ari
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Koujo_Taisho_NasiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoujo_Taisho_Nasi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Koujo_Jyu_AriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoujo_Jyu_Ari
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Koujo_Jyu_NasiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoujo_Jyu_Nasi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Koujo_RoujinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoujo_Roujin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Haigusha_KoujoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaigusha_Koujo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Huyou_Tokutei_NinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHuyou_Tokutei_Nin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Huyou_Tokutei_JyuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHuyou_Tokutei_Jyu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Huyou_Silver_uchiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHuyou_Silver_uchi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Huyou_Silver_NinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHuyou_Silver_Nin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Huyou_Silver_JyuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHuyou_Silver_Jyu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Huyou_SonotaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHuyou_Sonota
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Huyou_Sonota_JyuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHuyou_Sonota_Jyu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Syogai_TokubetuNaiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSyogai_TokubetuNai
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Syogai_TokubetuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSyogai_Tokubetu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Syogai_SonotaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSyogai_Sonota
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Seimei_KoujoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeimei_Koujo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Jishin_KoujoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJishin_Koujo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Jyutaku_TokubetuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJyutaku_Tokubetu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Jyutaku_Koujo_KanouColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJyutaku_Koujo_Kanou
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KokuminNenkinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKokuminNenkin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tekiyo1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTekiyo1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tekiyo2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTekiyo2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tekiyo3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTekiyo3
            End Get
        End Property
        
    End Class
    
End Class
