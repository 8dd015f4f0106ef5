''' <summary>
''' Quick stock entry: pick a product, type the quantity bought; the stock row takes the new total
''' at the product's registered prices and the purchase goes to the history, dated today.
''' </summary>
Public Class FrmEstoqueExpress

    ' Holds the g…Compra fields of the chosen product.
    Dim produto As New Configuracoes

    Private Sub FrmEstoqueExpress_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim cr As New Configuracoes
        ' The loja argument is not used by the query.
        cboproduto.DataSource = cr.NovoReposicaoEstoque("", "", MDIprincipal.lblIdAdmin.Text).WelroRenTbNomeProduto
        cboproduto.DisplayMember = "Produto"
        ' With IdNumero as the value, SelectedValue is the product id used by the loads and the
        ' stock update, and the combo Text is the name that is saved.
        cboproduto.ValueMember = "IdNumero"
        ' This first call fills the fields for the product selected by the binding, before the
        ' user picks one.
        CarregaProduto()
    End Sub

    ''' <summary>
    ''' This event fires only on a user's choice, not when code changes the selection.
    ''' </summary>
    Private Sub cboproduto_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboproduto.SelectionChangeCommitted
        CarregaProduto()
    End Sub

    Sub CarregaProduto()
        Dim idAdmin As String = MDIprincipal.lblIdAdmin.Text
        ' A new instance each time discards the previous product's fields. With no selection, the
        ' boxes get whatever a fresh instance holds.
        produto = New Configuracoes
        If cboproduto.SelectedValue IsNot Nothing Then
            ' The prices shown come from the Compra fields of this load, and the stock comes from
            ' NovoReposicaoEstoqueReal.
            produto.CarregaProdutoComprasExpress(cboproduto.SelectedValue.ToString, idAdmin)
            produto.NovoReposicaoEstoqueReal(cboproduto.SelectedValue.ToString, "", idAdmin)
        End If
        txtcodigobarras.Text = produto.gCodigoBarras
        txtestoque.Text = produto.gQuantidadeRealEstoque
        txtprecocusto.Text = produto.gPrecoCustoCompra
        txtprecovenda.Text = produto.gPrecoVendaCompra
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim conn As New Configuracoes
        Dim idAdmin As String = MDIprincipal.lblIdAdmin.Text

        If cboproduto.SelectedValue Is Nothing Or Not IsNumeric(txtquantidade.Text) Then
            MsgBox("Preencha todos os campos", MsgBoxStyle.Exclamation, "Validação de Campos")
            Exit Sub
        End If

        Dim idProduto As String = cboproduto.SelectedValue.ToString
        Dim estoqueAtual As Decimal = 0
        ' Non-numeric stock text counts as zero. For example, an empty box plus 5 gives 5, and 12
        ' plus 5 gives 17.
        If IsNumeric(txtestoque.Text) Then estoqueAtual = CDec(txtestoque.Text)
        Dim novaQuantidade As Decimal = estoqueAtual + CDec(txtquantidade.Text)

        ' The summed total replaces the stock figure. Prices come from the loaded product, not
        ' from the text boxes.
        Dim retorno As Boolean = conn.ModuloAtualizaEstoque(idProduto, cboproduto.Text, novaQuantidade, produto.gCategoriaCompra, produto.gFornecedorCompra,
                                                            produto.gPrecoCustoCompra, produto.gPrecoVendaCompra, produto.gPrecoPromocaoCompra, idAdmin)
        If retorno = True Then
            ' The history is written only after the stock update succeeds, and its result is not
            ' checked before the success message.
            conn.ModuloCadastraHistoricoCompra(idProduto, cboproduto.Text, produto.gCodigoBarras, produto.gFornecedorCompra, produto.gCategoriaCompra,
                                               Date.Today.ToShortDateString, txtquantidade.Text, produto.gPrecoCustoCompra, produto.gPrecoVendaCompra,
                                               produto.gPrecoPromocaoCompra, produto.gEmpresaCompra, produto.gMargemLucroVenda, produto.gMargemLucroPromocao,
                                               idAdmin, "", "")
            MsgBox("Estoque Atualizado com sucesso", MsgBoxStyle.Information, "Estoque")
            txtquantidade.Text = ""
            ' Reloading puts the stored total in txtestoque, so the next entry adds to the new
            ' figure.
            CarregaProduto()
        Else
            MsgBox("Estoque Não Atualizado", MsgBoxStyle.Information, "Estoque")
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
