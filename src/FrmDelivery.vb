' Looks up a delivery customer by the typed phone number, fills the customer boxes from the lookup
' object, highlights them and shows the address on a map in the embedded browser. ACHACLIENTE
' drives the flow: on a hit it calls carregaCorTextbox and then aparecenavegador, which runs
' VerificaNavegador before building the map query. On a miss it offers to open the registration
' form or clears the boxes. Button1 is enabled only after a successful lookup.
Imports System.Text
Imports Microsoft.Win32
Public Class FrmDelivery

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ACHACLIENTE()
    End Sub

    ''' <summary>
    ''' One Configuracoes instance does the search, and the results are read from its g-prefixed
    ''' properties afterwards, so the search must run first.
    ''' </summary>
    Public Sub ACHACLIENTE()
        Dim cidadeescolhida, referenciaescolhida As String
        Dim telefoneComercial As String = txttelefonecomercial.Text
        Dim logradouro, bairro, cidade, referencia, complemento, Idnumero, uf, cep, cpf As String
        Dim achou As Boolean

        Dim cfg As New Configuracoes
        ' Only parentheses and hyphens are removed and spaces stay, so "(11)98765-4321" becomes
        ' "11987654321".
        telefoneComercial = Replace(telefoneComercial, "(", "")
        telefoneComercial = Replace(telefoneComercial, ")", "")
        telefoneComercial = Replace(telefoneComercial, "-", "")
        Try

            ' The third character picks the search: "11987654321" has "9" and uses the cellphone
            ' search, while "1133334444" has "3" and uses the other one.
            Select Case Mid(telefoneComercial, 3, 1)
                Case "9"
                    achou = cfg.BuscaClienteCardapioCelular(telefoneComercial)
                Case Else
                    achou = cfg.BuscaClienteCardapio(telefoneComercial)
            End Select

            If achou = True Then

                cidadeescolhida = cfg.gnome
                logradouro = cfg.gendereco
                bairro = cfg.gbairro
                cidade = cfg.gcidade
                referencia = cfg.greferencia
                Idnumero = cfg.gIdNumeroClientePedido
                uf = cfg.guf
                cep = cfg.gcep
                cpf = cfg.gCpf

                txtnome.Text = cidadeescolhida
                txtendereco.Text = logradouro
                txtbairro.Text = bairro
                txtcidade.Text = cidade
                txtreferencia.Text = referencia
                referenciaescolhida = referencia
                txtCodCliente.Text = Idnumero
                txtuf.Text = uf
                txtCep.Text = cep
                txtcpf.Text = cpf

                ' These run after the boxes are filled because the map query is built from
                ' txtendereco, txtcidade, txtuf and txtCep.
                carregaCorTextbox()
                aparecenavegador()

                Button1.Enabled = True
            Else
                ' Accepting copies the phone text as typed, with its formatting, into FrmCliente's
                ' cellphone or business box by the same third-character rule. This form's boxes
                ' and Button1 are left unchanged.
                If MsgBox("Cliente Não Cadastrado,Deseja Cadastrar ?", vbYesNo, "Cadastro") = vbYes Then

                    FrmCliente.Show()
                    Select Case Mid(telefoneComercial, 3, 1)
                        Case "9"
                            FrmCliente.txttelefonecelular.Text = txttelefonecomercial.Text
                        Case Else
                            FrmCliente.txttelefonecomercial.Text = txttelefonecomercial.Text
                    End Select

                Else
                    ' All customer fields are cleared, including the code, state, postcode and
                    ' tax id boxes.
                    txtnome.Text = ""
                    txtendereco.Text = ""
                    txtbairro.Text = ""
                    txtcidade.Text = ""
                    txtreferencia.Text = ""
                    txtCodCliente.Text = ""
                    txtuf.Text = ""
                    txtCep.Text = ""
                    txtcpf.Text = ""
                    Button1.Enabled = False
                    Exit Sub
                End If

            End If
        Catch ex As Exception
            ' Any exception from the search or from filling the boxes ends here with a message,
            ' and nothing is cleared.
            MessageBox.Show(ex.Message.ToString, "Não foi possível buscar o Cliente")
        End Try
    End Sub

    ''' <summary>
    ''' Returns True only if reading the version and writing the registry value both succeed. Any
    ''' exception gives False, which aparecenavegador reports as an incompatible browser.
    ''' </summary>
    Private Function VerificaNavegador() As Boolean
        Try
            Dim ieVersion As Integer

            Using ieAvailability As New WebBrowser
                ieVersion = ieAvailability.Version.Major
            End Using
            Dim value As Integer
            ' Each major version maps to a fixed value: 11 or higher gives 11001, and anything
            ' below 8 gives 7000.
            If ieVersion >= 11 Then
                value = 11001
            ElseIf ieVersion = 10 Then
                value = 10001
            ElseIf ieVersion = 9 Then
                value = 9999
            ElseIf ieVersion = 8 Then
                value = 8888
            Else
                value = 7000
            End If
            Dim localKey As RegistryKey = Registry.CurrentUser.CreateSubKey("SOFTWARE\Microsoft\Internet Explorer\Main\FeatureControl\FEATURE_BROWSER_EMULATION")
            ' The value is named after this process's executable, for example "App.exe" for a
            ' process named "App".
            Dim subKey As String = Diagnostics.Process.GetCurrentProcess.ProcessName & ".exe"
            localKey.SetValue(subKey, value, RegistryValueKind.DWord)
            localKey.Close()
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    Public Sub aparecenavegador()

        If VerificaNavegador() = True Then
            Try
                ''''''''''Navegador codigo
                Dim _LOGRADOURO As String = String.Empty
                Dim _CIDADE As String = String.Empty
                Dim _UF As String = String.Empty
                Dim _CEP As String = String.Empty

                Dim StringBuilder As New System.Text.StringBuilder

                ' Street, city and state have spaces turned into "+" and are each followed by
                ' ",+". The postcode goes last, unchanged, and bairro is never used. For example,
                ' street "A B" and state "C" with no city or postcode give the query "A+B,+C,+".
                StringBuilder.Append("http://maps.google.com/maps?q=")

                If txtendereco.Text <> String.Empty Then
                    _LOGRADOURO = txtendereco.Text.Replace(" ", "+")
                    StringBuilder.Append(_LOGRADOURO + ",+")
                End If

                If txtcidade.Text <> String.Empty Then
                    _CIDADE = txtcidade.Text.Replace(" ", "+")
                    StringBuilder.Append(_CIDADE + ",+")
                End If

                If txtuf.Text <> String.Empty Then
                    _UF = txtuf.Text.Replace(" ", "+")
                    StringBuilder.Append(_UF + ",+")
                End If

                If txtCep.Text <> String.Empty Then
                    _CEP = txtCep.Text.ToString
                    StringBuilder.Append(_CEP)
                End If

                webb1.Navigate(StringBuilder.ToString)
            Catch ex As Exception
                MessageBox.Show(ex.Message.ToString, "Não foi possível obter o Mapa")
            End Try
        Else
            MessageBox.Show("O Naveador usado é Incompatível", "Aviso")
        End If
    End Sub

    ''' <summary>
    ''' Only the name, street, bairro, city and reference boxes are coloured. The code, state,
    ''' postcode and tax id boxes keep their colours.
    ''' </summary>
    Public Sub carregaCorTextbox()

        txtnome.BackColor = Color.LightCoral
        txtnome.ForeColor = Color.White

        txtendereco.BackColor = Color.LightCoral
        txtendereco.ForeColor = Color.White

        txtbairro.BackColor = Color.LightCoral
        txtbairro.ForeColor = Color.White

        txtcidade.BackColor = Color.LightCoral
        txtcidade.ForeColor = Color.White

        txtreferencia.BackColor = Color.LightCoral
        txtreferencia.ForeColor = Color.White

    End Sub

    ''' <summary>
    ''' Opens the customer query form without passing it any data.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        FrmConsultaClientes.Show()
    End Sub

    Private Sub Label17_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub txtvalorPago_TextChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

    End Sub
End Class
