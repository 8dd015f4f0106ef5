Public Class FrmLojasExterna

    ''' <summary>
    ''' Fecha a tela de cadastro da filial da loja externa
    ''' </summary> 
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dispose()
        Me.Close()
    End Sub

    ''' <summary>
    ''' passa as informações de cadastro para cadstro e insert de dados
    ''' </summary> 
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim endereco As String = txtEndereco.Text
        Dim nomeloja As String = txtloja.Text
        Dim configu As New Configuracoes
        ' The administrator id comes from a label on the main MDI form, so that form must be open
        ' when this screen saves.
        Dim idAdmin As String = MDIprincipal.lblIdAdmin.Text
        Dim resultado As Boolean
        resultado = configu.CadastroFilialExterno(nomeloja, endereco, idAdmin)

        If resultado = True Then
            MsgBox("Cadastrado Realizado com sucesso", MsgBoxStyle.Information, "Cadastro")
            ' On success the form is only hidden, not disposed; on failure it stays open so the
            ' fields can be corrected.
            Hide()

        Else
            MsgBox("Arquivo Não Cadastrado com sucesso", MsgBoxStyle.Information, "Cadastro")
        End If

    End Sub
End Class
