' Runs the item-entry side of the counter-sale form: it looks products up by barcode or by name
' through Configuracoes, records each item as a cash movement, adjusts stock, and appends a
' receipt line and a customer-history entry. A barcode typed and confirmed flows from the barcode
' box's LostFocus into BuscaProduto, then AdicionaMovimentoNoCaixa, which calls
' CadastraMovimentoCaixaDiario, BaixaNoEstoque (only when that call reports success) and
' PreencheCupom, before subtotal runs. The text boxes hold the current item between these methods,
' so they must still be filled when AdicionaMovimentoNoCaixa runs and are cleared only afterwards.
' ckTroca switches every step between a sale and an exchange.
Imports WelroRen.Configuracoes
Imports System.Drawing.Printing
Partial Public Class FrmBalcao
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Keeps the clock label current; AdicionaMovimentoNoCaixa records this label's text as the
    ''' time of each movement.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        lblhoraCaixa.Text = Format(Now, "HH:mm:ss")
    End Sub

    Private Sub QuantidadeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles QuantidadeToolStripMenuItem.Click
        txtquantidade.Focus()
        With txtquantidade
            .BackColor = Color.Blue
            .ForeColor = Color.White
        End With
    End Sub
    ''' <summary>
    ''' Runs for the ValorPagoF7 menu item, but focuses and clears the discount box.
    ''' </summary>
    Private Sub DescontoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ValorPagoF7ToolStripMenuItem.Click
        txtdesconto.Focus()
        With txtdesconto
            .Text = ""
            .BackColor = Color.Blue
            .ForeColor = Color.White
        End With
    End Sub

    Private Sub txtcodigoBarras_Click(sender As Object, e As EventArgs) Handles txtcodigoBarras.Click
        If txtquantidade.Text = "" Then
            txtquantidade.Text = "1"
        End If
        With txtcodigoBarras
            .BackColor = Color.Blue
            .ForeColor = Color.White
        End With
    End Sub

    Private Sub txtcodigoBarras_DoubleClick(sender As Object, e As EventArgs) Handles txtcodigoBarras.DoubleClick
        If txtquantidade.Text = "" Then
            txtquantidade.Text = "1"
        End If
    End Sub

    Private Sub txtcodigoBarras_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtcodigoBarras.KeyPress
        ' Enter becomes a Tab, so focus leaves the box and its LostFocus handler starts the
        ' product lookup.
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            e.Handled = True
            SendKeys.Send("{TAB}")
        End If
    End Sub

    Private Sub txtcodigoBarras_LostFocus(sender As Object, e As EventArgs) Handles txtcodigoBarras.LostFocus
        ' An empty box triggers no lookup; only the highlight is reset.
        If txtcodigoBarras.Text = "" Then
        Else
            ' Spaces are removed before the lookup, so "789 123" is searched as "789123".
            txtcodigoBarras.Text = Replace(txtcodigoBarras.Text, " ", "")
            BuscaProduto()
        End If
        With txtcodigoBarras
            .BackColor = Color.White
            .ForeColor = Color.Black
        End With

    End Sub

    Private Sub txtquantidade_Click(sender As Object, e As EventArgs) Handles txtquantidade.Click
        If txtquantidade.Text = "" Then
            txtquantidade.Text = "1"
        End If
        With txtquantidade
            .BackColor = Color.Blue
            .ForeColor = Color.White
        End With
    End Sub

    Private Sub txtquantidade_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtquantidade.KeyPress
    End Sub

    Private Sub txtquantidade_LostFocus(sender As Object, e As EventArgs) Handles txtquantidade.LostFocus
        With txtquantidade
            If txtquantidade.Text = "" Then
                txtquantidade.Text = "1"
            End If
            .BackColor = Color.White
            .ForeColor = Color.Black
        End With
    End Sub

    Private Sub TipoPagamentoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TipoPagamentoToolStripMenuItem.Click
        cboPagamento.Focus()
    End Sub

    Private Sub AdicionarToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AdicionarToolStripMenuItem.Click
        ' An empty barcode does nothing here, while btoAdicionar shows a warning instead.
        If txtcodigoBarras.Text = "" Then
        Else

            If txtquantidade.Text = "" Then
                txtquantidade.Text = "1"
            End If
            AdicionaMovimentoNoCaixa()
            subtotal()
            txtcodigoBarras.Text = ""
            txtcodigoBarras.Focus()
            ' Quantity goes back to 1 for the next item; btoAdicionar leaves it as it was.
            txtquantidade.Text = "1"

        End If
    End Sub

    Private Sub btoAdicionar_Click(sender As Object, e As EventArgs) Handles btoAdicionar.Click
        If txtcodigoBarras.Text = "" Then
            MsgBox("Digite um codigo de barras ou selecione o produto", MsgBoxStyle.Exclamation, "Validação")
        Else

            If txtquantidade.Text = "" Then
                txtquantidade.Text = "1"
            End If
            AdicionaMovimentoNoCaixa()
            subtotal()
            ' Clearing the exchange box means the next item defaults to a sale.
            ckTroca.Checked = False
            txtcodigoBarras.Text = ""
            txtcodigoBarras.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Adjusts stock for the item still shown in the boxes, looking it up by the barcode box's
    ''' text. An exchange adds the quantity back and a sale removes it: with 10 in stock and
    ''' quantity 2, a sale stores 8 and an exchange 12. Any exception, including a non-numeric
    ''' quantity, is caught and ignored, so no message appears.
    ''' </summary>
    Sub BaixaNoEstoque()
        Dim IdLogado As String
        IdLogado = MDIprincipal.lblIdAdmin.Text
        Try

            Dim Conta As New Configuracoes
            Dim Quantidade, Estoque As Decimal
            Dim Produto As String
            Dim Incluido As Boolean
            Dim ID As String
            Dim Novo_Estoque, Exact_Estoque As String

            Quantidade = txtquantidade.Text
            Produto = txtcodigoBarras.Text
            Incluido = Conta.LocalizaBaixaEstoquePeloBalcao(Produto, IdLogado)

            ID = Conta.gidnumeroBaixaEstoque
            Estoque = Conta.gquantidadeBaixaEstoque

            ' When the lookup finds nothing, the stock is left untouched.
            If Incluido = True Then
                If ckTroca.Checked Then
                    Novo_Estoque = Estoque + Quantidade
                    If Novo_Estoque <= 1 Then
                        Exact_Estoque = Novo_Estoque
                        Incluido = Conta.AtualizaEstoqueBalcao(ID, Exact_Estoque, IdLogado)
                    Else
                        Exact_Estoque = Novo_Estoque
                        Incluido = Conta.AtualizaEstoqueBalcao(ID, Exact_Estoque, IdLogado)
                    End If
                Else
                    Novo_Estoque = Estoque - Quantidade
                    If Novo_Estoque <= 1 Then
                        Exact_Estoque = Novo_Estoque
                        Incluido = Conta.AtualizaEstoqueBalcao(ID, Exact_Estoque, IdLogado)
                    Else
                        Exact_Estoque = Novo_Estoque
                        Incluido = Conta.AtualizaEstoqueBalcao(ID, Exact_Estoque, IdLogado)

                    End If

                End If

            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub txtdesconto_Click(sender As Object, e As EventArgs) Handles txtdesconto.Click
        With txtdesconto
            .Text = ""
            .BackColor = Color.Blue
            .ForeColor = Color.White
        End With
    End Sub

    Private Sub txtdesconto_LostFocus(sender As Object, e As EventArgs) Handles txtdesconto.LostFocus
        ' An empty discount counts as 0 for the total and change calculations that follow.
        If txtdesconto.Text = "" Then txtdesconto.Text = "0"
        total()
        CalculaTroco()
        With txtdesconto
            .BackColor = Color.White
            .ForeColor = Color.Black
            ' Formatting to two decimals happens after total and CalculaTroco, and only for
            ' numeric text.
            If IsNumeric(txtdesconto.Text) Then
                .Text = FormatNumber(txtdesconto.Text, 2)
            End If
        End With
    End Sub

    ''' <summary>
    ''' On a hit, the item is recorded at once with the current quantity, and the form is reset for
    ''' the next scan. On a miss, it clears the description, product and price boxes but keeps the
    ''' code, so the operator can correct it.
    ''' </summary>
    Sub BuscaProduto()
        Dim IdLogado As String
        IdLogado = MDIprincipal.lblIdAdmin.Text
        Dim Produto, codigo, Preco, Descricao As String
        Dim Incluido As Boolean
        Dim Conta As New Configuracoes
        codigo = txtcodigoBarras.Text
        codigo = codigo.Trim
        Incluido = Conta.BuscaProdutoCadastradorCodigoBarrasCaixa(codigo, IdLogado)
        If Incluido Then
            Produto = Conta.gProduto
            Descricao = Conta.gDescricaoProduto
            Preco = Conta.gPrecoVenda
            txtDescricao.Text = Descricao
            txtProduto.Text = Produto
            txtpreco.Text = Preco
            ' A product on promotion: the operator picks the price this item is sold at. The code is
            ' taken out while the dialog has focus, so this box's LostFocus does not look it up again.
            If Val(Conta.gPrecoPromocao) > 0 AndAlso Conta.gPrecoPromocao <> Preco Then
                txtcodigoBarras.Text = ""
                FrmChamaPrecoPromocao.ShowDialog()
                FrmChamaPrecoPromocao.Dispose()
                ' Whatever txtpreco holds once the dialog closes is the price
                ' AdicionaMovimentoNoCaixa records.
                txtcodigoBarras.Text = codigo
            End If

            If txtquantidade.Text = "" Then
                txtquantidade.Text = "1"
            End If
            AdicionaMovimentoNoCaixa()
            subtotal()
            ' Clearing the code before refocusing keeps the next LostFocus from looking the same
            ' item up again.
            txtcodigoBarras.Text = ""
            txtcodigoBarras.Focus()
            txtquantidade.Text = "1"
        Else
            MsgBox("Nenhum Produto Encontrado", MsgBoxStyle.Exclamation, "Produto")
            txtDescricao.Text = ""
            txtProduto.Text = ""
            txtpreco.Text = ""

        End If
    End Sub

    Private Sub txtvalorPago_Click(sender As Object, e As EventArgs) Handles txtvalorPago.Click
        With txtvalorPago
            .Text = ""
            .BackColor = Color.Blue
            .ForeColor = Color.White
        End With
    End Sub

    Private Sub txtvalorPago_LostFocus(sender As Object, e As EventArgs) Handles txtvalorPago.LostFocus
        ' Button4 becomes available once a paid amount has been entered and the change computed.
        Button4.Enabled = True
        CalculaTroco()
        With txtvalorPago
            .BackColor = Color.White
            .ForeColor = Color.Black
        End With
        txttroco.ForeColor = Color.Crimson

    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        FrmHelpCaixaNomedosProdutos.Show()
    End Sub

    Private Sub txtProduto_LostFocus(sender As Object, e As EventArgs) Handles txtProduto.LostFocus

    End Sub

    Private Sub txtProduto_TextChanged(sender As Object, e As EventArgs) Handles txtProduto.TextChanged

    End Sub
    ''' <summary>
    ''' Looks the product up by the text in the product box and, when found, records it right away.
    ''' The quantity always ends at 1, whatever it held before. On a miss, every item box is reset
    ''' and focus returns to the barcode box.
    ''' </summary>
    Sub BuscaProdutoPorNome()
        Dim Produto, Codigo, Preco, DescricaoProduto As String
        Dim Incluido As Boolean
        Dim IdLogado As String
        IdLogado = MDIprincipal.lblIdAdmin.Text

        Dim Conta As New Configuracoes
        Produto = txtProduto.Text
        Incluido = Conta.BuscaProdutoCadastradorProdutoCaixa(Produto, IdLogado)
        If Incluido Then
            Codigo = Conta.gCodigoBarras
            DescricaoProduto = Conta.gDescricaoProduto
            Preco = Conta.gPrecoVenda
            If txtquantidade.Text = "" Then
                txtquantidade.Text = "1"
            End If
            txtquantidade.Text = "1"
            txtDescricao.Text = DescricaoProduto
            txtcodigoBarras.Text = Codigo
            txtpreco.Text = Preco
            AdicionaMovimentoNoCaixa()
            subtotal()
        Else
            MsgBox("Nenhum Produto Encontrado", MsgBoxStyle.Exclamation, "Produto")
            txtDescricao.Text = ""
            txtcodigoBarras.Text = ""
            txtpreco.Text = ""
            txtProduto.Text = ""
            txtquantidade.Text = "1"
            txtcodigoBarras.Focus()
        End If
    End Sub


    ''' <summary>
    ''' Does the same lookup as BuscaProdutoPorNome but only fills the boxes and keeps any quantity
    ''' already typed. Recording is left to a later add action.
    ''' </summary>
    Sub BuscaProdutoPorNomeNOVO()
        Dim Produto, Codigo, Preco, DescricaoProduto As String
        Dim Incluido As Boolean
        Dim Conta As New Configuracoes

        Produto = txtProduto.Text
        Dim IdLogado As String
        IdLogado = MDIprincipal.lblIdAdmin.Text
        Incluido = Conta.BuscaProdutoCadastradorProdutoCaixa(Produto, IdLogado)
        If Incluido Then
            Codigo = Conta.gCodigoBarras
            DescricaoProduto = Conta.gDescricaoProduto
            Preco = Conta.gPrecoVenda
            If txtquantidade.Text = "" Then
                txtquantidade.Text = "1"
            End If
            txtDescricao.Text = DescricaoProduto
            txtcodigoBarras.Text = Codigo
            txtpreco.Text = Preco
        Else
            MsgBox("Nenhum Produto Encontrado", MsgBoxStyle.Exclamation, "Produto")
            txtDescricao.Text = ""
            txtcodigoBarras.Text = ""
            txtpreco.Text = ""
            txtProduto.Text = ""
            txtcodigoBarras.Focus()
        End If
    End Sub

    Private Sub BuscaProdutoNomeF4ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BuscaProdutoNomeF3ToolStripMenuItem.Click
        FrmHelpCaixaNomedosProdutos.Show()
    End Sub


    ''' <summary>
    ''' Builds one movement from the form's boxes and labels: the product box goes in as idProduto,
    ''' and the barcode box goes in as Produto. A non-numeric quantity makes CDec throw. The message
    ''' box then reports it, and nothing is recorded or printed.
    ''' </summary>
    Sub AdicionaMovimentoNoCaixa()
        Try
            Dim Produto, idProduto, Preco, Caixa, Hora, Atendente, sessaoNumero As String
            Dim Quantidade As Decimal
            Dim Incluido As Boolean
            Dim referencia As String
            Dim Conta As New Configuracoes
            Dim TipoCaixa As String
            If txtquantidade.Text = "" Then
                Quantidade = "1"
            Else
                Quantidade = CDec(txtquantidade.Text)
            End If
            idProduto = txtProduto.Text
            Produto = txtcodigoBarras.Text
            Preco = txtpreco.Text
            Caixa = lblNomeCaixa.Text
            Hora = lblhoraCaixa.Text
            Atendente = lblatendente.Text
            sessaoNumero = lblsessao.Text
            referencia = MDIprincipal.lblReferenciaCaixa.Text
            ' The first item of a sale opens its session.
            If sessaoNumero = "0" Then AbreSessaoVenda() : sessaoNumero = lblsessao.Text
            Dim IdLogado As String
            IdLogado = MDIprincipal.lblIdAdmin.Text
            If ckTroca.Checked Then
                TipoCaixa = "Troca"

            Else
                TipoCaixa = "Venda"

            End If
            ' The movement type is "Troca" when the exchange box is checked and "Venda" otherwise.
            Incluido = Conta.CadastraMovimentoCaixaDiario(idProduto, Produto, Preco, Quantidade, Caixa, Hora, Atendente, sessaoNumero, referencia, IdLogado, TipoCaixa)

            If Incluido = True Then
                BaixaNoEstoque()
            End If

            ' The receipt line and the new row are added even if the movement was not recorded.
            PreencheCupom()
            Dim nome As String
            Dim nome2, preco1, Quantidade2 As String
            nome = Produto
            nome2 = idProduto
            Quantidade2 = Quantidade
            preco1 = Preco
            nome = "0.00"

            ' Columns hold the barcode, product, quantity and price, and the fifth is always
            ' "0.00".
            Dim row As String() = New String() {Produto, idProduto, Quantidade, preco1, nome}
            ' The row's Tag keeps the movement type, which subtotal and the cancellations read.
            GV.Rows(GV.Rows.Add(row)).Tag = TipoCaixa
            With GV
                .Columns(0).DisplayIndex = 0
            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Erro")
        End Try
    End Sub

    ''' <summary>
    ''' Adds one numbered line to the receipt text box and, for sales only, saves a customer-history
    ''' entry. It reads the item boxes directly, so it must run before they are cleared.
    ''' </summary>
    Sub PreencheCupom()

        Dim Contador As String
        Contador = TXTCONTADOR.Text
        ' The counter text is converted to a number, incremented, and given a "00" prefix again:
        ' "007" becomes "008", and "009" becomes "0010".
        Contador = (Contador + 1)
        Contador = "00" + Contador
        TXTCONTADOR.Text = Contador
        Dim Texto As String
        Dim Quantidade As String
        Quantidade = txtquantidade.Text
        Dim Produto As String
        Produto = txtProduto.Text
        Dim Preco As String
        Preco = txtpreco.Text
        Dim Codigo As String
        Codigo = txtcodigoBarras.Text
        Dim Multi As String
        ' Quantity times unit price, e.g. 2 × 3.50 gives 7, formatted below with two decimals in
        ' the current culture.
        Multi = CDbl(Quantidade) * CDbl(Preco)
        Dim aCupomSequencia As String
        aCupomSequencia = Contador
        Multi = FormatNumber(Multi, 2)

        ' Exchanges get a "Troca = " prefix; both forms put the unit price, quantity and subtotal
        ' on an indented second line.
        If ckTroca.Checked Then
            Texto = "Troca" & " = " & aCupomSequencia & "-  " & Codigo & "  " & Produto & vbCrLf & "         " + "Uni=" + Preco + "  X " + Quantidade + "  SubTotal=" + Multi

            txtCupom.Text = txtCupom.Text & Texto & vbCrLf
            ' Moving the caret to the end and scrolling keeps the newest line visible.
            txtCupom.SelectionStart = txtCupom.Text.Length
            txtCupom.ScrollToCaret()
        Else
            Texto = aCupomSequencia & "   " & Codigo & "  " & Produto & vbCrLf & "         " + "Uni=" + Preco + "  X " + Quantidade + "  SubTotal=" + Multi

            txtCupom.Text = txtCupom.Text & Texto & vbCrLf
            txtCupom.SelectionStart = txtCupom.Text.Length
            txtCupom.ScrollToCaret()
        End If

        'CADASTRA DESCRIÇÃO DA VENDA NO HISTORICO CADASTRO CLIENTE
        Dim cliente, produtodesc, quantidadedesc, subtotaldesc, tipodepagamento, datadesc, sessao, cod, login As String
        Dim confirmaVenda As Boolean
        cliente = lblcliente.Text
        produtodesc = txtProduto.Text
        quantidadedesc = txtquantidade.Text
        subtotaldesc = Multi
        tipodepagamento = cboPagamento.Text
        datadesc = lbldataCaixa.Text
        sessao = lblsessao.Text
        cod = txtcodigoBarras.Text
        login = MDIprincipal.lblIdAdmin.Text
        ' A sale with no customer selected is saved under "Não Cadastrado".
        If lblcliente.Text = "" Then
            cliente = "Não Cadastrado"
        Else
            cliente = lblcliente.Text
        End If

        Dim Conta As New Configuracoes
        ' Exchanges write no customer-history entry.
        If ckTroca.Checked Then

        Else
            confirmaVenda = Conta.CadastraHistoricoVendaCliente(cliente, produtodesc, quantidadedesc, subtotaldesc, tipodepagamento, datadesc, sessao, cod, login)

        End If

        ' FIM DO CADASTRO 

    End Sub


End Class
