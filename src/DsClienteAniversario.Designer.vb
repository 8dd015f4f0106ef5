' Clients' birthdays and e-mails (Configuracoes BuscaAniversarioCliente…, ExportaEmailClientes).
' Filled only by Configuracoes through SqlDataAdapter.Fill, which adds the columns in SELECT order.
Partial Public Class DsClienteAniversario
    Inherits Global.System.Data.DataSet

    Public Sub New()
        Me.Tables.Add(Me.WelroRenTbCliente)
    End Sub

    Public ReadOnly Property WelroRenTbCliente As New Global.System.Data.DataTable("WelroRenTbCliente")
End Class
