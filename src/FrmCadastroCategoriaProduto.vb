''' <summary>
''' Registers a product category. On save, the non-empty category text, the company CNPJ read from
''' MDIprincipal.lblCNPJ and the administrator id from MDIprincipal.lblIdAdmin go to
''' Configuracoes.ModuloCadastrodeCategoriaProdutos. Its result decides between a success message
''' that hides the form and a failure message that leaves it open.
''' </summary>
Public Class FrmCadastroCategoriaProduto

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Hide()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        'Inicio VAR de Conexão e session
        Dim conn As New Configuracoes
        
        Dim acao As String

        Dim Categoria As String
        Dim CNPJ = MDIprincipal.lblCNPJ.Text

        Categoria = Me.txtCategoria.Text

        If Me.txtCategoria.Text = "" Then
            MsgBox("Preencha todos os campos", MsgBoxStyle.Exclamation, "Validação de Campos")
        Else
            Dim user As String = MDIprincipal.lblIdAdmin.Text
            acao = conn.ModuloCadastrodeCategoriaProdutos(Categoria, CNPJ, user)
            If acao = True Then
                MsgBox("Cadastrado Realizado com sucesso", MsgBoxStyle.Information, "Cadastro")
                Me.Hide()
            Else
                MsgBox("Arquivo Não Cadastrado com sucesso", MsgBoxStyle.Information, "Cadastro")
            End If
        End If
    End Sub

    Private Sub FrmCadastroCategoriaProduto_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Focusing on load lets the user type the category at once.
        txtCategoria.Focus()
    End Sub
End Class
