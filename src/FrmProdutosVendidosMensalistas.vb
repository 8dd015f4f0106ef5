Public Class FrmProdutosVendidosMensalistas

    Dim cr As New Configuracoes
    Private RelatorioTitulo As String ' Título do relatório
    Private LinhasPorPagina As Single = 0 ' número de linhas por página
    Private PosicaoDaLinha As Single = 0 ' posição para imprimir uma linha
    ''' <summary>
    ''' This is reset to 0 at the start of every page and counts the rows drawn on that page.
    ''' </summary>
    Private LinhaAtual As Int32 = 0 ' número da linha actual
    ''' <summary>
    ''' This is set to 1 in Inicio_Impressao and incremented after each page is drawn.
    ''' </summary>
    Private PaginaActual As Int32 = 0 ' número de página actual
    Private CanetaDaImpressora As Pen = New Pen(Color.Black, 1) ' caneta para imprimir
    Private FonteNegrito As Drawing.Font = New Drawing.Font("Arial", 9, FontStyle.Bold) ' esta é utilizada no rodapé e cabeçalhos das colunas
    Private FontePeldavio As Drawing.Font = New Drawing.Font("Arial", 7, FontStyle.Regular)
    Private FonteTitulo As Drawing.Font = New Drawing.Font("Arial", 15, FontStyle.Bold) ' para o Titulo
    Private FonteRodape As Drawing.Font = New Drawing.Font("Arial", 7) ' esta é utilizada no rodapé
    Private FonteNormal As Drawing.Font = New Drawing.Font("Arial", 9) ' é o tamanho do texto na linha
    Private EspacoEntreLinhas As Drawing.Font = New Drawing.Font("Arial", 15)


    Private Sub FrmProdutosVendidosMensalistas_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Public Sub CarregaGV()
        Dim data1 As String = Me.data1.Text
        Dim data2 As String = Me.data2.Text
        Dim prod As String = Me.txtProduto.Text
        Try

            Dim lojaMaster As String
            ' The store id is read from the main MDI form's label, so that form must already be
            ' loaded.
            lojaMaster = MDIprincipal.lblIdAdmin.Text

            With gv
                ' The grid is rebound on every search. The column indexes below, the sums (3 and
                ' 4) and Relatorio (1 to 5) all depend on the column order of this table.
                .DataSource = cr.BuscaProdutosVendidosMensalistasSimples(data1, data2, prod, lojaMaster).WelroRenTbMensalista
                .Columns(0).Width = 40
                .Columns(0).HeaderText = "ID"
                .Columns(1).Width = 100
                .Columns(1).HeaderText = "Data Saída"
                .Columns(2).Width = 380
                .Columns(2).HeaderText = "Produto"
                .Columns(3).Width = 60
                .Columns(3).HeaderText = "Qtde."
                .Columns(4).Width = 60
                .Columns(4).HeaderText = "Preço"
                .Columns(5).Width = 120
                .Columns(5).HeaderText = "Cod.Barras"

            End With
        Catch ex As Exception
            gv.DataSource = Nothing
            MsgBox(ex.Message.ToString)
        End Try
        ' The totals run after the Try even when loading fails, so they sum whatever rows the grid
        ' still holds.
        SomaProdução()
        SomaProduçãoValorVendido()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        MyBase.Dispose()
        Me.Close()
    End Sub
    Public Sub SomaProdução()
        Dim Soma As Decimal
        Try
            For Each linha As DataGridViewRow In (Me.gv.Rows)
                ' A cell that does not convert to a number stops the loop, and the Catch clears
                ' TextBox1.
                Soma += linha.Cells(3).Value
            Next
            TextBox1.Text = Soma

        Catch ex As Exception
            TextBox1.Text = ""
            MsgBox(ex.Message.ToString)
        End Try
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        CarregaGV()
    End Sub

    Public Sub SomaProduçãoValorVendido()
        Dim Soma As Decimal
        Try
            For Each linha As DataGridViewRow In (Me.gv.Rows)
                ' This adds the Preço column as stored, one value per row, and never multiplies it
                ' by the quantity.
                Soma += linha.Cells(4).Value
            Next

            ' The trip through FormatNumber's string rounds to two places, so 10.456 becomes
            ' 10.46.
            Soma = FormatNumber(Soma, 2)

            txtValorTotal.Text = Soma

        Catch ex As Exception
            txtValorTotal.Text = ""
            MsgBox(ex.Message.ToString)
        End Try
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Imprimir_Fornecedores()
    End Sub

    Private Sub Imprimir_Fornecedores()
        Try

            ' Configura o título do relatório
            Me.RelatorioTitulo = "Produtos Vendidos Mensalistas"

            ' encarrega-se de gerar o documento que deverá ser mandado para a impressora
            '----------------------------------------------------------------------------
            Dim documento As New Drawing.Printing.PrintDocument
            ' PrintPage is raised once per page for as long as HasMorePages is left True.
            AddHandler documento.PrintPage, AddressOf Relatorio
            AddHandler documento.BeginPrint, AddressOf Inicio_Impressao


            ' O primeiro passo é definir algumas propriedades do relatório 
            '-------------------------------------------------------------
            Dim relatório As New PrintPreviewDialog
            ' ShowDialog blocks until the preview window is closed, and pages are rendered through
            ' the handlers above.
            With relatório

                ' Indica que documento é que se deseja imprimir
                .Document = documento

                ' maximize the print preview dialog:
                .WindowState = FormWindowState.Maximized

                ' Show the print preview dialog's print preview control 
                ' in it's original size:
                .PrintPreviewControl.Zoom = 1.0

                ' muda-lhe o nome
                .Text = RelatorioTitulo

                ' Mostra o relatório
                '-------------------
                .ShowDialog()
            End With
            relatório.Dispose()
            documento.Dispose()

        Catch ex As Exception
            ' em caso de erro indica qual foi o erro
            MsgBox(ex.Message.ToString)

        End Try
    End Sub

    Private Sub Inicio_Impressao(sender As Object, e As System.Drawing.Printing.PrintEventArgs)
        ' marca todas as linhas da gridview para irem para a impressora
        '--------------------------------------------------------------
        Dim row As DataGridViewRow
        ' BeginPrint fires before the first page of each print job, so the preview and a later
        ' print from it both start here. Without this reset, a second job would find every row
        ' already marked as printed.
        For Each row In gv.Rows
            row.Cells(0).Tag = 0
        Next row

        ' inicia o contador da página
        '----------------------------
        Me.PaginaActual = 1
    End Sub

    Private Sub Relatorio(sender As Object, e As System.Drawing.Printing.PrintPageEventArgs)


        '__________________________________________________________________
        ' inicia-se calculando as margens do relatório
        Dim MargemSuperior As Single = e.MarginBounds.Top
        ' MarginBounds comes in hundredths of an inch, so the fixed offsets below, such as -40 and
        ' +65, are in the same units.
        Dim MargemDireita As Single = e.MarginBounds.Right
        Dim MargemInferior As Single = e.MarginBounds.Bottom
        Dim MargemEsquerda As Single = e.MarginBounds.Left

        ' Em relatórios (impressos), cada folha tem inicio na posição zero, por isso é que 
        ' cada relatório começa com o contador de linhas a zero. 
        '-------------------------------------------------------

        Me.LinhaAtual = 0


        'informação de rodapé
        e.Graphics.DrawString("Total de Unidades :  " & Me.TextBox1.Text, FonteNegrito, Brushes.Black, MargemDireita - 125, MargemInferior + 35, New StringFormat)
        ' The footer is drawn below the bottom margin, inside the page's margin area.
        e.Graphics.DrawLine(Me.CanetaDaImpressora, MargemEsquerda - 40, MargemInferior + 15, MargemDireita + 20, MargemInferior + 15)
        e.Graphics.DrawString("Impresso em " & System.DateTime.Now.ToString, FonteRodape, Brushes.Black, MargemDireita - 135, MargemInferior + 20, New StringFormat)
        e.Graphics.DrawString("Página : " & CStr(Me.PaginaActual), FonteRodape, Brushes.Black, MargemEsquerda + 270, MargemInferior + 20, New StringFormat)


        ' Imprime linha superior
        '-----------------------
        e.Graphics.DrawString("WelroRen - Peldavio Solution", FontePeldavio, Brushes.Black, 600, 50, New StringFormat)
        e.Graphics.DrawLine(Me.CanetaDaImpressora, MargemEsquerda - 40, 60, MargemDireita + 20, 60)
        e.Graphics.DrawString(Me.data1.Text & " até " & Me.data2.Text, FonteNormal, Brushes.Blue, 500, 110, New StringFormat)
        e.Graphics.DrawString(Me.RelatorioTitulo.ToString, FonteTitulo, Brushes.Blue, MargemEsquerda, 80, New StringFormat)
        e.Graphics.DrawString("Produto - " & Me.txtProduto.Text, FonteNormal, Brushes.Blue, 100, 110, New StringFormat)

        '__________________________________________________________________
        ' Imprime o cabeçalho das colunas
        ' cria um "rectangulo" que vai conter a imagem, cor do interior e da borda
        Dim brush As SolidBrush = New SolidBrush(Color.LightGray)
        ' The width is MargemDireita - 40, so with a left margin of 100 and a right of 750 the box
        ' runs from x 60 to 770.
        Dim rectangulo As Rectangle = New Rectangle(MargemEsquerda - 40, 135, MargemDireita - 40, 30)
        Dim region As Region = New Region(rectangulo)
        e.Graphics.FillRegion(brush, region)

        e.Graphics.DrawRectangle(CanetaDaImpressora, MargemEsquerda - 40, 135, MargemDireita - 40, 30) ' prepara o rectangulo
        e.Graphics.DrawString("Data", FonteNegrito, Brushes.Black, MargemEsquerda - 35, 142, New StringFormat)
        e.Graphics.DrawString("Produto", FonteNegrito, Brushes.Black, MargemEsquerda + 70, 142, New StringFormat)
        e.Graphics.DrawString("Qtde.", FonteNegrito, Brushes.Black, MargemEsquerda + 357, 142, New StringFormat)
        e.Graphics.DrawString("Valor", FonteNegrito, Brushes.Black, MargemEsquerda + 450, 142, New StringFormat)
        e.Graphics.DrawString("Cod.Barras", FonteNegrito, Brushes.Black, MargemEsquerda + 520, 142, New StringFormat)

        '__________________________________________________________________
        ' calcula o número de linhas por pagina
        Me.LinhasPorPagina = (e.MarginBounds.Height / FonteNormal.GetHeight(e.Graphics)) - 30

        ' imprime todas as linhas que couberem por cada página
        '----------------------------------------------------
        For Each row As DataGridViewRow In gv.Rows
            ' A row prints only while its first cell's Tag is 0 and the page still has room.
            ' Setting the Tag to 1 below ends the While after one pass, so each row is drawn once,
            ' and rows already drawn on earlier pages are skipped.
            While Me.LinhaAtual < Me.LinhasPorPagina AndAlso row.Cells(0).Tag = 0

                ' calcula então onde desenhar a linha
                Me.PosicaoDaLinha = MargemSuperior + (Me.LinhaAtual * Me.EspacoEntreLinhas.GetHeight(e.Graphics))

                ' primeiro desenha uma linha por baixo de cada linha
                e.Graphics.DrawLine(Me.CanetaDaImpressora, MargemEsquerda - 40, Me.PosicaoDaLinha + 65, MargemDireita + 20, Me.PosicaoDaLinha + 65)

                ' e depois desenha as colunas
                Dim valor As Object
                ' An empty cell, or text that does not parse as a date, raises an error here, and
                ' nothing in this method catches it.
                valor = row.Cells(1).Value.ToString ' Coluna1 da gridview
                valor = FormatDateTime(valor) ' formata o valor que esta em string e passa para o formato de data curta
                e.Graphics.DrawString(valor, Me.FonteNormal, Brushes.Black, MargemEsquerda - 33, Me.PosicaoDaLinha + 70, New StringFormat)
                e.Graphics.DrawString(row.Cells(2).Value.ToString, Me.FonteNormal, Brushes.Black, MargemEsquerda + 70, Me.PosicaoDaLinha + 70, New StringFormat)
                e.Graphics.DrawString(row.Cells(3).Value.ToString, Me.FonteNormal, Brushes.Black, MargemEsquerda + 357, Me.PosicaoDaLinha + 70, New StringFormat)
                e.Graphics.DrawString(row.Cells(4).Value.ToString, Me.FonteNormal, Brushes.Black, MargemEsquerda + 450, Me.PosicaoDaLinha + 70, New StringFormat)
                e.Graphics.DrawString(row.Cells(5).Value.ToString, Me.FonteNormal, Brushes.Black, MargemEsquerda + 520, Me.PosicaoDaLinha + 70, New StringFormat)

                e.Graphics.DrawLine(Me.CanetaDaImpressora, MargemEsquerda - 40, Me.PosicaoDaLinha + 65, MargemDireita + 20, Me.PosicaoDaLinha + 65)

                ' é preciso marcar a linha como já impressa
                Me.LinhaAtual += 1
                ' This mark must stay inside the While. With the Tag left at 0, the same row would
                ' repeat until the page filled.
                row.Cells(0).Tag = 1
            End While
        Next row

        ' começa uma nova página
        '-----------------------

        Me.PaginaActual += 1

        Dim restamLinhas As Boolean = False
        For Each linha As DataGridViewRow In gv.Rows
            If linha.Cells(0).Tag = 0 Then restamLinhas = True
        Next linha

        If restamLinhas Then
            e.HasMorePages = True
        Else
            e.HasMorePages = False
        End If
    End Sub

End Class
