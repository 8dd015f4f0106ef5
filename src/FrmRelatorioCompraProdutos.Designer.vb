<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmRelatorioCompraProdutos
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmRelatorioCompraProdutos))
        Me.TbHistoricoCompraProdutoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet19 = New WelroRen.DataSet19()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.FillBy2ToolStrip = New System.Windows.Forms.ToolStrip()
        Me.Param1ToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.Param1ToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillBy2ToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.TbHistoricoCompraProdutoTableAdapter = New WelroRen.DataSet19TableAdapters.TbHistoricoCompraProdutoTableAdapter()
        Me.Button2 = New System.Windows.Forms.Button()
        CType(Me.TbHistoricoCompraProdutoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet19, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FillBy2ToolStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'TbHistoricoCompraProdutoBindingSource
        '
        Me.TbHistoricoCompraProdutoBindingSource.DataMember = "TbHistoricoCompraProduto"
        Me.TbHistoricoCompraProdutoBindingSource.DataSource = Me.DataSet19
        '
        'DataSet19
        '
        Me.DataSet19.DataSetName = "DataSet19"
        Me.DataSet19.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ReportViewer1
        '
        ReportDataSource1.Name = "DataSet19_TbHistoricoCompraProduto"
        ReportDataSource1.Value = Me.TbHistoricoCompraProdutoBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "WelroRen.RelatorioHistoricoComprasProdutos.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 28)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(774, 482)
        Me.ReportViewer1.TabIndex = 0
        '
        'FillBy2ToolStrip
        '
        Me.FillBy2ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Param1ToolStripLabel, Me.Param1ToolStripTextBox, Me.FillBy2ToolStripButton})
        Me.FillBy2ToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillBy2ToolStrip.Name = "FillBy2ToolStrip"
        Me.FillBy2ToolStrip.Size = New System.Drawing.Size(774, 25)
        Me.FillBy2ToolStrip.TabIndex = 3
        Me.FillBy2ToolStrip.Text = "FillBy2ToolStrip"
        '
        'Param1ToolStripLabel
        '
        Me.Param1ToolStripLabel.Name = "Param1ToolStripLabel"
        Me.Param1ToolStripLabel.Size = New System.Drawing.Size(45, 22)
        Me.Param1ToolStripLabel.Text = "Buscar:"
        '
        'Param1ToolStripTextBox
        '
        Me.Param1ToolStripTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Param1ToolStripTextBox.Name = "Param1ToolStripTextBox"
        Me.Param1ToolStripTextBox.Size = New System.Drawing.Size(400, 25)
        '
        'FillBy2ToolStripButton
        '
        Me.FillBy2ToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.FillBy2ToolStripButton.Image = My.Resources.Resources.lupa_20_20
        Me.FillBy2ToolStripButton.Name = "FillBy2ToolStripButton"
        Me.FillBy2ToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.FillBy2ToolStripButton.Text = "FillBy2"
        '
        'TbHistoricoCompraProdutoTableAdapter
        '
        Me.TbHistoricoCompraProdutoTableAdapter.ClearBeforeFill = True
        '
        'Button2
        '
        Me.Button2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button2.Image = My.Resources.Resources.wqir2020
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button2.Location = New System.Drawing.Point(687, 516)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 43)
        Me.Button2.TabIndex = 5
        Me.Button2.Text = "Voltar"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button2.UseVisualStyleBackColor = True
        '
        'FrmRelatorioCompraProdutos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(774, 564)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.FillBy2ToolStrip)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmRelatorioCompraProdutos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Relatório de Histórico de Compras"
        CType(Me.TbHistoricoCompraProdutoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FillBy2ToolStrip.ResumeLayout(False)
        Me.FillBy2ToolStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents DataSet19 As WelroRen.DataSet19
    Public WithEvents TbHistoricoCompraProdutoTableAdapter As WelroRen.DataSet19TableAdapters.TbHistoricoCompraProdutoTableAdapter
    Public WithEvents TbHistoricoCompraProdutoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FillBy2ToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents Param1ToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Param1ToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents FillBy2ToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
