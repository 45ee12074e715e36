Option Strict Off
Option Explicit On

Partial Public Class ds_Kyuyo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class KyuyoMeisaiDataTable
        Inherits Global.System.Data.TypedTableBase(Of KyuyoMeisaiRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnJigyosyoName = MyBase.Columns("JigyosyoName")
            Me.columnReportTitle = MyBase.Columns("ReportTitle")
            Me.columnJugyoinName = MyBase.Columns("JugyoinName")
            Me.columnSikyu_Name2 = MyBase.Columns("Sikyu_Name2")
            Me.columnSikyu_Name3 = MyBase.Columns("Sikyu_Name3")
            Me.columnSikyu_Name4 = MyBase.Columns("Sikyu_Name4")
            Me.columnSikyu_Name5 = MyBase.Columns("Sikyu_Name5")
            Me.columnSikyu_Name6 = MyBase.Columns("Sikyu_Name6")
            Me.columnKoujyo_Name5 = MyBase.Columns("Koujyo_Name5")
            Me.columnKoujyo_Name6 = MyBase.Columns("Koujyo_Name6")
            Me.columnKoujyo_Name7 = MyBase.Columns("Koujyo_Name7")
            Me.columnSikyu_Value1 = MyBase.Columns("Sikyu_Value1")
            Me.columnSikyu_Value2 = MyBase.Columns("Sikyu_Value2")
            Me.columnSikyu_Value3 = MyBase.Columns("Sikyu_Value3")
            Me.columnSikyu_Value4 = MyBase.Columns("Sikyu_Value4")
            Me.columnSikyu_Value5 = MyBase.Columns("Sikyu_Value5")
            Me.columnSikyu_Value6 = MyBase.Columns("Sikyu_Value6")
            Me.columnSikyu_Value7 = MyBase.Columns("Sikyu_Value7")
            Me.columnKoujyo_Value1 = MyBase.Columns("Koujyo_Value1")
            Me.columnKoujyo_Value2 = MyBase.Columns("Koujyo_Value2")
            Me.columnKoujyo_Value3 = MyBase.Columns("Koujyo_Value3")
            Me.columnKoujyo_Value4 = MyBase.Columns("Koujyo_Value4")
            Me.columnKoujyo_Value5 = MyBase.Columns("Koujyo_Value5")
            Me.columnKoujyo_Value6 = MyBase.Columns("Koujyo_Value6")
            Me.columnKoujyo_Value7 = MyBase.Columns("Koujyo_Value7")
            Me.columnSikyu_ValueTotal = MyBase.Columns("Sikyu_ValueTotal")
            Me.columnKoujyo_ValueTotal = MyBase.Columns("Koujyo_ValueTotal")
            Me.columnSashihikiShikyugaku = MyBase.Columns("SashihikiShikyugaku")
            Me.columnSikyu_Name7 = MyBase.Columns("Sikyu_Name7")
            Me.columnSikyu_Name1 = MyBase.Columns("Sikyu_Name1")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnJigyosyoName = New Global.System.Data.DataColumn("JigyosyoName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyosyoName)
            Me.columnReportTitle = New Global.System.Data.DataColumn("ReportTitle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReportTitle)
            Me.columnJugyoinName = New Global.System.Data.DataColumn("JugyoinName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJugyoinName)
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
            Me.columnSikyu_ValueTotal = New Global.System.Data.DataColumn("Sikyu_ValueTotal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSikyu_ValueTotal)
            Me.columnKoujyo_ValueTotal = New Global.System.Data.DataColumn("Koujyo_ValueTotal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoujyo_ValueTotal)
            Me.columnSashihikiShikyugaku = New Global.System.Data.DataColumn("SashihikiShikyugaku", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSashihikiShikyugaku)
            Me.columnSikyu_Name7 = New Global.System.Data.DataColumn("Sikyu_Name7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSikyu_Name7)
            Me.columnSikyu_Name1 = New Global.System.Data.DataColumn("Sikyu_Name1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSikyu_Name1)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewKyuyoMeisaiRow() As KyuyoMeisaiRow
            Return CType(Me.NewRow,KyuyoMeisaiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New KyuyoMeisaiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(KyuyoMeisaiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.KyuyoMeisaiRowChangedEvent) Is Nothing) Then
                RaiseEvent KyuyoMeisaiRowChanged(Me, New KyuyoMeisaiRowChangeEvent(CType(e.Row,KyuyoMeisaiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.KyuyoMeisaiRowChangingEvent) Is Nothing) Then
                RaiseEvent KyuyoMeisaiRowChanging(Me, New KyuyoMeisaiRowChangeEvent(CType(e.Row,KyuyoMeisaiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.KyuyoMeisaiRowDeletedEvent) Is Nothing) Then
                RaiseEvent KyuyoMeisaiRowDeleted(Me, New KyuyoMeisaiRowChangeEvent(CType(e.Row,KyuyoMeisaiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.KyuyoMeisaiRowDeletingEvent) Is Nothing) Then
                RaiseEvent KyuyoMeisaiRowDeleting(Me, New KyuyoMeisaiRowChangeEvent(CType(e.Row,KyuyoMeisaiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveKyuyoMeisaiRow(ByVal row As KyuyoMeisaiRow)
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
            attribute2.FixedValue = "KyuyoMeisaiDataTable"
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
    Partial Public Class FurikomiMasterDataTable
        Inherits Global.System.Data.TypedTableBase(Of FurikomiMasterRow)
        
        Private columnNo As Global.System.Data.DataColumn
        
        Private columnBankName As Global.System.Data.DataColumn
        
        Private columnSitenName As Global.System.Data.DataColumn
        
        Private columnYokinKind As Global.System.Data.DataColumn
        
        Private columnKouzaNo As Global.System.Data.DataColumn
        
        Private columnName As Global.System.Data.DataColumn
        
        Private columnFurikomiValue As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "FurikomiMaster"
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
        Public ReadOnly Property NoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo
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
        Public ReadOnly Property KouzaNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKouzaNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FurikomiValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFurikomiValue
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As FurikomiMasterRow
            Get
                Return CType(Me.Rows(index),FurikomiMasterRow)
            End Get
        End Property
        
        Public Event FurikomiMasterRowChanging As FurikomiMasterRowChangeEventHandler
        
        Public Event FurikomiMasterRowChanged As FurikomiMasterRowChangeEventHandler
        
        Public Event FurikomiMasterRowDeleting As FurikomiMasterRowChangeEventHandler
        
        Public Event FurikomiMasterRowDeleted As FurikomiMasterRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddFurikomiMasterRow(ByVal row As FurikomiMasterRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddFurikomiMasterRow(ByVal No As String, ByVal BankName As String, ByVal SitenName As String, ByVal YokinKind As String, ByVal KouzaNo As String, ByVal Name As String, ByVal FurikomiValue As String) As FurikomiMasterRow
            Dim rowFurikomiMasterRow As FurikomiMasterRow = CType(Me.NewRow,FurikomiMasterRow)
            Dim columnValuesArray() As Object = New Object() {No, BankName, SitenName, YokinKind, KouzaNo, Name, FurikomiValue}
            rowFurikomiMasterRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFurikomiMasterRow)
            Return rowFurikomiMasterRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FurikomiMasterDataTable = CType(MyBase.Clone,FurikomiMasterDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FurikomiMasterDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnNo = MyBase.Columns("No")
            Me.columnBankName = MyBase.Columns("BankName")
            Me.columnSitenName = MyBase.Columns("SitenName")
            Me.columnYokinKind = MyBase.Columns("YokinKind")
            Me.columnKouzaNo = MyBase.Columns("KouzaNo")
            Me.columnName = MyBase.Columns("Name")
            Me.columnFurikomiValue = MyBase.Columns("FurikomiValue")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnNo = New Global.System.Data.DataColumn("No", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo)
            Me.columnBankName = New Global.System.Data.DataColumn("BankName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankName)
            Me.columnSitenName = New Global.System.Data.DataColumn("SitenName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSitenName)
            Me.columnYokinKind = New Global.System.Data.DataColumn("YokinKind", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYokinKind)
            Me.columnKouzaNo = New Global.System.Data.DataColumn("KouzaNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKouzaNo)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnFurikomiValue = New Global.System.Data.DataColumn("FurikomiValue", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFurikomiValue)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewFurikomiMasterRow() As FurikomiMasterRow
            Return CType(Me.NewRow,FurikomiMasterRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FurikomiMasterRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FurikomiMasterRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.FurikomiMasterRowChangedEvent) Is Nothing) Then
                RaiseEvent FurikomiMasterRowChanged(Me, New FurikomiMasterRowChangeEvent(CType(e.Row,FurikomiMasterRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.FurikomiMasterRowChangingEvent) Is Nothing) Then
                RaiseEvent FurikomiMasterRowChanging(Me, New FurikomiMasterRowChangeEvent(CType(e.Row,FurikomiMasterRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.FurikomiMasterRowDeletedEvent) Is Nothing) Then
                RaiseEvent FurikomiMasterRowDeleted(Me, New FurikomiMasterRowChangeEvent(CType(e.Row,FurikomiMasterRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.FurikomiMasterRowDeletingEvent) Is Nothing) Then
                RaiseEvent FurikomiMasterRowDeleting(Me, New FurikomiMasterRowChangeEvent(CType(e.Row,FurikomiMasterRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveFurikomiMasterRow(ByVal row As FurikomiMasterRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
