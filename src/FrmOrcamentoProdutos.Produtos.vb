' Implements the product-picking and checkout side of the budget (orçamento) form. Typing in
' txtProcuraProduto reloads GvProduto from Configuracoes.CarregaProdutoORCAAMENTO, and the current
' result row is mirrored into text boxes. The lines being quoted live in PDV in the order name,
' quantity, unit value, total, bar code, and the total is rebuilt from column 3. Novo either
' registers a new quote id or, for an existing quote in "Atualizar" mode, saves its closing values
' and reopens a fresh form. BuscaDataCaixa and ResultadoTrue replay the PDV lines into FrmBalcao
' once an open cash register for today is found, or offer to open one. These routines share
' form-level fields such as DataSistema, horaSistema, Quantidade, ValorBusca and resultado.
Imports System
Imports System.Math

Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.Web.UI.WebControls.DataGrid
Imports System.Deployment.Application.ApplicationDeployment
Imports Microsoft.Win32
Imports System.ServiceModel
Imports System.Net.Mail
Imports Tulpep.NotificationWindow

Partial Public Class FrmOrcamentoProdutos
    Inherits Form


    ''' <summary>
    ''' Called by BuscaDataCaixa only after resultado came back True, so every g* value it reads
    ''' from cr comes after that lookup. It either hands the quote to FrmBalcao and closes this
    ''' form, or offers to open a new caixa.
    ''' </summary>
    Sub ResultadoTrue()

        NomeCaixa = cr.gNomeCaixa
        'Buscando Data do Sistema que esta sendo utilizada
        DataSistema = cr.gIdDataCaixa
        'Buscando Flag se o Sistema esta Aberto ou não
        Dim flag = cr.gFlgStatusCaixa
        'Hora Sistema
        horaSistema = cr.ghoraCaixa
        'Id do Caixa
        Dim idcaixa As String = cr.gidNumeroCaixa
        ' Today's date in the same ddMMyyyy text form as DataSistema, with day and month
        ' zero-padded, so the match below is a plain string comparison.
        Dim Dat As String = Format(Now, "ddMMyyyy")
        ' The hand-off happens only when the flag is False and the caixa's date string equals
        ' today's. A caixa from another day, or one whose flag is True, falls to the Else branch
        ' that asks to open a new one.
        If flag = False And DataSistema = Dat Then
            'Carregando o Caixa Selecionado
            FrmBalcao.lblNomeCaixa.Text = NomeCaixa

            'Criando uma Função para pegar a Data sem a Hora pra utilizar como Busca
            FrmBalcao.lbldataCaixa.Text = Format(Now, "dd/MM/yyyy")
            'Carregando o ID do Caixa em Uso.
            FrmBalcao.lblIdCaixa.Text = idcaixa
            ' FrmBalcao is shown before the lines are pushed in, and the loop below drives it
            ' through its own text boxes.
            FrmBalcao.Show()

            'Lançando valores na Tela de Pagamento
            Dim wchave As String
            Dim wIDvendedor As String
            Dim wnomeitem As String
            Dim wvalor As String
            Dim wQuantidade As String
            ' Each PDV row is replayed rather than copied. Column 4 (bar code) goes into
            ' FrmBalcao's code box and column 1 (quantity) into its quantity box, then
            ' BuscaProduto runs, so FrmBalcao adds the items one at a time through its own lookup.
            For Each row As DataGridViewRow In PDV.Rows

                wQuantidade = CType(row.Cells(1).Value, String)
                wchave = CType(row.Cells(0).Value, String)
                wvalor = CType(row.Cells(3).Value, String)
                wIDvendedor = CType(row.Cells(4).Value, String)

                FrmBalcao.txtcodigoBarras.Text = wIDvendedor
                FrmBalcao.lblatendente.Text = cboatentendente.Text
                FrmBalcao.txtquantidade.Text = wQuantidade
                FrmBalcao.BuscaProduto()

            Next row
            ' The payment choice is copied once, after all lines are in.
            FrmBalcao.cboPagamento.Text = cboPagamento.Text

            ' Focus with SelectAll lets the amount paid be typed straight over whatever the box
            ' already holds.
            FrmBalcao.txtvalorPago.Focus()
            FrmBalcao.txtvalorPago.SelectAll()
            'Preenche dados do Cliente
            If txtCliente.Text = "Sem Cliente" Then
                FrmBalcao.lblcliente.Text = ""
                FrmBalcao.txtCpf.Text = ""
            Else
                FrmBalcao.lblcliente.Text = txtCliente.Text
                FrmBalcao.txtCpf.Text = lblCpf.Text
            End If
            Dispose()
            Me.Close()
        Else
            ' A cancelled or non-numeric balance makes FormatNumber throw, which lands in the
            ' Catch message and registers nothing.
            Try

                If MsgBox("Deseja Abrir um Novo Caixa", MsgBoxStyle.YesNo, "Caixa") = vbYes Then
                    Dim wsaldoativo = InputBox("Qual O Saldo Atual do Seu Caixa?", "Saldo anterior", "")
                    wsaldoativo = FormatNumber(wsaldoativo, 2)
                    DataSistema = Format(Now, "ddMMyyyy")
                    Dim horaFechamento As String = Format(Now, "HHmm")
                    Dim flgStatusCaixa As String = "False"
                    ' The new caixa is named "Ca" followed by today's ddMMyyyy text, so the name
                    ' repeats for every caixa opened on the same day.
                    Dim NomeCaixaNovo As String = "Ca" & DataSistema
                    Dim idadmin = MDIprincipal.lblIdAdmin.Text
                    ' The caixa is registered with the status string "False" and the current HHmm
                    ' time. The lookup right after it then reloads cr's fields, so idcaixa below
                    ' comes from the stored record.
                    cr.CadastraAbreCaixa(NomeCaixaNovo, DataSistema, horaFechamento, flgStatusCaixa, wsaldoativo, SegundaData, IdResp, idadmin)
                    FrmBalcao.lblNomeCaixa.Text = NomeCaixaNovo
                    ' This branch only fills FrmBalcao's labels. It neither shows FrmBalcao nor
                    ' replays the PDV lines, so the user has to trigger the hand-off again.
                    resultado = cr.BuscaCaixaAberto(DataSistema, IdResp, idadmin)

                    'Buscando Id Caixa Para Carregar nas Variaveis
                    idcaixa = cr.gidNumeroCaixa
                    Dim idDataCaixa As String = cr.gIdDataCaixa
                    'Criando uma Função para pegar a Data sem a Hora pra utilizar como Busca
                    FrmBalcao.lbldataCaixa.Text = Format(Now, "dd/MM/yyyy")
                    'Carregando o ID do Caixa em Uso.
                    FrmBalcao.lblIdCaixa.Text = idcaixa
                End If
            Catch ex As Exception
                MsgBox("Ocorreu um Erro em Criar um Caixa,Contate o suporte", MsgBoxStyle.Exclamation, "Criação Caixa")
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Looks up today's caixa for IdResp and the logged-in admin. Only a True result continues into
    ''' ResultadoTrue. In every case the form is then hidden.
    ''' </summary>
    Sub BuscaDataCaixa()
        Dim wIdAdmin = MDIprincipal.lblIdAdmin.Text
        'Buscando Data do Sistema
        DataSistema = Format(Now, "ddMMyyyy")
        'Buscando resultado de caixa aberto com Data do Sitema
        resultado = cr.BuscaCaixaAbertoNOVO(DataSistema, IdResp, wIdAdmin)

        If resultado = True Then
            ResultadoTrue()
        Else


        End If
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Uses its own Configuracoes instance instead of cr, keyed by the reference number in
    ''' MDIprincipal.lblReferenciaCaixa. That label and txttotal must hold numbers, because both are
    ''' converted outside the Try.
    ''' </summary>
    Sub IrCAIXA()
        Dim objeto As New Configuracoes()

        Dim wid As String = lblid.Text
        Dim wnomeCaixa As String = lblcaixa.Text
        Dim nomeDataCaixa As String = lbldata.Text
        Dim nomeValorPago As String = "0,00"
        Dim nomeTroco As String = txtdesconto.Text
        Dim nomeTotalLiquido As String = txttotal.Text
        Dim wDesconto As String = "0,00"

        Dim wnomeProdutoVenda As String = "Pedido nº: " & txtCodID.Text
        Dim nomeValorProduto As Decimal = txttotal.Text
        Dim wNOMEAENvIAR As String = "001"
        Dim wNomeUsuario As String = MDIprincipal.lblUser.Text

        Dim idadmin = MDIprincipal.lblIdAdmin.Text
        Dim ReferenciaCaixa As Integer = MDIprincipal.lblReferenciaCaixa.Text
        'Criando uma Função para pegar a Data sem a Hora pra utilizar como
        DataSistema = Format(Now, "ddMMyyyy")
        Dim resultado As Boolean
        resultado = objeto.BuscaCaixaAberto(DataSistema, ReferenciaCaixa, idadmin)

        wnomeCaixa = objeto.gNomeCaixa
        DataSistema = objeto.gIdDataCaixa
        flgStatusCaixa = objeto.gFlgStatusCaixa
        horaSistema = objeto.ghoraCaixa

        'Id do Caixa
        Dim idcaixa As String = objeto.gidNumeroCaixa

        ' The caixa values read above are overwritten by what FrmBalcao's labels already show, so
        ' FrmBalcao's current state wins.
        wid = FrmBalcao.lblIdCaixa.Text
        wnomeCaixa = FrmBalcao.lblNomeCaixa.Text
        Dim wDataCaixa As String = FrmBalcao.lbldataCaixa.Text
        wNomeUsuario = FrmBalcao.lblatendente.Text

        '---------------------------------------------------------------------------------
        '----------------------------Area de Entrada de dados na venda -------------------
        '---------------------------------------------------------------------------------
        'Colocando Itens em DataGrid 
        Try
            Dim wchave As String
            Dim wNomeProduto As String
            Dim wid2 As String
            Dim wvalor As String
            Dim Quantidade As String
            ' Unlike ResultadoTrue, only the bar code (column 4) is pushed and no quantity is set,
            ' so each line enters FrmBalcao with whatever quantity its box already holds. Any
            ' error stops the loop silently and FrmBalcao is not shown.
            For Each row As DataGridViewRow In PDV.Rows

                wchave = CType(row.Cells(0).Value, String)
                wNomeProduto = CType(row.Cells(1).Value, String)
                wid2 = CType(row.Cells(4).Value, String)
                wvalor = CType(row.Cells(3).Value, String)

                FrmBalcao.txtcodigoBarras.Text = wid2
                FrmBalcao.BuscaProduto()

            Next row
            FrmBalcao.Show()

        Catch ex As Exception

        End Try

    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        ' The same entry point as NovoToolStripMenuItem. What it does depends on whether txtCodID
        ' is empty.
        Novo()

    End Sub

    Private Sub Label5_Click(sender As Object, e As EventArgs) Handles Label5.Click

    End Sub

    Private Sub Label6_Click(sender As Object, e As EventArgs) Handles Label6.Click

    End Sub

    Private Sub txtbairro_TextChanged(sender As Object, e As EventArgs) Handles txtbairro.TextChanged

    End Sub

    Private Sub txtEndereco_TextChanged(sender As Object, e As EventArgs) Handles txtEndereco.TextChanged

    End Sub

    Private Sub txtcelular_TextChanged(sender As Object, e As EventArgs) Handles txtcelular.TextChanged

    End Sub

    Private Sub Label8_Click(sender As Object, e As EventArgs) Handles Label8.Click


    End Sub

    Private Sub Label10_Click(sender As Object, e As EventArgs) Handles Label10.Click

    End Sub

    Private Sub Label9_Click(sender As Object, e As EventArgs) Handles Label9.Click

    End Sub

    Private Sub TXTUF_TextChanged(sender As Object, e As EventArgs) Handles TXTUF.TextChanged

    End Sub

    Private Sub TxtCidade_TextChanged(sender As Object, e As EventArgs) Handles TxtCidade.TextChanged

    End Sub


    ''' <summary>
    ''' Rebinds GvProduto to the products matching the search text for this admin, then styles and
    ''' titles four columns (Nome, Qtde., Preço, CodBar). A result with fewer columns or no current
    ''' row throws, and the empty Catch then leaves the detail boxes with their previous values.
    ''' </summary>
    Sub busca()
        Dim INS As New Configuracoes
        Dim wProdutos As String = txtProcuraProduto.Text
        Try

            Dim nomeid As String
            Dim nomeValor As String
            Dim nomeQuantidade As String
            Dim wnomeIdAdmin = MDIprincipal.lblIdAdmin.Text
            With GvProduto
                .DataSource = INS.CarregaProdutoORCAAMENTO(wProdutos, wnomeIdAdmin).WelroRenVwEstoqueProdutosJuntos
                .GridColor = Color.Red
                .CellBorderStyle = DataGridViewCellBorderStyle.None
                .BackgroundColor = Color.White
                .DefaultCellStyle.SelectionBackColor = Color.Red
                .DefaultCellStyle.SelectionForeColor = Color.Yellow
                .DefaultCellStyle.WrapMode = DataGridViewTriState.True
                .SelectionMode = DataGridViewSelectionMode.FullRowSelect
                .AllowUserToResizeColumns = False
                .RowsDefaultCellStyle.BackColor = Color.Bisque
                .AlternatingRowsDefaultCellStyle.BackColor = Color.Beige

                .Columns(0).Width = 280
                .Columns(0).HeaderText = "Nome"
                .Columns(1).Width = 70
                .Columns(1).HeaderText = "Qtde."
                .Columns(2).Width = 100
                .Columns(2).HeaderText = "Preço"
                .Columns(3).Width = 70
                .Columns(3).HeaderText = "CodBar"

            End With

            ' After rebinding, the grid's current row feeds the detail boxes. Quantidade and
            ' ValorBusca are form-level fields that are also written by the GvProduto cell
            ' handlers.
            wProdutos = GvProduto.CurrentRow.Cells(0).Value.ToString
            Quantidade = GvProduto.CurrentRow.Cells(1).Value.ToString
            ValorBusca = GvProduto.CurrentRow.Cells(2).Value.ToString
            nomeid = GvProduto.CurrentRow.Cells(3).Value.ToString
            txtProdutos.Text = wProdutos
            txtestoque.Text = Quantidade
            txtPreço.Text = ValorBusca
            txtCodBar.Text = nomeid

        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' A variant of busca used after a PDV line is deleted. It titles only three columns and does
    ''' not touch txtCodBar, so the bar-code box keeps its previous value.
    ''' </summary>
    Sub BuscaProd()
        Dim INS As New Configuracoes
        Dim wProdutos As String = txtProcuraProduto.Text
        Try


            With GvProduto
                Dim wnomeIdAdmin = MDIprincipal.lblIdAdmin.Text
                .DataSource = INS.CarregaProdutoORCAAMENTO(wProdutos, wnomeIdAdmin).WelroRenVwEstoqueProdutosJuntos
                .GridColor = Color.Red
                .CellBorderStyle = DataGridViewCellBorderStyle.None
                .BackgroundColor = Color.White
                .DefaultCellStyle.SelectionBackColor = Color.Red
                .DefaultCellStyle.SelectionForeColor = Color.Yellow
                .DefaultCellStyle.WrapMode = DataGridViewTriState.True
                .SelectionMode = DataGridViewSelectionMode.FullRowSelect
                .AllowUserToResizeColumns = False
                .RowsDefaultCellStyle.BackColor = Color.Bisque
                .AlternatingRowsDefaultCellStyle.BackColor = Color.Beige

                .Columns(0).Width = 300
                .Columns(0).HeaderText = "Nome"
                .Columns(1).Width = 80
                .Columns(1).HeaderText = "Qtde."
                .Columns(2).Width = 100
                .Columns(2).HeaderText = "Preço"

            End With

            wProdutos = GvProduto.CurrentRow.Cells(0).Value.ToString
            Quantidade = GvProduto.CurrentRow.Cells(1).Value.ToString
            ValorBusca = GvProduto.CurrentRow.Cells(2).Value.ToString

            txtProdutos.Text = wProdutos
            txtestoque.Text = Quantidade
            txtPreço.Text = ValorBusca

        Catch ex As Exception

        End Try

    End Sub

    Private Sub txtProcuraProduto_KeyDown(sender As Object, e As KeyEventArgs) Handles txtProcuraProduto.KeyDown

        ' Up is handled on KeyDown as well as KeyUp, so the arrow moves focus into the results
        ' without also moving the text caret.
        If e.KeyCode = Keys.Up Then
            e.Handled = True
            GvProduto.Focus()

        End If

    End Sub

    Private Sub txtProcuraProduto_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtProcuraProduto.KeyPress

    End Sub

    Private Sub txtProcuraProduto_KeyUp(sender As Object, e As KeyEventArgs) Handles txtProcuraProduto.KeyUp
        ' Down or Up in the search box jumps into the results grid, so a product can be chosen by
        ' keyboard alone.
        If e.KeyCode = Keys.Down Then
            e.Handled = True
            GvProduto.Focus()

        End If
        If e.KeyCode = Keys.Up Then
            e.Handled = True
            GvProduto.Focus()

        End If

    End Sub

    ''' <summary>
    ''' Runs on every change, including the clearing done by ConsultaProdutoToolStripMenuItem, so
    ''' the grid is reloaded after each keystroke. The red and yellow colours mark search mode.
    ''' </summary>
    Private Sub txtProcuraProduto_TextChanged(sender As Object, e As EventArgs) Handles txtProcuraProduto.TextChanged

        Panel4.Visible = False
        txtProcuraProduto.BackColor = Color.Red
        txtProcuraProduto.ForeColor = Color.Yellow

        busca()
    End Sub

    Private Sub GvProduto_AutoSizeColumnModeChanged(sender As Object, e As DataGridViewAutoSizeColumnModeEventArgs) Handles GvProduto.AutoSizeColumnModeChanged

    End Sub

    ''' <summary>
    ''' Fills name, stock and price but not the bar code. GvProduto_CellEnter also fills the bar
    ''' code and fires on keyboard navigation too.
    ''' </summary>
    Private Sub GvProduto_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles GvProduto.CellClick

        NomeProduto = GvProduto.CurrentRow.Cells(0).Value.ToString
        Quantidade = GvProduto.CurrentRow.Cells(1).Value.ToString
        ValorBusca = GvProduto.CurrentRow.Cells(2).Value.ToString

        txtProdutos.Text = NomeProduto
        txtestoque.Text = Quantidade
        txtPreço.Text = ValorBusca

    End Sub

    Private Sub GvProduto_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles GvProduto.CellContentClick


    End Sub

    Private Sub AdicionarToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click

        Deleta()

    End Sub
    ''' <summary>
    ''' Removes the first selected PDV row. With no selection, SelectedRows(0) throws, and the Catch
    ''' still calls SomaProdução, so the total is recomputed in both paths.
    ''' </summary>
    Sub Deleta()

        Try

            PDV.Rows.RemoveAt(PDV.SelectedRows(0).Index)
            SomaProdução()
        Catch ex As Exception
            SomaProdução()
        End Try
    End Sub

    ''' <summary>
    ''' Keeps the detail boxes in step with whichever result row gains a cell, including the bar
    ''' code that the single-click handler leaves out.
    ''' </summary>
    Private Sub GvProduto_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles GvProduto.CellEnter

        NomeProduto = GvProduto.CurrentRow.Cells(0).Value.ToString
        Quantidade = GvProduto.CurrentRow.Cells(1).Value.ToString
        ValorBusca = GvProduto.CurrentRow.Cells(2).Value.ToString
        CodigoBarras = GvProduto.CurrentRow.Cells(3).Value.ToString

        txtProdutos.Text = NomeProduto
        txtestoque.Text = Quantidade
        txtPreço.Text = ValorBusca
        txtCodBar.Text = CodigoBarras

    End Sub


    Private Sub GvProduto_ChangeUICues(sender As Object, e As UICuesEventArgs) Handles GvProduto.ChangeUICues

    End Sub

    Private Sub GvProduto_KeyDown(sender As Object, e As KeyEventArgs) Handles GvProduto.KeyDown
        ' Suppressing Enter keeps the grid from moving down a row, so AddItemNOvo in the KeyUp
        ' handler acts on the row the user picked.
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
        End If

    End Sub

    Private Sub ConsultaProdutoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ConsultaProdutoToolStripMenuItem.Click

        Panel4.Visible = False
        ' Clearing the text fires TextChanged, which calls busca with an empty filter before focus
        ' moves to the box.
        txtProcuraProduto.Text = ""
        txtProcuraProduto.BackColor = Color.Red
        txtProcuraProduto.ForeColor = Color.Yellow

        txtProcuraProduto.Focus()
    End Sub

    Private Sub GvProduto_KeyUp(sender As Object, e As KeyEventArgs) Handles GvProduto.KeyUp

        ' KeyData is compared with no modifiers, so Shift+Enter or Shift+Left does nothing here.
        ' Left goes to PDV, and PDV_KeyUp's Right comes back, letting arrows move between the two
        ' grids.
        If e.KeyData = Keys.Enter Then
            AddItemNOvo()
        End If
        If e.KeyData = Keys.Left Then
            PDV.Focus()

        End If

    End Sub

    Private Sub GV_CellContentClick(sender As Object, e As DataGridViewCellEventArgs)

    End Sub

    Private Sub GV_KeyUp(sender As Object, e As KeyEventArgs)

    End Sub

    Private Sub txtProdutos_TextChanged(sender As Object, e As EventArgs) Handles txtProdutos.TextChanged

    End Sub


    Private Sub DescontoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DescontoToolStripMenuItem.Click
        ' The box is cleared for a fresh discount. Novo later writes "0,00" if it is still empty
        ' when the quote is saved.
        txtdesconto.Text = ""
        txtdesconto.Focus()
        txtdesconto.BackColor = Color.Blue
        txtdesconto.ForeColor = Color.White
    End Sub

    Private Sub txtvalor_TextChanged(sender As Object, e As EventArgs) Handles txtvalor.TextChanged
    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click

    End Sub

    ''' <summary>
    ''' Changes the quantity of the selected PDV line. txtProdutoGv, txtPreçoGv and txtBarCodRet
    ''' were filled by PDV_CellEnter, so they describe the line the user is on.
    ''' </summary>
    Private Sub InserirQuantidadeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles InserirQuantidadeToolStripMenuItem.Click
        txtCliente.Focus()
        txtCliente.SelectAll()

        Dim msg, title, defaultValue As String
        Dim myValue
        ' Configure message.
        msg = "DIGITE A QUANTIDADE?"
        ' Configure title.
        title = "Pre-Venda"
        ' Configure default value.
        defaultValue = "1"

        ' Display message, title, and default value.
        myValue = InputBox(msg, title, defaultValue)

        ' If user has clicked Cancel, set myValue to defaultValue 
        If myValue Is "" Then myValue = defaultValue
        ' Both entry and total are rounded to two decimals. With a comma-decimal culture, a
        ' quantity of 3 and a price of "2,50" give a total of 7,50.
        myValue = FormatNumber(myValue, 2)

        txtQtdGv.Text = myValue
        Dim wNome = txtProdutoGv.Text
        Dim wQuantidade As Decimal
        Dim wValor As String
        Dim wTotal As Decimal

        wQuantidade = txtQtdGv.Text
        wValor = txtPreçoGv.Text
        Dim wvn = txtPreçoGv.Text
        wTotal = wQuantidade * wvn
        Dim wcodigoBarras = txtBarCodRet.Text

        wTotal = FormatNumber(wTotal, 2)

        'Colocando Na Venda
        Deleta()
        ' This array fixes the column order every other routine relies on: 0 name, 1 quantity, 2
        ' unit value, 3 total, 4 bar code.
        Dim rows As String() = New String() {wNome, wQuantidade, wValor, wTotal, wcodigoBarras}
        Me.PDV.Rows.Add(rows)

        Dim col As DataGridView = PDV
        col.Columns(0).DisplayIndex = 0

        Dim wTOTALDT As Decimal

        Try
            ' The total is rebuilt from column 3 of every row; an empty or non-numeric cell counts
            ' as 0, as in SomaProdução.
            For Each row As DataGridViewRow In PDV.Rows
                If IsNumeric(row.Cells(3).Value) Then wTOTALDT += row.Cells(3).Value


            Next row

            txttotal.Text = FormatNumber(wTOTALDT, 2)
        Catch ex As Exception

        End Try

    End Sub


    Private Sub PDV_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles PDV.CellContentClick


    End Sub


    Private Sub PDV_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles PDV.CellEndEdit


        ' Ending an edit clears any error text left on that row.
        PDV.Rows(e.RowIndex).ErrorText = String.Empty
    End Sub


    ''' <summary>
    ''' Copies the current line into the boxes that InserirQuantidadeToolStripMenuItem reads, with
    ''' column 2 as the unit value and column 4 as the bar code. An empty cell throws, and the empty
    ''' Catch leaves the boxes with their previous values.
    ''' </summary>
    Private Sub PDV_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles PDV.CellEnter


        Try
            Dim wNome = PDV.CurrentRow.Cells(0).Value.ToString
            Dim wQuantidade = PDV.CurrentRow.Cells(1).Value.ToString
            Dim wValor = PDV.CurrentRow.Cells(2).Value.ToString
            Dim wCodigoBarras = PDV.CurrentRow.Cells(4).Value.ToString
            Dim Quantidade

            txtProdutoGv.Text = wNome
            txtQtdGv.Text = wQuantidade
            txtPreçoGv.Text = wValor
            txtBarCodRet.Text = wCodigoBarras

            'Deixando tamanho Bonito =)
            With PDV
                .GridColor = Color.SteelBlue
                .CellBorderStyle = DataGridViewCellBorderStyle.None
                .BackgroundColor = Color.White
                .DefaultCellStyle.SelectionBackColor = Color.Navy
                .DefaultCellStyle.SelectionForeColor = Color.Yellow
                .DefaultCellStyle.WrapMode = DataGridViewTriState.True
                .SelectionMode = DataGridViewSelectionMode.FullRowSelect
                .AllowUserToResizeColumns = False
                .RowsDefaultCellStyle.BackColor = Color.Aquamarine
                .AlternatingRowsDefaultCellStyle.BackColor = Color.Beige

            End With

            Dim Celula As String = PDV.Rows(0).Cells(0).Value.ToString
        Catch ex As Exception

        End Try


    End Sub


    Private Sub PDV_KeyUp(sender As Object, e As KeyEventArgs) Handles PDV.KeyUp

        ' Right returns to the results grid, mirroring Left in GvProduto_KeyUp.
        If e.KeyData = Keys.Right Then
            GvProduto.Focus()

        End If
        ' After deleting a line, focus goes back to the search box and BuscaProd reloads the
        ' results for the current search text.
        If e.KeyData = Keys.Delete Then
            Deleta()
            txtProcuraProduto.Focus()
            BuscaProd()
        End If
        If e.KeyData = Keys.F2 Then
            ' Locking column 0 before BeginEdit means F2 can edit quantity, value and other cells
            ' but never the product name.
            PDV.Columns(0).ReadOnly = True
            PDV.BeginEdit(True)

            Dim fe = PDV.RowCount.ToString
            MsgBox(fe)

        End If


    End Sub

    Private Sub FocusProdutoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FocusProdutoToolStripMenuItem.Click
        PDV.Focus()
    End Sub
    ''' <summary>
    ''' Does nothing while no quote code exists. Otherwise it deletes the quote and then its
    ''' session, and the second delete runs only if the first succeeded.
    ''' </summary>
    Sub CancelaReset()
        If txtCodID.Text = "" Then
        Else


            Dim objeto As New Configuracoes
            Dim wCodId As String
            wCodId = txtCodID.Text

            Dim resultado As Boolean
            Dim resultado2 As Boolean
            Dim wIdAdmin = MDIprincipal.lblIdAdmin.Text
            resultado = objeto.DeletaOrçamento(wCodId, wIdAdmin)
            If resultado = True Then
                resultado2 = objeto.DeletaSessaoOrçamento(wCodId, wIdAdmin)
                If resultado2 = True Then

                    ' Only when both deletes succeed is a fresh form opened and this one closed.
                    ' Any failure leaves the form as it is, with no message.
                    Dim fr As New FrmOrcamentoProdutos
                    fr.Show()
                    Me.Close()
                End If

            End If
        End If
    End Sub
    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click, ResetToolStripMenuItem.Click
        CancelaReset()
    End Sub

    Private Sub gvRetorno_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles gvRetorno.CellContentClick

    End Sub

    Private Sub NovoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NovoToolStripMenuItem.Click
        Novo()

    End Sub
    ''' <summary>
    ''' Has two modes. With no quote code it registers a new quote id. With a code and Button4
    ''' reading "Atualizar" it saves the closing values and restarts the form.
    ''' </summary>
    Sub Novo()
        Dim wIdAdmin = MDIprincipal.lblIdAdmin.Text


        'Area de Caixa
        Dim dtbusca As String
        Dim dataBusca As String
        Dim nomeDtCo As String
        Dim nomecliente As String
        Dim nomeReferencia As String


        If txtCodID.Text = "" Then
            ' An empty client name becomes the "Sem Cliente" placeholder that ResultadoTrue later
            ' treats as no client. The message, title and default values prepared here are never
            ' shown.
            If txtCliente.Text = "" Then
                Dim msg, title, defaultValue As String
                Dim myValue As Object
                ' Configure message.
                msg = "Deseja Colocar o Nome do Cliente?"
                '
                ' Configure title.
                title = "Pre-Venda"
                ' Configure default value.
                defaultValue = "Sem Cliente"

                txtCliente.Focus()
                If txtCliente.Text Is "" Then txtCliente.Text = ""

                txtCliente.Text = "Sem Cliente"
                If txtCliente.Text = "Sem Cliente" Then
                    txtCliente.Focus()
                    txtCliente.SelectAll()
                End If
            Else

            End If

            'Colocando Automatico Um Cliente Sem Nome
            'Buscando Data para Combo de Pagamento

            txtdata.Text = FormatDateTime(Now(), 2)

            'Criando Id Cliente Hora
            Dim wdata As String
            Dim wHora As String
            Dim wConsultaBanco As String
            Dim wCliente As String
            Dim widClienteHoraDT As String
            Dim wUsuario As String

            ' The id is the short date without "/", then the short time without ":", then the
            ' client name. A time of "14:05" with no client gives an id ending in "1405Sem
            ' Cliente", so two quotes for the same client in the same minute get the same id.
            wHora = FormatDateTime(Now(), 4)
            wdata = txtdata.Text

            wHora = Replace(wHora, ":", "")
            wConsultaBanco = Replace(wdata, "/", "")
            wUsuario = MDIprincipal.lblUser.Text
            wCliente = txtCliente.Text
            widClienteHoraDT = wConsultaBanco & wHora & wCliente

            'Gravando Id Cliente Hora
            txtIdClienteHora.Text = widClienteHoraDT

            '******************************************
            '******************************************


            Dim resultado As Boolean = cr.CadastraIdOrvamento(wdata, wCliente, wUsuario, widClienteHoraDT, wIdAdmin)

            txtdata.Text = txtdata.Text

            ' The reference box gets the same id, and BuscaCliente and BuscaCodigoOrcamento run
            ' only after CadastraIdOrvamento has registered it.
            txtReferenciaid.Text = txtIdClienteHora.Text
            BuscaCliente()
            BuscaCodigoOrcamento()

            '****Fim*** Cadastro ID Cliente Hora*********
            '*********************************************
            '*********************************************
            txtItensNovos.Text = "0"

        Else
            ' With a code but Button4 not reading "Atualizar", Novo does nothing except enable
            ' Button4.
            If Button4.Text = "Atualizar" Then
                'Colocando Itens em DataGrid 

                AddItem()

                '----------------------------------------------
                '----------------------------------------------
                '---- Fechamento Módulo Orçamento -------------
                Dim nomeValor As String
                Dim nomeTroco As String
                Dim nomeEspecie As String = "Aberto"
                Dim WTotal As String

                ' An empty discount is stored as "0,00" rather than blank.
                If txtdesconto.Text = "" Then txtdesconto.Text = "0,00"

                nomeValor = txtdesconto.Text
                WTotal = txttotal.Text
                Dim wCodID As String = txtCodID.Text
                Dim wConsultaBanco As String
                Dim wcliente As String = txtCliente.Text

                '********************************************************

                Dim resultado As Boolean
                ' The quote is saved with espécie "Aberto", the discount and the current total.
                ' The form is reopened whether or not this succeeds; the message only tells the
                ' user it failed.
                resultado = cr.AtualizaFechamentoOrcamento(nomeValor, WTotal, nomeEspecie, wcliente, wCodID, wIdAdmin)

                If resultado = True Then
                Else

                    MsgBox("Erro no Cadastro !", MsgBoxStyle.Exclamation, "Orçamento")

                End If
                Dim objeto As New FrmOrcamentoProdutos
                objeto.Show()
                Me.Close()
            End If
        End If
        ' Reached on every path, which matters to Button12_Click, because it uses Button4.Enabled
        ' to decide whether a quote with a code may be left.
        Button4.Enabled = True
    End Sub
    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click

        ' With no quote code, or with Button4 disabled, the form can switch to
        ' FrmConsultaOrcamento. Otherwise the open quote must first be cancelled through
        ' CancelaReset.
        If txtCodID.Text = "" Then

            FrmConsultaOrcamento.Show()
            Me.Close()
            Dispose()
        Else
            If Button4.Enabled = False Then

                FrmConsultaOrcamento.Show()
                Me.Close()
                Dispose()

            Else

                MsgBox("Tem que cancelar esse Ordem de compra antes", MsgBoxStyle.Exclamation, "MultCaixa")

            End If
        End If
    End Sub
End Class
