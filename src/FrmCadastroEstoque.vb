''' <summary>
''' Registers a product and its opening stock. The lists are loaded from the logged-in account, and
''' the stock value and margins are worked out from the typed prices whenever a price or stock box
''' loses focus. Saving checks the fields and fills defaults. It then recomputes the derived boxes
''' and stores the product, with or without the photo's bytes. After that it looks the product's id
''' up again and writes the stock row and the purchase history under it. The product must therefore
''' be saved before the other two rows can exist.
''' </summary>
Public Class FrmCadastroEstoque

    Private Sub FrmCadastroEstoque_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' CarregaCombos swallows its exceptions, so the form still opens when a list cannot be
        ' loaded.
        CarregaCombos()
        ' The purchase date starts at today.
        txtdatacompra.Value = Now
        txtproduto.Focus()
    End Sub

    ''' <summary>
    ''' Suppliers, categories, companies and sizes of the logged-in account. Callers that fill the
    ''' form (FrmCompraProduto, frmImportaXmlProdutos) call Show first, so their values overwrite
    ''' the first item the binding selects.
    ''' </summary>
    Sub CarregaCombos()
        Dim cr As New Configuracoes
        Dim idAdmin As String = MDIprincipal.lblIdAdmin.Text
        Try
            ' All four lists share one Try, so the first failing query also leaves the lists after
            ' it unloaded.
            cboFornecedor.DataSource = cr.Fornecedor(idAdmin).WelroRenTbFornecedor
            cboFornecedor.DisplayMember = "Nome"
            cboFornecedor.ValueMember = "Nome"
            cbocategoria.DataSource = cr.CategoriaProduto(idAdmin).WelroRenTbCategoriaProduto
            cbocategoria.DisplayMember = "CategoriaProduto"
            cbocategoria.ValueMember = "CategoriaProduto"
            cboEmpresa.DataSource = cr.CategoriaEmpresaNOVO("", idAdmin).WelroRenTbEmpresa
            cboEmpresa.DisplayMember = "Nome"
            cboEmpresa.ValueMember = "Nome"
            cboGrade.DataSource = cr.CarregaGrade("", idAdmin).WelroRentbGradeNumeroProdutos
            cboGrade.DisplayMember = "Numero"
            cboGrade.ValueMember = "Numero"
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Stock value = sale price × initial stock, and the sale margin over cost in percent, e.g.
    ''' cost 10,00 and sale 15,00 give 50,0. A cost of zero or a non-numeric box leaves the margin
    ''' as it was.
    ''' </summary>
    Public Sub calVenda()
        Try
            ' Converting text to Decimal throws on an empty or non-numeric box. The Catch then
            ' leaves both derived boxes as they were.
            Dim custo As Decimal = txtprecoCusto.Text
            Dim venda As Decimal = txtPrecoVenda.Text
            ' The stock value uses the sale price, not the cost: sale 15,00 with initial stock 4
            ' gives 60,00.
            If txtestoqueinicial.Text <> "" Then txtValorEstoque.Text = FormatNumber(venda * CDec(txtestoqueinicial.Text), 2)
            ' The margin is over cost, not over sale, so 10,00 to 15,00 shows 50,0 and not 33,3. A
            ' cost of zero throws here, after the stock value above was already written.
            txtporcentagem.Text = FormatNumber((venda - custo) * 100 / custo, 1)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Promotional margin over cost in percent, as calVenda does for the sale price.
    ''' </summary>
    Public Sub CalPromo()
        Try
            Dim custo As Decimal = txtprecoCusto.Text
            Dim promocao As Decimal = txtpromocao.Text
            ' Cost 10,00 and promotion 12,00 give 20,0.
            txtporcentagem2.Text = FormatNumber((promocao - custo) * 100 / custo, 1)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Every one of the four boxes recomputes both margins, so changing the cost also updates the
    ''' promotional margin.
    ''' </summary>
    Private Sub Precos_LostFocus(sender As Object, e As EventArgs) Handles txtprecoCusto.LostFocus, txtPrecoVenda.LostFocus, txtpromocao.LostFocus, txtestoqueinicial.LostFocus
        calVenda()
        CalPromo()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        'Escolhe a foto do produto; o caminho fica em txtimagem.
        Dim file As New OpenFileDialog
        file.Filter = "Imagens | *.jpg;*.jpeg;*.png;*.bmp;*.gif"
        If file.ShowDialog() = DialogResult.OK Then
            Foto.Image = Image.FromFile(file.FileName)
            ' The text in txtimagem later selects the save variant, and the file's bytes are read
            ' only at save time.
            txtimagem.Text = file.FileName
        End If
    End Sub

    ''' <summary>
    ''' Registers the product (Status 'Sim'), then its stock row and the purchase in the history.
    ''' A barcode already used by an active product of the same company is refused.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim conn As New Configuracoes
        Dim idAdmin As String = MDIprincipal.lblIdAdmin.Text

        If txtproduto.Text = "" Or txtPrecoVenda.Text = "" Or txtestoqueinicial.Text = "" Then
            MsgBox("Preencha todos os campos", MsgBoxStyle.Exclamation, "Validação de Campos")
            Exit Sub
        End If
        ' A cost defaulted to 0,00 makes both margin calculations fail. The percentage boxes then
        ' keep their earlier text.
        If txtprecoCusto.Text = "" Then txtprecoCusto.Text = "0,00"
        ' A blank promotion takes the sale price, so its margin equals the sale margin.
        If txtpromocao.Text = "" Then txtpromocao.Text = txtPrecoVenda.Text
        ' This runs again so the values passed to the save match the final prices, even when no
        ' LostFocus fired after the last edit.
        calVenda()
        CalPromo()

        Dim produto As String = txtproduto.Text
        Dim codigoBarras As String = txtcodbarras.Text
        Dim empresa As String = cboEmpresa.Text
        ' A non-numeric initial stock throws here, before anything is written.
        Dim estoque As Decimal = txtestoqueinicial.Text

        ' An empty barcode skips the duplicate check. A False result means a conflict, and the
        ' message shows the text the check left in gVerificaProduto.
        If codigoBarras <> "" AndAlso conn.ModuloCadastroEstoqueInicialVerificaexistenciaProdutoMULTICADASTRO(produto, codigoBarras, empresa, "", idAdmin) = False Then
            MsgBox("Código de barras já cadastrado: " & conn.gVerificaProduto, MsgBoxStyle.Exclamation, "Cadastro")
            Exit Sub
        End If

        Dim retorno As Boolean
        If txtimagem.Text = "" Then
            retorno = conn.ModuloCadastraEstoqueMULTICADASTROsemFoto(produto, codigoBarras, txtdescricao.Text, cboFornecedor.Text, cbocategoria.Text, estoque,
                                                                  txtprecoCusto.Text, txtPrecoVenda.Text, txtpromocao.Text, empresa, txtValorEstoque.Text,
                                                                  txtporcentagem.Text, txtporcentagem2.Text, txtdatacompra.Text, "", "Sim", "",
                                                                  idAdmin, "Não", txtPeso.Text, cboGrade.Text, txtNotaFiscal.Text)
        Else
            ' The image file is read now, so a file moved or deleted since it was chosen throws
            ' during the save.
            retorno = conn.ModuloCadastraEstoqueMULTICADASTRO(produto, codigoBarras, txtdescricao.Text, cboFornecedor.Text, cbocategoria.Text, estoque,
                                                            txtprecoCusto.Text, txtPrecoVenda.Text, txtpromocao.Text, empresa, txtValorEstoque.Text,
                                                            txtporcentagem.Text, txtporcentagem2.Text, txtdatacompra.Text, "", "Sim", txtimagem.Text,
                                                            IO.File.ReadAllBytes(txtimagem.Text), idAdmin, "Não", txtPeso.Text, cboGrade.Text, txtNotaFiscal.Text)
        End If

        ' The new id is found by product name and barcode. If the save returns False or the
        ' look-up fails, "Produto Não Cadastrado" is shown, and neither the stock row nor the
        ' history is written.
        If retorno = True AndAlso conn.ModuloCadastroEstoqueInicialBuscaIdProdutoMULTICADASTRO(produto, codigoBarras, "", idAdmin) Then
            Dim idProduto As String = conn.gidnumeroProduto
            conn.ModuloCadastroEstoqueInicialMULTICADASTRO(idProduto, produto, estoque, cbocategoria.Text, cboFornecedor.Text, txtprecoCusto.Text,
                                                         txtPrecoVenda.Text, txtpromocao.Text, "", empresa, idAdmin)
            conn.ModuloCadastraHistoricoCompra(idProduto, produto, codigoBarras, cboFornecedor.Text, cbocategoria.Text, txtdatacompra.Text,
                                               txtestoqueinicial.Text, txtprecoCusto.Text, txtPrecoVenda.Text, txtpromocao.Text, empresa,
                                               txtporcentagem.Text, txtporcentagem2.Text, idAdmin, cboGrade.Text, txtNotaFiscal.Text)
            MsgBox("Cadastro Realizado com sucesso", MsgBoxStyle.Information, "Cadastro")
            ' apaga leaves the lists and the purchase date alone, so the next product of the same
            ' purchase reuses them.
            apaga()
        Else
            MsgBox("Produto Não Cadastrado", MsgBoxStyle.Information, "Cadastro")
        End If
    End Sub

    Sub apaga()
        txtcodbarras.Text = ""
        txtproduto.Text = ""
        txtdescricao.Text = ""
        txtNotaFiscal.Text = ""
        txtestoqueinicial.Text = ""
        txtprecoCusto.Text = ""
        txtPrecoVenda.Text = ""
        txtporcentagem.Text = ""
        txtpromocao.Text = ""
        txtporcentagem2.Text = ""
        txtValorEstoque.Text = ""
        txtPeso.Text = ""
        txtimagem.Text = ""
        Foto.Image = Nothing
        txtproduto.Focus()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
