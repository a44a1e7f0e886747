-- EVNOBEX database, MariaDB dialect: the stored procedures of the projects (frmProyectos and its
-- sub-forms, frmSel_Proyecto, frmSel_Dep_Sub_Proy, the project lists of the budget screens).
-- Each is named as the program calls it; parameters p_<Name> take the callers' @<Name>; result
-- columns are named as the callers read them. A project's cycle is the year of its Fecha_Inicial.
-- A deleted project stays in Proyectos with Estatus 'ELIMINADO' and its former status kept in
-- Proyectos_Eliminados, so _Proyectos_Restaurar can bring it back; _Proyectos_Borrar removes it for
-- good with all its parts. Procedures that a form calls once per row of a grid
-- (_Actualizar_Datos_Detalle) declare every column of the rows they receive and end with the
-- statement whose affected rows the form counts.
SET NAMES utf8mb4;

CREATE TABLE IF NOT EXISTS `Proyectos_Eliminados` (
    `Id_Proyecto` INT NOT NULL,
    `Estatus` VARCHAR(20) NOT NULL,
    `Fecha` DATETIME NOT NULL,
    PRIMARY KEY (`Id_Proyecto`),
    CONSTRAINT `FK_Proyectos_Eliminados_Proyectos` FOREIGN KEY (`Id_Proyecto`) REFERENCES `Proyectos` (`Id_Proyecto`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

DELIMITER $$

-- ---------------------------------------------------------------------------------------------------
-- The project itself
-- ---------------------------------------------------------------------------------------------------

DROP PROCEDURE IF EXISTS `_Proyectos_TELRELIN_xCiclo`$$
CREATE PROCEDURE `_Proyectos_TELRELIN_xCiclo`(IN p_Ciclo INT, IN p_Id_Gestion INT)
BEGIN
    SELECT p.Id_Gestion, v.*
      FROM vsProyectos v JOIN Proyectos p ON p.Id_Proyecto = v.Id_Proyecto
     WHERE YEAR(v.Fecha_Inicial) = p_Ciclo AND p.Id_Gestion = p_Id_Gestion AND v.Estatus <> 'ELIMINADO'
     ORDER BY v.Num_Proyecto;
END$$

DROP PROCEDURE IF EXISTS `_Proyectos_Buscar_xCiclo_xIdDependencia`$$
CREATE PROCEDURE `_Proyectos_Buscar_xCiclo_xIdDependencia`(IN p_Ciclo INT, IN p_Id_Dependencia INT, IN p_Id_Gestion INT)
BEGIN
    SELECT p.Id_Gestion, v.*
      FROM vsProyectos v JOIN Proyectos p ON p.Id_Proyecto = v.Id_Proyecto
     WHERE YEAR(v.Fecha_Inicial) = p_Ciclo AND v.Id_Dependencia = p_Id_Dependencia
       AND p.Id_Gestion = p_Id_Gestion AND v.Estatus <> 'ELIMINADO'
     ORDER BY v.Num_Proyecto;
END$$

DROP PROCEDURE IF EXISTS `_Proyectos_Buscar_xCiclo_xModifico`$$
CREATE PROCEDURE `_Proyectos_Buscar_xCiclo_xModifico`(IN p_Ciclo INT, IN p_Modifico VARCHAR(3), IN p_Id_Gestion INT)
BEGIN
    SELECT p.Id_Gestion, v.*
      FROM vsProyectos v JOIN Proyectos p ON p.Id_Proyecto = v.Id_Proyecto
     WHERE YEAR(v.Fecha_Inicial) = p_Ciclo AND v.Modifico = p_Modifico
       AND p.Id_Gestion = p_Id_Gestion AND v.Estatus <> 'ELIMINADO'
     ORDER BY v.Num_Proyecto;
END$$

-- The caller takes the second column of the last row as the id of the project it just saved.
DROP PROCEDURE IF EXISTS `_Proyectos_Buscar_xModifico`$$
CREATE PROCEDURE `_Proyectos_Buscar_xModifico`(IN p_Modifico VARCHAR(3), IN p_Id_Gestion INT)
BEGIN
    SELECT p.Id_Gestion, v.*
      FROM vsProyectos v JOIN Proyectos p ON p.Id_Proyecto = v.Id_Proyecto
     WHERE v.Modifico = p_Modifico AND p.Id_Gestion = p_Id_Gestion AND v.Estatus <> 'ELIMINADO'
     ORDER BY v.Id_Proyecto;
END$$

DROP PROCEDURE IF EXISTS `_Proyectos_Buscar`$$
CREATE PROCEDURE `_Proyectos_Buscar`(IN p_Id_Proyecto INT)
BEGIN
    SELECT p.Id_Gestion, v.*
      FROM vsProyectos v JOIN Proyectos p ON p.Id_Proyecto = v.Id_Proyecto
     WHERE v.Id_Proyecto = p_Id_Proyecto;
END$$

-- The project lists of the report and summary screens (Id_Proyecto, Num_Proyecto, Proyecto, ...).
DROP PROCEDURE IF EXISTS `_Proyectos_Lista`$$
CREATE PROCEDURE `_Proyectos_Lista`(IN p_Ciclo INT, IN p_Id_Gestion INT)
BEGIN
    SELECT v.Id_Proyecto, v.Num_Proyecto, v.Proyecto, v.Id_Subdependencia, v.Subdependencia,
           v.Id_Dependencia, v.Dependencia, v.Costo, v.Estatus
      FROM vsProyectos v JOIN Proyectos p ON p.Id_Proyecto = v.Id_Proyecto
     WHERE (p_Ciclo = 0 OR YEAR(v.Fecha_Inicial) = p_Ciclo) AND p.Id_Gestion = p_Id_Gestion
       AND v.Estatus <> 'ELIMINADO'
     ORDER BY v.Num_Proyecto;
END$$

DROP PROCEDURE IF EXISTS `_Proyectos_Lista_sinAnteproyecto`$$
CREATE PROCEDURE `_Proyectos_Lista_sinAnteproyecto`(IN p_Ciclo INT, IN p_Id_Gestion INT)
BEGIN
    SELECT v.Id_Proyecto, v.Num_Proyecto, v.Proyecto, v.Id_Subdependencia, v.Subdependencia,
           v.Id_Dependencia, v.Dependencia, v.Costo, v.Estatus
      FROM vsProyectos v JOIN Proyectos p ON p.Id_Proyecto = v.Id_Proyecto
     WHERE (p_Ciclo = 0 OR YEAR(v.Fecha_Inicial) = p_Ciclo) AND p.Id_Gestion = p_Id_Gestion
       AND v.Estatus NOT IN ('ELIMINADO', 'ANTEPROYECTO')
     ORDER BY v.Num_Proyecto;
END$$

DROP PROCEDURE IF EXISTS `_Proyectos_Lista_xIdSubdependencia`$$
CREATE PROCEDURE `_Proyectos_Lista_xIdSubdependencia`(IN p_Ciclo INT, IN p_Id_Subdependencia INT, IN p_Id_Gestion INT)
BEGIN
    SELECT v.Id_Proyecto, v.Num_Proyecto, v.Proyecto, v.Id_Subdependencia, v.Subdependencia,
           v.Id_Dependencia, v.Dependencia, v.Costo, v.Estatus
      FROM vsProyectos v JOIN Proyectos p ON p.Id_Proyecto = v.Id_Proyecto
     WHERE (p_Ciclo = 0 OR YEAR(v.Fecha_Inicial) = p_Ciclo) AND v.Id_Subdependencia = p_Id_Subdependencia
       AND p.Id_Gestion = p_Id_Gestion AND v.Estatus <> 'ELIMINADO'
     ORDER BY v.Num_Proyecto;
END$$

DROP PROCEDURE IF EXISTS `_Proyectos_Lista_xIdSubdependencia_sinAnteproyecto`$$
CREATE PROCEDURE `_Proyectos_Lista_xIdSubdependencia_sinAnteproyecto`(IN p_Ciclo INT, IN p_Id_Subdependencia INT, IN p_Id_Gestion INT)
BEGIN
    SELECT v.Id_Proyecto, v.Num_Proyecto, v.Proyecto, v.Id_Subdependencia, v.Subdependencia,
           v.Id_Dependencia, v.Dependencia, v.Costo, v.Estatus
      FROM vsProyectos v JOIN Proyectos p ON p.Id_Proyecto = v.Id_Proyecto
     WHERE (p_Ciclo = 0 OR YEAR(v.Fecha_Inicial) = p_Ciclo) AND v.Id_Subdependencia = p_Id_Subdependencia
       AND p.Id_Gestion = p_Id_Gestion AND v.Estatus NOT IN ('ELIMINADO', 'ANTEPROYECTO')
     ORDER BY v.Num_Proyecto;
END$$

DROP PROCEDURE IF EXISTS `_Proyectos_Lista_xIdSubdependencia_xModifico`$$
CREATE PROCEDURE `_Proyectos_Lista_xIdSubdependencia_xModifico`(IN p_Ciclo INT, IN p_Id_Subdependencia INT, IN p_Modifico VARCHAR(3), IN p_Id_Gestion INT)
BEGIN
    SELECT v.Id_Proyecto, v.Num_Proyecto, v.Proyecto, v.Id_Subdependencia, v.Subdependencia,
           v.Id_Dependencia, v.Dependencia, v.Costo, v.Estatus
      FROM vsProyectos v JOIN Proyectos p ON p.Id_Proyecto = v.Id_Proyecto
     WHERE (p_Ciclo = 0 OR YEAR(v.Fecha_Inicial) = p_Ciclo) AND v.Id_Subdependencia = p_Id_Subdependencia
       AND v.Modifico = p_Modifico AND p.Id_Gestion = p_Id_Gestion AND v.Estatus <> 'ELIMINADO'
     ORDER BY v.Num_Proyecto;
END$$

DROP PROCEDURE IF EXISTS `_Proyectos_Ciclos`$$
CREATE PROCEDURE `_Proyectos_Ciclos`()
BEGIN
    SELECT DISTINCT YEAR(Fecha_Inicial) AS Ciclo FROM Proyectos WHERE Estatus <> 'ELIMINADO' ORDER BY Ciclo DESC;
END$$

-- Next folio of a year: the highest last four digits of the numbers of that year's projects, plus one.
DROP PROCEDURE IF EXISTS `_Proyectos_FolioSiguiente`$$
CREATE PROCEDURE `_Proyectos_FolioSiguiente`(IN p_Ejercicio INT)
BEGIN
    SELECT COALESCE(MAX(CAST(RIGHT(Num_Proyecto, 4) AS UNSIGNED)), 0) + 1 AS Folio_Siguiente
      FROM Proyectos
     WHERE YEAR(Fecha_Inicial) = p_Ejercicio AND RIGHT(Num_Proyecto, 4) REGEXP '^[0-9]{4}$';
END$$

-- The header as frmProyectos sends it (one parameter per field it saves). Text boxes may send ''
-- for numbers, hence the text parameters.
DROP PROCEDURE IF EXISTS `_Proyectos_Guardar`$$
CREATE PROCEDURE `_Proyectos_Guardar`(
    IN p_Id_Gestion INT, IN p_Id_Proyecto VARCHAR(20), IN p_Num_Proyecto VARCHAR(20), IN p_Clave_Presupuestal VARCHAR(15),
    IN p_Proyecto VARCHAR(200), IN p_Responsable VARCHAR(100), IN p_Responsable_Cargo VARCHAR(100), IN p_Responsable_Correo VARCHAR(50),
    IN p_Corresponsable VARCHAR(100), IN p_Corresponsable_Cargo VARCHAR(100), IN p_Corresponsable_Correo VARCHAR(50),
    IN p_Modelo_Educativo TINYINT, IN p_Modelo_Gestion TINYINT, IN p_Fecha_Inicial DATETIME, IN p_Fecha_Final DATETIME,
    IN p_Costo VARCHAR(30), IN p_Id_Subdependencia INT, IN p_Cuerpo_Academico VARCHAR(500), IN p_Lineas_Generacion VARCHAR(500),
    IN p_Situacion_Actual VARCHAR(500), IN p_Situacion_Esperada VARCHAR(500), IN p_Antecedentes VARCHAR(2000),
    IN p_Objetivo_General VARCHAR(500), IN p_Metodologia VARCHAR(2000), IN p_Observaciones VARCHAR(500),
    IN p_Estatus VARCHAR(20), IN p_Id_Proyecto_Anterior VARCHAR(20), IN p_Modifico VARCHAR(3))
BEGIN
    INSERT INTO Proyectos (Id_Gestion, Num_Proyecto, Clave_Presupuestal, Proyecto, Responsable, Responsable_Cargo,
                           Responsable_Correo, Corresponsable, Corresponsable_Cargo, Corresponsable_Correo,
                           Modelo_Educativo, Modelo_Gestion, Fecha_Inicial, Fecha_Final, Costo, Id_Subdependencia,
                           Cuerpo_Academico, Lineas_Generacion, Situacion_Actual, Situacion_Esperada, Antecedentes,
                           Objetivo_General, Metodologia, Observaciones, Estatus, Id_Proyecto_Anterior, Modifico)
    VALUES (p_Id_Gestion, COALESCE(p_Num_Proyecto, ''), COALESCE(p_Clave_Presupuestal, ''), p_Proyecto, p_Responsable,
            p_Responsable_Cargo, p_Responsable_Correo, COALESCE(p_Corresponsable, ''), COALESCE(p_Corresponsable_Cargo, ''),
            COALESCE(p_Corresponsable_Correo, ''), COALESCE(p_Modelo_Educativo, 0), COALESCE(p_Modelo_Gestion, 0),
            p_Fecha_Inicial, p_Fecha_Final, COALESCE(CAST(NULLIF(p_Costo, '') AS DECIMAL(18,2)), 0), p_Id_Subdependencia,
            COALESCE(p_Cuerpo_Academico, ''), COALESCE(p_Lineas_Generacion, ''), COALESCE(p_Situacion_Actual, ''),
            COALESCE(p_Situacion_Esperada, ''), COALESCE(p_Antecedentes, ''), COALESCE(p_Objetivo_General, ''),
            COALESCE(p_Metodologia, ''), COALESCE(p_Observaciones, ''), p_Estatus,
            CAST(NULLIF(NULLIF(p_Id_Proyecto_Anterior, ''), '0') AS INT), p_Modifico);
END$$

-- The form saves its funding grid again after the header, in the same transaction, so the header
-- clears the project's funding first.
DROP PROCEDURE IF EXISTS `_Proyectos_Modificar`$$
CREATE PROCEDURE `_Proyectos_Modificar`(
    IN p_Id_Gestion INT, IN p_Id_Proyecto VARCHAR(20), IN p_Num_Proyecto VARCHAR(20), IN p_Clave_Presupuestal VARCHAR(15),
    IN p_Proyecto VARCHAR(200), IN p_Responsable VARCHAR(100), IN p_Responsable_Cargo VARCHAR(100), IN p_Responsable_Correo VARCHAR(50),
    IN p_Corresponsable VARCHAR(100), IN p_Corresponsable_Cargo VARCHAR(100), IN p_Corresponsable_Correo VARCHAR(50),
    IN p_Modelo_Educativo TINYINT, IN p_Modelo_Gestion TINYINT, IN p_Fecha_Inicial DATETIME, IN p_Fecha_Final DATETIME,
    IN p_Costo VARCHAR(30), IN p_Id_Subdependencia INT, IN p_Cuerpo_Academico VARCHAR(500), IN p_Lineas_Generacion VARCHAR(500),
    IN p_Situacion_Actual VARCHAR(500), IN p_Situacion_Esperada VARCHAR(500), IN p_Antecedentes VARCHAR(2000),
    IN p_Objetivo_General VARCHAR(500), IN p_Metodologia VARCHAR(2000), IN p_Observaciones VARCHAR(500),
    IN p_Estatus VARCHAR(20), IN p_Id_Proyecto_Anterior VARCHAR(20), IN p_Modifico VARCHAR(3))
BEGIN
    UPDATE Proyectos
       SET Id_Gestion = p_Id_Gestion, Num_Proyecto = COALESCE(p_Num_Proyecto, ''),
           Clave_Presupuestal = COALESCE(p_Clave_Presupuestal, ''), Proyecto = p_Proyecto, Responsable = p_Responsable,
           Responsable_Cargo = p_Responsable_Cargo, Responsable_Correo = p_Responsable_Correo,
           Corresponsable = COALESCE(p_Corresponsable, ''), Corresponsable_Cargo = COALESCE(p_Corresponsable_Cargo, ''),
           Corresponsable_Correo = COALESCE(p_Corresponsable_Correo, ''), Modelo_Educativo = COALESCE(p_Modelo_Educativo, 0),
           Modelo_Gestion = COALESCE(p_Modelo_Gestion, 0), Fecha_Inicial = p_Fecha_Inicial, Fecha_Final = p_Fecha_Final,
           Costo = COALESCE(CAST(NULLIF(p_Costo, '') AS DECIMAL(18,2)), 0), Id_Subdependencia = p_Id_Subdependencia,
           Cuerpo_Academico = COALESCE(p_Cuerpo_Academico, ''), Lineas_Generacion = COALESCE(p_Lineas_Generacion, ''),
           Situacion_Actual = COALESCE(p_Situacion_Actual, ''), Situacion_Esperada = COALESCE(p_Situacion_Esperada, ''),
           Antecedentes = COALESCE(p_Antecedentes, ''), Objetivo_General = COALESCE(p_Objetivo_General, ''),
           Metodologia = COALESCE(p_Metodologia, ''), Observaciones = COALESCE(p_Observaciones, ''), Estatus = p_Estatus,
           Id_Proyecto_Anterior = CAST(NULLIF(NULLIF(p_Id_Proyecto_Anterior, ''), '0') AS INT), Modifico = p_Modifico
     WHERE Id_Proyecto = CAST(p_Id_Proyecto AS INT);
    DELETE FROM Proyectos_Subfuentes WHERE Id_Proyecto = CAST(p_Id_Proyecto AS INT);
END$$

-- Deleting keeps the project: it leaves the lists and waits in _Proyectos_Eliminados.
DROP PROCEDURE IF EXISTS `_Proyectos_Eliminar`$$
CREATE PROCEDURE `_Proyectos_Eliminar`(IN p_Id_Proyecto INT)
BEGIN
    INSERT INTO Proyectos_Eliminados (Id_Proyecto, Estatus, Fecha)
    SELECT Id_Proyecto, Estatus, NOW() FROM Proyectos WHERE Id_Proyecto = p_Id_Proyecto AND Estatus <> 'ELIMINADO'
        ON DUPLICATE KEY UPDATE Estatus = VALUES(Estatus), Fecha = VALUES(Fecha);
    UPDATE Proyectos SET Estatus = 'ELIMINADO' WHERE Id_Proyecto = p_Id_Proyecto;
END$$

DROP PROCEDURE IF EXISTS `_Proyectos_Eliminados`$$
CREATE PROCEDURE `_Proyectos_Eliminados`()
BEGIN
    SELECT p.Id_Proyecto, p.Num_Proyecto, p.Proyecto, p.Estatus
      FROM Proyectos p
     WHERE p.Estatus = 'ELIMINADO'
     ORDER BY p.Num_Proyecto;
END$$

DROP PROCEDURE IF EXISTS `_Proyectos_Restaurar`$$
CREATE PROCEDURE `_Proyectos_Restaurar`(IN p_Id_Proyecto INT)
BEGIN
    UPDATE Proyectos p
      LEFT JOIN Proyectos_Eliminados e ON e.Id_Proyecto = p.Id_Proyecto
       SET p.Estatus = COALESCE(e.Estatus, 'NUEVO')
     WHERE p.Id_Proyecto = p_Id_Proyecto AND p.Estatus = 'ELIMINADO';
    DELETE FROM Proyectos_Eliminados WHERE Id_Proyecto = p_Id_Proyecto;
END$$

-- Removes a deleted project for good, with every part of it.
DROP PROCEDURE IF EXISTS `_Proyectos_Borrar`$$
CREATE PROCEDURE `_Proyectos_Borrar`(IN p_Id_Proyecto INT)
BEGIN
    IF EXISTS (SELECT 1 FROM Proyectos WHERE Id_Proyecto = p_Id_Proyecto AND Estatus = 'ELIMINADO') THEN
        DELETE FROM Proyectos_Memorias_Detalle WHERE Id_Proyecto = p_Id_Proyecto;
        DELETE FROM Proyectos_Memorias WHERE Id_Proyecto = p_Id_Proyecto;
        DELETE FROM Proyectos_Partidas WHERE Id_Proyecto = p_Id_Proyecto;
        DELETE FROM Proyectos_Actividades WHERE Id_Proyecto = p_Id_Proyecto;
        DELETE FROM Proyectos_Metas WHERE Id_Proyecto = p_Id_Proyecto;
        DELETE FROM Proyectos_ObjetivosEspecificos WHERE Id_Proyecto = p_Id_Proyecto;
        DELETE FROM Proyectos_PA_2010 WHERE Id_Proyecto = p_Id_Proyecto;
        DELETE FROM Proyectos_PDI_2018_Objetivos WHERE Id_Proyecto = p_Id_Proyecto;
        DELETE FROM Proyectos_PDI_2018_Politicas WHERE Id_Proyecto = p_Id_Proyecto;
        DELETE FROM Proyectos_Subfuentes WHERE Id_Proyecto = p_Id_Proyecto;
        DELETE FROM Proyectos_Adjuntos WHERE Id_Proyecto = p_Id_Proyecto;
        DELETE FROM Proyectos_Beneficiarios WHERE Id_Proyecto = p_Id_Proyecto;
        DELETE FROM Proyectos_Regiones WHERE Id_Proyecto = p_Id_Proyecto;
        DELETE FROM Proyectos_Eliminados WHERE Id_Proyecto = p_Id_Proyecto;
        UPDATE Proyectos SET Id_Proyecto_Anterior = NULL WHERE Id_Proyecto_Anterior = p_Id_Proyecto;
        DELETE FROM Proyectos WHERE Id_Proyecto = p_Id_Proyecto;
    END IF;
END$$

-- A copy of the project with all its parts, under a new number and dates (dd/MM/yyyy), pointing
-- back at the original. The copy starts unvalidated. The parts keep their ids: every key of
-- theirs includes the project's id.
DROP PROCEDURE IF EXISTS `_Proyectos_Clonar`$$
CREATE PROCEDURE `_Proyectos_Clonar`(IN p_Id_Proyecto INT, IN p_NumProyecto VARCHAR(20), IN p_FechaInicial VARCHAR(20), IN p_FechaFinal VARCHAR(20))
BEGIN
    DECLARE v_Nuevo INT;
    DECLARE EXIT HANDLER FOR SQLEXCEPTION BEGIN ROLLBACK; RESIGNAL; END;
    START TRANSACTION;
    INSERT INTO Proyectos (Id_Gestion, Num_Proyecto, Clave_Presupuestal, Proyecto, Responsable, Responsable_Cargo,
                           Responsable_Correo, Corresponsable, Corresponsable_Cargo, Corresponsable_Correo,
                           Modelo_Educativo, Modelo_Gestion, Fecha_Inicial, Fecha_Final, Costo, Id_Subdependencia,
                           Cuerpo_Academico, Lineas_Generacion, Situacion_Actual, Situacion_Esperada, Antecedentes,
                           Objetivo_General, Metodologia, Observaciones, Estatus, Id_Proyecto_Anterior, Modifico)
    SELECT Id_Gestion, p_NumProyecto, Clave_Presupuestal, Proyecto, Responsable, Responsable_Cargo,
           Responsable_Correo, Corresponsable, Corresponsable_Cargo, Corresponsable_Correo,
           Modelo_Educativo, Modelo_Gestion, STR_TO_DATE(p_FechaInicial, '%d/%m/%Y'), STR_TO_DATE(p_FechaFinal, '%d/%m/%Y'),
           Costo, Id_Subdependencia, Cuerpo_Academico, Lineas_Generacion, Situacion_Actual, Situacion_Esperada, Antecedentes,
           Objetivo_General, Metodologia, Observaciones, 'CONTINUIDAD', Id_Proyecto, Modifico
      FROM Proyectos WHERE Id_Proyecto = p_Id_Proyecto;
    SET v_Nuevo = LAST_INSERT_ID();
    INSERT INTO Proyectos_Subfuentes (Id_Proyecto, Id_Subfuente, Aportacion, Modifico)
         SELECT v_Nuevo, Id_Subfuente, Aportacion, Modifico FROM Proyectos_Subfuentes WHERE Id_Proyecto = p_Id_Proyecto;
    INSERT INTO Proyectos_PA_2010 (Id_Proyecto, Id_Gestion, Id_Linea_Estrategica, Tipo, Modifico)
         SELECT v_Nuevo, Id_Gestion, Id_Linea_Estrategica, Tipo, Modifico FROM Proyectos_PA_2010 WHERE Id_Proyecto = p_Id_Proyecto;
    INSERT INTO Proyectos_PDI_2018_Objetivos (Id_Proyecto, Id_Objetivo, Id_Reto, Modifico)
         SELECT v_Nuevo, Id_Objetivo, Id_Reto, Modifico FROM Proyectos_PDI_2018_Objetivos WHERE Id_Proyecto = p_Id_Proyecto;
    INSERT INTO Proyectos_PDI_2018_Politicas (Id_Proyecto, Id_Politica, Modifico)
         SELECT v_Nuevo, Id_Politica, Modifico FROM Proyectos_PDI_2018_Politicas WHERE Id_Proyecto = p_Id_Proyecto;
    INSERT INTO Proyectos_ObjetivosEspecificos (Id_Proyecto, Id_Objetivo_Especifico, Num_Objetivo_Especifico, Objetivo_Especifico, Id_Programa, Id_Subprograma, Modifico)
         SELECT v_Nuevo, Id_Objetivo_Especifico, Num_Objetivo_Especifico, Objetivo_Especifico, Id_Programa, Id_Subprograma, Modifico
           FROM Proyectos_ObjetivosEspecificos WHERE Id_Proyecto = p_Id_Proyecto;
    INSERT INTO Proyectos_Metas (Id_Proyecto, Id_Objetivo_Especifico, Id_Meta, Num_Meta, Meta, Modifico, Id_Indicador1, Id_Indicador2, Id_Indicador3)
         SELECT v_Nuevo, Id_Objetivo_Especifico, Id_Meta, Num_Meta, Meta, Modifico, Id_Indicador1, Id_Indicador2, Id_Indicador3
           FROM Proyectos_Metas WHERE Id_Proyecto = p_Id_Proyecto;
    INSERT INTO Proyectos_Actividades (Id_Proyecto, Id_Objetivo_Especifico, Id_Meta, Id_Actividad, Num_Actividad, Actividad, Medida, Programada,
                                       Enero, Febrero, Marzo, Abril, Mayo, Junio, Julio, Agosto, Septiembre, Octubre, Noviembre, Diciembre, Cantidad, Modifico)
         SELECT v_Nuevo, Id_Objetivo_Especifico, Id_Meta, Id_Actividad, Num_Actividad, Actividad, Medida, Programada,
                Enero, Febrero, Marzo, Abril, Mayo, Junio, Julio, Agosto, Septiembre, Octubre, Noviembre, Diciembre, Cantidad, Modifico
           FROM Proyectos_Actividades WHERE Id_Proyecto = p_Id_Proyecto;
    INSERT INTO Proyectos_Partidas (Id_Proyecto, Id_Objetivo_Especifico, Id_Meta, Id_Actividad, Id_Partida, Id_Subfuente,
                                    Enero, Febrero, Marzo, Abril, Mayo, Junio, Julio, Agosto, Septiembre, Octubre, Noviembre, Diciembre, Costo, Modifico)
         SELECT v_Nuevo, Id_Objetivo_Especifico, Id_Meta, Id_Actividad, Id_Partida, Id_Subfuente,
                Enero, Febrero, Marzo, Abril, Mayo, Junio, Julio, Agosto, Septiembre, Octubre, Noviembre, Diciembre, Costo, Modifico
           FROM Proyectos_Partidas WHERE Id_Proyecto = p_Id_Proyecto;
    INSERT INTO Proyectos_Memorias (Id_Proyecto, Id_Partida, Justificacion, Modifico)
         SELECT v_Nuevo, Id_Partida, Justificacion, Modifico FROM Proyectos_Memorias WHERE Id_Proyecto = p_Id_Proyecto;
    INSERT INTO Proyectos_Memorias_Detalle (Id_Proyecto, Id_Partida, Consecutivo, Descripcion, Unidad, Cantidad, Costo_Unitario, Subtotal, IVA, Costo_Total, Observaciones, Modifico)
         SELECT v_Nuevo, Id_Partida, Consecutivo, Descripcion, Unidad, Cantidad, Costo_Unitario, Subtotal, IVA, Costo_Total, Observaciones, Modifico
           FROM Proyectos_Memorias_Detalle WHERE Id_Proyecto = p_Id_Proyecto;
    INSERT INTO Proyectos_Beneficiarios (Id_Proyecto, Beneficiario, Directos_Hombre, Directos_Mujer, Indirectos_Hombre, Indirectos_Mujer, Modifico)
         SELECT v_Nuevo, Beneficiario, Directos_Hombre, Directos_Mujer, Indirectos_Hombre, Indirectos_Mujer, Modifico
           FROM Proyectos_Beneficiarios WHERE Id_Proyecto = p_Id_Proyecto;
    INSERT INTO Proyectos_Regiones (Id_Proyecto, Region, Municipio, Localidad, Modifico)
         SELECT v_Nuevo, Region, Municipio, Localidad, Modifico FROM Proyectos_Regiones WHERE Id_Proyecto = p_Id_Proyecto;
    INSERT INTO Proyectos_Adjuntos (Id_Proyecto, Nombre, Descripcion, Tipo, Adjunto, Adjunto_Extension, Modifico)
         SELECT v_Nuevo, Nombre, Descripcion, Tipo, Adjunto, Adjunto_Extension, Modifico FROM Proyectos_Adjuntos WHERE Id_Proyecto = p_Id_Proyecto;
    COMMIT;
END$$

DROP PROCEDURE IF EXISTS `_Proyectos_AsignarResponsable`$$
CREATE PROCEDURE `_Proyectos_AsignarResponsable`(IN p_Id_Proyecto INT, IN p_Modifico VARCHAR(3))
BEGIN
    UPDATE Proyectos SET Modifico = p_Modifico WHERE Id_Proyecto = p_Id_Proyecto;
END$$

DROP PROCEDURE IF EXISTS `_Proyectos_Modificar_Identificacion`$$
CREATE PROCEDURE `_Proyectos_Modificar_Identificacion`(IN p_Id_Proyecto INT, IN p_Identificacion TINYINT)
BEGIN
    UPDATE Proyectos SET Identificacion = p_Identificacion,
           Codigo_Presupuestal = IF(p_Identificacion, Codigo_Presupuestal, 0)
     WHERE Id_Proyecto = p_Id_Proyecto;
END$$

DROP PROCEDURE IF EXISTS `_Proyectos_Modificar_Alineacion`$$
CREATE PROCEDURE `_Proyectos_Modificar_Alineacion`(IN p_Id_Proyecto INT, IN p_Alineacion TINYINT)
BEGIN
    UPDATE Proyectos SET Alineacion = p_Alineacion,
           Codigo_Presupuestal = IF(p_Alineacion, Codigo_Presupuestal, 0)
     WHERE Id_Proyecto = p_Id_Proyecto;
END$$

DROP PROCEDURE IF EXISTS `_Proyectos_Modificar_Justificacion`$$
CREATE PROCEDURE `_Proyectos_Modificar_Justificacion`(IN p_Id_Proyecto INT, IN p_Justificacion TINYINT)
BEGIN
    UPDATE Proyectos SET Justificacion = p_Justificacion,
           Codigo_Presupuestal = IF(p_Justificacion, Codigo_Presupuestal, 0)
     WHERE Id_Proyecto = p_Id_Proyecto;
END$$

DROP PROCEDURE IF EXISTS `_Proyectos_Modificar_Tecnica`$$
CREATE PROCEDURE `_Proyectos_Modificar_Tecnica`(IN p_Id_Proyecto INT, IN p_Tecnica TINYINT)
BEGIN
    UPDATE Proyectos SET Tecnica = p_Tecnica,
           Codigo_Presupuestal = IF(p_Tecnica, Codigo_Presupuestal, 0)
     WHERE Id_Proyecto = p_Id_Proyecto;
END$$

DROP PROCEDURE IF EXISTS `_Proyectos_Modificar_Presupuestal`$$
CREATE PROCEDURE `_Proyectos_Modificar_Presupuestal`(IN p_Id_Proyecto INT, IN p_Presupuestal TINYINT)
BEGIN
    UPDATE Proyectos SET Presupuestal = p_Presupuestal,
           Codigo_Presupuestal = IF(p_Presupuestal, Codigo_Presupuestal, 0)
     WHERE Id_Proyecto = p_Id_Proyecto;
END$$

DROP PROCEDURE IF EXISTS `_Proyectos_Modificar_CodigoPresupuestal`$$
CREATE PROCEDURE `_Proyectos_Modificar_CodigoPresupuestal`(IN p_Id_Proyecto INT, IN p_Codigo_Presupuestal TINYINT)
BEGIN
    UPDATE Proyectos SET Codigo_Presupuestal = p_Codigo_Presupuestal WHERE Id_Proyecto = p_Id_Proyecto;
END$$

-- ---------------------------------------------------------------------------------------------------
-- Funding sources of a project
-- ---------------------------------------------------------------------------------------------------

DROP PROCEDURE IF EXISTS `_Proyectos_Subfuentes_Buscar_xIdProyecto`$$
CREATE PROCEDURE `_Proyectos_Subfuentes_Buscar_xIdProyecto`(IN p_Id_Proyecto INT)
BEGIN
    SELECT Id_Proyecto, Id_Subfuente, Num_Subfuente, Subfuente, Aportacion, Modifico
      FROM vsProyectos_Subfuentes WHERE Id_Proyecto = p_Id_Proyecto ORDER BY Num_Subfuente;
END$$

DROP PROCEDURE IF EXISTS `_Proyectos_Subfuentes_Buscar_xIdProyecto_xIdSubfuente`$$
CREATE PROCEDURE `_Proyectos_Subfuentes_Buscar_xIdProyecto_xIdSubfuente`(IN p_Id_Proyecto INT, IN p_Id_Subfuente INT)
BEGIN
    SELECT Id_Proyecto, Id_Subfuente, Num_Subfuente, Subfuente, Aportacion, Modifico
      FROM vsProyectos_Subfuentes WHERE Id_Proyecto = p_Id_Proyecto AND Id_Subfuente = p_Id_Subfuente;
END$$

-- One row of the funding grid (every column of it). A source repeated in the grid breaks the key:
-- the form then does not commit.
DROP PROCEDURE IF EXISTS `_Proyectos_Subfuentes_Guardar`$$
CREATE PROCEDURE `_Proyectos_Subfuentes_Guardar`(IN p_Id_Proyecto INT, IN p_Id_Subfuente INT, IN p_Num_Subfuente VARCHAR(20),
    IN p_Subfuente VARCHAR(200), IN p_Aportacion DECIMAL(18,2), IN p_Modifico VARCHAR(3))
BEGIN
    INSERT INTO Proyectos_Subfuentes (Id_Proyecto, Id_Subfuente, Aportacion, Modifico)
    VALUES (p_Id_Proyecto, p_Id_Subfuente, COALESCE(p_Aportacion, 0), p_Modifico);
END$$

-- A new contribution; the project's cost becomes the sum of its contributions.
DROP PROCEDURE IF EXISTS `_Proyectos_Subfuentes_Modificar_Aportacion`$$
CREATE PROCEDURE `_Proyectos_Subfuentes_Modificar_Aportacion`(IN p_Id_Proyecto INT, IN p_Id_Subfuente INT, IN p_Aportacion DECIMAL(18,2), IN p_Costo_Total DECIMAL(18,2))
BEGIN
    UPDATE Proyectos_Subfuentes SET Aportacion = p_Aportacion WHERE Id_Proyecto = p_Id_Proyecto AND Id_Subfuente = p_Id_Subfuente;
    UPDATE Proyectos SET Costo = p_Costo_Total WHERE Id_Proyecto = p_Id_Proyecto;
END$$

-- Moves a contribution, and the budget lines paid from it, to another source.
DROP PROCEDURE IF EXISTS `_Proyectos_Subfuentes_Modificar_Fuente`$$
CREATE PROCEDURE `_Proyectos_Subfuentes_Modificar_Fuente`(IN p_Id_Proyecto INT, IN p_Id_Subfuente_Anterior INT, IN p_Id_Subfuente_Nueva INT)
BEGIN
    DECLARE EXIT HANDLER FOR SQLEXCEPTION BEGIN ROLLBACK; RESIGNAL; END;
    START TRANSACTION;
    UPDATE Proyectos_Subfuentes SET Id_Subfuente = p_Id_Subfuente_Nueva
     WHERE Id_Proyecto = p_Id_Proyecto AND Id_Subfuente = p_Id_Subfuente_Anterior;
    UPDATE Proyectos_Partidas SET Id_Subfuente = p_Id_Subfuente_Nueva
     WHERE Id_Proyecto = p_Id_Proyecto AND Id_Subfuente = p_Id_Subfuente_Anterior;
    COMMIT;
END$$

-- Monthly sums of the project's budget lines by funding source (every source of the project).
DROP PROCEDURE IF EXISTS `_Proyectos_Subfuentes_Sumas_xIdProyecto`$$
CREATE PROCEDURE `_Proyectos_Subfuentes_Sumas_xIdProyecto`(IN p_Id_Proyecto INT)
BEGIN
    SELECT ps.Id_Proyecto, ps.Id_Subfuente, sf.Num_Subfuente, sf.Subfuente, ps.Aportacion,
           SUM(pp.Enero) AS Sum_Enero, SUM(pp.Febrero) AS Sum_Febrero, SUM(pp.Marzo) AS Sum_Marzo,
           SUM(pp.Abril) AS Sum_Abril, SUM(pp.Mayo) AS Sum_Mayo, SUM(pp.Junio) AS Sum_Junio,
           SUM(pp.Julio) AS Sum_Julio, SUM(pp.Agosto) AS Sum_Agosto, SUM(pp.Septiembre) AS Sum_Septiembre,
           SUM(pp.Octubre) AS Sum_Octubre, SUM(pp.Noviembre) AS Sum_Noviembre, SUM(pp.Diciembre) AS Sum_Diciembre,
           CAST(COALESCE(SUM(pp.Costo), 0) AS DECIMAL(18,2)) AS Sum_Costo
      FROM Proyectos_Subfuentes ps
      JOIN Cat_Subfuentes sf ON sf.Id_Subfuente = ps.Id_Subfuente
      LEFT JOIN Proyectos_Partidas pp ON pp.Id_Proyecto = ps.Id_Proyecto AND pp.Id_Subfuente = ps.Id_Subfuente
     WHERE ps.Id_Proyecto = p_Id_Proyecto
     GROUP BY ps.Id_Proyecto, ps.Id_Subfuente, sf.Num_Subfuente, sf.Subfuente, ps.Aportacion
     ORDER BY sf.Num_Subfuente;
END$$

-- ---------------------------------------------------------------------------------------------------
-- Alignment: academic project lines of action, PDI objectives and policies
-- ---------------------------------------------------------------------------------------------------

DROP PROCEDURE IF EXISTS `_Proyectos_PA_2010_Buscar_xIdProyecto`$$
CREATE PROCEDURE `_Proyectos_PA_2010_Buscar_xIdProyecto`(IN p_Id_Proyecto INT)
BEGIN
    SELECT pa.Id_Proyecto, l.Id_Programa, COALESCE(l.Id_Funcion, v.Id_Funcion) AS Id_Funcion, v.Id_Objetivo_Gral,
           l.Id_Subprograma, pa.Id_Linea_Estrategica, l.Linea_Estrategica, pa.Tipo
      FROM Proyectos_PA_2010 pa
      JOIN Vision_Estrategica_PA_Linea l ON l.Id_Gestion = pa.Id_Gestion AND l.Id_Linea_Estrategica = pa.Id_Linea_Estrategica
      LEFT JOIN Vision_Estrategica_PA v ON v.Id_Gestion = l.Id_Gestion AND v.Id_Programa = l.Id_Programa
     WHERE pa.Id_Proyecto = p_Id_Proyecto
     ORDER BY l.Id_Programa, l.Id_Subprograma, pa.Id_Linea_Estrategica;
END$$

DROP PROCEDURE IF EXISTS `_Proyectos_PA_2010_Guardar`$$
CREATE PROCEDURE `_Proyectos_PA_2010_Guardar`(IN p_Id_Proyecto INT, IN p_Id_Gestion INT, IN p_Id_Linea_Estrategica VARCHAR(8), IN p_Tipo VARCHAR(5), IN p_Modifico VARCHAR(3))
BEGIN
    INSERT INTO Proyectos_PA_2010 (Id_Proyecto, Id_Gestion, Id_Linea_Estrategica, Tipo, Modifico)
    VALUES (p_Id_Proyecto, p_Id_Gestion, p_Id_Linea_Estrategica, p_Tipo, p_Modifico);
END$$

DROP PROCEDURE IF EXISTS `_Proyectos_PA_2010_Eliminar`$$
CREATE PROCEDURE `_Proyectos_PA_2010_Eliminar`(IN p_Id_Proyecto INT, IN p_Id_Linea_Estrategica VARCHAR(8), IN p_Tipo VARCHAR(5))
BEGIN
    DELETE FROM Proyectos_PA_2010
     WHERE Id_Proyecto = p_Id_Proyecto AND Id_Linea_Estrategica = p_Id_Linea_Estrategica AND Tipo = p_Tipo;
END$$

DROP PROCEDURE IF EXISTS `_Proyectos_PDI_2018_Objetivos_Buscar_xIdProyecto`$$
CREATE PROCEDURE `_Proyectos_PDI_2018_Objetivos_Buscar_xIdProyecto`(IN p_Id_Proyecto INT)
BEGIN
    SELECT Id_Proyecto, Num_Atributo, Num_Objetivo, Objetivo, Id_Objetivo, Id_Reto, Num_Reto
      FROM vsProyectos_PDI_2018_Objetivos WHERE Id_Proyecto = p_Id_Proyecto ORDER BY Num_Atributo, Num_Objetivo;
END$$

DROP PROCEDURE IF EXISTS `_Proyectos_PDI_2018_Objetivos_Guardar`$$
CREATE PROCEDURE `_Proyectos_PDI_2018_Objetivos_Guardar`(IN p_Id_Proyecto INT, IN p_Id_Objetivo INT, IN p_Id_Reto INT, IN p_Modifico VARCHAR(3))
BEGIN
    INSERT INTO Proyectos_PDI_2018_Objetivos (Id_Proyecto, Id_Objetivo, Id_Reto, Modifico)
    VALUES (p_Id_Proyecto, p_Id_Objetivo, p_Id_Reto, p_Modifico);
END$$

DROP PROCEDURE IF EXISTS `_Proyectos_PDI_2018_Objetivos_Eliminar`$$
CREATE PROCEDURE `_Proyectos_PDI_2018_Objetivos_Eliminar`(IN p_Id_Proyecto INT, IN p_Id_Objetivo INT, IN p_Id_Reto INT)
BEGIN
    DELETE FROM Proyectos_PDI_2018_Objetivos WHERE Id_Proyecto = p_Id_Proyecto AND Id_Objetivo = p_Id_Objetivo AND Id_Reto = p_Id_Reto;
END$$

DROP PROCEDURE IF EXISTS `_Proyectos_PDI_2018_Politicas_Buscar_xIdProyecto`$$
CREATE PROCEDURE `_Proyectos_PDI_2018_Politicas_Buscar_xIdProyecto`(IN p_Id_Proyecto INT)
BEGIN
    SELECT Id_Proyecto, Num_Politica, Politica, Id_Politica
      FROM vsProyectos_PDI_2018_Politicas WHERE Id_Proyecto = p_Id_Proyecto ORDER BY Num_Politica;
END$$

DROP PROCEDURE IF EXISTS `_Proyectos_PDI_2018_Politicas_Guardar`$$
CREATE PROCEDURE `_Proyectos_PDI_2018_Politicas_Guardar`(IN p_Id_Proyecto INT, IN p_Id_Politica INT, IN p_Modifico VARCHAR(3))
BEGIN
    INSERT INTO Proyectos_PDI_2018_Politicas (Id_Proyecto, Id_Politica, Modifico) VALUES (p_Id_Proyecto, p_Id_Politica, p_Modifico);
END$$

DROP PROCEDURE IF EXISTS `_Proyectos_PDI_2018_Politicas_Eliminar`$$
CREATE PROCEDURE `_Proyectos_PDI_2018_Politicas_Eliminar`(IN p_Id_Proyecto INT, IN p_Id_Politica INT)
BEGIN
    DELETE FROM Proyectos_PDI_2018_Politicas WHERE Id_Proyecto = p_Id_Proyecto AND Id_Politica = p_Id_Politica;
END$$

-- ---------------------------------------------------------------------------------------------------
-- Objectives, goals, activities
-- ---------------------------------------------------------------------------------------------------

DROP PROCEDURE IF EXISTS `_Proyectos_ObjetivosEspecificos_Buscar_xIdProyecto`$$
CREATE PROCEDURE `_Proyectos_ObjetivosEspecificos_Buscar_xIdProyecto`(IN p_Id_Proyecto INT)
BEGIN
    SELECT o.Id_Proyecto, o.Id_Objetivo_Especifico, o.Num_Objetivo_Especifico, o.Objetivo_Especifico,
           o.Id_Programa, o.Programa, o.Id_Subprograma, o.Subprograma,
           CAST(COALESCE((SELECT SUM(pp.Costo) FROM Proyectos_Partidas pp
                           WHERE pp.Id_Proyecto = o.Id_Proyecto AND pp.Id_Objetivo_Especifico = o.Id_Objetivo_Especifico), 0) AS DECIMAL(18,2)) AS Costo
      FROM vsProyectos_ObjetivosEspecificos o
     WHERE o.Id_Proyecto = p_Id_Proyecto
     ORDER BY o.Num_Objetivo_Especifico;
END$$

-- An id of -1 or 0 asks for a new one.
DROP PROCEDURE IF EXISTS `_Proyectos_ObjetivosEspecificos_Guardar`$$
CREATE PROCEDURE `_Proyectos_ObjetivosEspecificos_Guardar`(IN p_Id_Proyecto INT, IN p_Id_Objetivo_Especifico INT,
    IN p_Num_Objetivo_Especifico INT, IN p_Objetivo_Especifico VARCHAR(2000), IN p_Id_Programa INT, IN p_Id_Subprograma INT, IN p_Modifico VARCHAR(3))
BEGIN
    INSERT INTO Proyectos_ObjetivosEspecificos (Id_Proyecto, Id_Objetivo_Especifico, Num_Objetivo_Especifico, Objetivo_Especifico, Id_Programa, Id_Subprograma, Modifico)
    VALUES (p_Id_Proyecto, IF(p_Id_Objetivo_Especifico > 0, p_Id_Objetivo_Especifico, NULL), p_Num_Objetivo_Especifico,
            p_Objetivo_Especifico, p_Id_Programa, p_Id_Subprograma, p_Modifico);
END$$

DROP PROCEDURE IF EXISTS `_Proyectos_ObjetivosEspecificos_Modificar`$$
CREATE PROCEDURE `_Proyectos_ObjetivosEspecificos_Modificar`(IN p_Id_Proyecto INT, IN p_Id_Objetivo_Especifico INT,
    IN p_Num_Objetivo_Especifico INT, IN p_Objetivo_Especifico VARCHAR(2000), IN p_Id_Programa INT, IN p_Id_Subprograma INT, IN p_Modifico VARCHAR(3))
BEGIN
    UPDATE Proyectos_ObjetivosEspecificos
       SET Num_Objetivo_Especifico = p_Num_Objetivo_Especifico, Objetivo_Especifico = p_Objetivo_Especifico,
           Id_Programa = p_Id_Programa, Id_Subprograma = p_Id_Subprograma, Modifico = p_Modifico
     WHERE Id_Proyecto = p_Id_Proyecto AND Id_Objetivo_Especifico = p_Id_Objetivo_Especifico;
END$$

-- An objective with goals is refused (the goals' key refers to it).
DROP PROCEDURE IF EXISTS `_Proyectos_ObjetivosEspecificos_Eliminar`$$
CREATE PROCEDURE `_Proyectos_ObjetivosEspecificos_Eliminar`(IN p_Id_Proyecto INT, IN p_Id_Objetivo_Especifico INT)
BEGIN
    DELETE FROM Proyectos_ObjetivosEspecificos WHERE Id_Proyecto = p_Id_Proyecto AND Id_Objetivo_Especifico = p_Id_Objetivo_Especifico;
END$$

DROP PROCEDURE IF EXISTS `_Proyectos_Metas_Buscar_xIdProy_xIdObj`$$
CREATE PROCEDURE `_Proyectos_Metas_Buscar_xIdProy_xIdObj`(IN p_Id_Proyecto INT, IN p_Id_Objetivo_Especifico INT)
BEGIN
    SELECT m.Id_Proyecto, m.Id_Objetivo_Especifico, m.Id_Meta, m.Num_Meta, m.Meta,
           CONCAT_WS('\n', i1.descripcion, i2.descripcion, i3.descripcion) AS Indicadores,
           CAST(COALESCE((SELECT SUM(pp.Costo) FROM Proyectos_Partidas pp
                           WHERE pp.Id_Proyecto = m.Id_Proyecto AND pp.Id_Objetivo_Especifico = m.Id_Objetivo_Especifico
                             AND pp.Id_Meta = m.Id_Meta), 0) AS DECIMAL(18,2)) AS Costo,
           m.Id_Indicador1, m.Id_Indicador2, m.Id_Indicador3, m.Modifico
      FROM Proyectos_Metas m
      LEFT JOIN cat_indicadores i1 ON i1.id_indicador = m.Id_Indicador1
      LEFT JOIN cat_indicadores i2 ON i2.id_indicador = m.Id_Indicador2
      LEFT JOIN cat_indicadores i3 ON i3.id_indicador = m.Id_Indicador3
     WHERE m.Id_Proyecto = p_Id_Proyecto AND m.Id_Objetivo_Especifico = p_Id_Objetivo_Especifico
     ORDER BY m.Num_Meta;
END$$

DROP PROCEDURE IF EXISTS `_Proyectos_Metas_Guardar_ind`$$
CREATE PROCEDURE `_Proyectos_Metas_Guardar_ind`(IN p_Id_Proyecto INT, IN p_Id_Objetivo_Especifico INT, IN p_Id_Meta INT,
    IN p_Num_Meta VARCHAR(5), IN p_Meta VARCHAR(200), IN p_Modifico VARCHAR(3), IN p_indicador1 INT, IN p_indicador2 INT, IN p_indicador3 INT)
BEGIN
    INSERT INTO Proyectos_Metas (Id_Proyecto, Id_Objetivo_Especifico, Id_Meta, Num_Meta, Meta, Modifico, Id_Indicador1, Id_Indicador2, Id_Indicador3)
    VALUES (p_Id_Proyecto, p_Id_Objetivo_Especifico, IF(p_Id_Meta > 0, p_Id_Meta, NULL), p_Num_Meta, p_Meta, p_Modifico,
            p_indicador1, p_indicador2, p_indicador3);
END$$

DROP PROCEDURE IF EXISTS `_Proyectos_Metas_Modificar_ind`$$
CREATE PROCEDURE `_Proyectos_Metas_Modificar_ind`(IN p_Id_Proyecto INT, IN p_Id_Objetivo_Especifico INT, IN p_Id_Meta INT,
    IN p_Num_Meta VARCHAR(5), IN p_Meta VARCHAR(200), IN p_Modifico VARCHAR(3), IN p_indicador1 INT, IN p_indicador2 INT, IN p_indicador3 INT)
BEGIN
    UPDATE Proyectos_Metas
       SET Num_Meta = p_Num_Meta, Meta = p_Meta, Modifico = p_Modifico,
           Id_Indicador1 = p_indicador1, Id_Indicador2 = p_indicador2, Id_Indicador3 = p_indicador3
     WHERE Id_Proyecto = p_Id_Proyecto AND Id_Objetivo_Especifico = p_Id_Objetivo_Especifico AND Id_Meta = p_Id_Meta;
END$$

DROP PROCEDURE IF EXISTS `_Proyectos_Metas_Eliminar`$$
CREATE PROCEDURE `_Proyectos_Metas_Eliminar`(IN p_Id_Proyecto INT, IN p_Id_Objetivo_Especifico INT, IN p_Id_Meta INT)
BEGIN
    DELETE FROM Proyectos_Metas WHERE Id_Proyecto = p_Id_Proyecto AND Id_Objetivo_Especifico = p_Id_Objetivo_Especifico AND Id_Meta = p_Id_Meta;
END$$

DROP PROCEDURE IF EXISTS `_Proyectos_Actividades_Buscar_xIdProy_xIdObj_xIdMeta`$$
CREATE PROCEDURE `_Proyectos_Actividades_Buscar_xIdProy_xIdObj_xIdMeta`(IN p_Id_Proyecto INT, IN p_Id_Objetivo_Especifico INT, IN p_Id_Meta INT)
BEGIN
    SELECT a.Id_Proyecto, a.Id_Objetivo_Especifico, a.Id_Meta, a.Id_Actividad, a.Num_Actividad, a.Actividad, a.Medida, a.Programada,
           CAST(COALESCE((SELECT SUM(pp.Costo) FROM Proyectos_Partidas pp
                           WHERE pp.Id_Proyecto = a.Id_Proyecto AND pp.Id_Objetivo_Especifico = a.Id_Objetivo_Especifico
                             AND pp.Id_Meta = a.Id_Meta AND pp.Id_Actividad = a.Id_Actividad), 0) AS DECIMAL(18,2)) AS Costo
      FROM Proyectos_Actividades a
     WHERE a.Id_Proyecto = p_Id_Proyecto AND a.Id_Objetivo_Especifico = p_Id_Objetivo_Especifico AND a.Id_Meta = p_Id_Meta
     ORDER BY a.Num_Actividad;
END$$

-- The activity's schedule row: the columns in the table's order (the grid finds the months by
-- position), each of which comes back to _Proyectos_Actividades_Modificar.
DROP PROCEDURE IF EXISTS `_Proyectos_Actividades_Buscar`$$
CREATE PROCEDURE `_Proyectos_Actividades_Buscar`(IN p_Id_Proyecto INT, IN p_Id_Objetivo_Especifico INT, IN p_Id_Meta INT, IN p_Id_Actividad INT)
BEGIN
    SELECT * FROM vsProyectos_Actividades
     WHERE Id_Proyecto = p_Id_Proyecto AND Id_Objetivo_Especifico = p_Id_Objetivo_Especifico
       AND Id_Meta = p_Id_Meta AND Id_Actividad = p_Id_Actividad;
END$$

DROP PROCEDURE IF EXISTS `_Proyectos_Actividades_Guardar_Titulo`$$
CREATE PROCEDURE `_Proyectos_Actividades_Guardar_Titulo`(IN p_Id_Proyecto INT, IN p_Id_Objetivo_Especifico INT, IN p_Id_Meta INT,
    IN p_Id_Actividad INT, IN p_Num_Actividad VARCHAR(6), IN p_Actividad VARCHAR(200), IN p_Medida VARCHAR(50), IN p_Programada INT, IN p_Modifico VARCHAR(3))
BEGIN
    INSERT INTO Proyectos_Actividades (Id_Proyecto, Id_Objetivo_Especifico, Id_Meta, Id_Actividad, Num_Actividad, Actividad, Medida, Programada, Cantidad, Modifico)
    VALUES (p_Id_Proyecto, p_Id_Objetivo_Especifico, p_Id_Meta, IF(p_Id_Actividad > 0, p_Id_Actividad, NULL), p_Num_Actividad,
            p_Actividad, COALESCE(p_Medida, ''), COALESCE(p_Programada, 0), 0, p_Modifico);
END$$

DROP PROCEDURE IF EXISTS `_Proyectos_Actividades_Modificar_Titulo`$$
CREATE PROCEDURE `_Proyectos_Actividades_Modificar_Titulo`(IN p_Id_Proyecto INT, IN p_Id_Objetivo_Especifico INT, IN p_Id_Meta INT,
    IN p_Id_Actividad INT, IN p_Num_Actividad VARCHAR(6), IN p_Actividad VARCHAR(200), IN p_Medida VARCHAR(50), IN p_Programada INT, IN p_Modifico VARCHAR(3))
BEGIN
    UPDATE Proyectos_Actividades
       SET Num_Actividad = p_Num_Actividad, Actividad = p_Actividad, Medida = COALESCE(p_Medida, ''),
           Programada = COALESCE(p_Programada, 0), Modifico = p_Modifico
     WHERE Id_Proyecto = p_Id_Proyecto AND Id_Objetivo_Especifico = p_Id_Objetivo_Especifico
       AND Id_Meta = p_Id_Meta AND Id_Actividad = p_Id_Actividad;
END$$

-- One schedule row as the grid holds it.
DROP PROCEDURE IF EXISTS `_Proyectos_Actividades_Modificar`$$
CREATE PROCEDURE `_Proyectos_Actividades_Modificar`(IN p_Id_Proyecto INT, IN p_Id_Objetivo_Especifico INT, IN p_Id_Meta INT,
    IN p_Id_Actividad INT, IN p_Num_Actividad VARCHAR(6), IN p_Actividad VARCHAR(200), IN p_Medida VARCHAR(50), IN p_Programada INT,
    IN p_Enero INT, IN p_Febrero INT, IN p_Marzo INT, IN p_Abril INT, IN p_Mayo INT, IN p_Junio INT, IN p_Julio INT, IN p_Agosto INT,
    IN p_Septiembre INT, IN p_Octubre INT, IN p_Noviembre INT, IN p_Diciembre INT, IN p_Cantidad INT, IN p_Modifico VARCHAR(3))
BEGIN
    UPDATE Proyectos_Actividades
       SET Enero = p_Enero, Febrero = p_Febrero, Marzo = p_Marzo, Abril = p_Abril, Mayo = p_Mayo, Junio = p_Junio,
           Julio = p_Julio, Agosto = p_Agosto, Septiembre = p_Septiembre, Octubre = p_Octubre, Noviembre = p_Noviembre,
           Diciembre = p_Diciembre, Cantidad = COALESCE(p_Cantidad, 0), Modifico = p_Modifico
     WHERE Id_Proyecto = p_Id_Proyecto AND Id_Objetivo_Especifico = p_Id_Objetivo_Especifico
       AND Id_Meta = p_Id_Meta AND Id_Actividad = p_Id_Actividad;
END$$

-- An activity with budget lines is refused (their key refers to it).
DROP PROCEDURE IF EXISTS `_Proyectos_Actividades_Eliminar`$$
CREATE PROCEDURE `_Proyectos_Actividades_Eliminar`(IN p_Id_Proyecto INT, IN p_Id_Objetivo_Especifico INT, IN p_Id_Meta INT, IN p_Id_Actividad INT)
BEGIN
    DELETE FROM Proyectos_Actividades
     WHERE Id_Proyecto = p_Id_Proyecto AND Id_Objetivo_Especifico = p_Id_Objetivo_Especifico
       AND Id_Meta = p_Id_Meta AND Id_Actividad = p_Id_Actividad;
END$$

-- ---------------------------------------------------------------------------------------------------
-- Budget lines (partidas) of an activity
-- ---------------------------------------------------------------------------------------------------

-- The grid finds the months by position (Enero is the eleventh column); every column comes back to
-- _Proyectos_Partidas_Modificar.
DROP PROCEDURE IF EXISTS `_Proyectos_Partidas_Buscar_xIdProy_xIdObj_xIdMeta_xIdAct`$$
CREATE PROCEDURE `_Proyectos_Partidas_Buscar_xIdProy_xIdObj_xIdMeta_xIdAct`(IN p_Id_Proyecto INT, IN p_Id_Objetivo_Especifico INT, IN p_Id_Meta INT, IN p_Id_Actividad INT)
BEGIN
    SELECT * FROM vsProyectos_Partidas
     WHERE Id_Proyecto = p_Id_Proyecto AND Id_Objetivo_Especifico = p_Id_Objetivo_Especifico
       AND Id_Meta = p_Id_Meta AND Id_Actividad = p_Id_Actividad
     ORDER BY Num_Partida;
END$$

DROP PROCEDURE IF EXISTS `_Proyectos_Partidas_Buscar_xIdProyecto_xIdPartida`$$
CREATE PROCEDURE `_Proyectos_Partidas_Buscar_xIdProyecto_xIdPartida`(IN p_Id_Proyecto INT, IN p_Id_Partida INT)
BEGIN
    SELECT * FROM vsProyectos_Partidas WHERE Id_Proyecto = p_Id_Proyecto AND Id_Partida = p_Id_Partida;
END$$

DROP PROCEDURE IF EXISTS `_Proyectos_Partidas_Buscar_xIdProyecto_xIdSubfuente`$$
CREATE PROCEDURE `_Proyectos_Partidas_Buscar_xIdProyecto_xIdSubfuente`(IN p_Id_Proyecto INT, IN p_Id_Subfuente INT)
BEGIN
    SELECT * FROM vsProyectos_Partidas WHERE Id_Proyecto = p_Id_Proyecto AND Id_Subfuente = p_Id_Subfuente ORDER BY Num_Partida;
END$$

-- The projects that use a budget line (the chapter catalog refuses to delete a line in use).
DROP PROCEDURE IF EXISTS `_Proyectos_Partidas_Buscar_xIdPartida`$$
CREATE PROCEDURE `_Proyectos_Partidas_Buscar_xIdPartida`(IN p_Id_Partida INT)
BEGIN
    SELECT pp.*, p.Num_Proyecto, p.Proyecto
      FROM vsProyectos_Partidas pp JOIN Proyectos p ON p.Id_Proyecto = pp.Id_Proyecto
     WHERE pp.Id_Partida = p_Id_Partida;
END$$

DROP PROCEDURE IF EXISTS `_Proyectos_Partidas_Guardar_Titulo`$$
CREATE PROCEDURE `_Proyectos_Partidas_Guardar_Titulo`(IN p_Id_Proyecto INT, IN p_Id_Objetivo_Especifico INT, IN p_Id_Meta INT,
    IN p_Id_Actividad INT, IN p_Id_Partida INT, IN p_Id_Subfuente INT, IN p_Costo DECIMAL(18,2), IN p_Modifico VARCHAR(3))
BEGIN
    INSERT INTO Proyectos_Partidas (Id_Proyecto, Id_Objetivo_Especifico, Id_Meta, Id_Actividad, Id_Partida, Id_Subfuente, Costo, Modifico)
    VALUES (p_Id_Proyecto, p_Id_Objetivo_Especifico, p_Id_Meta, p_Id_Actividad, p_Id_Partida, p_Id_Subfuente, COALESCE(p_Costo, 0), p_Modifico);
END$$

-- The first time a project uses a budget line, its calculation memory is opened with it.
DROP PROCEDURE IF EXISTS `_Proyectos_Partidas_Guardar_Titulo_conMemoria`$$
CREATE PROCEDURE `_Proyectos_Partidas_Guardar_Titulo_conMemoria`(IN p_Id_Proyecto INT, IN p_Id_Objetivo_Especifico INT, IN p_Id_Meta INT,
    IN p_Id_Actividad INT, IN p_Id_Partida INT, IN p_Id_Subfuente INT, IN p_Costo DECIMAL(18,2), IN p_Modifico VARCHAR(3))
BEGIN
    INSERT IGNORE INTO Proyectos_Memorias (Id_Proyecto, Id_Partida, Justificacion, Modifico)
    VALUES (p_Id_Proyecto, p_Id_Partida, '', p_Modifico);
    INSERT INTO Proyectos_Partidas (Id_Proyecto, Id_Objetivo_Especifico, Id_Meta, Id_Actividad, Id_Partida, Id_Subfuente, Costo, Modifico)
    VALUES (p_Id_Proyecto, p_Id_Objetivo_Especifico, p_Id_Meta, p_Id_Actividad, p_Id_Partida, p_Id_Subfuente, COALESCE(p_Costo, 0), p_Modifico);
END$$

-- One row of the budget-line schedule as the grid holds it.
DROP PROCEDURE IF EXISTS `_Proyectos_Partidas_Modificar`$$
CREATE PROCEDURE `_Proyectos_Partidas_Modificar`(IN p_Id_Proyecto INT, IN p_Id_Objetivo_Especifico INT, IN p_Id_Meta INT,
    IN p_Id_Actividad INT, IN p_Id_Partida INT, IN p_Id_Subfuente INT, IN p_Num_Subfuente VARCHAR(20), IN p_Subfuente VARCHAR(200),
    IN p_Num_Partida VARCHAR(20), IN p_Partida VARCHAR(300),
    IN p_Enero DECIMAL(18,2), IN p_Febrero DECIMAL(18,2), IN p_Marzo DECIMAL(18,2), IN p_Abril DECIMAL(18,2), IN p_Mayo DECIMAL(18,2),
    IN p_Junio DECIMAL(18,2), IN p_Julio DECIMAL(18,2), IN p_Agosto DECIMAL(18,2), IN p_Septiembre DECIMAL(18,2),
    IN p_Octubre DECIMAL(18,2), IN p_Noviembre DECIMAL(18,2), IN p_Diciembre DECIMAL(18,2), IN p_Costo DECIMAL(18,2), IN p_Modifico VARCHAR(3))
BEGIN
    UPDATE Proyectos_Partidas
       SET Enero = p_Enero, Febrero = p_Febrero, Marzo = p_Marzo, Abril = p_Abril, Mayo = p_Mayo, Junio = p_Junio,
           Julio = p_Julio, Agosto = p_Agosto, Septiembre = p_Septiembre, Octubre = p_Octubre, Noviembre = p_Noviembre,
           Diciembre = p_Diciembre, Costo = COALESCE(p_Costo, 0), Modifico = p_Modifico
     WHERE Id_Proyecto = p_Id_Proyecto AND Id_Objetivo_Especifico = p_Id_Objetivo_Especifico
       AND Id_Meta = p_Id_Meta AND Id_Actividad = p_Id_Actividad AND Id_Partida = p_Id_Partida;
END$$

DROP PROCEDURE IF EXISTS `_Proyectos_Partidas_Modificar_Subfuente`$$
CREATE PROCEDURE `_Proyectos_Partidas_Modificar_Subfuente`(IN p_Id_Proyecto INT, IN p_Id_Objetivo_Especifico INT, IN p_Id_Meta INT,
    IN p_Id_Actividad INT, IN p_Id_Partida INT, IN p_Id_Subfuente INT, IN p_Modifico VARCHAR(3))
BEGIN
    UPDATE Proyectos_Partidas SET Id_Subfuente = p_Id_Subfuente, Modifico = p_Modifico
     WHERE Id_Proyecto = p_Id_Proyecto AND Id_Objetivo_Especifico = p_Id_Objetivo_Especifico
       AND Id_Meta = p_Id_Meta AND Id_Actividad = p_Id_Actividad AND Id_Partida = p_Id_Partida;
END$$

DROP PROCEDURE IF EXISTS `_Proyectos_Partidas_Eliminar`$$
CREATE PROCEDURE `_Proyectos_Partidas_Eliminar`(IN p_Id_Proyecto INT, IN p_Id_Objetivo_Especifico INT, IN p_Id_Meta INT, IN p_Id_Actividad INT, IN p_Id_Partida INT)
BEGIN
    DELETE FROM Proyectos_Partidas
     WHERE Id_Proyecto = p_Id_Proyecto AND Id_Objetivo_Especifico = p_Id_Objetivo_Especifico
       AND Id_Meta = p_Id_Meta AND Id_Actividad = p_Id_Actividad AND Id_Partida = p_Id_Partida;
END$$

-- The project's last use of the budget line: its calculation memory goes with it.
DROP PROCEDURE IF EXISTS `_Proyectos_Partidas_Eliminar_conMemorias`$$
CREATE PROCEDURE `_Proyectos_Partidas_Eliminar_conMemorias`(IN p_Id_Proyecto INT, IN p_Id_Objetivo_Especifico INT, IN p_Id_Meta INT, IN p_Id_Actividad INT, IN p_Id_Partida INT)
BEGIN
    DELETE FROM Proyectos_Memorias_Detalle WHERE Id_Proyecto = p_Id_Proyecto AND Id_Partida = p_Id_Partida;
    DELETE FROM Proyectos_Memorias WHERE Id_Proyecto = p_Id_Proyecto AND Id_Partida = p_Id_Partida;
    DELETE FROM Proyectos_Partidas
     WHERE Id_Proyecto = p_Id_Proyecto AND Id_Objetivo_Especifico = p_Id_Objetivo_Especifico
       AND Id_Meta = p_Id_Meta AND Id_Actividad = p_Id_Actividad AND Id_Partida = p_Id_Partida;
END$$

DROP PROCEDURE IF EXISTS `_Proyectos_Partidas_Costos_xIdProy_xIdObj`$$
CREATE PROCEDURE `_Proyectos_Partidas_Costos_xIdProy_xIdObj`(IN p_Id_Proyecto INT, IN p_Id_Objetivo_Especifico INT)
BEGIN
    SELECT CAST(COALESCE(SUM(Costo), 0) AS DECIMAL(18,2)) AS Programado
      FROM Proyectos_Partidas WHERE Id_Proyecto = p_Id_Proyecto AND Id_Objetivo_Especifico = p_Id_Objetivo_Especifico;
END$$

DROP PROCEDURE IF EXISTS `_Proyectos_Partidas_Costos_xIdProy_xIdObj_xIdMeta`$$
CREATE PROCEDURE `_Proyectos_Partidas_Costos_xIdProy_xIdObj_xIdMeta`(IN p_Id_Proyecto INT, IN p_Id_Objetivo_Especifico INT, IN p_Id_Meta INT)
BEGIN
    SELECT CAST(COALESCE(SUM(Costo), 0) AS DECIMAL(18,2)) AS Programado
      FROM Proyectos_Partidas
     WHERE Id_Proyecto = p_Id_Proyecto AND Id_Objetivo_Especifico = p_Id_Objetivo_Especifico AND Id_Meta = p_Id_Meta;
END$$

DROP PROCEDURE IF EXISTS `_Proyectos_Partidas_Costos_xIdProy_xIdObj_xIdMeta_xIdAct`$$
CREATE PROCEDURE `_Proyectos_Partidas_Costos_xIdProy_xIdObj_xIdMeta_xIdAct`(IN p_Id_Proyecto INT, IN p_Id_Objetivo_Especifico INT, IN p_Id_Meta INT, IN p_Id_Actividad INT)
BEGIN
    SELECT CAST(COALESCE(SUM(Costo), 0) AS DECIMAL(18,2)) AS Programado
      FROM Proyectos_Partidas
     WHERE Id_Proyecto = p_Id_Proyecto AND Id_Objetivo_Especifico = p_Id_Objetivo_Especifico
       AND Id_Meta = p_Id_Meta AND Id_Actividad = p_Id_Actividad;
END$$

-- The budget breakdown of a project (report "Desglose programático-presupuestal").
DROP PROCEDURE IF EXISTS `_Proyectos_conPartidas`$$
CREATE PROCEDURE `_Proyectos_conPartidas`(IN p_Id_Proyecto INT)
BEGIN
    SELECT v.* FROM vsProyectos_conPartidas v JOIN Proyectos p ON p.Num_Proyecto = v.Num_Proyecto
     WHERE p.Id_Proyecto = p_Id_Proyecto
     ORDER BY v.Num_Objetivo_Especifico, v.Num_Meta, v.Num_Actividad, v.Num_Partida;
END$$

-- ---------------------------------------------------------------------------------------------------
-- Calculation memories of a budget line
-- ---------------------------------------------------------------------------------------------------

DROP PROCEDURE IF EXISTS `_Proyectos_Memorias_Buscar`$$
CREATE PROCEDURE `_Proyectos_Memorias_Buscar`(IN p_Id_Proyecto INT, IN p_Id_Partida INT)
BEGIN
    SELECT Id_Proyecto, Id_Partida, Num_Partida, Partida, Justificacion, Modifico
      FROM vsProyectos_Memorias WHERE Id_Proyecto = p_Id_Proyecto AND Id_Partida = p_Id_Partida;
END$$

-- Both forms of the memory screen: the justification, and the older one with a supplier, a
-- concept and pictures (only what the table keeps is stored).
DROP PROCEDURE IF EXISTS `_Proyectos_Memorias_Guardar`$$
CREATE PROCEDURE `_Proyectos_Memorias_Guardar`(IN p_Id_Proyecto INT, IN p_Id_Partida INT, IN p_Id_Memoria INT, IN p_Id_Proveedor INT,
    IN p_Fecha VARCHAR(20), IN p_Concepto VARCHAR(2000), IN p_Justificacion VARCHAR(2000),
    IN p_Adjunto_1 LONGBLOB, IN p_Adjunto_1_Tipo VARCHAR(10), IN p_Adjunto_2 LONGBLOB, IN p_Adjunto_2_Tipo VARCHAR(10),
    IN p_Adjunto_3 LONGBLOB, IN p_Adjunto_3_Tipo VARCHAR(10), IN p_Modifico VARCHAR(3))
BEGIN
    INSERT INTO Proyectos_Memorias (Id_Proyecto, Id_Partida, Justificacion, Modifico)
    VALUES (p_Id_Proyecto, p_Id_Partida, COALESCE(p_Justificacion, p_Concepto, ''), p_Modifico);
END$$

DROP PROCEDURE IF EXISTS `_Proyectos_Memorias_Modificar`$$
CREATE PROCEDURE `_Proyectos_Memorias_Modificar`(IN p_Id_Proyecto INT, IN p_Id_Partida INT, IN p_Id_Memoria INT, IN p_Id_Proveedor INT,
    IN p_Fecha VARCHAR(20), IN p_Concepto VARCHAR(2000), IN p_Justificacion VARCHAR(2000),
    IN p_Adjunto_1 LONGBLOB, IN p_Adjunto_1_Tipo VARCHAR(10), IN p_Adjunto_2 LONGBLOB, IN p_Adjunto_2_Tipo VARCHAR(10),
    IN p_Adjunto_3 LONGBLOB, IN p_Adjunto_3_Tipo VARCHAR(10), IN p_Modifico VARCHAR(3))
BEGIN
    UPDATE Proyectos_Memorias SET Justificacion = COALESCE(p_Justificacion, p_Concepto, ''), Modifico = p_Modifico
     WHERE Id_Proyecto = p_Id_Proyecto AND Id_Partida = p_Id_Partida;
END$$

DROP PROCEDURE IF EXISTS `_Proyectos_Memorias_Eliminar`$$
CREATE PROCEDURE `_Proyectos_Memorias_Eliminar`(IN p_Id_Proyecto INT, IN p_Id_Partida INT, IN p_Id_Memoria INT)
BEGIN
    DELETE FROM Proyectos_Memorias_Detalle WHERE Id_Proyecto = p_Id_Proyecto AND Id_Partida = p_Id_Partida;
    DELETE FROM Proyectos_Memorias WHERE Id_Proyecto = p_Id_Proyecto AND Id_Partida = p_Id_Partida;
END$$

-- Columns in the table's order: the detail grid hides and formats them by position.
DROP PROCEDURE IF EXISTS `_Proyectos_Memorias_Detalle_Buscar`$$
CREATE PROCEDURE `_Proyectos_Memorias_Detalle_Buscar`(IN p_Id_Proyecto INT, IN p_Id_Partida INT)
BEGIN
    SELECT * FROM vsProyectos_Memorias_Detalle WHERE Id_Proyecto = p_Id_Proyecto AND Id_Partida = p_Id_Partida ORDER BY Consecutivo;
END$$

-- A consecutive of 0 or less asks for the next one of the memory.
DROP PROCEDURE IF EXISTS `_Proyectos_Memorias_Detalle_Guardar`$$
CREATE PROCEDURE `_Proyectos_Memorias_Detalle_Guardar`(IN p_Id_Proyecto INT, IN p_Id_Partida INT, IN p_Consecutivo INT,
    IN p_Descripcion VARCHAR(1000), IN p_Unidad VARCHAR(50), IN p_Cantidad DECIMAL(18,2), IN p_Costo_Unitario DECIMAL(18,2),
    IN p_Subtotal DECIMAL(18,2), IN p_IVA DECIMAL(18,2), IN p_Costo_Total DECIMAL(18,2), IN p_Observaciones VARCHAR(1000), IN p_Modifico VARCHAR(3))
BEGIN
    DECLARE v_Consecutivo INT;
    SET v_Consecutivo = p_Consecutivo;
    IF v_Consecutivo IS NULL OR v_Consecutivo <= 0 THEN
        SELECT COALESCE(MAX(Consecutivo), 0) + 1 INTO v_Consecutivo FROM Proyectos_Memorias_Detalle
         WHERE Id_Proyecto = p_Id_Proyecto AND Id_Partida = p_Id_Partida;
    END IF;
    INSERT INTO Proyectos_Memorias_Detalle (Id_Proyecto, Id_Partida, Consecutivo, Descripcion, Unidad, Cantidad, Costo_Unitario,
                                            Subtotal, IVA, Costo_Total, Observaciones, Modifico)
    VALUES (p_Id_Proyecto, p_Id_Partida, v_Consecutivo, p_Descripcion, p_Unidad, p_Cantidad, p_Costo_Unitario,
            p_Subtotal, p_IVA, p_Costo_Total, COALESCE(p_Observaciones, ''), p_Modifico);
END$$

DROP PROCEDURE IF EXISTS `_Proyectos_Memorias_Detalle_Modificar`$$
CREATE PROCEDURE `_Proyectos_Memorias_Detalle_Modificar`(IN p_Id_Proyecto INT, IN p_Id_Partida INT, IN p_Consecutivo INT,
    IN p_Descripcion VARCHAR(1000), IN p_Unidad VARCHAR(50), IN p_Cantidad DECIMAL(18,2), IN p_Costo_Unitario DECIMAL(18,2),
    IN p_Subtotal DECIMAL(18,2), IN p_IVA DECIMAL(18,2), IN p_Costo_Total DECIMAL(18,2), IN p_Observaciones VARCHAR(1000), IN p_Modifico VARCHAR(3))
BEGIN
    UPDATE Proyectos_Memorias_Detalle
       SET Descripcion = p_Descripcion, Unidad = p_Unidad, Cantidad = p_Cantidad, Costo_Unitario = p_Costo_Unitario,
           Subtotal = p_Subtotal, IVA = p_IVA, Costo_Total = p_Costo_Total, Observaciones = COALESCE(p_Observaciones, ''),
           Modifico = p_Modifico
     WHERE Id_Proyecto = p_Id_Proyecto AND Id_Partida = p_Id_Partida AND Consecutivo = p_Consecutivo;
END$$

DROP PROCEDURE IF EXISTS `_Proyectos_Memorias_Detalle_Eliminar`$$
CREATE PROCEDURE `_Proyectos_Memorias_Detalle_Eliminar`(IN p_Id_Proyecto INT, IN p_Id_Partida INT, IN p_Consecutivo INT)
BEGIN
    DELETE FROM Proyectos_Memorias_Detalle WHERE Id_Proyecto = p_Id_Proyecto AND Id_Partida = p_Id_Partida AND Consecutivo = p_Consecutivo;
END$$

-- The units already written, to offer them again.
DROP PROCEDURE IF EXISTS `_Proyectos_Memorias_Detalle_Unidades`$$
CREATE PROCEDURE `_Proyectos_Memorias_Detalle_Unidades`()
BEGIN
    SELECT DISTINCT Unidad FROM Proyectos_Memorias_Detalle WHERE Unidad <> '' ORDER BY Unidad;
END$$

DROP PROCEDURE IF EXISTS `_Proyectos_Memorias_Reporte`$$
CREATE PROCEDURE `_Proyectos_Memorias_Reporte`(IN p_Id_Proyecto INT, IN p_Id_Partida INT)
BEGIN
    SELECT * FROM vsProyectos_Memorias_Reporte WHERE Id_Proyecto = p_Id_Proyecto AND Id_Partida = p_Id_Partida;
END$$

DROP PROCEDURE IF EXISTS `_Proyectos_Memorias_Reporte_xIdProyecto`$$
CREATE PROCEDURE `_Proyectos_Memorias_Reporte_xIdProyecto`(IN p_Id_Proyecto INT)
BEGIN
    SELECT * FROM vsProyectos_Memorias_Reporte WHERE Id_Proyecto = p_Id_Proyecto ORDER BY Num_Partida;
END$$

-- ---------------------------------------------------------------------------------------------------
-- Attachments, beneficiaries, regions
-- ---------------------------------------------------------------------------------------------------

DROP PROCEDURE IF EXISTS `_Proyectos_Adjuntos_Buscar_xIdProyecto`$$
CREATE PROCEDURE `_Proyectos_Adjuntos_Buscar_xIdProyecto`(IN p_Id_Proyecto INT)
BEGIN
    SELECT Id_Proyecto, Id_Adjunto, Tipo, Nombre, Descripcion, Adjunto_Extension, Adjunto, Modifico
      FROM vsProyectos_Adjuntos WHERE Id_Proyecto = p_Id_Proyecto ORDER BY Id_Adjunto;
END$$

-- The kinds of document already used, offered in the attachment screen's list.
DROP PROCEDURE IF EXISTS `_Proyectos_Adjuntos_Tipos`$$
CREATE PROCEDURE `_Proyectos_Adjuntos_Tipos`()
BEGIN
    SELECT DISTINCT Tipo FROM Proyectos_Adjuntos WHERE Tipo <> '' ORDER BY Tipo;
END$$

DROP PROCEDURE IF EXISTS `_Proyectos_Adjuntos_Guardar`$$
CREATE PROCEDURE `_Proyectos_Adjuntos_Guardar`(IN p_Id_Adjunto INT, IN p_Id_Proyecto INT, IN p_Tipo VARCHAR(50), IN p_Nombre VARCHAR(100),
    IN p_Descripcion VARCHAR(1000), IN p_Adjunto LONGBLOB, IN p_Adjunto_Extension VARCHAR(10), IN p_Modifico VARCHAR(3))
BEGIN
    INSERT INTO Proyectos_Adjuntos (Id_Proyecto, Id_Adjunto, Nombre, Descripcion, Tipo, Adjunto, Adjunto_Extension, Modifico)
    VALUES (p_Id_Proyecto, IF(p_Id_Adjunto > 0, p_Id_Adjunto, NULL), p_Nombre, COALESCE(p_Descripcion, ''), p_Tipo, p_Adjunto,
            COALESCE(p_Adjunto_Extension, ''), p_Modifico);
END$$

DROP PROCEDURE IF EXISTS `_Proyectos_Adjuntos_Modificar`$$
CREATE PROCEDURE `_Proyectos_Adjuntos_Modificar`(IN p_Id_Adjunto INT, IN p_Id_Proyecto INT, IN p_Tipo VARCHAR(50), IN p_Nombre VARCHAR(100),
    IN p_Descripcion VARCHAR(1000), IN p_Adjunto LONGBLOB, IN p_Adjunto_Extension VARCHAR(10), IN p_Modifico VARCHAR(3))
BEGIN
    UPDATE Proyectos_Adjuntos
       SET Tipo = p_Tipo, Nombre = p_Nombre, Descripcion = COALESCE(p_Descripcion, ''), Adjunto = p_Adjunto,
           Adjunto_Extension = COALESCE(p_Adjunto_Extension, ''), Modifico = p_Modifico
     WHERE Id_Proyecto = p_Id_Proyecto AND Id_Adjunto = p_Id_Adjunto;
END$$

DROP PROCEDURE IF EXISTS `_Proyectos_Adjuntos_Eliminar`$$
CREATE PROCEDURE `_Proyectos_Adjuntos_Eliminar`(IN p_Id_Adjunto INT, IN p_Id_Proyecto INT)
BEGIN
    DELETE FROM Proyectos_Adjuntos WHERE Id_Proyecto = p_Id_Proyecto AND Id_Adjunto = p_Id_Adjunto;
END$$

DROP PROCEDURE IF EXISTS `_Proyectos_Beneficiarios_Buscar_xIdProyecto`$$
CREATE PROCEDURE `_Proyectos_Beneficiarios_Buscar_xIdProyecto`(IN p_Id_Proyecto INT)
BEGIN
    SELECT * FROM vsProyectos_Beneficiarios WHERE Id_Proyecto = p_Id_Proyecto ORDER BY Beneficiario;
END$$

DROP PROCEDURE IF EXISTS `_Proyectos_Beneficiarios_Guardar`$$
CREATE PROCEDURE `_Proyectos_Beneficiarios_Guardar`(IN p_Id_Proyecto INT, IN p_Beneficiario VARCHAR(100), IN p_Directos_Hombre INT,
    IN p_Directos_Mujer INT, IN p_Indirectos_Hombre INT, IN p_Indirectos_Mujer INT, IN p_Modifico VARCHAR(3))
BEGIN
    INSERT INTO Proyectos_Beneficiarios (Id_Proyecto, Beneficiario, Directos_Hombre, Directos_Mujer, Indirectos_Hombre, Indirectos_Mujer, Modifico)
    VALUES (p_Id_Proyecto, p_Beneficiario, COALESCE(p_Directos_Hombre, 0), COALESCE(p_Directos_Mujer, 0),
            COALESCE(p_Indirectos_Hombre, 0), COALESCE(p_Indirectos_Mujer, 0), p_Modifico);
END$$

DROP PROCEDURE IF EXISTS `_Proyectos_Beneficiarios_Modificar`$$
CREATE PROCEDURE `_Proyectos_Beneficiarios_Modificar`(IN p_Id_Proyecto INT, IN p_Beneficiario VARCHAR(100), IN p_Directos_Hombre INT,
    IN p_Directos_Mujer INT, IN p_Indirectos_Hombre INT, IN p_Indirectos_Mujer INT, IN p_Modifico VARCHAR(3))
BEGIN
    UPDATE Proyectos_Beneficiarios
       SET Directos_Hombre = COALESCE(p_Directos_Hombre, 0), Directos_Mujer = COALESCE(p_Directos_Mujer, 0),
           Indirectos_Hombre = COALESCE(p_Indirectos_Hombre, 0), Indirectos_Mujer = COALESCE(p_Indirectos_Mujer, 0), Modifico = p_Modifico
     WHERE Id_Proyecto = p_Id_Proyecto AND Beneficiario = p_Beneficiario;
END$$

DROP PROCEDURE IF EXISTS `_Proyectos_Beneficiarios_Eliminar`$$
CREATE PROCEDURE `_Proyectos_Beneficiarios_Eliminar`(IN p_Id_Proyecto INT, IN p_Beneficiario VARCHAR(100))
BEGIN
    DELETE FROM Proyectos_Beneficiarios WHERE Id_Proyecto = p_Id_Proyecto AND Beneficiario = p_Beneficiario;
END$$

DROP PROCEDURE IF EXISTS `_Proyectos_Regiones_Buscar_xIdProyecto`$$
CREATE PROCEDURE `_Proyectos_Regiones_Buscar_xIdProyecto`(IN p_Id_Proyecto INT)
BEGIN
    SELECT * FROM vsProyectos_Regiones WHERE Id_Proyecto = p_Id_Proyecto ORDER BY Region, Municipio, Localidad;
END$$

DROP PROCEDURE IF EXISTS `_Proyectos_Regiones_Guardar`$$
CREATE PROCEDURE `_Proyectos_Regiones_Guardar`(IN p_Id_Proyecto INT, IN p_Region VARCHAR(50), IN p_Municipio VARCHAR(50), IN p_Localidad VARCHAR(50), IN p_Modifico VARCHAR(3))
BEGIN
    INSERT INTO Proyectos_Regiones (Id_Proyecto, Region, Municipio, Localidad, Modifico)
    VALUES (p_Id_Proyecto, p_Region, p_Municipio, p_Localidad, p_Modifico);
END$$

DROP PROCEDURE IF EXISTS `_Proyectos_Regiones_Eliminar`$$
CREATE PROCEDURE `_Proyectos_Regiones_Eliminar`(IN p_Id_Proyecto INT, IN p_Region VARCHAR(50), IN p_Municipio VARCHAR(50), IN p_Localidad VARCHAR(50))
BEGIN
    DELETE FROM Proyectos_Regiones
     WHERE Id_Proyecto = p_Id_Proyecto AND Region = p_Region AND Municipio = p_Municipio AND Localidad = p_Localidad;
END$$

-- ---------------------------------------------------------------------------------------------------
-- Concentrated reports, project control, export
-- ---------------------------------------------------------------------------------------------------

DROP PROCEDURE IF EXISTS `_Proyectos_Concentrados`$$
CREATE PROCEDURE `_Proyectos_Concentrados`(IN p_Id_Gestion INT)
BEGIN
    SELECT v.* FROM vsProyectos_Concentrados v JOIN Proyectos p ON p.Id_Proyecto = v.Id_Proyecto
     WHERE p.Id_Gestion = p_Id_Gestion AND p.Estatus <> 'ELIMINADO'
     ORDER BY v.Id_Proyecto, v.Id_Dependencia, v.Id_Subfuente;
END$$

DROP PROCEDURE IF EXISTS `_Proyectos_Control`$$
CREATE PROCEDURE `_Proyectos_Control`()
BEGIN
    SELECT c.* FROM vsProyectos_Control c WHERE c.Estatus <> 'ELIMINADO' ORDER BY c.Num_Dependencia, c.Num_Subdependencia, c.Num_Proyecto;
END$$

-- An id of 0 gives every dependencia (subdependencia).
DROP PROCEDURE IF EXISTS `_Proyectos_Control_xIdDependencia`$$
CREATE PROCEDURE `_Proyectos_Control_xIdDependencia`(IN p_Id_Dependencia INT, IN p_Id_Gestion INT)
BEGIN
    SELECT c.* FROM vsProyectos_Control c JOIN Proyectos p ON p.Id_Proyecto = c.Id_Proyecto
     WHERE (p_Id_Dependencia = 0 OR c.Id_Dependencia = p_Id_Dependencia) AND p.Id_Gestion = p_Id_Gestion AND c.Estatus <> 'ELIMINADO'
     ORDER BY c.Num_Dependencia, c.Num_Subdependencia, c.Num_Proyecto;
END$$

DROP PROCEDURE IF EXISTS `_Proyectos_Control_xIdSubdependencia`$$
CREATE PROCEDURE `_Proyectos_Control_xIdSubdependencia`(IN p_Id_Subdependencia INT, IN p_Id_Gestion INT)
BEGIN
    SELECT c.* FROM vsProyectos_Control c JOIN Proyectos p ON p.Id_Proyecto = c.Id_Proyecto
     WHERE (p_Id_Subdependencia = 0 OR c.Id_Subdependencia = p_Id_Subdependencia) AND p.Id_Gestion = p_Id_Gestion AND c.Estatus <> 'ELIMINADO'
     ORDER BY c.Num_Dependencia, c.Num_Subdependencia, c.Num_Proyecto;
END$$

DROP PROCEDURE IF EXISTS `_Proyectos_Presupuestos`$$
CREATE PROCEDURE `_Proyectos_Presupuestos`(IN p_Id_Gestion INT)
BEGIN
    SELECT v.Id_Proyecto, v.Num_Proyecto, v.Clave_Presupuestal, v.Proyecto, v.Id_Dependencia, v.Dependencia,
           v.Id_Subdependencia, v.Subdependencia, v.Fecha_Inicial, v.Fecha_Final, v.Costo, v.Estatus,
           p.Identificacion, p.Alineacion, p.Justificacion, p.Tecnica, p.Presupuestal
      FROM vsProyectos v JOIN Proyectos p ON p.Id_Proyecto = v.Id_Proyecto
     WHERE p.Id_Gestion = p_Id_Gestion AND v.Estatus <> 'ELIMINADO'
     ORDER BY v.Num_Proyecto;
END$$

DELIMITER ;
