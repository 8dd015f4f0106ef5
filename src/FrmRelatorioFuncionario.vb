' Shows employee records in a ReportViewer, filling the dataset table through the table adapter
' when the form opens and then rendering the report.
Imports Microsoft.Reporting.WinForms

Public Class FrmRelatorioFuncionario

    Private Sub FrmRelatorioFuncionario_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.TbFuncionarioTableAdapter.Fill(Me.DsFuncionarios.WelroRenTbFuncionario)

        Me.ReportViewer1.RefreshReport()
    End Sub

    Private Sub FillByPorNomeToolStripButton1_Click(sender As Object, e As EventArgs) Handles FillByPorNomeToolStripButton1.Click
        Try
            ' This button only renders the report again from the rows already loaded; it runs no
            ' new query.
            Me.ReportViewer1.RefreshReport()
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Hiding keeps the form instance and its loaded data.
        Me.Hide()
    End Sub
End Class
