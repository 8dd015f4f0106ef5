Public Class FrmTrocaNomeProduto

    ''' <summary>
    ''' Category and supplier of the selected product, written back unchanged with the prices.
    ''' </summary>
    Dim gCategoria As String
    Dim gFornecedor As String

    Private Sub FrmTrocaNomeProduto_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CarregaGV()
        txtLocalizar.Focus()
    End Sub

    ''' <summary>
    ''' Active products only (Status 'Sim'): by exact barcode when ckCodBarras is ticked, else by
    ''' any part of the name; an empty name lists them all.
    ''' </summary>
    Sub CarregaGV()
        Dim cr As New Configuracoes
        Dim idAdmin As String = MDIprincipal.lblIdAdmin.Text
        Try
            If ckCodBarras.Checked = True Then
                gv.DataSource = cr.BuscaManutencaoProduto(txtLocalizar.Text, idAdmin).WelroRenVwManutencaoProdutos
            Else
                gv.DataSource = cr.BuscaManutencaoProdutoPORNOME(txtLocalizar.Text, idAdmin).WelroRenVwManutencaoProdutos
            End If
            gv.Columns("foto").Visible = False
            gv.Columns("IdAdmin").Visible = False
            gv.Columns("Produto").Width = 250
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        CarregaGV()
    End Sub

    Private Sub txtLocalizar_KeyDown(sender As Object, e As KeyEventArgs) Handles txtLocalizar.KeyDown
        If e.KeyCode = Keys.Enter Then CarregaGV()
    End Sub

    ''' <summary>
    ''' Name, barcode, description, quantity and status come from the grid row; the prices,
    ''' category and supplier from the product's stock row (WelroRenVwAddEstoque).
    ''' </summary>
    Private Sub gv_RowEnter(sender As Object, e As DataGridViewCellEventArgs) Handles gv.RowEnter
        Try
            Dim linha As DataGridViewRow = gv.Rows(e.RowIndex)
            txtIdProduto.Text = linha.Cells("IdNumero").Value.ToString
            txtProduto.Text = linha.Cells("Produto").Value.ToString
            txtCodigoBarras.Text = linha.Cells("CodigoBarras").Value.ToString
            txtDescricao.Text = linha.Cells("Descricao").Value.ToString
            txtQuantidade.Text = linha.Cells("Quantidade").Value.ToString
            cboStatus.Text = linha.Cells("Status").Value.ToString

            txtPrecoCusto.Text = ""
            txtPrecoVenda.Text = ""
            txtPrecoPromocao.Text = ""
            Dim cr As New Configuracoes
            For Each r As DataRow In cr.CarregaProdutosEstoquePorNomeGeral(txtProduto.Text, MDIprincipal.lblIdAdmin.Text).WelroRenVwAddEstoque.Rows
                If r("IdNumero").ToString = txtIdProduto.Text Then
                    txtPrecoCusto.Text = r("PrecoCusto").ToString
                    txtPrecoVenda.Text = r("PrecoVenda").ToString
                    txtPrecoPromocao.Text = r("PrecoPromocao").ToString
                    gCategoria = r("Categoria").ToString
                    gFornecedor = r("Fornecedor").ToString
                End If
            Next
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Writes the product (name, barcode, description, status), its stock row (name, quantity,
    ''' prices) and a line in the maintenance log.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim conn As New Configuracoes
        Dim idAdmin As String = MDIprincipal.lblIdAdmin.Text

        If txtIdProduto.Text = "" Or txtProduto.Text = "" Or txtPrecoVenda.Text = "" Or Not IsNumeric(txtQuantidade.Text) Then
            MsgBox("Selecione um produto e preencha todos os campos", MsgBoxStyle.Exclamation, "Validação de Campos")
            Exit Sub
        End If

        Dim retorno As Boolean = conn.AtualizaItensEstoqueWelroRentbnomeProduto(txtIdProduto.Text, txtProduto.Text, txtCodigoBarras.Text,
                                                                              txtDescricao.Text, cboStatus.Text, idAdmin)
        If retorno = True Then
            conn.ModuloAtualizaEstoque(txtIdProduto.Text, txtProduto.Text, CDec(txtQuantidade.Text), gCategoria, gFornecedor,
                                       txtPrecoCusto.Text, txtPrecoVenda.Text, txtPrecoPromocao.Text, idAdmin)
            conn.GragaLOGAlteracaoProduto(MDIprincipal.lblUser.Text, txtIdProduto.Text, Now, txtProduto.Text, txtCodigoBarras.Text,
                                          txtDescricao.Text, idAdmin)
            MsgBox("Produto Alterado com sucesso", MsgBoxStyle.Information, "Alterado")
            CarregaGV()
        Else
            MsgBox("Produto Não Alterado", MsgBoxStyle.Information, "Alterado")
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
