' Records payment of a payable account. On load it fills the bank list. Changing the bank reloads
' that bank's details. Confirming checks three fields, then calls Configuracoes.BaixaContasPagar
' with status "Pago" and the admin id from MDIprincipal. On success it refreshes the list on
' FrmBaixaContaPagar.
Imports System.Windows.Forms

Public Class FrmBaixaContasPagar2

    Private Sub FrmBaixaContasPagar2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.TbBancoTableAdapter.Fill(Me.DsBB.TbBanco)

    End Sub

    Private Sub cboBanco_SelectedValueChanged(sender As Object, e As EventArgs) Handles cboBanco.SelectedValueChanged
        Try

            ' Passes the combo's displayed text to the query; any exception is caught and ignored,
            ' so the previously loaded bank rows stay in place.
            Me.TbBancoTableAdapter1.FillByPorBanco(Me.DsBancosCadastrados.TbBanco, cboBanco.Text)
        Catch ex As Exception

        End Try

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.Dispose()
        Me.Close()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click

        ' Only emptiness is tested here; a non-numeric amount arrives empty because the LostFocus
        ' handler clears it.
        If txtdescricao.Text = "" Or txtvalorPago.Text = "" Or txtNumeroLancamento.Text = "" Then
            MsgBox("Tem Campo Vazio", MsgBoxStyle.Information, "Validação")
        Else
            AlterarConta()
        End If


    End Sub
    Public Sub AlterarConta()

        'Declaração de Variáveis
        Dim config As New Configuracoes
        Dim CodigoCompra As String = txtCodigoConta.Text
        Dim BancoBaixa As String = cboBanco.Text
        Dim AgenciaBaixa As String = AgenciaTextBox1.Text
        Dim valorPago As String = txtvalorPago.Text
        Dim NumeroDocumento As String = txtNumeroLancamento.Text
        Dim resultado As Boolean
        Dim status As String = "Pago"
        Dim Responsavel As String = MDIprincipal.lblIdAdmin.Text
        ' All values go in as the raw control text, so valorPago is the culture-formatted string,
        ' such as "1.234,50".
        resultado = config.BaixaContasPagar(CodigoCompra, BancoBaixa, AgenciaBaixa, NumeroDocumento, status, valorPago, Responsavel)

        If resultado Then
            MsgBox("Baixa da conta feita com sucesso !", MsgBoxStyle.Exclamation, "Pagamento")
            ' Refills the list form's dataset so its grid shows the paid status.
            FrmBaixaContaPagar.TbContasPagarTableAdapter.Fill(FrmBaixaContaPagar.DsBaixaContasPagar.TbContasPagar)

        End If
        ' Runs after failure too, so a False result closes the form without any message.
        Me.Dispose()
        Me.Close()

    End Sub

    Private Sub txtdescricao_TextChanged(sender As Object, e As EventArgs) Handles txtdescricao.TextChanged

    End Sub

    Private Sub txtvalorPago_Layout(sender As Object, e As LayoutEventArgs) Handles txtvalorPago.Layout

    End Sub

    Private Sub txtvalorPago_LostFocus(sender As Object, e As EventArgs) Handles txtvalorPago.LostFocus

        If IsNumeric(txtvalorPago.Text) Then
            ' Formats to two decimals in the current culture.
            txtvalorPago.Text = FormatNumber(txtvalorPago.Text, 2)
        Else
            ' An empty box stays empty and text that is not a number is cleared, so the
            ' empty-field check catches both.
            txtvalorPago.Text = ""
        End If

    End Sub
    Private Sub txtvalorPago_TextChanged(sender As Object, e As EventArgs) Handles txtvalorPago.TextChanged

    End Sub

End Class
