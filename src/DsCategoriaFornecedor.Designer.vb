' Supplier categories (Configuracoes.CategoriaFornecedor).
' Filled only by Configuracoes through SqlDataAdapter.Fill, which adds the columns in SELECT order.
Partial Public Class DsCategoriaFornecedor
    Inherits Global.System.Data.DataSet

    Public Sub New()
        Me.Tables.Add(Me.WelroRenTbCategoriaFornecedor)
    End Sub

    Public ReadOnly Property WelroRenTbCategoriaFornecedor As New WelroRenTbCategoriaFornecedorDataTable

    Public Class WelroRenTbCategoriaFornecedorDataTable
        Inherits Global.System.Data.DataTable
        Public Sub New()
            MyBase.New("WelroRenTbCategoriaFornecedor")
        End Sub
    End Class
End Class
