' Windows Forms screen that loads stock for an external store into the grid GV, optionally
' filtered by category, prints the grid through a paged print preview, and exports the selected
' row to a tab-separated label file. On load the store combo is bound first, and then the category
' combo for the selected store. Button3 refills the grid and Button4 builds a PrintDocument. In
' that document, BeginPrint sets every row's cell-0 Tag to 0, and each PrintPage call draws
' unmarked rows up to a line limit, marking them 1. Pages are requested while any Tag is still 0,
' and the form fields hold the title, fonts and page counters shared by these handlers.
Imports System
Imports System.IO
Imports System.IO.Directory
Imports System.IO.Path
Imports System.Drawing.Printing


Public Class FrmRelatorioEstoqueOnline

    ''' <summary>
    ''' Set before the preview opens, so the page header and the preview window caption show the
    ''' same text.
    ''' </summary>
    Dim RelatorioTitulo As String
    ''' <summary>
    ''' Recomputed on every page from the margin height, so it holds the limit for the page
    ''' currently being drawn.
    ''' </summary>
    Dim LinhasPorPagina As Single = 0
    Dim PosicaoDaLinha As Single = 0
    ''' <summary>
    ''' Reset to 0 at the start of each page and counts the rows drawn on that page only.
    ''' </summary>
    Dim LinhaAtual As Integer = 0
    ''' <summary>
    ''' Set to 1 in Inicio_Impressao and incremented after each page is drawn.
    ''' </summary>
    Dim PaginaActual As Integer = 0
    Dim CanetaDaImpressora As Pen = New Pen(Color.Black, 1)
    Dim FonteNegrito As Font = New Font("Arial", 9, FontStyle.Bold)
    Dim FontePeldavio As Font = New Font("Arial", 7, FontStyle.Regular)
    Dim FonteTitulo As Font = New Font("Arial", 15, FontStyle.Bold)
    Dim FonteRodape As Font = New Font("Arial", 7)
    Dim FonteNormal As Font = New Font("Arial", 7)
    ''' <summary>
    ''' Only its height is used, as the vertical step between printed rows, so rows are spaced for
    ''' 15-point text while the text itself is 7-point.
    ''' </summary>
    Dim EspacoEntreLinhas As Font = New Font("Arial", 15)


    Private Sub FrmRelatorioEstoqueOnline_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Order matters: CarregaCategoria reads ComboBox1.SelectedValue, which is only set once
        ' carregaCombo has bound the store list.
        Call carregaCombo()
        Call CarregaCategoria()
    End Sub
    'Chamar Categoria
    Sub CarregaCategoria()
        Dim CategoriaProduto As New Configuracoes()
        Dim IdAdmin As String = MDIprincipal.lblIdAdmin.Text
        Dim Loja As String
        ' SelectedValue is the Endereco column, because carregaCombo sets it as ValueMember, so
        ' that field is what goes to the category query.
        Loja = ComboBox1.SelectedValue
        ' Value and display members are the same column, so cboCategoria.Text equals the value
        ' that CarregaListacomCategoria passes as the category.
        cboCategoria.DataSource = (CategoriaProduto.CategoriaCategoriaProdutoNOVO(Loja, IdAdmin).WelroRenTbCategoriaProduto)
        cboCategoria.ValueMember = "CategoriaProduto"
        cboCategoria.DisplayMember = "CategoriaProduto"
    End Sub

    Sub carregaGV()
        Dim Produto As New Configuracoes()
        Dim nome As String = TextBox3.Text
        Dim ADM As String = MDIprincipal.lblIdAdmin.Text
        Dim GRID As DataGridView = GV
        With GRID
            .DataSource = (Produto.NovoRelatorioEstoqueOnline(nome, ADM).WelroRenVwEstoqueProdutosJuntos)
            .Columns(0).HeaderText = "Produto"
            .Columns(0).Width = 300
            .Columns(1).HeaderText = "Quat."
            .Columns(1).Width = 80
            .Columns(2).HeaderText = "Categoria"
            .Columns(2).Width = 150
            .Columns(3).HeaderText = "CodigoBarras"
            .Columns(4).Width = 200
        End With
        GRID = Nothing
    End Sub

    ''' <summary>
    ''' Writes the product of cell 1 and cell 2 into cell 6 for each row. The empty Catch ends the
    ''' loop silently on the first failing row and keeps the rows already written.
    ''' </summary>
    Public Sub somaQuantidadePrecoCusto()

        Dim qtd As Integer
        Dim precoCusto, TOTAL As Decimal

        Try
            For Each row As DataGridViewRow In GV.Rows
                qtd = row.Cells(1).Value
                precoCusto = row.Cells(2).Value
                ' qtd is an Integer, so the cell value is converted to a whole number on
                ' assignment; for example, 3 times 2.50 gives 7.50.
                TOTAL = qtd * precoCusto
                row.Cells(6).Value = TOTAL
            Next
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Running total of column 1, written to TextBox2 after every row. If a row throws, the box
    ''' keeps the partial sum, and an empty grid leaves the box unchanged.
    ''' </summary>
    Sub SomaQuantidadeNumero()
        Dim soma As Decimal
        Dim valor As Decimal
        Try
            For Each row As DataGridViewRow In GV.Rows
                valor = row.Cells(1).Value

                soma = soma + valor
                TextBox2.Text = soma
            Next

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same running total as SomaQuantidadeNumero, but over column 5 and into TextBox1.
    ''' </summary>
    Sub SomaColunaEstoque()
        Dim soma As Decimal
        Dim valor As Decimal
        Try
            For Each row As DataGridViewRow In GV.Rows
                valor = row.Cells(5).Value

                soma = soma + valor
                TextBox1.Text = soma
            Next

        Catch ex As Exception

        End Try

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Call Imprimir_Fornecedores()
    End Sub
    ''' <summary>
    ''' ShowDialog blocks until the preview closes, so both objects are disposed only after all
    ''' rendering is finished. Any exception raised while setting up is shown in a message box.
    ''' </summary>
    Private Sub Imprimir_Fornecedores()
       
        Try


            RelatorioTitulo = "Quantidade de Estoque"

            Dim Docto As New Drawing.Printing.PrintDocument

            AddHandler Docto.PrintPage, AddressOf Relatorio
            AddHandler Docto.BeginPrint, AddressOf Inicio_Impressao

            Dim Visualizar As New PrintPreviewDialog()

            With Visualizar
                .Document = Docto
                .WindowState = FormWindowState.Maximized
                .PrintPreviewControl.Zoom = 1
                .Text = RelatorioTitulo
                .ShowDialog()

            End With
            Visualizar.Dispose()
            Docto.Dispose()

        Catch ex As Exception
            MsgBox(ex.Message.ToString)
        End Try
    End Sub


    ''' <summary>
    ''' Tag 0 marks a row as not yet printed. The preview and a print from the dialog each rerun the
    ''' document, and without this reset a second run would find every row already marked and print
    ''' only headers.
    ''' </summary>
    Private Sub Inicio_Impressao(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs)
        Dim row As DataGridViewRow
        For Each row In GV.Rows
            row.Cells(0).Tag = 0
        Next
        PaginaActual = 1
    End Sub
    Private Sub Relatorio(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)

        Dim tamanhoDaPagina As Single = e.MarginBounds.Top
        Dim limiteDreito As Single = e.MarginBounds.Right
        Dim limiteDeBaixo As Single = e.MarginBounds.Bottom
        Dim limiteEsquerdo As Single = e.MarginBounds.Left

        LinhaAtual = 0

        ' Footer rule 15 units below the bottom margin, running from 40 left of the margin to 20
        ' right of it.
        e.Graphics.DrawLine(CanetaDaImpressora, limiteEsquerdo - 40, limiteDeBaixo + 15, limiteDreito + 20, limiteDeBaixo + 15)
        e.Graphics.DrawString("WelroRen - Peldavio Informática", FontePeldavio, Brushes.Black, 600, 50, New StringFormat)

        e.Graphics.DrawLine(CanetaDaImpressora, limiteEsquerdo - 40, 60, limiteDreito + 20, 60)
        e.Graphics.DrawString(RelatorioTitulo.ToString, FonteTitulo, Brushes.Blue, limiteEsquerdo, 80, New StringFormat)

        Dim cor As Color = Color.LightGray

        Dim meuBrush As New SolidBrush(cor)
        ' Grey header band at y 135 and 30 high. The third argument is a width, so the band is
        ' limiteDreito minus 40 wide from its left edge.
        Dim retangulo As New Rectangle(limiteEsquerdo - 40, 135, limiteDreito - 40, 30)

        Dim minhaRegiaoRetangular As New Region(retangulo)
        e.Graphics.FillRegion(meuBrush, minhaRegiaoRetangular)
        minhaRegiaoRetangular.Dispose()
        meuBrush.Dispose()
        e.Graphics.DrawRectangle(CanetaDaImpressora, limiteEsquerdo - 40, 135, limiteDreito - 40, 30)

        e.Graphics.DrawString("Produto", FonteNegrito, Brushes.Black, limiteEsquerdo - 35, 142, New StringFormat)
        e.Graphics.DrawString("Quant", FonteNegrito, Brushes.Black, limiteEsquerdo + 350, 142, New StringFormat)
        e.Graphics.DrawString("CodigoBarras", FonteNegrito, Brushes.Black, limiteEsquerdo + 400, 142, New StringFormat)
        e.Graphics.DrawString("Venda", FonteNegrito, Brushes.Black, limiteEsquerdo + 500, 142, New StringFormat)


        ' Example: a 900-unit margin height and an 11-unit font height give 900/11 − 50 ≈ 31.8, so
        ' LinhaAtual runs from 0 to 31 and 32 rows fit on the page.
        LinhasPorPagina = e.MarginBounds.Height / FonteNormal.GetHeight(e.Graphics) - 50


        For Each row As DataGridViewRow In GV.Rows
            ' The body sets the row's Tag to 1, so this While runs at most once per row. Printed
            ' rows are skipped, and once the limit is reached the remaining rows keep Tag 0 for
            ' the next page.
            While LinhaAtual < LinhasPorPagina AndAlso row.Cells(0).Tag = 0
                ' Rows step down by the 15-point font height from the top margin. The rule is
                ' drawn at +65 and the text at +70, which places the first row under the grey
                ' header band.
                PosicaoDaLinha = tamanhoDaPagina + (LinhaAtual * EspacoEntreLinhas.GetHeight(e.Graphics))
                e.Graphics.DrawLine(CanetaDaImpressora, limiteEsquerdo - 40, PosicaoDaLinha + 65, limiteDreito + 20, PosicaoDaLinha + 65)
                e.Graphics.DrawString(row.Cells(0).Value.ToString, FonteNormal, Brushes.Black, limiteEsquerdo - 35, PosicaoDaLinha + 70, New StringFormat)
                e.Graphics.DrawString(row.Cells(1).Value.ToString(), FonteNormal, Brushes.Black, limiteEsquerdo + 350, PosicaoDaLinha + 70, New StringFormat)
                e.Graphics.DrawString(row.Cells(3).Value.ToString(), FonteNormal, Brushes.Black, limiteEsquerdo + 400, PosicaoDaLinha + 70, New StringFormat)
                ' Cell 4 is printed under the "Venda" header, and cell 2 is not printed.
                e.Graphics.DrawString(row.Cells(4).Value.ToString(), FonteNormal, Brushes.Black, limiteEsquerdo + 500, PosicaoDaLinha + 70, New StringFormat)

                e.Graphics.DrawLine(CanetaDaImpressora, limiteEsquerdo - 40, PosicaoDaLinha + 65, limiteDreito + 20, PosicaoDaLinha + 65)


                LinhaAtual += 1
                row.Cells(0).Tag = 1
            End While

        Next
        PaginaActual += 1
        Dim restamLinhas As Boolean = False
        ' Any row still tagged 0 sets HasMorePages, which makes the PrintDocument raise PrintPage
        ' again for another page.
        For Each row As DataGridViewRow In GV.Rows
            If row.Cells(0).Tag = 0 Then restamLinhas = True
        Next
        e.HasMorePages = restamLinhas

    End Sub

    ''' <summary>
    ''' The chCategoria checkbox chooses between the category-filtered query and the store-only
    ''' query.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If (chCategoria.Checked) Then
            CarregaListacomCategoria()
        Else
            cARREGAlOJA()
        End If


    End Sub

    'Carregar Produtos com Categoria-----------------------------

    Sub CarregaListacomCategoria()
        ' The selected store's Endereco value, the text of TextBox3 and the category text are
        ' passed together to the filtered stock query.
        Dim produto As New Configuracoes()
        Dim ss As String
        ss = ComboBox1.SelectedValue
        Dim loja As String
        loja = TextBox3.Text

        Dim ct As String
        ct = cboCategoria.Text
        Try

            Dim adminID As String = MDIprincipal.lblIdAdmin.Text
            Dim GV_ As DataGridView = GV
            With GV_
                .DataSource = (produto.CarregaESTOQUELojaExternaCategoria(loja, ss, ct, adminID).WelroRenVwEstoqueProdutosJuntos)
                .Columns(0).HeaderText = "Produto"
                .Columns(0).Width = 300
                .Columns(1).HeaderText = "Quat."
                .Columns(1).Width = 80
                .Columns(2).HeaderText = "Categoria"
                .Columns(2).Width = 150
                .Columns(3).HeaderText = "CodigoBarras"
                .Columns(3).Width = 200
            End With
            GV_ = Nothing

            ' Shows how many rows the grid holds after binding.
            lbltotal.Text = GV.Rows.Count.ToString
        Catch ex As Exception
            MsgBox(ex.Message.ToString)

        End Try

    End Sub

    '-----------------------------------------------------CARREGAS LOJAS Pela COMBOBOX --------

    Sub carregaCombo()
        ' Display member Loja and value member Endereco, so the user picks by store name while the
        ' queries receive the Endereco value.
        Dim produto As New Configuracoes()
        Dim adminID As String = MDIprincipal.lblIdAdmin.Text
        ComboBox1.DataSource = (produto.CarregaComboLojaExterna(adminID).WelroRenTbLojaExterna)
        ComboBox1.DisplayMember = "Loja"
        ComboBox1.ValueMember = "Endereco"
    End Sub

    ''' <summary>
    ''' Same steps as CarregaListacomCategoria, without the category argument.
    ''' </summary>
    Sub cARREGAlOJA()
        Dim produto As New Configuracoes()
        Dim ss As String
        ss = ComboBox1.SelectedValue
        Dim loja As String
        loja = TextBox3.Text

        Try

            Dim adminID As String = MDIprincipal.lblIdAdmin.Text
            Dim GV_ As DataGridView = GV
            With GV_
                .DataSource = (produto.CarregaESTOQUELojaExterna(loja, ss, adminID).WelroRenVwEstoqueProdutosJuntos)
                .Columns(0).HeaderText = "Produto"
                .Columns(0).Width = 300
                .Columns(1).HeaderText = "Quat."
                .Columns(1).Width = 80
                .Columns(2).HeaderText = "Categoria"
                .Columns(2).Width = 150
                .Columns(3).HeaderText = "CodigoBarras"
                .Columns(3).Width = 200
            End With
            GV_ = Nothing

            lbltotal.Text = GV.Rows.Count.ToString
        Catch ex As Exception
            MsgBox(ex.Message.ToString)

        End Try

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Exports the current row as one line to a label file named after its barcode. Any failure,
    ''' such as no current row, an empty cell or a missing folder, ends in the Catch message.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim produto, Categoria, Preco, CodigoBarras As String
        Try
            produto = GV.CurrentRow.Cells(0).Value.ToString
            Categoria = GV.CurrentRow.Cells(2).Value.ToString
            Preco = GV.CurrentRow.Cells(4).Value.ToString
            CodigoBarras = GV.CurrentRow.Cells(3).Value.ToString

            ' A barcode of 123 gives the path C:\Etiquetas\Eti123.txt.
            Dim strDataDir As String = "C:\Etiquetas\Eti" & CodigoBarras & ".txt"

            ' FileMode.CreateNew throws if the file exists, so an earlier export for the same
            ' barcode is deleted first.
            If System.IO.File.Exists(strDataDir) Then
                System.IO.File.Delete(strDataDir)
            End If

            Dim fs2 As New System.IO.FileStream(strDataDir, System.IO.FileMode.CreateNew)
            Dim sw As New System.IO.StreamWriter(fs2)
            ' Fields are written in the order barcode, product, category, cell-4 price, separated
            ' by tabs.
            sw.WriteLine(CodigoBarras & Chr(9) & produto & Chr(9) & Categoria & Chr(9) & Preco)
            sw.Close()
            MsgBox("Exportação Realizada Com Sucesso", MsgBoxStyle.Information, "Exportação")
        Catch ex As Exception
            MsgBox("Importação não Realizada", MsgBoxStyle.Information, "Importação")
        End Try
    End Sub
End Class
