' Items of a service order (Configuracoes.BuscaOrdemServiçoProduto).
' Filled only by Configuracoes through SqlDataAdapter.Fill, which adds the columns in SELECT order.
Partial Public Class dsWelroRentbReciboImpressoProdutos
    Inherits Global.System.Data.DataSet

    Public Sub New()
        Me.Tables.Add(Me.WelroRentbReciboImpressoProdutos)
    End Sub

    Public ReadOnly Property WelroRentbReciboImpressoProdutos As New Global.System.Data.DataTable("WelroRentbReciboImpressoProdutos")
End Class
