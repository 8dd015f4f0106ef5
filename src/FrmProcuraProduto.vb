''' <summary>
''' Lets the user pick a product from a grid and hand its name to FrmOrcamentoProdutos. On load,
''' buscatodos fills grid gv with every product for the admin id shown in MDIprincipal.lblIdAdmin,
''' and Button1 reloads it filtered by the text in txtnomeProduto. Entering any cell copies that
''' row's first column into NomeProdutoTextBox. Button2 then writes that value into
''' FrmOrcamentoProdutos.txtProcuraProduto, runs that form's BuscaProdutoPORProduto and closes this
''' form.
''' </summary>
Public Class FrmProcuraProduto

    Public Sub New()
        InitializeComponent()

    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        busca()
    End Sub

    Sub busca()
        ' ******** PARAMETROS
        Dim con As Boolean
        Dim Configuracao As New Configuracoes
        Dim nome As String = txtnomeProduto.Text

        Try
            Dim idAdmin As String = MDIprincipal.lblIdAdmin.Text
            ' funcão POPULA O grid gv com os produtos do banco
            With gv
                ' The widths and headers below assume the first three columns hold name, quantity
                ' and price; with fewer than three columns the indexing throws and the Catch
                ' reports it.
                .DataSource = Configuracao.CarregaProdutoORCAAMENTO(nome, idAdmin).WelroRenVwEstoqueProdutosJuntos
                .Columns(0).Width = 190 ' ajusta largura da coluna
                .Columns(0).HeaderText = "Nome"
                .Columns(1).Width = 80
                .Columns(1).HeaderText = "Qtde."
                .Columns(2).Width = 80
                .Columns(2).HeaderText = "Preço"
            End With

        Catch ex As Exception
            MessageBox.Show("Erro ao buscar produtos: " & ex.Message)
        End Try

    End Sub

    Sub buscatodos()
        ' ******** PARAMETROS
        Dim con As Boolean
        Dim Configuracao As New Configuracoes
        Dim nome As String = txtnomeProduto.Text

        Try
            Dim idAdmin As String = MDIprincipal.lblIdAdmin.Text
            ' funcão POPULA O grid gv com os produtos do banco
            With gv
                ' Same query and layout as busca, but without the name filter.
                .DataSource = Configuracao.CarregaProdutoORCAAMENTOtodos(idAdmin).WelroRenVwEstoqueProdutosJuntos
                .Columns(0).Width = 190 ' ajusta largura da coluna
                .Columns(0).HeaderText = "Nome"
                .Columns(1).Width = 80
                .Columns(1).HeaderText = "Qtde."
                .Columns(2).Width = 80
                .Columns(2).HeaderText = "Preço"
            End With

        Catch ex As Exception
            MessageBox.Show("Erro ao carregar produtos: " & ex.Message)
        End Try

    End Sub

    Private Sub gv_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles gv.CellContentClick

    End Sub

    Private Sub gv_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles gv.CellEnter
        Dim id As String
        ' Column 0 is the one headed Nome, so the chosen product's name is what Button2 passes on.
        id = gv.CurrentRow.Cells(0).Value.ToString()
        NomeProdutoTextBox.Text = id
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The text box is filled before BuscaProdutoPORProduto is called.
        FrmOrcamentoProdutos.txtProcuraProduto.Text = NomeProdutoTextBox.Text
        FrmOrcamentoProdutos.BuscaProdutoPORProduto()
        Dispose()
        Me.Close()
    End Sub

    Private Sub FrmProcuraProduto_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        buscatodos()
    End Sub
End Class
