Public Class FrmRetirada

    Dim cr As New Configuracoes

    Private Sub FrmRetirada_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        BuscaDataCaixa()
    End Sub

    ''' <summary>
    ''' Finds today's open register of the current user, as FrmSangria does. Without one the status
    ''' bar stays empty and Cadastrar saves nothing.
    ''' </summary>
    Public Sub BuscaDataCaixa()
        Try
            Dim IdAdmin As String = MDIprincipal.lblIdAdmin.Text
            Dim DataNum As String = Format(Now, "ddMMyyyy")
            If cr.BuscaCaixaAbertoNOVO(DataNum, MDIprincipal.lblReferenciaCaixa.Text, IdAdmin) Then
                lblcaixa.Text = cr.gNomeCaixa
                ' The short-date text is the one FrmFechamentoCaixaDiario searches the withdrawals by.
                lbldata.Text = FormatDateTime(Now, DateFormat.ShortDate)
                lblid.Text = cr.gidNumeroCaixa
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub txtValor_LostFocus(sender As Object, e As System.EventArgs) Handles txtValor.LostFocus
        Try
            txtValor.Text = FormatNumber(txtValor.Text, 2)
        Catch ex As Exception
            txtValor.Text = "0,00"
        End Try
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        If Cadastrar() Then
            MsgBox("Retirada Realizada", MsgBoxStyle.Exclamation, "")
            Close() : Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Records the withdrawal against the open register. The description goes in the funcionario
    ''' column, which the register closing shows as "Despesa".
    ''' </summary>
    Public Function Cadastrar() As Boolean
        If lblid.Text = "" Then
            MsgBox("Nenhum caixa aberto hoje", MsgBoxStyle.Exclamation, "Caixa")
            Return False
        End If
        Dim Valor As Decimal
        Try
            Valor = txtValor.Text
        Catch ex As Exception
        End Try
        If Valor <= 0 Or txtDespesa.Text = "" Then
            MsgBox("Informe a despesa e o valor", MsgBoxStyle.Exclamation, "Validação")
            Return False
        End If
        Return cr.CadastraRetirada(lblcaixa.Text, lbldata.Text, txtDespesa.Text, Valor, lblid.Text,
                                   MDIprincipal.lblReferenciaCaixa.Text, MDIprincipal.lblIdAdmin.Text)
    End Function

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Dispose() : Close()
    End Sub

End Class
