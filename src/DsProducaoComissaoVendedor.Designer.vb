' Seller production for commission (Configuracoes BuscaProducaoVendedor).
' Filled only by Configuracoes through SqlDataAdapter.Fill, which adds the columns in SELECT order.
Partial Public Class DsProducaoComissaoVendedor
    Inherits Global.System.Data.DataSet

    Public Sub New()
        Me.Tables.Add(Me.WelroRenVwCalculoProducao)
    End Sub

    Public ReadOnly Property WelroRenVwCalculoProducao As New Global.System.Data.DataTable("WelroRenVwCalculoProducao")
End Class
