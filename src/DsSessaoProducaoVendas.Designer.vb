' A seller's daily production, one SUM column (Configuracoes BuscaProducaoDiaria).
' Filled only by Configuracoes through SqlDataAdapter.Fill, which adds the columns in SELECT order.
Partial Public Class DsSessaoProducaoVendas
    Inherits Global.System.Data.DataSet

    Public Sub New()
        Me.Tables.Add(Me.WelroRenTbSessaoVendasDiaria)
    End Sub

    Public ReadOnly Property WelroRenTbSessaoVendasDiaria As New Global.System.Data.DataTable("WelroRenTbSessaoVendasDiaria")
End Class
