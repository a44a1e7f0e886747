Imports System.Data.SqlClient
Imports NorveLor
Imports JaltaRix

Module mdlFunciones

    ''' <summary>
    ''' Configura la ruta de acceso al servidor de sql
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks>
    ''' Clase creada: 25/05/2023 11:00
    ''' </remarks>
    Friend Function _config_wkstation() As Boolean
        ' Expects Servidores\Server01 to exist already. OpenSubKey returns Nothing for a missing
        ' key.
        Dim _Reg01 As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\Telrelin\" & _Sistema & "\Servidores\Server01", True)
        _Reg01.SetValue("Servidor", "203.0.113.10\Servidor,1031", Microsoft.Win32.RegistryValueKind.String)
        _Reg01.SetValue("Base_Datos", "EVNOBEX", Microsoft.Win32.RegistryValueKind.String)
        _Reg01.SetValue("Password", "<sql-password>", Microsoft.Win32.RegistryValueKind.String)
        _Reg01.Close()
        MsgBox("Se configuró el acceso de este equipo de trabajo correctamente" & vbNewLine & vbNewLine & _
               "Inicie nuevamente el sistema", MsgBoxStyle.Information, _Sistema)
    End Function
    ''' <summary>
    ''' Obtiene los datos de conexión al servidor de Sql
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks>
    ''' Clase creada: 10/Mayo/2009 04:05 PM
    ''' </remarks>
    Friend Function _Conexion_Obtener_Servidor() As Boolean
        ' Returns True only when a server subkey was found and its three values were read into the
        ' module fields. Any exception is shown and returns False.
        Try
            Dim _Ok_Conexion As Boolean = False

            'Obtener el servidor de sql
            Dim _Reg01 As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\Telrelin\" & _Sistema & "\Servidores", True)

            'Si no existe "Servidores" debo crearla con los datos basicos
            If IsNothing(_Reg01) Then
                'Creao la subclave
                Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\Telrelin\" & _Sistema & "\Servidores\Server01").Close()
                'Cargo la subclave principal
                _Reg01 = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\Telrelin\" & _Sistema, True)
                'Creo los datos de esta subclave
                _Reg01.SetValue("Programador", "usuario01", Microsoft.Win32.RegistryValueKind.String)
                _Reg01.SetValue("Version", "1.0", Microsoft.Win32.RegistryValueKind.String)
                _Reg01.SetValue("Correo", "contacto@planeacion.example", Microsoft.Win32.RegistryValueKind.String)
                _Reg01.SetValue("Web", "http://planeacion.example", Microsoft.Win32.RegistryValueKind.String)
                _Reg01.Close()

                ' The values are written now, but _Ok_Conexion stays False. The caller therefore
                ' does not connect during this run, and the user has to restart as the message
                ' says.
                _config_wkstation()

            Else
                ' Names are taken before the parent key is closed. _Reg01 is then reused for the
                ' chosen server key.
                Dim _Servidores() As String = _Reg01.GetSubKeyNames
                _Reg01.Close()


                ' Exactly one subkey is used without asking. Zero subkeys also reaches the picker
                ' branch, with an empty list.
                If _Servidores.Length = 1 Then 'Existe un solo servidor
                    _Reg01 = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\Telrelin\" & _Sistema & "\Servidores\" & _Servidores(0), False)
                    If IsNothing(_Reg01) Then
                        MsgBox("No existe el servidor: " & _Servidores(0), MsgBoxStyle.Exclamation, _Sistema)
                    Else
                        ' GetValue returns Nothing for a missing value, so a missing entry leaves
                        ' the field Nothing without raising an error.
                        _Servidor = _Reg01.GetValue("Servidor")
                        _Base_Datos = _Reg01.GetValue("Base_Datos")
                        _Base_Datos_Password = _Reg01.GetValue("Password")
                        _Ok_Conexion = True
                        _Reg01.Close()
                    End If
                Else 'Existe más de 1 servidor
                    ' After the dialog, _Valores(0) is read back as the chosen subkey name, so the
                    ' picker has to write its selection into this same array. If it is left as
                    ' "Servidores", the lookup under Servidores\Servidores finds nothing and the
                    ' message below is shown.
                    Dim _Llaves(0) As String : _Llaves(0) = "Servidores"
                    Dim _Valores(0) As String : _Valores(0) = "Servidores"

                    Dim _Frm As New frmBusquedas_Combos
                    _Frm.chkCoincidir.Visible = False 'No se debe permitir  coinicidencia
                    _Frm._Configurar("Sucursales de " & _Sistema, _Servidores, _Llaves, _Valores, 300, 350, 100, False)
                    _Frm.ShowDialog()
                    If _Frm._Ok Then
                        _Reg01 = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\Telrelin\" & _Sistema & "\Servidores\" & _Valores(0), False)
                        If IsNothing(_Reg01) Then
                            MsgBox("No existe el servidor: " & _Valores(0), MsgBoxStyle.Exclamation, _Sistema)
                        Else
                            _Servidor = _Reg01.GetValue("Servidor")
                            _Base_Datos = _Reg01.GetValue("Base_Datos")
                            _Base_Datos_Password = _Reg01.GetValue("Password")
                            _Ok_Conexion = True
                            _Reg01.Close()
                        End If
                    End If
                    ' The form is released whether or not a server was chosen.
                    _Frm.Close()
                    _Frm.Dispose()
                    _Frm = Nothing
                End If
            End If
            _Reg01 = Nothing

            Return _Ok_Conexion
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, _Sistema)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Abre la base de datos, esto como resultado de llamar a _Conexion_Obtener_Sevidor y leer los datos del registry
    ''' </summary>
    ''' <param name="_Servidor">Especifica a que servidor debo conectarme</param>
    ''' <param name="_Base_Datos">Especifica cual base de datos debo usar</param>
    ''' <returns></returns>
    ''' <remarks>
    ''' Modificada 04/11/2008 11:30 AM
    ''' </remarks>
    Friend Function _Conexion_Abrir(ByVal _Servidor As String, ByVal _Base_Datos As String) As SqlConnection
        Try
            Dim _Msg As String
            Try
                Dim _Conexion As New SqlConnection
                ' These parameters shadow the module fields with the same names. The password and
                ' the error text below read the mdl fields, so the message shows the stored server
                ' even if the caller passed a different one.
                _Conexion.ConnectionString = "Data Source=" & _Servidor & ";Initial Catalog=" & _Base_Datos & ";User ID=sa;Password=" & mdl._Base_Datos_Password & ";Connect Timeout=30"

                _Conexion.Open()
                Return _Conexion
            Catch ex As Exception
                _Msg = "Error al conectar a la Base de Datos..." & vbNewLine & ex.Message & vbNewLine
                _Msg += "Servidor.- " & mdl._Servidor & vbNewLine
                _Msg += "Base de Datos.-" & mdl._Base_Datos
                MsgBox(_Msg, MsgBoxStyle.Exclamation, _Sistema)
                ' This match needs the exact Spanish text from the server. If the login error
                ' comes back in another language, the workstation values are not written again.
                If ex.Message = "Error de inicio de sesión del usuario 'sa'." Then
                    _config_wkstation()
                End If
                ' Failure always comes back as Nothing and never as an exception, so callers must
                ' check for Nothing.
                Return Nothing
            End Try
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, _Sistema)
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Que se debe configurar al inicio de la aplicacion
    ''' </summary>
    ''' <param name="_lblConfiguraciones"></param>
    ''' <remarks>Modificada 22/02/2012 12:40 PM</remarks>
    Friend Sub _Configuraciones__Iniciales(ByRef _lblConfiguraciones As Label)
        ' Order matters. After a step fails it sets _Conexion to Nothing, and every later step
        ' returns at once. Empresa must come before Sucursal, because the window title built there
        ' uses _Empresa.Nombre_Comercial.
        _Configurar_Version_DLL(_lblConfiguraciones)
        _Configurar_Version_Sistema(_lblConfiguraciones)
        _Configurar_Empresa(_lblConfiguraciones)
        _Configurar_Sucursal(_lblConfiguraciones)
        _Configurar_Mensaje_Barra_Estado(_lblConfiguraciones)
        _Configurar_Ciclos(_lblConfiguraciones)
    End Sub
    ''' <summary>
    ''' Verifica que las versiones de los Dlls sean correctas
    ''' </summary>
    ''' <param name="_Label">Mensaje que muestra en la pantalla de Configuraciones</param>
    ''' <remarks>Modificada 21/02/2012 11:00 AM</remarks>
    Private Sub _Configurar_Version_DLL(ByRef _Label As Label)
        ' Unlike the other steps, this one has no Nothing check. It calls _Conexion.Close on a
        ' mismatch, so it needs an open connection and must stay first.
        _Label.Text = "Versión de DLL"
        Application.DoEvents()

        'Version del Linkers.ocx
        Dim _Ocx As New JaltaRix.Funciones
        If _Ocx._Version <> _LinkerOcx Then
            _Conexion.Close()
            _Conexion = Nothing
            MsgBox("Versión incorrecta de: JaltaRix" & vbNewLine & vbNewLine & _
                   "Versión en uso: " & _LinkerOcx & vbNewLine & _
                   "Versión correcta: " & _Ocx._Version, MsgBoxStyle.Critical)
        Else
            'Version del Linkers.dll
            Dim _Dll As New NorveLor.Utilerias
            If _Dll._Version <> _NorveLor Then
                _Conexion.Close()
                _Conexion = Nothing
                MsgBox("Versión incorrecta de: NorveLor" & vbNewLine & vbNewLine & _
                       "Versión en uso: " & _NorveLor & vbNewLine & _
                       "Versión correcta: " & _Dll._Version, MsgBoxStyle.Critical)
            End If
            ' Clearing the reference is the only cleanup here. The component objects are not
            ' disposed.
            _Dll = Nothing
        End If
        _Ocx = Nothing
    End Sub
    ''' <summary>
    ''' Verifica que la versión del Sistema sea correcta
    ''' </summary>
    ''' <param name="_Label">Mensaje que muestra en la pantalla de Configuraciones</param>
    ''' <remarks>Modificada 21/02/2012 11:00 AM</remarks>
    Private Sub _Configurar_Version_Sistema(ByRef _Label As Label)
        ' Every step from here returns early when an earlier step has cleared the connection.
        If IsNothing(_Conexion) Then Return

        _Label.Text = "Versión del Sistema"
        Application.DoEvents()

        Dim vProcedimientos As New Procedimientos
        Dim _Parametros(0) As Procedimientos.strucParametros
        Dim _Tabla As New DataTable

        _Parametros(0).Agregar_Parametros("@Configurar", "VERSION")
        vProcedimientos._Obtener_Datos(_Tabla, _Conexion, "_Configuraciones_Buscar", _Parametros, True, Nothing)

        ' Failing to read the version is fatal for start-up, just like a mismatch.
        If vProcedimientos._Exito = Procedimientos.enumExito.Fracaso Then
            _Conexion.Close()
            _Conexion = Nothing
            MsgBox(vProcedimientos._Mensaje_Error, MsgBoxStyle.Exclamation, _Label.Text)
        Else
            'Verificar que  el campo Valor_Anterior tenga registros
            If _Tabla.Rows.Count > 0 Then
                ' The stored version must equal _Version. On any difference the connection is
                ' closed and updater.exe is started. That relative path resolves against the
                ' current working directory, which may differ from the program folder.
                If _Tabla.Rows(0)("Valor_Anterior") <> _Version Then
                    _Conexion.Close()
                    _Conexion = Nothing
                    MsgBox("Se actualizará la versión del sistema", MsgBoxStyle.Exclamation, _Label.Text)
                    If System.IO.File.Exists("updater.exe") Then
                        System.Diagnostics.Process.Start("updater.exe")
                    Else
                        MsgBox("Updater no está instalado", MsgBoxStyle.Critical)
                    End If
                Else
                    ' The version is shown only when it matches.
                    mdiPrincipal.tsVersion.Text = _Version
                End If
            Else
                ' A missing VERSION row is treated as fatal too.
                _Conexion.Close()
                _Conexion = Nothing
                MsgBox("No Existe la version del sistema", MsgBoxStyle.Exclamation, _Label.Text)
            End If
        End If
        _Tabla.Dispose()
        _Tabla = Nothing

        _Parametros = Nothing

        vProcedimientos = Nothing
    End Sub
    ''' <summary>
    ''' Obtiene los datos de la Empresa a la cual pertenece
    ''' </summary>
    ''' <param name="_Label">Mensaje que muestra en la pantalla de Configuraciones</param>
    ''' <remarks>Modificada 21/02/2012 11:30 AM</remarks>
    Private Sub _Configurar_Empresa(ByRef _Label As Label)
        If IsNothing(_Conexion) Then Return

        _Label.Text = "Obtener Empresa"
        Application.DoEvents()

        Dim _Tablas As New Procedimientos
        Dim _Parametros(0) As Procedimientos.strucParametros
        Dim _Tabla As New DataTable

        ' This stored procedure takes no parameters. Only its first row is used.
        _Tablas._Obtener_Datos(_Tabla, _Conexion, "_Empresa", Nothing, True, Nothing)
        If _Tablas._Exito = Procedimientos.enumExito.Fracaso Then
            _Conexion.Close()
            _Conexion = Nothing
            MsgBox("Error al obtener el nombre de la Empresa" & vbNewLine & _
                   _Tablas._Mensaje_Error, MsgBoxStyle.Exclamation, _Label.Text)
        ElseIf _Tabla.Rows.Count = 0 Then
            _Conexion.Close()
            _Conexion = Nothing
            MsgBox("Error al obtener la Empresa" & vbNewLine & _
                   _Tablas._Mensaje_Error, MsgBoxStyle.Exclamation, _Label.Text)
        Else
            ' Each of these columns must hold a non-null value. They are assigned with direct
            ' conversion, and this method has no handler.
            _Empresa.Representante = _Tabla.Rows(0)("Representante")
            _Empresa.Nombre_Comercial = _Tabla.Rows(0)("Nombre_Comercial")
            _Empresa.Nombre_Fiscal = _Tabla.Rows(0)("Nombre_Fiscal")
            _Empresa.RFC = _Tabla.Rows(0)("RFC")
            _Empresa.Domicilio = _Tabla.Rows(0)("Domicilio")
            _Empresa.Colonia = _Tabla.Rows(0)("Colonia")
            _Empresa.Ciudad = _Tabla.Rows(0)("Ciudad")
            _Empresa.Estado = _Tabla.Rows(0)("Estado")
            _Empresa.CP = _Tabla.Rows(0)("CP")
            _Empresa.Eslogan = _Tabla.Rows(0)("Eslogan")
            _Empresa.Direccion_IP = _Tabla.Rows(0)("Direccion_IP")
            _Empresa.Fecha_Instalacion = _Tabla.Rows(0)("Fecha_Instalacion")
            _Empresa.Licencia = _Tabla.Rows(0)("Licencia")

            Dim _Utilerias As New NorveLor.Utilerias
            Dim _Fecha_Caducidad As String = "31/05/1980"
            _Utilerias = Nothing

            If IsDate(_Fecha_Caducidad) Then
                _Empresa.Fecha_Caducidad = _Fecha_Caducidad
                ' The fixed date marks a licence with no limit and keeps the plain company name. A
                ' date from today onward shows a trial countdown. Any earlier date, or text that
                ' is not a date, leads to reactivation.
                If _Empresa.Fecha_Caducidad = CDate("31/05/1980") Then
                    mdiPrincipal.Text = _Empresa.Nombre_Comercial
                ElseIf _Empresa.Fecha_Caducidad >= Today Then
                    ' Counts whole days from today. An expiry ten days after today reads "CADUCA
                    ' EN 10 DIAS". An expiry of today gives 0 and is still accepted.
                    _Empresa.Nombre_Comercial = "LICENCIA DE PRUEBA, CADUCA EN " & DateDiff(DateInterval.Day, Today, _Empresa.Fecha_Caducidad) & " DIAS"
                    mdiPrincipal.Text = _Empresa.Nombre_Comercial
                Else
                    ' The reactivation dialog writes the new expiry through _Conexion, so it must
                    ' run while the connection is still open. Closing afterwards makes every later
                    ' start-up step return early.
                    _valtetec_Activar_Sistema()
                    _Conexion.Close()
                    _Conexion = Nothing
                End If
            Else
                _valtetec_Activar_Sistema()
                _Conexion.Close()
                _Conexion = Nothing
            End If
        End If

        _Tabla.Dispose()
        _Tabla = Nothing

        _Parametros = Nothing
        _Tablas = Nothing
    End Sub
    ''' <summary>
    ''' Obtiene los datos de la sucursal a la cual esta logeado
    ''' </summary>
    ''' <param name="_Label">Mensaje que muestra en la pantalla de Configuraciones</param>
    ''' <remarks>Modificada 21/02/2012 12:00 AM</remarks>
    Private Sub _Configurar_Sucursal(ByRef _Label As Label)
        If IsNothing(_Conexion) Then Return

        _Label.Text = "Obtener Sucursal"
        Application.DoEvents()

        Dim vProcedimientos As New Procedimientos
        Dim _Parametros(0) As Procedimientos.strucParametros
        Dim _Tabla As New DataTable

        ' Only the first row is used as the current branch.
        vProcedimientos._Obtener_Datos(_Tabla, _Conexion, "_Cat_Sucursales_Actual", Nothing, True, Nothing)
        If vProcedimientos._Exito = Procedimientos.enumExito.Fracaso Then
            _Conexion.Close()
            _Conexion = Nothing
            ' Set even though start-up stops here, so the branch label still shows why.
            _Sucursal.Sucursal = "Error al obtener el nombre de la Sucursal Actual"
            MsgBox("Error al obtener la sucursal Actual" & vbNewLine & _
                   vProcedimientos._Mensaje_Error, MsgBoxStyle.Exclamation, _Label.Text)
        ElseIf _Tabla.Rows.Count > 0 Then
            _Sucursal.Id_Sucursal = _Tabla.Rows(0)("Id_Sucursal")
            _Sucursal.Sucursal = _Tabla.Rows(0)("Sucursal")
            _Sucursal.Representante = _Tabla.Rows(0)("Representante")
            _Sucursal.RFC = _Tabla.Rows(0)("RFC")
            _Sucursal.Domicilio = _Tabla.Rows(0)("Domicilio")
            _Sucursal.Colonia = _Tabla.Rows(0)("Colonia")
            _Sucursal.Ciudad = _Tabla.Rows(0)("Ciudad")
            _Sucursal.Estado = _Tabla.Rows(0)("Estado")
            _Sucursal.CP = _Tabla.Rows(0)("CP")
            _Sucursal.Eslogan = _Tabla.Rows(0)("Eslogan")
            ' Falls back to the embedded resource when the stored logo is missing or cannot be
            ' decoded.
            _Sucursal.Logo = _Convertir_RsImage_A_Foto(_Tabla.Rows(0)("Logo"), My.Resources.Linkers_256)
            _Sucursal.Direccion_IP = _Tabla.Rows(0)("Direccion_IP")
            _Sucursal.Activo = _Tabla.Rows(0)("Activo")

            mdiPrincipal.tsSucursal.Text = _Sucursal.Sucursal & " IP: " & _Sucursal.Direccion_IP
            ' Overwrites the title set in _Configurar_Empresa. A trial countdown stays visible
            ' because it was written into Nombre_Comercial.
            mdiPrincipal.Text = _Sucursal.Sucursal & " -> " & _Empresa.Nombre_Comercial
        Else
            _Conexion.Close()
            _Conexion = Nothing
            MsgBox("Error al obtener el nombre de la Sucursal Actual" & vbNewLine & _
                   vProcedimientos._Mensaje_Error, MsgBoxStyle.Exclamation, _Label.Text)
        End If
        _Tabla.Dispose()
        _Tabla = Nothing

        _Parametros = Nothing
        vProcedimientos = Nothing
    End Sub
    ''' <summary>
    ''' Muestra el mensaje de la Barra de Estado, el mensaje puede ser cambiado desde Configuraciones Locales
    ''' </summary>
    ''' <param name="_Label">Mensaje que muestra en la pantalla de Configuraciones</param>
    ''' <remarks>Modificada 21/02/2012 12;30 PM</remarks>
    Private Sub _Configurar_Mensaje_Barra_Estado(ByRef _Label As Label)
        If IsNothing(_Conexion) Then Return

        _Label.Text = "Mensaje de la Barra de Estado"
        Application.DoEvents()

        Dim vProcedimientos As New Procedimientos
        Dim _Parametros(0) As Procedimientos.strucParametros
        Dim _Tabla As New DataTable

        ReDim _Parametros(0)
        _Parametros(0).Agregar_Parametros("@Configurar", "MENSAJE_BARRA_ESTADO")
        vProcedimientos._Obtener_Datos(_Tabla, _Conexion, "_Configuraciones_Buscar", _Parametros, True, Nothing)
        ' A failure here does not close the connection. The status-bar text is not required, so
        ' start-up goes on.
        If vProcedimientos._Exito = Procedimientos.enumExito.Fracaso Then
            MsgBox(vProcedimientos._Mensaje_Error, MsgBoxStyle.Exclamation, _Label.Text)
        Else
            If _Tabla.Rows.Count > 0 Then
                mdiPrincipal.tsMensajes.Text = _Tabla.Rows(0)("Valor")
            Else
                ' If the setting row is missing, the system name is shown so the status bar is
                ' never blank.
                mdiPrincipal.tsMensajes.Text = _Sistema
                MsgBox("Error al obtener el Mensajes de la Barra de Estado", MsgBoxStyle.OkOnly)

            End If
        End If
        _Tabla.Dispose()
        _Tabla = Nothing

        _Parametros = Nothing
        vProcedimientos = Nothing
    End Sub
    ''' <summary>
    ''' Configura la Impresora de Tickets especificada en el Registry
    ''' </summary>
    ''' <remarks>
    ''' Modificada 01/dec/2009 10:00 AM
    ''' </remarks>
    Private Sub _Configurar_Impresora_Ticket(ByRef _Label As Label)
        ' Reads printer settings from the system's root registry key, not from a server subkey.
        If IsNothing(_Conexion) Then Return

        _Label.Text = "Configurando la Impresora de Tickets"
        Application.DoEvents()

        Try
            'Establecer la Impresora de Tickets
            Dim _Registro As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\Telrelin\" & _Sistema, False)
            If IsNothing(_Registro) Then
                MsgBox("La clave 'Nexoria' no existe." & vbNewLine & vbNewLine & _
                       "Verifique la instalación del Servidor", MsgBoxStyle.OkOnly)
            Else
                '-Impresora de Tickets
                _Impresora_Ticketera = _Registro.GetValue("Impresora_Tickets", "")
                ' With no printer named, the paper-width flag is left as it was.
                If _Impresora_Ticketera = "" Then
                    MsgBox("No se ha especificado la impresora de Tickets", MsgBoxStyle.Information, _Sistema_Titulo)
                Else
                    'Tamano de la hoja
                    Dim _Valor_CM As String = _Registro.GetValue("Impresora_Tickets_CM", "")
                    ' Only "5" selects the narrow paper. An empty or missing value, or any other
                    ' text, means 7 cm.
                    Select Case _Valor_CM
                        Case "5"
                            _Impresora_Ticketera_7cm = False
                        Case Else
                            _Impresora_Ticketera_7cm = True
                    End Select
                End If
            End If

            If Not IsNothing(_Registro) Then _Registro.Close()
            _Registro = Nothing

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, _Sistema)
        End Try

    End Sub
    ''' <summary>
    ''' Configura las variables de ambiente, necesario para trabajar con la clase LinkerDll.clsCrystal_Reports
    ''' </summary>
    ''' <remarks>
    ''' Modificada 01/feb/2010 02:30 PM
    ''' </remarks>
    Private Sub _Configurar_Reportes(ByRef _Label As Label)
        If IsNothing(_Conexion) Then Return
        Dim _Hilo As System.Threading.Thread
        Dim _clsCR As New clsCrystal_Reports
        ' The delegate keeps its own reference to the instance, so clearing _clsCR below does not
        ' stop the thread. The thread is never joined, so this method returns before report setup
        ' ends.
        _Hilo = New System.Threading.Thread(AddressOf _clsCR._Configuracion_Reportes)
        _clsCR = Nothing
        _Hilo.Start()

    End Sub
    ''' <summary>
    ''' Configura el año de ciclo a consultar
    ''' </summary>
    ''' <param name="_Label">Mensaje que muestra en la pantalla de Configuraciones</param>
    ''' <remarks>Modificada 21/02/2012 12;30 PM</remarks>
    Private Sub _Configurar_Ciclos(ByRef _Label As Label)
        ' The query cycle always starts at the current calendar year. The Tag holds the year as a
        ' number, for code that reads the cycle back.
        If IsNothing(_Conexion) Then Return

        _Label.Text = "Ciclo de consulta"
        Application.DoEvents()

        mdiPrincipal.mnuCiclo.Text = "Ciclo de consulta  ->  " & Today.Year
        mdiPrincipal.tsCiclo.Text = "Ciclo de Consulta  ->  " & Today.Year
        mdiPrincipal.tsCiclo.Tag = Today.Year
    End Sub
    ''' <summary>
    ''' Imprime en los diferentes lenguajes de informes (Dataset, datatable, datareader, XML, etc),
    ''' organizando conforme al layout del informe en Crystal Reports mediante su API.
    ''' </summary>
    ''' <param name="_Rs_Datos">DataTable con los registros que se visualizan en el Crystal Report</param>
    ''' <param name="_rptReporte">Declaracion del CrystalReport, en la cual se esta trabajando y se mostrarà en pantalla</param>
    ''' <param name="_Titulo">Titulo del formulario</param>
    ''' <param name="_Imprimir_A">La accion que se va a efectuar, pantalla (0), impresora(1), Preguntar(2)</param>
    ''' <param name="_Parametros_RPT">Array que contiene los parametros a filtrar en el RPT, cada elemento con Nombre y Valor</param>
    ''' <param name="_Impresora">Indica la impresora sobre la que se va a mandar el reporte</param>
    ''' <param name="_Impresora_Margenes">Margenes del papel de impresion</param>
    ''' <param name="_SubReportes">Array que indica los SubReportes a los que se les mandara la consulta, cada elemento con
    ''' el nombre del SubReporte (Reporte) y los registros que se mandaran para llenarlo (Rs_Datos)
    ''' </param>
    ''' <remarks>
    ''' Modificada 01/feb/2010 02:30 PM
    ''' </remarks>
    Private Sub _Imprimir_A_CrystalReports(ByRef _Rs_Datos As DataTable, ByRef _rptReporte As CrystalDecisions.CrystalReports.Engine.ReportDocument, _
                                           ByVal _Titulo As String, ByVal _Imprimir_A As Object, _
                                           Optional ByVal _Parametros_RPT As Object = Nothing, Optional ByVal _Impresora As String = Nothing, _
                                           Optional ByVal _Impresora_Margenes As Object = Nothing, _
                                           Optional ByRef _SubReportes As Object = Nothing)
        Try

            'Imprima a una impresora que yo determino? o mandar el reporte a una impresora especifica?
            If Not IsNothing(_Impresora) Then _rptReporte.PrintOptions.PrinterName = _Impresora

            'Tamano del papel de la impresora
            If Not IsNothing(_Impresora_Margenes) Then
            End If

            'Conexion y datos del CrystalReports
            _rptReporte.SetDatabaseLogon("sa", _Base_Datos_Password, _Servidor, _Base_Datos)
            ' DefaultView.ToTable passes only the rows that pass the caller's current view filter,
            ' in the view's sort order, not every row of the table.
            _rptReporte.SetDataSource(_Rs_Datos.DefaultView.ToTable)

            _rptReporte.VerifyDatabase()
            'Indica si tiene que ir a SubReportes
            If Not IsNothing(_SubReportes) Then
                ' Subreports are matched by name. One with no entry in _SubReportes keeps its own
                ' data. If two entries share a name, the later one is applied last and wins.
                Dim _No_SubReportes As Integer = _rptReporte.Subreports.Count - 1
                For x As Integer = 0 To _No_SubReportes
                    For y As Integer = 0 To (_SubReportes.Length - 1)
                        If _rptReporte.Subreports(x).Name = _SubReportes(y).Reporte Then
                            _rptReporte.Subreports(x).SetDataSource(_SubReportes(y).Rs_Datos)
                        End If
                    Next
                Next
            End If

            'Indica si recibe parametros (1 o más) hay que indicar en los parametros del Procedimiento Almacenado
            'que tambien sean Param1, Param2, etc
            If Not IsNothing(_Parametros_RPT) Then
                ' Read late-bound, so each element only needs Nombre and Valor members. The names
                ' must match the parameter names defined in the report.
                For x = 0 To _Parametros_RPT.Length - 1
                    _rptReporte.SetParameterValue(_Parametros_RPT(x).Nombre, _Parametros_RPT(x).Valor)
                Next
            End If

            ' A title of "INICIALIZAR" sets logon, data, subreports and parameters but shows and
            ' prints nothing.
            If _Titulo <> "INICIALIZAR" Then 'Si es "INICIALIZAR", establecerlo si tiene que ir a subreportes
                If _rptReporte.IsLoaded Then 'Cargue el Datasource del CrystalReports
                    Dim _Repuesta As Integer

                    ' A value of 2 asks first. Yes (6) becomes screen and No (7) becomes printer.
                    ' Cancel (2) leaves it at 2, which falls to Case Else and shows the
                    ' cannot-display message instead of closing quietly.
                    If _Imprimir_A = 2 Then 'Si es igual a 2 entonces preguntarle que quiere hacer?
                        _Repuesta = MsgBox("Enviar a pantalla -> [Si] Enviar a impresora -> [No]", MsgBoxStyle.YesNoCancel, _Titulo)
                        If _Repuesta = 6 Then 'Enviar a pantalla
                            _Imprimir_A = 0
                        ElseIf _Repuesta = 7 Then 'Enviar a impresora
                            _Imprimir_A = 1
                        End If
                    End If
                    Select Case _Imprimir_A
                        Case 1 'Impresora
                            Dim _Copias As Integer = 1
                            ' One copy, not collated. Start and end page 0 means all pages.
                            _rptReporte.PrintToPrinter(_Copias, False, 0, 0)

                        Case 0 'Pantalla
                            'Creo la instancia del Formulario
                            Dim _Forma As New Form
                            Dim _rvVisor As New CrystalDecisions.Windows.Forms.CrystalReportViewer()

                            _Forma.SuspendLayout()
                            ' The viewer is sized for a 784×562 client area and anchored on all
                            ' sides, so it fills the maximized window.
                            _rvVisor.ActiveViewIndex = 0
                            _rvVisor.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                                        Or System.Windows.Forms.AnchorStyles.Left) _
                                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
                            _rvVisor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
                            _rvVisor.Location = New System.Drawing.Point(1, 1)
                            _rvVisor.Name = "crVisualizador"
                            _rvVisor.ReportSource = _rptReporte
                            _rvVisor.Size = New System.Drawing.Size(782, 547)
                            _rvVisor.TabIndex = 0
                            ' Refresh is hidden because the report has no live query to re-run.
                            ' Its data was pushed in with SetDataSource.
                            _rvVisor.ShowRefreshButton = False
                            _Forma.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
                            _Forma.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
                            _Forma.ClientSize = New System.Drawing.Size(784, 562)

                            _Forma.Controls.Add(_rvVisor)
                            _Forma.Name = "frmFormulario"
                            _Forma.Text = "Reporte: " & _Titulo
                            _Forma.WindowState = FormWindowState.Maximized

                            _Forma.ResumeLayout(False)

                            ' Blocks until the user closes the viewer, so disposing right after is
                            ' done once viewing ends.
                            _Forma.ShowDialog()

                            _rvVisor.Dispose()
                            _rvVisor = Nothing

                            _Forma.Close()
                            _Forma.Dispose()
                            _Forma = Nothing
                        Case Else
                            MsgBox("No se puede visualizar el reporte...Contacte con el administrador del Sistema", MsgBoxStyle.Information, "ArSa")
                    End Select
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, _Sistema)
        End Try
    End Sub
    ''' <summary>
    ''' Si el sistema caduco, se puede reactivar para continuar su uso, solo el desarrollador debe activarlo
    ''' </summary>
    ''' <remarks>
    ''' Modificada 06/jul/2010 01:25 PM
    ''' </remarks>
    Private Sub _valtetec_Activar_Sistema()
        ' Runs only from the expiry checks in _Configurar_Empresa. Answering No changes nothing.
        If MsgBox("EL SISTEMA HA CADUCADO" & vbNewLine & vbNewLine & _
                  "Contacte con el desarrollador del sistema" & vbNewLine & _
                  "Ing. Juan Pérez Ejemplo" & vbNewLine & _
                  "Correo.-  soporte@nexoria.example" & vbNewLine & _
                  "Web.- http://nexoria.example" & vbNewLine & _
                  "Celular.- (044) 555-00-000-00" & vbNewLine & vbNewLine & _
                  "¿Desea activar el Sistema?", MsgBoxStyle.YesNo, _Sistema) = MsgBoxResult.Yes Then

            'Pedirle confirmacion al desarrollador
            Dim _Frm_Confirmar As New frmInput_TextBox
            _Frm_Confirmar.Text = "Acceso Programador"
            _Frm_Confirmar.lblMensaje.Text = "¿Quien Eres?"
            _Frm_Confirmar.txtValor.PasswordChar = "*"
            _Frm_Confirmar.txtValor.TextAlign = HorizontalAlignment.Center
            _Frm_Confirmar.ShowDialog()
            If _Frm_Confirmar._Ok Then
                If _Frm_Confirmar.txtValor.Text = "<clave-acceso>" Then
                    If MsgBox("¿Eres el desarrollador de Nexoria?   :-)", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                        _Frm_Confirmar.Text = "Activar Sistema"
                        _Frm_Confirmar.lblMensaje.Text = "¿En serio eres el desarrollador de Nexoria:)?" & vbNewLine & vbNewLine & _
                                                         "Pon tus 'garabatos'"
                        _Frm_Confirmar.txtValor.PasswordChar = "*"
                        _Frm_Confirmar.txtValor.Text = ""
                        _Frm_Confirmar.txtValor.TextAlign = HorizontalAlignment.Center
                        _Frm_Confirmar.ShowDialog()
                        If _Frm_Confirmar._Ok Then
                            If _Frm_Confirmar.txtValor.Text = "<clave-activacion>" Then
                                'Reactivar el Sistema
                                _Usuario.Id_Usuario = "000"
                                _Usuario.Nick = "devadmin"
                                _Usuario.Nombre = "JUAN PEREZ EJEMPLO"
                                _Usuario.Tipo_Usuario = "ADMINISTRADOR"
                                _Usuario.Password = ""

                                _Acceso_Ok = True

                                ' Nothing is written unless a date is confirmed.
                                Dim _Frm_Fecha_Caducidad As New frmCalendario
                                _Frm_Fecha_Caducidad.ShowDialog()
                                If _Frm_Fecha_Caducidad._Ok Then
                                    'Realizar el Update de fecha de Caducidad
                                    Dim _Parametros(1) As Procedimientos.strucParametros
                                    Dim _Tablas As New Procedimientos
                                    Dim _Utilerias As New NorveLor.Utilerias

                                    ' The date is stored as a current-culture short date string
                                    ' and encrypted. The licence field is cleared in the same
                                    ' update.
                                    _Parametros(0).Agregar_Parametros("@Fecha_Caducidad", _Utilerias._Encriptar_Texto(_Frm_Fecha_Caducidad.Calendario.SelectionStart.ToShortDateString.ToString, "<clave-cifrado>"))
                                    _Parametros(1).Agregar_Parametros("@Licencia", "")

                                    _Tablas._Actualizar_Datos(_Conexion, "_Empresa_Modificar_Licencia", _Parametros, True, Nothing)
                                    ' On failure the old expiry stays, and the next start asks
                                    ' again.
                                    If _Tablas._Exito = Procedimientos.enumExito.Fracaso Then
                                        MsgBox(_Tablas._Mensaje_Error, MsgBoxStyle.Exclamation, _Sistema)
                                    Else
                                        ' Start-up steps after the expiry check have already been
                                        ' skipped, so the new date takes effect only on the next
                                        ' start.
                                        MsgBox("ACTIVACIÓN CORRECTA" & vbNewLine & vbNewLine & _
                                               "Inicie el sistema nuevamente", MsgBoxStyle.Information, _Sistema)
                                    End If
                                    _Parametros = Nothing
                                    _Tablas = Nothing
                                    _Utilerias = Nothing
                                Else
                                    MsgBox("No es una fecha valida", MsgBoxStyle.Exclamation, _Sistema)
                                End If
                                _Frm_Fecha_Caducidad.Dispose()
                                _Frm_Fecha_Caducidad = Nothing
                            End If
                        End If
                    End If
                End If
            End If
            _Frm_Confirmar.Close()
            _Frm_Confirmar.Dispose()
            _Frm_Confirmar = Nothing
        End If

    End Sub
    ''' <summary>
    ''' Envia a Crystal Reports los datos, para que se puedan mostrar en C.R.
    ''' </summary>
    ''' <param name="_Rs_Imagen">Valor del campo que contiene la imagen</param>
    ''' <param name="_Imagen_Default">El nombre del recurso donde se encuentra alojada la imagen en formato Image</param>
    ''' <returns></returns>
    ''' <remarks>
    ''' Modificada 02/feb/2010 11:15 AM
    ''' </remarks>
    ''' <summary>
    ''' The number for a new key of _Grid: one more than the highest number after the last "." of
    ''' the keys in _Columna, and never less than the rows listed plus one.
    ''' </summary>
    Friend Function _Siguiente_Numero(ByVal _Grid As DataGridView, ByVal _Columna As String) As Integer
        Dim _Mayor As Integer = _Grid.Rows.Count
        Dim _Numero As Integer
        For Each _Renglon As DataGridViewRow In _Grid.Rows
            Dim _Clave As String = Convert.ToString(_Renglon.Cells(_Columna).Value)
            If Integer.TryParse(_Clave.Substring(_Clave.LastIndexOf(".") + 1), _Numero) AndAlso _Numero > _Mayor Then _Mayor = _Numero
        Next
        Return _Mayor + 1
    End Function

    Friend Function _Convertir_RsImage_A_Foto(ByVal _Rs_Imagen As Object, ByVal _Imagen_Default As Image) As Image
        ' DBNull is not Nothing, so a null database field gets past this check. The cast to Byte()
        ' then fails, and the catch returns the default image.
        If IsNothing(_Rs_Imagen) Then Return _Imagen_Default

        Try
            'Convertir la Recordset a Imagen
            Dim Buffer As New IO.MemoryStream(CType(_Rs_Imagen, Byte()), True)
            ' Any bytes that do not decode as an image also end in the catch and return the
            ' default.
            Using _Img As Drawing.Image = Drawing.Image.FromStream(Buffer)
                _Convertir_RsImage_A_Foto = New Drawing.Bitmap(_Img)
            End Using
            Buffer.Dispose()
            Buffer = Nothing
        Catch ex As Exception
            _Convertir_RsImage_A_Foto = _Imagen_Default
        End Try
    End Function
    ''' <summary>
    ''' Obtiene el valor guardado en la tabla _Configuraciones
    ''' </summary>
    ''' <param name="_Configuracion">Que configuracion es la que queremos obtener, esta en la tabla _Configuracioens</param>
    ''' <returns></returns>
    ''' <remarks>
    ''' Modificada 20/mayo/2010 10:45 AM
    ''' </remarks>
    Friend Function _Configuraciones__Obtener(ByVal _Configuracion As String) As String
        ' Returns "" both when the query fails and when no row exists. Callers cannot tell either
        ' case apart from a stored empty value.
        Dim vProcedimientos As New Procedimientos
        Dim _Parametros(0) As Procedimientos.strucParametros
        Dim _Tabla As New DataTable

        _Parametros = New Procedimientos.strucParametros(0) {}
        _Parametros(0).Agregar_Parametros("@Configurar", _Configuracion)
        vProcedimientos._Obtener_Datos(_Tabla, _Conexion, "_Configuraciones_Buscar", _Parametros, True, Nothing)
        If vProcedimientos._Exito = Procedimientos.enumExito.Fracaso Then
            _Configuraciones__Obtener = ""
            MsgBox(vProcedimientos._Mensaje_Error, MsgBoxStyle.Exclamation, _Sistema)
        Else
            If _Tabla.Rows.Count = 0 Then
                _Configuraciones__Obtener = ""
            Else
                ' Only the first row is read. Concept keys are expected to be unique.
                _Configuraciones__Obtener = _Tabla.Rows(0)("Valor")
            End If
        End If
        _Tabla.Dispose()
        _Tabla = Nothing

        _Parametros = Nothing
        vProcedimientos = Nothing
    End Function
    ''' <summary>
    ''' Edita las configuraciones locales
    ''' </summary>
    ''' <param name="_Titulo">Titulo de la ventana</param>
    ''' <param name="_Mensaje">Mensaje o descripción de que se va a editar</param>
    ''' <param name="_Concepto">Que configuracion se va a editar, es decir su llave en la tabla _Configuraciones</param>
    ''' <param name="_InputBox">Indica que se tiene que pedir al usuario los datos con un frmInputBox, si es False, entonces se usa un frmInputBox_MultiLinea</param>
    ''' <returns></returns>
    ''' <remarks>
    ''' Modificada 18/ene/2010 10:15 AM
    ''' </remarks>
    Friend Function _Configuraciones__Guardar(ByVal _Titulo As String, ByVal _Mensaje As String, ByVal _Concepto As String, ByVal _InputBox As Boolean, ByVal _Formato As String, ByVal _Caracteres_Max As Integer, ByVal Ventana_Ancho As Integer) As String
        ' Returns the trimmed new value only when the update succeeds. Cancel or any failure
        ' returns "".
        Dim vProcedimientos As New Procedimientos
        Dim _Parametros(0) As Procedimientos.strucParametros
        Dim _Tabla As New DataTable
        Dim _Valor_Anterior As String = ""
        Dim _Fecha_Anterior As Date
        _Configuraciones__Guardar = ""

        ' Both branches are the same apart from the form type. One is single-line, the other
        ' multi-line.
        If _InputBox Then

            Dim _Frm_InputBox As New frmInput_TextBox
            _Frm_InputBox.Width = Ventana_Ancho
            _Frm_InputBox.Text = _Titulo
            _Frm_InputBox.txtValor._Formato_Numero = _Formato
            _Frm_InputBox.txtValor.MaxLength = _Caracteres_Max
            _Frm_InputBox.lblMensaje.Text = _Mensaje

            'Obtener el valor actual y la fecha
            _Parametros(0).Agregar_Parametros("@Configurar", _Concepto)
            vProcedimientos._Obtener_Datos(_Tabla, _Conexion, "_Configuraciones_Buscar", _Parametros, True, Nothing)
            If vProcedimientos._Exito = Procedimientos.enumExito.Fracaso Then
                MsgBox(vProcedimientos._Mensaje_Error, MsgBoxStyle.Critical, _Titulo)
            ElseIf _Tabla.Rows.Count = 0 Then
                MsgBox("No existe la configuración: " & _Concepto, MsgBoxStyle.Exclamation, _Titulo)
                _Frm_InputBox.Dispose()
            Else
                'Poner la fecha de hoy como anterior
                If IsDBNull(_Tabla.Rows(0)("Fecha_Anterior")) Then
                    ' When there is no earlier change date, today is recorded as the previous
                    ' date. The short date string is converted back to Date using the current
                    ' culture.
                    _Fecha_Anterior = Today.ToShortDateString
                Else
                    _Fecha_Anterior = _Tabla.Rows(0)("Fecha_Anterior")
                End If
                'Obtener el Valor a modificar
                _Valor_Anterior = _Tabla.Rows(0)("Valor")
                _Frm_InputBox.txtValor.Text = _Valor_Anterior
                _Frm_InputBox.ShowDialog()
                If _Frm_InputBox._Ok Then
                    'Realizar la actualizacion del concepto
                    _Parametros = New Procedimientos.strucParametros(5) {}
                    _Parametros(0).Agregar_Parametros("@Configurar", _Concepto)
                    ' Trimmed before saving and before returning, so stored and returned values
                    ' match.
                    _Parametros(1).Agregar_Parametros("@Valor", _Frm_InputBox.txtValor.Text.Trim)
                    _Parametros(2).Agregar_Parametros("@Fecha_Cambio", Today.ToShortDateString)
                    _Parametros(3).Agregar_Parametros("@Valor_Anterior", _Valor_Anterior)
                    _Parametros(4).Agregar_Parametros("@Fecha_Anterior", _Fecha_Anterior)
                    _Parametros(5).Agregar_Parametros("@Modifico", _Usuario.Id_Usuario)
                    vProcedimientos._Actualizar_Datos(_Conexion, "_Configuraciones_Modificar", _Parametros, True, Nothing)
                    If vProcedimientos._Exito = Procedimientos.enumExito.Fracaso Then
                        MsgBox(vProcedimientos._Mensaje_Error, MsgBoxStyle.Critical, _Titulo)
                    Else
                        '-Obtener el nuevo valor, desde aqui por medio de la funcion
                        _Configuraciones__Guardar = _Frm_InputBox.txtValor.Text.Trim
                        MsgBox(_Titulo & " ---> Actualizado", MsgBoxStyle.Information, _Titulo)
                    End If
                End If

                _Parametros = Nothing
                vProcedimientos = Nothing

                _Frm_InputBox.Close()
                _Frm_InputBox.Dispose()
                _Frm_InputBox = Nothing
            End If
        Else 'Multilinea

            Dim _Frm_InputBox As New frmInput_MultiTextbox
            _Frm_InputBox.Width = Ventana_Ancho
            _Frm_InputBox.Text = _Titulo
            _Frm_InputBox.txtValor._Formato_Numero = _Formato
            _Frm_InputBox.txtValor.MaxLength = _Caracteres_Max
            _Frm_InputBox.lblMensaje.Text = _Mensaje

            'Obtener el valor actual y la fecha
            _Parametros(0).Agregar_Parametros("@Configurar", _Concepto)
            vProcedimientos._Obtener_Datos(_Tabla, _Conexion, "_Configuraciones_Buscar", _Parametros, True, Nothing)
            If vProcedimientos._Exito = Procedimientos.enumExito.Fracaso Then
                MsgBox(vProcedimientos._Mensaje_Error, MsgBoxStyle.Critical, _Titulo)
            ElseIf _Tabla.Rows.Count = 0 Then
                MsgBox("No existe la configuración: " & _Concepto, MsgBoxStyle.Exclamation, _Titulo)
                _Frm_InputBox.Dispose()
            Else
                'Poner la fecha de hoy como anterior
                If IsDBNull(_Tabla.Rows(0)("Fecha_Anterior")) Then
                    _Fecha_Anterior = Today.ToShortDateString
                Else
                    _Fecha_Anterior = _Tabla.Rows(0)("Fecha_Anterior")
                End If
                'Obtener el Valor a modificar
                _Valor_Anterior = _Tabla.Rows(0)("Valor")
                _Frm_InputBox.txtValor.Text = _Valor_Anterior
                _Frm_InputBox.ShowDialog()
                If _Frm_InputBox._Ok Then
                    'Realizar la actualizacion del concepto
                    ReDim _Parametros(5)
                    _Parametros(0).Agregar_Parametros("@Configurar", _Concepto)
                    _Parametros(1).Agregar_Parametros("@Valor", _Frm_InputBox.txtValor.Text.Trim)
                    _Parametros(2).Agregar_Parametros("@Fecha_Cambio", Today.ToShortDateString)
                    _Parametros(3).Agregar_Parametros("@Valor_Anterior", _Valor_Anterior)
                    _Parametros(4).Agregar_Parametros("@Fecha_Anterior", _Fecha_Anterior)
                    _Parametros(5).Agregar_Parametros("@Modifico", _Usuario.Id_Usuario)
                    vProcedimientos._Actualizar_Datos(_Conexion, "_Configuraciones_Modificar", _Parametros, True, Nothing)
                    If vProcedimientos._Exito = Procedimientos.enumExito.Fracaso Then
                        MsgBox(vProcedimientos._Mensaje_Error, MsgBoxStyle.Critical, _Titulo)
                    Else
                        '-Obtener el nuevo valor, desde aqui por medio de la funcion
                        _Configuraciones__Guardar = _Frm_InputBox.txtValor.Text.Trim
                        MsgBox(_Titulo & " ---> Actulializado", MsgBoxStyle.Information, _Titulo)
                    End If
                End If

                _Parametros = Nothing
                vProcedimientos = Nothing

                _Frm_InputBox.Close()
                _Frm_InputBox.Dispose()
                _Frm_InputBox = Nothing
            End If
        End If
    End Function
    ''' <summary>
    ''' Genera un reporte de Crystal Reports con los registros de la tabla, o, si se indica la busqueda
    ''' (_Busqueda con su campo clave), muestra frmBusquedas_Form sobre esos registros, desde donde se
    ''' puede seleccionar, imprimir o exportar.
    ''' </summary>
    ''' <param name="_rptReporte">Reporte a mostrar</param>
    ''' <param name="_Rs_Datos">Registros del reporte (se toman los de su DefaultView)</param>
    ''' <param name="_Titulo">Titulo del reporte (Subtitulo_01) y de la ventana</param>
    ''' <param name="_Subtitulo">Segundo subtitulo del reporte (Subtitulo_02)</param>
    ''' <param name="_Imprimir_A">Pantalla, impresora o preguntar</param>
    ''' <param name="_Busqueda">Configuracion de la busqueda; sin campo clave no hay busqueda</param>
    ''' <param name="_Parametros_RPT">Parametros del reporte, despues de los del encabezado</param>
    ''' <param name="_Impresora">Impresora a la que se manda el reporte</param>
    ''' <param name="_Impresora_Margenes">Margenes del papel</param>
    ''' <param name="_SubReportes">Datos de los subreportes, por su nombre</param>
    ''' <returns>El valor del campo clave del registro seleccionado en la busqueda; "" si no se selecciono</returns>
    Friend Function __Generar_Reporte(ByVal _rptReporte As CrystalDecisions.CrystalReports.Engine.ReportDocument, ByRef _Rs_Datos As DataTable, _
                                      ByVal _Titulo As String, Optional ByVal _Subtitulo As String = "", _
                                      Optional ByVal _Imprimir_A As Data_Table.enumImprimir = Data_Table.enumImprimir.Pantalla, _
                                      Optional ByVal _Busqueda As strucGenerar_Busqueda = Nothing, _
                                      Optional ByVal _Parametros_RPT() As Procedimientos.strucParametros = Nothing, _
                                      Optional ByVal _Impresora As String = Nothing, _
                                      Optional ByVal _Impresora_Margenes() As Data_Table.struc_Impresion_Margenes = Nothing, _
                                      Optional ByVal _SubReportes() As Data_Table.struc_SubReportes = Nothing) As String
        __Generar_Reporte = ""

        'Parametros del encabezado de los reportes (Titulo_Empresa, Subtitulo_01, Subtitulo_02, Sucursal), luego los del llamador
        Dim _Parametros As New List(Of Procedimientos.strucParametros)
        Dim _Parametro As New Procedimientos.strucParametros
        _Parametro.Agregar_Parametros("Titulo_Empresa", _Empresa.Nombre_Comercial) : _Parametros.Add(_Parametro)
        _Parametro.Agregar_Parametros("Subtitulo_01", _Titulo) : _Parametros.Add(_Parametro)
        _Parametro.Agregar_Parametros("Subtitulo_02", _Subtitulo) : _Parametros.Add(_Parametro)
        _Parametro.Agregar_Parametros("Sucursal", _Sucursal.Sucursal) : _Parametros.Add(_Parametro)
        If Not IsNothing(_Parametros_RPT) Then
            For Each _Parametro In _Parametros_RPT
                ' Las posiciones que el llamador no lleno no tienen nombre
                If Not String.IsNullOrEmpty(_Parametro.Nombre) Then _Parametros.Add(_Parametro)
            Next
        End If

        If String.IsNullOrEmpty(_Busqueda.vId_Campo) Then
            Dim _Data_Table As New Data_Table
            _Data_Table._Imprimir_A_CrystalReports(_Rs_Datos, _rptReporte, _Titulo, _Imprimir_A, _Parametros.ToArray, _Impresora, _Impresora_Margenes, _SubReportes)
            _Data_Table = Nothing
        Else
            ' La busqueda filtra y ordena la vista de la tabla; al terminar se deja como estaba
            Dim _Filtro As String = _Rs_Datos.DefaultView.RowFilter
            Dim _Orden As String = _Rs_Datos.DefaultView.Sort
            Dim _Frm As New frmBusquedas_Form

            _Frm.Text = _Titulo
            _Frm._Configuracion_Busqueda(_Rs_Datos, _rptReporte, _Busqueda.vId_Campo, _Busqueda.vNo_Campo_Ordenar, _Busqueda.vOrdenar, _
                                         _Busqueda.vSeleccionar, _Busqueda.vImprimir, _Busqueda.vExportar, _Sucursal.Sucursal, _
                                         _Busqueda.vGrid_Formato, _Parametros.ToArray, _Impresora, _Impresora_Margenes)
            _Frm.ShowDialog()
            If Not IsNothing(_Frm._Registro_Seleccionado) Then __Generar_Reporte = _Frm._Registro_Seleccionado
            _Frm.Close()
            _Frm.Dispose()
            _Frm = Nothing

            _Rs_Datos.DefaultView.RowFilter = _Filtro
            _Rs_Datos.DefaultView.Sort = _Orden
        End If
        _Parametros = Nothing
    End Function
    ''' <summary>
    ''' Genera el reporte con los registros que regresa un procedimiento almacenado. Si se pide
    ''' exportar, imprimir o seleccionar, los registros se muestran antes en frmBusquedas_Form.
    ''' </summary>
    ''' <param name="_Exportar">La busqueda permite exportar a Excel</param>
    ''' <param name="_Imprimir">La busqueda permite imprimir</param>
    ''' <param name="_Seleccionar">La busqueda permite seleccionar un registro</param>
    ''' <param name="_Id_Campo">Campo cuyo valor regresa la busqueda</param>
    ''' <param name="_Procedimiento">Procedimiento almacenado que regresa los registros</param>
    ''' <param name="_Grid_Formato">Columnas de la busqueda</param>
    ''' <param name="_Parametros_SP">Parametros del procedimiento almacenado</param>
    Friend Function __Generar_Reporte(ByVal _Exportar As Boolean, ByVal _Imprimir As Boolean, ByVal _Seleccionar As Boolean, _
                                      ByVal _rptReporte As CrystalDecisions.CrystalReports.Engine.ReportDocument, ByVal _Id_Campo As String, _
                                      ByVal _Procedimiento As String, ByVal _Titulo As String, ByVal _Subtitulo As String, _
                                      ByVal _Imprimir_A As Data_Table.enumImprimir, ByVal _Grid_Formato() As Data_Grid.struc_Estilo_Columna, _
                                      ByVal _Parametros_RPT() As Procedimientos.strucParametros, ByVal _Parametros_SP() As Procedimientos.strucParametros, _
                                      Optional ByVal _Impresora As String = Nothing, _
                                      Optional ByVal _Impresora_Margenes() As Data_Table.struc_Impresion_Margenes = Nothing, _
                                      Optional ByVal _SubReportes() As Data_Table.struc_SubReportes = Nothing) As String
        Dim vProcedimientos As New Procedimientos
        Dim _Tabla As New DataTable
        Dim _Busqueda As New strucGenerar_Busqueda
        __Generar_Reporte = ""

        vProcedimientos._Obtener_Datos(_Tabla, _Conexion, _Procedimiento, _Parametros_SP, True, Nothing)
        If vProcedimientos._Exito = Procedimientos.enumExito._Error Then
            MsgBox(vProcedimientos._Mensaje_Error, MsgBoxStyle.Exclamation, _Titulo)
        Else
            If _Exportar Or _Imprimir Or _Seleccionar Then _Busqueda._Agregar(_Id_Campo, -1, True, _Exportar, _Imprimir, _Seleccionar, _Grid_Formato)
            __Generar_Reporte = __Generar_Reporte(_rptReporte, _Tabla, _Titulo, _Subtitulo, _Imprimir_A, _Busqueda, _Parametros_RPT, _Impresora, _Impresora_Margenes, _SubReportes)
        End If
        _Tabla.Dispose()
        _Tabla = Nothing
        vProcedimientos = Nothing
    End Function
    ''' <summary>
    ''' Configurar el formulario de las busquedas en el datagrid
    ''' </summary>
    ''' <remarks>
    ''' Modificada 16/ago/2009 05:50 Pm
    ''' </remarks>
    Public Structure strucGenerar_Busqueda
        Friend vId_Campo As String
        Friend vNo_Campo_Ordenar As Integer
        Friend vOrdenar As Boolean
        Friend vExportar As Boolean
        Friend vImprimir As Boolean
        Friend vSeleccionar As Boolean
        Friend vGrid_Formato() As Data_Grid.struc_Estilo_Columna
        ''' <summary>
        ''' This is a Structure, so calling _Agregar on a copy, such as an element read into a local
        ''' variable, does not change the original.
        ''' </summary>
        Sub _Agregar(ByVal _Id_Campo As String, ByVal _No_Campo_Ordenar As Integer, ByVal _Ordenar As Boolean, ByVal _Exportar As Boolean, ByVal _Imprimir As Boolean, ByVal _Seleccionar As Boolean, Optional ByVal _Grid_Formato() As Data_Grid.struc_Estilo_Columna = Nothing)
            Me.vId_Campo = _Id_Campo
            Me.vNo_Campo_Ordenar = _No_Campo_Ordenar
            Me.vOrdenar = _Ordenar
            Me.vExportar = _Exportar
            Me.vImprimir = _Imprimir
            Me.vSeleccionar = _Seleccionar
            ' Nothing means no column styles were given.
            Me.vGrid_Formato = _Grid_Formato
        End Sub
    End Structure
End Module
