' Supplier categories (Configuracoes.CategoriaFornecedor).
' Filled only by Configuracoes through SqlDataAdapter.Fill, which adds the columns in SELECT order.
Partial Public Class DsCategoriaFornecedor
    Inherits Global.System.Data.DataSet

    Public Sub New()
        Me.Tables.Add(Me.WelroRenTbCategoriaFornecedor)
    End Sub

    Public ReadOnly Property WelroRenTbCategoriaFornecedor As New Global.System.Data.DataTable("WelroRenTbCategoriaFornecedor")
End Class
