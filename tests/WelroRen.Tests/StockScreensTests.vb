Imports WelroRen

''' <summary>
''' Stock, size, customer, closed-order and ticket-panel screens through their own handlers, on
''' rows the test writes under its own IdAdmin (410-419).
''' </summary>
Public Class StockScreensTests
    Inherits ProgramTest

    ''' <summary>
    ''' Registers a product through the stock form's own button, then types its barcode at the
    ''' counter. The counter grid's first row must then show the product's name and sale price.
    ''' </summary>
    <Fact>
    Public Sub ProductRegisteredIsFoundAtTheCounter()
        Ui.Run(Sub()
                   LogIn("410", "4100")
                   Using f As New FrmCadastroEstoque
                       f.Show()
                       f.txtproduto.Text = "Sabonete Erva"
                       f.txtcodbarras.Text = "4100001"
                       f.txtprecoCusto.Text = "2,00"
                       f.txtPrecoVenda.Text = "5,00"
                       f.txtestoqueinicial.Text = "12"
                       Ui.Click(f.Button1)
                       ' Success is judged by the message text the handler produced, not by
                       ' reading the database.
                       Assert.Contains("Cadastro Realizado com sucesso", Ui.Messages)
                   End Using

                   Using balcao As New FrmBalcao
                       balcao.Show()
                       balcao.txtcodigoBarras.Text = "4100001"
                       ' The counter lookup is triggered by focus loss, so setting the text alone
                       ' is not enough and LostFocus is raised here.
                       LostFocus(balcao.txtcodigoBarras)
                       ' Cells 1 and 3 hold the name and the sale price; 5,00 is the sale price
                       ' typed on the stock form, not the 2,00 cost.
                       Assert.Equal("Sabonete Erva", balcao.GV.Rows(0).Cells(1).Value)
                       Assert.Equal("5,00", balcao.GV.Rows(0).Cells(3).Value)
                   End Using
               End Sub)
    End Sub

    ''' <summary>
    ''' Adds 3 units to a product registered with 5, so the stock view must hold 5 + 3 = 8
    ''' afterwards.
    ''' </summary>
    <Fact>
    Public Sub StockIsAddedToTheProduct()
        RegisterProduct("411", "Toalha Banho", "4110001", "20,00", 5D, "9,00")
        Dim cr As New Configuracoes
        ' Run outside Ui.Run only to set cr.gidnumeroProduto, which is copied into the form's
        ' txtcodigo below.
        cr.ModuloCadastroEstoqueInicialBuscaIdProdutoMULTICADASTRO("Toalha Banho", "4110001", "", "411")
        Ui.Run(Sub()
                   LogIn("411", "4110")
                   ' The product fields and gCategoria are all set before Show, so the form's Load
                   ' already sees them filled; only the quantity is typed afterwards.
                   Using f As New FrmAdicionarProduto
                       f.txtcodigo.Text = cr.gidnumeroProduto
                       f.txtcodigoBarras.Text = "4110001"
                       f.txtProdutos.Text = "Toalha Banho"
                       f.txtEstoque.Text = "5"
                       f.txtPrecoCusto.Text = "9,00"
                       f.TxtPrecoVenda.Text = "20,00"
                       f.txtPrecoPromocao.Text = "20,00"
                       f.gCategoria = "Geral"
                       f.Show()
                       f.txtQuantidade.Text = "3"
                       Ui.Click(f.Button1)
                       Assert.Contains("Estoque Atualizado com sucesso", Ui.Messages)
                   End Using
               End Sub)
        ' The quantity is read back after the UI has closed, through the stock table of
        ' NovoRelatorioReposicao for the same admin; only its first row is checked.
        Dim estoque = cr.NovoRelatorioReposicao("411").WelroRenVwEstoqueProdutosJuntos
        Assert.Equal(8D, CDec(estoque.Rows(0)("Quantidade")))
    End Sub

    ''' <summary>
    ''' Selecting the grid cell fills the edit fields, as the sale-price check shows. After the
    ''' save, the list must still hold a single row with the new name rather than a second product.
    ''' </summary>
    <Fact>
    Public Sub RenameIsSeenInTheProductList()
        RegisterProduct("412", "Shampoo Velho", "4120001", "14,00", 3D, "6,00")
        Ui.Run(Sub()
                   LogIn("412", "4120")
                   Using f As New FrmTrocaNomeProduto
                       f.Show()
                       f.gv.CurrentCell = f.gv.Rows(0).Cells("Produto")
                       Assert.Equal("14,00", f.txtPrecoVenda.Text)
                       f.txtProduto.Text = "Shampoo Camomila"
                       Ui.Click(f.Button1)
                       Assert.Contains("Produto Alterado com sucesso", Ui.Messages)
                       Assert.Equal(1, f.gv.Rows.Count)
                       Assert.Equal("Shampoo Camomila", f.gv.Rows(0).Cells("Produto").Value)
                   End Using
               End Sub)
    End Sub

    ''' <summary>
    ''' A size saved on FrmGrade must come back as the only row on FrmConsultaGrade, in its Numero
    ''' column.
    ''' </summary>
    <Fact>
    Public Sub SizeIsSavedAndListed()
        Ui.Run(Sub()
                   LogIn("413", "4130")
                   Forms.MDIprincipal.lblCNPJ.Text = "11222333000181"
                   Using f As New FrmGrade
                       f.Show()
                       f.txtGrade.Text = "42"
                       Ui.Click(f.Button1)
                       Assert.Contains("Cadastrado Realizado com sucesso", Ui.Messages)
                   End Using

                   Using consulta As New FrmConsultaGrade
                       consulta.Show()
                       Assert.Equal(1, consulta.gv.Rows.Count)
                       Assert.Equal("42", consulta.gv.Rows(0).Cells("Numero").Value)
                   End Using
               End Sub)
    End Sub

    ''' <summary>
    ''' Two customers are written directly for admin 414. Typing in the name box narrows the grid,
    ''' Button1 opens the selected row in FrmCliente, and that form's Button4 saves an edited
    ''' district.
    ''' </summary>
    <Fact>
    Public Sub CustomerIsFoundByNameAndOpened()
        Dim cr As New Configuracoes
        cr.ModuloCadastrarCliente("", "", "Rosa Lima", #7/9/1970#, "Rua B 4", "Centro", "Itu", "SP", "", "", "", "", "", "414")
        cr.ModuloCadastrarCliente("", "", "Paulo Reis", #1/3/1975#, "Rua C 5", "Centro", "Itu", "SP", "", "", "", "", "", "414")
        Ui.Run(Sub()
                   LogIn("414", "4140")
                   Using f As New FrmConsultaClientes
                       f.Show()
                       Assert.Equal(2, f.gv.Rows.Count)
                       ' Only the text is set, with no button click, yet the grid goes from 2 rows
                       ' to 1, so the filter runs on text change.
                       f.txtNome.Text = "Rosa"
                       Assert.Equal(1, f.gv.Rows.Count)
                       Assert.Equal("Rosa Lima", f.gv.Rows(0).Cells("Nome").Value)
                       Ui.Click(f.Button1)
                       Assert.Equal("Rosa Lima", Forms.FrmCliente.txtnome.Text)
                       Assert.Equal("Rua B 4", Forms.FrmCliente.txtendereco.Text)
                       Forms.FrmCliente.txtbairro.Text = "Vila Nova"
                       Assert.True(Forms.FrmCliente.Button4.Enabled)
                       Ui.Click(Forms.FrmCliente.Button4)
                   End Using
               End Sub)
        ' The row is read with plain SQL after the UI closes. The birth date must come back
        ' unchanged, so saving the district must leave the other fields as they were.
        Dim saved = Sql("SELECT Bairro, DataNascimento FROM WelroRentbCliente WHERE Nome = @p0 AND IdAdmin = 414", "Rosa Lima").Rows(0)
        Assert.Equal("Vila Nova", saved("Bairro"))
        Assert.Equal(#7/9/1970#, CDate(saved("DataNascimento")).Date)
    End Sub

    ''' <summary>
    ''' Two orders share the team member and date but differ in status. A search over the last seven
    ''' days must list only the Fechado one, so lbltotal is 1 and its order number is 415001.
    ''' </summary>
    <Fact>
    Public Sub ClosedOrderIsListedWithItsTeam()
        Dim cr As New Configuracoes
        ' Two days back keeps both orders inside the seven-day window that the search sets below.
        Dim dia = Today.AddDays(-2)
        cr.gravarRecibo("1", "Lucas Obra", "", "", "Rua D 9", "Vila", "Sorocaba", "18000-000", "SP", dia, dia.AddDays(30), 100D, 0D, 0D, 100D, "", "Fechado", "Pintura", "415001", "415")
        ' The service exit is tied to its order through the same order number passed to
        ' gravarRecibo.
        cr.GravarSaidaServico("415001", "Lucas Obra", "Rua D 9", "Vila", "Sorocaba", "SP", "Pintura", "Carlos Equipe", dia.ToString("dd/MM/yyyy"), "09:00", "415")
        cr.gravarRecibo("1", "Ana Obra", "", "", "Rua E 1", "Vila", "Sorocaba", "18000-000", "SP", dia, dia.AddDays(30), 50D, 0D, 0D, 50D, "", "Aberto", "Reparo", "415002", "415")
        cr.GravarSaidaServico("415002", "Ana Obra", "Rua E 1", "Vila", "Sorocaba", "SP", "Reparo", "Carlos Equipe", dia.ToString("dd/MM/yyyy"), "10:00", "415")
        Ui.Run(Sub()
                   LogIn("415", "4150")
                   Using f As New FrmSaidaEquipeConsulta
                       f.Show()
                       f.data1.Value = Today.AddDays(-7)
                       f.data2.Value = Today
                       Ui.Click(f.Button1)
                       Assert.Equal("1", f.lbltotal.Text)
                       Assert.Equal("415001", f.gv.Rows(0).Cells("nos").Value)
                       Assert.Equal("Carlos Equipe", f.gv.Rows(0).Cells("Funcionario").Value)
                   End Using
               End Sub)
    End Sub

    ''' <summary>
    ''' The panel keeps its number in the main form's txtEspelhoPainel. Button1 raises it from 7 to
    ''' 8 and shows the new value, and Button2 lowers it back to 7.
    ''' </summary>
    <Fact>
    Public Sub TicketPanelMovesTheNumber()
        Ui.Run(Sub()
                   Forms.MDIprincipal.txtEspelhoPainel.Text = "7"
                   Using f As New Form5
                       f.Show()
                       Assert.Equal("7", f.lblSenha.Text)
                       Ui.Click(f.Button1)
                       Assert.Equal("8", Forms.MDIprincipal.txtEspelhoPainel.Text)
                       Assert.Equal("8", f.lblSenha.Text)
                       Ui.Click(f.Button2)
                       Assert.Equal("7", Forms.MDIprincipal.txtEspelhoPainel.Text)
                   End Using
               End Sub)
    End Sub

    <Fact>
    Public Sub InvoiceWithoutExitDateIsImported()
        ' A fixed file name in the temp folder, overwritten on every run.
        Dim xml = IO.Path.Combine(IO.Path.GetTempPath(), "welroren-nfe-416.xml")
        ' Numbers inside the XML use a dot as the decimal separator, unlike the comma-decimal text
        ' of the screens. The ide block carries an issue timestamp with an offset and no exit
        ' date.
        IO.File.WriteAllText(xml, "<nfeProc versao=""4.00"" xmlns=""http://www.portalfiscal.inf.br/nfe""><NFe><infNFe Id=""NFe35240311222333000181550010000012341000012345"" versao=""4.00"">" &
                             "<ide><cUF>35</cUF><cNF>00001234</cNF><natOp>Venda</natOp><mod>55</mod><serie>1</serie><nNF>1234</nNF><dhEmi>2024-03-05T10:20:00-03:00</dhEmi><tpNF>1</tpNF><idDest>1</idDest></ide>" &
                             "<emit><CNPJ>11222333000181</CNPJ><xNome>Distribuidora 416</xNome></emit>" &
                             "<det nItem=""1""><prod><cProd>4160001</cProd><xProd>Shampoo 416</xProd><qCom>10.0000</qCom><vProd>120.00</vProd></prod></det>" &
                             "</infNFe></NFe></nfeProc>")
        Ui.Run(Sub()
                   LogIn("416", "4160")
                   Using f As New frmImportaXmlProdutos
                       f.Show()
                       ' The path is placed straight into lblcaminhoXmld, which is where Button1
                       ' takes the file from.
                       f.lblcaminhoXmld.Text = xml
                       Ui.Click(f.Button1)
                       Assert.Equal("1234", f.txtNotaFiscal.Text)
                       ' Only the date part of the field is compared, so the time and the offset
                       ' in dhEmi do not affect the check.
                       Assert.Equal(#3/5/2024#, CDate(f.txtdata.Text).Date)
                       Assert.Equal("Distribuidora 416", f.cboFornecedor.Text)
                       ' The first list entry must be the item's xProd text.
                       Assert.Equal("Shampoo 416", f.ListBox1.Items(0))
                   End Using
               End Sub)
    End Sub

    ''' <summary>
    ''' Each screen's button is clicked with required input missing, and each must show exactly one
    ''' refusal message. That is why Messages is cleared between screens.
    ''' </summary>
    <Fact>
    Public Sub EmptyFieldsAreRefused()
        Ui.Run(Sub()
                   LogIn("419", "4190")
                   Using cadastro As New FrmCadastroEstoque
                       cadastro.Show()
                       ' Price and stock are filled but the name and barcode are not, so the
                       ' refusal must come from those empty fields.
                       cadastro.txtPrecoVenda.Text = "5,00"
                       cadastro.txtestoqueinicial.Text = "1"
                       Ui.Click(cadastro.Button1)
                       Assert.Equal({"Preencha todos os campos"}, Ui.Messages)
                   End Using

                   Ui.Messages.Clear()
                   Using adicionar As New FrmAdicionarProduto
                       ' Only the id is filled, so the product is known but the quantity and
                       ' prices are still empty.
                       adicionar.txtcodigo.Text = "1"
                       adicionar.Show()
                       Ui.Click(adicionar.Button1)
                       Assert.Equal({"Preencha todos os campos"}, Ui.Messages)
                   End Using

                   Ui.Messages.Clear()
                   Using troca As New FrmTrocaNomeProduto
                       troca.Show()
                       Ui.Click(troca.Button1)
                       Assert.Equal({"Selecione um produto e preencha todos os campos"}, Ui.Messages)
                   End Using

                   Ui.Messages.Clear()
                   Using grade As New FrmGrade
                       grade.Show()
                       Ui.Click(grade.Button1)
                       Assert.Equal({"Preencha todos os campos"}, Ui.Messages)
                   End Using

                   Ui.Messages.Clear()
                   Using consultaGrade As New FrmConsultaGrade
                       consultaGrade.Show()
                       ' A number typed with no grade selected must still be refused.
                       consultaGrade.txtNumero.Text = "40"
                       Ui.Click(consultaGrade.Button1)
                       Assert.Equal({"Selecione uma grade e preencha o número"}, Ui.Messages)
                   End Using

                   Ui.Messages.Clear()
                   Using clientes As New FrmConsultaClientes
                       clientes.Show()
                       Ui.Click(clientes.Button1)
                       Assert.Equal({"Selecione um cliente"}, Ui.Messages)
                   End Using
               End Sub)
    End Sub
End Class
