DELIMITER //
DROP PROCEDURE IF EXISTS _Cat_Funciones //
CREATE PROCEDURE _Cat_Funciones() SELECT Id_Funcion, Funcion, Modifico FROM Cat_Funciones ORDER BY Id_Funcion //
DROP PROCEDURE IF EXISTS _Cat_Funciones_Guardar //
CREATE PROCEDURE _Cat_Funciones_Guardar(p_Id_Funcion VARCHAR(10), p_Funcion VARCHAR(50), p_Modifico VARCHAR(3))
BEGIN
  IF EXISTS (SELECT 1 FROM Cat_Funciones WHERE Funcion = p_Funcion) THEN
    SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'La Función ya existe';
  END IF;
  INSERT INTO Cat_Funciones (Funcion, Modifico) VALUES (p_Funcion, p_Modifico);
END //
DROP PROCEDURE IF EXISTS _Cat_Funciones_Modificar //
CREATE PROCEDURE _Cat_Funciones_Modificar(p_Id_Funcion VARCHAR(10), p_Funcion VARCHAR(50), p_Modifico VARCHAR(3))
  UPDATE Cat_Funciones SET Funcion = p_Funcion, Modifico = p_Modifico WHERE Id_Funcion = p_Id_Funcion //
DROP PROCEDURE IF EXISTS _Cat_Funciones_Eliminar //
CREATE PROCEDURE _Cat_Funciones_Eliminar(p_Id_Funcion VARCHAR(10)) DELETE FROM Cat_Funciones WHERE Id_Funcion = p_Id_Funcion //
DROP PROCEDURE IF EXISTS _Cat_Politicas_Institucionales_Buscar_xIdFuncion //
CREATE PROCEDURE _Cat_Politicas_Institucionales_Buscar_xIdFuncion(p_Id_Funcion VARCHAR(10))
  SELECT Id_Funcion, Id_Politica, Num_Politica, Politica, Modifico FROM Cat_Politicas_Institucionales WHERE Id_Funcion = p_Id_Funcion ORDER BY Num_Politica //
DROP PROCEDURE IF EXISTS _Cat_Politicas_Institucionales_Guardar //
CREATE PROCEDURE _Cat_Politicas_Institucionales_Guardar(p_Id_Funcion VARCHAR(10), p_Id_Politica VARCHAR(10), p_Num_Politica VARCHAR(8), p_Politica VARCHAR(500), p_Modifico VARCHAR(3))
  INSERT INTO Cat_Politicas_Institucionales (Id_Funcion, Num_Politica, Politica, Modifico) VALUES (p_Id_Funcion, p_Num_Politica, p_Politica, p_Modifico) //
DROP PROCEDURE IF EXISTS _Cat_Politicas_Institucionales_Modificar //
CREATE PROCEDURE _Cat_Politicas_Institucionales_Modificar(p_Id_Funcion VARCHAR(10), p_Id_Politica VARCHAR(10), p_Num_Politica VARCHAR(8), p_Politica VARCHAR(500), p_Modifico VARCHAR(3))
  UPDATE Cat_Politicas_Institucionales SET Num_Politica = p_Num_Politica, Politica = p_Politica, Modifico = p_Modifico WHERE Id_Funcion = p_Id_Funcion AND Id_Politica = p_Id_Politica //
DROP PROCEDURE IF EXISTS _Cat_Politicas_Institucionales_Eliminar //
CREATE PROCEDURE _Cat_Politicas_Institucionales_Eliminar(p_Id_Funcion VARCHAR(10), p_Id_Politica VARCHAR(10))
  DELETE FROM Cat_Politicas_Institucionales WHERE Id_Funcion = p_Id_Funcion AND Id_Politica = p_Id_Politica //
DROP PROCEDURE IF EXISTS _Cat_Subdependencias_Buscar_xIdDependencia //
CREATE PROCEDURE _Cat_Subdependencias_Buscar_xIdDependencia(p_Id_Dependencia VARCHAR(10))
  SELECT * FROM Cat_Subdependencias WHERE p_Id_Dependencia = '0' OR Id_Dependencia = p_Id_Dependencia ORDER BY Num_Subdependencia //
DROP PROCEDURE IF EXISTS _Cat_Subdependencias_Guardar //
CREATE PROCEDURE _Cat_Subdependencias_Guardar(p_Id_Dependencia INT, p_Id_Subdependencia INT, p_Num_Subdependencia VARCHAR(5), p_Subdependencia VARCHAR(100), p_Titular VARCHAR(100), p_Titular_Cargo VARCHAR(100), p_Titular_Correo VARCHAR(50), p_Administrador VARCHAR(100), p_Administrador_Cargo VARCHAR(100), p_Administrador_Correo VARCHAR(50), p_Telefonos VARCHAR(50), p_Num_Cuenta VARCHAR(5), p_Modifico VARCHAR(3))
  INSERT INTO Cat_Subdependencias (Id_Dependencia, Num_Subdependencia, Subdependencia, Titular, Titular_Cargo, Titular_Correo, Administrador, Administrador_Cargo, Administrador_Correo, Telefonos, Num_Cuenta, Modifico)
  VALUES (p_Id_Dependencia, p_Num_Subdependencia, p_Subdependencia, p_Titular, p_Titular_Cargo, p_Titular_Correo, p_Administrador, p_Administrador_Cargo, p_Administrador_Correo, p_Telefonos, p_Num_Cuenta, p_Modifico) //
DROP PROCEDURE IF EXISTS _Cat_Subdependencias_Modificar //
CREATE PROCEDURE _Cat_Subdependencias_Modificar(p_Id_Dependencia INT, p_Id_Subdependencia INT, p_Num_Subdependencia VARCHAR(5), p_Subdependencia VARCHAR(100), p_Titular VARCHAR(100), p_Titular_Cargo VARCHAR(100), p_Titular_Correo VARCHAR(50), p_Administrador VARCHAR(100), p_Administrador_Cargo VARCHAR(100), p_Administrador_Correo VARCHAR(50), p_Telefonos VARCHAR(50), p_Num_Cuenta VARCHAR(5), p_Modifico VARCHAR(3))
  UPDATE Cat_Subdependencias SET Num_Subdependencia = p_Num_Subdependencia, Subdependencia = p_Subdependencia, Titular = p_Titular, Titular_Cargo = p_Titular_Cargo, Titular_Correo = p_Titular_Correo, Administrador = p_Administrador, Administrador_Cargo = p_Administrador_Cargo, Administrador_Correo = p_Administrador_Correo, Telefonos = p_Telefonos, Num_Cuenta = p_Num_Cuenta, Modifico = p_Modifico
  WHERE Id_Dependencia = p_Id_Dependencia AND Id_Subdependencia = p_Id_Subdependencia //
DROP PROCEDURE IF EXISTS _Cat_Subdependencias_Eliminar //
CREATE PROCEDURE _Cat_Subdependencias_Eliminar(p_Id_Dependencia INT, p_Id_Subdependencia INT)
  DELETE FROM Cat_Subdependencias WHERE Id_Dependencia = p_Id_Dependencia AND Id_Subdependencia = p_Id_Subdependencia //
DROP PROCEDURE IF EXISTS _Vision_Estrategica_PDI_Retos_Buscar_xIdAtributo //
CREATE PROCEDURE _Vision_Estrategica_PDI_Retos_Buscar_xIdAtributo(p_Id_Atributo VARCHAR(10))
  SELECT Id_Atributo, Id_Reto, Num_Reto, Reto, Modifico FROM Vision_Estrategica_PDI_Retos WHERE Id_Atributo = p_Id_Atributo ORDER BY Num_Reto //
DROP PROCEDURE IF EXISTS _Vision_Estrategica_PDI_Retos_Guardar //
CREATE PROCEDURE _Vision_Estrategica_PDI_Retos_Guardar(p_Id_Atributo INT, p_Id_Reto INT, p_Num_Reto INT, p_Reto VARCHAR(700), p_Modifico VARCHAR(3))
  INSERT INTO Vision_Estrategica_PDI_Retos (Id_Atributo, Num_Reto, Reto, Modifico) VALUES (p_Id_Atributo, p_Num_Reto, p_Reto, p_Modifico) //
DROP PROCEDURE IF EXISTS _Vision_Estrategica_PDI_Retos_Modificar //
CREATE PROCEDURE _Vision_Estrategica_PDI_Retos_Modificar(p_Id_Atributo INT, p_Id_Reto INT, p_Num_Reto INT, p_Reto VARCHAR(700), p_Modifico VARCHAR(3))
  UPDATE Vision_Estrategica_PDI_Retos SET Num_Reto = p_Num_Reto, Reto = p_Reto, Modifico = p_Modifico WHERE Id_Atributo = p_Id_Atributo AND Id_Reto = p_Id_Reto //
DROP PROCEDURE IF EXISTS _Vision_Estrategica_PDI_Retos_Eliminar //
CREATE PROCEDURE _Vision_Estrategica_PDI_Retos_Eliminar(p_Id_Atributo INT, p_Id_Reto INT)
  DELETE FROM Vision_Estrategica_PDI_Retos WHERE Id_Atributo = p_Id_Atributo AND Id_Reto = p_Id_Reto //
DELIMITER ;
