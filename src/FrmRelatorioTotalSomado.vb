''' <summary>
''' Refreshes the report viewer when the form loads; the button disposes and closes the form.
''' </summary>
Public Class FrmRelatorioTotalSomado

    Private Sub FrmRelatorioTotalSomado_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.ReportViewer1.RefreshReport()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dispose()
        Close()
    End Sub
End Class
