''' <summary>
''' Gains and costs of a period: the registers closed in it (their totals are the sales), the
''' bills paid in it (the costs), and the difference.
''' </summary>
Public Class FrmRelatorioMensalCusto

    Private Sub FrmRelatorioMensalCusto_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Opens on the current month.
        txtdata1.Value = New Date(Date.Today.Year, Date.Today.Month, 1)
        txtdata2.Value = Date.Today
        CarregaGV()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        CarregaGV()
    End Sub

    Sub CarregaGV()
        Dim con As New Configuracoes
        Dim data1 As Date = txtdata1.Value.Date
        Dim data2 As Date = txtdata2.Value.Date.AddDays(1).AddSeconds(-1)

        ' Columns: IdNumero, NomeCaixa, SegundaData, TotalCaixa.
        gvCaixa.DataSource = con.TotalCaixaMensalPORPERIODO(data1, data2, MDIprincipal.lblIdAdmin.Text).WelroRenTbNomeCaixa
        gvCaixa.Columns(0).Visible = False

        Dim contas As New DsContasPagas
        Dim adapter As New DsContasPagasTableAdapters.TbContasPagarTableAdapter
        adapter.Fill(contas.TbContasPagar, data1, data2)
        gvContas.DataSource = contas.TbContasPagar
        For Each coluna As DataGridViewColumn In gvContas.Columns
            coluna.Visible = "Empresa DataVencimento DescricaoConta PlanodeContas ValorPago".Split(" "c).Contains(coluna.Name)
        Next

        Dim vendas As Decimal = Soma(gvCaixa, "TotalCaixa")
        Dim custos As Decimal = Soma(gvContas, "ValorPago")
        lblvendas.Text = FormatNumber(vendas, 2)
        lblcustos.Text = FormatNumber(custos, 2)
        lbllucro.Text = FormatNumber(vendas - custos, 2)
    End Sub

    ''' <summary>
    ''' Both columns hold the amounts as text; a cell that is not a number counts as zero.
    ''' </summary>
    Function Soma(ByVal gv As DataGridView, ByVal coluna As String) As Decimal
        Dim total As Decimal = 0
        For Each linha As DataGridViewRow In gv.Rows
            Dim valor As Object = linha.Cells(coluna).Value
            If IsNumeric(valor) Then total += CDec(valor)
        Next
        Return total
    End Function

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
