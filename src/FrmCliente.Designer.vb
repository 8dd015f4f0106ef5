<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmCliente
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmCliente))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TXTObs = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtIE = New System.Windows.Forms.MaskedTextBox()
        Me.lblmsg = New System.Windows.Forms.Label()
        Me.txtmail = New System.Windows.Forms.TextBox()
        Me.txtlogradouro = New System.Windows.Forms.ComboBox()
        Me.ChecaCNPJ = New System.Windows.Forms.CheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtdatanascimento = New System.Windows.Forms.DateTimePicker()
        Me.ChecaCPF = New System.Windows.Forms.CheckBox()
        Me.txttelefonecelular = New System.Windows.Forms.MaskedTextBox()
        Me.txtCpf = New System.Windows.Forms.MaskedTextBox()
        Me.txttelefonecomercial = New System.Windows.Forms.MaskedTextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtuf = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtcidade = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtbairro = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtendereconumero = New System.Windows.Forms.TextBox()
        Me.txtenderecocomplemento = New System.Windows.Forms.TextBox()
        Me.txtcep = New System.Windows.Forms.MaskedTextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtendereco = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtnome = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.TbTipoLogradouroBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet6 = New WelroRen.DataSet6()
        Me.TbCidadeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet3 = New WelroRen.DataSet3()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TbTipoLogradouroTableAdapter = New WelroRen.DataSet6TableAdapters.tbTipoLogradouroTableAdapter()
        Me.TbCidadeTableAdapter = New WelroRen.DataSet3TableAdapters.tbCidadeTableAdapter()
        Me.txtID = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        CType(Me.TbTipoLogradouroBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbCidadeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.TXTObs)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.txtIE)
        Me.Panel1.Controls.Add(Me.lblmsg)
        Me.Panel1.Controls.Add(Me.txtmail)
        Me.Panel1.Controls.Add(Me.txtlogradouro)
        Me.Panel1.Controls.Add(Me.ChecaCNPJ)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.txtdatanascimento)
        Me.Panel1.Controls.Add(Me.ChecaCPF)
        Me.Panel1.Controls.Add(Me.txttelefonecelular)
        Me.Panel1.Controls.Add(Me.txtCpf)
        Me.Panel1.Controls.Add(Me.txttelefonecomercial)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.txtuf)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.txtcidade)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.txtbairro)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.txtendereconumero)
        Me.Panel1.Controls.Add(Me.txtenderecocomplemento)
        Me.Panel1.Controls.Add(Me.txtcep)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.txtendereco)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.txtnome)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.Location = New System.Drawing.Point(16, 12)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(676, 405)
        Me.Panel1.TabIndex = 6
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(318, 249)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(19, 13)
        Me.Label2.TabIndex = 38
        Me.Label2.Text = "IE"
        '
        'TXTObs
        '
        Me.TXTObs.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TXTObs.Location = New System.Drawing.Point(4, 319)
        Me.TXTObs.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TXTObs.Multiline = True
        Me.TXTObs.Name = "TXTObs"
        Me.TXTObs.Size = New System.Drawing.Size(662, 64)
        Me.TXTObs.TabIndex = 15
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(314, 74)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(48, 13)
        Me.Label14.TabIndex = 31
        Me.Label14.Text = "E-mail:"
        '
        'txtIE
        '
        Me.txtIE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtIE.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIE.Location = New System.Drawing.Point(318, 270)
        Me.txtIE.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtIE.Name = "txtIE"
        Me.txtIE.Size = New System.Drawing.Size(183, 27)
        Me.txtIE.TabIndex = 37
        '
        'lblmsg
        '
        Me.lblmsg.AutoSize = True
        Me.lblmsg.Location = New System.Drawing.Point(144, 249)
        Me.lblmsg.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblmsg.Name = "lblmsg"
        Me.lblmsg.Size = New System.Drawing.Size(0, 13)
        Me.lblmsg.TabIndex = 36
        '
        'txtmail
        '
        Me.txtmail.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmail.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtmail.Location = New System.Drawing.Point(318, 93)
        Me.txtmail.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtmail.Name = "txtmail"
        Me.txtmail.Size = New System.Drawing.Size(348, 27)
        Me.txtmail.TabIndex = 14
        '
        'txtlogradouro
        '
        Me.txtlogradouro.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.txtlogradouro.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtlogradouro.FormattingEnabled = True
        Me.txtlogradouro.Location = New System.Drawing.Point(13, 150)
        Me.txtlogradouro.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtlogradouro.Name = "txtlogradouro"
        Me.txtlogradouro.Size = New System.Drawing.Size(76, 26)
        Me.txtlogradouro.TabIndex = 5
        '
        'ChecaCNPJ
        '
        Me.ChecaCNPJ.AutoSize = True
        Me.ChecaCNPJ.Checked = True
        Me.ChecaCNPJ.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChecaCNPJ.ForeColor = System.Drawing.Color.White
        Me.ChecaCNPJ.Location = New System.Drawing.Point(82, 248)
        Me.ChecaCNPJ.Name = "ChecaCNPJ"
        Me.ChecaCNPJ.Size = New System.Drawing.Size(55, 17)
        Me.ChecaCNPJ.TabIndex = 35
        Me.ChecaCNPJ.Text = "CNPJ"
        Me.ChecaCNPJ.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(540, 20)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(127, 13)
        Me.Label4.TabIndex = 28
        Me.Label4.Text = "Data de Nascimento:"
        '
        'txtdatanascimento
        '
        Me.txtdatanascimento.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdatanascimento.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtdatanascimento.Location = New System.Drawing.Point(538, 35)
        Me.txtdatanascimento.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtdatanascimento.Name = "txtdatanascimento"
        Me.txtdatanascimento.Size = New System.Drawing.Size(116, 27)
        Me.txtdatanascimento.TabIndex = 2
        '
        'ChecaCPF
        '
        Me.ChecaCPF.AutoSize = True
        Me.ChecaCPF.ForeColor = System.Drawing.Color.White
        Me.ChecaCPF.Location = New System.Drawing.Point(18, 248)
        Me.ChecaCPF.Name = "ChecaCPF"
        Me.ChecaCPF.Size = New System.Drawing.Size(48, 17)
        Me.ChecaCPF.TabIndex = 34
        Me.ChecaCPF.Text = "CPF"
        Me.ChecaCPF.UseVisualStyleBackColor = True
        '
        'txttelefonecelular
        '
        Me.txttelefonecelular.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txttelefonecelular.Font = New System.Drawing.Font("Verdana", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txttelefonecelular.Location = New System.Drawing.Point(338, 29)
        Me.txttelefonecelular.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txttelefonecelular.Mask = "(##)#####-####"
        Me.txttelefonecelular.Name = "txttelefonecelular"
        Me.txttelefonecelular.Size = New System.Drawing.Size(183, 32)
        Me.txttelefonecelular.TabIndex = 13
        '
        'txtCpf
        '
        Me.txtCpf.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCpf.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCpf.Location = New System.Drawing.Point(11, 271)
        Me.txtCpf.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtCpf.Name = "txtCpf"
        Me.txtCpf.Size = New System.Drawing.Size(259, 27)
        Me.txtCpf.TabIndex = 1
        '
        'txttelefonecomercial
        '
        Me.txttelefonecomercial.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txttelefonecomercial.Font = New System.Drawing.Font("Verdana", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txttelefonecomercial.Location = New System.Drawing.Point(145, 30)
        Me.txttelefonecomercial.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txttelefonecomercial.Mask = "(##)####-####"
        Me.txttelefonecomercial.Name = "txttelefonecomercial"
        Me.txttelefonecomercial.Size = New System.Drawing.Size(167, 32)
        Me.txttelefonecomercial.TabIndex = 12
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(334, 9)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(105, 13)
        Me.Label13.TabIndex = 24
        Me.Label13.Text = "Telefone Celular:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(142, 10)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(122, 13)
        Me.Label12.TabIndex = 22
        Me.Label12.Text = "Telefone Comercial:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(593, 198)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(26, 13)
        Me.Label11.TabIndex = 20
        Me.Label11.Text = "UF:"
        '
        'txtuf
        '
        Me.txtuf.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.txtuf.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtuf.FormattingEnabled = True
        Me.txtuf.Location = New System.Drawing.Point(594, 214)
        Me.txtuf.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtuf.Name = "txtuf"
        Me.txtuf.Size = New System.Drawing.Size(75, 26)
        Me.txtuf.TabIndex = 11
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(318, 198)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(52, 13)
        Me.Label10.TabIndex = 18
        Me.Label10.Text = "Cidade:"
        '
        'txtcidade
        '
        Me.txtcidade.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtcidade.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcidade.Location = New System.Drawing.Point(318, 215)
        Me.txtcidade.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtcidade.Name = "txtcidade"
        Me.txtcidade.Size = New System.Drawing.Size(268, 27)
        Me.txtcidade.TabIndex = 10
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(12, 192)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(47, 13)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "Bairro:"
        '
        'txtbairro
        '
        Me.txtbairro.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtbairro.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtbairro.Location = New System.Drawing.Point(12, 211)
        Me.txtbairro.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtbairro.Name = "txtbairro"
        Me.txtbairro.Size = New System.Drawing.Size(289, 27)
        Me.txtbairro.TabIndex = 9
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(11, 126)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(55, 13)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "Lograd.:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(451, 128)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(26, 13)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Nº:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(561, 128)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(46, 13)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Comp:"
        '
        'txtendereconumero
        '
        Me.txtendereconumero.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtendereconumero.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtendereconumero.Location = New System.Drawing.Point(455, 150)
        Me.txtendereconumero.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtendereconumero.Name = "txtendereconumero"
        Me.txtendereconumero.Size = New System.Drawing.Size(101, 27)
        Me.txtendereconumero.TabIndex = 7
        '
        'txtenderecocomplemento
        '
        Me.txtenderecocomplemento.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtenderecocomplemento.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtenderecocomplemento.Location = New System.Drawing.Point(564, 150)
        Me.txtenderecocomplemento.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtenderecocomplemento.Name = "txtenderecocomplemento"
        Me.txtenderecocomplemento.Size = New System.Drawing.Size(101, 27)
        Me.txtenderecocomplemento.TabIndex = 8
        '
        'txtcep
        '
        Me.txtcep.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtcep.Font = New System.Drawing.Font("Verdana", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcep.Location = New System.Drawing.Point(9, 29)
        Me.txtcep.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtcep.Mask = "#####-###"
        Me.txtcep.Name = "txtcep"
        Me.txtcep.Size = New System.Drawing.Size(128, 32)
        Me.txtcep.TabIndex = 4
        Me.txtcep.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(5, 10)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(35, 13)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "CEP:"
        '
        'txtendereco
        '
        Me.txtendereco.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtendereco.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtendereco.Location = New System.Drawing.Point(107, 150)
        Me.txtendereco.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtendereco.Name = "txtendereco"
        Me.txtendereco.Size = New System.Drawing.Size(340, 27)
        Me.txtendereco.TabIndex = 6
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(103, 128)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(65, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Endereço:"
        '
        'txtnome
        '
        Me.txtnome.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtnome.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtnome.Location = New System.Drawing.Point(12, 93)
        Me.txtnome.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtnome.Name = "txtnome"
        Me.txtnome.Size = New System.Drawing.Size(289, 27)
        Me.txtnome.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(9, 74)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(45, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Nome:"
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Location = New System.Drawing.Point(828, 25)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(200, 62)
        Me.Panel2.TabIndex = 18
        Me.Panel2.Visible = False
        '
        'TbTipoLogradouroBindingSource
        '
        Me.TbTipoLogradouroBindingSource.DataMember = "tbTipoLogradouro"
        Me.TbTipoLogradouroBindingSource.DataSource = Me.DataSet6
        '
        'DataSet6
        '
        Me.DataSet6.DataSetName = "DataSet6"
        Me.DataSet6.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TbCidadeBindingSource
        '
        Me.TbCidadeBindingSource.DataMember = "tbCidade"
        Me.TbCidadeBindingSource.DataSource = Me.DataSet3
        '
        'DataSet3
        '
        Me.DataSet3.DataSetName = "DataSet3"
        Me.DataSet3.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button2.Image = My.Resources.Resources.wqir2020
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button2.Location = New System.Drawing.Point(702, 288)
        Me.Button2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(100, 63)
        Me.Button2.TabIndex = 17
        Me.Button2.Text = "Voltar"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button1.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button1.Image = My.Resources.Resources.salvar_2020
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button1.Location = New System.Drawing.Point(700, 12)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(100, 63)
        Me.Button1.TabIndex = 16
        Me.Button1.Text = "Cadastrar"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button1.UseVisualStyleBackColor = False
        '
        'TbTipoLogradouroTableAdapter
        '
        Me.TbTipoLogradouroTableAdapter.ClearBeforeFill = True
        '
        'TbCidadeTableAdapter
        '
        Me.TbCidadeTableAdapter.ClearBeforeFill = True
        '
        'txtID
        '
        Me.txtID.Location = New System.Drawing.Point(700, 374)
        Me.txtID.Name = "txtID"
        Me.txtID.Size = New System.Drawing.Size(30, 22)
        Me.txtID.TabIndex = 19
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button3.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button3.Image = My.Resources.Resources.lupa_20_201
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button3.Location = New System.Drawing.Point(700, 81)
        Me.Button3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(100, 63)
        Me.Button3.TabIndex = 36
        Me.Button3.Text = "Consulta"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button4.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button4.Enabled = False
        Me.Button4.Image = My.Resources.Resources.salvar_2020
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button4.Location = New System.Drawing.Point(700, 159)
        Me.Button4.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Button4.Name = "Button4"
        Me.Button4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Button4.Size = New System.Drawing.Size(100, 63)
        Me.Button4.TabIndex = 37
        Me.Button4.Text = "Alterar"
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button4.UseVisualStyleBackColor = False
        '
        'FrmCliente
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(815, 431)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.txtID)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Name = "FrmCliente"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cadastro de Cliente"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.TbTipoLogradouroBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbCidadeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents txttelefonecelular As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txttelefonecomercial As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtuf As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtcidade As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtbairro As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtendereconumero As System.Windows.Forms.TextBox
    Friend WithEvents txtenderecocomplemento As System.Windows.Forms.TextBox
    Friend WithEvents txtcep As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtendereco As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtCpf As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtnome As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents txtlogradouro As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtdatanascimento As System.Windows.Forms.DateTimePicker
    Friend WithEvents DataSet6 As WelroRen.DataSet6
    Friend WithEvents TbTipoLogradouroBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TbTipoLogradouroTableAdapter As WelroRen.DataSet6TableAdapters.tbTipoLogradouroTableAdapter
    Friend WithEvents DataSet3 As WelroRen.DataSet3
    Friend WithEvents TbCidadeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TbCidadeTableAdapter As WelroRen.DataSet3TableAdapters.tbCidadeTableAdapter
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtmail As System.Windows.Forms.TextBox
    Friend WithEvents lblmsg As System.Windows.Forms.Label
    Friend WithEvents ChecaCNPJ As System.Windows.Forms.CheckBox
    Friend WithEvents ChecaCPF As System.Windows.Forms.CheckBox
    Friend WithEvents TXTObs As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtIE As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents txtID As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
End Class
