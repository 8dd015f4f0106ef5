' Products with their stock for maintenance, shop window and counter search
' (Configuracoes BuscaManutencao…, Busca…Vitrine…, BuscaProdutoBalcao…).
' Filled only by Configuracoes through SqlDataAdapter.Fill, which adds the columns in SELECT order.
Partial Public Class DsManuntecaoProdutos
    Inherits Global.System.Data.DataSet

    Public Sub New()
        Me.Tables.Add(Me.WelroRenVwManutencaoProdutos)
    End Sub

    Public ReadOnly Property WelroRenVwManutencaoProdutos As New Global.System.Data.DataTable("WelroRenVwManutencaoProdutos")
End Class
