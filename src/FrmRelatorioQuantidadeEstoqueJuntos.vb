' Loads a stock report for the admin id shown on the main MDI form into the grid GV, then fills
' two derived columns: quantity times cost into column 6 and quantity times sale price into column
' 7. It also writes three totals into text boxes. Printing uses a PrintDocument shown in a
' maximized preview. BeginPrint marks every row's column-0 Tag as 0, and each PrintPage call draws
' rows still marked 0 and sets them to 1 until none are left. The page footer reads TextBox2 and
' TextBox1, so the sums from carregaGV must have run before printing.
Imports System.Drawing.Printing
Public Class FrmRelatorioQuantidadeEstoqueJuntos
    Dim CR As New Configuracoes
    Dim RelatorioTitulo As String
    ''' <summary>
    ''' Recomputed at the start of every printed page from the margin height, so it is only
    ''' meaningful inside Relatorio.
    ''' </summary>
    Dim LinhasPorPagina As Single = 0
    Dim PosicaoDaLinha As Single = 0
    ''' <summary>
    ''' Count of rows drawn on the current page; Relatorio resets it to 0 for each page and uses it
    ''' both for vertical position and for the page-full check.
    ''' </summary>
    Dim LinhaAtual As Integer = 0
    Dim PaginaActual As Integer = 0
    Dim CanetaDaImpressora As New System.Drawing.Pen(System.Drawing.Color.Black, 1)
    Dim FonteNegrito As New System.Drawing.Font("Arial", 9, System.Drawing.FontStyle.Bold)
    Dim FontePeldavio As New System.Drawing.Font("Arial", 7, System.Drawing.FontStyle.Regular)
    Dim FonteTitulo As New System.Drawing.Font("Arial", 15, System.Drawing.FontStyle.Bold)
    Dim FonteRodape As New System.Drawing.Font("Arial", 7)
    Dim FonteNormal As New System.Drawing.Font("Arial", 9)
    ''' <summary>
    ''' Used only for its height, which sets the vertical pitch between printed rows.
    ''' </summary>
    Dim EspacoEntreLinhas As New System.Drawing.Font("Arial", 15)

    Private Sub FrmRelatorioQuantidadeEstoque_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        carregaGV()
    End Sub
    ''' <summary>
    ''' Column indexes 1 to 7 depend on the column order of the bound data; column 0 is not renamed
    ''' and serves as the selection/print-flag column.
    ''' </summary>
    Sub carregaGV() 'carrega o Grid
        Dim idAdmin As String
        idAdmin = MDIprincipal.lblIdAdmin.Text
        With GV
            .DataSource = CR.NovoRelatorioTotalQuantidade(idAdmin).WelroRenVwEstoqueProdutosJuntos
            .Columns(1).HeaderText = "Produto"
            .Columns(1).Width = 300
            .Columns(2).HeaderText = "Quat."
            .Columns(2).Width = 40
            .Columns(3).HeaderText = "Custo"
            .Columns(3).Width = 80
            .Columns(4).HeaderText = "Venda"
            .Columns(4).Width = 80
            .Columns(5).HeaderText = "Promo"
            .Columns(5).Width = 80
            .Columns(6).HeaderText = "SubTotalCusto"
            .Columns(6).Width = 80
            .Columns(7).HeaderText = "SubTotalVenda"
            .Columns(7).Width = 80
        End With
        ColoreGrid()
        ' Order matters: the two per-row products must fill columns 6 and 7 before
        ' SomaColunaEstoqueVenda and SomaColunaEstoque add those columns up, otherwise the totals
        ' would read empty cells.
        somaQuantidadePrecoCusto()
        somaQuantidadePrecoVenda()
        SomaColunaEstoqueVenda()
        SomaColunaEstoque()
        SomaQuantidadeNumero()
    End Sub
    Sub somaQuantidadePrecoVenda()
        Dim resultado As Decimal
        Dim preco As Decimal
        Dim quantidade As Integer
        Dim quantidade_tipo As Decimal
        Dim Baixa_acao As String
        Try
            For Each linha As DataGridViewRow In GV.Rows
                ' ValorOuZero turns Nothing, DBNull or empty text into 0; for example quantity 3
                ' and price 12.50 give 37.50 in column 7. An exception leaves the loop, so rows
                ' after a failing one keep their old value.
                quantidade = CInt(ValorOuZero(linha.Cells(2).Value))
                preco = CDec(ValorOuZero(linha.Cells(4).Value))
                resultado = quantidade * preco
                linha.Cells(7).Value = resultado
                linha.Cells(7).Style.ForeColor = Color.Green
            Next
        Catch ex As Exception

        End Try


    End Sub
    ''' <summary>
    ''' Same calculation as somaQuantidadePrecoVenda but with the cost in column 3, written to
    ''' column 6, which the printout shows as SubTotal and SomaColunaEstoque totals.
    ''' </summary>
    Sub somaQuantidadePrecoCusto()
        Dim resultado As Decimal
        Dim preco As Decimal
        Dim quantidade As Integer
        Dim quantidade_tipo As Decimal
        Dim Baixa_acao As String
        Try
            For Each linha As DataGridViewRow In GV.Rows
                quantidade = CInt(ValorOuZero(linha.Cells(2).Value))
                preco = CDec(ValorOuZero(linha.Cells(3).Value))
                resultado = quantidade * preco
                linha.Cells(6).Value = resultado
            Next
        Catch ex As Exception

        End Try


    End Sub
    Sub SomaQuantidadeNumero()
        Dim resultado As Decimal
        Dim valor As Decimal
        Try
            For Each linha As DataGridViewRow In GV.Rows
                valor = CDec(ValorOuZero(linha.Cells(2).Value))
                resultado = resultado + valor
                ' The text box is rewritten on every row, so it ends holding the running sum of
                ' the last row reached; with no rows it keeps its previous text.
                TextBox2.Text = resultado
            Next
        Catch ex As Exception

        End Try
    End Sub
    Sub ColoreGrid()
        For Each linha As DataGridViewRow In GV.Rows
            linha.Cells(6).Style.BackColor = Color.Green
            linha.Cells(7).Style.BackColor = Color.Red
        Next
    End Sub
    ''' <summary>
    ''' Adds column 7 (quantity times sale price) into TextBox3; it reads values already set by
    ''' somaQuantidadePrecoVenda instead of passing them through ValorOuZero.
    ''' </summary>
    Sub SomaColunaEstoqueVenda()

        Dim resultado As Decimal
        Dim valor As Decimal
        Try
            For Each linha As DataGridViewRow In GV.Rows
                valor = CDec(linha.Cells(7).Value)
                resultado = resultado + valor
                TextBox3.Text = resultado
            Next
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Adds column 6 (quantity times cost) into TextBox1, the value printed as the stock total in
    ''' every page footer.
    ''' </summary>
    Sub SomaColunaEstoque()
        Dim resultado As Decimal
        Dim valor As Decimal
        Try
            For Each linha As DataGridViewRow In GV.Rows
                valor = CDec(linha.Cells(6).Value)
                resultado = resultado + valor
                TextBox1.Text = resultado
            Next
        Catch ex As Exception

        End Try
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The form is disposed before Close is called on it.
        Dispose()
        Me.Close()
    End Sub

    Private Sub ReportViewer1_Load(sender As Object, e As EventArgs)

    End Sub
    ''' <summary>
    ''' Sets the title used by both the preview window and the page header, wires the two print
    ''' events, and blocks in ShowDialog until the preview closes; any exception is shown in a
    ''' message box.
    ''' </summary>
    Private Sub Imprimir_Fornecedores()
        Try
            'é o nome do cabeçalho
            RelatorioTitulo = "Quantidade de Estoque"
            'Cria uma nova instância na impressora
            Dim ImprimirRelatorio As New PrintDocument()
            'chama a sub para gerar o resultado na impressora
            AddHandler ImprimirRelatorio.PrintPage, AddressOf Relatorio
            AddHandler ImprimirRelatorio.BeginPrint, AddressOf Inicio_Impressao
            ' Instancia uma nova PreviewDialog  
            Dim ImprimirPreview As New PrintPreviewDialog()
            With ImprimirPreview
                .Document = ImprimirRelatorio
                .WindowState = FormWindowState.Maximized
                .PrintPreviewControl.Zoom = 1.0
                .Text = RelatorioTitulo
                ' Amostra o relatório  
                .ShowDialog()
            End With
            ' Disposal happens only after ShowDialog returns, so the document stays alive while
            ' the preview renders or prints pages.
            ImprimirPreview.Dispose()
            ImprimirRelatorio.Dispose()
        Catch ex As Exception
            MsgBox(ex.Message.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' BeginPrint fires at the start of each print job, including the one started from the
    ''' preview's print button, so clearing every Tag here lets all rows be drawn again.
    ''' </summary>
    Private Sub Inicio_Impressao(ByVal sender As System.Object, ByVal e As PrintEventArgs)
        For Each linha As DataGridViewRow In GV.Rows
            linha.Cells(0).Tag = 0
        Next
        'define a primeira página
        PaginaActual = 1
    End Sub
    Private Sub Relatorio(ByVal sender As System.Object, ByVal e As PrintPageEventArgs) 'imprime o grid
        ' EsquerdaME holds the top margin and BordaSuperior the left margin; the code below uses
        ' them in exactly that way.
        Dim EsquerdaME As Single = e.MarginBounds.Top
        Dim DireitaMD As Single = e.MarginBounds.Right
        Dim BaixoMB As Single = e.MarginBounds.Bottom
        Dim BordaSuperior As Single = e.MarginBounds.Left
        LinhaAtual = 0
        ' Footer rule and totals sit 15 and 20 units below the bottom margin, outside the area
        ' used for rows.
        e.Graphics.DrawLine(CanetaDaImpressora, BordaSuperior - 40, BaixoMB + 15, DireitaMD + 20, BaixoMB + 15)
        e.Graphics.DrawString("Quantidade de Peças:  " & TextBox2.Text & "      Total de Estoque :  " & TextBox1.Text, FonteRodape, System.Drawing.Brushes.Black, BordaSuperior + 270, BaixoMB + 20, New StringFormat())
        e.Graphics.DrawString("WelroRen - Peldavio Solution", FontePeldavio, System.Drawing.Brushes.Black, 600, 50, New StringFormat())
        e.Graphics.DrawLine(CanetaDaImpressora, BordaSuperior - 40, 60, DireitaMD + 20, 60)
        e.Graphics.DrawString(RelatorioTitulo.ToString(), FonteTitulo, System.Drawing.Brushes.Blue, BordaSuperior, 80, New StringFormat())
        Dim Sombreado As New SolidBrush(Color.LightGray)
        ' Shaded header band at y 135, 30 units high, with the column captions drawn 7 units
        ' inside it.
        Dim Retangulo As Rectangle = New Rectangle(CInt(BordaSuperior - 40), 135, CInt(DireitaMD - 40), 30)
        Dim Regiao As Region = New Region(Retangulo)
        e.Graphics.FillRegion(Sombreado, Regiao)
        Regiao.Dispose()
        Sombreado.Dispose()
        e.Graphics.DrawRectangle(CanetaDaImpressora, BordaSuperior - 40, 135, DireitaMD - 40, 30)
        e.Graphics.DrawString("Produto", FonteNegrito, System.Drawing.Brushes.Black, BordaSuperior - 35, 142, New StringFormat())
        e.Graphics.DrawString("Quant", FonteNegrito, System.Drawing.Brushes.Black, BordaSuperior + 300, 142, New StringFormat())
        e.Graphics.DrawString("Custo", FonteNegrito, System.Drawing.Brushes.Black, BordaSuperior + 400, 142, New StringFormat())
        e.Graphics.DrawString("Venda", FonteNegrito, System.Drawing.Brushes.Black, BordaSuperior + 500, 142, New StringFormat())
        e.Graphics.DrawString("SubTotal", FonteNegrito, System.Drawing.Brushes.Black, BordaSuperior + 580, 142, New StringFormat())
        ' Rows per page is margin height divided by the normal font height, minus 32 lines
        ' reserved for the header; for example a 900-unit margin height with a 15-unit font height
        ' gives 900 / 15 - 32 = 28 rows.
        LinhasPorPagina = e.MarginBounds.Height / FonteNormal.GetHeight(e.Graphics) - 32
        For Each linha As DataGridViewRow In GV.Rows
            ' The Tag check makes the body run at most once per row, because the row is flagged 1
            ' right after drawing. The page check stops drawing when the page is full, and later
            ' rows stay 0 for the next page.
            While LinhaAtual < LinhasPorPagina AndAlso linha.Cells(0).Tag = 0
                ' Vertical spacing uses the larger EspacoEntreLinhas height, while the row limit
                ' above is based on FonteNormal. The offsets of +65 and +70 push rows below the
                ' header band.
                PosicaoDaLinha = EsquerdaME + (LinhaAtual * EspacoEntreLinhas.GetHeight(e.Graphics))
                e.Graphics.DrawLine(CanetaDaImpressora, BordaSuperior - 40, PosicaoDaLinha + 65, DireitaMD + 20, PosicaoDaLinha + 65)
                e.Graphics.DrawString(linha.Cells(1).Value.ToString, FonteNormal, System.Drawing.Brushes.Black, BordaSuperior - 35, PosicaoDaLinha + 70, New StringFormat())
                e.Graphics.DrawString(linha.Cells(2).Value.ToString, FonteNormal, System.Drawing.Brushes.Black, BordaSuperior + 300, PosicaoDaLinha + 70, New StringFormat())
                e.Graphics.DrawString(linha.Cells(3).Value.ToString, FonteNormal, System.Drawing.Brushes.Black, BordaSuperior + 400, PosicaoDaLinha + 70, New StringFormat())
                e.Graphics.DrawString(linha.Cells(4).Value.ToString, FonteNormal, System.Drawing.Brushes.Black, BordaSuperior + 500, PosicaoDaLinha + 70, New StringFormat())
                ' The printed SubTotal column is the cost subtotal from column 6; the sale
                ' subtotal in column 7 is not printed.
                e.Graphics.DrawString(linha.Cells(6).Value.ToString, FonteNormal, System.Drawing.Brushes.Black, BordaSuperior + 580, PosicaoDaLinha + 70, New StringFormat())
                e.Graphics.DrawLine(CanetaDaImpressora, BordaSuperior - 40, PosicaoDaLinha + 65, DireitaMD + 20, PosicaoDaLinha + 65)
                LinhaAtual += 1
                linha.Cells(0).Tag = 1
            End While
        Next
        PaginaActual += 1
        ' Another page is requested only while some row is still flagged 0.
        If HaLinhasPendentes() Then
            e.HasMorePages = True
        Else
            e.HasMorePages = False
        End If
    End Sub
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Imprimir_Fornecedores()
    End Sub
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Collects the product names of rows whose column-0 value converts to True and appends
        ' them to txtCompra. It never clears the box, so repeated clicks add the names again.
        Dim selecao As String
        Dim Prod As String
        Try
            For Each linha As DataGridViewRow In GV.Rows
                'os dados ficam dentro das celulas
                selecao = linha.Cells(0).Value
                ' An empty value is treated as unchecked so that the If below can convert it to a
                ' Boolean.
                If selecao = "" Then
                    selecao = False
                End If
                If selecao Then
                    Prod = linha.Cells(1).Value
                    txtCompra.Text = txtCompra.Text & "Produto: - " & Prod & vbNewLine
                End If
            Next
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Returns a boxed Integer 0 for missing values and otherwise the original object unchanged,
    ''' leaving the numeric conversion to the caller.
    ''' </summary>
    Private Function ValorOuZero(ByVal valor As Object) As Object
        If valor Is Nothing OrElse IsDBNull(valor) OrElse valor.ToString = "" Then
            Return 0
        End If
        Return valor
    End Function
    ''' <summary>
    ''' Used after each page to decide HasMorePages; it returns True as soon as it finds a row whose
    ''' Tag is still 0.
    ''' </summary>
    Private Function HaLinhasPendentes() As Boolean
        For Each linha As DataGridViewRow In GV.Rows
            If linha.Cells(0).Tag = 0 Then
                Return True
            End If
        Next
        Return False
    End Function
    Sub gravaLog()
    End Sub
End Class
