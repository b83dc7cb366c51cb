-- Procedimientos que las pantallas llaman al abrirse.

-- Bricks de una provincia: los asignados al colaborador en la versión anio/mes (ASOCIADO) y los que no tiene (NO ASOCIADO).
CREATE PROCEDURE [dbo].[SP_GetBricksAsociadosyNoAsociadosxColaborador]
    @p_provincia varchar(50),
    @p_cod_colab int,
    @p_anio int,
    @p_mes varchar(14)
AS
BEGIN
    SELECT br.ANIO AS anio, br.MES AS mes, br.COD_COLAB AS cod_colab, c.NOMBRE AS colaborador, b.cod_brick, br.COD_SEG AS cod_seg,
           s.DES_SEGMENTO + ' (' + ISNULL(s.COD_LINEA, '') + ')' AS segmento, br.TIPOVISITA AS tipovisita, b.provincia, b.ciudad,
           b.brick + ' (' + b.cod_brick + ')' AS brick, 'ASOCIADO' AS asociado
    FROM ddd.T_BRICK_REP_SEG br
    INNER JOIN ddd.T_BRICK_DDD b ON b.cod_brick = br.COD_BRICK
    LEFT JOIN dbo.T_POBLACION p ON p.POBL_COD = b.pobl_cod
    LEFT JOIN dbo.T_COLABORADOR c ON c.COD_COLAB = br.COD_COLAB
    LEFT JOIN ddd.T_SEGMENTOS s ON s.COD_SEG = br.COD_SEG
    WHERE br.COD_COLAB = @p_cod_colab AND br.ANIO = @p_anio AND br.MES = @p_mes
      AND (p.PROV_COD = @p_provincia OR b.provincia = @p_provincia)
    UNION ALL
    SELECT @p_anio, @p_mes, @p_cod_colab, c.NOMBRE, b.cod_brick, NULL, NULL, NULL, b.provincia, b.ciudad,
           b.brick + ' (' + b.cod_brick + ')', 'NO ASOCIADO'
    FROM ddd.T_BRICK_DDD b
    LEFT JOIN dbo.T_POBLACION p ON p.POBL_COD = b.pobl_cod
    LEFT JOIN dbo.T_COLABORADOR c ON c.COD_COLAB = @p_cod_colab
    WHERE (p.PROV_COD = @p_provincia OR b.provincia = @p_provincia)
      AND b.cod_brick NOT IN (SELECT COD_BRICK FROM ddd.T_BRICK_REP_SEG WHERE COD_COLAB = @p_cod_colab AND ANIO = @p_anio AND MES = @p_mes)
END
GO

-- Poblaciones de una provincia: las asignadas al colaborador en la versión anio/mes (ASOCIADO) y las que no tiene (NO ASOCIADO).
CREATE PROCEDURE [dbo].[SP_GetPoblacionesNoAsociadasxProvincia]
    @p_provincia varchar(50),
    @p_cod_colab int,
    @p_anio int,
    @p_mes varchar(12)
AS
BEGIN
    SELECT CAST(r.ANIO AS varchar(50)) AS anio, r.MES AS mes, CAST(r.COD_COLAB AS varchar(50)) AS cod_colab, p.POBL_COD AS pobl_cod,
           r.TIPO AS tipovisita, c.NOMBRE AS colaborador, p.PROVINCIA AS provincia, ISNULL(p.POBLACION, '') + ' (' + p.POBL_COD + ')' AS poblacion,
           'ASOCIADO' AS asociado, p.CIUDAD AS ciudad
    FROM dbo.T_POBLACIONXREPRESXVISITA r
    INNER JOIN dbo.T_POBLACION p ON p.POBL_COD = r.COD_POB
    LEFT JOIN dbo.T_COLABORADOR c ON c.COD_COLAB = r.COD_COLAB
    WHERE r.COD_COLAB = @p_cod_colab AND r.ANIO = @p_anio AND r.MES = @p_mes
      AND (p.PROV_COD = @p_provincia OR p.PROVINCIA = @p_provincia)
    UNION ALL
    SELECT CAST(@p_anio AS varchar(50)), @p_mes, CAST(@p_cod_colab AS varchar(50)), p.POBL_COD, NULL, c.NOMBRE, p.PROVINCIA,
           ISNULL(p.POBLACION, '') + ' (' + p.POBL_COD + ')', 'NO ASOCIADO', p.CIUDAD
    FROM dbo.T_POBLACION p
    LEFT JOIN dbo.T_COLABORADOR c ON c.COD_COLAB = @p_cod_colab
    WHERE (p.PROV_COD = @p_provincia OR p.PROVINCIA = @p_provincia)
      AND p.POBL_COD NOT IN (SELECT COD_POB FROM dbo.T_POBLACIONXREPRESXVISITA WHERE COD_COLAB = @p_cod_colab AND ANIO = @p_anio AND MES = @p_mes)
END
GO
