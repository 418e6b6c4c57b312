''' <summary>The refusals, error paths and Cancel of the dialogs, and the backup's line format.</summary>
Public Class DialogRuleTests

    Public Sub New()
        ' Each test gets a database holding only the seed rows.
        FreshDatabase(JobTests.Seed)
    End Sub

    <Fact>
    Public Sub AddCustomerRefusesAnEmptyNumberOrNameAndCancelClearsTheFields()
        Dim messages As New List(Of String)
        Dim focused As New List(Of String)
        Dim left As String = Nothing
        ' WithMainForm runs the steps on the form's own UI thread, and each Answer is queued
        ' before the click that opens its window, because that click blocks until the modal window
        ' closes.
        WithMainForm(
            Sub(main)
                Answer("Add New Customer",
                    Sub(dialog)
                        Type(dialog, "TextBox2", "Omar Said")
                        ' A timer answer fires once, so each expected error box needs its own
                        ' Answer queued just before the OK click that raises it.
                        Answer("Error", Sub(box) messages.Add(MessageOf(box)))
                        Click(dialog, "OK_Button")
                        ' After a refusal, focus must be on the empty field: TextBox1 for the
                        ' number and TextBox2 for the name.
                        focused.Add(dialog.ActiveControl.Name)
                        Type(dialog, "TextBox1", "C3")
                        ' The number is now filled and the name emptied, so the name refusal is
                        ' the one reached on this click.
                        Type(dialog, "TextBox2", "")
                        Type(dialog, "TextBox3", "0300")
                        Answer("Error", Sub(box) messages.Add(MessageOf(box)))
                        Click(dialog, "OK_Button")
                        focused.Add(dialog.ActiveControl.Name)
                        Click(dialog, "Cancel_Button")
                        ' Read after Cancel: the joined text must be empty, so Cancel clears all
                        ' three boxes rather than only closing.
                        left = Find(Of TextBox)(dialog, "TextBox1").Text & Find(Of TextBox)(dialog, "TextBox2").Text & Find(Of TextBox)(dialog, "TextBox3").Text
                    End Sub)
                Click(main, "Button1")
            End Sub)
        Assert.Equal({"Error, you should enter a number for the customer", "Error, you should enter a name for the customer"}, messages)
        Assert.Equal({"TextBox1", "TextBox2"}, focused)
        Assert.Equal("", left)
        ' Still only the two seed rows, so neither a refused OK nor Cancel wrote a customer.
        Assert.Equal(2, Rows("SELECT * FROM Customers").Count)
    End Sub

    <Fact>
    Public Sub AddCustomerShowsTheDatabaseErrorForANumberThatExists()
        Dim message As String = Nothing
        Dim kept As String = Nothing
        WithMainForm(
            Sub(main)
                Answer("Add New Customer",
                    Sub(dialog)
                        ' C1 already exists, so the insert breaks the customer key and the dialog
                        ' must show the database's own message.
                        Type(dialog, "TextBox1", "C1")
                        Type(dialog, "TextBox2", "Omar Said")
                        Answer("Error", Sub(box) message = MessageOf(box))
                        Click(dialog, "OK_Button")
                        ' Read after the error: the typed values must stay so the user can correct
                        ' them.
                        kept = Find(Of TextBox)(dialog, "TextBox1").Text & "|" & Find(Of TextBox)(dialog, "TextBox2").Text
                        Click(dialog, "Cancel_Button")
                    End Sub)
                Click(main, "Button1")
            End Sub)
        Assert.Contains("UNIQUE constraint failed", message)
        Assert.Equal("C1|Omar Said", kept)
        ' The seed C1 row is left as it was.
        Assert.Contains("C1|Ahmed Ali|0100", Rows("SELECT * FROM Customers"))
    End Sub

    <Fact>
    Public Sub AddComputerRefusesAnEmptyNumberABadPriceAndASoldComputer()
        Dim messages As New List(Of String)
        Dim kept As String = Nothing
        Dim left As String = Nothing
        WithMainForm(
            Sub(main)
                ' C2 is made the selected customer for the sale; C2 has no sales, which is why its
                ' sales grid must still be empty once the dialog is cancelled.
                SelectRow(main, "TabPage2", "CustomersDataGridView1", "C2")
                Answer("Add New Computer",
                    Sub(dialog)
                        ' A price with no number gives the first message.
                        Type(dialog, "TextBox2", "900")
                        Answer("Error", Sub(box) messages.Add(MessageOf(box)))
                        Click(dialog, "OK_Button")
                        Type(dialog, "TextBox1", "PC-5")
                        ' A price that is not a number; the second message must contain the typed
                        ' text.
                        Type(dialog, "TextBox2", "cheap")
                        Answer("Error", Sub(box) messages.Add(MessageOf(box)))
                        Click(dialog, "OK_Button")
                        kept = Find(Of TextBox)(dialog, "TextBox1").Text & "|" & Find(Of TextBox)(dialog, "TextBox2").Text
                        ' PC-1 is already sold to C1, so this insert fails on the computer number
                        ' even though the buyer is C2.
                        Type(dialog, "TextBox1", "PC-1")
                        Type(dialog, "TextBox2", "900")
                        Answer("Error", Sub(box) messages.Add(MessageOf(box)))
                        Click(dialog, "OK_Button")
                        Click(dialog, "Cancel_Button")
                        left = Find(Of TextBox)(dialog, "TextBox1").Text & Find(Of TextBox)(dialog, "TextBox2").Text
                    End Sub)
                Click(main, "Button3")
                Assert.Empty(Shown(main, "SalesDataGridView"))
            End Sub)
        Assert.Equal("Error, you should enter a number for the computer", messages(0))
        Assert.Contains("cheap", messages(1))
        Assert.Contains("UNIQUE constraint failed", messages(2))
        ' The failed OK keeps both typed values in the boxes.
        Assert.Equal("PC-5|cheap", kept)
        Assert.Equal("", left)
        ' Only the seed sale is in the file after the three failed attempts and Cancel.
        Assert.Equal({"C1|PC-1"}, Rows("SELECT CustomerID, ComputerNo FROM Sales"))
    End Sub

    <Fact>
    Public Sub SaveBackupLeavesMissingValuesEmpty()
        ' Rows runs these two inserts through its reader, leaving C3's phone and the sale's price
        ' and date NULL.
        Rows("INSERT INTO Customers VALUES ('C3', 'Omar Said', NULL); INSERT INTO Sales VALUES ('C3', 'PC-3', NULL, NULL)")
        Dim file As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        WithMainForm(
            Sub(main)
                ShowTab(main, "TabPage4")
                AnswerSaveDialog(file)
                Click(main, "Button6")
            End Sub)
        ' Splitting on CRLF gives 6 parts: three customers (0 to 2), two sales (3 and 4) and an
        ' empty part after the final line break.
        Dim lines As String() = IO.File.ReadAllText(file).Split({vbCrLf}, StringSplitOptions.None)
        Assert.Equal(6, lines.Length)
        ' A NULL field is written as nothing after its comma, so the line keeps all its
        ' separators.
        Assert.Equal("C3,Omar Said,", lines(2))
        Assert.Equal("C3,PC-3,,", lines(4))
        Assert.Equal("", lines(5))
    End Sub

    <Fact>
    Public Sub SaveBackupCancelWritesNothing()
        Dim file As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        WithMainForm(
            Sub(main)
                ShowTab(main, "TabPage4")
                ' The first save makes the file, which is then overwritten with a marker.
                AnswerSaveDialog(file)
                Click(main, "Button6")
                IO.File.WriteAllText(file, "kept")
                ' Nothing makes the answer press Cancel, so the marker must survive the second
                ' click.
                AnswerSaveDialog(Nothing)
                Click(main, "Button6")
            End Sub)
        Assert.Equal("kept", IO.File.ReadAllText(file))
    End Sub
End Class
