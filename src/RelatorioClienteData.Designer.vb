<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RelatorioClienteData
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
        Dim ReportDataSource3 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RelatorioClienteData))
        Me.TbClienteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet16 = New WelroRen.DataSet16()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.FillByPorDataToolStrip = New System.Windows.Forms.ToolStrip()
        Me.DataNascimentoToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.DataNascimentoToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByPorDataToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.TbClienteTableAdapter = New WelroRen.DataSet16TableAdapters.TbClienteTableAdapter()
        Me.Button2 = New System.Windows.Forms.Button()
        CType(Me.TbClienteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FillByPorDataToolStrip.SuspendLayout()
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
        ReportDataSource3.Name = "DataSet16_TbCliente"
        ReportDataSource3.Value = Me.TbClienteBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "WelroRen.RelatorioClientesData.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 37)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(771, 478)
        Me.ReportViewer1.TabIndex = 0
        '
        'FillByPorDataToolStrip
        '
        Me.FillByPorDataToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DataNascimentoToolStripLabel, Me.DataNascimentoToolStripTextBox, Me.FillByPorDataToolStripButton})
        Me.FillByPorDataToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByPorDataToolStrip.Name = "FillByPorDataToolStrip"
        Me.FillByPorDataToolStrip.Size = New System.Drawing.Size(774, 25)
        Me.FillByPorDataToolStrip.TabIndex = 1
        Me.FillByPorDataToolStrip.Text = "FillByPorDataToolStrip"
        '
        'DataNascimentoToolStripLabel
        '
        Me.DataNascimentoToolStripLabel.Name = "DataNascimentoToolStripLabel"
        Me.DataNascimentoToolStripLabel.Size = New System.Drawing.Size(45, 22)
        Me.DataNascimentoToolStripLabel.Text = "Buscar:"
        '
        'DataNascimentoToolStripTextBox
        '
        Me.DataNascimentoToolStripTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DataNascimentoToolStripTextBox.Name = "DataNascimentoToolStripTextBox"
        Me.DataNascimentoToolStripTextBox.Size = New System.Drawing.Size(400, 25)
        '
        'FillByPorDataToolStripButton
        '
        Me.FillByPorDataToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.FillByPorDataToolStripButton.Image = My.Resources.Resources.lupa_20_20
        Me.FillByPorDataToolStripButton.Name = "FillByPorDataToolStripButton"
        Me.FillByPorDataToolStripButton.Size = New System.Drawing.Size(23, 22)
        '
        'TbClienteTableAdapter
        '
        Me.TbClienteTableAdapter.ClearBeforeFill = True
        '
        'Button2
        '
        Me.Button2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button2.Image = My.Resources.Resources.wqir2020
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button2.Location = New System.Drawing.Point(696, 521)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 43)
        Me.Button2.TabIndex = 7
        Me.Button2.Text = "Voltar"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button2.UseVisualStyleBackColor = True
        '
        'RelatorioClienteData
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(774, 564)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.FillByPorDataToolStrip)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "RelatorioClienteData"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Relatório de Cliente por Data"
        CType(Me.TbClienteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FillByPorDataToolStrip.ResumeLayout(False)
        Me.FillByPorDataToolStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents TbClienteBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet16 As WelroRen.DataSet16
    Friend WithEvents TbClienteTableAdapter As WelroRen.DataSet16TableAdapters.TbClienteTableAdapter
    Friend WithEvents FillByPorDataToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents DataNascimentoToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents DataNascimentoToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents FillByPorDataToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
