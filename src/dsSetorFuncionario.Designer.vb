' Employee departments (Configuracoes.CarregaSetorFuncionario).
' Filled only by Configuracoes through SqlDataAdapter.Fill, which adds the columns in SELECT order.
Partial Public Class dsSetorFuncionario
    Inherits Global.System.Data.DataSet

    Public Sub New()
        Me.Tables.Add(Me.WelroRenTbSetorFuncionario)
    End Sub

    Public ReadOnly Property WelroRenTbSetorFuncionario As New Global.System.Data.DataTable("WelroRenTbSetorFuncionario")
End Class
