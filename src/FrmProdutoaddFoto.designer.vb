Imports System.Drawing
Imports System.Windows.Forms

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmProdutoaddFoto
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
        Dim Label5 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim ProdutoLabel As System.Windows.Forms.Label
        Dim DescricaoLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmProdutoaddFoto))
        Me.Label8 = New System.Windows.Forms.Label()
        Me.NumericUpDownBRT = New System.Windows.Forms.NumericUpDown()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.NumericUpDownFPS = New System.Windows.Forms.NumericUpDown()
        Me.ButtonVIDEO = New System.Windows.Forms.Button()
        Me.ButtonCAMARA = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.gv = New System.Windows.Forms.DataGridView()
        Me.txtStatus = New System.Windows.Forms.ComboBox()
        Me.txtQuantidade = New System.Windows.Forms.TextBox()
        Me.txtIdEstoque = New System.Windows.Forms.TextBox()
        Me.TXTid = New System.Windows.Forms.TextBox()
        Me.txtCodigoBarras = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtProdutos = New System.Windows.Forms.TextBox()
        Me.txtDescricao = New System.Windows.Forms.TextBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.picCaptura = New System.Windows.Forms.PictureBox()
        Me.picImagem = New System.Windows.Forms.PictureBox()
        Me.picFoto = New System.Windows.Forms.PictureBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Label5 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        ProdutoLabel = New System.Windows.Forms.Label()
        DescricaoLabel = New System.Windows.Forms.Label()
        CType(Me.NumericUpDownBRT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownFPS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCaptura, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picImagem, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picFoto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(529, 381)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(43, 13)
        Label5.TabIndex = 67
        Label5.Text = "Qtde.:"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(529, 337)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(48, 13)
        Label4.TabIndex = 66
        Label4.Text = "Status:"
        '
        'ProdutoLabel
        '
        ProdutoLabel.AutoSize = True
        ProdutoLabel.Location = New System.Drawing.Point(9, 379)
        ProdutoLabel.Name = "ProdutoLabel"
        ProdutoLabel.Size = New System.Drawing.Size(56, 13)
        ProdutoLabel.TabIndex = 60
        ProdutoLabel.Text = "Produto:"
        '
        'DescricaoLabel
        '
        DescricaoLabel.AutoSize = True
        DescricaoLabel.Location = New System.Drawing.Point(9, 424)
        DescricaoLabel.Name = "DescricaoLabel"
        DescricaoLabel.Size = New System.Drawing.Size(68, 13)
        DescricaoLabel.TabIndex = 61
        DescricaoLabel.Text = "Descrição:"
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(805, 311)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(30, 13)
        Me.Label8.TabIndex = 44
        Me.Label8.Text = "BRT"
        '
        'NumericUpDownBRT
        '
        Me.NumericUpDownBRT.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownBRT.BackColor = System.Drawing.Color.Black
        Me.NumericUpDownBRT.Enabled = False
        Me.NumericUpDownBRT.ForeColor = System.Drawing.Color.Yellow
        Me.NumericUpDownBRT.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDownBRT.Location = New System.Drawing.Point(839, 308)
        Me.NumericUpDownBRT.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.NumericUpDownBRT.Minimum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDownBRT.Name = "NumericUpDownBRT"
        Me.NumericUpDownBRT.Size = New System.Drawing.Size(80, 21)
        Me.NumericUpDownBRT.TabIndex = 43
        Me.NumericUpDownBRT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDownBRT.Value = New Decimal(New Integer() {300, 0, 0, 0})
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(805, 280)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(28, 13)
        Me.Label10.TabIndex = 42
        Me.Label10.Text = "FPS"
        '
        'NumericUpDownFPS
        '
        Me.NumericUpDownFPS.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownFPS.BackColor = System.Drawing.Color.Black
        Me.NumericUpDownFPS.Enabled = False
        Me.NumericUpDownFPS.ForeColor = System.Drawing.Color.Yellow
        Me.NumericUpDownFPS.Location = New System.Drawing.Point(839, 281)
        Me.NumericUpDownFPS.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.NumericUpDownFPS.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownFPS.Name = "NumericUpDownFPS"
        Me.NumericUpDownFPS.Size = New System.Drawing.Size(80, 21)
        Me.NumericUpDownFPS.TabIndex = 41
        Me.NumericUpDownFPS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDownFPS.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'ButtonVIDEO
        '
        Me.ButtonVIDEO.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonVIDEO.BackColor = System.Drawing.Color.Black
        Me.ButtonVIDEO.Enabled = False
        Me.ButtonVIDEO.ForeColor = System.Drawing.Color.Cyan
        Me.ButtonVIDEO.Location = New System.Drawing.Point(808, 335)
        Me.ButtonVIDEO.Name = "ButtonVIDEO"
        Me.ButtonVIDEO.Size = New System.Drawing.Size(111, 32)
        Me.ButtonVIDEO.TabIndex = 40
        Me.ButtonVIDEO.Text = "VIDEO"
        Me.ButtonVIDEO.UseVisualStyleBackColor = False
        Me.ButtonVIDEO.Visible = False
        '
        'ButtonCAMARA
        '
        Me.ButtonCAMARA.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonCAMARA.BackColor = System.Drawing.Color.Black
        Me.ButtonCAMARA.ForeColor = System.Drawing.Color.Cyan
        Me.ButtonCAMARA.Location = New System.Drawing.Point(646, 242)
        Me.ButtonCAMARA.Name = "ButtonCAMARA"
        Me.ButtonCAMARA.Size = New System.Drawing.Size(140, 64)
        Me.ButtonCAMARA.TabIndex = 36
        Me.ButtonCAMARA.Text = "LIGAR CAMARA"
        Me.ButtonCAMARA.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(311, 242)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(245, 82)
        Me.Button1.TabIndex = 35
        Me.Button1.Text = "Capturar Foto"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'gv
        '
        Me.gv.AllowUserToAddRows = False
        Me.gv.AllowUserToDeleteRows = False
        Me.gv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.gv.Location = New System.Drawing.Point(12, 12)
        Me.gv.Name = "gv"
        Me.gv.ReadOnly = True
        Me.gv.Size = New System.Drawing.Size(293, 324)
        Me.gv.TabIndex = 46
        '
        'txtStatus
        '
        Me.txtStatus.FormattingEnabled = True
        Me.txtStatus.Items.AddRange(New Object() {"Sim", "Não"})
        Me.txtStatus.Location = New System.Drawing.Point(532, 354)
        Me.txtStatus.Name = "txtStatus"
        Me.txtStatus.Size = New System.Drawing.Size(95, 21)
        Me.txtStatus.TabIndex = 65
        '
        'txtQuantidade
        '
        Me.txtQuantidade.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtQuantidade.Location = New System.Drawing.Point(532, 399)
        Me.txtQuantidade.Name = "txtQuantidade"
        Me.txtQuantidade.Size = New System.Drawing.Size(95, 21)
        Me.txtQuantidade.TabIndex = 64
        '
        'txtIdEstoque
        '
        Me.txtIdEstoque.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtIdEstoque.Enabled = False
        Me.txtIdEstoque.Location = New System.Drawing.Point(395, 355)
        Me.txtIdEstoque.Name = "txtIdEstoque"
        Me.txtIdEstoque.Size = New System.Drawing.Size(95, 21)
        Me.txtIdEstoque.TabIndex = 63
        '
        'TXTid
        '
        Me.TXTid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TXTid.Enabled = False
        Me.TXTid.Location = New System.Drawing.Point(285, 355)
        Me.TXTid.Name = "TXTid"
        Me.TXTid.Size = New System.Drawing.Size(95, 21)
        Me.TXTid.TabIndex = 62
        '
        'txtCodigoBarras
        '
        Me.txtCodigoBarras.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCodigoBarras.Location = New System.Drawing.Point(12, 355)
        Me.txtCodigoBarras.Name = "txtCodigoBarras"
        Me.txtCodigoBarras.Size = New System.Drawing.Size(267, 21)
        Me.txtCodigoBarras.TabIndex = 57
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(9, 339)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(94, 13)
        Me.Label3.TabIndex = 56
        Me.Label3.Text = "Codigo Barras:"
        '
        'txtProdutos
        '
        Me.txtProdutos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtProdutos.Location = New System.Drawing.Point(12, 398)
        Me.txtProdutos.Name = "txtProdutos"
        Me.txtProdutos.Size = New System.Drawing.Size(478, 21)
        Me.txtProdutos.TabIndex = 58
        '
        'txtDescricao
        '
        Me.txtDescricao.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDescricao.Location = New System.Drawing.Point(12, 443)
        Me.txtDescricao.Multiline = True
        Me.txtDescricao.Name = "txtDescricao"
        Me.txtDescricao.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtDescricao.Size = New System.Drawing.Size(478, 45)
        Me.txtDescricao.TabIndex = 59
        '
        'Button4
        '
        Me.Button4.Enabled = False
        Me.Button4.Image = My.Resources.Resources.altarar
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button4.Location = New System.Drawing.Point(711, 381)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 68)
        Me.Button4.TabIndex = 68
        Me.Button4.Text = "Alterar"
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Image = My.Resources.Resources.wqir2020
        Me.Button2.Location = New System.Drawing.Point(711, 456)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 47)
        Me.Button2.TabIndex = 45
        Me.Button2.UseVisualStyleBackColor = True
        '
        'picCaptura
        '
        Me.picCaptura.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picCaptura.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.picCaptura.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picCaptura.InitialImage = Nothing
        Me.picCaptura.Location = New System.Drawing.Point(561, 242)
        Me.picCaptura.Name = "picCaptura"
        Me.picCaptura.Size = New System.Drawing.Size(16, 15)
        Me.picCaptura.TabIndex = 39
        Me.picCaptura.TabStop = False
        Me.picCaptura.Visible = False
        '
        'picImagem
        '
        Me.picImagem.BackColor = System.Drawing.SystemColors.Control
        Me.picImagem.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picImagem.Location = New System.Drawing.Point(562, 12)
        Me.picImagem.Name = "picImagem"
        Me.picImagem.Size = New System.Drawing.Size(224, 224)
        Me.picImagem.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picImagem.TabIndex = 38
        Me.picImagem.TabStop = False
        '
        'picFoto
        '
        Me.picFoto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picFoto.Image = My.Resources.Resources.foto
        Me.picFoto.Location = New System.Drawing.Point(311, 12)
        Me.picFoto.Name = "picFoto"
        Me.picFoto.Size = New System.Drawing.Size(245, 224)
        Me.picFoto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picFoto.TabIndex = 37
        Me.picFoto.TabStop = False
        '
        'Button3
        '
        Me.Button3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button3.BackColor = System.Drawing.Color.Black
        Me.Button3.ForeColor = System.Drawing.Color.Cyan
        Me.Button3.Location = New System.Drawing.Point(646, 311)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(140, 64)
        Me.Button3.TabIndex = 69
        Me.Button3.Text = "Foto Local"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'FrmProdutoaddFoto
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(808, 515)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Label5)
        Me.Controls.Add(Label4)
        Me.Controls.Add(Me.txtStatus)
        Me.Controls.Add(Me.txtQuantidade)
        Me.Controls.Add(Me.txtIdEstoque)
        Me.Controls.Add(Me.TXTid)
        Me.Controls.Add(Me.txtCodigoBarras)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(ProdutoLabel)
        Me.Controls.Add(Me.txtProdutos)
        Me.Controls.Add(DescricaoLabel)
        Me.Controls.Add(Me.txtDescricao)
        Me.Controls.Add(Me.gv)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.NumericUpDownBRT)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.NumericUpDownFPS)
        Me.Controls.Add(Me.ButtonVIDEO)
        Me.Controls.Add(Me.ButtonCAMARA)
        Me.Controls.Add(Me.picCaptura)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.picImagem)
        Me.Controls.Add(Me.picFoto)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmProdutoaddFoto"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Trocar Foto"
        CType(Me.NumericUpDownBRT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownFPS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCaptura, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picImagem, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picFoto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownBRT As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownFPS As System.Windows.Forms.NumericUpDown
    Friend WithEvents ButtonVIDEO As System.Windows.Forms.Button
    Friend WithEvents ButtonCAMARA As System.Windows.Forms.Button
    Friend WithEvents picCaptura As System.Windows.Forms.PictureBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents picImagem As System.Windows.Forms.PictureBox
    Friend WithEvents picFoto As System.Windows.Forms.PictureBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents gv As System.Windows.Forms.DataGridView
    Friend WithEvents txtStatus As System.Windows.Forms.ComboBox
    Friend WithEvents txtQuantidade As System.Windows.Forms.TextBox
    Friend WithEvents txtIdEstoque As System.Windows.Forms.TextBox
    Friend WithEvents TXTid As System.Windows.Forms.TextBox
    Friend WithEvents txtCodigoBarras As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtProdutos As System.Windows.Forms.TextBox
    Friend WithEvents txtDescricao As System.Windows.Forms.TextBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
End Class
