' Lets a user issue a receipt for a client and print it. On load the form fills the client and
' chart-of-accounts combo boxes for the admin id shown on the main MDI window and proposes the
' next document number. Each change of client refills the CPF/CNPJ box. Saving stores the receipt
' through Configuracoes and, only when that succeeds, records an open receivable for it. Printing
' opens a maximized preview whose page handler draws two stacked copies of the receipt from the
' current control texts, with the amount spelled out in Portuguese by NumeroToExtenso and its
' recursive helpers getInteger and getDecimal.
Imports System.Drawing.Printing

Public Class FrmFatura
    ''' <summary>
    ''' Used as the caption of the print preview window.
    ''' </summary>
    Private RelatorioTitulo As String
    ''' <summary>
    ''' Assigned in Relatorio as the margin height divided by FonteNormal's line height, less 46.
    ''' </summary>
    Dim LinhasPorPagina As Single = 0
    Dim PosicaoDaLinha As Single = 0
    ''' <summary>
    ''' Reset to zero at the start of every page render in Relatorio.
    ''' </summary>
    Dim LinhaAtual As Integer = 0
    Dim PaginaActual As Integer = 0
    ''' <summary>
    ''' One pen, one unit wide, draws every box and rule on the receipt page.
    ''' </summary>
    Dim CanetaDaImpressora As New Pen(Color.Black, 1)
    ''' <summary>
    ''' Bold font for the "1º Via" and "2º Via" headings; FonteNegritoMenor labels each cell and
    ''' FonteNormal draws the values inside it.
    ''' </summary>
    Dim FonteNegrito As New Font("Arial", 9, FontStyle.Bold)
    Dim FontePeldavio As New Font("Arial", 7, FontStyle.Regular)
    Dim FonteNegritoMenor As New Font("Arial", 7, FontStyle.Bold)
    Dim FonteTitulo As New Font("Arial", 15, FontStyle.Bold)
    ''' <summary>
    ''' Used only for the delivery-protocol footer under the bottom margin.
    ''' </summary>
    Dim FonteRodape As New Font("Arial", 7)
    Dim FonteNormal As New Font("Arial", 9)
    Dim EspacoEntreLinhas As New Font("Arial", 15)
    Private Sub FrmFatura_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' Order matters: the discount default is set first, the combos are bound next, and binding
        ' the client list can raise SelectedValueChanged and fill the CPF box; the document number
        ' is proposed last.
        txtDesconto.Text = "0,00"
        cARREGA()
        CarregaCodigo()
    End Sub
    ''' <summary>
    ''' Proposes the last receipt number stored for this admin plus one, e.g. a last record of 41
    ''' puts "42" in the box; any exception is swallowed and the box keeps its previous text.
    ''' </summary>
    Sub CarregaCodigo()
        Dim con As New Configuracoes()
        Try
            Dim ID As String = MDIprincipal.lblIdAdmin.Text
            Dim ultm As Integer = con.UltimoRegistroRecibo(ID)
            txtNumeroDocumento.Text = (ultm + 1)
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Binds both combo boxes to tables returned for the current admin id; in each, the displayed
    ''' text and the value are the same column, so later code reads .Text and gets the client name
    ''' or plan name.
    ''' </summary>
    Sub cARREGA()
        Dim conl As New Configuracoes

        Dim ID As String = MDIprincipal.lblIdAdmin.Text
        cboCliente.DataSource = conl.BuscaCliente(ID).WelroRenTbCliente
        cboCliente.ValueMember = "Nome"
        cboCliente.DisplayMember = "Nome"

        cboplano.DataSource = conl.CarregaPlanoContas(ID).WelroRenTbPlanodeContas
        cboplano.DisplayMember = "PlanodeContas"
        cboplano.ValueMember = "PlanodeContas"
    End Sub
    ''' <summary>
    ''' Fills the CPF/CNPJ box for the client name currently in the combo; the result is read back
    ''' from preclientecpf on the same Configuracoes instance that ran the lookup, so the call must
    ''' come before the read and use that one object.
    ''' </summary>
    Sub carregaCPFCLIENTE()
        Dim Nome As String
        Nome = cboCliente.Text
        Dim con As New Configuracoes
        Dim ID As String = MDIprincipal.lblIdAdmin.Text
        con.buscaClientePorNomeCPF(Nome, ID)
        TXTCPF.Text = con.preclientecpf
    End Sub
    ''' <summary>
    ''' Records an open receivable with fixed form "Boleto" and type "Recibo"; it is called only
    ''' from CadastraRecibo after the receipt was accepted.
    ''' </summary>
    Sub CadastraContasReveber()
        Dim Status As String = "Aberto"
        ' Implicit String-to-Date conversion: if txtData does not hold a date valid in the current
        ' culture, an InvalidCastException is raised here and leaves this method.
        Dim data As Date = txtData.Text
        ' Client text X becomes the payee "Recibo - X".
        Dim cliente As String = "Recibo - " & cboCliente.Text
        Dim forma As String = "Boleto"
        Dim plano As String = cboplano.Text
        Dim tipo As String = "Recibo"
        Dim valor As String = txtVALOR.Text

        plano = cboplano.Text
        tipo = "Recibo"
        valor = txtVALOR.Text
        Dim planorec As String = cboplano.Text
        Dim idadm As String
        Dim conre As New Configuracoes
        idadm = MDIprincipal.lblIdAdmin.Text
        ' The amount goes as the raw text of txtVALOR, e.g. "1.234,50" after LostFocus formatting;
        ' a False result only shows a warning, and the receipt already saved stays stored.
        Dim resultado As Boolean = conre.PlanoRecebimento(data, cliente, forma, plano, tipo, valor, idadm)
        If resultado = False Then
            MsgBox("Cadastro do Contas a Receber Recusado!", vbExclamation, "Cadastro")
        End If
    End Sub
    ''' <summary>
    ''' Sends every field as the raw text of its control, together with the admin id, to
    ''' Configuracoes.CadastraRecibo.
    ''' </summary>
    Sub CadastraRecibo()
        Dim Nome As String = cboCliente.Text
        Dim mes As String = cboMes.Text
        Dim descrição As String = txtDescrição.Text
        Dim data As String = txtData.Text
        Dim desconto As String = txtDesconto.Text
        Dim Valor As String = txtVALOR.Text
        Dim resultado As Boolean
        Dim conmensalidade As New Configuracoes

        Dim ID As String = MDIprincipal.lblIdAdmin.Text
        resultado = conmensalidade.CadastraRecibo(Nome, mes, descrição, data, desconto, Valor, ID)
        If resultado = True Then
            MsgBox("Cadastro Realizado com Sucesso!", vbExclamation, "Cadastro")
            ' Runs only after the receipt is accepted, so a refused receipt never creates a
            ' receivable; if this second step fails, nothing in this method undoes the receipt.
            CadastraContasReveber()
        Else
            MsgBox("Cadastro Recusado!", vbExclamation, "Cadastro")
        End If
    End Sub

    Private Sub cboCliente_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboCliente.SelectedIndexChanged

    End Sub

    Private Sub cboCliente_SelectedValueChanged(sender As Object, e As EventArgs) Handles cboCliente.SelectedValueChanged
        ' Every change of the selected client, including changes caused by data binding, refreshes
        ' the CPF/CNPJ box.
        carregaCPFCLIENTE()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        CadastraRecibo()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Only emptiness is checked here; the amount is parsed later inside Relatorio with CDec.
        If txtVALOR.Text = "" Or txtDesconto.Text = "" Then
            MsgBox("Preencha todos os Valores", vbExclamation, "VALIDAÇÃO")
        Else
            Imprimir_Fornecedores()
        End If
    End Sub
    ''' <summary>
    ''' Wires a new PrintDocument to Relatorio for each page and to Inicio_Impressao for the start
    ''' of each job, then shows it in a modal preview; ShowDialog blocks until the preview closes,
    ''' and printing from the preview raises the same events again.
    ''' </summary>
    Private Sub Imprimir_Fornecedores()

        Try
            ' Iniciar instância de objecto
            Dim PD As New PrintDocument

            ' Iniciar Evento de impresão
            AddHandler PD.PrintPage, AddressOf Relatorio
            AddHandler PD.BeginPrint, AddressOf Inicio_Impressao

            ' Inicia controle de impressão
            Dim Print As New PrintPreviewDialog
            With Print
                .Document = PD
                .WindowState = FormWindowState.Maximized
                ' A zoom of 1 shows the page at 100 percent.
                .PrintPreviewControl.Zoom = 1
                .Text = RelatorioTitulo
                .ShowDialog()
            End With
            ' Disposed only after the modal dialog returns, because the preview uses the document
            ' while it is open.
            Print.Dispose()
            PD.Dispose()

        Catch ex As Exception
            ' Any exception raised while setting up or showing the preview is reported in a
            ' message box.
            MsgBox(ex.Message.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Raised once per preview or print pass before the first page; its body is empty, so nothing
    ''' is prepared between passes.
    ''' </summary>
    Private Sub Inicio_Impressao(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs)
    End Sub

    ''' <summary>
    ''' Draws one page with two copies of the receipt, the top one from Y 200 and the bottom one
    ''' after a cut line, then the protocol footer; HasMorePages is never set, so each job is a
    ''' single page. Coordinates are fixed values in the page's units, and Rodape is the bottom
    ''' margin line.
    ''' </summary>
    Private Sub Relatorio(ByVal sender As Object, ByVal e As PrintPageEventArgs)
        ' Buscar limites da folha
        Dim Topo As Single = e.MarginBounds.Top
        Dim Direita As Single = e.MarginBounds.Right
        Dim Rodape As Single = e.MarginBounds.Bottom
        Dim Esquerda As Single = e.MarginBounds.Left
        LinhaAtual = 0

        ' The header text sits at fixed coordinates, and the rule under it at Y 60 runs 50 units
        ' past both margins.
        e.Graphics.DrawString("Software peldavio - Peldavio Solution", FontePeldavio, Brushes.Black, 590, 50, New StringFormat)
        e.Graphics.DrawLine(CanetaDaImpressora, Esquerda - 50, 60, Direita + 50, 60)
        ' Image.FromFile throws if the file is missing; Using disposes the image right after
        ' drawing, so the file is not held open.
        Using logo As System.Drawing.Image = System.Drawing.Image.FromFile("C:\LogoSYS\Recibo.jpg")
            e.Graphics.DrawImage(logo, 50, 50)
        End Using

        'MONTA PRIMEIRA METADE DA FOLHA
        '---------------------------------------------------------------------------------------------
        Dim PosicaoY As Single = 200


        '----------------------------------------------------------------------------------------------
        '----APARECE 1 VIA E 2 VIA
        '---------------------------------------------------------------------------------------------
        Dim PosicaoX As Single = 241.66
        '-----------------------------------------------------------
        e.Graphics.DrawRectangle(CanetaDaImpressora, 50, PosicaoY, 725, 30)
        ' The heading box spans Y 200 to 230; each row below advances Y by its own height.
        PosicaoY += 30
        ' The heading is drawn at a fixed Y of 205, five units inside the box top.
        e.Graphics.DrawString("1º Via", FonteNegrito, Brushes.Black, 360, 205, New StringFormat)
        '--------------------------------------------------------------------
        '         DADOS DE CLIENTE
        '-------------------------------------------------------------------
        e.Graphics.DrawRectangle(CanetaDaImpressora, 50, PosicaoY, 725, 30)
        e.Graphics.DrawString("Nome Cliente:", FonteNegritoMenor, Brushes.Black, 50, PosicaoY, New StringFormat)
        e.Graphics.DrawString(cboCliente.Text, FonteNormal, Brushes.Black, 50, PosicaoY + 13, New StringFormat)

        ' The full-width box and this 485-wide box share an origin, leaving a divider at x 535,
        ' where the CPF/CNPJ label starts.
        e.Graphics.DrawRectangle(CanetaDaImpressora, 50, PosicaoY, 485, 30)
        e.Graphics.DrawString("CPF/CNPJ:", FonteNegritoMenor, Brushes.Black, 535, PosicaoY, New StringFormat)
        e.Graphics.DrawString(TXTCPF.Text, FonteNormal, Brushes.Black, 535, PosicaoY + 13, New StringFormat)

        PosicaoY += 30
        ' Three columns come from overlapping boxes at x 50 whose widths grow 241.66, 483.32 and
        ' 724.98, giving dividers near x 291.66 and 533.32; the labels sit at 50, 300 and 535.
        e.Graphics.DrawRectangle(CanetaDaImpressora, 50, PosicaoY, PosicaoX, 30)
        e.Graphics.DrawString("Mès", FonteNegritoMenor, Brushes.Black, 50, PosicaoY, New StringFormat)
        e.Graphics.DrawString(cboMes.Text, FonteNormal, Brushes.Black, 50, PosicaoY + 13, New StringFormat)

        PosicaoX += 241.66
        e.Graphics.DrawRectangle(CanetaDaImpressora, 50, PosicaoY, PosicaoX, 30)
        e.Graphics.DrawString("Num.Doc:", FonteNegritoMenor, Brushes.Black, 300, PosicaoY, New StringFormat)
        e.Graphics.DrawString(txtNumeroDocumento.Text, FonteNormal, Brushes.Black, 300, PosicaoY + 13, New StringFormat)


        PosicaoX += 241.66
        e.Graphics.DrawRectangle(CanetaDaImpressora, 50, PosicaoY, PosicaoX, 30)
        e.Graphics.DrawString("Valido Atè:", FonteNegritoMenor, Brushes.Black, 535, PosicaoY, New StringFormat)
        e.Graphics.DrawString(txtData.Text, FonteNormal, Brushes.Black, 535, PosicaoY + 13, New StringFormat)


        '-----------------------Descrição
        Dim descricao As String = txtDescrição.Text
        descricao = descricao.Replace(Chr(13) & Chr(10), vbCrLf)
        ' The description box is 70 tall (Y 290 to 360 in this copy); DrawString gets no layout
        ' rectangle, so the text is neither wrapped nor clipped to the box.
        PosicaoY += 30
        PosicaoX = 725
        e.Graphics.DrawRectangle(CanetaDaImpressora, 50, PosicaoY, PosicaoX, 70)
        e.Graphics.DrawString("Descrição:", FonteNegritoMenor, Brushes.Black, 50, PosicaoY, New StringFormat)
        e.Graphics.DrawString(descricao, FonteNormal, Brushes.Black, 50, PosicaoY + 13, New StringFormat)

        'Valor
        '-------------------------------------------------------------------------
        PosicaoY += 70
        PosicaoX = 362.5
        ' Boxes of 362.5 and 725 leave a divider at 412.5, and the value text starts at 420;
        ' PosicaoX ends this row at 725, the width the second copy starts from.
        e.Graphics.DrawRectangle(CanetaDaImpressora, 50, PosicaoY, PosicaoX, 30)
        PosicaoX += 362.5
        e.Graphics.DrawRectangle(CanetaDaImpressora, 50, PosicaoY, PosicaoX, 30)
        e.Graphics.DrawString("Valor:", FonteNegritoMenor, Brushes.Black, 420, PosicaoY, New StringFormat)
        e.Graphics.DrawString(txtVALOR.Text, FonteNormal, Brushes.Black, 420, PosicaoY + 13, New StringFormat)
        'Valor por extenso----------------------------- 
        'Declaração de Variaveis Locais

        Dim v_strValor As String      'Armazena o valor digitado
        ' The amount text is parsed with CDec under the current culture, so a value formatted as
        ' "1.234,50" in a Brazilian locale becomes 1234.50 before it is spelled out.
        Dim v_strExtenso As String    'Armazena o valor por extenso

        'Obtendo o valor digitado pelo o usuário.
        v_strValor = txtVALOR.Text

        'Validação do valor digitado.
        If v_strValor = String.Empty Then
            'Caso o usuário não tenha digitado nada.
            MsgBox("Informe um valor válido. Ex: 123.456.258,99")
        Else
            'Atribuindo a variavel, o resultado da função
            v_strExtenso = NumeroToExtenso(CDec(v_strValor))
        End If


        '-----------------------------------------------------------------------------
        'PRINT EXtenso
        PosicaoY += 30
        ' In the first copy the spelled-out row spans Y 390 to 420.
        e.Graphics.DrawRectangle(CanetaDaImpressora, 50, PosicaoY, 725, 30)
        e.Graphics.DrawString("Valor por Extenso:", FonteNegritoMenor, Brushes.Black, 50, PosicaoY, New StringFormat)
        e.Graphics.DrawString(v_strExtenso, FonteNormal, Brushes.Black, 50, PosicaoY + 13, New StringFormat)

        'via loja

        PosicaoY += 30
        ' The "Via Loja" tag box sits at the right end, from x 590 to 775.
        e.Graphics.DrawRectangle(CanetaDaImpressora, 590, PosicaoY, 185, 30)
        e.Graphics.DrawString("Via Loja", FonteNormal, Brushes.Black, 640, PosicaoY + 8, New StringFormat)

        '------------------------------------------------------------------------------------

        'MONTA SEGUNDA METADE DA FOLHA
        PosicaoY += 30
        ' The first copy ends at Y 450, so this puts the cut line at 530; the second logo follows
        ' at 570 and the second heading box at 720.
        PosicaoY += 80
        e.Graphics.DrawLine(CanetaDaImpressora, 50, PosicaoY, 780, PosicaoY)

        PosicaoY += 40

        Using logo As System.Drawing.Image = System.Drawing.Image.FromFile("C:\LogoSYS\Recibo.jpg")
            ' Loads the same image file again, with the same behavior on a missing file.
            e.Graphics.DrawImage(logo, 50, PosicaoY)
        End Using

        PosicaoY += 150


        e.Graphics.DrawRectangle(CanetaDaImpressora, 50, PosicaoY, 725, 30)
        PosicaoY += 30
        ' "2º Via" is drawn at Y 725, five units below the heading box top, matching the first
        ' copy's offset.
        e.Graphics.DrawString("2º Via", FonteNegrito, Brushes.Black, 360, PosicaoY - 25, New StringFormat)

        'DADOS DE CLIENTE

        e.Graphics.DrawRectangle(CanetaDaImpressora, 50, PosicaoY, 725, 30)
        e.Graphics.DrawString("Nome Cliente:", FonteNegritoMenor, Brushes.Black, 50, PosicaoY, New StringFormat)
        e.Graphics.DrawString(cboCliente.Text, FonteNormal, Brushes.Black, 50, PosicaoY + 13, New StringFormat)

        e.Graphics.DrawRectangle(CanetaDaImpressora, 50, PosicaoY, 485, 30)
        e.Graphics.DrawString("CPF/CNPJ:", FonteNegritoMenor, Brushes.Black, 535, PosicaoY, New StringFormat)
        e.Graphics.DrawString(TXTCPF.Text, FonteNormal, Brushes.Black, 535, PosicaoY + 13, New StringFormat)

        PosicaoY += 30
        ' PosicaoX enters at 725 from the first copy's value row and shrinks by 241.66 twice (725,
        ' 483.34, 241.68), so the overlapping boxes give the same dividers as in the first copy,
        ' drawn widest first.
        e.Graphics.DrawRectangle(CanetaDaImpressora, 50, PosicaoY, PosicaoX, 30)
        e.Graphics.DrawString("Mès:", FonteNegritoMenor, Brushes.Black, 50, PosicaoY, New StringFormat)
        e.Graphics.DrawString(cboMes.Text, FonteNormal, Brushes.Black, 50, PosicaoY + 13, New StringFormat)

        PosicaoX -= 241.66
        e.Graphics.DrawRectangle(CanetaDaImpressora, 50, PosicaoY, PosicaoX, 30)
        e.Graphics.DrawString("Num.Doc:", FonteNegritoMenor, Brushes.Black, 300, PosicaoY, New StringFormat)
        e.Graphics.DrawString(txtNumeroDocumento.Text, FonteNormal, Brushes.Black, 300, PosicaoY + 13, New StringFormat)


        PosicaoX -= 241.66
        e.Graphics.DrawRectangle(CanetaDaImpressora, 50, PosicaoY, PosicaoX, 30)
        e.Graphics.DrawString("Valido Atè:", FonteNegritoMenor, Brushes.Black, 535, PosicaoY, New StringFormat)
        e.Graphics.DrawString(txtData.Text, FonteNormal, Brushes.Black, 535, PosicaoY + 13, New StringFormat)

        PosicaoY += 30
        'DADOS DE Valor descricao

        PosicaoX = 725
        e.Graphics.DrawRectangle(CanetaDaImpressora, 50, PosicaoY, PosicaoX, 70)
        e.Graphics.DrawString("Descrição:", FonteNegritoMenor, Brushes.Black, 50, PosicaoY, New StringFormat)
        ' Reuses the description text prepared for the first copy.
        e.Graphics.DrawString(descricao, FonteNormal, Brushes.Black, 50, PosicaoY + 13, New StringFormat)

        'Valor
        '-------------------------------------------------------------------------
        PosicaoY += 70
        PosicaoX = 362.5
        e.Graphics.DrawRectangle(CanetaDaImpressora, 50, PosicaoY, PosicaoX, 30)
        PosicaoX += 362.5
        e.Graphics.DrawRectangle(CanetaDaImpressora, 50, PosicaoY, PosicaoX, 30)
        e.Graphics.DrawString("Valor:", FonteNegritoMenor, Brushes.Black, 420, PosicaoY, New StringFormat)
        e.Graphics.DrawString(txtVALOR.Text, FonteNormal, Brushes.Black, 420, PosicaoY + 13, New StringFormat)
        'Valor por extenso----------------------------- 
        'habilitando o extenso

        'Validação do valor digitado.
        If v_strValor = String.Empty Then
            'Caso o usuário não tenha digitado nada.
            MsgBox("Informe um valor válido. Ex: 123.456.258,99")
        Else
            'Atribuindo a variavel, o resultado da função
            v_strExtenso = NumeroToExtenso(CDec(v_strValor))
        End If


        'PRINT EXTENSO
        PosicaoY += 30
        ' In the second copy the spelled-out row spans Y 910 to 940.
        e.Graphics.DrawRectangle(CanetaDaImpressora, 50, PosicaoY, 725, 30)
        e.Graphics.DrawString("Valor por Extenso:", FonteNegritoMenor, Brushes.Black, 50, PosicaoY, New StringFormat)
        e.Graphics.DrawString(v_strExtenso, FonteNormal, Brushes.Black, 50, PosicaoY + 13, New StringFormat)

        PosicaoY += 30
        e.Graphics.DrawRectangle(CanetaDaImpressora, 590, PosicaoY, 185, 30)
        e.Graphics.DrawString("Via Loja", FonteNormal, Brushes.Black, 640, PosicaoY + 8, New StringFormat)

        PosicaoY += 30
        ' Closes the second copy at Y 1000, after the "Via Loja" box at 970 to 1000.
        e.Graphics.DrawLine(CanetaDaImpressora, 50, PosicaoY, 780, PosicaoY)


        'PROTOCOLO DE ENTREGA

        PosicaoY += 50

        ' Footer positions are set from Rodape, not from the running Y, so the protocol text and
        ' lines sit 20, 30 and 53 units below the bottom margin wherever the copies ended.
        PosicaoY = Rodape + 20
        e.Graphics.DrawString("Protocolo de Entrega", FonteRodape, Brushes.Black, 50, PosicaoY, New StringFormat)

        PosicaoY = Rodape + 30
        e.Graphics.DrawLine(CanetaDaImpressora, 50, PosicaoY, 780, PosicaoY)

        PosicaoY = Rodape + 40
        e.Graphics.DrawString("Recebido por: ____________________________________________________________________________________       Data: ________/________/_______", FonteRodape, Brushes.Black, 50, PosicaoY + 13, New StringFormat)

        LinhasPorPagina = e.MarginBounds.Height / FonteNormal.GetHeight(e.Graphics) - 46

        Dim PosicaoY1 As Single = 190
        Dim PosicaoX2 As Single = 50


    End Sub
    ''' <summary>
    ''' Splits the amount into whole reais and two-digit centavos; e.g. 1234.56 gives cents 56 and
    ''' spells 1234 through getInteger, yielding "Mil, Duzentos e Trinta e Quatro Reais e Cinquenta
    ''' e Seis centavos" (the word pieces keep their trailing spaces).
    ''' </summary>
    Function NumeroToExtenso(ByVal number As Decimal) As String
        Try
            If (number = 0) Then
                Return "Zero Reais"
            End If
            Dim cents As Integer
            ' Assigning the Decimal to Integer rounds half to even, so a fraction of .345 gives
            ' 34.5 and becomes 34 cents.
            cents = (number - Int(number)) * 100
            number = Int(number)
            If cents > 0 Then
                ' Exactly one real takes the singular "Um Real".
                If number = 1 Then
                    Return "Um Real e " & getDecimal(cents) & " centavos"
                ElseIf number = 0 Then
                    ' Amounts under one real print cents alone, e.g. 0.50 gives "Cinquenta
                    ' centavos".
                    Return getDecimal(cents) & " centavos"
                Else
                    Return getInteger(number) & " Reais e " & getDecimal(cents) & " centavos"
                End If
            Else
                If number = 1 Then
                    Return "Um Real"
                Else
                    Return getInteger(number) & " Reais"
                End If
            End If
        Catch ex As Exception
            ' Any exception yields an empty string, which the page then prints as a blank value.
            Return ""
        End Try
    End Function
    ''' <summary>
    ''' Spells 0 to 99 centavos; the value arrives as a Byte, and anything from 100 up returns "".
    ''' The tens table is indexed by (number \ 10) - 2, so 45 gives "Quarenta" followed by " e " and
    ''' the words for 5 from a recursive call.
    ''' </summary>
    Function getDecimal(ByVal number As Byte) As String
        Try
            Select Case number
                Case 0
                    Return ""
                Case 1 To 19
                    Dim values() As String = {"Um", "Dois", "Três", "Quatro", "Cinco", "Seis", "Sete", "Oito", "Nove", "Dez", "Onze", "Doze", "Treze", "Quatorze", "Quinze", "Dezasseis", "Dezessete", "Dezoito", "Dezenove"}
                    Return values(number - 1) & " "
                Case 20 To 99
                    Dim values() As String = {"Vinte", "Trinta", "Quarenta", "Cinquenta", "Sessenta", "Setenta", "Oitenta", "Noventa"}
                    If (number Mod 10) = 0 Then
                        Return values((number \ 10) - 2) & " "
                    Else
                        Return values((number \ 10) - 2) & " e " & getDecimal(CByte(number Mod 10)) & " "
                    End If
                Case Else
                    Return ""
            End Select
        Catch ex As Exception
            Return ""
        End Try
    End Function
    ''' <summary>
    ''' Spells the whole part recursively by magnitude; Int floors the input, and negatives return
    ''' "-" followed by the words for their absolute value.
    ''' </summary>
    Function getInteger(ByVal number As Decimal) As String
        Try
            number = Int(number)
            Select Case number
                Case Is < 0
                    Return "-" & getInteger(-number)
                Case 0
                    Return ""
                Case 1 To 19
                    Dim values() As String = {"Um", "Dois", "Três", "Quatro", "Cinco", "Seis", "Sete", "Oito", "Nove", "Dez", "Onze", "Doze", "Treze", "Quatorze", "Quinze", "Dezasseis", "Dezessete", "Dezoito", "Dezenove"}
                    Return values(number - 1) & " "
                Case 20 To 99
                    Dim values() As String = {"Vinte", "Trinta", "Quarenta", "Cinquenta", "Sessenta", "Setenta", "Oitenta", "Noventa"}
                    If (number Mod 10) = 0 Then
                        Return values(number \ 10 - 2)
                    Else
                        Return values(number \ 10 - 2) & " e " & getInteger(number Mod 10)
                    End If
                ' Exactly 100 is "Cem", while 101 to 199 use "Cento", e.g. 150 gives "Cento e
                ' Cinquenta".
                Case 100
                    Return "Cem"
                Case 101 To 999
                    Dim values() As String = {"Cento", "Duzentos", "Trezentos", "Quatrocentos", "Quinhentos", "Seiscentos", "Setecentos", "Oitocentos", "Novecentos"}
                    If (number Mod 100) = 0 Then
                        Return values(number \ 100 - 1) & " "
                    Else
                        Return values(number \ 100 - 1) & " e " & getInteger(number Mod 100)
                    End If
                ' A remainder of 100 or less joins with " e ", a larger one with a comma: 1050
                ' gives "Mil e Cinquenta", 1234 gives "Mil, Duzentos e Trinta e Quatro".
                Case 1000 To 1999
                    Dim value As Decimal
                    value = number Mod 1000
                    If (value = 0) Then
                        Return "Mil"
                    ElseIf (value <= 100) Then
                        Return "Mil e " & getInteger(number Mod 1000)
                    Else
                        Return "Mil, " & getInteger(number Mod 1000)
                    End If
                ' The thousands multiplier is spelled by recursion and trimmed, e.g. 25300 gives
                ' "Vinte e Cinco Mil, Trezentos".
                Case 2000 To 999999
                    Dim value As Decimal
                    value = number Mod 1000
                    If (value = 0) Then
                        ' The multiplier's words are trimmed and joined to "Mil" by one space:
                        ' 2000 gives "Dois Mil".
                        Return getInteger(number \ 1000).TrimEnd() & " Mil"
                    ElseIf (value <= 100) Then
                        Return getInteger(number \ 1000).TrimEnd() & " Mil e " & getInteger(number Mod 1000)
                    Else
                        Return getInteger(number \ 1000).TrimEnd() & " Mil, " & getInteger(number Mod 1000)
                    End If
                ' Exactly 1,000,000 returns "Um Milhão"; otherwise the recursive call's "Um "
                ' comes before "Milhão".
                Case 1000000 To 1999999
                    Dim value As Decimal
                    value = number Mod 1000000
                    If (value = 0) Then
                        Return "Um Milhão"
                    ElseIf (value <= 100) Then
                        Return getInteger(number \ 1000000) & "Milhão e " & getInteger(number Mod 1000000)
                    Else
                        Return getInteger(number \ 1000000) & "Milhão, " & getInteger(number Mod 1000000)
                    End If
                ' Plural millions, e.g. 3,000,000 gives the words for 3 followed by " Milhões".
                Case 2000000 To 999999999
                    Dim value As Decimal
                    value = number Mod 1000000
                    If (value = 0) Then
                        Return getInteger(number \ 1000000) & " Milhões"
                    ElseIf (value <= 100) Then
                        Return getInteger(number \ 1000000).TrimEnd() & " Milhões e " & getInteger(number Mod 1000000)
                    Else
                        Return getInteger(number \ 1000000).TrimEnd() & " Milhões, " & getInteger(number Mod 1000000)
                    End If
                Case 1000000000 To 1999999999
                    Dim value As Decimal
                    value = number Mod 1000000000
                    If (value = 0) Then
                        Return "Um Bilhão"
                    ElseIf (value <= 100) Then
                        Return getInteger(number \ 1000000000) & "Bilhão e " & getInteger(number Mod 1000000000)
                    Else
                        Return getInteger(number \ 1000000000) & "Bilhão, " & getInteger(number Mod 1000000000)
                    End If
                ' Covers every value from 2,000,000,000 up, spelling the quotient by 1,000,000,000
                ' recursively before "Bilhões".
                Case Else
                    Dim value As Decimal
                    value = number Mod 1000000000
                    If (value = 0) Then
                        Return getInteger(number \ 1000000000) & " Bilhões"
                    ElseIf value <= 100 Then
                        Return getInteger(number \ 1000000000).TrimEnd() & " Bilhões e " & getInteger(number Mod 1000000000)
                    Else
                        Return getInteger(number \ 1000000000).TrimEnd() & " Bilhões, " & getInteger(number Mod 1000000000)
                    End If
            End Select
        Catch ex As Exception
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' FormatNumber applies the current culture's separators, e.g. "1234,5" becomes "1.234,50"
    ''' under Brazilian settings; text that is not numeric throws, the exception is swallowed, and
    ''' the box keeps what was typed.
    ''' </summary>
    Private Sub txtVALOR_LostFocus(sender As Object, e As EventArgs) Handles txtVALOR.LostFocus
        Try
            'Quando o foco for perdido, formatar para 2 casas decimais.
            txtVALOR.Text = FormatNumber(txtVALOR.Text, 2)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub txtVALOR_TextChanged(sender As Object, e As EventArgs) Handles txtVALOR.TextChanged

    End Sub

    ''' <summary>
    ''' Same formatting rule for the discount, whose starting text "0,00" is set on load.
    ''' </summary>
    Private Sub txtDesconto_LostFocus(sender As Object, e As EventArgs) Handles txtDesconto.LostFocus
        Try
            'Quando o foco for perdido, formatar para 2 casas decimais.
            txtDesconto.Text = FormatNumber(txtDesconto.Text, 2)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub txtDesconto_TextChanged(sender As Object, e As EventArgs) Handles txtDesconto.TextChanged

    End Sub
End Class
