Imports System.Data.SqlClient
Imports System.Data.Odbc
Imports System.Drawing.Imaging
Imports System.Drawing.Printing

Partial Public Class Configuracoes
    'DADOS COM CODIGO DE BARRAS
    Public Function BuscaEmpresa(ByVal IdAdmin As String)
        ' Loads the company record for IdAdmin into this instance's g fields so that other code
        ' can read them. Only the first row returned is used. Returns True when a row is found.
        ' When no row matches, or a step inside Try throws, the function falls through and returns
        ' Nothing, the default for a Function with no declared type. Fields assigned before a
        ' failing line keep their new values. The connection is opened before Try, so a failure to
        ' connect reaches the caller as an exception.
        Dim Conn As New SqlConnection(dados)
        Conn.Open()
        Try
            ' sql is a class member, not a local. Each method in this class overwrites it before
            ' building its command.
            sql = "Select * from WelroRentbempresa where IdAdmin=@IdAdmin"
            Dim Comm As SqlCommand = New SqlCommand(sql, Conn)
            Comm.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim rd As SqlDataReader
            rd = Comm.ExecuteReader
            If rd.Read Then
                Me.gNomeEmpresa = rd("Nome")
                Me.gCnpjEmpresa = rd("Cnpj")
                Me.genderecoEmpresa = rd("Endereco")
                Me.gBairroEmpresa = rd("Bairro")
                Me.gCidadeEmpresa = rd("Cidade")
                Me.gCepEmpresa = rd("Cep")
                Me.gUFEmpresa = rd("Uf")
                Me.gtelefoneEmpresa = rd("Telefone1")
                Me.gtelefoneCeluar = rd("Telefone2")
                Me.gApelidoEmpresa = rd("Apelido")
                ' The same Cep column fills both gCepEmpresa and gApelidocep.
                Me.gApelidocep = rd("Cep")
                Me.gIEempresa = rd("InsEstadual")
                Me.gNRO = rd("Nro")
                Me.gIcms = rd("Icms")
                Me.Gidadmin = rd("Idadmin")
                Me.gCFOPEMPRESA = rd("CFOP")
                Me.gTpAmbEmpresa = rd("tpAmb")
                Me.gNumeroFuncionario = rd("funcionario")
                Me.gEtiquetaEmpresa = rd("Etiqueta")
                Return True
            End If
        Catch ex As Exception
        Finally
            ' Runs after Return True as well as after a caught exception, so the connection is
            ' closed on every path once Open has succeeded.
            Conn.Close()
            Conn.Dispose()
            Conn = Nothing
        End Try
    End Function
    ''' <summary>
    ''' Looks up one product by exact name for IdAdmin in the stock view. It copies the barcode,
    ''' description, prices and gEmpresa into instance fields. Returns True on a match. With no
    ''' match, or an error inside Try, it returns Nothing, and any fields already assigned keep
    ''' their new values.
    ''' </summary>
    Public Function BuscaPrecoProdutoCAixa(ByVal NomeProduto As String, ByVal IdAdmin As String)
        Dim Conn As New SqlConnection(dados)
        Conn.Open()
        Try
            ' Only rows with Status 'Sim' are considered, so a product with any other status gives
            ' the same Nothing result as a product that does not exist.
            sql = "Select * from WelroRenVwEstoqueProdutosCaixa where NomeProduto=@NomeProduto And Status='Sim' AND IdAdmin=@IdAdmin"
            Dim Comm As SqlCommand = New SqlCommand(sql, Conn)
            Comm.Parameters.AddWithValue("@NomeProduto", NomeProduto)
            Comm.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim rd As SqlDataReader
            rd = Comm.ExecuteReader
            If rd.Read Then
                Me.gCodigoBarras = rd("CodigoBarras")
                Me.gDescricaoProduto = rd("Descricao")
                Me.gProduto = rd("Produto")
                Me.gPrecoVenda = rd("PrecoVenda")
                Me.gPrecoPromocao = rd("PrecoPromocao")
                Me.gEmpresa = rd("gEmpresa")
                Return True
            End If
        Catch ex As Exception
        Finally
            Conn.Close()
            Conn.Dispose()
            Conn = Nothing
        End Try
    End Function
    ''' <summary>
    ''' Runs the same query against the same view as BuscaPrecoProdutoCAixa. It copies the stock
    ''' quantity into gquantidadeEstoque instead of copying gEmpresa. Callers that need the on-hand
    ''' amount use this method.
    ''' </summary>
    Public Function BuscaProdutoCadastradorProdutoCaixa(ByVal NomeProduto As String, ByVal IdAdmin As String)
        Dim Conn As New SqlConnection(dados)
        Conn.Open()
        Try
            sql = "Select * from WelroRenVwEstoqueProdutosCaixa where NomeProduto=@NomeProduto And Status='Sim' AND IdAdmin=@IdAdmin"
            Dim Comm As SqlCommand = New SqlCommand(sql, Conn)
            Comm.Parameters.AddWithValue("@NomeProduto", NomeProduto)
            Comm.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim rd As SqlDataReader
            rd = Comm.ExecuteReader
            If rd.Read Then
                Me.gCodigoBarras = rd("CodigoBarras")
                Me.gDescricaoProduto = rd("Descricao")
                Me.gProduto = rd("Produto")
                Me.gPrecoVenda = rd("PrecoVenda")
                Me.gPrecoPromocao = rd("PrecoPromocao")
                Me.gquantidadeEstoque = rd("quantidade")
                Return True
            End If
        Catch ex As Exception
        Finally
            Conn.Close()
            Conn.Dispose()
            Conn = Nothing
        End Try
    End Function
    ''' <summary>
    ''' Writes quantidade as the new stock value for the row matching IdNumero and IdAdmin. It
    ''' replaces the value; it does not add or subtract. The caller must compute the total first.
    ''' For example, 10 in stock with 2 sold means passing 8. Returns True whenever the statement
    ''' runs, even if no row matched, because the count returned by ExecuteNonQuery is not checked.
    ''' </summary>
    Public Function AtualizaEstoqueBalcao(ByVal Idnumero As String, ByVal quantidade As Decimal, ByVal IdAdmin As String)
        Dim Conn As New SqlConnection(dados)
        Conn.Open()
        Try
            sql = "Update WelroRentbestoque set quantidade=@quantidade where IdNumero=@idnumero AND IdAdmin=@IdAdmin"
            Dim Comm As SqlCommand = New SqlCommand(sql, Conn)
            Comm.Parameters.AddWithValue("@IdNumero", Idnumero)
            Comm.Parameters.AddWithValue("@quantidade", quantidade)
            Comm.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Comm.ExecuteNonQuery()
            Return True
        Catch ex As Exception
        Finally
            Conn.Close()
            Conn.Dispose()
            Conn = Nothing
        End Try
    End Function
    ''' <summary>
    ''' Like AtualizaEstoqueBalcao, this replaces the stock value rather than adding the cancelled
    ''' amount back. Restoring 3 units to a stock of 5 means passing 8. It matches on NomeProduto,
    ''' so every stock row with that name for IdAdmin receives the same value.
    ''' </summary>
    Public Function VoltaEstoqueVendaCancelada(ByVal NomeProduto As String, ByVal quantidade As Decimal, ByVal IdAdmin As String)
        Dim Conn As New SqlConnection(dados)
        Conn.Open()
        Try
            sql = "Update WelroRentbestoque set quantidade=@quantidade where NomeProduto=@NomeProduto AND IdAdmin=@IdAdmin"
            Dim Comm As SqlCommand = New SqlCommand(sql, Conn)
            Comm.Parameters.AddWithValue("@NomeProduto", NomeProduto)
            Comm.Parameters.AddWithValue("@quantidade", quantidade)
            Comm.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Comm.ExecuteNonQuery()
            Return True
        Catch ex As Exception
        Finally
            Conn.Close()
            Conn.Dispose()
            Conn = Nothing
        End Try
    End Function
    ''' <summary>
    ''' Overwrites bank, agency, entry, status and amount paid on the payable row matching IdNumero
    ''' and IdAdmin. ValorPago arrives as a String, so it is sent as text and SQL Server converts it
    ''' to the column's type. A value that cannot be converted raises an error inside Try, and the
    ''' method then returns Nothing.
    ''' </summary>
    Public Function BaixaContasPagar(ByVal idnumero As String, ByVal Banco As String, ByVal Agencia As String, ByVal lancamento As String, ByVal statusConta As String, ByVal ValorPago As String, ByVal IdAdmin As String)
        Dim Conn As New SqlConnection(dados)
        Conn.Open()
        Try
            sql = "Update WelroRentbcontasPagar set banco=@banco,agencia=@agencia,lancamento=@lancamento,statusConta=@statusConta,ValorPago=@valorPago where IdNumero=@IdNumero AND IdAdmin=@IdAdmin"
            Dim Comm As SqlCommand = New SqlCommand(sql, Conn)
            Comm.Parameters.AddWithValue("@IdNumero", idnumero)
            Comm.Parameters.AddWithValue("@banco", Banco)
            Comm.Parameters.AddWithValue("@Agencia", Agencia)
            Comm.Parameters.AddWithValue("@lancamento", lancamento)
            Comm.Parameters.AddWithValue("@StatusConta", statusConta)
            Comm.Parameters.AddWithValue("@ValorPago", ValorPago)
            Comm.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Comm.ExecuteNonQuery()
            Return True
        Catch ex As Exception
        Finally
            Conn.Close()
            Conn.Dispose()
            Conn = Nothing
        End Try
    End Function
    ''' <summary>
    ''' Appends one sale line to the open-till movement table. Nothing is updated or checked for
    ''' duplicates, so calling it twice records the sale twice. PrecoVendido and HoraVendida are
    ''' strings and depend on the server converting them to the column types. quantidade is sent as
    ''' a decimal.
    ''' </summary>
    Public Function CadastraMovimentoCaixaDiario(ByVal NomeProduto As String, ByVal CodigoBarras As String, ByVal PrecoVendido As String, ByVal quantidade As Decimal, ByVal NomeCaixa As String, ByVal HoraVendida As String, ByVal Vendedor As String, ByVal IdSessao As String, ByVal IdResp As String, ByVal IdAdmin As String, ByVal tipoVenda As String)
        Dim Conn As New SqlConnection(dados)
        Conn.Open()
        Try
            sql = "Insert INTO WelroRentbMovimentacaoCaixaAberto(NomeProduto ,CodigoBarras ,PrecoVendido ,quantidade ,NomeCaixa ,HoraVendida ,Vendedor,Idsessao,IdResp,IdAdmin,tipoVenda)Values(@NomeProduto ,@CodigoBarras ,@PrecoVendido ,@quantidade ,@NomeCaixa ,@HoraVendida ,@Vendedor,@IdSessao,@IdResp,@IdAdmin,@tipoVenda )"
            Dim Comm As SqlCommand = New SqlCommand(sql, Conn)
            Comm.Parameters.AddWithValue("@NomeProduto", NomeProduto)
            Comm.Parameters.AddWithValue("@CodigoBarras", CodigoBarras)
            Comm.Parameters.AddWithValue("@PrecoVendido", PrecoVendido)
            Comm.Parameters.AddWithValue("@quantidade", quantidade)
            Comm.Parameters.AddWithValue("@NomeCaixa", NomeCaixa)
            Comm.Parameters.AddWithValue("@HoraVendida", HoraVendida)
            Comm.Parameters.AddWithValue("@Vendedor", Vendedor)
            Comm.Parameters.AddWithValue("@IdSessao", IdSessao)
            Comm.Parameters.AddWithValue("@IdResp", IdResp)
            Comm.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Comm.Parameters.AddWithValue("@tipoVenda", tipoVenda)
            Comm.ExecuteNonQuery()
            Return True
        Catch ex As Exception
        Finally
            Conn.Close()
            Conn.Dispose()
            Conn = Nothing
        End Try
    End Function
    ''' <summary>
    ''' Deletes the session row with this idnumero for IdAdmin. The return type is Boolean, so a
    ''' caught error yields False instead of Nothing. Otherwise it returns True, including when no
    ''' row existed.
    ''' </summary>
    Public Function CancelaOperacaodeSessao(ByVal idnumero As String, ByVal IdAdmin As String) As Boolean
        Dim Conn As New SqlConnection(dados)
        Conn.Open()
        Try
            sql = "delete  from WelroRentbSessaoMoviementoCaixa where idnumero=@idnumero AND IdAdmin=@IdAdmin"
            Dim Comm As SqlCommand = New SqlCommand(sql, Conn)
            Comm.Parameters.AddWithValue("@idnumero", idnumero)
            Comm.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Comm.ExecuteNonQuery()
            Return True
        Catch ex As Exception
        Finally
            Conn.Close()
            Conn.Dispose()
            Conn = Nothing
        End Try
    End Function
    ''' <summary>
    ''' Overwrites the serial column on the WelroRentbSerial rows matching NomeEmpresa and IdAdmin
    ''' with the value given. No row is removed. Every matching row gets the same serial.
    ''' </summary>
    Public Function DeletaSerial(ByVal NomeEmpresa As String, ByVal serial As String, ByVal IdAdmin As String)
        Dim Conn As New SqlConnection(dados)
        Conn.Open()
        Try
            sql = "Update WelroRentbSerial set serial=@serial where NomeEmpresa=@NomeEmpresa AND IdAdmin=@IdAdmin"
            Dim Comm As SqlCommand = New SqlCommand(sql, Conn)
            Comm.Parameters.AddWithValue("@NomeEmpresa", NomeEmpresa)
            Comm.Parameters.AddWithValue("@serial", serial)
            Comm.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Comm.ExecuteNonQuery()
            Return True
        Catch ex As Exception
        Finally
            Conn.Close()
            Conn.Dispose()
            Conn = Nothing
        End Try
    End Function
    ''' <summary>
    ''' Removes one sale line from the open-till movement table by idnumero and IdAdmin. This is the
    ''' inverse of CadastraMovimentoCaixaDiario. Stock is not changed here;
    ''' VoltaEstoqueVendaCancelada is the separate call that rewrites the quantity. Returns False on
    ''' a caught error and True otherwise.
    ''' </summary>
    Public Function DeletaComAutorizacaoMovimentoCaixaDiario(ByVal idnumero As String, ByVal IdAdmin As String) As Boolean
        Dim Conn As New SqlConnection(dados)
        Conn.Open()
        Try
            sql = "delete  from WelroRentbMovimentacaoCaixaAberto where idnumero=@idnumero AND IdAdmin=@IdAdmin"
            Dim Comm As SqlCommand = New SqlCommand(sql, Conn)
            Comm.Parameters.AddWithValue("@idnumero", idnumero)
            Comm.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Comm.ExecuteNonQuery()
            Return True
        Catch ex As Exception
        Finally
            Conn.Close()
            Conn.Dispose()
            Conn = Nothing
        End Try
    End Function
    ''' <summary>
    ''' Inserts a new till session row. The parameters are added in a different order from the
    ''' column list, which works because SqlClient binds them by name. The statement does not return
    ''' the generated key. BuscaSessaoMovimentoCaixaDiario reads idNumero back from a view.
    ''' </summary>
    Public Function CadastraSessaoMovimentoCaixaDiario(ByVal DataSessao As Date, ByVal NomeCaixa As String, ByVal idCaixa As String, ByVal vendedor As String, ByVal IdResp As Integer, ByVal IdAdmin As String)
        Dim Conn As New SqlConnection(dados)
        Conn.Open()
        Try
            sql = "Insert INTO WelroRentbSessaoMoviementoCaixa(DataSessao,NomeCaixa,idCaixa,vendedor,IdResp,IdAdmin)Values(@DataSessao,@NomeCaixa,@idCaixa,@vendedor,@IdResp,@IdAdmin)"
            Dim Comm As SqlCommand = New SqlCommand(sql, Conn)
            Comm.Parameters.AddWithValue("@DataSessao", DataSessao)
            Comm.Parameters.AddWithValue("@idCaixa", idCaixa)
            Comm.Parameters.AddWithValue("@NomeCaixa", NomeCaixa)
            Comm.Parameters.AddWithValue("@Vendedor", vendedor)
            Comm.Parameters.AddWithValue("@IdResp", IdResp)
            Comm.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Comm.ExecuteNonQuery()
            Return True
        Catch ex As Exception
        Finally
            Conn.Close()
            Conn.Dispose()
            Conn = Nothing
        End Try
    End Function
    ''' <summary>
    ''' Reads the first row of WelroRenVwUltimoRegistroSessao for IdAdmin and stores its Idcaixa and
    ''' idNumero in gidCaixa and gidSessaoCaixa. The query filters on IdAdmin alone, so the view's
    ''' contents for that IdAdmin decide which session comes back. Returns True when a row exists.
    ''' Otherwise it returns Nothing and leaves both fields unchanged.
    ''' </summary>
    Public Function BuscaSessaoMovimentoCaixaDiario(ByVal idcaixa As String, ByVal idnumero As String, ByVal IdAdmin As String)
        Dim Conn As New SqlConnection(dados)
        Conn.Open()
        Try
            sql = "Select * from WelroRenVwUltimoRegistroSessao WHERE IdAdmin=@IdAdmin"
            Dim Comm As SqlCommand = New SqlCommand(sql, Conn)
            Comm.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim rd As SqlDataReader
            rd = Comm.ExecuteReader
            If rd.Read Then
                Me.gidCaixa = rd("Idcaixa")
                Me.gidSessaoCaixa = rd("idNumero")
                Return True
            End If
        Catch ex As Exception
        Finally
            Conn.Close()
            Conn.Dispose()
            Conn = Nothing
        End Try
    End Function
    ''' <summary>
    ''' Creates a till record. DataCriacao, HoraCriacao, SegundaData and SaldoAnterior are all
    ''' strings, so their format must be one SQL Server can convert to each column's type. IdResp is
    ''' the only numeric argument. Returns True on success and Nothing on an error inside Try.
    ''' </summary>
    Public Function CadastraAbreCaixa(ByVal NomeCaixa As String, ByVal DataCriacao As String, ByVal HoraCriacao As String, ByVal flgStatusCaixa As String, ByVal SaldoAnterior As String, ByVal SegundaData As String, ByVal IdResp As Integer, ByVal IdAdmin As String)
        Dim Conn As New SqlConnection(dados)
        Conn.Open()
        Try
            sql = "Insert InTO WelroRentbNomeCaixa(NomeCaixa,DataCriacao,horaCriacao,flgStatusCaixa,SaldoAnterior,SegundaData,IdResp,IdAdmin)Values(@NomeCaixa,@DataCriacao,@horaCriacao,@flgStatusCaixa,@SaldoAnterior,@SegundaData,@IdResp,@IdAdmin)"
            Dim Comm As SqlCommand = New SqlCommand(sql, Conn)
            Comm.Parameters.AddWithValue("@NomeCaixa", NomeCaixa)
            Comm.Parameters.AddWithValue("@DataCriacao", DataCriacao)
            Comm.Parameters.AddWithValue("@horaCriacao", HoraCriacao)
            Comm.Parameters.AddWithValue("@flgStatusCaixa", flgStatusCaixa)
            Comm.Parameters.AddWithValue("@SaldoAnterior", SaldoAnterior)
            Comm.Parameters.AddWithValue("@SegundaData", SegundaData)
            Comm.Parameters.AddWithValue("@IdResp", IdResp)
            Comm.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Comm.ExecuteNonQuery()
            Return True
        Catch ex As Exception
        Finally
            Conn.Close()
            Conn.Dispose()
            Conn = Nothing
        End Try
    End Function
    ''' <summary>
    ''' Inserts a company row with the identity and address fields that BuscaEmpresa later reads.
    ''' Columns that BuscaEmpresa also reads, such as Apelido, Icms, CFOP, tpAmb and Etiqueta, are
    ''' not supplied here. They get whatever the table defines for omitted columns.
    ''' </summary>
    Public Function ModuloEmpresa(ByVal cnpj As String, ByVal InsEstadual As String, ByVal Nome As String, ByVal endereco As String, ByVal bairro As String, ByVal cidade As String, ByVal cep As String, ByVal uf As String, ByVal telefone1 As String, ByVal telefone2 As String, ByVal IdAdmin As String)
        Dim Conn As New SqlConnection(dados)
        Conn.Open()
        Try
            sql = "Insert INTO WelroRentbEmpresa(cnpj,InsEstadual,Nome,endereco,bairro,cidade,cep,uf,telefone1,telefone2,IdAdmin)values(@cnpj,@InsEstadual,@Nome,@endereco,@bairro,@cidade,@cep,@uf,@telefone1,@telefone2,@IdAdmin)"
            Dim Comm As SqlCommand = New SqlCommand(sql, Conn)
            Comm.Parameters.AddWithValue("cnpj", cnpj)
            Comm.Parameters.AddWithValue("InsEstadual", InsEstadual)
            Comm.Parameters.AddWithValue("Nome", Nome)
            Comm.Parameters.AddWithValue("endereco", endereco)
            Comm.Parameters.AddWithValue("bairro", bairro)
            Comm.Parameters.AddWithValue("cidade", cidade)
            Comm.Parameters.AddWithValue("cep", cep)
            Comm.Parameters.AddWithValue("uf", uf)
            Comm.Parameters.AddWithValue("telefone1", telefone1)
            Comm.Parameters.AddWithValue("telefone2", telefone2)
            Comm.Parameters.AddWithValue("IdAdmin", IdAdmin)
            Comm.ExecuteNonQuery()
            Return True
        Catch ex As Exception
            ' This method and ModuloCadastrarUser return False explicitly on a caught error. The
            ' other untyped functions here return Nothing in that case.
            Return False
        Finally
            Conn.Close()
            Conn.Dispose()
            Conn = Nothing
        End Try
    End Function

    ''' <summary>
    ''' Inserts a user row from the five values exactly as given. Returns True on success and False
    ''' when anything inside Try throws.
    ''' </summary>
    Public Function ModuloCadastrarUser(ByVal Login As String, ByVal Senha As String, ByVal nivel As String, ByVal data As String, ByVal IdAdmin As String)

        Dim Conn As New SqlConnection(dados)
        Conn.Open()
        Try
            sql = "Insert INTO WelroRentbUser(Login,senha,nivel,data,IdAdmin)values(@Login,@senha,@nivel,@data,@IdAdmin)"
            Dim Comm As SqlCommand = New SqlCommand(sql, Conn)
            Comm.Parameters.AddWithValue("@Login", Login)
            Comm.Parameters.AddWithValue("@Senha", Senha)
            Comm.Parameters.AddWithValue("@nivel", nivel)
            Comm.Parameters.AddWithValue("@Data", data)
            Comm.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Comm.ExecuteNonQuery()
            Return True
        Catch ex As Exception
            Return False
        Finally
            Conn.Close()
            Conn.Dispose()
            Conn = Nothing
        End Try

    End Function
    ''' <summary>
    ''' Inserts a client row. datanascimento is a Date here, so it is sent as a date value.
    ''' AlteraCliente takes the same field as a String, which SQL Server must convert instead.
    ''' Returns True on success and Nothing on a caught error.
    ''' </summary>
    Public Function ModuloCadastrarCliente(ByVal cpf As String, ByVal rg As String, ByVal nome As String, ByVal datanascimento As Date, ByVal endereco As String, ByVal bairro As String, ByVal cidade As String, ByVal uf As String, ByVal telefone1 As String, ByVal telefone2 As String, ByVal email As String, ByVal obs As String, ByVal cep As String, ByVal IdAdmin As String)
        Dim Conn As New SqlConnection(dados)
        Conn.Open()
        Try
            sql = "insert INTO WelroRentbCliente(cpf,rg,nome,datanascimento,endereco,bairro,cidade,uf,telefone1,telefone2,email,obs,cep,IdAdmin)values(@cpf,@rg,@nome,@datanascimento,@endereco,@bairro,@cidade,@uf,@telefone1,@telefone2,@email,@obs,@cep,@IdAdmin)"
            Dim Comm As SqlCommand = New SqlCommand(sql, Conn)
            Comm.Parameters.AddWithValue("@cpf", cpf)
            Comm.Parameters.AddWithValue("@rg", rg)
            Comm.Parameters.AddWithValue("@nome", nome)
            Comm.Parameters.AddWithValue("@datanascimento", datanascimento)
            Comm.Parameters.AddWithValue("@endereco", endereco)
            Comm.Parameters.AddWithValue("@bairro", bairro)
            Comm.Parameters.AddWithValue("@cidade", cidade)
            Comm.Parameters.AddWithValue("@uf", uf)
            Comm.Parameters.AddWithValue("@telefone1", telefone1)
            Comm.Parameters.AddWithValue("@telefone2", telefone2)
            Comm.Parameters.AddWithValue("@email", email)
            Comm.Parameters.AddWithValue("@obs", obs)
            Comm.Parameters.AddWithValue("@cep", cep)
            Comm.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Comm.ExecuteNonQuery()
            Return True
        Catch ex As Exception
        Finally
            Conn.Close()
            Conn.Dispose()
            Conn = Nothing
        End Try
    End Function
    ''' <summary>
    ''' Rewrites every client column on the row matching idnumero and IdAdmin. The caller must pass
    ''' all current values, not only the changed ones, because an empty string replaces the stored
    ''' value. IdAdmin is an Integer here but a String in the other methods; each is compared
    ''' against the same IdAdmin column.
    ''' </summary>
    Public Function AlteraCliente(ByVal idnumero As String, ByVal cpf As String, ByVal rg As String, ByVal nome As String, ByVal datanascimento As String, ByVal endereco As String, ByVal bairro As String, ByVal cidade As String, ByVal uf As String, ByVal telefone1 As String, ByVal telefone2 As String, ByVal email As String, ByVal obs As String, ByVal cep As String, ByVal IdAdmin As Integer)
        Dim Conn As New SqlConnection(dados)
        Conn.Open()
        Try
            sql = "Update WelroRenTbCliente set cpf=@cpf, rg=@rg, nome=@nome, datanascimento=@datanascimento, endereco=@endereco, bairro=@bairro, cidade=@cidade, uf=@uf, telefone1=@telefone1, telefone2=@telefone2, email=@email,obs=@obs, cep=@cep where idnumero=@idnumero and IdAdmin=@IdAdmin"
            Dim Comm As SqlCommand = New SqlCommand(sql, Conn)
            Comm.Parameters.AddWithValue("@idnumero", idnumero)
            Comm.Parameters.AddWithValue("@cpf", cpf)
            Comm.Parameters.AddWithValue("@rg", rg)
            Comm.Parameters.AddWithValue("@nome", nome)
            Comm.Parameters.AddWithValue("@datanascimento", datanascimento)
            Comm.Parameters.AddWithValue("@endereco", endereco)
            Comm.Parameters.AddWithValue("@bairro", bairro)
            Comm.Parameters.AddWithValue("@cidade", cidade)
            Comm.Parameters.AddWithValue("@uf", uf)
            Comm.Parameters.AddWithValue("@telefone1", telefone1)
            Comm.Parameters.AddWithValue("@telefone2", telefone2)
            Comm.Parameters.AddWithValue("@email", email)
            Comm.Parameters.AddWithValue("@obs", obs)
            Comm.Parameters.AddWithValue("@cep", cep)
            Comm.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            ' Returns True whether or not a row matched, since the affected-row count is not read.
            Comm.ExecuteNonQuery()
            Return True
        Catch ex As Exception

        Finally
            Conn.Close()
            Conn.Dispose()
            Conn = Nothing
        End Try

    End Function

End Class
