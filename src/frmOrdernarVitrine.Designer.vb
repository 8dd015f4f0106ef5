<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOrdernarVitrine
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
        Me.gv = New System.Windows.Forms.DataGridView()
        Me.txtCodigoBarras = New System.Windows.Forms.TextBox()
        Me.txtProdutos = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.pcFoto = New System.Windows.Forms.PictureBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.gv2 = New System.Windows.Forms.DataGridView()
        Me.txtCodigoBarrasSite = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtCodigoBarrasEstoque = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.txtPosicao = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtPosicaoEstoque = New System.Windows.Forms.TextBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.cbocategoria = New System.Windows.Forms.ComboBox()
        Me.Button6 = New System.Windows.Forms.Button()
        CType(Me.gv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pcFoto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gv2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gv
        '
        Me.gv.AllowUserToAddRows = False
        Me.gv.AllowUserToDeleteRows = False
        Me.gv.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.gv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.gv.Location = New System.Drawing.Point(12, 266)
        Me.gv.Name = "gv"
        Me.gv.ReadOnly = True
        Me.gv.Size = New System.Drawing.Size(605, 161)
        Me.gv.TabIndex = 1
        '
        'txtCodigoBarras
        '
        Me.txtCodigoBarras.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCodigoBarras.Location = New System.Drawing.Point(964, 262)
        Me.txtCodigoBarras.Name = "txtCodigoBarras"
        Me.txtCodigoBarras.Size = New System.Drawing.Size(57, 20)
        Me.txtCodigoBarras.TabIndex = 44
        Me.txtCodigoBarras.Visible = False
        '
        'txtProdutos
        '
        Me.txtProdutos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtProdutos.Location = New System.Drawing.Point(964, 288)
        Me.txtProdutos.Name = "txtProdutos"
        Me.txtProdutos.Size = New System.Drawing.Size(57, 20)
        Me.txtProdutos.TabIndex = 45
        Me.txtProdutos.Visible = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button2.Image = My.Resources.Resources.wqir2020
        Me.Button2.Location = New System.Drawing.Point(946, 440)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 68)
        Me.Button2.TabIndex = 47
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button2.UseVisualStyleBackColor = False
        '
        'TextBox2
        '
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox2.Location = New System.Drawing.Point(12, 212)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(267, 20)
        Me.TextBox2.TabIndex = 50
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button1.Image = My.Resources.Resources.lupa_20_201
        Me.Button1.Location = New System.Drawing.Point(285, 210)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(38, 23)
        Me.Button1.TabIndex = 49
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(9, 196)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(78, 13)
        Me.Label1.TabIndex = 48
        Me.Label1.Text = "Nome Produto:"
        '
        'pcFoto
        '
        Me.pcFoto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pcFoto.Image = My.Resources.Resources.foto
        Me.pcFoto.Location = New System.Drawing.Point(861, 12)
        Me.pcFoto.Name = "pcFoto"
        Me.pcFoto.Size = New System.Drawing.Size(160, 240)
        Me.pcFoto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pcFoto.TabIndex = 68
        Me.pcFoto.TabStop = False
        '
        'TextBox1
        '
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.Location = New System.Drawing.Point(350, 212)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(143, 20)
        Me.TextBox1.TabIndex = 71
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button3.Image = My.Resources.Resources.lupa_20_201
        Me.Button3.Location = New System.Drawing.Point(510, 210)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(38, 23)
        Me.Button3.TabIndex = 70
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(347, 196)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(76, 13)
        Me.Label2.TabIndex = 69
        Me.Label2.Text = "Codigo Barras:"
        '
        'gv2
        '
        Me.gv2.AllowUserToAddRows = False
        Me.gv2.AllowUserToDeleteRows = False
        Me.gv2.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.gv2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.gv2.Location = New System.Drawing.Point(12, 12)
        Me.gv2.Name = "gv2"
        Me.gv2.ReadOnly = True
        Me.gv2.Size = New System.Drawing.Size(581, 161)
        Me.gv2.TabIndex = 72
        '
        'txtCodigoBarrasSite
        '
        Me.txtCodigoBarrasSite.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCodigoBarrasSite.Location = New System.Drawing.Point(606, 34)
        Me.txtCodigoBarrasSite.Name = "txtCodigoBarrasSite"
        Me.txtCodigoBarrasSite.Size = New System.Drawing.Size(96, 20)
        Me.txtCodigoBarrasSite.TabIndex = 74
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(603, 18)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(71, 13)
        Me.Label4.TabIndex = 73
        Me.Label4.Text = "IdProdutoSite"
        '
        'txtCodigoBarrasEstoque
        '
        Me.txtCodigoBarrasEstoque.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCodigoBarrasEstoque.Location = New System.Drawing.Point(631, 285)
        Me.txtCodigoBarrasEstoque.Name = "txtCodigoBarrasEstoque"
        Me.txtCodigoBarrasEstoque.Size = New System.Drawing.Size(96, 20)
        Me.txtCodigoBarrasEstoque.TabIndex = 76
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(628, 269)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(92, 13)
        Me.Label5.TabIndex = 75
        Me.Label5.Text = "IdProdutoEstoque"
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button4.Image = My.Resources.Resources.delete_1_
        Me.Button4.Location = New System.Drawing.Point(631, 328)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(96, 99)
        Me.Button4.TabIndex = 77
        Me.Button4.Text = "Tirar da Vitrine"
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button4.UseVisualStyleBackColor = False
        '
        'txtPosicao
        '
        Me.txtPosicao.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPosicao.Location = New System.Drawing.Point(606, 87)
        Me.txtPosicao.Name = "txtPosicao"
        Me.txtPosicao.Size = New System.Drawing.Size(96, 20)
        Me.txtPosicao.TabIndex = 78
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(606, 71)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(45, 13)
        Me.Label3.TabIndex = 79
        Me.Label3.Text = "Posição"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(744, 269)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(45, 13)
        Me.Label6.TabIndex = 81
        Me.Label6.Text = "Posição"
        '
        'txtPosicaoEstoque
        '
        Me.txtPosicaoEstoque.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPosicaoEstoque.Location = New System.Drawing.Point(744, 285)
        Me.txtPosicaoEstoque.Name = "txtPosicaoEstoque"
        Me.txtPosicaoEstoque.Size = New System.Drawing.Size(96, 20)
        Me.txtPosicaoEstoque.TabIndex = 80
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button5.Image = My.Resources.Resources.touch
        Me.Button5.Location = New System.Drawing.Point(744, 328)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(96, 99)
        Me.Button5.TabIndex = 82
        Me.Button5.Text = "Trocar"
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(566, 194)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(55, 13)
        Me.Label7.TabIndex = 86
        Me.Label7.Text = "Categoria:"
        '
        'cbocategoria
        '
        Me.cbocategoria.FormattingEnabled = True
        Me.cbocategoria.Location = New System.Drawing.Point(569, 211)
        Me.cbocategoria.Name = "cbocategoria"
        Me.cbocategoria.Size = New System.Drawing.Size(181, 21)
        Me.cbocategoria.TabIndex = 85
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button6.Image = My.Resources.Resources.lupa_20_201
        Me.Button6.Location = New System.Drawing.Point(756, 209)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(38, 23)
        Me.Button6.TabIndex = 87
        Me.Button6.UseVisualStyleBackColor = False
        '
        'frmOrdernarVitrine
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(55, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1033, 520)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.cbocategoria)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtPosicaoEstoque)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtPosicao)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.txtCodigoBarrasEstoque)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtCodigoBarrasSite)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.gv2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.pcFoto)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.txtCodigoBarras)
        Me.Controls.Add(Me.txtProdutos)
        Me.Controls.Add(Me.gv)
        Me.Name = "frmOrdernarVitrine"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Posição"
        CType(Me.gv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pcFoto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gv2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents gv As System.Windows.Forms.DataGridView
    Friend WithEvents txtCodigoBarras As System.Windows.Forms.TextBox
    Friend WithEvents txtProdutos As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents pcFoto As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents gv2 As System.Windows.Forms.DataGridView
    Friend WithEvents txtCodigoBarrasSite As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtCodigoBarrasEstoque As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents txtPosicao As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtPosicaoEstoque As System.Windows.Forms.TextBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cbocategoria As System.Windows.Forms.ComboBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
End Class
