' Reads and updates a store's till payments, product maintenance view, product and stock records,
' change log, quote sessions and customer lookups in SQL Server. Every statement carries the
' IdAdmin the caller passes, either as a filter or as an inserted column. Each method opens its
' own connection from dados, assigns the shared sql field, binds each caller value as a parameter,
' runs one statement and closes the connection in Finally. Queries fill a typed dataset table
' through a SqlDataAdapter and return the dataset, while updates and inserts return True. No state
' is kept between calls and no call order is needed, but failures differ: three methods rethrow,
' and the rest swallow the exception and return Nothing.
Imports System.Data.SqlClient
Partial Public Class Configuracoes

    ''' <summary>
    ''' Returns the payment rows of one till movement for this store account, ordered by IdNumero.
    ''' If the query throws, the Catch passes the exception on to the caller, so the caller never
    ''' gets Nothing.
    ''' </summary>
    Function BuscasPagamentosCaixaCancelar(ByVal idMovimento As String, ByVal IdAdmin As String) As DsPagamentoCaixa
        Dim ds As New DsPagamentoCaixa
        Dim con As New SqlConnection(dados)
        ' Open sits before Try, so if it fails the exception reaches the caller in every method
        ' here, even those with an empty Catch. The Finally is not entered then, and since no
        ' connection was opened there is nothing to close.
        con.Open()
        Try
            ' sql is not declared in the method, so it lives outside it. Every method in this file
            ' overwrites it before building its command, so none depends on a value left by
            ' another.
            sql = "SELECT * FROM WelroRentbPagamentoAuxilixarCaixa WHERE idMovimento=@idMovimento and IdAdmin=@IdAdmin ORDER BY IdNumero"

            Dim cmd As New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@idMovimento", idMovimento)
            cmd.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim da As New SqlDataAdapter(cmd)
            ' The connection is already open, so Fill uses it and leaves it open. The filled
            ' dataset is disconnected, so it stays usable after Finally closes the connection.
            da.Fill(ds.WelroRenTbPagamentoAuxilixarCaixa)
            ' Returning from inside Try still runs Finally before control reaches the caller, so
            ' the connection is closed once the result is built.
            Return ds
        Catch ex As Exception
            Throw
        Finally
            con.Close()
            con.Dispose()
            con = Nothing
        End Try
    End Function

    ''' <summary>
    ''' Returns every payment row of the account sorted by nome. No matching rows still gives a
    ''' dataset with an empty table. An exception inside Try is swallowed by the empty Catch, and
    ''' the function then ends without a Return, so the caller gets Nothing.
    ''' </summary>
    Function BuscasPagamentosCadastrados(ByVal IdAdmin As String) As DsPagamento
        Dim ds As New DsPagamento
        Dim con As New SqlConnection(dados)
        con.Open()
        Try
            sql = "SELECT * FROM WelroRentbPagamento where IdAdmin=@IdAdmin order by nome "
            Dim cmd As New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim da As New SqlDataAdapter(cmd)
            da.Fill(ds.WelroRenTbPagamento)
            Return ds
        Catch ex As Exception
        Finally
            con.Close()
            con.Dispose()
            con = Nothing
        End Try
    End Function


    'Função Atualizar Pagamento Com Desconto e troco e valor total 
    Function AtualizaPagamentoDiario(ByVal IdNumero As Integer, ByVal SubTotal As Decimal, ByVal Desconto As Decimal, ByVal Valorpago As Decimal,
                                     ByVal Troco As String, ByVal TipoPagamento As String, ByVal Total As Decimal, ByVal IdAdmin As String)


        ' Updates one payment row, picked by IdNumero within the account, with totals the caller
        ' has already worked out. Nothing is computed here, so Total is stored as given rather
        ' than derived from SubTotal and Desconto. Troco arrives as a String, so AddWithValue
        ' sends it as text, not as a decimal like the other amounts.
        Dim con As New SqlConnection(dados)
        con.Open()
        Try
            sql = "Update WelroRentbPagamentoAuxilixarCaixa set " _
          & "SubTotal=@SubTotal," _
          & "Desconto=@Desconto," _
          & "Valorpago=@Valorpago," _
          & "Troco=@Troco," _
          & "TipoPagamento=@TipoPagamento," _
          & "Total=@Total where IdAdmin=@IdAdmin and IdNumero=@IdNumero"

            Dim cmd As New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@SubTotal", SubTotal)
            cmd.Parameters.AddWithValue("@Desconto", Desconto)
            cmd.Parameters.AddWithValue("@Valorpago", Valorpago)
            cmd.Parameters.AddWithValue("@Troco", Troco)
            cmd.Parameters.AddWithValue("@TipoPagamento", TipoPagamento)
            cmd.Parameters.AddWithValue("@Total", Total)
            cmd.Parameters.AddWithValue("@IdNumero", IdNumero)
            cmd.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            ' The affected-row count is ignored, so True comes back even when no row matches
            ' IdNumero and IdAdmin. A database error is rethrown rather than turned into a return
            ' value.
            cmd.ExecuteNonQuery()
            Return True
        Catch ex As Exception
            Throw
        Finally
            con.Close()
            con.Dispose()
            con = Nothing
        End Try
    End Function

    ''' <summary>
    ''' Sets Vendedor on a row of the till session-movement table, not the payment table used by its
    ''' neighbours, picked by IdNumero and IdAdmin. It returns True even if no row matched. If the
    ''' statement fails, the empty Catch swallows the exception and the result is Nothing.
    ''' </summary>
    Function AtualizaVendedorPagamento(ByVal IdNumero As Integer, ByVal Vendedor As String, ByVal IdAdmin As String)


        Dim con As New SqlConnection(dados)
        con.Open()
        Try
            sql = "Update WelroRentbSessaoMoviementoCaixa set " _
          & "Vendedor=@Vendedor where IdAdmin=@IdAdmin and IdNumero=@IdNumero"

            Dim cmd As New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Vendedor", Vendedor)
            cmd.Parameters.AddWithValue("@IdNumero", IdNumero)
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
    ''' Filters on IdMovimento rather than IdNumero, so every payment row of the movement is
    ''' rewritten: a movement with three payment rows gets the same SubTotal, Total and
    ''' ItensVendidos on all three. SubTotal arrives as a String and is sent as text, while Total is
    ''' Decimal.
    ''' </summary>
    Function AtualizaCancelamentoVenda(ByVal IdMovimento As Integer, ByVal SubTotal As String, ByVal Total As Decimal, ByVal ItensVendidos As String, ByVal IdAdmin As String)
        Dim con As New SqlConnection(dados)
        con.Open()
        Try
            sql = "Update WelroRentbPagamentoAuxilixarCaixa set " _
          & "SubTotal=@SubTotal," _
          & "Total=@Total," _
          & "ItensVendidos=@ItensVendidos where IdMovimento=@IdMovimento and IdAdmin=@IdAdmin"

            Dim cmd As New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@SubTotal", SubTotal)
            cmd.Parameters.AddWithValue("@Total", Total)
            cmd.Parameters.AddWithValue("@ItensVendidos", ItensVendidos)
            cmd.Parameters.AddWithValue("@IdMovimento", IdMovimento)
            cmd.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            cmd.ExecuteNonQuery()
            ' True does not mean any row changed. A failure inside Try is swallowed and gives
            ' Nothing instead.
            Return True
        Catch ex As Exception
        Finally
            con.Close()
            con.Dispose()
            con = Nothing
        End Try
    End Function

    ''' <summary>
    ''' Looks up products in the maintenance view by exact barcode, limited to rows whose Status is
    ''' 'Sim'. Because the test is equality, a partial code matches nothing. If more than one row
    ''' carries the barcode, all of them are returned, ordered by Produto. Errors inside Try yield
    ''' Nothing.
    ''' </summary>
    Function BuscaManutencaoProduto(ByVal CodigoBarras As String, ByVal IdAdmin As String) As DsManuntecaoProdutos
        Dim ds As New DsManuntecaoProdutos
        Dim con As New SqlConnection(dados)
        con.Open()
        Try
            sql = "SELECT * FROM WelroRenVwManutencaoProdutos WHERE IdAdmin=@IdAdmin and CodigoBarras=@CodigoBarras and Status='Sim' ORDER BY Produto"

            Dim cmd As New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@CodigoBarras", CodigoBarras)
            cmd.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim da As New SqlDataAdapter(cmd)
            da.Fill(ds.WelroRenVwManutencaoProdutos)
            Return ds
        Catch ex As Exception
        Finally
            con.Close()
            con.Dispose()
            con = Nothing
        End Try
    End Function
    ''' <summary>
    ''' Runs exactly the same query as BuscaManutencaoProduto, so it returns the same rows for the
    ''' same arguments.
    ''' </summary>
    Function BuscaOrdernarVitrineBarras(ByVal CodigoBarras As String, ByVal IdAdmin As String) As DsManuntecaoProdutos
        Dim ds As New DsManuntecaoProdutos
        Dim con As New SqlConnection(dados)
        con.Open()
        Try
            sql = "SELECT * FROM WelroRenVwManutencaoProdutos WHERE IdAdmin=@IdAdmin and CodigoBarras=@CodigoBarras and Status='Sim' ORDER BY Produto"

            Dim cmd As New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@CodigoBarras", CodigoBarras)
            cmd.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim da As New SqlDataAdapter(cmd)
            da.Fill(ds.WelroRenVwManutencaoProdutos)
            Return ds
        Catch ex As Exception
        Finally
            con.Close()
            con.Dispose()
            con = Nothing
        End Try
    End Function
    Function BuscaProdutoBalcao(ByVal Produto As String, ByVal IdAdmin As String) As DsManuntecaoProdutos
        Dim ds As New DsManuntecaoProdutos
        Dim con As New SqlConnection(dados)
        con.Open()
        Try
            ' Substring match on the product name. The search text is wrapped in % on both sides,
            ' so 'Cola' finds 'Coca Cola 2L'. An empty string becomes '%%' and returns every
            ' Status 'Sim' product of the account. Any % or _ inside the search text also acts as
            ' a wildcard.
            sql = "SELECT * FROM WelroRenVwManutencaoProdutos WHERE (Produto like '%'+ @Produto+'%') and (IdAdmin=@IdAdmin) " &
                " and (Status='Sim') ORDER BY Produto"

            Dim cmd As New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Produto", Produto)
            cmd.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim da As New SqlDataAdapter(cmd)
            da.Fill(ds.WelroRenVwManutencaoProdutos)
            Return ds
        Catch ex As Exception
        Finally
            con.Close()
            con.Dispose()
            con = Nothing
        End Try
    End Function
    ''' <summary>
    ''' Returns the same rows as BuscaManutencaogeral below; only the parentheses in the WHERE
    ''' differ.
    ''' </summary>
    Function BuscaProdutoBalcaoTodos(ByVal IdAdmin As String) As DsManuntecaoProdutos
        Dim ds As New DsManuntecaoProdutos
        Dim con As New SqlConnection(dados)
        con.Open()
        Try
            sql = "SELECT * FROM WelroRenVwManutencaoProdutos WHERE (IdAdmin=@IdAdmin) " &
                " and (Status='Sim') ORDER BY Produto"

            Dim cmd As New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim da As New SqlDataAdapter(cmd)
            da.Fill(ds.WelroRenVwManutencaoProdutos)
            Return ds
        Catch ex As Exception
        Finally
            con.Close()
            con.Dispose()
            con = Nothing
        End Try
    End Function
    ''' <summary>
    ''' Whole Status 'Sim' catalogue of the account sorted by Produto. An account with no such rows
    ''' gets a dataset with an empty table, not Nothing.
    ''' </summary>
    Function BuscaManutencaogeral(ByVal IdAdmin As String) As DsManuntecaoProdutos
        Dim ds As New DsManuntecaoProdutos
        Dim con As New SqlConnection(dados)
        con.Open()
        Try
            sql = "SELECT * FROM WelroRenVwManutencaoProdutos WHERE IdAdmin=@IdAdmin and Status='Sim' ORDER BY Produto"
            Dim cmd As New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim da As New SqlDataAdapter(cmd)
            da.Fill(ds.WelroRenVwManutencaoProdutos)
            Return ds
        Catch ex As Exception
        Finally
            con.Close()
            con.Dispose()
            con = Nothing
        End Try
    End Function
    ''' <summary>
    ''' Returns the same rows as BuscaProdutoBalcao for the same arguments, with the same substring
    ''' and wildcard behaviour.
    ''' </summary>
    Function BuscaManutencaoProdutoPORNOME(ByVal Produto As String, ByVal IdAdmin As String) As DsManuntecaoProdutos
        Dim ds As New DsManuntecaoProdutos
        Dim con As New SqlConnection(dados)
        con.Open()
        Try
            sql = "SELECT * FROM WelroRenVwManutencaoProdutos WHERE IdAdmin=@IdAdmin and Status='Sim' And (Produto LIKE '%'+ @Produto + '%') ORDER BY Produto"

            Dim cmd As New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Produto", Produto)
            cmd.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim da As New SqlDataAdapter(cmd)
            da.Fill(ds.WelroRenVwManutencaoProdutos)
            Return ds
        Catch ex As Exception
        Finally
            con.Close()
            con.Dispose()
            con = Nothing
        End Try
    End Function

    ''' <summary>
    ''' Exact category match with no wildcard added, so 'Bebida' does not return rows whose
    ''' Categoria is 'Bebidas'.
    ''' </summary>
    Function BuscaManutencaoProdutoPOrCategoria(ByVal Categoria As String, ByVal IdAdmin As String) As DsManuntecaoProdutos
        Dim ds As New DsManuntecaoProdutos
        Dim con As New SqlConnection(dados)
        con.Open()
        Try
            sql = "SELECT * FROM WelroRenVwManutencaoProdutos WHERE IdAdmin=@IdAdmin and Status='Sim' And (Categoria=@Categoria) ORDER BY Produto"

            Dim cmd As New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Categoria", Categoria)
            cmd.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim da As New SqlDataAdapter(cmd)
            da.Fill(ds.WelroRenVwManutencaoProdutos)
            Return ds
        Catch ex As Exception
        Finally
            con.Close()
            con.Dispose()
            con = Nothing
        End Try
    End Function
    ''' <summary>
    ''' Same query as BuscaManutencaoProdutoPORNOME apart from whitespace, so it returns the same
    ''' rows.
    ''' </summary>
    Function BuscaOrderVitrineProduto(ByVal Produto As String, ByVal IdAdmin As String) As DsManuntecaoProdutos
        Dim ds As New DsManuntecaoProdutos
        Dim con As New SqlConnection(dados)
        con.Open()
        Try
            sql = "SELECT * FROM WelroRenVwManutencaoProdutos WHERE IdAdmin=@IdAdmin and Status='Sim' And (Produto LIKE '%'+ @Produto + '%')  ORDER BY Produto"

            Dim cmd As New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Produto", Produto)
            cmd.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim da As New SqlDataAdapter(cmd)
            da.Fill(ds.WelroRenVwManutencaoProdutos)
            Return ds
        Catch ex As Exception
        Finally
            con.Close()
            con.Dispose()
            con = Nothing
        End Try
    End Function


    ''' <summary>
    ''' Adds destaque='Sim' to the category filter, so only flagged products of that category come
    ''' back. They are sorted by Produto, not by the vitrine position that CarregaOrderVitrine uses.
    ''' </summary>
    Function BuscaOrderVitrineCategoria(ByVal categoria As String, ByVal IdAdmin As String) As DsManuntecaoProdutos
        Dim ds As New DsManuntecaoProdutos
        Dim con As New SqlConnection(dados)
        con.Open()
        Try
            sql = "SELECT * FROM WelroRenVwManutencaoProdutos WHERE IdAdmin=@IdAdmin and Status='Sim' And (categoria=@categoria) and destaque='Sim' ORDER BY Produto"

            Dim cmd As New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@categoria", categoria)
            cmd.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim da As New SqlDataAdapter(cmd)
            da.Fill(ds.WelroRenVwManutencaoProdutos)
            Return ds
        Catch ex As Exception
        Finally
            con.Close()
            con.Dispose()
            con = Nothing
        End Try
    End Function


    Function CarregaOrderVitrine(ByVal IdAdmin As String) As DsManuntecaoProdutos
        Dim ds As New DsManuntecaoProdutos
        Dim con As New SqlConnection(dados)
        con.Open()
        Try
            ' The CAST makes the order numeric: vitrine values '1', '10', '2' sort as 1, 2, 10
            ' instead of the text order 1, 10, 2. A NULL vitrine stays NULL and sorts first in
            ' ascending order. A value that cannot be cast to int makes the query fail inside Try,
            ' and the empty Catch turns that into Nothing.
            sql = "SELECT * FROM WelroRenVwManutencaoProdutos WHERE IdAdmin=@IdAdmin and Status='Sim' And  destaque='Sim' ORDER BY CAST(vitrine AS int) asc"

            Dim cmd As New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim da As New SqlDataAdapter(cmd)
            da.Fill(ds.WelroRenVwManutencaoProdutos)
            Return ds
        Catch ex As Exception
        Finally
            con.Close()
            con.Dispose()
            con = Nothing
        End Try
    End Function
    ''' <summary>
    ''' Identical query to BuscaOrderVitrineProduto and BuscaManutencaoProdutoPORNOME.
    ''' </summary>
    Function BuscaOrdenarVitrine(ByVal Produto As String, ByVal IdAdmin As String) As DsManuntecaoProdutos
        Dim ds As New DsManuntecaoProdutos
        Dim con As New SqlConnection(dados)
        con.Open()
        Try
            sql = "SELECT * FROM WelroRenVwManutencaoProdutos WHERE IdAdmin=@IdAdmin and Status='Sim' And (Produto LIKE '%'+ @Produto + '%') ORDER BY Produto"
            Dim cmd As New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Produto", Produto)
            cmd.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim da As New SqlDataAdapter(cmd)
            da.Fill(ds.WelroRenVwManutencaoProdutos)
            Return ds
        Catch ex As Exception
        Finally
            con.Close()
            con.Dispose()
            con = Nothing
        End Try
    End Function

    ''' <summary>
    ''' Overwrites Produto, CodigoBarras, Descricao and Status of one product row chosen by IdNumero
    ''' within the account. All four are written every time, so a caller changing only one must pass
    ''' the current values of the others. IdNumero arrives as a String and is sent as text.
    ''' </summary>
    Function AtualizaItensEstoqueWelroRentbnomeProduto(ByVal IdNumero As String, ByVal Produto As String, ByVal CodigoBarras As String, ByVal Descricao As String,
                                                       ByVal Status As String, ByVal IdAdmin As String)
        Dim con As New SqlConnection(dados)
        con.Open()
        Try
            sql = "Update WelroRentbNomeProduto set Produto=@Produto,CodigoBarras=@CodigoBarras,Descricao=@Descricao,Status=@Status" _
            & " where IdAdmin=@IdAdmin and IdNumero=@IdNumero"
            Dim cmd As New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@IdNumero", IdNumero)
            cmd.Parameters.AddWithValue("@Produto", Produto)
            cmd.Parameters.AddWithValue("@CodigoBarras", CodigoBarras)
            cmd.Parameters.AddWithValue("@Descricao", Descricao)
            cmd.Parameters.AddWithValue("@Status", Status)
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
    ''' Sets Quantidade to the given value rather than adding to it: with 3 stored, passing 5 leaves
    ''' 5, not 8. NomeProduto is rewritten in the same statement. Unlike most methods here, it
    ''' rethrows, so a stock update failure reaches the caller.
    ''' </summary>
    Function AtualizaItensEstoqueWelroRentbEstoque(ByVal NomeProduto As String, ByVal IdProduto As String,
                                                ByVal Quantidade As Decimal, ByVal IdAdmin As String)
        Dim con As New SqlConnection(dados)
        con.Open()
        Try
            sql = "Update WelroRentbEstoque set NomeProduto=@NomeProduto,Quantidade=@Quantidade" _
            & " where IdAdmin=@IdAdmin and idproduto=@IdProduto"

            Dim cmd As New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@NomeProduto", NomeProduto)
            cmd.Parameters.AddWithValue("@IdProduto", IdProduto)
            cmd.Parameters.AddWithValue("@Quantidade", Quantidade)
            cmd.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            cmd.ExecuteNonQuery()
            Return True
        Catch ex As Exception
            Throw
        Finally
            con.Close()
            con.Dispose()
            con = Nothing
        End Try
    End Function

    ''' <summary>
    ''' Inserts one change-log row holding the user, the product id, the date and the values passed
    ''' in. It reads nothing from the product tables, so the row records whatever the caller
    ''' supplies. A failed insert is swallowed and gives Nothing, so a missing log row is not raised
    ''' as an error.
    ''' </summary>
    Function GragaLOGAlteracaoProduto(ByVal usuario As String, ByVal IdProduto As String, ByVal data As Date, ByVal Produto As String, ByVal CodigoBarras As String,
                                      ByVal Descricao As String, ByVal IdAdmin As String)
        Dim con As New SqlConnection(dados)
        con.Open()
        Try
            sql = "Insert into WelroRentbLogManuntecaoProduto(Usuario,IdProduto,data,Produto,CodigoBarras,Descricao,IdAdmin)" _
             & "values(@Usuario,@Idproduto,@data,@Produto,@CodigoBarras,@Descricao,@IdAdmin)"

            Dim cmd As New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Usuario", usuario)
            cmd.Parameters.AddWithValue("@IdProduto", IdProduto)
            cmd.Parameters.AddWithValue("@data", data)
            cmd.Parameters.AddWithValue("@Produto", Produto)
            cmd.Parameters.AddWithValue("@CodigoBarras", CodigoBarras)
            cmd.Parameters.AddWithValue("@Descricao", Descricao)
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
    ''' Inserts one quote session row, storing idDataClienteHora exactly as the caller builds it. It
    ''' does not check for an existing row with the same value, and it returns True rather than any
    ''' generated id.
    ''' </summary>
    Function CadastraIdOrvamento(ByVal Data As Date, ByVal Cliente As String, ByVal Atendente As String, ByVal idDataClienteHora As String, ByVal IdAdmin As String)

        Dim con As New SqlConnection(dados)
        con.Open()
        Try
            sql = "Insert into WelroRentbSessaoOrcamento(Data,Cliente,Atendente,idDataClienteHora,IdAdmin)" _
               & "values(@Data,@Cliente,@Atendente,@idDataClienteHora,@IdAdmin)"

            Dim cmd As New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Data", Data)
            cmd.Parameters.AddWithValue("@Cliente", Cliente)
            cmd.Parameters.AddWithValue("@Atendente", Atendente)
            cmd.Parameters.AddWithValue("@idDataClienteHora", idDataClienteHora)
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
    ''' Finds customers of the account whose Nome starts with the given text. Only a trailing % is
    ''' appended, so 'Ana' matches 'Ana Paula' but not 'Mariana'. An empty string returns every
    ''' customer of the account.
    ''' </summary>
    Function ConsultaClienteNome(ByVal NOME As String, ByVal IdAdmin As String) As DsClienteNfe
        Dim ds As New DsClienteNfe
        Dim con As New SqlConnection(dados)
        con.Open()
        Try
            ' Only these columns are read, so any other column of WelroRenTbCliente in the typed
            ' dataset stays empty.
            sql = "SELECT IdNumero, cpf, Nome, Endereco, Bairro, Cidade, Uf, Telefone1, telefone2, Obs, Cep, IdAdmin, dddtelefone, dddcelular " _
                  & " from WelroRentbCliente" _
                  & " WHERE IdAdmin=@IdAdmin and Nome LIKE @Nome + '%'"

            Dim cmd As New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@NOME", NOME)
            cmd.Parameters.AddWithValue("@IdAdmin", IdAdmin)

            Dim da As New SqlDataAdapter(cmd)
            da.Fill(ds.WelroRenTbCliente)
            Return ds

        Catch ex As Exception
        Finally
            con.Close()
            con.Dispose()
            con = Nothing
        End Try
    End Function

    ''' <summary>
    ''' Same columns and prefix rule as ConsultaClienteNome, but on Telefone2: '9988' matches a
    ''' stored '99887766' but not '3399887'. An empty string returns every customer of the account.
    ''' </summary>
    Function ConsultaClienteTelefoneCelular(ByVal Telefone2 As String, ByVal IdAdmin As String) As DsClienteNfe
        Dim ds As New DsClienteNfe
        Dim con As New SqlConnection(dados)
        con.Open()
        Try
            sql = "SELECT IdNumero, cpf, Nome, Endereco, Bairro, Cidade, Uf, Telefone1, telefone2, Obs, Cep, IdAdmin, dddtelefone, dddcelular " _
                  & " from WelroRentbCliente" _
                  & " WHERE IdAdmin=@IdAdmin and Telefone2 LIKE @Telefone2 + '%'"

            Dim cmd As New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Telefone2", Telefone2)
            cmd.Parameters.AddWithValue("@IdAdmin", IdAdmin)

            Dim da As New SqlDataAdapter(cmd)
            da.Fill(ds.WelroRenTbCliente)
            Return ds

        Catch ex As Exception
        Finally
            con.Close()
            con.Dispose()
            con = Nothing
        End Try
    End Function

End Class
