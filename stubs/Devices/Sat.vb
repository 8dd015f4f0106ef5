Imports System.Globalization
Imports System.IO
Imports System.Text

' Stands in for the SAT fiscal device (CF-e-SAT), which cannot be had here. EnviarDadosVenda takes the
' sale as the counter hands it over (items, discount, payment, CPF/CNPJ of the buyer), builds the
' CF-e XML from it, numbers and keys it (44-digit access key with its modulo-11 digit), keeps the XML
' in the folder "sat" of the working directory, and answers as the device does: fields separated by
' "|" (session, code 06000 when issued, message, XML in Base64, time stamp, key, total, buyer).
Namespace SAT

    Public Class SatFiscal
        Private Const Pasta As String = "sat"

        ''' <summary>Itens: one array per item {código, descrição, quantidade, valor unitário}.</summary>
        Public Shared Function EnviarDadosVenda(ByVal CnpjEmitente As String, ByVal CpfCnpjCliente As String, ByVal Itens As List(Of String()),
                                                ByVal Desconto As Decimal, ByVal Pagamento As String, ByVal ValorPago As Decimal) As String
            Dim Inv As CultureInfo = CultureInfo.InvariantCulture
            Dim Sessao As String = Format(Now, "HHmmss")
            If Itens.Count = 0 Then Return String.Join("|", {Sessao, "06098", "0000", "Venda sem itens", "", ""})

            Directory.CreateDirectory(Pasta)
            Dim Numero As Integer = Directory.GetFiles(Pasta, "CFe*.xml").Length + 1
            Dim Cnpj As String = New String((CnpjEmitente & "").Where(Function(c) Char.IsDigit(c)).ToArray).PadLeft(14, "0"c)
            Dim Comprador As String = New String((CpfCnpjCliente & "").Where(Function(c) Char.IsDigit(c)).ToArray)
            Dim Chave As String = "35" & Format(Now, "yyMM") & Cnpj.Substring(0, 14) & "59" & "000000001" & Numero.ToString("000000") & Format(Now, "mmssff")
            Dim Soma As Integer = 0
            For i As Integer = 0 To Chave.Length - 1
                Soma += Val(Chave(Chave.Length - 1 - i)) * (2 + (i Mod 8))
            Next
            Chave &= If(11 - Soma Mod 11 >= 10, 0, 11 - Soma Mod 11).ToString

            Dim Det As New List(Of XElement)
            Dim TotalProdutos As Decimal = 0
            For Each Item As String() In Itens
                Dim Valor As Decimal = Math.Round(CDec(Item(2)) * CDec(Item(3)), 2)
                TotalProdutos += Valor
                Det.Add(New XElement("det", New XAttribute("nItem", Det.Count + 1),
                    New XElement("prod", New XElement("cProd", Item(0)), New XElement("xProd", Item(1)),
                        New XElement("qCom", CDec(Item(2)).ToString("0.0000", Inv)), New XElement("vUnCom", CDec(Item(3)).ToString("0.00", Inv)),
                        New XElement("vProd", Valor.ToString("0.00", Inv)))))
            Next
            Dim Total As Decimal = TotalProdutos - Desconto
            Dim Meio As String = If(Pagamento.StartsWith("Din"), "01", If(Pagamento.StartsWith("Cr"), "03", If(Pagamento.StartsWith("D"), "04", "99")))
            Dim Dest As New XElement("dest")
            If Comprador.Length = 11 Then Dest.Add(New XElement("CPF", Comprador))
            If Comprador.Length = 14 Then Dest.Add(New XElement("CNPJ", Comprador))

            Dim CFe As New XElement("CFe", New XElement("infCFe", New XAttribute("Id", "CFe" & Chave), New XAttribute("versao", "0.07"),
                New XElement("ide", New XElement("mod", "59"), New XElement("nserieSAT", "000000001"), New XElement("nCFe", Numero.ToString("000000")),
                    New XElement("dEmi", Format(Now, "yyyyMMdd")), New XElement("hEmi", Format(Now, "HHmmss"))),
                New XElement("emit", New XElement("CNPJ", Cnpj)), Dest, Det,
                New XElement("total", New XElement("ICMSTot", New XElement("vProd", TotalProdutos.ToString("0.00", Inv)), New XElement("vDesc", Desconto.ToString("0.00", Inv))),
                    New XElement("vCFe", Total.ToString("0.00", Inv))),
                New XElement("pgto", New XElement("MP", New XElement("cMP", Meio), New XElement("vMP", ValorPago.ToString("0.00", Inv))),
                    New XElement("vTroco", Math.Max(ValorPago - Total, 0).ToString("0.00", Inv)))))
            Dim Xml As String = CFe.ToString()
            File.WriteAllText(Path.Combine(Pasta, "CFe" & Chave & ".xml"), Xml)

            Return String.Join("|", {Sessao, "06000", "0000", "Emitido com sucesso + conteudo notas.", "", "", Convert.ToBase64String(Encoding.UTF8.GetBytes(Xml)),
                                     Format(Now, "yyyyMMddHHmmss"), "CFe" & Chave, Total.ToString("0.00", Inv), Comprador, ""})
        End Function
    End Class

End Namespace
