Imports System.Data.SqlClient
Imports System.Drawing.Printing

Public Class FrmImprimeEtiqueta

    Dim RelatorioTitulo As String
    Dim LinhasPorPagina As Single = 0
    Dim PosicaoDaLinha As Single = 0
    Dim LinhaAtual As Integer = 0
    Dim PaginaActual As Integer = 0
    Dim CanetaDaImpressora As New Pen(Color.Black, 1)
    Dim FonteNegrito As Font = New Font("Arial", 9, FontStyle.Bold)
    Dim FontePeldavio As Font = New Font("Arial", 7, FontStyle.Regular)
    Dim FonteTitulo As Font = New Font("Arial", 15, FontStyle.Bold)
    Dim FonteRodape As Font = New Font("Arial", 7)
    Dim FonteNormal As Font = New Font("Arial", 9)
    Dim EspacoEntreLinhas As Font = New Font("Arial", 15)
    ' Sub rotina de impressão do formulário
    Private Sub Imprimir_Fornecedores()


        Try
            ' Atribui um nome para o relatório
            RelatorioTitulo = "Contas a Pagas por Contas Contábil"
            ' Declara uma variável para imprimir o documento
            Dim Impressora As New Printing.PrintDocument
            ' Each call builds a new PrintDocument, so the handler is attached once per document
            ' and repeated previews do not stack handlers.
            AddHandler Impressora.PrintPage, AddressOf Relatorio
            ' Declara uma variável para o PrintPreviewDialog
            Dim PreVisaoImpressao As New PrintPreviewDialog
            ' ShowDialog blocks until the preview closes, and the pages show only what Relatorio
            ' draws.
            With PreVisaoImpressao
                '  Informa qual variável possui o nome do relatório a ser enviado
                .Document = Impressora
                ' informa que a janela de printpreview deve aparecer maximizada
                .WindowState = FormWindowState.Maximized
                ' informa que o zoom é 100 %
                .PrintPreviewControl.Zoom = 1
                ' informa o nome da barra de título
                .Text = RelatorioTitulo
                ' exibe a prewiew
                .ShowDialog() 'para apresentar para o usuário clicar...
            End With
        Catch exc As Exception
            ' Any error from building or showing the preview ends here as a message box and is not
            ' rethrown.
            MsgBox(exc.Message.ToString)
        End Try

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Relatorio(sender As Object, e As Printing.PrintPageEventArgs)

    End Sub

    Private Sub PrintDocument1_QueryPageSettings(sender As Object, e As System.Drawing.Printing.QueryPageSettingsEventArgs) Handles PrintDocument1.QueryPageSettings

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' After Dispose this instance cannot be shown again, so opening the screen later needs a
        ' new instance.
        Me.Close()
        MyBase.Dispose()
    End Sub

    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles Button1.Click

    End Sub

    Private Sub FrmImprimeEtiqueta_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed
        CanetaDaImpressora.Dispose()
        FonteNegrito.Dispose()
        FontePeldavio.Dispose()
        FonteTitulo.Dispose()
        FonteRodape.Dispose()
        FonteNormal.Dispose()
        EspacoEntreLinhas.Dispose()
    End Sub
End Class
