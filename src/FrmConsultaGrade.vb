''' <summary>
''' Lists the admin's sizes and lets the user change the number of the selected one. RowEnter keeps
''' the row's id and company in the form fields and puts its number in txtNumero. Button1 sends the
''' edited number with those kept values and reloads the grid on success.
''' </summary>
Public Class FrmConsultaGrade

    ''' <summary>
    ''' Id and company of the size selected in the grid; the company is written back unchanged.
    ''' </summary>
    Dim gIdNumero As String
    Dim gEmpresa As String

    Private Sub FrmConsultaGrade_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CarregaGV()
    End Sub

    Sub CarregaGV()
        Dim cr As New Configuracoes
        Try
            gv.DataSource = cr.CategoriaGradeProduto(MDIprincipal.lblIdAdmin.Text).WelroRentbGradeNumeroProdutos
            gv.Columns("IdNumero").Visible = False
            gv.Columns("IdAdmin").Visible = False
        Catch ex As Exception
        End Try
    End Sub

    Private Sub gv_RowEnter(sender As Object, e As DataGridViewCellEventArgs) Handles gv.RowEnter
        ' Read errors, such as a missing Empresa column, are ignored and can leave the kept fields
        ' partly updated.
        Try
            Dim linha As DataGridViewRow = gv.Rows(e.RowIndex)
            gIdNumero = linha.Cells("IdNumero").Value.ToString
            gEmpresa = linha.Cells("Empresa").Value.ToString
            txtNumero.Text = linha.Cells("Numero").Value.ToString
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim conn As New Configuracoes

        ' Before any row is entered gIdNumero is Nothing, which VB compares as equal to "", so the
        ' message shows then too.
        If gIdNumero = "" Or txtNumero.Text = "" Then
            MsgBox("Selecione uma grade e preencha o número", MsgBoxStyle.Exclamation, "Validação de Campos")
            Exit Sub
        End If
        ' The kept id goes through CInt, so it must be integer text. The company is sent back as
        ' it was read from the row.
        Dim retorno As Boolean = conn.ModuloAlteraGradeProdutos(txtNumero.Text, gEmpresa, MDIprincipal.lblIdAdmin.Text, CInt(gIdNumero))
        If retorno = True Then
            MsgBox("Grade Alterada com sucesso", MsgBoxStyle.Information, "Alterado")
            ' Reloading shows the changed number in the grid.
            CarregaGV()
        Else
            MsgBox("Grade Não Alterada", MsgBoxStyle.Information, "Alterado")
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
