Public Class FrmGrade

    Private Sub FrmGrade_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txtGrade.Focus()
    End Sub

    ''' <summary>
    ''' Saves one size (a shoe number such as 36 or a clothing size such as P) under the CNPJ shown
    ''' on the main window, and clears the box for the next one.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim conn As New Configuracoes

        If Me.txtGrade.Text = "" Then
            MsgBox("Preencha todos os campos", MsgBoxStyle.Exclamation, "Validação de Campos")
        Else
            Dim retorno As Boolean = conn.CadastrodeCategoriaGrade(txtGrade.Text, MDIprincipal.lblCNPJ.Text, MDIprincipal.lblIdAdmin.Text)
            If retorno = True Then
                MsgBox("Cadastrado Realizado com sucesso", MsgBoxStyle.Information, "Cadastro")
                txtGrade.Text = ""
                txtGrade.Focus()
            Else
                MsgBox("Arquivo Não Cadastrado com sucesso", MsgBoxStyle.Information, "Cadastro")
            End If
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
