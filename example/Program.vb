' Builds three typed DataSets in memory, links their rows by passing parent rows to the typed
' Add...Row methods, and prints what the relation navigators report in both directions. The first
' DataSet is also written with its schema to a temporary XML file, read into a new instance and
' queried again, which shows its keys and parent links after the round trip. The other two are
' only filled and printed. Parents are passed as the row objects that earlier Add calls return, so
' each parent is added before its children.
Imports System.Data
Imports System.IO
Imports Valsanor

Module Program
    Sub Main()
        ' IxteNor: a category, a product, a customer, an order and its detail, written to XML and read back.
        Dim ds As New IxteNor()
        Dim category = ds.Product_Categories.AddProduct_CategoriesRow(1, "Bakery")
        ' The category row goes in last as the product's parent, which is why GetProductRows on
        ' that category counts one product below.
        Dim product = ds.Product.AddProductRow(10, "BR-01", "White loaf", "800g", 12, 14.4D, "1.50", category)
        Dim customer = ds.Customer.AddCustomerRow(100, 4321, "Corner Shop", "1 High St", "Valsanor", "Centre", "North", "555-0100", "shop@example.com")
        Dim order = ds.Order.AddOrderRow(1000, customer, "2026-12-15")
        ' The detail's second parent is the category row, not the product, so the category also
        ' reports one order line.
        ds.OrderDetails.AddOrderDetailsRow(1, order, category, 24)
        Console.WriteLine("Order {0} belongs to {1}; {1} has {2} order(s)", order.Order_ID, order.CustomerRow.Cust_Name, customer.GetOrderRows().Length)
        Console.WriteLine("Category {0} holds {1} product(s) and {2} order line(s)", category.Product_Name, category.GetProductRows().Length, category.GetOrderDetailsRows().Length)

        Dim xmlFile = Path.Combine(Path.GetTempPath(), "ixtenor-example.xml")
        ' WriteSchema writes the schema inline ahead of the rows. The read below fills a new,
        ' separate instance, so everything printed after it comes from the file.
        ds.WriteXml(xmlFile, XmlWriteMode.WriteSchema)
        Dim read As New IxteNor()
        read.ReadXml(xmlFile)
        For Each line In read.OrderDetails
            Console.WriteLine("Read back: order {0} of {1}, {2} x {3}", line.OrderRow.Order_ID, line.OrderRow.CustomerRow.Cust_Name, line.Quantity, line.Product_CategoriesRow.Product_Name)
        Next
        Console.WriteLine("Read back: product {0} ({1})", read.Product.FindByProduct_Code("BR-01").Product_Description, read.Product(0).Product_CategoriesRow.Product_Name)
        File.Delete(xmlFile)

        ' ZaldeRen: a customer and an employee with a three-months sales order; a customer order with its invoice.
        Dim zr As New ZaldeRen()
        Dim zrCustomer = zr.Customer.AddCustomerRow(100, 4321, "Corner Shop", "1 High St", "Valsanor", "Centre", "North", "555-0100", "shop@example.com")
        Dim employee = zr.Employees.AddEmployeesRow(7, "secret", "Mara", "Lind", "Sales", "PPS7", 32000D, "5%", "mara@example.com", 7)
        ' Passing the customer and employee rows fills the sales order's keys for both relations,
        ' so each parent then lists this one order.
        Dim sale = zr.Three_Months_Sales_Order.AddThree_Months_Sales_OrderRow(1, zrCustomer, "Corner Shop", employee, #10/1/2026#, #10/3/2026#, 250D)
        Console.WriteLine("Sales order {0}: customer {1}, employee {2}; {1} has {3}, {2} has {4}", sale.MonthlyOrder_ID, sale.CustomerRow.Cust_Name,
                          sale.EmployeesRow.Emp_Firstname, zrCustomer.GetThree_Months_Sales_OrderRows().Length, employee.GetThree_Months_Sales_OrderRows().Length)
        Dim customerOrder = zr.Customer_Order.AddCustomer_OrderRow(Nothing, "Corner Shop", "White loaf", "Open", 3, 28.8D, #12/16/2026#, #12/15/2026#, 2)
        ' The order row is the invoice's parent, so the order counts one invoice and the invoice
        ' navigates back to that order.
        Dim invoice = zr.Customer_Invoice.AddCustomer_InvoiceRow(customerOrder, 3, 100, "Corner Shop", "White loaf", #12/15/2026#, #12/16/2026#)
        Console.WriteLine("Customer order {0} has {1} invoice(s); the invoice points at order {2}", customerOrder.Order_ID,
                          customerOrder.GetCustomer_InvoiceRows().Length, invoice.Customer_OrderRow.Order_ID)

        ' _JalnoNex__1_DataSet: a customer and an employee with a sales order, its sales details for a product and its invoice.
        Dim jn As New _JalnoNex__1_DataSet()
        Dim jnCustomer = jn.Customer.AddCustomerRow(100, 4321, "Corner Shop", "1 High St", "Valsanor", "Centre", "North", "555-0100", "shop@example.com")
        Dim jnEmployee = jn.Employees.AddEmployeesRow(7, "secret", "Mara", "Lind", "Sales", "PPS7", 32000D, "5%", "mara@example.com", 7)
        Dim jnProduct = jn.Product.AddProductRow(10, "BR-01", "White loaf", "800g", 12, 14.4D, "1.50")
        ' The sales order is parent to both the detail row and the invoice row, so each of its two
        ' Get...Rows calls below returns one row.
        Dim salesOrder = jn.Sales_Order.AddSales_OrderRow(500, jnCustomer, "Corner Shop", jnEmployee, #12/15/2026#, #12/16/2026#, 28.8D)
        Dim detail = jn.Sales_Details.AddSales_DetailsRow(1, salesOrder, jnProduct, "White loaf", 2, 28.8D)
        Dim jnInvoice = jn.Invoice.AddInvoiceRow(9000, salesOrder)
        Console.WriteLine("Sales order {0}: {1} by {2}; {3} line(s), {4} invoice(s)", salesOrder.Order_ID, salesOrder.CustomerRow.Cust_Name,
                          salesOrder.EmployeesRow.Emp_Firstname, salesOrder.GetSales_DetailsRows().Length, salesOrder.GetInvoiceRows().Length)
        Console.WriteLine("Line {0} sells {1} on order {2}; invoice {3} bills order {4}; {1} is on {5} line(s)", detail.SD_ID, detail.ProductRow.Product_Description,
                          detail.Sales_OrderRow.Order_ID, jnInvoice.Invoice_ID, jnInvoice.Sales_OrderRow.Order_ID, jnProduct.GetSales_DetailsRows().Length)
    End Sub
End Module
