' Runs a service order screen. When it loads, it numbers the order from the current day, month and
' time, draws that number as a barcode with iTextSharp's Barcode128, and fills the client list.
' Items are typed in or looked up by barcode or name and go into the grid GV; its price column
' gives the subtotal, and the discount text is subtracted to give the total. Saving writes the
' order header through Configuracoes and then one record per grid row, all keyed by the order
' number. Two print layouts, a full page and a narrow receipt, share the rows' Cells(0).Tag
' markers to spread rows over pages, and a register path hands the rows to FrmBalcao after finding
' or opening today's cash register.
Imports System
Imports System.Drawing
Imports System.Windows.Forms
Public Class FrmOrdemServico

    ''' <summary>
    ''' Field initializers below run between MyBase.New and InitializeComponent, so the MDIprincipal
    ''' labels they read must already hold usable text when this form is created.
    ''' </summary>
    Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Dim RelatorioTitulo As String
    ''' <summary>
    ''' Number of rows allowed on one page; Relatorio and RelatorioCupom recompute it on every page
    ''' from the margin height.
    ''' </summary>
    Dim LinhasPorPagina As Single = 0
    Dim PosicaoDaLinha As Single = 0
    ''' <summary>
    ''' Rows drawn on the current page; reset to 0 at the start of each page and compared against
    ''' LinhasPorPagina.
    ''' </summary>
    Dim LinhaAtual As Integer = 0
    ''' <summary>
    ''' Page counter: set to 1 when a print job begins and increased by one after each printed page.
    ''' </summary>
    Dim PaginaActual As Integer = 0
    ''' <summary>
    ''' One 1-unit black pen shared by every rule, box and row separator on both layouts.
    ''' </summary>
    Dim CanetaDaImpressora As New System.Drawing.Pen(Color.Black, 1)
    Dim FonteNegrito As New System.Drawing.Font("Arial", 9, System.Drawing.FontStyle.Bold)
    Dim FontePeldavio As New System.Drawing.Font("Arial", 7, System.Drawing.FontStyle.Regular)
    Dim FonteNegritoMenor As New System.Drawing.Font("Arial", 7, System.Drawing.FontStyle.Bold)
    Dim FonteTitulo As New System.Drawing.Font("Arial", 15, System.Drawing.FontStyle.Bold)
    Dim FonteRodape As New System.Drawing.Font("Arial", 7)
    Dim FonteNormal As New System.Drawing.Font("Arial", 9)
    ''' <summary>
    ''' This font is used only for its line height, which spaces the printed item rows;
    ''' FonteNormal's height instead decides how many rows fit on a page.
    ''' </summary>
    Dim EspacoEntreLinhas As New System.Drawing.Font("Arial", 15)
    ''' <summary>
    ''' Form-level Configuracoes shared by BuscaDataCaixa and ResultadoTrue: the register lookup
    ''' fills its properties and ResultadoTrue reads them back, so both must use this same instance.
    ''' </summary>
    Dim cr As New Configuracoes
    ''' <summary>
    ''' Read and converted to Integer when the form is constructed, so the MDI label must hold a
    ''' whole number by then or construction fails with a conversion error.
    ''' </summary>
    Dim IdResp As Integer = MDIprincipal.lblReferenciaCaixa.Text
    ''' <summary>
    ''' Today's date as dd/MM/yyyy, fixed at construction; it is passed to CadastraAbreCaixa when a
    ''' new register is opened.
    ''' </summary>
    Dim SegundaData As String = Format(Now, "dd/MM/yyyy")
    Dim NomeCaixa As String
    Dim DataSistema As String
    Dim flgStatusCaixa As String
    Dim horaSistema As String
    Dim idNumero As String
    Dim DATAHOJE As String = Format(Now, "ddMMyyyy")
    Dim ValorPagamento As String
    Dim subtracao As String
    Dim buscaSaldo As String
    Dim resultado As Boolean
    Dim Cliente As String
    Dim total As Decimal
    Dim ValorCliente As String
    ''' <summary>
    ''' Reset to False at the start of every salva and set True only when the header and all item
    ''' rows were stored.
    ''' </summary>
    Dim salvoComSucesso As Boolean

    ''' <summary>
    ''' Runs once when the form is first shown: the order number and barcode are made first, then
    ''' the client list is loaded.
    ''' </summary>
    Private Sub FrmOrdemServico_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim cr As New Configuracoes
        ' The order number is the dd/MM text followed by the time text, with slashes and colons
        ' removed: 25/03 followed by 14:05:30 becomes 2503140530. The time passes through a Date,
        ' whose text form follows the current culture.
        Dim NoS As String = Format(Now, "dd/MM")
        Dim DdataHora As Date = FormatDateTime(Now, DateFormat.LongTime)
        Dim DataHora As String = NoS & DdataHora
        DataHora = DataHora.Replace("/", "")
        DataHora = DataHora.Replace(":", "")
        txtNos.Text = DataHora

        ' The barcode encodes the same digits as txtNos, with BarHeight 50 setting the height of
        ' the bars in the image it draws.
        Dim bc As New iTextSharp.text.pdf.Barcode128
        With bc
            .BarHeight = 50            ' Altura do Codigo de Barra
            .Code = DataHora            ' Conteudo

            .GenerateChecksum = True
            .CodeType = 9           ' TIPO DE CODIGO DE BARRAS , POSSO TRABALHAR COM VÁRIOS

            Dim bm As Bitmap
            Try

                ' CreateDrawingImage returns a System.Drawing image with black bars on white; it
                ' is wrapped in a Bitmap so its width and height can size the copy below.
                bm = New Bitmap(.CreateDrawingImage(Drawing.Color.Black, Drawing.Color.White))
                Dim bm2 As Image
                ' A second bitmap of the same size is filled white and the barcode is drawn onto
                ' it, so the picture box holds an opaque copy; Relatorio later captures picCodeBar
                ' itself to print this image.
                bm2 = New Bitmap(bm.Width, bm.Height)  ' NOVA BITMAP
                Dim Graphic As Graphics = Graphics.FromImage(bm2)
                Graphic.FillRectangle(New SolidBrush(Color.White), 0, 0, bm.Width, bm.Height)   'FUNDO
                Graphic.DrawImage(bm, 0, 0)   ' CONJUNTO DE DESENHO / DESENHO
                Me.picCodeBar.Image = bm2
            Catch ex As Exception
                MessageBox.Show("Erro" & ex.Message)
            End Try
        End With

        ' Any failure while loading clients leaves the client list empty and is shown in a
        ' message.
        Try
            Dim IDAdmin As String = MDIprincipal.lblIdAdmin.Text
            carregaCliente()
        Catch ex As Exception
            MessageBox.Show("Erro" & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Binds txtcliente to the client list for the current admin id, using the Nome column as both
    ''' the shown text and the value, so the client's name is what salva and the printouts use.
    ''' </summary>
    Sub carregaCliente()
        Dim cr As New Configuracoes
        Dim IdAdmin As String = MDIprincipal.lblIdAdmin.Text
        txtcliente.DataSource = cr.BuscaClienteOrdem(IdAdmin).WelroRenTbCliente
        txtcliente.ValueMember = "Nome"
        txtcliente.DisplayMember = "Nome"
    End Sub

    ''' <summary>
    ''' Adds one item row from the barcode, description and price boxes, then recomputes the
    ''' subtotal. Only the price is checked, with IsNumeric; the code and description may be empty.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dim ServicoFatura As String = txtProcuraProduto.Text
        Dim ValorFatura As String = txtValorFatura.Text
        Dim ccodigo As String = txtcodigoBarras.Text
        If Not IsNumeric(ValorFatura) Then
            MsgBox("Informe um valor numérico para o produto", MsgBoxStyle.Exclamation, "Produto")
            Exit Sub
        End If

        ' The cell order is code, description, price; SomaProdução, salva, both print layouts and
        ' the register transfer all read cells 0, 1 and 2 in that order.
        Dim novaLinha() As String = {ccodigo, ServicoFatura, ValorFatura}
        GV.Rows.Add(novaLinha)

        'Mudar a sequencia das colunas.
        With Me.GV
            ' Pins the on-screen column order to the grid's own column order, so what the user
            ' sees matches the cell indexes used elsewhere.
            .Columns.Item(0).DisplayIndex = 0
            .Columns.Item(1).DisplayIndex = 1
            .Columns.Item(2).DisplayIndex = 2
        End With

        SomaProdução()
    End Sub

    ''' <summary>
    ''' Sums the price cell of every grid row into both subtotal boxes. The cells hold the typed
    ''' strings, converted to Decimal by += in the current culture: rows of 10,00 and 5,50 give
    ''' 15,50. A value that fails to convert throws, the empty Catch swallows it, and both boxes
    ''' keep their previous text.
    ''' </summary>
    Sub SomaProdução()
        Dim somarValor As Decimal
        Try
            For Each linhas As DataGridViewRow In GV.Rows
                somarValor += linhas.Cells(2).Value
            Next

            txtSubtotal.Text = FormatNumber(somarValor, 2)
            txtResumoSubTotal.Text = FormatNumber(somarValor, 2)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        salva()
        ' Runs only when salva stored the order, so the form stays open when the title is missing
        ' or the save is refused.
        If salvoComSucesso Then
            Dispose()
            Close()
        End If
    End Sub
    ''' <summary>
    ''' Stores the order. A blank discount is first set to 0,00 and the total recomputed. Without a
    ''' title nothing is written and focus moves to the title box. Otherwise the header goes through
    ''' gravarRecibo and, if it is accepted, each grid row goes through gravarReciboPRodutos under
    ''' the same Numero. A failed row does not stop the remaining rows, but it keeps salvoComSucesso
    ''' False.
    ''' </summary>
    Sub salva()
        ' Cleared first so that an earlier successful save cannot let Button4 close the form after
        ' a later failed one.
        salvoComSucesso = False

        If txtadianta.Text = "" Then
            Try
                txtadianta.Text = "0,00"
                SomaTotal()
            Catch ex As Exception

            End Try
        End If
        If txttituloServiço.Text = "" Then
            MsgBox("Preencha na segunda tela o titulo da Ordem de Serviço", MsgBoxStyle.Information, "Titulo O.S.")
            txttituloServiço.Focus()
        Else

            Dim cr As New Configuracoes
            Dim idResp, cliente, fone1, fone2, endereco, bairro, cidade, cep, uf, dataprocesso1, dataprocesso2, subtotal, percentual, desconto, total, obs, status, Titulo, Numero, IdAdmin As String
            Dim RESULTADO As Boolean
            ' Fixed values sent with every header: responsible id 00, percentage 0 and status
            ' Aberto. The discount box's text is stored as the discount.
            idResp = "00"
            cliente = txtcliente.Text
            fone1 = txtTelefone.Text
            fone2 = txtCelular.Text
            endereco = txtenderecojunto.Text
            bairro = txtbairro.Text
            cidade = txtcidade.Text
            cep = txtcep.Text
            uf = txtuf.Text
            dataprocesso1 = txtdataProcesso.Text
            dataprocesso2 = txtvencimento.Text
            subtotal = txtSubtotal.Text
            percentual = "0"
            desconto = txtadianta.Text
            total = txttotal.Text
            obs = txtobs.Text
            status = "Aberto"
            Titulo = txttituloServiço.Text
            ' The order number made in Load ties the header to its item rows; it is the same key
            ' passed with every row to gravarReciboPRodutos.
            Numero = txtNos.Text
            IdAdmin = MDIprincipal.lblIdAdmin.Text

            ' Item rows are written only when gravarRecibo returns True for the header.
            RESULTADO = cr.gravarRecibo(idResp, cliente, fone1, fone2, endereco, bairro, cidade, cep, uf, dataprocesso1, dataprocesso2,
                                    subtotal, percentual, desconto, total, obs, status, Titulo, Numero, IdAdmin)
            If RESULTADO = True Then

                'se o cadastro Principal gravar!
                'inicia o GRavando os Produtos
                Dim itensGravados As Boolean = True
                For Each linhas As DataGridViewRow In GV.Rows
                    'buscando os dados na data grid
                    Dim ccodigo As String = linhas.Cells(0).Value
                    Dim produto As String = linhas.Cells(1).Value
                    ' The price cell text is converted to Decimal here, so a price that cannot
                    ' convert raises an exception from salva.
                    Dim preco As Decimal = linhas.Cells(2).Value

                    'Gravando O sistema com os dados da data grid
                    RESULTADO = cr.gravarReciboPRodutos(Numero, ccodigo, produto, preco)
                    If RESULTADO = False Then itensGravados = False
                Next

                If itensGravados Then
                    salvoComSucesso = True
                    MsgBox("Cadastro de Recibo Realizado com  Sucesso", MsgBoxStyle.Information, "Cadastro")
                Else
                    MsgBox("Falha ao gravar os produtos do Recibo", MsgBoxStyle.Exclamation, "Cadastro")
                End If
            Else
                MsgBox("Cadastro Recusado", MsgBoxStyle.Information, "Cadastro")
            End If
        End If

    End Sub

    Private Sub txtcliente_SelectedIndexChanged(sender As Object, e As EventArgs) Handles txtcliente.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Each change of the selected client reloads the contact fields from the database.
    ''' </summary>
    Private Sub txtcliente_SelectedValueChanged(sender As Object, e As EventArgs) Handles txtcliente.SelectedValueChanged
        carregaCPFCLIENTE()

    End Sub
    ''' <summary>
    ''' Looks the client up by the combo's text rather than its bound value and copies the lookup's
    ''' properties into the contact boxes, with the contact name going to txtfantasia. These boxes
    ''' are what salva stores and both print layouts show.
    ''' </summary>
    Sub carregaCPFCLIENTE()
        Dim PrecliCliente As String = txtcliente.Text
        Dim cr As New Configuracoes
        Dim IdAdmin As String = MDIprincipal.lblIdAdmin.Text
        cr.buscaClientePorNomeCPF(PrecliCliente, IdAdmin)
        txtfantasia.Text = cr.preclientecontato
        txtenderecojunto.Text = cr.preclienteendereco
        txtbairro.Text = cr.preclientebairro
        txtcidade.Text = cr.preclientecidade
        txtuf.Text = cr.preclienteuf
        txtcep.Text = cr.preclientecep
        txtTelefone.Text = cr.preclientetelefone1
        txtCelular.Text = cr.preclientetelefone2

    End Sub
    ''' <summary>
    ''' Leaving the discount box reformats it to two decimals (2 becomes 2,00 under a comma-decimal
    ''' culture) and recomputes the total. A non-numeric entry makes FormatNumber throw, which
    ''' leaves both the text and the total unchanged.
    ''' </summary>
    Private Sub txtadianta_LostFocus(sender As Object, e As EventArgs) Handles txtadianta.LostFocus
        Try
            txtadianta.Text = FormatNumber(txtadianta.Text, 2)
            SomaTotal()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Total = subtotal − discount, both parsed from their boxes in the current culture: a subtotal
    ''' of 15,50 and a discount of 2,00 give 13,50. The total is written as the Decimal's own text,
    ''' not through FormatNumber. An empty or non-numeric subtotal throws on conversion before any
    ''' box changes.
    ''' </summary>
    Sub SomaTotal()
        Dim valorsubtotal As New Decimal
        Dim valordesconto As New Decimal
        Dim valortotal As New Decimal
        'inicia o sub total
        valorsubtotal = txtSubtotal.Text
        If txtadianta.Text = "" Then txtadianta.Text = "0,00"
        'inicia O desconto
        Dim NovoValor As New Decimal
        valordesconto = txtadianta.Text
        'finalziar O totaL
        valortotal = valorsubtotal + NovoValor
        valortotal = valortotal - valordesconto
        txttotal.Text = valortotal
    End Sub

    Private Sub txtValorFatura_LostFocus(sender As Object, e As EventArgs) Handles txtValorFatura.LostFocus
        Try
            ' Reformats the typed price to two decimals. A non-numeric entry is left as typed and
            ' is then refused by Button2.
            txtValorFatura.Text = FormatNumber(txtValorFatura.Text, 2)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Closes without saving, so the items and all entered data are discarded.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Close()
        Dispose()
    End Sub

    ''' <summary>
    ''' Recomputes the total so txttotal matches the grid and the discount. A blank discount is then
    ''' set to 0,00 and the total recomputed again before the full-page print.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        SomaTotal()
        If txtadianta.Text = "" Then
            Try
                txtadianta.Text = "0,00"
                SomaTotal()
            Catch ex As Exception

            End Try
        End If
        Call Imprimir_Fornecedores()
    End Sub
    ''' <summary>
    ''' Full-page print. The user picks a printer, and cancelling the dialog prints nothing.
    ''' BeginPrint runs Inicio_Impressao once, then PrintPage runs Relatorio for each page until it
    ''' reports no more pages. Print sends the job to the printer named in the dialog, and
    ''' exceptions raised while drawing, such as a missing image file, reach the message box here.
    ''' </summary>
    Private Sub Imprimir_Fornecedores()
        Dim PrintDialog1 As New PrintDialog
        Dim PrintPreviewDialog1 As PrintPreviewDialog
        Dim DocPrint As System.Drawing.Printing.PrintDocument
        'Configurando a impresora

        If PrintDialog1.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub
        Try

            DocPrint = New System.Drawing.Printing.PrintDocument()
            AddHandler DocPrint.PrintPage, AddressOf Relatorio
            AddHandler DocPrint.BeginPrint, AddressOf Inicio_Impressao

            PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()

            With PrintPreviewDialog1
                .Document = DocPrint
                .WindowState = FormWindowState.Maximized
                .PrintPreviewControl.Zoom = 1.0
                .Text = RelatorioTitulo

                'Inserindo a impressora para imprimir

                DocPrint.PrinterSettings.PrinterName = PrintDialog1.PrinterSettings.PrinterName
                DocPrint.Print()
            End With

        Catch ex As Exception
            MsgBox(ex.Message.ToString)
        End Try

    End Sub
    ''' <summary>
    ''' Runs before the first page and sets every row's Tag back to 0, meaning not yet printed.
    ''' Relatorio sets Tag 1 on each row it draws, so without this reset a second print of the same
    ''' grid would list no items.
    ''' </summary>
    Private Sub Inicio_Impressao(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs)
        For Each linhas As DataGridViewRow In GV.Rows
            linhas.Cells(0).Tag = 0
        Next
        PaginaActual = 1
    End Sub
    ''' <summary>
    ''' Draws one full page: letterhead, order number and barcode, client block, title, a grey
    ''' column header, the rows still marked 0, totals, observations, the entry and return signature
    ''' blocks, and a protocol footer. The whole layout is redrawn on every page, and only the
    ''' listed rows change between pages. PosicaoDaColuna holds the running vertical position and
    ''' PosicaoDaColuna2 the horizontal one.
    ''' </summary>
    Private Sub Relatorio(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Dim cr As New Configuracoes
        'Variáveis (dados) que a Impresora precisa. Dados da Empresa que pode ser alterado para cada Usuário.
        Dim teste As String = "True"
        Dim IdAdmin As String
        Dim ConsultaEImprimeEmpresa As Boolean
        Dim nomeEmpresa As String
        Dim enderecoEmpresa As String
        Dim telefoneEmpresa As String
        Dim cidadeEmpresa As String
        Dim UFEmpresa As String
        IdAdmin = MDIprincipal.lblIdAdmin.Text
        ' Each page queries the company record for the current admin and copies its fields into
        ' locals.
        ConsultaEImprimeEmpresa = cr.BuscaEmpresa(IdAdmin)
        nomeEmpresa = cr.gNomeEmpresa
        enderecoEmpresa = cr.genderecoEmpresa
        telefoneEmpresa = cr.gtelefoneEmpresa
        cidadeEmpresa = cr.gCidadeEmpresa
        UFEmpresa = cr.gUFEmpresa

        'Variáveis Pegando os Curves do Formulário
        Dim marginSuperior As Single = e.MarginBounds.Top
        Dim marginDireita As Single = e.MarginBounds.Right
        Dim marginInferior As Single = e.MarginBounds.Bottom
        Dim marginEsquerda As Single = e.MarginBounds.Left

        ' The row count restarts for this page; rows drawn on earlier pages keep Tag 1 and are
        ' skipped.
        LinhaAtual = 0
        'Imprimindo na impressora
        Using logo As System.Drawing.Image = System.Drawing.Image.FromFile("C:\LogoSYS\logoJalrariaMini.jpg")
            e.Graphics.DrawImage(logo, 20, 20)
        End Using
        ' The letterhead lines are fixed texts at x 550, stepping 20 down from y 60.
        e.Graphics.DrawString("www.oficina.example  ", FonteNegrito, System.Drawing.Brushes.Black, 550, 60, New StringFormat)
        e.Graphics.DrawString("(00)90000-0000  ", FonteNegrito, System.Drawing.Brushes.Black, 550, 80, New StringFormat)
        e.Graphics.DrawString("Rua Exemplo 100 Loja 1", FonteNormal, System.Drawing.Brushes.Black, 550, 100, New StringFormat)
        e.Graphics.DrawString("Centro - Cidade Exemplo", FonteNormal, System.Drawing.Brushes.Black, 550, 120, New StringFormat)

        'fim logomarca
        Dim PosicaoDaColuna As Single = 160
        Dim PosicaoDaColuna2 As Single = 20
        Dim NoS As String = Format(Now, "dd/MM")
        Dim DdataHora As Date = FormatDateTime(Now, DateFormat.LongTime)
        Dim DataHora As String = NoS & DdataHora
        DataHora = DataHora.Replace("/", "")
        DataHora = DataHora.Replace(":", "")
        PosicaoDaColuna2 = 530
        e.Graphics.DrawString("Nº:  " & txtNos.Text, FonteTitulo, System.Drawing.Brushes.Black, PosicaoDaColuna2, PosicaoDaColuna, New StringFormat)
        PosicaoDaColuna += 50
        ' Captures picCodeBar as it appears on screen into a bitmap. It is drawn here, 50 right of
        ' the number, and again beside the protocol footer, then disposed.
        Dim codebar As New Bitmap(picCodeBar.Width, picCodeBar.Height)
        picCodeBar.DrawToBitmap(codebar, New Rectangle(0, 0, codebar.Width, codebar.Height))
        e.Graphics.DrawImage(codebar, PosicaoDaColuna2 + 50, PosicaoDaColuna)

        PosicaoDaColuna2 = 30
        e.Graphics.DrawLine(CanetaDaImpressora, PosicaoDaColuna2, PosicaoDaColuna - 10, marginDireita + 20, PosicaoDaColuna - 10)
        PosicaoDaColuna += 20

        'faça o cabeçalho

        e.Graphics.DrawString("Dados Clientes: ", FonteNegritoMenor, System.Drawing.Brushes.Black, PosicaoDaColuna2, PosicaoDaColuna, New StringFormat)
        PosicaoDaColuna += 20
        e.Graphics.DrawRectangle(CanetaDaImpressora, marginEsquerda + 410, PosicaoDaColuna + 15, 260, 40)
        e.Graphics.DrawString(txtcliente.Text, FonteNormal, System.Drawing.Brushes.Black, PosicaoDaColuna2, PosicaoDaColuna, New StringFormat)
        PosicaoDaColuna2 = 530
        e.Graphics.DrawString("Data Abertura:         " & txtdataProcesso.Text, FonteNormal, System.Drawing.Brushes.Black, PosicaoDaColuna2, PosicaoDaColuna + 20, New StringFormat)
        'linha
        PosicaoDaColuna2 = 20
        PosicaoDaColuna += 20
        e.Graphics.DrawString(txtenderecojunto.Text, FonteNormal, System.Drawing.Brushes.Black, PosicaoDaColuna2, PosicaoDaColuna, New StringFormat)

        'linha
        PosicaoDaColuna += 20
        e.Graphics.DrawString(txtTelefone.Text & "   " & txtCelular.Text, FonteNormal, System.Drawing.Brushes.Black, PosicaoDaColuna2, PosicaoDaColuna, New StringFormat)

        'linha
        PosicaoDaColuna2 = 530
        e.Graphics.DrawString("Data:   " & txtvencimento.Text, FonteNormal, System.Drawing.Brushes.Black, PosicaoDaColuna2, PosicaoDaColuna + 20, New StringFormat)
        PosicaoDaColuna2 = 20
        PosicaoDaColuna += 20

        e.Graphics.DrawString(txtcidade.Text & txtcep.Text, FonteNormal, System.Drawing.Brushes.Black, PosicaoDaColuna2, PosicaoDaColuna, New StringFormat)

        PosicaoDaColuna2 = 550
        e.Graphics.DrawString("S/Ref.:   " & txtreferencia.Text, FonteNormal, System.Drawing.Brushes.Black, PosicaoDaColuna2, PosicaoDaColuna + 20, New StringFormat)
        PosicaoDaColuna2 = 20
        PosicaoDaColuna += 20

        'fim cabeçalho cliente

        PosicaoDaColuna += 20

        'Faça o Titulo
        'TITULO.
        e.Graphics.DrawString(txttituloServiço.Text, FonteTitulo, System.Drawing.Brushes.Black, PosicaoDaColuna2, PosicaoDaColuna, New StringFormat)
        PosicaoDaColuna += 40
        LinhaAtual = 0
        Dim areaCor As New SolidBrush(Color.LightGray)
        ' The grey header band starts 5 above the header text, is 30 high and marginDireita + 20
        ' wide, measured from x 20.
        Dim area As New System.Drawing.Rectangle(PosicaoDaColuna2, PosicaoDaColuna - 5, marginDireita + 20, 30)
        Dim CorRegiao As New Region(area)
        e.Graphics.FillRegion(areaCor, CorRegiao)
        e.Graphics.DrawRectangle(CanetaDaImpressora, PosicaoDaColuna2, PosicaoDaColuna - 5, marginDireita + 20, 30)

        'produto
        e.Graphics.DrawString("Descrição", FonteNegrito, System.Drawing.Brushes.Black, marginEsquerda - 20, PosicaoDaColuna, New StringFormat)
        'preco Venda
        e.Graphics.DrawString("Valor", FonteNegrito, System.Drawing.Brushes.Black, marginEsquerda + 600, PosicaoDaColuna, New StringFormat)

        ' Calcular o número de linhas que podem ser impressas por página
        LinhasPorPagina = e.MarginBounds.Height / FonteNormal.GetHeight(e.Graphics) - 30

        'Ciclo entre as linhas do produtoTx
        PosicaoDaLinha = marginSuperior
        ' With a margin height of 900 and a FonteNormal height of 15, LinhasPorPagina is 900 / 15
        ' − 30 = 30. The For Each visits rows in grid order. The While draws a row at most once,
        ' because it sets Tag 1, and stops drawing once the page limit is reached, which leaves
        ' later rows at Tag 0 for the next page.
        For Each linhas As DataGridViewRow In GV.Rows
            While LinhaAtual < LinhasPorPagina AndAlso linhas.Cells(0).Tag = 0
                ' PosicaoDaLinha is a form field, not a local. The totals block below starts from
                ' its last value, or the top margin when this page prints no rows. Row y = top
                ' margin + row index × line height + header
                ' position − 65; with top 100, height 23 and header 470, row 0 lands at 505 and
                ' row 1 at 528.
                PosicaoDaLinha = marginSuperior + (LinhaAtual * EspacoEntreLinhas.GetHeight(e.Graphics))
                e.Graphics.DrawString(linhas.Cells(1).Value.ToString(), FonteNormal, System.Drawing.Brushes.Black, PosicaoDaColuna2, PosicaoDaLinha + PosicaoDaColuna - 65, New StringFormat)
                e.Graphics.DrawString(linhas.Cells(2).Value.ToString(), FonteNormal, System.Drawing.Brushes.Black, marginEsquerda + 600, PosicaoDaLinha + PosicaoDaColuna - 65, New StringFormat)
                e.Graphics.DrawLine(CanetaDaImpressora, PosicaoDaColuna2, PosicaoDaLinha + PosicaoDaColuna - 70, marginDireita + 20, PosicaoDaLinha + PosicaoDaColuna - 70)

                LinhaAtual += 1
                ' Marks the row as printed; HaLinhasPorImprimir and the next page's loop both rely
                ' on this mark.
                linhas.Cells(0).Tag = 1
            End While
        Next

        'para aqui é a lista de produto -----------------------------------------------
        PosicaoDaColuna = PosicaoDaLinha + PosicaoDaColuna - 35

        'Entrada de dados para não manualmente
        e.Graphics.DrawLine(CanetaDaImpressora, PosicaoDaColuna2, PosicaoDaColuna - 10, marginDireita + 20, PosicaoDaColuna - 10)
        ' The totals block starts 30 below the last row's text. With top 100, line height 23,
        ' header 390 and two rows, the last row's text is at 448, the position becomes 123 + 390 −
        ' 35 = 478, the rule is at 468 and SubTotal is at 488.
        PosicaoDaColuna += 10
        ' Each total gets a 70 by 25 box at marginEsquerda + 600, the same x as the Valor header
        ' and the price column, with its label 100 to the left. The values are the box texts as
        ' they stand, so SomaTotal must have run first.
        e.Graphics.DrawRectangle(CanetaDaImpressora, marginEsquerda + 600, PosicaoDaColuna - 5, 70, 25)
        e.Graphics.DrawString("SubTotal:", FonteNegrito, System.Drawing.Brushes.Black, marginEsquerda + 500, PosicaoDaColuna, New StringFormat)
        e.Graphics.DrawString(txtSubtotal.Text, FonteNegrito, System.Drawing.Brushes.Black, marginEsquerda + 600, PosicaoDaColuna, New StringFormat)
        PosicaoDaColuna += 35
        e.Graphics.DrawRectangle(CanetaDaImpressora, marginEsquerda + 600, PosicaoDaColuna - 5, 70, 25)
        e.Graphics.DrawString("Desconto:", FonteNegrito, System.Drawing.Brushes.Black, marginEsquerda + 500, PosicaoDaColuna, New StringFormat)
        e.Graphics.DrawString(txtadianta.Text, FonteNegrito, System.Drawing.Brushes.Black, marginEsquerda + 600, PosicaoDaColuna, New StringFormat)
        PosicaoDaColuna += 35
        e.Graphics.DrawRectangle(CanetaDaImpressora, marginEsquerda + 600, PosicaoDaColuna - 5, 70, 25)
        e.Graphics.DrawString("Total:", FonteNegrito, System.Drawing.Brushes.Black, marginEsquerda + 500, PosicaoDaColuna, New StringFormat)
        e.Graphics.DrawString(txttotal.Text, FonteNegrito, System.Drawing.Brushes.Black, marginEsquerda + 600, PosicaoDaColuna, New StringFormat)
        PosicaoDaColuna += 30
        e.Graphics.DrawRectangle(CanetaDaImpressora, PosicaoDaColuna2, PosicaoDaColuna - 5, 500, 25)
        e.Graphics.DrawString("Obs:", FonteNegrito, System.Drawing.Brushes.Black, PosicaoDaColuna2, PosicaoDaColuna, New StringFormat)
        PosicaoDaColuna += 30
        e.Graphics.DrawString(txtobs.Text, FonteNormal, System.Drawing.Brushes.Black, PosicaoDaColuna2, PosicaoDaColuna, New StringFormat)

        PosicaoDaColuna += 75
        e.Graphics.DrawLine(CanetaDaImpressora, PosicaoDaColuna2, PosicaoDaColuna - 10, marginDireita + 20, PosicaoDaColuna - 10)

        ' Warning image at x 20 and the entry terms at x 150, clear of the image, with the text
        ' lines stepping 20 and then 15 down.
        Using atencao As System.Drawing.Image = System.Drawing.Image.FromFile("C:\LogoSYS\atencao.jpg")
            e.Graphics.DrawImage(atencao, 20, PosicaoDaColuna + 10)
        End Using
        e.Graphics.DrawString("Atenção ao Cliente: (Entrada de equipamento pelo Cliente e aceitando condições abaixo)", FonteNegrito, System.Drawing.Brushes.Black, 150, PosicaoDaColuna, New StringFormat)
        PosicaoDaColuna += 20
        e.Graphics.DrawString("Se a solução prevista constar orçamento e durante o levantamento das informações o equipamento", FonteNormal, System.Drawing.Brushes.Black, 150, PosicaoDaColuna, New StringFormat)
        PosicaoDaColuna += 15
        e.Graphics.DrawString("for concertado será cobrado o valor mínimo da hora técnica, caso seja levantado durante o orçamento ", FonteNormal, System.Drawing.Brushes.Black, 150, PosicaoDaColuna, New StringFormat)
        PosicaoDaColuna += 15
        e.Graphics.DrawString("outro tipo de solução, o mesmo será informado via telefone, e o mesmo será autorizado ou não pelo ", FonteNormal, System.Drawing.Brushes.Black, 150, PosicaoDaColuna, New StringFormat)
        PosicaoDaColuna += 15
        e.Graphics.DrawString("cliente por telefone. ", FonteNormal, System.Drawing.Brushes.Black, 150, PosicaoDaColuna, New StringFormat)
        PosicaoDaColuna += 30

        e.Graphics.DrawString("Assinatura: - ___________________________________  Data : _______/ _______ / ______", FonteNormal, System.Drawing.Brushes.Black, 150, PosicaoDaColuna, New StringFormat)
        PosicaoDaColuna += 50
        e.Graphics.DrawLine(CanetaDaImpressora, PosicaoDaColuna2, PosicaoDaColuna - 10, marginDireita + 20, PosicaoDaColuna - 10)
        e.Graphics.DrawString("Atenção ao Cliente:", FonteNegrito, System.Drawing.Brushes.Black, 150, PosicaoDaColuna, New StringFormat)

        PosicaoDaColuna += 20
        e.Graphics.DrawString("Saida de Equipamento (Devolução de Equipamento para o Cliente) ", FonteNormal, System.Drawing.Brushes.Black, 150, PosicaoDaColuna, New StringFormat)
        PosicaoDaColuna += 30
        ' The return section prints the selected client's name on its signature line.
        e.Graphics.DrawString("Assinatura  " & txtcliente.Text & "  ___________________________________", FonteNormal, System.Drawing.Brushes.Black, 150, PosicaoDaColuna, New StringFormat)
        PosicaoDaColuna += 30
        e.Graphics.DrawString("Data : _______/ _______ / ______  ", FonteNormal, System.Drawing.Brushes.Black, 150, PosicaoDaColuna, New StringFormat)
        PosicaoDaColuna += 50
        e.Graphics.DrawLine(CanetaDaImpressora, PosicaoDaColuna2, PosicaoDaColuna - 10, marginDireita + 20, PosicaoDaColuna - 10)

        Using logoMini As System.Drawing.Image = System.Drawing.Image.FromFile("C:\LogoSYS\logoCiminomini.jpg")
            e.Graphics.DrawImage(logoMini, 20, PosicaoDaColuna + 10)
        End Using
        ' The protocol footer repeats the order number and the captured barcode next to the pickup
        ' instructions.
        e.Graphics.DrawString("Protocolo: " & txtNos.Text, FonteTitulo, System.Drawing.Brushes.Black, 300, PosicaoDaColuna, New StringFormat)

        PosicaoDaColuna += 30

        e.Graphics.DrawImage(codebar, PosicaoDaColuna2 + 580, PosicaoDaColuna)
        ' Disposed here because this bitmap is created fresh on every page.
        codebar.Dispose()
        e.Graphics.DrawString("Para retirada do Equipamento, é necessário deste comprovante ", FonteNormal, System.Drawing.Brushes.Black, 150, PosicaoDaColuna, New StringFormat)
        PosicaoDaColuna += 15
        e.Graphics.DrawString("junto com um documento com foto ", FonteNormal, System.Drawing.Brushes.Black, 150, PosicaoDaColuna, New StringFormat)
        PosicaoDaColuna += 30
        e.Graphics.DrawString("www.oficina.example - (00)90000-0000 - Rua Exemplo 100 Loja 1 ", FonteNormal, System.Drawing.Brushes.Black, 220, PosicaoDaColuna, New StringFormat)
        PosicaoDaColuna += 15
        e.Graphics.DrawString("Centro - Cidade Exemplo", FonteNormal, System.Drawing.Brushes.Black, 330, PosicaoDaColuna, New StringFormat)
        PosicaoDaColuna += 30
        e.Graphics.DrawLine(CanetaDaImpressora, PosicaoDaColuna2, PosicaoDaColuna, marginDireita + 20, PosicaoDaColuna)

        PaginaActual += 1
        ' A further page is requested only while some row still has Tag 0. LinhaAtual
        ' is reset to 0 at the start of each page.
        If HaLinhasPorImprimir() Then
            e.HasMorePages = True
        Else
            e.HasMorePages = False
        End If
    End Sub

    ''' <summary>
    ''' Returns True as soon as any row still has Tag 0. Tag is an Object compared with 0 through
    ''' Visual Basic conversion, so a Tag that was never set (Nothing) also counts as unprinted; the
    ''' BeginPrint handlers set 0 on every row anyway.
    ''' </summary>
    Private Function HaLinhasPorImprimir() As Boolean
        For Each linhas As DataGridViewRow In GV.Rows
            If linhas.Cells(0).Tag = 0 Then Return True
        Next
        Return False
    End Function

    ''' <summary>
    ''' Narrow receipt print. It pairs BeginPrint and PrintPage handlers the same way as the full
    ''' page, but shows the document in a maximized preview at 100% zoom instead of printing
    ''' directly.
    ''' </summary>
    Private Sub Imprimir_FornecedoresCupom()
        Try

            Dim DocPrint As System.Drawing.Printing.PrintDocument
            DocPrint = New System.Drawing.Printing.PrintDocument()
            AddHandler DocPrint.PrintPage, AddressOf RelatorioCupom
            AddHandler DocPrint.BeginPrint, AddressOf Inicio_ImpressaoCupom
            Dim PrintPreviewDialog1 As New PrintPreviewDialog
            With PrintPreviewDialog1
                .Document = DocPrint
                .WindowState = FormWindowState.Maximized
                .PrintPreviewControl.Zoom = 1.0
                .Text = RelatorioTitulo
                ' ShowDialog builds the preview pages by running the BeginPrint and PrintPage
                ' handlers, and returns when the user closes the window.
                .ShowDialog()
            End With
        Catch ex As Exception
            MsgBox(ex.Message.ToString)
        End Try

    End Sub
    ''' <summary>
    ''' Same reset as Inicio_Impressao. It runs each time the document is rendered, including when
    ''' the preview window prints it, so the rows are drawn again each time.
    ''' </summary>
    Private Sub Inicio_ImpressaoCupom(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs)
        For Each linhas As DataGridViewRow In GV.Rows
            linhas.Cells(0).Tag = 0
        Next
        PaginaActual = 1
    End Sub
    ''' <summary>
    ''' Receipt layout, 350 units wide: logo, order number, client name, address, city with CEP,
    ''' district and title, a boxed header, the unprinted rows, totals and observations. Paging
    ''' works as in Relatorio, through Tag and LinhaAtual.
    ''' </summary>
    Private Sub RelatorioCupom(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Dim cr As New Configuracoes
        'Variáveis (dados) que a Impresora precisa. Dados da Empresa que pode ser alterado para cada Usuário.
        Dim teste As String = "True"
        Dim IdAdmin As String
        Dim ConsultaEImprimeEmpresa As Boolean
        Dim nomeEmpresa As String
        Dim enderecoEmpresa As String
        Dim telefoneEmpresa As String
        Dim cidadeEmpresa As String
        Dim UFEmpresa As String
        IdAdmin = MDIprincipal.lblIdAdmin.Text
        ConsultaEImprimeEmpresa = cr.BuscaEmpresa(IdAdmin)
        nomeEmpresa = cr.gNomeEmpresa
        enderecoEmpresa = cr.genderecoEmpresa
        telefoneEmpresa = cr.gtelefoneEmpresa
        cidadeEmpresa = cr.gCidadeEmpresa
        UFEmpresa = cr.gUFEmpresa

        ' These local fonts hide the form fields of the same names within this method. FonteRodape
        ' here is 8 pt instead of the field's 7 pt, and FonteNegritoMenor still refers to the
        ' field.
        Dim FonteNegrito As New System.Drawing.Font("Arial", 9, System.Drawing.FontStyle.Bold)
        Dim FonteNormal As New System.Drawing.Font("Arial", 9)
        Dim FonteRodape As New System.Drawing.Font("Arial", 8)
        Dim marginSuperior As Single = e.MarginBounds.Top
        Dim marginDireita As Single = e.MarginBounds.Right
        Dim marginInferior As Single = e.MarginBounds.Bottom
        Dim marginEsquerda As Single = e.MarginBounds.Left

        LinhaAtual = 0
        Using logo As System.Drawing.Image = System.Drawing.Image.FromFile("C:\LogoSYS\logo.jpg")
            e.Graphics.DrawImage(logo, 20, 20)
        End Using
        'fim logomarca
        Dim PosicaoDaColuna As Single = 190
        Dim PosicaoDaColuna2 As Single = 20
        Dim NoS As String = Format(Now, "dd/MM")
        Dim DdataHora As Date = FormatDateTime(Now, DateFormat.LongTime)
        Dim DataHora As String = NoS & DdataHora
        DataHora = DataHora.Replace("/", "")
        DataHora = DataHora.Replace(":", "")

        PosicaoDaColuna2 = 200
        e.Graphics.DrawString("NOS:" & txtNos.Text, FonteNegrito, System.Drawing.Brushes.Black, 250, PosicaoDaColuna, New StringFormat)

        PosicaoDaColuna2 = 20
        e.Graphics.DrawString("Dados Clientes:", FonteNegritoMenor, System.Drawing.Brushes.Black, PosicaoDaColuna2, PosicaoDaColuna, New StringFormat)
        PosicaoDaColuna += 20
        e.Graphics.DrawString(txtcliente.Text, FonteRodape, System.Drawing.Brushes.Black, PosicaoDaColuna2, PosicaoDaColuna, New StringFormat)
        PosicaoDaColuna += 20
        e.Graphics.DrawString(txtenderecojunto.Text, FonteRodape, System.Drawing.Brushes.Black, PosicaoDaColuna2, PosicaoDaColuna, New StringFormat)
        PosicaoDaColuna += 20
        e.Graphics.DrawString(txtcidade.Text & txtcep.Text, FonteRodape, System.Drawing.Brushes.Black, PosicaoDaColuna2, PosicaoDaColuna, New StringFormat)
        PosicaoDaColuna += 20
        e.Graphics.DrawString(txtbairro.Text, FonteRodape, System.Drawing.Brushes.Black, PosicaoDaColuna2, PosicaoDaColuna, New StringFormat)
        PosicaoDaColuna += 20
        e.Graphics.DrawString(txttituloServiço.Text, FonteRodape, System.Drawing.Brushes.Black, PosicaoDaColuna2, PosicaoDaColuna, New StringFormat)
        PosicaoDaColuna += 40
        LinhaAtual = 0
        Dim areaCor As New SolidBrush(Color.LightGray)
        Dim area As New System.Drawing.Rectangle(PosicaoDaColuna2, PosicaoDaColuna - 5, 350, 30)
        Dim CorRegiao As New Region(area)
        e.Graphics.DrawRectangle(CanetaDaImpressora, PosicaoDaColuna2, PosicaoDaColuna - 5, 350, 30)
        e.Graphics.DrawString("Descrição", FonteNegrito, System.Drawing.Brushes.Black, 80, PosicaoDaColuna, New StringFormat)
        e.Graphics.DrawString("Valor", FonteNegrito, System.Drawing.Brushes.Black, 300, PosicaoDaColuna, New StringFormat)
        ' Calcular o número de linhas que podem ser impressas por página
        LinhasPorPagina = e.MarginBounds.Height / FonteNormal.GetHeight(e.Graphics) - 30

        'Ciclo entre as linhas do produtoTx
        PosicaoDaLinha = marginSuperior
        ' Same loop as Relatorio, with the row limit taken from FonteNormal's height and rows
        ' spaced by EspacoEntreLinhas. With a header at 330 and a top margin of 100, row 0 prints
        ' at 365.
        For Each linhas As DataGridViewRow In GV.Rows
            While LinhaAtual < LinhasPorPagina AndAlso linhas.Cells(0).Tag = 0
                PosicaoDaLinha = marginSuperior + (LinhaAtual * EspacoEntreLinhas.GetHeight(e.Graphics))
                ' The receipt lists the description (cell 1) and the price (cell 2) under their
                ' headers.
                e.Graphics.DrawString(linhas.Cells(1).Value.ToString(), FonteNormal, System.Drawing.Brushes.Black, PosicaoDaColuna2, PosicaoDaLinha + PosicaoDaColuna - 65, New StringFormat)
                e.Graphics.DrawString(linhas.Cells(2).Value.ToString(), FonteNormal, System.Drawing.Brushes.Black, 300, PosicaoDaLinha + PosicaoDaColuna - 65, New StringFormat)
                e.Graphics.DrawLine(CanetaDaImpressora, PosicaoDaColuna2, PosicaoDaLinha + PosicaoDaColuna - 70, 350, PosicaoDaLinha + PosicaoDaColuna - 70)
                LinhaAtual += 1
                linhas.Cells(0).Tag = 1
            End While
        Next

        'para aqui é a lista de produto -----------------------------------------------
        PosicaoDaColuna = PosicaoDaLinha + PosicaoDaColuna - 35

        'Entrada de dados para não manualmente
        e.Graphics.DrawLine(CanetaDaImpressora, PosicaoDaColuna2, PosicaoDaColuna - 10, 350, PosicaoDaColuna - 10)
        PosicaoDaColuna += 10
        e.Graphics.DrawString("SubTotal:", FonteNegrito, System.Drawing.Brushes.Black, 200, PosicaoDaColuna, New StringFormat)
        e.Graphics.DrawString(txtSubtotal.Text, FonteNegrito, System.Drawing.Brushes.Black, 300, PosicaoDaColuna, New StringFormat)

        PosicaoDaColuna += 35
        e.Graphics.DrawString("Desconto:", FonteNegrito, System.Drawing.Brushes.Black, 200, PosicaoDaColuna, New StringFormat)
        e.Graphics.DrawString(txtadianta.Text, FonteNegrito, System.Drawing.Brushes.Black, 300, PosicaoDaColuna, New StringFormat)
        PosicaoDaColuna += 35
        e.Graphics.DrawString("Total:", FonteNegrito, System.Drawing.Brushes.Black, 200, PosicaoDaColuna, New StringFormat)
        e.Graphics.DrawString(txttotal.Text, FonteNegrito, System.Drawing.Brushes.Black, 300, PosicaoDaColuna, New StringFormat)
        PosicaoDaColuna += 30

        e.Graphics.DrawString("Obs:", FonteNegrito, System.Drawing.Brushes.Black, PosicaoDaColuna2, PosicaoDaColuna, New StringFormat)
        PosicaoDaColuna += 30
        e.Graphics.DrawString(txtobs.Text, FonteNormal, System.Drawing.Brushes.Black, PosicaoDaColuna2, PosicaoDaColuna, New StringFormat)

        PaginaActual += 1
        If HaLinhasPorImprimir() Then
            e.HasMorePages = True
        Else
            e.HasMorePages = False
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        DELETALINHACOMPRADA()
    End Sub
    'Deleta Linha do produtos
    Sub DELETALINHACOMPRADA()
        ' Removes the first selected grid row and recomputes the subtotal. With no row selected,
        ' SelectedRows(0) throws and the Catch only recomputes, so the grid is unchanged.
        Try
            GV.Rows.RemoveAt(GV.SelectedRows(0).Index)
            SomaProdução()
        Catch ex As Exception
            SomaProdução()
        End Try
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Imprimir_FornecedoresCupom()
    End Sub

    Private Sub TabPage1_Click(sender As Object, e As EventArgs) Handles TabPage1.Click

    End Sub

    ''' <summary>
    ''' Opens FrmCliente's default instance without waiting for it; the client combo is refreshed
    ''' only by Button8.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        FrmCliente.Show()
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        ' The binding is removed before Items.Clear because WinForms refuses to change Items while
        ' a DataSource is set.
        txtcliente.DataSource = Nothing
        txtcliente.DisplayMember = Nothing
        txtcliente.Items.Clear()
        carregaCliente()
    End Sub

    'TextBox BuscaProduto: 
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        FrmHelpCaixaNomedosProdutos.Show()
    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        BuscaProduto()
    End Sub
    ''' <summary>
    ''' Looks up a product by the barcode box for the current admin. On success it fills quantity 1,
    ''' the sale price and the product name, ready for Button2 to add. On failure it clears the name
    ''' and price but keeps the barcode.
    ''' </summary>
    Sub BuscaProduto()
        Dim IDAdmin As String = MDIprincipal.lblIdAdmin.Text
        Dim CR As New Configuracoes
        Dim cProdutoCadBarras, cProduto, cPrecoVenda, cCodigoBarras, cDescricao As String
        Dim RESULTADO As Boolean
        cProdutoCadBarras = txtcodigoBarras.Text

        RESULTADO = CR.BuscaProdutoCadastradorCodigoBarrasCaixa(cProdutoCadBarras, IDAdmin)
        If RESULTADO = True Then
            cProduto = CR.gProduto
            cDescricao = CR.gDescricaoProduto
            cPrecoVenda = CR.gPrecoVenda
            txtQuantidade.Text = "1"
            txtValorFatura.Text = cPrecoVenda
            txtProcuraProduto.Text = cProduto
            txtValorFatura.Text = cPrecoVenda
        Else
            MsgBox("Nenhum Produto Encontrado", MsgBoxStyle.Exclamation, "Produto")
            txtProcuraProduto.Text = ""
            txtProcuraProduto.Text = ""
            txtValorFatura.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Same lookup, keyed by product name. On success it also fills the barcode box, so the added
    ''' row carries a code. On failure only the name and price are cleared.
    ''' </summary>
    Sub BuscaProdutoPORProduto()
        Dim IDAdmin As String = MDIprincipal.lblIdAdmin.Text
        Dim CR As New Configuracoes
        Dim cProduto, cPrecoVenda, cCodigoBarras, cDescricao, quantidade As String
        Dim RESULTADO As Boolean
        cProduto = txtProcuraProduto.Text
        RESULTADO = CR.BuscaProdutoCadastradorPRODUTO(cProduto, IDAdmin)
        If RESULTADO = True Then
            cProduto = CR.gProduto
            cDescricao = CR.gDescricaoProduto
            cPrecoVenda = CR.gPrecoVenda
            cCodigoBarras = CR.gCodigoBarras
            txtValorFatura.Text = cPrecoVenda
            txtcodigoBarras.Text = cCodigoBarras
            txtQuantidade.Text = "1"
        Else
            MsgBox("Nenhum Produto Encontrado", MsgBoxStyle.Exclamation, "Produto")
            txtProcuraProduto.Text = ""

            txtValorFatura.Text = ""
        End If
    End Sub

    Private Sub txtcodigoBarras_TextChanged(sender As Object, e As EventArgs) Handles txtcodigoBarras.TextChanged

    End Sub

    ''' <summary>
    ''' Recomputes the total, then saves; unlike Button4, the form stays open after saving.
    ''' </summary>
    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        SomaTotal()
        salva()
    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        BuscaDataCaixa()
    End Sub

    ''' <summary>
    ''' Checks for an open cash register dated today (ddMMyyyy) with the form-level cr, and on
    ''' success continues in ResultadoTrue, which reads the lookup's results from that same
    ''' instance. A failed lookup does nothing.
    ''' </summary>
    Sub BuscaDataCaixa()
        Dim IdAdmin As String = MDIprincipal.lblIdAdmin.Text
        DataSistema = Format(Now, "ddMMyyyy")
        resultado = cr.BuscaCaixaAbertoNOVO(DataSistema, IdResp, IdAdmin)
        If resultado = True Then
            ResultadoTrue()
        Else
        End If


    End Sub

    ''' <summary>
    ''' Uses the register data left in cr. If the status converts to False and the register date
    ''' equals today's ddMMyyyy, the grid rows go to FrmBalcao and this form closes. Otherwise the
    ''' user may open a new register, after which the method reads it back and calls itself again.
    ''' </summary>
    Sub ResultadoTrue()
        NomeCaixa = cr.gNomeCaixa
        DataSistema = cr.gIdDataCaixa
        ' flgStatusCaixa, idNumero and DATAHOJE are locals here and hide the form fields of the
        ' same names, while NomeCaixa, DataSistema and horaSistema still write the fields.
        Dim flgStatusCaixa As String = cr.gFlgStatusCaixa
        horaSistema = cr.ghoraCaixa
        Dim idNumero As String = cr.gidNumeroCaixa
        Dim DATAHOJE As String
        DATAHOJE = Format(Now, "ddMMyyyy")
        ' The status string is compared with the Boolean False through Visual Basic conversion, so
        ' the text False matches; that is the value this method writes when it opens a register.
        If flgStatusCaixa = False And DataSistema = DATAHOJE Then

            FrmBalcao.lblNomeCaixa.Text = NomeCaixa
            FrmBalcao.lbldataCaixa.Text = Format(Now, "dd/MM/yyyy")
            FrmBalcao.lblIdCaixa.Text = idNumero
            FrmBalcao.Show()

            ' Only the barcode, the attendant name and quantity 1 are set on FrmBalcao before its
            ' BuscaProduto runs for each row; the grid's description and price are not handed to
            ' it.
            For Each linhas As DataGridViewRow In GV.Rows
                'buscando os dados na data grid
                Dim ccodigo As String = linhas.Cells(0).Value
                Dim produto As String = linhas.Cells(1).Value
                Dim quant As String = "1"
                Dim preco As String = linhas.Cells(2).Value

                FrmBalcao.txtcodigoBarras.Text = ccodigo
                FrmBalcao.lblatendente.Text = MDIprincipal.lblUser.Text
                FrmBalcao.txtquantidade.Text = quant
                FrmBalcao.BuscaProduto()
            Next

            ' Payment defaults to Dinheiro, and focus goes to the amount-paid box with its text
            ' selected, so typing replaces it.
            FrmBalcao.cboPagamento.Text = "Dinheiro"
            FrmBalcao.txtvalorPago.Focus()
            FrmBalcao.txtvalorPago.SelectAll()
            Dispose()
            Close()

        Else

            Try
                Dim caixa As MsgBoxResult
                ' Reached when the register's status or date fails the test above; answering No
                ' leaves everything as it is.
                caixa = MsgBox("Deseja Abrir um Novo Caixa", vbYesNo, "Caixa")
                If caixa = vbYes Then
                    Dim SaldoCaixa As String
                    SaldoCaixa = InputBox("Qual O Saldo Atual do Seu Caixa?", "Saldo anterior")

                    ' The opening balance must convert: a blank or non-numeric answer makes
                    ' FormatNumber throw, and the Catch shows the register-creation error.
                    SaldoCaixa = FormatNumber(SaldoCaixa, 2)
                    DataSistema = Format(Now, "ddMMyyyy")
                    Dim horaSistema As String
                    ' "HH" is the 24-hour clock, so 14:05 is stored as 1405.
                    horaSistema = Format(Now, "HHmm")
                    flgStatusCaixa = "False"
                    ' The register name is Ca followed by today's ddMMyyyy digits.
                    Dim NomeCaixa2 As String = "Ca" & DataSistema
                    Dim IdAdmin As String = MDIprincipal.lblIdAdmin.Text
                    ' Opens the register with status "False", then reads it back for its id and
                    ' passes the items on to FrmBalcao.
                    cr.CadastraAbreCaixa(NomeCaixa2, DataSistema, horaSistema, flgStatusCaixa, SaldoCaixa, SegundaData, IdResp, IdAdmin)
                    FrmBalcao.lblNomeCaixa.Text = NomeCaixa2
                    ' Reads the new register back with BuscaCaixaAberto (BuscaDataCaixa uses
                    ' BuscaCaixaAbertoNOVO) and, when it is found, calls ResultadoTrue again so
                    ' the first branch moves the items. If that read-back still fails the status
                    ' or date test, the prompt appears again.
                    resultado = cr.BuscaCaixaAberto(DataSistema, IdResp, IdAdmin)
                    idNumero = cr.gidNumeroCaixa
                    Dim Data As String = cr.gIdDataCaixa
                    FrmBalcao.lbldataCaixa.Text = Format(Now, "dd/MM/yyyy")
                    FrmBalcao.lblIdCaixa.Text = idNumero
                    If resultado = True Then ResultadoTrue()
                End If

            Catch ex As Exception
                MsgBox("Ocorreu um Erro em Criar um Caixa,Contate o suporte", MsgBoxStyle.Exclamation, "Criação Caixa")
            End Try

        End If
    End Sub

    Private Sub txtadianta_TextChanged(sender As Object, e As EventArgs) Handles txtadianta.TextChanged

    End Sub

    ''' <summary>
    ''' Moves the order to the cash screen in one step. It fills locals from lblid, lblcaixa and
    ''' lbldata and queries today's register, then takes the register id, name, date and attendant
    ''' from FrmBalcao's labels. Each grid row's barcode is set on FrmBalcao and its BuscaProduto
    ''' called, then FrmBalcao is shown; any error in that loop is swallowed.
    ''' </summary>
    Sub IrCAIXA()
        Dim cr As New Configuracoes
        Dim IDitem, nomeCaixa2, cDataCaixa, IdAtendente As String
        Dim resultado As Boolean
        Dim idNumero As String


        IDitem = lblid.Text
        nomeCaixa2 = lblcaixa.Text
        cDataCaixa = lbldata.Text
        Dim tipo As String = "0,00"
        Dim subT As String = txtadianta.Text
        Dim total As String = txttotal.Text
        Dim desconto As String = "0,00"
        Dim produto As String = "Pedido nº: " & txtNos.Text
        Dim TOtalVendido As Decimal = txttotal.Text
        Dim quantidade As String = "001"
        IdAtendente = MDIprincipal.lblUser.Text
        Dim IdAdmin As String = MDIprincipal.lblIdAdmin.Text
        Dim idResp As Integer = MDIprincipal.lblReferenciaCaixa.Text

        DataSistema = Format(Now, "ddMMyyyy")
        ' The lookup results go into the form fields DataSistema, flgStatusCaixa and horaSistema,
        ' while the register name taken from it is overwritten again from FrmBalcao below.
        resultado = cr.BuscaCaixaAberto(DataSistema, idResp, IdAdmin)
        nomeCaixa2 = cr.gNomeCaixa
        DataSistema = cr.gIdDataCaixa
        flgStatusCaixa = cr.gFlgStatusCaixa
        horaSistema = cr.ghoraCaixa
        idNumero = cr.gidNumeroCaixa
        IDitem = FrmBalcao.lblIdCaixa.Text
        nomeCaixa2 = FrmBalcao.lblNomeCaixa.Text
        cDataCaixa = FrmBalcao.lbldataCaixa.Text
        IdAtendente = FrmBalcao.lblatendente.Text

        Try
            For Each linhas As DataGridViewRow In GV.Rows
                Dim novoquantidade As String = "1"
                Dim ccodigo As String = linhas.Cells(0).Value
                Dim produto2 As String = linhas.Cells(1).Value
                Dim precoUnitario As String = linhas.Cells(2).Value
                FrmBalcao.txtcodigoBarras.Text = ccodigo
                FrmBalcao.BuscaProduto()
            Next

            FrmBalcao.Show()

        Catch ex As Exception

        End Try
    End Sub


End Class
