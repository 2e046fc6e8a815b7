' Tests the IxteNor typed DataSet: its table, column and relation layout, typed row access, nulls
' and constraints, row events, navigation both ways, and XML, XmlSerializer, binary, clone and
' copy round trips. Most tests start from Filled and hand the checks shared with the other typed
' DataSets to TypedDataSetChecks. Each test builds its own DataSet, so none depends on another's
' state.
Imports System.Data
Imports Valsanor
Imports Xunit

Public Class IxteNorTests

    ''' <summary>
    ''' Adds one row to each table except New Customer Order. The order hangs off customer 1, and
    ''' its detail hangs off both the order and category 10, matching the relations asserted below.
    ''' </summary>
    Private Shared Function Filled() As IxteNor
        Dim ds As New IxteNor()
        Dim cust = ds.Customer.AddCustomerRow(1, 1234, "Ann", "1 Main St", "Town", "Suburb", "North", "555", "ann@example.com")
        Dim category = ds.Product_Categories.AddProduct_CategoriesRow(10, "Bread")
        ds.Product.AddProductRow(100, "P-100", "Loaf", "800g", 12, 9.6D, "1.20", category)
        Dim order = ds.Order.AddOrderRow(1000, cust, "2026-12-01")
        ds.OrderDetails.AddOrderDetailsRow(1, order, category, 3)
        Return ds
    End Function

    <Fact>
    Public Sub Create_HoldsTheTablesColumnsAndRelations()
        Dim ds As New IxteNor()
        ' Assert.Equal compares the sequences in order, so the collection order is part of the
        ' check. Table names keep their spaces, while the properties use underscores.
        Assert.Equal({"Customer", "New Customer Order", "Order", "OrderDetails", "Product", "Product Categories"},
                     ds.Tables.Cast(Of DataTable).Select(Function(t) t.TableName))
        TypedDataSetChecks.AssertTableProperties(ds)
        Assert.Equal({"CustomerOrder", "OrderOrderDetails", "Product CategoriesOrderDetails", "Product CategoriesProduct"},
                     ds.Relations.Cast(Of DataRelation).Select(Function(r) r.RelationName))
        Assert.Equal({ds.Customer.Cust_IDColumn}, ds.Customer.PrimaryKey)
        Assert.Equal(255, ds.Customer.Cust_NameColumn.MaxLength)
        Assert.True(ds.New_Customer_Order.Order_IDColumn.AutoIncrement)
        Assert.Equal(GetType(Date), ds.New_Customer_Order.Delivery_DateColumn.DataType)
        Assert.Equal("Delivery Date", ds.New_Customer_Order.Delivery_DateColumn.ColumnName)
    End Sub

    <Fact>
    Public Sub Rows_AddFindSetRemove()
        Dim ds = Filled()
        ' NewCustomerRow gives a detached typed row. The AddCustomerRow overload that takes a row
        ' attaches it after Filled's customer, hence index 1 and a count of 2.
        Dim row = ds.Customer.NewCustomerRow()
        row.Cust_ID = 2
        row.Cust_Name = "Bob"
        ds.Customer.AddCustomerRow(row)
        Assert.Equal(2, ds.Customer.Count)
        Assert.Same(row, ds.Customer(1))
        Assert.Same(row, ds.Customer.FindByCust_ID(2))
        Assert.Equal("Bob", ds.Customer.FindByCust_ID(2).Cust_Name)
        Assert.Null(ds.Customer.FindByCust_ID(3))
        ' Order_ID is auto-increment and the first generated value is -1, which FindByOrder_ID
        ' then uses as the key.
        Dim auto = ds.New_Customer_Order.AddNew_Customer_OrderRow(1, "Ann", "Loaf", "Open", 4, 9.6D, #12/2/2026#, #12/1/2026#, 2)
        Assert.Equal(-1, auto.Order_ID)
        Assert.Equal(#12/2/2026#, ds.New_Customer_Order.FindByOrder_ID(-1).Delivery_Date)
        ds.Customer.RemoveCustomerRow(row)
        Assert.Equal(1, ds.Customer.Count)
    End Sub

    <Fact>
    Public Sub NullsAndRules()
        Dim ds = Filled()
        ' The sweep works on new detached rows, so the filled rows stay as they were for the
        ' asserts that follow.
        TypedDataSetChecks.SweepTypedRows(ds)
        ' Nothing for the string arguments stores DBNull, so IsCust_NameNull reports true and the
        ' typed getter throws.
        Dim row = ds.Customer.AddCustomerRow(3, 0, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
        Assert.True(row.IsCust_NameNull())
        Dim ex = Assert.Throws(Of StrongTypingException)(Function() row.Cust_Name)
        Assert.Equal("The value for column 'Cust_Name' in table 'Customer' is DBNull.", ex.Message)
        Assert.Throws(Of ConstraintException)(Sub() ds.Customer.AddCustomerRow(1, 0, "Again", "", "", "", "", "", ""))
        ' P-100 is already taken, and the duplicate code alone gets the row rejected, even though
        ' its first value is new.
        Assert.Throws(Of ConstraintException)(Sub() ds.Product.AddProductRow(101, "P-100", "Twin", "", 1, 1D, "", Nothing))
    End Sub

    <Fact>
    Public Sub Events_CarryTheTypedRowAndAction()
        Dim ds As New IxteNor()
        Dim seen As New List(Of String)
        AddHandler ds.Customer.CustomerRowChanging, Sub(s, e) seen.Add("Changing " & e.Action.ToString() & " " & e.Row.Cust_ID)
        AddHandler ds.Customer.CustomerRowChanged, Sub(s, e) seen.Add("Changed " & e.Action.ToString() & " " & e.Row.Cust_ID)
        AddHandler ds.Customer.CustomerRowDeleting, Sub(s, e) seen.Add("Deleting " & e.Action.ToString() & " " & e.Row.Cust_ID)
        AddHandler ds.Customer.CustomerRowDeleted, Sub(s, e) seen.Add("Deleted " & e.Action.ToString())
        Dim row = ds.Customer.AddCustomerRow(5, 0, "Eve", "", "", "", "", "", "")
        ' The row was added and never accepted, so Delete removes it outright. The list fixes the
        ' order Changing, Changed, Deleting, Deleted, and the Deleted entry reads no column.
        row.Delete()
        Assert.Equal({"Changing Add 5", "Changed Add 5", "Deleting Delete 5", "Deleted Delete"}, seen)
    End Sub

    <Fact>
    Public Sub Relations_FollowBothWays()
        Dim ds = Filled()
        Dim cust = ds.Customer.FindByCust_ID(1)
        Dim order = ds.Order.FindByOrder_ID(1000)
        Dim category = ds.Product_Categories.FindByProductCategories_ID(10)
        Assert.Same(cust, order.CustomerRow)
        Assert.Equal({order}, cust.GetOrderRows())
        Assert.Equal(ds.OrderDetails.ToArray(), order.GetOrderDetailsRows())
        Assert.Same(order, ds.OrderDetails(0).OrderRow)
        Assert.Same(category, ds.OrderDetails(0).Product_CategoriesRow)
        Assert.Equal({ds.Product(0)}, category.GetProductRows())
        Assert.Equal({ds.OrderDetails(0)}, category.GetOrderDetailsRows())
        Assert.Same(category, ds.Product.FindByProduct_Code("P-100").Product_CategoriesRow)
        Dim other = ds.Customer.AddCustomerRow(7, 0, "Sam", "", "", "", "", "", "")
        ' Assigning a parent row writes that parent's Cust_ID into the order, so 1 becomes 7 here.
        order.CustomerRow = other
        Assert.Equal(7, order.Cust_ID)
        ' A Nothing parent leaves Cust_ID as DBNull. No constraint fails, and CustomerRow returns
        ' Nothing.
        Dim orphan = ds.Order.AddOrderRow(1001, Nothing, "2026-12-02")
        Assert.True(orphan.IsCust_IDNull())
        Assert.Null(orphan.CustomerRow)
    End Sub

    <Fact>
    Public Sub Xml_RoundTripsAndSchemas()
        Dim ds = Filled()
        Dim back = TypedDataSetChecks.XmlRoundTrip(ds)
        TypedDataSetChecks.AssertTableProperties(back)
        Assert.Equal("Loaf", back.Product.FindByProduct_Code("P-100").Product_Description)
        ' The read-back DataSet rebuilds the relation, so the order's parent is the very row that
        ' FindByCust_ID returns.
        Assert.Same(back.Customer.FindByCust_ID(1), back.Order(0).CustomerRow)
        For Each mode In {SchemaSerializationMode.IncludeSchema, SchemaSerializationMode.ExcludeSchema}
            ds.SchemaSerializationMode = mode
            Dim serialized = TypedDataSetChecks.XmlSerializerRoundTrip(ds)
            Assert.Equal("Ann", serialized.Customer.FindByCust_ID(1).Cust_Name)
            Assert.Equal(3, serialized.OrderDetails(0).Quantity)
        Next
        TypedDataSetChecks.AssertSchemaProviders(ds)
    End Sub

    <Fact>
    Public Sub Binary_RoundTrips()
        Dim ds = Filled()
        TypedDataSetChecks.AssertBinaryRoundTrips(ds, "OrderDetails")
        Dim back = TypedDataSetChecks.BinaryRoundTrip(ds)
        Assert.Equal("ann@example.com", back.Customer.FindByCust_ID(1).Cust_Email)
        Assert.Same(back.Customer(0), back.Order(0).CustomerRow)
        Assert.Equal("Ann", TypedDataSetChecks.BinaryRoundTrip(ds.Customer).FindByCust_ID(1).Cust_Name)
    End Sub

    <Fact>
    Public Sub CloneAndSchemaChanges()
        Dim ds = Filled()
        TypedDataSetChecks.AssertCloneAndCopy(ds)
        Dim cust = ds.Customer.FindByCust_ID(1)
        ds.Relations.Remove("CustomerOrder")
        ' Removing the relation by name also clears the private field that caches it, and
        ' GetOrderRows then returns an empty array.
        Assert.Null(TypedDataSetChecks.PrivateField(ds, "relationCustomerOrder"))
        Assert.Empty(cust.GetOrderRows())
        ' CustomerOrder was Customer's only relation, so the table takes part in none when it is
        ' removed. Its property then returns Nothing while the other tables stay.
        ds.Tables.Remove("Customer")
        Assert.Null(ds.Customer)
        Assert.NotNull(ds.Order)
    End Sub
End Class
