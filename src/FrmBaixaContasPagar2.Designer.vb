<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmBaixaContasPagar2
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
        Dim BancoLabel As System.Windows.Forms.Label
        Dim AgenciaLabel1 As System.Windows.Forms.Label
        Dim NumeroBancoLabel1 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmBaixaContasPagar2))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.txtNumeroLancamento = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.AgenciaTextBox1 = New System.Windows.Forms.TextBox()
        Me.TbBancoBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsBancosCadastrados = New WelroRen.DsBancosCadastrados()
        Me.NumeroBancoTextBox1 = New System.Windows.Forms.TextBox()
        Me.cboBanco = New System.Windows.Forms.ComboBox()
        Me.TbBancoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsBBBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsBB = New WelroRen.dsBB()
        Me.txtvalorPago = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtdescricao = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.TbBancoTableAdapter = New WelroRen.dsBBTableAdapters.TbBancoTableAdapter()
        Me.TbBancoTableAdapter1 = New WelroRen.DsBancosCadastradosTableAdapters.TbBancoTableAdapter()
        Me.TableAdapterManager = New WelroRen.DsBancosCadastradosTableAdapters.TableAdapterManager()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtCodigoConta = New System.Windows.Forms.TextBox()
        BancoLabel = New System.Windows.Forms.Label()
        AgenciaLabel1 = New System.Windows.Forms.Label()
        NumeroBancoLabel1 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        CType(Me.TbBancoBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsBancosCadastrados, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbBancoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsBBBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsBB, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BancoLabel
        '
        BancoLabel.AutoSize = True
        BancoLabel.Location = New System.Drawing.Point(4, 47)
        BancoLabel.Name = "BancoLabel"
        BancoLabel.Size = New System.Drawing.Size(50, 14)
        BancoLabel.TabIndex = 1
        BancoLabel.Text = "Banco:"
        '
        'AgenciaLabel1
        '
        AgenciaLabel1.AutoSize = True
        AgenciaLabel1.Location = New System.Drawing.Point(134, 89)
        AgenciaLabel1.Name = "AgenciaLabel1"
        AgenciaLabel1.Size = New System.Drawing.Size(61, 14)
        AgenciaLabel1.TabIndex = 19
        AgenciaLabel1.Text = "Agencia:"
        '
        'NumeroBancoLabel1
        '
        NumeroBancoLabel1.AutoSize = True
        NumeroBancoLabel1.Location = New System.Drawing.Point(9, 89)
        NumeroBancoLabel1.Name = "NumeroBancoLabel1"
        NumeroBancoLabel1.Size = New System.Drawing.Size(103, 14)
        NumeroBancoLabel1.TabIndex = 17
        NumeroBancoLabel1.Text = "Numero Banco:"
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.txtNumeroLancamento)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(AgenciaLabel1)
        Me.Panel1.Controls.Add(Me.AgenciaTextBox1)
        Me.Panel1.Controls.Add(NumeroBancoLabel1)
        Me.Panel1.Controls.Add(Me.NumeroBancoTextBox1)
        Me.Panel1.Controls.Add(Me.cboBanco)
        Me.Panel1.Controls.Add(Me.txtvalorPago)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.txtdescricao)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(BancoLabel)
        Me.Panel1.Location = New System.Drawing.Point(12, 29)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(382, 190)
        Me.Panel1.TabIndex = 0
        '
        'txtNumeroLancamento
        '
        Me.txtNumeroLancamento.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNumeroLancamento.Location = New System.Drawing.Point(12, 153)
        Me.txtNumeroLancamento.Name = "txtNumeroLancamento"
        Me.txtNumeroLancamento.Size = New System.Drawing.Size(345, 22)
        Me.txtNumeroLancamento.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(9, 136)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(162, 14)
        Me.Label3.TabIndex = 21
        Me.Label3.Text = "Numero do Lançamento:"
        '
        'AgenciaTextBox1
        '
        Me.AgenciaTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AgenciaTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbBancoBindingSource1, "Agencia", True))
        Me.AgenciaTextBox1.Location = New System.Drawing.Point(137, 106)
        Me.AgenciaTextBox1.Name = "AgenciaTextBox1"
        Me.AgenciaTextBox1.Size = New System.Drawing.Size(100, 22)
        Me.AgenciaTextBox1.TabIndex = 3
        '
        'TbBancoBindingSource1
        '
        Me.TbBancoBindingSource1.DataMember = "TbBanco"
        Me.TbBancoBindingSource1.DataSource = Me.DsBancosCadastrados
        '
        'DsBancosCadastrados
        '
        Me.DsBancosCadastrados.DataSetName = "DsBancosCadastrados"
        Me.DsBancosCadastrados.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'NumeroBancoTextBox1
        '
        Me.NumeroBancoTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumeroBancoTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbBancoBindingSource1, "NumeroBanco", True))
        Me.NumeroBancoTextBox1.Location = New System.Drawing.Point(8, 106)
        Me.NumeroBancoTextBox1.Name = "NumeroBancoTextBox1"
        Me.NumeroBancoTextBox1.Size = New System.Drawing.Size(100, 22)
        Me.NumeroBancoTextBox1.TabIndex = 2
        '
        'cboBanco
        '
        Me.cboBanco.DataSource = Me.TbBancoBindingSource
        Me.cboBanco.DisplayMember = "Banco"
        Me.cboBanco.FormattingEnabled = True
        Me.cboBanco.Location = New System.Drawing.Point(7, 64)
        Me.cboBanco.Name = "cboBanco"
        Me.cboBanco.Size = New System.Drawing.Size(350, 22)
        Me.cboBanco.TabIndex = 1
        Me.cboBanco.ValueMember = "Banco"
        '
        'TbBancoBindingSource
        '
        Me.TbBancoBindingSource.DataMember = "TbBanco"
        Me.TbBancoBindingSource.DataSource = Me.DsBB
        '
        'DsBBBindingSource
        '
        Me.DsBBBindingSource.DataSource = Me.DsBB
        Me.DsBBBindingSource.Position = 0
        '
        'DsBB
        '
        Me.DsBB.DataSetName = "dsBB"
        Me.DsBB.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'txtvalorPago
        '
        Me.txtvalorPago.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtvalorPago.Location = New System.Drawing.Point(257, 106)
        Me.txtvalorPago.Name = "txtvalorPago"
        Me.txtvalorPago.Size = New System.Drawing.Size(100, 22)
        Me.txtvalorPago.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(254, 89)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(75, 14)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "Valor Pago"
        '
        'txtdescricao
        '
        Me.txtdescricao.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtdescricao.Location = New System.Drawing.Point(7, 22)
        Me.txtdescricao.Name = "txtdescricao"
        Me.txtdescricao.Size = New System.Drawing.Size(350, 22)
        Me.txtdescricao.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(4, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(129, 14)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Descrição da Conta"
        '
        'Button3
        '
        Me.Button3.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button3.Image = My.Resources.Resources.wqir2020
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button3.Location = New System.Drawing.Point(319, 224)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 55)
        Me.Button3.TabIndex = 7
        Me.Button3.Text = "Voltar"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Image = My.Resources.Resources.CHECKMRK
        Me.Button4.Location = New System.Drawing.Point(12, 225)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(86, 54)
        Me.Button4.TabIndex = 6
        Me.Button4.Text = "Pagamento"
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button4.UseVisualStyleBackColor = True
        '
        'TbBancoTableAdapter
        '
        Me.TbBancoTableAdapter.ClearBeforeFill = True
        '
        'TbBancoTableAdapter1
        '
        Me.TbBancoTableAdapter1.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.TbBancoTableAdapter = Me.TbBancoTableAdapter1
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(147, 229)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(98, 14)
        Me.Label4.TabIndex = 15
        Me.Label4.Text = "Codigo Conta:"
        '
        'txtCodigoConta
        '
        Me.txtCodigoConta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCodigoConta.Location = New System.Drawing.Point(145, 246)
        Me.txtCodigoConta.Name = "txtCodigoConta"
        Me.txtCodigoConta.Size = New System.Drawing.Size(100, 22)
        Me.txtCodigoConta.TabIndex = 16
        Me.txtCodigoConta.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FrmBaixaContasPagar2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(400, 284)
        Me.Controls.Add(Me.txtCodigoConta)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmBaixaContasPagar2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Baixa de Contas"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.TbBancoBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsBancosCadastrados, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbBancoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsBBBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsBB, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents txtdescricao As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtvalorPago As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents cboBanco As System.Windows.Forms.ComboBox
    Friend WithEvents DsBBBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsBB As WelroRen.dsBB
    Friend WithEvents TbBancoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TbBancoTableAdapter As WelroRen.dsBBTableAdapters.TbBancoTableAdapter
    Friend WithEvents DsBancosCadastrados As WelroRen.DsBancosCadastrados
    Friend WithEvents TbBancoBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents TbBancoTableAdapter1 As WelroRen.DsBancosCadastradosTableAdapters.TbBancoTableAdapter
    Friend WithEvents TableAdapterManager As WelroRen.DsBancosCadastradosTableAdapters.TableAdapterManager
    Friend WithEvents AgenciaTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents NumeroBancoTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents txtNumeroLancamento As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtCodigoConta As System.Windows.Forms.TextBox

End Class
