<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmBaixaContaPagar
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
        Dim DescricaoContaLabel As System.Windows.Forms.Label
        Dim PlanodeContasLabel As System.Windows.Forms.Label
        Dim ValorContaLabel As System.Windows.Forms.Label
        Dim StatusContaLabel As System.Windows.Forms.Label
        Dim DataVencimentoLabel As System.Windows.Forms.Label
        Dim DataCadastramentoLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmBaixaContaPagar))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.DataVencimentoTextBox = New System.Windows.Forms.TextBox()
        Me.IdNumeroTextBox = New System.Windows.Forms.TextBox()
        Me.DescricaoContaTextBox = New System.Windows.Forms.TextBox()
        Me.PlanodeContasTextBox = New System.Windows.Forms.TextBox()
        Me.ValorContaTextBox = New System.Windows.Forms.TextBox()
        Me.StatusContaTextBox = New System.Windows.Forms.TextBox()
        Me.TbContasPagarDataGridView = New System.Windows.Forms.DataGridView()
        Me.TbContasPagarBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.TbContasPagarBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.DataCadastramentoTextBox = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Data1ToolStripTextBox = New System.Windows.Forms.DateTimePicker()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.TbContasPagarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsBaixaContasPagar = New WelroRen.DsBaixaContasPagar()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TbContasPagarTableAdapter = New WelroRen.DsBaixaContasPagarTableAdapters.TbContasPagarTableAdapter()
        Me.TableAdapterManager = New WelroRen.DsBaixaContasPagarTableAdapters.TableAdapterManager()
        IdNumeroLabel = New System.Windows.Forms.Label()
        DescricaoContaLabel = New System.Windows.Forms.Label()
        PlanodeContasLabel = New System.Windows.Forms.Label()
        ValorContaLabel = New System.Windows.Forms.Label()
        StatusContaLabel = New System.Windows.Forms.Label()
        DataVencimentoLabel = New System.Windows.Forms.Label()
        DataCadastramentoLabel = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        CType(Me.TbContasPagarDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbContasPagarBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TbContasPagarBindingNavigator.SuspendLayout()
        CType(Me.TbContasPagarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsBaixaContasPagar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'IdNumeroLabel
        '
        IdNumeroLabel.AutoSize = True
        IdNumeroLabel.Location = New System.Drawing.Point(257, 12)
        IdNumeroLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        IdNumeroLabel.Name = "IdNumeroLabel"
        IdNumeroLabel.Size = New System.Drawing.Size(56, 14)
        IdNumeroLabel.TabIndex = 1
        IdNumeroLabel.Text = "Codigo:"
        '
        'DescricaoContaLabel
        '
        DescricaoContaLabel.AutoSize = True
        DescricaoContaLabel.Location = New System.Drawing.Point(257, 54)
        DescricaoContaLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        DescricaoContaLabel.Name = "DescricaoContaLabel"
        DescricaoContaLabel.Size = New System.Drawing.Size(114, 14)
        DescricaoContaLabel.TabIndex = 9
        DescricaoContaLabel.Text = "Descricao Conta:"
        '
        'PlanodeContasLabel
        '
        PlanodeContasLabel.AutoSize = True
        PlanodeContasLabel.Location = New System.Drawing.Point(257, 96)
        PlanodeContasLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        PlanodeContasLabel.Name = "PlanodeContasLabel"
        PlanodeContasLabel.Size = New System.Drawing.Size(112, 14)
        PlanodeContasLabel.TabIndex = 11
        PlanodeContasLabel.Text = "Planode Contas:"
        '
        'ValorContaLabel
        '
        ValorContaLabel.AutoSize = True
        ValorContaLabel.Location = New System.Drawing.Point(257, 138)
        ValorContaLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        ValorContaLabel.Name = "ValorContaLabel"
        ValorContaLabel.Size = New System.Drawing.Size(86, 14)
        ValorContaLabel.TabIndex = 13
        ValorContaLabel.Text = "Valor Conta:"
        '
        'StatusContaLabel
        '
        StatusContaLabel.AutoSize = True
        StatusContaLabel.Location = New System.Drawing.Point(257, 228)
        StatusContaLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        StatusContaLabel.Name = "StatusContaLabel"
        StatusContaLabel.Size = New System.Drawing.Size(95, 14)
        StatusContaLabel.TabIndex = 25
        StatusContaLabel.Text = "Status Conta:"
        '
        'DataVencimentoLabel
        '
        DataVencimentoLabel.AutoSize = True
        DataVencimentoLabel.Location = New System.Drawing.Point(258, 182)
        DataVencimentoLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        DataVencimentoLabel.Name = "DataVencimentoLabel"
        DataVencimentoLabel.Size = New System.Drawing.Size(119, 14)
        DataVencimentoLabel.TabIndex = 26
        DataVencimentoLabel.Text = "Data Vencimento:"
        '
        'DataCadastramentoLabel
        '
        DataCadastramentoLabel.AutoSize = True
        DataCadastramentoLabel.Location = New System.Drawing.Point(249, 348)
        DataCadastramentoLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        DataCadastramentoLabel.Name = "DataCadastramentoLabel"
        DataCadastramentoLabel.Size = New System.Drawing.Size(144, 14)
        DataCadastramentoLabel.TabIndex = 7
        DataCadastramentoLabel.Text = "Data Cadastramento:"
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(DataVencimentoLabel)
        Me.Panel1.Controls.Add(Me.DataVencimentoTextBox)
        Me.Panel1.Controls.Add(IdNumeroLabel)
        Me.Panel1.Controls.Add(Me.IdNumeroTextBox)
        Me.Panel1.Controls.Add(DescricaoContaLabel)
        Me.Panel1.Controls.Add(Me.DescricaoContaTextBox)
        Me.Panel1.Controls.Add(PlanodeContasLabel)
        Me.Panel1.Controls.Add(Me.PlanodeContasTextBox)
        Me.Panel1.Controls.Add(ValorContaLabel)
        Me.Panel1.Controls.Add(Me.ValorContaTextBox)
        Me.Panel1.Controls.Add(StatusContaLabel)
        Me.Panel1.Controls.Add(Me.StatusContaTextBox)
        Me.Panel1.Controls.Add(Me.TbContasPagarDataGridView)
        Me.Panel1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.Location = New System.Drawing.Point(9, 63)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(631, 278)
        Me.Panel1.TabIndex = 0
        '
        'DataVencimentoTextBox
        '
        Me.DataVencimentoTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DataVencimentoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbContasPagarBindingSource, "DataVencimento", True))
        Me.DataVencimentoTextBox.Location = New System.Drawing.Point(262, 200)
        Me.DataVencimentoTextBox.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.DataVencimentoTextBox.Name = "DataVencimentoTextBox"
        Me.DataVencimentoTextBox.Size = New System.Drawing.Size(138, 22)
        Me.DataVencimentoTextBox.TabIndex = 27
        '
        'IdNumeroTextBox
        '
        Me.IdNumeroTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IdNumeroTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbContasPagarBindingSource, "IdNumero", True))
        Me.IdNumeroTextBox.Location = New System.Drawing.Point(261, 29)
        Me.IdNumeroTextBox.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.IdNumeroTextBox.Name = "IdNumeroTextBox"
        Me.IdNumeroTextBox.Size = New System.Drawing.Size(77, 22)
        Me.IdNumeroTextBox.TabIndex = 2
        '
        'DescricaoContaTextBox
        '
        Me.DescricaoContaTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DescricaoContaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbContasPagarBindingSource, "DescricaoConta", True))
        Me.DescricaoContaTextBox.Location = New System.Drawing.Point(261, 71)
        Me.DescricaoContaTextBox.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.DescricaoContaTextBox.Name = "DescricaoContaTextBox"
        Me.DescricaoContaTextBox.Size = New System.Drawing.Size(356, 22)
        Me.DescricaoContaTextBox.TabIndex = 10
        '
        'PlanodeContasTextBox
        '
        Me.PlanodeContasTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PlanodeContasTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbContasPagarBindingSource, "PlanodeContas", True))
        Me.PlanodeContasTextBox.Location = New System.Drawing.Point(261, 113)
        Me.PlanodeContasTextBox.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.PlanodeContasTextBox.Name = "PlanodeContasTextBox"
        Me.PlanodeContasTextBox.Size = New System.Drawing.Size(356, 22)
        Me.PlanodeContasTextBox.TabIndex = 12
        '
        'ValorContaTextBox
        '
        Me.ValorContaTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValorContaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbContasPagarBindingSource, "ValorConta", True))
        Me.ValorContaTextBox.Location = New System.Drawing.Point(261, 155)
        Me.ValorContaTextBox.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.ValorContaTextBox.Name = "ValorContaTextBox"
        Me.ValorContaTextBox.Size = New System.Drawing.Size(181, 22)
        Me.ValorContaTextBox.TabIndex = 14
        '
        'StatusContaTextBox
        '
        Me.StatusContaTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StatusContaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbContasPagarBindingSource, "StatusConta", True))
        Me.StatusContaTextBox.Location = New System.Drawing.Point(261, 247)
        Me.StatusContaTextBox.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.StatusContaTextBox.Name = "StatusContaTextBox"
        Me.StatusContaTextBox.Size = New System.Drawing.Size(217, 22)
        Me.StatusContaTextBox.TabIndex = 26
        '
        'TbContasPagarDataGridView
        '
        Me.TbContasPagarDataGridView.AllowUserToAddRows = False
        Me.TbContasPagarDataGridView.AllowUserToDeleteRows = False
        Me.TbContasPagarDataGridView.AutoGenerateColumns = False
        Me.TbContasPagarDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TbContasPagarDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn5})
        Me.TbContasPagarDataGridView.DataSource = Me.TbContasPagarBindingSource
        Me.TbContasPagarDataGridView.Location = New System.Drawing.Point(4, 12)
        Me.TbContasPagarDataGridView.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TbContasPagarDataGridView.Name = "TbContasPagarDataGridView"
        Me.TbContasPagarDataGridView.ReadOnly = True
        Me.TbContasPagarDataGridView.Size = New System.Drawing.Size(248, 257)
        Me.TbContasPagarDataGridView.TabIndex = 0
        '
        'TbContasPagarBindingNavigator
        '
        Me.TbContasPagarBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.TbContasPagarBindingNavigator.BindingSource = Me.TbContasPagarBindingSource
        Me.TbContasPagarBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TbContasPagarBindingNavigator.CountItemFormat = "de {0}"
        Me.TbContasPagarBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.TbContasPagarBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.TbContasPagarBindingNavigatorSaveItem})
        Me.TbContasPagarBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.TbContasPagarBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.TbContasPagarBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.TbContasPagarBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TbContasPagarBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.TbContasPagarBindingNavigator.Name = "TbContasPagarBindingNavigator"
        Me.TbContasPagarBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TbContasPagarBindingNavigator.Size = New System.Drawing.Size(660, 25)
        Me.TbContasPagarBindingNavigator.TabIndex = 1
        Me.TbContasPagarBindingNavigator.Text = "BindingNavigator1"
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
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(65, 23)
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
        'TbContasPagarBindingNavigatorSaveItem
        '
        Me.TbContasPagarBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TbContasPagarBindingNavigatorSaveItem.Image = CType(resources.GetObject("TbContasPagarBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.TbContasPagarBindingNavigatorSaveItem.Name = "TbContasPagarBindingNavigatorSaveItem"
        Me.TbContasPagarBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.TbContasPagarBindingNavigatorSaveItem.Text = "Save Data"
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Image = My.Resources.Resources.CHECKMRK
        Me.Button1.Location = New System.Drawing.Point(15, 349)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(115, 58)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Pagamento"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button2.Image = My.Resources.Resources.wqir2020
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button2.Location = New System.Drawing.Point(537, 348)
        Me.Button2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(100, 59)
        Me.Button2.TabIndex = 7
        Me.Button2.Text = "Voltar"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button2.UseVisualStyleBackColor = True
        '
        'DataCadastramentoTextBox
        '
        Me.DataCadastramentoTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DataCadastramentoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbContasPagarBindingSource, "DataCadastramento", True))
        Me.DataCadastramentoTextBox.Location = New System.Drawing.Point(237, 365)
        Me.DataCadastramentoTextBox.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.DataCadastramentoTextBox.Name = "DataCadastramentoTextBox"
        Me.DataCadastramentoTextBox.Size = New System.Drawing.Size(173, 22)
        Me.DataCadastramentoTextBox.TabIndex = 8
        Me.DataCadastramentoTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(158, 37)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(82, 14)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = "Data Inicial:"
        '
        'Data1ToolStripTextBox
        '
        Me.Data1ToolStripTextBox.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Data1ToolStripTextBox.Location = New System.Drawing.Point(252, 36)
        Me.Data1ToolStripTextBox.Name = "Data1ToolStripTextBox"
        Me.Data1ToolStripTextBox.Size = New System.Drawing.Size(200, 22)
        Me.Data1ToolStripTextBox.TabIndex = 13
        '
        'Button3
        '
        Me.Button3.Image = My.Resources.Resources.lupa_20_20
        Me.Button3.Location = New System.Drawing.Point(458, 33)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(30, 23)
        Me.Button3.TabIndex = 15
        Me.Button3.UseVisualStyleBackColor = True
        '
        'TbContasPagarBindingSource
        '
        Me.TbContasPagarBindingSource.DataMember = "TbContasPagar"
        Me.TbContasPagarBindingSource.DataSource = Me.DsBaixaContasPagar
        '
        'DsBaixaContasPagar
        '
        Me.DsBaixaContasPagar.DataSetName = "DsBaixaContasPagar"
        Me.DsBaixaContasPagar.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "DescricaoConta"
        Me.DataGridViewTextBoxColumn5.HeaderText = "DescricaoConta"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 200
        '
        'TbContasPagarTableAdapter
        '
        Me.TbContasPagarTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.TbContasPagarTableAdapter = Me.TbContasPagarTableAdapter
        Me.TableAdapterManager.UpdateOrder = WelroRen.DsBaixaContasPagarTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'FrmBaixaContaPagar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(660, 416)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Data1ToolStripTextBox)
        Me.Controls.Add(DataCadastramentoLabel)
        Me.Controls.Add(Me.DataCadastramentoTextBox)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TbContasPagarBindingNavigator)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Name = "FrmBaixaContaPagar"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Baixar Conta a Pagar"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.TbContasPagarDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbContasPagarBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TbContasPagarBindingNavigator.ResumeLayout(False)
        Me.TbContasPagarBindingNavigator.PerformLayout()
        CType(Me.TbContasPagarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsBaixaContasPagar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents DsBaixaContasPagar As WelroRen.DsBaixaContasPagar
    Friend WithEvents TbContasPagarBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TbContasPagarTableAdapter As WelroRen.DsBaixaContasPagarTableAdapters.TbContasPagarTableAdapter
    Friend WithEvents TableAdapterManager As WelroRen.DsBaixaContasPagarTableAdapters.TableAdapterManager
    Friend WithEvents TbContasPagarBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents TbContasPagarBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents IdNumeroTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DescricaoContaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PlanodeContasTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ValorContaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StatusContaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TbContasPagarDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents DataVencimentoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DataCadastramentoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Data1ToolStripTextBox As System.Windows.Forms.DateTimePicker
    Friend WithEvents Button3 As System.Windows.Forms.Button
End Class
