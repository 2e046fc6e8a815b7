Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("_JalnoNex__1_DataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class _JalnoNex__1_DataSet
    Inherits Global.System.Data.DataSet
    
    Private tableAged_Receivable As Aged_ReceivableDataTable
    
    Private tableCustomer As CustomerDataTable
    
    Private tableCustomer_Order_per_Day As Customer_Order_per_DayDataTable
    
    Private tableDriver As DriverDataTable
    
    Private tableDriver_Order As Driver_OrderDataTable
    
    Private tableDriver_Van As Driver_VanDataTable
    
    Private tableEmployees As EmployeesDataTable
    
    Private tableInventory As InventoryDataTable
    
    Private tableInvoice As InvoiceDataTable
    
    Private tablePayment As PaymentDataTable
    
    Private tablePayment_Details As Payment_DetailsDataTable
    
    Private tableProduct As ProductDataTable
    
    Private tablePurchases_Order_Cancel As Purchases_Order_CancelDataTable
    
    Private tableRaw_Materials_Usage As Raw_Materials_UsageDataTable
    
    Private tableSales_Details As Sales_DetailsDataTable
    
    Private tableSales_Order As Sales_OrderDataTable
    
    Private tableStock_Availability As Stock_AvailabilityDataTable
    
    Private tableTop_5_Product As Top_5_ProductDataTable
    
    Private tableWork_In_Progress As Work_In_ProgressDataTable
    
    Private tableAged_Receivable_Query As Aged_Receivable_QueryDataTable
    
    Private tableCustomer_Query As Customer_QueryDataTable
    
    Private tableInvoice_Query As Invoice_QueryDataTable
    
    Private tableTop_5_Product_Query As Top_5_Product_QueryDataTable
    
    Private relationInvoiceAged_Receivable As Global.System.Data.DataRelation
    
    Private relationInvoicePayment As Global.System.Data.DataRelation
    
    Private relationCustomerSales_Order As Global.System.Data.DataRelation
    
    Private relationEmployeesSales_Order As Global.System.Data.DataRelation
    
    Private relationDriverDriver_Order As Global.System.Data.DataRelation
    
    Private relationDriver_VanDriver_Order As Global.System.Data.DataRelation
    
    Private relationProductSales_Details As Global.System.Data.DataRelation
    
    Private relationSales_OrderSales_Details As Global.System.Data.DataRelation
    
    Private relationSales_OrderInvoice As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("Aged Receivable")) Is Nothing) Then
                MyBase.Tables.Add(New Aged_ReceivableDataTable(ds.Tables("Aged Receivable")))
            End If
            If (Not (ds.Tables("Customer")) Is Nothing) Then
                MyBase.Tables.Add(New CustomerDataTable(ds.Tables("Customer")))
            End If
            If (Not (ds.Tables("Customer Order per Day")) Is Nothing) Then
                MyBase.Tables.Add(New Customer_Order_per_DayDataTable(ds.Tables("Customer Order per Day")))
            End If
            If (Not (ds.Tables("Driver")) Is Nothing) Then
                MyBase.Tables.Add(New DriverDataTable(ds.Tables("Driver")))
            End If
            If (Not (ds.Tables("Driver Order")) Is Nothing) Then
                MyBase.Tables.Add(New Driver_OrderDataTable(ds.Tables("Driver Order")))
            End If
            If (Not (ds.Tables("Driver Van")) Is Nothing) Then
                MyBase.Tables.Add(New Driver_VanDataTable(ds.Tables("Driver Van")))
            End If
            If (Not (ds.Tables("Employees")) Is Nothing) Then
                MyBase.Tables.Add(New EmployeesDataTable(ds.Tables("Employees")))
            End If
            If (Not (ds.Tables("Inventory")) Is Nothing) Then
                MyBase.Tables.Add(New InventoryDataTable(ds.Tables("Inventory")))
            End If
            If (Not (ds.Tables("Invoice")) Is Nothing) Then
                MyBase.Tables.Add(New InvoiceDataTable(ds.Tables("Invoice")))
            End If
            If (Not (ds.Tables("Payment")) Is Nothing) Then
                MyBase.Tables.Add(New PaymentDataTable(ds.Tables("Payment")))
            End If
            If (Not (ds.Tables("Payment Details")) Is Nothing) Then
                MyBase.Tables.Add(New Payment_DetailsDataTable(ds.Tables("Payment Details")))
            End If
            If (Not (ds.Tables("Product")) Is Nothing) Then
                MyBase.Tables.Add(New ProductDataTable(ds.Tables("Product")))
            End If
            If (Not (ds.Tables("Purchases Order Cancel")) Is Nothing) Then
                MyBase.Tables.Add(New Purchases_Order_CancelDataTable(ds.Tables("Purchases Order Cancel")))
            End If
            If (Not (ds.Tables("Raw Materials Usage")) Is Nothing) Then
                MyBase.Tables.Add(New Raw_Materials_UsageDataTable(ds.Tables("Raw Materials Usage")))
            End If
            If (Not (ds.Tables("Sales Details")) Is Nothing) Then
                MyBase.Tables.Add(New Sales_DetailsDataTable(ds.Tables("Sales Details")))
            End If
            If (Not (ds.Tables("Sales Order")) Is Nothing) Then
                MyBase.Tables.Add(New Sales_OrderDataTable(ds.Tables("Sales Order")))
            End If
            If (Not (ds.Tables("Stock Availability")) Is Nothing) Then
                MyBase.Tables.Add(New Stock_AvailabilityDataTable(ds.Tables("Stock Availability")))
            End If
            If (Not (ds.Tables("Top 5 Product")) Is Nothing) Then
                MyBase.Tables.Add(New Top_5_ProductDataTable(ds.Tables("Top 5 Product")))
            End If
            If (Not (ds.Tables("Work In Progress")) Is Nothing) Then
                MyBase.Tables.Add(New Work_In_ProgressDataTable(ds.Tables("Work In Progress")))
            End If
            If (Not (ds.Tables("Aged Receivable Query")) Is Nothing) Then
                MyBase.Tables.Add(New Aged_Receivable_QueryDataTable(ds.Tables("Aged Receivable Query")))
            End If
            If (Not (ds.Tables("Customer Query")) Is Nothing) Then
                MyBase.Tables.Add(New Customer_QueryDataTable(ds.Tables("Customer Query")))
            End If
            If (Not (ds.Tables("Invoice Query")) Is Nothing) Then
                MyBase.Tables.Add(New Invoice_QueryDataTable(ds.Tables("Invoice Query")))
            End If
            If (Not (ds.Tables("Top 5 Product Query")) Is Nothing) Then
                MyBase.Tables.Add(New Top_5_Product_QueryDataTable(ds.Tables("Top 5 Product Query")))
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
    Public ReadOnly Property Aged_Receivable() As Aged_ReceivableDataTable
        Get
            Return Me.tableAged_Receivable
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Customer() As CustomerDataTable
        Get
            Return Me.tableCustomer
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Customer_Order_per_Day() As Customer_Order_per_DayDataTable
        Get
            Return Me.tableCustomer_Order_per_Day
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Driver() As DriverDataTable
        Get
            Return Me.tableDriver
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Driver_Order() As Driver_OrderDataTable
        Get
            Return Me.tableDriver_Order
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Driver_Van() As Driver_VanDataTable
        Get
            Return Me.tableDriver_Van
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Employees() As EmployeesDataTable
        Get
            Return Me.tableEmployees
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Inventory() As InventoryDataTable
        Get
            Return Me.tableInventory
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Invoice() As InvoiceDataTable
        Get
            Return Me.tableInvoice
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Payment() As PaymentDataTable
        Get
            Return Me.tablePayment
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Payment_Details() As Payment_DetailsDataTable
        Get
            Return Me.tablePayment_Details
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Product() As ProductDataTable
        Get
            Return Me.tableProduct
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Purchases_Order_Cancel() As Purchases_Order_CancelDataTable
        Get
            Return Me.tablePurchases_Order_Cancel
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Raw_Materials_Usage() As Raw_Materials_UsageDataTable
        Get
            Return Me.tableRaw_Materials_Usage
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Sales_Details() As Sales_DetailsDataTable
        Get
            Return Me.tableSales_Details
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Sales_Order() As Sales_OrderDataTable
        Get
            Return Me.tableSales_Order
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Stock_Availability() As Stock_AvailabilityDataTable
        Get
            Return Me.tableStock_Availability
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Top_5_Product() As Top_5_ProductDataTable
        Get
            Return Me.tableTop_5_Product
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Work_In_Progress() As Work_In_ProgressDataTable
        Get
            Return Me.tableWork_In_Progress
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Aged_Receivable_Query() As Aged_Receivable_QueryDataTable
        Get
            Return Me.tableAged_Receivable_Query
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Customer_Query() As Customer_QueryDataTable
        Get
            Return Me.tableCustomer_Query
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Invoice_Query() As Invoice_QueryDataTable
        Get
            Return Me.tableInvoice_Query
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Top_5_Product_Query() As Top_5_Product_QueryDataTable
        Get
            Return Me.tableTop_5_Product_Query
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
        Dim cln As _JalnoNex__1_DataSet = CType(MyBase.Clone,_JalnoNex__1_DataSet)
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
            If (Not (ds.Tables("Aged Receivable")) Is Nothing) Then
                MyBase.Tables.Add(New Aged_ReceivableDataTable(ds.Tables("Aged Receivable")))
            End If
            If (Not (ds.Tables("Customer")) Is Nothing) Then
                MyBase.Tables.Add(New CustomerDataTable(ds.Tables("Customer")))
            End If
            If (Not (ds.Tables("Customer Order per Day")) Is Nothing) Then
                MyBase.Tables.Add(New Customer_Order_per_DayDataTable(ds.Tables("Customer Order per Day")))
            End If
            If (Not (ds.Tables("Driver")) Is Nothing) Then
                MyBase.Tables.Add(New DriverDataTable(ds.Tables("Driver")))
            End If
            If (Not (ds.Tables("Driver Order")) Is Nothing) Then
                MyBase.Tables.Add(New Driver_OrderDataTable(ds.Tables("Driver Order")))
            End If
            If (Not (ds.Tables("Driver Van")) Is Nothing) Then
                MyBase.Tables.Add(New Driver_VanDataTable(ds.Tables("Driver Van")))
            End If
            If (Not (ds.Tables("Employees")) Is Nothing) Then
                MyBase.Tables.Add(New EmployeesDataTable(ds.Tables("Employees")))
            End If
            If (Not (ds.Tables("Inventory")) Is Nothing) Then
                MyBase.Tables.Add(New InventoryDataTable(ds.Tables("Inventory")))
            End If
            If (Not (ds.Tables("Invoice")) Is Nothing) Then
                MyBase.Tables.Add(New InvoiceDataTable(ds.Tables("Invoice")))
            End If
            If (Not (ds.Tables("Payment")) Is Nothing) Then
                MyBase.Tables.Add(New PaymentDataTable(ds.Tables("Payment")))
            End If
            If (Not (ds.Tables("Payment Details")) Is Nothing) Then
                MyBase.Tables.Add(New Payment_DetailsDataTable(ds.Tables("Payment Details")))
            End If
            If (Not (ds.Tables("Product")) Is Nothing) Then
                MyBase.Tables.Add(New ProductDataTable(ds.Tables("Product")))
            End If
            If (Not (ds.Tables("Purchases Order Cancel")) Is Nothing) Then
                MyBase.Tables.Add(New Purchases_Order_CancelDataTable(ds.Tables("Purchases Order Cancel")))
            End If
            If (Not (ds.Tables("Raw Materials Usage")) Is Nothing) Then
                MyBase.Tables.Add(New Raw_Materials_UsageDataTable(ds.Tables("Raw Materials Usage")))
            End If
            If (Not (ds.Tables("Sales Details")) Is Nothing) Then
                MyBase.Tables.Add(New Sales_DetailsDataTable(ds.Tables("Sales Details")))
            End If
            If (Not (ds.Tables("Sales Order")) Is Nothing) Then
                MyBase.Tables.Add(New Sales_OrderDataTable(ds.Tables("Sales Order")))
            End If
            If (Not (ds.Tables("Stock Availability")) Is Nothing) Then
                MyBase.Tables.Add(New Stock_AvailabilityDataTable(ds.Tables("Stock Availability")))
            End If
            If (Not (ds.Tables("Top 5 Product")) Is Nothing) Then
                MyBase.Tables.Add(New Top_5_ProductDataTable(ds.Tables("Top 5 Product")))
            End If
            If (Not (ds.Tables("Work In Progress")) Is Nothing) Then
                MyBase.Tables.Add(New Work_In_ProgressDataTable(ds.Tables("Work In Progress")))
            End If
            If (Not (ds.Tables("Aged Receivable Query")) Is Nothing) Then
                MyBase.Tables.Add(New Aged_Receivable_QueryDataTable(ds.Tables("Aged Receivable Query")))
            End If
            If (Not (ds.Tables("Customer Query")) Is Nothing) Then
                MyBase.Tables.Add(New Customer_QueryDataTable(ds.Tables("Customer Query")))
            End If
            If (Not (ds.Tables("Invoice Query")) Is Nothing) Then
                MyBase.Tables.Add(New Invoice_QueryDataTable(ds.Tables("Invoice Query")))
            End If
            If (Not (ds.Tables("Top 5 Product Query")) Is Nothing) Then
                MyBase.Tables.Add(New Top_5_Product_QueryDataTable(ds.Tables("Top 5 Product Query")))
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
        Me.tableAged_Receivable = CType(MyBase.Tables("Aged Receivable"),Aged_ReceivableDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAged_Receivable) Is Nothing) Then
                Me.tableAged_Receivable.InitVars
            End If
        End If
        Me.tableCustomer = CType(MyBase.Tables("Customer"),CustomerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCustomer) Is Nothing) Then
                Me.tableCustomer.InitVars
            End If
        End If
        Me.tableCustomer_Order_per_Day = CType(MyBase.Tables("Customer Order per Day"),Customer_Order_per_DayDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCustomer_Order_per_Day) Is Nothing) Then
                Me.tableCustomer_Order_per_Day.InitVars
            End If
        End If
        Me.tableDriver = CType(MyBase.Tables("Driver"),DriverDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDriver) Is Nothing) Then
                Me.tableDriver.InitVars
            End If
        End If
        Me.tableDriver_Order = CType(MyBase.Tables("Driver Order"),Driver_OrderDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDriver_Order) Is Nothing) Then
                Me.tableDriver_Order.InitVars
            End If
        End If
        Me.tableDriver_Van = CType(MyBase.Tables("Driver Van"),Driver_VanDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDriver_Van) Is Nothing) Then
                Me.tableDriver_Van.InitVars
            End If
        End If
        Me.tableEmployees = CType(MyBase.Tables("Employees"),EmployeesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEmployees) Is Nothing) Then
                Me.tableEmployees.InitVars
            End If
        End If
        Me.tableInventory = CType(MyBase.Tables("Inventory"),InventoryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInventory) Is Nothing) Then
                Me.tableInventory.InitVars
            End If
        End If
        Me.tableInvoice = CType(MyBase.Tables("Invoice"),InvoiceDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInvoice) Is Nothing) Then
                Me.tableInvoice.InitVars
            End If
        End If
        Me.tablePayment = CType(MyBase.Tables("Payment"),PaymentDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePayment) Is Nothing) Then
                Me.tablePayment.InitVars
            End If
        End If
        Me.tablePayment_Details = CType(MyBase.Tables("Payment Details"),Payment_DetailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePayment_Details) Is Nothing) Then
                Me.tablePayment_Details.InitVars
            End If
        End If
        Me.tableProduct = CType(MyBase.Tables("Product"),ProductDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProduct) Is Nothing) Then
                Me.tableProduct.InitVars
            End If
        End If
        Me.tablePurchases_Order_Cancel = CType(MyBase.Tables("Purchases Order Cancel"),Purchases_Order_CancelDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePurchases_Order_Cancel) Is Nothing) Then
                Me.tablePurchases_Order_Cancel.InitVars
            End If
        End If
        Me.tableRaw_Materials_Usage = CType(MyBase.Tables("Raw Materials Usage"),Raw_Materials_UsageDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRaw_Materials_Usage) Is Nothing) Then
                Me.tableRaw_Materials_Usage.InitVars
            End If
        End If
        Me.tableSales_Details = CType(MyBase.Tables("Sales Details"),Sales_DetailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSales_Details) Is Nothing) Then
                Me.tableSales_Details.InitVars
            End If
        End If
        Me.tableSales_Order = CType(MyBase.Tables("Sales Order"),Sales_OrderDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSales_Order) Is Nothing) Then
                Me.tableSales_Order.InitVars
            End If
        End If
        Me.tableStock_Availability = CType(MyBase.Tables("Stock Availability"),Stock_AvailabilityDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStock_Availability) Is Nothing) Then
                Me.tableStock_Availability.InitVars
            End If
        End If
        Me.tableTop_5_Product = CType(MyBase.Tables("Top 5 Product"),Top_5_ProductDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTop_5_Product) Is Nothing) Then
                Me.tableTop_5_Product.InitVars
            End If
        End If
        Me.tableWork_In_Progress = CType(MyBase.Tables("Work In Progress"),Work_In_ProgressDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWork_In_Progress) Is Nothing) Then
                Me.tableWork_In_Progress.InitVars
            End If
        End If
        Me.tableAged_Receivable_Query = CType(MyBase.Tables("Aged Receivable Query"),Aged_Receivable_QueryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAged_Receivable_Query) Is Nothing) Then
                Me.tableAged_Receivable_Query.InitVars
            End If
        End If
        Me.tableCustomer_Query = CType(MyBase.Tables("Customer Query"),Customer_QueryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCustomer_Query) Is Nothing) Then
                Me.tableCustomer_Query.InitVars
            End If
        End If
        Me.tableInvoice_Query = CType(MyBase.Tables("Invoice Query"),Invoice_QueryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInvoice_Query) Is Nothing) Then
                Me.tableInvoice_Query.InitVars
            End If
        End If
        Me.tableTop_5_Product_Query = CType(MyBase.Tables("Top 5 Product Query"),Top_5_Product_QueryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTop_5_Product_Query) Is Nothing) Then
                Me.tableTop_5_Product_Query.InitVars
            End If
        End If
        Me.relationInvoiceAged_Receivable = Me.Relations("InvoiceAged Receivable")
        Me.relationInvoicePayment = Me.Relations("InvoicePayment")
        Me.relationCustomerSales_Order = Me.Relations("CustomerSales Order")
        Me.relationEmployeesSales_Order = Me.Relations("EmployeesSales Order")
        Me.relationDriverDriver_Order = Me.Relations("DriverDriver Order")
        Me.relationDriver_VanDriver_Order = Me.Relations("Driver VanDriver Order")
        Me.relationProductSales_Details = Me.Relations("ProductSales Details")
        Me.relationSales_OrderSales_Details = Me.Relations("Sales OrderSales Details")
        Me.relationSales_OrderInvoice = Me.Relations("Sales OrderInvoice")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "_JalnoNex__1_DataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/_JalnoNex__1_DataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAged_Receivable = New Aged_ReceivableDataTable()
        MyBase.Tables.Add(Me.tableAged_Receivable)
        Me.tableCustomer = New CustomerDataTable()
        MyBase.Tables.Add(Me.tableCustomer)
        Me.tableCustomer_Order_per_Day = New Customer_Order_per_DayDataTable()
        MyBase.Tables.Add(Me.tableCustomer_Order_per_Day)
        Me.tableDriver = New DriverDataTable()
        MyBase.Tables.Add(Me.tableDriver)
        Me.tableDriver_Order = New Driver_OrderDataTable()
        MyBase.Tables.Add(Me.tableDriver_Order)
        Me.tableDriver_Van = New Driver_VanDataTable()
        MyBase.Tables.Add(Me.tableDriver_Van)
        Me.tableEmployees = New EmployeesDataTable()
        MyBase.Tables.Add(Me.tableEmployees)
        Me.tableInventory = New InventoryDataTable()
        MyBase.Tables.Add(Me.tableInventory)
        Me.tableInvoice = New InvoiceDataTable()
        MyBase.Tables.Add(Me.tableInvoice)
        Me.tablePayment = New PaymentDataTable()
        MyBase.Tables.Add(Me.tablePayment)
        Me.tablePayment_Details = New Payment_DetailsDataTable()
        MyBase.Tables.Add(Me.tablePayment_Details)
        Me.tableProduct = New ProductDataTable()
        MyBase.Tables.Add(Me.tableProduct)
        Me.tablePurchases_Order_Cancel = New Purchases_Order_CancelDataTable()
        MyBase.Tables.Add(Me.tablePurchases_Order_Cancel)
        Me.tableRaw_Materials_Usage = New Raw_Materials_UsageDataTable()
        MyBase.Tables.Add(Me.tableRaw_Materials_Usage)
        Me.tableSales_Details = New Sales_DetailsDataTable()
        MyBase.Tables.Add(Me.tableSales_Details)
        Me.tableSales_Order = New Sales_OrderDataTable()
        MyBase.Tables.Add(Me.tableSales_Order)
        Me.tableStock_Availability = New Stock_AvailabilityDataTable()
        MyBase.Tables.Add(Me.tableStock_Availability)
        Me.tableTop_5_Product = New Top_5_ProductDataTable()
        MyBase.Tables.Add(Me.tableTop_5_Product)
        Me.tableWork_In_Progress = New Work_In_ProgressDataTable()
        MyBase.Tables.Add(Me.tableWork_In_Progress)
        Me.tableAged_Receivable_Query = New Aged_Receivable_QueryDataTable()
        MyBase.Tables.Add(Me.tableAged_Receivable_Query)
        Me.tableCustomer_Query = New Customer_QueryDataTable()
        MyBase.Tables.Add(Me.tableCustomer_Query)
        Me.tableInvoice_Query = New Invoice_QueryDataTable()
        MyBase.Tables.Add(Me.tableInvoice_Query)
        Me.tableTop_5_Product_Query = New Top_5_Product_QueryDataTable()
        MyBase.Tables.Add(Me.tableTop_5_Product_Query)
        Me.relationInvoiceAged_Receivable = New Global.System.Data.DataRelation("InvoiceAged Receivable", New Global.System.Data.DataColumn() {Me.tableInvoice.Invoice_IDColumn}, New Global.System.Data.DataColumn() {Me.tableAged_Receivable.Invoice_IDColumn}, false)
        Me.Relations.Add(Me.relationInvoiceAged_Receivable)
        Me.relationInvoicePayment = New Global.System.Data.DataRelation("InvoicePayment", New Global.System.Data.DataColumn() {Me.tableInvoice.Invoice_IDColumn}, New Global.System.Data.DataColumn() {Me.tablePayment_Details.Invoice_IDColumn}, false)
        Me.Relations.Add(Me.relationInvoicePayment)
        Me.relationCustomerSales_Order = New Global.System.Data.DataRelation("CustomerSales Order", New Global.System.Data.DataColumn() {Me.tableCustomer.Cust_IDColumn}, New Global.System.Data.DataColumn() {Me.tableSales_Order.Cust_IDColumn}, false)
        Me.Relations.Add(Me.relationCustomerSales_Order)
        Me.relationEmployeesSales_Order = New Global.System.Data.DataRelation("EmployeesSales Order", New Global.System.Data.DataColumn() {Me.tableEmployees.Emp_IDColumn}, New Global.System.Data.DataColumn() {Me.tableSales_Order.Emp_IDColumn}, false)
        Me.Relations.Add(Me.relationEmployeesSales_Order)
        Me.relationDriverDriver_Order = New Global.System.Data.DataRelation("DriverDriver Order", New Global.System.Data.DataColumn() {Me.tableDriver.Driver_IDColumn}, New Global.System.Data.DataColumn() {Me.tableDriver_Order.Driver_IDColumn}, false)
        Me.Relations.Add(Me.relationDriverDriver_Order)
        Me.relationDriver_VanDriver_Order = New Global.System.Data.DataRelation("Driver VanDriver Order", New Global.System.Data.DataColumn() {Me.tableDriver_Van.Van_IDColumn}, New Global.System.Data.DataColumn() {Me.tableDriver_Order.Van_IDColumn}, false)
        Me.Relations.Add(Me.relationDriver_VanDriver_Order)
        Me.relationProductSales_Details = New Global.System.Data.DataRelation("ProductSales Details", New Global.System.Data.DataColumn() {Me.tableProduct.Product_CodeColumn}, New Global.System.Data.DataColumn() {Me.tableSales_Details.Product_CodeColumn}, false)
        Me.Relations.Add(Me.relationProductSales_Details)
        Me.relationSales_OrderSales_Details = New Global.System.Data.DataRelation("Sales OrderSales Details", New Global.System.Data.DataColumn() {Me.tableSales_Order.Order_IDColumn}, New Global.System.Data.DataColumn() {Me.tableSales_Details.Order_IDColumn}, false)
        Me.Relations.Add(Me.relationSales_OrderSales_Details)
        Me.relationSales_OrderInvoice = New Global.System.Data.DataRelation("Sales OrderInvoice", New Global.System.Data.DataColumn() {Me.tableSales_Order.Order_IDColumn}, New Global.System.Data.DataColumn() {Me.tableInvoice.Order_IDColumn}, false)
        Me.Relations.Add(Me.relationSales_OrderInvoice)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAged_Receivable() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCustomer() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCustomer_Order_per_Day() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDriver() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDriver_Order() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDriver_Van() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeEmployees() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeInventory() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeInvoice() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePayment() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePayment_Details() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeProduct() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePurchases_Order_Cancel() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRaw_Materials_Usage() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSales_Details() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSales_Order() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeStock_Availability() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTop_5_Product() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeWork_In_Progress() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAged_Receivable_Query() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCustomer_Query() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeInvoice_Query() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTop_5_Product_Query() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As _JalnoNex__1_DataSet = New _JalnoNex__1_DataSet()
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Aged_ReceivableRowChangeEventHandler(ByVal sender As Object, ByVal e As Aged_ReceivableRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub CustomerRowChangeEventHandler(ByVal sender As Object, ByVal e As CustomerRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Customer_Order_per_DayRowChangeEventHandler(ByVal sender As Object, ByVal e As Customer_Order_per_DayRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub DriverRowChangeEventHandler(ByVal sender As Object, ByVal e As DriverRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Driver_OrderRowChangeEventHandler(ByVal sender As Object, ByVal e As Driver_OrderRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Driver_VanRowChangeEventHandler(ByVal sender As Object, ByVal e As Driver_VanRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub EmployeesRowChangeEventHandler(ByVal sender As Object, ByVal e As EmployeesRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub InventoryRowChangeEventHandler(ByVal sender As Object, ByVal e As InventoryRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub InvoiceRowChangeEventHandler(ByVal sender As Object, ByVal e As InvoiceRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub PaymentRowChangeEventHandler(ByVal sender As Object, ByVal e As PaymentRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Payment_DetailsRowChangeEventHandler(ByVal sender As Object, ByVal e As Payment_DetailsRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ProductRowChangeEventHandler(ByVal sender As Object, ByVal e As ProductRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Purchases_Order_CancelRowChangeEventHandler(ByVal sender As Object, ByVal e As Purchases_Order_CancelRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Raw_Materials_UsageRowChangeEventHandler(ByVal sender As Object, ByVal e As Raw_Materials_UsageRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Sales_DetailsRowChangeEventHandler(ByVal sender As Object, ByVal e As Sales_DetailsRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Sales_OrderRowChangeEventHandler(ByVal sender As Object, ByVal e As Sales_OrderRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Stock_AvailabilityRowChangeEventHandler(ByVal sender As Object, ByVal e As Stock_AvailabilityRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Top_5_ProductRowChangeEventHandler(ByVal sender As Object, ByVal e As Top_5_ProductRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Work_In_ProgressRowChangeEventHandler(ByVal sender As Object, ByVal e As Work_In_ProgressRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Aged_Receivable_QueryRowChangeEventHandler(ByVal sender As Object, ByVal e As Aged_Receivable_QueryRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Customer_QueryRowChangeEventHandler(ByVal sender As Object, ByVal e As Customer_QueryRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Invoice_QueryRowChangeEventHandler(ByVal sender As Object, ByVal e As Invoice_QueryRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Top_5_Product_QueryRowChangeEventHandler(ByVal sender As Object, ByVal e As Top_5_Product_QueryRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class Aged_ReceivableDataTable
        Inherits Global.System.Data.TypedTableBase(Of Aged_ReceivableRow)
        
        Private columnAgedR_ID As Global.System.Data.DataColumn
        
        Private columnInvoice_ID As Global.System.Data.DataColumn
        
        Private columnCust_ID As Global.System.Data.DataColumn
        
        Private columnCust_Name As Global.System.Data.DataColumn
        
        Private columnOrder_Date As Global.System.Data.DataColumn
        
        Private columnTotal_Amount As Global.System.Data.DataColumn
        
        Private columnPaid As Global.System.Data.DataColumn
        
        Private columnOutstanding_Due As Global.System.Data.DataColumn
        
        Private columnDue_after_30_days As Global.System.Data.DataColumn
        
        Private columnDue_within_30_days As Global.System.Data.DataColumn
        
        Private columnPast_Due_after_60_days As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Aged Receivable"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AgedR_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAgedR_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Invoice_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvoice_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cust_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCust_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cust_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCust_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Order_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrder_Date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Total_AmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Amount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PaidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Outstanding_DueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOutstanding_Due
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Due_after_30_daysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDue_after_30_days
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Due_within_30_daysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDue_within_30_days
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Past_Due_after_60_daysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPast_Due_after_60_days
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As Aged_ReceivableRow
            Get
                Return CType(Me.Rows(index),Aged_ReceivableRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Aged_ReceivableRowChanging As Aged_ReceivableRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Aged_ReceivableRowChanged As Aged_ReceivableRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Aged_ReceivableRowDeleting As Aged_ReceivableRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Aged_ReceivableRowDeleted As Aged_ReceivableRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddAged_ReceivableRow(ByVal row As Aged_ReceivableRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddAged_ReceivableRow(ByVal AgedR_ID As Integer, ByVal parentInvoiceRowByInvoiceAged_Receivable As InvoiceRow, ByVal Cust_ID As Integer, ByVal Cust_Name As String, ByVal Order_Date As Date, ByVal Total_Amount As Decimal, ByVal Paid As Decimal, ByVal Outstanding_Due As Decimal, ByVal Due_after_30_days As Decimal, ByVal Due_within_30_days As Decimal, ByVal Past_Due_after_60_days As Decimal) As Aged_ReceivableRow
            Dim rowAged_ReceivableRow As Aged_ReceivableRow = CType(Me.NewRow,Aged_ReceivableRow)
            Dim columnValuesArray() As Object = New Object() {AgedR_ID, Nothing, Cust_ID, Cust_Name, Order_Date, Total_Amount, Paid, Outstanding_Due, Due_after_30_days, Due_within_30_days, Past_Due_after_60_days}
            If (Not (parentInvoiceRowByInvoiceAged_Receivable) Is Nothing) Then
                columnValuesArray(1) = parentInvoiceRowByInvoiceAged_Receivable(0)
            End If
            rowAged_ReceivableRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAged_ReceivableRow)
            Return rowAged_ReceivableRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Aged_ReceivableDataTable = CType(MyBase.Clone,Aged_ReceivableDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Aged_ReceivableDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAgedR_ID = MyBase.Columns("AgedR_ID")
            Me.columnInvoice_ID = MyBase.Columns("Invoice_ID")
            Me.columnCust_ID = MyBase.Columns("Cust_ID")
            Me.columnCust_Name = MyBase.Columns("Cust_Name")
            Me.columnOrder_Date = MyBase.Columns("Order Date")
            Me.columnTotal_Amount = MyBase.Columns("Total Amount")
            Me.columnPaid = MyBase.Columns("Paid")
            Me.columnOutstanding_Due = MyBase.Columns("Outstanding Due")
            Me.columnDue_after_30_days = MyBase.Columns("Due after 30 days")
            Me.columnDue_within_30_days = MyBase.Columns("Due within 30 days")
            Me.columnPast_Due_after_60_days = MyBase.Columns("Past Due after 60 days")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAgedR_ID = New Global.System.Data.DataColumn("AgedR_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAgedR_ID)
            Me.columnInvoice_ID = New Global.System.Data.DataColumn("Invoice_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoice_ID)
            Me.columnCust_ID = New Global.System.Data.DataColumn("Cust_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCust_ID)
            Me.columnCust_Name = New Global.System.Data.DataColumn("Cust_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCust_Name)
            Me.columnOrder_Date = New Global.System.Data.DataColumn("Order Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrder_Date)
            Me.columnTotal_Amount = New Global.System.Data.DataColumn("Total Amount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Amount)
            Me.columnPaid = New Global.System.Data.DataColumn("Paid", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid)
            Me.columnOutstanding_Due = New Global.System.Data.DataColumn("Outstanding Due", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOutstanding_Due)
            Me.columnDue_after_30_days = New Global.System.Data.DataColumn("Due after 30 days", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDue_after_30_days)
            Me.columnDue_within_30_days = New Global.System.Data.DataColumn("Due within 30 days", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDue_within_30_days)
            Me.columnPast_Due_after_60_days = New Global.System.Data.DataColumn("Past Due after 60 days", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPast_Due_after_60_days)
            Me.columnCust_Name.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewAged_ReceivableRow() As Aged_ReceivableRow
            Return CType(Me.NewRow,Aged_ReceivableRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Aged_ReceivableRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Aged_ReceivableRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Aged_ReceivableRowChanged(Me, New Aged_ReceivableRowChangeEvent(CType(e.Row,Aged_ReceivableRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Aged_ReceivableRowChanging(Me, New Aged_ReceivableRowChangeEvent(CType(e.Row,Aged_ReceivableRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Aged_ReceivableRowDeleted(Me, New Aged_ReceivableRowChangeEvent(CType(e.Row,Aged_ReceivableRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Aged_ReceivableRowDeleting(Me, New Aged_ReceivableRowChangeEvent(CType(e.Row,Aged_ReceivableRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveAged_ReceivableRow(ByVal row As Aged_ReceivableRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As _JalnoNex__1_DataSet = New _JalnoNex__1_DataSet()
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
            attribute2.FixedValue = "Aged_ReceivableDataTable"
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
    
End Class
