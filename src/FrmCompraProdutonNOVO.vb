''' <summary>
''' A purchase of a product already registered: find it by name, type the quantity, prices,
''' supplier, date and invoice; the stock row takes the new total and these prices, and the
''' purchase goes to the history.
''' </summary>
Public Class FrmCompraProdutonNOVO

    ' Holds the g…Compra and gQuantidadeReal… fields of the chosen product.
    Dim produto As New Configuracoes

    Private Sub FrmCompraProdutonNOVO_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim cr As New Configuracoes
        ' The loja argument is not used by the queries of this screen.
        cboFornecedor.DataSource = cr.FornecedorNOVO("", MDIprincipal.lblIdAdmin.Text).WelroRenTbFornecedor
        cboFornecedor.DisplayMember = "Nome"
        cboFornecedor.ValueMember = "Nome"
        CarregaGV()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        CarregaGV()
    End Sub

    Sub CarregaGV()
        Dim cr As New Configuracoes
        gv.DataSource = cr.NovoReposicaoEstoque(txtlocalizar.Text, "", MDIprincipal.lblIdAdmin.Text).WelroRenTbNomeProduto
        ' Only IdNumero, Produto and CodigoBarras are read; the other columns of the table stay empty.
        For Each coluna As DataGridViewColumn In gv.Columns
            coluna.Visible = coluna.Index < 2
        Next
        gv.Columns(0).Width = 40
        gv.Columns(0).HeaderText = "ID"
        gv.Columns(1).Width = 170
    End Sub

    Private Sub gv_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles gv.CellEnter
        If gv.CurrentRow Is Nothing Then Exit Sub
        CarregaProduto()
    End Sub

    Sub CarregaProduto()
        Dim idAdmin As String = MDIprincipal.lblIdAdmin.Text
        Dim idProduto As String = gv.CurrentRow.Cells(0).Value.ToString
        produto = New Configuracoes
        produto.CarregaProdutoComprasNovos(idProduto, "", idAdmin)
        produto.NovoReposicaoEstoqueReal(idProduto, "", idAdmin)
        txtcodigo.Text = idProduto
        txtproduto.Text = gv.CurrentRow.Cells(1).Value.ToString
        txtcodigobarras.Text = produto.gCodigoBarras
        cboFornecedor.Text = produto.gFornecedorCompra
        txtestoque.Text = produto.gQuantidadeRealEstoque
        txtprecocusto.Text = produto.gQuantidadeRealPrecoCusto
        txtprecovenda.Text = produto.gQuantidadeRealPrecoVenda
        txtprecopromocao.Text = produto.gQuantidadeRealPrecoPromocao
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim conn As New Configuracoes
        Dim idAdmin As String = MDIprincipal.lblIdAdmin.Text

        If txtcodigo.Text = "" Or Not IsNumeric(txtquantidade.Text) Then
            MsgBox("Preencha todos os campos", MsgBoxStyle.Exclamation, "Validação de Campos")
            Exit Sub
        End If

        Dim estoqueAtual As Decimal = 0
        If IsNumeric(txtestoque.Text) Then estoqueAtual = CDec(txtestoque.Text)
        ' The quantity goes as text into a decimal column: plain digits with a point.
        Dim novaQuantidade As String = (estoqueAtual + CDec(txtquantidade.Text)).ToString(Globalization.CultureInfo.InvariantCulture)

        Dim retorno As Boolean = conn.ModuloAtualizaEstoqueNOVO(txtcodigo.Text, txtproduto.Text, novaQuantidade, produto.gCategoriaCompra, cboFornecedor.Text,
                                                                txtprecocusto.Text, txtprecovenda.Text, txtprecopromocao.Text, "", idAdmin)
        If retorno = True Then
            conn.ModuloCadastraHistoricoCompra(txtcodigo.Text, txtproduto.Text, txtcodigobarras.Text, cboFornecedor.Text, produto.gCategoriaCompra,
                                               txtdatacompra.Text, txtquantidade.Text, txtprecocusto.Text, txtprecovenda.Text, txtprecopromocao.Text,
                                               produto.gEmpresaCompra, produto.gMargemLucroVenda, produto.gMargemLucroPromocao, idAdmin, "", txtnotafiscal.Text)
            MsgBox("Estoque Atualizado com sucesso", MsgBoxStyle.Information, "Estoque")
            txtquantidade.Text = ""
            txtnotafiscal.Text = ""
            CarregaProduto()
        Else
            MsgBox("Estoque Não Atualizado", MsgBoxStyle.Information, "Estoque")
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
