<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmAdicionarProduto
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
        Me.txtcodigo = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtcodigoBarras = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtProdutos = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtDescricao = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cboFornecedor = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.CboEmpresa = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtGrade = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtNotaFiscal = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtdatacompra = New System.Windows.Forms.DateTimePicker()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtEstoque = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtQuantidade = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtPrecoCusto = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TxtPrecoVenda = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtPrecoPromocao = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtMargemLucroVenda = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtMargemLucroPromocao = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtvalorTotalEstoque = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(12, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Código:"
        '
        'txtcodigo
        '
        Me.txtcodigo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtcodigo.Location = New System.Drawing.Point(130, 15)
        Me.txtcodigo.Name = "txtcodigo"
        Me.txtcodigo.ReadOnly = True
        Me.txtcodigo.Size = New System.Drawing.Size(210, 21)
        Me.txtcodigo.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(12, 46)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Código de Barras:"
        '
        'txtcodigoBarras
        '
        Me.txtcodigoBarras.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtcodigoBarras.Location = New System.Drawing.Point(130, 43)
        Me.txtcodigoBarras.Name = "txtcodigoBarras"
        Me.txtcodigoBarras.ReadOnly = True
        Me.txtcodigoBarras.Size = New System.Drawing.Size(210, 21)
        Me.txtcodigoBarras.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(12, 74)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Produto:"
        '
        'txtProdutos
        '
        Me.txtProdutos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtProdutos.Location = New System.Drawing.Point(130, 71)
        Me.txtProdutos.Name = "txtProdutos"
        Me.txtProdutos.ReadOnly = True
        Me.txtProdutos.Size = New System.Drawing.Size(210, 21)
        Me.txtProdutos.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(12, 102)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Descrição:"
        '
        'txtDescricao
        '
        Me.txtDescricao.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDescricao.Location = New System.Drawing.Point(130, 99)
        Me.txtDescricao.Name = "txtDescricao"
        Me.txtDescricao.ReadOnly = True
        Me.txtDescricao.Size = New System.Drawing.Size(210, 21)
        Me.txtDescricao.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(12, 130)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Fornecedor:"
        '
        'cboFornecedor
        '
        Me.cboFornecedor.FormattingEnabled = True
        Me.cboFornecedor.Location = New System.Drawing.Point(130, 127)
        Me.cboFornecedor.Name = "cboFornecedor"
        Me.cboFornecedor.Size = New System.Drawing.Size(210, 21)
        Me.cboFornecedor.TabIndex = 9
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
        'CboEmpresa
        '
        Me.CboEmpresa.FormattingEnabled = True
        Me.CboEmpresa.Location = New System.Drawing.Point(130, 155)
        Me.CboEmpresa.Name = "CboEmpresa"
        Me.CboEmpresa.Size = New System.Drawing.Size(210, 21)
        Me.CboEmpresa.TabIndex = 11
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
        'txtGrade
        '
        Me.txtGrade.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtGrade.Location = New System.Drawing.Point(130, 183)
        Me.txtGrade.Name = "txtGrade"
        Me.txtGrade.Size = New System.Drawing.Size(210, 21)
        Me.txtGrade.TabIndex = 13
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
        Me.Label10.Text = "Estoque Atual:"
        '
        'txtEstoque
        '
        Me.txtEstoque.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtEstoque.Location = New System.Drawing.Point(480, 15)
        Me.txtEstoque.Name = "txtEstoque"
        Me.txtEstoque.ReadOnly = True
        Me.txtEstoque.Size = New System.Drawing.Size(130, 21)
        Me.txtEstoque.TabIndex = 19
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(360, 46)
        Me.Label11.Name = "Label11"
        Me.Label11.TabIndex = 20
        Me.Label11.Text = "Quantidade:"
        '
        'txtQuantidade
        '
        Me.txtQuantidade.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtQuantidade.Location = New System.Drawing.Point(480, 43)
        Me.txtQuantidade.Name = "txtQuantidade"
        Me.txtQuantidade.Size = New System.Drawing.Size(130, 21)
        Me.txtQuantidade.TabIndex = 21
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(360, 74)
        Me.Label12.Name = "Label12"
        Me.Label12.TabIndex = 22
        Me.Label12.Text = "Preço de Custo:"
        '
        'txtPrecoCusto
        '
        Me.txtPrecoCusto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPrecoCusto.Location = New System.Drawing.Point(480, 71)
        Me.txtPrecoCusto.Name = "txtPrecoCusto"
        Me.txtPrecoCusto.Size = New System.Drawing.Size(130, 21)
        Me.txtPrecoCusto.TabIndex = 23
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(360, 102)
        Me.Label13.Name = "Label13"
        Me.Label13.TabIndex = 24
        Me.Label13.Text = "Preço de Venda:"
        '
        'TxtPrecoVenda
        '
        Me.TxtPrecoVenda.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtPrecoVenda.Location = New System.Drawing.Point(480, 99)
        Me.TxtPrecoVenda.Name = "TxtPrecoVenda"
        Me.TxtPrecoVenda.Size = New System.Drawing.Size(130, 21)
        Me.TxtPrecoVenda.TabIndex = 25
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
        'txtPrecoPromocao
        '
        Me.txtPrecoPromocao.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPrecoPromocao.Location = New System.Drawing.Point(480, 127)
        Me.txtPrecoPromocao.Name = "txtPrecoPromocao"
        Me.txtPrecoPromocao.Size = New System.Drawing.Size(130, 21)
        Me.txtPrecoPromocao.TabIndex = 27
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(360, 158)
        Me.Label15.Name = "Label15"
        Me.Label15.TabIndex = 28
        Me.Label15.Text = "Margem Venda %:"
        '
        'txtMargemLucroVenda
        '
        Me.txtMargemLucroVenda.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMargemLucroVenda.Location = New System.Drawing.Point(480, 155)
        Me.txtMargemLucroVenda.Name = "txtMargemLucroVenda"
        Me.txtMargemLucroVenda.ReadOnly = True
        Me.txtMargemLucroVenda.Size = New System.Drawing.Size(130, 21)
        Me.txtMargemLucroVenda.TabIndex = 29
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(360, 186)
        Me.Label16.Name = "Label16"
        Me.Label16.TabIndex = 30
        Me.Label16.Text = "Margem Promo. %:"
        '
        'txtMargemLucroPromocao
        '
        Me.txtMargemLucroPromocao.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMargemLucroPromocao.Location = New System.Drawing.Point(480, 183)
        Me.txtMargemLucroPromocao.Name = "txtMargemLucroPromocao"
        Me.txtMargemLucroPromocao.ReadOnly = True
        Me.txtMargemLucroPromocao.Size = New System.Drawing.Size(130, 21)
        Me.txtMargemLucroPromocao.TabIndex = 31
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.ForeColor = System.Drawing.Color.White
        Me.Label17.Location = New System.Drawing.Point(360, 214)
        Me.Label17.Name = "Label17"
        Me.Label17.TabIndex = 32
        Me.Label17.Text = "Valor do Estoque:"
        '
        'txtvalorTotalEstoque
        '
        Me.txtvalorTotalEstoque.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtvalorTotalEstoque.Location = New System.Drawing.Point(480, 211)
        Me.txtvalorTotalEstoque.Name = "txtvalorTotalEstoque"
        Me.txtvalorTotalEstoque.ReadOnly = True
        Me.txtvalorTotalEstoque.Size = New System.Drawing.Size(130, 21)
        Me.txtvalorTotalEstoque.TabIndex = 33
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button1.Location = New System.Drawing.Point(12, 270)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(90, 30)
        Me.Button1.TabIndex = 34
        Me.Button1.Text = "Adicionar"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button2.Location = New System.Drawing.Point(520, 270)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(90, 30)
        Me.Button2.TabIndex = 35
        Me.Button2.Text = "Voltar"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'FrmAdicionarProduto
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(630, 312)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.txtvalorTotalEstoque)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.txtMargemLucroPromocao)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.txtMargemLucroVenda)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.txtPrecoPromocao)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.TxtPrecoVenda)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.txtPrecoCusto)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.txtQuantidade)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.txtEstoque)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.txtdatacompra)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.txtNotaFiscal)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtGrade)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.CboEmpresa)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.cboFornecedor)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtDescricao)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtProdutos)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtcodigoBarras)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtcodigo)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "FrmAdicionarProduto"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Adicionar Quantidade ao Estoque"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtcodigo As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtcodigoBarras As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtProdutos As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtDescricao As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cboFornecedor As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents CboEmpresa As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtGrade As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtNotaFiscal As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtdatacompra As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtEstoque As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtQuantidade As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtPrecoCusto As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TxtPrecoVenda As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtPrecoPromocao As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtMargemLucroVenda As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtMargemLucroPromocao As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtvalorTotalEstoque As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
