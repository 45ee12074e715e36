Option Strict Off
Option Explicit On

Partial Public Class ds_Kyuyo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SanteiKisoTableDataTable
        Inherits Global.System.Data.TypedTableBase(Of SanteiKisoTableRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SummaryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSummary
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AverageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAverage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Getugaku_KenkoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGetugaku_Kenko
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Getugaku_KouseiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGetugaku_Kousei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tekiyou_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTekiyou_Date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Machine_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMachine_Date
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SanteiKisoTableRow
            Get
                Return CType(Me.Rows(index),SanteiKisoTableRow)
            End Get
        End Property
        
        Public Event SanteiKisoTableRowChanging As SanteiKisoTableRowChangeEventHandler
        
        Public Event SanteiKisoTableRowChanged As SanteiKisoTableRowChangeEventHandler
        
        Public Event SanteiKisoTableRowDeleting As SanteiKisoTableRowChangeEventHandler
        
        Public Event SanteiKisoTableRowDeleted As SanteiKisoTableRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSanteiKisoTableRow(ByVal row As SanteiKisoTableRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSanteiKisoTableRow( _
                    ByVal CompanyName As String,  _
                    ByVal ProcYear As String,  _
                    ByVal EmployeeName As String,  _
                    ByVal Birthday As String,  _
                    ByVal Housyu_Kenko As Decimal,  _
                    ByVal Housyu_Kousei As Decimal,  _
                    ByVal Taisyou_Month1 As String,  _
                    ByVal Taisyou_Month2 As String,  _
                    ByVal Taisyou_Month3 As String,  _
                    ByVal Kiso_Day1 As String,  _
                    ByVal Kiso_Day2 As String,  _
                    ByVal Kiso_Day3 As String,  _
                    ByVal Total_Payment1 As Decimal,  _
                    ByVal Total_Payment2 As Decimal,  _
                    ByVal Total_Payment3 As Decimal,  _
                    ByVal Summary As Decimal,  _
                    ByVal Average As Decimal,  _
                    ByVal Getugaku_Kenko As Decimal,  _
                    ByVal Getugaku_Kousei As Decimal,  _
                    ByVal Tekiyou_Date As String,  _
                    ByVal Machine_Date As String,  _
                    ByVal Wareki As String) As SanteiKisoTableRow
            Dim rowSanteiKisoTableRow As SanteiKisoTableRow = CType(Me.NewRow,SanteiKisoTableRow)
            Dim columnValuesArray() As Object = New Object() {CompanyName, ProcYear, EmployeeName, Birthday, Housyu_Kenko, Housyu_Kousei, Taisyou_Month1, Taisyou_Month2, Taisyou_Month3, Kiso_Day1, Kiso_Day2, Kiso_Day3, Total_Payment1, Total_Payment2, Total_Payment3, Summary, Average, Getugaku_Kenko, Getugaku_Kousei, Tekiyou_Date, Machine_Date, Wareki}
            rowSanteiKisoTableRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSanteiKisoTableRow)
            Return rowSanteiKisoTableRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SanteiKisoTableDataTable = CType(MyBase.Clone,SanteiKisoTableDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SanteiKisoTableDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCompanyName = MyBase.Columns("CompanyName")
            Me.columnProcYear = MyBase.Columns("ProcYear")
            Me.columnEmployeeName = MyBase.Columns("EmployeeName")
            Me.columnBirthday = MyBase.Columns("Birthday")
            Me.columnHousyu_Kenko = MyBase.Columns("Housyu_Kenko")
            Me.columnHousyu_Kousei = MyBase.Columns("Housyu_Kousei")
            Me.columnTaisyou_Month1 = MyBase.Columns("Taisyou_Month1")
            Me.columnTaisyou_Month2 = MyBase.Columns("Taisyou_Month2")
            Me.columnTaisyou_Month3 = MyBase.Columns("Taisyou_Month3")
            Me.columnKiso_Day1 = MyBase.Columns("Kiso_Day1")
            Me.columnKiso_Day2 = MyBase.Columns("Kiso_Day2")
            Me.columnKiso_Day3 = MyBase.Columns("Kiso_Day3")
            Me.columnTotal_Payment1 = MyBase.Columns("Total_Payment1")
            Me.columnTotal_Payment2 = MyBase.Columns("Total_Payment2")
            Me.columnTotal_Payment3 = MyBase.Columns("Total_Payment3")
            Me.columnSummary = MyBase.Columns("Summary")
            Me.columnAverage = MyBase.Columns("Average")
            Me.columnGetugaku_Kenko = MyBase.Columns("Getugaku_Kenko")
            Me.columnGetugaku_Kousei = MyBase.Columns("Getugaku_Kousei")
            Me.columnTekiyou_Date = MyBase.Columns("Tekiyou_Date")
            Me.columnMachine_Date = MyBase.Columns("Machine_Date")
            Me.columnWareki = MyBase.Columns("Wareki")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCompanyName = New Global.System.Data.DataColumn("CompanyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyName)
            Me.columnProcYear = New Global.System.Data.DataColumn("ProcYear", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProcYear)
            Me.columnEmployeeName = New Global.System.Data.DataColumn("EmployeeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployeeName)
            Me.columnBirthday = New Global.System.Data.DataColumn("Birthday", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBirthday)
            Me.columnHousyu_Kenko = New Global.System.Data.DataColumn("Housyu_Kenko", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHousyu_Kenko)
            Me.columnHousyu_Kousei = New Global.System.Data.DataColumn("Housyu_Kousei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHousyu_Kousei)
            Me.columnTaisyou_Month1 = New Global.System.Data.DataColumn("Taisyou_Month1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaisyou_Month1)
            Me.columnTaisyou_Month2 = New Global.System.Data.DataColumn("Taisyou_Month2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaisyou_Month2)
            Me.columnTaisyou_Month3 = New Global.System.Data.DataColumn("Taisyou_Month3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaisyou_Month3)
            Me.columnKiso_Day1 = New Global.System.Data.DataColumn("Kiso_Day1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKiso_Day1)
            Me.columnKiso_Day2 = New Global.System.Data.DataColumn("Kiso_Day2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKiso_Day2)
            Me.columnKiso_Day3 = New Global.System.Data.DataColumn("Kiso_Day3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKiso_Day3)
            Me.columnTotal_Payment1 = New Global.System.Data.DataColumn("Total_Payment1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Payment1)
            Me.columnTotal_Payment2 = New Global.System.Data.DataColumn("Total_Payment2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Payment2)
            Me.columnTotal_Payment3 = New Global.System.Data.DataColumn("Total_Payment3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Payment3)
            Me.columnSummary = New Global.System.Data.DataColumn("Summary", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSummary)
            Me.columnAverage = New Global.System.Data.DataColumn("Average", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAverage)
            Me.columnGetugaku_Kenko = New Global.System.Data.DataColumn("Getugaku_Kenko", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGetugaku_Kenko)
            Me.columnGetugaku_Kousei = New Global.System.Data.DataColumn("Getugaku_Kousei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGetugaku_Kousei)
            Me.columnTekiyou_Date = New Global.System.Data.DataColumn("Tekiyou_Date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTekiyou_Date)
            Me.columnMachine_Date = New Global.System.Data.DataColumn("Machine_Date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMachine_Date)
            Me.columnWareki = New Global.System.Data.DataColumn("Wareki", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWareki)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSanteiKisoTableRow() As SanteiKisoTableRow
            Return CType(Me.NewRow,SanteiKisoTableRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SanteiKisoTableRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SanteiKisoTableRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SanteiKisoTableRowChangedEvent) Is Nothing) Then
                RaiseEvent SanteiKisoTableRowChanged(Me, New SanteiKisoTableRowChangeEvent(CType(e.Row,SanteiKisoTableRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SanteiKisoTableRowChangingEvent) Is Nothing) Then
                RaiseEvent SanteiKisoTableRowChanging(Me, New SanteiKisoTableRowChangeEvent(CType(e.Row,SanteiKisoTableRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SanteiKisoTableRowDeletedEvent) Is Nothing) Then
                RaiseEvent SanteiKisoTableRowDeleted(Me, New SanteiKisoTableRowChangeEvent(CType(e.Row,SanteiKisoTableRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SanteiKisoTableRowDeletingEvent) Is Nothing) Then
                RaiseEvent SanteiKisoTableRowDeleting(Me, New SanteiKisoTableRowChangeEvent(CType(e.Row,SanteiKisoTableRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSanteiKisoTableRow(ByVal row As SanteiKisoTableRow)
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
            attribute2.FixedValue = "SanteiKisoTableDataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class _GenTyoushuboDataTable
        Inherits Global.System.Data.TypedTableBase(Of _GenTyoushuboRow)
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "GenTyoushubo"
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As _GenTyoushuboRow
            Get
                Return CType(Me.Rows(index),_GenTyoushuboRow)
            End Get
        End Property
        
        Public Event _GenTyoushuboRowChanging As _GenTyoushuboRowChangeEventHandler
        
        Public Event _GenTyoushuboRowChanged As _GenTyoushuboRowChangeEventHandler
        
        Public Event _GenTyoushuboRowDeleting As _GenTyoushuboRowChangeEventHandler
        
        Public Event _GenTyoushuboRowDeleted As _GenTyoushuboRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Add_GenTyoushuboRow(ByVal row As _GenTyoushuboRow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
