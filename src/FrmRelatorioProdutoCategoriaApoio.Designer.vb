<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmRelatorioProdutoCategoriaApoio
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
        Dim CategoriaProdutoLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmRelatorioProdutoCategoriaApoio))
        Me.DataSet15 = New WelroRen.DataSet15()
        Me.TbCategoriaProdutoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TbCategoriaProdutoTableAdapter = New WelroRen.DataSet15TableAdapters.WelroRenTbCategoriaProdutoTableAdapter()
        Me.TableAdapterManager = New WelroRen.DataSet15TableAdapters.TableAdapterManager()
        Me.TbCategoriaProdutoBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.TbCategoriaProdutoBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.TbCategoriaProdutoDataGridView = New System.Windows.Forms.DataGridView()
        Me.CategoriaProdutoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CategoriaProdutoTextBox = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        CategoriaProdutoLabel = New System.Windows.Forms.Label()
        CType(Me.DataSet15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbCategoriaProdutoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbCategoriaProdutoBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TbCategoriaProdutoBindingNavigator.SuspendLayout()
        CType(Me.TbCategoriaProdutoDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CategoriaProdutoLabel
        '
        CategoriaProdutoLabel.AutoSize = True
        CategoriaProdutoLabel.Location = New System.Drawing.Point(263, 36)
        CategoriaProdutoLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        CategoriaProdutoLabel.Name = "CategoriaProdutoLabel"
        CategoriaProdutoLabel.Size = New System.Drawing.Size(154, 16)
        CategoriaProdutoLabel.TabIndex = 2
        CategoriaProdutoLabel.Text = "Categoria do Produto:"
        '
        'DataSet15
        '
        Me.DataSet15.DataSetName = "DataSet15"
        Me.DataSet15.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TbCategoriaProdutoBindingSource
        '
        Me.TbCategoriaProdutoBindingSource.DataMember = "TbCategoriaProduto"
        Me.TbCategoriaProdutoBindingSource.DataSource = Me.DataSet15
        '
        'TbCategoriaProdutoTableAdapter
        '
        Me.TbCategoriaProdutoTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.WelroRenTbCategoriaProdutoTableAdapter = Me.TbCategoriaProdutoTableAdapter
        Me.TableAdapterManager.UpdateOrder = WelroRen.DataSet15TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'TbCategoriaProdutoBindingNavigator
        '
        Me.TbCategoriaProdutoBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.TbCategoriaProdutoBindingNavigator.BindingSource = Me.TbCategoriaProdutoBindingSource
        Me.TbCategoriaProdutoBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TbCategoriaProdutoBindingNavigator.CountItemFormat = "de {0}"
        Me.TbCategoriaProdutoBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.TbCategoriaProdutoBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.TbCategoriaProdutoBindingNavigatorSaveItem})
        Me.TbCategoriaProdutoBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.TbCategoriaProdutoBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.TbCategoriaProdutoBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.TbCategoriaProdutoBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TbCategoriaProdutoBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.TbCategoriaProdutoBindingNavigator.Name = "TbCategoriaProdutoBindingNavigator"
        Me.TbCategoriaProdutoBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TbCategoriaProdutoBindingNavigator.Size = New System.Drawing.Size(435, 25)
        Me.TbCategoriaProdutoBindingNavigator.TabIndex = 0
        Me.TbCategoriaProdutoBindingNavigator.Text = "BindingNavigator1"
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
        Me.BindingNavigatorCountItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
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
        Me.BindingNavigatorDeleteItem.Visible = False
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
        'TbCategoriaProdutoBindingNavigatorSaveItem
        '
        Me.TbCategoriaProdutoBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TbCategoriaProdutoBindingNavigatorSaveItem.Image = CType(resources.GetObject("TbCategoriaProdutoBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.TbCategoriaProdutoBindingNavigatorSaveItem.Name = "TbCategoriaProdutoBindingNavigatorSaveItem"
        Me.TbCategoriaProdutoBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.TbCategoriaProdutoBindingNavigatorSaveItem.Text = "Save Data"
        Me.TbCategoriaProdutoBindingNavigatorSaveItem.Visible = False
        '
        'TbCategoriaProdutoDataGridView
        '
        Me.TbCategoriaProdutoDataGridView.AllowUserToAddRows = False
        Me.TbCategoriaProdutoDataGridView.AutoGenerateColumns = False
        Me.TbCategoriaProdutoDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TbCategoriaProdutoDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CategoriaProdutoDataGridViewTextBoxColumn})
        Me.TbCategoriaProdutoDataGridView.DataSource = Me.TbCategoriaProdutoBindingSource
        Me.TbCategoriaProdutoDataGridView.Location = New System.Drawing.Point(16, 34)
        Me.TbCategoriaProdutoDataGridView.Margin = New System.Windows.Forms.Padding(4)
        Me.TbCategoriaProdutoDataGridView.Name = "TbCategoriaProdutoDataGridView"
        Me.TbCategoriaProdutoDataGridView.Size = New System.Drawing.Size(243, 271)
        Me.TbCategoriaProdutoDataGridView.TabIndex = 1
        '
        'CategoriaProdutoDataGridViewTextBoxColumn
        '
        Me.CategoriaProdutoDataGridViewTextBoxColumn.DataPropertyName = "CategoriaProduto"
        Me.CategoriaProdutoDataGridViewTextBoxColumn.HeaderText = "Categoria do Produto"
        Me.CategoriaProdutoDataGridViewTextBoxColumn.Name = "CategoriaProdutoDataGridViewTextBoxColumn"
        Me.CategoriaProdutoDataGridViewTextBoxColumn.Width = 200
        '
        'CategoriaProdutoTextBox
        '
        Me.CategoriaProdutoTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CategoriaProdutoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbCategoriaProdutoBindingSource, "CategoriaProduto", True))
        Me.CategoriaProdutoTextBox.Location = New System.Drawing.Point(267, 56)
        Me.CategoriaProdutoTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.CategoriaProdutoTextBox.Name = "CategoriaProdutoTextBox"
        Me.CategoriaProdutoTextBox.Size = New System.Drawing.Size(150, 23)
        Me.CategoriaProdutoTextBox.TabIndex = 3
        '
        'Button1
        '
        Me.Button1.Image = Global.WelroRen.My.Resources.Resources._2020
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button1.Location = New System.Drawing.Point(267, 256)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(132, 49)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "Adicionar"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button1.UseVisualStyleBackColor = True
        '
        'FrmRelatorioProdutoCategoriaApoio
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(435, 311)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(CategoriaProdutoLabel)
        Me.Controls.Add(Me.CategoriaProdutoTextBox)
        Me.Controls.Add(Me.TbCategoriaProdutoDataGridView)
        Me.Controls.Add(Me.TbCategoriaProdutoBindingNavigator)
        Me.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "FrmRelatorioProdutoCategoriaApoio"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Relatório de Produto por Categoria"
        CType(Me.DataSet15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbCategoriaProdutoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbCategoriaProdutoBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TbCategoriaProdutoBindingNavigator.ResumeLayout(False)
        Me.TbCategoriaProdutoBindingNavigator.PerformLayout()
        CType(Me.TbCategoriaProdutoDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DataSet15 As DataSet15
    Friend WithEvents TbCategoriaProdutoBindingSource As BindingSource
    Friend WithEvents TbCategoriaProdutoTableAdapter As DataSet15TableAdapters.WelroRenTbCategoriaProdutoTableAdapter
    Friend WithEvents TableAdapterManager As DataSet15TableAdapters.TableAdapterManager
    Friend WithEvents TbCategoriaProdutoBindingNavigator As BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As ToolStripSeparator
    Friend WithEvents TbCategoriaProdutoBindingNavigatorSaveItem As ToolStripButton
    Friend WithEvents TbCategoriaProdutoDataGridView As DataGridView
    Friend WithEvents CategoriaProdutoTextBox As TextBox
    Friend WithEvents Button1 As Button
    Friend WithEvents CategoriaProdutoDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
End Class
