-- WelroRen views. Plain SELECTs that SQL Server and SQLite both run.
-- A product (WelroRentbNomeProduto) has one stock row (WelroRentbEstoque.IdProduto = product IdNumero).
-- A sold item (WelroRentbMovimentacaoCaixaAberto) belongs to a sale session (IdSessao) and to the
-- register opened that day by the same person (NomeCaixa + IdResp).

-- Stock row joined to its product. The first 24 columns are those of the typed DataSet
-- DsEstoqueProdutoJuntos (Expr1..Expr6 are the product's own copies); IdNumero is the stock row's id.
CREATE VIEW [dbo].[WelroRenVwEstoqueProdutosJuntos] AS
SELECT e.IdNumero, e.IdProduto, e.NomeProduto, e.Quantidade, e.Categoria, e.Fornecedor,
       e.PrecoCusto, e.PrecoVenda, e.PrecoPromocao, p.IdNumero AS Expr1, p.Produto, p.CodigoBarras,
       p.Descricao, p.Fornecedor AS Expr2, p.Categoria AS Expr3, p.EstoqueInicial,
       p.PrecoCusto AS Expr4, p.PrecoVenda AS Expr5, p.PrecoPromocao AS Expr6, p.Empresa,
       p.ValorTotalEstoque, p.MargemLucroVenda, p.MargemLucroPromocao, p.data, p.Status, e.IdAdmin
FROM [dbo].[WelroRentbEstoque] e
INNER JOIN [dbo].[WelroRentbNomeProduto] p ON p.IdNumero = e.IdProduto
GO
-- Products offered at the counter (columns of DataSet21 / DsProdutosMensalita).
CREATE VIEW [dbo].[WelroRenVwEstoqueProdutosCaixa] AS
SELECT e.IdNumero, e.IdProduto, e.NomeProduto, e.Quantidade, e.Categoria, e.Fornecedor,
       e.PrecoCusto, e.PrecoVenda, e.PrecoPromocao, p.IdNumero AS Expr1, p.Produto, p.CodigoBarras,
       p.Descricao, p.Status, e.IdAdmin
FROM [dbo].[WelroRentbEstoque] e
INNER JOIN [dbo].[WelroRentbNomeProduto] p ON p.IdNumero = e.IdProduto
GO
-- Products to buy stock for (FrmCompraProduto). The first 20 columns are the typed DataSet
-- DsAddEstoque; Fill appends the rest after them, so grade and notafiscal land in cells 24 and 25.
CREATE VIEW [dbo].[WelroRenVwAddEstoque] AS
SELECT p.IdNumero, p.Produto, p.CodigoBarras, p.Descricao, p.Fornecedor, p.Categoria, e.Quantidade,
       e.PrecoCusto, e.PrecoVenda, e.PrecoPromocao, p.Empresa, p.ValorTotalEstoque, p.MargemLucroVenda,
       p.MargemLucroPromocao, p.data, p.Status, p.Imagem, p.ICMS, p.foto, p.EstoqueInicial,
       p.IdAdmin, e.IdNumero AS IdEstoque, p.destaque, p.peso, p.grade, p.notafiscal
FROM [dbo].[WelroRentbNomeProduto] p
INNER JOIN [dbo].[WelroRentbEstoque] e ON e.IdProduto = p.IdNumero
GO
-- Product with its stock quantity (DataSet17).
CREATE VIEW [dbo].[WelroRenVwProdutoMaisEstoque] AS
SELECT p.IdNumero, p.Produto, p.CodigoBarras, p.Descricao, p.Fornecedor, p.Categoria, p.EstoqueInicial,
       p.PrecoCusto, p.PrecoVenda, p.PrecoPromocao, p.Empresa, p.ValorTotalEstoque, p.MargemLucroVenda,
       p.MargemLucroPromocao, e.Quantidade, e.IdProduto, p.Status, p.Imagem, p.IdAdmin
FROM [dbo].[WelroRentbNomeProduto] p
INNER JOIN [dbo].[WelroRentbEstoque] e ON e.IdProduto = p.IdNumero
GO
-- Product maintenance and shop window. Screens read cells by position: 0 product id, 4 stock id
-- ("OP"), 5 quantity, 6 status, 8 photo bytes, 9 destaque, 10 peso, 11 categoria, 12 vitrine,
-- 15 image address ("Foto" when there is none).
CREATE VIEW [dbo].[WelroRenVwManutencaoProdutos] AS
SELECT p.IdNumero, p.Produto, p.CodigoBarras, p.Descricao, e.IdNumero AS IdEstoque, e.Quantidade,
       p.Status, e.PrecoVenda, p.foto, p.destaque, p.peso, p.Categoria, p.vitrine, p.grade,
       p.notafiscal, p.Imagem, p.IdAdmin
FROM [dbo].[WelroRentbNomeProduto] p
INNER JOIN [dbo].[WelroRentbEstoque] e ON e.IdProduto = p.IdNumero
GO
-- The last register each person opened.
CREATE VIEW [dbo].[WelroRenVwUltimoRegistroNomeCaixa] AS
SELECT n.IdNumero, n.NomeCaixa, n.DataCriacao, n.HoraCriacao, n.FlgStatusCaixa, n.DataFechamento,
       n.Horafechamento, n.TotalCaixa, n.SaldoAnterior, n.SegundaData, n.IdResp, n.IdAdmin
FROM [dbo].[WelroRentbNomeCaixa] n
WHERE n.IdNumero = (SELECT MAX(u.IdNumero) FROM [dbo].[WelroRentbNomeCaixa] u
                    WHERE u.IdResp = n.IdResp AND u.IdAdmin = n.IdAdmin)
GO
-- The company's last sale session.
CREATE VIEW [dbo].[WelroRenVwUltimoRegistroSessao] AS
SELECT s.IdNumero, s.IdCaixa, s.DataSessao, s.NomeCaixa, s.Vendedor, s.SubTotal, s.Desconto,
       s.Valorpago, s.Troco, s.TipoPagamento, s.Total, s.itensVendidos, s.IdResp, s.IdAdmin
FROM [dbo].[WelroRentbSessaoMoviementoCaixa] s
WHERE s.IdNumero = (SELECT MAX(u.IdNumero) FROM [dbo].[WelroRentbSessaoMoviementoCaixa] u
                    WHERE u.IdAdmin = s.IdAdmin)
GO
-- Items given in exchange (TipoVenda 'Troca'), with their sale session and register day.
CREATE VIEW [dbo].[WelroRenVwTrocaMovimentoNova] AS
SELECT m.IdNumero, m.NomeCaixa, n.SegundaData, m.NomeProduto, m.CodigoBarras, m.PrecoVendido,
       m.Quantidade, s.SubTotal, s.Desconto, s.Valorpago AS ValorPago, s.Troco, s.TipoPagamento,
       s.Total, m.Vendedor, m.IdSessao, m.IdAdmin
FROM [dbo].[WelroRentbMovimentacaoCaixaAberto] m
LEFT JOIN [dbo].[WelroRentbSessaoMoviementoCaixa] s ON s.IdNumero = m.IdSessao
LEFT JOIN [dbo].[WelroRentbNomeCaixa] n
       ON n.NomeCaixa = m.NomeCaixa AND n.IdResp = m.IdResp AND n.IdAdmin = m.IdAdmin
WHERE m.TipoVenda = 'Troca'
GO
-- Items sold with the register day (FrmRelatorioProdutosVendidos reads cells 0-5 in this order).
CREATE VIEW [dbo].[WelroRenVwProdutosVendidosAvista] AS
SELECT m.IdNumero, n.SegundaData, m.NomeProduto, m.Quantidade, m.PrecoVendido, m.CodigoBarras,
       m.TipoVenda, m.Vendedor, m.NomeCaixa, m.IdAdmin
FROM [dbo].[WelroRentbMovimentacaoCaixaAberto] m
LEFT JOIN [dbo].[WelroRentbNomeCaixa] n
       ON n.NomeCaixa = m.NomeCaixa AND n.IdResp = m.IdResp AND n.IdAdmin = m.IdAdmin
GO
-- Payments with the seller of their sale (FrmCalculoComissaoVendedor reads cells 0-5 in this order).
CREATE VIEW [dbo].[WelroRenVwCalculoProducao] AS
SELECT p.data, s.Vendedor, p.Subtotal, p.Desconto, p.Total, p.Itens, p.TipoPagamento, p.IdMovimento,
       p.IdAdmin
FROM [dbo].[WelroRentbPagamentoAuxilixarCaixa] p
LEFT JOIN [dbo].[WelroRentbSessaoMoviementoCaixa] s ON s.IdNumero = p.IdMovimento
GO
-- Service orders with the team that went out for them (typed DataSet dsBaixaOS).
CREATE VIEW [dbo].[WelroRenVwBaixaOS] AS
SELECT r.IdNumero, r.nos, r.Cliente, r.Endereco, r.Bairro, r.Cidade, r.CEP, r.UF, r.DataProcesso,
       r.DataVencimento, r.SubTotal, r.Honorarios, r.Adiantamento, r.Total, r.Obs, r.Categoria,
       r.Serviço, s.Funcionario, s.data, s.hora, r.IdAdmin
FROM [dbo].[WelroRentbReciboImpresso] r
INNER JOIN [dbo].[WelroRentbSaidaServico] s ON s.nos = r.nos AND s.IdAdmin = r.IdAdmin
GO
-- Sale sessions with their register (the 19 columns of the typed DataSet DsCaixaDiario).
CREATE VIEW [dbo].[VwCaixaDiario] AS
SELECT s.IdNumero, s.IdCaixa, s.DataSessao, s.NomeCaixa, s.Vendedor, s.SubTotal, s.Desconto,
       s.Valorpago, s.Troco, s.TipoPagamento, s.Total, s.itensVendidos, n.IdNumero AS Expr1,
       n.NomeCaixa AS Expr2, n.FlgStatusCaixa, n.DataFechamento, n.Horafechamento, n.TotalCaixa,
       n.SaldoAnterior, s.IdAdmin
FROM [dbo].[WelroRentbSessaoMoviementoCaixa] s
INNER JOIN [dbo].[WelroRentbNomeCaixa] n ON n.IdNumero = s.IdCaixa
GO
-- Items sold in a register, by the register's day (DataCriacao, ddMMyyyy).
CREATE VIEW [dbo].[VwProdutosVendidosnoCaixa] AS
SELECT m.NomeProduto, m.CodigoBarras, m.PrecoVendido, m.Quantidade, m.Vendedor, m.NomeCaixa,
       n.DataCriacao, m.IdAdmin
FROM [dbo].[WelroRentbMovimentacaoCaixaAberto] m
INNER JOIN [dbo].[WelroRentbNomeCaixa] n
        ON n.NomeCaixa = m.NomeCaixa AND n.IdResp = m.IdResp AND n.IdAdmin = m.IdAdmin
GO
CREATE VIEW [dbo].[WelroRentbSessaoVendasDiaria] AS
SELECT s.IdNumero, s.NomeCaixa AS Caixa, s.Vendedor, s.Total, s.IdAdmin
FROM [dbo].[WelroRentbSessaoMoviementoCaixa] s
GO
