Imports System.Drawing
Imports WelroRen

''' <summary>Screens whose grids and lists Configuracoes fills from the rows the test writes.</summary>
Public Class ListScreensTests
    Inherits ProgramTest

    Private Shared Sub Product(admin As Integer, name As String, code As String, category As String, destaque As String, vitrine As String, Optional foto As Byte() = Nothing)
        Sql("INSERT INTO WelroRentbNomeProduto (Produto, CodigoBarras, Descricao, Fornecedor, Categoria, EstoqueInicial, PrecoCusto, PrecoVenda, PrecoPromocao, Status, IdAdmin, destaque, peso, vitrine, grade, notafiscal, Imagem, foto, data) " &
            "VALUES (@p0, @p1, @p2, 'Forn ' + @p4, @p3, 4, '1,50', '3,00', '0,00', 'Sim', @p4, @p5, '1kg', @p6, 'G', 'NF', 'Foto', @p7, @p8)",
            name, code, "Desc " & name, category, admin, destaque, vitrine, If(foto, CType(DBNull.Value, Object)), #9/15/2031#)
        ' Copies the new product into stock with quantity 6 by matching its barcode, so each code
        ' must be unique or the select picks up several products.
        Sql("INSERT INTO WelroRentbEstoque (IdProduto, NomeProduto, Quantidade, Categoria, PrecoVenda, IdAdmin) SELECT IdNumero, Produto, 6, Categoria, PrecoVenda, IdAdmin FROM WelroRentbNomeProduto WHERE CodigoBarras = @p0", code)
    End Sub

    ''' <summary>
    ''' Reads one grid row as strings so it can be compared with a string array whatever the cell
    ''' types are; Convert.ToString turns Nothing and DBNull into an empty string.
    ''' </summary>
    Private Shared Function Row(grid As DataGridView, i As Integer) As String()
        Return grid.Rows(i).Cells.Cast(Of DataGridViewCell)().Select(Function(c) Convert.ToString(c.Value)).ToArray()
    End Function

    ''' <summary>
    ''' Typing part of a name filters the call screen, and selecting a row fills the edit boxes;
    ''' saving must change that customer rather than add another.
    ''' </summary>
    <Fact>
    Public Sub CustomerFoundByNameFillsTheCallScreen()
        Dim cr As New Configuracoes
        cr.ModuloCadastrarCliente("11122233396", "1", "Ana Lima 320", #1/2/1980#, "Rua A 1", "Centro", "Santos", "SP", "1133334444", "11999998888", "ana@x.br", "portao azul", "11000100", "320")
        ' Bruno has no CPF and no "Ana" in his name, so the filter below must drop him; the
        ' trailing "320" matches the login used in both tests.
        cr.ModuloCadastrarCliente("", "1", "Bruno 320", #1/2/1981#, "Rua B 2", "Vila", "Santos", "SP", "1", "2", "", "", "11000200", "320")
        Ui.Run(Sub()
                   LogIn("320")
                   Dim f As New FrmChamaCliente
                   f.Show()
                   f.txtCliente.Text = "Ana"
                   Assert.Equal(1, f.gvClientes.Rows.Count)
                   ' After the skipped first column, the next ten run from CPF to CEP with the
                   ' reference text before the CEP; the e-mail given at registration is not among
                   ' them.
                   Assert.Equal({"11122233396", "Ana Lima 320", "Rua A 1", "Centro", "Santos", "SP", "1133334444", "11999998888", "portao azul", "11000100"}, Row(f.gvClientes, 0).Skip(1).Take(10))
                   ' Selecting a cell of row 0 is what fills the boxes checked next.
                   f.gvClientes.CurrentCell = f.gvClientes.Rows(0).Cells(2)
                   Assert.Equal("Ana Lima 320", f.txtMensalista.Text)
                   Assert.Equal("portao azul", f.txtreferencia.Text)
                   Assert.Equal("11000100", f.txtCep.Text)
                   f.txtreferencia.Text = "portao verde"
                   Ui.Click(f.Button1)
                   f.Dispose()
               End Sub)
        ' Exactly one row for Ana, with the old CPF and the new reference, shows that Button1
        ' changed the selected customer in place.
        Dim saved = Sql("SELECT cpf, Obs FROM WelroRentbCliente WHERE Nome = @p0", "Ana Lima 320").Rows
        Assert.Equal(1, saved.Count)
        Assert.Equal({"11122233396", "portao verde"}, {saved(0)("cpf"), saved(0)("Obs")})
    End Sub

    <Fact>
    Public Sub CustomersListedForEnvelopesAndTheirEmailsExported()
        Dim cr As New Configuracoes
        cr.ModuloCadastrarCliente("1", "1", "Carla 321", #1/2/1980#, "Rua C 3", "Centro", "Recife", "PE", "8133330000", "2", "carla@loja.com.br", "", "50000100", "321")
        cr.ModuloCadastrarCliente("2", "1", "Davi 321", #1/2/1980#, "Rua D 4", "Boa Vista", "Recife", "PE", "8133331111", "2", "sem email", "", "50000200", "321")
        ' Export files carry the current date with its slashes removed, so a dd/MM/yyyy short date
        ' of 15/09/2031 gives Email15092031Validado.txt; the name depends on the culture of the
        ' run.
        Dim day = Replace(FormatDateTime(Now, DateFormat.ShortDate), "/", "")
        Dim valid = "C:\ExportWelroRen\Email" & day & "Validado.txt"
        Dim full = "C:\ExportWelroRen\Email" & day & "Completo.txt"
        Ui.Run(Sub()
                   LogIn("321")
                   Dim f As New FrmEnvelope
                   f.Show()
                   ' A trailing new-entry row, if any, is left out of the count; both tenant-321
                   ' customers appear.
                   Assert.Equal(2, f.gvCliente.Rows.Cast(Of DataGridViewRow)().Count(Function(r) Not r.IsNewRow))
                   Dim c = f.gvCliente.Rows(0).Cells
                   ' Cells are read by index: 4 is the name, 6 to 9 the address, district, city
                   ' and state, and 14 the CEP.
                   Assert.Equal({"Carla 321", "Rua C 3", "Centro", "Recife", "PE", "50000100"}, {c(4).Value, c(6).Value, c(7).Value, c(8).Value, c(9).Value, c(14).Value})
                   f.Dispose()

                   ' Cleared so the success message found below comes from this export.
                   Ui.Messages.Clear()
                   Dim x As New FrmExportaEmailClientes
                   x.Show()
                   ' The counter shows both customers even though only Carla's e-mail is an
                   ' address.
                   Assert.Equal("2", x.LBLcONTADOR.Text)
                   Assert.Equal({"Carla 321", "carla@loja.com.br", "8133330000"}, Row(x.gv, 0))
                   Ui.Click(x.Button3)
                   Assert.Contains("Exportação Realizada com Sucesso !", Ui.Messages)
                   x.Dispose()
               End Sub)
        ' Davi's "sem email" reaches neither file; the full file joins name, e-mail and phone with
        ' padded dashes.
        Assert.Equal({"carla@loja.com.br"}, IO.File.ReadAllLines(valid))
        Assert.Equal({"Carla 321          -       carla@loja.com.br          -        8133330000"}, IO.File.ReadAllLines(full))
        ' The files sit at a fixed path outside the test folder, so they are removed here.
        IO.File.Delete(valid)
        IO.File.Delete(full)
    End Sub

    <Fact>
    Public Sub CustomerPurchasesBetweenDatesTotalled()
        Dim cr As New Configuracoes
        cr.ModuloCadastrarCliente("1", "1", "Elis 322", #1/2/1980#, "Rua", "Centro", "Natal", "RN", "1", "2", "", "", "59000000", "322")
        ' Purchases fall on 10/3, 10/9 and 11/1; the October window below keeps the first two.
        cr.CadastraHistoricoVendaCliente("Elis 322", "Cafe", "2", 12.5D, "Dinheiro", #10/3/2031#, "S1", "789001", "322")
        cr.CadastraHistoricoVendaCliente("Elis 322", "Acucar", "1", 4.25D, "Pix", #10/9/2031#, "S2", "789002", "322")
        cr.CadastraHistoricoVendaCliente("Elis 322", "Sal", "1", 2D, "Pix", #11/1/2031#, "S3", "789003", "322")
        Ui.Run(Sub()
                   LogIn("322")
                   Dim f As New FrmHistoricoClientesVendas
                   f.Show()
                   f.data1.Value = #10/1/2031#
                   f.data2.Value = #10/31/2031#
                   Ui.Click(f.Button1)
                   Assert.Equal(2, f.gv.Rows.Count)
                   ' After the skipped first column come customer, product, code, quantity,
                   ' payment and value, the value shown with a comma and two decimals.
                   Assert.Equal({"Elis 322", "Cafe", "789001", "2", "Dinheiro", "12,50"}, Row(f.gv, 0).Skip(1))
                   ' 12,50 + 4,25 = 16,75; the November purchase of 2 stays out of the total.
                   Assert.Equal("16,75", f.txttotal.Text)
                   f.Dispose()
               End Sub)
    End Sub

    <Fact>
    Public Sub CounterHelpFindsProductsByName()
        Product(323, "Prego 323", "323001", "Ferragens", "Não", "50000")
        Product(323, "Martelo 323", "323002", "Ferramentas", "Não", "50000")
        Ui.Run(Sub()
                   LogIn("323")
                   Dim f As New FrmHelpCaixaNomedosProdutos
                   f.Show()
                   ' With no filter yet, both tenant-323 products are listed.
                   Assert.Equal(2, f.gv.Rows.Count)
                   f.TextBox2.Text = "Marte"
                   Ui.Click(f.Button5)
                   Assert.Equal(1, f.gv.Rows.Count)
                   ' The columns after the first are name, barcode and description ("Desc " plus
                   ' the name, as Product writes it).
                   Assert.Equal({"Martelo 323", "323002", "Desc Martelo 323"}, Row(f.gv, 0).Skip(1).Take(3))
                   ' Selecting the row copies its name and description into the boxes.
                   f.gv.CurrentCell = f.gv.Rows(0).Cells(1)
                   Assert.Equal("Martelo 323", f.NomeProdutoTextBox.Text)
                   Assert.Equal("Desc Martelo 323", f.TextBox1.Text)
                   f.Dispose()
               End Sub)
    End Sub

    <Fact>
    Public Sub ProductTakesAShowcasePosition()
        ' vitrine holds the showcase position: Torta 1 and Bolo 2, while 50000 marks products
        ' outside the showcase.
        Product(324, "Bolo 324", "324001", "Doces", "Sim", "2")
        Product(324, "Torta 324", "324002", "Doces", "Sim", "1")
        Product(324, "Pudim 324", "324003", "Doces", "Não", "50000")
        Product(324, "Coxinha 324", "324004", "Salgados", "Não", "50000")
        Ui.Run(Sub()
                   LogIn("324")
                   Dim f As New frmOrdernarVitrine
                   f.Show()
                   ' The showcase grid lists only placed products, ordered by position, so Torta
                   ' comes before Bolo.
                   Assert.Equal({"Torta 324", "Bolo 324"}, f.gv2.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells(1).Value).ToArray())
                   f.TextBox2.Text = "Pudim"
                   Ui.Click(f.Button1)
                   ' Picks the product to place (Pudim, at 50000), then below the slot to give it
                   ' (Bolo's position 2).
                   f.gv.CurrentCell = f.gv.Rows(0).Cells(1)
                   Assert.Equal("324003", f.txtCodigoBarrasEstoque.Text)
                   Assert.Equal("50000", f.txtPosicaoEstoque.Text)
                   f.gv2.CurrentCell = f.gv2.Rows(1).Cells(1)
                   Assert.Equal("324001", f.txtCodigoBarrasSite.Text)
                   Assert.Equal("2", f.txtPosicao.Text)
                   ' Button4 swaps the two positions: afterwards Pudim holds 2 and Bolo 50000, as
                   ' the query below confirms, and Torta keeps 1.
                   Ui.Click(f.Button4)
                   f.cbocategoria.Text = "Salgados"
                   Ui.Click(f.Button6)
                   ' The category filter on the stock grid leaves only the Salgados product.
                   Assert.Equal({"Coxinha 324"}, f.gv.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells(1).Value).ToArray())
                   f.Dispose()
               End Sub)
        ' Ordered by barcode, the rows are 324001 Bolo, 324002 Torta and 324003 Pudim.
        Dim positions = Sql("SELECT CodigoBarras, vitrine FROM WelroRentbNomeProduto WHERE IdAdmin = 324 ORDER BY CodigoBarras").Rows
        Assert.Equal("50000", positions(0)("vitrine"))
        Assert.Equal("1", positions(1)("vitrine"))
        Assert.Equal("2", positions(2)("vitrine"))
    End Sub

    <Fact>
    Public Sub ProductPhotoShownFromItsBytesThenSaved()
        ' A 7×5 PNG built in memory is stored as the product's photo.
        Dim png As New IO.MemoryStream
        Using picture As New Bitmap(7, 5)
            picture.Save(png, Imaging.ImageFormat.Png)
        End Using
        Product(325, "Vaso 325", "325001", "Casa", "Não", "50000", png.ToArray())
        Ui.Run(Sub()
                   LogIn("325")
                   Dim f As New FrmProdutoaddFoto
                   f.Show()
                   Assert.Equal({"Vaso 325", "325001"}, Row(f.gv, 0).Skip(1).Take(2))
                   f.gv.CurrentCell = f.gv.Rows(0).Cells(1)
                   Assert.Equal("Vaso 325", f.txtProdutos.Text)
                   ' The picture box must decode the stored bytes, so its size matches the bitmap.
                   Assert.Equal(New Size(7, 5), f.picFoto.Image.Size)
                   Ui.Click(f.Button4)
                   Assert.Contains("Produto Alterado Com Sucesso !", Ui.Messages)
               End Sub)
        Dim saved = CType(Sql("SELECT foto FROM WelroRentbNomeProduto WHERE IdAdmin = 325").Rows(0)(0), Byte())
        ' FF D8 is the JPEG start marker, so saving re-encodes the photo as JPEG instead of
        ' keeping the PNG bytes.
        Assert.Equal(New Byte() {&HFF, &HD8}, saved.Take(2).ToArray())
    End Sub

    <Fact>
    Public Sub OpenServiceOrdersBetweenDatesWithTheirItems()
        Dim cr As New Configuracoes
        ' Subtotal, discount and total are 100, 10 and 90 for Gil, as the boxes checked below
        ' show; "326-1" is the order number that items attach to.
        cr.gravarRecibo("P1", "Gil 326", "1", "2", "Rua G", "Centro", "Belem", "66000000", "PA", #12/1/2031#, #12/10/2031#, 100D, 0D, 10D, 90D, "", "Aberto", "Pintura", "326-1", "326")
        cr.gravarRecibo("P2", "Ivo 326", "1", "2", "Rua I", "Centro", "Belem", "66000000", "PA", #12/5/2031#, #12/15/2031#, 50D, 0D, 0D, 50D, "", "Aberto", "Reparo", "326-2", "326")
        cr.gravarRecibo("P3", "Jo 326", "1", "2", "Rua J", "Centro", "Belem", "66000000", "PA", #12/20/2031#, #12/25/2031#, 70D, 0D, 0D, 70D, "", "Aberto", "Reparo", "326-3", "326")
        ' Items attach only to order 326-1, so Gil's order is the one that shows products.
        cr.gravarReciboPRodutos("326-1", "111", "Tinta", 60D)
        cr.gravarReciboPRodutos("326-1", "112", "Rolo", 40D)
        Ui.Run(Sub()
                   LogIn("326", "1")
                   Dim f As New FrmOrdemServicoConsulta
                   f.Show()
                   f.data1.Value = #12/1/2031#
                   f.data2.Value = #12/10/2031#
                   ' The window 12/1 to 12/10 keeps Gil and Ivo, and Ivo's second date, 12/15,
                   ' does not exclude him; Jo's order from 12/20 is left out.
                   Ui.Click(f.Button1)
                   Assert.Equal("2", f.lbltotal.Text)
                   ' 140,00 is the sum of the registered totals, 90 + 50, not of the subtotals
                   ' (150).
                   Assert.Equal("140,00", f.TextBox1.Text)
                   ' Selecting Gil's row loads his items into the second grid and his amounts into
                   ' the boxes.
                   f.gv.CurrentCell = f.gv.Rows(0).Cells(2)
                   Assert.Equal("Gil 326", f.gv.CurrentRow.Cells(2).Value)
                   Assert.Equal({"Tinta", "Rolo"}, f.DataGridView1.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) r.Cells(3).Value).ToArray())
                   Assert.Equal(90D, CDec(f.txttotalOSRegistrado.Text))
                   Assert.Equal(100D, CDec(f.txtSubTotal.Text))
                   Assert.Equal(10D, CDec(f.txtDesconto.Text))
                   f.Dispose()
               End Sub)
    End Sub

    <Fact>
    Public Sub ServiceOrderWithoutTitleStaysOpen()
        Ui.Run(Sub()
                   LogIn("332")
                   Dim f As New FrmOrdemServico
                   f.Show()
                   f.txtProcuraProduto.Text = "Pintura"
                   f.txtValorFatura.Text = "50,00"
                   ' Service and value are filled but no title, so finishing with Button4 is
                   ' refused with a message and the form stays open.
                   Ui.Click(f.Button2)
                   Ui.Click(f.Button4)
                   Assert.Contains("Preencha na segunda tela o titulo da Ordem de Serviço", Ui.Messages)
                   Assert.False(f.IsDisposed)
                   f.Dispose()
               End Sub)
    End Sub

    <Fact>
    Public Sub EmployeeRegisteredInASectorThenSentToAnOrder()
        Dim cr As New Configuracoes
        ' Creates the sector for tenant 327 so the employee form can offer it.
        cr.ModuloCadastroSetorFuncionario("Entregas 327", "1500", "Loja", "327")
        cr.gravarRecibo("P1", "Lia 327", "1", "2", "Rua L 5", "Centro", "Vitoria", "29000000", "ES", #12/1/2031#, #12/10/2031#, 80D, 0D, 0D, 80D, "", "Aberto", "Instalacao", "327-1", "327")
        Ui.Run(Sub()
                   LogIn("327")
                   Dim f As New FrmFuncionario
                   f.Show()
                   ' FindStringExact gives the index of the item whose text matches exactly, which
                   ' selects that sector.
                   f.cboSetor.SelectedIndex = f.cboSetor.FindStringExact("Entregas 327")
                   Assert.Equal("Entregas 327", f.cboSetor.Text)
                   f.txtcpf.Text = "52998224725"
                   f.txtrg.Text = "12"
                   f.txtnome.Text = "Otavio 327"
                   f.txtdataNasc.Text = "01021990"
                   f.txtendereco.Text = "Rua O"
                   f.txtbairro.Text = "Centro"
                   f.txtcidade.Text = "Vitoria"
                   f.txtuf.Text = "ES"
                   f.txttelefonecomercial.Text = "2733330000"
                   f.txttelefonecelular.Text = "27999990000"
                   Ui.Click(f.Button1)
                   Assert.Contains("Cadastrado Realizado com sucesso", Ui.Messages)
                   f.Dispose()

                   Dim s As New FrmSaidaEquipe
                   s.Show()
                   ' The only employee of tenant 327 is preselected.
                   Assert.Equal("Otavio 327", s.cbofuncionario.Text)
                   ' Selecting a cell of the open order fills the customer, address, state, title
                   ' and order-number boxes.
                   s.gv.CurrentCell = s.gv.Rows(0).Cells(17)
                   Assert.Equal({"Lia 327", "Rua L 5", "ES", "Instalacao", "327-1"}, {s.txtCliente.Text, s.txtenderecojunto.Text, s.txtuf.Text, s.txttituloServiço.Text, s.txtnos.Text})
                   Ui.Click(s.Button1)
                   Assert.Contains("Cadastro de Recibo Realizado com  Sucesso", Ui.Messages)
               End Sub)
        ' The employee kept the chosen sector, the dispatch records the employee, and the receipt
        ' created as "Aberto" is now "Fechado".
        Assert.Equal("Entregas 327", Sql("SELECT Setor FROM WelroRentbFuncionario WHERE IdAdmin = 327").Rows(0)(0))
        Assert.Equal("Otavio 327", Sql("SELECT Funcionario FROM WelroRentbSaidaServico WHERE IdAdmin = 327").Rows(0)(0))
        Assert.Equal("Fechado", Sql("SELECT Categoria FROM WelroRentbReciboImpresso WHERE IdAdmin = 327").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub SupplierRegisteredInACategory()
        Dim cr As New Configuracoes
        cr.CadastraFornecedor("Bebidas 328", "Loja", "328")
        cr.CadastraFornecedor("Limpeza 328", "Loja", "328")
        Ui.Run(Sub()
                   LogIn("328")
                   Dim f As New FrmFornecedor
                   f.Show()
                   ' Only this tenant's two categories fill the list.
                   Assert.Equal(2, f.CboCategoria.Items.Count)
                   f.CboCategoria.SelectedIndex = f.CboCategoria.FindStringExact("Limpeza 328")
                   f.txtcnpj.Text = "11444777000161"
                   f.txtIE.Text = "1"
                   f.txtnome.Text = "Distribuidora 328"
                   f.txtlogradouro.Text = "Rua"
                   f.txtendereco.Text = "Z"
                   f.txtenderecocomplemento.Text = "Galpao"
                   f.txtendereconumero.Text = "9"
                   f.txtbairro.Text = "Centro"
                   f.txtcidade.Text = "Maceio"
                   f.txtcep.Text = "57000000"
                   f.txtuf.Text = "AL"
                   f.txttelefonecomercial.Text = "8233330000"
                   f.txttelefonecelular.Text = "8299990000"
                   f.txtcontato.Text = "Rui"
                   f.txtagencia.Text = "1"
                   f.txtcontacorrente.Text = "2"
                   Ui.Click(f.Button1)
                   Assert.Contains("Cadastrado Realizado com sucesso", Ui.Messages)
                   f.Dispose()
               End Sub)
        ' The saved supplier carries the chosen category, Limpeza rather than Bebidas.
        Assert.Equal("Limpeza 328", Sql("SELECT Categoria FROM WelroRentbFornecedor WHERE IdAdmin = 328").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub OpeningStockOfASupplierWithItsCost()
        Product(329, "Arroz 329", "329001", "Graos", "Não", "50000")
        Product(329, "Feijao 329", "329002", "Graos", "Não", "50000")
        ' Feijao moves to another supplier, so only Arroz belongs to "Forn 329", the supplier
        ' Product derives from tenant 329.
        Sql("UPDATE WelroRentbNomeProduto SET Fornecedor = 'Outro' WHERE CodigoBarras = '329002'")
        Sql("INSERT INTO WelroRentbFornecedor (Nome, IdAdmin) VALUES ('Outro', 329)")
        ' Both suppliers are registered so the combo can list them.
        Sql("INSERT INTO WelroRentbFornecedor (Nome, IdAdmin) VALUES ('Forn 329', 329)")
        Ui.Run(Sub()
                   LogIn("329")
                   Dim f As New RelatorioEstoqueInicial
                   f.Show()
                   f.cboFornecedor.SelectedIndex = f.cboFornecedor.FindStringExact("Forn 329")
                   ' The window covers 9/15/2031, the date Product writes.
                   f.txtData.Value = #9/1/2031#
                   f.txtdata2.Value = #9/30/2031#
                   Ui.Click(f.Button1)
                   Assert.Equal("1", f.lbltotal.Text)
                   Dim c = f.GV.Rows(0).Cells
                   ' Cell 1 is the name, 2 the barcode, 4 the cost and 5 the price; cell 3 holds
                   ' the initial stock 4 and cell 7 the stock quantity 6, compared as decimals
                   ' below.
                   Assert.Equal({"Arroz 329", "329001", "1,50", "3,00"}, {c(1).Value, c(2).Value, c(4).Value, c(5).Value})
                   Assert.Equal(4D, CDec(c(3).Value))
                   Assert.Equal(6D, CDec(c(7).Value))
                   ' The total is initial stock times cost: 4 × 1,50 = 6,00.
                   Assert.Equal("6,00", f.TextBox2.Text)
                   ' Changing the row between clicks shows the search rereads the table: 2.5 ×
                   ' 1,50 = 3,75.
                   Sql("UPDATE WelroRentbNomeProduto SET EstoqueInicial = 2.5 WHERE CodigoBarras = '329001'")
                   Ui.Click(f.Button1)
                   Assert.Equal("3,75", f.TextBox2.Text)
                   ' In the ch2 mode the search goes by barcode; Feijao is found although it
                   ' belongs to Outro, giving 4 × 1,50 = 6,00.
                   Ui.Click(f.ch2)
                   f.TextBox1.Text = "329002"
                   Ui.Click(f.Button3)
                   Assert.Equal("6,00", f.TextBox2.Text)
                   f.Dispose()
               End Sub)
    End Sub

    <Fact>
    Public Sub OnlineStockByNameAndByCategory()
        Dim cr As New Configuracoes
        cr.ModuloCadastrodeCategoriaProdutos("Bebidas 330", "Loja", "330")
        cr.ModuloCadastrodeCategoriaProdutos("Sucos 330", "Loja", "330")
        Product(330, "Suco Uva 330", "330001", "Bebidas 330", "Não", "50000")
        Product(330, "Suco Caju 330", "330002", "Sucos 330", "Não", "50000")
        Ui.Run(Sub()
                   LogIn("330")
                   Dim f As New FrmRelatorioEstoqueOnline
                   f.Show()
                   ' Only tenant 330's two categories are listed.
                   Assert.Equal(2, f.cboCategoria.Items.Count)
                   f.TextBox3.Text = "Suco"
                   ' A name search on "Suco" matches both products across categories.
                   Ui.Click(f.Button3)
                   Assert.Equal("2", f.lbltotal.Text)
                   ' With the category filter on, only the Sucos 330 product remains.
                   f.chCategoria.Checked = True
                   f.cboCategoria.SelectedIndex = f.cboCategoria.FindStringExact("Sucos 330")
                   Ui.Click(f.Button3)
                   Assert.Equal("1", f.lbltotal.Text)
                   Dim c = f.GV.Rows(0).Cells
                   ' Cell 0 is the name, 2 the category, 3 the barcode and 4 the price; cell 1
                   ' holds the stock quantity 6 written by Product.
                   Assert.Equal({"Suco Caju 330", "Sucos 330", "330002", "3,00"}, {c(0).Value, c(2).Value, c(3).Value, c(4).Value})
                   Assert.Equal(6D, CDec(c(1).Value))
                   f.Dispose()
               End Sub)
    End Sub

    <Fact>
    Public Sub ReceivablesOfAnOriginBetweenDatesThenOneDeleted()
        Dim cr As New Configuracoes
        ' Two receivables come from Escola 331 in July and one from Balcao 331; the origin is the
        ' third argument.
        cr.PlanoRecebimento(#7/2/2031#, "Mensalidade 331", "Escola 331", "Servicos", "Boleto", 200D, "Aberto", "1", "1", "331")
        cr.PlanoRecebimento(#7/20/2031#, "Matricula 331", "Escola 331", "Servicos", "Boleto", 50D, "Aberto", "1", "1", "331")
        cr.PlanoRecebimento(#7/21/2031#, "Venda 331", "Balcao 331", "Vendas", "Pix", 9D, "Aberto", "1", "1", "331")
        Ui.Run(Sub()
                   LogIn("331")
                   Dim f As New FrmConsultaContasReceverPERIODO
                   f.Show()
                   ' The confirmation is answered in advance; clicking delete before any search
                   ' leaves the data as it was, since two rows are still found below.
                   Ui.AnswerYes(f)
                   Ui.Click(f.Button3)
                   ' The plan list holds each origin once: Escola and Balcao.
                   Assert.Equal(2, f.cboplano.Items.Count)
                   f.cboplano.SelectedIndex = f.cboplano.FindStringExact("Escola 331")
                   f.data1.Value = #7/1/2031#
                   f.data2.Value = #7/31/2031#
                   Ui.Click(f.Button1)
                   Assert.Equal("2", f.lbltotal.Text)
                   ' Columns 2 to 5 hold description, origin, group and payment method.
                   Assert.Equal({"Mensalidade 331", "Escola 331", "Servicos", "Boleto"}, Row(f.gv, 0).Skip(2).Take(4))
                   ' 200 + 50; the Balcao sale of 9 is filtered out by origin.
                   Assert.Equal("250,00", f.TextBox1.Text)
                   ' Row 1 holds Matricula 331; after the confirmed delete, only the 200 remains.
                   f.gv.CurrentCell = f.gv.Rows(1).Cells(2)
                   Ui.AnswerYes(f)
                   Ui.Click(f.Button3)
                   Assert.Equal("1", f.lbltotal.Text)
                   Assert.Equal("200,00", f.TextBox1.Text)
                   f.Dispose()
               End Sub)
        ' The deleted receivable is gone from the table, not just from the grid.
        Assert.Equal(0, Sql("SELECT IdNumero FROM WelroRentbReceber WHERE Descricao = 'Matricula 331'").Rows.Count)
    End Sub
End Class
