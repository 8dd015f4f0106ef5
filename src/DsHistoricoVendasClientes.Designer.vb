' A client's purchase history (Configuracoes.BuscaHistoricoClienteVendas).
' Filled only by Configuracoes through SqlDataAdapter.Fill, which adds the columns in SELECT order.
Partial Public Class DsHistoricoVendasClientes
    Inherits Global.System.Data.DataSet

    Public Sub New()
        Me.Tables.Add(Me.WelroRenTbHistoricoVendaCliente)
    End Sub

    Public ReadOnly Property WelroRenTbHistoricoVendaCliente As New WelroRenTbHistoricoVendaClienteDataTable

    Public Class WelroRenTbHistoricoVendaClienteDataTable
        Inherits Global.System.Data.DataTable
        Public Sub New()
            MyBase.New("WelroRenTbHistoricoVendaCliente")
        End Sub
    End Class
End Class
