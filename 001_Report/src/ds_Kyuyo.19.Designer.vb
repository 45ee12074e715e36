Option Strict Off
Option Explicit On

Partial Public Class ds_Kyuyo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class GentyoushuboDataTable
        Inherits Global.System.Data.TypedTableBase(Of GentyoushuboRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Koujo3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoujo3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KoujoKeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoujoKei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SashihikiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSashihiki
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ShiharaibiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShiharaibi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GyoCountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGyoCount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ShubetsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShubetsu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SyoriNendoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSyoriNendo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HanteiFlgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHanteiFlg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sonota_ShikyuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonota_Shikyu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sonota_KoujoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonota_Koujo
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As GentyoushuboRow
            Get
                Return CType(Me.Rows(index),GentyoushuboRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddGentyoushuboRow(ByVal row As GentyoushuboRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddGentyoushuboRow( _
                    ByVal JigyoshoNM As String,  _
                    ByVal Shimei As String,  _
                    ByVal Seibetu As String,  _
                    ByVal SeinenGappi As String,  _
                    ByVal Taishoku As String,  _
                    ByVal address1 As String,  _
                    ByVal address2 As String,  _
                    ByVal Kihonkyu As Long,  _
                    ByVal Shikyu1_NM As String,  _
                    ByVal Shikyu1 As Long,  _
                    ByVal Shikyu2_NM As String,  _
                    ByVal Shikyu2 As Long,  _
                    ByVal Shikyu3_NM As String,  _
                    ByVal Shikyu3 As Long,  _
                    ByVal Shikyu4_NM As String,  _
                    ByVal Shikyu4 As Long,  _
                    ByVal Shikyu5_NM As String,  _
                    ByVal Shikyu5 As Long,  _
                    ByVal Tuukin As Long,  _
                    ByVal kazeitaishou As Long,  _
                    ByVal Shikyugakukei As Long,  _
                    ByVal Kenkouhoken As Long,  _
                    ByVal Kouseinenkin As Long,  _
                    ByVal Koyouhoken As Long,  _
                    ByVal ShakaihokenKei As Long,  _
                    ByVal Syotokuzei As Long,  _
                    ByVal Jyuminzei As Long,  _
                    ByVal Koujo1_NM As String,  _
                    ByVal Koujo1 As Long,  _
                    ByVal Koujo2_NM As String,  _
                    ByVal Koujo2 As Long,  _
                    ByVal Koujo3_NM As String,  _
                    ByVal Koujo3 As Long,  _
                    ByVal KoujoKei As Long,  _
                    ByVal Sashihiki As Long,  _
                    ByVal Shiharaibi As String,  _
                    ByVal GyoCount As String,  _
                    ByVal Shubetsu As String,  _
                    ByVal SyoriNendo As String,  _
                    ByVal HanteiFlg As Short,  _
                    ByVal Sonota_Shikyu As Long,  _
                    ByVal Sonota_Koujo As Long) As GentyoushuboRow
            Dim rowGentyoushuboRow As GentyoushuboRow = CType(Me.NewRow,GentyoushuboRow)
            Dim columnValuesArray() As Object = New Object() {JigyoshoNM, Shimei, Seibetu, SeinenGappi, Taishoku, address1, address2, Kihonkyu, Shikyu1_NM, Shikyu1, Shikyu2_NM, Shikyu2, Shikyu3_NM, Shikyu3, Shikyu4_NM, Shikyu4, Shikyu5_NM, Shikyu5, Tuukin, kazeitaishou, Shikyugakukei, Kenkouhoken, Kouseinenkin, Koyouhoken, ShakaihokenKei, Syotokuzei, Jyuminzei, Koujo1_NM, Koujo1, Koujo2_NM, Koujo2, Koujo3_NM, Koujo3, KoujoKei, Sashihiki, Shiharaibi, GyoCount, Shubetsu, SyoriNendo, HanteiFlg, Sonota_Shikyu, Sonota_Koujo}
            rowGentyoushuboRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGentyoushuboRow)
            Return rowGentyoushuboRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As GentyoushuboDataTable = CType(MyBase.Clone,GentyoushuboDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New GentyoushuboDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnJigyoshoNM = MyBase.Columns("JigyoshoNM")
            Me.columnShimei = MyBase.Columns("Shimei")
            Me.columnSeibetu = MyBase.Columns("Seibetu")
            Me.columnSeinenGappi = MyBase.Columns("SeinenGappi")
            Me.columnTaishoku = MyBase.Columns("Taishoku")
            Me.columnaddress1 = MyBase.Columns("address1")
            Me.columnaddress2 = MyBase.Columns("address2")
            Me.columnKihonkyu = MyBase.Columns("Kihonkyu")
            Me.columnShikyu1_NM = MyBase.Columns("Shikyu1_NM")
            Me.columnShikyu1 = MyBase.Columns("Shikyu1")
            Me.columnShikyu2_NM = MyBase.Columns("Shikyu2_NM")
            Me.columnShikyu2 = MyBase.Columns("Shikyu2")
            Me.columnShikyu3_NM = MyBase.Columns("Shikyu3_NM")
            Me.columnShikyu3 = MyBase.Columns("Shikyu3")
            Me.columnShikyu4_NM = MyBase.Columns("Shikyu4_NM")
            Me.columnShikyu4 = MyBase.Columns("Shikyu4")
            Me.columnShikyu5_NM = MyBase.Columns("Shikyu5_NM")
            Me.columnShikyu5 = MyBase.Columns("Shikyu5")
            Me.columnTuukin = MyBase.Columns("Tuukin")
            Me.columnkazeitaishou = MyBase.Columns("kazeitaishou")
            Me.columnShikyugakukei = MyBase.Columns("Shikyugakukei")
            Me.columnKenkouhoken = MyBase.Columns("Kenkouhoken")
            Me.columnKouseinenkin = MyBase.Columns("Kouseinenkin")
            Me.columnKoyouhoken = MyBase.Columns("Koyouhoken")
            Me.columnShakaihokenKei = MyBase.Columns("ShakaihokenKei")
            Me.columnSyotokuzei = MyBase.Columns("Syotokuzei")
            Me.columnJyuminzei = MyBase.Columns("Jyuminzei")
            Me.columnKoujo1_NM = MyBase.Columns("Koujo1_NM")
            Me.columnKoujo1 = MyBase.Columns("Koujo1")
            Me.columnKoujo2_NM = MyBase.Columns("Koujo2_NM")
            Me.columnKoujo2 = MyBase.Columns("Koujo2")
            Me.columnKoujo3_NM = MyBase.Columns("Koujo3_NM")
            Me.columnKoujo3 = MyBase.Columns("Koujo3")
            Me.columnKoujoKei = MyBase.Columns("KoujoKei")
            Me.columnSashihiki = MyBase.Columns("Sashihiki")
            Me.columnShiharaibi = MyBase.Columns("Shiharaibi")
            Me.columnGyoCount = MyBase.Columns("GyoCount")
            Me.columnShubetsu = MyBase.Columns("Shubetsu")
            Me.columnSyoriNendo = MyBase.Columns("SyoriNendo")
            Me.columnHanteiFlg = MyBase.Columns("HanteiFlg")
            Me.columnSonota_Shikyu = MyBase.Columns("Sonota_Shikyu")
            Me.columnSonota_Koujo = MyBase.Columns("Sonota_Koujo")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnJigyoshoNM = New Global.System.Data.DataColumn("JigyoshoNM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoshoNM)
            Me.columnShimei = New Global.System.Data.DataColumn("Shimei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShimei)
            Me.columnSeibetu = New Global.System.Data.DataColumn("Seibetu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeibetu)
            Me.columnSeinenGappi = New Global.System.Data.DataColumn("SeinenGappi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeinenGappi)
            Me.columnTaishoku = New Global.System.Data.DataColumn("Taishoku", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaishoku)
            Me.columnaddress1 = New Global.System.Data.DataColumn("address1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaddress1)
            Me.columnaddress2 = New Global.System.Data.DataColumn("address2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaddress2)
            Me.columnKihonkyu = New Global.System.Data.DataColumn("Kihonkyu", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKihonkyu)
            Me.columnShikyu1_NM = New Global.System.Data.DataColumn("Shikyu1_NM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShikyu1_NM)
            Me.columnShikyu1 = New Global.System.Data.DataColumn("Shikyu1", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShikyu1)
            Me.columnShikyu2_NM = New Global.System.Data.DataColumn("Shikyu2_NM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShikyu2_NM)
            Me.columnShikyu2 = New Global.System.Data.DataColumn("Shikyu2", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShikyu2)
            Me.columnShikyu3_NM = New Global.System.Data.DataColumn("Shikyu3_NM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShikyu3_NM)
            Me.columnShikyu3 = New Global.System.Data.DataColumn("Shikyu3", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShikyu3)
            Me.columnShikyu4_NM = New Global.System.Data.DataColumn("Shikyu4_NM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShikyu4_NM)
            Me.columnShikyu4 = New Global.System.Data.DataColumn("Shikyu4", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShikyu4)
            Me.columnShikyu5_NM = New Global.System.Data.DataColumn("Shikyu5_NM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShikyu5_NM)
            Me.columnShikyu5 = New Global.System.Data.DataColumn("Shikyu5", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShikyu5)
            Me.columnTuukin = New Global.System.Data.DataColumn("Tuukin", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTuukin)
            Me.columnkazeitaishou = New Global.System.Data.DataColumn("kazeitaishou", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkazeitaishou)
            Me.columnShikyugakukei = New Global.System.Data.DataColumn("Shikyugakukei", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShikyugakukei)
            Me.columnKenkouhoken = New Global.System.Data.DataColumn("Kenkouhoken", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKenkouhoken)
            Me.columnKouseinenkin = New Global.System.Data.DataColumn("Kouseinenkin", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKouseinenkin)
            Me.columnKoyouhoken = New Global.System.Data.DataColumn("Koyouhoken", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoyouhoken)
            Me.columnShakaihokenKei = New Global.System.Data.DataColumn("ShakaihokenKei", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShakaihokenKei)
            Me.columnSyotokuzei = New Global.System.Data.DataColumn("Syotokuzei", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSyotokuzei)
            Me.columnJyuminzei = New Global.System.Data.DataColumn("Jyuminzei", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJyuminzei)
            Me.columnKoujo1_NM = New Global.System.Data.DataColumn("Koujo1_NM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoujo1_NM)
            Me.columnKoujo1 = New Global.System.Data.DataColumn("Koujo1", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoujo1)
            Me.columnKoujo2_NM = New Global.System.Data.DataColumn("Koujo2_NM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoujo2_NM)
            Me.columnKoujo2 = New Global.System.Data.DataColumn("Koujo2", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoujo2)
            Me.columnKoujo3_NM = New Global.System.Data.DataColumn("Koujo3_NM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoujo3_NM)
            Me.columnKoujo3 = New Global.System.Data.DataColumn("Koujo3", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoujo3)
            Me.columnKoujoKei = New Global.System.Data.DataColumn("KoujoKei", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoujoKei)
            Me.columnSashihiki = New Global.System.Data.DataColumn("Sashihiki", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSashihiki)
            Me.columnShiharaibi = New Global.System.Data.DataColumn("Shiharaibi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShiharaibi)
            Me.columnGyoCount = New Global.System.Data.DataColumn("GyoCount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGyoCount)
            Me.columnShubetsu = New Global.System.Data.DataColumn("Shubetsu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShubetsu)
            Me.columnSyoriNendo = New Global.System.Data.DataColumn("SyoriNendo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSyoriNendo)
            Me.columnHanteiFlg = New Global.System.Data.DataColumn("HanteiFlg", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHanteiFlg)
            Me.columnSonota_Shikyu = New Global.System.Data.DataColumn("Sonota_Shikyu", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSonota_Shikyu)
            Me.columnSonota_Koujo = New Global.System.Data.DataColumn("Sonota_Koujo", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSonota_Koujo)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewGentyoushuboRow() As GentyoushuboRow
            Return CType(Me.NewRow,GentyoushuboRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GentyoushuboRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GentyoushuboRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent GentyoushuboRowChanged(Me, New GentyoushuboRowChangeEvent(CType(e.Row,GentyoushuboRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent GentyoushuboRowChanging(Me, New GentyoushuboRowChangeEvent(CType(e.Row,GentyoushuboRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent GentyoushuboRowDeleted(Me, New GentyoushuboRowChangeEvent(CType(e.Row,GentyoushuboRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent GentyoushuboRowDeleting(Me, New GentyoushuboRowChangeEvent(CType(e.Row,GentyoushuboRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveGentyoushuboRow(ByVal row As GentyoushuboRow)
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
            attribute2.FixedValue = "GentyoushuboDataTable"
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
    Partial Public Class SanteiKisoTableDataTable
        Inherits Global.System.Data.TypedTableBase(Of SanteiKisoTableRow)
        
        Private columnCompanyName As Global.System.Data.DataColumn
        
        Private columnProcYear As Global.System.Data.DataColumn
        
        Private columnEmployeeName As Global.System.Data.DataColumn
        
        Private columnBirthday As Global.System.Data.DataColumn
        
        Private columnHousyu_Kenko As Global.System.Data.DataColumn
        
        Private columnHousyu_Kousei As Global.System.Data.DataColumn
        
        Private columnTaisyou_Month1 As Global.System.Data.DataColumn
        
        Private columnTaisyou_Month2 As Global.System.Data.DataColumn
        
        Private columnTaisyou_Month3 As Global.System.Data.DataColumn
        
        Private columnKiso_Day1 As Global.System.Data.DataColumn
        
        Private columnKiso_Day2 As Global.System.Data.DataColumn
        
        Private columnKiso_Day3 As Global.System.Data.DataColumn
        
        Private columnTotal_Payment1 As Global.System.Data.DataColumn
        
        Private columnTotal_Payment2 As Global.System.Data.DataColumn
        
        Private columnTotal_Payment3 As Global.System.Data.DataColumn
        
        Private columnSummary As Global.System.Data.DataColumn
        
        Private columnAverage As Global.System.Data.DataColumn
        
        Private columnGetugaku_Kenko As Global.System.Data.DataColumn
        
        Private columnGetugaku_Kousei As Global.System.Data.DataColumn
        
        Private columnTekiyou_Date As Global.System.Data.DataColumn
        
        Private columnMachine_Date As Global.System.Data.DataColumn
        
        Private columnWareki As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SanteiKisoTable"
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
        Public ReadOnly Property CompanyNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProcYearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProcYear
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmployeeNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployeeName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BirthdayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBirthday
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Housyu_KenkoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHousyu_Kenko
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Housyu_KouseiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHousyu_Kousei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Taisyou_Month1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaisyou_Month1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Taisyou_Month2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaisyou_Month2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Taisyou_Month3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaisyou_Month3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Kiso_Day1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKiso_Day1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Kiso_Day2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKiso_Day2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Kiso_Day3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKiso_Day3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Total_Payment1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Payment1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Total_Payment2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Payment2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Total_Payment3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Payment3
            End Get
        End Property
        
    End Class
    
End Class
