Partial Public Class DsPagar
    Partial Class TbContasPagarDataTable

    End Class
End Class
