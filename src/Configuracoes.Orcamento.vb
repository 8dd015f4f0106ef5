' Reads and writes the SQL Server tables behind clients, open quotes, products, stock and
' suppliers, and each query is limited to the given IdAdmin. Each method opens its own
' SqlConnection from the connection string in dados and puts its statement text into the shared
' sql field. It binds its values as parameters and then fills one table of a typed DataSet, copies
' the first row it reads into class-level fields, or runs an insert or update. Callers of the
' field-filling methods read those fields after the call returns. Some methods pass errors on to
' the caller, and others end with a Nothing or False result.
Imports System.Data.SqlClient

Partial Public Class Configuracoes

    ''' <summary>
    ''' Finds clients whose Telefone1 starts with the given text. For example, "3222" matches
    ''' 32221234 and also 3222 itself. An empty string becomes the pattern '%' and returns every
    ''' client of that IdAdmin whose Telefone1 is not null. Characters such as _ or % in the input
    ''' act as LIKE wildcards.
    ''' </summary>
    Function ConsultaClienteTelefoneFixo(Telefone1 As String, IdAdmin As String) As DsClienteNfe
        Dim ds As New DsClienteNfe

        ' conn.Open() sits outside the Try, so a failure to connect reaches the caller as an
        ' exception. Any error after that is passed on to the caller as well.
        Dim conn As New SqlConnection(dados)
        conn.Open()
        Try
            sql = "SELECT IdNumero, cpf, Nome, Endereco, Bairro, Cidade, Uf, Telefone1, telefone2, Obs, Cep, IdAdmin, dddtelefone, dddcelular  from WelroRentbCliente WHERE IdAdmin=@IdAdmin and Telefone1 LIKE @Telefone1 + '%'"
            Dim cmd As SqlCommand = New SqlCommand(sql, conn)
            cmd.Parameters.AddWithValue("@Telefone1", Telefone1)
            cmd.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim da As SqlDataAdapter = New SqlDataAdapter(cmd)
            ' Fill sees that conn is already open, so it uses that connection and leaves it open
            ' for the Finally block to close.
            da.Fill(ds.WelroRenTbCliente)
            Return ds
        Catch ex As Exception
            Throw

        Finally
            ' Finally runs after the Return and after a rethrow alike, so the connection is
            ' released on both paths. Calling Dispose after Close is allowed.
            conn.Close()
            conn.Dispose()
            conn = Nothing
        End Try
    End Function

    ''' <summary>
    ''' Looks up a client by exact name within the IdAdmin. The result comes back through the
    ''' G...Cliente fields, and the function itself reaches no Return, so its value is Nothing.
    ''' </summary>
    Function ModuloConsultaClientePORNOME(NOME As String, IdAdmin As String) As DsCliente
        Dim ds As New DsCliente
        Dim conn As New SqlConnection(dados)
        conn.Open()
        Try
            sql = "SELECT * from WelroRentbCliente WHERE IdAdmin=@IdAdmin and nome=@nome"
            Dim cmd As SqlCommand = New SqlCommand(sql, conn)
            cmd.Parameters.AddWithValue("Nome", NOME)
            cmd.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim da As SqlDataAdapter = New SqlDataAdapter(cmd)
            Dim dr As SqlDataReader = cmd.ExecuteReader
            ' If no client matches, the G...Cliente fields keep what an earlier call left in them.
            ' If a column is DBNull, converting it to String throws. The error reaches the caller, but
            ' the fields before it already hold the new client and the rest hold old values.
            If dr.Read Then


                ' Only the first matching row is read. The query sets no order, so if two clients
                ' share a name, the row the server returns first is the one that fills the fields.
                GnomeCliente = dr("Nome")
                GEnderecoCliente = dr("Endereco")
                GBairroCliente = dr("Bairro")
                GTelefoneCliente = dr("Telefone1")
                GCelularCliente = dr("Telefone2")
                GCidadeCliente = dr("Cidade")
                GUfCliente = dr("UF")
                GCPFCliente = dr("cpf")
            End If

        Catch ex As Exception
            Throw

        Finally
            conn.Close()
            conn.Dispose()
            conn = Nothing
        End Try
    End Function


    ''' <summary>
    ''' Finds the quote session whose IdDataClienteHora matches exactly and stores its Idnumero in
    ''' GIdSessaoOrcamento. The function value itself is Nothing, so callers read the field.
    ''' </summary>
    Function ConsultaIDOrcamentoAberto(IdDataClienteHora As String, IdAdmin As String) As DsIDOrcamento
        Dim ds As New DsIDOrcamento
        Dim conn As New SqlConnection(dados)
        conn.Open()
        Try
            sql = "SELECT * from WelroRentbSessaoOrcamento WHERE IdAdmin=@IdAdmin and IdDataClienteHora=@IdDataClienteHora"
            Dim cmd As SqlCommand = New SqlCommand(sql, conn)
            cmd.Parameters.AddWithValue("@IdDataClienteHora", IdDataClienteHora)
            cmd.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim da As SqlDataAdapter = New SqlDataAdapter(cmd)
            Dim dr As SqlDataReader = cmd.ExecuteReader
            If dr.Read Then


                ' When no session matches, GIdSessaoOrcamento is left as an earlier call set it.
                ' Errors after the connection opens are rethrown to the caller.
                GIdSessaoOrcamento = dr("Idnumero")

            End If

        Catch ex As Exception
            Throw

        Finally
            conn.Close()
            conn.Dispose()
            conn = Nothing
        End Try
    End Function

    ''' <summary>
    ''' Each call inserts one new quote line. Nothing checks for a repeat, so calling it twice with
    ''' the same product adds two rows. It returns True on success and passes any error on to the caller.
    ''' </summary>
    Function CadastraOrcamentoAberto(IdSessao As String, Quantidade As Decimal, Produto As String, CodigoBarras As String, Valor As Decimal, uni As Decimal, IdAdmin As String)
        Dim conn As New SqlConnection(dados)
        conn.Open()
        Try

            ' Each line is tied to its quote by IdSessao, the same key that AtulizaGridOrcamento
            ' filters on to list the lines back.
            sql = "Insert into WelroRentbOrcamentoAberto(IdSessao,Quantidade,Produto,CodigoBarras,Valor,uni,IdAdmin)values(@IdSessao,@Quantidade,@Produto,@CodigoBarras,@Valor,@uni,@IdAdmin)"
            Dim cmd As SqlCommand = New SqlCommand(sql, conn)
            cmd.Parameters.AddWithValue("@IdSessao", IdSessao)
            cmd.Parameters.AddWithValue("@Quantidade", Quantidade)
            cmd.Parameters.AddWithValue("@Produto", Produto)
            cmd.Parameters.AddWithValue("@CodigoBarras", CodigoBarras)
            cmd.Parameters.AddWithValue("@Valor", Valor)
            cmd.Parameters.AddWithValue("@uni", uni)
            cmd.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            cmd.ExecuteNonQuery()
            Return True
        Catch ex As Exception
            Throw

        Finally
            conn.Close()
            conn.Dispose()
            conn = Nothing
        End Try
    End Function

    ''' <summary>
    ''' Lists the lines of one quote session into WelroRenTbOrcamentoAberto, sorted by IdNumero
    ''' ascending. An error inside the Try is caught and not rethrown, and the function then returns
    ''' Nothing instead of a dataset.
    ''' </summary>
    Function AtulizaGridOrcamento(IdSessao As String, IdAdmin As String) As DsOrcamentoAberto
        Dim ds As New DsOrcamentoAberto
        Dim conn As New SqlConnection(dados)
        conn.Open()
        Try
            sql = "SELECT Produto, Quantidade, uni, Valor,CodigoBarras FROM WelroRentbOrcamentoAberto where IdAdmin=@IdAdmin and IdSessao=@IdSessao order by IdNumero asc"
            Dim cmd As SqlCommand = New SqlCommand(sql, conn)
            cmd.Parameters.AddWithValue("@IdSessao", IdSessao)
            cmd.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim da As SqlDataAdapter = New SqlDataAdapter(cmd)
            da.Fill(ds.WelroRenTbOrcamentoAberto)
            Return ds
        Catch ex As Exception

        Finally
            conn.Close()
            conn.Dispose()
            conn = Nothing
        End Try
    End Function

    ''' <summary>
    ''' Writes the closing discount, total, status and client onto the session row chosen by
    ''' IdNumero within the IdAdmin. It returns True once the statement runs, even when no row
    ''' matched, because the affected-row count is not checked. An error inside the Try is caught,
    ''' and the result is then Nothing.
    ''' </summary>
    Function AtualizaFechamentoOrcamento(Desconto As Decimal, Total As Decimal, Status As String, cliente As String, IdNumero As String, IdAdmin As String)
        Dim conn As New SqlConnection(dados)
        conn.Open()
        Try

            sql = "Update WelroRentbSessaoOrcamento set Desconto=@Desconto,total=@total,Status=@Status,cliente=@cliente where IdAdmin=@IdAdmin and IdNumero=@IdNumero and IdAdmin=@IdAdmin"
            Dim cmd As SqlCommand = New SqlCommand(sql, conn)
            cmd.Parameters.AddWithValue("@Desconto", Desconto)
            cmd.Parameters.AddWithValue("@total", Total)
            cmd.Parameters.AddWithValue("@Status", Status)
            cmd.Parameters.AddWithValue("@cliente", cliente)
            cmd.Parameters.AddWithValue("@IdNumero", IdNumero)
            cmd.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            cmd.ExecuteNonQuery()
            Return True
        Catch ex As Exception

        Finally
            conn.Close()
            conn.Dispose()
            conn = Nothing
        End Try
    End Function

    ''' <summary>
    ''' Lists the quote sessions whose Data equals the given value, with the highest IdNumero first.
    ''' Data is sent as a String parameter, so SQL Server converts it to the column's type before
    ''' comparing. An error inside the Try gives Nothing.
    ''' </summary>
    Function BuscaConsultaOrcamento(Data As String, IdAdmin As String) As dsorcamento
        Dim ds As New dsorcamento
        Dim conn As New SqlConnection(dados)
        conn.Open()
        Try
            sql = "SELECT   IdNumero, Data, Cliente, Atendente, Desconto, Total, Status FROM WelroRentbSessaoOrcamento where IdAdmin=@IdAdmin and Data=@Data order by IdNumero desc"
            Dim cmd As SqlCommand = New SqlCommand(sql, conn)
            cmd.Parameters.AddWithValue("@Data", Data)
            cmd.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim da As SqlDataAdapter = New SqlDataAdapter(cmd)
            da.Fill(ds.WelroRenTbSessaoOrcamento)
            Return ds
        Catch ex As Exception

        Finally
            conn.Close()
            conn.Dispose()
            conn = Nothing
        End Try
    End Function

    ''' <summary>
    ''' Fetches the session rows with that Idnumero within the IdAdmin. The table comes back empty
    ''' when none match, and an error gives Nothing.
    ''' </summary>
    Function BuscaConsultaOrcamentoporID(Idnumero As String, IdAdmin As String) As dsorcamento
        Dim ds As New dsorcamento
        Dim conn As New SqlConnection(dados)
        conn.Open()
        Try
            sql = "SELECT   IdNumero, Data, Cliente, Atendente, Desconto, Total, Status FROM WelroRentbSessaoOrcamento where IdAdmin=@IdAdmin and Idnumero=@Idnumero order by IdNumero asc"
            Dim cmd As SqlCommand = New SqlCommand(sql, conn)
            cmd.Parameters.AddWithValue("@Idnumero", Idnumero)
            cmd.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim da As SqlDataAdapter = New SqlDataAdapter(cmd)
            da.Fill(ds.WelroRenTbSessaoOrcamento)
            Return ds
        Catch ex As Exception

        Finally
            conn.Close()
            conn.Dispose()
            conn = Nothing
        End Try
    End Function

    ''' <summary>
    ''' Prefix search on product name over the WelroRenVwEstoqueProdutosJuntos view, sorted by name.
    ''' For example, "Ca" matches Caneta and Caderno, and an empty string lists all products of the
    ''' IdAdmin.
    ''' </summary>
    Function NovoRelatorioEstoqueOnline(nomeproduto As String, IdAdmin As String) As DsEstoqueReposicao
        Dim ds As New DsEstoqueReposicao
        Dim conn As New SqlConnection(dados)
        conn.Open()
        Try
            sql = "Select  NomeProduto, Quantidade, Categoria, CodigoBarras from WelroRenVwEstoqueProdutosJuntos WHERE IdAdmin=@IdAdmin and NomeProduto LIKE @NomeProduto + '%' order by NomeProduto asc"
            Dim cmd As SqlCommand = New SqlCommand(sql, conn)
            cmd.Parameters.AddWithValue("@NomeProduto", nomeproduto)
            cmd.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim da As SqlDataAdapter = New SqlDataAdapter(cmd)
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
    ''' Returns products dated between data1 and data2 whose name starts with Produto and whose
    ''' fornecedor equals the given text exactly. BETWEEN includes both ends, and if data1 is later
    ''' than data2 no row can match. An empty fornecedor matches only rows whose fornecedor is
    ''' empty, while an empty Produto matches any name.
    ''' </summary>
    Function NovoRelatorioEstoqueInicial(Produto As String, data1 As Date, data2 As Date, fornecedor As String, IdAdmin As String) As DsEstoqueInicial
        Dim ds As New DsEstoqueInicial
        Dim conn As New SqlConnection(dados)
        conn.Open()
        Try
            sql = "Select Data,Produto,CodigoBarras,estoqueInicial,PrecoCusto,PrecoCusto,PrecoVenda,PrecoPromocao  from WelroRentbNomeProduto WHERE IdAdmin=@IdAdmin and Produto LIKE @Produto + '%' And (data BETWEEN @data1 AND @data2)and (fornecedor=@fornecedor) order by Produto asc"
            Dim cmd As SqlCommand = New SqlCommand(sql, conn)
            cmd.Parameters.AddWithValue("@Produto", Produto)
            cmd.Parameters.AddWithValue("@data1", data1)
            cmd.Parameters.AddWithValue("@data2", data2)
            cmd.Parameters.AddWithValue("@fornecedor", fornecedor)
            cmd.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim da As SqlDataAdapter = New SqlDataAdapter(cmd)
            da.Fill(ds.WelroRenTbNomeProduto)
            Return ds
        Catch ex As Exception

        Finally
            conn.Close()
            conn.Dispose()
            conn = Nothing
        End Try
    End Function

    ''' <summary>
    ''' Works like NovoRelatorioEstoqueInicial over the same inclusive date range, but it matches an
    ''' exact bar code and has no supplier filter.
    ''' </summary>
    Function NovoRelatorioEstoqueInicialporCodigoBarras(CodigoBarras As String, data1 As Date, data2 As Date, IdAdmin As String) As DsEstoqueInicial
        Dim ds As New DsEstoqueInicial
        Dim conn As New SqlConnection(dados)
        conn.Open()
        Try
            sql = "Select Data,Produto,CodigoBarras,estoqueInicial,PrecoCusto,PrecoCusto,PrecoVenda,PrecoPromocao  from WelroRentbNomeProduto WHERE IdAdmin=@IdAdmin and CodigoBarras=@CodigoBarras And (data BETWEEN @data1 AND @data2) order by Produto asc"
            Dim cmd As SqlCommand = New SqlCommand(sql, conn)
            cmd.Parameters.AddWithValue("@CodigoBarras", CodigoBarras)
            cmd.Parameters.AddWithValue("@data1", data1)
            cmd.Parameters.AddWithValue("@data2", data2)
            cmd.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim da As SqlDataAdapter = New SqlDataAdapter(cmd)
            da.Fill(ds.WelroRenTbNomeProduto)
            Return ds
        Catch ex As Exception

        Finally
            conn.Close()
            conn.Dispose()
            conn = Nothing
        End Try
    End Function

    ''' <summary>
    ''' Prefix search over active products only, those with Status 'Sim'. It returns IdNumero,
    ''' Produto and CodigoBarras. That IdNumero is the key that CarregaProdutoComprasNovos and
    ''' CarregaProdutoComprasExpress look up in the same table.
    ''' </summary>
    Function NovoReposicaoEstoque(Produto As String, loja As String, IdAdmin As String) As dsProdutos
        Dim ds As New dsProdutos
        Dim conn As New SqlConnection(dados)
        conn.Open()
        Try
            sql = "Select  IdNumero,Produto,CodigoBarras from WelroRentbNomeProduto WHERE IdAdmin=@IdAdmin and Produto LIKE @Produto + '%' and Status='Sim' order by Produto asc"
            Dim cmd As SqlCommand = New SqlCommand(sql, conn)
            cmd.Parameters.AddWithValue("@Produto", Produto)
            cmd.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim da As SqlDataAdapter = New SqlDataAdapter(cmd)
            da.Fill(ds.WelroRenTbNomeProduto)
            Return ds
        Catch ex As Exception

        Finally
            conn.Close()
            conn.Dispose()
            conn = Nothing
        End Try
    End Function

    ''' <summary>
    ''' It fills the g...Compra fields, gCodigoBarras and gDescricaoProduto from the first active
    ''' product with this IdNumero. It returns True when a row was read. It returns Nothing when no
    ''' row matched and passes any error on to the caller.
    ''' </summary>
    Function CarregaProdutoComprasNovos(IdNumero As String, loja As String, IdAdmin As String)
        Dim conn As New SqlConnection(dados)
        conn.Open()
        Try
            ' Status='Sim' limits the lookup to active products. The IdNumero of an inactive
            ' product therefore gives Nothing, the same as an unknown one.
            sql = "Select * from WelroRentbNomeProduto where Status='Sim' And IdAdmin=@IdAdmin and IdNumero=@IdNumero"
            Dim cmd As SqlCommand = New SqlCommand(sql, conn)
            cmd.Parameters.AddWithValue("@IdNumero", IdNumero)
            cmd.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim dr As SqlDataReader = cmd.ExecuteReader
            ' A DBNull column throws on the String conversion. The error reaches the caller, and
            ' the fields are left partly from this product and partly from the last one loaded.
            If dr.Read Then
                gCodigoBarras = dr("CodigoBarras")
                gDescricaoProduto = dr("Descricao")
                gEstoqueInicialCompra = dr("EstoqueInicial")
                gCategoriaCompra = dr("Categoria")
                gFornecedorCompra = dr("Fornecedor")
                gPrecoVendaCompra = dr("PrecoVenda")
                gPrecoPromocaoCompra = dr("PrecoPromocao")
                gPrecoCustoCompra = dr("PrecoCusto")
                gEmpresaCompra = dr("Empresa")
                gMargemLucroVenda = dr("MargemLucroVenda")
                gMargemLucroPromocao = dr("MargemLucroPromocao")
                ' Returning inside the Try still runs the Finally block, so the connection is
                ' closed before the caller sees True.
                Return True

            End If
        Catch ex As Exception
            Throw

        Finally
            conn.Close()
            conn.Dispose()
            conn = Nothing
        End Try
    End Function

    ''' <summary>
    ''' This reads the same columns as CarregaProdutoComprasNovos and fills the same fields. The
    ''' only difference is that it takes no loja argument.
    ''' </summary>
    Function CarregaProdutoComprasExpress(IdNumero As String, IdAdmin As String)
        Dim conn As New SqlConnection(dados)
        conn.Open()
        Try
            sql = "Select * from WelroRentbNomeProduto where Status='Sim' And IdNumero=@IdNumero and IdAdmin=@IdAdmin"
            Dim cmd As SqlCommand = New SqlCommand(sql, conn)
            cmd.Parameters.AddWithValue("@IdNumero", IdNumero)
            cmd.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim dr As SqlDataReader = cmd.ExecuteReader
            ' Errors inside the Try are caught and not rethrown here. A failed read therefore ends
            ' with Nothing, the same result as no matching row.
            If dr.Read Then
                gCodigoBarras = dr("CodigoBarras")
                gDescricaoProduto = dr("Descricao")
                gEstoqueInicialCompra = dr("EstoqueInicial")
                gCategoriaCompra = dr("Categoria")
                gFornecedorCompra = dr("Fornecedor")
                gPrecoVendaCompra = dr("PrecoVenda")
                gPrecoPromocaoCompra = dr("PrecoPromocao")
                gPrecoCustoCompra = dr("PrecoCusto")
                gEmpresaCompra = dr("Empresa")
                gMargemLucroVenda = dr("MargemLucroVenda")
                gMargemLucroPromocao = dr("MargemLucroPromocao")
                Return True

            End If
        Catch ex As Exception

        Finally
            conn.Close()
            conn.Dispose()
            conn = Nothing
        End Try
    End Function

    ''' <summary>
    ''' Overwrites the stock row for IdProduto with the given values. They arrive as strings, and
    ''' SQL Server converts them to the column types, so text it cannot convert to a column's type
    ''' raises an error.
    ''' </summary>
    Function ModuloAtualizaEstoqueNOVO(IdProduto As String, NomeProduto As String, Quantidade As String, Categoria As String, Fornecedor As String, PrecoCusto As String, PrecoVenda As String, PrecoPromocao As String, LOJA As String, IdAdmin As String) As Boolean
        Dim conn As New SqlConnection(dados)
        conn.Open()
        Try
            sql = "Update WelroRentbEstoque Set NomeProduto=@NomeProduto,Quantidade=@Quantidade,Categoria=@Categoria,Fornecedor=@Fornecedor,PrecoCusto=@PrecoCusto,PrecoVenda=@PrecoVenda,PrecoPromocao=@PrecoPromocao where IdAdmin=@IdAdmin and IdProduto=@IdProduto"
            Dim cmd As SqlCommand = New SqlCommand(sql, conn)
            cmd.Parameters.AddWithValue("@IdProduto", IdProduto)
            cmd.Parameters.AddWithValue("@NomeProduto", NomeProduto)
            cmd.Parameters.AddWithValue("@Quantidade", Quantidade)
            cmd.Parameters.AddWithValue("@Categoria", Categoria)
            cmd.Parameters.AddWithValue("@Fornecedor", Fornecedor)
            cmd.Parameters.AddWithValue("@PrecoCusto", PrecoCusto)
            cmd.Parameters.AddWithValue("@PrecoVenda", PrecoVenda)
            cmd.Parameters.AddWithValue("@PrecoPromocao", PrecoPromocao)
            cmd.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            cmd.ExecuteNonQuery()
            ' The result is True once the statement runs, even when no row has that IdProduto. If
            ' an error is caught, the Boolean result falls back to its default, False.
            Return True


        Catch ex As Exception

        Finally
            conn.Close()
            conn.Dispose()
            conn = Nothing
        End Try
    End Function

    ''' <summary>
    ''' Reads the stock quantity and the three prices for one IdProduto into the gQuantidadeReal...
    ''' fields. The function value is Nothing, and when no row matches the fields keep their earlier
    ''' values. Errors are rethrown to the caller.
    ''' </summary>
    Function NovoReposicaoEstoqueReal(IdProduto As String, loja As String, IdAdmin As String) As DsCompraEstoqueNovo
        Dim ds As New DsCompraEstoqueNovo
        Dim conn As New SqlConnection(dados)
        conn.Open()
        Try
            sql = "Select  * from WelroRentbESTOQUE WHERE IdProduto=@IdProduto and IdAdmin=@IdAdmin"
            Dim cmd As SqlCommand = New SqlCommand(sql, conn)
            cmd.Parameters.AddWithValue("@IdProduto", IdProduto)
            cmd.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim dr As SqlDataReader = cmd.ExecuteReader
            If dr.Read Then
                gQuantidadeRealEstoque = dr("Quantidade")
                gQuantidadeRealPrecoCusto = dr("PrecoCusto")
                gQuantidadeRealPrecoVenda = dr("PrecoVenda")
                gQuantidadeRealPrecoPromocao = dr("PrecoPromocao")
            End If

        Catch ex As Exception
            Throw

        Finally
            conn.Close()
            conn.Dispose()
            conn = Nothing
        End Try
    End Function

    ''' <summary>
    ''' Returns all suppliers of the IdAdmin sorted by nome. An error inside the Try gives Nothing.
    ''' </summary>
    Function FornecedorNOVO(LOJA As String, IdAdmin As String) As DataSet10
        Dim ds As New DataSet10
        Dim conn As New SqlConnection(dados)
        conn.Open()
        Try

            sql = "Select * from WelroRentbFornecedor where IdAdmin=@IdAdmin order by nome"
            Dim cmd As SqlCommand = New SqlCommand(sql, conn)
            cmd.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim da As SqlDataAdapter = New SqlDataAdapter(cmd)
            da.Fill(ds.WelroRenTbFornecedor)
            Return ds
        Catch ex As Exception

        Finally
            conn.Close()
            conn.Dispose()
            conn = Nothing
        End Try
    End Function

    ''' <summary>
    ''' Returns the same supplier rows as FornecedorNOVO, but without ORDER BY, so the rows come
    ''' back in whatever order the server returns them.
    ''' </summary>
    Function Fornecedor(IdAdmin As String) As DataSet10
        Dim ds As New DataSet10
        Dim conn As New SqlConnection(dados)
        conn.Open()
        Try

            sql = "Select * from WelroRentbFornecedor where IdAdmin=@IdAdmin"
            Dim cmd As SqlCommand = New SqlCommand(sql, conn)
            cmd.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim da As SqlDataAdapter = New SqlDataAdapter(cmd)
            da.Fill(ds.WelroRenTbFornecedor)
            Return ds
        Catch ex As Exception

        Finally
            conn.Close()
            conn.Dispose()
            conn = Nothing
        End Try
    End Function

End Class
