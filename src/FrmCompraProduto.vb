''' <summary>
''' Lets the user search stock products, pick one from a grid and copy its data into
''' FrmAdicionarProduto or FrmCadastroEstoque. On load, one query fills the search box's
''' suggestions. Button4 runs one of three searches, each rebinding the grid to WelroRenVwAddEstoque
''' with only the product-name column shown. Entering a grid cell copies the current row into the
''' form's text boxes, recomputes the stock value and starts loading the photo. Those text boxes are
''' the only hand-off to the other forms, so Button1 and Button3 copy whatever the last selected row
''' left there, or empty text if no row was entered.
''' </summary>
Public Class FrmCompraProduto


    Private Sub FrmCompraProduto_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'PassandoParaTextBox
        txtLocalizarProduto.AutoCompleteCustomSource = Autocompletar()
        txtLocalizarProduto.AutoCompleteMode = AutoCompleteMode.Suggest
        txtLocalizarProduto.AutoCompleteSource = AutoCompleteSource.CustomSource
    End Sub

    ''' <summary>
    ''' Loads the full stock list for the logged-in user. Unlike the name searches, any failure is
    ''' silently ignored and the grid keeps its previous contents.
    ''' </summary>
    Sub CarregaGV()
        Dim obj As New Configuracoes()

        Try
            ' The id comes from the text of a label on the MDI parent, so it is read fresh on each
            ' call and follows whatever that label currently shows.
            Dim idLogin As String = MDIprincipal.lblIdAdmin.Text 'Login do usuário.

            With TbNomeProdutoDataGridView
                ' Columns are generated when DataSource is set, so the layout below must come
                ' after binding. It assumes at least 19 columns. With fewer, the index throws and
                ' the catch leaves the remaining columns as generated.
                .DataSource = obj.BuscaEstoqueInicial(idLogin).WelroRenVwAddEstoque

                .Columns(0).Visible = False
                ' Column 1 is the product name, the same cell CarregarCamposGV puts into
                ' ProdutoTextBox. It is the only column left visible.
                .Columns(1).Width = 350
                .Columns(2).Visible = False
                .Columns(3).Visible = False
                .Columns(4).Visible = False
                .Columns(5).Visible = False
                .Columns(6).Visible = False
                .Columns(7).Visible = False
                .Columns(8).Visible = False
                .Columns(9).Visible = False
                .Columns(10).Visible = False
                .Columns(11).Visible = False
                .Columns(12).Visible = False
                .Columns(13).Visible = False
                .Columns(14).Visible = False
                .Columns(15).Visible = False
                .Columns(16).Visible = False
                .Columns(17).Visible = False
                .Columns(18).Visible = False

            End With

        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Any query or binding failure is reported to the user. The grid then keeps showing the previous results.
    ''' </summary>
    Sub CarregaGVPorNomeAtivo()
        ' Searches by the typed text among active products. It is the default when neither
        ' checkbox is ticked.
        Dim obj As New Configuracoes()

        Try
            Dim idLogin As String = MDIprincipal.lblIdAdmin.Text 'Login do usuário.


            With TbNomeProdutoDataGridView
                ' The raw text of txtLocalizarProduto is passed as is, with no trimming or empty
                ' check.
                .DataSource = obj.CarregaProdutosEstoquePorNomeAtivo(txtLocalizarProduto.Text, idLogin).WelroRenVwAddEstoque

                .Columns(0).Visible = False
                .Columns(1).Width = 350
                .Columns(2).Visible = False
                .Columns(3).Visible = False
                .Columns(4).Visible = False
                .Columns(5).Visible = False
                .Columns(6).Visible = False
                .Columns(7).Visible = False
                .Columns(8).Visible = False
                .Columns(9).Visible = False
                .Columns(10).Visible = False
                .Columns(11).Visible = False
                .Columns(12).Visible = False
                .Columns(13).Visible = False
                .Columns(14).Visible = False
                .Columns(15).Visible = False
                .Columns(16).Visible = False
                .Columns(17).Visible = False
                .Columns(18).Visible = False

            End With

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Uses the same column layout as the active-name search, hiding up to 18.
    ''' </summary>
    Sub CarregaGVPorNomeGeral()
        ' Searches by the typed text without the active-only restriction. Failures are swallowed
        ' silently, unlike in the active search.
        Dim obj As New Configuracoes()

        Try
            Dim idLogin As String = MDIprincipal.lblIdAdmin.Text 'Login do usuário.

            With TbNomeProdutoDataGridView
                .DataSource = obj.CarregaProdutosEstoquePorNomeGeral(txtLocalizarProduto.Text, idLogin).WelroRenVwAddEstoque

                .Columns(0).Visible = False
                .Columns(1).Width = 350
                .Columns(2).Visible = False
                .Columns(3).Visible = False
                .Columns(4).Visible = False
                .Columns(5).Visible = False
                .Columns(6).Visible = False
                .Columns(7).Visible = False
                .Columns(8).Visible = False
                .Columns(9).Visible = False
                .Columns(10).Visible = False
                .Columns(11).Visible = False
                .Columns(12).Visible = False
                .Columns(13).Visible = False
                .Columns(14).Visible = False
                .Columns(15).Visible = False
                .Columns(16).Visible = False
                .Columns(17).Visible = False
                .Columns(18).Visible = False

            End With

        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Builds the suggestion list from the same initial-stock query CarregaGV uses, one entry per
    ''' row.
    ''' </summary>
    Function Autocompletar() As AutoCompleteStringCollection
        Dim obj As New Configuracoes()
        Dim idLogin As String = MDIprincipal.lblIdAdmin.Text
        Dim dt As DataTable = obj.BuscaEstoqueInicial(idLogin).WelroRenVwAddEstoque
        Dim coll As AutoCompleteStringCollection = New AutoCompleteStringCollection()
        For Each row As DataRow In dt.Rows
            ' The column is read by name. Convert.ToString turns a DBNull product name into an
            ' empty suggestion instead of throwing.
            coll.Add(Convert.ToString(row("Produto")))
        Next
        Return coll
    End Function


    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' The form is disposed before Hide is called on it.
        Me.Dispose()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Asks for the photo stored in the database by the product id. Only an exception from that
    ''' lookup changes the display, switching Foto to the built-in default image.
    ''' </summary>
    Sub CarregaFotoNovoNOVO()
        Try

            Dim obj As New Configuracoes()

            Dim id As String = IdProdutoTextBox.Text 'Id do Produto.
            Dim idLogin As String = MDIprincipal.lblIdAdmin.Text 'Login do usuário.

            obj.CarregaFotoProdutoNovo(id, idLogin)

            Dim arquivo As String = obj.GFotoProdutoBanco

        Catch ex As Exception
            Foto.Image = My.Resources.foto 'Imagem padrão.
        End Try

    End Sub

    ''' <summary>
    ''' Loads the photo from a file path. An unreadable or missing file makes Image.FromFile throw,
    ''' and nothing here catches it.
    ''' </summary>
    Sub carregaFoto()
        Dim obj As New Configuracoes()
        Dim id As String = IdProdutoTextBox.Text 'Id do Produto.
        Dim idLogin As String = MDIprincipal.lblIdAdmin.Text 'Login do usuário.

        obj.CarregaFotoProduto(id, idLogin)
        Dim arquivo As String = obj.GFotoProduto

        ' In Visual Basic, comparing with "" is also true when the path is Nothing, so a product
        ' with no photo path falls back to the fixed default file.
        If arquivo = "" Then ' Verifica se o produto possui foto, caso não encontre carrega a Imagem padrão.
            Dim local As String = "c:\PeldavioProdutos\Dropbox\foto.jpg"
            Foto.Image = System.Drawing.Image.FromFile(local)
        Else
            Foto.Image = System.Drawing.Image.FromFile(arquivo) 'Caso encontre carrega a foto do produto.
        End If

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The fields are filled before Show, so FrmAdicionarProduto receives the values before its
        ' window appears.
        CarregaCampos() 'Chama o sub que passa as atribuições do campo para a outra tela.

        FrmAdicionarProduto.Show()
    End Sub


    ''' <summary>
    ''' Copies the selected row into the default instance of FrmAdicionarProduto. The text boxes
    ''' must first have been filled by CarregarCamposGV.
    ''' </summary>
    Sub CarregaCampos()
        'Atribui os campos de uma tela à outra.

        FrmAdicionarProduto.txtcodigo.Text = IdNumeroTextBox.Text
        FrmAdicionarProduto.txtcodigoBarras.Text = CodigoBarrasTextBox.Text
        FrmAdicionarProduto.txtProdutos.Text = ProdutoTextBox.Text
        FrmAdicionarProduto.txtDescricao.Text = DescricaoTextBox.Text

        ' The current quantity (QuantidadeTextBox), not the initial stock, becomes the target's
        ' stock value.
        FrmAdicionarProduto.txtEstoque.Text = QuantidadeTextBox.Text

        FrmAdicionarProduto.cboFornecedor.Text = FornecedorTextBox.Text
        FrmAdicionarProduto.CboEmpresa.Text = EmpresaTextBox.Text
        FrmAdicionarProduto.txtPrecoCusto.Text = PrecoCustoTextBox.Text
        FrmAdicionarProduto.TxtPrecoVenda.Text = PrecoVendaTextBox.Text
        FrmAdicionarProduto.txtPrecoPromocao.Text = PrecoPromocaoTextBox.Text
        FrmAdicionarProduto.gCategoria = CategoriaTextBox.Text
        ' The supplier text goes both into the combo box text and into the gfonecedor field, and
        ' company and category likewise into their g fields.
        FrmAdicionarProduto.gfonecedor = FornecedorTextBox.Text
        FrmAdicionarProduto.gempresa = EmpresaTextBox.Text
        FrmAdicionarProduto.txtMargemLucroVenda.Text = MargemLucroVenda1TextBox.Text
        FrmAdicionarProduto.txtMargemLucroPromocao.Text = MargemLucroPromocao1TextBox.Text
        FrmAdicionarProduto.txtvalorTotalEstoque.Text = ValorTotalEstoqueTextBox.Text
        FrmAdicionarProduto.txtGrade.Text = txtGrade.Text
        FrmAdicionarProduto.txtNotaFiscal.Text = txtNotaFiscal.Text
    End Sub
    ''' <summary>
    ''' Copies the product into FrmCadastroEstoque as a new entry. Show runs first, so that form's
    ''' Load has already run when these values are assigned.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        'Duplica campos do grid view.
        FrmCadastroEstoque.Show() 'Exibe a Tela.

        '==========================================================================
        FrmCadastroEstoque.txtcodbarras.Text = CodigoBarrasTextBox.Text
        FrmCadastroEstoque.txtproduto.Text = ProdutoTextBox.Text
        FrmCadastroEstoque.txtdescricao.Text = DescricaoTextBox.Text
        FrmCadastroEstoque.cboFornecedor.Text = FornecedorTextBox.Text
        FrmCadastroEstoque.cbocategoria.Text = CategoriaTextBox.Text
        FrmCadastroEstoque.cboEmpresa.Text = EmpresaTextBox.Text
        FrmCadastroEstoque.txtestoqueinicial.Text = EstoqueInicialTextBox.Text
        ' Cost and promotion prices are reset to zero, not copied.
        FrmCadastroEstoque.txtprecoCusto.Text = "0,00"
        FrmCadastroEstoque.txtPrecoVenda.Text = PrecoVendaTextBox.Text
        FrmCadastroEstoque.txtpromocao.Text = "0,00"

        'Somando o Total do Estoque
        Dim x As Decimal
        Dim y As Decimal
        ' TryParse uses the current culture and leaves 0 on failure. An unreadable price or
        ' initial stock therefore gives a value of 0,00 instead of an error.
        Decimal.TryParse(PrecoVendaTextBox.Text, x)
        Decimal.TryParse(EstoqueInicialTextBox.Text, y)
        ' Here the value uses the initial stock, e.g. price 12,50 × initial stock 10 = 125,00.
        ' SomaEstoque uses the current quantity instead.
        Dim r1 As Decimal = x * y
        Dim Resultado As String = FormatNumber(r1, 2)

        FrmCadastroEstoque.txtValorEstoque.Text = Resultado

        FrmCadastroEstoque.txtporcentagem.Text = "0,0"
        FrmCadastroEstoque.txtporcentagem2.Text = "0,0"

    End Sub

    ''' <summary>
    ''' These CheckBox1 handlers have no Handles clause and contain no code.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub CheckBox1_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub CheckBox1_CheckedChanged_1(sender As Object, e As EventArgs)

    End Sub

    Private Sub CheckBox1_Click1(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Empty handler. Changing the initial stock does not recompute any total.
    ''' </summary>
    Private Sub EstoqueInicialTextBox_TextChanged(sender As Object, e As EventArgs) Handles EstoqueInicialTextBox.TextChanged

    End Sub

    Private Sub TbNomeProdutoDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles TbNomeProdutoDataGridView.CellContentClick

    End Sub
    ''' <summary>
    ''' Empty. Photo loading for the selected row is done inside CarregarCamposGV.
    ''' </summary>
    Sub CarregaFotoNovo()

    End Sub
    ''' <summary>
    ''' Reads the selected row by column position, so the column order of WelroRenVwAddEstoque is a
    ''' contract here. The columns after foto are read by name: Mono's grid makes no column for the
    ''' foto bytes. Column 0 is the id and fills both IdNumeroTextBox and IdProdutoTextBox.
    ''' </summary>
    Sub CarregarCamposGV()

        ' DBNull cells become empty strings through ToString. If CurrentRow is Nothing or a named
        ' column is missing, this method throws. Text boxes already assigned keep their new
        ' values, while the total and photo are not updated.
        IdNumeroTextBox.Text = TbNomeProdutoDataGridView.CurrentRow.Cells(0).Value.ToString()
        IdProdutoTextBox.Text = TbNomeProdutoDataGridView.CurrentRow.Cells(0).Value.ToString()
        ProdutoTextBox.Text = TbNomeProdutoDataGridView.CurrentRow.Cells(1).Value.ToString()
        CodigoBarrasTextBox.Text = TbNomeProdutoDataGridView.CurrentRow.Cells(2).Value.ToString()
        DescricaoTextBox.Text = TbNomeProdutoDataGridView.CurrentRow.Cells(3).Value.ToString()
        FornecedorTextBox.Text = TbNomeProdutoDataGridView.CurrentRow.Cells(4).Value.ToString()
        CategoriaTextBox.Text = TbNomeProdutoDataGridView.CurrentRow.Cells(5).Value.ToString()
        PrecoCustoTextBox.Text = TbNomeProdutoDataGridView.CurrentRow.Cells(7).Value.ToString()
        PrecoVendaTextBox.Text = TbNomeProdutoDataGridView.CurrentRow.Cells(8).Value.ToString()
        PrecoPromocaoTextBox.Text = TbNomeProdutoDataGridView.CurrentRow.Cells(9).Value.ToString()
        ' The quantity is read from column 6 but assigned after the prices. SomaEstoque runs only
        ' after every field below is set, so it sees this row's price and quantity.
        QuantidadeTextBox.Text = TbNomeProdutoDataGridView.CurrentRow.Cells(6).Value.ToString()
        EstoqueInicialTextBox.Text = TbNomeProdutoDataGridView.CurrentRow.Cells("EstoqueInicial").Value.ToString()
        MargemLucroVenda1TextBox.Text = TbNomeProdutoDataGridView.CurrentRow.Cells(12).Value.ToString()
        MargemLucroPromocao1TextBox.Text = TbNomeProdutoDataGridView.CurrentRow.Cells(13).Value.ToString()
        EmpresaTextBox.Text = TbNomeProdutoDataGridView.CurrentRow.Cells(10).Value.ToString()

        txtGrade.Text = TbNomeProdutoDataGridView.CurrentRow.Cells("grade").Value.ToString()
        txtNotaFiscal.Text = TbNomeProdutoDataGridView.CurrentRow.Cells("notafiscal").Value.ToString()

        SomaEstoque()

        'Carrega a foto do Produto com base no id do estoque.
        Try


            Dim obj As New Configuracoes()
            Dim id As String = IdNumeroTextBox.Text 'Id do Produto.
            Dim idLogin As String = MDIprincipal.lblIdAdmin.Text 'Login do usuário.

            ' The lookup uses IdNumeroTextBox, which holds the same column-0 id as
            ' IdProdutoTextBox.
            obj.CarregaFotoProdutoNovo(id, idLogin)

            'DEU CERTO FOI O QUE PASSEI OUTROS NÃO MAIS - 26-2-2015 SEXTA
            '=====================================================================================================
            'CARREGAR FOTO EM PICTUREBOX PELO CAMINHO DA IMAGEM NO BANCO DE DADOS 
            'BUSCA O CAMINHO DA IMAGEM ANTES: COM CAMINHO EM FISICO DBX

            Dim arquivo As String = obj.GFotoProdutoBanco

            ' WaitOnLoad False makes LoadAsync return immediately. Errors while downloading or
            ' decoding the image then arrive later through PictureBox's own handling, not through
            ' this Try block.
            pcFoto.WaitOnLoad = False

            pcFoto.LoadAsync(arquivo.Replace("https://", "http://"))


            ' Setting SizeMode after starting the load still applies, because it affects how the
            ' image is drawn once it arrives.
            pcFoto.SizeMode = PictureBoxSizeMode.StretchImage

            'FIM DO MESMO CODIGO ACIMA
            '=====================================================================================================

        Catch ex As Exception
            ' Reached only by synchronous failures, such as the database lookup throwing or the
            ' path being Nothing.
            pcFoto.Image = My.Resources.foto 'Imagem padrão.
        End Try
    End Sub
    ''' <summary>
    ''' Stock value is sale price times current quantity, e.g. 12,50 × 4 = 50,00. The strings
    ''' convert to numbers with the current culture. Empty or non-numeric text throws, and the total
    ''' is cleared.
    ''' </summary>
    Sub SomaEstoque()

        Dim x As Decimal

        Try
            x = PrecoVendaTextBox.Text
            ' The implicit string-to-Integer conversion rounds a fractional quantity before
            ' multiplying, e.g. 2,5 becomes 2 under round-half-to-even.
            Dim y As Integer = QuantidadeTextBox.Text
            Dim resultado As Decimal = x * y

            ' FormatNumber always shows two decimals and uses the culture's group separator, e.g.
            ' 1234,5 → 1.234,50.
            ValorTotalEstoqueTextBox.Text = FormatNumber(resultado, 2)

        Catch ex As Exception
            ValorTotalEstoqueTextBox.Text = ""
        End Try
    End Sub

    Private Sub TbNomeProdutoDataGridView_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles TbNomeProdutoDataGridView.CellEnter
        ' Every error from CarregarCamposGV is ignored here, so a failed row load leaves the form
        ' partly filled with no message.
        Try

            CarregarCamposGV()
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' ckbusca's state is read only in Button4_Click. This handler does nothing.
    ''' </summary>
    Private Sub ckbusca_CheckedChanged(sender As Object, e As EventArgs) Handles ckbusca.CheckedChanged

    End Sub

    Private Sub TbNomeProdutoBindingSource1_CurrentChanged(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Uses the same column layout as the main grid, hiding up to 18.
    ''' </summary>
    Sub CarregaGVCOdigo()
        ' Searches by barcode using the same search box text. Failures are swallowed silently.
        Dim obj As New Configuracoes()

        Try
            Dim idLogin As String = MDIprincipal.lblIdAdmin.Text 'Login do usuário.

            With TbNomeProdutoDataGridView
                .DataSource = obj.CarregaProdutosEstoquePorCodigoBarras(txtLocalizarProduto.Text, idLogin).WelroRenVwAddEstoque

                .Columns(0).Visible = False
                .Columns(1).Width = 350
                .Columns(2).Visible = False
                .Columns(3).Visible = False
                .Columns(4).Visible = False
                .Columns(5).Visible = False
                .Columns(6).Visible = False
                .Columns(7).Visible = False
                .Columns(8).Visible = False
                .Columns(9).Visible = False
                .Columns(10).Visible = False
                .Columns(11).Visible = False
                .Columns(12).Visible = False
                .Columns(13).Visible = False
                .Columns(14).Visible = False
                .Columns(15).Visible = False
                .Columns(16).Visible = False
                .Columns(17).Visible = False
                .Columns(18).Visible = False

            End With

        Catch ex As Exception
        End Try

    End Sub



    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' The barcode checkbox takes precedence. With both checkboxes ticked, only the barcode
        ' search runs. ckbusca then chooses between the all-products and active-only name
        ' searches.
        If ckCodBarras.Checked = True Then
            CarregaGVCOdigo()
        Else

            If ckbusca.Checked = True Then
                CarregaGVPorNomeGeral()
            Else
                'Exibe os dados do grid
                CarregaGVPorNomeAtivo()
            End If
        End If


    End Sub

    ''' <summary>
    ''' Empty paint handler. The panel draws with its default painting only.
    ''' </summary>
    Private Sub Panel1_Paint(sender As Object, e As PaintEventArgs) Handles Panel1.Paint

    End Sub
End Class
