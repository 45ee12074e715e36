Option Strict Off
Option Explicit On

Partial Public Class ds_Kyuyo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class KinsyuTableDataTable
        Inherits Global.System.Data.TypedTableBase(Of KinsyuTableRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnEmployeeName = New Global.System.Data.DataColumn("EmployeeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployeeName)
            Me.columnTotalPayment = New Global.System.Data.DataColumn("TotalPayment", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalPayment)
            Me.column10kYen = New Global.System.Data.DataColumn("10kYen", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.column10kYen.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column10kYen")
            Me.column10kYen.ExtendedProperties.Add("Generator_UserColumnName", "10kYen")
            MyBase.Columns.Add(Me.column10kYen)
            Me.column5kYen = New Global.System.Data.DataColumn("5kYen", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.column5kYen.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column5kYen")
            Me.column5kYen.ExtendedProperties.Add("Generator_UserColumnName", "5kYen")
            MyBase.Columns.Add(Me.column5kYen)
            Me.column1kYen = New Global.System.Data.DataColumn("1kYen", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.column1kYen.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column1kYen")
            Me.column1kYen.ExtendedProperties.Add("Generator_UserColumnName", "1kYen")
            MyBase.Columns.Add(Me.column1kYen)
            Me.column500Yen = New Global.System.Data.DataColumn("500Yen", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.column500Yen.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column500Yen")
            Me.column500Yen.ExtendedProperties.Add("Generator_UserColumnName", "500Yen")
            MyBase.Columns.Add(Me.column500Yen)
            Me.column100Yen = New Global.System.Data.DataColumn("100Yen", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.column100Yen.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column100Yen")
            Me.column100Yen.ExtendedProperties.Add("Generator_UserColumnName", "100Yen")
            MyBase.Columns.Add(Me.column100Yen)
            Me.column50Yen = New Global.System.Data.DataColumn("50Yen", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.column50Yen.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column50Yen")
            Me.column50Yen.ExtendedProperties.Add("Generator_UserColumnName", "50Yen")
            MyBase.Columns.Add(Me.column50Yen)
            Me.column10Yen = New Global.System.Data.DataColumn("10Yen", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.column10Yen.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column10Yen")
            Me.column10Yen.ExtendedProperties.Add("Generator_UserColumnName", "10Yen")
            MyBase.Columns.Add(Me.column10Yen)
            Me.column5Yen = New Global.System.Data.DataColumn("5Yen", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.column5Yen.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column5Yen")
            Me.column5Yen.ExtendedProperties.Add("Generator_UserColumnName", "5Yen")
            MyBase.Columns.Add(Me.column5Yen)
            Me.column1Yen = New Global.System.Data.DataColumn("1Yen", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.column1Yen.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column1Yen")
            Me.column1Yen.ExtendedProperties.Add("Generator_UserColumnName", "1Yen")
            MyBase.Columns.Add(Me.column1Yen)
            Me.column10kCnt = New Global.System.Data.DataColumn("10kCnt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.column10kCnt.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column10kCnt")
            Me.column10kCnt.ExtendedProperties.Add("Generator_UserColumnName", "10kCnt")
            MyBase.Columns.Add(Me.column10kCnt)
            Me.column5kCnt = New Global.System.Data.DataColumn("5kCnt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.column5kCnt.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column5kCnt")
            Me.column5kCnt.ExtendedProperties.Add("Generator_UserColumnName", "5kCnt")
            MyBase.Columns.Add(Me.column5kCnt)
            Me.column1kCnt = New Global.System.Data.DataColumn("1kCnt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.column1kCnt.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column1kCnt")
            Me.column1kCnt.ExtendedProperties.Add("Generator_UserColumnName", "1kCnt")
            MyBase.Columns.Add(Me.column1kCnt)
            Me.column500Cnt = New Global.System.Data.DataColumn("500Cnt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.column500Cnt.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column500Cnt")
            Me.column500Cnt.ExtendedProperties.Add("Generator_UserColumnName", "500Cnt")
            MyBase.Columns.Add(Me.column500Cnt)
            Me.column100Cnt = New Global.System.Data.DataColumn("100Cnt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.column100Cnt.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column100Cnt")
            Me.column100Cnt.ExtendedProperties.Add("Generator_UserColumnName", "100Cnt")
            MyBase.Columns.Add(Me.column100Cnt)
            Me.column50Cnt = New Global.System.Data.DataColumn("50Cnt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.column50Cnt.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column50Cnt")
            Me.column50Cnt.ExtendedProperties.Add("Generator_UserColumnName", "50Cnt")
            MyBase.Columns.Add(Me.column50Cnt)
            Me.column10Cnt = New Global.System.Data.DataColumn("10Cnt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.column10Cnt.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column10Cnt")
            Me.column10Cnt.ExtendedProperties.Add("Generator_UserColumnName", "10Cnt")
            MyBase.Columns.Add(Me.column10Cnt)
            Me.column5Cnt = New Global.System.Data.DataColumn("5Cnt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.column5Cnt.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column5Cnt")
            Me.column5Cnt.ExtendedProperties.Add("Generator_UserColumnName", "5Cnt")
            MyBase.Columns.Add(Me.column5Cnt)
            Me.column1Cnt = New Global.System.Data.DataColumn("1Cnt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.column1Cnt.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column1Cnt")
            Me.column1Cnt.ExtendedProperties.Add("Generator_UserColumnName", "1Cnt")
            MyBase.Columns.Add(Me.column1Cnt)
            Me.columnCompanyName = New Global.System.Data.DataColumn("CompanyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyName)
            Me.columnProcDate = New Global.System.Data.DataColumn("ProcDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProcDate)
            Me.columnPayDate = New Global.System.Data.DataColumn("PayDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayDate)
            Me.columnOutputDate = New Global.System.Data.DataColumn("OutputDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOutputDate)
            Me.columnWareki = New Global.System.Data.DataColumn("Wareki", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWareki)
            Me.columnEmployeeName.Caption = "CompanyName"
            Me.columnTotalPayment.Caption = "ProcessDate"
            Me.column10kYen.Caption = "OutputDate"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewKinsyuTableRow() As KinsyuTableRow
            Return CType(Me.NewRow,KinsyuTableRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New KinsyuTableRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(KinsyuTableRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent KinsyuTableRowChanged(Me, New KinsyuTableRowChangeEvent(CType(e.Row,KinsyuTableRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent KinsyuTableRowChanging(Me, New KinsyuTableRowChangeEvent(CType(e.Row,KinsyuTableRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent KinsyuTableRowDeleted(Me, New KinsyuTableRowChangeEvent(CType(e.Row,KinsyuTableRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent KinsyuTableRowDeleting(Me, New KinsyuTableRowChangeEvent(CType(e.Row,KinsyuTableRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveKinsyuTableRow(ByVal row As KinsyuTableRow)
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
            attribute2.FixedValue = "KinsyuTableDataTable"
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
    Partial Public Class NenkanKyuyoShiharaiDataTable
        Inherits Global.System.Data.TypedTableBase(Of NenkanKyuyoShiharaiRow)
        
        Private columnJigyoshoNM As Global.System.Data.DataColumn
        
        Private columnSyoriYYYY As Global.System.Data.DataColumn
        
        Private columnShainCD As Global.System.Data.DataColumn
        
        Private columnShainNM As Global.System.Data.DataColumn
        
        Private columnSouShikyugaku As Global.System.Data.DataColumn
        
        Private columnHikazeigaku As Global.System.Data.DataColumn
        
        Private columnShakaihoken As Global.System.Data.DataColumn
        
        Private columnGensentyoushu As Global.System.Data.DataColumn
        
        Private columnNenzeigaku As Global.System.Data.DataColumn
        
        Private columnWareki As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "NenkanKyuyoShiharai"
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
        Public ReadOnly Property SyoriYYYYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSyoriYYYY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ShainCDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShainCD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ShainNMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShainNM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SouShikyugakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSouShikyugaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HikazeigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHikazeigaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ShakaihokenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShakaihoken
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GensentyoushuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGensentyoushu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NenzeigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNenzeigaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WarekiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWareki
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As NenkanKyuyoShiharaiRow
            Get
                Return CType(Me.Rows(index),NenkanKyuyoShiharaiRow)
            End Get
        End Property
        
        Public Event NenkanKyuyoShiharaiRowChanging As NenkanKyuyoShiharaiRowChangeEventHandler
        
        Public Event NenkanKyuyoShiharaiRowChanged As NenkanKyuyoShiharaiRowChangeEventHandler
        
        Public Event NenkanKyuyoShiharaiRowDeleting As NenkanKyuyoShiharaiRowChangeEventHandler
        
        Public Event NenkanKyuyoShiharaiRowDeleted As NenkanKyuyoShiharaiRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddNenkanKyuyoShiharaiRow(ByVal row As NenkanKyuyoShiharaiRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddNenkanKyuyoShiharaiRow(ByVal JigyoshoNM As String, ByVal SyoriYYYY As String, ByVal ShainCD As String, ByVal ShainNM As String, ByVal SouShikyugaku As Long, ByVal Hikazeigaku As Long, ByVal Shakaihoken As Long, ByVal Gensentyoushu As Long, ByVal Nenzeigaku As Long, ByVal Wareki As String) As NenkanKyuyoShiharaiRow
            Dim rowNenkanKyuyoShiharaiRow As NenkanKyuyoShiharaiRow = CType(Me.NewRow,NenkanKyuyoShiharaiRow)
            Dim columnValuesArray() As Object = New Object() {JigyoshoNM, SyoriYYYY, ShainCD, ShainNM, SouShikyugaku, Hikazeigaku, Shakaihoken, Gensentyoushu, Nenzeigaku, Wareki}
            rowNenkanKyuyoShiharaiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowNenkanKyuyoShiharaiRow)
            Return rowNenkanKyuyoShiharaiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As NenkanKyuyoShiharaiDataTable = CType(MyBase.Clone,NenkanKyuyoShiharaiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New NenkanKyuyoShiharaiDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnJigyoshoNM = MyBase.Columns("JigyoshoNM")
            Me.columnSyoriYYYY = MyBase.Columns("SyoriYYYY")
            Me.columnShainCD = MyBase.Columns("ShainCD")
            Me.columnShainNM = MyBase.Columns("ShainNM")
            Me.columnSouShikyugaku = MyBase.Columns("SouShikyugaku")
            Me.columnHikazeigaku = MyBase.Columns("Hikazeigaku")
            Me.columnShakaihoken = MyBase.Columns("Shakaihoken")
            Me.columnGensentyoushu = MyBase.Columns("Gensentyoushu")
            Me.columnNenzeigaku = MyBase.Columns("Nenzeigaku")
            Me.columnWareki = MyBase.Columns("Wareki")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnJigyoshoNM = New Global.System.Data.DataColumn("JigyoshoNM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoshoNM)
            Me.columnSyoriYYYY = New Global.System.Data.DataColumn("SyoriYYYY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSyoriYYYY)
            Me.columnShainCD = New Global.System.Data.DataColumn("ShainCD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShainCD)
            Me.columnShainNM = New Global.System.Data.DataColumn("ShainNM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShainNM)
            Me.columnSouShikyugaku = New Global.System.Data.DataColumn("SouShikyugaku", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSouShikyugaku)
            Me.columnHikazeigaku = New Global.System.Data.DataColumn("Hikazeigaku", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHikazeigaku)
            Me.columnShakaihoken = New Global.System.Data.DataColumn("Shakaihoken", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShakaihoken)
            Me.columnGensentyoushu = New Global.System.Data.DataColumn("Gensentyoushu", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGensentyoushu)
            Me.columnNenzeigaku = New Global.System.Data.DataColumn("Nenzeigaku", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNenzeigaku)
            Me.columnWareki = New Global.System.Data.DataColumn("Wareki", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWareki)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewNenkanKyuyoShiharaiRow() As NenkanKyuyoShiharaiRow
            Return CType(Me.NewRow,NenkanKyuyoShiharaiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New NenkanKyuyoShiharaiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(NenkanKyuyoShiharaiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent NenkanKyuyoShiharaiRowChanged(Me, New NenkanKyuyoShiharaiRowChangeEvent(CType(e.Row,NenkanKyuyoShiharaiRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent NenkanKyuyoShiharaiRowChanging(Me, New NenkanKyuyoShiharaiRowChangeEvent(CType(e.Row,NenkanKyuyoShiharaiRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent NenkanKyuyoShiharaiRowDeleted(Me, New NenkanKyuyoShiharaiRowChangeEvent(CType(e.Row,NenkanKyuyoShiharaiRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent NenkanKyuyoShiharaiRowDeleting(Me, New NenkanKyuyoShiharaiRowChangeEvent(CType(e.Row,NenkanKyuyoShiharaiRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveNenkanKyuyoShiharaiRow(ByVal row As NenkanKyuyoShiharaiRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
