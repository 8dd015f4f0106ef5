' Employee departments (Configuracoes.CarregaSetorFuncionario).
' Filled only by Configuracoes through SqlDataAdapter.Fill, which adds the columns in SELECT order.
Partial Public Class dsSetorFuncionario
    Inherits Global.System.Data.DataSet

    Public Sub New()
        Me.Tables.Add(Me.WelroRenTbSetorFuncionario)
    End Sub

    Public ReadOnly Property WelroRenTbSetorFuncionario As New WelroRenTbSetorFuncionarioDataTable

    Public Class WelroRenTbSetorFuncionarioDataTable
        Inherits Global.System.Data.DataTable
        Public Sub New()
            MyBase.New("WelroRenTbSetorFuncionario")
        End Sub
    End Class
End Class
