' Service orders (Configuracoes BuscaOrdemServiço, …Geral, …GeralFechadas).
' Filled only by Configuracoes through SqlDataAdapter.Fill, which adds the columns in SELECT order.
' BuscaOrdemServiço selects * (table order: FrmOrdemServicoConsulta); …Geral names its columns (FrmSaidaEquipe).
Partial Public Class dsReciboImpresso
    Inherits Global.System.Data.DataSet

    Public Sub New()
        Me.Tables.Add(Me.WelroRentbReciboImpresso)
    End Sub

    Public ReadOnly Property WelroRentbReciboImpresso As New Global.System.Data.DataTable("WelroRentbReciboImpresso")
End Class
