''' <summary>
''' Shows a monthly cash report: on load it fills the date boxes with the first of the current month
''' and today, loads the TbNomeCaixa rows between those dates through the table adapter, and
''' refreshes the report viewer; the toolbar button reloads with whatever dates were typed, and
''' Button1 closes the form.
''' </summary>
Public Class FrmRelatorioCaixaMensal
    Private Sub FrmRelatorioCaixaMensal_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Dia As String = "01"
        Dim Mes As String = Format(Now, "MM")
        Dim Ano As String = Format(Now, "yyyy")
        Dim DataFormatado1 = Dia & "/" & Mes & "/" & Ano
        Dim Dia2 As String = Format(Now, "dd")
        Dim Mes2 As String = Format(Now, "MM")
        Dim Ano2 As String = Format(Now, "yyyy")
        ' For example, on the 17th the range runs from the 1st to the 17th of the same month and
        ' year.
        Dim DataFormatado2 = Dia2 & "/" & Mes & "/" & Ano
        Data1ToolStripTextBox.Text = DataFormatado1
        Data2ToolStripTextBox.Text = DataFormatado2

        Try
            ' CDate parses the box text with the current culture, so text that does not parse
            ' throws here and only the message is shown.
            Me.TbNomeCaixaTableAdapter.FillBy1Betwen(Me.DsTipodePagamentos.TbNomeCaixa, CDate(Data1ToolStripTextBox.Text), CDate(Data2ToolStripTextBox.Text))
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

        ' The refresh sits outside the Try, so it runs even when the fill fails.
        Me.ReportViewer1.RefreshReport()
    End Sub

    Private Sub FillBy1BetwenToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FillBy1BetwenToolStripButton.Click
        Try
            Me.TbNomeCaixaTableAdapter.FillBy1Betwen(Me.DsTipodePagamentos.TbNomeCaixa, CDate(Data1ToolStripTextBox.Text), CDate(Data2ToolStripTextBox.Text))
            ' The refresh is inside the Try, so a bad date leaves the report showing its previous
            ' data.
            Me.ReportViewer1.RefreshReport()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        MyBase.Dispose()
        Me.Close()
    End Sub
End Class
