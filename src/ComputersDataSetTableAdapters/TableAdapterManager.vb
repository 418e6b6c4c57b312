Option Strict Off
Option Explicit On

Namespace ComputersDataSetTableAdapters
    
    '''<summary>
    '''TableAdapterManager is used to coordinate TableAdapters in the dataset to enable Hierarchical Update scenarios
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerDesigner, Microsoft.VSD"& _ 
        "esigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapterManager")>  _
    Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Read by UpdateAll to choose whether added or modified rows are saved first. Left unset,
        ''' it holds InsertUpdateDelete, the enum's zero value, so added rows go first. Deleted rows
        ''' are saved last under either option.
        ''' </summary>
        Private _updateOrder As UpdateOrderOption
        
        ''' <summary>
        ''' Any of the three adapters may be Nothing. UpdateAll and UpdateRows skip a missing one,
        ''' and UpdateAll throws only when all three are missing.
        ''' </summary>
        Private _customersTableAdapter As CustomersTableAdapter
        
        Private _salesTableAdapter As SalesTableAdapter
        
        ''' <summary>
        ''' Saves the GetAllSales table in the same step as Sales on each pass.
        ''' </summary>
        Private _allSalesTableAdapter As AllSalesTableAdapter
        
        Private _backupDataSetBeforeUpdate As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UpdateOrder() As UpdateOrderOption
            Get
                Return Me._updateOrder
            End Get
            Set
                Me._updateOrder = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustomersTableAdapter() As CustomersTableAdapter
            Get
                Return Me._customersTableAdapter
            End Get
            Set
                Me._customersTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SalesTableAdapter() As SalesTableAdapter
            Get
                Return Me._salesTableAdapter
            End Get
            Set
                Me._salesTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AllSalesTableAdapter() As AllSalesTableAdapter
            Get
                Return Me._allSalesTableAdapter
            End Get
            Set
                Me._allSalesTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BackupDataSetBeforeUpdate() As Boolean
            Get
                Return Me._backupDataSetBeforeUpdate
            End Get
            Set
                Me._backupDataSetBeforeUpdate = value
            End Set
        End Property
        
        '''<summary>
        '''Saves the dataset's changed rows through the table adapters set here, on one connection in
        '''one transaction, and returns the number of rows saved. Parent rows are inserted and updated
        '''before child rows, and child rows are deleted before parent rows.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function UpdateAll(ByVal dataSet As ComputersDataSet) As Integer
            ' Checked before HasChanges, so a Nothing dataset raises ArgumentNullException instead
            ' of a NullReferenceException.
            If (dataSet Is Nothing) Then
                Throw New Global.System.ArgumentNullException("dataSet")
            End If
            ' With nothing to save, this returns before any connection is opened or any
            ' transaction begun.
            If (dataSet.HasChanges = false) Then
                Return 0
            End If
            ' The shared connection comes from the first adapter that is set, in the order
            ' Customers, Sales, AllSales. For example, with only Sales and AllSales set, Sales'
            ' connection is used for both.
            Dim workConnection As Global.System.Data.SqlServerCe.SqlCeConnection = Nothing
            If (Not (Me._customersTableAdapter) Is Nothing) Then
                workConnection = Me._customersTableAdapter.Connection
            ElseIf (Not (Me._salesTableAdapter) Is Nothing) Then
                workConnection = Me._salesTableAdapter.Connection
            ElseIf (Not (Me._allSalesTableAdapter) Is Nothing) Then
                workConnection = Me._allSalesTableAdapter.Connection
            Else
                Throw New Global.System.ApplicationException("TableAdapterManager contains no connection information. Set each TableAdapterMana"& _ 
                        "ger TableAdapter property to a valid TableAdapter instance.")
            End If
            ' Records whether this call opened the connection, so Finally closes only a connection
            ' opened here and leaves a caller's already open connection open.
            Dim workConnOpened As Boolean = false
            If (workConnection.State = Global.System.Data.ConnectionState.Closed) Then
                workConnection.Open
                workConnOpened = true
            End If
            ' Begun after the open above, because a transaction needs an open connection. Every
            ' present adapter is enlisted in this one transaction below.
            Dim workTransaction As Global.System.Data.SqlServerCe.SqlCeTransaction = workConnection.BeginTransaction
            ' Each adapter's own connection is saved here so that Finally can put it back after
            ' the swap below.
            Dim customersConnection As Global.System.Data.SqlServerCe.SqlCeConnection = If(Me._customersTableAdapter Is Nothing, Nothing, Me._customersTableAdapter.Connection)
            Dim salesConnection As Global.System.Data.SqlServerCe.SqlCeConnection = If(Me._salesTableAdapter Is Nothing, Nothing, Me._salesTableAdapter.Connection)
            Dim allSalesConnection As Global.System.Data.SqlServerCe.SqlCeConnection = If(Me._allSalesTableAdapter Is Nothing, Nothing, Me._allSalesTableAdapter.Connection)
            Dim result As Integer = 0
            Try 
                ' Points every present adapter at the shared connection and transaction, so all
                ' saves commit or roll back together.
                If (Not (Me._customersTableAdapter) Is Nothing) Then
                    Me._customersTableAdapter.Connection = workConnection
                    Me._customersTableAdapter.Transaction = workTransaction
                End If
                If (Not (Me._salesTableAdapter) Is Nothing) Then
                    Me._salesTableAdapter.Connection = workConnection
                    Me._salesTableAdapter.Transaction = workTransaction
                End If
                If (Not (Me._allSalesTableAdapter) Is Nothing) Then
                    Me._allSalesTableAdapter.Connection = workConnection
                    Me._allSalesTableAdapter.Transaction = workTransaction
                End If
                ' Example: with the default InsertUpdateDelete, a new Customers row and an edited
                ' Sales row are saved as the insert pass and then the update pass.
                ' UpdateInsertDelete reverses the two passes.
                If (Me.UpdateOrder = UpdateOrderOption.UpdateInsertDelete) Then
                    result = (result + Me.UpdateRows(dataSet, Global.System.Data.DataViewRowState.ModifiedCurrent))
                    result = (result + Me.UpdateRows(dataSet, Global.System.Data.DataViewRowState.Added))
                Else
                    result = (result + Me.UpdateRows(dataSet, Global.System.Data.DataViewRowState.Added))
                    result = (result + Me.UpdateRows(dataSet, Global.System.Data.DataViewRowState.ModifiedCurrent))
                End If
                ' Deletes come after both other passes whatever the option, and UpdateRows saves
                ' them child first.
                result = (result + Me.UpdateRows(dataSet, Global.System.Data.DataViewRowState.Deleted))
                ' Reached only when every pass succeeded. Result then holds the sum of the row
                ' counts returned by each adapter's Update.
                workTransaction.Commit
            Catch
                ' A failure in any pass undoes all passes and rethrows the original exception
                ' unchanged.
                workTransaction.Rollback
                Throw
            Finally
                ' Runs after either the commit or the rollback, whether or not an exception is
                ' propagating.
                If workConnOpened Then
                    workConnection.Close
                End If
                ' Restores each adapter's saved connection and clears its transaction, so later
                ' calls on a single adapter no longer use the finished transaction.
                If (Not (Me._customersTableAdapter) Is Nothing) Then
                    Me._customersTableAdapter.Connection = customersConnection
                    Me._customersTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._salesTableAdapter) Is Nothing) Then
                    Me._salesTableAdapter.Connection = salesConnection
                    Me._salesTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._allSalesTableAdapter) Is Nothing) Then
                    Me._allSalesTableAdapter.Connection = allSalesConnection
                    Me._allSalesTableAdapter.Transaction = Nothing
                End If
            End Try
            ' Example: if 2 added Customers rows, 1 edited Sales row and 1 deleted Sales row each
            ' save one row, the result is 4.
            Return result
        End Function
        
        '''<summary>
        '''Saves the rows in the given state: Customers before Sales, but Sales before Customers for
        '''deleted rows.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function UpdateRows(ByVal dataSet As ComputersDataSet, ByVal state As Global.System.Data.DataViewRowState) As Integer
            ' Select with no filter and no sort returns every row of the table in the given state.
            ' Each adapter's Update returns the number of rows it saved, and the counts are
            ' summed.
            Dim result As Integer = 0
            ' Customers is skipped here for deleted rows and saved at the end instead, so its
            ' deletes follow those of Sales and GetAllSales.
            If ((state <> Global.System.Data.DataViewRowState.Deleted)  _
                        AndAlso (Not (Me._customersTableAdapter) Is Nothing)) Then
                result = (result + Me._customersTableAdapter.Update(dataSet.Customers.Select(Nothing, Nothing, state)))
            End If
            If (Not (Me._salesTableAdapter) Is Nothing) Then
                result = (result + Me._salesTableAdapter.Update(dataSet.Sales.Select(Nothing, Nothing, state)))
            End If
            If (Not (Me._allSalesTableAdapter) Is Nothing) Then
                ' GetAllSales rows are saved in the same state pass, right after Sales.
                result = (result + Me._allSalesTableAdapter.Update(dataSet.GetAllSales.Select(Nothing, Nothing, state)))
            End If
            ' Example: for Deleted the order is Sales, GetAllSales, Customers. For Added or
            ' ModifiedCurrent it is Customers, Sales, GetAllSales.
            If ((state = Global.System.Data.DataViewRowState.Deleted)  _
                        AndAlso (Not (Me._customersTableAdapter) Is Nothing)) Then
                result = (result + Me._customersTableAdapter.Update(dataSet.Customers.Select(Nothing, Nothing, state)))
            End If
            Return result
        End Function
        
        '''<summary>
        '''Update Order Option
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Enum UpdateOrderOption
            
            ''' <summary>
            ''' The default, which saves added rows before modified rows.
            ''' </summary>
            InsertUpdateDelete = 0
            
            ''' <summary>
            ''' Saves modified rows before added rows. Under both options, deleted rows come last.
            ''' </summary>
            UpdateInsertDelete = 1
        End Enum
    End Class
End Namespace
