' Lists the accounts payable whose due date matches the date typed in a toolbar text box, totals
' their amounts and prints them as a paged report. Loading the form and clicking Button1 both
' refill the table through FillByporNome with that text, then call SomaProdução to refresh
' txttotal. Button4 opens a print preview. Its BeginPrint handler resets the per-row Tag markers
' and the page counter, and its PrintPage handler draws rows until the page is full, marking each
' row it draws. Both the total and the report read grid cells by position, so columns 0 to 3 must
' stay date, description, account plan and amount, in that order.
#Region "Bibliotecas para emissão dos relatórios"

Imports System.Drawing.Printing

#End Region


Public Class FrmConsultaContasPagar

    Private Sub TbContasPagarBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbContasPagarBindingNavigatorSaveItem.Click
        ' Validate and EndEdit commit any pending cell edit to the dataset first, so UpdateAll
        ' writes that edit back with the other changes in DsContasPagar.
        Me.Validate()
        Me.TbContasPagarBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DsContasPagar)

    End Sub

    Private Sub FrmConsultaContasPagar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The date is written as dd/MM/yyyy text, and that same text is passed as the query
        ' parameter, so the first view shows the accounts due today.
        DataVencimentoToolStripTextBox.Text = Format(Now, "dd/MM/yyyy")
        Me.TbContasPagarTableAdapter.FillByporNome(Me.DsContasPagar.TbContasPagar, DataVencimentoToolStripTextBox.Text)

        SomaProdução()

    End Sub


    Private Sub FillByporNomeToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    ''' <summary>
    ''' Adds the column 3 value of every grid row into a Decimal and shows the sum with two
    ''' decimals; for example, 10.5 and 4 give 14.50. Any exception is swallowed here.
    ''' </summary>
    Public Sub SomaProdução()
        Dim Total As Decimal
        Try
            For Each row As DataGridViewRow In TbContasPagarDataGridView.Rows
                ' This relies on column 3 being ValorConta. Null or non-numeric cells are skipped.
                If IsNumeric(row.Cells(3).Value) Then Total += row.Cells(3).Value
            Next

            ' Total is first converted to text, and FormatNumber then reformats that text to two
            ' decimal places.
            txttotal.Text = Total
            txttotal.Text = FormatNumber(txttotal.Text, 2)
        Catch ex As Exception
        End Try

    End Sub


    Private Sub Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint

    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            ' Any error from refilling or summing is shown in a message box instead of ending the
            ' click.
            Me.TbContasPagarTableAdapter.FillByporNome(Me.DsContasPagar.TbContasPagar, DataVencimentoToolStripTextBox.Text)
            SomaProdução()

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Dispose()
        Me.Hide()
    End Sub
    
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Imprimir_Fornecedores()
    End Sub

    ''' <summary>
    ''' These fields carry report state from Inicio_Impressao into Relatorio and between its
    ''' PrintPage calls. LinhaAtual counts the rows on the current page, and PaginaActual holds the
    ''' page number shown in the footer.
    ''' </summary>
    Private RelatorioTitulo As String
    Private LinhasPorPagina As Single = 0
    Private PosicaoDaLinha As Single = 0
    Private LinhaAtual As Integer = 0
    Private PaginaActual As Integer = 0
    Private CanetaDaImpressora As New System.Drawing.Pen(Color.Black, 1)
    Private FonteNegrito As New Font("Arial", 9, FontStyle.Bold)
    Private FontePeldavio As New Font("Arial", 7, FontStyle.Regular)
    Private FonteTitulo As New Font("Arial", 15, FontStyle.Bold)
    Private FonteRodape As New Font("Arial", 7)
    Private FonteNormal As New Font("Arial", 9)
    ''' <summary>
    ''' EspacoEntreLinhas is used only for its height, which sets the vertical step between report
    ''' rows.
    ''' </summary>
    Private EspacoEntreLinhas As New Font("Arial", 15)
    Private Sub Imprimir_Fornecedores()
        Try
            Me.RelatorioTitulo = "Contas a Pagar"
            Dim Imprimir As New PrintDocument()
            AddHandler Imprimir.PrintPage, AddressOf Relatorio
            AddHandler Imprimir.BeginPrint, AddressOf Inicio_Impressao
            Dim PrévisualizarDocumento As New PrintPreviewDialog()
            With PrévisualizarDocumento
                .Document = Imprimir
                .WindowState = FormWindowState.Maximized
                .PrintPreviewControl.Zoom = 1.0
                .Text = RelatorioTitulo
                ' ShowDialog blocks until the preview closes, so the dialog and the document are
                ' disposed only after every page has been rendered.
                .ShowDialog()
            End With
            PrévisualizarDocumento.Dispose()
            Imprimir.Dispose()
        Catch ex As Exception
            MsgBox(ex.Message.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' BeginPrint runs before each pass over the document, both for the preview and for a print
    ''' started from it. It marks every row unprinted (Tag 0) and restarts numbering at 1, because
    ''' otherwise a second pass would find no rows left to draw.
    ''' </summary>
    Private Sub Inicio_Impressao(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs)
        For Each Mostrar As DataGridViewRow In TbContasPagarDataGridView.Rows
            Mostrar.Cells(0).Tag = 0
        Next
        PaginaActual = 1
    End Sub

    Private Sub Relatorio(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Dim Topo As Single = e.MarginBounds.Top
        Dim Direita As Single = e.MarginBounds.Right
        Dim Baixo As Single = e.MarginBounds.Bottom
        Dim Esquerda As Single = e.MarginBounds.Left

        ' The row counter restarts on each page, so row positions start again from the top margin.
        LinhaAtual = 0

        e.Graphics.DrawString("Total a pagar: " & " " & txttotal.Text, FonteNegrito, Brushes.Black, Direita - 125, Baixo - 20, New StringFormat())

        e.Graphics.DrawLine(CanetaDaImpressora, Esquerda - 40, Baixo + 15, Direita + 20, Baixo + 15)
        e.Graphics.DrawString("Impresso em " & DateTime.Now.ToString(), FonteRodape, Brushes.Black, Direita - 135, Baixo + 20, New StringFormat())
        e.Graphics.DrawString("Página : " & PaginaActual, FonteRodape, Brushes.Black, Esquerda + 270, Baixo + 20, New StringFormat())

        e.Graphics.DrawString("WelroRen - Peldavio Solution", FontePeldavio, Brushes.Black, 600, 50, New StringFormat())

        e.Graphics.DrawLine(CanetaDaImpressora, Esquerda - 40, 60, Direita + 20, 60)

        e.Graphics.DrawString(RelatorioTitulo.ToString(), FonteTitulo, Brushes.Blue, Esquerda, 80, New StringFormat())

        e.Graphics.DrawString(DataVencimentoToolStripTextBox.Text, FonteTitulo, Brushes.Blue, 450, 80, New StringFormat())

        Dim b As New SolidBrush(Color.LightGray)
        Dim R1 As New Rectangle(Esquerda - 40, 135, Direita - 40, 30)
        Dim r As New Region(R1)
        e.Graphics.FillRegion(b, r)
        r.Dispose()
        b.Dispose()
        e.Graphics.DrawRectangle(CanetaDaImpressora, Esquerda - 40, 135, Direita - 40, 30)

        e.Graphics.DrawString("Data", FonteNegrito, Brushes.Black, Esquerda - 35, 142, New StringFormat())
        e.Graphics.DrawString("Descrição", FonteNegrito, Brushes.Black, Esquerda + 70, 142, New StringFormat())
        e.Graphics.DrawString("Plano de Contas", FonteNegrito, Brushes.Black, Esquerda + 357, 142, New StringFormat())
        e.Graphics.DrawString("Valor", FonteNegrito, Brushes.Black, Esquerda + 600, 142, New StringFormat())

        ' Sets the row limit for a page. For example, a margin height of 900 and a line height of
        ' 15 give 900 / 15 - 30 = 30, so rows 0 to 29 fit on the page.
        LinhasPorPagina = e.MarginBounds.Height / (FonteNormal.GetHeight(e.Graphics)) - 30
        For Each Mostrar As DataGridViewRow In TbContasPagarDataGridView.Rows
            ' For each row, the While body runs at most once, because Tag becomes 1 after drawing.
            ' Rows past the page limit keep Tag 0 and are drawn on the next PrintPage call.
            While LinhaAtual < LinhasPorPagina AndAlso Mostrar.Cells(0).Tag = 0
                ' For example, with a top margin of 100 and a spacing height of 23, the third row
                ' (LinhaAtual 2) gets 146, so its text is drawn at 216.
                PosicaoDaLinha = Topo + (LinhaAtual * EspacoEntreLinhas.GetHeight(e.Graphics))

                e.Graphics.DrawLine(CanetaDaImpressora, Esquerda - 40, PosicaoDaLinha + 65, Direita + 20, PosicaoDaLinha + 65)
                Dim dataString = Mostrar.Cells(0).Value.ToString()
                ' The cell value goes through CDate and is printed in the short date format.
                dataString = FormatDateTime(CDate(dataString), DateFormat.ShortDate)
                e.Graphics.DrawString(dataString, FonteNormal, Brushes.Black, Esquerda - 33, PosicaoDaLinha + 70, New StringFormat())
                e.Graphics.DrawString(Mostrar.Cells(1).Value.ToString(), FonteNormal, Brushes.Black, Esquerda + 70, PosicaoDaLinha + 70, New StringFormat())
                e.Graphics.DrawString(Mostrar.Cells(2).Value.ToString(), FonteNormal, Brushes.Black, Esquerda + 357, PosicaoDaLinha + 70, New StringFormat())
                e.Graphics.DrawString(Mostrar.Cells(3).Value.ToString(), FonteNormal, Brushes.Black, Esquerda + 600, PosicaoDaLinha + 70, New StringFormat())

                e.Graphics.DrawLine(CanetaDaImpressora, Esquerda - 40, PosicaoDaLinha + 65, Direita + 20, PosicaoDaLinha + 65)

                LinhaAtual += 1
                Mostrar.Cells(0).Tag = 1
            End While
        Next

        ' PaginaActual is advanced here, so the next page's footer shows the next number.
        PaginaActual += 1
        ' Another page is requested only while some row is still unprinted (Tag 0).
        e.HasMorePages = False
        For Each Mostrar As DataGridViewRow In TbContasPagarDataGridView.Rows
            If Mostrar.Cells(0).Tag = 0 Then e.HasMorePages = True
        Next
    End Sub

End Class
