-- Procedimientos de los dashboards de src/Dashboards.

-- Perfil prescriptivo de un médico (Dashboards/dashboardPerfilPrescriptivo.xml, frmPerfilPrescriptivoMedico): sus prescripciones
-- de los doce meses hasta el mes de corte, por mes y presentación, propias o de la competencia; @p_cod_colab 9999 = todos los colaboradores.
CREATE PROCEDURE [prescr].[SP_GetDashboardPerfilPrescriptivoMedico]
    @p_fecha_corte datetime,
    @p_cod_colab int,
    @p_cod_medico_auditoria varchar(20)
AS
BEGIN
    SET NOCOUNT ON;
    SELECT f.fecha_ord, DATENAME(month, f.fecha_ord) + ' ' + CAST(YEAR(f.fecha_ord) AS varchar(4)) AS mes, ISNULL(pr.producto, '') AS producto,
           pr.presentacion, ISNULL(lb.NOMBRE, '') AS laboratorio,
           CASE WHEN f.cod_presentacion IN (SELECT COD_PRESENTACION_RX FROM dbo.T_ITEMS WHERE COD_PRESENTACION_RX IS NOT NULL) THEN 'PRODUCTO PROPIO' ELSE 'PRODUCTO COMPETENCIA' END AS tipo_producto,
           SUM(f.PRESCRIPCIONES) AS prescripciones
    FROM prescr.T_FACT_AUDITRX f
    LEFT JOIN prescr.T_PRESENTACION_RX pr ON pr.cod_presentacion = f.cod_presentacion
    LEFT JOIN prescr.T_LABORATORIOS_RX lb ON lb.COD_LAB = pr.cod_lab
    WHERE f.cod_medico_auditoria = @p_cod_medico_auditoria
      AND (@p_cod_colab = 9999 OR f.COD_COLAB = @p_cod_colab)
      AND f.fecha_ord >= DATEADD(month, -11, @p_fecha_corte) AND f.fecha_ord < DATEADD(month, 1, @p_fecha_corte)
    GROUP BY f.fecha_ord, f.cod_presentacion, pr.producto, pr.presentacion, lb.NOMBRE
    ORDER BY f.fecha_ord, producto, pr.presentacion
END
GO
