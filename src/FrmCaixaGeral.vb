' Loads three datasets filtered by the session date shown in the toolbar date picker and refreshes
' the three report viewers bound to them. On load the picker is set to today and all three fills
' run inside one Try, so the first failure skips the remaining fills and refreshes. Button1
' repeats the fills for whatever date the user picked, with each fill guarded separately. Button2
' closes the form.
Imports Microsoft.Reporting.WinForms

Public Class FrmCaixaGeral

    Private data As String

    Private Sub FrmCaixaGeral_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Value takes the Date itself, so the regional settings do not affect which day is set.
            data = Format(Now, "dd/MM/yyyy")
            DataSessaoToolStripTextBox.Value = Now.Date
            ' The picker's Text is passed rather than its Value, so the query receives the date as
            ' formatted text.
            Me.VwCaixaDiarioTableAdapter.FillByBuscaData(Me.DsCaixaDiario.VwCaixaDiario, DataSessaoToolStripTextBox.Text)
            Me.TbSessaoMoviementoCaixaTableAdapter.FillBy1porData(Me.DsTipodePagamentos.TbSessaoMoviementoCaixa, DataSessaoToolStripTextBox.Text)
            Dim data1 As String
            ' Removing the slashes leaves only the digit characters of the displayed date, which
            ' is the form this product query is given.
            data1 = Replace(DataSessaoToolStripTextBox.Text, "/", "")
            DataSessaoToolStripTextBox.Value = Now.Date
            Me.VwProdutosVendidosnoCaixaTableAdapter.FillBypoData(Me.DsProdutosVendadosCaixa.VwProdutosVendidosnoCaixa, data1)
            ReportViewer1.RefreshReport()
            ReportViewer2.RefreshReport()
            ReportViewer3.RefreshReport()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            Me.VwCaixaDiarioTableAdapter.FillByBuscaData(Me.DsCaixaDiario.VwCaixaDiario, DataSessaoToolStripTextBox.Text)
            ReportViewer1.RefreshReport()
            ReportViewer2.RefreshReport()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try


        ' Each fill has its own Try, so a failure in one report's query still lets the later fills
        ' and refreshes run.
        Try
            Me.TbSessaoMoviementoCaixaTableAdapter.FillBy1porData(Me.DsTipodePagamentos.TbSessaoMoviementoCaixa, DataSessaoToolStripTextBox.Text)
            ReportViewer2.RefreshReport()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

        Try
            Dim data As String
            data = Replace(DataSessaoToolStripTextBox.Text, "/", "")
            Me.VwProdutosVendidosnoCaixaTableAdapter.FillBypoData(Me.DsProdutosVendadosCaixa.VwProdutosVendidosnoCaixa, data)
            ReportViewer3.RefreshReport()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        MyBase.Dispose()
        Me.Close()
    End Sub
End Class
