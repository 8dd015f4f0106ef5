' Register withdrawals (Configuracoes CarregaRetiradaCaixaFinal; FrmRelatorioRetiradaCaixa binds its report to it).
' Filled only by Configuracoes through SqlDataAdapter.Fill, which adds the columns in SELECT order.
Partial Public Class DsRetirada
    Inherits Global.System.Data.DataSet

    Public Sub New()
        Me.Tables.Add(Me.WelroRenTbRetiradaCaixa)
    End Sub

    Public ReadOnly Property WelroRenTbRetiradaCaixa As New Global.System.Data.DataTable("WelroRenTbRetiradaCaixa")
End Class
