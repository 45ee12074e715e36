Partial Public Class ds_Kyuyo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class NenkanKyuyoShiharaiDataTable
        Inherits Global.System.Data.TypedTableBase(Of NenkanKyuyoShiharaiRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As ds_Kyuyo = New ds_Kyuyo
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "NenkanKyuyoShiharaiDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class SyotokuzeiKeisanDataTable
        Inherits Global.System.Data.TypedTableBase(Of SyotokuzeiKeisanRow)
        
        Private columnJigyoshoNM As Global.System.Data.DataColumn
        
        Private columnKikan As Global.System.Data.DataColumn
        
        Private columnKubun As Global.System.Data.DataColumn
        
        Private columnShiharaibi As Global.System.Data.DataColumn
        
        Private columnNinzu As Global.System.Data.DataColumn
        
        Private columnKazeiShikyugaku As Global.System.Data.DataColumn
        
        Private columnZeigaku As Global.System.Data.DataColumn
        
        Private columnHikazeiShikyugaku As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SyotokuzeiKeisan"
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
        Public ReadOnly Property JigyoshoNMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoshoNM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KikanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKikan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KubunColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKubun
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ShiharaibiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShiharaibi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NinzuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNinzu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KazeiShikyugakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShikyugaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ZeigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeigaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HikazeiShikyugakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHikazeiShikyugaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As SyotokuzeiKeisanRow
            Get
                Return CType(Me.Rows(index),SyotokuzeiKeisanRow)
            End Get
        End Property
        
        Public Event SyotokuzeiKeisanRowChanging As SyotokuzeiKeisanRowChangeEventHandler
        
        Public Event SyotokuzeiKeisanRowChanged As SyotokuzeiKeisanRowChangeEventHandler
        
        Public Event SyotokuzeiKeisanRowDeleting As SyotokuzeiKeisanRowChangeEventHandler
        
        Public Event SyotokuzeiKeisanRowDeleted As SyotokuzeiKeisanRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSyotokuzeiKeisanRow(ByVal row As SyotokuzeiKeisanRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSyotokuzeiKeisanRow(ByVal JigyoshoNM As String, ByVal Kikan As String, ByVal Kubun As String, ByVal Shiharaibi As String, ByVal Ninzu As Short, ByVal KazeiShikyugaku As Long, ByVal Zeigaku As Long, ByVal HikazeiShikyugaku As Long) As SyotokuzeiKeisanRow
            Dim rowSyotokuzeiKeisanRow As SyotokuzeiKeisanRow = CType(Me.NewRow,SyotokuzeiKeisanRow)
            Dim columnValuesArray() As Object = New Object() {JigyoshoNM, Kikan, Kubun, Shiharaibi, Ninzu, KazeiShikyugaku, Zeigaku, HikazeiShikyugaku}
            rowSyotokuzeiKeisanRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSyotokuzeiKeisanRow)
            Return rowSyotokuzeiKeisanRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SyotokuzeiKeisanDataTable = CType(MyBase.Clone,SyotokuzeiKeisanDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SyotokuzeiKeisanDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnJigyoshoNM = MyBase.Columns("JigyoshoNM")
            Me.columnKikan = MyBase.Columns("Kikan")
            Me.columnKubun = MyBase.Columns("Kubun")
            Me.columnShiharaibi = MyBase.Columns("Shiharaibi")
            Me.columnNinzu = MyBase.Columns("Ninzu")
            Me.columnKazeiShikyugaku = MyBase.Columns("KazeiShikyugaku")
            Me.columnZeigaku = MyBase.Columns("Zeigaku")
            Me.columnHikazeiShikyugaku = MyBase.Columns("HikazeiShikyugaku")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnJigyoshoNM = New Global.System.Data.DataColumn("JigyoshoNM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoshoNM)
            Me.columnKikan = New Global.System.Data.DataColumn("Kikan", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKikan)
            Me.columnKubun = New Global.System.Data.DataColumn("Kubun", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKubun)
            Me.columnShiharaibi = New Global.System.Data.DataColumn("Shiharaibi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShiharaibi)
            Me.columnNinzu = New Global.System.Data.DataColumn("Ninzu", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNinzu)
            Me.columnKazeiShikyugaku = New Global.System.Data.DataColumn("KazeiShikyugaku", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShikyugaku)
            Me.columnZeigaku = New Global.System.Data.DataColumn("Zeigaku", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeigaku)
            Me.columnHikazeiShikyugaku = New Global.System.Data.DataColumn("HikazeiShikyugaku", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHikazeiShikyugaku)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSyotokuzeiKeisanRow() As SyotokuzeiKeisanRow
            Return CType(Me.NewRow,SyotokuzeiKeisanRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SyotokuzeiKeisanRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SyotokuzeiKeisanRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SyotokuzeiKeisanRowChangedEvent) Is Nothing) Then
                RaiseEvent SyotokuzeiKeisanRowChanged(Me, New SyotokuzeiKeisanRowChangeEvent(CType(e.Row,SyotokuzeiKeisanRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SyotokuzeiKeisanRowChangingEvent) Is Nothing) Then
                RaiseEvent SyotokuzeiKeisanRowChanging(Me, New SyotokuzeiKeisanRowChangeEvent(CType(e.Row,SyotokuzeiKeisanRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SyotokuzeiKeisanRowDeletedEvent) Is Nothing) Then
                RaiseEvent SyotokuzeiKeisanRowDeleted(Me, New SyotokuzeiKeisanRowChangeEvent(CType(e.Row,SyotokuzeiKeisanRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SyotokuzeiKeisanRowDeletingEvent) Is Nothing) Then
                RaiseEvent SyotokuzeiKeisanRowDeleting(Me, New SyotokuzeiKeisanRowChangeEvent(CType(e.Row,SyotokuzeiKeisanRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSyotokuzeiKeisanRow(ByVal row As SyotokuzeiKeisanRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As ds_Kyuyo = New ds_Kyuyo
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "SyotokuzeiKeisanDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class GentyoushuboDataTable
        Inherits Global.System.Data.TypedTableBase(Of GentyoushuboRow)
        
        Private columnJigyoshoNM As Global.System.Data.DataColumn
        
        Private columnShimei As Global.System.Data.DataColumn
        
        Private columnSeibetu As Global.System.Data.DataColumn
        
        Private columnSeinenGappi As Global.System.Data.DataColumn
        
        Private columnTaishoku As Global.System.Data.DataColumn
        
        Private columnaddress1 As Global.System.Data.DataColumn
        
        Private columnaddress2 As Global.System.Data.DataColumn
        
        Private columnKihonkyu As Global.System.Data.DataColumn
        
        Private columnShikyu1_NM As Global.System.Data.DataColumn
        
        Private columnShikyu1 As Global.System.Data.DataColumn
        
        Private columnShikyu2_NM As Global.System.Data.DataColumn
        
        Private columnShikyu2 As Global.System.Data.DataColumn
        
        Private columnShikyu3_NM As Global.System.Data.DataColumn
        
        Private columnShikyu3 As Global.System.Data.DataColumn
        
        Private columnShikyu4_NM As Global.System.Data.DataColumn
        
        Private columnShikyu4 As Global.System.Data.DataColumn
        
        Private columnShikyu5_NM As Global.System.Data.DataColumn
        
        Private columnShikyu5 As Global.System.Data.DataColumn
        
        Private columnTuukin As Global.System.Data.DataColumn
        
        Private columnkazeitaishou As Global.System.Data.DataColumn
        
        Private columnShikyugakukei As Global.System.Data.DataColumn
        
        Private columnKenkouhoken As Global.System.Data.DataColumn
        
        Private columnKouseinenkin As Global.System.Data.DataColumn
        
        Private columnKoyouhoken As Global.System.Data.DataColumn
        
        Private columnShakaihokenKei As Global.System.Data.DataColumn
        
        Private columnSyotokuzei As Global.System.Data.DataColumn
        
        Private columnJyuminzei As Global.System.Data.DataColumn
        
        Private columnKoujo1_NM As Global.System.Data.DataColumn
        
        Private columnKoujo1 As Global.System.Data.DataColumn
        
        Private columnKoujo2_NM As Global.System.Data.DataColumn
        
        Private columnKoujo2 As Global.System.Data.DataColumn
        
        Private columnKoujo3_NM As Global.System.Data.DataColumn
        
        Private columnKoujo3 As Global.System.Data.DataColumn
        
        Private columnKoujoKei As Global.System.Data.DataColumn
        
        Private columnSashihiki As Global.System.Data.DataColumn
        
        Private columnShiharaibi As Global.System.Data.DataColumn
        
        Private columnGyoCount As Global.System.Data.DataColumn
        
        Private columnShubetsu As Global.System.Data.DataColumn
        
        Private columnSyoriNendo As Global.System.Data.DataColumn
        
        Private columnHanteiFlg As Global.System.Data.DataColumn
        
        Private columnSonota_Shikyu As Global.System.Data.DataColumn
        
        Private columnSonota_Koujo As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Gentyoushubo"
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
        Public ReadOnly Property JigyoshoNMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoshoNM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ShimeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShimei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SeibetuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeibetu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SeinenGappiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeinenGappi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TaishokuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaishoku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property address1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnaddress1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property address2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnaddress2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KihonkyuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKihonkyu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Shikyu1_NMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShikyu1_NM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Shikyu1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnShikyu1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Shikyu2_NMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShikyu2_NM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Shikyu2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnShikyu2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Shikyu3_NMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShikyu3_NM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Shikyu3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnShikyu3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Shikyu4_NMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShikyu4_NM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Shikyu4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnShikyu4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Shikyu5_NMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShikyu5_NM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Shikyu5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnShikyu5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TuukinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTuukin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property kazeitaishouColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkazeitaishou
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ShikyugakukeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShikyugakukei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KenkouhokenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKenkouhoken
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KouseinenkinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKouseinenkin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KoyouhokenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoyouhoken
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ShakaihokenKeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShakaihokenKei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SyotokuzeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSyotokuzei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JyuminzeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJyuminzei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Koujo1_NMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoujo1_NM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Koujo1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoujo1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Koujo2_NMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoujo2_NM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Koujo2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoujo2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Koujo3_NMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoujo3_NM
            End Get
        End Property
        
        Public Event GentyoushuboRowChanging As GentyoushuboRowChangeEventHandler
        
        Public Event GentyoushuboRowChanged As GentyoushuboRowChangeEventHandler
        
        Public Event GentyoushuboRowDeleting As GentyoushuboRowChangeEventHandler
        
        Public Event GentyoushuboRowDeleted As GentyoushuboRowChangeEventHandler
        
    End Class
    
End Class
