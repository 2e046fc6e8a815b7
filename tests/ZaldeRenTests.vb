' Tests the ZaldeRen typed DataSet, whose 30 tables include columns with symbols or non-Latin
' names, an auto-increment key named المعرف, and a purchases table with no columns. Filled links a
' customer and an employee to a three-months sales order, hangs a customer order off two monthly
' totals rows and an invoice off that order, and adds purchase-cancel and aged-payable rows. The
' tests check layout, typed access, nulls and constraints, events, navigation both ways, and XML,
' binary, clone and copy round trips, with the shared parts in TypedDataSetChecks.
Imports System.Data
Imports Valsanor
Imports Xunit

Public Class ZaldeRenTests

    Private Shared Function Filled() As ZaldeRen
        Dim ds As New ZaldeRen()
        Dim cust = ds.Customer.AddCustomerRow(1, 1234, "Ann", "1 Main St", "Town", "Suburb", "North", "555", "ann@example.com")
        Dim emp = ds.Employees.AddEmployeesRow(7, "pw", "Mara", "Lind", "Sales", "PPS7", 32000D, "5%", "mara@example.com", 7)
        ds.Three_Months_Sales_Order.AddThree_Months_Sales_OrderRow(1, cust, "Ann", emp, #10/1/2026#, #10/3/2026#, 250D)
        ' Both monthly rows carry 1 as their second value. The order built from the November row
        ' gets Cust_ID 1, and the Relations test finds both rows as its parents.
        Dim november = ds.November_Total__Sales.AddNovember_Total__SalesRow(11, 1, "Ann", 99D, #11/3/2026#, #11/1/2026#)
        ds.September_Total_Sales.AddSeptember_Total_SalesRow(9, 1, "Ann", 50D, #9/3/2026#, #9/1/2026#)
        Dim order = ds.Customer_Order.AddCustomer_OrderRow(november, "Ann", "Loaf", "Open", 3, 9.6D, #12/2/2026#, #12/1/2026#, 2)
        ds.Customer_Invoice.AddCustomer_InvoiceRow(order, 3, 1, "Ann", "Loaf", #12/1/2026#, #12/2/2026#)
        ' The first row of Purchases_Order_Cancel and the first row of aged_payable each get
        ' auto-increment key -1.
        ds.Purchases_Order_Cancel.AddPurchases_Order_CancelRow(500, #12/3/2026#, 40, "Flour", 10, 4.5D)
        ' The sixth value, 75, is the one that is read back through ___30_Days.
        ds.aged_payable.Addaged_payableRow(#12/4/2026#, 40, "Mill Ltd", 100D, 25D, 75D, 0D, 0D)
        Return ds
    End Function

    <Fact>
    Public Sub Create_HoldsTheTablesColumnsAndRelations()
        Dim ds As New ZaldeRen()
        Assert.Equal(30, ds.Tables.Count)
        TypedDataSetChecks.AssertTableProperties(ds)
        ' Relation names join the parent and child table names as they stand, so the November
        ' table's double space survives.
        Assert.Equal({"Customer OrderCustomer Invoice", "November Total  SalesCustomer Order", "September Total SalesCustomer Order", "CustomerSales Order", "EmployeesSales Order"},
                     ds.Relations.Cast(Of DataRelation).Select(Function(r) r.RelationName))
        ' Column names keep their spaces and symbols. The typed properties for them use other
        ' identifiers, such as __60_Days for >60 Days.
        Assert.Equal({"المعرف", "Invoice ID", "Supplier ID", "Supplier Name", "Total Amount", "Paid", "< 30 Days", "> 30 Days", ">60 Days"},
                     ds.aged_payable.Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName))
        Assert.Equal({ds.aged_payable.المعرفColumn}, ds.aged_payable.PrimaryKey)
        Assert.True(ds.aged_payable.المعرفColumn.AutoIncrement)
        ' Supplier ID holds a Double, so the 40 passed in Filled is stored as a Double.
        Assert.Equal(GetType(Double), ds.aged_payable.Supplier_IDColumn.DataType)
        Assert.Equal({ds.Purchases_Order_Cancel.المعرفColumn}, ds.Purchases_Order_Cancel.PrimaryKey)
        Assert.Equal(255, ds.Purchases_Order_Cancel.ItemColumn.MaxLength)
        ' purchases is a typed table with no columns. The XML test adds one at run time, and the
        ' binary check sends this table alone.
        Assert.Equal(0, ds.purchases.Columns.Count)
        Assert.Equal("purchases invoice", ds.purchases_invoice.TableName)
    End Sub

    <Fact>
    Public Sub Rows_AddFindSetRemove()
        Dim ds = Filled()
        ' The found row and the table's first row are the same object, so changing Item through
        ' one shows in the other.
        Dim cancel = ds.Purchases_Order_Cancel.FindByالمعرف(-1)
        Assert.Equal("Flour", cancel.Item)
        cancel.Item = "Yeast"
        Assert.Equal("Yeast", ds.Purchases_Order_Cancel(0).Item)
        Dim row = ds.Purchases_Order_Cancel.NewPurchases_Order_CancelRow()
        ' Only Inovice_ID is set. The auto-increment key keeps counting down and gives -2.
        row.Inovice_ID = 501
        ds.Purchases_Order_Cancel.AddPurchases_Order_CancelRow(row)
        Assert.Equal(-2, row.المعرف)
        Assert.Equal(2, ds.Purchases_Order_Cancel.Count)
        Assert.Equal(-1, ds.aged_payable.FindByالمعرف(-1).المعرف)
        Assert.Equal(75D, ds.aged_payable(0).___30_Days)
        ds.Purchases_Order_Cancel.RemovePurchases_Order_CancelRow(row)
        Assert.Equal(1, ds.Purchases_Order_Cancel.Count)
        Assert.Null(ds.Purchases_Order_Cancel.FindByالمعرف(-2))
    End Sub

    <Fact>
    Public Sub NullsAndRules()
        Dim ds = Filled()
        TypedDataSetChecks.SweepTypedRows(ds)
        Dim payable = ds.aged_payable(0)
        ' Set__60_DaysNull stores DBNull, so the typed getter throws. The message uses the column
        ' and table names with their symbols and space.
        payable.Set__60_DaysNull()
        Dim ex = Assert.Throws(Of StrongTypingException)(Function() payable.__60_Days)
        Assert.Equal("The value for column '>60 Days' in table 'aged payable' is DBNull.", ex.Message)
        ' Cust_ID 1 and MonthlyOrder_ID 1 already exist, so each repeat is rejected.
        Assert.Throws(Of ConstraintException)(Sub() ds.Customer.AddCustomerRow(1, 0, "Again", "", "", "", "", "", ""))
        Assert.Throws(Of ConstraintException)(Sub() ds.Three_Months_Sales_Order.AddThree_Months_Sales_OrderRow(1, Nothing, "Twin", Nothing, #1/1/2026#, #1/1/2026#, 0D))
    End Sub

    <Fact>
    Public Sub Events_CarryTheTypedRowAndAction()
        Dim ds As New ZaldeRen()
        Dim seen As New List(Of String)
        AddHandler ds.Purchases_Order_Cancel.Purchases_Order_CancelRowChanging, Sub(s, e) seen.Add("Changing " & e.Action.ToString() & " " & e.Row.Item)
        AddHandler ds.Purchases_Order_Cancel.Purchases_Order_CancelRowChanged, Sub(s, e) seen.Add("Changed " & e.Action.ToString() & " " & e.Row.Item)
        AddHandler ds.Purchases_Order_Cancel.Purchases_Order_CancelRowDeleting, Sub(s, e) seen.Add("Deleting " & e.Action.ToString() & " " & e.Row.Item)
        AddHandler ds.Purchases_Order_Cancel.Purchases_Order_CancelRowDeleted, Sub(s, e) seen.Add("Deleted " & e.Action.ToString())
        ' The log keys on Item here, so the expected entries carry the text passed on add. The row
        ' is deleted before any AcceptChanges.
        Dim row = ds.Purchases_Order_Cancel.AddPurchases_Order_CancelRow(1, #1/1/2026#, 2, "Salt", 3, 1D)
        row.Delete()
        Assert.Equal({"Changing Add Salt", "Changed Add Salt", "Deleting Delete Salt", "Deleted Delete"}, seen)
    End Sub

    <Fact>
    Public Sub Relations_FollowBothWays()
        Dim ds = Filled()
        Dim sale = ds.Three_Months_Sales_Order.FindByMonthlyOrder_ID(1)
        Assert.Same(ds.Customer.FindByCust_ID(1), sale.CustomerRow)
        Assert.Same(ds.Employees.FindByEmp_ID(7), sale.EmployeesRow)
        Assert.Equal({sale}, ds.Customer(0).GetThree_Months_Sales_OrderRows())
        Assert.Equal({sale}, ds.Employees(0).GetThree_Months_Sales_OrderRows())
        Dim order = ds.Customer_Order(0)
        Assert.Equal(1, order.Cust_ID)
        Assert.Same(ds.November_Total__Sales(0), order.November_Total__SalesRow)
        Assert.Same(ds.September_Total_Sales(0), order.September_Total_SalesRow)
        Assert.Equal({order}, ds.November_Total__Sales(0).GetCustomer_OrderRows())
        Assert.Equal({order}, ds.September_Total_Sales(0).GetCustomer_OrderRows())
        Assert.Equal({ds.Customer_Invoice(0)}, order.GetCustomer_InvoiceRows())
        Assert.Same(order, ds.Customer_Invoice(0).Customer_OrderRow)
        Dim other = ds.Employees.AddEmployeesRow(8, "", "Ivo", "", "", "", 0D, "", "", 8)
        ' Re-parenting the sales order to employee 8 rewrites its Emp_ID.
        sale.EmployeesRow = other
        Assert.Equal(8, sale.Emp_ID)
    End Sub

    <Fact>
    Public Sub Xml_RoundTripsAndSchemas()
        Dim ds = Filled()
        ' A column and one row are added at run time to the empty purchases table, to see that the
        ' added column and its value come back through XmlSerializer.
        ds.purchases.Columns.Add("Note", GetType(String))
        ds.purchases.Rows.Add("kept")
        Dim back = TypedDataSetChecks.XmlRoundTrip(ds)
        TypedDataSetChecks.AssertTableProperties(back)
        Assert.Equal("Mill Ltd", back.aged_payable(0).Supplier_Name)
        Assert.Same(back.Customer(0), back.Three_Months_Sales_Order(0).CustomerRow)
        For Each mode In {SchemaSerializationMode.IncludeSchema, SchemaSerializationMode.ExcludeSchema}
            ds.SchemaSerializationMode = mode
            Dim serialized = TypedDataSetChecks.XmlSerializerRoundTrip(ds)
            Assert.Equal("Flour", serialized.Purchases_Order_Cancel(0).Item)
            Assert.Same(serialized.Customer_Order(0), serialized.Customer_Invoice(0).Customer_OrderRow)
        Next
        ' IncludeSchema is set again because the loop ended on ExcludeSchema. The Note value is
        ' checked only under IncludeSchema.
        ds.SchemaSerializationMode = SchemaSerializationMode.IncludeSchema
        Assert.Equal("kept", TypedDataSetChecks.XmlSerializerRoundTrip(ds).purchases.Rows(0)("Note"))
        TypedDataSetChecks.AssertSchemaProviders(ds)
    End Sub

    <Fact>
    Public Sub Binary_RoundTrips()
        Dim ds = Filled()
        TypedDataSetChecks.AssertBinaryRoundTrips(ds, "purchases")
        Dim back = TypedDataSetChecks.BinaryRoundTrip(ds)
        Assert.Equal(4.5D, back.Purchases_Order_Cancel(0).Price)
        Assert.Same(back.Employees(0), back.Three_Months_Sales_Order(0).EmployeesRow)
    End Sub

    <Fact>
    Public Sub CloneAndSchemaChanges()
        Dim ds = Filled()
        TypedDataSetChecks.AssertCloneAndCopy(ds)
        Dim order = ds.Customer_Order(0)
        ' The relation name contains spaces, while the private field that caches it uses
        ' underscores.
        ds.Relations.Remove("Customer OrderCustomer Invoice")
        Assert.Null(TypedDataSetChecks.PrivateField(ds, "relationCustomer_OrderCustomer_Invoice"))
        Assert.Empty(order.GetCustomer_InvoiceRows())
        ' Tables are removed by TableName, here aged payable with a space, and the aged_payable
        ' property then returns Nothing.
        ds.Tables.Remove("aged payable")
        Assert.Null(ds.aged_payable)
        Assert.NotNull(ds.Customer)
    End Sub
End Class
