' Register totals by date (Configuracoes TotalCaixaMensal, TotalCaixaMensalPORPERIODO).
' Filled only by Configuracoes through SqlDataAdapter.Fill, which adds the columns in SELECT order.
Partial Public Class DsFechamentoMensal
    Inherits Global.System.Data.DataSet

    Public Sub New()
        Me.Tables.Add(Me.WelroRenTbNomeCaixa)
    End Sub

    Public ReadOnly Property WelroRenTbNomeCaixa As New Global.System.Data.DataTable("WelroRenTbNomeCaixa")
End Class
