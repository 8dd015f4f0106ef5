Option Strict Off
Option Explicit On

' Typed DataSet of the product categories. The code reaches the table as WelroRenTbCategoriaProduto;
' its TableName is TbCategoriaProduto, the DataMember of the BindingSource in FrmRelatorioProdutoCategoriaApoio.

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class DataSet15
    Inherits Global.System.Data.DataSet
    
    Private tableWelroRenTbCategoriaProduto As WelroRenTbCategoriaProdutoDataTable
    
    Public Sub New()
        MyBase.New
        Me.DataSetName = "DataSet15"
        Me.tableWelroRenTbCategoriaProduto = New WelroRenTbCategoriaProdutoDataTable()
        MyBase.Tables.Add(Me.tableWelroRenTbCategoriaProduto)
    End Sub
    
    <Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property WelroRenTbCategoriaProduto() As WelroRenTbCategoriaProdutoDataTable
        Get
            Return Me.tableWelroRenTbCategoriaProduto
        End Get
    End Property
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class WelroRenTbCategoriaProdutoDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("TbCategoriaProduto")
            Dim columnIdNumero As Global.System.Data.DataColumn = New Global.System.Data.DataColumn("IdNumero", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            columnIdNumero.AutoIncrement = true
            columnIdNumero.AutoIncrementSeed = -1
            columnIdNumero.AutoIncrementStep = -1
            columnIdNumero.AllowDBNull = false
            columnIdNumero.ReadOnly = true
            columnIdNumero.Unique = true
            MyBase.Columns.Add(columnIdNumero)
            MyBase.Columns.Add(New Global.System.Data.DataColumn("CategoriaProduto", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("Empresa", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("Site", GetType(String), Nothing, Global.System.Data.MappingType.Element))
        End Sub
    End Class
End Class

Namespace DataSet15TableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class WelroRenTbCategoriaProdutoTableAdapter
        Inherits Global.WelroRen.UpdatableTableAdapterBase
        
        Protected Overrides Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand("DELETE FROM [WelroRentbCategoriaProduto] WHERE ([IdNumero] = @Original_IdNumero)", Me.Connection)
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IdNumero", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IdNumero", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand("INSERT INTO [WelroRentbCategoriaProduto] ([CategoriaProduto], [Empresa], [Site]) VALUES (@CategoriaProduto, @Empresa, @Site)", Me.Connection)
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CategoriaProduto", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CategoriaProduto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Empresa", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Empresa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Site", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Site", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand("UPDATE [WelroRentbCategoriaProduto] SET [CategoriaProduto] = @CategoriaProduto, [Empresa] = @Empresa, [Site] = @Site WHERE ([IdNumero] = @Original_IdNumero)", Me.Connection)
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CategoriaProduto", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CategoriaProduto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Empresa", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Empresa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Site", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Site", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IdNumero", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IdNumero", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        Protected Overrides Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand("SELECT IdNumero, CategoriaProduto, Empresa, Site FROM WelroRentbCategoriaProduto", Me.Connection)
        End Sub
        
        Public Overloads Overridable Function Fill(ByVal dataTable As DataSet15.WelroRenTbCategoriaProdutoDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class
    
    '''<summary>
    '''TableAdapterManager is used to coordinate TableAdapters in the dataset to enable Hierarchical Update scenarios
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class TableAdapterManager
        Inherits Global.WelroRen.TableAdapterManagerBase
        
        Private _welroRenTbCategoriaProdutoTableAdapter As WelroRenTbCategoriaProdutoTableAdapter
        
        Public Property WelroRenTbCategoriaProdutoTableAdapter() As WelroRenTbCategoriaProdutoTableAdapter
            Get
                Return Me._welroRenTbCategoriaProdutoTableAdapter
            End Get
            Set
                Me._welroRenTbCategoriaProdutoTableAdapter = value
            End Set
        End Property
        
        '''<summary>
        '''Update all changes to the dataset.
        '''</summary>
        Public Overridable Function UpdateAll(ByVal dataSet As DataSet15) As Integer
            Dim tableAdapter As WelroRenTbCategoriaProdutoTableAdapter = Me._welroRenTbCategoriaProdutoTableAdapter
            If Me.NothingToUpdate(dataSet, tableAdapter) Then
                Return 0
            End If
            Return Me.UpdateTable(dataSet, dataSet.WelroRenTbCategoriaProduto, tableAdapter.Connection, Sub(t) tableAdapter.Transaction = t, AddressOf tableAdapter.Update)
        End Function
    End Class
End Namespace
