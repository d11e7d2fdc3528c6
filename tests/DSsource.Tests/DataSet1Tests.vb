''' <summary>
''' Checks the typed Department table of DataSet1 in memory, with no database. The first test adds
''' rows and checks their key values, lookup by key, and the order of the row events. The second
''' test checks which rows the table refuses, and that a failed add leaves the table unchanged. The
''' third test sends a filled DataSet1 through XmlSerializer, once with its schema and once without,
''' and checks that the typed row comes back whole.
''' </summary>
Public Class DataSet1Tests

    <Fact>
    Public Sub AddDepartmentRow_IsFoundByIDAndRaisesChangingThenChanged()
        Dim table = New DataSet1().Department
        Dim events As New List(Of String)
        AddHandler table.DepartmentRowChanging, Sub(sender, e) events.Add($"Changing {e.Action} {e.Row.Name}")
        AddHandler table.DepartmentRowChanged, Sub(sender, e) events.Add($"Changed {e.Action} {e.Row.Name}")

        Dim sales = table.AddDepartmentRow("Sales", "Sales and Marketing", New Date(2026, 1, 2))
        Dim marketing = table.AddDepartmentRow("Marketing", "Sales and Marketing", New Date(2026, 1, 3))

        ' The table numbers new rows itself, counting down from -1 by -1, so Sales gets -1 and
        ' Marketing gets -2.
        Assert.Equal({-1S, -2S}, {sales.DepartmentID, marketing.DepartmentID})
        Assert.Same(marketing, table.FindByDepartmentID(-2))
        ' No row was ever given 7, so the lookup gives Nothing rather than throwing.
        Assert.Null(table.FindByDepartmentID(7))
        ' Each add raises Changing and then Changed before the next add begins, and both events
        ' report the Add action.
        Assert.Equal({"Changing Add Sales", "Changed Add Sales", "Changing Add Marketing", "Changed Add Marketing"}, events)
    End Sub

    <Fact>
    Public Sub DepartmentTable_RefusesMissingOrLongNamesDuplicateIDsAndChangedIDs()
        Dim table = New DataSet1().Department
        Dim sales = table.AddDepartmentRow("Sales", "Sales and Marketing", Date.Today)

        Assert.Throws(Of NoNullAllowedException)(Sub() table.AddDepartmentRow(Nothing, "Sales and Marketing", Date.Today))
        Assert.Throws(Of NoNullAllowedException)(Sub() table.AddDepartmentRow("Sales", Nothing, Date.Today))
        ' A 51-character value is refused in both text columns, so their maximum length is at most
        ' 50.
        Assert.Throws(Of ArgumentException)(Sub() table.AddDepartmentRow(New String("x"c, 51), "Sales and Marketing", Date.Today))
        Assert.Throws(Of ArgumentException)(Sub() table.AddDepartmentRow("Sales", New String("x"c, 51), Date.Today))
        Dim twin = table.NewDepartmentRow()
        ' The twin copies the key of the Sales row that is already in the table, so adding it
        ' breaks the key's uniqueness.
        twin.ItemArray = New Object() {sales.DepartmentID, "Twin", "Sales and Marketing", Date.Today}
        Assert.Throws(Of ConstraintException)(Sub() table.AddDepartmentRow(twin))
        ' Once a row has been added, its key can no longer be set.
        Assert.Throws(Of ReadOnlyException)(Sub() sales.DepartmentID = 7)
        ' Each refused add above left nothing behind, so only Sales remains.
        Assert.Equal(1, table.Count)
    End Sub

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub XmlSerializer_BringsBackTheTypedRows(mode As SchemaSerializationMode)
        ' The mode decides whether the schema is written into the XML; the test runs once for each
        ' mode, and both must give back the same rows.
        Dim data As New DataSet1() With {.SchemaSerializationMode = mode}
        data.Department.AddDepartmentRow("Sales", "Sales and Marketing", New Date(2026, 1, 2, 3, 4, 5))
        Dim serializer As New XmlSerializer(GetType(DataSet1))
        Dim xml As New StringWriter()
        serializer.Serialize(xml, data)

        Dim copy = CType(serializer.Deserialize(New StringReader(xml.ToString())), DataSet1)

        ' The key -1 that the table assigned survives the round trip, so the row can be found by
        ' it.
        Dim row = copy.Department.FindByDepartmentID(-1)
        ' The time of day, down to the second, must survive serialization along with the date.
        Assert.Equal(("Sales", "Sales and Marketing", New Date(2026, 1, 2, 3, 4, 5)), (row.Name, row.GroupName, row.ModifiedDate))
        Assert.Equal(1, copy.Department.Count)
    End Sub
End Class
