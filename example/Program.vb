''' <summary>
''' Builds a NorthwindDataSet with three employees and two 1997 orders, looks one employee up by
''' key, and writes the whole set as XML with its schema embedded. That text is then read into a
''' new, empty set whose rows are printed. The XML string is the only link between the two sets.
''' </summary>
Module Program
    Sub Main()
        Dim ds As New NorthwindDataSet()
        ds.NWEmployees.AddNWEmployeesRow("Davolio", "Nancy", "Sales Representative", "USA", Nothing, "5467")
        ds.NWEmployees.AddNWEmployeesRow("Fuller", "Andrew", "Vice President, Sales", "USA", Nothing, "3457")
        ds.NWEmployees.AddNWEmployeesRow("Buchanan", "Steven", Nothing, "UK", Nothing, "3453")
        ds.NWOrders1997.AddNWOrders1997Row("Chai", "Beverages", "Qtr 1", 705D)
        ds.NWOrders1997.AddNWOrders1997Row("Tofu", "Produce", "Qtr 2", 488.25D)

        Dim found = ds.NWEmployees.FindByEmployeeID(1)
        Console.WriteLine("Employee 1: " & found.FirstName & " " & found.LastName & ", " & found.Title)

        Dim xml As New StringWriter()
        ds.WriteXml(xml, XmlWriteMode.WriteSchema)
        Console.WriteLine(xml.ToString())

        Dim back As New NorthwindDataSet()
        back.ReadXml(New StringReader(xml.ToString()))
        Console.WriteLine("Read back:")
        For Each employee As NorthwindDataSet.NWEmployeesRow In back.NWEmployees
            ' Title is checked with IsTitleNull first because reading a null Title throws
            ' StrongTypingException, and Buchanan's Title was added as Nothing.
            Console.WriteLine(employee.EmployeeID & ": " & employee.FirstName & " " & employee.LastName & If(employee.IsTitleNull(), "", ", " & employee.Title))
        Next
        For Each order As NorthwindDataSet.NWOrders1997Row In back.NWOrders1997
            Console.WriteLine(order.Quarter & ": " & order.ProductName & " (" & order.CategoryName & ") " & order.ProductOrders)
        Next
    End Sub
End Module
