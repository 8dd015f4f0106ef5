' Lists initial-stock records for a date range in the grid GV, either filtered by product name and
' supplier (Button1) or by the text in TextBox1 (Button3), and prints the listing through a print
' preview (Button2). Both loaders bind GV to a table from Configuracoes, rename its eight columns,
' then call somaQuantidadePrecoCusto before SomaColunaCusto, because the total reads the column 7
' subtotals that the first call writes. Printing relies on each row's Cells(0).Tag as a printed
' flag. Inicio_Impressao sets every flag to 0, and each Relatorio call draws the rows still at 0,
' up to one page's worth, and sets them to 1. The fields LinhaAtual, LinhasPorPagina, PaginaActual
' and RelatorioTitulo carry state between these print handlers.
Imports System.Drawing.Printing
Public Class RelatorioEstoqueInicial
    ''' <summary>
    ''' Shared Configuracoes instance used only by CarregaFornecedor; the two grid loaders each
    ''' create their own.
    ''' </summary>
    Dim cr As New Configuracoes
    Dim RelatorioTitulo As String
    Private LinhasPorPagina As Single = 0
    Private PosicaoDaLinha As Single = 0
    ''' <summary>
    ''' Row counter within the current page; Relatorio resets it to 0 at the start of every page.
    ''' </summary>
    Private LinhaAtual As Integer = 0
    ''' <summary>
    ''' Set to 1 by Inicio_Impressao and incremented once per printed page.
    ''' </summary>
    Private PaginaActual As Integer = 0
    Dim CanetaDaImpressora As New Pen(Color.Black, 1)


    Dim FonteNegrito As New Font("Arial", 9, FontStyle.Bold)
    Dim FontePeldavio As New Font("Arial", 7, FontStyle.Regular)
    Dim FonteTitulo As New Font("Arial", 15, FontStyle.Bold)
    Dim FonteRodape As New Font("Arial", 7)
    Dim FonteNormal As New Font("Arial", 7)
    ''' <summary>
    ''' Never used to draw text; only its height serves as the vertical pitch between printed rows,
    ''' while the row text uses the smaller FonteNormal.
    ''' </summary>
    Dim EspacoEntreLinhas As New Font("Arial", 15)
    ''' <summary>
    ''' Setting Checked in code does not raise Click, so CH1_Click does not run here and the panels
    ''' keep their designer visibility until the user clicks.
    ''' </summary>
    Private Sub RelatorioEstoqueInicial_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CH1.Checked = True
        CarregaFornecedor()

    End Sub
    ''' <summary>
    ''' ValueMember and DisplayMember are both "Nome", so cboFornecedor.Text, which carregaGV reads,
    ''' holds the supplier name; the supplier list is scoped by the company id shown in
    ''' MDIprincipal.lblIdAdmin.
    ''' </summary>
    Public Sub CarregaFornecedor()
        Dim wId_Empresa As String
        wId_Empresa = MDIprincipal.lblIdAdmin.Text

        cboFornecedor.DataSource = cr.Fornecedor(wId_Empresa).WelroRenTbFornecedor
        cboFornecedor.ValueMember = "Nome"
        cboFornecedor.DisplayMember = "Nome"

    End Sub
    Private Sub CH1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CH1.CheckedChanged

    End Sub

    ''' <summary>
    ''' CH1 and ch2 behave as an exclusive pair: checking one unchecks the other and swaps Panel2
    ''' and Panel3. Clicking a checked box only unchecks it and leaves the other as it is, so both
    ''' can end up unchecked.
    ''' </summary>
    Private Sub CH1_Click(sender As Object, e As EventArgs) Handles CH1.Click
        If CH1.Checked = True Then
            ch2.Checked = False
            Panel3.Visible = False
            Panel2.Visible = True
        End If
    End Sub

    Private Sub ch2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ch2.CheckedChanged

    End Sub

    Private Sub ch2_Click(sender As Object, e As EventArgs) Handles ch2.Click
        If ch2.Checked = True Then
            CH1.Checked = False
            Panel2.Visible = False
            Panel3.Visible = True
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        carregaGV()

    End Sub
    ''' <summary>
    ''' Writes quantity (column 3) times cost (column 4) into column 7 of each row; for example, 12
    ''' units at a cost of 2.50 give 30.00. The cell values are converted implicitly to Decimal.
    ''' </summary>
    Public Sub somaQuantidadePrecoCusto()
        Dim MMPrecoCtItens As Decimal
        Dim MMQtdeEstoqueItens As Decimal
        Dim MMPrecoCustoItens As Decimal
        Try
            Dim row As DataGridViewRow
            For Each row In GV.Rows
                ' A null cell throws, and the empty Catch ends the loop, leaving later rows
                ' without a subtotal.
                MMQtdeEstoqueItens = row.Cells(3).Value
                MMPrecoCustoItens = row.Cells(4).Value
                MMPrecoCtItens = MMQtdeEstoqueItens * MMPrecoCustoItens
                row.Cells(7).Value = MMPrecoCtItens
            Next row
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Uses TextBox1 together with the same two date boxes and the company id, but no supplier.
    ''' Column indices 0 to 7 assume the order of the returned table, and the subtotal and total
    ''' helpers depend on positions 3, 4 and 7.
    ''' </summary>
    Public Sub carregaGVporPeriodo()
        Try
            Dim wcr As New Configuracoes
            Dim wData As String
            Dim wData2 As String
            Dim wNome As String
            Dim wId_Empresa As String
            wData = txtData.Text
            wData2 = txtdata2.Text
            wNome = TextBox1.Text
            wId_Empresa = MDIprincipal.lblIdAdmin.Text
            With GV
                .DataSource = wcr.NovoRelatorioEstoqueInicialporCodigoBarras(wNome, wData, wData2, wId_Empresa).WelroRenTbNomeProduto
                .Columns(0).HeaderText = "Data"
                .Columns(0).Width = 80
                .Columns(1).HeaderText = "Prod."
                .Columns(1).Width = 200
                .Columns(2).HeaderText = "Cod.Bar"
                .Columns(2).Width = 100
                .Columns(3).HeaderText = "E-Ini."
                .Columns(3).Width = 50
                .Columns(4).HeaderText = "Custo"
                .Columns(4).Width = 70
                .Columns(5).HeaderText = "Venda"
                .Columns(5).Width = 70
                .Columns(6).HeaderText = "Promo"
                .Columns(6).Width = 70
                .Columns(7).HeaderText = "Sub Total"
                .Columns(7).Width = 100
            End With
            ' lbltotal shows the row count; it is not the money total, which goes to TextBox2.
            lbltotal.Text = GV.Rows.Count.ToString
            ' Must run before SomaColunaCusto, which sums the column 7 values written here.
            somaQuantidadePrecoCusto()
            Call SomaColunaCusto()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Product-name filter from TextBox3, the date range and the supplier name from cboFornecedor.
    ''' If the query or a column index fails, the exception is caught with nothing shown, and the
    ''' grid keeps whatever was set before the failure.
    ''' </summary>
    Public Sub carregaGV()
        Try
            Dim wcr As New Configuracoes
            Dim wNome As String
            Dim wData As String
            Dim wData2 As String
            Dim wNomeFornecedor As String
            Dim wId_Empresa As String
            wNome = TextBox3.Text
            wData = txtData.Text
            wData2 = txtdata2.Text
            wNomeFornecedor = cboFornecedor.Text
            wId_Empresa = MDIprincipal.lblIdAdmin.Text
            With GV
                .DataSource = wcr.NovoRelatorioEstoqueInicial(wNome, wData, wData2, wNomeFornecedor, wId_Empresa).WelroRenTbNomeProduto
                .Columns(0).HeaderText = "Data"
                .Columns(0).Width = 80
                .Columns(1).HeaderText = "Prod."
                .Columns(1).Width = 250
                .Columns(2).HeaderText = "Cod.Bar"
                .Columns(2).Width = 100
                .Columns(3).HeaderText = "Est.Ini."
                .Columns(3).Width = 50
                .Columns(4).HeaderText = "Custo"
                .Columns(4).Width = 70
                .Columns(5).HeaderText = "Venda"
                .Columns(5).Width = 70
                .Columns(6).HeaderText = "Promo"
                .Columns(6).Width = 70
                .Columns(7).HeaderText = "Sub Total"
                .Columns(7).Width = 100
            End With
            lbltotal.Text = GV.Rows.Count.ToString
            somaQuantidadePrecoCusto()
            Call SomaColunaCusto()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Adds column 7 of every row and shows the sum with two decimals; for example, subtotals 30
    ''' and 12.5 display as 42.50, with the separator of the current culture.
    ''' </summary>
    Public Sub SomaColunaCusto()
        Dim soma As Decimal
        Try
            For Each row As DataGridViewRow In GV.Rows
                soma += row.Cells(7).Value
            Next

            TextBox2.Text = CStr(soma)
            TextBox2.Text = FormatNumber(TextBox2.Text, 2)
        Catch ex As Exception


        End Try
    End Sub

    ''' <summary>
    ''' The preview dialog raises BeginPrint and then PrintPage once per page. Printing from inside
    ''' the preview runs the same sequence again, and the BeginPrint reset makes that run start from
    ''' the first row.
    ''' </summary>
    Private Sub Imprimir_Fornecedores()

        Try


            RelatorioTitulo = "Quantidade de Estoque Inicial"

            ' A fresh PrintDocument is created on each call, so the handlers are never attached
            ' twice to the same document.
            Dim PD As New Printing.PrintDocument()
            AddHandler PD.PrintPage, AddressOf Relatorio
            AddHandler PD.BeginPrint, AddressOf Inicio_Impressao
            Dim pDsave As New PrintPreviewDialog
            With pDsave
                .Document = PD
                .WindowState = FormWindowState.Maximized
                .PrintPreviewControl.Zoom = 1
                .Text = RelatorioTitulo
                .ShowDialog()
            End With
        Catch ex As Exception
            MsgBox(ex.Message.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Tag 0 means the row is still to be printed. Without this reset, a second pass such as
    ''' printing after previewing would find every row at 1 and produce a page with headers only.
    ''' </summary>
    Private Sub Inicio_Impressao(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs)
        Dim Linha As DataGridViewRow


        For Each Linha In GV.Rows
            Linha.Cells(0).Tag = 0
        Next
        PaginaActual = 1
    End Sub

    ''' <summary>
    ''' Draws a single page: footer rule, header text, title, grey caption band and column names,
    ''' then as many pending rows as fit. Column 7, the subtotal, is not printed.
    ''' </summary>
    Private Sub Relatorio(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Dim MargemEsquerda, MargemTopo, MargemDireita, MargemRodape As Single

        MargemTopo = e.MarginBounds.Top
        MargemDireita = e.MarginBounds.Right
        MargemRodape = e.MarginBounds.Bottom
        MargemEsquerda = e.MarginBounds.Left

        LinhaAtual = 0

        e.Graphics.DrawLine(CanetaDaImpressora, MargemEsquerda - 40, MargemRodape + 15, MargemDireita + 20, MargemRodape + 15)
        e.Graphics.DrawString("WelroRen - Peldavio Solution", FontePeldavio, Brushes.Black, 600, 50, New StringFormat)

        e.Graphics.DrawLine(CanetaDaImpressora, MargemEsquerda - 40, 60, MargemDireita + 20, 60)
        e.Graphics.DrawString(RelatorioTitulo.ToString, FonteTitulo, Brushes.Blue, MargemEsquerda, 80, New StringFormat)

        '==== CRIANDO A TABELA =====
        Dim corDeFundo As New SolidBrush(Drawing.Color.LightGray)
        ' The third argument is a width, not a right edge; with left 100 and right 750 the band
        ' starts at x 60 and is 710 wide, ending at 770.
        Dim caixaDeFundo As New Rectangle(CInt(MargemEsquerda - 40), 135, CInt(MargemDireita - 40), 30)
        Dim regiaoDeFundo As New Region(caixaDeFundo)
        e.Graphics.FillRegion(corDeFundo, regiaoDeFundo)
        e.Graphics.DrawRectangle(CanetaDaImpressora, MargemEsquerda - 40, 135, MargemDireita - 40, 30)
        'COLUNAS DA TABELA
        e.Graphics.DrawString("Data", FonteNegrito, Brushes.Black, MargemEsquerda - 35, 142, New StringFormat)
        e.Graphics.DrawString("Produto", FonteNegrito, Brushes.Black, MargemEsquerda + 50, 142, New StringFormat)
        e.Graphics.DrawString("Cod.Bar.", FonteNegrito, Brushes.Black, MargemEsquerda + 290, 142, New StringFormat)
        e.Graphics.DrawString("Est.Ini.", FonteNegrito, Brushes.Black, MargemEsquerda + 370, 142, New StringFormat)
        e.Graphics.DrawString("Custo.", FonteNegrito, Brushes.Black, MargemEsquerda + 440, 142, New StringFormat)
        e.Graphics.DrawString("Venda.", FonteNegrito, Brushes.Black, MargemEsquerda + 530, 142, New StringFormat)
        e.Graphics.DrawString("Promo.", FonteNegrito, Brushes.Black, MargemEsquerda + 600, 142, New StringFormat)
        '=============================
        LinhasPorPagina = e.MarginBounds.Height / FonteNormal.GetHeight(e.Graphics) - 50

        For Each Linha As DataGridViewRow In GV.Rows

            ' Acts as an If for each row: once the row is drawn its Tag becomes 1, so the loop
            ' body runs at most once. Rows found after the page is full keep Tag 0 for the next
            ' page.
            Do While LinhaAtual < LinhasPorPagina AndAlso Linha.Cells(0).Tag = 0

                ' The row pitch is the 15-point height, about 23 units, so row 0 lands at top
                ' margin plus 70 (170 with a top margin of 100), just below the caption band at
                ' 135 to 165.
                PosicaoDaLinha = MargemTopo + (LinhaAtual * EspacoEntreLinhas.GetHeight(e.Graphics))
                e.Graphics.DrawLine(CanetaDaImpressora, MargemEsquerda - 40, PosicaoDaLinha + 65, MargemDireita + 20, PosicaoDaLinha + 65)

                Dim wData As Object
                wData = Linha.Cells(0).Value.ToString 'lembrar que cells(0) é a primeira coluna do gridView
                ' The cell text must parse as a date in the current culture for FormatDateTime to
                ' produce the short date.
                wData = FormatDateTime(wData, DateFormat.ShortDate)
                e.Graphics.DrawString(wData, FonteNormal, Brushes.Black, MargemEsquerda - 35, PosicaoDaLinha + 70, New StringFormat)
                e.Graphics.DrawString(Linha.Cells(1).Value.ToString, FonteNormal, Brushes.Black, MargemEsquerda + 50, PosicaoDaLinha + 70, New StringFormat)
                e.Graphics.DrawString(Linha.Cells(2).Value.ToString, FonteNormal, Brushes.Black, MargemEsquerda + 290, PosicaoDaLinha + 70, New StringFormat)
                e.Graphics.DrawString(Linha.Cells(3).Value.ToString, FonteNormal, Brushes.Black, MargemEsquerda + 370, PosicaoDaLinha + 70, New StringFormat)
                e.Graphics.DrawString(Linha.Cells(4).Value.ToString, FonteNormal, Brushes.Black, MargemEsquerda + 440, PosicaoDaLinha + 70, New StringFormat)
                e.Graphics.DrawString(Linha.Cells(5).Value.ToString, FonteNormal, Brushes.Black, MargemEsquerda + 530, PosicaoDaLinha + 70, New StringFormat)
                e.Graphics.DrawString(Linha.Cells(6).Value.ToString, FonteNormal, Brushes.Black, MargemEsquerda + 600, PosicaoDaLinha + 70, New StringFormat)

                e.Graphics.DrawLine(CanetaDaImpressora, MargemEsquerda - 40, PosicaoDaLinha + 65, MargemDireita + 20, PosicaoDaLinha + 65)

                LinhaAtual += 1

                ' Marks the row as printed so that later pages and the HasMorePages scan skip it.
                Linha.Cells(0).Tag = 1

            Loop
        Next Linha

        PaginaActual += 1

        ' Another page is requested only while some row is still unprinted (Tag 0).
        e.HasMorePages = False
        For Each Linha As DataGridViewRow In GV.Rows
            If Linha.Cells(0).Tag = 0 Then e.HasMorePages = True
        Next

    End Sub

    ''' <summary>
    ''' Prints whatever GV currently holds, whichever of the two loaders filled it.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Imprimir_Fornecedores()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        carregaGVporPeriodo()

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Close()
        Me.Dispose()

    End Sub
End Class
