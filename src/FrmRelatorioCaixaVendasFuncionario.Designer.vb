<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmRelatorioCaixaVendasFuncionario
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
        Me.VwCaixaDiarioBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsCaixaDiario = New WelroRen.DsCaixaDiario()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.FillByporVendedorToolStrip = New System.Windows.Forms.ToolStrip()
        Me.VendedorToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.VendedorToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByporVendedorToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.VwCaixaDiarioTableAdapter = New WelroRen.DsCaixaDiarioTableAdapters.VwCaixaDiarioTableAdapter()
        CType(Me.VwCaixaDiarioBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCaixaDiario, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FillByporVendedorToolStrip.SuspendLayout()
        Me.SuspendLayout()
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
        'ReportViewer1
        '
        ReportDataSource1.Name = "DsCaixaDiario_VwCaixaDiario"
        ReportDataSource1.Value = Me.VwCaixaDiarioBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "WelroRen.RelatorioCaixaporVendedor.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(12, 28)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(730, 429)
        Me.ReportViewer1.TabIndex = 0
        '
        'Button2
        '
        Me.Button2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button2.Image = My.Resources.Resources.wqir2020
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button2.Location = New System.Drawing.Point(667, 463)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 43)
        Me.Button2.TabIndex = 8
        Me.Button2.Text = "Voltar"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button2.UseVisualStyleBackColor = True
        '
        'FillByporVendedorToolStrip
        '
        Me.FillByporVendedorToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VendedorToolStripLabel, Me.VendedorToolStripTextBox, Me.FillByporVendedorToolStripButton})
        Me.FillByporVendedorToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByporVendedorToolStrip.Name = "FillByporVendedorToolStrip"
        Me.FillByporVendedorToolStrip.Size = New System.Drawing.Size(754, 25)
        Me.FillByporVendedorToolStrip.TabIndex = 9
        Me.FillByporVendedorToolStrip.Text = "FillByporVendedorToolStrip"
        '
        'VendedorToolStripLabel
        '
        Me.VendedorToolStripLabel.Name = "VendedorToolStripLabel"
        Me.VendedorToolStripLabel.Size = New System.Drawing.Size(92, 22)
        Me.VendedorToolStripLabel.Text = "Busca Vendedor"
        '
        'VendedorToolStripTextBox
        '
        Me.VendedorToolStripTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.VendedorToolStripTextBox.Name = "VendedorToolStripTextBox"
        Me.VendedorToolStripTextBox.Size = New System.Drawing.Size(400, 25)
        '
        'FillByporVendedorToolStripButton
        '
        Me.FillByporVendedorToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.FillByporVendedorToolStripButton.Image = My.Resources.Resources.lupa_20_20
        Me.FillByporVendedorToolStripButton.Name = "FillByporVendedorToolStripButton"
        Me.FillByporVendedorToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.FillByporVendedorToolStripButton.Text = "FillByporVendedor"
        '
        'VwCaixaDiarioTableAdapter
        '
        Me.VwCaixaDiarioTableAdapter.ClearBeforeFill = True
        '
        'FrmRelatorioCaixaVendasFuncionario
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(754, 509)
        Me.Controls.Add(Me.FillByporVendedorToolStrip)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "FrmRelatorioCaixaVendasFuncionario"
        Me.Text = "FrmRelatorioCaixaVendasFuncionario"
        CType(Me.VwCaixaDiarioBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCaixaDiario, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FillByporVendedorToolStrip.ResumeLayout(False)
        Me.FillByporVendedorToolStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents VwCaixaDiarioBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsCaixaDiario As WelroRen.DsCaixaDiario
    Friend WithEvents VwCaixaDiarioTableAdapter As WelroRen.DsCaixaDiarioTableAdapters.VwCaixaDiarioTableAdapter
    Friend WithEvents Button2 As Button
    Friend WithEvents FillByporVendedorToolStrip As ToolStrip
    Friend WithEvents VendedorToolStripLabel As ToolStripLabel
    Friend WithEvents VendedorToolStripTextBox As ToolStripTextBox
    Friend WithEvents FillByporVendedorToolStripButton As ToolStripButton
End Class
