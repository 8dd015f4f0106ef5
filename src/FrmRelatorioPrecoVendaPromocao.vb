''' <summary>
''' Windows form that fills its dataset from the joined stock-products view when loaded, then
''' renders that data in the report viewer.
''' </summary>
Public Class FrmRelatorioPrecoVendaPromocao

    Private Sub FrmRelatorioPrecoVendaPromocao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The fill must run before RefreshReport, or the report renders without these rows.
        Me.VwEstoqueProdutosJuntosTableAdapter.Fill(Me.DsEstoqueProdutoJuntos.VwEstoqueProdutosJuntos)

        Me.ReportViewer1.RefreshReport()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Hiding leaves the form instance and its loaded data undisposed.
        Me.Hide()

    End Sub
End Class
