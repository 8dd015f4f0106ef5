' Holds the declarations behind the main window: menu entries, separators, status-bar labels,
' buttons, text boxes, a grid, two timers and a tray notification icon, plus a few private
' counters and time strings and a native call for mapping a network share. Every control field is
' declared Friend WithEvents, so event procedures can bind to it with Handles clauses, and any
' code in the same assembly can reach the controls directly. The class is Partial and marked
' DesignerGenerated, so the Windows Forms designer rewrites these declarations and hand edits to
' them can be overwritten.
Imports System.Data.SqlClient
Imports System.Net.Sockets
Imports AForge.Video
Imports AForge.Video.DirectShow
Imports Tulpep.NotificationWindow

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MDIprincipal
    Inherits System.Windows.Forms.Form

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents fields are backed by properties, so assigning a new control to one of them moves
    ''' its Handles-bound handlers from the old control to the new one, and setting it to Nothing
    ''' unhooks them.
    ''' </summary>
    Friend WithEvents ComprasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VendasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MensalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnFerramentas As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TiposDeCToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CadastrarToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExcluirToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TiposDePagamentosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CadastrarToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExcluirToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SetorFuncionarioToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CadastrarToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExcluirToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' The ToolStripSeparator fields only draw divider lines between menu entries and are not meant
    ''' to be clicked, so their declared type, not their name, separates them from the clickable
    ''' ToolStripMenuItem fields.
    ''' </summary>
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AbreGavetaDinheiroToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BackupToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BackupToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RestaurarToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConfiguraçõesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnAjuda As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ManualToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VesãoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnSair As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents TrocaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SitePeldavioToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents gv As System.Windows.Forms.DataGridView
    Friend WithEvents CategoriaDeFornecedorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CadastrarToolStripMenuItem12 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExtratoDePagamentoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HistoricoDeComprasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents JogosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PaciênciaPeldavioToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SudokuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BlogPeldavioToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LimparLogDeBancoDeDadosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IPEXTERNOToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProdutosVendidosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProdutosVendidosMensalistasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A NotifyIcon stays in the notification area until its Visible is set to False or it is
    ''' disposed; otherwise its icon can remain there after the process ends, until the pointer
    ''' passes over it.
    ''' </summary>
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
    Friend WithEvents ToolStripStatusLabel7 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lblCNPJ As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripStatusLabel8 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lblIdAdmin As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents VendasAPPToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents VendasMobileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RelatorioToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SangriaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblStatusTelaAberta As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents EnvelopeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReImprimirStToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImportarNotaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblNumeroFuncionario As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lblApelido As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents TipoDeGradeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CadastrarToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConsultaToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents HistóricoParaRecompraToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MapaMoradiaClienteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents PainelDeSenhasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents txtPainelEletro As System.Windows.Forms.TextBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents txtEspelhoPainel As System.Windows.Forms.TextBox
    ''' <summary>
    ''' These System.Windows.Forms timers raise Tick on the UI thread through the message loop, so
    ''' handlers may update controls without Invoke, but a slow Tick handler blocks the whole window
    ''' while it runs.
    ''' </summary>
    Friend WithEvents Timer4 As System.Windows.Forms.Timer
    Friend WithEvents Timer5 As System.Windows.Forms.Timer
    Friend WithEvents SiteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OrdenarVitruneToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents lblEtiquetaEmpresa As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents AtivarPreçoPromoçãoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AtivarMostrarPreçoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BarraDePesquisaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PreçoMédioToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' Class-level fields with no initializer start at their type defaults: this counter at 0, and
    ''' below it numero at 0 and statusBarra at False.
    ''' </summary>
    Private m_ChildFormNumber As Integer
    ''' <summary>
    ''' Dim at class scope declares a Private field, so Mensagem and the time fields below are
    ''' visible only inside this class.
    ''' </summary>
    Dim Mensagem As String
    ''' <summary>
    ''' Being Public, this count can be read or written by any code holding a reference to the form,
    ''' and it starts at 0.
    ''' </summary>
    Public contVendasOnline As Integer

    ''' <summary>
    ''' Until assigned, horario holds DateTime.MinValue, so code that reads it early gets the
    ''' earliest representable moment rather than the current time.
    ''' </summary>
    Dim horario As DateTime
    ''' <summary>
    ''' Both strings start as Nothing, so calling a member such as Length or Substring on either
    ''' before it is assigned throws NullReferenceException.
    ''' </summary>
    Dim horaDiaria As String
    Dim horaFechar As String

    Dim numero As Integer

    Dim statusBarra As Boolean

    ''' <summary>
    ''' A Declare with no Ansi, Unicode or Auto modifier uses ANSI marshaling, which matches the
    ''' WNetAddConnectionA export named by Alias, so each String is passed as a null-terminated ANSI
    ''' buffer. The arguments are the network share path, its password, and the local device name to
    ''' map it to, such as a drive letter like Z:. The Integer returned is 0 on success and a
    ''' Windows system error code otherwise, so callers must test it rather than expect an
    ''' exception.
    ''' </summary>
    Private Declare Function WNetAddConnection Lib "mpr.dll" Alias _
   "WNetAddConnectionA" (ByVal lpszNetPath As String, ByVal _
   lpszstrPassword As String, ByVal lpszLocalName As String) As Integer
End Class
