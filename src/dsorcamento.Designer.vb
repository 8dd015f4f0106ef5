' Quotations (Configuracoes BuscaConsultaOrcamento, …porID).
' Filled only by Configuracoes through SqlDataAdapter.Fill, which adds the columns in SELECT order.
Partial Public Class dsorcamento
    Inherits Global.System.Data.DataSet

    Public Sub New()
        Me.Tables.Add(Me.WelroRenTbSessaoOrcamento)
    End Sub

    Public ReadOnly Property WelroRenTbSessaoOrcamento As New Global.System.Data.DataTable("WelroRenTbSessaoOrcamento")
End Class
