' Records a promissory note for a selected client, creates a matching open receivable, and prints
' the note as two copies on one page through a print preview. On load the client and
' chart-of-accounts combo boxes are filled through Configuracoes, and the next document number is
' shown; picking a client fills the CPF box. Saving runs CadastraRecibo, which on success calls
' CadastraContasReveber and then refreshes the number. Printing wires Relatorio as the PrintPage
' handler, which draws every field straight from the current control text and spells the amount in
' Portuguese words through NumeroToExtenso, getInteger and getDecimal. Every data call is keyed by
' the admin id read from MDIprincipal.lblIdAdmin.
Imports System.Drawing.Printing

Public Class FrmNotaPromissoria

    Private RelatorioTitulo As String

    Private LinhasPorPagina As Single = 0
    Private PosicaoDaLinha As Single = 0
    ''' <summary>
    ''' Reset to 0 at the start of each Relatorio call.
    ''' </summary>
    Private LinhaAtual As Integer = 0
    Private PaginaActual As Integer = 0
    ''' <summary>
    ''' One 1-point black pen shared by every rectangle and rule drawn in Relatorio.
    ''' </summary>
    Private CanetaDaImpressora As New Pen(Color.Black, 1.0F)

    'FORMATAÇÃO DA ESCRITA
    Private FonteNegrito As New Font("Arial", 9, FontStyle.Bold)
    Private FontePeldavio As New Font("Arial", 7, FontStyle.Regular)
    Private FonteNegritoMenor As New Font("Arial", 7, FontStyle.Bold)
    Private FonteTitulo As New Font("Arial", 15, FontStyle.Bold)
    Private FonteRodape As New Font("Arial", 7)
    Private FonteNormal As New Font("Arial", 9)
    Private EspacoEntreLinhas As New Font("Arial", 15)

    ''' <summary>
    ''' The discount gets a comma-decimal default, matching the culture FormatNumber uses on the
    ''' value fields, before the combos and the document number load.
    ''' </summary>
    Private Sub FrmNotaPromissoria_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        txtDesconto.Text = "0,00"
        cARREGA()
        CarregaCodigo()

    End Sub
    ''' <summary>
    ''' Both combos use the name column as value and display member, so the rest of the form works
    ''' from the names in .Text rather than from ids; the CPF lookup and both saves pass the client
    ''' name. Binding the client list can raise SelectedValueChanged, which loads the CPF of the
    ''' first client.
    ''' </summary>
    Public Sub cARREGA()

        Dim Codadmin = MDIprincipal.lblIdAdmin.Text
        Dim buscatodoscliente As New Configuracoes ' CONECTA COM O DATA SET
        cboCliente.DataSource = buscatodoscliente.BuscaCliente(Codadmin).WelroRenTbCliente
        cboCliente.ValueMember = "Nome"
        cboCliente.DisplayMember = "Nome"

        cboplano.DataSource = buscatodoscliente.CarregaPlanoContas(Codadmin).WelroRenTbPlanodeContas
        cboplano.DisplayMember = "PlanodeContas"
        cboplano.ValueMember = "PlanodeContas"

    End Sub
    Public Sub CarregaCodigo()

        Dim acao As New Configuracoes
        Dim Codadmin = MDIprincipal.lblIdAdmin.Text
        ' Val reads leading digits and returns 0 for empty or non-numeric text, so with no stored
        ' note the box shows 1, and a stored "12" shows 13.
        Dim Codigocli7 As Integer = Val(acao.UltimoRegistroNotaPromissoria(Codadmin))
        ' The next number is the last stored one plus 1. It is read at load and again after each
        ' successful save, and is only displayed and printed, not passed to CadastraNotaPROMISSORIA.
        txtNumeroDocumento.Text = Codigocli7 + 1

    End Sub


    ''' <summary>
    ''' The lookup must run before preclientecpf is read, because that property is filled on the
    ''' same Configuracoes instance by buscaClientePorNomeCPF.
    ''' </summary>
    Public Sub carregaCPFCLIENTE()

        Dim Codadmin = MDIprincipal.lblIdAdmin.Text
        Dim idcli As String = cboCliente.Text

        Dim cpfcliente As New Configuracoes
        cpfcliente.buscaClientePorNomeCPF(idcli, Codadmin)
        TXTCPF.Text = cpfcliente.preclientecpf

    End Sub

    ''' <summary>
    ''' Builds an open receivable from the form's fields: the due date comes from txtData, the
    ''' payment method is fixed to "Boleto" and the document type to "Recibo".
    ''' </summary>
    Public Sub CadastraContasReveber()

        'Dados da Conta a Receber - Tabela TbContasAReceber 

        'CADASTRA NA TABELA TbContasAReceber (RECEBIMENTOS DIVERSOS) OS DADOS CORRESPONDENTES
        Dim VencimentoR As Date
        Dim Cliente, MeioPagamento, PlanoDeContas, TipoDeDocumento, Valor As String
        Dim Tipo As String = "Aberto"
        ' The implicit String-to-Date conversion throws here when txtData does not hold a date,
        ' before anything is sent to PlanoRecebimento.
        VencimentoR = txtData.Text
        ' The "N.Pr - " prefix marks receivables created from this screen by their client text.
        Cliente = "N.Pr - " + cboCliente.Text
        MeioPagamento = "Boleto"
        PlanoDeContas = cboplano.Text
        TipoDeDocumento = "Recibo"
        Valor = txtVALOR.Text
        PlanoDeContas = cboplano.Text
        TipoDeDocumento = "Recibo"
        Valor = txtVALOR.Text
        Dim Plano As String = cboplano.Text
        Dim modos As String
        Dim carrega As New Configuracoes
        Dim Controle As Boolean
        Dim Codadmin = MDIprincipal.lblIdAdmin.Text


        'CADASTRO NA TABELA TbContasAReceber
        Controle = carrega.PlanoRecebimento(VencimentoR, Cliente, MeioPagamento, PlanoDeContas, TipoDeDocumento, Valor, Codadmin)
        ' A refusal only shows a message; the note saved just before by CadastraRecibo stays
        ' recorded.
        If Controle = False Then
            MsgBox("Cadastro da Conta a Receber Recusado!", MsgBoxStyle.Exclamation, "Cadastro")
        End If

    End Sub

    ''' <summary>
    ''' Sends the raw text of the form fields to CadastraNotaPROMISSORIA; on success the receivable
    ''' is created and the next number is read again, so the shown number advances only after a
    ''' saved note.
    ''' </summary>
    Public Sub CadastraRecibo()

        'Recebe os dados para
        Dim Cliente = cboCliente.Text
        Dim Mes = cboMes.Text
        Dim Descricao = txtDescrição.Text
        Dim Data = txtData.Text
        Dim Desconto = txtDesconto.Text
        Dim Valor = txtVALOR.Text

        Dim Controle As Boolean
        Dim carrega As New Configuracoes

        'Cadastro dos dados no Banco de Dados
        Dim Codadmin = MDIprincipal.lblIdAdmin.Text
        Controle = carrega.CadastraNotaPROMISSORIA(Cliente, Mes, Descricao, Data, Desconto, Valor, Codadmin)

        'Verifica Cadastro foi feito com sucesso
        If Controle = True Then
            MsgBox("Cadastro Realizado com Sucesso!", MsgBoxStyle.Exclamation, "Cadastro")
            ' The receivable's own result is checked and reported inside CadastraContasReveber.
            CadastraContasReveber()
            CarregaCodigo()
        Else
            MsgBox("Cadastro Recusado!", MsgBoxStyle.Exclamation, "Cadastro")
        End If

    End Sub


    ''' <summary>
    ''' The PrintPage and BeginPrint handlers are attached before the preview is shown, because the
    ''' preview renders pages by raising PrintPage. Both Using blocks dispose the dialog and the
    ''' document once ShowDialog returns.
    ''' </summary>
    Private Sub Imprimir_Fornecedores()
        Try

            Using doc As New PrintDocument
            AddHandler doc.PrintPage, New PrintPageEventHandler(AddressOf Relatorio)
            AddHandler doc.BeginPrint, New PrintEventHandler(AddressOf Inicio_Impressao)

            '*******
            ' exibe
            '*******
            Using pre As New PrintPreviewDialog
            With pre
                .Document = doc
                .WindowState = FormWindowState.Maximized
                ' A zoom of 1 shows the page at 100%.
                .PrintPreviewControl.Zoom = 1
                .Text = RelatorioTitulo
                .ShowDialog()
            End With
            End Using
            End Using

        Catch ex As Exception
            ' Any exception raised in this block is reported only as a message box.
            MsgBox(ex.Message.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Called once per print job before the first page; it changes no state.
    ''' </summary>
    Private Sub Inicio_Impressao(ByVal sender As Object, ByVal e As PrintEventArgs)

    End Sub

    ''' <summary>
    ''' Draws a single page and never sets HasMorePages. Coordinates are page units, hundredths of
    ''' an inch by default. Two identical copies are stacked, the first marked "Via Cedente" and the
    ''' second "Via Sacado", by moving the cursor PosicaoY down; only the margins place the top rule
    ''' and the footer.
    ''' </summary>
    Private Sub Relatorio(ByVal sender As Object, ByVal e As PrintPageEventArgs)


        Dim TopoMargem As Single = e.MarginBounds.Top
        ' Topo da Página
        Dim AlturaMargem As Single = e.MarginBounds.Right
        ' Margem Alta
        Dim BaseMargem As Single = e.MarginBounds.Bottom
        ' Margem Inferior
        Dim PosicaoMargem As Single = e.MarginBounds.Left
        'Esquerda da Página
        LinhaAtual = 0


        'CABEÇALHO

        e.Graphics.DrawString("Software peldavio - Peldavio Solution", FontePeldavio, Brushes.Black, 590, 50, New StringFormat())

        ' The header rule reaches 50 units past both margins: with default 100-unit margins on a
        ' Letter page, MarginBounds runs from 100 to 750, so the rule spans x = 50 to 800.
        e.Graphics.DrawLine(CanetaDaImpressora, PosicaoMargem - 50, 60, AlturaMargem + 50, 60)

        ' The logo is read from disk on every page and disposed straight after drawing;
        ' Image.FromFile throws FileNotFoundException when the file is absent.
        Using logo As Image = Image.FromFile("C:\LogoSYS\Recibo.jpg")
            e.Graphics.DrawImage(logo, 50, 50)
        End Using

        ' PosicaoY is the running top of the current row, and Pontos is the width of the rectangle
        ' being drawn.
        Dim PosicaoY As Single = 200
        ' 241.66 is about a third of the 725-unit row, so the three boxes drawn from x = 50 with
        ' widths 241.66, 483.32 and 724.98 share the left edge, and their right edges split the
        ' row into three columns whose labels sit at x = 50, 300 and 535.
        Dim Pontos As Single = 241.66

        ' Title row of the first copy, y = 200 to 230; its label at y = 205 sits inside it.
        e.Graphics.DrawRectangle(CanetaDaImpressora, 50, PosicaoY, 725, 30) 'RETANGULO NO PDF Recibo
        PosicaoY += 30
        e.Graphics.DrawString("1º Via", FonteNegrito, Brushes.Black, 360, 205, New StringFormat())
        e.Graphics.DrawRectangle(CanetaDaImpressora, 50, PosicaoY, 725, 30)
        e.Graphics.DrawString("Sacado:", FonteNegritoMenor, Brushes.Black, 50, PosicaoY, New StringFormat())

        e.Graphics.DrawString(cboCliente.Text, FonteNormal, Brushes.Black, 50, PosicaoY + 13, New StringFormat())

        ' A 485-wide box inside the full row puts a divider at x = 535, where the CPF/CNPJ label
        ' starts.
        e.Graphics.DrawRectangle(CanetaDaImpressora, 50, PosicaoY, 485, 30)
        e.Graphics.DrawString("CPF/CNPJ:", FonteNegritoMenor, Brushes.Black, 535, PosicaoY, New StringFormat())
        e.Graphics.DrawString(TXTCPF.Text, FonteNormal, Brushes.Black, 535, PosicaoY + 13, New StringFormat())

        PosicaoY += 30
        e.Graphics.DrawRectangle(CanetaDaImpressora, 50, PosicaoY, Pontos, 30)
        e.Graphics.DrawString("Mès", FonteNegritoMenor, Brushes.Black, 50, PosicaoY, New StringFormat())
        e.Graphics.DrawString(cboMes.Text, FonteNormal, Brushes.Black, 50, PosicaoY + 13, New StringFormat())
        Pontos += 241.66
        e.Graphics.DrawRectangle(CanetaDaImpressora, 50, PosicaoY, Pontos, 30)
        e.Graphics.DrawString("Num.Doc:", FonteNegritoMenor, Brushes.Black, 300, PosicaoY, New StringFormat())
        e.Graphics.DrawString(txtNumeroDocumento.Text, FonteNormal, Brushes.Black, 300, PosicaoY + 13, New StringFormat())

        Pontos += 241.66
        e.Graphics.DrawRectangle(CanetaDaImpressora, 50, PosicaoY, Pontos, 30)
        e.Graphics.DrawString("Vencimento:", FonteNegritoMenor, Brushes.Black, 535, PosicaoY, New StringFormat())
        e.Graphics.DrawString(txtData.Text, FonteNormal, Brushes.Black, 535, PosicaoY + 13, New StringFormat())


        'CORPO
        Dim descrt As String = txtDescrição.Text
        descrt = descrt.Replace(vbCrLf, vbCrLf)
        PosicaoY += 30
        Pontos = 725
        ' The description is drawn from a point rather than into a rectangle, so it breaks only at
        ' line breaks in the text itself.
        e.Graphics.DrawRectangle(CanetaDaImpressora, 50, PosicaoY, Pontos, 70)
        e.Graphics.DrawString("Descrição:", FonteNegritoMenor, Brushes.Black, 50, PosicaoY, New StringFormat())
        e.Graphics.DrawString(descrt, FonteNormal, Brushes.Black, 50, PosicaoY + 13, New StringFormat())

        PosicaoY += 70
        ' 362.5 is half of 725, so the half box and the full box drawn next divide the row at x =
        ' 412.5, just left of the "Valor:" label at 420.
        Pontos = 362.5
        e.Graphics.DrawRectangle(CanetaDaImpressora, 50, PosicaoY, Pontos, 30)
        e.Graphics.DrawString("Desconto:", FonteNegritoMenor, Brushes.Black, 50, PosicaoY, New StringFormat())
        e.Graphics.DrawString(txtDesconto.Text, FonteNormal, Brushes.Black, 50, PosicaoY + 13, New StringFormat())

        Pontos += 362.5
        e.Graphics.DrawRectangle(CanetaDaImpressora, 50, PosicaoY, Pontos, 30)
        e.Graphics.DrawString("Valor:", FonteNegritoMenor, Brushes.Black, 420, PosicaoY, New StringFormat())
        e.Graphics.DrawString(txtVALOR.Text, FonteNormal, Brushes.Black, 420, PosicaoY + 13, New StringFormat())

        Dim Valorr As String = txtVALOR.Text
        Dim resExt As String
        If (Valorr = String.Empty) Then
            MsgBox("Informe um valor válido. Ex: 123.456.258,99")
        Else

            ' Valorr is converted implicitly to Decimal with the current culture, so "1.234,56" is
            ' read as 1234.56. Text that does not convert throws here, not inside the function's
            ' Try, and is caught below so the line prints blank.
            Try
                resExt = NumeroToExtenso(Valorr)
            Catch ex As InvalidCastException
                resExt = ""
            End Try

        End If

        ' At this point the first copy has advanced from 200 through 230, 260, 290 and 360 to 390.
        PosicaoY += 30
        e.Graphics.DrawRectangle(CanetaDaImpressora, 50, PosicaoY, 725, 30)
        e.Graphics.DrawString("Valor por Extenso:", FonteNegritoMenor, Brushes.Black, 50, PosicaoY, New StringFormat())
        e.Graphics.DrawString(resExt, FonteNormal, Brushes.Black, 50, PosicaoY + 13, New StringFormat())
#Region "ESPAÇO PARA DESTAQUE"
        PosicaoY += 30
        ' A small box aligned to the right edge, x = 590 to 775, names this copy.
        e.Graphics.DrawRectangle(CanetaDaImpressora, 590, PosicaoY, 185, 30)
        e.Graphics.DrawString("Via Cedente", FonteNormal, Brushes.Black, 640, PosicaoY + 8, New StringFormat())
        PosicaoY += 30


        PosicaoY += 80
        ' A horizontal rule at y = 530 separates the two copies.
        e.Graphics.DrawLine(CanetaDaImpressora, 50, PosicaoY, 780, PosicaoY)

        'FIM DO CABEÇALHO


        '2 via

        PosicaoY += 40


        Using logo2 As Image = Image.FromFile("C:\LogoSYS\Recibo.jpg")
            e.Graphics.DrawImage(logo2, 50, PosicaoY)
        End Using

        'PARA DESCER E ADICIONAR O PROXIMO LOGO ABAIXO
        PosicaoY += 150

        e.Graphics.DrawRectangle(CanetaDaImpressora, 50, PosicaoY, 725, 30) 'RETANGULO NO PDF Recibo
        PosicaoY += 30
        ' PosicaoY has already moved to the next row, so subtracting 25 puts the label 5 units
        ' below the title row's top, the same offset as "1º Via" at 205 in the first copy.
        e.Graphics.DrawString("2º Via", FonteNegrito, Brushes.Black, 360, PosicaoY - 25, New StringFormat())
        e.Graphics.DrawRectangle(CanetaDaImpressora, 50, PosicaoY, 725, 30)
        e.Graphics.DrawString("Nome Cliente:", FonteNegritoMenor, Brushes.Black, 50, PosicaoY, New StringFormat())

        e.Graphics.DrawString(cboCliente.Text, FonteNormal, Brushes.Black, 50, PosicaoY + 13, New StringFormat())


        e.Graphics.DrawRectangle(CanetaDaImpressora, 50, PosicaoY, 485, 30)
        e.Graphics.DrawString("CPF/CNPJ:", FonteNegritoMenor, Brushes.Black, 535, PosicaoY, New StringFormat())
        e.Graphics.DrawString(TXTCPF.Text, FonteNormal, Brushes.Black, 535, PosicaoY + 13, New StringFormat())

        PosicaoY += 30
        ' Pontos is still 725 from the first copy's Valor row, so the second copy draws its three
        ' boxes widest first (725, then 483.34, then 241.68) and ends with the same column
        ' dividers as the first copy.
        e.Graphics.DrawRectangle(CanetaDaImpressora, 50, PosicaoY, Pontos, 30)
        e.Graphics.DrawString("Mès:", FonteNegritoMenor, Brushes.Black, 50, PosicaoY, New StringFormat())
        e.Graphics.DrawString(cboMes.Text, FonteNormal, Brushes.Black, 50, PosicaoY + 13, New StringFormat())
        Pontos -= 241.66
        e.Graphics.DrawRectangle(CanetaDaImpressora, 50, PosicaoY, Pontos, 30)
        e.Graphics.DrawString("Num.Doc:", FonteNegritoMenor, Brushes.Black, 300, PosicaoY, New StringFormat())
        e.Graphics.DrawString(txtNumeroDocumento.Text, FonteNormal, Brushes.Black, 300, PosicaoY + 13, New StringFormat())

        Pontos -= 241.66
        e.Graphics.DrawRectangle(CanetaDaImpressora, 50, PosicaoY, Pontos, 30)
        e.Graphics.DrawString("Vencimento:", FonteNegritoMenor, Brushes.Black, 535, PosicaoY, New StringFormat())
        e.Graphics.DrawString(txtData.Text, FonteNormal, Brushes.Black, 535, PosicaoY + 13, New StringFormat())

        PosicaoY += 30
        Pontos = 725
        e.Graphics.DrawRectangle(CanetaDaImpressora, 50, PosicaoY, Pontos, 70)
        e.Graphics.DrawString("Descrição:", FonteNegritoMenor, Brushes.Black, 50, PosicaoY, New StringFormat())

        e.Graphics.DrawString(descrt, FonteNormal, Brushes.Black, 50, PosicaoY + 13, New StringFormat())

        PosicaoY += 70
        Pontos = 362.5
        e.Graphics.DrawRectangle(CanetaDaImpressora, 50, PosicaoY, Pontos, 30)
        e.Graphics.DrawString("Desconto:", FonteNegritoMenor, Brushes.Black, 50, PosicaoY, New StringFormat())
        e.Graphics.DrawString(txtDesconto.Text, FonteNormal, Brushes.Black, 50, PosicaoY + 13, New StringFormat())

        Pontos += 362.5
        e.Graphics.DrawRectangle(CanetaDaImpressora, 50, PosicaoY, Pontos, 30)
        e.Graphics.DrawString("Valor:", FonteNegritoMenor, Brushes.Black, 420, PosicaoY, New StringFormat())
        e.Graphics.DrawString(txtVALOR.Text, FonteNormal, Brushes.Black, 420, PosicaoY + 13, New StringFormat())

        ' The words are worked out again from the same Valorr, so both copies print the same text.
        If (Valorr = String.Empty) Then
            MsgBox("Informe um valor válido. Ex: 123.456.258,99")
        Else

            Try
                resExt = NumeroToExtenso(Valorr)
            Catch ex As InvalidCastException
                resExt = ""
            End Try

        End If

        PosicaoY += 30
        e.Graphics.DrawRectangle(CanetaDaImpressora, 50, PosicaoY, 725, 30)
        e.Graphics.DrawString("Valor por Extenso:", FonteNegritoMenor, Brushes.Black, 50, PosicaoY, New StringFormat())
        e.Graphics.DrawString(resExt, FonteNormal, Brushes.Black, 50, PosicaoY + 13, New StringFormat())


        PosicaoY += 30
        e.Graphics.DrawRectangle(CanetaDaImpressora, 590, PosicaoY, 185, 30)
        e.Graphics.DrawString("Via Sacado", FonteNormal, Brushes.Black, 640, PosicaoY + 8, New StringFormat())
        PosicaoY += 30

        e.Graphics.DrawLine(CanetaDaImpressora, 50, PosicaoY, 780, PosicaoY)

        PosicaoY += 50
#End Region

        ' RODAPÉ --  INICIO ************** 

        PosicaoY = BaseMargem + 20
        e.Graphics.DrawString("Protocolo de Entrega", FonteRodape, Brushes.Black, 50, PosicaoY, New StringFormat())

        PosicaoY = BaseMargem + 30
        e.Graphics.DrawLine(CanetaDaImpressora, 50, PosicaoY, 780, PosicaoY)

        PosicaoY = BaseMargem + 40
        e.Graphics.DrawString("Recebido por: " & "____________________________________________________________________________________" & "       Data: ________/________/_______", FonteRodape, Brushes.Black, 50, PosicaoY + 13, New StringFormat())

        LinhasPorPagina = e.MarginBounds.Height / FonteNormal.GetHeight(e.Graphics) - 46
        ' quantidade de linhas pagina

        Dim PosicaoY2 As Single = 190

        Dim PosicaoX2 As Single = 50

    End Sub
    ''' <summary>
    ''' Splits the amount into whole reais and cents and joins their word forms with singular or
    ''' plural wording. For example, 1234.56 gives Dec = 56 and number = 1234, and reads as "Mil,
    ''' Cento e Trinta e Quatro Reais e Cinquenta e Seis centavos", apart from spacing.
    ''' </summary>
    Public Function NumeroToExtenso(ByVal number As Decimal) As String

        Try

            ' Only an amount of exactly zero gets this text; 0.50 goes through the cents-only
            ' branch.
            If number = 0 Then
                Return "Zero Reais"
            End If

            ' Convert.ToInt32 rounds half to even, so 12.345 gives 34.5 cents and then 34.
            Dim Dec As Integer = Convert.ToInt32((number - Int(number)) * 100)

            number = Int(number)

            If Dec > 0 Then
                ' A whole part of 1 takes the singular "Real", and a whole part of 0 prints only
                ' the cents.
                Select Case number
                    Case 1
                        Return "Um Real e " + Me.getDecimal(Dec) + " centavos"
                    Case 0
                        Return Me.getDecimal(Dec) + " centavos"
                    Case Else
                        Return Me.getInteger(number) + " Reais e " + Me.getDecimal(Dec) + " centavos"
                End Select
            End If

            Select Case number
                Case 1
                    Return "Um Real"
                Case Else
                    Return Me.getInteger(number) + " Reais"
            End Select

        Catch ex As Exception
            ' Any failure while building the text yields an empty string rather than an exception.
            Return ""
        End Try

    End Function

    ''' <summary>
    ''' Spells 0 to 99 for the cents; 0 gives an empty string, and values of 100 or more reach the
    ''' final empty return.
    ''' </summary>
    Public Function getDecimal(ByVal number As Byte) As String

        Try

            Select Case number

                Case 0
                    Return ""
                Case 1 To 19

                    Dim arr() As String = _
                        {"Um", "Dois", "Três", "Quatro", "Cinco", "Seis", "Sete", "Oito", "Nove", "Dez", "Onze", _
                            "Doze", "Treze", "Quatorze", "Quinze", "Dezasseis", "Dezessete", "Dezoito", "Dezenove"}

                    ' Units are indexed from 1, so 7 reads arr(6), "Sete".
                    Return arr(number - 1) + " "

                Case 20 To 99

                    Dim arr() As String = _
                        {"Vinte", "Trinta", "Quarenta", "Cinquenta", "Sessenta", "Setenta", "Oitenta", "Noventa"}

                    If number Mod 10 = 0 Then
                        ' Tens start at twenty, so 40 \ 10 - 2 = 2 reads "Quarenta".
                        Return arr((number \ 10) - 2) + " "
                    Else
                        Return arr((number \ 10) - 2) + " e " + Me.getDecimal(number Mod 10) + " "
                    End If

            End Select

            Return ""

        Catch ex As Exception
            Return ""
        End Try

    End Function
    ''' <summary>
    ''' Recursive speller: each range takes the highest group (hundreds, thousands, millions,
    ''' billions), spells it, and recurses on the remainder. A remainder of 100 or less is joined
    ''' with " e " and a larger one with ", ".
    ''' </summary>
    Public Function getInteger(ByVal number As Decimal) As String

        Try
            number = Int(number)
            Select Case number
                ' Negative values are spelled as their absolute value with a leading "-".
                Case Is < 0
                    Return "-" + Me.getInteger(-number)
                Case 0
                    Return ""
                Case 1 To 19

                    Dim arr() As String = _
                        {"Um", "Dois", "Três", "Quatro", "Cinco", "Seis", "Sete", "Oito", "Nove", "Dez", "Onze", _
                            "Doze", "Treze", "Quatorze", "Quinze", "Dezasseis", "Dezessete", "Dezoito", "Dezenove"}


                    Return arr(number - 1) + " "

                Case 20 To 99

                    Dim arr() As String = _
                        {"Vinte", "Trinta", "Quarenta", "Cinquenta", "Sessenta", "Setenta", "Oitenta", "Noventa"}


                    If number Mod 10 = 0 Then
                        Return arr((number \ 10) - 2) + " "
                    Else
                        Return arr((number \ 10) - 2) + " e " + Me.getInteger(number Mod 10)
                    End If

                ' Exactly 100 is "Cem", while 101 to 199 use "Cento e ..." through the hundreds
                ' branch.
                Case 100
                    Return "Cem "
                Case 101 To 999

                    Dim arr() As String = {"Cento", "Duzentos", "Trezentos", "Quatrocentos", "Quinhentos", "Seiscentos", "Setecentos", "Oitocentos", "Novecentos"}

                    ' Round hundreds stand alone: 300 gives arr(2), "Trezentos".
                    If number Mod 100 = 0 Then
                        Return arr((number \ 100) - 1) + " "
                    Else
                        Return arr((number \ 100) - 1) + " e " + Me.getInteger((number Mod 100))
                    End If

                ' 1050 has remainder 50, which is 100 or less, so it reads "Mil e Cinquenta"; 1234
                ' reads "Mil, Cento e ...".
                Case 1000 To 1999

                    Select Case number Mod 1000
                        Case 0
                            Return "Mil"
                        Case Is <= 100
                            Return "Mil e " + Me.getInteger(number Mod 1000)
                        Case Else
                            Return "Mil, " + Me.getInteger(number Mod 1000)
                    End Select
                ' The thousands count is spelled recursively, so 25000 reads "Vinte e Cinco Mil".
                Case 2000 To 999999

                    Select Case number Mod 1000
                        Case 0
                            Return Me.getInteger(number \ 1000) + "Mil"
                        Case Is <= 100
                            Return Me.getInteger(number \ 1000) + "Mil e " + Me.getInteger(number Mod 1000)
                        Case Else
                            Return Me.getInteger(number \ 1000) + "Mil, " + Me.getInteger(number Mod 1000)
                    End Select


                ' Exactly one million is the fixed "Um Milhão"; other values in this range spell
                ' the leading 1 recursively before "Milhão".
                Case 1000000 To 1999999

                    Select Case number Mod 1000000
                        Case 0
                            Return "Um Milhão"
                        Case Is <= 100
                            Return Me.getInteger(number \ 1000000) + "Milhão e " + Me.getInteger(number Mod 1000000)
                        Case Else
                            Return Me.getInteger(number \ 1000000) + "Milhão, " + Me.getInteger(number Mod 1000000)
                    End Select


                Case 2000000 To 999999999

                    Select Case number Mod 1000000
                        Case 0
                            Return Me.getInteger(number \ 1000000) + " Milhões"
                        Case Is <= 100
                            Return Me.getInteger(number \ 1000000) + "Milhões e " + Me.getInteger(number Mod 1000000)
                        Case Else
                            Return Me.getInteger(number \ 1000000) + "Milhões, " + Me.getInteger(number Mod 1000000)
                    End Select
                Case 1000000000 To 1999999999

                    Select Case number Mod 1000000000
                        Case 0
                            Return "Um Bilhão"
                        Case Is <= 100
                            Return Me.getInteger(number \ 1000000000) + "Bilhão e " + Me.getInteger(number Mod 1000000000)
                        Case Else
                            Return Me.getInteger(number \ 1000000000) + "Bilhão, " + Me.getInteger(number Mod 1000000000)
                    End Select
                ' Two billion and above spell the billions count recursively before "Bilhões".
                Case Else

                    Select Case number Mod 1000000000
                        Case 0
                            Return Me.getInteger(number \ 1000000000) + " Bilhões"
                        Case Is <= 100
                            Return Me.getInteger(number \ 1000000000) + "Bilhões e " + Me.getInteger(number Mod 1000000000)
                        Case Else
                            Return Me.getInteger(number \ 1000000000) + "Bilhões, " + Me.getInteger(number Mod 1000000000)
                    End Select

            End Select

            Return ""

        Catch ex As Exception
            Return ""
        End Try

    End Function


    ''' <summary>
    ''' Only empty fields are rejected; non-numeric text still reaches printing, where its words
    ''' come out blank.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        If txtVALOR.Text = "" Or txtDesconto.Text = "" Then

            MsgBox("Preencha todos os Valores", MsgBoxStyle.Exclamation, "VALIDAÇÃO")

        Else
            Imprimir_Fornecedores()
        End If
    End Sub


    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        CadastraRecibo()

    End Sub

    Private Sub cboCliente_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cboCliente.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Each change of the selected client looks its CPF up again by name.
    ''' </summary>
    Private Sub cboCliente_SelectedValueChanged(sender As System.Object, e As System.EventArgs) Handles cboCliente.SelectedValueChanged
        carregaCPFCLIENTE()
    End Sub

    Private Sub txtVALOR_LostFocus(sender As Object, e As EventArgs) Handles txtVALOR.LostFocus
        Try
            ' Reformats the value with two decimals in the current culture, for example "1234,5"
            ' becoming "1.234,50" under comma-decimal settings; text that is not a number throws,
            ' and the empty Catch leaves it as typed.
            txtVALOR.Text = FormatNumber(txtVALOR.Text, 2)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub txtVALOR_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtVALOR.TextChanged

    End Sub

    Private Sub txtDesconto_LostFocus(sender As Object, e As EventArgs) Handles txtDesconto.LostFocus
        Try
            ' Same two-decimal formatting as the value field, with unconvertible text left
            ' unchanged.
            txtDesconto.Text = FormatNumber(txtDesconto.Text, 2)
        Catch ex As Exception

        End Try
    End Sub


    Private Sub txtDesconto_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtDesconto.TextChanged
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        ' Closes the form and then disposes it, releasing its controls.
        Me.Close()
        Me.Dispose()
    End Sub
End Class
