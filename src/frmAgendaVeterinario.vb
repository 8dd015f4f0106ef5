''' <summary>
''' A new appointment of the veterinary agenda, opened from FrmConsultaAgendaVeterinario
''' (Novo Evento), which closes itself; saving or leaving shows the agenda again.
''' </summary>
Public Class frmAgendaVeterinario

    Private Sub frmAgendaVeterinario_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim t As New Configuracoes
        Dim id As String = MDIprincipal.lblIdAdmin.Text

        cbocliente.DataSource = t.BuscaClientesPet(CInt(id)).WelroRenTbCliente
        cbocliente.DisplayMember = "Nome"
        cbocliente.ValueMember = "Nome"

        cboatendente.DataSource = t.BuscaVeterinario(id).WelroRenTbVeterinario
        cboatendente.DisplayMember = "Nome"
        cboatendente.ValueMember = "Nome"

        cbocategoria.DataSource = t.CarregaCategoriaAgendaVeterinario(CInt(id)).WelroRenTbCategoriaAgendaVeterinario
        cbocategoria.DisplayMember = "Categoria"
        cbocategoria.ValueMember = "Categoria"
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim t As New Configuracoes
        Dim id As String = MDIprincipal.lblIdAdmin.Text
        ' The day comes from the date picker, the time of day from the time picker.
        Dim dia As Date = txtdata.Value.Date
        Dim hora As Date = dia.Add(txthora.Value.TimeOfDay)

        Dim retorno As Boolean = t.CadastraAgendaVeterinario(dia, cbocliente.Text, hora, cboatendente.Text, cbocategoria.Text,
                                                             txtpet.Text, txtraca.Text, txtdescricao.Text, CInt(id))
        If retorno = True Then
            MsgBox("Cadastrado Realizado com sucesso", MsgBoxStyle.Information, "Cadastro")
            FrmConsultaAgendaVeterinario.Show()
            Me.Close()
        Else
            MsgBox("Arquivo Não Cadastrado com sucesso", MsgBoxStyle.Information, "Cadastro")
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        FrmConsultaAgendaVeterinario.Show()
        Me.Close()
    End Sub
End Class
