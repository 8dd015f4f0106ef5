' Monthly clients' sales to delete (Configuracoes BuscaMensalistaExcluir…).
' Filled only by Configuracoes through SqlDataAdapter.Fill, which adds the columns in SELECT order.
Partial Public Class dsmesalistaexcluir
    Inherits Global.System.Data.DataSet

    Public Sub New()
        Me.Tables.Add(Me.WelroRenTbMensalista)
    End Sub

    Public ReadOnly Property WelroRenTbMensalista As New Global.System.Data.DataTable("WelroRenTbMensalista")
End Class
