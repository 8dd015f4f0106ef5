' Loads paid-account records for a date range and category into a grid, shows the sum of the
' paid-value column in a text box, and prints the grid as a landscape report through a print
' preview. The form's load handler and Button1 run the same table-adapter fill, then recompute the
' total, because the total is read from the grid rows and not from the dataset. Printing shares
' state across PrintPage calls through the fields in the Imprimir region. The first cell's Tag
' marks each grid row as unprinted (0) or printed (1). PaginaActual carries the page number from
' one page to the next.
Option Explicit On

Imports System.Drawing.Printing

Public Class FrmContasPagasPeriodo

    ''' <summary>
    ''' The order matters here. Validate commits pending control edits, and EndEdit pushes the
    ''' current row into the dataset. Without these two steps, UpdateAll would not write that row's
    ''' edit to the database.
    ''' </summary>
    Private Sub TbContasPagarBindingNavigatorSaveItem_Click(sender As System.Object, e As System.EventArgs)
        Me.Validate()
        Me.TbContasPagarBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DsContasPagas)

    End Sub

    Private Sub FrmContasPagasPeriodo_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        Try


            ' CDate throws if either date box holds text that is not a date. The message box then
            ' reports the error and the grid stays as it was. The category filter is passed as the
            ' combo box's text.
            Me.TbContasPagarTableAdapter.FillByporPeriodo(Me.DsContasPagas.TbContasPagar, CDate(Me.data1.Text), CDate(Me.data2.Text), cbocategoria.Text)
            SomaProdução()


        Catch ex As Exception
            MessageBox.Show(ex.Message)

        End Try

    End Sub

    Private Sub FillByporPeriodoToolStripButton_Click(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub Button1_Click(sender As Object, e As System.EventArgs) Handles Button1.Click


        Try

            Me.TbContasPagarTableAdapter.FillByporPeriodo(Me.DsContasPagas.TbContasPagar, CDate(Me.data1.Text), CDate(Me.data2.Text), cbocategoria.Text)

            SomaProdução()

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Sums the grid's paid-value column into txttotal. Any exception here is swallowed, so
    ''' txttotal keeps its previous text.
    ''' </summary>
    Sub SomaProdução()

        ' A Decimal starts at 0, so an empty grid shows 0 formatted to two decimals.
        Dim total_itens As Decimal

        Try

            For Each row As DataGridViewRow In TbContasPagarDataGridView.Rows
                ' Cells(5) is the ValorPago column because it is sixth in the grid's AddRange
                ' order, so reordering the grid columns changes what gets summed and printed. A
                ' value that is not a number (empty, DBNull) is skipped and adds nothing.
                If IsNumeric(row.Cells(5).Value) Then total_itens += row.Cells(5).Value

            Next

            txttotal.Text = CStr(total_itens)

            ' FormatNumber parses the string back and formats it to two decimals using the current
            ' culture's separators. For example, a total of 1234.5 becomes 1,234.50 in an en-US
            ' culture.
            txttotal.Text = FormatNumber(txttotal.Text, 2)

        Catch ex As Exception

        End Try

    End Sub

    Private Sub Button2_Click(sender As Object, e As System.EventArgs) Handles Button2.Click

        Me.Dispose()
        Me.Close()

    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click

        Imprimir_Fornecedores()

    End Sub

#Region "Imprimir"

    ''' <summary>
    ''' These fields carry print state between BeginPrint and PrintPage calls. LinhaAtual is reset
    ''' on every page. PaginaActual is set to 1 in Inicio_Impressao and grows after each page.
    ''' </summary>
    Private RelatorioTitulo As String
    Private LinhasPorPagina As Single = 0
    Private PosicaoDaLinha As Single = 0
    Private LinhaAtual As Int32 = 0
    Private PaginaActual As Int32 = 0
    Private CanetaDaImpressora As New Pen(Color.Black, 1)
    Private FonteNegrito As New Font("Arial", 9, FontStyle.Bold)
    Private FontePeldavio As New Font("Arial", 7, FontStyle.Regular)
    Private FonteTitulo As New Font("Arial", 15, FontStyle.Bold)
    Private FonteRodape As New Font("Arial", 7)
    Private FonteNormal As New Font("Arial", 9)
    ''' <summary>
    ''' This font is never used to draw text. Its height is used only as the spacing between report
    ''' rows.
    ''' </summary>
    Private EspacoEntreLinhas As New Font("Arial", 15)


    ''' <summary>
    ''' The preview dialog raises BeginPrint and then PrintPage repeatedly until HasMorePages is
    ''' False. Printing from inside the preview runs the same pass again.
    ''' </summary>
    Private Sub Imprimir_Fornecedores()

        Try

            RelatorioTitulo = "Contas a Pagas Com Plano de Contas"
            Dim Doc As PrintDocument = New PrintDocument
            AddHandler Doc.PrintPage, AddressOf Relatorio
            AddHandler Doc.BeginPrint, AddressOf Inicio_Impressao
            Doc.DefaultPageSettings.Landscape = True

            With New PrintPreviewDialog

                .Document = Doc
                .WindowState = FormWindowState.Maximized
                .PrintPreviewControl.Zoom = 1
                .Text = RelatorioTitulo
                .ShowDialog()
                .Dispose()

            End With
            Doc.Dispose()

        Catch Excepção As Exception
            MsgBox(Excepção.Message.ToString)
        End Try

    End Sub
    ''' <summary>
    ''' Every row's first-cell Tag must be 0 before each print pass. Without this reset, a second
    ''' pass, such as printing after previewing, would find every row already marked printed and
    ''' produce only headers.
    ''' </summary>
    Private Sub Inicio_Impressao(ByVal sender As Object, ByVal e As PrintEventArgs)

        For Each Linha As DataGridViewRow In TbContasPagarDataGridView.Rows
            Linha.Cells(0).Tag = 0
        Next

        PaginaActual = 1

    End Sub
    Private Sub Relatorio(ByVal sender As Object, ByVal e As PrintPageEventArgs)

        Dim Topo As Single = e.MarginBounds.Top
        Dim Direita As Single = e.MarginBounds.Right
        Dim Fundo As Single = e.MarginBounds.Bottom
        Dim Esquerda As Single = e.MarginBounds.Left
        LinhaAtual = 0


        ' The footer is drawn below the bottom margin. Its total is whatever txttotal last held,
        ' not a sum of the printed rows.
        e.Graphics.DrawString("Total a pagar:  " + txttotal.Text, FonteNegrito, Brushes.Black, Direita - 135, Fundo + 20, New StringFormat())
        e.Graphics.DrawLine(CanetaDaImpressora, Esquerda - 40, Fundo + 15, Direita + 20, Fundo + 15)
        e.Graphics.DrawString("Página : " & PaginaActual, FonteRodape, Brushes.Black, Esquerda + 270, Fundo + 20, New StringFormat())
        e.Graphics.DrawString("WelroRen - Peldavio Solution", FontePeldavio, Brushes.Black, 600, 50, New StringFormat())
        e.Graphics.DrawLine(CanetaDaImpressora, Esquerda - 40, 60, Direita + 20, 60)


        e.Graphics.DrawString(data1.Text + " até " + data2.Text, FonteNormal, Brushes.Blue, 300, 110, New StringFormat())
        e.Graphics.DrawString("Plano de Contas:   " + cbocategoria.Text, FonteNormal, Brushes.Blue, 800, 110, New StringFormat())
        e.Graphics.DrawString(RelatorioTitulo.ToString, FonteTitulo, Brushes.Blue, Esquerda, 80, New StringFormat())

        Dim BrushRect As SolidBrush = New SolidBrush(System.Drawing.Color.LightGray)
        Dim rect As System.Drawing.Rectangle = New System.Drawing.Rectangle(CInt(Esquerda - 40), CInt(135), CInt(Direita - 40), CInt(30))
        Dim region As System.Drawing.Region = New System.Drawing.Region(rect)
        e.Graphics.FillRegion(BrushRect, region)
        region.Dispose()
        BrushRect.Dispose()

        ' This draws a 30-unit-high grey header band at y 135, with column titles whose x offsets
        ' match the row cells drawn below.
        e.Graphics.DrawRectangle(CanetaDaImpressora, Esquerda - 40, 135, Direita - 40, 30)

        e.Graphics.DrawString("Data", FonteNegrito, Brushes.Black, Esquerda - 35, 142, New StringFormat())
        e.Graphics.DrawString("Descrição", FonteNegrito, Brushes.Black, Esquerda + 70, 142, New StringFormat())
        e.Graphics.DrawString("Banco", FonteNegrito, Brushes.Black, Esquerda + 500, 142, New StringFormat())
        e.Graphics.DrawString("Ag", FonteNegrito, Brushes.Black, Esquerda + 650, 142, New StringFormat())
        e.Graphics.DrawString("Lançamento", FonteNegrito, Brushes.Black, Esquerda + 720, 142, New StringFormat())
        e.Graphics.DrawString("Valor", FonteNegrito, Brushes.Black, Esquerda + 880, 142, New StringFormat())


        ' This is the row limit for one page: the margin height below the 70-unit row offset, less one
        ' line of text, divided by the row spacing. With a margin height of 650 it comes to
        ' (650 - 70 - 14) / 24 ≈ 23.6 rows.
        LinhasPorPagina = (e.MarginBounds.Height - 70 - FonteNormal.GetHeight(e.Graphics)) / EspacoEntreLinhas.GetHeight(e.Graphics)

        ' Rows already marked 1 on earlier pages are passed over. Once LinhaAtual reaches
        ' LinhasPorPagina, the remaining rows keep Tag 0 and are left for the next page.
        For Each Linha As DataGridViewRow In TbContasPagarDataGridView.Rows

            If Linha.IsNewRow Then Continue For

            ' The body sets Tag to 1 before looping again, so this While runs at most once per row
            ' and acts as a guarded If.
            While LinhaAtual < LinhasPorPagina AndAlso Linha.Cells(0).Tag = 0
                ' Rows are stacked from the top margin. For example, with Topo 100, a spacing of
                ' 24 and LinhaAtual 2, the position is 148. The rule is drawn at 213 and the text
                ' at 218.
                PosicaoDaLinha = Topo + (LinhaAtual * EspacoEntreLinhas.GetHeight(e.Graphics))
                e.Graphics.DrawLine(CanetaDaImpressora, Esquerda - 40, (PosicaoDaLinha + 65), Direita + 20, PosicaoDaLinha + 65)


                ' Convert.ToString returns an empty string for Nothing or DBNull. An empty date
                ' cell therefore skips the CDate conversion and prints blank.
                Dim data_aula As Object = Convert.ToString(Linha.Cells(0).Value)

                If CStr(data_aula) <> "" Then data_aula = FormatDateTime(CDate(data_aula), DateFormat.ShortDate)

                e.Graphics.DrawString(CStr(data_aula), FonteNormal, Brushes.Black, Esquerda - 33, PosicaoDaLinha + 70, New StringFormat())
                e.Graphics.DrawString(Linha.Cells(1).Value.ToString, FonteNormal, Brushes.Black, Esquerda + 70, PosicaoDaLinha + 70, New StringFormat())
                e.Graphics.DrawString(Linha.Cells(2).Value.ToString, FonteNormal, Brushes.Black, Esquerda + 500, PosicaoDaLinha + 70, New StringFormat())
                e.Graphics.DrawString(Linha.Cells(3).Value.ToString, FonteNormal, Brushes.Black, Esquerda + 650, PosicaoDaLinha + 70, New StringFormat())
                e.Graphics.DrawString(Linha.Cells(4).Value.ToString, FonteNormal, Brushes.Black, Esquerda + 720, PosicaoDaLinha + 70, New StringFormat())
                ' The value column prints the cell's raw string, not the two-decimal format used
                ' for the total.
                e.Graphics.DrawString(Convert.ToString(Linha.Cells(5).Value), FonteNormal, Brushes.Black, Esquerda + 880, PosicaoDaLinha + 70, New StringFormat())

                e.Graphics.DrawLine(CanetaDaImpressora, Esquerda - 40, (PosicaoDaLinha + 65), Direita + 20, PosicaoDaLinha + 65)
                LinhaAtual += 1
                ' Marking the row printed is what stops the loop for this row and keeps later
                ' pages from repeating it.
                Linha.Cells(0).Tag = 1

            End While

        Next


        ' The page number is incremented only after this page's footer is drawn, so the footer
        ' shows the current page.
        PaginaActual += 1

        If HaLinhasPorImprimir() Then  'se tivermos mais linhas para imprimir então:
            e.HasMorePages = True
        Else                                                         'se terminarmos a impressão dos registos
            e.HasMorePages = False

        End If


    End Sub

    ''' <summary>
    ''' Returns True as soon as any real row still has Tag 0. The grid's new-row placeholder is
    ''' ignored, so an empty grid ends after a single page.
    ''' </summary>
    Private Function HaLinhasPorImprimir() As Boolean
        For Each Linha As DataGridViewRow In TbContasPagarDataGridView.Rows
            If Not Linha.IsNewRow AndAlso Linha.Cells(0).Tag = 0 Then Return True
        Next
        Return False
    End Function

#End Region

End Class
