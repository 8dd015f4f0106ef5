<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmPronturarioPet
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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.txtraca = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtespecie = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtproprietario = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cbopet = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.gvVacina = New System.Windows.Forms.DataGridView()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.gvProntuario = New System.Windows.Forms.DataGridView()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.gvReceituario = New System.Windows.Forms.DataGridView()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.gvVacina, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.gvProntuario, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.gvReceituario, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.txtraca)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.txtespecie)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.txtproprietario)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.cbopet)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(12, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(596, 56)
        Me.Panel1.TabIndex = 0
        '
        'txtraca
        '
        Me.txtraca.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtraca.Location = New System.Drawing.Point(481, 23)
        Me.txtraca.Name = "txtraca"
        Me.txtraca.ReadOnly = True
        Me.txtraca.Size = New System.Drawing.Size(100, 21)
        Me.txtraca.TabIndex = 7
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(478, 5)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(38, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Raça:"
        '
        'txtespecie
        '
        Me.txtespecie.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtespecie.Location = New System.Drawing.Point(375, 23)
        Me.txtespecie.Name = "txtespecie"
        Me.txtespecie.ReadOnly = True
        Me.txtespecie.Size = New System.Drawing.Size(100, 21)
        Me.txtespecie.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(372, 5)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(56, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Espécie:"
        '
        'txtproprietario
        '
        Me.txtproprietario.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtproprietario.Location = New System.Drawing.Point(199, 23)
        Me.txtproprietario.Name = "txtproprietario"
        Me.txtproprietario.ReadOnly = True
        Me.txtproprietario.Size = New System.Drawing.Size(170, 21)
        Me.txtproprietario.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(196, 5)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(79, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Proprietário:"
        '
        'cbopet
        '
        Me.cbopet.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbopet.FormattingEnabled = True
        Me.cbopet.Location = New System.Drawing.Point(11, 23)
        Me.cbopet.Name = "cbopet"
        Me.cbopet.Size = New System.Drawing.Size(182, 21)
        Me.cbopet.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(8, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(30, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Pet:"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Location = New System.Drawing.Point(12, 74)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(596, 280)
        Me.TabControl1.TabIndex = 1
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.gvVacina)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(588, 254)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Vacinas"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'gvVacina
        '
        Me.gvVacina.AllowUserToAddRows = False
        Me.gvVacina.AllowUserToDeleteRows = False
        Me.gvVacina.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.gvVacina.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gvVacina.Location = New System.Drawing.Point(0, 0)
        Me.gvVacina.Name = "gvVacina"
        Me.gvVacina.ReadOnly = True
        Me.gvVacina.Size = New System.Drawing.Size(588, 254)
        Me.gvVacina.TabIndex = 0
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.gvProntuario)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(588, 254)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Prontuário"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'gvProntuario
        '
        Me.gvProntuario.AllowUserToAddRows = False
        Me.gvProntuario.AllowUserToDeleteRows = False
        Me.gvProntuario.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.gvProntuario.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gvProntuario.Location = New System.Drawing.Point(0, 0)
        Me.gvProntuario.Name = "gvProntuario"
        Me.gvProntuario.ReadOnly = True
        Me.gvProntuario.Size = New System.Drawing.Size(588, 254)
        Me.gvProntuario.TabIndex = 0
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.gvReceituario)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(588, 254)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Receituário"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'gvReceituario
        '
        Me.gvReceituario.AllowUserToAddRows = False
        Me.gvReceituario.AllowUserToDeleteRows = False
        Me.gvReceituario.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.gvReceituario.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gvReceituario.Location = New System.Drawing.Point(0, 0)
        Me.gvReceituario.Name = "gvReceituario"
        Me.gvReceituario.ReadOnly = True
        Me.gvReceituario.Size = New System.Drawing.Size(588, 254)
        Me.gvReceituario.TabIndex = 0
        '
        'Button1
        '
        Me.Button1.Image = My.Resources.Resources.salvar_2020
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button1.Location = New System.Drawing.Point(12, 362)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(85, 62)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Novo Pet"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Image = My.Resources.Resources.salvar_2020
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button2.Location = New System.Drawing.Point(103, 362)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(85, 62)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "Vacina"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Image = My.Resources.Resources.salvar_2020
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button3.Location = New System.Drawing.Point(194, 362)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(85, 62)
        Me.Button3.TabIndex = 4
        Me.Button3.Text = "Prontuário"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Image = My.Resources.Resources.salvar_2020
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button4.Location = New System.Drawing.Point(285, 362)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(85, 62)
        Me.Button4.TabIndex = 5
        Me.Button4.Text = "Receita"
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Image = My.Resources.Resources.wqir2020
        Me.Button5.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button5.Location = New System.Drawing.Point(523, 362)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(85, 62)
        Me.Button5.TabIndex = 6
        Me.Button5.Text = "Voltar"
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button5.UseVisualStyleBackColor = True
        '
        'FrmPronturarioPet
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(620, 432)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "FrmPronturarioPet"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Prontuário Pet"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.gvVacina, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        CType(Me.gvProntuario, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        CType(Me.gvReceituario, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents txtraca As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtespecie As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtproprietario As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cbopet As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents gvVacina As System.Windows.Forms.DataGridView
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents gvProntuario As System.Windows.Forms.DataGridView
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents gvReceituario As System.Windows.Forms.DataGridView
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
End Class
