''' <summary>
''' Registers a new user: loading fills the access-level combo, and the save button sends login,
''' password, selected level, today's short date and the admin id to
''' Configuracoes.ModuloCadastrarUser, then reports the result.
''' </summary>
Public Class FrmUsuario
    Private Sub FrmUsuario_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.TbNivelAcessoTableAdapter.Fill(Me.NiveldeAcesso.TbNivelAcesso)

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Hide keeps this form instance, so typed values stay if it is shown again.
        Me.Hide()

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim login, senha, nivel, data As String
        Dim uu As Boolean
        Dim objetoLogin As New Configuracoes
        login = txtlogin.Text
        senha = txtsenha.Text
        nivel = cbonivel.SelectedValue
        data = FormatDateTime(Now, DateFormat.ShortDate)
        ' The creating admin's id is read from the main MDI form's label text.
        Dim idUsuario = MDIprincipal.lblIdAdmin.Text
        uu = objetoLogin.ModuloCadastrarUser(login, senha, nivel, data, idUsuario)

        If uu = True Then
            MsgBox("Cadastrado Realizado com sucesso", MsgBoxStyle.Information, "Cadastro")
            ' Fields are cleared only on success, so a failed entry stays for retry.
            apaga()
        Else
            MsgBox("Arquivo Não Cadastrado com sucesso", MsgBoxStyle.Information, "Cadastro")
        End If

    End Sub
    Sub apaga()
        txtlogin.Text = ""
        txtnome.Text = ""
        txtsenha.Text = ""
    End Sub

    Private Sub cbonivel_SelectedIndexChanged(sender As Object, e As EventArgs)

    End Sub
End Class
