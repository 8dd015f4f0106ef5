' Routes the main window's menu, button and timer events. Most handlers open another form in one
' of two ways: a new child inside this MDI window (a fresh instance per click), or the form's
' default instance shown as a separate top-level window. Beyond navigation, the class minimizes to
' the tray, backs up the database and clears its log on demand and at two fixed times of day,
' polls app orders and announces new ones in a popup, and drives a numbered display panel over
' HTTP. The panel handlers share the class-level Mensagem, which CarregaPainel sends, and
' txtEspelhoPainel, which holds the last number so Timer4 and Timer5 can alternate between the
' clock and that number. CarregaStatus runs on Load and fills the status bar from the login form
' and the company row.
Imports WelroRen.SAT
Imports System.Threading
Imports System.IO.Ports
Imports System.Net
Imports System.Text
Imports System.Security.Cryptography
Imports System.Data.SqlClient
Imports System.Net.Dns
Imports System.IO
Imports System.Net.NetworkInformation
Imports TesteSordum
Imports Tulpep.NotificationWindow
Imports Winsock.Acoes2

Partial Public Class MDIprincipal
    Inherits System.Windows.Forms.Form

    Private Sub RetiradaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Each click builds a new instance with this form as MdiParent, so it opens inside the
        ' client area and clicking twice gives two independent windows; the same pattern recurs in
        ' many handlers below.
        Dim frm As New FrmRelatorioRetiradaCaixa
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub
    Private Sub AbreGavetaDinheiroToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub DataToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim frm As New FrmContasaPagar
        frm.MdiParent = Me
        frm.Show()
    End Sub
    Private Sub CadastrarToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim frm As New FrmPlanoContas
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub ExcluirToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim frm As New FrmConsultaPlanoContas
        frm.MdiParent = Me
        frm.Show()
    End Sub
    Private Sub CategoriaToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub DataToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim frm As New FrmConsultaContasPagar
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub PeríodoToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim frm As New FrmContasPagarData
        frm.MdiParent = Me
        frm.Show()
    End Sub
    Private Sub VesãoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VesãoToolStripMenuItem.Click
        ' Opens the version form as a new child; VersãoToolStripMenuItem_Click does the same from
        ' another menu item, so each entry gives its own window.
        Dim frm As New versao
        frm.MdiParent = Me
        frm.Show()
    End Sub
    Private Sub tlMensalista_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlMensalista.Click
        ' Uses the form's default instance, so repeated clicks bring back the same window instead
        ' of a new one, and with no MdiParent it opens as a top-level window outside the client
        ' area, unlike MensalistaToolStripMenuItem_Click_1 which opens a new child.
        FrmCadastraMensalista.Show()


    End Sub
    Private Sub MensalistaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub SintéticoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim frm As New FrmRelatorioQuantidadeEstoqueJuntos
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub CadastrarToolStripMenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim frm As New FrmCadastroReceber
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub DataToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim frm As New FrmConsultaContasReceber
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub PeríodoToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim frm As New FrmConsultaContasReceverPERIODO
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub QuantidadeDeProdutoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim frm As New FrmRelatorioVendasQuantidadeProduto
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub PagamentoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PagamentoToolStripMenuItem.Click
        Dim hfrm As New FrmAcertoMensalista
        hfrm.MdiParent = Me
        hfrm.Show()
    End Sub

    Private Sub ExtratoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExtratoToolStripMenuItem.Click
        Dim hfrm As New FrmPagamentoMensalista
        hfrm.MdiParent = Me
        hfrm.Show()
    End Sub

    Private Sub ProduçãoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProduçãoToolStripMenuItem.Click
        Dim hfrm As New FrmCalculoComissaoVendedor
        hfrm.MdiParent = Me
        hfrm.Show()
    End Sub

    Private Sub PlanoDeContasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim hfrm As New FrmRelatorioPlanodeContas
        hfrm.MdiParent = Me
        hfrm.Show()
    End Sub

    Private Sub DataToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub DataToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Public Sub CarregaFundo()
        Dim c As New Configuracoes
        ' Loads the color setting selected with the argument "1" into c; gbackcolor is read only
        ' after this call and holds a color name that Color.FromName turns into a Color (for
        ' example "Blue" gives Color.Blue), applied to both the form and Panel4 so they match.
        c.SelecionaCor("1")
        Dim mycolor As String

        mycolor = c.gbackcolor
        Me.BackColor = Color.FromName(mycolor)
        Panel4.BackColor = Color.FromName(mycolor)

        Dim ua, ub, uc As Integer


    End Sub

    Private Sub MDIprincipal_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Resize

        ' Minimizing hides the window altogether, so it also leaves the taskbar and only the tray
        ' icon remains; the balloon, shown with a 10000 ms timeout on each minimize, says the
        ' program is still running, and NotifyIcon1_MouseDoubleClick and
        ' RestaurarJanelaToolStripMenuItem_Click are the ways back.
        If Me.WindowState = FormWindowState.Minimized Then
            Me.Hide()
            NotifyIcon1.BalloonTipTitle = ("WelroRen-Peldavio Solution")
            NotifyIcon1.BalloonTipText = ("Sistema esta em Execução em modo de Espera")
            NotifyIcon1.ShowBalloonTip(10000)

        End If

    End Sub

    Private Sub MDIprincipal_SystemColorsChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.SystemColorsChanged


    End Sub


    Private Sub CorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim hfrm As New frmPapeldeParede
        hfrm.MdiParent = Me
        hfrm.Show()

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'seleciona( Produtos referente aos filtros....
        Dim config As New Configuracoes
        ' SelectedValue is an Object converted to String here; with no supplier selected it is
        ' Nothing and is passed on to the query as such.
        Dim idFornecedor As String = ComboBox1.SelectedValue
        Dim nomeProduto As String = txtnomeProduto.Text
        Try
            ' The admin id is taken from the status bar label that CarregaStatus works from, and
            ' goes to the query together with the product name and supplier filters.
            Dim IdAdmin = lblIdAdmin.Text
            With gv
                ' Binds the WelroRenVwEstoqueProdutosJuntos table of the returned dataset; the
                ' grid builds its columns from that table and the next lines set the first three
                ' as name, quantity and price. Any exception, including a table with fewer than
                ' three columns, lands in the empty Catch, so the grid keeps whatever was set
                ' before the failure.
                .DataSource = config.CarregaProdutoLojaExterna(nomeProduto, idFornecedor, IdAdmin).WelroRenVwEstoqueProdutosJuntos
                .Columns(0).Width = 190
                .Columns(0).HeaderText = "Nome"
                .Columns(1).Width = 80
                .Columns(1).HeaderText = "Qtde."
                .Columns(2).Width = 80
                .Columns(2).HeaderText = "Preço"

            End With

        Catch ex As Exception
        End Try

    End Sub

    Private Sub BaixarContaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub
    Public Sub CarregaFerramentasAdministrador()
        ' Public counterpart of the menu handlers: opens the administrator tool form as a new MDI
        ' child each time it is called.
        Dim hfrm As New Operacional
        hfrm.MdiParent = Me
        hfrm.Show()

    End Sub


    Private Sub BaixarContasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        FrmBaixaContaPagar.Show()
    End Sub

    Private Sub ConsultaToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim hfrm As New FrmContasPagasPeriodo
        hfrm.MdiParent = Me
        hfrm.Show()

    End Sub

    Private Sub ConsultaPediodoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim hfrm As New FrmContasPagasPeriodoCerto
        hfrm.MdiParent = Me
        hfrm.Show()

    End Sub

    Private Sub EstoqueToolStripMenuItem1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)



    End Sub

    Private Sub TrocaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrocaToolStripMenuItem.Click

        Dim hfrm As New FrmRelatorioTroca
        hfrm.MdiParent = Me
        hfrm.Show()
    End Sub

    Private Sub LucrosEGanhosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim hfrm As New FrmRelatorioMensalCusto
        hfrm.MdiParent = Me
        hfrm.Show()

    End Sub

    Private Sub ManualToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ManualToolStripMenuItem.Click
        ' Process.Start with a web address hands it to the Windows shell, which opens it in the
        ' default browser; the other link handlers below work the same way.
        System.Diagnostics.Process.Start("http://suporte.vendor.example/login.aspx")

    End Sub

    Private Sub SitePeldavioToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SitePeldavioToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://www.vendor.example")
    End Sub

    Private Sub CadastrarToolStripMenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim hfrm As New FrmLojasExterna
        hfrm.MdiParent = Me
        hfrm.Show()
    End Sub

    Private Sub CadastrarToolStripMenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CadastrarToolStripMenuItem12.Click
        Dim hfrm As New FrmCategoriaFornecedor
        hfrm.MdiParent = Me
        hfrm.Show()
    End Sub

    Private Sub ExtratoDePagamentoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExtratoDePagamentoToolStripMenuItem.Click
        Dim hfrm As New FrmExtradodePagamentosMensalistasn
        hfrm.MdiParent = Me
        hfrm.Show()
    End Sub

    Private Sub HistoricoDeComprasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HistoricoDeComprasToolStripMenuItem.Click
        Dim hfrm As New FrmHistoricoClientesVendas
        hfrm.MdiParent = Me
        hfrm.Show()
    End Sub

    Private Sub PaciênciaPeldavioToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub SudokuToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub BlogPeldavioToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BlogPeldavioToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://Blog.vendor.example")

    End Sub

    Private Sub LimparLogDeBancoDeDadosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LimparLogDeBancoDeDadosToolStripMenuItem.Click
        ' Menu entry for LimpaLOGBanCo, which reports the outcome in a message box.
        LimpaLOGBanCo()
    End Sub
    ''' <summary>
    ''' The message box reflects only the Boolean from Configuracoes.LimpaLogBanco; hora is taken
    ''' before the call, so the success title shows when the cleanup started, and exceptions from
    ''' LimpaLogBanco are not caught here but reach the menu handler.
    ''' </summary>
    Public Sub LimpaLOGBanCo()
        Dim c As New Configuracoes
        Dim hora As Date = Now
        If c.LimpaLogBanco() = True Then
            MsgBox("Parabens ! - Log Limpo Com Sucesso", MsgBoxStyle.Information, "Manutenção Sistema -  WelroRen  - " & hora)

        Else
            MsgBox("Aconteceu erro Nesta Operação- Verifique com o suporte Técnico", MsgBoxStyle.Information, "Manutenção Sistema -  WelroRen")

        End If

    End Sub

    Private Sub IPEXTERNOToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IPEXTERNOToolStripMenuItem.Click

        System.Diagnostics.Process.Start("http://ip.vendor.example/")

    End Sub

    Private Sub ProdutosVendidosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProdutosVendidosToolStripMenuItem.Click
        Dim hfrm As New FrmRelatorioProdutosVendidos
        hfrm.MdiParent = Me
        hfrm.Show()
    End Sub

    Private Sub ProdutosVendidosMensalistasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProdutosVendidosMensalistasToolStripMenuItem.Click
        Dim hfrm As New FrmProdutosVendidosMensalistas
        hfrm.MdiParent = Me
        hfrm.Show()
    End Sub

    ''' <summary>
    ''' Restores from the tray: Show undoes the Hide in MDIprincipal_Resize, and the window always
    ''' comes back maximized whatever size it had before being minimized.
    ''' </summary>
    Private Sub NotifyIcon1_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NotifyIcon1.MouseDoubleClick
        Me.Show()
        Me.WindowState = FormWindowState.Maximized
    End Sub

    Private Sub CaixaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CaixaToolStripMenuItem.Click

    End Sub

    ''' <summary>
    ''' Wired to two menu items, so both run the same code and show the same default instance.
    ''' </summary>
    Private Sub IniciarCaixaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IniciarCaixaToolStripMenuItem.Click, IniciarToolStripMenuItem.Click
        FrmValidaCaixa.Show()
    End Sub

    Private Sub MensalistaToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MensalistaToolStripMenuItem.Click
        ' Show and maximize first: when this runs from the tray while the window is hidden, a
        ' child opened inside a hidden MDI parent would not be seen.
        Me.Show()
        Me.WindowState = FormWindowState.Maximized
        Dim FRM As New FrmCadastraMensalista
        FRM.MdiParent = Me
        FRM.Show()
    End Sub

    Private Sub RetiradaToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RetiradaToolStripMenuItem1.Click, RetiradaCaixaToolStripMenuItem.Click
        ' Handles two menu items and, like the other tray-reachable handlers, restores the main
        ' window before opening the child.
        Me.Show()
        Me.WindowState = FormWindowState.Maximized
        Dim frm As New FrmRetirada
        frm.MdiParent = Me
        frm.Show()

    End Sub

    Private Sub FechaCaixaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FechaCaixaToolStripMenuItem.Click, FecharCaixaToolStripMenuItem.Click
        Me.Show()
        Me.WindowState = FormWindowState.Maximized
        Dim hfrm As New FrmFechamentoCaixaDiario
        hfrm.MdiParent = Me
        hfrm.Show()

    End Sub

    Private Sub SairToolStripMenuItem_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SairToolStripMenuItem.Click
        ' Both answers end the process with End, which stops at once without raising FormClosing
        ' or running further code; only the Yes branch runs carregaBackup (which shows its own
        ' success or error box and returns either way) and disposes NotifyIcon1 so the tray icon
        ' goes away immediately.
        If (MsgBox("Deseja Finalizar o sistema Welroren Fazendo Backup? (Dica: A grande maioria das perdas de dados é a falta de backup da base de dados. - O backup é rápido.)", MsgBoxStyle.YesNo, "Finalização das Atividades do Sistema") = MsgBoxResult.Yes) Then


            'Carrega Backup

            carregaBackup()
            'FIM

            NotifyIcon1.Dispose()
            End
        Else

            End
        End If
    End Sub

    Private Sub VersãoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VersãoToolStripMenuItem.Click
        Dim hfrm As New versao
        hfrm.MdiParent = Me
        hfrm.Show()
    End Sub

    Private Sub SuporteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SuporteToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://suporte.vendor.example/login.aspx")
    End Sub

    Private Sub SitePeldavioToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SitePeldavioToolStripMenuItem1.Click
        System.Diagnostics.Process.Start("http://www.vendor.example")
    End Sub

    Private Sub BlogPeldavioToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BlogPeldavioToolStripMenuItem1.Click
        System.Diagnostics.Process.Start("http://blog.vendor.example")
    End Sub

    Private Sub IpExternoToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IpExternoToolStripMenuItem1.Click
        System.Diagnostics.Process.Start("http://ip.vendor.example")
    End Sub

    Private Sub BackupToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackupToolStripMenuItem.Click


    End Sub

    Private Sub RestaurarJanelaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RestaurarJanelaToolStripMenuItem.Click
        Me.Show()
        Me.WindowState = FormWindowState.Maximized
    End Sub

    ' Função de Backup
    Public Sub BackupAutomatico()


        ' Same as the menu backup: carregaBackup shows its message box, which has to be dismissed
        ' before this returns.
        carregaBackup()

    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick


        ' Both checks compare the clock formatted as "HH:mm:ss" (24-hour, so 18:00:00 is six in
        ' the evening) with a fixed string, so a check fires only when a tick falls inside that
        ' exact second; ticks more than a second apart can skip it, and several ticks within that
        ' second run it more than once.
        Dim hora12 As String = "12:00:00"
        Dim horaAgora As String = Format(Now, "HH:mm:ss")
        Dim hora18 As String = "18:00:00"
        ' valida Backup 12hr
        If (hora12 = horaAgora) Then
            ' The log is cleared first and the backup taken after; both results are ignored and no
            ' message box is shown, unlike LimpaLOGBanCo and carregaBackup, and exceptions from
            ' either call are not caught here.
            Dim c As New Configuracoes
            Dim hora As Date = Now
            If c.LimpaLogBanco() = True Then
            End If
            hora = Now
            ' The backup runs after the cleanup whether the cleanup returned True or not.
            If c.Backup() Then

            End If
        End If

        ' Same sequence as the noon block, for 18:00:00.
        If (hora18 = horaAgora) Then
            Dim c As New Configuracoes
            Dim hora As Date = Now
            If c.LimpaLogBanco() = True Then
            End If
            hora = Now
            If c.Backup() Then

            End If
        End If


    End Sub

    Private Sub MudaPagamentoDiaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ManutençãoToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ManutençãoToolStripMenuItem.Click
        Dim hfrm As New FrmTrocaNomeProduto
        hfrm.MdiParent = Me
        hfrm.Show()
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub CadastrarToolStripMenuItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ConsultarToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ReposiçãoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReposiçãoToolStripMenuItem.Click
        Dim hfrm As New FrmRelatorioReposicao
        hfrm.MdiParent = Me
        hfrm.Show()
    End Sub

    Private Sub FerramentasCaixaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub MudarPagamentoCaixaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MudarPagamentoCaixaToolStripMenuItem.Click
        FrmAlteraPagamentosRealizadosCaizxa.Show()
    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub EstoqueOnlineToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EstoqueOnlineToolStripMenuItem.Click
        Dim c As New FrmRelatorioEstoqueOnline
        c.MdiParent = Me
        c.Show()

    End Sub

    Private Sub CompraNovoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim c As New FrmCompraProdutonNOVO
        c.MdiParent = Me
        c.Show()

    End Sub

    Private Sub ExportarEmailClientesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim c As New FrmExportaEmailClientes
        c.MdiParent = Me
        c.Show()

    End Sub


    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick

        ' Each tick compares the app's order count with the last one seen; see PedidosInternet.
        PedidosInternet()

    End Sub

    Private Sub EstoqueInicialToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EstoqueInicialToolStripMenuItem.Click
        Dim c As New RelatorioEstoqueInicial
        c.MdiParent = Me
        c.Show()

    End Sub
    Private Sub FaturaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FaturaToolStripMenuItem.Click

    End Sub

    Private Sub CadastrarToolStripMenuItem2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CadastrarToolStripMenuItem2.Click
        Dim c As New FrmFatura
        c.MdiParent = Me
        c.Show()
    End Sub

    Private Sub ExcluiLançamentoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExcluiLançamentoToolStripMenuItem.Click
        Dim c As New Frmexcluimensalista

        c.MdiParent = Me
        c.Show()
    End Sub
    Private Sub CadastroToolStripMenuItem1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim c As New FrmNotaPromissoria
        c.MdiParent = Me
        c.Show()
    End Sub

    Private Sub ProduçãoDiariaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim c As New FrmSomaProducaoDiaria
        c.MdiParent = Me
        c.Show()
    End Sub


    Private Sub ToolStripButton1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    Private Sub ExpressToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


        FrmEstoqueExpress.Show()
    End Sub

    Private Sub CadastrarToolStripMenuItem15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CadastrarToolStripMenuItem15.Click


        FrmOrcamentoProdutos.Show()
    End Sub

    Private Sub ConsultarToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConsultarToolStripMenuItem5.Click
        FrmConsultaOrcamento.Show()
    End Sub

    Private Sub CadastrarToolStripMenuItem14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CadastrarToolStripMenuItem14.Click

        FrmOrdemServico.Show()

    End Sub

    Private Sub ConsultaToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConsultaToolStripMenuItem4.Click

        FrmOrdemServicoConsulta.Show()

    End Sub

    Private Sub FotoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        FrmProdutoaddFoto.Show()
    End Sub

    Private Sub CadastrarToolStripMenuItem13_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CadastrarToolStripMenuItem13.Click


        FrmSaidaEquipe.Show()

    End Sub

    Private Sub ConsultaFechadasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConsultaFechadasToolStripMenuItem.Click

        FrmSaidaEquipeConsulta.Show()

    End Sub

    Private Sub ImportaXMLToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ConsultaToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub PopapiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PopapiToolStripMenuItem.Click

        ' Shows a fixed greeting through the same notifier that PedidosInternet uses.
        Carregapopapi("Bem Vindo ao WelroRen")

    End Sub

    Private Sub ExtratoPontoEletroSYSToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub


    Private Sub ConsultaPontoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ConsultarToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub SaidaEquipeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        FrmSaidaEquipe.Show()

    End Sub


    '#########################################################################################################################################################################################
    Private Sub Timer5_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub
    '#########################################################################################################################################################################################

    Private Sub VendasMobileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VendasMobileToolStripMenuItem.Click
        FrmVendasMobile.Show()
    End Sub

    Private Sub SangriaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SangriaToolStripMenuItem.Click
        FrmSangria.Show()
    End Sub

    Private Sub VendasAPPToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VendasAPPToolStripMenuItem.Click
        FrmVendasOnline.Show()
    End Sub

    Private Sub ChatToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ConfiguraçõesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)



    End Sub

    Private Sub EnvelopeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnvelopeToolStripMenuItem.Click
        FrmEnvelope.Show()
    End Sub

    Private Sub ReImprimirStToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReImprimirStToolStripMenuItem.Click
        Form4.Show()
    End Sub

    Private Sub ImportarNotaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportarNotaToolStripMenuItem.Click
        frmImportaXmlProdutos.Show()
    End Sub

    Private Sub ConsultaToolStripMenuItem1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConsultaToolStripMenuItem1.Click
        FrmConsultaGrade.Show()

    End Sub

    Private Sub CadastrarToolStripMenuItem4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CadastrarToolStripMenuItem4.Click
        FrmGrade.Show()
    End Sub

    Private Sub DeliveryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub CadastrarToolStripMenuItem5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim c As New FrmDelivery
        c.MdiParent = Me
        c.Show()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Same report as HistóricoParaRecompraToolStripMenuItem_Click, reachable from a button;
        ' each press opens a new child.
        Dim c As New FrmHistoricoRecompra
        c.MdiParent = Me
        c.Show()
    End Sub

    Private Sub HistóricoParaRecompraToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HistóricoParaRecompraToolStripMenuItem.Click
        Dim c As New FrmHistoricoRecompra
        c.MdiParent = Me
        c.Show()
    End Sub

    Private Sub MapaMoradiaClienteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MapaMoradiaClienteToolStripMenuItem.Click

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Default instance outside the MDI area, while CadastrarToolStripMenuItem5_Click_1 opens a
        ' new child of the same form type, so both windows can be open at once.
        FrmDelivery.Show()
    End Sub

    Private Sub PainelDeSenhasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PainelDeSenhasToolStripMenuItem.Click
        Dim hfrm As New Form5
        hfrm.MdiParent = Me
        hfrm.Show()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

        ' Val reads the leading number of the mirror box and ignores the rest: "12" gives 12,
        ' "12x" gives 12 and an empty box 0, so the press then sends 1.
        numero = Val(txtEspelhoPainel.Text)
        numero += 1

        ' Both boxes get the new number: txtPainelEletro shows it, and txtEspelhoPainel keeps it
        ' so Timer5 can send it again after Timer4 has shown the clock.
        txtPainelEletro.Text = numero
        txtEspelhoPainel.Text = txtPainelEletro.Text

        ' CarregaPainel sends whatever is in Mensagem, so it has to be set before the call.
        Mensagem = txtPainelEletro.Text

        CarregaPainel()
    End Sub
    Public Sub CarregaPainel()
        Try


            Dim ipVelho As String
            ' The panel's address is the first line of this file; a missing file or unreadable
            ' line raises an exception that the Catch at the end absorbs, so nothing is sent.
            Dim arq As New StreamReader("C:\PeldavioSat\Config\painel.txt")
            Dim texto As String
            texto = arq.ReadToEnd()
            ' linha(0) is the text up to the first line break, so only the file's first line is
            ' used and later lines are ignored.
            Dim linha As String() = texto.Split(Environment.NewLine)
            ipVelho = linha(0)
            ipVelho.TrimStart()

            ' The message travels in the URL path, not in the body: with a first line H and
            ' Mensagem "15" the request goes to path /15 on host H, so the first line can hold a
            ' host or a host:port pair.
            Dim request As WebRequest = WebRequest.Create(("http://" & ipVelho & "/") + Mensagem)
            ' Set the Method property of the request to POST.
            request.Method = "POST"
            ' Create POST data and convert it to a byte array.
            Dim postData As String = "This is a test that posts this string to a Web server."
            ' The body is fixed text; ContentLength is set from its UTF-8 byte count so the
            ' request stream expects exactly that many bytes.
            Dim byteArray As Byte() = System.Text.Encoding.UTF8.GetBytes(postData)
            ' Set the ContentType property of the WebRequest.
            request.ContentType = "application/x-www-form-urlencoded"
            ' Set the ContentLength property of the WebRequest.
            request.ContentLength = byteArray.Length
            ' Get the request stream.
            Dim dataStream As Stream = request.GetRequestStream()
            ' Write the data to the request stream.
            dataStream.Write(byteArray, 0, byteArray.Length)
            ' Close the Stream object.
            dataStream.Close()
            ' Get the response.
            Dim response As WebResponse = request.GetResponse()
            ' Display the status.
            Console.WriteLine(CType(response, HttpWebResponse).StatusDescription)
            ' Get the stream containing content returned by the server.
            ' Open the stream using a StreamReader for easy access.
            Using dataStream1 As Stream = response.GetResponseStream()
                ' The reply is only written to the console and nothing in the form depends on it.
                ' Any failure from creating the request to reading the reply, such as an
                ' unreachable panel or a timeout, is caught and ignored, so the panel keeps its
                ' old display.
                Dim reader As New StreamReader(dataStream1)
                Dim responseFromServer As String = reader.ReadToEnd()
                Console.WriteLine(responseFromServer)

            End Using
            ' Close the response.
            response.Close()

        Catch ex As Exception

        End Try

    End Sub


    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' Val returns a Double that is converted to Integer with rounding to even, so a mirror of
        ' "2.5" gives 2 and "3.5" gives 4 before the subtraction.
        Dim num As Integer = Val(txtEspelhoPainel.Text)


        ' No lower bound: a mirror of 0 or an empty box sends -1.
        num = num - 1
        txtPainelEletro.Text = num
        txtEspelhoPainel.Text = txtPainelEletro.Text

        Mensagem = txtPainelEletro.Text
        CarregaPainel()
    End Sub

    Private Sub txtPainelEletro_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPainelEletro.TextChanged

    End Sub

    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Same report as EstoqueOnlineToolStripMenuItem_Click, reachable from a button.
        Dim c As New FrmRelatorioEstoqueOnline
        c.MdiParent = Me
        c.Show()
    End Sub

    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick
        Try


            Dim tt As DateTime = DateTime.Now
            ' hh is the 12-hour clock, so 14:05 is sent as "02:05"; Mensagem is overwritten here
            ' and the number comes back on Timer5's tick.
            Dim tt1 As String = Format(tt, "hh:mm")
            Mensagem = tt1


            ' CarregaPainel catches its own errors, so the timer switch below still runs when the
            ' panel can't be reached.
            CarregaPainel()
            ' Hands over to Timer5, which resends the number and hands back, so the panel
            ' alternates between time and number: the time stays up for Timer5's interval and the
            ' number for Timer4's interval.
            Timer4.Enabled = False
            Timer5.Enabled = True

        Catch ex As Exception

        End Try
    End Sub

    Private Sub Timer5_Tick_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer5.Tick
        Try


            ' Resends the mirrored number, not the text box, so text typed without being mirrored
            ' (see txtPainelEletro_KeyDown) is replaced here; going through Integer also
            ' normalizes it, so "007" is sent as "7".
            Dim num As Integer = Val(txtEspelhoPainel.Text)


            txtPainelEletro.Text = num
            txtEspelhoPainel.Text = txtPainelEletro.Text

            Mensagem = txtPainelEletro.Text
            CarregaPainel()
            ' Switches back to Timer4 so the clock is shown next.
            Timer4.Enabled = True
            Timer5.Enabled = False


        Catch ex As Exception

        End Try
    End Sub

    Private Sub OrdenarVitruneToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OrdenarVitruneToolStripMenuItem.Click
        frmOrdernarVitrine.Show()
    End Sub


    Private Sub BackupToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackupToolStripMenuItem1.Click
        ' Manual backup with its result box; the process keeps running afterwards, unlike the exit
        ' path in SairToolStripMenuItem_Click_2.
        carregaBackup()

    End Sub
    Private Sub BarraDePesquisaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BarraDePesquisaToolStripMenuItem.Click


        ' Each click flips statusBarra and sets Panel1's visibility from it, so the flag and the
        ' panel stay in step.
        statusBarra = Not (statusBarra)
        Panel1.Visible = statusBarra
    End Sub

    Private Sub PreçoMédioToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PreçoMédioToolStripMenuItem.Click
        Dim c As New FrmProdutoMedia
        c.MdiParent = Me
        c.Show()
    End Sub

    Private Sub txtPainelEletro_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPainelEletro.KeyDown
        Select Case e.KeyCode

            Case Keys.Enter

                ' Numeric text is also copied to the mirror, so the timer cycle keeps showing it;
                ' other text is sent once while the mirror keeps the previous number, which Timer5
                ' sends back on its next tick.
                If IsNumeric(txtPainelEletro.Text) Then

                    Mensagem = txtPainelEletro.Text
                    txtEspelhoPainel.Text = Mensagem
                Else
                    Mensagem = txtPainelEletro.Text
                End If

                ' Runs for both branches, so non-numeric text still reaches the panel once.
                CarregaPainel()
        End Select
    End Sub

    Private Sub CadastroToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CadastroToolStripMenuItem.Click
        FrmCliente.Show()
    End Sub

    Private Sub ConsultarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConsultarToolStripMenuItem.Click
        FrmConsultaClientes.Show()
    End Sub

    Private Sub ProdutosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProdutosToolStripMenuItem.Click
        FrmCadastroEstoque.Show()
    End Sub

    Private Sub QuatidadeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuatidadeToolStripMenuItem.Click
        FrmCompraProduto.Show()
    End Sub

    Private Sub CadastrarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CadastrarToolStripMenuItem.Click
        FrmFuncionario.Show()
    End Sub

    ''' <summary>
    ''' There is no consultation screen for employees; the report by name lists them.
    ''' </summary>
    Private Sub ConsultaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConsultaToolStripMenuItem.Click
        FrmRelatorioFuncionario.Show()
    End Sub

    Private Sub CadastrarToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CadastrarToolStripMenuItem3.Click
        FrmFornecedor.Show()
    End Sub

    ''' <summary>
    ''' There is no consultation screen for suppliers; the report by name lists and searches them.
    ''' </summary>
    Private Sub ConsultarToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConsultarToolStripMenuItem2.Click
        FrmRelatorioFornecedorNome.Show()
    End Sub

    Private Sub DataToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataToolStripMenuItem.Click
        RelatorioClienteData.Show()
    End Sub

    Private Sub QuantidadeToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuantidadeToolStripMenuItem1.Click
        Dim hfrm As New FrmRelatorioQuantidadeEstoqueJuntos
        hfrm.MdiParent = Me
        hfrm.Show()
    End Sub

    Private Sub MDIprincipal_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The status bar is filled before the window is first shown.
        CarregaStatus()
    End Sub

    ''' <summary>
    ''' Fills the status bar that the other screens read: user and level from the login screen
    ''' (login has already put the id in lblIdAdmin), the company's row, this machine's address and
    ''' the default printer.
    ''' </summary>
    Public Sub CarregaStatus()
        ' Reads the login form's default instance, so its fields must still hold the login data
        ' whenever this runs, including on later calls from the status bar click.
        lblUser.Text = login.txtlogin.Text
        lblnivel.Text = login.lblnivel.Text

        Dim c As New Configuracoes
        ' When BuscaEmpresa returns False the company labels keep their previous text rather than
        ' being cleared.
        If c.BuscaEmpresa(lblIdAdmin.Text) = True Then
            lblNomeEmpresa.Text = c.gNomeEmpresa
            lblCNPJ.Text = c.gCnpjEmpresa
            txtIcms.Text = c.gIcms
            lblNumeroFuncionario.Text = c.gNumeroFuncionario
            lblApelido.Text = c.gApelidoEmpresa
            lblEtiquetaEmpresa.Text = c.gEtiquetaEmpresa
        End If

        Try
            ' The loop overwrites lblip for each IPv4 address, so with several adapters the last
            ' one in AddressList is shown and IPv6 addresses are skipped; if the name lookup
            ' throws, the printer line below is skipped too, as both share the Try.
            For Each ip As IPAddress In GetHostEntry(GetHostName()).AddressList
                If ip.AddressFamily = System.Net.Sockets.AddressFamily.InterNetwork Then lblip.Text = ip.ToString
            Next
            ' A new PrinterSettings starts on the default printer, so its PrinterName is the
            ' default printer's name.
            lblimpressora.Text = New System.Drawing.Printing.PrinterSettings().PrinterName
        Catch ex As Exception
        End Try
        ' Set here so the clock shows at once instead of after the first Timer1 tick.
        TShora.Text = Format(Now, "HH:mm:ss")
    End Sub

    ''' <summary>
    ''' A click on the status bar reads it again, e.g. after the company's row was changed.
    ''' </summary>
    Private Sub StatusStrip1_ItemClicked(ByVal sender As Object, ByVal e As ToolStripItemClickedEventArgs) Handles StatusStrip1.ItemClicked
        ' Any item click reloads everything, the login fields and the company row included.
        CarregaStatus()
    End Sub

    ''' <summary>
    ''' The clock of the status bar.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Same 24-hour format as CarregaStatus, so both writes look alike.
        TShora.Text = Format(Now, "HH:mm:ss")
    End Sub

    ''' <summary>
    ''' Backs up the database (Configuracoes.Backup) and tells how it went. The exit paths call it
    ''' before End.
    ''' </summary>
    Public Sub carregaBackup()
        Dim c As New Configuracoes
        ' hora is taken before the backup, so the success title shows when it started.
        Dim hora As Date = Now
        Try
            ' Success returns early; a False result and an exception both fall through to the same
            ' error box.
            If c.Backup() = True Then
                MsgBox("Backup Realizado Com Sucesso", MsgBoxStyle.Information, "Backup Sistema -  WelroRen  - " & hora)
                Exit Sub
            End If
        Catch ex As Exception
        End Try
        MsgBox("Aconteceu erro no Backup- Verifique com o suporte Técnico", MsgBoxStyle.Critical, "Backup Sistema -  WelroRen")
    End Sub

    ''' <summary>
    ''' Timer3, every 15 minutes: counts the orders made in the app (WelroRenTbVendasAPP, one
    ''' IdSessao per order) of this IdAdmin. When there are more than at the last look, the pop-up
    ''' tells how many arrived; contVendasOnline keeps the count.
    ''' </summary>
    Public Sub PedidosInternet()
        Try
            ' Fill loads every row of the table for all admins; the filter to this IdAdmin is done
            ' in memory by comparing both values as strings.
            Dim ta As New DsVendasAPPTableAdapters.WelroRenTbVendasAPPTableAdapter
            Dim ds As New DsVendasAPP
            ta.Fill(ds.WelroRenTbVendasAPP)
            ' Rows sharing an IdSessao count once: rows with sessions A, A and B give 2.
            Dim pedidos As Integer = (From r In ds.WelroRenTbVendasAPP Where r("IdAdmin").ToString = lblIdAdmin.Text Select IdSessao = r("IdSessao").ToString).Distinct.Count
            ' Example: with contVendasOnline at 3 and 5 sessions now, the popup reports 2 new
            ' orders and the count becomes 5; if the count falls, no popup is shown and the lower
            ' number becomes the new baseline.
            If pedidos > contVendasOnline Then
                Carregapopapi("Você tem " & (pedidos - contVendasOnline) & " pedido(s) novo(s) no APP")
            End If
            ' Updated on every successful run, not only when the popup shows; a failure before
            ' this line leaves the previous count.
            contVendasOnline = pedidos
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Shows texto in the small notification window at the corner of the screen.
    ''' </summary>
    Public Sub Carregapopapi(ByVal texto As String)
        ' A new notifier per call, so each message gets its own window; used by the Popapi menu
        ' item and by PedidosInternet.
        Dim popup As New PopupNotifier
        popup.TitleText = "WelroRen"
        popup.ContentText = texto
        popup.Popup()
    End Sub
End Class
