Option Strict Off
Option Explicit On

Namespace DsFuncionariosTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class WelroRenTbFuncionarioTableAdapter
        Inherits Global.WelroRen.TableAdapterBase
        
        Protected Overrides Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand("SELECT IdNumero, cpf, Rg, Nome, DataNascimento, Endereco, Bairro, Cidade, Uf, Telefone1, telefone2, Setor, Salario, Status, Empresa FROM WelroRentbFuncionario", Me.Connection)
        End Sub
        
        Public Overloads Overridable Function Fill(ByVal dataTable As DsFuncionarios.WelroRenTbFuncionarioDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class
End Namespace
