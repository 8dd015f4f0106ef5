' Charges the open quote's grid rows to a monthly-account customer: each item is recorded, and its
' total is added to that customer's running balance. Stock is then lowered through TiraEstoque,
' and the sale is printed or saved through Imprimir_Fornecedores and gravar. A customer-search
' panel fills txtCliente before that charge is enabled; keyboard events on txtMensalista and
' gvClientes both end in SelecionaCliente. Two buttons write NFe command lines into text files,
' and chamaFrete turns the freight-mode code into a description. The nested AssinaturaDigitalClass
' signs one element of an XML file in place and reports the outcome through numeric and text
' result fields.
Imports System.Xml
Imports System.IO
Imports iTextSharp.text
Imports iTextSharp.text.pdf
Imports System.Data
Imports System.Data.SqlClient
Imports System.Text
Imports System.Security.Cryptography.X509Certificates
Imports System.Security.Cryptography.Xml


Partial Public Class FrmOrcamentoProdutos
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Posts every PDV row whose cell 0 holds a value as a "pendente" mensalista charge dated
    ''' today, then calls gravar once after the loop. Without a session id in txtCodID, it only
    ''' shows a warning and posts nothing.
    ''' </summary>
    Private Sub Button16_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button16.Click
        Dim produto As String
        ' These are declared outside the loop, so the discount and its per-item share carry over
        ' from one row to the next.
        Dim igual As Decimal = 0
        Dim descontoitem As Decimal = 0
        Dim descontoitens As Decimal = 0
        Dim total As Decimal
        Dim unidade As String

        Dim iduser As String = MDIprincipal.lblIdAdmin.Text

        'verifico se não tem a sessão criada
        If txtCodID.Text = "" Then
            MsgBox("tem que criar sessão, clique em Novo", MsgBoxStyle.Exclamation, "Validação")
        Else
            For Each row As DataGridViewRow In PDV.Rows
                'tenho que deixar a variavel row localizada fora das minhas celulas, pois se não da 
                'erro de referencia nula, logico o valor esta nullo ai ele reclamava
                If Not row.Cells(0).Value Is Nothing Then
                    produto = row.Cells(0).Value
                    Quantidade = row.Cells(1).Value
                    unidade = row.Cells(2).Value
                    valor = row.Cells(2).Value
                    CodigoBarras = row.Cells(4).Value
                    ' The line total is the unit value times the quantity; for example, 2,50 × 3
                    ' gives 7,50.
                    total = valor * Quantidade

                    ' An empty discount box is written back as "0,00", so later rows and later
                    ' reads find a number; descontoitem then keeps its earlier value, which is 0
                    ' on the first row.
                    If txtdesconto.Text = "" Then
                        txtdesconto.Text = "0,00"
                    Else
                        descontoitem = txtdesconto.Text
                    End If

                    ' The discount is split evenly over the item count in txtItens; for example,
                    ' 10,00 over 4 items gives 2,50 per item, rounded to two places. A zero count
                    ' skips the division and leaves the previous share.
                    igual = txtItens.Text
                    If igual = "0,00" Then
                    Else
                        descontoitens = descontoitem / igual
                        descontoitens = FormatNumber(descontoitens, 2)
                    End If
                    Dim status As String = "pendente"
                    Cliente = txtCliente.Text
                    ' Formatting to a short date and converting back drops the time of day, so the
                    ' charge is stored at midnight.
                    Dim dataAgora As Date = FormatDateTime(Now(), DateFormat.ShortDate)

                    ' The success flag from this insert decides below whether stock is lowered or
                    ' the user is asked about a receipt.
                    Dim gv As Boolean = cr.CadastroMensalista(Cliente, dataAgora, valor, produto, status, Quantidade, CodigoBarras, descontoitens, total, iduser)
                    ' The lookup stores the customer's current balance text in
                    ' cr.gValorBuscaSaldoPagamentoMensalista; an empty string means the customer
                    ' has no balance record yet.
                    Dim BuscaSaldoPagamentoMensalista As Boolean = cr.BuscaSaldoPagamentoMensalista(Cliente, iduser)

                    Dim montaNovoValor As String = cr.gValorBuscaSaldoPagamentoMensalista
                    Dim cadastraSaldoPagamentoMensalista As Boolean
                    If montaNovoValor = "" Then

                        total = FormatNumber(total, 2)
                        ' With no existing balance, a new record is created that starts at this
                        ' row's total.
                        cadastraSaldoPagamentoMensalista = cr.cadastraSaldoPagamentoMensalista(Cliente, total, iduser)
                    Else
                        ' Both branches add the row total to the stored balance and update it. For
                        ' example, a stored "12,50" plus 7,50 becomes 20,00, which FormatNumber
                        ' keeps at two decimals.
                        If montaNovoValor = "0" Or montaNovoValor = "0,00" Then
                            montaNovoValor = montaNovoValor + total
                            montaNovoValor = FormatNumber(montaNovoValor, 2)
                            cadastraSaldoPagamentoMensalista = cr.SaldoPagamentoMensalista(Cliente, montaNovoValor, iduser)
                        Else
                            montaNovoValor = montaNovoValor + total
                            montaNovoValor = FormatNumber(montaNovoValor, 2)
                            cadastraSaldoPagamentoMensalista = cr.SaldoPagamentoMensalista(Cliente, montaNovoValor, iduser)
                        End If
                    End If

                    ' On a successful insert, the current row's stock is lowered, and the receipt
                    ' routine runs twice with no prompt.
                    If gv = True Then
                        ' TiraEstoque lowers the stock of the current row, so this row is made current.
                        PDV.CurrentCell = row.Cells(0)
                        TiraEstoque()

                        Imprimir_Fornecedores()
                        Imprimir_Fornecedores()

                    Else
                        If MsgBox("Deseja Imprimir um comprovante?", MsgBoxStyle.YesNo, "Comprovante") = vbYes Then

                            Imprimir_Fornecedores()
                            Imprimir_Fornecedores()

                        Else
                        End If

                    End If
                End If

            Next row
            ' gravar runs once for the whole grid, after every row has been posted.
            gravar()
        End If
    End Sub

    ''' <summary>
    ''' Posts one item the same way as Button16, with the values passed as strings; valorquantidade
    ''' is the already-multiplied line total and also seeds a new balance.
    ''' </summary>
    Sub CadastraMensalista(ByVal produto As String, ByVal quantidade As String, ByVal uni As String, ByVal valor As String, ByVal codigobarras As String, ByVal valorquantidade As String)

        Dim cr As New Configuracoes

        Dim igual As Decimal = 0
        Dim descontoitem As Decimal = 0
        Dim descontoitens As Decimal
        Dim total As Decimal = valorquantidade

        If txtdesconto.Text = "" Then
            txtdesconto.Text = "0,00"
        Else
            descontoitem = txtdesconto.Text
        End If

        igual = txtItens.Text
        ' A zero item count raises a DivideByZeroException here, because Decimal division by zero
        ' throws.
        descontoitens = descontoitem / igual
        descontoitens = FormatNumber(descontoitens, 2)

        Dim status As String = "pendente"
        Cliente = txtCliente.Text
        Dim dataAgora As Date = FormatDateTime(Now(), DateFormat.ShortDate)
        Dim iduser As String = MDIprincipal.lblIdAdmin.Text

        Dim gv As Boolean = cr.CadastroMensalista(Cliente, dataAgora, valor, produto, status, quantidade, codigobarras, descontoitens, valorquantidade, iduser)
        Dim BuscaSaldoPagamentoMensalista As Boolean = cr.BuscaSaldoPagamentoMensalista(Cliente, iduser)

        Dim montaNovoValor As String = cr.gValorBuscaSaldoPagamentoMensalista
        Dim cadastraSaldoPagamentoMensalista As Boolean
        If montaNovoValor = "" Then

            cadastraSaldoPagamentoMensalista = cr.cadastraSaldoPagamentoMensalista(Cliente, total, iduser)
        Else
            If montaNovoValor = "0" Or montaNovoValor = "0,00" Then
                montaNovoValor = montaNovoValor + total
                montaNovoValor = FormatNumber(montaNovoValor, 2)
                cadastraSaldoPagamentoMensalista = cr.SaldoPagamentoMensalista(Cliente, montaNovoValor, iduser)
            Else
                montaNovoValor = montaNovoValor + total
                montaNovoValor = FormatNumber(montaNovoValor, 2)
                cadastraSaldoPagamentoMensalista = cr.SaldoPagamentoMensalista(Cliente, montaNovoValor, iduser)
            End If
        End If

        ' If the insert fails, the form is closed and disposed whether or not the receipt is
        ' printed.
        If gv = True Then
            TiraEstoque()
        Else
            If MsgBox("Deseja Imprimir um comprovante?", MsgBoxStyle.YesNo, "Comprovante") = vbYes Then
                Imprimir_Fornecedores()
                Close()
                Dispose()
            Else
                Close()
                Dispose()
            End If
        End If
        gravar()

    End Sub

    ''' <summary>
    ''' Lowers stock for the PDV current row, so callers must make the sold row current first, as
    ''' Button16 does.
    ''' </summary>
    Sub TiraEstoque()
        Dim cr1 As New Configuracoes

        Dim iduser As String = MDIprincipal.lblIdAdmin.Text
        ' Despite its name, produto holds the current row's cell 1, which is the amount subtracted
        ' from stock; cell 4 is the barcode used for the lookup.
        Dim produto As String = PDV.CurrentRow.Cells(1).Value.ToString
        Dim CodBarra As String = PDV.CurrentRow.Cells(4).Value.ToString

        ' The barcode lookup fills gidnumeroBaixaEstoque and gquantidadeBaixaEstoque; if it
        ' returns False, stock is left untouched.
        Dim CodigoBarras As Boolean = cr1.LocalizaBaixaEstoquePeloBalcao(CodBarra, iduser)
        Dim idestoque As String = cr1.gidnumeroBaixaEstoque
        Dim quantidadeestoque As String = cr1.gquantidadeBaixaEstoque

        Dim AlteraEstoque As Boolean
        'retira do estoque
        If CodigoBarras = True Then
            ' The stock text minus the sold amount gives the new level; for example, 5 in stock
            ' minus 4 sold gives 1.
            Dim montaNovoValorEstoque As String = quantidadeestoque - produto

            ' At 1 or below, the user is warned, but the same new value is still written, so zero
            ' or negative stock is stored as computed.
            If montaNovoValorEstoque <= 1 Then
                Dim retirado As String
                MsgBox("O estoque esta com " + montaNovoValorEstoque + ", favor avisar o administrador da empresa", MsgBoxStyle.Exclamation, "Estoque")
                retirado = montaNovoValorEstoque
                AlteraEstoque = cr1.AtualizaEstoqueBalcao(idestoque, retirado, iduser)

            Else
                Dim retirado As String
                retirado = montaNovoValorEstoque
                AlteraEstoque = cr1.AtualizaEstoqueBalcao(idestoque, retirado, iduser)
            End If
        End If

    End Sub

    Private Sub StatusStrip2_ItemClicked(ByVal sender As Object, ByVal e As ToolStripItemClickedEventArgs) Handles StatusStrip2.ItemClicked
    End Sub
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cbomodFrete.SelectedIndexChanged
    End Sub

    ''' <summary>
    ''' Maps the freight-mode codes 0 to 4 and 9 to their descriptions in lblmodFrete; any other
    ''' code leaves the label unchanged.
    ''' </summary>
    Sub chamaFrete()
        If cbomodFrete.SelectedItem.ToString = "0" Then
            lblmodFrete.Text = "Contratação do Frete por conta do Remetente (CIF)"
        End If

        If cbomodFrete.SelectedItem.ToString = "1" Then
            lblmodFrete.Text = "Contratação do Frete por conta do Destinatário (FOB)"
        End If

        If cbomodFrete.SelectedItem.ToString = "2" Then
            lblmodFrete.Text = "Contratação do Frete por conta de Terceiros"
        End If
        If cbomodFrete.SelectedItem.ToString = "3" Then
            lblmodFrete.Text = "Transporte Próprio por conta do Remetente"
        End If
        If cbomodFrete.SelectedItem.ToString = "4" Then
            lblmodFrete.Text = "Transporte Próprio por conta do Destinatário;"
        End If
        If cbomodFrete.SelectedItem.ToString = "9" Then
            lblmodFrete.Text = "Sem Ocorrência de Transporte."
        End If
    End Sub
    Private Sub PagToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PagToolStripMenuItem.Click
        cboPagamento.Focus()
        cboPagamento.SelectAll()
    End Sub

    ''' <summary>
    ''' Writes a single NFe validation command, naming an unsigned XML file, into a command text
    ''' file.
    ''' </summary>
    Private Sub Button17_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button17.Click
        Dim _Arquivo As String
        _Arquivo = "C:\ACBrMonitorPLUS\Ent.txt"
        'To create a file
        Dim fcreate As FileStream = File.Create(_Arquivo)
        Dim saidaELER_TXT = "NFe.VALIDARNFE(""c:\PeldavioXML\testeXMLNaoAssinado.xml"")"
        ' GetBytes returns only the encoded characters, so no byte-order mark is written even
        ' though the encoding is built with one.
        Dim infototexto = New UTF8Encoding(True).GetBytes(saidaELER_TXT)
        fcreate.Write(infototexto, 0, infototexto.Length)
        fcreate.Close()
    End Sub

    Private Sub Panel2_Paint(sender As Object, e As PaintEventArgs) Handles Panel2.Paint

    End Sub

    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click

        Dim _Arquivo As String
        _Arquivo = "M:\Ent.txt"
        'To create a file
        Dim fcreate As FileStream = File.Create(_Arquivo)

        ' The lines are joined with CRLF into one NFE.CriarNFe command. The opening quote sits in
        ' the first element and the closing quote and parenthesis in the last, so all INI-style
        ' sections form one quoted argument.
        Dim saidaELER_TXT = String.Join(vbCrLf, {"NFE.CriarNFe(""[Identificacao]", "NaturezaOperacao=VENDA PRODUCAO DO ESTAB.", "Modelo = 55", "Serie = 1", "Codigo = 19", "Numero = 19", "Serie = 1", "Emissao = 24 / 3 / 2009", "Saida = 24 / 3 / 2009", "Tipo = 1", "FormaPag = 0",
            "[Emitente]", "CNPJ = XXXXXXXXXXXXXX", "IE = XXXXXXXXXXXX", "Razao=RAZAO SOCIAL DO DESTINATARIO LTDA EPP", "Fantasia=NOME FANTASIA", "Fone = 1500000000", "CEP = 18270000", "Logradouro=Rua Modelo", "Numero = 1000", "Complemento =", "Bairro = Centro", "CidadeCod = 3554003", "Cidade = Tatui", "UF = SP",
            "[Destinatario]", "CNPJ = 00000000000191", "IE = 000000000000", "ISUF=", "NomeRazao=EMPRESA EXEMPLO DE SISTEMAS LTDA - ME", "Fone = 1500000000", "CEP = 18270000", "Logradouro=Rua Exemplo", "Numero = 34", "Complemento =", "Bairro = Centro", "CidadeCod = 3554003", "Cidade = Tatui", "UF = SP",
            "[Produto001]", "CFOP = 5101", "Codigo = 67", "Descricao=ALHO 400 G", "Unidade = KG", "Quantidade = 100", "ValorUnitario = 10", "ValorTotal = 100",
            "[ICMS001]", "CST = 0", "ValorBase = 1000", "Aliquota = 18", "valor = 180",
            "[total]", "BaseICMS = 1000", "ValorICMS = 180", "ValorProduto = 1000", "ValorNota=1000"")"})
        Dim infototexto = New UTF8Encoding(True).GetBytes(saidaELER_TXT)
        fcreate.Write(infototexto, 0, infototexto.Length)
        fcreate.Close()
    End Sub

    Private Sub txtCliente_TextChanged(sender As Object, e As EventArgs) Handles txtCliente.TextChanged

    End Sub

    Private Sub gvClientes_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles gvClientes.CellContentClick

    End Sub

    ''' <summary>
    ''' Opens the customer panel (Panel4) over the product list; typing in txtMensalista lists the
    ''' customers whose name starts with the text.
    ''' </summary>
    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click, ClienteMensalitaaltMToolStripMenuItem.Click
        Panel4.Visible = True
        txtMensalista.Text = ""
        txtMensalista.Focus()
    End Sub

    ''' <summary>
    ''' Re-queries customers on every keystroke and rebinds the grid. Any error is swallowed, which
    ''' leaves the previous list on screen.
    ''' </summary>
    Private Sub txtMensalista_TextChanged(sender As Object, e As EventArgs) Handles txtMensalista.TextChanged
        Try
            With gvClientes
                ' The customer query is filtered by the logged-in admin id as well as by the typed
                ' text.
                .DataSource = cr.ConsultaClienteNome(txtMensalista.Text, MDIprincipal.lblIdAdmin.Text).WelroRenTbCliente
                .SelectionMode = DataGridViewSelectionMode.FullRowSelect
                .DefaultCellStyle.SelectionBackColor = Color.Green
                .DefaultCellStyle.SelectionForeColor = Color.Yellow
                ' Column 0 is the Id and column 1 the CPF, hidden but read in CellEnter.
                .Columns(0).Visible = False
                .Columns(1).Visible = False
                .Columns(2).Width = 300
                .Columns(2).HeaderText = "Nome"
            End With
        Catch ex As Exception

        End Try
    End Sub

    Private Sub txtMensalista_KeyDown(sender As Object, e As KeyEventArgs) Handles txtMensalista.KeyDown
        ' Up and Down are marked handled so the caret does not move, and focus passes to the
        ' result grid for arrow navigation.
        If e.KeyCode = Keys.Down Or e.KeyCode = Keys.Up Then
            e.Handled = True
            gvClientes.Focus()
        End If
    End Sub

    Private Sub txtMensalista_KeyUp(sender As Object, e As KeyEventArgs) Handles txtMensalista.KeyUp
        ' KeyCode ignores modifiers, so Enter with Shift or Ctrl also selects from the text box.
        If e.KeyCode = Keys.Enter Then SelecionaCliente()
    End Sub

    ''' <summary>
    ''' The customer of the row entered becomes the quote's customer; cell 2 is the name, cell 1 the CPF.
    ''' </summary>
    Private Sub gvClientes_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles gvClientes.CellEnter
        txtCliente.Text = gvClientes.CurrentRow.Cells(2).Value.ToString
        lblCpf.Text = gvClientes.CurrentRow.Cells(1).Value.ToString
    End Sub

    ''' <summary>
    ''' Enter is suppressed so the grid does not move to the next row before KeyUp takes this one.
    ''' </summary>
    Private Sub gvClientes_KeyDown(sender As Object, e As KeyEventArgs) Handles gvClientes.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
        End If
    End Sub

    Private Sub gvClientes_KeyUp(sender As Object, e As KeyEventArgs) Handles gvClientes.KeyUp
        ' KeyData includes modifiers, so only a plain Enter selects here, unlike the text box.
        If e.KeyData = Keys.Enter Then SelecionaCliente()
    End Sub

    ''' <summary>
    ''' Closes the panel on the customer chosen, fills the address and lets the quote be charged to
    ''' this customer as a mensalista (Button16). With no customer listed nothing changes.
    ''' </summary>
    Sub SelecionaCliente()
        ' CurrentRow is Nothing when the search returned no rows, so the panel stays open.
        If gvClientes.CurrentRow Is Nothing Then Exit Sub
        Panel4.Visible = False
        BuscaCliente()
        Button16.Enabled = True
        txtProcuraProduto.Focus()
    End Sub

    ''' <summary>
    ''' Alt+F3 puts the cursor on the customer of the open quote; the name typed is saved with it.
    ''' </summary>
    Private Sub AlteraClienteAbertoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AlteraClienteAbertoToolStripMenuItem.Click
        txtCliente.Focus()
        txtCliente.SelectAll()
    End Sub

    Private Sub VendedorToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VendedorToolStripMenuItem.Click
        cboatentendente.Focus()
        cboatentendente.SelectAll()
    End Sub

    Private Sub ComboBox1_SelectedValueChanged(sender As Object, e As EventArgs) Handles cbomodFrete.SelectedValueChanged
        ' The description is refreshed whenever the selected freight mode changes.
        chamaFrete()
    End Sub

    Private Sub txtMensalista_LostFocus(sender As Object, e As EventArgs) Handles txtMensalista.LostFocus

    End Sub

    ''' <summary>
    ''' Holds the outcome of the last Assinar call. vResultado is the code, vResultadoString the
    ''' message, and vXMLStringAssinado and XmlDoc the signed document, which are set only on
    ''' success.
    ''' </summary>
    Public Class AssinaturaDigitalClass
        Public vResultado As Integer
        Public vResultadoString As String
        Public vXMLStringAssinado As String
        Public XmlDoc As XmlDocument

        ''' <summary>
        ''' Result codes: 0 is success, 1 a certificate-store failure, 3 malformed XML, 4 no
        ''' matching certificate or a missing tag, 5 a tag that is not unique, and 6 a failure while
        ''' signing.
        ''' </summary>
        Public Sub Assinar(ByVal pArqXMLAssinar As String, ByVal pUri As String, ByVal pCertificado As X509Certificate2)
            ' The file is read before any Try, so a missing or unreadable file throws to the
            ' caller with the result fields unchanged.
            Dim SR As StreamReader = File.OpenText(pArqXMLAssinar)
            Dim vXMLString As String = SR.ReadToEnd()
            SR.Close()

            ' Success is preset, and each failure branch below overwrites the code and message.
            vResultado = 0
            vResultadoString = "Assinatura realizada com sucesso"

            Try
                Dim _xnome As String = ""
                _xnome = pCertificado.Subject.ToString()
                Dim _X509Cert As New X509Certificate2()
                Dim store As New X509Store("MY", StoreLocation.CurrentUser)
                store.Open(OpenFlags.OpenExistingOnly)
                Dim collection As X509Certificate2Collection = store.Certificates
                ' The certificate actually used is the first one in the current user's personal
                ' store whose subject matches pCertificado's, not pCertificado itself.
                Dim collection1 As X509Certificate2Collection = collection.Find(X509FindType.FindBySubjectDistinguishedName, _xnome, False)
                If collection1.Count = 0 Then
                    vResultado = 4
                    vResultadoString = "Problemas no certificado digital"
                Else
                    _X509Cert = collection1(0)
                    Dim algoritmo As String
                    algoritmo = _X509Cert.GetKeyAlgorithm().ToString()

                    Dim doc As New XmlDocument()
                    doc = New XmlDocument()
                    doc.PreserveWhitespace = False
                    ' With no resolver, loading the document fetches no external DTDs or entities.
                    doc.XmlResolver = Nothing

                    Try
                        doc.LoadXml(vXMLString)

                        ' Exactly one element named pUri must exist; zero gives code 4 and more
                        ' than one gives code 5.
                        Dim qtdeRefUri As Integer = doc.GetElementsByTagName(pUri).Count

                        If qtdeRefUri = 0 Then
                            vResultado = 4
                            vResultadoString = "A tag de assinatura " + pUri.Trim() + " não existe"
                        Else
                            If qtdeRefUri > 1 Then
                                vResultado = 5
                                vResultadoString = "A tag de assinatura " + pUri.Trim() + " não é unica"
                            Else
                                Try
                                    Dim signedXml As New SignedXml(doc)
                                    signedXml.SigningKey = _X509Cert.PrivateKey

                                    Dim reference As New Reference()
                                    reference = New Reference()

                                    Dim _Uri As XmlAttributeCollection = doc.GetElementsByTagName(pUri).Item(0).Attributes
                                    ' The reference points at "#" plus the element's attribute
                                    ' named exactly Id; other attribute names are ignored.
                                    For Each _atributo As XmlAttribute In _Uri
                                        If _atributo.Name = "Id" Then
                                            reference.Uri = "#" + _atributo.InnerText
                                        End If
                                    Next

                                    ' The enveloped transform keeps the signature element out of
                                    ' its own digest, and C14N canonicalizes the referenced
                                    ' element before hashing.
                                    Dim env As New XmlDsigEnvelopedSignatureTransform()
                                    env = New XmlDsigEnvelopedSignatureTransform()
                                    reference.AddTransform(env)

                                    Dim c14 As New XmlDsigC14NTransform()
                                    c14 = New XmlDsigC14NTransform()
                                    reference.AddTransform(c14)

                                    signedXml.AddReference(reference)

                                    Dim keyInfo As New KeyInfo()
                                    keyInfo = New KeyInfo()
                                    keyInfo.AddClause(New KeyInfoX509Data(_X509Cert))
                                    signedXml.KeyInfo = keyInfo

                                    signedXml.ComputeSignature()

                                    Dim xmlDigitalSignature As XmlElement = signedXml.GetXml()
                                    ' The Signature element is imported and appended as the last
                                    ' child of the document's root, not inside the signed element.
                                    doc.DocumentElement.AppendChild(doc.ImportNode(xmlDigitalSignature, True))

                                    XmlDoc = New XmlDocument()
                                    XmlDoc.PreserveWhitespace = False
                                    XmlDoc = doc
                                    vXMLStringAssinado = XmlDoc.OuterXml

                                    ' FileMode.Create truncates the source file, so it is
                                    ' overwritten with the signed XML.
                                    Dim fs As New FileStream(pArqXMLAssinar, FileMode.Create, FileAccess.Write)
                                    Dim SW As New StreamWriter(fs)
                                    SW.Flush()
                                    SW.BaseStream.Seek(0, SeekOrigin.Begin)
                                    SW.Write(vXMLStringAssinado)
                                    SW.Flush()
                                    SW.Close()
                                Catch caught As Exception
                                    vResultado = 6
                                    vResultadoString = "Erro ao assinar o documento - " + caught.Message
                                End Try
                            End If
                        End If
                    Catch caught As Exception
                        vResultado = 3
                        vResultadoString = "XML mal formado - " + caught.Message
                    End Try
                End If
            Catch caught As Exception
                vResultado = 1
                vResultadoString = "Problema ao acessar o certificado digital" + caught.Message
            End Try
        End Sub
    End Class

End Class
