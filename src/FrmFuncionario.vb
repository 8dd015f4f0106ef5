''' <summary>
''' Collects an employee's personal, address, sector, salary and status data and hands it to
''' Configuracoes.ModuloCadastroFuncionario for registration, reporting the result in a message box.
''' On load, the sector combo is filled from Configuracoes.CarregaSetorFuncionario using
''' MDIprincipal.lblIdAdmin, so that main form must already hold its values. Leaving the CPF box
''' paints lblmsg with the CPF check, leaving the CEP box fills the address boxes from the wscep
''' service, and leaving the name, address, neighbourhood or city box upper-cases its first letter.
''' Button2 hides rather than closes the form.
''' </summary>
Public Class FrmFuncionario

    Private Sub FrmFuncionario_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim WelroRen As New Configuracoes
        Dim cnpj As String = MDIprincipal.lblIdAdmin.Text
        txtcpf.Focus()
        cboStatus.SelectedIndex = 0
        ' Both DisplayMember and ValueMember are NomeSetor, so the sector name itself is what
        ' Button1 later sends through cboSetor.Text.
        cboSetor.DataSource = WelroRen.CarregaSetorFuncionario(cnpj).WelroRenTbSetorFuncionario
        cboSetor.DisplayMember = "NomeSetor"
        cboSetor.ValueMember = "NomeSetor"


    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Hide()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim CPF As String = txtcpf.Text
        Dim RG As String = txtrg.Text
        Dim NOME As String = txtnome.Text
        Dim NascimentoData As String = txtdataNasc.Text
        ' Street type, street name, number and complement are joined with single spaces and always
        ' end in a trailing space; e.g. "Rua", "Flores", "10", "" gives "Rua Flores 10  ".
        Dim ENDERECO As String = txtlogradouro.Text & " " & txtendereco.Text & " " & txtendereconumero.Text & " " & txtenderecocomplemento.Text & " "
        Dim BAIRRO As String = txtbairro.Text
        Dim CIDADE As String = txtcidade.Text
        Dim UF As String = txtuf.Text
        Dim TELEFONEFIXO As String = txttelefonecomercial.Text
        Dim TELEFONECELULAR As String = txttelefonecelular.Text
        Dim NOMESETOR As String = cboSetor.Text
        Dim SALARIO As String = txtsalario.Text
        Dim STATUS As Boolean
        ' Status is sent as the combo's visible text; STATUS above receives the registration
        ' result, not this value.
        Dim status2 As String = cboStatus.Text
        Dim CNPJEMPRESAS As String = MDIprincipal.lblCNPJ.Text
        ' Registration sends both lblCNPJ and lblIdAdmin, while the load step passes only
        ' lblIdAdmin.
        Dim ID_ADMIN As String = MDIprincipal.lblIdAdmin.Text
        Dim WelroRen As New Configuracoes
        'validações dos campos obrigatórios 
        If txtcpf.Text = "" Or txtrg.Text = "" Or txtnome.Text = "" Or txtdataNasc.Text = "" Or txtendereco.Text = "" Or txtbairro.Text = "" Or txtcidade.Text = "" Or txtbairro.Text = "" Or txtuf.Text = "" Or txttelefonecomercial.Text = "" Or txttelefonecelular.Text = "" Then
            ' Any listed box being empty stops here, before Configuracoes is called.
            MsgBox("Preencha todos Campos", MsgBoxStyle.Critical, "Validação dos campos")
            Exit Sub
        Else
            STATUS = WelroRen.ModuloCadastroFuncionario(CPF, RG, NOME, NascimentoData, ENDERECO, BAIRRO, CIDADE, UF, TELEFONEFIXO, TELEFONECELULAR, NOMESETOR, SALARIO, status2, CNPJEMPRESAS, ID_ADMIN)
            If STATUS = True Then
                'feedack do cadastro 
                MsgBox("Cadastrado Realizado com sucesso", MsgBoxStyle.Information, "Cadastro")
                ' Clearing happens only on success, so a failed attempt keeps the typed data for
                ' correction.
                apaga()
            Else
                'caso erro no cadastro 
                MsgBox("Arquivo Não Cadastrado com sucesso", MsgBoxStyle.Information, "Cadastro")
            End If

        End If

    End Sub
    ''' <summary>
    ''' Resets the main text boxes, sector and salary; the street type, number, complement and CEP
    ''' boxes keep their values.
    ''' </summary>
    Public Sub apaga()
        txtcpf.Text = ""
        txtrg.Text = ""
        txtnome.Text = ""
        txtdataNasc.Text = ""
        txtendereco.Text = ""
        txtbairro.Text = ""
        txtcidade.Text = ""
        txtuf.Text = ""
        txttelefonecomercial.Text = ""
        txttelefonecelular.Text = ""
        cboSetor.Text = ""
        txtsalario.Text = ""
    End Sub

    Private Sub txtnome_LostFocus(sender As Object, e As EventArgs) Handles txtnome.LostFocus
        ' Only the first character is upper-cased and the rest kept from position 2; e.g. "maria
        ' silva" becomes "Maria silva", and an empty box stays empty.
        txtnome.Text = UCase(Mid(txtnome.Text, 1, 1)) & Mid(Me.txtnome.Text, 2, Len(txtnome.Text))
    End Sub

    Private Sub txtnome_TextChanged(sender As Object, e As EventArgs) Handles txtnome.TextChanged

    End Sub

    Private Sub txtendereco_LostFocus(sender As Object, e As EventArgs) Handles txtendereco.LostFocus
        txtendereco.Text = UCase(Mid(txtendereco.Text, 1, 1)) & Mid(Me.txtendereco.Text, 2, Len(txtendereco.Text))
    End Sub

    Private Sub txtendereco_TextChanged(sender As Object, e As EventArgs) Handles txtendereco.TextChanged

    End Sub

    Private Sub txtbairro_LostFocus(sender As Object, e As EventArgs) Handles txtbairro.LostFocus
        txtbairro.Text = UCase(Mid(txtbairro.Text, 1, 1)) & Mid(txtbairro.Text, 2, Len(txtbairro.Text))
    End Sub

    Private Sub txtbairro_TextChanged(sender As Object, e As EventArgs) Handles txtbairro.TextChanged

    End Sub

    Private Sub txtcidade_LostFocus(sender As Object, e As EventArgs) Handles txtcidade.LostFocus
        txtcidade.Text = UCase((Mid(txtcidade.Text, 1, 1))) & Mid(txtcidade.Text, 2, Len(txtcidade.Text))
    End Sub

    ''' <summary>
    ''' The result only changes lblmsg, green for valid and red for invalid; Button1 does not
    ''' consult it.
    ''' </summary>
    Sub ValidaCpf()
        Dim WelroRen As New Configuracoes
        Dim CPF As String = txtcpf.Text
        Dim ValidadeCPF As Boolean = WelroRen.ValidaCPF(CPF)
        If ValidadeCPF = True Then
            lblmsg.Text = "CPF VÁLIDO"
            lblmsg.ForeColor = Color.Green
        Else
            lblmsg.Text = "CPF INVÁLIDO"
            lblmsg.ForeColor = Color.Red
        End If
    End Sub

    Private Sub txtcpf_LostFocus(sender As Object, e As EventArgs) Handles txtcpf.LostFocus
        ValidaCpf()
    End Sub

    Sub CarregaCep()
        Dim lograd, nome, bairro, uf, cidade As String
        ' Any exception during the lookup, such as an unreachable service or a DataSet with no
        ' tables, is caught and ignored.
        Try
            Dim sax As New wscep.wscep
            ' The first table's first row carries the address in columns Logradouro, Nome, bairro,
            ' uf and cidade.
            Dim consultacep As DataSet = sax.cep(txtcep.Text)

            If consultacep.Tables(0).Rows.Count > 0 Then

                lograd = consultacep.Tables(0).Rows(0).Item("Logradouro").ToString
                nome = consultacep.Tables(0).Rows(0).Item("Nome").ToString
                bairro = consultacep.Tables(0).Rows(0).Item("bairro").ToString
                uf = consultacep.Tables(0).Rows(0).Item("uf").ToString
                cidade = consultacep.Tables(0).Rows(0).Item("cidade").ToString
            End If

            ' After each lookup the five address boxes get a light coral background with white
            ' text, and nothing here restores their colours.
            txtlogradouro.Text = lograd
            txtlogradouro.BackColor = Color.LightCoral
            txtlogradouro.ForeColor = Color.White
            txtendereco.Text = nome
            txtbairro.Text = bairro
            txtuf.Text = uf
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

    ''' <summary>
    ''' Each exit from the CEP box triggers a service call, even when the CEP did not change.
    ''' </summary>
    Private Sub txtcep_LostFocus(sender As Object, e As EventArgs) Handles txtcep.LostFocus
        CarregaCep()
    End Sub
End Class
