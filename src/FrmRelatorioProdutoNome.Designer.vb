<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmRelatorioProdutoNome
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
        Dim ReportDataSource3 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmRelatorioProdutoNome))
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.FillByporNomeToolStrip = New System.Windows.Forms.ToolStrip()
        Me.NomeProdutoToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.NomeProdutoToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByporNomeToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.txtData = New System.Windows.Forms.DateTimePicker()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.VwEstoqueProdutosJuntosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsEstoqueProdutoJuntos = New WelroRen.DsEstoqueProdutoJuntos()
        Me.VwEstoqueProdutosJuntosTableAdapter = New WelroRen.DsEstoqueProdutoJuntosTableAdapters.VwEstoqueProdutosJuntosTableAdapter()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.FillByporNomeToolStrip.SuspendLayout()
        CType(Me.VwEstoqueProdutosJuntosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsEstoqueProdutoJuntos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ReportViewer1
        '
        ReportDataSource3.Name = "DsEstoqueProdutoJuntos_VwEstoqueProdutosJuntos"
        ReportDataSource3.Value = Me.VwEstoqueProdutosJuntosBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "WelroRen.EstoqueProdutosJuntos.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(12, 47)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(710, 478)
        Me.ReportViewer1.TabIndex = 0
        '
        'FillByporNomeToolStrip
        '
        Me.FillByporNomeToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NomeProdutoToolStripLabel, Me.NomeProdutoToolStripTextBox, Me.FillByporNomeToolStripButton})
        Me.FillByporNomeToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByporNomeToolStrip.Name = "FillByporNomeToolStrip"
        Me.FillByporNomeToolStrip.Size = New System.Drawing.Size(740, 25)
        Me.FillByporNomeToolStrip.TabIndex = 8
        Me.FillByporNomeToolStrip.Text = "FillByporNomeToolStrip"
        '
        'NomeProdutoToolStripLabel
        '
        Me.NomeProdutoToolStripLabel.Name = "NomeProdutoToolStripLabel"
        Me.NomeProdutoToolStripLabel.Size = New System.Drawing.Size(45, 22)
        Me.NomeProdutoToolStripLabel.Text = "Buscar:"
        '
        'NomeProdutoToolStripTextBox
        '
        Me.NomeProdutoToolStripTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NomeProdutoToolStripTextBox.Name = "NomeProdutoToolStripTextBox"
        Me.NomeProdutoToolStripTextBox.Size = New System.Drawing.Size(350, 25)
        '
        'FillByporNomeToolStripButton
        '
        Me.FillByporNomeToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.FillByporNomeToolStripButton.Image = My.Resources.Resources.lupa_20_20
        Me.FillByporNomeToolStripButton.Name = "FillByporNomeToolStripButton"
        Me.FillByporNomeToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.FillByporNomeToolStripButton.Text = "FillByporNome"
        '
        'Button1
        '
        Me.Button1.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button1.Image = My.Resources.Resources.wqir2020
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button1.Location = New System.Drawing.Point(640, 531)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 43)
        Me.Button1.TabIndex = 9
        Me.Button1.Text = "Voltar"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button1.UseVisualStyleBackColor = True
        '
        'txtData
        '
        Me.txtData.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtData.Location = New System.Drawing.Point(566, 2)
        Me.txtData.Name = "txtData"
        Me.txtData.Size = New System.Drawing.Size(113, 23)
        Me.txtData.TabIndex = 10
        Me.txtData.Visible = False
        '
        'Button2
        '
        Me.Button2.Image = My.Resources.Resources.lupa_20_20
        Me.Button2.Location = New System.Drawing.Point(685, 2)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(51, 23)
        Me.Button2.TabIndex = 11
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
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
        'VwEstoqueProdutosJuntosTableAdapter
        '
        Me.VwEstoqueProdutosJuntosTableAdapter.ClearBeforeFill = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(470, 3)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(90, 20)
        Me.CheckBox1.TabIndex = 12
        Me.CheckBox1.Text = "Por Data:"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'FrmRelatorioProdutoNome
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(740, 594)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.txtData)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.FillByporNomeToolStrip)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "FrmRelatorioProdutoNome"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Relatório de Produto por Nome"
        Me.FillByporNomeToolStrip.ResumeLayout(False)
        Me.FillByporNomeToolStrip.PerformLayout()
        CType(Me.VwEstoqueProdutosJuntosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsEstoqueProdutoJuntos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents VwEstoqueProdutosJuntosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsEstoqueProdutoJuntos As WelroRen.DsEstoqueProdutoJuntos
    Friend WithEvents VwEstoqueProdutosJuntosTableAdapter As WelroRen.DsEstoqueProdutoJuntosTableAdapters.VwEstoqueProdutosJuntosTableAdapter
    Friend WithEvents FillByporNomeToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents NomeProdutoToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents NomeProdutoToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents FillByporNomeToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents txtData As System.Windows.Forms.DateTimePicker
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
End Class
