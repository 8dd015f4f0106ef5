''' <summary>
''' Lets an operator remove single sale items from an open cash session, or cancel the whole
''' session. Clicking a grid row enables Button4, and confirming runs deletaItemEVoltaEstoque. That
''' method lowers the subtotal, total and item count held in text boxes, adds the row's quantity
''' back to stock, deletes the movement and saves the new totals. It then reloads this grid and the
''' grids on FrmAlteraPagamentosRealizadosCaizxa. Button1 instead closes the session as cancelled
''' with zeroed totals, and all database work goes through the single Configuracoes instance cr.
''' </summary>
Public Class FrmCancelaVenda
    Dim cr As New Configuracoes

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim r As Integer
        Dim msg As String
        msg = "Deseja Deletar Item de Venda?"
        r = MsgBox(msg, MsgBoxStyle.YesNo, "Cancelamento")
        If r = MsgBoxResult.Yes Then
            Call deletaItemEVoltaEstoque()
        End If
    End Sub
    Sub deletaItemEVoltaEstoque()
        Dim inventario, idsacola As Integer
        Dim saldo_anterior As String
        Dim Total2, subtotal, NSubTOTAL As Decimal
        Dim retorno, retorno2 As Boolean

        ' With no selected row nothing is changed, not even the text boxes.
        If gv.CurrentRow Is Nothing Then Exit Sub
        Dim codVenda As String = gv.CurrentRow.Cells(0).Value.ToString()
        inventario = gv.CurrentRow.Cells(4).Value.ToString()
        saldo_anterior = gv.CurrentRow.Cells(1).Value.ToString()
        Total2 = gv.CurrentRow.Cells(3).Value.ToString()
        subtotal = txtSubTotal.Text
        ' Example: subtotal 100 and a row total of 30 give 70, and a discount of 5 then gives a
        ' total of 65.
        NSubTOTAL = subtotal - Total2
        txtSubTotal.Text = NSubTOTAL

        Dim Desconto As Decimal = TxtDesconto.Text
        Dim Total As Decimal = txtSubTotal.Text
        Total = NSubTOTAL - Desconto
        txtTotal.Text = Total

        Dim I As Integer = txtitens.Text
        I = I - 1
        txtitens.Text = I

        ' Once the last item is gone Button2 is disabled, and CarregaGV enables Button1 when the
        ' grid is empty, so cancelling is the remaining exit.
        If txtitens.Text = "0" Then
            Button2.Enabled = False
        Else
            Button2.Enabled = True
        End If

        Dim idusu As String = MDIprincipal.lblIdAdmin.Text
        ' The product lookup runs before gquantidadeEstoque is read just below.
        retorno = cr.BuscaProdutoCadastradorProdutoCaixa(saldo_anterior, idusu)

        Dim total_estoque, varTotal As Integer
        total_estoque = cr.gquantidadeEstoque
        ' Example: the row's column 4 holds 2 and the stock holds 8, so 10 is written back.
        varTotal = inventario + total_estoque
        retorno = cr.VoltaEstoqueVendaCancelada(saldo_anterior, varTotal, idusu)

        If retorno Then ' volta o estoque
            retorno2 = cr.DeletaComAutorizacaoMovimentoCaixaDiario(codVenda, idusu)
            ' New totals are stored only if the movement was deleted, but the grid is reloaded
            ' whenever stock was restored.
            If retorno2 Then cr.AtualizaCancelamentoVenda(txtidSessao.Text, NSubTOTAL, Total, txtitens.Text, idusu)
            Call CarregaGV()
            If retorno2 Then MsgBox("Operação Realizada com Sucesso", MsgBoxStyle.Exclamation, "Cancelamento")
        Else ' não fez o processo
            MsgBox("Processo nao Realizado", MsgBoxStyle.Exclamation, "Cancelamento")
        End If
        ' The payments form's grids are refreshed whether or not the cancellation succeeded.
        FrmAlteraPagamentosRealizadosCaizxa.CarregaGV2()
        FrmAlteraPagamentosRealizadosCaizxa.CarregaGV()
    End Sub

    Sub CarregaGV()
        Dim idAdmin As String = MDIprincipal.lblIdAdmin.Text
        gv.DataSource = cr.BuscasProdutoCaixaCancelar(txtidSessao.Text, idAdmin).WelroRenTbMovimentacaoCaixaAberto
        gv.Columns(0).Width = 50
        lbltotalgv.Text = gv.Rows.Count.ToString
        ' The label text is converted for the numeric compare; Button1 is only ever enabled here,
        ' never disabled.
        If lbltotalgv.Text <= 0 Then
            Button1.Enabled = True
        End If
    End Sub

    Private Sub gv_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles gv.CellClick
        Button4.Enabled = True
    End Sub

    Private Sub gv_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles gv.CellContentClick

    End Sub

    Private Sub gv_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles gv.CellEnter
        Dim totnfvendas As Integer = gv.CurrentRow.Cells(0).Value.ToString()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Close()
        Me.Dispose()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Call CancelaVENDA()
        Close()
        Me.Dispose()
    End Sub
    ''' <summary>
    ''' Closes the session with status "Cancelado" and every total sent as the comma-decimal string
    ''' "0,00".
    ''' </summary>
    Sub CancelaVENDA()
        Dim Controle As String = txtcaixa.Text
        ' The label text is converted to Integer, so a non-numeric value throws here.
        Dim ref_cod As Integer = MDIprincipal.lblReferenciaCaixa.Text
        Dim sessao As String = txtidSessao.Text
        Dim dataOpera As String = txtdataOpe.Text
        ' dataOpera was captured above, so the value sent is the text as it was before this
        ' reformat.
        txtdataOpe.Text = FormatDateTime(txtdataOpe.Text, DateFormat.ShortDate)
        Dim idusuario As String = MDIprincipal.lblIdAdmin.Text
        Dim tot_R, tot_dhe, desconto, total, status As String
        Dim total_itens, id As String
        tot_R = "0,00"
        tot_dhe = "0,00"
        desconto = "0,00"
        total = "0,00"
        status = "Cancelado"
        total_itens = "0,00"
        id = "0"
        cr.CANCELAMENTOFechaSessaoOperacaoCaixa(Controle, sessao, tot_R, tot_dhe, desconto, total, status, total_itens, id, ref_cod, dataOpera, idusuario)
        Call FrmAlteraPagamentosRealizadosCaizxa.CarregaGV()
    End Sub

    Private Sub FrmCancelaVenda_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub txtitens_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtitens.TextChanged

    End Sub

End Class
