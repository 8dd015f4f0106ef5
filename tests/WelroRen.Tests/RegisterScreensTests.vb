Imports WelroRen

''' <summary>The register, account and list screens that read and save through typed DataSets.</summary>
Public Class RegisterScreensTests
    Inherits ProgramTest

    <Fact>
    Public Sub CompanyRegisteredThenEditedInTheCompanyList()
        ' Lookup rows that the company form's address combos select by value below.
        Sql("INSERT INTO tbTipoLogradouro (descTipoLogradouro) VALUES (@p0)", "Viela301")
        Sql("INSERT INTO tbCidade (Cidade, UF) VALUES (@p0, @p1)", "Vila 301", "ZZ")
        Ui.Run(Sub()
                   LogIn("301")
                   Dim f As New FrmEmpresa
                   f.Show()
                   ' Selected by value, which must match the rows inserted above.
                   f.txtlogradouro.SelectedValue = "Viela301"
                   f.txtuf.SelectedValue = "ZZ"
                   f.txtcnpj.Text = "11444777000161"
                   f.txtie.Text = "123"
                   f.txtnome.Text = "Oficina 301"
                   f.txtendereco.Text = "Flores"
                   f.txtenderecocomplemento.Text = "Sala 2"
                   f.txtendereconumero.Text = "100"
                   f.txtbairro.Text = "Centro"
                   f.txtcidade.Text = "Vila 301"
                   f.txtcep.Text = "01001000"
                   f.txttelefonecomercial.Text = "1130000000"
                   f.txttelefonecelular.Text = "1190000000"
                   ' Saving clears the form, which is checked two lines down.
                   Ui.Click(f.Button1)
                   Assert.Contains("Cadastrado Realizado com sucesso", Ui.Messages)
                   Assert.Equal("", f.txtnome.Text)
                   f.Dispose()

                   Dim l As New FrmConsultaEmpresa
                   l.Show()
                   ' Moves the list to the new company's row so that the bound boxes show it.
                   MoveTo(l.TbEmpresaBindingSource, "Nome", "Oficina 301")
                   ' The list shows the address as street type, street, complement and number,
                   ' joined by spaces.
                   Assert.Equal("Viela301 Flores Sala 2 100", l.EnderecoTextBox.Text)
                   Assert.Equal("ZZ", l.UfTextBox.Text)
                   ' Editing the bound box and pressing the navigator's save item writes the
                   ' change back through the typed DataSet. The SQL check after the UI closes
                   ' confirms it.
                   TypeIn(l.NomeTextBox, "Oficina 301 Ltda")
                   l.TbEmpresaBindingNavigatorSaveItem.PerformClick()
                   l.Dispose()
               End Sub)
        ' Runs after Ui.Run, once the forms are gone, so it reads what was stored.
        Assert.Equal("Oficina 301 Ltda", Sql("SELECT Nome FROM WelroRentbEmpresa WHERE IdAdmin = 301").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub UserRegisteredWithALevelThenPasswordChangedInTheUserList()
        ' A custom access level whose display text differs from its stored value 7.
        Sql("INSERT INTO TbNivelAcesso (DisplayNivel, ValorNivel) VALUES (@p0, @p1)", "Conferente 302", "7")
        Ui.Run(Sub()
                   LogIn("302")
                   Dim f As New FrmUsuario
                   f.Show()
                   ' Picked by its display text; the level is stored as its value.
                   f.cbonivel.SelectedIndex = f.cbonivel.FindStringExact("Conferente 302")
                   Assert.Equal("Conferente 302", f.cbonivel.Text)
                   f.txtlogin.Text = "joana302"
                   f.txtsenha.Text = "s1"
                   Ui.Click(f.Button1)
                   Assert.Contains("Cadastrado Realizado com sucesso", Ui.Messages)
                   f.Dispose()

                   Dim l As New FrmConsultaUsuario
                   l.Show()
                   l.LoginToolStripTextBox.Text = "joana302"
                   l.BuscaUsuarioToolStripButton.PerformClick()
                   Assert.Equal(1, l.TbUserBindingSource.Count)
                   ' The list shows the stored value, not the display text.
                   Assert.Equal("7", l.NivelTextBox.Text)
                   TypeIn(l.SenhaTextBox, "s2")
                   l.TbUserBindingNavigatorSaveItem.PerformClick()
                   l.Dispose()
               End Sub)
        Dim saved = Sql("SELECT Senha, Nivel, IdAdmin FROM WelroRentbUser WHERE Login = 'joana302'").Rows(0)
        Assert.Equal("s2", saved("Senha"))
        Assert.Equal("7", saved("Nivel"))
        ' The user is stored under the tenant that was logged in when it was registered.
        Assert.Equal(302, CInt(saved("IdAdmin")))
    End Sub

    <Fact>
    Public Sub BankFoundByNameThenBranchChanged()
        ' Stored without logging in; the bank list is then opened without a login and still shows
        ' this bank.
        Assert.True(New Configuracoes().ModuloCadastroBanco("Banco Serra 303", "303", "0303", "303"))
        Ui.Run(Sub()
                   Dim l As New FrmConsultaBancoCliente
                   l.Show()
                   Assert.True(GridHas(l.TbBancoDataGridView, 0, "Banco Serra 303"))
                   ' A prefix of the name; the filter returns just this bank.
                   l.BancoToolStripTextBox.Text = "Banco Serra"
                   l.FillByToolStripButton.PerformClick()
                   Assert.Equal(1, l.TbBancoBindingSource.Count)
                   Assert.Equal("0303", l.AgenciaTextBox.Text)
                   ' Agency 0303 becomes 0333.
                   TypeIn(l.AgenciaTextBox, "0333")
                   l.TbBancoBindingNavigatorSaveItem.PerformClick()
                   l.Dispose()
               End Sub)
        Assert.Equal("0333", Sql("SELECT Agencia FROM WelroRentbBanco WHERE Banco = 'Banco Serra 303'").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub BillEditedThenSettledWithABank()
        Dim cr As New Configuracoes
        ' One open bill of 120,50 and one bank, both for tenant 304.
        cr.CadastroContasaPagar("Loja 304", #2/3/2031#, "Luz 304", "Energia", "120,50", "01/01/2031", "Aberto", "304")
        cr.ModuloCadastroBanco("Banco Baixa 304", "304", "0304", "304")
        Ui.Run(Sub()
                   LogIn("304")
                   Forms.FrmBaixaContaPagar.Show()
                   Dim f = Forms.FrmBaixaContaPagar
                   ' The search by due date, run by Button3, finds the bill.
                   f.Data1ToolStripTextBox.Value = #2/3/2031#
                   Ui.Click(f.Button3)
                   MoveTo(f.TbContasPagarBindingSource, "DescricaoConta", "Luz 304")
                   Assert.Equal("120,50", f.ValorContaTextBox.Text)
                   TypeIn(f.DescricaoContaTextBox, "Luz fevereiro 304")
                   ' The edited description is saved before settling, and the settle form then
                   ' shows it.
                   f.TbContasPagarBindingNavigatorSaveItem.PerformClick()

                   Ui.Click(f.Button1)
                   Dim b = Forms.FrmBaixaContasPagar2
                   Assert.Equal("Luz fevereiro 304", b.txtdescricao.Text)
                   ' Choosing the bank fills in its agency and number.
                   b.cboBanco.SelectedIndex = b.cboBanco.FindStringExact("Banco Baixa 304")
                   Assert.Equal("0304", b.AgenciaTextBox1.Text)
                   Assert.Equal("304", b.NumeroBancoTextBox1.Text)
                   b.txtNumeroLancamento.Text = "L304"
                   ' Leaving the empty paid-value box does not fill it, so settling is refused.
                   LostFocus(b.txtvalorPago)
                   Ui.Click(b.Button4)
                   Assert.Contains("Tem Campo Vazio", Ui.Messages)
                   b.txtvalorPago.Text = "120,50"
                   ' With the amount filled in, the settle succeeds.
                   Ui.Click(b.Button4)
                   Assert.Contains("Baixa da conta feita com sucesso !", Ui.Messages)
                   ' The settled bill is no longer among the open bills listed.
                   Assert.Equal(-1, f.TbContasPagarBindingSource.Find("DescricaoConta", "Luz fevereiro 304"))
                   f.Dispose()
               End Sub)
        Dim paid = Sql("SELECT DescricaoConta, StatusConta, Banco, Agencia, Lancamento, ValorPago FROM WelroRentbContasPagar WHERE IdAdmin = 304").Rows(0)
        Assert.Equal("Luz fevereiro 304", paid("DescricaoConta"))
        ' Settling stores status Pago, the bank, the agency, the entry code and the amount paid as
        ' text.
        Assert.Equal("Pago", paid("StatusConta"))
        Assert.Equal("Banco Baixa 304", paid("Banco"))
        Assert.Equal("0304", paid("Agencia"))
        Assert.Equal("L304", paid("Lancamento"))
        Assert.Equal("120,50", paid("ValorPago"))
    End Sub

    <Fact>
    Public Sub BillsDueOnADayTotalledThenOneDeleted()
        Dim cr As New Configuracoes
        ' Two bills due on the same day (100,25 and 50,25) and a third due the next day.
        cr.CadastroContasaPagar("Loja 305", #3/5/2031#, "Aluguel 305", "Aluguel", "100,25", "01/01/2031", "Aberto", "305")
        cr.CadastroContasaPagar("Loja 305", #3/5/2031#, "Agua 305", "Agua", "50,25", "01/01/2031", "Aberto", "305")
        cr.CadastroContasaPagar("Loja 305", #3/6/2031#, "Gas 305", "Gas", "9,00", "01/01/2031", "Aberto", "305")
        Ui.Run(Sub()
                   Dim f As New FrmConsultaContasPagar
                   f.Show()
                   f.DataVencimentoToolStripTextBox.Value = #3/5/2031#
                   Ui.Click(f.Button1)
                   Assert.Equal(2, f.TbContasPagarDataGridView.Rows.Count)
                   ' 100,25 + 50,25 = 150,50; the next day's bill is excluded.
                   Assert.Equal("150,50", f.txttotal.Text)
                   MoveTo(f.TbContasPagarBindingSource, "DescricaoConta", "Agua 305")
                   ' The delete item removes the current row from the binding source, and only the
                   ' save item sends that removal to the database.
                   f.BindingNavigatorDeleteItem.PerformClick()
                   f.TbContasPagarBindingNavigatorSaveItem.PerformClick()
                   f.Dispose()
               End Sub)
        ' Two of the three bills remain.
        Assert.Equal(2, Sql("SELECT IdNumero FROM WelroRentbContasPagar WHERE IdAdmin = 305").Rows.Count)
        Assert.Equal(0, Sql("SELECT IdNumero FROM WelroRentbContasPagar WHERE DescricaoConta = 'Agua 305'").Rows.Count)
    End Sub

    <Fact>
    Public Sub BillsBetweenTwoDatesTotalledThenOneDeleted()
        Dim cr As New Configuracoes
        cr.CadastroContasaPagar("Loja 306", #4/10/2031#, "Frete 306", "Frete", "10,00", "01/01/2031", "Aberto", "306")
        cr.CadastroContasaPagar("Loja 306", #4/20/2031#, "Seguro 306", "Seguro", "20,50", "01/01/2031", "Aberto", "306")
        cr.CadastroContasaPagar("Loja 306", #5/2/2031#, "Taxa 306", "Taxa", "99,00", "01/01/2031", "Aberto", "306")
        Ui.Run(Sub()
                   Dim f As New FrmContasPagarData
                   f.Show()
                   ' The start date defaults to the first day of the current month.
                   Assert.Equal(New Date(Now.Year, Now.Month, 1), f.Data1ToolStripTextBox.Value.Date)
                   f.Data1ToolStripTextBox.Value = #4/1/2031#
                   f.Data2ToolStripTextBox.Value = #4/30/2031#
                   Ui.Click(f.Button1)
                   Assert.Equal(2, f.TbContasPagarDataGridView.Rows.Count)
                   ' 10,00 + 20,50 = 30,50; the bill due the following month is outside the range.
                   Assert.Equal("30,50", f.txttotal.Text)
                   MoveTo(f.TbContasPagarBindingSource, "DescricaoConta", "Frete 306")
                   f.BindingNavigatorDeleteItem.PerformClick()
                   f.TbContasPagarBindingNavigatorSaveItem.PerformClick()
                   f.Dispose()
               End Sub)
        Assert.Equal(0, Sql("SELECT IdNumero FROM WelroRentbContasPagar WHERE DescricaoConta = 'Frete 306'").Rows.Count)
    End Sub

    <Fact>
    Public Sub PaidBillsBetweenDatesWithAndWithoutCategory()
        Dim cr As New Configuracoes
        cr.CadastroContasaPagar("Loja 307", #6/10/2031#, "Conta luz 307", "Energia 307", "80,00", "01/01/2031", "Aberto", "307")
        cr.CadastroContasaPagar("Loja 307", #6/12/2031#, "Conta agua 307", "Agua 307", "40,00", "01/01/2031", "Aberto", "307")
        For Each row As DataRow In Sql("SELECT IdNumero, ValorConta FROM WelroRentbContasPagar WHERE IdAdmin = 307").Rows
            ' Both bills are settled at their full value before the paid-bills screens are opened.
            cr.BaixaContasPagar(row("IdNumero").ToString(), "Banco 307", "0307", "L307", "Pago", row("ValorConta").ToString(), "307")
        Next
        Ui.Run(Sub()
                   Dim f As New FrmContasPagasPeriodo
                   f.Show()
                   f.data1.Value = #6/1/2031#
                   f.data2.Value = #6/30/2031#
                   ' Part of a category name; only the energy bill matches, so its 80,00 is the
                   ' total.
                   f.cbocategoria.Text = "Energia"
                   Ui.Click(f.Button1)
                   Assert.Equal(1, f.TbContasPagarDataGridView.Rows.Count)
                   ' Column 1 holds the description.
                   Assert.Equal("Conta luz 307", f.TbContasPagarDataGridView.Rows(0).Cells(1).Value)
                   Assert.Equal("80,00", f.txttotal.Text)
                   f.Dispose()

                   Dim c As New FrmContasPagasPeriodoCerto
                   c.Show()
                   c.data1.Value = #6/1/2031#
                   c.data2.Value = #6/30/2031#
                   ' This screen has no category filter: 80,00 + 40,00 = 120,00.
                   Ui.Click(c.Button1)
                   Assert.Equal(2, c.TbContasPagarDataGridView.Rows.Count)
                   Assert.Equal("120,00", c.txttotal.Text)
                   c.Dispose()
               End Sub)
    End Sub

    <Fact>
    Public Sub ReceivablesOfADayTotalledThenOneDeleted()
        Dim cr As New Configuracoes
        ' Two receivables on the same day, of 70,50 and 29,50.
        cr.PlanoRecebimento(#8/8/2031#, "Venda 308", "Balcao", "Vendas", "Dinheiro", 70.5D, "Aberto", "1", "1", "308")
        cr.PlanoRecebimento(#8/8/2031#, "Servico 308", "Balcao", "Servicos", "Pix", 29.5D, "Aberto", "1", "1", "308")
        Ui.Run(Sub()
                   Dim f As New FrmConsultaContasReceber
                   f.Show()
                   f.DataToolStripTextBox.Value = #8/8/2031#
                   Ui.Click(f.Button1)
                   Assert.Equal(2, f.TbReceberDataGridView.Rows.Count)
                   ' 70,50 + 29,50 = 100,00.
                   Assert.Equal("100,00", f.txttotal.Text)
                   MoveTo(f.TbReceberBindingSource, "Descricao", "Servico 308")
                   f.BindingNavigatorDeleteItem.PerformClick()
                   f.TbReceberBindingNavigatorSaveItem.PerformClick()
                   f.Dispose()
               End Sub)
        ' One of the two receivables remains after the delete is saved.
        Assert.Equal(1, Sql("SELECT IdNumero FROM WelroRentbReceber WHERE IdAdmin = 308").Rows.Count)
    End Sub

    <Fact>
    Public Sub CategoriesAndMonthlyCustomersListed()
        Dim cr As New Configuracoes
        cr.ModuloCadastrodeCategoriaProdutos("Brinquedos 309", "Loja 309", "309")
        cr.cadastraSaldoPagamentoMensalista("Marta 309", "45,00", "309")
        Ui.Run(Sub()
                   Dim c As New FrmRelatorioProdutoCategoriaApoio
                   c.Show()
                   ' Both lists are shown without a login and still find the rows stored for
                   ' tenant 309.
                   Assert.True(GridHas(c.TbCategoriaProdutoDataGridView, 0, "Brinquedos 309"))
                   c.Dispose()
                   Dim r As New RelacaoCliente
                   r.Show()
                   Assert.True(GridHas(r.TbSaldoMensalistaDataGridView, 0, "Marta 309"))
                   r.Dispose()
               End Sub)
    End Sub

    <Fact>
    Public Sub BillsDueTodayShownByTheTimer()
        ' A bill due today, which the screen lists once its timer has fired.
        Call New Configuracoes().CadastroContasaPagar("Loja 310", Today, "Internet 310", "Internet", "99,90", "01/01/2031", "Aberto", "310")
        Ui.Run(Sub()
                   Dim f As New Operacional
                   f.Show()
                   ' Pumps messages for 1,5 seconds so that the form's timer can tick and fill the
                   ' grid and the date box.
                   Ui.Pump(1500)
                   Assert.True(GridHas(f.TbContasPagarDataGridView, 0, "Internet 310"))
                   ' The date box shows today as dd/MM/yyyy.
                   Assert.Equal(Format(Now, "dd/MM/yyyy"), f.txtdata.Text)
                   f.Dispose()
               End Sub)
    End Sub

    <Fact>
    Public Sub ProductToBuyFoundByNameFillsItsFields()
        ' A product written straight into the table with initial stock 5 and sale price 2,50.
        Sql("INSERT INTO WelroRentbNomeProduto (Produto, CodigoBarras, Descricao, Fornecedor, Categoria, EstoqueInicial, PrecoCusto, PrecoVenda, PrecoPromocao, Status, IdAdmin, grade, notafiscal) VALUES ('Parafuso 311', '7890311', 'Aco', 'Forn 311', 'Ferragens', 5, '1,00', '2,50', '0,00', 'Sim', 311, 'G1', 'NF311')")
        ' Its stock row holds 4 units at the product's sale price.
        Sql("INSERT INTO WelroRentbEstoque (IdProduto, NomeProduto, Quantidade, PrecoVenda, IdAdmin) SELECT IdNumero, Produto, 4, PrecoVenda, 311 FROM WelroRentbNomeProduto WHERE IdAdmin = 311")
        Ui.Run(Sub()
                   LogIn("311")
                   Forms.FrmCompraProduto.Show()
                   Dim f = Forms.FrmCompraProduto
                   ' A fragment from the middle of the name still finds the product.
                   f.txtLocalizarProduto.Text = "rafuso"
                   Ui.Click(f.Button4)
                   Assert.Equal(1, f.TbNomeProdutoDataGridView.Rows.Count)
                   ' Selecting a row fills the detail boxes from it.
                   f.TbNomeProdutoDataGridView.CurrentCell = f.TbNomeProdutoDataGridView.Rows(0).Cells(1)
                   Assert.Equal("Parafuso 311", f.ProdutoTextBox.Text)
                   Assert.Equal("7890311", f.CodigoBarrasTextBox.Text)
                   Assert.Equal("5,00", f.EstoqueInicialTextBox.Text)
                   Assert.Equal("G1", f.txtGrade.Text)
                   Assert.Equal("NF311", f.txtNotaFiscal.Text)
                   ' 10,00 equals the stock row's 4 units times the 2,50 sale price.
                   Assert.Equal("10,00", f.ValorTotalEstoqueTextBox.Text)
                   f.Dispose()
               End Sub)
    End Sub

    <Fact>
    Public Sub CustomerRegisteredFromTheCustomerForm()
        Ui.Run(Sub()
                   LogIn("312")
                   Forms.FrmCliente.Show()
                   Dim f = Forms.FrmCliente
                   f.txtCpf.Text = "12345678909"
                   f.txtnome.Text = "Renata 312"
                   f.txtdatanascimento.Value = #5/20/1990#
                   ' The address parts are typed into separate boxes and joined on save.
                   f.txtlogradouro.Text = "Rua"
                   f.txtendereco.Text = "Flores"
                   f.txtendereconumero.Text = "10"
                   f.txtenderecocomplemento.Text = "Casa"
                   f.txtbairro.Text = "Centro"
                   f.txtcidade.Text = "Santos"
                   f.txtuf.Text = "SP"
                   f.txtcep.Text = "11000000"
                   f.txttelefonecomercial.Text = "1134567890"
                   f.txttelefonecelular.Text = "11987654321"
                   f.txtmail.Text = "renata@x.br"
                   f.TXTObs.Text = "cliente"
                   Ui.Click(f.Button1)
                   Assert.Contains("Cadastrado Realizado com sucesso", Ui.Messages)
               End Sub)
        Dim saved = Sql("SELECT Endereco, Telefone1, telefone2, DataNascimento FROM WelroRentbCliente WHERE IdAdmin = 312").Rows(0)
        ' Joined as street type, street, number and complement, which is a different order from
        ' the company list's.
        Assert.Equal("Rua Flores 10 Casa", saved("Endereco"))
        Assert.Equal("1134567890", saved("Telefone1"))
        Assert.Equal("11987654321", saved("telefone2"))
        ' Only the date part is compared.
        Assert.Equal(#5/20/1990#, CDate(saved("DataNascimento")).Date)
    End Sub
End Class
