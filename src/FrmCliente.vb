' Windows Forms screen that inserts or updates a client by reading its text boxes, joining the
' address parts into one string and passing everything with the logged-in user's id from
' MDIprincipal to a Configuracoes method that returns True on success. The CPF and CNPJ check
' boxes act as a pair: each click handler clears the other box and shows or hides Panel2. When the
' document box loses focus, the matching validator runs and writes its verdict in lblmsg. When the
' CEP box loses focus, an HTTP lookup returns XML that fills and recolors the address boxes, and
' then three character-replacement functions rewrite the city, street and district boxes. Saving
' succeeds, clears the form and closes it; a failure shows a message and leaves the form open.
Imports System.IO
Imports System.Net

Public Class FrmCliente

    ''' <summary>
    ''' Each fnc_RetiraAcentos* call resets this to False and sets it to True when it replaces a
    ''' character, so after BuscaCep it reflects only the district call, which runs last.
    ''' </summary>
    Private resultadoACENTRO As Boolean

    'modulo para cadastrar de clientes'
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click


        ' pegando dados do banco
        Dim M_configuracao As New Configuracoes


        'pegando dados do formulario-
        Dim cpf, IE, nome, datanascimento, endereco, bairro, cidade, uf, telefonecomercial, telefonecelular, mail, obs, cep As String

        'trata os dados

        cpf = txtCpf.Text
        ' This writes to the control, not only to a variable, so after a save attempt an empty IE
        ' box shows 0 on screen.
        If txtIE.Text = "" Then txtIE.Text = "0"
        ' When CNPJ is not checked, "0" is sent whatever the IE box holds.
        If ChecaCNPJ.Checked = True Then
            IE = txtIE.Text

        Else
            IE = "0"
        End If
        nome = txtnome.Text
        datanascimento = txtdatanascimento.Text
        ' Parts are joined with single spaces even when empty, so "Rua", "Flores", "10" and an
        ' empty complement give "Rua Flores 10 " with a trailing space.
        endereco = txtlogradouro.Text & " " & txtendereco.Text & " " & txtendereconumero.Text & " " & txtenderecocomplemento.Text
        bairro = txtbairro.Text
        cidade = txtcidade.Text
        uf = txtuf.Text
        telefonecomercial = txttelefonecomercial.Text
        telefonecelular = txttelefonecelular.Text
        mail = txtmail.Text
        obs = TXTObs.Text
        cep = txtcep.Text

        'Removendo os caracteres desnecessários
        telefonecomercial = Replace(telefonecomercial, "(", "")
        telefonecomercial = Replace(telefonecomercial, ")", "")
        telefonecomercial = Replace(telefonecomercial, "-", "")

        ' As with the commercial phone, only "(", ")" and "-" are removed and spaces remain, so
        ' "(11) 9999-0000" is sent as "11 99990000".
        telefonecelular = Replace(telefonecelular, "(", "")
        telefonecelular = Replace(telefonecelular, ")", "")
        telefonecelular = Replace(telefonecelular, "-", "")

        'Validação dos campos
        Dim campoVazio As Boolean = txtCpf.Text = "" Or
            txtnome.Text = "" Or
            txtlogradouro.Text = "" Or
            txtendereco.Text = "" Or
            txtendereconumero.Text = "" Or
            txtbairro.Text = "" Or
            txtcep.Text = "" Or
            txtcidade.Text = "" Or
            txttelefonecomercial.Text = "" Or
            txttelefonecelular.Text = "" Or
            txtmail.Text = "" Or
            TXTObs.Text = "" Or
            txtcep.Text = ""
        ' campoVazio leaves out the complement, birth date, UF and IE boxes, so these may be empty
        ' when the client is saved.
        If txtCpf.Text = "" Then
            ' Only the first empty field in this chain gets "NDA.". The check below uses the
            ' texts as they were before this chain, so any empty field shows the message. The
            ' variables sent were read earlier, so they still hold the empty text.
            txtCpf.Text = "NDA."
        ElseIf txtnome.Text = "" Then
            txtnome.Text = "NDA."
        ElseIf txtlogradouro.Text = "" Then
            txtlogradouro.Text = "NDA."
        ElseIf txtendereco.Text = "" Then
            txtendereco.Text = "NDA."
        ElseIf txtendereconumero.Text = "" Then
            txtendereconumero.Text = "NDA."
        ElseIf txtbairro.Text = "" Then
            txtbairro.Text = "NDA."
        ElseIf txtcep.Text = "" Then
            txtcep.Text = "NDA."
        ElseIf txtcidade.Text = "" Then
            txtcidade.Text = "NDA."
        ElseIf txttelefonecomercial.Text = "" Then
            txttelefonecomercial.Text = "NDA."
        ElseIf txttelefonecelular.Text = "" Then
            txttelefonecelular.Text = "NDA."
        ElseIf txtmail.Text = "" Then
            txtmail.Text = "NDA."
        ElseIf TXTObs.Text = "" Then
            TXTObs.Text = "NDA."
        ElseIf txtcep.Text = "" Then
            txtcep.Text = "NDA."
        End If

        ' This tests the control texts as they were before the chain above.
        If campoVazio Then
            ' Nothing is saved here. The form stays open with one box now reading "NDA.", and that
            ' box counts as filled on the next click.
            MsgBox("Preencha todos os campos", MsgBoxStyle.Exclamation, "Validação de Campos")
        Else
            'varivável de retorno
            Dim retorno As Boolean

            'variável que define o id do usuario
            Dim iduser As String
            'pegando o id do usuario logado
            iduser = MDIprincipal.lblIdAdmin.Text

            'enviando dados para função com retorno 
            retorno = M_configuracao.ModuloCadastrarCliente(cpf, IE, nome, datanascimento, endereco, bairro, cidade, uf, telefonecomercial, telefonecelular, mail, obs, cep, iduser)

            ' On success the boxes are cleared, the other two forms are told to reload, and this
            ' form is disposed and closed.
            If retorno = True Then
                MsgBox("Cadastrado Realizado com sucesso", MsgBoxStyle.Information, "Cadastro")
                apaga()

                FrmChamaCliente.ChamaCliente()
                FrmOrdemServico.carregaCliente()
                Me.Dispose()
                Me.Close()
            Else
                ' On failure the typed data stays on the form so the user can retry.
                MsgBox("Arquivo Não Cadastrado com sucesso", MsgBoxStyle.Information, "Cadastro")

            End If

        End If
    End Sub

    ''' <summary>
    ''' Only these boxes are cleared. TXTObs, txtIE, txtuf, txtdatanascimento, txtID, lblmsg, the
    ''' box colors and the CPF/CNPJ check boxes keep their values.
    ''' </summary>
    Public Sub apaga()

        ' apagando campos 
        txtCpf.Text = ""
        txtnome.Text = ""

        txtlogradouro.Text = ""
        txtendereco.Text = ""
        txtenderecocomplemento.Text = ""
        txtendereconumero.Text = ""
        txtbairro.Text = ""
        txtcep.Text = ""
        txtcidade.Text = ""
        txttelefonecomercial.Text = ""
        txttelefonecelular.Text = ""
        txtmail.Text = ""
    End Sub

    ''' <summary>
    ''' Hiding keeps this instance and its typed values, so they come back when the form is shown
    ''' again.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' fechando janela
        Me.Hide()

    End Sub

    ''' <summary>
    ''' Panel2 follows the CNPJ box at load, the same rule the two click handlers keep later on.
    ''' </summary>
    Private Sub FrmCliente_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        If ChecaCNPJ.Checked = True Then ' se o usuario selecionar CNPJ
            Panel2.Visible = True

        Else
            Panel2.Visible = False

        End If
        txtCpf.Focus()  'Define o foco no campo de CPF

    End Sub
    ''' <summary>
    ''' The CPF is sent as typed, with any mask characters, unlike ValidaCNPJ, which strips them
    ''' first. The result only changes lblmsg and does not block saving.
    ''' </summary>
    Public Sub ValidaCpf()
        Dim M_configuracao As New Configuracoes
        Dim Obscpf As String
        Dim Resultado As Boolean

        'Verificando CPF'

        Obscpf = txtCpf.Text

        'Verificando Se o Cpf existe
        Resultado = M_configuracao.ValidaCPF(Obscpf)

        If Resultado = True Then
            lblmsg.Text = "CPF VÁLIDO"
            lblmsg.ForeColor = Color.Green
        Else
            lblmsg.Text = "CPF INVÁLIDO"
            lblmsg.ForeColor = Color.Red
        End If
    End Sub

    ''' <summary>
    ''' For example, "12.345.678/0001-90" becomes "12345678000190" before validation.
    ''' </summary>
    Public Sub ValidaCNPJ()
        Dim M_configuracao As New Configuracoes
        Dim ObsCNPJ As String
        Dim resultado As Boolean

        'verificando CNPJ'
        ObsCNPJ = txtCpf.Text
        'Limpando o CNPJ
        ObsCNPJ = ObsCNPJ.Replace(".", "").Replace("/", "").Replace("-", "")

        'Verificando Se o CNPJ é válido
        resultado = M_configuracao.ValidaCNPJ(ObsCNPJ)

        If resultado = True Then
            lblmsg.Text = "CNPJ VÁLIDO"
            lblmsg.ForeColor = Color.Green
        Else
            lblmsg.Text = "CNPJ INVÁLIDO"
            lblmsg.ForeColor = Color.Red
        End If
    End Sub

    Private Sub ChecaCPF_CheckedChanged(sender As Object, e As EventArgs) Handles ChecaCPF.CheckedChanged

    End Sub

    ''' <summary>
    ''' Checking CPF unchecks CNPJ, and checking CNPJ unchecks CPF.
    ''' </summary>
    Private Sub ChecaCPF_Click(sender As Object, e As EventArgs) Handles ChecaCPF.Click
        If ChecaCPF.Checked = True Then
            ChecaCNPJ.Checked = False
            Panel2.Visible = False
            ' When the box is cleared, txtIE holds "0", matching what the save handlers send for
            ' CPF clients.
            txtIE.Text = "0"
        End If


        ' This runs whether CPF was just checked or unchecked, so Panel2 always ends up matching
        ' the CNPJ box.
        If ChecaCNPJ.Checked = True Then
            Panel2.Visible = True
        Else
            Panel2.Visible = False
        End If
    End Sub

    Private Sub txtCpf_LostFocus(sender As Object, e As EventArgs) Handles txtCpf.LostFocus
        ' Validation happens only when focus leaves the box. If neither type is chosen, the user
        ' is warned and nothing is validated.
        If ChecaCNPJ.Checked = False And ChecaCPF.Checked = False Then
            MsgBox("Selecione as opções de Cnpj ou Cpf", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Seleção")
            'Saindo da rotina
            Exit Sub
        End If

        ' TELA DE CLIENTE
        If ChecaCNPJ.Checked = True Then
            ' If both boxes were checked, ValidaCpf runs second and its message replaces this one
            ' in lblmsg.
            ValidaCNPJ()
        End If
        ' se clicou cpf
        If ChecaCPF.Checked = True Then
            ValidaCpf()
        End If

    End Sub
    ''' <summary>
    ''' Reads the first row of the first table returned by the wscep reference. With zero rows the
    ''' five variables stay Nothing, and assigning Nothing to a TextBox's Text empties it. Any
    ''' exception is swallowed, which leaves the boxes as they were.
    ''' </summary>
    Public Sub CarregaCep()
        Dim logradouro, endereco, bairro, cidade, uf As String

        Try
            'Declarando objeto do ws
            Dim obj As New wscep.wscep 'Chamando referencia do projeto WS
            'Vamos retornar um DataSet

            Dim ds As DataSet = obj.cep(txtcep.Text)
            If ds.Tables(0).Rows.Count() > 0 Then
                logradouro = ds.Tables(0).Rows(0).Item("Logradouro").ToString
                endereco = ds.Tables(0).Rows(0).Item("Nome").ToString
                bairro = ds.Tables(0).Rows(0).Item("bairro").ToString
                uf = ds.Tables(0).Rows(0).Item("uf").ToString
                cidade = ds.Tables(0).Rows(0).Item("cidade").ToString

            End If

            'Setando para as respectivas caixas de texto
            txtlogradouro.Text = logradouro
            ' Nothing in this form sets these colors back, so the boxes keep them even after
            ' apaga.
            txtlogradouro.BackColor = Color.LightCoral

            txtlogradouro.ForeColor = Color.White

            txtendereco.Text = endereco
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
            'Mensagem de erro instrínseca
        End Try
    End Sub

    Private Sub txtcep_LostFocus(sender As Object, e As EventArgs) Handles txtcep.LostFocus

        ' Any exception from BuscaCep, such as a network failure or a missing row or column, is
        ' swallowed with no message. The address boxes can be left unchanged or only partly
        ' filled.
        Try
            BuscaCep(txtcep.Text)
        Catch ex As Exception
            'Mensagem de erro instrínseca
        End Try

    End Sub


    Function BuscaCep(ByVal Cep As String) As String
        ' The CEP text goes into the query string exactly as typed in the box.
        Dim oReq As WebRequest = WebRequest.Create("http://cep.republicavirtual.com.br/web_cep.php?cep=" & Cep & "&formato=xml")
        ' GetResponse runs before the Try, so if it throws there is no reader or response to
        ' close.
        Dim oRes As WebResponse = oReq.GetResponse()
        Dim oSR As StreamReader = Nothing
        Dim catalogoDS As New DataSet

        Try
            oSR = New StreamReader(oRes.GetResponseStream())
            ' DataSet.ReadXml infers tables from the XML elements, and the lines below expect one
            ' of them to be named webservicecep.
            catalogoDS.ReadXml(oSR)
        Finally
            If oSR IsNot Nothing Then oSR.Close()
            oRes.Close()
        End Try

        ' This assumes the reply held a "webservicecep" table with at least one row. No Catch exists
        ' in this method, so a network error or a missing row goes up to the LostFocus handler.
        txtlogradouro.Text = catalogoDS.Tables("webservicecep").Rows(0)("tipo_logradouro").ToString()
        ' The street type goes to txtlogradouro and the street name to txtendereco, the same order
        ' in which the save handlers join them into one address.
        txtendereco.Text = catalogoDS.Tables("webservicecep").Rows(0)("logradouro").ToString()
        txtbairro.Text = catalogoDS.Tables("webservicecep").Rows(0)("bairro").ToString()
        txtcidade.Text = catalogoDS.Tables("webservicecep").Rows(0)("cidade").ToString()
        txtuf.Text = catalogoDS.Tables("webservicecep").Rows(0)("uf").ToString()

        txtlogradouro.BackColor = Color.LightCoral
        txtlogradouro.ForeColor = Color.White

        txtendereco.BackColor = Color.LightCoral
        txtendereco.ForeColor = Color.White
        txtbairro.BackColor = Color.LightCoral
        txtbairro.ForeColor = Color.White
        txtuf.BackColor = Color.LightCoral
        txtuf.ForeColor = Color.White

        txtcidade.BackColor = Color.LightCoral
        txtcidade.ForeColor = Color.White

        ' Each call gets the current box text and writes its result straight back into that same
        ' box instead of returning it.
        fnc_RetiraAcentos(txtcidade.Text)
        fnc_RetiraAcentosEnredeço(txtendereco.Text)
        fnc_RetiraAcentosBairro(txtbairro.Text)


    End Function

    ''' <summary>
    ''' City version of the replacement loop; it writes its result into txtcidade.
    ''' </summary>
    Function fnc_RetiraAcentos(ByVal s) As Object


        Dim ca, Ct As Object
        Dim Ori As String

        resultadoACENTRO = False

        ca = "ã"
        Ct = "�"
        Ori = s
        ' For each position i of s, every character of Ct is compared with it. On a match, all
        ' occurrences of that character in Ori are replaced by the character at the same position
        ' d in ca. The two strings pair up by position, so if ca were shorter, Mid would return ""
        ' and the matched character would be deleted.
        For i = 1 To Len(s)
            For d = 1 To Len(Ct)
                If Mid(s, i, 1) = Mid(Ct, d, 1) Then
                    Ori = Replace(Ori, Mid(Ct, d, 1), Mid(ca, d, 1))
                    resultadoACENTRO = True
                End If
            Next
        Next

        txtcidade.Text = Ori
    End Function

    ''' <summary>
    ''' Same loop as fnc_RetiraAcentos, but the result goes into txtendereco.
    ''' </summary>
    Function fnc_RetiraAcentosEnredeço(ByVal s) As Object

        Dim ca, Ct As Object
        Dim Ori As String

        resultadoACENTRO = False

        ca = "ã"
        Ct = "�"
        Ori = s
        For i = 1 To Len(s)
            For d = 1 To Len(Ct)
                If Mid(s, i, 1) = Mid(Ct, d, 1) Then
                    Ori = Replace(Ori, Mid(Ct, d, 1), Mid(ca, d, 1))
                    resultadoACENTRO = True
                End If
            Next
        Next

        txtendereco.Text = Ori

    End Function


    ''' <summary>
    ''' Same loop as fnc_RetiraAcentos, but the result goes into txtbairro. It runs last in
    ''' BuscaCep, so it sets the final value of resultadoACENTRO.
    ''' </summary>
    Function fnc_RetiraAcentosBairro(ByVal s) As Object

        Dim ca, Ct As Object
        Dim Ori As String

        resultadoACENTRO = False

        ca = "ã"
        Ct = "�"
        Ori = s
        For i = 1 To Len(s)
            For d = 1 To Len(Ct)
                If Mid(s, i, 1) = Mid(Ct, d, 1) Then
                    Ori = Replace(Ori, Mid(Ct, d, 1), Mid(ca, d, 1))
                    resultadoACENTRO = True
                End If
            Next
        Next

        txtbairro.Text = Ori

    End Function

    Private Sub txtcep_MaskInputRejected(sender As Object, e As MaskInputRejectedEventArgs) Handles txtcep.MaskInputRejected

    End Sub

    ''' <summary>
    ''' The save handlers read this box directly, so they send lowercase text once this handler has
    ''' run.
    ''' </summary>
    Private Sub txtmail_LostFocus(sender As Object, e As EventArgs) Handles txtmail.LostFocus
        ' convertendo para letras minusculas
        txtmail.Text = LCase(txtmail.Text)
    End Sub

    Private Sub txtmail_TextChanged(sender As Object, e As EventArgs) Handles txtmail.TextChanged

    End Sub

    Private Sub txtCpf_MaskInputRejected(sender As Object, e As MaskInputRejectedEventArgs) Handles txtCpf.MaskInputRejected

    End Sub

    Private Sub ChecaCNPJ_CheckedChanged(sender As Object, e As EventArgs) Handles ChecaCNPJ.CheckedChanged

    End Sub

    Private Sub ChecaCNPJ_Click(sender As Object, e As EventArgs) Handles ChecaCNPJ.Click

        If ChecaCNPJ.Checked = True Then ' se o usuario selecionar CNPJ
            ChecaCPF.Checked = False
            Panel2.Visible = True
        Else
            Panel2.Visible = False
        End If

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Opens the consultation form's default instance and then closes and disposes this one.
    ''' </summary>
    Private Sub Button3_Click_1(sender As Object, e As EventArgs) Handles Button3.Click


        FrmConsultaClientes.Show()

        Me.Close()
        Me.Dispose()
    End Sub


    ''' <summary>
    ''' Sends the form as it stands to Configuracoes.AlteraCliente, using txtID as the client key.
    ''' Unlike the insert handler, there is no empty-field check and the phone punctuation is kept.
    ''' </summary>
    Public Sub AlteraCliente()

        '' variaveis de dados do formulario
        Dim idCliente, cpf, IE, nome, datanascimento, endereco, bairro, cidade, uf, telefonecomercial, telefonecelular, mail, obs, cep As String
        ' variavel de resultado
        Dim resultado As Boolean

        '  metodo
        Dim m_configuracao As New Configuracoes
        ' pegando dados
        idCliente = txtID.Text
        cpf = txtCpf.Text
        ' IE comes from txtIE for CNPJ clients, and is "0" otherwise or when the box is empty.
        IE = If(ChecaCNPJ.Checked AndAlso txtIE.Text <> "", txtIE.Text, "0")
        nome = txtnome.Text
        datanascimento = txtdatanascimento.Text
        endereco = txtlogradouro.Text & " " & txtendereco.Text & " " & txtendereconumero.Text & " " & txtenderecocomplemento.Text
        bairro = txtbairro.Text
        cidade = txtcidade.Text
        uf = txtuf.Text
        telefonecomercial = txttelefonecomercial.Text
        telefonecelular = txttelefonecelular.Text
        mail = txtmail.Text
        cep = txtcep.Text
        obs = TXTObs.Text
        Dim user As String = MDIprincipal.lblUser.Text

        Dim iduser As String = MDIprincipal.lblIdAdmin.Text   ' pegando o id do usuario

        ' trata dados

        'Enviando dados par procedimento
        resultado = m_configuracao.AlteraCliente(idCliente, cpf, IE, nome, datanascimento, endereco, bairro, cidade, uf, telefonecomercial, telefonecelular, mail, obs, cep, iduser)

        'retorno da função para mostrar na tela
        If resultado = True Then
            MsgBox("Cliente Alterado com sucesso", MsgBoxStyle.Information, "Alterado")
            ' On success the boxes are cleared and the form is disposed and closed. On failure
            ' everything stays on screen.
            apaga()
            Me.Dispose()
            Me.Close()
        Else
            MsgBox("Arquivo Não Alterado com sucesso", MsgBoxStyle.Information, "Alterado")

        End If
    End Sub

    ''' <summary>
    ''' A second update path that, unlike AlteraCliente, fills some empty fields with "NDA" (no
    ''' period, unlike the insert handler's "NDA.") and sends the CEP without its hyphen.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' pegando dados do banco
        Dim M_configuracao As New Configuracoes


        'pegando dados do formulario-
        Dim cpf, IE, nome, datanascimento, endereco, bairro, cidade, uf, telefonecomercial, telefonecelular, mail, obs, cep, IDCliente As String

        'trata os dados

        IE = If(ChecaCNPJ.Checked AndAlso txtIE.Text <> "", txtIE.Text, "0")

        nome = txtnome.Text
        ' The birth date sent here is the picker value.
        datanascimento = txtdatanascimento.Text
        endereco = txtlogradouro.Text & " " & txtendereco.Text & " " & txtendereconumero.Text & " " & txtenderecocomplemento.Text
        bairro = txtbairro.Text
        cidade = txtcidade.Text
        uf = txtuf.Text
        telefonecomercial = txttelefonecomercial.Text
        telefonecelular = txttelefonecelular.Text
        mail = txtmail.Text
        obs = TXTObs.Text
        cep = txtcep.Text
        ' For example, "01234-567" is sent as "01234567", while the insert handler and
        ' AlteraCliente send it with the hyphen.
        cep = cep.Replace("-", "")

        Dim iduser As String = MDIprincipal.lblIdAdmin.Text

        ' Only the mail and mobile phone get this default. Other empty boxes are sent as empty
        ' text.
        If txtmail.Text = "" Then mail = "NDA"
        If txttelefonecelular.Text = "" Then telefonecelular = "NDA"
        ' Traced: the "NDA" set here is overwritten two lines below by the box text. A box reading
        ' "NDA" is emptied on screen, and the check after txtID then sets cpf to "NDA". So both an
        ' empty box and an "NDA" box send "NDA", and any other text is sent as typed.
        If txtCpf.Text = "" Then cpf = "NDA"
        If txtCpf.Text = "NDA" Then txtCpf.Text = ""
        cpf = txtCpf.Text

        IDCliente = txtID.Text

        If txtCpf.Text = "" Then cpf = "NDA"

        ' enviar para o sistema
        Dim retorno As Boolean
        retorno = M_configuracao.AlteraCliente(IDCliente, cpf, IE, nome, datanascimento, endereco, bairro, cidade, uf, telefonecomercial, telefonecelular, mail, obs, cep, iduser)


        ' On success the form closes with no message and without calling apaga. On failure a short
        ' error box appears and the form stays open.
        If retorno = True Then
            Me.Close()
            Me.Dispose()
        Else
            MsgBox("Erro ", MsgBoxStyle.Information, "Cadastro")
        End If


    End Sub
End Class
