''' <summary>
''' Saves a prescription from the form's text boxes through Configuracoes.CadastroReceita, tagged
''' with the administrator id shown on MDIprincipal, and on success refreshes FrmPronturarioPet's
''' prescription list before closing.
''' </summary>
Public Class FrmReceituario

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Dim control As New Configuracoes
        Dim data As String = txtdata.Text
        Dim prontuario As String = txtProntuario.Text
        Dim pet As String = txtpet.Text
        Dim propriedade As String = txtpropriedade.Text
        Dim medicacao As String = txtMedicacao.Text
        Dim db As Boolean
        Dim idADM As String = MDIprincipal.lblIdAdmin.Text
        ' CDate and CInt throw on text they cannot convert, such as an empty date box, so the save
        ' is never attempted then.
        db = control.CadastroReceita(CDate(data), prontuario, pet, propriedade, medicacao, CInt(idADM))
        If db = True Then
            MsgBox("Cadastrado Realizado com sucesso", MsgBoxStyle.Information, "Cadastro")
            ' The refresh runs only after a successful save, so the list picks up the new
            ' prescription.
            FrmPronturarioPet.carregaReceituario()
            Me.Dispose()
            Me.Close()
        Else
            MsgBox("Arquivo Não Cadastrado com sucesso", MsgBoxStyle.Information, "Cadastro")
        End If

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
        Me.Dispose()
    End Sub
End Class
