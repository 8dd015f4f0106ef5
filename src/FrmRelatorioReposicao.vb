' Shows a stock replenishment grid (GV) for the administrator whose id is in
' MDIprincipal.lblIdAdmin, totals two of its columns into text boxes, prints it through a print
' preview, and e-mails the selected rows. carregaGV and Button3_Click bind the data and then run
' the summing methods, which read cells that GV already holds. Printing uses each row's
' Cells(0).Tag as a printed flag: Inicio_Impressao sets every flag to 0, and Relatorio prints
' unflagged rows page by page, setting each flag to 1. Button2_Click gathers the selected rows
' into txtCompra, then DisparaNetMail asks for a recipient, wraps the text in HTML and sends it
' over SMTP, closing the form when the send succeeds.
Imports System.Net
Imports System.Net.Mail
Public Class FrmRelatorioReposicao
    ''' <summary>
    ''' Shared by loading, filtering and the connection check before sending; CarregaEmpresa creates
    ''' its own instance instead.
    ''' </summary>
    Dim CR As New Configuracoes
    Dim RelatorioTitulo As String
    ''' <summary>
    ''' LinhasPorPagina is recomputed on every page, and LinhaAtual is reset to 0 at the start of
    ''' each page so that row positions restart below the header.
    ''' </summary>
    Dim LinhasPorPagina As Single = 0
    Dim PosicaoDaLinha As Single = 0
    Dim LinhaAtual As Integer = 0
    Dim PaginaActual As Integer = 0
    Dim CanetaDaImpressora As New Pen(Color.Black, 1)
    Dim FontePeldavio As New Font("Arial", 7, FontStyle.Regular)
    Dim FonteNegrito As New Font("Arial", 9, FontStyle.Bold)
    Dim FonteTitulo As New Font("Arial", 15, System.Drawing.FontStyle.Bold)
    Dim FonteRodape As New Font("Arial", 7)
    Dim FonteNormal As New Font("Arial", 7)
    ''' <summary>
    ''' Used only for its height, which sets the vertical pitch between printed rows.
    ''' </summary>
    Dim EspacoEntreLinhas As New Font("Arial", 15)
    ''' <summary>
    ''' Set by CarregaEmpresa and read straight afterwards by DisparaNetMail.
    ''' </summary>
    Dim APELIDO As String


    Private Sub FrmRelatorioReposicao_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        carregaGV()
    End Sub
    ''' <summary>
    ''' The column setup uses indexes 1 to 4 and leaves column 0 alone, because Button2_Click reads
    ''' that column as the selection flag and printing keeps its Tag.
    ''' </summary>
    Sub carregaGV()
        Dim CodigoAdministrador As String = MDIprincipal.lblIdAdmin.Text
        With GV
            .DataSource = CR.NovoRelatorioReposicao(CodigoAdministrador).WelroRenVwEstoqueProdutosJuntos
            .Columns(1).HeaderText = "Produto"
            .Columns(1).Width = 300
            .Columns(2).HeaderText = "Quat."
            .Columns(2).Width = 80
            .Columns(3).HeaderText = "Categoria"
            .Columns(3).Width = 150
            .Columns(4).HeaderText = "CodigoBarras"
            .Columns(4).Width = 200
        End With
        ' somaQuantidadePrecoCusto must run first, because it fills cell 6, which
        ' SomaColunaEstoque then adds up.
        somaQuantidadePrecoCusto()
        SomaColunaEstoque()
        SomaQuantidadeNumero()

    End Sub
    ''' <summary>
    ''' Multiplies cell 2 by cell 3 and writes the product into cell 6. For example, 4 and 2.5 give
    ''' 10. CInt rounds a fractional quantity first. A value that fails to convert ends the loop at
    ''' that row, and later rows keep their old cell 6.
    ''' </summary>
    Sub somaQuantidadePrecoCusto()
        Dim vr As Decimal
        Dim xQuantidadeReal As Integer
        Dim xPrecoReal As Decimal
        Dim xTotal As Decimal
        Dim DataGV As DataGridViewRow
        Try
            For Each DataGV In GV.Rows
                xQuantidadeReal = CInt(DataGV.Cells(2).Value)
                xPrecoReal = CDec(DataGV.Cells(3).Value)
                xTotal = xQuantidadeReal * xPrecoReal
                DataGV.Cells(6).Value = xTotal
            Next
        Catch EX As Exception
        End Try
    End Sub
    ''' <summary>
    ''' TextBox2 is rewritten after each row, so if a conversion fails partway it shows the partial
    ''' sum. With no rows it is never touched.
    ''' </summary>
    Sub SomaQuantidadeNumero()

        Dim xDados As DataGridViewRow
        Dim xCampoTotal As Decimal
        Dim xCampo As Decimal
        Dim Total As Decimal
        Try
            For Each xDados In GV.Rows
                xCampo = xDados.Cells(2).Value
                Total = Total + xCampo
                TextBox2.Text = Total

            Next

        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Adds up cell 6 as filled by somaQuantidadePrecoCusto. TextBox1 is updated per row, like
    ''' TextBox2.
    ''' </summary>
    Sub SomaColunaEstoque()
        Dim xDados As DataGridViewRow
        Dim xCampoTotal As Decimal
        Dim xCampo As Decimal
        Dim Total As Decimal
        Try
            For Each xDados In GV.Rows
                xCampo = xDados.Cells(6).Value
                Total = Total + xCampo
                TextBox1.Text = Total

            Next

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Builds a new PrintDocument on every call and attaches the handlers. ShowDialog blocks until
    ''' the preview closes, and then both objects are disposed. The preview renders the pages by
    ''' raising BeginPrint and then PrintPage repeatedly, and printing from the preview raises them
    ''' again.
    ''' </summary>
    Private Sub Imprimir_Fornecedores()
        Try
            RelatorioTitulo = "Quantidade de Estoque"
            Dim DocumentoParaImprimir As New System.Drawing.Printing.PrintDocument()
            'Atribuimos eventos ao DocumentoParaImprimir
            AddHandler DocumentoParaImprimir.PrintPage, AddressOf Relatorio
            AddHandler DocumentoParaImprimir.BeginPrint, AddressOf Inicio_Impressao
            ' Crio um PrintPreviewDialog  
            Dim PreDoc As New PrintPreviewDialog
            With PreDoc
                .Document = DocumentoParaImprimir
                .WindowState = FormWindowState.Maximized
                .PrintPreviewControl.Zoom = 1
                .Text = (RelatorioTitulo)
                .ShowDialog()
            End With
            PreDoc.Dispose()
            DocumentoParaImprimir.Dispose()
        Catch ex As Exception
            MsgBox(ex.Message.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Without this reset, a second rendering (printing after the preview) would find every row
    ''' already flagged and produce header-only pages.
    ''' </summary>
    Private Sub Inicio_Impressao(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs)

        Dim DataGV As DataGridViewRow

        For Each DataGV In GV.Rows
            DataGV.Cells(0).Tag = 0

        Next
        PaginaActual = 1

    End Sub

    ''' <summary>
    ''' Draws the header on every page, then places up to LinhasPorPagina unflagged rows below it.
    ''' Because the flags stay on the rows between calls, each call continues where the previous
    ''' page stopped.
    ''' </summary>
    Private Sub Relatorio(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        'Determinar a area imprimivel da página, e armazenamo-la nestas variáveis
        Dim LimiteSuperior As Single = e.MarginBounds.Top
        Dim LimiteDireito As Single = e.MarginBounds.Right
        Dim LimiteInferior As Single = e.MarginBounds.Bottom
        Dim LimiteEsquerdo As Single = e.MarginBounds.Left
        'Inicio a Impressão por definir a LinhaActual a 0 para indicar que nessa página nada foi impresso ainda
        LinhaAtual = 0

        'Titulo da empresa 2
        e.Graphics.DrawLine(CanetaDaImpressora, LimiteEsquerdo - 40, LimiteInferior + 15, LimiteDireito + 20, LimiteInferior + 15)
        e.Graphics.DrawString("WelroRen - Peldavio Solution", FontePeldavio, Brushes.Black, 600, 50, New StringFormat)
        e.Graphics.DrawLine(CanetaDaImpressora, LimiteEsquerdo - 40, 60, LimiteDireito + 20, 60)

        'Titulo do relatorio
        e.Graphics.DrawString(RelatorioTitulo.ToString, FonteTitulo, Brushes.Blue, LimiteEsquerdo, 80, New StringFormat)

        Dim MeuBrush As New SolidBrush(Color.LightGray)
        ' The third argument is a width, not a right edge. With left 100 and right 750, the box
        ' starts at 60 and is 710 wide, ending at 770, which matches the rules drawn to
        ' LimiteDireito + 20.
        Dim Desenho As New Rectangle(LimiteEsquerdo - 40, 135, LimiteDireito - 40, 30)
        Dim RegiaoRec As New Region(Desenho)
        e.Graphics.FillRegion(MeuBrush, RegiaoRec)
        RegiaoRec.Dispose()
        MeuBrush.Dispose()
        e.Graphics.DrawRectangle(CanetaDaImpressora, LimiteEsquerdo - 40, 135, LimiteDireito - 40, 30)

        ' The x offsets here match the ones used for each row's cells, so the headings sit above
        ' their columns.
        e.Graphics.DrawString("Produto", FonteNegrito, Brushes.Black, LimiteEsquerdo - 35, 142, New StringFormat)
        e.Graphics.DrawString("Quant", FonteNegrito, Brushes.Black, LimiteEsquerdo + 250, 142, New StringFormat)
        e.Graphics.DrawString("Categoria", FonteNegrito, Brushes.Black, LimiteEsquerdo + 300, 142, New StringFormat)
        e.Graphics.DrawString("CodigoBarras", FonteNegrito, Brushes.Black, LimiteEsquerdo + 500, 142, New StringFormat)

        ' Rows per page come from the 15pt line spacing, after reserving 30 lines of the 7pt font.
        ' For example, a margin height of 900, a 7pt height of 11 and a spacing of 24 give
        ' (900 - 330) / 24 ≈ 23.8, so rows 0 to 23 fit.
        LinhasPorPagina = (e.MarginBounds.Height - 30 * FonteNormal.GetHeight(e.Graphics)) / EspacoEntreLinhas.GetHeight(e.Graphics)

        ' Rows left over when a page fills keep Tag 0, so the check below requests another page
        ' and the next call starts from them.
        For Each DataGV As DataGridViewRow In GV.Rows
            ' Acts as an If: the body sets the row's Tag to 1, so each row runs it at most once.
            ' The comparison depends on late binding of the Object Tag to 0.
            While LinhaAtual < LinhasPorPagina AndAlso DataGV.Cells(0).Tag = 0
                'Calculate the y co-ordinate of this line of text
                PosicaoDaLinha = LimiteSuperior + (LinhaAtual * EspacoEntreLinhas.GetHeight(e.Graphics))
                ' For example, top margin 100, pitch 24 and LinhaAtual 2 give a y of 148, a rule
                ' at 213 and text at 218, which clears the grey header box that ends at 165.
                e.Graphics.DrawLine(CanetaDaImpressora, LimiteEsquerdo - 40, PosicaoDaLinha + 65, LimiteDireito + 20, PosicaoDaLinha + 65)
                e.Graphics.DrawString(DataGV.Cells(1).Value.ToString, FonteNormal, Brushes.Black, LimiteEsquerdo - 35, PosicaoDaLinha + 70, New StringFormat)
                e.Graphics.DrawString(DataGV.Cells(2).Value.ToString, FonteNormal, Brushes.Black, LimiteEsquerdo + 250, PosicaoDaLinha + 70, New StringFormat)
                e.Graphics.DrawString(DataGV.Cells(3).Value.ToString, FonteNormal, Brushes.Black, LimiteEsquerdo + 300, PosicaoDaLinha + 70, New StringFormat)
                e.Graphics.DrawString(DataGV.Cells(4).Value.ToString, FonteNormal, Brushes.Black, LimiteEsquerdo + 500, PosicaoDaLinha + 70, New StringFormat)
                e.Graphics.DrawLine(CanetaDaImpressora, LimiteEsquerdo - 40, PosicaoDaLinha + 65, LimiteDireito + 20, PosicaoDaLinha + 65)
                LinhaAtual += 1
                'Stop ao codigo executado nesta iteração
                DataGV.Cells(0).Tag = 1
            End While
        Next
        'Avanço para a próxima pagina
        PaginaActual += 1
        'Determino se existem mais ou não páginas para imprimir
        ' Another page is requested only while some row is still unprinted (Tag 0).
        e.HasMorePages = False
        For Each DataGV As DataGridViewRow In GV.Rows
            If DataGV.Cells(0).Tag = 0 Then e.HasMorePages = True
        Next
    End Sub
    ''' <summary>
    ''' Opens the print preview of the current grid contents.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Imprimir_Fornecedores()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dispose()
        Close()
    End Sub

    ''' <summary>
    ''' Appends every selected row to txtCompra and then starts the send. Because the text is never
    ''' cleared here, a cancelled or failed send followed by another click repeats the earlier rows.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            Dim Produto, Categoria, CodigoBarras, quantidade As String
            Dim selecionar As String
            For Each linha As DataGridViewRow In GV.Rows
                selecionar = linha.Cells(0).Value
                ' An empty cell becomes "False" so that the If below converts a string to a
                ' Boolean. Text such as "True" or "False" converts, and other text throws, which
                ' the Catch reports.
                If (selecionar = "") Then selecionar = False
                If (selecionar) Then
                    Produto = linha.Cells(1).Value
                    quantidade = linha.Cells(2).Value
                    Categoria = linha.Cells(3).Value
                    CodigoBarras = linha.Cells(4).Value
                    txtCompra.Text = txtCompra.Text & "Produto: - " & Produto & vbCrLf & "CodigoBarras " & CodigoBarras & vbCrLf & "Quantidade: " & quantidade & vbCrLf & "Categoria: " & Categoria & vbCrLf & "-------------------------------------------------------------------- " & vbCrLf

                End If
            Next
            ' Runs even when no row was selected, so the mail body may hold nothing from the grid.
            DisparaNetMail()

        Catch ex As Exception
            MsgBox(ex.Message.ToString)
        End Try

    End Sub


    ''' <summary>
    ''' BuscaEmpresa must run before gApelidoEmpresa is read, because the nickname is taken from
    ''' that instance after the lookup.
    ''' </summary>
    Sub CarregaEmpresa()
        Dim BE As New Configuracoes
        Dim ativou As String = "True"
        Dim idAdmin As String = MDIprincipal.lblIdAdmin.Text
        Dim existeEmpresa As String = BE.BuscaEmpresa(idAdmin)
        APELIDO = BE.gApelidoEmpresa
    End Sub

    ''' <summary>
    ''' Converts txtCompra into an HTML mail, asks for the recipient and sends it. Exceptions raised
    ''' before the send try, such as a malformed address, propagate to Button2_Click, which shows
    ''' them.
    ''' </summary>
    Sub DisparaNetMail()
        Dim mail As New MailMessage()
        Dim destinatario As String
        Dim rodape, cabecalho As String
        Dim Nome_Empresa As String
        Dim user As String


        Dim mensagem As String = txtCompra.Text
        ' The body is sent as HTML, so line breaks must become <br> to stay visible.
        mensagem = mensagem.Replace(vbNewLine, "<br>")

        '---carregando empresa e pegando apelido
        CarregaEmpresa()
        Nome_Empresa = APELIDO
        user = MDIprincipal.lblUser.Text

        rodape = "http://www.empresa.example/mailbag/rodape.png"
        cabecalho = "http://www.empresa.example/toponews/news.jpg"

        ' Set so that accented text such as "Reposição" is encoded consistently in the subject and
        ' body.
        mail.SubjectEncoding = System.Text.Encoding.GetEncoding("ISO-8859-1")
        mail.BodyEncoding = System.Text.Encoding.GetEncoding("ISO-8859-1")

        ' Cancel returns an empty string, which ends the send with no message.
        destinatario = InputBox("Digite o Email para Reposição", "Reposição Estoque")
        ' Trimming makes an input of only spaces count as empty, which also ends the send.
        destinatario = destinatario.Trim
        If destinatario = "" Then Exit Sub


        mail.From = New MailAddress("welroren@empresa.example")
        ' MailAddress throws a FormatException for text that is not an address, and the exception
        ' reaches Button2_Click's MsgBox.
        mail.To.Add(New MailAddress(destinatario))
        mail.Subject = "Reposição de Estoque"
        mail.IsBodyHtml = True
        ' The company nickname appears twice (under the heading and in the last row), with the
        ' converted request text and the current user between them.
        mail.Body = "<html>" & _
                          "<head>" & _
                          vbTab & "<title>Untitled</title>" & _
                          "</head>" & _
                           "<body bgcolor=Black>" & _
                            "<table width=790 align= center  cellspacing= 0  cellpadding= 0  border= 0 >" & _
                            "<tr>" & _
                            vbTab & "<td bgcolor=white><img src= http://www.empresa.example/logo/BarraWelroren.jpg  border= 0 ><br><br></td>" & _
                            "</tr>" & _
                            "<tr>" & _
                            vbTab & "<td align= center bgcolor=white width=90%><Font face=verdana size=2><h1>Relatorio de Reposição<br></FONT></h1>" & _
                            "<Font face=verdana size=1> " & "Empresa: " & Nome_Empresa & _
                            "</FONT><br><br></td>" & _
                            "</tr>" & _
                            "<tr>" & _
                            vbTab & "<td bgcolor=white width=90%><Font face=verdana size=1>" & mensagem & "</td>" & _
                            "</tr>" & _
                            "<tr>" & _
                            vbTab & "<td bgcolor=white><Font face=verdana size=1>Usuario Responsável: " & user & "</td>" & _
                            "</tr>" & _
                            "<tr>" & _
                            vbTab & "<td bgcolor=white width=90%><Font face=verdana size=1>" & "Empresa: " & Nome_Empresa & " </td>" & _
                            "</tr>" & _
                            "<tr>" & _
                            vbTab & "<td bgcolor=white><img src= http://www.empresa.example/logo/BarraWelrorenBAIXO.jpg  border= 0 ><br><br></td>" & _
                            "</tr>" & _
                            "</table>" & _
                            "</body>" & _
                           "</html>"

        ' Plain SMTP on port 25 with the account credentials set below.
        Dim smtp As New SmtpClient()
        smtp.Host = "smtp.empresa.example"
        smtp.Port = 25

        smtp.UseDefaultCredentials = True
        Dim credenciais As New System.Net.NetworkCredential("welroren@empresa.example", "<SENHA_SMTP>")
        smtp.Credentials = credenciais
        'Verificando se existe uma conexão de internet
        Dim sentido As Boolean = CR.ExisteConexaoInternet()
        ' The send is attempted only when CR reports a connection. Otherwise the user is warned
        ' and txtCompra is left as it is.
        If sentido = True Then
            ' Any send failure is shown to the user: the form stays open and txtCompra keeps the
            ' request text.
            Try
                'Enviando Email
                smtp.Send(mail)
                ' Clearing the text before closing means nothing carries over if this form
                ' instance is reused.
                txtCompra.Text = ""
                Dispose()
                Close()

            Catch ex As Exception
                MsgBox(ex.Message.ToString)
            End Try

        Else
            MsgBox("Conexao de Internet foi interrompida", MsgBoxStyle.Exclamation, "Conexao de Internet")

        End If

    End Sub

    ''' <summary>
    ''' Filters by the product name in TextBox3, then repeats the same column setup and summing
    ''' order as carregaGV, so the totals match the filtered rows.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim nomeProduto As String
        nomeProduto = TextBox3.Text
        Dim CodigoAdministrador As String = MDIprincipal.lblIdAdmin.Text
        With GV
            .DataSource = CR.NovoRelatorioReposicaoPORNOME(nomeProduto, CodigoAdministrador).WelroRenVwEstoqueProdutosJuntos

            .Columns(1).HeaderText = "Produto"
            .Columns(1).Width = 300
            .Columns(2).HeaderText = "Quat."
            .Columns(2).Width = 80
            .Columns(3).HeaderText = "Categoria"
            .Columns(3).Width = 150

            .Columns(4).HeaderText = "CodigoBarras"
            .Columns(4).Width = 200

        End With
        somaQuantidadePrecoCusto()
        SomaColunaEstoque()
        SomaQuantidadeNumero()

    End Sub
End Class
