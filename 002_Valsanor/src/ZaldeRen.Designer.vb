Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ZaldeRen"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class ZaldeRen
    Inherits Global.System.Data.DataSet
    
    Private tableaged_payable As aged_payableDataTable
    
    Private tableAged_Receivable As Aged_ReceivableDataTable
    
    Private tableCustomer As CustomerDataTable
    
    Private tableCustomer_Invoice As Customer_InvoiceDataTable
    
    Private tableCustomer_Order As Customer_OrderDataTable
    
    Private tableDriver As DriverDataTable
    
    Private tableDriver_Van As Driver_VanDataTable
    
    Private tableEmployees As EmployeesDataTable
    
    Private tableInventory As InventoryDataTable
    
    Private tableNovember_Total__Sales As November_Total__SalesDataTable
    
    Private tableOctober_Total_Sales As October_Total_SalesDataTable
    
    Private tablePayment As PaymentDataTable
    
    Private tablePayment_Details As Payment_DetailsDataTable
    
    Private tableProduct As ProductDataTable
    
    Private tablepurchases As purchasesDataTable
    
    Private tablepurchases_invoice As purchases_invoiceDataTable
    
    Private tablePurchases_Order_Cancel As Purchases_Order_CancelDataTable
    
    Private tableRaw_Materials_Order_History As Raw_Materials_Order_HistoryDataTable
    
    Private tableRaw_Materials_Wastage As Raw_Materials_WastageDataTable
    
    Private tableSeptember_Total_Sales As September_Total_SalesDataTable
    
    Private tableStock_Control As Stock_ControlDataTable
    
    Private tableThree_Months_Sales_Order As Three_Months_Sales_OrderDataTable
    
    Private tableTop_5_Best_Sellers_Amount As Top_5_Best_Sellers_AmountDataTable
    
    Private tableTop_5_Best_Sellers_Quantity As Top_5_Best_Sellers_QuantityDataTable
    
    Private tableTop_5_Customer_November As Top_5_Customer_NovemberDataTable
    
    Private tableTop_5_Customer_October As Top_5_Customer_OctoberDataTable
    
    Private tableTop_5_Customer_September As Top_5_Customer_SeptemberDataTable
    
    Private tableWIP As WIPDataTable
    
    Private tableCustomer_Invoice_Query As Customer_Invoice_QueryDataTable
    
    Private tableCustomer_Query As Customer_QueryDataTable
    
    Private relationCustomer_OrderCustomer_Invoice As Global.System.Data.DataRelation
    
    Private relationNovember_Total__SalesCustomer_Order As Global.System.Data.DataRelation
    
    Private relationSeptember_Total_SalesCustomer_Order As Global.System.Data.DataRelation
    
    Private relationCustomerSales_Order As Global.System.Data.DataRelation
    
    Private relationEmployeesSales_Order As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("aged payable")) Is Nothing) Then
                MyBase.Tables.Add(New aged_payableDataTable(ds.Tables("aged payable")))
            End If
            If (Not (ds.Tables("Aged Receivable")) Is Nothing) Then
                MyBase.Tables.Add(New Aged_ReceivableDataTable(ds.Tables("Aged Receivable")))
            End If
            If (Not (ds.Tables("Customer")) Is Nothing) Then
                MyBase.Tables.Add(New CustomerDataTable(ds.Tables("Customer")))
            End If
            If (Not (ds.Tables("Customer Invoice")) Is Nothing) Then
                MyBase.Tables.Add(New Customer_InvoiceDataTable(ds.Tables("Customer Invoice")))
            End If
            If (Not (ds.Tables("Customer Order")) Is Nothing) Then
                MyBase.Tables.Add(New Customer_OrderDataTable(ds.Tables("Customer Order")))
            End If
            If (Not (ds.Tables("Driver")) Is Nothing) Then
                MyBase.Tables.Add(New DriverDataTable(ds.Tables("Driver")))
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
            If (Not (ds.Tables("November Total  Sales")) Is Nothing) Then
                MyBase.Tables.Add(New November_Total__SalesDataTable(ds.Tables("November Total  Sales")))
            End If
            If (Not (ds.Tables("October Total Sales")) Is Nothing) Then
                MyBase.Tables.Add(New October_Total_SalesDataTable(ds.Tables("October Total Sales")))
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
            If (Not (ds.Tables("purchases")) Is Nothing) Then
                MyBase.Tables.Add(New purchasesDataTable(ds.Tables("purchases")))
            End If
            If (Not (ds.Tables("purchases invoice")) Is Nothing) Then
                MyBase.Tables.Add(New purchases_invoiceDataTable(ds.Tables("purchases invoice")))
            End If
            If (Not (ds.Tables("Purchases Order Cancel")) Is Nothing) Then
                MyBase.Tables.Add(New Purchases_Order_CancelDataTable(ds.Tables("Purchases Order Cancel")))
            End If
            If (Not (ds.Tables("Raw Materials Order History")) Is Nothing) Then
                MyBase.Tables.Add(New Raw_Materials_Order_HistoryDataTable(ds.Tables("Raw Materials Order History")))
            End If
            If (Not (ds.Tables("Raw Materials Wastage")) Is Nothing) Then
                MyBase.Tables.Add(New Raw_Materials_WastageDataTable(ds.Tables("Raw Materials Wastage")))
            End If
            If (Not (ds.Tables("September Total Sales")) Is Nothing) Then
                MyBase.Tables.Add(New September_Total_SalesDataTable(ds.Tables("September Total Sales")))
            End If
            If (Not (ds.Tables("Stock Control")) Is Nothing) Then
                MyBase.Tables.Add(New Stock_ControlDataTable(ds.Tables("Stock Control")))
            End If
            If (Not (ds.Tables("Three Months Sales Order")) Is Nothing) Then
                MyBase.Tables.Add(New Three_Months_Sales_OrderDataTable(ds.Tables("Three Months Sales Order")))
            End If
            If (Not (ds.Tables("Top 5 Best Sellers Amount")) Is Nothing) Then
                MyBase.Tables.Add(New Top_5_Best_Sellers_AmountDataTable(ds.Tables("Top 5 Best Sellers Amount")))
            End If
            If (Not (ds.Tables("Top 5 Best Sellers Quantity")) Is Nothing) Then
                MyBase.Tables.Add(New Top_5_Best_Sellers_QuantityDataTable(ds.Tables("Top 5 Best Sellers Quantity")))
            End If
            If (Not (ds.Tables("Top 5 Customer November")) Is Nothing) Then
                MyBase.Tables.Add(New Top_5_Customer_NovemberDataTable(ds.Tables("Top 5 Customer November")))
            End If
            If (Not (ds.Tables("Top 5 Customer October")) Is Nothing) Then
                MyBase.Tables.Add(New Top_5_Customer_OctoberDataTable(ds.Tables("Top 5 Customer October")))
            End If
            If (Not (ds.Tables("Top 5 Customer September")) Is Nothing) Then
                MyBase.Tables.Add(New Top_5_Customer_SeptemberDataTable(ds.Tables("Top 5 Customer September")))
            End If
            If (Not (ds.Tables("WIP")) Is Nothing) Then
                MyBase.Tables.Add(New WIPDataTable(ds.Tables("WIP")))
            End If
            If (Not (ds.Tables("Customer Invoice Query")) Is Nothing) Then
                MyBase.Tables.Add(New Customer_Invoice_QueryDataTable(ds.Tables("Customer Invoice Query")))
            End If
            If (Not (ds.Tables("Customer Query")) Is Nothing) Then
                MyBase.Tables.Add(New Customer_QueryDataTable(ds.Tables("Customer Query")))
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
    Public ReadOnly Property aged_payable() As aged_payableDataTable
        Get
            Return Me.tableaged_payable
        End Get
    End Property
    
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
    Public ReadOnly Property Customer_Invoice() As Customer_InvoiceDataTable
        Get
            Return Me.tableCustomer_Invoice
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Customer_Order() As Customer_OrderDataTable
        Get
            Return Me.tableCustomer_Order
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
    Public ReadOnly Property November_Total__Sales() As November_Total__SalesDataTable
        Get
            Return Me.tableNovember_Total__Sales
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property October_Total_Sales() As October_Total_SalesDataTable
        Get
            Return Me.tableOctober_Total_Sales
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
    Public ReadOnly Property purchases() As purchasesDataTable
        Get
            Return Me.tablepurchases
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property purchases_invoice() As purchases_invoiceDataTable
        Get
            Return Me.tablepurchases_invoice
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
    Public ReadOnly Property Raw_Materials_Order_History() As Raw_Materials_Order_HistoryDataTable
        Get
            Return Me.tableRaw_Materials_Order_History
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Raw_Materials_Wastage() As Raw_Materials_WastageDataTable
        Get
            Return Me.tableRaw_Materials_Wastage
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property September_Total_Sales() As September_Total_SalesDataTable
        Get
            Return Me.tableSeptember_Total_Sales
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Stock_Control() As Stock_ControlDataTable
        Get
            Return Me.tableStock_Control
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Three_Months_Sales_Order() As Three_Months_Sales_OrderDataTable
        Get
            Return Me.tableThree_Months_Sales_Order
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Top_5_Best_Sellers_Amount() As Top_5_Best_Sellers_AmountDataTable
        Get
            Return Me.tableTop_5_Best_Sellers_Amount
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Top_5_Best_Sellers_Quantity() As Top_5_Best_Sellers_QuantityDataTable
        Get
            Return Me.tableTop_5_Best_Sellers_Quantity
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Top_5_Customer_November() As Top_5_Customer_NovemberDataTable
        Get
            Return Me.tableTop_5_Customer_November
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Top_5_Customer_October() As Top_5_Customer_OctoberDataTable
        Get
            Return Me.tableTop_5_Customer_October
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Top_5_Customer_September() As Top_5_Customer_SeptemberDataTable
        Get
            Return Me.tableTop_5_Customer_September
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property WIP() As WIPDataTable
        Get
            Return Me.tableWIP
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Customer_Invoice_Query() As Customer_Invoice_QueryDataTable
        Get
            Return Me.tableCustomer_Invoice_Query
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
        Dim cln As ZaldeRen = CType(MyBase.Clone,ZaldeRen)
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
            If (Not (ds.Tables("aged payable")) Is Nothing) Then
                MyBase.Tables.Add(New aged_payableDataTable(ds.Tables("aged payable")))
            End If
            If (Not (ds.Tables("Aged Receivable")) Is Nothing) Then
                MyBase.Tables.Add(New Aged_ReceivableDataTable(ds.Tables("Aged Receivable")))
            End If
            If (Not (ds.Tables("Customer")) Is Nothing) Then
                MyBase.Tables.Add(New CustomerDataTable(ds.Tables("Customer")))
            End If
            If (Not (ds.Tables("Customer Invoice")) Is Nothing) Then
                MyBase.Tables.Add(New Customer_InvoiceDataTable(ds.Tables("Customer Invoice")))
            End If
            If (Not (ds.Tables("Customer Order")) Is Nothing) Then
                MyBase.Tables.Add(New Customer_OrderDataTable(ds.Tables("Customer Order")))
            End If
            If (Not (ds.Tables("Driver")) Is Nothing) Then
                MyBase.Tables.Add(New DriverDataTable(ds.Tables("Driver")))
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
            If (Not (ds.Tables("November Total  Sales")) Is Nothing) Then
                MyBase.Tables.Add(New November_Total__SalesDataTable(ds.Tables("November Total  Sales")))
            End If
            If (Not (ds.Tables("October Total Sales")) Is Nothing) Then
                MyBase.Tables.Add(New October_Total_SalesDataTable(ds.Tables("October Total Sales")))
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
            If (Not (ds.Tables("purchases")) Is Nothing) Then
                MyBase.Tables.Add(New purchasesDataTable(ds.Tables("purchases")))
            End If
            If (Not (ds.Tables("purchases invoice")) Is Nothing) Then
                MyBase.Tables.Add(New purchases_invoiceDataTable(ds.Tables("purchases invoice")))
            End If
            If (Not (ds.Tables("Purchases Order Cancel")) Is Nothing) Then
                MyBase.Tables.Add(New Purchases_Order_CancelDataTable(ds.Tables("Purchases Order Cancel")))
            End If
            If (Not (ds.Tables("Raw Materials Order History")) Is Nothing) Then
                MyBase.Tables.Add(New Raw_Materials_Order_HistoryDataTable(ds.Tables("Raw Materials Order History")))
            End If
            If (Not (ds.Tables("Raw Materials Wastage")) Is Nothing) Then
                MyBase.Tables.Add(New Raw_Materials_WastageDataTable(ds.Tables("Raw Materials Wastage")))
            End If
            If (Not (ds.Tables("September Total Sales")) Is Nothing) Then
                MyBase.Tables.Add(New September_Total_SalesDataTable(ds.Tables("September Total Sales")))
            End If
            If (Not (ds.Tables("Stock Control")) Is Nothing) Then
                MyBase.Tables.Add(New Stock_ControlDataTable(ds.Tables("Stock Control")))
            End If
            If (Not (ds.Tables("Three Months Sales Order")) Is Nothing) Then
                MyBase.Tables.Add(New Three_Months_Sales_OrderDataTable(ds.Tables("Three Months Sales Order")))
            End If
            If (Not (ds.Tables("Top 5 Best Sellers Amount")) Is Nothing) Then
                MyBase.Tables.Add(New Top_5_Best_Sellers_AmountDataTable(ds.Tables("Top 5 Best Sellers Amount")))
            End If
            If (Not (ds.Tables("Top 5 Best Sellers Quantity")) Is Nothing) Then
                MyBase.Tables.Add(New Top_5_Best_Sellers_QuantityDataTable(ds.Tables("Top 5 Best Sellers Quantity")))
            End If
            If (Not (ds.Tables("Top 5 Customer November")) Is Nothing) Then
                MyBase.Tables.Add(New Top_5_Customer_NovemberDataTable(ds.Tables("Top 5 Customer November")))
            End If
            If (Not (ds.Tables("Top 5 Customer October")) Is Nothing) Then
                MyBase.Tables.Add(New Top_5_Customer_OctoberDataTable(ds.Tables("Top 5 Customer October")))
            End If
            If (Not (ds.Tables("Top 5 Customer September")) Is Nothing) Then
                MyBase.Tables.Add(New Top_5_Customer_SeptemberDataTable(ds.Tables("Top 5 Customer September")))
            End If
            If (Not (ds.Tables("WIP")) Is Nothing) Then
                MyBase.Tables.Add(New WIPDataTable(ds.Tables("WIP")))
            End If
            If (Not (ds.Tables("Customer Invoice Query")) Is Nothing) Then
                MyBase.Tables.Add(New Customer_Invoice_QueryDataTable(ds.Tables("Customer Invoice Query")))
            End If
            If (Not (ds.Tables("Customer Query")) Is Nothing) Then
                MyBase.Tables.Add(New Customer_QueryDataTable(ds.Tables("Customer Query")))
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
        Me.tableaged_payable = CType(MyBase.Tables("aged payable"),aged_payableDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaged_payable) Is Nothing) Then
                Me.tableaged_payable.InitVars
            End If
        End If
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
        Me.tableCustomer_Invoice = CType(MyBase.Tables("Customer Invoice"),Customer_InvoiceDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCustomer_Invoice) Is Nothing) Then
                Me.tableCustomer_Invoice.InitVars
            End If
        End If
        Me.tableCustomer_Order = CType(MyBase.Tables("Customer Order"),Customer_OrderDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCustomer_Order) Is Nothing) Then
                Me.tableCustomer_Order.InitVars
            End If
        End If
        Me.tableDriver = CType(MyBase.Tables("Driver"),DriverDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDriver) Is Nothing) Then
                Me.tableDriver.InitVars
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
        Me.tableNovember_Total__Sales = CType(MyBase.Tables("November Total  Sales"),November_Total__SalesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNovember_Total__Sales) Is Nothing) Then
                Me.tableNovember_Total__Sales.InitVars
            End If
        End If
        Me.tableOctober_Total_Sales = CType(MyBase.Tables("October Total Sales"),October_Total_SalesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOctober_Total_Sales) Is Nothing) Then
                Me.tableOctober_Total_Sales.InitVars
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
        Me.tablepurchases = CType(MyBase.Tables("purchases"),purchasesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepurchases) Is Nothing) Then
                Me.tablepurchases.InitVars
            End If
        End If
        Me.tablepurchases_invoice = CType(MyBase.Tables("purchases invoice"),purchases_invoiceDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepurchases_invoice) Is Nothing) Then
                Me.tablepurchases_invoice.InitVars
            End If
        End If
        Me.tablePurchases_Order_Cancel = CType(MyBase.Tables("Purchases Order Cancel"),Purchases_Order_CancelDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePurchases_Order_Cancel) Is Nothing) Then
                Me.tablePurchases_Order_Cancel.InitVars
            End If
        End If
        Me.tableRaw_Materials_Order_History = CType(MyBase.Tables("Raw Materials Order History"),Raw_Materials_Order_HistoryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRaw_Materials_Order_History) Is Nothing) Then
                Me.tableRaw_Materials_Order_History.InitVars
            End If
        End If
        Me.tableRaw_Materials_Wastage = CType(MyBase.Tables("Raw Materials Wastage"),Raw_Materials_WastageDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRaw_Materials_Wastage) Is Nothing) Then
                Me.tableRaw_Materials_Wastage.InitVars
            End If
        End If
        Me.tableSeptember_Total_Sales = CType(MyBase.Tables("September Total Sales"),September_Total_SalesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSeptember_Total_Sales) Is Nothing) Then
                Me.tableSeptember_Total_Sales.InitVars
            End If
        End If
        Me.tableStock_Control = CType(MyBase.Tables("Stock Control"),Stock_ControlDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStock_Control) Is Nothing) Then
                Me.tableStock_Control.InitVars
            End If
        End If
        Me.tableThree_Months_Sales_Order = CType(MyBase.Tables("Three Months Sales Order"),Three_Months_Sales_OrderDataTable)
        If (initTable = true) Then
            If (Not (Me.tableThree_Months_Sales_Order) Is Nothing) Then
                Me.tableThree_Months_Sales_Order.InitVars
            End If
        End If
        Me.tableTop_5_Best_Sellers_Amount = CType(MyBase.Tables("Top 5 Best Sellers Amount"),Top_5_Best_Sellers_AmountDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTop_5_Best_Sellers_Amount) Is Nothing) Then
                Me.tableTop_5_Best_Sellers_Amount.InitVars
            End If
        End If
        Me.tableTop_5_Best_Sellers_Quantity = CType(MyBase.Tables("Top 5 Best Sellers Quantity"),Top_5_Best_Sellers_QuantityDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTop_5_Best_Sellers_Quantity) Is Nothing) Then
                Me.tableTop_5_Best_Sellers_Quantity.InitVars
            End If
        End If
        Me.tableTop_5_Customer_November = CType(MyBase.Tables("Top 5 Customer November"),Top_5_Customer_NovemberDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTop_5_Customer_November) Is Nothing) Then
                Me.tableTop_5_Customer_November.InitVars
            End If
        End If
        Me.tableTop_5_Customer_October = CType(MyBase.Tables("Top 5 Customer October"),Top_5_Customer_OctoberDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTop_5_Customer_October) Is Nothing) Then
                Me.tableTop_5_Customer_October.InitVars
            End If
        End If
        Me.tableTop_5_Customer_September = CType(MyBase.Tables("Top 5 Customer September"),Top_5_Customer_SeptemberDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTop_5_Customer_September) Is Nothing) Then
                Me.tableTop_5_Customer_September.InitVars
            End If
        End If
        Me.tableWIP = CType(MyBase.Tables("WIP"),WIPDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWIP) Is Nothing) Then
                Me.tableWIP.InitVars
            End If
        End If
        Me.tableCustomer_Invoice_Query = CType(MyBase.Tables("Customer Invoice Query"),Customer_Invoice_QueryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCustomer_Invoice_Query) Is Nothing) Then
                Me.tableCustomer_Invoice_Query.InitVars
            End If
        End If
        Me.tableCustomer_Query = CType(MyBase.Tables("Customer Query"),Customer_QueryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCustomer_Query) Is Nothing) Then
                Me.tableCustomer_Query.InitVars
            End If
        End If
        Me.relationCustomer_OrderCustomer_Invoice = Me.Relations("Customer OrderCustomer Invoice")
        Me.relationNovember_Total__SalesCustomer_Order = Me.Relations("November Total  SalesCustomer Order")
        Me.relationSeptember_Total_SalesCustomer_Order = Me.Relations("September Total SalesCustomer Order")
        Me.relationCustomerSales_Order = Me.Relations("CustomerSales Order")
        Me.relationEmployeesSales_Order = Me.Relations("EmployeesSales Order")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "ZaldeRen"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/ZaldeRen.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableaged_payable = New aged_payableDataTable()
        MyBase.Tables.Add(Me.tableaged_payable)
        Me.tableAged_Receivable = New Aged_ReceivableDataTable()
        MyBase.Tables.Add(Me.tableAged_Receivable)
        Me.tableCustomer = New CustomerDataTable()
        MyBase.Tables.Add(Me.tableCustomer)
        Me.tableCustomer_Invoice = New Customer_InvoiceDataTable()
        MyBase.Tables.Add(Me.tableCustomer_Invoice)
        Me.tableCustomer_Order = New Customer_OrderDataTable()
        MyBase.Tables.Add(Me.tableCustomer_Order)
        Me.tableDriver = New DriverDataTable()
        MyBase.Tables.Add(Me.tableDriver)
        Me.tableDriver_Van = New Driver_VanDataTable()
        MyBase.Tables.Add(Me.tableDriver_Van)
        Me.tableEmployees = New EmployeesDataTable()
        MyBase.Tables.Add(Me.tableEmployees)
        Me.tableInventory = New InventoryDataTable()
        MyBase.Tables.Add(Me.tableInventory)
        Me.tableNovember_Total__Sales = New November_Total__SalesDataTable()
        MyBase.Tables.Add(Me.tableNovember_Total__Sales)
        Me.tableOctober_Total_Sales = New October_Total_SalesDataTable()
        MyBase.Tables.Add(Me.tableOctober_Total_Sales)
        Me.tablePayment = New PaymentDataTable()
        MyBase.Tables.Add(Me.tablePayment)
        Me.tablePayment_Details = New Payment_DetailsDataTable()
        MyBase.Tables.Add(Me.tablePayment_Details)
        Me.tableProduct = New ProductDataTable()
        MyBase.Tables.Add(Me.tableProduct)
        Me.tablepurchases = New purchasesDataTable()
        MyBase.Tables.Add(Me.tablepurchases)
        Me.tablepurchases_invoice = New purchases_invoiceDataTable()
        MyBase.Tables.Add(Me.tablepurchases_invoice)
        Me.tablePurchases_Order_Cancel = New Purchases_Order_CancelDataTable()
        MyBase.Tables.Add(Me.tablePurchases_Order_Cancel)
        Me.tableRaw_Materials_Order_History = New Raw_Materials_Order_HistoryDataTable()
        MyBase.Tables.Add(Me.tableRaw_Materials_Order_History)
        Me.tableRaw_Materials_Wastage = New Raw_Materials_WastageDataTable()
        MyBase.Tables.Add(Me.tableRaw_Materials_Wastage)
        Me.tableSeptember_Total_Sales = New September_Total_SalesDataTable()
        MyBase.Tables.Add(Me.tableSeptember_Total_Sales)
        Me.tableStock_Control = New Stock_ControlDataTable()
        MyBase.Tables.Add(Me.tableStock_Control)
        Me.tableThree_Months_Sales_Order = New Three_Months_Sales_OrderDataTable()
        MyBase.Tables.Add(Me.tableThree_Months_Sales_Order)
        Me.tableTop_5_Best_Sellers_Amount = New Top_5_Best_Sellers_AmountDataTable()
        MyBase.Tables.Add(Me.tableTop_5_Best_Sellers_Amount)
        Me.tableTop_5_Best_Sellers_Quantity = New Top_5_Best_Sellers_QuantityDataTable()
        MyBase.Tables.Add(Me.tableTop_5_Best_Sellers_Quantity)
        Me.tableTop_5_Customer_November = New Top_5_Customer_NovemberDataTable()
        MyBase.Tables.Add(Me.tableTop_5_Customer_November)
        Me.tableTop_5_Customer_October = New Top_5_Customer_OctoberDataTable()
        MyBase.Tables.Add(Me.tableTop_5_Customer_October)
        Me.tableTop_5_Customer_September = New Top_5_Customer_SeptemberDataTable()
        MyBase.Tables.Add(Me.tableTop_5_Customer_September)
        Me.tableWIP = New WIPDataTable()
        MyBase.Tables.Add(Me.tableWIP)
        Me.tableCustomer_Invoice_Query = New Customer_Invoice_QueryDataTable()
        MyBase.Tables.Add(Me.tableCustomer_Invoice_Query)
        Me.tableCustomer_Query = New Customer_QueryDataTable()
        MyBase.Tables.Add(Me.tableCustomer_Query)
        Me.relationCustomer_OrderCustomer_Invoice = New Global.System.Data.DataRelation("Customer OrderCustomer Invoice", New Global.System.Data.DataColumn() {Me.tableCustomer_Order.Order_IDColumn}, New Global.System.Data.DataColumn() {Me.tableCustomer_Invoice.Order_IDColumn}, false)
        Me.Relations.Add(Me.relationCustomer_OrderCustomer_Invoice)
        Me.relationNovember_Total__SalesCustomer_Order = New Global.System.Data.DataRelation("November Total  SalesCustomer Order", New Global.System.Data.DataColumn() {Me.tableNovember_Total__Sales.Cust_IDColumn}, New Global.System.Data.DataColumn() {Me.tableCustomer_Order.Cust_IDColumn}, false)
        Me.Relations.Add(Me.relationNovember_Total__SalesCustomer_Order)
        Me.relationSeptember_Total_SalesCustomer_Order = New Global.System.Data.DataRelation("September Total SalesCustomer Order", New Global.System.Data.DataColumn() {Me.tableSeptember_Total_Sales.Cust_IDColumn}, New Global.System.Data.DataColumn() {Me.tableCustomer_Order.Cust_IDColumn}, false)
        Me.Relations.Add(Me.relationSeptember_Total_SalesCustomer_Order)
        Me.relationCustomerSales_Order = New Global.System.Data.DataRelation("CustomerSales Order", New Global.System.Data.DataColumn() {Me.tableCustomer.Cust_IDColumn}, New Global.System.Data.DataColumn() {Me.tableThree_Months_Sales_Order.Cust_IDColumn}, false)
        Me.Relations.Add(Me.relationCustomerSales_Order)
        Me.relationEmployeesSales_Order = New Global.System.Data.DataRelation("EmployeesSales Order", New Global.System.Data.DataColumn() {Me.tableEmployees.Emp_IDColumn}, New Global.System.Data.DataColumn() {Me.tableThree_Months_Sales_Order.Emp_IDColumn}, false)
        Me.Relations.Add(Me.relationEmployeesSales_Order)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeaged_payable() As Boolean
        Return false
    End Function
    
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
    Private Function ShouldSerializeCustomer_Invoice() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCustomer_Order() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDriver() As Boolean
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
    Private Function ShouldSerializeNovember_Total__Sales() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeOctober_Total_Sales() As Boolean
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
    Private Function ShouldSerializepurchases() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializepurchases_invoice() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePurchases_Order_Cancel() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRaw_Materials_Order_History() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRaw_Materials_Wastage() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSeptember_Total_Sales() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeStock_Control() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeThree_Months_Sales_Order() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTop_5_Best_Sellers_Amount() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTop_5_Best_Sellers_Quantity() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTop_5_Customer_November() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTop_5_Customer_October() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTop_5_Customer_September() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeWIP() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCustomer_Invoice_Query() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCustomer_Query() As Boolean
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
        Dim ds As ZaldeRen = New ZaldeRen()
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
    Public Delegate Sub aged_payableRowChangeEventHandler(ByVal sender As Object, ByVal e As aged_payableRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Aged_ReceivableRowChangeEventHandler(ByVal sender As Object, ByVal e As Aged_ReceivableRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub CustomerRowChangeEventHandler(ByVal sender As Object, ByVal e As CustomerRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Customer_InvoiceRowChangeEventHandler(ByVal sender As Object, ByVal e As Customer_InvoiceRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Customer_OrderRowChangeEventHandler(ByVal sender As Object, ByVal e As Customer_OrderRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub DriverRowChangeEventHandler(ByVal sender As Object, ByVal e As DriverRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Driver_VanRowChangeEventHandler(ByVal sender As Object, ByVal e As Driver_VanRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub EmployeesRowChangeEventHandler(ByVal sender As Object, ByVal e As EmployeesRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub InventoryRowChangeEventHandler(ByVal sender As Object, ByVal e As InventoryRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub November_Total__SalesRowChangeEventHandler(ByVal sender As Object, ByVal e As November_Total__SalesRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub October_Total_SalesRowChangeEventHandler(ByVal sender As Object, ByVal e As October_Total_SalesRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub PaymentRowChangeEventHandler(ByVal sender As Object, ByVal e As PaymentRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Payment_DetailsRowChangeEventHandler(ByVal sender As Object, ByVal e As Payment_DetailsRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ProductRowChangeEventHandler(ByVal sender As Object, ByVal e As ProductRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Purchases_Order_CancelRowChangeEventHandler(ByVal sender As Object, ByVal e As Purchases_Order_CancelRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Raw_Materials_Order_HistoryRowChangeEventHandler(ByVal sender As Object, ByVal e As Raw_Materials_Order_HistoryRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Raw_Materials_WastageRowChangeEventHandler(ByVal sender As Object, ByVal e As Raw_Materials_WastageRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub September_Total_SalesRowChangeEventHandler(ByVal sender As Object, ByVal e As September_Total_SalesRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Stock_ControlRowChangeEventHandler(ByVal sender As Object, ByVal e As Stock_ControlRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Three_Months_Sales_OrderRowChangeEventHandler(ByVal sender As Object, ByVal e As Three_Months_Sales_OrderRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Top_5_Best_Sellers_AmountRowChangeEventHandler(ByVal sender As Object, ByVal e As Top_5_Best_Sellers_AmountRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Top_5_Best_Sellers_QuantityRowChangeEventHandler(ByVal sender As Object, ByVal e As Top_5_Best_Sellers_QuantityRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Top_5_Customer_NovemberRowChangeEventHandler(ByVal sender As Object, ByVal e As Top_5_Customer_NovemberRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Top_5_Customer_OctoberRowChangeEventHandler(ByVal sender As Object, ByVal e As Top_5_Customer_OctoberRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Top_5_Customer_SeptemberRowChangeEventHandler(ByVal sender As Object, ByVal e As Top_5_Customer_SeptemberRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub WIPRowChangeEventHandler(ByVal sender As Object, ByVal e As WIPRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Customer_Invoice_QueryRowChangeEventHandler(ByVal sender As Object, ByVal e As Customer_Invoice_QueryRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Customer_QueryRowChangeEventHandler(ByVal sender As Object, ByVal e As Customer_QueryRowChangeEvent)
    
End Class
