-- Rows a new install needs: one company (tenant IdAdmin 1) and its administrator, who logs in
-- with login admin, password admin and CNPJ 11222333000181; access levels; payment methods;
-- the states and street types the address combos list. (The version row is in 20-configuracoes.sql.)
INSERT INTO [dbo].[WelroRentbEmpresa] ([cnpj], [InsEstadual], [Nome], [endereco], [bairro], [cidade], [cep], [uf], [telefone1], [telefone2], [IdAdmin], [Apelido], [Nro], [Icms], [CFOP], [tpAmb], [funcionario], [Etiqueta]) VALUES (N'11222333000181', N'ISENTO', N'WelroRen Loja', N'Rua Principal', N'Centro', N'São Paulo', N'01001000', N'SP', N'(11) 3000-0000', N'(11) 90000-0000', 1, N'Loja', N'100', N'0', N'5102', N'2', N'0', N'')
GO
INSERT INTO [dbo].[WelroRentbUser] ([Login], [Senha], [Nivel], [IdAdmin]) VALUES (N'admin', N'admin', N'1', 1)
GO
INSERT INTO [dbo].[TbNivelAcesso] ([DisplayNivel], [ValorNivel]) VALUES (N'Administrador', N'1')
GO
INSERT INTO [dbo].[TbNivelAcesso] ([DisplayNivel], [ValorNivel]) VALUES (N'Gerente', N'2')
GO
INSERT INTO [dbo].[TbNivelAcesso] ([DisplayNivel], [ValorNivel]) VALUES (N'Vendedor', N'3')
GO
INSERT INTO [dbo].[TbNivelAcesso] ([DisplayNivel], [ValorNivel]) VALUES (N'Caixa', N'4')
GO
INSERT INTO [dbo].[WelroRentbPagamento] ([Nome], [Carencia], [Taxa], [Empresa], [IdAdmin]) VALUES (N'Dinheiro', N'0', 0, N'WelroRen Loja', 1)
GO
INSERT INTO [dbo].[WelroRentbPagamento] ([Nome], [Carencia], [Taxa], [Empresa], [IdAdmin]) VALUES (N'Débito', N'1', 0, N'WelroRen Loja', 1)
GO
INSERT INTO [dbo].[WelroRentbPagamento] ([Nome], [Carencia], [Taxa], [Empresa], [IdAdmin]) VALUES (N'Crédito', N'30', 0, N'WelroRen Loja', 1)
GO
INSERT INTO [dbo].[tbCidade] ([Cidade], [UF]) VALUES (N'Rio Branco', N'AC')
GO
INSERT INTO [dbo].[tbCidade] ([Cidade], [UF]) VALUES (N'Maceió', N'AL')
GO
INSERT INTO [dbo].[tbCidade] ([Cidade], [UF]) VALUES (N'Macapá', N'AP')
GO
INSERT INTO [dbo].[tbCidade] ([Cidade], [UF]) VALUES (N'Manaus', N'AM')
GO
INSERT INTO [dbo].[tbCidade] ([Cidade], [UF]) VALUES (N'Salvador', N'BA')
GO
INSERT INTO [dbo].[tbCidade] ([Cidade], [UF]) VALUES (N'Fortaleza', N'CE')
GO
INSERT INTO [dbo].[tbCidade] ([Cidade], [UF]) VALUES (N'Brasília', N'DF')
GO
INSERT INTO [dbo].[tbCidade] ([Cidade], [UF]) VALUES (N'Vitória', N'ES')
GO
INSERT INTO [dbo].[tbCidade] ([Cidade], [UF]) VALUES (N'Goiânia', N'GO')
GO
INSERT INTO [dbo].[tbCidade] ([Cidade], [UF]) VALUES (N'São Luís', N'MA')
GO
INSERT INTO [dbo].[tbCidade] ([Cidade], [UF]) VALUES (N'Cuiabá', N'MT')
GO
INSERT INTO [dbo].[tbCidade] ([Cidade], [UF]) VALUES (N'Campo Grande', N'MS')
GO
INSERT INTO [dbo].[tbCidade] ([Cidade], [UF]) VALUES (N'Belo Horizonte', N'MG')
GO
INSERT INTO [dbo].[tbCidade] ([Cidade], [UF]) VALUES (N'Belém', N'PA')
GO
INSERT INTO [dbo].[tbCidade] ([Cidade], [UF]) VALUES (N'João Pessoa', N'PB')
GO
INSERT INTO [dbo].[tbCidade] ([Cidade], [UF]) VALUES (N'Curitiba', N'PR')
GO
INSERT INTO [dbo].[tbCidade] ([Cidade], [UF]) VALUES (N'Recife', N'PE')
GO
INSERT INTO [dbo].[tbCidade] ([Cidade], [UF]) VALUES (N'Teresina', N'PI')
GO
INSERT INTO [dbo].[tbCidade] ([Cidade], [UF]) VALUES (N'Rio de Janeiro', N'RJ')
GO
INSERT INTO [dbo].[tbCidade] ([Cidade], [UF]) VALUES (N'Natal', N'RN')
GO
INSERT INTO [dbo].[tbCidade] ([Cidade], [UF]) VALUES (N'Porto Alegre', N'RS')
GO
INSERT INTO [dbo].[tbCidade] ([Cidade], [UF]) VALUES (N'Porto Velho', N'RO')
GO
INSERT INTO [dbo].[tbCidade] ([Cidade], [UF]) VALUES (N'Boa Vista', N'RR')
GO
INSERT INTO [dbo].[tbCidade] ([Cidade], [UF]) VALUES (N'Florianópolis', N'SC')
GO
INSERT INTO [dbo].[tbCidade] ([Cidade], [UF]) VALUES (N'São Paulo', N'SP')
GO
INSERT INTO [dbo].[tbCidade] ([Cidade], [UF]) VALUES (N'Aracaju', N'SE')
GO
INSERT INTO [dbo].[tbCidade] ([Cidade], [UF]) VALUES (N'Palmas', N'TO')
GO
INSERT INTO [dbo].[tbTipoLogradouro] ([descTipoLogradouro]) VALUES (N'Rua')
GO
INSERT INTO [dbo].[tbTipoLogradouro] ([descTipoLogradouro]) VALUES (N'Avenida')
GO
INSERT INTO [dbo].[tbTipoLogradouro] ([descTipoLogradouro]) VALUES (N'Travessa')
GO
INSERT INTO [dbo].[tbTipoLogradouro] ([descTipoLogradouro]) VALUES (N'Alameda')
GO
INSERT INTO [dbo].[tbTipoLogradouro] ([descTipoLogradouro]) VALUES (N'Praça')
GO
INSERT INTO [dbo].[tbTipoLogradouro] ([descTipoLogradouro]) VALUES (N'Rodovia')
GO
INSERT INTO [dbo].[tbTipoLogradouro] ([descTipoLogradouro]) VALUES (N'Estrada')
GO
INSERT INTO [dbo].[WelroRentbPainel] ([Backcolor], [IdAdmin]) VALUES (N'Control', 1)
GO
INSERT INTO [dbo].[WelroRentbConfiguraImpressora] ([Categoria], [Impressora], [IdAdmin]) VALUES (N'Caixa', N'PDF', 1)
GO
INSERT INTO [dbo].[WelroRentbConfiguraImpressora] ([Categoria], [Impressora], [IdAdmin]) VALUES (N'Orcamento', N'PDF', 1)
GO
