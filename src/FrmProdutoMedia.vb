' Shows a grid of products with computed columns and prints it as a paged report. carregaGV or
' carregaGVCategoria fills GV from Configuracoes, then TiraMedia, CalculaLucro, ContaDIas and
' ColoreGrid run in that order, each filling a column the next one reads. Imprimir_Fornecedores
' opens a print preview whose BeginPrint handler clears a per-row Tag flag and whose PrintPage
' handler, Relatorio, draws unflagged rows until the page is full. The page counters and fonts are
' fields shared across PrintPage calls.
Imports System.Drawing.Printing
Public Class FrmProdutoMedia
    ''' <summary>
    ''' Shared by both grid loaders; CarregaCategoria uses its own Configuracoes instance instead.
    ''' </summary>
    Dim CR As New Configuracoes
    'impressão
    Private RelatorioTitulo As String 'titulo
    Private LinhasPorPagina As Single = 0  'numero de linhas por pagina da impressora
    Private PosicaoDaLinha As Single = 0  'posição da linha
    ''' <summary>
    ''' Reset to 0 at the start of each page and counted up per printed row; after the rows are
    ''' drawn it is compared with LinhasPorPagina to decide whether another page follows.
    ''' </summary>
    Private LinhaAtual As Integer = 0  'linha actual item array
    Private PaginaActual As Integer = 0  ' pagina actual
    Private CanetaDaImpressora As New System.Drawing.Pen(Drawing.Color.Black, 1.0F)  '1 = espessura da caneta que vai fazer o print
    Private FonteNegrito As New System.Drawing.Font("Arial", 9, FontStyle.Bold) 'fonte negrito
    Private FontePeldavio As New System.Drawing.Font("Arial", 7, FontStyle.Regular)
    Private FonteTitulo As New System.Drawing.Font("Arial", 15, FontStyle.Bold)
    Private FonteRodape As New System.Drawing.Font("Arial", 7) 'fonte rodape
    Private FonteNormal As New System.Drawing.Font("Arial", 9) 'fonte normal
    ''' <summary>
    ''' This font is never drawn; only its height is used as the vertical step between printed rows.
    ''' </summary>
    Private EspacoEntreLinhas As New System.Drawing.Font("Arial", 15)
    ''' <summary>
    ''' The grid is loaded with whatever cboCategoria.Text holds before CarregaCategoria has bound
    ''' the combo's list.
    ''' </summary>
    Private Sub FrmProdutoMedia_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        carregaGVCategoria()
        CarregaCategoria()
    End Sub
    ''' <summary>
    ''' Loads every product for the admin id shown in the main MDI form's label, with no category
    ''' filter. The computed steps must keep their order: CalculaLucro reads the Media cell that
    ''' TiraMedia writes, and ColoreGrid reads the Dias cell that ContaDIas writes.
    ''' </summary>
    Sub carregaGV()
        Dim idAutenticacao As String = MDIprincipal.lblIdAdmin.Text
        With GV
            .DataSource = CR.RelatorioMediaProduto(idAutenticacao).WelroRenVwMediaProduto
            .Columns(0).Visible = False
            .Columns(1).HeaderText = "Produto"
            .Columns(1).Width = 300
            .Columns(2).HeaderText = "Categoria"
            .Columns(2).Width = 100
            .Columns(3).HeaderText = "Qtde."
            .Columns(3).Width = 80
            .Columns(4).HeaderText = "Custo"
            .Columns(4).Width = 80
            .Columns(5).HeaderText = "Venda"
            .Columns(5).Width = 80
            ' Column 7 stays hidden but ContaDIas reads it as the start date for the day count.
            .Columns(6).Visible = False
            .Columns(7).Visible = False
            .Columns(8).Visible = False
            .Columns(9).HeaderText = "Media"
            .Columns(9).Width = 80

            .Columns(10).HeaderText = "Lucro"
            .Columns(10).Width = 80

            .Columns(11).HeaderText = "Dias"
            .Columns(11).Width = 80

        End With
        TiraMedia()
        CalculaLucro()
        ContaDIas()
        ColoreGrid()


    End Sub
    ''' <summary>
    ''' Same layout and computed steps as carregaGV, but the rows are filtered by the category text
    ''' currently in cboCategoria.
    ''' </summary>
    Sub carregaGVCategoria()
        Dim idAutenticacao As String = MDIprincipal.lblIdAdmin.Text
        Dim combo As String = cboCategoria.Text
        With GV
            .DataSource = CR.RelatorioMediaProdutoCategoria(combo, idAutenticacao).WelroRenVwMediaProduto
            .Columns(0).Visible = False
            .Columns(1).HeaderText = "Produto"
            .Columns(1).Width = 300
            .Columns(2).HeaderText = "Categoria"
            .Columns(2).Width = 100
            .Columns(3).HeaderText = "Qtde."
            .Columns(3).Width = 80
            .Columns(4).HeaderText = "Custo"
            .Columns(4).Width = 80
            .Columns(5).HeaderText = "Venda"
            .Columns(5).Width = 80
            .Columns(6).Visible = False
            .Columns(7).Visible = False
            .Columns(8).Visible = False
            .Columns(9).HeaderText = "Media"
            .Columns(9).Width = 80
            .Columns(10).HeaderText = "Lucro"
            .Columns(10).Width = 80
            .Columns(11).HeaderText = "Dias"
            .Columns(11).Width = 80

        End With
        TiraMedia()
        CalculaLucro()
        ContaDIas()
        ColoreGrid()


    End Sub
    ''' <summary>
    ''' Media is the plain average of cost and sale price, for example custo 10 and venda 16 give
    ''' 13,00 in column 9. An exception on any row silently ends the loop.
    ''' </summary>
    Sub TiraMedia()
        Dim media, custo, venda As Decimal
        Try
            For Each row As DataGridViewRow In Me.GV.Rows
                custo = row.Cells(4).Value
                venda = row.Cells(5).Value
                media = custo + venda
                media = media / 2
                row.Cells(9).Value = FormatNumber(media, 2)
            Next
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Lucro is the percentage by which Media exceeds cost: custo 10 and media 15 give 15/10 = 1.5,
    ''' times 100 = 150, minus 100 = 50,00.
    ''' </summary>
    Sub CalculaLucro()
        Dim lucro As Decimal
        Dim media As Decimal
        Dim custo As Decimal
        For Each row As DataGridViewRow In Me.GV.Rows
            custo = row.Cells(4).Value
            media = row.Cells(9).Value
            ' Rows whose cost is zero get 0,00 instead of a division.
            If (Convert.ToDouble(custo) <> "0,00") Then
                lucro = media / custo
                lucro = lucro * 100 ' 129%
                lucro = lucro - 100 '29
                row.Cells(10).Value = FormatNumber(lucro, 2)
            Else
                row.Cells(10).Value = "0,00"
                lucro = 0
                row.Cells(10).Value = FormatNumber(lucro, 2)
            End If

        Next
    End Sub
    ''' <summary>
    ''' Writes into column 11 the whole days between the date in hidden column 7 and today, so a
    ''' start date ten days ago yields 10.
    ''' </summary>
    Sub ContaDIas()
        Dim dias As Integer
        Dim datainicial As Date
        Dim datafinal As Date

        For Each row As DataGridViewRow In Me.GV.Rows
            dias = 0
            datainicial = row.Cells(7).Value
            ' Round-tripping Now through a short date string drops the time of day, so the count
            ' is made from midnight today.
            datafinal = FormatDateTime(Now, DateFormat.ShortDate)
            dias += DateDiff(DateInterval.Day, datainicial, datafinal).ToString

            row.Cells(11).Value = dias

        Next
    End Sub


    ''' <summary>
    ''' Runs after every grid load and on each cell entry, so colors are reapplied whenever the user
    ''' moves around the grid.
    ''' </summary>
    Sub ColoreGrid()
        'colorindo o gv
        Dim Dias As Integer
        Try
            For Each row As DataGridViewRow In Me.GV.Rows
                ' The Dias text is converted to an Integer; a value that cannot be converted
                ' raises an exception that silently ends the loop.
                Dias = row.Cells(11).Value.ToString.Trim


                row.Cells(9).Style.BackColor = Color.Aqua
                row.Cells(9).Style.ForeColor = Color.Black
                ' Rows under 90 days get a green Dias cell, and 90 or more get a red one.
                If Dias < 90 Then
                    row.Cells(11).Style.BackColor = Color.Green
                    row.Cells(11).Style.ForeColor = Color.White
                Else
                    row.Cells(11).Style.BackColor = Color.Red
                    row.Cells(11).Style.ForeColor = Color.White
                End If
            Next
        Catch ex As Exception
        End Try
    End Sub


    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs)
    End Sub
    ''' <summary>
    ''' Closes and then disposes the form, so it cannot be shown again.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
        Me.Dispose()
    End Sub
    Sub CarregaCategoria()
        Dim combo As New Configuracoes
        Dim idAutenticacao As String = MDIprincipal.lblIdAdmin.Text
        With cboCategoria
            .DataSource = combo.CategoriaProduto(idAutenticacao).WelroRenTbCategoriaProduto
            .ValueMember = "CategoriaProduto"
            .DisplayMember = "CategoriaProduto"
            .AutoCompleteMode = AutoCompleteMode.SuggestAppend
            .AutoCompleteSource = AutoCompleteSource.ListItems
        End With
    End Sub

    ''' <summary>
    ''' When CheckBox1 is checked all products are loaded; otherwise only the category chosen in the
    ''' combo.
    ''' </summary>
    Private Sub Button2_Click_1(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        If CheckBox1.Checked = True Then
            carregaGV()
        Else
            carregaGVCategoria()
        End If
    End Sub
    'impressão
    Private Sub Imprimir_Fornecedores()
        Try
            RelatorioTitulo = "Custo Médio do Produto"
            Dim Documento As New PrintDocument
            ' Relatorio is called once per page until it sets HasMorePages to False;
            ' Inicio_Impressao runs before each print run, including the preview.
            AddHandler Documento.PrintPage, AddressOf Relatorio
            AddHandler Documento.BeginPrint, AddressOf Inicio_Impressao
            Dim PrintPreview As New PrintPreviewDialog  'preview documento
            With PrintPreview
                .Document = Documento
                .WindowState = FormWindowState.Maximized
                .PrintPreviewControl.Zoom = 1.0
                .Text = RelatorioTitulo
                .ShowDialog()
            End With
        Catch ex As Exception
            MsgBox(ex.Message.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Tag 0 marks a row as not yet printed. Clearing every flag here lets a second run, such as
    ''' printing from the preview, start again from the first row.
    ''' </summary>
    Private Sub Inicio_Impressao(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs)
        For Each row As DataGridViewRow In Me.GV.Rows
            row.Cells(0).Tag = 0
        Next
        PaginaActual = 1
    End Sub
    Private Sub Relatorio(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        ' Despite its name, this holds the top margin and serves as the vertical base for every
        ' element on the page.
        Dim EsquerdaDaMargem As Single = e.MarginBounds.Top
        Dim DireitaDaMargem As Single = e.MarginBounds.Right
        Dim FundoDaMargem As Single = e.MarginBounds.Bottom
        Dim EsquerdaDaMargem1 As Single = e.MarginBounds.Left
        LinhaAtual = 0
        e.Graphics.DrawLine(CanetaDaImpressora, (EsquerdaDaMargem1 - 40), (FundoDaMargem + 15), (DireitaDaMargem + 20), (FundoDaMargem + 15))
        e.Graphics.DrawString("WelroRen - Peldavio Informática", FontePeldavio, Brushes.Black, 600, EsquerdaDaMargem + 50, New StringFormat)
        e.Graphics.DrawLine(CanetaDaImpressora, (EsquerdaDaMargem1 - 40), (EsquerdaDaMargem + 50) + 10, (DireitaDaMargem + 20), (EsquerdaDaMargem + 50) + 10)
        e.Graphics.DrawString(RelatorioTitulo.ToString, FonteTitulo, Brushes.Blue, EsquerdaDaMargem1, EsquerdaDaMargem + 80, New StringFormat)

        Dim pincel As SolidBrush = New SolidBrush(Color.LightGray)
        ' Grey band at a fixed y of 138 behind the column headers, starting 70 units left of the
        ' left margin.
        Dim rect As Rectangle = New Rectangle((EsquerdaDaMargem1 - 70), 138, (DireitaDaMargem + 50), 30)
        Dim regiao As Region = New Region(rect)
        e.Graphics.FillRegion(pincel, regiao)
        regiao.Dispose()
        pincel.Dispose()
        'cabeçalho
        e.Graphics.DrawString("Produto", FonteNegrito, Brushes.Black, (EsquerdaDaMargem1 - 60), EsquerdaDaMargem + 140, New StringFormat)
        e.Graphics.DrawString("Qdte.", FonteNegrito, Brushes.Black, (EsquerdaDaMargem1 + 295), EsquerdaDaMargem + 140, New StringFormat)
        e.Graphics.DrawString("Custo", FonteNegrito, Brushes.Black, (EsquerdaDaMargem1 + 350), EsquerdaDaMargem + 140, New StringFormat)
        e.Graphics.DrawString("Venda", FonteNegrito, Brushes.Black, (EsquerdaDaMargem1 + 430), EsquerdaDaMargem + 140, New StringFormat)
        e.Graphics.DrawString("Média", FonteNegrito, Brushes.Black, (EsquerdaDaMargem1 + 500), EsquerdaDaMargem + 140, New StringFormat)
        e.Graphics.DrawString("Lucro %", FonteNegrito, Brushes.Black, (EsquerdaDaMargem1 + 580), EsquerdaDaMargem + 140, New StringFormat)
        e.Graphics.DrawString("Dias", FonteNegrito, Brushes.Black, (EsquerdaDaMargem1 + 660), EsquerdaDaMargem + 140, New StringFormat)
        ' Rows fitting in the margin height at the normal font's height, less 32 for the header
        ' area; for example, a height of 900 with a line height of 15 gives 60 - 32 = 28 rows.
        LinhasPorPagina = ((e.MarginBounds.Height / FonteNormal.GetHeight(e.Graphics)) - 32)
        For Each row As DataGridViewRow In Me.GV.Rows


            ' The loop body runs at most once per row because the row's Tag is set to 1 inside it.
            ' Rows printed on earlier pages are skipped, and once the page is full the remaining
            ' rows wait for the next call.
            While LinhaAtual < LinhasPorPagina AndAlso row.Cells(0).Tag = 0
                ' Rows are spaced by the height of EspacoEntreLinhas and offset by 70 from the top
                ' margin, below the header band.
                PosicaoDaLinha = EsquerdaDaMargem + (LinhaAtual * EspacoEntreLinhas.GetHeight(e.Graphics))
                e.Graphics.DrawLine(CanetaDaImpressora, (EsquerdaDaMargem1 - 70), (PosicaoDaLinha + 65), (DireitaDaMargem + 70), (PosicaoDaLinha + 65))
                e.Graphics.DrawString(row.Cells(1).Value.ToString, FonteNormal, Brushes.Black, (EsquerdaDaMargem1 - 60), (PosicaoDaLinha + 70), New StringFormat)
                e.Graphics.DrawString(row.Cells(3).Value.ToString, FonteNormal, Brushes.Black, (EsquerdaDaMargem1 + 290), (PosicaoDaLinha + 70), New StringFormat)
                e.Graphics.DrawString(row.Cells(4).Value.ToString, FonteNormal, Brushes.Black, (EsquerdaDaMargem1 + 350), (PosicaoDaLinha + 70), New StringFormat)
                e.Graphics.DrawString(row.Cells(5).Value.ToString, FonteNormal, Brushes.Black, (EsquerdaDaMargem1 + 430), (PosicaoDaLinha + 70), New StringFormat)
                e.Graphics.DrawString(row.Cells(9).Value.ToString, FonteNormal, Brushes.Black, (EsquerdaDaMargem1 + 500), (PosicaoDaLinha + 70), New StringFormat)
                e.Graphics.DrawString(row.Cells(10).Value.ToString, FonteNormal, Brushes.Black, (EsquerdaDaMargem1 + 580), (PosicaoDaLinha + 70), New StringFormat)
                e.Graphics.DrawString(row.Cells(11).Value.ToString, FonteNormal, Brushes.Black, (EsquerdaDaMargem1 + 660), (PosicaoDaLinha + 70), New StringFormat)
                e.Graphics.DrawLine(CanetaDaImpressora, (EsquerdaDaMargem1 - 70), (PosicaoDaLinha + 65), (DireitaDaMargem + 70), (PosicaoDaLinha + 65))
                LinhaAtual += 1
                row.Cells(0).Tag = 1
            End While
        Next
        PaginaActual += 1
        ' A full page always requests another page, so Relatorio runs again and continues with the
        ' rows still flagged 0.
        If LinhaAtual >= LinhasPorPagina Then
            e.HasMorePages = True
        Else
            e.HasMorePages = False
        End If
    End Sub

    ''' <summary>
    ''' Only the preview is opened here; printing happens from the preview dialog.
    ''' </summary>
    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        Imprimir_Fornecedores()

    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox1.CheckedChanged

    End Sub

    ''' <summary>
    ''' Checking the box hides the category combo, matching Button2_Click, which ignores the combo
    ''' when the box is checked.
    ''' </summary>
    Private Sub CheckBox1_Click(sender As System.Object, e As System.EventArgs) Handles CheckBox1.Click
        If CheckBox1.Checked = True Then
            cboCategoria.Visible = False
        Else
            cboCategoria.Visible = True
        End If
    End Sub

    Private Sub Panel1_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint

    End Sub

    Private Sub GV_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles GV.CellContentClick

    End Sub

    ''' <summary>
    ''' Recolors the whole grid each time a cell gains focus.
    ''' </summary>
    Private Sub GV_CellEnter(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles GV.CellEnter
        ColoreGrid()
    End Sub
End Class
