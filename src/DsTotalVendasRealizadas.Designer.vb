' Day's sales by payment type (Configuracoes CarregaVendasCaixaFinal).
' Filled only by Configuracoes through SqlDataAdapter.Fill. The SELECT gives TipoPagamento, TESTE, data;
' FrmFechamentoCaixaDiario shows cell 0, hides cell 1 and sums cell 2, so the columns stand in this
' order. Fill matches these by name; they keep each value as the database gives it.
Partial Public Class DsTotalVendasRealizadas
    Inherits Global.System.Data.DataSet

    Public Sub New()
        Me.Tables.Add(Me.WelroRenTbPagamentoAuxilixarCaixa)
    End Sub

    Public ReadOnly Property WelroRenTbPagamentoAuxilixarCaixa As New WelroRenTbPagamentoAuxilixarCaixaDataTable

    Public Class WelroRenTbPagamentoAuxilixarCaixaDataTable
        Inherits Global.System.Data.DataTable
        Public Sub New()
            MyBase.New("WelroRenTbPagamentoAuxilixarCaixa")
            For Each coluna As String In {"TipoPagamento", "data", "TESTE"}
                Me.Columns.Add(coluna, GetType(Object))
            Next
        End Sub
    End Class
End Class
