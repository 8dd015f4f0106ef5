''' <summary>
''' Supplier registration form that gathers supplier fields, requires every text box to be filled,
''' and sends the data to Configuracoes.ModuloCadastroFornecedor together with the store's CNPJ and
''' admin id, both read from MDIprincipal labels. Leaving certain boxes triggers helpers: the first
''' letter is capitalised, the CNPJ check result is shown in lblmsg, and a postal-code lookup fills
''' the address fields. On load, the category combo is bound to categories filtered by the admin id.
''' </summary>
Public Class FrmFornecedor
    ''' <summary>
    ''' Shared Configuracoes instance used only by CarregaCategoria; the other methods create their
    ''' own instances.
    ''' </summary>
    Private cr As New Configuracoes
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Dim cnpj As String
        Dim IE As String
        Dim nome As String
        Dim endereco As String
        Dim bairro As String
        Dim cidade As String
        Dim cep As String
        Dim uf As String
        Dim telefonecomercial As String
        Dim telefonecelular As String
        Dim contato As String
        Dim lojaCnpj As String
        Dim erroValidacao As Boolean
        Dim lojaadmin As String
        Dim agencia As String = txtagencia.Text
        Dim conta_corrente As String = txtcontacorrente.Text
        Dim categoria As String = CboCategoria.Text
        Dim cfg As New Configuracoes


        cnpj = txtcnpj.Text
        IE = txtIE.Text
        nome = txtnome.Text
        ' The four address parts are joined in this order with single spaces, so "Rua", "Alfa",
        ' "Bloco B" and "10" become "Rua Alfa Bloco B 10".
        endereco = txtlogradouro.Text + " " + txtendereco.Text + " " + txtenderecocomplemento.Text + " " + txtendereconumero.Text
        bairro = txtbairro.Text
        cidade = txtcidade.Text
        cep = txtcep.Text
        uf = txtuf.Text
        telefonecomercial = txttelefonecomercial.Text
        telefonecelular = txttelefonecelular.Text
        contato = txtcontato.Text

        lojaCnpj = MDIprincipal.lblCNPJ.Text

        ' Sixteen text boxes must be non-empty before anything is sent; CboCategoria is not
        ' checked here, and the lblmsg CNPJ result is not consulted.
        If txtcnpj.Text = "" Or txtIE.Text = "" Or txtnome.Text = "" Or txtlogradouro.Text = "" Or txtendereco.Text = "" Or txtenderecocomplemento.Text = "" Or txtendereconumero.Text = "" Or txtbairro.Text = "" Or txtcidade.Text = "" Or txtcep.Text = "" Or txtuf.Text = "" Or txttelefonecomercial.Text = "" Or txttelefonecelular.Text = "" Or txtcontato.Text = "" Or txtagencia.Text = "" Or txtcontacorrente.Text = "" Then
            MsgBox("Preencha todos os campos", MsgBoxStyle.Exclamation, "Validação de Campos")
            Exit Sub
        End If

        lojaadmin = MDIprincipal.lblIdAdmin.Text

        ' A True return is treated as a successful insert, despite the variable's name.
        erroValidacao = cfg.ModuloCadastroFornecedor(cnpj, IE, nome, endereco, bairro, cidade, cep, uf, telefonecomercial, telefonecelular, contato, agencia, conta_corrente, categoria, lojaCnpj, lojaadmin)


        If erroValidacao Then
            MsgBox("Cadastrado Realizado com sucesso", MsgBoxStyle.Information, "Cadastro")
            ' The form is cleared only after success, so on failure the user can retry with the
            ' same entries.
            apaga()
        Else
            MsgBox("Arquivo Não Cadastrado com sucesso", MsgBoxStyle.Information, "Cadastro")

        End If

    End Sub

    ''' <summary>
    ''' Empties every text box that the validation requires; the category selection and lblmsg keep
    ''' their values.
    ''' </summary>
    Public Sub apaga()
        txtcnpj.Text = ""
        txtIE.Text = ""
        txtnome.Text = ""
        txtlogradouro.Text = ""
        txtendereco.Text = ""
        txtenderecocomplemento.Text = ""
        txtendereconumero.Text = ""
        txtbairro.Text = ""
        txtcidade.Text = ""
        txtcep.Text = ""
        txtuf.Text = ""
        txttelefonecomercial.Text = ""
        txttelefonecelular.Text = ""
        txtcontato.Text = ""
        txtagencia.Text = ""
        txtcontacorrente.Text = ""
    End Sub


    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Hiding instead of closing keeps this form instance alive, so entered values remain when
        ' it is shown again.
        Me.Hide()
    End Sub

    Private Sub FrmFornecedor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        CarregaCategoria()
    End Sub

    Sub CarregaCategoria()

        Dim lojaadmin As String = MDIprincipal.lblIdAdmin.Text
        With CboCategoria

            ' The combo both displays and returns the categoriaFornecedor column of the table
            ' returned for this admin id.
            .DataSource = cr.CategoriaFornecedor(lojaadmin).WelroRenTbCategoriaFornecedor
            .ValueMember = "categoriaFornecedor"
            .DisplayMember = "categoriaFornecedor"
        End With

    End Sub

    Private Sub txtnome_LostFocus(sender As Object, e As EventArgs) Handles txtnome.LostFocus
        ' Upper-cases the first character and keeps the rest as typed, e.g. "rua alfa" becomes
        ' "Rua alfa"; an empty box stays empty because Mid past the end returns "".
        txtnome.Text = UCase(Mid(txtnome.Text, 1, 1)) + Mid(txtnome.Text, 2, Len(txtnome.Text))
    End Sub

    Private Sub txtendereco_LostFocus(sender As Object, e As EventArgs) Handles txtendereco.LostFocus
        txtendereco.Text = UCase(Mid(txtendereco.Text, 1, 1)) + Mid(txtendereco.Text, 2, Len(txtendereco.Text))
    End Sub

    Private Sub txtcidade_LostFocus(sender As Object, e As EventArgs) Handles txtcidade.LostFocus
        txtcidade.Text = UCase(Mid(txtcidade.Text, 1, 1)) + Mid(txtcidade.Text, 2, Len(txtcidade.Text))
    End Sub

    Private Sub txtcontato_LostFocus(sender As Object, e As EventArgs) Handles txtcontato.LostFocus
        txtcontato.Text = UCase(Mid(txtcontato.Text, 1, 1)) + Mid(txtcontato.Text, 2, Len(txtcontato.Text))
    End Sub

    Private Sub txtbairro_LostFocus(sender As Object, e As EventArgs) Handles txtbairro.LostFocus
        txtbairro.Text = UCase(Mid(txtbairro.Text, 1, 1)) + Mid(txtbairro.Text, 2, Len(txtbairro.Text))

    End Sub

    Private Sub txtcnpj_LostFocus(sender As Object, e As EventArgs) Handles txtcnpj.LostFocus
        ValidaCNPJ()
    End Sub

    Sub ValidaCNPJ()
        Dim MinhasFerramentas As New Configuracoes
        Dim CNPJ As String = txtcnpj.Text
        ' Dots, slashes and hyphens are stripped so a masked entry such as "12.345.678/0001-90"
        ' reaches the check as digits only.
        CNPJ = CNPJ.Replace(".", "").Replace("/", "").Replace("-", "")
        Dim Valido As Boolean = MinhasFerramentas.ValidaCNPJ(CNPJ)
        If Valido Then
            lblmsg.Text = "CNPJ VÁLIDO"
            lblmsg.ForeColor = Color.Green
        Else
            lblmsg.Text = "CNPJ INVÁLIDO"
            lblmsg.ForeColor = Color.Red
        End If
    End Sub

    Private Sub txtIE_LostFocus(sender As Object, e As EventArgs) Handles txtIE.LostFocus
        If txtIE.Text = "" Then
            ' A blank IE is replaced with a fixed default so the required-field check in
            ' Button1_Click passes for suppliers without one.
            txtIE.Text = "000000000000000"
        End If
    End Sub

    Private Sub txtcep_LostFocus(sender As Object, e As EventArgs) Handles txtcep.LostFocus

        CarregaCep()

    End Sub

    Sub CarregaCep()
        Try


            Dim cep As New wscep.wscep


            Dim DtSet As DataSet
            Dim resultado As String
            Dim endereco As String
            Dim bairro As String
            Dim cidade As String
            Dim estado As String
            ' The raw text of txtcep is passed to the postal-code service without any
            ' reformatting.
            DtSet = cep.cep(txtcep.Text)

            ' Only the first returned row is used; the column names must match those the service
            ' returns.
            If DtSet.Tables(0).Rows.Count > 0 Then

                resultado = DtSet.Tables(0).Rows(0)("Logradouro").ToString
                endereco = DtSet.Tables(0).Rows(0)("Nome").ToString
                bairro = DtSet.Tables(0).Rows(0)("bairro").ToString
                estado = DtSet.Tables(0).Rows(0)("uf").ToString
                cidade = DtSet.Tables(0).Rows(0)("cidade").ToString

            End If

            ' The fields are overwritten even when no row came back, and the coloured background
            ' marks them as filled by the lookup.
            txtlogradouro.Text = resultado
            txtlogradouro.BackColor = Color.LightCoral
            txtlogradouro.ForeColor = Color.White

            txtendereco.Text = endereco
            txtbairro.Text = bairro
            txtuf.Text = estado
            txtcidade.Text = cidade

            txtendereco.BackColor = Color.LightCoral
            txtendereco.ForeColor = Color.White

            txtbairro.BackColor = Color.LightCoral
            txtbairro.ForeColor = Color.White

            txtuf.BackColor = Color.LightCoral
            txtuf.ForeColor = Color.White

            txtcidade.BackColor = Color.LightCoral
            txtcidade.ForeColor = Color.White

        Catch ex As Exception


        End Try
    End Sub

End Class
