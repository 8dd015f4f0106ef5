Option Strict Off
Option Explicit On

Namespace DsContasPagarTableAdapters
    
    '''<summary>
    '''TableAdapterManager is used to coordinate TableAdapters in the dataset to enable Hierarchical Update scenarios
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Private _updateOrder As UpdateOrderOption
        
        Private _tbContasPagarTableAdapter As TbContasPagarTableAdapter
        
        Private _backupDataSetBeforeUpdate As Boolean
        
        Public Property UpdateOrder() As UpdateOrderOption
            Get
                Return Me._updateOrder
            End Get
            Set
                Me._updateOrder = value
            End Set
        End Property
        
        Public Property TbContasPagarTableAdapter() As TbContasPagarTableAdapter
            Get
                Return Me._tbContasPagarTableAdapter
            End Get
            Set
                Me._tbContasPagarTableAdapter = value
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
        '''Update all changes to the dataset.
        '''</summary>
        Public Overridable Function UpdateAll(ByVal dataSet As DsContasPagar) As Integer
            If (dataSet Is Nothing) Then
                Throw New Global.System.ArgumentNullException("dataSet")
            End If
            If ((dataSet.HasChanges = false) OrElse (Me._tbContasPagarTableAdapter Is Nothing)) Then
                Return 0
            End If
            Dim backupDataSet As Global.System.Data.DataSet = Nothing
            If Me.BackupDataSetBeforeUpdate Then
                backupDataSet = New Global.System.Data.DataSet()
                backupDataSet.Merge(dataSet)
            End If
            Dim workConnection As Global.System.Data.SqlClient.SqlConnection = Me._tbContasPagarTableAdapter.Connection
            Dim workConnOpened As Boolean = false
            If ((workConnection.State And Global.System.Data.ConnectionState.Open) <> Global.System.Data.ConnectionState.Open) Then
                workConnection.Open
                workConnOpened = true
            End If
            Dim workTransaction As Global.System.Data.SqlClient.SqlTransaction = workConnection.BeginTransaction
            Me._tbContasPagarTableAdapter.Transaction = workTransaction
            Try
                Dim addedRows() As Global.System.Data.DataRow = dataSet.TbContasPagar.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.TbContasPagar.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.TbContasPagar.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                Dim result As Integer = 0
                If (Me.UpdateOrder = UpdateOrderOption.UpdateInsertDelete) Then
                    result = (result + Me._tbContasPagarTableAdapter.Update(updatedRows))
                    result = (result + Me._tbContasPagarTableAdapter.Update(addedRows))
                Else
                    result = (result + Me._tbContasPagarTableAdapter.Update(addedRows))
                    result = (result + Me._tbContasPagarTableAdapter.Update(updatedRows))
                End If
                result = (result + Me._tbContasPagarTableAdapter.Update(deletedRows))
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
                Me._tbContasPagarTableAdapter.Transaction = Nothing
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
End Namespace
