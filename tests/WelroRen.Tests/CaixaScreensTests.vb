Imports WelroRen

''' <summary>
''' The caixa and sales screens (their typed DataSets) on a register the test opens and a sale it
''' records with the Configuracoes calls FrmValidaCaixa and FrmBalcao make. The report adapters read
''' every tenant's rows and every register of a day is named "Ca" + ddMMyyyy, so each test has its
''' own tenant, seller, product and payment type and looks for those.
''' </summary>
Public Class CaixaScreensTests
    Inherits ProgramTest

    ''' <summary>
    ''' Both values are computed when the class is instantiated. The register name is "Ca" plus day,
    ''' month and year; for 5 March 2031 that gives "Ca05032031". Every tenant's register on the
    ''' same day gets the same name.
    ''' </summary>
    Private ReadOnly Hoje As String = Format(Now, "dd/MM/yyyy")
    Private ReadOnly Caixa As String = "Ca" & Format(Now, "ddMMyyyy")

    ''' <summary>
    ''' Today's register opened with the balance given (FrmValidaCaixa.ResultadoFalse), then one sale of
    ''' 2 x "Bolo" at 12,50 paid with pagamento (FrmBalcao: session, item, payment, session totals,
    ''' commission). Returns the register id.
    ''' </summary>
    Private Function Venda(admin As String, saldo As String, pagamento As String) As String
        Dim cr As New Configuracoes
        Dim vendedor = "Vendedor " & admin
        ' The register is opened with status "False" and the given opening balance.
        ' BuscaCaixaAberto must run next because it is what fills gidNumeroCaixa, which is read on
        ' the following line.
        cr.CadastraAbreCaixa(Caixa, Format(Now, "ddMMyyyy"), Format(Now, "hhmm"), "False", saldo, Hoje, CInt(admin), admin)
        cr.BuscaCaixaAberto(Format(Now, "ddMMyyyy"), CInt(admin), admin)
        Dim idCaixa As String = cr.gidNumeroCaixa
        ' The session is tied to the register id just read. BuscaSessaoMovimentoCaixaDiario then
        ' fills gidSessaoCaixa, which every later call needs.
        cr.CadastraSessaoMovimentoCaixaDiario(Hoje, Caixa, idCaixa, vendedor, CInt(admin), admin)
        cr.BuscaSessaoMovimentoCaixaDiario(idCaixa, "0", admin)
        Dim sessao As String = cr.gidSessaoCaixa
        ' The product name and code include the tenant, so "789" & "204" gives "789204" for tenant
        ' 204. Two units at 12,50 total 25,00.
        Assert.True(cr.CadastraMovimentoCaixaDiario("Bolo " & admin, "789" & admin, "12,50", 2D, Caixa, Format(Now, "hh:mm:ss"), vendedor, sessao, admin, admin, "Venda"))
        ' Each 25D here and below is that 2 × 12,50. The payment name passed in is what the
        ' payment reports later show.
        cr.FechaSessaoOperacaoCaixa(Caixa, sessao, 25D, 0D, 25D, "0,00", pagamento, 25D, "1", admin, Hoje, admin)
        cr.FechaSessaoOperacaoCaixaCANCELAMENTO(sessao, "25,00", "0,00", "25,00", "0,00", pagamento, 25D, "1", admin)
        ' The commission row records the 25,00 for the seller. The commission screen totals it in
        ' SellerProduction.
        cr.CadastraComissaoCaixaAberto(vendedor, 25D, Hoje, "1", sessao, admin)
        Return idCaixa
    End Function

    <Fact>
    Public Sub DailyReportsShowTheSale()
        Ui.Run(Sub()
                   ' The logged-in user is the same seller name that Venda records, so
                   ' seller-filtered screens match it.
                   LogIn("201", user:="Vendedor 201")
                   Venda("201", "201,00", "Pix 201")
                   Dim diario As New FrmRelatorioCaixaDiario
                   diario.Show()
                   Dim t = Relatorio(diario)
                   ' The register appears with status False and opening balance 201,00. The
                   ' payment shows 25, the seller 25, and the item shows price 12,50 and quantity
                   ' 2,00.
                   TemLinha(t, Caixa, "False", "201,00")
                   TemLinha(t, Caixa, "Pix 201", "25")
                   TemLinha(t, "Vendedor 201", "25")
                   TemLinha(t, "Bolo 201", "12,50", "2,00")
                   diario.Close()
                   Dim geral As New FrmCaixaGeral
                   geral.Show()
                   TemLinha(Relatorio(geral), "Vendedor 201", "Pix 201", "25,00")
                   ' FrmCaixaGeral holds three viewers. The first is read by default, and the
                   ' other two are named to reach the register and item reports.
                   TemLinha(Relatorio(geral, "ReportViewer2"), Caixa, "Pix 201", "25")
                   TemLinha(Relatorio(geral, "ReportViewer3"), "Bolo 201", "2,00", "12,50")
                   geral.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub PaymentTypeAndSellerReports()
        Ui.Run(Sub()
                   LogIn("202", user:="Vendedor 202")
                   Venda("202", "0,00", "Pix 202")
                   Dim pagamentos As New FrmCaixaPagamentos
                   pagamentos.Show()
                   TemLinha(Relatorio(pagamentos), Caixa, "Pix 202", "25")
                   pagamentos.Close()
                   Dim porVendedor As New FrmRelatorioCaixaVendasFuncionario
                   porVendedor.Show()
                   porVendedor.VendedorToolStripTextBox.Text = "Vendedor 202"
                   ' PerformClick runs the seller filter with the name just typed into the toolbar
                   ' box.
                   porVendedor.FillByporVendedorToolStripButton.PerformClick()
                   Dim t = Relatorio(porVendedor)
                   TemLinha(t, Caixa, "Vendedor 202", "Pix 202", "25,00")
                   ' Every line after the first three must mention Vendedor 202. This shows the
                   ' filter kept out the other tests' sellers, whose rows the adapters also read.
                   Assert.All(t.Split(ChrW(10)).Skip(3), Sub(l) Assert.Contains("Vendedor 202", l))
                   porVendedor.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub SellerProduction()
        Ui.Run(Sub()
                   LogIn("203", user:="Vendedor 203")
                   Venda("203", "0,00", "Pix 203")
                   Dim producao As New FrmRelatorioProducaoVendas
                   producao.Show()
                   TemLinha(Relatorio(producao), "Vendedor 203", "25")
                   producao.Close()
                   Dim comissao As New FrmCalculoComissaoVendedor
                   comissao.Show()
                   ' Button1 computes the commissions. Row 0 must be this seller, and TextBox1
                   ' must hold the 25,00 recorded by Venda.
                   Ui.Click(comissao.Button1)
                   Assert.Equal("Vendedor 203", comissao.gv.Rows(0).Cells(1).Value)
                   Assert.Equal(25D, CDec(comissao.TextBox1.Text))
                   comissao.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub ProductsSoldReports()
        Ui.Run(Sub()
                   LogIn("204", user:="Vendedor 204")
                   Venda("204", "0,00", "Pix 204")
                   Dim quantidade As New FrmRelatorioVendasQuantidadeProduto
                   quantidade.Show()
                   quantidade.NomeCaixaToolStripTextBox.Text = Caixa
                   ' The filter is the day's register name, which other tests share. Only the
                   ' tenant-specific product name and code single out this sale.
                   Ui.Click(quantidade.Button3)
                   TemLinha(Relatorio(quantidade), "Bolo 204", "789204", "2,00")
                   quantidade.Close()
                   Dim vendidos As New FrmRelatorioProdutosVendidos
                   vendidos.Show()
                   vendidos.CboTipo.SelectedIndex = 0
                   Ui.Click(vendidos.Button1)
                   Assert.Equal("Bolo 204", vendidos.gv.Rows(0).Cells(2).Value)
                   Assert.Equal(2D, CDec(vendidos.TextBox1.Text))
                   vendidos.Close()
               End Sub)
    End Sub

    ''' <summary>
    ''' The closing screen refuses to close a register not opened today; it sums the day (sales by
    ''' payment type, withdrawals, sangria, opening balance); closing writes the register's total and
    ''' the monthly row that the monthly screens read, and the screen then refuses a second closing.
    ''' </summary>
    <Fact>
    Public Sub ClosingTheRegisterThenMonthlyReports()
        Ui.Run(Sub()
                   LogIn("205", user:="Vendedor 205")
                   ' No register is open for tenant 205 yet, so the closing screen warns and
                   ' disables Button1.
                   Dim semCaixa As New FrmFechamentoCaixaDiario
                   semCaixa.Show()
                   Assert.Contains("Caixa Ainda Não Foi Aberto", Ui.Messages)
                   Assert.False(semCaixa.Button1.Enabled)
                   semCaixa.Close()

                   Dim cr As New Configuracoes
                   Dim idCaixa = Venda("205", "205,00", "Pix 205")
                   ' A withdrawal of 7,50 and a sangria of 20,00 are recorded against the open
                   ' register.
                   cr.CadastraRetirada(Caixa, Hoje, "Gelo 205", 7.5D, idCaixa, "205", "205")
                   cr.CadastroSangria(Caixa, idCaixa, 20D, "205", Today, 205, 20D, 0D, 0D, Format(Now, "HH:mm:ss"), "Vendedor 205")
                   ' Messages are cleared so the Assert.Empty below applies only to the closing
                   ' screen opened next.
                   Ui.Messages.Clear()
                   Dim fechamento As New FrmFechamentoCaixaDiario
                   fechamento.Show()
                   Assert.Equal("Pix 205", fechamento.TbSessaoMoviementoCaixaDataGridView.Rows(0).Cells(0).Value)
                   Assert.Equal({"7,50", "20,00"}, {fechamento.txtretirada.Text, fechamento.txtDinheiro.Text})
                   Assert.Equal("205,00", fechamento.txtsaldoInicial.Text)
                   ' The grand total is 205,00 + 25,00 − 7,50 = 222,50. The sangria shows in
                   ' txtDinheiro but does not change this figure.
                   Assert.Equal(222.5D, CDec(fechamento.TotalGeralCAIXA.Text))
                   Assert.True(fechamento.Button1.Enabled)
                   Assert.Empty(Ui.Messages)
                   ' FechaCAIXA is called directly rather than through a click.
                   fechamento.FechaCAIXA()
                   Assert.Contains("Caixa Computado com Sucesso !", Ui.Messages)
                   fechamento.Close()
                   Dim denovo As New FrmFechamentoCaixaDiario
                   denovo.Show()
                   Assert.Contains("Caixa já foi Fechado", Ui.Messages)
                   Assert.False(denovo.Button1.Enabled)
                   denovo.Close()

                   ' The monthly row now has status True, total 222,50 and opening balance 205,00.
                   ' FrmRelatorioMensalCusto reports the same 222,50 as sales.
                   Dim mensal As New FrmRelatorioCaixaMensal
                   mensal.Show()
                   TemLinha(Relatorio(mensal), Caixa, "True", "222,50", "205,00")
                   mensal.Close()
                   Dim custo As New FrmRelatorioMensalCusto
                   custo.Show()
                   Assert.Equal("222,50", custo.lblvendas.Text)
                   custo.Close()
                   Dim geral As New FrmRelatorioMesalGeralCaixa
                   geral.Show()
                   Ui.Click(geral.Button1)
                   ' Sales 25,00, opening balance 205,00, withdrawal 7,50 and register total
                   ' 222,50 repeat the figures from the closing.
                   Assert.Equal({"25,00", "205,00", "7,50", "222,50"}, {geral.txtTotalVendas.Text, geral.txtSaldoInical.Text, geral.txtRetirada.Text, geral.txttotalCaixa.Text})
                   geral.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub ChangingAPaymentShowsTheDaysSales()
        Ui.Run(Sub()
                   LogIn("206", user:="Vendedor 206")
                   Dim cr As New Configuracoes
                   ' The payment types and the employee are registered so the change screen's
                   ' combos and grids have this tenant's values to show.
                   cr.ModuloCadastroTipodePamento("Cartão 206", "30", "Loja", "206")
                   cr.ModuloCadastroTipodePamento("Pix 206", "0", "Loja", "206")
                   cr.ModuloCadastroFuncionario("52998224725", "1", "Vendedor 206", "01/01/1990", "Rua A", "Centro", "Santos", "SP", "1", "2", "Caixa", "1000", "Ativo", "Loja", "206")
                   Venda("206", "0,00", "Pix 206")
                   Dim altera As New FrmAlteraPagamentosRealizadosCaizxa
                   altera.Show()
                   Assert.Equal("Vendedor 206", altera.gv.Rows(0).Cells(2).Value)
                   ' Column 7 of the payments grid holds the payment type used by the sale.
                   Assert.Equal("Pix 206", altera.gvPag.Rows(0).Cells(7).Value)
                   Assert.Equal({"Pix 206", "Vendedor 206", "25,00"}, {altera.ComboBox1.Text, altera.cboVendedor.Text, altera.txtTotal.Text})
                   altera.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub MonthlyCustomersList()
        Ui.Run(Sub()
                   LogIn("207", user:="Vendedor 207")
                   Dim cr As New Configuracoes
                   cr.cadastraSaldoPagamentoMensalista("Mensalista 207", "33,00", "207")
                   Dim relacao As New RelacaoCliente
                   relacao.Show()
                   ' Column 0 is searched with Contains rather than row 0 because other tenants'
                   ' monthly customers can also be listed.
                   Assert.Contains("Mensalista 207", relacao.TbSaldoMensalistaDataGridView.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(0).Value)))
                   relacao.Close()
               End Sub)
    End Sub
End Class
