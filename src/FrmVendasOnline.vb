Public Class FrmVendasOnline

    Private Sub FrmVendasOnline_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            CarregaPedidos()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The adapter reads the app orders of every account, so the binding keeps this account's
    ''' only, each order's items together (one IdSessao per order).
    ''' </summary>
    Public Sub CarregaPedidos()
        Me.WelroRenTbVendasAPPTableAdapter.Fill(Me.DsVendasAPP.WelroRenTbVendasAPP)
        WelroRenTbVendasAPPBindingSource.Filter = "IdAdmin = " & Val(MDIprincipal.lblIdAdmin.Text)
        WelroRenTbVendasAPPBindingSource.Sort = "IdSessao, IdNumero"
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            CarregaPedidos()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        If WelroRenTbVendasAPPBindingSource.Current Is Nothing Then
            MsgBox("Escolha um pedido", MsgBoxStyle.Exclamation, "Vendas APP")
            Exit Sub
        End If
        Try
            EnviaCaixa()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Takes the selected order to the sales screen on today's open register, as a quote is taken
    ''' there: each item of the order goes through FrmBalcao's own product lookup, then the order's
    ''' payment type and customer are filled in.
    ''' </summary>
    Public Sub EnviaCaixa()
        Dim cr As New Configuracoes
        Dim pedido As DataRowView = WelroRenTbVendasAPPBindingSource.Current
        Dim aberto As Boolean = cr.BuscaCaixaAbertoNOVO(Format(Now, "ddMMyyyy"), MDIprincipal.lblReferenciaCaixa.Text, MDIprincipal.lblIdAdmin.Text)
        If Not aberto Then
            MsgBox("Nenhum caixa aberto hoje, inicie o caixa", MsgBoxStyle.Exclamation, "Caixa")
            Exit Sub
        End If
        FrmBalcao.lblNomeCaixa.Text = cr.gNomeCaixa
        FrmBalcao.lbldataCaixa.Text = Format(Now, "dd/MM/yyyy")
        FrmBalcao.lblIdCaixa.Text = cr.gidNumeroCaixa
        FrmBalcao.MdiParent = MDIprincipal
        FrmBalcao.Show()
        For Each item As DataRowView In WelroRenTbVendasAPPBindingSource.List
            If item("IdSessao").ToString = pedido("IdSessao").ToString Then
                FrmBalcao.txtcodigoBarras.Text = item("CodigoBarras").ToString
                FrmBalcao.txtquantidade.Text = item("Quantidade").ToString
                FrmBalcao.BuscaProduto()
            End If
        Next
        FrmBalcao.cboPagamento.Text = pedido("tipoPagamento").ToString
        FrmBalcao.lblcliente.Text = pedido("cliente").ToString
        FrmBalcao.txtvalorPago.Focus()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Dispose()
        Me.Close()
    End Sub
End Class
