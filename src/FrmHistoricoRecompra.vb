' Shows a customer purchase history for a date range in a grid and prints it as a paged report.
' Loading the form, or clicking Button1, fills the grid from the two date pickers and the
' administrator id shown on the main window. Button4 opens a print preview whose BeginPrint
' handler clears a per-row mark and whose PrintPage handler draws the rows still unmarked.
' Printing therefore depends on the grid being filled first, and on the grid rows not changing
' while a preview is open.
Imports System.Drawing.Printing

Public Class FrmHistoricoRecompra
    Dim RelatorioTitulo As String
    ''' <summary>
    ''' Rows that fit on one page. It is recomputed on every page from the margin height.
    ''' </summary>
    Dim LinhasPorPagina As Single = 0
    Dim PosicaoDaLinha As Single = 0
    ''' <summary>
    ''' Rows drawn on the current page. It is reset to 0 at the start of each page.
    ''' </summary>
    Dim LinhaAtual As Int32 = 0
    Dim PaginaActual As Int32 = 0
    Dim CanetaDaImpressora As New Pen(Color.Black, 1)
    Dim FonteNegrito As New Font("Arial", 9, FontStyle.Bold)
    Dim FontePeldavio As New Font("Arial", 7, FontStyle.Regular)
    Dim FonteTitulo As New Font("Arial", 15, FontStyle.Bold)
    Dim FonteRodape As New Font("Arial", 7)
    Dim FonteNormal As New Font("Arial", 9)
    Dim EspacoEntreLinhas As New Font("Arial", 15)

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        CarregaGV()
    End Sub

    ''' <summary>
    ''' The column layout below assumes the returned table has at least six columns in this order: a
    ''' hidden id, the date, a hidden field, the customer, the amount, and a hidden field.
    ''' </summary>
    Sub CarregaGV()

        Dim data_1 As String
        Dim data_2 As String

        data_1 = data1.Text
        data_2 = data2.Text

        ' The administrator id is taken from a label on the main MDI form, so that form must
        ' already hold it.
        Dim idadm As String = MDIprincipal.lblIdAdmin.Text
        Dim cl As New Configuracoes

        gv.DataSource = cl.RadarRecompra(data_1, data_2, idadm).WelroRenTbHitoricoCompraCliente

        gv.Columns(0).Visible = False
        gv.Columns(0).Width = 40
        gv.Columns(1).HeaderText = "Data"
        gv.Columns(1).Width = 120
        gv.Columns(2).Visible = False
        gv.Columns(2).Width = 80
        gv.Columns(3).HeaderText = "Cliente"
        gv.Columns(3).Width = 250
        gv.Columns(4).HeaderText = "Vl Compra"
        gv.Columns(4).Width = 80
        gv.Columns(5).Visible = False
        gv.Columns(4).Width = 150

    End Sub

    ''' <summary>
    ''' The default range runs from one month before now up to now, and the grid loads straight
    ''' away.
    ''' </summary>
    Private Sub FrmHistoricoRecompra_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Dim established As Date

        Dim dataatual As Date = Now
        established = dataatual.AddMonths(-1)
        data1.Value = established
        data2.Value = dataatual
        CarregaGV()

    End Sub

#Region "Botão para visualizar e fazer a impressão (Imprimir_Fornecedores)"

    ''' <summary>
    ''' The title must be set before ShowDialog, because each page draws it. ShowDialog blocks until
    ''' the preview is closed, and only then are the dialog and the document disposed. Any exception
    ''' is shown in a message box.
    ''' </summary>
    Private Sub Imprimir_Fornecedores()

        Try
            RelatorioTitulo = "Historico Vendas Cliente"
            Dim doc As New Drawing.Printing.PrintDocument
            AddHandler doc.PrintPage, AddressOf Relatorio
            AddHandler doc.BeginPrint, AddressOf Inicio_Impressao
            Dim vis As New PrintPreviewDialog
            With vis
                .Document = doc
                .WindowState = FormWindowState.Maximized
                .PrintPreviewControl.Zoom = 1.0
                .Text = RelatorioTitulo
                .ShowDialog()
            End With
            vis.Dispose()
            doc.Dispose()
        Catch ex As Exception
            MsgBox(ex.Message.ToString)
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' BeginPrint runs before each print job. This includes the preview and any real print started
    ''' from it, so every row is marked unprinted again and each job starts at page 1.
    ''' </summary>
    Private Sub Inicio_Impressao(ByVal sender As System.Object, ByVal e As PrintEventArgs)
        For Each Mylinhas As DataGridViewRow In gv.Rows
            Mylinhas.Cells(0).Tag = 0
        Next
        PaginaActual = 1
    End Sub

#Region "Métodos de impressão"
    Private Sub Relatorio(ByVal sender As Object, ByVal e As Printing.PrintPageEventArgs)

        Dim Margem_Esquerda As Single = e.MarginBounds.Top
        Dim Margem_Direita As Single = e.MarginBounds.Right
        Dim Margem_Inferior As Single = e.MarginBounds.Bottom
        Dim Margem_Lateral As Single = e.MarginBounds.Left
        LinhaAtual = 0
        e.Graphics.DrawLine(CanetaDaImpressora, Margem_Lateral - 40, Margem_Inferior + 15, Margem_Direita + 20, Margem_Inferior + 15)
        e.Graphics.DrawString("Impresso em " + (Date.Now).ToString, FonteRodape, Brushes.Black, Margem_Direita - 135, Margem_Inferior + 20, New StringFormat)
        e.Graphics.DrawString("Página : " & PaginaActual, FonteRodape, Brushes.Black, Margem_Lateral + 270, Margem_Inferior + 20, New StringFormat)
        e.Graphics.DrawString("WelroRen - Peldavio Informática", FontePeldavio, Brushes.Black, 600, 50, New StringFormat)
        e.Graphics.DrawLine(CanetaDaImpressora, Margem_Lateral - 40, 60, Margem_Direita + 20, 60)
        e.Graphics.DrawString(RelatorioTitulo.ToString(), FonteTitulo, Brushes.Blue, Margem_Lateral, 80, New StringFormat)


        e.Graphics.DrawString(data1.Text + " Até " + data2.Text, FonteTitulo, Brushes.Blue, 450, 80, New StringFormat)

        Dim MeuPincel As New SolidBrush(Color.LightGray)
        Dim Meuretangulo As New Rectangle(Margem_Lateral - 40, 135, Margem_Direita - 40, 30)
        Dim MinhaRegion As New Region(Meuretangulo)
        e.Graphics.FillRegion(MeuPincel, MinhaRegion)
        MinhaRegion.Dispose()
        MeuPincel.Dispose()
        e.Graphics.DrawRectangle(CanetaDaImpressora, Margem_Lateral - 40, 135, Margem_Direita - 40, 30)


        e.Graphics.DrawString("Data", FonteNegrito, Brushes.Black, Margem_Lateral - 35, 142, New StringFormat)
        e.Graphics.DrawString("Cliente", FonteNegrito, Brushes.Black, Margem_Lateral + 70, 142, New StringFormat)
        e.Graphics.DrawString("VlCompra", FonteNegrito, Brushes.Black, Margem_Lateral + 450, 142, New StringFormat)


        ' For example, with a margin height of 900 and a font height of 15, 900 / 15 - 30 = 30
        ' rows fit on a page.
        LinhasPorPagina = e.MarginBounds.Height / FonteNormal.GetHeight(e.Graphics) - 30


        ' Each row is drawn at most once, because its tag becomes 1 right after drawing. Rows
        ' printed on earlier pages are skipped, and the loop stops adding rows once the page is
        ' full.
        For Each Registro As DataGridViewRow In gv.Rows

            While LinhaAtual < LinhasPorPagina AndAlso Registro.Cells(0).Tag = 0
                ' Rows are spaced by the height of the 15-point font, starting from the top margin
                ' and offset by 65 to 70 units below the header band.
                PosicaoDaLinha = Margem_Esquerda + (LinhaAtual * EspacoEntreLinhas.GetHeight(e.Graphics))
                e.Graphics.DrawLine(CanetaDaImpressora, Margem_Lateral - 40, PosicaoDaLinha + 65, Margem_Direita + 20, PosicaoDaLinha + 65)

                Dim MyData As Object = Registro.Cells(1).Value

                MyData = Format(MyData, "dd/MM/yyyy")

                e.Graphics.DrawString(MyData, FonteNormal, Brushes.Black, Margem_Lateral - 35, PosicaoDaLinha + 70, New StringFormat) 'Data
                e.Graphics.DrawString(Registro.Cells(3).Value.ToString, FonteNormal, Brushes.Black, Margem_Lateral + 70, PosicaoDaLinha + 70, New StringFormat) 'Cliente
                e.Graphics.DrawString(Registro.Cells(4).Value.ToString, FonteNormal, Brushes.Black, Margem_Lateral + 450, PosicaoDaLinha + 70, New StringFormat) 'Vlcompra


                e.Graphics.DrawLine(CanetaDaImpressora, Margem_Lateral - 40, PosicaoDaLinha + 65, Margem_Direita + 20, PosicaoDaLinha + 65)
                LinhaAtual += 1
                Registro.Cells(0).Tag = 1
            End While
        Next

        PaginaActual += 1

        ' Another page is requested only when this page filled up and at least one row is still
        ' unmarked.
        If LinhaAtual >= LinhasPorPagina AndAlso gv.Rows.Cast(Of DataGridViewRow)().Any(Function(r) r.Cells(0).Tag = 0) Then
            e.HasMorePages = True
        Else
            e.HasMorePages = False
        End If
    End Sub

#End Region

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Imprimir_Fornecedores()
    End Sub

End Class
