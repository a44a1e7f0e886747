' Jobs 1 and 2: the start (mdiPrincipal Load -> frmSplash -> registry, _Conexion_Abrir,
' _Configuraciones__Iniciales) and the login (frmAcceso -> the menus of the user's role), through the
' registry key stubs/database.sh seeds, the SQL Server stand-in and MariaDB; and (job 22) a catalog's
' search through __Generar_Reporte and frmBusquedas_Form. Needs `bash stubs/database.sh start`.
Imports Microsoft.Win32

Public Class InicioTests
    Implements IDisposable

    ''' <summary>
    ''' Only Server01 under this key is read and restored by the constructor and Dispose.
    ''' </summary>
    Private Const Llave_Servidores As String = "Software\Telrelin\SUAPOA\Servidores"
    Private ReadOnly Valores As New Dictionary(Of String, Object)

    ' The key as database.sh seeded it, put back after each test.
    Public Sub New()
        ' xUnit builds a new instance for each test. This snapshot and Dispose therefore bracket
        ' every test, even those that delete or edit the key.
        Using Llave As RegistryKey = Registry.CurrentUser.OpenSubKey(Llave_Servidores & "\Server01")
            For Each Nombre As String In Llave.GetValueNames
                Valores(Nombre) = Llave.GetValue(Nombre)
            Next
        End Using
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Passing False means no error if a test already deleted the tree. Only Server01 is
        ' recreated, with its saved values.
        Registry.CurrentUser.DeleteSubKeyTree(Llave_Servidores, False)
        Using Llave As RegistryKey = Registry.CurrentUser.CreateSubKey(Llave_Servidores & "\Server01")
            For Each Valor As KeyValuePair(Of String, Object) In Valores
                Llave.SetValue(Valor.Key, Valor.Value)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub Inicio_Llena_La_Barra_De_Estado_Con_Lo_Que_Guarda_La_Base()
        Dim Mensaje As String = "MENSAJE " & Guid.NewGuid.ToString("N").Substring(0, 8)
        Dim Sucursal As New DataTable
        Using Conexion As SqlClient.SqlConnection = BaseDatos.Abrir()
            ' The message is stored before the program starts, so the start must read it from the
            ' database into the status bar.
            BaseDatos.Ejecutar(Conexion, "UPDATE Configuraciones SET Valor = '" & Mensaje & "' WHERE Configurar = 'MENSAJE_BARRA_ESTADO'")
            ' The branch expected in the status bar is the first active one by Id_Sucursal.
            Using Adaptador As New SqlClient.SqlDataAdapter("SELECT Sucursal, Direccion_IP FROM Cat_Sucursales WHERE Activo = 1 ORDER BY Id_Sucursal", Conexion)
                Adaptador.Fill(Sucursal)
            End Using
        End Using
        Try
            Using Programa As New Programa
                Dim Principal As EVNOBEX.mdiPrincipal = Programa.Principal

                ' A start without problems shows no message box at all.
                Assert.Empty(Programa.Dialogos.Mensajes)
                Assert.True(Principal.Visible)
                Assert.Equal("5.5.15", Principal.tsVersion.Text)
                Assert.Equal(Sucursal.Rows(0)("Sucursal") & " IP: " & Sucursal.Rows(0)("Direccion_IP"), Principal.tsSucursal.Text)
                Assert.Equal(Mensaje, Principal.tsMensajes.Text)
                Assert.Equal("ADMINISTRADOR DEL SISTEMA", Principal.tsUsuario.Text)
                Assert.Equal("2026", Principal.tsGestion.Text)
                ' The consultation cycle is expected to be the current year, while the management
                ' year stays at 2026.
                Assert.Equal("Ciclo de Consulta  ->  " & Today.Year, Principal.tsCiclo.Text)
                Assert.StartsWith(Sucursal.Rows(0)("Sucursal") & " -> ", Principal.Text)
            End Using
        Finally
            Using Conexion As SqlClient.SqlConnection = BaseDatos.Abrir()
                ' The setting goes back to SUAPOA even if an assertion failed.
                BaseDatos.Ejecutar(Conexion, "UPDATE Configuraciones SET Valor = 'SUAPOA' WHERE Configurar = 'MENSAJE_BARRA_ESTADO'")
            End Using
        End Try
    End Sub

    <Fact>
    Public Sub Sin_Servidor_En_El_Registro_Configura_El_Equipo_Y_Cierra()
        ' With no server key, the start shows one message, closes the main window and never opens
        ' a connection.
        Registry.CurrentUser.DeleteSubKeyTree(Llave_Servidores, False)
        Using Programa As New Programa
            Assert.Single(Programa.Dialogos.Mensajes)
            Assert.Contains("Inicie nuevamente el sistema", Programa.Dialogos.Mensajes(0))
            Assert.True(Programa.Principal.IsDisposed)
            Assert.Null(EVNOBEX.mdl._Conexion)
        End Using
    End Sub

    <Fact>
    Public Sub Servidor_Inalcanzable_Muestra_El_Error_Y_Cierra()
        Using Llave As RegistryKey = Registry.CurrentUser.OpenSubKey(Llave_Servidores & "\Server01", True)
            Llave.SetValue("Servidor", "127.0.0.1,1")
        End Using
        Using Programa As New Programa
            Assert.Single(Programa.Dialogos.Mensajes)
            Assert.StartsWith("Error al conectar a la Base de Datos...", Programa.Dialogos.Mensajes(0))
            Assert.Contains("Servidor.- 127.0.0.1,1", Programa.Dialogos.Mensajes(0))
            Assert.True(Programa.Principal.IsDisposed)
            Assert.Null(EVNOBEX.mdl._Conexion)
        End Using
    End Sub

    <Fact>
    Public Sub El_Administrador_Ve_Los_Menus_De_Su_Rol()
        Using Programa As New Programa
            Dim Principal As EVNOBEX.mdiPrincipal = Programa.Principal

            ' The default Programa logs in as the administrator, whose role shows all these menus.
            Assert.True(EVNOBEX.mdl._Acceso_Ok)
            Assert.Equal("ADMINISTRADOR", EVNOBEX.mdl._Usuario.Tipo_Usuario)
            Assert.True(Principal.mnuP_Catalogos.Available)
            Assert.True(Principal.mnuCat_Usuarios.Available)
            Assert.True(Principal.mnuResumen_ControlProyectos.Available)
            Assert.True(Principal.mnuHer_Respaldar_Sistema.Available)
            Assert.True(Principal.mnuP_Configuraciones.Available)
            Assert.True(Principal.tbProyectos.Available)
        End Using
    End Sub

    <Fact>
    Public Sub Una_Contrasena_Equivocada_No_Entra()
        ' With a wrong password the login fails: the main window is disposed and no role menu
        ' becomes available.
        Using Programa As New Programa("ADMIN", "otra")
            Dim Principal As EVNOBEX.mdiPrincipal = Programa.Principal

            Assert.Equal({"La contraseña no es válida; vuelva a intentarlo"}, Programa.Dialogos.Mensajes)
            Assert.False(EVNOBEX.mdl._Acceso_Ok)
            Assert.True(Principal.IsDisposed)
            Assert.False(Principal.mnuP_Catalogos.Available)
            Assert.False(Principal.tbProyectos.Available)
        End Using
    End Sub

    <Fact>
    Public Sub El_Primer_Acceso_Sin_Dependencia_Elige_Una()
        ' Borrar also runs before the inserts, so rows left by an interrupted run cannot collide
        ' with them.
        Dim Borrar As String = "DELETE FROM Cat_Usuarios WHERE Id_Usuario = '911'; DELETE FROM Cat_Dependencias WHERE Id_Dependencia = 911;"
        Using Conexion As SqlClient.SqlConnection = BaseDatos.Abrir()
            ' The user has Id_Dependencia 0, which makes this a first access without a
            ' dependencia, and is a RESPONSABLE with its own password.
            BaseDatos.Ejecutar(Conexion, Borrar &
                "INSERT INTO Cat_Dependencias (Id_DES_EDU, Id_Dependencia, Num_Dependencia, Dependencia, Titular, Titular_Cargo, Titular_Correo, Administrador, Administrador_Cargo, Administrador_Correo, Telefonos, Num_Cuenta, Modifico) " &
                "VALUES (1, 911, '911', 'DEPENDENCIA DE INICIO', '', '', '', '', '', '', '', '911', '001');" &
                "INSERT INTO Cat_Usuarios (Id_Usuario, Clave_Usuario, Nombre, Paterno, Materno, Iniciales, Tipo_Usuario, Nick, Pass, Id_Dependencia, Fecha_Ingreso, Fecha_Baja, Estatus, Foto, Modifico) " &
                "VALUES ('911', '911', 'PRIMER', 'ACCESO', 'PRUEBA', 'PAP', 'RESPONSABLE', 'PRIMERO', 'clave', 0, '14/12/2026', NULL, 'ACTIVO', NULL, '001')")
        End Using
        ' The list of dependencias opens inside the start, so it is answered from the start's own timer.
        Dim Lista_Abierta As New Dialogos
        ' This Dialogos is created before Programa because the list opens while the Programa is
        ' still being built. It is disposed in the finally block to stop its timer.
        Lista_Abierta.Cuando(Of EVNOBEX.frmBusquedas_Combos)(Sub(Lista) Lista.BeginInvoke(Sub()
                                                                                              Lista.txtBuscar.Text = "DEPENDENCIA DE INICIO"
                                                                                              Lista.cmdAceptar.PerformClick()
                                                                                          End Sub))
        Try
            Using Programa As New Programa("PRIMERO", "clave")
                Assert.Empty(Programa.Dialogos.Mensajes)
                ' The chosen dependencia, 911, becomes the user's Id_Sucursal.
                Assert.Equal("911", EVNOBEX.mdl._Usuario.Id_Sucursal)
                Assert.True(Programa.Principal.Enabled)
                Assert.True(Programa.Principal.tbProyectos.Available)
                ' The RESPONSABLE role sees projects but not the catalogs.
                Assert.False(Programa.Principal.mnuP_Catalogos.Available)
            End Using
        Finally
            Lista_Abierta.Dispose()
            Using Conexion As SqlClient.SqlConnection = BaseDatos.Abrir()
                BaseDatos.Ejecutar(Conexion, Borrar)
            End Using
        End Try
    End Sub

    <Fact>
    Public Sub La_Busqueda_De_Un_Catalogo_Regresa_El_Registro_Elegido()
        Using Programa As New Programa
            ' The search form selects the first row of its grid and returns it, through
            ' BeginInvoke so it runs after the timer tick.
            Programa.Dialogos.Cuando(Of EVNOBEX.frmBusquedas_Form)(Sub(Busqueda) Busqueda.BeginInvoke(Sub()
                                                                                                          Busqueda.Grid_Registros.CurrentCell = Busqueda.Grid_Registros.Rows(0).Cells(1)
                                                                                                          Busqueda.cmdSeleccionar_Registro.PerformClick()
                                                                                                      End Sub))
            ' The catalog is opened first, so Buscar on the main toolbar works on it.
            Programa.Principal.mnuCat_DES_EDU.PerformClick()
            Programa.Principal.tbR_Buscar.PerformClick()
            Dim Catalogo As EVNOBEX.frmCat_DES_EDU = Programa.Activo(Of EVNOBEX.frmCat_DES_EDU)()

            Assert.Empty(Programa.Dialogos.Mensajes)
            ' The catalog shows the first record returned by the search.
            Assert.Equal("1", Catalogo.txtId_DES.Text)
            Assert.Equal("01", Catalogo.txtNum_DES.Text)
            Assert.True(Programa.Principal.Enabled)
            Assert.True(Catalogo.Enabled)
        End Using
    End Sub
End Class
