' Service types (Configuracoes.BuscaTipoServiço).
' Filled only by Configuracoes through SqlDataAdapter.Fill, which adds the columns in SELECT order.
Partial Public Class DsTipoServiço
    Inherits Global.System.Data.DataSet

    Public Sub New()
        Me.Tables.Add(Me.WelroRenTbTipoServico)
    End Sub

    Public ReadOnly Property WelroRenTbTipoServico As New WelroRenTbTipoServicoDataTable

    Public Class WelroRenTbTipoServicoDataTable
        Inherits Global.System.Data.DataTable
        Public Sub New()
            MyBase.New("WelroRenTbTipoServico")
        End Sub
    End Class
End Class
