Public Class FrmExtradodePagamentosMensalistasn

    Dim cr As New Configuracoes

    Private Sub FrmExtradodePagamentosMensalistasn_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The default period runs from the first day of the current month to today.
        data1.Value = New Date(Now.Year, Now.Month, 1)
        data2.Value = Now.Date
        ' Payments are kept under the name of the balance row, so the names come from the balances.
        CboCliente.DataSource = cr.BuscaSaldoMensalista(MDIprincipal.lblIdAdmin.Text).WelroRenTbSaldoMensalista
        CboCliente.DisplayMember = "NomeCliente"
        CboCliente.ValueMember = "NomeCliente"
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            CarregaGv()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The customer's payments in the period, both days included, with their sum.
    ''' Columns: 0 IdNumero, 1 data, 2 cliente, 3 valor, 4 IdAdmin.
    ''' </summary>
    Public Sub CarregaGv()
        With gv
            .DataSource = cr.BuscaWelroRentbHistoricoPagamento(data1.Value.Date, data2.Value.Date, CboCliente.Text, MDIprincipal.lblIdAdmin.Text).WelroRenTbHistoricoPagamento
            .Columns(0).Visible = False
            .Columns(1).HeaderText = "Data"
            .Columns(2).HeaderText = "Cliente"
            .Columns(2).Width = 300
            .Columns(3).HeaderText = "Valor"
            .Columns(4).Visible = False
        End With
        Dim total As Decimal
        For Each linha As DataGridViewRow In gv.Rows
            total += linha.Cells(3).Value
        Next
        txttotal.Text = FormatNumber(total, 2)
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Dispose()
        Me.Close()
    End Sub
End Class
