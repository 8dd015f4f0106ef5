''' <summary>
''' Fills and shows a sales report for a date range and the text in the tool strip box: on load the
''' range runs from the first of the current month to today, Button1 reloads it with the user's
''' entries, and Button2 closes the form.
''' </summary>
Public Class FrmRelatorioProducaoVendas

    Private Sub FrmRelatorioProduçãoVendas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim d1 As String
        Dim mes As String
        Dim ano As String
        d1 = Format(Now, "dd")
        mes = Format(Now, "MM")
        ano = Format(Now, "yyyy")
        ' The date is taken from Now directly, so it gives today's date under any
        ' culture.
        data2.Value = Now.Date
        Dim d2 As String
        d2 = "01"
        mes = Format(Now, "MM")
        ano = Format(Now, "yyyy")
        ' For any day in a month, the range starts on day 1 of that month, so the first view
        ' covers month-to-date.
        data1.Value = New Date(Now.Year, Now.Month, 1)

        Try
            ' The pickers' displayed Text is passed, not their Value, so the adapter receives the
            ' dates in the format the controls show.
            Me.TbComissãoVendedorTableAdapter.FillByvendasPeriodo(Me.DsTbComissaoVendedor.TbComissãoVendedor, VendedorToolStripTextBox1.Text, data1.Text, data2.Text)
            Me.ReportViewer1.RefreshReport()
            Exit Sub
        Catch ex As Exception
            ' On failure only the message is shown and the report is not refreshed.
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Try
            ' This repeats the load-time fill, so edits to the filter box or dates take effect
            ' only when this button is clicked.
            Me.TbComissãoVendedorTableAdapter.FillByvendasPeriodo(Me.DsTbComissaoVendedor.TbComissãoVendedor, VendedorToolStripTextBox1.Text, data1.Text, data2.Text)
            Me.ReportViewer1.RefreshReport()
            Exit Sub
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Dispose()
        Me.Close()
    End Sub
End Class
