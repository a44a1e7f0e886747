-- EVNOBEX database, MariaDB dialect: the stored procedures of group A (start, access, users,
-- settings, help, mail, backup), each named as the program calls it, one p_<Name> parameter for
-- each @Name its callers pass, result columns named as the callers read them.
SET NAMES utf8mb4;
DELIMITER //

-- A date the forms send as text, kept the way the tables hold dates (dd/mm/yyyy): NorveLor.Controles
-- sends a date mask as 'yyyyMMdd', and a .NET Date parameter arrives as 'yyyy-mm-dd hh:mm:ss'.
-- Any other text is kept as given.
DROP FUNCTION IF EXISTS _Fecha_Texto //
CREATE FUNCTION _Fecha_Texto(p_Fecha VARCHAR(30)) RETURNS VARCHAR(30) DETERMINISTIC
RETURN CASE
    WHEN p_Fecha REGEXP '^[0-9]{8}$' THEN DATE_FORMAT(STR_TO_DATE(p_Fecha, '%Y%m%d'), '%d/%m/%Y')
    WHEN p_Fecha REGEXP '^[0-9]{4}-[0-9]{2}-[0-9]{2}' THEN DATE_FORMAT(LEFT(p_Fecha, 10), '%d/%m/%Y')
    ELSE p_Fecha
END //

-- ---------------------------------------------------------------------------------------------
-- Configuraciones (mdlFunciones: VERSION, MENSAJE_BARRA_ESTADO, _Configuraciones__Obtener and
-- _Configuraciones__Guardar; frmConfiguraciones: the CORREO* rows)
-- ---------------------------------------------------------------------------------------------
DROP PROCEDURE IF EXISTS _Configuraciones_Buscar //
CREATE PROCEDURE _Configuraciones_Buscar(p_Configurar VARCHAR(20))
    SELECT Configurar, Valor, Fecha_Cambio, Valor_Anterior, Fecha_Anterior, Modifico
    FROM Configuraciones WHERE Configurar = p_Configurar //

-- @Fecha_Anterior comes as a Date from mdlFunciones and as dd/mm/yyyy text from frmConfiguraciones.
DROP PROCEDURE IF EXISTS _Configuraciones_Modificar //
CREATE PROCEDURE _Configuraciones_Modificar(p_Configurar VARCHAR(20), p_Valor VARCHAR(200),
    p_Fecha_Cambio VARCHAR(30), p_Valor_Anterior VARCHAR(200), p_Fecha_Anterior VARCHAR(30), p_Modifico VARCHAR(3))
    UPDATE Configuraciones
    SET Valor = p_Valor, Fecha_Cambio = _Fecha_Texto(p_Fecha_Cambio), Valor_Anterior = p_Valor_Anterior,
        Fecha_Anterior = _Fecha_Texto(p_Fecha_Anterior), Modifico = p_Modifico
    WHERE Configurar = p_Configurar //

-- ---------------------------------------------------------------------------------------------
-- Empresa and Cat_Sucursales (frmSplash start, frmAcceso_Sucursales)
-- ---------------------------------------------------------------------------------------------
DROP PROCEDURE IF EXISTS _Empresa //
CREATE PROCEDURE _Empresa()
    SELECT Representante, Nombre_Comercial, Nombre_Fiscal, RFC, Domicilio, Colonia, Ciudad, Estado, CP,
           Eslogan, Logo, Direccion_IP, Fecha_Instalacion, Fecha_Caducidad, Licencia
    FROM vsEmpresa //

-- Stores what the reactivation writes (the expiry and the licence field), for the one company row.
DROP PROCEDURE IF EXISTS _Empresa_Modificar_Licencia //
CREATE PROCEDURE _Empresa_Modificar_Licencia(p_Fecha_Caducidad VARCHAR(100), p_Licencia VARCHAR(100))
    UPDATE Empresa SET Fecha_Caducidad = p_Fecha_Caducidad, Licencia = p_Licencia //

DROP PROCEDURE IF EXISTS _Cat_Sucursales //
CREATE PROCEDURE _Cat_Sucursales()
    SELECT Id_Sucursal, Sucursal, Representante, RFC, Domicilio, Colonia, Ciudad, Estado, CP, Eslogan, Logo,
           Direccion_IP, Activo, Modifico
    FROM vsCat_Sucursales ORDER BY Id_Sucursal //

-- The current branch: the active one (mdlFunciones reads the first row).
DROP PROCEDURE IF EXISTS _Cat_Sucursales_Actual //
CREATE PROCEDURE _Cat_Sucursales_Actual()
    SELECT Id_Sucursal, Sucursal, Representante, RFC, Domicilio, Colonia, Ciudad, Estado, CP, Eslogan, Logo,
           Direccion_IP, Activo, Modifico
    FROM vsCat_Sucursales WHERE Activo = 1 ORDER BY Id_Sucursal //

-- ---------------------------------------------------------------------------------------------
-- Cat_Usuarios and Cat_Tipos_Usuarios (frmAcceso, frmPassword_Cambiar, frmCat_Usuarios, frmProyectos)
-- Pass holds what the program gives: JaltaRix.Funciones._Encriptar_Texto(password, nick).
-- frmCat_Usuarios reads the rows by position too: column 7 is Nick, column 8 is Pass.
-- ---------------------------------------------------------------------------------------------
DROP PROCEDURE IF EXISTS _Cat_Tipos_Usuarios //
CREATE PROCEDURE _Cat_Tipos_Usuarios()
    SELECT Id_Tipo_Usuario, Tipo_Usuario, Descripcion, Modifico FROM vsCat_Tipos_Usuarios ORDER BY Id_Tipo_Usuario //

-- frmCat_Usuarios lists and edits the users with this one. Its cmdDependencias gives a user the
-- Id_Subdependencia chosen from _Cat_SubDependencias: Dependencia names that subdependencia (the
-- dependencia of that id only where no subdependencia has it), so the combo shows it again.
DROP PROCEDURE IF EXISTS _Cat_Usuarios //
CREATE PROCEDURE _Cat_Usuarios()
    SELECT u.Id_Usuario, u.Clave_Usuario, u.Nombre, u.Paterno, u.Materno, u.Iniciales, u.Tipo_Usuario, u.Nick, u.Pass,
           u.Id_Dependencia, IFNULL(s.Subdependencia, u.Dependencia) AS Dependencia, u.Fecha_Ingreso, u.Fecha_Baja,
           u.Estatus, u.Foto, u.Modifico
    FROM vsCat_Usuarios u LEFT JOIN Cat_Subdependencias s ON s.Id_Subdependencia = u.Id_Dependencia
    ORDER BY u.Id_Usuario //

DROP PROCEDURE IF EXISTS _Cat_Usuarios_Buscar //
CREATE PROCEDURE _Cat_Usuarios_Buscar(p_Id_Usuario VARCHAR(3))
    SELECT Id_Usuario, Clave_Usuario, Nombre, Paterno, Materno, Iniciales, Tipo_Usuario, Nick, Pass, Id_Dependencia,
           Dependencia, Fecha_Ingreso, Fecha_Baja, Estatus, Foto, Modifico
    FROM vsCat_Usuarios WHERE p_Id_Usuario IS NULL OR Id_Usuario = p_Id_Usuario ORDER BY Id_Usuario //

DROP PROCEDURE IF EXISTS _Cat_Usuarios_Buscar_xTipoUsuario //
CREATE PROCEDURE _Cat_Usuarios_Buscar_xTipoUsuario(p_Tipo_Usuario VARCHAR(50))
    SELECT Id_Usuario, Clave_Usuario, Nombre, Paterno, Materno, Iniciales, Tipo_Usuario, Nick, Pass, Id_Dependencia,
           Dependencia, Fecha_Ingreso, Fecha_Baja, Estatus, Foto, Modifico
    FROM vsCat_Usuarios WHERE Tipo_Usuario = p_Tipo_Usuario ORDER BY Nick //

-- The login: the user with this nick, with its type, dependencia and status.
DROP PROCEDURE IF EXISTS _Cat_Usuarios_Acceso_xNick //
CREATE PROCEDURE _Cat_Usuarios_Acceso_xNick(p_Nick VARCHAR(20))
    SELECT Id_Usuario, Clave_Usuario, Nombre, Paterno, Materno, Iniciales, Tipo_Usuario, Nick, Pass, Id_Dependencia,
           Dependencia, Fecha_Ingreso, Fecha_Baja, Estatus, Foto, Modifico
    FROM vsCat_Usuarios WHERE Nick = p_Nick //

DROP PROCEDURE IF EXISTS _Cat_Usuarios_FolioSiguiente //
CREATE PROCEDURE _Cat_Usuarios_FolioSiguiente()
    SELECT IFNULL(MAX(CAST(Id_Usuario AS UNSIGNED)), 0) + 1 AS Folio_Siguiente FROM Cat_Usuarios //

DROP PROCEDURE IF EXISTS _Cat_Usuarios_Guardar //
CREATE PROCEDURE _Cat_Usuarios_Guardar(p_Id_Usuario VARCHAR(3), p_Clave_Usuario VARCHAR(30), p_Nombre VARCHAR(30),
    p_Paterno VARCHAR(20), p_Materno VARCHAR(20), p_Iniciales VARCHAR(30), p_Tipo_Usuario VARCHAR(50), p_Nick VARCHAR(20),
    p_Pass VARCHAR(100), p_Id_Dependencia VARCHAR(20), p_Fecha_Ingreso VARCHAR(30), p_Fecha_Baja VARCHAR(30),
    p_Estatus VARCHAR(15), p_Foto LONGBLOB, p_Modifico VARCHAR(3))
    INSERT INTO Cat_Usuarios (Id_Usuario, Clave_Usuario, Nombre, Paterno, Materno, Iniciales, Tipo_Usuario, Nick, Pass,
                              Id_Dependencia, Fecha_Ingreso, Fecha_Baja, Estatus, Foto, Modifico)
    VALUES (p_Id_Usuario, p_Clave_Usuario, p_Nombre, p_Paterno, p_Materno, p_Iniciales, p_Tipo_Usuario, p_Nick, p_Pass,
            p_Id_Dependencia, _Fecha_Texto(p_Fecha_Ingreso), _Fecha_Texto(NULLIF(p_Fecha_Baja, '')), p_Estatus, p_Foto,
            p_Modifico) //

DROP PROCEDURE IF EXISTS _Cat_Usuarios_Modificar //
CREATE PROCEDURE _Cat_Usuarios_Modificar(p_Id_Usuario VARCHAR(3), p_Clave_Usuario VARCHAR(30), p_Nombre VARCHAR(30),
    p_Paterno VARCHAR(20), p_Materno VARCHAR(20), p_Iniciales VARCHAR(30), p_Tipo_Usuario VARCHAR(50), p_Nick VARCHAR(20),
    p_Pass VARCHAR(100), p_Id_Dependencia VARCHAR(20), p_Fecha_Ingreso VARCHAR(30), p_Fecha_Baja VARCHAR(30),
    p_Estatus VARCHAR(15), p_Foto LONGBLOB, p_Modifico VARCHAR(3))
    UPDATE Cat_Usuarios
    SET Clave_Usuario = p_Clave_Usuario, Nombre = p_Nombre, Paterno = p_Paterno, Materno = p_Materno,
        Iniciales = p_Iniciales, Tipo_Usuario = p_Tipo_Usuario, Nick = p_Nick, Pass = p_Pass,
        Id_Dependencia = p_Id_Dependencia, Fecha_Ingreso = _Fecha_Texto(p_Fecha_Ingreso),
        Fecha_Baja = _Fecha_Texto(NULLIF(p_Fecha_Baja, '')), Estatus = p_Estatus, Foto = p_Foto, Modifico = p_Modifico
    WHERE Id_Usuario = p_Id_Usuario //

DROP PROCEDURE IF EXISTS _Cat_Usuarios_Eliminar //
CREATE PROCEDURE _Cat_Usuarios_Eliminar(p_Id_Usuario VARCHAR(3))
    DELETE FROM Cat_Usuarios WHERE Id_Usuario = p_Id_Usuario //

-- frmPassword_Cambiar: stores the nick and the (already encrypted) password of the user.
DROP PROCEDURE IF EXISTS _Cat_Usuarios_Cambiar_Password //
CREATE PROCEDURE _Cat_Usuarios_Cambiar_Password(p_Id_Usuario VARCHAR(3), p_Nick VARCHAR(20), p_Pass VARCHAR(100))
    UPDATE Cat_Usuarios SET Nick = p_Nick, Pass = p_Pass WHERE Id_Usuario = p_Id_Usuario //

-- ---------------------------------------------------------------------------------------------
-- Ayuda (frmAyuda, frmAyuda_Ind). The grids show column 0 of topics and subtopics; the
-- descriptions hide column 0 (Id_Ayuda) and show column 1.
-- ---------------------------------------------------------------------------------------------
DROP PROCEDURE IF EXISTS _Ayuda_Temas //
CREATE PROCEDURE _Ayuda_Temas()
    SELECT DISTINCT Tema FROM vsAyuda ORDER BY Tema //

DROP PROCEDURE IF EXISTS _Ayuda_Subtemas //
CREATE PROCEDURE _Ayuda_Subtemas()
    SELECT DISTINCT Subtema FROM vsAyuda ORDER BY Subtema //

DROP PROCEDURE IF EXISTS _Ayuda_Subtemas_xTema //
CREATE PROCEDURE _Ayuda_Subtemas_xTema(p_Tema VARCHAR(100))
    SELECT DISTINCT Subtema FROM vsAyuda WHERE Tema = p_Tema ORDER BY Subtema //

DROP PROCEDURE IF EXISTS _Ayuda_Descripciones_xSubtema_xTema //
CREATE PROCEDURE _Ayuda_Descripciones_xSubtema_xTema(p_Tema VARCHAR(100), p_Subtema VARCHAR(100))
    SELECT Id_Ayuda, Descripcion FROM vsAyuda WHERE Tema = p_Tema AND Subtema = p_Subtema ORDER BY Id_Ayuda //

-- A new topic comes with @Id_Ayuda = -1; the table numbers it.
DROP PROCEDURE IF EXISTS _Ayuda_Guardar //
CREATE PROCEDURE _Ayuda_Guardar(p_Id_Ayuda INT, p_Tema VARCHAR(100), p_Subtema VARCHAR(100), p_Descripcion VARCHAR(1000))
    INSERT INTO Ayuda (Tema, Subtema, Descripcion) VALUES (p_Tema, p_Subtema, p_Descripcion) //

DROP PROCEDURE IF EXISTS _Ayuda_Modificar //
CREATE PROCEDURE _Ayuda_Modificar(p_Id_Ayuda INT, p_Tema VARCHAR(100), p_Subtema VARCHAR(100), p_Descripcion VARCHAR(1000))
    UPDATE Ayuda SET Tema = p_Tema, Subtema = p_Subtema, Descripcion = p_Descripcion WHERE Id_Ayuda = p_Id_Ayuda //

DROP PROCEDURE IF EXISTS _Ayuda_Eliminar //
CREATE PROCEDURE _Ayuda_Eliminar(p_Id_Ayuda INT)
    DELETE FROM Ayuda WHERE Id_Ayuda = p_Id_Ayuda //

-- ---------------------------------------------------------------------------------------------
-- Correos, CorreosAsuntos and their detail (frmAsuntos_Correos, frmCorreo). New records come with
-- id 0; the tables number them.
-- ---------------------------------------------------------------------------------------------
DROP PROCEDURE IF EXISTS _Correos //
CREATE PROCEDURE _Correos()
    SELECT Id_Correo, Correo FROM Correos ORDER BY Correo //

DROP PROCEDURE IF EXISTS _Correos_Buscar_xCorreo //
CREATE PROCEDURE _Correos_Buscar_xCorreo(p_Correo VARCHAR(100))
    SELECT Id_Correo, Correo FROM Correos WHERE Correo = p_Correo ORDER BY Id_Correo //

DROP PROCEDURE IF EXISTS _Correos_Guardar //
CREATE PROCEDURE _Correos_Guardar(p_Id_Correo INT, p_Correo VARCHAR(100))
    INSERT INTO Correos (Correo) VALUES (p_Correo) //

-- Column 0 is the id (hidden by frmAsuntos_Correos), column 1 the subject.
DROP PROCEDURE IF EXISTS _CorreosAsuntos //
CREATE PROCEDURE _CorreosAsuntos()
    SELECT Id_Asunto, Asunto FROM CorreosAsuntos ORDER BY Asunto //

DROP PROCEDURE IF EXISTS _CorreosAsuntos_Guardar //
CREATE PROCEDURE _CorreosAsuntos_Guardar(p_Id_Asunto INT, p_Asunto VARCHAR(200))
    INSERT INTO CorreosAsuntos (Asunto) VALUES (p_Asunto) //

DROP PROCEDURE IF EXISTS _CorreosAsuntos_Modificar //
CREATE PROCEDURE _CorreosAsuntos_Modificar(p_Id_Asunto INT, p_Asunto VARCHAR(200))
    UPDATE CorreosAsuntos SET Asunto = p_Asunto WHERE Id_Asunto = p_Id_Asunto //

-- A subject goes with its detail lines (the addresses themselves stay in Correos).
DROP PROCEDURE IF EXISTS _CorreosAsuntos_Eliminar //
CREATE PROCEDURE _CorreosAsuntos_Eliminar(p_Id_Asunto INT)
BEGIN
    DELETE FROM CorreosAsuntos_Detalle WHERE Id_Asunto = p_Id_Asunto;
    DELETE FROM CorreosAsuntos WHERE Id_Asunto = p_Id_Asunto;
END //

-- Columns 0-2 are hidden by frmAsuntos_Correos, column 3 (Correo) is shown.
DROP PROCEDURE IF EXISTS _CorreosAsuntos_Detalle_Buscar_xIdAsunto //
CREATE PROCEDURE _CorreosAsuntos_Detalle_Buscar_xIdAsunto(p_Id_Asunto INT)
    SELECT d.Id_Asunto, d.Id_Correo, a.Asunto, c.Correo
    FROM CorreosAsuntos_Detalle d
    JOIN CorreosAsuntos a ON a.Id_Asunto = d.Id_Asunto
    JOIN Correos c ON c.Id_Correo = d.Id_Correo
    WHERE d.Id_Asunto = p_Id_Asunto ORDER BY c.Correo //

DROP PROCEDURE IF EXISTS _CorreosAsuntos_Detalle_Guardar //
CREATE PROCEDURE _CorreosAsuntos_Detalle_Guardar(p_Id_Asunto INT, p_Id_Correo INT)
    INSERT INTO CorreosAsuntos_Detalle (Id_Asunto, Id_Correo) VALUES (p_Id_Asunto, p_Id_Correo) //

DROP PROCEDURE IF EXISTS _CorreosAsuntos_Detalle_Eliminar //
CREATE PROCEDURE _CorreosAsuntos_Detalle_Eliminar(p_Id_Asunto INT, p_Id_Correo INT)
    DELETE FROM CorreosAsuntos_Detalle WHERE Id_Asunto = p_Id_Asunto AND Id_Correo = p_Id_Correo //

-- ---------------------------------------------------------------------------------------------
-- __Respaldar_Base_Datos (mdiPrincipal, Herramientas > Respaldar): writes every row of every table
-- of @Base_Datos into the one file @Path names, as INSERT statements that load back with the
-- mariadb client. The server writes the file itself (SELECT ... INTO OUTFILE), so the folder must
-- exist and the file must not (MariaDB's own errors say so). The program builds a Windows path;
-- its backslashes become slashes, which MariaDB takes on every system. INTO OUTFILE takes the file
-- name only as a literal, hence the one prepared statement: the path goes in through QUOTE(), the
-- table and column names from information_schema as quoted identifiers.
-- ---------------------------------------------------------------------------------------------
DROP PROCEDURE IF EXISTS __Respaldar_Base_Datos //
CREATE PROCEDURE __Respaldar_Base_Datos(p_Base_Datos VARCHAR(64), p_Path VARCHAR(1000))
BEGIN
    DECLARE v_Base VARCHAR(64) DEFAULT IFNULL(NULLIF(TRIM(p_Base_Datos), ''), DATABASE());
    DECLARE v_Archivo VARCHAR(1000) DEFAULT REPLACE(TRIM(p_Path), '\\', '/');
    DECLARE v_Tabla VARCHAR(64);
    DECLARE v_Columnas LONGTEXT;
    DECLARE v_Valores LONGTEXT;
    DECLARE v_Orden INT DEFAULT 1;
    DECLARE v_Fin INT DEFAULT 0;
    DECLARE cTablas CURSOR FOR
        SELECT TABLE_NAME FROM information_schema.TABLES
        WHERE TABLE_SCHEMA = v_Base AND TABLE_TYPE = 'BASE TABLE' ORDER BY TABLE_NAME;
    DECLARE CONTINUE HANDLER FOR NOT FOUND SET v_Fin = 1;
    -- MariaDB reports a folder it cannot write to (one that does not exist, for one) as error 1290.
    DECLARE EXIT HANDLER FOR 1290
    BEGIN
        SET @__Respaldo = NULL;
        SET v_Columnas = CONCAT('No existe la carpeta del respaldo, o el servidor no puede escribir en ella: ', v_Archivo);
        RESIGNAL SET MESSAGE_TEXT = v_Columnas;
    END;

    IF v_Archivo IS NULL OR v_Archivo = '' THEN
        SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'Falta especificar el archivo del respaldo';
    END IF;
    IF NOT EXISTS (SELECT 1 FROM information_schema.SCHEMATA WHERE SCHEMA_NAME = v_Base) THEN
        SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'No existe la base de datos a respaldar';
    END IF;

    SET @__Respaldo = CONCAT(
        'SELECT ', QUOTE(CONCAT('-- Respaldo de la base de datos ', v_Base, ' ', DATE_FORMAT(NOW(), '%d/%m/%Y %H:%i'))), ' AS Linea, 0 AS Orden',
        ' UNION ALL SELECT ''SET NAMES utf8mb4;'', 0',
        ' UNION ALL SELECT ''SET FOREIGN_KEY_CHECKS = 0;'', 0');

    OPEN cTablas;
    Tablas: LOOP
        FETCH cTablas INTO v_Tabla;
        IF v_Fin = 1 THEN LEAVE Tablas; END IF;

        SELECT GROUP_CONCAT(CONCAT('`', REPLACE(COLUMN_NAME, '`', '``'), '`') ORDER BY ORDINAL_POSITION SEPARATOR ', '),
               GROUP_CONCAT(IF(DATA_TYPE IN ('tinyblob', 'blob', 'mediumblob', 'longblob', 'binary', 'varbinary'),
                               CONCAT('IF(LENGTH(`', REPLACE(COLUMN_NAME, '`', '``'), '`) > 0, CONCAT(''0x'', HEX(`',
                                      REPLACE(COLUMN_NAME, '`', '``'), '`)), QUOTE(`', REPLACE(COLUMN_NAME, '`', '``'), '`))'),
                               CONCAT('QUOTE(`', REPLACE(COLUMN_NAME, '`', '``'), '`)'))
                            ORDER BY ORDINAL_POSITION SEPARATOR ', ')
        INTO v_Columnas, v_Valores
        FROM information_schema.COLUMNS WHERE TABLE_SCHEMA = v_Base AND TABLE_NAME = v_Tabla;

        SET @__Respaldo = CONCAT(@__Respaldo,
            ' UNION ALL SELECT CONCAT(',
            QUOTE(CONCAT('INSERT INTO `', REPLACE(v_Tabla, '`', '``'), '` (', v_Columnas, ') VALUES (')),
            ', CONCAT_WS('', '', ', v_Valores, '), '');''), ', v_Orden,
            ' FROM `', REPLACE(v_Base, '`', '``'), '`.`', REPLACE(v_Tabla, '`', '``'), '`');
        SET v_Orden = v_Orden + 1;
    END LOOP;
    CLOSE cTablas;

    SET @__Respaldo = CONCAT('SELECT Linea FROM (', @__Respaldo,
        ' UNION ALL SELECT ''SET FOREIGN_KEY_CHECKS = 1;'', ', v_Orden, ') r ORDER BY Orden',
        ' INTO OUTFILE ', QUOTE(v_Archivo), ' CHARACTER SET utf8mb4 FIELDS ESCAPED BY '''' LINES TERMINATED BY ''\\n''');
    PREPARE sRespaldo FROM @__Respaldo;
    EXECUTE sRespaldo;
    DEALLOCATE PREPARE sRespaldo;
    SET @__Respaldo = NULL;
END //

DELIMITER ;
