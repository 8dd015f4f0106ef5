' Goods bought in a period (Configuracoes RelatorioBuscaMercadoriaCadastrada…).
' Filled only by Configuracoes through SqlDataAdapter.Fill, which adds the columns in SELECT order.
Partial Public Class DsRelatorioQuantidadeComprada
    Inherits Global.System.Data.DataSet

    Public Sub New()
        Me.Tables.Add(Me.WelroRenTbHistoricoCompraProduto)
    End Sub

    Public ReadOnly Property WelroRenTbHistoricoCompraProduto As New Global.System.Data.DataTable("WelroRenTbHistoricoCompraProduto")
End Class
