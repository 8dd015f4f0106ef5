<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmRelatorioPrecoVendaPromocao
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
        Dim ReportDataSource6 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmRelatorioPrecoVendaPromocao))
        Me.VwEstoqueProdutosJuntosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsEstoqueProdutoJuntos = New WelroRen.DsEstoqueProdutoJuntos()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.VwEstoqueProdutosJuntosTableAdapter = New WelroRen.DsEstoqueProdutoJuntosTableAdapters.VwEstoqueProdutosJuntosTableAdapter()
        Me.Button2 = New System.Windows.Forms.Button()
        CType(Me.VwEstoqueProdutosJuntosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsEstoqueProdutoJuntos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'VwEstoqueProdutosJuntosBindingSource
        '
        Me.VwEstoqueProdutosJuntosBindingSource.DataMember = "VwEstoqueProdutosJuntos"
        Me.VwEstoqueProdutosJuntosBindingSource.DataSource = Me.DsEstoqueProdutoJuntos
        '
        'DsEstoqueProdutoJuntos
        '
        Me.DsEstoqueProdutoJuntos.DataSetName = "DsEstoqueProdutoJuntos"
        Me.DsEstoqueProdutoJuntos.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ReportViewer1
        '
        ReportDataSource6.Name = "DsEstoqueProdutoJuntos_VwEstoqueProdutosJuntos"
        ReportDataSource6.Value = Me.VwEstoqueProdutosJuntosBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource6)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "WelroRen.RelatorioPrecoVendaPromocao.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(12, 2)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(643, 478)
        Me.ReportViewer1.TabIndex = 10
        '
        'VwEstoqueProdutosJuntosTableAdapter
        '
        Me.VwEstoqueProdutosJuntosTableAdapter.ClearBeforeFill = True
        '
        'Button2
        '
        Me.Button2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button2.Image = My.Resources.Resources.wqir2020
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button2.Location = New System.Drawing.Point(580, 486)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 43)
        Me.Button2.TabIndex = 9
        Me.Button2.Text = "Voltar"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button2.UseVisualStyleBackColor = True
        '
        'FrmRelatorioPrecoVendaPromocao
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(655, 541)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.Button2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmRelatorioPrecoVendaPromocao"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Relatório de Preço de Venda e Promoção"
        CType(Me.VwEstoqueProdutosJuntosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsEstoqueProdutoJuntos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Button2 As Button
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents VwEstoqueProdutosJuntosBindingSource As BindingSource
    Friend WithEvents DsEstoqueProdutoJuntos As WelroRen.DsEstoqueProdutoJuntos
    Friend WithEvents VwEstoqueProdutosJuntosTableAdapter As WelroRen.DsEstoqueProdutoJuntosTableAdapters.VwEstoqueProdutosJuntosTableAdapter
End Class
