<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmRelatorioProdutoFornecedor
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmRelatorioProdutoFornecedor))
        Me.VwEstoqueProdutosJuntosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsEstoqueProdutoJuntos = New WelroRen.DsEstoqueProdutoJuntos()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.FillByporFornecedorToolStrip = New System.Windows.Forms.ToolStrip()
        Me.FornecedorToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.FornecedorToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByporFornecedorToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.VwEstoqueProdutosJuntosTableAdapter = New WelroRen.DsEstoqueProdutoJuntosTableAdapters.VwEstoqueProdutosJuntosTableAdapter()
        CType(Me.VwEstoqueProdutosJuntosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsEstoqueProdutoJuntos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FillByporFornecedorToolStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'VwEstoqueProdutosJuntosBindingSource
        '
        Me.VwEstoqueProdutosJuntosBindingSource.DataMember = "VwEstoqueProdutosJuntos"
        Me.VwEstoqueProdutosJuntosBindingSource.DataSource = Me.DsEstoqueProdutoJuntos
        '
        'DsEstoqueProdutoJuntos
        '
        Me.DsEstoqueProdutoJuntos.DataSetName = "DsEstoqueProdutoJuntos"
        Me.DsEstoqueProdutoJuntos.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ReportViewer1
        '
        ReportDataSource1.Name = "DsEstoqueProdutoJuntos_VwEstoqueProdutosJuntos"
        ReportDataSource1.Value = Me.VwEstoqueProdutosJuntosBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "WelroRen.FrmRelatorioProdutoFornecedor.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(12, 44)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(701, 461)
        Me.ReportViewer1.TabIndex = 0
        '
        'Button2
        '
        Me.Button2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button2.Image = My.Resources.Resources.wqir2020
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button2.Location = New System.Drawing.Point(646, 511)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 43)
        Me.Button2.TabIndex = 7
        Me.Button2.Text = "Voltar"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button2.UseVisualStyleBackColor = True
        '
        'FillByporFornecedorToolStrip
        '
        Me.FillByporFornecedorToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FornecedorToolStripLabel, Me.FornecedorToolStripTextBox, Me.FillByporFornecedorToolStripButton})
        Me.FillByporFornecedorToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByporFornecedorToolStrip.Name = "FillByporFornecedorToolStrip"
        Me.FillByporFornecedorToolStrip.Size = New System.Drawing.Size(721, 25)
        Me.FillByporFornecedorToolStrip.TabIndex = 8
        Me.FillByporFornecedorToolStrip.Text = "FillByporFornecedorToolStrip"
        '
        'FornecedorToolStripLabel
        '
        Me.FornecedorToolStripLabel.Name = "FornecedorToolStripLabel"
        Me.FornecedorToolStripLabel.Size = New System.Drawing.Size(45, 22)
        Me.FornecedorToolStripLabel.Text = "Buscar:"
        '
        'FornecedorToolStripTextBox
        '
        Me.FornecedorToolStripTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FornecedorToolStripTextBox.Name = "FornecedorToolStripTextBox"
        Me.FornecedorToolStripTextBox.Size = New System.Drawing.Size(400, 25)
        '
        'FillByporFornecedorToolStripButton
        '
        Me.FillByporFornecedorToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.FillByporFornecedorToolStripButton.Image = My.Resources.Resources.lupa_20_20
        Me.FillByporFornecedorToolStripButton.Name = "FillByporFornecedorToolStripButton"
        Me.FillByporFornecedorToolStripButton.Size = New System.Drawing.Size(23, 22)
        '
        'VwEstoqueProdutosJuntosTableAdapter
        '
        Me.VwEstoqueProdutosJuntosTableAdapter.ClearBeforeFill = True
        '
        'FrmRelatorioProdutoFornecedor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(721, 574)
        Me.Controls.Add(Me.FillByporFornecedorToolStrip)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmRelatorioProdutoFornecedor"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Relatório de Produto por Fornecedor"
        CType(Me.VwEstoqueProdutosJuntosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsEstoqueProdutoJuntos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FillByporFornecedorToolStrip.ResumeLayout(False)
        Me.FillByporFornecedorToolStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents VwEstoqueProdutosJuntosBindingSource As BindingSource
    Friend WithEvents DsEstoqueProdutoJuntos As DsEstoqueProdutoJuntos
    Friend WithEvents VwEstoqueProdutosJuntosTableAdapter As DsEstoqueProdutoJuntosTableAdapters.VwEstoqueProdutosJuntosTableAdapter
    Friend WithEvents Button2 As Button
    Friend WithEvents FillByporFornecedorToolStrip As ToolStrip
    Friend WithEvents FornecedorToolStripLabel As ToolStripLabel
    Friend WithEvents FornecedorToolStripTextBox As ToolStripTextBox
    Friend WithEvents FillByporFornecedorToolStripButton As ToolStripButton
End Class
