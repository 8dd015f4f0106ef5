' Mailing list (Configuracoes.SelecionaMalaDireta).
' Filled only by Configuracoes through SqlDataAdapter.Fill, which adds the columns in SELECT order.
Partial Public Class DsMalaDireta
    Inherits Global.System.Data.DataSet

    Public Sub New()
        Me.Tables.Add(Me.WelroRenTbMalaDireta)
    End Sub

    Public ReadOnly Property WelroRenTbMalaDireta As New Global.System.Data.DataTable("WelroRenTbMalaDireta")
End Class
