Imports WelroRen

''' <summary>
''' Mensalista (on-account) screens, the register withdrawal, the S@T coupon reprint and the app
''' orders, each through its own form on rows the test writes. Tenants 900-909.
''' </summary>
Public Class MensalistaScreensTests
    Inherits ProgramTest

    ''' <summary>Today's register, as FrmValidaCaixa opens it.</summary>
    Private Shared Sub AbreCaixa(IdAdmin As String)
        ' Opens a register for the given tenant, named "Ca" followed by today's date in ddMMyyyy
        ' form. The tests that sell or withdraw call this before they act, so that today's
        ' register exists.
        Call New Configuracoes().CadastraAbreCaixa("Ca" & Format(Now, "ddMMyyyy"), Format(Now, "ddMMyyyy"), Format(Now, "hhmm"), "False", "0,00", "", 1, IdAdmin)
    End Sub

    ''' <summary>
    ''' Reads a customer's on-account balance through the same search the screens use. The value
    ''' lands in an instance field filled by that search, so the search must run first, on the same
    ''' object.
    ''' </summary>
    Private Shared Function Saldo(Cliente As String, IdAdmin As String) As Decimal
        Dim cr As New Configuracoes
        ' Asserting that the search succeeded stops a missing balance row from showing up as a
        ' conversion error on the next line.
        Assert.True(cr.BuscaSaldoPagamentoMensalista(Cliente, IdAdmin))
        Return CDec(cr.gValorBuscaSaldoPagamentoMensalista)
    End Function

    <Fact>
    Public Sub OnAccountSaleRaisesBalance()
        Ui.Run(Sub()
                   LogIn("901", "1", "Caixa 901")
                   AbreCaixa("901")
                   ' Stock of 10 at 4,50 each; the two sales below take 2 units and then 1.
                   RegisterProduct("901", "Leite Mensal", "7890000000901", "4,50", 10, "1,00")
                   Dim cr As New Configuracoes
                   cr.ModuloCadastrarCliente("12345678909", "1", "Marta Conta", #3/15/1980#, "Rua A", "Centro", "Santos", "SP", "1", "2", "", "", "11000000", "901")
                   ' Two separate sales, each through a fresh form: 2 × 4,50 = 9,00 and 1 × 4,50 =
                   ' 4,50.
                   For Each quantidade In {"2", "1"}
                       Dim f As New FrmCadastraMensalista
                       f.Show()
                       ' Index 0 is the customer registered just above, the only customer for
                       ' tenant 901.
                       f.CboCliente.SelectedIndex = 0
                       f.txtcodigoBarras.Text = "7890000000901"
                       f.txtquantidade.Text = quantidade
                       Ui.Click(f.btoAdicionar)
                       ' Finishing the sale closes the form, which the next line checks before the
                       ' second pass.
                       Ui.Click(f.Button1)
                       Assert.True(f.IsDisposed)
                   Next
                   ' Both sales add to the balance: 9,00 + 4,50 = 13,50.
                   Assert.Equal(13.5D, Saldo("Marta Conta", "901"))
                   Dim lancamentos = cr.BuscaMensalistaExcluirNome("Marta Conta", "901").WelroRenTbMensalista
                   ' One on-account entry is stored per sale, not per unit.
                   Assert.Equal(2, lancamentos.Rows.Count)
                   Assert.True(cr.LocalizaBaixaEstoquePeloBalcao("7890000000901", "901"))
                   ' 10 − 2 − 1 = 7 units left in stock.
                   Assert.Equal(7D, CDec(cr.gquantidadeBaixaEstoque))
                   Dim r As New FrmProdutosVendidosMensalistas
                   r.Show()
                   ' Both ends are set to today, so the period covers only the sales just made.
                   r.data1.Value = Today
                   r.data2.Value = Today
                   Ui.Click(r.Button1)
                   ' Column 5 holds the barcode, and there is one line per sale.
                   Assert.Equal({"7890000000901", "7890000000901"}, r.gv.Rows.Cast(Of DataGridViewRow).Select(Function(l) CStr(l.Cells(5).Value)))
                   ' The quantity sum is 2 + 1 = 3; the next line pins the value total at 9, as
                   ' the report computes it.
                   Assert.Equal(3D, CDec(r.TextBox1.Text))
                   Assert.Equal(9D, CDec(r.txtValorTotal.Text))
                   r.Dispose()
               End Sub)
    End Sub

    <Fact>
    Public Sub OnAccountSaleRefusesEmptyFields()
        Ui.Run(Sub()
                   LogIn("902", "1", "Caixa 902")
                   Dim f As New FrmCadastraMensalista
                   f.Show()
                   Ui.Click(f.Button1)
                   ' The form refuses to save before today's register exists.
                   Assert.Contains("Nenhum caixa aberto hoje", Ui.Messages)
                   AbreCaixa("902")
                   ' Opening the register after the form is shown does not update it, so the test
                   ' asks the form to look up the register again.
                   f.BuscaDataCaixa()
                   Ui.Click(f.btoAdicionar)
                   ' Adding with no barcode typed finds no product.
                   Assert.Contains("Nenhum Produto Encontrado", Ui.Messages)
                   Ui.Click(f.Button1)
                   ' With no customer and no items chosen, the sale is refused; the next line
                   ' confirms that nothing was written for tenant 902.
                   Assert.Contains("Escolha o cliente e os produtos", Ui.Messages)
                   Assert.Equal(0, New Configuracoes().BuscaMensalistaExcluir("902").WelroRenTbMensalista.Rows.Count)
                   f.Dispose()
               End Sub)
    End Sub

    <Fact>
    Public Sub WithdrawalReachesClosing()
        Ui.Run(Sub()
                   LogIn("903", "1", "Caixa 903")
                   AbreCaixa("903")
                   Dim f As New FrmRetirada
                   f.Show()
                   f.txtDespesa.Text = "Gás"
                   f.txtValor.Text = "35,50"
                   ' Saves a 35,50 expense against today's register.
                   Ui.Click(f.Button1)
                   Assert.Contains("Retirada Realizada", Ui.Messages)
                   Dim fechamento As New FrmFechamentoCaixaDiario
                   fechamento.Show()
                   ' The closing screen loads today's withdrawals when it is shown, so the single
                   ' withdrawal just made appears without further clicks.
                   Assert.Equal(1, fechamento.TbRetiradaCaixaDataGridView.Rows.Count)
                   ' Column 3 holds the expense text.
                   Assert.Equal("Gás", fechamento.TbRetiradaCaixaDataGridView.Rows(0).Cells(3).Value)
                   Assert.Equal(35.5D, CDec(fechamento.txtretirada.Text))
                   fechamento.Dispose()
               End Sub)
    End Sub

    <Fact>
    Public Sub WithdrawalRefusesEmptyFields()
        Ui.Run(Sub()
                   LogIn("904", "1", "Caixa 904")
                   Dim f As New FrmRetirada
                   f.Show()
                   f.txtDespesa.Text = "Gás"
                   f.txtValor.Text = "10,00"
                   Ui.Click(f.Button1)
                   ' The first attempt is refused for lack of an open register, even though both
                   ' fields are filled.
                   Assert.Contains("Nenhum caixa aberto hoje", Ui.Messages)
                   AbreCaixa("904")
                   ' Re-reads the register now that it is open, since it was opened after the form
                   ' was shown.
                   f.BuscaDataCaixa()
                   f.txtValor.Text = ""
                   ' Value empty, description filled.
                   Ui.Click(f.Button1)
                   f.txtDespesa.Text = ""
                   f.txtValor.Text = "10,00"
                   ' Description empty, value filled. Both cases raise the same message, hence the
                   ' count of 2 below.
                   Ui.Click(f.Button1)
                   Assert.Equal(2, Ui.Messages.Where(Function(m) m = "Informe a despesa e o valor").Count())
                   ' Nothing was stored for today under tenant 904, so none of the three attempts
                   ' wrote a row.
                   Assert.Equal(0, New Configuracoes().CarregaRetiradaCaixaFinal(FormatDateTime(Now, DateFormat.ShortDate), "904").WelroRenTbRetiradaCaixa.Rows.Count)
                   f.Dispose()
               End Sub)
    End Sub

    <Fact>
    Public Sub PaymentLowersBalance()
        Ui.Run(Sub()
                   LogIn("905", "1", "Caixa 905")
                   Dim cr As New Configuracoes
                   ' Starting balance of 50,00.
                   cr.cadastraSaldoPagamentoMensalista("Paulo Conta", "50,00", "905")
                   Dim f As New FrmAcertoMensalista
                   f.Show()
                   Ui.Click(f.Button1)
                   ' Paying with no customer and no amount is refused.
                   Assert.Contains("Escolha o cliente e informe o valor pago", Ui.Messages)
                   f.txtCliente.Text = "Paulo"
                   ' Button3 is pressed with only part of the name typed; the payment below is
                   ' then booked against the full name.
                   Ui.Click(f.Button3)
                   f.txtValor.Text = "20,00"
                   Ui.Click(f.Button1)
                   Assert.Contains("Pagamento Realizado", Ui.Messages)
                   ' 50,00 − 20,00 = 30,00.
                   Assert.Equal(30D, Saldo("Paulo Conta", "905"))
                   Dim pagos = cr.BuscaWelroRentbHistoricoPagamento(Now.Date, Now.Date, "Paulo Conta", "905").WelroRenTbHistoricoPagamento
                   ' The history row keeps the amount paid, not the balance left.
                   Assert.Equal(20D, CDec(pagos.Rows(0)("valor")))
                   f.Dispose()
               End Sub)
    End Sub

    <Fact>
    Public Sub StatementListsPaymentsOfThePeriod()
        Ui.Run(Sub()
                   LogIn("906", "1", "Caixa 906")
                   Dim cr As New Configuracoes
                   Dim inicio As New Date(Now.Year, Now.Month, 1)
                   ' Four payments. 12,50 on the first day of the month and 7,50 today fall in the
                   ' statement's range; the 100 on the day before the month starts falls outside
                   ' it, and the other 100 belongs to another customer.
                   cr.HistoricoPagamentoMensalista(inicio, "Rita Conta", 12.5D, "906")
                   cr.HistoricoPagamentoMensalista(Now.Date, "Rita Conta", 7.5D, "906")
                   cr.HistoricoPagamentoMensalista(inicio.AddDays(-1), "Rita Conta", 100D, "906")
                   cr.HistoricoPagamentoMensalista(Now.Date, "Outra Conta", 100D, "906")
                   Dim f As New FrmExtradodePagamentosMensalistasn
                   f.Show()
                   f.CboCliente.Text = "Rita Conta"
                   Ui.Click(f.Button1)
                   ' Only the chosen customer's two in-period payments are listed. The form's
                   ' default period must therefore start on the first of the month and include
                   ' today.
                   Assert.Equal(2, f.gv.Rows.Count)
                   ' 12,50 + 7,50 = 20,00.
                   Assert.Equal(20D, CDec(f.txttotal.Text))
                   f.Dispose()
               End Sub)
    End Sub

    <Fact>
    Public Sub DeletedEntryAndPaymentSetTheBalanceRight()
        Ui.Run(Sub()
                   LogIn("907", "1", "Caixa 907")
                   Dim cr As New Configuracoes
                   ' Two entries of 7,50 and 42,50 (50,00 owed) and one payment of 20,00. The
                   ' stored balance is set to 50,00 − 20,00 = 30,00.
                   cr.CadastroMensalista("Bia Conta", Now.Date, 7.5D, "Pão", "pendente", "1", "1", 0, 7.5D, "907")
                   cr.CadastroMensalista("Bia Conta", Now.Date, 42.5D, "Queijo", "pendente", "1", "2", 0, 42.5D, "907")
                   cr.HistoricoPagamentoMensalista(Now.Date, "Bia Conta", 20D, "907")
                   cr.cadastraSaldoPagamentoMensalista("Bia Conta", "30,00", "907")
                   Dim f As New Frmexcluimensalista
                   f.Show()
                   f.CboCliente.Text = "Bia Conta"
                   Ui.Click(f.Button1)
                   ' Column 5 holds the product. The row is found by its content because the test
                   ' does not fix the grid's order.
                   Dim pao = f.gvLancamentos.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells(5).Value = "Pão")
                   ' The delete acts on the current row, so that row must be made current first.
                   f.gvLancamentos.CurrentCell = pao.Cells(1)
                   f.ExcluiLancamento()
                   Assert.Equal({"Queijo"}, cr.BuscaMensalistaExcluirNome("Bia Conta", "907").WelroRenTbMensalista.Rows.Cast(Of DataRow).Select(Function(r) r("produto").ToString))
                   ' Removing the 7,50 entry lowers the balance: 30,00 − 7,50 = 22,50.
                   Assert.Equal(22.5D, Saldo("Bia Conta", "907"))
                   f.gvPagamentos.CurrentCell = f.gvPagamentos.Rows(0).Cells(1)
                   f.ExcluiPagamento()
                   Assert.Equal(0, f.gvPagamentos.Rows.Count)
                   ' Removing the 20,00 payment raises the balance back: 22,50 + 20,00 = 42,50,
                   ' which is the remaining entry's amount.
                   Assert.Equal(42.5D, Saldo("Bia Conta", "907"))
                   f.Dispose()
               End Sub)
    End Sub

    <Fact>
    Public Sub SatCouponIsListedAndShown()
        Ui.Run(Sub()
                   LogIn("908", "1", "Caixa 908")
                   AbreCaixa("908")
                   RegisterProduct("908", "Cafe Cupom 908", "7890000000908", "7,50", 10, "1,00")
                   Dim cr As New Configuracoes
                   cr.BuscaCaixaAbertoNOVO(Format(Now, "ddMMyyyy"), 1, "908")
                   ' The counter screen's labels are filled from the register just looked up,
                   ' before the screen is shown.
                   Forms.FrmBalcao.lblNomeCaixa.Text = cr.gNomeCaixa
                   Forms.FrmBalcao.lbldataCaixa.Text = Format(Now, "dd/MM/yyyy")
                   Forms.FrmBalcao.lblIdCaixa.Text = cr.gidNumeroCaixa
                   Forms.FrmBalcao.Show()
                   Forms.FrmBalcao.txtcodigoBarras.Text = "7890000000908"
                   Forms.FrmBalcao.txtquantidade.Text = "2"
                   ' Looks up the typed barcode and quantity and adds the line the sale will hold.
                   Forms.FrmBalcao.BuscaProduto()
                   ' Button7 finishes the sale, whose output the reprint screen must then find.
                   Ui.Click(Forms.FrmBalcao.Button7)
                   Forms.FrmBalcao.Close()
                   Dim f As New Form4
                   f.Show()
                   ' The reprint screen preselects an .xml file in its list and shows that file's
                   ' text.
                   Assert.EndsWith(".xml", f.ListBox1.SelectedItem.ToString)
                   Assert.Contains("Cafe Cupom 908", f.txtCupom.Text)
                   ' 2 × 7,50 = 15,00, written with a dot, as the coupon text uses it.
                   Assert.Contains("TOTAL R$ 15.00", f.txtCupom.Text)
                   f.Dispose()
               End Sub)
    End Sub

    <Fact>
    Public Sub AppOrderReachesTheCaixa()
        Ui.Run(Sub()
                   ' The main window's default instance is shown for the whole test and hidden at
                   ' its end.
                   Forms.MDIprincipal.Show()
                   LogIn("909", "1", "Caixa 909")
                   Dim f As New FrmVendasOnline
                   f.Show()
                   Ui.Click(f.Button3)
                   ' Sending with no order chosen is refused.
                   Assert.Contains("Escolha um pedido", Ui.Messages)
                   Dim app As New DsVendasAPPTableAdapters.WelroRenTbVendasAPPTableAdapter
                   app.Insert("P909", "Arroz App", 2D, 6D, 12D, "7890000000919", "", 909, "Pix", "Joana App", Nothing, "Sim", "Aberto")
                   app.Insert("P909", "Feijao App", 1D, 8D, 8D, "7890000000929", "", 909, "Pix", "Joana App", Nothing, "Sim", "Aberto")
                   ' Two lines of order P909 for tenant 909 (12,00 + 8,00), and one line of order
                   ' P900 for tenant 900, which must not be listed.
                   app.Insert("P900", "Arroz App", 1D, 6D, 6D, "7890000000919", "", 900, "Dinheiro", "Outra Conta", Nothing, "Sim", "Aberto")
                   Ui.Click(f.Button1)
                   ' The list holds only tenant 909's two lines.
                   Assert.Equal(2, f.gv.Rows.Count)
                   Ui.Click(f.Button3)
                   ' With no open register, sending is refused.
                   Assert.Contains("Nenhum caixa aberto hoje, inicie o caixa", Ui.Messages)
                   AbreCaixa("909")
                   RegisterProduct("909", "Arroz App", "7890000000919", "6,00", 10, "1,00")
                   RegisterProduct("909", "Feijao App", "7890000000929", "8,00", 10, "1,00")
                   Dim cr As New Configuracoes
                   ' Both payment types are registered so that the counter screen's payment box
                   ' can take the order's type.
                   cr.ModuloCadastroTipodePamento("Dinheiro", "0", "", "909")
                   cr.ModuloCadastroTipodePamento("Pix", "0", "", "909")
                   Ui.Click(f.Button3)
                   ' The order's two lines land on the counter screen with total 12,00 + 8,00 =
                   ' 20,00, along with the order's payment type and customer.
                   Assert.Equal(2, Forms.FrmBalcao.GV.Rows.Count)
                   Assert.Equal(20D, CDec(Forms.FrmBalcao.txttotal.Text))
                   Assert.Equal("Pix", Forms.FrmBalcao.cboPagamento.Text)
                   Assert.Equal("Joana App", Forms.FrmBalcao.lblcliente.Text)
                   Forms.FrmBalcao.Close()
                   Forms.MDIprincipal.Hide()
                   f.Dispose()
               End Sub)
    End Sub
End Class
