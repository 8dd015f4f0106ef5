<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmSomaProducaoDiaria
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmSomaProducaoDiaria))
        Me.gv = New System.Windows.Forms.DataGridView()
        Me.cboplano = New System.Windows.Forms.ComboBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.txtNomeCaixa = New System.Windows.Forms.TextBox()
        CType(Me.gv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gv
        '
        Me.gv.AllowUserToAddRows = False
        Me.gv.AllowUserToDeleteRows = False
        Me.gv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.gv.Location = New System.Drawing.Point(15, 67)
        Me.gv.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.gv.Name = "gv"
        Me.gv.ReadOnly = True
        Me.gv.Size = New System.Drawing.Size(631, 249)
        Me.gv.TabIndex = 5
        '
        'cboplano
        '
        Me.cboplano.FormattingEnabled = True
        Me.cboplano.Location = New System.Drawing.Point(275, 38)
        Me.cboplano.Name = "cboplano"
        Me.cboplano.Size = New System.Drawing.Size(294, 21)
        Me.cboplano.TabIndex = 27
        Me.cboplano.Text = "Rute"
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Image = My.Resources.Resources.lupa_20_20
        Me.Button1.Location = New System.Drawing.Point(583, 3)
        Me.Button1.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(63, 58)
        Me.Button1.TabIndex = 28
        Me.Button1.UseVisualStyleBackColor = True
        '
        'txtNomeCaixa
        '
        Me.txtNomeCaixa.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNomeCaixa.Location = New System.Drawing.Point(82, 39)
        Me.txtNomeCaixa.Name = "txtNomeCaixa"
        Me.txtNomeCaixa.Size = New System.Drawing.Size(143, 20)
        Me.txtNomeCaixa.TabIndex = 29
        '
        'FrmSomaProducaoDiaria
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(661, 454)
        Me.Controls.Add(Me.txtNomeCaixa)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.cboplano)
        Me.Controls.Add(Me.gv)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmSomaProducaoDiaria"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Soma"
        CType(Me.gv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents gv As System.Windows.Forms.DataGridView
    Friend WithEvents cboplano As System.Windows.Forms.ComboBox
    Friend WithEvents Button1 As Button
    Friend WithEvents txtNomeCaixa As TextBox
End Class
