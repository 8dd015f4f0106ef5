<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmRelatorioProducaoVendas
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
        Me.TbComissãoVendedorBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsTbComissaoVendedor = New WelroRen.DsTipodePagamentos()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.data1 = New System.Windows.Forms.DateTimePicker()
        Me.data2 = New System.Windows.Forms.DateTimePicker()
        Me.TbComissãoVendedorTableAdapter = New WelroRen.DsTipodePagamentosTableAdapters.TbComissãoVendedorTableAdapter()
        Me.VendedorToolStripTextBox1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        CType(Me.TbComissãoVendedorBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsTbComissaoVendedor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TbComissãoVendedorBindingSource
        '
        Me.TbComissãoVendedorBindingSource.DataMember = "TbComissãoVendedor"
        Me.TbComissãoVendedorBindingSource.DataSource = Me.DsTbComissaoVendedor
        '
        'DsTbComissaoVendedor
        '
        Me.DsTbComissaoVendedor.DataSetName = "DsTbComissaoVendedor"
        Me.DsTbComissaoVendedor.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ReportViewer1
        '
        ReportDataSource1.Name = "DsTbComissaoVendedor_TbComissãoVendedor"
        ReportDataSource1.Value = Me.TbComissãoVendedorBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "WelroRen.RelatorioProducaoVendedor.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(-1, 63)
        Me.ReportViewer1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(631, 351)
        Me.ReportViewer1.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(288, 17)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(75, 14)
        Me.Label3.TabIndex = 18
        Me.Label3.Text = "Data Final:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(7, 9)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(82, 14)
        Me.Label2.TabIndex = 17
        Me.Label2.Text = "Data Inicial:"
        '
        'Button1
        '
        Me.Button1.Image = My.Resources.Resources.lupa_20_20
        Me.Button1.Location = New System.Drawing.Point(544, 35)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(40, 25)
        Me.Button1.TabIndex = 16
        Me.Button1.UseVisualStyleBackColor = True
        '
        'data1
        '
        Me.data1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.data1.Location = New System.Drawing.Point(97, 9)
        Me.data1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.data1.Name = "data1"
        Me.data1.Size = New System.Drawing.Size(183, 22)
        Me.data1.TabIndex = 15
        '
        'data2
        '
        Me.data2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.data2.Location = New System.Drawing.Point(371, 9)
        Me.data2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.data2.Name = "data2"
        Me.data2.Size = New System.Drawing.Size(166, 22)
        Me.data2.TabIndex = 14
        '
        'TbComissãoVendedorTableAdapter
        '
        Me.TbComissãoVendedorTableAdapter.ClearBeforeFill = True
        '
        'VendedorToolStripTextBox1
        '
        Me.VendedorToolStripTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.VendedorToolStripTextBox1.Location = New System.Drawing.Point(97, 35)
        Me.VendedorToolStripTextBox1.Name = "VendedorToolStripTextBox1"
        Me.VendedorToolStripTextBox1.Size = New System.Drawing.Size(440, 22)
        Me.VendedorToolStripTextBox1.TabIndex = 19
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(17, 37)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(73, 14)
        Me.Label1.TabIndex = 20
        Me.Label1.Text = "Vendedor:"
        '
        'Button2
        '
        Me.Button2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button2.Image = My.Resources.Resources.wqir2020
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button2.Location = New System.Drawing.Point(557, 420)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 43)
        Me.Button2.TabIndex = 21
        Me.Button2.Text = "Voltar"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button2.UseVisualStyleBackColor = True
        '
        'FrmRelatorioProducaoVendas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(643, 471)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.VendedorToolStripTextBox1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.data1)
        Me.Controls.Add(Me.data2)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Name = "FrmRelatorioProducaoVendas"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FrmRelatorioProduçãoVendas"
        CType(Me.TbComissãoVendedorBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsTbComissaoVendedor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents TbComissãoVendedorBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsTbComissaoVendedor As WelroRen.DsTipodePagamentos
    Friend WithEvents TbComissãoVendedorTableAdapter As WelroRen.DsTipodePagamentosTableAdapters.TbComissãoVendedorTableAdapter
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents data1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents data2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents VendedorToolStripTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
