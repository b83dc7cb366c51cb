-- Funciones escalares que el programa llama en sus SELECT.

-- 1 = colaborador operativo, 2 = supervisor (tiene colaboradores a su cargo).
CREATE FUNCTION [dbo].[fn_obtieneTipoColaborador] (@p_cod_colab int)
RETURNS int
AS
BEGIN
    DECLARE @tipo int
    SET @tipo = 1
    IF EXISTS (SELECT 1 FROM dbo.T_COLABORADOR WHERE T_C_COD_COLAB = @p_cod_colab AND COD_COLAB <> @p_cod_colab)
        SET @tipo = 2
    RETURN @tipo
END
GO

-- Cadena vacía cuando los pesos de apoyo de cada segmento que apoya suman como máximo 1 (100 %);
-- si no, el mensaje que se muestra al usuario.
CREATE FUNCTION [dbo].[validaIntegridadInformacionPesosLineasApoyo] ()
RETURNS varchar(4000)
AS
BEGIN
    DECLARE @mensaje varchar(4000)
    DECLARE @cod_seg int
    SET @mensaje = ''
    SET @cod_seg = (SELECT MIN(COD_SEG_QUEAPOYA) FROM dbo.T_CONFIGURACION_SEGMENTOS_APOYO
                    WHERE COD_SEG_QUEAPOYA IN (SELECT COD_SEG_QUEAPOYA FROM dbo.T_CONFIGURACION_SEGMENTOS_APOYO
                                               GROUP BY COD_SEG_QUEAPOYA HAVING SUM(PESO_APOYO) > 1))
    IF @cod_seg IS NOT NULL
        SET @mensaje = 'Los pesos de apoyo del segmento ' + CAST(@cod_seg AS varchar(12)) + ' suman más de 100%. Corrija la configuración de planes comerciales de apoyo.'
    RETURN @mensaje
END
GO
