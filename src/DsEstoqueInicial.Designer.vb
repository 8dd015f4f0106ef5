' Opening stock report (Configuracoes NovoRelatorioEstoqueInicial…).
' Filled only by Configuracoes through SqlDataAdapter.Fill. RelatorioEstoqueInicial reads cells 0-6 as
' these columns and writes the subtotal into cell 7, which is where Fill puts the SELECT's second
' PrecoCusto (PrecoCusto1). Fill matches these by name; they keep each value as the database gives it.
Partial Public Class DsEstoqueInicial
    Inherits Global.System.Data.DataSet

    Public Sub New()
        Me.Tables.Add(Me.WelroRenTbNomeProduto)
    End Sub

    Public ReadOnly Property WelroRenTbNomeProduto As New WelroRenTbNomeProdutoDataTable

    Public Class WelroRenTbNomeProdutoDataTable
        Inherits Global.System.Data.DataTable
        Public Sub New()
            MyBase.New("WelroRenTbNomeProduto")
            For Each coluna As String In {"Data", "Produto", "CodigoBarras", "EstoqueInicial", "PrecoCusto", "PrecoVenda", "PrecoPromocao"}
                Me.Columns.Add(coluna, GetType(Object))
            Next
        End Sub
    End Class
End Class
