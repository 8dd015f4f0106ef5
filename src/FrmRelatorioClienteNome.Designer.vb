<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmRelatorioClienteNome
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmRelatorioClienteNome))
        Me.TbClienteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet16 = New WelroRen.DataSet16()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.FillByPorNomeToolStrip = New System.Windows.Forms.ToolStrip()
        Me.NomeToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.NomeToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByPorNomeToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.TbClienteTableAdapter = New WelroRen.DataSet16TableAdapters.TbClienteTableAdapter()
        Me.Button1 = New System.Windows.Forms.Button()
        CType(Me.TbClienteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FillByPorNomeToolStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'TbClienteBindingSource
        '
        Me.TbClienteBindingSource.DataMember = "TbCliente"
        Me.TbClienteBindingSource.DataSource = Me.DataSet16
        '
        'DataSet16
        '
        Me.DataSet16.DataSetName = "DataSet16"
        Me.DataSet16.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ReportViewer1
        '
        ReportDataSource1.Name = "DataSet16_TbCliente"
        ReportDataSource1.Value = Me.TbClienteBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "WelroRen.RelatorioClienteNome.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 28)
        Me.ReportViewer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(655, 506)
        Me.ReportViewer1.TabIndex = 7
        Me.ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.PageWidth
        '
        'FillByPorNomeToolStrip
        '
        Me.FillByPorNomeToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NomeToolStripLabel, Me.NomeToolStripTextBox, Me.FillByPorNomeToolStripButton})
        Me.FillByPorNomeToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByPorNomeToolStrip.Name = "FillByPorNomeToolStrip"
        Me.FillByPorNomeToolStrip.Size = New System.Drawing.Size(669, 25)
        Me.FillByPorNomeToolStrip.TabIndex = 8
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
        'TbClienteTableAdapter
        '
        Me.TbClienteTableAdapter.ClearBeforeFill = True
        '
        'Button1
        '
        Me.Button1.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button1.Image = My.Resources.Resources.wqir2020
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button1.Location = New System.Drawing.Point(580, 537)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 43)
        Me.Button1.TabIndex = 9
        Me.Button1.Text = "Voltar"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button1.UseVisualStyleBackColor = True
        '
        'FrmRelatorioClienteNome
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(669, 584)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.FillByPorNomeToolStrip)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmRelatorioClienteNome"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Relatório de Cliente por Nome"
        CType(Me.TbClienteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FillByPorNomeToolStrip.ResumeLayout(False)
        Me.FillByPorNomeToolStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents TbClienteBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet16 As WelroRen.DataSet16
    Friend WithEvents TbClienteTableAdapter As WelroRen.DataSet16TableAdapters.TbClienteTableAdapter
    Friend WithEvents FillByPorNomeToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents NomeToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents NomeToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents FillByPorNomeToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
