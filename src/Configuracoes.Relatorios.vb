' Reads and writes reporting tables on SQL Server: client lookups, monthly cash closings, cash
' withdrawals, sales totals by payment type, mailing entries, mail settings, products sold, seller
' production, and cash sessions with their payments and open movements. Each method opens its own
' SqlConnection from the shared connection string dados (globo for mail settings), puts its
' statement in the shared sql field, binds named parameters, and either fills one table of a typed
' DataSet or runs a non-query, closing the connection in Finally. Every SQL statement is scoped by
' IdAdmin. Some methods report through shared fields as well as a return value:
' BuscaFechamentoMensal sets gFechamentoIdNumero, the key AtualizaFechamentoMensal takes, and
' BuscaConfiguracaoMail fills the g* mail fields. Open always runs before Try, so connection
' failures reach the caller, while most later errors are swallowed and surface as Nothing or
' False.
Imports System.Data.SqlClient
Partial Public Class Configuracoes

    ''' <summary>
    ''' Prefix search on client names, sorted by Nome: "Ana" returns "Ana Lima" and "Anabela" but
    ''' not "Mariana". It returns the filled dsClienteNovo, or Nothing if the query throws, because
    ''' the Catch is empty and the function then ends without a Return.
    ''' </summary>
    Function HelpBuscaClientesPORNOME(ByVal NOME As String, ByVal IdAdmin As String) As dsClienteNovo
        Dim produto As New dsClienteNovo
        Dim sqlConn As New SqlConnection(dados)
        ' Open sits outside the Try, so an unreachable server or a bad connection string throws to
        ' the caller instead of being swallowed.
        sqlConn.Open()
        With sqlConn
            Try
                sql = "SELECT    IdNumero, Nome " &
                    "FROM WelroRentbCliente WHERE (IdAdmin=@IdAdmin) and NOME LIKE @NOME + '%' ORDER BY Nome"
                Dim sqlComm As New SqlCommand(sql, sqlConn)
                ' SqlClient binds parameters by name, so the order of these Add calls does not
                ' have to follow the order of the placeholders in the SQL.
                sqlComm.Parameters.AddWithValue("@NOME", NOME)
                sqlComm.Parameters.AddWithValue("@IdAdmin", IdAdmin)
                Dim da As New SqlDataAdapter(sqlComm)
                ' Only IdNumero and Nome are selected, so this call leaves the typed table's other
                ' columns unpopulated.
                da.Fill(produto.WelroRenTbCliente)
                Return produto
            Catch ex As Exception
            Finally
                ' Finally runs after the Return value is set, so the connection closes on success
                ' and on swallowed errors alike. The returned DataSet stays usable because Fill
                ' has already copied the rows into memory.
                sqlConn.Close()
                sqlConn.Dispose()
                sqlConn = Nothing
            End Try
        End With
    End Function

    ''' <summary>
    ''' Makes one HTTP request to a fixed host and returns True only if a response arrives.
    ''' GetResponse throws WebException for DNS failures, timeouts and HTTP error statuses alike, so
    ''' a reachable host that answers 404 or 500 also yields False.
    ''' </summary>
    Public Function ExisteConexaoInternet() As Boolean

        'Método que verifica a existência de conexão com a internet
        Dim URL As New System.Uri("http://www.vendor.example")
        Dim objWebReq As System.Net.WebRequest
        objWebReq = System.Net.WebRequest.Create(URL)
        Dim objResp As System.Net.WebResponse
        Try
            objResp = objWebReq.GetResponse
            ' Closing the response releases the underlying connection; the body is never read.
            objResp.Close()
            objWebReq = Nothing
            Return True
        Catch ex As Exception
            objWebReq = Nothing
            Return False
        End Try
    End Function

    ' -------INICIO DO FECHAMENTO MENSAL-----------

    Function CadastraFechamentoMensal(ByVal data As Date, ByVal TotalVendas As Decimal, ByVal SaldoInicial As Decimal, ByVal retirada As Decimal, ByVal TotalCaixa As Decimal, ByVal atendente As String, ByVal IdAdmin As String)
        ' Inserts one monthly closing row. The function has no As clause, so it returns Object:
        ' True on success, or Nothing when the insert throws.
        Dim sqlConn As New SqlConnection(dados)
        sqlConn.Open()
        With sqlConn
            Try
                sql = "Insert into WelroRentbFechamentoCaixaMensal(data, TotalVendas, SaldoInicial, retirada, TotalCaixa, atendente,IdAdmin)values(@data, @TotalVendas, @SaldoInicial, @retirada, @TotalCaixa, @atendente,@IdAdmin)"
                Dim sqlcomm As New SqlCommand(sql, sqlConn)
                sqlcomm.Parameters.AddWithValue("@data", data)
                sqlcomm.Parameters.AddWithValue("@TotalVendas", TotalVendas)
                sqlcomm.Parameters.AddWithValue("@SaldoInicial", SaldoInicial)
                sqlcomm.Parameters.AddWithValue("@retirada", retirada)
                sqlcomm.Parameters.AddWithValue("@TotalCaixa", TotalCaixa)
                sqlcomm.Parameters.AddWithValue("@atendente", atendente)
                sqlcomm.Parameters.AddWithValue("@IdAdmin", IdAdmin)
                ' The rows-affected count is discarded, so True means only that no exception
                ' occurred.
                sqlcomm.ExecuteNonQuery()
                Return True
            Catch ex As Exception
            Finally
                sqlConn.Close()
                sqlConn.Dispose()
                sqlConn = Nothing
            End Try
        End With
    End Function
    ''' <summary>
    ''' Looks for a closing on exactly the given date for this IdAdmin. On a hit it stores that
    ''' row's IdNumero in the shared gFechamentoIdNumero and returns True. If no row is found, or on
    ''' error, it returns Nothing and leaves gFechamentoIdNumero unchanged, so the field may still
    ''' hold the value from an earlier search.
    ''' </summary>
    Function BuscaFechamentoMensal(ByVal data As Date, ByVal IdAdmin As String)
        Dim sqlConn As New SqlConnection(dados)
        sqlConn.Open()
        With sqlConn
            Try
                sql = "SELECT  * FROM WelroRentbFechamentoCaixaMensal WHERE Data=@Data and (IdAdmin=@IdAdmin) ORDER BY data"
                Dim sqlCmd As New SqlCommand(sql, sqlConn)
                sqlCmd.Parameters.AddWithValue("@data", data)
                sqlCmd.Parameters.AddWithValue("@IdAdmin", IdAdmin)
                Dim dr As SqlDataReader = sqlCmd.ExecuteReader
                ' Only the first row is read. All matching rows share the same date, so ORDER BY
                ' data does not decide which duplicate wins.
                If dr.Read Then
                    gFechamentoIdNumero = dr("IdNumero")
                    Return True
                End If
            Catch ex As Exception
            Finally
                sqlConn.Close()
                sqlConn.Dispose()
                sqlConn = Nothing
            End Try
        End With
    End Function
    ''' <summary>
    ''' Rewrites every data column of the row found by IdNumero within IdAdmin. IdAdmin is used only
    ''' as a filter, so this cannot move a row to another tenant. It returns True even when no row
    ''' matches, because the affected-row count is ignored.
    ''' </summary>
    Function AtualizaFechamentoMensal(ByVal IdNumero As String, ByVal Data As Date, ByVal TotalVendas As Decimal, ByVal SaldoInicial As Decimal, ByVal Retirada As Decimal, ByVal TotalCaixa As Decimal, ByVal Atendente As String, ByVal IdAdmin As String)
        Dim sqlConn As New SqlConnection(dados)
        sqlConn.Open()
        With sqlConn
            Try
                sql = "Update WelroRentbFechamentoCaixaMensal set Data=@Data,TotalVendas=@TotalVendas,SaldoInicial=@SaldoInicial,Retirada=@Retirada,TotalCaixa=@TotalCaixa,Atendente=@Atendente where IdNumero=@IdNumero and IdAdmin=@IdAdmin"
                Dim sqlcomm As New SqlCommand(sql, sqlConn)
                sqlcomm.Parameters.AddWithValue("@IdNumero", IdNumero)
                sqlcomm.Parameters.AddWithValue("@data", Data)
                sqlcomm.Parameters.AddWithValue("@TotalVendas", TotalVendas)
                sqlcomm.Parameters.AddWithValue("@SaldoInicial", SaldoInicial)
                sqlcomm.Parameters.AddWithValue("@retirada", Retirada)
                sqlcomm.Parameters.AddWithValue("@TotalCaixa", TotalCaixa)
                sqlcomm.Parameters.AddWithValue("@atendente", Atendente)
                sqlcomm.Parameters.AddWithValue("@IdAdmin", IdAdmin)
                sqlcomm.ExecuteNonQuery()
                Return True
            Catch ex As Exception
            Finally
                sqlConn.Close()
                sqlConn.Dispose()
                sqlConn = Nothing
            End Try
        End With
    End Function
    Function AtualizaMensalistaExcluir(ByVal IdNumero As String, ByVal Saldo As String, ByVal IdAdmin As String)
        ' True once the update has run. Any exception after Open is swallowed, and callers then
        ' receive Nothing.
        Dim sqlConn As New SqlConnection(dados)
        sqlConn.Open()
        Try
            ' Saldo is bound as a String parameter, so the server converts the text to the
            ' column's type when updating.
            sql = "Update WelroRentbSaldoMensalista set Saldo=@Saldo where IdNumero=@IdNumero and IdAdmin=@IdAdmin"
            Dim sqlcomm As New SqlCommand(sql, sqlConn)
            sqlcomm.Parameters.AddWithValue("@IdNumero", IdNumero)
            sqlcomm.Parameters.AddWithValue("@Saldo", Saldo)
            sqlcomm.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            sqlcomm.ExecuteNonQuery()
            Return True
        Catch ex As Exception
        Finally
            sqlConn.Close()
            sqlConn.Dispose()
            sqlConn = Nothing
        End Try
    End Function


    ''' <summary>
    ''' The function is declared As Boolean, so a swallowed error returns False rather than Nothing.
    ''' It deletes every row matching idNumero within IdAdmin and returns True even when nothing
    ''' matched.
    ''' </summary>
    Function DeletaExcluiroMensalista(ByVal idnumero As String, ByVal IdAdmin As String) As Boolean
        Dim sqlConn As New SqlConnection(dados)
        sqlConn.Open()
        With sqlConn
            Try
                sql = "delete  From WelroRentbMensalista where idNumero=@idNumero and IdAdmin=@IdAdmin"
                Dim sqlcomm As New SqlCommand(sql, sqlConn)
                sqlcomm.Parameters.AddWithValue("@idnumero", idnumero)
                sqlcomm.Parameters.AddWithValue("@IdAdmin", IdAdmin)
                sqlcomm.ExecuteNonQuery()
                Return True
            Catch ex As Exception
            Finally
                sqlConn.Close()
                sqlConn.Dispose()
                sqlConn = Nothing
            End Try
        End With
    End Function
    ''' <summary>
    ''' Lists monthly closings whose data lies between data1 and data2, oldest first. BETWEEN
    ''' includes both ends, so a closing dated exactly data2 is included. The method returns Nothing
    ''' on error.
    ''' </summary>
    Function TotalCaixaMensalCERTO(ByVal data1 As Date, ByVal data2 As Date, ByVal IdAdmin As String) As DsBuscaFehamentoCaixaMensal
        Dim itens As New DsBuscaFehamentoCaixaMensal
        Dim sqlConn As New SqlConnection(dados)
        sqlConn.Open()
        With sqlConn
            Try

                sql = "Select IdNumero, Data, TotalVendas, SaldoInicial, Retirada, TotalCaixa, Atendente from WelroRentbFechamentoCaixaMensal  WHERE IdAdmin=@IdAdmin and (data BETWEEN @data1 AND @data2) order by Data"
                Dim sqlcmm As New SqlCommand(sql, sqlConn)
                sqlcmm.Parameters.AddWithValue("@data1", data1)
                sqlcmm.Parameters.AddWithValue("@data2", data2)
                sqlcmm.Parameters.AddWithValue("@IdAdmin", IdAdmin)
                Dim da As New SqlDataAdapter(sqlcmm)
                da.Fill(itens.WelroRenTbFechamentoCaixaMensal)
                Return itens
            Catch ex As Exception
            Finally
                sqlConn.Close()
                sqlConn.Dispose()
                sqlConn = Nothing
            End Try
        End With
    End Function

    ''' <summary>
    ''' Loads the cash withdrawals for one date. data arrives as a String and is bound as text, so
    ''' the match depends on the server converting it to the column's type.
    ''' </summary>
    Function CarregaRetiradaCaixaFinal(ByVal data As String, ByVal IdAdmin As String) As DsRetirada
        Dim relatorio As New DsRetirada
        Dim sqlConn As New SqlConnection(dados)
        sqlConn.Open()
        With sqlConn
            Try
                sql = "SELECT * FROM WelroRenTbRetiradaCaixa WHERE IdAdmin=@IdAdmin and (data=@data) ORDER BY data"
                Dim sqlComm As New SqlCommand(sql, sqlConn)
                sqlComm.Parameters.AddWithValue("@data", data)
                sqlComm.Parameters.AddWithValue("@IdAdmin", IdAdmin)
                Dim da As New SqlDataAdapter(sqlComm)
                da.Fill(relatorio.WelroRenTbRetiradaCaixa)
                Return relatorio
            Catch ex As Exception
            Finally
                sqlConn.Close()
                sqlConn.Dispose()
                sqlConn = Nothing
            End Try
        End With
    End Function
    ''' <summary>
    ''' Produces one row per payment type for the given date, with the SUM of Total in the TESTE
    ''' column. For example, three card payments of 10, 20 and 5 on that date give a single card row
    ''' with TESTE = 35.
    ''' </summary>
    Function CarregaVendasCaixaFinal(ByVal data As String, ByVal IdAdmin As String) As DsTotalVendasRealizadas
        Dim itens As New DsTotalVendasRealizadas
        Dim sqlConn As New SqlConnection(dados)
        sqlConn.Open()
        With sqlConn
            Try
                ' data has to appear in GROUP BY because it is selected without an aggregate. The
                ' WHERE fixes it to one value, so it never splits a payment type into more groups.
                sql = "SELECT TipoPagamento, SUM(Total) AS TESTE, data FROM WelroRenTbPagamentoAuxilixarCaixa where (IdAdmin=@IdAdmin) and data=@data GROUP BY TipoPagamento, data"
                Dim sqlCMD As New SqlCommand(sql, sqlConn)
                sqlCMD.Parameters.AddWithValue("@data", data)
                sqlCMD.Parameters.AddWithValue("@IdAdmin", IdAdmin)
                Dim da As New SqlDataAdapter(sqlCMD)
                da.Fill(itens.WelroRenTbPagamentoAuxilixarCaixa)
                Return itens
            Catch ex As Exception
            Finally
                sqlConn.Close()
                sqlConn.Dispose()
                sqlConn = Nothing
            End Try
        End With
    End Function

    ''' <summary>
    ''' Stores one mailing entry made of a name and a path. It has no As clause, so it returns True,
    ''' or Nothing on error.
    ''' </summary>
    Function CadastraMalaDireta(ByVal Nome As String, ByVal Caminho As String, ByVal IdAdmin As String)
        Dim sqlConn As New SqlConnection(dados)
        sqlConn.Open()
        Try
            sql = "Insert INTO WelroRentbMalaDireta(nome,caminho,IdAdmin)values(@nome,@caminho,@IdAdmin)"
            Dim sqlCmd As New SqlCommand(sql, sqlConn)
            sqlCmd.Parameters.AddWithValue("@Nome", Nome)
            sqlCmd.Parameters.AddWithValue("@Caminho", Caminho)
            sqlCmd.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            sqlCmd.ExecuteNonQuery()
            Return True
        Catch ex As Exception
        Finally
            sqlConn.Close()
            sqlConn.Dispose()
            sqlConn = Nothing
        End Try
    End Function
    ''' <summary>
    ''' Returns every mailing entry for IdAdmin in alphabetical order of Nome, or Nothing on error.
    ''' </summary>
    Function SelecionaMalaDireta(ByVal IdAdmin As String) As DsMalaDireta
        Dim item As New DsMalaDireta
        Dim sqlConn As New SqlConnection(dados)
        sqlConn.Open()
        Try
            sql = "SELECT * FROM WelroRentbMalaDireta where IdAdmin=@IdAdmin Order by Nome ASC"
            Dim sqlComm As New SqlCommand(sql, sqlConn)
            sqlComm.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim da As New SqlDataAdapter(sqlComm)
            da.Fill(item.WelroRenTbMalaDireta)
            Return item
        Catch ex As Exception
        Finally
            sqlConn.Close()
            sqlConn.Dispose()
            sqlConn = Nothing
        End Try
    End Function


    ''' <summary>
    ''' Reads mail settings from the database behind globo rather than dados. On a match it copies
    ''' the address, SMTP host and credentials into the shared g* fields and returns True; with no
    ''' match it returns False, the Boolean default. There is no Catch, so query errors reach the
    ''' caller.
    ''' </summary>
    Function BuscaConfiguracaoMail(ByVal idnumero As String, ByVal IdAdmin As String) As Boolean
        Dim sqlConn As New SqlConnection(globo)
        sqlConn.Open()
        sql = "Select * from WelroRentbConfiguracaoMail where idnumero=@idnumero and IdAdmin=@IdAdmin"
        Dim sqlComm As New SqlCommand(sql, sqlConn)
        sqlComm.Parameters.AddWithValue("idnumero", idnumero)
        sqlComm.Parameters.AddWithValue("@IdAdmin", IdAdmin)
        ' Open and ExecuteReader run before the Try, so the Finally covers only the read and the
        ' field assignments.
        Dim dr As SqlDataReader = sqlComm.ExecuteReader
        Try
            If dr.Read Then
                gMailaddress = dr("Mailaddress")
                gsmtp = dr("smtp")
                gcredencialnome = dr("credencialnome")
                gcredencialsenha = dr("credencialsenha")
                Return True
            Else
            End If
        Finally
            ' The reader is closed before the connection, and both run even after Return True.
            dr.Close()
            sqlConn.Close()
            sqlConn.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Lists products sold in the view whose SegundaData lies between data1 and data2 (both ends
    ''' included), whose names start with NomeProduto, and whose TipoVenda matches exactly. The rows
    ''' are ordered by SegundaData, and the method returns Nothing on error.
    ''' </summary>
    Function BuscaProdutosVendidosAvISTA(ByVal data1 As Date, ByVal data2 As Date, ByVal NomeProduto As String, ByVal IdAdmin As String, ByVal TipoVenda As String) As DsProdutosVendidosAvista
        Dim item As New DsProdutosVendidosAvista
        Dim sqlConn As New SqlConnection(dados)
        sqlConn.Open()
        Try

            sql = "SELECT * FROM WelroRenVwProdutosVendidosAvista WHERE (IdAdmin=@IdAdmin) and (SegundaData BETWEEN @data1 AND @data2)And (NomeProduto LIKE @NomeProduto + '%') and (TipoVenda=@TipoVenda) ORDER BY SegundaData"
            Dim sqlComm As New SqlCommand(sql, sqlConn)
            sqlComm.Parameters.AddWithValue("@data1", data1)
            sqlComm.Parameters.AddWithValue("@data2", data2)
            sqlComm.Parameters.AddWithValue("@NomeProduto", NomeProduto)
            sqlComm.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            sqlComm.Parameters.AddWithValue("@TipoVenda", TipoVenda)
            Dim da As New SqlDataAdapter(sqlComm)
            da.Fill(item.WelroRenVwProdutosVendidosAvista)
            Return item
        Catch ex As Exception
        Finally
            sqlConn.Close()
            sqlConn.Dispose()
            sqlConn = Nothing
        End Try

    End Function
    Function BuscaProdutosVendidosAvISTAVendedor(ByVal data1 As Date, ByVal data2 As Date, ByVal NomeProduto As String, ByVal IdAdmin As String, ByVal TipoVenda As String, ByVal Vendedor As String) As DsProdutosVendidosAvista
        Dim item As New DsProdutosVendidosAvista
        Dim sqlConn As New SqlConnection(dados)
        sqlConn.Open()
        Try
            sql = "SELECT * FROM WelroRenVwProdutosVendidosAvista WHERE (IdAdmin=@IdAdmin) and (SegundaData BETWEEN @data1 AND @data2)And (NomeProduto LIKE @NomeProduto + '%') and (TipoVenda=@TipoVenda) and (Vendedor=@Vendedor)  ORDER BY SegundaData"
            Dim sqlComm As New SqlCommand(sql, sqlConn)
            sqlComm.Parameters.AddWithValue("@data1", data1)
            sqlComm.Parameters.AddWithValue("@data2", data2)
            sqlComm.Parameters.AddWithValue("@NomeProduto", NomeProduto)
            sqlComm.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            sqlComm.Parameters.AddWithValue("@TipoVenda", TipoVenda)
            sqlComm.Parameters.AddWithValue("@Vendedor", Vendedor)
            Dim da As New SqlDataAdapter(sqlComm)
            da.Fill(item.WelroRenVwProdutosVendidosAvista)
            Return item
        Catch ex As Exception
        Finally
            sqlConn.Close()
            sqlConn.Dispose()
            sqlConn = Nothing
        End Try

    End Function
    ''' <summary>
    ''' Lists mensalista sales for one exact cliente, with a product name prefix and a date range
    ''' that includes both ends. data1 and data2 are Strings bound as text, so the server converts
    ''' them before the BETWEEN comparison.
    ''' </summary>
    Function BuscaProdutosVendidosMensalistas(ByVal data1 As String, ByVal data2 As String, ByVal Produto As String, ByVal cliente As String, ByVal IdAdmin As String) As DsProdutosVendidosMensalistas
        Dim item As New DsProdutosVendidosMensalistas
        Dim sqlConn As New SqlConnection(dados)
        sqlConn.Open()
        Try
            sql = "SELECT IdNumero,Cliente, data, produto,CodigoBarras, quantidade, valor,Total,empresa FROM WelroRentbMensalista WHERE IdAdmin=@IdAdmin and (data BETWEEN @data1 AND @data2)And (Produto LIKE @Produto + '%')and (Cliente=@cliente) ORDER BY data"
            Dim sqlComm As New SqlCommand(sql, sqlConn)
            sqlComm.Parameters.AddWithValue("@data1", data1)
            sqlComm.Parameters.AddWithValue("@data2", data2)
            sqlComm.Parameters.AddWithValue("@Produto", Produto)
            sqlComm.Parameters.AddWithValue("@cliente", cliente)
            sqlComm.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim da As New SqlDataAdapter(sqlComm)
            da.Fill(item.WelroRenTbMensalista)
            Return item
        Catch ex As Exception
        Finally
            sqlConn.Close()
            sqlConn.Dispose()
            sqlConn = Nothing
        End Try

    End Function

    ''' <summary>
    ''' Queries the same table as the method above but has no client filter and leaves out Total and
    ''' empresa. It therefore returns every client's rows in the range.
    ''' </summary>
    Function BuscaProdutosVendidosMensalistasSimples(ByVal data1 As String, ByVal data2 As String, ByVal Produto As String, ByVal IdAdmin As String) As DsProdutosVendidosMensalistas
        Dim item As New DsProdutosVendidosMensalistas
        Dim sqlConn As New SqlConnection(dados)
        sqlConn.Open()
        Try
            sql = "SELECT IdNumero,Cliente, data, produto, quantidade, valor, CodigoBarras FROM WelroRentbMensalista WHERE IdAdmin=@IdAdmin and (data BETWEEN @data1 AND @data2)And (Produto LIKE @Produto + '%') ORDER BY data"
            Dim sqlComm As New SqlCommand(sql, sqlConn)
            sqlComm.Parameters.AddWithValue("@data1", data1)
            sqlComm.Parameters.AddWithValue("@data2", data2)
            sqlComm.Parameters.AddWithValue("@Produto", Produto)
            sqlComm.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim da As New SqlDataAdapter(sqlComm)
            da.Fill(item.WelroRenTbMensalista)
            Return item
        Catch ex As Exception
        Finally
            sqlConn.Close()
            sqlConn.Dispose()
            sqlConn = Nothing
        End Try

    End Function
    ''' <summary>
    ''' Returns only employees whose Status is the literal 'Sim', in no guaranteed order because the
    ''' query has no ORDER BY.
    ''' </summary>
    Function BuscaVendedor(ByVal IdAdmin As String) As DsFuncionarios
        Dim itens As New DsFuncionarios
        Dim sqlConn As New SqlConnection(dados)
        sqlConn.Open()
        Try
            sql = "SELECT * FROM WelroRentbFuncionario Where Status='Sim' and IdAdmin=@IdAdmin"
            Dim sqlComm As New SqlCommand(sql, sqlConn)
            sqlComm.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim da As New SqlDataAdapter(sqlComm)
            da.Fill(itens.WelroRenTbFuncionario)
            Return itens
        Catch ex As Exception
        Finally
            sqlConn.Close()
            sqlConn.Dispose()
            sqlConn = Nothing
        End Try

    End Function
    ''' <summary>
    ''' Vendedor is a prefix match, so "Jo" brings in every seller whose name starts with Jo, all
    ''' mixed together in date order.
    ''' </summary>
    Function BuscaProducaoVendedor(ByVal data1 As Date, ByVal data2 As Date, ByVal Vendedor As String, ByVal IdAdmin As String) As DsProducaoComissaoVendedor
        Dim itens As New DsProducaoComissaoVendedor
        Dim sqlConn As New SqlConnection(dados)
        sqlConn.Open()
        Try
            sql = "SELECT * FROM WelroRenVwCalculoProducao WHERE (data BETWEEN @data1 AND @data2)And (Vendedor LIKE @Vendedor + '%')and IdAdmin=@IdAdmin ORDER BY data"
            Dim sqlComm As New SqlCommand(sql, sqlConn)
            sqlComm.Parameters.AddWithValue("@data1", data1)
            sqlComm.Parameters.AddWithValue("@data2", data2)
            sqlComm.Parameters.AddWithValue("@Vendedor", Vendedor)
            sqlComm.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim da As New SqlDataAdapter(sqlComm)
            ' TimeSpan.FromMinutes(120).TotalSeconds is 7200, so the query may run for two hours
            ' instead of SqlCommand's 30-second default. SelectCommand is the same sqlComm that
            ' was passed to the adapter.
            da.SelectCommand.CommandTimeout = CInt(TimeSpan.FromMinutes(120).TotalSeconds)
            da.Fill(itens.WelroRenVwCalculoProducao)
            Return itens
        Catch ex As Exception
        Finally
            sqlConn.Close()
            sqlConn.Dispose()
            sqlConn = Nothing
        End Try

    End Function
    ''' <summary>
    ''' Lists the cash sessions for one DataSessao in IdNumero order. DataSessao is bound as text
    ''' and compared for equality.
    ''' </summary>
    Function BuscasPagamentosDiarios(ByVal DataSessao As String, ByVal IdAdmin As String) As DsMudancadePagamentosCaixaDiario
        Dim itens As New DsMudancadePagamentosCaixaDiario
        Dim sqlConn As New SqlConnection(dados)
        sqlConn.Open()
        Try
            sql = "SELECT  IdNumero, Vendedor, DataSessao FROM WelroRentbSessaoMoviementoCaixa WHERE DataSessao=@DataSessao and IdAdmin=@IdAdmin ORDER BY IdNumero"
            Dim sqlcomm As New SqlCommand(sql, sqlConn)
            sqlcomm.Parameters.AddWithValue("@DataSessao", DataSessao)
            sqlcomm.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim da As New SqlDataAdapter(sqlcomm)
            da.Fill(itens.WelroRenTbSessaoMoviementoCaixa)
            Return itens
        Catch ex As Exception
        Finally
            sqlConn.Close()
            sqlConn.Dispose()
            sqlConn = Nothing
        End Try
    End Function
    ''' <summary>
    ''' Returns every auxiliary payment row of one cash movement in IdNumero order, or Nothing on
    ''' error.
    ''' </summary>
    Function BuscasPagamentosCaixaNovo(ByVal idMovimento As String, ByVal IdAdmin As String) As DsPagamentoCaixa
        Dim produto As New DsPagamentoCaixa
        Dim sqlConn As New SqlConnection(dados)
        sqlConn.Open()
        With sqlConn
            Try
                sql = "SELECT  * FROM WelroRentbPagamentoAuxilixarCaixa WHERE idMovimento=@idMovimento and IdAdmin=@IdAdmin ORDER BY IdNumero"
                Dim sqlComm As New SqlCommand(sql, sqlConn)
                sqlComm.Parameters.AddWithValue("@idMovimento", idMovimento)
                sqlComm.Parameters.AddWithValue("@IdAdmin", IdAdmin)
                Dim da As New SqlDataAdapter(sqlComm)
                da.Fill(produto.WelroRenTbPagamentoAuxilixarCaixa)
                Return produto
            Catch ex As Exception
            Finally
                sqlConn.Close()
                sqlConn.Dispose()
                sqlConn = Nothing
            End Try
        End With
    End Function
    ''' <summary>
    ''' Returns every open cash movement row of one session in IdNumero order, or Nothing on error.
    ''' </summary>
    Function BuscasProdutoCaixaCancelar(ByVal idSessao As String, ByVal IdAdmin As String) As DsCancelaVendaMovimentoCaixa
        Dim produto As New DsCancelaVendaMovimentoCaixa
        Dim sqlConn As New SqlConnection(dados)
        sqlConn.Open()
        With sqlConn
            Try
                sql = "SELECT * FROM WelroRentbMovimentacaoCaixaAberto WHERE idSessao=@idSessao and IdAdmin=@IdAdmin ORDER BY IdNumero"
                Dim sqlComm As New SqlCommand(sql, sqlConn)
                sqlComm.Parameters.AddWithValue("@idSessao", idSessao)
                sqlComm.Parameters.AddWithValue("@IdAdmin", IdAdmin)
                Dim da As New SqlDataAdapter(sqlComm)
                da.Fill(produto.WelroRenTbMovimentacaoCaixaAberto)
                Return produto
            Catch ex As Exception
            Finally
                sqlConn.Close()
                sqlConn.Dispose()
                sqlConn = Nothing
            End Try
        End With
    End Function
End Class
