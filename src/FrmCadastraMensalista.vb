Public Class FrmCadastraMensalista

    Dim cr As New Configuracoes

    Private Sub FrmCadastraMensalista_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim IdAdmin As String = MDIprincipal.lblIdAdmin.Text
        ' ValueMember is "Nome", so the account is kept under the customer's name.
        CboCliente.DataSource = cr.ModuloConsultaClienteSimples(IdAdmin).WelroRenTbCliente
        CboCliente.DisplayMember = "Nome"
        CboCliente.ValueMember = "Nome"
        BuscaDataCaixa()
    End Sub

    ''' <summary>
    ''' Finds today's open register of the current user. Without one the status bar stays empty and
    ''' Gravar saves nothing.
    ''' </summary>
    Public Sub BuscaDataCaixa()
        Try
            If cr.BuscaCaixaAbertoNOVO(Format(Now, "ddMMyyyy"), MDIprincipal.lblReferenciaCaixa.Text, MDIprincipal.lblIdAdmin.Text) Then
                lblcaixa.Text = cr.gNomeCaixa
                lblid.Text = cr.gidNumeroCaixa
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btoAdicionar_Click(sender As Object, e As EventArgs) Handles btoAdicionar.Click
        Try
            AdicionaItem()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Looks the product up by barcode, then by the start of its name, and adds a grid row:
    ''' Produto, Qtde, Valor, CodigoBarras, Total.
    ''' </summary>
    Public Sub AdicionaItem()
        Dim IdAdmin As String = MDIprincipal.lblIdAdmin.Text
        Dim codigo As String = txtcodigoBarras.Text.Trim
        Dim produtos As DataTable = cr.CarregaprodutosMensalista(codigo, IdAdmin).WelroRenVwEstoqueProdutosCaixa
        If produtos.Rows.Count = 0 Then
            produtos = cr.CarregaprodutosMensalistaProduto(codigo, IdAdmin).WelroRenVwEstoqueProdutosCaixa
        End If
        If codigo = "" Or produtos.Rows.Count = 0 Then
            MsgBox("Nenhum Produto Encontrado", MsgBoxStyle.Exclamation, "Produto")
            Exit Sub
        End If
        Dim produto As DataRow = produtos.Rows(0)
        If txtquantidade.Text = "" Then
            txtquantidade.Text = "1"
        End If
        Dim quantidade As Decimal = txtquantidade.Text
        Dim valor As Decimal = produto("PrecoVenda")
        gv.Rows.Add(produto("Produto"), quantidade, FormatNumber(valor, 2), produto("CodigoBarras"), FormatNumber(valor * quantidade, 2))
        SomaTotal()
        txtcodigoBarras.Text = ""
        txtquantidade.Text = "1"
        txtcodigoBarras.Focus()
    End Sub

    Sub SomaTotal()
        Dim total As Decimal
        For Each linha As DataGridViewRow In gv.Rows
            total += linha.Cells(4).Value
        Next
        txttotal.Text = FormatNumber(total, 2)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If Gravar() Then
            MsgBox("Venda lançada na conta do mensalista", MsgBoxStyle.Exclamation, "Mensalista")
            Close() : Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Each item becomes a pending mensalista entry and leaves stock; the sale total is added to
    ''' the customer's balance (a first sale creates the balance row) and recorded as a session of
    ''' the open register with payment type "Mensalista", which the cash totals do not count.
    ''' </summary>
    Public Function Gravar() As Boolean
        If lblid.Text = "" Then
            MsgBox("Nenhum caixa aberto hoje", MsgBoxStyle.Exclamation, "Caixa")
            Return False
        End If
        If CboCliente.Text = "" Or gv.Rows.Count = 0 Then
            MsgBox("Escolha o cliente e os produtos", MsgBoxStyle.Exclamation, "Validação")
            Return False
        End If
        Dim IdAdmin As String = MDIprincipal.lblIdAdmin.Text
        Dim Cliente As String = CboCliente.Text
        Dim total As Decimal = txttotal.Text
        For Each linha As DataGridViewRow In gv.Rows
            Dim quantidade As Decimal = linha.Cells(1).Value
            Dim CodigoBarras As String = linha.Cells(3).Value.ToString
            cr.CadastroMensalista(Cliente, Now.Date, linha.Cells(2).Value, linha.Cells(0).Value.ToString, "pendente",
                                  quantidade, CodigoBarras, 0, linha.Cells(4).Value, IdAdmin)
            If cr.LocalizaBaixaEstoquePeloBalcao(CodigoBarras, IdAdmin) Then
                cr.AtualizaEstoqueBalcao(cr.gidnumeroBaixaEstoque, cr.gquantidadeBaixaEstoque - quantidade, IdAdmin)
            End If
        Next
        If cr.BuscaSaldoPagamentoMensalista(Cliente, IdAdmin) Then
            cr.SaldoPagamentoMensalista(Cliente, FormatNumber(CDec(cr.gValorBuscaSaldoPagamentoMensalista) + total, 2), IdAdmin)
        Else
            cr.cadastraSaldoPagamentoMensalista(Cliente, FormatNumber(total, 2), IdAdmin)
        End If
        Return cr.CadastraMovimentoMensalistaCaixa(lblcaixa.Text, lblid.Text, FormatDateTime(Now, DateFormat.ShortDate),
                                                   FormatNumber(total, 2), "0,00", "0,00", "0,00", "Mensalista", total,
                                                   gv.Rows.Count, MDIprincipal.lblUser.Text, MDIprincipal.lblReferenciaCaixa.Text, IdAdmin)
    End Function

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dispose() : Close()
    End Sub

End Class
