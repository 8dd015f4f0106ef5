''' <summary>
''' Shows purchase-history rows in a report viewer: on load the adapter fills the typed dataset
''' table with all rows, and the toolbar button refills it through FillBy with the toolbar text box
''' value, refreshing the viewer after each fill.
''' </summary>
Public Class FrmRelatorioCompraProdutos


    Private Sub FrmRelatorioCompraProdutos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.TbHistoricoCompraProdutoTableAdapter.Fill(Me.DataSet19.TbHistoricoCompraProduto)

        Me.ReportViewer1.RefreshReport()


    End Sub

    Private Sub CrystalReportViewer1_Load(sender As Object, e As EventArgs)

    End Sub

    Private Sub FillBy2ToolStripButton1_Click(sender As Object, e As EventArgs)

        Try
            Me.TbHistoricoCompraProdutoTableAdapter.FillBy(Me.DataSet19.TbHistoricoCompraProduto, Me.Param1ToolStripTextBox.Text)
            Me.ReportViewer1.RefreshReport()

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub NomeProdutoToolStripTextBox1_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub FillBy2ToolStripButton_Click(sender As Object, e As EventArgs) Handles FillBy2ToolStripButton.Click
        Try
            ' The text box value goes to FillBy unchanged; any query error is shown in a message
            ' box and the form stays open.
            Me.TbHistoricoCompraProdutoTableAdapter.FillBy(Me.DataSet19.TbHistoricoCompraProduto, Me.Param1ToolStripTextBox.Text)
            Me.ReportViewer1.RefreshReport()

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Hiding keeps the form and its loaded data alive.
        Me.Hide()
    End Sub

    Private Sub ReportViewer1_Load(sender As Object, e As EventArgs) Handles ReportViewer1.Load

    End Sub

End Class
