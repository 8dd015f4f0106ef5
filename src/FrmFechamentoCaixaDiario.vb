' Builds the daily cash-closing screen from the main MDI form's logged-in user id and today's
' date. Loading fills a sales-per-payment-type grid, a withdrawals grid and a sangria grid, then
' sums their amount columns into text boxes. The text boxes are the shared state: SomaTotalGeral
' reads the opening balance, sales and withdrawals back from them, and every print routine and the
' receipt read them again, so the sums must run before the totals and before any printing. Closing
' shows a page preview, then records the closing and the monthly summary through Configuracoes.
' Two other outputs exist: a compact layout printed straight to the default printer, and a thermal
' receipt sent string by string through DARUMA calls.
Imports System.Drawing.Printing
Public Class FrmFechamentoCaixaDiario
    ''' <summary>
    ''' Filled by CarregaEmpresa from Configuracoes.gApelidoEmpresa.
    ''' </summary>
    Dim APELIDO As String
    ''' <summary>
    ''' CarregaEmpresa, FechaCAIXA and ImprimeCupom each declare a local named retorno, which
    ''' shadows this field, so those methods never write it.
    ''' </summary>
    Dim retorno As Boolean

    ''' <summary>
    ''' Only access level "1" gets Button3 (reload) and Button4 (preview). The label text is
    ''' converted implicitly to Integer, so a non-numeric reference label throws and stops the load.
    ''' </summary>
    Private Sub FrmFechamentoCaixaDiario_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim referencia As Integer
        referencia = MDIprincipal.lblReferenciaCaixa.Text
        If MDIprincipal.lblnivel.Text = "1" Then
            Me.Button3.Enabled = True
            Me.Button4.Enabled = True
        Else
            Me.Button3.Enabled = False
            Me.Button4.Enabled = False
        End If
        ' The date must be set before any loader runs, because each of them passes
        ' txtdataAtual.Text as its date filter. ShortDate follows the current culture, for example
        ' dd/MM/yyyy under pt-BR.
        Me.txtdataAtual.Text = FormatDateTime(Now(), DateFormat.ShortDate)
        Call CarregaGvTela()
        Try

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        ' CarregaGvTela already ran these two sums at its end; running them again here is
        ' harmless. Both must finish before BuscaSaldoInicial, because its SomaTotalGeral parses
        ' txtTotalCaixa and txtretirada.
        Call SomaTotalCAIXA()
        Call SubtraiRetirada()
        ' When the register has not been opened, this replaces txtdataAtual with a message, and
        ' Sangria below then queries with that text as its date.
        Call BuscaSaldoInicial()
        Call Sangria()
        ' This runs last because the "Hora" column exists only after Sangria has bound gvSangria.
        Call VerificarHora()
    End Sub

    ''' <summary>
    ''' Shared by the three grid loaders. The other methods create their own Configuracoes so that
    ''' they can read its g* result fields.
    ''' </summary>
    Private cr As Configuracoes = New Configuracoes()

    ''' <summary>
    ''' Binds the sangria grid for the date and user and hides columns 0 to 6. Columns 7, 8 and 9
    ''' are the cash, debit and credit amounts that the sums below total. Any exception, including a
    ''' table with fewer than 12 columns, is swallowed, so the grid and the four boxes keep their
    ''' earlier content.
    ''' </summary>
    Sub Sangria()
        Try

            Dim User As String
            User = MDIprincipal.lblIdAdmin.Text

            With gvSangria
                .GridColor = Color.Red
                .CellBorderStyle = DataGridViewCellBorderStyle.None
                .BackgroundColor = Color.White
                .DefaultCellStyle.SelectionBackColor = Color.Red
                .DefaultCellStyle.SelectionForeColor = Color.Yellow
                .DefaultCellStyle.WrapMode = DataGridViewTriState.True
                .SelectionMode = DataGridViewSelectionMode.FullRowSelect
                .AllowUserToResizeColumns = False
                .RowsDefaultCellStyle.BackColor = Color.Bisque
                .AlternatingRowsDefaultCellStyle.BackColor = Color.Beige
                .DataSource = cr.CarregaSangria(txtdataAtual.Text, User).WelroRenTbSangriaCaixa
                .Columns(0).Visible = False
                .Columns(1).Visible = False
                .Columns(2).Visible = False
                .Columns(3).Visible = False
                .Columns(4).Visible = False
                .Columns(5).Visible = False
                .Columns(6).Visible = False
                .Columns(7).Width = 60
                .Columns(8).Width = 60
                .Columns(9).Width = 60
                .Columns(10).Width = 70
                .Columns(11).Width = 70

            End With

            ' The order matters. The three per-method sums fill txtDinheiro, txtDebito and
            ' txtCredito, and SomaValoresSangria parses those boxes, so calling it first would add
            ' stale text.
            Call SomaDinheriroSangria()
            Call SomaDebitoSangria()
            Call SomaCreditoSangria()
            Call SomaValoresSangria()
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Adds the three sangria boxes after implicit text-to-Decimal conversion. For example, 100,00
    ''' + 50,00 + 25,50 gives 175,50. Empty or non-numeric text throws InvalidCastException, which
    ''' Sangria's Catch swallows, leaving txtValorTotalSangria unchanged.
    ''' </summary>
    Sub SomaValoresSangria()
        Dim CREDITO As Decimal
        Dim DEBITO As Decimal
        Dim DINHEIRO As Decimal
        Dim TOTAL As Decimal

        CREDITO = txtCredito.Text
        DEBITO = txtDebito.Text
        DINHEIRO = txtDinheiro.Text
        TOTAL = DINHEIRO + DEBITO + CREDITO

        txtValorTotalSangria.Text = TOTAL

    End Sub
    ''' <summary>
    ''' Sets the same display format once per row, so the result is the same whether there is one
    ''' row or many. With zero rows nothing is set. A grid without a "Hora" column throws, and the
    ''' exception is swallowed.
    ''' </summary>
    Sub VerificarHora()
        Try

            For Each row As DataGridViewRow In gvSangria.Rows
                gvSangria.Columns("Hora").DefaultCellStyle.Format = "HH:mm:ss"

            Next
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Totals column 7 (cash) of every sangria row. A DBNull or text cell throws, and the empty
    ''' Catch leaves txtDinheiro at its earlier value.
    ''' </summary>
    Sub SomaDinheriroSangria()

        Try
            Dim cellValue As Decimal
            For Each row As DataGridViewRow In gvSangria.Rows
                cellValue += row.Cells(7).Value
            Next

            ' FormatNumber rounds to two decimals and returns text, which is converted back into
            ' the Decimal before display.
            cellValue = FormatNumber(cellValue, 2)

            txtDinheiro.Text = cellValue

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same pattern as the cash sum, but over column 8, written to txtDebito.
    ''' </summary>
    Sub SomaDebitoSangria()
        Try
            Dim cellValue As Decimal
            For Each row As DataGridViewRow In gvSangria.Rows
                cellValue += row.Cells(8).Value
            Next

            cellValue = FormatNumber(cellValue, 2)

            txtDebito.Text = cellValue
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same pattern as the cash sum, but over column 9, written to txtCredito.
    ''' </summary>
    Sub SomaCreditoSangria()
        Try
            Dim cellValue As Decimal
            For Each row As DataGridViewRow In gvSangria.Rows
                cellValue += row.Cells(9).Value
            Next

            cellValue = FormatNumber(cellValue, 2)

            txtCredito.Text = cellValue
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Binds the sales grid (column 0 is the payment-type name, width 350; column 2 is its amount)
    ''' and the withdrawals grid (column 3 is the description, relabelled Despesa; column 4 is its
    ''' amount). SomaTotalCAIXA, SubtraiRetirada, FechaCAIXA and every print routine read these
    ''' indices. There is no Try, so a failed query or a narrower table throws to the caller.
    ''' </summary>
    Sub CarregaGvTela()
        Dim User As String
        User = MDIprincipal.lblIdAdmin.Text

        With TbSessaoMoviementoCaixaDataGridView
            .GridColor = Color.Red
            .CellBorderStyle = DataGridViewCellBorderStyle.None
            .BackgroundColor = Color.White
            .DefaultCellStyle.SelectionBackColor = Color.Red
            .DefaultCellStyle.SelectionForeColor = Color.Yellow
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .AllowUserToResizeColumns = False
            .RowsDefaultCellStyle.BackColor = Color.Bisque
            .AlternatingRowsDefaultCellStyle.BackColor = Color.Beige
            .DataSource = cr.CarregaVendasCaixaFinal(txtdataAtual.Text, User).WelroRenTbPagamentoAuxilixarCaixa
            .Columns(0).Width = 350
            .Columns(1).Visible = False
            .Columns(2).Width = 100
        End With

        With TbRetiradaCaixaDataGridView
            .DataSource = cr.CarregaRetiradaCaixaFinal(txtdataAtual.Text, User).WelroRenTbRetiradaCaixa
            .Columns(0).Visible = False
            .Columns(1).Visible = False
            .Columns(2).Visible = False
            .Columns(3).Width = 350
            .Columns(3).HeaderText = "Despesa"
            .Columns(4).Width = 100
            .Columns(5).Visible = False
            .Columns(6).Visible = False
            .Columns(7).Visible = False
        End With

        ' The sums run right after binding so the boxes match the freshly loaded rows.
        Call SomaTotalCAIXA()
        Call SubtraiRetirada()


    End Sub
    ''' <summary>
    ''' Only totals column 4 of the withdrawals into txtretirada, formatted with two decimals. The
    ''' subtraction itself happens in SomaTotalGeral. A bad cell leaves txtretirada at its earlier
    ''' text.
    ''' </summary>
    Sub SubtraiRetirada()
        Try
            Dim totalRetiradas As Decimal
            For Each row As DataGridViewRow In TbRetiradaCaixaDataGridView.Rows
                totalRetiradas += row.Cells(4).Value
            Next
            txtretirada.Text = FormatNumber(totalRetiradas, 2)
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Writes the raw Decimal sum without FormatNumber. For example, rows 150,00 and 49,90 show
    ''' 199,90. The LostFocus handler applies two-decimal formatting later.
    ''' </summary>
    Sub SomaTotalCAIXA()
        Try

            Dim totalListBox1 As Decimal ' Armazena o valor total
            ' Loop através das linhas
            For Each row As DataGridViewRow In TbSessaoMoviementoCaixaDataGridView.Rows

                ' Column 2 holds the amount for each payment type. A DBNull or text cell throws,
                ' and the Catch reports it and disables closing, leaving the previous total on screen.
                totalListBox1 += row.Cells(2).Value

            Next
            txtTotalCaixa.Text = totalListBox1
        Catch ex As Exception
            Me.Button1.Enabled = False
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Fechamento")
        End Try
    End Sub
    ''' <summary>
    ''' Looks up the register's opening balance for the date, the reference and the user. All three
    ''' outputs are read from the g* fields of the same Configuracoes instance, so they are valid
    ''' only after BuscaSaldoInicialporDATA returns.
    ''' </summary>
    Sub BuscaSaldoInicial()
        Dim DataAtualString As String
        Dim SaldoAnterior As String, FechamentoNumNomeCaixa As String
        Dim FlagDoCaixa As Boolean, FechamentoStatus As String
        Dim config As Configuracoes

        config = New Configuracoes

        DataAtualString = txtdataAtual.Text
        ' The date is sent without slashes, so dd/MM/yyyy becomes ddMMyyyy.
        DataAtualString = Replace(DataAtualString, "/", "")

        Dim data2 As String
        data2 = DataAtualString

        Dim referencia As Integer
        referencia = MDIprincipal.lblReferenciaCaixa.Text
        Dim User As String
        User = MDIprincipal.lblIdAdmin.Text
        FlagDoCaixa = config.BuscaSaldoInicialporDATA(data2, referencia, User)
        SaldoAnterior = config.gSaldoAnterior
        FechamentoNumNomeCaixa = config.gidNumeroNomeCaixa
        FechamentoStatus = config.gFechaFlgStatusCaixa

        ' lblIdNumero keeps the register id that FechaCAIXA later sends when it closes the
        ' register.
        lblIdNumero.Text = FechamentoNumNomeCaixa

        Me.txtsaldoInicial.Text = SaldoAnterior

        ' An empty status means no opening record was found. Closing is disabled and the boxes are
        ' zeroed.
        If FechamentoStatus = "" Then
            Me.Button1.Enabled = False
            Me.TotalGeralCAIXA.Text = "0,00"
            Me.txtsaldoInicial.Text = "0,00"
            Me.txtTotalCaixa.Text = "0,00"
            Me.txtdataAtual.Text = "Caixa Ainda Não Foi Aberto"
            MsgBox("Caixa Ainda Não Foi Aberto", MsgBoxStyle.Exclamation, "Fechamento")
        End If
        ' "True" is the status text that FechaCAIXA writes, so a register already closed today
        ' cannot be closed again from here. Any other status, including the empty one above, falls
        ' to the Else branch. In the empty case that branch recomputes 0,00 + 0,00 − withdrawals,
        ' so 80,00 withdrawn shows −80,00 in TotalGeralCAIXA.
        If FechamentoStatus = "True" Then
            Me.Button1.Enabled = False
            MsgBox("Caixa já foi Fechado", MsgBoxStyle.Exclamation, "Fechamento")
            Call SomaTotalGeral()
        Else
            Try
                ' Only this branch swallows parse errors. The call in the "True" branch lets them
                ' reach the caller.
                Call SomaTotalGeral()
            Catch ex As Exception

            End Try
        End If

    End Sub
    ''' <summary>
    ''' Computes the opening balance plus sales minus withdrawals, all parsed from the boxes with
    ''' the current culture. For example, 100,00 + 500,00 − 80,00 gives 520,00. Empty or non-numeric
    ''' text throws InvalidCastException.
    ''' </summary>
    Sub SomaTotalGeral()
        Dim SaldoInicial As Decimal
        Dim TotalVendas As Decimal
        Dim Retiradas As Decimal
        Dim TotalGeral As Decimal

        SaldoInicial = txtsaldoInicial.Text
        TotalVendas = txtTotalCaixa.Text
        Retiradas = txtretirada.Text
        TotalGeral = SaldoInicial + TotalVendas - Retiradas

        TotalGeralCAIXA.Text = TotalGeral

    End Sub

    Private Sub FillByporDataToolStripButton_Click(sender As Object, e As EventArgs)
        Dim data As Date
        Dim referencia As Integer
        referencia = MDIprincipal.lblReferenciaCaixa.Text
        Try

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub VendaspordataToolStripButton_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Leaves the screen without recording anything.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Dispose()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Button1 is disabled when the register is unopened or already closed, or when SomaTotalCAIXA
    ''' fails, and Button3 re-enables it. The preview is shown first, and FechaCAIXA runs whether
    ''' the user prints from it or just closes it.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim id As Integer

        If MsgBox("Deseja Fechar o Caixa ?", MsgBoxStyle.YesNo, "Fechamento") = MsgBoxResult.Yes Then

            Call Imprimir_Fechamento()
            Call FechaCAIXA()


            Me.Dispose()
            Me.Hide()

        End If

    End Sub

    ''' <summary>
    ''' Fetches the company for the user. Only the nickname is kept, in APELIDO.
    ''' </summary>
    Sub CarregaEmpresa()
        Dim Config As Configuracoes
        Dim retorno As String
        Dim Number As String
        Dim User As String

        User = MDIprincipal.lblIdAdmin.Text
        Config = New Configuracoes

        Number = "True"
        retorno = Config.BuscaEmpresa(User)

        APELIDO = Config.gApelidoEmpresa

    End Sub

    ''' <summary>
    ''' Closes the register in four steps. It marks the register closed, creates or updates today's
    ''' monthly summary row, shows the success message, then sends each payment-type total to
    ''' mandaAdminSYS. Dates come from Now(), not from txtdataAtual, so the closing is recorded
    ''' under the current day.
    ''' </summary>
    Sub FechaCAIXA()
        Dim id As String, Data As String, hora As String, descricao As String
        Dim FlgStatus As String, retorno As String
        Dim config As Configuracoes
        config = New Configuracoes
        Dim User As String


        Dim TotalVendas, SaldoInicial, Retirada, Total, User3 As String

        id = lblIdNumero.Text
        Data = FormatDateTime(Now(), DateFormat.ShortDate)
        hora = FormatDateTime(Now(), DateFormat.ShortTime)
        descricao = TotalGeralCAIXA.Text
        ' Assigning the Boolean True to a String stores the text "True", which is the value
        ' BuscaSaldoInicial tests to detect a closed register.
        FlgStatus = True
        User = MDIprincipal.lblIdAdmin.Text
        retorno = config.FechaCAixa(id, Data, hora, descricao, FlgStatus, User)

        ' fechamento Fechamento
        TotalVendas = txtTotalCaixa.Text
        SaldoInicial = txtsaldoInicial.Text
        Retirada = txtretirada.Text
        Total = TotalGeralCAIXA.Text
        User3 = MDIprincipal.lblUser.Text
        Dim banco As Boolean
        Dim FechamentoMensal As Boolean
        Dim IdFechamento As String
        ' gFechamentoIdNumero is meaningful only after this lookup. It is the id of the existing
        ' monthly row, and the update branch uses it.
        FechamentoMensal = config.BuscaFechamentoMensal(Data, User)
        IdFechamento = config.gFechamentoIdNumero
        If FechamentoMensal = False Then

            banco = config.CadastraFechamentoMensal(Data, TotalVendas, SaldoInicial, Retirada, Total, User3, User)
        Else
            banco = config.AtualizaFechamentoMensal(IdFechamento, Data, TotalVendas, SaldoInicial, Retirada, Total, User3, User)
        End If

        ' retorno is a String converted implicitly to Boolean here, so any text other than a
        ' boolean literal throws to Button1_Click.
        If retorno Then
            MsgBox("Caixa Computado com Sucesso !", MsgBoxStyle.Exclamation, "Fechamento Diário")
        End If

        ' Uses sales-grid column 0 as the payment name and column 2 as the amount. The first cell
        ' that fails to convert stops the loop, and the remaining rows are skipped silently.
        Try
            Dim nome As String, Valor As Decimal

            For Each row As DataGridViewRow In TbSessaoMoviementoCaixaDataGridView.Rows
                nome = row.Cells(0).Value
                Valor = row.Cells(2).Value
                Call mandaAdminSYS(nome, Valor)
            Next
        Catch ex As Exception

        End Try


    End Sub
    ''' <summary>
    ''' Builds the title "Caixa - &lt;date&gt; - &lt;type&gt;"; for a row named Dinheiro, the title
    ''' ends in "- Dinheiro". Parsing txtdataAtual into a Date throws when it holds the not-opened
    ''' message, and FechaCAIXA's loop Catch absorbs that.
    ''' </summary>
    Sub mandaAdminSYS(ByVal TipoPagamento As String, ByVal Valor As Decimal)
        Dim config As Configuracoes
        config = New Configuracoes
        Dim FlgStatus As String, Data As Date
        Dim titulo As String, descricao As String, tipo As String
        Dim TipoLancamento As String

        FlgStatus = "Aberto"
        Data = txtdataAtual.Text
        titulo = "Caixa" & " - " & Data & " - " & TipoPagamento
        descricao = TipoPagamento
        tipo = "Caixa Diario"
        TipoLancamento = TipoPagamento

        Dim User As String = "VENDAS"
        Dim Idcontador1 As String = "125.2", Idcontador2 As String = "214"

    End Sub
    ''' <summary>
    ''' Sets RelatorioTitulo for Relatorio, then shows a modal, maximized preview at 100% zoom. The
    ''' preview renders the document, and printing from the dialog renders it again. Each pass
    ''' starts with BeginPrint, whose reset of the row flags is what lets the rows appear on both
    ''' passes.
    ''' </summary>
    Private Sub Imprimir_Fechamento()
        Try

            Dim usuario As String
            usuario = MDIprincipal.lblRespNomeCaixa.Text

            RelatorioTitulo = "Fechamento - Caixa: " & usuario

            Dim docToPrint As New System.Drawing.Printing.PrintDocument
            AddHandler docToPrint.PrintPage, AddressOf Relatorio
            AddHandler docToPrint.BeginPrint, AddressOf Inicio_Impressao

            Dim VisPrevia As New PrintPreviewDialog
            With VisPrevia
                .Document = docToPrint
                .WindowState = FormWindowState.Maximized
                .PrintPreviewControl.Zoom = 1
                .Text = RelatorioTitulo
                .ShowDialog()
            End With
            VisPrevia.Dispose()
            docToPrint.Dispose()

        Catch Ex As Exception
            MsgBox(Ex.Message.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' The pagination state is shared by Relatorio and RelatorioCaixa, so the two reports must not
    ''' run at the same time. LinhaAtual restarts at 0 on every page.
    ''' </summary>
    Private LinhasPorPagina As Single = 0
    Private PosicaoDaLinha As Single = 0
    Private LinhaAtual As Integer = 0
    Private PaginaActual As Integer = 0
    Private CanetaDaImpressora As New System.Drawing.Pen(Drawing.Color.Black, 1)
    Private FonteNegrito As New System.Drawing.Font("Arial", 9, Drawing.FontStyle.Bold)
    Private FontePeldavio As New System.Drawing.Font("Arial", 7, Drawing.FontStyle.Regular)
    Private FonteTitulo As New System.Drawing.Font("Arial", 15, Drawing.FontStyle.Bold)
    Private FonteRodape As New System.Drawing.Font("Arial", 7)
    Private FonteNormal As New System.Drawing.Font("Arial", 9)
    ''' <summary>
    ''' Only this font's height is used, as the vertical step between report rows.
    ''' </summary>
    Private EspacoEntreLinhas As New System.Drawing.Font("Arial", 15)
    Private RelatorioTitulo As String

    ''' <summary>
    ''' Clears the per-row printed flag that the page handler keeps in the Tag of cell 0. Under late
    ''' binding, Not 0 is true, so every row counts as not yet printed.
    ''' </summary>
    Private Sub Inicio_Impressao(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs)

        For Each row As DataGridViewRow In TbSessaoMoviementoCaixaDataGridView.Rows
            row.Cells(0).Tag = 0
        Next
        PaginaActual = 1

    End Sub
    ''' <summary>
    ''' Draws one page. The footer rule, the print time and the page number sit just below the
    ''' bottom margin; the header rule is at y 60, the title and date at y 80, and the gray
    ''' column-header box at y 135. Then come the unprinted rows and the summary block.
    ''' </summary>
    Private Sub Relatorio(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)

        Dim margem_top As Single = e.MarginBounds.Top
        Dim margem_right As Single = e.MarginBounds.Right
        Dim margem_bottom As Single = e.MarginBounds.Bottom
        Dim margem_left As Single = e.MarginBounds.Left

        LinhaAtual = 0

        e.Graphics.DrawLine(CanetaDaImpressora, margem_left - 40, margem_bottom + 15, margem_right + 20, margem_bottom + 15)
        e.Graphics.DrawString("Impresso em " & DateTime.Now.ToString, FonteRodape, System.Drawing.Brushes.Black, margem_right - 135, margem_bottom + 20, New System.Drawing.StringFormat())
        e.Graphics.DrawString("Página : " & PaginaActual, FonteRodape, System.Drawing.Brushes.Black, margem_left + 270, margem_bottom + 20, New System.Drawing.StringFormat())
        e.Graphics.DrawString("WelroRen - Peldavio Solution", FontePeldavio, System.Drawing.Brushes.Black, 600, 50, New System.Drawing.StringFormat())

        e.Graphics.DrawLine(CanetaDaImpressora, margem_left - 40, 60, margem_right + 20, 60)

        e.Graphics.DrawString(RelatorioTitulo.ToString, FonteTitulo, System.Drawing.Brushes.Blue, margem_left, 80, New System.Drawing.StringFormat())

        e.Graphics.DrawString(txtdataAtual.Text, FonteTitulo, System.Drawing.Brushes.Blue, 450, 80, New System.Drawing.StringFormat())
        Dim cor As New SolidBrush(Color.LightGray)
        Dim rettangulo As New System.Drawing.Rectangle(margem_left - 40, 135, margem_right - 40, 30)
        Dim regione As New Region(rettangulo)
        e.Graphics.FillRegion(cor, regione)
        e.Graphics.DrawRectangle(CanetaDaImpressora, margem_left - 40, 135, margem_right - 40, 30)

        e.Graphics.DrawString("Tipo Pagamento", FonteNegrito, Brushes.Black, margem_left - 35, 142, New StringFormat())
        e.Graphics.DrawString("Valor", FonteNegrito, Brushes.Black, margem_left + 600, 142, New StringFormat())

        ' The row limit is the margin height divided by the normal font height, minus 30. For
        ' example, 900 units divided by about 14.4 gives 62.5, and 62.5 − 30 = 32.5 rows.
        LinhasPorPagina = e.MarginBounds.Height / FonteNormal.GetHeight(e.Graphics) - 30
        ' Utiliza o controlo ( DataGridView ) para obter a informação. Percorre cada uma das linhas .

        For Each linha As DataGridViewRow In TbSessaoMoviementoCaixaDataGridView.Rows
            ' The body runs at most once per row because it sets the row's Tag to True, so it acts
            ' as an If. When LinhaAtual reaches the limit, the remaining rows keep their cleared
            ' flag for a later page.
            While LinhaAtual < LinhasPorPagina AndAlso Not linha.Cells(0).Tag
                ' Row y equals the top margin plus the row index times the 15-point font height.
                ' Text is drawn 70 units lower and the rule 65 units lower.
                PosicaoDaLinha = margem_top + (LinhaAtual * EspacoEntreLinhas.GetHeight(e.Graphics))
                e.Graphics.DrawLine(CanetaDaImpressora, margem_left - 40, PosicaoDaLinha + 65, margem_right + 20, PosicaoDaLinha + 65)
                e.Graphics.DrawString(linha.Cells(0).Value.ToString(), FonteNormal, System.Drawing.Brushes.Black, margem_left - 35, PosicaoDaLinha + 70, New System.Drawing.StringFormat())
                e.Graphics.DrawString(linha.Cells(2).Value.ToString(), FonteNormal, System.Drawing.Brushes.Black, margem_left + 600, PosicaoDaLinha + 70, New System.Drawing.StringFormat())


                e.Graphics.DrawLine(CanetaDaImpressora, margem_left - 40, PosicaoDaLinha + 65, margem_right + 20, PosicaoDaLinha + 65)

                LinhaAtual += 1
                linha.Cells(0).Tag = True
            End While
        Next
        ' The summary starts 90 units below the last row drawn. PosicaoDaLinha is a field, so on a
        ' page with no rows it keeps its value from the previous page or print.
        PosicaoDaLinha += 40
        PosicaoDaLinha += 50
        e.Graphics.DrawString(" Resumo ", FonteTitulo, Brushes.Blue, margem_left + 250, PosicaoDaLinha + 70, New StringFormat())

        PosicaoDaLinha += 40
        e.Graphics.DrawString("Total Vendas    ", FonteNormal, Brushes.Black, (margem_left - 35), PosicaoDaLinha + 70, New StringFormat())
        e.Graphics.DrawString(txtTotalCaixa.Text, FonteNormal, Brushes.Black, margem_left + 600, PosicaoDaLinha + 70, New StringFormat())

        PosicaoDaLinha += 20
        e.Graphics.DrawString("Saldo Inicial   ", FonteNormal, Brushes.Black, margem_left - 35, PosicaoDaLinha + 70, New StringFormat())
        e.Graphics.DrawString(txtsaldoInicial.Text, FonteNormal, Brushes.Black, margem_left + 600, PosicaoDaLinha + 70, New StringFormat())
        e.Graphics.DrawLine(CanetaDaImpressora, margem_left - 40, PosicaoDaLinha + 65, margem_right + 20, PosicaoDaLinha + 65)

        PosicaoDaLinha += 20
        e.Graphics.DrawString("Retiradas  ", FonteNormal, Brushes.Black, margem_left - 35, PosicaoDaLinha + 70, New StringFormat())
        e.Graphics.DrawString(txtretirada.Text, FonteNormal, Brushes.Black, margem_left + 600, PosicaoDaLinha + 70, New StringFormat())
        e.Graphics.DrawLine(CanetaDaImpressora, margem_left - 40, PosicaoDaLinha + 65, margem_right + 20, PosicaoDaLinha + 65)

        PosicaoDaLinha += 20
        e.Graphics.DrawString("Total Caixa:    ", FonteNegrito, Brushes.Black, (margem_left - 35), PosicaoDaLinha + 70, New StringFormat())
        e.Graphics.DrawString(TotalGeralCAIXA.Text, FonteNegrito, Brushes.Black, margem_left + 600, PosicaoDaLinha + 70, New StringFormat())


        e.Graphics.DrawLine(CanetaDaImpressora, margem_left - 40, PosicaoDaLinha + 65, margem_right + 20, PosicaoDaLinha + 65)


        PaginaActual += 1


        ' The comparison is strict. With a 32.5 limit, the loop stops at 33 rows, and 33 > 32.5
        ' requests another page. The summary block is drawn on every page.
        If LinhaAtual > LinhasPorPagina Then
            e.HasMorePages = True
        Else
            e.HasMorePages = False
        End If
    End Sub

    ''' <summary>
    ''' Reloads the sales, withdrawals and balance for the current text of txtdataAtual. Button1 is
    ''' enabled first so that BuscaSaldoInicial can disable it again. The sangria grid is not
    ''' reloaded.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Dim data As Date
        Dim referencia As Integer
        referencia = MDIprincipal.lblReferenciaCaixa.Text
        Me.Button1.Enabled = True
        Call CarregaGvTela()
        Try

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        Call SomaTotalCAIXA()
        Call SubtraiRetirada()
        Call BuscaSaldoInicial()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' Shows the same preview as closing, without recording anything.
        Call Imprimir_Fechamento()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Call ImprimeCaixa()
    End Sub
    ''' <summary>
    ''' Prints the compact layout straight to the default printer. Print() runs BeginPrint and then
    ''' PrintPage synchronously, and the dialog is only assigned the document and title, never
    ''' shown. Errors raised while printing reach the Catch and are shown.
    ''' </summary>
    Sub ImprimeCaixa()
        Try

            Dim usuario As String
            usuario = MDIprincipal.lblRespNomeCaixa.Text

            RelatorioTitulo = "Fechamento - Caixa: " & usuario

            Dim docToPrint As New System.Drawing.Printing.PrintDocument
            AddHandler docToPrint.PrintPage, AddressOf RelatorioCaixa
            AddHandler docToPrint.BeginPrint, AddressOf Inicio_ImpressaoCaixa

            Dim VisPrevia As New PrintPreviewDialog
            With VisPrevia
                .Document = docToPrint

                .Text = RelatorioTitulo
                docToPrint.Print()
            End With

        Catch Ex As Exception
            MsgBox(Ex.Message.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Resets the same Tag flags and page counter as Inicio_Impressao, for the compact layout.
    ''' </summary>
    Private Sub Inicio_ImpressaoCaixa(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs)

        For Each row As DataGridViewRow In TbSessaoMoviementoCaixaDataGridView.Rows
            row.Cells(0).Tag = 0
        Next
        PaginaActual = 1

    End Sub
    ''' <summary>
    ''' Uses fixed coordinates instead of the page margins. Names are at x 10 and amounts at x 180,
    ''' with the first row at y 180 and 15 units per row. For example, three rows occupy y 180, 195
    ''' and 210; the summary heading is at 245, the totals at 265 to 310, the dotted line at 325 and
    ''' the footer lines at 345 and 355.
    ''' </summary>
    Private Sub RelatorioCaixa(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)

        Dim margem_top As Single = 0
        Dim margem_right As Single = 0
        Dim margem_bottom As Single = 0
        Dim margem_left As Single = 0
        Dim PosicaoDaLinha As Single = 0
        Dim HeightLinha As Single = 0
        Dim WidthLinha As Single = 0
        Dim CanetaCheque As New System.Drawing.Pen(Drawing.Color.Black, 2)

        LinhaAtual = 0

        Dim EmpresaNome As String

        EmpresaNome = MDIprincipal.lblNomeEmpresa.Text

        e.Graphics.DrawString(" *****  Fechamento  *****", New System.Drawing.Font("Calibri", 15, Drawing.FontStyle.Bold), System.Drawing.Brushes.Black, margem_bottom + 16, 80)
        e.Graphics.DrawString("Data Fechamento:" & txtdataAtual.Text, FontePeldavio, System.Drawing.Brushes.Blue, 60, 110, New System.Drawing.StringFormat())

        e.Graphics.DrawString("Tipo Pagamento", FonteNegrito, Brushes.Black, 10, 142, New StringFormat())
        e.Graphics.DrawString("Valor", FonteNegrito, Brushes.Black, 180, 142, New StringFormat())

        ' Despite its name, margem_top here holds the row limit, computed with the same formula as
        ' LinhasPorPagina.
        margem_top = e.MarginBounds.Height / FonteNormal.GetHeight(e.Graphics) - 30

        Dim QuebraX As Integer = 180

        ' Utiliza o controlo ( DataGridView ) para obter a informação. Percorre cada uma das linhas .

        For Each linha As DataGridViewRow In TbSessaoMoviementoCaixaDataGridView.Rows
            ' As in Relatorio, setting Tag to True makes the loop body run once per row, up to the
            ' limit.
            While LinhaAtual < margem_top AndAlso Not linha.Cells(0).Tag
                PosicaoDaLinha = margem_left + (LinhaAtual * EspacoEntreLinhas.GetHeight(e.Graphics))

                e.Graphics.DrawString(linha.Cells(2).Value.ToString(), FonteNormal, System.Drawing.Brushes.Black, 180, QuebraX, New System.Drawing.StringFormat())
                e.Graphics.DrawString(linha.Cells(0).Value.ToString(), FonteNormal, System.Drawing.Brushes.Black, 10, QuebraX, New System.Drawing.StringFormat())

                QuebraX = QuebraX + 15

                LinhaAtual += 1
                linha.Cells(0).Tag = True
            End While
        Next
        QuebraX = QuebraX + 20

        e.Graphics.DrawString(" *****  Resumo  *****", FonteNormal, System.Drawing.Brushes.Black, 40, QuebraX + 0)
        QuebraX = QuebraX + 20

        e.Graphics.DrawString("Total Vendas    ", FonteNormal, Brushes.Black, 10, QuebraX, New StringFormat())
        e.Graphics.DrawString(txtTotalCaixa.Text, FonteNormal, Brushes.Black, 180, QuebraX, New StringFormat())
        QuebraX = QuebraX + 15
        e.Graphics.DrawString("Saldo Inicial   ", FonteNormal, Brushes.Black, 10, QuebraX, New StringFormat())
        e.Graphics.DrawString(txtsaldoInicial.Text, FonteNormal, Brushes.Black, 180, QuebraX, New StringFormat())
        QuebraX = QuebraX + 15
        e.Graphics.DrawString("Retiradas  ", FonteNormal, Brushes.Black, 10, QuebraX, New StringFormat())
        e.Graphics.DrawString(txtretirada.Text, FonteNormal, Brushes.Black, 180, QuebraX, New StringFormat())
        QuebraX = QuebraX + 15
        e.Graphics.DrawString("Valor Geral:    ", FonteNormal, Brushes.Black, 10, QuebraX, New StringFormat())
        e.Graphics.DrawString(TotalGeralCAIXA.Text, FonteNormal, Brushes.Black, 180, QuebraX, New StringFormat())
        QuebraX = QuebraX + 15

        PaginaActual += 1
        e.Graphics.DrawString(".............................................", New System.Drawing.Font("Calibri", 16, Drawing.FontStyle.Bold), System.Drawing.Brushes.Black, 1, QuebraX)
        QuebraX = QuebraX + 20
        e.Graphics.DrawString("WelroRen - Peldavio Solution", FontePeldavio, System.Drawing.Brushes.Black, 60, QuebraX, New System.Drawing.StringFormat())

        QuebraX = QuebraX + 10
        e.Graphics.DrawString("www.peldavio.example", FonteRodape, System.Drawing.Brushes.Black, 70, QuebraX, New System.Drawing.StringFormat())

        ' HasMorePages uses the same strict comparison against the possibly fractional limit as in
        ' Relatorio.
        If LinhaAtual > margem_top Then
            e.HasMorePages = True
        Else
            e.HasMorePages = False
        End If


    End Sub

    ''' <summary>
    ''' Sends the closing receipt to the thermal printer one piece at a time. Any exception stops
    ''' the receipt partway through and shows its message.
    ''' </summary>
    Sub ImprimeCupom()
        Dim savedest As String
        Dim serial As String, EnderecoEmpresa As String
        Dim banco As Boolean
        Dim Cidade As String
        Dim Telefone As String
        Dim QuebraEmColunas() As Integer = {20, 130, 250}
        Dim impressao As Boolean
        Try
            Dim count As Integer
            Dim key As String, price As String
            Dim Fechamento As String, ValorVendas As String
            Dim User As String
            Dim dataTxt As String, horaTxt As String
            count = 0
            key = "Tipo Pagamento"
            price = "Valor"

            Dim table2 As String
            ' Builds tab-separated text, with a header and then one "name, value" line per row,
            ' and shows it in txtCupom. A DBNull cell fails the String conversion, which aborts
            ' the method before anything is sent to the printer.
            table2 = "Tipo Pagamento" & vbTab & "Valor" & vbTab & vbNewLine
            For Each row As DataGridViewRow In TbSessaoMoviementoCaixaDataGridView.Rows
                count = count + 1
                Fechamento = row.Cells(0).Value
                ValorVendas = row.Cells(2).Value
                table2 = table2 & Fechamento & vbTab & ValorVendas & vbTab & vbNewLine
            Next
            txtCupom.Text = table2

            Dim retornoCupom As Boolean
            Dim caminho As String, local As String

            Dim NomeEmitente As String

            dataTxt = FormatDateTime(Now(), DateFormat.ShortDate)
            horaTxt = Format(Now(), "hh:mm:ss")

            Dim config As Configuracoes
            config = New Configuracoes
            Dim retorno As String
            Dim Number As String
            Dim User2 As String

            User2 = MDIprincipal.lblIdAdmin.Text
            Number = "True"
            ' BuscaEmpresa fills the g* company fields read below, so it must be called before
            ' they are read.
            retorno = config.BuscaEmpresa(User2)

            Dim CNPJ As String
            Dim IE As String
            Dim IM As String
            Dim Nome As String
            Dim endereco As String
            Dim bairro As String
            Dim cidade2 As String
            Dim cep As String
            Dim uf As String
            Dim telefone2 As String
            Dim inscricao As String
            Dim inscricaoMunicipal As String
            Dim NomeEmpresa As String
            Dim Nome2Empresa As String
            Dim CidadeEmpresa As String
            Dim CepEmpresa As String
            Dim BairroEmpresa As String
            Dim UFEmpresa As String
            Dim TelefoneEmpresa As String

            Nome = config.gNomeEmpresa
            endereco = config.genderecoEmpresa
            bairro = config.gBairroEmpresa
            cidade2 = config.gCidadeEmpresa
            cep = config.gCepEmpresa
            uf = config.gUFEmpresa
            ' VB names are case-insensitive, so this writes the Telefone variable declared at the
            ' top of the method, and that value is printed on the phone line below.
            telefone = config.gtelefoneEmpresa

            Dim admin As String


            admin = MDIprincipal.lblUser.Text


            Dim texto As String
            texto = txtCupom.Text


            Dim DataEmissao As String
            Dim HoraEmissao As String
            Dim SaldoInicial As String
            Dim Retiradas As String
            Dim TotalVendas2 As String


            Dim valor As String
            ' Each call sends one string, including the library's inline tags. Every return code
            ' overwrites DARUMA.iRetorno, so only the last call's code remains there.
            valor = "<s>" + Nome + "</s>"

            DARUMA.iRetorno = DARUMA.iImprimirTexto_DUAL_DarumaFramework(valor, 0)

            valor = "<ce></ce>"
            DARUMA.iRetorno = DARUMA.iImprimirTexto_DUAL_DarumaFramework(valor, 0)

            valor = "Telefone: " + telefone
            DARUMA.iRetorno = DARUMA.iImprimirTexto_DUAL_DarumaFramework(valor, 0)

            valor = "<ce><tc>.</tc></ce>"
            DARUMA.iRetorno = DARUMA.iImprimirTexto_DUAL_DarumaFramework(valor, 0)

            Dim count2 As Integer

            Dim Valor1 As String
            Dim Valor2 As String

            count2 = 0

            valor = "Tipo de Pagamentos:"
            DARUMA.iRetorno = DARUMA.iImprimirTexto_DUAL_DarumaFramework(valor, 0)
            ' Prints one "name - value" line per sales row, each followed by a separator line. The
            ' + operator concatenates here because both operands are strings.
            For Each row As DataGridViewRow In TbSessaoMoviementoCaixaDataGridView.Rows
                count2 = count2 + 1

                Valor1 = row.Cells(0).Value
                Valor2 = row.Cells(2).Value


                valor = Valor1 + "   -   " + Valor2
                DARUMA.iRetorno = DARUMA.iImprimirTexto_DUAL_DarumaFramework(valor, 0)
                valor = "<ce><tc>.</tc></ce>"
                DARUMA.iRetorno = DARUMA.iImprimirTexto_DUAL_DarumaFramework(valor, 0)

            Next

            Dim count3 As Integer
            count3 = 0
            valor = "Retiradas:"
            DARUMA.iRetorno = DARUMA.iImprimirTexto_DUAL_DarumaFramework(valor, 0)
            ' These three amounts are the box texts as they stand, so they reflect the latest sums
            ' and the LostFocus formatting.
            SaldoInicial = txtsaldoInicial.Text
            Retiradas = txtretirada.Text
            TotalVendas2 = txtTotalCaixa.Text


            valor = "Saldo Inicial"
            DARUMA.iRetorno = DARUMA.iImprimirTexto_DUAL_DarumaFramework(valor, 0)
            DARUMA.iRetorno = DARUMA.iImprimirTexto_DUAL_DarumaFramework(SaldoInicial, 0)
            valor = "<ce><tc>.</tc></ce>"
            DARUMA.iRetorno = DARUMA.iImprimirTexto_DUAL_DarumaFramework(valor, 0)

            valor = "Retiradas"
            DARUMA.iRetorno = DARUMA.iImprimirTexto_DUAL_DarumaFramework(valor, 0)
            DARUMA.iRetorno = DARUMA.iImprimirTexto_DUAL_DarumaFramework(Retiradas, 0)
            valor = "<ce><tc>.</tc></ce>"
            DARUMA.iRetorno = DARUMA.iImprimirTexto_DUAL_DarumaFramework(valor, 0)

            valor = "Total de Vendas"
            DARUMA.iRetorno = DARUMA.iImprimirTexto_DUAL_DarumaFramework(valor, 0)
            ' This amount is txtTotalCaixa, the sales total.
            DARUMA.iRetorno = DARUMA.iImprimirTexto_DUAL_DarumaFramework(TotalVendas2, 0)


            valor = "<ce>Desenvolvido por Peldavio Informática Ltda.</ce>"
            DARUMA.iRetorno = DARUMA.iImprimirTexto_DUAL_DarumaFramework(valor, 0)
            valor = "<ce>www.peldavio.example</ce>"
            DARUMA.iRetorno = DARUMA.iImprimirTexto_DUAL_DarumaFramework(valor, 0)
            valor = "<ce><e>Obrigado!</ce></e>"
            DARUMA.iRetorno = DARUMA.iImprimirTexto_DUAL_DarumaFramework(valor, 0)

            valor = "<ce><tc>-</tc></ce><sl>2</sl>"
            DARUMA.iRetorno = DARUMA.iImprimirTexto_DUAL_DarumaFramework(valor, 0)
            valor = "<gui></gui>"
            DARUMA.iRetorno = DARUMA.iImprimirTexto_DUAL_DarumaFramework(valor, 0)

            ' The drawer opens only if every call above finished without an exception.
            DARUMA.iAcionarGaveta_DUAL_DarumaFramework()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Fechamento")
        End Try


    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        ' Prints the thermal receipt without recording the closing.
        Call ImprimeCupom()
    End Sub

    Private Sub txtTotalCaixa_LostFocus(sender As Object, e As EventArgs) Handles txtTotalCaixa.LostFocus
        ' Reformats with two decimals, so 199,9 becomes 199,90. Non-numeric text throws inside
        ' this event handler.
        txtTotalCaixa.Text = FormatNumber(txtTotalCaixa.Text, 2)
    End Sub

    Private Sub txtTotalCaixa_TextChanged(sender As Object, e As EventArgs) Handles txtTotalCaixa.TextChanged

    End Sub
End Class
