<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmCaixaPagamentos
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmCaixaPagamentos))
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.TbSessaoMoviementoCaixaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsRelatorioCaixaTipodePagamento = New WelroRen.DsTipodePagamentos()
        Me.TbSessaoMoviementoCaixaTableAdapter = New WelroRen.DsTipodePagamentosTableAdapters.TbSessaoMoviementoCaixaTableAdapter()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.data2 = New System.Windows.Forms.DateTimePicker()
        Me.data1 = New System.Windows.Forms.DateTimePicker()
        CType(Me.TbSessaoMoviementoCaixaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsRelatorioCaixaTipodePagamento, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ReportViewer1
        '
        ReportDataSource1.Name = "DsRelatorioCaixaTipodePagamento_TbSessaoMoviementoCaixa"
        ReportDataSource1.Value = Me.TbSessaoMoviementoCaixaBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "WelroRen.RelatorioCaixaTipodePagamento.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(8, 51)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(675, 485)
        Me.ReportViewer1.TabIndex = 0
        '
        'Button2
        '
        Me.Button2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button2.Image = Global.WelroRen.My.Resources.Resources.wqir2020
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button2.Location = New System.Drawing.Point(608, 542)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 43)
        Me.Button2.TabIndex = 10
        Me.Button2.Text = "Voltar"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button2.UseVisualStyleBackColor = True
        '
        'TbSessaoMoviementoCaixaBindingSource
        '
        Me.TbSessaoMoviementoCaixaBindingSource.DataMember = "TbSessaoMoviementoCaixa"
        Me.TbSessaoMoviementoCaixaBindingSource.DataSource = Me.DsRelatorioCaixaTipodePagamento
        '
        'DsRelatorioCaixaTipodePagamento
        '
        Me.DsRelatorioCaixaTipodePagamento.DataSetName = "DsRelatorioCaixaTipodePagamento"
        Me.DsRelatorioCaixaTipodePagamento.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TbSessaoMoviementoCaixaTableAdapter
        '
        Me.TbSessaoMoviementoCaixaTableAdapter.ClearBeforeFill = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(325, 3)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(74, 16)
        Me.Label2.TabIndex = 46
        Me.Label2.Text = "Data Final"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(107, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(82, 16)
        Me.Label1.TabIndex = 45
        Me.Label1.Text = "Data Inicial"
        '
        'Button1
        '
        Me.Button1.Image = Global.WelroRen.My.Resources.Resources.lupa_20_20
        Me.Button1.Location = New System.Drawing.Point(553, 3)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(69, 41)
        Me.Button1.TabIndex = 44
        Me.Button1.UseVisualStyleBackColor = True
        '
        'data2
        '
        Me.data2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.data2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.data2.Location = New System.Drawing.Point(328, 19)
        Me.data2.Name = "data2"
        Me.data2.Size = New System.Drawing.Size(206, 22)
        Me.data2.TabIndex = 42
        '
        'data1
        '
        Me.data1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.data1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.data1.Location = New System.Drawing.Point(107, 19)
        Me.data1.Name = "data1"
        Me.data1.Size = New System.Drawing.Size(200, 22)
        Me.data1.TabIndex = 43
        '
        'FrmCaixaPagamentos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(695, 589)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.data2)
        Me.Controls.Add(Me.data1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "FrmCaixaPagamentos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Caixa por Tipo de Pagamento"
        CType(Me.TbSessaoMoviementoCaixaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsRelatorioCaixaTipodePagamento, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents TbSessaoMoviementoCaixaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsRelatorioCaixaTipodePagamento As WelroRen.DsTipodePagamentos
    Friend WithEvents TbSessaoMoviementoCaixaTableAdapter As WelroRen.DsTipodePagamentosTableAdapters.TbSessaoMoviementoCaixaTableAdapter
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents data2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents data1 As System.Windows.Forms.DateTimePicker
End Class
