Imports System.Data.SqlClient

Partial Public Class Configuracoes

#Region "Prontuário pet"
    ''' <summary>
    ''' Vaccines of one pet of one owner, newest first: IdNumero, Data, Vacina, Dose.
    ''' </summary>
    Public Function CarregaVacinaPet(ByVal Pet As String, ByVal Propriedade As String, ByVal IdAdmin As String) As DsProntuarioPet
        Dim ds As New DsProntuarioPet
        ' The SELECT stops right after the table name because ListaProntuarioPet appends the WHERE
        ' and ORDER BY clauses.
        ListaProntuarioPet("SELECT IdNumero, Data, Vacina, Dose FROM WelroRentbVacinaPet", Pet, Propriedade, IdAdmin, ds.WelroRenTbVacinaPet)
        ' If the query fails after the connection opens, the error is swallowed and this still
        ' returns the DataSet with an empty vaccine table, so callers cannot tell a failure from a
        ' pet with no vaccines.
        Return ds
    End Function

    ''' <summary>
    ''' Record entries of one pet of one owner, newest first: IdNumero, Data, Prontuario.
    ''' </summary>
    Public Function CarregaProntuarioPet(ByVal Pet As String, ByVal Propriedade As String, ByVal IdAdmin As String) As DsProntuarioPet
        Dim ds As New DsProntuarioPet
        ListaProntuarioPet("SELECT IdNumero, Data, Prontuario FROM WelroRentbProntuarioPet", Pet, Propriedade, IdAdmin, ds.WelroRenTbProntuarioPet)
        Return ds
    End Function

    ''' <summary>
    ''' Prescriptions of one pet of one owner, newest first: IdNumero, Data, Prontuario, Medicacao.
    ''' </summary>
    Public Function CarregaReceituarioPet(ByVal Pet As String, ByVal Propriedade As String, ByVal IdAdmin As String) As DsProntuarioPet
        Dim ds As New DsProntuarioPet
        ' Each call builds a new DsProntuarioPet and fills only one of its three tables, so the
        ' other two stay empty.
        ListaProntuarioPet("SELECT IdNumero, Data, Prontuario, Medicacao FROM WelroRentbReceituarioPet", Pet, Propriedade, IdAdmin, ds.WelroRenTbReceituarioPet)
        Return ds
    End Function

    ''' <summary>
    ''' Shared by the three Carrega methods. Selecao supplies the columns and table, and this adds
    ''' the owner filter and ordering. It overwrites the class-level sql field and fills whatever
    ''' DataTable the caller passes in.
    ''' </summary>
    Private Sub ListaProntuarioPet(ByVal Selecao As String, ByVal Pet As String, ByVal Propriedade As String, ByVal IdAdmin As String, ByVal Tabela As DataTable)
        Dim cn As New SqlConnection(dados)
        ' Open sits before the Try, so a connection failure reaches the caller. Any later error is
        ' swallowed and leaves Tabela with whatever rows were already added.
        cn.Open()
        Try
            ' Rows on the same Data are ordered by IdNumero descending, so the order is fixed. For
            ' example, two entries on one day with IdNumero 7 and 9 come back as 9 and then 7.
            sql = Selecao & " WHERE IdAdmin=@IdAdmin and Pet=@Pet and Propriedade=@Propriedade ORDER BY Data DESC, IdNumero DESC"
            Dim cm As New SqlCommand(sql, cn)
            ' Parameters are bound by name, so the order they are added in does not have to match
            ' their order in the SQL.
            cm.Parameters.AddWithValue("@Pet", Pet)
            cm.Parameters.AddWithValue("@Propriedade", Propriedade)
            cm.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            Dim da As New SqlDataAdapter(cm)
            da.Fill(Tabela)
        Catch ex As Exception

        Finally
            cn.Close()
            cn.Dispose()
            cn = Nothing
        End Try
    End Sub
#End Region

#Region "Agenda veterinário"
    ''' <summary>
    ''' One appointment. Data is the day, Hora the day with the time of the appointment.
    ''' </summary>
    Public Function CadastraAgendaVeterinario(ByVal Data As Date, ByVal Cliente As String, ByVal Hora As Date, ByVal Atendente As String, ByVal Categoria As String,
                                              ByVal Pet As String, ByVal Raca As String, ByVal Descricao As String, ByVal IdAdmin As Integer) As Boolean
        ' A failed Open throws to the caller instead of returning False.
        Dim cn As New SqlConnection(dados)
        cn.Open()
        Try
            sql = "Insert INTO WelroRentbAgendaVeterinario(Data,Cliente,Hora,Atendente,Categoria,Pet,Raca,Descricao,IdAdmin)values(@Data,@Cliente,@Hora,@Atendente,@Categoria,@Pet,@Raca,@Descricao,@IdAdmin)"
            Dim cm As New SqlCommand(sql, cn)
            cm.Parameters.AddWithValue("@Data", Data)
            cm.Parameters.AddWithValue("@Cliente", Cliente)
            cm.Parameters.AddWithValue("@Hora", Hora)
            cm.Parameters.AddWithValue("@Atendente", Atendente)
            cm.Parameters.AddWithValue("@Categoria", Categoria)
            cm.Parameters.AddWithValue("@Pet", Pet)
            cm.Parameters.AddWithValue("@Raca", Raca)
            cm.Parameters.AddWithValue("@Descricao", Descricao)
            cm.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            cm.ExecuteNonQuery()
            ' True is returned only after the insert runs. If an exception is swallowed, the
            ' function ends without a Return and the Boolean result defaults to False.
            Return True
        Catch ex As Exception

        Finally
            cn.Close()
            cn.Dispose()
            cn = Nothing
        End Try
    End Function

#End Region

#Region "Plano de contas"
    Public Function DeletaPlanoContas(ByVal IdNumero As String, ByVal IdAdmin As String) As Boolean
        Dim cn As New SqlConnection(dados)
        cn.Open()
        Try
            ' IdAdmin in the WHERE clause limits the delete to this admin's rows.
            sql = "delete from WelroRentbPlanodeContas where IdNumero=@IdNumero and IdAdmin=@IdAdmin"
            Dim cm As New SqlCommand(sql, cn)
            cm.Parameters.AddWithValue("@IdNumero", IdNumero)
            cm.Parameters.AddWithValue("@IdAdmin", IdAdmin)
            cm.ExecuteNonQuery()
            ' This returns True even when no row matched, because the affected-row count from
            ' ExecuteNonQuery is ignored.
            Return True
        Catch ex As Exception

        Finally
            cn.Close()
            cn.Dispose()
            cn = Nothing
        End Try
    End Function
#End Region

End Class

' Pet record lists: vaccines, record entries and prescriptions (CarregaVacinaPet, CarregaProntuarioPet,
' CarregaReceituarioPet); each method fills one table.
' Filled only by Configuracoes through SqlDataAdapter.Fill, which adds the columns in SELECT order.
Partial Public Class DsProntuarioPet
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' The property initializers have already created the three tables before this body runs.
    ''' Adding them here gives them their owning DataSet.
    ''' </summary>
    Public Sub New()
        Me.Tables.Add(Me.WelroRenTbVacinaPet)
        Me.Tables.Add(Me.WelroRenTbProntuarioPet)
        Me.Tables.Add(Me.WelroRenTbReceituarioPet)
    End Sub

    ''' <summary>
    ''' ReadOnly stops the table reference from being replaced, but the table's rows and columns can
    ''' still be changed.
    ''' </summary>
    Public ReadOnly Property WelroRenTbVacinaPet As New Global.System.Data.DataTable("WelroRenTbVacinaPet")
    Public ReadOnly Property WelroRenTbProntuarioPet As New Global.System.Data.DataTable("WelroRenTbProntuarioPet")
    Public ReadOnly Property WelroRenTbReceituarioPet As New Global.System.Data.DataTable("WelroRenTbReceituarioPet")
End Class
