Public Class AddComputer

    ''' <summary>
    ''' Only an exactly empty computer number is rejected; the price must be a number.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        If TextBox1.Text = "" Then
            MsgBox("Error, you should enter a number for the computer", MsgBoxStyle.Critical, "Error")
            TextBox1.Focus()
            Exit Sub
        End If

        Try
            SalesTableAdapter1.Insert(TextBox4.Text, TextBox1.Text, CDec(TextBox2.Text), DateTimePicker1.Value.Date)
        Catch ex As Exception
            ' On failure, such as a price that is not a number or a computer number already sold,
            ' the dialog stays open with the typed values.
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Error")
            Exit Sub
        End Try
        TextBox1.Text = ""
        TextBox2.Text = ""
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        TextBox1.Text = ""
        TextBox2.Text = ""
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
