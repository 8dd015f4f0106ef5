' Customer picker and registration dialog for the counter sale screen FrmBalcao. The user searches
' the store's customers by name, landline or mobile, and the chosen grid row fills the form
' fields. Cadastra then inserts or updates the customer through Configuracoes and copies name, CPF
' and address into FrmBalcao. Every query and write is scoped to the store id read from
' MDIprincipal.lblIdAdmin at call time. Entering a grid row sets StringOcupada, which picks insert
' or update, and the postal-code lookup can fill the street, district, city and state beforehand.
Imports System.IO
Imports System.Net

Public Class FrmChamaCliente
    ''' <summary>
    ''' Only ChamaCliente uses this form-level instance; Cadastra and the grid loaders each create
    ''' their own local Configuracoes.
    ''' </summary>
    Dim cr As New Configuracoes()


    Private Sub FrmChamaCliente_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call ChamaCliente()
    End Sub
    ''' <summary>
    ''' Binds the combo to the store's customer table. Both DisplayMember and ValueMember are
    ''' "Nome", so SelectedValue yields the name rather than an id.
    ''' </summary>
    Sub ChamaCliente()
        Dim IdLoja As String
        IdLoja = MDIprincipal.lblIdAdmin.Text
        CboCliente.DataSource = cr.ModuloConsultaClienteSimples(IdLoja).WelroRenTbCliente
        CboCliente.DisplayMember = "Nome"
        CboCliente.ValueMember = "Nome"

    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        Call Cadastra()


    End Sub

    ''' <summary>
    ''' Saves the customer, then hands its details to FrmBalcao and closes this dialog. Blank
    ''' optional fields are stored as the placeholder "NDA", and the CPF text doubles as the Usuario
    ''' value.
    ''' </summary>
    Sub Cadastra()
        Dim Result As Boolean
        Dim Usuario As String

        ' An empty name stops here with a message before any database call.
        If txtMensalista.Text = "" Then
            MsgBox("Digite o nome do Cliente")
            Exit Sub
        Else
            If txtMensalista.Text = "" Then
                MsgBox("Digite o nome do Cliente")
                Exit Sub
            End If
        End If

        Dim Senha As String
        Dim Nome As String
        Dim DataCadastro As String
        Dim endereco As String
        Dim bairro As String
        Dim cidade As String
        Dim uf As String
        Dim telefonecasa As String
        Dim telefonecelular As String
        Dim mail As String
        Dim referencia As String
        Dim cep As String
        Dim cr As New Configuracoes
        ' The password is always the fixed "NDA" value, because this screen never collects one.
        Senha = "NDA"
        Nome = txtMensalista.Text
        ' Today's date in the local short format. On the update path this variable is reused to
        ' carry the stored birth date instead.
        DataCadastro = FormatDateTime(Now, DateFormat.ShortDate)
        endereco = txtendereco.Text
        bairro = txtbairro.Text
        cidade = txtcidade.Text
        uf = txtuf.Text
        telefonecasa = txttelefonefixo.Text
        telefonecelular = txttelefonecelular.Text
        mail = txtmail.Text
        referencia = txtreferencia.Text
        cep = txtCep.Text
        ' The CEP is stored without its hyphen, so "01234-567" becomes "01234567".
        cep = cep.Replace("-", "")
        Dim IdLoja As String
        IdLoja = MDIprincipal.lblIdAdmin.Text


        ' Empty mail and mobile become "NDA". An empty CPF also makes Usuario "NDA", while the
        ' textbox itself stays empty.
        If txtmail.Text = "" Then mail = "NDA"
        If txtMensalista.Text = "" Then Nome = "NDA"
        If txttelefonecelular.Text = "" Then telefonecelular = "NDA"
        Usuario = txtcpf.Text
        If txtcpf.Text = "" Then Usuario = "NDA"
        ' A CPF literally typed as "NDA" is cleared in the textbox so FrmBalcao gets a blank
        ' value. Usuario already took "NDA" on the line above.
        If txtcpf.Text = "NDA" Then txtcpf.Text = ""

        ' FrmBalcao shows "Consumidor" for a name typed as "NDA", but the Nome sent to the
        ' database keeps "NDA".
        If txtMensalista.Text = "NDA" Then txtMensalista.Text = "Consumidor"
        FrmBalcao.lblcliente.Text = txtMensalista.Text
        FrmBalcao.txtCpf.Text = txtcpf.Text
        Dim IdCliente As String
        IdCliente = txtIdCliente.Text

        If txtcpf.Text = "" Then Usuario = "NDA"

        ' StringOcupada is False unless a grid row was entered, which gives an insert. True gives
        ' an update of the record whose id is in txtIdCliente.
        If StringOcupada = False Then

            Result = cr.ModuloCadastrarCliente(Usuario, Senha, Nome, DataCadastro, endereco, bairro, cidade, uf, telefonecasa, telefonecelular, mail, referencia, cep, IdLoja)


            ' The CPF goes to FrmBalcao only when it has at least 10 characters, so a value such
            ' as "123" leaves it blank. Delivery is then marked "Sim" and the address fields are
            ' copied over.
            If Result = True Then
                If txtcpf.Text = "NDA" Then
                    FrmBalcao.txtCpf.Text = ""
                ElseIf txtcpf.Text.Length < 10 Then
                    FrmBalcao.txtCpf.Text = ""
                Else
                    FrmBalcao.txtCpf.Text = txtcpf.Text
                End If
                FrmBalcao.txtdelivery.Text = "Sim"
                FrmBalcao.txtendereco.Text = txtendereco.Text
                FrmBalcao.txtbairro.Text = txtbairro.Text
                FrmBalcao.txtcidade.Text = txtcidade.Text
                FrmBalcao.txtuf.Text = txtuf.Text
                FrmBalcao.txtreferencia.Text = txtreferencia.Text
                ' Closing and disposing returns control to FrmBalcao, which now holds the copied
                ' customer data.
                Me.Close()
                Me.Dispose()
                Exit Sub
            Else
                MsgBox("Erro de Cadastro Cliente", vbInformation, "Cadastro")

                Exit Sub
            End If
        Else
            ' Rg and birth date are not on this screen, so the stored ones are sent back unchanged.
            Dim Atual As DataRow = cr.ModuloConsultaClienteSimples(IdLoja).WelroRenTbCliente.Select("IdNumero = " & Val(IdCliente))(0)
            ' When the stored birth date is DBNull, today's date from above is sent in its place.
            If Not IsDBNull(Atual("DataNascimento")) Then DataCadastro = FormatDateTime(Atual("DataNascimento"), DateFormat.ShortDate)
            ' Rg is read through ToString, so a DBNull Rg is sent as an empty string.
            Result = cr.AlteraCliente(IdCliente, Usuario, Atual("Rg").ToString, Nome, DataCadastro, endereco, bairro, cidade, uf, telefonecasa, telefonecelular, mail, referencia, cep, IdLoja)
            If Result = False Then
                MsgBox("Erro de Cadastro Cliente", vbInformation, "Cadastro")
                Exit Sub
            End If
            ' Applies the same 10-character CPF rule as the insert path.
            If txtcpf.Text = "NDA" Then
                FrmBalcao.txtCpf.Text = ""
            ElseIf txtcpf.Text.Length < 10 Then
                FrmBalcao.txtCpf.Text = ""
            Else
                FrmBalcao.txtCpf.Text = txtcpf.Text
            End If
            FrmBalcao.txtdelivery.Text = "Sim"
            FrmBalcao.txtendereco.Text = txtendereco.Text
            FrmBalcao.txtbairro.Text = txtbairro.Text
            FrmBalcao.txtcidade.Text = txtcidade.Text
            FrmBalcao.txtuf.Text = txtuf.Text
            FrmBalcao.txtreferencia.Text = txtreferencia.Text
            Me.Close()
            Me.Dispose()

        End If
    End Sub


    ''' <summary>
    ''' Cancels without touching FrmBalcao.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click


        Me.Dispose()
        Me.Close()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Opens the default instance of FrmCliente, leaving this dialog open.
        FrmCliente.Show()
    End Sub

    Private Sub txtMensalista_TextChanged(sender As Object, e As EventArgs) Handles txtMensalista.TextChanged

    End Sub
    ''' <summary>
    ''' Fills the grid with customers whose name matches txtCliente. Any exception is swallowed, so
    ''' on a failed query the grid keeps whatever it showed before.
    ''' </summary>
    Sub CarregaGvCliente()
        Dim cr As New Configuracoes
        Dim NumCupom As String
        NumCupom = txtCliente.Text
        Try


            With gvClientes
                Dim IdLoja As String
                IdLoja = MDIprincipal.lblIdAdmin.Text
                ' NumCupom holds the typed name fragment. The styling below assumes the table's
                ' column order matches the 0–10 positions read in gvClientes_CellEnter.
                .DataSource = cr.ConsultaClienteNome(NumCupom, IdLoja).WelroRenTbCliente
                .GridColor = Color.Green
                .CellBorderStyle = DataGridViewCellBorderStyle.None
                .BackgroundColor = Color.White
                .DefaultCellStyle.SelectionBackColor = Color.Green
                .DefaultCellStyle.SelectionForeColor = Color.Yellow
                .DefaultCellStyle.WrapMode = DataGridViewTriState.True
                .SelectionMode = DataGridViewSelectionMode.FullRowSelect
                .AllowUserToResizeColumns = False
                .RowsDefaultCellStyle.BackColor = Color.GreenYellow
                .AlternatingRowsDefaultCellStyle.BackColor = Color.Beige
                ' Columns 0 and 1 hold the id and CPF, which stay hidden. If the table has fewer
                ' than three columns, the indexing throws and the Catch leaves the styling partly
                ' applied.
                .Columns(0).Width = 100
                .Columns(0).HeaderText = "Id"
                .Columns(0).Visible = False
                .Columns(1).Width = 300
                .Columns(1).Visible = False
                .Columns(2).Width = 300
                .Columns(2).HeaderText = "Nome"

            End With
        Catch ex As Exception

        End Try
    End Sub

    Private Sub gvClientes_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles gvClientes.CellContentClick

    End Sub

    ''' <summary>
    ''' Fires whenever a grid cell gains focus, including when binding selects the first row. Values
    ''' are copied by column position, and a DBNull cell becomes "" through ToString.
    ''' </summary>
    Private Sub gvClientes_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles gvClientes.CellEnter
        txtMensalista.Text = gvClientes.CurrentRow.Cells(2).Value.ToString
        txtcpf.Text = gvClientes.CurrentRow.Cells(1).Value.ToString
        txtcpf.Visible = True
        txtIdCliente.Text = gvClientes.CurrentRow.Cells(0).Value.ToString
        txtIdCliente.Visible = True

        txtendereco.Text = gvClientes.CurrentRow.Cells(3).Value.ToString
        txtbairro.Text = gvClientes.CurrentRow.Cells(4).Value.ToString
        txtcidade.Text = gvClientes.CurrentRow.Cells(5).Value.ToString
        txtuf.Text = gvClientes.CurrentRow.Cells(6).Value.ToString
        txttelefonefixo.Text = gvClientes.CurrentRow.Cells(7).Value.ToString
        txttelefonecelular.Text = gvClientes.CurrentRow.Cells(8).Value.ToString
        txtreferencia.Text = gvClientes.CurrentRow.Cells(9).Value.ToString
        txtCep.Text = gvClientes.CurrentRow.Cells(10).Value.ToString

        ' A non-empty Id marks the customer as existing, so Cadastra takes the update path. A
        ' blank Id leads to a new registration.
        If gvClientes.CurrentRow.Cells(0).Value.ToString <> "" Then
            StringOcupada = True
        Else
            StringOcupada = False
        End If
        ' Button7 becomes usable only after a row has been entered, so it always has a selected
        ' customer's data to transfer.
        Button7.Enabled = True

    End Sub
    ''' <summary>
    ''' Set only by gvClientes_CellEnter. Once True it stays True for the life of the form, even
    ''' after the user edits the fields by hand.
    ''' </summary>
    Dim StringOcupada As Boolean
    ''' <summary>
    ''' Every change to the search text reruns the name query against the database.
    ''' </summary>
    Private Sub txtCliente_TextChanged(sender As Object, e As EventArgs) Handles txtCliente.TextChanged
        txtMensalista.BackColor = Color.GreenYellow
        txtMensalista.ForeColor = Color.White
        CarregaGvCliente()
    End Sub
    ''' <summary>
    ''' Works the same as CarregaGvCliente, but matches on the mobile number in txttelefonecelular;
    ''' Button5 triggers it.
    ''' </summary>
    Sub CarregaGvClienteTelefone()
        Dim cr As New Configuracoes
        Dim NumCupom As String
        NumCupom = txttelefonecelular.Text
        Try


            With gvClientes
                Dim IdLoja As String
                IdLoja = MDIprincipal.lblIdAdmin.Text
                .DataSource = cr.ConsultaClienteTelefoneCelular(NumCupom, IdLoja).WelroRenTbCliente
                .GridColor = Color.Green
                .CellBorderStyle = DataGridViewCellBorderStyle.None
                .BackgroundColor = Color.White
                .DefaultCellStyle.SelectionBackColor = Color.Green
                .DefaultCellStyle.SelectionForeColor = Color.Yellow
                .DefaultCellStyle.WrapMode = DataGridViewTriState.True
                .SelectionMode = DataGridViewSelectionMode.FullRowSelect
                .AllowUserToResizeColumns = False
                .RowsDefaultCellStyle.BackColor = Color.GreenYellow
                .AlternatingRowsDefaultCellStyle.BackColor = Color.Beige
                .Columns(0).Width = 100
                .Columns(0).HeaderText = "Id"
                .Columns(0).Visible = False
                .Columns(1).Width = 300
                .Columns(1).Visible = False
                .Columns(2).Width = 300
                .Columns(2).HeaderText = "Nome"

            End With
        Catch ex As Exception

        End Try
    End Sub

    Private Sub txttelefonecelular_MaskInputRejected(sender As Object, e As MaskInputRejectedEventArgs) Handles txttelefonecelular.MaskInputRejected

    End Sub

    Private Sub txttelefonecelular_ModifiedChanged(sender As Object, e As EventArgs) Handles txttelefonecelular.ModifiedChanged

    End Sub

    Private Sub txttelefonecelular_TextChanged(sender As Object, e As EventArgs) Handles txttelefonecelular.TextChanged

    End Sub



    Private Sub txttelefonefixo_MaskInputRejected(sender As Object, e As MaskInputRejectedEventArgs) Handles txttelefonefixo.MaskInputRejected

    End Sub

    Private Sub txttelefonefixo_TextChanged(sender As Object, e As EventArgs) Handles txttelefonefixo.TextChanged

    End Sub
    ''' <summary>
    ''' Works the same as CarregaGvCliente, but matches on the landline in txttelefonefixo; Button4
    ''' triggers it.
    ''' </summary>
    Sub CarregaGvClienteTelefoneFixo()
        Dim cr As New Configuracoes
        Dim NumCupom As String
        NumCupom = txttelefonefixo.Text
        Try


            With gvClientes
                Dim IdLoja As String
                IdLoja = MDIprincipal.lblIdAdmin.Text
                .DataSource = cr.ConsultaClienteTelefoneFixo(NumCupom, IdLoja).WelroRenTbCliente
                .GridColor = Color.Green
                .CellBorderStyle = DataGridViewCellBorderStyle.None
                .BackgroundColor = Color.White
                .DefaultCellStyle.SelectionBackColor = Color.Green
                .DefaultCellStyle.SelectionForeColor = Color.Yellow
                .DefaultCellStyle.WrapMode = DataGridViewTriState.True
                .SelectionMode = DataGridViewSelectionMode.FullRowSelect
                .AllowUserToResizeColumns = False
                .RowsDefaultCellStyle.BackColor = Color.GreenYellow
                .AlternatingRowsDefaultCellStyle.BackColor = Color.Beige
                .Columns(0).Width = 100
                .Columns(0).HeaderText = "Id"
                .Columns(0).Visible = False
                .Columns(1).Width = 300
                .Columns(1).Visible = False
                .Columns(2).Width = 300
                .Columns(2).HeaderText = "Nome"

            End With
        Catch ex As Exception

        End Try
    End Sub

    Private Sub txtCep_TextChanged(sender As Object, e As EventArgs) Handles txtCep.TextChanged

    End Sub

    Private Sub txtCep_LostFocus(sender As Object, e As EventArgs) Handles txtCep.LostFocus

    End Sub
    ''' <summary>
    ''' Calls the postal-code service synchronously, so the form blocks until it answers. There is
    ''' no Catch here, so network or XML errors reach the caller, and no value is returned.
    ''' </summary>
    Function BuscaCep(ByVal Cep As String) As String
        ' The response XML is loaded into a DataSet, and its "webservicecep" table supplies the
        ' address fields.
        Dim input As Stream
        Dim dados As DataSet
        Dim readxml As StreamReader
        ' The CEP text is sent as typed, so any hyphen or spaces in txtCep go into the query
        ' string.
        Dim req As WebRequest = WebRequest.Create("http://cep.republicavirtual.com.br/web_cep.php?cep=" & Cep & "&formato=xml")
        Dim resp As WebResponse = req.GetResponse()
        Try
            input = resp.GetResponseStream()
            readxml = New StreamReader(input)
            dados = New DataSet()
            dados.ReadXml(readxml)
        Finally
            ' The Nothing check covers a failure in GetResponseStream before the reader exists.
            If readxml IsNot Nothing Then readxml.Close()
            resp.Close()
        End Try
        ' Reads only row 0 and joins the street type and street name with one space. A missing
        ' table or column throws, and Button6_Click reports it.
        txtendereco.Text = dados.Tables("webservicecep").Rows(0).Item("tipo_logradouro").ToString & " " & dados.Tables("webservicecep").Rows(0).Item("logradouro").ToString
        txtbairro.Text = dados.Tables("webservicecep").Rows(0).Item("bairro").ToString
        txtcidade.Text = dados.Tables("webservicecep").Rows(0).Item("cidade").ToString
        txtuf.Text = dados.Tables("webservicecep").Rows(0).Item("uf").ToString
        ' LightCoral marks the fields that the lookup filled in.
        txtendereco.BackColor = Color.LightCoral
        txtendereco.ForeColor = Color.White
        txtbairro.BackColor = Color.LightCoral
        txtbairro.ForeColor = Color.White
        txtuf.BackColor = Color.LightCoral
        txtuf.ForeColor = Color.White
        txtcidade.BackColor = Color.LightCoral
        txtcidade.ForeColor = Color.White
        ' Each helper writes its cleaned text straight back into its own textbox. Their return
        ' values are never used.
        fnc_RetiraAcentos(txtcidade.Text)
        fnc_RetiraAcentosEnredeço(txtendereco.Text)
        fnc_RetiraAcentosBairro(txtbairro.Text)
    End Function
    ''' <summary>
    ''' The helpers set this to True when they replace any character and reset it at the start of
    ''' each call. After BuscaCep it reflects only the last helper, the one for bairro.
    ''' </summary>
    Dim resultadoACENTRO As Boolean = False
    ''' <summary>
    ''' Walks every character of s and compares it with each character of sA. On a match, every
    ''' occurrence in sC is replaced with the character at the same position in sB, using a
    ''' case-sensitive binary compare. The result goes into txtcidade rather than the return value.
    ''' </summary>
    Function fnc_RetiraAcentos(ByVal s)
        resultadoACENTRO = False
        Dim sA As Object
        Dim sB As Object
        Dim sC As String
        Dim i, x, iC, xC As Object

        sB = "ã"
        sA = "�"

        sC = s

        For x = 1 To Len(s)  ' Loop of the string
            For xC = 1 To Len(sA)  ' Select the letter which we change
                If Mid(s, x, 1) = Mid(sA, xC, 1) Then
                    sC = Replace(sC, Mid(sA, xC, 1), Mid(sB, xC, 1), 1, -1, vbBinaryCompare)
                    resultadoACENTRO = True
                End If
            Next xC  ' next check letter
        Next x
        txtcidade.Text = sC
    End Function
    ''' <summary>
    ''' Uses the same replacement loop as fnc_RetiraAcentos, but writes the result into txtendereco.
    ''' </summary>
    Function fnc_RetiraAcentosEnredeço(ByVal s)
        resultadoACENTRO = False
        Dim sA As Object
        Dim sB As Object
        Dim sC As String
        Dim i, x, iC, xC As Object

        sB = "ã"
        sA = "�"

        sC = s

        For x = 1 To Len(s)  ' Loop of the string
            For xC = 1 To Len(sA)  ' Select the letter which we change
                If Mid(s, x, 1) = Mid(sA, xC, 1) Then
                    sC = Replace(sC, Mid(sA, xC, 1), Mid(sB, xC, 1), 1, -1, vbBinaryCompare)
                    resultadoACENTRO = True
                End If
            Next xC  ' next check letter
        Next x
        txtendereco.Text = sC
    End Function
    ''' <summary>
    ''' Uses the same replacement loop as fnc_RetiraAcentos, but writes the result into txtbairro.
    ''' </summary>
    Function fnc_RetiraAcentosBairro(ByVal s)
        resultadoACENTRO = False
        Dim sA As Object
        Dim sB As Object
        Dim sC As String
        Dim i, x, iC, xC As Object

        sB = "ã"
        sA = "�"

        sC = s

        For x = 1 To Len(s)  ' Loop of the string
            For xC = 1 To Len(sA)  ' Select the letter which we change
                If Mid(s, x, 1) = Mid(sA, xC, 1) Then
                    sC = Replace(sC, Mid(sA, xC, 1), Mid(sB, xC, 1), 1, -1, vbBinaryCompare)
                    resultadoACENTRO = True
                End If
            Next xC  ' next check letter
        Next x
        txtbairro.Text = sC
    End Function
    Private Sub txttelefonefixo_LocationChanged(sender As Object, e As EventArgs) Handles txttelefonefixo.LocationChanged

    End Sub

    Private Sub txttelefonefixo_LostFocus(sender As Object, e As EventArgs) Handles txttelefonefixo.LostFocus

    End Sub

    Private Sub txttelefonecelular_LostFocus(sender As Object, e As EventArgs) Handles txttelefonecelular.LostFocus

    End Sub

    ''' <summary>
    ''' Searches by landline, highlights the name box and returns focus to it so a grid row can be
    ''' picked next.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        txtMensalista.BackColor = Color.GreenYellow
        txtMensalista.ForeColor = Color.White
        CarregaGvClienteTelefoneFixo()
        txtMensalista.Focus()
    End Sub

    ''' <summary>
    ''' Searches by mobile, with the same highlighting and focus as the landline search.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        txtMensalista.BackColor = Color.GreenYellow
        txtMensalista.ForeColor = Color.White
        CarregaGvClienteTelefone()
        txtMensalista.Focus()
    End Sub

    ''' <summary>
    ''' Any lookup failure shows one generic message, and fields already filled before the failure
    ''' keep their values.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Try
            BuscaCep(txtCep.Text)
        Catch ex As Exception
            MsgBox("Erro ao consultar o CEP", vbInformation, "Cadastro")
        End Try
        txtMensalista.Focus()
    End Sub

    Private Sub gvClientes_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles gvClientes.CellClick

    End Sub

    Private Sub gvClientes_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles gvClientes.CellDoubleClick

    End Sub

    ''' <summary>
    ''' Transfers the currently shown customer to FrmBalcao without saving anything, using the same
    ''' 10-character CPF rule as Cadastra.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        FrmBalcao.lblcliente.Text = txtMensalista.Text
        If txtcpf.Text = "NDA" Then
            FrmBalcao.txtCpf.Text = ""
        ElseIf txtcpf.Text.Length < 10 Then
            FrmBalcao.txtCpf.Text = ""
        Else
            FrmBalcao.txtCpf.Text = txtcpf.Text
        End If
        FrmBalcao.txtdelivery.Text = "Sim"
        FrmBalcao.txtendereco.Text = txtendereco.Text
        FrmBalcao.txtbairro.Text = txtbairro.Text
        FrmBalcao.txtcidade.Text = txtcidade.Text
        FrmBalcao.txtuf.Text = txtuf.Text
        FrmBalcao.txtreferencia.Text = txtreferencia.Text
        Me.Close()
        Me.Dispose()
    End Sub
End Class
