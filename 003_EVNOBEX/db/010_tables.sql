-- EVNOBEX database, MariaDB dialect: the tables the typed datasets declare
-- (poa_telrelin*.Designer.vb). Columns, types, lengths, nulls and keys as the
-- datasets give them; tables whose DataTable class is missing take their columns
-- from the views, relations and forms that name them. Loaded with lower_case_table_names=1.
SET NAMES utf8mb4;
SET FOREIGN_KEY_CHECKS = 0;

CREATE TABLE `Ayuda` (
    `Id_Ayuda` INT NOT NULL AUTO_INCREMENT,
    `Tema` VARCHAR(100) NOT NULL,
    `Subtema` VARCHAR(100) NOT NULL,
    `Descripcion` VARCHAR(1000) NOT NULL,
    PRIMARY KEY (`Id_Ayuda`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE `Cat_Beneficiarios` (
    `Id_Beneficiario` INT NOT NULL AUTO_INCREMENT,
    `Beneficiario` VARCHAR(50) NOT NULL,
    `Modifico` VARCHAR(3) NOT NULL,
    PRIMARY KEY (`Beneficiario`),
    KEY `IX_Cat_Beneficiarios_Id_Beneficiario` (`Id_Beneficiario`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE `Cat_Capitulos` (
    `Id_Capitulo` INT NOT NULL AUTO_INCREMENT,
    `Num_Capitulo` VARCHAR(4) NOT NULL,
    `Capitulo` VARCHAR(100) NOT NULL,
    `Nivel` INT NOT NULL,
    `Modifico` VARCHAR(3) NOT NULL,
    PRIMARY KEY (`Num_Capitulo`),
    KEY `IX_Cat_Capitulos_Id_Capitulo` (`Id_Capitulo`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE `Cat_Colonias` (
    `Id_Colonia` INT NOT NULL AUTO_INCREMENT,
    `Pais` VARCHAR(20) NOT NULL,
    `Estado` VARCHAR(50) NOT NULL,
    `Municipio` VARCHAR(100) NOT NULL,
    `Colonia` VARCHAR(100) NOT NULL,
    `CP` VARCHAR(5) NOT NULL,
    `Modifico` VARCHAR(3) NOT NULL,
    PRIMARY KEY (`Id_Colonia`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE `Cat_Dependencias` (
    `Id_DES_EDU` INT NOT NULL,
    `Id_Dependencia` INT NOT NULL AUTO_INCREMENT,
    `Num_Dependencia` VARCHAR(5) NOT NULL,
    `Dependencia` VARCHAR(100) NOT NULL,
    `Titular` VARCHAR(100) NOT NULL,
    `Titular_Cargo` VARCHAR(100) NOT NULL,
    `Titular_Correo` VARCHAR(50) NOT NULL,
    `Administrador` VARCHAR(100) NOT NULL,
    `Administrador_Cargo` VARCHAR(100) NOT NULL,
    `Administrador_Correo` VARCHAR(50) NOT NULL,
    `Telefonos` VARCHAR(50) NOT NULL,
    `Num_Cuenta` VARCHAR(5) NOT NULL,
    `Modifico` VARCHAR(3) NOT NULL,
    PRIMARY KEY (`Id_Dependencia`),
    CONSTRAINT `FK_Cat_Dependencias_Cat_DES_EDU` FOREIGN KEY (`Id_DES_EDU`) REFERENCES `Cat_DES_EDU` (`Id_DES_EDU`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE `Cat_Dependencias_Funciones` (
    `Id_Dependencia` INT NOT NULL,
    `Id_Funcion` INT NOT NULL,
    `Id_Programa` INT NOT NULL,
    PRIMARY KEY (`Id_Dependencia`, `Id_Funcion`, `Id_Programa`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE `Cat_Dependencias_Subprogramas` (
    `Id_Dependencia` INT NOT NULL,
    `Id_Subprograma` INT NOT NULL,
    PRIMARY KEY (`Id_Dependencia`, `Id_Subprograma`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE `Cat_DES_EDU` (
    `Id_DES_EDU` INT NOT NULL AUTO_INCREMENT,
    `Num_DES_EDU` VARCHAR(4) NOT NULL,
    `DES_EDU` VARCHAR(100) NOT NULL,
    `Modifico` VARCHAR(3) NOT NULL,
    PRIMARY KEY (`Id_DES_EDU`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE `Cat_Fuentes` (
    `Id_Fuente` INT NOT NULL AUTO_INCREMENT,
    `Num_Fuente` VARCHAR(5) NOT NULL,
    `Fuente` VARCHAR(100) NOT NULL,
    `Tipo` VARCHAR(3) NOT NULL,
    `Modifico` VARCHAR(3) NOT NULL,
    PRIMARY KEY (`Num_Fuente`),
    KEY `IX_Cat_Fuentes_Id_Fuente` (`Id_Fuente`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE `Cat_Funciones` (
    `Id_Funcion` INT NOT NULL AUTO_INCREMENT,
    `Funcion` VARCHAR(50) NOT NULL,
    `Modifico` VARCHAR(3) NOT NULL,
    PRIMARY KEY (`Id_Funcion`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE `Cat_Gestiones` (
    `Id_Gestion` INT NOT NULL,
    `Gestion` VARCHAR(50) NOT NULL,
    `FechaInicial` DATETIME NOT NULL,
    `FechaFinal` DATETIME NOT NULL,
    `Funciones_Politicas` VARCHAR(50) NOT NULL,
    `VisionEstrategica_PA` VARCHAR(50) NOT NULL,
    `Programas` VARCHAR(50) NOT NULL,
    `Subprogramas` VARCHAR(50) NOT NULL,
    `LineasAccion` VARCHAR(50) NOT NULL,
    `VisionEstrategica_PDI` VARCHAR(50) NOT NULL,
    `Activo` TINYINT(1) NOT NULL,
    PRIMARY KEY (`Id_Gestion`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE `cat_indicadores` (
    `id_indicador` INT NOT NULL,
    `descripcion` LONGTEXT NULL,
    PRIMARY KEY (`id_indicador`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE `Cat_Localidades` (
    `Id_Region` INT NOT NULL,
    `Id_Municipio` INT NOT NULL,
    `Id_Localidad` INT NOT NULL AUTO_INCREMENT,
    `Num_Localidad` VARCHAR(5) NOT NULL,
    `Localidad` VARCHAR(50) NOT NULL,
    `Modifico` VARCHAR(3) NOT NULL,
    PRIMARY KEY (`Id_Region`, `Id_Municipio`, `Id_Localidad`),
    KEY `IX_Cat_Localidades_Id_Localidad` (`Id_Localidad`),
    CONSTRAINT `FK_Cat_Localidades_Cat_Municipios` FOREIGN KEY (`Id_Region`, `Id_Municipio`) REFERENCES `Cat_Municipios` (`Id_Region`, `Id_Municipio`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE `Cat_Medidas` (
    `Id_Medida` INT NOT NULL AUTO_INCREMENT,
    `Clasificacion` VARCHAR(20) NOT NULL,
    `Medida` VARCHAR(50) NOT NULL,
    `Modifico` VARCHAR(3) NOT NULL,
    PRIMARY KEY (`Id_Medida`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE `Cat_Municipios` (
    `Id_Region` INT NOT NULL,
    `Id_Municipio` INT NOT NULL AUTO_INCREMENT,
    `Num_Municipio` VARCHAR(5) NOT NULL,
    `Municipio` VARCHAR(50) NOT NULL,
    `Modifico` VARCHAR(3) NOT NULL,
    PRIMARY KEY (`Id_Region`, `Id_Municipio`),
    KEY `IX_Cat_Municipios_Id_Municipio` (`Id_Municipio`),
    CONSTRAINT `FK_Cat_Municipios_Cat_Regiones` FOREIGN KEY (`Id_Region`) REFERENCES `Cat_Regiones` (`Id_Region`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE `Cat_Partidas` (
    `Id_Partida` INT NOT NULL AUTO_INCREMENT,
    `Num_Partida` VARCHAR(5) NOT NULL,
    `Partida` VARCHAR(120) NOT NULL,
    `Nivel` INT NOT NULL,
    `Activo` TINYINT(1) NOT NULL,
    `Modifico` VARCHAR(3) NOT NULL,
    PRIMARY KEY (`Num_Partida`),
    KEY `IX_Cat_Partidas_Id_Partida` (`Id_Partida`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE `Cat_Politicas_Institucionales` (
    `Id_Funcion` INT NOT NULL,
    `Id_Politica` INT NOT NULL AUTO_INCREMENT,
    `Num_Politica` VARCHAR(8) NOT NULL,
    `Politica` VARCHAR(500) NOT NULL,
    `Modifico` VARCHAR(3) NOT NULL,
    PRIMARY KEY (`Num_Politica`),
    KEY `IX_Cat_Politicas_Institucionales_Id_Politica` (`Id_Politica`),
    CONSTRAINT `FK_Cat_Politicas_Institucionales_Cat_Funciones` FOREIGN KEY (`Id_Funcion`) REFERENCES `Cat_Funciones` (`Id_Funcion`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE `Cat_Programas` (
    `Id_Programa` INT NOT NULL AUTO_INCREMENT,
    `Num_Programa` VARCHAR(3) NOT NULL,
    `Programa` VARCHAR(100) NOT NULL,
    `Id_Funcion` INT NOT NULL,
    `Estatus` VARCHAR(20) NOT NULL,
    `Modifico` VARCHAR(3) NOT NULL,
    PRIMARY KEY (`Num_Programa`),
    KEY `IX_Cat_Programas_Id_Programa` (`Id_Programa`),
    CONSTRAINT `FK_Cat_Programas_Cat_Funciones` FOREIGN KEY (`Id_Funcion`) REFERENCES `Cat_Funciones` (`Id_Funcion`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE `Cat_Proveedores` (
    `Id_Proveedor` INT NOT NULL AUTO_INCREMENT,
    `Num_Proveedor` VARCHAR(10) NOT NULL,
    `Proveedor` VARCHAR(100) NOT NULL,
    `RFC` VARCHAR(15) NOT NULL,
    `Domicilio` VARCHAR(100) NOT NULL,
    `Contacto` VARCHAR(100) NOT NULL,
    `Telefono` VARCHAR(50) NOT NULL,
    `Modifico` VARCHAR(3) NOT NULL,
    PRIMARY KEY (`Id_Proveedor`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE `Cat_Proyectos` (
    `Id_Proyecto` INT NOT NULL AUTO_INCREMENT,
    `Num_Proyecto` VARCHAR(4) NOT NULL,
    `Proyecto` VARCHAR(300) NOT NULL,
    `Num_Dependencia` VARCHAR(5) NOT NULL,
    `Modifico` VARCHAR(3) NOT NULL,
    PRIMARY KEY (`Num_Proyecto`, `Num_Dependencia`),
    KEY `IX_Cat_Proyectos_Id_Proyecto` (`Id_Proyecto`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE `Cat_Regiones` (
    `Id_Region` INT NOT NULL AUTO_INCREMENT,
    `Num_Region` VARCHAR(5) NOT NULL,
    `Region` VARCHAR(50) NOT NULL,
    `Modifico` VARCHAR(3) NOT NULL,
    PRIMARY KEY (`Id_Region`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE `Cat_Subdependencias` (
    `Id_Dependencia` INT NOT NULL,
    `Id_Subdependencia` INT NOT NULL AUTO_INCREMENT,
    `Num_Subdependencia` VARCHAR(5) NOT NULL,
    `Subdependencia` VARCHAR(100) NOT NULL,
    `Titular` VARCHAR(100) NOT NULL,
    `Titular_Cargo` VARCHAR(100) NOT NULL,
    `Titular_Correo` VARCHAR(50) NOT NULL,
    `Administrador` VARCHAR(100) NOT NULL,
    `Administrador_Cargo` VARCHAR(100) NOT NULL,
    `Administrador_Correo` VARCHAR(50) NOT NULL,
    `Telefonos` VARCHAR(50) NOT NULL,
    `Num_Cuenta` VARCHAR(5) NOT NULL,
    `Modifico` VARCHAR(3) NOT NULL,
    PRIMARY KEY (`Id_Subdependencia`),
    CONSTRAINT `FK_Cat_Subdependencias_Cat_Dependencias` FOREIGN KEY (`Id_Dependencia`) REFERENCES `Cat_Dependencias` (`Id_Dependencia`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE `Cat_Subfuentes` (
    `Id_Fuente` INT NOT NULL,
    `Id_Subfuente` INT NOT NULL AUTO_INCREMENT,
    `Num_Subfuente` VARCHAR(5) NOT NULL,
    `Subfuente` VARCHAR(100) NOT NULL,
    `Modifico` VARCHAR(3) NOT NULL,
    PRIMARY KEY (`Id_Subfuente`),
    CONSTRAINT `FK_Cat_Subfuentes_Cat_Fuentes` FOREIGN KEY (`Id_Fuente`) REFERENCES `Cat_Fuentes` (`Id_Fuente`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE `Cat_Subfuentes_Partidas` (
    `Id_Subfuente` INT NOT NULL,
    `Id_Partida` INT NOT NULL,
    `Modifico` VARCHAR(3) NOT NULL,
    PRIMARY KEY (`Id_Subfuente`, `Id_Partida`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE `Cat_Subprogramas` (
    `Id_Subprograma` INT NOT NULL AUTO_INCREMENT,
    `Num_Subprograma` VARCHAR(3) NOT NULL,
    `Subprograma` VARCHAR(100) NOT NULL,
    `Nivel_Academico` INT NOT NULL,
    `Modifico` VARCHAR(3) NOT NULL,
    PRIMARY KEY (`Id_Subprograma`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE `Cat_Sucursales` (
    `Id_Sucursal` VARCHAR(3) NOT NULL,
    `Sucursal` VARCHAR(50) NOT NULL,
    `Representante` VARCHAR(100) NOT NULL,
    `RFC` VARCHAR(15) NOT NULL,
    `Domicilio` VARCHAR(100) NOT NULL,
    `Colonia` VARCHAR(100) NOT NULL,
    `Ciudad` VARCHAR(50) NOT NULL,
    `Estado` VARCHAR(50) NOT NULL,
    `CP` VARCHAR(5) NOT NULL,
    `Eslogan` VARCHAR(100) NOT NULL,
    `Logo` LONGBLOB NOT NULL,
    `Direccion_IP` VARCHAR(20) NOT NULL,
    `Activo` TINYINT(1) NOT NULL,
    `Modifico` VARCHAR(3) NOT NULL,
    PRIMARY KEY (`Id_Sucursal`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE `Cat_Tipos_Usuarios` (
    `Id_Tipo_Usuario` VARCHAR(2) NOT NULL,
    `Tipo_Usuario` VARCHAR(50) NOT NULL,
    `Descripcion` VARCHAR(300) NOT NULL,
    `Modifico` VARCHAR(3) NOT NULL,
    PRIMARY KEY (`Id_Tipo_Usuario`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE `Cat_Usuarios` (
    `Id_Usuario` VARCHAR(3) NOT NULL,
    `Clave_Usuario` VARCHAR(10) NOT NULL,
    `Nombre` VARCHAR(30) NOT NULL,
    `Paterno` VARCHAR(20) NOT NULL,
    `Materno` VARCHAR(20) NOT NULL,
    `Iniciales` VARCHAR(5) NOT NULL,
    `Tipo_Usuario` VARCHAR(50) NOT NULL,
    `Nick` VARCHAR(20) NOT NULL,
    `Pass` VARCHAR(50) NOT NULL,
    `Id_Dependencia` INT NOT NULL,
    `Fecha_Ingreso` VARCHAR(10) NOT NULL,
    `Fecha_Baja` VARCHAR(10) NULL,
    `Estatus` VARCHAR(15) NOT NULL,
    `Foto` LONGBLOB NULL,
    `Modifico` VARCHAR(3) NOT NULL,
    PRIMARY KEY (`Id_Usuario`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE `Configuraciones` (
    `Configurar` VARCHAR(20) NOT NULL,
    `Valor` VARCHAR(200) NOT NULL,
    `Fecha_Cambio` VARCHAR(10) NOT NULL,
    `Valor_Anterior` VARCHAR(200) NULL,
    `Fecha_Anterior` VARCHAR(10) NULL,
    `Modifico` VARCHAR(3) NOT NULL,
    PRIMARY KEY (`Configurar`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE `Correos` (
    `Id_Correo` INT NOT NULL AUTO_INCREMENT,
    `Correo` VARCHAR(100) NOT NULL,
    PRIMARY KEY (`Id_Correo`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE `CorreosAsuntos` (
    `Id_Asunto` INT NOT NULL AUTO_INCREMENT,
    `Asunto` VARCHAR(200) NOT NULL,
    PRIMARY KEY (`Id_Asunto`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE `CorreosAsuntos_Detalle` (
    `Id_Asunto` INT NOT NULL,
    `Id_Correo` INT NOT NULL,
    PRIMARY KEY (`Id_Asunto`, `Id_Correo`),
    CONSTRAINT `FK_Correos_AsuntosDetalle_Correos` FOREIGN KEY (`Id_Correo`) REFERENCES `Correos` (`Id_Correo`),
    CONSTRAINT `FK_Correos_AsuntosDetalle_Correos_Asuntos` FOREIGN KEY (`Id_Asunto`) REFERENCES `CorreosAsuntos` (`Id_Asunto`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE `Empresa` (
    `Representante` VARCHAR(100) NOT NULL,
    `Nombre_Comercial` VARCHAR(100) NOT NULL,
    `Nombre_Fiscal` VARCHAR(100) NOT NULL,
    `RFC` VARCHAR(15) NOT NULL,
    `Domicilio` VARCHAR(100) NOT NULL,
    `Colonia` VARCHAR(100) NOT NULL,
    `Ciudad` VARCHAR(50) NOT NULL,
    `Estado` VARCHAR(50) NOT NULL,
    `CP` VARCHAR(5) NOT NULL,
    `Eslogan` VARCHAR(100) NOT NULL,
    `Logo` LONGBLOB NOT NULL,
    `Direccion_IP` VARCHAR(50) NOT NULL,
    `Fecha_Instalacion` VARCHAR(10) NOT NULL,
    `Fecha_Caducidad` VARCHAR(100) NOT NULL,
    `Licencia` VARCHAR(100) NOT NULL,
    PRIMARY KEY (`RFC`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE `Proyectos` (
    `Id_Gestion` INT NOT NULL,
    `Id_Proyecto` INT NOT NULL AUTO_INCREMENT,
    `Num_Proyecto` VARCHAR(20) NOT NULL,
    `Clave_Presupuestal` VARCHAR(15) NOT NULL,
    `Proyecto` VARCHAR(200) NOT NULL,
    `Responsable` VARCHAR(100) NOT NULL,
    `Responsable_Cargo` VARCHAR(100) NOT NULL,
    `Responsable_Correo` VARCHAR(50) NOT NULL,
    `Corresponsable` VARCHAR(100) NOT NULL,
    `Corresponsable_Cargo` VARCHAR(100) NOT NULL,
    `Corresponsable_Correo` VARCHAR(50) NOT NULL,
    `Modelo_Educativo` TINYINT(1) NOT NULL,
    `Modelo_Gestion` TINYINT(1) NOT NULL,
    `Fecha_Inicial` DATETIME NOT NULL,
    `Fecha_Final` DATETIME NOT NULL,
    `Costo` DECIMAL(18,2) NOT NULL,
    `Id_Subdependencia` INT NOT NULL,
    `Cuerpo_Academico` VARCHAR(500) NOT NULL,
    `Lineas_Generacion` VARCHAR(500) NOT NULL,
    `Situacion_Actual` VARCHAR(500) NOT NULL,
    `Situacion_Esperada` VARCHAR(500) NOT NULL,
    `Antecedentes` VARCHAR(2000) NOT NULL,
    `Objetivo_General` VARCHAR(500) NOT NULL,
    `Metodologia` VARCHAR(2000) NOT NULL,
    `Observaciones` VARCHAR(500) NOT NULL,
    `Estatus` VARCHAR(20) NOT NULL,
    `Id_Proyecto_Anterior` INT NULL,
    `Identificacion` TINYINT(1) NULL,
    `Alineacion` TINYINT(1) NULL,
    `Justificacion` TINYINT(1) NULL,
    `Tecnica` TINYINT(1) NULL,
    `Presupuestal` TINYINT(1) NULL,
    `Codigo_Presupuestal` TINYINT(1) NULL,
    `Modifico` VARCHAR(3) NOT NULL,
    PRIMARY KEY (`Id_Proyecto`),
    CONSTRAINT `FK_Proyectos_Cat_Subdependencias` FOREIGN KEY (`Id_Subdependencia`) REFERENCES `Cat_Subdependencias` (`Id_Subdependencia`),
    CONSTRAINT `FK_Proyectos_Cat_Usuarios` FOREIGN KEY (`Modifico`) REFERENCES `Cat_Usuarios` (`Id_Usuario`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE `Proyectos_Actividades` (
    `Id_Proyecto` INT NOT NULL,
    `Id_Objetivo_Especifico` INT NOT NULL,
    `Id_Meta` INT NOT NULL,
    `Id_Actividad` INT NOT NULL AUTO_INCREMENT,
    `Num_Actividad` VARCHAR(6) NOT NULL,
    `Actividad` VARCHAR(200) NOT NULL,
    `Medida` VARCHAR(50) NOT NULL,
    `Programada` INT NOT NULL,
    `Enero` INT NULL,
    `Febrero` INT NULL,
    `Marzo` INT NULL,
    `Abril` INT NULL,
    `Mayo` INT NULL,
    `Junio` INT NULL,
    `Julio` INT NULL,
    `Agosto` INT NULL,
    `Septiembre` INT NULL,
    `Octubre` INT NULL,
    `Noviembre` INT NULL,
    `Diciembre` INT NULL,
    `Cantidad` INT NOT NULL,
    `Modifico` VARCHAR(3) NOT NULL,
    PRIMARY KEY (`Id_Proyecto`, `Id_Objetivo_Especifico`, `Id_Meta`, `Id_Actividad`),
    KEY `IX_Proyectos_Actividades_Id_Actividad` (`Id_Actividad`),
    CONSTRAINT `FK_Proyectos_Actividades_Proyectos_Metas` FOREIGN KEY (`Id_Proyecto`, `Id_Objetivo_Especifico`, `Id_Meta`) REFERENCES `Proyectos_Metas` (`Id_Proyecto`, `Id_Objetivo_Especifico`, `Id_Meta`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE `Proyectos_Adjuntos` (
    `Id_Proyecto` INT NOT NULL,
    `Id_Adjunto` INT NOT NULL AUTO_INCREMENT,
    `Nombre` VARCHAR(100) NOT NULL,
    `Descripcion` VARCHAR(1000) NOT NULL,
    `Tipo` VARCHAR(50) NOT NULL,
    `Adjunto` LONGBLOB NULL,
    `Adjunto_Extension` VARCHAR(10) NOT NULL,
    `Modifico` VARCHAR(3) NOT NULL,
    PRIMARY KEY (`Id_Proyecto`, `Id_Adjunto`),
    KEY `IX_Proyectos_Adjuntos_Id_Adjunto` (`Id_Adjunto`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE `Proyectos_Beneficiarios` (
    `Id_Proyecto` INT NOT NULL,
    `Beneficiario` VARCHAR(50) NOT NULL,
    `Directos_Hombre` INT NOT NULL,
    `Directos_Mujer` INT NOT NULL,
    `Indirectos_Hombre` INT NOT NULL,
    `Indirectos_Mujer` INT NOT NULL,
    `Modifico` VARCHAR(3) NOT NULL
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE `Proyectos_Memorias` (
    `Id_Proyecto` INT NOT NULL,
    `Id_Partida` INT NOT NULL,
    `Justificacion` VARCHAR(2000) NOT NULL,
    `Modifico` VARCHAR(3) NOT NULL,
    PRIMARY KEY (`Id_Proyecto`, `Id_Partida`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE `Proyectos_Memorias_Detalle` (
    `Id_Proyecto` INT NOT NULL,
    `Id_Partida` INT NOT NULL,
    `Consecutivo` INT NOT NULL AUTO_INCREMENT,
    `Descripcion` VARCHAR(500) NOT NULL,
    `Unidad` VARCHAR(20) NOT NULL,
    `Cantidad` DECIMAL(18,2) NOT NULL,
    `Costo_Unitario` DECIMAL(18,2) NOT NULL,
    `Subtotal` DECIMAL(18,2) NOT NULL,
    `IVA` DECIMAL(18,2) NOT NULL,
    `Costo_Total` DECIMAL(18,2) NOT NULL,
    `Observaciones` VARCHAR(500) NOT NULL,
    `Modifico` VARCHAR(3) NOT NULL,
    PRIMARY KEY (`Id_Proyecto`, `Id_Partida`, `Consecutivo`),
    KEY `IX_Proyectos_Memorias_Detalle_Consecutivo` (`Consecutivo`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE `Proyectos_Metas` (
    `Id_Proyecto` INT NOT NULL,
    `Id_Objetivo_Especifico` INT NOT NULL,
    `Id_Meta` INT NOT NULL AUTO_INCREMENT,
    `Num_Meta` VARCHAR(5) NOT NULL,
    `Meta` VARCHAR(200) NOT NULL,
    `Modifico` VARCHAR(3) NOT NULL,
    `Id_Indicador1` INT NULL,
    `Id_Indicador2` INT NULL,
    `Id_Indicador3` INT NULL,
    PRIMARY KEY (`Id_Proyecto`, `Id_Objetivo_Especifico`, `Id_Meta`),
    KEY `IX_Proyectos_Metas_Id_Meta` (`Id_Meta`),
    CONSTRAINT `FK_Proyectos_Metas_Proyectos_ObjetivosEspecificos` FOREIGN KEY (`Id_Proyecto`, `Id_Objetivo_Especifico`) REFERENCES `Proyectos_ObjetivosEspecificos` (`Id_Proyecto`, `Id_Objetivo_Especifico`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE `Proyectos_ObjetivosEspecificos` (
    `Id_Proyecto` INT NOT NULL,
    `Id_Objetivo_Especifico` INT NOT NULL AUTO_INCREMENT,
    `Num_Objetivo_Especifico` INT NOT NULL,
    `Objetivo_Especifico` VARCHAR(2000) NOT NULL,
    `Id_Programa` INT NOT NULL,
    `Id_Subprograma` INT NOT NULL,
    `Modifico` VARCHAR(3) NOT NULL,
    PRIMARY KEY (`Id_Proyecto`, `Id_Objetivo_Especifico`),
    KEY `IX_Proyectos_ObjetivosEspecificos_Id_Objetivo_Especifico` (`Id_Objetivo_Especifico`),
    CONSTRAINT `FK_Proyectos_ObjetivosEspecificos_Cat_Programas` FOREIGN KEY (`Id_Programa`) REFERENCES `Cat_Programas` (`Id_Programa`),
    CONSTRAINT `FK_Proyectos_ObjetivosEspecificos_Cat_Subprogramas` FOREIGN KEY (`Id_Subprograma`) REFERENCES `Cat_Subprogramas` (`Id_Subprograma`),
    CONSTRAINT `FK_Proyectos_ObjetivosEspecificos_Proyectos` FOREIGN KEY (`Id_Proyecto`) REFERENCES `Proyectos` (`Id_Proyecto`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE `Proyectos_PA_2010` (
    `Id_Proyecto` INT NOT NULL,
    `Id_Gestion` INT NOT NULL,
    `Id_Linea_Estrategica` VARCHAR(8) NOT NULL,
    `Tipo` VARCHAR(1) NOT NULL,
    `Modifico` VARCHAR(3) NOT NULL,
    PRIMARY KEY (`Id_Proyecto`, `Id_Gestion`, `Id_Linea_Estrategica`, `Tipo`),
    CONSTRAINT `FK_Proyectos_PA_2010_Proyectos` FOREIGN KEY (`Id_Proyecto`) REFERENCES `Proyectos` (`Id_Proyecto`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE `Proyectos_Partidas` (
    `Id_Proyecto` INT NOT NULL,
    `Id_Objetivo_Especifico` INT NOT NULL,
    `Id_Meta` INT NOT NULL,
    `Id_Actividad` INT NOT NULL,
    `Id_Partida` INT NOT NULL,
    `Id_Subfuente` INT NOT NULL,
    `Enero` DECIMAL(18,2) NULL,
    `Febrero` DECIMAL(18,2) NULL,
    `Marzo` DECIMAL(18,2) NULL,
    `Abril` DECIMAL(18,2) NULL,
    `Mayo` DECIMAL(18,2) NULL,
    `Junio` DECIMAL(18,2) NULL,
    `Julio` DECIMAL(18,2) NULL,
    `Agosto` DECIMAL(18,2) NULL,
    `Septiembre` DECIMAL(18,2) NULL,
    `Octubre` DECIMAL(18,2) NULL,
    `Noviembre` DECIMAL(18,2) NULL,
    `Diciembre` DECIMAL(18,2) NULL,
    `Costo` DECIMAL(18,2) NOT NULL,
    `Modifico` VARCHAR(3) NOT NULL,
    PRIMARY KEY (`Id_Proyecto`, `Id_Objetivo_Especifico`, `Id_Meta`, `Id_Actividad`, `Id_Partida`),
    CONSTRAINT `FK_Proyectos_Partidas_Proyectos_Actividades` FOREIGN KEY (`Id_Proyecto`, `Id_Objetivo_Especifico`, `Id_Meta`, `Id_Actividad`) REFERENCES `Proyectos_Actividades` (`Id_Proyecto`, `Id_Objetivo_Especifico`, `Id_Meta`, `Id_Actividad`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE `Proyectos_PDI_2018_Objetivos` (
    `Id_Proyecto` INT NOT NULL,
    `Id_Objetivo` INT NOT NULL,
    `Id_Reto` INT NOT NULL,
    `Modifico` VARCHAR(3) NOT NULL,
    PRIMARY KEY (`Id_Proyecto`, `Id_Objetivo`, `Id_Reto`),
    CONSTRAINT `FK_Proyectos_PDI_2018_Objetivos_Proyectos` FOREIGN KEY (`Id_Proyecto`) REFERENCES `Proyectos` (`Id_Proyecto`),
    CONSTRAINT `FK_Proyectos_PDI_2018_Objetivos_Vision_Estrategica_PDI_Objetivos` FOREIGN KEY (`Id_Objetivo`) REFERENCES `Vision_Estrategica_PDI_Objetivos` (`Id_Objetivo`),
    CONSTRAINT `FK_Proyectos_PDI_2018_Objetivos_Vision_Estrategica_PDI_Retos` FOREIGN KEY (`Id_Reto`) REFERENCES `Vision_Estrategica_PDI_Retos` (`Id_Reto`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE `Proyectos_PDI_2018_Politicas` (
    `Id_Proyecto` INT NOT NULL,
    `Id_Politica` INT NOT NULL,
    `Modifico` VARCHAR(3) NOT NULL,
    PRIMARY KEY (`Id_Proyecto`, `Id_Politica`),
    CONSTRAINT `FK_Proyectos_PDI_2018_Politicas_Cat_Politicas_Institucionales` FOREIGN KEY (`Id_Politica`) REFERENCES `Cat_Politicas_Institucionales` (`Id_Politica`),
    CONSTRAINT `FK_Proyectos_PDI_2018_Politicas_Proyectos` FOREIGN KEY (`Id_Proyecto`) REFERENCES `Proyectos` (`Id_Proyecto`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE `Proyectos_Regiones` (
    `Id_Proyecto` INT NOT NULL,
    `Region` VARCHAR(50) NOT NULL,
    `Municipio` VARCHAR(50) NOT NULL,
    `Localidad` VARCHAR(50) NOT NULL,
    `Modifico` VARCHAR(3) NOT NULL,
    PRIMARY KEY (`Id_Proyecto`, `Region`, `Municipio`, `Localidad`),
    CONSTRAINT `FK_Proyectos_Regiones_Proyectos` FOREIGN KEY (`Id_Proyecto`) REFERENCES `Proyectos` (`Id_Proyecto`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE `Proyectos_Subfuentes` (
    `Id_Proyecto` INT NOT NULL,
    `Id_Subfuente` INT NOT NULL,
    `Aportacion` DECIMAL(18,2) NOT NULL,
    `Modifico` VARCHAR(3) NOT NULL,
    PRIMARY KEY (`Id_Proyecto`, `Id_Subfuente`),
    CONSTRAINT `FK_Proyectos_Subfuentes_Cat_Subfuentes` FOREIGN KEY (`Id_Subfuente`) REFERENCES `Cat_Subfuentes` (`Id_Subfuente`),
    CONSTRAINT `FK_Proyectos_Subfuentes_Proyectos` FOREIGN KEY (`Id_Proyecto`) REFERENCES `Proyectos` (`Id_Proyecto`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE `sysdiagrams` (
    `name` VARCHAR(128) NOT NULL,
    `principal_id` INT NOT NULL,
    `diagram_id` INT NOT NULL AUTO_INCREMENT,
    `version` INT NULL,
    `definition` LONGBLOB NULL,
    PRIMARY KEY (`diagram_id`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE `Vision_Estrategica_PA` (
    `Id_Gestion` INT NOT NULL,
    `Id_Programa` INT NOT NULL,
    `Programa` VARCHAR(100) NOT NULL,
    `Id_Funcion` INT NOT NULL,
    `Atributo` VARCHAR(200) NOT NULL,
    `Id_Objetivo_Gral` VARCHAR(5) NOT NULL,
    `Objetivo_Gral` VARCHAR(500) NOT NULL,
    `Modifico` VARCHAR(3) NOT NULL,
    PRIMARY KEY (`Id_Gestion`, `Id_Programa`),
    CONSTRAINT `FK_Vision_Estrategica_PA_Cat_Funciones` FOREIGN KEY (`Id_Funcion`) REFERENCES `Cat_Funciones` (`Id_Funcion`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE `Vision_Estrategica_PA_Linea` (
    `Id_Gestion` INT NOT NULL,
    `Id_Programa` INT NOT NULL,
    `Id_Subprograma` VARCHAR(5) NOT NULL,
    `Id_Linea_Estrategica` VARCHAR(8) NOT NULL,
    `Linea_Estrategica` VARCHAR(500) NOT NULL,
    `Id_Funcion` INT NULL,
    `Modifico` VARCHAR(3) NOT NULL,
    PRIMARY KEY (`Id_Gestion`, `Id_Programa`, `Id_Subprograma`, `Id_Linea_Estrategica`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE `Vision_Estrategica_PA_Reto` (
    `Id_Gestion` INT NOT NULL,
    `Id_Programa` INT NOT NULL,
    `Id_Subprograma` VARCHAR(5) NOT NULL,
    `Id_Reto` INT NOT NULL AUTO_INCREMENT,
    `Reto` VARCHAR(500) NOT NULL,
    `Id_Funcion` INT NULL,
    `Modifico` VARCHAR(3) NOT NULL,
    PRIMARY KEY (`Id_Gestion`, `Id_Programa`, `Id_Subprograma`, `Id_Reto`),
    KEY `IX_Vision_Estrategica_PA_Reto_Id_Reto` (`Id_Reto`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE `Vision_Estrategica_PA_Subprograma` (
    `Id_Gestion` INT NOT NULL,
    `Id_Programa` INT NOT NULL,
    `Id_Subprograma` VARCHAR(5) NOT NULL,
    `Subprograma` VARCHAR(100) NOT NULL,
    `Reto` VARCHAR(500) NOT NULL,
    `Objetivo_Especifico` VARCHAR(500) NOT NULL,
    `Modifico` VARCHAR(3) NOT NULL,
    PRIMARY KEY (`Id_Gestion`, `Id_Programa`, `Id_Subprograma`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE `Vision_Estrategica_PDI` (
    `Id_Atributo` INT NOT NULL AUTO_INCREMENT,
    `Num_Atributo` VARCHAR(5) NOT NULL,
    `Atributo` VARCHAR(200) NOT NULL,
    `Modifico` VARCHAR(3) NOT NULL,
    PRIMARY KEY (`Num_Atributo`),
    KEY `IX_Vision_Estrategica_PDI_Id_Atributo` (`Id_Atributo`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE `Vision_Estrategica_PDI_Objetivos` (
    `Id_Atributo` INT NOT NULL,
    `Id_Objetivo` INT NOT NULL AUTO_INCREMENT,
    `Num_Objetivo` VARCHAR(8) NOT NULL,
    `Objetivo` VARCHAR(500) NOT NULL,
    `Modifico` VARCHAR(3) NOT NULL,
    PRIMARY KEY (`Num_Objetivo`),
    KEY `IX_Vision_Estrategica_PDI_Objetivos_Id_Objetivo` (`Id_Objetivo`),
    CONSTRAINT `FK_Vision_Estrategica_PDI_Objetivos_Vision_Estrategica_PDI` FOREIGN KEY (`Id_Atributo`) REFERENCES `Vision_Estrategica_PDI` (`Id_Atributo`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE `Vision_Estrategica_PDI_Retos` (
    `Id_Atributo` INT NOT NULL,
    `Id_Reto` INT NOT NULL AUTO_INCREMENT,
    `Num_Reto` INT NOT NULL,
    `Reto` VARCHAR(700) NOT NULL,
    `Modifico` VARCHAR(3) NOT NULL,
    PRIMARY KEY (`Id_Reto`),
    CONSTRAINT `FK_Vision_Estrategica_PDI_Retos_Vision_Estrategica_PDI` FOREIGN KEY (`Id_Atributo`) REFERENCES `Vision_Estrategica_PDI` (`Id_Atributo`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

SET FOREIGN_KEY_CHECKS = 1;
