' A Windows form that fetches records for a date range and a chosen origin, shows them in a grid,
' totals the value column, deletes the selected row and prints a paginated report. On load the
' origin combo is filled first, then the grid, because the grid query reads the combo's text.
' Every query and the delete pass the user id taken from MDIprincipal.lblIdAdmin. Printing shares
' state through column 0's Tag: BeginPrint sets every row to 0, each page prints rows still at 0
' and marks them 1, and another page is requested while any row remains 0.
Imports System.Drawing.Printing


Public Class FrmConsultaContasReceverPERIODO
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Dispose()
        Me.Close()

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        carregagrid()

    End Sub
    ''' <summary>
    ''' Dates go to the query as raw text. Columns are styled by position, so the returned table
    ''' must have at least seven columns in this order. Any exception is swallowed, which also skips
    ''' the total and the row count below.
    ''' </summary>
    Sub carregagrid()
        Try
            Dim d1, d2, tiporeceber As String
            d1 = data1.Text
            d2 = data2.Text
            Dim objcfg As New Configuracoes
            Dim idusuario As String = MDIprincipal.lblIdAdmin.Text
            tiporeceber = cboplano.Text
            With gv
                .DataSource = objcfg.BuscaContasaReceberPeriodo(d1, d2, tiporeceber, idusuario).WelroRenTbReceber
                .Columns(0).Width = 40
                .Columns(0).HeaderText = "ID"
                .Columns(1).Width = 80
                .Columns(1).HeaderText = "Data"
                .Columns(2).Width = 220
                .Columns(2).HeaderText = "Descrição"
                .Columns(3).Width = 80
                .Columns(3).HeaderText = "Origem"
                .Columns(4).Width = 200
                .Columns(5).Width = 80
                .Columns(6).Width = 100
                .Columns(6).HeaderText = "Valor"
            End With
            ' The sum is recomputed after every bind. lbltotal gets the number of rows, not the
            ' sum.
            SomaProdução()
            lbltotal.Text = gv.Rows.Count.ToString

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Display and value are both the Origem column. This method has no Try, so a failed query
    ''' propagates to the Load handler.
    ''' </summary>
    Public Sub CarregaOrigem()
        Dim objcfg As New Configuracoes
        Dim idusuario As String = MDIprincipal.lblIdAdmin.Text

        cboplano.DataSource = objcfg.BuscaContasaReceberOrigem(idusuario).WelroRenTbReceber
        cboplano.DisplayMember = "Origem"
        cboplano.ValueMember = "Origem"
    End Sub
    ''' <summary>
    ''' Each cell in column 6 is converted implicitly to Decimal. A blank or non-numeric cell
    ''' throws, and the Catch leaves TextBox1 at its previous text. For example, 10.5 and 4.25 show
    ''' as 14.75 with two decimals, using the current culture's separators.
    ''' </summary>
    Sub SomaProdução()
        Try
            Dim Total As Decimal
            For Each LinhaProducao As DataGridViewRow In gv.Rows
                Total += LinhaProducao.Cells(6).Value
            Next
            TextBox1.Text = FormatNumber(Total, 2)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        deleta()

    End Sub
    Sub deleta()
        ' With no row selected nothing happens, not even the confirmation prompt.
        If gv.CurrentRow Is Nothing Then Exit Sub
        If MsgBox("Deseja Excluir este item ?", MsgBoxStyle.YesNo, "Excluir") = MsgBoxResult.Yes Then
            Dim objcfg As New Configuracoes
            ' Column 0 holds the id that is passed as the delete key.
            Dim codigo As String = gv.CurrentRow.Cells(0).Value.ToString
            Dim resultado As Boolean
            Dim idusuario As String = MDIprincipal.lblIdAdmin.Text
            resultado = objcfg.DeletaContasReceber(codigo, idusuario)
            ' After a successful delete the grid is reloaded so the total and count reflect it. A
            ' False result shows no message.
            If resultado = True Then
                MsgBox("Cadastro Excluido com Sucesso", MsgBoxStyle.Exclamation, "Excluir")
                carregagrid()

            End If
        End If
    End Sub
#Region "Impressao"
    ''' <summary>
    ''' Pagination state is shared by Inicio_Impressao and Relatorio across the pages of one print
    ''' job.
    ''' </summary>
    Private RelatorioTitulo As String
    Private LinhasPorPagina As Single = 0
    Private PosicaoDaLinha As Single = 0
    Private LinhaAtual As Integer = 0
    Private PaginaActual As Integer = 0
    Private CanetaDaImpressora As New Pen(Color.Black, 1)
    Private FonteNegrito As New Font("Arial", 9, FontStyle.Bold)
    Private FontePeldavio As New Font("Arial", 7, FontStyle.Regular)
    Private FonteTitulo As New Font("Arial", 15, FontStyle.Bold)
    Private FonteRodape As New Font("Arial", 7)
    Private FonteNormal As New Font("Arial", 9)
    ''' <summary>
    ''' This font is used only for its height, as the vertical step between printed rows.
    ''' </summary>
    Private EspacoEntreLinhas As New Font("Arial", 15)

    ''' <summary>
    ''' A new PrintDocument is built on each call. Any print job started from the preview raises
    ''' BeginPrint again, so the Tag reset runs before each job.
    ''' </summary>
    Private Sub Imprimir_Fornecedores()
        Try

            RelatorioTitulo = "Contas a Receber por Período"
            Dim ImprimirDocumento As New Printing.PrintDocument
            AddHandler ImprimirDocumento.PrintPage, AddressOf Relatorio
            AddHandler ImprimirDocumento.BeginPrint, AddressOf Inicio_Impressao
            Dim printpreviewdlg As New PrintPreviewDialog
            With printpreviewdlg
                .Document = ImprimirDocumento
                .WindowState = FormWindowState.Maximized
                .PrintPreviewControl.Zoom = 1
                .Text = RelatorioTitulo
                .ShowDialog()
            End With
        Catch ex As Exception
            MsgBox(ex.Message.ToString)
        End Try
    End Sub

    Private Sub Inicio_Impressao(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs)
        For Each LinhaGrid As DataGridViewRow In gv.Rows
            ' Tag 0 marks a row as not yet printed. Resetting it lets the same grid be printed
            ' again.
            LinhaGrid.Cells(0).Tag = 0
        Next
        PaginaActual = 1
    End Sub

    Private Sub Relatorio(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Dim LimiteSuperior As Single = e.MarginBounds.Top
        Dim LimiteDireito As Single = e.MarginBounds.Right
        Dim LimiteInferior As Single = e.MarginBounds.Bottom
        Dim LimiteEsquerdo As Single = e.MarginBounds.Left

        ' LinhaAtual counts rows on the current page only, so it restarts at zero on every page.
        LinhaAtual = 0
        'rodape
        e.Graphics.DrawString("Total a pagar:  " & TextBox1.Text, FonteNegrito, Brushes.Black, LimiteDireito - 135, LimiteInferior + 20, New StringFormat)
        e.Graphics.DrawLine(CanetaDaImpressora, LimiteEsquerdo - 40, LimiteInferior + 15, LimiteDireito + 20, LimiteInferior + 15)
        e.Graphics.DrawString("Página : " & PaginaActual, FonteRodape, Brushes.Black, LimiteEsquerdo + 270, LimiteInferior + 20, New StringFormat)
        e.Graphics.DrawString("WelroRen - Peldavio Solution", FontePeldavio, Brushes.Black, 600, 50, New StringFormat)
        e.Graphics.DrawLine(CanetaDaImpressora, LimiteEsquerdo - 40, 60, LimiteDireito + 20, 60)
        e.Graphics.DrawString(RelatorioTitulo.ToString, FonteNormal, Brushes.Blue, LimiteEsquerdo, 80, New StringFormat)
        e.Graphics.DrawString("Tipo de pagamento:  " & cboplano.Text & " - " & data1.Text & " até " & data2.Text, FonteNormal, Brushes.Blue, 450, 80, New StringFormat)


        Dim Bg As New SolidBrush(Color.LightGray)
        Dim Rgoogle As Rectangle = New Rectangle(LimiteEsquerdo - 40, 135, LimiteDireito - 40, 30)
        Dim Regiao As New Region(Rgoogle)
        e.Graphics.FillRegion(Bg, Regiao)
        e.Graphics.DrawRectangle(CanetaDaImpressora, LimiteEsquerdo - 40, 135, LimiteDireito - 40, 30)
        e.Graphics.DrawString("Data", FonteNegrito, Brushes.Black, LimiteEsquerdo - 35, 142, New StringFormat)
        e.Graphics.DrawString("Descrição", FonteNegrito, Brushes.Black, LimiteEsquerdo + 70, 142, New StringFormat)
        e.Graphics.DrawString("Valor", FonteNegrito, Brushes.Black, LimiteEsquerdo + 600, 142, New StringFormat)

        ' Thirty lines are subtracted to leave room for the header. For example, a 900-unit margin
        ' height with a 14-unit line height allows about 34 rows.
        LinhasPorPagina = ((e.MarginBounds.Height) / FonteNormal.GetHeight(e.Graphics)) - 30
        For Each LinhaGrid As DataGridViewRow In gv.Rows

            ' The loop body runs at most once per row, because it sets Tag to 1 at its end. Once
            ' the page limit is reached, the remaining rows keep Tag 0 and are printed on the next
            ' page.
            While (LinhaAtual < LinhasPorPagina AndAlso LinhaGrid.Cells(0).Tag = 0)
                PosicaoDaLinha = LimiteSuperior + (LinhaAtual * EspacoEntreLinhas.GetHeight(e.Graphics))
                e.Graphics.DrawLine(CanetaDaImpressora, LimiteEsquerdo - 40, PosicaoDaLinha + 65, LimiteDireito + 20, PosicaoDaLinha + 65)
                ' The cell text is formatted back to a short date, so any time part is dropped.
                Dim datareceber As Object = LinhaGrid.Cells(1).Value.ToString
                datareceber = FormatDateTime(datareceber, DateFormat.ShortDate)
                e.Graphics.DrawString(datareceber, FonteNormal, Brushes.Black, LimiteEsquerdo - 33, PosicaoDaLinha + 70, New StringFormat)
                e.Graphics.DrawString(LinhaGrid.Cells(2).Value.ToString, FonteNormal, Brushes.Black, LimiteEsquerdo + 70, PosicaoDaLinha + 70, New StringFormat)
                e.Graphics.DrawString(LinhaGrid.Cells(6).Value.ToString, FonteNormal, Brushes.Black, LimiteEsquerdo + 600, PosicaoDaLinha + 70, New StringFormat)

                e.Graphics.DrawLine(CanetaDaImpressora, LimiteEsquerdo - 40, PosicaoDaLinha + 65, LimiteDireito + 20, PosicaoDaLinha + 65)
                LinhaAtual += 1
                LinhaGrid.Cells(0).Tag = 1
            End While
        Next
        ' The counter is advanced after drawing, so the next page's footer shows the next number.
        PaginaActual += 1
        ' Another page is requested only while some row is still unprinted (Tag 0).
        e.HasMorePages = False
        For Each LinhaGrid As DataGridViewRow In gv.Rows
            If LinhaGrid.Cells(0).Tag = 0 Then e.HasMorePages = True
        Next
    End Sub

#End Region

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Imprimir_Fornecedores()

    End Sub

    Private Sub FrmConsultaContasReceverPERIODO_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CarregaOrigem()
        carregagrid()
    End Sub
End Class
