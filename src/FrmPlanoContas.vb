''' <summary>
''' Registers the plans of accounts that payables and receivables are filed under.
''' </summary>
Public Class FrmPlanoContas

    Private Sub FrmPlanoContas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CarregaGrid()
    End Sub

    ''' <summary>
    ''' Rebinds the grid to the current account's plans and recounts them; columns are set by
    ''' position, so the loaded table must keep that column order.
    ''' </summary>
    Sub CarregaGrid()
        Dim cr As New Configuracoes
        gv.DataSource = cr.CarregaPlanoContas(MDIprincipal.lblIdAdmin.Text).WelroRenTbPlanodeContas
        ' Columns: IdNumero, PlanodeContas, IdAdmin.
        gv.Columns(0).Width = 40
        gv.Columns(0).HeaderText = "ID"
        gv.Columns(1).Width = 170
        gv.Columns(1).HeaderText = "Plano de Contas"
        gv.Columns(2).Visible = False
        ' Counted after binding, so the label matches what the grid shows.
        lbltotal.Text = gv.Rows.Count.ToString
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim cr As New Configuracoes
        ' Only an empty box is refused; spaces alone pass to the insert.
        If txtplano.Text = "" Then
            MsgBox("Preencha todos os campos", MsgBoxStyle.Exclamation, "Validação de Campos")
            Exit Sub
        End If
        Dim retorno As Boolean = cr.CadastroPlanodeConta(txtplano.Text, MDIprincipal.lblIdAdmin.Text)
        If retorno = True Then
            MsgBox("Cadastrado Realizado com sucesso", MsgBoxStyle.Information, "Cadastro")
            txtplano.Text = ""
            ' On success the box is cleared and the grid reloaded so the new plan and total
            ' appear; on failure the text stays for another try.
            CarregaGrid()
        Else
            MsgBox("Arquivo Não Cadastrado com sucesso", MsgBoxStyle.Information, "Cadastro")
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
