<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmRelatorioFuncionario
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
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmRelatorioFuncionario))
        Me.TbFuncionarioBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsFuncionarios = New WelroRen.DsFuncionarios()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.TbFuncionarioTableAdapter = New WelroRen.DsFuncionariosTableAdapters.WelroRenTbFuncionarioTableAdapter()
        Me.FillByPorNomeToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.NomeToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.NomeToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByPorNomeToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.Button2 = New System.Windows.Forms.Button()
        CType(Me.TbFuncionarioBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsFuncionarios, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FillByPorNomeToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TbFuncionarioBindingSource
        '
        Me.TbFuncionarioBindingSource.DataMember = "WelroRenTbFuncionario"
        Me.TbFuncionarioBindingSource.DataSource = Me.DsFuncionarios
        '
        'DsFuncionarios
        '
        Me.DsFuncionarios.DataSetName = "DsFuncionarios"
        Me.DsFuncionarios.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ReportViewer1
        '
        ReportDataSource1.Name = "DsFuncionarios_TbFuncionario"
        ReportDataSource1.Value = Me.TbFuncionarioBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "WelroRen.RelatorioFuncionarioNome.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 34)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(658, 443)
        Me.ReportViewer1.TabIndex = 0
        '
        'TbFuncionarioTableAdapter
        '
        Me.TbFuncionarioTableAdapter.ClearBeforeFill = True
        '
        'FillByPorNomeToolStrip1
        '
        Me.FillByPorNomeToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NomeToolStripLabel1, Me.NomeToolStripTextBox1, Me.FillByPorNomeToolStripButton1})
        Me.FillByPorNomeToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.FillByPorNomeToolStrip1.Name = "FillByPorNomeToolStrip1"
        Me.FillByPorNomeToolStrip1.Size = New System.Drawing.Size(678, 25)
        Me.FillByPorNomeToolStrip1.TabIndex = 2
        Me.FillByPorNomeToolStrip1.Text = "FillByPorNomeToolStrip1"
        '
        'NomeToolStripLabel1
        '
        Me.NomeToolStripLabel1.Name = "NomeToolStripLabel1"
        Me.NomeToolStripLabel1.Size = New System.Drawing.Size(45, 22)
        Me.NomeToolStripLabel1.Text = "Buscar:"
        '
        'NomeToolStripTextBox1
        '
        Me.NomeToolStripTextBox1.Name = "NomeToolStripTextBox1"
        Me.NomeToolStripTextBox1.Size = New System.Drawing.Size(400, 25)
        '
        'FillByPorNomeToolStripButton1
        '
        Me.FillByPorNomeToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.FillByPorNomeToolStripButton1.Image = My.Resources.Resources.lupa_20_20
        Me.FillByPorNomeToolStripButton1.Name = "FillByPorNomeToolStripButton1"
        Me.FillByPorNomeToolStripButton1.Size = New System.Drawing.Size(23, 22)
        Me.FillByPorNomeToolStripButton1.Text = "FillByPorNome"
        '
        'Button2
        '
        Me.Button2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button2.Image = My.Resources.Resources.wqir2020
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button2.Location = New System.Drawing.Point(583, 483)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 43)
        Me.Button2.TabIndex = 6
        Me.Button2.Text = "Voltar"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button2.UseVisualStyleBackColor = True
        '
        'FrmRelatorioFuncionario
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(678, 529)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.FillByPorNomeToolStrip1)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmRelatorioFuncionario"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Relatório de Funcionário por Nome"
        CType(Me.TbFuncionarioBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsFuncionarios, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FillByPorNomeToolStrip1.ResumeLayout(False)
        Me.FillByPorNomeToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents TbFuncionarioBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsFuncionarios As WelroRen.DsFuncionarios
    Friend WithEvents TbFuncionarioTableAdapter As WelroRen.DsFuncionariosTableAdapters.WelroRenTbFuncionarioTableAdapter
    Friend WithEvents FillByPorNomeToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents NomeToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents NomeToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents FillByPorNomeToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
