Imports System.Reflection
Imports System.Text.RegularExpressions

''' <summary>The main window's menu, status bar, clock and tray icon, on tenant 700-701.</summary>
Public Class MainMenuTests
    Inherits ProgramTest

    ''' <summary>
    ''' Each case names a menu item and the form type its click must open, with the main window
    ''' shown for tenant 700.
    ''' </summary>
    <Theory>
    <InlineData("CadastrarToolStripMenuItem", "FrmFuncionario")>
    <InlineData("CadastrarToolStripMenuItem3", "FrmFornecedor")>
    <InlineData("CadastroToolStripMenuItem", "FrmCliente")>
    <InlineData("ConsultaToolStripMenuItem", "FrmRelatorioFuncionario")>
    <InlineData("ConsultarToolStripMenuItem", "FrmConsultaClientes")>
    <InlineData("ConsultarToolStripMenuItem2", "FrmRelatorioFornecedorNome")>
    <InlineData("DataToolStripMenuItem", "RelatorioClienteData")>
    <InlineData("FecharCaixaToolStripMenuItem", "FrmFechamentoCaixaDiario")>
    <InlineData("IniciarToolStripMenuItem", "FrmValidaCaixa")>
    <InlineData("ProdutosToolStripMenuItem", "FrmCadastroEstoque")>
    <InlineData("QuantidadeToolStripMenuItem1", "FrmRelatorioQuantidadeEstoqueJuntos")>
    <InlineData("QuatidadeToolStripMenuItem", "FrmCompraProduto")>
    <InlineData("RetiradaCaixaToolStripMenuItem", "FrmRetirada")>
    <InlineData("TrocaToolStripMenuItem", "FrmRelatorioTroca")>
    <InlineData("ProdutosVendidosToolStripMenuItem", "FrmRelatorioProdutosVendidos")>
    <InlineData("ProdutosVendidosMensalistasToolStripMenuItem", "FrmProdutosVendidosMensalistas")>
    <InlineData("HistoricoDeComprasToolStripMenuItem", "FrmHistoricoClientesVendas")>
    <InlineData("ExtratoDePagamentoToolStripMenuItem", "FrmExtradodePagamentosMensalistasn")>
    <InlineData("CadastrarToolStripMenuItem12", "FrmCategoriaFornecedor")>
    <InlineData("VesãoToolStripMenuItem", "versao")>
    Public Sub MenuItemOpensItsScreen(item As String, screen As String)
        Ui.Run(Sub()
                   Dim m = ShowMainWindow("700")
                   ' Finds open forms by type name; any already open are disposed first, so a
                   ' non-empty result proves the click opened one.
                   Dim opened = Function() Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = screen).ToList()
                   For Each f In opened() : f.Dispose() : Next
                   ' The item is read by name as a non-public instance property of the main
                   ' window, then clicked.
                   CType(m.GetType().GetProperty(item, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(m), ToolStripMenuItem).PerformClick()
                   Assert.NotEmpty(opened())
                   For Each f In opened() : f.Dispose() : Next
               End Sub)
    End Sub

    <Fact>
    Public Sub BackupMenuLeavesACopy()
        ' The backup is expected in the working directory; an old copy is removed first so the
        ' size check sees this run's file.
        Dim copy = IO.Path.Combine(Environment.CurrentDirectory, "peldavioBackupSql.bak")
        If IO.File.Exists(copy) Then IO.File.Delete(copy)
        Ui.Run(Sub()
                   Ui.Messages.Clear()
                   ShowMainWindow("700").BackupToolStripMenuItem1.PerformClick()
                   Assert.Contains("Backup Realizado Com Sucesso", Ui.Messages)
               End Sub)
        Assert.True(New IO.FileInfo(copy).Length > 0)
    End Sub

    <Fact>
    Public Sub LogCleanupReportsSuccess()
        Ui.Run(Sub()
                   Ui.Messages.Clear()
                   ShowMainWindow("700").LimparLogDeBancoDeDadosToolStripMenuItem.PerformClick()
                   Assert.Contains("Parabens ! - Log Limpo Com Sucesso", Ui.Messages)
               End Sub)
    End Sub

    <Fact>
    Public Sub StatusBarClickReadsTheCompanyAgain()
        ' Inserts company data for tenant 701, while the window is opened for 700.
        Sql("INSERT INTO WelroRentbEmpresa (cnpj, InsEstadual, Nome, endereco, bairro, cidade, cep, uf, telefone1, telefone2, IdAdmin, Apelido, Nro, Icms, CFOP, tpAmb, funcionario, Etiqueta)" &
            " VALUES (@p0, 'ISENTO', @p1, 'Rua B', 'Centro', 'Santos', '11000000', 'SP', '', '', 701, 'L701', '1', '0', '5102', '2', '1', '')", "70170170000170", "Loja Setecentos")
        Ui.Run(Sub()
                   Dim m = ShowMainWindow("700")
                   ' Switching the id label to 701 before the click makes the status bar reload
                   ' the company for that tenant, as the labels checked below show.
                   m.lblIdAdmin.Text = "701"
                   ' The click goes through the strip's protected OnItemClicked, with the clock
                   ' item as the one clicked.
                   Raise(m.StatusStrip1, "OnItemClicked", New ToolStripItemClickedEventArgs(m.TShora))
                   Assert.Equal("Loja Setecentos", m.lblNomeEmpresa.Text)
                   Assert.Equal("70170170000170", m.lblCNPJ.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub ClockTickShowsTheTime()
        Ui.Run(Sub()
                   Dim m = ShowMainWindow("700")
                   ' Cleared first so the match proves the tick wrote the time, as hh:mm:ss with
                   ' two digits each.
                   m.TShora.Text = ""
                   Raise(m.Timer1, "OnTick", EventArgs.Empty)
                   Assert.Matches(New Regex("^\d\d:\d\d:\d\d$"), m.TShora.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub TrayDoubleClickBringsTheWindowBack()
        Ui.Run(Sub()
                   Dim m = ShowMainWindow("700")
                   ' The window is hidden first so the double-click on the tray icon is what makes
                   ' it visible again.
                   m.Hide()
                   Assert.False(m.Visible)
                   Raise(m.NotifyIcon1, "OnMouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0))
                   Assert.True(m.Visible)
               End Sub)
    End Sub
End Class
