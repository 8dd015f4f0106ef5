' Payment types (Configuracoes BuscasPagamentosCadastrados, BuscaPagamentos).
' Filled only by Configuracoes through SqlDataAdapter.Fill, which adds the columns in SELECT order.
Partial Public Class DsPagamento
    Inherits Global.System.Data.DataSet

    Public Sub New()
        Me.Tables.Add(Me.WelroRenTbPagamento)
    End Sub

    Public ReadOnly Property WelroRenTbPagamento As New Global.System.Data.DataTable("WelroRenTbPagamento")
End Class
