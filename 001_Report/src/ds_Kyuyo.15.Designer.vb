Partial Public Class ds_Kyuyo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DaichoMaster8DataTable
        Inherits Global.System.Data.TypedTableBase(Of DaichoMaster8Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddDaichoMaster8Row(ByVal ColumnNo As String, ByVal Sikyu_Value1 As String, ByVal Sikyu_Value2 As String, ByVal Sikyu_Value3 As String, ByVal Sikyu_Value4 As String, ByVal Sikyu_Value5 As String, ByVal Sikyu_Value6 As String, ByVal Sikyu_Value7 As String, ByVal Total_Sikyu_Value As String, ByVal Koujyo_Value1 As String, ByVal Koujyo_Value2 As String, ByVal Koujyo_Value3 As String, ByVal Koujyo_Value4 As String, ByVal Koujyo_Value5 As String, ByVal Koujyo_Value6 As String, ByVal Koujyo_Value7 As String, ByVal Total_Koujyo_Value As String, ByVal SashihikiShikyugaku As String, ByVal FuyouSinzoku As String, ByVal GensenKind As String, ByVal SyakaiHoken As String, ByVal HyoujyunHousyu As String, ByVal KaigoHoken As String, ByVal KoyouHoken As String, ByVal BankName As String, ByVal SitenName As String, ByVal YokinKind As String, ByVal KozuaNo As String, ByVal Furigana As String, ByVal Name As String) As DaichoMaster8Row
            Dim rowDaichoMaster8Row As DaichoMaster8Row = CType(Me.NewRow,DaichoMaster8Row)
            Dim columnValuesArray() As Object = New Object() {ColumnNo, Sikyu_Value1, Sikyu_Value2, Sikyu_Value3, Sikyu_Value4, Sikyu_Value5, Sikyu_Value6, Sikyu_Value7, Total_Sikyu_Value, Koujyo_Value1, Koujyo_Value2, Koujyo_Value3, Koujyo_Value4, Koujyo_Value5, Koujyo_Value6, Koujyo_Value7, Total_Koujyo_Value, SashihikiShikyugaku, FuyouSinzoku, GensenKind, SyakaiHoken, HyoujyunHousyu, KaigoHoken, KoyouHoken, BankName, SitenName, YokinKind, KozuaNo, Furigana, Name}
            rowDaichoMaster8Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowDaichoMaster8Row)
            Return rowDaichoMaster8Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DaichoMaster8DataTable = CType(MyBase.Clone,DaichoMaster8DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DaichoMaster8DataTable()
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
        Public Function NewDaichoMaster8Row() As DaichoMaster8Row
            Return CType(Me.NewRow,DaichoMaster8Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DaichoMaster8Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DaichoMaster8Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DaichoMaster8RowChangedEvent) Is Nothing) Then
                RaiseEvent DaichoMaster8RowChanged(Me, New DaichoMaster8RowChangeEvent(CType(e.Row,DaichoMaster8Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DaichoMaster8RowChangingEvent) Is Nothing) Then
                RaiseEvent DaichoMaster8RowChanging(Me, New DaichoMaster8RowChangeEvent(CType(e.Row,DaichoMaster8Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DaichoMaster8RowDeletedEvent) Is Nothing) Then
                RaiseEvent DaichoMaster8RowDeleted(Me, New DaichoMaster8RowChangeEvent(CType(e.Row,DaichoMaster8Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DaichoMaster8RowDeletingEvent) Is Nothing) Then
                RaiseEvent DaichoMaster8RowDeleting(Me, New DaichoMaster8RowChangeEvent(CType(e.Row,DaichoMaster8Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveDaichoMaster8Row(ByVal row As DaichoMaster8Row)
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
            attribute2.FixedValue = "DaichoMaster8DataTable"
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
    Partial Public Class ShukinTableDataTable
        Inherits Global.System.Data.TypedTableBase(Of ShukinTableRow)
        
        Private columnJigyoshoNM As Global.System.Data.DataColumn
        
        Private columnJyouyoNinzu As Global.System.Data.DataColumn
        
        Private columnJyouyoKingaku As Global.System.Data.DataColumn
        
        Private columnYakuinNinzu As Global.System.Data.DataColumn
        
        Private columnYakuinKingaku As Global.System.Data.DataColumn
        
        Private columnRinjiNinzu As Global.System.Data.DataColumn
        
        Private columnRinjiKingaku As Global.System.Data.DataColumn
        
        Private columnShukkoNinzu As Global.System.Data.DataColumn
        
        Private columnShukkoKingaku As Global.System.Data.DataColumn
        
        Private columnR_TotalNinzu As Global.System.Data.DataColumn
        
        Private columnR_TotalKingaku As Global.System.Data.DataColumn
        
        Private columnHihokenNinzu As Global.System.Data.DataColumn
        
        Private columnHihokenKingaku As Global.System.Data.DataColumn
        
        Private columnYakuinhokenNinzu As Global.System.Data.DataColumn
        
        Private columnYakuinhokenKingaku As Global.System.Data.DataColumn
        
        Private columnK_TotalNinzu As Global.System.Data.DataColumn
        
        Private columnK_TotalKingaku As Global.System.Data.DataColumn
        
        Private columnKoureishaNinzu As Global.System.Data.DataColumn
        
        Private columnKoureishaKingaku As Global.System.Data.DataColumn
        
        Private columnSyoriNengetsu As Global.System.Data.DataColumn
        
        Private columnKaishi_YYYY As Global.System.Data.DataColumn
        
        Private columnKaishi_MM As Global.System.Data.DataColumn
        
        Private columnEnd_YYYY As Global.System.Data.DataColumn
        
        Private columnEnd_MM As Global.System.Data.DataColumn
        
        Private columnWareki_1 As Global.System.Data.DataColumn
        
        Private columnWareki_2 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ShukinTable"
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
        Public ReadOnly Property JyouyoNinzuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJyouyoNinzu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JyouyoKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJyouyoKingaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property YakuinNinzuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYakuinNinzu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property YakuinKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYakuinKingaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RinjiNinzuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRinjiNinzu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RinjiKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRinjiKingaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ShukkoNinzuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShukkoNinzu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ShukkoKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShukkoKingaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property R_TotalNinzuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnR_TotalNinzu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property R_TotalKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnR_TotalKingaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HihokenNinzuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHihokenNinzu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HihokenKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHihokenKingaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property YakuinhokenNinzuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYakuinhokenNinzu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property YakuinhokenKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYakuinhokenKingaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property K_TotalNinzuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnK_TotalNinzu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property K_TotalKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnK_TotalKingaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KoureishaNinzuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoureishaNinzu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KoureishaKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoureishaKingaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SyoriNengetsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSyoriNengetsu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Kaishi_YYYYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaishi_YYYY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Kaishi_MMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaishi_MM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property End_YYYYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnd_YYYY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property End_MMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnd_MM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Wareki_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnWareki_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Wareki_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnWareki_2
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ShukinTableRow
            Get
                Return CType(Me.Rows(index),ShukinTableRow)
            End Get
        End Property
        
        Public Event ShukinTableRowChanging As ShukinTableRowChangeEventHandler
        
        Public Event ShukinTableRowChanged As ShukinTableRowChangeEventHandler
        
        Public Event ShukinTableRowDeleting As ShukinTableRowChangeEventHandler
        
        Public Event ShukinTableRowDeleted As ShukinTableRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddShukinTableRow(ByVal row As ShukinTableRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddShukinTableRow(ByVal JigyoshoNM As String, ByVal JyouyoNinzu As Integer, ByVal JyouyoKingaku As Long, ByVal YakuinNinzu As Integer, ByVal YakuinKingaku As Long, ByVal RinjiNinzu As Long, ByVal RinjiKingaku As Long, ByVal ShukkoNinzu As Long, ByVal ShukkoKingaku As Long, ByVal R_TotalNinzu As Long, ByVal R_TotalKingaku As Long, ByVal HihokenNinzu As Long, ByVal HihokenKingaku As Long, ByVal YakuinhokenNinzu As Long, ByVal YakuinhokenKingaku As Long, ByVal K_TotalNinzu As Long, ByVal K_TotalKingaku As Long, ByVal KoureishaNinzu As Long, ByVal KoureishaKingaku As Long, ByVal SyoriNengetsu As String, ByVal Kaishi_YYYY As String, ByVal Kaishi_MM As String, ByVal End_YYYY As String, ByVal End_MM As String, ByVal Wareki_1 As String, ByVal Wareki_2 As String) As ShukinTableRow
            Dim rowShukinTableRow As ShukinTableRow = CType(Me.NewRow,ShukinTableRow)
            Dim columnValuesArray() As Object = New Object() {JigyoshoNM, JyouyoNinzu, JyouyoKingaku, YakuinNinzu, YakuinKingaku, RinjiNinzu, RinjiKingaku, ShukkoNinzu, ShukkoKingaku, R_TotalNinzu, R_TotalKingaku, HihokenNinzu, HihokenKingaku, YakuinhokenNinzu, YakuinhokenKingaku, K_TotalNinzu, K_TotalKingaku, KoureishaNinzu, KoureishaKingaku, SyoriNengetsu, Kaishi_YYYY, Kaishi_MM, End_YYYY, End_MM, Wareki_1, Wareki_2}
            rowShukinTableRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowShukinTableRow)
            Return rowShukinTableRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ShukinTableDataTable = CType(MyBase.Clone,ShukinTableDataTable)
            cln.InitVars
            Return cln
        End Function
        
    End Class
    
End Class
