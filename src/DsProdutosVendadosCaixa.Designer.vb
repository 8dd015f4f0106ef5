' Products sold in one day's register (FrmCaixaGeral, through
' DsProdutosVendadosCaixaTableAdapters.VwProdutosVendidosnoCaixaTableAdapter). Only a report reads it;
' the adapter's SqlDataAdapter.Fill adds the columns in SELECT order.
Partial Public Class DsProdutosVendadosCaixa
    Inherits Global.System.Data.DataSet

    Public Sub New()
        Me.Tables.Add(Me.VwProdutosVendidosnoCaixa)
    End Sub

    Public ReadOnly Property VwProdutosVendidosnoCaixa As New VwProdutosVendidosnoCaixaDataTable

    Public Class VwProdutosVendidosnoCaixaDataTable
        Inherits Global.System.Data.DataTable
        Public Sub New()
            MyBase.New("VwProdutosVendidosnoCaixa")
        End Sub
    End Class
End Class
