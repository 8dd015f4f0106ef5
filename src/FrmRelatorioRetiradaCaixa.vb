''' <summary>
''' Shows a report of cash withdrawals for one date, filtered by the admin id label on the MDI
''' parent, via Configuracoes().CarregaRetiradaCaixaFinal. On load the date box gets today's date,
''' and the toolbar button reloads using whatever date was typed.
''' </summary>
Public Class FrmRelatorioRetiradaCaixa

    Private Sub FrmRelatorioRetiradaCaixa_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim Caixa As Integer = CInt(MDIprincipal.lblReferenciaCaixa.Text)
        Dim Dia As String = Format(Now, "dd")
        Dim Mes As String = Format(Now(), "MM")
        Dim Ano As String = Format(Now(), "yyyy")
        ' Two-digit day and month with a four-digit year give the dd/MM/yyyy text the loader
        ' receives, whatever the culture.
        Dim DataAtual As String = Dia & "/" & Mes & "/" & Ano

        DataToolStripTextBox.Text = DataAtual
        ' The withdrawals of the day in the box (as the closing screen reads them) feed the report.
        TbRetiradaCaixaBindingSource.DataSource = New Configuracoes().CarregaRetiradaCaixaFinal(DataToolStripTextBox.Text, MDIprincipal.lblIdAdmin.Text)

        ReportViewer1.RefreshReport()
    End Sub

    Private Sub FillByporDataToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByporDataToolStripButton.Click
        Dim Caixa As Integer = CInt(MDIprincipal.lblReferenciaCaixa.Text)

        Try
            ' If loading throws, the assignment is skipped and the report keeps its previous rows.
            TbRetiradaCaixaBindingSource.DataSource = New Configuracoes().CarregaRetiradaCaixaFinal(DataToolStripTextBox.Text, MDIprincipal.lblIdAdmin.Text)
            ReportViewer1.RefreshReport()
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dispose()
        Close()
    End Sub

    Private Sub FillByporDataToolStrip_ItemClicked(sender As Object, e As ToolStripItemClickedEventArgs) Handles FillByporDataToolStrip.ItemClicked

    End Sub
End Class
