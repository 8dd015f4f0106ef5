' Fills the product category table in DataSet15 when the form opens, and saves changes to the
' database when the navigator's save button is clicked.
Partial Public Class FrmRelatorioProdutoCategoriaApoio
    Private Sub TbCategoriaProdutoBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles TbCategoriaProdutoBindingNavigatorSaveItem.Click
        Me.Validate()
        ' Validate and EndEdit must run before UpdateAll, so that a row still being edited is
        ' committed to the table and gets saved.
        Me.TbCategoriaProdutoBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DataSet15)
    End Sub

    Private Sub FrmRelatorioProdutoCategoriaApoio_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.TbCategoriaProdutoTableAdapter.Fill(Me.DataSet15.WelroRenTbCategoriaProduto)

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

    End Sub
End Class
