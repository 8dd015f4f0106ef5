''' <summary>
''' Fills the cash-session table for the date range typed in data1 and data2 and refreshes
''' ReportViewer1, on load and again from Button1, while Button2 hides the form.
''' </summary>
Public Class FrmCaixaPagamentos

    Private Sub FrmCaixaPagamentos_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load


        Dim v1 As String


        v1 = Format(Now, "dd/MM/yyyy")


        ' Unlike Button1, this fill has no Try, so a failing query raises out of Load.
        Me.TbSessaoMoviementoCaixaTableAdapter.FillByporData(Me.DsRelatorioCaixaTipodePagamento.TbSessaoMoviementoCaixa, data1.Text, data2.Text)

        ReportViewer1.RefreshReport()

    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click

        ' Hiding keeps this instance and its fields for later showing.
        Me.Hide()

    End Sub

    Private Sub FillByporDataToolStripButton_Click(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click

        Try
            Me.TbSessaoMoviementoCaixaTableAdapter.FillByporData(Me.DsRelatorioCaixaTipodePagamento.TbSessaoMoviementoCaixa, data1.Text, data2.Text)

            ReportViewer1.RefreshReport()

        Catch ex As Exception
            ' Any failure, such as unconvertible date text, is shown here and the report stays
            ' unrefreshed.
            MessageBox.Show(ex.Message)
        End Try

    End Sub
End Class
