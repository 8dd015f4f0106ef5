' Builds, saves and prints a quote. Product lookups fill the entry fields, AddItemNOvo puts lines
' into the PDV grid, SomaProdução totals them into txttotal and txtItens, and darDesconto
' subtracts txtdesconto. txtCodID holds the session id that every save, load and close call passes
' on, and the admin id is re-read from MDIprincipal.lblIdAdmin on each query. gravar first
' rewrites the session's lines through AddItem and then updates the header as "Aberto".
' CancelaOrcamento and EfetivarCompra send the same header update as "Cancelado" or "Finalizado"
' without touching the lines. A saved quote is bound to gvRetorno by CarregaGV and only reaches
' PDV when RecuperaGVGravado copies it.
Imports WelroRen.CaixaR
Imports System.Drawing.Printing


Partial Public Class FrmOrcamentoProdutos
    Inherits System.Windows.Forms.Form

    Private Sub FrmOrcamentoProdutos_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

    End Sub


    Private Sub FrmOrcamentoProdutos_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

    End Sub

    ''' <summary>
    ''' KeyData holds the full key with modifiers, so only a bare Right or Left arrow moves focus;
    ''' Right goes to GvProduto and Left to the PDV grid.
    ''' </summary>
    Private Sub FrmOrcamentoProdutos_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        If e.KeyData = Keys.Right Then
            GvProduto.Focus()
        End If
        If e.KeyData = Keys.Left Then
            PDV.Focus()
        End If
    End Sub
    Private Sub FrmOrcamentoProdutos_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The printer path and the salesperson list load first, so txtcaminhoimpressora is filled
        ' before any print request.
        Call CarregaImpressora()
        Call CarregaVendedor()
        Dim obj As New Configuracoes
        Dim Idadmin As String

        Idadmin = MDIprincipal.lblIdAdmin.Text
        cboPagamento.DataSource = obj.BuscaPagamentos(Idadmin).WelroRenTbPagamento
        cboPagamento.DisplayMember = "Nome"
        ' DisplayMember and ValueMember are both "Nome", so SelectedValue gives the payment name
        ' rather than a key.
        cboPagamento.ValueMember = "Nome"

        ' The first freight mode is selected before chamaFrete runs, so it sees index 0 rather
        ' than no selection.
        cbomodFrete.SelectedIndex = 0
        chamaFrete()
    End Sub
    Public Sub CarregaVendedor()
        Dim IDAmin As String

        IDAmin = MDIprincipal.lblIdAdmin.Text
        cboatentendente.DataSource = cr.BuscaVendedor(IDAmin).WelroRenTbFuncionario
        cboatentendente.DisplayMember = "Nome"
        ' As with payments, SelectedValue is the salesperson's name.
        cboatentendente.ValueMember = "Nome"

    End Sub

    Public Sub CarregaImpressora()

        Dim Impressora As String
        Dim CaminhoImpressora As String
        Dim IDAmin As String

        Impressora = "Orcamento"
        IDAmin = MDIprincipal.lblIdAdmin.Text
        cr.LocalizaImpressora(Impressora, IDAmin)
        ' The path is read from gImpressoradirecionada only after LocalizaImpressora has run for
        ' the "Orcamento" category; Imprimir_Fornecedores uses this text as the printer name.
        CaminhoImpressora = cr.gImpressoradirecionada
        txtcaminhoimpressora.Text = CaminhoImpressora
        txtStatusCatIMP.Text = Impressora
    End Sub

    Public Sub BuscaCodigoOrcamento()

        Dim idreferencia As String
        Dim IDAmin As String
        Dim idSessao As String
        idreferencia = txtReferenciaid.Text
        IDAmin = MDIprincipal.lblIdAdmin.Text
        cr.ConsultaIDOrcamentoAberto(idreferencia, IDAmin)
        idSessao = cr.GIdSessaoOrcamento
        ' txtCodID is the session key that AddItem, CarregaGV, gravar and the close methods send;
        ' gravar refuses to save while it is empty.
        txtCodID.Text = idSessao

    End Sub

    Public Sub BuscaCliente()

        Dim NomeCliente As String
        Dim IDAmin As String
        Dim EnderecoCliente As String
        Dim BairroCliente As String
        Dim Telefone As String
        Dim CelularCliente As String
        Dim CidadeCliente As String
        Dim UfCliente As String

        NomeCliente = txtCliente.Text
        IDAmin = MDIprincipal.lblIdAdmin.Text
        ' The lookup uses the name as typed, and only the address and phone fields are copied
        ' back, so txtCliente keeps the user's text.
        cr.ModuloConsultaClientePORNOME(NomeCliente, IDAmin)
        EnderecoCliente = cr.GEnderecoCliente
        BairroCliente = cr.GBairroCliente
        Telefone = cr.GTelefoneCliente
        CelularCliente = cr.GCelularCliente
        CidadeCliente = cr.GCidadeCliente
        UfCliente = cr.GUfCliente


        txtEndereco.Text = EnderecoCliente
        txtbairro.Text = BairroCliente
        txttelefone.Text = Telefone
        txtcelular.Text = CelularCliente
        TxtCidade.Text = CidadeCliente
        TXTUF.Text = UfCliente

    End Sub

    ''' <summary>
    ''' Matches on the product name in txtProcuraProduto and fills price and barcode, resetting
    ''' quantity to "1". AddItemNOvo reads txtProdutos, txtPreço and txtCodBar, not these fields.
    ''' </summary>
    Public Sub BuscaProdutoPORProduto()
        Dim PRODUTO As String
        Dim DATA As String
        Dim CodBarras As String
        Dim ExisteProduto As Boolean
        Dim IDAmin As String
        Dim Valor As String
        Dim ValorVenda As String
        Dim DescricaoProduto As String

        IDAmin = MDIprincipal.lblIdAdmin.Text
        Dim obj As New Configuracoes

        PRODUTO = txtProcuraProduto.Text
        ExisteProduto = obj.BuscaProdutoCadastradorPRODUTO(PRODUTO, IDAmin)
        If (ExisteProduto = True) Then
            PRODUTO = obj.gProduto
            DescricaoProduto = obj.gDescricaoProduto
            ValorVenda = obj.gPrecoVenda
            CodBarras = obj.gCodigoBarras
            txtvalor.Text = ValorVenda
            txtcodigoBarras.Text = CodBarras
            txtquantidade.Text = "1"
        Else

            ' A miss clears the search text and price but leaves the barcode field as it was.
            MsgBox("Nenhum Produto Encontrado", vbExclamation, "Produto")
            txtProcuraProduto.Text = ""
            txtvalor.Text = ""
        End If


    End Sub

    ''' <summary>
    ''' Barcode counterpart of BuscaProdutoPORProduto. It runs when txtcodigoBarras loses focus and
    ''' fills the product name instead of the barcode.
    ''' </summary>
    Public Sub BuscaProduto()
        Dim PRODUTO As String
        Dim DATA As String
        Dim CodBarras As String
        Dim ExisteProduto As Boolean
        Dim IDAmin As String
        Dim Valor As String
        Dim ValorVenda As String
        Dim DescricaoProduto As String

        IDAmin = MDIprincipal.lblIdAdmin.Text
        Dim obj As New Configuracoes

        CodBarras = txtcodigoBarras.Text
        ExisteProduto = obj.BuscaProdutoCadastradorCodigoBarrasCaixa(CodBarras, IDAmin)
        If (ExisteProduto = True) Then
            PRODUTO = obj.gProduto
            DescricaoProduto = obj.gDescricaoProduto
            ValorVenda = obj.gPrecoVenda

            txtquantidade.Text = "1"
            txtProcuraProduto.Text = PRODUTO
            txtvalor.Text = ValorVenda
        Else

            MsgBox("Nenhum Produto Encontrado", vbExclamation, "Produto")
            txtProcuraProduto.Text = ""
            txtvalor.Text = ""
        End If


    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click

    End Sub


    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        FrmProcuraProduto.Show()
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        ' Each click adds one line built from txtProdutos, txtPreço and txtCodBar.
        AddItemNOvo()

    End Sub
    ''' <summary>
    ''' Copies saved rows from gvRetorno into PDV by position. gvRetorno's designer columns 0–4
    ''' (Produto, Quantidade, uni, Valor, CodigoBarras; any other column of the data comes after them)
    ''' go into PDV columns 0–4, which AddItemNOvo and AddItem treat as product, quantity, price, total
    ''' and barcode, whatever the local names say.
    ''' </summary>
    Public Sub RecuperaGVGravado()

        Dim CODIGO As String
        Dim QTD As String
        Dim PRECO As String
        Dim TOTAL As String
        Dim UNIDADE As String
        Dim i As Integer = 0

        For Each Row As DataGridViewRow In gvRetorno.Rows

            If Row.Cells(0).Value IsNot Nothing Then

                TOTAL = Row.Cells(0).Value
                QTD = Row.Cells(1).Value
                UNIDADE = Row.Cells(2).Value
                PRECO = Row.Cells(3).Value
                CODIGO = Row.Cells(4).Value


                Dim row0 As String() = {TOTAL, QTD, UNIDADE, PRECO, CODIGO}
                With PDV.Rows
                    .Add(row0)
                End With
                With PDV
                    .Columns(0).DisplayIndex = 0
                End With
            End If

        Next

        ' SomaProdução sets txtItens to the PDV row count, which is copied just below.
        SomaProdução()
        If txtCodID.Text = "" Then

            ' With no session the count stays "0", so AddItem will not delete stored lines before
            ' saving.
            txtItensNovos.Text = "0"
        Else
            ' With a loaded session, e.g. 3 copied rows, txtItensNovos becomes "3", which tells
            ' AddItem to delete the stored lines before writing PDV again.
            txtItensNovos.Text = txtItens.Text
        End If

    End Sub
    Public Sub AddItemNOvo()

        Dim Produto As String
        Dim Quantidade As String
        Dim Preco As String
        Dim Total As String
        Dim Unidade As String
        Dim codigoBarras As String

        Produto = txtProdutos.Text
        ' Every new line starts at quantity "1,00" with total equal to unit price, using the comma
        ' decimal that CDec and SomaProdução expect.
        Quantidade = "1,00"
        Preco = txtPreço.Text
        Total = txtPreço.Text
        codigoBarras = txtCodBar.Text


        ' The order product, quantity, price, total, barcode matches the column indexes that
        ' AddItem and SomaProdução read.
        Dim row0 As String() = {Produto, Quantidade, Preco, Total, codigoBarras}
        With PDV.Rows
            .Add(row0)
        End With
        With PDV
            ' Keeps the product column displayed first after each add.
            .Columns(0).DisplayIndex = 0
        End With
        SomaProdução()

    End Sub
    Public Sub AddItem()

        Dim IdSessao As String
        Dim Produto As String
        Dim Quantidade As String
        Dim Preco As Decimal
        Dim Total As Decimal
        Dim Unidade As Decimal
        Dim i As Integer = 0
        Dim StatusProduto As String
        Dim CodigoDeBarras As String
        Dim ProdutoCADastrado As Boolean

        Dim IDAmin As String

        IDAmin = MDIprincipal.lblIdAdmin.Text


        ' Text comparison: "3" or "12" sort after "0" and trigger the delete, while "0" or "" skip
        ' it. The delete comes first because the loop below writes every filled PDV row again, and
        ' leftover lines would be duplicated.
        If txtItensNovos.Text > "0" Then

            Dim obj As New Configuracoes
            Dim idorcamentoAberto As String
            Dim statusDelete As Boolean
            idorcamentoAberto = txtCodID.Text
            statusDelete = obj.DeletaOrçamento(idorcamentoAberto, IDAmin)


        End If

        ' One CadastraOrcamentoAberto call per row with a product, all under the session id in
        ' txtCodID; rows with an empty first cell are skipped.
        For Each Row As DataGridViewRow In PDV.Rows

            If Row.Cells(0).Value IsNot Nothing Then

                IdSessao = txtCodID.Text
                Produto = Row.Cells(0).Value
                Quantidade = Row.Cells(1).Value
                ' CDec parses with the current culture, so these cells must hold comma-decimal
                ' text like the rest of the form. A line without a price is stored as 0, as
                ' SomaProdução counts it.
                Preco = If(IsNumeric(Row.Cells(2).Value), CDec(Row.Cells(2).Value), 0)
                Total = If(IsNumeric(Row.Cells(3).Value), CDec(Row.Cells(3).Value), 0)
                CodigoDeBarras = Row.Cells(4).Value


                ' Argument order is session, quantity, product, barcode, total, price, admin,
                ' which differs from the grid's column order.
                ProdutoCADastrado = cr.CadastraOrcamentoAberto(IdSessao, Quantidade, Produto, CodigoDeBarras, Total, Preco, IDAmin)


            End If
        Next

    End Sub

    Public Sub CarregaGV()

        Dim CodSeção As String
        Dim IDAmin As String

        CodSeção = txtCodID.Text
        IDAmin = MDIprincipal.lblIdAdmin.Text
        ' gvRetorno is bound to the saved lines, but SomaProdução sums PDV, so the totals shown
        ' here reflect PDV until RecuperaGVGravado copies the rows over.
        gvRetorno.DataSource = cr.AtulizaGridOrcamento(CodSeção, IDAmin).WelroRenTbOrcamentoAberto
        SomaProdução()

        ' A formatted zero keeps darDesconto's CDec from failing on an empty discount.
        If txtdesconto.Text = "" Then txtdesconto.Text = FormatNumber(0, 2)

        darDesconto()

    End Sub

    ''' <summary>
    ''' Sums column 3 (line total) of PDV. An empty or non-numeric cell, such as the line that
    ''' Adicionar adds before a product is chosen, counts as 0.
    ''' </summary>
    Public Sub SomaProdução()

        'NO FINAL DO DATAGRIDVIEW PDV --- [ A VIEW CALCULA OS TOTAIS ]
        Try
            Dim Total As Decimal
            For Each Row As DataGridViewRow In PDV.Rows

                If IsNumeric(Row.Cells(3).Value) Then Total += Row.Cells(3).Value
            Next
            ' Example: line totals "10,00", "" and "5,50" give txttotal "15,50". If anything
            ' throws, the catch leaves both text boxes as they were.
            txttotal.Text = FormatNumber(Total, 2)
            ' The count is every PDV row, including rows skipped by the sum.
            txtItens.Text = PDV.Rows.Count.ToString

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Recomputes the sum from the grid first, so repeated calls never subtract the discount twice.
    ''' Example: grid 100,00 and discount 10,00 give 90,00. Both fields must hold numeric text: the
    ''' LostFocus handler catches a failing CDec, CarregaGV does not.
    ''' </summary>
    Public Sub darDesconto()
        SomaProdução()

        Dim ValorParcial As Decimal = CDec(txttotal.Text)
        Dim ValorDesconto As Decimal = CDec(txtdesconto.Text)
        Dim SubTotal As Decimal = ValorParcial - ValorDesconto

        ' The Decimal is assigned as its own text, without FormatNumber's thousand separators, so
        ' 1.000,00 minus 0,00 shows as 1000,00.
        txttotal.Text = SubTotal
    End Sub
    Private Sub txtdesconto_Click(sender As Object, e As EventArgs) Handles txtdesconto.Click
        ' Clearing the field does not change the total; the discount is applied again only when
        ' the field loses focus.
        txtdesconto.Text = ""
        txtdesconto.Focus()
        txtdesconto.BackColor = Color.Blue
        txtdesconto.ForeColor = Color.White
    End Sub

    Private Sub txtdesconto_KeyUp(sender As Object, e As KeyEventArgs) Handles txtdesconto.KeyUp

        If e.KeyCode = Keys.Enter Then

            ' Enter writes the undiscounted sum to txttotal. Moving focus away then fires
            ' LostFocus, which formats the discount and runs darDesconto, so the displayed total
            ' ends up discounted.
            SomaProdução()

            txtProcuraProduto.Focus()

        End If
    End Sub

    Private Sub txtdesconto_LostFocus(sender As Object, e As EventArgs) Handles txtdesconto.LostFocus
        Try


            ' Empty becomes zero, and FormatNumber turns e.g. "5" into "5,00". Non-numeric text
            ' throws and is swallowed, leaving the discount text and the total unchanged.
            If txtdesconto.Text = "" Then txtdesconto.Text = "0,00"
            txtdesconto.Text = FormatNumber(txtdesconto.Text, 2)
            darDesconto()

        Catch ex As Exception

        End Try


    End Sub

    Private Sub txtdesconto_TextChanged(sender As Object, e As EventArgs) Handles txtdesconto.TextChanged

    End Sub

    Private Sub txtcodigoBarras_LostFocus(sender As Object, e As EventArgs) Handles txtcodigoBarras.LostFocus
        ' Runs the lookup every time the field loses focus, even if the barcode did not change.
        BuscaProduto()
    End Sub

    Private Sub txtcodigoBarras_TextChanged(sender As Object, e As EventArgs) Handles txtcodigoBarras.TextChanged

    End Sub
    ''' <summary>
    ''' Lines are written by AddItem before the header update. If the update fails, the lines stay
    ''' stored while the status remains unconfirmed.
    ''' </summary>
    Public Sub gravar()
        If txtCodID.Text = "" Then
            MsgBox("tem que criar sessão, clique em Novo", vbExclamation, "Validação")
        Else
            AddItem()

            Dim IDAmin As String

            IDAmin = MDIprincipal.lblIdAdmin.Text

            Dim CliCadastrado As Boolean
            Dim Financeiro As Boolean
            Dim contaReceber As Boolean
            Dim Finalizada As String

            Finalizada = "Aberto"

            If txtdesconto.Text = "" Then txtdesconto.Text = "0,00"
            Dim desconto As String = txtdesconto.Text
            Dim Total As String = txttotal.Text
            Dim sessao As String = txtCodID.Text
            Dim cliente As String = txtCliente.Text
            ' An empty total is sent as "0,00", matching the comma text the other fields use.
            If Total = "" Then Total = "0,00"


            Dim cadastroVendaFinalizada As Boolean
            cadastroVendaFinalizada = cr.AtualizaFechamentoOrcamento(desconto, Total, Finalizada, cliente, sessao, IDAmin)

            If cadastroVendaFinalizada = True Then

                MsgBox("Cadastro de Orçamento Relalizado com Sucesso !", vbExclamation, "Orçamento")
                ' A new instance rather than the default one, so the next quote starts on a blank
                ' form before this one closes.
                Dim Produto As Object = New FrmOrcamentoProdutos
                Produto.Show()

                Me.Close()


            Else
                MsgBox("Erro no Cadastro !", vbExclamation, "Orçamento")

            End If
            ' These run after either outcome, including after Me.Close on success.
            Button8.Enabled = True
            Button4.Enabled = False
        End If
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        gravar()
    End Sub

    Public Sub CancelaOrcamento()
        ' Defaults keep the header update from receiving empty amounts.
        If txtdesconto.Text = "" Then txtdesconto.Text = FormatNumber(0, 2)
        If txttotal.Text = "" Then txttotal.Text = FormatNumber(0, 2)

        Dim desconto As String
        Dim Total As String
        Dim sessao As String
        Dim cliente As String
        Dim IDAmin As String
        Dim cadastroVendaFinalizada As Boolean
        Dim Finalizada As String

        ' Same update as gravar with status "Cancelado", and the stored lines are not rewritten.
        Finalizada = "Cancelado"
        desconto = txtdesconto.Text
        Total = txttotal.Text
        sessao = txtCodID.Text
        cliente = txtCliente.Text

        IDAmin = MDIprincipal.lblIdAdmin.Text
        cadastroVendaFinalizada = cr.AtualizaFechamentoOrcamento(desconto, Total, Finalizada, cliente, sessao, IDAmin)

        If cadastroVendaFinalizada = True Then

            MsgBox("Orçamento Cancelado !", vbExclamation, "Orçamento")

            Me.Close()
            Me.Dispose()


        Else
            MsgBox("Erro no Cadastro !", vbExclamation, "Orçamento")

        End If
    End Sub
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        CancelaOrcamento()

        ' The consult form opens and this form closes whether or not the cancel succeeded; on
        ' success CancelaOrcamento has already closed and disposed it.
        FrmConsultaOrcamento.Show()

        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click, ImprimirToolStripMenuItem.Click

        If MDIprincipal.lblIdAdmin.Text = "2" Then
            Exit Sub
        End If

        ' Prints the PDV grid as a quote; the method name and the title set inside do not describe
        ' the content.
        Imprimir_Fornecedores()

    End Sub

    Private Sub Imprimir_Fornecedores()

        Try
            RelatorioTitulo = "Produtos Vendidos Mensalistas"

            Dim Documento As PrintDocument = New PrintDocument

            ' BeginPrint fires once before the first PrintPage, so Inicio_Impressao resets the row
            ' tags before Relatorio reads them.
            AddHandler Documento.PrintPage, AddressOf Relatorio
            AddHandler Documento.BeginPrint, AddressOf Inicio_Impressao

            Dim PrintPrev As New PrintPreviewDialog
            Documento.PrinterSettings.PrinterName = txtcaminhoimpressora.Text

            With PrintPrev
                .Document = Documento
                .WindowState = FormWindowState.Maximized
                .PrintPreviewControl.Zoom = 1
                .Text = RelatorioTitulo
                ' Print sends the job straight to the printer named in txtcaminhoimpressora.
                ' Exceptions from the page handlers come back through this call and are shown in
                ' the MsgBox below.
                Documento.Print()
            End With


        Catch ex As Exception
            MsgBox(ex.Message.ToString)
        End Try
    End Sub

    Private Sub Inicio_Impressao(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs)
        For Each LinhaFornecedor As DataGridViewRow In PDV.Rows
            ' Marks every row as unprinted, so each print job starts from the first row.
            LinhaFornecedor.Cells.Item(0).Tag = 0
        Next
        PaginaActual = 1
    End Sub

    Private Sub Relatorio(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Dim TopoDaPagina As Single = e.MarginBounds.Top
        Dim DireitoDaPagina As Single = e.MarginBounds.Right
        Dim RodapeDaPagina As Single = e.MarginBounds.Bottom
        Dim EsquerdoDaPagina As Single = e.MarginBounds.Left
        ' The line counter restarts on each page; PosY starts at a fixed 10 rather than at the top
        ' margin.
        LinhaAtual = 0
        Dim PosY As Single = 10
        Dim PosX As Single = 70
        Dim NomeEmpresa As String


        NomeEmpresa = MDIprincipal.lblNomeEmpresa.Text

        ' The header block is drawn again on every page, because each PrintPage call runs from the
        ' top.
        e.Graphics.DrawString(NomeEmpresa, New Font("Arial", 8, FontStyle.Bold), Brushes.Black, PosX, PosY + 5)


        PosY += 20
        e.Graphics.DrawLine(CanetaDaImpressora, EsquerdoDaPagina - 40, PosY, 370, PosY)
        PosY += 15

        e.Graphics.DrawString("Orçamento: ", New Font("Arial", 8, FontStyle.Bold), Brushes.Black, PosX, PosY + 5)
        e.Graphics.DrawString(txtCodID.Text, New Font("Arial", 8, FontStyle.Regular), Brushes.Black, EsquerdoDaPagina + 50, PosY + 5)

        e.Graphics.DrawString("Data: ", New Font("Arial", 8, FontStyle.Bold), Brushes.Black, 180, PosY + 5)
        e.Graphics.DrawString(txtdata.Text, New Font("Arial", 8, FontStyle.Regular), Brushes.Black, 220, PosY + 5)

        PosY += 20

        e.Graphics.DrawString("Nome: ", New Font("Arial", 8, FontStyle.Bold), Brushes.Black, PosX, PosY + 5)
        e.Graphics.DrawString(txtCliente.Text, New Font("Arial", 8, FontStyle.Regular), Brushes.Black, EsquerdoDaPagina + 50, PosY + 5)

        PosY += 20

        Dim FonteTitulo As New Font("Arial", 11, FontStyle.Bold)
        Dim Fontes As New Font("Arial", 11, FontStyle.Regular)

        e.Graphics.DrawString("** ORÇAMENTO **", New Font("Arial", 15, FontStyle.Bold), Brushes.Black, PosX, PosY + 5)
        PosY += 50

        e.Graphics.DrawString("Qtde.", FonteNegrito, Brushes.Black, EsquerdoDaPagina - 35, PosY, New StringFormat())
        e.Graphics.DrawString("Produto", FonteNegrito, Brushes.Black, EsquerdoDaPagina + 10, PosY, New StringFormat())
        e.Graphics.DrawString("Valor", FonteNegrito, Brushes.Black, EsquerdoDaPagina + 240, PosY, New StringFormat())

        ' Rows allowed per page are the margin height divided by the normal font's height, minus
        ' 30. Example: a height of 900 with a font height of 18 gives 50 − 30 = 20 rows.
        LinhasPorPagina = e.MarginBounds.Height / FonteNormal.GetHeight(e.Graphics) - 30

        For Each LinhaFornecedor As DataGridViewRow In PDV.Rows
            ' Tag 0 marks a row not yet printed and is set to 1 once drawn, so this While runs at
            ' most once per row and never prints a row twice. Rows past LinhasPorPagina keep Tag
            ' 0 for the next page.
            While LinhaAtual < LinhasPorPagina AndAlso LinhaFornecedor.Cells.Item(0).Tag = 0
                PosicaoDaLinha = TopoDaPagina + (LinhaAtual * EspacoEntreLinhas.GetHeight(e.Graphics))
                PosY += 20
                ' Printed columns are cell 1 under "Qtde.", cell 0 under "Produto" and cell 3
                ' under "Valor". Each printed row needs values in these cells, or ToString throws
                ' and the job ends in the MsgBox of Imprimir_Fornecedores.
                e.Graphics.DrawString(LinhaFornecedor.Cells(1).Value.ToString,
                                  Fontescrita,
                                  Brushes.Black,
                                  EsquerdoDaPagina - 33,
                                  PosY,
                                  New StringFormat())

                e.Graphics.DrawString(LinhaFornecedor.Cells(0).Value.ToString,
                                  Fontescrita,
                                  Brushes.Black,
                                  EsquerdoDaPagina + 10,
                                  PosY,
                                  New StringFormat())


                e.Graphics.DrawString(LinhaFornecedor.Cells(3).Value.ToString,
                                  Fontescrita,
                                  Brushes.Black,
                                  EsquerdoDaPagina + 240,
                                  PosY,
                                  New StringFormat())


                ' A rule under each row, spanning from left of the margin to x = 370.
                e.Graphics.DrawLine(CanetaDaImpressora, EsquerdoDaPagina - 40, PosY, 370, PosY)

                LinhaAtual += 1
                LinhaFornecedor.Cells.Item(0).Tag = 1
            End While
        Next


        ' Discount and total are drawn after the rows on every page, not only on the last one.
        PosY += 40
        e.Graphics.DrawString("Desconto:  R$ " & txtdesconto.Text, FonteNegrito, Brushes.Black, 70, PosY, New StringFormat())

        PosY += 30
        e.Graphics.DrawString("Total:  R$ " & txttotal.Text, FonteNegrito, Brushes.Black, 70, PosY, New StringFormat())

        PosY += 30
        e.Graphics.DrawLine(CanetaDaImpressora, EsquerdoDaPagina - 40, PosY, 370, PosY)

        PosY += 10

        e.Graphics.DrawString("Sistema WelroRen Modelo Software - (11)5555-0100", New Font("Arial", 8, FontStyle.Bold), Brushes.Black, PosX, PosY + 5)

        ' Another page is requested only while some row is still unprinted (Tag 0).
        e.HasMorePages = False
        For Each LinhaFornecedor As DataGridViewRow In PDV.Rows
            If LinhaFornecedor.Cells.Item(0).Tag = 0 Then e.HasMorePages = True
        Next

    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click, SatToolStripMenuItem.Click

        BuscaDataCaixa()

    End Sub

    Public Sub EfetivarCompra()
        Dim desconto As String
        Dim Total As String
        Dim sessao As String
        Dim cliente As String
        Dim IDAmin As String
        Dim cadastroVendaFinalizada As Boolean
        Dim Finalizada As String

        ' Same header update with status "Finalizado". The line items are not rewritten, and the
        ' text fields are sent without the empty-value defaults that gravar and CancelaOrcamento
        ' apply.
        Finalizada = "Finalizado"
        desconto = txtdesconto.Text
        Total = txttotal.Text
        sessao = txtCodID.Text
        cliente = txtCliente.Text

        IDAmin = MDIprincipal.lblIdAdmin.Text
        cadastroVendaFinalizada = cr.AtualizaFechamentoOrcamento(desconto, Total, Finalizada, cliente, sessao, IDAmin)

        If cadastroVendaFinalizada = True Then

            MsgBox("Orçamento Finalizado com Sucesso !", vbExclamation, "Orçamento")

            ' IrCAIXA runs before the form closes and is disposed.
            IrCAIXA()
            Me.Close()
            Me.Dispose()


        Else
            MsgBox("Erro no Cadastro !", vbExclamation, "Orçamento")

        End If
    End Sub


End Class
