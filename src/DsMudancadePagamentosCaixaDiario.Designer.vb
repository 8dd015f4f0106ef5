' The day's register sessions (Configuracoes BuscasPagamentosDiarios).
' Filled only by Configuracoes through SqlDataAdapter.Fill. The SELECT gives IdNumero, Vendedor,
' DataSessao; FrmAlteraPagamentosRealizadosCaizxa reads cell 1 as the date and cell 2 as the seller, so
' the columns stand in this order. Fill matches these by name; they keep each value as the database gives it.
Partial Public Class DsMudancadePagamentosCaixaDiario
    Inherits Global.System.Data.DataSet

    Public Sub New()
        Me.Tables.Add(Me.WelroRenTbSessaoMoviementoCaixa)
    End Sub

    Public ReadOnly Property WelroRenTbSessaoMoviementoCaixa As New WelroRenTbSessaoMoviementoCaixaDataTable

    Public Class WelroRenTbSessaoMoviementoCaixaDataTable
        Inherits Global.System.Data.DataTable
        Public Sub New()
            MyBase.New("WelroRenTbSessaoMoviementoCaixa")
            For Each coluna As String In {"IdNumero", "DataSessao", "Vendedor"}
                Me.Columns.Add(coluna, GetType(Object))
            Next
        End Sub
    End Class
End Class
