''' <summary>
''' Registers a supplier category: Button1 sends the typed category, with the CNPJ and admin id read
''' from MDIprincipal's labels, to Configuracoes.CadastraFornecedor and reports the outcome by
''' message box, while Button2 closes the form.
''' </summary>
Public Class FrmCategoriaFornecedor

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim Comando As New Configuracoes
        Dim categoria As String
        Dim CNPJ As String
        Dim idAdmin As String
        Dim cadastro As Boolean

        categoria = txtCATEGORIA.Text
        ' Both values are read from MDIprincipal's labels, so that form must already show them.
        CNPJ = MDIprincipal.lblCNPJ.Text
        idAdmin = MDIprincipal.lblIdAdmin.Text

        cadastro = CBool(Comando.CadastraFornecedor(categoria, CNPJ, idAdmin))
        If cadastro = True Then
            MsgBox("Cadastro Realizado com Sucesso", vbExclamation, "Cadastro")
        Else
            MsgBox("Cadastro Não Realizado", vbExclamation, "Cadastro")
        End If

    End Sub
End Class
