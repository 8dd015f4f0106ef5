Option Strict Off
Option Explicit On

Namespace DsBaixaContasPagarTableAdapters
    
    '''<summary>
    '''TableAdapterManager is used to coordinate TableAdapters in the dataset to enable Hierarchical Update scenarios
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class TableAdapterManager
        Inherits Global.WelroRen.TableAdapterManagerBase
        
        Private _tbContasPagarTableAdapter As TbContasPagarTableAdapter
        
        Public Property TbContasPagarTableAdapter() As TbContasPagarTableAdapter
            Get
                Return Me._tbContasPagarTableAdapter
            End Get
            Set
                Me._tbContasPagarTableAdapter = value
            End Set
        End Property
        
        '''<summary>
        '''Update all changes to the dataset.
        '''</summary>
        Public Overridable Function UpdateAll(ByVal dataSet As DsBaixaContasPagar) As Integer
            Dim tableAdapter As TbContasPagarTableAdapter = Me._tbContasPagarTableAdapter
            If Me.NothingToUpdate(dataSet, tableAdapter) Then
                Return 0
            End If
            Return Me.UpdateTable(dataSet, dataSet.TbContasPagar, tableAdapter.Connection, Sub(t) tableAdapter.Transaction = t, AddressOf tableAdapter.Update)
        End Function
    End Class
End Namespace
