''' <summary>
''' Lists the plans of accounts and deletes the chosen one.
''' </summary>
Public Class FrmConsultaPlanoContas

    Private Sub FrmConsultaPlanoContas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CarregaGrid()
    End Sub

    Sub CarregaGrid()
        Dim cr As New Configuracoes
        gv.DataSource = cr.CarregaPlanoContas(MDIprincipal.lblIdAdmin.Text).WelroRenTbPlanodeContas
        ' Columns: IdNumero, PlanodeContas, IdAdmin.
        gv.Columns(0).Width = 40
        ' Columns are set by position, so a different column order in the bound table would
        ' retitle or hide the wrong column.
        gv.Columns(0).HeaderText = "ID"
        gv.Columns(1).Width = 170
        gv.Columns(1).HeaderText = "Plano de Contas"
        gv.Columns(2).Visible = False
        ' The count is of grid rows, so it includes the blank new-entry row when the grid allows
        ' adding rows.
        lbltotal.Text = gv.Rows.Count.ToString
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' With no row selected, the button does nothing and shows no message.
        If gv.CurrentRow Is Nothing Then Exit Sub
        If MsgBox("Deseja Excluir este item ?", MsgBoxStyle.YesNo, "Excluir") = MsgBoxResult.Yes Then
            Dim cr As New Configuracoes
            Dim id As String = gv.CurrentRow.Cells(0).Value.ToString
            ' A failed delete shows no message and leaves the grid unchanged.
            If cr.DeletaPlanoContas(id, MDIprincipal.lblIdAdmin.Text) = True Then
                MsgBox("Cadastro Excluido com Sucesso", MsgBoxStyle.Exclamation, "Excluir")
                CarregaGrid()
            End If
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
