' Data-access helpers of the partial Configuracoes class that read and change rows in SQL Server
' tables and views, each query filtered by the IdAdmin argument so one call only reaches that
' administrator's rows. Each method creates its own SqlConnection from dados, builds a
' parameterized statement in the shared sql field, and then does one of three things: fills a
' typed DataSet, copies one row into fields outside the method, or runs a delete or update. The
' Finally block of every method closes and disposes its connection, so any returned DataSet is a
' disconnected copy. Exceptions raised inside the Try are swallowed, so callers get Nothing, or
' False for the Boolean functions, instead of an error.
Imports System.Data
Imports System.Data.SqlClient
Imports System.IO.Ports
Imports System.Drawing.Printing
Imports System.Security.Cryptography

Partial Public Class Configuracoes

    ''' <summary>
    ''' Returns the WelroRenVwTrocaMovimentoNova rows that have one SegundaData value, in IdNumero
    ''' order. SegundaData arrives as a string, so a row matches only when the server's comparison
    ''' with that text succeeds.
    ''' </summary>
    Public Function BuscaTrocaNovoSegundaData(ByVal SegundaData As String, ByVal IdAdmin As String) As DsTrocaNovo
        Dim ds As New DsTrocaNovo
        Dim cn As New SqlConnection(dados)
        ' Open sits before the Try, so a connection failure propagates to the caller and the
        ' Finally does not run.
        cn.Open()
        Try
            sql = "SELECT IdNumero,NomeCaixa,SegundaData,NomeProduto,CodigoBarras,PrecoVendido,Quantidade,SubTotal,Desconto,ValorPago,Troco,TipoPagamento,Total,Vendedor,IdSessao FROM WelroRenVwTrocaMovimentoNova where IdAdmin=@IdAdmin and SegundaData=@SegundaData ORDER BY IdNumero"
            Dim cmd As New SqlCommand(sql, cn)
            cmd.Parameters.AddWithValue("@SegundaData", SegundaData)
            cmd.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim da As New SqlDataAdapter(cmd)
            ' Fill only loads the WelroRenVwTrocaMovimentoNova table of the typed DataSet; any
            ' other tables in ds stay empty.
            da.Fill(ds.WelroRenVwTrocaMovimentoNova)
            ' The Finally still closes the connection after this Return. If Fill throws, the empty
            ' Catch swallows the error and execution falls past the Try, so the function returns
            ' Nothing rather than an empty DataSet.
            Return ds
        Catch ex As Exception
        Finally
            cn.Close()
            cn.Dispose()
            cn = Nothing
        End Try
    End Function

    ''' <summary>
    ''' Same columns and ordering as BuscaTrocaNovoSegundaData, but rows are selected by the
    ''' idsessao column instead of by SegundaData.
    ''' </summary>
    Public Function BuscaTrocaNovoIDSESSAO(ByVal idsessao As String, ByVal IdAdmin As String) As DsTrocaNovo
        Dim ds As New DsTrocaNovo
        Dim cn As New SqlConnection(dados)
        cn.Open()
        Try
            sql = "SELECT IdNumero,NomeCaixa,SegundaData,NomeProduto,CodigoBarras,PrecoVendido,Quantidade,SubTotal,Desconto,ValorPago,Troco,TipoPagamento,Total,Vendedor,IdSessao FROM WelroRenVwTrocaMovimentoNova where IdAdmin=@IdAdmin and idsessao=@idsessao ORDER BY IdNumero"
            Dim cmd As New SqlCommand(sql, cn)
            ' SqlClient matches parameters by name, so the order in which they are added does not
            ' have to follow their order in the SQL text.
            cmd.Parameters.AddWithValue("@idsessao", idsessao)
            cmd.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim da As New SqlDataAdapter(cmd)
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
    ''' Loads every WelroRentbMensalista row of the administrator in IdNumero order.
    ''' BuscaMensalistaExcluirDATA and BuscaMensalistaExcluirNome return the same columns, narrowed
    ''' by date or by client-name prefix.
    ''' </summary>
    Public Function BuscaMensalistaExcluir(ByVal IdAdmin As String) As dsmesalistaexcluir
        Dim ds As New dsmesalistaexcluir
        Dim cn As New SqlConnection(dados)
        cn.Open()
        Try

            sql = "SELECT IdNumero, Cliente, data, valor, Status, produto, Saldo, quantidade, CodigoBarras, Desconto, Total  FROM WelroRentbMensalista where IdAdmin=@IdAdmin ORDER BY IdNumero"

            ' vai montar a SQL
            Dim cmd As New SqlCommand(sql, cn)
            cmd.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim da As New SqlDataAdapter(cmd) ' vai rodar a SQL no servidor
            da.Fill(ds.WelroRenTbMensalista)  ' vai preencher o dataSet
            Return ds ' aparecer, OK.
        Catch ex As Exception  ' SE DER ALGUM ERRO, ENTÃO
        Finally
            cn.Close()
            cn.Dispose()
            cn = Nothing
        End Try
    End Function
    ''' <summary>
    ''' Returns every balance row of the administrator, sorted by NomeCliente under the database
    ''' collation. SELECT * passes through whatever columns the table holds.
    ''' </summary>
    Public Function BuscaSaldoMensalista(ByVal IdAdmin As String) As DsSaldoMensalista
        Dim ds As New DsSaldoMensalista
        Dim cn As New SqlConnection(dados)
        cn.Open()
        Try
            sql = "SELECT * FROM WelroRenTbSaldoMensalista where IdAdmin=@IdAdmin ORDER BY NomeCliente"
            Dim cmd As New SqlCommand(sql, cn)
            cmd.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim da As New SqlDataAdapter(cmd)
            da.Fill(ds.WelroRenTbSaldoMensalista)
            Return ds

        Catch ex As Exception
        Finally
            cn.Close()
            cn.Dispose()
            cn = Nothing
        End Try
    End Function

    Public Function BuscaSaldoMensalistaNome(ByVal NomeCliente As String, ByVal IdAdmin As String) As DsSaldoMensalista
        Dim ds As New DsSaldoMensalista
        Dim cn As New SqlConnection(dados)
        cn.Open()
        Try
            ' The parameter value is joined to '%', which makes this a prefix match. For example,
            ' "Jo" finds "Joao" and "Jose" but not "Ana Jo". Any % or _ typed by the user also
            ' acts as a wildcard, and an empty name matches every client.
            sql = "SELECT * FROM WelroRenTbSaldoMensalista where  (NomeCliente LIKE @NomeCliente + '%') and (IdAdmin=@IdAdmin) ORDER BY NomeCliente"

            Dim cmd As New SqlCommand(sql, cn)
            cmd.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            cmd.Parameters.AddWithValue("@NomeCliente", NomeCliente)
            Dim da As New SqlDataAdapter(cmd)
            da.Fill(ds.WelroRenTbSaldoMensalista)
            Return ds

        Catch ex As Exception
        Finally
            cn.Close()
            cn.Dispose()
            cn = Nothing
        End Try
    End Function

    ''' <summary>
    ''' Equality on data means only rows whose stored data equals the given string exactly are
    ''' returned; partial dates do not match.
    ''' </summary>
    Public Function BuscaMensalistaExcluirDATA(ByVal data As String, ByVal IdAdmin As String) As dsmesalistaexcluir
        Dim ds As New dsmesalistaexcluir
        Dim cn As New SqlConnection(dados)
        cn.Open()
        Try

            sql = "SELECT IdNumero, Cliente, data, valor, Status, produto, Saldo, quantidade, CodigoBarras, Desconto, Total  FROM WelroRentbMensalista where data=@data and IdAdmin=@IdAdmin ORDER BY IdNumero"

            ' vai montar a SQL
            Dim cmd As New SqlCommand(sql, cn)
            cmd.Parameters.AddWithValue("@data", data)
            cmd.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim da As New SqlDataAdapter(cmd) ' vai rodar a SQL no servidor
            da.Fill(ds.WelroRenTbMensalista)  ' vai preencher o dataSet
            Return ds ' aparecer, OK.
        Catch ex As Exception  ' SE DER ALGUM ERRO, ENTÃO
        Finally
            cn.Close()
            cn.Dispose()
            cn = Nothing
        End Try
    End Function

    Public Function BuscaMensalistaExcluirNome(ByVal Cliente As String, ByVal IdAdmin As String) As dsmesalistaexcluir
        Dim ds As New dsmesalistaexcluir
        Dim cn As New SqlConnection(dados)
        cn.Open()
        Try

            ' Prefix match on Cliente, as in BuscaSaldoMensalistaNome. Unlike the other Mensalista
            ' lists, the result is ordered by data rather than by IdNumero.
            sql = "SELECT IdNumero, Cliente, data, valor, Status, produto, Saldo, quantidade, CodigoBarras, Desconto, Total  FROM WelroRentbMensalista where IdAdmin=@IdAdmin and Cliente LIKE @Cliente + '%' ORDER BY data"

            ' vai montar a SQL
            Dim cmd As New SqlCommand(sql, cn)
            cmd.Parameters.AddWithValue("@Cliente", Cliente)
            cmd.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim da As New SqlDataAdapter(cmd) ' vai rodar a SQL no servidor
            da.Fill(ds.WelroRenTbMensalista)  ' vai preencher o dataSet
            Return ds ' aparecer, OK.
        Catch ex As Exception  ' SE DER ALGUM ERRO, ENTÃO
        Finally
            cn.Close()
            cn.Dispose()
            cn = Nothing
        End Try
    End Function


    ''' <summary>
    ''' Returns all balance rows of the administrator ordered by IdNumero, the same rows as
    ''' BuscaSaldoMensalista but not sorted by name. The Cliente argument does not take part in the
    ''' query.
    ''' </summary>
    Public Function BuscaSaldoMensalistaExcluir(ByVal Cliente As String, ByVal IdAdmin As String) As DsSaldoMensalista
        Dim ds As New DsSaldoMensalista
        Dim cn As New SqlConnection(dados)
        cn.Open()
        Try

            sql = "SELECT * FROM WelroRentbSaldoMensalista where IdAdmin=@IdAdmin ORDER BY IdNumero"

            ' vai montar a SQL
            Dim cmd As New SqlCommand(sql, cn)
            cmd.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim da As New SqlDataAdapter(cmd) ' vai rodar a SQL no servidor
            da.Fill(ds.WelroRenTbSaldoMensalista)  ' vai preencher o dataSet
            Return ds ' aparecer, OK.

        Catch ex As Exception  ' SE DER ALGUM ERRO, ENTÃO
        Finally
            cn.Close()
            cn.Dispose()
            cn = Nothing
        End Try
    End Function
    ''' <summary>
    ''' Looks up one client's balance row by exact NomeCliente and copies its Saldo and IdNumero
    ''' into GsaldoMensalista and GidnumeroMensalista for the caller to read afterwards. The
    ''' function has no As clause, so it returns Object: True when a row is found, and Nothing when
    ''' no row matches or an error occurs. In those last two cases both fields keep their previous
    ''' values.
    ''' </summary>
    Public Function BuscaSaldoMensalistaExcluirWWWWWWW(ByVal NomeCliente As String, ByVal IdAdmin As String)
        Dim cn As New SqlConnection(dados)
        cn.Open()


        Try
            sql = "Select * from WelroRentbSaldoMensalista where NomeCliente=@NomeCliente and IdAdmin=@IdAdmin"
            Dim cmd As New SqlCommand(sql, cn)
            cmd.Parameters.AddWithValue("@NomeCliente", NomeCliente)
            cmd.Parameters.AddWithValue("@IdAdmin", IdAdmin)

            Dim dr As SqlDataReader
            dr = cmd.ExecuteReader()
            ' Only the first row is read. The query has no ORDER BY, so if two rows share the
            ' name, which one is copied is not fixed.
            If dr.Read Then
                GsaldoMensalista = dr.Item("Saldo")
                GidnumeroMensalista = dr.Item("IdNumero")
                Return True

            End If
        Catch ex As Exception
        Finally
            ' Closing the connection also ends the open reader, so the reader needs no separate
            ' Close.
            cn.Close()
            cn.Dispose()
            cn = Nothing
        End Try

    End Function
    ''' <summary>
    ''' Overwrites the Saldo of the one balance row identified by IdNumero and IdAdmin. Saldo is
    ''' sent as a string parameter, so the server converts it to the column's type; if that
    ''' conversion fails, the error is swallowed and the function returns Nothing.
    ''' </summary>
    Public Function SaldoExluirPagamentoMensalista(ByVal IdNumero As String, ByVal Saldo As String, ByVal IdAdmin As String)
        Dim cn As New SqlConnection(dados)
        cn.Open()

        Try
            sql = "Update WelroRentbSaldoMensalista set Saldo=@Saldo where IdAdmin=@IdAdmin and IdNumero=@IdNumero"
            Dim cmd As New SqlCommand(sql, cn)
            cmd.Parameters.AddWithValue("@IdNumero", IdNumero)
            cmd.Parameters.AddWithValue("@Saldo", Saldo)
            cmd.Parameters.AddWithValue("@IdAdmin", IdAdmin)

            cmd.ExecuteNonQuery()
            ' True only means the statement ran. It is also returned when no row matched and
            ' nothing changed.
            Return True

        Catch ex As Exception

        Finally
            cn.Close()
            cn.Dispose()
            cn = Nothing
        End Try

    End Function

    ''' <summary>
    ''' Reads the Imagem column of one WelroRentbNomeProduto row into GFotoProduto, and the image
    ''' reaches the caller only through that field. When no row matches, GFotoProduto keeps its
    ''' previous value.
    ''' </summary>
    Public Function CarregaFotoProduto(ByVal idnumero As String, ByVal IdAdmin As String) As dsFotoProduto
        Dim ds As New dsFotoProduto
        Dim cn As New SqlConnection(dados)
        cn.Open()
        Try

            sql = "Select * from WelroRentbNomeProduto where idnumero=@idnumero and IdAdmin=@IdAdmin"
            Dim cmd As New SqlCommand(sql, cn)
            cmd.Parameters.AddWithValue("@idnumero", idnumero)
            cmd.Parameters.AddWithValue("@IdAdmin", IdAdmin)

            Dim dr As SqlDataReader
            dr = cmd.ExecuteReader()
            If dr.Read Then
                GFotoProduto = dr.Item("Imagem")

            End If
        Catch ex As Exception
        Finally
            cn.Close()
            cn.Dispose()
            cn = Nothing
        End Try
    End Function

    ''' <summary>
    ''' Same lookup as CarregaFotoProduto with the two conditions in the other order. The image goes
    ''' into GFotoProdutoBanco and leaves GFotoProduto untouched.
    ''' </summary>
    Public Function CarregaFotoProdutoNovo(ByVal idnumero As String, ByVal IdAdmin As String) As dsFotoProduto
        Dim ds As New dsFotoProduto
        Dim cn As New SqlConnection(dados)
        cn.Open()
        Try

            sql = "Select * from WelroRentbNomeProduto where IdAdmin=@IdAdmin and idnumero=@idnumero"
            Dim cmd As New SqlCommand(sql, cn)
            cmd.Parameters.AddWithValue("@idnumero", idnumero)
            cmd.Parameters.AddWithValue("@IdAdmin", IdAdmin)

            Dim dr As SqlDataReader
            dr = cmd.ExecuteReader()
            If dr.Read Then
                GFotoProdutoBanco = dr.Item("Imagem")

            End If
        Catch ex As Exception
        Finally
            cn.Close()
            cn.Dispose()
            cn = Nothing
        End Try
    End Function

    ''' <summary>
    ''' Returns receivables of one Origem whose Data lies between data1 and data2, sorted by Data.
    ''' BETWEEN includes both ends, so a row whose Data equals data2 is returned; if data1 is later
    ''' than data2, nothing matches.
    ''' </summary>
    Public Function BuscaContasaReceberPeriodo(ByVal data1 As Date, ByVal data2 As Date, ByVal Origem As String, ByVal IdAdmin As String) As DsContasReceber
        Dim ds As New DsContasReceber
        Dim cn As New SqlConnection(dados)
        Try
            cn.Open()
        Catch ex As Exception
            ' After the message the method carries on. Fill opens a closed connection on its own,
            ' so a connection that still fails raises inside the next Try and the function returns
            ' Nothing.
            MsgBox("Verifique a Conexao de Internet", MsgBoxStyle.Exclamation, "Conexao")
        End Try

        Try

            sql = "SELECT * FROM WelroRentbReceber WHERE IdAdmin=@IdAdmin and (Data BETWEEN @data1 AND @data2) AND Origem=@Origem ORDER BY Data"

            ' vai montar a SQL
            Dim cmd As New SqlCommand(sql, cn)
            cmd.Parameters.AddWithValue("@data1", data1)
            cmd.Parameters.AddWithValue("@data2", data2)
            cmd.Parameters.AddWithValue("@Origem", Origem)
            cmd.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim da As New SqlDataAdapter(cmd) ' vai rodar a SQL no servidor
            da.Fill(ds.WelroRenTbReceber)  ' vai preencher o dataSet
            Return ds ' aparecer, OK.

        Catch ex As Exception  ' SE DER ALGUM ERRO, ENTÃO
        Finally
            cn.Close()
            cn.Dispose()
            cn = Nothing
        End Try
    End Function

    ''' <summary>
    ''' Deletes every WelroRentbOrcamentoAberto row that carries the given IdSessao, however many
    ''' lines that session has.
    ''' </summary>
    Public Function DeletaOrçamento(ByVal IdSessao As String, ByVal IdAdmin As String) As Boolean
        Dim cn As New SqlConnection(dados)
        Try
            cn.Open()
        Catch ex As Exception
            ' If Open failed, ExecuteNonQuery throws on the closed connection and the second Try
            ' swallows it, so the function ends with its default value of False.
            MsgBox("Verifique a Conexao de Internet", MsgBoxStyle.Exclamation, "Conexao")
        End Try
        Try
            sql = "delete From WelroRentbOrcamentoAberto where IdAdmin=@IdAdmin and  IdSessao=@IdSessao"
            Dim cmd As New SqlCommand(sql, cn)
            cmd.Parameters.AddWithValue("@IdSessao", IdSessao)
            cmd.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            cmd.ExecuteNonQuery()
            ' True is returned whether zero or many rows were deleted.
            Return True
        Catch ex As Exception

        Finally
            cn.Close()
            cn.Dispose()
            cn = Nothing
        End Try
    End Function

    ''' <summary>
    ''' Deletes at most the single row with this IdNumero, whereas DeletaOrçamento clears all rows
    ''' of an IdSessao.
    ''' </summary>
    Public Function DeletaSessaoOrçamento(ByVal IdNumero As String, ByVal IdAdmin As String) As Boolean
        Dim cn As New SqlConnection(dados)
        Try
            cn.Open()
        Catch ex As Exception
            MsgBox("Verifique a Conexao de Internet", MsgBoxStyle.Exclamation, "Conexao")
        End Try
        Try
            sql = "delete From WelroRentbOrcamentoAberto where IdAdmin=@IdAdmin and IdNumero=@IdNumero"
            Dim cmd As New SqlCommand(sql, cn)
            cmd.Parameters.AddWithValue("@IdNumero", IdNumero)
            cmd.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            cmd.ExecuteNonQuery()
            Return True
        Catch ex As Exception

        Finally
            cn.Close()
            cn.Dispose()
            cn = Nothing
        End Try
    End Function

    ''' <summary>
    ''' Returns one row per distinct Origem value of the administrator. Only the Origem column is
    ''' filled in each row of the typed table, so the result is a list of origins, such as the
    ''' values BuscaContasaReceberPeriodo accepts as Origem.
    ''' </summary>
    Public Function BuscaContasaReceberOrigem(ByVal IdAdmin As String) As DsContasReceber
        Dim ds As New DsContasReceber
        Dim cn As New SqlConnection(dados)
        Try
            cn.Open()
        Catch ex As Exception
            MsgBox("Verifique a Conexao de Internet", MsgBoxStyle.Exclamation, "Conexao")
        End Try
        Try
            sql = "SELECT DISTINCT Origem FROM WelroRentbReceber where IdAdmin=@IdAdmin"
            Dim cmd As New SqlCommand(sql, cn)
            cmd.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim da As New SqlDataAdapter(cmd)
            da.Fill(ds.WelroRenTbReceber)
            Return ds

        Catch ex As Exception
        Finally
            cn.Close()
            cn.Dispose()
            cn = Nothing
        End Try
    End Function

    ''' <summary>
    ''' Removes one receivable by idnumero. True is returned whether or not such a row existed, and
    ''' False when the open or the delete throws.
    ''' </summary>
    Public Function DeletaContasReceber(ByVal idnumero As String, ByVal IdAdmin As String) As Boolean
        Dim cn As New SqlConnection(dados)
        Try
            cn.Open()
        Catch ex As Exception
            MsgBox("Verifique a Conexao de Internet", MsgBoxStyle.Exclamation, "Conexao")
        End Try
        Try
            sql = "delete From WelroRentbReceber where idNumero=@idNumero and IdAdmin=@IdAdmin"
            Dim cmd As New SqlCommand(sql, cn)
            cmd.Parameters.AddWithValue("@idnumero", idnumero)
            cmd.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            cmd.ExecuteNonQuery()
            Return True
        Catch ex As Exception

        Finally
            cn.Close()
            cn.Dispose()
            cn = Nothing
        End Try

    End Function

    ''' <summary>
    ''' Returns one row holding the total of Total for a Caixa and Vendedor pair.
    ''' </summary>
    Public Function BuscaProducaoDiaria(ByVal Caixa As String, ByVal vendedor As String, ByVal IdAdmin As String) As DsSessaoProducaoVendas
        Dim ds As New DsSessaoProducaoVendas
        Dim cn As New SqlConnection(dados)
        Try
            cn.Open()
        Catch ex As Exception
            MsgBox("Verifique a Conexao de Internet", MsgBoxStyle.Exclamation, "Conexao")
        End Try
        Try

            ' SUM over no matching rows gives NULL rather than zero, so callers reading this
            ' single unnamed column must expect DBNull.
            sql = "SELECT SUM(Total) FROM WelroRentbSessaoVendasDiaria WHERE (Caixa=@Caixa)and Vendedor = @Vendedor and IdAdmin=@IdAdmin"

            Dim cmd As New SqlCommand(sql, cn)
            cmd.Parameters.AddWithValue("@Caixa", Caixa)
            cmd.Parameters.AddWithValue("@Vendedor", vendedor)
            cmd.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim da As New SqlDataAdapter(cmd)
            da.Fill(ds.WelroRenTbSessaoVendasDiaria)

            Return ds
        Catch ex As Exception
        Finally
            cn.Close()
            cn.Dispose()
            cn = Nothing
        End Try
    End Function

    ''' <summary>
    ''' Returns all WelroRentbTipoServico rows of the administrator in idnumero order. As in the
    ''' earlier methods, Open is outside the Try, so a failed connection reaches the caller.
    ''' </summary>
    Public Function BuscaTipoServiço(ByVal IdAdmin As String) As DsTipoServiço
        Dim ds As New DsTipoServiço
        Dim cn As New SqlConnection(dados)
        cn.Open()
        Try
            sql = "SELECT * FROM WelroRentbTipoServico where IdAdmin=@IdAdmin order by idnumero"
            Dim cmd As New SqlCommand(sql, cn)
            cmd.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim da As New SqlDataAdapter(cmd)
            da.Fill(ds.WelroRenTbTipoServico)
            Return ds
        Catch ex As Exception
        Finally
            cn.Close()
            cn.Dispose()
            cn = Nothing
        End Try

    End Function

    ''' <summary>
    ''' Returns the administrator's clients sorted by Nome in ascending order.
    ''' </summary>
    Public Function BuscaClienteOrdem(ByVal IdAdmin As String) As dsClienteNovo
        Dim ds As New dsClienteNovo
        Dim cn As New SqlConnection(dados)
        ' No Open is called here. Fill opens the closed connection itself and closes it again when
        ' it finishes, so the Close in Finally has nothing left open to end.
        Try
            sql = "SELECT * From WelroRenTbCliente where IdAdmin=@IdAdmin order by Nome asc"
            Dim cmd As New SqlCommand(sql, cn)
            cmd.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim da As New SqlDataAdapter(cmd)
            da.Fill(ds.WelroRenTbCliente)
            Return ds
        Catch ex As Exception
        Finally
            cn.Close()
            cn.Dispose()
            cn = Nothing
        End Try
    End Function

End Class
