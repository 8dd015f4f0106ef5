-- Tables read and written only by the Configuracoes methods in src/Configuracoes.Pet.vb
-- (login version check, sangria, pet and veterinary agenda, bank register).

CREATE TABLE [dbo].[WelroRentbVersao] (
    [IdNumero] [int] IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Sistema] [nvarchar](50) NULL,
    [Versao] [nvarchar](20) NULL
)
GO
-- login compares this with the program's Major.Minor and offers the updater when they differ.
INSERT INTO [dbo].[WelroRentbVersao] ([Sistema], [Versao]) VALUES (N'WelroRen', N'1.0')
GO
CREATE TABLE [dbo].[WelroRentbSangriaCaixa] (
    [IdNumero] [int] IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [NomeCaixa] [nvarchar](50) NULL,
    [IdCaixa] [int] NULL,
    [Valor] [decimal](18, 2) NULL,
    [IdResp] [int] NULL,
    [Data] [datetime] NULL,
    [IdAdmin] [int] NULL,
    [Dinheiro] [decimal](18, 2) NULL,
    [Debito] [decimal](18, 2) NULL,
    [Credito] [decimal](18, 2) NULL,
    [Hora] [nvarchar](20) NULL,
    [Usuario] [nvarchar](100) NULL
)
GO
CREATE TABLE [dbo].[WelroRentbBanco] (
    [IdNumero] [int] IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Banco] [nvarchar](100) NULL,
    [NumeroBanco] [nvarchar](20) NULL,
    [Agencia] [nvarchar](20) NULL,
    [IdAdmin] [int] NULL
)
GO
CREATE TABLE [dbo].[WelroRentbPet] (
    [IdNumero] [int] IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Nome] [nvarchar](100) NULL,
    [Especie] [nvarchar](50) NULL,
    [Raca] [nvarchar](50) NULL,
    [Cor] [nvarchar](50) NULL,
    [Sexo] [nvarchar](20) NULL,
    [Nascimento] [datetime] NULL,
    [Cliente] [nvarchar](100) NULL,
    [Obs] [nvarchar](500) NULL,
    [IdAdmin] [int] NULL
)
GO
CREATE TABLE [dbo].[WelroRentbVacinaPet] (
    [IdNumero] [int] IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Data] [datetime] NULL,
    [Vacina] [nvarchar](100) NULL,
    [Dose] [nvarchar](20) NULL,
    [Pet] [nvarchar](100) NULL,
    [Propriedade] [nvarchar](100) NULL,
    [IdAdmin] [int] NULL
)
GO
CREATE TABLE [dbo].[WelroRentbProntuarioPet] (
    [IdNumero] [int] IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Data] [datetime] NULL,
    [Prontuario] [nvarchar](max) NULL,
    [Pet] [nvarchar](100) NULL,
    [Propriedade] [nvarchar](100) NULL,
    [IdAdmin] [int] NULL
)
GO
CREATE TABLE [dbo].[WelroRentbReceituarioPet] (
    [IdNumero] [int] IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Data] [datetime] NULL,
    [Prontuario] [nvarchar](max) NULL,
    [Pet] [nvarchar](100) NULL,
    [Propriedade] [nvarchar](100) NULL,
    [Medicacao] [nvarchar](max) NULL,
    [IdAdmin] [int] NULL
)
GO
CREATE TABLE [dbo].[WelroRentbAgendaVeterinario] (
    [IdNumero] [int] IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Data] [datetime] NULL,
    [Cliente] [nvarchar](100) NULL,
    [Hora] [datetime] NULL,
    [Atendente] [nvarchar](100) NULL,
    [Categoria] [nvarchar](100) NULL,
    [Pet] [nvarchar](100) NULL,
    [Raca] [nvarchar](50) NULL,
    [Descricao] [nvarchar](max) NULL,
    [IdAdmin] [int] NULL
)
GO
CREATE TABLE [dbo].[WelroRentbCategoriaAgendaVeterinario] (
    [IdNumero] [int] IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Categoria] [nvarchar](100) NULL,
    [Valor] [decimal](18, 2) NULL,
    [IdAdmin] [int] NULL
)
GO
