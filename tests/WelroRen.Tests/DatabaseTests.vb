Imports System.Data.SqlClient
Imports WelroRen

''' <summary>The database stand-in as the program reaches it: Configuracoes, TableAdapters, errors, backup.</summary>
Public Class DatabaseTests
    Inherits ProgramTest

    <Fact>
    Public Sub CustomerInsertFindUpdate()
        Dim cr As New Configuracoes
        ' The insert returns True. The customer is written under tenant "91", and that tenant is
        ' used for every lookup below.
        Assert.True(cr.ModuloCadastrarCliente("12345678909", "1", "Silvana Prado", #3/15/1980#, "Rua A", "Centro", "Santos", "SP", "1", "2", "s@x.br", "", "11000000", "91"))
        ' Lowercase "silv" finds "Silvana Prado", so the search matches part of the name
        ' regardless of case.
        Dim found = cr.ModuloConsultaCliente("silv", "91").WelroRenTbCliente
        Assert.Equal(1, found.Rows.Count)
        Assert.Equal("Silvana Prado", found.Rows(0)("Nome"))
        Dim id = found.Rows(0)("IdNumero").ToString()
        ' The update takes the row's IdNumero as text, the birth date as a dd/MM/yyyy string and
        ' the tenant as an integer.
        Assert.True(cr.AlteraCliente(id, "12345678909", "1", "Silvana Souza", "15/03/1980", "Rua B", "Centro", "Santos", "SP", "1", "2", "s@x.br", "", "11000000", 91))
        Dim again = cr.ModuloConsultaCliente("Silvana S", "91").WelroRenTbCliente
        Assert.Equal("Rua B", again.Rows(0)("Endereco"))
    End Sub

    <Fact>
    Public Sub ReceivableBetweenDatesThenDeleted()
        Dim cr As New Configuracoes
        ' 10 May falls inside the 1–31 May range queried and 20 June outside it, so one row of 50
        ' comes back.
        cr.PlanoRecebimento(#5/10/2026#, "Venda", "Balcao", "Vendas", "Dinheiro", 50D, "Aberto", "1", "1", "92")
        cr.PlanoRecebimento(#6/20/2026#, "Venda", "Balcao", "Vendas", "Dinheiro", 70D, "Aberto", "1", "1", "92")
        Dim may = cr.BuscaContasaReceberPeriodo(#5/1/2026#, #5/31/2026#, "Balcao", "92").WelroRenTbReceber
        Assert.Equal(1, may.Rows.Count)
        Assert.Equal(50D, CDec(may.Rows(0)("Valor")))
        ' The row is deleted by IdNumero within the tenant, and the same query then returns no
        ' rows.
        cr.DeletaContasReceber(may.Rows(0)("IdNumero").ToString(), "92")
        Assert.Equal(0, cr.BuscaContasaReceberPeriodo(#5/1/2026#, #5/31/2026#, "Balcao", "92").WelroRenTbReceber.Rows.Count)
    End Sub

    <Fact>
    Public Sub AdapterFillAndManagerUpdateAll()
        Dim ds As New DataSet12
        Dim adapter As New DataSet12TableAdapters.TbBancoTableAdapter
        Dim manager As New DataSet12TableAdapters.TableAdapterManager With {.TbBancoTableAdapter = adapter}
        adapter.Fill(ds.TbBanco)
        ' Nothing in the first column leaves the id to the database, and UpdateAll turns the added
        ' row into an insert.
        ds.TbBanco.Rows.Add(Nothing, "Banco Teste", "999", "0001")
        manager.UpdateAll(ds)
        Dim read As New DataSet12
        adapter.FillBy(read.TbBanco, "Banco Teste")
        Assert.Equal("0001", read.TbBanco.Rows(0)("Agencia"))
        ' Changing a filled row and calling UpdateAll writes an update, which is then read back
        ' into the first dataset.
        read.TbBanco.Rows(0)("Agencia") = "0002"
        manager.UpdateAll(read)
        adapter.FillBy(ds.TbBanco, "Banco Teste")
        Assert.Equal("0002", ds.TbBanco.Rows(0)("Agencia"))
    End Sub

    <Fact>
    Public Sub BackupLeavesACopy()
        Dim copy = IO.Path.Combine(Environment.CurrentDirectory, "peldavioBackupSql.bak")
        ' Any earlier copy is removed first, so the size check applies to a file written by this
        ' call.
        If IO.File.Exists(copy) Then IO.File.Delete(copy)
        Assert.True(New Configuracoes().Backup())
        Assert.True(New IO.FileInfo(copy).Length > 0)
    End Sub

    <Fact>
    Public Sub BadStatementIsSqlException()
        Using cn As New SqlConnection(WelroRen.My.MySettings.Default.ConnectionString)
            cn.Open()
            Dim bad As New SqlCommand("SELECT * FROM NoSuchTable", cn)
            Assert.Throws(Of SqlException)(Sub() bad.ExecuteReader())
        End Using
    End Sub
End Class
