' Returned by Configuracoes ConsultaIDOrcamentoAberto, which only creates it: the id it reads goes to
' GIdSessaoOrcamento through a SqlDataReader.
Partial Public Class DsIDOrcamento
    Inherits Global.System.Data.DataSet
End Class
