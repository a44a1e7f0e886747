-- EVNOBEX database, MariaDB dialect: the views (vs*) the typed datasets declare,
-- with the columns each dataset lists, built from the tables of 010_tables.sql.
-- Conventions: a nullable Dependencia/Subdependencia/Subfuente of length 106 is the number and the
-- name joined by a space; TELRELIN is the cycle (the year of Fecha_Inicial) the budget summaries
-- group by (the program filters them by tsCiclo, a year); capitulo N is the first digit of
-- Num_Partida; Programado sums the budget lines, Autorizado is the project Costo. Views that no
-- DataTable class declares yet take the columns of their table and of the names they join.
SET NAMES utf8mb4;

CREATE OR REPLACE SQL SECURITY INVOKER VIEW `vsAyuda` AS
SELECT
    t.`Id_Ayuda` AS `Id_Ayuda`,
    t.`Tema` AS `Tema`,
    t.`Subtema` AS `Subtema`,
    t.`Descripcion` AS `Descripcion`
FROM `Ayuda` t;

CREATE OR REPLACE SQL SECURITY INVOKER VIEW `vsCat_Beneficiarios` AS
SELECT
    t.`Id_Beneficiario` AS `Id_Beneficiario`,
    t.`Beneficiario` AS `Beneficiario`,
    t.`Modifico` AS `Modifico`
FROM `Cat_Beneficiarios` t;

CREATE OR REPLACE SQL SECURITY INVOKER VIEW `vsCat_Capitulos` AS
SELECT
    t.`Id_Capitulo` AS `Id_Capitulo`,
    t.`Num_Capitulo` AS `Num_Capitulo`,
    t.`Capitulo` AS `Capitulo`,
    t.`Nivel` AS `Nivel`,
    t.`Modifico` AS `Modifico`
FROM `Cat_Capitulos` t;

CREATE OR REPLACE SQL SECURITY INVOKER VIEW `vsCat_Colonias` AS
SELECT
    t.`Id_Colonia` AS `Id_Colonia`,
    t.`Pais` AS `Pais`,
    t.`Estado` AS `Estado`,
    t.`Municipio` AS `Municipio`,
    t.`Colonia` AS `Colonia`,
    t.`CP` AS `CP`,
    t.`Modifico` AS `Modifico`
FROM `Cat_Colonias` t;

CREATE OR REPLACE SQL SECURITY INVOKER VIEW `vsCat_Dependencias` AS
SELECT
    t.`Id_DES_EDU` AS `Id_DES_EDU`,
    t.`Id_Dependencia` AS `Id_Dependencia`,
    t.`Num_Dependencia` AS `Num_Dependencia`,
    t.`Dependencia` AS `Dependencia`,
    t.`Titular` AS `Titular`,
    t.`Titular_Cargo` AS `Titular_Cargo`,
    t.`Titular_Correo` AS `Titular_Correo`,
    t.`Administrador` AS `Administrador`,
    t.`Administrador_Cargo` AS `Administrador_Cargo`,
    t.`Administrador_Correo` AS `Administrador_Correo`,
    t.`Telefonos` AS `Telefonos`,
    t.`Num_Cuenta` AS `Num_Cuenta`,
    t.`Modifico` AS `Modifico`,
    e.`Num_DES_EDU` AS `Num_DES_EDU`,
    e.`DES_EDU` AS `DES_EDU`
FROM Cat_Dependencias t LEFT JOIN Cat_DES_EDU e ON e.Id_DES_EDU = t.Id_DES_EDU;

CREATE OR REPLACE SQL SECURITY INVOKER VIEW `vsCat_DES_EDU` AS
SELECT
    t.`Id_DES_EDU` AS `Id_DES_EDU`,
    t.`Num_DES_EDU` AS `Num_DES_EDU`,
    t.`DES_EDU` AS `DES_EDU`,
    t.`Modifico` AS `Modifico`
FROM `Cat_DES_EDU` t;

CREATE OR REPLACE SQL SECURITY INVOKER VIEW `vsCat_Fuentes` AS
SELECT
    t.`Id_Fuente` AS `Id_Fuente`,
    t.`Num_Fuente` AS `Num_Fuente`,
    t.`Fuente` AS `Fuente`,
    t.`Tipo` AS `Tipo`,
    t.`Modifico` AS `Modifico`
FROM `Cat_Fuentes` t;

CREATE OR REPLACE SQL SECURITY INVOKER VIEW `vsCat_Funciones` AS
SELECT
    t.`Id_Funcion` AS `Id_Funcion`,
    t.`Funcion` AS `Funcion`,
    t.`Modifico` AS `Modifico`
FROM `Cat_Funciones` t;

CREATE OR REPLACE SQL SECURITY INVOKER VIEW `vsCat_Localidades` AS
SELECT
    t.`Id_Region` AS `Id_Region`,
    t.`Id_Municipio` AS `Id_Municipio`,
    t.`Id_Localidad` AS `Id_Localidad`,
    t.`Num_Localidad` AS `Num_Localidad`,
    t.`Localidad` AS `Localidad`,
    t.`Modifico` AS `Modifico`
FROM `Cat_Localidades` t;

CREATE OR REPLACE SQL SECURITY INVOKER VIEW `vsCat_Medidas` AS
SELECT
    t.`Id_Medida` AS `Id_Medida`,
    t.`Clasificacion` AS `Clasificacion`,
    t.`Medida` AS `Medida`,
    t.`Modifico` AS `Modifico`
FROM `Cat_Medidas` t;

CREATE OR REPLACE SQL SECURITY INVOKER VIEW `vsCat_Municipios` AS
SELECT
    t.`Id_Region` AS `Id_Region`,
    t.`Id_Municipio` AS `Id_Municipio`,
    t.`Num_Municipio` AS `Num_Municipio`,
    t.`Municipio` AS `Municipio`,
    t.`Modifico` AS `Modifico`,
    r.`Num_Region` AS `Num_Region`,
    r.`Region` AS `Region`
FROM Cat_Municipios t JOIN Cat_Regiones r ON r.Id_Region = t.Id_Region;

CREATE OR REPLACE SQL SECURITY INVOKER VIEW `vsCat_Partidas` AS
SELECT
    t.`Id_Partida` AS `Id_Partida`,
    t.`Num_Partida` AS `Num_Partida`,
    t.`Partida` AS `Partida`,
    t.`Nivel` AS `Nivel`,
    t.`Activo` AS `Activo`,
    t.`Modifico` AS `Modifico`
FROM `Cat_Partidas` t;

CREATE OR REPLACE SQL SECURITY INVOKER VIEW `vsCat_Politicas_Institucionales` AS
SELECT
    t.`Id_Funcion` AS `Id_Funcion`,
    t.`Id_Politica` AS `Id_Politica`,
    t.`Num_Politica` AS `Num_Politica`,
    t.`Politica` AS `Politica`,
    t.`Modifico` AS `Modifico`
FROM `Cat_Politicas_Institucionales` t;

CREATE OR REPLACE SQL SECURITY INVOKER VIEW `vsCat_Programas` AS
SELECT
    t.`Id_Programa` AS `Id_Programa`,
    t.`Num_Programa` AS `Num_Programa`,
    t.`Programa` AS `Programa`,
    t.`Id_Funcion` AS `Id_Funcion`,
    f.`Funcion` AS `Funcion`,
    t.`Estatus` AS `Estatus`,
    t.`Modifico` AS `Modifico`
FROM Cat_Programas t LEFT JOIN Cat_Funciones f ON f.Id_Funcion = t.Id_Funcion;

CREATE OR REPLACE SQL SECURITY INVOKER VIEW `vsCat_Proveedores` AS
SELECT
    t.`Id_Proveedor` AS `Id_Proveedor`,
    t.`Num_Proveedor` AS `Num_Proveedor`,
    t.`Proveedor` AS `Proveedor`,
    t.`RFC` AS `RFC`,
    t.`Domicilio` AS `Domicilio`,
    t.`Contacto` AS `Contacto`,
    t.`Telefono` AS `Telefono`,
    t.`Modifico` AS `Modifico`
FROM `Cat_Proveedores` t;

CREATE OR REPLACE SQL SECURITY INVOKER VIEW `vsCat_Proyectos` AS
SELECT
    t.`Id_Proyecto` AS `Id_Proyecto`,
    t.`Num_Proyecto` AS `Num_Proyecto`,
    t.`Proyecto` AS `Proyecto`,
    t.`Num_Dependencia` AS `Num_Dependencia`,
    t.`Modifico` AS `Modifico`,
    d.`Dependencia` AS `Dependencia`
FROM Cat_Proyectos t LEFT JOIN Cat_Dependencias d ON d.Num_Dependencia = t.Num_Dependencia;

CREATE OR REPLACE SQL SECURITY INVOKER VIEW `vsCat_Regiones` AS
SELECT
    t.`Id_Region` AS `Id_Region`,
    t.`Num_Region` AS `Num_Region`,
    t.`Region` AS `Region`,
    t.`Modifico` AS `Modifico`
FROM `Cat_Regiones` t;

CREATE OR REPLACE SQL SECURITY INVOKER VIEW `vsCat_Subdependencias` AS
SELECT
    t.`Id_Dependencia` AS `Id_Dependencia`,
    t.`Id_Subdependencia` AS `Id_Subdependencia`,
    t.`Num_Subdependencia` AS `Num_Subdependencia`,
    t.`Subdependencia` AS `Subdependencia`,
    t.`Titular` AS `Titular`,
    t.`Titular_Cargo` AS `Titular_Cargo`,
    t.`Titular_Correo` AS `Titular_Correo`,
    t.`Administrador` AS `Administrador`,
    t.`Administrador_Cargo` AS `Administrador_Cargo`,
    t.`Administrador_Correo` AS `Administrador_Correo`,
    t.`Telefonos` AS `Telefonos`,
    t.`Num_Cuenta` AS `Num_Cuenta`,
    t.`Modifico` AS `Modifico`
FROM `Cat_Subdependencias` t;

CREATE OR REPLACE SQL SECURITY INVOKER VIEW `vsCat_Subfuentes` AS
SELECT
    t.`Id_Fuente` AS `Id_Fuente`,
    t.`Id_Subfuente` AS `Id_Subfuente`,
    t.`Num_Subfuente` AS `Num_Subfuente`,
    t.`Subfuente` AS `Subfuente`,
    t.`Modifico` AS `Modifico`
FROM `Cat_Subfuentes` t;

CREATE OR REPLACE SQL SECURITY INVOKER VIEW `vsCat_Subprogramas` AS
SELECT
    t.`Id_Subprograma` AS `Id_Subprograma`,
    t.`Num_Subprograma` AS `Num_Subprograma`,
    t.`Subprograma` AS `Subprograma`,
    t.`Nivel_Academico` AS `Nivel_Academico`,
    t.`Modifico` AS `Modifico`
FROM `Cat_Subprogramas` t;

CREATE OR REPLACE SQL SECURITY INVOKER VIEW `vsCat_Sucursales` AS
SELECT
    t.`Id_Sucursal` AS `Id_Sucursal`,
    t.`Sucursal` AS `Sucursal`,
    t.`Representante` AS `Representante`,
    t.`RFC` AS `RFC`,
    t.`Domicilio` AS `Domicilio`,
    t.`Colonia` AS `Colonia`,
    t.`Ciudad` AS `Ciudad`,
    t.`Estado` AS `Estado`,
    t.`CP` AS `CP`,
    t.`Eslogan` AS `Eslogan`,
    t.`Logo` AS `Logo`,
    t.`Direccion_IP` AS `Direccion_IP`,
    t.`Activo` AS `Activo`,
    t.`Modifico` AS `Modifico`
FROM `Cat_Sucursales` t;

CREATE OR REPLACE SQL SECURITY INVOKER VIEW `vsCat_Tipos_Usuarios` AS
SELECT
    t.`Id_Tipo_Usuario` AS `Id_Tipo_Usuario`,
    t.`Tipo_Usuario` AS `Tipo_Usuario`,
    t.`Descripcion` AS `Descripcion`,
    t.`Modifico` AS `Modifico`
FROM `Cat_Tipos_Usuarios` t;

CREATE OR REPLACE SQL SECURITY INVOKER VIEW `vsCat_Usuarios` AS
SELECT
    t.`Id_Usuario` AS `Id_Usuario`,
    t.`Clave_Usuario` AS `Clave_Usuario`,
    t.`Nombre` AS `Nombre`,
    t.`Paterno` AS `Paterno`,
    t.`Materno` AS `Materno`,
    t.`Iniciales` AS `Iniciales`,
    t.`Tipo_Usuario` AS `Tipo_Usuario`,
    t.`Nick` AS `Nick`,
    t.`Pass` AS `Pass`,
    t.`Id_Dependencia` AS `Id_Dependencia`,
    d.`Dependencia` AS `Dependencia`,
    t.`Fecha_Ingreso` AS `Fecha_Ingreso`,
    t.`Fecha_Baja` AS `Fecha_Baja`,
    t.`Estatus` AS `Estatus`,
    t.`Foto` AS `Foto`,
    t.`Modifico` AS `Modifico`
FROM Cat_Usuarios t LEFT JOIN Cat_Dependencias d ON d.Id_Dependencia = t.Id_Dependencia;

CREATE OR REPLACE SQL SECURITY INVOKER VIEW `vsConfiguraciones` AS
SELECT
    t.`Configurar` AS `Configurar`,
    t.`Valor` AS `Valor`,
    t.`Fecha_Cambio` AS `Fecha_Cambio`,
    t.`Valor_Anterior` AS `Valor_Anterior`,
    t.`Fecha_Anterior` AS `Fecha_Anterior`,
    t.`Modifico` AS `Modifico`
FROM `Configuraciones` t;

CREATE OR REPLACE SQL SECURITY INVOKER VIEW `vsEmpresa` AS
SELECT
    t.`Representante` AS `Representante`,
    t.`Nombre_Comercial` AS `Nombre_Comercial`,
    t.`Nombre_Fiscal` AS `Nombre_Fiscal`,
    t.`RFC` AS `RFC`,
    t.`Domicilio` AS `Domicilio`,
    t.`Colonia` AS `Colonia`,
    t.`Ciudad` AS `Ciudad`,
    t.`Estado` AS `Estado`,
    t.`CP` AS `CP`,
    t.`Eslogan` AS `Eslogan`,
    t.`Logo` AS `Logo`,
    t.`Direccion_IP` AS `Direccion_IP`,
    t.`Fecha_Instalacion` AS `Fecha_Instalacion`,
    t.`Fecha_Caducidad` AS `Fecha_Caducidad`,
    t.`Licencia` AS `Licencia`
FROM `Empresa` t;

CREATE OR REPLACE SQL SECURITY INVOKER VIEW `vsProyectos` AS
SELECT
    p.`Id_Proyecto` AS `Id_Proyecto`,
    p.`Num_Proyecto` AS `Num_Proyecto`,
    p.`Clave_Presupuestal` AS `Clave_Presupuestal`,
    p.`Proyecto` AS `Proyecto`,
    p.`Responsable` AS `Responsable`,
    p.`Responsable_Cargo` AS `Responsable_Cargo`,
    p.`Responsable_Correo` AS `Responsable_Correo`,
    p.`Corresponsable` AS `Corresponsable`,
    p.`Corresponsable_Cargo` AS `Corresponsable_Cargo`,
    p.`Corresponsable_Correo` AS `Corresponsable_Correo`,
    p.`Modelo_Educativo` AS `Modelo_Educativo`,
    p.`Modelo_Gestion` AS `Modelo_Gestion`,
    p.`Fecha_Inicial` AS `Fecha_Inicial`,
    p.`Fecha_Final` AS `Fecha_Final`,
    p.`Costo` AS `Costo`,
    p.`Id_Subdependencia` AS `Id_Subdependencia`,
    s.`Num_Subdependencia` AS `Num_Subdependencia`,
    CONCAT(s.Num_Subdependencia, ' ', s.Subdependencia) AS `Subdependencia`,
    s.`Id_Dependencia` AS `Id_Dependencia`,
    CONCAT(d.Num_Dependencia, ' ', d.Dependencia) AS `Dependencia`,
    s.`Titular` AS `Titular`,
    s.`Titular_Cargo` AS `Titular_Cargo`,
    s.`Titular_Correo` AS `Titular_Correo`,
    s.`Administrador` AS `Administrador`,
    s.`Administrador_Cargo` AS `Administrador_Cargo`,
    s.`Administrador_Correo` AS `Administrador_Correo`,
    p.`Cuerpo_Academico` AS `Cuerpo_Academico`,
    p.`Lineas_Generacion` AS `Lineas_Generacion`,
    p.`Situacion_Actual` AS `Situacion_Actual`,
    p.`Situacion_Esperada` AS `Situacion_Esperada`,
    p.`Antecedentes` AS `Antecedentes`,
    p.`Objetivo_General` AS `Objetivo_General`,
    p.`Metodologia` AS `Metodologia`,
    p.`Observaciones` AS `Observaciones`,
    p.`Estatus` AS `Estatus`,
    p.`Id_Proyecto_Anterior` AS `Id_Proyecto_Anterior`,
    p.`Identificacion` AS `Identificacion`,
    p.`Alineacion` AS `Alineacion`,
    p.`Justificacion` AS `Justificacion`,
    p.`Tecnica` AS `Tecnica`,
    p.`Presupuestal` AS `Presupuestal`,
    p.`Codigo_Presupuestal` AS `Codigo_Presupuestal`,
    p.`Modifico` AS `Modifico`
FROM Proyectos p JOIN Cat_Subdependencias s ON s.Id_Subdependencia = p.Id_Subdependencia JOIN Cat_Dependencias d ON d.Id_Dependencia = s.Id_Dependencia;

CREATE OR REPLACE SQL SECURITY INVOKER VIEW `vsProyectos_Actividades` AS
SELECT
    t.`Id_Proyecto` AS `Id_Proyecto`,
    t.`Id_Objetivo_Especifico` AS `Id_Objetivo_Especifico`,
    t.`Id_Meta` AS `Id_Meta`,
    t.`Id_Actividad` AS `Id_Actividad`,
    t.`Num_Actividad` AS `Num_Actividad`,
    t.`Actividad` AS `Actividad`,
    t.`Medida` AS `Medida`,
    t.`Programada` AS `Programada`,
    t.`Enero` AS `Enero`,
    t.`Febrero` AS `Febrero`,
    t.`Marzo` AS `Marzo`,
    t.`Abril` AS `Abril`,
    t.`Mayo` AS `Mayo`,
    t.`Junio` AS `Junio`,
    t.`Julio` AS `Julio`,
    t.`Agosto` AS `Agosto`,
    t.`Septiembre` AS `Septiembre`,
    t.`Octubre` AS `Octubre`,
    t.`Noviembre` AS `Noviembre`,
    t.`Diciembre` AS `Diciembre`,
    t.`Cantidad` AS `Cantidad`,
    t.`Modifico` AS `Modifico`
FROM Proyectos_Actividades t;

CREATE OR REPLACE SQL SECURITY INVOKER VIEW `vsProyectos_Adjuntos` AS
SELECT
    t.`Id_Proyecto` AS `Id_Proyecto`,
    t.`Id_Adjunto` AS `Id_Adjunto`,
    t.`Nombre` AS `Nombre`,
    t.`Descripcion` AS `Descripcion`,
    t.`Tipo` AS `Tipo`,
    t.`Adjunto` AS `Adjunto`,
    t.`Adjunto_Extension` AS `Adjunto_Extension`,
    t.`Modifico` AS `Modifico`
FROM `Proyectos_Adjuntos` t;

CREATE OR REPLACE SQL SECURITY INVOKER VIEW `vsProyectos_Beneficiarios` AS
SELECT
    t.`Id_Proyecto` AS `Id_Proyecto`,
    t.`Beneficiario` AS `Beneficiario`,
    t.`Directos_Hombre` AS `Directos_Hombre`,
    t.`Directos_Mujer` AS `Directos_Mujer`,
    t.`Indirectos_Hombre` AS `Indirectos_Hombre`,
    t.`Indirectos_Mujer` AS `Indirectos_Mujer`,
    t.`Modifico` AS `Modifico`
FROM `Proyectos_Beneficiarios` t;

CREATE OR REPLACE SQL SECURITY INVOKER VIEW `vsProyectos_Concentrados` AS
SELECT
    p.`Id_Proyecto` AS `Id_Proyecto`,
    p.`Num_Proyecto` AS `Num_Proyecto`,
    p.`Clave_Presupuestal` AS `Clave_Presupuestal`,
    p.`Proyecto` AS `Proyecto`,
    p.`Fecha_Inicial` AS `Fecha_Inicial`,
    p.`Fecha_Final` AS `Fecha_Final`,
    p.`Costo` AS `Costo`,
    p.`Objetivo_General` AS `Objetivo_General`,
    d.`Id_Dependencia` AS `Id_Dependencia`,
    CONCAT(d.Num_Dependencia, ' ', d.Dependencia) AS `Dependencia`,
    p.`Id_Subdependencia` AS `Id_Subdependencia`,
    CONCAT(s.Num_Subdependencia, ' ', s.Subdependencia) AS `Subdependencia`,
    ps.`Id_Subfuente` AS `Id_Subfuente`,
    CONCAT(sf.Num_Subfuente, ' ', sf.Subfuente) AS `Subfuente`,
    ps.`Aportacion` AS `Aportacion`,
    k.Capitulo AS `Capitulo`,
    k.Sum_Costo AS `Sum_Costo`,
    k.Capitulo_2000 AS `Capitulo_2000`,
    k.Capitulo_3000 AS `Capitulo_3000`,
    k.Capitulo_4000 AS `Capitulo_4000`,
    k.Capitulo_5000 AS `Capitulo_5000`,
    k.Capitulo_6000 AS `Capitulo_6000`
FROM Proyectos p JOIN Cat_Subdependencias s ON s.Id_Subdependencia = p.Id_Subdependencia JOIN Cat_Dependencias d ON d.Id_Dependencia = s.Id_Dependencia JOIN Proyectos_Subfuentes ps ON ps.Id_Proyecto = p.Id_Proyecto JOIN Cat_Subfuentes sf ON sf.Id_Subfuente = ps.Id_Subfuente LEFT JOIN (SELECT pp.Id_Proyecto, pp.Id_Subfuente, SUM(pp.Costo) AS Sum_Costo, MIN(LEFT(cp.Num_Partida, 1)) AS Capitulo, SUM(CASE WHEN LEFT(cp.Num_Partida, 1) = '2' THEN pp.Costo ELSE 0 END) AS Capitulo_2000, SUM(CASE WHEN LEFT(cp.Num_Partida, 1) = '3' THEN pp.Costo ELSE 0 END) AS Capitulo_3000, SUM(CASE WHEN LEFT(cp.Num_Partida, 1) = '4' THEN pp.Costo ELSE 0 END) AS Capitulo_4000, SUM(CASE WHEN LEFT(cp.Num_Partida, 1) = '5' THEN pp.Costo ELSE 0 END) AS Capitulo_5000, SUM(CASE WHEN LEFT(cp.Num_Partida, 1) = '6' THEN pp.Costo ELSE 0 END) AS Capitulo_6000 FROM Proyectos_Partidas pp JOIN Cat_Partidas cp ON cp.Id_Partida = pp.Id_Partida GROUP BY pp.Id_Proyecto, pp.Id_Subfuente) k ON k.Id_Proyecto = p.Id_Proyecto AND k.Id_Subfuente = ps.Id_Subfuente;

CREATE OR REPLACE SQL SECURITY INVOKER VIEW `vsProyectos_conLineasAccion` AS
SELECT
    COALESCE(l.Id_Funcion, v.Id_Funcion) AS `Id_Funcion`,
    l.`Id_Programa` AS `Id_Programa`,
    v.`Id_Objetivo_Gral` AS `Id_Objetivo_Gral`,
    l.`Id_Subprograma` AS `Id_Subprograma`,
    pa.`Id_Linea_Estrategica` AS `Id_Linea_Estrategica`,
    l.`Linea_Estrategica` AS `Linea_Estrategica`,
    pa.`Id_Proyecto` AS `Id_Proyecto`
FROM Proyectos_PA_2010 pa JOIN Vision_Estrategica_PA_Linea l ON l.Id_Gestion = pa.Id_Gestion AND l.Id_Linea_Estrategica = pa.Id_Linea_Estrategica LEFT JOIN Vision_Estrategica_PA v ON v.Id_Gestion = l.Id_Gestion AND v.Id_Programa = l.Id_Programa;

CREATE OR REPLACE SQL SECURITY INVOKER VIEW `vsProyectos_conPartidas` AS
SELECT
    p.`Num_Proyecto` AS `Num_Proyecto`,
    p.`Clave_Presupuestal` AS `Clave_Presupuestal`,
    p.`Modelo_Educativo` AS `Modelo_Educativo`,
    p.`Modelo_Gestion` AS `Modelo_Gestion`,
    p.`Proyecto` AS `Proyecto`,
    p.`Responsable` AS `Responsable`,
    p.`Responsable_Cargo` AS `Responsable_Cargo`,
    p.`Corresponsable` AS `Corresponsable`,
    p.`Corresponsable_Cargo` AS `Corresponsable_Cargo`,
    p.`Fecha_Inicial` AS `Fecha_Inicial`,
    p.`Fecha_Final` AS `Fecha_Final`,
    p.`Costo` AS `Costo`,
    d.`Num_Dependencia` AS `Num_Dependencia`,
    d.`Dependencia` AS `Dependencia`,
    s.`Num_Subdependencia` AS `Num_Subdependencia`,
    s.`Subdependencia` AS `Subdependencia`,
    oe.`Num_Objetivo_Especifico` AS `Num_Objetivo_Especifico`,
    oe.`Objetivo_Especifico` AS `Objetivo_Especifico`,
    me.`Num_Meta` AS `Num_Meta`,
    me.`Meta` AS `Meta`,
    ac.`Num_Actividad` AS `Num_Actividad`,
    ac.`Actividad` AS `Actividad`,
    ac.`Medida` AS `Medida`,
    ac.`Programada` AS `Programada`,
    ac.Enero AS `Act_Enero`,
    ac.Febrero AS `Act_Febrero`,
    ac.Marzo AS `Act_Marzo`,
    ac.Abril AS `Act_Abril`,
    ac.Mayo AS `Act_Mayo`,
    ac.Junio AS `Act_Junio`,
    ac.Julio AS `Act_Julio`,
    ac.Agosto AS `Act_Agosto`,
    ac.Septiembre AS `Act_Septiembre`,
    ac.Octubre AS `Act_Octubre`,
    ac.Noviembre AS `Act_Noviembre`,
    ac.Diciembre AS `Act_Diciembre`,
    ac.Cantidad AS `Act_Cantidad`,
    cp.`Num_Partida` AS `Num_Partida`,
    cp.`Partida` AS `Partida`,
    pp.Enero AS `Part_Enero`,
    pp.Febrero AS `Part_Febrero`,
    pp.Marzo AS `Part_Marzo`,
    pp.Abril AS `Part_Abril`,
    pp.Mayo AS `Part_Mayo`,
    pp.Junio AS `Part_Junio`,
    pp.Julio AS `Part_Julio`,
    pp.Agosto AS `Part_Agosto`,
    pp.Septiembre AS `Part_Septiembre`,
    pp.Octubre AS `Part_Octubre`,
    pp.Noviembre AS `Part_Noviembre`,
    pp.Diciembre AS `Part_Diciembre`,
    pp.Costo AS `Part_Costo`
FROM Proyectos p JOIN Cat_Subdependencias s ON s.Id_Subdependencia = p.Id_Subdependencia JOIN Cat_Dependencias d ON d.Id_Dependencia = s.Id_Dependencia JOIN Proyectos_ObjetivosEspecificos oe ON oe.Id_Proyecto = p.Id_Proyecto JOIN Proyectos_Metas me ON me.Id_Proyecto = oe.Id_Proyecto AND me.Id_Objetivo_Especifico = oe.Id_Objetivo_Especifico JOIN Proyectos_Actividades ac ON ac.Id_Proyecto = me.Id_Proyecto AND ac.Id_Objetivo_Especifico = me.Id_Objetivo_Especifico AND ac.Id_Meta = me.Id_Meta JOIN Proyectos_Partidas pp ON pp.Id_Proyecto = ac.Id_Proyecto AND pp.Id_Objetivo_Especifico = ac.Id_Objetivo_Especifico AND pp.Id_Meta = ac.Id_Meta AND pp.Id_Actividad = ac.Id_Actividad JOIN Cat_Partidas cp ON cp.Id_Partida = pp.Id_Partida;

CREATE OR REPLACE SQL SECURITY INVOKER VIEW `vsProyectos_Control` AS
SELECT
    d.`Id_Dependencia` AS `Id_Dependencia`,
    d.`Num_Dependencia` AS `Num_Dependencia`,
    d.`Dependencia` AS `Dependencia`,
    p.`Id_Subdependencia` AS `Id_Subdependencia`,
    s.`Num_Subdependencia` AS `Num_Subdependencia`,
    s.`Subdependencia` AS `Subdependencia`,
    p.`Id_Proyecto` AS `Id_Proyecto`,
    p.`Num_Proyecto` AS `Num_Proyecto`,
    p.`Proyecto` AS `Proyecto`,
    CAST('' AS CHAR(200)) AS `Fuente`,
    p.`Estatus` AS `Estatus`,
    p.`Identificacion` AS `Identificacion`,
    p.`Alineacion` AS `Alineacion`,
    p.`Justificacion` AS `Justificacion`,
    p.`Tecnica` AS `Tecnica`,
    p.`Presupuestal` AS `Presupuestal`,
    p.`Codigo_Presupuestal` AS `Codigo_Presupuestal`,
    p.Costo AS `Autorizado`,
    COALESCE(g.Programado, 0) AS `Programado`
FROM Proyectos p JOIN Cat_Subdependencias s ON s.Id_Subdependencia = p.Id_Subdependencia JOIN Cat_Dependencias d ON d.Id_Dependencia = s.Id_Dependencia LEFT JOIN (SELECT Id_Proyecto, SUM(Costo) AS Programado FROM Proyectos_Partidas GROUP BY Id_Proyecto) g ON g.Id_Proyecto = p.Id_Proyecto;

CREATE OR REPLACE SQL SECURITY INVOKER VIEW `vsProyectos_Memorias` AS
SELECT
    t.`Id_Proyecto` AS `Id_Proyecto`,
    t.`Id_Partida` AS `Id_Partida`,
    t.`Justificacion` AS `Justificacion`,
    t.`Modifico` AS `Modifico`,
    cp.`Num_Partida` AS `Num_Partida`,
    cp.`Partida` AS `Partida`
FROM Proyectos_Memorias t JOIN Cat_Partidas cp ON cp.Id_Partida = t.Id_Partida;

CREATE OR REPLACE SQL SECURITY INVOKER VIEW `vsProyectos_Memorias_Detalle` AS
SELECT
    t.`Id_Proyecto` AS `Id_Proyecto`,
    t.`Id_Partida` AS `Id_Partida`,
    t.`Consecutivo` AS `Consecutivo`,
    t.`Descripcion` AS `Descripcion`,
    t.`Unidad` AS `Unidad`,
    t.`Cantidad` AS `Cantidad`,
    t.`Costo_Unitario` AS `Costo_Unitario`,
    t.`Subtotal` AS `Subtotal`,
    t.`IVA` AS `IVA`,
    t.`Costo_Total` AS `Costo_Total`,
    t.`Observaciones` AS `Observaciones`,
    t.`Modifico` AS `Modifico`
FROM `Proyectos_Memorias_Detalle` t;

CREATE OR REPLACE SQL SECURITY INVOKER VIEW `vsProyectos_Memorias_Reporte` AS
SELECT
    p.`Id_Proyecto` AS `Id_Proyecto`,
    p.`Num_Proyecto` AS `Num_Proyecto`,
    p.`Clave_Presupuestal` AS `Clave_Presupuestal`,
    p.`Proyecto` AS `Proyecto`,
    p.`Fecha_Inicial` AS `Fecha_Inicial`,
    p.`Fecha_Final` AS `Fecha_Final`,
    p.`Costo` AS `Costo`,
    p.`Modelo_Educativo` AS `Modelo_Educativo`,
    p.`Modelo_Gestion` AS `Modelo_Gestion`,
    CONCAT(s.Num_Subdependencia, ' ', s.Subdependencia) AS `Subdependencia`,
    CONCAT(d.Num_Dependencia, ' ', d.Dependencia) AS `Dependencia`,
    p.`Estatus` AS `Estatus`,
    m.`Id_Partida` AS `Id_Partida`,
    cp.`Num_Partida` AS `Num_Partida`,
    cp.`Partida` AS `Partida`,
    m.Justificacion AS `Justificacion`,
    md.`Descripcion` AS `Descripcion`,
    md.`Unidad` AS `Unidad`,
    md.Cantidad AS `Cantidad`,
    md.`Costo_Unitario` AS `Costo_Unitario`,
    md.`Subtotal` AS `Subtotal`,
    md.`IVA` AS `IVA`,
    md.`Costo_Total` AS `Costo_Total`,
    md.Observaciones AS `Observaciones`
FROM Proyectos p JOIN Cat_Subdependencias s ON s.Id_Subdependencia = p.Id_Subdependencia JOIN Cat_Dependencias d ON d.Id_Dependencia = s.Id_Dependencia JOIN Proyectos_Memorias m ON m.Id_Proyecto = p.Id_Proyecto JOIN Cat_Partidas cp ON cp.Id_Partida = m.Id_Partida JOIN Proyectos_Memorias_Detalle md ON md.Id_Proyecto = m.Id_Proyecto AND md.Id_Partida = m.Id_Partida;

CREATE OR REPLACE SQL SECURITY INVOKER VIEW `vsProyectos_Metas` AS
SELECT
    t.`Id_Proyecto` AS `Id_Proyecto`,
    t.`Id_Objetivo_Especifico` AS `Id_Objetivo_Especifico`,
    t.`Id_Meta` AS `Id_Meta`,
    t.`Num_Meta` AS `Num_Meta`,
    t.`Meta` AS `Meta`,
    t.`Modifico` AS `Modifico`
FROM `Proyectos_Metas` t;

CREATE OR REPLACE SQL SECURITY INVOKER VIEW `vsProyectos_ObjetivosEspecificos` AS
SELECT
    t.`Id_Proyecto` AS `Id_Proyecto`,
    t.`Id_Objetivo_Especifico` AS `Id_Objetivo_Especifico`,
    t.`Num_Objetivo_Especifico` AS `Num_Objetivo_Especifico`,
    t.`Objetivo_Especifico` AS `Objetivo_Especifico`,
    t.`Id_Subprograma` AS `Id_Subprograma`,
    sp.`Num_Subprograma` AS `Num_Subprograma`,
    sp.`Subprograma` AS `Subprograma`,
    t.`Id_Programa` AS `Id_Programa`,
    pr.`Num_Programa` AS `Num_Programa`,
    pr.`Programa` AS `Programa`,
    t.`Modifico` AS `Modifico`
FROM Proyectos_ObjetivosEspecificos t LEFT JOIN Cat_Subprogramas sp ON sp.Id_Subprograma = t.Id_Subprograma LEFT JOIN Cat_Programas pr ON pr.Id_Programa = t.Id_Programa;

CREATE OR REPLACE SQL SECURITY INVOKER VIEW `vsProyectos_PA_2010` AS
SELECT
    pa.`Id_Proyecto` AS `Id_Proyecto`,
    l.`Id_Programa` AS `Id_Programa`,
    COALESCE(l.Id_Funcion, v.Id_Funcion) AS `Id_Funcion`,
    v.`Id_Objetivo_Gral` AS `Id_Objetivo_Gral`,
    l.`Id_Subprograma` AS `Id_Subprograma`,
    pa.`Id_Linea_Estrategica` AS `Id_Linea_Estrategica`,
    l.`Linea_Estrategica` AS `Linea_Estrategica`,
    pa.`Modifico` AS `Modifico`
FROM Proyectos_PA_2010 pa JOIN Vision_Estrategica_PA_Linea l ON l.Id_Gestion = pa.Id_Gestion AND l.Id_Linea_Estrategica = pa.Id_Linea_Estrategica LEFT JOIN Vision_Estrategica_PA v ON v.Id_Gestion = l.Id_Gestion AND v.Id_Programa = l.Id_Programa;

CREATE OR REPLACE SQL SECURITY INVOKER VIEW `vsProyectos_Partidas` AS
SELECT
    t.`Id_Proyecto` AS `Id_Proyecto`,
    t.`Id_Objetivo_Especifico` AS `Id_Objetivo_Especifico`,
    t.`Id_Meta` AS `Id_Meta`,
    t.`Id_Actividad` AS `Id_Actividad`,
    t.`Id_Partida` AS `Id_Partida`,
    t.`Id_Subfuente` AS `Id_Subfuente`,
    sf.`Num_Subfuente` AS `Num_Subfuente`,
    sf.`Subfuente` AS `Subfuente`,
    cp.`Num_Partida` AS `Num_Partida`,
    cp.`Partida` AS `Partida`,
    t.`Enero` AS `Enero`,
    t.`Febrero` AS `Febrero`,
    t.`Marzo` AS `Marzo`,
    t.`Abril` AS `Abril`,
    t.`Mayo` AS `Mayo`,
    t.`Junio` AS `Junio`,
    t.`Julio` AS `Julio`,
    t.`Agosto` AS `Agosto`,
    t.`Septiembre` AS `Septiembre`,
    t.`Octubre` AS `Octubre`,
    t.`Noviembre` AS `Noviembre`,
    t.`Diciembre` AS `Diciembre`,
    t.`Costo` AS `Costo`,
    t.`Modifico` AS `Modifico`
FROM Proyectos_Partidas t JOIN Cat_Subfuentes sf ON sf.Id_Subfuente = t.Id_Subfuente JOIN Cat_Partidas cp ON cp.Id_Partida = t.Id_Partida;

CREATE OR REPLACE SQL SECURITY INVOKER VIEW `vsProyectos_PDI_2018_Objetivos` AS
SELECT
    t.`Id_Proyecto` AS `Id_Proyecto`,
    t.`Id_Objetivo` AS `Id_Objetivo`,
    t.`Id_Reto` AS `Id_Reto`,
    a.`Num_Atributo` AS `Num_Atributo`,
    o.`Num_Objetivo` AS `Num_Objetivo`,
    r.`Num_Reto` AS `Num_Reto`,
    o.`Objetivo` AS `Objetivo`
FROM Proyectos_PDI_2018_Objetivos t JOIN Vision_Estrategica_PDI_Objetivos o ON o.Id_Objetivo = t.Id_Objetivo JOIN Vision_Estrategica_PDI_Retos r ON r.Id_Reto = t.Id_Reto JOIN Vision_Estrategica_PDI a ON a.Id_Atributo = o.Id_Atributo;

CREATE OR REPLACE SQL SECURITY INVOKER VIEW `vsProyectos_PDI_2018_Politicas` AS
SELECT
    t.`Id_Proyecto` AS `Id_Proyecto`,
    t.`Id_Politica` AS `Id_Politica`,
    pi.`Num_Politica` AS `Num_Politica`,
    pi.`Politica` AS `Politica`
FROM Proyectos_PDI_2018_Politicas t JOIN Cat_Politicas_Institucionales pi ON pi.Id_Politica = t.Id_Politica;

CREATE OR REPLACE SQL SECURITY INVOKER VIEW `vsProyectos_Regiones` AS
SELECT
    t.`Id_Proyecto` AS `Id_Proyecto`,
    t.`Region` AS `Region`,
    t.`Municipio` AS `Municipio`,
    t.`Localidad` AS `Localidad`,
    t.`Modifico` AS `Modifico`
FROM `Proyectos_Regiones` t;

CREATE OR REPLACE SQL SECURITY INVOKER VIEW `vsProyectos_Subfuentes` AS
SELECT
    t.`Id_Proyecto` AS `Id_Proyecto`,
    t.`Id_Subfuente` AS `Id_Subfuente`,
    sf.`Num_Subfuente` AS `Num_Subfuente`,
    sf.`Subfuente` AS `Subfuente`,
    t.`Aportacion` AS `Aportacion`,
    t.`Modifico` AS `Modifico`
FROM Proyectos_Subfuentes t JOIN Cat_Subfuentes sf ON sf.Id_Subfuente = t.Id_Subfuente;

CREATE OR REPLACE SQL SECURITY INVOKER VIEW `vsProyectos_Subfuentes_Sumas` AS
SELECT
    sf.`Num_Subfuente` AS `Num_Subfuente`,
    sf.`Subfuente` AS `Subfuente`,
    SUM(pp.Enero) AS `Sum_Enero`,
    SUM(pp.Febrero) AS `Sum_Febrero`,
    SUM(pp.Marzo) AS `Sum_Marzo`,
    SUM(pp.Abril) AS `Sum_Abril`,
    SUM(pp.Mayo) AS `Sum_Mayo`,
    SUM(pp.Junio) AS `Sum_Junio`,
    SUM(pp.Julio) AS `Sum_Julio`,
    SUM(pp.Agosto) AS `Sum_Agosto`,
    SUM(pp.Septiembre) AS `Sum_Septiembre`,
    SUM(pp.Octubre) AS `Sum_Octubre`,
    SUM(pp.Noviembre) AS `Sum_Noviembre`,
    SUM(pp.Diciembre) AS `Sum_Diciembre`,
    SUM(pp.Costo) AS `Sum_Costo`
FROM Proyectos_Partidas pp JOIN Cat_Partidas cp ON cp.Id_Partida = pp.Id_Partida JOIN Cat_Subfuentes sf ON sf.Id_Subfuente = pp.Id_Subfuente
GROUP BY sf.Id_Subfuente, sf.Num_Subfuente, sf.Subfuente;

CREATE OR REPLACE SQL SECURITY INVOKER VIEW `vsProyectosPartidas_Codigos` AS
SELECT
    pp.`Id_Proyecto` AS `Id_Proyecto`,
    pp.`Id_Partida` AS `Id_Partida`,
    CONCAT(p.Clave_Presupuestal, '-', cp.Num_Partida) AS `Codigo_Presupuestal`,
    cp.`Num_Partida` AS `Num_Partida`,
    cp.`Partida` AS `Partida`,
    SUM(pp.Enero) AS `Sum_Enero`,
    SUM(pp.Febrero) AS `Sum_Febrero`,
    SUM(pp.Marzo) AS `Sum_Marzo`,
    SUM(pp.Abril) AS `Sum_Abril`,
    SUM(pp.Mayo) AS `Sum_Mayo`,
    SUM(pp.Junio) AS `Sum_Junio`,
    SUM(pp.Julio) AS `Sum_Julio`,
    SUM(pp.Agosto) AS `Sum_Agosto`,
    SUM(pp.Septiembre) AS `Sum_Septiembre`,
    SUM(pp.Octubre) AS `Sum_Octubre`,
    SUM(pp.Noviembre) AS `Sum_Noviembre`,
    SUM(pp.Diciembre) AS `Sum_Diciembre`,
    SUM(pp.Costo) AS `Sum_Costo`,
    p.`Num_Proyecto` AS `Num_Proyecto`,
    p.`Proyecto` AS `Proyecto`,
    p.`Fecha_Inicial` AS `Fecha_Inicial`,
    p.`Fecha_Final` AS `Fecha_Final`,
    p.Costo AS `Costo`,
    p.`Estatus` AS `Estatus`,
    p.`Responsable` AS `Responsable`,
    s.`Titular` AS `Titular`,
    s.`Administrador` AS `Administrador`,
    CONCAT(d.Num_Dependencia, ' ', d.Dependencia) AS `Dependencia`,
    CONCAT(s.Num_Subdependencia, ' ', s.Subdependencia) AS `Subdependencia`
FROM Proyectos_Partidas pp JOIN Cat_Partidas cp ON cp.Id_Partida = pp.Id_Partida JOIN Proyectos p JOIN Cat_Subdependencias s ON s.Id_Subdependencia = p.Id_Subdependencia JOIN Cat_Dependencias d ON d.Id_Dependencia = s.Id_Dependencia ON p.Id_Proyecto = pp.Id_Proyecto
GROUP BY pp.Id_Proyecto, pp.Id_Partida;

CREATE OR REPLACE SQL SECURITY INVOKER VIEW `vsProyectosPartidas_Resumen` AS
SELECT
    pp.`Id_Proyecto` AS `Id_Proyecto`,
    pp.`Id_Partida` AS `Id_Partida`,
    cp.`Num_Partida` AS `Num_Partida`,
    cp.`Partida` AS `Partida`,
    SUM(pp.Enero) AS `Sum_Enero`,
    SUM(pp.Febrero) AS `Sum_Febrero`,
    SUM(pp.Marzo) AS `Sum_Marzo`,
    SUM(pp.Abril) AS `Sum_Abril`,
    SUM(pp.Mayo) AS `Sum_Mayo`,
    SUM(pp.Junio) AS `Sum_Junio`,
    SUM(pp.Julio) AS `Sum_Julio`,
    SUM(pp.Agosto) AS `Sum_Agosto`,
    SUM(pp.Septiembre) AS `Sum_Septiembre`,
    SUM(pp.Octubre) AS `Sum_Octubre`,
    SUM(pp.Noviembre) AS `Sum_Noviembre`,
    SUM(pp.Diciembre) AS `Sum_Diciembre`,
    SUM(pp.Costo) AS `Sum_Costo`,
    p.`Num_Proyecto` AS `Num_Proyecto`,
    p.`Proyecto` AS `Proyecto`,
    p.`Responsable` AS `Responsable`,
    p.`Fecha_Inicial` AS `Fecha_Inicial`,
    p.`Fecha_Final` AS `Fecha_Final`,
    p.Costo AS `Costo`,
    p.`Estatus` AS `Estatus`,
    s.`Num_Subdependencia` AS `Num_Subdependencia`,
    s.`Subdependencia` AS `Subdependencia`,
    d.`Num_Dependencia` AS `Num_Dependencia`,
    d.`Dependencia` AS `Dependencia`,
    s.`Titular` AS `Titular`,
    s.`Administrador` AS `Administrador`
FROM Proyectos_Partidas pp JOIN Cat_Partidas cp ON cp.Id_Partida = pp.Id_Partida JOIN Proyectos p JOIN Cat_Subdependencias s ON s.Id_Subdependencia = p.Id_Subdependencia JOIN Cat_Dependencias d ON d.Id_Dependencia = s.Id_Dependencia ON p.Id_Proyecto = pp.Id_Proyecto
GROUP BY pp.Id_Proyecto, pp.Id_Partida;

CREATE OR REPLACE SQL SECURITY INVOKER VIEW `vsResumenPresupuestal_Codigos_Exportacion` AS
SELECT
    pr.Id_Funcion AS `FUNCION`,
    RIGHT(pr.Num_Programa, 2) AS `PROGRAMA`,
    sp.Num_Subprograma AS `SUBPROGRAMA`,
    d.Num_Dependencia AS `DEPENDENCIA`,
    RIGHT(p.Num_Proyecto, 4) AS `PROYECTO`,
    cp.Num_Partida AS `PARTIDA`,
    SUM(pp.Enero) AS `ENERO`,
    SUM(pp.Febrero) AS `FEBRERO`,
    SUM(pp.Marzo) AS `MARZO`,
    SUM(pp.Abril) AS `ABRIL`,
    SUM(pp.Mayo) AS `MAYO`,
    SUM(pp.Junio) AS `JUNIO`,
    SUM(pp.Julio) AS `JULIO`,
    SUM(pp.Agosto) AS `AGOSTO`,
    SUM(pp.Septiembre) AS `SEPTIEMBRE`,
    SUM(pp.Octubre) AS `OCTUBRE`,
    SUM(pp.Noviembre) AS `NOVIEMBRE`,
    SUM(pp.Diciembre) AS `DICIEMBRE`,
    pp.`Id_Proyecto` AS `Id_Proyecto`
FROM Proyectos_Partidas pp JOIN Cat_Partidas cp ON cp.Id_Partida = pp.Id_Partida JOIN Proyectos_ObjetivosEspecificos oe ON oe.Id_Proyecto = pp.Id_Proyecto AND oe.Id_Objetivo_Especifico = pp.Id_Objetivo_Especifico JOIN Cat_Programas pr ON pr.Id_Programa = oe.Id_Programa JOIN Cat_Subprogramas sp ON sp.Id_Subprograma = oe.Id_Subprograma JOIN Proyectos p ON p.Id_Proyecto = pp.Id_Proyecto JOIN Cat_Subdependencias s ON s.Id_Subdependencia = p.Id_Subdependencia JOIN Cat_Dependencias d ON d.Id_Dependencia = s.Id_Dependencia
GROUP BY pp.Id_Proyecto, pr.Id_Funcion, pr.Num_Programa, sp.Num_Subprograma, d.Num_Dependencia, p.Num_Proyecto, cp.Num_Partida;

CREATE OR REPLACE SQL SECURITY INVOKER VIEW `vsResumenPresupuestal_xCapitulo_xDependencia` AS
SELECT
    YEAR(p.Fecha_Inicial) AS `TELRELIN`,
    d.`Id_Dependencia` AS `Id_Dependencia`,
    d.`Num_Dependencia` AS `Num_Dependencia`,
    d.`Dependencia` AS `Dependencia`,
    COUNT(DISTINCT p.Id_Proyecto) AS `Num_Proyectos`,
    SUM(CASE WHEN LEFT(cp.Num_Partida, 1) = '1' THEN pp.Costo ELSE 0 END) AS `c1000`,
    SUM(CASE WHEN LEFT(cp.Num_Partida, 1) = '2' THEN pp.Costo ELSE 0 END) AS `c2000`,
    SUM(CASE WHEN LEFT(cp.Num_Partida, 1) = '3' THEN pp.Costo ELSE 0 END) AS `c3000`,
    SUM(CASE WHEN LEFT(cp.Num_Partida, 1) = '4' THEN pp.Costo ELSE 0 END) AS `c4000`,
    SUM(CASE WHEN LEFT(cp.Num_Partida, 1) = '5' THEN pp.Costo ELSE 0 END) AS `c5000`,
    SUM(CASE WHEN LEFT(cp.Num_Partida, 1) = '6' THEN pp.Costo ELSE 0 END) AS `c6000`,
    SUM(CASE WHEN LEFT(cp.Num_Partida, 1) = '7' THEN pp.Costo ELSE 0 END) AS `c7000`,
    SUM(pp.Costo) AS `Programado`,
    (SELECT SUM(x.Costo) FROM Proyectos x JOIN Cat_Subdependencias xs ON xs.Id_Subdependencia = x.Id_Subdependencia WHERE YEAR(x.Fecha_Inicial) = YEAR(p.Fecha_Inicial) AND xs.Id_Dependencia = d.Id_Dependencia) AS `Sum_Autorizado`
FROM Proyectos p JOIN Cat_Subdependencias s ON s.Id_Subdependencia = p.Id_Subdependencia JOIN Cat_Dependencias d ON d.Id_Dependencia = s.Id_Dependencia JOIN Proyectos_Partidas pp ON pp.Id_Proyecto = p.Id_Proyecto JOIN Cat_Partidas cp ON cp.Id_Partida = pp.Id_Partida
GROUP BY YEAR(p.Fecha_Inicial), d.Id_Dependencia;

CREATE OR REPLACE SQL SECURITY INVOKER VIEW `vsResumenPresupuestal_xCapitulo_xInstitucion` AS
SELECT
    (SELECT MIN(Nombre_Comercial) FROM Empresa) AS `Institucion`,
    COUNT(DISTINCT p.Id_Proyecto) AS `Num_Proyectos`,
    SUM(CASE WHEN LEFT(cp.Num_Partida, 1) = '1' THEN pp.Costo ELSE 0 END) AS `c1000`,
    SUM(CASE WHEN LEFT(cp.Num_Partida, 1) = '2' THEN pp.Costo ELSE 0 END) AS `c2000`,
    SUM(CASE WHEN LEFT(cp.Num_Partida, 1) = '3' THEN pp.Costo ELSE 0 END) AS `c3000`,
    SUM(CASE WHEN LEFT(cp.Num_Partida, 1) = '4' THEN pp.Costo ELSE 0 END) AS `c4000`,
    SUM(CASE WHEN LEFT(cp.Num_Partida, 1) = '5' THEN pp.Costo ELSE 0 END) AS `c5000`,
    SUM(CASE WHEN LEFT(cp.Num_Partida, 1) = '6' THEN pp.Costo ELSE 0 END) AS `c6000`,
    SUM(CASE WHEN LEFT(cp.Num_Partida, 1) = '7' THEN pp.Costo ELSE 0 END) AS `c7000`,
    SUM(pp.Costo) AS `Programado`,
    (SELECT SUM(x.Costo) FROM Proyectos x JOIN Cat_Subdependencias xs ON xs.Id_Subdependencia = x.Id_Subdependencia WHERE YEAR(x.Fecha_Inicial) = YEAR(p.Fecha_Inicial)) AS `Sum_Autorizado`
FROM Proyectos p JOIN Cat_Subdependencias s ON s.Id_Subdependencia = p.Id_Subdependencia JOIN Cat_Dependencias d ON d.Id_Dependencia = s.Id_Dependencia JOIN Proyectos_Partidas pp ON pp.Id_Proyecto = p.Id_Proyecto JOIN Cat_Partidas cp ON cp.Id_Partida = pp.Id_Partida
GROUP BY YEAR(p.Fecha_Inicial);

CREATE OR REPLACE SQL SECURITY INVOKER VIEW `vsResumenPresupuestal_xCapitulo_xProyecto` AS
SELECT
    YEAR(p.Fecha_Inicial) AS `TELRELIN`,
    d.`Id_Dependencia` AS `Id_Dependencia`,
    d.`Num_Dependencia` AS `Num_Dependencia`,
    d.`Dependencia` AS `Dependencia`,
    s.`Id_Subdependencia` AS `Id_Subdependencia`,
    s.`Num_Subdependencia` AS `Num_Subdependencia`,
    s.`Subdependencia` AS `Subdependencia`,
    p.`Id_Proyecto` AS `Id_Proyecto`,
    p.`Num_Proyecto` AS `Num_Proyecto`,
    p.`Proyecto` AS `Proyecto`,
    SUM(CASE WHEN LEFT(cp.Num_Partida, 1) = '1' THEN pp.Costo ELSE 0 END) AS `c1000`,
    SUM(CASE WHEN LEFT(cp.Num_Partida, 1) = '2' THEN pp.Costo ELSE 0 END) AS `c2000`,
    SUM(CASE WHEN LEFT(cp.Num_Partida, 1) = '3' THEN pp.Costo ELSE 0 END) AS `c3000`,
    SUM(CASE WHEN LEFT(cp.Num_Partida, 1) = '4' THEN pp.Costo ELSE 0 END) AS `c4000`,
    SUM(CASE WHEN LEFT(cp.Num_Partida, 1) = '5' THEN pp.Costo ELSE 0 END) AS `c5000`,
    SUM(CASE WHEN LEFT(cp.Num_Partida, 1) = '6' THEN pp.Costo ELSE 0 END) AS `c6000`,
    SUM(CASE WHEN LEFT(cp.Num_Partida, 1) = '7' THEN pp.Costo ELSE 0 END) AS `c7000`,
    SUM(pp.Costo) AS `Programado`,
    p.Costo AS `Autorizado`
FROM Proyectos p JOIN Cat_Subdependencias s ON s.Id_Subdependencia = p.Id_Subdependencia JOIN Cat_Dependencias d ON d.Id_Dependencia = s.Id_Dependencia JOIN Proyectos_Partidas pp ON pp.Id_Proyecto = p.Id_Proyecto JOIN Cat_Partidas cp ON cp.Id_Partida = pp.Id_Partida
GROUP BY p.Id_Proyecto;

CREATE OR REPLACE SQL SECURITY INVOKER VIEW `vsResumenPresupuestal_xCapitulo_xProyecto_xCodigo` AS
SELECT
    YEAR(p.Fecha_Inicial) AS `TELRELIN`,
    d.`Id_Dependencia` AS `Id_Dependencia`,
    d.`Num_Dependencia` AS `Num_Dependencia`,
    d.`Dependencia` AS `Dependencia`,
    s.`Id_Subdependencia` AS `Id_Subdependencia`,
    s.`Num_Subdependencia` AS `Num_Subdependencia`,
    s.`Subdependencia` AS `Subdependencia`,
    p.`Id_Proyecto` AS `Id_Proyecto`,
    p.`Num_Proyecto` AS `Num_Proyecto`,
    p.`Proyecto` AS `Proyecto`,
    cp.`Id_Partida` AS `Id_Partida`,
    cp.`Num_Partida` AS `Num_Partida`,
    cp.`Partida` AS `Partida`,
    CONCAT(p.Clave_Presupuestal, '-', cp.Num_Partida) AS `Codigo_Presupuestal`,
    SUM(CASE WHEN LEFT(cp.Num_Partida, 1) = '1' THEN pp.Costo ELSE 0 END) AS `c1000`,
    SUM(CASE WHEN LEFT(cp.Num_Partida, 1) = '2' THEN pp.Costo ELSE 0 END) AS `c2000`,
    SUM(CASE WHEN LEFT(cp.Num_Partida, 1) = '3' THEN pp.Costo ELSE 0 END) AS `c3000`,
    SUM(CASE WHEN LEFT(cp.Num_Partida, 1) = '4' THEN pp.Costo ELSE 0 END) AS `c4000`,
    SUM(CASE WHEN LEFT(cp.Num_Partida, 1) = '5' THEN pp.Costo ELSE 0 END) AS `c5000`,
    SUM(CASE WHEN LEFT(cp.Num_Partida, 1) = '6' THEN pp.Costo ELSE 0 END) AS `c6000`,
    SUM(CASE WHEN LEFT(cp.Num_Partida, 1) = '7' THEN pp.Costo ELSE 0 END) AS `c7000`,
    SUM(pp.Costo) AS `Programado`,
    p.Costo AS `Autorizado`
FROM Proyectos p JOIN Cat_Subdependencias s ON s.Id_Subdependencia = p.Id_Subdependencia JOIN Cat_Dependencias d ON d.Id_Dependencia = s.Id_Dependencia JOIN Proyectos_Partidas pp ON pp.Id_Proyecto = p.Id_Proyecto JOIN Cat_Partidas cp ON cp.Id_Partida = pp.Id_Partida
GROUP BY p.Id_Proyecto, pp.Id_Partida;

CREATE OR REPLACE SQL SECURITY INVOKER VIEW `vsResumenPresupuestal_xCapitulo_xProyecto_xFuente` AS
SELECT
    YEAR(p.Fecha_Inicial) AS `TELRELIN`,
    d.`Id_Dependencia` AS `Id_Dependencia`,
    d.`Num_Dependencia` AS `Num_Dependencia`,
    d.`Dependencia` AS `Dependencia`,
    s.`Id_Subdependencia` AS `Id_Subdependencia`,
    s.`Num_Subdependencia` AS `Num_Subdependencia`,
    s.`Subdependencia` AS `Subdependencia`,
    p.`Id_Proyecto` AS `Id_Proyecto`,
    p.`Num_Proyecto` AS `Num_Proyecto`,
    p.`Proyecto` AS `Proyecto`,
    sf.`Id_Subfuente` AS `Id_Subfuente`,
    sf.`Num_Subfuente` AS `Num_Subfuente`,
    sf.`Subfuente` AS `Subfuente`,
    SUM(CASE WHEN LEFT(cp.Num_Partida, 1) = '1' THEN pp.Costo ELSE 0 END) AS `c1000`,
    SUM(CASE WHEN LEFT(cp.Num_Partida, 1) = '2' THEN pp.Costo ELSE 0 END) AS `c2000`,
    SUM(CASE WHEN LEFT(cp.Num_Partida, 1) = '3' THEN pp.Costo ELSE 0 END) AS `c3000`,
    SUM(CASE WHEN LEFT(cp.Num_Partida, 1) = '4' THEN pp.Costo ELSE 0 END) AS `c4000`,
    SUM(CASE WHEN LEFT(cp.Num_Partida, 1) = '5' THEN pp.Costo ELSE 0 END) AS `c5000`,
    SUM(CASE WHEN LEFT(cp.Num_Partida, 1) = '6' THEN pp.Costo ELSE 0 END) AS `c6000`,
    SUM(CASE WHEN LEFT(cp.Num_Partida, 1) = '7' THEN pp.Costo ELSE 0 END) AS `c7000`,
    SUM(pp.Costo) AS `Programado`,
    p.Costo AS `Autorizado`
FROM Proyectos p JOIN Cat_Subdependencias s ON s.Id_Subdependencia = p.Id_Subdependencia JOIN Cat_Dependencias d ON d.Id_Dependencia = s.Id_Dependencia JOIN Proyectos_Partidas pp ON pp.Id_Proyecto = p.Id_Proyecto JOIN Cat_Partidas cp ON cp.Id_Partida = pp.Id_Partida LEFT JOIN Cat_Subfuentes sf ON sf.Id_Subfuente = pp.Id_Subfuente
GROUP BY p.Id_Proyecto, pp.Id_Subfuente;

CREATE OR REPLACE SQL SECURITY INVOKER VIEW `vsResumenPresupuestal_xCapitulo_xSubdependencia` AS
SELECT
    YEAR(p.Fecha_Inicial) AS `TELRELIN`,
    d.`Id_Dependencia` AS `Id_Dependencia`,
    d.`Num_Dependencia` AS `Num_Dependencia`,
    d.`Dependencia` AS `Dependencia`,
    s.`Id_Subdependencia` AS `Id_Subdependencia`,
    s.`Num_Subdependencia` AS `Num_Subdependencia`,
    s.`Subdependencia` AS `Subdependencia`,
    COUNT(DISTINCT p.Id_Proyecto) AS `Num_Proyectos`,
    SUM(CASE WHEN LEFT(cp.Num_Partida, 1) = '1' THEN pp.Costo ELSE 0 END) AS `c1000`,
    SUM(CASE WHEN LEFT(cp.Num_Partida, 1) = '2' THEN pp.Costo ELSE 0 END) AS `c2000`,
    SUM(CASE WHEN LEFT(cp.Num_Partida, 1) = '3' THEN pp.Costo ELSE 0 END) AS `c3000`,
    SUM(CASE WHEN LEFT(cp.Num_Partida, 1) = '4' THEN pp.Costo ELSE 0 END) AS `c4000`,
    SUM(CASE WHEN LEFT(cp.Num_Partida, 1) = '5' THEN pp.Costo ELSE 0 END) AS `c5000`,
    SUM(CASE WHEN LEFT(cp.Num_Partida, 1) = '6' THEN pp.Costo ELSE 0 END) AS `c6000`,
    SUM(CASE WHEN LEFT(cp.Num_Partida, 1) = '7' THEN pp.Costo ELSE 0 END) AS `c7000`,
    SUM(pp.Costo) AS `Programado`,
    (SELECT SUM(x.Costo) FROM Proyectos x JOIN Cat_Subdependencias xs ON xs.Id_Subdependencia = x.Id_Subdependencia WHERE YEAR(x.Fecha_Inicial) = YEAR(p.Fecha_Inicial) AND x.Id_Subdependencia = s.Id_Subdependencia) AS `Sum_Autorizado`
FROM Proyectos p JOIN Cat_Subdependencias s ON s.Id_Subdependencia = p.Id_Subdependencia JOIN Cat_Dependencias d ON d.Id_Dependencia = s.Id_Dependencia JOIN Proyectos_Partidas pp ON pp.Id_Proyecto = p.Id_Proyecto JOIN Cat_Partidas cp ON cp.Id_Partida = pp.Id_Partida
GROUP BY YEAR(p.Fecha_Inicial), s.Id_Subdependencia;

CREATE OR REPLACE SQL SECURITY INVOKER VIEW `vsResumenPresupuestal_xCapituloSumas` AS
SELECT
    pp.`Id_Proyecto` AS `Id_Proyecto`,
    SUM(pp.Costo) AS `Sum_Costo`,
    LEFT(cp.Num_Partida, 1) AS `Capitulo`
FROM Proyectos_Partidas pp JOIN Cat_Partidas cp ON cp.Id_Partida = pp.Id_Partida
GROUP BY pp.Id_Proyecto, LEFT(cp.Num_Partida, 1);

CREATE OR REPLACE SQL SECURITY INVOKER VIEW `vsResumenPresupuestal_xMes_xDependencia` AS
SELECT
    YEAR(p.Fecha_Inicial) AS `TELRELIN`,
    d.`Id_Dependencia` AS `Id_Dependencia`,
    d.`Num_Dependencia` AS `Num_Dependencia`,
    d.`Dependencia` AS `Dependencia`,
    COUNT(DISTINCT p.Id_Proyecto) AS `Num_Proyectos`,
    SUM(pp.Enero) AS `Sum_Enero`,
    SUM(pp.Febrero) AS `Sum_Febrero`,
    SUM(pp.Marzo) AS `Sum_Marzo`,
    SUM(pp.Abril) AS `Sum_Abril`,
    SUM(pp.Mayo) AS `Sum_Mayo`,
    SUM(pp.Junio) AS `Sum_Junio`,
    SUM(pp.Julio) AS `Sum_Julio`,
    SUM(pp.Agosto) AS `Sum_Agosto`,
    SUM(pp.Septiembre) AS `Sum_Septiembre`,
    SUM(pp.Octubre) AS `Sum_Octubre`,
    SUM(pp.Noviembre) AS `Sum_Noviembre`,
    SUM(pp.Diciembre) AS `Sum_Diciembre`,
    SUM(pp.Costo) AS `Sum_Programado`,
    (SELECT SUM(x.Costo) FROM Proyectos x JOIN Cat_Subdependencias xs ON xs.Id_Subdependencia = x.Id_Subdependencia WHERE YEAR(x.Fecha_Inicial) = YEAR(p.Fecha_Inicial) AND xs.Id_Dependencia = d.Id_Dependencia) AS `Autorizado`
FROM Proyectos p JOIN Cat_Subdependencias s ON s.Id_Subdependencia = p.Id_Subdependencia JOIN Cat_Dependencias d ON d.Id_Dependencia = s.Id_Dependencia JOIN Proyectos_Partidas pp ON pp.Id_Proyecto = p.Id_Proyecto JOIN Cat_Partidas cp ON cp.Id_Partida = pp.Id_Partida
GROUP BY YEAR(p.Fecha_Inicial), d.Id_Dependencia;

CREATE OR REPLACE SQL SECURITY INVOKER VIEW `vsResumenPresupuestal_xMes_xInstitucion` AS
SELECT
    (SELECT MIN(Nombre_Comercial) FROM Empresa) AS `Institucion`,
    COUNT(DISTINCT p.Id_Proyecto) AS `Num_Proyectos`,
    SUM(pp.Enero) AS `Sum_Enero`,
    SUM(pp.Febrero) AS `Sum_Febrero`,
    SUM(pp.Marzo) AS `Sum_Marzo`,
    SUM(pp.Abril) AS `Sum_Abril`,
    SUM(pp.Mayo) AS `Sum_Mayo`,
    SUM(pp.Junio) AS `Sum_Junio`,
    SUM(pp.Julio) AS `Sum_Julio`,
    SUM(pp.Agosto) AS `Sum_Agosto`,
    SUM(pp.Septiembre) AS `Sum_Septiembre`,
    SUM(pp.Octubre) AS `Sum_Octubre`,
    SUM(pp.Noviembre) AS `Sum_Noviembre`,
    SUM(pp.Diciembre) AS `Sum_Diciembre`,
    SUM(pp.Costo) AS `Sum_Programado`,
    (SELECT SUM(x.Costo) FROM Proyectos x JOIN Cat_Subdependencias xs ON xs.Id_Subdependencia = x.Id_Subdependencia WHERE YEAR(x.Fecha_Inicial) = YEAR(p.Fecha_Inicial)) AS `Autorizado`
FROM Proyectos p JOIN Cat_Subdependencias s ON s.Id_Subdependencia = p.Id_Subdependencia JOIN Cat_Dependencias d ON d.Id_Dependencia = s.Id_Dependencia JOIN Proyectos_Partidas pp ON pp.Id_Proyecto = p.Id_Proyecto JOIN Cat_Partidas cp ON cp.Id_Partida = pp.Id_Partida
GROUP BY YEAR(p.Fecha_Inicial);

CREATE OR REPLACE SQL SECURITY INVOKER VIEW `vsResumenPresupuestal_xMes_xProyecto` AS
SELECT
    YEAR(p.Fecha_Inicial) AS `TELRELIN`,
    d.`Id_Dependencia` AS `Id_Dependencia`,
    d.`Num_Dependencia` AS `Num_Dependencia`,
    d.`Dependencia` AS `Dependencia`,
    s.`Id_Subdependencia` AS `Id_Subdependencia`,
    s.`Num_Subdependencia` AS `Num_Subdependencia`,
    s.`Subdependencia` AS `Subdependencia`,
    p.`Id_Proyecto` AS `Id_Proyecto`,
    p.`Num_Proyecto` AS `Num_Proyecto`,
    p.`Proyecto` AS `Proyecto`,
    SUM(pp.Enero) AS `Sum_Enero`,
    SUM(pp.Febrero) AS `Sum_Febrero`,
    SUM(pp.Marzo) AS `Sum_Marzo`,
    SUM(pp.Abril) AS `Sum_Abril`,
    SUM(pp.Mayo) AS `Sum_Mayo`,
    SUM(pp.Junio) AS `Sum_Junio`,
    SUM(pp.Julio) AS `Sum_Julio`,
    SUM(pp.Agosto) AS `Sum_Agosto`,
    SUM(pp.Septiembre) AS `Sum_Septiembre`,
    SUM(pp.Octubre) AS `Sum_Octubre`,
    SUM(pp.Noviembre) AS `Sum_Noviembre`,
    SUM(pp.Diciembre) AS `Sum_Diciembre`,
    SUM(pp.Costo) AS `Sum_Programado`,
    p.Costo AS `Autorizado`
FROM Proyectos p JOIN Cat_Subdependencias s ON s.Id_Subdependencia = p.Id_Subdependencia JOIN Cat_Dependencias d ON d.Id_Dependencia = s.Id_Dependencia JOIN Proyectos_Partidas pp ON pp.Id_Proyecto = p.Id_Proyecto JOIN Cat_Partidas cp ON cp.Id_Partida = pp.Id_Partida
GROUP BY p.Id_Proyecto;

CREATE OR REPLACE SQL SECURITY INVOKER VIEW `vsResumenPresupuestal_xMes_xProyecto_xCodigo` AS
SELECT
    YEAR(p.Fecha_Inicial) AS `TELRELIN`,
    d.`Id_Dependencia` AS `Id_Dependencia`,
    d.`Num_Dependencia` AS `Num_Dependencia`,
    d.`Dependencia` AS `Dependencia`,
    s.`Id_Subdependencia` AS `Id_Subdependencia`,
    s.`Num_Subdependencia` AS `Num_Subdependencia`,
    s.`Subdependencia` AS `Subdependencia`,
    p.`Id_Proyecto` AS `Id_Proyecto`,
    p.`Num_Proyecto` AS `Num_Proyecto`,
    p.`Proyecto` AS `Proyecto`,
    cp.`Id_Partida` AS `Id_Partida`,
    cp.`Num_Partida` AS `Num_Partida`,
    cp.`Partida` AS `Partida`,
    CONCAT(p.Clave_Presupuestal, '-', cp.Num_Partida) AS `Codigo_Presupuestal`,
    SUM(pp.Enero) AS `Sum_Enero`,
    SUM(pp.Febrero) AS `Sum_Febrero`,
    SUM(pp.Marzo) AS `Sum_Marzo`,
    SUM(pp.Abril) AS `Sum_Abril`,
    SUM(pp.Mayo) AS `Sum_Mayo`,
    SUM(pp.Junio) AS `Sum_Junio`,
    SUM(pp.Julio) AS `Sum_Julio`,
    SUM(pp.Agosto) AS `Sum_Agosto`,
    SUM(pp.Septiembre) AS `Sum_Septiembre`,
    SUM(pp.Octubre) AS `Sum_Octubre`,
    SUM(pp.Noviembre) AS `Sum_Noviembre`,
    SUM(pp.Diciembre) AS `Sum_Diciembre`,
    SUM(pp.Costo) AS `Sum_Programado`,
    p.Costo AS `Autorizado`
FROM Proyectos p JOIN Cat_Subdependencias s ON s.Id_Subdependencia = p.Id_Subdependencia JOIN Cat_Dependencias d ON d.Id_Dependencia = s.Id_Dependencia JOIN Proyectos_Partidas pp ON pp.Id_Proyecto = p.Id_Proyecto JOIN Cat_Partidas cp ON cp.Id_Partida = pp.Id_Partida
GROUP BY p.Id_Proyecto, pp.Id_Partida;

CREATE OR REPLACE SQL SECURITY INVOKER VIEW `vsResumenPresupuestal_xMes_xProyecto_xFuente` AS
SELECT
    YEAR(p.Fecha_Inicial) AS `TELRELIN`,
    d.`Id_Dependencia` AS `Id_Dependencia`,
    d.`Num_Dependencia` AS `Num_Dependencia`,
    d.`Dependencia` AS `Dependencia`,
    s.`Id_Subdependencia` AS `Id_Subdependencia`,
    s.`Num_Subdependencia` AS `Num_Subdependencia`,
    s.`Subdependencia` AS `Subdependencia`,
    p.`Id_Proyecto` AS `Id_Proyecto`,
    p.`Num_Proyecto` AS `Num_Proyecto`,
    p.`Proyecto` AS `Proyecto`,
    sf.`Id_Subfuente` AS `Id_Subfuente`,
    sf.`Num_Subfuente` AS `Num_Subfuente`,
    sf.`Subfuente` AS `Subfuente`,
    SUM(pp.Enero) AS `Sum_Enero`,
    SUM(pp.Febrero) AS `Sum_Febrero`,
    SUM(pp.Marzo) AS `Sum_Marzo`,
    SUM(pp.Abril) AS `Sum_Abril`,
    SUM(pp.Mayo) AS `Sum_Mayo`,
    SUM(pp.Junio) AS `Sum_Junio`,
    SUM(pp.Julio) AS `Sum_Julio`,
    SUM(pp.Agosto) AS `Sum_Agosto`,
    SUM(pp.Septiembre) AS `Sum_Septiembre`,
    SUM(pp.Octubre) AS `Sum_Octubre`,
    SUM(pp.Noviembre) AS `Sum_Noviembre`,
    SUM(pp.Diciembre) AS `Sum_Diciembre`,
    SUM(pp.Costo) AS `Sum_Programado`,
    p.Costo AS `Autorizado`
FROM Proyectos p JOIN Cat_Subdependencias s ON s.Id_Subdependencia = p.Id_Subdependencia JOIN Cat_Dependencias d ON d.Id_Dependencia = s.Id_Dependencia JOIN Proyectos_Partidas pp ON pp.Id_Proyecto = p.Id_Proyecto JOIN Cat_Partidas cp ON cp.Id_Partida = pp.Id_Partida LEFT JOIN Cat_Subfuentes sf ON sf.Id_Subfuente = pp.Id_Subfuente
GROUP BY p.Id_Proyecto, pp.Id_Subfuente;

CREATE OR REPLACE SQL SECURITY INVOKER VIEW `vsResumenPresupuestal_xMes_xSubdependencia` AS
SELECT
    YEAR(p.Fecha_Inicial) AS `TELRELIN`,
    d.`Id_Dependencia` AS `Id_Dependencia`,
    d.`Num_Dependencia` AS `Num_Dependencia`,
    d.`Dependencia` AS `Dependencia`,
    s.`Id_Subdependencia` AS `Id_Subdependencia`,
    s.`Num_Subdependencia` AS `Num_Subdependencia`,
    s.`Subdependencia` AS `Subdependencia`,
    COUNT(DISTINCT p.Id_Proyecto) AS `Num_Proyectos`,
    SUM(pp.Enero) AS `Sum_Enero`,
    SUM(pp.Febrero) AS `Sum_Febrero`,
    SUM(pp.Marzo) AS `Sum_Marzo`,
    SUM(pp.Abril) AS `Sum_Abril`,
    SUM(pp.Mayo) AS `Sum_Mayo`,
    SUM(pp.Junio) AS `Sum_Junio`,
    SUM(pp.Julio) AS `Sum_Julio`,
    SUM(pp.Agosto) AS `Sum_Agosto`,
    SUM(pp.Septiembre) AS `Sum_Septiembre`,
    SUM(pp.Octubre) AS `Sum_Octubre`,
    SUM(pp.Noviembre) AS `Sum_Noviembre`,
    SUM(pp.Diciembre) AS `Sum_Diciembre`,
    SUM(pp.Costo) AS `Sum_Programado`,
    (SELECT SUM(x.Costo) FROM Proyectos x JOIN Cat_Subdependencias xs ON xs.Id_Subdependencia = x.Id_Subdependencia WHERE YEAR(x.Fecha_Inicial) = YEAR(p.Fecha_Inicial) AND x.Id_Subdependencia = s.Id_Subdependencia) AS `Autorizado`
FROM Proyectos p JOIN Cat_Subdependencias s ON s.Id_Subdependencia = p.Id_Subdependencia JOIN Cat_Dependencias d ON d.Id_Dependencia = s.Id_Dependencia JOIN Proyectos_Partidas pp ON pp.Id_Proyecto = p.Id_Proyecto JOIN Cat_Partidas cp ON cp.Id_Partida = pp.Id_Partida
GROUP BY YEAR(p.Fecha_Inicial), s.Id_Subdependencia;

CREATE OR REPLACE SQL SECURITY INVOKER VIEW `vsVision_Estrategica_PA` AS
SELECT
    v.`Id_Programa` AS `Id_Programa`,
    v.`Programa` AS `Programa`,
    v.`Id_Funcion` AS `Id_Funcion`,
    f.`Funcion` AS `Funcion`,
    v.`Atributo` AS `Atributo`,
    v.`Id_Objetivo_Gral` AS `Id_Objetivo_Gral`,
    v.`Objetivo_Gral` AS `Objetivo_Gral`,
    v.`Modifico` AS `Modifico`
FROM Vision_Estrategica_PA v LEFT JOIN Cat_Funciones f ON f.Id_Funcion = v.Id_Funcion;

CREATE OR REPLACE SQL SECURITY INVOKER VIEW `vsVision_Estrategica_PA_Linea` AS
SELECT
    t.`Id_Programa` AS `Id_Programa`,
    t.`Id_Subprograma` AS `Id_Subprograma`,
    t.`Id_Linea_Estrategica` AS `Id_Linea_Estrategica`,
    t.`Linea_Estrategica` AS `Linea_Estrategica`,
    t.`Modifico` AS `Modifico`
FROM Vision_Estrategica_PA_Linea t;

CREATE OR REPLACE SQL SECURITY INVOKER VIEW `vsVision_Estrategica_PA_Subprograma` AS
SELECT
    t.`Id_Programa` AS `Id_Programa`,
    t.`Id_Subprograma` AS `Id_Subprograma`,
    t.`Subprograma` AS `Subprograma`,
    t.`Reto` AS `Reto`,
    t.`Objetivo_Especifico` AS `Objetivo_Especifico`,
    t.`Modifico` AS `Modifico`
FROM Vision_Estrategica_PA_Subprograma t;

CREATE OR REPLACE SQL SECURITY INVOKER VIEW `vsVision_Estrategica_PDI` AS
SELECT
    t.`Id_Atributo` AS `Id_Atributo`,
    t.`Num_Atributo` AS `Num_Atributo`,
    t.`Atributo` AS `Atributo`,
    t.`Modifico` AS `Modifico`
FROM `Vision_Estrategica_PDI` t;

CREATE OR REPLACE SQL SECURITY INVOKER VIEW `vsVision_Estrategica_PDI_Objetivos` AS
SELECT
    t.`Id_Atributo` AS `Id_Atributo`,
    t.`Id_Objetivo` AS `Id_Objetivo`,
    t.`Num_Objetivo` AS `Num_Objetivo`,
    t.`Objetivo` AS `Objetivo`,
    t.`Modifico` AS `Modifico`
FROM `Vision_Estrategica_PDI_Objetivos` t;

CREATE OR REPLACE SQL SECURITY INVOKER VIEW `vsVision_Estrategica_PDI_Retos` AS
SELECT
    t.`Id_Atributo` AS `Id_Atributo`,
    t.`Id_Reto` AS `Id_Reto`,
    t.`Num_Reto` AS `Num_Reto`,
    t.`Reto` AS `Reto`,
    t.`Modifico` AS `Modifico`
FROM `Vision_Estrategica_PDI_Retos` t;

CREATE OR REPLACE SQL SECURITY INVOKER VIEW `vsProyectos_Metas_indicadores` AS
SELECT
    t.`Id_Proyecto` AS `Id_Proyecto`,
    t.`Id_Objetivo_Especifico` AS `Id_Objetivo_Especifico`,
    t.`Id_Meta` AS `Id_Meta`,
    t.`Num_Meta` AS `Num_Meta`,
    t.`Meta` AS `Meta`,
    t.`Modifico` AS `Modifico`,
    t.`Id_Indicador1` AS `Id_indicador1`,
    t.`Id_Indicador2` AS `Id_Indicador2`,
    t.`Id_Indicador3` AS `Id_Indicador3`,
    i1.descripcion AS `indicadores`,
    i2.descripcion AS `costo`,
    i3.descripcion AS `descripcion3`
FROM Proyectos_Metas t LEFT JOIN cat_indicadores i1 ON i1.id_indicador = t.Id_Indicador1 LEFT JOIN cat_indicadores i2 ON i2.id_indicador = t.Id_Indicador2 LEFT JOIN cat_indicadores i3 ON i3.id_indicador = t.Id_Indicador3;

CREATE OR REPLACE SQL SECURITY INVOKER VIEW `vsExportacion_Presupuestos` AS
SELECT * FROM vsResumenPresupuestal_Codigos_Exportacion t;
