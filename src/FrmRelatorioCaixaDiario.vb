''' <summary>
''' Builds a daily cash report for one session date, shown in ReportViewer1. The form load and the
''' FillBy toolbar button run the same sequence against DsTipodePagamentos. First they fill its
''' tables, some of them filtered by the date typed in DataSessaoToolStripTextBox. Next they derive
''' a name from that date and look up the open cash movement through Configuracoes. Then they refill
''' TbMovimentacaoCaixaAberto by that name and redraw the report.
''' </summary>
Public Class FrmRelatorioCaixaDiario

    Private Sub FrmRelatorioCaixaDiario_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.TbMovimentacaoCaixaAbertoTableAdapter.Fill(Me.DsTipodePagamentos.TbMovimentacaoCaixaAberto)
        ' The date must be set here because the filtered fills below read it from this text box;
        ' later reloads keep whatever date the user has typed.
        DataSessaoToolStripTextBox.Text = FormatDateTime(Now, DateFormat.ShortDate)
        Me.TbNomeCaixaTableAdapter.Fill(Me.DsTipodePagamentos.TbNomeCaixa)
        Me.TbSessaoMoviementoCaixaTableAdapter.FillporTIPOpagamento(Me.DsTipodePagamentos.TbSessaoMoviementoCaixa)
        Me.TbComissãoVendedorTableAdapter.FillporData(Me.DsTipodePagamentos.TbComissãoVendedor, DataSessaoToolStripTextBox.Text)
        Me.TbSessaoMoviementoCaixaTableAdapter.FillBy(Me.DsTipodePagamentos.TbSessaoMoviementoCaixa, DataSessaoToolStripTextBox.Text)
        Me.TbNomeCaixaTableAdapter.FillBy(Me.DsTipodePagamentos.TbNomeCaixa, DataSessaoToolStripTextBox.Text)


        Dim Ponto As String = DataSessaoToolStripTextBox.Text

        ' Every slash is stripped, so a short date of the form dd/mm/yyyy becomes ddmmyyyy; this
        ' form is also used for the TbNomeCaixa fill on the next step.
        Ponto = Replace(DataSessaoToolStripTextBox.Text, "/", "")

        Me.TbNomeCaixaTableAdapter.FillBy1pordata(Me.DsTipodePagamentos.TbNomeCaixa, Ponto)

        Dim config As New Configuracoes
        ' With the slashes gone, the name looks like Caddmmyyyy, which identifies that day's cash
        ' movement.
        Dim TbPontoNome As String = "Ca" + Ponto
        Dim NomeMovimentação As String


        ' The lookup is scoped by the id shown on the main MDI form's admin label, so that form
        ' must already be loaded.
        Dim varri1 As String = MDIprincipal.lblIdAdmin.Text


        NomeMovimentação = config.BuscaNomeMovimentoCaixaAberto(TbPontoNome, varri1)
        Dim produto As String = config.gMovimentoNomeProduto

        ' The filter uses the derived TbPontoNome, not the value returned by the lookup.
        Me.TbMovimentacaoCaixaAbertoTableAdapter.FillByporNome(Me.DsTipodePagamentos.TbMovimentacaoCaixaAberto, TbPontoNome)
        ' The report is refreshed only after every fill has finished, so it draws the final table
        ' contents.
        ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' Repeats the load sequence except setting the date, so it reloads the report for the date
    ''' currently typed.
    ''' </summary>
    Private Sub FillByToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByToolStripButton.Click
        Me.TbMovimentacaoCaixaAbertoTableAdapter.Fill(Me.DsTipodePagamentos.TbMovimentacaoCaixaAberto)

        Me.TbNomeCaixaTableAdapter.Fill(Me.DsTipodePagamentos.TbNomeCaixa)
        Me.TbSessaoMoviementoCaixaTableAdapter.FillporTIPOpagamento(Me.DsTipodePagamentos.TbSessaoMoviementoCaixa)
        Me.TbComissãoVendedorTableAdapter.FillporData(Me.DsTipodePagamentos.TbComissãoVendedor, DataSessaoToolStripTextBox.Text)
        Me.TbSessaoMoviementoCaixaTableAdapter.FillBy(Me.DsTipodePagamentos.TbSessaoMoviementoCaixa, DataSessaoToolStripTextBox.Text)
        Me.TbNomeCaixaTableAdapter.FillBy(Me.DsTipodePagamentos.TbNomeCaixa, DataSessaoToolStripTextBox.Text)


        Dim Ponto As String = DataSessaoToolStripTextBox.Text

        Ponto = Replace(DataSessaoToolStripTextBox.Text, "/", "")

        Me.TbNomeCaixaTableAdapter.FillBy1pordata(Me.DsTipodePagamentos.TbNomeCaixa, Ponto)

        Dim config As New Configuracoes
        Dim TbPontoNome As String = "Ca" + Ponto
        Dim NomeMovimentação As String


        Dim varri1 As String = MDIprincipal.lblIdAdmin.Text


        NomeMovimentação = config.BuscaNomeMovimentoCaixaAberto(TbPontoNome, varri1)
        Dim produto As String = config.gMovimentoNomeProduto

        Me.TbMovimentacaoCaixaAbertoTableAdapter.FillByporNome(Me.DsTipodePagamentos.TbMovimentacaoCaixaAberto, TbPontoNome)
        ReportViewer1.RefreshReport()
    End Sub

    Private Sub FillByToolStripButton1_Click(sender As Object, e As EventArgs)
        ' Any failure in the fill is shown to the user in a message box and goes no further.
        Try
            Me.TbNomeCaixaTableAdapter.FillBy(Me.DsTipodePagamentos.TbNomeCaixa, DataSessaoToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub FillByporNomeToolStripButton_Click(sender As Object, e As EventArgs)


    End Sub

    Private Sub FillByToolStrip_ItemClicked(sender As Object, e As ToolStripItemClickedEventArgs) Handles FillByToolStrip.ItemClicked

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dispose()
        Close()
    End Sub

End Class
