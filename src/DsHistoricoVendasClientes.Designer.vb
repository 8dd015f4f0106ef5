' A client's purchase history (Configuracoes.BuscaHistoricoClienteVendas).
' Filled only by Configuracoes through SqlDataAdapter.Fill, which adds the columns in SELECT order.
Partial Public Class DsHistoricoVendasClientes
    Inherits Global.System.Data.DataSet

    Public Sub New()
        Me.Tables.Add(Me.WelroRenTbHistoricoVendaCliente)
    End Sub

    Public ReadOnly Property WelroRenTbHistoricoVendaCliente As New Global.System.Data.DataTable("WelroRenTbHistoricoVendaCliente")
End Class
