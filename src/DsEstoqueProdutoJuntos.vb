Partial Class DsEstoqueProdutoJuntos
    Partial Class VwEstoqueProdutosJuntosDataTable

    End Class

End Class
