<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmConsultaBancoCliente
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
        Me.components = New System.ComponentModel.Container()
        Dim IdNumeroLabel As System.Windows.Forms.Label
        Dim BancoLabel As System.Windows.Forms.Label
        Dim NumeroBancoLabel As System.Windows.Forms.Label
        Dim AgenciaLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmConsultaBancoCliente))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.IdNumeroTextBox = New System.Windows.Forms.TextBox()
        Me.TbBancoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet12 = New WelroRen.DataSet12()
        Me.BancoTextBox = New System.Windows.Forms.TextBox()
        Me.NumeroBancoTextBox = New System.Windows.Forms.TextBox()
        Me.AgenciaTextBox = New System.Windows.Forms.TextBox()
        Me.TbBancoDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TbBancoBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.TbBancoBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.FillByToolStrip = New System.Windows.Forms.ToolStrip()
        Me.BancoToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.BancoToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.TbBancoTableAdapter = New WelroRen.DataSet12TableAdapters.TbBancoTableAdapter()
        Me.TableAdapterManager = New WelroRen.DataSet12TableAdapters.TableAdapterManager()
        Me.Button2 = New System.Windows.Forms.Button()
        IdNumeroLabel = New System.Windows.Forms.Label()
        BancoLabel = New System.Windows.Forms.Label()
        NumeroBancoLabel = New System.Windows.Forms.Label()
        AgenciaLabel = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        CType(Me.TbBancoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbBancoDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbBancoBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TbBancoBindingNavigator.SuspendLayout()
        Me.FillByToolStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'IdNumeroLabel
        '
        IdNumeroLabel.AutoSize = True
        IdNumeroLabel.Location = New System.Drawing.Point(303, 3)
        IdNumeroLabel.Name = "IdNumeroLabel"
        IdNumeroLabel.Size = New System.Drawing.Size(58, 16)
        IdNumeroLabel.TabIndex = 1
        IdNumeroLabel.Text = "Código:"
        '
        'BancoLabel
        '
        BancoLabel.AutoSize = True
        BancoLabel.Location = New System.Drawing.Point(303, 48)
        BancoLabel.Name = "BancoLabel"
        BancoLabel.Size = New System.Drawing.Size(116, 16)
        BancoLabel.TabIndex = 3
        BancoLabel.Text = "Nome do Banco:"
        '
        'NumeroBancoLabel
        '
        NumeroBancoLabel.AutoSize = True
        NumeroBancoLabel.Location = New System.Drawing.Point(303, 93)
        NumeroBancoLabel.Name = "NumeroBancoLabel"
        NumeroBancoLabel.Size = New System.Drawing.Size(129, 16)
        NumeroBancoLabel.TabIndex = 5
        NumeroBancoLabel.Text = "Número do Banco:"
        '
        'AgenciaLabel
        '
        AgenciaLabel.AutoSize = True
        AgenciaLabel.Location = New System.Drawing.Point(303, 138)
        AgenciaLabel.Name = "AgenciaLabel"
        AgenciaLabel.Size = New System.Drawing.Size(141, 16)
        AgenciaLabel.TabIndex = 7
        AgenciaLabel.Text = "Número da Agência:"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(IdNumeroLabel)
        Me.Panel1.Controls.Add(Me.IdNumeroTextBox)
        Me.Panel1.Controls.Add(BancoLabel)
        Me.Panel1.Controls.Add(Me.BancoTextBox)
        Me.Panel1.Controls.Add(NumeroBancoLabel)
        Me.Panel1.Controls.Add(Me.NumeroBancoTextBox)
        Me.Panel1.Controls.Add(AgenciaLabel)
        Me.Panel1.Controls.Add(Me.AgenciaTextBox)
        Me.Panel1.Controls.Add(Me.TbBancoDataGridView)
        Me.Panel1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.Location = New System.Drawing.Point(12, 53)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(572, 233)
        Me.Panel1.TabIndex = 0
        '
        'IdNumeroTextBox
        '
        Me.IdNumeroTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IdNumeroTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbBancoBindingSource, "IdNumero", True))
        Me.IdNumeroTextBox.Location = New System.Drawing.Point(306, 22)
        Me.IdNumeroTextBox.Name = "IdNumeroTextBox"
        Me.IdNumeroTextBox.Size = New System.Drawing.Size(100, 23)
        Me.IdNumeroTextBox.TabIndex = 2
        '
        'TbBancoBindingSource
        '
        Me.TbBancoBindingSource.DataMember = "TbBanco"
        Me.TbBancoBindingSource.DataSource = Me.DataSet12
        '
        'DataSet12
        '
        Me.DataSet12.DataSetName = "DataSet12"
        Me.DataSet12.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BancoTextBox
        '
        Me.BancoTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BancoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbBancoBindingSource, "Banco", True))
        Me.BancoTextBox.Location = New System.Drawing.Point(306, 67)
        Me.BancoTextBox.Name = "BancoTextBox"
        Me.BancoTextBox.Size = New System.Drawing.Size(246, 23)
        Me.BancoTextBox.TabIndex = 4
        '
        'NumeroBancoTextBox
        '
        Me.NumeroBancoTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumeroBancoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbBancoBindingSource, "NumeroBanco", True))
        Me.NumeroBancoTextBox.Location = New System.Drawing.Point(306, 112)
        Me.NumeroBancoTextBox.Name = "NumeroBancoTextBox"
        Me.NumeroBancoTextBox.Size = New System.Drawing.Size(126, 23)
        Me.NumeroBancoTextBox.TabIndex = 6
        '
        'AgenciaTextBox
        '
        Me.AgenciaTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AgenciaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbBancoBindingSource, "Agencia", True))
        Me.AgenciaTextBox.Location = New System.Drawing.Point(306, 157)
        Me.AgenciaTextBox.Name = "AgenciaTextBox"
        Me.AgenciaTextBox.Size = New System.Drawing.Size(126, 23)
        Me.AgenciaTextBox.TabIndex = 8
        '
        'TbBancoDataGridView
        '
        Me.TbBancoDataGridView.AllowUserToAddRows = False
        Me.TbBancoDataGridView.AutoGenerateColumns = False
        Me.TbBancoDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TbBancoDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2})
        Me.TbBancoDataGridView.DataSource = Me.TbBancoBindingSource
        Me.TbBancoDataGridView.Location = New System.Drawing.Point(3, 3)
        Me.TbBancoDataGridView.Name = "TbBancoDataGridView"
        Me.TbBancoDataGridView.ReadOnly = True
        Me.TbBancoDataGridView.Size = New System.Drawing.Size(294, 220)
        Me.TbBancoDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Banco"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Banco"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 250
        '
        'TbBancoBindingNavigator
        '
        Me.TbBancoBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.TbBancoBindingNavigator.BindingSource = Me.TbBancoBindingSource
        Me.TbBancoBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TbBancoBindingNavigator.CountItemFormat = "de {0}"
        Me.TbBancoBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.TbBancoBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.TbBancoBindingNavigatorSaveItem})
        Me.TbBancoBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.TbBancoBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.TbBancoBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.TbBancoBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TbBancoBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.TbBancoBindingNavigator.Name = "TbBancoBindingNavigator"
        Me.TbBancoBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TbBancoBindingNavigator.Size = New System.Drawing.Size(584, 25)
        Me.TbBancoBindingNavigator.TabIndex = 1
        Me.TbBancoBindingNavigator.Text = "BindingNavigator1"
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
        'TbBancoBindingNavigatorSaveItem
        '
        Me.TbBancoBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TbBancoBindingNavigatorSaveItem.Image = CType(resources.GetObject("TbBancoBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.TbBancoBindingNavigatorSaveItem.Name = "TbBancoBindingNavigatorSaveItem"
        Me.TbBancoBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.TbBancoBindingNavigatorSaveItem.Text = "Save Data"
        '
        'FillByToolStrip
        '
        Me.FillByToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BancoToolStripLabel, Me.BancoToolStripTextBox, Me.FillByToolStripButton})
        Me.FillByToolStrip.Location = New System.Drawing.Point(0, 25)
        Me.FillByToolStrip.Name = "FillByToolStrip"
        Me.FillByToolStrip.Size = New System.Drawing.Size(584, 25)
        Me.FillByToolStrip.TabIndex = 2
        Me.FillByToolStrip.Text = "FillByToolStrip"
        '
        'BancoToolStripLabel
        '
        Me.BancoToolStripLabel.Name = "BancoToolStripLabel"
        Me.BancoToolStripLabel.Size = New System.Drawing.Size(45, 22)
        Me.BancoToolStripLabel.Text = "Buscar:"
        '
        'BancoToolStripTextBox
        '
        Me.BancoToolStripTextBox.Name = "BancoToolStripTextBox"
        Me.BancoToolStripTextBox.Size = New System.Drawing.Size(400, 25)
        '
        'FillByToolStripButton
        '
        Me.FillByToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.FillByToolStripButton.Image = My.Resources.Resources.lupa_20_20
        Me.FillByToolStripButton.Name = "FillByToolStripButton"
        Me.FillByToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.FillByToolStripButton.Text = "FillBy"
        '
        'TbBancoTableAdapter
        '
        Me.TbBancoTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.TbBancoTableAdapter = Me.TbBancoTableAdapter
        Me.TableAdapterManager.UpdateOrder = WelroRen.DataSet12TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Button2
        '
        Me.Button2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button2.Image = My.Resources.Resources.wqir2020
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button2.Location = New System.Drawing.Point(497, 292)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 62)
        Me.Button2.TabIndex = 10
        Me.Button2.Text = "Voltar"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button2.UseVisualStyleBackColor = True
        '
        'FrmConsultaBancoCliente
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(584, 358)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.FillByToolStrip)
        Me.Controls.Add(Me.TbBancoBindingNavigator)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmConsultaBancoCliente"
        Me.Text = "Consulta de Agência"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.TbBancoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbBancoDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbBancoBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TbBancoBindingNavigator.ResumeLayout(False)
        Me.TbBancoBindingNavigator.PerformLayout()
        Me.FillByToolStrip.ResumeLayout(False)
        Me.FillByToolStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents DataSet12 As WelroRen.DataSet12
    Friend WithEvents TbBancoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TbBancoTableAdapter As WelroRen.DataSet12TableAdapters.TbBancoTableAdapter
    Friend WithEvents TableAdapterManager As WelroRen.DataSet12TableAdapters.TableAdapterManager
    Friend WithEvents TbBancoBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents TbBancoBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents IdNumeroTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BancoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NumeroBancoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AgenciaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TbBancoDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FillByToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents BancoToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BancoToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents FillByToolStripButton As System.Windows.Forms.ToolStripButton

    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
