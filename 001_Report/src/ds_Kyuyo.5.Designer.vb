Partial Public Class ds_Kyuyo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DaichoHeaderDataTable
        Inherits Global.System.Data.TypedTableBase(Of DaichoHeaderRow)
        
        Public Event DaichoHeaderRowChanged As DaichoHeaderRowChangeEventHandler
        
        Public Event DaichoHeaderRowDeleting As DaichoHeaderRowChangeEventHandler
        
        Public Event DaichoHeaderRowDeleted As DaichoHeaderRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddDaichoHeaderRow(ByVal row As DaichoHeaderRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddDaichoHeaderRow( _
                    ByVal CompanyName As String,  _
                    ByVal Month As String,  _
                    ByVal _Date As String,  _
                    ByVal Sikyu_Name2 As String,  _
                    ByVal Sikyu_Name3 As String,  _
                    ByVal Sikyu_Name4 As String,  _
                    ByVal Sikyu_Name5 As String,  _
                    ByVal Sikyu_Name6 As String,  _
                    ByVal Koujyo_Name5 As String,  _
                    ByVal Koujyo_Name6 As String,  _
                    ByVal Koujyo_Name7 As String,  _
                    ByVal Total_Sikyu_Value1 As String,  _
                    ByVal Total_Sikyu_Value2 As String,  _
                    ByVal Total_Sikyu_Value3 As String,  _
                    ByVal Total_Sikyu_Value4 As String,  _
                    ByVal Total_Sikyu_Value5 As String,  _
                    ByVal Total_Sikyu_Value6 As String,  _
                    ByVal Total_Sikyu_Value7 As String,  _
                    ByVal Sum_Total_Sikyu_Value As String,  _
                    ByVal Total_Koujyo_Value1 As String,  _
                    ByVal Total_Koujyo_Value2 As String,  _
                    ByVal Total_Koujyo_Value3 As String,  _
                    ByVal Total_Koujyo_Value4 As String,  _
                    ByVal Total_Koujyo_Value5 As String,  _
                    ByVal Total_Koujyo_Value6 As String,  _
                    ByVal Total_Koujyo_Value7 As String,  _
                    ByVal Sum_Total_Koujyo_Value As String,  _
                    ByVal Sum_SashihikiShikyugaku As String,  _
                    ByVal Sikyu_Name7 As String,  _
                    ByVal Sikyu_Name1 As String,  _
                    ByVal Wareki As String) As DaichoHeaderRow
            Dim rowDaichoHeaderRow As DaichoHeaderRow = CType(Me.NewRow, DaichoHeaderRow)
            Dim columnValuesArray() As Object = New Object() {CompanyName, Month, _Date, Sikyu_Name2, Sikyu_Name3, Sikyu_Name4, Sikyu_Name5, Sikyu_Name6, Koujyo_Name5, Koujyo_Name6, Koujyo_Name7, Total_Sikyu_Value1, Total_Sikyu_Value2, Total_Sikyu_Value3, Total_Sikyu_Value4, Total_Sikyu_Value5, Total_Sikyu_Value6, Total_Sikyu_Value7, Sum_Total_Sikyu_Value, Total_Koujyo_Value1, Total_Koujyo_Value2, Total_Koujyo_Value3, Total_Koujyo_Value4, Total_Koujyo_Value5, Total_Koujyo_Value6, Total_Koujyo_Value7, Sum_Total_Koujyo_Value, Sum_SashihikiShikyugaku, Sikyu_Name7, Sikyu_Name1, Wareki}
            rowDaichoHeaderRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDaichoHeaderRow)
            Return rowDaichoHeaderRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DaichoHeaderDataTable = CType(MyBase.Clone, DaichoHeaderDataTable)
            cln.InitVars()
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DaichoHeaderDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnCompanyName = MyBase.Columns("CompanyName")
            Me.columnMonth = MyBase.Columns("Month")
            Me.columnDate = MyBase.Columns("Date")
            Me.columnSikyu_Name2 = MyBase.Columns("Sikyu_Name2")
            Me.columnSikyu_Name3 = MyBase.Columns("Sikyu_Name3")
            Me.columnSikyu_Name4 = MyBase.Columns("Sikyu_Name4")
            Me.columnSikyu_Name5 = MyBase.Columns("Sikyu_Name5")
            Me.columnSikyu_Name6 = MyBase.Columns("Sikyu_Name6")
            Me.columnKoujyo_Name5 = MyBase.Columns("Koujyo_Name5")
            Me.columnKoujyo_Name6 = MyBase.Columns("Koujyo_Name6")
            Me.columnKoujyo_Name7 = MyBase.Columns("Koujyo_Name7")
            Me.columnTotal_Sikyu_Value1 = MyBase.Columns("Total_Sikyu_Value1")
            Me.columnTotal_Sikyu_Value2 = MyBase.Columns("Total_Sikyu_Value2")
            Me.columnTotal_Sikyu_Value3 = MyBase.Columns("Total_Sikyu_Value3")
            Me.columnTotal_Sikyu_Value4 = MyBase.Columns("Total_Sikyu_Value4")
            Me.columnTotal_Sikyu_Value5 = MyBase.Columns("Total_Sikyu_Value5")
            Me.columnTotal_Sikyu_Value6 = MyBase.Columns("Total_Sikyu_Value6")
            Me.columnTotal_Sikyu_Value7 = MyBase.Columns("Total_Sikyu_Value7")
            Me.columnSum_Total_Sikyu_Value = MyBase.Columns("Sum_Total_Sikyu_Value")
            Me.columnTotal_Koujyo_Value1 = MyBase.Columns("Total_Koujyo_Value1")
            Me.columnTotal_Koujyo_Value2 = MyBase.Columns("Total_Koujyo_Value2")
            Me.columnTotal_Koujyo_Value3 = MyBase.Columns("Total_Koujyo_Value3")
            Me.columnTotal_Koujyo_Value4 = MyBase.Columns("Total_Koujyo_Value4")
            Me.columnTotal_Koujyo_Value5 = MyBase.Columns("Total_Koujyo_Value5")
            Me.columnTotal_Koujyo_Value6 = MyBase.Columns("Total_Koujyo_Value6")
            Me.columnTotal_Koujyo_Value7 = MyBase.Columns("Total_Koujyo_Value7")
            Me.columnSum_Total_Koujyo_Value = MyBase.Columns("Sum_Total_Koujyo_Value")
            Me.columnSum_SashihikiShikyugaku = MyBase.Columns("Sum_SashihikiShikyugaku")
            Me.columnSikyu_Name7 = MyBase.Columns("Sikyu_Name7")
            Me.columnSikyu_Name1 = MyBase.Columns("Sikyu_Name1")
            Me.columnWareki = MyBase.Columns("Wareki")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnCompanyName = New Global.System.Data.DataColumn("CompanyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyName)
            Me.columnMonth = New Global.System.Data.DataColumn("Month", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMonth)
            Me.columnDate = New Global.System.Data.DataColumn("Date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnDate.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "DateColumn")
            Me.columnDate.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnDate")
            Me.columnDate.ExtendedProperties.Add("Generator_UserColumnName", "Date")
            MyBase.Columns.Add(Me.columnDate)
            Me.columnSikyu_Name2 = New Global.System.Data.DataColumn("Sikyu_Name2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSikyu_Name2)
            Me.columnSikyu_Name3 = New Global.System.Data.DataColumn("Sikyu_Name3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSikyu_Name3)
            Me.columnSikyu_Name4 = New Global.System.Data.DataColumn("Sikyu_Name4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSikyu_Name4)
            Me.columnSikyu_Name5 = New Global.System.Data.DataColumn("Sikyu_Name5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSikyu_Name5)
            Me.columnSikyu_Name6 = New Global.System.Data.DataColumn("Sikyu_Name6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSikyu_Name6)
            Me.columnKoujyo_Name5 = New Global.System.Data.DataColumn("Koujyo_Name5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoujyo_Name5)
            Me.columnKoujyo_Name6 = New Global.System.Data.DataColumn("Koujyo_Name6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoujyo_Name6)
            Me.columnKoujyo_Name7 = New Global.System.Data.DataColumn("Koujyo_Name7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoujyo_Name7)
            Me.columnTotal_Sikyu_Value1 = New Global.System.Data.DataColumn("Total_Sikyu_Value1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Sikyu_Value1)
            Me.columnTotal_Sikyu_Value2 = New Global.System.Data.DataColumn("Total_Sikyu_Value2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Sikyu_Value2)
            Me.columnTotal_Sikyu_Value3 = New Global.System.Data.DataColumn("Total_Sikyu_Value3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Sikyu_Value3)
            Me.columnTotal_Sikyu_Value4 = New Global.System.Data.DataColumn("Total_Sikyu_Value4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Sikyu_Value4)
            Me.columnTotal_Sikyu_Value5 = New Global.System.Data.DataColumn("Total_Sikyu_Value5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Sikyu_Value5)
            Me.columnTotal_Sikyu_Value6 = New Global.System.Data.DataColumn("Total_Sikyu_Value6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Sikyu_Value6)
            Me.columnTotal_Sikyu_Value7 = New Global.System.Data.DataColumn("Total_Sikyu_Value7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Sikyu_Value7)
            Me.columnSum_Total_Sikyu_Value = New Global.System.Data.DataColumn("Sum_Total_Sikyu_Value", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSum_Total_Sikyu_Value)
            Me.columnTotal_Koujyo_Value1 = New Global.System.Data.DataColumn("Total_Koujyo_Value1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Koujyo_Value1)
            Me.columnTotal_Koujyo_Value2 = New Global.System.Data.DataColumn("Total_Koujyo_Value2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Koujyo_Value2)
            Me.columnTotal_Koujyo_Value3 = New Global.System.Data.DataColumn("Total_Koujyo_Value3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Koujyo_Value3)
            Me.columnTotal_Koujyo_Value4 = New Global.System.Data.DataColumn("Total_Koujyo_Value4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Koujyo_Value4)
            Me.columnTotal_Koujyo_Value5 = New Global.System.Data.DataColumn("Total_Koujyo_Value5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Koujyo_Value5)
            Me.columnTotal_Koujyo_Value6 = New Global.System.Data.DataColumn("Total_Koujyo_Value6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Koujyo_Value6)
            Me.columnTotal_Koujyo_Value7 = New Global.System.Data.DataColumn("Total_Koujyo_Value7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Koujyo_Value7)
            Me.columnSum_Total_Koujyo_Value = New Global.System.Data.DataColumn("Sum_Total_Koujyo_Value", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSum_Total_Koujyo_Value)
            Me.columnSum_SashihikiShikyugaku = New Global.System.Data.DataColumn("Sum_SashihikiShikyugaku", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSum_SashihikiShikyugaku)
            Me.columnSikyu_Name7 = New Global.System.Data.DataColumn("Sikyu_Name7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSikyu_Name7)
            Me.columnSikyu_Name1 = New Global.System.Data.DataColumn("Sikyu_Name1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSikyu_Name1)
            Me.columnWareki = New Global.System.Data.DataColumn("Wareki", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWareki)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewDaichoHeaderRow() As DaichoHeaderRow
            Return CType(Me.NewRow, DaichoHeaderRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DaichoHeaderRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DaichoHeaderRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DaichoHeaderRowChangedEvent) Is Nothing) Then
                RaiseEvent DaichoHeaderRowChanged(Me, New DaichoHeaderRowChangeEvent(CType(e.Row, DaichoHeaderRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DaichoHeaderRowChangingEvent) Is Nothing) Then
                RaiseEvent DaichoHeaderRowChanging(Me, New DaichoHeaderRowChangeEvent(CType(e.Row, DaichoHeaderRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DaichoHeaderRowDeletedEvent) Is Nothing) Then
                RaiseEvent DaichoHeaderRowDeleted(Me, New DaichoHeaderRowChangeEvent(CType(e.Row, DaichoHeaderRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DaichoHeaderRowDeletingEvent) Is Nothing) Then
                RaiseEvent DaichoHeaderRowDeleting(Me, New DaichoHeaderRowChangeEvent(CType(e.Row, DaichoHeaderRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveDaichoHeaderRow(ByVal row As DaichoHeaderRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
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
            attribute2.FixedValue = "DaichoHeaderDataTable"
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
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length) _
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
    <Global.System.Serializable(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class DaichoMaster1DataTable
        Inherits Global.System.Data.TypedTableBase(Of DaichoMaster1Row)
        
        Private columnColumnNo As Global.System.Data.DataColumn
        
        Private columnSikyu_Value1 As Global.System.Data.DataColumn
        
        Private columnSikyu_Value2 As Global.System.Data.DataColumn
        
        Private columnSikyu_Value3 As Global.System.Data.DataColumn
        
        Private columnSikyu_Value4 As Global.System.Data.DataColumn
        
        Private columnSikyu_Value5 As Global.System.Data.DataColumn
        
        Private columnSikyu_Value6 As Global.System.Data.DataColumn
        
        Private columnSikyu_Value7 As Global.System.Data.DataColumn
        
        Private columnTotal_Sikyu_Value As Global.System.Data.DataColumn
        
        Private columnKoujyo_Value1 As Global.System.Data.DataColumn
        
        Private columnKoujyo_Value2 As Global.System.Data.DataColumn
        
        Private columnKoujyo_Value3 As Global.System.Data.DataColumn
        
        Private columnKoujyo_Value4 As Global.System.Data.DataColumn
        
        Private columnKoujyo_Value5 As Global.System.Data.DataColumn
        
        Private columnKoujyo_Value6 As Global.System.Data.DataColumn
        
        Private columnKoujyo_Value7 As Global.System.Data.DataColumn
        
        Private columnTotal_Koujyo_Value As Global.System.Data.DataColumn
        
        Private columnSashihikiShikyugaku As Global.System.Data.DataColumn
        
        Private columnFuyouSinzoku As Global.System.Data.DataColumn
        
        Private columnGensenKind As Global.System.Data.DataColumn
        
        Private columnSyakaiHoken As Global.System.Data.DataColumn
        
        Private columnHyoujyunHousyu As Global.System.Data.DataColumn
        
        Private columnKaigoHoken As Global.System.Data.DataColumn
        
        Private columnKoyouHoken As Global.System.Data.DataColumn
        
        Private columnBankName As Global.System.Data.DataColumn
        
        Private columnSitenName As Global.System.Data.DataColumn
        
        Private columnYokinKind As Global.System.Data.DataColumn
        
        Private columnKozuaNo As Global.System.Data.DataColumn
        
        Private columnFurigana As Global.System.Data.DataColumn
        
        Private columnName As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New
            Me.TableName = "DaichoMaster1"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ColumnNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColumnNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Sikyu_Value1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSikyu_Value1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Sikyu_Value2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSikyu_Value2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Sikyu_Value3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSikyu_Value3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Sikyu_Value4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSikyu_Value4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Sikyu_Value5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSikyu_Value5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Sikyu_Value6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSikyu_Value6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Sikyu_Value7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSikyu_Value7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Total_Sikyu_ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Sikyu_Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Koujyo_Value1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoujyo_Value1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Koujyo_Value2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoujyo_Value2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Koujyo_Value3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoujyo_Value3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Koujyo_Value4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoujyo_Value4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Koujyo_Value5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoujyo_Value5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Koujyo_Value6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoujyo_Value6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Koujyo_Value7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoujyo_Value7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Total_Koujyo_ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Koujyo_Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property SashihikiShikyugakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSashihikiShikyugaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property FuyouSinzokuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFuyouSinzoku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property GensenKindColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGensenKind
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property SyakaiHokenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSyakaiHoken
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property HyoujyunHousyuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHyoujyunHousyu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property KaigoHokenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaigoHoken
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property KoyouHokenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoyouHoken
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property BankNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBankName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property SitenNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSitenName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property YokinKindColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYokinKind
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property KozuaNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKozuaNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property FuriganaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFurigana
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Browsable(false)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As DaichoMaster1Row
            Get
                Return CType(Me.Rows(index),DaichoMaster1Row)
            End Get
        End Property
        
    End Class
    
End Class
