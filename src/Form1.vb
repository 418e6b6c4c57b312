' Shows customers in grids, lists the sales of the selected customer, and lets the user add,
' delete, rename or re-phone customers and add computers through table adapter queries. After most
' changes the handlers clear the Sales table and refill Customers and the
' customer-and-computer-count table, so the grids match the database again. Two grids take part:
' CustomersDataGridView1 drives the sales list and adding computers, while CustomersDataGridView
' picks the customer for delete, rename and phone edits. Button6 writes customers, then all sales,
' as comma-joined lines to a chosen file.
Imports WindowsApplication8.ComputersDataSet

Public Class Form1

    Private Sub CustomersBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Validate and EndEdit push the cell being edited into the data set, so UpdateAll also
        ' saves that last edit.
        Me.Validate()
        Me.CustomersBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.ComputersDataSet)

    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Sales is not loaded here; it is filled when the selection in CustomersDataGridView1
        ' changes.
        Me.CustomersAndComputerCountTableAdapter.Fill(Me.ComputersDataSet.CustomersAndComputerCount)
        Me.CustomersTableAdapter.Fill(Me.ComputersDataSet.Customers)

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' ShowDialog blocks until AddCustomer closes, so the refills below see whatever that form
        ' saved.
        AddCustomer.ShowDialog()
        ' Sales is cleared, then refilled only for the row still selected after the reload, so it
        ' never keeps rows from before the dialog.
        ComputersDataSet.Sales.Rows.Clear()
        Me.CustomersTableAdapter.Fill(Me.ComputersDataSet.Customers)
        If CustomersDataGridView1.SelectedRows.Count > 0 Then
            Dim customerID As String
            ' Cell 0 holds the customer ID; its value is converted to String implicitly.
            customerID = CustomersDataGridView1.SelectedRows(0).Cells(0).Value
            Me.SalesTableAdapter.Fill(Me.ComputersDataSet.Sales, customerID)
        End If
        Me.CustomersAndComputerCountTableAdapter.Fill(Me.ComputersDataSet.CustomersAndComputerCount)

    End Sub


    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' With no row selected, SelectedRows(0) would throw, so the handler stops early.
        If CustomersDataGridView.SelectedRows.Count = 0 Then Exit Sub
        Try
            Dim customerID As String
            customerID = CustomersDataGridView.SelectedRows(0).Cells(0).Value
            Me.CustomersTableAdapter.Delete(customerID)
        Catch ex As Exception
            ' If the delete fails, the error text is shown and the refresh below is skipped, so
            ' the grids keep their old data.
            MsgBox(ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Error")
            Exit Sub
        End Try
        ComputersDataSet.Sales.Rows.Clear()
        Me.CustomersTableAdapter.Fill(Me.ComputersDataSet.Customers)
        Me.CustomersAndComputerCountTableAdapter.Fill(Me.ComputersDataSet.CustomersAndComputerCount)

    End Sub

    Private Sub CustomersDataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles CustomersDataGridView1.CellContentClick

    End Sub

    ''' <summary>
    ''' An empty selection empties the sales list; otherwise Sales is filled for the ID in cell 0 of
    ''' the first selected row.
    ''' </summary>
    Private Sub CustomersDataGridView1_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CustomersDataGridView1.SelectionChanged
        If CustomersDataGridView1.SelectedRows.Count = 0 Then
            ComputersDataSet.Sales.Rows.Clear()
        Else
            Dim customerID As String
            customerID = CustomersDataGridView1.SelectedRows(0).Cells(0).Value
            Me.SalesTableAdapter.Fill(Me.ComputersDataSet.Sales, customerID)
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If CustomersDataGridView1.SelectedRows.Count = 0 Then Exit Sub
        ' The selected customer's ID (cell 0) and cell 1 are copied into the AddComputer form
        ' before it opens.
        AddComputer.TextBox4.Text = CustomersDataGridView1.SelectedRows(0).Cells(0).Value
        AddComputer.TextBox3.Text = CustomersDataGridView1.SelectedRows(0).Cells(1).Value
        AddComputer.ShowDialog()

        Dim customerID As String
        customerID = CustomersDataGridView1.SelectedRows(0).Cells(0).Value
        ' Sales and the counts are reloaded after the dialog so a newly added computer appears in
        ' both.
        Me.SalesTableAdapter.Fill(Me.ComputersDataSet.Sales, customerID)

        Me.CustomersAndComputerCountTableAdapter.Fill(Me.ComputersDataSet.CustomersAndComputerCount)
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If CustomersDataGridView.SelectedRows.Count = 0 Then Exit Sub
        Dim newName As String
        Try
            Dim customerID As String
            customerID = CustomersDataGridView.SelectedRows(0).Cells(0).Value
            newName = InputBox("Enter the new name")
            ' InputBox returns an empty string on Cancel as well as on blank input, so either one
            ' leaves the name unchanged.
            If newName = "" Then Exit Sub
            Me.CustomersTableAdapter.Update(newName, customerID)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Error")
            Exit Sub
        End Try
        ComputersDataSet.Sales.Rows.Clear()
        Me.CustomersTableAdapter.Fill(Me.ComputersDataSet.Customers)
        Me.CustomersAndComputerCountTableAdapter.Fill(Me.ComputersDataSet.CustomersAndComputerCount)

    End Sub


    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        If CustomersDataGridView.SelectedRows.Count = 0 Then Exit Sub
        Dim newPhone As String
        Try
            Dim customerID As String
            customerID = CustomersDataGridView.SelectedRows(0).Cells(0).Value
            newPhone = InputBox("Enter the new phone")
            ' Same rule as the rename: an empty or cancelled entry leaves the phone as it was.
            If newPhone = "" Then Exit Sub
            Me.CustomersTableAdapter.UpdateCustomerPhone(newPhone, customerID)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Error")
            Exit Sub
        End Try
        ComputersDataSet.Sales.Rows.Clear()
        Me.CustomersTableAdapter.Fill(Me.ComputersDataSet.Customers)
        Me.CustomersAndComputerCountTableAdapter.Fill(Me.ComputersDataSet.CustomersAndComputerCount)


    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' Cancelling the file dialog writes nothing.
        If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then Exit Sub
        AllSalesTableAdapter1.Fill(ComputersDataSet.GetAllSales)
        Dim SalesFile = ""
        ' Each sales row becomes one line of four comma-joined values ending in CRLF; values are
        ' not quoted. For example, a row with values 7, 3, 2, 5 becomes "7,3,2,5".
        For I = 0 To ComputersDataSet.GetAllSales.Count - 1
            SalesFile = SalesFile & ComputersDataSet.GetAllSales.Rows(I).Item(0) & "," & _
            ComputersDataSet.GetAllSales.Rows(I).Item(1) & "," & ComputersDataSet.GetAllSales.Rows(I).Item(2) & _
            "," & ComputersDataSet.GetAllSales.Rows(I).Item(3) & vbCrLf
        Next
        Dim CustomersFile = ""
        ' Customers is read from the in-memory table as last filled, three columns per line.
        For I = 0 To ComputersDataSet.Customers.Count - 1
            CustomersFile = CustomersFile & ComputersDataSet.Customers.Rows(I).Item(0) & "," & _
            ComputersDataSet.Customers.Rows(I).Item(1) & "," & ComputersDataSet.Customers.Rows(I).Item(2) & vbCrLf
        Next
        ' Customer lines come first and sales lines follow. WriteAllText replaces any existing
        ' file of that name.
        System.IO.File.WriteAllText(SaveFileDialog1.FileName, CustomersFile & SalesFile)

    End Sub
End Class
