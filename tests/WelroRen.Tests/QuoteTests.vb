Imports System.Xml
Imports WelroRen

''' <summary>Quotes through FrmOrcamentoProdutos and FrmConsultaOrcamento.</summary>
Public Class QuoteTests
    Inherits LojaTest

    ''' <summary>
    ''' The quote screen as the menu opens it: Novo (F3) with the customer typed (or none), then each
    ''' product typed in the search box and added.
    ''' </summary>
    Shared Function Orcamento(Cliente As String, ParamArray Produtos() As String) As FrmOrcamentoProdutos
        ' The default instance, so every later reference through Forms reaches this same form.
        Dim q = Forms.FrmOrcamentoProdutos
        q.Show()
        ' Typed before Novo, following the menu flow; an empty string means the quote has no
        ' customer.
        q.txtCliente.Text = Cliente
        Ui.Click(q.Button8)
        For Each p In Produtos
            q.txtProcuraProduto.Text = p
            ' Button1 adds the product found for the typed text, so the order of the arguments is
            ' the order of the quote's lines.
            Ui.Click(q.Button1)
        Next
        Return q
    End Function

    Shared Function Itens(Grade As DataGridView, Coluna As Integer) As String()
        ' Reads one column of every row as text, in grid order, for comparison with an expected
        ' array.
        Return Grade.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(Coluna).Value)).ToArray()
    End Function

    <Fact>
    Public Sub QuoteSavedAndReopenedFromArchive()
        Ui.Run(Sub()
                   ShowMainWindow("505")
                   RegisterProduct("505", "Caderno 505", "5050001", "12,50", 10)
                   RegisterProduct("505", "Caneta 505", "5050002", "3,00", 20)
                   Dim q = Orcamento("", "Caderno 505", "Caneta 505")
                   ' Novo assigned a number, which is used to find the saved quote in the archive.
                   Dim numero = q.txtCodID.Text
                   Assert.NotEqual("", numero)
                   ' Cleared so that the next check sees only the save's message.
                   Ui.Messages.Clear()
                   Ui.Click(q.Button4)
                   Assert.Contains("Cadastro de Orçamento Relalizado com Sucesso !", Ui.Messages)

                   Dim c = Forms.FrmConsultaOrcamento
                   c.Show()
                   ' Single fails if the number is missing or appears more than once.
                   Dim linha = c.gv.Rows.Cast(Of DataGridViewRow).Single(Function(l) l.Cells("IdNumero").Value.ToString = numero)
                   ' A quote made with no customer is archived as "Sem Cliente".
                   Assert.Equal("Sem Cliente", linha.Cells("Cliente").Value)
                   c.gv.CurrentCell = linha.Cells("Cliente")
                   ' Button1 reopens the selected quote in the quote screen's default instance.
                   Ui.Click(c.Button1)
                   Dim r = Forms.FrmOrcamentoProdutos
                   Assert.Equal(numero, r.txtCodID.Text)
                   ' Column 0 holds product names and column 4 holds barcodes; the total is 12,50
                   ' + 3,00 = 15,50.
                   Assert.Equal({"Caderno 505", "Caneta 505"}, Itens(r.PDV, 0))
                   Assert.Equal({"5050001", "5050002"}, Itens(r.PDV, 4))
                   Assert.Equal(15.5D, CDec(r.txttotal.Text))
                   ' A reopened quote saves as an update, as the button's caption shows.
                   Assert.Equal("Atualizar", r.Button4.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub QuoteSentToCaixaLandsInCounterScreen()
        Ui.Run(Sub()
                   ShowMainWindow("506")
                   RegisterProduct("506", "Caderno 506", "5060001", "12,50", 10)
                   RegisterProduct("506", "Caneta 506", "5060002", "3,00", 20)
                   ' The base class opens the register, which must exist before the quote can go
                   ' to the counter screen.
                   AbreCaixa(506)
                   Dim q = Orcamento("", "Caderno 506", "Caneta 506")
                   q.cboPagamento.Text = "Cartao"
                   ' Button7 sends the quote to the counter screen and closes the quote screen.
                   Ui.Click(q.Button7)

                   Assert.True(q.IsDisposed)
                   ' On the counter screen, column 0 holds barcodes, and the subtotal is the text
                   ' 15,50 with a comma.
                   Assert.Equal({"5060001", "5060002"}, Itens(Balcao().GV, 0))
                   Assert.Equal("15,50", Balcao().txtsubtotal.Text)
                   Assert.Equal("Cartao", Balcao().cboPagamento.Text)
                   ' Sending the quote takes stock: 10 − 1 = 9 and 20 − 1 = 19.
                   Assert.Equal(9D, StockOf("506", "5060001"))
                   Assert.Equal(19D, StockOf("506", "5060002"))
               End Sub)
    End Sub

    <Fact>
    Public Sub QuoteChargedToMensalistaRaisesBalance()
        Ui.Run(Sub()
                   ShowMainWindow("507")
                   RegisterProduct("507", "Caderno 507", "5070001", "12,50", 10)
                   RegisterProduct("507", "Caneta 507", "5070002", "3,00", 20)
                   Dim cr As New Configuracoes
                   Assert.True(cr.ModuloCadastrarCliente("12345678909", "", "Marta 507", #3/15/1980#, "Rua A", "Centro", "Santos", "SP", "1", "2", "m@x.br", "", "11000000", "507"))
                   ' Starting balance of 15,00.
                   cr.cadastraSaldoPagamentoMensalista("Marta 507", "15,00", "507")
                   Dim q = Orcamento("", "Caderno 507", "Caneta 507")
                   ' Alt-menu "Inserir Quantidade" on the second line: 2 pens, line total 6,00.
                   q.PDV.CurrentCell = q.PDV.Rows(1).Cells(0)
                   ' Presets the answer 2 for the prompt titled Pre-Venda, which the menu item
                   ' raises.
                   Responde("Pre-Venda", "2")
                   q.InserirQuantidadeToolStripMenuItem.PerformClick()
                   Assert.Equal({"Caderno 507", "Caneta 507"}, Itens(q.PDV, 0))
                   ' Column 3 is the line total: 2 × 3,00 = 6,00.
                   Assert.Equal(6D, CDec(q.PDV.Rows(1).Cells(3).Value))
                   ' Button15 opens the customer search; part of the name is then typed into it.
                   Ui.Click(q.Button15)
                   q.txtMensalista.Text = "Marta"
                   q.gvClientes.CurrentCell = q.gvClientes.Rows(0).Cells(2)
                   ' Enter on the customer grid takes the current row, fills the customer box and
                   ' enables Button16.
                   Ui.Raise(q.gvClientes, "OnKeyUp", New KeyEventArgs(Keys.Enter))
                   Assert.Equal("Marta 507", q.txtCliente.Text)
                   Assert.True(q.Button16.Enabled)
                   Ui.Click(q.Button16)

                   Assert.True(cr.BuscaSaldoPagamentoMensalista("Marta 507", "507"))
                   ' 15,00 + 12,50 + 6,00 = 33,50.
                   Assert.Equal(33.5D, CDec(cr.gValorBuscaSaldoPagamentoMensalista))
                   ' One on-account entry is stored per quote line.
                   Assert.Equal(2, Linhas("WelroRentbMensalista", 507).Rows.Count)
                   Assert.Equal(9D, StockOf("507", "5070001"))
                   ' 10 − 1 = 9 notebooks and 20 − 2 = 18 pens.
                   Assert.Equal(18D, StockOf("507", "5070002"))
               End Sub)
    End Sub

    <Fact>
    Public Sub NFeFromQuoteHoldsIssuerRecipientAndTotals()
        Ui.Run(Sub()
                   Dim cr As New Configuracoes
                   ' The company's tax number is punctuated here, but the invoice must carry it as
                   ' digits only.
                   Assert.True(cr.ModuloEmpresa("11.222.333/0001-81", "123.456.789.110", "Loja 508", "Rua das Flores 100", "Centro", "Santos", "11010-000", "SP", "(13)3222-0000", "(13)9999-0000", "508"))
                   ' The fiscal fields of the company row, which no screen writes.
                   Sql("UPDATE WelroRentbEmpresa SET Nro='100', Icms='00', CFOP='5102', tpAmb='2' WHERE IdAdmin=@p0", 508)
                   ' A city-code row looked up by city and state; the issuer's cMun below comes
                   ' from it.
                   Sql("INSERT INTO CidadeIBGE (Cidade, Uf, CodigoIBGE) VALUES ('Santos', 'SP', '3548500')")
                   Assert.True(cr.ModuloCadastrarCliente("123.456.789-09", "", "Rui 508", #3/15/1980#, "Rua B", "Gonzaga", "Santos", "SP", "1", "2", "r@x.br", "", "11000000", "508"))
                   ShowMainWindow("508")
                   RegisterProduct("508", "Caderno 508", "5080001", "12,50", 10)
                   RegisterProduct("508", "Caneta 508", "5080002", "3,00", 20)
                   Dim comando = "C:\ACBrMonitorPLUS\Ent.txt"
                   ' The command file is removed first, so the text read below can only come from
                   ' this run.
                   If IO.File.Exists(comando) Then IO.File.Delete(comando)
                   Dim q = Orcamento("Rui 508", "Caderno 508", "Caneta 508")
                   ' Button14 issues the invoice by writing a command file that names the
                   ' generated XML.
                   Ui.Click(q.Button14)

                   Dim texto = IO.File.ReadAllText(comando)
                   Assert.StartsWith("NFe.EnviarNFe(", texto)
                   Dim xml As New XmlDocument
                   ' "NFe.EnviarNFe(" is 14 characters long, so the path runs from index 14 up to
                   ' the first comma.
                   xml.Load(texto.Substring(14, texto.IndexOf(","c) - 14))
                   Dim ns As New XmlNamespaceManager(xml.NameTable)
                   ns.AddNamespace("n", "http://www.portalfiscal.inf.br/nfe")
                   ' Returns the text of the first node matching the path in the invoice
                   ' namespace, or Nothing when no node matches.
                   Dim v = Function(caminho As String) xml.SelectSingleNode("//n:" & caminho, ns)?.InnerText
                   ' Digits only, with the punctuation removed.
                   Assert.Equal("11222333000181", v("emit/n:CNPJ"))
                   Assert.Equal("Loja 508", v("emit/n:xNome"))
                   Assert.Equal("3548500", v("emit/n:enderEmit/n:cMun"))
                   Assert.Equal("12345678909", v("dest/n:CPF"))
                   Assert.Equal("Rui 508", v("dest/n:xNome"))
                   Assert.Equal("11000000", v("dest/n:enderDest/n:CEP"))
                   ' One det element per quote line.
                   Assert.Equal(2, xml.GetElementsByTagName("det").Count)
                   ' Totals use a dot as the decimal separator: 12,50 + 3,00 = 15.50.
                   Assert.Equal("15.50", v("ICMSTot/n:vProd"))
                   Assert.Equal("15.50", v("ICMSTot/n:vNF"))
                   ' The key attribute is "NFe" followed by 44 digits.
                   Assert.Matches("^NFe\d{44}$", v("infNFe/@Id"))
               End Sub)
    End Sub

    <Fact>
    Public Sub QuoteTotalSkipsALineWithoutPriceAndTakesTheDiscountOnce()
        Ui.Run(Sub()
                   ShowMainWindow("560")
                   RegisterProduct("560", "Caderno 560", "5600001", "12,50", 10)
                   RegisterProduct("560", "Caneta 560", "5600002", "3,00", 20)
                   ' Adicionar before any product is chosen ("") adds a line with no price.
                   Dim q = Orcamento("", "", "Caderno 560", "Caneta 560")
                   ' 12,50 + 3,00; the first line has no price and adds nothing.
                   Assert.Equal(15.5D, CDec(q.txttotal.Text))
                   q.txtdesconto.Text = "2,00"
                   LostFocus(q.txtdesconto)
                   ' Leaving the box twice must not subtract the discount twice: 15,50 − 2,00 =
                   ' 13,50.
                   LostFocus(q.txtdesconto)
                   Assert.Equal(13.5D, CDec(q.txttotal.Text))
                   ' 2 pens: 12,50 + 6,00.
                   q.PDV.CurrentCell = q.PDV.Rows(2).Cells(0)
                   ' Row 2 is the pen line, because the line without a price is row 0.
                   Responde("Pre-Venda", "2")
                   q.InserirQuantidadeToolStripMenuItem.PerformClick()
                   Assert.Equal(18.5D, CDec(q.txttotal.Text))
                   Ui.Click(q.Button4)
                   Assert.Contains("Cadastro de Orçamento Relalizado com Sucesso !", Ui.Messages)
               End Sub)
    End Sub

    <Fact>
    Public Sub QuoteWithoutSessionOrCustomerIsRefused()
        Ui.Run(Sub()
                   ShowMainWindow("509")
                   Dim q = Forms.FrmOrcamentoProdutos
                   q.Show()
                   Ui.Messages.Clear()
                   Ui.Click(q.Button4)
                   ' Saving before Novo is refused.
                   Assert.Contains("tem que criar sessão, clique em Novo", Ui.Messages)
                   Ui.Click(q.Button14)
                   ' Issuing an invoice with no customer is refused.
                   Assert.Contains("Para Emitir Nota Fiscal tem que estar com Cliente Selecionado", Ui.Messages)
                   ' Neither refusal left a session row for tenant 509.
                   Assert.Equal(0, Linhas("WelroRentbSessaoOrcamento", 509).Rows.Count)
               End Sub)
    End Sub

    <Fact>
    Public Sub MonitorCommandsAreWellFormed()
        Ui.Run(Sub()
                   ShowMainWindow("511")
                   Dim q = Forms.FrmOrcamentoProdutos
                   q.Show()
                   ' Button18 writes the invoice-creation command to M:\Ent.txt.
                   Ui.Click(q.Button18)
                   ' The invoice command holds an INI text: on each line a [section] or one key=value.
                   Dim linhas = IO.File.ReadAllLines("M:\Ent.txt")
                   ' The first line opens the command and the quoted INI text with its first
                   ' section.
                   Assert.Equal("NFE.CriarNFe(""[Identificacao]", linhas(0))
                   ' Each further line is either a bracketed word, or a key with no equals sign
                   ' followed by one equals sign and a value with no equals sign.
                   Assert.All(linhas.Skip(1), Sub(l) Assert.Matches("^(\[\w+\]|[^=]+=[^=]*)$", l))
                   Assert.Contains("[Emitente]", linhas)
                   Ui.Click(q.Button17)
                   ' Button17 writes a validate command holding a single quoted, nonempty path.
                   Assert.Matches("^NFe\.VALIDARNFE\(""[^""]+""\)$", IO.File.ReadAllText("C:\ACBrMonitorPLUS\Ent.txt"))
               End Sub)
    End Sub
End Class
