-- EVNOBEX database, MariaDB dialect: the mail settings frmCorreo reads (Configurar LIKE 'CORREO%')
-- and frmConfiguraciones edits through _Configuraciones_Modificar, which changes existing rows only.
-- Not configured yet: empty sender and password, the local mail server, and port 0, which frmCorreo
-- takes as "not configured" (it reads the port as an Integer, so the row holds a number).
SET NAMES utf8mb4;

INSERT INTO Configuraciones (Configurar, Valor, Fecha_Cambio, Valor_Anterior, Fecha_Anterior, Modifico) VALUES
    ('CORREO', '', '14/12/2026', NULL, NULL, '001'),
    ('CORREO_PASS', '', '14/12/2026', NULL, NULL, '001'),
    ('CORREO_SMTP', '127.0.0.1', '14/12/2026', NULL, NULL, '001'),
    ('CORREO_PUERTO', '0', '14/12/2026', NULL, NULL, '001');
