''' <summary>Each job of the program, done through its own buttons and dialogs.</summary>
Public Class JobTests

    ''' <summary>
    ''' Two customers and one sale to C1 at 1500.5; the statements end with semicolons because they
    ''' are appended to the schema script and run as one command.
    ''' </summary>
    Friend Const Seed As String =
        "INSERT INTO Customers VALUES ('C1', 'Ahmed Ali', '0100');" &
        "INSERT INTO Customers VALUES ('C2', 'Sara Hassan', '0200');" &
        "INSERT INTO Sales VALUES ('C1', 'PC-1', 1500.5, '2026-12-01 00:00:00');"

    Public Sub New()
        ' Each test runs on its own new database, so one test's rows never reach another.
        FreshDatabase(Seed)
    End Sub

    <Fact>
    Public Sub StartShowsTheCustomersFromTheDatabase()
        WithMainForm(
            Sub(main)
                ' The first grid shows ID, name and phone, while the second shows only ID and
                ' name, since Shown leaves hidden columns out.
                Assert.Equal({"C1|Ahmed Ali|0100", "C2|Sara Hassan|0200"}, Shown(main, "CustomersDataGridView"))
                Assert.Equal({"C1|Ahmed Ali", "C2|Sara Hassan"}, Shown(main, "CustomersDataGridView1"))
            End Sub)
    End Sub

    <Fact>
    Public Sub AddCustomerSavesAndShowsTheCustomer()
        WithMainForm(
            Sub(main)
                ' Queued before the click at Button1, since that click blocks while the dialog is
                ' open.
                Answer("Add New Customer",
                    Sub(dialog)
                        Type(dialog, "TextBox1", "C3")
                        Type(dialog, "TextBox2", "Omar Said")
                        Type(dialog, "TextBox3", "0300")
                        Click(dialog, "OK_Button")
                    End Sub)
                Click(main, "Button1")
                ' Both grids show the new customer right after OK, with no reload in the test.
                Assert.Contains("C3|Omar Said|0300", Shown(main, "CustomersDataGridView"))
                Assert.Contains("C3|Omar Said", Shown(main, "CustomersDataGridView1"))
            End Sub)
        ' The row is also written to the database, not only to the dataset.
        Assert.Contains("C3|Omar Said|0300", Rows("SELECT * FROM Customers"))
    End Sub

    <Fact>
    Public Sub RemoveCustomerDeletesTheCustomerWithTheirSales()
        WithMainForm(
            Sub(main)
                SelectRow(main, "TabPage2", "CustomersDataGridView1", "C1")
                ' C1 is made current in both customer grids before the remove button is clicked.
                SelectRow(main, "TabPage1", "CustomersDataGridView", "C1")
                Click(main, "Button2")
                Assert.Equal({"C2|Sara Hassan|0200"}, Shown(main, "CustomersDataGridView"))
                ' The report grid is empty because C1 was the only customer with a sale.
                Assert.Empty(Shown(main, "CustomersAndComputerCountDataGridView"))
            End Sub)
        Assert.Equal({"C2"}, Rows("SELECT CustomerID FROM Customers"))
        ' Removing C1 also removed its sale PC-1 from the database.
        Assert.Empty(Rows("SELECT * FROM Sales"))
    End Sub

    <Fact>
    Public Sub UpdateNameSavesTheTypedName()
        WithMainForm(
            Sub(main)
                SelectRow(main, "TabPage2", "CustomersDataGridView1", "C1")
                SelectRow(main, "TabPage1", "CustomersDataGridView", "C1")
                ' An empty answer must leave the name unchanged; the same button is then used with
                ' a real name.
                AnswerInputBox("")
                Click(main, "Button4")
                Assert.Contains("C1|Ahmed Ali|0100", Shown(main, "CustomersDataGridView"))
                AnswerInputBox("Ahmed Ali Mostafa")
                Click(main, "Button4")
                Assert.Contains("C1|Ahmed Ali Mostafa|0100", Shown(main, "CustomersDataGridView"))
                ' The report row shows the new name with count 1, so the report is refreshed after
                ' the update.
                Assert.Contains("C1|Ahmed Ali Mostafa|0100|1", Shown(main, "CustomersAndComputerCountDataGridView"))
            End Sub)
        Assert.Contains("C1|Ahmed Ali Mostafa|0100", Rows("SELECT * FROM Customers"))
    End Sub

    <Fact>
    Public Sub UpdatePhoneSavesTheTypedPhone()
        WithMainForm(
            Sub(main)
                SelectRow(main, "TabPage2", "CustomersDataGridView1", "C1")
                SelectRow(main, "TabPage1", "CustomersDataGridView", "C1")
                ' As for the name, an empty answer leaves the phone as it was.
                AnswerInputBox("")
                Click(main, "Button5")
                Assert.Contains("C1|Ahmed Ali|0100", Shown(main, "CustomersDataGridView"))
                AnswerInputBox("0111")
                Click(main, "Button5")
                Assert.Contains("C1|Ahmed Ali|0111", Shown(main, "CustomersDataGridView"))
            End Sub)
        Assert.Contains("C1|Ahmed Ali|0111", Rows("SELECT * FROM Customers"))
    End Sub

    <Fact>
    Public Sub ComputersTabShowsOnlyTheSelectedCustomersComputers()
        ' A sale for C2 gives each customer exactly one computer, so the grid's filtering can be
        ' seen.
        Rows("INSERT INTO Sales VALUES ('C2', 'PC-7', 900, '2026-12-02 00:00:00')")
        WithMainForm(
            Sub(main)
                SelectRow(main, "TabPage2", "CustomersDataGridView1", "C2")
                ' Only the first shown cell, the computer number, is compared.
                Assert.Equal({"PC-7"}, Shown(main, "SalesDataGridView").Select(Function(row) row.Split("|"c)(0)))
                SelectRow(main, "TabPage2", "CustomersDataGridView1", "C1")
                ' The last cell, the date, is cut off because Convert.ToString formats it by the
                ' current culture; number and price remain.
                Assert.Equal({"PC-1|1500.5"}, Shown(main, "SalesDataGridView").Select(Function(row) row.Substring(0, row.LastIndexOf("|"c))))
            End Sub)
    End Sub

    <Fact>
    Public Sub AddComputerSellsAComputerToTheSelectedCustomer()
        WithMainForm(
            Sub(main)
                SelectRow(main, "TabPage2", "CustomersDataGridView1", "C1")
                Answer("Add New Computer",
                    Sub(dialog)
                        ' The dialog opens filled with the selected customer's ID in TextBox4 and
                        ' name in TextBox3.
                        Assert.Equal("C1", Find(Of TextBox)(dialog, "TextBox4").Text)
                        Assert.Equal("Ahmed Ali", Find(Of TextBox)(dialog, "TextBox3").Text)
                        Type(dialog, "TextBox1", "PC-2")
                        Type(dialog, "TextBox2", "2300.75")
                        Find(Of DateTimePicker)(dialog, "DateTimePicker1").Value = New Date(2026, 12, 15)
                        Click(dialog, "OK_Button")
                    End Sub)
                Click(main, "Button3")
                ' C1 now shows two sales, and the report count rises from 1 to 2.
                Assert.Equal(2, Shown(main, "SalesDataGridView").Count)
                Assert.Contains("C1|Ahmed Ali|0100|2", Shown(main, "CustomersAndComputerCountDataGridView"))
            End Sub)
        ' The reader's ToString formats the stored date by the current culture, so the expected
        ' text is built the same way.
        Assert.Contains("C1|PC-2|2300.75|" & New Date(2026, 12, 15).ToString(), Rows("SELECT * FROM Sales"))
    End Sub

    <Fact>
    Public Sub ReportsListEachBuyerWithTheirComputerCount()
        ' A second C1 sale with a NULL date, which must still be counted.
        Rows("INSERT INTO Sales VALUES ('C1', 'PC-3', 700, NULL)")
        WithMainForm(
            Sub(main)
                ' Only C1 is listed because C2 has no sale, and its count is 2.
                Assert.Equal({"C1|Ahmed Ali|0100|2"}, Shown(main, "CustomersAndComputerCountDataGridView"))
            End Sub)
    End Sub

    <Fact>
    Public Sub SaveBackupWritesCustomersThenSales()
        Dim file As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        WithMainForm(
            Sub(main)
                ShowTab(main, "TabPage4")
                AnswerSaveDialog(file)
                Click(main, "Button6")
            End Sub)
        ' Customers come first as ID, name and phone, then sales as ID, number, price and date,
        ' each line ending with CRLF and the date written as CStr gives it.
        Assert.Equal("C1,Ahmed Ali,0100" & vbCrLf & "C2,Sara Hassan,0200" & vbCrLf & "C1,PC-1,1500.5," & CStr(New Date(2026, 12, 1)) & vbCrLf, IO.File.ReadAllText(file))
    End Sub
End Class
