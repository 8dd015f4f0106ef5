''' <summary>
''' Fills a typed dataset table through its table adapter and redraws the report viewer from it,
''' first with the adapter's default query on load, then through FillByPorData with the toolbar
''' text.
''' </summary>
Public Class RelatorioClienteData


    Private Sub RelatorioClienteData_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TbClienteTableAdapter.Fill(Me.DataSet16.TbCliente)

        Me.ReportViewer1.RefreshReport()
    End Sub

    Private Sub FillByPorDataToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FillByPorDataToolStripButton.Click
        Try
            ' The raw toolbar text goes to the adapter unchanged, and any failure appears as a
            ' message box.
            Me.TbClienteTableAdapter.FillByPorData(Me.DataSet16.TbCliente, Me.DataNascimentoToolStripTextBox.Text)
            Me.ReportViewer1.RefreshReport()
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub


    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Hiding rather than closing keeps this form instance alive.
        Me.Hide()
    End Sub
End Class
