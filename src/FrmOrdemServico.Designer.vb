<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmOrdemServico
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmOrdemServico))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtCelular = New System.Windows.Forms.TextBox()
        Me.txtTelefone = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtNos = New System.Windows.Forms.TextBox()
        Me.txtfantasia = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtcliente = New System.Windows.Forms.ComboBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtreferencia = New System.Windows.Forms.TextBox()
        Me.txtdataProcesso = New System.Windows.Forms.DateTimePicker()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtenderecojunto = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtuf = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtcidade = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtbairro = New System.Windows.Forms.TextBox()
        Me.txtcep = New System.Windows.Forms.MaskedTextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.GV = New System.Windows.Forms.DataGridView()
        Me.CodigoBarras = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Serviço = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Valor = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtSubtotal = New System.Windows.Forms.TextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.txttituloServiço = New System.Windows.Forms.ComboBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txtQuantidade = New System.Windows.Forms.TextBox()
        Me.txtcodigoBarras = New System.Windows.Forms.TextBox()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.txtProcuraProduto = New System.Windows.Forms.TextBox()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtValorFatura = New System.Windows.Forms.TextBox()
        Me.cboServicoFatura = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lblcaixa = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel5 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lbldata = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel4 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lblid = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.txtobs = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.txttotal = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.txtvencimento = New System.Windows.Forms.DateTimePicker()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtadianta = New System.Windows.Forms.TextBox()
        Me.txtResumoSubTotal = New System.Windows.Forms.TextBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.picCodeBar = New System.Windows.Forms.PictureBox()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.GV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.picCodeBar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Location = New System.Drawing.Point(14, 11)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(4)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(910, 483)
        Me.TabControl1.TabIndex = 1
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.picCodeBar)
        Me.TabPage1.Controls.Add(Me.Button8)
        Me.TabPage1.Controls.Add(Me.Button7)
        Me.TabPage1.Controls.Add(Me.Label21)
        Me.TabPage1.Controls.Add(Me.Label19)
        Me.TabPage1.Controls.Add(Me.txtCelular)
        Me.TabPage1.Controls.Add(Me.txtTelefone)
        Me.TabPage1.Controls.Add(Me.Label17)
        Me.TabPage1.Controls.Add(Me.txtNos)
        Me.TabPage1.Controls.Add(Me.txtfantasia)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.txtcliente)
        Me.TabPage1.Controls.Add(Me.Label20)
        Me.TabPage1.Controls.Add(Me.txtreferencia)
        Me.TabPage1.Controls.Add(Me.txtdataProcesso)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.txtenderecojunto)
        Me.TabPage1.Controls.Add(Me.Label11)
        Me.TabPage1.Controls.Add(Me.txtuf)
        Me.TabPage1.Controls.Add(Me.Label10)
        Me.TabPage1.Controls.Add(Me.txtcidade)
        Me.TabPage1.Controls.Add(Me.Label9)
        Me.TabPage1.Controls.Add(Me.txtbairro)
        Me.TabPage1.Controls.Add(Me.txtcep)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 27)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage1.Size = New System.Drawing.Size(902, 452)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Cliente:"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Image = My.Resources.Resources.altarar
        Me.Button8.Location = New System.Drawing.Point(657, 87)
        Me.Button8.Margin = New System.Windows.Forms.Padding(4)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(44, 51)
        Me.Button8.TabIndex = 68
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Image = My.Resources.Resources._2020
        Me.Button7.Location = New System.Drawing.Point(604, 87)
        Me.Button7.Margin = New System.Windows.Forms.Padding(4)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(44, 51)
        Me.Button7.TabIndex = 67
        Me.Button7.Text = "+"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(411, 156)
        Me.Label21.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(72, 18)
        Me.Label21.TabIndex = 66
        Me.Label21.Text = "Celular:"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(160, 156)
        Me.Label19.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(84, 18)
        Me.Label19.TabIndex = 65
        Me.Label19.Text = "Telefone:"
        '
        'txtCelular
        '
        Me.txtCelular.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCelular.Location = New System.Drawing.Point(416, 183)
        Me.txtCelular.Margin = New System.Windows.Forms.Padding(6, 4, 6, 4)
        Me.txtCelular.Name = "txtCelular"
        Me.txtCelular.Size = New System.Drawing.Size(232, 27)
        Me.txtCelular.TabIndex = 3
        '
        'txtTelefone
        '
        Me.txtTelefone.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTelefone.Location = New System.Drawing.Point(164, 183)
        Me.txtTelefone.Margin = New System.Windows.Forms.Padding(6, 4, 6, 4)
        Me.txtTelefone.Name = "txtTelefone"
        Me.txtTelefone.Size = New System.Drawing.Size(232, 27)
        Me.txtTelefone.TabIndex = 2
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(16, 11)
        Me.Label17.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(126, 18)
        Me.Label17.TabIndex = 62
        Me.Label17.Text = "Numero: O.S.:"
        '
        'txtNos
        '
        Me.txtNos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNos.Location = New System.Drawing.Point(16, 37)
        Me.txtNos.Margin = New System.Windows.Forms.Padding(6, 4, 6, 4)
        Me.txtNos.Name = "txtNos"
        Me.txtNos.Size = New System.Drawing.Size(232, 27)
        Me.txtNos.TabIndex = 61
        '
        'txtfantasia
        '
        Me.txtfantasia.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtfantasia.Location = New System.Drawing.Point(806, 37)
        Me.txtfantasia.Margin = New System.Windows.Forms.Padding(6, 4, 6, 4)
        Me.txtfantasia.Name = "txtfantasia"
        Me.txtfantasia.Size = New System.Drawing.Size(61, 27)
        Me.txtfantasia.TabIndex = 56
        Me.txtfantasia.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(801, 15)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(77, 18)
        Me.Label2.TabIndex = 55
        Me.Label2.Text = "Fantasia"
        Me.Label2.Visible = False
        '
        'txtcliente
        '
        Me.txtcliente.FormattingEnabled = True
        Me.txtcliente.Location = New System.Drawing.Point(17, 109)
        Me.txtcliente.Margin = New System.Windows.Forms.Padding(4)
        Me.txtcliente.Name = "txtcliente"
        Me.txtcliente.Size = New System.Drawing.Size(550, 26)
        Me.txtcliente.TabIndex = 0
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(561, 11)
        Me.Label20.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(101, 18)
        Me.Label20.TabIndex = 53
        Me.Label20.Text = "Referencia:"
        Me.Label20.Visible = False
        '
        'txtreferencia
        '
        Me.txtreferencia.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtreferencia.Location = New System.Drawing.Point(561, 37)
        Me.txtreferencia.Margin = New System.Windows.Forms.Padding(6, 4, 6, 4)
        Me.txtreferencia.Name = "txtreferencia"
        Me.txtreferencia.Size = New System.Drawing.Size(232, 27)
        Me.txtreferencia.TabIndex = 52
        Me.txtreferencia.Visible = False
        '
        'txtdataProcesso
        '
        Me.txtdataProcesso.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtdataProcesso.Location = New System.Drawing.Point(720, 109)
        Me.txtdataProcesso.Margin = New System.Windows.Forms.Padding(4)
        Me.txtdataProcesso.Name = "txtdataProcesso"
        Me.txtdataProcesso.Size = New System.Drawing.Size(145, 27)
        Me.txtdataProcesso.TabIndex = 42
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(716, 87)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(132, 18)
        Me.Label8.TabIndex = 43
        Me.Label8.Text = "Data Processo:"
        '
        'txtenderecojunto
        '
        Me.txtenderecojunto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtenderecojunto.Location = New System.Drawing.Point(19, 259)
        Me.txtenderecojunto.Margin = New System.Windows.Forms.Padding(6, 4, 6, 4)
        Me.txtenderecojunto.Name = "txtenderecojunto"
        Me.txtenderecojunto.Size = New System.Drawing.Size(629, 27)
        Me.txtenderecojunto.TabIndex = 4
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(780, 305)
        Me.Label11.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(36, 18)
        Me.Label11.TabIndex = 42
        Me.Label11.Text = "UF:"
        '
        'txtuf
        '
        Me.txtuf.FormattingEnabled = True
        Me.txtuf.Location = New System.Drawing.Point(781, 331)
        Me.txtuf.Margin = New System.Windows.Forms.Padding(6, 4, 6, 4)
        Me.txtuf.Name = "txtuf"
        Me.txtuf.Size = New System.Drawing.Size(105, 26)
        Me.txtuf.TabIndex = 7
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(387, 303)
        Me.Label10.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(71, 18)
        Me.Label10.TabIndex = 41
        Me.Label10.Text = "Cidade:"
        '
        'txtcidade
        '
        Me.txtcidade.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtcidade.Location = New System.Drawing.Point(387, 331)
        Me.txtcidade.Margin = New System.Windows.Forms.Padding(6, 4, 6, 4)
        Me.txtcidade.Name = "txtcidade"
        Me.txtcidade.Size = New System.Drawing.Size(382, 27)
        Me.txtcidade.TabIndex = 6
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(19, 303)
        Me.Label9.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(63, 18)
        Me.Label9.TabIndex = 40
        Me.Label9.Text = "Bairro:"
        '
        'txtbairro
        '
        Me.txtbairro.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtbairro.Location = New System.Drawing.Point(19, 331)
        Me.txtbairro.Margin = New System.Windows.Forms.Padding(6, 4, 6, 4)
        Me.txtbairro.Name = "txtbairro"
        Me.txtbairro.Size = New System.Drawing.Size(356, 27)
        Me.txtbairro.TabIndex = 5
        '
        'txtcep
        '
        Me.txtcep.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtcep.Location = New System.Drawing.Point(17, 183)
        Me.txtcep.Margin = New System.Windows.Forms.Padding(6, 4, 6, 4)
        Me.txtcep.Mask = "#####-###"
        Me.txtcep.Name = "txtcep"
        Me.txtcep.Size = New System.Drawing.Size(121, 27)
        Me.txtcep.TabIndex = 1
        Me.txtcep.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(11, 156)
        Me.Label5.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(46, 18)
        Me.Label5.TabIndex = 36
        Me.Label5.Text = "CEP:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(16, 234)
        Me.Label4.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(89, 18)
        Me.Label4.TabIndex = 34
        Me.Label4.Text = "Endereço:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(14, 83)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(66, 18)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Cliente"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Label12)
        Me.TabPage2.Controls.Add(Me.GV)
        Me.TabPage2.Controls.Add(Me.txtSubtotal)
        Me.TabPage2.Controls.Add(Me.Panel2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 27)
        Me.TabPage2.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage2.Size = New System.Drawing.Size(902, 452)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Serviços:"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(719, 377)
        Me.Label12.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(91, 18)
        Me.Label12.TabIndex = 54
        Me.Label12.Text = "Sub Total:"
        '
        'GV
        '
        Me.GV.AllowUserToAddRows = False
        Me.GV.AllowUserToDeleteRows = False
        Me.GV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GV.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CodigoBarras, Me.Serviço, Me.Valor})
        Me.GV.Location = New System.Drawing.Point(19, 201)
        Me.GV.Margin = New System.Windows.Forms.Padding(4)
        Me.GV.Name = "GV"
        Me.GV.ReadOnly = True
        Me.GV.Size = New System.Drawing.Size(857, 169)
        Me.GV.TabIndex = 49
        '
        'CodigoBarras
        '
        Me.CodigoBarras.HeaderText = "Cod"
        Me.CodigoBarras.Name = "CodigoBarras"
        Me.CodigoBarras.ReadOnly = True
        Me.CodigoBarras.Width = 250
        '
        'Serviço
        '
        Me.Serviço.HeaderText = "Serviço"
        Me.Serviço.Name = "Serviço"
        Me.Serviço.ReadOnly = True
        Me.Serviço.Width = 400
        '
        'Valor
        '
        Me.Valor.HeaderText = "Valor"
        Me.Valor.Name = "Valor"
        Me.Valor.ReadOnly = True
        Me.Valor.Width = 150
        '
        'txtSubtotal
        '
        Me.txtSubtotal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSubtotal.Location = New System.Drawing.Point(719, 402)
        Me.txtSubtotal.Margin = New System.Windows.Forms.Padding(6, 4, 6, 4)
        Me.txtSubtotal.Name = "txtSubtotal"
        Me.txtSubtotal.Size = New System.Drawing.Size(156, 27)
        Me.txtSubtotal.TabIndex = 53
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.txttituloServiço)
        Me.Panel2.Controls.Add(Me.Label23)
        Me.Panel2.Controls.Add(Me.Label22)
        Me.Panel2.Controls.Add(Me.txtQuantidade)
        Me.Panel2.Controls.Add(Me.txtcodigoBarras)
        Me.Panel2.Controls.Add(Me.Button10)
        Me.Panel2.Controls.Add(Me.txtProcuraProduto)
        Me.Panel2.Controls.Add(Me.Button9)
        Me.Panel2.Controls.Add(Me.Label14)
        Me.Panel2.Controls.Add(Me.Button1)
        Me.Panel2.Controls.Add(Me.Button2)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.txtValorFatura)
        Me.Panel2.Controls.Add(Me.cboServicoFatura)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Location = New System.Drawing.Point(19, 8)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(856, 173)
        Me.Panel2.TabIndex = 48
        '
        'txttituloServiço
        '
        Me.txttituloServiço.FormattingEnabled = True
        Me.txttituloServiço.Items.AddRange(New Object() {"Manutenção de Computador", "Orçamento", "Venda", "Recibo", "Fatura"})
        Me.txttituloServiço.Location = New System.Drawing.Point(15, 44)
        Me.txttituloServiço.Margin = New System.Windows.Forms.Padding(4)
        Me.txttituloServiço.Name = "txttituloServiço"
        Me.txttituloServiço.Size = New System.Drawing.Size(510, 26)
        Me.txttituloServiço.TabIndex = 63
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(12, 88)
        Me.Label23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(71, 18)
        Me.Label23.TabIndex = 62
        Me.Label23.Text = "Codigo:"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(722, 34)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(55, 18)
        Me.Label22.TabIndex = 61
        Me.Label22.Text = "Qtde:"
        Me.Label22.Visible = False
        '
        'txtQuantidade
        '
        Me.txtQuantidade.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtQuantidade.Location = New System.Drawing.Point(784, 32)
        Me.txtQuantidade.Name = "txtQuantidade"
        Me.txtQuantidade.Size = New System.Drawing.Size(48, 27)
        Me.txtQuantidade.TabIndex = 60
        Me.txtQuantidade.Text = "1"
        Me.txtQuantidade.Visible = False
        '
        'txtcodigoBarras
        '
        Me.txtcodigoBarras.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtcodigoBarras.Location = New System.Drawing.Point(15, 114)
        Me.txtcodigoBarras.Name = "txtcodigoBarras"
        Me.txtcodigoBarras.Size = New System.Drawing.Size(159, 27)
        Me.txtcodigoBarras.TabIndex = 59
        '
        'Button10
        '
        Me.Button10.Image = My.Resources.Resources.lupa_20_20
        Me.Button10.Location = New System.Drawing.Point(180, 114)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(42, 26)
        Me.Button10.TabIndex = 58
        Me.Button10.UseVisualStyleBackColor = True
        '
        'txtProcuraProduto
        '
        Me.txtProcuraProduto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtProcuraProduto.Location = New System.Drawing.Point(228, 111)
        Me.txtProcuraProduto.Name = "txtProcuraProduto"
        Me.txtProcuraProduto.Size = New System.Drawing.Size(297, 27)
        Me.txtProcuraProduto.TabIndex = 56
        '
        'Button9
        '
        Me.Button9.Image = My.Resources.Resources.lupa_20_20
        Me.Button9.Location = New System.Drawing.Point(531, 111)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(42, 26)
        Me.Button9.TabIndex = 57
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(12, 22)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(183, 18)
        Me.Label14.TabIndex = 55
        Me.Label14.Text = "Descrição do Serviço:"
        '
        'Button1
        '
        Me.Button1.Image = My.Resources.Resources.delete_1_
        Me.Button1.Location = New System.Drawing.Point(782, 95)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(50, 59)
        Me.Button1.TabIndex = 53
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Image = My.Resources.Resources._2020
        Me.Button2.Location = New System.Drawing.Point(707, 96)
        Me.Button2.Margin = New System.Windows.Forms.Padding(4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(57, 59)
        Me.Button2.TabIndex = 52
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(579, 88)
        Me.Label7.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(56, 18)
        Me.Label7.TabIndex = 51
        Me.Label7.Text = "Valor:"
        '
        'txtValorFatura
        '
        Me.txtValorFatura.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtValorFatura.Location = New System.Drawing.Point(582, 110)
        Me.txtValorFatura.Margin = New System.Windows.Forms.Padding(6, 4, 6, 4)
        Me.txtValorFatura.Name = "txtValorFatura"
        Me.txtValorFatura.Size = New System.Drawing.Size(115, 27)
        Me.txtValorFatura.TabIndex = 10
        '
        'cboServicoFatura
        '
        Me.cboServicoFatura.FormattingEnabled = True
        Me.cboServicoFatura.Location = New System.Drawing.Point(589, -1)
        Me.cboServicoFatura.Margin = New System.Windows.Forms.Padding(4)
        Me.cboServicoFatura.Name = "cboServicoFatura"
        Me.cboServicoFatura.Size = New System.Drawing.Size(243, 26)
        Me.cboServicoFatura.TabIndex = 9
        Me.cboServicoFatura.Text = "Selecione"
        Me.cboServicoFatura.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(225, 88)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(87, 18)
        Me.Label6.TabIndex = 49
        Me.Label6.Text = "Produtos:"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.StatusStrip1)
        Me.TabPage3.Controls.Add(Me.Button12)
        Me.TabPage3.Controls.Add(Me.Button11)
        Me.TabPage3.Controls.Add(Me.Button6)
        Me.TabPage3.Controls.Add(Me.Panel5)
        Me.TabPage3.Controls.Add(Me.Panel4)
        Me.TabPage3.Controls.Add(Me.Button5)
        Me.TabPage3.Controls.Add(Me.Button3)
        Me.TabPage3.Controls.Add(Me.Panel3)
        Me.TabPage3.Location = New System.Drawing.Point(4, 27)
        Me.TabPage3.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(902, 452)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Finalização:"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.lblcaixa, Me.ToolStripStatusLabel5, Me.ToolStripStatusLabel3, Me.lbldata, Me.ToolStripStatusLabel2, Me.ToolStripStatusLabel4, Me.lblid})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 430)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(902, 22)
        Me.StatusStrip1.TabIndex = 71
        Me.StatusStrip1.Text = "StatusStrip1"
        Me.StatusStrip1.Visible = False
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(39, 17)
        Me.ToolStripStatusLabel1.Text = "Caixa:"
        '
        'lblcaixa
        '
        Me.lblcaixa.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblcaixa.Name = "lblcaixa"
        Me.lblcaixa.Size = New System.Drawing.Size(35, 17)
        Me.lblcaixa.Text = "caixa"
        '
        'ToolStripStatusLabel5
        '
        Me.ToolStripStatusLabel5.Name = "ToolStripStatusLabel5"
        Me.ToolStripStatusLabel5.Size = New System.Drawing.Size(55, 17)
        Me.ToolStripStatusLabel5.Text = "                "
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.Size = New System.Drawing.Size(34, 17)
        Me.ToolStripStatusLabel3.Text = "Data:"
        '
        'lbldata
        '
        Me.lbldata.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lbldata.Name = "lbldata"
        Me.lbldata.Size = New System.Drawing.Size(31, 17)
        Me.lbldata.Text = "data"
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(55, 17)
        Me.ToolStripStatusLabel2.Text = "                "
        '
        'ToolStripStatusLabel4
        '
        Me.ToolStripStatusLabel4.Name = "ToolStripStatusLabel4"
        Me.ToolStripStatusLabel4.Size = New System.Drawing.Size(35, 17)
        Me.ToolStripStatusLabel4.Text = "Cod.:"
        '
        'lblid
        '
        Me.lblid.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblid.Name = "lblid"
        Me.lblid.Size = New System.Drawing.Size(0, 17)
        '
        'Button12
        '
        Me.Button12.Image = My.Resources.Resources.sacodinheiro
        Me.Button12.Location = New System.Drawing.Point(433, 359)
        Me.Button12.Margin = New System.Windows.Forms.Padding(4)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(101, 71)
        Me.Button12.TabIndex = 63
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Image = My.Resources.Resources.salvar_2020
        Me.Button11.Location = New System.Drawing.Point(37, 362)
        Me.Button11.Margin = New System.Windows.Forms.Padding(4)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(124, 68)
        Me.Button11.TabIndex = 62
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(301, 362)
        Me.Button6.Margin = New System.Windows.Forms.Padding(4)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(124, 68)
        Me.Button6.TabIndex = 61
        Me.Button6.Text = "Cupom"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Panel5
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.txtobs)
        Me.Panel5.Controls.Add(Me.Label18)
        Me.Panel5.Location = New System.Drawing.Point(37, 150)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(851, 204)
        Me.Panel5.TabIndex = 60
        '
        'txtobs
        '
        Me.txtobs.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtobs.Location = New System.Drawing.Point(26, 35)
        Me.txtobs.Margin = New System.Windows.Forms.Padding(6, 4, 6, 4)
        Me.txtobs.MaxLength = 1000
        Me.txtobs.Multiline = True
        Me.txtobs.Name = "txtobs"
        Me.txtobs.Size = New System.Drawing.Size(575, 147)
        Me.txtobs.TabIndex = 12
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(21, 12)
        Me.Label18.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(47, 18)
        Me.Label18.TabIndex = 56
        Me.Label18.Text = "Obs:"
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.txttotal)
        Me.Panel4.Controls.Add(Me.Label13)
        Me.Panel4.Location = New System.Drawing.Point(649, 21)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(239, 103)
        Me.Panel4.TabIndex = 59
        '
        'txttotal
        '
        Me.txttotal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txttotal.Location = New System.Drawing.Point(40, 46)
        Me.txttotal.Margin = New System.Windows.Forms.Padding(6, 4, 6, 4)
        Me.txttotal.Name = "txttotal"
        Me.txttotal.Size = New System.Drawing.Size(156, 27)
        Me.txttotal.TabIndex = 55
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(40, 19)
        Me.Label13.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(55, 18)
        Me.Label13.TabIndex = 56
        Me.Label13.Text = "Total:"
        '
        'Button5
        '
        Me.Button5.Image = My.Resources.Resources.wqir2020
        Me.Button5.Location = New System.Drawing.Point(787, 363)
        Me.Button5.Margin = New System.Windows.Forms.Padding(4)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(101, 71)
        Me.Button5.TabIndex = 14
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Image = My.Resources.Resources.impressora
        Me.Button3.Location = New System.Drawing.Point(169, 362)
        Me.Button3.Margin = New System.Windows.Forms.Padding(4)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(124, 68)
        Me.Button3.TabIndex = 13
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.txtvencimento)
        Me.Panel3.Controls.Add(Me.Label3)
        Me.Panel3.Controls.Add(Me.Label16)
        Me.Panel3.Controls.Add(Me.Label15)
        Me.Panel3.Controls.Add(Me.txtadianta)
        Me.Panel3.Controls.Add(Me.txtResumoSubTotal)
        Me.Panel3.Location = New System.Drawing.Point(37, 21)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(602, 103)
        Me.Panel3.TabIndex = 49
        '
        'txtvencimento
        '
        Me.txtvencimento.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtvencimento.Location = New System.Drawing.Point(403, 46)
        Me.txtvencimento.Margin = New System.Windows.Forms.Padding(4)
        Me.txtvencimento.Name = "txtvencimento"
        Me.txtvencimento.Size = New System.Drawing.Size(145, 27)
        Me.txtvencimento.TabIndex = 57
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(399, 19)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(110, 18)
        Me.Label3.TabIndex = 58
        Me.Label3.Text = "Vencimento:"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(210, 18)
        Me.Label16.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(91, 18)
        Me.Label16.TabIndex = 53
        Me.Label16.Text = "Desconto:"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(26, 18)
        Me.Label15.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(91, 18)
        Me.Label15.TabIndex = 51
        Me.Label15.Text = "Sub Total:"
        '
        'txtadianta
        '
        Me.txtadianta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtadianta.Location = New System.Drawing.Point(214, 46)
        Me.txtadianta.Margin = New System.Windows.Forms.Padding(6, 4, 6, 4)
        Me.txtadianta.Name = "txtadianta"
        Me.txtadianta.Size = New System.Drawing.Size(156, 27)
        Me.txtadianta.TabIndex = 11
        '
        'txtResumoSubTotal
        '
        Me.txtResumoSubTotal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtResumoSubTotal.Location = New System.Drawing.Point(26, 46)
        Me.txtResumoSubTotal.Margin = New System.Windows.Forms.Padding(6, 4, 6, 4)
        Me.txtResumoSubTotal.Name = "txtResumoSubTotal"
        Me.txtResumoSubTotal.Size = New System.Drawing.Size(156, 27)
        Me.txtResumoSubTotal.TabIndex = 50
        '
        'Button4
        '
        Me.Button4.Image = My.Resources.Resources.salvar_2020
        Me.Button4.Location = New System.Drawing.Point(1014, 266)
        Me.Button4.Margin = New System.Windows.Forms.Padding(4)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(114, 68)
        Me.Button4.TabIndex = 52
        Me.Button4.UseVisualStyleBackColor = True
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        '
        'picCodeBar
        '
        Me.picCodeBar.Location = New System.Drawing.Point(257, 15)
        Me.picCodeBar.Name = "picCodeBar"
        Me.picCodeBar.Size = New System.Drawing.Size(100, 50)
        Me.picCodeBar.TabIndex = 69
        Me.picCodeBar.TabStop = False
        '
        'FrmOrdemServico
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(927, 510)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Button4)
        Me.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "FrmOrdemServico"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ordem de Serviço:"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.GV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.picCodeBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents txtfantasia As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtcliente As System.Windows.Forms.ComboBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txtreferencia As System.Windows.Forms.TextBox
    Friend WithEvents txtdataProcesso As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtenderecojunto As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtuf As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtcidade As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtbairro As System.Windows.Forms.TextBox
    Friend WithEvents txtcep As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents GV As System.Windows.Forms.DataGridView
    Friend WithEvents txtSubtotal As System.Windows.Forms.TextBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtValorFatura As System.Windows.Forms.TextBox
    Friend WithEvents cboServicoFatura As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents txtobs As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents txttotal As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents txtvencimento As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtadianta As System.Windows.Forms.TextBox
    Friend WithEvents txtResumoSubTotal As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtNos As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txtCelular As System.Windows.Forms.TextBox
    Friend WithEvents txtTelefone As System.Windows.Forms.TextBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents txtProcuraProduto As System.Windows.Forms.TextBox
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents txtcodigoBarras As System.Windows.Forms.TextBox
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents txtQuantidade As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents CodigoBarras As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Serviço As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Valor As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txttituloServiço As System.Windows.Forms.ComboBox
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lblcaixa As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel5 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel3 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lbldata As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel4 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lblid As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents picCodeBar As System.Windows.Forms.PictureBox
End Class
