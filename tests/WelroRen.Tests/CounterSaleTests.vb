Imports WelroRen

''' <summary>
''' What a shop has before it sells, written the way the program writes it, for one tenant (the
''' main window and products come from Ui.ShowMainWindow and Ui.RegisterProduct): a payment type
''' as FrmPagamento does and today's open register as FrmValidaCaixa creates it.
''' </summary>
Public MustInherit Class LojaTest
    Inherits ProgramTest
    Implements IDisposable

    ''' <summary>
    ''' xUnit calls Dispose after each test, so every program window a test opened is closed through
    ''' Fecha, even when an assertion failed.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Ui.Run(AddressOf Fecha)
    End Sub

    ''' <summary>The counter screen (the default instance of the forms' thread).</summary>
    Shared Function Balcao() As FrmBalcao
        ' The screen is fetched again on each call rather than kept, so the helpers always act on
        ' the instance current at that moment.
        Return Forms.FrmBalcao
    End Function

    ''' <summary>Two payment types (Cartao with 30 days' grace) and today's register, open.</summary>
    Shared Sub AbreCaixa(IdAdmin As Integer)
        ' "0" and "30" are the days' grace. The split-payment test expects the card receivable to
        ' fall 30 days ahead.
        Dim c As New Configuracoes
        c.ModuloCadastroTipodePamento("Dinheiro", "0", "", IdAdmin)
        c.ModuloCadastroTipodePamento("Cartao", "30", "", IdAdmin)
        ' The register is named "Ca" plus today's ddMMyyyy, the name the counter shows in
        ' lblNomeCaixa. IdAdmin is passed in both of the last two positions.
        c.CadastraAbreCaixa("Ca" & Format(Now, "ddMMyyyy"), Format(Now, "ddMMyyyy"), Format(Now, "hhmm"), "False", "0,00", Format(Now, "dd/MM/yyyy"), IdAdmin, IdAdmin)
    End Sub

    ''' <summary>Iniciar Caixa: FrmValidaCaixa finds today's register and puts FrmBalcao on screen.</summary>
    Shared Sub IniciaCaixa()
        Dim v As New FrmValidaCaixa
        v.Show()
        ' The counter tests rely on FrmBalcao being open once this click returns.
        Ui.Click(v.Button1)
    End Sub

    ''' <summary>Rows of the tenant in a table, oldest first.</summary>
    Shared Function Linhas(Tabela As String, IdAdmin As Integer) As DataTable
        ' Only IdAdmin is a parameter, and the table name is written into the text. Ordering by
        ' IdNumero makes Rows(0) the first row written.
        Return Sql("SELECT * FROM " & Tabela & " WHERE IdAdmin=@p0 ORDER BY IdNumero", IdAdmin)
    End Function

    ''' <summary>A barcode read into the counter screen: the box loses focus and the item is added.</summary>
    Shared Sub Passa(Codigo As String, Optional Quantidade As String = "1")
        ' The quantity is set before the barcode because the item is added when the barcode box
        ' loses focus.
        Balcao().txtquantidade.Text = Quantidade
        Balcao().txtcodigoBarras.Text = Codigo
        LostFocus(Balcao().txtcodigoBarras)
    End Sub

    ''' <summary>Answers the next InputBox titled Titulo with Texto (or its default), as pressing OK does.</summary>
    Shared Sub Responde(Titulo As String, Optional Texto As String = Nothing)
        ' This must be called before the click that opens the InputBox. That box is modal, so the
        ' click returns only after it closes, and the timer fires every 20 ms inside that modal
        ' loop.
        Dim t As New Windows.Forms.Timer With {.Interval = 20}
        AddHandler t.Tick, Sub()
                               ' The open forms are copied to a list so the loop does not walk
                               ' Application.OpenForms while a form is closing.
                               For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                   If f.Text = Titulo AndAlso f.Modal Then
                                       ' The timer stops at the first match, so each call answers
                                       ' one box. When Texto is Nothing, the box keeps its own
                                       ' default.
                                       t.Stop()
                                       If Texto IsNot Nothing Then f.Controls.OfType(Of TextBox)().First().Text = Texto
                                       f.DialogResult = DialogResult.OK
                                   End If
                               Next
                           End Sub
        t.Start()
    End Sub

    ''' <summary>Closes every window of the program a test left open, the main window too.</summary>
    Shared Sub Fecha()
        ' The list is copied first because disposing removes a form from OpenForms. Only forms
        ' whose type lives in the program's assembly are disposed.
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If f.GetType().Assembly Is GetType(Configuracoes).Assembly Then f.Dispose()
        Next
    End Sub
End Class

''' <summary>Counter sales through FrmValidaCaixa, FrmBalcao and FrmPagamentoAuxiliar.</summary>
Public Class CounterSaleTests
    Inherits LojaTest

    <Fact>
    Public Sub SaleOfTwoProductsIsRecordedAndScreenReset()
        Ui.Run(Sub()
                   ' Each counter test follows the same order: main window, products, opening the
                   ' register, then starting the register.
                   ShowMainWindow("501")
                   RegisterProduct("501", "Caderno 501", "5010001", "12,50", 10)
                   RegisterProduct("501", "Caneta 501", "5010002", "3,00", 20)
                   AbreCaixa(501)
                   IniciaCaixa()
                   Assert.Equal("Ca" & Format(Now, "ddMMyyyy"), Balcao().lblNomeCaixa.Text)
                   ' The two items come to 12,50 + 2 × 3,00 = 18,50.
                   Passa("5010001")
                   Passa("5010002", "2")
                   Assert.Equal("18,50", Balcao().txtsubtotal.Text)
                   Balcao().cboPagamento.Text = "Dinheiro"
                   Balcao().txtvalorPago.Text = "20,00"
                   ' Leaving the paid box is what enables Button4. The messages are cleared so
                   ' only this sale's messages are checked.
                   LostFocus(Balcao().txtvalorPago)
                   Ui.Messages.Clear()
                   Ui.Click(Balcao().Button4)

                   ' Stock drops by the sold quantities: 10 → 9 and 20 → 18.
                   Assert.Equal(9D, StockOf("501", "5010001"))
                   Assert.Equal(18D, StockOf("501", "5010002"))
                   Dim sessao = Linhas("WelroRentbSessaoMoviementoCaixa", 501).Rows(0)
                   Assert.Equal(18.5D, CDec(sessao("Total")))
                   Assert.Equal("Dinheiro", sessao("TipoPagamento"))
                   Dim pago = Linhas("WelroRentbPagamentoAuxilixarCaixa", 501).Rows(0)
                   Assert.Equal(20D, CDec(pago("ValorPago")))
                   ' The change is 20,00 − 18,50 = 1,50, stored as text. The payment row points at
                   ' the sale session through IdMovimento.
                   Assert.Equal("1,50", pago("Troco"))
                   Assert.Equal(CInt(sessao("IdNumero")), CInt(pago("IdMovimento")))
                   Assert.Contains("Deseja Imprimir o Cupom?", Ui.Messages)
                   ' After the sale, the grid, the coupon box and the session label are reset for
                   ' the next customer.
                   Assert.Equal(0, Balcao().GV.Rows.Count)
                   Assert.Equal("", Balcao().txtCupom.Text)
                   Assert.Equal("0", Balcao().lblsessao.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub CancelledItemGoesBackToStock()
        Ui.Run(Sub()
                   ShowMainWindow("502")
                   RegisterProduct("502", "Caderno 502", "5020001", "12,50", 10)
                   RegisterProduct("502", "Caneta 502", "5020002", "3,00", 20)
                   AbreCaixa(502)
                   IniciaCaixa()
                   Passa("5020001")
                   Passa("5020002", "2")
                   ' Stock is lowered as soon as an item is read, before any payment.
                   Assert.Equal(18D, StockOf("502", "5020002"))
                   ' Canc.Item asks the item's number; its default is the last one.
                   Responde("Cancelamento de Item")
                   Ui.Click(Balcao().Button3)

                   ' The pens return to 20 while the notebook stays at 9. The subtotal drops 18,50
                   ' − 6,00 = 12,50, and only the notebook's line remains among the open-sale
                   ' items.
                   Assert.Equal(20D, StockOf("502", "5020002"))
                   Assert.Equal(9D, StockOf("502", "5020001"))
                   Assert.Equal("12,50", Balcao().txtsubtotal.Text)
                   Dim itens = Linhas("WelroRentbMovimentacaoCaixaAberto", 502)
                   Assert.Equal(1, itens.Rows.Count)
                   Assert.Equal("5020001", itens.Rows(0)("CodigoBarras"))
               End Sub)
    End Sub

    <Fact>
    Public Sub SplitPaymentClosesSaleWhenNothingIsLeft()
        Ui.Run(Sub()
                   ShowMainWindow("503")
                   RegisterProduct("503", "Caderno 503", "5030001", "12,50", 10)
                   RegisterProduct("503", "Caneta 503", "5030002", "3,00", 20)
                   AbreCaixa(503)
                   IniciaCaixa()
                   Passa("5030001")
                   Passa("5030002", "2")
                   ' Button1 opens FrmPagamentoAuxiliar for paying in parts.
                   Ui.Click(Balcao().Button1)
                   Dim p = Forms.FrmPagamentoAuxiliar
                   p.cbopag.Text = "Dinheiro"
                   p.TextBox1.Text = "10,00"
                   Ui.Click(p.Button6)
                   ' After 10,00 in cash, 18,50 − 10,00 = 8,50 remains.
                   Assert.Equal("8,50", p.txttotal.Text)
                   ' The screen is kept in a variable so the disposed check below applies to the
                   ' screen that took this sale.
                   Dim tela = Balcao()
                   p.cbopag.Text = "Cartao"
                   p.TextBox1.Text = "8,50"
                   ' Paying the last 8,50 leaves nothing to pay, which closes both screens.
                   Ui.Click(p.Button6)

                   Assert.True(p.IsDisposed)
                   Assert.True(tela.IsDisposed)
                   Dim pagos = Linhas("WelroRentbPagamentoAuxilixarCaixa", 503)
                   Assert.Equal({"Dinheiro", "Cartao"}, pagos.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("TipoPagamento"))))
                   Assert.Equal({10D, 8.5D}, pagos.Rows.Cast(Of DataRow).Select(Function(r) CDec(r("ValorPago"))))
                   Dim receber = Linhas("WelroRentbReceber", 503)
                   ' There is one receivable per payment, in payment order. The card's falls 30
                   ' days ahead, from the grace set in AbreCaixa.
                   Assert.Equal({10D, 8.5D}, receber.Rows.Cast(Of DataRow).Select(Function(r) CDec(r("Valor"))))
                   Assert.Equal(Today.AddDays(30), CDate(receber.Rows(1)("Data")))
                   Dim sessao = Linhas("WelroRentbSessaoMoviementoCaixa", 503).Rows(0)
                   Assert.Equal("Venda MultPagamento", sessao("TipoPagamento"))
                   Assert.Equal(18.5D, CDec(sessao("Total")))
                   Assert.Equal(9D, StockOf("503", "5030001"))
               End Sub)
    End Sub

    <Fact>
    Public Sub FinishChecksItemsAndAmountPaid()
        Ui.Run(Sub()
                   ShowMainWindow("504")
                   RegisterProduct("504", "Caderno 504", "5040001", "12,50", 10)
                   AbreCaixa(504)
                   IniciaCaixa()
                   Ui.Messages.Clear()
                   ' F9 is tried before any item is read.
                   Balcao().FechaCompraF9ToolStripMenuItem.PerformClick()
                   Assert.Contains("Nenhum Item na Venda", Ui.Messages)
                   Passa("5040001")
                   ' Finalizar waits for the paid amount to be typed and left.
                   Assert.False(Balcao().Button4.Enabled)
                   Balcao().txtvalorPago.Text = "10,00"
                   LostFocus(Balcao().txtvalorPago)
                   Assert.True(Balcao().Button4.Enabled)
                   Ui.Click(Balcao().Button4)
                   ' 10,00 is below the 12,50 total, so the sale is refused: no payment row is
                   ' written and the item stays in the grid.
                   Assert.Contains("Valor Pago menor que o Total da Venda", Ui.Messages)
                   Assert.Equal(0, Linhas("WelroRentbPagamentoAuxilixarCaixa", 504).Rows.Count)
                   Assert.Equal(1, Balcao().GV.Rows.Count)

                   ' F9 with the paid box empty takes the exact total.
                   Balcao().txtvalorPago.Text = ""
                   Balcao().FechaCompraF9ToolStripMenuItem.PerformClick()
                   ' The stored payment is the exact 12,50, and the grid is cleared.
                   Assert.Equal(12.5D, CDec(Linhas("WelroRentbPagamentoAuxilixarCaixa", 504).Rows(0)("ValorPago")))
                   Assert.Equal(0, Balcao().GV.Rows.Count)
               End Sub)
    End Sub

    <Fact>
    Public Sub ProductFoundByNameIsAddedWithItsOwnBarcodeAndPrice()
        Ui.Run(Sub()
                   ShowMainWindow("510")
                   RegisterProduct("510", "Caderno 510", "5100001", "12,50", 10)
                   RegisterProduct("510", "Caneta 510", "5100002", "3,00", 20)
                   AbreCaixa(510)
                   IniciaCaixa()
                   Passa("5100001")
                   ' The name-help screen is opened beside the counter, and F3 adds the product
                   ' named there.
                   Dim h = Forms.FrmHelpCaixaNomedosProdutos
                   h.Show()
                   h.NomeProdutoTextBox.Text = "Caneta 510"
                   h.AdicionaF3ToolStripMenuItem.PerformClick()
                   ' 12,50 + 3,00 = 15,50, and the pen's stock drops 20 → 19, just as a barcode
                   ' sale would.
                   Assert.Equal("15,50", Balcao().txtsubtotal.Text)
                   Assert.Equal(19D, StockOf("510", "5100002"))
               End Sub)
    End Sub
End Class
