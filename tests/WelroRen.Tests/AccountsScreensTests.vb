Imports System.Drawing
Imports WelroRen

''' <summary>
''' Screens that only MDIprincipal handlers without a menu open (tenants 851-859): payables,
''' receivables, plan of accounts, stock entry and reports, background colour.
''' </summary>
Public Class AccountsScreensTests
    Inherits ProgramTest

    ''' <summary>
    ''' The plan "Aluguel" is stored for tenant 851 before any screen opens, so the payable has a
    ''' plan of accounts to carry. The query later expects PlanodeContas to be "Aluguel", the only
    ''' plan this test registers for the tenant.
    ''' </summary>
    <Fact>
    Public Sub PayableShowsUpInConsultaContasPagar()
        Assert.True(New Configuracoes().CadastroPlanodeConta("Aluguel", "851"))
        Ui.Run(Sub()
                   LogIn("851")
                   Dim f As New FrmContasaPagar
                   f.Show()
                   f.cboempresa.Text = "Imobiliária Sol"
                   f.txtdescricao.Text = "Aluguel sala 851"
                   f.txtvencimento.Value = #7/17/2031#
                   ' The value is typed with a comma decimal separator. The query's total at the
                   ' end comes back grouped, so 1200 becomes "1.200,00".
                   f.txtvalor.Text = "1200,00"
                   Ui.Click(f.Button1)
                   Assert.Contains("Cadastrado Realizado com sucesso", Ui.Messages)
                   f.Close()

                   Dim c As New FrmConsultaContasPagar
                   c.Show()
                   c.DataVencimentoToolStripTextBox.Value = #7/17/2031#
                   Ui.Click(c.Button1)
                   ' Single() throws unless exactly one payable falls on 7/17/2031 for this query.
                   ' It also checks that the date filter kept only this tenant's bill.
                   Dim conta = c.DsContasPagar.TbContasPagar.Single()
                   Assert.Equal("Aluguel sala 851", conta.DescricaoConta)
                   Assert.Equal("Aluguel", conta.PlanodeContas)
                   Assert.Equal("Imobiliária Sol", conta.Empresa)
                   ' The total carries a thousands separator because 1200 is at least 1000. The
                   ' receivable total of 350,75 in the next test shows none.
                   Assert.Equal("1.200,00", c.txttotal.Text)
                   c.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub ReceivableShowsUpInConsultaContasReceber()
        ' A receivable needs a plan as well. "Mensalidades" is the value expected in the
        ' PlanoReceber column once the query runs.
        Assert.True(New Configuracoes().CadastroPlanodeConta("Mensalidades", "852"))
        Ui.Run(Sub()
                   LogIn("852")
                   Dim f As New FrmCadastroReceber
                   f.Show()
                   f.txtdata.Value = #7/18/2031#
                   f.txtdescricao.Text = "Mensalidade 852"
                   f.txtvalor.Text = "350,75"
                   Ui.Click(f.Button1)
                   Assert.Contains("Cadastrado Realizado com sucesso", Ui.Messages)
                   f.Close()

                   Dim c As New FrmConsultaContasReceber
                   c.Show()
                   c.DataToolStripTextBox.Value = #7/18/2031#
                   Ui.Click(c.Button1)
                   ' The receivable DataSet is read through untyped rows by column name, where the
                   ' payable one used typed properties.
                   Assert.Equal(1, c.DsReceber.TbReceber.Rows.Count)
                   Assert.Equal("Mensalidade 852", c.DsReceber.TbReceber.Rows(0)("Descricao"))
                   Assert.Equal("Mensalidades", c.DsReceber.TbReceber.Rows(0)("PlanoReceber"))
                   Assert.Equal("350,75", c.txttotal.Text)
                   c.Close()
               End Sub)
    End Sub

    ''' <summary>
    ''' FrmPlanoContas adds the item; FrmFatura and FrmRelatorioPlanodeContas list it;
    ''' FrmConsultaPlanoContas deletes it.
    ''' </summary>
    <Fact>
    Public Sub PlanItemListedInFaturaThenDeleted()
        Ui.Run(Sub()
                   ' Tenant 853 starts with no plan items, so lbltotal reads "1" after the single
                   ' insert and "0" after the delete.
                   LogIn("853")
                   Dim f As New FrmPlanoContas
                   f.Show()
                   f.txtplano.Text = "Energia"
                   Ui.Click(f.Button1)
                   Assert.Equal("1", f.lbltotal.Text)
                   f.Close()

                   Dim fatura As New FrmFatura
                   fatura.Show()
                   ' The invoice screen's plan combo shows "Energia" on opening because it is the
                   ' only plan this tenant has.
                   Assert.Equal("Energia", fatura.cboplano.Text)
                   fatura.Close()
                   Dim relatorio As New FrmRelatorioPlanodeContas
                   relatorio.Show()
                   ' Column 1 of the report grid holds the plan name, and row 0 is the only row.
                   Assert.Equal("Energia", relatorio.gv.Rows(0).Cells(1).Value)
                   relatorio.Close()

                   Dim consulta As New FrmConsultaPlanoContas
                   consulta.Show()
                   ' The Yes answer is queued before the click, so the confirmation that Button1
                   ' raises is answered Yes and the item is removed.
                   Ui.AnswerYes(consulta)
                   Ui.Click(consulta.Button1)
                   Assert.Contains("Cadastro Excluido com Sucesso", Ui.Messages)
                   Assert.Equal("0", consulta.lbltotal.Text)
                   consulta.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub EmptyFieldsAreRefused()
        Ui.Run(Sub()
                   LogIn("858")
                   ' Each of the five forms has a control named Button1. Controls.Find searches
                   ' nested containers too, and Single() requires exactly one match per form.
                   Dim telas As Form() = {New FrmContasaPagar, New FrmCadastroReceber, New FrmPlanoContas, New FrmEstoqueExpress, New FrmCompraProdutonNOVO}
                   For Each tela In telas
                       tela.Show()
                       Ui.Click(tela.Controls.Find("Button1", True).Single())
                       tela.Close()
                   Next
                   ' Five identical messages mean every form refused its empty fields once. A form
                   ' that saved, or showed a different text, would lower the count.
                   Assert.Equal(5, Ui.Messages.Where(Function(m) m = "Preencha todos os campos").Count())
               End Sub)
        ' After the UI run, the database is checked directly: FrmPlanoContas must not have
        ' inserted an empty plan row for tenant 858.
        Assert.Equal(0, New Configuracoes().CarregaPlanoContas("858").WelroRenTbPlanodeContas.Rows.Count)
    End Sub

    ''' <summary>frmPapeldeParede keeps the colour in row 1 of WelroRentbPainel, which belongs to admin 1.</summary>
    <Fact>
    Public Sub ColourChosenIsWhatCarregaFundoApplies()
        Ui.Run(Sub()
                   ' The login is admin 1 because the colour is kept in the panel row owned by
                   ' admin 1.
                   LogIn("1")
                   Dim f As New frmPapeldeParede
                   f.Show()
                   f.cbocor.SelectedItem = "Teal"
                   Ui.Click(f.Button1)
                   f.Close()
                   ' Confirming the colour repaints the main MDI window at once, without a new
                   ' login.
                   Assert.Equal(Color.Teal, Forms.MDIprincipal.BackColor)
                   Dim again As New frmPapeldeParede
                   again.Show()
                   ' A fresh instance reads the stored colour back into its combo, which shows the
                   ' choice was saved and not only applied.
                   Assert.Equal("Teal", again.cbocor.Text)
                   again.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub StockReportMultipliesQuantityByPrice()
        ' Three units at 80,00 are registered. The report's column 7 and TextBox3 must both show 3
        ' × 80 = 240.
        RegisterProduct("854", "Ração 854", "7000854", "80,00", 3)
        Ui.Run(Sub()
                   LogIn("854")
                   Dim f As New FrmRelatorioQuantidadeEstoqueJuntos
                   f.Show()
                   Assert.Equal("Ração 854", f.GV.Rows(0).Cells(1).Value)
                   Assert.Equal(240D, CDec(f.GV.Rows(0).Cells(7).Value))
                   Assert.Equal(240D, CDec(f.TextBox3.Text))
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub ExpressEntryAddsToTheStock()
        RegisterProduct("855", "Coleira 855", "7000855", "25,00", 3)
        Ui.Run(Sub()
                   LogIn("855")
                   Dim f As New FrmEstoqueExpress
                   f.Show()
                   ' The screen opens with the current stock of 3 for the tenant's product.
                   Assert.Equal(3D, CDec(f.txtestoque.Text))
                   f.txtquantidade.Text = "2"
                   Ui.Click(f.Button1)
                   Assert.Contains("Estoque Atualizado com sucesso", Ui.Messages)
                   ' The express entry adds to the stock rather than replacing it: 3 + 2 = 5.
                   Assert.Equal(5D, CDec(f.txtestoque.Text))
                   f.Close()
               End Sub)
        ' StockOf reads the stored quantity after the UI closes, so the 5 is confirmed in the
        ' database and not just on screen.
        Assert.Equal(5D, StockOf("855", "7000855"))
    End Sub

    <Fact>
    Public Sub PurchaseOfAProductFoundByNameAddsToTheStockAtItsNewPrice()
        ' The stock starts at 4 at price 12,00. The purchase below adds 6, giving 10, and sets the
        ' sale price to 13,50.
        RegisterProduct("856", "Petisco 856", "7000856", "12,00", 4)
        Ui.Run(Sub()
                   LogIn("856")
                   Dim f As New FrmCompraProdutonNOVO
                   f.Show()
                   ' Only part of the name is typed. Button3 looks the product up and fills
                   ' txtproduto with the full name.
                   f.txtlocalizar.Text = "Petisco"
                   Ui.Click(f.Button3)
                   Assert.Equal("Petisco 856", f.txtproduto.Text)
                   f.txtquantidade.Text = "6"
                   f.txtprecovenda.Text = "13,50"
                   Ui.Click(f.Button1)
                   Assert.Contains("Estoque Atualizado com sucesso", Ui.Messages)
                   Assert.Equal(10D, CDec(f.txtestoque.Text))
                   Assert.Equal("13,50", f.txtprecovenda.Text)
                   f.Close()
               End Sub)
    End Sub

    ''' <summary>Sales are the registers closed in the period, costs the bills paid in it.</summary>
    <Fact>
    Public Sub MonthlyCostReportGivesSalesCostsAndProfit()
        ' A register row with a total of 500,00 and a paid bill of 120,00 are inserted for tenant
        ' 857, both dated 8/14/2031 through @p0. That date lies inside the 1–31 August period, so
        ' profit = 500 − 120 = 380.
        Sql("INSERT INTO WelroRentbNomeCaixa(NomeCaixa,SegundaData,TotalCaixa,IdAdmin) VALUES('Ca857',@p0,'500,00',857);" &
            "INSERT INTO WelroRentbContasPagar(Empresa,DataVencimento,DescricaoConta,ValorConta,StatusConta,ValorPago,IdAdmin) VALUES('Luz 857',@p0,'Luz','120,00','Pago','120,00',857)", #8/14/2031#)
        Ui.Run(Sub()
                   LogIn("857")
                   Dim f As New FrmRelatorioMensalCusto
                   f.Show()
                   f.txtdata1.Value = #8/1/2031#
                   f.txtdata2.Value = #8/31/2031#
                   Ui.Click(f.Button1)
                   Assert.Equal("500,00", f.lblvendas.Text)
                   Assert.Equal("120,00", f.lblcustos.Text)
                   Assert.Equal("380,00", f.lbllucro.Text)
                   f.Close()
               End Sub)
    End Sub

    ''' <summary>A tenant's first promissory note is number 1 and is saved in WelroRentbFatura.</summary>
    <Fact>
    Public Sub FirstPromissoryNoteIsNumberOneAndIsSaved()
        Dim cr As New Configuracoes
        ' The customer and plan are registered first so the note form's combos can select them by
        ' SelectedValue.
        Assert.True(cr.ModuloCadastrarCliente("", "1", "Rita 859", #2/3/1984#, "Rua E 5", "Centro", "Santos", "SP", "1", "2", "", "", "11000300", "859"))
        Assert.True(cr.CadastroPlanodeConta("Vendas a prazo", "859"))
        Ui.Run(Sub()
                   LogIn("859")
                   Dim f As New FrmNotaPromissoria
                   f.Show()
                   ' With no notes yet for tenant 859, the form proposes number 1. After saving it
                   ' moves on to 2.
                   Assert.Equal("1", f.txtNumeroDocumento.Text)
                   f.cboCliente.SelectedValue = "Rita 859"
                   f.cboplano.SelectedValue = "Vendas a prazo"
                   f.cboMes.Text = "Setembro"
                   f.txtDescrição.Text = "Compra parcelada 859"
                   f.txtData.Value = #9/5/2031#
                   f.txtVALOR.Text = "150,00"
                   Ui.Click(f.Button3)
                   Assert.Contains("Cadastro Realizado com Sucesso!", Ui.Messages)
                   Assert.Equal("2", f.txtNumeroDocumento.Text)
                   f.Close()
               End Sub)
        ' The saved note is read back directly: exactly one row for the tenant, with the customer,
        ' value and due date entered.
        Dim notas = Sql("SELECT Cliente, Valor, Vencimento FROM WelroRentbFatura WHERE IdAdmin = @p0", 859)
        Assert.Equal(1, notas.Rows.Count)
        Assert.Equal("Rita 859", notas.Rows(0)("Cliente"))
        Assert.Equal(150D, CDec(notas.Rows(0)("Valor")))
        Assert.Equal(#9/5/2031#, CDate(notas.Rows(0)("Vencimento")).Date)
    End Sub
End Class
