-- EVNOBEX database, MariaDB dialect: the stored procedures of the strategic vision (the
-- _Vision_Estrategica_* of group D in PROCEDURES.txt): PA (programs, subprograms, lines of action,
-- challenges, per gestion) and PDI (attributes and their objectives). Named as called, one
-- p_<Name> for each @Name a caller passes, result columns as the callers read them. The
-- _Vision_Estrategica_PDI_Retos* procedures are in 250.
SET NAMES utf8mb4;
DELIMITER //

-- ------------------------------------------ PA programs (frmVision_Estrategica_PA, frmProyectos_PA_2010)
DROP PROCEDURE IF EXISTS _Vision_Estrategica_PA_xIdGestion //
CREATE PROCEDURE _Vision_Estrategica_PA_xIdGestion(p_Id_Gestion VARCHAR(10))
  SELECT v.Id_Gestion, v.Id_Programa, v.Programa, v.Id_Funcion, f.Funcion, v.Atributo, v.Id_Objetivo_Gral, v.Objetivo_Gral, v.Modifico
  FROM Vision_Estrategica_PA v LEFT JOIN Cat_Funciones f ON f.Id_Funcion = v.Id_Funcion
  WHERE v.Id_Gestion = p_Id_Gestion ORDER BY v.Id_Programa //

-- The key (gestion, program) is the table's: a repeated program fails with its duplicate-key error.
DROP PROCEDURE IF EXISTS _Vision_Estrategica_PA_Guardar //
CREATE PROCEDURE _Vision_Estrategica_PA_Guardar(p_Id_Gestion VARCHAR(10), p_Id_Programa VARCHAR(10), p_Programa VARCHAR(100), p_Id_Funcion VARCHAR(10),
    p_Atributo VARCHAR(200), p_Id_Objetivo_Gral VARCHAR(5), p_Objetivo_Gral VARCHAR(500), p_Modifico VARCHAR(3))
  INSERT INTO Vision_Estrategica_PA (Id_Gestion, Id_Programa, Programa, Id_Funcion, Atributo, Id_Objetivo_Gral, Objetivo_Gral, Modifico)
  VALUES (p_Id_Gestion, p_Id_Programa, p_Programa, p_Id_Funcion, p_Atributo, p_Id_Objetivo_Gral, p_Objetivo_Gral, p_Modifico) //

DROP PROCEDURE IF EXISTS _Vision_Estrategica_PA_Modificar //
CREATE PROCEDURE _Vision_Estrategica_PA_Modificar(p_Id_Gestion VARCHAR(10), p_Id_Programa VARCHAR(10), p_Programa VARCHAR(100), p_Id_Funcion VARCHAR(10),
    p_Atributo VARCHAR(200), p_Id_Objetivo_Gral VARCHAR(5), p_Objetivo_Gral VARCHAR(500), p_Modifico VARCHAR(3))
  UPDATE Vision_Estrategica_PA SET Programa = p_Programa, Id_Funcion = p_Id_Funcion, Atributo = p_Atributo, Id_Objetivo_Gral = p_Id_Objetivo_Gral,
         Objetivo_Gral = p_Objetivo_Gral, Modifico = p_Modifico
  WHERE Id_Gestion = p_Id_Gestion AND Id_Programa = p_Id_Programa //

DROP PROCEDURE IF EXISTS _Vision_Estrategica_PA_Eliminar //
CREATE PROCEDURE _Vision_Estrategica_PA_Eliminar(p_Id_Gestion VARCHAR(10), p_Id_Programa VARCHAR(10))
BEGIN
  IF EXISTS (SELECT 1 FROM Vision_Estrategica_PA_Subprograma WHERE Id_Gestion = p_Id_Gestion AND Id_Programa = p_Id_Programa) THEN
    SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'El programa tiene subprogramas, no se puede eliminar';
  END IF;
  DELETE FROM Vision_Estrategica_PA WHERE Id_Gestion = p_Id_Gestion AND Id_Programa = p_Id_Programa;
END //

-- ------------------- PA subprograms (frmVision_Estrategica_PA, _Programas, _Subprograma, frmProyectos_PA_2010)
-- Keys are texts such as "1.2"; "1.10" sorts after "1.9".
DROP PROCEDURE IF EXISTS _Vision_Estrategica_PA_Subprograma_Buscar_xIdPrograma //
CREATE PROCEDURE _Vision_Estrategica_PA_Subprograma_Buscar_xIdPrograma(p_Id_Gestion VARCHAR(10), p_Id_Programa VARCHAR(10))
  SELECT Id_Gestion, Id_Programa, Id_Subprograma, Subprograma, Reto, Objetivo_Especifico, Modifico FROM Vision_Estrategica_PA_Subprograma
  WHERE Id_Gestion = p_Id_Gestion AND Id_Programa = p_Id_Programa ORDER BY LENGTH(Id_Subprograma), Id_Subprograma //

DROP PROCEDURE IF EXISTS _Vision_Estrategica_PA_Subprograma_Guardar //
CREATE PROCEDURE _Vision_Estrategica_PA_Subprograma_Guardar(p_Id_Gestion VARCHAR(10), p_Id_Programa VARCHAR(10), p_Id_Subprograma VARCHAR(5), p_Subprograma VARCHAR(100),
    p_Reto VARCHAR(500), p_Objetivo_Especifico VARCHAR(500), p_Modifico VARCHAR(3))
  INSERT INTO Vision_Estrategica_PA_Subprograma (Id_Gestion, Id_Programa, Id_Subprograma, Subprograma, Reto, Objetivo_Especifico, Modifico)
  VALUES (p_Id_Gestion, p_Id_Programa, p_Id_Subprograma, p_Subprograma, IFNULL(p_Reto, ''), p_Objetivo_Especifico, p_Modifico) //

DROP PROCEDURE IF EXISTS _Vision_Estrategica_PA_Subprograma_Modificar //
CREATE PROCEDURE _Vision_Estrategica_PA_Subprograma_Modificar(p_Id_Gestion VARCHAR(10), p_Id_Programa VARCHAR(10), p_Id_Subprograma VARCHAR(5), p_Subprograma VARCHAR(100),
    p_Reto VARCHAR(500), p_Objetivo_Especifico VARCHAR(500), p_Modifico VARCHAR(3))
  UPDATE Vision_Estrategica_PA_Subprograma SET Subprograma = p_Subprograma, Reto = IFNULL(p_Reto, ''), Objetivo_Especifico = p_Objetivo_Especifico, Modifico = p_Modifico
  WHERE Id_Gestion = p_Id_Gestion AND Id_Programa = p_Id_Programa AND Id_Subprograma = p_Id_Subprograma //

DROP PROCEDURE IF EXISTS _Vision_Estrategica_PA_Subprograma_Eliminar //
CREATE PROCEDURE _Vision_Estrategica_PA_Subprograma_Eliminar(p_Id_Gestion VARCHAR(10), p_Id_Programa VARCHAR(10), p_Id_Subprograma VARCHAR(5))
BEGIN
  IF EXISTS (SELECT 1 FROM Vision_Estrategica_PA_Linea WHERE Id_Gestion = p_Id_Gestion AND Id_Programa = p_Id_Programa AND Id_Subprograma = p_Id_Subprograma)
     OR EXISTS (SELECT 1 FROM Vision_Estrategica_PA_Reto WHERE Id_Gestion = p_Id_Gestion AND Id_Programa = p_Id_Programa AND Id_Subprograma = p_Id_Subprograma) THEN
    SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'El subprograma tiene líneas de acción o retos, no se puede eliminar';
  END IF;
  DELETE FROM Vision_Estrategica_PA_Subprograma WHERE Id_Gestion = p_Id_Gestion AND Id_Programa = p_Id_Programa AND Id_Subprograma = p_Id_Subprograma;
END //

-- ------------------------ PA lines of action (frmVision_Estrategica_PA_Programas, _Subprograma,
-- frmProyectos_PA_2010). The grids hide Id_Gestion, Id_Programa, Id_Subprograma and Modifico and show
-- the rest, so exactly these columns come back.
DROP PROCEDURE IF EXISTS _Vision_Estrategica_PA_Linea_Buscar_xIdPrograma_xIdSubprograma //
CREATE PROCEDURE _Vision_Estrategica_PA_Linea_Buscar_xIdPrograma_xIdSubprograma(p_Id_Gestion VARCHAR(10), p_Id_Programa VARCHAR(10), p_Id_Subprograma VARCHAR(5))
  SELECT Id_Gestion, Id_Programa, Id_Subprograma, Id_Linea_Estrategica, Linea_Estrategica, Modifico FROM Vision_Estrategica_PA_Linea
  WHERE Id_Gestion = p_Id_Gestion AND Id_Programa = p_Id_Programa AND Id_Subprograma = p_Id_Subprograma
  ORDER BY LENGTH(Id_Linea_Estrategica), Id_Linea_Estrategica //

-- The key is built by the form (subprogram key, a dot, the next number); the line takes the
-- program's function.
DROP PROCEDURE IF EXISTS _Vision_Estrategica_PA_Linea_Guardar //
CREATE PROCEDURE _Vision_Estrategica_PA_Linea_Guardar(p_Id_Gestion VARCHAR(10), p_Id_Programa VARCHAR(10), p_Id_Subprograma VARCHAR(5),
    p_Id_Linea_Estrategica VARCHAR(8), p_Linea_Estrategica VARCHAR(500), p_Modifico VARCHAR(3))
  INSERT INTO Vision_Estrategica_PA_Linea (Id_Gestion, Id_Programa, Id_Subprograma, Id_Linea_Estrategica, Linea_Estrategica, Id_Funcion, Modifico)
  VALUES (p_Id_Gestion, p_Id_Programa, p_Id_Subprograma, p_Id_Linea_Estrategica, p_Linea_Estrategica,
          (SELECT Id_Funcion FROM Vision_Estrategica_PA WHERE Id_Gestion = p_Id_Gestion AND Id_Programa = p_Id_Programa), p_Modifico) //

DROP PROCEDURE IF EXISTS _Vision_Estrategica_PA_Linea_Modificar //
CREATE PROCEDURE _Vision_Estrategica_PA_Linea_Modificar(p_Id_Gestion VARCHAR(10), p_Id_Programa VARCHAR(10), p_Id_Subprograma VARCHAR(5),
    p_Id_Linea_Estrategica VARCHAR(8), p_Linea_Estrategica VARCHAR(500), p_Modifico VARCHAR(3))
  UPDATE Vision_Estrategica_PA_Linea SET Linea_Estrategica = p_Linea_Estrategica, Modifico = p_Modifico
  WHERE Id_Gestion = p_Id_Gestion AND Id_Programa = p_Id_Programa AND Id_Subprograma = p_Id_Subprograma AND Id_Linea_Estrategica = p_Id_Linea_Estrategica //

-- A line a project is aligned to (Proyectos_PA_2010) is refused.
DROP PROCEDURE IF EXISTS _Vision_Estrategica_PA_Linea_Eliminar //
CREATE PROCEDURE _Vision_Estrategica_PA_Linea_Eliminar(p_Id_Gestion VARCHAR(10), p_Id_Programa VARCHAR(10), p_Id_Subprograma VARCHAR(5), p_Id_Linea_Estrategica VARCHAR(8))
BEGIN
  IF EXISTS (SELECT 1 FROM Proyectos_PA_2010 WHERE Id_Gestion = p_Id_Gestion AND Id_Linea_Estrategica = p_Id_Linea_Estrategica) THEN
    SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'La línea de acción está alineada a un proyecto, no se puede eliminar';
  END IF;
  DELETE FROM Vision_Estrategica_PA_Linea
  WHERE Id_Gestion = p_Id_Gestion AND Id_Programa = p_Id_Programa AND Id_Subprograma = p_Id_Subprograma AND Id_Linea_Estrategica = p_Id_Linea_Estrategica;
END //

-- ------------------------------------------------ PA challenges (frmVision_Estrategica_PA_Programas)
DROP PROCEDURE IF EXISTS _Vision_Estrategica_PA_Reto_Buscar_xIdPrograma_xIdSubprograma //
CREATE PROCEDURE _Vision_Estrategica_PA_Reto_Buscar_xIdPrograma_xIdSubprograma(p_Id_Gestion VARCHAR(10), p_Id_Programa VARCHAR(10), p_Id_Subprograma VARCHAR(5))
  SELECT Id_Gestion, Id_Programa, Id_Subprograma, Id_Reto, Reto, Modifico FROM Vision_Estrategica_PA_Reto
  WHERE Id_Gestion = p_Id_Gestion AND Id_Programa = p_Id_Programa AND Id_Subprograma = p_Id_Subprograma ORDER BY Id_Reto //

-- Id_Reto is numbered by the table; the text key the form sends with @Id_Reto ("1.1.2") is only shown
-- in its dialog.
DROP PROCEDURE IF EXISTS _Vision_Estrategica_PA_Reto_Guardar //
CREATE PROCEDURE _Vision_Estrategica_PA_Reto_Guardar(p_Id_Gestion VARCHAR(10), p_Id_Programa VARCHAR(10), p_Id_Subprograma VARCHAR(5),
    p_Id_Reto VARCHAR(10), p_Reto VARCHAR(500), p_Modifico VARCHAR(3))
  INSERT INTO Vision_Estrategica_PA_Reto (Id_Gestion, Id_Programa, Id_Subprograma, Reto, Id_Funcion, Modifico)
  VALUES (p_Id_Gestion, p_Id_Programa, p_Id_Subprograma, p_Reto,
          (SELECT Id_Funcion FROM Vision_Estrategica_PA WHERE Id_Gestion = p_Id_Gestion AND Id_Programa = p_Id_Programa), p_Modifico) //

DROP PROCEDURE IF EXISTS _Vision_Estrategica_PA_Reto_Modificar //
CREATE PROCEDURE _Vision_Estrategica_PA_Reto_Modificar(p_Id_Gestion VARCHAR(10), p_Id_Programa VARCHAR(10), p_Id_Subprograma VARCHAR(5),
    p_Id_Reto VARCHAR(10), p_Reto VARCHAR(500), p_Modifico VARCHAR(3))
  UPDATE Vision_Estrategica_PA_Reto SET Reto = p_Reto, Modifico = p_Modifico
  WHERE Id_Gestion = p_Id_Gestion AND Id_Programa = p_Id_Programa AND Id_Subprograma = p_Id_Subprograma AND Id_Reto = p_Id_Reto //

DROP PROCEDURE IF EXISTS _Vision_Estrategica_PA_Reto_Eliminar //
CREATE PROCEDURE _Vision_Estrategica_PA_Reto_Eliminar(p_Id_Gestion VARCHAR(10), p_Id_Programa VARCHAR(10), p_Id_Subprograma VARCHAR(5), p_Id_Reto VARCHAR(10))
  DELETE FROM Vision_Estrategica_PA_Reto
  WHERE Id_Gestion = p_Id_Gestion AND Id_Programa = p_Id_Programa AND Id_Subprograma = p_Id_Subprograma AND Id_Reto = p_Id_Reto //

-- --------------------------------- PDI attributes (frmVision_Estrategica_PDI, frmProyectos_PDI_2018_Objetivos)
DROP PROCEDURE IF EXISTS _Vision_Estrategica_PDI //
CREATE PROCEDURE _Vision_Estrategica_PDI()
  SELECT Id_Atributo, Num_Atributo, Atributo, Modifico FROM Vision_Estrategica_PDI ORDER BY Num_Atributo //

-- Num_Atributo is the key: a repeated number fails with the table's duplicate-key error.
DROP PROCEDURE IF EXISTS _Vision_Estrategica_PDI_Guardar //
CREATE PROCEDURE _Vision_Estrategica_PDI_Guardar(p_Id_Atributo VARCHAR(10), p_Num_Atributo VARCHAR(5), p_Atributo VARCHAR(200), p_Modifico VARCHAR(3))
  INSERT INTO Vision_Estrategica_PDI (Num_Atributo, Atributo, Modifico) VALUES (p_Num_Atributo, p_Atributo, p_Modifico) //

DROP PROCEDURE IF EXISTS _Vision_Estrategica_PDI_Modificar //
CREATE PROCEDURE _Vision_Estrategica_PDI_Modificar(p_Id_Atributo VARCHAR(10), p_Num_Atributo VARCHAR(5), p_Atributo VARCHAR(200), p_Modifico VARCHAR(3))
  UPDATE Vision_Estrategica_PDI SET Num_Atributo = p_Num_Atributo, Atributo = p_Atributo, Modifico = p_Modifico WHERE Id_Atributo = p_Id_Atributo //

-- An attribute with objectives or challenges is refused by their foreign keys.
DROP PROCEDURE IF EXISTS _Vision_Estrategica_PDI_Eliminar //
CREATE PROCEDURE _Vision_Estrategica_PDI_Eliminar(p_Id_Atributo VARCHAR(10))
  DELETE FROM Vision_Estrategica_PDI WHERE Id_Atributo = p_Id_Atributo //

-- ------------------- PDI objectives (frmVision_Estrategica_PDI_Objetivos, frmVision_Estrategica_PDI,
-- frmProyectos_PDI_2018_Objetivos: Id_Atributo, Id_Objetivo, Num_Objetivo, Objetivo, Modifico)
DROP PROCEDURE IF EXISTS _Vision_Estrategica_PDI_Objetivos_Buscar_xIdAtributo //
CREATE PROCEDURE _Vision_Estrategica_PDI_Objetivos_Buscar_xIdAtributo(p_Id_Atributo VARCHAR(10))
  SELECT Id_Atributo, Id_Objetivo, Num_Objetivo, Objetivo, Modifico FROM Vision_Estrategica_PDI_Objetivos
  WHERE Id_Atributo = p_Id_Atributo ORDER BY Num_Objetivo //

-- A new objective comes with @Id_Objetivo = 0: the table numbers it. Num_Objetivo is the key.
DROP PROCEDURE IF EXISTS _Vision_Estrategica_PDI_Objetivos_Guardar //
CREATE PROCEDURE _Vision_Estrategica_PDI_Objetivos_Guardar(p_Id_Atributo VARCHAR(10), p_Id_Objetivo VARCHAR(10), p_Num_Objetivo VARCHAR(8), p_Objetivo VARCHAR(500), p_Modifico VARCHAR(3))
  INSERT INTO Vision_Estrategica_PDI_Objetivos (Id_Atributo, Num_Objetivo, Objetivo, Modifico) VALUES (p_Id_Atributo, p_Num_Objetivo, p_Objetivo, p_Modifico) //

DROP PROCEDURE IF EXISTS _Vision_Estrategica_PDI_Objetivos_Modificar //
CREATE PROCEDURE _Vision_Estrategica_PDI_Objetivos_Modificar(p_Id_Atributo VARCHAR(10), p_Id_Objetivo VARCHAR(10), p_Num_Objetivo VARCHAR(8), p_Objetivo VARCHAR(500), p_Modifico VARCHAR(3))
  UPDATE Vision_Estrategica_PDI_Objetivos SET Num_Objetivo = p_Num_Objetivo, Objetivo = p_Objetivo, Modifico = p_Modifico
  WHERE Id_Atributo = p_Id_Atributo AND Id_Objetivo = p_Id_Objetivo //

-- An objective a project is aligned to is refused by FK_Proyectos_PDI_2018_Objetivos_Vision_Estrategica_PDI_Objetivos.
DROP PROCEDURE IF EXISTS _Vision_Estrategica_PDI_Objetivos_Eliminar //
CREATE PROCEDURE _Vision_Estrategica_PDI_Objetivos_Eliminar(p_Id_Atributo VARCHAR(10), p_Id_Objetivo VARCHAR(10))
  DELETE FROM Vision_Estrategica_PDI_Objetivos WHERE Id_Atributo = p_Id_Atributo AND Id_Objetivo = p_Id_Objetivo //

DELIMITER ;
