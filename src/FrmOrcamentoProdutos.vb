' Declares, for one part of a designer-generated form class, its component container, its
' event-bound controls and the fields that hold state between calls on one form instance. Option
' Explicit On makes every variable here need a declaration.
Option Explicit On

Imports System.Data.SqlClient
Imports System.Math
Imports System.Data.Sql
Imports System.Drawing.Printing
Imports System.Security.Cryptography.X509Certificates
Imports System.Security.Cryptography
Imports System.Runtime.CompilerServices
Imports System.Runtime.InteropServices
Imports System.ServiceModel
Imports System.ServiceModel.Description

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmOrcamentoProdutos
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' No initializer is given, so this stays Nothing until code assigns it a container.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' WithEvents lets Handles clauses in this class bind to these controls' events; Friend exposes
    ''' them to code in the same assembly.
    ''' </summary>
    Friend WithEvents Button16 As Button
    Friend WithEvents cboPagamento As ComboBox
    Friend WithEvents Label16 As Label
    Friend WithEvents PagToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents lblretornoNFE As Label
    Friend WithEvents Button17 As Button
    Friend WithEvents Button18 As Button
    Friend WithEvents cbomodFrete As ComboBox
    Friend WithEvents Label17 As Label
    Friend WithEvents lblmodFrete As Label

    ''' <summary>
    ''' Dim at class level makes these fields Private; each String starts as Nothing.
    ''' </summary>
    Dim RelatorioTitulo As String
    Dim NomeCaixa As String
    Dim DataSistema As String
    Dim flgStatusCaixa As String
    Dim horaSistema As String
    Dim idNumero As String
    Dim ValorPagamento As String
    Dim subtracao As String
    Dim buscaSaldo As String
    Dim resultado As Boolean
    Dim Cliente As String
    ''' <summary>
    ''' These start at 0.
    ''' </summary>
    Dim valor As Decimal
    Dim total As Decimal
    Dim ValorCliente As String
    Dim NomeProduto As String
    Dim DescricaoProduto As String
    Dim idNumeroProduto As String
    Dim idEstoque As String
    Dim ValorBusca As String
    Dim Quantidade As String
    Dim Status As String
    Dim CodigoBarras As String
    ''' <summary>
    ''' Public, so any code holding the form instance can read and change these fields; each Integer
    ''' starts at 0.
    ''' </summary>
    Public CFOPEMPRESA As Integer
    Public tmAmbEmpresa As Integer
    Public vStrXmlRetorno As String
    Public vArqERRRetorno As String
    Public vPastaXMLErro As String
    Public vPastaXMLEnvio As String
    Public vArqXMLRetorno As String
    Public vPastaXMLRetorno As String
    Public vXmlNfeDadosMsg As String
    Public vAmbiente As Integer
    Public vUF As Integer
    Dim cMun As String
    Dim CMunIni As String
    Dim cMunFim As String

End Class
