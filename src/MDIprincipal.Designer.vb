Partial Class MDIprincipal
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MDIprincipal))
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.TShora = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lblip = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lblUser = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lblnivel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel4 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel5 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lblimpressoraIndicador = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lblimpressora = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel6 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lblNomeEmpresa = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lblIdCliente = New System.Windows.Forms.ToolStripStatusLabel()
        Me.txtIcms = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel7 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lblCNPJ = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel8 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lblIdAdmin = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lblStatusTelaAberta = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lblNumeroFuncionario = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lblApelido = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lblEtiquetaEmpresa = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.RestaurarJanelaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CaixaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IniciarCaixaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MensalistaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RetiradaToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.FechaCaixaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BackupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VersãoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SuporteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SitePeldavioToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BlogPeldavioToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.IpExternoToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripSeparator()
        Me.SairToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.VwEstoqueProdutosJuntosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsEstoqueProdutoJuntos = New WelroRen.DsEstoqueProdutoJuntos()
        Me.VwEstoqueProdutosJuntosTableAdapter = New WelroRen.DsEstoqueProdutoJuntosTableAdapters.VwEstoqueProdutosJuntosTableAdapter()
        Me.TableAdapterManager = New WelroRen.DsEstoqueProdutoJuntosTableAdapters.TableAdapterManager()
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer5 = New System.Windows.Forms.Timer(Me.components)
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.gv2 = New System.Windows.Forms.DataGridView()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.txtEspelhoPainel = New System.Windows.Forms.TextBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.txtPainelEletro = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.gv = New System.Windows.Forms.DataGridView()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.txtnomeProduto = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.MnBalcao = New System.Windows.Forms.ToolStripMenuItem()
        Me.IniciarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator()
        Me.tlMensalista = New System.Windows.Forms.ToolStripMenuItem()
        Me.RetiradaCaixaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ReImprimirStToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SangriaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FecharCaixaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripSeparator()
        Me.VendasAPPToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripSeparator()
        Me.MnCliente = New System.Windows.Forms.ToolStripMenuItem()
        Me.CadastroToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConsultarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnvelopeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnEstoque = New System.Windows.Forms.ToolStripMenuItem()
        Me.CadastrarToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProdutosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.QuatidadeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ManutençãoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImportarNotaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnFuncionario = New System.Windows.Forms.ToolStripMenuItem()
        Me.CadastrarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConsultaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnFornecedor = New System.Windows.Forms.ToolStripMenuItem()
        Me.CadastrarToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConsultarToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnAdministrativo = New System.Windows.Forms.ToolStripMenuItem()
        Me.MensalistasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PagamentoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExtratoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExtratoDePagamentoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExcluiLançamentoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MudarPagamentoCaixaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FaturaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CadastrarToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripSeparator()
        Me.VendasMobileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RelatorioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnRelatorio = New System.Windows.Forms.ToolStripMenuItem()
        Me.RelatorioDeClientesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HistoricoDeComprasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HistóricoParaRecompraToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MapaMoradiaClienteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FuncionariosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProduçãoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EstoqueToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EstoqueInicialToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.QuantidadeToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProdutosVendidosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProdutosVendidosMensalistasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReposiçãoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EstoqueOnlineToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PreçoMédioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HistoricosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ComprasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VendasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MensalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TrocaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnFerramentas = New System.Windows.Forms.ToolStripMenuItem()
        Me.TiposDeCToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CadastrarToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExcluirToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TipoDeGradeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CadastrarToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConsultaToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripSeparator()
        Me.TiposDePagamentosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CadastrarToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExcluirToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CategoriaDeFornecedorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CadastrarToolStripMenuItem12 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SetorFuncionarioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CadastrarToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExcluirToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripSeparator()
        Me.SiteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OrdenarVitruneToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AtivarPreçoPromoçãoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AtivarMostrarPreçoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripSeparator()
        Me.AbreGavetaDinheiroToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BackupToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BackupToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RestaurarToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConfiguraçõesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LimparLogDeBancoDeDadosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.JogosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PaciênciaPeldavioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SudokuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PainelDeSenhasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnAjuda = New System.Windows.Forms.ToolStripMenuItem()
        Me.VesãoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ManualToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SitePeldavioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BlogPeldavioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IPEXTERNOToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PopapiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BarraDePesquisaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnSair = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.OrçamentoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CadastrarToolStripMenuItem15 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConsultarToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator()
        Me.OrdemServiçoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CadastrarToolStripMenuItem14 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConsultaToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConsultaFechadasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaidaDeEquipeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CadastrarToolStripMenuItem13 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.lblReferenciaCaixa = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lblRespNomeCaixa = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblRespNome = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.StatusStrip1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.VwEstoqueProdutosJuntosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsEstoqueProdutoJuntos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.gv2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.gv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TShora, Me.ToolStripStatusLabel1, Me.lblip, Me.ToolStripStatusLabel2, Me.lblUser, Me.ToolStripStatusLabel3, Me.lblnivel, Me.ToolStripStatusLabel4, Me.ToolStripStatusLabel5, Me.lblimpressoraIndicador, Me.lblimpressora, Me.ToolStripStatusLabel6, Me.lblNomeEmpresa, Me.lblIdCliente, Me.txtIcms, Me.ToolStripStatusLabel7, Me.lblCNPJ, Me.ToolStripStatusLabel8, Me.lblIdAdmin, Me.lblStatusTelaAberta, Me.lblNumeroFuncionario, Me.lblApelido, Me.lblEtiquetaEmpresa})
        resources.ApplyResources(Me.StatusStrip1, "StatusStrip1")
        Me.StatusStrip1.Name = "StatusStrip1"
        '
        'TShora
        '
        resources.ApplyResources(Me.TShora, "TShora")
        Me.TShora.Name = "TShora"
        '
        'ToolStripStatusLabel1
        '
        resources.ApplyResources(Me.ToolStripStatusLabel1, "ToolStripStatusLabel1")
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        '
        'lblip
        '
        Me.lblip.BorderStyle = System.Windows.Forms.Border3DStyle.Raised
        Me.lblip.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        resources.ApplyResources(Me.lblip, "lblip")
        Me.lblip.Name = "lblip"
        '
        'ToolStripStatusLabel2
        '
        resources.ApplyResources(Me.ToolStripStatusLabel2, "ToolStripStatusLabel2")
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        '
        'lblUser
        '
        Me.lblUser.Name = "lblUser"
        resources.ApplyResources(Me.lblUser, "lblUser")
        '
        'ToolStripStatusLabel3
        '
        resources.ApplyResources(Me.ToolStripStatusLabel3, "ToolStripStatusLabel3")
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        '
        'lblnivel
        '
        Me.lblnivel.Name = "lblnivel"
        resources.ApplyResources(Me.lblnivel, "lblnivel")
        '
        'ToolStripStatusLabel4
        '
        Me.ToolStripStatusLabel4.Name = "ToolStripStatusLabel4"
        resources.ApplyResources(Me.ToolStripStatusLabel4, "ToolStripStatusLabel4")
        '
        'ToolStripStatusLabel5
        '
        resources.ApplyResources(Me.ToolStripStatusLabel5, "ToolStripStatusLabel5")
        Me.ToolStripStatusLabel5.Name = "ToolStripStatusLabel5"
        '
        'lblimpressoraIndicador
        '
        resources.ApplyResources(Me.lblimpressoraIndicador, "lblimpressoraIndicador")
        Me.lblimpressoraIndicador.ForeColor = System.Drawing.Color.Red
        Me.lblimpressoraIndicador.Name = "lblimpressoraIndicador"
        '
        'lblimpressora
        '
        resources.ApplyResources(Me.lblimpressora, "lblimpressora")
        Me.lblimpressora.ForeColor = System.Drawing.Color.Red
        Me.lblimpressora.Name = "lblimpressora"
        '
        'ToolStripStatusLabel6
        '
        resources.ApplyResources(Me.ToolStripStatusLabel6, "ToolStripStatusLabel6")
        Me.ToolStripStatusLabel6.Name = "ToolStripStatusLabel6"
        '
        'lblNomeEmpresa
        '
        Me.lblNomeEmpresa.Name = "lblNomeEmpresa"
        resources.ApplyResources(Me.lblNomeEmpresa, "lblNomeEmpresa")
        '
        'lblIdCliente
        '
        Me.lblIdCliente.Name = "lblIdCliente"
        resources.ApplyResources(Me.lblIdCliente, "lblIdCliente")
        '
        'txtIcms
        '
        Me.txtIcms.Name = "txtIcms"
        resources.ApplyResources(Me.txtIcms, "txtIcms")
        '
        'ToolStripStatusLabel7
        '
        Me.ToolStripStatusLabel7.Name = "ToolStripStatusLabel7"
        resources.ApplyResources(Me.ToolStripStatusLabel7, "ToolStripStatusLabel7")
        '
        'lblCNPJ
        '
        Me.lblCNPJ.Name = "lblCNPJ"
        resources.ApplyResources(Me.lblCNPJ, "lblCNPJ")
        '
        'ToolStripStatusLabel8
        '
        Me.ToolStripStatusLabel8.Name = "ToolStripStatusLabel8"
        resources.ApplyResources(Me.ToolStripStatusLabel8, "ToolStripStatusLabel8")
        '
        'lblIdAdmin
        '
        Me.lblIdAdmin.BackColor = System.Drawing.Color.Red
        Me.lblIdAdmin.Name = "lblIdAdmin"
        resources.ApplyResources(Me.lblIdAdmin, "lblIdAdmin")
        '
        'lblStatusTelaAberta
        '
        Me.lblStatusTelaAberta.Name = "lblStatusTelaAberta"
        resources.ApplyResources(Me.lblStatusTelaAberta, "lblStatusTelaAberta")
        '
        'lblNumeroFuncionario
        '
        Me.lblNumeroFuncionario.Name = "lblNumeroFuncionario"
        resources.ApplyResources(Me.lblNumeroFuncionario, "lblNumeroFuncionario")
        '
        'lblApelido
        '
        Me.lblApelido.Name = "lblApelido"
        resources.ApplyResources(Me.lblApelido, "lblApelido")
        '
        'lblEtiquetaEmpresa
        '
        Me.lblEtiquetaEmpresa.Name = "lblEtiquetaEmpresa"
        resources.ApplyResources(Me.lblEtiquetaEmpresa, "lblEtiquetaEmpresa")
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 120
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.BalloonTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.NotifyIcon1.ContextMenuStrip = Me.ContextMenuStrip1
        resources.ApplyResources(Me.NotifyIcon1, "NotifyIcon1")
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RestaurarJanelaToolStripMenuItem, Me.CaixaToolStripMenuItem, Me.BackupToolStripMenuItem, Me.HelpToolStripMenuItem, Me.ToolStripMenuItem6, Me.SairToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        resources.ApplyResources(Me.ContextMenuStrip1, "ContextMenuStrip1")
        '
        'RestaurarJanelaToolStripMenuItem
        '
        Me.RestaurarJanelaToolStripMenuItem.Image = My.Resources.Resources.Restaurar
        Me.RestaurarJanelaToolStripMenuItem.Name = "RestaurarJanelaToolStripMenuItem"
        resources.ApplyResources(Me.RestaurarJanelaToolStripMenuItem, "RestaurarJanelaToolStripMenuItem")
        '
        'CaixaToolStripMenuItem
        '
        Me.CaixaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IniciarCaixaToolStripMenuItem, Me.MensalistaToolStripMenuItem, Me.RetiradaToolStripMenuItem1, Me.FechaCaixaToolStripMenuItem})
        Me.CaixaToolStripMenuItem.Image = My.Resources.Resources.sacodinheiro
        Me.CaixaToolStripMenuItem.Name = "CaixaToolStripMenuItem"
        resources.ApplyResources(Me.CaixaToolStripMenuItem, "CaixaToolStripMenuItem")
        '
        'IniciarCaixaToolStripMenuItem
        '
        Me.IniciarCaixaToolStripMenuItem.Name = "IniciarCaixaToolStripMenuItem"
        resources.ApplyResources(Me.IniciarCaixaToolStripMenuItem, "IniciarCaixaToolStripMenuItem")
        '
        'MensalistaToolStripMenuItem
        '
        Me.MensalistaToolStripMenuItem.Name = "MensalistaToolStripMenuItem"
        resources.ApplyResources(Me.MensalistaToolStripMenuItem, "MensalistaToolStripMenuItem")
        '
        'RetiradaToolStripMenuItem1
        '
        Me.RetiradaToolStripMenuItem1.Name = "RetiradaToolStripMenuItem1"
        resources.ApplyResources(Me.RetiradaToolStripMenuItem1, "RetiradaToolStripMenuItem1")
        '
        'FechaCaixaToolStripMenuItem
        '
        Me.FechaCaixaToolStripMenuItem.Name = "FechaCaixaToolStripMenuItem"
        resources.ApplyResources(Me.FechaCaixaToolStripMenuItem, "FechaCaixaToolStripMenuItem")
        '
        'BackupToolStripMenuItem
        '
        Me.BackupToolStripMenuItem.Name = "BackupToolStripMenuItem"
        resources.ApplyResources(Me.BackupToolStripMenuItem, "BackupToolStripMenuItem")
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VersãoToolStripMenuItem, Me.SuporteToolStripMenuItem, Me.SitePeldavioToolStripMenuItem1, Me.BlogPeldavioToolStripMenuItem1, Me.IpExternoToolStripMenuItem1})
        Me.HelpToolStripMenuItem.Image = My.Resources.Resources.help
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        resources.ApplyResources(Me.HelpToolStripMenuItem, "HelpToolStripMenuItem")
        '
        'VersãoToolStripMenuItem
        '
        Me.VersãoToolStripMenuItem.Image = My.Resources.Resources.CHECKMRK
        Me.VersãoToolStripMenuItem.Name = "VersãoToolStripMenuItem"
        resources.ApplyResources(Me.VersãoToolStripMenuItem, "VersãoToolStripMenuItem")
        '
        'SuporteToolStripMenuItem
        '
        Me.SuporteToolStripMenuItem.Image = My.Resources.Resources.CHECKMRK
        Me.SuporteToolStripMenuItem.Name = "SuporteToolStripMenuItem"
        resources.ApplyResources(Me.SuporteToolStripMenuItem, "SuporteToolStripMenuItem")
        '
        'SitePeldavioToolStripMenuItem1
        '
        Me.SitePeldavioToolStripMenuItem1.Image = My.Resources.Resources.CHECKMRK
        Me.SitePeldavioToolStripMenuItem1.Name = "SitePeldavioToolStripMenuItem1"
        resources.ApplyResources(Me.SitePeldavioToolStripMenuItem1, "SitePeldavioToolStripMenuItem1")
        '
        'BlogPeldavioToolStripMenuItem1
        '
        Me.BlogPeldavioToolStripMenuItem1.Image = My.Resources.Resources.CHECKMRK
        Me.BlogPeldavioToolStripMenuItem1.Name = "BlogPeldavioToolStripMenuItem1"
        resources.ApplyResources(Me.BlogPeldavioToolStripMenuItem1, "BlogPeldavioToolStripMenuItem1")
        '
        'IpExternoToolStripMenuItem1
        '
        Me.IpExternoToolStripMenuItem1.Image = My.Resources.Resources.CHECKMRK
        Me.IpExternoToolStripMenuItem1.Name = "IpExternoToolStripMenuItem1"
        resources.ApplyResources(Me.IpExternoToolStripMenuItem1, "IpExternoToolStripMenuItem1")
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        resources.ApplyResources(Me.ToolStripMenuItem6, "ToolStripMenuItem6")
        '
        'SairToolStripMenuItem
        '
        Me.SairToolStripMenuItem.Image = My.Resources.Resources.ext_2020
        Me.SairToolStripMenuItem.Name = "SairToolStripMenuItem"
        resources.ApplyResources(Me.SairToolStripMenuItem, "SairToolStripMenuItem")
        '
        'Timer3
        '
        Me.Timer3.Enabled = True
        Me.Timer3.Interval = 900000
        '
        'VwEstoqueProdutosJuntosBindingSource
        '
        Me.VwEstoqueProdutosJuntosBindingSource.DataMember = "VwEstoqueProdutosJuntos"
        Me.VwEstoqueProdutosJuntosBindingSource.DataSource = Me.DsEstoqueProdutoJuntos
        '
        'DsEstoqueProdutoJuntos
        '
        Me.DsEstoqueProdutoJuntos.DataSetName = "DsEstoqueProdutoJuntos"
        Me.DsEstoqueProdutoJuntos.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'VwEstoqueProdutosJuntosTableAdapter
        '
        Me.VwEstoqueProdutosJuntosTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Connection = Nothing
        Me.TableAdapterManager.UpdateOrder = WelroRen.DsEstoqueProdutoJuntosTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Timer5
        '
        Me.Timer5.Interval = 10000
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PictureBox2.Image = My.Resources.Resources.LogoBaixo1_fw
        resources.ApplyResources(Me.PictureBox2, "PictureBox2")
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.AllowDrop = True
        Me.Panel1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Panel1.BackgroundImage = My.Resources.Resources.BarraBaixo
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Controls.Add(Me.Panel2)
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.Name = "Panel1"
        '
        'Panel3
        '
        resources.ApplyResources(Me.Panel3, "Panel3")
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.Controls.Add(Me.Label3)
        Me.Panel3.Controls.Add(Me.gv2)
        Me.Panel3.Controls.Add(Me.ComboBox1)
        Me.Panel3.Controls.Add(Me.Label2)
        Me.Panel3.Name = "Panel3"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Name = "Label3"
        '
        'gv2
        '
        Me.gv2.AllowUserToAddRows = False
        Me.gv2.AllowUserToDeleteRows = False
        Me.gv2.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.gv2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        resources.ApplyResources(Me.gv2, "gv2")
        Me.gv2.Name = "gv2"
        Me.gv2.ReadOnly = True
        '
        'ComboBox1
        '
        Me.ComboBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        resources.ApplyResources(Me.ComboBox1, "ComboBox1")
        Me.ComboBox1.ForeColor = System.Drawing.Color.White
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {resources.GetString("ComboBox1.Items")})
        Me.ComboBox1.Name = "ComboBox1"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Name = "Label2"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Button5)
        Me.Panel2.Controls.Add(Me.txtEspelhoPainel)
        Me.Panel2.Controls.Add(Me.Button6)
        Me.Panel2.Controls.Add(Me.txtPainelEletro)
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Controls.Add(Me.Button4)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.Button3)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.Button2)
        Me.Panel2.Controls.Add(Me.gv)
        Me.Panel2.Controls.Add(Me.Button1)
        Me.Panel2.Controls.Add(Me.txtnomeProduto)
        Me.Panel2.Controls.Add(Me.Label1)
        resources.ApplyResources(Me.Panel2, "Panel2")
        Me.Panel2.Name = "Panel2"
        '
        'Button5
        '
        resources.ApplyResources(Me.Button5, "Button5")
        Me.Button5.Name = "Button5"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'txtEspelhoPainel
        '
        resources.ApplyResources(Me.txtEspelhoPainel, "txtEspelhoPainel")
        Me.txtEspelhoPainel.Name = "txtEspelhoPainel"
        '
        'Button6
        '
        resources.ApplyResources(Me.Button6, "Button6")
        Me.Button6.Name = "Button6"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'txtPainelEletro
        '
        Me.txtPainelEletro.BackColor = System.Drawing.SystemColors.WindowFrame
        resources.ApplyResources(Me.txtPainelEletro, "txtPainelEletro")
        Me.txtPainelEletro.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtPainelEletro.Name = "txtPainelEletro"
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Name = "Label9"
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Silver
        resources.ApplyResources(Me.Button4, "Button4")
        Me.Button4.Image = My.Resources.Resources.Untitled_Run
        Me.Button4.Name = "Button4"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Name = "Label8"
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Silver
        resources.ApplyResources(Me.Button3, "Button3")
        Me.Button3.Image = My.Resources.Resources.touch
        Me.Button3.Name = "Button3"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Name = "Label5"
        '
        'Button2
        '
        resources.ApplyResources(Me.Button2, "Button2")
        Me.Button2.Image = My.Resources.Resources.estoque1
        Me.Button2.Name = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'gv
        '
        Me.gv.AllowUserToAddRows = False
        Me.gv.AllowUserToDeleteRows = False
        Me.gv.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.gv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.gv.GridColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        resources.ApplyResources(Me.gv, "gv")
        Me.gv.Name = "gv"
        Me.gv.ReadOnly = True
        '
        'Button1
        '
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.Image = My.Resources.Resources.lupa_20_20
        Me.Button1.Name = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'txtnomeProduto
        '
        Me.txtnomeProduto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.txtnomeProduto, "txtnomeProduto")
        Me.txtnomeProduto.Name = "txtnomeProduto"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Name = "Label1"
        '
        'MnBalcao
        '
        Me.MnBalcao.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IniciarToolStripMenuItem, Me.ToolStripMenuItem3, Me.tlMensalista, Me.RetiradaCaixaToolStripMenuItem, Me.ToolStripMenuItem4, Me.ReImprimirStToolStripMenuItem, Me.SangriaToolStripMenuItem, Me.FecharCaixaToolStripMenuItem, Me.ToolStripMenuItem7, Me.VendasAPPToolStripMenuItem, Me.ToolStripMenuItem10})
        Me.MnBalcao.Image = My.Resources.Resources.sacodinheiro
        Me.MnBalcao.Name = "MnBalcao"
        resources.ApplyResources(Me.MnBalcao, "MnBalcao")
        '
        'IniciarToolStripMenuItem
        '
        Me.IniciarToolStripMenuItem.Image = My.Resources.Resources.novo
        Me.IniciarToolStripMenuItem.Name = "IniciarToolStripMenuItem"
        resources.ApplyResources(Me.IniciarToolStripMenuItem, "IniciarToolStripMenuItem")
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        resources.ApplyResources(Me.ToolStripMenuItem3, "ToolStripMenuItem3")
        '
        'tlMensalista
        '
        Me.tlMensalista.Image = My.Resources.Resources.Untitled_Run
        Me.tlMensalista.Name = "tlMensalista"
        resources.ApplyResources(Me.tlMensalista, "tlMensalista")
        '
        'RetiradaCaixaToolStripMenuItem
        '
        Me.RetiradaCaixaToolStripMenuItem.Name = "RetiradaCaixaToolStripMenuItem"
        resources.ApplyResources(Me.RetiradaCaixaToolStripMenuItem, "RetiradaCaixaToolStripMenuItem")
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        resources.ApplyResources(Me.ToolStripMenuItem4, "ToolStripMenuItem4")
        '
        'ReImprimirStToolStripMenuItem
        '
        Me.ReImprimirStToolStripMenuItem.Name = "ReImprimirStToolStripMenuItem"
        resources.ApplyResources(Me.ReImprimirStToolStripMenuItem, "ReImprimirStToolStripMenuItem")
        '
        'SangriaToolStripMenuItem
        '
        Me.SangriaToolStripMenuItem.Name = "SangriaToolStripMenuItem"
        resources.ApplyResources(Me.SangriaToolStripMenuItem, "SangriaToolStripMenuItem")
        '
        'FecharCaixaToolStripMenuItem
        '
        Me.FecharCaixaToolStripMenuItem.Name = "FecharCaixaToolStripMenuItem"
        resources.ApplyResources(Me.FecharCaixaToolStripMenuItem, "FecharCaixaToolStripMenuItem")
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        resources.ApplyResources(Me.ToolStripMenuItem7, "ToolStripMenuItem7")
        '
        'VendasAPPToolStripMenuItem
        '
        Me.VendasAPPToolStripMenuItem.Name = "VendasAPPToolStripMenuItem"
        resources.ApplyResources(Me.VendasAPPToolStripMenuItem, "VendasAPPToolStripMenuItem")
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        resources.ApplyResources(Me.ToolStripMenuItem10, "ToolStripMenuItem10")
        '
        'MnCliente
        '
        Me.MnCliente.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CadastroToolStripMenuItem, Me.ConsultarToolStripMenuItem, Me.EnvelopeToolStripMenuItem})
        Me.MnCliente.Image = My.Resources.Resources.cliente
        Me.MnCliente.Name = "MnCliente"
        resources.ApplyResources(Me.MnCliente, "MnCliente")
        '
        'CadastroToolStripMenuItem
        '
        Me.CadastroToolStripMenuItem.Image = My.Resources.Resources.salvar_2020
        Me.CadastroToolStripMenuItem.Name = "CadastroToolStripMenuItem"
        resources.ApplyResources(Me.CadastroToolStripMenuItem, "CadastroToolStripMenuItem")
        '
        'ConsultarToolStripMenuItem
        '
        Me.ConsultarToolStripMenuItem.Image = My.Resources.Resources.lupa_20_201
        Me.ConsultarToolStripMenuItem.Name = "ConsultarToolStripMenuItem"
        resources.ApplyResources(Me.ConsultarToolStripMenuItem, "ConsultarToolStripMenuItem")
        '
        'EnvelopeToolStripMenuItem
        '
        Me.EnvelopeToolStripMenuItem.Name = "EnvelopeToolStripMenuItem"
        resources.ApplyResources(Me.EnvelopeToolStripMenuItem, "EnvelopeToolStripMenuItem")
        '
        'MnEstoque
        '
        Me.MnEstoque.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CadastrarToolStripMenuItem1})
        Me.MnEstoque.Image = My.Resources.Resources.estoque
        Me.MnEstoque.Name = "MnEstoque"
        resources.ApplyResources(Me.MnEstoque, "MnEstoque")
        '
        'CadastrarToolStripMenuItem1
        '
        Me.CadastrarToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ProdutosToolStripMenuItem, Me.QuatidadeToolStripMenuItem, Me.ManutençãoToolStripMenuItem, Me.ImportarNotaToolStripMenuItem})
        Me.CadastrarToolStripMenuItem1.Image = My.Resources.Resources.salvar_2020
        Me.CadastrarToolStripMenuItem1.Name = "CadastrarToolStripMenuItem1"
        resources.ApplyResources(Me.CadastrarToolStripMenuItem1, "CadastrarToolStripMenuItem1")
        '
        'ProdutosToolStripMenuItem
        '
        Me.ProdutosToolStripMenuItem.Name = "ProdutosToolStripMenuItem"
        resources.ApplyResources(Me.ProdutosToolStripMenuItem, "ProdutosToolStripMenuItem")
        '
        'QuatidadeToolStripMenuItem
        '
        Me.QuatidadeToolStripMenuItem.Name = "QuatidadeToolStripMenuItem"
        resources.ApplyResources(Me.QuatidadeToolStripMenuItem, "QuatidadeToolStripMenuItem")
        '
        'ManutençãoToolStripMenuItem
        '
        Me.ManutençãoToolStripMenuItem.Name = "ManutençãoToolStripMenuItem"
        resources.ApplyResources(Me.ManutençãoToolStripMenuItem, "ManutençãoToolStripMenuItem")
        '
        'ImportarNotaToolStripMenuItem
        '
        Me.ImportarNotaToolStripMenuItem.Name = "ImportarNotaToolStripMenuItem"
        resources.ApplyResources(Me.ImportarNotaToolStripMenuItem, "ImportarNotaToolStripMenuItem")
        '
        'MnFuncionario
        '
        Me.MnFuncionario.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CadastrarToolStripMenuItem, Me.ConsultaToolStripMenuItem})
        Me.MnFuncionario.Image = My.Resources.Resources.livro
        Me.MnFuncionario.Name = "MnFuncionario"
        resources.ApplyResources(Me.MnFuncionario, "MnFuncionario")
        '
        'CadastrarToolStripMenuItem
        '
        Me.CadastrarToolStripMenuItem.Image = My.Resources.Resources.salvar_2020
        Me.CadastrarToolStripMenuItem.Name = "CadastrarToolStripMenuItem"
        resources.ApplyResources(Me.CadastrarToolStripMenuItem, "CadastrarToolStripMenuItem")
        '
        'ConsultaToolStripMenuItem
        '
        Me.ConsultaToolStripMenuItem.Image = My.Resources.Resources.lupa_20_20
        Me.ConsultaToolStripMenuItem.Name = "ConsultaToolStripMenuItem"
        resources.ApplyResources(Me.ConsultaToolStripMenuItem, "ConsultaToolStripMenuItem")
        '
        'MnFornecedor
        '
        Me.MnFornecedor.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CadastrarToolStripMenuItem3, Me.ConsultarToolStripMenuItem2})
        Me.MnFornecedor.Image = My.Resources.Resources.grafico
        Me.MnFornecedor.Name = "MnFornecedor"
        resources.ApplyResources(Me.MnFornecedor, "MnFornecedor")
        '
        'CadastrarToolStripMenuItem3
        '
        Me.CadastrarToolStripMenuItem3.Image = My.Resources.Resources.salvar_2020
        Me.CadastrarToolStripMenuItem3.Name = "CadastrarToolStripMenuItem3"
        resources.ApplyResources(Me.CadastrarToolStripMenuItem3, "CadastrarToolStripMenuItem3")
        '
        'ConsultarToolStripMenuItem2
        '
        Me.ConsultarToolStripMenuItem2.Image = My.Resources.Resources.lupa_20_20
        Me.ConsultarToolStripMenuItem2.Name = "ConsultarToolStripMenuItem2"
        resources.ApplyResources(Me.ConsultarToolStripMenuItem2, "ConsultarToolStripMenuItem2")
        '
        'MnAdministrativo
        '
        Me.MnAdministrativo.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MensalistasToolStripMenuItem, Me.MudarPagamentoCaixaToolStripMenuItem, Me.FaturaToolStripMenuItem, Me.ToolStripMenuItem8, Me.VendasMobileToolStripMenuItem, Me.RelatorioToolStripMenuItem})
        Me.MnAdministrativo.Image = My.Resources.Resources.maleta
        Me.MnAdministrativo.Name = "MnAdministrativo"
        resources.ApplyResources(Me.MnAdministrativo, "MnAdministrativo")
        '
        'MensalistasToolStripMenuItem
        '
        Me.MensalistasToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PagamentoToolStripMenuItem, Me.ExtratoToolStripMenuItem, Me.ExtratoDePagamentoToolStripMenuItem, Me.ExcluiLançamentoToolStripMenuItem})
        Me.MensalistasToolStripMenuItem.Image = My.Resources.Resources.relatorio
        resources.ApplyResources(Me.MensalistasToolStripMenuItem, "MensalistasToolStripMenuItem")
        Me.MensalistasToolStripMenuItem.Name = "MensalistasToolStripMenuItem"
        '
        'PagamentoToolStripMenuItem
        '
        Me.PagamentoToolStripMenuItem.Name = "PagamentoToolStripMenuItem"
        resources.ApplyResources(Me.PagamentoToolStripMenuItem, "PagamentoToolStripMenuItem")
        '
        'ExtratoToolStripMenuItem
        '
        Me.ExtratoToolStripMenuItem.Name = "ExtratoToolStripMenuItem"
        resources.ApplyResources(Me.ExtratoToolStripMenuItem, "ExtratoToolStripMenuItem")
        '
        'ExtratoDePagamentoToolStripMenuItem
        '
        Me.ExtratoDePagamentoToolStripMenuItem.Name = "ExtratoDePagamentoToolStripMenuItem"
        resources.ApplyResources(Me.ExtratoDePagamentoToolStripMenuItem, "ExtratoDePagamentoToolStripMenuItem")
        '
        'ExcluiLançamentoToolStripMenuItem
        '
        Me.ExcluiLançamentoToolStripMenuItem.Name = "ExcluiLançamentoToolStripMenuItem"
        resources.ApplyResources(Me.ExcluiLançamentoToolStripMenuItem, "ExcluiLançamentoToolStripMenuItem")
        '
        'MudarPagamentoCaixaToolStripMenuItem
        '
        Me.MudarPagamentoCaixaToolStripMenuItem.Name = "MudarPagamentoCaixaToolStripMenuItem"
        resources.ApplyResources(Me.MudarPagamentoCaixaToolStripMenuItem, "MudarPagamentoCaixaToolStripMenuItem")
        '
        'FaturaToolStripMenuItem
        '
        Me.FaturaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CadastrarToolStripMenuItem2})
        Me.FaturaToolStripMenuItem.Name = "FaturaToolStripMenuItem"
        resources.ApplyResources(Me.FaturaToolStripMenuItem, "FaturaToolStripMenuItem")
        '
        'CadastrarToolStripMenuItem2
        '
        Me.CadastrarToolStripMenuItem2.Name = "CadastrarToolStripMenuItem2"
        resources.ApplyResources(Me.CadastrarToolStripMenuItem2, "CadastrarToolStripMenuItem2")
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        resources.ApplyResources(Me.ToolStripMenuItem8, "ToolStripMenuItem8")
        '
        'VendasMobileToolStripMenuItem
        '
        Me.VendasMobileToolStripMenuItem.Name = "VendasMobileToolStripMenuItem"
        resources.ApplyResources(Me.VendasMobileToolStripMenuItem, "VendasMobileToolStripMenuItem")
        '
        'RelatorioToolStripMenuItem
        '
        Me.RelatorioToolStripMenuItem.Name = "RelatorioToolStripMenuItem"
        resources.ApplyResources(Me.RelatorioToolStripMenuItem, "RelatorioToolStripMenuItem")
        '
        'MnRelatorio
        '
        Me.MnRelatorio.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RelatorioDeClientesToolStripMenuItem, Me.FuncionariosToolStripMenuItem, Me.EstoqueToolStripMenuItem, Me.HistoricosToolStripMenuItem, Me.VendasToolStripMenuItem, Me.TrocaToolStripMenuItem})
        Me.MnRelatorio.Image = My.Resources.Resources.relatorio2
        Me.MnRelatorio.Name = "MnRelatorio"
        resources.ApplyResources(Me.MnRelatorio, "MnRelatorio")
        '
        'RelatorioDeClientesToolStripMenuItem
        '
        Me.RelatorioDeClientesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DataToolStripMenuItem, Me.HistoricoDeComprasToolStripMenuItem, Me.HistóricoParaRecompraToolStripMenuItem, Me.MapaMoradiaClienteToolStripMenuItem})
        Me.RelatorioDeClientesToolStripMenuItem.Name = "RelatorioDeClientesToolStripMenuItem"
        resources.ApplyResources(Me.RelatorioDeClientesToolStripMenuItem, "RelatorioDeClientesToolStripMenuItem")
        '
        'DataToolStripMenuItem
        '
        Me.DataToolStripMenuItem.Name = "DataToolStripMenuItem"
        resources.ApplyResources(Me.DataToolStripMenuItem, "DataToolStripMenuItem")
        '
        'HistoricoDeComprasToolStripMenuItem
        '
        Me.HistoricoDeComprasToolStripMenuItem.Name = "HistoricoDeComprasToolStripMenuItem"
        resources.ApplyResources(Me.HistoricoDeComprasToolStripMenuItem, "HistoricoDeComprasToolStripMenuItem")
        '
        'HistóricoParaRecompraToolStripMenuItem
        '
        Me.HistóricoParaRecompraToolStripMenuItem.Name = "HistóricoParaRecompraToolStripMenuItem"
        resources.ApplyResources(Me.HistóricoParaRecompraToolStripMenuItem, "HistóricoParaRecompraToolStripMenuItem")
        '
        'MapaMoradiaClienteToolStripMenuItem
        '
        Me.MapaMoradiaClienteToolStripMenuItem.Name = "MapaMoradiaClienteToolStripMenuItem"
        resources.ApplyResources(Me.MapaMoradiaClienteToolStripMenuItem, "MapaMoradiaClienteToolStripMenuItem")
        '
        'FuncionariosToolStripMenuItem
        '
        Me.FuncionariosToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ProduçãoToolStripMenuItem})
        resources.ApplyResources(Me.FuncionariosToolStripMenuItem, "FuncionariosToolStripMenuItem")
        Me.FuncionariosToolStripMenuItem.Name = "FuncionariosToolStripMenuItem"
        '
        'ProduçãoToolStripMenuItem
        '
        Me.ProduçãoToolStripMenuItem.Name = "ProduçãoToolStripMenuItem"
        resources.ApplyResources(Me.ProduçãoToolStripMenuItem, "ProduçãoToolStripMenuItem")
        '
        'EstoqueToolStripMenuItem
        '
        Me.EstoqueToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EstoqueInicialToolStripMenuItem, Me.QuantidadeToolStripMenuItem1, Me.ProdutosVendidosToolStripMenuItem, Me.ProdutosVendidosMensalistasToolStripMenuItem, Me.ReposiçãoToolStripMenuItem, Me.EstoqueOnlineToolStripMenuItem, Me.PreçoMédioToolStripMenuItem})
        Me.EstoqueToolStripMenuItem.Name = "EstoqueToolStripMenuItem"
        resources.ApplyResources(Me.EstoqueToolStripMenuItem, "EstoqueToolStripMenuItem")
        '
        'EstoqueInicialToolStripMenuItem
        '
        Me.EstoqueInicialToolStripMenuItem.Name = "EstoqueInicialToolStripMenuItem"
        resources.ApplyResources(Me.EstoqueInicialToolStripMenuItem, "EstoqueInicialToolStripMenuItem")
        '
        'QuantidadeToolStripMenuItem1
        '
        Me.QuantidadeToolStripMenuItem1.Name = "QuantidadeToolStripMenuItem1"
        resources.ApplyResources(Me.QuantidadeToolStripMenuItem1, "QuantidadeToolStripMenuItem1")
        '
        'ProdutosVendidosToolStripMenuItem
        '
        Me.ProdutosVendidosToolStripMenuItem.Name = "ProdutosVendidosToolStripMenuItem"
        resources.ApplyResources(Me.ProdutosVendidosToolStripMenuItem, "ProdutosVendidosToolStripMenuItem")
        '
        'ProdutosVendidosMensalistasToolStripMenuItem
        '
        Me.ProdutosVendidosMensalistasToolStripMenuItem.Name = "ProdutosVendidosMensalistasToolStripMenuItem"
        resources.ApplyResources(Me.ProdutosVendidosMensalistasToolStripMenuItem, "ProdutosVendidosMensalistasToolStripMenuItem")
        '
        'ReposiçãoToolStripMenuItem
        '
        Me.ReposiçãoToolStripMenuItem.Name = "ReposiçãoToolStripMenuItem"
        resources.ApplyResources(Me.ReposiçãoToolStripMenuItem, "ReposiçãoToolStripMenuItem")
        '
        'EstoqueOnlineToolStripMenuItem
        '
        Me.EstoqueOnlineToolStripMenuItem.Name = "EstoqueOnlineToolStripMenuItem"
        resources.ApplyResources(Me.EstoqueOnlineToolStripMenuItem, "EstoqueOnlineToolStripMenuItem")
        '
        'PreçoMédioToolStripMenuItem
        '
        Me.PreçoMédioToolStripMenuItem.Name = "PreçoMédioToolStripMenuItem"
        resources.ApplyResources(Me.PreçoMédioToolStripMenuItem, "PreçoMédioToolStripMenuItem")
        '
        'HistoricosToolStripMenuItem
        '
        Me.HistoricosToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ComprasToolStripMenuItem})
        Me.HistoricosToolStripMenuItem.Name = "HistoricosToolStripMenuItem"
        resources.ApplyResources(Me.HistoricosToolStripMenuItem, "HistoricosToolStripMenuItem")
        '
        'ComprasToolStripMenuItem
        '
        Me.ComprasToolStripMenuItem.Name = "ComprasToolStripMenuItem"
        resources.ApplyResources(Me.ComprasToolStripMenuItem, "ComprasToolStripMenuItem")
        '
        'VendasToolStripMenuItem
        '
        Me.VendasToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MensalToolStripMenuItem})
        Me.VendasToolStripMenuItem.Name = "VendasToolStripMenuItem"
        resources.ApplyResources(Me.VendasToolStripMenuItem, "VendasToolStripMenuItem")
        '
        'MensalToolStripMenuItem
        '
        Me.MensalToolStripMenuItem.Name = "MensalToolStripMenuItem"
        resources.ApplyResources(Me.MensalToolStripMenuItem, "MensalToolStripMenuItem")
        '
        'TrocaToolStripMenuItem
        '
        Me.TrocaToolStripMenuItem.Name = "TrocaToolStripMenuItem"
        resources.ApplyResources(Me.TrocaToolStripMenuItem, "TrocaToolStripMenuItem")
        '
        'MnFerramentas
        '
        Me.MnFerramentas.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TiposDeCToolStripMenuItem, Me.TipoDeGradeToolStripMenuItem, Me.ToolStripMenuItem9, Me.TiposDePagamentosToolStripMenuItem, Me.CategoriaDeFornecedorToolStripMenuItem, Me.SetorFuncionarioToolStripMenuItem, Me.ToolStripMenuItem5, Me.SiteToolStripMenuItem, Me.ToolStripMenuItem11, Me.AbreGavetaDinheiroToolStripMenuItem, Me.BackupToolStripMenuItem1, Me.ConfiguraçõesToolStripMenuItem, Me.JogosToolStripMenuItem, Me.PainelDeSenhasToolStripMenuItem})
        Me.MnFerramentas.Image = My.Resources.Resources.painel
        Me.MnFerramentas.Name = "MnFerramentas"
        resources.ApplyResources(Me.MnFerramentas, "MnFerramentas")
        '
        'TiposDeCToolStripMenuItem
        '
        Me.TiposDeCToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CadastrarToolStripMenuItem9, Me.ExcluirToolStripMenuItem7})
        Me.TiposDeCToolStripMenuItem.Name = "TiposDeCToolStripMenuItem"
        resources.ApplyResources(Me.TiposDeCToolStripMenuItem, "TiposDeCToolStripMenuItem")
        '
        'CadastrarToolStripMenuItem9
        '
        Me.CadastrarToolStripMenuItem9.Image = My.Resources.Resources.salvar_2020
        Me.CadastrarToolStripMenuItem9.Name = "CadastrarToolStripMenuItem9"
        resources.ApplyResources(Me.CadastrarToolStripMenuItem9, "CadastrarToolStripMenuItem9")
        '
        'ExcluirToolStripMenuItem7
        '
        Me.ExcluirToolStripMenuItem7.Image = My.Resources.Resources.lupa_20_20
        Me.ExcluirToolStripMenuItem7.Name = "ExcluirToolStripMenuItem7"
        resources.ApplyResources(Me.ExcluirToolStripMenuItem7, "ExcluirToolStripMenuItem7")
        '
        'TipoDeGradeToolStripMenuItem
        '
        Me.TipoDeGradeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CadastrarToolStripMenuItem4, Me.ConsultaToolStripMenuItem1})
        Me.TipoDeGradeToolStripMenuItem.Name = "TipoDeGradeToolStripMenuItem"
        resources.ApplyResources(Me.TipoDeGradeToolStripMenuItem, "TipoDeGradeToolStripMenuItem")
        '
        'CadastrarToolStripMenuItem4
        '
        Me.CadastrarToolStripMenuItem4.Name = "CadastrarToolStripMenuItem4"
        resources.ApplyResources(Me.CadastrarToolStripMenuItem4, "CadastrarToolStripMenuItem4")
        '
        'ConsultaToolStripMenuItem1
        '
        Me.ConsultaToolStripMenuItem1.Name = "ConsultaToolStripMenuItem1"
        resources.ApplyResources(Me.ConsultaToolStripMenuItem1, "ConsultaToolStripMenuItem1")
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        resources.ApplyResources(Me.ToolStripMenuItem9, "ToolStripMenuItem9")
        '
        'TiposDePagamentosToolStripMenuItem
        '
        Me.TiposDePagamentosToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CadastrarToolStripMenuItem7, Me.ExcluirToolStripMenuItem5})
        Me.TiposDePagamentosToolStripMenuItem.Name = "TiposDePagamentosToolStripMenuItem"
        resources.ApplyResources(Me.TiposDePagamentosToolStripMenuItem, "TiposDePagamentosToolStripMenuItem")
        '
        'CadastrarToolStripMenuItem7
        '
        Me.CadastrarToolStripMenuItem7.Image = My.Resources.Resources.salvar_2020
        Me.CadastrarToolStripMenuItem7.Name = "CadastrarToolStripMenuItem7"
        resources.ApplyResources(Me.CadastrarToolStripMenuItem7, "CadastrarToolStripMenuItem7")
        '
        'ExcluirToolStripMenuItem5
        '
        Me.ExcluirToolStripMenuItem5.Image = My.Resources.Resources.lupa_20_20
        Me.ExcluirToolStripMenuItem5.Name = "ExcluirToolStripMenuItem5"
        resources.ApplyResources(Me.ExcluirToolStripMenuItem5, "ExcluirToolStripMenuItem5")
        '
        'CategoriaDeFornecedorToolStripMenuItem
        '
        Me.CategoriaDeFornecedorToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CadastrarToolStripMenuItem12})
        Me.CategoriaDeFornecedorToolStripMenuItem.Name = "CategoriaDeFornecedorToolStripMenuItem"
        resources.ApplyResources(Me.CategoriaDeFornecedorToolStripMenuItem, "CategoriaDeFornecedorToolStripMenuItem")
        '
        'CadastrarToolStripMenuItem12
        '
        Me.CadastrarToolStripMenuItem12.Name = "CadastrarToolStripMenuItem12"
        resources.ApplyResources(Me.CadastrarToolStripMenuItem12, "CadastrarToolStripMenuItem12")
        '
        'SetorFuncionarioToolStripMenuItem
        '
        Me.SetorFuncionarioToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CadastrarToolStripMenuItem8, Me.ExcluirToolStripMenuItem6})
        Me.SetorFuncionarioToolStripMenuItem.Name = "SetorFuncionarioToolStripMenuItem"
        resources.ApplyResources(Me.SetorFuncionarioToolStripMenuItem, "SetorFuncionarioToolStripMenuItem")
        '
        'CadastrarToolStripMenuItem8
        '
        Me.CadastrarToolStripMenuItem8.Image = My.Resources.Resources.salvar_2020
        Me.CadastrarToolStripMenuItem8.Name = "CadastrarToolStripMenuItem8"
        resources.ApplyResources(Me.CadastrarToolStripMenuItem8, "CadastrarToolStripMenuItem8")
        '
        'ExcluirToolStripMenuItem6
        '
        Me.ExcluirToolStripMenuItem6.Image = My.Resources.Resources.lupa_20_20
        Me.ExcluirToolStripMenuItem6.Name = "ExcluirToolStripMenuItem6"
        resources.ApplyResources(Me.ExcluirToolStripMenuItem6, "ExcluirToolStripMenuItem6")
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        resources.ApplyResources(Me.ToolStripMenuItem5, "ToolStripMenuItem5")
        '
        'SiteToolStripMenuItem
        '
        Me.SiteToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OrdenarVitruneToolStripMenuItem, Me.AtivarPreçoPromoçãoToolStripMenuItem, Me.AtivarMostrarPreçoToolStripMenuItem})
        Me.SiteToolStripMenuItem.Name = "SiteToolStripMenuItem"
        resources.ApplyResources(Me.SiteToolStripMenuItem, "SiteToolStripMenuItem")
        '
        'OrdenarVitruneToolStripMenuItem
        '
        Me.OrdenarVitruneToolStripMenuItem.Name = "OrdenarVitruneToolStripMenuItem"
        resources.ApplyResources(Me.OrdenarVitruneToolStripMenuItem, "OrdenarVitruneToolStripMenuItem")
        '
        'AtivarPreçoPromoçãoToolStripMenuItem
        '
        Me.AtivarPreçoPromoçãoToolStripMenuItem.Name = "AtivarPreçoPromoçãoToolStripMenuItem"
        resources.ApplyResources(Me.AtivarPreçoPromoçãoToolStripMenuItem, "AtivarPreçoPromoçãoToolStripMenuItem")
        '
        'AtivarMostrarPreçoToolStripMenuItem
        '
        Me.AtivarMostrarPreçoToolStripMenuItem.Name = "AtivarMostrarPreçoToolStripMenuItem"
        resources.ApplyResources(Me.AtivarMostrarPreçoToolStripMenuItem, "AtivarMostrarPreçoToolStripMenuItem")
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        resources.ApplyResources(Me.ToolStripMenuItem11, "ToolStripMenuItem11")
        '
        'AbreGavetaDinheiroToolStripMenuItem
        '
        Me.AbreGavetaDinheiroToolStripMenuItem.Image = My.Resources.Resources.dinheiro2
        Me.AbreGavetaDinheiroToolStripMenuItem.Name = "AbreGavetaDinheiroToolStripMenuItem"
        resources.ApplyResources(Me.AbreGavetaDinheiroToolStripMenuItem, "AbreGavetaDinheiroToolStripMenuItem")
        '
        'BackupToolStripMenuItem1
        '
        Me.BackupToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BackupToolStripMenuItem2, Me.RestaurarToolStripMenuItem1})
        Me.BackupToolStripMenuItem1.Name = "BackupToolStripMenuItem1"
        resources.ApplyResources(Me.BackupToolStripMenuItem1, "BackupToolStripMenuItem1")
        '
        'BackupToolStripMenuItem2
        '
        Me.BackupToolStripMenuItem2.Name = "BackupToolStripMenuItem2"
        resources.ApplyResources(Me.BackupToolStripMenuItem2, "BackupToolStripMenuItem2")
        '
        'RestaurarToolStripMenuItem1
        '
        Me.RestaurarToolStripMenuItem1.Name = "RestaurarToolStripMenuItem1"
        resources.ApplyResources(Me.RestaurarToolStripMenuItem1, "RestaurarToolStripMenuItem1")
        '
        'ConfiguraçõesToolStripMenuItem
        '
        Me.ConfiguraçõesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LimparLogDeBancoDeDadosToolStripMenuItem})
        Me.ConfiguraçõesToolStripMenuItem.Image = My.Resources.Resources.adm
        Me.ConfiguraçõesToolStripMenuItem.Name = "ConfiguraçõesToolStripMenuItem"
        resources.ApplyResources(Me.ConfiguraçõesToolStripMenuItem, "ConfiguraçõesToolStripMenuItem")
        '
        'LimparLogDeBancoDeDadosToolStripMenuItem
        '
        Me.LimparLogDeBancoDeDadosToolStripMenuItem.Name = "LimparLogDeBancoDeDadosToolStripMenuItem"
        resources.ApplyResources(Me.LimparLogDeBancoDeDadosToolStripMenuItem, "LimparLogDeBancoDeDadosToolStripMenuItem")
        '
        'JogosToolStripMenuItem
        '
        Me.JogosToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PaciênciaPeldavioToolStripMenuItem, Me.SudokuToolStripMenuItem})
        Me.JogosToolStripMenuItem.Name = "JogosToolStripMenuItem"
        resources.ApplyResources(Me.JogosToolStripMenuItem, "JogosToolStripMenuItem")
        '
        'PaciênciaPeldavioToolStripMenuItem
        '
        Me.PaciênciaPeldavioToolStripMenuItem.Name = "PaciênciaPeldavioToolStripMenuItem"
        resources.ApplyResources(Me.PaciênciaPeldavioToolStripMenuItem, "PaciênciaPeldavioToolStripMenuItem")
        '
        'SudokuToolStripMenuItem
        '
        Me.SudokuToolStripMenuItem.Name = "SudokuToolStripMenuItem"
        resources.ApplyResources(Me.SudokuToolStripMenuItem, "SudokuToolStripMenuItem")
        '
        'PainelDeSenhasToolStripMenuItem
        '
        Me.PainelDeSenhasToolStripMenuItem.Name = "PainelDeSenhasToolStripMenuItem"
        resources.ApplyResources(Me.PainelDeSenhasToolStripMenuItem, "PainelDeSenhasToolStripMenuItem")
        '
        'MnAjuda
        '
        Me.MnAjuda.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VesãoToolStripMenuItem, Me.ManualToolStripMenuItem, Me.SitePeldavioToolStripMenuItem, Me.BlogPeldavioToolStripMenuItem, Me.IPEXTERNOToolStripMenuItem, Me.PopapiToolStripMenuItem, Me.BarraDePesquisaToolStripMenuItem})
        Me.MnAjuda.Image = My.Resources.Resources.help
        Me.MnAjuda.Name = "MnAjuda"
        resources.ApplyResources(Me.MnAjuda, "MnAjuda")
        '
        'VesãoToolStripMenuItem
        '
        Me.VesãoToolStripMenuItem.Name = "VesãoToolStripMenuItem"
        resources.ApplyResources(Me.VesãoToolStripMenuItem, "VesãoToolStripMenuItem")
        '
        'ManualToolStripMenuItem
        '
        Me.ManualToolStripMenuItem.Name = "ManualToolStripMenuItem"
        resources.ApplyResources(Me.ManualToolStripMenuItem, "ManualToolStripMenuItem")
        '
        'SitePeldavioToolStripMenuItem
        '
        Me.SitePeldavioToolStripMenuItem.Name = "SitePeldavioToolStripMenuItem"
        resources.ApplyResources(Me.SitePeldavioToolStripMenuItem, "SitePeldavioToolStripMenuItem")
        '
        'BlogPeldavioToolStripMenuItem
        '
        Me.BlogPeldavioToolStripMenuItem.Name = "BlogPeldavioToolStripMenuItem"
        resources.ApplyResources(Me.BlogPeldavioToolStripMenuItem, "BlogPeldavioToolStripMenuItem")
        '
        'IPEXTERNOToolStripMenuItem
        '
        Me.IPEXTERNOToolStripMenuItem.Name = "IPEXTERNOToolStripMenuItem"
        resources.ApplyResources(Me.IPEXTERNOToolStripMenuItem, "IPEXTERNOToolStripMenuItem")
        '
        'PopapiToolStripMenuItem
        '
        Me.PopapiToolStripMenuItem.Name = "PopapiToolStripMenuItem"
        resources.ApplyResources(Me.PopapiToolStripMenuItem, "PopapiToolStripMenuItem")
        '
        'BarraDePesquisaToolStripMenuItem
        '
        Me.BarraDePesquisaToolStripMenuItem.Name = "BarraDePesquisaToolStripMenuItem"
        resources.ApplyResources(Me.BarraDePesquisaToolStripMenuItem, "BarraDePesquisaToolStripMenuItem")
        '
        'MnSair
        '
        Me.MnSair.Image = My.Resources.Resources.ext_2020
        Me.MnSair.Name = "MnSair"
        resources.ApplyResources(Me.MnSair, "MnSair")
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OrçamentoToolStripMenuItem, Me.ToolStripMenuItem2, Me.OrdemServiçoToolStripMenuItem, Me.SaidaDeEquipeToolStripMenuItem})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        resources.ApplyResources(Me.ToolStripMenuItem1, "ToolStripMenuItem1")
        '
        'OrçamentoToolStripMenuItem
        '
        Me.OrçamentoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CadastrarToolStripMenuItem15, Me.ConsultarToolStripMenuItem5})
        Me.OrçamentoToolStripMenuItem.Name = "OrçamentoToolStripMenuItem"
        resources.ApplyResources(Me.OrçamentoToolStripMenuItem, "OrçamentoToolStripMenuItem")
        '
        'CadastrarToolStripMenuItem15
        '
        Me.CadastrarToolStripMenuItem15.Image = My.Resources.Resources.salvar_2020
        Me.CadastrarToolStripMenuItem15.Name = "CadastrarToolStripMenuItem15"
        resources.ApplyResources(Me.CadastrarToolStripMenuItem15, "CadastrarToolStripMenuItem15")
        '
        'ConsultarToolStripMenuItem5
        '
        Me.ConsultarToolStripMenuItem5.Image = My.Resources.Resources.lupa_20_20
        Me.ConsultarToolStripMenuItem5.Name = "ConsultarToolStripMenuItem5"
        resources.ApplyResources(Me.ConsultarToolStripMenuItem5, "ConsultarToolStripMenuItem5")
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        resources.ApplyResources(Me.ToolStripMenuItem2, "ToolStripMenuItem2")
        '
        'OrdemServiçoToolStripMenuItem
        '
        Me.OrdemServiçoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CadastrarToolStripMenuItem14, Me.ConsultaToolStripMenuItem4, Me.ConsultaFechadasToolStripMenuItem})
        Me.OrdemServiçoToolStripMenuItem.Name = "OrdemServiçoToolStripMenuItem"
        resources.ApplyResources(Me.OrdemServiçoToolStripMenuItem, "OrdemServiçoToolStripMenuItem")
        '
        'CadastrarToolStripMenuItem14
        '
        Me.CadastrarToolStripMenuItem14.Image = My.Resources.Resources.salvar_2020
        Me.CadastrarToolStripMenuItem14.Name = "CadastrarToolStripMenuItem14"
        resources.ApplyResources(Me.CadastrarToolStripMenuItem14, "CadastrarToolStripMenuItem14")
        '
        'ConsultaToolStripMenuItem4
        '
        Me.ConsultaToolStripMenuItem4.Image = My.Resources.Resources.lupa_20_20
        Me.ConsultaToolStripMenuItem4.Name = "ConsultaToolStripMenuItem4"
        resources.ApplyResources(Me.ConsultaToolStripMenuItem4, "ConsultaToolStripMenuItem4")
        '
        'ConsultaFechadasToolStripMenuItem
        '
        Me.ConsultaFechadasToolStripMenuItem.Image = My.Resources.Resources.lupa_20_20
        Me.ConsultaFechadasToolStripMenuItem.Name = "ConsultaFechadasToolStripMenuItem"
        resources.ApplyResources(Me.ConsultaFechadasToolStripMenuItem, "ConsultaFechadasToolStripMenuItem")
        '
        'SaidaDeEquipeToolStripMenuItem
        '
        Me.SaidaDeEquipeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CadastrarToolStripMenuItem13})
        Me.SaidaDeEquipeToolStripMenuItem.Image = My.Resources.Resources.Untitled_Run
        Me.SaidaDeEquipeToolStripMenuItem.Name = "SaidaDeEquipeToolStripMenuItem"
        resources.ApplyResources(Me.SaidaDeEquipeToolStripMenuItem, "SaidaDeEquipeToolStripMenuItem")
        '
        'CadastrarToolStripMenuItem13
        '
        Me.CadastrarToolStripMenuItem13.Image = My.Resources.Resources.salvar_2020
        Me.CadastrarToolStripMenuItem13.Name = "CadastrarToolStripMenuItem13"
        resources.ApplyResources(Me.CadastrarToolStripMenuItem13, "CadastrarToolStripMenuItem13")
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackgroundImage = My.Resources.Resources.BarraMenu
        resources.ApplyResources(Me.MenuStrip1, "MenuStrip1")
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnBalcao, Me.ToolStripMenuItem1, Me.MnEstoque, Me.MnCliente, Me.MnFuncionario, Me.MnFornecedor, Me.MnAdministrativo, Me.MnRelatorio, Me.MnFerramentas, Me.MnAjuda, Me.MnSair})
        Me.MenuStrip1.Name = "MenuStrip1"
        '
        'Panel4
        '
        resources.ApplyResources(Me.Panel4, "Panel4")
        Me.Panel4.BackColor = System.Drawing.Color.Transparent
        Me.Panel4.BackgroundImage = My.Resources.Resources.postit
        Me.Panel4.Controls.Add(Me.lblReferenciaCaixa)
        Me.Panel4.Controls.Add(Me.Label7)
        Me.Panel4.Controls.Add(Me.lblRespNomeCaixa)
        Me.Panel4.Controls.Add(Me.Label6)
        Me.Panel4.Controls.Add(Me.lblRespNome)
        Me.Panel4.Controls.Add(Me.Label4)
        Me.Panel4.Name = "Panel4"
        '
        'lblReferenciaCaixa
        '
        resources.ApplyResources(Me.lblReferenciaCaixa, "lblReferenciaCaixa")
        Me.lblReferenciaCaixa.BackColor = System.Drawing.Color.Transparent
        Me.lblReferenciaCaixa.Name = "lblReferenciaCaixa"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Name = "Label7"
        '
        'lblRespNomeCaixa
        '
        resources.ApplyResources(Me.lblRespNomeCaixa, "lblRespNomeCaixa")
        Me.lblRespNomeCaixa.BackColor = System.Drawing.Color.Transparent
        Me.lblRespNomeCaixa.Name = "lblRespNomeCaixa"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Name = "Label6"
        '
        'lblRespNome
        '
        resources.ApplyResources(Me.lblRespNome, "lblRespNome")
        Me.lblRespNome.BackColor = System.Drawing.Color.Transparent
        Me.lblRespNome.Name = "lblRespNome"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Name = "Label4"
        '
        'MDIprincipal
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "MDIprincipal"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.VwEstoqueProdutosJuntosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsEstoqueProdutoJuntos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.gv2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.gv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
