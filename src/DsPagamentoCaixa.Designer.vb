' Payment lines of one register movement (Configuracoes BuscasPagamentosCaixaNovo, …CaixaCancelar).
' Filled only by Configuracoes through SqlDataAdapter.Fill, which adds the columns in SELECT order.
Partial Public Class DsPagamentoCaixa
    Inherits Global.System.Data.DataSet

    Public Sub New()
        Me.Tables.Add(Me.WelroRenTbPagamentoAuxilixarCaixa)
    End Sub

    Public ReadOnly Property WelroRenTbPagamentoAuxilixarCaixa As New Global.System.Data.DataTable("WelroRenTbPagamentoAuxilixarCaixa")
End Class
