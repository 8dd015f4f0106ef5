<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmRelatorioVendasQuantidadeProduto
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmRelatorioVendasQuantidadeProduto))
        Me.TbMovimentacaoCaixaAbertoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsMov = New WelroRen.DsTipodePagamentos()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TbMovimentacaoCaixaAbertoTableAdapter = New WelroRen.DsTipodePagamentosTableAdapters.TbMovimentacaoCaixaAbertoTableAdapter()
        Me.TbNomeCaixaTableAdapter = New WelroRen.DsTipodePagamentosTableAdapters.TbNomeCaixaTableAdapter()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TbMovimentacaoCaixaAbertoBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsNomeCaixa = New WelroRen.DsTipodePagamentos()
        Me.TbNomeCaixaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NomeCaixaToolStripTextBox = New System.Windows.Forms.ComboBox()
        CType(Me.TbMovimentacaoCaixaAbertoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsMov, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.TbMovimentacaoCaixaAbertoBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsNomeCaixa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbNomeCaixaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TbMovimentacaoCaixaAbertoBindingSource
        '
        Me.TbMovimentacaoCaixaAbertoBindingSource.DataMember = "TbMovimentacaoCaixaAberto"
        Me.TbMovimentacaoCaixaAbertoBindingSource.DataSource = Me.dsMov
        '
        'dsMov
        '
        Me.dsMov.DataSetName = "dsMov"
        Me.dsMov.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.ReportViewer1)
        Me.Panel1.Location = New System.Drawing.Point(12, 54)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(703, 351)
        Me.Panel1.TabIndex = 0
        '
        'ReportViewer1
        '
        ReportDataSource1.Name = "dsMov_TbMovimentacaoCaixaAberto"
        ReportDataSource1.Value = Me.TbMovimentacaoCaixaAbertoBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "WelroRen.RelotorioMov.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(4, 4)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(694, 342)
        Me.ReportViewer1.TabIndex = 0
        '
        'Button2
        '
        Me.Button2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button2.Image = Global.WelroRen.My.Resources.Resources.wqir2020
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button2.Location = New System.Drawing.Point(636, 411)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 62)
        Me.Button2.TabIndex = 8
        Me.Button2.Text = "Voltar"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button1.Image = Global.WelroRen.My.Resources.Resources.salvar_2020
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button1.Location = New System.Drawing.Point(12, 411)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(81, 62)
        Me.Button1.TabIndex = 7
        Me.Button1.Text = "Cadastrar"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TbMovimentacaoCaixaAbertoTableAdapter
        '
        Me.TbMovimentacaoCaixaAbertoTableAdapter.ClearBeforeFill = True
        '
        'TbNomeCaixaTableAdapter
        '
        Me.TbNomeCaixaTableAdapter.ClearBeforeFill = True
        '
        'Button3
        '
        Me.Button3.Image = Global.WelroRen.My.Resources.Resources.lupa_20_20
        Me.Button3.Location = New System.Drawing.Point(483, 27)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(30, 23)
        Me.Button3.TabIndex = 12
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(216, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(183, 14)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "Selecione o Nome do Caixa:"
        '
        'TbMovimentacaoCaixaAbertoBindingSource1
        '
        Me.TbMovimentacaoCaixaAbertoBindingSource1.DataMember = "TbMovimentacaoCaixaAberto"
        Me.TbMovimentacaoCaixaAbertoBindingSource1.DataSource = Me.dsMov
        '
        'DsNomeCaixa
        '
        Me.DsNomeCaixa.DataSetName = "DsNomeCaixa"
        Me.DsNomeCaixa.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TbNomeCaixaBindingSource
        '
        Me.TbNomeCaixaBindingSource.DataMember = "TbNomeCaixa"
        Me.TbNomeCaixaBindingSource.DataSource = Me.DsNomeCaixa
        '
        'NomeCaixaToolStripTextBox
        '
        Me.NomeCaixaToolStripTextBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TbNomeCaixaBindingSource, "NomeCaixa", True))
        Me.NomeCaixaToolStripTextBox.DataSource = Me.TbNomeCaixaBindingSource
        Me.NomeCaixaToolStripTextBox.DisplayMember = "NomeCaixa"
        Me.NomeCaixaToolStripTextBox.FormattingEnabled = True
        Me.NomeCaixaToolStripTextBox.Location = New System.Drawing.Point(219, 27)
        Me.NomeCaixaToolStripTextBox.Name = "NomeCaixaToolStripTextBox"
        Me.NomeCaixaToolStripTextBox.Size = New System.Drawing.Size(258, 22)
        Me.NomeCaixaToolStripTextBox.TabIndex = 14
        Me.NomeCaixaToolStripTextBox.ValueMember = "NomeCaixa"
        '
        'FrmRelatorioVendasQuantidadeProduto
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(727, 474)
        Me.Controls.Add(Me.NomeCaixaToolStripTextBox)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Name = "FrmRelatorioVendasQuantidadeProduto"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FrmRelatorioVendasQuantidadeProduto"
        CType(Me.TbMovimentacaoCaixaAbertoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsMov, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.TbMovimentacaoCaixaAbertoBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsNomeCaixa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbNomeCaixaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents TbMovimentacaoCaixaAbertoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsMov As WelroRen.DsTipodePagamentos
    Friend WithEvents TbMovimentacaoCaixaAbertoTableAdapter As WelroRen.DsTipodePagamentosTableAdapters.TbMovimentacaoCaixaAbertoTableAdapter
    Friend WithEvents TbNomeCaixaTableAdapter As WelroRen.DsTipodePagamentosTableAdapters.TbNomeCaixaTableAdapter
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TbMovimentacaoCaixaAbertoBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents TbNomeCaixaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsNomeCaixa As WelroRen.DsTipodePagamentos
    Friend WithEvents NomeCaixaToolStripTextBox As System.Windows.Forms.ComboBox
End Class
