Option Strict Off
Option Explicit On

Partial Public Class ds_Kyuyo
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableKyuyoMeisai = CType(MyBase.Tables("KyuyoMeisai"),KyuyoMeisaiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKyuyoMeisai) Is Nothing) Then
                Me.tableKyuyoMeisai.InitVars
            End If
        End If
        Me.tableFurikomiMaster = CType(MyBase.Tables("FurikomiMaster"),FurikomiMasterDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFurikomiMaster) Is Nothing) Then
                Me.tableFurikomiMaster.InitVars
            End If
        End If
        Me.tableFurikomiHeader = CType(MyBase.Tables("FurikomiHeader"),FurikomiHeaderDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFurikomiHeader) Is Nothing) Then
                Me.tableFurikomiHeader.InitVars
            End If
        End If
        Me.tableDaichoHeader = CType(MyBase.Tables("DaichoHeader"),DaichoHeaderDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDaichoHeader) Is Nothing) Then
                Me.tableDaichoHeader.InitVars
            End If
        End If
        Me.tableDaichoMaster1 = CType(MyBase.Tables("DaichoMaster1"),DaichoMaster1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDaichoMaster1) Is Nothing) Then
                Me.tableDaichoMaster1.InitVars
            End If
        End If
        Me.tableDaichoMaster2 = CType(MyBase.Tables("DaichoMaster2"),DaichoMaster2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDaichoMaster2) Is Nothing) Then
                Me.tableDaichoMaster2.InitVars
            End If
        End If
        Me.tableDaichoMaster4 = CType(MyBase.Tables("DaichoMaster4"),DaichoMaster4DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDaichoMaster4) Is Nothing) Then
                Me.tableDaichoMaster4.InitVars
            End If
        End If
        Me.tableDaichoMaster5 = CType(MyBase.Tables("DaichoMaster5"),DaichoMaster5DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDaichoMaster5) Is Nothing) Then
                Me.tableDaichoMaster5.InitVars
            End If
        End If
        Me.tableDaichoMaster10 = CType(MyBase.Tables("DaichoMaster10"),DaichoMaster10DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDaichoMaster10) Is Nothing) Then
                Me.tableDaichoMaster10.InitVars
            End If
        End If
        Me.tableDaichoMaster3 = CType(MyBase.Tables("DaichoMaster3"),DaichoMaster3DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDaichoMaster3) Is Nothing) Then
                Me.tableDaichoMaster3.InitVars
            End If
        End If
        Me.tableDaichoMaster6 = CType(MyBase.Tables("DaichoMaster6"),DaichoMaster6DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDaichoMaster6) Is Nothing) Then
                Me.tableDaichoMaster6.InitVars
            End If
        End If
        Me.tableDaichoMaster7 = CType(MyBase.Tables("DaichoMaster7"),DaichoMaster7DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDaichoMaster7) Is Nothing) Then
                Me.tableDaichoMaster7.InitVars
            End If
        End If
        Me.tableDaichoMaster9 = CType(MyBase.Tables("DaichoMaster9"),DaichoMaster9DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDaichoMaster9) Is Nothing) Then
                Me.tableDaichoMaster9.InitVars
            End If
        End If
        Me.tableDaichoMaster8 = CType(MyBase.Tables("DaichoMaster8"),DaichoMaster8DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDaichoMaster8) Is Nothing) Then
                Me.tableDaichoMaster8.InitVars
            End If
        End If
        Me.tableShukinTable = CType(MyBase.Tables("ShukinTable"),ShukinTableDataTable)
        If (initTable = true) Then
            If (Not (Me.tableShukinTable) Is Nothing) Then
                Me.tableShukinTable.InitVars
            End If
        End If
        Me.tableKinsyuTable = CType(MyBase.Tables("KinsyuTable"),KinsyuTableDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKinsyuTable) Is Nothing) Then
                Me.tableKinsyuTable.InitVars
            End If
        End If
        Me.tableNenkanKyuyoShiharai = CType(MyBase.Tables("NenkanKyuyoShiharai"),NenkanKyuyoShiharaiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNenkanKyuyoShiharai) Is Nothing) Then
                Me.tableNenkanKyuyoShiharai.InitVars
            End If
        End If
        Me.tableSyotokuzeiKeisan = CType(MyBase.Tables("SyotokuzeiKeisan"),SyotokuzeiKeisanDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSyotokuzeiKeisan) Is Nothing) Then
                Me.tableSyotokuzeiKeisan.InitVars
            End If
        End If
        Me.tableGentyoushubo = CType(MyBase.Tables("Gentyoushubo"),GentyoushuboDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGentyoushubo) Is Nothing) Then
                Me.tableGentyoushubo.InitVars
            End If
        End If
        Me.tableSanteiKisoTable = CType(MyBase.Tables("SanteiKisoTable"),SanteiKisoTableDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSanteiKisoTable) Is Nothing) Then
                Me.tableSanteiKisoTable.InitVars
            End If
        End If
        Me._tableGenTyoushubo = CType(MyBase.Tables("GenTyoushubo"),_GenTyoushuboDataTable)
        If (initTable = true) Then
            If (Not (Me._tableGenTyoushubo) Is Nothing) Then
                Me._tableGenTyoushubo.InitVars
            End If
        End If
        Me.tableGenTyoushuHyo_2 = CType(MyBase.Tables("GenTyoushuHyo_2"),GenTyoushuHyo_2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableGenTyoushuHyo_2) Is Nothing) Then
                Me.tableGenTyoushuHyo_2.InitVars
            End If
        End If
        Me.tableNenkanKyuyoShiharai1 = CType(MyBase.Tables("NenkanKyuyoShiharai1"),NenkanKyuyoShiharai1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableNenkanKyuyoShiharai1) Is Nothing) Then
                Me.tableNenkanKyuyoShiharai1.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "ds_Kyuyo"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DataSet1.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableKyuyoMeisai = New KyuyoMeisaiDataTable()
        MyBase.Tables.Add(Me.tableKyuyoMeisai)
        Me.tableFurikomiMaster = New FurikomiMasterDataTable()
        MyBase.Tables.Add(Me.tableFurikomiMaster)
        Me.tableFurikomiHeader = New FurikomiHeaderDataTable()
        MyBase.Tables.Add(Me.tableFurikomiHeader)
        Me.tableDaichoHeader = New DaichoHeaderDataTable()
        MyBase.Tables.Add(Me.tableDaichoHeader)
        Me.tableDaichoMaster1 = New DaichoMaster1DataTable()
        MyBase.Tables.Add(Me.tableDaichoMaster1)
        Me.tableDaichoMaster2 = New DaichoMaster2DataTable()
        MyBase.Tables.Add(Me.tableDaichoMaster2)
        Me.tableDaichoMaster4 = New DaichoMaster4DataTable()
        MyBase.Tables.Add(Me.tableDaichoMaster4)
        Me.tableDaichoMaster5 = New DaichoMaster5DataTable()
        MyBase.Tables.Add(Me.tableDaichoMaster5)
        Me.tableDaichoMaster10 = New DaichoMaster10DataTable()
        MyBase.Tables.Add(Me.tableDaichoMaster10)
        Me.tableDaichoMaster3 = New DaichoMaster3DataTable()
        MyBase.Tables.Add(Me.tableDaichoMaster3)
        Me.tableDaichoMaster6 = New DaichoMaster6DataTable()
        MyBase.Tables.Add(Me.tableDaichoMaster6)
        Me.tableDaichoMaster7 = New DaichoMaster7DataTable()
        MyBase.Tables.Add(Me.tableDaichoMaster7)
        Me.tableDaichoMaster9 = New DaichoMaster9DataTable()
        MyBase.Tables.Add(Me.tableDaichoMaster9)
        Me.tableDaichoMaster8 = New DaichoMaster8DataTable()
        MyBase.Tables.Add(Me.tableDaichoMaster8)
        Me.tableShukinTable = New ShukinTableDataTable()
        MyBase.Tables.Add(Me.tableShukinTable)
        Me.tableKinsyuTable = New KinsyuTableDataTable()
        MyBase.Tables.Add(Me.tableKinsyuTable)
        Me.tableNenkanKyuyoShiharai = New NenkanKyuyoShiharaiDataTable()
        MyBase.Tables.Add(Me.tableNenkanKyuyoShiharai)
        Me.tableSyotokuzeiKeisan = New SyotokuzeiKeisanDataTable()
        MyBase.Tables.Add(Me.tableSyotokuzeiKeisan)
        Me.tableGentyoushubo = New GentyoushuboDataTable()
        MyBase.Tables.Add(Me.tableGentyoushubo)
        Me.tableSanteiKisoTable = New SanteiKisoTableDataTable()
        MyBase.Tables.Add(Me.tableSanteiKisoTable)
        Me._tableGenTyoushubo = New _GenTyoushuboDataTable()
        MyBase.Tables.Add(Me._tableGenTyoushubo)
        Me.tableGenTyoushuHyo_2 = New GenTyoushuHyo_2DataTable()
        MyBase.Tables.Add(Me.tableGenTyoushuHyo_2)
        Me.tableNenkanKyuyoShiharai1 = New NenkanKyuyoShiharai1DataTable()
        MyBase.Tables.Add(Me.tableNenkanKyuyoShiharai1)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeKyuyoMeisai() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeFurikomiMaster() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeFurikomiHeader() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDaichoHeader() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDaichoMaster1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDaichoMaster2() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDaichoMaster4() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDaichoMaster5() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDaichoMaster10() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDaichoMaster3() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDaichoMaster6() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDaichoMaster7() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDaichoMaster9() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDaichoMaster8() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeShukinTable() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeKinsyuTable() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeNenkanKyuyoShiharai() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSyotokuzeiKeisan() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGentyoushubo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSanteiKisoTable() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerialize_GenTyoushubo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGenTyoushuHyo_2() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeNenkanKyuyoShiharai1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As ds_Kyuyo = New ds_Kyuyo()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class KyuyoMeisaiDataTable
        Inherits Global.System.Data.TypedTableBase(Of KyuyoMeisaiRow)
        
        Private columnJigyosyoName As Global.System.Data.DataColumn
        
        Private columnReportTitle As Global.System.Data.DataColumn
        
        Private columnJugyoinName As Global.System.Data.DataColumn
        
        Private columnSikyu_Name2 As Global.System.Data.DataColumn
        
        Private columnSikyu_Name3 As Global.System.Data.DataColumn
        
        Private columnSikyu_Name4 As Global.System.Data.DataColumn
        
        Private columnSikyu_Name5 As Global.System.Data.DataColumn
        
        Private columnSikyu_Name6 As Global.System.Data.DataColumn
        
        Private columnKoujyo_Name5 As Global.System.Data.DataColumn
        
        Private columnKoujyo_Name6 As Global.System.Data.DataColumn
        
        Private columnKoujyo_Name7 As Global.System.Data.DataColumn
        
        Private columnSikyu_Value1 As Global.System.Data.DataColumn
        
        Private columnSikyu_Value2 As Global.System.Data.DataColumn
        
        Private columnSikyu_Value3 As Global.System.Data.DataColumn
        
        Private columnSikyu_Value4 As Global.System.Data.DataColumn
        
        Private columnSikyu_Value5 As Global.System.Data.DataColumn
        
        Private columnSikyu_Value6 As Global.System.Data.DataColumn
        
        Private columnSikyu_Value7 As Global.System.Data.DataColumn
        
        Private columnKoujyo_Value1 As Global.System.Data.DataColumn
        
        Private columnKoujyo_Value2 As Global.System.Data.DataColumn
        
        Private columnKoujyo_Value3 As Global.System.Data.DataColumn
        
        Private columnKoujyo_Value4 As Global.System.Data.DataColumn
        
        Private columnKoujyo_Value5 As Global.System.Data.DataColumn
        
        Private columnKoujyo_Value6 As Global.System.Data.DataColumn
        
        Private columnKoujyo_Value7 As Global.System.Data.DataColumn
        
        Private columnSikyu_ValueTotal As Global.System.Data.DataColumn
        
        Private columnKoujyo_ValueTotal As Global.System.Data.DataColumn
        
        Private columnSashihikiShikyugaku As Global.System.Data.DataColumn
        
        Private columnSikyu_Name7 As Global.System.Data.DataColumn
        
        Private columnSikyu_Name1 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "KyuyoMeisai"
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
        Public ReadOnly Property JigyosyoNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyosyoName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ReportTitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReportTitle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JugyoinNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJugyoinName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sikyu_Name2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSikyu_Name2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sikyu_Name3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSikyu_Name3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sikyu_Name4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSikyu_Name4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sikyu_Name5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSikyu_Name5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sikyu_Name6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSikyu_Name6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Koujyo_Name5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoujyo_Name5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Koujyo_Name6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoujyo_Name6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Koujyo_Name7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoujyo_Name7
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
        Public ReadOnly Property Sikyu_ValueTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSikyu_ValueTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Koujyo_ValueTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoujyo_ValueTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SashihikiShikyugakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSashihikiShikyugaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sikyu_Name7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSikyu_Name7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sikyu_Name1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSikyu_Name1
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As KyuyoMeisaiRow
            Get
                Return CType(Me.Rows(index),KyuyoMeisaiRow)
            End Get
        End Property
        
        Public Event KyuyoMeisaiRowChanging As KyuyoMeisaiRowChangeEventHandler
        
        Public Event KyuyoMeisaiRowChanged As KyuyoMeisaiRowChangeEventHandler
        
        Public Event KyuyoMeisaiRowDeleting As KyuyoMeisaiRowChangeEventHandler
        
        Public Event KyuyoMeisaiRowDeleted As KyuyoMeisaiRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddKyuyoMeisaiRow(ByVal row As KyuyoMeisaiRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddKyuyoMeisaiRow( _
                    ByVal JigyosyoName As String,  _
                    ByVal ReportTitle As String,  _
                    ByVal JugyoinName As String,  _
                    ByVal Sikyu_Name2 As String,  _
                    ByVal Sikyu_Name3 As String,  _
                    ByVal Sikyu_Name4 As String,  _
                    ByVal Sikyu_Name5 As String,  _
                    ByVal Sikyu_Name6 As String,  _
                    ByVal Koujyo_Name5 As String,  _
                    ByVal Koujyo_Name6 As String,  _
                    ByVal Koujyo_Name7 As String,  _
                    ByVal Sikyu_Value1 As String,  _
                    ByVal Sikyu_Value2 As String,  _
                    ByVal Sikyu_Value3 As String,  _
                    ByVal Sikyu_Value4 As String,  _
                    ByVal Sikyu_Value5 As String,  _
                    ByVal Sikyu_Value6 As String,  _
                    ByVal Sikyu_Value7 As String,  _
                    ByVal Koujyo_Value1 As String,  _
                    ByVal Koujyo_Value2 As String,  _
                    ByVal Koujyo_Value3 As String,  _
                    ByVal Koujyo_Value4 As String,  _
                    ByVal Koujyo_Value5 As String,  _
                    ByVal Koujyo_Value6 As String,  _
                    ByVal Koujyo_Value7 As String,  _
                    ByVal Sikyu_ValueTotal As String,  _
                    ByVal Koujyo_ValueTotal As String,  _
                    ByVal SashihikiShikyugaku As String,  _
                    ByVal Sikyu_Name7 As String,  _
                    ByVal Sikyu_Name1 As String) As KyuyoMeisaiRow
            Dim rowKyuyoMeisaiRow As KyuyoMeisaiRow = CType(Me.NewRow,KyuyoMeisaiRow)
            Dim columnValuesArray() As Object = New Object() {JigyosyoName, ReportTitle, JugyoinName, Sikyu_Name2, Sikyu_Name3, Sikyu_Name4, Sikyu_Name5, Sikyu_Name6, Koujyo_Name5, Koujyo_Name6, Koujyo_Name7, Sikyu_Value1, Sikyu_Value2, Sikyu_Value3, Sikyu_Value4, Sikyu_Value5, Sikyu_Value6, Sikyu_Value7, Koujyo_Value1, Koujyo_Value2, Koujyo_Value3, Koujyo_Value4, Koujyo_Value5, Koujyo_Value6, Koujyo_Value7, Sikyu_ValueTotal, Koujyo_ValueTotal, SashihikiShikyugaku, Sikyu_Name7, Sikyu_Name1}
            rowKyuyoMeisaiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowKyuyoMeisaiRow)
            Return rowKyuyoMeisaiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As KyuyoMeisaiDataTable = CType(MyBase.Clone,KyuyoMeisaiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New KyuyoMeisaiDataTable()
        End Function
        
    End Class
    
End Class
