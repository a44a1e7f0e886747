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

DROP PROCEDURE IF EXISTS _Cat_Regiones_Buscar //
CREATE PROCEDURE _Cat_Regiones_Buscar(p_Id_Region VARCHAR(10))
  SELECT Id_Region, Num_Region, Region, Modifico FROM Cat_Regiones WHERE Id_Region = p_Id_Region //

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

DROP PROCEDURE IF EXISTS _Cat_Colonias_Buscar //
CREATE PROCEDURE _Cat_Colonias_Buscar(p_Id_Colonia VARCHAR(10))
  SELECT Id_Colonia, Pais, Estado, Municipio, Colonia, CP, Modifico FROM Cat_Colonias WHERE Id_Colonia = p_Id_Colonia //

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
