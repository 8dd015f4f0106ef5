' Monthly clients' payment history (Configuracoes.BuscaWelroRentbHistoricoPagamento).
' Filled only by Configuracoes through SqlDataAdapter.Fill, which adds the columns in SELECT order.
Partial Public Class DsHitoricoPagamentoMensalista
    Inherits Global.System.Data.DataSet

    Public Sub New()
        Me.Tables.Add(Me.WelroRenTbHistoricoPagamento)
    End Sub

    Public ReadOnly Property WelroRenTbHistoricoPagamento As New Global.System.Data.DataTable("WelroRenTbHistoricoPagamento")
End Class
