' Shows day-by-day cash totals for a chosen date range and prints them as a paged report. A button
' click reads the two date pickers and the admin id from the main MDI form. It binds the table
' returned by Configuracoes to the grid, sums four numeric columns into text boxes and shows the
' row count. Printing runs a PrintDocument inside a preview dialog: BeginPrint clears a marker
' kept in the Tag of each row's first cell, and each PrintPage call draws the unmarked rows, marks
' them and reprints the totals already shown in the text boxes.
Imports System.Data.SqlClient
Imports System.Net.Mail
Imports System.Drawing.Printing


Public Class FrmRelatorioMesalGeralCaixa
    Dim DataCriacao As String
    Dim DataSistema As String
    Dim hora As String
    Dim horaSistema As String
    Dim NomeCaixa As String
    Dim Resultado As Boolean
    Dim idNumero As String


    ' --------------- Criar Relatorio --------------------------
    Dim RelatorioTitulo As String
    ''' <summary>
    ''' Paging state shared by the PrintPage handler across its calls. LinhaAtual restarts on every
    ''' page, PaginaActual is reset only by BeginPrint, and PosicaoDaLinha carries the last row's y
    ''' into the summary.
    ''' </summary>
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
    ''' This font is never used to draw text; only its height is measured, to give the vertical step
    ''' between report rows.
    ''' </summary>
    Dim EspacoEntreLinhas As New Font("Arial", 15)


    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
        Me.Dispose()

    End Sub

    Private Sub FrmRelatorioMesalGeralCaixa_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Dates go to the query as the pickers' display text, so their format follows each picker's
    ''' Format setting; the steps match CarregaGV2.
    ''' </summary>
    Sub CarregaGV()
        Dim ds As DataSet
        Dim con As New Configuracoes
        Dim DataInicial As String
        Dim DataFinal As String
        Dim idAdmin As String


        DataInicial = DateTimePicker1.Text
        DataFinal = (data1.Text)
        idAdmin = MDIprincipal.lblIdAdmin.Text

        With gv

            ' Binds one named table of the result; the width settings below assume at least seven
            ' columns, or Columns(6) throws.
            .DataSource = con.TotalCaixaMensalCERTO(DataInicial, DataFinal, idAdmin).WelroRenTbFechamentoCaixaMensal
            .Columns(0).Width = 40
            .Columns(1).Width = 100
            .Columns(2).Width = 100
            .Columns(3).Width = 100
            .Columns(4).Width = 100
            .Columns(5).Width = 100
            .Columns(6).Width = 600
        End With

        ' The sums read gv.Rows, so they must run after binding; each has its own Try, so bad data
        ' can raise up to four message boxes in a row.
        SomaTotalVendas()
        SomaTotalCaixa()
        SomaSaldoInicial()
        SomaRetirada()



        lbltotal.Text = gv.Rows.Count.ToString
    End Sub

    Sub CarregaGV2()
        Dim ds As DataSet
        Dim con As New Configuracoes
        Dim DataInicial As String
        Dim DataFinal As String
        Dim idAdmin As String


        DataInicial = DateTimePicker1.Text
        DataFinal = (data1.Text)
        idAdmin = MDIprincipal.lblIdAdmin.Text

        With gv

            .DataSource = con.TotalCaixaMensalCERTO(DataInicial, DataFinal, idAdmin).WelroRenTbFechamentoCaixaMensal
            .Columns(0).Width = 40
            .Columns(1).Width = 100
            .Columns(2).Width = 100
            .Columns(3).Width = 100
            .Columns(4).Width = 100
            .Columns(5).Width = 100
            .Columns(6).Width = 600
        End With

        SomaTotalVendas()
        SomaTotalCaixa()
        SomaSaldoInicial()
        SomaRetirada()



        lbltotal.Text = gv.Rows.Count.ToString
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        CarregaGV2()
    End Sub


    ''' <summary>
    ''' The Decimal starts at zero, so an empty grid shows 0 with two decimals; cells 150.5 and 49.5
    ''' give 200, shown as 200.00 in the current culture's format.
    ''' </summary>
    Sub SomaTotalVendas()


        Try
            Dim rowTotal As DataGridViewRow

            Dim total As Decimal
            For Each rowTotal In gv.Rows

                ' This addition is late-bound, so a value that can't convert to Decimal, such as a
                ' database null, throws into the handler below.
                total = total + rowTotal.Cells(2).Value
            Next
            txtTotalVendas.Text = FormatNumber(total, 2)

        Catch ex As Exception
            ' On failure the box is blanked rather than left with a partial sum.
            txtTotalVendas.Text = ""
            MsgBox("Escolha uma data que não tenha caixa aberto !", MsgBoxStyle.Exclamation, "Tem Caixa Aberto")

        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as SomaTotalVendas, over column 3.
    ''' </summary>
    Sub SomaSaldoInicial()


        Try
            Dim rowTotal As DataGridViewRow

            Dim total As Decimal
            For Each rowTotal In gv.Rows

                total = total + rowTotal.Cells(3).Value
            Next
            txtSaldoInical.Text = FormatNumber(total, 2)

        Catch ex As Exception
            txtSaldoInical.Text = ""
            MsgBox("Escolha uma data que não tenha caixa aberto !", MsgBoxStyle.Exclamation, "Tem Caixa Aberto")

        End Try
    End Sub

    ''' <summary>
    ''' Same pattern, over column 4.
    ''' </summary>
    Sub SomaRetirada()


        Try
            Dim rowTotal As DataGridViewRow

            Dim total As Decimal
            For Each rowTotal In gv.Rows

                total = total + rowTotal.Cells(4).Value
            Next
            txtRetirada.Text = FormatNumber(total, 2)

        Catch ex As Exception
            txtRetirada.Text = ""
            MsgBox("Escolha uma data que não tenha caixa aberto !", MsgBoxStyle.Exclamation, "Tem Caixa Aberto")

        End Try
    End Sub

    ''' <summary>
    ''' Same pattern, over column 5.
    ''' </summary>
    Sub SomaTotalCaixa()


        Try
            Dim rowTotal As DataGridViewRow

            Dim total As Decimal
            For Each rowTotal In gv.Rows

                total = total + rowTotal.Cells(5).Value
            Next
            txttotalCaixa.Text = FormatNumber(total, 2)

        Catch ex As Exception
            txttotalCaixa.Text = ""
            MsgBox("Escolha uma data que não tenha caixa aberto !", MsgBoxStyle.Exclamation, "Tem Caixa Aberto")

        End Try
    End Sub


    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Imprimir_Fechamento()
    End Sub

    ''' <summary>
    ''' The title is set first because the preview caption and every page header read it. ShowDialog
    ''' blocks while the preview raises BeginPrint once and then PrintPage until HasMorePages is
    ''' False; printing from the preview runs that sequence again.
    ''' </summary>
    Private Sub Imprimir_Fechamento()
        Try
            RelatorioTitulo = "Fechamento Caixa Mensal"
            Dim doc As New PrintDocument()
            AddHandler doc.PrintPage, AddressOf Relatorio
            AddHandler doc.BeginPrint, AddressOf Inicio_Impressao
            Dim preview As New PrintPreviewDialog()
            With preview
                .Document = doc
                .WindowState = FormWindowState.Maximized
                .PrintPreviewControl.Zoom = 1
                .Text = RelatorioTitulo
                .ShowDialog()
            End With
            preview.Dispose()
            doc.Dispose()
        Catch EX As Exception
            MsgBox(EX.Message.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Tag 0 means not yet printed. The tags stay on the grid after a run, so without this reset a
    ''' second preview, or the print started from the preview, would find every row marked and draw
    ''' none.
    ''' </summary>
    Private Sub Inicio_Impressao(ByVal sender As Object, ByVal e As Printing.PrintEventArgs)
        For Each Row As DataGridViewRow In gv.Rows
            Row.Cells(0).Tag = 0
        Next
        PaginaActual = 1
    End Sub

    ''' <summary>
    ''' The header items sit at fixed y coordinates, while the rows are placed from the top margin.
    ''' </summary>
    Private Sub Relatorio(ByVal sender As Object, ByVal e As PrintPageEventArgs)
        Dim MargemSuperior As Single = e.MarginBounds.Top
        Dim MargemDireita As Single = e.MarginBounds.Right
        Dim MargemInferior As Single = e.MarginBounds.Bottom
        Dim MargemEsquerda As Single = e.MarginBounds.Left

        LinhaAtual = 0

        e.Graphics.DrawLine(CanetaDaImpressora, MargemEsquerda - 40, MargemInferior + 15, MargemDireita + 20, MargemInferior + 15)
        e.Graphics.DrawString("Impresso em " & Date.Now.ToString, FonteRodape, Brushes.Black, MargemDireita - 135, MargemInferior + 20, New StringFormat)
        e.Graphics.DrawString("Página : " & PaginaActual, FonteRodape, Brushes.Black, MargemEsquerda + 270, MargemInferior + 20, New StringFormat)

        e.Graphics.DrawString("WelroRen - Peldavio Solution", FontePeldavio, Brushes.Black, 600, 50, New StringFormat)
        e.Graphics.DrawLine(CanetaDaImpressora, MargemEsquerda - 40, 60, MargemDireita + 20, 60)
        e.Graphics.DrawString(RelatorioTitulo.ToString, FonteTitulo, Brushes.Blue, MargemEsquerda, 80, New StringFormat)
        e.Graphics.DrawString(DateTimePicker1.Text & " Até " & data1.Text, FonteTitulo, Brushes.Blue, 450, 80, New StringFormat)

        Dim pincel As New SolidBrush(Color.LightGray)
        Dim local As New Rectangle((MargemEsquerda - 40), 135, (MargemDireita - 40), 30)
        Dim regiao As New Region(local)
        e.Graphics.FillRegion(pincel, regiao)
        regiao.Dispose()
        pincel.Dispose()
        e.Graphics.DrawRectangle(CanetaDaImpressora, MargemEsquerda - 40, 135, MargemDireita - 40, 30)


        e.Graphics.DrawString("Data", FonteNegrito, Brushes.Black, MargemEsquerda - 35, 142, New StringFormat)
        e.Graphics.DrawString("Total Vendas", FonteNegrito, Brushes.Black, MargemEsquerda + 120, 142, New StringFormat)
        e.Graphics.DrawString("Saldo Inicial", FonteNegrito, Brushes.Black, MargemEsquerda + 250, 142, New StringFormat)
        e.Graphics.DrawString("Retirada", FonteNegrito, Brushes.Black, MargemEsquerda + 350, 142, New StringFormat)
        e.Graphics.DrawString("TotalCaixa", FonteNegrito, Brushes.Black, MargemEsquerda + 450, 142, New StringFormat)


        ' Rows per page: the margin height less 30 lines of the 9 pt font for the header and
        ' summary, over the 15 pt row spacing. Example: (900 - 30 * 14) / 24 = 20 rows.
        LinhasPorPagina = (e.MarginBounds.Height - 30 * FonteNormal.GetHeight(e.Graphics)) / EspacoEntreLinhas.GetHeight(e.Graphics)
        ' Each drawn row is marked at once, so the While runs at most once per row.
        ' LinhasPorPagina is fractional: with 20.5, LinhaAtual runs from 0 through 20, so 21 rows
        ' fit.
        For Each linha As DataGridViewRow In gv.Rows
            While LinhaAtual < LinhasPorPagina AndAlso linha.Cells(0).Tag = 0

                ' With a top margin of 100 and a 24-unit step, the first row's line is at 100 + 0
                ' * 24 + 65 = 165, just under the grey band at 135 to 165; the second row's is at
                ' 189.
                PosicaoDaLinha = MargemSuperior + (LinhaAtual * EspacoEntreLinhas.GetHeight(e.Graphics))
                e.Graphics.DrawLine(CanetaDaImpressora, MargemEsquerda - 40, PosicaoDaLinha + 65, MargemDireita + 20, PosicaoDaLinha + 65)

                ' NF
                Dim NF As String
                NF = linha.Cells(1).Value.ToString
                ' The cell's text is converted to a date and back, so it prints in the culture's
                ' short date form; text that isn't a date fails the conversion.
                Dim DataComercial As String = FormatDateTime(NF, DateFormat.ShortDate)
                e.Graphics.DrawString(DataComercial, FonteNormal, Brushes.Black, MargemEsquerda - 35, PosicaoDaLinha + 70, New StringFormat)

                e.Graphics.DrawString(linha.Cells(2).Value.ToString, FonteNormal, Brushes.Black, MargemEsquerda + 150, PosicaoDaLinha + 70, New StringFormat)
                e.Graphics.DrawString(linha.Cells(3).Value.ToString, FonteNormal, Brushes.Black, MargemEsquerda + 250, PosicaoDaLinha + 70, New StringFormat)
                e.Graphics.DrawString(linha.Cells(4).Value.ToString, FonteNormal, Brushes.Black, MargemEsquerda + 350, PosicaoDaLinha + 70, New StringFormat)
                e.Graphics.DrawString(linha.Cells(5).Value.ToString, FonteNormal, Brushes.Black, MargemEsquerda + 450, PosicaoDaLinha + 70, New StringFormat)

                ' desenarha linha de baixo
                e.Graphics.DrawLine(CanetaDaImpressora, MargemEsquerda - 40, PosicaoDaLinha + 65, MargemDireita + 20, PosicaoDaLinha + 65)

                LinhaAtual += 1
                ' Rows still unmarked when the page fills are the ones the next PrintPage call
                ' draws.
                linha.Cells(0).Tag = 1
            End While
        Next

        ' The summary is drawn on every page, 90 units below that page's last row: a last row at
        ' 556 puts the heading at 556 + 90 + 70 = 716. If no row is drawn, PosicaoDaLinha keeps
        ' its earlier value.
        PosicaoDaLinha += 40
        ' Totais
        PosicaoDaLinha += 50
        e.Graphics.DrawString(" Resumo ", FonteTitulo, Brushes.Blue, MargemEsquerda + 250, PosicaoDaLinha + 70, New StringFormat)
        PosicaoDaLinha += 40
        e.Graphics.DrawString("Total Vendas    ", FonteNormal, Brushes.Black, MargemEsquerda - 35, PosicaoDaLinha + 70, New StringFormat)

        ' These are the text box contents computed when the grid loaded, so they are blank if that
        ' sum failed.
        e.Graphics.DrawString(txtTotalVendas.Text, FonteNormal, Brushes.Black, MargemEsquerda + 600, PosicaoDaLinha + 70, New StringFormat)
        PosicaoDaLinha += 20
        e.Graphics.DrawString("Saldo Inicial   ", FonteNormal, Brushes.Black, MargemEsquerda - 35, PosicaoDaLinha + 70, New StringFormat)
        e.Graphics.DrawString(txtSaldoInical.Text, FonteNormal, Brushes.Black, MargemEsquerda + 600, PosicaoDaLinha + 70, New StringFormat)
        ' desenarha linha de baixo
        e.Graphics.DrawLine(CanetaDaImpressora, MargemEsquerda - 40, PosicaoDaLinha + 65, MargemDireita + 20, PosicaoDaLinha + 65)

        PosicaoDaLinha += 20
        e.Graphics.DrawString("Retiradas  ", FonteNormal, Brushes.Black, MargemEsquerda - 35, PosicaoDaLinha + 70, New StringFormat)
        e.Graphics.DrawString(txtRetirada.Text, FonteNormal, Brushes.Black, MargemEsquerda + 600, PosicaoDaLinha + 70, New StringFormat)
        ' desenarha linha de baixo
        e.Graphics.DrawLine(CanetaDaImpressora, MargemEsquerda - 40, PosicaoDaLinha + 65, MargemDireita + 20, PosicaoDaLinha + 65)

        PosicaoDaLinha += 20

        e.Graphics.DrawString("Total Caixa:    ", FonteNegrito, Brushes.Black, MargemEsquerda - 35, PosicaoDaLinha + 70, New StringFormat)
        e.Graphics.DrawString(txttotalCaixa.Text, FonteNegrito, Brushes.Black, MargemEsquerda + 600, PosicaoDaLinha + 70, New StringFormat)

        ' desenarha linha de baixo
        e.Graphics.DrawLine(CanetaDaImpressora, MargemEsquerda - 40, PosicaoDaLinha + 65, MargemDireita + 20, PosicaoDaLinha + 65)

        ' This is incremented after the footer is drawn, so the next page shows the next number.
        PaginaActual += 1
        ' Another page is requested only when LinhaAtual reaches LinhasPorPagina.
        If LinhaAtual >= LinhasPorPagina Then
            e.HasMorePages = True
        Else
            e.HasMorePages = False
        End If


    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs)


    End Sub
End Class
