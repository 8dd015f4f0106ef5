' Shows supplier records in a ReportViewer. On load, the table adapter's default query fills the
' dataset table and the report is rendered from it. The toolbar button refills the same table with
' the rows matching the typed name, then renders again.
Imports Microsoft.Reporting.WinForms

Public Class FrmRelatorioFornecedorNome

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Hide()
    End Sub

    Private Sub FrmRelatorioFornecedorNome_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.TbFornecedorTableAdapter.Fill(Me.DataSet10.WelroRenTbFornecedor)

        Me.ReportViewer1.RefreshReport()
    End Sub

    Private Sub FillByPorNomeToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByPorNomeToolStripButton.Click
        Try
            ' RefreshReport runs after the fill so the viewer draws the newly loaded rows. Query
            ' errors are shown in a message box and the program keeps running.
            Me.TbFornecedorTableAdapter.FillByPorNome(Me.DataSet10.WelroRenTbFornecedor, Me.NomeToolStripTextBox.Text)
            Me.ReportViewer1.RefreshReport()
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class
