''' <summary>
''' Registers a bank. On save, it requires the name, number and branch boxes to be non-empty, then
''' passes them with the administrator id from MDIprincipal.lblIdAdmin to
''' Configuracoes.ModuloCadastroBanco. A True result shows success and hides the form, while
''' anything else shows a failure message and keeps the form open.
''' </summary>
Public Class FrmCadastroBanco
    Private Sub BancosBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs)
  

    End Sub

    Private Sub BancosBindingNavigatorSaveItem_Click_1(sender As Object, e As EventArgs)

    End Sub

    Private Sub FrmCadastroBanco_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub FillByToolStripButton_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Hide, unlike Close, leaves the form instance and its typed values in place if it is
        ' shown again.
        Me.Hide()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        'Inicio VAR de Conexão e session
        Dim conn As New Configuracoes
      
        Dim acao As Boolean

        Dim banco, numerobanco, agencia As String
        banco = Me.txtbanco.Text
        numerobanco = Me.txtNumeroBancoTextBox.Text
        agencia = Me.txtagencia.Text
        ' Or evaluates every comparison, so one blank field is enough to block the save: name and
        ' number filled but branch empty still shows the warning.
        If Me.txtagencia.Text = "" Or Me.txtbanco.Text = "" Or Me.txtNumeroBancoTextBox.Text = "" Then
            MsgBox("Preencha todos os campos", MsgBoxStyle.Exclamation, "Validação de Campos")
        Else
            Dim user As String = MDIprincipal.lblIdAdmin.Text
            acao = conn.ModuloCadastroBanco(banco, numerobanco, agencia, user)
            If acao = True Then
                MsgBox("Cadastrado Realizado com sucesso", MsgBoxStyle.Information, "Cadastro")
                Me.Hide()
            Else
                MsgBox("Arquivo Não Cadastrado com sucesso", MsgBoxStyle.Information, "Cadastro")
            End If
        End If
    End Sub

End Class
