Imports System.Reflection
Imports System.Threading
Imports Mono.Data.Sqlite

' The forms share one DataDirectory, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the program's forms as a user does, against a fresh Computers.sdf, and answers their
''' modal dialogs and message boxes.
''' </summary>
Friend Module Ui

    ''' <summary>
    ''' Makes Computers.sdf from src/Computers.sql in a new folder, set as the DataDirectory, and
    ''' runs the seed SQL on it.
    ''' </summary>
    Sub FreshDatabase(seed As String)
        Dim folder As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(folder)
        AppDomain.CurrentDomain.SetData("DataDirectory", folder)
        Using connection As SqliteConnection = Open(), command As New SqliteCommand(IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Computers.sql")) & seed, connection)
            command.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>The rows that the query reads from the test database, each as "value|value|...".</summary>
    Function Rows(sql As String) As List(Of String)
        Dim result As New List(Of String)
        Using connection As SqliteConnection = Open(), command As New SqliteCommand(sql, connection), reader As SqliteDataReader = command.ExecuteReader()
            While reader.Read()
                result.Add(String.Join("|", Enumerable.Range(0, reader.FieldCount).Select(Function(i) reader(i).ToString())))
            End While
        End Using
        Return result
    End Function

    Private Function Open() As SqliteConnection
        Dim connection As New SqliteConnection("Data Source=" & IO.Path.Combine(CStr(AppDomain.CurrentDomain.GetData("DataDirectory")), "Computers.sdf"))
        connection.Open()
        Return connection
    End Function

    ''' <summary>
    ''' Opens the main window on a UI thread of its own, runs the steps on it and closes it; a
    ''' failure on that thread, or in an answer, fails the test.
    ''' </summary>
    Sub WithMainForm(steps As Action(Of Form1))
        Dim failure As Exception = Nothing
        AnswerFailure = Nothing
        Dim thread As New Thread(
            Sub()
                Try
                    Using main As New Form1()
                        main.Show()
                        Application.DoEvents()
                        steps(main)
                    End Using
                Catch ex As Exception
                    failure = ex
                End Try
            End Sub)
        thread.SetApartmentState(ApartmentState.STA)
        thread.IsBackground = True
        thread.Start()
        If Not thread.Join(TimeSpan.FromMinutes(1)) Then Throw New TimeoutException("A window was left open.")
        If failure IsNot Nothing Then Throw New Exception(failure.ToString(), failure)
        If AnswerFailure IsNot Nothing Then Throw New Exception(AnswerFailure.ToString(), AnswerFailure)
    End Sub

    ''' <summary>
    ''' Once a modal window with the caption is shown, runs the answer on it. An answer that fails
    ''' closes that window, so the test goes on and fails when the main window closes.
    ''' </summary>
    Sub Answer(caption As String, answerIt As Action(Of Form))
        Dim timer As New System.Windows.Forms.Timer() With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                Dim shown As Form = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Visible AndAlso f.Modal AndAlso f.Text = caption AndAlso Not f.InvokeRequired)
                If shown Is Nothing Then Exit Sub
                timer.Dispose()
                Try
                    answerIt(shown)
                Catch ex As Exception
                    AnswerFailure = ex
                    shown.Close()
                End Try
            End Sub
        timer.Start()
    End Sub

    Private AnswerFailure As Exception

    ''' <summary>The message box's message, read, and the box closed with OK.</summary>
    Function MessageOf(box As Form) As String
        Dim message As String = CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
        Press(box, "OK")
        Return message
    End Function

    ''' <summary>Answers the next InputBox with the text and OK.</summary>
    Sub AnswerInputBox(text As String)
        Answer("WindowsApplication8",
            Sub(box)
                box.Controls.OfType(Of TextBox)().Single().Text = text
                Press(box, "OK")
            End Sub)
    End Sub

    ''' <summary>Answers the next save dialog with the file name and Save, or with Cancel where there is none.</summary>
    Sub AnswerSaveDialog(file As String)
        Answer("Save As",
            Sub(dialog)
                ' Mono's file dialog fills its file view on a thread of its own, and closing the
                ' dialog while that thread runs can dead-lock; the answer lets it finish first.
                Dim settled As Date = Date.Now.AddSeconds(1)
                Do While Date.Now < settled
                    Application.DoEvents()
                    Thread.Sleep(20)
                Loop
                If file Is Nothing Then
                    Press(dialog, "Cancel")
                Else
                    ' The file name box is the upper of the two plain combo boxes, above the file type.
                    dialog.Controls.OfType(Of ComboBox)().Where(Function(c) c.GetType() Is GetType(ComboBox)).OrderBy(Function(c) c.Top).First().Text = file
                    Press(dialog, "Save")
                End If
            End Sub)
    End Sub

    ''' <summary>Clicks the window's own button that shows the text.</summary>
    Sub Press(owner As Form, text As String)
        owner.Controls.OfType(Of Button)().First(Function(b) b.Text = text).PerformClick()
    End Sub

    Function Find(Of T As Control)(owner As Control, name As String) As T
        Return CType(owner.Controls.Find(name, True).Single(), T)
    End Function

    Sub Click(owner As Control, name As String)
        Find(Of Button)(owner, name).PerformClick()
    End Sub

    Sub Type(owner As Control, name As String, text As String)
        Find(Of Control)(owner, name).Text = text
    End Sub

    ''' <summary>The cells of a grid's rows as "value|value|...", hidden columns left out.</summary>
    Function Shown(owner As Control, gridName As String) As List(Of String)
        Dim grid As DataGridView = Find(Of DataGridView)(owner, gridName)
        Return grid.Rows.Cast(Of DataGridViewRow)().Select(Function(row) String.Join("|", row.Cells.Cast(Of DataGridViewCell)().Where(Function(c) c.Visible).Select(Function(c) Convert.ToString(c.Value)))).ToList()
    End Function

    ''' <summary>Shows the tab and selects the grid row whose first cell holds the key, as a click does.</summary>
    Sub SelectRow(main As Form1, tabName As String, gridName As String, key As String)
        ShowTab(main, tabName)
        Dim grid As DataGridView = Find(Of DataGridView)(main, gridName)
        grid.CurrentCell = grid.Rows.Cast(Of DataGridViewRow)().Single(Function(row) CStr(row.Cells(0).Value) = key).Cells(0)
        Application.DoEvents()
    End Sub

    Sub ShowTab(main As Form1, tabName As String)
        Find(Of TabControl)(main, "TabControl1").SelectedTab = Find(Of TabPage)(main, tabName)
        Application.DoEvents()
    End Sub
End Module
