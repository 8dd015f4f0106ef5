' Writes registration records (suppliers, employees, employee sectors, payment types, product
' categories, size grades and stock products) into SQL Server tables, reads sectors back, and
' checks whether a product barcode is already registered. Every method uses the same steps: open a
' new SqlConnection from the class-level connection string dados, put the statement text in the
' shared sql field, bind each argument with AddWithValue, execute, then close and dispose the
' connection in Finally. Each row carries an IdAdmin value, and the read, the updates and the
' checks filter on it. The two existence checks return a Boolean and also copy the found row into
' the gVerificaProduto, gVerificaCodigoBarras and gVerificaEmpresa fields, so a caller must read
' those fields right after a False result, before another check overwrites them.
Imports System.Data.SqlClient
Imports System.Math
Partial Public Class Configuracoes

#Region "Modulo de cadastro de Fornecedores"
    ''' <summary>
    ''' Inserts one supplier row into WelroRentbFornecedor from sixteen string arguments, each sent
    ''' as a text parameter. Nothing is validated or reformatted here, so cnpj, cep and phone
    ''' numbers are stored as the caller wrote them. The declaration has no As clause, so the
    ''' function returns Object; True comes back once the insert has executed.
    ''' </summary>
    Public Function ModuloCadastroFornecedor(ByVal cnpj As String, ByVal InsEstadual As String, ByVal Nome As String,
                                             ByVal endereco As String, ByVal bairro As String, ByVal cidade As String, ByVal cep As String,
                                             ByVal uf As String, ByVal telefone1 As String, ByVal telefone2 As String, ByVal contato As String,
                                              ByVal agencia As String, ByVal contacorrente As String,
                                             ByVal Categoria As String, ByVal Empresa As String, ByVal IdAdmin As String)
        Dim vSelect As SqlConnection
        ' dados is the class-level connection string shared by every method in this class; each
        ' call opens and releases its own connection instead of keeping one open between calls.
        vSelect = New SqlConnection(dados)
        ' Open runs before the Try, so a connection failure goes straight to the caller and the
        ' Finally block below is never entered for it.
        vSelect.Open()
        Try
            ' The column list and the VALUES list must keep the same order and count, and every
            ' @name here needs a parameter added below; the two string pieces join as ")values(",
            ' which T-SQL accepts without a space.
            sql = "Insert INTO WelroRentbFornecedor(cnpj,InsEstadual,Nome,endereco,bairro,cidade,cep,uf,telefone1,telefone2,contato,agencia,contacorrente,categoria,Empresa,IdAdmin)" &
                   "values(@cnpj,@InsEstadual,@Nome,@endereco,@bairro,@cidade,@cep,@uf,@telefone1,@telefone2,@contato,@agencia,@contacorrente,@categoria,@Empresa,@IdAdmin)"

            ' The command is bound to the connection opened above and uses the statement just
            ' stored in the shared sql field, so the text must be assigned before this line.
            Dim vCmdInsert As New SqlCommand(sql, vSelect)
            '*************PARAMETROS******************************
            vCmdInsert.Parameters.AddWithValue("cnpj", cnpj)
            ' These names have no @ prefix; SqlClient adds the prefix when it is missing, so they
            ' still bind to the @names in the statement.
            vCmdInsert.Parameters.AddWithValue("InsEstadual", InsEstadual)
            vCmdInsert.Parameters.AddWithValue("Nome", Nome)
            vCmdInsert.Parameters.AddWithValue("endereco", endereco)
            vCmdInsert.Parameters.AddWithValue("bairro", bairro)
            vCmdInsert.Parameters.AddWithValue("cidade", cidade)
            vCmdInsert.Parameters.AddWithValue("cep", cep)
            vCmdInsert.Parameters.AddWithValue("uf", uf)
            vCmdInsert.Parameters.AddWithValue("telefone1", telefone1)
            vCmdInsert.Parameters.AddWithValue("telefone2", telefone2)
            vCmdInsert.Parameters.AddWithValue("contato", contato)
            vCmdInsert.Parameters.AddWithValue("Agencia", agencia)
            vCmdInsert.Parameters.AddWithValue("ContaCorrente", contacorrente)
            vCmdInsert.Parameters.AddWithValue("Categoria", Categoria)
            vCmdInsert.Parameters.AddWithValue("Empresa", Empresa)
            vCmdInsert.Parameters.AddWithValue("IdAdmin", IdAdmin)
            ' ExecuteNonQuery sends the insert; constraint violations, truncation or conversion
            ' errors reported by the server surface here as exceptions.
            vCmdInsert.ExecuteNonQuery()
            ' Reached only when the insert completed without an exception.
            Return True

        Catch ex As Exception
        Finally
            ' Finally runs whether the Try returns or throws, so the connection opened above is
            ' closed and disposed before the caller gets control back.
            vSelect.Close()
            vSelect.Dispose()
            vSelect = Nothing

        End Try
    End Function
#End Region

#Region "Modulo de cadastro de Funcionario"
    ''' <summary>
    ''' Inserts one employee row into WelroRentbFuncionario. Every value, including datanascimento
    ''' and salario, is sent as a string, so any conversion to the column types is left to the
    ''' server; the sTATUS argument fills the Status column.
    ''' </summary>
    Public Function ModuloCadastroFuncionario(ByVal cpf As String, ByVal Rg As String,
                                             ByVal Nome As String, ByVal datanascimento As String,
                                             ByVal endereco As String, ByVal bairro As String, ByVal cidade As String,
                                             ByVal uf As String, ByVal telefone1 As String, ByVal telefone2 As String,
                                             ByVal setor As String, ByVal salario As String, ByVal sTATUS As String,
                                             ByVal empresa As String, ByVal IdAdmin As String)
        Dim vSelect As SqlConnection
        vSelect = New SqlConnection(dados)
        vSelect.Open()
        Try
            ' Fifteen columns and fifteen @names; adding a column means changing both lists and
            ' adding a matching parameter below.
            sql = "Insert INTO WelroRentbFuncionario(cpf,Rg,Nome,datanascimento,endereco,bairro,cidade,uf,telefone1,telefone2,setor,salario,Status,empresa,IdAdmin)" &
                   "values(@cpf,@Rg,@Nome,@datanascimento,@endereco,@bairro,@cidade,@uf,@telefone1,@telefone2,@setor,@salario,@Status,@empresa,@IdAdmin)"

            Dim vCmdInsert As New SqlCommand(sql, vSelect)
            '*************PARAMETROS******************************
            vCmdInsert.Parameters.AddWithValue("@cpf", cpf)
            vCmdInsert.Parameters.AddWithValue("@Rg", Rg)
            vCmdInsert.Parameters.AddWithValue("@Nome", Nome)
            vCmdInsert.Parameters.AddWithValue("@datanascimento", datanascimento)
            vCmdInsert.Parameters.AddWithValue("@endereco", endereco)
            vCmdInsert.Parameters.AddWithValue("@bairro", bairro)
            vCmdInsert.Parameters.AddWithValue("@cidade", cidade)
            vCmdInsert.Parameters.AddWithValue("@uf", uf)
            vCmdInsert.Parameters.AddWithValue("@telefone1", telefone1)
            vCmdInsert.Parameters.AddWithValue("@telefone2", telefone2)
            vCmdInsert.Parameters.AddWithValue("@setor", setor)
            vCmdInsert.Parameters.AddWithValue("@salario", salario)
            vCmdInsert.Parameters.AddWithValue("@Status", sTATUS)
            vCmdInsert.Parameters.AddWithValue("@empresa", empresa)
            vCmdInsert.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            ' A failed insert throws here, and Return True below is then skipped.
            vCmdInsert.ExecuteNonQuery()
            Return True
        Catch ex As Exception
        Finally
            ' Closes the connection on both the success path and the exception path.
            vSelect.Close()
            vSelect.Dispose()
            vSelect = Nothing

        End Try
    End Function
#End Region

#Region "Modulo de cadastro Setor do funcionario"
    ''' <summary>
    ''' Inserts a sector name paired with a salary into WelroRentbSetorFuncionario.
    ''' CarregaSetorFuncionario reads these rows back for the same IdAdmin.
    ''' </summary>
    Public Function ModuloCadastroSetorFuncionario(ByVal NomeSetor As String,
                                             ByVal Salario As String, ByVal empresa As String, ByVal IdAdmin As String)
        Dim vSelect As SqlConnection
        vSelect = New SqlConnection(dados)
        vSelect.Open()
        Try
            ' Four columns bound to four parameters, all sent as text, including Salario.
            sql = "Insert INTO WelroRentbSetorFuncionario(NomeSetor,Salario,empresa,IdAdmin)" &
                   "values(@NomeSetor,@Salario,@empresa,@IdAdmin)"

            Dim vCmdInsert As New SqlCommand(sql, vSelect)
            '*************PARAMETROS******************************
            vCmdInsert.Parameters.AddWithValue("@NomeSetor", NomeSetor)
            vCmdInsert.Parameters.AddWithValue("@Salario", Salario)
            vCmdInsert.Parameters.AddWithValue("@empresa", empresa)
            vCmdInsert.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            vCmdInsert.ExecuteNonQuery()
            ' True means the row was written.
            Return True
        Catch ex As Exception
        Finally
            ' Connection cleanup shared with the other methods in this class.
            vSelect.Close()
            vSelect.Dispose()
            vSelect = Nothing

        End Try
    End Function

    ''' <summary>
    ''' Loads every sector row stored for one IdAdmin into a new typed dsSetorFuncionario dataset
    ''' and returns it to the caller.
    ''' </summary>
    Public Function CarregaSetorFuncionario(ByVal IdAdmin As String) As dsSetorFuncionario
        Dim CarregaSetores As New dsSetorFuncionario
        Dim vSelect As SqlConnection
        vSelect = New SqlConnection(dados)
        vSelect.Open()
        Try
            ' SELECT * maps columns to the typed table by name, so a column added to the database
            ' table only appears here if the dataset defines it.
            sql = "SELECT * FROM WelroRentbSetorFuncionario WHERE IdAdmin=@IdAdmin"
            Dim vConsulta As New SqlCommand(sql, vSelect)
            vConsulta.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            ' Because the command's connection is already open, the adapter uses it as is and
            ' leaves it open; the Finally block closes it.
            Dim ad As New SqlDataAdapter(vConsulta)
            ' Fill appends rows to the dataset's WelroRenTbSetorFuncionario table. When no row has
            ' this IdAdmin, the table stays empty and the empty dataset is still returned.
            ad.Fill(CarregaSetores.WelroRenTbSetorFuncionario)
            Return CarregaSetores
        Catch ex As Exception
        Finally
            ' Closing here after Fill does not affect the returned dataset, which holds its own
            ' copy of the rows.
            vSelect.Close()
            vSelect.Dispose()
            vSelect = Nothing
        End Try
    End Function
#End Region

#Region "Modulo de cadastro de Tipo de Pamento tabela"
    ''' <summary>
    ''' Inserts a payment type (nome plus a carencia value, both as text) into WelroRentbPagamento
    ''' for an empresa and IdAdmin.
    ''' </summary>
    Public Function ModuloCadastroTipodePamento(ByVal nome As String,
                                           ByVal Carencia As String,
                                           ByVal Empresa As String, ByVal IdAdmin As String)

        Dim vSelect As SqlConnection
        vSelect = New SqlConnection(dados)
        vSelect.Open()
        Try
            ' Column and parameter order must stay aligned: nome, carencia, empresa, IdAdmin.
            sql = "Insert INTO WelroRentbPagamento(nome,carencia,empresa,IdAdmin)" &
                   "values(@nome,@carencia,@empresa,@IdAdmin)"

            Dim vCmdInsert As New SqlCommand(sql, vSelect)
            '*************PARAMETROS******************************
            vCmdInsert.Parameters.AddWithValue("@nome", nome)
            vCmdInsert.Parameters.AddWithValue("@carencia", Carencia)
            vCmdInsert.Parameters.AddWithValue("@empresa", Empresa)
            vCmdInsert.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            vCmdInsert.ExecuteNonQuery()
            ' The success path leaves the function here, before the Finally cleanup finishes.
            Return True

        Catch ex As Exception
        Finally
            ' Runs before either Return value reaches the caller.
            vSelect.Close()
            vSelect.Dispose()
            vSelect = Nothing
        End Try

        ' Reached only when the Try exits through the Catch, because the success path already
        ' returned True inside the Try; the caller gets an explicit False when the insert fails.
        Return False
    End Function
#End Region

#Region "Modulo de cadastro de Categoria de Produtos por nome"
    ''' <summary>
    ''' Inserts a product category name into WelroRentbCategoriaProduto for one empresa and IdAdmin;
    ''' categories are later changed by ModuloAlteraCategoriaProdutos through their IdNumero.
    ''' </summary>
    Public Function ModuloCadastrodeCategoriaProdutos(ByVal CategoriaProduto As String,
                                           ByVal Empresa As String, ByVal IdAdmin As String)

        Dim vSelect As SqlConnection
        vSelect = New SqlConnection(dados)
        vSelect.Open()
        Try
            ' Only three columns are written; Site is not part of the insert and is set later by
            ' the update method.
            sql = "Insert INTO WelroRentbCategoriaProduto(CategoriaProduto,Empresa,IdAdmin)" &
                   "values(@CategoriaProduto,@Empresa,@IdAdmin)"

            Dim vCmdInsert As New SqlCommand(sql, vSelect)
            '*************PARAMETROS******************************
            vCmdInsert.Parameters.AddWithValue("@CategoriaProduto", CategoriaProduto)
            vCmdInsert.Parameters.AddWithValue("@Empresa", Empresa)
            ' No @ prefix here, while the two names above have one; both forms bind the same way
            ' in SqlClient.
            vCmdInsert.Parameters.AddWithValue("IdAdmin", IdAdmin)
            vCmdInsert.ExecuteNonQuery()
            Return True
        Catch ex As Exception
        Finally
            ' Connection cleanup as in the other methods.
            vSelect.Close()
            vSelect.Dispose()
            vSelect = Nothing
        End Try
    End Function
#End Region

#Region "Modulo de altera Categoria de Produtos por nome"
    ''' <summary>
    ''' Renames a category and sets its Empresa and Site, but only on the row whose IdNumero matches
    ''' and that also belongs to the given IdAdmin.
    ''' </summary>
    Public Function ModuloAlteraCategoriaProdutos(ByVal CategoriaProduto As String,
                                           ByVal Empresa As String, ByVal IdAdmin As String,
                                                  ByVal Site As String, ByVal IdNumero As Integer)

        Dim vSelect As SqlConnection
        vSelect = New SqlConnection(dados)
        vSelect.Open()
        Try
            ' Both WHERE conditions must hold. When no row matches, ExecuteNonQuery affects zero
            ' rows and the method still returns True, because the affected-row count is not
            ' checked. Example: IdNumero 5 stored under another IdAdmin is left unchanged and True
            ' is returned.
            sql = "Update WelroRentbCategoriaProduto set CategoriaProduto=@CategoriaProduto,Empresa=@Empresa,Site=@Site where IdNumero=@IdNumero and IdAdmin=@IdAdmin"

            Dim vCmdInsert As New SqlCommand(sql, vSelect)
            '*************PARAMETROS******************************
            vCmdInsert.Parameters.AddWithValue("@CategoriaProduto", CategoriaProduto)
            vCmdInsert.Parameters.AddWithValue("@Empresa", Empresa)
            vCmdInsert.Parameters.AddWithValue("Site", Site)
            vCmdInsert.Parameters.AddWithValue("IdAdmin", IdAdmin)
            ' IdNumero is an Integer, so AddWithValue binds it as an int parameter instead of
            ' text.
            vCmdInsert.Parameters.AddWithValue("IdNumero", IdNumero)
            vCmdInsert.ExecuteNonQuery()
            ' True here means the statement ran, not that a row changed.
            Return True
        Catch ex As Exception
        Finally
            vSelect.Close()
            vSelect.Dispose()
            vSelect = Nothing
        End Try
    End Function
#End Region

#Region "Modulo de altera Grade numero de por nome/tamanho de roupas por exemplo:antes(36,37,38, SAPATOS DE AGORA P/M/G)"
    ''' <summary>
    ''' Changes the size label (Numero) and Empresa of one grade row, such as a shoe size "38" or a
    ''' clothing size "M" as the region title describes, matched by IdNumero and IdAdmin.
    ''' </summary>
    Public Function ModuloAlteraGradeProdutos(ByVal Numero As String,
                                           ByVal Empresa As String, ByVal IdAdmin As String, ByVal IdNumero As Integer)

        Dim vSelect As SqlConnection
        vSelect = New SqlConnection(dados)
        vSelect.Open()
        Try
            ' As with the category update, a pair of IdNumero and IdAdmin that matches no row
            ' changes nothing and still lets the method return True.
            sql = "Update WelroRentbGradeNumeroProdutos set Numero=@Numero,Empresa=@Empresa where IdNumero=@IdNumero and IdAdmin=@IdAdmin"

            Dim vCmdInsert As New SqlCommand(sql, vSelect)
            '*************PARAMETROS******************************
            vCmdInsert.Parameters.AddWithValue("@Numero", Numero)
            vCmdInsert.Parameters.AddWithValue("@Empresa", Empresa)
            ' IdNumero is bound as an int from the Integer argument; Numero stays text, so labels
            ' like "M" and "38" are both accepted.
            vCmdInsert.Parameters.AddWithValue("IdNumero", IdNumero)
            vCmdInsert.Parameters.AddWithValue("IdAdmin", IdAdmin)
            vCmdInsert.ExecuteNonQuery()
            Return True
        Catch ex As Exception
        Finally
            ' Connection cleanup as in the other methods.
            vSelect.Close()
            vSelect.Dispose()
            vSelect = Nothing
        End Try
    End Function
#End Region

#Region "Modulo de cadastro de Categoria de Produtos por nome/tamanho de roupas"
    ''' <summary>
    ''' Adds a new size-grade label to WelroRentbGradeNumeroProdutos; ModuloAlteraGradeProdutos
    ''' later edits these rows by IdNumero.
    ''' </summary>
    Public Function CadastrodeCategoriaGrade(ByVal Numero As String,
                                           ByVal Empresa As String, ByVal IdAdmin As String)

        Dim vSelect As SqlConnection
        vSelect = New SqlConnection(dados)
        vSelect.Open()
        Try
            ' Single-line insert with three columns; no duplicate check is made, so the same
            ' Numero can be inserted more than once unless the table forbids it.
            sql = "Insert INTO WelroRentbGradeNumeroProdutos(Numero,Empresa,IdAdmin)values(@Numero,@Empresa,@IdAdmin)"

            Dim vCmdInsert As New SqlCommand(sql, vSelect)
            '*************PARAMETROS******************************
            vCmdInsert.Parameters.AddWithValue("@Numero", Numero)
            vCmdInsert.Parameters.AddWithValue("@Empresa", Empresa)
            vCmdInsert.Parameters.AddWithValue("IdAdmin", IdAdmin)
            vCmdInsert.ExecuteNonQuery()
            Return True
        Catch ex As Exception
        Finally
            ' Closes the connection on both paths.
            vSelect.Close()
            vSelect.Dispose()
            vSelect = Nothing
        End Try
    End Function
#End Region

#Region "Modulo de cadastro de Produtos sem pesquisa"
    ''' <summary>
    ''' Inserts one stock product with a photo into WelroRentbNomeProduto. Prices, margins, stock
    ''' quantity, total value and date all arrive as strings already computed by the caller; nothing
    ''' is calculated here. Callers can run ModuloCadastroEstoqueInicialVerificaexistenciaProduto
    ''' first to learn whether the barcode is already registered.
    ''' </summary>
    Public Function ModuloCadastraEstoque(ByVal Produto As String, ByVal CodigoBarras As String,
                                          ByVal descricao As String, ByVal fornecedor As String,
                                          ByVal Categoria As String, ByVal EstoqueInicial As String,
                                          ByVal PrecoCusto As String, ByVal PrecoVenda As String,
                                          ByVal PrecoPromocao As String, ByVal Empresa As String,
                                          ByVal ValorTotalEstoque As String,
                                          ByVal MargemLucroVenda As String, ByVal MargemLucroPromocao As String,
                                          ByVal data As String, ByVal imagem As String, ByVal foto As Byte(),
                                          ByVal IdAdmin As String)

        Dim vSelect As SqlConnection
        vSelect = New SqlConnection(dados)
        vSelect.Open()
        Try
            ' Seventeen columns including foto; this list and the parameter list below must stay
            ' in step.
            sql = "Insert INTO WelroRentbNomeProduto(Produto,CodigoBarras,descricao,fornecedor,Categoria,EstoqueInicial,PrecoCusto,PrecoVenda,PrecoPromocao,Empresa,ValorTotalEstoque,MargemLucroVenda,MargemLucroPromocao,data,imagem,foto,IdAdmin)" &
                    "values(@Produto,@CodigoBarras,@descricao,@fornecedor,@Categoria,@EstoqueInicial,@PrecoCusto,@PrecoVenda,@PrecoPromocao,@Empresa,@ValorTotalEstoque,@MargemLucroVenda,@MargemLucroPromocao,@data,@imagem,@foto,@IdAdmin)"

            Dim vCmdInsert As New SqlCommand(sql, vSelect)
            '*************PARAMETROS******************************
            vCmdInsert.Parameters.AddWithValue("Produto", Produto)
            vCmdInsert.Parameters.AddWithValue("CodigoBarras", CodigoBarras)
            vCmdInsert.Parameters.AddWithValue("descricao", descricao)
            vCmdInsert.Parameters.AddWithValue("fornecedor", fornecedor)
            vCmdInsert.Parameters.AddWithValue("Categoria", Categoria)
            vCmdInsert.Parameters.AddWithValue("EstoqueInicial", EstoqueInicial)
            vCmdInsert.Parameters.AddWithValue("PrecoCusto", PrecoCusto)
            vCmdInsert.Parameters.AddWithValue("PrecoVenda", PrecoVenda)
            vCmdInsert.Parameters.AddWithValue("PrecoPromocao", PrecoPromocao)
            vCmdInsert.Parameters.AddWithValue("Empresa", Empresa)
            vCmdInsert.Parameters.AddWithValue("ValorTotalEstoque", ValorTotalEstoque)
            vCmdInsert.Parameters.AddWithValue("MargemLucroVenda", MargemLucroVenda)
            vCmdInsert.Parameters.AddWithValue("MargemLucroPromocao", MargemLucroPromocao)
            ' data is passed as text, so the server converts it to the column's type if that type
            ' is not a string.
            vCmdInsert.Parameters.AddWithValue("data", data)

            vCmdInsert.Parameters.AddWithValue("imagem", imagem)
            ' foto is a Byte array, so AddWithValue binds it as a binary parameter, while imagem
            ' above is a separate text value.
            vCmdInsert.Parameters.AddWithValue("foto", foto)
            vCmdInsert.Parameters.AddWithValue("IdAdmin", IdAdmin)
            vCmdInsert.ExecuteNonQuery()
            Return True

        Catch ex As Exception
        Finally
            ' Connection cleanup as in the other methods.
            vSelect.Close()
            vSelect.Dispose()
            vSelect = Nothing
        End Try
    End Function
    ''' <summary>
    ''' Same insert as ModuloCadastraEstoque without the foto column, so the stored photo is left to
    ''' whatever the table supplies for an omitted column.
    ''' </summary>
    Public Function ModuloCadastraEstoqueSemFoto(ByVal Produto As String, ByVal CodigoBarras As String,
                                          ByVal descricao As String, ByVal fornecedor As String,
                                          ByVal Categoria As String, ByVal EstoqueInicial As String,
                                          ByVal PrecoCusto As String, ByVal PrecoVenda As String,
                                          ByVal PrecoPromocao As String, ByVal Empresa As String,
                                          ByVal ValorTotalEstoque As String,
                                          ByVal MargemLucroVenda As String, ByVal MargemLucroPromocao As String,
                                          ByVal data As String, ByVal imagem As String, ByVal IdAdmin As String)

        Dim vSelect As SqlConnection
        vSelect = New SqlConnection(dados)
        vSelect.Open()
        Try
            ' Sixteen columns: the photo-bearing list minus foto.
            sql = "Insert INTO WelroRentbNomeProduto(Produto,CodigoBarras,descricao,fornecedor,Categoria,EstoqueInicial,PrecoCusto,PrecoVenda,PrecoPromocao,Empresa,ValorTotalEstoque,MargemLucroVenda,MargemLucroPromocao,data,imagem,IdAdmin)" &
                    "values(@Produto,@CodigoBarras,@descricao,@fornecedor,@Categoria,@EstoqueInicial,@PrecoCusto,@PrecoVenda,@PrecoPromocao,@Empresa,@ValorTotalEstoque,@MargemLucroVenda,@MargemLucroPromocao,@data,@imagem,@IdAdmin)"

            Dim vCmdInsert As New SqlCommand(sql, vSelect)
            '*************PARAMETROS******************************
            vCmdInsert.Parameters.AddWithValue("Produto", Produto)
            vCmdInsert.Parameters.AddWithValue("CodigoBarras", CodigoBarras)
            vCmdInsert.Parameters.AddWithValue("descricao", descricao)
            vCmdInsert.Parameters.AddWithValue("fornecedor", fornecedor)
            vCmdInsert.Parameters.AddWithValue("Categoria", Categoria)
            vCmdInsert.Parameters.AddWithValue("EstoqueInicial", EstoqueInicial)
            vCmdInsert.Parameters.AddWithValue("PrecoCusto", PrecoCusto)
            vCmdInsert.Parameters.AddWithValue("PrecoVenda", PrecoVenda)
            vCmdInsert.Parameters.AddWithValue("PrecoPromocao", PrecoPromocao)
            vCmdInsert.Parameters.AddWithValue("Empresa", Empresa)
            vCmdInsert.Parameters.AddWithValue("ValorTotalEstoque", ValorTotalEstoque)
            vCmdInsert.Parameters.AddWithValue("MargemLucroVenda", MargemLucroVenda)
            vCmdInsert.Parameters.AddWithValue("MargemLucroPromocao", MargemLucroPromocao)
            vCmdInsert.Parameters.AddWithValue("data", data)
            vCmdInsert.Parameters.AddWithValue("imagem", imagem)
            vCmdInsert.Parameters.AddWithValue("IdAdmin", IdAdmin)
            ' A server-side error on any column raises here, and True is not returned.
            vCmdInsert.ExecuteNonQuery()
            Return True

        Catch ex As Exception
        Finally
            ' Connection cleanup as in the other methods.
            vSelect.Close()
            vSelect.Dispose()
            vSelect = Nothing
        End Try
    End Function
#End Region

#Region "Modulo de cadastro de Produtos MULTI-CADASTRO"
    ''' <summary>
    ''' Product insert used by the multi-registration flow. It also writes Status, destaque, peso,
    ''' grade and notafiscal. EstoqueInicial is a Decimal here, so it is bound as a decimal
    ''' parameter instead of text. The Status written here is what
    ''' ModuloCadastroEstoqueInicialVerificaexistenciaProdutoMULTICADASTRO compares against 'Sim'.
    ''' </summary>
    Public Function ModuloCadastraEstoqueMULTICADASTRO(ByVal Produto As String, ByVal CodigoBarras As String,
                                          ByVal descricao As String, ByVal fornecedor As String,
                                          ByVal Categoria As String, ByVal EstoqueInicial As Decimal,
                                          ByVal PrecoCusto As String, ByVal PrecoVenda As String,
                                          ByVal PrecoPromocao As String, ByVal Empresa As String,
                                          ByVal ValorTotalEstoque As String,
                                          ByVal MargemLucroVenda As String, ByVal MargemLucroPromocao As String,
                                          ByVal data As String, ByVal LOJA As String, ByVal Status As String, ByVal imagem As String,
                                          ByVal foto As Byte(), ByVal IdAdmin As String, ByVal destaque As String, ByVal peso As String,
                                          ByVal grade As String, ByVal notafiscal As String)

        Dim vSelect As SqlConnection
        vSelect = New SqlConnection(dados)
        vSelect.Open()
        Try
            ' Twenty-two columns matched one for one by the twenty-two parameters added below.
            sql = "Insert INTO WelroRentbNomeProduto(Produto,CodigoBarras,descricao,fornecedor,Categoria,EstoqueInicial,PrecoCusto,PrecoVenda,PrecoPromocao,Empresa,ValorTotalEstoque,MargemLucroVenda,MargemLucroPromocao,data,Status,imagem,foto,IdAdmin,destaque,peso,grade,notafiscal)" &
                    "values(@Produto,@CodigoBarras,@descricao,@fornecedor,@Categoria,@EstoqueInicial,@PrecoCusto,@PrecoVenda,@PrecoPromocao,@Empresa,@ValorTotalEstoque,@MargemLucroVenda,@MargemLucroPromocao,@data,@Status,@imagem,@foto,@IdAdmin,@destaque,@peso,@grade,@notafiscal)"

            Dim vCmdInsert As New SqlCommand(sql, vSelect)
            '*************PARAMETROS******************************
            vCmdInsert.Parameters.AddWithValue("@Produto", Produto)
            vCmdInsert.Parameters.AddWithValue("@CodigoBarras", CodigoBarras)
            vCmdInsert.Parameters.AddWithValue("@descricao", descricao)
            vCmdInsert.Parameters.AddWithValue("@fornecedor", fornecedor)
            vCmdInsert.Parameters.AddWithValue("@Categoria", Categoria)
            vCmdInsert.Parameters.AddWithValue("@EstoqueInicial", EstoqueInicial)
            vCmdInsert.Parameters.AddWithValue("@PrecoCusto", PrecoCusto)
            vCmdInsert.Parameters.AddWithValue("@PrecoVenda", PrecoVenda)
            vCmdInsert.Parameters.AddWithValue("@PrecoPromocao", PrecoPromocao)
            vCmdInsert.Parameters.AddWithValue("@Empresa", Empresa)
            vCmdInsert.Parameters.AddWithValue("@ValorTotalEstoque", ValorTotalEstoque)
            vCmdInsert.Parameters.AddWithValue("@MargemLucroVenda", MargemLucroVenda)
            vCmdInsert.Parameters.AddWithValue("@MargemLucroPromocao", MargemLucroPromocao)
            vCmdInsert.Parameters.AddWithValue("@data", data)
            vCmdInsert.Parameters.AddWithValue("@Status", Status)
            vCmdInsert.Parameters.AddWithValue("@Imagem", imagem)
            ' The photo bytes are bound as binary, as in ModuloCadastraEstoque.
            vCmdInsert.Parameters.AddWithValue("@foto", foto)
            vCmdInsert.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            vCmdInsert.Parameters.AddWithValue("@destaque", destaque)
            vCmdInsert.Parameters.AddWithValue("@peso", peso)
            vCmdInsert.Parameters.AddWithValue("@grade", grade)
            vCmdInsert.Parameters.AddWithValue("@notafiscal", notafiscal)
            vCmdInsert.ExecuteNonQuery()
            ' True once the row has been inserted.
            Return True

        Catch ex As Exception
        Finally
            ' Connection cleanup as in the other methods.
            vSelect.Close()
            vSelect.Dispose()
            vSelect = Nothing
        End Try
    End Function
    ''' <summary>
    ''' Multi-registration insert without the foto column; otherwise identical to
    ''' ModuloCadastraEstoqueMULTICADASTRO, including the Decimal EstoqueInicial.
    ''' </summary>
    Public Function ModuloCadastraEstoqueMULTICADASTROsemFoto(ByVal Produto As String, ByVal CodigoBarras As String,
                                                    ByVal descricao As String, ByVal fornecedor As String,
                                          ByVal Categoria As String, ByVal EstoqueInicial As Decimal,
                                          ByVal PrecoCusto As String, ByVal PrecoVenda As String,
                                          ByVal PrecoPromocao As String, ByVal Empresa As String,
                                          ByVal ValorTotalEstoque As String,
                                     ByVal MargemLucroVenda As String, ByVal MargemLucroPromocao As String,
                                          ByVal data As String, ByVal LOJA As String, ByVal Status As String, ByVal imagem As String,
                                        ByVal IdAdmin As String, ByVal destaque As String, ByVal peso As String,
                                          ByVal grade As String, ByVal notafiscal As String)

        Dim vSelect As SqlConnection
        vSelect = New SqlConnection(dados)
        vSelect.Open()
        Try
            ' Twenty-one columns: the multi-registration list minus foto.
            sql = "Insert INTO WelroRentbNomeProduto(Produto,CodigoBarras,descricao,fornecedor,Categoria,EstoqueInicial,PrecoCusto,PrecoVenda,PrecoPromocao,Empresa,ValorTotalEstoque,MargemLucroVenda,MargemLucroPromocao,data,Status,imagem,IdAdmin,destaque,peso,grade,notafiscal)" &
                    "values(@Produto,@CodigoBarras,@descricao,@fornecedor,@Categoria,@EstoqueInicial,@PrecoCusto,@PrecoVenda,@PrecoPromocao,@Empresa,@ValorTotalEstoque,@MargemLucroVenda,@MargemLucroPromocao,@data,@Status,@imagem,@IdAdmin,@destaque,@peso,@grade,@notafiscal)"

            Dim vCmdInsert As New SqlCommand(sql, vSelect)
            '*************PARAMETROS******************************
            vCmdInsert.Parameters.AddWithValue("@Produto", Produto)
            vCmdInsert.Parameters.AddWithValue("@CodigoBarras", CodigoBarras)
            vCmdInsert.Parameters.AddWithValue("@descricao", descricao)
            vCmdInsert.Parameters.AddWithValue("@fornecedor", fornecedor)
            vCmdInsert.Parameters.AddWithValue("@Categoria", Categoria)
            vCmdInsert.Parameters.AddWithValue("@EstoqueInicial", EstoqueInicial)
            vCmdInsert.Parameters.AddWithValue("@PrecoCusto", PrecoCusto)
            vCmdInsert.Parameters.AddWithValue("@PrecoVenda", PrecoVenda)
            vCmdInsert.Parameters.AddWithValue("@PrecoPromocao", PrecoPromocao)
            vCmdInsert.Parameters.AddWithValue("@Empresa", Empresa)
            vCmdInsert.Parameters.AddWithValue("@ValorTotalEstoque", ValorTotalEstoque)
            vCmdInsert.Parameters.AddWithValue("@MargemLucroVenda", MargemLucroVenda)
            vCmdInsert.Parameters.AddWithValue("@MargemLucroPromocao", MargemLucroPromocao)
            vCmdInsert.Parameters.AddWithValue("@data", data)
            vCmdInsert.Parameters.AddWithValue("@Status", Status)
            vCmdInsert.Parameters.AddWithValue("@Imagem", imagem)
            vCmdInsert.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            vCmdInsert.Parameters.AddWithValue("@destaque", destaque)
            vCmdInsert.Parameters.AddWithValue("@peso", peso)
            vCmdInsert.Parameters.AddWithValue("@grade", grade)
            vCmdInsert.Parameters.AddWithValue("@notafiscal", notafiscal)
            ' Errors raised by the server stop execution here, before Return True.
            vCmdInsert.ExecuteNonQuery()
            Return True
        Catch ex As Exception
        Finally
            ' Connection cleanup as in the other methods.
            vSelect.Close()
            vSelect.Dispose()
            vSelect = Nothing
        End Try
    End Function
#End Region

#Region "Condição lista de codigo de produtos"
    'VERIFICA SE EXISTE UM PRODUTO CADASTRADO PELO NOME E QUANTIDADE EM UMA DETERMINADA LOJA
    Public Function ModuloCadastroEstoqueInicialVerificaexistenciaProduto(ByVal Produto As String, ByVal CodigoBarras As String, ByVal empresa As String, ByVal IdAdmin As String) As Boolean
        ' Returns False when a product row with the same barcode already exists for this empresa
        ' and IdAdmin, and True when none does.
        Dim vSelect As SqlConnection
        vSelect = New SqlConnection(dados)
        vSelect.Open()
        Try
            ' The WHERE clause matches on CodigoBarras, empresa and IdAdmin only; the product name
            ' plays no part in the match.
            sql = "Select * From WelroRentbNomeProduto where " &
                " CodigoBarras=@CodigoBarras and empresa=@empresa and IdAdmin=@IdAdmin"
            Dim vCmdConsulta As New SqlCommand(sql, vSelect)
            '*************PARAMETROS******************************
            vCmdConsulta.Parameters.AddWithValue("@Produto", Produto)
            vCmdConsulta.Parameters.AddWithValue("@CodigoBarras", CodigoBarras)
            vCmdConsulta.Parameters.AddWithValue("@empresa", empresa)
            vCmdConsulta.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            ' The reader stays on the open connection; closing the connection in Finally also
            ' closes the reader.
            Dim dr = vCmdConsulta.ExecuteReader()
            ' Only the first matching row is read. Its values go into the global gVerifica fields
            ' so the caller can show which product already holds the barcode.
            If dr.Read Then
                gVerificaProduto = dr("Produto")
                gVerificaCodigoBarras = dr("CodigoBarras")
                gVerificaEmpresa = dr("Empresa")

                ' False means a match was found. Example: barcode "789" already stored for empresa
                ' "A" returns False with gVerificaCodigoBarras set to "789", while the same
                ' barcode for empresa "B" returns True.
                Return False
            End If
            ' No match. The gVerifica fields are not cleared on this path, so they still hold
            ' values from an earlier call.
            Return True
        Catch ex As Exception
        Finally
            ' Closing the connection here also ends the reader opened above.
            vSelect.Close()
            vSelect.Dispose()
            vSelect = Nothing
        End Try
    End Function
    ''' <summary>
    ''' Same check as ModuloCadastroEstoqueInicialVerificaexistenciaProduto, but only rows whose
    ''' Status is 'Sim' count as existing.
    ''' </summary>
    Public Function ModuloCadastroEstoqueInicialVerificaexistenciaProdutoMULTICADASTRO(ByVal Produto As String, ByVal CodigoBarras As String, ByVal empresa As String, ByVal loja As String, ByVal IdAdmin As String) As Boolean
        Dim vSelect As SqlConnection
        vSelect = New SqlConnection(dados)
        vSelect.Open()
        Try
            ' A row with the same barcode, empresa and IdAdmin but any Status other than 'Sim'
            ' does not match, so the method returns True for it and the barcode can be registered
            ' again.
            sql = "Select * From WelroRentbNomeProduto where " &
                "CodigoBarras=@CodigoBarras and empresa=@empresa And Status='Sim' and IdAdmin=@IdAdmin"
            Dim vCmdConsulta As New SqlCommand(sql, vSelect)
            '*************PARAMETROS******************************
            vCmdConsulta.Parameters.AddWithValue("@Produto", Produto)
            vCmdConsulta.Parameters.AddWithValue("@CodigoBarras", CodigoBarras)
            vCmdConsulta.Parameters.AddWithValue("@empresa", empresa)
            vCmdConsulta.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim dr = vCmdConsulta.ExecuteReader()
            ' On a match, the first row's Produto, CodigoBarras and Empresa overwrite the shared
            ' gVerifica fields, the same fields the other check writes.
            If dr.Read Then
                gVerificaProduto = dr("Produto")
                gVerificaCodigoBarras = dr("CodigoBarras")
                gVerificaEmpresa = dr("Empresa")

                ' False tells the caller an active product with this barcode already exists.
                Return False
            End If
            ' True leaves the gVerifica fields as they were before this call.
            Return True
        Catch ex As Exception
        Finally
            ' Closes the connection and, with it, the reader.
            vSelect.Close()
            vSelect.Dispose()
            vSelect = Nothing
        End Try
    End Function
#End Region

End Class
