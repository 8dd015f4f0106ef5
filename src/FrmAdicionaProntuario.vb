''' <summary>
''' Form that gathers a record's date, text, pet and property fields with the admin id from
''' MDIprincipal, saves them through Configuracoes.CadastroProntuario, and on success reloads
''' FrmPronturarioPet's list and closes.
''' </summary>
Public Class FrmAdicionaProntuario

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Close()
        Dispose()
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click

        Dim CFGP As New Configuracoes

        Dim DataC As String = Me.txtdata.Text
        Dim prontuarioC As String = Me.txtProntuario.Text
        Dim petC As String = Me.txtpet.Text
        Dim propriedadeC As String = Me.txtpropriedade.Text
        Dim success As Boolean
        ' The admin id comes from a label on the main MDI form.
        Dim adminC As String = (MDIprincipal.lblIdAdmin.Text)


        ' CDate and CInt throw on unparsable text before the save runs.
        success = CFGP.CadastroProntuario(CDate(DataC), prontuarioC, petC, propriedadeC, CInt(adminC))
        If success = True Then
            MsgBox("Cadastrado Realizado com sucesso",
                   MsgBoxStyle.Information + MsgBoxStyle.OkOnly,
                   "Cadastro")

            ' Reloading happens before this form is disposed, so the list shows the new record.
            FrmPronturarioPet.carregaProntuario()
            Me.Dispose()
            Me.Close()
        Else

            MsgBox("Arquivo Não Cadastrado com sucesso",
                   MsgBoxStyle.Information + MsgBoxStyle.OkOnly,
                   "Cadastro")
        End If

    End Sub

    Private Sub FrmAdicionaProntuario_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
