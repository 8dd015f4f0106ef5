''' <summary>
''' Shows a payables report filtered by the due date typed into the toolbar. It runs the query when
''' the form loads and again on Button1. Button2 closes the form.
''' </summary>
Public Class FrmRelatorioContasApagar

    Private Sub FrmRelatorioContasApagar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' If the text is empty or not a valid date, CDate throws, the report is not refreshed,
            ' and the error message is shown.
            Me.TbContasPagarTableAdapter.FillByporData(Me.DsPagar.TbContasPagar, CDate(DatavencimentoToolStripTextBox.Text))

            Me.ReportViewer1.RefreshReport()
        Catch EX As Exception
            MessageBox.Show(EX.Message)
        End Try


    End Sub

    Private Sub FillByporDataToolStripButton_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Dispose()
        Me.Close()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            ' Runs the load-time query again, so changing the date and clicking reloads the
            ' report.
            Me.TbContasPagarTableAdapter.FillByporData(Me.DsPagar.TbContasPagar, CDate(DatavencimentoToolStripTextBox.Text))
            Me.ReportViewer1.RefreshReport()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub
End Class
