''' <summary>
''' Records a team's departure for a service order. On load it fills the employee combo and a grid
''' of the current user's orders, and stamps the current time. Entering a grid cell copies that
''' row's client, address and service fields into the text boxes. Saving sends these with the chosen
''' employee, process date and time to GravarSaidaServico, and only after a successful save marks
''' the order's printed receipt "Fechado" and closes the form. The admin id read from the MDI
''' parent's label is passed to every data call.
''' </summary>
Public Class FrmSaidaEquipe
    Private Sub FrmSaidaEquipe_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CarregaFuncionario()
        carregagrid()
        ' salva reads the departure time from this box, so by default it holds the time the form
        ' was opened, formatted as a short time.
        txthora.Text = FormatDateTime(Now, DateFormat.ShortTime)
    End Sub
    ''' <summary>
    ''' Shared by CarregaFuncionario and salva; carregagrid builds its own Configuracoes instance
    ''' instead.
    ''' </summary>
    Dim cr As New Configuracoes
    Sub CarregaFuncionario()
        Dim usuario As String = MDIprincipal.lblIdAdmin.Text

        cbofuncionario.DataSource = cr.BuscaFuncionarioNovo(usuario).WelroRenTbFuncionario
        ' Both value and display are the name, so the encarregado that salva stores is the
        ' employee's name rather than an id.
        cbofuncionario.ValueMember = "Nome"
        cbofuncionario.DisplayMember = "Nome"
    End Sub
    Sub carregagrid()
        ' Any exception is caught and shown to the user; the grid keeps whatever state it had reached.
        Try
            Dim usuario As String = MDIprincipal.lblIdAdmin.Text
            Dim crr As New Configuracoes
            With gv
                ' Of the 18 columns (in the SELECT's order), only column 17, the order number, stays visible.
                .DataSource = crr.BuscaOrdemServiçoGeral(usuario).WelroRentbReciboImpresso
                .Columns(0).Visible = False
                .Columns(17).Width = "140"
                .Columns(17).HeaderText = "N. Ordem Serv."
                .Columns(1).Visible = False
                .Columns(2).Visible = False
                .Columns(3).Visible = False
                .Columns(4).Visible = False
                .Columns(5).Visible = False
                .Columns(6).Visible = False
                .Columns(7).Visible = False
                .Columns(8).Visible = False
                .Columns(9).Visible = False
                .Columns(10).Visible = False
                .Columns(11).Visible = False
                .Columns(12).Visible = False
                .Columns(13).Visible = False
                .Columns(14).Visible = False
                .Columns(15).Visible = False
                .Columns(16).Visible = False
            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Ordem de Serviço")
        End Try
    End Sub

    Private Sub gv_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles gv.CellContentClick

    End Sub

    Private Sub gv_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles gv.CellEnter
        ' Runs on each move to a cell, so the text boxes always follow the row holding the current
        ' cell.
        CarregaDados()
    End Sub

    Sub CarregaDados()
        ' These cell positions must match the column order that carregagrid binds; any change to
        ' that result reorders the fields loaded here. Cell 5 (CEP) is not used.
        txtCliente.Text = gv.CurrentRow.Cells(1).Value.ToString
        txtenderecojunto.Text = gv.CurrentRow.Cells(2).Value.ToString
        txtbairro.Text = gv.CurrentRow.Cells(3).Value.ToString
        txtcidade.Text = gv.CurrentRow.Cells(4).Value.ToString
        txtuf.Text = gv.CurrentRow.Cells(6).Value.ToString
        txttituloServiço.Text = gv.CurrentRow.Cells(16).Value.ToString
        txtnos.Text = gv.CurrentRow.Cells(17).Value.ToString

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        salva()
    End Sub
    Sub salva()
        Dim usuario As String = MDIprincipal.lblIdAdmin.Text
        Dim cliente As String = txtCliente.Text
        Dim endereco As String = txtenderecojunto.Text
        Dim bairro As String = txtbairro.Text
        Dim cidade As String = txtcidade.Text
        Dim uf As String = txtuf.Text
        Dim servico As String = txttituloServiço.Text
        Dim encarregado As String = cbofuncionario.Text
        Dim nos As String = txtnos.Text
        Dim dtp As String = txtdataProcesso.Text
        Dim hora As String = txthora.Text
        Dim statusReciboImpresso As String
        ' Fixed status written to the receipt once the departure is recorded; salva never sets any
        ' other value.
        statusReciboImpresso = "Fechado"

        ' A False return leaves the receipt status untouched and keeps the form open, so the user
        ' can retry with the same fields.
        Dim retorno As Boolean = cr.GravarSaidaServico(nos, cliente, endereco, bairro, cidade, uf, servico, encarregado, dtp, hora, usuario)
        If retorno = True Then
            ' Runs only after the departure record was accepted, and uses the same order number
            ' (nos) that identified the saved departure.
            cr.AtualizaStatusReciboImpresso(nos, statusReciboImpresso, usuario)


            MsgBox("Cadastro de Recibo Realizado com  Sucesso", MsgBoxStyle.Information, "Cadastro")
            Dispose()
            Close()
        Else
            MsgBox("Cadastro Recusado", MsgBoxStyle.Information, "Cadastro")
        End If
    End Sub

    Sub atualizaStatus()

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Close()
        Dispose()
    End Sub
End Class
