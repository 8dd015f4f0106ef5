<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmContasPagasPeriodo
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmContasPagasPeriodo))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.txttotal = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TbContasPagarDataGridView = New System.Windows.Forms.DataGridView()
        Me.TbContasPagarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsContasPagas = New WelroRen.DsContasPagas()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.data1 = New System.Windows.Forms.DateTimePicker()
        Me.data2 = New System.Windows.Forms.DateTimePicker()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.cbocategoria = New System.Windows.Forms.ComboBox()
        Me.TbPlanodeContasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsPlanoContas = New WelroRen.DsPlanoContas()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TbContasPagarTableAdapter = New WelroRen.DsContasPagasTableAdapters.TbContasPagarTableAdapter()
        Me.TableAdapterManager = New WelroRen.DsContasPagasTableAdapters.TableAdapterManager()
        Me.TbPlanodeContasTableAdapter = New WelroRen.DsPalnodeContasTableAdapters.TbPlanodeContasTableAdapter()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        CType(Me.TbContasPagarDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbContasPagarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsContasPagas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbPlanodeContasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsPlanoContas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.txttotal)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.TbContasPagarDataGridView)
        Me.Panel1.Location = New System.Drawing.Point(5, 68)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(750, 312)
        Me.Panel1.TabIndex = 0
        '
        'txttotal
        '
        Me.txttotal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txttotal.Location = New System.Drawing.Point(645, 280)
        Me.txttotal.Name = "txttotal"
        Me.txttotal.Size = New System.Drawing.Size(100, 21)
        Me.txttotal.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(567, 288)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Total Pago:"
        '
        'TbContasPagarDataGridView
        '
        Me.TbContasPagarDataGridView.AllowUserToAddRows = False
        Me.TbContasPagarDataGridView.AllowUserToDeleteRows = False
        Me.TbContasPagarDataGridView.AutoGenerateColumns = False
        Me.TbContasPagarDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TbContasPagarDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn14})
        Me.TbContasPagarDataGridView.DataSource = Me.TbContasPagarBindingSource
        Me.TbContasPagarDataGridView.Location = New System.Drawing.Point(8, 3)
        Me.TbContasPagarDataGridView.Name = "TbContasPagarDataGridView"
        Me.TbContasPagarDataGridView.ReadOnly = True
        Me.TbContasPagarDataGridView.Size = New System.Drawing.Size(741, 271)
        Me.TbContasPagarDataGridView.TabIndex = 0
        '
        'TbContasPagarBindingSource
        '
        Me.TbContasPagarBindingSource.DataMember = "TbContasPagar"
        Me.TbContasPagarBindingSource.DataSource = Me.DsContasPagas
        '
        'DsContasPagas
        '
        Me.DsContasPagas.DataSetName = "DsContasPagas"
        Me.DsContasPagas.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(389, 20)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(75, 14)
        Me.Label3.TabIndex = 23
        Me.Label3.Text = "Data Final:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(89, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(82, 14)
        Me.Label2.TabIndex = 22
        Me.Label2.Text = "Data Inicial:"
        '
        'Button1
        '
        Me.Button1.Image = My.Resources.Resources.lupa_20_20
        Me.Button1.Location = New System.Drawing.Point(680, 20)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(39, 33)
        Me.Button1.TabIndex = 21
        Me.Button1.UseVisualStyleBackColor = True
        '
        'data1
        '
        Me.data1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.data1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.data1.Location = New System.Drawing.Point(177, 12)
        Me.data1.Name = "data1"
        Me.data1.Size = New System.Drawing.Size(200, 22)
        Me.data1.TabIndex = 20
        '
        'data2
        '
        Me.data2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.data2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.data2.Location = New System.Drawing.Point(464, 12)
        Me.data2.Name = "data2"
        Me.data2.Size = New System.Drawing.Size(200, 22)
        Me.data2.TabIndex = 19
        '
        'Button2
        '
        Me.Button2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button2.Image = My.Resources.Resources.wqir2020
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button2.Location = New System.Drawing.Point(680, 386)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 62)
        Me.Button2.TabIndex = 24
        Me.Button2.Text = "Voltar"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button2.UseVisualStyleBackColor = True
        '
        'cbocategoria
        '
        Me.cbocategoria.DataSource = Me.TbPlanodeContasBindingSource
        Me.cbocategoria.DisplayMember = "PlanodeContas"
        Me.cbocategoria.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbocategoria.FormattingEnabled = True
        Me.cbocategoria.Location = New System.Drawing.Point(177, 40)
        Me.cbocategoria.Name = "cbocategoria"
        Me.cbocategoria.Size = New System.Drawing.Size(487, 22)
        Me.cbocategoria.TabIndex = 25
        Me.cbocategoria.ValueMember = "PlanodeContas"
        '
        'TbPlanodeContasBindingSource
        '
        Me.TbPlanodeContasBindingSource.DataMember = "TbPlanodeContas"
        Me.TbPlanodeContasBindingSource.DataSource = Me.DsPlanoContas
        '
        'DsPlanoContas
        '
        Me.DsPlanoContas.DataSetName = "DsPlanoContas"
        Me.DsPlanoContas.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(97, 43)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(74, 14)
        Me.Label4.TabIndex = 26
        Me.Label4.Text = "Categoria:"
        '
        'TbContasPagarTableAdapter
        '
        Me.TbContasPagarTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.TbContasPagarTableAdapter = Me.TbContasPagarTableAdapter
        Me.TableAdapterManager.UpdateOrder = WelroRen.DsContasPagasTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'TbPlanodeContasTableAdapter
        '
        Me.TbPlanodeContasTableAdapter.ClearBeforeFill = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "DataVencimento"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Data"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 85
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "DescricaoConta"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Descrição"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 220
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "Banco"
        Me.DataGridViewTextBoxColumn9.HeaderText = "Banco"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Width = 130
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "Agencia"
        Me.DataGridViewTextBoxColumn10.HeaderText = "Ag"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Width = 40
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "Lancamento"
        Me.DataGridViewTextBoxColumn11.HeaderText = "Lançamento"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "ValorPago"
        Me.DataGridViewTextBoxColumn14.HeaderText = "Pago"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        Me.DataGridViewTextBoxColumn14.Width = 60
        '
        'Button3
        '
        Me.Button3.Image = My.Resources.Resources.impressora
        Me.Button3.Location = New System.Drawing.Point(589, 386)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 62)
        Me.Button3.TabIndex = 31
        Me.Button3.UseVisualStyleBackColor = True
        '
        'FrmContasPagasPeriodo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(758, 451)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.cbocategoria)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.data1)
        Me.Controls.Add(Me.data2)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmContasPagasPeriodo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Contas Pagas"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.TbContasPagarDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbContasPagarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsContasPagas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbPlanodeContasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsPlanoContas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents DsContasPagas As WelroRen.DsContasPagas
    Friend WithEvents TbContasPagarBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TbContasPagarTableAdapter As WelroRen.DsContasPagasTableAdapters.TbContasPagarTableAdapter
    Friend WithEvents TableAdapterManager As WelroRen.DsContasPagasTableAdapters.TableAdapterManager
    Friend WithEvents TbContasPagarDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents data1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents data2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents txttotal As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cbocategoria As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents DsPlanoContas As WelroRen.DsPlanoContas
    Friend WithEvents TbPlanodeContasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TbPlanodeContasTableAdapter As WelroRen.DsPalnodeContasTableAdapters.TbPlanodeContasTableAdapter
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button3 As System.Windows.Forms.Button
End Class
