<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmRelatorioContasReceber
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
        Me.TbReceberBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DSrecebercontas = New WelroRen.DSrecebercontas()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TbReceberTableAdapter = New WelroRen.DSrecebercontasTableAdapters.TbReceberTableAdapter()
        Me.DataToolStripTextBox = New System.Windows.Forms.DateTimePicker()
        CType(Me.TbReceberBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSrecebercontas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TbReceberBindingSource
        '
        Me.TbReceberBindingSource.DataMember = "TbReceber"
        Me.TbReceberBindingSource.DataSource = Me.DSrecebercontas
        '
        'DSrecebercontas
        '
        Me.DSrecebercontas.DataSetName = "DSrecebercontas"
        Me.DSrecebercontas.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Button2
        '
        Me.Button2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button2.Image = My.Resources.Resources.wqir2020
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button2.Location = New System.Drawing.Point(579, 410)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 43)
        Me.Button2.TabIndex = 23
        Me.Button2.Text = "Voltar"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button2.UseVisualStyleBackColor = True
        '
        'ReportViewer1
        '
        ReportDataSource1.Name = "DSrecebercontas_TbReceber"
        ReportDataSource1.Value = Me.TbReceberBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "WelroRen.RelatorioContasReceber.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(12, 35)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(642, 369)
        Me.ReportViewer1.TabIndex = 24
        '
        'Button1
        '
        Me.Button1.Image = My.Resources.Resources.lupa_20_20
        Me.Button1.Location = New System.Drawing.Point(449, 4)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(40, 25)
        Me.Button1.TabIndex = 27
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(168, 7)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(82, 14)
        Me.Label2.TabIndex = 26
        Me.Label2.Text = "Data Inicial:"
        '
        'TbReceberTableAdapter
        '
        Me.TbReceberTableAdapter.ClearBeforeFill = True
        '
        'DataToolStripTextBox
        '
        Me.DataToolStripTextBox.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DataToolStripTextBox.Location = New System.Drawing.Point(258, 5)
        Me.DataToolStripTextBox.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.DataToolStripTextBox.Name = "DataToolStripTextBox"
        Me.DataToolStripTextBox.Size = New System.Drawing.Size(183, 22)
        Me.DataToolStripTextBox.TabIndex = 29
        '
        'FrmRelatorioContasReceber
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(674, 473)
        Me.Controls.Add(Me.DataToolStripTextBox)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.Button2)
        Me.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Name = "FrmRelatorioContasReceber"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FrmRelatorioContasReceber"
        CType(Me.TbReceberBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSrecebercontas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TbReceberBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DSrecebercontas As WelroRen.DSrecebercontas
    Friend WithEvents TbReceberTableAdapter As WelroRen.DSrecebercontasTableAdapters.TbReceberTableAdapter
    Friend WithEvents DataToolStripTextBox As System.Windows.Forms.DateTimePicker
End Class
