' Shared state of the product quote form: print layout counters, pens and fonts, date strings and
' the cash reference read from the main window, all set when an instance is created. The
' constructor builds the designer controls and Dispose releases them.
Imports System.Security.Cryptography.X509Certificates

Partial Public Class FrmOrcamentoProdutos
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Dim cr As New Configuracoes
    ''' <summary>
    ''' CInt throws if the main window's label text is not numeric, which stops the form from being
    ''' created.
    ''' </summary>
    Dim IdResp As Integer = CInt(MDIprincipal.lblReferenciaCaixa.Text)
    Private LinhasPorPagina As Single = 0
    Private PosicaoDaLinha As Single = 0
    Private LinhaAtual As Integer = 0
    Private PaginaActual As Integer = 0
    Private CanetaDaImpressora As System.Drawing.Pen = New System.Drawing.Pen(Color.Black, 1)
    Private FonteNegrito As Font = New Font("Arial", 9, FontStyle.Bold)
    Private FontePeldavio As Font = New Font("Arial", 7, FontStyle.Regular)
    Private Fontescrita As Font = New Font("Arial", 8, FontStyle.Regular)
    Private FonteTitulo As Font = New Font("Arial", 15, FontStyle.Bold)
    Private FonteRodape As Font = New Font("Arial", 7)
    Private FonteNormal As Font = New Font("Arial", 9)
    Private EspacoEntreLinhas As Font = New Font("Arial", 15)
    Private SegundaData As String = Format(Now, "dd/MM/yyyy")
    ''' <summary>
    ''' Same date as above but with no separators, as day, month, year digits.
    ''' </summary>
    Private DATAHOJE As String = Format(Now, "ddMMyyyy")
    Public oCertificado As New X509Certificate2

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Running in Finally means base disposal still happens even if disposing the
            ' components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
