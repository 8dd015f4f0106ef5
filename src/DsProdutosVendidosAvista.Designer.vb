' Products sold in a period (Configuracoes BuscaProdutosVendidosAvISTA…).
' Filled only by Configuracoes through SqlDataAdapter.Fill, which adds the columns in SELECT order.
Partial Public Class DsProdutosVendidosAvista
    Inherits Global.System.Data.DataSet

    Public Sub New()
        Me.Tables.Add(Me.WelroRenVwProdutosVendidosAvista)
    End Sub

    Public ReadOnly Property WelroRenVwProdutosVendidosAvista As New Global.System.Data.DataTable("WelroRenVwProdutosVendidosAvista")
End Class
