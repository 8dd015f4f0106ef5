' Lets an administrator change which products sit at which showcase positions. The showcase list
' loads when the form opens, and one of three searches fills the stock list. Entering a row in
' either grid copies its barcode and position into text boxes and shows its photo. Button4 and
' Button5 read only those text boxes: each writes a position for the stock product first and, only
' if that call returns True, a position for the showcase product, then reloads the showcase grid.
' Every query is scoped by the admin id read from MDIprincipal.lblIdAdmin.
Imports System
Imports System.Net
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.IO
''' <summary>
''' Screen that reorders the showcase. gv2 lists showcase products and is loaded on open, while gv
''' lists stock products found by name, barcode or category. Both grids read column 2 as barcode,
''' vitrine as position and Imagem as photo (these two by name, as Mono's grid makes no column for the
''' foto bytes before them), so every method here depends on the view keeping that column order.
''' </summary>
Public Class frmOrdernarVitrine
    ''' <summary>
    ''' Shared query object for the grid and category loaders; the photo loaders and both write
    ''' buttons create their own local Configuracoes instead.
    ''' </summary>
    Dim cr As New Configuracoes
    ''' <summary>
    ''' These fields are filled by CarregaDadosGrid from gv's current row; in this file only
    ''' NomeProduto and codigoBarras are then copied into text boxes.
    ''' </summary>
    Dim NomeProduto As String
    Dim DescricaoProduto As String
    Dim idNumeroProduto As String
    Dim idEstoque As String
    Dim codigoBarras As String
    Dim Quantidade As String
    Dim Status As String
    Dim resultado As Boolean
    Dim destaque As String
    Dim peso As String
    Dim Categoria As String

    Private Sub frmOrdernarVitrine_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' The showcase grid is filled before the category list, so gv2 has rows even if the
        ' category query fails.
        CarregaGVVitrine()

        CarregaCategoria()
    End Sub

    Sub CarregaCategoria()
        Dim idAdmin As String
        Dim selecao As String
        idAdmin = MDIprincipal.lblIdAdmin.Text
        ' The selection is read before the list is rebound, so the query receives whatever was
        ' selected beforehand.
        selecao = cbocategoria.SelectedValue


        cbocategoria.DataSource = cr.CategoriaCategoriaProdutoNOVO(selecao, idAdmin).WelroRenTbCategoriaProduto
        cbocategoria.ValueMember = "CategoriaProduto"
        cbocategoria.DisplayMember = "CategoriaProduto"
    End Sub

    Public Sub CarregaGVCategoria()
        Dim resultado As Boolean
        Dim selecao As String
        Dim idAdmin As String
        ' The category text goes to the category search.
        selecao = cbocategoria.Text
        idAdmin = MDIprincipal.lblIdAdmin.Text
        With gv
            ' Only columns 0 to 6 get a width and header, so the view must return at least seven
            ' columns; these widths are narrower than in the name and barcode searches.
            .DataSource = cr.BuscaManutencaoProdutoPOrCategoria(selecao, idAdmin).WelroRenVwManutencaoProdutos
            .Columns(0).Width = 40
            .Columns(0).HeaderText = "ID"

            .Columns(1).Width = 250
            .Columns(1).HeaderText = "Produto"

            .Columns(2).Width = 100
            .Columns(2).HeaderText = "Cod.Barras"

            .Columns(3).Width = 100
            .Columns(3).HeaderText = "Descricao"

            .Columns(4).Width = 70
            .Columns(4).HeaderText = "OP"

            .Columns(5).Width = 70
            .Columns(5).HeaderText = "Qtde."

            .Columns(6).Width = 70
            .Columns(6).HeaderText = "Status"

        End With
    End Sub

    Public Sub CarregaGV()
    End Sub

    Public Sub CarregaFotoNovo()
        Try
            Dim cr As New Configuracoes
            Dim idAdmin As String
            Dim strFotoEstoque As String
            idAdmin = MDIprincipal.lblIdAdmin.Text
            ' Column Imagem holds either the literal "Foto", meaning no photo, or an address fetched
            ' synchronously on the UI thread. Any failure, including having no current row, is
            ' swallowed and leaves the previous image shown.
            strFotoEstoque = gv.CurrentRow.Cells("Imagem").Value.ToString
            If strFotoEstoque = "Foto" Then
                pcFoto.Image = Nothing
                pcFoto.BackColor = Nothing
                pcFoto.Invalidate()
                ' The placeholder keeps the SizeMode left by the last fetched photo, because only
                ' the download branch sets StretchImage.
                pcFoto.Image = My.Resources.foto
            Else
                ' The cell text is passed unchanged to WebRequest.Create, so any value other than
                ' "Foto" is treated as an address.
                Dim request As HttpWebRequest = WebRequest.Create(strFotoEstoque)
                Using response As HttpWebResponse = request.GetResponse()
                    Dim image1 As Image = New Bitmap(response.GetResponseStream())
                    response.Close()
                    pcFoto.SizeMode = PictureBoxSizeMode.StretchImage
                    pcFoto.Image = image1
                End Using
            End If
        Catch ex As Exception
        End Try
     End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Fills gv, not gv2, from the TextBox2 search, then shows the photo of gv's current row
        ' after the rebind.
        CarregaGV2()
        CarregaFotoNovo()
    End Sub

    Public Sub CarregaGV2()
        Dim resultado As Boolean
        Dim selecao As String
        Dim idAdmin As String
        selecao = TextBox2.Text
        idAdmin = MDIprincipal.lblIdAdmin.Text
        With gv
            ' Same column layout as carregagvBarras, so a row from either search is read
            ' identically by CarregaDadosGrid.
            .DataSource = cr.BuscaOrderVitrineProduto(selecao, idAdmin).WelroRenVwManutencaoProdutos
            .Columns(0).Width = 40
            .Columns(0).HeaderText = "ID"

            .Columns(1).Width = 280
            .Columns(1).HeaderText = "Produto"

            .Columns(2).Width = 200
            .Columns(2).HeaderText = "Cod.Barras"

            .Columns(3).Width = 280
            .Columns(3).HeaderText = "Descricao"

            .Columns(4).Width = 70
            .Columns(4).HeaderText = "OP"

            .Columns(5).Width = 70
            .Columns(5).HeaderText = "Qtde."

            .Columns(6).Width = 70
            .Columns(6).HeaderText = "Status"

        End With
    End Sub

    Private Sub gv_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles gv.CellContentClick

    End Sub

    Private Sub gv_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles gv.CellEnter
         ' CellEnter fires for every cell entered, so moving across cells of one row re-reads that
         ' row and downloads its photo again.
         CarregaDadosGrid()

    End Sub
    Public Sub CarregaDadosGrid()
        ' Nothing here catches a failure: gv needs a current row, and a cell whose Value is
        ' Nothing makes ToString throw.
        txtCodigoBarrasEstoque.Text = gv.CurrentRow.Cells(2).Value.ToString
        ' txtPosicaoEstoque is the position that Button5 later writes for the stock product.
        txtPosicaoEstoque.Text = gv.CurrentRow.Cells("vitrine").Value.ToString
        idNumeroProduto = gv.CurrentRow.Cells(0).Value.ToString

        NomeProduto = gv.CurrentRow.Cells(1).Value.ToString
        DescricaoProduto = gv.CurrentRow.Cells(3).Value.ToString
        idEstoque = gv.CurrentRow.Cells(4).Value.ToString
        Quantidade = gv.CurrentRow.Cells(5).Value.ToString
        Status = gv.CurrentRow.Cells(6).Value.ToString
        ' Indices 9 to 11 are read and 7 and 8 are skipped, so the search views must return at
        ' least twelve columns, plus one named vitrine.
        destaque = gv.CurrentRow.Cells(9).Value.ToString
        peso = gv.CurrentRow.Cells(10).Value.ToString

        Categoria = gv.CurrentRow.Cells(11).Value.ToString

        txtProdutos.Text = NomeProduto
        codigoBarras = gv.CurrentRow.Cells(2).Value.ToString
        ' txtCodigoBarrasEstoque and txtCodigoBarras both get column 2; the write buttons check
        ' and send only txtCodigoBarrasEstoque.
        txtCodigoBarras.Text = codigoBarras
        CarregaFotoNovo()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        carregagvBarras()
    End Sub
    Public Sub carregagvBarras()
        Dim resultado As Boolean
        Dim selecao As String
        Dim idAdmin As String
        ' The barcode search uses TextBox1, while the name search uses TextBox2.
        selecao = TextBox1.Text
        idAdmin = MDIprincipal.lblIdAdmin.Text
        With gv
            .DataSource = cr.BuscaOrdernarVitrineBarras(selecao, idAdmin).WelroRenVwManutencaoProdutos
            .Columns(0).Width = 40
            .Columns(0).HeaderText = "ID"

            .Columns(1).Width = 280
            .Columns(1).HeaderText = "Produto"

            .Columns(2).Width = 200
            .Columns(2).HeaderText = "Cod.Barras"

            .Columns(3).Width = 280
            .Columns(3).HeaderText = "Descricao"

            .Columns(4).Width = 70
            .Columns(4).HeaderText = "OP"

            .Columns(5).Width = 70
            .Columns(5).HeaderText = "Qtde."

            .Columns(6).Width = 70
            .Columns(6).HeaderText = "Status"

        End With
    End Sub

    Public Sub CarregaGVVitrine()
        Dim resultado As Boolean
        Dim selecao As String
        Dim idAdmin As String
        selecao = TextBox2.Text
        idAdmin = MDIprincipal.lblIdAdmin.Text
        With gv2
            ' CarregaOrderVitrine gets only the admin id, so gv2 always lists that admin's whole
            ' showcase.
            .DataSource = cr.CarregaOrderVitrine(idAdmin).WelroRenVwManutencaoProdutos
            ' Columns 0 to 14 are indexed here, so the view must return at least 15. gv2_CellEnter
            ' also reads column Imagem, which is left visible.
            .Columns(0).Visible = False

            .Columns(1).Width = 250
            .Columns(1).HeaderText = "Produto"

            .Columns(2).Width = 80
            .Columns(2).HeaderText = "Cod.Barras"

            .Columns(3).Visible = False
            .Columns(4).Visible = False
            ' Only Produto, Cod.Barras and columns 5 and 12 stay visible; hidden columns can still
            ' be read by index or name.
            .Columns(5).Visible = True
            .Columns(6).Visible = False
            .Columns(7).Visible = False
            .Columns(8).Visible = False
            .Columns(9).Visible = False
            .Columns(10).Visible = False
            .Columns(11).Visible = False
            .Columns(12).Visible = True
            .Columns(13).Visible = False
            .Columns(14).Visible = False
        End With
    End Sub

    Private Sub gv2_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles gv2.CellContentClick

    End Sub

    Private Sub gv2_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles gv2.CellEnter
        Dim strFotoSite As String
        Dim strFotoEstoque As String
        Try
            ' A failure on any line jumps to the Catch, so later text boxes keep the previous
            ' row's values; if vitrine is missing, for example, txtPosicao still shows the old
            ' position.
            txtCodigoBarrasSite.Text = gv2.CurrentRow.Cells(2).Value.ToString
            ' Position comes from column vitrine, the same column CarregaDadosGrid reads for stock rows.
            txtPosicao.Text = gv2.CurrentRow.Cells("vitrine").Value.ToString

            Dim cr As New Configuracoes
            Dim idAdmin As String
            idAdmin = MDIprincipal.lblIdAdmin.Text
            ' This is the same photo logic as CarregaFotoNovo, so pcFoto shows the photo from
            ' whichever grid was entered last.
            strFotoSite = gv2.CurrentRow.Cells("Imagem").Value.ToString
            If strFotoSite = "Foto" Then
                pcFoto.Image = Nothing
                pcFoto.BackColor = Nothing
                pcFoto.Invalidate()
                pcFoto.Image = My.Resources.foto
            Else
                Dim request As HttpWebRequest = WebRequest.Create(strFotoSite)
                Using response As HttpWebResponse = request.GetResponse()
                    Dim image1 As Image = New Bitmap(response.GetResponseStream())
                    response.Close()
                    pcFoto.SizeMode = PictureBoxSizeMode.StretchImage
                    pcFoto.Image = image1
                End Using
            End If

        Catch ex As Exception
        End Try
       
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        'TIrar da vitirne
        Dim Idadmin As String
        Dim idSite As String
        Dim codigoBarrasEstoque As String
        Dim PosicaoSite As String

        Dim resultadoTroca As Boolean

        Idadmin = MDIprincipal.lblIdAdmin.Text
        ' idSite holds the showcase row's barcode text, which TrocaVitrineAntigos takes as its
        ' third argument.
        idSite = txtCodigoBarrasSite.Text
        codigoBarrasEstoque = txtCodigoBarrasEstoque.Text
        PosicaoSite = txtPosicao.Text
        Dim cr As New Configuracoes

        ' Only the stock barcode is checked; an empty showcase barcode or position is still sent.
        If txtCodigoBarrasEstoque.Text = "" Then
            MsgBox("Selecione um produto")
            Exit Sub
        End If

        ' Example: the showcase row is at position 4 with barcode A, and the stock barcode is B. B
        ' is written at 4, then A is written at 50000. If TrocaVitrine returns False, nothing else
        ' happens and no message appears.
        resultadoTroca = cr.TrocaVitrine(PosicaoSite, Idadmin, codigoBarrasEstoque)
        If resultadoTroca = True Then
            'VOLTA E PREENCHE O ANTIGO COM A POSICAO QUE ELE DEVE SER TROCADO - BARRAS/ID ESTOQUE

            cr.TrocaVitrineAntigos("50000", Idadmin, idSite)
            ' Only gv2 is reloaded, so gv's vitrine column and txtPosicaoEstoque keep their old
            ' values until a new search is run.
            CarregaGVVitrine()
            
        End If

    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click

        Dim Idadmin As String
        Dim idSite As String
        Dim codigoBarrasEstoque As String
        Dim PosicaoSite As String
        Dim PosicaoEstoque As String

        Dim resultadoTroca As Boolean

        Idadmin = MDIprincipal.lblIdAdmin.Text
        idSite = txtCodigoBarrasSite.Text
        codigoBarrasEstoque = txtCodigoBarrasEstoque.Text
        PosicaoSite = txtPosicao.Text
        PosicaoEstoque = txtPosicaoEstoque.Text
        Dim cr As New Configuracoes

        If txtCodigoBarrasEstoque.Text = "" Then
            MsgBox("Selecione um produto")
            Exit Sub
        End If
        ' Example: if txtPosicao and txtPosicaoEstoque both read 3, the showcase product is later
        ' written at 50000 instead of 3. This comparison uses the text boxes, not the local
        ' copies.
        If txtPosicao.Text = txtPosicaoEstoque.Text Then
            PosicaoSite = "50000"

        End If
        ' The stock product is written with the position read from its own gv row, not with the
        ' showcase row's position.
        resultadoTroca = cr.TrocaVitrine(PosicaoEstoque, Idadmin, codigoBarrasEstoque)
        If resultadoTroca = True Then
            'VOLTA E PREENCHE O ANTIGO COM A POSICAO QUE ELE DEVE SER TROCADO - BARRAS/ID ESTOQUE
            If PosicaoSite = "" Then
                PosicaoSite = "50000"
            End If
            cr.TrocaVitrineAntigos(PosicaoSite, Idadmin, idSite)
            CarregaGVVitrine()
        End If
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        ' Fills gv from the category search; the combo's Text is sent even if it matches no list
        ' item.
        CarregaGVCategoria()
    End Sub
End Class
