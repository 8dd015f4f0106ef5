<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmAdicionaProntuario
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
    'Ele pode ser modificado usando Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmAdicionaProntuario))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtdata = New System.Windows.Forms.DateTimePicker()
        Me.txtpet = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtProntuario = New System.Windows.Forms.TextBox()
        Me.txtpropriedade = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.txtdata)
        Me.Panel1.Controls.Add(Me.txtpet)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.txtProntuario)
        Me.Panel1.Controls.Add(Me.txtpropriedade)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Location = New System.Drawing.Point(12, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(410, 345)
        Me.Panel1.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(8, 5)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(39, 13)
        Me.Label2.TabIndex = 55
        Me.Label2.Text = "Data:"
        '
        'txtdata
        '
        Me.txtdata.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtdata.Location = New System.Drawing.Point(11, 21)
        Me.txtdata.Name = "txtdata"
        Me.txtdata.Size = New System.Drawing.Size(97, 21)
        Me.txtdata.TabIndex = 54
        '
        'txtpet
        '
        Me.txtpet.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpet.Location = New System.Drawing.Point(11, 61)
        Me.txtpet.Name = "txtpet"
        Me.txtpet.Size = New System.Drawing.Size(288, 21)
        Me.txtpet.TabIndex = 53
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 45)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(30, 13)
        Me.Label1.TabIndex = 52
        Me.Label1.Text = "Pet:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(8, 125)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(71, 13)
        Me.Label11.TabIndex = 51
        Me.Label11.Text = "Prontuario:"
        '
        'txtProntuario
        '
        Me.txtProntuario.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtProntuario.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtProntuario.Location = New System.Drawing.Point(11, 142)
        Me.txtProntuario.Multiline = True
        Me.txtProntuario.Name = "txtProntuario"
        Me.txtProntuario.Size = New System.Drawing.Size(384, 189)
        Me.txtProntuario.TabIndex = 50
        '
        'txtpropriedade
        '
        Me.txtpropriedade.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpropriedade.Location = New System.Drawing.Point(11, 101)
        Me.txtpropriedade.Name = "txtpropriedade"
        Me.txtpropriedade.Size = New System.Drawing.Size(384, 21)
        Me.txtpropriedade.TabIndex = 32
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(8, 85)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(79, 13)
        Me.Label7.TabIndex = 31
        Me.Label7.Text = "Proprietário:"
        '
        'Button6
        '
        Me.Button6.Image = My.Resources.Resources._2020
        Me.Button6.Location = New System.Drawing.Point(12, 363)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(109, 70)
        Me.Button6.TabIndex = 40
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Image = My.Resources.Resources.wqir2020
        Me.Button1.Location = New System.Drawing.Point(313, 363)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(109, 70)
        Me.Button1.TabIndex = 41
        Me.Button1.UseVisualStyleBackColor = True
        '
        'FrmAdicionaProntuario
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(434, 445)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmAdicionaProntuario"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Adiciona Prontuario"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents txtpropriedade As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtpet As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtProntuario As System.Windows.Forms.TextBox
    Friend WithEvents txtdata As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button

End Class
