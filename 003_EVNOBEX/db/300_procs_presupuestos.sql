-- EVNOBEX database, MariaDB dialect: the stored procedures of the budget summaries
-- (frmPresupuestos_Resumen, frmPresupuestos_Exportacion, frmProyectos_Partidas_Resumen, frmSel_Dep_Sub_Proy).
-- Every sum comes from the projects' budget lines (Proyectos_Partidas): the months Enero..Diciembre,
-- Costo as the programmed amount, the chapter as the first digit of the line's Num_Partida (2xxx -> 2000).
-- The authorised amount of a project is its Costo (the sum of what its funding sources give it, as
-- frmProyectos keeps it); of a funding source, the Aportacion it gives the project.
-- A project belongs to its subdependencia (Proyectos.Id_Subdependencia) and through it to a dependencia;
-- its cycle is the year of Fecha_Inicial; a deleted project (Estatus 'ELIMINADO') counts nowhere.
-- A parameter given as 0 means "all" (the callers send 0 when nothing is chosen). Parameters p_<Name> take the callers' @<Name>.
SET NAMES utf8mb4;

DELIMITER $$

-- ---------------------------------------------------------------------------------------------------
-- By month
-- ---------------------------------------------------------------------------------------------------

DROP PROCEDURE IF EXISTS `_ResumenPresupuestal_xMes_xIdProyecto`$$
CREATE PROCEDURE `_ResumenPresupuestal_xMes_xIdProyecto`(IN p_Id_Proyecto INT)
BEGIN
    SELECT p.Id_Proyecto, d.Id_Dependencia, d.Num_Dependencia, d.Dependencia, s.Subdependencia,
           p.Num_Proyecto, p.Proyecto,
           CAST(SUM(COALESCE(pp.Enero, 0)) AS DECIMAL(18,2)) AS Sum_Enero, CAST(SUM(COALESCE(pp.Febrero, 0)) AS DECIMAL(18,2)) AS Sum_Febrero,
           CAST(SUM(COALESCE(pp.Marzo, 0)) AS DECIMAL(18,2)) AS Sum_Marzo, CAST(SUM(COALESCE(pp.Abril, 0)) AS DECIMAL(18,2)) AS Sum_Abril,
           CAST(SUM(COALESCE(pp.Mayo, 0)) AS DECIMAL(18,2)) AS Sum_Mayo, CAST(SUM(COALESCE(pp.Junio, 0)) AS DECIMAL(18,2)) AS Sum_Junio,
           CAST(SUM(COALESCE(pp.Julio, 0)) AS DECIMAL(18,2)) AS Sum_Julio, CAST(SUM(COALESCE(pp.Agosto, 0)) AS DECIMAL(18,2)) AS Sum_Agosto,
           CAST(SUM(COALESCE(pp.Septiembre, 0)) AS DECIMAL(18,2)) AS Sum_Septiembre, CAST(SUM(COALESCE(pp.Octubre, 0)) AS DECIMAL(18,2)) AS Sum_Octubre,
           CAST(SUM(COALESCE(pp.Noviembre, 0)) AS DECIMAL(18,2)) AS Sum_Noviembre, CAST(SUM(COALESCE(pp.Diciembre, 0)) AS DECIMAL(18,2)) AS Sum_Diciembre,
           CAST(SUM(pp.Costo) AS DECIMAL(18,2)) AS Sum_Programado,
           p.Costo AS Autorizado
      FROM Proyectos_Partidas pp
      JOIN Proyectos p ON p.Id_Proyecto = pp.Id_Proyecto AND p.Estatus <> 'ELIMINADO'
      JOIN Cat_Subdependencias s ON s.Id_Subdependencia = p.Id_Subdependencia
      JOIN Cat_Dependencias d ON d.Id_Dependencia = s.Id_Dependencia
     WHERE (p_Id_Proyecto = 0 OR pp.Id_Proyecto = p_Id_Proyecto)
     GROUP BY p.Id_Proyecto, d.Id_Dependencia, d.Num_Dependencia, d.Dependencia, s.Subdependencia, p.Num_Proyecto, p.Proyecto, p.Costo
     ORDER BY d.Num_Dependencia, p.Num_Proyecto;
END$$

DROP PROCEDURE IF EXISTS `_ResumenPresupuestal_xMes_xInstitucion`$$
CREATE PROCEDURE `_ResumenPresupuestal_xMes_xInstitucion`(IN p_Ciclo INT)
BEGIN
    SELECT COALESCE((SELECT Nombre_Comercial FROM Empresa LIMIT 1), '') AS Institucion,
           COUNT(DISTINCT pp.Id_Proyecto) AS Num_Proyectos,
           CAST(COALESCE(SUM(pp.Enero), 0) AS DECIMAL(18,2)) AS Sum_Enero,
           CAST(COALESCE(SUM(pp.Febrero), 0) AS DECIMAL(18,2)) AS Sum_Febrero,
           CAST(COALESCE(SUM(pp.Marzo), 0) AS DECIMAL(18,2)) AS Sum_Marzo,
           CAST(COALESCE(SUM(pp.Abril), 0) AS DECIMAL(18,2)) AS Sum_Abril,
           CAST(COALESCE(SUM(pp.Mayo), 0) AS DECIMAL(18,2)) AS Sum_Mayo,
           CAST(COALESCE(SUM(pp.Junio), 0) AS DECIMAL(18,2)) AS Sum_Junio,
           CAST(COALESCE(SUM(pp.Julio), 0) AS DECIMAL(18,2)) AS Sum_Julio,
           CAST(COALESCE(SUM(pp.Agosto), 0) AS DECIMAL(18,2)) AS Sum_Agosto,
           CAST(COALESCE(SUM(pp.Septiembre), 0) AS DECIMAL(18,2)) AS Sum_Septiembre,
           CAST(COALESCE(SUM(pp.Octubre), 0) AS DECIMAL(18,2)) AS Sum_Octubre,
           CAST(COALESCE(SUM(pp.Noviembre), 0) AS DECIMAL(18,2)) AS Sum_Noviembre,
           CAST(COALESCE(SUM(pp.Diciembre), 0) AS DECIMAL(18,2)) AS Sum_Diciembre,
           CAST(COALESCE(SUM(pp.Costo), 0) AS DECIMAL(18,2)) AS Sum_Programado,
           CAST(0 AS DECIMAL(18,2)) AS Autorizado
      FROM Proyectos_Partidas pp
      JOIN Proyectos p ON p.Id_Proyecto = pp.Id_Proyecto AND p.Estatus <> 'ELIMINADO'
     WHERE (p_Ciclo = 0 OR YEAR(p.Fecha_Inicial) = p_Ciclo);
END$$

DROP PROCEDURE IF EXISTS `_ResumenPresupuestal_xMes_xInstitucion_Autorizado`$$
CREATE PROCEDURE `_ResumenPresupuestal_xMes_xInstitucion_Autorizado`(IN p_Ciclo INT)
BEGIN
    SELECT CAST(COALESCE(SUM(p.Costo), 0) AS DECIMAL(18,2)) AS Sum_Autorizado
      FROM Proyectos p
     WHERE p.Estatus <> 'ELIMINADO' AND (p_Ciclo = 0 OR YEAR(p.Fecha_Inicial) = p_Ciclo);
END$$

DROP PROCEDURE IF EXISTS `_ResumenPresupuestal_xMes_xIdDependencia`$$
CREATE PROCEDURE `_ResumenPresupuestal_xMes_xIdDependencia`(IN p_Ciclo INT, IN p_Id_Dependencia INT)
BEGIN
    SELECT d.Id_Dependencia, d.Num_Dependencia, d.Dependencia,
           COUNT(DISTINCT pp.Id_Proyecto) AS Num_Proyectos,
           CAST(SUM(COALESCE(pp.Enero, 0)) AS DECIMAL(18,2)) AS Sum_Enero, CAST(SUM(COALESCE(pp.Febrero, 0)) AS DECIMAL(18,2)) AS Sum_Febrero,
           CAST(SUM(COALESCE(pp.Marzo, 0)) AS DECIMAL(18,2)) AS Sum_Marzo, CAST(SUM(COALESCE(pp.Abril, 0)) AS DECIMAL(18,2)) AS Sum_Abril,
           CAST(SUM(COALESCE(pp.Mayo, 0)) AS DECIMAL(18,2)) AS Sum_Mayo, CAST(SUM(COALESCE(pp.Junio, 0)) AS DECIMAL(18,2)) AS Sum_Junio,
           CAST(SUM(COALESCE(pp.Julio, 0)) AS DECIMAL(18,2)) AS Sum_Julio, CAST(SUM(COALESCE(pp.Agosto, 0)) AS DECIMAL(18,2)) AS Sum_Agosto,
           CAST(SUM(COALESCE(pp.Septiembre, 0)) AS DECIMAL(18,2)) AS Sum_Septiembre, CAST(SUM(COALESCE(pp.Octubre, 0)) AS DECIMAL(18,2)) AS Sum_Octubre,
           CAST(SUM(COALESCE(pp.Noviembre, 0)) AS DECIMAL(18,2)) AS Sum_Noviembre, CAST(SUM(COALESCE(pp.Diciembre, 0)) AS DECIMAL(18,2)) AS Sum_Diciembre,
           CAST(SUM(pp.Costo) AS DECIMAL(18,2)) AS Sum_Programado,
           (SELECT CAST(COALESCE(SUM(p2.Costo), 0) AS DECIMAL(18,2))
              FROM Proyectos p2
              JOIN Cat_Subdependencias s2 ON s2.Id_Subdependencia = p2.Id_Subdependencia
             WHERE s2.Id_Dependencia = d.Id_Dependencia AND p2.Estatus <> 'ELIMINADO'
               AND (p_Ciclo = 0 OR YEAR(p2.Fecha_Inicial) = p_Ciclo)) AS Autorizado
      FROM Proyectos_Partidas pp
      JOIN Proyectos p ON p.Id_Proyecto = pp.Id_Proyecto AND p.Estatus <> 'ELIMINADO'
      JOIN Cat_Subdependencias s ON s.Id_Subdependencia = p.Id_Subdependencia
      JOIN Cat_Dependencias d ON d.Id_Dependencia = s.Id_Dependencia
     WHERE (p_Ciclo = 0 OR YEAR(p.Fecha_Inicial) = p_Ciclo)
       AND (p_Id_Dependencia = 0 OR d.Id_Dependencia = p_Id_Dependencia)
     GROUP BY d.Id_Dependencia, d.Num_Dependencia, d.Dependencia
     ORDER BY d.Num_Dependencia;
END$$

DROP PROCEDURE IF EXISTS `_ResumenPresupuestal_xMes_xIdDependencia_Autorizado`$$
CREATE PROCEDURE `_ResumenPresupuestal_xMes_xIdDependencia_Autorizado`(IN p_Ciclo INT, IN p_Id_Dependencia INT)
BEGIN
    SELECT CAST(COALESCE(SUM(p.Costo), 0) AS DECIMAL(18,2)) AS Sum_Autorizado
      FROM Proyectos p
      JOIN Cat_Subdependencias s ON s.Id_Subdependencia = p.Id_Subdependencia
     WHERE p.Estatus <> 'ELIMINADO' AND (p_Ciclo = 0 OR YEAR(p.Fecha_Inicial) = p_Ciclo)
       AND (p_Id_Dependencia = 0 OR s.Id_Dependencia = p_Id_Dependencia);
END$$

DROP PROCEDURE IF EXISTS `_ResumenPresupuestal_xMes_xIdSubdependencia`$$
CREATE PROCEDURE `_ResumenPresupuestal_xMes_xIdSubdependencia`(IN p_Ciclo INT, IN p_Id_Subdependencia INT)
BEGIN
    SELECT d.Id_Dependencia, d.Dependencia, s.Id_Subdependencia, s.Num_Subdependencia, s.Subdependencia,
           COUNT(DISTINCT pp.Id_Proyecto) AS Num_Proyectos,
           CAST(SUM(COALESCE(pp.Enero, 0)) AS DECIMAL(18,2)) AS Sum_Enero, CAST(SUM(COALESCE(pp.Febrero, 0)) AS DECIMAL(18,2)) AS Sum_Febrero,
           CAST(SUM(COALESCE(pp.Marzo, 0)) AS DECIMAL(18,2)) AS Sum_Marzo, CAST(SUM(COALESCE(pp.Abril, 0)) AS DECIMAL(18,2)) AS Sum_Abril,
           CAST(SUM(COALESCE(pp.Mayo, 0)) AS DECIMAL(18,2)) AS Sum_Mayo, CAST(SUM(COALESCE(pp.Junio, 0)) AS DECIMAL(18,2)) AS Sum_Junio,
           CAST(SUM(COALESCE(pp.Julio, 0)) AS DECIMAL(18,2)) AS Sum_Julio, CAST(SUM(COALESCE(pp.Agosto, 0)) AS DECIMAL(18,2)) AS Sum_Agosto,
           CAST(SUM(COALESCE(pp.Septiembre, 0)) AS DECIMAL(18,2)) AS Sum_Septiembre, CAST(SUM(COALESCE(pp.Octubre, 0)) AS DECIMAL(18,2)) AS Sum_Octubre,
           CAST(SUM(COALESCE(pp.Noviembre, 0)) AS DECIMAL(18,2)) AS Sum_Noviembre, CAST(SUM(COALESCE(pp.Diciembre, 0)) AS DECIMAL(18,2)) AS Sum_Diciembre,
           CAST(SUM(pp.Costo) AS DECIMAL(18,2)) AS Sum_Programado,
           (SELECT CAST(COALESCE(SUM(p2.Costo), 0) AS DECIMAL(18,2))
              FROM Proyectos p2
             WHERE p2.Id_Subdependencia = s.Id_Subdependencia AND p2.Estatus <> 'ELIMINADO'
               AND (p_Ciclo = 0 OR YEAR(p2.Fecha_Inicial) = p_Ciclo)) AS Autorizado
      FROM Proyectos_Partidas pp
      JOIN Proyectos p ON p.Id_Proyecto = pp.Id_Proyecto AND p.Estatus <> 'ELIMINADO'
      JOIN Cat_Subdependencias s ON s.Id_Subdependencia = p.Id_Subdependencia
      JOIN Cat_Dependencias d ON d.Id_Dependencia = s.Id_Dependencia
     WHERE (p_Ciclo = 0 OR YEAR(p.Fecha_Inicial) = p_Ciclo)
       AND (p_Id_Subdependencia = 0 OR s.Id_Subdependencia = p_Id_Subdependencia)
     GROUP BY d.Id_Dependencia, d.Dependencia, s.Id_Subdependencia, s.Num_Subdependencia, s.Subdependencia
     ORDER BY d.Num_Dependencia, s.Num_Subdependencia;
END$$

DROP PROCEDURE IF EXISTS `_ResumenPresupuestal_xMes_xIdSubdependencia_Autorizado`$$
CREATE PROCEDURE `_ResumenPresupuestal_xMes_xIdSubdependencia_Autorizado`(IN p_Ciclo INT, IN p_Id_Subdependencia INT)
BEGIN
    SELECT CAST(COALESCE(SUM(p.Costo), 0) AS DECIMAL(18,2)) AS Sum_Autorizado
      FROM Proyectos p
     WHERE p.Estatus <> 'ELIMINADO' AND (p_Ciclo = 0 OR YEAR(p.Fecha_Inicial) = p_Ciclo)
       AND (p_Id_Subdependencia = 0 OR p.Id_Subdependencia = p_Id_Subdependencia);
END$$

DROP PROCEDURE IF EXISTS `_ResumenPresupuestal_xMes_xProyecto_xFuente`$$
CREATE PROCEDURE `_ResumenPresupuestal_xMes_xProyecto_xFuente`(IN p_Id_Proyecto INT)
BEGIN
    SELECT p.Id_Proyecto, pp.Id_Subfuente, d.Dependencia, p.Num_Proyecto, p.Proyecto,
           sf.Num_Subfuente, sf.Subfuente,
           CAST(SUM(COALESCE(pp.Enero, 0)) AS DECIMAL(18,2)) AS Sum_Enero, CAST(SUM(COALESCE(pp.Febrero, 0)) AS DECIMAL(18,2)) AS Sum_Febrero,
           CAST(SUM(COALESCE(pp.Marzo, 0)) AS DECIMAL(18,2)) AS Sum_Marzo, CAST(SUM(COALESCE(pp.Abril, 0)) AS DECIMAL(18,2)) AS Sum_Abril,
           CAST(SUM(COALESCE(pp.Mayo, 0)) AS DECIMAL(18,2)) AS Sum_Mayo, CAST(SUM(COALESCE(pp.Junio, 0)) AS DECIMAL(18,2)) AS Sum_Junio,
           CAST(SUM(COALESCE(pp.Julio, 0)) AS DECIMAL(18,2)) AS Sum_Julio, CAST(SUM(COALESCE(pp.Agosto, 0)) AS DECIMAL(18,2)) AS Sum_Agosto,
           CAST(SUM(COALESCE(pp.Septiembre, 0)) AS DECIMAL(18,2)) AS Sum_Septiembre, CAST(SUM(COALESCE(pp.Octubre, 0)) AS DECIMAL(18,2)) AS Sum_Octubre,
           CAST(SUM(COALESCE(pp.Noviembre, 0)) AS DECIMAL(18,2)) AS Sum_Noviembre, CAST(SUM(COALESCE(pp.Diciembre, 0)) AS DECIMAL(18,2)) AS Sum_Diciembre,
           CAST(SUM(pp.Costo) AS DECIMAL(18,2)) AS Sum_Programado,
           CAST(COALESCE(MAX(ps.Aportacion), 0) AS DECIMAL(18,2)) AS Autorizado
      FROM Proyectos_Partidas pp
      JOIN Proyectos p ON p.Id_Proyecto = pp.Id_Proyecto AND p.Estatus <> 'ELIMINADO'
      JOIN Cat_Subdependencias s ON s.Id_Subdependencia = p.Id_Subdependencia
      JOIN Cat_Dependencias d ON d.Id_Dependencia = s.Id_Dependencia
      LEFT JOIN Cat_Subfuentes sf ON sf.Id_Subfuente = pp.Id_Subfuente
      LEFT JOIN Proyectos_Subfuentes ps ON ps.Id_Proyecto = pp.Id_Proyecto AND ps.Id_Subfuente = pp.Id_Subfuente
     WHERE (p_Id_Proyecto = 0 OR pp.Id_Proyecto = p_Id_Proyecto)
     GROUP BY p.Id_Proyecto, pp.Id_Subfuente, d.Num_Dependencia, d.Dependencia, p.Num_Proyecto, p.Proyecto, sf.Num_Subfuente, sf.Subfuente
     ORDER BY d.Num_Dependencia, p.Num_Proyecto, sf.Num_Subfuente;
END$$

-- A budget code: project, program and subprogram (of the line's specific objective),
-- subdependencia, budget line (partida) and funding source.
DROP PROCEDURE IF EXISTS `_ResumenPresupuestal_xMes_xProyecto_xCodigo`$$
CREATE PROCEDURE `_ResumenPresupuestal_xMes_xProyecto_xCodigo`(IN p_Id_Proyecto INT)
BEGIN
    SELECT p.Id_Proyecto, oe.Id_Programa, oe.Id_Subprograma, p.Id_Subdependencia, pp.Id_Partida, pp.Id_Subfuente,
           d.Dependencia, p.Num_Proyecto, p.Proyecto,
           CONCAT_WS('-', s.Num_Cuenta, pg.Num_Programa, spg.Num_Subprograma, p.Clave_Presupuestal, pa.Num_Partida, sf.Num_Subfuente) AS Codigo_Presupuestal,
           pa.Num_Partida, pa.Partida,
           CAST(SUM(COALESCE(pp.Enero, 0)) AS DECIMAL(18,2)) AS Sum_Enero, CAST(SUM(COALESCE(pp.Febrero, 0)) AS DECIMAL(18,2)) AS Sum_Febrero,
           CAST(SUM(COALESCE(pp.Marzo, 0)) AS DECIMAL(18,2)) AS Sum_Marzo, CAST(SUM(COALESCE(pp.Abril, 0)) AS DECIMAL(18,2)) AS Sum_Abril,
           CAST(SUM(COALESCE(pp.Mayo, 0)) AS DECIMAL(18,2)) AS Sum_Mayo, CAST(SUM(COALESCE(pp.Junio, 0)) AS DECIMAL(18,2)) AS Sum_Junio,
           CAST(SUM(COALESCE(pp.Julio, 0)) AS DECIMAL(18,2)) AS Sum_Julio, CAST(SUM(COALESCE(pp.Agosto, 0)) AS DECIMAL(18,2)) AS Sum_Agosto,
           CAST(SUM(COALESCE(pp.Septiembre, 0)) AS DECIMAL(18,2)) AS Sum_Septiembre, CAST(SUM(COALESCE(pp.Octubre, 0)) AS DECIMAL(18,2)) AS Sum_Octubre,
           CAST(SUM(COALESCE(pp.Noviembre, 0)) AS DECIMAL(18,2)) AS Sum_Noviembre, CAST(SUM(COALESCE(pp.Diciembre, 0)) AS DECIMAL(18,2)) AS Sum_Diciembre,
           CAST(SUM(pp.Costo) AS DECIMAL(18,2)) AS Sum_Programado
      FROM Proyectos_Partidas pp
      JOIN Proyectos p ON p.Id_Proyecto = pp.Id_Proyecto AND p.Estatus <> 'ELIMINADO'
      JOIN Cat_Subdependencias s ON s.Id_Subdependencia = p.Id_Subdependencia
      JOIN Cat_Dependencias d ON d.Id_Dependencia = s.Id_Dependencia
      JOIN Cat_Partidas pa ON pa.Id_Partida = pp.Id_Partida
      LEFT JOIN Cat_Subfuentes sf ON sf.Id_Subfuente = pp.Id_Subfuente
      LEFT JOIN Proyectos_ObjetivosEspecificos oe ON oe.Id_Proyecto = pp.Id_Proyecto AND oe.Id_Objetivo_Especifico = pp.Id_Objetivo_Especifico
      LEFT JOIN Cat_Programas pg ON pg.Id_Programa = oe.Id_Programa
      LEFT JOIN Cat_Subprogramas spg ON spg.Id_Subprograma = oe.Id_Subprograma
     WHERE (p_Id_Proyecto = 0 OR pp.Id_Proyecto = p_Id_Proyecto)
     GROUP BY p.Id_Proyecto, oe.Id_Programa, oe.Id_Subprograma, p.Id_Subdependencia, pp.Id_Partida, pp.Id_Subfuente,
              d.Num_Dependencia, d.Dependencia, p.Num_Proyecto, p.Proyecto, s.Num_Cuenta, pg.Num_Programa, spg.Num_Subprograma,
              p.Clave_Presupuestal, pa.Num_Partida, pa.Partida, sf.Num_Subfuente
     ORDER BY d.Num_Dependencia, p.Num_Proyecto, Codigo_Presupuestal;
END$$

-- ---------------------------------------------------------------------------------------------------
-- By chapter (1000 .. 7000)
-- ---------------------------------------------------------------------------------------------------

DROP PROCEDURE IF EXISTS `_ResumenPresupuestal_xCapitulo_xIdProyecto`$$
CREATE PROCEDURE `_ResumenPresupuestal_xCapitulo_xIdProyecto`(IN p_Id_Proyecto INT)
BEGIN
    SELECT p.Id_Proyecto, d.Id_Dependencia, d.Num_Dependencia, d.Dependencia, s.Subdependencia,
           p.Num_Proyecto, p.Proyecto,
           CAST(SUM(CASE WHEN LEFT(pa.Num_Partida, 1) = '1' THEN pp.Costo ELSE 0 END) AS DECIMAL(18,2)) AS c1000,
           CAST(SUM(CASE WHEN LEFT(pa.Num_Partida, 1) = '2' THEN pp.Costo ELSE 0 END) AS DECIMAL(18,2)) AS c2000,
           CAST(SUM(CASE WHEN LEFT(pa.Num_Partida, 1) = '3' THEN pp.Costo ELSE 0 END) AS DECIMAL(18,2)) AS c3000,
           CAST(SUM(CASE WHEN LEFT(pa.Num_Partida, 1) = '4' THEN pp.Costo ELSE 0 END) AS DECIMAL(18,2)) AS c4000,
           CAST(SUM(CASE WHEN LEFT(pa.Num_Partida, 1) = '5' THEN pp.Costo ELSE 0 END) AS DECIMAL(18,2)) AS c5000,
           CAST(SUM(CASE WHEN LEFT(pa.Num_Partida, 1) = '6' THEN pp.Costo ELSE 0 END) AS DECIMAL(18,2)) AS c6000,
           CAST(SUM(CASE WHEN LEFT(pa.Num_Partida, 1) = '7' THEN pp.Costo ELSE 0 END) AS DECIMAL(18,2)) AS c7000,
           CAST(SUM(pp.Costo) AS DECIMAL(18,2)) AS Programado,
           p.Costo AS Autorizado
      FROM Proyectos_Partidas pp
      JOIN Proyectos p ON p.Id_Proyecto = pp.Id_Proyecto AND p.Estatus <> 'ELIMINADO'
      JOIN Cat_Subdependencias s ON s.Id_Subdependencia = p.Id_Subdependencia
      JOIN Cat_Dependencias d ON d.Id_Dependencia = s.Id_Dependencia
      JOIN Cat_Partidas pa ON pa.Id_Partida = pp.Id_Partida
     WHERE (p_Id_Proyecto = 0 OR pp.Id_Proyecto = p_Id_Proyecto)
     GROUP BY p.Id_Proyecto, d.Id_Dependencia, d.Num_Dependencia, d.Dependencia, s.Subdependencia, p.Num_Proyecto, p.Proyecto, p.Costo
     ORDER BY d.Num_Dependencia, p.Num_Proyecto;
END$$

-- One row for the institution with the chapter columns at zero: the form adds the chapter sums
-- of _ResumenPresupuestal_xCapituloSumas onto them and onto Programado.
DROP PROCEDURE IF EXISTS `_ResumenPresupuestal_xCapitulo_xInstitucion`$$
CREATE PROCEDURE `_ResumenPresupuestal_xCapitulo_xInstitucion`(IN p_Ciclo INT)
BEGIN
    SELECT COALESCE((SELECT Nombre_Comercial FROM Empresa LIMIT 1), '') AS Institucion,
           (SELECT COUNT(DISTINCT pp.Id_Proyecto) FROM Proyectos_Partidas pp
              JOIN Proyectos p ON p.Id_Proyecto = pp.Id_Proyecto AND p.Estatus <> 'ELIMINADO'
             WHERE (p_Ciclo = 0 OR YEAR(p.Fecha_Inicial) = p_Ciclo)) AS Num_Proyectos,
           CAST(0 AS DECIMAL(18,2)) AS c1000, CAST(0 AS DECIMAL(18,2)) AS c2000, CAST(0 AS DECIMAL(18,2)) AS c3000,
           CAST(0 AS DECIMAL(18,2)) AS c4000, CAST(0 AS DECIMAL(18,2)) AS c5000, CAST(0 AS DECIMAL(18,2)) AS c6000,
           CAST(0 AS DECIMAL(18,2)) AS c7000, CAST(0 AS DECIMAL(18,2)) AS Programado,
           (SELECT CAST(COALESCE(SUM(p.Costo), 0) AS DECIMAL(18,2)) FROM Proyectos p
             WHERE p.Estatus <> 'ELIMINADO' AND (p_Ciclo = 0 OR YEAR(p.Fecha_Inicial) = p_Ciclo)) AS Sum_Autorizado;
END$$

DROP PROCEDURE IF EXISTS `_ResumenPresupuestal_xCapituloSumas`$$
CREATE PROCEDURE `_ResumenPresupuestal_xCapituloSumas`(IN p_Ciclo INT)
BEGIN
    SELECT CAST(LEFT(pa.Num_Partida, 1) AS SIGNED) AS Capitulo, CAST(SUM(pp.Costo) AS DECIMAL(18,2)) AS Sum_Costo
      FROM Proyectos_Partidas pp
      JOIN Proyectos p ON p.Id_Proyecto = pp.Id_Proyecto AND p.Estatus <> 'ELIMINADO'
      JOIN Cat_Partidas pa ON pa.Id_Partida = pp.Id_Partida
     WHERE (p_Ciclo = 0 OR YEAR(p.Fecha_Inicial) = p_Ciclo)
     GROUP BY CAST(LEFT(pa.Num_Partida, 1) AS SIGNED)
     ORDER BY Capitulo;
END$$

-- The codes of a project with the chapter columns at zero: the form adds, per code, the sums of
-- _ResumenPresupuestal_xCapituloSumas_IdPy_IdPg_IdSubpg_IdSubdep_IdPar_IdSubf.
DROP PROCEDURE IF EXISTS `_ResumenPresupuestal_xCapitulo_xProyecto_xCodigo`$$
CREATE PROCEDURE `_ResumenPresupuestal_xCapitulo_xProyecto_xCodigo`(IN p_Id_Proyecto INT)
BEGIN
    SELECT p.Id_Proyecto, oe.Id_Programa, oe.Id_Subprograma, p.Id_Subdependencia, pp.Id_Partida, pp.Id_Subfuente,
           d.Dependencia, p.Num_Proyecto, p.Proyecto,
           CONCAT_WS('-', s.Num_Cuenta, pg.Num_Programa, spg.Num_Subprograma, p.Clave_Presupuestal, pa.Num_Partida, sf.Num_Subfuente) AS Codigo_Presupuestal,
           pa.Num_Partida, pa.Partida,
           CAST(0 AS DECIMAL(18,2)) AS c1000, CAST(0 AS DECIMAL(18,2)) AS c2000, CAST(0 AS DECIMAL(18,2)) AS c3000,
           CAST(0 AS DECIMAL(18,2)) AS c4000, CAST(0 AS DECIMAL(18,2)) AS c5000, CAST(0 AS DECIMAL(18,2)) AS c6000,
           CAST(0 AS DECIMAL(18,2)) AS c7000, CAST(0 AS DECIMAL(18,2)) AS Programado
      FROM Proyectos_Partidas pp
      JOIN Proyectos p ON p.Id_Proyecto = pp.Id_Proyecto AND p.Estatus <> 'ELIMINADO'
      JOIN Cat_Subdependencias s ON s.Id_Subdependencia = p.Id_Subdependencia
      JOIN Cat_Dependencias d ON d.Id_Dependencia = s.Id_Dependencia
      JOIN Cat_Partidas pa ON pa.Id_Partida = pp.Id_Partida
      LEFT JOIN Cat_Subfuentes sf ON sf.Id_Subfuente = pp.Id_Subfuente
      LEFT JOIN Proyectos_ObjetivosEspecificos oe ON oe.Id_Proyecto = pp.Id_Proyecto AND oe.Id_Objetivo_Especifico = pp.Id_Objetivo_Especifico
      LEFT JOIN Cat_Programas pg ON pg.Id_Programa = oe.Id_Programa
      LEFT JOIN Cat_Subprogramas spg ON spg.Id_Subprograma = oe.Id_Subprograma
     WHERE (p_Id_Proyecto = 0 OR pp.Id_Proyecto = p_Id_Proyecto)
     GROUP BY p.Id_Proyecto, oe.Id_Programa, oe.Id_Subprograma, p.Id_Subdependencia, pp.Id_Partida, pp.Id_Subfuente,
              d.Num_Dependencia, d.Dependencia, p.Num_Proyecto, p.Proyecto, s.Num_Cuenta, pg.Num_Programa, spg.Num_Subprograma,
              p.Clave_Presupuestal, pa.Num_Partida, pa.Partida, sf.Num_Subfuente
     ORDER BY d.Num_Dependencia, p.Num_Proyecto, Codigo_Presupuestal;
END$$

-- _ResumenPresupuestal_xCapituloSumas_IdPy_IdPg_IdSubpg_IdSubdep_IdPar_IdSubf: MariaDB names stop at 64 characters, so it
-- stands under its first 64 (the SQL Server stand-in cuts longer names the same way).
DROP PROCEDURE IF EXISTS `_ResumenPresupuestal_xCapituloSumas_IdPy_IdPg_IdSubpg_IdSubdep_I`$$
CREATE PROCEDURE `_ResumenPresupuestal_xCapituloSumas_IdPy_IdPg_IdSubpg_IdSubdep_I`(
    IN p_Id_Proyecto INT, IN p_Id_Programa INT, IN p_Id_Subprograma INT,
    IN p_Id_Subdependencia INT, IN p_Id_Partida INT, IN p_Id_Subfuente INT)
BEGIN
    SELECT CAST(LEFT(pa.Num_Partida, 1) AS SIGNED) AS Capitulo, CAST(SUM(pp.Costo) AS DECIMAL(18,2)) AS Sum_Costo
      FROM Proyectos_Partidas pp
      JOIN Proyectos p ON p.Id_Proyecto = pp.Id_Proyecto AND p.Estatus <> 'ELIMINADO'
      JOIN Cat_Partidas pa ON pa.Id_Partida = pp.Id_Partida
      LEFT JOIN Proyectos_ObjetivosEspecificos oe ON oe.Id_Proyecto = pp.Id_Proyecto AND oe.Id_Objetivo_Especifico = pp.Id_Objetivo_Especifico
     WHERE pp.Id_Proyecto = p_Id_Proyecto
       AND oe.Id_Programa <=> p_Id_Programa
       AND oe.Id_Subprograma <=> p_Id_Subprograma
       AND p.Id_Subdependencia = p_Id_Subdependencia
       AND pp.Id_Partida = p_Id_Partida
       AND pp.Id_Subfuente = p_Id_Subfuente
     GROUP BY CAST(LEFT(pa.Num_Partida, 1) AS SIGNED)
     ORDER BY Capitulo;
END$$

-- The chapter summaries by dependencia, subdependencia and project with its funding sources
-- (frmPresupuestos_Resumen._Capitulo_Dependencias, _Capitulo_Subdependencias, _Capitulo_Proyectos_Fuentes).
DROP PROCEDURE IF EXISTS `_ResumenPresupuestal_xCapitulo_xIdDependencia`$$
CREATE PROCEDURE `_ResumenPresupuestal_xCapitulo_xIdDependencia`(IN p_Ciclo INT, IN p_Id_Dependencia INT)
BEGIN
    SELECT d.Id_Dependencia, d.Num_Dependencia, d.Dependencia,
           COUNT(DISTINCT pp.Id_Proyecto) AS Num_Proyectos,
           CAST(SUM(CASE WHEN LEFT(pa.Num_Partida, 1) = '1' THEN pp.Costo ELSE 0 END) AS DECIMAL(18,2)) AS c1000,
           CAST(SUM(CASE WHEN LEFT(pa.Num_Partida, 1) = '2' THEN pp.Costo ELSE 0 END) AS DECIMAL(18,2)) AS c2000,
           CAST(SUM(CASE WHEN LEFT(pa.Num_Partida, 1) = '3' THEN pp.Costo ELSE 0 END) AS DECIMAL(18,2)) AS c3000,
           CAST(SUM(CASE WHEN LEFT(pa.Num_Partida, 1) = '4' THEN pp.Costo ELSE 0 END) AS DECIMAL(18,2)) AS c4000,
           CAST(SUM(CASE WHEN LEFT(pa.Num_Partida, 1) = '5' THEN pp.Costo ELSE 0 END) AS DECIMAL(18,2)) AS c5000,
           CAST(SUM(CASE WHEN LEFT(pa.Num_Partida, 1) = '6' THEN pp.Costo ELSE 0 END) AS DECIMAL(18,2)) AS c6000,
           CAST(SUM(CASE WHEN LEFT(pa.Num_Partida, 1) = '7' THEN pp.Costo ELSE 0 END) AS DECIMAL(18,2)) AS c7000,
           CAST(SUM(pp.Costo) AS DECIMAL(18,2)) AS Programado,
           (SELECT CAST(COALESCE(SUM(p2.Costo), 0) AS DECIMAL(18,2))
              FROM Proyectos p2
              JOIN Cat_Subdependencias s2 ON s2.Id_Subdependencia = p2.Id_Subdependencia
             WHERE s2.Id_Dependencia = d.Id_Dependencia AND p2.Estatus <> 'ELIMINADO'
               AND (p_Ciclo = 0 OR YEAR(p2.Fecha_Inicial) = p_Ciclo)) AS Autorizado
      FROM Proyectos_Partidas pp
      JOIN Proyectos p ON p.Id_Proyecto = pp.Id_Proyecto AND p.Estatus <> 'ELIMINADO'
      JOIN Cat_Subdependencias s ON s.Id_Subdependencia = p.Id_Subdependencia
      JOIN Cat_Dependencias d ON d.Id_Dependencia = s.Id_Dependencia
      JOIN Cat_Partidas pa ON pa.Id_Partida = pp.Id_Partida
     WHERE (p_Ciclo = 0 OR YEAR(p.Fecha_Inicial) = p_Ciclo)
       AND (p_Id_Dependencia = 0 OR d.Id_Dependencia = p_Id_Dependencia)
     GROUP BY d.Id_Dependencia, d.Num_Dependencia, d.Dependencia
     ORDER BY d.Num_Dependencia;
END$$

DROP PROCEDURE IF EXISTS `_ResumenPresupuestal_xCapitulo_xIdSubdependencia`$$
CREATE PROCEDURE `_ResumenPresupuestal_xCapitulo_xIdSubdependencia`(IN p_Ciclo INT, IN p_Id_Subdependencia INT)
BEGIN
    SELECT d.Id_Dependencia, d.Dependencia, s.Id_Subdependencia, s.Num_Subdependencia, s.Subdependencia,
           COUNT(DISTINCT pp.Id_Proyecto) AS Num_Proyectos,
           CAST(SUM(CASE WHEN LEFT(pa.Num_Partida, 1) = '1' THEN pp.Costo ELSE 0 END) AS DECIMAL(18,2)) AS c1000,
           CAST(SUM(CASE WHEN LEFT(pa.Num_Partida, 1) = '2' THEN pp.Costo ELSE 0 END) AS DECIMAL(18,2)) AS c2000,
           CAST(SUM(CASE WHEN LEFT(pa.Num_Partida, 1) = '3' THEN pp.Costo ELSE 0 END) AS DECIMAL(18,2)) AS c3000,
           CAST(SUM(CASE WHEN LEFT(pa.Num_Partida, 1) = '4' THEN pp.Costo ELSE 0 END) AS DECIMAL(18,2)) AS c4000,
           CAST(SUM(CASE WHEN LEFT(pa.Num_Partida, 1) = '5' THEN pp.Costo ELSE 0 END) AS DECIMAL(18,2)) AS c5000,
           CAST(SUM(CASE WHEN LEFT(pa.Num_Partida, 1) = '6' THEN pp.Costo ELSE 0 END) AS DECIMAL(18,2)) AS c6000,
           CAST(SUM(CASE WHEN LEFT(pa.Num_Partida, 1) = '7' THEN pp.Costo ELSE 0 END) AS DECIMAL(18,2)) AS c7000,
           CAST(SUM(pp.Costo) AS DECIMAL(18,2)) AS Programado,
           (SELECT CAST(COALESCE(SUM(p2.Costo), 0) AS DECIMAL(18,2))
              FROM Proyectos p2
             WHERE p2.Id_Subdependencia = s.Id_Subdependencia AND p2.Estatus <> 'ELIMINADO'
               AND (p_Ciclo = 0 OR YEAR(p2.Fecha_Inicial) = p_Ciclo)) AS Autorizado
      FROM Proyectos_Partidas pp
      JOIN Proyectos p ON p.Id_Proyecto = pp.Id_Proyecto AND p.Estatus <> 'ELIMINADO'
      JOIN Cat_Subdependencias s ON s.Id_Subdependencia = p.Id_Subdependencia
      JOIN Cat_Dependencias d ON d.Id_Dependencia = s.Id_Dependencia
      JOIN Cat_Partidas pa ON pa.Id_Partida = pp.Id_Partida
     WHERE (p_Ciclo = 0 OR YEAR(p.Fecha_Inicial) = p_Ciclo)
       AND (p_Id_Subdependencia = 0 OR s.Id_Subdependencia = p_Id_Subdependencia)
     GROUP BY d.Id_Dependencia, d.Dependencia, s.Id_Subdependencia, s.Num_Subdependencia, s.Subdependencia
     ORDER BY d.Num_Dependencia, s.Num_Subdependencia;
END$$

DROP PROCEDURE IF EXISTS `_ResumenPresupuestal_xCapitulo_xProyecto_xFuente`$$
CREATE PROCEDURE `_ResumenPresupuestal_xCapitulo_xProyecto_xFuente`(IN p_Id_Proyecto INT)
BEGIN
    SELECT p.Id_Proyecto, pp.Id_Subfuente, d.Dependencia, p.Num_Proyecto, p.Proyecto,
           sf.Num_Subfuente, sf.Subfuente,
           CAST(SUM(CASE WHEN LEFT(pa.Num_Partida, 1) = '1' THEN pp.Costo ELSE 0 END) AS DECIMAL(18,2)) AS c1000,
           CAST(SUM(CASE WHEN LEFT(pa.Num_Partida, 1) = '2' THEN pp.Costo ELSE 0 END) AS DECIMAL(18,2)) AS c2000,
           CAST(SUM(CASE WHEN LEFT(pa.Num_Partida, 1) = '3' THEN pp.Costo ELSE 0 END) AS DECIMAL(18,2)) AS c3000,
           CAST(SUM(CASE WHEN LEFT(pa.Num_Partida, 1) = '4' THEN pp.Costo ELSE 0 END) AS DECIMAL(18,2)) AS c4000,
           CAST(SUM(CASE WHEN LEFT(pa.Num_Partida, 1) = '5' THEN pp.Costo ELSE 0 END) AS DECIMAL(18,2)) AS c5000,
           CAST(SUM(CASE WHEN LEFT(pa.Num_Partida, 1) = '6' THEN pp.Costo ELSE 0 END) AS DECIMAL(18,2)) AS c6000,
           CAST(SUM(CASE WHEN LEFT(pa.Num_Partida, 1) = '7' THEN pp.Costo ELSE 0 END) AS DECIMAL(18,2)) AS c7000,
           CAST(SUM(pp.Costo) AS DECIMAL(18,2)) AS Programado,
           CAST(COALESCE(MAX(ps.Aportacion), 0) AS DECIMAL(18,2)) AS Autorizado
      FROM Proyectos_Partidas pp
      JOIN Proyectos p ON p.Id_Proyecto = pp.Id_Proyecto AND p.Estatus <> 'ELIMINADO'
      JOIN Cat_Subdependencias s ON s.Id_Subdependencia = p.Id_Subdependencia
      JOIN Cat_Dependencias d ON d.Id_Dependencia = s.Id_Dependencia
      JOIN Cat_Partidas pa ON pa.Id_Partida = pp.Id_Partida
      LEFT JOIN Cat_Subfuentes sf ON sf.Id_Subfuente = pp.Id_Subfuente
      LEFT JOIN Proyectos_Subfuentes ps ON ps.Id_Proyecto = pp.Id_Proyecto AND ps.Id_Subfuente = pp.Id_Subfuente
     WHERE (p_Id_Proyecto = 0 OR pp.Id_Proyecto = p_Id_Proyecto)
     GROUP BY p.Id_Proyecto, pp.Id_Subfuente, d.Num_Dependencia, d.Dependencia, p.Num_Proyecto, p.Proyecto, sf.Num_Subfuente, sf.Subfuente
     ORDER BY d.Num_Dependencia, p.Num_Proyecto, sf.Num_Subfuente;
END$$

-- Project control of chosen projects (frmPresupuestos_Resumen._Control_Proyectos), in the columns of
-- _Proyectos_Control / _Proyectos_Control_xIdDependencia / _xIdSubdependencia.
DROP PROCEDURE IF EXISTS `_Proyectos_Control_xIdProyecto`$$
CREATE PROCEDURE `_Proyectos_Control_xIdProyecto`(IN p_Id_Proyecto INT, IN p_Id_Gestion INT)
BEGIN
    SELECT p.Id_Proyecto, d.Id_Dependencia, d.Num_Dependencia, d.Dependencia,
           s.Id_Subdependencia, s.Num_Subdependencia, s.Subdependencia,
           p.Num_Proyecto, p.Proyecto, CAST('' AS CHAR(500)) AS Fuente, p.Estatus,
           p.Identificacion, p.Alineacion, p.Justificacion, p.Tecnica, p.Presupuestal, p.Codigo_Presupuestal,
           (SELECT CAST(COALESCE(SUM(pp.Costo), 0) AS DECIMAL(18,2)) FROM Proyectos_Partidas pp
             WHERE pp.Id_Proyecto = p.Id_Proyecto) AS Programado,
           p.Costo AS Autorizado
      FROM Proyectos p
      JOIN Cat_Subdependencias s ON s.Id_Subdependencia = p.Id_Subdependencia
      JOIN Cat_Dependencias d ON d.Id_Dependencia = s.Id_Dependencia
     WHERE (p_Id_Proyecto = 0 OR p.Id_Proyecto = p_Id_Proyecto) AND p.Estatus <> 'ELIMINADO'
       AND (p_Id_Gestion IS NULL OR p_Id_Gestion = 0 OR p.Id_Gestion = p_Id_Gestion)
     ORDER BY d.Num_Dependencia, s.Num_Subdependencia, p.Num_Proyecto;
END$$

-- ---------------------------------------------------------------------------------------------------
-- Export of the budget codes (frmPresupuestos_Exportacion): one row per code of the project.
-- ---------------------------------------------------------------------------------------------------

DROP PROCEDURE IF EXISTS `_ResumenPresupuestal_Codigos_Exportacion`$$
CREATE PROCEDURE `_ResumenPresupuestal_Codigos_Exportacion`(IN p_Id_Proyecto INT)
BEGIN
    -- The columns of the export table of the typed dataset (view vsResumenPresupuestal_Codigos_Exportacion):
    -- the code's parts, then the months.
    SELECT v.FUNCION, v.PROGRAMA, v.SUBPROGRAMA, v.DEPENDENCIA, v.PROYECTO, v.PARTIDA,
           CAST(COALESCE(v.ENERO, 0) AS DECIMAL(18,2)) AS ENERO, CAST(COALESCE(v.FEBRERO, 0) AS DECIMAL(18,2)) AS FEBRERO,
           CAST(COALESCE(v.MARZO, 0) AS DECIMAL(18,2)) AS MARZO, CAST(COALESCE(v.ABRIL, 0) AS DECIMAL(18,2)) AS ABRIL,
           CAST(COALESCE(v.MAYO, 0) AS DECIMAL(18,2)) AS MAYO, CAST(COALESCE(v.JUNIO, 0) AS DECIMAL(18,2)) AS JUNIO,
           CAST(COALESCE(v.JULIO, 0) AS DECIMAL(18,2)) AS JULIO, CAST(COALESCE(v.AGOSTO, 0) AS DECIMAL(18,2)) AS AGOSTO,
           CAST(COALESCE(v.SEPTIEMBRE, 0) AS DECIMAL(18,2)) AS SEPTIEMBRE, CAST(COALESCE(v.OCTUBRE, 0) AS DECIMAL(18,2)) AS OCTUBRE,
           CAST(COALESCE(v.NOVIEMBRE, 0) AS DECIMAL(18,2)) AS NOVIEMBRE, CAST(COALESCE(v.DICIEMBRE, 0) AS DECIMAL(18,2)) AS DICIEMBRE
      FROM vsResumenPresupuestal_Codigos_Exportacion v
     WHERE v.Id_Proyecto = p_Id_Proyecto
     ORDER BY v.FUNCION, v.PROGRAMA, v.SUBPROGRAMA, v.PARTIDA;
END$$

-- ---------------------------------------------------------------------------------------------------
-- A project's budget lines summed by partida (frmProyectos_Partidas_Resumen, frmSel_Dep_Sub_Proy)
-- ---------------------------------------------------------------------------------------------------

DROP PROCEDURE IF EXISTS `_ProyectosPartidas_Resumen_xIdProyecto`$$
CREATE PROCEDURE `_ProyectosPartidas_Resumen_xIdProyecto`(IN p_Id_Proyecto INT)
BEGIN
    SELECT pp.Id_Proyecto, pp.Id_Partida, pa.Num_Partida, pa.Partida,
           CAST(SUM(COALESCE(pp.Enero, 0)) AS DECIMAL(18,2)) AS Sum_Enero, CAST(SUM(COALESCE(pp.Febrero, 0)) AS DECIMAL(18,2)) AS Sum_Febrero,
           CAST(SUM(COALESCE(pp.Marzo, 0)) AS DECIMAL(18,2)) AS Sum_Marzo, CAST(SUM(COALESCE(pp.Abril, 0)) AS DECIMAL(18,2)) AS Sum_Abril,
           CAST(SUM(COALESCE(pp.Mayo, 0)) AS DECIMAL(18,2)) AS Sum_Mayo, CAST(SUM(COALESCE(pp.Junio, 0)) AS DECIMAL(18,2)) AS Sum_Junio,
           CAST(SUM(COALESCE(pp.Julio, 0)) AS DECIMAL(18,2)) AS Sum_Julio, CAST(SUM(COALESCE(pp.Agosto, 0)) AS DECIMAL(18,2)) AS Sum_Agosto,
           CAST(SUM(COALESCE(pp.Septiembre, 0)) AS DECIMAL(18,2)) AS Sum_Septiembre, CAST(SUM(COALESCE(pp.Octubre, 0)) AS DECIMAL(18,2)) AS Sum_Octubre,
           CAST(SUM(COALESCE(pp.Noviembre, 0)) AS DECIMAL(18,2)) AS Sum_Noviembre, CAST(SUM(COALESCE(pp.Diciembre, 0)) AS DECIMAL(18,2)) AS Sum_Diciembre,
           CAST(SUM(pp.Costo) AS DECIMAL(18,2)) AS Sum_Costo,
           p.Num_Proyecto, p.Proyecto, d.Dependencia, s.Subdependencia
      FROM Proyectos_Partidas pp
      JOIN Proyectos p ON p.Id_Proyecto = pp.Id_Proyecto AND p.Estatus <> 'ELIMINADO'
      JOIN Cat_Subdependencias s ON s.Id_Subdependencia = p.Id_Subdependencia
      JOIN Cat_Dependencias d ON d.Id_Dependencia = s.Id_Dependencia
      JOIN Cat_Partidas pa ON pa.Id_Partida = pp.Id_Partida
     WHERE pp.Id_Proyecto = p_Id_Proyecto
     GROUP BY pp.Id_Proyecto, pp.Id_Partida, pa.Num_Partida, pa.Partida, p.Num_Proyecto, p.Proyecto, d.Dependencia, s.Subdependencia
     ORDER BY pa.Num_Partida;
END$$

-- By budget code; the column order matters: the Excel export of frmProyectos_Partidas_Resumen
-- writes columns 2 (code), 4 (partida), 5..16 (months) and 17 (total) by position.
DROP PROCEDURE IF EXISTS `_ProyectosPartidas_Codigos_xIdProyecto`$$
CREATE PROCEDURE `_ProyectosPartidas_Codigos_xIdProyecto`(IN p_Id_Proyecto INT)
BEGIN
    SELECT p.Id_Proyecto, pp.Id_Partida,
           CONCAT_WS('-', s.Num_Cuenta, pg.Num_Programa, spg.Num_Subprograma, p.Clave_Presupuestal, pa.Num_Partida, sf.Num_Subfuente) AS Codigo_Presupuestal,
           pa.Num_Partida, pa.Partida,
           CAST(SUM(COALESCE(pp.Enero, 0)) AS DECIMAL(18,2)) AS Sum_Enero, CAST(SUM(COALESCE(pp.Febrero, 0)) AS DECIMAL(18,2)) AS Sum_Febrero,
           CAST(SUM(COALESCE(pp.Marzo, 0)) AS DECIMAL(18,2)) AS Sum_Marzo, CAST(SUM(COALESCE(pp.Abril, 0)) AS DECIMAL(18,2)) AS Sum_Abril,
           CAST(SUM(COALESCE(pp.Mayo, 0)) AS DECIMAL(18,2)) AS Sum_Mayo, CAST(SUM(COALESCE(pp.Junio, 0)) AS DECIMAL(18,2)) AS Sum_Junio,
           CAST(SUM(COALESCE(pp.Julio, 0)) AS DECIMAL(18,2)) AS Sum_Julio, CAST(SUM(COALESCE(pp.Agosto, 0)) AS DECIMAL(18,2)) AS Sum_Agosto,
           CAST(SUM(COALESCE(pp.Septiembre, 0)) AS DECIMAL(18,2)) AS Sum_Septiembre, CAST(SUM(COALESCE(pp.Octubre, 0)) AS DECIMAL(18,2)) AS Sum_Octubre,
           CAST(SUM(COALESCE(pp.Noviembre, 0)) AS DECIMAL(18,2)) AS Sum_Noviembre, CAST(SUM(COALESCE(pp.Diciembre, 0)) AS DECIMAL(18,2)) AS Sum_Diciembre,
           CAST(SUM(pp.Costo) AS DECIMAL(18,2)) AS Sum_Costo,
           p.Num_Proyecto, p.Proyecto, d.Dependencia, s.Subdependencia, p.Estatus,
           p.Fecha_Inicial, p.Fecha_Final, p.Costo, sf.Num_Subfuente, sf.Subfuente
      FROM Proyectos_Partidas pp
      JOIN Proyectos p ON p.Id_Proyecto = pp.Id_Proyecto AND p.Estatus <> 'ELIMINADO'
      JOIN Cat_Subdependencias s ON s.Id_Subdependencia = p.Id_Subdependencia
      JOIN Cat_Dependencias d ON d.Id_Dependencia = s.Id_Dependencia
      JOIN Cat_Partidas pa ON pa.Id_Partida = pp.Id_Partida
      LEFT JOIN Cat_Subfuentes sf ON sf.Id_Subfuente = pp.Id_Subfuente
      LEFT JOIN Proyectos_ObjetivosEspecificos oe ON oe.Id_Proyecto = pp.Id_Proyecto AND oe.Id_Objetivo_Especifico = pp.Id_Objetivo_Especifico
      LEFT JOIN Cat_Programas pg ON pg.Id_Programa = oe.Id_Programa
      LEFT JOIN Cat_Subprogramas spg ON spg.Id_Subprograma = oe.Id_Subprograma
     WHERE pp.Id_Proyecto = p_Id_Proyecto
     GROUP BY p.Id_Proyecto, pp.Id_Partida, s.Num_Cuenta, pg.Num_Programa, spg.Num_Subprograma, p.Clave_Presupuestal,
              pa.Num_Partida, pa.Partida, p.Num_Proyecto, p.Proyecto, d.Dependencia, s.Subdependencia, p.Estatus,
              p.Fecha_Inicial, p.Fecha_Final, p.Costo, sf.Num_Subfuente, sf.Subfuente
     ORDER BY Codigo_Presupuestal;
END$$

DELIMITER ;
