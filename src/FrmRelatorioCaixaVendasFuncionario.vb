''' <summary>
''' Shows a report over DsCaixaDiario.VwCaixaDiario: Load fills the table with the adapter's Fill
''' query and refreshes ReportViewer1, and the toolbar button refills it by the typed seller text
''' before refreshing again.
''' </summary>
Public Class FrmRelatorioCaixaVendasFuncionario

    Private Sub FrmRelatorioCaixaVendasFuncionario_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.VwCaixaDiarioTableAdapter.Fill(Me.DsCaixaDiario.VwCaixaDiario)

        Me.ReportViewer1.RefreshReport()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Hide()
    End Sub

    Private Sub FillByporVendedorToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByporVendedorToolStripButton.Click
        Try
            ' If this query throws, only the message is shown and RefreshReport is skipped, so the
            ' viewer keeps its earlier output.
            Me.VwCaixaDiarioTableAdapter.FillByporVendedor(Me.DsCaixaDiario.VwCaixaDiario, VendedorToolStripTextBox.Text)

            Me.ReportViewer1.RefreshReport()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

End Class
