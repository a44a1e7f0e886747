-- EVNOBEX database, MariaDB dialect: the stored procedures of the catalogs (group B of
-- PROCEDURES.txt: every _Cat_* outside start/access/users), each named as its callers call it,
-- one p_<Name> parameter for each @Name a caller passes, result columns named as the callers read
-- them. Ids arrive as text from the forms' text boxes ('' or '0' for a new record, whose id the
-- table numbers itself), so they are taken as VARCHAR. A duplicate number or a delete of a record
-- still in use fails with MariaDB's own key error or with a SIGNAL carrying a Spanish message, which
-- reaches the form's _Mensaje_Error. _Cat_Funciones*, _Cat_Politicas_Institucionales* and the
-- _Cat_Subdependencias_Guardar/_Modificar/_Eliminar/_Buscar_xIdDependencia are in 250.
-- The _Buscar procedures that a form only names (vProcedimiento_Buscar) follow the one that is
-- called (_Cat_Dependencias_Buscar with @Id_Dependencia): the record with that id.
SET NAMES utf8mb4;
DELIMITER //

-- ------------------------------------------------------------------ Regiones (frmCat_Regiones)
DROP PROCEDURE IF EXISTS _Cat_Regiones //
CREATE PROCEDURE _Cat_Regiones()
  SELECT Id_Region, Num_Region, Region, Modifico FROM Cat_Regiones ORDER BY Num_Region //

DROP PROCEDURE IF EXISTS _Cat_Regiones_Guardar //
CREATE PROCEDURE _Cat_Regiones_Guardar(p_Id_Region VARCHAR(10), p_Num_Region VARCHAR(5), p_Region VARCHAR(50), p_Modifico VARCHAR(3))
BEGIN
  IF EXISTS (SELECT 1 FROM Cat_Regiones WHERE Num_Region = p_Num_Region) THEN
    SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'Ya existe una región con ese número';
  END IF;
  INSERT INTO Cat_Regiones (Num_Region, Region, Modifico) VALUES (p_Num_Region, p_Region, p_Modifico);
END //

DROP PROCEDURE IF EXISTS _Cat_Regiones_Modificar //
CREATE PROCEDURE _Cat_Regiones_Modificar(p_Id_Region VARCHAR(10), p_Num_Region VARCHAR(5), p_Region VARCHAR(50), p_Modifico VARCHAR(3))
BEGIN
  IF EXISTS (SELECT 1 FROM Cat_Regiones WHERE Num_Region = p_Num_Region AND Id_Region <> p_Id_Region) THEN
    SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'Ya existe una región con ese número';
  END IF;
  UPDATE Cat_Regiones SET Num_Region = p_Num_Region, Region = p_Region, Modifico = p_Modifico WHERE Id_Region = p_Id_Region;
END //

-- A region with municipios is refused by FK_Cat_Municipios_Cat_Regiones.
DROP PROCEDURE IF EXISTS _Cat_Regiones_Eliminar //
CREATE PROCEDURE _Cat_Regiones_Eliminar(p_Id_Region VARCHAR(10))
  DELETE FROM Cat_Regiones WHERE Id_Region = p_Id_Region //

-- ------------------------------------------------ Municipios (frmCat_Municipios, frmCat_Regiones)
DROP PROCEDURE IF EXISTS _Cat_Municipios_Buscar_xIdRegion //
CREATE PROCEDURE _Cat_Municipios_Buscar_xIdRegion(p_Id_Region VARCHAR(10))
  SELECT Id_Region, Id_Municipio, Num_Municipio, Municipio, Modifico FROM Cat_Municipios
  WHERE Id_Region = p_Id_Region ORDER BY Num_Municipio //

-- A new municipio comes with @Id_Municipio = -1: the table numbers it.
DROP PROCEDURE IF EXISTS _Cat_Municipios_Guardar //
CREATE PROCEDURE _Cat_Municipios_Guardar(p_Id_Region VARCHAR(10), p_Id_Municipio VARCHAR(10), p_Num_Municipio VARCHAR(5), p_Municipio VARCHAR(50), p_Modifico VARCHAR(3))
BEGIN
  IF EXISTS (SELECT 1 FROM Cat_Municipios WHERE Id_Region = p_Id_Region AND Num_Municipio = p_Num_Municipio) THEN
    SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'Ya existe un municipio con ese número en la región';
  END IF;
  INSERT INTO Cat_Municipios (Id_Region, Num_Municipio, Municipio, Modifico) VALUES (p_Id_Region, p_Num_Municipio, p_Municipio, p_Modifico);
END //

DROP PROCEDURE IF EXISTS _Cat_Municipios_Modificar //
CREATE PROCEDURE _Cat_Municipios_Modificar(p_Id_Region VARCHAR(10), p_Id_Municipio VARCHAR(10), p_Num_Municipio VARCHAR(5), p_Municipio VARCHAR(50), p_Modifico VARCHAR(3))
BEGIN
  IF EXISTS (SELECT 1 FROM Cat_Municipios WHERE Id_Region = p_Id_Region AND Num_Municipio = p_Num_Municipio AND Id_Municipio <> p_Id_Municipio) THEN
    SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'Ya existe un municipio con ese número en la región';
  END IF;
  UPDATE Cat_Municipios SET Num_Municipio = p_Num_Municipio, Municipio = p_Municipio, Modifico = p_Modifico
  WHERE Id_Region = p_Id_Region AND Id_Municipio = p_Id_Municipio;
END //

-- A municipio with localidades is refused by FK_Cat_Localidades_Cat_Municipios.
DROP PROCEDURE IF EXISTS _Cat_Municipios_Eliminar //
CREATE PROCEDURE _Cat_Municipios_Eliminar(p_Id_Region VARCHAR(10), p_Id_Municipio VARCHAR(10))
  DELETE FROM Cat_Municipios WHERE Id_Region = p_Id_Region AND Id_Municipio = p_Id_Municipio //

-- ---------------------------------------------- Localidades (frmCat_Localidades, frmCat_Regiones)
DROP PROCEDURE IF EXISTS _Cat_Localidades_Buscar_xIdRegion_xIdMunicipio //
CREATE PROCEDURE _Cat_Localidades_Buscar_xIdRegion_xIdMunicipio(p_Id_Region VARCHAR(10), p_Id_Municipio VARCHAR(10))
  SELECT Id_Region, Id_Municipio, Id_Localidad, Num_Localidad, Localidad, Modifico FROM Cat_Localidades
  WHERE Id_Region = p_Id_Region AND Id_Municipio = p_Id_Municipio ORDER BY Num_Localidad //

-- A new localidad comes with @Id_Localidad = -1: the table numbers it.
DROP PROCEDURE IF EXISTS _Cat_Localidades_Guardar //
CREATE PROCEDURE _Cat_Localidades_Guardar(p_Id_Region VARCHAR(10), p_Id_Municipio VARCHAR(10), p_Id_Localidad VARCHAR(10), p_Num_Localidad VARCHAR(5), p_Localidad VARCHAR(50), p_Modifico VARCHAR(3))
BEGIN
  IF EXISTS (SELECT 1 FROM Cat_Localidades WHERE Id_Region = p_Id_Region AND Id_Municipio = p_Id_Municipio AND Num_Localidad = p_Num_Localidad) THEN
    SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'Ya existe una localidad con ese número en el municipio';
  END IF;
  INSERT INTO Cat_Localidades (Id_Region, Id_Municipio, Num_Localidad, Localidad, Modifico)
  VALUES (p_Id_Region, p_Id_Municipio, p_Num_Localidad, p_Localidad, p_Modifico);
END //

DROP PROCEDURE IF EXISTS _Cat_Localidades_Modificar //
CREATE PROCEDURE _Cat_Localidades_Modificar(p_Id_Region VARCHAR(10), p_Id_Municipio VARCHAR(10), p_Id_Localidad VARCHAR(10), p_Num_Localidad VARCHAR(5), p_Localidad VARCHAR(50), p_Modifico VARCHAR(3))
BEGIN
  IF EXISTS (SELECT 1 FROM Cat_Localidades WHERE Id_Region = p_Id_Region AND Id_Municipio = p_Id_Municipio AND Num_Localidad = p_Num_Localidad AND Id_Localidad <> p_Id_Localidad) THEN
    SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'Ya existe una localidad con ese número en el municipio';
  END IF;
  UPDATE Cat_Localidades SET Num_Localidad = p_Num_Localidad, Localidad = p_Localidad, Modifico = p_Modifico
  WHERE Id_Region = p_Id_Region AND Id_Municipio = p_Id_Municipio AND Id_Localidad = p_Id_Localidad;
END //

DROP PROCEDURE IF EXISTS _Cat_Localidades_Eliminar //
CREATE PROCEDURE _Cat_Localidades_Eliminar(p_Id_Region VARCHAR(10), p_Id_Municipio VARCHAR(10), p_Id_Localidad VARCHAR(10))
  DELETE FROM Cat_Localidades WHERE Id_Region = p_Id_Region AND Id_Municipio = p_Id_Municipio AND Id_Localidad = p_Id_Localidad //

-- ------------------------------------------------------------------ Colonias (frmCat_Colonias)
DROP PROCEDURE IF EXISTS _Cat_Colonias //
CREATE PROCEDURE _Cat_Colonias()
  SELECT Id_Colonia, Pais, Estado, Municipio, Colonia, CP, Modifico FROM Cat_Colonias ORDER BY Id_Colonia //

-- Read by _Obtener_Folio_Siguiente: one row, column Folio_Siguiente.
DROP PROCEDURE IF EXISTS _Cat_Colonias_FolioSiguiente //
CREATE PROCEDURE _Cat_Colonias_FolioSiguiente()
  SELECT IFNULL(MAX(Id_Colonia), 0) + 1 AS Folio_Siguiente FROM Cat_Colonias //

-- The form takes the folio just before saving and sends it as @Id_Colonia (also the .xls import).
DROP PROCEDURE IF EXISTS _Cat_Colonias_Guardar //
CREATE PROCEDURE _Cat_Colonias_Guardar(p_Id_Colonia VARCHAR(10), p_Pais VARCHAR(20), p_Estado VARCHAR(50), p_Municipio VARCHAR(100), p_Colonia VARCHAR(100), p_CP VARCHAR(5), p_Modifico VARCHAR(3))
  INSERT INTO Cat_Colonias (Id_Colonia, Pais, Estado, Municipio, Colonia, CP, Modifico)
  VALUES (p_Id_Colonia, p_Pais, p_Estado, p_Municipio, p_Colonia, p_CP, p_Modifico) //

DROP PROCEDURE IF EXISTS _Cat_Colonias_Modificar //
CREATE PROCEDURE _Cat_Colonias_Modificar(p_Id_Colonia VARCHAR(10), p_Pais VARCHAR(20), p_Estado VARCHAR(50), p_Municipio VARCHAR(100), p_Colonia VARCHAR(100), p_CP VARCHAR(5), p_Modifico VARCHAR(3))
  UPDATE Cat_Colonias SET Pais = p_Pais, Estado = p_Estado, Municipio = p_Municipio, Colonia = p_Colonia, CP = p_CP, Modifico = p_Modifico
  WHERE Id_Colonia = p_Id_Colonia //

DROP PROCEDURE IF EXISTS _Cat_Colonias_Eliminar //
CREATE PROCEDURE _Cat_Colonias_Eliminar(p_Id_Colonia VARCHAR(10))
  DELETE FROM Cat_Colonias WHERE Id_Colonia = p_Id_Colonia //

-- The .xls import empties the catalog before loading the sheet.
DROP PROCEDURE IF EXISTS _Cat_Colonias_Eliminar_Todo //
CREATE PROCEDURE _Cat_Colonias_Eliminar_Todo()
  DELETE FROM Cat_Colonias //

DELIMITER ;

DELIMITER //
-- ------------------------------------------- Programas (frmCat_Programas, frmSel_FuncionesProgramas*)
DROP PROCEDURE IF EXISTS _Cat_Programas //
CREATE PROCEDURE _Cat_Programas()
  SELECT Id_Programa, Num_Programa, Programa, Id_Funcion, Funcion, Estatus, Modifico FROM vsCat_Programas ORDER BY Num_Programa //

DROP PROCEDURE IF EXISTS _Cat_Programas_Buscar_xIdFuncion //
CREATE PROCEDURE _Cat_Programas_Buscar_xIdFuncion(p_Id_Funcion VARCHAR(10))
  SELECT Id_Programa, Num_Programa, Programa, Id_Funcion, Funcion, Estatus, Modifico FROM vsCat_Programas
  WHERE Id_Funcion = p_Id_Funcion ORDER BY Num_Programa //

-- Num_Programa is the key: a repeated number fails with the table's duplicate-key error.
DROP PROCEDURE IF EXISTS _Cat_Programas_Guardar //
CREATE PROCEDURE _Cat_Programas_Guardar(p_Id_Programa VARCHAR(10), p_Num_Programa VARCHAR(3), p_Programa VARCHAR(100), p_Id_Funcion VARCHAR(10), p_Estatus VARCHAR(20), p_Modifico VARCHAR(3))
  INSERT INTO Cat_Programas (Num_Programa, Programa, Id_Funcion, Estatus, Modifico)
  VALUES (p_Num_Programa, p_Programa, p_Id_Funcion, p_Estatus, p_Modifico) //

DROP PROCEDURE IF EXISTS _Cat_Programas_Modificar //
CREATE PROCEDURE _Cat_Programas_Modificar(p_Id_Programa VARCHAR(10), p_Num_Programa VARCHAR(3), p_Programa VARCHAR(100), p_Id_Funcion VARCHAR(10), p_Estatus VARCHAR(20), p_Modifico VARCHAR(3))
  UPDATE Cat_Programas SET Num_Programa = p_Num_Programa, Programa = p_Programa, Id_Funcion = p_Id_Funcion, Estatus = p_Estatus, Modifico = p_Modifico
  WHERE Id_Programa = p_Id_Programa //

-- Projects' objectives hold the program by FK; a dependencia's assignment is checked here.
DROP PROCEDURE IF EXISTS _Cat_Programas_Eliminar //
CREATE PROCEDURE _Cat_Programas_Eliminar(p_Id_Programa VARCHAR(10))
BEGIN
  IF EXISTS (SELECT 1 FROM Cat_Dependencias_Funciones WHERE Id_Programa = p_Id_Programa) THEN
    SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'El programa está asignado a una dependencia, no se puede eliminar';
  END IF;
  DELETE FROM Cat_Programas WHERE Id_Programa = p_Id_Programa;
END //

-- ------------------------------- Subprogramas (frmCat_Subprogramas, frmSel_Subprogramas, frmSel_FuncionesProgramasSub)
DROP PROCEDURE IF EXISTS _Cat_Subprogramas //
CREATE PROCEDURE _Cat_Subprogramas()
  SELECT Id_Subprograma, Num_Subprograma, Subprograma, Nivel_Academico, Modifico FROM Cat_Subprogramas ORDER BY Num_Subprograma //

DROP PROCEDURE IF EXISTS _Cat_Subprogramas_Guardar //
CREATE PROCEDURE _Cat_Subprogramas_Guardar(p_Id_Subprograma VARCHAR(10), p_Num_Subprograma VARCHAR(3), p_Subprograma VARCHAR(100), p_Nivel_Academico VARCHAR(10), p_Modifico VARCHAR(3))
BEGIN
  IF EXISTS (SELECT 1 FROM Cat_Subprogramas WHERE Num_Subprograma = p_Num_Subprograma) THEN
    SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'Ya existe un subprograma con ese número';
  END IF;
  INSERT INTO Cat_Subprogramas (Num_Subprograma, Subprograma, Nivel_Academico, Modifico)
  VALUES (p_Num_Subprograma, p_Subprograma, p_Nivel_Academico, p_Modifico);
END //

DROP PROCEDURE IF EXISTS _Cat_Subprogramas_Modificar //
CREATE PROCEDURE _Cat_Subprogramas_Modificar(p_Id_Subprograma VARCHAR(10), p_Num_Subprograma VARCHAR(3), p_Subprograma VARCHAR(100), p_Nivel_Academico VARCHAR(10), p_Modifico VARCHAR(3))
BEGIN
  IF EXISTS (SELECT 1 FROM Cat_Subprogramas WHERE Num_Subprograma = p_Num_Subprograma AND Id_Subprograma <> p_Id_Subprograma) THEN
    SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'Ya existe un subprograma con ese número';
  END IF;
  UPDATE Cat_Subprogramas SET Num_Subprograma = p_Num_Subprograma, Subprograma = p_Subprograma, Nivel_Academico = p_Nivel_Academico, Modifico = p_Modifico
  WHERE Id_Subprograma = p_Id_Subprograma;
END //

DROP PROCEDURE IF EXISTS _Cat_Subprogramas_Eliminar //
CREATE PROCEDURE _Cat_Subprogramas_Eliminar(p_Id_Subprograma VARCHAR(10))
BEGIN
  IF EXISTS (SELECT 1 FROM Cat_Dependencias_Subprogramas WHERE Id_Subprograma = p_Id_Subprograma) THEN
    SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'El subprograma está asignado a una dependencia, no se puede eliminar';
  END IF;
  DELETE FROM Cat_Subprogramas WHERE Id_Subprograma = p_Id_Subprograma;
END //

-- Called by frmProyectos_PDI_2018_Politicas with @Id_Funcion; reads Funcion. (Not among the
-- _Cat_Funciones* of 250.)
DROP PROCEDURE IF EXISTS _Cat_Funciones_Buscar //
CREATE PROCEDURE _Cat_Funciones_Buscar(p_Id_Funcion VARCHAR(10))
  SELECT Id_Funcion, Funcion, Modifico FROM Cat_Funciones WHERE Id_Funcion = p_Id_Funcion //

-- ------------------------------------------------------------------ Fuentes (frmCat_Fuentes)
DROP PROCEDURE IF EXISTS _Cat_Fuentes //
CREATE PROCEDURE _Cat_Fuentes()
  SELECT Id_Fuente, Num_Fuente, Fuente, Tipo, Modifico FROM Cat_Fuentes ORDER BY Num_Fuente //

-- Num_Fuente is the key: a repeated number fails with the table's duplicate-key error. Tipo comes
-- from a numeric text box (sent as a number).
DROP PROCEDURE IF EXISTS _Cat_Fuentes_Guardar //
CREATE PROCEDURE _Cat_Fuentes_Guardar(p_Id_Fuente VARCHAR(10), p_Num_Fuente VARCHAR(5), p_Fuente VARCHAR(100), p_Tipo VARCHAR(3), p_Modifico VARCHAR(3))
  INSERT INTO Cat_Fuentes (Num_Fuente, Fuente, Tipo, Modifico) VALUES (p_Num_Fuente, p_Fuente, p_Tipo, p_Modifico) //

DROP PROCEDURE IF EXISTS _Cat_Fuentes_Modificar //
CREATE PROCEDURE _Cat_Fuentes_Modificar(p_Id_Fuente VARCHAR(10), p_Num_Fuente VARCHAR(5), p_Fuente VARCHAR(100), p_Tipo VARCHAR(3), p_Modifico VARCHAR(3))
  UPDATE Cat_Fuentes SET Num_Fuente = p_Num_Fuente, Fuente = p_Fuente, Tipo = p_Tipo, Modifico = p_Modifico WHERE Id_Fuente = p_Id_Fuente //

-- A fuente with subfuentes is refused by FK_Cat_Subfuentes_Cat_Fuentes.
DROP PROCEDURE IF EXISTS _Cat_Fuentes_Eliminar //
CREATE PROCEDURE _Cat_Fuentes_Eliminar(p_Id_Fuente VARCHAR(10))
  DELETE FROM Cat_Fuentes WHERE Id_Fuente = p_Id_Fuente //

-- --------------------------------- Subfuentes (frmCat_Subfuentes, frmCat_Fuentes, frmProyectos_Fuentes)
DROP PROCEDURE IF EXISTS _Cat_Subfuentes_Buscar_xIdFuente //
CREATE PROCEDURE _Cat_Subfuentes_Buscar_xIdFuente(p_Id_Fuente VARCHAR(10))
  SELECT Id_Fuente, Id_Subfuente, Num_Subfuente, Subfuente, Modifico FROM Cat_Subfuentes
  WHERE Id_Fuente = p_Id_Fuente ORDER BY Num_Subfuente //

-- A new subfuente comes with @Id_Subfuente = -1: the table numbers it.
DROP PROCEDURE IF EXISTS _Cat_Subfuentes_Guardar //
CREATE PROCEDURE _Cat_Subfuentes_Guardar(p_Id_Fuente VARCHAR(10), p_Id_Subfuente VARCHAR(10), p_Num_Subfuente VARCHAR(5), p_Subfuente VARCHAR(100), p_Modifico VARCHAR(3))
BEGIN
  IF EXISTS (SELECT 1 FROM Cat_Subfuentes WHERE Id_Fuente = p_Id_Fuente AND Num_Subfuente = p_Num_Subfuente) THEN
    SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'Ya existe una subfuente con ese número en la fuente';
  END IF;
  INSERT INTO Cat_Subfuentes (Id_Fuente, Num_Subfuente, Subfuente, Modifico) VALUES (p_Id_Fuente, p_Num_Subfuente, p_Subfuente, p_Modifico);
END //

DROP PROCEDURE IF EXISTS _Cat_Subfuentes_Modificar //
CREATE PROCEDURE _Cat_Subfuentes_Modificar(p_Id_Fuente VARCHAR(10), p_Id_Subfuente VARCHAR(10), p_Num_Subfuente VARCHAR(5), p_Subfuente VARCHAR(100), p_Modifico VARCHAR(3))
BEGIN
  IF EXISTS (SELECT 1 FROM Cat_Subfuentes WHERE Id_Fuente = p_Id_Fuente AND Num_Subfuente = p_Num_Subfuente AND Id_Subfuente <> p_Id_Subfuente) THEN
    SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'Ya existe una subfuente con ese número en la fuente';
  END IF;
  UPDATE Cat_Subfuentes SET Num_Subfuente = p_Num_Subfuente, Subfuente = p_Subfuente, Modifico = p_Modifico
  WHERE Id_Fuente = p_Id_Fuente AND Id_Subfuente = p_Id_Subfuente;
END //

-- Projects' funding holds the subfuente by FK; its partidas are checked here.
DROP PROCEDURE IF EXISTS _Cat_Subfuentes_Eliminar //
CREATE PROCEDURE _Cat_Subfuentes_Eliminar(p_Id_Fuente VARCHAR(10), p_Id_Subfuente VARCHAR(10))
BEGIN
  IF EXISTS (SELECT 1 FROM Cat_Subfuentes_Partidas WHERE Id_Subfuente = p_Id_Subfuente) THEN
    SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'La subfuente tiene partidas asignadas, no se puede eliminar';
  END IF;
  DELETE FROM Cat_Subfuentes WHERE Id_Fuente = p_Id_Fuente AND Id_Subfuente = p_Id_Subfuente;
END //

-- ------------------------- Partidas of a subfuente (frmCat_Subfuentes_Partidas, frmCat_Fuentes,
-- frmProyectos_Partidas_Titulos). Num_Partida has 5 digits; a partida of level N+1 belongs to the
-- one of level N whose first N digits it shares (frmCat_Cuentas builds its tree that way), so the
-- children of @Num_Partida at level @Nivel share its first @Nivel-1 digits.
DROP PROCEDURE IF EXISTS _Cat_Subfuentes_Partidas_Buscar_xIdSubfuente //
CREATE PROCEDURE _Cat_Subfuentes_Partidas_Buscar_xIdSubfuente(p_Id_Subfuente VARCHAR(10))
  SELECT sp.Id_Subfuente, sp.Id_Partida, p.Num_Partida, p.Partida, p.Nivel, sp.Modifico
  FROM Cat_Subfuentes_Partidas sp JOIN Cat_Partidas p ON p.Id_Partida = sp.Id_Partida
  WHERE sp.Id_Subfuente = p_Id_Subfuente ORDER BY p.Num_Partida //

DROP PROCEDURE IF EXISTS _Cat_Subfuentes_Partidas_Buscar_xIdSubfuente_xNivel //
CREATE PROCEDURE _Cat_Subfuentes_Partidas_Buscar_xIdSubfuente_xNivel(p_Id_Subfuente VARCHAR(10), p_Nivel VARCHAR(2))
  SELECT sp.Id_Subfuente, sp.Id_Partida, p.Num_Partida, p.Partida, p.Nivel, sp.Modifico
  FROM Cat_Subfuentes_Partidas sp JOIN Cat_Partidas p ON p.Id_Partida = sp.Id_Partida
  WHERE sp.Id_Subfuente = p_Id_Subfuente AND p.Nivel = p_Nivel ORDER BY p.Num_Partida //

DROP PROCEDURE IF EXISTS _Cat_Subfuentes_Partidas_Buscar_xIdSubfuente_xNivel_xNumPartida //
CREATE PROCEDURE _Cat_Subfuentes_Partidas_Buscar_xIdSubfuente_xNivel_xNumPartida(p_Id_Subfuente VARCHAR(10), p_Nivel VARCHAR(2), p_Num_Partida VARCHAR(5))
  SELECT sp.Id_Subfuente, sp.Id_Partida, p.Num_Partida, p.Partida, p.Nivel, sp.Modifico
  FROM Cat_Subfuentes_Partidas sp JOIN Cat_Partidas p ON p.Id_Partida = sp.Id_Partida
  WHERE sp.Id_Subfuente = p_Id_Subfuente AND p.Nivel = p_Nivel
    AND LEFT(p.Num_Partida, p.Nivel - 1) = LEFT(p_Num_Partida, p.Nivel - 1)
  ORDER BY p.Num_Partida //

-- A partida already linked fails with the key error; the form looks for "PRIMARY" in it.
DROP PROCEDURE IF EXISTS _Cat_Subfuentes_Partidas_Guardar //
CREATE PROCEDURE _Cat_Subfuentes_Partidas_Guardar(p_Id_Subfuente VARCHAR(10), p_Id_Partida VARCHAR(10), p_Modifico VARCHAR(3))
  INSERT INTO Cat_Subfuentes_Partidas (Id_Subfuente, Id_Partida, Modifico) VALUES (p_Id_Subfuente, p_Id_Partida, p_Modifico) //

DROP PROCEDURE IF EXISTS _Cat_Subfuentes_Partidas_Eliminar //
CREATE PROCEDURE _Cat_Subfuentes_Partidas_Eliminar(p_Id_Subfuente VARCHAR(10), p_Id_Partida VARCHAR(10))
  DELETE FROM Cat_Subfuentes_Partidas WHERE Id_Subfuente = p_Id_Subfuente AND Id_Partida = p_Id_Partida //

-- --------------------------------- Partidas / cuentas (frmCat_Cuentas, frmCat_Cuentas_Ind, and the
-- partida pickers of frmCat_Subfuentes_Partidas and frmProyectos_Partidas_Titulos)
-- frmCat_Cuentas builds its tree in this order: a parent comes before its children.
DROP PROCEDURE IF EXISTS _Cat_Partidas //
CREATE PROCEDURE _Cat_Partidas()
  SELECT Id_Partida, Num_Partida, Partida, Nivel, Activo, Modifico FROM Cat_Partidas ORDER BY Num_Partida //

DROP PROCEDURE IF EXISTS _Cat_Partidas_xNivel //
CREATE PROCEDURE _Cat_Partidas_xNivel(p_Nivel VARCHAR(2))
  SELECT Id_Partida, Num_Partida, Partida, Nivel, Activo, Modifico FROM Cat_Partidas WHERE Nivel = p_Nivel ORDER BY Num_Partida //

-- The children (level @Nivel) of the partida @Num_Partida of level @Nivel - 1.
DROP PROCEDURE IF EXISTS _Cat_Partidas_xNivel_xNumPartida //
CREATE PROCEDURE _Cat_Partidas_xNivel_xNumPartida(p_Nivel VARCHAR(2), p_Num_Partida VARCHAR(5))
  SELECT Id_Partida, Num_Partida, Partida, Nivel, Activo, Modifico FROM Cat_Partidas
  WHERE Nivel = p_Nivel AND LEFT(Num_Partida, Nivel - 1) = LEFT(p_Num_Partida, Nivel - 1)
  ORDER BY Num_Partida //

-- Num_Partida is the key: a repeated number fails with the table's duplicate-key error.
DROP PROCEDURE IF EXISTS _Cat_Partidas_Guardar //
CREATE PROCEDURE _Cat_Partidas_Guardar(p_Id_Partida VARCHAR(10), p_Num_Partida VARCHAR(5), p_Partida VARCHAR(120), p_Nivel VARCHAR(2), p_Activo TINYINT, p_Modifico VARCHAR(3))
  INSERT INTO Cat_Partidas (Num_Partida, Partida, Nivel, Activo, Modifico) VALUES (p_Num_Partida, p_Partida, p_Nivel, IFNULL(p_Activo, 1), p_Modifico) //

DROP PROCEDURE IF EXISTS _Cat_Partidas_Modificar //
CREATE PROCEDURE _Cat_Partidas_Modificar(p_Id_Partida VARCHAR(10), p_Num_Partida VARCHAR(5), p_Partida VARCHAR(120), p_Nivel VARCHAR(2), p_Activo TINYINT, p_Modifico VARCHAR(3))
  UPDATE Cat_Partidas SET Num_Partida = p_Num_Partida, Partida = p_Partida, Nivel = p_Nivel, Activo = IFNULL(p_Activo, Activo), Modifico = p_Modifico
  WHERE Id_Partida = p_Id_Partida //

-- frmCat_Cuentas_Ind lists the projects using the partida first; a partida in a project's budget
-- or linked to a subfuente is refused here as well.
DROP PROCEDURE IF EXISTS _Cat_Partidas_Eliminar //
CREATE PROCEDURE _Cat_Partidas_Eliminar(p_Id_Partida VARCHAR(10))
BEGIN
  IF EXISTS (SELECT 1 FROM Proyectos_Partidas WHERE Id_Partida = p_Id_Partida)
     OR EXISTS (SELECT 1 FROM Cat_Subfuentes_Partidas WHERE Id_Partida = p_Id_Partida) THEN
    SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'La partida está en uso, no se puede eliminar';
  END IF;
  DELETE FROM Cat_Partidas WHERE Id_Partida = p_Id_Partida;
END //

DELIMITER ;

DELIMITER //
-- --------------------------------------------------------- Proveedores (frmCat_Proveedores,
-- frmProyectos_Memorias through frmBusquedas_Combos)
DROP PROCEDURE IF EXISTS _Cat_Proveedores //
CREATE PROCEDURE _Cat_Proveedores()
  SELECT Id_Proveedor, Num_Proveedor, Proveedor, RFC, Domicilio, Contacto, Telefono, Modifico FROM Cat_Proveedores ORDER BY Num_Proveedor //

DROP PROCEDURE IF EXISTS _Cat_Proveedores_Buscar_xNumProveedor //
CREATE PROCEDURE _Cat_Proveedores_Buscar_xNumProveedor(p_Num_Proveedor VARCHAR(10))
  SELECT Id_Proveedor, Num_Proveedor, Proveedor, RFC, Domicilio, Contacto, Telefono, Modifico FROM Cat_Proveedores WHERE Num_Proveedor = p_Num_Proveedor //

-- The form formats the folio with the mask "00000" (Val of Folio_Siguiente).
DROP PROCEDURE IF EXISTS _Cat_Proveedores_FolioSiguiente //
CREATE PROCEDURE _Cat_Proveedores_FolioSiguiente()
  SELECT IFNULL(MAX(CAST(Num_Proveedor AS UNSIGNED)), 0) + 1 AS Folio_Siguiente FROM Cat_Proveedores //

-- A new provider comes with @Id_Proveedor = 0: the table numbers it.
DROP PROCEDURE IF EXISTS _Cat_Proveedores_Guardar //
CREATE PROCEDURE _Cat_Proveedores_Guardar(p_Id_Proveedor VARCHAR(10), p_Num_Proveedor VARCHAR(10), p_Proveedor VARCHAR(100), p_RFC VARCHAR(15), p_Domicilio VARCHAR(100), p_Contacto VARCHAR(100), p_Telefono VARCHAR(50), p_Modifico VARCHAR(3))
BEGIN
  IF EXISTS (SELECT 1 FROM Cat_Proveedores WHERE Num_Proveedor = p_Num_Proveedor) THEN
    SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'Ya existe un proveedor con ese número';
  END IF;
  INSERT INTO Cat_Proveedores (Num_Proveedor, Proveedor, RFC, Domicilio, Contacto, Telefono, Modifico)
  VALUES (p_Num_Proveedor, p_Proveedor, p_RFC, p_Domicilio, p_Contacto, p_Telefono, p_Modifico);
END //

DROP PROCEDURE IF EXISTS _Cat_Proveedores_Modificar //
CREATE PROCEDURE _Cat_Proveedores_Modificar(p_Id_Proveedor VARCHAR(10), p_Num_Proveedor VARCHAR(10), p_Proveedor VARCHAR(100), p_RFC VARCHAR(15), p_Domicilio VARCHAR(100), p_Contacto VARCHAR(100), p_Telefono VARCHAR(50), p_Modifico VARCHAR(3))
BEGIN
  IF EXISTS (SELECT 1 FROM Cat_Proveedores WHERE Num_Proveedor = p_Num_Proveedor AND Id_Proveedor <> p_Id_Proveedor) THEN
    SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'Ya existe un proveedor con ese número';
  END IF;
  UPDATE Cat_Proveedores SET Num_Proveedor = p_Num_Proveedor, Proveedor = p_Proveedor, RFC = p_RFC, Domicilio = p_Domicilio,
         Contacto = p_Contacto, Telefono = p_Telefono, Modifico = p_Modifico
  WHERE Id_Proveedor = p_Id_Proveedor;
END //

DROP PROCEDURE IF EXISTS _Cat_Proveedores_Eliminar //
CREATE PROCEDURE _Cat_Proveedores_Eliminar(p_Id_Proveedor VARCHAR(10))
  DELETE FROM Cat_Proveedores WHERE Id_Proveedor = p_Id_Proveedor //

-- ------------------------------------------------ DES/EDU (frmCat_DES_EDU, frmCat_Dependencias)
DROP PROCEDURE IF EXISTS _Cat_DES_EDU //
CREATE PROCEDURE _Cat_DES_EDU()
  SELECT Id_DES_EDU, Num_DES_EDU, DES_EDU, Modifico FROM Cat_DES_EDU ORDER BY Num_DES_EDU //

-- A new DES/EDU comes with @Id_DES_EDU = 0: the table numbers it.
DROP PROCEDURE IF EXISTS _Cat_DES_EDU_Guardar //
CREATE PROCEDURE _Cat_DES_EDU_Guardar(p_Id_DES_EDU VARCHAR(10), p_Num_DES_EDU VARCHAR(4), p_DES_EDU VARCHAR(100), p_Modifico VARCHAR(3))
BEGIN
  IF EXISTS (SELECT 1 FROM Cat_DES_EDU WHERE Num_DES_EDU = p_Num_DES_EDU) THEN
    SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'Ya existe un DES/EDU con ese número';
  END IF;
  INSERT INTO Cat_DES_EDU (Num_DES_EDU, DES_EDU, Modifico) VALUES (p_Num_DES_EDU, p_DES_EDU, p_Modifico);
END //

DROP PROCEDURE IF EXISTS _Cat_DES_EDU_Modificar //
CREATE PROCEDURE _Cat_DES_EDU_Modificar(p_Id_DES_EDU VARCHAR(10), p_Num_DES_EDU VARCHAR(4), p_DES_EDU VARCHAR(100), p_Modifico VARCHAR(3))
BEGIN
  IF EXISTS (SELECT 1 FROM Cat_DES_EDU WHERE Num_DES_EDU = p_Num_DES_EDU AND Id_DES_EDU <> p_Id_DES_EDU) THEN
    SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'Ya existe un DES/EDU con ese número';
  END IF;
  UPDATE Cat_DES_EDU SET Num_DES_EDU = p_Num_DES_EDU, DES_EDU = p_DES_EDU, Modifico = p_Modifico WHERE Id_DES_EDU = p_Id_DES_EDU;
END //

-- A DES/EDU with dependencias is refused by FK_Cat_Dependencias_Cat_DES_EDU.
DROP PROCEDURE IF EXISTS _Cat_DES_EDU_Eliminar //
CREATE PROCEDURE _Cat_DES_EDU_Eliminar(p_Id_DES_EDU VARCHAR(10))
  DELETE FROM Cat_DES_EDU WHERE Id_DES_EDU = p_Id_DES_EDU //

-- ------------------------------ Dependencias (frmCat_Dependencias; lists of frmProyectos_Dependencias,
-- frmSel_Dep_Sub_Proy, frmPresupuestos_Resumen_Agrupar, mdiPrincipal, frmProyectos)
DROP PROCEDURE IF EXISTS _Cat_Dependencias //
CREATE PROCEDURE _Cat_Dependencias()
  SELECT Id_DES_EDU, Num_DES_EDU, DES_EDU, Id_Dependencia, Num_Dependencia, Dependencia, Titular, Titular_Cargo, Titular_Correo,
         Administrador, Administrador_Cargo, Administrador_Correo, Telefonos, Num_Cuenta, Modifico
  FROM vsCat_Dependencias ORDER BY Num_Dependencia //

-- Called with @Id_Dependencia (the user's dependencia, or the one chosen for a project).
DROP PROCEDURE IF EXISTS _Cat_Dependencias_Buscar //
CREATE PROCEDURE _Cat_Dependencias_Buscar(p_Id_Dependencia VARCHAR(10))
  SELECT Id_DES_EDU, Num_DES_EDU, DES_EDU, Id_Dependencia, Num_Dependencia, Dependencia, Titular, Titular_Cargo, Titular_Correo,
         Administrador, Administrador_Cargo, Administrador_Correo, Telefonos, Num_Cuenta, Modifico
  FROM vsCat_Dependencias WHERE Id_Dependencia = p_Id_Dependencia //

DROP PROCEDURE IF EXISTS _Cat_Dependencias_Guardar //
CREATE PROCEDURE _Cat_Dependencias_Guardar(p_Id_Dependencia VARCHAR(10), p_Id_DES_EDU VARCHAR(10), p_Num_Dependencia VARCHAR(5), p_Dependencia VARCHAR(100),
    p_Titular VARCHAR(100), p_Titular_Cargo VARCHAR(100), p_Titular_Correo VARCHAR(50), p_Administrador VARCHAR(100), p_Administrador_Cargo VARCHAR(100),
    p_Administrador_Correo VARCHAR(50), p_Telefonos VARCHAR(50), p_Num_Cuenta VARCHAR(5), p_Modifico VARCHAR(3))
BEGIN
  IF EXISTS (SELECT 1 FROM Cat_Dependencias WHERE Num_Dependencia = p_Num_Dependencia) THEN
    SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'Ya existe una dependencia con ese número';
  END IF;
  INSERT INTO Cat_Dependencias (Id_DES_EDU, Num_Dependencia, Dependencia, Titular, Titular_Cargo, Titular_Correo, Administrador,
                                Administrador_Cargo, Administrador_Correo, Telefonos, Num_Cuenta, Modifico)
  VALUES (p_Id_DES_EDU, p_Num_Dependencia, p_Dependencia, p_Titular, p_Titular_Cargo, p_Titular_Correo, p_Administrador,
          p_Administrador_Cargo, p_Administrador_Correo, p_Telefonos, p_Num_Cuenta, p_Modifico);
END //

DROP PROCEDURE IF EXISTS _Cat_Dependencias_Modificar //
CREATE PROCEDURE _Cat_Dependencias_Modificar(p_Id_Dependencia VARCHAR(10), p_Id_DES_EDU VARCHAR(10), p_Num_Dependencia VARCHAR(5), p_Dependencia VARCHAR(100),
    p_Titular VARCHAR(100), p_Titular_Cargo VARCHAR(100), p_Titular_Correo VARCHAR(50), p_Administrador VARCHAR(100), p_Administrador_Cargo VARCHAR(100),
    p_Administrador_Correo VARCHAR(50), p_Telefonos VARCHAR(50), p_Num_Cuenta VARCHAR(5), p_Modifico VARCHAR(3))
BEGIN
  IF EXISTS (SELECT 1 FROM Cat_Dependencias WHERE Num_Dependencia = p_Num_Dependencia AND Id_Dependencia <> p_Id_Dependencia) THEN
    SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'Ya existe una dependencia con ese número';
  END IF;
  UPDATE Cat_Dependencias SET Id_DES_EDU = p_Id_DES_EDU, Num_Dependencia = p_Num_Dependencia, Dependencia = p_Dependencia,
         Titular = p_Titular, Titular_Cargo = p_Titular_Cargo, Titular_Correo = p_Titular_Correo, Administrador = p_Administrador,
         Administrador_Cargo = p_Administrador_Cargo, Administrador_Correo = p_Administrador_Correo, Telefonos = p_Telefonos,
         Num_Cuenta = p_Num_Cuenta, Modifico = p_Modifico
  WHERE Id_Dependencia = p_Id_Dependencia;
END //

-- Subdependencias hold the dependencia by FK; users, functions and subprograms are checked here.
DROP PROCEDURE IF EXISTS _Cat_Dependencias_Eliminar //
CREATE PROCEDURE _Cat_Dependencias_Eliminar(p_Id_Dependencia VARCHAR(10))
BEGIN
  IF EXISTS (SELECT 1 FROM Cat_Usuarios WHERE Id_Dependencia = p_Id_Dependencia)
     OR EXISTS (SELECT 1 FROM Cat_Dependencias_Funciones WHERE Id_Dependencia = p_Id_Dependencia)
     OR EXISTS (SELECT 1 FROM Cat_Dependencias_Subprogramas WHERE Id_Dependencia = p_Id_Dependencia) THEN
    SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'La dependencia está en uso, no se puede eliminar';
  END IF;
  DELETE FROM Cat_Dependencias WHERE Id_Dependencia = p_Id_Dependencia;
END //

-- Functions and programs assigned to a dependencia (Grid_Funciones, frmSel_FuncionesProgramas).
DROP PROCEDURE IF EXISTS _Cat_Dependencias_Funciones_xIdDependencia //
CREATE PROCEDURE _Cat_Dependencias_Funciones_xIdDependencia(p_Id_Dependencia VARCHAR(10))
  SELECT df.Id_Dependencia, df.Id_Funcion, f.Funcion, df.Id_Programa, p.Num_Programa, p.Programa
  FROM Cat_Dependencias_Funciones df JOIN Cat_Funciones f ON f.Id_Funcion = df.Id_Funcion JOIN Cat_Programas p ON p.Id_Programa = df.Id_Programa
  WHERE df.Id_Dependencia = p_Id_Dependencia ORDER BY f.Funcion, p.Num_Programa //

DROP PROCEDURE IF EXISTS _Cat_Dependencias_Funciones_Guardar //
CREATE PROCEDURE _Cat_Dependencias_Funciones_Guardar(p_Id_Dependencia VARCHAR(10), p_Id_Funcion VARCHAR(10), p_Id_Programa VARCHAR(10))
  INSERT INTO Cat_Dependencias_Funciones (Id_Dependencia, Id_Funcion, Id_Programa) VALUES (p_Id_Dependencia, p_Id_Funcion, p_Id_Programa) //

DROP PROCEDURE IF EXISTS _Cat_Dependencias_Funciones_Eliminar //
CREATE PROCEDURE _Cat_Dependencias_Funciones_Eliminar(p_Id_Dependencia VARCHAR(10), p_Id_Funcion VARCHAR(10), p_Id_Programa VARCHAR(10))
  DELETE FROM Cat_Dependencias_Funciones WHERE Id_Dependencia = p_Id_Dependencia AND Id_Funcion = p_Id_Funcion AND Id_Programa = p_Id_Programa //

-- Subprograms assigned to a dependencia (Grid_Subprogramas, frmSel_Subprogramas).
DROP PROCEDURE IF EXISTS _Cat_Dependencias_Subprogramas_xIdDependencia //
CREATE PROCEDURE _Cat_Dependencias_Subprogramas_xIdDependencia(p_Id_Dependencia VARCHAR(10))
  SELECT ds.Id_Dependencia, ds.Id_Subprograma, s.Num_Subprograma, s.Subprograma
  FROM Cat_Dependencias_Subprogramas ds JOIN Cat_Subprogramas s ON s.Id_Subprograma = ds.Id_Subprograma
  WHERE ds.Id_Dependencia = p_Id_Dependencia ORDER BY s.Num_Subprograma //

DROP PROCEDURE IF EXISTS _Cat_Dependencias_Subprogramas_Guardar //
CREATE PROCEDURE _Cat_Dependencias_Subprogramas_Guardar(p_Id_Dependencia VARCHAR(10), p_Id_Subprograma VARCHAR(10))
  INSERT INTO Cat_Dependencias_Subprogramas (Id_Dependencia, Id_Subprograma) VALUES (p_Id_Dependencia, p_Id_Subprograma) //

DROP PROCEDURE IF EXISTS _Cat_Dependencias_Subprogramas_Eliminar //
CREATE PROCEDURE _Cat_Dependencias_Subprogramas_Eliminar(p_Id_Dependencia VARCHAR(10), p_Id_Subprograma VARCHAR(10))
  DELETE FROM Cat_Dependencias_Subprogramas WHERE Id_Dependencia = p_Id_Dependencia AND Id_Subprograma = p_Id_Subprograma //

-- ---------------------- Subdependencias: the whole list (frmSel_Dep_Sub_Proy; frmCat_Usuarios calls it
-- _Cat_SubDependencias, the same routine since MariaDB routine names ignore case) and one record
-- (frmProyectos, @Id_Dependencia and @Id_Subdependencia; reads the Titular columns).
DROP PROCEDURE IF EXISTS _Cat_Subdependencias //
CREATE PROCEDURE _Cat_Subdependencias()
  SELECT Id_Dependencia, Id_Subdependencia, Num_Subdependencia, Subdependencia, Titular, Titular_Cargo, Titular_Correo,
         Administrador, Administrador_Cargo, Administrador_Correo, Telefonos, Num_Cuenta, Modifico
  FROM Cat_Subdependencias ORDER BY Num_Subdependencia //

DROP PROCEDURE IF EXISTS _Cat_Subdependencias_Buscar //
CREATE PROCEDURE _Cat_Subdependencias_Buscar(p_Id_Dependencia VARCHAR(10), p_Id_Subdependencia VARCHAR(10))
  SELECT Id_Dependencia, Id_Subdependencia, Num_Subdependencia, Subdependencia, Titular, Titular_Cargo, Titular_Correo,
         Administrador, Administrador_Cargo, Administrador_Correo, Telefonos, Num_Cuenta, Modifico
  FROM Cat_Subdependencias WHERE Id_Dependencia = p_Id_Dependencia AND Id_Subdependencia = p_Id_Subdependencia //

-- ------------------------------------------------ Beneficiarios (frmProyectos_Beneficiarios)
DROP PROCEDURE IF EXISTS _Cat_Beneficiarios //
CREATE PROCEDURE _Cat_Beneficiarios()
  SELECT Id_Beneficiario, Beneficiario, Modifico FROM Cat_Beneficiarios ORDER BY Beneficiario //

-- Sent after every save of a project's beneficiary (@Id_Beneficiario = 0): a name typed for the
-- first time joins the catalog, one already there is left as it is.
DROP PROCEDURE IF EXISTS _Cat_Beneficiarios_Guardar //
CREATE PROCEDURE _Cat_Beneficiarios_Guardar(p_Id_Beneficiario VARCHAR(10), p_Beneficiario VARCHAR(50), p_Modifico VARCHAR(3))
BEGIN
  IF NOT EXISTS (SELECT 1 FROM Cat_Beneficiarios WHERE Beneficiario = p_Beneficiario) THEN
    INSERT INTO Cat_Beneficiarios (Beneficiario, Modifico) VALUES (p_Beneficiario, p_Modifico);
  END IF;
END //

-- ---------------------------------------------------- Unidades de medida (frmProyectos_Medidas)
DROP PROCEDURE IF EXISTS _Cat_Medidas_Clasificaciones //
CREATE PROCEDURE _Cat_Medidas_Clasificaciones()
  SELECT DISTINCT Clasificacion FROM Cat_Medidas ORDER BY Clasificacion //

DROP PROCEDURE IF EXISTS _Cat_Medidas_Buscar_xClasificacion //
CREATE PROCEDURE _Cat_Medidas_Buscar_xClasificacion(p_Clasificacion VARCHAR(20))
  SELECT Id_Medida, Clasificacion, Medida, Modifico FROM Cat_Medidas WHERE Clasificacion = p_Clasificacion ORDER BY Medida //

-- A new unit comes with @Id_Medida = 0: the table numbers it.
DROP PROCEDURE IF EXISTS _Cat_Medidas_Guardar //
CREATE PROCEDURE _Cat_Medidas_Guardar(p_Id_Medida VARCHAR(10), p_Clasificacion VARCHAR(20), p_Medida VARCHAR(50), p_Modifico VARCHAR(3))
BEGIN
  IF EXISTS (SELECT 1 FROM Cat_Medidas WHERE Clasificacion = p_Clasificacion AND Medida = p_Medida) THEN
    SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'La unidad de medida ya existe en esa clasificación';
  END IF;
  INSERT INTO Cat_Medidas (Clasificacion, Medida, Modifico) VALUES (p_Clasificacion, p_Medida, p_Modifico);
END //

DROP PROCEDURE IF EXISTS _Cat_Medidas_Eliminar //
CREATE PROCEDURE _Cat_Medidas_Eliminar(p_Id_Medida VARCHAR(10))
  DELETE FROM Cat_Medidas WHERE Id_Medida = p_Id_Medida //

DELIMITER ;
