Option Strict Off
Option Explicit On

Namespace ComputersDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class CustomersTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' InitAdapter gives this adapter the Customers mapping and also delete, insert and update
        ''' commands. Update(dataRows), Delete and Insert run those commands.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.SqlServerCe.SqlCeDataAdapter
        
        ''' <summary>
        ''' Created lazily from the ComputersConnectionString setting. All six commands, the three
        ''' on the adapter and the three in CommandCollection, are bound to this one object.
        ''' </summary>
        Private _connection As Global.System.Data.SqlServerCe.SqlCeConnection
        
        ''' <summary>
        ''' Only stored and returned here. The setter copies it onto every command so that they all
        ''' join the same transaction.
        ''' </summary>
        Private _transaction As Global.System.Data.SqlServerCe.SqlCeTransaction
        
        ''' <summary>
        ''' After InitCommandCollection this array holds three commands: 0 is the full select used
        ''' by Fill, 1 the name-only update used by Update(CustomerName, CustomerID), and 2 the
        ''' phone-only update used by UpdateCustomerPhone.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.SqlServerCe.SqlCeCommand
        
        ''' <summary>
        ''' When True, Fill empties the target table before loading; when False, loaded rows are
        ''' added to those already there.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' True by default, so repeated Fill calls replace the customer list instead of adding
            ' a second copy of it.
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlServerCe.SqlCeDataAdapter
            Get
                ' Lazy creation builds the adapter and its three change commands together on first
                ' access, so Delete and Insert can use Adapter.DeleteCommand and
                ' Adapter.InsertCommand without a null check.
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As Global.System.Data.SqlServerCe.SqlCeConnection
            Get
                ' The connection string is read only when nothing has been assigned yet.
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                ' The field is set first because reading Adapter or CommandCollection below may
                ' run their initialisers, which read Connection and so bind their new commands to
                ' this value.
                Me._connection = value
                ' If Adapter is being created on this read, InitAdapter has already bound these
                ' commands to the new connection, and these lines set the same value again.
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                ' Each command in the collection is moved to the new connection, so Fill and the
                ' two single-column updates follow the change.
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlServerCe.SqlCeCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Transaction() As Global.System.Data.SqlServerCe.SqlCeTransaction
            Get
                Return Me._transaction
            End Get
            Set
                ' Stored before the loop so that the getter and every command agree on the same
                ' transaction.
                Me._transaction = value
                Dim i As Integer = 0
                ' There is no null check because InitCommandCollection fills all three slots; each
                ' command gets the transaction.
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                ' Adapter is never Nothing because its getter creates it, so only the command
                ' checks matter; in this class all three change commands exist once InitAdapter
                ' has run.
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlServerCe.SqlCeCommand()
            Get
                ' The three commands are built together on first access, and each is bound to the
                ' current Connection at that moment.
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                ' Fill reads this value on every call.
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            ' SourceTable "Table" is the default result-set name used by Fill, and the mapping
            ' sends it into the dataset's Customers table with matching column names.
            Me._adapter = New Global.System.Data.SqlServerCe.SqlCeDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Customers"
            tableMapping.ColumnMappings.Add("CustomerID", "CustomerID")
            tableMapping.ColumnMappings.Add("CustomerName", "CustomerName")
            tableMapping.ColumnMappings.Add("CustomerPhone", "CustomerPhone")
            Me._adapter.TableMappings.Add(tableMapping)
            ' Delete matches on the key alone, so the row goes whatever its name and phone now
            ' hold.
            Me._adapter.DeleteCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [Customers] WHERE (([CustomerID] = @p1))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            ' Binding to the Original version means a row deleted in a DataTable still supplies
            ' the CustomerID it was loaded with, which is the key the database knows.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p1", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "CustomerID", Global.System.Data.DataRowVersion.Original, Nothing))
            Me._adapter.InsertCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            ' The three placeholders are filled by position: Insert sets Parameters(0) to (2) in
            ' this order, so the SQL order and the parameter order must stay aligned.
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [Customers] ([CustomerID], [CustomerName], [CustomerPhone]) VALUES (@"& _ 
                "p1, @p2, @p3)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p1", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "CustomerID", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p2", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "CustomerName", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p3", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "CustomerPhone", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            ' The key itself can change: @p1 writes the new CustomerID while @p4 finds the row by
            ' its old one; e.g. a row loaded as "C1" and edited to "C2" runs SET CustomerID = 'C2'
            ' … WHERE CustomerID = 'C1'.
            Me._adapter.UpdateCommand.CommandText = "UPDATE [Customers] SET [CustomerID] = @p1, [CustomerName] = @p2, [CustomerPhone] "& _ 
                "= @p3 WHERE (([CustomerID] = @p4))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p1", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "CustomerID", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p2", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "CustomerName", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p3", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "CustomerPhone", Global.System.Data.DataRowVersion.Current, Nothing))
            ' The Original row version is what makes @p4 carry the old key in the example above;
            ' using Current here would look for the new key and match nothing.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p4", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "CustomerID", Global.System.Data.DataRowVersion.Original, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlServerCe.SqlCeConnection()
            Me._connection.ConnectionString = Global.WindowsApplication8.My.MySettings.Default.ComputersConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            ' An upper bound of 2 gives three slots, indexes 0, 1 and 2.
            Me._commandCollection = New Global.System.Data.SqlServerCe.SqlCeCommand(2) {}
            Me._commandCollection(0) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT [CustomerID], [CustomerName], [CustomerPhone] FROM [Customers]"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(1).Connection = Me.Connection
            ' This statement changes only the name. Its @CustomerID value is whatever key the
            ' caller passes to Update(CustomerName, CustomerID), not a value from a row.
            Me._commandCollection(1).CommandText = "UPDATE [Customers] SET [CustomerName] = @CustomerName WHERE ([CustomerID] = @Cust"& _ 
                "omerID)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@CustomerName", Global.System.Data.SqlDbType.NVarChar, 100, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "CustomerName", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@CustomerID", Global.System.Data.SqlDbType.NVarChar, 100, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "CustomerID", Global.System.Data.DataRowVersion.Original, Nothing))
            Me._commandCollection(2) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(2).Connection = Me.Connection
            ' This statement changes only the phone, keyed the same way as the name update above.
            Me._commandCollection(2).CommandText = "UPDATE [Customers] SET [CustomerPhone] = @CustomerPhone WHERE ([CustomerID] = @Cu"& _ 
                "stomerID)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@CustomerPhone", Global.System.Data.SqlDbType.NVarChar, 100, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "CustomerPhone", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@CustomerID", Global.System.Data.SqlDbType.NVarChar, 100, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "CustomerID", Global.System.Data.DataRowVersion.Original, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As ComputersDataSet.CustomersDataTable) As Integer
            ' The full select is attached on each call, because the adapter's SelectCommand is
            ' otherwise left unset.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                ' Clearing happens before the query runs, so if Fill then fails the table is left
                ' empty rather than holding the old rows.
                dataTable.Clear
            End If
            ' Returns the number of rows added to the table.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            ' Each row is sent according to its RowState: Added rows go through InsertCommand,
            ' Modified rows through UpdateCommand and Deleted rows through DeleteCommand, while
            ' unchanged rows are skipped. The result is the total number of rows affected.
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal p1 As String) As Integer
            ' A null key is refused before any database work. A key that matches nothing is not an
            ' error; the call just returns 0.
            If (p1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("p1")
            Else
                Me.Adapter.DeleteCommand.Parameters(0).Value = CType(p1,String)
            End If
            ' Execute opens the connection only for the length of this one statement if it was
            ' closed.
            Return Me.Execute(Me.Adapter.DeleteCommand)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal p1 As String, ByVal p2 As String, ByVal p3 As String) As Integer
            ' CustomerID and CustomerName must not be null, while a missing phone is written as
            ' DBNull. An empty string is not null and is stored as given.
            If (p1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("p1")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(p1,String)
            End If
            If (p2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("p2")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(p2,String)
            End If
            If (p3 Is Nothing) Then
                ' DBNull is what stores SQL NULL; assigning Nothing to the parameter value would
                ' not do that.
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(p3,String)
            End If
            ' Returns the number of rows inserted. A database error comes out of Execute as an
            ' exception, and Execute's Finally block still puts the connection back the way it
            ' was.
            Return Me.Execute(Me.Adapter.InsertCommand)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal CustomerName As String, ByVal CustomerID As String) As Integer
            ' The command object is shared between calls, so its parameter values from the last
            ' call stay in place until they are overwritten below.
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(1)
            If (CustomerName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CustomerName")
            Else
                ' The name check comes first, so a null name throws even when the key is also
                ' null.
                command.Parameters(0).Value = CType(CustomerName,String)
            End If
            If (CustomerID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CustomerID")
            Else
                command.Parameters(1).Value = CType(CustomerID,String)
            End If
            ' Returns the number of rows changed: 1 when the key exists and 0 when it does not.
            Return Me.Execute(command)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateCustomerPhone(ByVal CustomerPhone As String, ByVal CustomerID As String) As Integer
            ' This uses slot 2 of the same shared collection, so it runs inside any transaction
            ' set through Transaction.
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(2)
            If (CustomerPhone Is Nothing) Then
                ' Unlike the name update, a null phone is allowed and clears the column to NULL.
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(CustomerPhone,String)
            End If
            If (CustomerID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CustomerID")
            Else
                command.Parameters(1).Value = CType(CustomerID,String)
            End If
            ' Returns 0 when no customer has this ID.
            Return Me.Execute(command)
        End Function
        
        '''<summary>
        '''Runs the command and returns the rows affected, opening the connection only if it is
        '''closed and closing it again only then.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function Execute(ByVal command As Global.System.Data.SqlServerCe.SqlCeCommand) As Integer
            ' The state is captured before opening so the Finally block can tell whether this
            ' method was the one that opened the connection.
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            ' ConnectionState is a flag set, so masking with Open tests only the Open bit; e.g.
            ' Open Or Executing still counts as open and the connection is not opened again.
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Try 
                ' ExecuteNonQuery returns the number of rows the statement touched, and that count
                ' is what Delete, Insert and both update methods hand back.
                Dim returnValue As Integer = command.ExecuteNonQuery
                Return returnValue
            Finally
                ' Only a connection that started Closed is closed again. A caller who opened it
                ' beforehand, for instance to span a transaction, finds it still open afterwards.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
