' Looks up a Brazilian postal code (CEP) through an XML web service, keeps the returned street,
' district, city and state in form fields, and shows the location in an embedded WebBrowser by
' navigating to a map search built from them. The button handler sets the order: BuscaCep must run
' first, because aparecenavegador reads the fields it fills. After parsing, three
' character-replacement routines rewrite the CEP text box, the street and the district. Before
' navigating, a browser-emulation registry value for this executable is written under the current
' user; if that fails, no map is shown.
Imports System.Net
Imports System.IO
Imports System.Text
Imports Microsoft.Win32


Public Class FrmMapa

    ''' <summary>
    ''' Holds the street type joined to the street name by a space; BuscaCep fills it,
    ''' fnc_RetiraAcentosEnredeço rewrites it, and the map query reads it.
    ''' </summary>
    Dim endereço As String
    Dim bairro As String
    Dim uf As String
    Dim cidade As String
    ''' <summary>
    ''' Each replacement routine sets this False at its start and True on any replacement, so after
    ''' BuscaCep it reflects only the last call, the district.
    ''' </summary>
    Dim resultadoACENTRO As Boolean

    ''' <summary>
    ''' Any exception from the request or parsing, including a missing table or row, skips the map
    ''' and is shown in a message box.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Try
            BuscaCep(txtcep.Text)
            aparecenavegador()
        Catch ex As Exception
            MessageBox.Show(ex.Message.ToString(), "Não foi possível consultar o CEP")
        End Try
    End Sub

    ''' <summary>
    ''' Consulta o CEP no webservice e preenche endereço, bairro, cidade e uf
    ''' </summary> 
    Public Function BuscaCep(ByVal Cep As String) As String
        Dim MyReq As WebRequest
        Dim MyRes As WebResponse
        Dim MyStream As StreamReader
        Dim RetornoDataSet As DataSet

        'seta na Requisição o Endereço do WebServices  
        MyReq = WebRequest.Create("http://cep.republicavirtual.com.br/web_cep.php?cep=" & Cep & "&formato=xml")
        'retorna resposta do webservice
        MyRes = MyReq.GetResponse
        ' The nested Try/Finally closes the reader before the response, and still closes the
        ' response if the reader cannot be created.
        Try
            'recebe Resposta em Stream
            MyStream = New StreamReader(MyRes.GetResponseStream)
            Try
                'Carrega Stream para a DataSet 
                RetornoDataSet = New DataSet
                ' ReadXml builds tables from the element names; the code below expects a table
                ' named webservicecep with at least one row.
                RetornoDataSet.ReadXml(MyStream)
            Finally
                MyStream.Close()
            End Try
        Finally
            MyRes.Close()
        End Try

        ' Only row 0 is read, and a missing table or row throws here to the caller. ToString turns
        ' a DBNull column into an empty string.
        endereço = RetornoDataSet.Tables.Item("webservicecep").Rows.Item(0).Item("tipo_logradouro").ToString & " " & RetornoDataSet.Tables.Item("webservicecep").Rows.Item(0).Item("logradouro").ToString
        bairro = RetornoDataSet.Tables.Item("webservicecep").Rows.Item(0).Item("bairro").ToString
        cidade = RetornoDataSet.Tables.Item("webservicecep").Rows.Item(0).Item("cidade").ToString
        uf = RetornoDataSet.Tables.Item("webservicecep").Rows.Item(0).Item("uf").ToString

        ' The Cep argument, not the text box, is processed, and the result overwrites txtcep.Text.
        fnc_RetiraAcentos(Cep)
        fnc_RetiraAcentosEnredeço(endereço)
        fnc_RetiraAcentosBairro(bairro)
    End Function


    ''' <summary>
    ''' tira os acentros do cep
    ''' </summary> 
    Public Function fnc_RetiraAcentos(ByVal s)
        resultadoACENTRO = False
        Dim i
        Dim j

        Dim strComAcentos = "ã"
        Dim strSemAcentos = "�"

        Dim funcao As String

        funcao = s
        ' Each character of s is checked against each character of strSemAcentos; on a match,
        ' every occurrence in the working copy is replaced by the character at the same position j
        ' in strComAcentos, so the two strings must stay the same length.
        For i = 1 To Len(s)
            For j = 1 To Len(strSemAcentos)
                If Mid(s, i, 1) = Mid(strSemAcentos, j, 1) Then
                    'aqui troca qualquer acento, onde houver, por uma letra equivalente
                    funcao = Replace(funcao, Mid(strSemAcentos, j, 1), Mid(strComAcentos, j, 1))
                    resultadoACENTRO = True
                End If
            Next j
        Next i
        ' aparecenavegador reads the CEP from this text box, so the map query uses this result.
        txtcep.Text = funcao

    End Function


    ''' <summary>
    ''' tira os acentos do endereço
    ''' </summary> 
    Public Function fnc_RetiraAcentosEnredeço(ByVal s)
        resultadoACENTRO = False
        Dim i
        Dim j

        Dim strComAcentos = "ã"
        Dim strSemAcentos = "�"

        Dim funcao As String

        funcao = s
        For i = 1 To Len(s)
            For j = 1 To Len(strSemAcentos)
                If Mid(s, i, 1) = Mid(strSemAcentos, j, 1) Then
                    'aqui troca qualquer acento, onde houver, por uma letra equivalente
                    funcao = Replace(funcao, Mid(strSemAcentos, j, 1), Mid(strComAcentos, j, 1))
                    resultadoACENTRO = True
                End If
            Next j
        Next i
        ' The field is overwritten, so the map query uses the replaced text.
        endereço = funcao

    End Function


    ''' <summary>
    ''' tira os acentros do bairro
    ''' </summary> 
    Public Function fnc_RetiraAcentosBairro(ByVal s)
        resultadoACENTRO = False
        Dim i
        Dim j

        Dim strComAcentos = "ã"
        Dim strSemAcentos = "�"

        Dim funcao As String

        funcao = s
        For i = 1 To Len(s)
            For j = 1 To Len(strSemAcentos)
                If Mid(s, i, 1) = Mid(strSemAcentos, j, 1) Then
                    'aqui troca qualquer acento, onde houver, por uma letra equivalente
                    funcao = Replace(funcao, Mid(strSemAcentos, j, 1), Mid(strComAcentos, j, 1))
                    resultadoACENTRO = True
                End If
            Next j
        Next i
        ' Only the field changes; the map query below does not include the district.
        bairro = funcao

    End Function


    ''' <summary>
    ''' verifica o navegador usado
    ''' </summary> 
    Private Function VerificaNavegador() As Boolean
        Try
            Dim versao As Integer
            ' A temporary WebBrowser is created only to read the installed engine's major version.
            Using wb As New WebBrowser()
                versao = wb.Version.Major
            End Using

            Dim v As Integer

            ' Maps the major version to the DWORD written below: for example, 10 gives 10001, any
            ' version of 11 or higher gives 11001, and anything below 8 gives 7000.
            If versao >= 11 Then
                v = 11001
            ElseIf versao = 10 Then
                v = 10001
            ElseIf versao = 9 Then
                v = 9999
            ElseIf versao = 8 Then
                v = 8888
            Else
                v = 7000
            End If

            Dim reg As RegistryKey
            ' CreateSubKey opens the key or creates it, and the value is named after this
            ' process's executable, so the setting applies to this program only.
            reg = Registry.CurrentUser.CreateSubKey("SOFTWARE\Microsoft\Internet Explorer\Main\FeatureControl\FEATURE_BROWSER_EMULATION")
            reg.SetValue(Process.GetCurrentProcess().ProcessName + ".exe", v, RegistryValueKind.DWord)
            reg.Close()

            Return True
        Catch ex As Exception
            ' Any failure, such as denied registry access, makes the caller show the
            ' incompatibility message instead of the map.
            Return False
        End Try
    End Function


    ''' <summary>
    ''' Exibe o Navegado para visualiisar o mapa
    ''' </summary> 
    Public Sub aparecenavegador()
        If VerificaNavegador() Then
            Try

                Dim endereco As String = String.Empty
                Dim cep As String = String.Empty
                Dim estado As String = String.Empty
                ' This local shadows the field of the same name, hence Me.cidade below.
                Dim cidade As String = String.Empty

                Dim auxstring As New StringBuilder
                auxstring.Append("http://maps.google.com/maps?q=")


                ' Each non-empty part has spaces turned into + and is followed by ",+"; VB
                ' compares Nothing as equal to String.Empty, so unset fields are skipped. Example:
                ' street "Rua A", CEP "123", uf "SP" and city "Campinas" give
                ' q=Rua+A,+123,+SP,+Campinas.
                If endereço <> String.Empty Then
                    endereco = endereço.Replace(" ", "+")
                    auxstring.Append(endereco + ",+")
                End If

                If txtcep.Text <> String.Empty Then
                    cep = txtcep.Text.Replace(" ", "+")
                    auxstring.Append(cep + ",+")
                End If

                If uf <> String.Empty Then
                    estado = uf.Replace(" ", "+")
                    auxstring.Append(estado + ",+")
                End If

                If Me.cidade <> String.Empty Then
                    cidade = Me.cidade.Replace(" ", "+")
                    auxstring.Append(cidade)
                End If

                webb1.Navigate(auxstring.ToString())
            Catch ex As Exception
                MessageBox.Show(ex.Message.ToString(), "Não foi possível obter o Mapa")
            End Try
        Else
            MessageBox.Show("O Naveador usado é Incompatível", "Aviso")
        End If
    End Sub
End Class
