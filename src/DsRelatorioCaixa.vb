Partial Class DsRelatorioCaixa
    Partial Class TbSessaoMoviementoCaixaDataTable

    End Class

    Partial Class TbMovimentacaoCaixaAbertoDataTable

    End Class

End Class
