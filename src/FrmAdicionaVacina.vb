''' <summary>
''' Collects a pet's vaccine record and saves it through Configuracoes.CadastroVacinaPet, tagged
''' with the id shown on MDIprincipal.lblIdAdmin. On success it reloads FrmPronturarioPet's vaccine
''' list and closes; on failure it stays open. The dose box takes only digits while typing and is
''' shown with two decimals once focus leaves it.
''' </summary>
Public Class FrmAdicionaVacina

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Dispose()
        Me.Close()
    End Sub

    Private Sub txtvacina_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtvacina.TextChanged

    End Sub

    Private Sub txtdose_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtdose.KeyPress
        ' Control keys such as Backspace pass, so editing still works; any other non-digit is
        ' dropped, so a separator can only come from the LostFocus formatting.
        If Not Char.IsDigit(e.KeyChar) AndAlso
Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtdose_LostFocus(sender As System.Object, e As System.EventArgs) Handles txtdose.LostFocus
        Try
            ' A value like "5" becomes "5.00" with the culture's separator; empty text throws and
            ' is left unchanged.
            txtdose.Text = FormatNumber(txtdose.Text, 2)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub txtdose_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtdose.TextChanged

    End Sub

    Private Sub Button6_Click(sender As System.Object, e As System.EventArgs) Handles Button6.Click
        Dim config As New Configuracoes
        Dim data As String = txtdata.Text
        Dim nomevacina As String = txtvacina.Text
        Dim dose As String = txtdose.Text
        Dim pet As String = txtpet.Text
        Dim propriedade As String = txtpropriedade.Text
        Dim retorno As Boolean
        Dim id As String = MDIprincipal.lblIdAdmin.Text


        ' CDate and CInt raise an exception if the date or id text cannot be converted, before any
        ' save runs.
        retorno = config.CadastroVacinaPet(CDate(data), nomevacina, dose, pet, propriedade, CInt(id))
        If retorno = True Then
            MsgBox("Cadastrado Realizado com sucesso", MsgBoxStyle.Information, "Cadastro")
            FrmPronturarioPet.carregavacina()
            Dispose()
            Me.Close()
        Else
            MsgBox("Arquivo Não Cadastrado com sucesso", MsgBoxStyle.Information, "Cadastro")

        End If

    End Sub
End Class
