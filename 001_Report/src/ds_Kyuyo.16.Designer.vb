Option Strict Off
Option Explicit On

Partial Public Class ds_Kyuyo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ShukinTableDataTable
        Inherits Global.System.Data.TypedTableBase(Of ShukinTableRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ShukinTableDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnJigyoshoNM = MyBase.Columns("JigyoshoNM")
            Me.columnJyouyoNinzu = MyBase.Columns("JyouyoNinzu")
            Me.columnJyouyoKingaku = MyBase.Columns("JyouyoKingaku")
            Me.columnYakuinNinzu = MyBase.Columns("YakuinNinzu")
            Me.columnYakuinKingaku = MyBase.Columns("YakuinKingaku")
            Me.columnRinjiNinzu = MyBase.Columns("RinjiNinzu")
            Me.columnRinjiKingaku = MyBase.Columns("RinjiKingaku")
            Me.columnShukkoNinzu = MyBase.Columns("ShukkoNinzu")
            Me.columnShukkoKingaku = MyBase.Columns("ShukkoKingaku")
            Me.columnR_TotalNinzu = MyBase.Columns("R_TotalNinzu")
            Me.columnR_TotalKingaku = MyBase.Columns("R_TotalKingaku")
            Me.columnHihokenNinzu = MyBase.Columns("HihokenNinzu")
            Me.columnHihokenKingaku = MyBase.Columns("HihokenKingaku")
            Me.columnYakuinhokenNinzu = MyBase.Columns("YakuinhokenNinzu")
            Me.columnYakuinhokenKingaku = MyBase.Columns("YakuinhokenKingaku")
            Me.columnK_TotalNinzu = MyBase.Columns("K_TotalNinzu")
            Me.columnK_TotalKingaku = MyBase.Columns("K_TotalKingaku")
            Me.columnKoureishaNinzu = MyBase.Columns("KoureishaNinzu")
            Me.columnKoureishaKingaku = MyBase.Columns("KoureishaKingaku")
            Me.columnSyoriNengetsu = MyBase.Columns("SyoriNengetsu")
            Me.columnKaishi_YYYY = MyBase.Columns("Kaishi_YYYY")
            Me.columnKaishi_MM = MyBase.Columns("Kaishi_MM")
            Me.columnEnd_YYYY = MyBase.Columns("End_YYYY")
            Me.columnEnd_MM = MyBase.Columns("End_MM")
            Me.columnWareki_1 = MyBase.Columns("Wareki_1")
            Me.columnWareki_2 = MyBase.Columns("Wareki_2")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnJigyoshoNM = New Global.System.Data.DataColumn("JigyoshoNM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoshoNM)
            Me.columnJyouyoNinzu = New Global.System.Data.DataColumn("JyouyoNinzu", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJyouyoNinzu)
            Me.columnJyouyoKingaku = New Global.System.Data.DataColumn("JyouyoKingaku", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJyouyoKingaku)
            Me.columnYakuinNinzu = New Global.System.Data.DataColumn("YakuinNinzu", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYakuinNinzu)
            Me.columnYakuinKingaku = New Global.System.Data.DataColumn("YakuinKingaku", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYakuinKingaku)
            Me.columnRinjiNinzu = New Global.System.Data.DataColumn("RinjiNinzu", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRinjiNinzu)
            Me.columnRinjiKingaku = New Global.System.Data.DataColumn("RinjiKingaku", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRinjiKingaku)
            Me.columnShukkoNinzu = New Global.System.Data.DataColumn("ShukkoNinzu", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShukkoNinzu)
            Me.columnShukkoKingaku = New Global.System.Data.DataColumn("ShukkoKingaku", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShukkoKingaku)
            Me.columnR_TotalNinzu = New Global.System.Data.DataColumn("R_TotalNinzu", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnR_TotalNinzu)
            Me.columnR_TotalKingaku = New Global.System.Data.DataColumn("R_TotalKingaku", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnR_TotalKingaku)
            Me.columnHihokenNinzu = New Global.System.Data.DataColumn("HihokenNinzu", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHihokenNinzu)
            Me.columnHihokenKingaku = New Global.System.Data.DataColumn("HihokenKingaku", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHihokenKingaku)
            Me.columnYakuinhokenNinzu = New Global.System.Data.DataColumn("YakuinhokenNinzu", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYakuinhokenNinzu)
            Me.columnYakuinhokenKingaku = New Global.System.Data.DataColumn("YakuinhokenKingaku", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYakuinhokenKingaku)
            Me.columnK_TotalNinzu = New Global.System.Data.DataColumn("K_TotalNinzu", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnK_TotalNinzu)
            Me.columnK_TotalKingaku = New Global.System.Data.DataColumn("K_TotalKingaku", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnK_TotalKingaku)
            Me.columnKoureishaNinzu = New Global.System.Data.DataColumn("KoureishaNinzu", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoureishaNinzu)
            Me.columnKoureishaKingaku = New Global.System.Data.DataColumn("KoureishaKingaku", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoureishaKingaku)
            Me.columnSyoriNengetsu = New Global.System.Data.DataColumn("SyoriNengetsu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSyoriNengetsu)
            Me.columnKaishi_YYYY = New Global.System.Data.DataColumn("Kaishi_YYYY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaishi_YYYY)
            Me.columnKaishi_MM = New Global.System.Data.DataColumn("Kaishi_MM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaishi_MM)
            Me.columnEnd_YYYY = New Global.System.Data.DataColumn("End_YYYY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnd_YYYY)
            Me.columnEnd_MM = New Global.System.Data.DataColumn("End_MM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnd_MM)
            Me.columnWareki_1 = New Global.System.Data.DataColumn("Wareki_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWareki_1)
            Me.columnWareki_2 = New Global.System.Data.DataColumn("Wareki_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWareki_2)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewShukinTableRow() As ShukinTableRow
            Return CType(Me.NewRow,ShukinTableRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ShukinTableRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ShukinTableRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ShukinTableRowChangedEvent) Is Nothing) Then
                RaiseEvent ShukinTableRowChanged(Me, New ShukinTableRowChangeEvent(CType(e.Row,ShukinTableRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ShukinTableRowChangingEvent) Is Nothing) Then
                RaiseEvent ShukinTableRowChanging(Me, New ShukinTableRowChangeEvent(CType(e.Row,ShukinTableRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ShukinTableRowDeletedEvent) Is Nothing) Then
                RaiseEvent ShukinTableRowDeleted(Me, New ShukinTableRowChangeEvent(CType(e.Row,ShukinTableRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ShukinTableRowDeletingEvent) Is Nothing) Then
                RaiseEvent ShukinTableRowDeleting(Me, New ShukinTableRowChangeEvent(CType(e.Row,ShukinTableRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveShukinTableRow(ByVal row As ShukinTableRow)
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
            attribute2.FixedValue = "ShukinTableDataTable"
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
    Partial Public Class KinsyuTableDataTable
        Inherits Global.System.Data.TypedTableBase(Of KinsyuTableRow)
        
        Private columnEmployeeName As Global.System.Data.DataColumn
        
        Private columnTotalPayment As Global.System.Data.DataColumn
        
        Private column10kYen As Global.System.Data.DataColumn
        
        Private column5kYen As Global.System.Data.DataColumn
        
        Private column1kYen As Global.System.Data.DataColumn
        
        Private column500Yen As Global.System.Data.DataColumn
        
        Private column100Yen As Global.System.Data.DataColumn
        
        Private column50Yen As Global.System.Data.DataColumn
        
        Private column10Yen As Global.System.Data.DataColumn
        
        Private column5Yen As Global.System.Data.DataColumn
        
        Private column1Yen As Global.System.Data.DataColumn
        
        Private column10kCnt As Global.System.Data.DataColumn
        
        Private column5kCnt As Global.System.Data.DataColumn
        
        Private column1kCnt As Global.System.Data.DataColumn
        
        Private column500Cnt As Global.System.Data.DataColumn
        
        Private column100Cnt As Global.System.Data.DataColumn
        
        Private column50Cnt As Global.System.Data.DataColumn
        
        Private column10Cnt As Global.System.Data.DataColumn
        
        Private column5Cnt As Global.System.Data.DataColumn
        
        Private column1Cnt As Global.System.Data.DataColumn
        
        Private columnCompanyName As Global.System.Data.DataColumn
        
        Private columnProcDate As Global.System.Data.DataColumn
        
        Private columnPayDate As Global.System.Data.DataColumn
        
        Private columnOutputDate As Global.System.Data.DataColumn
        
        Private columnWareki As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "KinsyuTable"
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
        Public ReadOnly Property EmployeeNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployeeName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TotalPaymentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalPayment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _10kYenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column10kYen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _5kYenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column5kYen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _1kYenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column1kYen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _500YenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column500Yen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _100YenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column100Yen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _50YenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column50Yen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _10YenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column10Yen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _5YenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column5Yen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _1YenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column1Yen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _10kCntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column10kCnt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _5kCntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column5kCnt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _1kCntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column1kCnt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _500CntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column500Cnt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _100CntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column100Cnt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _50CntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column50Cnt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _10CntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column10Cnt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _5CntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column5Cnt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _1CntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column1Cnt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CompanyNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProcDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProcDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PayDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OutputDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOutputDate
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As KinsyuTableRow
            Get
                Return CType(Me.Rows(index),KinsyuTableRow)
            End Get
        End Property
        
        Public Event KinsyuTableRowChanging As KinsyuTableRowChangeEventHandler
        
        Public Event KinsyuTableRowChanged As KinsyuTableRowChangeEventHandler
        
        Public Event KinsyuTableRowDeleting As KinsyuTableRowChangeEventHandler
        
        Public Event KinsyuTableRowDeleted As KinsyuTableRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddKinsyuTableRow(ByVal row As KinsyuTableRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddKinsyuTableRow( _
                    ByVal EmployeeName As String,  _
                    ByVal TotalPayment As Decimal,  _
                    ByVal _10kYen As Decimal,  _
                    ByVal _5kYen As Decimal,  _
                    ByVal _1kYen As Decimal,  _
                    ByVal _500Yen As Decimal,  _
                    ByVal _100Yen As Decimal,  _
                    ByVal _50Yen As Decimal,  _
                    ByVal _10Yen As Decimal,  _
                    ByVal _5Yen As Decimal,  _
                    ByVal _1Yen As Decimal,  _
                    ByVal _10kCnt As Decimal,  _
                    ByVal _5kCnt As Decimal,  _
                    ByVal _1kCnt As Decimal,  _
                    ByVal _500Cnt As Decimal,  _
                    ByVal _100Cnt As Decimal,  _
                    ByVal _50Cnt As Decimal,  _
                    ByVal _10Cnt As Decimal,  _
                    ByVal _5Cnt As Decimal,  _
                    ByVal _1Cnt As Decimal,  _
                    ByVal CompanyName As String,  _
                    ByVal ProcDate As String,  _
                    ByVal PayDate As String,  _
                    ByVal OutputDate As String,  _
                    ByVal Wareki As String) As KinsyuTableRow
            Dim rowKinsyuTableRow As KinsyuTableRow = CType(Me.NewRow,KinsyuTableRow)
            Dim columnValuesArray() As Object = New Object() {EmployeeName, TotalPayment, _10kYen, _5kYen, _1kYen, _500Yen, _100Yen, _50Yen, _10Yen, _5Yen, _1Yen, _10kCnt, _5kCnt, _1kCnt, _500Cnt, _100Cnt, _50Cnt, _10Cnt, _5Cnt, _1Cnt, CompanyName, ProcDate, PayDate, OutputDate, Wareki}
            rowKinsyuTableRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowKinsyuTableRow)
            Return rowKinsyuTableRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As KinsyuTableDataTable = CType(MyBase.Clone,KinsyuTableDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New KinsyuTableDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnEmployeeName = MyBase.Columns("EmployeeName")
            Me.columnTotalPayment = MyBase.Columns("TotalPayment")
            Me.column10kYen = MyBase.Columns("10kYen")
            Me.column5kYen = MyBase.Columns("5kYen")
            Me.column1kYen = MyBase.Columns("1kYen")
            Me.column500Yen = MyBase.Columns("500Yen")
            Me.column100Yen = MyBase.Columns("100Yen")
            Me.column50Yen = MyBase.Columns("50Yen")
            Me.column10Yen = MyBase.Columns("10Yen")
            Me.column5Yen = MyBase.Columns("5Yen")
            Me.column1Yen = MyBase.Columns("1Yen")
            Me.column10kCnt = MyBase.Columns("10kCnt")
            Me.column5kCnt = MyBase.Columns("5kCnt")
            Me.column1kCnt = MyBase.Columns("1kCnt")
            Me.column500Cnt = MyBase.Columns("500Cnt")
            Me.column100Cnt = MyBase.Columns("100Cnt")
            Me.column50Cnt = MyBase.Columns("50Cnt")
            Me.column10Cnt = MyBase.Columns("10Cnt")
            Me.column5Cnt = MyBase.Columns("5Cnt")
            Me.column1Cnt = MyBase.Columns("1Cnt")
            Me.columnCompanyName = MyBase.Columns("CompanyName")
            Me.columnProcDate = MyBase.Columns("ProcDate")
            Me.columnPayDate = MyBase.Columns("PayDate")
            Me.columnOutputDate = MyBase.Columns("OutputDate")
            Me.columnWareki = MyBase.Columns("Wareki")
        End Sub
        
    End Class
    
End Class
