<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmCadastroEstoque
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtcodbarras = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtproduto = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtdescricao = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cboFornecedor = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cbocategoria = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cboEmpresa = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.cboGrade = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtNotaFiscal = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtdatacompra = New System.Windows.Forms.DateTimePicker()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtestoqueinicial = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtprecoCusto = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtPrecoVenda = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtporcentagem = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtpromocao = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtporcentagem2 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtValorEstoque = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtPeso = New System.Windows.Forms.TextBox()
        Me.Foto = New System.Windows.Forms.PictureBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.txtimagem = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        CType(Me.Foto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(12, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Código de Barras:"
        '
        'txtcodbarras
        '
        Me.txtcodbarras.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtcodbarras.Location = New System.Drawing.Point(130, 15)
        Me.txtcodbarras.Name = "txtcodbarras"
        Me.txtcodbarras.Size = New System.Drawing.Size(210, 21)
        Me.txtcodbarras.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(12, 46)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Produto:"
        '
        'txtproduto
        '
        Me.txtproduto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtproduto.Location = New System.Drawing.Point(130, 43)
        Me.txtproduto.Name = "txtproduto"
        Me.txtproduto.Size = New System.Drawing.Size(210, 21)
        Me.txtproduto.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(12, 74)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Descrição:"
        '
        'txtdescricao
        '
        Me.txtdescricao.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtdescricao.Location = New System.Drawing.Point(130, 71)
        Me.txtdescricao.Name = "txtdescricao"
        Me.txtdescricao.Size = New System.Drawing.Size(210, 21)
        Me.txtdescricao.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(12, 102)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Fornecedor:"
        '
        'cboFornecedor
        '
        Me.cboFornecedor.FormattingEnabled = True
        Me.cboFornecedor.Location = New System.Drawing.Point(130, 99)
        Me.cboFornecedor.Name = "cboFornecedor"
        Me.cboFornecedor.Size = New System.Drawing.Size(210, 21)
        Me.cboFornecedor.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(12, 130)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Categoria:"
        '
        'cbocategoria
        '
        Me.cbocategoria.FormattingEnabled = True
        Me.cbocategoria.Location = New System.Drawing.Point(130, 127)
        Me.cbocategoria.Name = "cbocategoria"
        Me.cbocategoria.Size = New System.Drawing.Size(210, 21)
        Me.cbocategoria.TabIndex = 9
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(12, 158)
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Empresa:"
        '
        'cboEmpresa
        '
        Me.cboEmpresa.FormattingEnabled = True
        Me.cboEmpresa.Location = New System.Drawing.Point(130, 155)
        Me.cboEmpresa.Name = "cboEmpresa"
        Me.cboEmpresa.Size = New System.Drawing.Size(210, 21)
        Me.cboEmpresa.TabIndex = 11
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(12, 186)
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Grade:"
        '
        'cboGrade
        '
        Me.cboGrade.FormattingEnabled = True
        Me.cboGrade.Location = New System.Drawing.Point(130, 183)
        Me.cboGrade.Name = "cboGrade"
        Me.cboGrade.Size = New System.Drawing.Size(210, 21)
        Me.cboGrade.TabIndex = 13
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(12, 214)
        Me.Label8.Name = "Label8"
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "Nota Fiscal:"
        '
        'txtNotaFiscal
        '
        Me.txtNotaFiscal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNotaFiscal.Location = New System.Drawing.Point(130, 211)
        Me.txtNotaFiscal.Name = "txtNotaFiscal"
        Me.txtNotaFiscal.Size = New System.Drawing.Size(210, 21)
        Me.txtNotaFiscal.TabIndex = 15
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(12, 242)
        Me.Label9.Name = "Label9"
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "Data da Compra:"
        '
        'txtdatacompra
        '
        Me.txtdatacompra.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.txtdatacompra.Location = New System.Drawing.Point(130, 239)
        Me.txtdatacompra.Name = "txtdatacompra"
        Me.txtdatacompra.Size = New System.Drawing.Size(110, 21)
        Me.txtdatacompra.TabIndex = 17
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(360, 18)
        Me.Label10.Name = "Label10"
        Me.Label10.TabIndex = 18
        Me.Label10.Text = "Estoque Inicial:"
        '
        'txtestoqueinicial
        '
        Me.txtestoqueinicial.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtestoqueinicial.Location = New System.Drawing.Point(480, 15)
        Me.txtestoqueinicial.Name = "txtestoqueinicial"
        Me.txtestoqueinicial.Size = New System.Drawing.Size(110, 21)
        Me.txtestoqueinicial.TabIndex = 19
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(360, 46)
        Me.Label11.Name = "Label11"
        Me.Label11.TabIndex = 20
        Me.Label11.Text = "Preço de Custo:"
        '
        'txtprecoCusto
        '
        Me.txtprecoCusto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprecoCusto.Location = New System.Drawing.Point(480, 43)
        Me.txtprecoCusto.Name = "txtprecoCusto"
        Me.txtprecoCusto.Size = New System.Drawing.Size(110, 21)
        Me.txtprecoCusto.TabIndex = 21
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(360, 74)
        Me.Label12.Name = "Label12"
        Me.Label12.TabIndex = 22
        Me.Label12.Text = "Preço de Venda:"
        '
        'txtPrecoVenda
        '
        Me.txtPrecoVenda.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPrecoVenda.Location = New System.Drawing.Point(480, 71)
        Me.txtPrecoVenda.Name = "txtPrecoVenda"
        Me.txtPrecoVenda.Size = New System.Drawing.Size(110, 21)
        Me.txtPrecoVenda.TabIndex = 23
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(360, 102)
        Me.Label13.Name = "Label13"
        Me.Label13.TabIndex = 24
        Me.Label13.Text = "Margem Venda %:"
        '
        'txtporcentagem
        '
        Me.txtporcentagem.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtporcentagem.Location = New System.Drawing.Point(480, 99)
        Me.txtporcentagem.Name = "txtporcentagem"
        Me.txtporcentagem.ReadOnly = True
        Me.txtporcentagem.Size = New System.Drawing.Size(110, 21)
        Me.txtporcentagem.TabIndex = 25
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(360, 130)
        Me.Label14.Name = "Label14"
        Me.Label14.TabIndex = 26
        Me.Label14.Text = "Preço Promoção:"
        '
        'txtpromocao
        '
        Me.txtpromocao.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpromocao.Location = New System.Drawing.Point(480, 127)
        Me.txtpromocao.Name = "txtpromocao"
        Me.txtpromocao.Size = New System.Drawing.Size(110, 21)
        Me.txtpromocao.TabIndex = 27
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(360, 158)
        Me.Label15.Name = "Label15"
        Me.Label15.TabIndex = 28
        Me.Label15.Text = "Margem Promo. %:"
        '
        'txtporcentagem2
        '
        Me.txtporcentagem2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtporcentagem2.Location = New System.Drawing.Point(480, 155)
        Me.txtporcentagem2.Name = "txtporcentagem2"
        Me.txtporcentagem2.ReadOnly = True
        Me.txtporcentagem2.Size = New System.Drawing.Size(110, 21)
        Me.txtporcentagem2.TabIndex = 29
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(360, 186)
        Me.Label16.Name = "Label16"
        Me.Label16.TabIndex = 30
        Me.Label16.Text = "Valor do Estoque:"
        '
        'txtValorEstoque
        '
        Me.txtValorEstoque.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtValorEstoque.Location = New System.Drawing.Point(480, 183)
        Me.txtValorEstoque.Name = "txtValorEstoque"
        Me.txtValorEstoque.ReadOnly = True
        Me.txtValorEstoque.Size = New System.Drawing.Size(110, 21)
        Me.txtValorEstoque.TabIndex = 31
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.ForeColor = System.Drawing.Color.White
        Me.Label17.Location = New System.Drawing.Point(360, 214)
        Me.Label17.Name = "Label17"
        Me.Label17.TabIndex = 32
        Me.Label17.Text = "Peso:"
        '
        'txtPeso
        '
        Me.txtPeso.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPeso.Location = New System.Drawing.Point(480, 211)
        Me.txtPeso.Name = "txtPeso"
        Me.txtPeso.Size = New System.Drawing.Size(110, 21)
        Me.txtPeso.TabIndex = 33
        '
        'Foto
        '
        Me.Foto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Foto.Location = New System.Drawing.Point(610, 15)
        Me.Foto.Name = "Foto"
        Me.Foto.Size = New System.Drawing.Size(120, 120)
        Me.Foto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Foto.TabIndex = 34
        Me.Foto.TabStop = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button3.Location = New System.Drawing.Point(610, 141)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(120, 28)
        Me.Button3.TabIndex = 35
        Me.Button3.Text = "Foto"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'txtimagem
        '
        Me.txtimagem.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtimagem.Location = New System.Drawing.Point(610, 175)
        Me.txtimagem.Name = "txtimagem"
        Me.txtimagem.ReadOnly = True
        Me.txtimagem.Size = New System.Drawing.Size(120, 21)
        Me.txtimagem.TabIndex = 36
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button1.Location = New System.Drawing.Point(12, 270)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(90, 30)
        Me.Button1.TabIndex = 37
        Me.Button1.Text = "Cadastrar"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button2.Location = New System.Drawing.Point(640, 270)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(90, 30)
        Me.Button2.TabIndex = 38
        Me.Button2.Text = "Voltar"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'FrmCadastroEstoque
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(745, 312)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.txtimagem)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Foto)
        Me.Controls.Add(Me.txtPeso)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.txtValorEstoque)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.txtporcentagem2)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.txtpromocao)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.txtporcentagem)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.txtPrecoVenda)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.txtprecoCusto)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.txtestoqueinicial)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.txtdatacompra)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.txtNotaFiscal)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.cboGrade)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.cboEmpresa)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.cbocategoria)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.cboFornecedor)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtdescricao)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtproduto)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtcodbarras)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "FrmCadastroEstoque"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cadastro de Produtos"
        CType(Me.Foto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtcodbarras As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtproduto As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtdescricao As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cboFornecedor As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cbocategoria As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cboEmpresa As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cboGrade As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtNotaFiscal As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtdatacompra As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtestoqueinicial As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtprecoCusto As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtPrecoVenda As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtporcentagem As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtpromocao As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtporcentagem2 As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtValorEstoque As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtPeso As System.Windows.Forms.TextBox
    Friend WithEvents Foto As System.Windows.Forms.PictureBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents txtimagem As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
