' Items of an open quotation (Configuracoes AtulizaGridOrcamento).
' Filled only by Configuracoes through SqlDataAdapter.Fill, which adds the columns in SELECT order.
Partial Public Class DsOrcamentoAberto
    Inherits Global.System.Data.DataSet

    Public Sub New()
        Me.Tables.Add(Me.WelroRenTbOrcamentoAberto)
    End Sub

    Public ReadOnly Property WelroRenTbOrcamentoAberto As New Global.System.Data.DataTable("WelroRenTbOrcamentoAberto")
End Class
