''' <summary>
''' Looks up a product's sale and promotional prices on load, shows each as a radio button's
''' caption, and copies the chosen one into FrmBalcao's price box.
''' </summary>
Public Class FrmChamaPrecoPromocao


    Private Sub FrmChamaPrecoPromocao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim vCodigoProduto As String = FrmBalcao.txtProduto.Text
        Dim vPrecoVenda As String
        Dim vPrecoPromocao As String
        Dim vRetorno As Boolean
        Dim obj As New Configuracoes
        Dim vIdAdmin As String = MDIprincipal.lblIdAdmin.Text
        vRetorno = obj.BuscaProdutoCadastradorProdutoCaixa(vCodigoProduto, vIdAdmin)
        vPrecoVenda = obj.gPrecoVenda
        vPrecoPromocao = obj.gPrecoPromocao

        ' The captions hold the prices themselves, so Button1_Click copies the checked caption
        ' directly.
        RdPrecoVenda.Text = vPrecoVenda
        RdPrecoPromocao.Text = vPrecoPromocao
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' If RdPrecoVenda is not checked, even with neither button checked, the promotional price
        ' is used.
        If RdPrecoVenda.Checked = True Then
            FrmBalcao.txtpreco.Text = RdPrecoVenda.Text
        Else
            FrmBalcao.txtpreco.Text = RdPrecoPromocao.Text
        End If
        ' Closed, not disposed: FrmBalcao shows it modally and disposes it afterwards.
        Me.Close()

    End Sub
End Class
