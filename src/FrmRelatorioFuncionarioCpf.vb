''' <summary>
''' Loads employee rows into a dataset when the form opens and renders them in the report viewer;
''' the toolbar button only re-renders the report and does not refill the data.
''' </summary>
Public Class FrmRelatorioFuncionarioCpf
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Hides the form instead of closing it, so the form and its loaded data remain in memory.
        Me.Hide()
    End Sub

    Private Sub FrmRelatorioFuncionarioCpf_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.TbFuncionarioTableAdapter.Fill(Me.DsFuncionarios.WelroRenTbFuncionario)

        Me.ReportViewer1.RefreshReport()

    End Sub

    Private Sub FillByporCPFToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByporCPFToolStripButton.Click
        Try
            Me.ReportViewer1.RefreshReport()

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class
