''' <summary>
''' Lets an operator review the current day's cash sessions and change a payment's amounts, type and
''' seller. On load it fills the payment-type and seller combos, then lists today's sessions in gv.
''' Entering or clicking a session row loads that session's payments into gvPag, and CarregaDados
''' then copies the current payment row into the edit fields. Button1 writes the edited values back
''' through CR, and Button4 opens FrmCancelaVenda with the selected sale's products. Every query
''' passes the admin id read from MDIprincipal.lblIdAdmin.
''' </summary>
Public Class FrmAlteraPagamentosRealizadosCaizxa

    ''' <summary>
    ''' Data-access object shared by the load, grid and update methods; CarregaVendasdaSessao
    ''' declares its own local instance instead.
    ''' </summary>
    Dim CR As New Configuracoes

    Private Sub FrmAlteraPagamentosRealizadosCaizxa_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CarregaPagamento()


        ' Setting SelectedIndex to 0 on the bound list selects the first payment type, which
        ' replaces the placeholder text. With an empty list, index 0 is out of range and throws.
        ComboBox1.Text = ("--- Selecione --- ")
        ComboBox1.SelectedIndex = 0
        CarregaGV()
    End Sub

    Sub CarregaPagamento()
        Dim idadmin = MDIprincipal.lblIdAdmin.Text

        ComboBox1.DataSource = CR.BuscasPagamentosCadastrados(idadmin).WelroRenTbPagamento
        ' Value and display members are both "Nome". This means SelectedValue is the name text
        ' itself, which is what alteraPagamento sends as the seller.
        ComboBox1.ValueMember = "Nome"
        ComboBox1.DisplayMember = "Nome"

        cboVendedor.DataSource = CR.BuscaFuncionario(idadmin).WelroRenTbFuncionario
        cboVendedor.ValueMember = "Nome"
        cboVendedor.DisplayMember = "Nome"
    End Sub
    Public Sub CarregaGV()
        ' Today's date as a short-date string in the current culture, so only today's sessions are
        ' listed.
        Dim dataAtual = FormatDateTime(Now, DateFormat.ShortDate)
        Dim idAdmin = MDIprincipal.lblIdAdmin.Text
        With gv

            .DataSource = CR.BuscasPagamentosDiarios(dataAtual, idAdmin).WelroRenTbSessaoMoviementoCaixa


            ' Column positions follow the returned table: 0 is the session id and 2 the seller
            ' name. CarregaDados also reads 1 as the date.
            .Columns(0).Width = 50
            .Columns(0).HeaderText = "ID"
            .Columns(2).Width = 200
            .Columns(2).HeaderText = "Vendedor"
        End With
    End Sub

    Public Sub CarregaGV2()
        ' With no current row, CurrentRow is Nothing and this line throws.
        Dim idSessao = (gv.CurrentRow.Cells(0).Value.ToString)
        Dim idAdmin = MDIprincipal.lblIdAdmin.Text
        With gvPag

            .DataSource = CR.BuscasPagamentosCaixaNovo(idSessao, idAdmin).WelroRenTbPagamentoAuxilixarCaixa


            .Columns(0).Width = 50
            .Columns(0).HeaderText = "ID"
        End With
        ' Runs right after binding, so the edit fields show gvPag's current row, or get cleared by
        ' CarregaDados's catch when there is none.
        CarregaDados()

    End Sub
    Private Sub Button3_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' A click also enters the cell, so gv_CellEnter fires as well, and both handlers reload gvPag.
    ''' </summary>
    Private Sub gv_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles gv.CellClick

        CarregaGV2()


    End Sub

    Private Sub gv_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles gv.CellContentClick

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        alteraPagamento()
    End Sub
    Public Sub alteraPagamento()
        Dim id2, TipoDePGt As String
        Dim Confirmacao As Boolean
        Dim SubTotal, Desconto, TodoValorPago, Total As Decimal
        Dim Vendedor, TodoTroco As String

        TipoDePGt = ComboBox1.Text
        ' Assigning text to Decimal relies on implicit conversion. Empty text, such as fields
        ' cleared by CarregaDados, or non-numeric text throws here.
        SubTotal = txtSubTotal.Text
        Desconto = TxtDesconto.Text
        TodoTroco = txtTroco.Text
        TodoValorPago = txtValorPago.Text
        Total = txtTotal.Text
        Vendedor = cboVendedor.SelectedValue
        Dim idSessao = (gv.CurrentRow.Cells(0).Value.ToString)
        ' gvPag column 0 is the payment id to update; gv column 0 is the session whose seller is
        ' changed.
        id2 = (gvPag.CurrentRow.Cells(0).Value.ToString)
    
        ' Both updates run only after a Yes, and Confirmacao is true only when both updates
        ' succeed, so the success message depends on both calls.
        If MsgBox("Tem Certeza que deseja Trocar o Tipo de Pagamento?", MsgBoxStyle.YesNo, "Troca de Pagamento") = MsgBoxResult.Yes Then
            Dim idAdmin = MDIprincipal.lblIdAdmin.Text
            Confirmacao = CR.AtualizaPagamentoDiario(id2, SubTotal, Desconto, TodoValorPago, TodoTroco, TipoDePGt, Total, idAdmin)

            ' And, unlike AndAlso, still calls AtualizaVendedorPagamento when the payment update
            ' returned False. The message shows only if both return True. If the user answers No,
            ' Confirmacao stays at its default False.
            Confirmacao = CR.AtualizaVendedorPagamento(idSessao, Vendedor, idAdmin) And Confirmacao
        End If

        If Confirmacao = True Then
            MsgBox("Troca de Tipo de Pagamento Realizado com Sucesso !", MsgBoxStyle.Exclamation, "Tipo de Pagamento")
        End If
        ' The form is disposed and closed whether or not the change was confirmed or succeeded.
        Me.Dispose()
        Me.Close()

    End Sub
    ''' <summary>
    ''' Mirrors alteraPagamento but only updates the payment row, leaves the seller untouched and
    ''' shows no result message. Troco is passed through CStr, so a change of 2.5 is sent as the
    ''' culture's text form of that number.
    ''' </summary>
    Sub CancelaVenda()
        Dim id2, TipoDePGt As String
        Dim Confirmacao As Boolean
        Dim SubTotal, Desconto, Troco, TodoValorPago, Total As Decimal
        Dim Vendedor As String

        id2 = (gvPag.CurrentRow.Cells(0).Value.ToString)
        SubTotal = txtSubTotal.Text
        Desconto = TxtDesconto.Text
        Troco = txtTroco.Text
        TodoValorPago = txtValorPago.Text
        Total = txtTotal.Text
        Vendedor = cboVendedor.Text
        TipoDePGt = ComboBox1.Text
        If MsgBox("Tem Certeza que deseja Trocar o Tipo de Pagamento?", MsgBoxStyle.YesNo, "Troca de Pagamento") = MsgBoxResult.Yes Then
            Dim idAdmin = MDIprincipal.lblIdAdmin.Text
            Confirmacao = CR.AtualizaPagamentoDiario(id2, SubTotal, Desconto, TodoValorPago, CStr(Troco), TipoDePGt, Total, idAdmin)
        End If
    End Sub
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Dispose()
        Me.Close()
    End Sub

    Private Sub gv_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles gv.CellEnter


        CarregaGV2()


    End Sub
    ''' <summary>
    ''' Column map is gvPag 1 caixa, 3 subtotal, 4 discount, 5 paid, 6 change, 7 type, 8 total, and
    ''' gv 1 date, 2 seller. Any exception, such as no current row or a non-numeric cell, clears
    ''' the amount fields and disables the alter and cancel buttons.
    ''' </summary>
    Sub CarregaDados()
        Try

            Dim Vendedor, Tipo, ValorTrocoCaixa, data, value As String

            Dim ValorPagoCaixa As Decimal
            Dim subTotalCaixa, descontoCaixa, Total As Decimal


            ' Each Decimal is filled from a cell string by implicit conversion. A non-numeric or
            ' empty cell jumps to the catch.
            Vendedor = gv.CurrentRow.Cells(2).Value.ToString
            subTotalCaixa = gvPag.CurrentRow.Cells(3).Value.ToString
            descontoCaixa = gvPag.CurrentRow.Cells(4).Value.ToString
            ValorTrocoCaixa = gvPag.CurrentRow.Cells(6).Value.ToString
            ValorPagoCaixa = gvPag.CurrentRow.Cells(5).Value.ToString
            Total = gvPag.CurrentRow.Cells(8).Value.ToString
            data = gv.CurrentRow.Cells(1).Value.ToString
            value = gvPag.CurrentRow.Cells(1).Value.ToString
            ' The date cell's text is converted back to a date and reformatted as a short date,
            ' dropping any time part.
            data = FormatDateTime(data, DateFormat.ShortDate)
            Tipo = gvPag.CurrentRow.Cells(7).Value.ToString

            txtSubTotal.Text = subTotalCaixa
            TxtDesconto.Text = descontoCaixa
            txtTroco.Text = ValorTrocoCaixa
            txtValorPago.Text = ValorPagoCaixa
            txtTotal.Text = Total
            ComboBox1.Text = Tipo
            txtdataOpe.Text = data
            txtcaixa.Text = value
            cboVendedor.Text = Vendedor

            ' A payment whose type is "Cancelado" disables Panel2. Any other type re-enables it,
            ' so moving between rows restores editing.
            If Tipo = "Cancelado" Then
                Panel2.Enabled = False
            Else
                Panel2.Enabled = True
            End If
        Catch ex As Exception
            txtSubTotal.Text = ""
            TxtDesconto.Text = ""
            txtTroco.Text = ""
            txtValorPago.Text = ""
            txtTotal.Text = ""
            Button1.Enabled = False
            Button4.Enabled = False
        End Try

    End Sub
    Private Sub txtSubTotal_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSubTotal.LostFocus

        Try
            ' Rounds to two decimals in the current culture's number format; for example, 12.5
            ' becomes 12.50 with a period separator. Text that isn't a number throws, the
            ' exception is swallowed, and the typed text stays as entered.
            txtSubTotal.Text = FormatNumber(txtSubTotal.Text, 2)
        Catch ex As Exception


        End Try

    End Sub

    Private Sub txtSubTotal_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSubTotal.TextChanged


    End Sub

    Private Sub TxtDesconto_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtDesconto.LostFocus


        Try
            ' Same two-decimal formatting as the subtotal; invalid text is left unchanged.
            TxtDesconto.Text = FormatNumber(TxtDesconto.Text, 2)
        Catch ex As Exception


        End Try

    End Sub

    Private Sub TxtDesconto_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtDesconto.TextChanged


    End Sub

    Private Sub txtTroco_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTroco.LostFocus


        Try
            ' Same two-decimal formatting; invalid text is left unchanged.
            txtTroco.Text = FormatNumber(txtTroco.Text, 2)
        Catch ex As Exception


        End Try

    End Sub

    Private Sub txtTroco_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTroco.TextChanged


    End Sub

    Private Sub txtValorPago_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtValorPago.LostFocus


        Try
            ' Same two-decimal formatting; invalid text is left unchanged.
            txtValorPago.Text = FormatNumber(txtValorPago.Text, 2)
        Catch ex As Exception


        End Try

    End Sub

    Private Sub txtValorPago_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtValorPago.TextChanged


    End Sub

    Private Sub txtTotal_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTotal.LostFocus


        Try
            ' Same two-decimal formatting; invalid text is left unchanged.
            txtTotal.Text = FormatNumber(txtTotal.Text, 2)
        Catch ex As Exception


        End Try

    End Sub

    Private Sub txtTotal_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTotal.TextChanged


    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click

        CarregaVendasdaSessao()

    End Sub

    Public Sub CarregaVendasdaSessao()
        Dim id As Integer
        Dim CR As New Configuracoes

        Dim idadmin = MDIprincipal.lblIdAdmin.Text

        ' gvPag column 2 is the sale id used to query its products. Assigning to Integer throws
        ' when the cell isn't numeric.
        id = gvPag.CurrentRow.Cells(2).Value.ToString


        ' Works on FrmCancelaVenda's default instance, so the values set here appear in the form
        ' that Show opens.
        FrmCancelaVenda.txtidSessao.Text = id
        FrmCancelaVenda.gv.DataSource = CR.BuscasProdutoCaixaCancelar(id, idadmin).WelroRenTbMovimentacaoCaixaAberto
        FrmCancelaVenda.gv.Columns(0).Width = 50


        FrmCancelaVenda.txtSubTotal.Text = txtSubTotal.Text
        FrmCancelaVenda.TxtDesconto.Text = TxtDesconto.Text
        FrmCancelaVenda.txtTotal.Text = txtTotal.Text

        ' gvPag column 9 holds the item count shown on the cancel form.
        FrmCancelaVenda.txtitens.Text = gvPag.CurrentRow.Cells(9).Value.ToString
        FrmCancelaVenda.lbltotalgv.Text = FrmCancelaVenda.gv.Rows.Count.ToString

        FrmCancelaVenda.txtdataOpe.Text = txtdataOpe.Text
        FrmCancelaVenda.txtcaixa.Text = txtcaixa.Text

        ' lbltotalgv holds the product row count. Its Button1 is enabled only when zero rows came
        ' back, and it is never disabled here, so otherwise its earlier state stands.
        If CDbl(FrmCancelaVenda.lbltotalgv.Text) <= 0 Then
            FrmCancelaVenda.Button1.Enabled = True
        End If

        DeletaHistoricoVendaCliente()
        FrmCancelaVenda.Show()

    End Sub

    Public Sub DeletaHistoricoVendaCliente()
        Dim idSessao As String

        ' Reads column 2 of the current gv row into a local; nothing else uses it.
        idSessao = gv.CurrentRow.Cells(2).Value.ToString


    End Sub
    Private Sub gvPag_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles gvPag.CellClick
        ' Re-enables the alter and cancel buttons that CarregaDados's catch disables once a
        ' payment row is chosen.
        Button1.Enabled = True
        Button4.Enabled = True
    End Sub

    Private Sub gvPag_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles gvPag.CellContentClick

    End Sub

    Private Sub gvPag_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles gvPag.CellEnter
        ' Entering a gvPag cell re-enables both buttons as well, so keyboard navigation works the
        ' same as clicking.
        Button1.Enabled = True
        Button4.Enabled = True

    End Sub

    Private Sub cboVendedor_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboVendedor.SelectedIndexChanged

    End Sub

    Private Sub Panel1_Paint(sender As Object, e As PaintEventArgs) Handles Panel1.Paint

    End Sub
End Class
