''' <summary>
''' Registers one account receivable, as FrmFatura and FrmNotaPromissoria do for their documents:
''' the origin (the way it is paid) is what FrmConsultaContasReceverPERIODO filters by.
''' </summary>
Public Class FrmCadastroReceber

    Private Sub FrmCadastroReceber_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim cr As New Configuracoes
        Dim idAdmin As String = MDIprincipal.lblIdAdmin.Text
        cboorigem.DataSource = cr.BuscaPagamentos(idAdmin).WelroRenTbPagamento
        cboorigem.DisplayMember = "Nome"
        cboorigem.ValueMember = "Nome"
        cboplano.DataSource = cr.CarregaPlanoContas(idAdmin).WelroRenTbPlanodeContas
        cboplano.DisplayMember = "PlanodeContas"
        cboplano.ValueMember = "PlanodeContas"
    End Sub

    Private Sub txtvalor_LostFocus(sender As Object, e As EventArgs) Handles txtvalor.LostFocus
        If IsNumeric(txtvalor.Text) Then
            txtvalor.Text = FormatNumber(txtvalor.Text, 2)
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim cr As New Configuracoes
        Dim idAdmin As String = MDIprincipal.lblIdAdmin.Text

        If Not IsNumeric(txtvalor.Text) Then
            MsgBox("Preencha todos os campos", MsgBoxStyle.Exclamation, "Validação de Campos")
            Exit Sub
        End If

        ' Valor goes as text into a decimal column: plain digits with a point, which the server
        ' converts whatever the culture of this machine.
        Dim valor As String = CDec(txtvalor.Text).ToString(Globalization.CultureInfo.InvariantCulture)
        Dim retorno As Boolean = cr.PlanoRecebimento(txtdata.Value.Date, txtdescricao.Text, cboorigem.Text, cboplano.Text,
                                                     txtdocumento.Text, valor, idAdmin)
        If retorno = True Then
            MsgBox("Cadastrado Realizado com sucesso", MsgBoxStyle.Information, "Cadastro")
            txtdescricao.Text = ""
            txtdocumento.Text = ""
            txtvalor.Text = ""
        Else
            MsgBox("Arquivo Não Cadastrado com sucesso", MsgBoxStyle.Information, "Cadastro")
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
