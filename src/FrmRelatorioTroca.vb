' Lists merchandise exchange records for the administrator whose ID is shown on the main MDI form,
' and prints them as a paged landscape report. Loading the form and each search button fetch rows
' through a new Configuracoes instance, bind the returned WelroRenVwTrocaMovimentoNova data to the
' grid and then reapply the column layout. Printing goes through a preview dialog. The BeginPrint
' handler marks every grid row unprinted and resets the page counter, and the PrintPage handler
' draws the header, the footer and as many unmarked rows as fit, marking each one, until none
' remain. The first-cell Tag values of the grid rows and the page and line counters are the state
' these handlers share.
Imports System.Drawing.Printing

Public Class FrmRelatorioTroca
    ''' <summary>
    ''' Set before the preview opens; it is drawn as the title on every page and used as the preview
    ''' window caption.
    ''' </summary>
    Dim RelatorioTitulo As String
    ''' <summary>
    ''' Rows that fit on one page. Every PrintPage call recomputes it from the margin height, so it
    ''' only has meaning while printing.
    ''' </summary>
    Dim LinhasPorPagina As Single = 0
    Dim PosicaoDaLinha As Single = 0
    ''' <summary>
    ''' Rows drawn on the current page. It is reset to zero at the start of each PrintPage call and
    ''' compared against LinhasPorPagina.
    ''' </summary>
    Dim LinhaAtual As Int32 = 0
    ''' <summary>
    ''' Page number shown in the footer. BeginPrint sets it to 1 and it advances after each page is
    ''' drawn.
    ''' </summary>
    Dim PaginaActual As Int32 = 0
    Dim CanetaDaImpressora As New System.Drawing.Pen(Drawing.Color.Black, 1)
    Dim FonteNegrito As New Font("Arial", 9, FontStyle.Bold)
    Dim FontePeldavio As New Font("Arial", 7, FontStyle.Regular)
    Dim FonteTitulo As New Font("Arial", 15, FontStyle.Bold)
    Dim FonteRodape As New Font("Arial", 7)
    Dim FonteNormal As New Font("Arial", 7)
    ''' <summary>
    ''' Never used to draw text. Its 15-point line height sets both the row spacing and the
    ''' rows-per-page count, so changing its size changes how many rows fit on a page.
    ''' </summary>
    Dim EspacoEntreLinhas As New Font("Arial", 15)

    Private Sub FrmRelatorioTroca_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim bc As New Configuracoes
        ' The admin ID text from the main form is passed to every query in this form; each search
        ' handler repeats the same lookup.
        Dim f As String = MDIprincipal.lblIdAdmin.Text
        Dim cb As String = TextBox1.Text
        ' The grid is rebound before configuracaogv runs, so the layout is applied to the columns
        ' the new data source produces.
        VwTrocaMercadoriaDataGridView.DataSource = bc.BuscaTrocaNovoSimples(f).WelroRenVwTrocaMovimentoNova
        configuracaogv()
    End Sub

    ''' <summary>
    ''' Indexes columns 0 to 13 directly, so the bound view must supply at least fourteen columns in
    ''' this order or the indexer throws. The printed report uses only columns 0 to 12.
    ''' </summary>
    Public Sub configuracaogv()

        VwTrocaMercadoriaDataGridView.Columns(0).Width = 40
        VwTrocaMercadoriaDataGridView.Columns(0).HeaderText = "ID"
        VwTrocaMercadoriaDataGridView.Columns(1).Width = 200
        VwTrocaMercadoriaDataGridView.Columns(1).HeaderText = "Caixa"
        VwTrocaMercadoriaDataGridView.Columns(2).Width = 80
        VwTrocaMercadoriaDataGridView.Columns(2).HeaderText = "Data"
        VwTrocaMercadoriaDataGridView.Columns(3).Width = 200
        VwTrocaMercadoriaDataGridView.Columns(3).HeaderText = "Produto"
        VwTrocaMercadoriaDataGridView.Columns(4).Width = 200
        VwTrocaMercadoriaDataGridView.Columns(4).HeaderText = "Cod.Barras"
        VwTrocaMercadoriaDataGridView.Columns(5).Width = 80
        VwTrocaMercadoriaDataGridView.Columns(5).HeaderText = "PrV"
        VwTrocaMercadoriaDataGridView.Columns(6).Width = 50
        VwTrocaMercadoriaDataGridView.Columns(6).HeaderText = "QUT"
        VwTrocaMercadoriaDataGridView.Columns(7).Width = 80
        VwTrocaMercadoriaDataGridView.Columns(7).HeaderText = "STOT"
        VwTrocaMercadoriaDataGridView.Columns(8).Width = 80
        VwTrocaMercadoriaDataGridView.Columns(8).HeaderText = "DESC"
        VwTrocaMercadoriaDataGridView.Columns(9).Width = 60
        VwTrocaMercadoriaDataGridView.Columns(9).HeaderText = "VPG"
        VwTrocaMercadoriaDataGridView.Columns(10).Width = 80
        VwTrocaMercadoriaDataGridView.Columns(10).HeaderText = "TR"
        VwTrocaMercadoriaDataGridView.Columns(11).Width = 200
        VwTrocaMercadoriaDataGridView.Columns(11).HeaderText = "TPAG"
        VwTrocaMercadoriaDataGridView.Columns(12).Width = 80
        VwTrocaMercadoriaDataGridView.Columns(12).HeaderText = "Tot"
        VwTrocaMercadoriaDataGridView.Columns(13).Width = 200
        VwTrocaMercadoriaDataGridView.Columns(13).HeaderText = "Vend."
    End Sub


    Private Sub FillByporCodigoBarrasToolStripButton_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub FillByProdutoToolStripButton_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim bc As New Configuracoes
        Dim f As String = MDIprincipal.lblIdAdmin.Text
        Dim cb As String = TextBox1.Text
        ' Searches with the text in TextBox1 plus the admin ID and replaces whatever the grid
        ' showed.
        VwTrocaMercadoriaDataGridView.DataSource = bc.BuscaTrocaNovoProdutoCodigo(cb, f).WelroRenVwTrocaMovimentoNova
        configuracaogv()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dim bc As New Configuracoes
        Dim f As String = MDIprincipal.lblIdAdmin.Text
        Dim cb As String = TextBox2.Text
        ' Follows the same pattern as Button1, but the search text comes from TextBox2.
        VwTrocaMercadoriaDataGridView.DataSource = bc.BuscaTrocaNovoNomeProduto(cb, f).WelroRenVwTrocaMovimentoNova
        configuracaogv()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Imprimir_Fornecedores()
    End Sub

    Private Sub Imprimir_Fornecedores()
        Try
            RelatorioTitulo = "Produtos Vendidos "

            Dim Relatorio As New Printing.PrintDocument
            ' PrintPage draws one page per call, and BeginPrint resets the shared row markers.
            ' Both are attached before the preview renders the document.
            AddHandler Relatorio.PrintPage, AddressOf Me.Relatorio
            AddHandler Relatorio.BeginPrint, AddressOf Me.Inicio_Impressao
            ' Landscape leaves room for the text offsets of up to 950 past the left margin used in
            ' Relatorio.
            Relatorio.DefaultPageSettings.Landscape = True
            Dim PrintPreview As New PrintPreviewDialog
            With PrintPreview
                .Document = Relatorio
                .WindowState = FormWindowState.Maximized
                .PrintPreviewControl.Zoom = 1.0
                .Text = RelatorioTitulo
                ' ShowDialog blocks until the preview closes. Printing from the preview runs the
                ' document again and raises BeginPrint anew, so the row markers are reset for that
                ' pass.
                .ShowDialog()
            End With
            ' Both objects are disposed only after the dialog returns. An exception inside the
            ' block skips the disposal and is reported in a message box.
            PrintPreview.Dispose()
            Relatorio.Dispose()
        Catch ex As Exception
            MsgBox(ex.Message.ToString)
        End Try
    End Sub

    Private Sub Inicio_Impressao(sender As Object, e As Printing.PrintEventArgs)
        ' Tag 0 on a row's first cell means the row is not yet printed. Relatorio sets it to 1
        ' after drawing the row and keeps requesting pages while any row still has 0.
        For Each DGVLinhas As DataGridViewRow In VwTrocaMercadoriaDataGridView.Rows

            DGVLinhas.Cells(0).Tag = 0
        Next
        PaginaActual = 1 'Esta é a primeira página a imprimir
    End Sub

    Private Sub Relatorio(sender As Object, e As PrintPageEventArgs)
        ' The margin edges are copied under short names: x is the top, Y the right, w the bottom
        ' and z the left. Most coordinates below are offsets from these.
        Dim x As Single = e.MarginBounds.Top
        Dim Y As Single = e.MarginBounds.Right
        Dim w As Single = e.MarginBounds.Bottom
        Dim z As Single = e.MarginBounds.Left
        ' Each page counts its own rows from zero. The cell Tags, not this counter, track which
        ' rows remain.
        LinhaAtual = 0
        Dim str1 As String
        Dim str2 As String
        Dim str3 As String
        Dim str4 As String
        Dim str5 As String
        Dim str6 As String
        Dim str7 As String
        Dim str8 As String
        Dim str9 As String
        Dim str10 As String
        Dim str11 As String
        Dim str12 As String
        Dim str13 As String

        ' RodaPe'
        e.Graphics.DrawLine(CanetaDaImpressora, z - 40, w + 15, Y + 20, w + 15)
        ' The footer sits 15 to 20 units below the bottom margin, outside the margin area. It is
        ' drawn on every page with the page number as it stands before the increment at the end.
        e.Graphics.DrawString("Impresso em " + DateTime.Now.ToString, FonteRodape, Brushes.Black, (Y - 135), w + 20, New StringFormat)
        e.Graphics.DrawString("Página : " & PaginaActual, FonteRodape, Brushes.Black, z - 35, w + 20, New StringFormat)
        ' Drawn at fixed coordinates rather than relative to the margins, so margin changes do not
        ' move it.
        e.Graphics.DrawString("WelroRen - Peldavio Solution", FontePeldavio, Brushes.Black, 950, 50, New StringFormat)

        'Cabeçalho da impressão'

        e.Graphics.DrawLine(CanetaDaImpressora, z - 40, 60, Y + 20, 60)

        e.Graphics.DrawString(RelatorioTitulo.ToString, FonteTitulo, Brushes.Blue, z, 80, New StringFormat)

        'Definir o cabeçalho da tabela' 

        Dim preenchimento As Drawing.SolidBrush = New Drawing.SolidBrush(Color.LightGray)
        ' The gray header band is filled first and outlined afterwards, so the border stays
        ' visible on top of the fill.
        Dim rect As New Drawing.Rectangle(CInt(z - 40), 135, CInt(Y - 40), 30)
        Dim area As New Drawing.Region(rect)
        e.Graphics.FillRegion(preenchimento, area)
        area.Dispose()
        preenchimento.Dispose()
        e.Graphics.DrawRectangle(CanetaDaImpressora, z - 40, 135, Y - 40, 30)
        ' These header X offsets match the offsets used for the row text below, so a column moved
        ' here must be moved there as well.
        e.Graphics.DrawString("ID", FonteNegrito, Brushes.Black, z - 35, 142, New StringFormat)
        e.Graphics.DrawString("Caixa", FonteNegrito, Brushes.Black, z + 80, 142, New StringFormat)

        e.Graphics.DrawString("Data", FonteNegrito, Brushes.Black, z + 280, 142, New StringFormat)
        e.Graphics.DrawString("Produto", FonteNegrito, Brushes.Black, z + 320, 142, New StringFormat)
        e.Graphics.DrawString("CodBarras", FonteNegrito, Brushes.Black, z + 375, 142, New StringFormat)
        e.Graphics.DrawString("PV", FonteNegrito, Brushes.Black, z + 430, 142, New StringFormat)
        e.Graphics.DrawString("Qt.", FonteNegrito, Brushes.Black, z + 485, 142, New StringFormat)
        e.Graphics.DrawString("ST", FonteNegrito, Brushes.Black, z + 540, 142, New StringFormat)
        e.Graphics.DrawString("DESC", FonteNegrito, Brushes.Black, z + 595, 142, New StringFormat)
        e.Graphics.DrawString("VP", FonteNegrito, Brushes.Black, z + 650, 142, New StringFormat)
        e.Graphics.DrawString("TR", FonteNegrito, Brushes.Black, z + 800, 142, New StringFormat)
        e.Graphics.DrawString("Tip.Pag", FonteNegrito, Brushes.Black, z + 880, 142, New StringFormat)
        e.Graphics.DrawString("TOT", FonteNegrito, Brushes.Black, z + 950, 142, New StringFormat)

        'preparar para imprimir as linhas da grelha'
        LinhasPorPagina = CSng(Math.Floor((e.MarginBounds.Height - 70) / (EspacoEntreLinhas.GetHeight(e.Graphics))))
        str1 = ""
        str2 = ""
        str3 = ""
        str4 = ""
        str5 = ""
        str6 = ""
        str7 = ""
        str8 = ""
        str9 = ""
        str10 = ""
        str11 = ""
        str12 = ""
        str13 = ""
        For Each DGVLinhas As DataGridViewRow In VwTrocaMercadoriaDataGridView.Rows

            ' Cells 0 to 12 are read for every row, including rows already printed, before the Tag
            ' check decides whether to draw it. Column 13 is never printed.
            str1 = (DGVLinhas.Cells(0).Value.ToString)
            str2 = (DGVLinhas.Cells(1).Value.ToString)
            str3 = (DGVLinhas.Cells(2).Value.ToString)
            str4 = (DGVLinhas.Cells(3).Value.ToString)
            str5 = (DGVLinhas.Cells(4).Value.ToString)
            str6 = (DGVLinhas.Cells(5).Value.ToString)
            str7 = (DGVLinhas.Cells(6).Value.ToString)
            str8 = (DGVLinhas.Cells(7).Value.ToString)
            str9 = (DGVLinhas.Cells(8).Value.ToString)
            str10 = (DGVLinhas.Cells(9).Value.ToString)
            str11 = (DGVLinhas.Cells(10).Value.ToString)
            str12 = (DGVLinhas.Cells(11).Value.ToString)
            str13 = (DGVLinhas.Cells(12).Value.ToString)

            ' The loop runs at most once per row, because the body sets the Tag to 1. It draws the
            ' row only if the row is still unprinted and the page has room, and otherwise leaves
            ' it for a later page.
            While LinhaAtual < LinhasPorPagina AndAlso DGVLinhas.Cells(0).Tag = 0
                ' Rows are spaced by the height of the 15-point font, and LinhasPorPagina is
                ' counted with the same height. With a top margin of 100, the first row's line
                ' falls at 165 and its text at 170, just below the header box drawn from 135 to
                ' 165.
                PosicaoDaLinha = x + (LinhaAtual * EspacoEntreLinhas.GetHeight(e.Graphics))
                e.Graphics.DrawLine(CanetaDaImpressora, z - 40, PosicaoDaLinha + 65, Y + 20, PosicaoDaLinha + 65)
                e.Graphics.DrawString(str1, FonteNormal, Brushes.Black, z - 35, PosicaoDaLinha + 70, New StringFormat)
                e.Graphics.DrawString(str2, FonteNormal, Brushes.Black, z + 80, PosicaoDaLinha + 70, New StringFormat)
                e.Graphics.DrawString(str3, FonteNormal, Brushes.Black, z + 280, PosicaoDaLinha + 70, New StringFormat)
                e.Graphics.DrawString(str4, FonteNormal, Brushes.Black, z + 320, PosicaoDaLinha + 70, New StringFormat)
                e.Graphics.DrawString(str5, FonteNormal, Brushes.Black, z + 375, PosicaoDaLinha + 70, New StringFormat)
                e.Graphics.DrawString(str6, FonteNormal, Brushes.Black, z + 430, PosicaoDaLinha + 70, New StringFormat)
                e.Graphics.DrawString(str7, FonteNormal, Brushes.Black, z + 485, PosicaoDaLinha + 70, New StringFormat)
                e.Graphics.DrawString(str8, FonteNormal, Brushes.Black, z + 540, PosicaoDaLinha + 70, New StringFormat)
                e.Graphics.DrawString(str9, FonteNormal, Brushes.Black, z + 595, PosicaoDaLinha + 70, New StringFormat)
                e.Graphics.DrawString(str10, FonteNormal, Brushes.Black, z + 650, PosicaoDaLinha + 70, New StringFormat)
                e.Graphics.DrawString(str11, FonteNormal, Brushes.Black, z + 800, PosicaoDaLinha + 70, New StringFormat)
                e.Graphics.DrawString(str12, FonteNormal, Brushes.Black, z + 880, PosicaoDaLinha + 70, New StringFormat)
                e.Graphics.DrawString(str13, FonteNormal, Brushes.Black, z + 950, PosicaoDaLinha + 70, New StringFormat)

                e.Graphics.DrawLine(CanetaDaImpressora, z - 40, PosicaoDaLinha + 65, Y + 20, PosicaoDaLinha + 65)
                LinhaAtual += 1
                DGVLinhas.Cells(0).Tag = 1
            End While
        Next

        ' Advanced once per page, so the next PrintPage call shows the next number.
        PaginaActual += 1
        ' Another page is requested exactly when some row still has Tag 0. With an empty grid, or
        ' once every row is printed, the document ends after this page.
        e.HasMorePages = False
        For Each DGVLinhas As DataGridViewRow In VwTrocaMercadoriaDataGridView.Rows
            If DGVLinhas.Cells(0).Tag = 0 Then e.HasMorePages = True
        Next


    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Dim bc As New Configuracoes
        Dim f As String = MDIprincipal.lblIdAdmin.Text
        Dim cb As String = TXTDATA.Text
        ' Searches with the date text typed in TXTDATA. The text is passed as entered, with no
        ' parsing here.
        VwTrocaMercadoriaDataGridView.DataSource = bc.BuscaTrocaNovoSegundaData(cb, f).WelroRenVwTrocaMovimentoNova
        configuracaogv()
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Dim bc As New Configuracoes
        Dim cb As String = TextBox3.Text
        Dim f As String = MDIprincipal.lblIdAdmin.Text
        ' Follows the same pattern, with the search text taken from TextBox3.
        VwTrocaMercadoriaDataGridView.DataSource = bc.BuscaTrocaNovoIDSESSAO(cb, f).WelroRenVwTrocaMovimentoNova
        configuracaogv()
    End Sub
End Class
