Partial Class FrmBalcao
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Label2 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmBalcao))
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtquantidade = New System.Windows.Forms.TextBox()
        Me.txtpreco = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ckTroca = New System.Windows.Forms.CheckBox()
        Me.txtcodigoBarras = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.TXTCONTADOR = New System.Windows.Forms.TextBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.btoAdicionar = New System.Windows.Forms.Button()
        Me.txtProduto = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.txtCupom = New System.Windows.Forms.TextBox()
        Me.ckcnpj = New System.Windows.Forms.CheckBox()
        Me.lblmsg = New System.Windows.Forms.Label()
        Me.txtCpf = New System.Windows.Forms.TextBox()
        Me.lblcliente = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.txtDescricao = New System.Windows.Forms.TextBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.txttotal = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.cboPagamento = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.txttroco = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtvalorPago = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtdesconto = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtsubtotal = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel4 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lblatendente = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel5 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lblNomeCaixa = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel6 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lbldataCaixa = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel7 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lblhoraCaixa = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel9 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel10 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lblsessao = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lblIdCaixa = New System.Windows.Forms.ToolStripStatusLabel()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.Cli2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Sat = New System.Windows.Forms.ToolStripMenuItem()
        Me.CodigoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NotapaulistaaltMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TesteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CodigoToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BuscaProdutoNomeF3ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.QuantidadeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AdicionarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ValorPagoF7ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DescontoF8ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TipoPagamentoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FechaCompraF9ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClienteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveAsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.PrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintPreviewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UndoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RedoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.CutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PasteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.SelectAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CustomizeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContentsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IndexToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SearchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Cliente = New System.Windows.Forms.ToolStripMenuItem()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.GV = New System.Windows.Forms.DataGridView()
        Me.cProd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ChaveAcesso = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.qCom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VUnCom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vDesc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.txtQtdeXML = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.StatusStrip2 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel8 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.txtcaminhoimpressora = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel11 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.txtStatusCatIMP = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel12 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.txtIdCliente = New System.Windows.Forms.TextBox()
        Me.txtNomeCliente = New System.Windows.Forms.TextBox()
        Me.txtdelivery = New System.Windows.Forms.TextBox()
        Me.txtreferencia = New System.Windows.Forms.TextBox()
        Me.txtuf = New System.Windows.Forms.TextBox()
        Me.txtcidade = New System.Windows.Forms.TextBox()
        Me.txtbairro = New System.Windows.Forms.TextBox()
        Me.txtendereco = New System.Windows.Forms.TextBox()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Button11 = New System.Windows.Forms.Button()
        Label2 = New System.Windows.Forms.Label()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.GV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip2.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(1061, 546)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(107, 16)
        Label2.TabIndex = 72
        Label2.Text = "Endereço XML:"
        Label2.Visible = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.LightYellow
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Button5)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.txtquantidade)
        Me.Panel2.Controls.Add(Me.txtpreco)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.ckTroca)
        Me.Panel2.Controls.Add(Me.txtcodigoBarras)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Location = New System.Drawing.Point(14, 19)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(812, 66)
        Me.Panel2.TabIndex = 13
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button5.Image = My.Resources.Resources.lupa_20_20
        Me.Button5.Location = New System.Drawing.Point(449, 7)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(59, 49)
        Me.Button5.TabIndex = 2
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(366, 11)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(45, 16)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "Qtde."
        '
        'txtquantidade
        '
        Me.txtquantidade.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtquantidade.Location = New System.Drawing.Point(369, 32)
        Me.txtquantidade.Name = "txtquantidade"
        Me.txtquantidade.Size = New System.Drawing.Size(53, 23)
        Me.txtquantidade.TabIndex = 3
        '
        'txtpreco
        '
        Me.txtpreco.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpreco.Location = New System.Drawing.Point(245, 32)
        Me.txtpreco.Name = "txtpreco"
        Me.txtpreco.Size = New System.Drawing.Size(118, 23)
        Me.txtpreco.TabIndex = 22
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(242, 13)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(51, 16)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Preço:"
        '
        'ckTroca
        '
        Me.ckTroca.AutoSize = True
        Me.ckTroca.ForeColor = System.Drawing.Color.Black
        Me.ckTroca.Location = New System.Drawing.Point(540, 27)
        Me.ckTroca.Name = "ckTroca"
        Me.ckTroca.Size = New System.Drawing.Size(162, 20)
        Me.ckTroca.TabIndex = 64
        Me.ckTroca.Text = "Troca de Mercadoria"
        Me.ckTroca.UseVisualStyleBackColor = True
        '
        'txtcodigoBarras
        '
        Me.txtcodigoBarras.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtcodigoBarras.Location = New System.Drawing.Point(6, 32)
        Me.txtcodigoBarras.Name = "txtcodigoBarras"
        Me.txtcodigoBarras.Size = New System.Drawing.Size(124, 23)
        Me.txtcodigoBarras.TabIndex = 0
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(3, 13)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(125, 16)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "Código de Barras:"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.ForeColor = System.Drawing.Color.White
        Me.Label25.Location = New System.Drawing.Point(400, 359)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(48, 16)
        Me.Label25.TabIndex = 59
        Me.Label25.Text = "Itens:"
        '
        'TXTCONTADOR
        '
        Me.TXTCONTADOR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TXTCONTADOR.Enabled = False
        Me.TXTCONTADOR.Location = New System.Drawing.Point(460, 357)
        Me.TXTCONTADOR.Name = "TXTCONTADOR"
        Me.TXTCONTADOR.Size = New System.Drawing.Size(49, 23)
        Me.TXTCONTADOR.TabIndex = 58
        Me.TXTCONTADOR.Text = "0"
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Button7.Location = New System.Drawing.Point(5, 483)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(87, 54)
        Me.Button7.TabIndex = 66
        Me.Button7.Text = "Cupom S@t"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'btoAdicionar
        '
        Me.btoAdicionar.Location = New System.Drawing.Point(237, 23)
        Me.btoAdicionar.Name = "btoAdicionar"
        Me.btoAdicionar.Size = New System.Drawing.Size(37, 31)
        Me.btoAdicionar.TabIndex = 4
        Me.btoAdicionar.UseVisualStyleBackColor = True
        '
        'txtProduto
        '
        Me.txtProduto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtProduto.Enabled = False
        Me.txtProduto.Location = New System.Drawing.Point(12, 33)
        Me.txtProduto.Name = "txtProduto"
        Me.txtProduto.Size = New System.Drawing.Size(223, 23)
        Me.txtProduto.TabIndex = 1
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(9, 12)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(65, 16)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "Produto:"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Label25)
        Me.Panel3.Controls.Add(Me.txtCupom)
        Me.Panel3.Controls.Add(Me.TXTCONTADOR)
        Me.Panel3.Location = New System.Drawing.Point(13, 92)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(523, 392)
        Me.Panel3.TabIndex = 16
        '
        'txtCupom
        '
        Me.txtCupom.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCupom.Location = New System.Drawing.Point(3, 7)
        Me.txtCupom.Multiline = True
        Me.txtCupom.Name = "txtCupom"
        Me.txtCupom.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtCupom.Size = New System.Drawing.Size(506, 344)
        Me.txtCupom.TabIndex = 26
        '
        'ckcnpj
        '
        Me.ckcnpj.AutoSize = True
        Me.ckcnpj.ForeColor = System.Drawing.Color.White
        Me.ckcnpj.Location = New System.Drawing.Point(468, 530)
        Me.ckcnpj.Name = "ckcnpj"
        Me.ckcnpj.Size = New System.Drawing.Size(59, 20)
        Me.ckcnpj.TabIndex = 67
        Me.ckcnpj.Text = "CNPJ"
        Me.ckcnpj.UseVisualStyleBackColor = True
        '
        'lblmsg
        '
        Me.lblmsg.AutoSize = True
        Me.lblmsg.Location = New System.Drawing.Point(311, 503)
        Me.lblmsg.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblmsg.Name = "lblmsg"
        Me.lblmsg.Size = New System.Drawing.Size(0, 16)
        Me.lblmsg.TabIndex = 53
        '
        'txtCpf
        '
        Me.txtCpf.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCpf.Location = New System.Drawing.Point(304, 527)
        Me.txtCpf.Name = "txtCpf"
        Me.txtCpf.Size = New System.Drawing.Size(158, 23)
        Me.txtCpf.TabIndex = 66
        '
        'lblcliente
        '
        Me.lblcliente.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcliente.Location = New System.Drawing.Point(90, 527)
        Me.lblcliente.Name = "lblcliente"
        Me.lblcliente.Size = New System.Drawing.Size(206, 23)
        Me.lblcliente.TabIndex = 65
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Red
        Me.Label30.Location = New System.Drawing.Point(90, 503)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(59, 16)
        Me.Label30.TabIndex = 63
        Me.Label30.Text = "Cliente:"
        '
        'txtDescricao
        '
        Me.txtDescricao.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDescricao.Location = New System.Drawing.Point(12, 62)
        Me.txtDescricao.Multiline = True
        Me.txtDescricao.Name = "txtDescricao"
        Me.txtDescricao.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtDescricao.Size = New System.Drawing.Size(262, 57)
        Me.txtDescricao.TabIndex = 25
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Transparent
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Button7)
        Me.Panel4.Controls.Add(Me.txttotal)
        Me.Panel4.Controls.Add(Me.Label14)
        Me.Panel4.Controls.Add(Me.Button1)
        Me.Panel4.Controls.Add(Me.Button2)
        Me.Panel4.Controls.Add(Me.cboPagamento)
        Me.Panel4.Controls.Add(Me.Label1)
        Me.Panel4.Controls.Add(Me.Button4)
        Me.Panel4.Controls.Add(Me.txttroco)
        Me.Panel4.Controls.Add(Me.Button3)
        Me.Panel4.Controls.Add(Me.Label10)
        Me.Panel4.Controls.Add(Me.txtvalorPago)
        Me.Panel4.Controls.Add(Me.Label9)
        Me.Panel4.Controls.Add(Me.txtdesconto)
        Me.Panel4.Controls.Add(Me.Label13)
        Me.Panel4.Controls.Add(Me.txtsubtotal)
        Me.Panel4.Controls.Add(Me.Label8)
        Me.Panel4.Location = New System.Drawing.Point(833, 19)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(209, 548)
        Me.Panel4.TabIndex = 17
        '
        'txttotal
        '
        Me.txttotal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txttotal.Font = New System.Drawing.Font("Verdana", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txttotal.ForeColor = System.Drawing.Color.Green
        Me.txttotal.Location = New System.Drawing.Point(8, 273)
        Me.txttotal.Name = "txttotal"
        Me.txttotal.Size = New System.Drawing.Size(196, 40)
        Me.txttotal.TabIndex = 37
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(4, 254)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(47, 16)
        Me.Label14.TabIndex = 36
        Me.Label14.Text = "Total:"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button1.Location = New System.Drawing.Point(8, 381)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(192, 37)
        Me.Button1.TabIndex = 36
        Me.Button1.Text = "Pag.Multiplo"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button2.Location = New System.Drawing.Point(98, 424)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(105, 53)
        Me.Button2.TabIndex = 29
        Me.Button2.Text = "&Canc.Venda"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'cboPagamento
        '
        Me.cboPagamento.DisplayMember = "TbPagamento.Nome"
        Me.cboPagamento.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPagamento.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cboPagamento.FormattingEnabled = True
        Me.cboPagamento.Location = New System.Drawing.Point(8, 343)
        Me.cboPagamento.Name = "cboPagamento"
        Me.cboPagamento.Size = New System.Drawing.Size(192, 24)
        Me.cboPagamento.TabIndex = 7
        Me.cboPagamento.ValueMember = "TbPagamento.Nome"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(17, 324)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(141, 16)
        Me.Label1.TabIndex = 43
        Me.Label1.Text = "Tipo de Pagamento:"
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Button4.Enabled = False
        Me.Button4.Location = New System.Drawing.Point(98, 483)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(105, 54)
        Me.Button4.TabIndex = 8
        Me.Button4.Text = "&Finalizar"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'txttroco
        '
        Me.txttroco.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txttroco.Font = New System.Drawing.Font("Verdana", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txttroco.ForeColor = System.Drawing.Color.White
        Me.txttroco.Location = New System.Drawing.Point(7, 211)
        Me.txttroco.Name = "txttroco"
        Me.txttroco.Size = New System.Drawing.Size(192, 40)
        Me.txttroco.TabIndex = 35
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button3.Location = New System.Drawing.Point(8, 424)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(84, 53)
        Me.Button3.TabIndex = 28
        Me.Button3.Text = "&Canc.Item"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(5, 128)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(83, 16)
        Me.Label10.TabIndex = 34
        Me.Label10.Text = "Valor Pago:"
        '
        'txtvalorPago
        '
        Me.txtvalorPago.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtvalorPago.Font = New System.Drawing.Font("Verdana", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtvalorPago.ForeColor = System.Drawing.Color.OrangeRed
        Me.txtvalorPago.Location = New System.Drawing.Point(7, 147)
        Me.txtvalorPago.Name = "txtvalorPago"
        Me.txtvalorPago.Size = New System.Drawing.Size(193, 40)
        Me.txtvalorPago.TabIndex = 6
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(5, 190)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(51, 16)
        Me.Label9.TabIndex = 32
        Me.Label9.Text = "Troco:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtdesconto
        '
        Me.txtdesconto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtdesconto.Font = New System.Drawing.Font("Verdana", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdesconto.ForeColor = System.Drawing.Color.Red
        Me.txtdesconto.Location = New System.Drawing.Point(5, 84)
        Me.txtdesconto.Name = "txtdesconto"
        Me.txtdesconto.Size = New System.Drawing.Size(195, 40)
        Me.txtdesconto.TabIndex = 5
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(2, 65)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(70, 32)
        Me.Label13.TabIndex = 28
        Me.Label13.Text = "Desconto" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & ":"
        '
        'txtsubtotal
        '
        Me.txtsubtotal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtsubtotal.Enabled = False
        Me.txtsubtotal.Font = New System.Drawing.Font("Verdana", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtsubtotal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtsubtotal.Location = New System.Drawing.Point(5, 23)
        Me.txtsubtotal.Name = "txtsubtotal"
        Me.txtsubtotal.Size = New System.Drawing.Size(195, 40)
        Me.txtsubtotal.TabIndex = 27
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(2, 4)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(70, 16)
        Me.Label8.TabIndex = 26
        Me.Label8.Text = "Subtotal:"
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Transparent
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.txtProduto)
        Me.Panel5.Controls.Add(Me.txtDescricao)
        Me.Panel5.Controls.Add(Me.Label4)
        Me.Panel5.Controls.Add(Me.btoAdicionar)
        Me.Panel5.Location = New System.Drawing.Point(1059, 12)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(287, 131)
        Me.Panel5.TabIndex = 36
        Me.Panel5.Visible = False
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel4, Me.lblatendente, Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel5, Me.lblNomeCaixa, Me.ToolStripStatusLabel2, Me.ToolStripStatusLabel6, Me.lbldataCaixa, Me.ToolStripStatusLabel3, Me.ToolStripStatusLabel7, Me.lblhoraCaixa, Me.ToolStripStatusLabel9, Me.ToolStripStatusLabel10, Me.lblsessao, Me.lblIdCaixa})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 577)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1052, 22)
        Me.StatusStrip1.TabIndex = 37
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel4
        '
        Me.ToolStripStatusLabel4.Name = "ToolStripStatusLabel4"
        Me.ToolStripStatusLabel4.Size = New System.Drawing.Size(60, 17)
        Me.ToolStripStatusLabel4.Text = "Vendedor:"
        '
        'lblatendente
        '
        Me.lblatendente.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblatendente.ForeColor = System.Drawing.Color.Red
        Me.lblatendente.Name = "lblatendente"
        Me.lblatendente.Size = New System.Drawing.Size(35, 17)
        Me.lblatendente.Text = "Vend"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(22, 17)
        Me.ToolStripStatusLabel1.Text = "     "
        '
        'ToolStripStatusLabel5
        '
        Me.ToolStripStatusLabel5.Name = "ToolStripStatusLabel5"
        Me.ToolStripStatusLabel5.Size = New System.Drawing.Size(75, 17)
        Me.ToolStripStatusLabel5.Text = "Nome Caixa:"
        '
        'lblNomeCaixa
        '
        Me.lblNomeCaixa.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblNomeCaixa.Name = "lblNomeCaixa"
        Me.lblNomeCaixa.Size = New System.Drawing.Size(36, 17)
        Me.lblNomeCaixa.Text = "Caixa"
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(22, 17)
        Me.ToolStripStatusLabel2.Text = "     "
        '
        'ToolStripStatusLabel6
        '
        Me.ToolStripStatusLabel6.Name = "ToolStripStatusLabel6"
        Me.ToolStripStatusLabel6.Size = New System.Drawing.Size(65, 17)
        Me.ToolStripStatusLabel6.Text = "Data Atual:"
        '
        'lbldataCaixa
        '
        Me.lbldataCaixa.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lbldataCaixa.Name = "lbldataCaixa"
        Me.lbldataCaixa.Size = New System.Drawing.Size(31, 17)
        Me.lbldataCaixa.Text = "data"
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.Size = New System.Drawing.Size(34, 17)
        Me.ToolStripStatusLabel3.Text = "         "
        '
        'ToolStripStatusLabel7
        '
        Me.ToolStripStatusLabel7.Name = "ToolStripStatusLabel7"
        Me.ToolStripStatusLabel7.Size = New System.Drawing.Size(36, 17)
        Me.ToolStripStatusLabel7.Text = "Hora:"
        '
        'lblhoraCaixa
        '
        Me.lblhoraCaixa.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblhoraCaixa.Name = "lblhoraCaixa"
        Me.lblhoraCaixa.Size = New System.Drawing.Size(32, 17)
        Me.lblhoraCaixa.Text = "hora"
        Me.lblhoraCaixa.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ToolStripStatusLabel9
        '
        Me.ToolStripStatusLabel9.Name = "ToolStripStatusLabel9"
        Me.ToolStripStatusLabel9.Size = New System.Drawing.Size(22, 17)
        Me.ToolStripStatusLabel9.Text = "     "
        '
        'ToolStripStatusLabel10
        '
        Me.ToolStripStatusLabel10.Name = "ToolStripStatusLabel10"
        Me.ToolStripStatusLabel10.Size = New System.Drawing.Size(45, 17)
        Me.ToolStripStatusLabel10.Text = "Sessão:"
        '
        'lblsessao
        '
        Me.lblsessao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblsessao.Name = "lblsessao"
        Me.lblsessao.Size = New System.Drawing.Size(14, 17)
        Me.lblsessao.Text = "0"
        '
        'lblIdCaixa
        '
        Me.lblIdCaixa.Name = "lblIdCaixa"
        Me.lblIdCaixa.Size = New System.Drawing.Size(10, 17)
        Me.lblIdCaixa.Text = " "
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Cli2, Me.Sat, Me.CodigoToolStripMenuItem, Me.BuscaProdutoNomeF3ToolStripMenuItem, Me.QuantidadeToolStripMenuItem, Me.AdicionarToolStripMenuItem, Me.ValorPagoF7ToolStripMenuItem, Me.DescontoF8ToolStripMenuItem, Me.TipoPagamentoToolStripMenuItem, Me.FechaCompraF9ToolStripMenuItem, Me.ClienteToolStripMenuItem, Me.FileToolStripMenuItem, Me.EditToolStripMenuItem, Me.ToolsToolStripMenuItem, Me.HelpToolStripMenuItem, Me.Cliente})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1052, 24)
        Me.MenuStrip1.TabIndex = 38
        Me.MenuStrip1.Text = "MenuStrip1"
        Me.MenuStrip1.Visible = False
        '
        'Cli2
        '
        Me.Cli2.Name = "Cli2"
        Me.Cli2.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.W), System.Windows.Forms.Keys)
        Me.Cli2.Size = New System.Drawing.Size(39, 20)
        Me.Cli2.Text = "Cli2"
        '
        'Sat
        '
        Me.Sat.Name = "Sat"
        Me.Sat.ShortcutKeys = System.Windows.Forms.Keys.F12
        Me.Sat.Size = New System.Drawing.Size(56, 20)
        Me.Sat.Text = "Sat F12"
        '
        'CodigoToolStripMenuItem
        '
        Me.CodigoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NotapaulistaaltMToolStripMenuItem, Me.TesteToolStripMenuItem, Me.CodigoToolStripMenuItem1})
        Me.CodigoToolStripMenuItem.Name = "CodigoToolStripMenuItem"
        Me.CodigoToolStripMenuItem.Size = New System.Drawing.Size(73, 20)
        Me.CodigoToolStripMenuItem.Text = "Codigo F2"
        '
        'NotapaulistaaltMToolStripMenuItem
        '
        Me.NotapaulistaaltMToolStripMenuItem.Name = "NotapaulistaaltMToolStripMenuItem"
        Me.NotapaulistaaltMToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.M), System.Windows.Forms.Keys)
        Me.NotapaulistaaltMToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.NotapaulistaaltMToolStripMenuItem.Text = "Notapaulista (alt+M)"
        '
        'TesteToolStripMenuItem
        '
        Me.TesteToolStripMenuItem.Name = "TesteToolStripMenuItem"
        Me.TesteToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.TesteToolStripMenuItem.Text = "teste"
        '
        'CodigoToolStripMenuItem1
        '
        Me.CodigoToolStripMenuItem1.Name = "CodigoToolStripMenuItem1"
        Me.CodigoToolStripMenuItem1.ShortcutKeys = System.Windows.Forms.Keys.F2
        Me.CodigoToolStripMenuItem1.Size = New System.Drawing.Size(225, 22)
        Me.CodigoToolStripMenuItem1.Text = "Codigo"
        '
        'BuscaProdutoNomeF3ToolStripMenuItem
        '
        Me.BuscaProdutoNomeF3ToolStripMenuItem.Name = "BuscaProdutoNomeF3ToolStripMenuItem"
        Me.BuscaProdutoNomeF3ToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F3
        Me.BuscaProdutoNomeF3ToolStripMenuItem.Size = New System.Drawing.Size(147, 20)
        Me.BuscaProdutoNomeF3ToolStripMenuItem.Text = "Busca Produto Nome F3"
        '
        'QuantidadeToolStripMenuItem
        '
        Me.QuantidadeToolStripMenuItem.Name = "QuantidadeToolStripMenuItem"
        Me.QuantidadeToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F4
        Me.QuantidadeToolStripMenuItem.Size = New System.Drawing.Size(96, 20)
        Me.QuantidadeToolStripMenuItem.Text = "Quantidade F4"
        '
        'AdicionarToolStripMenuItem
        '
        Me.AdicionarToolStripMenuItem.Name = "AdicionarToolStripMenuItem"
        Me.AdicionarToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F5
        Me.AdicionarToolStripMenuItem.Size = New System.Drawing.Size(85, 20)
        Me.AdicionarToolStripMenuItem.Text = "Adicionar F5"
        '
        'ValorPagoF7ToolStripMenuItem
        '
        Me.ValorPagoF7ToolStripMenuItem.Name = "ValorPagoF7ToolStripMenuItem"
        Me.ValorPagoF7ToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F6
        Me.ValorPagoF7ToolStripMenuItem.Size = New System.Drawing.Size(81, 20)
        Me.ValorPagoF7ToolStripMenuItem.Text = "DescontoF6"
        '
        'DescontoF8ToolStripMenuItem
        '
        Me.DescontoF8ToolStripMenuItem.Name = "DescontoF8ToolStripMenuItem"
        Me.DescontoF8ToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F7
        Me.DescontoF8ToolStripMenuItem.Size = New System.Drawing.Size(90, 20)
        Me.DescontoF8ToolStripMenuItem.Text = "Valor Pago F7"
        '
        'TipoPagamentoToolStripMenuItem
        '
        Me.TipoPagamentoToolStripMenuItem.Name = "TipoPagamentoToolStripMenuItem"
        Me.TipoPagamentoToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F8
        Me.TipoPagamentoToolStripMenuItem.Size = New System.Drawing.Size(125, 20)
        Me.TipoPagamentoToolStripMenuItem.Text = "Tipo Pagamento F8]"
        '
        'FechaCompraF9ToolStripMenuItem
        '
        Me.FechaCompraF9ToolStripMenuItem.Name = "FechaCompraF9ToolStripMenuItem"
        Me.FechaCompraF9ToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F9
        Me.FechaCompraF9ToolStripMenuItem.Size = New System.Drawing.Size(106, 20)
        Me.FechaCompraF9ToolStripMenuItem.Text = "FechaCompra f9"
        '
        'ClienteToolStripMenuItem
        '
        Me.ClienteToolStripMenuItem.Name = "ClienteToolStripMenuItem"
        Me.ClienteToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.ClienteToolStripMenuItem.Size = New System.Drawing.Size(56, 20)
        Me.ClienteToolStripMenuItem.Text = "Cliente"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem, Me.OpenToolStripMenuItem, Me.toolStripSeparator, Me.SaveToolStripMenuItem, Me.SaveAsToolStripMenuItem, Me.toolStripSeparator1, Me.PrintToolStripMenuItem, Me.PrintPreviewToolStripMenuItem, Me.toolStripSeparator2, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'NewToolStripMenuItem
        '
        Me.NewToolStripMenuItem.Image = CType(resources.GetObject("NewToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NewToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.NewToolStripMenuItem.Name = "NewToolStripMenuItem"
        Me.NewToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.NewToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.NewToolStripMenuItem.Text = "&New"
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.Image = CType(resources.GetObject("OpenToolStripMenuItem.Image"), System.Drawing.Image)
        Me.OpenToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.OpenToolStripMenuItem.Text = "&Open"
        '
        'toolStripSeparator
        '
        Me.toolStripSeparator.Name = "toolStripSeparator"
        Me.toolStripSeparator.Size = New System.Drawing.Size(143, 6)
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Image = CType(resources.GetObject("SaveToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SaveToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.SaveToolStripMenuItem.Text = "&Save"
        '
        'SaveAsToolStripMenuItem
        '
        Me.SaveAsToolStripMenuItem.Name = "SaveAsToolStripMenuItem"
        Me.SaveAsToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.SaveAsToolStripMenuItem.Text = "Save &As"
        '
        'toolStripSeparator1
        '
        Me.toolStripSeparator1.Name = "toolStripSeparator1"
        Me.toolStripSeparator1.Size = New System.Drawing.Size(143, 6)
        '
        'PrintToolStripMenuItem
        '
        Me.PrintToolStripMenuItem.Image = CType(resources.GetObject("PrintToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PrintToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PrintToolStripMenuItem.Name = "PrintToolStripMenuItem"
        Me.PrintToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.PrintToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.PrintToolStripMenuItem.Text = "&Print"
        '
        'PrintPreviewToolStripMenuItem
        '
        Me.PrintPreviewToolStripMenuItem.Image = CType(resources.GetObject("PrintPreviewToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PrintPreviewToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PrintPreviewToolStripMenuItem.Name = "PrintPreviewToolStripMenuItem"
        Me.PrintPreviewToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.PrintPreviewToolStripMenuItem.Text = "Print Pre&view"
        '
        'toolStripSeparator2
        '
        Me.toolStripSeparator2.Name = "toolStripSeparator2"
        Me.toolStripSeparator2.Size = New System.Drawing.Size(143, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.ExitToolStripMenuItem.Text = "E&xit"
        '
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UndoToolStripMenuItem, Me.RedoToolStripMenuItem, Me.toolStripSeparator3, Me.CutToolStripMenuItem, Me.CopyToolStripMenuItem, Me.PasteToolStripMenuItem, Me.toolStripSeparator4, Me.SelectAllToolStripMenuItem})
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        Me.EditToolStripMenuItem.Size = New System.Drawing.Size(39, 20)
        Me.EditToolStripMenuItem.Text = "&Edit"
        '
        'UndoToolStripMenuItem
        '
        Me.UndoToolStripMenuItem.Name = "UndoToolStripMenuItem"
        Me.UndoToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.None
        Me.UndoToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Me.UndoToolStripMenuItem.Text = "&Undo"
        '
        'RedoToolStripMenuItem
        '
        Me.RedoToolStripMenuItem.Name = "RedoToolStripMenuItem"
        Me.RedoToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Y), System.Windows.Forms.Keys)
        Me.RedoToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Me.RedoToolStripMenuItem.Text = "&Redo"
        '
        'toolStripSeparator3
        '
        Me.toolStripSeparator3.Name = "toolStripSeparator3"
        Me.toolStripSeparator3.Size = New System.Drawing.Size(141, 6)
        '
        'CutToolStripMenuItem
        '
        Me.CutToolStripMenuItem.Image = CType(resources.GetObject("CutToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CutToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CutToolStripMenuItem.Name = "CutToolStripMenuItem"
        Me.CutToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.None
        Me.CutToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Me.CutToolStripMenuItem.Text = "Cu&t"
        '
        'CopyToolStripMenuItem
        '
        Me.CopyToolStripMenuItem.Image = CType(resources.GetObject("CopyToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CopyToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CopyToolStripMenuItem.Name = "CopyToolStripMenuItem"
        Me.CopyToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.None
        Me.CopyToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Me.CopyToolStripMenuItem.Text = "&Copy"
        '
        'PasteToolStripMenuItem
        '
        Me.PasteToolStripMenuItem.Image = CType(resources.GetObject("PasteToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PasteToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PasteToolStripMenuItem.Name = "PasteToolStripMenuItem"
        Me.PasteToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.None
        Me.PasteToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Me.PasteToolStripMenuItem.Text = "&Paste"
        '
        'toolStripSeparator4
        '
        Me.toolStripSeparator4.Name = "toolStripSeparator4"
        Me.toolStripSeparator4.Size = New System.Drawing.Size(141, 6)
        '
        'SelectAllToolStripMenuItem
        '
        Me.SelectAllToolStripMenuItem.Name = "SelectAllToolStripMenuItem"
        Me.SelectAllToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Me.SelectAllToolStripMenuItem.Text = "Select &All"
        '
        'ToolsToolStripMenuItem
        '
        Me.ToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CustomizeToolStripMenuItem, Me.OptionsToolStripMenuItem})
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        Me.ToolsToolStripMenuItem.Size = New System.Drawing.Size(46, 20)
        Me.ToolsToolStripMenuItem.Text = "&Tools"
        '
        'CustomizeToolStripMenuItem
        '
        Me.CustomizeToolStripMenuItem.Name = "CustomizeToolStripMenuItem"
        Me.CustomizeToolStripMenuItem.Size = New System.Drawing.Size(130, 22)
        Me.CustomizeToolStripMenuItem.Text = "&Customize"
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(130, 22)
        Me.OptionsToolStripMenuItem.Text = "&Options"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ContentsToolStripMenuItem, Me.IndexToolStripMenuItem, Me.SearchToolStripMenuItem, Me.toolStripSeparator5, Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "&Help"
        '
        'ContentsToolStripMenuItem
        '
        Me.ContentsToolStripMenuItem.Name = "ContentsToolStripMenuItem"
        Me.ContentsToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.ContentsToolStripMenuItem.Text = "&Contents"
        '
        'IndexToolStripMenuItem
        '
        Me.IndexToolStripMenuItem.Name = "IndexToolStripMenuItem"
        Me.IndexToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.IndexToolStripMenuItem.Text = "&Index"
        '
        'SearchToolStripMenuItem
        '
        Me.SearchToolStripMenuItem.Name = "SearchToolStripMenuItem"
        Me.SearchToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.SearchToolStripMenuItem.Text = "&Search"
        '
        'toolStripSeparator5
        '
        Me.toolStripSeparator5.Name = "toolStripSeparator5"
        Me.toolStripSeparator5.Size = New System.Drawing.Size(119, 6)
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.AboutToolStripMenuItem.Text = "&About..."
        '
        'Cliente
        '
        Me.Cliente.Name = "Cliente"
        Me.Cliente.ShortcutKeys = System.Windows.Forms.Keys.F10
        Me.Cliente.Size = New System.Drawing.Size(56, 20)
        Me.Cliente.Text = "Cliente"
        '
        'GV
        '
        Me.GV.AllowUserToAddRows = False
        Me.GV.AllowUserToDeleteRows = False
        Me.GV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GV.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.cProd, Me.ChaveAcesso, Me.qCom, Me.VUnCom, Me.vDesc})
        Me.GV.Location = New System.Drawing.Point(1063, 216)
        Me.GV.Name = "GV"
        Me.GV.ReadOnly = True
        Me.GV.Size = New System.Drawing.Size(496, 150)
        Me.GV.TabIndex = 52
        Me.GV.Visible = False
        '
        'cProd
        '
        Me.cProd.HeaderText = "cProd"
        Me.cProd.Name = "cProd"
        Me.cProd.ReadOnly = True
        '
        'ChaveAcesso
        '
        Me.ChaveAcesso.DataPropertyName = "xProd"
        Me.ChaveAcesso.HeaderText = "xProd"
        Me.ChaveAcesso.Name = "ChaveAcesso"
        Me.ChaveAcesso.ReadOnly = True
        '
        'qCom
        '
        Me.qCom.HeaderText = "qCom"
        Me.qCom.Name = "qCom"
        Me.qCom.ReadOnly = True
        '
        'VUnCom
        '
        Me.VUnCom.HeaderText = "VUnCom"
        Me.VUnCom.Name = "VUnCom"
        Me.VUnCom.ReadOnly = True
        '
        'vDesc
        '
        Me.vDesc.HeaderText = "vDesc"
        Me.vDesc.Name = "vDesc"
        Me.vDesc.ReadOnly = True
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 16
        Me.ListBox1.Location = New System.Drawing.Point(1063, 407)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(317, 132)
        Me.ListBox1.TabIndex = 64
        Me.ListBox1.Visible = False
        '
        'txtQtdeXML
        '
        Me.txtQtdeXML.Location = New System.Drawing.Point(1072, 416)
        Me.txtQtdeXML.Name = "txtQtdeXML"
        Me.txtQtdeXML.Size = New System.Drawing.Size(38, 23)
        Me.txtQtdeXML.TabIndex = 69
        '
        'TextBox3
        '
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox3.Location = New System.Drawing.Point(1063, 565)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(484, 23)
        Me.TextBox3.TabIndex = 71
        Me.TextBox3.Text = "C:\PeldavioXML\CFe\Venda\"
        Me.TextBox3.Visible = False
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(1075, 455)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(106, 47)
        Me.Button8.TabIndex = 73
        Me.Button8.Text = "Imprimir"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'StatusStrip2
        '
        Me.StatusStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel8, Me.txtcaminhoimpressora, Me.ToolStripStatusLabel11, Me.txtStatusCatIMP, Me.ToolStripStatusLabel12})
        Me.StatusStrip2.Location = New System.Drawing.Point(0, 555)
        Me.StatusStrip2.Name = "StatusStrip2"
        Me.StatusStrip2.Size = New System.Drawing.Size(1052, 22)
        Me.StatusStrip2.TabIndex = 98
        Me.StatusStrip2.Text = "StatusStrip2"
        '
        'ToolStripStatusLabel8
        '
        Me.ToolStripStatusLabel8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ToolStripStatusLabel8.Name = "ToolStripStatusLabel8"
        Me.ToolStripStatusLabel8.Size = New System.Drawing.Size(77, 17)
        Me.ToolStripStatusLabel8.Text = "Impressora:   "
        '
        'txtcaminhoimpressora
        '
        Me.txtcaminhoimpressora.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtcaminhoimpressora.Name = "txtcaminhoimpressora"
        Me.txtcaminhoimpressora.Size = New System.Drawing.Size(15, 17)
        Me.txtcaminhoimpressora.Text = ">"
        '
        'ToolStripStatusLabel11
        '
        Me.ToolStripStatusLabel11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ToolStripStatusLabel11.Name = "ToolStripStatusLabel11"
        Me.ToolStripStatusLabel11.Size = New System.Drawing.Size(24, 17)
        Me.ToolStripStatusLabel11.Text = "  -  "
        '
        'txtStatusCatIMP
        '
        Me.txtStatusCatIMP.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtStatusCatIMP.Name = "txtStatusCatIMP"
        Me.txtStatusCatIMP.Size = New System.Drawing.Size(15, 17)
        Me.txtStatusCatIMP.Text = ">"
        '
        'ToolStripStatusLabel12
        '
        Me.ToolStripStatusLabel12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ToolStripStatusLabel12.Name = "ToolStripStatusLabel12"
        Me.ToolStripStatusLabel12.Size = New System.Drawing.Size(125, 17)
        Me.ToolStripStatusLabel12.Text = "ToolStripStatusLabel12"
        '
        'txtIdCliente
        '
        Me.txtIdCliente.Location = New System.Drawing.Point(1237, 47)
        Me.txtIdCliente.Name = "txtIdCliente"
        Me.txtIdCliente.Size = New System.Drawing.Size(137, 23)
        Me.txtIdCliente.TabIndex = 101
        '
        'txtNomeCliente
        '
        Me.txtNomeCliente.Location = New System.Drawing.Point(1237, 18)
        Me.txtNomeCliente.Name = "txtNomeCliente"
        Me.txtNomeCliente.Size = New System.Drawing.Size(137, 23)
        Me.txtNomeCliente.TabIndex = 100
        '
        'txtdelivery
        '
        Me.txtdelivery.Location = New System.Drawing.Point(1237, 76)
        Me.txtdelivery.Name = "txtdelivery"
        Me.txtdelivery.Size = New System.Drawing.Size(137, 23)
        Me.txtdelivery.TabIndex = 102
        '
        'txtreferencia
        '
        Me.txtreferencia.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtreferencia.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtreferencia.Location = New System.Drawing.Point(1258, 253)
        Me.txtreferencia.Multiline = True
        Me.txtreferencia.Name = "txtreferencia"
        Me.txtreferencia.Size = New System.Drawing.Size(359, 63)
        Me.txtreferencia.TabIndex = 107
        '
        'txtuf
        '
        Me.txtuf.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtuf.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtuf.Location = New System.Drawing.Point(1258, 220)
        Me.txtuf.Name = "txtuf"
        Me.txtuf.Size = New System.Drawing.Size(54, 27)
        Me.txtuf.TabIndex = 106
        '
        'txtcidade
        '
        Me.txtcidade.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtcidade.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcidade.Location = New System.Drawing.Point(1258, 187)
        Me.txtcidade.Name = "txtcidade"
        Me.txtcidade.Size = New System.Drawing.Size(247, 27)
        Me.txtcidade.TabIndex = 105
        '
        'txtbairro
        '
        Me.txtbairro.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtbairro.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtbairro.Location = New System.Drawing.Point(1258, 154)
        Me.txtbairro.Name = "txtbairro"
        Me.txtbairro.Size = New System.Drawing.Size(262, 27)
        Me.txtbairro.TabIndex = 104
        '
        'txtendereco
        '
        Me.txtendereco.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtendereco.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtendereco.Location = New System.Drawing.Point(1258, 121)
        Me.txtendereco.Name = "txtendereco"
        Me.txtendereco.Size = New System.Drawing.Size(359, 27)
        Me.txtendereco.TabIndex = 103
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button10.Image = My.Resources.Resources._7
        Me.Button10.Location = New System.Drawing.Point(533, 493)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(63, 57)
        Me.Button10.TabIndex = 68
        Me.Button10.UseVisualStyleBackColor = False
        Me.Button10.Visible = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button9.Image = My.Resources.Resources.Motoboy20201
        Me.Button9.Location = New System.Drawing.Point(12, 493)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(63, 56)
        Me.Button9.TabIndex = 67
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button6.Image = My.Resources.Resources.help
        Me.Button6.Location = New System.Drawing.Point(767, 512)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(59, 54)
        Me.Button6.TabIndex = 65
        Me.Button6.UseVisualStyleBackColor = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox2.Location = New System.Drawing.Point(555, 158)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(261, 215)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 66
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.QRPELDAVIO
        Me.PictureBox1.Location = New System.Drawing.Point(1072, 17)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(154, 152)
        Me.PictureBox1.TabIndex = 99
        Me.PictureBox1.TabStop = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button11.Image = My.Resources.Resources.estoque1
        Me.Button11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button11.Location = New System.Drawing.Point(770, 450)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(56, 53)
        Me.Button11.TabIndex = 108
        Me.Button11.UseVisualStyleBackColor = False
        '
        'FrmBalcao
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1052, 599)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.ckcnpj)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.lblmsg)
        Me.Controls.Add(Me.txtreferencia)
        Me.Controls.Add(Me.txtCpf)
        Me.Controls.Add(Me.txtuf)
        Me.Controls.Add(Me.txtcidade)
        Me.Controls.Add(Me.lblcliente)
        Me.Controls.Add(Me.txtbairro)
        Me.Controls.Add(Me.txtendereco)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.txtdelivery)
        Me.Controls.Add(Me.txtIdCliente)
        Me.Controls.Add(Me.txtNomeCliente)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.StatusStrip2)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.txtQtdeXML)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.GV)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "FrmBalcao"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Venda:"
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.GV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip2.ResumeLayout(False)
        Me.StatusStrip2.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
