Public Class FrmAdicionarProduto

    ''' <summary>
    ''' Set by FrmCompraProduto.CarregaCampos before Show. Binding the combos at Load selects their
    ''' first item, so the supplier and company are put back from these; the category has no box.
    ''' </summary>
    Public gCategoria As String
    Public gfonecedor As String
    Public gempresa As String

    Private Sub FrmAdicionarProduto_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim cr As New Configuracoes
        Dim idAdmin As String = MDIprincipal.lblIdAdmin.Text
        Try
            cboFornecedor.DataSource = cr.Fornecedor(idAdmin).WelroRenTbFornecedor
            cboFornecedor.DisplayMember = "Nome"
            cboFornecedor.ValueMember = "Nome"
            CboEmpresa.DataSource = cr.CategoriaEmpresaNOVO("", idAdmin).WelroRenTbEmpresa
            CboEmpresa.DisplayMember = "Nome"
            CboEmpresa.ValueMember = "Nome"
        Catch ex As Exception
        End Try
        cboFornecedor.Text = gfonecedor
        CboEmpresa.Text = gempresa
        txtdatacompra.Value = Now
        txtQuantidade.Focus()
    End Sub

    ''' <summary>
    ''' Margins over cost in percent, e.g. cost 10,00 and sale 15,00 give 50,0. A cost of zero or a
    ''' non-numeric price leaves them as they were.
    ''' </summary>
    Private Sub Precos_LostFocus(sender As Object, e As EventArgs) Handles txtPrecoCusto.LostFocus, TxtPrecoVenda.LostFocus, txtPrecoPromocao.LostFocus
        Try
            Dim custo As Decimal = txtPrecoCusto.Text
            txtMargemLucroVenda.Text = FormatNumber((CDec(TxtPrecoVenda.Text) - custo) * 100 / custo, 1)
            txtMargemLucroPromocao.Text = FormatNumber((CDec(txtPrecoPromocao.Text) - custo) * 100 / custo, 1)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The stock row takes the new total (current + bought) and the prices typed here; the
    ''' purchase goes to the history with the quantity bought.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim conn As New Configuracoes
        Dim idAdmin As String = MDIprincipal.lblIdAdmin.Text

        If txtcodigo.Text = "" Or Not IsNumeric(txtQuantidade.Text) Then
            MsgBox("Preencha todos os campos", MsgBoxStyle.Exclamation, "Validação de Campos")
            Exit Sub
        End If

        Dim estoqueAtual As Decimal = 0
        If IsNumeric(txtEstoque.Text) Then estoqueAtual = CDec(txtEstoque.Text)
        Dim novaQuantidade As Decimal = estoqueAtual + CDec(txtQuantidade.Text)
        Try
            txtvalorTotalEstoque.Text = FormatNumber(novaQuantidade * CDec(TxtPrecoVenda.Text), 2)
        Catch ex As Exception
        End Try

        Dim retorno As Boolean = conn.ModuloAtualizaEstoque(txtcodigo.Text, txtProdutos.Text, novaQuantidade, gCategoria, cboFornecedor.Text,
                                                            txtPrecoCusto.Text, TxtPrecoVenda.Text, txtPrecoPromocao.Text, idAdmin)
        If retorno = True Then
            conn.ModuloCadastraHistoricoCompra(txtcodigo.Text, txtProdutos.Text, txtcodigoBarras.Text, cboFornecedor.Text, gCategoria,
                                               txtdatacompra.Text, txtQuantidade.Text, txtPrecoCusto.Text, TxtPrecoVenda.Text, txtPrecoPromocao.Text,
                                               CboEmpresa.Text, txtMargemLucroVenda.Text, txtMargemLucroPromocao.Text, idAdmin, txtGrade.Text, txtNotaFiscal.Text)
            MsgBox("Estoque Atualizado com sucesso", MsgBoxStyle.Information, "Estoque")
            Me.Close()
        Else
            MsgBox("Estoque Não Atualizado", MsgBoxStyle.Information, "Estoque")
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
