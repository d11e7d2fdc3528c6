''' <summary>
''' Does the report engine's part for Report1, which Telerik Reporting's engine does elsewhere: resolves the
''' report's data sources and prints it as plain text, walking its sections, groups and table.
''' The first argument, when given, is the value of the report's parameter.
''' </summary>
Module Program

    Private report As Report
    Private ReadOnly parameterValues As New Dictionary(Of String, String)

    Sub Main(args As String())
        report = New DSsource.Report1()
        For Each parameter In report.ReportParameters
            parameterValues(parameter.Name) = Evaluate(CStr(parameter.Value), Nothing)
        Next
        If args.Length > 0 Then parameterValues(report.ReportParameters(0).Name) = args(0)

        PrintSection(report.Items.OfType(Of PageHeaderSection)().Single(), Nothing)
        PrintSection(report.Items.OfType(Of ReportHeaderSection)().Single(), Nothing)
        PrintGroups(0, Resolve(report.DataSource))
        PrintSection(report.Items.OfType(Of ReportFooterSection)().Single(), Nothing)
        PrintSection(report.Items.OfType(Of PageFooterSection)().Single(), Nothing)
    End Sub

    ''' <summary>Each group, outermost first, splits the rows by its groupings in order of first appearance.</summary>
    Private Sub PrintGroups(level As Integer, rows As IEnumerable(Of DataRow))
        If level = report.Groups.Count Then
            Dim detail = report.Items.OfType(Of DetailSection)().Single()
            For Each row In rows
                PrintSection(detail, row)
            Next
            Return
        End If
        Dim group = report.Groups(level)
        For Each part In rows.GroupBy(Function(row) String.Join(vbTab, group.Groupings.Select(Function(grouping) Evaluate(grouping.Expression, row))))
            PrintSection(group.GroupHeader, part.First())
            PrintGroups(level + 1, part)
            PrintSection(group.GroupFooter, part.First())
        Next
    End Sub

    ''' <summary>Prints a visible section's text items on one line, and each of its tables below them.</summary>
    Private Sub PrintSection(section As SectionBase, row As DataRow)
        If Not section.Style.Visible Then Return
        Dim texts As New List(Of String)
        For Each item In section.Items
            If TypeOf item Is Table Then
                PrintLine(texts)
                PrintTable(CType(item, Table))
            Else
                texts.Add(Evaluate(CType(item, TextItemBase).Value, row))
            End If
        Next
        PrintLine(texts)
    End Sub

    Private Sub PrintTable(table As Table)
        PrintLine(table.ColumnGroups.Select(Function(column) Evaluate(CType(column.ReportItem, TextItemBase).Value, Nothing)).ToList())
        For Each row In Resolve(table.DataSource)
            For rowIndex = 0 To table.Body.Rows.Count - 1
                Dim cells As New List(Of String)
                For columnIndex = 0 To table.Body.Columns.Count - 1
                    cells.Add(Evaluate(CType(table.Body(rowIndex, columnIndex), TextItemBase).Value, row))
                Next
                PrintLine(cells)
            Next
        Next
    End Sub

    Private Sub PrintLine(texts As List(Of String))
        If texts.Count > 0 Then Console.WriteLine(String.Join(vbTab, texts))
        texts.Clear()
    End Sub

    ''' <summary>Creates the data source's type and calls its DataMember, passing each parameter by name.</summary>
    Private Function Resolve(dataSource As Object) As IEnumerable(Of DataRow)
        Dim source = CType(dataSource, ObjectDataSource)
        Dim sourceType = CType(source.DataSource, Type)
        Dim method = sourceType.GetMethod(source.DataMember)
        Dim arguments = method.GetParameters().Select(Function(parameter) Convert.ChangeType(
            Evaluate(CStr(source.Parameters.Single(Function(given) given.Name = parameter.Name).Value), Nothing), parameter.ParameterType)).ToArray()
        Return CType(method.Invoke(Activator.CreateInstance(sourceType), arguments), DataTable).Rows.Cast(Of DataRow)()
    End Function

    ''' <summary>A value as it stands, or an expression: =NOW(), =PageNumber, = Fields.X, = Parameters.X.Value or a literal.</summary>
    Private Function Evaluate(value As String, row As DataRow) As String
        If value Is Nothing OrElse Not value.StartsWith("=") Then Return value
        Dim expression = value.Substring(1).Trim()
        If expression = "NOW()" Then Return Date.Now.ToString()
        If expression = "PageNumber" Then Return "1"
        If expression.StartsWith("Fields.") Then Return Convert.ToString(row(expression.Substring("Fields.".Length)))
        If expression.StartsWith("Parameters.") Then Return parameterValues(expression.Split("."c)(1))
        Return expression
    End Function
End Module
