Partial Public Class DsBaixaContasPagar
End Class
