-- EVNOBEX database, MariaDB dialect: the rows the start (frmSplash ->
-- _Configuraciones__Iniciales) and a first login (frmAcceso) need, nothing more.
SET NAMES utf8mb4;

-- _Configurar_Empresa reads every one of these columns and they must not be null.
-- No licence key and no expiry date are stored: Licencia and Fecha_Caducidad stay empty.
INSERT INTO Empresa (Representante, Nombre_Comercial, Nombre_Fiscal, RFC, Domicilio, Colonia, Ciudad,
                     Estado, CP, Eslogan, Logo, Direccion_IP, Fecha_Instalacion, Fecha_Caducidad, Licencia)
VALUES ('REPRESENTANTE', 'INSTITUCION', 'INSTITUCION', 'XAXX010101000', 'DOMICILIO CONOCIDO', 'CENTRO', 'CIUDAD',
        'ESTADO', '00000', '', '', '127.0.0.1', '14/12/2026', '', '');

-- The current branch (_Cat_Sucursales_Actual). An empty Logo falls back to the program's own image.
INSERT INTO Cat_Sucursales (Id_Sucursal, Sucursal, Representante, RFC, Domicilio, Colonia, Ciudad, Estado, CP,
                            Eslogan, Logo, Direccion_IP, Activo, Modifico)
VALUES ('001', 'MATRIZ', 'REPRESENTANTE', 'XAXX010101000', 'DOMICILIO CONOCIDO', 'CENTRO', 'CIUDAD', 'ESTADO', '00000',
        '', '', '127.0.0.1', 1, '001');

-- VERSION: Valor_Anterior must equal _Version in 003_EVNOBEX/src/mdl.vb.
INSERT INTO Configuraciones (Configurar, Valor, Fecha_Cambio, Valor_Anterior, Fecha_Anterior, Modifico) VALUES
    ('VERSION', '5.5.15', '14/12/2026', '5.5.15', '14/12/2026', '001'),
    ('MENSAJE_BARRA_ESTADO', 'SUAPOA', '14/12/2026', NULL, NULL, '001');

-- The gestion frmAcceso lists and reads (labels used for menus and grid headers).
INSERT INTO Cat_Gestiones (Id_Gestion, Gestion, FechaInicial, FechaFinal, Funciones_Politicas, VisionEstrategica_PA,
                           Programas, Subprogramas, LineasAccion, VisionEstrategica_PDI, Activo)
VALUES (1, '2026', '2026-01-01', '2026-12-31', 'FUNCIONES Y POLITICAS', 'PA', 'PROGRAMAS', 'SUBPROGRAMAS',
        'LINEAS DE ACCION', 'PDI', 1);

-- The user types mdiPrincipal tells apart (Cat_Usuarios.Tipo_Usuario holds the name).
INSERT INTO Cat_Tipos_Usuarios (Id_Tipo_Usuario, Tipo_Usuario, Descripcion, Modifico) VALUES
    ('01', 'PROGRAMADOR', 'TODOS LOS MENUS', '001'),
    ('02', 'ADMINISTRADOR', 'TODOS LOS MENUS', '001'),
    ('03', 'CONTROL_PRESUPUESTAL', 'CONTROL PRESUPUESTAL', '001'),
    ('04', 'TITULAR', 'TITULAR DE LA DEPENDENCIA', '001'),
    ('05', 'RESPONSABLE', 'RESPONSABLE DE PROYECTOS', '001'),
    ('06', 'CONSULTA', 'SOLO CONSULTA', '001');

-- One dependencia (its DES/EDU first, for the foreign key).
INSERT INTO Cat_DES_EDU (Id_DES_EDU, Num_DES_EDU, DES_EDU, Modifico) VALUES (1, '01', 'DES', '001');
INSERT INTO Cat_Dependencias (Id_DES_EDU, Id_Dependencia, Num_Dependencia, Dependencia, Titular, Titular_Cargo,
                              Titular_Correo, Administrador, Administrador_Cargo, Administrador_Correo, Telefonos,
                              Num_Cuenta, Modifico)
VALUES (1, 1, '001', 'DEPENDENCIA', 'TITULAR', 'TITULAR', '', 'ADMINISTRADOR', 'ADMINISTRADOR', '', '', '001', '001');

-- One ADMINISTRADOR: nick ADMIN, password admin. Pass holds what frmAcceso compares with:
-- JaltaRix.Funciones._Encriptar_Texto("admin", "ADMIN"), computed by running that function.
INSERT INTO Cat_Usuarios (Id_Usuario, Clave_Usuario, Nombre, Paterno, Materno, Iniciales, Tipo_Usuario, Nick, Pass,
                          Id_Dependencia, Fecha_Ingreso, Fecha_Baja, Estatus, Foto, Modifico)
VALUES ('001', '001', 'ADMINISTRADOR', 'DEL', 'SISTEMA', 'ADM', 'ADMINISTRADOR', 'ADMIN',
        CONVERT(X'C2A2C2A9C2A8C2ACC2BAC2B5C2B2C2B1C2BCC2B6' USING utf8mb4),
        1, '14/12/2026', NULL, 'ACTIVO', NULL, '001');
