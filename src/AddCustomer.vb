''' <summary>
''' Collects a customer number, name and a third field, inserts them as one row through the table
''' adapter, and closes with OK only after the insert succeeds.
''' </summary>
Public Class AddCustomer

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        '''''' Stopo 3alshan myfoshoosh al number lazem yft7 w kaza
        If TextBox1.Text = "" Then
            MsgBox("Error, you should enter a number for the customer", MsgBoxStyle.Critical, "Error")
            TextBox1.Focus()
            Exit Sub
        ElseIf TextBox2.Text = "" Then
            MsgBox("Error, you should enter a name for the customer", MsgBoxStyle.Critical, "Error")
            TextBox2.Focus()
            Exit Sub
        End If

        ''' 3alshan lw Id kda mawgod Yzhr error
        Try
            ' Only the first two boxes are checked above, so the third may be empty; a failed
            ' insert keeps the dialog open with its entries intact.
            CustomersTableAdapter1.Insert(TextBox1.Text, TextBox2.Text, TextBox3.Text)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Error")
            Exit Sub
        End Try
        TextBox1.Text = ""
        TextBox2.Text = ""
        TextBox3.Text = ""
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        TextBox1.Text = ""
        TextBox2.Text = ""
        TextBox3.Text = ""
        ' A caller using ShowDialog sees Cancel here, so it can tell this apart from a saved row.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
