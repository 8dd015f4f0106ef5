Public Class FrmConsultaOrcamento

    Private Sub FrmConsultaOrcamento_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CarregaGV()
    End Sub

    ''' <summary>
    ''' The quotes of the day chosen, newest first; a number typed in txtNumero shows that quote
    ''' alone. The day goes as short-date text, as the quote screen writes it (txtdata).
    ''' </summary>
    Sub CarregaGV()
        Dim cr As New Configuracoes
        Dim IdAdmin As String = MDIprincipal.lblIdAdmin.Text
        Try
            If txtNumero.Text = "" Then
                gv.DataSource = cr.BuscaConsultaOrcamento(FormatDateTime(dtData.Value, DateFormat.ShortDate), IdAdmin).WelroRenTbSessaoOrcamento
            Else
                gv.DataSource = cr.BuscaConsultaOrcamentoporID(txtNumero.Text, IdAdmin).WelroRenTbSessaoOrcamento
            End If
            gv.Columns("IdNumero").HeaderText = "Nº"
            gv.Columns("Cliente").Width = 250
        Catch ex As Exception
        End Try
    End Sub

    Private Sub dtData_ValueChanged(sender As Object, e As EventArgs) Handles dtData.ValueChanged
        CarregaGV()
    End Sub

    Private Sub txtNumero_TextChanged(sender As Object, e As EventArgs) Handles txtNumero.TextChanged
        CarregaGV()
    End Sub

    ''' <summary>
    ''' Reopens the chosen quote in FrmOrcamentoProdutos: number, date, customer, discount and the
    ''' saved items. Gravar then saves it again under the same number, and Novo (F3) saves it too
    ''' since Button4 reads "Atualizar".
    ''' </summary>
    Sub AbreOrcamento()
        Dim linha As DataGridViewRow = gv.CurrentRow
        If linha Is Nothing Then
            MsgBox("Selecione um orçamento", MsgBoxStyle.Exclamation, "Orçamento")
            Exit Sub
        End If

        Dim desconto As Object = linha.Cells("Desconto").Value
        If IsDBNull(desconto) Then desconto = 0
        FrmOrcamentoProdutos.Show()
        FrmOrcamentoProdutos.txtCodID.Text = linha.Cells("IdNumero").Value.ToString
        FrmOrcamentoProdutos.txtdata.Text = FormatDateTime(linha.Cells("Data").Value, DateFormat.ShortDate)
        FrmOrcamentoProdutos.txtCliente.Text = linha.Cells("Cliente").Value.ToString
        FrmOrcamentoProdutos.txtdesconto.Text = FormatNumber(desconto, 2)
        FrmOrcamentoProdutos.BuscaCliente()
        FrmOrcamentoProdutos.CarregaGV()
        FrmOrcamentoProdutos.RecuperaGVGravado()
        FrmOrcamentoProdutos.darDesconto()
        FrmOrcamentoProdutos.Button4.Text = "Atualizar"
        Me.Close()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        AbreOrcamento()
    End Sub

    Private Sub gv_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles gv.CellDoubleClick
        AbreOrcamento()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
