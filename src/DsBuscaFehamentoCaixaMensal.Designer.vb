' Monthly register closings (Configuracoes TotalCaixaMensalCERTO).
' Filled only by Configuracoes through SqlDataAdapter.Fill, which adds the columns in SELECT order.
Partial Public Class DsBuscaFehamentoCaixaMensal
    Inherits Global.System.Data.DataSet

    Public Sub New()
        Me.Tables.Add(Me.WelroRenTbFechamentoCaixaMensal)
    End Sub

    Public ReadOnly Property WelroRenTbFechamentoCaixaMensal As New Global.System.Data.DataTable("WelroRenTbFechamentoCaixaMensal")
End Class
