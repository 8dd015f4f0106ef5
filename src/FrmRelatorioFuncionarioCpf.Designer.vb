<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmRelatorioFuncionarioCpf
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmRelatorioFuncionarioCpf))
        Me.TbFuncionarioBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsFuncionarios = New WelroRen.DsFuncionarios()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.TbFuncionarioTableAdapter = New WelroRen.DsFuncionariosTableAdapters.WelroRenTbFuncionarioTableAdapter()
        Me.FillByporCPFToolStrip = New System.Windows.Forms.ToolStrip()
        Me.NomeToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.NomeToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByporCPFToolStripButton = New System.Windows.Forms.ToolStripButton()
        CType(Me.TbFuncionarioBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsFuncionarios, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FillByporCPFToolStrip.SuspendLayout()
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
        'Button2
        '
        Me.Button2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button2.Image = My.Resources.Resources.wqir2020
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button2.Location = New System.Drawing.Point(635, 494)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 43)
        Me.Button2.TabIndex = 6
        Me.Button2.Text = "Voltar"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button2.UseVisualStyleBackColor = True
        '
        'ReportViewer1
        '
        ReportDataSource1.Name = "DsFuncionarios_TbFuncionario"
        ReportDataSource1.Value = Me.TbFuncionarioBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "WelroRen.RelatorioFuncionarioCPF.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(1, 29)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(709, 459)
        Me.ReportViewer1.TabIndex = 7
        '
        'TbFuncionarioTableAdapter
        '
        Me.TbFuncionarioTableAdapter.ClearBeforeFill = True
        '
        'FillByporCPFToolStrip
        '
        Me.FillByporCPFToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NomeToolStripLabel, Me.NomeToolStripTextBox, Me.FillByporCPFToolStripButton})
        Me.FillByporCPFToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByporCPFToolStrip.Name = "FillByporCPFToolStrip"
        Me.FillByporCPFToolStrip.Size = New System.Drawing.Size(730, 25)
        Me.FillByporCPFToolStrip.TabIndex = 8
        Me.FillByporCPFToolStrip.Text = "FillByporCPFToolStrip"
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
        'FillByporCPFToolStripButton
        '
        Me.FillByporCPFToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.FillByporCPFToolStripButton.Image = My.Resources.Resources.lupa_20_20
        Me.FillByporCPFToolStripButton.Name = "FillByporCPFToolStripButton"
        Me.FillByporCPFToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.FillByporCPFToolStripButton.Text = "FillByporCPF"
        '
        'FrmRelatorioFuncionarioCpf
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(730, 557)
        Me.Controls.Add(Me.FillByporCPFToolStrip)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.Button2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmRelatorioFuncionarioCpf"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Relatório de Funcionário por CPF"
        CType(Me.TbFuncionarioBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsFuncionarios, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FillByporCPFToolStrip.ResumeLayout(False)
        Me.FillByporCPFToolStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents TbFuncionarioBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsFuncionarios As WelroRen.DsFuncionarios
    Friend WithEvents TbFuncionarioTableAdapter As WelroRen.DsFuncionariosTableAdapters.WelroRenTbFuncionarioTableAdapter
    Friend WithEvents FillByporCPFToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents NomeToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents NomeToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents FillByporCPFToolStripButton As System.Windows.Forms.ToolStripButton
End Class
