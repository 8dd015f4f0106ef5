' Clients found by name or phone (Configuracoes ConsultaCliente…).
' Filled only by Configuracoes through SqlDataAdapter.Fill, which adds the columns in SELECT order.
Partial Public Class DsClienteNfe
    Inherits Global.System.Data.DataSet

    Public Sub New()
        Me.Tables.Add(Me.WelroRenTbCliente)
    End Sub

    Public ReadOnly Property WelroRenTbCliente As New Global.System.Data.DataTable("WelroRenTbCliente")
End Class
