<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmRelatorioCaixaDiario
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
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource3 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource4 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmRelatorioCaixaDiario))
        Me.TbSessaoMoviementoCaixaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsTipodePagamentos = New WelroRen.DsTipodePagamentos()
        Me.TbNomeCaixaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TbMovimentacaoCaixaAbertoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TbComissãoVendedorBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsRelatorioCaixa = New WelroRen.DsRelatorioCaixa()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.FillByToolStrip = New System.Windows.Forms.ToolStrip()
        Me.DataSessaoToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.DataSessaoToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.TbSessaoMoviementoCaixaTableAdapter = New WelroRen.DsTipodePagamentosTableAdapters.TbSessaoMoviementoCaixaTableAdapter()
        Me.TbNomeCaixaTableAdapter = New WelroRen.DsTipodePagamentosTableAdapters.TbNomeCaixaTableAdapter()
        Me.TbMovimentacaoCaixaAbertoTableAdapter = New WelroRen.DsTipodePagamentosTableAdapters.TbMovimentacaoCaixaAbertoTableAdapter()
        Me.TbComissãoVendedorTableAdapter = New WelroRen.DsTipodePagamentosTableAdapters.TbComissãoVendedorTableAdapter()
        Me.Button1 = New System.Windows.Forms.Button()
        CType(Me.TbSessaoMoviementoCaixaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsTipodePagamentos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbNomeCaixaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbMovimentacaoCaixaAbertoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbComissãoVendedorBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsRelatorioCaixa, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FillByToolStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'TbSessaoMoviementoCaixaBindingSource
        '
        Me.TbSessaoMoviementoCaixaBindingSource.DataMember = "TbSessaoMoviementoCaixa"
        Me.TbSessaoMoviementoCaixaBindingSource.DataSource = Me.DsTipodePagamentos
        '
        'DsTipodePagamentos
        '
        Me.DsTipodePagamentos.DataSetName = "DsTipodePagamentos"
        Me.DsTipodePagamentos.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TbNomeCaixaBindingSource
        '
        Me.TbNomeCaixaBindingSource.DataMember = "TbNomeCaixa"
        Me.TbNomeCaixaBindingSource.DataSource = Me.DsTipodePagamentos
        '
        'TbMovimentacaoCaixaAbertoBindingSource
        '
        Me.TbMovimentacaoCaixaAbertoBindingSource.DataMember = "TbMovimentacaoCaixaAberto"
        Me.TbMovimentacaoCaixaAbertoBindingSource.DataSource = Me.DsTipodePagamentos
        '
        'TbComissãoVendedorBindingSource
        '
        Me.TbComissãoVendedorBindingSource.DataMember = "TbComissãoVendedor"
        Me.TbComissãoVendedorBindingSource.DataSource = Me.DsTipodePagamentos
        '
        'DsRelatorioCaixa
        '
        Me.DsRelatorioCaixa.DataSetName = "DsRelatorioCaixa"
        Me.DsRelatorioCaixa.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ReportViewer1
        '
        ReportDataSource1.Name = "DsTipodePagamentos_TbSessaoMoviementoCaixa"
        ReportDataSource1.Value = Me.TbSessaoMoviementoCaixaBindingSource
        ReportDataSource2.Name = "DsTipodePagamentos_TbNomeCaixa"
        ReportDataSource2.Value = Me.TbNomeCaixaBindingSource
        ReportDataSource3.Name = "DsTipodePagamentos_TbMovimentacaoCaixaAberto"
        ReportDataSource3.Value = Me.TbMovimentacaoCaixaAbertoBindingSource
        ReportDataSource4.Name = "DsTipodePagamentos_TbComissãoVendedor"
        ReportDataSource4.Value = Me.TbComissãoVendedorBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "WelroRen.RelatorioCaixaDiariocomTipoPagamento.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(12, 28)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(754, 469)
        Me.ReportViewer1.TabIndex = 0
        '
        'FillByToolStrip
        '
        Me.FillByToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DataSessaoToolStripLabel, Me.DataSessaoToolStripTextBox, Me.FillByToolStripButton})
        Me.FillByToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByToolStrip.Name = "FillByToolStrip"
        Me.FillByToolStrip.Size = New System.Drawing.Size(786, 25)
        Me.FillByToolStrip.TabIndex = 1
        Me.FillByToolStrip.Text = "FillByToolStrip"
        '
        'DataSessaoToolStripLabel
        '
        Me.DataSessaoToolStripLabel.Name = "DataSessaoToolStripLabel"
        Me.DataSessaoToolStripLabel.Size = New System.Drawing.Size(82, 22)
        Me.DataSessaoToolStripLabel.Text = "Data do Caixa:"
        '
        'DataSessaoToolStripTextBox
        '
        Me.DataSessaoToolStripTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DataSessaoToolStripTextBox.Name = "DataSessaoToolStripTextBox"
        Me.DataSessaoToolStripTextBox.Size = New System.Drawing.Size(250, 25)
        '
        'FillByToolStripButton
        '
        Me.FillByToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.FillByToolStripButton.Image = My.Resources.Resources.lupa_20_20
        Me.FillByToolStripButton.Name = "FillByToolStripButton"
        Me.FillByToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.FillByToolStripButton.Text = "FillBy"
        '
        'TbSessaoMoviementoCaixaTableAdapter
        '
        Me.TbSessaoMoviementoCaixaTableAdapter.ClearBeforeFill = True
        '
        'TbNomeCaixaTableAdapter
        '
        Me.TbNomeCaixaTableAdapter.ClearBeforeFill = True
        '
        'TbMovimentacaoCaixaAbertoTableAdapter
        '
        Me.TbMovimentacaoCaixaAbertoTableAdapter.ClearBeforeFill = True
        '
        'TbComissãoVendedorTableAdapter
        '
        Me.TbComissãoVendedorTableAdapter.ClearBeforeFill = True
        '
        'Button1
        '
        Me.Button1.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button1.Image = My.Resources.Resources.wqir2020
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button1.Location = New System.Drawing.Point(691, 503)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 43)
        Me.Button1.TabIndex = 11
        Me.Button1.Text = "Voltar"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button1.UseVisualStyleBackColor = True
        '
        'FrmRelatorioCaixaDiario
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(786, 553)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.FillByToolStrip)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "FrmRelatorioCaixaDiario"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Relatório Caixa Diário"
        CType(Me.TbSessaoMoviementoCaixaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsTipodePagamentos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbNomeCaixaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbMovimentacaoCaixaAbertoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbComissãoVendedorBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsRelatorioCaixa, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FillByToolStrip.ResumeLayout(False)
        Me.FillByToolStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DsRelatorioCaixa As WelroRen.DsRelatorioCaixa
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents TbSessaoMoviementoCaixaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsTipodePagamentos As WelroRen.DsTipodePagamentos
    Friend WithEvents TbSessaoMoviementoCaixaTableAdapter As WelroRen.DsTipodePagamentosTableAdapters.TbSessaoMoviementoCaixaTableAdapter
    Friend WithEvents FillByToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents DataSessaoToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents DataSessaoToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents FillByToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents TbNomeCaixaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TbNomeCaixaTableAdapter As WelroRen.DsTipodePagamentosTableAdapters.TbNomeCaixaTableAdapter
    Friend WithEvents TbMovimentacaoCaixaAbertoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TbMovimentacaoCaixaAbertoTableAdapter As WelroRen.DsTipodePagamentosTableAdapters.TbMovimentacaoCaixaAbertoTableAdapter
    Friend WithEvents TbComissãoVendedorBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TbComissãoVendedorTableAdapter As WelroRen.DsTipodePagamentosTableAdapters.TbComissãoVendedorTableAdapter
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
