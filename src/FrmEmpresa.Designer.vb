<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmEmpresa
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmEmpresa))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.txtlogradouro = New System.Windows.Forms.ComboBox()
        Me.TbTipoLogradouroBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet6 = New WelroRen.DataSet6()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtie = New System.Windows.Forms.TextBox()
        Me.txttelefonecelular = New System.Windows.Forms.MaskedTextBox()
        Me.txttelefonecomercial = New System.Windows.Forms.MaskedTextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtuf = New System.Windows.Forms.ComboBox()
        Me.TbCidadeBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet3 = New WelroRen.DataSet3()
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
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtcnpj = New System.Windows.Forms.MaskedTextBox()
        Me.txtnome = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TbCidadeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TbCidadeTableAdapter = New WelroRen.DataSet3TableAdapters.tbCidadeTableAdapter()
        Me.DataSet2 = New WelroRen.DataSet2()
        Me.LocalidadesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LocalidadesTableAdapter = New WelroRen.DataSet2TableAdapters.LocalidadesTableAdapter()
        Me.TbTipoLogradouroTableAdapter = New WelroRen.DataSet6TableAdapters.tbTipoLogradouroTableAdapter()
        Me.Panel1.SuspendLayout()
        CType(Me.TbTipoLogradouroBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbCidadeBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbCidadeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LocalidadesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.txtlogradouro)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.txtie)
        Me.Panel1.Controls.Add(Me.txttelefonecelular)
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
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.txtcnpj)
        Me.Panel1.Controls.Add(Me.txtnome)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.Location = New System.Drawing.Point(12, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(594, 281)
        Me.Panel1.TabIndex = 8
        '
        'txtlogradouro
        '
        Me.txtlogradouro.DataSource = Me.TbTipoLogradouroBindingSource
        Me.txtlogradouro.DisplayMember = "descTipoLogradouro"
        Me.txtlogradouro.FormattingEnabled = True
        Me.txtlogradouro.Location = New System.Drawing.Point(17, 155)
        Me.txtlogradouro.Name = "txtlogradouro"
        Me.txtlogradouro.Size = New System.Drawing.Size(92, 21)
        Me.txtlogradouro.TabIndex = 5
        Me.txtlogradouro.ValueMember = "descTipoLogradouro"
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
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(354, 12)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(24, 13)
        Me.Label14.TabIndex = 30
        Me.Label14.Text = "IE:"
        '
        'txtie
        '
        Me.txtie.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtie.Location = New System.Drawing.Point(354, 28)
        Me.txtie.Name = "txtie"
        Me.txtie.Size = New System.Drawing.Size(218, 21)
        Me.txtie.TabIndex = 2
        '
        'txttelefonecelular
        '
        Me.txttelefonecelular.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txttelefonecelular.Location = New System.Drawing.Point(187, 244)
        Me.txttelefonecelular.Mask = "(##)#####-####"
        Me.txttelefonecelular.Name = "txttelefonecelular"
        Me.txttelefonecelular.Size = New System.Drawing.Size(130, 21)
        Me.txttelefonecelular.TabIndex = 13
        '
        'txttelefonecomercial
        '
        Me.txttelefonecomercial.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txttelefonecomercial.Location = New System.Drawing.Point(18, 244)
        Me.txttelefonecomercial.Mask = "(##)####-####"
        Me.txttelefonecomercial.Name = "txttelefonecomercial"
        Me.txttelefonecomercial.Size = New System.Drawing.Size(130, 21)
        Me.txttelefonecomercial.TabIndex = 12
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(184, 228)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(106, 13)
        Me.Label13.TabIndex = 24
        Me.Label13.Text = "Telefone Celular:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(15, 228)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(123, 13)
        Me.Label12.TabIndex = 22
        Me.Label12.Text = "Telefone Comercial:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(495, 182)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(26, 13)
        Me.Label11.TabIndex = 20
        Me.Label11.Text = "UF:"
        '
        'txtuf
        '
        Me.txtuf.DataSource = Me.TbCidadeBindingSource1
        Me.txtuf.DisplayMember = "UF"
        Me.txtuf.FormattingEnabled = True
        Me.txtuf.Location = New System.Drawing.Point(496, 197)
        Me.txtuf.Name = "txtuf"
        Me.txtuf.Size = New System.Drawing.Size(77, 21)
        Me.txtuf.TabIndex = 11
        Me.txtuf.ValueMember = "UF"
        '
        'TbCidadeBindingSource1
        '
        Me.TbCidadeBindingSource1.DataMember = "tbCidade"
        Me.TbCidadeBindingSource1.DataSource = Me.DataSet3
        '
        'DataSet3
        '
        Me.DataSet3.DataSetName = "DataSet3"
        Me.DataSet3.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(271, 182)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(52, 13)
        Me.Label10.TabIndex = 18
        Me.Label10.Text = "Cidade:"
        '
        'txtcidade
        '
        Me.txtcidade.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtcidade.Location = New System.Drawing.Point(271, 198)
        Me.txtcidade.Name = "txtcidade"
        Me.txtcidade.Size = New System.Drawing.Size(218, 21)
        Me.txtcidade.TabIndex = 10
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(18, 182)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(47, 13)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "Bairro:"
        '
        'txtbairro
        '
        Me.txtbairro.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtbairro.Location = New System.Drawing.Point(18, 198)
        Me.txtbairro.Name = "txtbairro"
        Me.txtbairro.Size = New System.Drawing.Size(247, 21)
        Me.txtbairro.TabIndex = 9
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(15, 139)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(55, 13)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "Lograd.:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(492, 139)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(26, 13)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Nº:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(407, 139)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(50, 13)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Comp.:"
        '
        'txtendereconumero
        '
        Me.txtendereconumero.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtendereconumero.Location = New System.Drawing.Point(494, 155)
        Me.txtendereconumero.Name = "txtendereconumero"
        Me.txtendereconumero.Size = New System.Drawing.Size(76, 21)
        Me.txtendereconumero.TabIndex = 8
        '
        'txtenderecocomplemento
        '
        Me.txtenderecocomplemento.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtenderecocomplemento.Location = New System.Drawing.Point(410, 155)
        Me.txtenderecocomplemento.Name = "txtenderecocomplemento"
        Me.txtenderecocomplemento.Size = New System.Drawing.Size(76, 21)
        Me.txtenderecocomplemento.TabIndex = 7
        '
        'txtcep
        '
        Me.txtcep.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtcep.Location = New System.Drawing.Point(21, 111)
        Me.txtcep.Mask = "#####-###"
        Me.txtcep.Name = "txtcep"
        Me.txtcep.Size = New System.Drawing.Size(91, 21)
        Me.txtcep.TabIndex = 4
        Me.txtcep.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(18, 95)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(35, 13)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "CEP:"
        '
        'txtendereco
        '
        Me.txtendereco.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtendereco.Location = New System.Drawing.Point(118, 155)
        Me.txtendereco.Name = "txtendereco"
        Me.txtendereco.Size = New System.Drawing.Size(286, 21)
        Me.txtendereco.TabIndex = 6
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(115, 139)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(65, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Endereço:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(15, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(39, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Cnpj:"
        '
        'txtcnpj
        '
        Me.txtcnpj.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtcnpj.Location = New System.Drawing.Point(18, 28)
        Me.txtcnpj.Mask = "##,###,###/####-##"
        Me.txtcnpj.Name = "txtcnpj"
        Me.txtcnpj.Size = New System.Drawing.Size(130, 21)
        Me.txtcnpj.TabIndex = 1
        '
        'txtnome
        '
        Me.txtnome.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtnome.Location = New System.Drawing.Point(18, 68)
        Me.txtnome.Name = "txtnome"
        Me.txtnome.Size = New System.Drawing.Size(554, 21)
        Me.txtnome.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(15, 52)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(85, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Razão Social:"
        '
        'Button2
        '
        Me.Button2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Image = My.Resources.Resources.wqir2020
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button2.Location = New System.Drawing.Point(470, 299)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 62)
        Me.Button2.TabIndex = 15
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
        Me.Button1.Location = New System.Drawing.Point(71, 299)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 62)
        Me.Button1.TabIndex = 14
        Me.Button1.Text = "Cadastrar"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TbCidadeBindingSource
        '
        Me.TbCidadeBindingSource.DataMember = "tbCidade"
        Me.TbCidadeBindingSource.DataSource = Me.DataSet3
        '
        'TbCidadeTableAdapter
        '
        Me.TbCidadeTableAdapter.ClearBeforeFill = True
        '
        'DataSet2
        '
        Me.DataSet2.DataSetName = "DataSet2"
        Me.DataSet2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LocalidadesBindingSource
        '
        Me.LocalidadesBindingSource.DataMember = "Localidades"
        Me.LocalidadesBindingSource.DataSource = Me.DataSet2
        '
        'LocalidadesTableAdapter
        '
        Me.LocalidadesTableAdapter.ClearBeforeFill = True
        '
        'TbTipoLogradouroTableAdapter
        '
        Me.TbTipoLogradouroTableAdapter.ClearBeforeFill = True
        '
        'FrmEmpresa
        '
        Me.AcceptButton = Me.Button1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Button2
        Me.ClientSize = New System.Drawing.Size(618, 369)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmEmpresa"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cadastro de Empresa"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.TbTipoLogradouroBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbCidadeBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbCidadeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LocalidadesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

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
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtcnpj As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtnome As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtie As System.Windows.Forms.TextBox
    Friend WithEvents txtlogradouro As System.Windows.Forms.ComboBox
    Friend WithEvents DataSet3 As WelroRen.DataSet3
    Friend WithEvents TbCidadeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TbCidadeTableAdapter As WelroRen.DataSet3TableAdapters.tbCidadeTableAdapter
    Friend WithEvents DataSet2 As WelroRen.DataSet2
    Friend WithEvents LocalidadesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LocalidadesTableAdapter As WelroRen.DataSet2TableAdapters.LocalidadesTableAdapter
    Friend WithEvents DataSet6 As WelroRen.DataSet6
    Friend WithEvents TbTipoLogradouroBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TbTipoLogradouroTableAdapter As WelroRen.DataSet6TableAdapters.tbTipoLogradouroTableAdapter
    Friend WithEvents TbCidadeBindingSource1 As System.Windows.Forms.BindingSource
End Class
