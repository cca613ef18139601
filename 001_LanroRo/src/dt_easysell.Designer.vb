'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dt_easysell"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dt_easysell
    Inherits Global.System.Data.DataSet
    
    Private tableitem_info As item_infoDataTable
    
    Private tablecustomer_info As customer_infoDataTable
    
    Private tableregister As registerDataTable
    
    Private tableSales_info As Sales_infoDataTable
    
    Private tableSales_details As Sales_detailsDataTable
    
    Private tablePurchase_details As Purchase_detailsDataTable
    
    Private tablePurchase_info As Purchase_infoDataTable
    
    Private tablesupplier_info As supplier_infoDataTable
    
    Private tablesupplier_ledger As supplier_ledgerDataTable
    
    Private tablecustomer_ledger As customer_ledgerDataTable
    
    Private tableStock_details As Stock_detailsDataTable
    
    Private tableadditional_info As additional_infoDataTable
    
    Private tableCompany_Info As Company_InfoDataTable
    
    Private tableUnit_info As Unit_infoDataTable
    
    Private tablecredit_return As credit_returnDataTable
    
    Private tablereport_table As report_tableDataTable
    
    Private tablepurchase_csv As purchase_csvDataTable
    
    Private tableoutgoingExpenses As outgoingExpensesDataTable
    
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
            If (Not (ds.Tables("item_info")) Is Nothing) Then
                MyBase.Tables.Add(New item_infoDataTable(ds.Tables("item_info")))
            End If
            If (Not (ds.Tables("customer_info")) Is Nothing) Then
                MyBase.Tables.Add(New customer_infoDataTable(ds.Tables("customer_info")))
            End If
            If (Not (ds.Tables("register")) Is Nothing) Then
                MyBase.Tables.Add(New registerDataTable(ds.Tables("register")))
            End If
            If (Not (ds.Tables("sales_info")) Is Nothing) Then
                MyBase.Tables.Add(New Sales_infoDataTable(ds.Tables("sales_info")))
            End If
            If (Not (ds.Tables("sales_details")) Is Nothing) Then
                MyBase.Tables.Add(New Sales_detailsDataTable(ds.Tables("sales_details")))
            End If
            If (Not (ds.Tables("purchase_details")) Is Nothing) Then
                MyBase.Tables.Add(New Purchase_detailsDataTable(ds.Tables("purchase_details")))
            End If
            If (Not (ds.Tables("purchase_info")) Is Nothing) Then
                MyBase.Tables.Add(New Purchase_infoDataTable(ds.Tables("purchase_info")))
            End If
            If (Not (ds.Tables("supplier_info")) Is Nothing) Then
                MyBase.Tables.Add(New supplier_infoDataTable(ds.Tables("supplier_info")))
            End If
            If (Not (ds.Tables("supplier_ledger")) Is Nothing) Then
                MyBase.Tables.Add(New supplier_ledgerDataTable(ds.Tables("supplier_ledger")))
            End If
            If (Not (ds.Tables("customer_ledger")) Is Nothing) Then
                MyBase.Tables.Add(New customer_ledgerDataTable(ds.Tables("customer_ledger")))
            End If
            If (Not (ds.Tables("stock_details")) Is Nothing) Then
                MyBase.Tables.Add(New Stock_detailsDataTable(ds.Tables("stock_details")))
            End If
            If (Not (ds.Tables("additional_info")) Is Nothing) Then
                MyBase.Tables.Add(New additional_infoDataTable(ds.Tables("additional_info")))
            End If
            If (Not (ds.Tables("company_Info")) Is Nothing) Then
                MyBase.Tables.Add(New Company_InfoDataTable(ds.Tables("company_Info")))
            End If
            If (Not (ds.Tables("Unit_info")) Is Nothing) Then
                MyBase.Tables.Add(New Unit_infoDataTable(ds.Tables("Unit_info")))
            End If
            If (Not (ds.Tables("credit_return")) Is Nothing) Then
                MyBase.Tables.Add(New credit_returnDataTable(ds.Tables("credit_return")))
            End If
            If (Not (ds.Tables("report_table")) Is Nothing) Then
                MyBase.Tables.Add(New report_tableDataTable(ds.Tables("report_table")))
            End If
            If (Not (ds.Tables("purchase_csv")) Is Nothing) Then
                MyBase.Tables.Add(New purchase_csvDataTable(ds.Tables("purchase_csv")))
            End If
            If (Not (ds.Tables("outgoingExpenses")) Is Nothing) Then
                MyBase.Tables.Add(New outgoingExpensesDataTable(ds.Tables("outgoingExpenses")))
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
    Public ReadOnly Property item_info() As item_infoDataTable
        Get
            Return Me.tableitem_info
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property customer_info() As customer_infoDataTable
        Get
            Return Me.tablecustomer_info
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property register() As registerDataTable
        Get
            Return Me.tableregister
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Sales_info() As Sales_infoDataTable
        Get
            Return Me.tableSales_info
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Sales_details() As Sales_detailsDataTable
        Get
            Return Me.tableSales_details
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Purchase_details() As Purchase_detailsDataTable
        Get
            Return Me.tablePurchase_details
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Purchase_info() As Purchase_infoDataTable
        Get
            Return Me.tablePurchase_info
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property supplier_info() As supplier_infoDataTable
        Get
            Return Me.tablesupplier_info
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property supplier_ledger() As supplier_ledgerDataTable
        Get
            Return Me.tablesupplier_ledger
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property customer_ledger() As customer_ledgerDataTable
        Get
            Return Me.tablecustomer_ledger
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Stock_details() As Stock_detailsDataTable
        Get
            Return Me.tableStock_details
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property additional_info() As additional_infoDataTable
        Get
            Return Me.tableadditional_info
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Company_Info() As Company_InfoDataTable
        Get
            Return Me.tableCompany_Info
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Unit_info() As Unit_infoDataTable
        Get
            Return Me.tableUnit_info
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property credit_return() As credit_returnDataTable
        Get
            Return Me.tablecredit_return
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property report_table() As report_tableDataTable
        Get
            Return Me.tablereport_table
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property purchase_csv() As purchase_csvDataTable
        Get
            Return Me.tablepurchase_csv
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property outgoingExpenses() As outgoingExpensesDataTable
        Get
            Return Me.tableoutgoingExpenses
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
        Dim cln As dt_easysell = CType(MyBase.Clone,dt_easysell)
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
            If (Not (ds.Tables("item_info")) Is Nothing) Then
                MyBase.Tables.Add(New item_infoDataTable(ds.Tables("item_info")))
            End If
            If (Not (ds.Tables("customer_info")) Is Nothing) Then
                MyBase.Tables.Add(New customer_infoDataTable(ds.Tables("customer_info")))
            End If
            If (Not (ds.Tables("register")) Is Nothing) Then
                MyBase.Tables.Add(New registerDataTable(ds.Tables("register")))
            End If
            If (Not (ds.Tables("sales_info")) Is Nothing) Then
                MyBase.Tables.Add(New Sales_infoDataTable(ds.Tables("sales_info")))
            End If
            If (Not (ds.Tables("sales_details")) Is Nothing) Then
                MyBase.Tables.Add(New Sales_detailsDataTable(ds.Tables("sales_details")))
            End If
            If (Not (ds.Tables("purchase_details")) Is Nothing) Then
                MyBase.Tables.Add(New Purchase_detailsDataTable(ds.Tables("purchase_details")))
            End If
            If (Not (ds.Tables("purchase_info")) Is Nothing) Then
                MyBase.Tables.Add(New Purchase_infoDataTable(ds.Tables("purchase_info")))
            End If
            If (Not (ds.Tables("supplier_info")) Is Nothing) Then
                MyBase.Tables.Add(New supplier_infoDataTable(ds.Tables("supplier_info")))
            End If
            If (Not (ds.Tables("supplier_ledger")) Is Nothing) Then
                MyBase.Tables.Add(New supplier_ledgerDataTable(ds.Tables("supplier_ledger")))
            End If
            If (Not (ds.Tables("customer_ledger")) Is Nothing) Then
                MyBase.Tables.Add(New customer_ledgerDataTable(ds.Tables("customer_ledger")))
            End If
            If (Not (ds.Tables("stock_details")) Is Nothing) Then
                MyBase.Tables.Add(New Stock_detailsDataTable(ds.Tables("stock_details")))
            End If
            If (Not (ds.Tables("additional_info")) Is Nothing) Then
                MyBase.Tables.Add(New additional_infoDataTable(ds.Tables("additional_info")))
            End If
            If (Not (ds.Tables("company_Info")) Is Nothing) Then
                MyBase.Tables.Add(New Company_InfoDataTable(ds.Tables("company_Info")))
            End If
            If (Not (ds.Tables("Unit_info")) Is Nothing) Then
                MyBase.Tables.Add(New Unit_infoDataTable(ds.Tables("Unit_info")))
            End If
            If (Not (ds.Tables("credit_return")) Is Nothing) Then
                MyBase.Tables.Add(New credit_returnDataTable(ds.Tables("credit_return")))
            End If
            If (Not (ds.Tables("report_table")) Is Nothing) Then
                MyBase.Tables.Add(New report_tableDataTable(ds.Tables("report_table")))
            End If
            If (Not (ds.Tables("purchase_csv")) Is Nothing) Then
                MyBase.Tables.Add(New purchase_csvDataTable(ds.Tables("purchase_csv")))
            End If
            If (Not (ds.Tables("outgoingExpenses")) Is Nothing) Then
                MyBase.Tables.Add(New outgoingExpensesDataTable(ds.Tables("outgoingExpenses")))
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
        Me.tableitem_info = CType(MyBase.Tables("item_info"),item_infoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableitem_info) Is Nothing) Then
                Me.tableitem_info.InitVars
            End If
        End If
        Me.tablecustomer_info = CType(MyBase.Tables("customer_info"),customer_infoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecustomer_info) Is Nothing) Then
                Me.tablecustomer_info.InitVars
            End If
        End If
        Me.tableregister = CType(MyBase.Tables("register"),registerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableregister) Is Nothing) Then
                Me.tableregister.InitVars
            End If
        End If
        Me.tableSales_info = CType(MyBase.Tables("sales_info"),Sales_infoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSales_info) Is Nothing) Then
                Me.tableSales_info.InitVars
            End If
        End If
        Me.tableSales_details = CType(MyBase.Tables("sales_details"),Sales_detailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSales_details) Is Nothing) Then
                Me.tableSales_details.InitVars
            End If
        End If
        Me.tablePurchase_details = CType(MyBase.Tables("purchase_details"),Purchase_detailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePurchase_details) Is Nothing) Then
                Me.tablePurchase_details.InitVars
            End If
        End If
        Me.tablePurchase_info = CType(MyBase.Tables("purchase_info"),Purchase_infoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePurchase_info) Is Nothing) Then
                Me.tablePurchase_info.InitVars
            End If
        End If
        Me.tablesupplier_info = CType(MyBase.Tables("supplier_info"),supplier_infoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesupplier_info) Is Nothing) Then
                Me.tablesupplier_info.InitVars
            End If
        End If
        Me.tablesupplier_ledger = CType(MyBase.Tables("supplier_ledger"),supplier_ledgerDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesupplier_ledger) Is Nothing) Then
                Me.tablesupplier_ledger.InitVars
            End If
        End If
        Me.tablecustomer_ledger = CType(MyBase.Tables("customer_ledger"),customer_ledgerDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecustomer_ledger) Is Nothing) Then
                Me.tablecustomer_ledger.InitVars
            End If
        End If
        Me.tableStock_details = CType(MyBase.Tables("stock_details"),Stock_detailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStock_details) Is Nothing) Then
                Me.tableStock_details.InitVars
            End If
        End If
        Me.tableadditional_info = CType(MyBase.Tables("additional_info"),additional_infoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableadditional_info) Is Nothing) Then
                Me.tableadditional_info.InitVars
            End If
        End If
        Me.tableCompany_Info = CType(MyBase.Tables("company_Info"),Company_InfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCompany_Info) Is Nothing) Then
                Me.tableCompany_Info.InitVars
            End If
        End If
        Me.tableUnit_info = CType(MyBase.Tables("Unit_info"),Unit_infoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUnit_info) Is Nothing) Then
                Me.tableUnit_info.InitVars
            End If
        End If
        Me.tablecredit_return = CType(MyBase.Tables("credit_return"),credit_returnDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecredit_return) Is Nothing) Then
                Me.tablecredit_return.InitVars
            End If
        End If
        Me.tablereport_table = CType(MyBase.Tables("report_table"),report_tableDataTable)
        If (initTable = true) Then
            If (Not (Me.tablereport_table) Is Nothing) Then
                Me.tablereport_table.InitVars
            End If
        End If
        Me.tablepurchase_csv = CType(MyBase.Tables("purchase_csv"),purchase_csvDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepurchase_csv) Is Nothing) Then
                Me.tablepurchase_csv.InitVars
            End If
        End If
        Me.tableoutgoingExpenses = CType(MyBase.Tables("outgoingExpenses"),outgoingExpensesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableoutgoingExpenses) Is Nothing) Then
                Me.tableoutgoingExpenses.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dt_easysell"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dt_easysell.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableitem_info = New item_infoDataTable()
        MyBase.Tables.Add(Me.tableitem_info)
        Me.tablecustomer_info = New customer_infoDataTable()
        MyBase.Tables.Add(Me.tablecustomer_info)
        Me.tableregister = New registerDataTable()
        MyBase.Tables.Add(Me.tableregister)
        Me.tableSales_info = New Sales_infoDataTable()
        MyBase.Tables.Add(Me.tableSales_info)
        Me.tableSales_details = New Sales_detailsDataTable()
        MyBase.Tables.Add(Me.tableSales_details)
        Me.tablePurchase_details = New Purchase_detailsDataTable()
        MyBase.Tables.Add(Me.tablePurchase_details)
        Me.tablePurchase_info = New Purchase_infoDataTable()
        MyBase.Tables.Add(Me.tablePurchase_info)
        Me.tablesupplier_info = New supplier_infoDataTable()
        MyBase.Tables.Add(Me.tablesupplier_info)
        Me.tablesupplier_ledger = New supplier_ledgerDataTable()
        MyBase.Tables.Add(Me.tablesupplier_ledger)
        Me.tablecustomer_ledger = New customer_ledgerDataTable()
        MyBase.Tables.Add(Me.tablecustomer_ledger)
        Me.tableStock_details = New Stock_detailsDataTable()
        MyBase.Tables.Add(Me.tableStock_details)
        Me.tableadditional_info = New additional_infoDataTable()
        MyBase.Tables.Add(Me.tableadditional_info)
        Me.tableCompany_Info = New Company_InfoDataTable()
        MyBase.Tables.Add(Me.tableCompany_Info)
        Me.tableUnit_info = New Unit_infoDataTable()
        MyBase.Tables.Add(Me.tableUnit_info)
        Me.tablecredit_return = New credit_returnDataTable()
        MyBase.Tables.Add(Me.tablecredit_return)
        Me.tablereport_table = New report_tableDataTable()
        MyBase.Tables.Add(Me.tablereport_table)
        Me.tablepurchase_csv = New purchase_csvDataTable()
        MyBase.Tables.Add(Me.tablepurchase_csv)
        Me.tableoutgoingExpenses = New outgoingExpensesDataTable()
        MyBase.Tables.Add(Me.tableoutgoingExpenses)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeitem_info() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializecustomer_info() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeregister() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSales_info() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSales_details() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePurchase_details() As Boolean
        Return false
    End Function
    
End Class
