''' <summary>
''' Shows a report over the joined stock-products view, loading all rows when the form opens and
''' reloading them filtered by the supplier text typed in the toolbar.
''' </summary>
Public Class FrmRelatorioProdutoFornecedor
    Private Sub FrmRelatorioProdutoFornecedor_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The dataset is filled before RefreshReport so the viewer renders the loaded rows.
        Me.VwEstoqueProdutosJuntosTableAdapter.Fill(Me.DsEstoqueProdutoJuntos.VwEstoqueProdutosJuntos)

        Me.ReportViewer1.RefreshReport()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Hiding keeps the form and its loaded data; showing it again does not raise Load.
        Me.Hide()
    End Sub

    Private Sub FillByporFornecedorToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByporFornecedorToolStripButton.Click
        Try
            ' Any query failure is shown in a message box instead of ending the program.
            Me.VwEstoqueProdutosJuntosTableAdapter.FillByporFornecedor(Me.DsEstoqueProdutoJuntos.VwEstoqueProdutosJuntos, FornecedorToolStripTextBox.Text)
            Me.ReportViewer1.RefreshReport()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub
End Class
