' Holds application-wide state in public String fields and wraps single SQL Server statements that
' either fill that state or write records. The constructor reads the server name from the first
' line of a local text file and builds the connection strings. Every method then opens its own
' connection from dados, runs one parameterized command and closes the connection in Finally.
' Lookup methods copy columns of the first matching row into public fields and return True, so
' callers must run a lookup and check its result before reading those fields. Errors after the
' connection opens are swallowed, while a failed open reaches the caller.
Imports System.Data.SqlClient
Imports System.IO
Imports System.Data.SqlTypes
Imports System.ServiceModel

Partial Public Class Configuracoes

    ''' <summary>
    ''' Connection string built by the constructor. Every method here opens its connection from it,
    ''' and New always sets it, so it is ready before any call.
    ''' </summary>
    Private dados As String
    Private sql As String
    ''' <summary>
    ''' Same server as dados, but with pool size limits and a 3-second connect timeout, so an
    ''' unreachable server fails quickly.
    ''' </summary>
    Private globo As String
    ''' <summary>
    ''' Points to a fixed server rather than the one read from the config file.
    ''' </summary>
    Private dadosMolax As String

    ''' <summary>
    ''' These public fields are shared state for the rest of the program and start as Nothing. A
    ''' lookup overwrites its fields only when it finds a row. A lookup that finds nothing or fails
    ''' leaves the earlier values in place, so a stale value can outlive a failed call.
    ''' </summary>
    Public glogin As String
    Public gsenha As String
    Public gnivel As String
    Public gStatusCaixa As String
    Public GCaixaResp As String
    Public gNomeCaixa As String
    Public gIdDataCaixa As String
    Public ghoraCaixa As String
    Public gidNumeroCaixa As String
    Public gidHoraCaixa As String
    Public gFlgStatusCaixa As String
    Public gCodigoBarras As String
    Public gProduto As String
    Public gPrecoVenda As String
    Public gPrecoPromocao As String
    Public gDescricaoProduto As String
    Public gidCaixa As String
    Public gidSessaoCaixa As String
    Public gSaldoAnterior As String
    Public gidNumeroNomeCaixa As String
    Public gFechaFlgStatusCaixa As String
    Public gMovimentoNomeProduto As String
    Public gnomeProdudoMovimentoCaixaAberto As String
    Public gprecovendidoMovimentoCaixaAberto As String
    Public gCodigoBarrasMovimentoCaixaAberto As String
    ''' <summary>
    ''' Set only by BuscaIdMovimentoCaixaAberto. It is separate from
    ''' gCodigoBarrasMovimentoCaixaAberto, which BuscaCupomparaCancelamento sets.
    ''' </summary>
    Public gRETORNOCodigoBarrasMovimentoCaixaAberto As String
    Public gIdResp As String
    Public gNomeEmpresa As String
    Public gCnpjEmpresa As String
    Public genderecoEmpresa As String
    Public gBairroEmpresa As String
    Public gCidadeEmpresa As String
    Public gCepEmpresa As String
    Public gUFEmpresa As String
    Public gtelefoneEmpresa As String
    Public gApelidoEmpresa As String
    Public gIdNumeroMovimentoCaixaAberto As String
    Public gquantidadeMovimentoCaixaAberto As String
    Public gidnumeroProduto As String
    Public gVerificaProduto As String
    Public gVerificaCodigoBarras As String
    Public gVerificaEmpresa As String
    Public gidnumeroBaixaEstoque As String
    Public gquantidadeBaixaEstoque As String
    Public gEmpresa As String
    Public gquantidadeEstoque As String
    Public Gserial As String
    Public gdataSerial As String
    Public gtipoCliente As String
    Public gNomeClienteBuscaSaldoPagamentoMensalista As String
    Public gValorBuscaSaldoPagamentoMensalista As String
    ''' <summary>
    ''' Filled by SelecionaCor from the Backcolor column and kept as text.
    ''' </summary>
    Public gbackcolor As String


    ''' <summary>
    ''' Runs a full backup of WelroRen. Returns True when the statement completes. The connection is
    ''' opened outside the Try, so a failed open reaches the caller. Any error after that is caught
    ''' and dropped, and the function then returns Nothing.
    ''' </summary>
    Public Function Backup()
        ' The connection is created and opened before the Try, so the Finally below does not run
        ' when opening fails. Each call gets its own pooled connection, so methods do not depend
        ' on one another's connection state.
        Dim cn As New SqlClient.SqlConnection(dados)
        cn.Open()
        Try
            ' NOINIT appends this backup to the device instead of overwriting earlier sets.
            ' NOFORMAT keeps the existing media header, SKIP bypasses expiration checks, and STATS
            ' = 10 reports progress at every ten percent. The target is a named backup device,
            ' which must already exist on the server.
            sql = "BACKUP DATABASE [WelroRen] TO  [peldavioBackupSql] WITH NOFORMAT, NOINIT,  NAME = N'WelroRen-Full Database Backup', SKIP, NOREWIND, NOUNLOAD,  STATS = 10"
            Dim verifica As New SqlCommand(sql, cn)

            verifica.ExecuteNonQuery()
            ' Assigning to the function name sets the return value. The function has no As clause,
            ' so it returns Object, and the Nothing left after a swallowed error converts to False
            ' if the caller treats the result as a Boolean.
            Backup = True

        Catch ex As Exception


        Finally

            ' Closing, disposing and clearing the reference returns the connection to the pool.
            ' The same three steps end every method below.
            cn.Close()
            cn.Dispose()
            cn = Nothing

        End Try
    End Function

    ''' <summary>
    ''' Shrinks the peldavio log file to 1 MB. Returns True on success and False on any error
    ''' after the connection opens.
    ''' </summary>
    Public Function LimpaLogBanco()
        Dim cn As New SqlClient.SqlConnection(dados)
        cn.Open()
        Try
            ' The recovery model is switched to SIMPLE before the shrink so the log can be
            ' truncated and its space released, then set back to FULL. All three statements reach
            ' the server as one batch on one command.
            sql = "USE peldavio ALTER DATABASE peldavio SET RECOVERY SIMPLE DBCC SHRINKFILE (peldavio_log, 1)" _
             & "ALTER DATABASE peldavio SET RECOVERY FULL"
            Dim verifica As New SqlCommand(sql, cn)

            verifica.ExecuteNonQuery()
            LimpaLogBanco = True

        Catch ex As Exception
            ' If the batch fails, a second command tries to restore FULL recovery on the same open
            ' connection, so the database is not left in SIMPLE. A failure of that attempt is
            ' ignored, and the method still returns False.
            Try
                Dim restaura As New SqlCommand("ALTER DATABASE peldavio SET RECOVERY FULL", cn)
                restaura.ExecuteNonQuery()
            Catch
            End Try
            LimpaLogBanco = False

        Finally

            cn.Close()
            cn.Dispose()
            cn = Nothing

        End Try
    End Function
    Private Sistema As String = "WelroRen"
    Public TipoSIstema As String
    Public GIdSessaoCadastrada As String
    Public gIdClienteEmpresa As String
    Public GnivelEmpresa As String
    Public gAtivaEmpresa As String
    Public idCliente As String
    Public Idstatus As String
    ''' <summary>
    ''' One declaration with a single trailing As String gives all five names the String type.
    ''' </summary>
    Public gApelidocep, gNRO, gIcms, Gidadmin, gCFOPEMPRESA As String
    Public gTpAmbEmpresa As String
    Public gtelefoneCeluar As String
    Public gNumeroFuncionario As String
    Public gEtiquetaEmpresa As String
    Public GnomeCliente As String
    Public GEnderecoCliente As String
    Public GBairroCliente As String
    Public GTelefoneCliente As String
    Public GCelularCliente As String
    Public GCidadeCliente As String
    Public GUfCliente As String
    Public GRespNomeCaixa As String
    Public GRespUsuario As String
    Public gRespCodigoUsuario As String
    Public GRespNumeroCaixa As String
    Public GversaoSistema As String
    Public gFechamentoIdNumero As String
    Public gMailaddress As String
    Public gsmtp As String
    Public gcredencialnome As String
    Public gcredencialsenha As String
    Public GCPFCliente As String
    Public GIdSessaoOrcamento As String
    Public gCodigoBarrasCompra As String
    Public gDescricaoProdutoCompra As String
    Public gEstoqueInicialCompra As String
    Public gCategoriaCompra As String
    Public gFornecedorCompra As String
    Public gPrecoVendaCompra As String
    Public gPrecoPromocaoCompra As String
    Public gPrecoCustoCompra As String
    Public gEmpresaCompra As String
    Public gMargemLucroVenda As String
    Public gMargemLucroPromocao As String
    Public gQuantidadeRealEstoque As String
    Public gQuantidadeRealPrecoCusto As String
    Public gQuantidadeRealPrecoVenda As String
    Public gQuantidadeRealPrecoPromocao As String
    Public gCarenciaPagamento As String
    Public gtaxaPagamento As String
    '/////////////////////
    Public preclientenome As String
    Public preclientecpf As String
    Public preclienterg As String
    Public preclientedatanascimento As String
    Public preclienteendereco As String
    Public preclientebairro As String
    Public preclientecidade As String
    Public preclienteuf As String
    Public preclientetelefone1 As String
    Public preclientetelefone2 As String
    Public preclienteemail As String
    ''' <summary>
    ''' Only this field in the group starts as an empty string. The others stay Nothing until
    ''' assigned.
    ''' </summary>
    Public preclientecep As String = ""
    Public preclientecontato As String
    Public preclientergcontato As String
    Public preclientetxtcpfcontato As String
    Public preclientetxtobs As String
    Public preclienteobs As String
    Public preclienteresponsavel As String
    Public GsaldoMensalista As String
    Public GidnumeroMensalista As String
    Public GFotoProduto As String
    Public GFotoProdutoBanco As String
    '///////////////
    Public gFuncionarioSaida As String
    Public gdataSaida As String
    ''' <summary>
    ''' Declared without As, so its type is Object and it holds whatever value is assigned.
    ''' </summary>
    Public ghoraSaida
    ''' <summary>
    ''' Builds the connection strings and reads the file again for every new instance. A missing
    ''' file raises an exception out of New, so no instance is created.
    ''' </summary>
    Public Sub New()

        Dim objReader As StreamReader

        Dim configuracao As String
        '///////////////////LENDO TXT COM DADOS///////////////

        objReader = New StreamReader("C:\PeldavioSat\Welroren\config.txt")

        ' The whole file is read and the reader closed before parsing, so the file is not held
        ' open.
        Dim LeTudo As String = objReader.ReadToEnd
        objReader.Close()

        Dim sp() As String = LeTudo.Split(Environment.NewLine)


        ' Only the text before the first line break is used, as the SQL Server instance name, and
        ' later lines are ignored. A first line of SERVER01\INST makes dados start with Data
        ' Source = SERVER01\INST, followed by the fixed login settings.
        configuracao = sp(0)


        dados = "Data Source = " + configuracao + ";Persist Security Info=True;User ID=app_user;Password=YOUR_DB_PASSWORD"
        globo = "Data Source = " + configuracao + ";Persist Security Info=True;User ID=app_user;Password=YOUR_DB_PASSWORD;Min Pool Size=5;Max Pool Size=250; Connect Timeout=3"
        dadosMolax = "Data Source=sqlserver.example;Persist Security Info=True;User ID=app_user2;Password=YOUR_DB_PASSWORD;Min Pool Size=5;Max Pool Size=250; Connect Timeout=3"
        TipoSIstema = "Banco de dados Local"
        ' The same connection string is copied into dadosObririo, so both hold identical values
        ' after construction.
        dadosObririo = dados

    End Sub

    ''' <summary>
    ''' Stores the number as the current session id. The String is returned from a Boolean function,
    ''' so Visual Basic converts it: "0" gives False, "5" gives True, and text that is neither a
    ''' number nor a Boolean literal raises InvalidCastException after the field is already set.
    ''' </summary>
    Public Function CadastraCarregaSessaoAtual(ByVal numero As String) As Boolean

        GIdSessaoCadastrada = numero
        Return numero

    End Function


    Public gIEempresa As String
    Public gRNTRCEmpresa As String
    Public gNroEmpresa As String
    Public gClpEmpresa As String
    Public gXmunEmpresa As String
    Public gcMunEmpresa As String
    Public gImpressoradirecionada As String
    Public gCodigoCidade As String
    Public IdClientePublico As String
    Public gnome As String
    Public gendereco As String
    Public gbairro As String
    Public gcidade As String
    Public greferencia As String
    Public gIdNumeroClientePedido As String
    Public guf As String
    Public gcep As String
    Public gCpf As String

    Dim ds As DsEstoqueJuntos

    ''' <summary>
    ''' Reads the panel row with the given id and stores its Backcolor column in gbackcolor. Returns
    ''' True only when a row is found. No row, or an error caught below, falls through, so the
    ''' Boolean function returns False and gbackcolor keeps its earlier value.
    ''' </summary>
    Public Function SelecionaCor(ByVal IdNumero As String) As Boolean
        Dim cn As New SqlClient.SqlConnection(dados)
        cn.Open()
        Try
            sql = "select * from WelroRentbPainel where idnumero=@idnumero"
            Dim verifica As New SqlCommand(sql, cn)
            verifica.Parameters.AddWithValue("@IdNumero", IdNumero)

            Dim reader As SqlClient.SqlDataReader
            reader = verifica.ExecuteReader

            If reader.Read Then
                gbackcolor = reader("Backcolor")


                Return True
            End If

        Catch ex As Exception

        Finally

            cn.Close()
            cn.Dispose()
            cn = Nothing

        End Try
    End Function
    ''' <summary>
    ''' Updates the colour only when both the id and IdAdmin match. True means the statement ran,
    ''' not that a row changed: with no matching row, ExecuteNonQuery affects zero rows and the
    ''' method still returns True. An error returns Nothing because the function has no As type.
    ''' </summary>
    Public Function AlterarCor(ByVal Idnumero As String, Backcolor As String, IdAdmin As String)
        Dim cn As New SqlClient.SqlConnection(dados)
        cn.Open()
        Try

            sql = "Update WelroRentbPainel set backcolor=@backcolor where idnumero=@idnumero and IdAdmin=@IdAdmin"
            Dim alteraEstoque As New SqlCommand(sql, cn)
            alteraEstoque.Parameters.AddWithValue("@IdNumero", Idnumero)
            alteraEstoque.Parameters.AddWithValue("@backcolor", Backcolor)
            alteraEstoque.Parameters.AddWithValue("@IdAdmin", IdAdmin)

            alteraEstoque.ExecuteNonQuery()
            Return True
        Catch ex As Exception

        Finally
            cn.Close()
            cn.Dispose()
            cn = Nothing
        End Try
    End Function


    '///////////////////ROTINAS DE VERIFICAÇÃO///////////////////////
    Public Function PlanoRecebimento(ByVal data As Date, ByVal descricao As String, ByVal origem As String, ByVal planoReceber As String, ByVal FormaRecebimento As String, ByVal Valor As String, ByVal IdAdmin As String)
        ' Inserts one receivable row. The date goes in as a Date parameter, but Valor goes in as
        ' text, so the server converts it to the column type. A value the server cannot convert
        ' ends in the swallowed Catch and a Nothing result.
        Dim cn As New SqlClient.SqlConnection(dados)
        cn.Open()
        Try
            sql = "Insert INTO WelroRentbReceber(data,descricao,origem,planoReceber,FormaRecebimento,Valor,IdAdmin)" _
            & "values(@data,@descricao,@origem,@planoReceber,@FormaRecebimento,@Valor,@IdAdmin)"
            Dim CadastraReceber As New SqlCommand(sql, cn)
            CadastraReceber.Parameters.AddWithValue("@data", data)
            CadastraReceber.Parameters.AddWithValue("@descricao", descricao)
            CadastraReceber.Parameters.AddWithValue("@origem", origem)
            CadastraReceber.Parameters.AddWithValue("@planoReceber", planoReceber)
            CadastraReceber.Parameters.AddWithValue("@FormaRecebimento", FormaRecebimento)
            CadastraReceber.Parameters.AddWithValue("@Valor", Valor)
            CadastraReceber.Parameters.AddWithValue("@IdAdmin", IdAdmin)

            CadastraReceber.ExecuteNonQuery()
            Return True

        Catch ex As Exception

        Finally
            cn.Close()
            cn.Dispose()
            cn = Nothing
        End Try
    End Function
    ''' <summary>
    ''' Looks up the serial row for a company name within one IdAdmin and, when found, sets Gserial,
    ''' gdataSerial and gtipoCliente together. With no row there is no explicit return, so the
    ''' result is Nothing, the same as after an error; only True marks a hit.
    ''' </summary>
    Public Function CarregaSerial(ByVal NomeEmpresa As String, IdAdmin As String)
        Dim cn As New SqlClient.SqlConnection(dados)
        cn.Open()
        Try

            sql = "Select * from WelroRentbSerial where  NomeEmpresa=@NomeEmpresa and IdAdmin=@IdAdmin"
            Dim verifica As New SqlCommand(sql, cn)
            verifica.Parameters.AddWithValue("@NomeEmpresa", NomeEmpresa)
            verifica.Parameters.AddWithValue("@IdAdmin", IdAdmin)

            Dim reader As SqlClient.SqlDataReader
            reader = verifica.ExecuteReader

            If reader.Read Then
                Gserial = reader("serial")
                ' The column value is converted to String with the current culture, so a date
                ' column arrives in the local date format.
                gdataSerial = reader("data")
                gtipoCliente = reader("tipoCliente")
                Return True
            End If

        Catch ex As Exception

        Finally

            cn.Close()
            cn.Dispose()
            cn = Nothing

        End Try
    End Function
    ''' <summary>
    ''' Unlike the lookups above, a missing row returns False explicitly, and only an error yields
    ''' Nothing. When several rows share the client name and IdAdmin, only the first one read is
    ''' used.
    ''' </summary>
    Public Function BuscaSaldoPagamentoMensalista(ByVal NomeCliente As String, IdAdmin As String)
        Dim cn As New SqlClient.SqlConnection(dados)
        cn.Open()
        Try

            sql = "Select * from WelroRentbSaldoMensalista where  NomeCliente=@NomeCliente and IdAdmin=@IdAdmin"
            Dim verifica As New SqlCommand(sql, cn)
            verifica.Parameters.AddWithValue("@NomeCliente", NomeCliente)
            verifica.Parameters.AddWithValue("@IdAdmin", IdAdmin)

            Dim reader As SqlClient.SqlDataReader
            reader = verifica.ExecuteReader

            If reader.Read Then
                gNomeClienteBuscaSaldoPagamentoMensalista = reader("NomeCliente")
                gValorBuscaSaldoPagamentoMensalista = reader("Saldo")

                Return True

            Else
                Return False

            End If

        Catch ex As Exception

        Finally

            cn.Close()
            cn.Dispose()
            cn = Nothing

        End Try
    End Function

    ''' <summary>
    ''' Inserts a new balance row without checking for an existing one, so calling it twice for the
    ''' same client and IdAdmin creates two rows. Changing an existing balance goes through
    ''' SaldoPagamentoMensalista.
    ''' </summary>
    Public Function cadastraSaldoPagamentoMensalista(ByVal NomeCliente As String, Saldo As String, IdAdmin As String)
        Dim cn As New SqlClient.SqlConnection(dados)
        cn.Open()
        Try
            sql = "Insert INTO WelroRentbSaldoMensalista(NomeCliente,Saldo,IdAdmin)" _
            & "values(@NomeCliente,@Saldo,@IdAdmin)"
            Dim CadastraSaldo As New SqlCommand(sql, cn)
            CadastraSaldo.Parameters.AddWithValue("@NomeCliente", NomeCliente)
            CadastraSaldo.Parameters.AddWithValue("@Saldo", Saldo)
            CadastraSaldo.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            CadastraSaldo.ExecuteNonQuery()
            Return True


        Catch ex As Exception


        Finally
            cn.Close()
            cn.Dispose()
            cn = Nothing
        End Try

    End Function
    ''' <summary>
    ''' Overwrites the balance of every row matching the client name and IdAdmin. Saldo replaces the
    ''' stored value rather than adding to it. To record 30 against a stored 100, the caller passes
    ''' the resulting figure, such as 130 or 70, not 30.
    ''' </summary>
    Public Function SaldoPagamentoMensalista(ByVal NomeCliente As String, Saldo As String, IdAdmin As String)
        Dim cn As New SqlClient.SqlConnection(dados)
        cn.Open()
        Try
            sql = "Update WelroRentbSaldoMensalista set Saldo=@Saldo where NomeCliente=@NomeCliente and IdAdmin=@IdAdmin"
            Dim Altera As New SqlCommand(sql, cn)
            Altera.Parameters.AddWithValue("@NomeCliente", NomeCliente)
            Altera.Parameters.AddWithValue("@Saldo", Saldo)
            Altera.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Altera.ExecuteNonQuery()
            Return True
        Catch ex As Exception


        Finally
            cn.Close()
            cn.Dispose()
            cn = Nothing
        End Try

    End Function
    ''' <summary>
    ''' Inserts one sale line for a monthly client. valor, desconto and total go in as decimal
    ''' parameters, while quantidade goes in as text. total is not computed here, so passing valor
    ''' 10, desconto 2 and total 9 stores exactly those three figures.
    ''' </summary>
    Public Function CadastroMensalista(ByVal cliente As String, ByVal data As Date, ByVal valor As Decimal, ByVal Produto As String, _
                                       ByVal status As String, ByVal quantidade As String, ByVal CodigoBarras As String, ByVal desconto As Decimal, ByVal total As Decimal, IdAdmin As String)
        Dim cn As New SqlClient.SqlConnection(dados)
        cn.Open()
        Try
            sql = "Insert INTO WelroRentbMensalista(cliente, data, valor,produto, status,quantidade,codigoBarras,Desconto,total,IdAdmin)Values(@cliente, @data, @valor,@produto, @status,@quantidade,@codigoBarras,@Desconto,@total,@IdAdmin)"
            Dim cadastrarMensalista As New SqlCommand(sql, cn)
            cadastrarMensalista.Parameters.AddWithValue("@Cliente", cliente)
            cadastrarMensalista.Parameters.AddWithValue("@data", data)
            cadastrarMensalista.Parameters.AddWithValue("@valor", valor)
            cadastrarMensalista.Parameters.AddWithValue("@produto", Produto)
            cadastrarMensalista.Parameters.AddWithValue("@status", status)
            cadastrarMensalista.Parameters.AddWithValue("@quantidade", quantidade)
            cadastrarMensalista.Parameters.AddWithValue("@CodigoBarras", CodigoBarras)
            cadastrarMensalista.Parameters.AddWithValue("@Desconto", desconto)
            cadastrarMensalista.Parameters.AddWithValue("@total", total)
            cadastrarMensalista.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            cadastrarMensalista.ExecuteNonQuery()

            Return True
        Catch ex As Exception
        Finally
            cn.Close()
            cn.Dispose()
            cn = Nothing
        End Try
    End Function
    ''' <summary>
    ''' Inserts one payable. datavencimento is a Date, but dataCadastramento arrives as a String, so
    ''' its format must be one the server can convert for its column.
    ''' </summary>
    Public Function CadastroContasaPagar(ByVal empresa As String, ByVal datavencimento As Date, ByVal descricaoConta As String, ByVal PlanodeContas As String, _
                                         ByVal ValorConta As String, ByVal dataCadastramento As String, ByVal StatusConta As String, IdAdmin As String)
        Dim cn As New SqlClient.SqlConnection(dados)
        cn.Open()
        Try
            sql = "Insert INTO WelroRentbContasPagar(empresa,datavencimento,descricaoconta,PlanodeContas,valorconta,datacadastramento,StatusConta,IdAdmin)" _
             & "Values(@empresa,@datavencimento,@descricaoconta,@PlanodeContas,@valorconta,@datacadastramento,@StatusConta,@IdAdmin)"
            Dim CadastraConta As New SqlCommand(sql, cn)
            CadastraConta.Parameters.AddWithValue("@empresa", empresa)
            CadastraConta.Parameters.AddWithValue("@datavencimento", datavencimento)
            CadastraConta.Parameters.AddWithValue("@descricaoconta", descricaoConta)
            CadastraConta.Parameters.AddWithValue("@PlanodeContas", PlanodeContas)
            CadastraConta.Parameters.AddWithValue("@valorconta", ValorConta)
            CadastraConta.Parameters.AddWithValue("@datacadastramento", dataCadastramento)
            CadastraConta.Parameters.AddWithValue("@StatusConta", StatusConta)
            CadastraConta.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            CadastraConta.ExecuteNonQuery()
            Return True
        Catch ex As Exception
        Finally
            cn.Close()
            cn.Dispose()
            cn = Nothing

        End Try
    End Function
    ''' <summary>
    ''' Adds one chart-of-accounts entry for an IdAdmin, with no check for an existing entry of the
    ''' same name.
    ''' </summary>
    Public Function CadastroPlanodeConta(ByVal PlanodeContas As String, IdAdmin As String)
        Dim cn As New SqlClient.SqlConnection(dados)
        cn.Open()
        Try
            sql = "Insert INTO WelroRentbPlanodeContas(PlanodeContas,IdAdmin)" _
            & "Values(@PlanodeContas,@IdAdmin)"
            Dim cadastraPlano As New SqlCommand(sql, cn)
            cadastraPlano.Parameters.AddWithValue("@PlanodeContas", PlanodeContas)
            cadastraPlano.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            cadastraPlano.ExecuteNonQuery()
            Return True

        Catch ex As Exception

        Finally
            cn.Close()
            cn.Dispose()
            cn = Nothing

        End Try
    End Function
    ''' <summary>
    ''' Finds an open-till movement line by id, barcode and IdAdmin together and keeps its id and
    ''' quantity. BuscaIdMovimentoCaixaAberto and BuscaCupomparaCancelamento write the same two
    ''' fields, so whichever of the three last found a row decides their values.
    ''' </summary>
    Public Function RetornaEstoqueMovimentoCaixa(ByVal codigobarras As String, ByVal idnumero As String, IdAdmin As String) As Boolean
        Dim cn As New SqlClient.SqlConnection(dados)
        cn.Open()
        Try

            sql = "SELECT * From WelroRentbmovimentacaocaixaaberto where idnumero=@idnumero and codigobarras=@codigobarras and IdAdmin=@IdAdmin"
            Dim BuscaIdNumero As New SqlClient.SqlCommand(sql, cn)
            BuscaIdNumero.Parameters.AddWithValue("@codigobarras", codigobarras)
            BuscaIdNumero.Parameters.AddWithValue("@idnumero", idnumero)
            BuscaIdNumero.Parameters.AddWithValue("@IdAdmin", IdAdmin)

            Dim readerestoque As SqlClient.SqlDataReader
            readerestoque = BuscaIdNumero.ExecuteReader

            If readerestoque.Read Then
                gIdNumeroMovimentoCaixaAberto = readerestoque("IdNumero")
                gquantidadeMovimentoCaixaAberto = readerestoque("quantidade")
                Return True
            End If
        Catch ex As Exception

        Finally
            cn.Close()
            cn.Dispose()
            cn = Nothing

        End Try
    End Function
    ''' <summary>
    ''' Uses the same table and id filter as the barcode lookup but without the barcode. It also
    ''' stores the row's barcode, which tells the caller which product the line holds.
    ''' </summary>
    Public Function BuscaIdMovimentoCaixaAberto(ByVal IdNumero As String, IdAdmin As String) As Boolean
        Dim cn As New SqlClient.SqlConnection(dados)
        cn.Open()
        Try

            sql = "SELECT * From WelroRentbmovimentacaocaixaaberto where IdNumero=@IdNumero and IdAdmin=@IdAdmin"
            Dim BuscaIdNumero As New SqlClient.SqlCommand(sql, cn)
            BuscaIdNumero.Parameters.AddWithValue("@IdNumero", IdNumero)
            BuscaIdNumero.Parameters.AddWithValue("@IdAdmin", IdAdmin)

            Dim readerestoque As SqlClient.SqlDataReader
            readerestoque = BuscaIdNumero.ExecuteReader

            If readerestoque.Read Then
                gIdNumeroMovimentoCaixaAberto = readerestoque("IdNumero")
                gquantidadeMovimentoCaixaAberto = readerestoque("quantidade")
                gRETORNOCodigoBarrasMovimentoCaixaAberto = readerestoque("CodigoBarras")
                Return True
            End If
        Catch ex As Exception

        Finally
            cn.Close()
            cn.Dispose()
            cn = Nothing

        End Try
    End Function
    ''' <summary>
    ''' Reads the fields needed to reverse an item: id, quantity, product name, sold price and
    ''' barcode. They are assigned one after another, so an error partway, such as a null column,
    ''' leaves the earlier fields updated and the later ones unchanged.
    ''' </summary>
    Public Function BuscaCupomparaCancelamento(ByVal idnumero As String, IdAdmin As String) As Boolean
        Dim cn As New SqlClient.SqlConnection(dados)

        cn.Open()
        Try

            sql = "SELECT * From WelroRentbmovimentacaocaixaaberto where idnumero=@idnumero AND IdAdmin=@IdAdmin"
            Dim BuscaIdNumero As New SqlClient.SqlCommand(sql, cn)
            BuscaIdNumero.Parameters.AddWithValue("@idnumero", idnumero)
            BuscaIdNumero.Parameters.AddWithValue("@IdAdmin", IdAdmin)

            Dim readerestoque As SqlClient.SqlDataReader
            readerestoque = BuscaIdNumero.ExecuteReader

            If readerestoque.Read Then
                gIdNumeroMovimentoCaixaAberto = readerestoque("IdNumero")
                gquantidadeMovimentoCaixaAberto = readerestoque("quantidade")
                gnomeProdudoMovimentoCaixaAberto = readerestoque("nomeProduto")
                gprecovendidoMovimentoCaixaAberto = readerestoque("PrecoVendido")
                gCodigoBarrasMovimentoCaixaAberto = readerestoque("CodigoBarras")
                Return True
            End If
        Catch ex As Exception

        Finally
            cn.Close()
            cn.Dispose()
            cn = Nothing

        End Try
    End Function
    ''' <summary>
    ''' Checks whether any movement line exists for the given till name. On a hit, the NomeCaixa
    ''' column is copied into gMovimentoNomeProduto.
    ''' </summary>
    Public Function BuscaNomeMovimentoCaixaAberto(ByVal NomeCaixa As String, IdAdmin As String) As Boolean
        Dim cn As New SqlClient.SqlConnection(dados)
        cn.Open()
        Try

            sql = "SELECT * From WelroRentbmovimentacaocaixaaberto where NomeCaixa=@NomeCaixa AND IdAdmin=@IdAdmin"
            Dim BuscaNomeCaixa As New SqlClient.SqlCommand(sql, cn)
            BuscaNomeCaixa.Parameters.AddWithValue("@NomeCaixa", NomeCaixa)
            BuscaNomeCaixa.Parameters.AddWithValue("@IdAdmin", IdAdmin)

            Dim reader As SqlClient.SqlDataReader
            reader = BuscaNomeCaixa.ExecuteReader

            If reader.Read Then
                gMovimentoNomeProduto = reader("NomeCaixa")
                Return True
            End If
        Catch ex As Exception

        Finally
            cn.Close()
            cn.Dispose()
            cn = Nothing

        End Try
    End Function
    ''' <summary>
    ''' Closes a till by writing the closing date, time, total and status flag to the matching row
    ''' in one update. All values are passed as text, so their format must suit the columns. As with
    ''' AlterarCor, True only means the update ran, even if no row matched the id and IdAdmin.
    ''' </summary>
    Public Function FechaCAixa(ByVal idnumero As String, DataFechamento As String, HoraFechamento As String, totalCaixa As String, FlgStatusCaixa As String, IdAdmin As String)
        Dim cn As New SqlClient.SqlConnection(dados)
        cn.Open()
        Try
            sql = "Update WelroRentbNomeCaixa set DataFechamento=@DataFechamento, HoraFechamento=@HoraFechamento,totalCaixa=@TotalCaixa, FlgStatusCaixa=@FlgStatusCaixa where IdNumero=@idnumero AND IdAdmin=@IdAdmin"

            Dim cmdFechaCaixa As New SqlCommand(sql, cn)
            cmdFechaCaixa.Parameters.AddWithValue("@idnumero", idnumero)
            cmdFechaCaixa.Parameters.AddWithValue("@DataFechamento", DataFechamento)
            cmdFechaCaixa.Parameters.AddWithValue("@HoraFechamento", HoraFechamento)
            cmdFechaCaixa.Parameters.AddWithValue("@totalCaixa", totalCaixa)
            cmdFechaCaixa.Parameters.AddWithValue("@FlgStatusCaixa", FlgStatusCaixa)
            cmdFechaCaixa.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            cmdFechaCaixa.ExecuteNonQuery()
            Return True
        Catch ex As Exception

        Finally
            cn.Close()
            cn.Dispose()
            cn = Nothing
        End Try
    End Function
End Class
