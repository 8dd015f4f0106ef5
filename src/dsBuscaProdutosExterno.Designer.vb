' Products for the quote and product searches (Configuracoes CarregaProdutoORCAAMENTO…).
' Filled only by Configuracoes through SqlDataAdapter.Fill. The screens read cells 0 name,
' 1 quantity, 2 price, 3 barcode, but the SELECT lists the price second: so these columns come
' first and Fill matches them by name. They keep each value as the database gives it.
Partial Public Class dsBuscaProdutosExterno
    Inherits Global.System.Data.DataSet

    Public Sub New()
        Me.Tables.Add(Me.WelroRenVwEstoqueProdutosJuntos)
    End Sub

    Public ReadOnly Property WelroRenVwEstoqueProdutosJuntos As New WelroRenVwEstoqueProdutosJuntosDataTable

    Public Class WelroRenVwEstoqueProdutosJuntosDataTable
        Inherits Global.System.Data.DataTable
        Public Sub New()
            MyBase.New("WelroRenVwEstoqueProdutosJuntos")
            For Each coluna As String In {"NomeProduto", "Quantidade", "PrecoVenda", "CodigoBarras"}
                Me.Columns.Add(coluna, GetType(Object))
            Next
        End Sub
    End Class
End Class
