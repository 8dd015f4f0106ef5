''' <summary>
''' Splits a counter sale's payment across several payment methods. On load it copies the counter
''' form's total into TextBox2, which keeps the original total, and into txttotal, which holds what
''' is still owed, and fills cbopag with the admin's payment methods. Each Button6 press checks the
''' amount in TextBox1 against what is owed and subtracts it from both totals. It then posts a
''' receivable, net of the method's fee and due after its grace days, and records the cash
''' operation. At zero it closes the sale and both forms; otherwise it reloads the cash session.
''' </summary>
Public Class FrmPagamentoAuxiliar
    Dim cr As New Configuracoes
    ''' <summary>
    ''' Read from the main form's label when the form is built and used as the sale reference for
    ''' partial payments; non-numeric text fails the conversion to Integer.
    ''' </summary>
    Dim IdResp As Integer = MDIprincipal.lblReferenciaCaixa.Text

    Private Sub FrmPagamentoAuxiliar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CarregaPagamento()
    End Sub

    Sub CarregaPagamento()
        TextBox2.Text = FrmBalcao.txttotal.Text
        txttotal.Text = FrmBalcao.txttotal.Text
        Dim admin As String = MDIprincipal.lblIdAdmin.Text
        cbopag.DataSource = cr.BuscaPagamentos(admin).WelroRenTbPagamento
        ' Value and display are both "Nome", so cbopag.Text is the method name that
        ' CalculoPagamento uses to look up grace days and fee.
        cbopag.ValueMember = "Nome"
        cbopag.DisplayMember = "Nome"
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        BuscaCaixa()
    End Sub

    Sub ResultadoPago()
        Dim Falta As Decimal = txttotal.Text
        Dim Pago As Decimal = TextBox1.Text
        If txttotal.Text = "" Then txttotal.Text = FormatNumber(0, 2)
        If TextBox1.Text = "" Then TextBox1.Text = FormatNumber(0, 2)
        ' Re-read after blanks are replaced with zero.
        Falta = txttotal.Text
        Pago = TextBox1.Text
        ' For example 100,00 owed minus 40,00 paid leaves 60,00.
        Falta = Falta - Pago
        TextBox2.Text = FormatNumber(TextBox2.Text, 2)
        txttotal.Text = Falta
        ' Two-decimal formatting lets BuscaCaixa compare the result with "0,00" under a comma
        ' decimal separator.
        txttotal.Text = FormatNumber(txttotal.Text, 2)
        Dim totaldaconta As Decimal
    End Sub
    Sub CalculoPagamento()
        Dim cr As New Configuracoes
        'Pegar as informações nescessarias
        Dim UltimaDataExecucao As String = FrmBalcao.lbldataCaixa.Text
        Dim sessao As String = cbopag.Text 'String Livre Para Digitar
        Dim valor As String = txttotal.Text 'MONETARIO
        Dim tipopagamento As String = cbopag.Text 'variavel String Pagamento
        Dim IdAdmin As String = MDIprincipal.lblIdAdmin.Text
        ' Fills cr.gCarenciaPagamento and cr.gtaxaPagamento for this method name and admin, which
        ' are read on the next two lines.
        cr.CarregaCarenciaPagamento(tipopagamento, IdAdmin)
        Dim Carencia As String = cr.gCarenciaPagamento
        Dim txpagamento As String = cr.gtaxaPagamento
        Dim resp As Boolean
        Dim date1 As Date = FrmBalcao.lbldataCaixa.Text
        Dim calen As Integer = Carencia
        ' Due date is the cash date plus the grace days; with a grace of 30 it falls 30 days after
        ' lbldataCaixa.
        UltimaDataExecucao = DateAdd(DateInterval.Day, calen, date1) 'add dias ao dia atual
        '~~~RELALIZAR CALCULO DA CARENCIA PAGAMENTO~~~~~~~^

        '~~~ Pegar os novos dados, calculo de carencia, Taxa Pagamento~~
        Dim Vlrpgto As Decimal = TextBox1.Text
        Dim Tx As Decimal = txpagamento
        Dim resultado As Decimal
        ' The fee is a percentage of the amount paid: 200,00 at 3,5 gives 7,00, so 193,00 is
        ' posted.
        Dim TaxadoCartao As Decimal = (Vlrpgto * Tx) / 100
        resultado = (Vlrpgto - TaxadoCartao)
        resultado = FormatNumber(resultado, 2)
        '~~~ Pegar os novos dados, calculo de carencia, Taxa Pagamento~~
        Dim Aberto As String = "Aberto"
        ' Description pairs the cash date with the computed due date.
        Dim planocontas As String = "Caixa - " & FrmBalcao.lbldataCaixa.Text & " - dia da Receita " & UltimaDataExecucao
        Dim Sessao1 As String = cbopag.Text
        Dim histparc As String = "Receb. " & cbopag.Text
        Dim Pagamento As String = cbopag.Text

        valor = CStr(resultado)
        IdAdmin = MDIprincipal.lblIdAdmin.Text
        ' Posts the receivable under that due date with the net value as text.
        resp = cr.PlanoRecebimento(UltimaDataExecucao, planocontas, Sessao1, histparc, Pagamento, valor, IdAdmin)
    End Sub

    Sub BuscaCaixa()
        Dim AcaodoComando As String = "NaoAbreNada" 'fixo

        Dim IdMovimentacao As String = FrmBalcao.lblIdCaixa.Text
        Dim NomeMovimentacao As String = FrmBalcao.lblNomeCaixa.Text
        Dim DataCaixa As String = FrmBalcao.lbldataCaixa.Text
        Dim AtendenteCaixa As String = FrmBalcao.lblatendente.Text
        Dim resp As Boolean
        Dim HoraFinal As String = FormatDateTime(Now(), DateFormat.ShortTime)
        Dim Sessao As String = FrmBalcao.lblsessao.Text
        FrmBalcao.lbldataCaixa.Text = DataCaixa
        FrmBalcao.lblNomeCaixa.Text = NomeMovimentacao

        ' The identifier passed to FechaSessaoOperacaoCaixa is the cash name label, not
        ' lblIdCaixa.
        IdMovimentacao = FrmBalcao.lblNomeCaixa.Text
        Dim TipoOperacao As String = Sessao
        Dim Vlrsub As String = FrmBalcao.txtsubtotal.Text
        Dim Vlrdesconto As String = FrmBalcao.txtdesconto.Text
        ' An empty amount counts as zero.
        If TextBox1.Text = "" Then TextBox1.Text = FormatNumber(0, 2)
        Dim ValorTotal As String = TextBox1.Text
        Dim id As String = "*"
        Dim TipoPgto As String = cbopag.Text
        Dim ValorQtd As Decimal = TextBox1.Text
        Dim PRoduto As String = FrmBalcao.TXTCONTADOR.Text
        '~~~ PLANO RECEBIMENTO~~~
        Dim UltimaDataExecucao As String = FrmBalcao.lbldataCaixa.Text 'se condizer ao dia de ontem
        Dim planocontas As String = "Venda MultPagamento"  'Quando abre o caixa do dia anterior
        Dim sessao1 As String = "Venda MultPagamento"
        Dim IdAdmin As String = MDIprincipal.lblIdAdmin.Text
        Dim ValorPago As Decimal = TextBox1.Text
        Dim ValorFalta As Decimal = txttotal.Text

        ' An amount above what is owed is rejected and cleared with nothing recorded; paying
        ' exactly the remainder is allowed.
        If ValorPago > ValorFalta Then MsgBox("Valor não pode ser maior que o total que falta a pagar", MsgBoxStyle.Exclamation, "Validação") : TextBox1.Text = "" : Exit Sub

        ' The counter total is reduced first, then txttotal. CalculoPagamento reads TextBox1, so
        ' it must run before the box is cleared at the end.
        Call AtualizaCaixa()
        Call ResultadoPago()
        ' A text comparison against the formatted remainder.
        If txttotal.Text = "0,00" Then
            ' The full-payment branch reads the sale reference fresh, while the partial branch
            ' uses IdResp captured at construction.
            Dim ReferenciaVenda As Integer = MDIprincipal.lblReferenciaCaixa.Text  'salva em sessao o numero da venda
            MsgBox("Total do MultPagamento de Conta Feita Com Sucesso", MsgBoxStyle.Exclamation, "Validação")
            Call CalculoPagamento()
            resp = cr.FechaSessaoOperacaoCaixa(IdMovimentacao, TipoOperacao, Vlrsub, Vlrdesconto, ValorTotal, id, TipoPgto, ValorQtd, PRoduto, ReferenciaVenda, UltimaDataExecucao, IdAdmin)
            ' Closes the sale with the original total kept in TextBox2 and zero change.
            FrmBalcao.FechaSessaoVenda(sessao1, TextBox2.Text, FormatNumber(0, 2))
            FrmBalcao.Gaveta()
            FrmBalcao.CalculaComissao()
            FrmBalcao.Close()
            FrmBalcao.Dispose()
            Me.Close()
            Me.Dispose()
        Else
            Call CalculoPagamento()
            resp = cr.FechaSessaoOperacaoCaixa(IdMovimentacao, TipoOperacao, Vlrsub, Vlrdesconto, ValorTotal, id, TipoPgto, ValorQtd, PRoduto, IdResp, UltimaDataExecucao, IdAdmin)
            IdMovimentacao = FrmBalcao.lblIdCaixa.Text
            NomeMovimentacao = FrmBalcao.lblNomeCaixa.Text
            DataCaixa = FrmBalcao.lbldataCaixa.Text
            AtendenteCaixa = FrmBalcao.lblatendente.Text
            ' Reloads the session for the cash after the partial payment is recorded.
            resp = cr.BuscaSessaoMovimentoCaixaDiario(IdMovimentacao, Sessao, IdAdmin)
            Sessao = FrmBalcao.lblsessao.Text
            FrmBalcao.lbldataCaixa.Text = DataCaixa
            FrmBalcao.lblNomeCaixa.Text = NomeMovimentacao
        End If

        ' Ready for the next partial payment.
        TextBox1.Text = ""
    End Sub

    Private Sub TextBox1_LostFocus(sender As Object, e As EventArgs) Handles TextBox1.LostFocus
        Try
            ' Text that isn't numeric stays as typed, because the exception is swallowed.
            TextBox1.Text = FormatNumber(TextBox1.Text, 2)
        Catch ex As Exception
        End Try
    End Sub

    Sub AtualizaCaixa()
        If TextBox1.Text = "" Then TextBox1.Text = FormatNumber(0, 2)

        Dim valor As Decimal
        Dim saldo As Decimal = FrmBalcao.txttotal.Text
        valor = TextBox1.Text
        ' For example 150,00 on the counter form minus 50,00 leaves 100,00, written back
        ' unformatted.
        saldo = saldo - valor
        FrmBalcao.txttotal.Text = saldo
    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged

    End Sub

    Private Sub TextBox2_LostFocus(sender As Object, e As EventArgs) Handles TextBox2.LostFocus
        TextBox2.Text = FormatNumber(TextBox2.Text, 2)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub txttotal_TextChanged(sender As Object, e As EventArgs) Handles txttotal.TextChanged
        ' With nothing owed, payment is disabled and Button1, which closes the form, is shown;
        ' otherwise the border is removed.
        If txttotal.Text = "" Then
            Button6.Enabled = False
            Button1.Visible = True
        Else
            Button6.Enabled = True
            Button1.Visible = False
            FormBorderStyle = Windows.Forms.FormBorderStyle.None
        End If
    End Sub

    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles Button1.Click
        Close()
        Me.Dispose()
    End Sub
End Class
