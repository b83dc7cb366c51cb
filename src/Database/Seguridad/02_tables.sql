-- Tablas de la base de seguridad (usuarios, grupos y permisos).

CREATE TABLE [dbo].[SecurityGroupAssigns] (
    [AssignID] int IDENTITY(1,1) NOT NULL,
    [UserId] int NOT NULL,
    [SecurityGroupId] int NOT NULL,
    PRIMARY KEY ([AssignID])
)
GO

CREATE TABLE [dbo].[SecurityGroups] (
    [SecurityGroupID] int IDENTITY(1,1) NOT NULL,
    [Name] varchar(50),
    [DisplayName] varchar(50),
    PRIMARY KEY ([SecurityGroupID])
)
GO

CREATE TABLE [dbo].[SecurityRight] (
    [SecurityRightID] int NOT NULL,
    [SecurityRight] varchar(60),
    PRIMARY KEY ([SecurityRightID]),
    UNIQUE ([SecurityRight])
)
GO

CREATE TABLE [dbo].[SecurityRightAssign] (
    [AssignID] int IDENTITY(1,1) NOT NULL,
    [SecurityGroupID] int NOT NULL,
    [SecurityRightID] int NOT NULL,
    PRIMARY KEY ([AssignID])
)
GO

CREATE TABLE [dbo].[Users] (
    [UserId] int IDENTITY(1,1) NOT NULL,
    [UserName] varchar(50) NOT NULL,
    [Password] varchar(256) NOT NULL,
    [FirstName] varchar(50) NOT NULL,
    [LastName] varchar(50) NOT NULL,
    [Citizenship] varchar(50),
    [CodigoEmpresa] varchar(10) NOT NULL,
    PRIMARY KEY ([UserId]),
    UNIQUE ([UserName])
)
GO
