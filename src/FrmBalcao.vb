' Declares the fields of a Windows Forms form for entering sale items and their payment. The
' fields include text boxes for barcode, product, quantity, price, discount, subtotal, total,
' amount paid and change, a payment combo box, customer and delivery address boxes, status labels,
' a menu, a timer and a background worker. Every control field is WithEvents, so Handles clauses
' in other parts of this partial class can attach their event handlers. Two private fields keep a
' decimal value and a text value across events for the life of the form.
Imports System.Data.SqlClient
Imports iTextSharp.text.pdf
Imports iTextSharp.text

Imports System.Data.OleDb
Imports System.Threading

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmBalcao
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' An IContainer disposes each component added to it when it is itself disposed, and this field
    ''' stays Nothing until it is assigned.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Assigning a new control to a WithEvents field detaches the Handles-bound handlers from the
    ''' old control and attaches them to the new one, so replacing a control at run time moves its
    ''' handlers with it.
    ''' </summary>
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents txtProduto As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtcodigoBarras As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents btoAdicionar As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    ''' <summary>
    ''' Quantity, price, discount and the totals are TextBox fields, so their values are strings.
    ''' Arithmetic on them must first parse the text, and an empty or non-numeric entry fails to
    ''' convert.
    ''' </summary>
    Friend WithEvents txtquantidade As System.Windows.Forms.TextBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents txtpreco As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtdesconto As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtsubtotal As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txttroco As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtvalorPago As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents txttotal As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    ''' <summary>
    ''' The labels in this strip are ToolStripStatusLabel items, not controls, so they have no
    ''' InvokeRequired of their own. A worker thread has to marshal updates to them through
    ''' StatusStrip1 or the form.
    ''' </summary>
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents lblatendente As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents lblNomeCaixa As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lbldataCaixa As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel3 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lblhoraCaixa As System.Windows.Forms.ToolStripStatusLabel
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread and only while the message loop runs, so
    ''' its handler can update these controls directly.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ToolStripStatusLabel4 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel5 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel6 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents CodigoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents QuantidadeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AdicionarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TipoPagamentoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents txtDescricao As System.Windows.Forms.TextBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents BuscaProdutoNomeF3ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' DoWork runs on a thread-pool thread and must not touch these controls. ProgressChanged and
    ''' RunWorkerCompleted run on the UI thread when RunWorkerAsync is called from it.
    ''' </summary>
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents txtCupom As System.Windows.Forms.TextBox
    Friend WithEvents ToolStripStatusLabel7 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel9 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel10 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lblsessao As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cboPagamento As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Changing a BindingSource's DataSource or current position updates every control bound to it.
    ''' </summary>
    Friend WithEvents TbPagamentoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ckcnpj As System.Windows.Forms.CheckBox
    Friend WithEvents TesteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ToolStripStatusLabel12 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Sat As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Cli2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents txtIdCliente As System.Windows.Forms.TextBox
    Friend WithEvents txtNomeCliente As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Windows.Forms is a partial name that VB resolves through the imported System namespace. A
    ''' namespace named Windows inside WelroRen would be found first and take its place.
    ''' </summary>
    Friend WithEvents txtdelivery As Windows.Forms.TextBox
    ''' <summary>
    ''' The delivery address fields sit beside the customer id and name boxes above them.
    ''' </summary>
    Friend WithEvents txtreferencia As Windows.Forms.TextBox
    Friend WithEvents txtuf As Windows.Forms.TextBox
    Friend WithEvents txtcidade As Windows.Forms.TextBox
    Friend WithEvents txtbairro As Windows.Forms.TextBox
    Friend WithEvents txtendereco As Windows.Forms.TextBox
    Friend WithEvents PictureBox2 As Windows.Forms.PictureBox
    Friend WithEvents CodigoToolStripMenuItem1 As Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button11 As Windows.Forms.Button

    ''' <summary>
    ''' Dim at class level makes this field Private to the form. Until it is assigned, the Decimal
    ''' holds 0 and the String below holds Nothing.
    ''' </summary>
    Dim HistoricoValor As Decimal
    Dim HistoricoMotivo As String

End Class
