' Data-access routines for service-order receipts and related records in SQL Server. They insert
' receipt headers and product lines linked by the nos value, and list open or closed orders by
' admin, status text, date range and nos prefix. They also record team departures, change receipt
' status, photo and serial rows, and look up employees, the configured printer, a city code,
' cash-session movements and receivables. Every method opens its own connection, writes its
' statement into the class-level sql field and closes the connection in Finally. Writers return
' True or Nothing; readers return a typed DataSet or fill global variables.
Imports System
Imports System.Data.SqlClient
Imports System.Security.Cryptography
Imports System.Net.Mail
Imports iTextSharp.text.pdf
Imports iTextSharp.text
Imports AForge.Video
Imports AForge.Video.DirectShow
Imports System.Data.OleDb
Imports System.Drawing.Printing
Partial Public Class Configuracoes


#Region "Variaveis"
    ''' <summary>
    ''' Connection string opened only by BuscaCodigoCidade; every other method here uses dados,
    ''' except PlanoRecebimento, which uses globo.
    ''' </summary>
    Dim dadosObririo As String

    ''' <summary>
    ''' Inserts one receipt header. Its nos value links the rows that gravarReciboPRodutos,
    ''' GravarSaidaServico and AtualizaStatusReciboImpresso write. With no As clause the function
    ''' returns Object: True after the insert, or Nothing when the command throws, because the empty
    ''' Catch lets control fall off the end. Categoria is stored exactly as passed, and the list
    ''' queries only show the row when that text equals 'Aberto', 'Fechada' or 'Fechado'.
    ''' </summary>
    Public Function gravarRecibo(ByVal NumeroProcesso As String, ByVal Cliente As String, ByVal telefone As String, ByVal celular As String, ByVal Endereco As String, ByVal bairro As String, ByVal cidade As String, ByVal cep As String, ByVal uf As String, ByVal dataProcesso As Date, ByVal dataVencimento As Date, ByVal Subtotal As Decimal, ByVal Honorarios As Decimal, ByVal adiantamento As Decimal, ByVal total As Decimal, ByVal Obs As String, ByVal Categoria As String, ByVal Serviço As String, ByVal nos As String, ByVal IdAdmin As String)

        Dim sqlCon As New SqlConnection(dados)
        ' Open comes before the Try, so a connection failure reaches the caller as an exception
        ' instead of returning Nothing, and the Finally below does not run.
        sqlCon.Open()

        Try
            sql = "insert into WelroRentbReciboImpresso(NumeroProcesso,Cliente,Telefone,Celular,Endereco,bairro,cidade,cep,uf,dataProcesso,dataVencimento,Subtotal,Honorarios,adiantamento,total,Obs,Categoria,Serviço,nos,IdAdmin)values(@NumeroProcesso,@Cliente,@Telefone,@Celular,@Endereco,@bairro,@cidade,@cep,@uf,@dataProcesso,@dataVencimento,@Subtotal,@Honorarios,@adiantamento,@total,@Obs,@Categoria,@Serviço,@nos,@IdAdmin)"
            Dim sqlComm As New SqlCommand(sql, sqlCon)
            ' AddWithValue with a Nothing argument leaves that parameter without a value, which
            ' SQL Server rejects as not supplied. The insert then fails and the method returns
            ' Nothing, so callers pass empty strings rather than Nothing.
            sqlComm.Parameters.AddWithValue("@NumeroProcesso", NumeroProcesso)
            sqlComm.Parameters.AddWithValue("@Cliente", Cliente)
            sqlComm.Parameters.AddWithValue("@Telefone", telefone)
            sqlComm.Parameters.AddWithValue("@Celular", celular)
            sqlComm.Parameters.AddWithValue("@Endereco", Endereco)
            sqlComm.Parameters.AddWithValue("@bairro", bairro)
            sqlComm.Parameters.AddWithValue("@cidade", cidade)
            sqlComm.Parameters.AddWithValue("@cep", cep)
            sqlComm.Parameters.AddWithValue("@uf", uf)

            sqlComm.Parameters.AddWithValue("@dataProcesso", dataProcesso)
            sqlComm.Parameters.AddWithValue("@dataVencimento", dataVencimento)
            sqlComm.Parameters.AddWithValue("@Subtotal", Subtotal)
            sqlComm.Parameters.AddWithValue("@Honorarios", Honorarios)
            sqlComm.Parameters.AddWithValue("@adiantamento", adiantamento)
            sqlComm.Parameters.AddWithValue("@total", total)
            sqlComm.Parameters.AddWithValue("@Obs", Obs)
            sqlComm.Parameters.AddWithValue("@Categoria", Categoria)
            sqlComm.Parameters.AddWithValue("@Serviço", Serviço)
            sqlComm.Parameters.AddWithValue("@nos", nos)
            sqlComm.Parameters.AddWithValue("@IdAdmin", IdAdmin)

            sqlComm.ExecuteNonQuery()
            Return True
        Catch ex As Exception

        Finally
            ' Finally also runs after Return True, so the connection is closed on success and on
            ' failure.
            sqlCon.Close()
            sqlCon.Dispose()
            sqlCon = Nothing

        End Try


    End Function
    ''' <summary>
    ''' Adds one product line to a receipt, linked only by Nos, with no IdAdmin column. Each call
    ''' adds another row, even for the same barcode, and nothing checks that a header with that Nos
    ''' exists. Returns True, or Nothing on a failed insert.
    ''' </summary>
    Public Function gravarReciboPRodutos(ByVal Nos As String, ByVal CodigoBarras As String, ByVal Produto As String, ByVal Preço As Decimal)

        Dim sqlCon As New SqlConnection(dados)
        sqlCon.Open()

        Try
            sql = "insert into WelroRentbReciboImpressoProdutos(Nos, CodigoBarras, Produto, Preço)values(@Nos, @CodigoBarras, @Produto, @Preço)"
            Dim sqlComm As New SqlCommand(sql, sqlCon)
            sqlComm.Parameters.AddWithValue("@Nos", Nos)
            sqlComm.Parameters.AddWithValue("@CodigoBarras", CodigoBarras)
            sqlComm.Parameters.AddWithValue("@Produto", Produto)
            sqlComm.Parameters.AddWithValue("@Preço", Preço)

            sqlComm.ExecuteNonQuery()
            Return True
        Catch ex As Exception

        Finally
            sqlCon.Close()
            sqlCon.Dispose()
            sqlCon = Nothing

        End Try


    End Function
     ''' <summary>
     ''' Lists open receipts for one admin. DataProcesso must fall between data1 and data2, both
     ''' ends included, and nos is a prefix match. For example, nos "12" matches "12", "120" and
     ''' "12B", and an empty nos matches every receipt. If DataProcesso keeps a time, a data2 of
     ''' 31/03 00:00 leaves out a row stamped 31/03 15:00, so callers pass the end of the last day.
     ''' </summary>
     Public Function BuscaOrdemServiço(data1 As DateTime, data2 As DateTime, nos As String, IdAdmin As String) As dsReciboImpresso
        Dim ds As New dsReciboImpresso
        Dim sqlConn As New SqlConnection(dados)
        Dim sqlComm As SqlCommand
        Dim sqlDA As SqlDataAdapter
        Try
            sqlConn.Open()
        Catch ex As Exception
            ' When the open fails, the message is shown and execution continues. The Fill below
            ' then throws on the closed connection, and the method returns Nothing instead of a
            ' DataSet.
            MsgBox("Verifique a Conexao de Internet", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Conexao")

        End Try
        Try
            sql = "SELECT * FROM WelroRentbReciboImpresso WHERE IdAdmin=@IdAdmin and (DataProcesso BETWEEN @data1 AND @data2) AND (Categoria = 'Aberto') and (nos LIKE @nos + '%') ORDER BY DataProcesso"
            sqlComm = New SqlCommand(sql, sqlConn)

            sqlComm.Parameters.AddWithValue("@data1", data1)

            sqlComm.Parameters.AddWithValue("@data2", data2)
            sqlComm.Parameters.AddWithValue("@nos", nos)
            sqlComm.Parameters.AddWithValue("@IdAdmin", IdAdmin)

            sqlDA = New SqlDataAdapter(sqlComm)
            sqlDA.Fill(ds.WelroRentbReciboImpresso)
            ' Only this path returns the DataSet. Any failure yields Nothing, which callers must
            ' check before reading the table.
            Return ds
        Catch ex As Exception

        Finally
            sqlConn.Close()
            sqlConn.Dispose()
            sqlConn = Nothing
        End Try

    End Function
    ''' <summary>
    ''' Reads the product lines of one receipt by exact nos. Lines are not filtered by admin, since
    ''' the product table has no IdAdmin. A failed open or query returns Nothing, as in
    ''' BuscaOrdemServiço.
    ''' </summary>
    Public Function BuscaOrdemServiçoProduto(nos As String) As dsWelroRentbReciboImpressoProdutos
        Dim ds As New dsWelroRentbReciboImpressoProdutos
        Dim sqlConn As New SqlConnection(dados)
        Dim sqlComm As SqlCommand
        Dim sqlDA As SqlDataAdapter
        Try
            sqlConn.Open()
        Catch ex As Exception
            MsgBox("Verifique a Conexao de Internet", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Conexao")

        End Try
        Try
            sql = "SELECT * FROM WelroRentbReciboImpressoProdutos WHERE (nos=@nos)"
            sqlComm = New SqlCommand(sql, sqlConn)

            sqlComm.Parameters.AddWithValue("@nos", nos)

            sqlDA = New SqlDataAdapter(sqlComm)
            sqlDA.Fill(ds.WelroRentbReciboImpressoProdutos)
            Return ds
        Catch ex As Exception

        Finally
            sqlConn.Close()
            sqlConn.Dispose()
            sqlConn = Nothing
        End Try

    End Function
    ''' <summary>
    ''' Replaces the photo of the product rows that match admin, IdNumero and barcode all at once.
    ''' ExecuteNonQuery's row count is ignored, so a call that matches no row still returns True.
    ''' </summary>
    Public Function AtualizaFoto(ByVal IdNumero As String, ByVal CodigoBarras As String, ByVal foto() As Byte, ByVal IdAdmin As String)

        Dim sqlCon As New SqlConnection(dados)
        sqlCon.Open()

        Try
            sql = "Update WelroRentbNomeProduto set foto=@foto where IdAdmin=@IdAdmin and IdNumero=@IdNumero and CodigoBarras=@CodigoBarras"
            Dim sqlComm As New SqlCommand(sql, sqlCon)

            sqlComm.Parameters.AddWithValue("@IdNumero", IdNumero)
            sqlComm.Parameters.AddWithValue("@CodigoBarras", CodigoBarras)


            ' A Nothing foto leaves the parameter without a value. SQL Server rejects that as not
            ' supplied, and the method returns Nothing.
            sqlComm.Parameters.AddWithValue("@foto", foto)
            sqlComm.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            sqlComm.ExecuteNonQuery()
            Return True
        Catch ex As Exception

        Finally
            sqlCon.Close()
            sqlCon.Dispose()
            sqlCon = Nothing

        End Try


    End Function
     ''' <summary>
     ''' Lists every open receipt of the admin, with no date or nos filter, oldest DataProcesso
     ''' first. Because the query names its columns instead of using *, typed-table columns outside
     ''' that list, such as Telefone, Celular and IdAdmin, stay empty in the returned rows.
     ''' </summary>
     Public Function BuscaOrdemServiçoGeral(ByVal IdAdmin As String) As dsReciboImpresso
        Dim ds As New dsReciboImpresso
        Dim sqlConn As New SqlConnection(dados)
        Dim sqlComm As SqlCommand
        Dim sqlDA As SqlDataAdapter
        Try
            sqlConn.Open()
        Catch ex As Exception
            MsgBox("Verifique a Conexao de Internet", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Conexao")

        End Try
        Try
            sql = "SELECT IdNumero, Cliente, Endereco, Bairro, Cidade, CEP, UF, Serviço, DataProcesso, DataVencimento, SubTotal, Honorarios, Adiantamento, Total, Obs, Categoria,Serviço,nos FROM WelroRentbReciboImpresso WHERE  (Categoria = 'Aberto') and IdAdmin=@IdAdmin  ORDER BY DataProcesso"
            sqlComm = New SqlCommand(sql, sqlConn)


            sqlComm.Parameters.AddWithValue("IdAdmin", IdAdmin)

            sqlDA = New SqlDataAdapter(sqlComm)
            sqlDA.Fill(ds.WelroRentbReciboImpresso)
            Return ds
        Catch ex As Exception

        Finally
            sqlConn.Close()
            sqlConn.Dispose()
            sqlConn = Nothing
        End Try

    End Function
     ''' <summary>
     ''' Records one departure of staff to a service order. data and hora are strings and are stored
     ''' as given. BuscaFuncionarioSaidaEquipe later reads these rows back by nos.
     ''' </summary>
     Public Function GravarSaidaServico(ByVal nos As String, ByVal Cliente As String, ByVal Endereco As String, ByVal Bairro As String, ByVal Cidade As String, ByVal Uf As String, ByVal TitutoServico As String, ByVal Funcionario As String, ByVal data As String, ByVal hora As String, IdAdmin As String)

        Dim sqlCon As New SqlConnection(dados)
        sqlCon.Open()

        Try
            sql = "insert into WelroRentbSaidaServico(nos, Cliente, Endereco, Bairro, Cidade, Uf, TitutoServico, Funcionario, data, hora,IdAdmin)values(@nos,@Cliente,@Endereco,@Bairro,@Cidade,@Uf,@TitutoServico,@Funcionario,@data,@hora,@IdAdmin)"
            Dim sqlComm As New SqlCommand(sql, sqlCon)
            sqlComm.Parameters.AddWithValue("@nos", nos)
            sqlComm.Parameters.AddWithValue("@Cliente", Cliente)
            sqlComm.Parameters.AddWithValue("@Endereco", Endereco)
            sqlComm.Parameters.AddWithValue("@bairro", Bairro)
            sqlComm.Parameters.AddWithValue("@cidade", Cidade)
            sqlComm.Parameters.AddWithValue("@uf", Uf)
            sqlComm.Parameters.AddWithValue("@TitutoServico", TitutoServico)
            sqlComm.Parameters.AddWithValue("@Funcionario", Funcionario)
            sqlComm.Parameters.AddWithValue("@data", data)
            sqlComm.Parameters.AddWithValue("@hora", hora)
            sqlComm.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            sqlComm.ExecuteNonQuery()
            Return True
        Catch ex As Exception

        Finally
            sqlCon.Close()
            sqlCon.Dispose()
            sqlCon = Nothing

        End Try


    End Function
     ''' <summary>
     ''' Sets Categoria on every receipt row with this nos under the admin. The value passed decides
     ''' which list shows the order afterwards: BuscaOrdemServiço and BuscaOrdemServiçoGeral compare
     ''' with 'Aberto', BuscaOrdemServiçoGeralFechadas with 'Fechada', and BuscaOrdemServiçoFechadas
     ''' with 'Fechado'. No matching row still returns True.
     ''' </summary>
     Public Function AtualizaStatusReciboImpresso(ByVal nos As String, ByVal Categoria As String, ByVal IdAdmin As String)

        Dim sqlCon As New SqlConnection(dados)
        sqlCon.Open()

        Try
            sql = "Update WelroRentbReciboImpresso set Categoria=@Categoria where nos=@nos and IdAdmin=@IdAdmin"
            Dim sqlComm As New SqlCommand(sql, sqlCon)
            sqlComm.Parameters.AddWithValue("@nos", nos)
            sqlComm.Parameters.AddWithValue("@Categoria", Categoria)
            sqlComm.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            sqlComm.ExecuteNonQuery()
            Return True
        Catch ex As Exception

        Finally
            sqlCon.Close()
            sqlCon.Dispose()
            sqlCon = Nothing

        End Try


    End Function
    ''' <summary>
    ''' Same column list and ordering as BuscaOrdemServiçoGeral, but keeps rows whose Categoria is
    ''' exactly 'Fechada'. That text differs from the 'Fechado' used by BuscaOrdemServiçoFechadas,
    ''' so a given row appears in only one of the two closed lists.
    ''' </summary>
    Public Function BuscaOrdemServiçoGeralFechadas(ByVal IdAdmin As String) As dsReciboImpresso
        Dim ds As New dsReciboImpresso
        Dim sqlConn As New SqlConnection(dados)
        Dim sqlComm As SqlCommand
        Dim sqlDA As SqlDataAdapter
        Try
            sqlConn.Open()
        Catch ex As Exception
            MsgBox("Verifique a Conexao de Internet", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Conexao")

        End Try
        Try
            sql = "SELECT IdNumero, Cliente, Endereco, Bairro, Cidade, CEP, UF, Serviço, DataProcesso, DataVencimento, SubTotal, Honorarios, Adiantamento, Total, Obs, Categoria,Serviço,nos FROM WelroRentbReciboImpresso WHERE IdAdmin=@IdAdmin and (Categoria = 'Fechada')  ORDER BY DataProcesso"
            sqlComm = New SqlCommand(sql, sqlConn)


            sqlComm.Parameters.AddWithValue("@IdAdmin", IdAdmin)

            sqlDA = New SqlDataAdapter(sqlComm)
            sqlDA.Fill(ds.WelroRentbReciboImpresso)
            Return ds
        Catch ex As Exception

        Finally
            sqlConn.Close()
            sqlConn.Dispose()
            sqlConn = Nothing
        End Try

    End Function
    ''' <summary>
    ''' Reads the WelroRenVwBaixaOS view rather than the receipt table. nos and funcionario are both
    ''' prefix filters, so leaving either one empty turns that filter off.
    ''' </summary>
    Public Function BuscaOrdemServiçoFechadas(data1 As DateTime, data2 As DateTime, nos As String, funcionario As String, IdAdmin As String) As dsBaixaOS
        Dim ds As New dsBaixaOS
        Dim sqlConn As New SqlConnection(dados)
        Dim sqlComm As SqlCommand
        Dim sqlDA As SqlDataAdapter
        Try
            sqlConn.Open()
        Catch ex As Exception
            MsgBox("Verifique a Conexao de Internet", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Conexao")

        End Try
        Try
            ' The date range is inclusive and the nos prefix works as in BuscaOrdemServiço. The
            ' status literal here is 'Fechado'.
            sql = "SELECT * FROM WelroRenVwBaixaOS WHERE IdAdmin=@IdAdmin and (DataProcesso BETWEEN @data1 AND @data2) AND (Categoria = 'Fechado') and (nos LIKE @nos + '%') and (funcionario LIKE @funcionario + '%') ORDER BY DataProcesso"
            sqlComm = New SqlCommand(sql, sqlConn)

            sqlComm.Parameters.AddWithValue("@data1", data1)

            sqlComm.Parameters.AddWithValue("@data2", data2)
            sqlComm.Parameters.AddWithValue("@nos", nos)
            sqlComm.Parameters.AddWithValue("@funcionario", funcionario)
            sqlComm.Parameters.AddWithValue("@IdAdmin", IdAdmin)

            sqlDA = New SqlDataAdapter(sqlComm)
            sqlDA.Fill(ds.WelroRenVwBaixaOS)
            Return ds
        Catch ex As Exception

        Finally
            sqlConn.Close()
            sqlConn.Dispose()
            sqlConn = Nothing
        End Try

    End Function
    ''' <summary>
    ''' Looks up who left for a service order and when. On a hit it copies Funcionario, data and
    ''' hora into gFuncionarioSaida, gdataSaida and ghoraSaida and returns True. With no row, or
    ''' after any error, it returns Nothing and leaves those globals holding values from an earlier
    ''' call, so callers must check the result before reading them.
    ''' </summary>
    Public Function BuscaFuncionarioSaidaEquipe(ByVal nos As String, ByVal IdAdmin As String)

        Dim sqlCon As New SqlConnection(dados)
        Try
            sqlCon.Open()
        Catch ex As Exception
            MsgBox("Verifique a Conexao de Internet", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Conexao")

        End Try
        Try
            sql = "select * from WelroRentbSaidaServico where nos=@nos and IdAdmin=@IdAdmin"
            Dim cmd As New SqlCommand(sql, sqlCon)

            cmd.Parameters.AddWithValue("@nos", nos)
            cmd.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim sqlRead As SqlDataReader = cmd.ExecuteReader
            ' Only the first row is read. The query has no ORDER BY, so when several departures
            ' share a nos, the server decides which one is used.
            If sqlRead.Read Then
                gFuncionarioSaida = sqlRead("Funcionario")
                gdataSaida = sqlRead("data")
                ghoraSaida = sqlRead("hora")
                Return True
            End If

        Catch ex As Exception

        Finally
            ' Closing the connection also ends the open data reader, which is never closed on its
            ' own.
            sqlCon.Close()
            sqlCon.Dispose()
            sqlCon = Nothing

        End Try


    End Function
    ''' <summary>
    ''' Returns the admin's employees sorted by NOME. Unlike the other readers, the Catch returns
    ''' the DataSet, so a failed query gives an empty table instead of Nothing. A failed Open,
    ''' outside the Try, still throws to the caller.
    ''' </summary>
    Public Function BuscaFuncionarioNovo(ByVal IdAdmin As String) As DsFuncionarios
        Dim ds As New DsFuncionarios
        Dim sqlCon As New SqlConnection(dados)
        sqlCon.Open()
        Dim sqlComm As SqlCommand
        Dim sqlDA As SqlDataAdapter
        Try
            sql = "SELECT * from WelroRentbFuncionario where IdAdmin=@IdAdmin ORDER BY NOME"
            sqlComm = New SqlCommand(sql, sqlCon)
            sqlDA = New SqlDataAdapter(sqlComm)
            ' Adding the parameter after the adapter is built is fine, because the adapter holds
            ' this same command object and only runs it in Fill.
            sqlComm.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            sqlDA.Fill(ds.WelroRenTbFuncionario)

            sqlComm.Dispose()
            sqlDA.Dispose()
            Return ds
        Catch ex As Exception
            Return ds
        Finally
            sqlCon.Close()
            sqlCon.Dispose()
        End Try

    End Function
    ''' <summary>
    ''' Inserts one receivable entry through the globo connection rather than dados, so the row goes
    ''' wherever that connection string points. A failed open shows the message, and the insert then
    ''' fails on the closed connection, so the result is Nothing. Success returns True.
    ''' </summary>
    Public Function PlanoRecebimento(ByVal data As Date, ByVal descricao As String, ByVal origem As String, ByVal planoReceber As String, ByVal FormaRecebimento As String, ByVal Valor As Decimal, ByVal StatusConta As String, ByVal ContaContabil As String, ByVal CodPlanodeContas As String, ByVal IdAdmin As String)

        Dim sqlCon As New SqlConnection(globo)

        Try
            sqlCon.Open()
        Catch ex As Exception
            MsgBox("Verifique a Conexao de Internet", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Conexao")

        End Try

        Try
            sql = "Insert INTO WelroRentbReceber(data,descricao,origem,planoReceber,FormaRecebimento,Valor,StatusConta, ContaContabil, CodPlanodeContas,IdAdmin)values(@data,@descricao,@origem,@planoReceber,@FormaRecebimento,@Valor,@StatusConta, @ContaContabil, @CodPlanodeContas,@IdAdmin)"
            Dim cmd As New SqlCommand(sql, sqlCon)
            cmd.Parameters.AddWithValue("@data", data)
            cmd.Parameters.AddWithValue("@descricao", descricao)
            cmd.Parameters.AddWithValue("@origem", origem)
            cmd.Parameters.AddWithValue("@planoReceber", planoReceber)
            cmd.Parameters.AddWithValue("@FormaRecebimento", FormaRecebimento)
            cmd.Parameters.AddWithValue("@Valor", Valor)
            cmd.Parameters.AddWithValue("@StatusConta", StatusConta)
            cmd.Parameters.AddWithValue("@ContaContabil", ContaContabil)
            cmd.Parameters.AddWithValue("@CodPlanodeContas", CodPlanodeContas)
            cmd.Parameters.AddWithValue("@IdAdmin", IdAdmin)

            cmd.ExecuteNonQuery()
            Return True

        Catch ex As Exception

        Finally
            sqlCon.Close()
            sqlCon.Dispose()
            sqlCon = Nothing
        End Try
    End Function
    ''' <summary>
    ''' Finds the printer set up for a category under the admin and stores its name in
    ''' gImpressoradirecionada. On a hit it returns True; otherwise it returns Nothing and leaves
    ''' that global unchanged. Only the first matching row is used.
    ''' </summary>
    Public Function LocalizaImpressora(ByVal Categoria As String, ByVal IdAdmin As String)

        Dim sqlCon As New SqlConnection(dados)
        sqlCon.Open()

        Try
            sql = "Select * from WelroRentbConfiguraImpressora where IdAdmin=@IdAdmin and Categoria=@Categoria"
            Dim sqlComm As New SqlCommand(sql, sqlCon)
            sqlComm.Parameters.AddWithValue("@Categoria", Categoria)
            sqlComm.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim sqlRead As SqlDataReader = sqlComm.ExecuteReader
            If sqlRead.Read Then
                gImpressoradirecionada = sqlRead("Impressora")
                Return (True)
            End If
        Catch ex As Exception

        Finally
            sqlCon.Close()
            sqlCon.Dispose()
            sqlCon = Nothing

        End Try


    End Function
    ''' <summary>
    ''' City codes come from CidadeIBGE over dadosObririo, matched on exact Cidade and Uf text. The
    ''' code lands in gCodigoCidade under the same hit-or-miss rule as LocalizaImpressora.
    ''' </summary>
    Public Function BuscaCodigoCidade(ByVal Cidade As String, ByVal uf As String, ByVal IdAdmin As String)

        Dim sqlCon As New SqlConnection(dadosObririo)
        sqlCon.Open()

        Try

            sql = "Select * from CidadeIBGE where Cidade=@Cidade and Uf=@Uf"
            Dim sqlComm As New SqlCommand(sql, sqlCon)
            sqlComm.Parameters.AddWithValue("@Cidade", Cidade)
            sqlComm.Parameters.AddWithValue("@Uf", uf)
            ' IdAdmin is sent as a parameter, but the query text never refers to it, so the city
            ' code found does not depend on the admin.
            sqlComm.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim sqlRead As SqlDataReader = sqlComm.ExecuteReader
            If sqlRead.Read Then
                gCodigoCidade = sqlRead("CodigoIBGE")
                Return (True)
            End If
        Catch ex As Exception

        Finally
            sqlCon.Close()
            sqlCon.Dispose()
            sqlCon = Nothing

        End Try


    End Function
    ''' <summary>
    ''' Changes the serial and date of an existing row matched by company name and admin. It never
    ''' inserts, and because the affected-row count is ignored, a call that matches nothing still
    ''' returns True.
    ''' </summary>
    Public Function AtualizaSerial(ByVal NomeEmpresa As String, ByVal serial As String, ByVal data As Date, ByVal IdAdmin As String)

        Dim sqlCon As New SqlConnection(dados)
        sqlCon.Open()

        Try
            sql = "Update WelroRentbSerial set Serial=@Serial,data=@data where NomeEmpresa=@NomeEmpresa and IdAdmin=@IdAdmin"
            Dim sqlComm As New SqlCommand(sql, sqlCon)
            sqlComm.Parameters.AddWithValue("@serial", serial)
            sqlComm.Parameters.AddWithValue("@data", data)
            sqlComm.Parameters.AddWithValue("@NomeEmpresa", NomeEmpresa)
            sqlComm.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            sqlComm.ExecuteNonQuery()
            Return True
        Catch ex As Exception

        Finally
            sqlCon.Close()
            sqlCon.Dispose()
            sqlCon = Nothing

        End Try


    End Function
    ''' <summary>
    ''' Returns the open cash-movement rows of one session and admin. Open sits before the Try, so a
    ''' connection failure throws to the caller. A query failure returns Nothing.
    ''' </summary>
    Public Function BuscaAutorizacaoporSenha(IdSessao As String, ByVal IdAdmin As String) As DsMovimentacaoCaixaAberto
        Dim ds As New DsMovimentacaoCaixaAberto
        Dim sqlConn As New SqlConnection(dados)
        Dim sqlComm As SqlCommand
        Dim sqlDA As SqlDataAdapter
        sqlConn.Open()
        Try
            sql = "SELECT * FROM WelroRenTbMovimentacaoCaixaAberto Where IdSessao=@IdSessao and IdAdmin=@IdAdmin"
            sqlComm = New SqlCommand(sql, sqlConn)
            sqlComm.Parameters.AddWithValue("@IdSessao", IdSessao)

            sqlComm.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            sqlDA = New SqlDataAdapter(sqlComm)

            sqlDA.Fill(ds.WelroRenTbMovimentacaoCaixaAberto)


            Return ds

        Catch ex As Exception

        Finally
            sqlConn.Close()
            sqlConn.Dispose()
            sqlConn = Nothing
        End Try

    End Function


#End Region

End Class
