Partial Class FrmOrcamentoProdutos
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: O procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim CodigoBarrasLabel As System.Windows.Forms.Label
        Dim PrecoVendaLabel As System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim Label13 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmOrcamentoProdutos))
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txttelefone = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TXTUF = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TxtCidade = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtcelular = New System.Windows.Forms.TextBox()
        Me.txtEndereco = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtbairro = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblqua = New System.Windows.Forms.Label()
        Me.txtquantidade = New System.Windows.Forms.TextBox()
        Me.txtProcuraProduto = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtcodigoBarras = New System.Windows.Forms.TextBox()
        Me.txtvalor = New System.Windows.Forms.TextBox()
        Me.txtReferenciaid = New System.Windows.Forms.TextBox()
        Me.txtPreçoGv = New System.Windows.Forms.TextBox()
        Me.txtQtdGv = New System.Windows.Forms.TextBox()
        Me.txtProdutoGv = New System.Windows.Forms.TextBox()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lblcaixa = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel5 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lbldata = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel4 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lblid = New System.Windows.Forms.ToolStripStatusLabel()
        Me.txtIdClienteHora = New System.Windows.Forms.TextBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.GvProduto = New System.Windows.Forms.DataGridView()
        Me.txtCodBar = New System.Windows.Forms.TextBox()
        Me.txtPreço = New System.Windows.Forms.TextBox()
        Me.txtestoque = New System.Windows.Forms.TextBox()
        Me.txtProdutos = New System.Windows.Forms.TextBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ConsultaProdutoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DescontoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InserirQuantidadeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NovoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FocusProdutoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CadastrarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Consulta10ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImprimirToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClienteMensalitaaltMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ResetTelaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.gvRetorno = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Codd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtItens = New System.Windows.Forms.TextBox()
        Me.txtItensNovos = New System.Windows.Forms.TextBox()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.txtBarCodRet = New System.Windows.Forms.TextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.lblretornoNFE = New System.Windows.Forms.Label()
        Me.cboPagamento = New System.Windows.Forms.ComboBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.PDV = New System.Windows.Forms.DataGridView()
        Me.Produto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Qtd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Uni = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Preço = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodBar = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtdesconto = New System.Windows.Forms.TextBox()
        Me.txttotal = New System.Windows.Forms.TextBox()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.gvClientes = New System.Windows.Forms.DataGridView()
        Me.txtMensalista = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.MenuStrip2 = New System.Windows.Forms.MenuStrip()
        Me.ResetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AlteraClienteAbertoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VendedorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SatToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PagToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.lstValida = New System.Windows.Forms.ListBox()
        Me.StatusStrip2 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel6 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.txtcaminhoimpressora = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel7 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.txtStatusCatIMP = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.cboatentendente = New System.Windows.Forms.ComboBox()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblmodFrete = New System.Windows.Forms.Label()
        Me.cbomodFrete = New System.Windows.Forms.ComboBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.lblCpf = New System.Windows.Forms.Label()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.txtCodID = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtdata = New System.Windows.Forms.TextBox()
        Me.txtCliente = New System.Windows.Forms.TextBox()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        CodigoBarrasLabel = New System.Windows.Forms.Label()
        PrecoVendaLabel = New System.Windows.Forms.Label()
        Label12 = New System.Windows.Forms.Label()
        Label11 = New System.Windows.Forms.Label()
        Label13 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Me.StatusStrip1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.GvProduto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.gvRetorno, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.PDV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        CType(Me.gvClientes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip2.SuspendLayout()
        Me.StatusStrip2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'CodigoBarrasLabel
        '
        CodigoBarrasLabel.AutoSize = True
        CodigoBarrasLabel.Location = New System.Drawing.Point(806, 669)
        CodigoBarrasLabel.Name = "CodigoBarrasLabel"
        CodigoBarrasLabel.Size = New System.Drawing.Size(80, 12)
        CodigoBarrasLabel.TabIndex = 37
        CodigoBarrasLabel.Text = "Codigo Barras:"
        '
        'PrecoVendaLabel
        '
        PrecoVendaLabel.AutoSize = True
        PrecoVendaLabel.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PrecoVendaLabel.ForeColor = System.Drawing.Color.Navy
        PrecoVendaLabel.Location = New System.Drawing.Point(293, 624)
        PrecoVendaLabel.Name = "PrecoVendaLabel"
        PrecoVendaLabel.Size = New System.Drawing.Size(95, 14)
        PrecoVendaLabel.TabIndex = 42
        PrecoVendaLabel.Text = "Preço Venda:"
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.Location = New System.Drawing.Point(10, 277)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(57, 12)
        Label12.TabIndex = 65
        Label12.Text = "Desconto:"
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.ForeColor = System.Drawing.Color.Red
        Label11.Location = New System.Drawing.Point(432, 287)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(34, 12)
        Label11.TabIndex = 63
        Label11.Text = "Total:"
        '
        'Label13
        '
        Label13.AutoSize = True
        Label13.ForeColor = System.Drawing.Color.Black
        Label13.Location = New System.Drawing.Point(432, 271)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(36, 12)
        Label13.TabIndex = 86
        Label13.Text = "Itens:"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label4.ForeColor = System.Drawing.Color.Navy
        Label4.Location = New System.Drawing.Point(8, 8)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(63, 14)
        Label4.TabIndex = 45
        Label4.Text = "Cod. PV:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Navy
        Me.Label7.Location = New System.Drawing.Point(846, 632)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(69, 14)
        Me.Label7.TabIndex = 53
        Me.Label7.Text = "Telefone:"
        '
        'txttelefone
        '
        Me.txttelefone.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txttelefone.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txttelefone.Location = New System.Drawing.Point(921, 624)
        Me.txttelefone.Name = "txttelefone"
        Me.txttelefone.Size = New System.Drawing.Size(175, 27)
        Me.txttelefone.TabIndex = 52
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(588, 677)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(36, 18)
        Me.Label10.TabIndex = 59
        Me.Label10.Text = "UF:"
        '
        'TXTUF
        '
        Me.TXTUF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TXTUF.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTUF.Location = New System.Drawing.Point(590, 700)
        Me.TXTUF.Name = "TXTUF"
        Me.TXTUF.Size = New System.Drawing.Size(42, 27)
        Me.TXTUF.TabIndex = 58
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(444, 677)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(71, 18)
        Me.Label9.TabIndex = 57
        Me.Label9.Text = "Cidade:"
        '
        'TxtCidade
        '
        Me.TxtCidade.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtCidade.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCidade.Location = New System.Drawing.Point(446, 700)
        Me.TxtCidade.Name = "TxtCidade"
        Me.TxtCidade.Size = New System.Drawing.Size(138, 27)
        Me.TxtCidade.TabIndex = 56
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(298, 677)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(72, 18)
        Me.Label8.TabIndex = 55
        Me.Label8.Text = "Celular:"
        '
        'txtcelular
        '
        Me.txtcelular.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtcelular.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcelular.Location = New System.Drawing.Point(300, 700)
        Me.txtcelular.Name = "txtcelular"
        Me.txtcelular.Size = New System.Drawing.Size(139, 27)
        Me.txtcelular.TabIndex = 54
        '
        'txtEndereco
        '
        Me.txtEndereco.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtEndereco.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEndereco.Location = New System.Drawing.Point(5, 700)
        Me.txtEndereco.Name = "txtEndereco"
        Me.txtEndereco.Size = New System.Drawing.Size(141, 27)
        Me.txtEndereco.TabIndex = 48
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(13, 677)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(89, 18)
        Me.Label5.TabIndex = 49
        Me.Label5.Text = "Endereço:"
        '
        'txtbairro
        '
        Me.txtbairro.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtbairro.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtbairro.Location = New System.Drawing.Point(154, 700)
        Me.txtbairro.Name = "txtbairro"
        Me.txtbairro.Size = New System.Drawing.Size(140, 27)
        Me.txtbairro.TabIndex = 50
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(152, 679)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(63, 18)
        Me.Label6.TabIndex = 51
        Me.Label6.Text = "Bairro:"
        '
        'lblqua
        '
        Me.lblqua.AutoSize = True
        Me.lblqua.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblqua.ForeColor = System.Drawing.Color.Navy
        Me.lblqua.Location = New System.Drawing.Point(23, 600)
        Me.lblqua.Name = "lblqua"
        Me.lblqua.Size = New System.Drawing.Size(43, 14)
        Me.lblqua.TabIndex = 38
        Me.lblqua.Text = "Qtde."
        '
        'txtquantidade
        '
        Me.txtquantidade.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtquantidade.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtquantidade.Location = New System.Drawing.Point(25, 616)
        Me.txtquantidade.Name = "txtquantidade"
        Me.txtquantidade.Size = New System.Drawing.Size(69, 26)
        Me.txtquantidade.TabIndex = 35
        '
        'txtProcuraProduto
        '
        Me.txtProcuraProduto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtProcuraProduto.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtProcuraProduto.Location = New System.Drawing.Point(3, 305)
        Me.txtProcuraProduto.Name = "txtProcuraProduto"
        Me.txtProcuraProduto.Size = New System.Drawing.Size(513, 26)
        Me.txtProcuraProduto.TabIndex = 30
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Navy
        Me.Label3.Location = New System.Drawing.Point(3, 287)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(70, 16)
        Me.Label3.TabIndex = 36
        Me.Label3.Text = "Produto:"
        '
        'txtcodigoBarras
        '
        Me.txtcodigoBarras.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtcodigoBarras.Location = New System.Drawing.Point(808, 682)
        Me.txtcodigoBarras.Name = "txtcodigoBarras"
        Me.txtcodigoBarras.Size = New System.Drawing.Size(175, 18)
        Me.txtcodigoBarras.TabIndex = 32
        '
        'txtvalor
        '
        Me.txtvalor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtvalor.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtvalor.Location = New System.Drawing.Point(394, 615)
        Me.txtvalor.Name = "txtvalor"
        Me.txtvalor.Size = New System.Drawing.Size(101, 26)
        Me.txtvalor.TabIndex = 41
        '
        'txtReferenciaid
        '
        Me.txtReferenciaid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtReferenciaid.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtReferenciaid.Location = New System.Drawing.Point(501, 631)
        Me.txtReferenciaid.Name = "txtReferenciaid"
        Me.txtReferenciaid.Size = New System.Drawing.Size(23, 18)
        Me.txtReferenciaid.TabIndex = 60
        Me.txtReferenciaid.Visible = False
        '
        'txtPreçoGv
        '
        Me.txtPreçoGv.BackColor = System.Drawing.SystemColors.Menu
        Me.txtPreçoGv.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPreçoGv.Enabled = False
        Me.txtPreçoGv.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.txtPreçoGv.Location = New System.Drawing.Point(325, 579)
        Me.txtPreçoGv.Name = "txtPreçoGv"
        Me.txtPreçoGv.Size = New System.Drawing.Size(81, 18)
        Me.txtPreçoGv.TabIndex = 82
        '
        'txtQtdGv
        '
        Me.txtQtdGv.BackColor = System.Drawing.SystemColors.Menu
        Me.txtQtdGv.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtQtdGv.Enabled = False
        Me.txtQtdGv.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.txtQtdGv.Location = New System.Drawing.Point(273, 579)
        Me.txtQtdGv.Name = "txtQtdGv"
        Me.txtQtdGv.Size = New System.Drawing.Size(50, 18)
        Me.txtQtdGv.TabIndex = 81
        '
        'txtProdutoGv
        '
        Me.txtProdutoGv.BackColor = System.Drawing.SystemColors.Menu
        Me.txtProdutoGv.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtProdutoGv.Enabled = False
        Me.txtProdutoGv.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.txtProdutoGv.Location = New System.Drawing.Point(25, 579)
        Me.txtProdutoGv.Name = "txtProdutoGv"
        Me.txtProdutoGv.Size = New System.Drawing.Size(244, 18)
        Me.txtProdutoGv.TabIndex = 80
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.lblcaixa, Me.ToolStripStatusLabel5, Me.ToolStripStatusLabel3, Me.lbldata, Me.ToolStripStatusLabel2, Me.ToolStripStatusLabel4, Me.lblid})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 487)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1109, 22)
        Me.StatusStrip1.TabIndex = 70
        Me.StatusStrip1.Text = "StatusStrip1"
        Me.StatusStrip1.Visible = False
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(39, 17)
        Me.ToolStripStatusLabel1.Text = "Caixa:"
        '
        'lblcaixa
        '
        Me.lblcaixa.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblcaixa.Name = "lblcaixa"
        Me.lblcaixa.Size = New System.Drawing.Size(35, 17)
        Me.lblcaixa.Text = "caixa"
        '
        'ToolStripStatusLabel5
        '
        Me.ToolStripStatusLabel5.Name = "ToolStripStatusLabel5"
        Me.ToolStripStatusLabel5.Size = New System.Drawing.Size(55, 17)
        Me.ToolStripStatusLabel5.Text = "                "
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.Size = New System.Drawing.Size(34, 17)
        Me.ToolStripStatusLabel3.Text = "Data:"
        '
        'lbldata
        '
        Me.lbldata.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lbldata.Name = "lbldata"
        Me.lbldata.Size = New System.Drawing.Size(31, 17)
        Me.lbldata.Text = "data"
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(55, 17)
        Me.ToolStripStatusLabel2.Text = "                "
        '
        'ToolStripStatusLabel4
        '
        Me.ToolStripStatusLabel4.Name = "ToolStripStatusLabel4"
        Me.ToolStripStatusLabel4.Size = New System.Drawing.Size(35, 17)
        Me.ToolStripStatusLabel4.Text = "Cod.:"
        '
        'lblid
        '
        Me.lblid.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblid.Name = "lblid"
        Me.lblid.Size = New System.Drawing.Size(0, 17)
        '
        'txtIdClienteHora
        '
        Me.txtIdClienteHora.Location = New System.Drawing.Point(659, 681)
        Me.txtIdClienteHora.Name = "txtIdClienteHora"
        Me.txtIdClienteHora.Size = New System.Drawing.Size(138, 18)
        Me.txtIdClienteHora.TabIndex = 71
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.GvProduto)
        Me.Panel3.Controls.Add(Me.txtProcuraProduto)
        Me.Panel3.Controls.Add(Me.Label3)
        Me.Panel3.Location = New System.Drawing.Point(569, 92)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(524, 363)
        Me.Panel3.TabIndex = 73
        '
        'GvProduto
        '
        Me.GvProduto.AllowUserToAddRows = False
        Me.GvProduto.AllowUserToDeleteRows = False
        Me.GvProduto.BackgroundColor = System.Drawing.Color.White
        Me.GvProduto.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GvProduto.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GvProduto.Location = New System.Drawing.Point(6, 8)
        Me.GvProduto.Name = "GvProduto"
        Me.GvProduto.ReadOnly = True
        Me.GvProduto.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GvProduto.RowTemplate.DefaultCellStyle.ForeColor = System.Drawing.Color.Navy
        Me.GvProduto.Size = New System.Drawing.Size(509, 276)
        Me.GvProduto.TabIndex = 62
        '
        'txtCodBar
        '
        Me.txtCodBar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCodBar.Enabled = False
        Me.txtCodBar.Location = New System.Drawing.Point(1033, 580)
        Me.txtCodBar.Name = "txtCodBar"
        Me.txtCodBar.Size = New System.Drawing.Size(50, 18)
        Me.txtCodBar.TabIndex = 80
        '
        'txtPreço
        '
        Me.txtPreço.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPreço.Enabled = False
        Me.txtPreço.Location = New System.Drawing.Point(970, 580)
        Me.txtPreço.Name = "txtPreço"
        Me.txtPreço.Size = New System.Drawing.Size(64, 18)
        Me.txtPreço.TabIndex = 79
        '
        'txtestoque
        '
        Me.txtestoque.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtestoque.Enabled = False
        Me.txtestoque.Location = New System.Drawing.Point(913, 580)
        Me.txtestoque.Name = "txtestoque"
        Me.txtestoque.Size = New System.Drawing.Size(60, 18)
        Me.txtestoque.TabIndex = 78
        '
        'txtProdutos
        '
        Me.txtProdutos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtProdutos.Location = New System.Drawing.Point(615, 580)
        Me.txtProdutos.Name = "txtProdutos"
        Me.txtProdutos.Size = New System.Drawing.Size(300, 18)
        Me.txtProdutos.TabIndex = 74
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ConsultaProdutoToolStripMenuItem, Me.DescontoToolStripMenuItem, Me.InserirQuantidadeToolStripMenuItem, Me.NovoToolStripMenuItem, Me.FocusProdutoToolStripMenuItem, Me.CadastrarToolStripMenuItem, Me.Consulta10ToolStripMenuItem, Me.ImprimirToolStripMenuItem, Me.ClienteMensalitaaltMToolStripMenuItem, Me.ResetTelaToolStripMenuItem, Me.ToolStripMenuItem1})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1238, 24)
        Me.MenuStrip1.TabIndex = 81
        Me.MenuStrip1.Text = "MenuStrip1"
        Me.MenuStrip1.Visible = False
        '
        'ConsultaProdutoToolStripMenuItem
        '
        Me.ConsultaProdutoToolStripMenuItem.Name = "ConsultaProdutoToolStripMenuItem"
        Me.ConsultaProdutoToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F7
        Me.ConsultaProdutoToolStripMenuItem.Size = New System.Drawing.Size(132, 20)
        Me.ConsultaProdutoToolStripMenuItem.Text = "ConsultaProduto (F7)"
        '
        'DescontoToolStripMenuItem
        '
        Me.DescontoToolStripMenuItem.Name = "DescontoToolStripMenuItem"
        Me.DescontoToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.D), System.Windows.Forms.Keys)
        Me.DescontoToolStripMenuItem.Size = New System.Drawing.Size(108, 20)
        Me.DescontoToolStripMenuItem.Text = "Desconto (alt+d)"
        '
        'InserirQuantidadeToolStripMenuItem
        '
        Me.InserirQuantidadeToolStripMenuItem.Name = "InserirQuantidadeToolStripMenuItem"
        Me.InserirQuantidadeToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.Insert
        Me.InserirQuantidadeToolStripMenuItem.Size = New System.Drawing.Size(136, 20)
        Me.InserirQuantidadeToolStripMenuItem.Text = "InserirQuantidade(Ins)"
        '
        'NovoToolStripMenuItem
        '
        Me.NovoToolStripMenuItem.Name = "NovoToolStripMenuItem"
        Me.NovoToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F3
        Me.NovoToolStripMenuItem.Size = New System.Drawing.Size(68, 20)
        Me.NovoToolStripMenuItem.Text = "Novo(F3)"
        '
        'FocusProdutoToolStripMenuItem
        '
        Me.FocusProdutoToolStripMenuItem.Name = "FocusProdutoToolStripMenuItem"
        Me.FocusProdutoToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F6
        Me.FocusProdutoToolStripMenuItem.Size = New System.Drawing.Size(93, 20)
        Me.FocusProdutoToolStripMenuItem.Text = "FocusProduto"
        '
        'CadastrarToolStripMenuItem
        '
        Me.CadastrarToolStripMenuItem.Name = "CadastrarToolStripMenuItem"
        Me.CadastrarToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F5
        Me.CadastrarToolStripMenuItem.Size = New System.Drawing.Size(92, 20)
        Me.CadastrarToolStripMenuItem.Text = "Cadastrar (F5)"
        '
        'Consulta10ToolStripMenuItem
        '
        Me.Consulta10ToolStripMenuItem.Name = "Consulta10ToolStripMenuItem"
        Me.Consulta10ToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F10
        Me.Consulta10ToolStripMenuItem.Size = New System.Drawing.Size(86, 20)
        Me.Consulta10ToolStripMenuItem.Text = "Consulta(10)"
        '
        'ImprimirToolStripMenuItem
        '
        Me.ImprimirToolStripMenuItem.Name = "ImprimirToolStripMenuItem"
        Me.ImprimirToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.ImprimirToolStripMenuItem.Size = New System.Drawing.Size(104, 20)
        Me.ImprimirToolStripMenuItem.Text = "Imprimir (alt+p)"
        '
        'ClienteMensalitaaltMToolStripMenuItem
        '
        Me.ClienteMensalitaaltMToolStripMenuItem.Name = "ClienteMensalitaaltMToolStripMenuItem"
        Me.ClienteMensalitaaltMToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.M), System.Windows.Forms.Keys)
        Me.ClienteMensalitaaltMToolStripMenuItem.Size = New System.Drawing.Size(150, 20)
        Me.ClienteMensalitaaltMToolStripMenuItem.Text = "ClienteMensalita (alt+M)"
        '
        'ResetTelaToolStripMenuItem
        '
        Me.ResetTelaToolStripMenuItem.Name = "ResetTelaToolStripMenuItem"
        Me.ResetTelaToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.R), System.Windows.Forms.Keys)
        Me.ResetTelaToolStripMenuItem.Size = New System.Drawing.Size(98, 20)
        Me.ResetTelaToolStripMenuItem.Text = "Reset tela (F12)"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(44, 20)
        Me.ToolStripMenuItem1.Text = "reset"
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(147, 615)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(75, 23)
        Me.Button10.TabIndex = 83
        Me.Button10.Text = "Button10"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'gvRetorno
        '
        Me.gvRetorno.AllowUserToAddRows = False
        Me.gvRetorno.AllowUserToDeleteRows = False
        Me.gvRetorno.BackgroundColor = System.Drawing.Color.White
        Me.gvRetorno.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.gvRetorno.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.gvRetorno.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.Codd})
        Me.gvRetorno.Location = New System.Drawing.Point(1135, 116)
        Me.gvRetorno.Name = "gvRetorno"
        Me.gvRetorno.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvRetorno.RowTemplate.DefaultCellStyle.ForeColor = System.Drawing.Color.Navy
        Me.gvRetorno.Size = New System.Drawing.Size(530, 243)
        Me.gvRetorno.TabIndex = 84
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Produto"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Produto"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Quantidade"
        Me.DataGridViewTextBoxColumn2.HeaderText = "qtd"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "uni"
        Me.DataGridViewTextBoxColumn3.HeaderText = "uni"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Valor"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Preço"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'Codd
        '
        Me.Codd.DataPropertyName = "CodigoBarras"
        Me.Codd.HeaderText = "CodigoBarras"
        Me.Codd.Name = "Codd"
        '
        'txtItens
        '
        Me.txtItens.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtItens.Location = New System.Drawing.Point(475, 270)
        Me.txtItens.Name = "txtItens"
        Me.txtItens.Size = New System.Drawing.Size(62, 18)
        Me.txtItens.TabIndex = 85
        '
        'txtItensNovos
        '
        Me.txtItensNovos.Location = New System.Drawing.Point(546, 631)
        Me.txtItensNovos.Name = "txtItensNovos"
        Me.txtItensNovos.Size = New System.Drawing.Size(62, 18)
        Me.txtItensNovos.TabIndex = 86
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button11.ForeColor = System.Drawing.Color.White
        Me.Button11.Location = New System.Drawing.Point(912, 462)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(64, 55)
        Me.Button11.TabIndex = 87
        Me.Button11.Text = "Reset e Cancela"
        Me.Button11.UseVisualStyleBackColor = False
        '
        'txtBarCodRet
        '
        Me.txtBarCodRet.BackColor = System.Drawing.SystemColors.Menu
        Me.txtBarCodRet.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBarCodRet.Enabled = False
        Me.txtBarCodRet.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.txtBarCodRet.Location = New System.Drawing.Point(412, 579)
        Me.txtBarCodRet.Name = "txtBarCodRet"
        Me.txtBarCodRet.Size = New System.Drawing.Size(65, 18)
        Me.txtBarCodRet.TabIndex = 88
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.lblretornoNFE)
        Me.Panel2.Controls.Add(Me.cboPagamento)
        Me.Panel2.Controls.Add(Me.Label16)
        Me.Panel2.Controls.Add(Label13)
        Me.Panel2.Controls.Add(Me.PDV)
        Me.Panel2.Controls.Add(Me.txtdesconto)
        Me.Panel2.Controls.Add(Label12)
        Me.Panel2.Controls.Add(Me.txttotal)
        Me.Panel2.Controls.Add(Label11)
        Me.Panel2.Controls.Add(Me.txtItens)
        Me.Panel2.Location = New System.Drawing.Point(12, 93)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(551, 363)
        Me.Panel2.TabIndex = 66
        '
        'lblretornoNFE
        '
        Me.lblretornoNFE.AutoSize = True
        Me.lblretornoNFE.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblretornoNFE.Location = New System.Drawing.Point(405, 345)
        Me.lblretornoNFE.Name = "lblretornoNFE"
        Me.lblretornoNFE.Size = New System.Drawing.Size(13, 16)
        Me.lblretornoNFE.TabIndex = 99
        Me.lblretornoNFE.Text = "."
        '
        'cboPagamento
        '
        Me.cboPagamento.DisplayMember = "TbPagamento.Nome"
        Me.cboPagamento.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPagamento.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cboPagamento.Font = New System.Drawing.Font("Verdana", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPagamento.FormattingEnabled = True
        Me.cboPagamento.Items.AddRange(New Object() {"Dinheiro"})
        Me.cboPagamento.Location = New System.Drawing.Point(141, 296)
        Me.cboPagamento.Name = "cboPagamento"
        Me.cboPagamento.Size = New System.Drawing.Size(250, 33)
        Me.cboPagamento.TabIndex = 87
        Me.cboPagamento.ValueMember = "TbPagamento.Nome"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(138, 273)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(141, 16)
        Me.Label16.TabIndex = 88
        Me.Label16.Text = "Tipo de Pagamento:"
        '
        'PDV
        '
        Me.PDV.AllowUserToAddRows = False
        Me.PDV.AllowUserToDeleteRows = False
        Me.PDV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.PDV.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Produto, Me.Qtd, Me.Uni, Me.Preço, Me.CodBar})
        Me.PDV.Location = New System.Drawing.Point(8, 8)
        Me.PDV.Name = "PDV"
        Me.PDV.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.PDV.Size = New System.Drawing.Size(529, 261)
        Me.PDV.TabIndex = 83
        '
        'Produto
        '
        Me.Produto.HeaderText = "Produto"
        Me.Produto.Name = "Produto"
        Me.Produto.Width = 250
        '
        'Qtd
        '
        Me.Qtd.HeaderText = "Qtd"
        Me.Qtd.Name = "Qtd"
        Me.Qtd.Width = 60
        '
        'Uni
        '
        Me.Uni.HeaderText = "Uni"
        Me.Uni.Name = "Uni"
        Me.Uni.Width = 80
        '
        'Preço
        '
        Me.Preço.HeaderText = "Preço"
        Me.Preço.Name = "Preço"
        Me.Preço.Width = 90
        '
        'CodBar
        '
        Me.CodBar.DataPropertyName = "CodigoBarras"
        Me.CodBar.HeaderText = "CodigoBarras"
        Me.CodBar.Name = "CodBar"
        '
        'txtdesconto
        '
        Me.txtdesconto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtdesconto.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdesconto.Location = New System.Drawing.Point(12, 293)
        Me.txtdesconto.Name = "txtdesconto"
        Me.txtdesconto.Size = New System.Drawing.Size(101, 26)
        Me.txtdesconto.TabIndex = 64
        '
        'txttotal
        '
        Me.txttotal.BackColor = System.Drawing.SystemColors.Window
        Me.txttotal.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txttotal.Font = New System.Drawing.Font("Verdana", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txttotal.Location = New System.Drawing.Point(436, 303)
        Me.txttotal.Name = "txttotal"
        Me.txttotal.Size = New System.Drawing.Size(101, 26)
        Me.txttotal.TabIndex = 62
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button13.ForeColor = System.Drawing.Color.White
        Me.Button13.Location = New System.Drawing.Point(982, 462)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(64, 55)
        Me.Button13.TabIndex = 89
        Me.Button13.Text = "Reset  Tela"
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.gvClientes)
        Me.Panel4.Controls.Add(Me.txtMensalista)
        Me.Panel4.Controls.Add(Me.Label14)
        Me.Panel4.Location = New System.Drawing.Point(569, 94)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(538, 279)
        Me.Panel4.TabIndex = 91
        Me.Panel4.Visible = False
        '
        'gvClientes
        '
        Me.gvClientes.AllowUserToAddRows = False
        Me.gvClientes.AllowUserToDeleteRows = False
        Me.gvClientes.BackgroundColor = System.Drawing.Color.White
        Me.gvClientes.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.gvClientes.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.gvClientes.Location = New System.Drawing.Point(21, 12)
        Me.gvClientes.Name = "gvClientes"
        Me.gvClientes.ReadOnly = True
        Me.gvClientes.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvClientes.RowTemplate.DefaultCellStyle.ForeColor = System.Drawing.Color.Navy
        Me.gvClientes.Size = New System.Drawing.Size(509, 211)
        Me.gvClientes.TabIndex = 65
        '
        'txtMensalista
        '
        Me.txtMensalista.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMensalista.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMensalista.Location = New System.Drawing.Point(18, 243)
        Me.txtMensalista.Name = "txtMensalista"
        Me.txtMensalista.Size = New System.Drawing.Size(513, 26)
        Me.txtMensalista.TabIndex = 63
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.AliceBlue
        Me.Label14.Location = New System.Drawing.Point(18, 225)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(59, 16)
        Me.Label14.TabIndex = 64
        Me.Label14.Text = "Cliente"
        '
        'MenuStrip2
        '
        Me.MenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ResetToolStripMenuItem, Me.AlteraClienteAbertoToolStripMenuItem, Me.VendedorToolStripMenuItem, Me.SatToolStripMenuItem, Me.PagToolStripMenuItem})
        Me.MenuStrip2.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip2.Name = "MenuStrip2"
        Me.MenuStrip2.Size = New System.Drawing.Size(1115, 24)
        Me.MenuStrip2.TabIndex = 92
        Me.MenuStrip2.Text = "MenuStrip2"
        Me.MenuStrip2.Visible = False
        '
        'ResetToolStripMenuItem
        '
        Me.ResetToolStripMenuItem.Name = "ResetToolStripMenuItem"
        Me.ResetToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F8
        Me.ResetToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.ResetToolStripMenuItem.Text = "reset"
        '
        'AlteraClienteAbertoToolStripMenuItem
        '
        Me.AlteraClienteAbertoToolStripMenuItem.Name = "AlteraClienteAbertoToolStripMenuItem"
        Me.AlteraClienteAbertoToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F3), System.Windows.Forms.Keys)
        Me.AlteraClienteAbertoToolStripMenuItem.Size = New System.Drawing.Size(121, 20)
        Me.AlteraClienteAbertoToolStripMenuItem.Text = "alteraClienteAberto"
        '
        'VendedorToolStripMenuItem
        '
        Me.VendedorToolStripMenuItem.Name = "VendedorToolStripMenuItem"
        Me.VendedorToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.VendedorToolStripMenuItem.Size = New System.Drawing.Size(105, 20)
        Me.VendedorToolStripMenuItem.Text = "Vendedor Alt +V"
        '
        'SatToolStripMenuItem
        '
        Me.SatToolStripMenuItem.Name = "SatToolStripMenuItem"
        Me.SatToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F12
        Me.SatToolStripMenuItem.Size = New System.Drawing.Size(67, 20)
        Me.SatToolStripMenuItem.Text = "Sat + F12"
        '
        'PagToolStripMenuItem
        '
        Me.PagToolStripMenuItem.Name = "PagToolStripMenuItem"
        Me.PagToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Q), System.Windows.Forms.Keys)
        Me.PagToolStripMenuItem.Size = New System.Drawing.Size(80, 20)
        Me.PagToolStripMenuItem.Text = "Pagamento"
        '
        'lstValida
        '
        Me.lstValida.FormattingEnabled = True
        Me.lstValida.ItemHeight = 12
        Me.lstValida.Location = New System.Drawing.Point(1135, 380)
        Me.lstValida.Name = "lstValida"
        Me.lstValida.Size = New System.Drawing.Size(240, 88)
        Me.lstValida.TabIndex = 93
        '
        'StatusStrip2
        '
        Me.StatusStrip2.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.StatusStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel6, Me.txtcaminhoimpressora, Me.ToolStripStatusLabel7, Me.txtStatusCatIMP})
        Me.StatusStrip2.Location = New System.Drawing.Point(0, 530)
        Me.StatusStrip2.Name = "StatusStrip2"
        Me.StatusStrip2.Size = New System.Drawing.Size(1116, 22)
        Me.StatusStrip2.TabIndex = 97
        Me.StatusStrip2.Text = "StatusStrip2"
        '
        'ToolStripStatusLabel6
        '
        Me.ToolStripStatusLabel6.Name = "ToolStripStatusLabel6"
        Me.ToolStripStatusLabel6.Size = New System.Drawing.Size(77, 17)
        Me.ToolStripStatusLabel6.Text = "Impressora:   "
        '
        'txtcaminhoimpressora
        '
        Me.txtcaminhoimpressora.Name = "txtcaminhoimpressora"
        Me.txtcaminhoimpressora.Size = New System.Drawing.Size(15, 17)
        Me.txtcaminhoimpressora.Text = ">"
        '
        'ToolStripStatusLabel7
        '
        Me.ToolStripStatusLabel7.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ToolStripStatusLabel7.Name = "ToolStripStatusLabel7"
        Me.ToolStripStatusLabel7.Size = New System.Drawing.Size(24, 17)
        Me.ToolStripStatusLabel7.Text = "  -  "
        '
        'txtStatusCatIMP
        '
        Me.txtStatusCatIMP.Name = "txtStatusCatIMP"
        Me.txtStatusCatIMP.Size = New System.Drawing.Size(15, 17)
        Me.txtStatusCatIMP.Text = ">"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.AliceBlue
        Me.Label15.Location = New System.Drawing.Point(141, 468)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(75, 14)
        Me.Label15.TabIndex = 92
        Me.Label15.Text = "Vendedor:"
        '
        'cboatentendente
        '
        Me.cboatentendente.DisplayMember = "Nome"
        Me.cboatentendente.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboatentendente.FormattingEnabled = True
        Me.cboatentendente.Location = New System.Drawing.Point(144, 485)
        Me.cboatentendente.Margin = New System.Windows.Forms.Padding(4)
        Me.cboatentendente.Name = "cboatentendente"
        Me.cboatentendente.Size = New System.Drawing.Size(202, 22)
        Me.cboatentendente.TabIndex = 87
        Me.cboatentendente.ValueMember = "Nome"
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button16.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button16.Enabled = False
        Me.Button16.Image = My.Resources.Resources.painel1
        Me.Button16.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button16.Location = New System.Drawing.Point(589, 462)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(77, 55)
        Me.Button16.TabIndex = 98
        Me.Button16.Text = "Mensalista"
        Me.Button16.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button16.UseVisualStyleBackColor = False
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button14.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button14.Image = My.Resources.Resources.nfe_30
        Me.Button14.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button14.Location = New System.Drawing.Point(753, 462)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(72, 55)
        Me.Button14.TabIndex = 90
        Me.Button14.Text = "NFe"
        Me.Button14.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button14.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button9.Image = My.Resources.Resources.delete_1_
        Me.Button9.Location = New System.Drawing.Point(71, 465)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(55, 52)
        Me.Button9.TabIndex = 82
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button8.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button8.Image = My.Resources.Resources._2020
        Me.Button8.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button8.Location = New System.Drawing.Point(353, 462)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(77, 55)
        Me.Button8.TabIndex = 72
        Me.Button8.Text = "Novo (F3)"
        Me.Button8.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button3.Image = My.Resources.Resources.lupa_20_20
        Me.Button3.Location = New System.Drawing.Point(1054, 455)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(39, 27)
        Me.Button3.TabIndex = 39
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button7.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button7.Image = My.Resources.Resources.sacodinheiro
        Me.Button7.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button7.Location = New System.Drawing.Point(829, 462)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(72, 55)
        Me.Button7.TabIndex = 69
        Me.Button7.Text = "S@T(F12)"
        Me.Button7.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button6.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button6.Image = My.Resources.Resources.impressora
        Me.Button6.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button6.Location = New System.Drawing.Point(672, 462)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(77, 55)
        Me.Button6.TabIndex = 68
        Me.Button6.Text = "(Alt+P)"
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button4.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button4.Image = My.Resources.Resources.salvar_2020
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button4.Location = New System.Drawing.Point(429, 462)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(77, 55)
        Me.Button4.TabIndex = 67
        Me.Button4.Text = "Gravar (F5) "
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button1.Image = My.Resources.Resources._2020
        Me.Button1.Location = New System.Drawing.Point(10, 465)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(55, 52)
        Me.Button1.TabIndex = 43
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button2.Image = My.Resources.Resources.wqir2020
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button2.Location = New System.Drawing.Point(506, 462)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(77, 55)
        Me.Button2.TabIndex = 40
        Me.Button2.Text = "Arquivar"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.Image = My.Resources.Resources.lupa_20_20
        Me.Button5.Location = New System.Drawing.Point(989, 678)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(36, 24)
        Me.Button5.TabIndex = 31
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.BackgroundImage = My.Resources.Resources.topOrça
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.lblmodFrete)
        Me.Panel1.Controls.Add(Me.cbomodFrete)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Controls.Add(Me.lblCpf)
        Me.Panel1.Controls.Add(Me.Button15)
        Me.Panel1.Controls.Add(Me.Button12)
        Me.Panel1.Controls.Add(Me.txtCodID)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Label4)
        Me.Panel1.Controls.Add(Me.txtdata)
        Me.Panel1.Controls.Add(Me.txtCliente)
        Me.Panel1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.Location = New System.Drawing.Point(12, 21)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1095, 65)
        Me.Panel1.TabIndex = 0
        '
        'lblmodFrete
        '
        Me.lblmodFrete.AutoSize = True
        Me.lblmodFrete.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblmodFrete.Location = New System.Drawing.Point(618, 35)
        Me.lblmodFrete.Name = "lblmodFrete"
        Me.lblmodFrete.Size = New System.Drawing.Size(62, 13)
        Me.lblmodFrete.TabIndex = 95
        Me.lblmodFrete.Text = "Selecione"
        '
        'cbomodFrete
        '
        Me.cbomodFrete.FormattingEnabled = True
        Me.cbomodFrete.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "9"})
        Me.cbomodFrete.Location = New System.Drawing.Point(554, 30)
        Me.cbomodFrete.Name = "cbomodFrete"
        Me.cbomodFrete.Size = New System.Drawing.Size(58, 26)
        Me.cbomodFrete.TabIndex = 94
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(551, 11)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(86, 16)
        Me.Label17.TabIndex = 93
        Me.Label17.Text = "Mod. Frete:"
        '
        'lblCpf
        '
        Me.lblCpf.AutoSize = True
        Me.lblCpf.ForeColor = System.Drawing.Color.White
        Me.lblCpf.Location = New System.Drawing.Point(471, 38)
        Me.lblCpf.Name = "lblCpf"
        Me.lblCpf.Size = New System.Drawing.Size(58, 18)
        Me.lblCpf.TabIndex = 91
        Me.lblCpf.Text = "lblCPF"
        Me.lblCpf.Visible = False
        '
        'Button15
        '
        Me.Button15.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button15.Image = My.Resources.Resources.lupa_20_20
        Me.Button15.Location = New System.Drawing.Point(426, 18)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(42, 38)
        Me.Button15.TabIndex = 90
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button12.Image = My.Resources.Resources.lupa_20_20
        Me.Button12.Location = New System.Drawing.Point(100, 18)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(42, 38)
        Me.Button12.TabIndex = 89
        Me.Button12.UseVisualStyleBackColor = True
        '
        'txtCodID
        '
        Me.txtCodID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCodID.Enabled = False
        Me.txtCodID.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodID.ForeColor = System.Drawing.Color.Red
        Me.txtCodID.Location = New System.Drawing.Point(10, 29)
        Me.txtCodID.Name = "txtCodID"
        Me.txtCodID.Size = New System.Drawing.Size(84, 27)
        Me.txtCodID.TabIndex = 44
        Me.txtCodID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Navy
        Me.Label1.Location = New System.Drawing.Point(151, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(58, 14)
        Me.Label1.TabIndex = 33
        Me.Label1.Text = "Cliente:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Navy
        Me.Label2.Location = New System.Drawing.Point(944, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(43, 14)
        Me.Label2.TabIndex = 34
        Me.Label2.Text = "Data:"
        '
        'txtdata
        '
        Me.txtdata.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtdata.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdata.Location = New System.Drawing.Point(947, 29)
        Me.txtdata.Name = "txtdata"
        Me.txtdata.Size = New System.Drawing.Size(124, 27)
        Me.txtdata.TabIndex = 46
        '
        'txtCliente
        '
        Me.txtCliente.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCliente.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCliente.Location = New System.Drawing.Point(148, 29)
        Me.txtCliente.Name = "txtCliente"
        Me.txtCliente.Size = New System.Drawing.Size(275, 27)
        Me.txtCliente.TabIndex = 47
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button17.Location = New System.Drawing.Point(1053, 483)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(75, 23)
        Me.Button17.TabIndex = 99
        Me.Button17.Text = "Button17"
        Me.Button17.UseVisualStyleBackColor = False
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button18.Location = New System.Drawing.Point(1054, 512)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(75, 23)
        Me.Button18.TabIndex = 100
        Me.Button18.Text = "Cria"
        Me.Button18.UseVisualStyleBackColor = False
        '
        'FrmOrcamentoProdutos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1116, 552)
        Me.Controls.Add(Me.Button18)
        Me.Controls.Add(Me.Button17)
        Me.Controls.Add(Me.Button16)
        Me.Controls.Add(Me.cboatentendente)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.StatusStrip2)
        Me.Controls.Add(Me.lstValida)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Button14)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.txtCodBar)
        Me.Controls.Add(Me.txtBarCodRet)
        Me.Controls.Add(Me.txtPreço)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.txtItensNovos)
        Me.Controls.Add(Me.txtestoque)
        Me.Controls.Add(Me.txtPreçoGv)
        Me.Controls.Add(Me.txtProdutos)
        Me.Controls.Add(Me.txtQtdGv)
        Me.Controls.Add(Me.gvRetorno)
        Me.Controls.Add(Me.txtProdutoGv)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.txtIdClienteHora)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.txttelefone)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.TXTUF)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.txtReferenciaid)
        Me.Controls.Add(Me.TxtCidade)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(PrecoVendaLabel)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtvalor)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.txtcelular)
        Me.Controls.Add(Me.txtEndereco)
        Me.Controls.Add(Me.lblqua)
        Me.Controls.Add(Me.txtbairro)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtquantidade)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(CodigoBarrasLabel)
        Me.Controls.Add(Me.txtcodigoBarras)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.MenuStrip2)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "FrmOrcamentoProdutos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Multi -Caixa Peldavio"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.GvProduto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.gvRetorno, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.PDV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.gvClientes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip2.ResumeLayout(False)
        Me.MenuStrip2.PerformLayout()
        Me.StatusStrip2.ResumeLayout(False)
        Me.StatusStrip2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
