''' <summary>
''' Tests the typed AdventureWorks_DataDataSet through its Department and Employee tables and the
''' two relations between them: each employee belongs to a department, and may point to another
''' employee as manager. Build creates a fixed organisation of four employees, and Describe flattens
''' any dataset into one string. The copy, XML file and serializer tests therefore pass when their
''' result describes to the Expected constant. The other tests cover row creation and lookup, column
''' constraints, navigation both ways along the relations, typed change events and typed schema
''' clones.
''' </summary>
Public Class DataSetTests
    ''' <summary>
    ''' Describe's output for Build, listed by department and then by employee insertion order; the
    ''' chief has no "&lt;" part because his ManagerID is null.
    ''' </summary>
    Private Const Expected As String = "Tool Design: Chief Engineer; Tool Design: Tool Designer < Chief Engineer; " &
        "Shipping and Receiving: Shipping Clerk < Chief Engineer; Shipping and Receiving: Stocker < Shipping Clerk"

    ' A small organisation built as a caller would: a top employee with no manager, and three below.
    Private Shared Function Build() As AdventureWorks_DataDataSet
        Dim ds As New AdventureWorks_DataDataSet()
        Dim tool = ds.Department.AddDepartmentRow("Tool Design", "Research and Development", #1/2/2024#)
        Dim ship = ds.Department.AddDepartmentRow("Shipping and Receiving", "Inventory Management", #1/2/2024#)
        ' NewEmployeeRow gives a detached row that is filled field by field and joins the table
        ' only at AddEmployeeRow; SetManagerIDNull makes the chief the root of the manager chain.
        Dim chief = ds.Employee.NewEmployeeRow()
        chief.ContactID = 1
        chief.DepartmentID = tool.DepartmentID
        chief.Title = "Chief Engineer"
        chief.BaseRate = 60D
        chief.CurrentFlag = True
        chief.SetManagerIDNull()
        ds.Employee.AddEmployeeRow(chief)
        ' This overload takes the department and manager rows instead of IDs, so the clerk must
        ' exist before the Stocker row that names him as manager.
        ds.Employee.AddEmployeeRow(2, tool, chief, "Tool Designer", 25D, True)
        Dim clerk = ds.Employee.AddEmployeeRow(3, ship, chief, "Shipping Clerk", 10D, True)
        ds.Employee.AddEmployeeRow(4, ship, clerk, "Stocker", 9.5D, False)
        Return ds
    End Function

    ' Each department's employees, with the manager's title where there is one.
    Private Shared Function Describe(ds As AdventureWorks_DataDataSet) As String
        Dim lines As New List(Of String)
        For Each d As AdventureWorks_DataDataSet.DepartmentRow In ds.Department
            For Each e In d.GetEmployeeRows()
                ' IsManagerIDNull is checked first because the chief's EmployeeRowParent is
                ' Nothing, and reading its Title would throw.
                lines.Add(d.Name & ": " & e.Title & If(e.IsManagerIDNull(), "", " < " & e.EmployeeRowParent.Title))
            Next
        Next
        Return String.Join("; ", lines)
    End Function

    <Fact>
    Public Sub Departments()
        ' Both AddDepartmentRow overloads are used, and they must give consecutive IDs: if the
        ' first row gets n, the second gets n + 1.
        Dim t = New AdventureWorks_DataDataSet().Department
        Dim a = t.AddDepartmentRow("Tool Design", "Research and Development", #1/2/2024#)
        Dim b = t.NewDepartmentRow()
        b.Name = "Sales"
        b.GroupName = "Sales and Marketing"
        b.ModifiedDate = #1/3/2024#
        t.AddDepartmentRow(b)
        ' DepartmentID is a Short and adding 1 widens the sum to Integer, so it is converted back
        ' before the comparison.
        Assert.Equal(CShort(a.DepartmentID + 1), b.DepartmentID)
        Assert.Same(b, t.FindByDepartmentID(b.DepartmentID))
        Assert.Equal(2, t.Count)
        Assert.Same(a, t(0))
        Dim names As New List(Of String)
        For Each r As AdventureWorks_DataDataSet.DepartmentRow In t
            names.Add(r.Name)
        Next
        Assert.Equal({"Tool Design", "Sales"}, names)
        ' The ID is saved before removal; once the row is gone, FindByDepartmentID returns Nothing
        ' instead of throwing.
        Dim id = a.DepartmentID
        t.RemoveDepartmentRow(a)
        Assert.Equal(1, t.Count)
        Assert.Null(t.FindByDepartmentID(id))

        ' A null Name, a 51-character Name and a write to the read-only key each throw, and none
        ' of them adds a row, so Count stays at 1.
        Assert.Throws(Of NoNullAllowedException)(Sub() t.AddDepartmentRow(Nothing, "Sales and Marketing", #1/3/2024#))
        Assert.Throws(Of ArgumentException)(Sub() t.AddDepartmentRow(New String("x"c, 51), "Sales and Marketing", #1/3/2024#))
        Assert.Throws(Of ReadOnlyException)(Sub() b.DepartmentID = 7S)
        Assert.Equal(1, t.Count)
    End Sub

    <Fact>
    Public Sub Employees()
        Dim ds = Build()
        Dim chief = ds.Employee(0)
        Dim stocker = ds.Employee(3)
        Assert.Equal(4, stocker.ContactID)
        Assert.Equal(ds.Department(1).DepartmentID, stocker.DepartmentID)
        ' The row overload copied the clerk's EmployeeID into ManagerID.
        Assert.Equal(ds.Employee(2).EmployeeID, stocker.ManagerID)
        Assert.Equal("Stocker", stocker.Title)
        Assert.Equal(9.5D, stocker.BaseRate)
        Assert.False(stocker.CurrentFlag)
        Assert.True(chief.IsManagerIDNull())
        Assert.False(stocker.IsManagerIDNull())
        ' Reading a null ManagerID throws StrongTypingException, which is why callers test
        ' IsManagerIDNull first.
        Assert.Throws(Of StrongTypingException)(Sub() chief.ManagerID.ToString())
        ' Passing Nothing as the manager row leaves ManagerID null rather than failing.
        Assert.True(ds.Employee.AddEmployeeRow(5, ds.Department(0), Nothing, "Vice President", 80D, True).IsManagerIDNull())
        ds.Employee.RemoveEmployeeRow(stocker)
        ' Five rows after the Vice President is added, minus the removed Stocker, leaves 4.
        Assert.Equal(4, ds.Employee.Count)
    End Sub

    <Fact>
    Public Sub MasterDetails()
        Dim ds = Build()
        Assert.Equal(Expected, Describe(ds))
        Dim tool = ds.Department(0)
        Dim chief = ds.Employee(0)
        Dim clerk = ds.Employee(2)
        Dim stocker = ds.Employee(3)
        Assert.Same(ds.Department(1), clerk.DepartmentRow)
        ' Setting DepartmentRow rewrites the DepartmentID key. The clerk moves to Tool Design,
        ' giving it chief, designer and clerk, and Shipping keeps only the Stocker.
        clerk.DepartmentRow = tool
        Assert.Equal(tool.DepartmentID, clerk.DepartmentID)
        Assert.Equal(3, tool.GetEmployeeRows().Length)
        Assert.Equal({stocker}, ds.Department(1).GetEmployeeRows())
        Assert.Null(chief.EmployeeRowParent)
        Assert.Same(clerk, stocker.EmployeeRowParent)
        Assert.Equal({stocker}, clerk.GetEmployeeRows())
        ' Assigning EmployeeRowParent rewrites ManagerID. The Stocker leaves the clerk's children,
        ' and the chief then has three children in table order.
        stocker.EmployeeRowParent = chief
        Assert.Equal(chief.EmployeeID, stocker.ManagerID)
        Assert.Empty(clerk.GetEmployeeRows())
        Assert.Equal({ds.Employee(1), clerk, stocker}, chief.GetEmployeeRows())
    End Sub

    <Fact>
    Public Sub TypedChangeEvents()
        Dim ds = Build()
        Dim log As New List(Of String)
        AddHandler ds.Department.DepartmentRowChanging, Sub(s, e) log.Add("Changing " & e.Action.ToString() & " " & e.Row.Name)
        AddHandler ds.Department.DepartmentRowChanged, Sub(s, e) log.Add("Changed " & e.Action.ToString() & " " & e.Row.Name)
        AddHandler ds.Department.DepartmentRowDeleting, Sub(s, e) log.Add("Deleting " & e.Action.ToString() & " " & e.Row.Name)
        ' The Deleted handlers log RowState instead of a column value; the expected log shows
        ' Detached for both deleted rows.
        AddHandler ds.Department.DepartmentRowDeleted, Sub(s, e) log.Add("Deleted " & e.Action.ToString() & " " & e.Row.RowState.ToString())
        AddHandler ds.Employee.EmployeeRowChanging, Sub(s, e) log.Add("Changing " & e.Action.ToString() & " " & e.Row.Title)
        AddHandler ds.Employee.EmployeeRowChanged, Sub(s, e) log.Add("Changed " & e.Action.ToString() & " " & e.Row.Title)
        AddHandler ds.Employee.EmployeeRowDeleting, Sub(s, e) log.Add("Deleting " & e.Action.ToString() & " " & e.Row.Title)
        AddHandler ds.Employee.EmployeeRowDeleted, Sub(s, e) log.Add("Deleted " & e.Action.ToString() & " " & e.Row.RowState.ToString())
        ' None of these rows was ever committed with AcceptChanges, so Delete removes them
        ' outright, and Deleted reports them as Detached.
        Dim sales = ds.Department.AddDepartmentRow("Sales", "Sales and Marketing", #1/3/2024#)
        sales.Delete()
        ds.Employee(3).Title = "Senior Stocker"
        ds.Employee(3).Delete()
        ' Each action raises its Changing event before its Changed event, and editing Title gives
        ' a Change pair naming the new title.
        Assert.Equal({"Changing Add Sales", "Changed Add Sales", "Deleting Delete Sales", "Deleted Delete Detached",
                      "Changing Change Senior Stocker", "Changed Change Senior Stocker",
                      "Deleting Delete Senior Stocker", "Deleted Delete Detached"}, log)
    End Sub

    <Fact>
    Public Sub Copies()
        Dim ds = Build()
        ' Clone returns the typed class with tables and relations but no rows. Its typed
        ' properties, such as NameColumn, map to the clone's own column objects.
        Dim cln = Assert.IsType(Of AdventureWorks_DataDataSet)(ds.Clone())
        Assert.Equal(0, cln.Department.Count + cln.Employee.Count)
        Assert.NotNull(cln.Relations("FK_Employee_Department_DepartmentID"))
        Assert.NotNull(cln.Relations("FK_Employee_Employee_ManagerID"))
        Dim sales = cln.Department.AddDepartmentRow("Sales", "Sales and Marketing", #1/3/2024#)
        Assert.Same(cln.Department.Columns("Name"), cln.Department.NameColumn)
        Assert.Equal("Sales", sales.Name)
        ' Copy carries the rows too, so describing it yields Expected.
        Assert.Equal(Expected, Describe(Assert.IsType(Of AdventureWorks_DataDataSet)(ds.Copy())))
        ' Cloning a single table also keeps its typed class and typed column properties.
        Dim table = Assert.IsType(Of AdventureWorks_DataDataSet.EmployeeDataTable)(ds.Employee.Clone())
        Assert.Same(table.Columns("Title"), table.TitleColumn)
        Assert.IsType(Of AdventureWorks_DataDataSet.DepartmentDataTable)(ds.Department.Clone())
    End Sub

    <Fact>
    Public Sub XmlFiles()
        Dim file = Path.GetTempFileName()
        Try
            ' WriteSchema embeds the schema in the file. The read-back must rebuild the relations
            ' and keep the chief's null ManagerID.
            Build().WriteXml(file, XmlWriteMode.WriteSchema)
            Dim back As New AdventureWorks_DataDataSet()
            back.ReadXml(file)
            Assert.Equal(Expected, Describe(back))
            Assert.True(back.Employee(0).IsManagerIDNull())
        Finally
            ' The temporary file is deleted even when an assertion fails.
            IO.File.Delete(file)
        End Try
    End Sub

    <Theory, InlineData(SchemaSerializationMode.IncludeSchema), InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub XmlSerializerRoundTrip(mode As SchemaSerializationMode)
        Dim ds = Build()
        ' Both schema modes must come back from XmlSerializer as the typed class with the same
        ' rows and relations.
        ds.SchemaSerializationMode = mode
        Dim serializer As New XmlSerializer(GetType(AdventureWorks_DataDataSet))
        Dim text As New StringWriter()
        serializer.Serialize(text, ds)
        Dim back = Assert.IsType(Of AdventureWorks_DataDataSet)(serializer.Deserialize(New StringReader(text.ToString())))
        Assert.Equal(Expected, Describe(back))
    End Sub

    <Theory, InlineData(SchemaSerializationMode.IncludeSchema), InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub BinaryFormatterRoundTrip(mode As SchemaSerializationMode)
        Dim ds = Build()
        ds.SchemaSerializationMode = mode
        Dim formatter As New BinaryFormatter()
        Dim stream As New MemoryStream()
        formatter.Serialize(stream, ds)
        ' Serialize leaves the stream at its end, so it is rewound before Deserialize reads it.
        stream.Position = 0
        Dim back = Assert.IsType(Of AdventureWorks_DataDataSet)(formatter.Deserialize(stream))
        Assert.Equal(Expected, Describe(back))
    End Sub
End Class
