Imports WelroRen

''' <summary>
''' The report screens (ReportViewer and their .rdlc) by group: each screen's Load or search button
''' fills its data from rows the test writes through Configuracoes, and the viewer shows them. The
''' caixa reports of the day, month, payment types, sellers and products sold are in
''' CaixaScreensTests; the withdrawals report is here.
''' </summary>
Public Class ReportScreensTests
    Inherits ProgramTest

    ''' <summary>
    ''' Opens today's caixa for admin 210 and records one withdrawal in it. The report must show
    ''' that withdrawal on Load, then drop it once the date filter is moved back a day.
    ''' </summary>
    <Fact>
    Public Sub CaixaWithdrawalsByDate()
        Ui.Run(Sub()
                   LogIn("210", user:="Vendedor 210")
                   Dim cr As New Configuracoes
                   ' The caixa name is "Ca" followed by the day with no separators, so two runs on
                   ' the same day build the same name. hoje is the dd/MM/yyyy text that the
                   ' withdrawal and the report filter both use.
                   Dim hoje = Format(Now, "dd/MM/yyyy"), caixa = "Ca" & Format(Now, "ddMMyyyy")
                   cr.CadastraAbreCaixa(caixa, Format(Now, "ddMMyyyy"), Format(Now, "hhmm"), "False", "0,00", hoje, 210, "210")
                   ' The withdrawal below reads cr.gidNumeroCaixa after this lookup, so the open
                   ' caixa must be registered and then found before the withdrawal is written.
                   cr.BuscaCaixaAberto(Format(Now, "ddMMyyyy"), 210, "210")
                   ' The amount 7.5D comes back in the report as the comma-decimal text 7,50,
                   ' which is what the row check matches.
                   cr.CadastraRetirada(caixa, hoje, "Gelo 210", 7.5D, cr.gidNumeroCaixa, "210", "210")
                   Dim f As New FrmRelatorioRetiradaCaixa
                   f.Show()
                   ' No search is run before this check, so the row has to come from what the
                   ' form's Load fills with its default filter.
                   TemLinha(Relatorio(f), caixa, "Gelo 210", "7,50")
                   ' Setting the filter to yesterday and running the date query must leave out the
                   ' withdrawal written today, which shows that the typed date is applied.
                   f.DataToolStripTextBox.Text = Format(Now.AddDays(-1), "dd/MM/yyyy")
                   f.FillByporDataToolStripButton.PerformClick()
                   Assert.DoesNotContain("Gelo 210", Relatorio(f))
                   f.Close()
               End Sub)
    End Sub

    ''' <summary>
    ''' Registers one customer and finds it in two reports: one searched by the start of the name,
    ''' the other by exact birth date.
    ''' </summary>
    <Fact>
    Public Sub CustomersByNameAndBirthDate()
        Ui.Run(Sub()
                   LogIn("211", user:="Vendedor 211")
                   Assert.True(New Configuracoes().ModuloCadastrarCliente("12345678909", "211", "Marta Relatorio 211", #7/21/1977#, "Rua D", "Centro", "Santos", "SP", "1", "2", "m@x.br", "", "11000000", "211"))
                   Dim porNome As New FrmRelatorioClienteNome
                   porNome.Show()
                   ' Only the leading part of the name is typed, so the name query must match rows
                   ' whose name only starts with this text.
                   porNome.NomeToolStripTextBox.Text = "Marta Rel"
                   porNome.FillByPorNomeToolStripButton.PerformClick()
                   TemLinha(Relatorio(porNome), "Marta Relatorio 211", "12345678909", "Rua D")
                   porNome.Close()
                   Dim porData As New RelatorioClienteData
                   porData.Show()
                   ' The birth date, registered as a Date literal, is searched as dd/MM/yyyy text,
                   ' and the report shows it back in that same form.
                   porData.DataNascimentoToolStripTextBox.Text = "21/07/1977"
                   porData.FillByPorDataToolStripButton.PerformClick()
                   TemLinha(Relatorio(porData), "Marta Relatorio 211", "21/07/1977", "m@x.br")
                   porData.Close()
               End Sub)
    End Sub

    ''' <summary>
    ''' Registers a supplier and an employee for admin 212. The supplier is found by a partial name,
    ''' and both employee reports must list the employee on Load without any search.
    ''' </summary>
    <Fact>
    Public Sub SuppliersAndEmployees()
        Ui.Run(Sub()
                   LogIn("212", user:="Vendedor 212")
                   Dim cr As New Configuracoes
                   Assert.True(cr.ModuloCadastroFornecedor("11222333000181", "212", "Atacado 212", "Rua E", "Centro", "Santos", "11000000", "SP", "1", "2", "Ana", "1", "2", "Geral", "Loja", "212"))
                   Assert.True(cr.ModuloCadastroFuncionario("11144477735", "212", "Rita 212", "02/02/1992", "Rua F", "Centro", "Santos", "SP", "3", "4", "Caixa", "1000", "Ativo", "Loja", "212"))
                   Dim fornecedor As New FrmRelatorioFornecedorNome
                   fornecedor.Show()
                   ' Atacado 2 is a partial name, so the supplier query must match by the start of
                   ' the name, as the customer search does.
                   fornecedor.NomeToolStripTextBox.Text = "Atacado 2"
                   fornecedor.FillByPorNomeToolStripButton.PerformClick()
                   TemLinha(Relatorio(fornecedor), "Atacado 212", "11222333000181", "Ana")
                   fornecedor.Close()
                   Dim funcionario As New FrmRelatorioFuncionario
                   funcionario.Show()
                   TemLinha(Relatorio(funcionario), "Rita 212", "11144477735", "Caixa", "Ativo")
                   funcionario.Close()
                   Dim porCpf As New FrmRelatorioFuncionarioCpf
                   porCpf.Show()
                   TemLinha(Relatorio(porCpf), "11144477735", "Rita 212", "02/02/1992")
                   porCpf.Close()
               End Sub)
    End Sub

    ''' <summary>A product registered as FrmCadastroEstoque does it: product, stock row, purchase history.</summary>
    <Fact>
    Public Sub ProductsStockAndPurchases()
        Ui.Run(Sub()
                   LogIn("213", user:="Vendedor 213")
                   Dim cr As New Configuracoes
                   Assert.True(cr.ModuloCadastraEstoqueMULTICADASTROsemFoto("Caneta 213", "7890213", "azul", "Papelaria 213", "Escritorio", 5D, "2,00", "4,00", "3,50", "Loja", "20,00", "100", "75", Format(Now, "dd/MM/yyyy"), "", "Sim", "", "213", "Não", "", "", ""))
                   ' This lookup fills cr.gidnumeroProduto from the product just written. The
                   ' stock row and the purchase history on the next lines are keyed by that id, so
                   ' it has to run between the product insert and them.
                   Assert.True(cr.ModuloCadastroEstoqueInicialBuscaIdProdutoMULTICADASTRO("Caneta 213", "7890213", "", "213"))
                   cr.ModuloCadastroEstoqueInicialMULTICADASTRO(cr.gidnumeroProduto, "Caneta 213", 5D, "Escritorio", "Papelaria 213", "2,00", "4,00", "3,50", "", "Loja", "213")
                   cr.ModuloCadastraHistoricoCompra(cr.gidnumeroProduto, "Caneta 213", "7890213", "Papelaria 213", "Escritorio", Format(Now, "dd/MM/yyyy"), "5", "2,00", "4,00", "3,50", "Loja", "100", "75", "213", "", "")
                   Dim porNome As New FrmRelatorioProdutoNome
                   porNome.Show()
                   porNome.NomeProdutoToolStripTextBox.Text = "Caneta 213"
                   porNome.FillByporNomeToolStripButton.PerformClick()
                   ' The prices passed at registration (2,00, 4,00 and 3,50) come back as
                   ' comma-decimal text, and each report checks only the ones it shows.
                   TemLinha(Relatorio(porNome), "Caneta 213", "7890213", "Escritorio", "Papelaria 213", "4,00")
                   porNome.Close()
                   Dim porFornecedor As New FrmRelatorioProdutoFornecedor
                   porFornecedor.Show()
                   porFornecedor.FornecedorToolStripTextBox.Text = "Papelaria 213"
                   porFornecedor.FillByporFornecedorToolStripButton.PerformClick()
                   TemLinha(Relatorio(porFornecedor), "Papelaria 213", "Caneta 213", "2,00", "4,00")
                   porFornecedor.Close()
                   Dim precos As New FrmRelatorioPrecoVendaPromocao
                   precos.Show()
                   TemLinha(Relatorio(precos), "Caneta 213", "4,00", "3,50")
                   precos.Close()
                   Dim compras As New FrmRelatorioCompraProdutos
                   compras.Show()
                   ' A partial product name must still match the purchase row written by
                   ' ModuloCadastraHistoricoCompra.
                   compras.Param1ToolStripTextBox.Text = "Caneta 2"
                   compras.FillBy2ToolStripButton.PerformClick()
                   TemLinha(Relatorio(compras), "Caneta 213", "Papelaria 213", "2,00")
                   compras.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub PayablesAndReceivablesOfTheDay()
        Ui.Run(Sub()
                   LogIn("214", user:="Vendedor 214")
                   Dim cr As New Configuracoes
                   ' Both entries are dated Today because the payables and receivables screens are
                   ' checked straight after Load, with no date typed in.
                   Assert.True(cr.CadastroContasaPagar("Loja", Today, "Luz 214", "Despesas", "80,00", Format(Now, "dd/MM/yyyy"), "Aberto", "214"))
                   Assert.True(cr.PlanoRecebimento(Today, "Cheque 214", "Balcao", "Vendas", "Cheque", "55,00", "214"))
                   Dim pagar As New FrmRelatorioContasApagar
                   pagar.Show()
                   TemLinha(Relatorio(pagar), "Luz 214", "Despesas", "80,00")
                   pagar.Close()
                   Dim receber As New FrmRelatorioContasReceber
                   receber.Show()
                   TemLinha(Relatorio(receber), "Cheque 214", "Balcao", "55,00")
                   receber.Close()
               End Sub)
    End Sub

    ''' <summary>Exchanges as FrmBalcao records them (ckTroca checked), each in its own sale session.</summary>
    <Fact>
    Public Sub ExchangesBySession()
        Ui.Run(Sub()
                   LogIn("217", user:="Vendedor 217")
                   Dim cr As New Configuracoes
                   Dim caixa = "Ca" & Format(Now, "ddMMyyyy"), sessoes As New List(Of String)
                   For Each produto In {"Blusa 217", "Saia 217"}
                       ' Each product gets its own session. Registering a session and then looking
                       ' it up sets gidSessaoCaixa, which is kept in sessoes and passed to the
                       ' movement, so the two exchanges end up under different session ids.
                       cr.CadastraSessaoMovimentoCaixaDiario(Today, caixa, "1", "Vendedor 217", 217, "217")
                       cr.BuscaSessaoMovimentoCaixaDiario("1", "0", "217")
                       sessoes.Add(cr.gidSessaoCaixa)
                       ' Each movement is one unit at 30,00, written with the Troca kind under the
                       ' session just looked up.
                       Assert.True(cr.CadastraMovimentoCaixaDiario(produto, "789217", "30,00", 1D, caixa, Format(Now, "hh:mm:ss"), "Vendedor 217", cr.gidSessaoCaixa, "217", "217", "Troca"))
                   Next
                   Dim f As New FrmRelatorioTroca
                   f.Show()
                   ' Searching by the first session only must list the first product and not the
                   ' second; column 3 of the grid holds the product name.
                   f.TextBox3.Text = sessoes(0)
                   Click(f.Button6)
                   Assert.True(GridHas(f.VwTrocaMercadoriaDataGridView, 3, "Blusa 217"))
                   Assert.False(GridHas(f.VwTrocaMercadoriaDataGridView, 3, "Saia 217"))
                   f.Close()
               End Sub)
    End Sub
End Class
