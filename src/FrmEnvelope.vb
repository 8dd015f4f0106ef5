' Prints one envelope page for each client row ticked in the grid. Load fills the grid from a
' query keyed by the admin id shown on the main MDI form. The print button copies each ticked
' row's cells into form-level fields and prints a new PrintDocument whose PrintPage handler, Rel,
' draws those fields. The fields must therefore be set before Print is called. Two other buttons
' tick or untick every row.
Imports System
Imports System.Drawing
Imports System.Windows.Forms
Public Class FrmEnvelope

    Dim cr As New Configuracoes
    ''' <summary>
    ''' These fields carry one row's values from Button1_Click to Rel, which reads whatever was
    ''' copied last.
    ''' </summary>
    Dim Strnome As String
    Dim strEndereco As String
    Dim Strbairro As String
    Dim Strcep As String
    Dim Strcidade As String
    Dim Struf As String
    Dim RelatorioTitulo As String
    Dim LinhasPorPagina As Single = 0
    Dim PosicaoDaLinha As Single = 0
    Dim LinhaAtual As Integer = 0
    Dim PaginaActual As Integer = 0
    ''' <summary>
    ''' The width is in world units, so after Rel sets the page unit to millimetres this pen draws
    ''' 0.5 mm lines.
    ''' </summary>
    Dim CanetaDaImpressora As New Pen(Color.Black, 0.5)
    Dim FonteNegrito As New Font("Arial", 9, FontStyle.Bold)
    Dim FonteLOGONegrito As New Font("Arial", 14, FontStyle.Bold)
    Dim FonteLOGO As New Font("Arial", 11, FontStyle.Bold)
    Dim FontePeldavio As New Font("Arial", 7, FontStyle.Regular)
    Dim Fonte12 As New Font("Arial", 10, FontStyle.Regular)
    Dim FonteNegritoMenor As New Font("Arial", 7, FontStyle.Bold)
    Dim FonteTitulo As New Font("Arial", 15, FontStyle.Bold)
    Dim FonteRodape As New Font("Arial", 7)
    Dim FonteNormal As New Font("Arial", 9)
    Dim EspacoEntreLinhas As New Font("Arial", 15)
    Private Sub FrmEnvelope_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim Ra As String
        ' The admin id is read as text from the main form's label and passed straight to the
        ' client query.
        Ra = MDIprincipal.lblIdAdmin.Text()
        gvCliente.DataSource = cr.ModuloConsultaClienteSimples(Ra).WelroRenTbCliente
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        For Each row As DataGridViewRow In gvCliente.Rows
            ' A checkbox cell that was never touched can hold Nothing, so the check comes before
            ' CBool to avoid a conversion error.
            If row.Cells(0).Value IsNot Nothing AndAlso CBool(row.Cells(0).Value) Then
                ' The cells are read by fixed column positions, so changing the query's column
                ' order shifts which data lands in each field.
                Strnome = row.Cells(4).Value
                strEndereco = row.Cells(6).Value
                Strbairro = row.Cells(7).Value
                Strcep = row.Cells(14).Value
                Strcidade = row.Cells(8).Value
                Struf = row.Cells(9).Value
                Try
                    ' A separate document per row makes each envelope its own print job. With the
                    ' standard controller, Print raises PrintPage before returning, so Rel sees
                    ' this row's fields.
                    Dim Documento As New Printing.PrintDocument
                    AddHandler Documento.PrintPage, AddressOf Me.Rel
                    Dim Visao As New PrintPreviewDialog
                    With Visao
                        .Document = Documento
                        .Text = RelatorioTitulo
                        Documento.Print()
                    End With
                Catch ex As Exception
                    ' A failure is reported for this row only, and the loop goes on to the
                    ' remaining ticked rows.
                    MsgBox(ex.Message.ToString())
                End Try
            End If
        Next
    End Sub
    ''' <summary>
    ''' Rel never sets HasMorePages, so each document prints exactly one page.
    ''' </summary>
    Private Sub Rel(sender As Object, e As Drawing.Printing.PrintPageEventArgs)
        e.Graphics.PageUnit = GraphicsUnit.Millimeter
        Dim y As Single = 10
        y = y
        e.Graphics.DrawRectangle(CanetaDaImpressora, 5, y, 200, 90)

        ' Trace: the frame spans 145–215 mm, and the sender header sits above it at 120, 126, 129
        ' and 132. That leaves altura at 135 and puts y1 at 165, so the recipient lines fall at
        ' 165, 168 and 171 inside the frame.
        Dim altura As Single = 145
        Dim comprimento As Single = 2

        'quadro
        e.Graphics.DrawRectangle(CanetaDaImpressora, 5, altura, 200, 70)
        altura -= 25
        e.Graphics.DrawString("PELDAVIO INFORMATICA LTDA - ME", FonteLOGONegrito, Brushes.Black, 5, altura, New StringFormat)
        altura += 6
        e.Graphics.DrawString("www.empresa.example", FonteRodape, Brushes.Black, 6, altura, New StringFormat)
        altura += 3
        e.Graphics.DrawString("Tel.:(11)5555-0100 - (11)5555-0199", FonteRodape, Brushes.Black, 6, altura, New StringFormat)
        altura += 3
        e.Graphics.DrawString("contato@empresa.example", FonteRodape, Brushes.Black, 6, altura, New StringFormat)
        altura += 3
        Dim y1 As Single = altura + 30
        Dim x1 As Single = 241.66
        ' The image is loaded from a fixed path for every page and disposed after drawing. If the
        ' file is missing, the exception reaches the Catch around Print.
        Using selo As Image = Image.FromFile("C:\LogoSYS\selo1.jpg")
            e.Graphics.DrawImage(selo, 130, y1)
        End Using
        altura += 6
        e.Graphics.DrawString(Strnome, FonteNormal, Brushes.Black, 30, y1, New StringFormat)
        y1 += 3
        e.Graphics.DrawString(strEndereco, FonteNormal, Brushes.Black, 30, y1, New StringFormat)
        y1 += 3
        e.Graphics.DrawString(Strcep + " - " + Strcidade + " - " + Struf, FonteNormal, Brushes.Black, 30, y1, New StringFormat)
        ' From 141, altura moves to 231, so the lower box spans 231–271 mm and the sender footer
        ' starts at 276.
        altura += 90
        e.Graphics.DrawRectangle(CanetaDaImpressora, 5, altura, 200, 40)

        altura += 45
        e.Graphics.DrawString("Remetente: PELDAVIO INFORMATICA LTDA - ME", FonteRodape, Brushes.Black, 5, altura, New StringFormat)
        altura += 3
        e.Graphics.DrawString("www.empresa.example", FonteRodape, Brushes.Black, 20, altura, New StringFormat)
        altura += 3
        e.Graphics.DrawString("contato@empresa.example", FonteRodape, Brushes.Black, 20, altura, New StringFormat)
        altura += 4
        e.Graphics.DrawLine(CanetaDaImpressora, 200, altura, 5, altura)
        altura += 5

        altura += 3
        e.Graphics.DrawString("AdminSYS - Sistema de Gestão Administrativa  - Peldavio Solution (11)5555.0100", FonteRodape, Brushes.Black, 5, altura, New StringFormat)
        altura += 3
        e.Graphics.DrawLine(CanetaDaImpressora, 200, altura, 5, altura)
    End Sub

    ''' <summary>
    ''' Unticks every row, so the next print run prints nothing until rows are ticked again.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        For Each row As DataGridViewRow In gvCliente.Rows

            row.Cells(0).Value = False

        Next
    End Sub

    ''' <summary>
    ''' Ticks every row, so the next print run prints one envelope per grid row.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        For Each row As DataGridViewRow In gvCliente.Rows

            row.Cells(0).Value = True

        Next
    End Sub
End Class
