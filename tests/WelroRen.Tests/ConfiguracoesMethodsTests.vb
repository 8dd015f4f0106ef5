Imports WelroRen

''' <summary>
''' The Configuracoes methods of Configuracoes.Pet.vb, each through the screen that uses it, on rows
''' the test writes under its own IdAdmin (400-409).
''' </summary>
Public Class ConfiguracoesMethodsTests
    Inherits ProgramTest

    <Fact>
    Public Sub SangriaIsReadBackAtTheDailyClosing()
        Ui.Run(Sub()
                   LogIn("400", "4000")
                   ' Opens today's register for tenant 400, dated in both formats the program
                   ' uses, so the withdrawal form and the daily closing both find a register for
                   ' today.
                   Call New Configuracoes().CadastraAbreCaixa("Caixa400", Format(Now, "ddMMyyyy"), "08:00:00", "False", "0", Format(Now, "dd/MM/yyyy"), 4000, "400")
                   ' Cleared after opening the register, so the Contains check below sees only
                   ' what FrmSangria reports.
                   Ui.Messages.Clear()
                   Using sangria As New FrmSangria
                       sangria.Show()
                       ' Amounts are typed with a comma as the decimal separator. CDec reads them
                       ' back as 25.5 and so on only under a culture that uses that separator,
                       ' which every amount check in these tests relies on.
                       sangria.txtDinheiro.Text = "25,50"
                       sangria.txtDebito.Text = "10,00"
                       sangria.txtCredito.Text = "4,50"
                       Ui.Click(sangria.Button1)
                       Assert.Contains("Cadastro Realizado", Ui.Messages)
                   End Using

                   ' The closing screen opens after the withdrawal form is disposed, so it reads
                   ' the row just saved rather than anything held by the form.
                   Using fechamento As New FrmFechamentoCaixaDiario
                       fechamento.Show()
                       ' There is one withdrawal row, and the cash and debit boxes show the typed
                       ' values. The total is 25,50 + 10,00 + 4,50 = 40,00, so credit counts in
                       ' the total even though no credit box is checked.
                       Assert.Equal(1, fechamento.gvSangria.Rows.Count)
                       Assert.Equal(25.5D, CDec(fechamento.txtDinheiro.Text))
                       Assert.Equal(10D, CDec(fechamento.txtDebito.Text))
                       Assert.Equal(40D, CDec(fechamento.txtValorTotalSangria.Text))
                   End Using

                   ' Debit and credit left empty count as zero.
                   Ui.Messages.Clear()
                   ' A second withdrawal with only the cash box filled must still be accepted.
                   Using sangria As New FrmSangria
                       sangria.Show()
                       sangria.txtDinheiro.Text = "5,00"
                       Ui.Click(sangria.Button1)
                       Assert.Contains("Cadastro Realizado", Ui.Messages)
                   End Using
               End Sub)
    End Sub

    <Fact>
    Public Sub CpfAndCnpjChecks()
        Ui.Run(Sub()
                   ' The CPF box is checked when it loses focus, and lblmsg shows the verdict.
                   Using funcionario As New FrmFuncionario
                       funcionario.Show()
                       funcionario.txtcpf.Text = "52998224725"
                       LostFocus(funcionario.txtcpf)
                       Assert.Equal("CPF VÁLIDO", funcionario.lblmsg.Text)
                       ' This value differs from the accepted number in a single digit, which is
                       ' enough for it to be refused.
                       funcionario.txtcpf.Text = "52998224735"
                       LostFocus(funcionario.txtcpf)
                       Assert.Equal("CPF INVÁLIDO", funcionario.lblmsg.Text)
                   End Using

                   Using fornecedor As New FrmFornecedor
                       fornecedor.Show()
                       ' The supplier screen checks a CNPJ the same way when txtcnpj loses focus.
                       ' Again, the refused value differs from the accepted one by one digit.
                       fornecedor.txtcnpj.Text = "11222333000181"
                       LostFocus(fornecedor.txtcnpj)
                       Assert.Equal("CNPJ VÁLIDO", fornecedor.lblmsg.Text)
                       fornecedor.txtcnpj.Text = "11222333000191"
                       LostFocus(fornecedor.txtcnpj)
                       Assert.Equal("CNPJ INVÁLIDO", fornecedor.lblmsg.Text)
                   End Using
               End Sub)
    End Sub

    <Fact>
    Public Sub RepurchaseRadarListsEachPurchaseOfThePeriod()
        ' Four purchases are written for tenant 401 before the screen opens. Two are items of sale
        ' 9001 ten days ago, one is sale 9002 three days ago, and one is sale 9000 ninety days
        ' ago.
        Dim cr As New Configuracoes
        cr.CadastraHistoricoVendaCliente("Marta Radar", "Arroz", "1", 10D, "Dinheiro", Today.AddDays(-10), "9001", "111", "401")
        cr.CadastraHistoricoVendaCliente("Marta Radar", "Feijão", "1", 5D, "Dinheiro", Today.AddDays(-10), "9001", "112", "401")
        cr.CadastraHistoricoVendaCliente("Marta Radar", "Arroz", "2", 20D, "Dinheiro", Today.AddDays(-3), "9002", "111", "401")
        cr.CadastraHistoricoVendaCliente("Marta Radar", "Arroz", "1", 10D, "Dinheiro", Today.AddDays(-90), "9000", "111", "401")
        Ui.Run(Sub()
                   LogIn("401", "4010")
                   Using f As New FrmHistoricoRecompra
                       f.Show()
                       ' Two rows come back. The ninety-day-old sale falls outside the period, and
                       ' the two items of sale 9001 share the first row, 10 + 5 = 15, ahead of
                       ' sale 9002's 20.
                       Assert.Equal(2, f.gv.Rows.Count)
                       Assert.Equal("Marta Radar", f.gv.Rows(0).Cells(3).Value)
                       Assert.Equal(15D, CDec(f.gv.Rows(0).Cells(4).Value))
                       Assert.Equal(20D, CDec(f.gv.Rows(1).Cells(4).Value))
                   End Using
               End Sub)
    End Sub

    <Fact>
    Public Sub AveragePriceReportGivesMeanMarginAndDays()
        ' Caneca gets price 16,00, stock 4, a second amount 10,00, a date 100 days back and "Não".
        ' Copo gets only a price and a stock.
        RegisterProduct("402", "Caneca Media", "4020001", "16,00", 4D, "10,00", Today.AddDays(-100), "Não")
        RegisterProduct("402", "Copo Media", "4020002", "5,00", 1D)
        Ui.Run(Sub()
                   LogIn("402", "4020")
                   Using f As New FrmProdutoMedia
                       f.Show()
                       ' CheckBox1 is ticked before Button2 builds the grid.
                       f.CheckBox1.Checked = True
                       Ui.Click(f.Button2)
                       Dim row = f.GV.Rows(0)
                       Assert.Equal("Caneca Media", row.Cells(1).Value)
                       ' Worked figures: 13,00 is the mean of 16,00 and 10,00. 30,00 equals that
                       ' mean's 3,00 above 10,00, taken as a percentage of 10,00. 100 is the
                       ' number of days since the date given at registration. Copo, with no second
                       ' amount, shows 0,00 in the same column.
                       Assert.Equal("13,00", row.Cells(9).Value)
                       Assert.Equal("30,00", row.Cells(10).Value)
                       Assert.Equal(100, CInt(row.Cells(11).Value))
                       Assert.Equal("0,00", f.GV.Rows(1).Cells(10).Value)
                   End Using
               End Sub)
    End Sub

    <Fact>
    Public Sub RestockListPutsTheLowestStockFirst()
        ' Both products have the same price and second amount, so only the stocks, 7 and 2, decide
        ' the order.
        RegisterProduct("403", "Vela Cheia", "4030001", "3,00", 7D, "1,00")
        RegisterProduct("403", "Vela Quase", "4030002", "3,00", 2D, "1,00")
        Ui.Run(Sub()
                   LogIn("403", "4030")
                   Using f As New FrmRelatorioReposicao
                       f.Show()
                       Assert.Equal(2, f.GV.Rows.Count)
                       Assert.Equal("Vela Quase", f.GV.Rows(0).Cells(1).Value)
                       Assert.Equal("Vela Cheia", f.GV.Rows(1).Cells(1).Value)
                       ' TextBox2 sums the listed stock: 7 + 2 = 9.
                       Assert.Equal(9D, CDec(f.TextBox2.Text))
                   End Using
               End Sub)
    End Sub

    ''' <summary>27 rows fill the first page of the test run's default paper exactly (room for 26,4).</summary>
    <Fact>
    Public Sub RestockListThatFillsThePagePrintsOnePage()
        ' This registers "Pavio 01" to "Pavio 27", with stocks 1 to 27 and barcodes 4070001 to
        ' 4070027.
        For i = 1 To 27
            RegisterProduct("407", "Pavio " & i.ToString("00"), "40700" & i.ToString("00"), "3,00", i, "1,00")
        Next
        Ui.Run(Sub()
                   LogIn("407", "4070")
                   Using f As New FrmRelatorioReposicao
                       f.Show()
                       Dim paginas As Integer
                       ' It is queued before the click, so it runs from the message loop once
                       ' Button4 has the print preview open. It prints the preview's document
                       ' again through a PreviewPrintController, counts the pages it produced, and
                       ' closes the preview. paginas is captured by the lambda and read after the
                       ' click.
                       f.BeginInvoke(Sub()
                                         Dim preview = Application.OpenForms.OfType(Of PrintPreviewDialog)().First()
                                         Dim pc As New System.Drawing.Printing.PreviewPrintController
                                         preview.Document.PrintController = pc
                                         preview.Document.Print()
                                         paginas = pc.GetPreviewPageInfo().Length
                                         preview.Close()
                                     End Sub)
                       Ui.Click(f.Button4)
                       Assert.Equal(1, paginas)
                   End Using
               End Sub)
    End Sub

    <Fact>
    Public Sub VitrineSwapsTwoPositions()
        ' Both products are marked for the showcase and placed at positions 1 and 2 through
        ' TrocaVitrine before the screen opens.
        RegisterProduct("404", "Bolsa Vitrine", "4040001", "50,00", 1D, "20,00", featured:="Sim")
        RegisterProduct("404", "Cinto Vitrine", "4040002", "30,00", 1D, "10,00", featured:="Sim")
        Dim cr As New Configuracoes
        cr.TrocaVitrine("1", "404", "4040001")
        cr.TrocaVitrine("2", "404", "4040002")
        Ui.Run(Sub()
                   LogIn("404", "4040")
                   Using f As New frmOrdernarVitrine
                       f.Show()
                       ' gv2 lists the showcase by position, starting with the product placed at
                       ' 1.
                       Assert.Equal("Bolsa Vitrine", f.gv2.Rows(0).Cells(1).Value)
                       f.gv2.CurrentCell = f.gv2.Rows(0).Cells(1)
                       ' With the first showcase row selected, entering barcode 4040002 and
                       ' clicking Button3 fills gv. Choosing gv's first row then loads both
                       ' barcodes into the swap boxes.
                       f.TextBox1.Text = "4040002"
                       Ui.Click(f.Button3)
                       f.gv.CurrentCell = f.gv.Rows(0).Cells(1)
                       Assert.Equal("4040001", f.txtCodigoBarrasSite.Text)
                       Assert.Equal("4040002", f.txtCodigoBarrasEstoque.Text)
                       ' Position 1 goes to the stock product and 2 to the showcase one. After
                       ' Button5 the two have traded places in gv2.
                       f.txtPosicaoEstoque.Text = "1"
                       f.txtPosicao.Text = "2"
                       Ui.Click(f.Button5)
                       Assert.Equal("Cinto Vitrine", f.gv2.Rows(0).Cells(1).Value)
                       Assert.Equal("Bolsa Vitrine", f.gv2.Rows(1).Cells(1).Value)
                   End Using
               End Sub)
    End Sub

    <Fact>
    Public Sub DeliveryFindsTheCustomerByPhone()
        ' This registers a customer under tenant 405 with a landline, a mobile number and a
        ' reference note. The first two arguments are left empty.
        Call New Configuracoes().ModuloCadastrarCliente("", "", "Joana Entrega", #4/2/1985#, "Rua das Flores 40", "Jardim", "Campinas", "SP",
                                                        "(19)3405-4050", "(19)94050-4050", "", "Portão verde", "13000-405", "405")
        Ui.Run(Sub()
                   LogIn("405", "4050")
                   Using f As New FrmDelivery
                       f.Show()
                       f.txttelefonecomercial.Text = "(19)94050-4050"
                       Ui.Click(f.Button4)
                       Assert.Equal("Joana Entrega", f.txtnome.Text)
                       Assert.Equal("Portão verde", f.txtreferencia.Text)
                       f.txttelefonecomercial.Text = "(19)3405-4050"
                       ' The name box is emptied so the next assertion shows that the landline
                       ' search filled it again.
                       f.txtnome.Text = ""
                       Ui.Click(f.Button4)
                       Assert.Equal("Joana Entrega", f.txtnome.Text)
                   End Using
               End Sub)
    End Sub

    <Fact>
    Public Sub BankIsRegisteredAndEmptyFieldRefused()
        Ui.Run(Sub()
                   LogIn("406", "4060")
                   Using f As New FrmCadastroBanco
                       f.Show()
                       ' The agency is left empty, so the first save must be refused with the
                       ' fill-all-fields message.
                       f.txtbanco.Text = "Banco 406"
                       f.txtNumeroBancoTextBox.Text = "406"
                       Ui.Click(f.Button1)
                       Assert.Contains("Preencha todos os campos", Ui.Messages)
                       f.txtagencia.Text = "0406"
                       Ui.Click(f.Button1)
                       Assert.Contains("Cadastrado Realizado com sucesso", Ui.Messages)
                   End Using
               End Sub)
        ' The row is read back outside Ui.Run, into a fresh dataset by bank name, so the agency
        ' checked comes from the database and not from the form.
        Dim read As New DataSet12
        Call New DataSet12TableAdapters.TbBancoTableAdapter().FillBy(read.TbBanco, "Banco 406")
        Assert.Equal("0406", read.TbBanco.Rows(0)("Agencia"))
    End Sub

    <Fact>
    Public Sub ServiceTypesAreReadInOrder()
        ' The value is bound to @p0, and the rows are written Banho first. The assertion requires
        ' BuscaTipoServiço to return them in that order.
        Sql("INSERT INTO WelroRentbTipoServico (TipoServico, IdAdmin) VALUES (@p0, 407)", "Banho 407")
        Sql("INSERT INTO WelroRentbTipoServico (TipoServico, IdAdmin) VALUES (@p0, 407)", "Tosa 407")
        Dim tipos = New Configuracoes().BuscaTipoServiço("407").WelroRenTbTipoServico
        Assert.Equal({"Banho 407", "Tosa 407"}, tipos.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("TipoServico"))))
    End Sub
End Class
