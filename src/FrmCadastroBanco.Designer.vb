<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmCadastroBanco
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
        Dim NumeroBancoLabel As System.Windows.Forms.Label
        Dim BancoLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmCadastroBanco))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.txtbanco = New System.Windows.Forms.TextBox()
        Me.txtNumeroBancoTextBox = New System.Windows.Forms.TextBox()
        Me.txtagencia = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        NumeroBancoLabel = New System.Windows.Forms.Label()
        BancoLabel = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'NumeroBancoLabel
        '
        NumeroBancoLabel.AutoSize = True
        NumeroBancoLabel.Location = New System.Drawing.Point(12, 12)
        NumeroBancoLabel.Name = "NumeroBancoLabel"
        NumeroBancoLabel.Size = New System.Drawing.Size(129, 16)
        NumeroBancoLabel.TabIndex = 5
        NumeroBancoLabel.Text = "Número do Banco:"
        '
        'BancoLabel
        '
        BancoLabel.AutoSize = True
        BancoLabel.Location = New System.Drawing.Point(12, 57)
        BancoLabel.Name = "BancoLabel"
        BancoLabel.Size = New System.Drawing.Size(116, 16)
        BancoLabel.TabIndex = 6
        BancoLabel.Text = "Nome do Banco:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(15, 102)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(141, 16)
        Label1.TabIndex = 8
        Label1.Text = "Número da Agência:"
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Label1)
        Me.Panel1.Controls.Add(BancoLabel)
        Me.Panel1.Controls.Add(Me.txtbanco)
        Me.Panel1.Controls.Add(NumeroBancoLabel)
        Me.Panel1.Controls.Add(Me.txtNumeroBancoTextBox)
        Me.Panel1.Controls.Add(Me.txtagencia)
        Me.Panel1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.Location = New System.Drawing.Point(9, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(373, 173)
        Me.Panel1.TabIndex = 0
        '
        'txtbanco
        '
        Me.txtbanco.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtbanco.Location = New System.Drawing.Point(15, 76)
        Me.txtbanco.Name = "txtbanco"
        Me.txtbanco.Size = New System.Drawing.Size(339, 23)
        Me.txtbanco.TabIndex = 7
        '
        'txtNumeroBancoTextBox
        '
        Me.txtNumeroBancoTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNumeroBancoTextBox.Location = New System.Drawing.Point(15, 31)
        Me.txtNumeroBancoTextBox.Name = "txtNumeroBancoTextBox"
        Me.txtNumeroBancoTextBox.Size = New System.Drawing.Size(126, 23)
        Me.txtNumeroBancoTextBox.TabIndex = 6
        '
        'txtagencia
        '
        Me.txtagencia.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtagencia.Location = New System.Drawing.Point(15, 121)
        Me.txtagencia.Name = "txtagencia"
        Me.txtagencia.Size = New System.Drawing.Size(141, 23)
        Me.txtagencia.TabIndex = 5
        '
        'Button2
        '
        Me.Button2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Image = My.Resources.Resources.wqir2020
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button2.Location = New System.Drawing.Point(310, 191)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 62)
        Me.Button2.TabIndex = 17
        Me.Button2.Text = "Voltar"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Image = My.Resources.Resources.salvar_2020
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button1.Location = New System.Drawing.Point(12, 191)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 62)
        Me.Button1.TabIndex = 16
        Me.Button1.Text = "Cadastrar"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button1.UseVisualStyleBackColor = True
        '
        'FrmCadastroBanco
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(394, 258)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmCadastroBanco"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cadastro de Agência"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents txtagencia As System.Windows.Forms.TextBox
    Friend WithEvents txtbanco As System.Windows.Forms.TextBox
    Friend WithEvents txtNumeroBancoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
