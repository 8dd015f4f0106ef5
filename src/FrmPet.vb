''' <summary>
''' Registers a new pet for a client. On load, the client combo box is bound to the client list that
''' the database helper returns for the logged-in admin. The save button reads the form fields,
''' rejects a species, breed or sex still left on the prompt, and passes the values to CadastraPet.
''' The admin id is read each time from a label on the main MDI form, so that label must hold an
''' integer. On success, the pet list on the record form is reloaded.
''' </summary>
Public Class FrmPet
    Private Sub FrmPet_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        carregaCliente()
    End Sub

    Sub carregaCliente()
        Dim banco As New Configuracoes
        Dim nomeadmin As String = MDIprincipal.lblIdAdmin.Text
        Me.cbocliente.DataSource = banco.BuscaClientesPet(CInt(nomeadmin)).WelroRenTbCliente
        ' Value and display are both Nome, so the combo's Text, later sent as the client, is the
        ' client's name rather than an id.
        Me.cbocliente.ValueMember = "Nome"
        Me.cbocliente.DisplayMember = "Nome"
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
        MyBase.Dispose()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim banco As New Configuracoes
        Dim nome As String
        Dim especie As String
        Dim raca As String
        Dim sexo As String
        Dim nascimento As Date
        Dim cliente As String
        Dim obs As String
        Dim UsuarioS As String
        Dim Cor As String
        Dim Resposta As Boolean

        nome = Me.txtnomePet.Text
        especie = Me.cboEspecie.Text
        raca = Me.cboRaca.Text
        ' An empty colour is sent as the string "0".
        If Me.txtcor.Text = "" Then
            Cor = "0"
        Else
            Cor = Me.txtcor.Text
        End If

        UsuarioS = MDIprincipal.lblIdAdmin.Text

        sexo = Me.cboSexo.Text
        cliente = Me.cbocliente.Text
        obs = Me.txtobs.Text
        ' CDate throws if the date text cannot be parsed, and this runs before the selection
        ' check.
        nascimento = CDate(txtnascimetno.Text)

        ' The boxes show "Selecione:" until a species, breed and sex are chosen.
        If especie = "Selecione:" Or raca = "Selecione:" Or sexo = "Selecione:" Then
            MsgBox("Selecione a espécie, a raça e o sexo", CType(MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, MsgBoxStyle), " Validação")
            Exit Sub
        End If

        Resposta = CBool(banco.CadastraPet(nome, especie, raca, Cor, sexo, nascimento, cliente, obs, CInt(UsuarioS)))

        If (Resposta = True) Then
            ' This refreshes the other form's pet list so the new pet shows there without
            ' reopening it.
            FrmPronturarioPet.carregapet()
            MsgBox("Cadastro Realizado com Sucesso !", CType(MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, MsgBoxStyle), " Validação")
        Else
            MsgBox("Cadastro Não Realizado !", CType(MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, MsgBoxStyle), " Validação")
        End If
    End Sub

    Private Sub cboRaca_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboRaca.SelectedIndexChanged

    End Sub
End Class
