' Receivables by period and their origins (Configuracoes BuscaContasaReceber…).
' Filled only by Configuracoes through SqlDataAdapter.Fill, which adds the columns in SELECT order.
Partial Public Class DsContasReceber
    Inherits Global.System.Data.DataSet

    Public Sub New()
        Me.Tables.Add(Me.WelroRenTbReceber)
    End Sub

    Public ReadOnly Property WelroRenTbReceber As New Global.System.Data.DataTable("WelroRenTbReceber")
End Class
