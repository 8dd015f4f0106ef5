''' <summary>
''' Lists, adds and deletes veterinary agenda categories for the administrator whose id is read from
''' MDIprincipal.lblIdAdmin. On load, and after each successful insert or delete, CarregaGrig
''' rebinds the grid to data from Configuracoes and refreshes the total label. An insert is sent
''' only when the value box holds a number.
''' </summary>
Public Class FrmCadastraCategoriaAgendaVeterinario

    Private Sub FrmCadastraCategoriaAgenda_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CarregaGrig()

    End Sub
    Sub CarregaGrig()
        Dim dados As Configuracoes = New Configuracoes
        Dim idADM As String
        ' The label text must be an integer string, or CInt throws.
        idADM = MDIprincipal.lblIdAdmin.Text
        gv.DataSource = dados.CarregaCategoriaAgendaVeterinario(CInt(idADM)).WelroRenTbCategoriaAgendaVeterinario

        ' The first two bound columns get their ID and Categoria labels.
        gv.Columns(0).Width = 40
        gv.Columns(0).HeaderText = "ID"
        gv.Columns(1).Width = 100
        gv.Columns(1).HeaderText = "Categoria"


        lbltotal.Text = gv.Rows.Count.ToString
    End Sub
    Sub deleta()
        Dim escolha As Integer
        escolha = MsgBox("Deseja Excluir este item ?", MsgBoxStyle.YesNo, "Excluir")

        If escolha = MsgBoxResult.Yes Then
            Dim include As Configuracoes = New Configuracoes
            ' This check runs only after the user confirms, so with no selected row a confirmed
            ' delete just ends.
            If gv.CurrentRow Is Nothing Then Exit Sub
            ' The id comes from the first cell, the one labelled ID.
            Dim id As String = gv.CurrentRow.Cells(0).Value.ToString
            Dim excluir As Boolean = include.DeletaCategoriaAgendaVeterinario(id)


            ' If the delete fails, no message is shown and the grid is not reloaded.
            If excluir = True Then

                MsgBox("Cadastro Excluido com Sucesso", MsgBoxStyle.Exclamation, "Excluir")
                CarregaGrig()
            End If
        End If
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        deleta()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim dados As Configuracoes = New Configuracoes
        Dim categoria As String

        Dim valor As String
        Dim idADM As String
        idADM = MDIprincipal.lblIdAdmin.Text
        categoria = txttipopagamento.Text
        valor = txtvalor.Text
        ' Only the value is validated, so CDec below cannot fail on it; the category text may be
        ' empty.
        If Not IsNumeric(valor) Then
            MsgBox("Informe um valor válido", MsgBoxStyle.Exclamation, "Cadastro")
            Exit Sub
        End If

        Dim retorno As Boolean = dados.cadastrarCategoriaAgendaVeterinario(categoria, CDec(valor), CInt(idADM))

        If retorno = True Then

            MsgBox("Cadastrado Realizado com sucesso", MsgBoxStyle.Information, "Cadastro")
            CarregaGrig()
            limpa()
        Else

            MsgBox("Arquivo Não Cadastrado com sucesso", MsgBoxStyle.Information, "Cadastro")

        End If
    End Sub
    Sub limpa()
        txttipopagamento.Text = ""

        txtvalor.Text = ""
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Dispose()
        Me.Close()
    End Sub

    Private Sub txtvalor_LostFocus(sender As Object, e As EventArgs) Handles txtvalor.LostFocus
        If IsNumeric(txtvalor.Text) Then
            ' The value is reformatted to two decimals, so 12.5 becomes 12.50 where the period is
            ' the decimal separator.
            txtvalor.Text = FormatNumber(txtvalor.Text, 2)
        End If
    End Sub

    Private Sub txtvalor_TextChanged(sender As Object, e As EventArgs) Handles txtvalor.TextChanged

    End Sub
End Class
