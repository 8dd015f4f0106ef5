Public Class FrmContasPagasPeriodoCerto

    Private Sub TbContasPagarBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs)
        Me.Validate()
        Me.TbContasPagarBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DsContasPagas)

    End Sub

    Private Sub FrmContasPagasPeriodoCerto_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The pickers' Text is parsed back to dates in the current culture. On first load both
        ' pickers show today, so both bounds are today's date. ClearBeforeFill is True, so each
        ' Fill replaces the rows.
        Me.TbContasPagarTableAdapter.Fill(Me.DsContasPagas.TbContasPagar, CType(data1.Text, Date?), CType(data2.Text, Date?))
        SomaProdução()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            ' Any failure here is reported with a message.
            Me.TbContasPagarTableAdapter.Fill(Me.DsContasPagas.TbContasPagar, CType(data1.Text, Date?), CType(data2.Text, Date?))
            SomaProdução()
        Catch ex As Exception
            MsgBox(ex.Message.ToString)

        End Try
    End Sub


    Sub SomaProdução()
        Try
            Dim x As Decimal
            Dim row As DataGridViewRow
            For Each row In TbContasPagarDataGridView.Rows
                ' Cells(5) is the ValorPago column because of its position in the designer's
                ' AddRange. Reordering the columns changes what is summed and printed. An empty or
                ' DBNull value is skipped and adds nothing to the total.
                If row.Cells(5).Value IsNot Nothing AndAlso Not IsDBNull(row.Cells(5).Value) _
                    AndAlso row.Cells(5).Value.ToString() <> "" Then
                    x += row.Cells(5).Value
                End If
            Next
            ' FormatNumber keeps two decimals, e.g. 1234.5 shows as 1,234.50 under a culture with
            ' comma grouping. The footer prints this text unchanged.
            txttotal.Text = x
            'Format Column 
            txttotal.Text = FormatNumber(txttotal.Text, 2)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Dispose()
        Me.Close()

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Imprimir_Fornecedores()
    End Sub

#Region "Imprimir Lista de Fornecedor"
    Private RelatorioTitulo As String
    Private LinhasPorPagina As Single = 0
    Private PosicaoDaLinha As Single = 0
    Private LinhaAtual As Integer = 0
    Private PaginaActual As Integer = 0
    Private CanetaDaImpressora As New Pen(Color.Black, 1)
    Private FonteNegrito As Font = New Font("Arial", 9, FontStyle.Bold)
    Private FontePeldavio As Font = New Font("Arial", 7, FontStyle.Regular)
    Private FonteTitulo As Font = New Font("Arial", 15, FontStyle.Bold)
    Private FonteRodape As Font = New Font("Arial", 7)
    Private FonteNormal As Font = New Font("Arial", 9)
    Private EspacoEntreLinhas As Font = New Font("Arial", 15)

    Private Sub Imprimir_Fornecedores()
        Try

            RelatorioTitulo = "Contas a Pagas"

            'Cria o documento que será impresso
            Dim Relatorio As New System.Drawing.Printing.PrintDocument

            'Adiciona o método que enviará as informações para a impressora
            AddHandler Relatorio.PrintPage, AddressOf Me.Relatorio

            'Adiciona o metódo que faz a preparação antes que a impressão comece
            AddHandler Relatorio.BeginPrint, AddressOf Me.Inicio_Impressao

            'Altera a orientação da impressão, true para impressão em modo paisagem e false para retrato
            Relatorio.DefaultPageSettings.Landscape = True

            'Cria um objeto PrintPreviewDialog para visualizar a impressão
            Dim Visualizar As New PrintPreviewDialog

            ' Faz a associação do objeto Rerlatorio com o visualizador de impressão
            With Visualizar
                .Document = Relatorio
                .WindowState = FormWindowState.Maximized
                ' Zoom 1 shows the preview at 100 percent.
                .PrintPreviewControl.Zoom = 1
                .Text = RelatorioTitulo
                .ShowDialog()
            End With
            Visualizar.Dispose()
            Relatorio.Dispose()
        Catch ex As Exception
            MsgBox(ex.Message.ToString)

        End Try

    End Sub

    'Define o estado inicial que os objetos devem ter antes que a impressão comece
    Private Sub Inicio_Impressao(ByVal sender As Object, _
    ByVal e As System.Drawing.Printing.PrintEventArgs)

        'Estado inicial das linhas do Gride
        For Each Linha As DataGridViewRow In TbContasPagarDataGridView.Rows
            ' Resets every row to pending. BeginPrint is raised again when printing from the
            ' preview, so without this reset the printed copy would come out with no rows.
            Linha.Cells(0).Tag = 0
        Next

        'Define a página 1 como o início da impressão
        PaginaActual = 1
    End Sub

    'Envia as informações do relatório para a impressora
    Private Sub Relatorio(ByVal sender As Object, _
        ByVal e As System.Drawing.Printing.PrintPageEventArgs)

        'Variáveis com os valores máximos de cada margem da página
        Dim TopoDaPagina As Single = e.MarginBounds.Top
        Dim LadoDireitoDaPagina As Single = e.MarginBounds.Right
        Dim RodapeDaPagina As Single = e.MarginBounds.Bottom
        Dim LadoEsquerdoDaPagina As Single = e.MarginBounds.Left

        'Zera a posição da Impressora no inicio du cada página
        LinhaAtual = 0

        'Escreve a paginação do relatório, Página 1 de 1

        e.Graphics.DrawString("Total a pagar:  " & txttotal.Text, _
        FonteNegrito, Brushes.Black, _
        LadoDireitoDaPagina - 135, RodapeDaPagina + 20, _
        New StringFormat)
        'Desenha uma linha no rodapé da página
        e.Graphics.DrawLine(CanetaDaImpressora, LadoEsquerdoDaPagina - 40, RodapeDaPagina + 15, _
        LadoDireitoDaPagina + 20, RodapeDaPagina + 15)

        ' PaginaActual is set to 1 in Inicio_Impressao and incremented after each page.
        e.Graphics.DrawString("Página : " & PaginaActual, _
            FonteRodape, Brushes.Black, LadoEsquerdoDaPagina + 270, _
            RodapeDaPagina + 20, New StringFormat)

        'Escreve o cabeçalho de identificação do sistema
        e.Graphics.DrawString("WelroRen - Peldavio Solution", FontePeldavio, _
        Brushes.Black, 600, 50, New StringFormat)

        'Desenha uma linha no cabeçalho
        e.Graphics.DrawLine(CanetaDaImpressora, LadoEsquerdoDaPagina - 40, 60, _
        LadoDireitoDaPagina + 20, 60)

        ' Prints the current picker texts, so the heading matches the listed period only if the
        ' pickers were not changed after the last search.
        e.Graphics.DrawString(data1.Text & " até " & data2.Text, FonteNormal, Brushes.Blue, 500, _
        110, New StringFormat)

        'Escreve o título do Relatório
        e.Graphics.DrawString(RelatorioTitulo.ToString, FonteTitulo, Brushes.Blue, _
        LadoEsquerdoDaPagina, 80, New StringFormat)

        'Define as cores e desenha o retângulo preenchido para a exibição do Grid

        'Variáveis para desenhar o Grid

        Dim DesenhoPreenchimento As New SolidBrush(Color.LightGray)

        ' The third argument is a width, not a right edge. With a 100-unit left margin the box
        ' runs from Left - 40 to Right + 20, matching the header and footer lines.
        Dim RetanguloDesenho As Rectangle = New Rectangle( _
        LadoEsquerdoDaPagina - 40, 135, LadoDireitoDaPagina - 40, 30)

        Dim RegiaoPreenchimento As New Region(RetanguloDesenho)
        'Preenche a área do retângulo definido
        e.Graphics.FillRegion(DesenhoPreenchimento, RegiaoPreenchimento)

        'Desenha o contorno do retângulo
        e.Graphics.DrawRectangle(CanetaDaImpressora, LadoEsquerdoDaPagina - 40, 135, _
                                 LadoDireitoDaPagina - 40, 30)

        'Escreve o cabeçalho das colunas no Grid
        e.Graphics.DrawString("Data", _
            FonteNegrito, Brushes.Black, LadoEsquerdoDaPagina - 35, _
            142, New StringFormat)

        e.Graphics.DrawString("Descrição", _
           FonteNegrito, Brushes.Black, LadoEsquerdoDaPagina + 70, _
           142, New StringFormat)

        e.Graphics.DrawString("Banco", _
          FonteNegrito, Brushes.Black, LadoEsquerdoDaPagina + 500, _
          142, New StringFormat)

        e.Graphics.DrawString("Ag", _
      FonteNegrito, Brushes.Black, LadoEsquerdoDaPagina + 650, _
      142, New StringFormat)

        e.Graphics.DrawString("Lançamento", _
      FonteNegrito, Brushes.Black, LadoEsquerdoDaPagina + 720, _
      142, New StringFormat)
        e.Graphics.DrawString("Valor", _
      FonteNegrito, Brushes.Black, LadoEsquerdoDaPagina + 880, _
      142, New StringFormat)

        'Cálculo do número de linhas por página
        'Ajuste para aumentar ou diminuir o número de linhas
        LinhasPorPagina = e.MarginBounds.Height / _
        FonteNormal.GetHeight(e.Graphics) - 20

        'Envia as linhas do Grid para a impressão
        For Each Linha As DataGridViewRow In TbContasPagarDataGridView.Rows
            ' Each row's Cells(0).Tag marks it as printed (1) or pending (0). Printed rows are
            ' skipped, so the next page resumes at the first pending row. The loop body runs at
            ' most once per row because it sets the tag to 1. For example, a margin height of 650
            ' and a font height of 14 give 650 / 14 - 20, about 26 rows per page.
            Do While LinhaAtual < LinhasPorPagina AndAlso Linha.Cells(0).Tag = 0

                'Calclo das linhas
                PosicaoDaLinha = TopoDaPagina + (LinhaAtual * _
                EspacoEntreLinhas.GetHeight(e.Graphics))
                'Trace a linha 2
                e.Graphics.DrawLine(CanetaDaImpressora, LadoEsquerdoDaPagina - 40, PosicaoDaLinha + 65, _
                LadoDireitoDaPagina + 20, PosicaoDaLinha + 65)

                ' Converts the cell to text and back to a date so only the short date is printed,
                ' without the time.
                Dim valor As Object = Linha.Cells(0).Value.ToString()
                valor = FormatDateTime(valor, vbShortDate)

                e.Graphics.DrawString(valor, FonteNormal, _
                    Brushes.Black, LadoEsquerdoDaPagina - 33, PosicaoDaLinha + 70, _
                    New StringFormat)

                ' Cell indexes 1 to 5 follow the grid's column order and the header x offsets
                ' above (+70, +500, +650, +720, +880).
                e.Graphics.DrawString(Linha.Cells(1).Value.ToString(), FonteNormal, _
                    Brushes.Black, LadoEsquerdoDaPagina + 70, PosicaoDaLinha + 70, _
                    New StringFormat)

                e.Graphics.DrawString(Linha.Cells(2).Value.ToString(), FonteNormal, _
                    Brushes.Black, LadoEsquerdoDaPagina + 500, PosicaoDaLinha + 70, _
                    New StringFormat)

                e.Graphics.DrawString(Linha.Cells(3).Value.ToString(), FonteNormal, _
                    Brushes.Black, LadoEsquerdoDaPagina + 650, PosicaoDaLinha + 70, _
                    New StringFormat)

                e.Graphics.DrawString(Linha.Cells(4).Value.ToString(), FonteNormal, _
                    Brushes.Black, LadoEsquerdoDaPagina + 720, PosicaoDaLinha + 70, _
                    New StringFormat)

                e.Graphics.DrawString(Linha.Cells(5).Value.ToString(), FonteNormal, _
                    Brushes.Black, LadoEsquerdoDaPagina + 880, PosicaoDaLinha + 70, _
                    New StringFormat)
                'Trace a linha 1
                e.Graphics.DrawLine(CanetaDaImpressora, LadoEsquerdoDaPagina - 40, PosicaoDaLinha + 65, _
                LadoDireitoDaPagina + 20, PosicaoDaLinha + 65)



                LinhaAtual += 1
                Linha.Cells(0).Tag = 1
            Loop
        Next

        'Fim da impressão de todas as linhas, incrementa o número da página
        'Para a impressão do rodapé da próxima página
        PaginaActual += 1

        'Verifica se existem Mais páginas para imprimir após esta
        If HaLinhasPendentes() Then
            e.HasMorePages = True
        Else
            e.HasMorePages = False
        End If
    End Sub

    Private Function HaLinhasPendentes() As Boolean
        For Each Linha As DataGridViewRow In TbContasPagarDataGridView.Rows
            If Not Linha.IsNewRow AndAlso Linha.Cells(0).Tag = 0 Then Return True
        Next
        Return False
    End Function
#End Region


End Class
