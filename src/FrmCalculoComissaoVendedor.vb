' Shows one seller's production between two dates in a grid and prints it as a paged report.
' Loading fills the seller list, and Button1 runs CarregaGV, which binds the query result to gv
' and then fills the total and count boxes from its cells. Button4 opens a print preview. Its
' BeginPrint handler marks every row as unprinted through the Tag of the row's first cell. Its
' PrintPage handler draws rows up to the page limit, marks them printed and asks for another page
' while unmarked rows remain. The page counters are form fields so they carry from one PrintPage
' call to the next.
Imports System.Drawing.Color
Imports System.Drawing.Printing
Public Class FrmCalculoComissaoVendedor
    Dim cr As New Configuracoes
    Dim RelatorioTitulo As String
    ''' <summary>
    ''' Row limit for the current page, recomputed on every PrintPage call from the margin height.
    ''' </summary>
    Dim LinhasPorPagina As Single = 0
    Dim PosicaoDaLinha As Single = 0
    ''' <summary>
    ''' Rows drawn so far on the current page; it sets the vertical offset of the next row and
    ''' decides when the page is full.
    ''' </summary>
    Dim LinhaAtual As Integer = 0
    ''' <summary>
    ''' Page number printed in the footer; set to 1 when a print run begins and raised after each
    ''' page.
    ''' </summary>
    Dim PaginaActual As Integer = 0
    Dim CanetaDaImpressora As New Pen(Black, 1)
    Dim FonteNegrito As New Font("Arial", 9, FontStyle.Bold)
    Dim FontePeldavio As New Font("Arial", 7, FontStyle.Regular)
    Dim FonteTitulo As New Font("Arial", 15, FontStyle.Bold)
    Dim FonteRodape As New Font("Arial", 7)
    Dim FonteNormal As New Font("Arial", 9)
    ''' <summary>
    ''' Nothing is written in this font; only its height is used as the vertical step between
    ''' printed rows.
    ''' </summary>
    Dim EspacoEntreLinhas As New Font("Arial", 15)

    Private Sub FrmCalculoComissaoVendedor_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CarregaVendedor()
    End Sub

    Sub CarregaVendedor()
        ComboBox1.Text = MDIprincipal.lblUser.Text
        Dim vRev As String = MDIprincipal.lblIdAdmin.Text
        ' The list is filtered by the text of lblIdAdmin, and DisplayMember and ValueMember are
        ' both Nome, so the combo's text is the seller name that CarregaGV sends to the query.
        ComboBox1.DataSource = cr.BuscaVendedor(vRev).WelroRenTbFuncionario
        ComboBox1.DisplayMember = "Nome"
        ComboBox1.ValueMember = "Nome"
        ' Binding a DataSource moves the selection to the first item, so the logged-in user's name
        ' is written again afterwards.
        ComboBox1.Text = MDIprincipal.lblUser.Text
    End Sub

    Sub CarregaGV()
        Dim dt1 As Date = data1.Text
        Dim dt2 As Date = data2.Text
        Dim VEN As String = ComboBox1.Text
        Dim RevVer As String = MDIprincipal.lblIdAdmin.Text

        Try
            With gv
                ' Later code reads cells by index: 0 the date, 1 the seller, 4 the production
                ' total and 5 the items sold, used by the sums and by the report.
                .DataSource = cr.BuscaProducaoVendedor(dt1, dt2, VEN, RevVer).WelroRenVwCalculoProducao
                .Columns(0).Width = "100"
                .Columns(0).HeaderText = "Data"
                .Columns(1).Width = "300"
                .Columns(2).Width = "100"
                .Columns(3).Width = "200"
            End With
            ' The sums run after binding because they read gv's cells; SomaProdução writes its
            ' result to TextBox1, which the report footer also prints.
            SomaProdução()
            SomaDESC()
            SomaITENS()
            SomaSub()

            Dim q As Integer
            q = gv.Rows.Count
            txtLinhas.Text = q.ToString

            Contagem()
        Catch ex As Exception
            MsgBox(ex.Message.ToString)
        End Try
    End Sub

    Sub Contagem()
        Try
            Dim cont As Integer
            Dim Val As Decimal
            For Each row As DataGridViewRow In gv.Rows
                Val = row.Cells(4).Value
                ' A row is counted when its column 4 value compares equal to the text "0,00",
                ' which Visual Basic converts to a number for the comparison; any exception is
                ' swallowed and txtProducaoLinhas keeps its old text.
                If Convert.ToDouble(Val) = "0,00" Then
                    cont = cont + 1
                End If
            Next
            txtProducaoLinhas.Text = cont.ToString
        Catch ex As Exception

        End Try
    End Sub

    Sub SomaProdução()
        Try
            Dim qtde As Decimal
            For Each row As DataGridViewRow In gv.Rows
                ' An empty grid gives 0; a cell that cannot convert to Decimal ends the loop
                ' through the Catch, so TextBox1 keeps its previous value.
                qtde += row.Cells(4).Value
            Next
            TextBox1.Text = qtde
        Catch ex As Exception

        End Try
    End Sub

    Sub SomaSub()
        Try
            Dim qtde As Decimal
            For Each row As DataGridViewRow In gv.Rows
                qtde += row.Cells(2).Value
            Next
        Catch ex As Exception

        End Try
    End Sub

    Sub SomaDESC()
        Try
            Dim qtde As Decimal
            For Each row As DataGridViewRow In gv.Rows
                qtde += row.Cells(3).Value
            Next
        Catch ex As Exception

        End Try
    End Sub
    Sub SomaITENS()
        Try
            Dim qtde As Decimal
            For Each row As DataGridViewRow In gv.Rows
                qtde += row.Cells(5).Value
            Next
        Catch ex As Exception

        End Try
    End Sub


    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        CarregaGV()
    End Sub


    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged

    End Sub

    Private Sub CheckBox1_Click(sender As Object, e As EventArgs) Handles CheckBox1.Click
        If CheckBox1.Checked = True Then
            ' With the text cleared, CarregaGV sends an empty seller name to the query; unchecking
            ' reloads the list and restores the logged-in user.
            ComboBox1.Text = ""
        Else
            CarregaVendedor()
        End If
    End Sub


    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Dispose()
        Me.Close()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Imprimir_Fornecedores()
    End Sub

    Private Sub Imprimir_Fornecedores()
        Try
            ' Ao imprimir deve ter detalhes sobre o titulo.
            RelatorioTitulo = "Relatorio de Produção "

            ' Imprimir 
            Dim Imp As New Printing.PrintDocument
            ' Inicio_Impressao runs before each print run, including one started from the preview
            ' window, so the row marks are reset before every pass; Relatorio then draws one page
            ' per call.
            AddHandler Imp.PrintPage, AddressOf Relatorio
            AddHandler Imp.BeginPrint, AddressOf Inicio_Impressao

            Dim Imp_Pritator As New PrintPreviewDialog
            With Imp_Pritator
                .Document = Imp
                .WindowState = FormWindowState.Maximized
                .PrintPreviewControl.Zoom = 1
                .Text = RelatorioTitulo
                ' ShowDialog blocks until the preview closes, so the dispose calls below cannot
                ' cut short rendering or printing.
                .ShowDialog()
            End With
            Imp_Pritator.Dispose()
            Imp.Dispose()

        Catch ex As Exception
            MsgBox(ex.Message.ToString)
        End Try

    End Sub
    ' O evento seguinte começa a impressão.
    ' É aqui que iniciamos variáveis importantes.
    Private Sub Inicio_Impressao(ByVal sender As Object, _
                            ByVal e As Printing.PrintEventArgs)
        ' Inicializa a variável TAG com zero a cada célula gv
        For Each Linha As DataGridViewRow In gv.Rows
            ' Tag 0 means the row still has to be printed; Relatorio sets it to 1 once the row is
            ' drawn.
            Linha.Cells(0).Tag = 0
        Next
        ' Inicializa a variável PaginaActual
        PaginaActual = 1
    End Sub

    ' O evento seguinte acontece quando é necessário imprimir cada página
    Private Sub Relatorio(ByVal sender As Object, _
                                 ByVal e As Printing.PrintPageEventArgs)

        ' Define as Margens...

        Dim MargemSuperior As Single = e.MarginBounds.Top
        Dim MargemDireita As Single = e.MarginBounds.Right
        Dim MargemInferior As Single = e.MarginBounds.Bottom
        Dim MargemEsquerda As Single = e.MarginBounds.Left
        ' Restarts at zero on each page so rows begin again just below the header band.
        LinhaAtual = 0

        ' Footer with the total from TextBox1 and the page number, drawn below the bottom margin
        ' on every page.
        e.Graphics.DrawString("Total:  " + TextBox1.Text, FonteNegrito, Brushes.Black, MargemDireita - 125, MargemInferior + 35, New StringFormat)
        e.Graphics.DrawLine(CanetaDaImpressora, MargemEsquerda - 40, MargemInferior + 15, MargemDireita + 20, MargemInferior + 15)
        e.Graphics.DrawString("Impresso em " + Now.ToString, FonteRodape, Brushes.Black, MargemDireita - 135, MargemInferior + 20, New StringFormat)
        e.Graphics.DrawString("Página : " + CStr(PaginaActual), FonteRodape, Brushes.Black, MargemEsquerda + 270, MargemInferior + 20, New StringFormat)

        e.Graphics.DrawString("WelroRen - Peldavio Solution", FontePeldavio, Brushes.Black, 600, 50, New StringFormat)
        e.Graphics.DrawLine(CanetaDaImpressora, MargemEsquerda - 40, 60, MargemDireita + 20, 60)

        e.Graphics.DrawString(data1.Text + " até " + data2.Text, FonteNormal, Brushes.Blue, 500, 110, New StringFormat)

        e.Graphics.DrawString(RelatorioTitulo.ToString, FonteTitulo, Brushes.Blue, MargemEsquerda, 80, New StringFormat)
        e.Graphics.DrawString("Vendedor - " + ComboBox1.Text, FonteNormal, Brushes.Blue, 100, 110, New StringFormat)

        ' Rectangle

        Dim RectBrush As New SolidBrush(Color.LightGray)
        ' Grey band behind the column titles, filled first and then outlined with the printer pen.
        Dim RetAltCam As Rectangle = New Rectangle(CInt(MargemEsquerda - 40), 135, CInt(MargemDireita - 40), 30)
        Dim RegCam As New Region(RetAltCam)
        e.Graphics.FillRegion(RectBrush, RegCam)
        RegCam.Dispose()
        RectBrush.Dispose()
        e.Graphics.DrawRectangle(CanetaDaImpressora, MargemEsquerda - 40, 135, MargemDireita - 40, 30)


        e.Graphics.DrawString("Data", FonteNegrito, Brushes.Black, MargemEsquerda - 35, 142, New StringFormat)
        e.Graphics.DrawString("Vendedor", FonteNegrito, Brushes.Black, MargemEsquerda + 70, 142, New StringFormat)
        e.Graphics.DrawString("Total", FonteNegrito, Brushes.Black, MargemEsquerda + 450, 142, New StringFormat)
        e.Graphics.DrawString("Itens Vend.", FonteNegrito, Brushes.Black, MargemEsquerda + 520, 142, New StringFormat)

        ' The \ operator rounds both operands to whole numbers before dividing; for example a
        ' margin height of 900 and a font height of 14 give 900 \ 14 = 64, minus 30, so 34 rows
        ' per page.
        LinhasPorPagina = (e.MarginBounds.Height \ FonteNormal.GetHeight(e.Graphics)) - 30

        For Each Linha As DataGridViewRow In gv.Rows

            ' Determinar se Pedimos ou não para imprimir nesta página

            While (LinhaAtual < LinhasPorPagina) AndAlso Linha.Cells(0).Tag = 0
                ' The loop body runs at most once per row because it sets the Tag to 1, so rows
                ' printed on earlier pages are skipped and the first unprinted row opens the new
                ' page. For example, the third row on a page (LinhaAtual 2) sits two spacing-font
                ' heights below the top margin, plus the 70-unit text offset.
                PosicaoDaLinha = MargemSuperior + LinhaAtual * EspacoEntreLinhas.GetHeight(e.Graphics)

                e.Graphics.DrawLine(CanetaDaImpressora, MargemEsquerda - 40, PosicaoDaLinha + 65, MargemDireita + 20, PosicaoDaLinha + 65)
                Dim DataTexto As Object = Linha.Cells(0).Value.ToString
                ' The cell text is read back as a date so it prints in the short date format; text
                ' that is not a date raises an error here.
                DataTexto = FormatDateTime(DataTexto, DateFormat.ShortDate)
                e.Graphics.DrawString(DataTexto, FonteNormal, Brushes.Black, MargemEsquerda - 33, PosicaoDaLinha + 70, New StringFormat)


                e.Graphics.DrawString(Linha.Cells(1).Value.ToString, FonteNormal, Brushes.Black, MargemEsquerda + 70, PosicaoDaLinha + 70, New StringFormat)
                e.Graphics.DrawString(Linha.Cells(4).Value.ToString, FonteNormal, Brushes.Black, MargemEsquerda + 450, PosicaoDaLinha + 70, New StringFormat)
                e.Graphics.DrawString(Linha.Cells(5).Value.ToString, FonteNormal, Brushes.Black, MargemEsquerda + 520, PosicaoDaLinha + 70, New StringFormat)

                e.Graphics.DrawLine(CanetaDaImpressora, MargemEsquerda - 40, PosicaoDaLinha + 65, MargemDireita + 20, PosicaoDaLinha + 65)

                LinhaAtual += 1
                Linha.Cells(0).Tag = 1
            End While
        Next

        PaginaActual += 1

        ' A page that reaches the row limit asks for another page only while rows are still to
        ' print, found by their Tag.
        Dim Restam As Boolean = False
        For Each LinhaRestante As DataGridViewRow In gv.Rows
            If LinhaRestante.Cells(0).Tag = 0 Then Restam = True
        Next
        ' A page that is not full means every row was drawn; when the last rows exactly fill a
        ' page, Restam is False, so no blank extra page follows.
        If LinhaAtual >= LinhasPorPagina AndAlso Restam Then
            e.HasMorePages = True
        Else
            e.HasMorePages = False
        End If
    End Sub

End Class
