' Lists a client's monthly purchases between two dates in a grid, totals them, and prints them as
' a paged report. On load the date pickers are set to the first of the current month and today.
' The client combo, the grid and the total are then filled in that order, because the grid query
' reads the combo text and the total sums the grid rows. Printing runs through a PrintDocument
' shown in a preview dialog. BeginPrint resets each row's Tag marker and the page counter, and
' each PrintPage call draws only rows still marked 0, marks them 1, and asks for another page
' while unmarked rows remain.
Imports System.Drawing.Printing

Public Class FrmPagamentoMensalista
    Dim RelatorioTitulo As String
    ''' <summary>
    ''' Row capacity of one page, recomputed at the start of every PrintPage call from the margin
    ''' height.
    ''' </summary>
    Dim LinhasPorPagina As Single = 0
    Dim PosicaoDaLinha As Single = 0
    ''' <summary>
    ''' Rows drawn on the current page; reset to 0 per page and compared with LinhasPorPagina to
    ''' decide whether the page is full.
    ''' </summary>
    Dim LinhaAtual As Integer = 0
    ''' <summary>
    ''' Footer page number; set to 1 by BeginPrint and advanced once per PrintPage call.
    ''' </summary>
    Dim PaginaActual As Integer = 0
    Dim CanetaDaImpressora As New Pen(Color.Black, 1)
    Dim FonteNegrito As New Font("Arial", 9, FontStyle.Bold)
    Dim FontePeldavio As New Font("Arial", 7, FontStyle.Regular)
    Dim FonteTitulo As New Font("Arial", 15, FontStyle.Bold)
    Dim FonteRodape As New Font("Arial", 7)
    Dim FonteNormal As New Font("Arial", 9)
    ''' <summary>
    ''' Used only for its height, which sets the vertical step between report rows.
    ''' </summary>
    Dim EspacoEntreLinhas As New Font("Arial", 15)

    Private Sub FrmPagamentoMensalista_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Any exception here is dropped silently, so a failed query leaves the controls unfilled
        ' without a message.
        Try
            'Preencho data de hoje no campo datefinal
            Dim dia As String = Format(Now, "dd")
            Dim mes As String = Format(Now, "MM")
            Dim ano As String = Format(Now, "yyyy")
            ' The date is assigned as a dd/MM/yyyy string, so its conversion depends on the
            ' current culture; for example, day 5 of month 3 becomes "05/03/" followed by the
            ' year.
            data2.Value = dia & "/" & mes & "/" & ano

            ' No campo datepresent preencho o 1 dia do mes
            Dim dia1 As String = "01"
            Dim mes1 As String = Format(Now, "MM")
            Dim ano1 As String = Format(Now, "yyyy")
            data1.Value = dia1 & "/" & mes1 & "/" & ano1

            ' Chamo sub para fazer a consulta do sql
            CarregaCliente()
            CarregaGv()
            SomaProdução()
        Catch ex As Exception

        End Try
    End Sub

    Sub CarregaCliente()
        Dim obj As New Configuracoes

        Dim Idadmin As String = MDIprincipal.lblIdAdmin.Text

        ' Display and value both use the Nome column, so CboCliente.Text is the client name that
        ' CarregaGv passes to the purchase query.
        CboCliente.DataSource = obj.ModuloConsultaClienteSimples(Idadmin).WelroRenTbCliente
        CboCliente.DisplayMember = "Nome"
        CboCliente.ValueMember = "Nome"

    End Sub

    Public Sub CarregaGv()
        Dim obj As New Configuracoes
        Dim DI As String = data1.Text
        Dim DF As String = data2.Text
        Dim CodMeca As String = txtProduto.Text
        Dim nome As String = CboCliente.Text
        Dim cnpj As String = MDIprincipal.lblCNPJ.Text
        Dim idadmin As String = MDIprincipal.lblIdAdmin.Text

        With TbMensalistaDataGridView
            ' Filters by both date texts, the product code text, the client name and the admin id.
            ' The fixed column indexes below assume the returned layout, where column 4 is
            ' quantity, 5 unit value and 6 row total, as used by printing and summing.
            .DataSource = obj.BuscaProdutosVendidosMensalistas(DI, DF, CodMeca, nome, idadmin).WelroRenTbMensalista
            .Columns(0).Width = 30
            .Columns(0).HeaderText = "ID"
            .Columns(1).Width = 100
            .Columns(1).HeaderText = "Data"
            .Columns(2).Width = 250
            .Columns(2).HeaderText = "Produtos"
            .Columns(3).Width = 80
            .Columns(3).HeaderText = "CodBar."
            .Columns(7).Visible = False
            .Columns(8).Visible = False
        End With
    End Sub

    Sub SomaProdução()

        Try
            Dim valor As Decimal
            ' Adds column 6 of every row; a cell that cannot convert to Decimal throws, and the
            ' catch shows the open-register message instead.
            For Each Linha As DataGridViewRow In TbMensalistaDataGridView.Rows
                ' The running sum is rounded to two decimals before each row's value is added.
                valor = FormatNumber(valor, 2)
                valor = valor + Linha.Cells(6).Value
            Next
            TextBox1.Text = FormatNumber(valor, 2)

        Catch ex As Exception
            MsgBox("Escolha uma data que não tenha caixa aberto !", 48 + 0, "Tem Caixa Aberto")
        End Try
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            CarregaGv()
            SomaProdução()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub FillBypordataClienteToolStripButton_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Dispose()
        Me.Close()
    End Sub

    Private Sub BindingNavigatorDeleteItem_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Imprimir_Fornecedores()
        Try
            RelatorioTitulo = "Extrato de Compras Mensalista"
            Dim Impresso As New PrintDocument
            ' PrintPage draws each page and BeginPrint resets state; the preview runs both again
            ' if the user prints from it, which is why the reset is needed.
            AddHandler Impresso.PrintPage, AddressOf Relatorio
            AddHandler Impresso.BeginPrint, AddressOf Inicio_Impressao
            Impresso.DefaultPageSettings.Landscape = False

            Dim preview As New PrintPreviewDialog
            With preview
                .Document = Impresso
                .WindowState = FormWindowState.Maximized
                .PrintPreviewControl.Zoom = 1.0
                .Text = RelatorioTitulo
                ' Blocks until the preview closes; the document and dialog are disposed only after
                ' that.
                .ShowDialog()
            End With
            preview.Dispose()
            Impresso.Dispose()

        Catch ex As Exception
            MsgBox(ex.Message.ToString)
        End Try
    End Sub
    Private Sub Inicio_Impressao(sender As Object, e As Printing.PrintEventArgs)
        For Each l As DataGridViewRow In TbMensalistaDataGridView.Rows
            ' Tag 0 marks a row as not yet printed; Relatorio sets it to 1 once the row is drawn.
            l.Cells(0).Tag = 0
        Next
        PaginaActual = 1
    End Sub

    Private Sub Relatorio(sender As Object, e As Printing.PrintPageEventArgs)
        Dim cima As Single = e.MarginBounds.Top
        Dim direita As Single = e.MarginBounds.Right
        Dim baixo As Single = e.MarginBounds.Bottom
        Dim esquerda As Single = e.MarginBounds.Left

        LinhaAtual = 0

        'Total de registro
        e.Graphics.DrawString("Total :  " & TextBox1.Text, FonteNegrito, Brushes.Black, direita - 145, baixo + 50, New StringFormat)

        ' Página atual e data de impressão
        e.Graphics.DrawString("Impresso em " & Date.Now.ToString, FonteRodape, Brushes.Black, direita - 135, baixo + 35, New StringFormat)
        e.Graphics.DrawString("Página : " & PaginaActual, FonteRodape, Brushes.Black, esquerda - 30, baixo + 45, New StringFormat)

        'Administrador
        e.Graphics.DrawString("WelroRen - Peldavio Solution", FontePeldavio, Brushes.Black, 950, 50, New StringFormat)


        'linha depois do cabeçalho
        e.Graphics.DrawLine(CanetaDaImpressora, esquerda - 40, 60, direita + 20, 60)

        ' Titulo
        e.Graphics.DrawString(RelatorioTitulo.ToString, FonteTitulo, Brushes.Blue, esquerda, 80, New StringFormat)
        e.Graphics.DrawString(data1.Text & " até " & data2.Text, FonteTitulo, Brushes.Blue, 450, 80, New StringFormat)
        e.Graphics.DrawString("Cliente:  " & CboCliente.Text, FonteNormal, Brushes.Blue, esquerda, 110, New StringFormat)

        Dim br As SolidBrush = New SolidBrush(Color.LightGray)
        ' The third argument is a width, not a right edge, so the header box spans from esquerda -
        ' 40 to direita - 80 plus that start.
        Dim r1 As New Rectangle(esquerda - 40, 135, direita - 40, 30)
        Dim rg As Region = New Region(r1)

        e.Graphics.FillRegion(br, rg)
        rg.Dispose()
        br.Dispose()
        e.Graphics.DrawRectangle(CanetaDaImpressora, esquerda - 40, 135, direita - 40, 30)

        e.Graphics.DrawString("Data", FonteNegrito, Brushes.Black, esquerda - 35, 142, New StringFormat)
        e.Graphics.DrawString("Produto", FonteNegrito, Brushes.Black, esquerda + 70, 142, New StringFormat)
        e.Graphics.DrawString("Valor Uni", FonteNegrito, Brushes.Black, esquerda + 420, 142, New StringFormat)
        e.Graphics.DrawString("Qtde.", FonteNegrito, Brushes.Black, esquerda + 520, 142, New StringFormat)
        e.Graphics.DrawString("Total", FonteNegrito, Brushes.Black, esquerda + 600, 142, New StringFormat)

        ' Worked case: a 900-unit margin height and a 15-unit font height give CInt(60) - 30 = 30
        ' rows per page.
        LinhasPorPagina = CInt(e.MarginBounds.Height / FonteNormal.GetHeight(e.Graphics)) - 30

        For Each Linha As DataGridViewRow In TbMensalistaDataGridView.Rows
            ' Acts as an if: the body sets Tag to 1, so each row is drawn at most once, and rows
            ' printed on earlier pages are skipped.
            While (LinhaAtual < LinhasPorPagina And Linha.Cells(0).Tag = 0)
                PosicaoDaLinha = cima + (LinhaAtual * EspacoEntreLinhas.GetHeight(e.Graphics))
                Dim Dai = Linha.Cells(1).Value.ToString
                ' Parses the cell text as a date and rewrites it in the short date pattern of the
                ' current culture.
                Dai = FormatDateTime(Dai, DateFormat.ShortDate)
                e.Graphics.DrawString(Dai, FonteNormal, Brushes.Black, esquerda - 35, PosicaoDaLinha + 70, New StringFormat)
                e.Graphics.DrawString(Linha.Cells(2).Value.ToString, FonteNormal, Brushes.Black, esquerda + 70, PosicaoDaLinha + 70, New StringFormat)
                e.Graphics.DrawString(Linha.Cells(4).Value.ToString, FonteNormal, Brushes.Black, esquerda + 520, PosicaoDaLinha + 70, New StringFormat)
                e.Graphics.DrawString(Linha.Cells(5).Value.ToString, FonteNormal, Brushes.Black, esquerda + 420, PosicaoDaLinha + 70, New StringFormat)
                e.Graphics.DrawString(Linha.Cells(6).Value.ToString, FonteNormal, Brushes.Black, esquerda + 600, PosicaoDaLinha + 70, New StringFormat)
                e.Graphics.DrawLine(CanetaDaImpressora, esquerda - 40, PosicaoDaLinha + 65, direita + 20, PosicaoDaLinha + 65)
                LinhaAtual += 1
                Linha.Cells(0).Tag = 1
            End While
        Next

        ' Advanced before the page ends, so the next PrintPage call prints the following number.
        PaginaActual += 1
        ' Another page is requested only when this one filled up and rows remain; otherwise the
        ' document ends.
        If LinhaAtual >= LinhasPorPagina AndAlso HaLinhasPorImprimir() Then
            e.HasMorePages = True
        Else
            e.HasMorePages = False
        End If

    End Sub

    ''' <summary>
    ''' True as soon as any grid row still has Tag 0, meaning it has not yet been drawn on a page.
    ''' </summary>
    Private Function HaLinhasPorImprimir() As Boolean
        For Each l As DataGridViewRow In TbMensalistaDataGridView.Rows
            If l.Cells(0).Tag = 0 Then Return True
        Next
        Return False
    End Function

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Opens the print preview; nothing is sent to a printer unless the user prints from the
        ' dialog.
        Imprimir_Fornecedores()
    End Sub

    Private Sub TbMensalistaDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles TbMensalistaDataGridView.CellContentClick

    End Sub
End Class
