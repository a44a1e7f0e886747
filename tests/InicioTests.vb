' Jobs 1 and 2: the start (mdiPrincipal Load -> frmSplash -> registry, _Conexion_Abrir,
' _Configuraciones__Iniciales) and the login (frmAcceso -> the menus of the user's role), through the
' registry key stubs/database.sh seeds, the SQL Server stand-in and MariaDB; and (job 22) a catalog's
' search through __Generar_Reporte and frmBusquedas_Form. Needs `bash stubs/database.sh start`. The seeded administrator is ADMIN / admin (003_EVNOBEX/db/030_seed.sql).
Imports Microsoft.Win32

Public Class InicioTests
    Implements IDisposable

    Private Const Llave_Servidores As String = "Software\Telrelin\SUAPOA\Servidores"
    Private ReadOnly Valores As New Dictionary(Of String, Object)
    Private Principal As EVNOBEX.mdiPrincipal

    ' The program starts with no connection, no user and no access; the key is kept as database.sh
    ' seeded it, to be put back after each test.
    Public Sub New()
        Using Llave As RegistryKey = Registry.CurrentUser.OpenSubKey(Llave_Servidores & "\Server01")
            For Each Nombre As String In Llave.GetValueNames
                Valores(Nombre) = Llave.GetValue(Nombre)
            Next
        End Using
        EVNOBEX.mdl._Conexion = Nothing
        EVNOBEX.mdl._Usuario = Nothing
        EVNOBEX.mdl._Acceso_Ok = False
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If Principal IsNot Nothing AndAlso Not Principal.IsDisposed Then Principal.Close()
        If Principal IsNot Nothing AndAlso Not Principal.IsDisposed Then Principal.Dispose()
        Application.DoEvents()
        Registry.CurrentUser.DeleteSubKeyTree(Llave_Servidores, False)
        Using Llave As RegistryKey = Registry.CurrentUser.CreateSubKey(Llave_Servidores & "\Server01")
            For Each Valor As KeyValuePair(Of String, Object) In Valores
                Llave.SetValue(Valor.Key, Valor.Value)
            Next
        End Using
    End Sub

    ''' <summary>Shows the main window as My.Application does; its Load runs the start and the login.</summary>
    Private Function Iniciar() As EVNOBEX.mdiPrincipal
        Principal = EVNOBEX.My.MyProject.Forms.mdiPrincipal
        Try
            Principal.Show()
        Catch ex As ObjectDisposedException
            ' Under Mono a window closed by its own Load is already disposed when Show goes on.
        End Try
        Application.DoEvents()
        Return Principal
    End Function

    Private Shared Function Entrar(ByVal Nick As String, ByVal Password As String) As Action(Of EVNOBEX.frmAcceso)
        ' The click runs from the window's own message loop, so its message boxes are answered too.
        Return Sub(Acceso) Acceso.BeginInvoke(Sub()
                                                  Acceso.txtNick.Text = Nick
                                                  Acceso.txtPassword.Text = Password
                                                  Acceso.cmdAceptar.PerformClick()
                                                  ' A refused login leaves the window open; closing it ends the program.
                                                  If Acceso.Visible Then Acceso.Close()
                                              End Sub)
    End Function

    <Fact>
    Public Sub Inicio_Llena_La_Barra_De_Estado_Con_Lo_Que_Guarda_La_Base()
        Dim Mensaje As String = "MENSAJE " & Guid.NewGuid.ToString("N").Substring(0, 8)
        Dim Sucursal As DataRow
        Using Conexion As SqlClient.SqlConnection = BaseDatos.Abrir()
            BaseDatos.Ejecutar(Conexion, "UPDATE Configuraciones SET Valor = '" & Mensaje & "' WHERE Configurar = 'MENSAJE_BARRA_ESTADO'")
            Dim Tabla As New DataTable
            Using Adaptador As New SqlClient.SqlDataAdapter("SELECT Sucursal, Direccion_IP FROM Cat_Sucursales WHERE Activo = 1 ORDER BY Id_Sucursal", Conexion)
                Adaptador.Fill(Tabla)
            End Using
            Sucursal = Tabla.Rows(0)
        End Using
        Try
            Using Dialogos As New Dialogos
                Dialogos.Cuando(Of EVNOBEX.frmAcceso)(Entrar("ADMIN", "admin"))
                Iniciar()

                Assert.Empty(Dialogos.Mensajes)
                Assert.True(Principal.Visible)
                Assert.Equal("5.5.15", Principal.tsVersion.Text)
                Assert.Equal(Sucursal("Sucursal") & " IP: " & Sucursal("Direccion_IP"), Principal.tsSucursal.Text)
                Assert.Equal(Mensaje, Principal.tsMensajes.Text)
                Assert.Equal("ADMINISTRADOR DEL SISTEMA", Principal.tsUsuario.Text)
                Assert.Equal("2026", Principal.tsGestion.Text)
                Assert.Equal("Ciclo de Consulta  ->  " & Today.Year, Principal.tsCiclo.Text)
                Assert.StartsWith(Sucursal("Sucursal") & " -> ", Principal.Text)
            End Using
        Finally
            Using Conexion As SqlClient.SqlConnection = BaseDatos.Abrir()
                BaseDatos.Ejecutar(Conexion, "UPDATE Configuraciones SET Valor = 'SUAPOA' WHERE Configurar = 'MENSAJE_BARRA_ESTADO'")
            End Using
        End Try
    End Sub

    <Fact>
    Public Sub Sin_Servidor_En_El_Registro_Configura_El_Equipo_Y_Cierra()
        Registry.CurrentUser.DeleteSubKeyTree(Llave_Servidores, False)
        Using Dialogos As New Dialogos
            Iniciar()

            Assert.Single(Dialogos.Mensajes)
            Assert.Contains("Inicie nuevamente el sistema", Dialogos.Mensajes(0))
            Assert.True(Principal.IsDisposed)
            Assert.Null(EVNOBEX.mdl._Conexion)
        End Using
    End Sub

    <Fact>
    Public Sub Servidor_Inalcanzable_Muestra_El_Error_Y_Cierra()
        Using Llave As RegistryKey = Registry.CurrentUser.OpenSubKey(Llave_Servidores & "\Server01", True)
            Llave.SetValue("Servidor", "127.0.0.1,1")
        End Using
        Using Dialogos As New Dialogos
            Iniciar()

            Assert.Single(Dialogos.Mensajes)
            Assert.StartsWith("Error al conectar a la Base de Datos...", Dialogos.Mensajes(0))
            Assert.Contains("Servidor.- 127.0.0.1,1", Dialogos.Mensajes(0))
            Assert.True(Principal.IsDisposed)
            Assert.Null(EVNOBEX.mdl._Conexion)
        End Using
    End Sub

    <Fact>
    Public Sub El_Administrador_Ve_Los_Menus_De_Su_Rol()
        Using Dialogos As New Dialogos
            Dialogos.Cuando(Of EVNOBEX.frmAcceso)(Entrar("ADMIN", "admin"))
            Iniciar()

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
        Using Dialogos As New Dialogos
            Dialogos.Cuando(Of EVNOBEX.frmAcceso)(Entrar("ADMIN", "otra"))
            Iniciar()

            Assert.Equal({"La contraseña no es válida; vuelva a intentarlo"}, Dialogos.Mensajes)
            Assert.False(EVNOBEX.mdl._Acceso_Ok)
            Assert.True(Principal.IsDisposed)
            Assert.False(Principal.mnuP_Catalogos.Available)
            Assert.False(Principal.tbProyectos.Available)
        End Using
    End Sub
    <Fact>
    Public Sub El_Primer_Acceso_Sin_Dependencia_Elige_Una()
        Dim Borrar As String = "DELETE FROM Cat_Usuarios WHERE Id_Usuario = '911'; DELETE FROM Cat_Dependencias WHERE Id_Dependencia = 911;"
        Using Conexion As SqlClient.SqlConnection = BaseDatos.Abrir()
            BaseDatos.Ejecutar(Conexion, Borrar &
                "INSERT INTO Cat_Dependencias (Id_DES_EDU, Id_Dependencia, Num_Dependencia, Dependencia, Titular, Titular_Cargo, Titular_Correo, Administrador, Administrador_Cargo, Administrador_Correo, Telefonos, Num_Cuenta, Modifico) " &
                "VALUES (1, 911, '911', 'DEPENDENCIA DE INICIO', '', '', '', '', '', '', '', '911', '001');" &
                "INSERT INTO Cat_Usuarios (Id_Usuario, Clave_Usuario, Nombre, Paterno, Materno, Iniciales, Tipo_Usuario, Nick, Pass, Id_Dependencia, Fecha_Ingreso, Fecha_Baja, Estatus, Foto, Modifico) " &
                "VALUES ('911', '911', 'PRIMER', 'ACCESO', 'PRUEBA', 'PAP', 'RESPONSABLE', 'PRIMERO', 'clave', 0, '14/12/2026', NULL, 'ACTIVO', NULL, '001')")
        End Using
        Try
            Using Dialogos As New Dialogos
                Dialogos.Cuando(Of EVNOBEX.frmAcceso)(Entrar("PRIMERO", "clave"))
                Dialogos.Cuando(Of EVNOBEX.frmBusquedas_Combos)(Sub(Lista) Lista.BeginInvoke(Sub()
                                                                                                Lista.txtBuscar.Text = "DEPENDENCIA DE INICIO"
                                                                                                Lista.cmdAceptar.PerformClick()
                                                                                            End Sub))
                Iniciar()

                Assert.Empty(Dialogos.Mensajes)
                Assert.Equal("911", EVNOBEX.mdl._Usuario.Id_Sucursal)
                Assert.True(Principal.Enabled)
                Assert.True(Principal.tbProyectos.Available)
                Assert.False(Principal.mnuP_Catalogos.Available)
            End Using
        Finally
            Using Conexion As SqlClient.SqlConnection = BaseDatos.Abrir()
                BaseDatos.Ejecutar(Conexion, Borrar)
            End Using
        End Try
    End Sub
    <Fact>
    Public Sub La_Busqueda_De_Un_Catalogo_Regresa_El_Registro_Elegido()
        Using Dialogos As New Dialogos
            Dialogos.Cuando(Of EVNOBEX.frmAcceso)(Entrar("ADMIN", "admin"))
            Dialogos.Cuando(Of EVNOBEX.frmBusquedas_Form)(Sub(Busqueda) Busqueda.BeginInvoke(Sub()
                                                                                                 Busqueda.Grid_Registros.CurrentCell = Busqueda.Grid_Registros.Rows(0).Cells(1)
                                                                                                 Busqueda.cmdSeleccionar_Registro.PerformClick()
                                                                                             End Sub))
            Iniciar()
            Principal.mnuCat_DES_EDU.PerformClick()
            Principal.tbR_Buscar.PerformClick()
            Application.DoEvents()

            Dim Catalogo As EVNOBEX.frmCat_DES_EDU = CType(Principal.ActiveMdiChild, EVNOBEX.frmCat_DES_EDU)
            Assert.Empty(Dialogos.Mensajes)
            Assert.Equal("1", Catalogo.txtId_DES.Text)
            Assert.Equal("01", Catalogo.txtNum_DES.Text)
            Assert.True(Principal.Enabled)
            Assert.True(Catalogo.Enabled)
        End Using
    End Sub
End Class
