''' <summary>
''' Checks that a newly built Report1 lays out the sections, groups, style rules and parameter that
''' the text host in Program walks. It also checks that its data sources hold what Resolve needs: a
''' table adapter type that can be created with no arguments, a method of that type named by
''' DataMember that returns the Department table, and parameters that match the method's own
''' parameters by name and type.
''' </summary>
Public Class Report1Tests

    <Fact>
    Public Sub NewReport1_LaysOutSectionsGroupsAndParameter()
        Dim report As New Report1()

        Assert.Equal({"labelsGroupHeaderSection", "labelsGroupFooterSection", "groupNameGroupHeaderSection", "groupNameGroupFooterSection",
                      "pageHeader", "pageFooter", "reportHeader", "reportFooter", "detail"}, report.Items.Select(Function(item) item.Name))
        Assert.Equal({"titleTextBox", "Table1"}, report.Items.OfType(Of ReportHeaderSection)().Single().Items.Select(Function(item) item.Name))
        ' The detail section holds two text boxes, in this order, that read the row's DepartmentID
        ' and Name fields.
        Assert.Equal({"= Fields.DepartmentID", "= Fields.Name"}, report.Items.OfType(Of DetailSection)().Single().Items.Cast(Of TextBox)().Select(Function(box) box.Value))
        Assert.Equal({"labelsGroup", "groupNameGroup"}, report.Groups.Select(Function(group) group.Name))
        ' With no groupings, every row gets the same empty key in PrintGroups, so this group's
        ' header prints once around all rows.
        Assert.Empty(report.Groups(0).Groupings)
        ' Because this footer is hidden, PrintSection skips it.
        Assert.False(report.Groups(0).GroupFooter.Style.Visible)
        Assert.Equal("= Fields.GroupName", report.Groups(1).Groupings.Single().Expression)
        ' The second group's header is the last group header in Items, so the report's item list
        ' and its groups share the same section objects.
        Assert.Same(report.Items.OfType(Of GroupHeaderSection)().Last(), report.Groups(1).GroupHeader)
        Assert.Equal(8, report.StyleSheet.Count)

        Dim parameter = report.ReportParameters.Single()
        ' The default value is the expression "=7" rather than a number; Program's Evaluate turns
        ' it into "7" before any command-line argument replaces it.
        Assert.Equal(("SQLIDparam", ReportParameterType.Integer, "=7", True), (parameter.Name, parameter.Type, CStr(parameter.Value), parameter.Visible))
    End Sub

    <Fact>
    Public Sub DataSources_NameDepartmentTableAdapterMethodsWithTheirParameters()
        Dim report As New Report1()
        Dim table = report.Items.OfType(Of ReportHeaderSection)().Single().Items.OfType(Of Table)().Single()

        AssertCallsTableAdapter(report.DataSource, "GetData")
        AssertCallsTableAdapter(table.DataSource, "GetDataByID")
        ' The table's only data source parameter reads the report parameter, so the query that
        ' feeds the table follows SQLIDparam.
        Assert.Equal("= Parameters.SQLIDparam.Value", CStr(CType(table.DataSource, ObjectDataSource).Parameters.Single().Value))
    End Sub

    Private Shared Sub AssertCallsTableAdapter(dataSource As Object, member As String)
        Dim source = Assert.IsType(Of ObjectDataSource)(dataSource)
        Dim adapterType = Assert.IsAssignableFrom(Of Type)(source.DataSource)
        Assert.Equal(member, source.DataMember)
        ' A parameterless constructor is required, because Resolve creates the adapter with
        ' Activator.CreateInstance.
        Assert.NotNull(adapterType.GetConstructor(Type.EmptyTypes))
        Dim method = adapterType.GetMethod(source.DataMember)
        Assert.Equal(GetType(DataSet1.DepartmentDataTable), method.ReturnType)
        ' The data source parameters must match the method's parameters by name and type, in the
        ' same order.
        Assert.Equal(source.Parameters.Select(Function(parameter) (parameter.Name, parameter.Type)),
                     method.GetParameters().Select(Function(parameter) (parameter.Name, parameter.ParameterType)))
    End Sub
End Class
