Option Strict Off
Option Explicit On

Namespace DataSet19TableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class TbHistoricoCompraProdutoTableAdapter
        Inherits Global.WelroRen.TableAdapterBase
        
        Protected Overrides Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(1) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand("SELECT IdNumero, IdProduto, NomeProduto, CodigoBarras, fornecedor, Categoria, DataCompra, EstoqueComprada, PrecoCusto, PrecoVenda, PrecoPromocao, Empresa, MargemLucroVenda, MargemLucroPromocao FROM TbHistoricoCompraProduto", Me.Connection)
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand("SELECT IdNumero, IdProduto, NomeProduto, CodigoBarras, fornecedor, Categoria, DataCompra, EstoqueComprada, PrecoCusto, PrecoVenda, PrecoPromocao, Empresa, MargemLucroVenda, MargemLucroPromocao FROM TbHistoricoCompraProduto WHERE (NomeProduto LIKE @Param1 + '%')", Me.Connection)
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Param1", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NomeProduto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        Public Overloads Overridable Function Fill(ByVal dataTable As DataSet19.TbHistoricoCompraProdutoDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        Public Overloads Overridable Function FillBy(ByVal dataTable As DataSet19.TbHistoricoCompraProdutoDataTable, ByVal Param1 As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (Param1 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Param1,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class
End Namespace
