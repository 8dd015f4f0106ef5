-- WelroRen tables. IdAdmin is the company (tenant) a row belongs to.
-- Column order matters where screens read grid cells by position after SELECT *.
-- Money and stock read as numbers are decimal; prices kept as typed text stay nvarchar, as the typed DataSets have them.

-- Company and users
CREATE TABLE [dbo].[WelroRentbEmpresa] (
    [IdNumero] [int] IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [cnpj] [nvarchar](20) NULL,
    [InsEstadual] [nvarchar](20) NULL,
    [Nome] [nvarchar](100) NULL,
    [endereco] [nvarchar](100) NULL,
    [bairro] [nvarchar](50) NULL,
    [cidade] [nvarchar](50) NULL,
    [cep] [nvarchar](10) NULL,
    [uf] [nvarchar](2) NULL,
    [telefone1] [nvarchar](20) NULL,
    [telefone2] [nvarchar](20) NULL,
    [IdAdmin] [int] NULL,
    -- BuscaEmpresa reads every column below into text fields, so none may be NULL.
    [Apelido] [nvarchar](50) NULL DEFAULT (''),
    [Nro] [nvarchar](10) NULL DEFAULT (''),
    [Icms] [nvarchar](10) NULL DEFAULT (''),
    [CFOP] [nvarchar](10) NULL DEFAULT ('5102'),
    [tpAmb] [nvarchar](1) NULL DEFAULT ('2'),
    [funcionario] [nvarchar](10) NULL DEFAULT (''),
    [Etiqueta] [nvarchar](50) NULL DEFAULT ('')
)
GO
CREATE TABLE [dbo].[WelroRentbUser] (
    [IdNumero] [int] IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Login] [nvarchar](50) NULL,
    [Senha] [nvarchar](50) NULL,
    [Nivel] [nvarchar](10) NULL,
    [data] [nvarchar](20) NULL,
    [IdAdmin] [int] NULL
)
GO
CREATE TABLE [dbo].[TbNivelAcesso] (
    [IdNumero] [int] IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [DisplayNivel] [nvarchar](50) NULL,
    [ValorNivel] [nvarchar](10) NULL
)
GO
CREATE TABLE [dbo].[WelroRentbSerial] (
    [IdNumero] [int] IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [NomeEmpresa] [nvarchar](100) NULL,
    [Serial] [nvarchar](100) NULL,
    [data] [datetime] NULL,
    [tipoCliente] [nvarchar](50) NULL,
    [IdAdmin] [int] NULL
)
GO
CREATE TABLE [dbo].[WelroRentbPainel] (
    [IdNumero] [int] IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Backcolor] [nvarchar](50) NULL,
    [IdAdmin] [int] NULL
)
GO
CREATE TABLE [dbo].[WelroRentbConfiguracaoMail] (
    [IdNumero] [int] IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Mailaddress] [nvarchar](100) NULL,
    [smtp] [nvarchar](100) NULL,
    [credencialnome] [nvarchar](100) NULL,
    [credencialsenha] [nvarchar](100) NULL,
    [IdAdmin] [int] NULL
)
GO
CREATE TABLE [dbo].[WelroRentbConfiguraImpressora] (
    [IdNumero] [int] IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Categoria] [nvarchar](50) NULL,
    [Impressora] [nvarchar](200) NULL,
    [IdAdmin] [int] NULL
)
GO
CREATE TABLE [dbo].[WelroRentbLojaExterna] (
    [IdNumero] [int] IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Loja] [nvarchar](100) NULL,
    [Endereco] [nvarchar](200) NULL,
    [IdAdmin] [int] NULL
)
GO

-- People
CREATE TABLE [dbo].[WelroRentbCliente] (
    [IdNumero] [int] IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [cpf] [nvarchar](20) NULL,
    [Rg] [nvarchar](20) NULL,
    [Nome] [nvarchar](100) NULL,
    [DataNascimento] [datetime] NULL,
    [Endereco] [nvarchar](100) NULL,
    [Bairro] [nvarchar](50) NULL,
    [Cidade] [nvarchar](50) NULL,
    [Uf] [nvarchar](2) NULL,
    [Telefone1] [nvarchar](20) NULL,
    [telefone2] [nvarchar](20) NULL,
    [Email] [nvarchar](100) NULL,
    [Obs] [nvarchar](max) NULL,
    [Cep] [nvarchar](10) NULL,
    [Empresa] [nvarchar](100) NULL,
    [IdAdmin] [int] NULL,
    [dddtelefone] [nvarchar](5) NULL,
    [dddcelular] [nvarchar](5) NULL
)
GO
CREATE TABLE [dbo].[WelroRentbFuncionario] (
    [IdNumero] [int] IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [cpf] [nvarchar](20) NULL,
    [Rg] [nvarchar](20) NULL,
    [Nome] [nvarchar](100) NULL,
    [DataNascimento] [nvarchar](20) NULL,
    [Endereco] [nvarchar](100) NULL,
    [Bairro] [nvarchar](50) NULL,
    [Cidade] [nvarchar](50) NULL,
    [Uf] [nvarchar](2) NULL,
    [Telefone1] [nvarchar](20) NULL,
    [telefone2] [nvarchar](20) NULL,
    [Setor] [nvarchar](50) NULL,
    [Salario] [nvarchar](20) NULL,
    [Status] [nvarchar](10) NULL,
    [Empresa] [nvarchar](100) NULL,
    [IdAdmin] [int] NULL
)
GO
CREATE TABLE [dbo].[WelroRentbSetorFuncionario] (
    [IdNumero] [int] IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [NomeSetor] [nvarchar](50) NULL,
    [Salario] [nvarchar](20) NULL,
    [empresa] [nvarchar](100) NULL,
    [IdAdmin] [int] NULL
)
GO
CREATE TABLE [dbo].[WelroRentbFornecedor] (
    [IdNumero] [int] IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [cnpj] [nvarchar](20) NULL,
    [InsEstadual] [nvarchar](20) NULL,
    [Nome] [nvarchar](100) NULL,
    [endereco] [nvarchar](100) NULL,
    [bairro] [nvarchar](50) NULL,
    [cidade] [nvarchar](50) NULL,
    [cep] [nvarchar](10) NULL,
    [uf] [nvarchar](2) NULL,
    [telefone1] [nvarchar](20) NULL,
    [telefone2] [nvarchar](20) NULL,
    [contato] [nvarchar](100) NULL,
    [Categoria] [nvarchar](50) NULL,
    [ContaCorrente] [nvarchar](20) NULL,
    [Agencia] [nvarchar](20) NULL,
    [Empresa] [nvarchar](100) NULL,
    [IdAdmin] [int] NULL
)
GO
CREATE TABLE [dbo].[WelroRentbCategoriaFornecedor] (
    [IdNumero] [int] IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [CategoriaFornecedor] [nvarchar](50) NULL,
    [empresa] [nvarchar](100) NULL,
    [IdAdmin] [int] NULL
)
GO
CREATE TABLE [dbo].[WelroRentbMalaDireta] (
    [IdNumero] [int] IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [nome] [nvarchar](100) NULL,
    [caminho] [nvarchar](300) NULL,
    [IdAdmin] [int] NULL
)
GO

-- Products and stock
CREATE TABLE [dbo].[WelroRentbNomeProduto] (
    [IdNumero] [int] IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Produto] [nvarchar](200) NULL,
    [CodigoBarras] [nvarchar](50) NULL,
    [Descricao] [nvarchar](max) NULL,
    [Fornecedor] [nvarchar](100) NULL,
    [Categoria] [nvarchar](50) NULL,
    [EstoqueInicial] [decimal](18, 2) NULL,
    [PrecoCusto] [nvarchar](20) NULL,
    [PrecoVenda] [nvarchar](20) NULL,
    [PrecoPromocao] [nvarchar](20) NULL,
    [Empresa] [nvarchar](100) NULL,
    [ValorTotalEstoque] [nvarchar](20) NULL,
    [MargemLucroVenda] [nvarchar](20) NULL,
    [MargemLucroPromocao] [nvarchar](20) NULL,
    [data] [datetime] NULL,
    [Status] [nvarchar](10) NULL,
    [Imagem] [nvarchar](300) NULL,
    [ICMS] [nvarchar](10) NULL,
    [foto] [image] NULL,
    [IdAdmin] [int] NULL,
    [destaque] [nvarchar](10) NULL,
    [peso] [nvarchar](20) NULL,
    [grade] [nvarchar](20) NULL,
    [notafiscal] [nvarchar](50) NULL,
    [vitrine] [nvarchar](10) NULL
)
GO
CREATE TABLE [dbo].[WelroRentbEstoque] (
    [IdNumero] [int] IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [IdProduto] [int] NULL,
    [NomeProduto] [nvarchar](200) NULL,
    [Quantidade] [decimal](18, 2) NULL,
    [Categoria] [nvarchar](50) NULL,
    [Fornecedor] [nvarchar](100) NULL,
    [PrecoCusto] [nvarchar](20) NULL,
    [PrecoVenda] [nvarchar](20) NULL,
    [PrecoPromocao] [nvarchar](20) NULL,
    [empresa] [nvarchar](100) NULL,
    [IdAdmin] [int] NULL
)
GO
CREATE TABLE [dbo].[WelroRentbHistoricoCompraProduto] (
    [IdNumero] [int] IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [IdProduto] [int] NULL,
    [NomeProduto] [nvarchar](200) NULL,
    [CodigoBarras] [nvarchar](50) NULL,
    [fornecedor] [nvarchar](100) NULL,
    [Categoria] [nvarchar](50) NULL,
    [DataCompra] [datetime] NULL,
    [EstoqueComprada] [nvarchar](20) NULL,
    [PrecoCusto] [nvarchar](20) NULL,
    [PrecoVenda] [nvarchar](20) NULL,
    [PrecoPromocao] [nvarchar](20) NULL,
    [Empresa] [nvarchar](100) NULL,
    [MargemLucroVenda] [nvarchar](20) NULL,
    [MargemLucroPromocao] [nvarchar](20) NULL,
    [IdAdmin] [int] NULL,
    [grade] [nvarchar](20) NULL,
    [notafiscal] [nvarchar](50) NULL
)
GO
CREATE TABLE [dbo].[WelroRentbLogManuntecaoProduto] (
    [IdNumero] [int] IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Usuario] [nvarchar](50) NULL,
    [IdProduto] [int] NULL,
    [data] [datetime] NULL,
    [Produto] [nvarchar](200) NULL,
    [CodigoBarras] [nvarchar](50) NULL,
    [Descricao] [nvarchar](max) NULL,
    [IdAdmin] [int] NULL
)
GO
CREATE TABLE [dbo].[WelroRentbCategoriaProduto] (
    [IdNumero] [int] IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [CategoriaProduto] [nvarchar](50) NULL,
    [Empresa] [nvarchar](100) NULL,
    [Site] [nvarchar](10) NULL,
    [IdAdmin] [int] NULL
)
GO
CREATE TABLE [dbo].[WelroRentbGradeNumeroProdutos] (
    [IdNumero] [int] IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Numero] [nvarchar](20) NULL,
    [Empresa] [nvarchar](100) NULL,
    [IdAdmin] [int] NULL
)
GO

-- Cash register: one NomeCaixa row per register opened, sessions (sales), items sold, payments
CREATE TABLE [dbo].[WelroRentbNomeCaixa] (
    [IdNumero] [int] IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [NomeCaixa] [nvarchar](50) NULL,
    [DataCriacao] [nvarchar](20) NULL,
    [HoraCriacao] [nvarchar](20) NULL,
    [FlgStatusCaixa] [nvarchar](10) NULL,
    [DataFechamento] [nvarchar](20) NULL,
    [Horafechamento] [nvarchar](20) NULL,
    [TotalCaixa] [nvarchar](20) NULL,
    [SaldoAnterior] [nvarchar](20) NULL,
    [SegundaData] [datetime] NULL,
    [IdResp] [int] NULL,
    [IdAdmin] [int] NULL
)
GO
CREATE TABLE [dbo].[WelroRentbSessaoMoviementoCaixa] (
    [IdNumero] [int] IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [IdCaixa] [int] NULL,
    [DataSessao] [datetime] NULL,
    [NomeCaixa] [nvarchar](50) NULL,
    [Vendedor] [nvarchar](100) NULL,
    [SubTotal] [nvarchar](20) NULL,
    [Desconto] [nvarchar](20) NULL,
    [Valorpago] [nvarchar](20) NULL,
    [Troco] [nvarchar](20) NULL,
    [TipoPagamento] [nvarchar](50) NULL,
    [Total] [decimal](18, 2) NULL,
    [itensVendidos] [nvarchar](20) NULL,
    [IdResp] [int] NULL,
    [IdAdmin] [int] NULL
)
GO
CREATE TABLE [dbo].[WelroRentbMovimentacaoCaixaAberto] (
    [IdNumero] [int] IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [NomeProduto] [nvarchar](200) NULL,
    [CodigoBarras] [nvarchar](50) NULL,
    [PrecoVendido] [nvarchar](20) NULL,
    [Quantidade] [decimal](18, 2) NULL,
    [NomeCaixa] [nvarchar](50) NULL,
    [HoraVendida] [nvarchar](20) NULL,
    [Vendedor] [nvarchar](100) NULL,
    [IdSessao] [int] NULL,
    [IdResp] [int] NULL,
    [Empresa] [nvarchar](100) NULL,
    [IdAdmin] [int] NULL,
    [TipoVenda] [nvarchar](20) NULL
)
GO
-- FrmAlteraPagamentosRealizadosCaizxa reads cells 0-9 in this order.
CREATE TABLE [dbo].[WelroRentbPagamentoAuxilixarCaixa] (
    [IdNumero] [int] IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [IdCAIXA] [nvarchar](50) NULL,
    [IdMovimento] [int] NULL,
    [Subtotal] [decimal](18, 2) NULL,
    [Desconto] [decimal](18, 2) NULL,
    [ValorPago] [decimal](18, 2) NULL,
    [Troco] [nvarchar](20) NULL,
    [TipoPagamento] [nvarchar](50) NULL,
    [Total] [decimal](18, 2) NULL,
    [Itens] [nvarchar](20) NULL,
    [IdResp] [int] NULL,
    [data] [datetime] NULL,
    [IdAdmin] [int] NULL,
    [ItensVendidos] [nvarchar](20) NULL
)
GO
CREATE TABLE [dbo].[WelroRentbPagamento] (
    [IdNumero] [int] IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Nome] [nvarchar](50) NULL,
    [Carencia] [nvarchar](10) NULL,
    -- CarregaCarenciaPagamento reads Taxa into a text field; a NULL would leave the previous method's fee.
    [Taxa] [decimal](18, 2) NULL DEFAULT (0),
    [Empresa] [nvarchar](100) NULL,
    [IdAdmin] [int] NULL
)
GO
-- FrmFechamentoCaixaDiario reads cells 0-7 in this order (4 is summed).
CREATE TABLE [dbo].[WelroRentbRetiradaCaixa] (
    [IdNumero] [int] IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [NomeCaixa] [nvarchar](50) NULL,
    [data] [nvarchar](20) NULL,
    [funcionario] [nvarchar](100) NULL,
    [ValorRetirada] [decimal](18, 2) NULL,
    [IdCaixa] [nvarchar](50) NULL,
    [IdResp] [int] NULL,
    [IdAdmin] [int] NULL
)
GO
CREATE TABLE [dbo].[WelroRentbComissãoVendedor] (
    [IdNumero] [int] IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Vendedor] [nvarchar](100) NULL,
    [ValorTotalVenda] [decimal](18, 2) NULL,
    [Data] [datetime] NULL,
    [ItensVendidos] [nvarchar](20) NULL,
    [idSessao] [int] NULL,
    [IdAdmin] [int] NULL
)
GO
CREATE TABLE [dbo].[WelroRentbFechamentoCaixaMensal] (
    [IdNumero] [int] IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Data] [datetime] NULL,
    [TotalVendas] [decimal](18, 2) NULL,
    [SaldoInicial] [decimal](18, 2) NULL,
    [Retirada] [decimal](18, 2) NULL,
    [TotalCaixa] [decimal](18, 2) NULL,
    [Atendente] [nvarchar](100) NULL,
    [IdAdmin] [int] NULL
)
GO
CREATE TABLE [dbo].[WelroRentbHistoricoVendaCliente] (
    [IdNumero] [int] IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Cliente] [nvarchar](100) NULL,
    [Produto] [nvarchar](200) NULL,
    [CodigoBarras] [nvarchar](50) NULL,
    [Quantidade] [nvarchar](20) NULL,
    [TipoPagamento] [nvarchar](50) NULL,
    [Preco] [decimal](18, 2) NULL,
    [Data] [datetime] NULL,
    [Sessao] [nvarchar](50) NULL,
    [IdAdmin] [int] NULL
)
GO
CREATE TABLE [dbo].[WelroRentbVendasAPP] (
    [IdNumero] [int] IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [IdSessao] [nvarchar](50) NULL,
    [Produto] [nvarchar](200) NULL,
    [Quantidade] [decimal](18, 2) NULL,
    [uni] [decimal](18, 2) NULL,
    [Valor] [decimal](18, 2) NULL,
    [CodigoBarras] [nvarchar](50) NULL,
    [Empresa] [nvarchar](100) NULL,
    [IdAdmin] [int] NULL,
    [tipoPagamento] [nvarchar](50) NULL,
    [cliente] [nvarchar](100) NULL,
    [cpf] [int] NULL,
    [Entrega] [nvarchar](50) NULL,
    [Status] [nvarchar](20) NULL
)
GO

-- Monthly customers (mensalistas)
CREATE TABLE [dbo].[WelroRentbMensalista] (
    [IdNumero] [int] IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Cliente] [nvarchar](100) NULL,
    [data] [datetime] NULL,
    [valor] [decimal](18, 2) NULL,
    [Status] [nvarchar](20) NULL,
    [produto] [nvarchar](200) NULL,
    [Saldo] [decimal](18, 2) NULL,
    [quantidade] [nvarchar](20) NULL,
    [CodigoBarras] [nvarchar](50) NULL,
    [Desconto] [decimal](18, 2) NULL,
    [Total] [decimal](18, 2) NULL,
    [Empresa] [nvarchar](100) NULL,
    [IdAdmin] [int] NULL
)
GO
CREATE TABLE [dbo].[WelroRentbSaldoMensalista] (
    [IdNumero] [int] IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [NomeCliente] [nvarchar](100) NULL,
    [Saldo] [nvarchar](20) NULL,
    [IdAdmin] [int] NULL
)
GO
CREATE TABLE [dbo].[WelroRentbHistoricoPagamento] (
    [IdNumero] [int] IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [data] [datetime] NULL,
    [cliente] [nvarchar](100) NULL,
    [valor] [decimal](18, 2) NULL,
    [IdAdmin] [int] NULL
)
GO

-- Quotes (orçamentos)
CREATE TABLE [dbo].[WelroRentbSessaoOrcamento] (
    [IdNumero] [int] IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Data] [datetime] NULL,
    [Cliente] [nvarchar](100) NULL,
    [Atendente] [nvarchar](100) NULL,
    [Desconto] [decimal](18, 2) NULL,
    [Total] [decimal](18, 2) NULL,
    [Status] [nvarchar](20) NULL,
    [IdDataClienteHora] [nvarchar](200) NULL,
    [IdAdmin] [int] NULL
)
GO
CREATE TABLE [dbo].[WelroRentbOrcamentoAberto] (
    [IdNumero] [int] IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [IdSessao] [int] NULL,
    [Produto] [nvarchar](200) NULL,
    [Quantidade] [decimal](18, 2) NULL,
    [uni] [decimal](18, 2) NULL,
    [Valor] [decimal](18, 2) NULL,
    [CodigoBarras] [nvarchar](50) NULL,
    [IdAdmin] [int] NULL
)
GO

-- Service orders (ordens de serviço); FrmOrdemServicoConsulta reads cells 12, 14, 15 and 19 in this order.
CREATE TABLE [dbo].[WelroRentbReciboImpresso] (
    [IdNumero] [int] IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [NumeroProcesso] [nvarchar](50) NULL,
    [Cliente] [nvarchar](100) NULL,
    [Telefone] [nvarchar](20) NULL,
    [Celular] [nvarchar](20) NULL,
    [Endereco] [nvarchar](100) NULL,
    [Bairro] [nvarchar](50) NULL,
    [Cidade] [nvarchar](50) NULL,
    [CEP] [nvarchar](10) NULL,
    [UF] [nvarchar](2) NULL,
    [DataProcesso] [datetime] NULL,
    [DataVencimento] [datetime] NULL,
    [SubTotal] [decimal](18, 2) NULL,
    [Honorarios] [decimal](18, 2) NULL,
    [Adiantamento] [decimal](18, 2) NULL,
    [Total] [decimal](18, 2) NULL,
    [Obs] [nvarchar](max) NULL,
    [Categoria] [nvarchar](20) NULL,
    [Serviço] [nvarchar](200) NULL,
    [nos] [nvarchar](50) NULL,
    [IdAdmin] [int] NULL
)
GO
CREATE TABLE [dbo].[WelroRentbReciboImpressoProdutos] (
    [IdNumero] [int] IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Nos] [nvarchar](50) NULL,
    [CodigoBarras] [nvarchar](50) NULL,
    [Produto] [nvarchar](200) NULL,
    [Preço] [decimal](18, 2) NULL
)
GO
CREATE TABLE [dbo].[WelroRentbSaidaServico] (
    [IdNumero] [int] IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [nos] [nvarchar](50) NULL,
    [Cliente] [nvarchar](100) NULL,
    [Endereco] [nvarchar](100) NULL,
    [Bairro] [nvarchar](50) NULL,
    [Cidade] [nvarchar](50) NULL,
    [Uf] [nvarchar](2) NULL,
    [TitutoServico] [nvarchar](200) NULL,
    [Funcionario] [nvarchar](100) NULL,
    [data] [datetime] NULL,
    [hora] [nvarchar](20) NULL,
    [IdAdmin] [int] NULL
)
GO
CREATE TABLE [dbo].[WelroRentbTipoServico] (
    [IdNumero] [int] IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [TipoServico] [nvarchar](100) NULL,
    [IdAdmin] [int] NULL
)
GO

-- Finance
CREATE TABLE [dbo].[WelroRentbContasPagar] (
    [IdNumero] [int] IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [ContaCorrente] [nvarchar](20) NULL,
    [Empresa] [nvarchar](100) NULL,
    [DataVencimento] [datetime] NULL,
    [DescricaoConta] [nvarchar](200) NULL,
    [PlanodeContas] [nvarchar](100) NULL,
    [ValorConta] [nvarchar](20) NULL,
    [DataCadastramento] [nvarchar](20) NULL,
    [Banco] [nvarchar](100) NULL,
    [Agencia] [nvarchar](20) NULL,
    [Lancamento] [nvarchar](50) NULL,
    [CodigoBarras] [nvarchar](100) NULL,
    [StatusConta] [nvarchar](20) NULL,
    [ValorPago] [nvarchar](20) NULL,
    [IdAdmin] [int] NULL
)
GO
-- FrmConsultaContasReceverPERIODO reads cells 0-6 in this order (6 is summed).
CREATE TABLE [dbo].[WelroRentbReceber] (
    [IdNumero] [int] IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Data] [datetime] NULL,
    [Descricao] [nvarchar](200) NULL,
    [Origem] [nvarchar](100) NULL,
    [PlanoReceber] [nvarchar](100) NULL,
    [FormaRecebimento] [nvarchar](50) NULL,
    [Valor] [decimal](18, 2) NULL,
    [StatusConta] [nvarchar](20) NULL,
    [ContaContabil] [nvarchar](50) NULL,
    [CodPlanodeContas] [nvarchar](50) NULL,
    [IdAdmin] [int] NULL
)
GO
CREATE TABLE [dbo].[WelroRentbPlanodeContas] (
    [IdNumero] [int] IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [PlanodeContas] [nvarchar](100) NULL,
    [IdAdmin] [int] NULL
)
GO
CREATE TABLE [dbo].[WelroRentbRecibo] (
    [IdNumero] [int] IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Cliente] [nvarchar](100) NULL,
    [MesReferencia] [nvarchar](50) NULL,
    [Descricao] [nvarchar](200) NULL,
    [Vencimento] [datetime] NULL,
    [Desconto] [nvarchar](20) NULL,
    [Valor] [decimal](18, 2) NULL,
    [IdAdmin] [int] NULL
)
GO
CREATE TABLE [dbo].[WelroRentbFatura] (
    [IdNumero] [int] IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Cliente] [nvarchar](100) NULL,
    [MesReferencia] [nvarchar](50) NULL,
    [Descricao] [nvarchar](200) NULL,
    [Vencimento] [datetime] NULL,
    [Desconto] [nvarchar](20) NULL,
    [Valor] [decimal](18, 2) NULL,
    [IdAdmin] [int] NULL
)
GO

-- Address look-up tables (CEP data, not per company)
CREATE TABLE [dbo].[Localidades] (
    [CHAVELOC] [int] NOT NULL PRIMARY KEY,
    [NOMELOC] [nvarchar](100) NULL,
    [CEPLOC] [int] NULL,
    [UFLOC] [nvarchar](2) NULL,
    [TIPO] [nvarchar](10) NULL,
    [SITUACAOLOC] [int] NULL,
    [CHVSUBORLOC] [int] NULL,
    [DR_LOCAL] [nvarchar](10) NULL,
    [REOP_LOCAL] [nvarchar](10) NULL,
    [OPER_LOCAL] [nvarchar](10) NULL
)
GO
CREATE TABLE [dbo].[tbCidade] (
    [IdNumero] [int] IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Cidade] [nvarchar](100) NULL,
    [UF] [nvarchar](2) NULL
)
GO
CREATE TABLE [dbo].[tbTipoLogradouro] (
    [IdNumero] [int] IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [descTipoLogradouro] [nvarchar](50) NULL
)
GO
CREATE TABLE [dbo].[CidadeIBGE] (
    [IdNumero] [int] IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Cidade] [nvarchar](100) NULL,
    [Uf] [nvarchar](2) NULL,
    [CodigoIBGE] [nvarchar](10) NULL
)
GO
