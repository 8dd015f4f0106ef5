<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmConsultaUsuario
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
        Dim DataLabel As System.Windows.Forms.Label
        Dim IdNumeroLabel As System.Windows.Forms.Label
        Dim LoginLabel As System.Windows.Forms.Label
        Dim SenhaLabel As System.Windows.Forms.Label
        Dim NivelLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmConsultaUsuario))
        Me.TbUserBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.TbUserBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet9 = New WelroRen.DataSet9()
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
        Me.TbUserBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.BuscaUsuarioToolStrip = New System.Windows.Forms.ToolStrip()
        Me.LoginToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.LoginToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.BuscaUsuarioToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.TbUserTableAdapter = New WelroRen.DataSet9TableAdapters.TbUserTableAdapter()
        Me.TableAdapterManager = New WelroRen.DataSet9TableAdapters.TableAdapterManager()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.DataTextBox = New System.Windows.Forms.TextBox()
        Me.IdNumeroTextBox = New System.Windows.Forms.TextBox()
        Me.LoginTextBox = New System.Windows.Forms.TextBox()
        Me.SenhaTextBox = New System.Windows.Forms.TextBox()
        Me.NivelTextBox = New System.Windows.Forms.TextBox()
        Me.TbUserDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        DataLabel = New System.Windows.Forms.Label()
        IdNumeroLabel = New System.Windows.Forms.Label()
        LoginLabel = New System.Windows.Forms.Label()
        SenhaLabel = New System.Windows.Forms.Label()
        NivelLabel = New System.Windows.Forms.Label()
        CType(Me.TbUserBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TbUserBindingNavigator.SuspendLayout()
        CType(Me.TbUserBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BuscaUsuarioToolStrip.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.TbUserDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataLabel
        '
        DataLabel.AutoSize = True
        DataLabel.Location = New System.Drawing.Point(254, 199)
        DataLabel.Name = "DataLabel"
        DataLabel.Size = New System.Drawing.Size(33, 13)
        DataLabel.TabIndex = 37
        DataLabel.Text = "Data:"
        '
        'IdNumeroLabel
        '
        IdNumeroLabel.AutoSize = True
        IdNumeroLabel.Location = New System.Drawing.Point(254, 32)
        IdNumeroLabel.Name = "IdNumeroLabel"
        IdNumeroLabel.Size = New System.Drawing.Size(43, 13)
        IdNumeroLabel.TabIndex = 29
        IdNumeroLabel.Text = "Código:"
        '
        'LoginLabel
        '
        LoginLabel.AutoSize = True
        LoginLabel.Location = New System.Drawing.Point(254, 71)
        LoginLabel.Name = "LoginLabel"
        LoginLabel.Size = New System.Drawing.Size(36, 13)
        LoginLabel.TabIndex = 31
        LoginLabel.Text = "Login:"
        '
        'SenhaLabel
        '
        SenhaLabel.AutoSize = True
        SenhaLabel.Location = New System.Drawing.Point(254, 110)
        SenhaLabel.Name = "SenhaLabel"
        SenhaLabel.Size = New System.Drawing.Size(41, 13)
        SenhaLabel.TabIndex = 33
        SenhaLabel.Text = "Senha:"
        '
        'NivelLabel
        '
        NivelLabel.AutoSize = True
        NivelLabel.Location = New System.Drawing.Point(254, 160)
        NivelLabel.Name = "NivelLabel"
        NivelLabel.Size = New System.Drawing.Size(36, 13)
        NivelLabel.TabIndex = 35
        NivelLabel.Text = "Nível:"
        '
        'TbUserBindingNavigator
        '
        Me.TbUserBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.TbUserBindingNavigator.BindingSource = Me.TbUserBindingSource
        Me.TbUserBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TbUserBindingNavigator.CountItemFormat = "de {0}"
        Me.TbUserBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.TbUserBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.TbUserBindingNavigatorSaveItem})
        Me.TbUserBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.TbUserBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.TbUserBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.TbUserBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TbUserBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.TbUserBindingNavigator.Name = "TbUserBindingNavigator"
        Me.TbUserBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TbUserBindingNavigator.Size = New System.Drawing.Size(496, 25)
        Me.TbUserBindingNavigator.TabIndex = 0
        Me.TbUserBindingNavigator.Text = "BindingNavigator1"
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
        'TbUserBindingSource
        '
        Me.TbUserBindingSource.DataMember = "TbUser"
        Me.TbUserBindingSource.DataSource = Me.DataSet9
        '
        'DataSet9
        '
        Me.DataSet9.CaseSensitive = True
        Me.DataSet9.DataSetName = "DataSet9"
        Me.DataSet9.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'TbUserBindingNavigatorSaveItem
        '
        Me.TbUserBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TbUserBindingNavigatorSaveItem.Image = CType(resources.GetObject("TbUserBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.TbUserBindingNavigatorSaveItem.Name = "TbUserBindingNavigatorSaveItem"
        Me.TbUserBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.TbUserBindingNavigatorSaveItem.Text = "Save Data"
        '
        'BuscaUsuarioToolStrip
        '
        Me.BuscaUsuarioToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LoginToolStripLabel, Me.LoginToolStripTextBox, Me.BuscaUsuarioToolStripButton})
        Me.BuscaUsuarioToolStrip.Location = New System.Drawing.Point(0, 25)
        Me.BuscaUsuarioToolStrip.Name = "BuscaUsuarioToolStrip"
        Me.BuscaUsuarioToolStrip.Size = New System.Drawing.Size(496, 25)
        Me.BuscaUsuarioToolStrip.TabIndex = 2
        Me.BuscaUsuarioToolStrip.Text = "BuscaUsuarioToolStrip"
        '
        'LoginToolStripLabel
        '
        Me.LoginToolStripLabel.Name = "LoginToolStripLabel"
        Me.LoginToolStripLabel.Size = New System.Drawing.Size(45, 22)
        Me.LoginToolStripLabel.Text = "Buscar:"
        '
        'LoginToolStripTextBox
        '
        Me.LoginToolStripTextBox.Name = "LoginToolStripTextBox"
        Me.LoginToolStripTextBox.Size = New System.Drawing.Size(400, 25)
        '
        'BuscaUsuarioToolStripButton
        '
        Me.BuscaUsuarioToolStripButton.Image = My.Resources.Resources.lupa_20_20
        Me.BuscaUsuarioToolStripButton.Name = "BuscaUsuarioToolStripButton"
        Me.BuscaUsuarioToolStripButton.Size = New System.Drawing.Size(23, 22)
        '
        'Button4
        '
        Me.Button4.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button4.Image = My.Resources.Resources.wqir2020
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button4.Location = New System.Drawing.Point(403, 348)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 42)
        Me.Button4.TabIndex = 19
        Me.Button4.Text = "Voltar"
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button4.UseVisualStyleBackColor = True
        '
        'TbUserTableAdapter
        '
        Me.TbUserTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = True
        Me.TableAdapterManager.TbUserTableAdapter = Me.TbUserTableAdapter
        Me.TableAdapterManager.UpdateOrder = WelroRen.DataSet9TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(DataLabel)
        Me.Panel1.Controls.Add(Me.DataTextBox)
        Me.Panel1.Controls.Add(IdNumeroLabel)
        Me.Panel1.Controls.Add(Me.IdNumeroTextBox)
        Me.Panel1.Controls.Add(LoginLabel)
        Me.Panel1.Controls.Add(Me.LoginTextBox)
        Me.Panel1.Controls.Add(SenhaLabel)
        Me.Panel1.Controls.Add(Me.SenhaTextBox)
        Me.Panel1.Controls.Add(NivelLabel)
        Me.Panel1.Controls.Add(Me.NivelTextBox)
        Me.Panel1.Controls.Add(Me.TbUserDataGridView)
        Me.Panel1.Location = New System.Drawing.Point(12, 53)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(466, 281)
        Me.Panel1.TabIndex = 28
        '
        'DataTextBox
        '
        Me.DataTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DataTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbUserBindingSource, "data", True))
        Me.DataTextBox.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataTextBox.Location = New System.Drawing.Point(257, 215)
        Me.DataTextBox.Name = "DataTextBox"
        Me.DataTextBox.Size = New System.Drawing.Size(100, 23)
        Me.DataTextBox.TabIndex = 38
        '
        'IdNumeroTextBox
        '
        Me.IdNumeroTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IdNumeroTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbUserBindingSource, "IdNumero", True))
        Me.IdNumeroTextBox.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IdNumeroTextBox.Location = New System.Drawing.Point(257, 48)
        Me.IdNumeroTextBox.Name = "IdNumeroTextBox"
        Me.IdNumeroTextBox.Size = New System.Drawing.Size(101, 23)
        Me.IdNumeroTextBox.TabIndex = 30
        '
        'LoginTextBox
        '
        Me.LoginTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LoginTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbUserBindingSource, "Login", True))
        Me.LoginTextBox.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoginTextBox.Location = New System.Drawing.Point(257, 87)
        Me.LoginTextBox.Name = "LoginTextBox"
        Me.LoginTextBox.Size = New System.Drawing.Size(200, 23)
        Me.LoginTextBox.TabIndex = 32
        '
        'SenhaTextBox
        '
        Me.SenhaTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SenhaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbUserBindingSource, "Senha", True))
        Me.SenhaTextBox.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SenhaTextBox.Location = New System.Drawing.Point(257, 126)
        Me.SenhaTextBox.Name = "SenhaTextBox"
        Me.SenhaTextBox.Size = New System.Drawing.Size(200, 23)
        Me.SenhaTextBox.TabIndex = 34
        '
        'NivelTextBox
        '
        Me.NivelTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NivelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbUserBindingSource, "Nivel", True))
        Me.NivelTextBox.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NivelTextBox.Location = New System.Drawing.Point(257, 176)
        Me.NivelTextBox.Name = "NivelTextBox"
        Me.NivelTextBox.Size = New System.Drawing.Size(200, 23)
        Me.NivelTextBox.TabIndex = 36
        '
        'TbUserDataGridView
        '
        Me.TbUserDataGridView.AllowDrop = True
        Me.TbUserDataGridView.AllowUserToAddRows = False
        Me.TbUserDataGridView.AutoGenerateColumns = False
        Me.TbUserDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TbUserDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2})
        Me.TbUserDataGridView.DataSource = Me.TbUserBindingSource
        Me.TbUserDataGridView.Location = New System.Drawing.Point(26, 13)
        Me.TbUserDataGridView.Name = "TbUserDataGridView"
        Me.TbUserDataGridView.Size = New System.Drawing.Size(200, 247)
        Me.TbUserDataGridView.TabIndex = 28
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Login"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Login:"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 150
        '
        'FrmConsultaUsuario
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(496, 402)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.BuscaUsuarioToolStrip)
        Me.Controls.Add(Me.TbUserBindingNavigator)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmConsultaUsuario"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Consulta de Usuário"
        CType(Me.TbUserBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TbUserBindingNavigator.ResumeLayout(False)
        Me.TbUserBindingNavigator.PerformLayout()
        CType(Me.TbUserBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BuscaUsuarioToolStrip.ResumeLayout(False)
        Me.BuscaUsuarioToolStrip.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.TbUserDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataSet9 As WelroRen.DataSet9
    Friend WithEvents TbUserBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TbUserTableAdapter As WelroRen.DataSet9TableAdapters.TbUserTableAdapter
    Friend WithEvents TbUserBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents TbUserBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents TableAdapterManager As WelroRen.DataSet9TableAdapters.TableAdapterManager
    Friend WithEvents BuscaUsuarioToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents LoginToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents LoginToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BuscaUsuarioToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents DataTextBox As System.Windows.Forms.TextBox
    Friend WithEvents IdNumeroTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LoginTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SenhaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NivelTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TbUserDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
