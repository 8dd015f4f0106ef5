<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmConsultaEmpresa
    Inherits System.Windows.Forms.Form

    'Descartar substituições de formulário para limpar a lista de componentes.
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

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim IdNumeroLabel As System.Windows.Forms.Label
        Dim CnpjLabel As System.Windows.Forms.Label
        Dim InsEstadualLabel As System.Windows.Forms.Label
        Dim NomeLabel As System.Windows.Forms.Label
        Dim EnderecoLabel As System.Windows.Forms.Label
        Dim BairroLabel As System.Windows.Forms.Label
        Dim CidadeLabel As System.Windows.Forms.Label
        Dim CepLabel As System.Windows.Forms.Label
        Dim UfLabel As System.Windows.Forms.Label
        Dim Telefone1Label As System.Windows.Forms.Label
        Dim Telefone2Label As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmConsultaEmpresa))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.IdNumeroTextBox = New System.Windows.Forms.TextBox()
        Me.TbEmpresaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet11 = New WelroRen.DataSet11()
        Me.CnpjTextBox = New System.Windows.Forms.TextBox()
        Me.InsEstadualTextBox = New System.Windows.Forms.TextBox()
        Me.NomeTextBox = New System.Windows.Forms.TextBox()
        Me.EnderecoTextBox = New System.Windows.Forms.TextBox()
        Me.BairroTextBox = New System.Windows.Forms.TextBox()
        Me.CidadeTextBox = New System.Windows.Forms.TextBox()
        Me.CepTextBox = New System.Windows.Forms.TextBox()
        Me.UfTextBox = New System.Windows.Forms.TextBox()
        Me.Telefone1TextBox = New System.Windows.Forms.TextBox()
        Me.Telefone2TextBox = New System.Windows.Forms.TextBox()
        Me.TbEmpresaDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TbEmpresaBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.TbEmpresaBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.FillByToolStrip = New System.Windows.Forms.ToolStrip()
        Me.NomeToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.NomeToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.TbEmpresaTableAdapter = New WelroRen.DataSet11TableAdapters.WelroRenTbEmpresaTableAdapter()
        Me.TableAdapterManager = New WelroRen.DataSet11TableAdapters.TableAdapterManager()
        Me.Button2 = New System.Windows.Forms.Button()
        IdNumeroLabel = New System.Windows.Forms.Label()
        CnpjLabel = New System.Windows.Forms.Label()
        InsEstadualLabel = New System.Windows.Forms.Label()
        NomeLabel = New System.Windows.Forms.Label()
        EnderecoLabel = New System.Windows.Forms.Label()
        BairroLabel = New System.Windows.Forms.Label()
        CidadeLabel = New System.Windows.Forms.Label()
        CepLabel = New System.Windows.Forms.Label()
        UfLabel = New System.Windows.Forms.Label()
        Telefone1Label = New System.Windows.Forms.Label()
        Telefone2Label = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        CType(Me.TbEmpresaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbEmpresaDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbEmpresaBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TbEmpresaBindingNavigator.SuspendLayout()
        Me.FillByToolStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'IdNumeroLabel
        '
        IdNumeroLabel.AutoSize = True
        IdNumeroLabel.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        IdNumeroLabel.Location = New System.Drawing.Point(248, 3)
        IdNumeroLabel.Name = "IdNumeroLabel"
        IdNumeroLabel.Size = New System.Drawing.Size(58, 16)
        IdNumeroLabel.TabIndex = 1
        IdNumeroLabel.Text = "Código:"
        '
        'CnpjLabel
        '
        CnpjLabel.AutoSize = True
        CnpjLabel.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CnpjLabel.Location = New System.Drawing.Point(337, 3)
        CnpjLabel.Name = "CnpjLabel"
        CnpjLabel.Size = New System.Drawing.Size(46, 16)
        CnpjLabel.TabIndex = 3
        CnpjLabel.Text = "CNPJ:"
        '
        'InsEstadualLabel
        '
        InsEstadualLabel.AutoSize = True
        InsEstadualLabel.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        InsEstadualLabel.Location = New System.Drawing.Point(478, 3)
        InsEstadualLabel.Name = "InsEstadualLabel"
        InsEstadualLabel.Size = New System.Drawing.Size(108, 16)
        InsEstadualLabel.TabIndex = 5
        InsEstadualLabel.Text = "Insc. Estadual:"
        '
        'NomeLabel
        '
        NomeLabel.AutoSize = True
        NomeLabel.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NomeLabel.Location = New System.Drawing.Point(250, 48)
        NomeLabel.Name = "NomeLabel"
        NomeLabel.Size = New System.Drawing.Size(50, 16)
        NomeLabel.TabIndex = 7
        NomeLabel.Text = "Nome:"
        '
        'EnderecoLabel
        '
        EnderecoLabel.AutoSize = True
        EnderecoLabel.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EnderecoLabel.Location = New System.Drawing.Point(249, 93)
        EnderecoLabel.Name = "EnderecoLabel"
        EnderecoLabel.Size = New System.Drawing.Size(75, 16)
        EnderecoLabel.TabIndex = 9
        EnderecoLabel.Text = "Endereço:"
        '
        'BairroLabel
        '
        BairroLabel.AutoSize = True
        BairroLabel.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        BairroLabel.Location = New System.Drawing.Point(250, 138)
        BairroLabel.Name = "BairroLabel"
        BairroLabel.Size = New System.Drawing.Size(51, 16)
        BairroLabel.TabIndex = 11
        BairroLabel.Text = "Bairro:"
        '
        'CidadeLabel
        '
        CidadeLabel.AutoSize = True
        CidadeLabel.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CidadeLabel.Location = New System.Drawing.Point(249, 180)
        CidadeLabel.Name = "CidadeLabel"
        CidadeLabel.Size = New System.Drawing.Size(58, 16)
        CidadeLabel.TabIndex = 13
        CidadeLabel.Text = "Cidade:"
        '
        'CepLabel
        '
        CepLabel.AutoSize = True
        CepLabel.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CepLabel.Location = New System.Drawing.Point(466, 138)
        CepLabel.Name = "CepLabel"
        CepLabel.Size = New System.Drawing.Size(39, 16)
        CepLabel.TabIndex = 15
        CepLabel.Text = "CEP:"
        '
        'UfLabel
        '
        UfLabel.AutoSize = True
        UfLabel.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UfLabel.Location = New System.Drawing.Point(466, 180)
        UfLabel.Name = "UfLabel"
        UfLabel.Size = New System.Drawing.Size(31, 16)
        UfLabel.TabIndex = 17
        UfLabel.Text = "UF:"
        '
        'Telefone1Label
        '
        Telefone1Label.AutoSize = True
        Telefone1Label.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Telefone1Label.Location = New System.Drawing.Point(253, 225)
        Telefone1Label.Name = "Telefone1Label"
        Telefone1Label.Size = New System.Drawing.Size(77, 16)
        Telefone1Label.TabIndex = 19
        Telefone1Label.Text = "Comercial:"
        '
        'Telefone2Label
        '
        Telefone2Label.AutoSize = True
        Telefone2Label.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Telefone2Label.Location = New System.Drawing.Point(428, 225)
        Telefone2Label.Name = "Telefone2Label"
        Telefone2Label.Size = New System.Drawing.Size(58, 16)
        Telefone2Label.TabIndex = 21
        Telefone2Label.Text = "Celular:"
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(IdNumeroLabel)
        Me.Panel1.Controls.Add(Me.IdNumeroTextBox)
        Me.Panel1.Controls.Add(CnpjLabel)
        Me.Panel1.Controls.Add(Me.CnpjTextBox)
        Me.Panel1.Controls.Add(InsEstadualLabel)
        Me.Panel1.Controls.Add(Me.InsEstadualTextBox)
        Me.Panel1.Controls.Add(NomeLabel)
        Me.Panel1.Controls.Add(Me.NomeTextBox)
        Me.Panel1.Controls.Add(EnderecoLabel)
        Me.Panel1.Controls.Add(Me.EnderecoTextBox)
        Me.Panel1.Controls.Add(BairroLabel)
        Me.Panel1.Controls.Add(Me.BairroTextBox)
        Me.Panel1.Controls.Add(CidadeLabel)
        Me.Panel1.Controls.Add(Me.CidadeTextBox)
        Me.Panel1.Controls.Add(CepLabel)
        Me.Panel1.Controls.Add(Me.CepTextBox)
        Me.Panel1.Controls.Add(UfLabel)
        Me.Panel1.Controls.Add(Me.UfTextBox)
        Me.Panel1.Controls.Add(Telefone1Label)
        Me.Panel1.Controls.Add(Me.Telefone1TextBox)
        Me.Panel1.Controls.Add(Telefone2Label)
        Me.Panel1.Controls.Add(Me.Telefone2TextBox)
        Me.Panel1.Controls.Add(Me.TbEmpresaDataGridView)
        Me.Panel1.Location = New System.Drawing.Point(13, 53)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(593, 279)
        Me.Panel1.TabIndex = 0
        '
        'IdNumeroTextBox
        '
        Me.IdNumeroTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IdNumeroTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbEmpresaBindingSource, "IdNumero", True))
        Me.IdNumeroTextBox.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IdNumeroTextBox.Location = New System.Drawing.Point(251, 22)
        Me.IdNumeroTextBox.Name = "IdNumeroTextBox"
        Me.IdNumeroTextBox.Size = New System.Drawing.Size(83, 23)
        Me.IdNumeroTextBox.TabIndex = 2
        '
        'TbEmpresaBindingSource
        '
        Me.TbEmpresaBindingSource.DataMember = "TbEmpresa"
        Me.TbEmpresaBindingSource.DataSource = Me.DataSet11
        '
        'DataSet11
        '
        Me.DataSet11.DataSetName = "DataSet11"
        Me.DataSet11.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CnpjTextBox
        '
        Me.CnpjTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CnpjTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbEmpresaBindingSource, "cnpj", True))
        Me.CnpjTextBox.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CnpjTextBox.Location = New System.Drawing.Point(340, 22)
        Me.CnpjTextBox.Name = "CnpjTextBox"
        Me.CnpjTextBox.Size = New System.Drawing.Size(135, 23)
        Me.CnpjTextBox.TabIndex = 4
        '
        'InsEstadualTextBox
        '
        Me.InsEstadualTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InsEstadualTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbEmpresaBindingSource, "InsEstadual", True))
        Me.InsEstadualTextBox.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsEstadualTextBox.Location = New System.Drawing.Point(481, 22)
        Me.InsEstadualTextBox.Name = "InsEstadualTextBox"
        Me.InsEstadualTextBox.Size = New System.Drawing.Size(107, 23)
        Me.InsEstadualTextBox.TabIndex = 6
        '
        'NomeTextBox
        '
        Me.NomeTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NomeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbEmpresaBindingSource, "Nome", True))
        Me.NomeTextBox.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NomeTextBox.Location = New System.Drawing.Point(251, 67)
        Me.NomeTextBox.Name = "NomeTextBox"
        Me.NomeTextBox.Size = New System.Drawing.Size(337, 23)
        Me.NomeTextBox.TabIndex = 8
        '
        'EnderecoTextBox
        '
        Me.EnderecoTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EnderecoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbEmpresaBindingSource, "endereco", True))
        Me.EnderecoTextBox.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EnderecoTextBox.Location = New System.Drawing.Point(251, 112)
        Me.EnderecoTextBox.Name = "EnderecoTextBox"
        Me.EnderecoTextBox.Size = New System.Drawing.Size(337, 23)
        Me.EnderecoTextBox.TabIndex = 10
        '
        'BairroTextBox
        '
        Me.BairroTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BairroTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbEmpresaBindingSource, "bairro", True))
        Me.BairroTextBox.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BairroTextBox.Location = New System.Drawing.Point(251, 154)
        Me.BairroTextBox.Name = "BairroTextBox"
        Me.BairroTextBox.Size = New System.Drawing.Size(212, 23)
        Me.BairroTextBox.TabIndex = 12
        '
        'CidadeTextBox
        '
        Me.CidadeTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CidadeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbEmpresaBindingSource, "cidade", True))
        Me.CidadeTextBox.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CidadeTextBox.Location = New System.Drawing.Point(251, 199)
        Me.CidadeTextBox.Name = "CidadeTextBox"
        Me.CidadeTextBox.Size = New System.Drawing.Size(212, 23)
        Me.CidadeTextBox.TabIndex = 14
        '
        'CepTextBox
        '
        Me.CepTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CepTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbEmpresaBindingSource, "cep", True))
        Me.CepTextBox.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CepTextBox.Location = New System.Drawing.Point(469, 154)
        Me.CepTextBox.Name = "CepTextBox"
        Me.CepTextBox.Size = New System.Drawing.Size(118, 23)
        Me.CepTextBox.TabIndex = 16
        '
        'UfTextBox
        '
        Me.UfTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.UfTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbEmpresaBindingSource, "uf", True))
        Me.UfTextBox.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UfTextBox.Location = New System.Drawing.Point(469, 200)
        Me.UfTextBox.Name = "UfTextBox"
        Me.UfTextBox.Size = New System.Drawing.Size(118, 23)
        Me.UfTextBox.TabIndex = 18
        '
        'Telefone1TextBox
        '
        Me.Telefone1TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Telefone1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbEmpresaBindingSource, "telefone1", True))
        Me.Telefone1TextBox.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Telefone1TextBox.Location = New System.Drawing.Point(252, 244)
        Me.Telefone1TextBox.Name = "Telefone1TextBox"
        Me.Telefone1TextBox.Size = New System.Drawing.Size(170, 23)
        Me.Telefone1TextBox.TabIndex = 20
        '
        'Telefone2TextBox
        '
        Me.Telefone2TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Telefone2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbEmpresaBindingSource, "telefone2", True))
        Me.Telefone2TextBox.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Telefone2TextBox.Location = New System.Drawing.Point(428, 244)
        Me.Telefone2TextBox.Name = "Telefone2TextBox"
        Me.Telefone2TextBox.Size = New System.Drawing.Size(158, 23)
        Me.Telefone2TextBox.TabIndex = 22
        '
        'TbEmpresaDataGridView
        '
        Me.TbEmpresaDataGridView.AllowUserToAddRows = False
        Me.TbEmpresaDataGridView.AutoGenerateColumns = False
        Me.TbEmpresaDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TbEmpresaDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn4})
        Me.TbEmpresaDataGridView.DataSource = Me.TbEmpresaBindingSource
        Me.TbEmpresaDataGridView.Location = New System.Drawing.Point(3, 3)
        Me.TbEmpresaDataGridView.Name = "TbEmpresaDataGridView"
        Me.TbEmpresaDataGridView.Size = New System.Drawing.Size(240, 264)
        Me.TbEmpresaDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Nome"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Nome"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Width = 200
        '
        'TbEmpresaBindingNavigator
        '
        Me.TbEmpresaBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.TbEmpresaBindingNavigator.BindingSource = Me.TbEmpresaBindingSource
        Me.TbEmpresaBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TbEmpresaBindingNavigator.CountItemFormat = "de {0}"
        Me.TbEmpresaBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.TbEmpresaBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.TbEmpresaBindingNavigatorSaveItem})
        Me.TbEmpresaBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.TbEmpresaBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.TbEmpresaBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.TbEmpresaBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TbEmpresaBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.TbEmpresaBindingNavigator.Name = "TbEmpresaBindingNavigator"
        Me.TbEmpresaBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TbEmpresaBindingNavigator.Size = New System.Drawing.Size(618, 25)
        Me.TbEmpresaBindingNavigator.TabIndex = 1
        Me.TbEmpresaBindingNavigator.Text = "BindingNavigator1"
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
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(37, 22)
        Me.BindingNavigatorCountItem.Text = "de {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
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
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'TbEmpresaBindingNavigatorSaveItem
        '
        Me.TbEmpresaBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TbEmpresaBindingNavigatorSaveItem.Image = CType(resources.GetObject("TbEmpresaBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.TbEmpresaBindingNavigatorSaveItem.Name = "TbEmpresaBindingNavigatorSaveItem"
        Me.TbEmpresaBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.TbEmpresaBindingNavigatorSaveItem.Text = "Save Data"
        '
        'FillByToolStrip
        '
        Me.FillByToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NomeToolStripLabel, Me.NomeToolStripTextBox, Me.FillByToolStripButton})
        Me.FillByToolStrip.Location = New System.Drawing.Point(0, 25)
        Me.FillByToolStrip.Name = "FillByToolStrip"
        Me.FillByToolStrip.Size = New System.Drawing.Size(618, 25)
        Me.FillByToolStrip.TabIndex = 2
        Me.FillByToolStrip.Text = "FillByToolStrip"
        '
        'NomeToolStripLabel
        '
        Me.NomeToolStripLabel.Name = "NomeToolStripLabel"
        Me.NomeToolStripLabel.Size = New System.Drawing.Size(45, 22)
        Me.NomeToolStripLabel.Text = "Buscar:"
        '
        'NomeToolStripTextBox
        '
        Me.NomeToolStripTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NomeToolStripTextBox.Name = "NomeToolStripTextBox"
        Me.NomeToolStripTextBox.Size = New System.Drawing.Size(400, 25)
        '
        'FillByToolStripButton
        '
        Me.FillByToolStripButton.Image = Global.WelroRen.My.Resources.Resources.lupa_20_20
        Me.FillByToolStripButton.Name = "FillByToolStripButton"
        Me.FillByToolStripButton.Size = New System.Drawing.Size(23, 22)
        '
        'TbEmpresaTableAdapter
        '
        Me.TbEmpresaTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.WelroRenTbEmpresaTableAdapter = Me.TbEmpresaTableAdapter
        Me.TableAdapterManager.UpdateOrder = WelroRen.DataSet11TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Button2
        '
        Me.Button2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button2.Image = Global.WelroRen.My.Resources.Resources.wqir2020
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button2.Location = New System.Drawing.Point(531, 342)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 62)
        Me.Button2.TabIndex = 18
        Me.Button2.Text = "Voltar"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button2.UseVisualStyleBackColor = True
        '
        'FrmConsultaEmpresa
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(618, 408)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.FillByToolStrip)
        Me.Controls.Add(Me.TbEmpresaBindingNavigator)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmConsultaEmpresa"
        Me.Text = "Empresa"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.TbEmpresaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbEmpresaDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbEmpresaBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TbEmpresaBindingNavigator.ResumeLayout(False)
        Me.TbEmpresaBindingNavigator.PerformLayout()
        Me.FillByToolStrip.ResumeLayout(False)
        Me.FillByToolStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents DataSet11 As DataSet11
    Friend WithEvents TbEmpresaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TbEmpresaTableAdapter As DataSet11TableAdapters.WelroRenTbEmpresaTableAdapter
    Friend WithEvents TableAdapterManager As DataSet11TableAdapters.TableAdapterManager
    Friend WithEvents TbEmpresaBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents TbEmpresaBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents TbEmpresaDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents FillByToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents NomeToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents NomeToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents FillByToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents IdNumeroTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CnpjTextBox As System.Windows.Forms.TextBox
    Friend WithEvents InsEstadualTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NomeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EnderecoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BairroTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CidadeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CepTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UfTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Telefone1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Telefone2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
