' Handles the MDI parent's menu and status-strip clicks for summaries, tools, mail settings, help
' and the consultation cycle, and routes action codes to whichever child form is active. Most menu
' handlers cascade any open children, process pending messages, then attach a form's default
' instance as an MDI child and show it. The modal pickers are frmBusquedas_Combos instances: each
' is given parallel column and header arrays, shown with ShowDialog, read through _Ok, and then
' closed. _Ejecutar_Evento maps the active child's Name to its concrete type and forwards an
' enumEventos value to that form's _Administrador_Eventos. Shared state such as _Conexion,
' _Usuario and _Base_Datos lives in module mdl.
Imports NorveLor

Partial Public Class mdiPrincipal
    Inherits System.Windows.Forms.Form

#Region "Enumeradores"
    ''' <summary>
    ''' Action codes passed to each child form's _Administrador_Eventos. The explicit values fix
    ''' each member's integer, so new members appended at the end leave the existing codes
    ''' unchanged.
    ''' </summary>
    Public Enum enumEventos
        ''' <summary>
        ''' mnuConfig_Firmas_Correo_Click sends this code directly to frmConfiguraciones, without
        ''' going through _Ejecutar_Evento.
        ''' </summary>
        aConfiguracion_Inicial = 0
        R_Inicial = 1
        R_Anterior = 2
        R_Siguiente = 3
        R_Final = 4
        Buscar = 5
        Nuevo = 6
        Modificar = 7
        Guardar = 8
        Eliminar = 9
        Cerrar = 10
        Imprimir = 11
        Vista_Prelimiar = 12
        Cobrar = 13
        Autorizar = 14
        Inicializar = 15
        Cancelar = 16
    End Enum
#End Region

#Region "Menus"
    Private Sub mnuResumen_Exportacion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuResumen_Exportacion.Click
        ' Windows are cascaded only when a child is already open. DoEvents then processes pending
        ' messages so the new layout paints before the next form appears.
        If Not IsNothing(ActiveMdiChild) Then Call Me.LayoutMdi(MdiLayout.Cascade)

        Application.DoEvents()
        ' This uses the VB default instance, so repeated clicks act on one shared
        ' frmPresupuestos_Exportacion rather than creating a new window each time.
        frmPresupuestos_Exportacion.MdiParent = Me
        frmPresupuestos_Exportacion.Show()
    End Sub

    Private Sub mnuResumen_Presupuestos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuResumen_Presupuestos.Click
        If Not IsNothing(ActiveMdiChild) Then Call Me.LayoutMdi(MdiLayout.Cascade)

        Application.DoEvents()
        frmPresupuestos_Resumen.MdiParent = Me
        frmPresupuestos_Resumen.Show()
    End Sub

    ''' <summary>
    ''' Uses the same default frmPresupuestos_Resumen instance as mnuResumen_Presupuestos_Click. The
    ''' only difference is the _Configurar_Control_Proyectos call made before Show.
    ''' </summary>
    Private Sub mnuResumen_ControlProyectos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuResumen_ControlProyectos.Click

        If Not IsNothing(ActiveMdiChild) Then Call Me.LayoutMdi(MdiLayout.Cascade)

        Application.DoEvents()
        frmPresupuestos_Resumen.MdiParent = Me
        frmPresupuestos_Resumen._Configurar_Control_Proyectos()
        frmPresupuestos_Resumen.Show()
    End Sub

    ''' <summary>
    ''' Lets an administrator pick a dependency from _Cat_Dependencias in a modal picker. The change
    ''' is refused while any MDI child is open, and users of other types leave without any message.
    ''' </summary>
    Private Sub mnuCambiar_Dependencia_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuCambiar_Dependencia.Click
        Dim _Tabla As New DataTable
        Dim _Cat_Dependencias As New Procedimientos
        Dim _Combo As frmBusquedas_Combos

        Dim _Columnas() As String
        Dim _Encabezados() As String

        ' Checked before the user type, so nothing is queried or changed while child forms are
        ' open.
        If Me.MdiChildren.Count > 0 Then
            MsgBox("Cierre todas las ventas, antes de cambiar de Dependencia", MsgBoxStyle.Information, Me.Text)
        Else
            If _Usuario.Tipo_Usuario <> "ADMINISTRADOR" Then
                Exit Sub
            Else
                ' Loads the whole catalog into _Tabla. Failure is reported through _Exito and
                ' _Mensaje_Error rather than an exception, so the result must be checked before
                ' the table is used.
                Call _Cat_Dependencias._Obtener_Datos(_Tabla, _Conexion, "_Cat_Dependencias", Nothing, True, Nothing)
                If _Cat_Dependencias._Exito = Procedimientos.enumExito._Error Then
                    MsgBox(_Cat_Dependencias._Mensaje_Error, MsgBoxStyle.Critical, Me.Text)
                Else
                    'Columnas a visualizar y de donde se obtiene el valor del combo
                    ReDim _Columnas(2)
                    ' Both arrays are ReDim'd to upper bound 2, giving three entries each. These
                    ' must stay paired by index: Id_Dependencia, Num_Dependencia and Dependencia
                    ' each line up with the header in the same slot.
                    _Columnas(0) = "Id_Dependencia"
                    _Columnas(1) = "Num_Dependencia"
                    _Columnas(2) = "Dependencia"

                    'Nombre de las columnas a visualizar en el combo
                    ReDim _Encabezados(2)
                    _Encabezados(0) = ""
                    _Encabezados(1) = "Num. "
                    _Encabezados(2) = "Dependencia"

                    _Combo = New frmBusquedas_Combos
                    Call _Combo._Configurar("DEPENDENCIAS", _Tabla, _Columnas, _Encabezados, "Dependencia", 600, 400, 100)
                    _Combo.ShowDialog()
                    ' _Ok is read only after ShowDialog returns. If the picker is cancelled,
                    ' _Usuario is left as it was.
                    If _Combo._Ok Then
                        mdl._Usuario.Id_Sucursal = _Encabezados(0)
                    End If
                    ' Dispose is needed because a form shown with ShowDialog is not disposed
                    ' automatically when it closes.
                    _Combo.Close()
                    _Combo.Dispose()
                    _Combo = Nothing
                End If
            End If
            _Tabla = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Shows the password-change dialog modally and then releases it. No result is read back here.
    ''' </summary>
    Private Sub mnuHer_Cambiar_Password_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuHer_Cambiar_Password.Click
        Dim _Formulario As New frmPassword_Cambiar

        _Formulario.ShowDialog()
        _Formulario.Close()
        _Formulario.Dispose()
        _Formulario = Nothing
    End Sub

    ''' <summary>
    ''' Asks the server to back up the current database through __Respaldar_Base_Datos, showing a
    ''' non-modal wait message while the call runs.
    ''' </summary>
    Private Sub mnuHer_Respaldar_Sistema_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuHer_Respaldar_Sistema.Click
        Dim _Espera As New frmMensajes
        Dim _Proceso As New Procedimientos
        Dim _Parametros() As Procedimientos.strucParametros

        _Espera.lblMensaje.Text = "Respaldando en ..." & vbCrLf & Application.StartupPath & "\Respaldo"
        ' DoEvents after Show lets the wait form paint before the database call blocks the UI
        ' thread.
        _Espera.Show()
        Call Application.DoEvents()

        ReDim _Parametros(1)
        Call _Parametros(0).Agregar_Parametros("@Base_Datos", _Base_Datos)
        ' The file name joins the database name with the date and time. The time part uses HH-mm,
        ' so 14:05 becomes 14-05, and two backups started within the same minute get the same
        ' name. The folder is taken from Application.StartupPath.
        Call _Parametros(1).Agregar_Parametros("@Path", Application.StartupPath & "\Respaldo\" & _Base_Datos & "(" & Format(Today, "yyy-MM-dd") & ")-" & Format(Now, "HH-mm") & ".bak")
        Call _Proceso._Actualizar_Datos(_Conexion, "__Respaldar_Base_Datos", _Parametros, True, Nothing)
        If _Proceso._Exito = Procedimientos.enumExito._Error Then
            ' A failure is shown as information, not as an error, together with a hint that the
            ' Respaldo folder must exist under the program folder.
            MsgBox(_Proceso._Mensaje_Error & vbCrLf & vbCrLf & "Verifique que exista la carpeta 'Respaldo', dentro de la carpeta del sistema", MsgBoxStyle.Information, Me.Text)
        Else
            MsgBox("Respaldo de la Base de Datos finalizado", MsgBoxStyle.Information, Me.Text)
        End If

        ' The wait form is closed after both the success and the error message.
        _Proceso = Nothing
        _Parametros = Nothing
        _Espera.Close()
        _Espera.Dispose()
        _Espera = Nothing
    End Sub

    ''' <summary>
    ''' Reopens the shared _Conexion only when its State is not Open, replacing the object with the
    ''' one _Conexion_Abrir returns. An open connection is left as it is.
    ''' </summary>
    Private Sub mnuHer_Reconectar_BD_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuHer_Reconectar_BD.Click
        If _Conexion.State <> ConnectionState.Open Then
            _Conexion = _Conexion_Abrir(_Servidor, _Base_Datos)
        End If

        ' Joining the ConnectionState to the text with & gives its numeric value, so an open
        ' connection shows as 1 and a closed one as 0.
        MsgBox("Estado de la Conexión: " & _Conexion.State)
    End Sub

    ''' <summary>
    ''' Unlike the other openers, this sends aConfiguracion_Inicial to frmConfiguraciones before
    ''' Show, so the form is set up again each time this menu is used.
    ''' </summary>
    Private Sub mnuConfig_Firmas_Correo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuConfig_Firmas_Correo.Click

        If Not IsNothing(ActiveMdiChild) Then Call Me.LayoutMdi(MdiLayout.Cascade)

        Application.DoEvents()
        frmConfiguraciones.MdiParent = Me
        frmConfiguraciones._Administrador_Eventos(enumEventos.aConfiguracion_Inicial)
        frmConfiguraciones.Show()
    End Sub

    Private Sub mnuConfig_Asuntos_Correos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuConfig_Asuntos_Correos.Click

        If Not IsNothing(ActiveMdiChild) Then Call Me.LayoutMdi(MdiLayout.Cascade)

        Application.DoEvents()
        frmAsuntos_Correos.MdiParent = Me
        frmAsuntos_Correos.Show()
    End Sub

    Private Sub mnuAyuda_Contenido_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAyuda_Contenido.Click

        If Not IsNothing(ActiveMdiChild) Then Call Me.LayoutMdi(MdiLayout.Cascade)

        Application.DoEvents()
        frmAyuda.MdiParent = Me
        frmAyuda.Show()
    End Sub

    ''' <summary>
    ''' Dispatch goes by ActiveMdiChild.Name, so each Case string must match the child's Name
    ''' property, and the CType cast assumes the form with that name is of the listed type. The
    ''' "frmCat_Proyectos" case casts to frmProyectos, the same type used by the "frmProyectos"
    ''' case.
    ''' </summary>
    Private Sub _Ejecutar_Evento(ByVal _Evento As enumEventos)
        Dim _frmCat_Usuarios As frmCat_Usuarios
        Dim _frmCat_Colonias As frmCat_Colonias
        Dim _frmCat_Funciones As frmCat_Funciones
        Dim _frmCat_Fuentes As frmCat_Fuentes
        Dim _frmCat_Proyectos As frmProyectos
        Dim _frmCat_Programas As frmCat_Programas
        Dim _frmCat_Subprogramas As frmCat_Subprogramas
        Dim _frmCat_DES_EDU As frmCat_DES_EDU
        Dim _frmCat_Dependencias As frmCat_Dependencias
        Dim _frmCat_Proveedores As frmCat_Proveedores
        Dim _frmCat_Regiones As frmCat_Regiones
        Dim _frmCat_Cuentas As frmCat_Cuentas
        Dim _frmProyectos As frmProyectos
        Dim _frmVision_Estrategica_PA As frmVision_Estrategica_PA
        Dim _frmVision_Estrategica_PDI As frmVision_Estrategica_PDI
        Dim _FrmConfiguraciones As frmConfiguraciones

        ' Any exception from a cast or from a child's handler is caught and shown together with
        ' the child's Name.
        Try
            Select Case ActiveMdiChild.Name

                Case "frmCat_Usuarios"
                    _frmCat_Usuarios = CType(ActiveMdiChild, frmCat_Usuarios)
                    Call _frmCat_Usuarios._Administrador_Eventos(_Evento)
                    _frmCat_Usuarios = Nothing

                Case "frmCat_Colonias"
                    _frmCat_Colonias = CType(ActiveMdiChild, frmCat_Colonias)
                    Call _frmCat_Colonias._Administrador_Eventos(_Evento)
                    _frmCat_Colonias = Nothing

                Case "frmCat_Funciones"
                    _frmCat_Funciones = CType(ActiveMdiChild, frmCat_Funciones)
                    Call _frmCat_Funciones._Administrador_Eventos(_Evento)
                    _frmCat_Funciones = Nothing

                Case "frmCat_Fuentes"
                    _frmCat_Fuentes = CType(ActiveMdiChild, frmCat_Fuentes)
                    Call _frmCat_Fuentes._Administrador_Eventos(_Evento)
                    _frmCat_Fuentes = Nothing

                Case "frmCat_Proyectos"
                    _frmCat_Proyectos = CType(ActiveMdiChild, frmProyectos)
                    Call _frmCat_Proyectos._Administrador_Eventos(_Evento)
                    _frmCat_Proyectos = Nothing

                Case "frmCat_Programas"
                    _frmCat_Programas = CType(ActiveMdiChild, frmCat_Programas)
                    Call _frmCat_Programas._Administrador_Eventos(_Evento)
                    _frmCat_Programas = Nothing

                Case "frmCat_Subprogramas"
                    _frmCat_Subprogramas = CType(ActiveMdiChild, frmCat_Subprogramas)
                    Call _frmCat_Subprogramas._Administrador_Eventos(_Evento)
                    _frmCat_Subprogramas = Nothing

                Case "frmCat_DES_EDU"
                    _frmCat_DES_EDU = CType(ActiveMdiChild, frmCat_DES_EDU)
                    Call _frmCat_DES_EDU._Administrador_Eventos(_Evento)
                    _frmCat_DES_EDU = Nothing

                Case "frmCat_Dependencias"
                    _frmCat_Dependencias = CType(ActiveMdiChild, frmCat_Dependencias)
                    Call _frmCat_Dependencias._Administrador_Eventos(_Evento)
                    _frmCat_Dependencias = Nothing

                Case "frmCat_Proveedores"
                    _frmCat_Proveedores = CType(ActiveMdiChild, frmCat_Proveedores)
                    ' frmCat_Proveedores takes an extra Boolean argument, and False is passed
                    ' here.
                    Call _frmCat_Proveedores._Administrador_Eventos(_Evento, False)
                    _frmCat_Proveedores = Nothing

                Case "frmCat_Regiones"
                    _frmCat_Regiones = CType(ActiveMdiChild, frmCat_Regiones)
                    Call _frmCat_Regiones._Administrador_Eventos(_Evento)
                    _frmCat_Regiones = Nothing

                Case "frmCat_Cuentas"
                    _frmCat_Cuentas = CType(ActiveMdiChild, frmCat_Cuentas)
                    Call _frmCat_Cuentas._Administrador_Eventos(_Evento)
                    _frmCat_Cuentas = Nothing

                Case "frmProyectos"
                    _frmProyectos = CType(ActiveMdiChild, frmProyectos)
                    Call _frmProyectos._Administrador_Eventos(_Evento)
                    _frmProyectos = Nothing

                Case "frmVision_Estrategica_PA"
                    _frmVision_Estrategica_PA = CType(ActiveMdiChild, frmVision_Estrategica_PA)
                    Call _frmVision_Estrategica_PA._Administrador_Eventos(_Evento)
                    _frmVision_Estrategica_PA = Nothing

                Case "frmVision_Estrategica_PDI"
                    _frmVision_Estrategica_PDI = CType(ActiveMdiChild, frmVision_Estrategica_PDI)
                    Call _frmVision_Estrategica_PDI._Administrador_Eventos(_Evento)
                    _frmVision_Estrategica_PDI = Nothing

                Case "frmConfiguraciones"
                    _FrmConfiguraciones = CType(ActiveMdiChild, frmConfiguraciones)
                    Call _FrmConfiguraciones._Administrador_Eventos(_Evento)
                    _FrmConfiguraciones = Nothing

                ' These names have empty cases, so they do nothing. Any name not listed also falls
                ' through without action.
                Case "frmCat_Sucursales"

                Case "frmEmpresa"

            End Select
        Catch ex As Exception
            MsgBox(ActiveMdiChild.Name & vbCrLf & vbCrLf & ex.Message, MsgBoxStyle.Critical, Me.Text)
        End Try
    End Sub
#End Region

#Region "Ciclo"
    ''' <summary>
    ''' Lets the user choose the consultation cycle from _Proyectos_Ciclos in a picker without
    ''' search, match or export controls. tsCiclo_Click repeats the same steps, so a change made to
    ''' one should be mirrored in the other.
    ''' </summary>
    Private Sub mnuCiclo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCiclo.Click
        Dim _Procedimiento As New Procedimientos
        Dim _Tabla As New DataTable
        Dim _Combo As frmBusquedas_Combos

        Dim _Columnas() As String
        Dim _Encabezados() As String

        Call _Procedimiento._Obtener_Datos(_Tabla, _Conexion, "_Proyectos_Ciclos", Nothing, True, Nothing)
        If _Procedimiento._Exito = Procedimientos.enumExito._Error Then
            MsgBox(_Procedimiento._Mensaje_Error, MsgBoxStyle.Exclamation)
        Else
            ' An empty result is reported with the error message even though the query itself
            ' succeeded.
            If _Tabla.Rows.Count > 0 Then
                'Columnas a visualizar y de donde se obtiene el valor del combo
                ReDim _Columnas(0)
                _Columnas(0) = "Ciclo"

                'Nombre de las columnas a visualizar en el combo
                ReDim _Encabezados(0)
                _Encabezados(0) = "Ciclos"

                _Combo = New frmBusquedas_Combos
                Call _Combo._Configurar("Ciclos de consulta", _Tabla, _Columnas, _Encabezados, "Ciclo", 300, 350, 100)
                ' These controls are hidden after _Configurar has run, so the picker offers only
                ' the list and the note.
                _Combo.chkCoincidir.Visible = False
                _Combo.txtBuscar.Visible = False
                _Combo.cmdExportar.Visible = False
                _Combo.lblObservacion.Visible = True
                _Combo.lblObservacion.Text = "Selecciona el ciclo de consulta"
                _Combo.ShowDialog()
                ' On confirmation, mnuCiclo.Text, tsCiclo.Text and tsCiclo.Tag are all written
                ' from the same value, which keeps the three in step.
                If _Combo._Ok Then
                    mnuCiclo.Text = "Ciclo de consulta  ->  " & _Encabezados(0)
                    tsCiclo.Text = "Ciclo de consulta  ->  " & _Encabezados(0)
                    tsCiclo.Tag = _Encabezados(0)
                End If
                _Combo.Close()
                _Combo = Nothing
            Else
                MsgBox("Error al obtener el ciclo de consulta", MsgBoxStyle.Information)
            End If
        End If

        ' _Tabla was created before the query, so it is disposed on every path, including errors
        ' and empty results.
        _Tabla.Dispose()
        _Tabla = Nothing
        _Procedimiento = Nothing
    End Sub

    ''' <summary>
    ''' Same routine as mnuCiclo_Click, reached from the status-strip item. Both handlers update
    ''' mnuCiclo and tsCiclo together.
    ''' </summary>
    Private Sub tsCiclo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsCiclo.Click
        Dim _Procedimiento As New Procedimientos
        Dim _Tabla As New DataTable
        Dim _Combo As frmBusquedas_Combos

        Dim _Columnas() As String
        Dim _Encabezados() As String

        Call _Procedimiento._Obtener_Datos(_Tabla, _Conexion, "_Proyectos_Ciclos", Nothing, True, Nothing)
        If _Procedimiento._Exito = Procedimientos.enumExito._Error Then
            MsgBox(_Procedimiento._Mensaje_Error, MsgBoxStyle.Exclamation)
        Else
            If _Tabla.Rows.Count > 0 Then
                'Columnas a visualizar y de donde se obtiene el valor del combo
                ReDim _Columnas(0)
                _Columnas(0) = "Ciclo"

                'Nombre de las columnas a visualizar en el combo
                ReDim _Encabezados(0)
                _Encabezados(0) = "Ciclos"

                _Combo = New frmBusquedas_Combos
                Call _Combo._Configurar("Ciclos de consulta", _Tabla, _Columnas, _Encabezados, "Ciclo", 300, 350, 100)
                _Combo.chkCoincidir.Visible = False
                _Combo.txtBuscar.Visible = False
                _Combo.cmdExportar.Visible = False
                _Combo.lblObservacion.Visible = True
                _Combo.lblObservacion.Text = "Selecciona el ciclo de consulta"
                _Combo.ShowDialog()
                If _Combo._Ok Then
                    mnuCiclo.Text = "Ciclo de consulta  ->  " & _Encabezados(0)
                    tsCiclo.Text = "Ciclo de consulta  ->  " & _Encabezados(0)
                    tsCiclo.Tag = _Encabezados(0)
                End If
                _Combo.Close()
                _Combo = Nothing
            Else
                MsgBox("Error al obtener el ciclo de consulta", MsgBoxStyle.Information)
            End If
        End If

        _Tabla.Dispose()
        _Tabla = Nothing
        _Procedimiento = Nothing
    End Sub

    ''' <summary>
    ''' Shows frmSel_Proyecto modally and then releases it. No result is read back here.
    ''' </summary>
    Private Sub mnuHer_ProyectosEliminados_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuHer_ProyectosEliminados.Click
        Dim form As New frmSel_Proyecto
        form.ShowDialog()
        form.Close()
        form.Dispose()
        form = Nothing
    End Sub

#End Region

End Class
