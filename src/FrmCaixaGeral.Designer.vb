<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmCaixaGeral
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
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource3 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmCaixaGeral))
        Me.TbSessaoMoviementoCaixaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsTipodePagamentos = New WelroRen.DsTipodePagamentos()
        Me.VwProdutosVendidosnoCaixaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsProdutosVendadosCaixa = New WelroRen.DsProdutosVendadosCaixa()
        Me.VwCaixaDiarioBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsCaixaDiario = New WelroRen.DsCaixaDiario()
        Me.DataSessaoToolStripTextBox = New System.Windows.Forms.DateTimePicker()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ReportViewer2 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.TbSessaoMoviementoCaixaTableAdapter = New WelroRen.DsTipodePagamentosTableAdapters.TbSessaoMoviementoCaixaTableAdapter()
        Me.ReportViewer3 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.VwProdutosVendidosnoCaixaTableAdapter = New WelroRen.DsProdutosVendadosCaixaTableAdapters.VwProdutosVendidosnoCaixaTableAdapter()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.VwCaixaDiarioTableAdapter = New WelroRen.DsCaixaDiarioTableAdapters.VwCaixaDiarioTableAdapter()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        CType(Me.TbSessaoMoviementoCaixaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsTipodePagamentos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VwProdutosVendidosnoCaixaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsProdutosVendadosCaixa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VwCaixaDiarioBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCaixaDiario, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'VwProdutosVendidosnoCaixaBindingSource
        '
        Me.VwProdutosVendidosnoCaixaBindingSource.DataMember = "VwProdutosVendidosnoCaixa"
        Me.VwProdutosVendidosnoCaixaBindingSource.DataSource = Me.DsProdutosVendadosCaixa
        '
        'DsProdutosVendadosCaixa
        '
        Me.DsProdutosVendadosCaixa.DataSetName = "DsProdutosVendadosCaixa"
        Me.DsProdutosVendadosCaixa.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'VwCaixaDiarioBindingSource
        '
        Me.VwCaixaDiarioBindingSource.DataMember = "VwCaixaDiario"
        Me.VwCaixaDiarioBindingSource.DataSource = Me.DsCaixaDiario
        '
        'DsCaixaDiario
        '
        Me.DsCaixaDiario.DataSetName = "DsCaixaDiario"
        Me.DsCaixaDiario.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataSessaoToolStripTextBox
        '
        Me.DataSessaoToolStripTextBox.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DataSessaoToolStripTextBox.Location = New System.Drawing.Point(197, 10)
        Me.DataSessaoToolStripTextBox.Name = "DataSessaoToolStripTextBox"
        Me.DataSessaoToolStripTextBox.Size = New System.Drawing.Size(200, 22)
        Me.DataSessaoToolStripTextBox.TabIndex = 8
        '
        'Button1
        '
        Me.Button1.Image = My.Resources.Resources.lupa_20_20
        Me.Button1.Location = New System.Drawing.Point(403, 12)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(43, 23)
        Me.Button1.TabIndex = 11
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(109, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(82, 14)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "Data Inicial:"
        '
        'ReportViewer2
        '
        ReportDataSource2.Name = "DsTipodePagamentos_TbSessaoMoviementoCaixa"
        ReportDataSource2.Value = Me.TbSessaoMoviementoCaixaBindingSource
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer2.LocalReport.ReportEmbeddedResource = "WelroRen.RelatorioCaixaAbertoPagamento2.rdlc"
        Me.ReportViewer2.Location = New System.Drawing.Point(3, 193)
        Me.ReportViewer2.Name = "ReportViewer2"
        Me.ReportViewer2.ShowBackButton = False
        Me.ReportViewer2.ShowContextMenu = False
        Me.ReportViewer2.ShowCredentialPrompts = False
        Me.ReportViewer2.ShowDocumentMapButton = False
        Me.ReportViewer2.ShowExportButton = False
        Me.ReportViewer2.ShowFindControls = False
        Me.ReportViewer2.ShowPageNavigationControls = False
        Me.ReportViewer2.ShowParameterPrompts = False
        Me.ReportViewer2.ShowPrintButton = False
        Me.ReportViewer2.ShowProgress = False
        Me.ReportViewer2.ShowPromptAreaButton = False
        Me.ReportViewer2.ShowRefreshButton = False
        Me.ReportViewer2.ShowStopButton = False
        Me.ReportViewer2.ShowToolBar = False
        Me.ReportViewer2.Size = New System.Drawing.Size(611, 146)
        Me.ReportViewer2.TabIndex = 12
        '
        'TbSessaoMoviementoCaixaTableAdapter
        '
        Me.TbSessaoMoviementoCaixaTableAdapter.ClearBeforeFill = True
        '
        'ReportViewer3
        '
        ReportDataSource3.Name = "DsProdutosVendadosCaixa_VwProdutosVendidosnoCaixa"
        ReportDataSource3.Value = Me.VwProdutosVendidosnoCaixaBindingSource
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer3.LocalReport.ReportEmbeddedResource = "WelroRen.ProdutosVendadosCaixa3.rdlc"
        Me.ReportViewer3.Location = New System.Drawing.Point(3, 345)
        Me.ReportViewer3.Name = "ReportViewer3"
        Me.ReportViewer3.ShowBackButton = False
        Me.ReportViewer3.ShowContextMenu = False
        Me.ReportViewer3.ShowCredentialPrompts = False
        Me.ReportViewer3.ShowDocumentMapButton = False
        Me.ReportViewer3.ShowExportButton = False
        Me.ReportViewer3.ShowFindControls = False
        Me.ReportViewer3.ShowPageNavigationControls = False
        Me.ReportViewer3.ShowParameterPrompts = False
        Me.ReportViewer3.ShowPrintButton = False
        Me.ReportViewer3.ShowProgress = False
        Me.ReportViewer3.ShowPromptAreaButton = False
        Me.ReportViewer3.ShowRefreshButton = False
        Me.ReportViewer3.ShowStopButton = False
        Me.ReportViewer3.ShowToolBar = False
        Me.ReportViewer3.Size = New System.Drawing.Size(611, 146)
        Me.ReportViewer3.TabIndex = 13
        '
        'VwProdutosVendidosnoCaixaTableAdapter
        '
        Me.VwProdutosVendidosnoCaixaTableAdapter.ClearBeforeFill = True
        '
        'Button2
        '
        Me.Button2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button2.Image = My.Resources.Resources.wqir2020
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button2.Location = New System.Drawing.Point(539, 497)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 43)
        Me.Button2.TabIndex = 14
        Me.Button2.Text = "Voltar"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button2.UseVisualStyleBackColor = True
        '
        'VwCaixaDiarioTableAdapter
        '
        Me.VwCaixaDiarioTableAdapter.ClearBeforeFill = True
        '
        'ReportViewer1
        '
        ReportDataSource1.Name = "DsCaixaDiario_VwCaixaDiario"
        ReportDataSource1.Value = Me.VwCaixaDiarioBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "WelroRen.RelatorioCaixAberto1.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(3, 41)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.ShowBackButton = False
        Me.ReportViewer1.ShowContextMenu = False
        Me.ReportViewer1.ShowCredentialPrompts = False
        Me.ReportViewer1.ShowDocumentMapButton = False
        Me.ReportViewer1.ShowExportButton = False
        Me.ReportViewer1.ShowFindControls = False
        Me.ReportViewer1.ShowPageNavigationControls = False
        Me.ReportViewer1.ShowParameterPrompts = False
        Me.ReportViewer1.ShowPrintButton = False
        Me.ReportViewer1.ShowProgress = False
        Me.ReportViewer1.ShowPromptAreaButton = False
        Me.ReportViewer1.ShowRefreshButton = False
        Me.ReportViewer1.ShowStopButton = False
        Me.ReportViewer1.ShowToolBar = False
        Me.ReportViewer1.Size = New System.Drawing.Size(611, 146)
        Me.ReportViewer1.TabIndex = 0
        '
        'FrmCaixaGeral
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(634, 558)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.ReportViewer3)
        Me.Controls.Add(Me.ReportViewer2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.DataSessaoToolStripTextBox)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Name = "FrmCaixaGeral"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Relatório Caixa Geral"
        CType(Me.TbSessaoMoviementoCaixaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsTipodePagamentos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VwProdutosVendidosnoCaixaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsProdutosVendadosCaixa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VwCaixaDiarioBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCaixaDiario, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

End Sub
    Friend WithEvents VwCaixaDiarioBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsCaixaDiario As WelroRen.DsCaixaDiario
    Friend WithEvents VwCaixaDiarioTableAdapter As WelroRen.DsCaixaDiarioTableAdapters.VwCaixaDiarioTableAdapter
    Friend WithEvents DataSessaoToolStripTextBox As System.Windows.Forms.DateTimePicker
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ReportViewer2 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents TbSessaoMoviementoCaixaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsTipodePagamentos As WelroRen.DsTipodePagamentos
    Friend WithEvents TbSessaoMoviementoCaixaTableAdapter As WelroRen.DsTipodePagamentosTableAdapters.TbSessaoMoviementoCaixaTableAdapter
    Friend WithEvents ReportViewer3 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents VwProdutosVendidosnoCaixaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsProdutosVendadosCaixa As WelroRen.DsProdutosVendadosCaixa
    Friend WithEvents VwProdutosVendidosnoCaixaTableAdapter As WelroRen.DsProdutosVendadosCaixaTableAdapters.VwProdutosVendidosnoCaixaTableAdapter
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
End Class
