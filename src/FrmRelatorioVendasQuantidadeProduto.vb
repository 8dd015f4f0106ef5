''' <summary>
''' Fills the dataset table by the cash name typed in the toolstrip textbox and then redraws the
''' report, both on form load and on Button3; Button2 disposes and closes the form.
''' </summary>
Public Class FrmRelatorioVendasQuantidadeProduto
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

    End Sub

    Private Sub FrmRelatorioVendasQuantidadeProduto_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

            ' The fill must run before RefreshReport so the report renders the newly loaded rows.
            Me.TbMovimentacaoCaixaAbertoTableAdapter.Fillporquantidade(Me.dsMov.TbMovimentacaoCaixaAberto, NomeCaixaToolStripTextBox.Text)


            Me.ReportViewer1.RefreshReport()


        Catch ex As Exception
            ' Any fill or render error only shows a message, leaving the form open.
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub FillBy1ToolStripButton_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub FillBy1ToolStrip_ItemClicked(sender As Object, e As ToolStripItemClickedEventArgs)

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dispose()
        Close()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Try

            ' Reruns the load sequence after the user edits the cash name.
            Me.TbMovimentacaoCaixaAbertoTableAdapter.Fillporquantidade(Me.dsMov.TbMovimentacaoCaixaAberto, NomeCaixaToolStripTextBox.Text)


            Me.ReportViewer1.RefreshReport()


        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class
