''' <summary>
''' The chart of accounts of the company, as a list.
''' </summary>
Public Class FrmRelatorioPlanodeContas

    Private Sub FrmRelatorioPlanodeContas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim cr As New Configuracoes
        gv.DataSource = cr.CarregaPlanoContas(MDIprincipal.lblIdAdmin.Text).WelroRenTbPlanodeContas
        ' Columns: IdNumero, PlanodeContas, IdAdmin.
        gv.Columns(0).Width = 40
        gv.Columns(0).HeaderText = "ID"
        gv.Columns(1).Width = 170
        gv.Columns(1).HeaderText = "Plano de Contas"
        gv.Columns(2).Visible = False
        lbltotal.Text = gv.Rows.Count.ToString
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
