<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RelacaoCliente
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
        Dim NomeClienteLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RelacaoCliente))
        Me.DsSaldoMensalista = New WelroRen.DsSaldoMensalista()
        Me.TbSaldoMensalistaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TbSaldoMensalistaTableAdapter = New WelroRen.DsSaldoMensalistaTableAdapters.WelroRenTbSaldoMensalistaTableAdapter()
        Me.TableAdapterManager = New WelroRen.DsSaldoMensalistaTableAdapters.TableAdapterManager()
        Me.TbSaldoMensalistaBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.TbSaldoMensalistaBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.TbSaldoMensalistaDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NomeClienteTextBox = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        NomeClienteLabel = New System.Windows.Forms.Label()
        CType(Me.DsSaldoMensalista, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbSaldoMensalistaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbSaldoMensalistaBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TbSaldoMensalistaBindingNavigator.SuspendLayout()
        CType(Me.TbSaldoMensalistaDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NomeClienteLabel
        '
        NomeClienteLabel.AutoSize = True
        NomeClienteLabel.Location = New System.Drawing.Point(16, 226)
        NomeClienteLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        NomeClienteLabel.Name = "NomeClienteLabel"
        NomeClienteLabel.Size = New System.Drawing.Size(96, 14)
        NomeClienteLabel.TabIndex = 2
        NomeClienteLabel.Text = "Nome Cliente:"
        '
        'DsSaldoMensalista
        '
        Me.DsSaldoMensalista.DataSetName = "DsSaldoMensalista"
        Me.DsSaldoMensalista.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TbSaldoMensalistaBindingSource
        '
        Me.TbSaldoMensalistaBindingSource.DataMember = "WelroRenTbSaldoMensalista"
        Me.TbSaldoMensalistaBindingSource.DataSource = Me.DsSaldoMensalista
        '
        'TbSaldoMensalistaTableAdapter
        '
        Me.TbSaldoMensalistaTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.UpdateOrder = WelroRen.DsSaldoMensalistaTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'TbSaldoMensalistaBindingNavigator
        '
        Me.TbSaldoMensalistaBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.TbSaldoMensalistaBindingNavigator.BindingSource = Me.TbSaldoMensalistaBindingSource
        Me.TbSaldoMensalistaBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TbSaldoMensalistaBindingNavigator.CountItemFormat = "de {0}"
        Me.TbSaldoMensalistaBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.TbSaldoMensalistaBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.TbSaldoMensalistaBindingNavigatorSaveItem})
        Me.TbSaldoMensalistaBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.TbSaldoMensalistaBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.TbSaldoMensalistaBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.TbSaldoMensalistaBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TbSaldoMensalistaBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.TbSaldoMensalistaBindingNavigator.Name = "TbSaldoMensalistaBindingNavigator"
        Me.TbSaldoMensalistaBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TbSaldoMensalistaBindingNavigator.Size = New System.Drawing.Size(354, 25)
        Me.TbSaldoMensalistaBindingNavigator.TabIndex = 0
        Me.TbSaldoMensalistaBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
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
        'TbSaldoMensalistaBindingNavigatorSaveItem
        '
        Me.TbSaldoMensalistaBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TbSaldoMensalistaBindingNavigatorSaveItem.Image = CType(resources.GetObject("TbSaldoMensalistaBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.TbSaldoMensalistaBindingNavigatorSaveItem.Name = "TbSaldoMensalistaBindingNavigatorSaveItem"
        Me.TbSaldoMensalistaBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.TbSaldoMensalistaBindingNavigatorSaveItem.Text = "Save Data"
        '
        'TbSaldoMensalistaDataGridView
        '
        Me.TbSaldoMensalistaDataGridView.AllowUserToAddRows = False
        Me.TbSaldoMensalistaDataGridView.AllowUserToDeleteRows = False
        Me.TbSaldoMensalistaDataGridView.AutoGenerateColumns = False
        Me.TbSaldoMensalistaDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TbSaldoMensalistaDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2})
        Me.TbSaldoMensalistaDataGridView.DataSource = Me.TbSaldoMensalistaBindingSource
        Me.TbSaldoMensalistaDataGridView.Location = New System.Drawing.Point(16, 30)
        Me.TbSaldoMensalistaDataGridView.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TbSaldoMensalistaDataGridView.Name = "TbSaldoMensalistaDataGridView"
        Me.TbSaldoMensalistaDataGridView.ReadOnly = True
        Me.TbSaldoMensalistaDataGridView.Size = New System.Drawing.Size(325, 193)
        Me.TbSaldoMensalistaDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "NomeCliente"
        Me.DataGridViewTextBoxColumn2.HeaderText = "NomeCliente"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 280
        '
        'NomeClienteTextBox
        '
        Me.NomeClienteTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NomeClienteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbSaldoMensalistaBindingSource, "NomeCliente", True))
        Me.NomeClienteTextBox.Location = New System.Drawing.Point(20, 243)
        Me.NomeClienteTextBox.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.NomeClienteTextBox.Name = "NomeClienteTextBox"
        Me.NomeClienteTextBox.Size = New System.Drawing.Size(321, 22)
        Me.NomeClienteTextBox.TabIndex = 3
        '
        'Button2
        '
        Me.Button2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button2.Image = My.Resources.Resources.wqir2020
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button2.Location = New System.Drawing.Point(266, 271)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 49)
        Me.Button2.TabIndex = 13
        Me.Button2.Text = "Voltar"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Image = My.Resources.Resources._2020
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button1.Location = New System.Drawing.Point(19, 271)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(132, 49)
        Me.Button1.TabIndex = 12
        Me.Button1.Text = "Adicionar"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button1.UseVisualStyleBackColor = True
        '
        'RelacaoCliente
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(354, 326)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(NomeClienteLabel)
        Me.Controls.Add(Me.NomeClienteTextBox)
        Me.Controls.Add(Me.TbSaldoMensalistaDataGridView)
        Me.Controls.Add(Me.TbSaldoMensalistaBindingNavigator)
        Me.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Name = "RelacaoCliente"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Relação de Cliente"
        CType(Me.DsSaldoMensalista, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbSaldoMensalistaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbSaldoMensalistaBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TbSaldoMensalistaBindingNavigator.ResumeLayout(False)
        Me.TbSaldoMensalistaBindingNavigator.PerformLayout()
        CType(Me.TbSaldoMensalistaDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DsSaldoMensalista As WelroRen.DsSaldoMensalista
    Friend WithEvents TbSaldoMensalistaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TbSaldoMensalistaTableAdapter As WelroRen.DsSaldoMensalistaTableAdapters.WelroRenTbSaldoMensalistaTableAdapter
    Friend WithEvents TableAdapterManager As WelroRen.DsSaldoMensalistaTableAdapters.TableAdapterManager
    Friend WithEvents TbSaldoMensalistaBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents TbSaldoMensalistaBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents TbSaldoMensalistaDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NomeClienteTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
