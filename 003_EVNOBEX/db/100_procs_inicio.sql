-- EVNOBEX database, MariaDB dialect: the stored procedures of the start and the login
-- (mdlFunciones._Configuraciones__Iniciales, frmAcceso, frmAcceso_Sucursales, mdiPrincipal's first
-- choice of a dependencia and its cycle menu). Parameters p_<Name> take the callers' @<Name>;
-- columns as the callers read them.
SET NAMES utf8mb4;

DELIMITER $$

-- One setting of Configuraciones (VERSION, MENSAJE_BARRA_ESTADO, VAL_..., ...): Valor, Valor_Anterior, Fecha_Anterior.
DROP PROCEDURE IF EXISTS `_Configuraciones_Buscar`$$
CREATE PROCEDURE `_Configuraciones_Buscar`(IN p_Configurar VARCHAR(20))
BEGIN
    SELECT Configurar, Valor, Fecha_Cambio, Valor_Anterior, Fecha_Anterior, Modifico
      FROM Configuraciones
     WHERE Configurar = p_Configurar;
END$$

-- The company (_Configurar_Empresa reads the first row).
DROP PROCEDURE IF EXISTS `_Empresa`$$
CREATE PROCEDURE `_Empresa`()
BEGIN
    SELECT Representante, Nombre_Comercial, Nombre_Fiscal, RFC, Domicilio, Colonia, Ciudad, Estado, CP, Eslogan,
           Logo, Direccion_IP, Fecha_Instalacion, Fecha_Caducidad, Licencia
      FROM Empresa;
END$$

-- The current branch: the active one (_Configurar_Sucursal reads the first row).
DROP PROCEDURE IF EXISTS `_Cat_Sucursales_Actual`$$
CREATE PROCEDURE `_Cat_Sucursales_Actual`()
BEGIN
    SELECT Id_Sucursal, Sucursal, Representante, RFC, Domicilio, Colonia, Ciudad, Estado, CP, Eslogan,
           Logo, Direccion_IP, Activo, Modifico
      FROM Cat_Sucursales
     WHERE Activo = 1
     ORDER BY Id_Sucursal
     LIMIT 1;
END$$

-- Every branch (frmAcceso_Sucursales).
DROP PROCEDURE IF EXISTS `_Cat_Sucursales`$$
CREATE PROCEDURE `_Cat_Sucursales`()
BEGIN
    SELECT Id_Sucursal, Sucursal, Representante, RFC, Domicilio, Colonia, Ciudad, Estado, CP, Eslogan,
           Logo, Direccion_IP, Activo, Modifico
      FROM Cat_Sucursales
     ORDER BY Sucursal;
END$$

-- The account of a nick (frmAcceso, frmPassword_Cambiar): Pass as stored, plain or encrypted.
DROP PROCEDURE IF EXISTS `_Cat_Usuarios_Acceso_xNick`$$
CREATE PROCEDURE `_Cat_Usuarios_Acceso_xNick`(IN p_Nick VARCHAR(20))
BEGIN
    SELECT Id_Usuario, Clave_Usuario, Nombre, Paterno, Materno, Iniciales, Tipo_Usuario, Nick, Pass,
           Id_Dependencia, Estatus
      FROM Cat_Usuarios
     WHERE Nick = p_Nick;
END$$

-- The dependencias (first choice of a dependencia, mnuCambiar_Dependencia and the catalog forms).
DROP PROCEDURE IF EXISTS `_Cat_Dependencias`$$
CREATE PROCEDURE `_Cat_Dependencias`()
BEGIN
    SELECT d.Id_DES_EDU, e.Num_DES_EDU, e.DES_EDU, d.Id_Dependencia, d.Num_Dependencia, d.Dependencia,
           d.Titular, d.Titular_Cargo, d.Titular_Correo, d.Administrador, d.Administrador_Cargo,
           d.Administrador_Correo, d.Telefonos, d.Num_Cuenta, d.Modifico
      FROM Cat_Dependencias d
      LEFT JOIN Cat_DES_EDU e ON e.Id_DES_EDU = d.Id_DES_EDU
     ORDER BY d.Num_Dependencia;
END$$

-- The cycles that have projects (mnuCiclo, tsCiclo): a project's cycle is the year of its Fecha_Inicial.
DROP PROCEDURE IF EXISTS `_Proyectos_Ciclos`$$
CREATE PROCEDURE `_Proyectos_Ciclos`()
BEGIN
    SELECT DISTINCT YEAR(Fecha_Inicial) AS Ciclo
      FROM Proyectos
     ORDER BY Ciclo DESC;
END$$

DELIMITER ;
