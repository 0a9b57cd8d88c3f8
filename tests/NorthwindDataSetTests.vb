''' <summary>
''' Exercises the typed NorthwindDataSet with xUnit: its two typed tables and their column rules,
''' the generated add, find, remove and null-check members, the typed row events, cloning, and round
''' trips through WriteXml/ReadXml, XmlSerializer and BinaryFormatter. Filled builds a known set and
''' AssertFilled checks exactly that content, so each serialization test pairs them to prove nothing
''' was lost. Every test builds its own data set, so tests share no state.
''' </summary>
Public Class NorthwindDataSetTests

    ''' <summary>
    ''' Returns a new set with two employees and two orders. The first employee has null Notes and
    ''' the second has null Title, and AssertFilled checks both nulls after round trips.
    ''' </summary>
    Private Shared Function Filled() As NorthwindDataSet
        Dim ds As New NorthwindDataSet()
        ds.NWEmployees.AddNWEmployeesRow("Davolio", "Nancy", "Sales Representative", "USA", Nothing, "5467")
        ds.NWEmployees.AddNWEmployeesRow("Fuller", "Andrew", Nothing, "USA", "Joined in 1992.", "3457")
        ds.NWOrders1997.AddNWOrders1997Row("Chai", "Beverages", "Qtr 1", 705D)
        ds.NWOrders1997.AddNWOrders1997Row("Tofu", "Produce", "Qtr 2", 488.25D)
        Return ds
    End Function

    ''' <summary>
    ''' FindByEmployeeID(1) expecting Fuller relies on generated IDs. The second employee added gets
    ''' key 1, so the first gets 0, because IDs step by one.
    ''' </summary>
    Private Shared Sub AssertFilled(ds As NorthwindDataSet)
        Assert.Equal(2, ds.NWEmployees.Count)
        Assert.Equal("Fuller", ds.NWEmployees.FindByEmployeeID(1).LastName)
        Assert.True(ds.NWEmployees(0).IsNotesNull())
        Assert.True(ds.NWEmployees(1).IsTitleNull())
        Assert.Equal(2, ds.NWOrders1997.Count)
        Assert.Equal("Qtr 2", ds.NWOrders1997(1).Quarter)
        Assert.Equal(488.25D, ds.NWOrders1997(1).ProductOrders)
    End Sub

    ''' <summary>
    ''' Round-trips the set through XmlSerializer using an in-memory string and returns the
    ''' deserialized instance, not the one passed in.
    ''' </summary>
    Private Shared Function XmlSerializerRoundTrip(ds As NorthwindDataSet) As NorthwindDataSet
        Dim serializer As New XmlSerializer(GetType(NorthwindDataSet))
        Dim writer As New StringWriter()
        serializer.Serialize(writer, ds)
        Return CType(serializer.Deserialize(New StringReader(writer.ToString())), NorthwindDataSet)
    End Function

    Private Shared Function BinaryFormatterRoundTrip(ds As NorthwindDataSet) As NorthwindDataSet
        Dim formatter As New BinaryFormatter()
        Using stream As New MemoryStream()
            formatter.Serialize(stream, ds)
            ' The stream must be rewound because Serialize leaves the position at the end, where
            ' Deserialize would find no data.
            stream.Position = 0
            Return CType(formatter.Deserialize(stream), NorthwindDataSet)
        End Using
    End Function

    <Fact>
    Public Sub CreatesBothTypedTables()
        Dim ds As New NorthwindDataSet()
        ' The typed properties must return the same objects held in Tables. The counts 7 and 4 are
        ' the column counts of the employee and 1997-order tables, and EmployeeID is the sole
        ' primary-key column.
        Assert.Same(ds.NWEmployees, ds.Tables("NWEmployees"))
        Assert.Same(ds.NWOrders1997, ds.Tables("NWOrders1997"))
        Assert.Same(ds.NWEmployees.EmployeeIDColumn, ds.NWEmployees.PrimaryKey.Single())
        Assert.Equal(7, ds.NWEmployees.Columns.Count)
        Assert.Equal(4, ds.NWOrders1997.Columns.Count)
    End Sub

    <Fact>
    Public Sub AddsAndEditsEmployees()
        Dim employees = New NorthwindDataSet().NWEmployees
        ' Passing Nothing for Title and Notes leaves those fields null, which IsTitleNull reports
        ' below.
        Dim nancy = employees.AddNWEmployeesRow("Davolio", "Nancy", Nothing, "USA", Nothing, "5467")
        Dim andrew = employees.NewNWEmployeesRow()
        andrew.LastName = "Fuller"
        andrew.FirstName = "Andrew"
        employees.AddNWEmployeesRow(andrew)
        ' EmployeeID is generated and steps by one per added row: if Nancy gets 0, Andrew gets 1.
        Assert.Equal(nancy.EmployeeID + 1, andrew.EmployeeID)
        Assert.True(nancy.IsTitleNull())
        nancy.Title = "Sales Representative"
        Assert.Equal("Sales Representative", nancy.Title)
        ' SetCountryNull nulls only Country, so Extension keeps its value.
        nancy.SetCountryNull()
        Assert.True(nancy.IsCountryNull())
        Assert.Equal("5467", nancy.Extension)
    End Sub

    <Fact>
    Public Sub ReadingNullFieldRaisesStrongTypingException()
        Dim ds As New NorthwindDataSet()
        ' Only LastName and FirstName are required, so the other four arguments may be Nothing.
        Dim employee = ds.NWEmployees.AddNWEmployeesRow("Davolio", "Nancy", Nothing, Nothing, Nothing, Nothing)
        Dim order = ds.NWOrders1997.NewNWOrders1997Row()
        order.ProductName = "Chai"
        order.CategoryName = "Beverages"
        ds.NWOrders1997.AddNWOrders1997Row(order)
        ' Typed getters throw StrongTypingException on a null field instead of returning Nothing,
        ' so callers must test the matching IsXxxNull first.
        Assert.Throws(Of StrongTypingException)(Sub() Console.Write(employee.Title))
        Assert.Throws(Of StrongTypingException)(Sub() Console.Write(employee.Country))
        Assert.Throws(Of StrongTypingException)(Sub() Console.Write(employee.Notes))
        Assert.Throws(Of StrongTypingException)(Sub() Console.Write(employee.Extension))
        ' Quarter and ProductOrders were never set on the new order row, so they stay null.
        Assert.True(order.IsQuarterNull())
        Assert.True(order.IsProductOrdersNull())
        Assert.Throws(Of StrongTypingException)(Sub() Console.Write(order.Quarter))
        Assert.Throws(Of StrongTypingException)(Sub() Console.Write(order.ProductOrders))
    End Sub

    <Fact>
    Public Sub EnforcesColumnRules()
        Dim ds As New NorthwindDataSet()
        Dim employees = ds.NWEmployees
        Dim orders = ds.NWOrders1997
        ' LastName, FirstName, ProductName and CategoryName reject Nothing with
        ' NoNullAllowedException.
        Assert.Throws(Of NoNullAllowedException)(Sub() employees.AddNWEmployeesRow(Nothing, "Nancy", Nothing, Nothing, Nothing, Nothing))
        Assert.Throws(Of NoNullAllowedException)(Sub() employees.AddNWEmployeesRow("Davolio", Nothing, Nothing, Nothing, Nothing, Nothing))
        Assert.Throws(Of NoNullAllowedException)(Sub() orders.AddNWOrders1997Row(Nothing, "Beverages", "Qtr 1", 1D))
        Assert.Throws(Of NoNullAllowedException)(Sub() orders.AddNWOrders1997Row("Chai", Nothing, "Qtr 1", 1D))
        ' Each string is one character over its column limit and throws ArgumentException. The
        ' limits are 20 for LastName, 10 FirstName, 30 Title, 15 Country, 4 Extension, 40
        ' ProductName and 15 CategoryName.
        Assert.Throws(Of ArgumentException)(Sub() employees.AddNWEmployeesRow(New String("x"c, 21), "Nancy", Nothing, Nothing, Nothing, Nothing))
        Assert.Throws(Of ArgumentException)(Sub() employees.AddNWEmployeesRow("Davolio", New String("x"c, 11), Nothing, Nothing, Nothing, Nothing))
        Assert.Throws(Of ArgumentException)(Sub() employees.AddNWEmployeesRow("Davolio", "Nancy", New String("x"c, 31), Nothing, Nothing, Nothing))
        Assert.Throws(Of ArgumentException)(Sub() employees.AddNWEmployeesRow("Davolio", "Nancy", Nothing, New String("x"c, 16), Nothing, Nothing))
        Assert.Throws(Of ArgumentException)(Sub() employees.AddNWEmployeesRow("Davolio", "Nancy", Nothing, Nothing, Nothing, "12345"))
        Assert.Throws(Of ArgumentException)(Sub() orders.AddNWOrders1997Row(New String("x"c, 41), "Beverages", "Qtr 1", 1D))
        Assert.Throws(Of ArgumentException)(Sub() orders.AddNWOrders1997Row("Chai", New String("x"c, 16), "Qtr 1", 1D))
        ' A rejected add leaves no row behind, so both tables are still empty.
        Assert.Equal(0, employees.Count + orders.Count)

        ' Values at exactly the maximum length are accepted, so the limits above are inclusive.
        Dim nancy = employees.AddNWEmployeesRow(New String("x"c, 20), New String("x"c, 10), New String("x"c, 30), New String("x"c, 15), Nothing, "1234")
        ' Once the row is in the table, EmployeeID cannot be assigned.
        Assert.Throws(Of ReadOnlyException)(Sub() nancy.EmployeeID = 7)
        Dim twin = employees.NewNWEmployeesRow()
        twin.EmployeeID = nancy.EmployeeID
        twin.LastName = "Davolio"
        twin.FirstName = "Nancy"
        ' Copying an existing key makes the add fail with ConstraintException, because EmployeeID
        ' is the primary key.
        Assert.Throws(Of ConstraintException)(Sub() employees.AddNWEmployeesRow(twin))
        Dim chai = orders.AddNWOrders1997Row(New String("x"c, 40), New String("x"c, 15), "Qtr 1", 705D)
        ' Quarter and ProductOrders become read-only after the row is added, while ProductName
        ' stays writable.
        Assert.Throws(Of ReadOnlyException)(Sub() chai.Quarter = "Qtr 2")
        Assert.Throws(Of ReadOnlyException)(Sub() chai.ProductOrders = 1D)
        chai.ProductName = "Chai"
        Assert.Equal("Chai", chai.ProductName)
    End Sub

    <Fact>
    Public Sub FindsEmployeeByID()
        Dim employees = Filled().NWEmployees
        ' The lookup returns the very row object stored in the table, and Nothing for an absent
        ' key such as 99.
        Assert.Same(employees(1), employees.FindByEmployeeID(employees(1).EmployeeID))
        Assert.Null(employees.FindByEmployeeID(99))
    End Sub

    <Fact>
    Public Sub AddsOrders()
        Dim orders = New NorthwindDataSet().NWOrders1997
        Dim chai = orders.AddNWOrders1997Row("Chai", "Beverages", "Qtr 1", 705D)
        Assert.Equal("Chai", chai.ProductName)
        Assert.Equal("Beverages", chai.CategoryName)
        Assert.Equal("Qtr 1", chai.Quarter)
        Assert.Equal(705D, chai.ProductOrders)
        Assert.False(chai.IsQuarterNull() OrElse chai.IsProductOrdersNull())
    End Sub

    <Fact>
    Public Sub ListsAndRemovesRows()
        Dim ds = Filled()
        Dim names As New List(Of String)
        ' Enumeration yields rows in insertion order.
        For Each employee As NorthwindDataSet.NWEmployeesRow In ds.NWEmployees
            names.Add(employee.LastName)
        Next
        Assert.Equal({"Davolio", "Fuller"}, names)
        ' Removing Davolio leaves Fuller at index 0, and removing order index 1 leaves Chai.
        ds.NWEmployees.RemoveNWEmployeesRow(ds.NWEmployees(0))
        ds.NWOrders1997.RemoveNWOrders1997Row(ds.NWOrders1997(1))
        Assert.Equal(1, ds.NWEmployees.Count)
        Assert.Equal(1, ds.NWOrders1997.Count)
        Assert.Equal("Fuller", ds.NWEmployees(0).LastName)
        Assert.Equal("Chai", ds.NWOrders1997(0).ProductName)
    End Sub

    <Fact>
    Public Sub RaisesTypedRowEvents()
        Dim ds As New NorthwindDataSet()
        Dim seen As New List(Of String)
        Dim employee As NorthwindDataSet.NWEmployeesRow = Nothing
        Dim order As NorthwindDataSet.NWOrders1997Row = Nothing
        ' Each entry joins the event name, the action and whether the event's row is the test's
        ' own row, for example "EmployeeChanging AddTrue".
        Dim note = Sub(name As String, action As DataRowAction, isRow As Boolean) seen.Add(name & " " & action.ToString() & isRow.ToString())
        ' The lambdas capture employee and order as variables, so they compare against the rows
        ' assigned below, after the handlers are attached.
        AddHandler ds.NWEmployees.NWEmployeesRowChanging, Sub(s, e) note("EmployeeChanging", e.Action, e.Row Is employee)
        AddHandler ds.NWEmployees.NWEmployeesRowChanged, Sub(s, e) note("EmployeeChanged", e.Action, e.Row Is employee)
        AddHandler ds.NWEmployees.NWEmployeesRowDeleting, Sub(s, e) note("EmployeeDeleting", e.Action, e.Row Is employee)
        AddHandler ds.NWEmployees.NWEmployeesRowDeleted, Sub(s, e) note("EmployeeDeleted", e.Action, e.Row Is employee)
        AddHandler ds.NWOrders1997.NWOrders1997RowChanging, Sub(s, e) note("OrderChanging", e.Action, e.Row Is order)
        AddHandler ds.NWOrders1997.NWOrders1997RowChanged, Sub(s, e) note("OrderChanged", e.Action, e.Row Is order)
        AddHandler ds.NWOrders1997.NWOrders1997RowDeleting, Sub(s, e) note("OrderDeleting", e.Action, e.Row Is order)
        AddHandler ds.NWOrders1997.NWOrders1997RowDeleted, Sub(s, e) note("OrderDeleted", e.Action, e.Row Is order)
        employee = ds.NWEmployees.NewNWEmployeesRow()
        employee.LastName = "Davolio"
        employee.FirstName = "Nancy"
        ds.NWEmployees.AddNWEmployeesRow(employee)
        ' Deleting a row that is in the table raises Deleting and then Deleted, both with the
        ' Delete action.
        employee.Delete()
        order = ds.NWOrders1997.NewNWOrders1997Row()
        order.ProductName = "Chai"
        order.CategoryName = "Beverages"
        ds.NWOrders1997.AddNWOrders1997Row(order)
        order.Delete()
        ' Order matters: adding raises Changing before Changed, deleting raises Deleting before
        ' Deleted, and the employee events all precede the order events.
        Assert.Equal({"EmployeeChanging AddTrue", "EmployeeChanged AddTrue", "EmployeeDeleting DeleteTrue", "EmployeeDeleted DeleteTrue",
                      "OrderChanging AddTrue", "OrderChanged AddTrue", "OrderDeleting DeleteTrue", "OrderDeleted DeleteTrue"}, seen)
    End Sub

    <Fact>
    Public Sub ClonesEmptyTypedCopies()
        Dim ds = Filled()
        ' Clone copies the schema only, so the copy is empty but still typed, and its typed
        ' properties point at its own tables.
        Dim copy = CType(ds.Clone(), NorthwindDataSet)
        Assert.Equal(0, copy.NWEmployees.Count + copy.NWOrders1997.Count)
        Assert.Same(copy.Tables("NWEmployees"), copy.NWEmployees)
        Assert.Equal("King", copy.NWEmployees.AddNWEmployeesRow("King", "Robert", Nothing, Nothing, Nothing, Nothing).LastName)
        ' Cloning a single typed table also yields the typed table class, with its working Add
        ' method.
        Dim employees = CType(ds.NWEmployees.Clone(), NorthwindDataSet.NWEmployeesDataTable)
        Assert.Equal("King", employees.AddNWEmployeesRow("King", "Robert", Nothing, Nothing, Nothing, Nothing).LastName)
        Dim orders = CType(ds.NWOrders1997.Clone(), NorthwindDataSet.NWOrders1997DataTable)
        Assert.Equal("Chang", orders.AddNWOrders1997Row("Chang", "Beverages", "Qtr 3", 1D).ProductName)
        Assert.Equal(1, orders.Count)
    End Sub

    <Fact>
    Public Sub WritesAndReadsXml()
        Dim writer As New StringWriter()
        ' WriteSchema embeds the schema in the XML, so ReadXml restores columns and nulls that
        ' AssertFilled then checks.
        Filled().WriteXml(writer, XmlWriteMode.WriteSchema)
        Dim back As New NorthwindDataSet()
        back.ReadXml(New StringReader(writer.ToString()))
        AssertFilled(back)
    End Sub

    <Fact>
    Public Sub PassesThroughXmlSerializer()
        AssertFilled(XmlSerializerRoundTrip(Filled()))
        Dim schemas As New XmlSchemaSet()
        ' GetTypedDataSetSchema adds the data set's schema to the set and returns a type whose
        ' sequence holds one any-element in the data set's namespace.
        Dim type = NorthwindDataSet.GetTypedDataSetSchema(schemas)
        Assert.Equal("http://tempuri.org/NorthwindDataSet.xsd", CType(CType(type.Particle, XmlSchemaSequence).Items(0), XmlSchemaAny).Namespace)
        ' The last attribute of each typed table's schema has a fixed value naming the table
        ' class.
        Assert.Equal("NWEmployeesDataTable", NorthwindDataSet.NWEmployeesDataTable.GetTypedTableSchema(schemas).Attributes.Cast(Of XmlSchemaAttribute)().Last().FixedValue)
        Assert.Equal("NWOrders1997DataTable", NorthwindDataSet.NWOrders1997DataTable.GetTypedTableSchema(schemas).Attributes.Cast(Of XmlSchemaAttribute)().Last().FixedValue)
        Assert.True(schemas.Contains("http://tempuri.org/NorthwindDataSet.xsd"))
    End Sub

    <Fact>
    Public Sub PassesThroughBinaryFormatter()
        AssertFilled(BinaryFormatterRoundTrip(Filled()))
    End Sub

    <Fact>
    Public Sub SerializersHonourExcludeSchema()
        Dim ds = Filled()
        ' Even with ExcludeSchema, both serializers must give back the full content Filled
        ' created.
        ds.SchemaSerializationMode = SchemaSerializationMode.ExcludeSchema
        AssertFilled(XmlSerializerRoundTrip(ds))
        AssertFilled(BinaryFormatterRoundTrip(ds))
    End Sub

    <Fact>
    Public Sub ForgetsTypedTableRemovedFromSchema()
        ' Runs on both a fresh set and one from BinaryFormatter, so both ways of building a set
        ' must drop the typed reference.
        For Each ds In {New NorthwindDataSet(), BinaryFormatterRoundTrip(Filled())}
            ds.Tables.Remove("NWOrders1997")
            ' After removal, the typed property returns Nothing, while the other table's property
            ' still matches its entry in Tables.
            Assert.Null(ds.NWOrders1997)
            Assert.Same(ds.Tables("NWEmployees"), ds.NWEmployees)
        Next
    End Sub
End Class
