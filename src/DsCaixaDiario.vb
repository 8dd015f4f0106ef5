Partial Class DsCaixaDiario
End Class
