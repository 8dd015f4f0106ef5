-- Older object names that the TableAdapters still use, pointing at the same data the Configuracoes
-- methods reach under the WelroRen names.
CREATE SYNONYM [dbo].[TbUser] FOR [dbo].[WelroRentbUser]
GO
CREATE SYNONYM [dbo].[TbBanco] FOR [dbo].[WelroRentbBanco]
GO
CREATE SYNONYM [dbo].[TbCliente] FOR [dbo].[WelroRentbCliente]
GO
CREATE SYNONYM [dbo].[TbNomeProduto] FOR [dbo].[WelroRentbNomeProduto]
GO
CREATE SYNONYM [dbo].[TbHistoricoCompraProduto] FOR [dbo].[WelroRentbHistoricoCompraProduto]
GO
CREATE SYNONYM [dbo].[TbNomeCaixa] FOR [dbo].[WelroRentbNomeCaixa]
GO
CREATE SYNONYM [dbo].[TbSessaoMoviementoCaixa] FOR [dbo].[WelroRentbSessaoMoviementoCaixa]
GO
CREATE SYNONYM [dbo].[TbMovimentacaoCaixaAberto] FOR [dbo].[WelroRentbMovimentacaoCaixaAberto]
GO
CREATE SYNONYM [dbo].[TbComissãoVendedor] FOR [dbo].[WelroRentbComissãoVendedor]
GO
CREATE SYNONYM [dbo].[TbMensalista] FOR [dbo].[WelroRentbMensalista]
GO
CREATE SYNONYM [dbo].[TbContasPagar] FOR [dbo].[WelroRentbContasPagar]
GO
CREATE SYNONYM [dbo].[TbReceber] FOR [dbo].[WelroRentbReceber]
GO
CREATE SYNONYM [dbo].[VwEstoqueProdutosJuntos] FOR [dbo].[WelroRenVwEstoqueProdutosJuntos]
GO
CREATE SYNONYM [dbo].[VwProdutoMaisEstoque] FOR [dbo].[WelroRenVwProdutoMaisEstoque]
GO
