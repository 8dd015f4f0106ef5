''' <summary>
''' Windows form that saves a payment type with a grace value. On save, both boxes are checked, the
''' company CNPJ and admin id are read from labels on MDIprincipal, and all four values go to
''' Configuracoes.ModuloCadastroTipodePamento, whose result picks the message shown. Input is shaped
''' as it is typed: the grace box takes only digits and becomes "0" when left empty, and the name's
''' first letter is uppercased on leaving its box.
''' </summary>
Public Class FrmPagamento

    Private Sub FrmPagamento_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txttipopagamento.Focus()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        Dim nomePagto As String, Carencia As String
        Dim ValidaCad As Boolean
        Dim Config As New Configuracoes

        nomePagto = txttipopagamento.Text
        Carencia = txtCarencia.Text
        Dim cnpjemp As String = My.Forms.MDIprincipal.lblCNPJ.Text
        Dim IdAdmin As String = My.Forms.MDIprincipal.lblIdAdmin.Text

        ' Because txtCarencia is set to "0" when it loses focus, this check mostly catches an
        ' empty name or a grace box never entered.
        If txttipopagamento.Text = "" Or txtCarencia.Text = "" Then
            MsgBox("Preencha todos os campos", vbCritical, "Validação de Campos")
        Else
            ' Only a True result clears both boxes through apaga; on failure the typed values stay
            ' for another try.
            ValidaCad = CBool(Config.ModuloCadastroTipodePamento(nomePagto, Carencia, cnpjemp, IdAdmin))
            If ValidaCad = True Then
                MsgBox("Cadastrado Realizado com sucesso", vbInformation, "Cadastro")
                apaga()

            Else
                MsgBox("Arquivo Não Cadastrado com sucesso", vbInformation, "Cadastro")

            End If
        End If
    End Sub
    Public Sub apaga()
        txtCarencia.Text = ""
        txttipopagamento.Text = ""
    End Sub

    Private Sub txtCarencia_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtCarencia.KeyPress
        ' Backspace passes so digits can still be deleted; any other non-digit keystroke is
        ' swallowed.
        If Asc(e.KeyChar) = Keys.Back Then Exit Sub
        If Not Char.IsDigit(e.KeyChar) Then e.Handled = True
    End Sub

    Private Sub txtCarencia_LostFocus(sender As Object, e As EventArgs) Handles txtCarencia.LostFocus
        If txtCarencia.Text = "" Then
            txtCarencia.Text = CStr(0)
        End If
    End Sub

    Private Sub txtCarencia_TextChanged(sender As Object, e As EventArgs) Handles txtCarencia.TextChanged

    End Sub

    Private Sub txttipopagamento_LostFocus(sender As Object, e As EventArgs) Handles txttipopagamento.LostFocus
        ' Only the first character changes: "pix" becomes "Pix", "cARTAO" becomes "CARTAO", and
        ' empty text stays empty.
        txttipopagamento.Text = UCase(Mid(txttipopagamento.Text, 1, 1)) & Mid(txttipopagamento.Text, 2, Len(txttipopagamento.Text))
    End Sub

    Private Sub txttipopagamento_TextChanged(sender As Object, e As EventArgs) Handles txttipopagamento.TextChanged

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Hiding keeps the form instance, so the boxes keep their text if it is shown again.
        Me.Hide()
    End Sub
End Class
