-- Vistas de la base de seguridad.

CREATE VIEW [dbo].[v_app_USERS] AS
SELECT UserId, UserName + ' - ' + FirstName + ' ' + LastName AS usuario
FROM dbo.Users
GO

CREATE VIEW [dbo].[v_app_SecurityRight] AS
SELECT SecurityRightID, SecurityRight + ' (' + CAST(SecurityRightID AS varchar(12)) + ')' AS modulo
FROM dbo.SecurityRight
GO
