Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DyeDb"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DyeDb
    Inherits Global.System.Data.DataSet
    
    Private tableCustomer As CustomerDataTable
    
    Private tableDyestuff As DyestuffDataTable
    
    Private tableMaterial As MaterialDataTable
    
    Private tableProdColor As ProdColorDataTable
    
    Private tableProduct As ProductDataTable
    
    Private tableRecList As RecListDataTable
    
    Private tableRecDetail As RecDetailDataTable
    
    Private tableRecStep1 As RecStep1DataTable
    
    Private tableRecipe As RecipeDataTable
    
    Private tableProcess As ProcessDataTable
    
    Private tableProcStep12 As ProcStep12DataTable
    
    Private tableProcDetail As ProcDetailDataTable
    
    Private tableCropInfo As CropInfoDataTable
    
    Private tableSysConfig As SysConfigDataTable
    
    Private tableDyeUsageList As DyeUsageListDataTable
    
    Private tableDyeUsageCount As DyeUsageCountDataTable
    
    Private tableProductionCount As ProductionCountDataTable
    
    Private tableUsers As UsersDataTable
    
    Private tableRecPrtTitle As RecPrtTitleDataTable
    
    Private tableRecPrtDetail As RecPrtDetailDataTable
    
    Private tablepricesTb_v As pricesTb_vDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
            If (Not (ds.Tables("Customer")) Is Nothing) Then
                MyBase.Tables.Add(New CustomerDataTable(ds.Tables("Customer")))
            End If
            If (Not (ds.Tables("Dyestuff")) Is Nothing) Then
                MyBase.Tables.Add(New DyestuffDataTable(ds.Tables("Dyestuff")))
            End If
            If (Not (ds.Tables("Material")) Is Nothing) Then
                MyBase.Tables.Add(New MaterialDataTable(ds.Tables("Material")))
            End If
            If (Not (ds.Tables("ProdColor")) Is Nothing) Then
                MyBase.Tables.Add(New ProdColorDataTable(ds.Tables("ProdColor")))
            End If
            If (Not (ds.Tables("Product")) Is Nothing) Then
                MyBase.Tables.Add(New ProductDataTable(ds.Tables("Product")))
            End If
            If (Not (ds.Tables("RecList")) Is Nothing) Then
                MyBase.Tables.Add(New RecListDataTable(ds.Tables("RecList")))
            End If
            If (Not (ds.Tables("RecDetail")) Is Nothing) Then
                MyBase.Tables.Add(New RecDetailDataTable(ds.Tables("RecDetail")))
            End If
            If (Not (ds.Tables("RecStep1")) Is Nothing) Then
                MyBase.Tables.Add(New RecStep1DataTable(ds.Tables("RecStep1")))
            End If
            If (Not (ds.Tables("Recipe")) Is Nothing) Then
                MyBase.Tables.Add(New RecipeDataTable(ds.Tables("Recipe")))
            End If
            If (Not (ds.Tables("Process")) Is Nothing) Then
                MyBase.Tables.Add(New ProcessDataTable(ds.Tables("Process")))
            End If
            If (Not (ds.Tables("ProcStep12")) Is Nothing) Then
                MyBase.Tables.Add(New ProcStep12DataTable(ds.Tables("ProcStep12")))
            End If
            If (Not (ds.Tables("ProcDetail")) Is Nothing) Then
                MyBase.Tables.Add(New ProcDetailDataTable(ds.Tables("ProcDetail")))
            End If
            If (Not (ds.Tables("CropInfo")) Is Nothing) Then
                MyBase.Tables.Add(New CropInfoDataTable(ds.Tables("CropInfo")))
            End If
            If (Not (ds.Tables("SysConfig")) Is Nothing) Then
                MyBase.Tables.Add(New SysConfigDataTable(ds.Tables("SysConfig")))
            End If
            If (Not (ds.Tables("DyeUsageList")) Is Nothing) Then
                MyBase.Tables.Add(New DyeUsageListDataTable(ds.Tables("DyeUsageList")))
            End If
            If (Not (ds.Tables("DyeUsageCount")) Is Nothing) Then
                MyBase.Tables.Add(New DyeUsageCountDataTable(ds.Tables("DyeUsageCount")))
            End If
            If (Not (ds.Tables("ProductionCount")) Is Nothing) Then
                MyBase.Tables.Add(New ProductionCountDataTable(ds.Tables("ProductionCount")))
            End If
            If (Not (ds.Tables("Users")) Is Nothing) Then
                MyBase.Tables.Add(New UsersDataTable(ds.Tables("Users")))
            End If
            If (Not (ds.Tables("RecPrtTitle")) Is Nothing) Then
                MyBase.Tables.Add(New RecPrtTitleDataTable(ds.Tables("RecPrtTitle")))
            End If
            If (Not (ds.Tables("RecPrtDetail")) Is Nothing) Then
                MyBase.Tables.Add(New RecPrtDetailDataTable(ds.Tables("RecPrtDetail")))
            End If
            If (Not (ds.Tables("pricesTb_v")) Is Nothing) Then
                MyBase.Tables.Add(New pricesTb_vDataTable(ds.Tables("pricesTb_v")))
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Customer() As CustomerDataTable
        Get
            Return Me.tableCustomer
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Dyestuff() As DyestuffDataTable
        Get
            Return Me.tableDyestuff
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Material() As MaterialDataTable
        Get
            Return Me.tableMaterial
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ProdColor() As ProdColorDataTable
        Get
            Return Me.tableProdColor
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Product() As ProductDataTable
        Get
            Return Me.tableProduct
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RecList() As RecListDataTable
        Get
            Return Me.tableRecList
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RecDetail() As RecDetailDataTable
        Get
            Return Me.tableRecDetail
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RecStep1() As RecStep1DataTable
        Get
            Return Me.tableRecStep1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Recipe() As RecipeDataTable
        Get
            Return Me.tableRecipe
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Process() As ProcessDataTable
        Get
            Return Me.tableProcess
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ProcStep12() As ProcStep12DataTable
        Get
            Return Me.tableProcStep12
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ProcDetail() As ProcDetailDataTable
        Get
            Return Me.tableProcDetail
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CropInfo() As CropInfoDataTable
        Get
            Return Me.tableCropInfo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SysConfig() As SysConfigDataTable
        Get
            Return Me.tableSysConfig
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DyeUsageList() As DyeUsageListDataTable
        Get
            Return Me.tableDyeUsageList
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DyeUsageCount() As DyeUsageCountDataTable
        Get
            Return Me.tableDyeUsageCount
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ProductionCount() As ProductionCountDataTable
        Get
            Return Me.tableProductionCount
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Users() As UsersDataTable
        Get
            Return Me.tableUsers
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RecPrtTitle() As RecPrtTitleDataTable
        Get
            Return Me.tableRecPrtTitle
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RecPrtDetail() As RecPrtDetailDataTable
        Get
            Return Me.tableRecPrtDetail
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property pricesTb_v() As pricesTb_vDataTable
        Get
            Return Me.tablepricesTb_v
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DyeDb = CType(MyBase.Clone,DyeDb)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Customer")) Is Nothing) Then
                MyBase.Tables.Add(New CustomerDataTable(ds.Tables("Customer")))
            End If
            If (Not (ds.Tables("Dyestuff")) Is Nothing) Then
                MyBase.Tables.Add(New DyestuffDataTable(ds.Tables("Dyestuff")))
            End If
            If (Not (ds.Tables("Material")) Is Nothing) Then
                MyBase.Tables.Add(New MaterialDataTable(ds.Tables("Material")))
            End If
            If (Not (ds.Tables("ProdColor")) Is Nothing) Then
                MyBase.Tables.Add(New ProdColorDataTable(ds.Tables("ProdColor")))
            End If
            If (Not (ds.Tables("Product")) Is Nothing) Then
                MyBase.Tables.Add(New ProductDataTable(ds.Tables("Product")))
            End If
            If (Not (ds.Tables("RecList")) Is Nothing) Then
                MyBase.Tables.Add(New RecListDataTable(ds.Tables("RecList")))
            End If
            If (Not (ds.Tables("RecDetail")) Is Nothing) Then
                MyBase.Tables.Add(New RecDetailDataTable(ds.Tables("RecDetail")))
            End If
            If (Not (ds.Tables("RecStep1")) Is Nothing) Then
                MyBase.Tables.Add(New RecStep1DataTable(ds.Tables("RecStep1")))
            End If
            If (Not (ds.Tables("Recipe")) Is Nothing) Then
                MyBase.Tables.Add(New RecipeDataTable(ds.Tables("Recipe")))
            End If
            If (Not (ds.Tables("Process")) Is Nothing) Then
                MyBase.Tables.Add(New ProcessDataTable(ds.Tables("Process")))
            End If
            If (Not (ds.Tables("ProcStep12")) Is Nothing) Then
                MyBase.Tables.Add(New ProcStep12DataTable(ds.Tables("ProcStep12")))
            End If
            If (Not (ds.Tables("ProcDetail")) Is Nothing) Then
                MyBase.Tables.Add(New ProcDetailDataTable(ds.Tables("ProcDetail")))
            End If
            If (Not (ds.Tables("CropInfo")) Is Nothing) Then
                MyBase.Tables.Add(New CropInfoDataTable(ds.Tables("CropInfo")))
            End If
            If (Not (ds.Tables("SysConfig")) Is Nothing) Then
                MyBase.Tables.Add(New SysConfigDataTable(ds.Tables("SysConfig")))
            End If
            If (Not (ds.Tables("DyeUsageList")) Is Nothing) Then
                MyBase.Tables.Add(New DyeUsageListDataTable(ds.Tables("DyeUsageList")))
            End If
            If (Not (ds.Tables("DyeUsageCount")) Is Nothing) Then
                MyBase.Tables.Add(New DyeUsageCountDataTable(ds.Tables("DyeUsageCount")))
            End If
            If (Not (ds.Tables("ProductionCount")) Is Nothing) Then
                MyBase.Tables.Add(New ProductionCountDataTable(ds.Tables("ProductionCount")))
            End If
            If (Not (ds.Tables("Users")) Is Nothing) Then
                MyBase.Tables.Add(New UsersDataTable(ds.Tables("Users")))
            End If
            If (Not (ds.Tables("RecPrtTitle")) Is Nothing) Then
                MyBase.Tables.Add(New RecPrtTitleDataTable(ds.Tables("RecPrtTitle")))
            End If
            If (Not (ds.Tables("RecPrtDetail")) Is Nothing) Then
                MyBase.Tables.Add(New RecPrtDetailDataTable(ds.Tables("RecPrtDetail")))
            End If
            If (Not (ds.Tables("pricesTb_v")) Is Nothing) Then
                MyBase.Tables.Add(New pricesTb_vDataTable(ds.Tables("pricesTb_v")))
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableCustomer = CType(MyBase.Tables("Customer"),CustomerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCustomer) Is Nothing) Then
                Me.tableCustomer.InitVars
            End If
        End If
        Me.tableDyestuff = CType(MyBase.Tables("Dyestuff"),DyestuffDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDyestuff) Is Nothing) Then
                Me.tableDyestuff.InitVars
            End If
        End If
        Me.tableMaterial = CType(MyBase.Tables("Material"),MaterialDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMaterial) Is Nothing) Then
                Me.tableMaterial.InitVars
            End If
        End If
        Me.tableProdColor = CType(MyBase.Tables("ProdColor"),ProdColorDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProdColor) Is Nothing) Then
                Me.tableProdColor.InitVars
            End If
        End If
        Me.tableProduct = CType(MyBase.Tables("Product"),ProductDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProduct) Is Nothing) Then
                Me.tableProduct.InitVars
            End If
        End If
        Me.tableRecList = CType(MyBase.Tables("RecList"),RecListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRecList) Is Nothing) Then
                Me.tableRecList.InitVars
            End If
        End If
        Me.tableRecDetail = CType(MyBase.Tables("RecDetail"),RecDetailDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRecDetail) Is Nothing) Then
                Me.tableRecDetail.InitVars
            End If
        End If
        Me.tableRecStep1 = CType(MyBase.Tables("RecStep1"),RecStep1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableRecStep1) Is Nothing) Then
                Me.tableRecStep1.InitVars
            End If
        End If
        Me.tableRecipe = CType(MyBase.Tables("Recipe"),RecipeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRecipe) Is Nothing) Then
                Me.tableRecipe.InitVars
            End If
        End If
        Me.tableProcess = CType(MyBase.Tables("Process"),ProcessDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProcess) Is Nothing) Then
                Me.tableProcess.InitVars
            End If
        End If
        Me.tableProcStep12 = CType(MyBase.Tables("ProcStep12"),ProcStep12DataTable)
        If (initTable = true) Then
            If (Not (Me.tableProcStep12) Is Nothing) Then
                Me.tableProcStep12.InitVars
            End If
        End If
        Me.tableProcDetail = CType(MyBase.Tables("ProcDetail"),ProcDetailDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProcDetail) Is Nothing) Then
                Me.tableProcDetail.InitVars
            End If
        End If
        Me.tableCropInfo = CType(MyBase.Tables("CropInfo"),CropInfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCropInfo) Is Nothing) Then
                Me.tableCropInfo.InitVars
            End If
        End If
        Me.tableSysConfig = CType(MyBase.Tables("SysConfig"),SysConfigDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSysConfig) Is Nothing) Then
                Me.tableSysConfig.InitVars
            End If
        End If
        Me.tableDyeUsageList = CType(MyBase.Tables("DyeUsageList"),DyeUsageListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDyeUsageList) Is Nothing) Then
                Me.tableDyeUsageList.InitVars
            End If
        End If
        Me.tableDyeUsageCount = CType(MyBase.Tables("DyeUsageCount"),DyeUsageCountDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDyeUsageCount) Is Nothing) Then
                Me.tableDyeUsageCount.InitVars
            End If
        End If
        Me.tableProductionCount = CType(MyBase.Tables("ProductionCount"),ProductionCountDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProductionCount) Is Nothing) Then
                Me.tableProductionCount.InitVars
            End If
        End If
        Me.tableUsers = CType(MyBase.Tables("Users"),UsersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUsers) Is Nothing) Then
                Me.tableUsers.InitVars
            End If
        End If
        Me.tableRecPrtTitle = CType(MyBase.Tables("RecPrtTitle"),RecPrtTitleDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRecPrtTitle) Is Nothing) Then
                Me.tableRecPrtTitle.InitVars
            End If
        End If
        Me.tableRecPrtDetail = CType(MyBase.Tables("RecPrtDetail"),RecPrtDetailDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRecPrtDetail) Is Nothing) Then
                Me.tableRecPrtDetail.InitVars
            End If
        End If
        Me.tablepricesTb_v = CType(MyBase.Tables("pricesTb_v"),pricesTb_vDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepricesTb_v) Is Nothing) Then
                Me.tablepricesTb_v.InitVars
            End If
        End If
    End Sub
    
End Class
