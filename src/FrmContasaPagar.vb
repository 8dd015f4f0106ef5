''' <summary>
''' Registers one account payable, open ("Aberto") until FrmBaixaContaPagar pays it.
''' </summary>
Public Class FrmContasaPagar

    Private Sub FrmContasaPagar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim cr As New Configuracoes
        Dim idAdmin As String = MDIprincipal.lblIdAdmin.Text
        ' The supplier and plan combos bind names as values, and the record receives the combo
        ' Text, not an id.
        cboempresa.DataSource = cr.Fornecedor(idAdmin).WelroRenTbFornecedor
        cboempresa.DisplayMember = "Nome"
        cboempresa.ValueMember = "Nome"
        cboplano.DataSource = cr.CarregaPlanoContas(idAdmin).WelroRenTbPlanodeContas
        cboplano.DisplayMember = "PlanodeContas"
        cboplano.ValueMember = "PlanodeContas"
    End Sub

    Private Sub txtvalor_LostFocus(sender As Object, e As EventArgs) Handles txtvalor.LostFocus
        If IsNumeric(txtvalor.Text) Then
            ' Formatting uses the machine's culture. For example, 1500 becomes 1.500,00 under a
            ' comma-decimal culture, and this formatted text is what the save sends.
            txtvalor.Text = FormatNumber(txtvalor.Text, 2)
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim cr As New Configuracoes
        Dim idAdmin As String = MDIprincipal.lblIdAdmin.Text

        ' Only the value is checked, so the description, supplier and plan may be empty.
        If Not IsNumeric(txtvalor.Text) Then
            MsgBox("Preencha todos os campos", MsgBoxStyle.Exclamation, "Validação de Campos")
            Exit Sub
        End If

        ' The due date goes as a Date, while the entry date is today as short-date text in the
        ' current culture.
        Dim retorno As Boolean = cr.CadastroContasaPagar(cboempresa.Text, txtvencimento.Value.Date, txtdescricao.Text, cboplano.Text,
                                                         txtvalor.Text, Date.Today.ToShortDateString, "Aberto", idAdmin)
        If retorno = True Then
            MsgBox("Cadastrado Realizado com sucesso", MsgBoxStyle.Information, "Cadastro")
            ' Supplier, plan and due date are kept for the next entry.
            txtdescricao.Text = ""
            txtvalor.Text = ""
        Else
            MsgBox("Arquivo Não Cadastrado com sucesso", MsgBoxStyle.Information, "Cadastro")
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
