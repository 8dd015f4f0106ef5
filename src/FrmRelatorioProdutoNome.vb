' A product stock report form: on load it fills the dataset from the stock-products view without a
' filter and refreshes the report viewer. Toolbar search and a date search refill that same table,
' then refresh the viewer. A checkbox shows or hides the date search controls.
Imports Microsoft.Reporting.WinForms

Public Class FrmRelatorioProdutoNome
    Private Sub FrmRelatorioProdutoNome_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        VwEstoqueProdutosJuntosTableAdapter.Fill(DsEstoqueProdutoJuntos.VwEstoqueProdutosJuntos)
        Me.ReportViewer1.RefreshReport()
    End Sub

    Private Sub FillByporNomeToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByporNomeToolStripButton.Click
        Try
            ' Filters by the toolbar text as typed, and any query error appears in a message box.
            Me.VwEstoqueProdutosJuntosTableAdapter.FillByPORNomeProduto(Me.DsEstoqueProdutoJuntos.VwEstoqueProdutosJuntos, Me.NomeProdutoToolStripTextBox.Text)
            Me.ReportViewer1.RefreshReport()
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Hides rather than closes, so the form instance and its loaded data stay in memory.
        Hide()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button2_Click_1(sender As Object, e As EventArgs) Handles Button2.Click
        Try
            ' Passes both text boxes unparsed, so a date the query rejects ends up in the message
            ' box.
            Me.VwEstoqueProdutosJuntosTableAdapter.Fill_Data(Me.DsEstoqueProdutoJuntos.VwEstoqueProdutosJuntos, Me.NomeProdutoToolStripTextBox.Text, txtData.Text)
            Me.ReportViewer1.RefreshReport()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged

    End Sub

    Private Sub CheckBox1_Click(sender As Object, e As EventArgs) Handles CheckBox1.Click
        ' The date controls are visible only while the box is checked.
        If (CheckBox1.Checked = True) Then
            txtData.Visible = True
            Button2.Visible = True
        Else
            txtData.Visible = False
            Button2.Visible = False
        End If
    End Sub
End Class
