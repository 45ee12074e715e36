'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ds_Kyuyo"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class ds_Kyuyo
    Inherits Global.System.Data.DataSet
    
    Private tableKyuyoMeisai As KyuyoMeisaiDataTable
    
    Private tableFurikomiMaster As FurikomiMasterDataTable
    
    Private tableFurikomiHeader As FurikomiHeaderDataTable
    
    Private tableDaichoHeader As DaichoHeaderDataTable
    
    Private tableDaichoMaster1 As DaichoMaster1DataTable
    
    Private tableDaichoMaster2 As DaichoMaster2DataTable
    
    Private tableDaichoMaster4 As DaichoMaster4DataTable
    
    Private tableDaichoMaster5 As DaichoMaster5DataTable
    
    Private tableDaichoMaster10 As DaichoMaster10DataTable
    
    Private tableDaichoMaster3 As DaichoMaster3DataTable
    
    Private tableDaichoMaster6 As DaichoMaster6DataTable
    
    Private tableDaichoMaster7 As DaichoMaster7DataTable
    
    Private tableDaichoMaster9 As DaichoMaster9DataTable
    
    Private tableDaichoMaster8 As DaichoMaster8DataTable
    
    Private tableShukinTable As ShukinTableDataTable
    
    Private tableKinsyuTable As KinsyuTableDataTable
    
    Private tableNenkanKyuyoShiharai As NenkanKyuyoShiharaiDataTable
    
    Private tableSyotokuzeiKeisan As SyotokuzeiKeisanDataTable
    
    Private tableGentyoushubo As GentyoushuboDataTable
    
    Private tableSanteiKisoTable As SanteiKisoTableDataTable
    
    Private _tableGenTyoushubo As _GenTyoushuboDataTable
    
    Private tableGenTyoushuHyo_2 As GenTyoushuHyo_2DataTable
    
    Private tableNenkanKyuyoShiharai1 As NenkanKyuyoShiharai1DataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("KyuyoMeisai")) Is Nothing) Then
                MyBase.Tables.Add(New KyuyoMeisaiDataTable(ds.Tables("KyuyoMeisai")))
            End If
            If (Not (ds.Tables("FurikomiMaster")) Is Nothing) Then
                MyBase.Tables.Add(New FurikomiMasterDataTable(ds.Tables("FurikomiMaster")))
            End If
            If (Not (ds.Tables("FurikomiHeader")) Is Nothing) Then
                MyBase.Tables.Add(New FurikomiHeaderDataTable(ds.Tables("FurikomiHeader")))
            End If
            If (Not (ds.Tables("DaichoHeader")) Is Nothing) Then
                MyBase.Tables.Add(New DaichoHeaderDataTable(ds.Tables("DaichoHeader")))
            End If
            If (Not (ds.Tables("DaichoMaster1")) Is Nothing) Then
                MyBase.Tables.Add(New DaichoMaster1DataTable(ds.Tables("DaichoMaster1")))
            End If
            If (Not (ds.Tables("DaichoMaster2")) Is Nothing) Then
                MyBase.Tables.Add(New DaichoMaster2DataTable(ds.Tables("DaichoMaster2")))
            End If
            If (Not (ds.Tables("DaichoMaster4")) Is Nothing) Then
                MyBase.Tables.Add(New DaichoMaster4DataTable(ds.Tables("DaichoMaster4")))
            End If
            If (Not (ds.Tables("DaichoMaster5")) Is Nothing) Then
                MyBase.Tables.Add(New DaichoMaster5DataTable(ds.Tables("DaichoMaster5")))
            End If
            If (Not (ds.Tables("DaichoMaster10")) Is Nothing) Then
                MyBase.Tables.Add(New DaichoMaster10DataTable(ds.Tables("DaichoMaster10")))
            End If
            If (Not (ds.Tables("DaichoMaster3")) Is Nothing) Then
                MyBase.Tables.Add(New DaichoMaster3DataTable(ds.Tables("DaichoMaster3")))
            End If
            If (Not (ds.Tables("DaichoMaster6")) Is Nothing) Then
                MyBase.Tables.Add(New DaichoMaster6DataTable(ds.Tables("DaichoMaster6")))
            End If
            If (Not (ds.Tables("DaichoMaster7")) Is Nothing) Then
                MyBase.Tables.Add(New DaichoMaster7DataTable(ds.Tables("DaichoMaster7")))
            End If
            If (Not (ds.Tables("DaichoMaster9")) Is Nothing) Then
                MyBase.Tables.Add(New DaichoMaster9DataTable(ds.Tables("DaichoMaster9")))
            End If
            If (Not (ds.Tables("DaichoMaster8")) Is Nothing) Then
                MyBase.Tables.Add(New DaichoMaster8DataTable(ds.Tables("DaichoMaster8")))
            End If
            If (Not (ds.Tables("ShukinTable")) Is Nothing) Then
                MyBase.Tables.Add(New ShukinTableDataTable(ds.Tables("ShukinTable")))
            End If
            If (Not (ds.Tables("KinsyuTable")) Is Nothing) Then
                MyBase.Tables.Add(New KinsyuTableDataTable(ds.Tables("KinsyuTable")))
            End If
            If (Not (ds.Tables("NenkanKyuyoShiharai")) Is Nothing) Then
                MyBase.Tables.Add(New NenkanKyuyoShiharaiDataTable(ds.Tables("NenkanKyuyoShiharai")))
            End If
            If (Not (ds.Tables("SyotokuzeiKeisan")) Is Nothing) Then
                MyBase.Tables.Add(New SyotokuzeiKeisanDataTable(ds.Tables("SyotokuzeiKeisan")))
            End If
            If (Not (ds.Tables("Gentyoushubo")) Is Nothing) Then
                MyBase.Tables.Add(New GentyoushuboDataTable(ds.Tables("Gentyoushubo")))
            End If
            If (Not (ds.Tables("SanteiKisoTable")) Is Nothing) Then
                MyBase.Tables.Add(New SanteiKisoTableDataTable(ds.Tables("SanteiKisoTable")))
            End If
            If (Not (ds.Tables("GenTyoushubo")) Is Nothing) Then
                MyBase.Tables.Add(New _GenTyoushuboDataTable(ds.Tables("GenTyoushubo")))
            End If
            If (Not (ds.Tables("GenTyoushuHyo_2")) Is Nothing) Then
                MyBase.Tables.Add(New GenTyoushuHyo_2DataTable(ds.Tables("GenTyoushuHyo_2")))
            End If
            If (Not (ds.Tables("NenkanKyuyoShiharai1")) Is Nothing) Then
                MyBase.Tables.Add(New NenkanKyuyoShiharai1DataTable(ds.Tables("NenkanKyuyoShiharai1")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property KyuyoMeisai() As KyuyoMeisaiDataTable
        Get
            Return Me.tableKyuyoMeisai
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FurikomiMaster() As FurikomiMasterDataTable
        Get
            Return Me.tableFurikomiMaster
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FurikomiHeader() As FurikomiHeaderDataTable
        Get
            Return Me.tableFurikomiHeader
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DaichoHeader() As DaichoHeaderDataTable
        Get
            Return Me.tableDaichoHeader
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DaichoMaster1() As DaichoMaster1DataTable
        Get
            Return Me.tableDaichoMaster1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DaichoMaster2() As DaichoMaster2DataTable
        Get
            Return Me.tableDaichoMaster2
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DaichoMaster4() As DaichoMaster4DataTable
        Get
            Return Me.tableDaichoMaster4
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DaichoMaster5() As DaichoMaster5DataTable
        Get
            Return Me.tableDaichoMaster5
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DaichoMaster10() As DaichoMaster10DataTable
        Get
            Return Me.tableDaichoMaster10
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DaichoMaster3() As DaichoMaster3DataTable
        Get
            Return Me.tableDaichoMaster3
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DaichoMaster6() As DaichoMaster6DataTable
        Get
            Return Me.tableDaichoMaster6
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DaichoMaster7() As DaichoMaster7DataTable
        Get
            Return Me.tableDaichoMaster7
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DaichoMaster9() As DaichoMaster9DataTable
        Get
            Return Me.tableDaichoMaster9
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DaichoMaster8() As DaichoMaster8DataTable
        Get
            Return Me.tableDaichoMaster8
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ShukinTable() As ShukinTableDataTable
        Get
            Return Me.tableShukinTable
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property KinsyuTable() As KinsyuTableDataTable
        Get
            Return Me.tableKinsyuTable
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NenkanKyuyoShiharai() As NenkanKyuyoShiharaiDataTable
        Get
            Return Me.tableNenkanKyuyoShiharai
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SyotokuzeiKeisan() As SyotokuzeiKeisanDataTable
        Get
            Return Me.tableSyotokuzeiKeisan
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Gentyoushubo() As GentyoushuboDataTable
        Get
            Return Me.tableGentyoushubo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SanteiKisoTable() As SanteiKisoTableDataTable
        Get
            Return Me.tableSanteiKisoTable
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _GenTyoushubo() As _GenTyoushuboDataTable
        Get
            Return Me._tableGenTyoushubo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GenTyoushuHyo_2() As GenTyoushuHyo_2DataTable
        Get
            Return Me.tableGenTyoushuHyo_2
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NenkanKyuyoShiharai1() As NenkanKyuyoShiharai1DataTable
        Get
            Return Me.tableNenkanKyuyoShiharai1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ds_Kyuyo = CType(MyBase.Clone,ds_Kyuyo)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("KyuyoMeisai")) Is Nothing) Then
                MyBase.Tables.Add(New KyuyoMeisaiDataTable(ds.Tables("KyuyoMeisai")))
            End If
            If (Not (ds.Tables("FurikomiMaster")) Is Nothing) Then
                MyBase.Tables.Add(New FurikomiMasterDataTable(ds.Tables("FurikomiMaster")))
            End If
            If (Not (ds.Tables("FurikomiHeader")) Is Nothing) Then
                MyBase.Tables.Add(New FurikomiHeaderDataTable(ds.Tables("FurikomiHeader")))
            End If
            If (Not (ds.Tables("DaichoHeader")) Is Nothing) Then
                MyBase.Tables.Add(New DaichoHeaderDataTable(ds.Tables("DaichoHeader")))
            End If
            If (Not (ds.Tables("DaichoMaster1")) Is Nothing) Then
                MyBase.Tables.Add(New DaichoMaster1DataTable(ds.Tables("DaichoMaster1")))
            End If
            If (Not (ds.Tables("DaichoMaster2")) Is Nothing) Then
                MyBase.Tables.Add(New DaichoMaster2DataTable(ds.Tables("DaichoMaster2")))
            End If
            If (Not (ds.Tables("DaichoMaster4")) Is Nothing) Then
                MyBase.Tables.Add(New DaichoMaster4DataTable(ds.Tables("DaichoMaster4")))
            End If
            If (Not (ds.Tables("DaichoMaster5")) Is Nothing) Then
                MyBase.Tables.Add(New DaichoMaster5DataTable(ds.Tables("DaichoMaster5")))
            End If
            If (Not (ds.Tables("DaichoMaster10")) Is Nothing) Then
                MyBase.Tables.Add(New DaichoMaster10DataTable(ds.Tables("DaichoMaster10")))
            End If
            If (Not (ds.Tables("DaichoMaster3")) Is Nothing) Then
                MyBase.Tables.Add(New DaichoMaster3DataTable(ds.Tables("DaichoMaster3")))
            End If
            If (Not (ds.Tables("DaichoMaster6")) Is Nothing) Then
                MyBase.Tables.Add(New DaichoMaster6DataTable(ds.Tables("DaichoMaster6")))
            End If
            If (Not (ds.Tables("DaichoMaster7")) Is Nothing) Then
                MyBase.Tables.Add(New DaichoMaster7DataTable(ds.Tables("DaichoMaster7")))
            End If
            If (Not (ds.Tables("DaichoMaster9")) Is Nothing) Then
                MyBase.Tables.Add(New DaichoMaster9DataTable(ds.Tables("DaichoMaster9")))
            End If
            If (Not (ds.Tables("DaichoMaster8")) Is Nothing) Then
                MyBase.Tables.Add(New DaichoMaster8DataTable(ds.Tables("DaichoMaster8")))
            End If
            If (Not (ds.Tables("ShukinTable")) Is Nothing) Then
                MyBase.Tables.Add(New ShukinTableDataTable(ds.Tables("ShukinTable")))
            End If
            If (Not (ds.Tables("KinsyuTable")) Is Nothing) Then
                MyBase.Tables.Add(New KinsyuTableDataTable(ds.Tables("KinsyuTable")))
            End If
            If (Not (ds.Tables("NenkanKyuyoShiharai")) Is Nothing) Then
                MyBase.Tables.Add(New NenkanKyuyoShiharaiDataTable(ds.Tables("NenkanKyuyoShiharai")))
            End If
            If (Not (ds.Tables("SyotokuzeiKeisan")) Is Nothing) Then
                MyBase.Tables.Add(New SyotokuzeiKeisanDataTable(ds.Tables("SyotokuzeiKeisan")))
            End If
            If (Not (ds.Tables("Gentyoushubo")) Is Nothing) Then
                MyBase.Tables.Add(New GentyoushuboDataTable(ds.Tables("Gentyoushubo")))
            End If
            If (Not (ds.Tables("SanteiKisoTable")) Is Nothing) Then
                MyBase.Tables.Add(New SanteiKisoTableDataTable(ds.Tables("SanteiKisoTable")))
            End If
            If (Not (ds.Tables("GenTyoushubo")) Is Nothing) Then
                MyBase.Tables.Add(New _GenTyoushuboDataTable(ds.Tables("GenTyoushubo")))
            End If
            If (Not (ds.Tables("GenTyoushuHyo_2")) Is Nothing) Then
                MyBase.Tables.Add(New GenTyoushuHyo_2DataTable(ds.Tables("GenTyoushuHyo_2")))
            End If
            If (Not (ds.Tables("NenkanKyuyoShiharai1")) Is Nothing) Then
                MyBase.Tables.Add(New NenkanKyuyoShiharai1DataTable(ds.Tables("NenkanKyuyoShiharai1")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
End Class
