' Product-picker dialog for the counter sale. On load it fills the grid gv with every product for
' the admin id shown on MDIprincipal, and Button5 reloads it filtered by TextBox2. Entering a grid
' row copies that row's name into NomeProdutoTextBox, and that box is the only value passed on.
' Button1 writes the name into the default instances of FrmBalcao, FrmOrcamentoProdutos and
' FrmOrdemServico, runs each form's product search, and then closes the dialog.
Imports System.Data.SqlClient

Public Class FrmHelpCaixaNomedosProdutos


    Private Sub FrmHelpCaixaNomedosProdutos_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Carregagvtodos()

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Dispose()
        Me.Close()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click


        ' For each target form, the name is placed in its text box before that form's search is
        ' called. On FrmBalcao the search, the add-to-till step and the subtotal then run in that
        ' order.
        FrmBalcao.txtProduto.Text = NomeProdutoTextBox.Text
        FrmBalcao.BuscaProdutoPorNomeNOVO()
        FrmBalcao.AdicionaMovimentoNoCaixa()
        FrmBalcao.subtotal()


        FrmBalcao.txtcodigoBarras.Text = ""
        FrmBalcao.txtcodigoBarras.Focus()
        FrmBalcao.txtCupom.SelectionLength = 0
        ' Setting the selection length to 0 and the start to the text length puts the caret after
        ' the last character. For example, 120 characters put it at 120, so ScrollToCaret shows
        ' the newest receipt line.
        FrmBalcao.txtCupom.SelectionStart = Len(FrmBalcao.txtCupom.Text)       'muito utill !!!
        FrmBalcao.txtCupom.ScrollToCaret()

        FrmOrcamentoProdutos.txtProcuraProduto.Text = NomeProdutoTextBox.Text
        FrmOrcamentoProdutos.BuscaProdutoPORProduto()

        FrmOrdemServico.txtProcuraProduto.Text = NomeProdutoTextBox.Text
        FrmOrdemServico.BuscaProdutoPORProduto()


        ' The next item entered at the counter starts again with quantity 1.
        FrmBalcao.txtquantidade.Text = "1"
        Me.Dispose()
        Me.Close()


    End Sub

    Private Sub AdicionaF3ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AdicionaF3ToolStripMenuItem.Click

        ' The F3 path only searches on FrmBalcao and does not add the item to the till or update
        ' the other forms.
        FrmBalcao.txtProduto.Text = NomeProdutoTextBox.Text
        FrmBalcao.BuscaProdutoPorNome()
        Me.Dispose()
        Me.Close()

    End Sub

    Private Sub VwEstoqueProdutosCaixaDataGridView_CellClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs)


    End Sub


    Private Sub VwEstoqueProdutosCaixaDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs)

    End Sub

    ''' <summary>
    ''' Only column 1, the name at 350 pixels, stays visible, and columns 0 and 2 to 8 are hidden.
    ''' The grid source must have at least 9 columns.
    ''' </summary>
    Public Sub Carregagvtodos()

        Dim obja As New Configuracoes
        Dim ida As String = MDIprincipal.lblIdAdmin.Text
        Dim tabelaa = TextBox2.Text

        With gv
            .DataSource = obja.BuscaProdutoBalcaoTodos(ida).WelroRenVwManutencaoProdutos

            'AQUI O PAPO É SÉRIO COM A TAG PARADA NO GRID & FUNCIONANDO
            .Columns(0).Visible = False

            .Columns(1).Width = 350
            .Columns(2).Visible = False
            .Columns(3).Visible = False
            .Columns(4).Visible = False
            .Columns(5).Visible = False
            .Columns(6).Visible = False
            .Columns(7).Visible = False

            .Columns(8).Visible = False
        End With

    End Sub

    ''' <summary>
    ''' This is the same layout as Carregagvtodos, but TextBox2's text is passed as the search
    ''' filter.
    ''' </summary>
    Public Sub Carregagv()

        Dim obja As New Configuracoes
        Dim ida As String = MDIprincipal.lblIdAdmin.Text
        Dim tabelaa = TextBox2.Text

        With gv
            .DataSource = obja.BuscaProdutoBalcao(tabelaa, ida).WelroRenVwManutencaoProdutos

            'AQUI O PAPO É SÉRIO COM A TAG PARADA NO GRID & FUNCIONANDO
            .Columns(0).Visible = False

            .Columns(1).Width = 350
            .Columns(2).Visible = False
            .Columns(3).Visible = False
            .Columns(4).Visible = False
            .Columns(5).Visible = False
            .Columns(6).Visible = False
            .Columns(7).Visible = False

            .Columns(8).Visible = False
        End With

    End Sub


    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Carregagv()

    End Sub

    Private Sub gv_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles gv.CellContentClick

    End Sub

    Private Sub gv_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles gv.CellEnter
        Try
            ' If there is no current row or a cell value is Nothing, the exception is swallowed.
            ' The text boxes may then keep values from an earlier row.
            NomeProdutoTextBox.Text = gv.CurrentRow.Cells(1).Value.ToString
            TextBox1.Text = gv.CurrentRow.Cells(3).Value.ToString
        Catch ex As Exception

        End Try


    End Sub


End Class
