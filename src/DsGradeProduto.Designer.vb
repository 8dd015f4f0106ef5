' Product size grid (Configuracoes CategoriaGradeProduto, CarregaGrade).
' Filled only by Configuracoes through SqlDataAdapter.Fill, which adds the columns in SELECT order.
Partial Public Class DsGradeProduto
    Inherits Global.System.Data.DataSet

    Public Sub New()
        Me.Tables.Add(Me.WelroRentbGradeNumeroProdutos)
    End Sub

    Public ReadOnly Property WelroRentbGradeNumeroProdutos As New Global.System.Data.DataTable("WelroRentbGradeNumeroProdutos")
End Class
