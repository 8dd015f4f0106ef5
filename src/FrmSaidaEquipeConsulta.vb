Public Class FrmSaidaEquipeConsulta

    Private Sub FrmSaidaEquipeConsulta_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        data1.Value = New Date(Now.Year, Now.Month, 1)
        data2.Value = Now
        carregagrid()
    End Sub

    ''' <summary>
    ''' Every closed order of the account, oldest first, with no filter.
    ''' </summary>
    Sub carregagrid()
        Dim cr As New Configuracoes
        Try
            gv.DataSource = cr.BuscaOrdemServiçoGeralFechadas(MDIprincipal.lblIdAdmin.Text).WelroRentbReciboImpresso
            lbltotal.Text = gv.Rows.Count.ToString
            gv.Columns("IdNumero").Visible = False
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Closed orders of the period with the team that went out for each (employee, date, hour).
    ''' The order number and the employee are prefix filters; left empty they filter nothing.
    ''' </summary>
    Sub CarregaSaidas()
        Dim cr As New Configuracoes
        Try
            gv.DataSource = cr.BuscaOrdemServiçoFechadas(data1.Value.Date, data2.Value.Date, txtnos.Text, txtfuncionario.Text, MDIprincipal.lblIdAdmin.Text).WelroRenVwBaixaOS
            lbltotal.Text = gv.Rows.Count.ToString
            gv.Columns("IdNumero").Visible = False
            gv.Columns("IdAdmin").Visible = False
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        CarregaSaidas()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
