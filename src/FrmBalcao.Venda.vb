Imports System.Drawing.Printing
Imports WelroRen.SAT

Partial Public Class FrmBalcao

    ''' <summary>
    ''' The opener (FrmValidaCaixa, or the quote and service-order screens) fills seller, register,
    ''' date and register id before Show. Load adds the payment types, the coupon printer, the clock,
    ''' and clears the sale; the sale session is created with the first item (AbreSessaoVenda).
    ''' </summary>
    Private Sub FrmBalcao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Timer1 = New System.Windows.Forms.Timer With {.Interval = 1000, .Enabled = True}
        Dim Conta As New Configuracoes
        Dim IdAdmin As String = MDIprincipal.lblIdAdmin.Text
        cboPagamento.DataSource = Conta.BuscaPagamentos(IdAdmin).WelroRenTbPagamento
        cboPagamento.DisplayMember = "Nome"
        cboPagamento.ValueMember = "Nome"
        Conta.LocalizaImpressora("Caixa", IdAdmin)
        txtcaminhoimpressora.Text = Conta.gImpressoradirecionada
        txtStatusCatIMP.Text = "Caixa"
        If lblatendente.Text = "Vend" Or lblatendente.Text = "" Then lblatendente.Text = MDIprincipal.lblUser.Text
        If lbldataCaixa.Text = "data" Then lbldataCaixa.Text = Format(Now, "dd/MM/yyyy")
        lblhoraCaixa.Text = Format(Now, "HH:mm:ss")
        NovaVenda()
    End Sub

    Private Sub FrmBalcao_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Timer1.Stop()
    End Sub

    ''' <summary>
    ''' One session row per sale (WelroRentbSessaoMoviementoCaixa): its items, payments, commission
    ''' and history carry its number, which the view of the last session gives back.
    ''' </summary>
    Sub AbreSessaoVenda()
        Dim Conta As New Configuracoes
        Dim IdAdmin As String = MDIprincipal.lblIdAdmin.Text
        If Conta.CadastraSessaoMovimentoCaixaDiario(lbldataCaixa.Text, lblNomeCaixa.Text, lblIdCaixa.Text, lblatendente.Text, MDIprincipal.lblReferenciaCaixa.Text, IdAdmin) = True _
            AndAlso Conta.BuscaSessaoMovimentoCaixaDiario(lblIdCaixa.Text, lblsessao.Text, IdAdmin) = True Then
            lblsessao.Text = Conta.gidSessaoCaixa
        End If
    End Sub

    ''' <summary>
    ''' Empties the screen for the next sale; lblsessao "0" makes the next item open a new session.
    ''' </summary>
    Sub NovaVenda()
        txtCupom.Text = ""
        GV.Rows.Clear()
        ListBox1.Items.Clear()
        TXTCONTADOR.Text = "0"
        lblsessao.Text = "0"
        txtsubtotal.Text = FormatNumber(0, 2)
        txtdesconto.Text = FormatNumber(0, 2)
        txttotal.Text = FormatNumber(0, 2)
        txtvalorPago.Text = ""
        txttroco.Text = ""
        For Each Campo As TextBox In {lblcliente, txtCpf, txtIdCliente, txtNomeCliente, txtdelivery, txtendereco, txtbairro, txtcidade, txtuf, txtreferencia, txtProduto, txtDescricao, txtpreco, txtcodigoBarras}
            Campo.Text = ""
        Next
        lblmsg.Text = ""
        ckTroca.Checked = False
        txtquantidade.Text = "1"
        txtcodigoBarras.Focus()
        Button4.Enabled = False
    End Sub

    ''' <summary>Text of an amount box as a number; an empty or non-numeric box counts as 0.</summary>
    Function Valor(ByVal Texto As String) As Decimal
        If IsNumeric(Texto) Then Return CDec(Texto)
        Return 0
    End Function

    ''' <summary>Items still in the sale (lines cancelled with Canc.Item stay in GV, marked).</summary>
    Function ItensVenda() As Integer
        Return GV.Rows.Cast(Of DataGridViewRow).Count(Function(Linha) Linha.Tag <> "Cancelado")
    End Function

    ''' <summary>
    ''' Sum of the lines in GV: a sale line adds its quantity times price, an exchanged item (Troca)
    ''' is credited. Lines are rounded to cents as on the coupon.
    ''' </summary>
    Public Sub subtotal()
        Dim Soma As Decimal = 0
        For Each Linha As DataGridViewRow In GV.Rows
            Dim ValorLinha As Decimal = Math.Round(CDec(Linha.Cells(2).Value) * CDec(Linha.Cells(3).Value), 2)
            If Linha.Tag = "Venda" Then Soma += ValorLinha
            If Linha.Tag = "Troca" Then Soma -= ValorLinha
        Next
        txtsubtotal.Text = FormatNumber(Soma, 2)
        total()
        CalculaTroco()
    End Sub

    Public Sub total()
        txttotal.Text = FormatNumber(Valor(txtsubtotal.Text) - Valor(txtdesconto.Text), 2)
    End Sub

    ''' <summary>Change = paid − total; nothing is shown until an amount is paid.</summary>
    Public Sub CalculaTroco()
        If txtvalorPago.Text = "" Then
            txttroco.Text = ""
        Else
            txttroco.Text = FormatNumber(Valor(txtvalorPago.Text) - Valor(txttotal.Text), 2)
        End If
    End Sub

    ''' <summary>
    ''' Value of the sale, from subtotal and discount: FrmPagamentoAuxiliar lowers txttotal as the
    ''' parts are paid.
    ''' </summary>
    Function ValorTotalVenda() As Decimal
        Return Valor(txtsubtotal.Text) - Valor(txtdesconto.Text)
    End Function

    Public Sub Gaveta()
        GavetaDinheiro.AcionaGaveta.Abrir()
    End Sub

    ''' <summary>One commission row per sale, tied to its session (FrmCalculoComissaoVendedor sums them).</summary>
    Public Sub CalculaComissao()
        Dim Conta As New Configuracoes
        Conta.CadastraComissaoCaixaAberto(lblatendente.Text, ValorTotalVenda(), lbldataCaixa.Text, ItensVenda(), lblsessao.Text, MDIprincipal.lblIdAdmin.Text)
    End Sub

    ''' <summary>
    ''' Writes the amounts into the sale's session row and gives its history rows the customer and
    ''' the payment type. FrmPagamentoAuxiliar calls it for a split payment.
    ''' </summary>
    Public Sub FechaSessaoVenda(ByVal TipoPagamento As String, ByVal ValorPago As String, ByVal Troco As String)
        Dim Conta As New Configuracoes
        Dim IdAdmin As String = MDIprincipal.lblIdAdmin.Text
        Dim Cliente As String = If(lblcliente.Text = "", "Não Cadastrado", lblcliente.Text)
        Conta.FechaSessaoOperacaoCaixaCANCELAMENTO(lblsessao.Text, txtsubtotal.Text, txtdesconto.Text, ValorPago, Troco, TipoPagamento, ValorTotalVenda(), ItensVenda(), IdAdmin)
        Conta.AtualizaHistoricoVendaCliente(lblsessao.Text, Cliente, TipoPagamento, IdAdmin)
    End Sub

    ''' <summary>
    ''' The receivable of the sale, as FrmPagamentoAuxiliar.CalculoPagamento posts each part: due
    ''' after the payment type's grace days, less its card fee (50,00 at 2,5 % posts 48,75).
    ''' </summary>
    Sub RegistraRecebimento(ByVal Pagamento As String, ByVal ValorVenda As Decimal)
        Dim Conta As New Configuracoes
        Dim IdAdmin As String = MDIprincipal.lblIdAdmin.Text
        Conta.CarregaCarenciaPagamento(Pagamento, IdAdmin)
        Dim DataReceita As Date = DateAdd(DateInterval.Day, Valor(Conta.gCarenciaPagamento), CDate(lbldataCaixa.Text))
        Dim Liquido As Decimal = ValorVenda - ValorVenda * Valor(Conta.gtaxaPagamento) / 100
        Conta.PlanoRecebimento(DataReceita, "Caixa - " & lbldataCaixa.Text & " - dia da Receita " & DataReceita, Pagamento, "Receb. " & Pagamento, Pagamento, FormatNumber(Liquido, 2), IdAdmin)
    End Sub

    ''' <summary>
    ''' A sale can be closed when it has items and is paid in full; an empty paid box means the
    ''' exact total.
    ''' </summary>
    Function VendaPronta() As Boolean
        If ItensVenda() = 0 Then
            MsgBox("Nenhum Item na Venda", MsgBoxStyle.Exclamation, "Validação")
            Return False
        End If
        subtotal()
        If txtvalorPago.Text = "" Then txtvalorPago.Text = txttotal.Text
        CalculaTroco()
        If Valor(txtvalorPago.Text) < Valor(txttotal.Text) Then
            MsgBox("Valor Pago menor que o Total da Venda", MsgBoxStyle.Exclamation, "Validação")
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Finishing with one payment type: what FrmPagamentoAuxiliar does for each part of a split
    ''' payment (payment row, receivable, drawer, commission), plus the session row, the history,
    ''' the coupon and a clean screen.
    ''' </summary>
    Sub FinalizaVenda()
        If Not VendaPronta() Then Exit Sub
        Dim Conta As New Configuracoes
        Dim IdAdmin As String = MDIprincipal.lblIdAdmin.Text
        Dim Pagamento As String = cboPagamento.Text
        Conta.FechaSessaoOperacaoCaixa(lblNomeCaixa.Text, lblsessao.Text, Valor(txtsubtotal.Text), Valor(txtdesconto.Text), Valor(txtvalorPago.Text), txttroco.Text, Pagamento,
                                       Valor(txttotal.Text), ItensVenda(), MDIprincipal.lblReferenciaCaixa.Text, lbldataCaixa.Text, IdAdmin)
        RegistraRecebimento(Pagamento, Valor(txttotal.Text))
        FechaSessaoVenda(Pagamento, txtvalorPago.Text, txttroco.Text)
        Gaveta()
        CalculaComissao()
        If MsgBox("Deseja Imprimir o Cupom?", MsgBoxStyle.YesNo, "Venda Finalizada") = MsgBoxResult.Yes Then ImprimeCupom()
        NovaVenda()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click, FechaCompraF9ToolStripMenuItem.Click
        FinalizaVenda()
    End Sub

    ''' <summary>
    ''' Returns one line: its stock goes back as it came (a sold item returns to stock, an exchanged
    ''' one leaves it again), its movement row and history row are removed, and the coupon notes it.
    ''' </summary>
    Sub CancelaItem(ByVal Linha As DataGridViewRow)
        Dim Conta As New Configuracoes
        Dim IdAdmin As String = MDIprincipal.lblIdAdmin.Text
        Dim Codigo As String = Linha.Cells(0).Value
        Dim Quantidade As Decimal = CDec(Linha.Cells(2).Value)
        If Conta.LocalizaBaixaEstoquePeloBalcao(Codigo, IdAdmin) = True Then
            Conta.AtualizaEstoqueBalcao(Conta.gidnumeroBaixaEstoque, CDec(Conta.gquantidadeBaixaEstoque) + If(Linha.Tag = "Troca", -Quantidade, Quantidade), IdAdmin)
        End If
        For Each Movimento As DataRow In Conta.BuscasProdutoCaixaCancelar(lblsessao.Text, IdAdmin).WelroRenTbMovimentacaoCaixaAberto.Rows
            If Movimento("CodigoBarras") = Codigo AndAlso Movimento("Quantidade") = Quantidade Then
                Conta.DeletaComAutorizacaoMovimentoCaixaDiario(Movimento("IdNumero"), IdAdmin)
                Exit For
            End If
        Next
        If Linha.Tag = "Venda" Then Conta.DeletaHistoricoVendaClienteSessao(lblsessao.Text, Codigo, Linha.Cells(2).Value, IdAdmin)
        Linha.Tag = "Cancelado"
        txtCupom.AppendText("Cancelado = 00" & (Linha.Index + 1) & "   " & Codigo & "  " & Linha.Cells(1).Value & vbCrLf)
    End Sub

    ''' <summary>Canc.Item: the item is asked by its number on the coupon, the last one offered.</summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        If ItensVenda() = 0 Then
            MsgBox("Nenhum Item na Venda", MsgBoxStyle.Exclamation, "Cancelamento")
            Exit Sub
        End If
        Dim Item As Integer = Val(InputBox("Número do Item a Cancelar:", "Cancelamento de Item", GV.Rows.Count))
        If Item < 1 OrElse Item > GV.Rows.Count Then Exit Sub
        If GV.Rows(Item - 1).Tag = "Cancelado" Then
            MsgBox("Item já Cancelado", MsgBoxStyle.Exclamation, "Cancelamento")
            Exit Sub
        End If
        CancelaItem(GV.Rows(Item - 1))
        subtotal()
    End Sub

    ''' <summary>
    ''' Canc.Venda: every item goes back to stock and the session is deleted. With nothing rung up it
    ''' leaves the screen, which has no title bar to close it.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If GV.Rows.Count = 0 Then
            If MsgBox("Deseja Sair da Tela de Venda?", MsgBoxStyle.YesNo, "Venda") = MsgBoxResult.Yes Then Close()
            Exit Sub
        End If
        If MsgBox("Deseja Cancelar a Venda?", MsgBoxStyle.YesNo, "Cancelamento") <> MsgBoxResult.Yes Then Exit Sub
        For Each Linha As DataGridViewRow In GV.Rows
            If Linha.Tag <> "Cancelado" Then CancelaItem(Linha)
        Next
        Dim Conta As New Configuracoes
        Conta.CancelaOperacaodeSessao(lblsessao.Text, MDIprincipal.lblIdAdmin.Text)
        NovaVenda()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If ItensVenda() = 0 Then
            MsgBox("Nenhum Item na Venda", MsgBoxStyle.Exclamation, "Validação")
            Exit Sub
        End If
        subtotal()
        FrmPagamentoAuxiliar.Show()
    End Sub

    ''' <summary>
    ''' Cupom S@t (F12): the sold lines, the discount (exchanges included) and the buyer's CPF/CNPJ
    ''' go to the SAT; its answer fields land in ListBox1 and, once issued, the CF-e number and key
    ''' go on the coupon and the sale is finished.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click, Sat.Click
        If Not VendaPronta() Then Exit Sub
        Dim Itens As New List(Of String())
        Dim Produtos As Decimal = 0
        For Each Linha As DataGridViewRow In GV.Rows
            If Linha.Tag = "Venda" Then
                Itens.Add(New String() {Linha.Cells(0).Value, Linha.Cells(1).Value, Linha.Cells(2).Value, Linha.Cells(3).Value})
                Produtos += Math.Round(CDec(Linha.Cells(2).Value) * CDec(Linha.Cells(3).Value), 2)
            End If
        Next
        Dim Resposta As String() = SatFiscal.EnviarDadosVenda(MDIprincipal.lblCNPJ.Text, txtCpf.Text, Itens, Produtos - Valor(txttotal.Text), cboPagamento.Text, Valor(txtvalorPago.Text)).Split("|"c)
        ListBox1.Items.Clear()
        ListBox1.Items.AddRange(Resposta)
        If Resposta(1) <> "06000" Then
            MsgBox(Resposta(3), MsgBoxStyle.Exclamation, "S@T")
            Exit Sub
        End If
        ListBox1.SelectedIndex = 8
        IO.File.WriteAllText(TextBox3.Text & Resposta(8) & ".xml", System.Text.Encoding.UTF8.GetString(Convert.FromBase64String(Resposta(6))))
        txtCupom.AppendText("CF-e SAT Nº " & Resposta(8).Substring(34, 6) & vbCrLf & "Chave: " & Resposta(8).Substring(3) & vbCrLf)
        FinalizaVenda()
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox1.SelectedIndexChanged
        lblmsg.ForeColor = Color.White
        lblmsg.Text = ListBox1.Text
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        ImprimeCupom()
    End Sub

    ''' <summary>
    ''' The coupon goes to the printer set for the category "Caixa"; with none set it is shown in a
    ''' print preview, from which it can be printed.
    ''' </summary>
    Sub ImprimeCupom()
        Try
            Dim Documento As New PrintDocument
            AddHandler Documento.PrintPage, AddressOf PaginaCupom
            If txtcaminhoimpressora.Text = "" Then
                Dim Previa As New PrintPreviewDialog With {.Document = Documento, .Text = "Cupom"}
                Previa.ShowDialog()
            Else
                Documento.PrinterSettings.PrinterName = txtcaminhoimpressora.Text
                Documento.Print()
            End If
        Catch ex As Exception
            MsgBox(ex.Message.ToString)
        End Try
    End Sub

    Private Sub PaginaCupom(ByVal sender As Object, ByVal e As PrintPageEventArgs)
        Dim Linha As New String("-"c, 40)
        Dim Texto As String = MDIprincipal.lblNomeEmpresa.Text & vbCrLf & "Venda: " & lblsessao.Text & "   " & lbldataCaixa.Text & " " & lblhoraCaixa.Text & vbCrLf &
            "Vendedor: " & lblatendente.Text & vbCrLf & Linha & vbCrLf & txtCupom.Text & Linha & vbCrLf &
            "Subtotal: " & txtsubtotal.Text & vbCrLf & "Desconto: " & txtdesconto.Text & vbCrLf & "Total: " & txttotal.Text & vbCrLf &
            cboPagamento.Text & ": " & txtvalorPago.Text & "   Troco: " & txttroco.Text & vbCrLf
        If lblcliente.Text <> "" Or txtCpf.Text <> "" Then Texto &= "Cliente: " & lblcliente.Text & "  " & txtCpf.Text & vbCrLf
        If txtdelivery.Text = "Sim" Then Texto &= "Entrega: " & txtendereco.Text & " - " & txtbairro.Text & " - " & txtcidade.Text & "/" & txtuf.Text & vbCrLf & txtreferencia.Text & vbCrLf
        e.Graphics.DrawString(Texto, New Font("Courier New", 8), Brushes.Black, e.MarginBounds.Left, e.MarginBounds.Top)
    End Sub

    ''' <summary>Customer of the sale, with delivery data: Cliente (F10), Cli2 (Alt+W), motoboy and "+" buttons.</summary>
    Private Sub Cliente_Click(sender As Object, e As EventArgs) Handles Cliente.Click, Cli2.Click, Button9.Click, Button10.Click
        FrmChamaCliente.Show()
    End Sub

    Private Sub ClienteToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ClienteToolStripMenuItem.Click
        lblcliente.Focus()
        lblcliente.SelectAll()
    End Sub

    ''' <summary>Nota Paulista (Alt+M): the buyer's CPF/CNPJ for the coupon.</summary>
    Private Sub NotapaulistaaltMToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NotapaulistaaltMToolStripMenuItem.Click
        txtCpf.Focus()
        txtCpf.SelectAll()
    End Sub

    Private Sub CodigoToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles CodigoToolStripMenuItem1.Click, PictureBox2.Click, TXTCONTADOR.Click
        txtcodigoBarras.Focus()
        With txtcodigoBarras
            .BackColor = Color.Blue
            .ForeColor = Color.White
        End With
    End Sub

    ''' <summary>Captioned "Valor Pago F7" (key F7) although named Desconto.</summary>
    Private Sub DescontoF8ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DescontoF8ToolStripMenuItem.Click
        txtvalorPago.Focus()
        With txtvalorPago
            .Text = ""
            .BackColor = Color.Blue
            .ForeColor = Color.White
        End With
    End Sub

    ''' <summary>The menu's "teste" opens the drawer, to check it.</summary>
    Private Sub TesteToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TesteToolStripMenuItem.Click
        Gaveta()
    End Sub

    ''' <summary>
    ''' Help: the screen's shortcut keys, read from its menu items (as an MDI child their menu is
    ''' merged into the main window's).
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Dim Teclas As String = ""
        For Each Menu As ToolStripMenuItem In {CodigoToolStripMenuItem1, BuscaProdutoNomeF3ToolStripMenuItem, QuantidadeToolStripMenuItem, AdicionarToolStripMenuItem,
                ValorPagoF7ToolStripMenuItem, DescontoF8ToolStripMenuItem, TipoPagamentoToolStripMenuItem, FechaCompraF9ToolStripMenuItem, Cliente, Sat,
                ClienteToolStripMenuItem, Cli2, NotapaulistaaltMToolStripMenuItem}
            Teclas &= New KeysConverter().ConvertToString(Menu.ShortcutKeys) & " - " & Menu.Text & vbCrLf
        Next
        MsgBox(Teclas, MsgBoxStyle.Information, "Teclas de Atalho")
    End Sub

    ''' <summary>Stock look-up, as the main window's stock button.</summary>
    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        Dim Estoque As New FrmRelatorioEstoqueOnline
        Estoque.MdiParent = MDIprincipal
        Estoque.Show()
    End Sub

    ''' <summary>Pag.Multiplo and Cupom S@t need items; Finalizar waits for them and the paid amount.</summary>
    Private Sub TXTCONTADOR_TextChanged(sender As Object, e As EventArgs) Handles TXTCONTADOR.TextChanged
        Button1.Enabled = TXTCONTADOR.Text <> "0"
        Button7.Enabled = TXTCONTADOR.Text <> "0"
        If TXTCONTADOR.Text = "0" Then Button4.Enabled = False
    End Sub

    Private Sub ckTroca_CheckedChanged(sender As Object, e As EventArgs) Handles ckTroca.CheckedChanged
        ckTroca.ForeColor = If(ckTroca.Checked, Color.Red, Color.Black)
        txtcodigoBarras.Focus()
    End Sub

    ''' <summary>A customer typed by name brings the CPF of his register when none is given yet.</summary>
    Private Sub lblcliente_TextChanged(sender As Object, e As EventArgs) Handles lblcliente.TextChanged
        If lblcliente.Text = "" Or txtCpf.Text <> "" Then Exit Sub
        Dim Conta As New Configuracoes
        Conta.buscaClientePorNomeCPF(lblcliente.Text, MDIprincipal.lblIdAdmin.Text)
        If Conta.preclientecpf <> "" And Conta.preclientecpf <> "NDA" Then txtCpf.Text = Conta.preclientecpf
    End Sub

    ''' <summary>The CPF, or the CNPJ when ckcnpj is checked, is checked as on the customer register.</summary>
    Private Sub txtCpf_LostFocus(sender As Object, e As EventArgs) Handles txtCpf.LostFocus, ckcnpj.CheckedChanged
        If txtCpf.Text = "" Then Exit Sub
        Dim Conta As New Configuracoes
        Dim Documento As String = If(ckcnpj.Checked, "CNPJ", "CPF")
        If If(ckcnpj.Checked, Conta.ValidaCNPJ(txtCpf.Text), Conta.ValidaCPF(txtCpf.Text)) Then
            lblmsg.Text = Documento & " VÁLIDO"
            lblmsg.ForeColor = Color.Green
        Else
            lblmsg.Text = Documento & " INVÁLIDO"
            lblmsg.ForeColor = Color.Red
        End If
    End Sub

    Private Sub txtCpf_TextChanged(sender As Object, e As EventArgs) Handles txtCpf.TextChanged
        lblmsg.Text = ""
    End Sub

End Class
