''' <summary>
''' Shows a client report over DataSet16.TbCliente: Load fills the table and refreshes
''' ReportViewer1, and the toolbar button refills it by the typed name before refreshing again;
''' Button1 hides the form rather than closing it.
''' </summary>
Public Class FrmRelatorioClienteNome

    Private Sub FrmRelatorioClienteNome_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.TbClienteTableAdapter.Fill(Me.DataSet16.TbCliente)

        Me.ReportViewer1.RefreshReport()
    End Sub

    Private Sub FillByPorNomeToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByPorNomeToolStripButton.Click
        Try
            ' A failing query only shows its message, and RefreshReport is skipped, leaving the
            ' previous report displayed.
            Me.TbClienteTableAdapter.FillByPorNome(Me.DataSet16.TbCliente, NomeToolStripTextBox.Text)

            Me.ReportViewer1.RefreshReport()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub ReportViewer1_Load(sender As Object, e As EventArgs) Handles ReportViewer1.Load

    End Sub

    ''' <summary>
    ''' Leaves e.Cancel unset, so printing from the viewer goes ahead.
    ''' </summary>
    Private Sub ReportViewer1_Print(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ReportViewer1.Print

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Hide()
    End Sub


End Class
