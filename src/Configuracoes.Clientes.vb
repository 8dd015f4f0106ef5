' Each method reads or writes the database tables of one administrator account: it opens a new
' SqlConnection from the connection string held in dados and puts its statement in the shared sql
' variable. It binds every value, including IdAdmin, as a command parameter, so each query and
' insert is limited to that account's rows. Read methods fill one table of a typed DataSet and
' return the DataSet, while insert and delete methods run ExecuteNonQuery and return True.
' Exceptions inside the main Try are discarded by an empty Catch, so callers see Nothing (or False
' for the Boolean method) instead of an error. Because every call overwrites sql, two calls
' running at the same time on one instance can change each other's statement text.
Imports System.Data.SqlClient
Imports System.Net.Mail
Imports System.Drawing.Printing
#Disable Warning
Partial Public Class Configuracoes

#Region "Atributos"
#End Region


#Region "Carrega Produtos Externo"
    ''' <summary>
    ''' Finds active products of the account whose name starts with NomeProduto and returns them,
    ''' with price, quantity and barcode, in the WelroRenVwEstoqueProdutosJuntos table of a new
    ''' dsBuscaProdutosExterno.
    ''' </summary>
    Function CarregaProdutoORCAAMENTO(ByVal NomeProduto As String, ByVal IdAdmin As String) As dsBuscaProdutosExterno
        Dim conn As New SqlConnection(dados)
        Dim ds As New dsBuscaProdutosExterno

        ' A failed Open only shows a message, and execution goes on to the query.
        ' SqlDataAdapter.Fill opens a closed connection on its own, so the query makes a second
        ' connection attempt, and if that fails too the method returns Nothing.
        Try
            conn.Open()
        Catch ex As Exception
            MsgBox("Loja Selecionada, não esta com conexão disponivel", MsgBoxStyle.Information, "Consulta")
        End Try

        Try
            ' The pattern is a prefix match: "Arr" matches "Arroz" but not "Feijão Arr". An empty
            ' NomeProduto becomes just '%' and returns every active product. Any % or _ typed by
            ' the user also works as a wildcard, because it is concatenated into the pattern.
            sql = "SELECT nomeProduto,PrecoVenda,quantidade,CodigoBarras FROM WelroRenVwEstoqueProdutosJuntos" &
                " WHERE (nomeProduto like @nomeProduto + '%' ) And Status='Sim' and IdAdmin=@IdAdmin"
            Dim cmd As New SqlCommand(sql, conn)

            cmd.Parameters.AddWithValue("@nomeProduto", NomeProduto)
            cmd.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim da As New SqlDataAdapter(cmd)

            da.Fill(ds.WelroRenVwEstoqueProdutosJuntos)

            ' Finally closes the connection before the caller receives ds. The rows are already
            ' copied into the DataSet, so they stay usable after the connection is disposed.
            Return ds
        Catch ex As Exception
        Finally
            ' Close does not throw on a connection that never opened, so this cleanup also runs
            ' after the failed Open above.
            conn.Close()
            conn.Dispose()
            conn = Nothing
        End Try


    End Function

#End Region

#Region "Carrega Produtos Externo"
    ''' <summary>
    ''' Same lookup as CarregaProdutoORCAAMENTO without a name filter, so it returns every active
    ''' product of the account.
    ''' </summary>
    Function CarregaProdutoORCAAMENTOtodos(ByVal IdAdmin As String) As dsBuscaProdutosExterno
        Dim conn As New SqlConnection(dados)
        Dim ds As New dsBuscaProdutosExterno

        Try
            conn.Open()
        Catch ex As Exception
            MsgBox("Loja Selecionada, não esta com conexão disponivel", MsgBoxStyle.Information, "Consulta")
        End Try

        Try
            ' CodigoBarras is not selected here, so that column stays empty in the returned rows,
            ' unlike in the name-filtered lookup.
            sql = "SELECT nomeProduto,PrecoVenda,quantidade FROM WelroRenVwEstoqueProdutosJuntos" &
                " WHERE Status='Sim' and IdAdmin=@IdAdmin"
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

#End Region


#Region "Carrega Estoque Loja Externa"
    ''' <summary>
    ''' Finds active products whose name contains NomeProduto anywhere and returns name, quantity,
    ''' category, barcode and price in a DsEstoqueReposicao, sorted by name A to Z.
    ''' </summary>
    Function CarregaESTOQUELojaExterna(ByVal NomeProduto As String, ByVal loja As String, ByVal IdAdmin As String) As DsEstoqueReposicao
        Dim conn As New SqlConnection(dados)

        Dim ds As New DsEstoqueReposicao
        Try
            conn.Open()
        Catch ex As Exception
            MsgBox("Loja Selecionada, não esta com conexão disponivel", MsgBoxStyle.Information, "Consulta")
        End Try
        Try
            ' With the wildcard on both sides, "roz" matches both "Arroz" and "Rozé". An empty
            ' NomeProduto matches every active product of the account.
            sql = "Select  NomeProduto, Quantidade, Categoria, CodigoBarras,PrecoVenda from WelroRenVwEstoqueProdutosJuntos" &
                " WHERE (NomeProduto like '%' +  @NomeProduto +'%') And Status='Sim' and IdAdmin=@IdAdmin" &
                " order by NomeProduto asc"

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

#End Region


#Region "Carrega Estoque Loja Externa Categoria"
    ''' <summary>
    ''' Adds an exact Categoria match to the contains search of CarregaESTOQUELojaExterna. A product
    ''' only appears when its category text equals the argument exactly, and an empty Categoria
    ''' matches only rows whose category is an empty string.
    ''' </summary>
    Function CarregaESTOQUELojaExternaCategoria(ByVal NomeProduto As String, ByVal loja As String, ByVal Categoria As String, ByVal IdAdmin As String) As DsEstoqueReposicao
        Dim conn As New SqlConnection(dados)

        Dim ds As New DsEstoqueReposicao
        Try
            conn.Open()
        Catch ex As Exception
            MsgBox("Loja Selecionada, não esta com conexão disponivel", MsgBoxStyle.Information, "Consulta")
        End Try
        Try
            sql = "Select  NomeProduto, Quantidade, Categoria, CodigoBarras,PrecoVenda from WelroRenVwEstoqueProdutosJuntos" &
                " WHERE (NomeProduto LIKE '%'+ @NomeProduto + '%') And Categoria=@Categoria and Status='Sim' and IdAdmin=@IdAdmin" &
                " order by NomeProduto asc"
            Dim cmd As New SqlCommand(sql, conn)

            cmd.Parameters.AddWithValue("@NomeProduto", NomeProduto)
            cmd.Parameters.AddWithValue("@Categoria", Categoria)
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

#End Region


#Region "Cadastro Filial Externo"
    ''' <summary>
    ''' Inserts one branch row for the account. It has no declared return type, so the result is an
    ''' Object: True after the insert, or Nothing when the insert throws.
    ''' </summary>
    Function CadastroFilialExterno(ByVal Loja As String, ByVal endereco As String, ByVal IdAdmin As String)


        Dim conn As New SqlConnection(dados)
        ' This Open sits outside the Try, so a connection failure here goes straight to the
        ' caller, and no message box is shown for it.
        conn.Open()
        Try
            sql = "insert into WelroRentbLojaExterna(Loja,Endereco,IdAdmin)Values(@loja,@endereco,@IdAdmin)"
            Dim cmd As New SqlCommand(sql, conn)

            cmd.Parameters.AddWithValue("@loja", Loja)
            cmd.Parameters.AddWithValue("@endereco", endereco)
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
#End Region

#Region "Fechamento Mensal"
    ''' <summary>
    ''' Returns every WelroRentbNomecaixa cash-register row of the account, with its name, date and
    ''' total, ordered by SegundaData from oldest to newest. This is the unfiltered form of
    ''' TotalCaixaMensalPORPERIODO.
    ''' </summary>
    Public Function TotalCaixaMensal(ByVal IdAdmin As String) As DsFechamentoMensal
        Dim ds As New DsFechamentoMensal
        Dim conn As New SqlConnection(dados)

        conn.Open()

        Try
            sql = "Select IdNumero, NomeCaixa, SegundaData, TotalCaixa from WelroRentbNomecaixa where IdAdmin=@IdAdmin order by segundadata"
            Dim cmd As New SqlCommand(sql, conn)
            cmd.Parameters.AddWithValue("@IdAdmin", IdAdmin)

            Dim da As New SqlDataAdapter(cmd)

            da.Fill(ds.WelroRenTbNomeCaixa)

            Return ds
        Catch ex As Exception

        Finally
            conn.Close()
            conn.Dispose()
            conn = Nothing
        End Try
    End Function
#End Region

#Region "Fechamento Mensal"
    ''' <summary>
    ''' Same cash-register listing as TotalCaixaMensal, limited to rows whose SegundaData falls
    ''' between data1 and data2.
    ''' </summary>
    Public Function TotalCaixaMensalPORPERIODO(ByVal data1 As Date, ByVal data2 As Date, ByVal IdAdmin As String) As DsFechamentoMensal
        Dim ds As New DsFechamentoMensal
        Dim conn As New SqlConnection(dados)

        conn.Open()

        Try
            ' BETWEEN includes both ends. For example, data1 = 01/03 and data2 = 31/03 returns
            ' rows dated on the 1st and on the 31st. If SegundaData stores times, a data2 at
            ' midnight leaves out later hours of that last day. If data1 is after data2, no rows
            ' are returned.
            sql = "Select IdNumero, NomeCaixa, SegundaData, TotalCaixa from WelroRentbNomecaixa" &
                " WHERE (SegundaData BETWEEN @data1 AND @data2)and IdAdmin=@IdAdmin order by segundadata"
            Dim cmd As New SqlCommand(sql, conn)

            cmd.Parameters.AddWithValue("@data1", data1)
            cmd.Parameters.AddWithValue("@data2", data2)
            cmd.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim da As New SqlDataAdapter(cmd)
            da.Fill(ds.WelroRenTbNomeCaixa)

            Return ds
        Catch ex As Exception

        Finally
            conn.Close()
            conn.Dispose()
            conn = Nothing
        End Try
    End Function
#End Region

#Region "Busca Categoria Fornecedor"
    ''' <summary>
    ''' Reads every column of the account's supplier-category rows, which are the rows
    ''' CadastraFornecedor inserts, into DsCategoriaFornecedor.
    ''' </summary>
    Public Function CategoriaFornecedor(ByVal IdAdmin As String) As DsCategoriaFornecedor

        Dim ds As New DsCategoriaFornecedor
        Dim conn As New SqlConnection(dados)

        conn.Open()

        Try
            sql = "Select * from WelroRentbCategoriaFornecedor where IdAdmin=@IdAdmin"
            Dim cmd As New SqlCommand(sql, conn)
            cmd.Parameters.AddWithValue("@IdAdmin", IdAdmin)

            Dim da As New SqlDataAdapter(cmd)

            da.Fill(ds.WelroRenTbCategoriaFornecedor)

            Return ds
        Catch ex As Exception
        Finally
            conn.Close()
            conn.Dispose()
            conn = Nothing
        End Try


    End Function
#End Region

#Region "Cadastra Fornecedor"
    ''' <summary>
    ''' Adds one supplier row (category and company) to the table that CategoriaFornecedor reads.
    ''' The result is True, or Nothing when the insert throws.
    ''' </summary>
    Function CadastraFornecedor(ByVal CategoriaFornecedor As String, ByVal empresa As String, ByVal IdAdmin As String)


        Dim conn As New SqlConnection(dados)
        conn.Open()
        Try
            sql = "Insert INTO WelroRentbCategoriaFornecedor(CategoriaFornecedor,empresa,IdAdmin)Values(@CategoriaFornecedor,@empresa,@IdAdmin)"
            Dim cmd As New SqlCommand(sql, conn)
            cmd.Parameters.AddWithValue("@CategoriaFornecedor", CategoriaFornecedor)
            cmd.Parameters.AddWithValue("@empresa", empresa)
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

#End Region

#Region "CadastraHistoricoPAgamentoMensalista"
    ''' <summary>
    ''' Records one payment for a client on a given date. These rows are later listed by
    ''' BuscaWelroRentbHistoricoPagamento and removed by DeletaHistoricoMensalista.
    ''' </summary>
    Function HistoricoPagamentoMensalista(ByVal Data As Date, ByVal Cliente As String, ByVal Valor As Decimal, ByVal IdAdmin As String)

        Dim conn As New SqlConnection(dados)
        conn.Open()
        Try
            sql = "Insert into WelroRentbHistoricoPagamento(data,cliente,valor,IdAdmin)values(@data,@cliente,@valor,@IdAdmin)"
            Dim cmd As New SqlCommand(sql, conn)

            cmd.Parameters.AddWithValue("@data", Data)
            cmd.Parameters.AddWithValue("@cliente", Cliente)
            cmd.Parameters.AddWithValue("@valor", Valor)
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

#End Region
#Region "Busca Historico mensalista"
    ''' <summary>
    ''' Lists one client's payments between data1 and data2 inclusive, ordered by date. Cliente must
    ''' match exactly, with no prefix or partial match.
    ''' </summary>
    Public Function BuscaWelroRentbHistoricoPagamento(ByVal data1 As Date, ByVal data2 As Date, ByVal Cliente As String, ByVal IdAdmin As String) As DsHitoricoPagamentoMensalista

        Dim ds As New DsHitoricoPagamentoMensalista
        Dim conn As New SqlConnection(dados)

        conn.Open()

        Try

            sql = "SELECT * FROM WelroRentbHistoricoPagamento WHERE (Data BETWEEN @data1 AND @data2)" &
                "And (Cliente=@Cliente)and IdAdmin=@IdAdmin ORDER BY Data"
            Dim cmd As New SqlCommand(sql, conn)

            cmd.Parameters.AddWithValue("@data1", data1)
            cmd.Parameters.AddWithValue("@data2", data2)
            cmd.Parameters.AddWithValue("@Cliente", Cliente)
            cmd.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim da As New SqlDataAdapter(cmd)

            da.Fill(ds.WelroRenTbHistoricoPagamento)
            Return ds

        Catch ex As Exception
        Finally
            conn.Close()
            conn.Dispose()
            conn = Nothing

        End Try
    End Function
#End Region

#Region "Exlui Hitorico MEnsal"
    ''' <summary>
    ''' Deletes a single payment row by its IdNumero within the account. The return type is Boolean,
    ''' so an exception gives the default False.
    ''' </summary>
    Function DeletaHistoricoMensalista(ByVal idnumero As String, ByVal IdAdmin As String) As Boolean


        Dim conn As New SqlConnection(dados)

        conn.Open()


        Try

            ' ExecuteNonQuery's affected-row count is ignored, so an id that matches nothing still
            ' returns True.
            sql = "delete  From WelroRentbHistoricoPagamento where idNumero=@idNumero and IdAdmin=@IdAdmin"

            Dim cmd As New SqlCommand(sql, conn)

            cmd.Parameters.AddWithValue("@idnumero", idnumero)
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
#End Region

#Region "Cadastra historico venda cliente"
    ''' <summary>
    ''' Writes one sale line for a client: product, quantity, unit price, payment type, date,
    ''' session and barcode. Quantidade is bound as text, so its value is stored as the string it
    ''' arrives as.
    ''' </summary>
    Function CadastraHistoricoVendaCliente(ByVal Cliente As String, ByVal Produto As String, ByVal Quantidade As String, ByVal Preco As Decimal, ByVal TipoPagamento As String, ByVal data As Date, ByVal Sessao As String, ByVal CodigoBarras As String, ByVal IdAdmin As String)


        Dim conn As New SqlConnection(dados)
        conn.Open()
        Try
            sql = "Insert INTO WelroRentbHistoricoVendaCliente(Cliente,Produto,Quantidade,Preco,TipoPagamento,Data,Sessao,CodigoBarras,IdAdmin)Values(@Cliente,@Produto,@Quantidade,@preco,@TipoPagamento,@Data,@Sessao,@CodigoBarras,@IdAdmin)"
            Dim cmd As New SqlCommand(sql, conn)

            cmd.Parameters.AddWithValue("@Cliente", Cliente)
            cmd.Parameters.AddWithValue("@Produto", Produto)
            cmd.Parameters.AddWithValue("@Quantidade", Quantidade)
            cmd.Parameters.AddWithValue("@preco", Preco)
            cmd.Parameters.AddWithValue("@TipoPagamento", TipoPagamento)
            cmd.Parameters.AddWithValue("@Data", data)
            cmd.Parameters.AddWithValue("@Sessao", Sessao)
            cmd.Parameters.AddWithValue("@CodigoBarras", CodigoBarras)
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

#End Region

#Region "Exlui Hitorico vendas cliente"
    ''' <summary>
    ''' The result is True whenever the statement runs, including when no row matched. Nothing is
    ''' returned when it throws.
    ''' </summary>
    Function DeletaHistoricoVendaCliente(ByVal Produto As String, ByVal quantidade As String, ByVal Cliente As String, ByVal codigobarras As String, ByVal IdAdmin As String) As Boolean


        Dim conn As New SqlConnection(dados)

        conn.Open()


        Try

            ' Every row of this admin with the same client, product, barcode and quantity is
            ' removed in one call. Two identical sales therefore disappear together.
            sql = "delete  From WelroRentbHistoricoVendaCliente where quantidade=@quantidade " &
                " and codigobarras=@codigobarras and Cliente=@Cliente and Produto=@Produto and IdAdmin=@IdAdmin"

            Dim cmd As New SqlCommand(sql, conn)

            cmd.Parameters.AddWithValue("@codigobarras", codigobarras)
            cmd.Parameters.AddWithValue("@quantidade", quantidade)
            cmd.Parameters.AddWithValue("@Cliente", Cliente)
            cmd.Parameters.AddWithValue("@Produto", Produto)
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
#End Region

#Region "Busca Historico Cliente Vendas"
    ''' <summary>
    ''' Lists one client's sales between data1 and data2 inclusive, ordered by date. The result
    ''' includes IdNumero, but DeletaHistoricoVendaCliente removes rows by their values, not by that
    ''' id.
    ''' </summary>
    Public Function BuscaHistoricoClienteVendas(ByVal Cliente As String, ByVal data1 As Date, ByVal data2 As Date, ByVal Produto As String, ByVal IdAdmin As String) As DsHistoricoVendasClientes

        Dim ds As New DsHistoricoVendasClientes
        Dim conn As New SqlConnection(dados)

        conn.Open()

        Try

            ' Produto is a prefix filter. An empty Produto returns all of the client's sales in
            ' the period, while Cliente must match exactly.
            sql = "SELECT IdNumero, Cliente, Produto, CodigoBarras, Quantidade, TipoPagamento,Preco" &
                " FROM WelroRentbHistoricoVendaCliente WHERE (data BETWEEN @data1 AND @data2)" &
                " AND (Cliente=@Cliente)and (Produto LIKE @Produto + '%')and (IdAdmin=@IdAdmin) ORDER BY data"
            Dim cmd As New SqlCommand(sql, conn)

            cmd.Parameters.AddWithValue("@data1", data1)
            cmd.Parameters.AddWithValue("@data2", data2)
            cmd.Parameters.AddWithValue("@Cliente", Cliente)
            cmd.Parameters.AddWithValue("@Produto", Produto)
            cmd.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim da As New SqlDataAdapter(cmd)

            da.Fill(ds.WelroRenTbHistoricoVendaCliente)
            Return ds

        Catch ex As Exception
        Finally
            conn.Close()
            conn.Dispose()
            conn = Nothing

        End Try
    End Function
#End Region

#Region "Busca aniversari da empresa"
    ''' <summary>
    ''' Returns the account's clients whose birthday is today. Day and month are compared with the
    ''' database server's current date, so the DataNascimento argument does not change the result.
    ''' </summary>
    Public Function BuscaAniversarioCliente(ByVal DataNascimento As Date, ByVal IdAdmin As String) As DsClienteAniversario

        Dim ds As New DsClienteAniversario
        Dim conn As New SqlConnection(dados)

        conn.Open()

        Try

            ' Only day and month are compared, so someone born on 15/03/1990 appears on any 15
            ' March. A 29 February birthday only appears in leap years.
            sql = "select nome,Email,Telefone1,DataNascimento FROM WelroRentbCliente where (DATEPART(d,DataNascimento)=DATEPART(d,GETDATE()) AND DATEPART(m,DataNascimento)=DATEPART(m,GETDATE())) and IdAdmin=@IdAdmin"
            Dim cmd As New SqlCommand(sql, conn)

            cmd.Parameters.AddWithValue("@DataNascimento", DataNascimento)
            cmd.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim da As New SqlDataAdapter(cmd)

            da.Fill(ds.WelroRenTbCliente)
            Return ds

        Catch ex As Exception

        Finally
            conn.Close()
            conn.Dispose()
            conn = Nothing

        End Try
    End Function
#End Region

#Region "Busca aniversari da empresaMES"
    ''' <summary>
    ''' Returns the account's clients born in a given month. The month number arrives as text in
    ''' DataNascimento, and SQL Server converts it to a number to compare with MONTH().
    ''' </summary>
    Public Function BuscaAniversarioClienteMES(ByVal DataNascimento As String, ByVal IdAdmin As String) As DsClienteAniversario

        Dim ds As New DsClienteAniversario
        Dim conn As New SqlConnection(dados)

        conn.Open()

        Try

            ' "3" and "03" both convert to 3 and return March birthdays. Text that does not
            ' convert to a number raises an error, which the Catch swallows, so the method returns
            ' Nothing.
            sql = "SELECT  nome,Email,Telefone1,DataNascimento" &
                " FROM WelroRentbCliente" &
                " WHERE (IdAdmin=@IdAdmin)and MONTH(DataNascimento)=@DataNascimento"
            Dim cmd As New SqlCommand(sql, conn)

            cmd.Parameters.AddWithValue("@DataNascimento", DataNascimento)
            cmd.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim da As New SqlDataAdapter(cmd)

            da.Fill(ds.WelroRenTbCliente)
            Return ds

        Catch ex As Exception

        Finally
            conn.Close()
            conn.Dispose()
            conn = Nothing

        End Try
    End Function
#End Region

#Region "Exportar email dos clientes para excel"
    ''' <summary>
    ''' Fills the client table of DsClienteAniversario with the name, e-mail and first phone of
    ''' every client of the account, with no filter and no ordering. Birth dates are not read.
    ''' </summary>
    Public Function ExportaEmailClientes(ByVal IdAdmin As String) As DsClienteAniversario

        Dim ds As New DsClienteAniversario
        Dim conn As New SqlConnection(dados)

        conn.Open()

        Try

            sql = "select nome, Email,telefone1 FROM WelroRentbCliente where IdAdmin=@IdAdmin"
            Dim cmd As New SqlCommand(sql, conn)
            cmd.Parameters.AddWithValue("@IdAdmin", IdAdmin)

            Dim da As New SqlDataAdapter(cmd)

            da.Fill(ds.WelroRenTbCliente)
            Return ds

        Catch ex As Exception

        Finally
            conn.Close()
            conn.Dispose()
            conn = Nothing

        End Try
    End Function
#End Region

#Region "Busca Avisoaniversari da empresa"
    ''' <summary>
    ''' Uses the same today's-birthday filter as BuscaAniversarioCliente but returns only name,
    ''' birth date and e-mail, without the phone.
    ''' </summary>
    Public Function BuscaAvisoAniversarioCliente(ByVal DataNascimento As Date, ByVal IdAdmin As String) As DsClienteAniversario

        Dim ds As New DsClienteAniversario
        Dim conn As New SqlConnection(dados)

        conn.Open()

        Try

            sql = "select nome, DataNascimento, Email" &
                " FROM WelroRentbCliente" &
                " where (IdAdmin=@IdAdmin) and (DATEPART(d,DataNascimento)=DATEPART(d,GETDATE()) AND DATEPART(m,DataNascimento)=DATEPART(m,GETDATE()))"
            Dim cmd As New SqlCommand(sql, conn)

            cmd.Parameters.AddWithValue("@DataNascimento", DataNascimento)
            cmd.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim da As New SqlDataAdapter(cmd)

            da.Fill(ds.WelroRenTbCliente)
            Return ds

        Catch ex As Exception

        Finally
            conn.Close()
            conn.Dispose()
            conn = Nothing

        End Try
    End Function
#End Region
#Region "Busca para help cliente"
    ''' <summary>
    ''' Returns only IdNumero and Nome of every client of the account, sorted by name, which is
    ''' enough to pick a client and get back its id.
    ''' </summary>
    Public Function HelpBuscaClientes(ByVal IdAdmin As String) As dsClienteNovo

        Dim ds As New dsClienteNovo
        Dim conn As New SqlConnection(dados)

        conn.Open()

        Try

            sql = "SELECT    IdNumero, Nome FROM WelroRentbCliente where IdAdmin=@IdAdmin ORDER BY Nome"
            Dim cmd As New SqlCommand(sql, conn)
            cmd.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim da As New SqlDataAdapter(cmd)

            da.Fill(ds.WelroRenTbCliente)
            Return ds

        Catch ex As Exception

        Finally
            conn.Close()
            conn.Dispose()
            conn = Nothing

        End Try
    End Function
#End Region
End Class

#Enable Warning
