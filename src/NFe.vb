Imports System.Xml
Imports System.Globalization

''' <summary>
''' The NF-e (model 55) that FrmOrcamentoProdutos fills: the 44-digit access key (Id), the layout
''' version and infNFe with its groups. GerarXML writes it as the layout orders the elements.
''' </summary>
Public Class NFe
    Public Property Id As String
    Public Property versao As String
    Public Property infNFE As New infNFE

    Private Const NS As String = "http://www.portalfiscal.inf.br/nfe"

    ''' <summary>
    ''' Only values that were set become elements, so of CNPJ and CPF only the one filled is written
    ''' and an empty IE is left out. Amounts are written with a dot and two decimals (1234.50).
    ''' </summary>
    Public Function GerarXML() As XmlDocument
        Dim doc As New XmlDocument
        doc.AppendChild(doc.CreateXmlDeclaration("1.0", "UTF-8", Nothing))
        Dim inf As XmlElement = Elemento(Elemento(doc, "NFe"), "infNFe")
        inf.SetAttribute("versao", versao)
        inf.SetAttribute("Id", "NFe" & Id)

        With infNFE.Ide
            Elemento(inf, "ide", "cUF", .cUF, "cNF", .cNF, "natOp", .natOp, "mod", .[mod], "serie", .serie, "nNF", .nNF,
                     "dhEmi", .dhEmi, "dhSaiEnt", .dhSaiEnt, "tpNF", .tpNF, "idDest", .idDest, "cMunFG", .cMunFG,
                     "tpImp", .tpImp, "tpEmis", .tpEmis, "cDV", .cDV, "tpAmb", .tpAmb, "finNFe", .finNFe,
                     "indFinal", .indFinal, "indPres", .indPres, "procEmi", .procEmi, "verProc", .verProc)
        End With
        With infNFE.Emit
            Dim emit As XmlElement = Elemento(inf, "emit", "CNPJ", .CNPJ, "xNome", .xNome, "xFant", .xFant)
            Endereco(emit, "enderEmit", .EnderEmit)
            Campos(emit, "IE", .IE, "CRT", .CRT)
        End With
        With infNFE.Dest
            Dim dest As XmlElement = Elemento(inf, "dest", "CNPJ", .CNPJ, "CPF", .CPF, "xNome", .xNome)
            Endereco(dest, "enderDest", .EnderDest)
            Campos(dest, "indIEDest", .indIEDest, "IE", .IE)
        End With
        For i As Integer = 0 To infNFE.Det.Count - 1
            Elemento(inf, "det").SetAttribute("nItem", (i + 1).ToString)
        Next
        With infNFE.Total.IcmsTot
            Elemento(Elemento(inf, "total"), "ICMSTot", "vBC", .vBC, "vICMS", .vICMS, "vICMSDeson", .vICMSDeson,
                     "vFCPUFDest", .vFCPUFDest, "vICMSUFDest", .vICMSUFDest, "vICMSUFRemet", .vICMSUFRemet, "vFCP", .vFCP,
                     "vBCST", .vBCST, "vST", .vST, "vFCPST", .vFCPST, "vFCPSTRet", .vFCPSTRet, "vProd", .vProd,
                     "vFrete", .vFrete, "vSeg", .vSeg, "vDesc", .vDesc, "vII", .vII, "vIPI", .vIPI, "vIPIDevol", .vIPIDevol,
                     "vPIS", .vPIS, "vCOFINS", .vCOFINS, "vOutro", .vOutro, "vNF", .vNF)
        End With
        Elemento(inf, "transp", "modFrete", infNFE.Transp.modFrete)
        Return doc
    End Function

    Private Shared Sub Endereco(pai As XmlElement, nome As String, e As ender)
        Elemento(pai, nome, "xLgr", e.xLgr, "nro", e.nro, "xBairro", e.xBairro, "cMun", e.cMun, "xMun", e.xMun,
                 "UF", e.UF, "CEP", e.CEP, "cPais", e.cPais, "xPais", e.xPais, "fone", e.fone)
    End Sub

    ''' <summary>
    ''' Appends the element nome to pai, then its fields given as name, value pairs.
    ''' </summary>
    Private Shared Function Elemento(pai As XmlNode, nome As String, ParamArray pares() As Object) As XmlElement
        Dim doc As XmlDocument = If(TryCast(pai, XmlDocument), pai.OwnerDocument)
        Dim el As XmlElement = doc.CreateElement(nome, NS)
        pai.AppendChild(el)
        Campos(el, pares)
        Return el
    End Function

    Private Shared Sub Campos(el As XmlElement, ParamArray pares() As Object)
        For i As Integer = 0 To pares.Length - 2 Step 2
            Dim valor As Object = pares(i + 1)
            If TypeOf valor Is Decimal Then valor = CDec(valor).ToString("0.00", CultureInfo.InvariantCulture)
            If valor IsNot Nothing AndAlso CStr(valor) <> "" Then
                el.AppendChild(el.OwnerDocument.CreateElement(CStr(pares(i)), NS)).InnerText = CStr(valor)
            End If
        Next
    End Sub
End Class

Public Class infNFE
    Public Property Ide As New Ide
    Public Property Emit As New Emit
    Public Property Dest As New Dest
    Public Property Det As New List(Of det)
    Public Property Total As total
    Public Property Transp As transp
End Class

''' <summary>
''' Identification of the NF-e. Numbers set by the screen (tpNF, cDV, tpAmb …) are kept as text.
''' </summary>
Public Class Ide
    Public Property cUF As String
    Public Property cNF As String
    Public Property natOp As String
    Public Property [mod] As String
    Public Property serie As String
    Public Property nNF As String
    Public Property dhEmi As String
    Public Property dhSaiEnt As String
    Public Property tpNF As String
    Public Property idDest As String
    Public Property cMunFG As String
    Public Property tpImp As String
    Public Property tpEmis As String
    Public Property cDV As String
    Public Property tpAmb As String
    Public Property finNFe As String
    Public Property indFinal As String
    Public Property indPres As String
    Public Property procEmi As String
    Public Property verProc As String
End Class

Public Class Emit
    Public Property CNPJ As String
    Public Property xNome As String
    Public Property xFant As String
    Public Property EnderEmit As New ender
    Public Property IE As String
    Public Property CRT As String
End Class

Public Class Dest
    Public Property CNPJ As String
    Public Property CPF As String
    Public Property xNome As String
    Public Property EnderDest As New ender
    Public Property indIEDest As String
    Public Property IE As String
End Class

''' <summary>
''' Address of the issuer (enderEmit) and of the recipient (enderDest, which has no phone).
''' </summary>
Public Class ender
    Public Property xLgr As String
    Public Property nro As String
    Public Property xBairro As String
    Public Property cMun As String
    Public Property xMun As String
    Public Property UF As String
    Public Property CEP As String
    Public Property cPais As String
    Public Property xPais As String
    Public Property fone As String
End Class

''' <summary>
''' One item of the NF-e; the quote screen adds one per product row and fills nothing in it.
''' </summary>
Public Class det
End Class

Public Class transp
    Public Property modFrete As String
End Class
