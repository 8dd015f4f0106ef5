Option Strict Off
Option Explicit On

'''<summary>
'''What the typed DataSets' TableAdapters share: the SqlDataAdapter, the connection from the program's
'''settings, the select commands and ClearBeforeFill, each made on first use. Each adapter makes its own
'''select commands in InitCommandCollection, and its table mappings and save commands in InitAdapter.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(false)>  _
Public MustInherit Class TableAdapterBase
    Inherits Global.System.ComponentModel.Component
    
    Protected WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
    
    Private _connection As Global.System.Data.SqlClient.SqlConnection
    
    Protected _commandCollection() As Global.System.Data.SqlClient.SqlCommand
    
    Private _clearBeforeFill As Boolean
    
    Public Sub New()
        MyBase.New
        Me.ClearBeforeFill = true
    End Sub
    
    Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
        Get
            If (Me._adapter Is Nothing) Then
                Me.InitAdapter
            End If
            Return Me._adapter
        End Get
    End Property
    
    Friend ReadOnly Property Connection() As Global.System.Data.SqlClient.SqlConnection
        Get
            If (Me._connection Is Nothing) Then
                Me.InitConnection
            End If
            Return Me._connection
        End Get
    End Property
    
    Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
        Get
            If (Me._commandCollection Is Nothing) Then
                Me.InitCommandCollection
            End If
            Return Me._commandCollection
        End Get
    End Property
    
    Public Property ClearBeforeFill() As Boolean
        Get
            Return Me._clearBeforeFill
        End Get
        Set
            Me._clearBeforeFill = value
        End Set
    End Property
    
    Protected Overridable Sub InitAdapter()
        Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
    End Sub
    
    Private Sub InitConnection()
        Me._connection = New Global.System.Data.SqlClient.SqlConnection()
        Me._connection.ConnectionString = Global.WelroRen.My.MySettings.Default.ConnectionString
    End Sub
    
    Protected MustOverride Sub InitCommandCollection()
End Class

'''<summary>
'''A TableAdapter that also saves its table's rows (TableAdapterManager.UpdateAll), in the manager's transaction.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(false)>  _
Public MustInherit Class UpdatableTableAdapterBase
    Inherits TableAdapterBase
    
    Private _transaction As Global.System.Data.SqlClient.SqlTransaction
    
    Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
        Get
            Return Me._transaction
        End Get
        Set
            Me._transaction = value
            Me.Adapter.InsertCommand.Transaction = value
            Me.Adapter.UpdateCommand.Transaction = value
            Me.Adapter.DeleteCommand.Transaction = value
        End Set
    End Property
    
    Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
        Return Me.Adapter.Update(dataRows)
    End Function
End Class

'''<summary>
'''What the typed DataSets' TableAdapterManagers share: the update options and the hierarchical update of
'''a DataSet's one saved table through its TableAdapter, in one transaction. Each manager keeps its own
'''adapter property and its typed UpdateAll, which hands its table and adapter to UpdateTable.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(false)>  _
Public MustInherit Class TableAdapterManagerBase
    Inherits Global.System.ComponentModel.Component
    
    Private _updateOrder As UpdateOrderOption
    
    Private _backupDataSetBeforeUpdate As Boolean
    
    Public Property UpdateOrder() As UpdateOrderOption
        Get
            Return Me._updateOrder
        End Get
        Set
            Me._updateOrder = value
        End Set
    End Property
    
    Public Property BackupDataSetBeforeUpdate() As Boolean
        Get
            Return Me._backupDataSetBeforeUpdate
        End Get
        Set
            Me._backupDataSetBeforeUpdate = value
        End Set
    End Property
    
    '''<summary>
    '''True when UpdateAll has nothing to save: no changes in the dataset or no adapter set.
    '''</summary>
    Protected Function NothingToUpdate(ByVal dataSet As Global.System.Data.DataSet, ByVal tableAdapter As Object) As Boolean
        If (dataSet Is Nothing) Then
            Throw New Global.System.ArgumentNullException("dataSet")
        End If
        Return ((dataSet.HasChanges = false) OrElse (tableAdapter Is Nothing))
    End Function
    
    '''<summary>
    '''Update all changes to the table in one transaction on the adapter's connection.
    '''</summary>
    Protected Function UpdateTable(ByVal dataSet As Global.System.Data.DataSet, ByVal table As Global.System.Data.DataTable, ByVal workConnection As Global.System.Data.SqlClient.SqlConnection, ByVal setTransaction As Global.System.Action(Of Global.System.Data.SqlClient.SqlTransaction), ByVal update As Global.System.Func(Of Global.System.Data.DataRow(), Integer)) As Integer
        Dim backupDataSet As Global.System.Data.DataSet = Nothing
        If Me.BackupDataSetBeforeUpdate Then
            backupDataSet = New Global.System.Data.DataSet()
            backupDataSet.Merge(dataSet)
        End If
        Dim workConnOpened As Boolean = false
        If ((workConnection.State And Global.System.Data.ConnectionState.Open) <> Global.System.Data.ConnectionState.Open) Then
            workConnection.Open
            workConnOpened = true
        End If
        Dim workTransaction As Global.System.Data.SqlClient.SqlTransaction = workConnection.BeginTransaction
        setTransaction(workTransaction)
        Try
            Dim addedRows() As Global.System.Data.DataRow = table.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
            Dim updatedRows() As Global.System.Data.DataRow = table.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
            Dim deletedRows() As Global.System.Data.DataRow = table.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
            Dim result As Integer = 0
            If (Me.UpdateOrder = UpdateOrderOption.UpdateInsertDelete) Then
                result = (result + update(updatedRows))
                result = (result + update(addedRows))
            Else
                result = (result + update(addedRows))
                result = (result + update(updatedRows))
            End If
            result = (result + update(deletedRows))
            workTransaction.Commit
            Return result
        Catch ex As Global.System.Exception
            workTransaction.Rollback
            If (Not (backupDataSet) Is Nothing) Then
                dataSet.Clear
                dataSet.Merge(backupDataSet)
            End If
            Throw
        Finally
            setTransaction(Nothing)
            If workConnOpened Then
                workConnection.Close
            End If
        End Try
    End Function
    
    '''<summary>
    '''Update Order Option
    '''</summary>
    Public Enum UpdateOrderOption
        InsertUpdateDelete = 0
        UpdateInsertDelete = 1
    End Enum
End Class
