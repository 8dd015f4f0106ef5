<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class login
    Inherits System.Windows.Forms.Form

    'Form esta substituindo Dispose para limpar a lista de componentes.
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
    Friend WithEvents UsernameLabel As System.Windows.Forms.Label
    Friend WithEvents PasswordLabel As System.Windows.Forms.Label
    Friend WithEvents txtlogin As System.Windows.Forms.TextBox
    Friend WithEvents txtsenha As System.Windows.Forms.TextBox
    Friend WithEvents OK As System.Windows.Forms.Button
    Friend WithEvents Cancel As System.Windows.Forms.Button

    'Exigido pelo Designer do Windows Form
    Private components As System.ComponentModel.IContainer

    'O Designer do Windows Form requer o procedimento a seguir
    'Pode ser modificado usando o Designer do Windows Form.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(login))
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.lblnivel = New System.Windows.Forms.Label()
        Me.LBLVERSAO = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblidcliente = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtIdAdmin = New System.Windows.Forms.TextBox()
        Me.OK = New System.Windows.Forms.Button()
        Me.Cancel = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.BtUpdate = New System.Windows.Forms.Button()
        Me.ckCNPJ = New System.Windows.Forms.CheckBox()
        Me.txtCNPJ = New System.Windows.Forms.TextBox()
        Me.txtsenha = New System.Windows.Forms.TextBox()
        Me.lblano = New System.Windows.Forms.Label()
        Me.UsernameLabel = New System.Windows.Forms.Label()
        Me.PasswordLabel = New System.Windows.Forms.Label()
        Me.txtlogin = New System.Windows.Forms.TextBox()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.LogoPictureBox = New System.Windows.Forms.PictureBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Interval = 120
        '
        'lblnivel
        '
        Me.lblnivel.AutoSize = True
        Me.lblnivel.Location = New System.Drawing.Point(14, 257)
        Me.lblnivel.Name = "lblnivel"
        Me.lblnivel.Size = New System.Drawing.Size(39, 13)
        Me.lblnivel.TabIndex = 7
        Me.lblnivel.Text = "Label1"
        '
        'LBLVERSAO
        '
        Me.LBLVERSAO.AutoSize = True
        Me.LBLVERSAO.BackColor = System.Drawing.Color.Transparent
        Me.LBLVERSAO.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBLVERSAO.ForeColor = System.Drawing.Color.White
        Me.LBLVERSAO.Location = New System.Drawing.Point(351, 238)
        Me.LBLVERSAO.Name = "LBLVERSAO"
        Me.LBLVERSAO.Size = New System.Drawing.Size(31, 10)
        Me.LBLVERSAO.TabIndex = 9
        Me.LBLVERSAO.Text = "Label1"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Green
        Me.Label1.Location = New System.Drawing.Point(100, 257)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(0, 13)
        Me.Label1.TabIndex = 8
        '
        'lblidcliente
        '
        Me.lblidcliente.AutoSize = True
        Me.lblidcliente.Location = New System.Drawing.Point(75, 238)
        Me.lblidcliente.Name = "lblidcliente"
        Me.lblidcliente.Size = New System.Drawing.Size(25, 13)
        Me.lblidcliente.TabIndex = 21
        Me.lblidcliente.Text = "533"
        Me.lblidcliente.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(5, 238)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(67, 13)
        Me.Label3.TabIndex = 20
        Me.Label3.Text = "Cod. Cliente:"
        Me.Label3.Visible = False
        '
        'txtIdAdmin
        '
        Me.txtIdAdmin.Enabled = False
        Me.txtIdAdmin.Location = New System.Drawing.Point(442, 59)
        Me.txtIdAdmin.Name = "txtIdAdmin"
        Me.txtIdAdmin.Size = New System.Drawing.Size(43, 20)
        Me.txtIdAdmin.TabIndex = 22
        '
        'OK
        '
        Me.OK.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.OK.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.OK.ForeColor = System.Drawing.Color.White
        Me.OK.Location = New System.Drawing.Point(311, 5)
        Me.OK.Name = "OK"
        Me.OK.Size = New System.Drawing.Size(81, 31)
        Me.OK.TabIndex = 4
        Me.OK.Text = "&OK"
        '
        'Cancel
        '
        Me.Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Cancel.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Cancel.ForeColor = System.Drawing.Color.White
        Me.Cancel.Location = New System.Drawing.Point(311, 38)
        Me.Cancel.Name = "Cancel"
        Me.Cancel.Size = New System.Drawing.Size(81, 28)
        Me.Cancel.TabIndex = 5
        Me.Cancel.Text = "&Cancel"
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = My.Resources.Resources.BarraBaixo
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.ckCNPJ)
        Me.Panel1.Controls.Add(Me.txtCNPJ)
        Me.Panel1.Controls.Add(Me.txtsenha)
        Me.Panel1.Controls.Add(Me.lblano)
        Me.Panel1.Controls.Add(Me.UsernameLabel)
        Me.Panel1.Controls.Add(Me.PasswordLabel)
        Me.Panel1.Controls.Add(Me.txtlogin)
        Me.Panel1.Controls.Add(Me.ProgressBar1)
        Me.Panel1.Controls.Add(Me.OK)
        Me.Panel1.Controls.Add(Me.Cancel)
        Me.Panel1.Location = New System.Drawing.Point(-5, 92)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(418, 143)
        Me.Panel1.TabIndex = 10
        '
        'BtUpdate
        '
        Me.BtUpdate.BackColor = System.Drawing.Color.Red
        Me.BtUpdate.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtUpdate.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.BtUpdate.ForeColor = System.Drawing.Color.White
        Me.BtUpdate.Location = New System.Drawing.Point(641, 87)
        Me.BtUpdate.Name = "BtUpdate"
        Me.BtUpdate.Size = New System.Drawing.Size(81, 31)
        Me.BtUpdate.TabIndex = 23
        Me.BtUpdate.Text = "&UPDATE"
        Me.BtUpdate.UseVisualStyleBackColor = False
        Me.BtUpdate.Visible = False
        '
        'ckCNPJ
        '
        Me.ckCNPJ.AutoSize = True
        Me.ckCNPJ.BackColor = System.Drawing.Color.Transparent
        Me.ckCNPJ.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.ckCNPJ.ForeColor = System.Drawing.Color.White
        Me.ckCNPJ.Location = New System.Drawing.Point(187, 61)
        Me.ckCNPJ.Name = "ckCNPJ"
        Me.ckCNPJ.Size = New System.Drawing.Size(55, 17)
        Me.ckCNPJ.TabIndex = 23
        Me.ckCNPJ.Text = "CNPJ"
        Me.ckCNPJ.UseVisualStyleBackColor = False
        '
        'txtCNPJ
        '
        Me.txtCNPJ.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCNPJ.Location = New System.Drawing.Point(11, 58)
        Me.txtCNPJ.Name = "txtCNPJ"
        Me.txtCNPJ.Size = New System.Drawing.Size(170, 20)
        Me.txtCNPJ.TabIndex = 22
        '
        'txtsenha
        '
        Me.txtsenha.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtsenha.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtsenha.Location = New System.Drawing.Point(156, 25)
        Me.txtsenha.Name = "txtsenha"
        Me.txtsenha.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtsenha.Size = New System.Drawing.Size(138, 22)
        Me.txtsenha.TabIndex = 3
        '
        'lblano
        '
        Me.lblano.AutoSize = True
        Me.lblano.BackColor = System.Drawing.Color.Transparent
        Me.lblano.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblano.ForeColor = System.Drawing.Color.White
        Me.lblano.Location = New System.Drawing.Point(93, 109)
        Me.lblano.Name = "lblano"
        Me.lblano.Size = New System.Drawing.Size(0, 9)
        Me.lblano.TabIndex = 12
        '
        'UsernameLabel
        '
        Me.UsernameLabel.BackColor = System.Drawing.Color.Transparent
        Me.UsernameLabel.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UsernameLabel.ForeColor = System.Drawing.Color.White
        Me.UsernameLabel.Location = New System.Drawing.Point(9, 2)
        Me.UsernameLabel.Name = "UsernameLabel"
        Me.UsernameLabel.Size = New System.Drawing.Size(60, 23)
        Me.UsernameLabel.TabIndex = 0
        Me.UsernameLabel.Text = "Login:"
        Me.UsernameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PasswordLabel
        '
        Me.PasswordLabel.BackColor = System.Drawing.Color.Transparent
        Me.PasswordLabel.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PasswordLabel.ForeColor = System.Drawing.Color.White
        Me.PasswordLabel.Location = New System.Drawing.Point(153, 5)
        Me.PasswordLabel.Name = "PasswordLabel"
        Me.PasswordLabel.Size = New System.Drawing.Size(59, 23)
        Me.PasswordLabel.TabIndex = 2
        Me.PasswordLabel.Text = "Senha:"
        Me.PasswordLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtlogin
        '
        Me.txtlogin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtlogin.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtlogin.Location = New System.Drawing.Point(12, 25)
        Me.txtlogin.Name = "txtlogin"
        Me.txtlogin.Size = New System.Drawing.Size(138, 22)
        Me.txtlogin.TabIndex = 1
        '
        'ProgressBar1
        '
        Me.ProgressBar1.ForeColor = System.Drawing.SystemColors.AppWorkspace
        Me.ProgressBar1.Location = New System.Drawing.Point(16, 123)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(388, 15)
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar1.TabIndex = 6
        '
        'LogoPictureBox
        '
        Me.LogoPictureBox.Image = My.Resources.Resources.TopoNovo
        Me.LogoPictureBox.Location = New System.Drawing.Point(3, 0)
        Me.LogoPictureBox.Name = "LogoPictureBox"
        Me.LogoPictureBox.Size = New System.Drawing.Size(394, 88)
        Me.LogoPictureBox.TabIndex = 0
        Me.LogoPictureBox.TabStop = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Red
        Me.Button1.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button1.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(275, 72)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(117, 28)
        Me.Button1.TabIndex = 24
        Me.Button1.Text = "Novo Usuário"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'login
        '
        Me.AcceptButton = Me.OK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.CancelButton = Me.Cancel
        Me.ClientSize = New System.Drawing.Size(424, 260)
        Me.Controls.Add(Me.txtIdAdmin)
        Me.Controls.Add(Me.BtUpdate)
        Me.Controls.Add(Me.lblidcliente)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.LBLVERSAO)
        Me.Controls.Add(Me.lblnivel)
        Me.Controls.Add(Me.LogoPictureBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "login"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Identificação de Usuário"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents lblnivel As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LBLVERSAO As System.Windows.Forms.Label
    Friend WithEvents LogoPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblano As System.Windows.Forms.Label
    Friend WithEvents lblidcliente As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtCNPJ As System.Windows.Forms.TextBox
    Friend WithEvents ckCNPJ As System.Windows.Forms.CheckBox
    Friend WithEvents txtIdAdmin As System.Windows.Forms.TextBox
    Friend WithEvents BtUpdate As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button

End Class
