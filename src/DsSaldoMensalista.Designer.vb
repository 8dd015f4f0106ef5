' Monthly customers' balances. RelacaoCliente fills it through DsSaldoMensalistaTableAdapters and binds
' its grid and text box to NomeCliente, so the columns stand before any fill; Configuracoes
' BuscaSaldoMensalista… fill it through SqlDataAdapter.Fill (SELECT *), which matches them by name.
Partial Public Class DsSaldoMensalista
    Inherits Global.System.Data.DataSet

    Public Sub New()
        Me.Tables.Add(Me.WelroRenTbSaldoMensalista)
    End Sub

    Public ReadOnly Property WelroRenTbSaldoMensalista As New WelroRenTbSaldoMensalistaDataTable

    Public Class WelroRenTbSaldoMensalistaDataTable
        Inherits Global.System.Data.DataTable
        Public Sub New()
            MyBase.New("WelroRenTbSaldoMensalista")
            For Each coluna As String In {"IdNumero", "NomeCliente", "Saldo", "IdAdmin"}
                Me.Columns.Add(coluna, GetType(Object))
            Next
        End Sub
    End Class
End Class
