-- SMSEngine database: the tables that the client's SQL uses, in plain T-SQL.
-- The engine that sends the SMS reads messages in PENDIENTE and writes status, sent, received and result.

CREATE TABLE [dbo].[messages] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [referenceid] nvarchar(50) NULL,
    [status] nvarchar(20) NULL,
    [channel] nvarchar(50) NULL,
    [sent] datetime NULL,
    [received] datetime NULL,
    [scheduled] datetime NULL,
    [lastupdate] datetime NULL,
    [sender] nvarchar(50) NULL,
    [recepient] nvarchar(50) NULL,
    [body] nvarchar(MAX) NULL,
    [isalert] bit NULL,
    [result] nvarchar(200) NULL,
    [type] nvarchar(50) NULL,
    [idcarga] int NULL,
    [idenvio] int NULL,
    [priority] smallint NULL,
    [codigo] bigint NULL,
    [usuario] nvarchar(50) NULL
)
GO

CREATE TABLE [dbo].[messagesIn] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [channel] nvarchar(50) NULL,
    [lastupdated] datetime NULL,
    [type] nvarchar(50) NULL,
    [sender] nvarchar(50) NULL,
    [body] nvarchar(MAX) NULL
)
GO

CREATE TABLE [dbo].[EnviosProgramados] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [descripcion] nvarchar(200) NULL,
    [fecha] datetime NULL,
    [usuario] nvarchar(50) NULL,
    [habilitado] bit NULL
)
GO

CREATE TABLE [dbo].[logCargadeDatos] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [fecha] datetime NOT NULL DEFAULT (GETDATE()),
    [tipo] nvarchar(50) NULL,
    [mensajes] int NULL,
    [comentarios] nvarchar(500) NULL,
    [fechaCuotas] datetime NULL,
    [tiporecordatorio] int NULL,
    [cuotas] int NULL,
    [usuario] nvarchar(50) NULL
)
GO

CREATE TABLE [dbo].[listas] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [nombre] nvarchar(100) NULL,
    [tipo] nvarchar(50) NULL,
    [idusuario] nvarchar(50) NULL
)
GO

CREATE TABLE [dbo].[lista_numeros] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [idlista] int NOT NULL,
    [telefono] nvarchar(50) NULL,
    [fecha] datetime NOT NULL DEFAULT (GETDATE())
)
GO

CREATE TABLE [dbo].[plantillas] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [texto] nvarchar(500) NULL,
    [tipo] nvarchar(50) NULL,
    [fecha] datetime NULL,
    [idusuario] nvarchar(50) NULL
)
GO

CREATE VIEW [dbo].[vEnviosxHora] AS
SELECT CAST(sent AS date) AS fecha, DATEPART(hour, sent) AS hora, COUNT(*) AS mensajes
FROM [dbo].[messages]
WHERE sent IS NOT NULL
GROUP BY CAST(sent AS date), DATEPART(hour, sent)
GO
