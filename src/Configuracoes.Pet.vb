Imports System.Data.SqlClient

Partial Public Class Configuracoes

    ''' <summary>
    ''' CarregaDescricaoAgendaVeterinario writes these four fields from one appointment row, turning
    ''' a DBNull column into "" through ToString. When the IdNumero is not found or the query fails,
    ''' all four keep the values of the last appointment loaded, so read them only after a True
    ''' return.
    ''' </summary>
    Public gdescricaoAgendaVeterinario As String
    Public gatendenteAgendaVeterinario As String
    Public gpetAgendaVeterinario As String
    Public gracaAgendaVeterinario As String

#Region "Login"
    ''' <summary>
    ''' True when the login and password belong to a user of the company with this CNPJ. Fills
    ''' glogin, gsenha, gnivel, Gidadmin, GCaixaResp (the user's IdNumero, the IdResp of his
    ''' registers) and gStatusCaixa (FlgStatusCaixa of his last register, "True" when he has none).
    ''' The CNPJ is compared by its digits only, so "12.345.678/0001-90" and "12345678000190" match.
    ''' </summary>
    Public Function LocalizarLogin(ByVal Login As String, ByVal Senha As String, ByVal cnpj As String) As Boolean
        ' The connection is opened before the Try, so a failure to connect reaches the caller as
        ' an exception and not as False. Only errors after this point end in the Catch that
        ' returns False.
        Dim cn As New SqlConnection(dados)
        cn.Open()
        Try
            ' The join ties the user to the company row with the same IdAdmin, so a login that
            ' exists only under another company finds no row. REPLACE takes dots, the slash and
            ' the dash out of the stored CNPJ so it can be compared with the cleaned parameter.
            sql = "SELECT u.IdNumero, u.Login, u.senha, u.nivel, u.IdAdmin FROM WelroRentbUser u INNER JOIN WelroRentbEmpresa e ON e.IdAdmin=u.IdAdmin" &
                " WHERE u.Login=@Login AND u.senha=@senha AND REPLACE(REPLACE(REPLACE(e.cnpj,'.',''),'/',''),'-','')=@cnpj"
            Dim cmd As New SqlCommand(sql, cn)
            cmd.Parameters.AddWithValue("@Login", Login)
            cmd.Parameters.AddWithValue("@senha", Senha)
            ' The same three characters are stripped on this side. Any other character, such as a
            ' space, stays, so "12 345 678/0001-90" will not match. A Nothing cnpj throws on
            ' Replace inside the Try and ends as False.
            cmd.Parameters.AddWithValue("@cnpj", cnpj.Replace(".", "").Replace("/", "").Replace("-", ""))
            Dim reader As SqlDataReader = cmd.ExecuteReader
            ' The server compares text without case, so the password is compared again here with
            ' its case.
            If Not (reader.Read AndAlso reader("senha").ToString = Senha) Then
                Return False
            End If
            ' The shared fields are written only after the password check has passed, so a failed
            ' login leaves the previous user's values in place.
            glogin = reader("Login").ToString
            gsenha = reader("senha").ToString
            gnivel = reader("nivel").ToString
            Gidadmin = reader("IdAdmin").ToString
            ' GCaixaResp holds the user's IdNumero as text, and the register query below uses it
            ' as IdResp.
            GCaixaResp = reader("IdNumero").ToString
            ' This reader has to be closed before the second ExecuteReader on the same connection.
            ' Without MultipleActiveResultSets in the connection string, SqlClient refuses a
            ' second reader while the first is still open.
            reader.Close()

            ' The rows come newest first and only the first is read. For registers with IdNumero
            ' 3, 7 and 12, the status of 12 is used.
            sql = "SELECT FlgStatusCaixa FROM WelroRentbNomeCaixa WHERE IdResp=@IdResp AND IdAdmin=@IdAdmin ORDER BY IdNumero DESC"
            Dim caixa As New SqlCommand(sql, cn)
            caixa.Parameters.AddWithValue("@IdResp", GCaixaResp)
            caixa.Parameters.AddWithValue("@IdAdmin", Gidadmin)
            reader = caixa.ExecuteReader
            gStatusCaixa = "True"
            If reader.Read Then
                ' ToString turns a DBNull FlgStatusCaixa into "", which callers will see as
                ' different from "True".
                gStatusCaixa = reader("FlgStatusCaixa").ToString
            End If
            Return True
        Catch ex As Exception
            ' If the register query throws, False is returned even though glogin, gsenha, gnivel,
            ' Gidadmin and GCaixaResp already hold this user's values.
            Return False
        Finally
            cn.Close()
            cn.Dispose()
            cn = Nothing
        End Try
    End Function

    ''' <summary>
    ''' Keeps the id of the logged-in client (the IdAdmin) in IdClientePublico.
    ''' </summary>
    Public Function GravaIDCliente(ByVal IdAdmin As String) As Boolean
        ' IdClientePublico is replaced on every call without any check on the value, so the result
        ' is always True.
        IdClientePublico = IdAdmin
        Return True
    End Function

    ''' <summary>
    ''' Loads the register responsible: GRespUsuario and gRespCodigoUsuario from the user, and
    ''' GRespNomeCaixa and GRespNumeroCaixa from his last register, which stay as they were when he
    ''' has none. True when the user exists.
    ''' </summary>
    Public Function LocalizaRepCaixa(ByVal IdResp As Integer, ByVal IdAdmin As String) As Boolean
        Dim cn As New SqlConnection(dados)
        cn.Open()
        Try
            ' Both IdNumero and IdAdmin must match, so a user id that belongs to another admin
            ' gives False.
            sql = "SELECT IdNumero, Login FROM WelroRentbUser WHERE IdNumero=@IdResp AND IdAdmin=@IdAdmin"
            Dim cmd As New SqlCommand(sql, cn)
            cmd.Parameters.AddWithValue("@IdResp", IdResp)
            cmd.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim reader As SqlDataReader = cmd.ExecuteReader
            If Not reader.Read Then
                ' When this returns, none of the four fields has been touched. They still describe
                ' whichever responsible was loaded before.
                Return False
            End If
            GRespUsuario = reader("Login").ToString
            gRespCodigoUsuario = reader("IdNumero").ToString
            ' Closed for the same reason as in LocalizarLogin, because the register command below
            ' shares this connection.
            reader.Close()

            sql = "SELECT IdNumero, NomeCaixa FROM WelroRentbNomeCaixa WHERE IdResp=@IdResp AND IdAdmin=@IdAdmin ORDER BY IdNumero DESC"
            Dim caixa As New SqlCommand(sql, cn)
            ' The register search uses the IdResp argument and not the text in gRespCodigoUsuario.
            ' Once the user row has been found, both hold the same number.
            caixa.Parameters.AddWithValue("@IdResp", IdResp)
            caixa.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            reader = caixa.ExecuteReader
            ' When this user has no register, GRespUsuario and gRespCodigoUsuario already describe
            ' him while GRespNomeCaixa and GRespNumeroCaixa still describe the previous
            ' responsible. Callers that show both should clear the register fields first.
            If reader.Read Then
                GRespNomeCaixa = reader("NomeCaixa").ToString
                GRespNumeroCaixa = reader("IdNumero").ToString
            End If
            ' True depends only on the user row. Having no register does not change the result.
            Return True
        Catch ex As Exception
            Return False
        Finally
            cn.Close()
            cn.Dispose()
            cn = Nothing
        End Try
    End Function

    ''' <summary>
    ''' Loads the version recorded for the system into GversaoSistema.
    ''' </summary>
    Public Function VerificaVersao(ByVal Sistema As String) As Boolean
        Dim cn As New SqlConnection(dados)
        cn.Open()
        Try
            ' Sistema is matched exactly. If several rows share it, there is no ORDER BY, so the
            ' row that is read is whichever the server returns first.
            sql = "SELECT Versao FROM WelroRentbVersao WHERE Sistema=@Sistema"
            Dim cmd As New SqlCommand(sql, cn)
            cmd.Parameters.AddWithValue("@Sistema", Sistema)
            Dim reader As SqlDataReader = cmd.ExecuteReader
            If reader.Read Then
                GversaoSistema = reader("Versao").ToString
                Return True
            End If
            ' GversaoSistema keeps its old value on this path and on the error path, so False
            ' tells the caller not to trust it.
            Return False
        Catch ex As Exception
            Return False
        Finally
            cn.Close()
            cn.Dispose()
            cn = Nothing
        End Try
    End Function
#End Region

#Region "Caixa"
    ''' <summary>
    ''' Sangria rows of one day, in the order FrmFechamentoCaixaDiario reads them: cells 7, 8 and 9
    ''' are cash, debit and credit. data is the day as text in the current culture.
    ''' </summary>
    Public Function CarregaSangria(ByVal data As String, ByVal IdAdmin As String) As DsSangriaCaixa
        Dim ds As New DsSangriaCaixa
        Dim cn As New SqlConnection(dados)
        cn.Open()
        Try
            ' Data is compared with =, unlike the day range in AgendaVeterinario. A stored value
            ' matches only if it equals the parsed value exactly, and CDate of a text with only a
            ' day gives midnight. Rows are listed by rising IdNumero.
            sql = "SELECT IdNumero, NomeCaixa, IdCaixa, Valor, IdResp, Data, IdAdmin, Dinheiro, Debito, Credito, Hora, Usuario FROM WelroRentbSangriaCaixa WHERE IdAdmin=@IdAdmin AND Data=@Data ORDER BY IdNumero"
            Dim cm As New SqlCommand(sql, cn)
            ' CDate reads the text in the current culture. Text it cannot read throws inside the
            ' Try, and the empty Catch lets the function end with Nothing, so the caller gets no
            ' data set at all rather than an empty one.
            cm.Parameters.AddWithValue("@Data", CDate(data))
            cm.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim da As New SqlDataAdapter(cm)
            da.Fill(ds.WelroRenTbSangriaCaixa)
            Return ds
        Catch ex As Exception

        Finally
            cn.Close()
            cn.Dispose()
            cn = Nothing
        End Try
    End Function

    ''' <summary>
    ''' Each call inserts one withdrawal row. Valor and the three split amounts are stored exactly
    ''' as given, with no sum computed here. True means the insert ran. On any error the empty Catch
    ''' falls through to the Boolean default, False.
    ''' </summary>
    Public Function CadastroSangria(ByVal NomeCaixa As String, ByVal IdCaixa As String, ByVal Valor As Decimal, ByVal IdResp As String, ByVal Data As Date, ByVal IdAdmin As Integer,
                                    ByVal Dinheiro As Decimal, ByVal Debito As Decimal, ByVal Credito As Decimal, ByVal Hora As String, ByVal Usuario As String) As Boolean
        Dim cn As New SqlConnection(dados)
        cn.Open()
        Try
            sql = "Insert INTO WelroRentbSangriaCaixa(NomeCaixa,IdCaixa,Valor,IdResp,Data,IdAdmin,Dinheiro,Debito,Credito,Hora,Usuario)" &
                "values(@NomeCaixa,@IdCaixa,@Valor,@IdResp,@Data,@IdAdmin,@Dinheiro,@Debito,@Credito,@Hora,@Usuario)"
            Dim cm As New SqlCommand(sql, cn)
            cm.Parameters.AddWithValue("@NomeCaixa", NomeCaixa)
            cm.Parameters.AddWithValue("@IdCaixa", IdCaixa)
            cm.Parameters.AddWithValue("@Valor", Valor)
            cm.Parameters.AddWithValue("@IdResp", IdResp)
            ' Data is a Date here. The text that CarregaSangria parses must give the same value
            ' for the row to be found later.
            cm.Parameters.AddWithValue("@Data", Data)
            cm.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            cm.Parameters.AddWithValue("@Dinheiro", Dinheiro)
            cm.Parameters.AddWithValue("@Debito", Debito)
            cm.Parameters.AddWithValue("@Credito", Credito)
            cm.Parameters.AddWithValue("@Hora", Hora)
            cm.Parameters.AddWithValue("@Usuario", Usuario)
            cm.ExecuteNonQuery()
            Return True
        Catch ex As Exception

        Finally
            cn.Close()
            cn.Dispose()
            cn = Nothing
        End Try
    End Function
#End Region

#Region "Validação CPF / CNPJ"
    ''' <summary>
    ''' Checks the two CPF check digits. Only the digits of the text count, so masks are ignored;
    ''' eleven equal digits are refused.
    ''' </summary>
    Public Function ValidaCPF(ByVal CPF As String) As Boolean
        ' Only characters for which Char.IsDigit is true are kept, so "123.456.789-09" becomes
        ' "12345678909". A Nothing CPF throws from Where.
        Dim n As String = New String(CPF.Where(Function(c) Char.IsDigit(c)).ToArray)
        ' OrElse stops after the length test, so n(0) is never read on an empty string.
        ' "11111111111" is refused here even though the arithmetic would accept it: 54 Mod 11 = 10
        ' gives 1, and 65 Mod 11 = 10 gives 1 again.
        If n.Length <> 11 OrElse n = New String(n(0), 11) Then Return False
        ' Worked example for "12345678909". The first sum is 1×10+2×9+…+9×2 = 210, and 210 Mod 11
        ' = 1 gives 0, which equals n(9). The second sum adds that 0 with weight 2: 1×11+…+9×3+0×2
        ' = 255, and 255 Mod 11 = 2 gives 9, which equals n(10).
        Return DigitoVerificador(n, {10, 9, 8, 7, 6, 5, 4, 3, 2}) = Val(n(9)) AndAlso
            DigitoVerificador(n, {11, 10, 9, 8, 7, 6, 5, 4, 3, 2}) = Val(n(10))
    End Function

    ''' <summary>
    ''' Checks the two CNPJ check digits, in the same way as ValidaCPF.
    ''' </summary>
    Public Function ValidaCNPJ(ByVal CNPJ As String) As Boolean
        Dim n As String = New String(CNPJ.Where(Function(c) Char.IsDigit(c)).ToArray)
        ' A CNPJ needs exactly fourteen digits, and fourteen copies of one digit are refused
        ' before any arithmetic.
        If n.Length <> 14 OrElse n = New String(n(0), 14) Then Return False
        ' The first check digit is computed over twelve digits with weights 5 to 2 and then 9 to
        ' 2. The second uses thirteen weights, so it covers the first check digit as well.
        Return DigitoVerificador(n, {5, 4, 3, 2, 9, 8, 7, 6, 5, 4, 3, 2}) = Val(n(12)) AndAlso
            DigitoVerificador(n, {6, 5, 4, 3, 2, 9, 8, 7, 6, 5, 4, 3, 2}) = Val(n(13))
    End Function

    ''' <summary>
    ''' Modulo 11 digit over the first pesos.Length digits: a remainder below 2 gives 0.
    ''' </summary>
    Private Function DigitoVerificador(ByVal numero As String, ByVal pesos() As Integer) As Integer
        ' soma starts at the Integer default of 0. Thirteen nines times weights of at most 9 stay
        ' far below the Integer limit.
        Dim soma As Integer
        For i As Integer = 0 To pesos.Length - 1
            ' Val of a digit character gives its number, and only the first pesos.Length
            ' characters are read. That is why one function can serve both check digits.
            soma += Val(numero(i)) * pesos(i)
        Next
        ' A remainder of 0 or 1 would give 11 or 10, which are not single digits, so both map to
        ' 0. For example, a sum of 210 leaves 1 and gives 0, while 255 leaves 2 and gives 9.
        If soma Mod 11 < 2 Then Return 0
        Return 11 - soma Mod 11
    End Function
#End Region

#Region "Relatórios de estoque"
    ''' <summary>
    ''' Search bar of the main window: name, quantity, price and barcode of active products whose
    ''' name contains the text. loja is not used here, as in CarregaESTOQUELojaExterna.
    ''' </summary>
    Function CarregaProdutoLojaExterna(ByVal NomeProduto As String, ByVal loja As String, ByVal IdAdmin As String) As dsBuscaProdutosExterno
        Dim ds As New dsBuscaProdutosExterno
        Dim conn As New SqlConnection(dados)
        conn.Open()
        Try
            ' The % on both sides finds the text anywhere in the name, so "bola" matches "Bola
            ' azul" and "Kit bola" alike. An empty text lists every active product of the admin.
            sql = "Select NomeProduto, Quantidade, PrecoVenda, CodigoBarras from WelroRenVwEstoqueProdutosJuntos" &
                " WHERE (NomeProduto like '%' + @NomeProduto + '%') And Status='Sim' and IdAdmin=@IdAdmin order by NomeProduto asc"
            Dim cmd As New SqlCommand(sql, conn)
            cmd.Parameters.AddWithValue("@NomeProduto", NomeProduto)
            cmd.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim da As New SqlDataAdapter(cmd)
            da.Fill(ds.WelroRenVwEstoqueProdutosJuntos)
            Return ds
        Catch ex As Exception
        Finally
            conn.Close()
            conn.Dispose()
            conn = Nothing
        End Try
    End Function

    ''' <summary>
    ''' Stores of the admin for the store combo (Loja shown, Endereco as value).
    ''' </summary>
    Function CarregaComboLojaExterna(ByVal IdAdmin As String) As DsLojaExterna
        Dim ds As New DsLojaExterna
        Dim conn As New SqlConnection(dados)
        conn.Open()
        Try
            ' The rows come sorted by Loja, so the combo shows stores alphabetically, whatever
            ' their IdNumero.
            sql = "Select IdNumero, Loja, Endereco from WelroRentbLojaExterna WHERE IdAdmin=@IdAdmin order by Loja asc"
            Dim cmd As New SqlCommand(sql, conn)
            cmd.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim da As New SqlDataAdapter(cmd)
            da.Fill(ds.WelroRenTbLojaExterna)
            Return ds
        Catch ex As Exception
        Finally
            conn.Close()
            conn.Dispose()
            conn = Nothing
        End Try
    End Function

    ''' <summary>
    ''' Active products with quantity and prices; SubTotalCusto and SubTotalVenda are left empty
    ''' for the screen, which writes quantity × price into them.
    ''' </summary>
    Function NovoRelatorioTotalQuantidade(ByVal IdAdmin As String) As DsEstoqueReposicao
        Dim ds As New DsEstoqueReposicao
        Dim conn As New SqlConnection(dados)
        conn.Open()
        Try
            sql = "Select NomeProduto, Quantidade, PrecoCusto, PrecoVenda, PrecoPromocao from WelroRenVwEstoqueProdutosJuntos WHERE IdAdmin=@IdAdmin and Status='Sim' order by NomeProduto asc"
            Dim cmd As New SqlCommand(sql, conn)
            cmd.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim da As New SqlDataAdapter(cmd)
            da.Fill(ds.WelroRenVwEstoqueProdutosJuntos)
            ' Columns are added after Fill, so they come last, at index 5 and 6, and hold DBNull
            ' in every row until the screen writes them. Each call builds a new data set, so the
            ' names never clash with an earlier Add.
            ds.WelroRenVwEstoqueProdutosJuntos.Columns.Add("SubTotalCusto", GetType(Decimal))
            ds.WelroRenVwEstoqueProdutosJuntos.Columns.Add("SubTotalVenda", GetType(Decimal))
            Return ds
        Catch ex As Exception
        Finally
            conn.Close()
            conn.Dispose()
            conn = Nothing
        End Try
    End Function

    ''' <summary>
    ''' Active products, lowest quantity first, so the ones to restock head the list.
    ''' </summary>
    Function NovoRelatorioReposicao(ByVal IdAdmin As String) As DsEstoqueReposicao
        Dim ds As New DsEstoqueReposicao
        Dim conn As New SqlConnection(dados)
        conn.Open()
        Try
            ' Products with the same quantity are ordered by name, so two items at 0 appear
            ' alphabetically at the top.
            sql = "Select NomeProduto, Quantidade, Categoria, CodigoBarras, PrecoVenda from WelroRenVwEstoqueProdutosJuntos WHERE IdAdmin=@IdAdmin and Status='Sim' order by Quantidade asc, NomeProduto asc"
            Dim cmd As New SqlCommand(sql, conn)
            cmd.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim da As New SqlDataAdapter(cmd)
            da.Fill(ds.WelroRenVwEstoqueProdutosJuntos)
            Return ds
        Catch ex As Exception
        Finally
            conn.Close()
            conn.Dispose()
            conn = Nothing
        End Try
    End Function

    ''' <summary>
    ''' Same list for the names starting with NomeProduto.
    ''' </summary>
    Function NovoRelatorioReposicaoPORNOME(ByVal NomeProduto As String, ByVal IdAdmin As String) As DsEstoqueReposicao
        Dim ds As New DsEstoqueReposicao
        Dim conn As New SqlConnection(dados)
        conn.Open()
        Try
            ' The name is matched by prefix, so an empty NomeProduto gives the same list as
            ' NovoRelatorioReposicao.
            sql = "Select NomeProduto, Quantidade, Categoria, CodigoBarras, PrecoVenda from WelroRenVwEstoqueProdutosJuntos WHERE IdAdmin=@IdAdmin and Status='Sim' and NomeProduto LIKE @NomeProduto + '%' order by Quantidade asc, NomeProduto asc"
            Dim cmd As New SqlCommand(sql, conn)
            cmd.Parameters.AddWithValue("@NomeProduto", NomeProduto)
            cmd.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim da As New SqlDataAdapter(cmd)
            da.Fill(ds.WelroRenVwEstoqueProdutosJuntos)
            Return ds
        Catch ex As Exception
        Finally
            conn.Close()
            conn.Dispose()
            conn = Nothing
        End Try
    End Function

    ''' <summary>
    ''' Active products in the order FrmProdutoMedia reads them (cell 7 is the product's date);
    ''' Media, Lucro and Dias are left empty for the screen to fill.
    ''' </summary>
    Function RelatorioMediaProduto(ByVal IdAdmin As String) As DsMediaProduto
        ' An empty Categoria leaves the category clause out of the query in MediaProduto.
        Return MediaProduto("", IdAdmin)
    End Function

    Function RelatorioMediaProdutoCategoria(ByVal Categoria As String, ByVal IdAdmin As String) As DsMediaProduto
        Return MediaProduto(Categoria, IdAdmin)
    End Function

    ''' <summary>
    ''' An empty Categoria lists every category.
    ''' </summary>
    Private Function MediaProduto(ByVal Categoria As String, ByVal IdAdmin As String) As DsMediaProduto
        Dim ds As New DsMediaProduto
        Dim conn As New SqlConnection(dados)
        conn.Open()
        Try
            sql = "Select IdNumero, NomeProduto, Categoria, Quantidade, PrecoCusto, PrecoVenda, PrecoPromocao, data, CodigoBarras from WelroRenVwEstoqueProdutosJuntos" &
                " WHERE IdAdmin=@IdAdmin and Status='Sim'" & If(Categoria = "", "", " and Categoria=@Categoria") & " order by NomeProduto asc"
            Dim cmd As New SqlCommand(sql, conn)
            ' @Categoria is added in both cases. When the clause is left out, the query text never
            ' refers to it.
            cmd.Parameters.AddWithValue("@Categoria", Categoria)
            cmd.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim da As New SqlDataAdapter(cmd)
            da.Fill(ds.WelroRenVwMediaProduto)
            ' Added after Fill, the three columns sit at index 9, 10 and 11, after CodigoBarras,
            ' and start as DBNull for the screen to fill.
            ds.WelroRenVwMediaProduto.Columns.Add("Media", GetType(String))
            ds.WelroRenVwMediaProduto.Columns.Add("Lucro", GetType(String))
            ds.WelroRenVwMediaProduto.Columns.Add("Dias", GetType(Integer))
            Return ds
        Catch ex As Exception
        Finally
            conn.Close()
            conn.Dispose()
            conn = Nothing
        End Try
    End Function

    ''' <summary>
    ''' Purchases per customer in the period, one row per sale (its session), in client then date
    ''' order so repeat purchases sit together: IdNumero, Data, Sessao, Cliente, VlCompra, Itens.
    ''' </summary>
    Function RadarRecompra(ByVal data1 As String, ByVal data2 As String, ByVal IdAdmin As String) As DsHitoricoCompraCliente
        Dim ds As New DsHitoricoCompraCliente
        Dim conn As New SqlConnection(dados)
        conn.Open()
        Try
            ' GROUP BY yields one row per distinct day, session and client. Three items of one
            ' session priced 10, 5 and 5 become one row with VlCompra 20 and Itens 3. IdNumero is
            ' the smallest of their ids. A session recorded on two different days splits into two
            ' rows.
            sql = "SELECT MIN(IdNumero) AS IdNumero, Data, Sessao, Cliente, SUM(Preco) AS VlCompra, COUNT(*) AS Itens FROM WelroRentbHistoricoVendaCliente" &
                " WHERE (Data BETWEEN @data1 AND @data2) AND IdAdmin=@IdAdmin GROUP BY Data, Sessao, Cliente ORDER BY Cliente, Data"
            Dim cmd As New SqlCommand(sql, conn)
            ' .Date drops any time from the parsed text, so BETWEEN runs from midnight of data1 up
            ' to and including midnight of data2. Text CDate cannot read ends in the empty Catch,
            ' and the result is Nothing.
            cmd.Parameters.AddWithValue("@data1", CDate(data1).Date)
            cmd.Parameters.AddWithValue("@data2", CDate(data2).Date)
            cmd.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim da As New SqlDataAdapter(cmd)
            da.Fill(ds.WelroRenTbHitoricoCompraCliente)
            Return ds
        Catch ex As Exception
        Finally
            conn.Close()
            conn.Dispose()
            conn = Nothing
        End Try
    End Function
#End Region

#Region "Vitrine"
    ''' <summary>
    ''' Puts the product with this barcode at showcase position vitrine. True when the update runs.
    ''' </summary>
    Function TrocaVitrine(ByVal vitrine As String, ByVal IdAdmin As String, ByVal CodigoBarras As String) As Boolean
        Dim con As New SqlConnection(dados)
        con.Open()
        Try
            ' Every row with this barcode for the admin gets the new position, which is passed as
            ' a String. True is returned even when no barcode matched.
            sql = "Update WelroRentbNomeProduto set vitrine=@vitrine where CodigoBarras=@CodigoBarras and IdAdmin=@IdAdmin"
            Dim cmd As New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@vitrine", vitrine)
            cmd.Parameters.AddWithValue("@CodigoBarras", CodigoBarras)
            cmd.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            cmd.ExecuteNonQuery()
            Return True
        Catch ex As Exception
        Finally
            con.Close()
            con.Dispose()
            con = Nothing
        End Try
    End Function

    ''' <summary>
    ''' The same update for the product leaving the position ("50000" takes it off the showcase order).
    ''' </summary>
    Function TrocaVitrineAntigos(ByVal vitrine As String, ByVal IdAdmin As String, ByVal CodigoBarras As String) As Boolean
        ' Same statement as TrocaVitrine. The two names exist only so callers can mark which
        ' product of a swap is being written.
        Return TrocaVitrine(vitrine, IdAdmin, CodigoBarras)
    End Function
#End Region

#Region "Delivery / bancos"
    ''' <summary>
    ''' Finds a client by landline (Telefone1). The number arrives as digits only, so the stored
    ''' mask "(11)3456-7890" is taken off before comparing. True with the g… delivery fields
    ''' filled when found.
    ''' </summary>
    Public Function BuscaClienteCardapio(ByVal Telefone As String) As Boolean
        ' The column name is passed as a fixed literal, because ClienteCardapio places it into the
        ' SQL text.
        Return ClienteCardapio("Telefone1", Telefone)
    End Function

    ''' <summary>
    ''' The same by mobile (Telefone2).
    ''' </summary>
    Public Function BuscaClienteCardapioCelular(ByVal Telefone As String) As Boolean
        Return ClienteCardapio("Telefone2", Telefone)
    End Function

    Private Function ClienteCardapio(ByVal Coluna As String, ByVal Telefone As String) As Boolean
        Dim cn As New SqlConnection(dados)
        cn.Open()
        Try
            ' A column name cannot be a parameter, so Coluna is joined into the text. Its two
            ' callers pass only "Telefone1" or "Telefone2".
            sql = "SELECT IdNumero, cpf, Nome, Endereco, Bairro, Cidade, Uf, Cep, Obs FROM WelroRentbCliente" &
                " WHERE REPLACE(REPLACE(REPLACE(" & Coluna & ",'(',''),')',''),'-','')=@Telefone"
            Dim cmd As New SqlCommand(sql, cn)
            cmd.Parameters.AddWithValue("@Telefone", Telefone)
            Dim reader As SqlDataReader = cmd.ExecuteReader
            ' Only the first matching row is read. When none matches, the g… delivery fields keep
            ' the previous client and False comes back.
            If reader.Read Then
                gIdNumeroClientePedido = reader("IdNumero").ToString
                gCpf = reader("cpf").ToString
                gnome = reader("Nome").ToString
                gendereco = reader("Endereco").ToString
                gbairro = reader("Bairro").ToString
                gcidade = reader("Cidade").ToString
                guf = reader("Uf").ToString
                gcep = reader("Cep").ToString
                ' The delivery reference is kept in Obs, as FrmChamaCliente saves it.
                greferencia = reader("Obs").ToString
                ' ToString turns each DBNull column into "", so a found client never leaves a
                ' field as Nothing.
                Return True
            End If
            Return False
        Catch ex As Exception
            Return False
        Finally
            cn.Close()
            cn.Dispose()
            cn = Nothing
        End Try
    End Function

    Public Function ModuloCadastroBanco(ByVal Banco As String, ByVal NumeroBanco As String, ByVal Agencia As String, ByVal IdAdmin As String) As Boolean
        Dim Conn As New SqlConnection(dados)
        Conn.Open()
        Try
            ' Each call adds one bank row. Nothing checks whether the same bank and agency are
            ' already stored. Errors return False.
            sql = "Insert INTO WelroRentbBanco(Banco,NumeroBanco,Agencia,IdAdmin)values(@Banco,@NumeroBanco,@Agencia,@IdAdmin)"
            Dim Comm As SqlCommand = New SqlCommand(sql, Conn)
            Comm.Parameters.AddWithValue("@Banco", Banco)
            Comm.Parameters.AddWithValue("@NumeroBanco", NumeroBanco)
            Comm.Parameters.AddWithValue("@Agencia", Agencia)
            Comm.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Comm.ExecuteNonQuery()
            Return True
        Catch ex As Exception
            Return False
        Finally
            Conn.Close()
            Conn.Dispose()
            Conn = Nothing
        End Try
    End Function
#End Region

#Region "Pet"
    Public Function BuscaClientesPet(ByVal IdAdmin As Integer) As DsCliente
        Dim ds As New DsCliente
        Dim cn As New SqlConnection(dados)
        cn.Open()
        Try
            ' Only IdNumero and Nome are read, sorted by name, which is enough to fill a selection
            ' list.
            sql = "SELECT IdNumero, Nome FROM WelroRentbCliente where IdAdmin=@IdAdmin ORDER BY Nome"
            Dim cm As New SqlCommand(sql, cn)
            cm.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim da As New SqlDataAdapter(cm)
            da.Fill(ds.WelroRenTbCliente)
            Return ds
        Catch ex As Exception

        Finally
            cn.Close()
            cn.Dispose()
            cn = Nothing
        End Try
    End Function

    Public Function CadastraPet(ByVal Nome As String, ByVal Especie As String, ByVal Raca As String, ByVal Cor As String, ByVal Sexo As String, ByVal Nascimento As Date,
                                ByVal Cliente As String, ByVal Obs As String, ByVal IdAdmin As Integer) As Boolean
        Dim cn As New SqlConnection(dados)
        cn.Open()
        Try
            ' Each call adds one pet. Cliente is stored as the text given, and Nascimento as a
            ' Date. With the empty Catch, any error gives the Boolean default, False.
            sql = "Insert INTO WelroRentbPet(Nome,Especie,Raca,Cor,Sexo,Nascimento,Cliente,Obs,IdAdmin)values(@Nome,@Especie,@Raca,@Cor,@Sexo,@Nascimento,@Cliente,@Obs,@IdAdmin)"
            Dim cm As New SqlCommand(sql, cn)
            cm.Parameters.AddWithValue("@Nome", Nome)
            cm.Parameters.AddWithValue("@Especie", Especie)
            cm.Parameters.AddWithValue("@Raca", Raca)
            cm.Parameters.AddWithValue("@Cor", Cor)
            cm.Parameters.AddWithValue("@Sexo", Sexo)
            cm.Parameters.AddWithValue("@Nascimento", Nascimento)
            cm.Parameters.AddWithValue("@Cliente", Cliente)
            cm.Parameters.AddWithValue("@Obs", Obs)
            cm.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            cm.ExecuteNonQuery()
            Return True
        Catch ex As Exception

        Finally
            cn.Close()
            cn.Dispose()
            cn = Nothing
        End Try
    End Function

    ''' <summary>
    ''' Pets of the admin, in the column order frmconsultapet reads (0 id … 8 obs).
    ''' </summary>
    Public Function BuscaPet(ByVal IdAdmin As String) As DsPet
        Return Pets("", IdAdmin)
    End Function

    ''' <summary>
    ''' The same for the names starting with Nome.
    ''' </summary>
    Public Function BuscaPetNome(ByVal Nome As String, ByVal IdAdmin As String) As DsPet
        Return Pets(Nome, IdAdmin)
    End Function

    Private Function Pets(ByVal Nome As String, ByVal IdAdmin As String) As DsPet
        Dim ds As New DsPet
        Dim cn As New SqlConnection(dados)
        cn.Open()
        Try
            ' LIKE @Nome + '%' makes "Re" match "Rex" and "Rena". An empty Nome lists every pet of
            ' the admin, which is how BuscaPet works.
            sql = "SELECT IdNumero, Nome, Especie, Raca, Cor, Sexo, Nascimento, Cliente, Obs FROM WelroRentbPet WHERE IdAdmin=@IdAdmin and Nome LIKE @Nome + '%' ORDER BY Nome"
            Dim cm As New SqlCommand(sql, cn)
            cm.Parameters.AddWithValue("@Nome", Nome)
            cm.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim da As New SqlDataAdapter(cm)
            da.Fill(ds.WelroRenTbpet)
            Return ds
        Catch ex As Exception

        Finally
            cn.Close()
            cn.Dispose()
            cn = Nothing
        End Try
    End Function

    Public Function DeletaPet(ByVal IdNumero As String) As Boolean
        Return Deleta("WelroRentbPet", IdNumero)
    End Function

    ''' <summary>
    ''' Deletes one row by IdNumero from one of the tables of this piece.
    ''' </summary>
    Private Function Deleta(ByVal Tabela As String, ByVal IdNumero As String) As Boolean
        Dim Conn As New SqlConnection(dados)
        Conn.Open()
        Try
            ' Table names cannot be parameters, so Tabela is joined into the text. The callers
            ' pass only three fixed names. True means the delete ran, even if IdNumero matched no
            ' row. Errors give False.
            sql = "delete from " & Tabela & " where IdNumero=@IdNumero"
            Dim Comm As SqlCommand = New SqlCommand(sql, Conn)
            Comm.Parameters.AddWithValue("@IdNumero", IdNumero)
            Comm.ExecuteNonQuery()
            Return True
        Catch ex As Exception
        Finally
            Conn.Close()
            Conn.Dispose()
            Conn = Nothing
        End Try
    End Function

    Public Function CadastroVacinaPet(ByVal Data As Date, ByVal Vacina As String, ByVal Dose As String, ByVal Pet As String, ByVal Propriedade As String, ByVal IdAdmin As Integer) As Boolean
        Dim cn As New SqlConnection(dados)
        cn.Open()
        Try
            ' Each call records one vaccine dose row. Pet and Propriedade are stored as the texts
            ' given, without a lookup.
            sql = "Insert INTO WelroRentbVacinaPet(Data,Vacina,Dose,Pet,Propriedade,IdAdmin)values(@Data,@Vacina,@Dose,@Pet,@Propriedade,@IdAdmin)"
            Dim cm As New SqlCommand(sql, cn)
            cm.Parameters.AddWithValue("@Data", Data)
            cm.Parameters.AddWithValue("@Vacina", Vacina)
            cm.Parameters.AddWithValue("@Dose", Dose)
            cm.Parameters.AddWithValue("@Pet", Pet)
            cm.Parameters.AddWithValue("@Propriedade", Propriedade)
            cm.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            cm.ExecuteNonQuery()
            Return True
        Catch ex As Exception

        Finally
            cn.Close()
            cn.Dispose()
            cn = Nothing
        End Try
    End Function

    Public Function CadastroProntuario(ByVal Data As Date, ByVal Prontuario As String, ByVal Pet As String, ByVal Propriedade As String, ByVal IdAdmin As Integer) As Boolean
        Dim cn As New SqlConnection(dados)
        cn.Open()
        Try
            ' Each call adds one record entry. No existing entry for the pet is changed.
            sql = "Insert INTO WelroRentbProntuarioPet(Data,Prontuario,Pet,Propriedade,IdAdmin)values(@Data,@Prontuario,@Pet,@Propriedade,@IdAdmin)"
            Dim cm As New SqlCommand(sql, cn)
            cm.Parameters.AddWithValue("@Data", Data)
            cm.Parameters.AddWithValue("@Prontuario", Prontuario)
            cm.Parameters.AddWithValue("@Pet", Pet)
            cm.Parameters.AddWithValue("@Propriedade", Propriedade)
            cm.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            cm.ExecuteNonQuery()
            Return True
        Catch ex As Exception

        Finally
            cn.Close()
            cn.Dispose()
            cn = Nothing
        End Try
    End Function

    Public Function CadastroReceita(ByVal Data As Date, ByVal Prontuario As String, ByVal Pet As String, ByVal Propriedade As String, ByVal Medicacao As String, ByVal IdAdmin As Integer) As Boolean
        Dim cn As New SqlConnection(dados)
        cn.Open()
        Try
            ' Same shape as CadastroProntuario, plus Medicacao, written to a separate table.
            sql = "Insert INTO WelroRentbReceituarioPet(Data,Prontuario,Pet,Propriedade,Medicacao,IdAdmin)values(@Data,@Prontuario,@Pet,@Propriedade,@Medicacao,@IdAdmin)"
            Dim cm As New SqlCommand(sql, cn)
            cm.Parameters.AddWithValue("@Data", Data)
            cm.Parameters.AddWithValue("@Prontuario", Prontuario)
            cm.Parameters.AddWithValue("@Pet", Pet)
            cm.Parameters.AddWithValue("@Propriedade", Propriedade)
            cm.Parameters.AddWithValue("@Medicacao", Medicacao)
            cm.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            cm.ExecuteNonQuery()
            Return True
        Catch ex As Exception

        Finally
            cn.Close()
            cn.Dispose()
            cn = Nothing
        End Try
    End Function
#End Region

#Region "Agenda veterinário"
    ''' <summary>
    ''' The attendants of the agenda are the active employees.
    ''' </summary>
    Public Function BuscaVeterinario(ByVal IdAdmin As String) As DsAgendaVeterinario
        Dim ds As New DsAgendaVeterinario
        Dim cn As New SqlConnection(dados)
        cn.Open()
        Try
            ' Only employees with Status='Sim' are listed, so an employee switched off disappears
            ' from new agenda choices.
            sql = "SELECT IdNumero, Nome FROM WelroRentbFuncionario where IdAdmin=@IdAdmin and Status='Sim' ORDER BY Nome"
            Dim cm As New SqlCommand(sql, cn)
            cm.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim da As New SqlDataAdapter(cm)
            da.Fill(ds.WelroRenTbVeterinario)
            Return ds
        Catch ex As Exception

        Finally
            cn.Close()
            cn.Dispose()
            cn = Nothing
        End Try
    End Function

    ''' <summary>
    ''' Appointments of one day (data as text in the current culture), by time: IdNumero, Data,
    ''' Cliente, Hora, Atendente, Categoria.
    ''' </summary>
    Public Function CarregaAgendaVeterinario(ByVal data As String, ByVal IdAdmin As String) As DsAgendaVeterinario
        Return AgendaVeterinario(data, "", IdAdmin)
    End Function

    ''' <summary>
    ''' The same for one attendant.
    ''' </summary>
    Public Function CarregaAgendaAtendenteVeterinario(ByVal data As String, ByVal Atendente As String, ByVal IdAdmin As String) As DsAgendaVeterinario
        Return AgendaVeterinario(data, Atendente, IdAdmin)
    End Function

    Private Function AgendaVeterinario(ByVal data As String, ByVal Atendente As String, ByVal IdAdmin As String) As DsAgendaVeterinario
        Dim ds As New DsAgendaVeterinario
        Dim cn As New SqlConnection(dados)
        cn.Open()
        Try
            sql = "SELECT IdNumero, Data, Cliente, Hora, Atendente, Categoria FROM WelroRentbAgendaVeterinario" &
                " WHERE IdAdmin=@IdAdmin and Data>=@Data and Data<@DataSeguinte" & If(Atendente = "", "", " and Atendente=@Atendente") & " ORDER BY Hora"
            Dim cm As New SqlCommand(sql, cn)
            ' CDate reads the text in the current culture. Text it cannot read throws inside the
            ' Try, and the function returns Nothing.
            cm.Parameters.AddWithValue("@Data", CDate(data).Date)
            cm.Parameters.AddWithValue("@DataSeguinte", CDate(data).Date.AddDays(1))
            ' Added even when the attendant clause was left out. The text then never refers to it.
            cm.Parameters.AddWithValue("@Atendente", Atendente)
            cm.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim da As New SqlDataAdapter(cm)
            da.Fill(ds.WelroRentbAgendaVeterinario)
            Return ds
        Catch ex As Exception

        Finally
            cn.Close()
            cn.Dispose()
            cn = Nothing
        End Try
    End Function

    ''' <summary>
    ''' Loads description, attendant, pet and breed of one appointment into the
    ''' g…AgendaVeterinario fields. True when found.
    ''' </summary>
    Public Function CarregaDescricaoAgendaVeterinario(ByVal IdNumero As String) As Boolean
        Dim cn As New SqlConnection(dados)
        cn.Open()
        Try
            sql = "SELECT Descricao, Atendente, Pet, Raca FROM WelroRentbAgendaVeterinario WHERE IdNumero=@IdNumero"
            Dim cm As New SqlCommand(sql, cn)
            cm.Parameters.AddWithValue("@IdNumero", IdNumero)
            Dim reader As SqlDataReader = cm.ExecuteReader
            ' Only the first row is read. Each column goes through ToString, so DBNull becomes "".
            If reader.Read Then
                gdescricaoAgendaVeterinario = reader("Descricao").ToString
                gatendenteAgendaVeterinario = reader("Atendente").ToString
                gpetAgendaVeterinario = reader("Pet").ToString
                gracaAgendaVeterinario = reader("Raca").ToString
                Return True
            End If
            Return False
        Catch ex As Exception
            Return False
        Finally
            cn.Close()
            cn.Dispose()
            cn = Nothing
        End Try
    End Function

    Public Function DeletaAgendaVeterinario(ByVal IdNumero As String) As Boolean
        Return Deleta("WelroRentbAgendaVeterinario", IdNumero)
    End Function

    Public Function cadastrarCategoriaAgendaVeterinario(ByVal Categoria As String, ByVal Valor As Decimal, ByVal IdAdmin As Integer) As Boolean
        Dim cn As New SqlConnection(dados)
        cn.Open()
        Try
            ' Each call adds a category with its price. Nothing stops two categories with the same
            ' name.
            sql = "Insert INTO WelroRentbCategoriaAgendaVeterinario(Categoria,Valor,IdAdmin)values(@Categoria,@Valor,@IdAdmin)"
            Dim cm As New SqlCommand(sql, cn)
            cm.Parameters.AddWithValue("@Categoria", Categoria)
            cm.Parameters.AddWithValue("@Valor", Valor)
            cm.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            cm.ExecuteNonQuery()
            Return True
        Catch ex As Exception

        Finally
            cn.Close()
            cn.Dispose()
            cn = Nothing
        End Try
    End Function

    Public Function CarregaCategoriaAgendaVeterinario(ByVal IdAdmin As Integer) As DsAgendaVeterinario
        Dim ds As New DsAgendaVeterinario
        Dim cn As New SqlConnection(dados)
        cn.Open()
        Try
            ' Categories are sorted by name and carry their Valor, so the screen can show the
            ' price next to each choice.
            sql = "SELECT IdNumero, Categoria, Valor FROM WelroRentbCategoriaAgendaVeterinario where IdAdmin=@IdAdmin ORDER BY Categoria"
            Dim cm As New SqlCommand(sql, cn)
            cm.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim da As New SqlDataAdapter(cm)
            da.Fill(ds.WelroRenTbCategoriaAgendaVeterinario)
            Return ds
        Catch ex As Exception

        Finally
            cn.Close()
            cn.Dispose()
            cn = Nothing
        End Try
    End Function

    Public Function DeletaCategoriaAgendaVeterinario(ByVal IdNumero As String) As Boolean
        Return Deleta("WelroRentbCategoriaAgendaVeterinario", IdNumero)
    End Function
#End Region

End Class

' Sangria of the day (CarregaSangria).
' Filled only by Configuracoes through SqlDataAdapter.Fill, which adds the columns in SELECT order.
Partial Public Class DsSangriaCaixa
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' The initializer of WelroRenTbSangriaCaixa runs before this body, so the table already exists
    ''' when it is added. Fill later adds its columns to this same instance.
    ''' </summary>
    Public Sub New()
        Me.Tables.Add(Me.WelroRenTbSangriaCaixa)
    End Sub

    ''' <summary>
    ''' Read-only, so every caller and Fill work on the one table created with the data set.
    ''' </summary>
    Public ReadOnly Property WelroRenTbSangriaCaixa As New Global.System.Data.DataTable("WelroRenTbSangriaCaixa")
End Class

' Store combo (CarregaComboLojaExterna).
' Filled only by Configuracoes through SqlDataAdapter.Fill, which adds the columns in SELECT order.
Partial Public Class DsLojaExterna
    Inherits Global.System.Data.DataSet

    Public Sub New()
        Me.Tables.Add(Me.WelroRenTbLojaExterna)
    End Sub

    Public ReadOnly Property WelroRenTbLojaExterna As New Global.System.Data.DataTable("WelroRenTbLojaExterna")
End Class

' Average cost report (RelatorioMediaProduto, RelatorioMediaProdutoCategoria).
' Filled only by Configuracoes through SqlDataAdapter.Fill, which adds the columns in SELECT order.
Partial Public Class DsMediaProduto
    Inherits Global.System.Data.DataSet

    Public Sub New()
        Me.Tables.Add(Me.WelroRenVwMediaProduto)
    End Sub

    Public ReadOnly Property WelroRenVwMediaProduto As New Global.System.Data.DataTable("WelroRenVwMediaProduto")
End Class

' Repeat-purchase report (RadarRecompra).
' Filled only by Configuracoes through SqlDataAdapter.Fill, which adds the columns in SELECT order.
Partial Public Class DsHitoricoCompraCliente
    Inherits Global.System.Data.DataSet

    Public Sub New()
        Me.Tables.Add(Me.WelroRenTbHitoricoCompraCliente)
    End Sub

    Public ReadOnly Property WelroRenTbHitoricoCompraCliente As New Global.System.Data.DataTable("WelroRenTbHitoricoCompraCliente")
End Class

' Pets (BuscaPet, BuscaPetNome).
' Filled only by Configuracoes through SqlDataAdapter.Fill, which adds the columns in SELECT order.
Partial Public Class DsPet
    Inherits Global.System.Data.DataSet

    Public Sub New()
        Me.Tables.Add(Me.WelroRenTbpet)
    End Sub

    Public ReadOnly Property WelroRenTbpet As New Global.System.Data.DataTable("WelroRenTbpet")
End Class

' Veterinary agenda: attendants, appointments and categories (BuscaVeterinario, CarregaAgenda…Veterinario,
' CarregaCategoriaAgendaVeterinario); each method fills one table.
' Filled only by Configuracoes through SqlDataAdapter.Fill, which adds the columns in SELECT order.
Partial Public Class DsAgendaVeterinario
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' All three tables start empty and without columns. Each method fills only its own, so the
    ''' other two stay empty in the data set it returns.
    ''' </summary>
    Public Sub New()
        Me.Tables.Add(Me.WelroRenTbVeterinario)
        Me.Tables.Add(Me.WelroRentbAgendaVeterinario)
        Me.Tables.Add(Me.WelroRenTbCategoriaAgendaVeterinario)
    End Sub

    Public ReadOnly Property WelroRenTbVeterinario As New Global.System.Data.DataTable("WelroRenTbVeterinario")
    Public ReadOnly Property WelroRentbAgendaVeterinario As New Global.System.Data.DataTable("WelroRentbAgendaVeterinario")
    Public ReadOnly Property WelroRenTbCategoriaAgendaVeterinario As New Global.System.Data.DataTable("WelroRenTbCategoriaAgendaVeterinario")
End Class
