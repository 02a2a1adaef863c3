Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("MASDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")> _
Partial Public Class MASDataSet
    Inherits Global.System.Data.DataSet
    
    Private tablespwcWSOnOrder As spwcWSOnOrderDataTable
    
    Private tablespwcWSLeadTimeKit As spwcWSLeadTimeKitDataTable
    
    Private tablespwcWSLeadTime As spwcWSLeadTimeDataTable
    
    Private tablespwcWSItemPrice As spwcWSItemPriceDataTable
    
    Private tablespwcWSItemBOMComp As spwcWSItemBOMCompDataTable
    
    Private tablespwcWSItemBOM As spwcWSItemBOMDataTable
    
    Private tablespwcWSOnHand As spwcWSOnHandDataTable
    
    Private tablespimIMSItemGetItemPrice As spimIMSItemGetItemPriceDataTable
    
    Private tablespwcAddCredit_ToMAS500 As spwcAddCredit_ToMAS500DataTable
    
    Private tablespwcAddCustAddress_ToMAS500 As spwcAddCustAddress_ToMAS500DataTable
    
    Private tablespwcGetCustKey As spwcGetCustKeyDataTable
    
    Private tablespwcFindCustCrediCards As spwcFindCustCrediCardsDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
            If (Not (ds.Tables("spwcWSOnOrder")) Is Nothing) Then
                MyBase.Tables.Add(New spwcWSOnOrderDataTable(ds.Tables("spwcWSOnOrder")))
            End If
            If (Not (ds.Tables("spwcWSLeadTimeKit")) Is Nothing) Then
                MyBase.Tables.Add(New spwcWSLeadTimeKitDataTable(ds.Tables("spwcWSLeadTimeKit")))
            End If
            If (Not (ds.Tables("spwcWSLeadTime")) Is Nothing) Then
                MyBase.Tables.Add(New spwcWSLeadTimeDataTable(ds.Tables("spwcWSLeadTime")))
            End If
            If (Not (ds.Tables("spwcWSItemPrice")) Is Nothing) Then
                MyBase.Tables.Add(New spwcWSItemPriceDataTable(ds.Tables("spwcWSItemPrice")))
            End If
            If (Not (ds.Tables("spwcWSItemBOMComp")) Is Nothing) Then
                MyBase.Tables.Add(New spwcWSItemBOMCompDataTable(ds.Tables("spwcWSItemBOMComp")))
            End If
            If (Not (ds.Tables("spwcWSItemBOM")) Is Nothing) Then
                MyBase.Tables.Add(New spwcWSItemBOMDataTable(ds.Tables("spwcWSItemBOM")))
            End If
            If (Not (ds.Tables("spwcWSOnHand")) Is Nothing) Then
                MyBase.Tables.Add(New spwcWSOnHandDataTable(ds.Tables("spwcWSOnHand")))
            End If
            If (Not (ds.Tables("spimIMSItemGetItemPrice")) Is Nothing) Then
                MyBase.Tables.Add(New spimIMSItemGetItemPriceDataTable(ds.Tables("spimIMSItemGetItemPrice")))
            End If
            If (Not (ds.Tables("spwcAddCredit_ToMAS500")) Is Nothing) Then
                MyBase.Tables.Add(New spwcAddCredit_ToMAS500DataTable(ds.Tables("spwcAddCredit_ToMAS500")))
            End If
            If (Not (ds.Tables("spwcAddCustAddress_ToMAS500")) Is Nothing) Then
                MyBase.Tables.Add(New spwcAddCustAddress_ToMAS500DataTable(ds.Tables("spwcAddCustAddress_ToMAS500")))
            End If
            If (Not (ds.Tables("spwcGetCustKey")) Is Nothing) Then
                MyBase.Tables.Add(New spwcGetCustKeyDataTable(ds.Tables("spwcGetCustKey")))
            End If
            If (Not (ds.Tables("spwcFindCustCrediCards")) Is Nothing) Then
                MyBase.Tables.Add(New spwcFindCustCrediCardsDataTable(ds.Tables("spwcFindCustCrediCards")))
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property spwcWSOnOrder() As spwcWSOnOrderDataTable
        Get
            Return Me.tablespwcWSOnOrder
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property spwcWSLeadTimeKit() As spwcWSLeadTimeKitDataTable
        Get
            Return Me.tablespwcWSLeadTimeKit
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property spwcWSLeadTime() As spwcWSLeadTimeDataTable
        Get
            Return Me.tablespwcWSLeadTime
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property spwcWSItemPrice() As spwcWSItemPriceDataTable
        Get
            Return Me.tablespwcWSItemPrice
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property spwcWSItemBOMComp() As spwcWSItemBOMCompDataTable
        Get
            Return Me.tablespwcWSItemBOMComp
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property spwcWSItemBOM() As spwcWSItemBOMDataTable
        Get
            Return Me.tablespwcWSItemBOM
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property spwcWSOnHand() As spwcWSOnHandDataTable
        Get
            Return Me.tablespwcWSOnHand
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property spimIMSItemGetItemPrice() As spimIMSItemGetItemPriceDataTable
        Get
            Return Me.tablespimIMSItemGetItemPrice
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property spwcAddCredit_ToMAS500() As spwcAddCredit_ToMAS500DataTable
        Get
            Return Me.tablespwcAddCredit_ToMAS500
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property spwcAddCustAddress_ToMAS500() As spwcAddCustAddress_ToMAS500DataTable
        Get
            Return Me.tablespwcAddCustAddress_ToMAS500
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property spwcGetCustKey() As spwcGetCustKeyDataTable
        Get
            Return Me.tablespwcGetCustKey
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property spwcFindCustCrediCards() As spwcFindCustCrediCardsDataTable
        Get
            Return Me.tablespwcFindCustCrediCards
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As MASDataSet = CType(MyBase.Clone,MASDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("spwcWSOnOrder")) Is Nothing) Then
                MyBase.Tables.Add(New spwcWSOnOrderDataTable(ds.Tables("spwcWSOnOrder")))
            End If
            If (Not (ds.Tables("spwcWSLeadTimeKit")) Is Nothing) Then
                MyBase.Tables.Add(New spwcWSLeadTimeKitDataTable(ds.Tables("spwcWSLeadTimeKit")))
            End If
            If (Not (ds.Tables("spwcWSLeadTime")) Is Nothing) Then
                MyBase.Tables.Add(New spwcWSLeadTimeDataTable(ds.Tables("spwcWSLeadTime")))
            End If
            If (Not (ds.Tables("spwcWSItemPrice")) Is Nothing) Then
                MyBase.Tables.Add(New spwcWSItemPriceDataTable(ds.Tables("spwcWSItemPrice")))
            End If
            If (Not (ds.Tables("spwcWSItemBOMComp")) Is Nothing) Then
                MyBase.Tables.Add(New spwcWSItemBOMCompDataTable(ds.Tables("spwcWSItemBOMComp")))
            End If
            If (Not (ds.Tables("spwcWSItemBOM")) Is Nothing) Then
                MyBase.Tables.Add(New spwcWSItemBOMDataTable(ds.Tables("spwcWSItemBOM")))
            End If
            If (Not (ds.Tables("spwcWSOnHand")) Is Nothing) Then
                MyBase.Tables.Add(New spwcWSOnHandDataTable(ds.Tables("spwcWSOnHand")))
            End If
            If (Not (ds.Tables("spimIMSItemGetItemPrice")) Is Nothing) Then
                MyBase.Tables.Add(New spimIMSItemGetItemPriceDataTable(ds.Tables("spimIMSItemGetItemPrice")))
            End If
            If (Not (ds.Tables("spwcAddCredit_ToMAS500")) Is Nothing) Then
                MyBase.Tables.Add(New spwcAddCredit_ToMAS500DataTable(ds.Tables("spwcAddCredit_ToMAS500")))
            End If
            If (Not (ds.Tables("spwcAddCustAddress_ToMAS500")) Is Nothing) Then
                MyBase.Tables.Add(New spwcAddCustAddress_ToMAS500DataTable(ds.Tables("spwcAddCustAddress_ToMAS500")))
            End If
            If (Not (ds.Tables("spwcGetCustKey")) Is Nothing) Then
                MyBase.Tables.Add(New spwcGetCustKeyDataTable(ds.Tables("spwcGetCustKey")))
            End If
            If (Not (ds.Tables("spwcFindCustCrediCards")) Is Nothing) Then
                MyBase.Tables.Add(New spwcFindCustCrediCardsDataTable(ds.Tables("spwcFindCustCrediCards")))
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablespwcWSOnOrder = CType(MyBase.Tables("spwcWSOnOrder"),spwcWSOnOrderDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespwcWSOnOrder) Is Nothing) Then
                Me.tablespwcWSOnOrder.InitVars
            End If
        End If
        Me.tablespwcWSLeadTimeKit = CType(MyBase.Tables("spwcWSLeadTimeKit"),spwcWSLeadTimeKitDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespwcWSLeadTimeKit) Is Nothing) Then
                Me.tablespwcWSLeadTimeKit.InitVars
            End If
        End If
        Me.tablespwcWSLeadTime = CType(MyBase.Tables("spwcWSLeadTime"),spwcWSLeadTimeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespwcWSLeadTime) Is Nothing) Then
                Me.tablespwcWSLeadTime.InitVars
            End If
        End If
        Me.tablespwcWSItemPrice = CType(MyBase.Tables("spwcWSItemPrice"),spwcWSItemPriceDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespwcWSItemPrice) Is Nothing) Then
                Me.tablespwcWSItemPrice.InitVars
            End If
        End If
        Me.tablespwcWSItemBOMComp = CType(MyBase.Tables("spwcWSItemBOMComp"),spwcWSItemBOMCompDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespwcWSItemBOMComp) Is Nothing) Then
                Me.tablespwcWSItemBOMComp.InitVars
            End If
        End If
        Me.tablespwcWSItemBOM = CType(MyBase.Tables("spwcWSItemBOM"),spwcWSItemBOMDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespwcWSItemBOM) Is Nothing) Then
                Me.tablespwcWSItemBOM.InitVars
            End If
        End If
        Me.tablespwcWSOnHand = CType(MyBase.Tables("spwcWSOnHand"),spwcWSOnHandDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespwcWSOnHand) Is Nothing) Then
                Me.tablespwcWSOnHand.InitVars
            End If
        End If
        Me.tablespimIMSItemGetItemPrice = CType(MyBase.Tables("spimIMSItemGetItemPrice"),spimIMSItemGetItemPriceDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespimIMSItemGetItemPrice) Is Nothing) Then
                Me.tablespimIMSItemGetItemPrice.InitVars
            End If
        End If
        Me.tablespwcAddCredit_ToMAS500 = CType(MyBase.Tables("spwcAddCredit_ToMAS500"),spwcAddCredit_ToMAS500DataTable)
        If (initTable = true) Then
            If (Not (Me.tablespwcAddCredit_ToMAS500) Is Nothing) Then
                Me.tablespwcAddCredit_ToMAS500.InitVars
            End If
        End If
        Me.tablespwcAddCustAddress_ToMAS500 = CType(MyBase.Tables("spwcAddCustAddress_ToMAS500"),spwcAddCustAddress_ToMAS500DataTable)
        If (initTable = true) Then
            If (Not (Me.tablespwcAddCustAddress_ToMAS500) Is Nothing) Then
                Me.tablespwcAddCustAddress_ToMAS500.InitVars
            End If
        End If
        Me.tablespwcGetCustKey = CType(MyBase.Tables("spwcGetCustKey"),spwcGetCustKeyDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespwcGetCustKey) Is Nothing) Then
                Me.tablespwcGetCustKey.InitVars
            End If
        End If
        Me.tablespwcFindCustCrediCards = CType(MyBase.Tables("spwcFindCustCrediCards"),spwcFindCustCrediCardsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespwcFindCustCrediCards) Is Nothing) Then
                Me.tablespwcFindCustCrediCards.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "MASDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/MASDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablespwcWSOnOrder = New spwcWSOnOrderDataTable()
        MyBase.Tables.Add(Me.tablespwcWSOnOrder)
        Me.tablespwcWSLeadTimeKit = New spwcWSLeadTimeKitDataTable()
        MyBase.Tables.Add(Me.tablespwcWSLeadTimeKit)
        Me.tablespwcWSLeadTime = New spwcWSLeadTimeDataTable()
        MyBase.Tables.Add(Me.tablespwcWSLeadTime)
        Me.tablespwcWSItemPrice = New spwcWSItemPriceDataTable()
        MyBase.Tables.Add(Me.tablespwcWSItemPrice)
        Me.tablespwcWSItemBOMComp = New spwcWSItemBOMCompDataTable()
        MyBase.Tables.Add(Me.tablespwcWSItemBOMComp)
        Me.tablespwcWSItemBOM = New spwcWSItemBOMDataTable()
        MyBase.Tables.Add(Me.tablespwcWSItemBOM)
        Me.tablespwcWSOnHand = New spwcWSOnHandDataTable()
        MyBase.Tables.Add(Me.tablespwcWSOnHand)
        Me.tablespimIMSItemGetItemPrice = New spimIMSItemGetItemPriceDataTable()
        MyBase.Tables.Add(Me.tablespimIMSItemGetItemPrice)
        Me.tablespwcAddCredit_ToMAS500 = New spwcAddCredit_ToMAS500DataTable()
        MyBase.Tables.Add(Me.tablespwcAddCredit_ToMAS500)
        Me.tablespwcAddCustAddress_ToMAS500 = New spwcAddCustAddress_ToMAS500DataTable()
        MyBase.Tables.Add(Me.tablespwcAddCustAddress_ToMAS500)
        Me.tablespwcGetCustKey = New spwcGetCustKeyDataTable()
        MyBase.Tables.Add(Me.tablespwcGetCustKey)
        Me.tablespwcFindCustCrediCards = New spwcFindCustCrediCardsDataTable()
        MyBase.Tables.Add(Me.tablespwcFindCustCrediCards)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializespwcWSOnOrder() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializespwcWSLeadTimeKit() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializespwcWSLeadTime() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializespwcWSItemPrice() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializespwcWSItemBOMComp() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializespwcWSItemBOM() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializespwcWSOnHand() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializespimIMSItemGetItemPrice() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializespwcAddCredit_ToMAS500() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializespwcAddCustAddress_ToMAS500() As Boolean
        Return false
    End Function
    
End Class
