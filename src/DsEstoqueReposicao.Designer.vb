' Stock by product and category (Configuracoes CarregaESTOQUELojaExterna…, NovoRelatorio…).
' Filled only by Configuracoes through SqlDataAdapter.Fill, which adds the columns in SELECT order.
Partial Public Class DsEstoqueReposicao
    Inherits Global.System.Data.DataSet

    Public Sub New()
        Me.Tables.Add(Me.WelroRenVwEstoqueProdutosJuntos)
    End Sub

    Public ReadOnly Property WelroRenVwEstoqueProdutosJuntos As New Global.System.Data.DataTable("WelroRenVwEstoqueProdutosJuntos")
End Class
