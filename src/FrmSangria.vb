''' <summary>
''' Records a cash withdrawal from the open cash register. On load it shows the current user and
''' time, then asks Configuracoes for today's open register and copies its name, id and date into
''' labels. The amount boxes are reformatted to two decimals as they lose focus. The save button
''' reads those labels and boxes and passes everything to CadastroSangria. The form closes only when
''' that call reports success.
''' </summary>
Public Class FrmSangria

    Dim DATAHOJE As String = Format(Now, "ddMMyyyy")

    Dim hora As String

    ''' <summary>
    ''' Read from the main window's label when the form is created and implicitly converted to
    ''' Integer, so non-numeric label text fails construction.
    ''' </summary>
    Dim IdResp As Integer = MDIprincipal.lblReferenciaCaixa.Text

    Dim cr As New Configuracoes

    Dim NomeCaixa As String

    Dim DataSistema As String

    Dim flgStatusCaixa As String

    Dim horaSistema As String

    Dim idNumero As String

    Private Sub FrmSangria_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        'BUSCA NOME / ID DO USUARIO ATUAL
        txtUserAtual.Text = MDIprincipal.lblUser.Text

        'HORA
        hora = FormatDateTime(Now, DateFormat.LongTime)
        ' Captured once at load; Cadastrar sends this same value, so the saved time is when the
        ' form opened, not when the save was clicked.
        txthora.Text = hora

        BuscaDataCaixa()

    End Sub
    Public Sub BuscaDataCaixa()
        Try
            Dim cn As New Configuracoes
            Dim IdAdmin As String = MDIprincipal.lblIdAdmin.Text
            Dim DataNum As String = Format(Now, "ddMMyyyy")
            ' The lookup fills the g-prefixed properties read below; DataNum is then overwritten
            ' with the register's own date, to be compared with today's ddMMyyyy string.
            Dim result As Boolean = cn.BuscaCaixaAbertoNOVO(DataNum, IdResp, IdAdmin)
            NomeCaixa = cn.gNomeCaixa
            DataNum = cn.gIdDataCaixa
            flgStatusCaixa = cn.gFlgStatusCaixa
            horaSistema = cn.ghoraCaixa
            idNumero = cn.gidNumeroCaixa
            ' Labels are filled only when the register's status flag is not true and its date
            ' equals today; otherwise they keep their designer text.
            If Not flgStatusCaixa = True And DataNum = DATAHOJE Then
                lblcaixa.Text = NomeCaixa
                lbldata.Text = Format(Now, "dd/MM/yyyy")
                lblid.Text = idNumero
            Else
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "")
            ' Disabling the save button stops Cadastrar from running with unfilled register labels
            ' after a failed lookup.
            Button1.Enabled = False
        End Try
    End Sub


    Private Sub txtDinheiro_LostFocus(sender As Object, e As System.EventArgs) Handles txtDinheiro.LostFocus
        Try
            ' Non-numeric input is replaced with zero text, so the CDec calls in Cadastrar receive
            ' a parsable value.
            txtDinheiro.Text = FormatNumber(txtDinheiro.Text, 2)
        Catch ex As Exception
            txtDinheiro.Text = "0,00"

        End Try
    End Sub

    Private Sub txtDinheiro_TextChanged(sender As Object, e As System.EventArgs) Handles txtDinheiro.TextChanged

    End Sub

    Private Sub txtDebito_LostFocus(sender As Object, e As System.EventArgs) Handles txtDebito.LostFocus
        Try
            txtDebito.Text = FormatNumber(txtDebito.Text, 2)
        Catch ex As Exception
            txtDebito.Text = "0,00"
        End Try
    End Sub

    Private Sub txtDebito_TextChanged(sender As Object, e As System.EventArgs) Handles txtDebito.TextChanged

    End Sub

    Private Sub txtCredito_LostFocus(sender As Object, e As System.EventArgs) Handles txtCredito.LostFocus
        Try
            txtCredito.Text = FormatNumber(txtCredito.Text, 2)
        Catch ex As Exception
            txtCredito.Text = "0,00"
        End Try
    End Sub

    Private Sub txtCredito_TextChanged(sender As Object, e As System.EventArgs) Handles txtCredito.TextChanged

    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Cadastrar()

    End Sub
    Public Sub Cadastrar()
        Dim nomeCaixa As String = lblcaixa.Text
        Dim idCaixaNumero As String = lblid.Text

        ' The date saved comes from the label set by BuscaDataCaixa and is converted back with
        ' CDate.
        Dim DataNumero As String = lbldata.Text
        Dim IdAdmin As Integer = MDIprincipal.lblIdAdmin.Text
        Dim IdRespAtual As String = MDIprincipal.lblReferenciaCaixa.Text

        ' A field left empty never passes through LostFocus, so it is taken as zero here.
        Dim CampoDinheiro As Decimal = If(txtDinheiro.Text.Trim() = "", 0D, CDec(txtDinheiro.Text))
        Dim CampoDebito As Decimal = If(txtDebito.Text.Trim() = "", 0D, CDec(txtDebito.Text))
        Dim CampoCredito As Decimal = If(txtCredito.Text.Trim() = "", 0D, CDec(txtCredito.Text))
        ' The third argument is this fixed literal, not any of the typed amounts.
        Dim Dinheiro As Decimal = "0,00"
        Dim Usuario As String = txtUserAtual.Text

        Dim result As Boolean = cr.CadastroSangria(nomeCaixa, idCaixaNumero, Dinheiro,
                                                      IdRespAtual, CDate(DataNumero), IdAdmin, CampoDinheiro,
                                                      CampoDebito, CampoCredito, hora, Usuario)
        If result Then

            MsgBox("Cadastro Realizado", MsgBoxStyle.Exclamation, "")
            ' On a false result the form stays open with its values intact.
            Close() : Dispose()
        End If
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Dispose() : Close()
    End Sub

End Class
