<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmProcuraProduto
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
        Me.gv = New System.Windows.Forms.DataGridView()
        Me.txtnomeProduto = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.NomeProdutoTextBox = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Dim NomeProdutoLabel As System.Windows.Forms.Label
        NomeProdutoLabel = New System.Windows.Forms.Label()
        CType(Me.gv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NomeProdutoLabel
        '
        NomeProdutoLabel.AutoSize = True
        NomeProdutoLabel.Location = New System.Drawing.Point(13, 246)
        NomeProdutoLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        NomeProdutoLabel.Name = "NomeProdutoLabel"
        NomeProdutoLabel.Size = New System.Drawing.Size(78, 13)
        NomeProdutoLabel.TabIndex = 14
        NomeProdutoLabel.Text = "Nome Produto:"
        '
        'gv
        '
        Me.gv.AllowUserToAddRows = False
        Me.gv.AllowUserToDeleteRows = False
        Me.gv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.gv.Location = New System.Drawing.Point(12, 35)
        Me.gv.Name = "gv"
        Me.gv.ReadOnly = True
        Me.gv.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.gv.Size = New System.Drawing.Size(397, 202)
        Me.gv.TabIndex = 10
        '
        'txtnomeProduto
        '
        Me.txtnomeProduto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtnomeProduto.Location = New System.Drawing.Point(124, 11)
        Me.txtnomeProduto.Name = "txtnomeProduto"
        Me.txtnomeProduto.Size = New System.Drawing.Size(228, 20)
        Me.txtnomeProduto.TabIndex = 9
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(12, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(110, 12)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Consulta do Produto:"
        '
        'NomeProdutoTextBox
        '
        Me.NomeProdutoTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NomeProdutoTextBox.Location = New System.Drawing.Point(13, 266)
        Me.NomeProdutoTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.NomeProdutoTextBox.Name = "NomeProdutoTextBox"
        Me.NomeProdutoTextBox.Size = New System.Drawing.Size(396, 20)
        Me.NomeProdutoTextBox.TabIndex = 15
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(16, 298)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(106, 50)
        Me.Button2.TabIndex = 18
        Me.Button2.Text = "Adicionar"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button3.Image = My.Resources.Resources.wqir2020
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button3.Location = New System.Drawing.Point(334, 306)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 43)
        Me.Button3.TabIndex = 19
        Me.Button3.Text = "Voltar"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Image = My.Resources.Resources.lupa_20_20
        Me.Button1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button1.Location = New System.Drawing.Point(358, 1)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(53, 30)
        Me.Button1.TabIndex = 11
        Me.Button1.UseVisualStyleBackColor = True
        '
        'FrmProcuraProduto
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(425, 358)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(NomeProdutoLabel)
        Me.Controls.Add(Me.NomeProdutoTextBox)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.gv)
        Me.Controls.Add(Me.txtnomeProduto)
        Me.Controls.Add(Me.Label1)
        Me.Name = "FrmProcuraProduto"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FrmProcuraProduto"
        CType(Me.gv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents gv As System.Windows.Forms.DataGridView
    Friend WithEvents txtnomeProduto As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents NomeProdutoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
