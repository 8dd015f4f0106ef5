<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmUsuario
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmUsuario))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.cbonivel = New System.Windows.Forms.ComboBox()
        Me.TbNivelAcessoBindingSource3 = New System.Windows.Forms.BindingSource(Me.components)
        Me.NiveldeAcessoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NiveldeAcesso = New WelroRen.NiveldeAcesso()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtsenha = New System.Windows.Forms.TextBox()
        Me.txtlogin = New System.Windows.Forms.TextBox()
        Me.txtnome = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.TbNivelAcessoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TbNivelAcessoTableAdapter = New WelroRen.NiveldeAcessoTableAdapters.TbNivelAcessoTableAdapter()
        Me.TbNivelAcessoBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.TbNivelAcessoBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel1.SuspendLayout()
        CType(Me.TbNivelAcessoBindingSource3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NiveldeAcessoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NiveldeAcesso, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbNivelAcessoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbNivelAcessoBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbNivelAcessoBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.cbonivel)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.txtsenha)
        Me.Panel1.Controls.Add(Me.txtlogin)
        Me.Panel1.Controls.Add(Me.txtnome)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(4, 4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(474, 164)
        Me.Panel1.TabIndex = 0
        '
        'cbonivel
        '
        Me.cbonivel.DataSource = Me.TbNivelAcessoBindingSource3
        Me.cbonivel.DisplayMember = "DisplayNivel"
        Me.cbonivel.FormattingEnabled = True
        Me.cbonivel.Location = New System.Drawing.Point(24, 129)
        Me.cbonivel.Name = "cbonivel"
        Me.cbonivel.Size = New System.Drawing.Size(208, 21)
        Me.cbonivel.TabIndex = 4
        Me.cbonivel.ValueMember = "ValorNivel"
        '
        'TbNivelAcessoBindingSource3
        '
        Me.TbNivelAcessoBindingSource3.DataMember = "TbNivelAcesso"
        Me.TbNivelAcessoBindingSource3.DataSource = Me.NiveldeAcesso
        '
        'NiveldeAcessoBindingSource
        '
        Me.NiveldeAcessoBindingSource.DataSource = Me.NiveldeAcesso
        Me.NiveldeAcessoBindingSource.Position = 0
        '
        'NiveldeAcesso
        '
        Me.NiveldeAcesso.DataSetName = "NiveldeAcesso"
        Me.NiveldeAcesso.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(21, 113)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(102, 13)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Nível de Acesso:"
        '
        'txtsenha
        '
        Me.txtsenha.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtsenha.Location = New System.Drawing.Point(231, 79)
        Me.txtsenha.Name = "txtsenha"
        Me.txtsenha.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtsenha.Size = New System.Drawing.Size(191, 21)
        Me.txtsenha.TabIndex = 3
        '
        'txtlogin
        '
        Me.txtlogin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtlogin.Location = New System.Drawing.Point(24, 79)
        Me.txtlogin.Name = "txtlogin"
        Me.txtlogin.Size = New System.Drawing.Size(191, 21)
        Me.txtlogin.TabIndex = 2
        '
        'txtnome
        '
        Me.txtnome.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtnome.Location = New System.Drawing.Point(24, 34)
        Me.txtnome.Name = "txtnome"
        Me.txtnome.Size = New System.Drawing.Size(283, 21)
        Me.txtnome.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(228, 63)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Senha:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(21, 63)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(42, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Login:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(21, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(110, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Nome do Usuário:"
        '
        'Button1
        '
        Me.Button1.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button1.Image = Global.WelroRen.My.Resources.Resources.salvar_2020
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button1.Location = New System.Drawing.Point(4, 174)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 62)
        Me.Button1.TabIndex = 5
        Me.Button1.Text = "Cadastrar"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button2.Image = Global.WelroRen.My.Resources.Resources.wqir2020
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button2.Location = New System.Drawing.Point(403, 174)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 62)
        Me.Button2.TabIndex = 6
        Me.Button2.Text = "Voltar"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button2.UseVisualStyleBackColor = True
        '
        'TbNivelAcessoBindingSource
        '
        Me.TbNivelAcessoBindingSource.DataMember = "TbNivelAcesso"
        Me.TbNivelAcessoBindingSource.DataSource = Me.NiveldeAcessoBindingSource
        '
        'TbNivelAcessoTableAdapter
        '
        Me.TbNivelAcessoTableAdapter.ClearBeforeFill = True
        '
        'TbNivelAcessoBindingSource1
        '
        Me.TbNivelAcessoBindingSource1.DataMember = "TbNivelAcesso"
        Me.TbNivelAcessoBindingSource1.DataSource = Me.NiveldeAcessoBindingSource
        '
        'TbNivelAcessoBindingSource2
        '
        Me.TbNivelAcessoBindingSource2.DataMember = "TbNivelAcesso"
        Me.TbNivelAcessoBindingSource2.DataSource = Me.NiveldeAcessoBindingSource
        '
        'FrmUsuario
        '
        Me.AcceptButton = Me.Button1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Button2
        Me.ClientSize = New System.Drawing.Size(484, 240)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmUsuario"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cadastro de Usuário"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.TbNivelAcessoBindingSource3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NiveldeAcessoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NiveldeAcesso, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbNivelAcessoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbNivelAcessoBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbNivelAcessoBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents txtnome As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtsenha As System.Windows.Forms.TextBox
    Friend WithEvents txtlogin As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents NiveldeAcesso As WelroRen.NiveldeAcesso
    Friend WithEvents NiveldeAcessoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TbNivelAcessoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TbNivelAcessoTableAdapter As WelroRen.NiveldeAcessoTableAdapters.TbNivelAcessoTableAdapter
    Friend WithEvents TbNivelAcessoBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents TbNivelAcessoBindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents cbonivel As System.Windows.Forms.ComboBox
    Friend WithEvents TbNivelAcessoBindingSource3 As System.Windows.Forms.BindingSource
End Class
