<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmRelatorioRetiradaCaixa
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
        Me.TbRetiradaCaixaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsRetirada = New WelroRen.DsRetirada()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.FillByporDataToolStrip = New System.Windows.Forms.ToolStrip()
        Me.DataToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.DataToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByporDataToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.Button1 = New System.Windows.Forms.Button()
        CType(Me.TbRetiradaCaixaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsRetirada, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FillByporDataToolStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'TbRetiradaCaixaBindingSource
        '
        Me.TbRetiradaCaixaBindingSource.DataMember = "WelroRenTbRetiradaCaixa"
        Me.TbRetiradaCaixaBindingSource.DataSource = Me.DsRetirada
        '
        'DsRetirada
        '
        Me.DsRetirada.DataSetName = "DsRetirada"
        Me.DsRetirada.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ReportViewer1
        '
        ReportDataSource1.Name = "DsRetirada_TbRetiradaCaixa"
        ReportDataSource1.Value = Me.TbRetiradaCaixaBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "WelroRen.RelatorioRetiradaCaixaData.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(12, 39)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(687, 412)
        Me.ReportViewer1.TabIndex = 0
        '
        'FillByporDataToolStrip
        '
        Me.FillByporDataToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DataToolStripLabel, Me.DataToolStripTextBox, Me.FillByporDataToolStripButton})
        Me.FillByporDataToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByporDataToolStrip.Name = "FillByporDataToolStrip"
        Me.FillByporDataToolStrip.Size = New System.Drawing.Size(719, 25)
        Me.FillByporDataToolStrip.TabIndex = 1
        Me.FillByporDataToolStrip.Text = "FillByporDataToolStrip"
        '
        'DataToolStripLabel
        '
        Me.DataToolStripLabel.Name = "DataToolStripLabel"
        Me.DataToolStripLabel.Size = New System.Drawing.Size(68, 22)
        Me.DataToolStripLabel.Text = "Busca Data:"
        '
        'DataToolStripTextBox
        '
        Me.DataToolStripTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DataToolStripTextBox.Name = "DataToolStripTextBox"
        Me.DataToolStripTextBox.Size = New System.Drawing.Size(400, 25)
        '
        'FillByporDataToolStripButton
        '
        Me.FillByporDataToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.FillByporDataToolStripButton.Image = My.Resources.Resources.lupa_20_20
        Me.FillByporDataToolStripButton.Name = "FillByporDataToolStripButton"
        Me.FillByporDataToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.FillByporDataToolStripButton.Text = "FillByporData"
        '
        'Button1
        '
        Me.Button1.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button1.Image = My.Resources.Resources.wqir2020
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button1.Location = New System.Drawing.Point(624, 457)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 43)
        Me.Button1.TabIndex = 11
        Me.Button1.Text = "Voltar"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button1.UseVisualStyleBackColor = True
        '
        'FrmRelatorioRetiradaCaixa
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(719, 505)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.FillByporDataToolStrip)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "FrmRelatorioRetiradaCaixa"
        Me.Text = "FrmRelatorioRetiradaCaixa"
        CType(Me.TbRetiradaCaixaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsRetirada, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FillByporDataToolStrip.ResumeLayout(False)
        Me.FillByporDataToolStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TbRetiradaCaixaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsRetirada As WelroRen.DsRetirada
    Friend WithEvents FillByporDataToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents DataToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents DataToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents FillByporDataToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Private WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
End Class
