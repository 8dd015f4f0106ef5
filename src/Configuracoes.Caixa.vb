' Reads and writes the cash-register records of a point-of-sale system in SQL Server: registers,
' withdrawals, sale sessions, payments, commissions, and product and stock lookups. Every method
' follows the same pattern: open a fresh connection from the shared connection string dados, put
' its statement into the shared sql variable, bind parameters, run it, and close the connection in
' Finally. The lookup methods copy the first matching row into shared g-prefixed variables, which
' other methods and callers then read. FechaNomeCaixa depends on this, because it closes the
' register whose id an earlier lookup left in gidNumeroCaixa. Every query also filters by IdAdmin,
' which keeps each administrator's rows separate.
Imports System.Data.SqlClient

Partial Public Class Configuracoes


#Region "cadastros"

    ''' <summary>
    ''' Finds the register row for one creation date, responsible and administrator, and copies its
    ''' previous balance, id and status into gSaldoAnterior, gidNumeroNomeCaixa and
    ''' gFechaFlgStatusCaixa. It returns True when a row exists. With no match the loop never runs,
    ''' and the Boolean function returns its default, False.
    ''' </summary>
    Public Function BuscaSaldoInicialporDATA(ByVal DataCriacao As String, IdResp As Integer, IdAdmin As String) As Boolean
        Dim cnx As New SqlConnection(dados)
        ' The connection is opened before the Try, so a failed Open reaches the caller directly
        ' and the Finally block below does not run for it.
        cnx.Open()
        Try
            sql = "SELECT * From WelroRentbNomeCaixa where DataCriacao=@DataCriacao And(IdResp=@IdResp) AND IdAdmin=@IdAdmin"
            Dim comando As New SqlCommand(sql, cnx)
            comando.Parameters.AddWithValue("@DataCriacao", DataCriacao)
            comando.Parameters.AddWithValue("@IdResp", IdResp)
            comando.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim dr As SqlDataReader = comando.ExecuteReader
            ' Only the first row is used, because the Return inside the loop leaves at once.
            ' Without an ORDER BY, if two rows match, the server decides which one is copied. The
            ' Return still runs the Finally block, so the connection is closed.
            While dr.Read
                gSaldoAnterior = dr.Item("SaldoAnterior")
                gidNumeroNomeCaixa = dr.Item("IdNumero")
                gFechaFlgStatusCaixa = dr.Item("FlgStatusCaixa")
                Return True
            End While

        Catch ex As Exception
            ' Unlike the other methods here, this one rethrows, so a query or column error reaches
            ' the caller instead of being turned into a False result.
            Throw

        Finally
            ' Close and Dispose run on every path out of the Try, including the early Return and
            ' the rethrow.
            cnx.Close()
            cnx.Dispose()
            cnx = Nothing

        End Try

    End Function

    ''' <summary>
    ''' Reads the view's row for one responsible and administrator and loads the register's date,
    ''' time, status, name, id and responsible into the shared variables. It has no declared return
    ''' type, so it returns Object: True when a row is found. It returns Nothing when there is no
    ''' row or when any exception occurs, because the empty Catch swallows it.
    ''' </summary>
    Public Function BuscaCaixaAberto(dataCriacao As String, ByVal idResp As Integer, IdAdmin As String)
        Dim cnx As New SqlConnection(dados)
        cnx.Open()
        Try
            sql = "SELECT * From WelroRenVwUltimoRegistroNomeCaixa where idResp=@idResp AND IdAdmin=@IdAdmin"
            Dim comando As New SqlCommand(sql, cnx)
            comando.Parameters.AddWithValue("@dataCriacao", dataCriacao)
            comando.Parameters.AddWithValue("@idResp", idResp)
            comando.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim dr As SqlDataReader = comando.ExecuteReader
            While dr.Read
                ' These assignments overwrite whatever an earlier lookup left in the same
                ' variables. A caller that gets Nothing back will still see the values from the
                ' previous lookup, so it should check the result before using them.
                gIdDataCaixa = dr.Item("dataCriacao")
                ghoraCaixa = dr.Item("horaCriacao")
                gFlgStatusCaixa = dr.Item("FlgStatusCaixa")
                gNomeCaixa = dr.Item("NomeCaixa")
                ' gidNumeroCaixa is the id that FechaNomeCaixa later uses in its WHERE clause, so
                ' this lookup has to succeed before a close.
                gidNumeroCaixa = dr.Item("IdNumero")
                gIdResp = dr.Item("IdResp")
                Return True
            End While

        Catch ex As Exception

        Finally
            cnx.Close()
            cnx.Dispose()
            cnx = Nothing

        End Try

    End Function

    ''' <summary>
    ''' Same outputs as BuscaCaixaAberto, but read from the register table itself. The search is
    ''' narrowed to one creation date and to rows whose FlgStatusCaixa is 'False'. For example, a
    ''' register created on the given date for responsible 3 matches only while its flag holds
    ''' 'False'.
    ''' </summary>
    Public Function BuscaCaixaAbertoNOVO(dataCriacao As String, ByVal idResp As Integer, IdAdmin As String)
        Dim cnx As New SqlConnection(dados)
        cnx.Open()
        Try
            sql = "SELECT * From WelroRentbNomeCaixa where (dataCriacao=@dataCriacao) and (idResp=@idResp) and (FlgStatusCaixa='False') AND IdAdmin=@IdAdmin"
            Dim comando As New SqlCommand(sql, cnx)
            comando.Parameters.AddWithValue("@dataCriacao", dataCriacao)
            comando.Parameters.AddWithValue("@idResp", idResp)
            comando.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim dr As SqlDataReader = comando.ExecuteReader
            While dr.Read
                gIdDataCaixa = dr.Item("dataCriacao")
                ghoraCaixa = dr.Item("horaCriacao")
                gFlgStatusCaixa = dr.Item("FlgStatusCaixa")
                gNomeCaixa = dr.Item("NomeCaixa")
                gidNumeroCaixa = dr.Item("IdNumero")
                gIdResp = dr.Item("IdResp")
                Return True
            End While

        Catch ex As Exception

        Finally
            cnx.Close()
            cnx.Dispose()
            cnx = Nothing

        End Try

    End Function
    ''' <summary>
    ''' Mirror of BuscaCaixaAbertoNOVO that matches rows whose FlgStatusCaixa is 'true'. It loads
    ''' the same shared variables, so a following ReabreCaixa or FechaNomeCaixa can act on the
    ''' register found here.
    ''' </summary>
    Public Function BuscaCaixaAbertoNOVOReabre(dataCriacao As String, ByVal idResp As Integer, IdAdmin As String)
        Dim cnx As New SqlConnection(dados)
        cnx.Open()
        Try
            sql = "SELECT * From WelroRentbNomeCaixa where (dataCriacao=@dataCriacao) and (idResp=@idResp) and (FlgStatusCaixa='true')AND IdAdmin=@IdAdmin"
            Dim comando As New SqlCommand(sql, cnx)
            comando.Parameters.AddWithValue("@dataCriacao", dataCriacao)
            comando.Parameters.AddWithValue("@idResp", idResp)
            comando.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim dr As SqlDataReader = comando.ExecuteReader
            While dr.Read
                gIdDataCaixa = dr.Item("dataCriacao")
                ghoraCaixa = dr.Item("horaCriacao")
                gFlgStatusCaixa = dr.Item("FlgStatusCaixa")
                gNomeCaixa = dr.Item("NomeCaixa")
                gidNumeroCaixa = dr.Item("IdNumero")
                gIdResp = dr.Item("IdResp")
                Return True
            End While

        Catch ex As Exception

        Finally
            cnx.Close()
            cnx.Dispose()
            cnx = Nothing

        End Try

    End Function
    ''' <summary>
    ''' Looks a register up by its IdNumero instead of by date and responsible. It sets five of the
    ''' six variables the other lookups set and leaves gIdResp untouched, so gIdResp keeps the value
    ''' from whatever ran before.
    ''' </summary>
    Public Function BuscaCaixaAbertoPorID(IdNumero As String, IdAdmin As String)
        Dim cnx As New SqlConnection(dados)
        cnx.Open()
        Try
            sql = "SELECT * From WelroRentbNomeCaixa WHERE IdNumero=@IdNumero AND IdAdmin=@IdAdmin"
            Dim comando As New SqlCommand(sql, cnx)
            comando.Parameters.AddWithValue("@IdNumero", IdNumero)
            comando.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim dr As SqlDataReader = comando.ExecuteReader
            While dr.Read
                gIdDataCaixa = dr.Item("dataCriacao")
                ghoraCaixa = dr.Item("horaCriacao")
                gFlgStatusCaixa = dr.Item("FlgStatusCaixa")
                gNomeCaixa = dr.Item("NomeCaixa")
                gidNumeroCaixa = dr.Item("IdNumero")
                Return True
            End While

        Catch ex As Exception

        Finally
            cnx.Close()
            cnx.Dispose()
            cnx = Nothing

        End Try

    End Function
    ''' <summary>
    ''' Inserts one cash withdrawal linked to a register through IdCaixa and IdResp. It returns True
    ''' once the insert runs. A failed insert is swallowed by the empty Catch, and the function then
    ''' returns Nothing.
    ''' </summary>
    Public Function CadastraRetirada(NomeCaixa As String, data As String, Funcionario As String, ValorRetirada As Decimal, IdCaixa As String, IdResp As String, IdAdmin As String)
        Dim cnx As New SqlConnection(dados)
        cnx.Open()
        Try
            sql = "Insert INTO WelroRentbRetiradaCaixa(NomeCaixa,data,funcionario,ValorRetirada,IdCaixa,IdResp,IdAdmin)values(@NomeCAixa,@data,@funcionario,@ValorRetirada,@IdCaixa,@IdResp,@IdAdmin)"
            Dim comando As New SqlCommand(sql, cnx)
            comando.Parameters.AddWithValue("@NomeCaixa", NomeCaixa)
            comando.Parameters.AddWithValue("@data", data)
            comando.Parameters.AddWithValue("@funcionario", Funcionario)
            comando.Parameters.AddWithValue("@ValorRetirada", ValorRetirada)
            comando.Parameters.AddWithValue("@IdCaixa", IdCaixa)
            comando.Parameters.AddWithValue("@IdResp", IdResp)
            comando.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            ' ExecuteNonQuery's row count is ignored, so True means only that the statement ran
            ' without an exception.
            comando.ExecuteNonQuery()
            Return True

        Catch ex As Exception

        Finally
            cnx.Close()
            cnx.Dispose()
            cnx = Nothing

        End Try

    End Function
    ''' <summary>
    ''' Inserts one sale-session movement for a register. Subtotal, discount, amount paid and change
    ''' arrive as strings and are bound as strings, while total is bound as a Decimal. Any
    ''' conversion to the column types therefore happens in SQL Server, and a string that does not
    ''' convert raises an error that the empty Catch turns into a Nothing result.
    ''' </summary>
    Public Function CadastraMovimentoMensalistaCaixa(NomeCaixa As String, idcaixa As String, dataSessao As String, Subtotal As String, Desconto As String, ValorPago As String, Troco As String, TipoPagamento As String, total As Decimal, ItensVendidos As String, vendedor As String, IdResp As String, IdAdmin As String)
        Dim cnx As New SqlConnection(dados)
        cnx.Open()
        Try
            sql = "Insert Into WelroRentbSessaoMoviementoCaixa(NomeCaixa,idcaixa,dataSessao,Subtotal,Desconto,ValorPago,Troco,TipoPagamento,total,ItensVendidos,vendedor,IdResp,IdAdmin)values(@NomeCaixa,@idcaixa,@dataSessao,@Subtotal,@Desconto,@ValorPago,@Troco,@TipoPagamento,@total,@ItensVendidos,@vendedor,@IdResp,@IdAdmin)"
            Dim comando As New SqlCommand(sql, cnx)
            comando.Parameters.AddWithValue("@NomeCaixa", NomeCaixa)
            comando.Parameters.AddWithValue("@idcaixa", idcaixa)
            comando.Parameters.AddWithValue("@dataSessao", dataSessao)
            comando.Parameters.AddWithValue("@Subtotal", Subtotal)
            comando.Parameters.AddWithValue("@Desconto", Desconto)
            comando.Parameters.AddWithValue("@ValorPago", ValorPago)
            comando.Parameters.AddWithValue("@Troco", Troco)
            comando.Parameters.AddWithValue("@TipoPagamento", TipoPagamento)
            comando.Parameters.AddWithValue("@total", total)
            comando.Parameters.AddWithValue("@itensVendidos", ItensVendidos)
            comando.Parameters.AddWithValue("@vendedor", vendedor)
            comando.Parameters.AddWithValue("@IdResp", IdResp)
            comando.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            comando.ExecuteNonQuery()
            Return True

        Catch ex As Exception

        Finally
            cnx.Close()
            cnx.Dispose()
            cnx = Nothing

        End Try

    End Function
    ''' <summary>
    ''' Overwrites the money fields and item list of an existing session movement, chosen by
    ''' IdNumero and IdAdmin. It leaves the register, date, seller and responsible columns as they
    ''' were.
    ''' </summary>
    Public Function FechaSessaoOperacaoCaixaCANCELAMENTO(Idnumero As String, Subtotal As String, Desconto As String, ValorPago As String, Troco As String, TipoPagamento As String, total As Decimal, ItensVendidos As String, IdAdmin As String)
        Dim cnx As New SqlConnection(dados)
        cnx.Open()
        Try
            sql = "Update WelroRentbSessaoMoviementoCaixa set Subtotal=@Subtotal ,Desconto=@Desconto ,ValorPago=@ValorPago ,Troco=@Troco ,TipoPagamento=@TipoPagamento ,total=@total,ItensVendidos=@ItensVendidos where IdNumero=@idnumero AND IdAdmin=@IdAdmin"
            Dim comando As New SqlCommand(sql, cnx)
            comando.Parameters.AddWithValue("@IdNumero", Idnumero)
            comando.Parameters.AddWithValue("@Subtotal", Subtotal)
            comando.Parameters.AddWithValue("@Desconto", Desconto)
            comando.Parameters.AddWithValue("@ValorPago", ValorPago)
            comando.Parameters.AddWithValue("@Troco", Troco)
            comando.Parameters.AddWithValue("@TipoPagamento", TipoPagamento)
            comando.Parameters.AddWithValue("@total", total)
            comando.Parameters.AddWithValue("@itensVendidos", ItensVendidos)
            comando.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            ' An UPDATE that matches no row is not an error, so an unknown IdNumero still leads to
            ' the True below.
            comando.ExecuteNonQuery()
            Return True

        Catch ex As Exception

        Finally
            cnx.Close()
            cnx.Dispose()
            cnx = Nothing

        End Try

    End Function

    ''' <summary>
    ''' Inserts the payment record of a finished session into the auxiliary payment table, keyed by
    ''' IdMovimento. CANCELAMENTOFechaSessaoOperacaoCaixa later changes that same record by
    ''' IdMovimento. Here Subtotal, Desconto and ValorPago are Decimals, unlike the string versions
    ''' used for the session movement table.
    ''' </summary>
    Public Function FechaSessaoOperacaoCaixa(IdCAIXA As String, IdMovimento As String, Subtotal As Decimal, Desconto As Decimal, ValorPago As Decimal, Troco As String, TipoPagamento As String, total As Decimal, Itens As String, IdResp As String, data As DateTime, IdAdmin As String)
        Dim cnx As New SqlConnection(dados)
        cnx.Open()
        Try
            sql = "Insert into WelroRentbPagamentoAuxilixarCaixa(IdCAIXA,IdMovimento,Subtotal,Desconto,ValorPago,Troco,TipoPagamento,Total,Itens,IdResp,data,IdAdmin)values(@IdCAIXA,@IdMovimento,@Subtotal,@Desconto,@ValorPago,@Troco,@TipoPagamento,@Total,@Itens,@IdResp,@data,@IdAdmin)"
            Dim comando As New SqlCommand(sql, cnx)
            comando.Parameters.AddWithValue("@IdCAIXA", IdCAIXA)
            comando.Parameters.AddWithValue("@IdMovimento", IdMovimento)
            comando.Parameters.AddWithValue("@Subtotal", Subtotal)
            comando.Parameters.AddWithValue("@Desconto", Desconto)
            comando.Parameters.AddWithValue("@ValorPago", ValorPago)
            comando.Parameters.AddWithValue("@Troco", Troco)
            comando.Parameters.AddWithValue("@TipoPagamento", TipoPagamento)
            comando.Parameters.AddWithValue("@total", total)
            comando.Parameters.AddWithValue("@itens", Itens)
            comando.Parameters.AddWithValue("@IdResp", IdResp)
            ' data is a DateTime here, so it is bound with a date type, unlike the string dates
            ' used by most other methods in this class.
            comando.Parameters.AddWithValue("@data", data)
            comando.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            comando.ExecuteNonQuery()
            Return True

        Catch ex As Exception

        Finally
            cnx.Close()
            cnx.Dispose()
            cnx = Nothing

        End Try

    End Function

    ''' <summary>
    ''' Rewrites every column of an existing payment record except IdMovimento and IdAdmin, which
    ''' only select the row. Calling it for a movement that FechaSessaoOperacaoCaixa never inserted
    ''' changes nothing, yet it still returns True.
    ''' </summary>
    Public Function CANCELAMENTOFechaSessaoOperacaoCaixa(IdCAIXA As String, IdMovimento As String, Subtotal As Decimal, Desconto As Decimal, ValorPago As Decimal, Troco As String, TipoPagamento As String, total As Decimal, Itens As String, IdResp As String, data As DateTime, IdAdmin As String)
        Dim cnx As New SqlConnection(dados)
        cnx.Open()
        Try
            sql = "UPDATE WelroRentbPagamentoAuxilixarCaixa set IdCAIXA=@idcaixa ,Subtotal=@subtotal,Desconto=@desconto,ValorPago=@ValorPago,Troco=@Troco,TipoPagamento=@TipoPagamento,Total=@Total,Itens=@Itens,IdResp=@idResp,data=@data where IdMovimento=@IdMovimento AND IdAdmin=@IdAdmin"
            Dim comando As New SqlCommand(sql, cnx)
            comando.Parameters.AddWithValue("@IdCAIXA", IdCAIXA)
            comando.Parameters.AddWithValue("@Subtotal", Subtotal)
            comando.Parameters.AddWithValue("@Desconto", Desconto)
            comando.Parameters.AddWithValue("@ValorPago", ValorPago)
            comando.Parameters.AddWithValue("@Troco", Troco)
            comando.Parameters.AddWithValue("@TipoPagamento", TipoPagamento)
            comando.Parameters.AddWithValue("@total", total)
            comando.Parameters.AddWithValue("@itens", Itens)
            comando.Parameters.AddWithValue("@IdResp", IdResp)
            comando.Parameters.AddWithValue("@data", data)
            comando.Parameters.AddWithValue("@IdMovimento", IdMovimento)
            comando.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            comando.ExecuteNonQuery()
            Return True

        Catch ex As Exception

        Finally
            cnx.Close()
            cnx.Dispose()
            cnx = Nothing

        End Try

    End Function
    ''' <summary>
    ''' Stores the closing date, closing time and status flag on a register row. The row is not
    ''' passed in: it is taken from gidNumeroCaixa.
    ''' </summary>
    Public Function FechaNomeCaixa(DataFechamento As String, horaFechamento As String, flgStatusCaixa As String, IdAdmin As String)
        Dim cnx As New SqlConnection(dados)
        cnx.Open()
        Try
            sql = "Update WelroRentbNomeCaixa set DataFechamento=@DataFechamento,HoraFechamento=@HoraFechamento,flgStatusCaixa=@flgStatusCaixa WHERE IdNumero=@IdNumero AND IdAdmin=@IdAdmin"
            Dim comando As New SqlCommand(sql, cnx)
            ' Precondition: one of the BuscaCaixaAberto lookups must have run first and found a
            ' row. Otherwise gidNumeroCaixa still holds an older id, or its initial value, and the
            ' update targets that row or no row at all.
            comando.Parameters.AddWithValue("@IdNumero", gidNumeroCaixa)
            comando.Parameters.AddWithValue("@DataFechamento", DataFechamento)
            comando.Parameters.AddWithValue("@HoraFechamento", horaFechamento)
            comando.Parameters.AddWithValue("@flgStatusCaixa", flgStatusCaixa)
            comando.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            comando.ExecuteNonQuery()
            Return True

        Catch ex As Exception

        Finally
            cnx.Close()
            cnx.Dispose()
            cnx = Nothing

        End Try

    End Function
    ''' <summary>
    ''' Runs the same UPDATE as FechaNomeCaixa, but the caller passes the register id explicitly
    ''' instead of relying on gidNumeroCaixa. The new closing date, time and flag values are
    ''' whatever the caller supplies.
    ''' </summary>
    Public Function ReabreCaixa(idnumero As String, DataFechamento As String, horaFechamento As String, flgStatusCaixa As String, IdAdmin As String)
        Dim cnx As New SqlConnection(dados)
        cnx.Open()
        Try
            sql = "Update WelroRentbNomeCaixa set DataFechamento=@DataFechamento,HoraFechamento=@HoraFechamento,flgStatusCaixa=@flgStatusCaixa WHERE IdNumero=@IdNumero AND IdAdmin=@IdAdmin"
            Dim comando As New SqlCommand(sql, cnx)
            comando.Parameters.AddWithValue("@idnumero", idnumero)
            comando.Parameters.AddWithValue("@DataFechamento", DataFechamento)
            comando.Parameters.AddWithValue("@HoraFechamento", horaFechamento)
            comando.Parameters.AddWithValue("@flgStatusCaixa", flgStatusCaixa)
            comando.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            comando.ExecuteNonQuery()
            Return True

        Catch ex As Exception

        Finally
            cnx.Close()
            cnx.Dispose()
            cnx = Nothing

        End Try

    End Function
    ''' <summary>
    ''' Inserts one commission row per sale: the seller, the sale total, the date, the items sold
    ''' and the session id. The table name in the statement contains a non-ASCII character and has
    ''' to match the database name exactly.
    ''' </summary>
    Public Function CadastraComissaoCaixaAberto(Vendedor As String, ValorTotalVenda As Decimal, data As String, ItensVendidos As String, idSessao As String, IdAdmin As String)
        Dim cnx As New SqlConnection(dados)
        cnx.Open()
        Try
            sql = "Insert INTO WelroRentbComissãoVendedor(Vendedor,ValorTotalVenda,Data,ItensVendidos,idSessao,IdAdmin)Values(@Vendedor,@ValorTotalVenda,@Data,@ItensVendidos,@idSessao,@IdAdmin)"
            Dim comando As New SqlCommand(sql, cnx)
            comando.Parameters.AddWithValue("@Vendedor", Vendedor)
            comando.Parameters.AddWithValue("@ValorTotalVenda", ValorTotalVenda)
            comando.Parameters.AddWithValue("@Data", data)
            comando.Parameters.AddWithValue("@ItensVendidos", ItensVendidos)
            comando.Parameters.AddWithValue("@idSessao", idSessao)
            comando.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            comando.ExecuteNonQuery()
            Return True

        Catch ex As Exception

        Finally
            cnx.Close()
            cnx.Dispose()
            cnx = Nothing

        End Try

    End Function
#End Region

    ''' <summary>
    ''' The body is empty, so any call returns the Boolean default, False.
    ''' </summary>
    Public Function TesteCaixa() As Boolean
    End Function

#Region "BuscaProdutosVendaCaixa"
    ''' <summary>
    ''' Finds an active product (Status='Sim') by barcode in the combined stock view and keeps its
    ''' stock row id and quantity for a later stock write-off. It returns True when found, and
    ''' Nothing when there is no match or an error occurs.
    ''' </summary>
    Public Function LocalizaBaixaEstoquePeloBalcao(CodigoBarras As String, IdAdmin As String)
        Dim cnx As New SqlConnection(dados)
        cnx.Open()
        Try
            sql = "Select * from WelroRenVwEstoqueProdutosJuntos where (CodigoBarras=@CodigoBarras) And (Status='Sim') AND (IdAdmin=@IdAdmin)"
            Dim comando As New SqlCommand(sql, cnx)
            comando.Parameters.AddWithValue("@CodigoBarras", CodigoBarras)
            comando.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim dr As SqlDataReader = comando.ExecuteReader
            While dr.Read

                ' Only these two variables are set. With no match they keep the previous product's
                ' values, so the return value is the only sign that the lookup found anything.
                gidnumeroBaixaEstoque = dr.Item("idNumero")
                gquantidadeBaixaEstoque = dr.Item("quantidade")
                Return True
            End While

        Catch ex As Exception

        Finally
            cnx.Close()
            cnx.Dispose()
            cnx = Nothing

        End Try

    End Function
    ''' <summary>
    ''' Looks up an active product by barcode in the register's product view and loads its barcode,
    ''' description, name, sale price and promotional price for the sale screen.
    ''' </summary>
    Public Function BuscaProdutoCadastradorCodigoBarrasCaixa(CodigoBarras As String, IdAdmin As String)
        Dim cnx As New SqlConnection(dados)
        cnx.Open()
        Try
            sql = "Select * from WelroRenVwEstoqueProdutosCaixa where (CodigoBarras=@CodigoBarras) And (Status='Sim') AND (IdAdmin=@IdAdmin)"
            Dim comando As New SqlCommand(sql, cnx)
            comando.Parameters.AddWithValue("@CodigoBarras", CodigoBarras)
            comando.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim dr As SqlDataReader = comando.ExecuteReader
            While dr.Read
                ' BuscaProdutoCadastradorPRODUTO fills these same five variables, so whichever
                ' lookup ran last determines what the register shows.
                gCodigoBarras = dr.Item("CodigoBarras")
                gDescricaoProduto = dr.Item("Descricao")
                gProduto = dr.Item("Produto")
                gPrecoVenda = dr.Item("PrecoVenda")
                gPrecoPromocao = dr.Item("PrecoPromocao")

                Return True
            End While

        Catch ex As Exception

        Finally
            cnx.Close()
            cnx.Dispose()
            cnx = Nothing

        End Try

    End Function

    ''' <summary>
    ''' Same lookup and same outputs as the barcode search, but matched on the product name. If
    ''' several active products share a name, only the first row the server returns is loaded.
    ''' </summary>
    Public Function BuscaProdutoCadastradorPRODUTO(Produto As String, IdAdmin As String)
        Dim cnx As New SqlConnection(dados)
        cnx.Open()
        Try
            sql = "Select * from WelroRenVwEstoqueProdutosCaixa where Produto=@Produto And Status='Sim' AND IdAdmin=@IdAdmin"
            Dim comando As New SqlCommand(sql, cnx)
            comando.Parameters.AddWithValue("@Produto", Produto)
            comando.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim dr As SqlDataReader = comando.ExecuteReader
            While dr.Read

                gCodigoBarras = dr.Item("CodigoBarras")
                gDescricaoProduto = dr.Item("Descricao")
                gProduto = dr.Item("Produto")
                gPrecoVenda = dr.Item("PrecoVenda")
                gPrecoPromocao = dr.Item("PrecoPromocao")

                Return True
            End While

        Catch ex As Exception

        Finally
            cnx.Close()
            cnx.Dispose()
            cnx = Nothing

        End Try

    End Function

#End Region

End Class
