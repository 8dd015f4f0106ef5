' Loads payable-account rows for a date range into a grid, totals their amounts into txttotal and
' prints them as a paged report with a preview. Button1 fills the dataset from the two date text
' boxes and then calls SomaProdução, so the total shown on screen and on the report matches the
' grid. Button4 opens a print preview in which Inicio_Impressao resets state before each print run
' and Relatorio draws one page per call. Relatorio marks each printed row through the Tag of its
' first cell and uses the class-level page and line counters.
Imports System.Drawing
Imports System.Drawing.Printing
Public Class FrmContasPagarData

    Private Sub TbContasPagarBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbContasPagarBindingNavigatorSaveItem.Click
        ' Validate commits the focused control's pending value and EndEdit pushes the current
        ' row's edits into DsContasPagar; without them, UpdateAll would not save the row still
        ' being edited.
        Me.Validate()
        Me.TbContasPagarBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DsContasPagar)

    End Sub

    Private Sub FrmContasPagarData_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Str adds a leading space to non-negative numbers, so for month 3 the text starts " 1/
        ' 3/" followed by a space and the year: the first day of the current month, in
        ' day/month/year order.
        Data1ToolStripTextBox.Value = Str(1) & "/" & Str(Month(Now())) & "/" & Str(Year(Now))

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Dispose()
        Me.Hide()

    End Sub

    ''' <summary>
    ''' Sums column index 3 of every grid row; an empty grid gives 0, while any cell that cannot
    ''' convert to Decimal clears the total and shows the error instead.
    ''' </summary>
    Public Sub SomaProdução()
        Dim TotalRec As Decimal


        Try
            For Each Linha As DataGridViewRow In Me.TbContasPagarDataGridView.Rows
                TotalRec += Linha.Cells(3).Value

            Next
            txttotal.Text = FormatNumber(TotalRec, 2)


        Catch ex As Exception
            txttotal.Text = String.Empty
            MessageBox.Show(ex.Message)
        End Try

    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            ' The two date boxes go to the query as raw text, and the total is recomputed
            ' afterwards so that it describes the freshly loaded rows.
            Me.TbContasPagarTableAdapter.FillByporData(Me.DsContasPagar.TbContasPagar, Data1ToolStripTextBox.Text, Data2ToolStripTextBox.Text)


            SomaProdução()
        Catch EX As Exception
            MessageBox.Show(EX.Message)


        End Try

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Imprimir_Fornecedores()
    End Sub

    Private Sub Imprimir_Fornecedores()
        Try
            ' The title is used both for the preview window caption and for the report heading
            ' drawn in Relatorio.
            RelatorioTitulo = "Contas a Pagar"

            Using LPrintDocument As New PrintDocument

            ' A new document and new handlers are created on each click, and both Using blocks
            ' dispose of them once the preview closes.
            AddHandler LPrintDocument.PrintPage, AddressOf Relatorio
            AddHandler LPrintDocument.BeginPrint, AddressOf Inicio_Impressao

            Using VisualizacaoPrevia As New PrintPreviewDialog

            With VisualizacaoPrevia
                .Document = LPrintDocument
                .WindowState = FormWindowState.Maximized
                .PrintPreviewControl.Zoom = 1
                .Text = RelatorioTitulo
                .ShowDialog()
            End With
            End Using
            End Using

        Catch Ex As Exception
            MsgBox(Ex.Message.ToString)

        End Try


    End Sub

    ''' <summary>
    ''' BeginPrint runs before each print run, including a print started from the preview, so every
    ''' row is set back to pending (0); Relatorio skips rows tagged 1, so without this reset a
    ''' second run would print no rows.
    ''' </summary>
    Private Sub Inicio_Impressao(sender As Object, e As Printing.PrintEventArgs)

        For Each LinhasGrid As DataGridViewRow In Me.TbContasPagarDataGridView.Rows
            LinhasGrid.Cells(0).Tag = 0
        Next
        PaginaActual = 1
    End Sub

    ''' <summary>
    ''' These fields carry state between the BeginPrint call and successive PrintPage calls.
    ''' </summary>
    Private RelatorioTitulo As String

    Private LinhasPorPagina As Single = 0
    Private PosicaoDaLinha As Single = 0
    Private LinhaAtual As Integer = 0
    Private PaginaActual As Integer = 0

    Private CanetaDaImpressora As New Pen(Color.Black, 1)
    Private FonteNegrito As New Drawing.Font("Arial", 9, FontStyle.Bold)
    Private FontePeldavio As New Drawing.Font("Arial", 7, FontStyle.Regular)
    Private FonteTitulo As New Drawing.Font("Arial", 15, FontStyle.Bold)
    Private FonteRodape As New Drawing.Font("Arial", 7)
    Private FonteNormal As New Drawing.Font("Arial", 9)
    ''' <summary>
    ''' This font is never used to draw text; only its height is used, as the spacing between report
    ''' rows.
    ''' </summary>
    Private EspacoEntreLinhas As New Drawing.Font("Arial", 15)
    Private Sub Relatorio(sender As Object, e As Printing.PrintPageEventArgs)
        Dim area As Rectangle
        Dim regiao As Region

        Dim Y As Single = e.MarginBounds.Top
        Dim X As Single = e.MarginBounds.Right
        Dim YY As Single = e.MarginBounds.Bottom
        Dim XX As Single = e.MarginBounds.Left
        ' The row counter restarts on every page, so it counts rows on the current page only.
        LinhaAtual = 0

        e.Graphics.DrawString("Total a pagar:  " & txttotal.Text, FonteNegrito, Brushes.Black, X - 125, YY - 20, New StringFormat())
        e.Graphics.DrawLine(CanetaDaImpressora, XX - 40, YY + 15, X + 20, YY + 15)

        e.Graphics.DrawString("Impresso em " & Date.Now.ToString, FonteRodape, Brushes.Black, X - 135, YY + 20, New StringFormat())
        e.Graphics.DrawString("Página : " & PaginaActual, FonteRodape, Brushes.Black, XX + 270, YY + 20, New StringFormat())

        e.Graphics.DrawString("WelroRen - Peldavio Solution", FontePeldavio, Brushes.Black, 600, 50, New StringFormat()) '50
        e.Graphics.DrawLine(CanetaDaImpressora, XX - 40, 60, X + 20, 60)

        e.Graphics.DrawString(RelatorioTitulo.ToString, FonteTitulo, Brushes.Blue, XX, 80, New StringFormat())
        e.Graphics.DrawString(Data1ToolStripTextBox.Text & " Até " & Data2ToolStripTextBox.Text, FonteTitulo, Brushes.Blue, 450, 80, New StringFormat())

        Dim a As New SolidBrush(Color.LightGray)
        ' The width is computed from the right margin, not from the margin width: with a left
        ' margin of 100 and a right bound of 750, the band runs from 60 to 770, which matches the
        ' separator lines drawn from XX-40 to X+20.
        area = New Rectangle(((XX - 40)), 135, ((X - 40)), 30)
        regiao = New Region(area)

        e.Graphics.FillRegion(a, regiao)
        regiao.Dispose()
        a.Dispose()


        e.Graphics.DrawRectangle(CanetaDaImpressora, XX - 40, 135, X - 40, 30)


        e.Graphics.DrawString("Data", FonteNegrito, Brushes.Black, XX - 35, 142, New StringFormat())
        e.Graphics.DrawString("Descrição", FonteNegrito, Brushes.Black, XX + 70, 142, New StringFormat())
        e.Graphics.DrawString("Plano de Contas", FonteNegrito, Brushes.Black, XX + 357, 142, New StringFormat())
        e.Graphics.DrawString("Valor", FonteNegrito, Brushes.Black, XX + 600, 142, New StringFormat())

        ' Rows per page equals the margin height divided by the normal font height, less 30; for a
        ' height of 900 and a font height of 15, that is 900/15-30 = 30, so rows 0 to 29 fit.
        LinhasPorPagina = e.MarginBounds.Height / FonteNormal.GetHeight(e.Graphics) - 30

        For Each LinhasGrid As DataGridViewRow In TbContasPagarDataGridView.Rows
            ' Because the row is tagged 1 inside the loop, the loop runs at most once per row;
            ' rows printed on earlier pages are skipped, and rows that do not fit stay at 0 for
            ' the next page.
            Do While LinhaAtual < LinhasPorPagina And LinhasGrid.Cells(0).Tag = 0
                PosicaoDaLinha = Y + (LinhaAtual * (EspacoEntreLinhas.GetHeight(e.Graphics)))
                e.Graphics.DrawLine(CanetaDaImpressora, XX - 40, PosicaoDaLinha + 65, X + 20, PosicaoDaLinha + 65)


                ' The first cell is read as text and reformatted as a short date (format 2).
                Dim Telefone As Object = LinhasGrid.Cells(0).Value.ToString
                Telefone = FormatDateTime(Telefone, 2)
                e.Graphics.DrawString(Telefone, FonteNormal, Brushes.Black, XX - 33, PosicaoDaLinha + 70, New StringFormat())
                e.Graphics.DrawString(LinhasGrid.Cells(1).Value.ToString, FonteNormal, Brushes.Black, XX + 70, PosicaoDaLinha + 70, New StringFormat())
                e.Graphics.DrawString(LinhasGrid.Cells(2).Value.ToString, FonteNormal, Brushes.Black, XX + 357, PosicaoDaLinha + 70, New StringFormat())
                e.Graphics.DrawString(LinhasGrid.Cells(3).Value.ToString, FonteNormal, Brushes.Black, XX + 600, PosicaoDaLinha + 70, New StringFormat())
                e.Graphics.DrawLine(CanetaDaImpressora, XX - 40, PosicaoDaLinha + 65, X + 20, PosicaoDaLinha + 65)

                LinhaAtual += 1
                LinhasGrid.Cells(0).Tag = 1
            Loop

        Next
        ' The footer was already drawn with the current number, so the first page shows 1.
        PaginaActual += 1

        ' Another page is requested while any row is still tagged 0.
        e.HasMorePages = False
        For Each LinhasGrid As DataGridViewRow In TbContasPagarDataGridView.Rows
            If LinhasGrid.Cells(0).Tag = 0 Then e.HasMorePages = True
        Next

    End Sub


End Class
