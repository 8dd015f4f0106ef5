' Service types (Configuracoes.BuscaTipoServiço).
' Filled only by Configuracoes through SqlDataAdapter.Fill, which adds the columns in SELECT order.
Partial Public Class DsTipoServiço
    Inherits Global.System.Data.DataSet

    Public Sub New()
        Me.Tables.Add(Me.WelroRenTbTipoServico)
    End Sub

    Public ReadOnly Property WelroRenTbTipoServico As New Global.System.Data.DataTable("WelroRenTbTipoServico")
End Class
