' Lists sold products for a date range, product and type, optionally narrowed to one seller, in
' the grid `gv`, and shows the total quantity and value beside it. The search button picks between
' two `cr` queries from the `ckvender` box, and each load then recalculates both totals from the
' grid rows. Printing goes through a preview dialog whose `BeginPrint` handler clears a per-row
' flag kept in the first cell's `Tag`. The `PrintPage` handler then draws unflagged rows until the
' page is full and flags them, asking for another page while any row is left.
Imports System.Drawing.Printing
Public Class FrmRelatorioProdutosVendidos
    Dim cr As New Configuracoes
    Dim RelatorioTitulo As String
    ''' <summary>
    ''' Row limit for one printed page, recomputed in `Relatorio` from the page margins and the
    ''' normal font height.
    ''' </summary>
    Dim LinhasPorPagina As Single = 0
    Dim PosicaoDaLinha As Single = 0
    ''' <summary>
    ''' Count of rows drawn on the current page; reset to zero at the start of every page.
    ''' </summary>
    Dim LinhaAtual As Integer = 0
    ''' <summary>
    ''' Page number printed in the footer: set to 1 by `Inicio_Impressao` and advanced after each
    ''' page.
    ''' </summary>
    Dim PaginaActual As Integer = 0
    Dim CanetaDaImpressora As New System.Drawing.Pen(System.Drawing.Color.Black, 1)
    Dim FonteNegrito As New System.Drawing.Font("Arial", 9, FontStyle.Bold)
    Dim FontePeldavio As New System.Drawing.Font("Arial", 7, FontStyle.Regular)
    Dim FonteTitulo As New System.Drawing.Font("Arial", 15, FontStyle.Bold)
    Dim FonteRodape As New System.Drawing.Font("Arial", 7)
    Dim FonteNormal As New System.Drawing.Font("Arial", 9)
    ''' <summary>
    ''' Used only for its height, which sets the vertical step between printed rows.
    ''' </summary>
    Dim EspacoEntreLinhas As New System.Drawing.Font("Arial", 15)

    Private Sub FrmRelatorioProdutosVendidos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CarregaVender()
    End Sub
    Sub CarregaVender()
        ' The current user's name is written both before and after binding, because assigning
        ' `DataSource` can replace the displayed text with the first bound item.
        ComboBox1.Text = MDIprincipal.lblUser.Text
        Dim idadmin As String = MDIprincipal.lblIdAdmin.Text
        ComboBox1.DataSource = cr.BuscaVendedor(idadmin).WelroRenTbFuncionario
        ComboBox1.DisplayMember = "Nome"
        ComboBox1.ValueMember = "Nome"
        ComboBox1.Text = MDIprincipal.lblUser.Text
    End Sub
    Sub CarregaGV()

        Dim data1v As String = data1.Text
        Dim data2v As String = data2.Text
        Dim produto As String = txtProduto.Text
        Dim vendedor As String
        Dim idadmin As String = MDIprincipal.lblIdAdmin.Text
        Dim tipo As String = CboTipo.Text
        Try
            With gv
                ' Columns are set up by position, so the query result must keep the order id,
                ' date, product, quantity, price, barcode; the totals and the printout read the
                ' same positions.
                .DataSource = cr.BuscaProdutosVendidosAvISTA(data1v, data2v, produto, idadmin, tipo).WelroRenVwProdutosVendidosAvista
                .Columns(0).Width = 40
                .Columns(0).HeaderText = "ID"
                .Columns(1).Width = 100
                .Columns(1).HeaderText = "Data Saída"
                .Columns(2).Width = 380
                .Columns(2).HeaderText = "Produto"
                .Columns(3).Width = 60
                .Columns(3).HeaderText = "Qtde."
                .Columns(4).Width = 60
                .Columns(4).HeaderText = "Preço"
                .Columns(5).Width = 120
                .Columns(5).HeaderText = "Cod.Barras"
            End With
        Catch ex As Exception
            MsgBox(ex.Message.ToString)
        End Try
        ' Totals are recalculated even when the query failed, so they then reflect whatever rows
        ' the grid still holds.
        SomaProdução()
        SomaProduçãoValorVendido()
    End Sub
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Dispose()
        Me.Close()
    End Sub
    ''' <summary>
    ''' Adds every grid row's quantity cell, for example 2 + 3 = 5. Any cell that cannot convert to
    ''' `Decimal` raises, and the empty handler leaves `TextBox1` showing its previous value.
    ''' </summary>
    Sub SomaProdução()
        Dim total As Decimal
        Try
            For Each row As DataGridViewRow In gv.Rows

                total += row.Cells(3).Value
            Next
            TextBox1.Text = total
        Catch ex As Exception
        End Try
    End Sub
    Sub SomaProduçãoValorVendido()
        Dim total As Decimal
        Try
            For Each row As DataGridViewRow In gv.Rows

                ' Adds the price column as shown in each row; the quantity is not applied, so rows
                ' at 10.50 and 4.25 give 14.75 whatever their quantities.
                total += row.Cells(4).Value
            Next
            ' `FormatNumber` rounds to two decimals as a string, which is converted back into the
            ' `Decimal` before display.
            total = (FormatNumber(total, 2))
            txtValorTotal.Text = total
        Catch ex As Exception
        End Try
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Checked means the search covers all sellers; otherwise it is filtered by the seller
        ' chosen in `ComboBox1`.
        If ckvender.Checked = True Then
            CarregaGV()
        Else
            CarregaGVVender()
        End If
    End Sub
    Sub CarregaGVVender()

        Dim data1v As String = data1.Text
        Dim data2v As String = data2.Text
        Dim produto As String = txtProduto.Text
        Dim vendedor As String
        Dim idadmin As String = MDIprincipal.lblIdAdmin.Text
        Dim tipo As String = CboTipo.Text
        ' The seller filter is whatever text `ComboBox1` shows, which may be typed rather than
        ' picked from the list.
        Dim vend As String = ComboBox1.Text
        Try
            With gv
                .DataSource = cr.BuscaProdutosVendidosAvISTAVendedor(data1v, data2v, produto, idadmin, tipo, vend).WelroRenVwProdutosVendidosAvista
                .Columns(0).Width = 40
                .Columns(0).HeaderText = "ID"
                .Columns(1).Width = 100
                .Columns(1).HeaderText = "Data Saída"
                .Columns(2).Width = 380
                .Columns(2).HeaderText = "Produto"
                .Columns(3).Width = 60
                .Columns(3).HeaderText = "Qtde."
                .Columns(4).Width = 60
                .Columns(4).HeaderText = "Preço"
                .Columns(5).Width = 120
                .Columns(5).HeaderText = "Cod.Barras"
            End With
        Catch ex As Exception
            MsgBox(ex.Message.ToString)
        End Try
        SomaProdução()
        SomaProduçãoValorVendido()
    End Sub

    Private Sub Label6_Click(sender As Object, e As EventArgs) Handles Label6.Click

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Imprimir_Fornecedores()
    End Sub
    Private Sub Imprimir_Fornecedores()
        Try
            RelatorioTitulo = "Produtos Vendidos "

            Dim doc As New PrintDocument()
            ' `BeginPrint` runs at the start of each print run, whether preview or real print, so
            ' the row flags and page count restart every time.
            AddHandler doc.PrintPage, AddressOf Relatorio
            AddHandler doc.BeginPrint, AddressOf Inicio_Impressao

            Dim PreView As New PrintPreviewDialog

            With PreView
                .Document = doc
                .WindowState = FormWindowState.Maximized
                .PrintPreviewControl.Zoom = 1
                .Text = RelatorioTitulo
                ' Blocks until the preview closes; pages are rendered through the handlers
                ' attached above.
                .ShowDialog()
            End With
            PreView.Dispose()
            doc.Dispose()

        Catch ex As Exception
            MsgBox(ex.Message.ToString)
        End Try
    End Sub
    Private Sub Inicio_Impressao(sender As Object, e As PrintEventArgs)
        For Each row As DataGridViewRow In gv.Rows
            ' `Tag` 0 marks a row as not yet printed; `Relatorio` sets it to 1 once drawn.
            row.Cells(0).Tag = 0

        Next
        PaginaActual = 1
    End Sub
    Private Sub Relatorio(sender As Object, e As PrintPageEventArgs)
        Dim PrintMargins As Rectangle = e.MarginBounds
        Dim PrintPaperSize As Rectangle = e.PageBounds
        Dim MargemTopo As Single = e.MarginBounds.Top
        Dim MargemDireita As Single = e.MarginBounds.Right
        Dim MargemBaixo As Single = e.MarginBounds.Bottom
        Dim MargemEsquerda As Single = e.MarginBounds.Left
        LinhaAtual = 0
        ' The unit total covers the whole grid and is repeated on every page, not summed per page.
        e.Graphics.DrawString("Total de Unidades :  " & TextBox1.Text, FonteNegrito, System.Drawing.Brushes.Black, MargemDireita - 125, MargemBaixo + 35, New System.Drawing.StringFormat)
        e.Graphics.DrawLine(CanetaDaImpressora, MargemEsquerda - 40, MargemBaixo + 15, MargemDireita + 20, MargemBaixo + 15)
        'Rodapé
        e.Graphics.DrawString("Impresso em " & DateTime.Now.ToString, FonteRodape, System.Drawing.Brushes.Black, MargemDireita - 135, MargemBaixo + 20, New System.Drawing.StringFormat)
        e.Graphics.DrawString("Página : " & PaginaActual, FonteRodape, System.Drawing.Brushes.Black, MargemEsquerda + 270, MargemBaixo + 20, New System.Drawing.StringFormat)
        'Cabeçalho
        e.Graphics.DrawString("WelroRen - Peldavio Solution", FontePeldavio, System.Drawing.Brushes.Black, 600, 50, New System.Drawing.StringFormat)
        e.Graphics.DrawLine(CanetaDaImpressora, MargemEsquerda - 40, 60, MargemDireita + 20, 60)
        e.Graphics.DrawString(data1.Text & " até " & data2.Text, FonteNormal, System.Drawing.Brushes.Blue, 500, 110, New System.Drawing.StringFormat)
        e.Graphics.DrawString(RelatorioTitulo.ToString, FonteTitulo, System.Drawing.Brushes.Blue, MargemEsquerda, 80, New System.Drawing.StringFormat)
        e.Graphics.DrawString("Produto - " & txtProduto.Text, FonteNormal, System.Drawing.Brushes.Blue, 100, 110, New System.Drawing.StringFormat)
        Dim CorDeFundo2 As New System.Drawing.SolidBrush(Color.LightGray)
        ' The shaded header band starts 40 units left of the margin and is 30 high; the column
        ' captions below are placed at fixed offsets from the left margin to line up with the row
        ' values.
        Dim Retangulo2 As New Rectangle(MargemEsquerda - 40, 135, MargemDireita - 40, 30)
        Dim Regiao2 As Region = New Region(Retangulo2)
        e.Graphics.FillRegion(CorDeFundo2, Regiao2)
        Regiao2.Dispose()
        CorDeFundo2.Dispose()
        e.Graphics.DrawRectangle(CanetaDaImpressora, MargemEsquerda - 40, 135, MargemDireita - 40, 30)
        e.Graphics.DrawString("Data", FonteNegrito, System.Drawing.Brushes.Black, MargemEsquerda - 35, 142, New System.Drawing.StringFormat)
        e.Graphics.DrawString("Produto", FonteNegrito, System.Drawing.Brushes.Black, MargemEsquerda + 70, 142, New System.Drawing.StringFormat)
        e.Graphics.DrawString("Qtde.", FonteNegrito, System.Drawing.Brushes.Black, MargemEsquerda + 357, 142, New System.Drawing.StringFormat)
        e.Graphics.DrawString("Valor", FonteNegrito, System.Drawing.Brushes.Black, MargemEsquerda + 450, 142, New System.Drawing.StringFormat)
        e.Graphics.DrawString("Cod.Barras", FonteNegrito, System.Drawing.Brushes.Black, MargemEsquerda + 520, 142, New System.Drawing.StringFormat)
        'Linhas
        LinhasPorPagina = e.MarginBounds.Height / FonteNormal.GetHeight(e.Graphics) - 30
        For Each row As DataGridViewRow In gv.Rows
            ' Each row passes this loop at most once, since drawing it sets its flag to 1; once
            ' the page is full, the remaining rows are skipped and stay flagged 0 for the next
            ' page.
            While LinhaAtual < LinhasPorPagina And row.Cells(0).Tag = 0
                ' Rows advance by the height of the 15-point spacing font, offset so that the
                ' first row sits below the header band.
                PosicaoDaLinha = MargemTopo + (LinhaAtual * EspacoEntreLinhas.GetHeight(e.Graphics))
                e.Graphics.DrawLine(CanetaDaImpressora, MargemEsquerda - 40, PosicaoDaLinha + 65, MargemDireita + 20, PosicaoDaLinha + 65)
                ' The date cell is turned into text and then reformatted as a short date, so the
                ' cell must hold something `FormatDateTime` can read as a date.
                Dim id As Object = row.Cells(1).Value.ToString
                Dim dataa As String = FormatDateTime(id, DateFormat.ShortDate)
                e.Graphics.DrawString(dataa, FonteNormal, System.Drawing.Brushes.Black, MargemEsquerda - 33, PosicaoDaLinha + 70, New System.Drawing.StringFormat)
                e.Graphics.DrawString(row.Cells(2).Value.ToString, FonteNormal, System.Drawing.Brushes.Black, MargemEsquerda + 70, PosicaoDaLinha + 70, New System.Drawing.StringFormat)
                e.Graphics.DrawString(row.Cells(3).Value.ToString, FonteNormal, System.Drawing.Brushes.Black, MargemEsquerda + 357, PosicaoDaLinha + 70, New System.Drawing.StringFormat)
                e.Graphics.DrawString(row.Cells(4).Value.ToString, FonteNormal, System.Drawing.Brushes.Black, MargemEsquerda + 450, PosicaoDaLinha + 70, New System.Drawing.StringFormat)
                e.Graphics.DrawString(row.Cells(5).Value.ToString, FonteNormal, System.Drawing.Brushes.Black, MargemEsquerda + 520, PosicaoDaLinha + 70, New System.Drawing.StringFormat)
                e.Graphics.DrawLine(CanetaDaImpressora, MargemEsquerda - 40, PosicaoDaLinha + 65, MargemDireita + 20, PosicaoDaLinha + 65)
                LinhaAtual += 1
                row.Cells(0).Tag = 1
            End While
        Next

        PaginaActual += 1
        'configurar pagina e desenhar o relatorio
        If HaLinhasPendentes() Then
            e.HasMorePages = True
        Else
            e.HasMorePages = False
        End If
    End Sub

    ''' <summary>
    ''' Returns `True` at the first unprinted row; on an empty grid it returns `False`, so only one
    ''' page with headers and totals is printed.
    ''' </summary>
    Private Function HaLinhasPendentes() As Boolean
        For Each row As DataGridViewRow In gv.Rows
            If row.Cells(0).Tag = 0 Then Return True
        Next
        Return False
    End Function

    Private Sub ckvender_CheckedChanged(sender As Object, e As EventArgs) Handles ckvender.CheckedChanged

    End Sub

    Private Sub ckvender_Click(sender As Object, e As EventArgs) Handles ckvender.Click
        ' The seller picker and its label are hidden while the all-sellers search is selected,
        ' because `CarregaGV` does not read them.
        If ckvender.Checked = True Then
            ComboBox1.Visible = False
            Label7.Visible = False
        Else
            ComboBox1.Visible = True
            Label7.Visible = True

        End If
    End Sub
End Class
