Imports System.Data.SqlClient
Partial Public Class Configuracoes

#Region "Historico venda cliente da sessao (balcão)"
    ''' <summary>
    ''' When a counter sale is finished, its history rows (written item by item) take the customer
    ''' and the payment type the sale was closed with.
    ''' </summary>
    Function AtualizaHistoricoVendaCliente(ByVal Sessao As String, ByVal Cliente As String, ByVal TipoPagamento As String, ByVal IdAdmin As String)
        Dim conn As New SqlConnection(dados)
        conn.Open()
        Try
            sql = "Update WelroRentbHistoricoVendaCliente set Cliente=@Cliente, TipoPagamento=@TipoPagamento where Sessao=@Sessao and IdAdmin=@IdAdmin"
            Dim cmd As New SqlCommand(sql, conn)
            cmd.Parameters.AddWithValue("@Cliente", Cliente)
            cmd.Parameters.AddWithValue("@TipoPagamento", TipoPagamento)
            cmd.Parameters.AddWithValue("@Sessao", Sessao)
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

    ''' <summary>
    ''' Removes the history row of one cancelled counter item: only one row of that sale session with
    ''' the same barcode and quantity, so an identical item of the same sale keeps its row.
    ''' </summary>
    Function DeletaHistoricoVendaClienteSessao(ByVal Sessao As String, ByVal CodigoBarras As String, ByVal Quantidade As String, ByVal IdAdmin As String) As Boolean
        Dim conn As New SqlConnection(dados)
        conn.Open()
        Try
            sql = "delete from WelroRentbHistoricoVendaCliente where IdNumero=(select MIN(IdNumero) from WelroRentbHistoricoVendaCliente " &
                "where Sessao=@Sessao and CodigoBarras=@CodigoBarras and Quantidade=@Quantidade and IdAdmin=@IdAdmin)"
            Dim cmd As New SqlCommand(sql, conn)
            cmd.Parameters.AddWithValue("@Sessao", Sessao)
            cmd.Parameters.AddWithValue("@CodigoBarras", CodigoBarras)
            cmd.Parameters.AddWithValue("@Quantidade", Quantidade)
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

End Class
