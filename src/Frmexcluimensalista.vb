Public Class Frmexcluimensalista

    Dim cr As New Configuracoes

    Private Sub Frmexcluimensalista_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim IdAdmin As String = MDIprincipal.lblIdAdmin.Text
        ' The names come from the balance rows, the name every entry and payment is kept under.
        CboCliente.DataSource = cr.BuscaSaldoMensalista(IdAdmin).WelroRenTbSaldoMensalista
        CboCliente.DisplayMember = "NomeCliente"
        CboCliente.ValueMember = "NomeCliente"
        gvLancamentos.DataSource = cr.BuscaMensalistaExcluir(IdAdmin).WelroRenTbMensalista
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        CarregaGv()
    End Sub

    ''' <summary>
    ''' The chosen customer's entries (columns 0 IdNumero, 1 Cliente, … 10 Total) and all of his
    ''' payments (0 IdNumero, 1 data, 2 cliente, 3 valor).
    ''' </summary>
    Public Sub CarregaGv()
        Dim IdAdmin As String = MDIprincipal.lblIdAdmin.Text
        gvLancamentos.DataSource = cr.BuscaMensalistaExcluirNome(CboCliente.Text, IdAdmin).WelroRenTbMensalista
        gvPagamentos.DataSource = cr.BuscaWelroRentbHistoricoPagamento(New Date(1900, 1, 1), Now.Date, CboCliente.Text, IdAdmin).WelroRenTbHistoricoPagamento
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        If gvLancamentos.CurrentRow IsNot Nothing AndAlso MsgBox("Deseja excluir o lançamento?", MsgBoxStyle.YesNo, "Exclusão") = vbYes Then
            ExcluiLancamento()
        End If
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        If gvPagamentos.CurrentRow IsNot Nothing AndAlso MsgBox("Deseja excluir o pagamento?", MsgBoxStyle.YesNo, "Exclusão") = vbYes Then
            ExcluiPagamento()
        End If
    End Sub

    ''' <summary>
    ''' Deletes the selected entry and takes its total off the customer's balance.
    ''' </summary>
    Public Sub ExcluiLancamento()
        Dim IdAdmin As String = MDIprincipal.lblIdAdmin.Text
        Dim linha As DataGridViewRow = gvLancamentos.CurrentRow
        If cr.DeletaExcluiroMensalista(linha.Cells(0).Value.ToString, IdAdmin) Then
            CorrigeSaldo(linha.Cells(1).Value.ToString, -CDec(linha.Cells(10).Value))
        End If
        CarregaGv()
    End Sub

    ''' <summary>
    ''' Deletes the selected payment and puts its amount back on the customer's balance.
    ''' </summary>
    Public Sub ExcluiPagamento()
        Dim IdAdmin As String = MDIprincipal.lblIdAdmin.Text
        Dim linha As DataGridViewRow = gvPagamentos.CurrentRow
        If cr.DeletaHistoricoMensalista(linha.Cells(0).Value.ToString, IdAdmin) Then
            CorrigeSaldo(linha.Cells(2).Value.ToString, CDec(linha.Cells(3).Value))
        End If
        CarregaGv()
    End Sub

    ''' <summary>
    ''' The balance row is found by the exact name and rewritten, e.g. 50,00 - 7,50 = 42,50.
    ''' </summary>
    Sub CorrigeSaldo(ByVal Cliente As String, ByVal Diferenca As Decimal)
        Dim IdAdmin As String = MDIprincipal.lblIdAdmin.Text
        If cr.BuscaSaldoMensalistaExcluirWWWWWWW(Cliente, IdAdmin) Then
            cr.AtualizaMensalistaExcluir(cr.GidnumeroMensalista, FormatNumber(CDec(cr.GsaldoMensalista) + Diferenca, 2), IdAdmin)
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Dispose()
        Me.Close()
    End Sub
End Class
