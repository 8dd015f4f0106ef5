' Reads and writes one admin's store records in SQL Server through short-lived connections, with
' every function scoped by an IdAdmin value. Every function builds its own SqlConnection from the
' Dados connection string and puts its statement in the class-level sql field. It binds inputs as
' parameters, then fills a typed DataSet table, reads one row into class-level fields, or runs a
' scalar query or an insert. The Finally block closes and disposes the connection in every
' function, so no connection stays open between calls. Most functions swallow query errors and
' return Nothing while four rethrow, and Open failures reach the caller except in the two
' functions that show a message box instead.
Imports System.Data.SqlClient

Partial Public Class Configuracoes


    ''' <summary>
    ''' Fills only the WelroRenTbEmpresa table of a new DataSet11 with the admin's company rows.
    ''' Open sits outside the Try, so a connection failure goes to the caller, while a query failure
    ''' falls into the empty Catch and the function returns Nothing.
    ''' </summary>
    Public Function CategoriaEmpresaNOVO(ByVal LOJA As String, ByVal IdAdmin As String) As DataSet11
        Dim ds As New DataSet11
        Dim cn As New SqlConnection(Dados)
        cn.Open()
        Try
            ' sql is a class-level field, not a local. Each method overwrites it before creating
            ' its command, so after any call it holds the last statement that ran.
            sql = "Select * from WelroRentbEmpresa where IdAdmin=@IdAdmin"
            Dim cm As New SqlCommand(sql, cn)
            cm.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim da As New SqlDataAdapter(cm)
            ' Fill reads every matching row into the typed table before Return. The DataSet is
            ' disconnected, so closing the connection in Finally leaves its rows intact.
            da.Fill(ds.WelroRenTbEmpresa)
            Return ds
        Catch ex As Exception

        Finally
            ' Finally runs after the Return value has been computed, so the caller receives an
            ' already filled DataSet. Setting cn to Nothing only clears this local variable.
            cn.Close()
            cn.Dispose()
            cn = Nothing
        End Try
    End Function

    ''' <summary>
    ''' Runs the same query as CategoriaProduto, but the ORDER BY returns the categories sorted
    ''' alphabetically by CategoriaProduto.
    ''' </summary>
    Public Function CategoriaCategoriaProdutoNOVO(ByVal LOJA As String, ByVal IdAdmin As String) As DataSet15
        Dim ds As New DataSet15
        Dim cn As New SqlConnection(Dados)
        cn.Open()
        Try
            sql = "Select * from WelroRentbCategoriaProduto where IdAdmin=@IdAdmin order by CategoriaProduto"
            Dim cm As New SqlCommand(sql, cn)
            cm.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim da As New SqlDataAdapter(cm)
            da.Fill(ds.WelroRenTbCategoriaProduto)
            Return ds
        Catch ex As Exception

        Finally
            cn.Close()
            cn.Dispose()
            cn = Nothing
        End Try
    End Function

    ''' <summary>
    ''' Returns the admin's product categories in whatever order the server gives, since this query
    ''' has no ORDER BY. CategoriaCategoriaProdutoNOVO gives the sorted list.
    ''' </summary>
    Public Function CategoriaProduto(ByVal IdAdmin As String) As DataSet15
        Dim ds As New DataSet15
        Dim cn As New SqlConnection(Dados)
        cn.Open()
        Try
            sql = "Select * from WelroRentbCategoriaProduto where IdAdmin=@IdAdmin"
            Dim cm As New SqlCommand(sql, cn)
            cm.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim da As New SqlDataAdapter(cm)
            da.Fill(ds.WelroRenTbCategoriaProduto)
            Return ds
        Catch ex As Exception

        Finally
            cn.Close()
            cn.Dispose()
            cn = Nothing
        End Try
    End Function
    ''' <summary>
    ''' Loads the admin's grade rows from WelroRentbGradeNumeroProdutos. CarregaGrade runs the
    ''' identical query into the same table, so both yield the same DsGradeProduto content.
    ''' </summary>
    Public Function CategoriaGradeProduto(ByVal IdAdmin As String) As DsGradeProduto
        Dim ds As New DsGradeProduto
        Dim cn As New SqlConnection(Dados)
        cn.Open()
        Try
            sql = "Select * from WelroRentbGradeNumeroProdutos where IdAdmin=@IdAdmin"
            Dim cm As New SqlCommand(sql, cn)
            cm.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim da As New SqlDataAdapter(cm)
            da.Fill(ds.WelroRentbGradeNumeroProdutos)
            Return ds
        Catch ex As Exception

        Finally
            cn.Close()
            cn.Dispose()
            cn = Nothing
        End Try
    End Function

    Public Function CarregaGrade(ByVal LOJA As String, ByVal IdAdmin As String) As DsGradeProduto

        Dim ds As New DsGradeProduto
        Dim cn As New SqlConnection(Dados)
        cn.Open()
        Try
            sql = "Select * from WelroRentbGradeNumeroProdutos where IdAdmin=@IdAdmin"
            Dim cm As New SqlCommand(sql, cn)
            cm.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim da As New SqlDataAdapter(cm)
            da.Fill(ds.WelroRentbGradeNumeroProdutos)
            Return ds
        Catch ex As Exception

        Finally
            cn.Close()
            cn.Dispose()
            cn = Nothing
        End Try
    End Function

    ''' <summary>
    ''' Builds the purchase-history report for one barcode over a date range. Unlike its name-based
    ''' twin, it also selects grade and notafiscal and rethrows any query error instead of returning
    ''' Nothing.
    ''' </summary>
    Public Function RelatorioBuscaMercadoriaCadastrada(ByVal CodigoBarras As String, ByVal data1 As Date, ByVal data2 As Date, ByVal IdAdmin As String) As DsRelatorioQuantidadeComprada

        Dim ds As New DsRelatorioQuantidadeComprada
        Dim cn As New SqlConnection(Dados)
        cn.Open()
        Try
            ' BETWEEN includes both bounds, so a purchase whose datacompra equals data1 or data2
            ' is kept. When data2 holds a midnight value, purchases stamped later on that day fall
            ' outside the range.
            sql = "Select NomeProduto, CodigoBarras, DataCompra, EstoqueComprada, PrecoCusto, PrecoVenda,Fornecedor,grade,notafiscal from WelroRentbHistoricoCompraProduto where IdAdmin=@IdAdmin and CodigoBarras=@CodigoBarras And (datacompra BETWEEN @data1 AND @data2) order by NomeProduto asc"
            Dim cm As New SqlCommand(sql, cn)
            cm.Parameters.AddWithValue("@codigoBarras", CodigoBarras)
            cm.Parameters.AddWithValue("@data1", data1)
            cm.Parameters.AddWithValue("@data2", data2)
            cm.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim da As New SqlDataAdapter(cm)
            da.Fill(ds.WelroRenTbHistoricoCompraProduto)
            Return ds
        Catch ex As Exception
            ' Throw with no argument rethrows the same exception with its original stack trace,
            ' and the Finally block still closes the connection during unwinding.
            Throw

        Finally
            cn.Close()
            cn.Dispose()
            cn = Nothing
        End Try
    End Function

    ''' <summary>
    ''' Runs the same report filtered by a product-name prefix. Grade and notafiscal are not
    ''' selected here, so those columns of the typed table stay without values in every row.
    ''' </summary>
    Public Function RelatorioBuscaMercadoriaCadastradaPORPRODUTO(ByVal NomeProduto As String, ByVal data1 As Date, ByVal data2 As Date, ByVal IdAdmin As String) As DsRelatorioQuantidadeComprada

        Dim ds As New DsRelatorioQuantidadeComprada
        Dim cn As New SqlConnection(Dados)
        cn.Open()
        Try
            ' The parameter is joined with '%' on the server, giving a prefix match: "Cam" finds
            ' "Camisa" and "Camiseta" but not "Bermuda Cam". Any % or _ in the input also acts as
            ' a wildcard, and an empty NomeProduto matches every non-null name.
            sql = "Select NomeProduto, CodigoBarras, DataCompra, EstoqueComprada, PrecoCusto, PrecoVenda,Fornecedor from WelroRentbHistoricoCompraProduto where IdAdmin=@IdAdmin and NomeProduto LIKE @NomeProduto + '%' And (datacompra BETWEEN @data1 AND @data2) order by NomeProduto asc"
            Dim cm As New SqlCommand(sql, cn)
            cm.Parameters.AddWithValue("@NomeProduto", NomeProduto)
            cm.Parameters.AddWithValue("@data1", data1)
            cm.Parameters.AddWithValue("@data2", data2)
            cm.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim da As New SqlDataAdapter(cm)
            da.Fill(ds.WelroRenTbHistoricoCompraProduto)
            Return ds
        Catch ex As Exception

        Finally
            cn.Close()
            cn.Dispose()
            cn = Nothing
        End Try
    End Function

    ''' <summary>
    ''' Looks up one payment type by Nome and passes its grace period and rate out through the
    ''' class-level fields gCarenciaPagamento and gtaxaPagamento, not through the return value. The
    ''' DsTipodePagamentos built here is never filled.
    ''' </summary>
    Public Function CarregaCarenciaPagamento(ByVal Nome As String, ByVal IdAdmin As String) As DsTipodePagamentos

        Dim ds As New DsTipodePagamentos
        Dim cn As New SqlConnection(Dados)
        cn.Open()
        Try
            sql = "Select * from WelroRentbPagamento where IdAdmin=@IdAdmin and Nome=@Nome Order by Nome"
            Dim cm As New SqlCommand(sql, cn)
            cm.Parameters.AddWithValue("@Nome", Nome)
            cm.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim da As SqlDataReader
            da = cm.ExecuteReader
            ' Only the first matching row is read. When no row matches, both fields keep whatever
            ' an earlier call left in them.
            If da.Read = True Then
                ' A DBNull column is stored in these String fields as an empty string.
                gCarenciaPagamento = Convert.ToString(da("CARENCIA"))
                gtaxaPagamento = Convert.ToString(da("TAXA"))
            End If
        Catch ex As Exception

        Finally
            cn.Close()
            cn.Dispose()
            cn = Nothing
        End Try
    End Function
    ''' <summary>
    ''' Returns only employees whose Status is 'Sim'. carregaFuncionarioNovo runs the same query
    ''' without that filter, so it also includes the other employees.
    ''' </summary>
    Public Function BuscaFuncionario(ByVal IdAdmin As String) As DsFuncionarios

        Dim ds As New DsFuncionarios
        Dim cn As New SqlConnection(Dados)
        cn.Open()
        Try
            sql = "SELECT  * from WelroRentbFuncionario where IdAdmin=@IdAdmin and Status='Sim' "
            Dim cm As New SqlCommand(sql, cn)
            cm.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim da As New SqlDataAdapter(cm)
            da.Fill(ds.WelroRenTbFuncionario)
            Return ds
        Catch ex As Exception


        Finally
            cn.Close()
            cn.Dispose()
            cn = Nothing
        End Try
    End Function

    ''' <summary>
    ''' Fills every employee row for the admin, whatever its Status. A query that matches nothing
    ''' still returns a DsFuncionarios with an empty table, not Nothing.
    ''' </summary>
    Public Function carregaFuncionarioNovo(ByVal IdAdmin As String) As DsFuncionarios
        Dim ds As New DsFuncionarios
        Dim cn As New SqlConnection(Dados)
        cn.Open()
        Try
            sql = "SELECT  * from WelroRentbFuncionario where IdAdmin=@IdAdmin"
            Dim cm As New SqlCommand(sql, cn)
            cm.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim da As New SqlDataAdapter(cm)
            da.Fill(ds.WelroRenTbFuncionario)
            Return ds
        Catch ex As Exception


        Finally
            cn.Close()
            cn.Dispose()
            cn = Nothing
        End Try
    End Function
    ''' <summary>
    ''' Returns all of the admin's payment types, sorted ascending by idnumero.
    ''' </summary>
    Public Function BuscaPagamentos(ByVal IdAdmin As String) As DsPagamento

        Dim ds As New DsPagamento
        Dim cn As New SqlConnection(Dados)
        cn.Open()
        Try
            sql = "SELECT  * from WelroRentbPagamento where IdAdmin=@IdAdmin order by idnumero"
            Dim cm As New SqlCommand(sql, cn)
            cm.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim da As New SqlDataAdapter(cm)
            da.Fill(ds.WelroRenTbPagamento)
            Return ds
        Catch ex As Exception


        Finally
            cn.Close()
            cn.Dispose()
            cn = Nothing
        End Try
    End Function
    ''' <summary>
    ''' Returns the admin's highest receipt IdNumero as text; for example, rows numbered 3, 7 and 12
    ''' give "12". With no receipts, MAX yields NULL and Convert.ToString turns that DBNull into an
    ''' empty string, so callers that parse the result as a number must handle that case.
    ''' </summary>
    Public Function UltimoRegistroRecibo(ByVal IdAdmin As String) As String
        Dim cn As New SqlConnection(Dados)
        cn.Open()
        Dim retorno As String
        Try
            sql = "SELECT Max(IdNumero) From WelroRentbRecibo where IdAdmin=@IdAdmin"
            Dim cm As New SqlCommand(sql, cn)
            cm.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            retorno = Convert.ToString(cm.ExecuteScalar)
            cm.Dispose()
            Return retorno
        Catch ex As Exception
            Throw

        Finally
            cn.Close()
            cn.Dispose()
            cn = Nothing
        End Try
    End Function

    ''' <summary>
    ''' Only the Nome column is selected, sorted by name, so the other columns of the typed client
    ''' table stay empty.
    ''' </summary>
    Public Function BuscaCliente(ByVal IdAdmin As String) As dsClienteNovo
        Dim ds As New dsClienteNovo
        Dim cn As New SqlConnection(Dados)
        cn.Open()
        Try
            sql = "SELECT  Nome FROM WelroRentbCliente where IdAdmin=@IdAdmin ORDER BY Nome"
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

    ''' <summary>
    ''' Unlike most methods here, Open is wrapped so that a failure shows a message box instead of
    ''' throwing to the caller.
    ''' </summary>
    Public Function CarregaPlanoContas(ByVal IdAdmin As String) As DsPlanoContas
        Dim ds As New DsPlanoContas
        Dim cn As New SqlConnection(Dados)
        'Abre conexao
        Try
            cn.Open()
        Catch ex As Exception
            MsgBox("Verifique a Conexao de Internet", MsgBoxStyle.Exclamation, "Conexao")
        End Try
        ' If Open failed above, Fill still runs, and SqlDataAdapter.Fill opens a closed connection
        ' itself and closes it afterwards, which gives a second attempt. If that attempt also
        ' fails, the empty Catch makes the function return Nothing.
        Try
            sql = "SELECT * FROM WelroRentbPlanodeContas where IdAdmin=@IdAdmin Order by PlanodeContas ASC"
            Dim cm As New SqlCommand(sql, cn)
            cm.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim da As New SqlDataAdapter(cm)
            da.Fill(ds.WelroRenTbPlanodeContas)
            Return ds
        Catch ex As Exception


        Finally
            cn.Close()
            cn.Dispose()
            cn = Nothing
        End Try
    End Function

    ''' <summary>
    ''' Copies one client's columns into the class-level preclienteXxx fields and returns True, with
    ''' no As clause so the result is an Object. NOME must match exactly; with no match the function
    ''' falls through and returns Nothing, leaving the fields unchanged.
    ''' </summary>
    Public Function buscaClientePorNomeCPF(ByVal NOME As String, ByVal IdAdmin As String)
        Dim cn As New SqlConnection(Dados)
        'Abre conexao
        Try
            ' If Open fails, a message is shown and execution still reaches ExecuteReader, which
            ' throws on a closed connection; that exception reaches the caller.
            cn.Open()
        Catch ex As Exception
            MsgBox("Verifique a Conexao de Internet", MsgBoxStyle.Exclamation, "Conexao")
        End Try
        Try
            sql = "select * from WelroRentbCliente where NOME=@NOME and IdAdmin=@IdAdmin"
            Dim cm As New SqlCommand(sql, cn)
            cm.Parameters.AddWithValue("@NOME", NOME)
            cm.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim da As SqlDataReader
            da = cm.ExecuteReader
            ' When several clients share the same name, only the first row the server returns is
            ' used, and the query has no ORDER BY to decide which one that is.
            If da.Read = True Then
                ' Any DBNull column throws on its assignment; fields set before it are updated,
                ' those after it keep old values, and the exception reaches the caller.
                preclientecpf = da("cpf")
                preclienterg = da("Rg")
                preclientenome = da("nome")
                preclientedatanascimento = da("datanascimento")
                preclienteendereco = da("endereco")
                preclientebairro = da("bairro")
                preclientecidade = da("cidade")
                preclienteuf = da("uf")
                preclientetelefone1 = da("telefone1")
                preclientetelefone2 = da("telefone2")
                preclienteemail = da("email")
                preclientecep = da("cep")
                Return True
            End If
        Catch ex As Exception
            Throw

        Finally
            cn.Close()
            cn.Dispose()
            cn = Nothing
        End Try
    End Function

    ''' <summary>
    ''' Inserts one receipt row and returns True. Open failures reach the caller, but an insert
    ''' failure falls into the empty Catch and returns Nothing, so a caller sees either True or
    ''' Nothing, never False.
    ''' </summary>
    Public Function CadastraRecibo(ByVal Cliente As String, ByVal MesReferencia As String, ByVal Descricao As String, ByVal Vencimento As Date, ByVal Desconto As String, ByVal Valor As Decimal, ByVal IdAdmin As String)
        Dim cn As New SqlConnection(Dados)
        cn.Open()
        Try
            ' IdNumero is not among the inserted columns, so this method never chooses it.
            ' UltimoRegistroRecibo reads the admin's highest IdNumero from this table.
            sql = "Insert INTO WelroRentbRecibo(Cliente, MesReferencia,Descricao,Vencimento,Desconto,Valor,IdAdmin)values(@Cliente, @MesReferencia,@Descricao,@Vencimento,@Desconto,@Valor,@IdAdmin)"
            Dim cm As New SqlCommand(sql, cn)
            cm.Parameters.AddWithValue("@Cliente", Cliente)
            cm.Parameters.AddWithValue("@MesReferencia", MesReferencia)
            cm.Parameters.AddWithValue("@Descricao", Descricao)
            ' AddWithValue infers each SQL type from the VB type, so Vencimento is sent as a date
            ' and time, Desconto as text and Valor as a decimal.
            cm.Parameters.AddWithValue("@Vencimento", Vencimento)
            cm.Parameters.AddWithValue("@Desconto", Desconto)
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
    ''' <summary>
    ''' Same contract as CadastraRecibo, but rows go to WelroRentbfatura, whose MAX(IdNumero)
    ''' UltimoRegistroNotaPromissoria reads.
    ''' </summary>
    Public Function CadastraNotaPROMISSORIA(ByVal Cliente As String, ByVal MesReferencia As String, ByVal Descricao As String, ByVal Vencimento As Date, ByVal Desconto As String, ByVal Valor As Decimal, ByVal IdAdmin As String)
        Dim cn As New SqlConnection(Dados)
        cn.Open()
        Try
            sql = "Insert INTO WelroRentbfatura(Cliente, MesReferencia,Descricao,Vencimento,Desconto,Valor,IdAdmin)values(@Cliente, @MesReferencia,@Descricao,@Vencimento,@Desconto,@Valor,@IdAdmin)"
            Dim cm As New SqlCommand(sql, cn)
            cm.Parameters.AddWithValue("@Cliente", Cliente)
            cm.Parameters.AddWithValue("@MesReferencia", MesReferencia)
            cm.Parameters.AddWithValue("@Descricao", Descricao)
            cm.Parameters.AddWithValue("@Vencimento", Vencimento)
            cm.Parameters.AddWithValue("@Desconto", Desconto)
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
    ''' <summary>
    ''' Works like UltimoRegistroRecibo but over WelroRentbfatura, so its result does not depend on
    ''' receipt rows. An admin with no rows in that table again gets an empty string.
    ''' </summary>
    Public Function UltimoRegistroNotaPromissoria(ByVal IdAdmin As String) As String
        Dim cn As New SqlConnection(Dados)
        cn.Open()
        Dim retorno As String
        Try
            sql = "SELECT Max(IdNumero) From WelroRentbfatura where IdAdmin=@IdAdmin"
            Dim cm As New SqlCommand(sql, cn)
            cm.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            ' Convert.ToString accepts the boxed value from ExecuteScalar whether it is a number
            ' or DBNull, so no null check is needed first.
            retorno = Convert.ToString(cm.ExecuteScalar)
            cm.Dispose()
            Return retorno
        Catch ex As Exception
            Throw

        Finally
            cn.Close()
            cn.Dispose()
            cn = Nothing
        End Try
    End Function

    ''' <summary>
    ''' Looks up exchange-view rows by exact barcode, sorted by IdNumero. BuscaTrocaNovoSimples
    ''' drops the barcode filter and BuscaTrocaNovoNomeProduto filters by name instead, and all
    ''' three select the same columns into the same table.
    ''' </summary>
    Public Function BuscaTrocaNovoProdutoCodigo(ByVal CodigoBarras As String, ByVal IdAdmin As String) As DsTrocaNovo
        Dim ds As New DsTrocaNovo
        Dim cn As New SqlConnection(Dados)
        cn.Open()
        Try

            sql = "SELECT IdNumero,NomeCaixa,SegundaData,NomeProduto,CodigoBarras,PrecoVendido,Quantidade,SubTotal,Desconto,ValorPago,Troco,TipoPagamento,Total,Vendedor,IdSessao FROM WelroRenVwTrocaMovimentoNova WHERE IdAdmin=@IdAdmin and CodigoBarras=@CodigoBarras ORDER BY IdNumero"
            Dim cm As New SqlCommand(sql, cn)
            cm.Parameters.AddWithValue("@CodigoBarras", CodigoBarras)
            cm.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim da As New SqlDataAdapter(cm)
            da.Fill(ds.WelroRenVwTrocaMovimentoNova)
            Return ds

        Catch ex As Exception


        Finally
            cn.Close()
            cn.Dispose()
            cn = Nothing
        End Try
    End Function
    ''' <summary>
    ''' Returns every exchange-view row for the admin with no product filter, so its size grows with
    ''' the admin's whole exchange history.
    ''' </summary>
    Public Function BuscaTrocaNovoSimples(ByVal IdAdmin As String) As DsTrocaNovo
        Dim ds As New DsTrocaNovo
        Dim cn As New SqlConnection(Dados)
        cn.Open()
        Try

            sql = "SELECT IdNumero,NomeCaixa,SegundaData,NomeProduto,CodigoBarras,PrecoVendido,Quantidade,SubTotal,Desconto,ValorPago,Troco,TipoPagamento,Total,Vendedor,IdSessao FROM WelroRenVwTrocaMovimentoNova where IdAdmin=@IdAdmin ORDER BY IdNumero"
            Dim cm As New SqlCommand(sql, cn)
            cm.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim da As New SqlDataAdapter(cm)
            da.Fill(ds.WelroRenVwTrocaMovimentoNova)
            Return ds

        Catch ex As Exception


        Finally
            cn.Close()
            cn.Dispose()
            cn = Nothing
        End Try
    End Function
    ''' <summary>
    ''' The product name must match exactly, unlike the prefix LIKE in
    ''' RelatorioBuscaMercadoriaCadastradaPORPRODUTO, so a partial name returns an empty table.
    ''' </summary>
    Public Function BuscaTrocaNovoNomeProduto(ByVal NomeProduto As String, ByVal IdAdmin As String) As DsTrocaNovo
        Dim ds As New DsTrocaNovo
        Dim cn As New SqlConnection(Dados)
        cn.Open()
        Try
            sql = "SELECT IdNumero,NomeCaixa,SegundaData,NomeProduto,CodigoBarras,PrecoVendido,Quantidade,SubTotal,Desconto,ValorPago,Troco,TipoPagamento,Total,Vendedor,IdSessao FROM WelroRenVwTrocaMovimentoNova where IdAdmin=@IdAdmin and NomeProduto=@NomeProduto ORDER BY IdNumero"
            Dim cm As New SqlCommand(sql, cn)
            cm.Parameters.AddWithValue("@NomeProduto", NomeProduto)
            cm.Parameters.AddWithValue("@IdAdmin", IdAdmin)

            Dim da As New SqlDataAdapter(cm)
            da.Fill(ds.WelroRenVwTrocaMovimentoNova)
            Return ds

        Catch ex As Exception


        Finally
            cn.Close()
            cn.Dispose()
            cn = Nothing
        End Try
    End Function
End Class
