' Loads an invoice XML file picked by the user, fills four parallel list boxes with each product's
' code, description, quantity and value, and copies the issue date, invoice number and supplier
' into text fields. Button2 stores the chosen path in lblcaminhoXmld and enables Button1. Button1
' runs xml(), which reads the file from that label. Clicking a row in ListBox1 selects the same
' row in the other lists and copies its value into txtCusto. Button3 then derives unit cost, sale
' price and promotional price from cost, percentage and freight, and fills FrmCadastroEstoque with
' them.
Imports System.Xml

''' <summary>
''' The class keeps no fields of its own: every step passes data through control text, so the order
''' of use matters (pick the file, import it, click a row, then press Button3).
''' </summary>
Public Class frmImportaXmlProdutos

    Private Sub frmImportaXmlProdutos_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
    ''' <summary>
    ''' Reads the file twice, once into an XmlDocument and once into a DataSet, and takes the Id of
    ''' the current infNFe row into a local that ends with the method; no control is changed.
    ''' </summary>
    Sub importXML()

        Dim xmlDoc As New XmlDocument
        Dim xmlData As String
        Dim ds As DataSet
        Dim bs As BindingSource
        Dim ChaveAcesso As String

        ' The path comes from the label that Button2 fills, so it is empty until a file has been
        ' chosen.
        xmlData = Me.lblcaminhoXmld.Text

        'CARREGAR O ARQUIVO XML
        xmlDoc.XmlResolver = Nothing
        xmlDoc.Load(xmlData)

        ds = New DataSet
        ' ReadXml infers one table per complex element, named after the element, with attributes
        ' such as Id becoming columns; that is why "infNFe" and "ide" can serve as data members
        ' below.
        ds.ReadXml(xmlData)

        bs = New BindingSource
        bs.DataSource = ds

        bs.DataMember = "infNFe"
        ' Setting DataMember moves the binding source to that table, and Current is its first row;
        ' a file without an infNFe element has no such table and throws here.
        ChaveAcesso = bs.Current("Id").ToString()

        bs.DataMember = "ide"

    End Sub

    Sub xml()
        Dim leitor As String = lblcaminhoXmld.Text
        Dim xmlDocument As New XmlDocument
        ' With no resolver, Load does not fetch external DTDs or entities that the file refers to.
        xmlDocument.XmlResolver = Nothing
        xmlDocument.Load(leitor)

        Dim leitor2 As String = ""
        Dim noXMLProduct As XmlElement
        Dim noXMLProduto As XmlElement
        Dim noXMLSegProduto As XmlElement
        Dim noMediCorrecao As XmlElement
        Dim noxmlprodutos As XmlElement

        Dim noProduto As String
        Dim noProdutoq As String
        Dim noProdutov As String
        Dim nocodbarras As String

        Dim XmlnodeList = If(xmlDocument.DocumentElement.Name = "NFe", xmlDocument.SelectNodes("/*"), xmlDocument.DocumentElement.ChildNodes)
        ' Only the lists are cleared; the date, invoice and supplier boxes keep the previous
        ' file's text when the new file lacks those elements.
        ListBox1.Items.Clear()
        ListBox2.Items.Clear()
        ListBox3.Items.Clear()
        ListBox4.Items.Clear()
        If Len(xmlDocument.OuterXml) > 0 Then
            ' The loop variable is typed XmlElement, so each node visited at every level must be
            ' an element; a comment or text node among them fails the cast and throws, and nothing
            ' here catches it.
            For Each noXMLProduct In XmlnodeList
                If noXMLProduct.Name = "NFe" Then
                    ' Iterating an XmlElement enumerates its direct child nodes, so each nested
                    ' loop goes exactly one level deeper: NFe, infNFe, its sections, then their
                    ' fields.
                    For Each noXMLProduto In noXMLProduct
                        If noXMLProduto.Name = "infNFe" Then
                            For Each noXMLSegProduto In noXMLProduto
                                If noXMLSegProduto.Name = "ide" Then
                                    For Each noMediCorrecao In noXMLSegProduto
                                        ' The ide fields are read by name, as their positions differ
                                        ' between layout versions. The issue date (dhEmi, dEmi in
                                        ' older layouts) comes first and stands as the date until
                                        ' the optional exit date (dhSaiEnt, dSaiEnt) replaces it.
                                        If noMediCorrecao.Name = "dhEmi" Or noMediCorrecao.Name = "dEmi" Then
                                            txtdata.Text = noMediCorrecao.InnerText
                                            txtDoc.Text = noMediCorrecao.InnerText
                                        ElseIf noMediCorrecao.Name = "dhSaiEnt" Or noMediCorrecao.Name = "dSaiEnt" Then
                                            txtdata.Text = noMediCorrecao.InnerText
                                        ElseIf noMediCorrecao.Name = "nNF" Then
                                            txtNotaFiscal.Text = noMediCorrecao.InnerText
                                        End If
                                    Next
                                ElseIf noXMLSegProduto.Name = "emit" Then
                                    For Each noMediCorrecao In noXMLSegProduto
                                        ' The supplier is the text of the second child node of
                                        ' emit, whatever its name, and is assigned again on every
                                        ' pass over emit's children with the same value.
                                        cboFornecedor.Text = noXMLSegProduto.ChildNodes.Item(1).InnerText
                                        If noMediCorrecao.Name = "enderEmit" Then
                                            For Each noxmlprodutos In noMediCorrecao
                                            Next
                                        Else
                                        End If
                                    Next
                                ElseIf noXMLSegProduto.Name = "dest" Then
                                    For Each noMediCorrecao In noXMLSegProduto
                                        If noMediCorrecao.Name = "enderDest" Then
                                            For Each noxmlprodutos In noMediCorrecao
                                            Next
                                        Else
                                        End If
                                    Next
                                ElseIf noXMLSegProduto.Name = "det" Then
                                    For Each noMediCorrecao In noXMLSegProduto
                                        If noMediCorrecao.Name = "prod" Then
                                            ' The four list boxes are filled in parallel and
                                            ' ListBox1_Click pairs them by index, so each prod
                                            ' must hold exactly one cProd, xProd, qCom and vProd
                                            ' or the rows drift out of step. The lists are
                                            ' cleared before each file is read.
                                            For Each noxmlprodutos In noMediCorrecao
                                                ' Codes are collected in ListBox4, whose index must
                                                ' match ListBox1's for Button3 to pair the right
                                                ' code with the description.
                                                If noxmlprodutos.Name = "cProd" Then
                                                    nocodbarras = noxmlprodutos.InnerText
                                                    ListBox4.Items.Add(nocodbarras)
                                                End If
                                            Next
                                            For Each noxmlprodutos In noMediCorrecao
                                                If noxmlprodutos.Name = "xProd" Then
                                                    noProduto = noxmlprodutos.InnerText
                                                    ListBox1.Items.Add(noProduto)
                                                End If
                                            Next
                                            For Each noxmlprodutos In noMediCorrecao
                                                If noxmlprodutos.Name = "qCom" Then
                                                    noProdutoq = noxmlprodutos.InnerText
                                                    ' The dot separator is turned into a comma, e.g.
                                                    ' "2.5000" becomes "2,5000", to match the
                                                    ' comma-decimal culture the form relies on elsewhere
                                                    ' (its "0,00" defaults) when Button3 converts the
                                                    ' text.
                                                    noProdutoq = noProdutoq.Replace(".", ",")
                                                    ListBox2.Items.Add(noProdutoq)
                                                End If
                                            Next
                                            For Each noxmlprodutos In noMediCorrecao
                                                If noxmlprodutos.Name = "vProd" Then
                                                    noProdutov = noxmlprodutos.InnerText
                                                    ' The same dot-to-comma change applies to the line
                                                    ' value, which ListBox1_Click later copies into
                                                    ' txtCusto as the cost.
                                                    noProdutov = noProdutov.Replace(".", ",")
                                                    ListBox3.Items.Add(noProdutov)
                                                End If
                                            Next
                                        Else
                                        End If
                                    Next
                                ElseIf noXMLSegProduto.Name = "transp" Then

                                    For Each noMediCorrecao In noXMLSegProduto
                                        If noMediCorrecao.Name = "transporta" Then
                                            For Each noxmlprodutos In noMediCorrecao
                                            Next
                                        End If

                                        If noMediCorrecao.Name = "veicTransp" Then
                                            For Each noxmlprodutos In noMediCorrecao
                                            Next
                                        End If
                                        If noMediCorrecao.Name = "vol" Then
                                            For Each noxmlprodutos In noMediCorrecao
                                            Next
                                        End If
                                    Next
                                ElseIf noXMLSegProduto.Name = "infAdic" Then
                                    For Each noMediCorrecao In noXMLSegProduto
                                        If noMediCorrecao.Name = "obsCont" Then
                                            For Each noxmlprodutos In noMediCorrecao
                                            Next
                                        Else
                                        End If
                                    Next
                                ElseIf noXMLSegProduto.Name = "cobr" Then
                                    For Each noMediCorrecao In noXMLSegProduto
                                        If noMediCorrecao.Name = "fat" Then
                                            For Each noxmlprodutos In noMediCorrecao
                                            Next
                                        Else
                                        End If
                                        If noMediCorrecao.Name = "dup" Then
                                            For Each noxmlprodutos In noMediCorrecao
                                            Next
                                        End If
                                    Next
                                ElseIf noXMLSegProduto.Name = "total" Then
                                    For Each noMediCorrecao In noXMLSegProduto
                                        If noMediCorrecao.Name = "ICMSTot" Then
                                            For Each noxmlprodutos In noMediCorrecao

                                            Next
                                        End If
                                    Next
                                ElseIf noXMLSegProduto.Name = "entrega" Then
                                    For Each noMediCorrecao In noXMLSegProduto
                                    Next
                                ElseIf noXMLSegProduto.Name = "det" Then
                                    For Each noMediCorrecao In noXMLSegProduto
                                        If noMediCorrecao.Name = "prod" Then
                                            For Each noxmlprodutos In noMediCorrecao
                                            Next
                                        End If
                                        If noMediCorrecao.Name = "ICMS" Then
                                            For Each noxmlprodutos In noMediCorrecao
                                            Next
                                        End If
                                    Next
                                End If
                            Next
                        End If
                    Next
                End If
            Next
        End If

    End Sub

    ''' <summary>
    ''' Runs the import from whatever path the label holds; Button2 enables this button only after a
    ''' file is chosen.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        xml()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dim file As New OpenFileDialog

        file.Filter = "Arquivos Xml | *.xml"
        file.Multiselect = False

        If file.ShowDialog() <> DialogResult.OK Then
            Exit Sub
        End If


        ' A cancelled dialog leaves the path and Button1 as they were.
        lblcaminhoXmld.Text = file.FileName

        ' Button1 is enabled only on a confirmed choice, so the import cannot run before a path
        ' exists unless the button starts enabled.
        Me.Button1.Enabled = True
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

        Try

            ' The Decimal variables are filled from text through implicit conversion, which uses
            ' the current culture and throws on text that is not a number; any such failure lands
            ' in the Catch below.
            Dim custo, porcento, frete, preco, valorporcento, precofinal As Decimal
            ' The form is shown before any conversion, so a failure later in this block leaves it
            ' open with only some fields filled; the Catch shows the error message.
            FrmCadastroEstoque.Show()
            ' SelectedItem is Nothing when no row is chosen, which leaves the product and
            ' description empty.
            FrmCadastroEstoque.txtproduto.Text = ListBox1.SelectedItem
            FrmCadastroEstoque.txtdescricao.Text = ListBox1.SelectedItem
            FrmCadastroEstoque.txtNotaFiscal.Text = txtNotaFiscal.Text
            custo = txtCusto.Text
            porcento = txtPorcento.Text
            frete = txtFrete.Text


            Dim Quantidade As Decimal
            ' With no row selected in ListBox2, Nothing converts to 0 and the division below
            ' throws, so a quantity row must be selected first.
            Quantidade = ListBox2.SelectedItem
            ' The quantity is used as read, with all its decimals.

            preco = custo / Quantidade
            ' The unrounded unit cost is written here and formatted to two places only at the end,
            ' after calVenda and CalPromo have run.
            FrmCadastroEstoque.txtprecoCusto.Text = preco
            ' Worked example: cost 100,00 over quantity 4 gives 25; a 30 percent markup gives 7,5,
            ' rounded to 7,50; freight 2,00 makes the final price 34,50; the promotion below takes
            ' 5 percent off, 34,50 minus 1,725 = 32,775, shown as 32,78.
            valorporcento = (preco * porcento) / 100
            valorporcento = FormatNumber(valorporcento, 2)
            ' Freight is added once to the unit price as a flat amount; it is not divided by the
            ' quantity.
            precofinal = preco + valorporcento + frete
            FrmCadastroEstoque.txtPrecoVenda.Text = precofinal
            FrmCadastroEstoque.txtPrecoVenda.Text = FormatNumber(FrmCadastroEstoque.txtPrecoVenda.Text, 2)
            FrmCadastroEstoque.txtcodbarras.Text = ListBox4.SelectedItem
            FrmCadastroEstoque.txtestoqueinicial.Text = Quantidade
            Dim Promocao As Decimal
            ' The promotional price is always the final price less a fixed 5 percent.
            Promocao = (precofinal * 5) / 100
            Promocao = precofinal - Promocao
            FrmCadastroEstoque.txtpromocao.Text = Promocao

            FrmCadastroEstoque.txtpromocao.Text = FormatNumber(Promocao, 2)
            FrmCadastroEstoque.txtPeso.Text = "0,800"
            FrmCadastroEstoque.cboFornecedor.Text = cboFornecedor.Text
            ' FormatDateTime parses the stored date text and keeps only the short date, so this
            ' form's date box is also rewritten; text that does not parse as a date throws.
            txtdata.Text = FormatDateTime(txtdata.Text, DateFormat.ShortDate)
            FrmCadastroEstoque.txtdatacompra.Text = txtdata.Text

            ' Both routines on the other form run after all of its fields are set, so they see the
            ' values written above.
            FrmCadastroEstoque.calVenda()
            FrmCadastroEstoque.CalPromo()
            FrmCadastroEstoque.txtprecoCusto.Text = FormatNumber(FrmCadastroEstoque.txtprecoCusto.Text, 2)

        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub ListBox1_Click(sender As Object, e As EventArgs) Handles ListBox1.Click

        Try
            ' SelectedIndex is -1 when the click lands on no item, and SetSelected then throws;
            ' the same happens when another list has fewer rows than this index.
            Dim index As Integer = ListBox1.SelectedIndex
            ListBox2.SetSelected(index, True)
            ListBox3.SetSelected(index, True)
            ListBox4.SetSelected(index, True)

        Catch ex As Exception

        End Try
        ' Runs even when a selection above failed, so txtCusto may take the value of an earlier
        ' ListBox3 selection instead of the clicked row's.
        If ListBox3.SelectedItem IsNot Nothing Then
            txtCusto.Text = ListBox3.SelectedItem.ToString()
        End If
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox1.SelectedIndexChanged



    End Sub

    Private Sub txtCusto_TextChanged(sender As Object, e As EventArgs) Handles txtCusto.TextChanged

    End Sub

    Private Sub txtCusto_LostFocus(sender As Object, e As EventArgs) Handles txtCusto.LostFocus
        ' Empty input becomes "0,00" and numeric input is rewritten with two decimals; the colours
        ' are reset in every case.
        With txtCusto
            If txtCusto.Text = "" Then
                txtCusto.Text = "0,00"
            ElseIf IsNumeric(txtCusto.Text) Then
                ' Empty input becomes "0,00"; text that is not a number under the current culture
                ' is left as typed.
                txtCusto.Text = FormatNumber(txtCusto.Text, 2)
            End If
            .BackColor = Color.White
            .ForeColor = Color.Black
        End With
    End Sub

    Private Sub txtPorcento_TextChanged(sender As Object, e As EventArgs) Handles txtPorcento.TextChanged

    End Sub

    Private Sub txtPorcento_LostFocus(sender As Object, e As EventArgs) Handles txtPorcento.LostFocus
        ' Follows the same rules as txtCusto_LostFocus; this value is the markup percentage
        ' Button3 applies to the unit cost.
        With txtPorcento
            If txtPorcento.Text = "" Then
                txtPorcento.Text = "0,00"
            ElseIf IsNumeric(txtPorcento.Text) Then
                ' Empty input becomes "0,00"; text that is not a number under the current culture
                ' is left as typed.
                txtPorcento.Text = FormatNumber(txtPorcento.Text, 2)
            End If
            .BackColor = Color.White
            .ForeColor = Color.Black
        End With
    End Sub

    Private Sub txtFrete_TextChanged(sender As Object, e As EventArgs) Handles txtFrete.TextChanged

    End Sub

    Private Sub txtFrete_LostFocus(sender As Object, e As EventArgs) Handles txtFrete.LostFocus
        ' Follows the same rules as txtCusto_LostFocus; this value is the freight Button3 adds to
        ' each unit's final price.
        With txtFrete
            If txtFrete.Text = "" Then
                txtFrete.Text = "0,00"
            ElseIf IsNumeric(txtFrete.Text) Then
                ' Empty input becomes "0,00"; text that is not a number under the current culture
                ' is left as typed.
                txtFrete.Text = FormatNumber(txtFrete.Text, 2)
            End If
            .BackColor = Color.White
            .ForeColor = Color.Black
        End With
    End Sub
End Class
