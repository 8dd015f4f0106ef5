''' <summary>
''' Shows a receivables report filtered by the date typed into the toolbar. It runs the query when
''' the form loads and again on Button1. Button2 closes the form.
''' </summary>
Public Class FrmRelatorioContasReceber

    Private Sub FrmRelatorioContasReceber_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' CDate reads the toolbar text using the current culture. Empty or invalid text
            ' throws, which skips the refresh and shows the message.
            Me.TbReceberTableAdapter.FillByporData(Me.DSrecebercontas.TbReceber, CDate(DataToolStripTextBox.Text))

            Me.ReportViewer1.RefreshReport()

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub FillByporDataToolStripButton_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            ' Runs the load-time query again, so a newly entered date reloads the report.
            Me.TbReceberTableAdapter.FillByporData(Me.DSrecebercontas.TbReceber, CDate(DataToolStripTextBox.Text))
            Me.ReportViewer1.RefreshReport()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Dispose()
        Me.Close()
    End Sub
End Class
