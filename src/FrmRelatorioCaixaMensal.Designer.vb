<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmRelatorioCaixaMensal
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
        Me.TbNomeCaixaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsTipodePagamentos = New WelroRen.DsTipodePagamentos()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.FillBy1BetwenToolStrip = New System.Windows.Forms.ToolStrip()
        Me.Data1ToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.Data1ToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.Data2ToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.Data2ToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillBy1BetwenToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.TbNomeCaixaTableAdapter = New WelroRen.DsTipodePagamentosTableAdapters.TbNomeCaixaTableAdapter()
        Me.Button1 = New System.Windows.Forms.Button()
        CType(Me.TbNomeCaixaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsTipodePagamentos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FillBy1BetwenToolStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'TbNomeCaixaBindingSource
        '
        Me.TbNomeCaixaBindingSource.DataMember = "TbNomeCaixa"
        Me.TbNomeCaixaBindingSource.DataSource = Me.DsTipodePagamentos
        '
        'DsTipodePagamentos
        '
        Me.DsTipodePagamentos.DataSetName = "DsTipodePagamentos"
        Me.DsTipodePagamentos.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ReportViewer1
        '
        ReportDataSource1.Name = "DsTipodePagamentos_TbNomeCaixa"
        ReportDataSource1.Value = Me.TbNomeCaixaBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "WelroRen.RelatorioCaixaMensal.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(12, 28)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(750, 439)
        Me.ReportViewer1.TabIndex = 0
        '
        'FillBy1BetwenToolStrip
        '
        Me.FillBy1BetwenToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Data1ToolStripLabel, Me.Data1ToolStripTextBox, Me.Data2ToolStripLabel, Me.Data2ToolStripTextBox, Me.FillBy1BetwenToolStripButton})
        Me.FillBy1BetwenToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillBy1BetwenToolStrip.Name = "FillBy1BetwenToolStrip"
        Me.FillBy1BetwenToolStrip.Size = New System.Drawing.Size(770, 25)
        Me.FillBy1BetwenToolStrip.TabIndex = 1
        Me.FillBy1BetwenToolStrip.Text = "FillBy1BetwenToolStrip"
        '
        'Data1ToolStripLabel
        '
        Me.Data1ToolStripLabel.Name = "Data1ToolStripLabel"
        Me.Data1ToolStripLabel.Size = New System.Drawing.Size(68, 22)
        Me.Data1ToolStripLabel.Text = "Data Inicial:"
        '
        'Data1ToolStripTextBox
        '
        Me.Data1ToolStripTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Data1ToolStripTextBox.Name = "Data1ToolStripTextBox"
        Me.Data1ToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'Data2ToolStripLabel
        '
        Me.Data2ToolStripLabel.Name = "Data2ToolStripLabel"
        Me.Data2ToolStripLabel.Size = New System.Drawing.Size(59, 22)
        Me.Data2ToolStripLabel.Text = "DataFinal:"
        '
        'Data2ToolStripTextBox
        '
        Me.Data2ToolStripTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Data2ToolStripTextBox.Name = "Data2ToolStripTextBox"
        Me.Data2ToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillBy1BetwenToolStripButton
        '
        Me.FillBy1BetwenToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.FillBy1BetwenToolStripButton.Image = Global.WelroRen.My.Resources.Resources.lupa_20_20
        Me.FillBy1BetwenToolStripButton.Name = "FillBy1BetwenToolStripButton"
        Me.FillBy1BetwenToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.FillBy1BetwenToolStripButton.Text = "FillBy1Betwen"
        '
        'TbNomeCaixaTableAdapter
        '
        Me.TbNomeCaixaTableAdapter.ClearBeforeFill = True
        '
        'Button1
        '
        Me.Button1.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button1.Image = Global.WelroRen.My.Resources.Resources.wqir2020
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button1.Location = New System.Drawing.Point(675, 473)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 43)
        Me.Button1.TabIndex = 12
        Me.Button1.Text = "Voltar"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button1.UseVisualStyleBackColor = True
        '
        'FrmRelatorioCaixaMensal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(770, 520)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.FillBy1BetwenToolStrip)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "FrmRelatorioCaixaMensal"
        Me.Text = "FrmRelatorioCaixaMensal"
        CType(Me.TbNomeCaixaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsTipodePagamentos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FillBy1BetwenToolStrip.ResumeLayout(False)
        Me.FillBy1BetwenToolStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TbNomeCaixaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsTipodePagamentos As WelroRen.DsTipodePagamentos
    Friend WithEvents TbNomeCaixaTableAdapter As WelroRen.DsTipodePagamentosTableAdapters.TbNomeCaixaTableAdapter
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents FillBy1BetwenToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents Data1ToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Data1ToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents Data2ToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Data2ToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents FillBy1BetwenToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
