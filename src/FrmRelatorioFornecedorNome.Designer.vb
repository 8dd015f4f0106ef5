<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmRelatorioFornecedorNome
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmRelatorioFornecedorNome))
        Me.TbFornecedorBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet10 = New WelroRen.DataSet10()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.FillByPorNomeToolStrip = New System.Windows.Forms.ToolStrip()
        Me.NomeToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.NomeToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByPorNomeToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.TbFornecedorTableAdapter = New WelroRen.DataSet10TableAdapters.WelroRenTbFornecedorTableAdapter()
        CType(Me.TbFornecedorBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FillByPorNomeToolStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'TbFornecedorBindingSource
        '
        Me.TbFornecedorBindingSource.DataMember = "WelroRenTbFornecedor"
        Me.TbFornecedorBindingSource.DataSource = Me.DataSet10
        '
        'DataSet10
        '
        Me.DataSet10.DataSetName = "DataSet10"
        Me.DataSet10.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Button2
        '
        Me.Button2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button2.Image = My.Resources.Resources.wqir2020
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button2.Location = New System.Drawing.Point(586, 520)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 43)
        Me.Button2.TabIndex = 7
        Me.Button2.Text = "Voltar"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button2.UseVisualStyleBackColor = True
        '
        'ReportViewer1
        '
        ReportDataSource1.Name = "DataSet10_TbFornecedor"
        ReportDataSource1.Value = Me.TbFornecedorBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "WelroRen.FrmRelatorioFornecedorNome.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(2, 37)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(671, 477)
        Me.ReportViewer1.TabIndex = 8
        '
        'FillByPorNomeToolStrip
        '
        Me.FillByPorNomeToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NomeToolStripLabel, Me.NomeToolStripTextBox, Me.FillByPorNomeToolStripButton})
        Me.FillByPorNomeToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByPorNomeToolStrip.Name = "FillByPorNomeToolStrip"
        Me.FillByPorNomeToolStrip.Size = New System.Drawing.Size(693, 25)
        Me.FillByPorNomeToolStrip.TabIndex = 9
        Me.FillByPorNomeToolStrip.Text = "FillByPorNomeToolStrip"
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
        'FillByPorNomeToolStripButton
        '
        Me.FillByPorNomeToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.FillByPorNomeToolStripButton.Image = My.Resources.Resources.lupa_20_20
        Me.FillByPorNomeToolStripButton.Name = "FillByPorNomeToolStripButton"
        Me.FillByPorNomeToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.FillByPorNomeToolStripButton.Text = "FillByPorNome"
        '
        'TbFornecedorTableAdapter
        '
        Me.TbFornecedorTableAdapter.ClearBeforeFill = True
        '
        'FrmRelatorioFornecedorNome
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(693, 564)
        Me.Controls.Add(Me.FillByPorNomeToolStrip)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.Button2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmRelatorioFornecedorNome"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Relatório de Fornecedor por Nome"
        CType(Me.TbFornecedorBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FillByPorNomeToolStrip.ResumeLayout(False)
        Me.FillByPorNomeToolStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents TbFornecedorBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet10 As WelroRen.DataSet10
    Friend WithEvents TbFornecedorTableAdapter As WelroRen.DataSet10TableAdapters.WelroRenTbFornecedorTableAdapter
    Friend WithEvents FillByPorNomeToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents NomeToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents NomeToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents FillByPorNomeToolStripButton As System.Windows.Forms.ToolStripButton
End Class
