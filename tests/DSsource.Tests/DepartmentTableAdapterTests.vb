''' <summary>Reads the database's Department table, which each test empties and fills with its own rows.</summary>
Public Class DepartmentTableAdapterTests

    ''' <summary>
    ''' This connection is used only when DSSOURCE_CONNECTION is not set.
    ''' </summary>
    Private Const DefaultConnection As String = "Host=localhost;Database=dssource;Username=dssource;Password=dssource"

    ''' <summary>
    ''' xUnit creates a new instance for each test, so every test starts from the same three rows.
    ''' </summary>
    Public Sub New()
        Using connection As New NpgsqlConnection(If(Environment.GetEnvironmentVariable("DSSOURCE_CONNECTION"), DefaultConnection))
            connection.Open()
            ' RESTART IDENTITY makes the inserts below take keys 1, 2 and 3 in insertion order:
            ' Engineering, Sales, then Marketing.
            Using command As New NpgsqlCommand("TRUNCATE Department RESTART IDENTITY", connection)
                command.ExecuteNonQuery()
            End Using
            ' The third item of each tuple is the day in January that is written as that row's
            ' modified date.
            For Each department In {("Engineering", "Research and Development", 1), ("Sales", "Sales and Marketing", 2), ("Marketing", "Sales and Marketing", 3)}
                Using command As New NpgsqlCommand("INSERT INTO Department (Name, GroupName, ModifiedDate) VALUES (@name, @groupName, @modified)", connection)
                    command.Parameters.AddWithValue("name", department.Item1)
                    command.Parameters.AddWithValue("groupName", department.Item2)
                    command.Parameters.AddWithValue("modified", New Date(2026, 1, department.Item3, 3, 4, 5))
                    command.ExecuteNonQuery()
                End Using
            Next
        End Using
    End Sub

    <Fact>
    Public Sub GetData_ReturnsEveryDepartment()
        Dim table = New DataSet1TableAdapters.DepartmentTableAdapter().GetData()

        ' The keys are sorted before comparing, because the test does not rely on the order in
        ' which GetData returns rows.
        Assert.Equal({1S, 2S, 3S}, table.Select(Function(row) row.DepartmentID).OrderBy(Function(id) id))
        Dim sales = table.FindByDepartmentID(2)
        Assert.Equal(("Sales", "Sales and Marketing", New Date(2026, 1, 2, 3, 4, 5)), (sales.Name, sales.GroupName, sales.ModifiedDate))
    End Sub

    <Fact>
    Public Sub GetDataByID_ReturnsOnlyThatDepartmentOrNone()
        Dim adapter As New DataSet1TableAdapters.DepartmentTableAdapter()

        Assert.Equal("Engineering", adapter.GetDataByID(1).Single().Name)
        Assert.Equal("Marketing", adapter.GetDataByID(3).Single().Name)
        ' An unknown key gives an empty table rather than an exception.
        Assert.Empty(adapter.GetDataByID(99))
    End Sub

    <Fact>
    Public Sub Connection_ComesFromDSSOURCE_CONNECTIONWhenSet()
        Dim saved = Environment.GetEnvironmentVariable("DSSOURCE_CONNECTION")
        ' The connection now points at a database that does not exist. The adapter must read this
        ' variable when it connects, or the call below would reach the real database and succeed.
        Environment.SetEnvironmentVariable("DSSOURCE_CONNECTION", DefaultConnection.Replace("Database=dssource", "Database=dssource_missing"))
        Try
            Dim failure = Assert.Throws(Of PostgresException)(Function() New DataSet1TableAdapters.DepartmentTableAdapter().GetData())
            Assert.Equal(PostgresErrorCodes.InvalidCatalogName, failure.SqlState)
        Finally
            ' The variable belongs to the whole process, so it is restored even when an assertion
            ' fails; the other tests connect through it.
            Environment.SetEnvironmentVariable("DSSOURCE_CONNECTION", saved)
        End Try
    End Sub
End Class
