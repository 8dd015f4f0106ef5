Option Strict Off
Option Explicit On

Namespace DsPagarTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class TbContasPagarTableAdapter
        Inherits Global.WelroRen.TableAdapterBase
        
        Protected Overrides Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand("SELECT IdNumero, ContaCorrente, Empresa, DataVencimento, DescricaoConta, PlanodeContas, ValorConta, DataCadastramento, Banco, Agencia, Lancamento, CodigoBarras FROM TbContasPagar WHERE (StatusConta = 'Aberto') AND (DataVencimento = @Datavencimento)", Me.Connection)
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Datavencimento", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DataVencimento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        Public Overloads Overridable Function FillByporData(ByVal dataTable As DsPagar.TbContasPagarDataTable, ByVal Datavencimento As Global.System.Nullable(Of Date)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Datavencimento.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Datavencimento.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class
End Namespace
