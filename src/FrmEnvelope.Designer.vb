<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmEnvelope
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
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.gvCliente = New System.Windows.Forms.DataGridView()
        Me.ckNome = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TXTCOPIAS = New System.Windows.Forms.TextBox()
        Me.Panel5.SuspendLayout()
        CType(Me.gvCliente, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel5
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.Button1)
        Me.Panel5.Controls.Add(Me.gvCliente)
        Me.Panel5.Controls.Add(Me.Button6)
        Me.Panel5.Controls.Add(Me.Button7)
        Me.Panel5.Location = New System.Drawing.Point(12, 12)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(390, 330)
        Me.Panel5.TabIndex = 47
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(266, 255)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(115, 57)
        Me.Button1.TabIndex = 43
        Me.Button1.Text = "Dispara"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'gvCliente
        '
        Me.gvCliente.AllowUserToAddRows = False
        Me.gvCliente.AllowUserToDeleteRows = False
        Me.gvCliente.AllowUserToResizeColumns = False
        Me.gvCliente.AllowUserToResizeRows = False
        Me.gvCliente.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.gvCliente.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ckNome})
        Me.gvCliente.Location = New System.Drawing.Point(14, 3)
        Me.gvCliente.Name = "gvCliente"
        Me.gvCliente.Size = New System.Drawing.Size(367, 246)
        Me.gvCliente.TabIndex = 39
        '
        'ckNome
        '
        Me.ckNome.HeaderText = ""
        Me.ckNome.Name = "ckNome"
        Me.ckNome.Width = 30
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(68, 255)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(44, 36)
        Me.Button6.TabIndex = 41
        Me.Button6.Text = "+"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(14, 255)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(47, 36)
        Me.Button7.TabIndex = 42
        Me.Button7.Text = "-"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.TXTCOPIAS)
        Me.Panel1.Location = New System.Drawing.Point(408, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(135, 128)
        Me.Panel1.TabIndex = 48
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(3, 56)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(115, 57)
        Me.Button2.TabIndex = 44
        Me.Button2.Text = "Dispara"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(17, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(69, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "N. Envelope:"
        '
        'TXTCOPIAS
        '
        Me.TXTCOPIAS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TXTCOPIAS.Location = New System.Drawing.Point(20, 29)
        Me.TXTCOPIAS.Name = "TXTCOPIAS"
        Me.TXTCOPIAS.Size = New System.Drawing.Size(77, 20)
        Me.TXTCOPIAS.TabIndex = 0
        Me.TXTCOPIAS.Text = "1"
        Me.TXTCOPIAS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FrmEnvelope
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(554, 354)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel5)
        Me.Name = "FrmEnvelope"
        Me.Text = "FrmEnvelope"
        Me.Panel5.ResumeLayout(False)
        CType(Me.gvCliente, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents gvCliente As System.Windows.Forms.DataGridView
    Friend WithEvents ckNome As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TXTCOPIAS As System.Windows.Forms.TextBox
End Class
