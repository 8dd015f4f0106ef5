<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmCompraProduto
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim IdNumeroLabel As System.Windows.Forms.Label
        Dim ProdutoLabel As System.Windows.Forms.Label
        Dim CodigoBarrasLabel As System.Windows.Forms.Label
        Dim DescricaoLabel As System.Windows.Forms.Label
        Dim FornecedorLabel As System.Windows.Forms.Label
        Dim CategoriaLabel As System.Windows.Forms.Label
        Dim EstoqueInicialLabel As System.Windows.Forms.Label
        Dim EmpresaLabel As System.Windows.Forms.Label
        Dim ValorTotalEstoqueLabel As System.Windows.Forms.Label
        Dim PrecoCustoLabel As System.Windows.Forms.Label
        Dim PrecoVendaLabel As System.Windows.Forms.Label
        Dim PrecoPromocaoLabel As System.Windows.Forms.Label
        Dim QuantidadeLabel As System.Windows.Forms.Label
        Dim IdNumeroLabel1 As System.Windows.Forms.Label
        Dim Label15 As System.Windows.Forms.Label
        Dim Label16 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmCompraProduto))
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtdatacompra = New System.Windows.Forms.DateTimePicker()
        Me.ckbusca = New System.Windows.Forms.CheckBox()
        Me.ProdutoTextBox = New System.Windows.Forms.TextBox()
        Me.CodigoBarrasTextBox = New System.Windows.Forms.TextBox()
        Me.DescricaoTextBox = New System.Windows.Forms.TextBox()
        Me.FornecedorTextBox = New System.Windows.Forms.TextBox()
        Me.CategoriaTextBox = New System.Windows.Forms.TextBox()
        Me.EmpresaTextBox = New System.Windows.Forms.TextBox()
        Me.PrecoCustoTextBox = New System.Windows.Forms.TextBox()
        Me.PrecoVendaTextBox = New System.Windows.Forms.TextBox()
        Me.PrecoPromocaoTextBox = New System.Windows.Forms.TextBox()
        Me.TbNomeProdutoDataGridView = New System.Windows.Forms.DataGridView()
        Me.MargemLucroPromocao1TextBox = New System.Windows.Forms.TextBox()
        Me.MargemLucroVenda1TextBox = New System.Windows.Forms.TextBox()
        Me.EstoqueInicialTextBox = New System.Windows.Forms.TextBox()
        Me.ValorTotalEstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.QuantidadeTextBox = New System.Windows.Forms.TextBox()
        Me.IdProdutoTextBox = New System.Windows.Forms.TextBox()
        Me.IdNumeroTextBox = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.txtimagem = New System.Windows.Forms.TextBox()
        Me.txtLocalizarProduto = New System.Windows.Forms.TextBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ckCodBarras = New System.Windows.Forms.CheckBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.pcFoto = New System.Windows.Forms.PictureBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Foto = New System.Windows.Forms.PictureBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.TbNomeProdutoBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.txtGrade = New System.Windows.Forms.TextBox()
        Me.txtNotaFiscal = New System.Windows.Forms.TextBox()
        IdNumeroLabel = New System.Windows.Forms.Label()
        ProdutoLabel = New System.Windows.Forms.Label()
        CodigoBarrasLabel = New System.Windows.Forms.Label()
        DescricaoLabel = New System.Windows.Forms.Label()
        FornecedorLabel = New System.Windows.Forms.Label()
        CategoriaLabel = New System.Windows.Forms.Label()
        EstoqueInicialLabel = New System.Windows.Forms.Label()
        EmpresaLabel = New System.Windows.Forms.Label()
        ValorTotalEstoqueLabel = New System.Windows.Forms.Label()
        PrecoCustoLabel = New System.Windows.Forms.Label()
        PrecoVendaLabel = New System.Windows.Forms.Label()
        PrecoPromocaoLabel = New System.Windows.Forms.Label()
        QuantidadeLabel = New System.Windows.Forms.Label()
        IdNumeroLabel1 = New System.Windows.Forms.Label()
        Label15 = New System.Windows.Forms.Label()
        Label16 = New System.Windows.Forms.Label()
        Dim Label1 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label2 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        CType(Me.TbNomeProdutoDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pcFoto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Foto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'IdNumeroLabel
        '
        IdNumeroLabel.AutoSize = True
        IdNumeroLabel.ForeColor = System.Drawing.Color.White
        IdNumeroLabel.Location = New System.Drawing.Point(693, 497)
        IdNumeroLabel.Name = "IdNumeroLabel"
        IdNumeroLabel.Size = New System.Drawing.Size(31, 16)
        IdNumeroLabel.TabIndex = 1
        IdNumeroLabel.Text = "Cd:"
        '
        'ProdutoLabel
        '
        ProdutoLabel.AutoSize = True
        ProdutoLabel.ForeColor = System.Drawing.Color.White
        ProdutoLabel.Location = New System.Drawing.Point(292, 51)
        ProdutoLabel.Name = "ProdutoLabel"
        ProdutoLabel.Size = New System.Drawing.Size(65, 16)
        ProdutoLabel.TabIndex = 3
        ProdutoLabel.Text = "Produto:"
        '
        'CodigoBarrasLabel
        '
        CodigoBarrasLabel.AutoSize = True
        CodigoBarrasLabel.ForeColor = System.Drawing.Color.White
        CodigoBarrasLabel.Location = New System.Drawing.Point(294, 6)
        CodigoBarrasLabel.Name = "CodigoBarrasLabel"
        CodigoBarrasLabel.Size = New System.Drawing.Size(125, 16)
        CodigoBarrasLabel.TabIndex = 5
        CodigoBarrasLabel.Text = "Código de Barras:"
        '
        'DescricaoLabel
        '
        DescricaoLabel.AutoSize = True
        DescricaoLabel.ForeColor = System.Drawing.Color.White
        DescricaoLabel.Location = New System.Drawing.Point(295, 101)
        DescricaoLabel.Name = "DescricaoLabel"
        DescricaoLabel.Size = New System.Drawing.Size(78, 16)
        DescricaoLabel.TabIndex = 7
        DescricaoLabel.Text = "Descrição:"
        '
        'FornecedorLabel
        '
        FornecedorLabel.AutoSize = True
        FornecedorLabel.ForeColor = System.Drawing.Color.White
        FornecedorLabel.Location = New System.Drawing.Point(295, 317)
        FornecedorLabel.Name = "FornecedorLabel"
        FornecedorLabel.Size = New System.Drawing.Size(88, 16)
        FornecedorLabel.TabIndex = 9
        FornecedorLabel.Text = "Fornecedor:"
        '
        'CategoriaLabel
        '
        CategoriaLabel.AutoSize = True
        CategoriaLabel.ForeColor = System.Drawing.Color.White
        CategoriaLabel.Location = New System.Drawing.Point(295, 217)
        CategoriaLabel.Name = "CategoriaLabel"
        CategoriaLabel.Size = New System.Drawing.Size(77, 16)
        CategoriaLabel.TabIndex = 11
        CategoriaLabel.Text = "Categoria:"
        '
        'EstoqueInicialLabel
        '
        EstoqueInicialLabel.AutoSize = True
        EstoqueInicialLabel.ForeColor = System.Drawing.Color.White
        EstoqueInicialLabel.Location = New System.Drawing.Point(45, 269)
        EstoqueInicialLabel.Name = "EstoqueInicialLabel"
        EstoqueInicialLabel.Size = New System.Drawing.Size(110, 16)
        EstoqueInicialLabel.TabIndex = 13
        EstoqueInicialLabel.Text = "Estoque Inicial:"
        '
        'EmpresaLabel
        '
        EmpresaLabel.AutoSize = True
        EmpresaLabel.ForeColor = System.Drawing.Color.White
        EmpresaLabel.Location = New System.Drawing.Point(295, 266)
        EmpresaLabel.Name = "EmpresaLabel"
        EmpresaLabel.Size = New System.Drawing.Size(69, 16)
        EmpresaLabel.TabIndex = 15
        EmpresaLabel.Text = "Empresa:"
        '
        'ValorTotalEstoqueLabel
        '
        ValorTotalEstoqueLabel.AutoSize = True
        ValorTotalEstoqueLabel.ForeColor = System.Drawing.Color.White
        ValorTotalEstoqueLabel.Location = New System.Drawing.Point(44, 101)
        ValorTotalEstoqueLabel.Name = "ValorTotalEstoqueLabel"
        ValorTotalEstoqueLabel.Size = New System.Drawing.Size(105, 16)
        ValorTotalEstoqueLabel.TabIndex = 17
        ValorTotalEstoqueLabel.Text = "Total Estoque:"
        ValorTotalEstoqueLabel.Visible = False
        '
        'PrecoCustoLabel
        '
        PrecoCustoLabel.AutoSize = True
        PrecoCustoLabel.ForeColor = System.Drawing.Color.White
        PrecoCustoLabel.Location = New System.Drawing.Point(294, 365)
        PrecoCustoLabel.Name = "PrecoCustoLabel"
        PrecoCustoLabel.Size = New System.Drawing.Size(115, 16)
        PrecoCustoLabel.TabIndex = 27
        PrecoCustoLabel.Text = "Preço de Custo:"
        '
        'PrecoVendaLabel
        '
        PrecoVendaLabel.AutoSize = True
        PrecoVendaLabel.ForeColor = System.Drawing.Color.White
        PrecoVendaLabel.Location = New System.Drawing.Point(413, 365)
        PrecoVendaLabel.Name = "PrecoVendaLabel"
        PrecoVendaLabel.Size = New System.Drawing.Size(117, 16)
        PrecoVendaLabel.TabIndex = 29
        PrecoVendaLabel.Text = "Preço de Venda:"
        '
        'PrecoPromocaoLabel
        '
        PrecoPromocaoLabel.AutoSize = True
        PrecoPromocaoLabel.ForeColor = System.Drawing.Color.White
        PrecoPromocaoLabel.Location = New System.Drawing.Point(533, 365)
        PrecoPromocaoLabel.Name = "PrecoPromocaoLabel"
        PrecoPromocaoLabel.Size = New System.Drawing.Size(109, 16)
        PrecoPromocaoLabel.TabIndex = 31
        PrecoPromocaoLabel.Text = "Preço de Prom:"
        '
        'QuantidadeLabel
        '
        QuantidadeLabel.AutoSize = True
        QuantidadeLabel.ForeColor = System.Drawing.Color.White
        QuantidadeLabel.Location = New System.Drawing.Point(46, 326)
        QuantidadeLabel.Name = "QuantidadeLabel"
        QuantidadeLabel.Size = New System.Drawing.Size(106, 16)
        QuantidadeLabel.TabIndex = 33
        QuantidadeLabel.Text = "Estoque Atual:"
        '
        'IdNumeroLabel1
        '
        IdNumeroLabel1.AutoSize = True
        IdNumeroLabel1.ForeColor = System.Drawing.Color.White
        IdNumeroLabel1.Location = New System.Drawing.Point(1185, 483)
        IdNumeroLabel1.Name = "IdNumeroLabel1"
        IdNumeroLabel1.Size = New System.Drawing.Size(38, 16)
        IdNumeroLabel1.TabIndex = 18
        IdNumeroLabel1.Text = "Reg:"
        '
        'Label15
        '
        Label15.AutoSize = True
        Label15.ForeColor = System.Drawing.Color.White
        Label15.Location = New System.Drawing.Point(154, 148)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(21, 16)
        Label15.TabIndex = 32
        Label15.Text = "%"
        '
        'Label16
        '
        Label16.AutoSize = True
        Label16.ForeColor = System.Drawing.Color.White
        Label16.Location = New System.Drawing.Point(154, 212)
        Label16.Name = "Label16"
        Label16.Size = New System.Drawing.Size(21, 16)
        Label16.TabIndex = 33
        Label16.Text = "%"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(37, 22)
        Me.BindingNavigatorCountItem.Text = "de {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Label2)
        Me.Panel1.Controls.Add(Me.txtNotaFiscal)
        Me.Panel1.Controls.Add(Me.Label20)
        Me.Panel1.Controls.Add(Me.txtdatacompra)
        Me.Panel1.Controls.Add(Me.ckbusca)
        Me.Panel1.Controls.Add(ProdutoLabel)
        Me.Panel1.Controls.Add(Me.ProdutoTextBox)
        Me.Panel1.Controls.Add(CodigoBarrasLabel)
        Me.Panel1.Controls.Add(Me.CodigoBarrasTextBox)
        Me.Panel1.Controls.Add(DescricaoLabel)
        Me.Panel1.Controls.Add(Me.DescricaoTextBox)
        Me.Panel1.Controls.Add(FornecedorLabel)
        Me.Panel1.Controls.Add(Me.FornecedorTextBox)
        Me.Panel1.Controls.Add(CategoriaLabel)
        Me.Panel1.Controls.Add(Me.CategoriaTextBox)
        Me.Panel1.Controls.Add(EmpresaLabel)
        Me.Panel1.Controls.Add(Me.EmpresaTextBox)
        Me.Panel1.Controls.Add(PrecoCustoLabel)
        Me.Panel1.Controls.Add(Me.PrecoCustoTextBox)
        Me.Panel1.Controls.Add(PrecoVendaLabel)
        Me.Panel1.Controls.Add(Me.PrecoVendaTextBox)
        Me.Panel1.Controls.Add(PrecoPromocaoLabel)
        Me.Panel1.Controls.Add(Me.PrecoPromocaoTextBox)
        Me.Panel1.Controls.Add(Me.TbNomeProdutoDataGridView)
        Me.Panel1.Location = New System.Drawing.Point(12, 52)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(667, 471)
        Me.Panel1.TabIndex = 16
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.ForeColor = System.Drawing.Color.White
        Me.Label20.Location = New System.Drawing.Point(493, 8)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(99, 16)
        Me.Label20.TabIndex = 43
        Me.Label20.Text = "Data Compra:"
        '
        'txtdatacompra
        '
        Me.txtdatacompra.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdatacompra.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtdatacompra.Location = New System.Drawing.Point(496, 27)
        Me.txtdatacompra.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtdatacompra.Name = "txtdatacompra"
        Me.txtdatacompra.Size = New System.Drawing.Size(114, 23)
        Me.txtdatacompra.TabIndex = 42
        '
        'ckbusca
        '
        Me.ckbusca.AutoSize = True
        Me.ckbusca.ForeColor = System.Drawing.Color.White
        Me.ckbusca.Location = New System.Drawing.Point(9, 4)
        Me.ckbusca.Name = "ckbusca"
        Me.ckbusca.Size = New System.Drawing.Size(214, 20)
        Me.ckbusca.TabIndex = 41
        Me.ckbusca.Text = "Adicionar Produtos Inativos:"
        Me.ckbusca.UseVisualStyleBackColor = True
        '
        'ProdutoTextBox
        '
        Me.ProdutoTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ProdutoTextBox.Enabled = False
        Me.ProdutoTextBox.Location = New System.Drawing.Point(295, 73)
        Me.ProdutoTextBox.Name = "ProdutoTextBox"
        Me.ProdutoTextBox.Size = New System.Drawing.Size(316, 23)
        Me.ProdutoTextBox.TabIndex = 4
        '
        'CodigoBarrasTextBox
        '
        Me.CodigoBarrasTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CodigoBarrasTextBox.Enabled = False
        Me.CodigoBarrasTextBox.Location = New System.Drawing.Point(295, 27)
        Me.CodigoBarrasTextBox.Name = "CodigoBarrasTextBox"
        Me.CodigoBarrasTextBox.Size = New System.Drawing.Size(151, 23)
        Me.CodigoBarrasTextBox.TabIndex = 6
        '
        'DescricaoTextBox
        '
        Me.DescricaoTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DescricaoTextBox.Enabled = False
        Me.DescricaoTextBox.Location = New System.Drawing.Point(295, 122)
        Me.DescricaoTextBox.Multiline = True
        Me.DescricaoTextBox.Name = "DescricaoTextBox"
        Me.DescricaoTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DescricaoTextBox.Size = New System.Drawing.Size(324, 92)
        Me.DescricaoTextBox.TabIndex = 8
        '
        'FornecedorTextBox
        '
        Me.FornecedorTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FornecedorTextBox.Enabled = False
        Me.FornecedorTextBox.Location = New System.Drawing.Point(298, 339)
        Me.FornecedorTextBox.Name = "FornecedorTextBox"
        Me.FornecedorTextBox.Size = New System.Drawing.Size(335, 23)
        Me.FornecedorTextBox.TabIndex = 10
        '
        'CategoriaTextBox
        '
        Me.CategoriaTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CategoriaTextBox.Enabled = False
        Me.CategoriaTextBox.Location = New System.Drawing.Point(298, 238)
        Me.CategoriaTextBox.Name = "CategoriaTextBox"
        Me.CategoriaTextBox.Size = New System.Drawing.Size(321, 23)
        Me.CategoriaTextBox.TabIndex = 12
        '
        'EmpresaTextBox
        '
        Me.EmpresaTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EmpresaTextBox.Enabled = False
        Me.EmpresaTextBox.Location = New System.Drawing.Point(295, 288)
        Me.EmpresaTextBox.Name = "EmpresaTextBox"
        Me.EmpresaTextBox.Size = New System.Drawing.Size(338, 23)
        Me.EmpresaTextBox.TabIndex = 16
        '
        'PrecoCustoTextBox
        '
        Me.PrecoCustoTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PrecoCustoTextBox.Enabled = False
        Me.PrecoCustoTextBox.Location = New System.Drawing.Point(298, 386)
        Me.PrecoCustoTextBox.Name = "PrecoCustoTextBox"
        Me.PrecoCustoTextBox.Size = New System.Drawing.Size(100, 23)
        Me.PrecoCustoTextBox.TabIndex = 28
        '
        'PrecoVendaTextBox
        '
        Me.PrecoVendaTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PrecoVendaTextBox.Enabled = False
        Me.PrecoVendaTextBox.Location = New System.Drawing.Point(413, 386)
        Me.PrecoVendaTextBox.Name = "PrecoVendaTextBox"
        Me.PrecoVendaTextBox.Size = New System.Drawing.Size(115, 23)
        Me.PrecoVendaTextBox.TabIndex = 30
        '
        'PrecoPromocaoTextBox
        '
        Me.PrecoPromocaoTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PrecoPromocaoTextBox.Enabled = False
        Me.PrecoPromocaoTextBox.Location = New System.Drawing.Point(534, 386)
        Me.PrecoPromocaoTextBox.Name = "PrecoPromocaoTextBox"
        Me.PrecoPromocaoTextBox.Size = New System.Drawing.Size(99, 23)
        Me.PrecoPromocaoTextBox.TabIndex = 32
        '
        'TbNomeProdutoDataGridView
        '
        Me.TbNomeProdutoDataGridView.AllowUserToAddRows = False
        Me.TbNomeProdutoDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TbNomeProdutoDataGridView.Location = New System.Drawing.Point(9, 30)
        Me.TbNomeProdutoDataGridView.Name = "TbNomeProdutoDataGridView"
        Me.TbNomeProdutoDataGridView.ReadOnly = True
        Me.TbNomeProdutoDataGridView.Size = New System.Drawing.Size(280, 432)
        Me.TbNomeProdutoDataGridView.TabIndex = 0
        '
        'MargemLucroPromocao1TextBox
        '
        Me.MargemLucroPromocao1TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MargemLucroPromocao1TextBox.Enabled = False
        Me.MargemLucroPromocao1TextBox.Location = New System.Drawing.Point(48, 237)
        Me.MargemLucroPromocao1TextBox.Name = "MargemLucroPromocao1TextBox"
        Me.MargemLucroPromocao1TextBox.Size = New System.Drawing.Size(100, 23)
        Me.MargemLucroPromocao1TextBox.TabIndex = 26
        '
        'MargemLucroVenda1TextBox
        '
        Me.MargemLucroVenda1TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MargemLucroVenda1TextBox.Enabled = False
        Me.MargemLucroVenda1TextBox.Location = New System.Drawing.Point(48, 180)
        Me.MargemLucroVenda1TextBox.Name = "MargemLucroVenda1TextBox"
        Me.MargemLucroVenda1TextBox.Size = New System.Drawing.Size(100, 23)
        Me.MargemLucroVenda1TextBox.TabIndex = 36
        '
        'EstoqueInicialTextBox
        '
        Me.EstoqueInicialTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EstoqueInicialTextBox.Enabled = False
        Me.EstoqueInicialTextBox.Location = New System.Drawing.Point(48, 294)
        Me.EstoqueInicialTextBox.Name = "EstoqueInicialTextBox"
        Me.EstoqueInicialTextBox.Size = New System.Drawing.Size(100, 23)
        Me.EstoqueInicialTextBox.TabIndex = 14
        '
        'ValorTotalEstoqueTextBox
        '
        Me.ValorTotalEstoqueTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValorTotalEstoqueTextBox.Enabled = False
        Me.ValorTotalEstoqueTextBox.Location = New System.Drawing.Point(47, 122)
        Me.ValorTotalEstoqueTextBox.Name = "ValorTotalEstoqueTextBox"
        Me.ValorTotalEstoqueTextBox.Size = New System.Drawing.Size(128, 23)
        Me.ValorTotalEstoqueTextBox.TabIndex = 18
        '
        'QuantidadeTextBox
        '
        Me.QuantidadeTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.QuantidadeTextBox.Enabled = False
        Me.QuantidadeTextBox.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QuantidadeTextBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.QuantidadeTextBox.Location = New System.Drawing.Point(47, 351)
        Me.QuantidadeTextBox.Name = "QuantidadeTextBox"
        Me.QuantidadeTextBox.Size = New System.Drawing.Size(100, 23)
        Me.QuantidadeTextBox.TabIndex = 34
        '
        'IdProdutoTextBox
        '
        Me.IdProdutoTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IdProdutoTextBox.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IdProdutoTextBox.Location = New System.Drawing.Point(730, 495)
        Me.IdProdutoTextBox.Name = "IdProdutoTextBox"
        Me.IdProdutoTextBox.Size = New System.Drawing.Size(79, 21)
        Me.IdProdutoTextBox.TabIndex = 19
        '
        'IdNumeroTextBox
        '
        Me.IdNumeroTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IdNumeroTextBox.Location = New System.Drawing.Point(1223, 478)
        Me.IdNumeroTextBox.Name = "IdNumeroTextBox"
        Me.IdNumeroTextBox.Size = New System.Drawing.Size(102, 23)
        Me.IdNumeroTextBox.TabIndex = 19
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button3.Location = New System.Drawing.Point(889, 358)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(140, 62)
        Me.Button3.TabIndex = 39
        Me.Button3.Text = "Duplicar"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'txtimagem
        '
        Me.txtimagem.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtimagem.Location = New System.Drawing.Point(509, 551)
        Me.txtimagem.Name = "txtimagem"
        Me.txtimagem.Size = New System.Drawing.Size(100, 23)
        Me.txtimagem.TabIndex = 40
        '
        'txtLocalizarProduto
        '
        Me.txtLocalizarProduto.Location = New System.Drawing.Point(12, 23)
        Me.txtLocalizarProduto.Name = "txtLocalizarProduto"
        Me.txtLocalizarProduto.Size = New System.Drawing.Size(343, 23)
        Me.txtLocalizarProduto.TabIndex = 41
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Label8)
        Me.Panel4.Controls.Add(Me.Label14)
        Me.Panel4.Controls.Add(Me.PictureBox6)
        Me.Panel4.Controls.Add(Me.PictureBox5)
        Me.Panel4.Controls.Add(Me.PictureBox4)
        Me.Panel4.Controls.Add(Me.PictureBox3)
        Me.Panel4.Controls.Add(Me.PictureBox2)
        Me.Panel4.Controls.Add(Me.PictureBox1)
        Me.Panel4.Controls.Add(Label15)
        Me.Panel4.Controls.Add(Label16)
        Me.Panel4.Controls.Add(Me.MargemLucroVenda1TextBox)
        Me.Panel4.Controls.Add(Me.MargemLucroPromocao1TextBox)
        Me.Panel4.Controls.Add(Me.EstoqueInicialTextBox)
        Me.Panel4.Controls.Add(EstoqueInicialLabel)
        Me.Panel4.Controls.Add(ValorTotalEstoqueLabel)
        Me.Panel4.Controls.Add(Me.QuantidadeTextBox)
        Me.Panel4.Controls.Add(Me.ValorTotalEstoqueTextBox)
        Me.Panel4.Controls.Add(QuantidadeLabel)
        Me.Panel4.Location = New System.Drawing.Point(693, 52)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(190, 435)
        Me.Panel4.TabIndex = 68
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(47, 160)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(98, 16)
        Me.Label8.TabIndex = 41
        Me.Label8.Text = "ML de Venda:"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(47, 217)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(77, 16)
        Me.Label14.TabIndex = 40
        Me.Label14.Text = "ML Promo:"
        '
        'PictureBox6
        '
        Me.PictureBox6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox6.Image = My.Resources.Resources.estoque2
        Me.PictureBox6.Location = New System.Drawing.Point(8, 348)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(27, 26)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 39
        Me.PictureBox6.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox5.Image = My.Resources.Resources.grafico1
        Me.PictureBox5.Location = New System.Drawing.Point(8, 294)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(27, 26)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 38
        Me.PictureBox5.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Dock = System.Windows.Forms.DockStyle.Top
        Me.PictureBox4.Image = My.Resources.Resources.topEst
        Me.PictureBox4.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(188, 50)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 37
        Me.PictureBox4.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox3.Image = My.Resources.Resources.Layer_1
        Me.PictureBox3.Location = New System.Drawing.Point(8, 237)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(27, 26)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 36
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox2.Image = My.Resources.Resources.Layer_1
        Me.PictureBox2.Location = New System.Drawing.Point(8, 177)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(27, 26)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 35
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Image = My.Resources.Resources.cifrao
        Me.PictureBox1.Location = New System.Drawing.Point(8, 119)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(27, 26)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 34
        Me.PictureBox1.TabStop = False
        '
        'ckCodBarras
        '
        Me.ckCodBarras.AutoSize = True
        Me.ckCodBarras.ForeColor = System.Drawing.Color.White
        Me.ckCodBarras.Location = New System.Drawing.Point(443, 25)
        Me.ckCodBarras.Name = "ckCodBarras"
        Me.ckCodBarras.Size = New System.Drawing.Size(143, 20)
        Me.ckCodBarras.TabIndex = 69
        Me.ckCodBarras.Text = "por Codigo Barras"
        Me.ckCodBarras.UseVisualStyleBackColor = True
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = My.Resources.Resources.fotoImagem
        Me.PictureBox7.Location = New System.Drawing.Point(889, 53)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(140, 34)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox7.TabIndex = 71
        Me.PictureBox7.TabStop = False
        '
        'pcFoto
        '
        Me.pcFoto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pcFoto.Image = My.Resources.Resources.foto
        Me.pcFoto.Location = New System.Drawing.Point(889, 82)
        Me.pcFoto.Name = "pcFoto"
        Me.pcFoto.Size = New System.Drawing.Size(140, 203)
        Me.pcFoto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pcFoto.TabIndex = 70
        Me.pcFoto.TabStop = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button4.Image = My.Resources.Resources.lupa_20_20
        Me.Button4.Location = New System.Drawing.Point(361, 12)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(56, 33)
        Me.Button4.TabIndex = 42
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Foto
        '
        Me.Foto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Foto.Location = New System.Drawing.Point(1181, 51)
        Me.Foto.Name = "Foto"
        Me.Foto.Size = New System.Drawing.Size(60, 64)
        Me.Foto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Foto.TabIndex = 67
        Me.Foto.TabStop = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button2.Image = My.Resources.Resources.wqir2020
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button2.Location = New System.Drawing.Point(889, 426)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(140, 62)
        Me.Button2.TabIndex = 15
        Me.Button2.Text = "Voltar"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button1.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button1.Image = My.Resources.Resources._2020
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button1.Location = New System.Drawing.Point(889, 291)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(140, 62)
        Me.Button1.TabIndex = 14
        Me.Button1.Text = "Adicionar Quantidade"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button1.UseVisualStyleBackColor = False
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        Me.BindingNavigatorAddNewItem.Visible = False
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'TbNomeProdutoBindingNavigatorSaveItem
        '
        Me.TbNomeProdutoBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TbNomeProdutoBindingNavigatorSaveItem.Image = CType(resources.GetObject("TbNomeProdutoBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.TbNomeProdutoBindingNavigatorSaveItem.Name = "TbNomeProdutoBindingNavigatorSaveItem"
        Me.TbNomeProdutoBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.TbNomeProdutoBindingNavigatorSaveItem.Text = "Save Data"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.ForeColor = System.Drawing.Color.White
        Label1.Location = New System.Drawing.Point(306, 471)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(117, 16)
        Label1.TabIndex = 44
        Label1.Text = "Grade / Numero:"
        '
        'txtGrade
        '
        Me.txtGrade.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtGrade.Enabled = False
        Me.txtGrade.Location = New System.Drawing.Point(310, 492)
        Me.txtGrade.Name = "txtGrade"
        Me.txtGrade.Size = New System.Drawing.Size(100, 23)
        Me.txtGrade.TabIndex = 45
        '
        'txtNotaFiscal
        '
        Me.txtNotaFiscal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNotaFiscal.Enabled = False
        Me.txtNotaFiscal.ForeColor = System.Drawing.Color.Red
        Me.txtNotaFiscal.Location = New System.Drawing.Point(536, 440)
        Me.txtNotaFiscal.Name = "txtNotaFiscal"
        Me.txtNotaFiscal.Size = New System.Drawing.Size(100, 23)
        Me.txtNotaFiscal.TabIndex = 72
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.ForeColor = System.Drawing.Color.White
        Label2.Location = New System.Drawing.Point(533, 419)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(87, 16)
        Label2.TabIndex = 72
        Label2.Text = "Nota Fiscal:"
        '
        'FrmCompraProduto
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1035, 535)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.txtGrade)
        Me.Controls.Add(Me.pcFoto)
        Me.Controls.Add(Me.ckCodBarras)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Foto)
        Me.Controls.Add(Me.txtLocalizarProduto)
        Me.Controls.Add(Me.txtimagem)
        Me.Controls.Add(Me.IdProdutoTextBox)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(IdNumeroLabel)
        Me.Controls.Add(IdNumeroLabel1)
        Me.Controls.Add(Me.IdNumeroTextBox)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "FrmCompraProduto"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Estoque"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.TbNomeProdutoDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pcFoto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Foto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TbNomeProdutoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TbNomeProdutoTableAdapter As WelroRen.DataSet17TableAdapters.WelroRenTbNomeProdutoTableAdapter
    Friend WithEvents TbNomeProdutoBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TbNomeProdutoBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ProdutoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CodigoBarrasTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DescricaoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FornecedorTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CategoriaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EstoqueInicialTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EmpresaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ValorTotalEstoqueTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MargemLucroPromocao1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents PrecoCustoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PrecoVendaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PrecoPromocaoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents QuantidadeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MargemLucroVenda1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents IdProdutoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents IdNumeroTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Foto As System.Windows.Forms.PictureBox
    Friend WithEvents txtimagem As System.Windows.Forms.TextBox
    Friend WithEvents ckbusca As System.Windows.Forms.CheckBox
    Friend WithEvents txtLocalizarProduto As System.Windows.Forms.TextBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents TbNomeProdutoDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ckCodBarras As System.Windows.Forms.CheckBox
    Friend WithEvents pcFoto As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txtdatacompra As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtNotaFiscal As System.Windows.Forms.TextBox
    Friend WithEvents txtGrade As System.Windows.Forms.TextBox
End Class
