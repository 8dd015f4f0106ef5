<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Operacional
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Operacional))
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TbContasPagarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsContasPagar = New WelroRen.DsContasPagar()
        Me.TbContasPagarTableAdapter = New WelroRen.DsContasPagarTableAdapters.TbContasPagarTableAdapter()
        Me.TableAdapterManager = New WelroRen.DsContasPagarTableAdapters.TableAdapterManager()
        Me.tp1 = New System.Windows.Forms.TabPage()
        Me.TbContasPagarDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txttotal = New System.Windows.Forms.TextBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.txtdata = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        CType(Me.TbContasPagarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsContasPagar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tp1.SuspendLayout()
        CType(Me.TbContasPagarDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'TbContasPagarBindingSource
        '
        Me.TbContasPagarBindingSource.DataMember = "TbContasPagar"
        Me.TbContasPagarBindingSource.DataSource = Me.DsContasPagar
        '
        'DsContasPagar
        '
        Me.DsContasPagar.DataSetName = "DsContasPagar"
        Me.DsContasPagar.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TbContasPagarTableAdapter
        '
        Me.TbContasPagarTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.TbContasPagarTableAdapter = Me.TbContasPagarTableAdapter
        Me.TableAdapterManager.UpdateOrder = WelroRen.DsContasPagarTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'tp1
        '
        Me.tp1.AutoScroll = True
        Me.tp1.Controls.Add(Me.Panel1)
        Me.tp1.Controls.Add(Me.TbContasPagarDataGridView)
        Me.tp1.Location = New System.Drawing.Point(4, 22)
        Me.tp1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tp1.Name = "tp1"
        Me.tp1.Padding = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tp1.Size = New System.Drawing.Size(481, 125)
        Me.tp1.TabIndex = 0
        Me.tp1.Text = "Hoje"
        Me.tp1.UseVisualStyleBackColor = True
        '
        'TbContasPagarDataGridView
        '
        Me.TbContasPagarDataGridView.AllowUserToAddRows = False
        Me.TbContasPagarDataGridView.AllowUserToDeleteRows = False
        Me.TbContasPagarDataGridView.AutoGenerateColumns = False
        Me.TbContasPagarDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.TbContasPagarDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbContasPagarDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TbContasPagarDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn7})
        Me.TbContasPagarDataGridView.DataSource = Me.TbContasPagarBindingSource
        Me.TbContasPagarDataGridView.Location = New System.Drawing.Point(6, 6)
        Me.TbContasPagarDataGridView.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TbContasPagarDataGridView.Name = "TbContasPagarDataGridView"
        Me.TbContasPagarDataGridView.ReadOnly = True
        Me.TbContasPagarDataGridView.Size = New System.Drawing.Size(364, 112)
        Me.TbContasPagarDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "ValorConta"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Valor"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Width = 70
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "DescricaoConta"
        Me.DataGridViewTextBoxColumn5.HeaderText = "DescricaoConta"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 250
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.txtdata)
        Me.Panel1.Controls.Add(Me.txttotal)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(370, 6)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(104, 112)
        Me.Panel1.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(3, 59)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(98, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Total a Pagar:"
        '
        'txttotal
        '
        Me.txttotal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txttotal.Location = New System.Drawing.Point(8, 77)
        Me.txttotal.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txttotal.Name = "txttotal"
        Me.txttotal.Size = New System.Drawing.Size(87, 21)
        Me.txttotal.TabIndex = 1
        Me.txttotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.tp1)
        Me.TabControl1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(489, 151)
        Me.TabControl1.TabIndex = 1
        '
        'txtdata
        '
        Me.txtdata.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtdata.Location = New System.Drawing.Point(3, 24)
        Me.txtdata.Name = "txtdata"
        Me.txtdata.Size = New System.Drawing.Size(94, 21)
        Me.txtdata.TabIndex = 2
        Me.txtdata.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(31, 8)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(41, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Data:"
        '
        'Operacional
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(491, 150)
        Me.Controls.Add(Me.TabControl1)
        Me.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Name = "Operacional"
        Me.Opacity = 0.25R
        Me.Text = "Dica do Dia"
        CType(Me.TbContasPagarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsContasPagar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tp1.ResumeLayout(False)
        CType(Me.TbContasPagarDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents DsContasPagar As WelroRen.DsContasPagar
    Friend WithEvents TbContasPagarBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TbContasPagarTableAdapter As WelroRen.DsContasPagarTableAdapters.TbContasPagarTableAdapter
    Friend WithEvents TableAdapterManager As WelroRen.DsContasPagarTableAdapters.TableAdapterManager
    Friend WithEvents tp1 As System.Windows.Forms.TabPage
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents txttotal As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TbContasPagarDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As DataGridViewTextBoxColumn
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents Label2 As Label
    Friend WithEvents txtdata As TextBox
End Class
