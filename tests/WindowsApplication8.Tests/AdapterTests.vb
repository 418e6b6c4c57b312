Imports WindowsApplication8.ComputersDataSetTableAdapters

''' <summary>The table adapters and the SQL Server Compact stand-in under them.</summary>
Public Class AdapterTests

    ''' <summary>
    ''' Each test starts from a new folder holding a new database with the two seed customers and
    ''' C1's single sale, because FreshDatabase points DataDirectory at that folder.
    ''' </summary>
    Public Sub New()
        FreshDatabase(JobTests.Seed)
    End Sub

    ''' <summary>The dataset and the manager, joined as Form1's designer joins them, filled.</summary>
    Private Shared Function Loaded(ByRef manager As TableAdapterManager) As ComputersDataSet
        Dim data As New ComputersDataSet()
        ' InsertUpdateDelete sends all inserts first, then updates, then deletes, so a new parent
        ' row is written before its new child row.
        manager = New TableAdapterManager() With {.CustomersTableAdapter = New CustomersTableAdapter(), .SalesTableAdapter = New SalesTableAdapter(), .AllSalesTableAdapter = New AllSalesTableAdapter(), .UpdateOrder = TableAdapterManager.UpdateOrderOption.InsertUpdateDelete}
        manager.CustomersTableAdapter.Fill(data.Customers)
        manager.SalesTableAdapter.Fill(data.Sales, "C1")
        Return data
    End Function

    <Fact>
    Public Sub UpdateAllSavesParentsBeforeChildrenAndDeletesChildrenFirst()
        Dim manager As TableAdapterManager = Nothing
        Dim data As ComputersDataSet = Loaded(manager)
        data.Customers.AddCustomersRow("C3", "Omar Said", "0300")
        data.Sales.AddSalesRow(data.Customers.FindByCustomerID("C3"), "PC-9", 800D, New Date(2026, 12, 3))
        data.Customers.FindByCustomerID("C2").CustomerPhone = "0222"
        data.Customers.FindByCustomerID("C1").Delete()

        ' The count of 5 is two inserts (C3 and its sale), one update (C2's phone) and two deletes
        ' (C1 and its loaded sale PC-1, which the last assert shows is gone).
        Assert.Equal(5, manager.UpdateAll(data))
        Assert.Equal({"C2|Sara Hassan|0222", "C3|Omar Said|0300"}, Rows("SELECT * FROM Customers ORDER BY CustomerID"))
        Assert.Equal({"C3|PC-9"}, Rows("SELECT CustomerID, ComputerNo FROM Sales"))
    End Sub

    <Fact>
    Public Sub UpdateAllSavesNothingWhenARowFails()
        Dim manager As TableAdapterManager = Nothing
        Dim data As ComputersDataSet = Loaded(manager)
        ' Clearing only drops the rows from the dataset, so no delete is sent and PC-1 stays in
        ' the file.
        data.Sales.Clear()
        data.Customers.AddCustomersRow("C3", "Omar Said", "0300")
        ' PC-1 is already sold, so this insert fails in the database; the asserts then show that
        ' the C3 insert sent before it was not kept either.
        data.Sales.AddSalesRow(data.Customers.FindByCustomerID("C3"), "PC-1", 800D, New Date(2026, 12, 3))

        Assert.ThrowsAny(Of Exception)(Function() manager.UpdateAll(data))
        Assert.Equal({"C1", "C2"}, Rows("SELECT CustomerID FROM Customers ORDER BY CustomerID"))
        Assert.Equal({"C1|PC-1"}, Rows("SELECT CustomerID, ComputerNo FROM Sales"))
    End Sub

    <Fact>
    Public Sub AMissingDatabaseIsAnErrorAndIsNotCreated()
        Dim folder As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(folder)
        ' DataDirectory now names a folder with no Computers.sdf, so the adapter's fill must fail
        ' rather than make the file.
        AppDomain.CurrentDomain.SetData("DataDirectory", folder)
        Assert.ThrowsAny(Of Exception)(Function() New CustomersTableAdapter().Fill(New ComputersDataSet().Customers))
        Assert.False(IO.File.Exists(IO.Path.Combine(folder, "Computers.sdf")))
    End Sub
End Class
