''' <summary>
''' Chooses the background colour of the main window. The colour is kept by name in
''' WelroRentbPainel (row 1), which MDIprincipal.CarregaFundo reads and applies.
''' </summary>
Public Class frmPapeldeParede

    Private Sub frmPapeldeParede_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Only named colours, since CarregaFundo turns the stored text back with Color.FromName.
        For Each cor As KnownColor In [Enum].GetValues(GetType(KnownColor))
            If Not Color.FromKnownColor(cor).IsSystemColor Then
                cbocor.Items.Add(cor.ToString)
            End If
        Next
        Dim c As New Configuracoes
        If c.SelecionaCor("1") = True Then
            cbocor.SelectedItem = c.gbackcolor
        End If
    End Sub

    Private Sub cbocor_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbocor.SelectedIndexChanged
        Panel2.BackColor = Color.FromName(cbocor.Text)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim c As New Configuracoes
        If c.AlterarCor("1", cbocor.Text, MDIprincipal.lblIdAdmin.Text) = True Then
            MDIprincipal.CarregaFundo()
            MsgBox("Cor Alterada com Sucesso", MsgBoxStyle.Information, "Cor")
        Else
            MsgBox("Cor Não Alterada", MsgBoxStyle.Information, "Cor")
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
