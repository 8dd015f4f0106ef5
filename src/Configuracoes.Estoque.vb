' Data-access routines for a stock module: product lookups, inserts and updates of stock rows,
' purchase-history inserts, and client searches. Each method opens its own SqlConnection from the
' shared connection string dados, runs one parameterized statement filtered by IdAdmin, and closes
' that connection in Finally. The SQL text is placed in the shared field sql before each command
' is built, and the product lookups copy the matched IdNumero into the shared field
' gidnumeroProduto. Errors are handled in three ways: some methods rethrow, some swallow the error
' and return False or Nothing, and the client searches return their DataSet anyway.
Imports System.Data.SqlClient
Imports System.Drawing.Imaging

Partial Public Class Configuracoes


#Region "CADASTRO"

    ''' <summary>
    ''' Looks up the active (Status='Sim') product with this exact name and barcode for the admin.
    ''' True stores its IdNumero in gidnumeroProduto and False means no match. An exception inside
    ''' the Try is passed on to the caller.
    ''' </summary>
    Public Function ModuloCadastroEstoqueInicialBuscaIdProdutoMULTICADASTRO(ByVal Produto As String, ByVal CodigoBarras As String, ByVal LOJA As String, ByVal IdAdmin As String) As Boolean
        ' Open runs before the Try, here and in every method below, so a failure to connect
        ' reaches the caller even where the Catch swallows errors, and the Finally does not run
        ' for that failure.
        Dim ConsultaCadastro As New SqlConnection(dados)
        ConsultaCadastro.Open()
        Try
            ' sql is a field shared by every method in the class. Each method overwrites it just
            ' before building its command, so afterwards it holds the last statement run.
            sql = "Select * From WelroRentbNomeProduto where Produto=@Produto and CodigoBarras=@CodigoBarras And Status='Sim' and IdAdmin=@IdAdmin"
            Dim Cmd As New SqlCommand(sql, ConsultaCadastro)
            ' SqlClient accepts names without the leading @ and binds parameters by name, so
            ' "Produto" here and "@IdAdmin" below both match the placeholders, whatever order they
            ' are added in.
            Cmd.Parameters.AddWithValue("Produto", Produto)
            Cmd.Parameters.AddWithValue("CodigoBarras", CodigoBarras)
            Cmd.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim dr As SqlDataReader = Cmd.ExecuteReader()
            ' Only the first row is read. The query has no ORDER BY, so if two active rows share
            ' the same name and barcode for one admin, the server decides which IdNumero is
            ' returned.
            If dr.Read Then
                ' gidnumeroProduto is written only when a row matches. On a False result it keeps
                ' the id from an earlier lookup, so read it only after this function returns True.
                gidnumeroProduto = dr("IdNumero")
                Return True
            Else
                Return False
            End If

        Catch ex As Exception
            Throw
        Finally
            ' The Finally runs after the Return value is fixed and also when an exception is
            ' rethrown, so the connection is always closed before the caller continues.
            ConsultaCadastro.Close()
            ConsultaCadastro.Dispose()
            ConsultaCadastro = Nothing
        End Try
    End Function
    ''' <summary>
    ''' Inserts one stock row with the empresa column. Quantidade goes as a Decimal parameter,
    ''' unlike the String quantity in ModuloCadastroEstoqueInicial. The function has no declared
    ''' type: it yields True after the insert, and an exception from the insert reaches the caller.
    ''' </summary>
    Public Function ModuloCadastroEstoqueInicialMULTICADASTRO(ByVal IdProduto As String, ByVal NomeProduto As String, ByVal Quantidade As Decimal, ByVal Categoria As String,
                                                  ByVal Fornecedor As String, ByVal PrecoCusto As String, ByVal PrecoVenda As String, ByVal PrecoPromocao As String, ByVal LOJA As String, ByVal empresa As String, ByVal IdAdmin As String)

        Dim CadastroEstoqueInicial As New SqlConnection(dados)
        CadastroEstoqueInicial.Open()
        Try
            sql = "Insert Into WelroRentbEstoque(IdProduto,NomeProduto,Quantidade,Categoria,Fornecedor,PrecoCusto,PrecoVenda,PrecoPromocao,empresa,IdAdmin)values(@IdProduto,@NomeProduto,@Quantidade,@Categoria,@Fornecedor,@PrecoCusto,@PrecoVenda,@PrecoPromocao,@empresa,@IdAdmin)"
            Dim Cmd As New SqlCommand(sql, CadastroEstoqueInicial)
            Cmd.Parameters.AddWithValue("IdProduto", IdProduto)
            Cmd.Parameters.AddWithValue("NomeProduto", NomeProduto)
            ' AddWithValue takes the SQL type from the .NET type, so this Quantidade is sent as a
            ' decimal, while ModuloCadastroEstoqueInicial sends nvarchar text that the server has
            ' to convert.
            Cmd.Parameters.AddWithValue("Quantidade", Quantidade)
            Cmd.Parameters.AddWithValue("Categoria", Categoria)
            Cmd.Parameters.AddWithValue("Fornecedor", Fornecedor)
            Cmd.Parameters.AddWithValue("PrecoCusto", PrecoCusto)
            Cmd.Parameters.AddWithValue("PrecoVenda", PrecoVenda)
            Cmd.Parameters.AddWithValue("PrecoPromocao", PrecoPromocao)
            Cmd.Parameters.AddWithValue("empresa", empresa)
            Cmd.Parameters.AddWithValue("IdAdmin", IdAdmin)
            ' The affected-row count is ignored. True only means that the insert raised no
            ' exception.
            Cmd.ExecuteNonQuery()
            Return True
        Catch ex As Exception
            Throw
        Finally
            CadastroEstoqueInicial.Close()
            CadastroEstoqueInicial.Dispose()
            CadastroEstoqueInicial = Nothing
        End Try
    End Function
    ''' <summary>
    ''' Same query and result rules as ModuloCadastroEstoqueInicialBuscaIdProdutoMULTICADASTRO,
    ''' including the first-row-only read, except that an exception here ends in False.
    ''' </summary>
    Public Function ModuloCadastroEstoqueInicialBuscaIdProduto(ByVal Produto As String, ByVal CodigoBarras As String, ByVal IdAdmin As String) As Boolean
        Dim ConsultaCadastro As New SqlConnection(dados)
        ConsultaCadastro.Open()
        Try
            sql = "Select * From WelroRentbNomeProduto where Produto=@Produto and CodigoBarras=@CodigoBarras And Status='Sim' and IdAdmin=@IdAdmin"
            Dim Cmd As New SqlCommand(sql, ConsultaCadastro)
            Cmd.Parameters.AddWithValue("Produto", Produto)
            Cmd.Parameters.AddWithValue("CodigoBarras", CodigoBarras)
            Cmd.Parameters.AddWithValue("IdAdmin", IdAdmin)
            Dim dr As SqlDataReader = Cmd.ExecuteReader()
            If dr.Read Then
                gidnumeroProduto = dr("IdNumero")
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
        Finally
            ConsultaCadastro.Close()
            ConsultaCadastro.Dispose()
            ConsultaCadastro = Nothing
        End Try
    End Function
    ''' <summary>
    ''' Stock insert without the empresa column, with Quantidade and prices passed as strings.
    ''' Returns True; an exception from the insert reaches the caller.
    ''' </summary>
    Public Function ModuloCadastroEstoqueInicial(ByVal IdProduto As String, ByVal NomeProduto As String, ByVal Quantidade As String, ByVal Categoria As String,
                                                  ByVal Fornecedor As String, ByVal PrecoCusto As String, ByVal PrecoVenda As String, ByVal PrecoPromocao As String, ByVal IdAdmin As String)
        Dim CadastroEstoqueInicial As New SqlConnection(dados)
        CadastroEstoqueInicial.Open()
        Try
            sql = "Insert Into WelroRentbEstoque(IdProduto,NomeProduto,Quantidade,Categoria,Fornecedor,PrecoCusto,PrecoVenda,PrecoPromocao,IdAdmin)values(@IdProduto,@NomeProduto,@Quantidade,@Categoria,@Fornecedor,@PrecoCusto,@PrecoVenda,@PrecoPromocao,@IdAdmin)"
            Dim Cmd As New SqlCommand(sql, CadastroEstoqueInicial)
            Cmd.Parameters.AddWithValue("IdProduto", IdProduto)
            Cmd.Parameters.AddWithValue("NomeProduto", NomeProduto)
            ' Quantidade and the three prices go as nvarchar strings, so the server converts them
            ' to the column types during the insert, and a conversion error surfaces as an
            ' exception from ExecuteNonQuery.
            Cmd.Parameters.AddWithValue("Quantidade", Quantidade)
            Cmd.Parameters.AddWithValue("Categoria", Categoria)
            Cmd.Parameters.AddWithValue("Fornecedor", Fornecedor)
            Cmd.Parameters.AddWithValue("PrecoCusto", PrecoCusto)
            Cmd.Parameters.AddWithValue("PrecoVenda", PrecoVenda)
            Cmd.Parameters.AddWithValue("PrecoPromocao", PrecoPromocao)
            Cmd.Parameters.AddWithValue("IdAdmin", IdAdmin)
            Cmd.ExecuteNonQuery()
            Return True
        Catch ex As Exception
            Throw
        Finally
            CadastroEstoqueInicial.Close()
            CadastroEstoqueInicial.Dispose()
            CadastroEstoqueInicial = Nothing
        End Try
    End Function
    ''' <summary>
    ''' Writes Quantidade as an absolute value rather than adding to the stored one, so returning 2
    ''' units to a stock of 10 needs Quantidade "12". Rows are matched by NomeProduto, so every row
    ''' for this admin with that name gets the same value. Errors are rethrown.
    ''' </summary>
    Public Function DevolveProdutoEstoque(ByVal Quantidade As String, ByVal NomeProduto As String, ByVal IdAdmin As String) As Boolean
        Dim DevolverProdutoEstoque As New SqlConnection(dados)
        DevolverProdutoEstoque.Open()
        Try
            sql = "Update WelroRentbEstoque Set Quantidade=@Quantidade where NomeProduto=@NomeProduto and IdAdmin=@IdAdmin"
            Dim Cmd As New SqlCommand(sql, DevolverProdutoEstoque)
            Cmd.Parameters.AddWithValue("@Quantidade", Quantidade)
            Cmd.Parameters.AddWithValue("@NomeProduto", NomeProduto)
            Cmd.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            ' The affected-row count is ignored, so True is also returned when no row has that
            ' name.
            Cmd.ExecuteNonQuery()
            Return True
        Catch ex As Exception
            Throw
        Finally
            DevolverProdutoEstoque.Close()
            DevolverProdutoEstoque.Dispose()
            DevolverProdutoEstoque = Nothing
        End Try
    End Function
    ''' <summary>
    ''' Prefix search with no Status filter, so inactive products are included. "Arr" matches "Arroz
    ''' Integral" but not "Feijao Arroz". An empty string becomes the pattern '%' and returns every
    ''' row for the admin. % or _ typed by the user act as LIKE wildcards. If the query throws, the
    ''' empty Catch lets the function end without a Return, so it yields Nothing.
    ''' </summary>
    Public Function CarregaProdutosEstoquePorNomeGeral(ByVal Produto As String, ByVal IdAdmin As String) As DsAddEstoque
        Dim dsEstoque As New DsAddEstoque
        Dim ConsultaEstoquePorNome As New SqlConnection(dados)
        ConsultaEstoquePorNome.Open()
        Try
            sql = "SELECT * FROM WelroRenVwAddEstoque WHERE  (Produto LIKE @Produto + '%') and IdAdmin=@IdAdmin ORDER BY Produto"
            Dim Cmd As New SqlCommand(sql, ConsultaEstoquePorNome)
            Cmd.Parameters.AddWithValue("@Produto", Produto)
            Cmd.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim adapter As New SqlDataAdapter(Cmd)
            ' Fill copies the rows into the typed table, which stays usable after the Finally
            ' closes the connection. When nothing matches, the table is empty rather than Nothing.
            adapter.Fill(dsEstoque.WelroRenVwAddEstoque)
            Return dsEstoque
        Catch ex As Exception

        Finally
            ConsultaEstoquePorNome.Close()
            ConsultaEstoquePorNome.Dispose()
            ConsultaEstoquePorNome = Nothing
        End Try
    End Function
    ''' <summary>
    ''' Exact barcode match with no Status filter. No match gives an empty table, and an error gives
    ''' Nothing because the Catch is empty.
    ''' </summary>
    Public Function CarregaProdutosEstoquePorCodigoBarras(ByVal codigoBarras As String, ByVal IdAdmin As String) As DsAddEstoque
        Dim dsEstoque As New DsAddEstoque
        Dim ConsultaEstoqueCodigobarras As New SqlConnection(dados)
        ConsultaEstoqueCodigobarras.Open()
        Try
            sql = "SELECT * FROM WelroRenVwAddEstoque WHERE (codigoBarras=@codigoBarras) and IdAdmin=@IdAdmin ORDER BY Produto"
            Dim Cmd As New SqlCommand(sql, ConsultaEstoqueCodigobarras)
            Cmd.Parameters.AddWithValue("@codigoBarras", codigoBarras)
            Cmd.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim adapter As New SqlDataAdapter(Cmd)
            adapter.Fill(dsEstoque.WelroRenVwAddEstoque)
            Return dsEstoque
        Catch ex As Exception

        Finally
            ConsultaEstoqueCodigobarras.Close()
            ConsultaEstoqueCodigobarras.Dispose()
            ConsultaEstoqueCodigobarras = Nothing
        End Try
    End Function
    ''' <summary>
    ''' Exact barcode match on WelroRenVwEstoqueProdutosCaixa with no status filter. Returns Nothing
    ''' if the query throws.
    ''' </summary>
    Public Function CarregaprodutosMensalista(ByVal CodigoBarras As String, ByVal IdAdmin As String) As DsProdutosMensalita
        Dim dsProdutosMensalista As New DsProdutosMensalita
        Dim WelroRenVwEstoqueProdutosCaixa As New SqlConnection(dados)
        WelroRenVwEstoqueProdutosCaixa.Open()
        Try
            sql = "SELECT * FROM WelroRenVwEstoqueProdutosCaixa where CodigoBarras=@CodigoBarras and IdAdmin=@IdAdmin ORDER BY Produto"
            Dim Cmd As New SqlCommand(sql, WelroRenVwEstoqueProdutosCaixa)
            Cmd.Parameters.AddWithValue("@CodigoBarras", CodigoBarras)
            Cmd.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim adapter As New SqlDataAdapter(Cmd)
            ' The rows go into the DataSet's WelroRenVwEstoqueProdutosCaixa table. The
            ' SqlConnection variable has the same name, but the two are not related.
            adapter.Fill(dsProdutosMensalista.WelroRenVwEstoqueProdutosCaixa)
            Return dsProdutosMensalista
        Catch ex As Exception
        Finally
            WelroRenVwEstoqueProdutosCaixa.Close()
            WelroRenVwEstoqueProdutosCaixa.Dispose()
            WelroRenVwEstoqueProdutosCaixa = Nothing
        End Try
    End Function
    ''' <summary>
    ''' Prefix name search on WelroRenVwEstoqueProdutosCaixa, with the same wildcard and
    ''' empty-string rules as CarregaProdutosEstoquePorNomeGeral.
    ''' </summary>
    Public Function CarregaprodutosMensalistaProduto(ByVal Produto As String, ByVal IdAdmin As String) As DsProdutosMensalita
        Dim dsProdutosMensalista As New DsProdutosMensalita
        Dim WelroRenVwEstoqueProdutosCaixa As New SqlConnection(dados)
        WelroRenVwEstoqueProdutosCaixa.Open()
        Try
            ' Same search as in CarregaProdutosEstoquePorNomeGeral, but on the cash-register
            ' product view instead of WelroRenVwAddEstoque.
            sql = "SELECT * FROM WelroRenVwEstoqueProdutosCaixa where  (Produto LIKE @Produto + '%')and IdAdmin=@IdAdmin ORDER BY Produto"
            Dim Cmd As New SqlCommand(sql, WelroRenVwEstoqueProdutosCaixa)
            Cmd.Parameters.AddWithValue("@Produto", Produto)
            Cmd.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim adapter As New SqlDataAdapter(Cmd)
            adapter.Fill(dsProdutosMensalista.WelroRenVwEstoqueProdutosCaixa)
            Return dsProdutosMensalista
        Catch ex As Exception
        Finally
            WelroRenVwEstoqueProdutosCaixa.Close()
            WelroRenVwEstoqueProdutosCaixa.Dispose()
            WelroRenVwEstoqueProdutosCaixa = Nothing
        End Try
    End Function
    ''' <summary>
    ''' Unlike CarregaProdutosEstoquePorNomeGeral, this search matches the text anywhere in the name
    ''' and only among products with Status='Sim'. For example, "roz" finds "Arroz" and "Arroz
    ''' Integral". An empty string returns all active rows, and an error returns Nothing.
    ''' </summary>
    Public Function CarregaProdutosEstoquePorNomeAtivo(ByVal Produto As String, ByVal IdAdmin As String) As DsAddEstoque
        Dim dsEstoque As New DsAddEstoque
        Dim ConsultaEstoquePorNome As New SqlConnection(dados)
        ConsultaEstoquePorNome.Open()
        Try
            sql = "SELECT * FROM WelroRenVwAddEstoque WHERE (Status='Sim') and (Produto like '%'+ @Produto+'%')and IdAdmin=@IdAdmin ORDER BY Produto"
            Dim Cmd As New SqlCommand(sql, ConsultaEstoquePorNome)
            Cmd.Parameters.AddWithValue("@Produto", Produto)
            Cmd.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim adapter As New SqlDataAdapter(Cmd)
            adapter.Fill(dsEstoque.WelroRenVwAddEstoque)
            Return dsEstoque
        Catch ex As Exception
        Finally
            ConsultaEstoquePorNome.Close()
            ConsultaEstoquePorNome.Dispose()
            ConsultaEstoquePorNome = Nothing
        End Try
    End Function
    Public Function BuscaEstoqueInicial(ByVal IdAdmin As String) As DsAddEstoque
        Dim dsEstoque As New DsAddEstoque
        Dim BuscaInventario As New SqlConnection(dados)
        BuscaInventario.Open()
        Try
            ' Loads every active stock row for the admin, sorted by product name. An error returns
            ' Nothing.
            sql = "SELECT * FROM WelroRenVwAddEstoque WHERE Status='Sim' and IdAdmin=@IdAdmin ORDER BY Produto"
            Dim Cmd As New SqlCommand(sql, BuscaInventario)
            Cmd.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim adapter As New SqlDataAdapter(Cmd)
            adapter.Fill(dsEstoque.WelroRenVwAddEstoque)
            Return dsEstoque
        Catch ex As Exception
        Finally
            BuscaInventario.Close()
            BuscaInventario.Dispose()
            BuscaInventario = Nothing
        End Try
    End Function
    ''' <summary>
    ''' Overwrites name, quantity, category, supplier and the three prices on every
    ''' WelroRentbEstoque row with this IdProduto for the admin. An exception is swallowed and the
    ''' function returns False. True is returned even when no row matched, because the row count is
    ''' ignored.
    ''' </summary>
    Public Function ModuloAtualizaEstoque(ByVal IdProduto As String, ByVal NomeProduto As String, ByVal Quantidade As Decimal,
                              ByVal Categoria As String, ByVal Fornecedor As String, ByVal PrecoCusto As String, ByVal PrecoVenda As String, ByVal PrecoPromocao As String, ByVal IdAdmin As String) As Boolean


        Dim AtualizaEstoque As New SqlConnection(dados)
        AtualizaEstoque.Open()
        Try
            sql = "Update WelroRentbEstoque Set NomeProduto=@NomeProduto,Quantidade=@Quantidade,Categoria=@Categoria,Fornecedor=@Fornecedor,PrecoCusto=@PrecoCusto,PrecoVenda=@PrecoVenda,PrecoPromocao=@PrecoPromocao where IdProduto=@IdProduto and IdAdmin=@IdAdmin"
            Dim Cmd As New SqlCommand(sql, AtualizaEstoque)
            Cmd.Parameters.AddWithValue("@NomeProduto", NomeProduto)
            Cmd.Parameters.AddWithValue("@Quantidade", Quantidade)
            Cmd.Parameters.AddWithValue("@Categoria", Categoria)
            Cmd.Parameters.AddWithValue("@Fornecedor", Fornecedor)
            Cmd.Parameters.AddWithValue("@PrecoCusto", PrecoCusto)
            Cmd.Parameters.AddWithValue("@PrecoVenda", PrecoVenda)
            Cmd.Parameters.AddWithValue("@PrecoPromocao", PrecoPromocao)
            Cmd.Parameters.AddWithValue("@IdProduto", IdProduto)
            Cmd.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Cmd.ExecuteNonQuery()
            Return True
        Catch ex As Exception
        Finally
            AtualizaEstoque.Close()
            AtualizaEstoque.Dispose()
            AtualizaEstoque = Nothing
        End Try
    End Function
    ''' <summary>
    ''' Sets NotaFiscal on the WelroRenTbNomeProduto row keyed by IdNumero, the same column the
    ''' lookups copy into gidnumeroProduto.
    ''' </summary>
    Public Function AtualizaNotaFiscal(ByVal IdNumero As String, ByVal NotaFiscal As String, ByVal IdAdmin As String) As Boolean


        Dim AtualizaEstoque As New SqlConnection(dados)
        AtualizaEstoque.Open()
        Try
            ' An error here makes the function return False through the empty Catch. True only
            ' means the update ran, not that a row with this IdNumero existed.
            sql = "Update WelroRenTbNomeProduto Set NotaFiscal=@NotaFiscal where IdNumero=@IdNumero and IdAdmin=@IdAdmin"
            Dim Cmd As New SqlCommand(sql, AtualizaEstoque)
            Cmd.Parameters.AddWithValue("@NotaFiscal", NotaFiscal)
            Cmd.Parameters.AddWithValue("@IdNumero", IdNumero)
            Cmd.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Cmd.ExecuteNonQuery()
            Return True
        Catch ex As Exception
        Finally
            AtualizaEstoque.Close()
            AtualizaEstoque.Dispose()
            AtualizaEstoque = Nothing
        End Try
    End Function
    ''' <summary>
    ''' Does the same update as ModuloAtualizaEstoque, but matches rows by idnumero instead of
    ''' IdProduto, takes Quantidade as text, and rethrows errors instead of returning False.
    ''' </summary>
    Public Function ModuloAtualizaEstoqueMULTICADASTRO(ByVal IdNumero As String, ByVal NomeProduto As String, ByVal Quantidade As String,
                              ByVal Categoria As String, ByVal Fornecedor As String, ByVal PrecoCusto As String, ByVal PrecoVenda As String, ByVal PrecoPromocao As String, ByVal LOJA As String, ByVal IdAdmin As String) As Boolean


        Dim AtualizaEstoque As New SqlConnection(dados)
        AtualizaEstoque.Open()
        Try
            sql = "Update WelroRentbEstoque Set NomeProduto=@NomeProduto,Quantidade=@Quantidade,Categoria=@Categoria,Fornecedor=@Fornecedor,PrecoCusto=@PrecoCusto,PrecoVenda=@PrecoVenda,PrecoPromocao=@PrecoPromocao where idnumero=@idnumero and IdAdmin=@IdAdmin"
            Dim Cmd As New SqlCommand(sql, AtualizaEstoque)
            ' Adding @IdNumero first does not matter, because the parameters are bound by name and
            ' not by position in the SQL text.
            Cmd.Parameters.AddWithValue("@IdNumero", IdNumero)
            Cmd.Parameters.AddWithValue("@NomeProduto", NomeProduto)
            Cmd.Parameters.AddWithValue("@Quantidade", Quantidade)
            Cmd.Parameters.AddWithValue("@Categoria", Categoria)
            Cmd.Parameters.AddWithValue("@Fornecedor", Fornecedor)
            Cmd.Parameters.AddWithValue("@PrecoCusto", PrecoCusto)
            Cmd.Parameters.AddWithValue("@PrecoVenda", PrecoVenda)
            Cmd.Parameters.AddWithValue("@PrecoPromocao", PrecoPromocao)
            Cmd.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Cmd.ExecuteNonQuery()
            Return True
        Catch ex As Exception
            Throw
        Finally
            AtualizaEstoque.Close()
            AtualizaEstoque.Dispose()
            AtualizaEstoque = Nothing
        End Try
    End Function
    ''' <summary>
    ''' Inserts one purchase-history row. The date, quantity, prices and profit margins are stored
    ''' as given, as text, and nothing is calculated here. The function has no declared type, so it
    ''' returns an Object holding True, and an exception from the insert reaches the caller.
    ''' </summary>
    Public Function ModuloCadastraHistoricoCompraMULTIUSUARIO(ByVal IdProduto As String, ByVal NomeProduto As String, ByVal CodigoBarras As String, ByVal fornecedor As String,
                                              ByVal Categoria As String, ByVal DataCompra As String, ByVal EstoqueComprada As String, ByVal PrecoCusto As String,
                                              ByVal PrecoVenda As String, ByVal PrecoPromocao As String, ByVal empresa As String, ByVal MargemLucroVenda As String, ByVal MargemLucroPromocao As String, ByVal LOJA As String, ByVal IdAdmin As String)

        Dim CadastraCompra As New SqlConnection(dados)
        CadastraCompra.Open()
        Try
            sql = "Insert INTO WelroRentbHistoricoCompraProduto(IdProduto ,NomeProduto ,CodigoBarras ,fornecedor ,Categoria ,DataCompra ,EstoqueComprada ,PrecoCusto ,PrecoVenda ,PrecoPromocao ,empresa ,MargemLucroVenda ,MargemLucroPromocao,IdAdmin )values(@IdProduto ,@NomeProduto ,@CodigoBarras ,@fornecedor ,@Categoria ,@DataCompra ,@EstoqueComprada ,@PrecoCusto ,@PrecoVenda ,@PrecoPromocao ,@empresa ,@MargemLucroVenda ,@MargemLucroPromocao,@IdAdmin )"
            Dim Cmd As New SqlCommand(sql, CadastraCompra)
            Cmd.Parameters.AddWithValue("IdProduto", IdProduto)
            Cmd.Parameters.AddWithValue("NomeProduto", NomeProduto)
            Cmd.Parameters.AddWithValue("CodigoBarras", CodigoBarras)
            Cmd.Parameters.AddWithValue("fornecedor", fornecedor)
            Cmd.Parameters.AddWithValue("Categoria", Categoria)
            Cmd.Parameters.AddWithValue("DataCompra", DataCompra)
            Cmd.Parameters.AddWithValue("EstoqueComprada", EstoqueComprada)
            Cmd.Parameters.AddWithValue("PrecoCusto", PrecoCusto)
            Cmd.Parameters.AddWithValue("PrecoVenda", PrecoVenda)
            Cmd.Parameters.AddWithValue("PrecoPromocao", PrecoPromocao)
            Cmd.Parameters.AddWithValue("empresa", empresa)
            Cmd.Parameters.AddWithValue("MargemLucroVenda", MargemLucroVenda)
            Cmd.Parameters.AddWithValue("MargemLucroPromocao", MargemLucroPromocao)
            Cmd.Parameters.AddWithValue("IdAdmin", IdAdmin)
            Cmd.ExecuteNonQuery()
            Return True
        Catch ex As Exception
            Throw

        Finally
            CadastraCompra.Close()
            CadastraCompra.Dispose()
            CadastraCompra = Nothing
        End Try
    End Function
    ''' <summary>
    ''' Same history insert as ModuloCadastraHistoricoCompraMULTIUSUARIO, plus the grade and
    ''' notafiscal columns. The caller supplies all sixteen values.
    ''' </summary>
    Public Function ModuloCadastraHistoricoCompra(ByVal IdProduto As String, ByVal NomeProduto As String, ByVal CodigoBarras As String, ByVal fornecedor As String,
                                              ByVal Categoria As String, ByVal DataCompra As String, ByVal EstoqueComprada As String, ByVal PrecoCusto As String,
                                              ByVal PrecoVenda As String, ByVal PrecoPromocao As String, ByVal empresa As String, ByVal MargemLucroVenda As String, ByVal MargemLucroPromocao As String, ByVal IdAdmin As String, ByVal grade As String, ByVal notafiscal As String)

        Dim CadastraCompra As New SqlConnection(dados)
        CadastraCompra.Open()
        Try
            sql = "Insert INTO WelroRentbHistoricoCompraProduto(IdProduto ,NomeProduto ,CodigoBarras ,fornecedor ,Categoria ,DataCompra ,EstoqueComprada ,PrecoCusto ,PrecoVenda ,PrecoPromocao ,empresa ,MargemLucroVenda ,MargemLucroPromocao,IdAdmin,grade,notafiscal )values(@IdProduto ,@NomeProduto ,@CodigoBarras ,@fornecedor ,@Categoria ,@DataCompra ,@EstoqueComprada ,@PrecoCusto ,@PrecoVenda ,@PrecoPromocao ,@empresa ,@MargemLucroVenda ,@MargemLucroPromocao,@IdAdmin,@grade,@notafiscal )"
            Dim Cmd As New SqlCommand(sql, CadastraCompra)
            Cmd.Parameters.AddWithValue("IdProduto", IdProduto)
            Cmd.Parameters.AddWithValue("NomeProduto", NomeProduto)
            Cmd.Parameters.AddWithValue("CodigoBarras", CodigoBarras)
            Cmd.Parameters.AddWithValue("fornecedor", fornecedor)
            Cmd.Parameters.AddWithValue("Categoria", Categoria)
            Cmd.Parameters.AddWithValue("DataCompra", DataCompra)
            Cmd.Parameters.AddWithValue("EstoqueComprada", EstoqueComprada)
            Cmd.Parameters.AddWithValue("PrecoCusto", PrecoCusto)
            Cmd.Parameters.AddWithValue("PrecoVenda", PrecoVenda)
            Cmd.Parameters.AddWithValue("PrecoPromocao", PrecoPromocao)
            Cmd.Parameters.AddWithValue("empresa", empresa)
            Cmd.Parameters.AddWithValue("MargemLucroVenda", MargemLucroVenda)
            Cmd.Parameters.AddWithValue("MargemLucroPromocao", MargemLucroPromocao)
            Cmd.Parameters.AddWithValue("IdAdmin", IdAdmin)
            Cmd.Parameters.AddWithValue("grade", grade)
            Cmd.Parameters.AddWithValue("notafiscal", notafiscal)
            Cmd.ExecuteNonQuery()
            Return True
        Catch ex As Exception
            Throw

        Finally
            CadastraCompra.Close()
            CadastraCompra.Dispose()
            CadastraCompra = Nothing
        End Try
    End Function
#End Region


    ''' <summary>
    ''' Prefix search on client names for the admin. "Ma" matches "Maria" and "Marcos", and an empty
    ''' string returns every client. Unlike the stock searches, an error does not produce Nothing:
    ''' the Catch returns the DataSet.
    ''' </summary>
    Public Function ModuloConsultaCliente(ByVal Nome As String, ByVal IdAdmin As String) As dsClienteNovo
        Dim dsCliente As New dsClienteNovo
        Dim WelroRentbCliente As New SqlConnection(dados)
        WelroRentbCliente.Open()

        Try
            sql = "SELECT * from WelroRentbCliente where Nome LIKE @Nome + '%' and  IdAdmin=@IdAdmin ORDER BY NOME "
            Dim Cmd As New SqlCommand(sql, WelroRentbCliente)
            Cmd.Parameters.AddWithValue("@Nome", Nome)
            Cmd.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim adapter As New SqlDataAdapter(Cmd)
            ' Fill maps the query's columns by name onto the DataSet table WelroRenTbCliente. That
            ' table name belongs to the typed DataSet and is separate from the SQL table name.
            adapter.Fill(dsCliente.WelroRenTbCliente)
            ' The command and adapter are disposed only on this success path. On an error, only
            ' the connection is released, in the Finally.
            Cmd.Dispose()
            adapter.Dispose()
            Return dsCliente
        Catch ex As Exception
            ' The returned table may be empty, or it may hold the rows that were loaded before the
            ' failure, so an empty table can mean either no matches or an error.
            Return dsCliente
        Finally
            WelroRentbCliente.Close()
            WelroRentbCliente.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Returns every client of the admin, sorted by name. Errors follow the same rule as in
    ''' ModuloConsultaCliente: the DataSet is returned, possibly empty.
    ''' </summary>
    Public Function ModuloConsultaClienteSimples(ByVal IdAdmin As String) As dsClienteNovo
        Dim dsCliente As New dsClienteNovo
        Dim WelroRentbCliente As New SqlConnection(dados)
        WelroRentbCliente.Open()

        Try
            sql = "SELECT * from WelroRentbCliente where IdAdmin=@IdAdmin ORDER BY NOME "
            Dim Cmd As New SqlCommand(sql, WelroRentbCliente)
            Cmd.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim adapter As New SqlDataAdapter(Cmd)
            adapter.Fill(dsCliente.WelroRenTbCliente)
            Cmd.Dispose()
            adapter.Dispose()
            Return dsCliente
        Catch ex As Exception
            Return dsCliente
        Finally
            WelroRentbCliente.Close()
            WelroRentbCliente.Dispose()
        End Try
    End Function

End Class
