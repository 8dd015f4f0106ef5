Imports System.IO
Imports NFe.classes.CTeRecepcao
Imports NFe.classes
Imports System.Xml
Imports NFe.componentes

Imports System.Data.Sql
Imports System.Data.SqlClient
Imports NFe.Servicos
Imports System.Text


Partial Public Class FrmOrcamentoProdutos
    Inherits System.Windows.Forms.Form

    '###############################################################################################################
    '####################################CONSULTA CLIENTE###########################################################
    '###############################################################################################################

    Private Sub Consulta10ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Consulta10ToolStripMenuItem.Click
        ' The consultation screen opens only when no quote is loaded. This screen is then closed
        ' and disposed.
        If (txtCodID.Text) = "" Then
            FrmConsultaOrcamento.Show()
            Me.Close()
            Dispose()
        Else
            MsgBox("Tem que cancelar esse Ordem de compra antes", MsgBoxStyle.Exclamation, "MultCaixa")
        End If
    End Sub
    ''' <summary>
    ''' Replaces this screen with a fresh, empty instance.
    ''' </summary>
    Sub resetTela()
        Dim x = New FrmOrcamentoProdutos
        x.Show()
        Me.Close()
    End Sub

    '###############################################################################################################
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click, ResetTelaToolStripMenuItem.Click
        resetTela()
    End Sub

    '###############################################################################################################
    '#################################################MENUS ##############################################################
    '###############################################################################################################
    Private Sub CadastrarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CadastrarToolStripMenuItem.Click
        gravar()
    End Sub
    '###############################################################################################################
    '###################################BOTOES FINALIAR VENDA GERAR NOTA ##################################################
    '###############################################################################################################
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        ' The recipient block needs a selected customer, so issuing stops here without one.
        If txtCliente.Text = "" Then
            MsgBox("Para Emitir Nota Fiscal tem que estar com Cliente Selecionado")

            Exit Sub
        End If

        ' "00" selects the normal-regime path, which fills the ICMS base with the full total.
        If MDIprincipal.txtIcms.Text = "00" Then
            NotafiscalEletronicaRegimeNormal()
        Else
            NotafiscalEletronica()
        End If

    End Sub
    ''' <summary>
    ''' Builds the NF-e for the normal tax regime: access key and check digit, identification,
    ''' issuer, recipient, items and totals. It then saves the XML and writes the send command file.
    ''' </summary>
    Public Sub NotafiscalEletronicaRegimeNormal()
        Dim gerador As New Random : Dim VA() As Integer = New Integer(42) {}
        Dim aux_numero As Integer, VarChar As String, soma As Integer
        Dim dv As Integer
        Dim cUF, aamm, cnpj, mod_, serie, nNF, tpEmis, cNF As String
        '------------------------------EMITENTE-----------------------------------------------------
        Dim cstat As String = "True"
        Dim NomeEmpresa As String
        Dim CnpjEmpresa As String
        Dim IEempresa As String
        Dim EnderecoEmpresa As String
        Dim nroempresa As String
        Dim clpEmpresa As String
        Dim BairroEmpresa As String
        Dim CidadeEmpresa As String
        Dim UFEmpresa As String
        '*****************************TOTAL Value ##########################################################
        Dim valorTotal As Decimal
        '********************************************************************************************
        Dim id As String
        '--------------------------------------------------------------------------------------------
        Dim IDEMPRESA As String
        Dim resultadoempresa As Boolean
        '----------------------------------GERADORXML---------------------------------------------

        Dim xj As String
        Dim xt As String
        Dim xg As String
        Dim xe As String

        '------------------------------------------------------------------------------------------------------------------------
        '###############################################################################################################
        '####################################OPERAÇÃO EMPRESA##########################################################
        '###############################################################################################################
        IDEMPRESA = MDIprincipal.lblIdAdmin.Text

        resultadoempresa = cr.BuscaEmpresa(IDEMPRESA)
        NomeEmpresa = cr.gNomeEmpresa
        CnpjEmpresa = cr.gCnpjEmpresa
        IEempresa = cr.gIEempresa
        ' Dots are removed so the IE is sent as digits only.
        IEempresa = IEempresa.Replace(".", "")
        EnderecoEmpresa = cr.genderecoEmpresa
        CFOPEMPRESA = cr.gCFOPEMPRESA
        tmAmbEmpresa = cr.gTpAmbEmpresa
        nroempresa = cr.gNRO

        clpEmpresa = cr.gClpEmpresa
        BairroEmpresa = cr.gBairroEmpresa
        CidadeEmpresa = cr.gCidadeEmpresa
        UFEmpresa = cr.gUFEmpresa
        Dim cepempresa As String
        Dim telefoneempresa As String
        telefoneempresa = cr.gtelefoneEmpresa
        cepempresa = cr.gApelidocep
        ' The dash is removed so the CEP is sent as eight digits.
        cepempresa = cepempresa.Replace("-", "")

        ' Parentheses and dashes are removed so the phone is sent as digits only.
        telefoneempresa = telefoneempresa.Replace("(", "")
        telefoneempresa = telefoneempresa.Replace(")", "")
        telefoneempresa = telefoneempresa.Replace("-", "")


        '//** Numérico, 2 posições, código deste aplicativo emitente, verificar tabela [versão abaixo].

        cUF = "35"
        ' Two-digit year and two-digit month of issue, as the key layout requires.
        aamm = Format(Now, "yyMM")
        ' Mask characters are removed so only the CNPJ digits enter the key and the issuer block.
        CnpjEmpresa = CnpjEmpresa.Replace(".", "")
        CnpjEmpresa = CnpjEmpresa.Replace("/", "")
        CnpjEmpresa = CnpjEmpresa.Replace("-", "")
        cnpj = CnpjEmpresa
        mod_ = "55"
        ' The key needs the series as three digits. The XML series field below holds the same
        ' value without padding.
        serie = "001"

        Dim max As String
        Dim nota As String 'gerador numerao da nota
        max = Format(Now, "ddHHmmss")
        ' A leading 7 plus eight date-time digits always gives a 9-digit nNF, the width the key
        ' expects.
        nota = "7" + max
        Dim NuDoc As String
        Dim x As String
        ' The string bounds convert to Integer and the upper bound is exclusive, so cNF is always
        ' an 8-digit value from 11111111 to 99999998.
        x = gerador.Next("11111111", "99999999") 'gerador numerao de 8 digiot
        NuDoc = x
        Dim tpEmissao As String = "1"
        cNF = NuDoc
        nNF = nota
        tpEmis = "1"

        ' The key is cUF(2) + aamm(4) + CNPJ(14) + model(2) + series(3) + nNF(9) + tpEmis(1) +
        ' cNF(8) = 43 digits. The loop below reads exactly 43, so a CNPJ that is not 14 digits
        ' after stripping either shifts every field or makes Substring throw. Any non-digit makes
        ' CInt throw.
        Dim sTempChaveNFe As String = (cUF _
               + (aamm + (cnpj + (mod_ + (serie + (nNF + (tpEmis + cNF)))))))

        Dim aux As Integer
        ' VA has 43 elements (indices 0 to 42), one for each key digit.
        For aux = 0 To VA.Length - 1
            VA(aux) = CInt(sTempChaveNFe.Substring(aux, 1))
        Next
        ' Modulo-11 weighted sum over the 43 key digits. The weights run 2 to 9 from the rightmost
        ' digit and then restart at 2, so read from the left they start at 4, 3, 2 and then repeat
        ' 9 down to 2.
        aux_numero = (VA(0) * 4) + (VA(1) * 3) + (VA(2) * 2) + (VA(3) * 9) + (VA(4) * 8) + (VA(5) * 7) + (VA(6) * 6) + (VA(7) * 5) + (VA(8) * 4) + (VA(9) * 3) + (VA(10) * 2) + (VA(11) * 9) + (VA(12) * 8) + (VA(13) * 7) + (VA(14) * 6) + (VA(15) * 5) + (VA(16) * 4) + (VA(17) * 3) + (VA(18) * 2) + (VA(19) * 9) + (VA(20) * 8) + (VA(21) * 7) + (VA(22) * 6) + (VA(23) * 5) + (VA(24) * 4) + (VA(25) * 3) + (VA(26) * 2) + (VA(27) * 9) + (VA(28) * 8) + (VA(29) * 7) + (VA(30) * 6) + (VA(31) * 5) + (VA(32) * 4) + (VA(33) * 3) + (VA(34) * 2) + (VA(35) * 9) + (VA(36) * 8) + (VA(37) * 7) + (VA(38) * 6) + (VA(39) * 5) + (VA(40) * 4) + (VA(41) * 3) + (VA(42) * 2)
        ' Remainder of the sum divided by 11, using Int division. For a sum of 250 the remainder
        ' is 250 - 11*22 = 8, which gives a check digit of 11 - 8 = 3.
        aux_numero = aux_numero - (11 * Int(aux_numero / 11))
        ' Remainders 0 and 1 would give 11 or 10, which are not single digits, so the check digit
        ' becomes 0.
        If aux_numero = 0 Or aux_numero = 1 Then
            dv = 0
        Else
            dv = (11 - aux_numero)
        End If
        ' Appending the check digit gives the 44-digit access key, which becomes the document Id.
        VarChar = sTempChaveNFe & dv
        Dim ide As New NFe
        ide.Id = VarChar
        ide.versao = "4.00"
        ide.infNFE.Ide.cUF = "35" 'Signature cf-e ref 11.3.1 cod. IBGE do estado ("35"=SP)
        ide.infNFE.Ide.cNF = NuDoc 'Signature cf-e ref 11.3.2 "Código numérico que compõe a chave de acesso" 8 digitos 00000000-99999999
        ide.infNFE.Ide.natOp = "VENDAS DE MERCADORIA PARA TERCEIROS" 'Signature cf-e ref 11.3.3 "Descrição da natureza da operação. Preencher com o CFOP por extenso."
        ide.infNFE.Ide.[mod] = mod_ 'Preencher com “55"
        ide.infNFE.Ide.serie = "1" 'Signature cf-e ref 11.3.6  "Série do Documento Fiscal" Se não existir preencher com “0” (zero).
        ide.infNFE.Ide.nNF = nota 'Signature cf-e ref 11.3.7   "Número do Documento Fiscal".
        '--------------------------------- Dados de Data, Hora e Fuso ---------------------------------
        Dim ano As String
        ano = Format(Now, "yyyy")
        Dim mes As String
        mes = Format(Now, "MM")
        Dim dia As String
        dia = Format(Now, "dd")
        Dim hora As String
        hora = Format(Now, "HH")
        Dim minuto As String
        minuto = Format(Now, "mm")
        Dim segundo As String
        segundo = Format(Now, "ss")
        Dim UTC As String
        UTC = ano + "-" + mes + "-" + dia + "T" + hora + ":" + minuto + ":" + segundo + DateTimeOffset.Now.ToString("zzz")
        ide.infNFE.Ide.dhEmi = UTC.Trim()
        ide.infNFE.Ide.dhSaiEnt = UTC.Trim()
        ide.infNFE.Ide.tpNF = 1 'Signature cf-e ref 11.3.10 Utilizar 0-entrada/1-saída Tipo de Operação (0-entrada / 1-saída)
        ide.infNFE.Ide.idDest = "1" 'Signature cf-e ref 11.3.11 Identificador de Destino
        ' CarregaCodigoCidade stores its result in the cMun field. Every issuer read of cMun below
        ' depends on this call coming first.
        CarregaCodigoCidade(CidadeEmpresa, UFEmpresa)
        Dim Codigo_estado As String
        Dim CodigoE As String
        Dim CidadeE As String
        Dim Cidadem As String
        Dim UFe As String
        Dim UF As String
        Dim cpfa As String


        Codigo_estado = cMun
        CodigoE = cMun

        CidadeE = fnc_RetiraAcentos_coleta((CidadeEmpresa))
        UFe = UFEmpresa
        CarregaCodigoCidade(CidadeEmpresa, UFEmpresa)
        Codigo_estado = cMun
        ide.infNFE.Ide.cMunFG = cMun
        'Signature cf-e ref 11.3.13 Formato de Impressão de DANFE (Utilizar 1 de formato Retrato / 2 de formato paisagem)
        ide.infNFE.Ide.tpImp = 1
        ide.infNFE.Ide.tpEmis = "1"

        ' This must be the same digit that was appended to the key above.
        ide.infNFE.Ide.cDV = dv 'Signature cf-e ref 11.3.15 Preencher com o dígito verificador da chave de acesso da NF-e.
        ide.infNFE.Ide.tpAmb = tmAmbEmpresa
        ide.infNFE.Ide.finNFe = "1"
        ide.infNFE.Ide.indFinal = "1" 'Signature cf-e ref 11.3.18 Indica operação com Consumidor final. 0=Não; 1=Consumidor final;
        ide.infNFE.Ide.indPres = "0"  '1=Operação presencial;
        ide.infNFE.Ide.procEmi = "0"
        ide.infNFE.Ide.verProc = "4.00"



        '------------------------------EMITENTE-----------------------------------------------------
        ide.infNFE.Emit.CNPJ = CnpjEmpresa 'Signature cf-e ref 9.2.2 CNPJ do emitente Informar o CNPJ do contribuinte
        ide.infNFE.Emit.xNome = NomeEmpresa 'Signature cf-e ref 9.2.3 Razão Social ou Nome do Emitente 
        ide.infNFE.Emit.xFant = NomeEmpresa 'Signature cf-e ref 9.2.4 Nome Fantasia Informar o nome fantasia
        ide.infNFE.Emit.EnderEmit.xLgr = EnderecoEmpresa
        ide.infNFE.Emit.EnderEmit.nro = nroempresa
        ide.infNFE.Emit.EnderEmit.xBairro = BairroEmpresa
        ide.infNFE.Emit.EnderEmit.cMun = cMun
        ide.infNFE.Emit.EnderEmit.xMun = CidadeE
        ide.infNFE.Emit.EnderEmit.UF = UFEmpresa
        ide.infNFE.Emit.EnderEmit.CEP = cepempresa
        ide.infNFE.Emit.EnderEmit.cPais = 1058
        ide.infNFE.Emit.EnderEmit.xPais = "BRASIL"
        ide.infNFE.Emit.EnderEmit.fone = telefoneempresa
        ide.infNFE.Emit.IE = IEempresa
        ' CRT 3 is the normal regime ("00"); any other ICMS code is issued as Simples Nacional (1).
        ide.infNFE.Emit.CRT = If(MDIprincipal.txtIcms.Text = "00", "3", "1")

        '---------------------------DESTINATARIO ---------------------------------------------
        'Signature cf-e ref  9.3 Identificação do Destinatário da operação DEST Devem ser preenchidos conforme a operação. Para 21 - NFC-e informar apenas o CPF na TAG CPF do Destinatário ou Não informar nada (modelo NFC-e exclusivo para venda ao consumidor final).
        Dim clienteSelecionado As String
        clienteSelecionado = txtCliente.Text
        cr.buscaClientePorNomeCPF(clienteSelecionado, IDEMPRESA)
        Dim cpfclienteidentificacao As String
        Dim rg As String
        Dim nomecliente As String
        Dim enderecocliente As String
        Dim bairrocliente As String
        Dim cidadecliente As String
        Dim ufcliente As String
        Dim cepcliente As String
        Dim telefonecliente As String
        cpfclienteidentificacao = cr.preclientecpf
        ' Mask characters are removed so the length check below can tell a CNPJ from a CPF.
        cpfclienteidentificacao = cpfclienteidentificacao.Replace(".", "")
        cpfclienteidentificacao = cpfclienteidentificacao.Replace("/", "")
        cpfclienteidentificacao = cpfclienteidentificacao.Replace("-", "")
        rg = cr.preclienterg
        nomecliente = cr.preclientenome
        enderecocliente = cr.preclienteendereco
        bairrocliente = cr.preclientebairro
        cidadecliente = cr.preclientecidade
        ufcliente = cr.preclienteuf
        cepcliente = cr.preclientecep
        cepcliente = cepcliente.Replace("-", "")
        CarregaCodigoCidade(cidadecliente, ufcliente)
        telefonecliente = cr.preclientetelefone1
        telefonecliente = telefonecliente.Replace("()", "")
        telefonecliente = telefonecliente.Replace("-", "")
        ' After punctuation is stripped, 14 digits are treated as a company CNPJ with indIEDest 1.
        ' Any other length is sent as a CPF with indIEDest 2.
        If cpfclienteidentificacao.Length = 14 Then
            ide.infNFE.Dest.CNPJ = cpfclienteidentificacao 'Signature cf-e ref 9.3.2 CPF/CNPJ do emitente Cadastrado
            If rg = "" Then
                ide.infNFE.Dest.IE = ""
            Else
                ide.infNFE.Dest.IE = rg
            End If

            ide.infNFE.Dest.xNome = nomecliente
            ide.infNFE.Dest.EnderDest.xLgr = enderecocliente
            ide.infNFE.Dest.EnderDest.nro = "0"
            ide.infNFE.Dest.EnderDest.xBairro = bairrocliente
            ide.infNFE.Dest.EnderDest.cMun = cMun
            ide.infNFE.Dest.EnderDest.xMun = cidadecliente
            ide.infNFE.Dest.EnderDest.UF = ufcliente
            ide.infNFE.Dest.EnderDest.CEP = cepcliente
            ide.infNFE.Dest.EnderDest.cPais = 1058
            ide.infNFE.Dest.EnderDest.xPais = "Brasil"
            ide.infNFE.Dest.indIEDest = "1"
            ide.infNFE.Dest.IE = rg
        Else
            ide.infNFE.Dest.CPF = cpfclienteidentificacao 'Signature cf-e ref 9.3.2 CPF/CNPJ do emitente Cadastrado
            If rg = "" Then
                ide.infNFE.Dest.IE = ""
            Else
                ide.infNFE.Dest.IE = rg
            End If

            ide.infNFE.Dest.xNome = nomecliente
            ide.infNFE.Dest.IE = rg
            ide.infNFE.Dest.EnderDest.xLgr = enderecocliente
            ide.infNFE.Dest.EnderDest.nro = "0"
            ide.infNFE.Dest.EnderDest.xBairro = bairrocliente
            ide.infNFE.Dest.EnderDest.cMun = cMun
            ide.infNFE.Dest.EnderDest.xMun = cidadecliente
            ide.infNFE.Dest.EnderDest.UF = ufcliente
            ide.infNFE.Dest.EnderDest.CEP = cepcliente
            ide.infNFE.Dest.EnderDest.cPais = 1058
            ide.infNFE.Dest.EnderDest.xPais = "Brasil"
            ide.infNFE.Dest.indIEDest = "2"

        End If
        '.indIEDest=1-contribuinte icms
        '2-contribuinte isento 9 nao contribuinte

        Dim cnt As Integer
        Dim cont As Integer
        cont = 0
        cnt = 0
        For Each row As DataGridViewRow In PDV.Rows

            Dim itemDet As New det 'Signature cf-e ref 2.1 Produtos Item de detalhamento de Produto e Serviços DET da NFC-e (http://www.portalfiscal.inf.br/nfe)
            '1. Deve ser obedecido o código numérico crescente, de 001 a 990.
            '2. Cada número pode ter até 990 itens.

            ''##############################################IMPOSTOS PARAMETRO NOS PRODUTOS##################################################################################

            ide.infNFE.Det.Add(itemDet)

            cnt += 1
        Next

        Dim totalString As String

        totalString = txttotal.Text


        ' Implicit conversion of the text under the current culture. Empty or non-numeric text
        ' throws InvalidCastException here, before any file is written.
        valorTotal = totalString
        ide.infNFE.Total = New total()
        ide.infNFE.Total.IcmsTot = New ICMSTot()
        ' Reached with another code through NotafiscalEletronica, where the ICMS base is 0.
        If MDIprincipal.txtIcms.Text = "00" Then
            ' FormatNumber rounds to two decimals and returns text, which is converted back into
            ' the Decimal.
            valorTotal = FormatNumber(valorTotal, 2)
            ide.infNFE.Total.IcmsTot.vBC = valorTotal
        Else
            ide.infNFE.Total.IcmsTot.vBC = 0.0
        End If

        ide.infNFE.Total.IcmsTot.vICMS = 0.0
        ide.infNFE.Total.IcmsTot.vICMSDeson = 0.0
        ide.infNFE.Total.IcmsTot.vFCPUFDest = 0.0
        ide.infNFE.Total.IcmsTot.vICMSUFDest = 0.0
        ide.infNFE.Total.IcmsTot.vICMSUFRemet = 0.0
        ide.infNFE.Total.IcmsTot.vFCP = 0.0
        ide.infNFE.Total.IcmsTot.vBCST = 0.0
        ide.infNFE.Total.IcmsTot.vST = 0.0
        ide.infNFE.Total.IcmsTot.vFCPST = 0.0
        ide.infNFE.Total.IcmsTot.vFCPSTRet = 0.0
        ide.infNFE.Total.IcmsTot.vProd = totalString
        ide.infNFE.Total.IcmsTot.vFrete = 0.0
        ide.infNFE.Total.IcmsTot.vSeg = 0.0
        ide.infNFE.Total.IcmsTot.vDesc = 0.0
        ide.infNFE.Total.IcmsTot.vII = 0.0
        ide.infNFE.Total.IcmsTot.vIPI = 0.0
        ide.infNFE.Total.IcmsTot.vIPIDevol = 0.0
        ide.infNFE.Total.IcmsTot.vPIS = 0.0
        ide.infNFE.Total.IcmsTot.vCOFINS = 0.0
        ide.infNFE.Total.IcmsTot.vOutro = 0.0
        ide.infNFE.Total.IcmsTot.vNF = totalString

        ide.infNFE.Transp = New transp()
        ide.infNFE.Transp.modFrete = "0"
        Dim NomeArquivoXML2 As String

        ' XmlDocument.Save throws if the folder does not exist. The file is named after nNF, and
        ' the command below refers to this same path.
        NomeArquivoXML2 = "c:\PeldavioXML\" + nota + ".xml"
        Dim xmlnota As XmlDocument = ide.GerarXML
        xmlnota.Save(NomeArquivoXML2)
        '###############################TESTAR O ENVIO DA NOTA#################################################
        Dim DadosSistema As EnderecoXML
        DadosSistema = New EnderecoXML()

        Dim NomeArquivoDados As String
        Dim Enderecosimples As String
        NomeArquivoDados = DadosSistema.EnderecoPath
        Enderecosimples = DadosSistema.gEnderecoPath

        Dim SW As FileStream
        Dim byData() As Byte
        ' The True flag only affects GetPreamble. GetBytes below writes no byte-order mark.
        Dim Info As New UTF8Encoding(True)
        Dim CaminhoCompletoXml As String
        Dim traffic As String
        'Site https://www.sefaz.fazenda.pr.gov.br/
        'link nfce https://www.sefaz.fazenda.pr.gov.br/nfce/
        traffic = FormatDateTime(Now, DateFormat.LongTime)
        traffic = traffic.Replace(":", "")
        ' File.Create truncates any existing command file, so only the most recent send command is
        ' kept.
        SW = System.IO.File.Create(Enderecosimples)
        ' The command text has the form NFe.EnviarNFe(xml path,time,1,1,1,1).
        CaminhoCompletoXml = "NFe.EnviarNFe(" & NomeArquivoXML2 & "," & traffic & ",1,1,1,1)"
        byData = Info.GetBytes(CaminhoCompletoXml)
        SW.Write(byData, 0, byData.Length)
        SW.Close()

        ' The Boolean is shown as the text True or False.
        lblretornoNFE.Text = resultado

    End Sub


    Public Sub DigitoVerificador()
    End Sub

    ''' <summary>
    ''' The NF-e of a company whose ICMS code is not "00": the same document, with no ICMS base and the
    ''' Simples Nacional CRT, both taken from the code inside NotafiscalEletronicaRegimeNormal.
    ''' </summary>
    Public Sub NotafiscalEletronica()
        NotafiscalEletronicaRegimeNormal()
    End Sub

    ''' <summary>
    ''' Puts the IBGE code of the city into cMun. A city not in CidadeIBGE leaves cMun as it was.
    ''' </summary>
    Sub CarregaCodigoCidade(ByVal Cidade As String, ByVal UF As String)
        cr.BuscaCodigoCidade(Cidade, UF, MDIprincipal.lblIdAdmin.Text)
        cMun = cr.gCodigoCidade
    End Sub

    ''' <summary>
    ''' The text without accents or cedilla, e.g. "São Paulo" gives "Sao Paulo".
    ''' </summary>
    Function fnc_RetiraAcentos_coleta(ByVal s As String) As String
        Dim semAcento As New StringBuilder
        For Each c As Char In s.Normalize(NormalizationForm.FormD)
            If Globalization.CharUnicodeInfo.GetUnicodeCategory(c) <> Globalization.UnicodeCategory.NonSpacingMark Then semAcento.Append(c)
        Next
        Return semAcento.ToString
    End Function

End Class
