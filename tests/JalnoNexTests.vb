' Tests the _JalnoNex__1_DataSet typed DataSet across its 23 tables. Filled links a customer and
' an employee to sales order 500, which is parent to a sales detail and to invoice 9000; the
' invoice in turn is parent to an aged receivable and a payment detail, and a driver order hangs
' off a driver and a van. The tests check layout, typed access, nulls and constraints, events,
' navigation both ways, and serialization, clone and copy, much of it through TypedDataSetChecks.
Imports System.Data
Imports Valsanor
Imports Xunit

Public Class JalnoNexTests

    Private Shared Function Filled() As _JalnoNex__1_DataSet
        Dim ds As New _JalnoNex__1_DataSet()
        Dim cust = ds.Customer.AddCustomerRow(1, 1234, "Ann", "1 Main St", "Town", "Suburb", "North", "555", "ann@example.com")
        Dim emp = ds.Employees.AddEmployeesRow(7, "pw", "Mara", "Lind", "Sales", "PPS7", 32000D, "5%", "mara@example.com", 7)
        ' In this DataSet the product row takes no category parent.
        Dim product = ds.Product.AddProductRow(10, "BR-01", "Loaf", "800g", 12, 14.4D, "1.50")
        Dim order = ds.Sales_Order.AddSales_OrderRow(500, cust, "Ann", emp, #12/1/2026#, #12/2/2026#, 28.8D)
        ds.Sales_Details.AddSales_DetailsRow(1, order, product, "Loaf", 2, 28.8D)
        Dim invoice = ds.Invoice.AddInvoiceRow(9000, order)
        ds.Aged_Receivable.AddAged_ReceivableRow(1, invoice, 1, "Ann", #12/1/2026#, 28.8D, 0D, 28.8D, 0D, 28.8D, 0D)
        ds.Payment_Details.AddPayment_DetailsRow(1, invoice, 1, "Ann", #12/5/2026#, 10D, "Card", "Visa")
        Dim driver = ds.Driver.AddDriverRow(3, "pw", "Tom", "Berg", "PPS3", 28000D, "2%", "tom@example.com", 3)
        Dim van = ds.Driver_Van.AddDriver_VanRow(4, "Box van", "Transit", "Van", "2.0", 1000, 2024, "REG-4", 20000D, "North")
        ds.Driver_Order.AddDriver_OrderRow(1, driver, "1", "Ann", 7, #12/1/2026#, #12/2/2026#, "North", van)
        ' The inventory row's ID is auto-increment and comes out as -1, the value that the Rows
        ' test looks up.
        ds.Payment.AddPaymentRow(1, 1, "Visa", "Card", "Ann", "4111", #1/1/2030#, 123, 10D)
        ds.Inventory.AddInventoryRow(1, "Flour", "kg", 100, 60, 40, "Mill Ltd", 0.5, 30)
        Return ds
    End Function

    <Fact>
    Public Sub Create_HoldsTheTablesColumnsAndRelations()
        Dim ds As New _JalnoNex__1_DataSet()
        Assert.Equal(23, ds.Tables.Count)
        TypedDataSetChecks.AssertTableProperties(ds)
        ' Nine relations come in a fixed order. InvoicePayment is the one whose children are
        ' payment detail rows, as the schema-change test shows.
        Assert.Equal({"InvoiceAged Receivable", "InvoicePayment", "CustomerSales Order", "EmployeesSales Order", "DriverDriver Order",
                      "Driver VanDriver Order", "ProductSales Details", "Sales OrderSales Details", "Sales OrderInvoice"},
                     ds.Relations.Cast(Of DataRelation).Select(Function(r) r.RelationName))
        ' Invoice holds only its own key and the order key, which it takes from its parent.
        Assert.Equal({"Invoice_ID", "Order_ID"}, ds.Invoice.Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName))
        Assert.Equal({ds.Invoice.Invoice_IDColumn}, ds.Invoice.PrimaryKey)
        Assert.Equal({ds.Product.Product_CodeColumn}, ds.Product.PrimaryKey)
        Assert.True(ds.Inventory.IDColumn.AutoIncrement)
        Assert.Equal("Customer Order per Day", ds.Customer_Order_per_Day.TableName)
        Assert.Equal(GetType(Date), ds.Payment.Expiry_DateColumn.DataType)
        ' Sales_Details has no primary key, so the tests reach its rows by index.
        Assert.Empty(ds.Sales_Details.PrimaryKey)
    End Sub

    <Fact>
    Public Sub Rows_AddFindSetRemove()
        Dim ds = Filled()
        Dim inventory = ds.Inventory.FindByID(-1)
        Assert.Equal("Flour", inventory.Material)
        ' Setting the typed property writes to the row held by the table, so the indexer sees 31
        ' stored as a Double.
        inventory.Closing_Inventory_Cost = 31
        Assert.Equal(31.0, ds.Inventory(0).Closing_Inventory_Cost)
        Dim row = ds.Invoice.NewInvoiceRow()
        row.Invoice_ID = 9001
        ' Order_ID 500 matches the sales order from Filled, so the new invoice has a parent row.
        row.Order_ID = 500
        ds.Invoice.AddInvoiceRow(row)
        Assert.Equal(2, ds.Invoice.Count)
        Assert.Same(row, ds.Invoice.FindByInvoice_ID(9001))
        Assert.Equal("Loaf", ds.Product.FindByProduct_Code("BR-01").Product_Description)
        ds.Invoice.RemoveInvoiceRow(row)
        Assert.Null(ds.Invoice.FindByInvoice_ID(9001))
        ds.Inventory.RemoveInventoryRow(inventory)
        Assert.Equal(0, ds.Inventory.Count)
    End Sub

    <Fact>
    Public Sub NullsAndRules()
        Dim ds = Filled()
        TypedDataSetChecks.SweepTypedRows(ds)
        ' Both parents and Cust_Name are passed as Nothing, so the customer and employee keys stay
        ' DBNull and the name cannot be read.
        Dim order = ds.Sales_Order.AddSales_OrderRow(501, Nothing, Nothing, Nothing, #12/1/2026#, #12/2/2026#, 0D)
        Assert.True(order.IsCust_IDNull())
        Dim ex = Assert.Throws(Of StrongTypingException)(Function() order.Cust_Name)
        ' The message names the table by its TableName, with the space, not by the property name.
        Assert.Equal("The value for column 'Cust_Name' in table 'Sales Order' is DBNull.", ex.Message)
        ' Invoice 9000 exists already, so the key clash is rejected even with no parent order.
        Assert.Throws(Of ConstraintException)(Sub() ds.Invoice.AddInvoiceRow(9000, Nothing))
        ' Product_Code is this table's primary key, so repeating BR-01 fails even though the first
        ' value is new.
        Assert.Throws(Of ConstraintException)(Sub() ds.Product.AddProductRow(11, "BR-01", "Twin", "", 1, 1D, ""))
    End Sub

    <Fact>
    Public Sub Events_CarryTheTypedRowAndAction()
        Dim ds As New _JalnoNex__1_DataSet()
        Dim seen As New List(Of String)
        AddHandler ds.Invoice.InvoiceRowChanging, Sub(s, e) seen.Add("Changing " & e.Action.ToString() & " " & e.Row.Invoice_ID)
        AddHandler ds.Invoice.InvoiceRowChanged, Sub(s, e) seen.Add("Changed " & e.Action.ToString() & " " & e.Row.Invoice_ID)
        AddHandler ds.Invoice.InvoiceRowDeleting, Sub(s, e) seen.Add("Deleting " & e.Action.ToString() & " " & e.Row.Invoice_ID)
        AddHandler ds.Invoice.InvoiceRowDeleted, Sub(s, e) seen.Add("Deleted " & e.Action.ToString())
        ' A Nothing order is accepted here, so the invoice is logged through add and delete
        ' without any sales order.
        Dim row = ds.Invoice.AddInvoiceRow(5, Nothing)
        row.Delete()
        Assert.Equal({"Changing Add 5", "Changed Add 5", "Deleting Delete 5", "Deleted Delete"}, seen)
    End Sub

    <Fact>
    Public Sub Relations_FollowBothWays()
        Dim ds = Filled()
        Dim order = ds.Sales_Order.FindByOrder_ID(500)
        Dim invoice = ds.Invoice.FindByInvoice_ID(9000)
        Assert.Same(ds.Customer(0), order.CustomerRow)
        Assert.Same(ds.Employees(0), order.EmployeesRow)
        Assert.Equal({order}, ds.Customer(0).GetSales_OrderRows())
        Assert.Equal({order}, ds.Employees(0).GetSales_OrderRows())
        Assert.Equal({ds.Sales_Details(0)}, order.GetSales_DetailsRows())
        Assert.Equal({ds.Sales_Details(0)}, ds.Product(0).GetSales_DetailsRows())
        Assert.Same(order, ds.Sales_Details(0).Sales_OrderRow)
        Assert.Same(ds.Product(0), ds.Sales_Details(0).ProductRow)
        ' Passing the product as parent filled the detail's Product_Code, which is the key of the
        ' ProductSales Details link.
        Assert.Equal("BR-01", ds.Sales_Details(0).Product_Code)
        Assert.Equal({invoice}, order.GetInvoiceRows())
        Assert.Same(order, invoice.Sales_OrderRow)
        Assert.Equal({ds.Aged_Receivable(0)}, invoice.GetAged_ReceivableRows())
        Assert.Same(invoice, ds.Aged_Receivable(0).InvoiceRow)
        Assert.Equal({ds.Payment_Details(0)}, invoice.GetPayment_DetailsRows())
        Assert.Same(invoice, ds.Payment_Details(0).InvoiceRow)
        Assert.Same(ds.Driver(0), ds.Driver_Order(0).DriverRow)
        Assert.Same(ds.Driver_Van(0), ds.Driver_Order(0).Driver_VanRow)
        Assert.Equal({ds.Driver_Order(0)}, ds.Driver(0).GetDriver_OrderRows())
        Assert.Equal({ds.Driver_Order(0)}, ds.Driver_Van(0).GetDriver_OrderRows())
        Dim other = ds.Sales_Order.AddSales_OrderRow(502, Nothing, "Bob", Nothing, #12/1/2026#, #12/2/2026#, 0D)
        ' Re-parenting the invoice rewrites its Order_ID from 500 to 502.
        invoice.Sales_OrderRow = other
        Assert.Equal(502, invoice.Order_ID)
    End Sub

    <Fact>
    Public Sub Xml_RoundTripsAndSchemas()
        Dim ds = Filled()
        Dim back = TypedDataSetChecks.XmlRoundTrip(ds)
        TypedDataSetChecks.AssertTableProperties(back)
        ' After the XML round trip, the invoice's parent is the read-back order row itself.
        Assert.Same(back.Sales_Order(0), back.Invoice(0).Sales_OrderRow)
        Assert.Equal("4111", back.Payment(0).Card_Number)
        For Each mode In {SchemaSerializationMode.IncludeSchema, SchemaSerializationMode.ExcludeSchema}
            ds.SchemaSerializationMode = mode
            Dim serialized = TypedDataSetChecks.XmlSerializerRoundTrip(ds)
            Assert.Equal("Mill Ltd", serialized.Inventory(0).Supplier)
            ' The link between invoice and payment detail is rebuilt under both schema modes.
            Assert.Same(serialized.Invoice(0), serialized.Payment_Details(0).InvoiceRow)
        Next
        TypedDataSetChecks.AssertSchemaProviders(ds)
    End Sub

    <Fact>
    Public Sub Binary_RoundTrips()
        Dim ds = Filled()
        TypedDataSetChecks.AssertBinaryRoundTrips(ds, "Invoice")
        Dim back = TypedDataSetChecks.BinaryRoundTrip(ds)
        Assert.Equal(9000, back.Invoice(0).Invoice_ID)
        Assert.Same(back.Invoice(0), back.Aged_Receivable(0).InvoiceRow)
    End Sub

    <Fact>
    Public Sub CloneAndSchemaChanges()
        Dim ds = Filled()
        TypedDataSetChecks.AssertCloneAndCopy(ds)
        Dim invoice = ds.Invoice(0)
        ' Dropping InvoicePayment also clears the field that caches it, so the invoice lists no
        ' payment details, although the detail row is still in its table.
        ds.Relations.Remove("InvoicePayment")
        Assert.Null(TypedDataSetChecks.PrivateField(ds, "relationInvoicePayment"))
        Assert.Empty(invoice.GetPayment_DetailsRows())
        ds.Tables.Remove("Inventory")
        Assert.Null(ds.Inventory)
        Assert.NotNull(ds.Invoice)
    End Sub
End Class
