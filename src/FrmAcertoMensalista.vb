''' <summary>
''' Lists the monthly customers' balances for the logged-in admin and records payments against the
''' selected one. Load and the search button fill the grid through CarregaGv. Selecting a row copies
''' its balance to txtSaldo. Pagar reads the amount, writes the new balance and then the history
''' entry, and reloads the grid. Every Configuracoes call is scoped by the admin id in
''' MDIprincipal.lblIdAdmin.
''' </summary>
Public Class FrmAcertoMensalista

    ''' <summary>
    ''' One instance serves both the grid loading and the payment writes.
    ''' </summary>
    Dim cr As New Configuracoes

    Private Sub FrmAcertoMensalista_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CarregaGv()
    End Sub

    ''' <summary>
    ''' The balances of every mensalista, or of those whose name starts with the text typed.
    ''' Columns: 0 IdNumero, 1 NomeCliente, 2 Saldo, 3 IdAdmin.
    ''' </summary>
    Public Sub CarregaGv()
        Dim IdAdmin As String = MDIprincipal.lblIdAdmin.Text
        With gv
            If txtCliente.Text = "" Then
                .DataSource = cr.BuscaSaldoMensalista(IdAdmin).WelroRenTbSaldoMensalista
            Else
                .DataSource = cr.BuscaSaldoMensalistaNome(txtCliente.Text, IdAdmin).WelroRenTbSaldoMensalista
            End If
            .Columns(0).Visible = False
            .Columns(1).HeaderText = "Cliente"
            .Columns(1).Width = 300
            .Columns(3).Visible = False
        End With
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        CarregaGv()
    End Sub

    Private Sub gv_SelectionChanged(sender As Object, e As EventArgs) Handles gv.SelectionChanged
        ' CurrentRow is Nothing when the grid has no rows, so the cell is read only when a row
        ' exists.
        If gv.CurrentRow IsNot Nothing Then
            txtSaldo.Text = gv.CurrentRow.Cells(2).Value.ToString
        End If
    End Sub

    Private Sub txtValor_LostFocus(sender As Object, e As EventArgs) Handles txtValor.LostFocus
        Try
            ' Text that is not a number makes FormatNumber throw, and the box falls back to zero.
            txtValor.Text = FormatNumber(txtValor.Text, 2)
        Catch ex As Exception
            txtValor.Text = "0,00"
        End Try
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If Pagar() Then
            MsgBox("Pagamento Realizado", MsgBoxStyle.Exclamation, "Mensalista")
        End If
    End Sub

    ''' <summary>
    ''' The selected customer's balance is lowered by the amount paid, e.g. 50,00 - 20,00 = 30,00,
    ''' and the payment is added to the payment history with today's date.
    ''' </summary>
    Public Function Pagar() As Boolean
        Dim Valor As Decimal
        ' A failed conversion leaves Valor at 0, which the check below rejects, so an empty or
        ' non-numeric amount blocks the payment.
        Try
            Valor = txtValor.Text
        Catch ex As Exception
        End Try
        If gv.CurrentRow Is Nothing Or Valor <= 0 Then
            MsgBox("Escolha o cliente e informe o valor pago", MsgBoxStyle.Exclamation, "Validação")
            Return False
        End If
        Dim IdAdmin As String = MDIprincipal.lblIdAdmin.Text
        Dim IdNumero As String = gv.CurrentRow.Cells(0).Value.ToString
        Dim Cliente As String = gv.CurrentRow.Cells(1).Value.ToString
        Dim Saldo As Decimal = gv.CurrentRow.Cells(2).Value
        ' The history is written only after the balance update succeeds. A payment larger than the
        ' balance is stored as a negative, e.g. 20,00 - 50,00 = -30,00.
        Dim gravou As Boolean = cr.SaldoExluirPagamentoMensalista(IdNumero, FormatNumber(Saldo - Valor, 2), IdAdmin)
        If gravou Then
            gravou = cr.HistoricoPagamentoMensalista(Now.Date, Cliente, Valor, IdAdmin)
        End If
        ' The grid is cleared and reloaded whether or not the writes succeeded.
        txtValor.Text = ""
        CarregaGv()
        Return gravou
    End Function

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Dispose()
        Me.Close()
    End Sub
End Class
