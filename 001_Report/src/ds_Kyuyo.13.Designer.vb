Option Strict Off
Option Explicit On

Partial Public Class ds_Kyuyo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DaichoMaster7DataTable
        Inherits Global.System.Data.TypedTableBase(Of DaichoMaster7Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddDaichoMaster7Row(ByVal ColumnNo As String, ByVal Sikyu_Value1 As String, ByVal Sikyu_Value2 As String, ByVal Sikyu_Value3 As String, ByVal Sikyu_Value4 As String, ByVal Sikyu_Value5 As String, ByVal Sikyu_Value6 As String, ByVal Sikyu_Value7 As String, ByVal Total_Sikyu_Value As String, ByVal Koujyo_Value1 As String, ByVal Koujyo_Value2 As String, ByVal Koujyo_Value3 As String, ByVal Koujyo_Value4 As String, ByVal Koujyo_Value5 As String, ByVal Koujyo_Value6 As String, ByVal Koujyo_Value7 As String, ByVal Total_Koujyo_Value As String, ByVal SashihikiShikyugaku As String, ByVal FuyouSinzoku As String, ByVal GensenKind As String, ByVal SyakaiHoken As String, ByVal HyoujyunHousyu As String, ByVal KaigoHoken As String, ByVal KoyouHoken As String, ByVal BankName As String, ByVal SitenName As String, ByVal YokinKind As String, ByVal KozuaNo As String, ByVal Furigana As String, ByVal Name As String) As DaichoMaster7Row
            Dim rowDaichoMaster7Row As DaichoMaster7Row = CType(Me.NewRow,DaichoMaster7Row)
            Dim columnValuesArray() As Object = New Object() {ColumnNo, Sikyu_Value1, Sikyu_Value2, Sikyu_Value3, Sikyu_Value4, Sikyu_Value5, Sikyu_Value6, Sikyu_Value7, Total_Sikyu_Value, Koujyo_Value1, Koujyo_Value2, Koujyo_Value3, Koujyo_Value4, Koujyo_Value5, Koujyo_Value6, Koujyo_Value7, Total_Koujyo_Value, SashihikiShikyugaku, FuyouSinzoku, GensenKind, SyakaiHoken, HyoujyunHousyu, KaigoHoken, KoyouHoken, BankName, SitenName, YokinKind, KozuaNo, Furigana, Name}
            rowDaichoMaster7Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowDaichoMaster7Row)
            Return rowDaichoMaster7Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DaichoMaster7DataTable = CType(MyBase.Clone,DaichoMaster7DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DaichoMaster7DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnColumnNo = MyBase.Columns("ColumnNo")
            Me.columnSikyu_Value1 = MyBase.Columns("Sikyu_Value1")
            Me.columnSikyu_Value2 = MyBase.Columns("Sikyu_Value2")
            Me.columnSikyu_Value3 = MyBase.Columns("Sikyu_Value3")
            Me.columnSikyu_Value4 = MyBase.Columns("Sikyu_Value4")
            Me.columnSikyu_Value5 = MyBase.Columns("Sikyu_Value5")
            Me.columnSikyu_Value6 = MyBase.Columns("Sikyu_Value6")
            Me.columnSikyu_Value7 = MyBase.Columns("Sikyu_Value7")
            Me.columnTotal_Sikyu_Value = MyBase.Columns("Total_Sikyu_Value")
            Me.columnKoujyo_Value1 = MyBase.Columns("Koujyo_Value1")
            Me.columnKoujyo_Value2 = MyBase.Columns("Koujyo_Value2")
            Me.columnKoujyo_Value3 = MyBase.Columns("Koujyo_Value3")
            Me.columnKoujyo_Value4 = MyBase.Columns("Koujyo_Value4")
            Me.columnKoujyo_Value5 = MyBase.Columns("Koujyo_Value5")
            Me.columnKoujyo_Value6 = MyBase.Columns("Koujyo_Value6")
            Me.columnKoujyo_Value7 = MyBase.Columns("Koujyo_Value7")
            Me.columnTotal_Koujyo_Value = MyBase.Columns("Total_Koujyo_Value")
            Me.columnSashihikiShikyugaku = MyBase.Columns("SashihikiShikyugaku")
            Me.columnFuyouSinzoku = MyBase.Columns("FuyouSinzoku")
            Me.columnGensenKind = MyBase.Columns("GensenKind")
            Me.columnSyakaiHoken = MyBase.Columns("SyakaiHoken")
            Me.columnHyoujyunHousyu = MyBase.Columns("HyoujyunHousyu")
            Me.columnKaigoHoken = MyBase.Columns("KaigoHoken")
            Me.columnKoyouHoken = MyBase.Columns("KoyouHoken")
            Me.columnBankName = MyBase.Columns("BankName")
            Me.columnSitenName = MyBase.Columns("SitenName")
            Me.columnYokinKind = MyBase.Columns("YokinKind")
            Me.columnKozuaNo = MyBase.Columns("KozuaNo")
            Me.columnFurigana = MyBase.Columns("Furigana")
            Me.columnName = MyBase.Columns("Name")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnColumnNo = New Global.System.Data.DataColumn("ColumnNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColumnNo)
            Me.columnSikyu_Value1 = New Global.System.Data.DataColumn("Sikyu_Value1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSikyu_Value1)
            Me.columnSikyu_Value2 = New Global.System.Data.DataColumn("Sikyu_Value2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSikyu_Value2)
            Me.columnSikyu_Value3 = New Global.System.Data.DataColumn("Sikyu_Value3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSikyu_Value3)
            Me.columnSikyu_Value4 = New Global.System.Data.DataColumn("Sikyu_Value4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSikyu_Value4)
            Me.columnSikyu_Value5 = New Global.System.Data.DataColumn("Sikyu_Value5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSikyu_Value5)
            Me.columnSikyu_Value6 = New Global.System.Data.DataColumn("Sikyu_Value6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSikyu_Value6)
            Me.columnSikyu_Value7 = New Global.System.Data.DataColumn("Sikyu_Value7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSikyu_Value7)
            Me.columnTotal_Sikyu_Value = New Global.System.Data.DataColumn("Total_Sikyu_Value", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Sikyu_Value)
            Me.columnKoujyo_Value1 = New Global.System.Data.DataColumn("Koujyo_Value1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoujyo_Value1)
            Me.columnKoujyo_Value2 = New Global.System.Data.DataColumn("Koujyo_Value2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoujyo_Value2)
            Me.columnKoujyo_Value3 = New Global.System.Data.DataColumn("Koujyo_Value3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoujyo_Value3)
            Me.columnKoujyo_Value4 = New Global.System.Data.DataColumn("Koujyo_Value4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoujyo_Value4)
            Me.columnKoujyo_Value5 = New Global.System.Data.DataColumn("Koujyo_Value5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoujyo_Value5)
            Me.columnKoujyo_Value6 = New Global.System.Data.DataColumn("Koujyo_Value6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoujyo_Value6)
            Me.columnKoujyo_Value7 = New Global.System.Data.DataColumn("Koujyo_Value7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoujyo_Value7)
            Me.columnTotal_Koujyo_Value = New Global.System.Data.DataColumn("Total_Koujyo_Value", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Koujyo_Value)
            Me.columnSashihikiShikyugaku = New Global.System.Data.DataColumn("SashihikiShikyugaku", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSashihikiShikyugaku)
            Me.columnFuyouSinzoku = New Global.System.Data.DataColumn("FuyouSinzoku", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFuyouSinzoku)
            Me.columnGensenKind = New Global.System.Data.DataColumn("GensenKind", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGensenKind)
            Me.columnSyakaiHoken = New Global.System.Data.DataColumn("SyakaiHoken", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSyakaiHoken)
            Me.columnHyoujyunHousyu = New Global.System.Data.DataColumn("HyoujyunHousyu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHyoujyunHousyu)
            Me.columnKaigoHoken = New Global.System.Data.DataColumn("KaigoHoken", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaigoHoken)
            Me.columnKoyouHoken = New Global.System.Data.DataColumn("KoyouHoken", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoyouHoken)
            Me.columnBankName = New Global.System.Data.DataColumn("BankName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankName)
            Me.columnSitenName = New Global.System.Data.DataColumn("SitenName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSitenName)
            Me.columnYokinKind = New Global.System.Data.DataColumn("YokinKind", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYokinKind)
            Me.columnKozuaNo = New Global.System.Data.DataColumn("KozuaNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKozuaNo)
            Me.columnFurigana = New Global.System.Data.DataColumn("Furigana", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFurigana)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewDaichoMaster7Row() As DaichoMaster7Row
            Return CType(Me.NewRow,DaichoMaster7Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DaichoMaster7Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DaichoMaster7Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DaichoMaster7RowChangedEvent) Is Nothing) Then
                RaiseEvent DaichoMaster7RowChanged(Me, New DaichoMaster7RowChangeEvent(CType(e.Row,DaichoMaster7Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DaichoMaster7RowChangingEvent) Is Nothing) Then
                RaiseEvent DaichoMaster7RowChanging(Me, New DaichoMaster7RowChangeEvent(CType(e.Row,DaichoMaster7Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DaichoMaster7RowDeletedEvent) Is Nothing) Then
                RaiseEvent DaichoMaster7RowDeleted(Me, New DaichoMaster7RowChangeEvent(CType(e.Row,DaichoMaster7Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DaichoMaster7RowDeletingEvent) Is Nothing) Then
                RaiseEvent DaichoMaster7RowDeleting(Me, New DaichoMaster7RowChangeEvent(CType(e.Row,DaichoMaster7Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveDaichoMaster7Row(ByVal row As DaichoMaster7Row)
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
            attribute2.FixedValue = "DaichoMaster7DataTable"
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
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class DaichoMaster9DataTable
        Inherits Global.System.Data.TypedTableBase(Of DaichoMaster9Row)
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DaichoMaster9"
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
        Public ReadOnly Property ColumnNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColumnNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sikyu_Value1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSikyu_Value1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sikyu_Value2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSikyu_Value2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sikyu_Value3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSikyu_Value3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sikyu_Value4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSikyu_Value4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sikyu_Value5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSikyu_Value5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sikyu_Value6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSikyu_Value6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sikyu_Value7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSikyu_Value7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Total_Sikyu_ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Sikyu_Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Koujyo_Value1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoujyo_Value1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Koujyo_Value2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoujyo_Value2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Koujyo_Value3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoujyo_Value3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Koujyo_Value4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoujyo_Value4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Koujyo_Value5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoujyo_Value5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Koujyo_Value6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoujyo_Value6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Koujyo_Value7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoujyo_Value7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Total_Koujyo_ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Koujyo_Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SashihikiShikyugakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSashihikiShikyugaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FuyouSinzokuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFuyouSinzoku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GensenKindColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGensenKind
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SyakaiHokenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSyakaiHoken
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HyoujyunHousyuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHyoujyunHousyu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KaigoHokenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaigoHoken
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KoyouHokenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoyouHoken
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BankNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBankName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SitenNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSitenName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property YokinKindColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYokinKind
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KozuaNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKozuaNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FuriganaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFurigana
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DaichoMaster9Row
            Get
                Return CType(Me.Rows(index),DaichoMaster9Row)
            End Get
        End Property
        
        Public Event DaichoMaster9RowChanging As DaichoMaster9RowChangeEventHandler
        
        Public Event DaichoMaster9RowChanged As DaichoMaster9RowChangeEventHandler
        
        Public Event DaichoMaster9RowDeleting As DaichoMaster9RowChangeEventHandler
        
        Public Event DaichoMaster9RowDeleted As DaichoMaster9RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddDaichoMaster9Row(ByVal row As DaichoMaster9Row)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
