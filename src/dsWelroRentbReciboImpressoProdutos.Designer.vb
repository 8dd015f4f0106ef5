' Items of a service order (Configuracoes.BuscaOrdemServiçoProduto).
' Filled only by Configuracoes through SqlDataAdapter.Fill, which adds the columns in SELECT order.
Partial Public Class dsWelroRentbReciboImpressoProdutos
    Inherits Global.System.Data.DataSet

    Public Sub New()
        Me.Tables.Add(Me.WelroRentbReciboImpressoProdutos)
    End Sub

    Public ReadOnly Property WelroRentbReciboImpressoProdutos As New WelroRentbReciboImpressoProdutosDataTable

    Public Class WelroRentbReciboImpressoProdutosDataTable
        Inherits Global.System.Data.DataTable
        Public Sub New()
            MyBase.New("WelroRentbReciboImpressoProdutos")
        End Sub
    End Class
End Class
