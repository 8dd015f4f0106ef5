' Clients found by name or phone (Configuracoes ConsultaCliente…).
' Filled only by Configuracoes through SqlDataAdapter.Fill, which adds the columns in SELECT order.
Partial Public Class DsClienteNfe
    Inherits Global.System.Data.DataSet

    Public Sub New()
        Me.Tables.Add(Me.WelroRenTbCliente)
    End Sub

    Public ReadOnly Property WelroRenTbCliente As New WelroRenTbClienteDataTable

    Public Class WelroRenTbClienteDataTable
        Inherits Global.System.Data.DataTable
        Public Sub New()
            MyBase.New("WelroRenTbCliente")
        End Sub
    End Class
End Class
