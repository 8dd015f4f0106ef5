' Edits a product's stored photo. The grid lists the products returned by Configuracoes for the
' logged-in user. Entering a row copies its fields into the text boxes and decodes its stored
' photo into picFoto. The save button encodes picFoto as JPEG and sends it, with the row's id and
' barcode, to AtualizaFoto. The photo can instead come from image files, or from a DirectShow
' camera whose frames show live in picImagem and are copied to picFoto on demand; CAMARA and BMP
' keep the running device and latest frame between handlers.
Imports System
Imports System.IO
Imports AForge.Video
Imports AForge.Video.DirectShow
Imports System.Drawing.Imaging
Imports System.Web.UI
Imports System.Windows
Imports System.Windows.Forms
Imports System.Drawing

Public Class FrmProdutoaddFoto

    ''' <summary>
    ''' Stays Nothing until a device is picked, so every Stop call on it is wrapped in Try.
    ''' </summary>
    Dim CAMARA As VideoCaptureDevice
    ''' <summary>
    ''' Private copy of the latest camera frame; CAPTURAR replaces it and disposes the old one on
    ''' each frame.
    ''' </summary>
    Dim BMP As Bitmap

    Dim cr As New Configuracoes
    Dim NomeProduto As String
    Dim DescricaoProduto As String
    ''' <summary>
    ''' Set by gv_CellEnter; Button4_Click sends these field values, not the text boxes' contents.
    ''' </summary>
    Dim idNumeroProduto As String
    Dim idEstoque As String
    Dim codigoBarras As String
    Dim Quantidade As String
    Dim Status As String
    Dim resultado As Boolean

    Private Sub FrmProdutoaddFoto_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' With no camera chosen, CAMARA is Nothing and the exception is swallowed so closing
            ' still proceeds.
            CAMARA.Stop()

        Catch ex As Exception

        End Try
    End Sub

    Private Sub FrmProdutoaddFoto_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CarregaGV()

    End Sub
    Sub CarregaGV()

        Dim IdUser As String

        IdUser = MDIprincipal.lblIdAdmin.Text

        ' The indices below assume the view yields at least seven columns in this order;
        ' gv_CellEnter reads the same indices, so reordering the source affects both.
        With gv

            '===============ORIGEM CONEXAO ==========================
            .DataSource = cr.BuscaManutencaogeral(IdUser).WelroRenVwManutencaoProdutos

            '===============PROPRIEDADES FIXAS ======================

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

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        Try
            CAMARA.Stop()
        Catch ex As Exception

        End Try
        Me.Close()
        Dispose()


    End Sub


    Private Sub CAPTURAR(sender As Object, eventArgs As NewFrameEventArgs)

        ' Frames arrive on the capture thread; a copy is handed to the UI thread, which runs the
        ' rest of this handler.
        If picImagem.InvokeRequired Then
            ' The event's frame belongs to the video source, so a clone is sent across; if
            ' BeginInvoke throws, no one else owns the copy and it is disposed here.
            Dim quadro As Bitmap = DirectCast(eventArgs.Frame.Clone(), Bitmap)
            Try
                picImagem.BeginInvoke(New Action(Of Bitmap)(AddressOf MostrarQuadro), quadro)
            Catch ex As Exception
                quadro.Dispose()
            End Try
            Return
        End If

        ' The replaced images are remembered so they can be disposed once the new ones are in
        ' place.
        Dim antigoBMP As Bitmap = BMP
        Dim antigaImagem As System.Drawing.Image = picImagem.Image

        ' ButtonVIDEO's colour acts as the recording state (black idle, red recording); both
        ' branches store frames alike, but while red a failed clone is swallowed and the previous
        ' images stay, so nothing is disposed.
        If ButtonVIDEO.BackColor = Color.Black Then

            ' BMP and the picture box get separate clones so disposing one never invalidates the
            ' other.
            BMP = DirectCast(eventArgs.Frame.Clone(), Bitmap)
            picImagem.Image = DirectCast(eventArgs.Frame.Clone(), Bitmap)
        Else

            Try

                BMP = DirectCast(eventArgs.Frame.Clone(), Bitmap)
                picImagem.Image = DirectCast(eventArgs.Frame.Clone(), Bitmap)

            Catch ex As Exception
            End Try

        End If

        If antigoBMP IsNot Nothing AndAlso antigoBMP IsNot BMP Then antigoBMP.Dispose()
        ' Button1 makes picFoto share picImagem's bitmap, so the old preview is kept alive while
        ' picFoto still shows it.
        If antigaImagem IsNot Nothing AndAlso antigaImagem IsNot picImagem.Image AndAlso antigaImagem IsNot picFoto.Image Then antigaImagem.Dispose()

    End Sub

    Private Sub MostrarQuadro(ByVal quadro As Bitmap)
        ' The copy made on the capture thread is owned here; CAPTURAR clones it again, so it can
        ' be disposed on return. The nested call runs on the UI thread, where InvokeRequired is
        ' False.
        Using quadro
            CAPTURAR(Me, New NewFrameEventArgs(quadro))
        End Using
    End Sub


    Private Sub ButtonCAMARA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCAMARA.Click


        Dim video As New AForge.Video.DirectShow.VideoCaptureDeviceForm

        If video.ShowDialog() = DialogResult.OK Then

            ' Detaching and stopping the previous device first keeps an old camera from still
            ' feeding CAPTURAR.
            If CAMARA IsNot Nothing Then
                RemoveHandler CAMARA.NewFrame, AddressOf CAPTURAR
                CAMARA.Stop()
            End If
            CAMARA = video.VideoDevice
            AddHandler CAMARA.NewFrame, New NewFrameEventHandler(AddressOf CAPTURAR)
            CAMARA.Start()

        End If

    End Sub

    Private Sub ButtonVIDEO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonVIDEO.Click


        ' From black, a camera and a chosen target file are both needed before turning red;
        ' clicking while red returns to black.
        If ButtonVIDEO.BackColor = Color.Black Then


            If CAMARA Is Nothing Then
                MsgBox("Selecione a câmera antes de gravar o vídeo", MsgBoxStyle.Information, "")
                Return
            End If

            SaveFileDialog1.DefaultExt = ".avi"

            If SaveFileDialog1.ShowDialog() = DialogResult.OK Then

                Dim VideoLargura As Integer = CAMARA.VideoResolution.FrameSize.Width
                Dim VideoAltura As Integer = CAMARA.VideoResolution.FrameSize.Height

                ButtonVIDEO.BackColor = Color.Red


            End If

        Else

            ButtonVIDEO.BackColor = Color.Black


        End If

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click


        ' Shares the same Bitmap object rather than copying it; the disposal check in CAPTURAR
        ' depends on this.
        picFoto.Image = picImagem.Image

    End Sub

    Private Sub gv_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles gv.CellContentClick

    End Sub

    Private Sub gv_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles gv.CellEnter

        ' A DBNull cell becomes an empty string through ToString.
        idNumeroProduto = gv.CurrentRow.Cells.Item(0).Value.ToString
        NomeProduto = gv.CurrentRow.Cells.Item(1).Value.ToString
        codigoBarras = gv.CurrentRow.Cells.Item(2).Value.ToString
        DescricaoProduto = gv.CurrentRow.Cells.Item(3).Value.ToString
        ' The column headed "OP" is what is kept as the stock id.
        idEstoque = gv.CurrentRow.Cells.Item(4).Value.ToString
        Quantidade = gv.CurrentRow.Cells.Item(5).Value.ToString
        Status = gv.CurrentRow.Cells.Item(6).Value.ToString

        TXTid.Text = idNumeroProduto
        txtProdutos.Text = NomeProduto
        txtCodigoBarras.Text = codigoBarras
        txtDescricao.Text = DescricaoProduto
        txtIdEstoque.Text = idEstoque
        txtStatus.Text = Status
        txtQuantidade.Text = Quantidade

        ' Button4 is enabled only after a row with a non-empty barcode has been entered.
        If txtCodigoBarras.Text = "" Then
        Else

            Button4.Enabled = True

        End If

        CarregaFoto()

    End Sub

    Sub CarregaFoto()

        Try

            Dim ContidoDB As Byte()
            ' The row's foto column holds the stored photo bytes (read from the row, since Mono's
            ' grid makes no column for bytes), beyond the seven shown fields. A DBNull cell
            ' fails this cast, and empty or undecodable bytes fail the Bitmap constructor; the
            ' Catch shows the default picture for all of these.
            ContidoDB = CType(gv.CurrentRow.DataBoundItem, DataRowView)("foto")
            ' The stream is left open because a Bitmap built from a stream needs that stream for
            ' its whole lifetime.
            Dim memstr As System.IO.MemoryStream
            memstr = New System.IO.MemoryStream(ContidoDB)
            Dim bm As Bitmap
            bm = New Bitmap(memstr)

            If ContidoDB Is Nothing Then
                picFoto.Image = My.Resources.foto

            Else
                picFoto.Image = bm
            End If

        Catch ex As Exception

            picFoto.Image = My.Resources.foto

        End Try

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        Dim imageData As System.Drawing.Image = picFoto.Image

        ' An empty TXTid means no grid row has been entered yet.
        If TXTid.Text = "" Then

            MsgBox("Selecione o Produto para colocar a foto", MsgBoxStyle.Information, "")
            Return

        End If

        Dim fotolocal As Byte()
        Using ms As New MemoryStream()
            ' Whatever picFoto shows, whether from the database, a file or the camera, is
            ' re-encoded as JPEG before being stored.
            imageData.Save(ms, ImageFormat.Jpeg)

            Dim content As Byte() = ms.ToArray
            fotolocal = content
        End Using

        Dim idUser As String

        idUser = MDIprincipal.lblIdAdmin.Text

        resultado = cr.AtualizaFoto(idNumeroProduto, codigoBarras, fotolocal, idUser)

        ' On False the form simply stays open with no message.
        If resultado = True Then
            MsgBox("Produto Alterado Com Sucesso !", MsgBoxStyle.Exclamation, "Manutenção de Produto")
            Me.Close()
            Dispose()

        End If

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click


        OpenFileDialog1.Multiselect = True
        OpenFileDialog1.Title = "Selecionar Arquivos"
        OpenFileDialog1.InitialDirectory = "C:\"
        OpenFileDialog1.Filter = "JPEG Files (*.jpeg)|*.jpeg|JPG Files (*.jpg)|*.jpg|txt files (*.txt)|*.txt|All files (*.*)|*.*"
        OpenFileDialog1.CheckFileExists = True
        OpenFileDialog1.CheckPathExists = True
        ' FilterIndex is 1-based, so 2 preselects the *.jpg filter.
        OpenFileDialog1.FilterIndex = 2
        OpenFileDialog1.RestoreDirectory = True
        OpenFileDialog1.ReadOnlyChecked = True
        OpenFileDialog1.ShowReadOnly = True

        Dim dr = OpenFileDialog1.ShowDialog()

        If (dr = System.Windows.Forms.DialogResult.OK) Then
            ' Each selected file is loaded into the same box in turn, so the last one that loads
            ' is what remains shown.
            For Each Files In OpenFileDialog1.FileNames

                Try
                    picFoto.Load(Files)

                Catch se As Security.SecurityException
                    MessageBox.Show("Erro de segurança Contate o administrador de segurança da rede." & vbLf & vbLf & _
                                    "Mensagem : " & se.Message & vbLf & vbLf & _
                        "Detalhes (enviar ao suporte):" & vbLf & vbLf & se.StackTrace)
                Catch ex As Exception

                    ' Substring keeps the last backslash: "C:\fotos\a.jpg" gives "\a.jpg".
                    MessageBox.Show("Não é possível exibir a imagem : " & Files.Substring(Files.LastIndexOf("\"c)))
                End Try

            Next
        End If

    End Sub
End Class
