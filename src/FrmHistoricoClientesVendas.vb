' Lets the user filter a customer's sales history by customer name, date range and product, shows
' the result in a grid, totals the price column and prints the grid through a print preview. Load
' fills the customer combo first and then the grid, and the search button reloads the grid, which
' also recomputes the total. Printing reads the grid directly rather than the query. BeginPrint
' resets a per-row Tag flag on the first cell and the page counter, and each PrintPage call draws
' only rows still flagged 0, so the paging state lives in form fields between calls.
Imports System.Drawing.Printing

Public Class FrmHistoricoClientesVendas

    ''' <summary>
    ''' A single query object serves both the customer list and the history search, and each call
    ''' passes the admin id read from the main MDI form's label.
    ''' </summary>
    Dim cr As New Configuracoes

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Me.Dispose()
        Me.Close()
    End Sub

    Private Sub FrmHistoricoClientesVendas_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The combo is bound before the grid loads, so cboCliente.Text already reflects the bound
        ' list when CarregaGV reads it as the customer filter.
        Me.PreencheCombo()
        Me.CarregaGV()
    End Sub

    Sub CarregaGV()

        Dim nome As String = cboCliente.Text
        ' Both date boxes go through CDate below, so their text must parse as a date under the
        ' current culture.
        Dim Data01 As String = data1.Text
        Dim data02 As String = data2.Text
        Dim produto As String = txtProduto.Text
        Dim IdAdmin As String = MDIprincipal.lblIdAdmin.Text

        gv.DataSource = cr.BuscaHistoricoClienteVendas(nome, CDate(Data01), CDate(data02), produto, IdAdmin).WelroRenTbHistoricoVendaCliente

        ' Columns are set up by position, so these settings depend on the column order of the
        ' returned table. Index 6 is also the column summed into the total and printed as the
        ' price.
        With gv
            .Columns(0).HeaderText = "ID"
            .Columns(0).Width = 40

            .Columns(1).HeaderText = "Cliente"
            .Columns(1).Width = 200

            .Columns(2).HeaderText = "Produto"
            .Columns(2).Width = 200

            .Columns(3).HeaderText = "Cod.Barras"
            .Columns(3).Width = 70

            .Columns(4).HeaderText = "Qtde."
            .Columns(4).Width = 50

            .Columns(5).HeaderText = "Tip.Pag."
            .Columns(5).Width = 80

            .Columns(6).HeaderText = "Preço"
            .Columns(6).Width = 80

        End With
        ' The total is recomputed on every reload so it always matches the rows shown.
        Call SomaProdução()
    End Sub

    Sub SomaProdução()
        Try
            Dim registro As DataGridViewRow

            ' A Decimal starts at zero, so an empty grid gives a total of 0. For example, prices
            ' 10.5 and 4 sum to 14.5, which FormatNumber with 2 decimals shows as 14.50, using the
            ' culture's separator.
            Dim total As Decimal

            For Each registro In gv.Rows
                ' If any price cell fails to convert, the Catch clears txttotal and shows the
                ' error message.
                total += registro.Cells(6).Value
            Next
            txttotal.Text = total
            txttotal.Text = FormatNumber(txttotal.Text, 2)

        Catch ex As Exception
            txttotal.Text = ""
            MsgBox(ex.Message.ToString)
        End Try
    End Sub

    Sub PreencheCombo()

        Dim IdAdmin As String = MDIprincipal.lblIdAdmin.Text

        cboCliente.DataSource = cr.ModuloConsultaClienteSimples(IdAdmin).WelroRenTbCliente

        ' Value and display member are both the name column, so the combo's Text is the name
        ' string passed to the search.
        cboCliente.ValueMember = "Nome"
        cboCliente.DisplayMember = "Nome"

    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Call CarregaGV()
    End Sub

    ''' <summary>
    ''' These fields keep their values across PrintPage calls, which is how rows continue from one
    ''' page to the next.
    ''' </summary>
    Dim RelatorioTitulo As String
    Dim LinhasPorPagina As Single = 0
    Dim PosicaoDaLinha As Single = 0
    Dim LinhaAtual As Integer = 0
    Dim PaginaActual As Integer = 0
    Dim CanetaDaImpressora As New Pen(Color.Black, 1)
    Dim FonteNegrito As New Font("Arial", 9, FontStyle.Bold)
    Dim FontePeldavio As New Font("Arial", 7, FontStyle.Regular)
    Dim FonteTitulo As New Font("Arial", 15, FontStyle.Bold)
    Dim FonteRodape As New Font("Arial", 7)
    Dim FonteNormal As New Font("Arial", 9)
    ''' <summary>
    ''' This font is never drawn with; only its height is used as the vertical step between printed
    ''' rows.
    ''' </summary>
    Dim EspacoEntreLinhas As New Font("Arial", 15)

    Private Sub Imprimir_Fornecedores()
        Try
            RelatorioTitulo = "Historico Vendas Cliente"

            Dim Documento As New PrintDocument()

            ' BeginPrint fires once per print job, both when the preview renders and when printing
            ' from the preview. Because the row flags are reset there, each job starts again from
            ' the first grid row.
            AddHandler Documento.PrintPage, AddressOf Relatorio
            AddHandler Documento.BeginPrint, AddressOf Inicio_Impressao

            Dim PreVisualizacao As New PrintPreviewDialog()

            With PreVisualizacao
                .Document = Documento
                .WindowState = FormWindowState.Maximized
                .PrintPreviewControl.Zoom = 1
                .Text = RelatorioTitulo
                .ShowDialog()
            End With
            ' Both objects are disposed only after the modal preview closes, since the preview
            ' needs the document while it is open.
            PreVisualizacao.Dispose()
            Documento.Dispose()
        Catch ex As Exception
            MsgBox(ex.Message.ToString)
        End Try
    End Sub

    Private Sub Inicio_Impressao(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs)
        Dim registro As DataGridViewRow
        For Each registro In gv.Rows
            ' A Tag of 0 means the row has not been printed yet in this job, and Relatorio sets it
            ' to 1 after drawing the row.
            registro.Cells(0).Tag = 0
        Next
        PaginaActual = 1
    End Sub

    Private Sub Relatorio(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Dim Margem_Superior As Single = e.MarginBounds.Top
        Dim Margem_Direita As Single = e.MarginBounds.Right
        Dim Margem_Inferior As Single = e.MarginBounds.Bottom
        Dim Margem_Esquerda As Single = e.MarginBounds.Left

        ' Counts the rows drawn on the current page, so it restarts at zero on every page.
        LinhaAtual = 0

        ' The total and the footer are drawn on every page, not only the last one.
        e.Graphics.DrawString("Total:  " & txttotal.Text, FonteNegrito, Brushes.Black, Margem_Direita - 125, Margem_Inferior - 20, New StringFormat)

        e.Graphics.DrawLine(CanetaDaImpressora, Margem_Esquerda - 40, Margem_Inferior + 15, Margem_Direita + 20, Margem_Inferior + 15)
        e.Graphics.DrawString("Impresso em " & DateTime.Now.ToString(), FonteRodape, Brushes.Black, Margem_Direita - 135, Margem_Inferior + 20, New StringFormat)
        e.Graphics.DrawString("Página : " & PaginaActual, FonteRodape, Brushes.Black, Margem_Esquerda + 270, Margem_Inferior + 20, New StringFormat)

        e.Graphics.DrawString("WelroRen - Peldavio Solution", FontePeldavio, Brushes.Black, 600, 50, New StringFormat)

        e.Graphics.DrawLine(CanetaDaImpressora, Margem_Esquerda - 40, 60, Margem_Direita + 20, 60)
        e.Graphics.DrawString(RelatorioTitulo.ToString, FonteTitulo, Brushes.Blue, Margem_Esquerda, 80, New StringFormat)
        e.Graphics.DrawString(data1.Text & " Até " & data2.Text, FonteTitulo, Brushes.Blue, 450, 80, New StringFormat)


        Dim myBrush As SolidBrush = New SolidBrush(Color.LightGray)

        ' This is the grey header band. It starts 40 units left of the margin, and its width is
        ' the right margin value minus 40.
        Dim myRectangle As Rectangle = New Rectangle(Margem_Esquerda - 40, 30 + 105, Margem_Direita - 40, 30)

        Dim myRegion As Region = New Region(myRectangle)

        e.Graphics.FillRegion(myBrush, myRegion)
        myRegion.Dispose()
        myBrush.Dispose()

        e.Graphics.DrawRectangle(CanetaDaImpressora, Margem_Esquerda - 40, 30 + 105, Margem_Direita - 40, 30)

        e.Graphics.DrawString("Id", FonteNegrito, Brushes.Black, Margem_Esquerda - 35, 30 + 112, New StringFormat)

        e.Graphics.DrawString("Cliente", FonteNegrito, Brushes.Black, Margem_Esquerda + 15, 30 + 112, New StringFormat)

        e.Graphics.DrawString("Produto", FonteNegrito, Brushes.Black, Margem_Esquerda + 170, 30 + 112, New StringFormat)

        e.Graphics.DrawString("Cod.Bar", FonteNegrito, Brushes.Black, Margem_Esquerda + 400, 30 + 112, New StringFormat)

        e.Graphics.DrawString("Qtde.", FonteNegrito, Brushes.Black, Margem_Esquerda + 480, 30 + 112, New StringFormat)

        e.Graphics.DrawString("Tip.Pag", FonteNegrito, Brushes.Black, Margem_Esquerda + 520, 30 + 112, New StringFormat)

        e.Graphics.DrawString("Preço", FonteNegrito, Brushes.Black, Margem_Esquerda + 600, 30 + 112, New StringFormat)

        ' This gives the rows allowed per page. For example, a margin area 900 units tall with a
        ' font height of 15 gives 900 / 15 - 30 = 30 rows.
        LinhasPorPagina = e.MarginBounds.Height / FonteNormal.GetHeight(e.Graphics) - 30

        Dim registro As DataGridViewRow
        For Each registro In gv.Rows
            ' For each row this loop runs at most once, because setting the Tag to 1 ends it.
            ' Printed rows are skipped, and once the page limit is reached the remaining rows keep
            ' Tag 0 for the next page.
            Do While LinhaAtual < LinhasPorPagina AndAlso registro.Cells(0).Tag = 0

                PosicaoDaLinha = Margem_Superior + (LinhaAtual * EspacoEntreLinhas.GetHeight(e.Graphics))
                e.Graphics.DrawLine(CanetaDaImpressora, Margem_Esquerda - 40, PosicaoDaLinha + 65, Margem_Direita + 20, PosicaoDaLinha + 65)

                e.Graphics.DrawString(registro.Cells(0).Value.ToString, FonteNormal, Brushes.Black, Margem_Esquerda - 35, (PosicaoDaLinha + 70), New StringFormat)

                e.Graphics.DrawString(registro.Cells(1).Value.ToString, FonteNormal, Brushes.Black, Margem_Esquerda + 15, (PosicaoDaLinha + 70), New StringFormat)

                e.Graphics.DrawString(registro.Cells(2).Value.ToString, FonteNormal, Brushes.Black, Margem_Esquerda + 170, (PosicaoDaLinha + 70), New StringFormat)

                e.Graphics.DrawString(registro.Cells(3).Value.ToString, FonteNormal, Brushes.Black, Margem_Esquerda + 400, (PosicaoDaLinha + 70), New StringFormat)

                e.Graphics.DrawString(registro.Cells(4).Value.ToString, FonteNormal, Brushes.Black, Margem_Esquerda + 480, (PosicaoDaLinha + 70), New StringFormat)

                e.Graphics.DrawString(registro.Cells(5).Value.ToString, FonteNormal, Brushes.Black, Margem_Esquerda + 520, (PosicaoDaLinha + 70), New StringFormat)

                e.Graphics.DrawString(registro.Cells(6).Value.ToString, FonteNormal, Brushes.Black, Margem_Esquerda + 600, (PosicaoDaLinha + 70), New StringFormat)

                e.Graphics.DrawLine(CanetaDaImpressora, Margem_Esquerda - 40, PosicaoDaLinha + 65, Margem_Direita + 20, PosicaoDaLinha + 65)

                LinhaAtual += 1
                registro.Cells(0).Tag = 1
            Loop
        Next
        ' This runs after the footer has already drawn the current page number, so the next page
        ' shows the next number.
        PaginaActual += 1

        ' A full page means rows may remain, so another PrintPage call is requested. Otherwise
        ' every row fitted and the job ends.
        If LinhaAtual >= LinhasPorPagina Then
            e.HasMorePages = True
        Else
            e.HasMorePages = False
        End If

    End Sub
    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        Call Imprimir_Fornecedores()
    End Sub
End Class
