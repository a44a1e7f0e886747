' Runs the main MDI window. On load it shows a splash and checks that the shared connection in
' _Conexion exists and is open. It then runs the access dialog and shows menus and buttons for the
' signed-in user's type, asking once for a dependency when the user has none. Toolbar buttons and
' their menu twins all send an enumEventos value to _Ejecutar_Evento. Catalog and project entries
' open default-instance child forms inside this window. Report entries either open a selection
' dialog tagged with the report kind, or build a consolidated table from a stored procedure for
' __Generar_Reporte.
Imports NorveLor

Partial Public Class mdiPrincipal
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The steps run in a fixed order: splash, then the connection checks, then the access dialog,
    ''' then role setup. Role setup reads _Usuario and _Acceso_Ok, so it can only come after the
    ''' access dialog has returned. Any early Me.Close ends the handler without touching menus.
    ''' </summary>
    Private Sub mdiPrincipal_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim ofrmSplash As New frmSplash

        ' ShowDialog blocks until the splash closes itself, so the connection checks below cannot
        ' start while it is on screen. Close and Dispose then release its window handle.
        ofrmSplash.ShowDialog()
        ofrmSplash.Close()
        ofrmSplash.Dispose()
        ofrmSplash = Nothing

        '//Damos chance al proceso de carga de capa de interfaz(diseño)
        Application.DoEvents()

        '//Comprobamos si se enlazo exitosamente a SQLSERVER
        If IsNothing(_Conexion) Then
            '//
            '//Cerramos la aplicacion
            '//
            Me.Close()
        Else
            '//
            '//Comprobamos si la conexión esta abierta
            '//
            If Not _Conexion.State = ConnectionState.Open Then
                '//
                '//Cerramos la aplicacion
                '//
                Me.Close()
            Else


                '//
                '//Llamamos a la forma para controlar el acceso al sistema
                '//
                Dim ofrmAccceso As New frmAcceso

                ofrmAccceso.Text = "Acceso"

                ' The access dialog is modal, so _Acceso_Ok and _Usuario are read only after it
                ' returns. Whatever sets them must do so before that dialog closes.
                ofrmAccceso.ShowDialog()
                ofrmAccceso.Close()
                ofrmAccceso.Dispose()
                ofrmAccceso = Nothing

                '//Verificamos si el "Usuario" tiene acceso al sistema
                If _Acceso_Ok = True Then
                    ' vbNewLine splits each toolbar caption over two lines.
                    tbProyectos.Text = "Programación" & vbNewLine & "de proyectos"
                    tbSeguimiento_Evaluacion.Text = "Seguimiento" & vbNewLine & "y evaluación"

                    tsUsuario.Text = _Usuario.Nombre

                    '//
                    '//También cargamos los mensaje del sistema
                    '//
                    mnuCat_Funciones.Text = "Funciones y políticas institucionales (" & _POA_Funciones_Politicas & ")"
                    ' These captions append shared values loaded before this point, so the menu
                    ' text shows whichever PA, PDI and policy labels are current at login.
                    mnuVision_Estrategica_PA_2010.Text = "Visión estratégica PA " & _POA_VisionEstrategica_PA
                    mnuVision_Estrategica_PDI_2018.Text = "Visión estratégica PDI " & _POA_VisionEstrategica_PDI

                    '//
                    '//Habilitamos las opciones dependiendo del "Usuario"
                    '//Y el "Acceso"
                    '//
                    Select Case _Usuario.Tipo_Usuario
                        ' A user type that matches no case gets no role method, so every menu and
                        ' button keeps its designer visibility. The role methods only switch items
                        ' on, except CONSULTA, which also hides export. Calling exactly one of
                        ' them per load is what keeps the roles apart.
                        Case "PROGRAMADOR", "ADMINISTRADOR"
                            _Configurar_ADMINISTRADOR()

                        Case "CONTROL_PRESUPUESTAL"
                            _Configurar_CONTROLPRESUPUESTAL()

                        Case "TITULAR", "RESPONSABLE"
                            _Configurar_RESPONSABLE()

                        Case "CONSULTA"
                            _Configurar_CONSULTA()
                    End Select


                    '//
                    '//Verificamos que tenga configurado una "Depedencia", la primera vez
                    '//
                    If _Usuario.Id_Sucursal = "0" Then
                        ' Id_Sucursal is compared as the text "0", which here marks a user with no
                        ' dependency yet. Only in that case is the dependency catalog queried.
                        Dim odtDatos As New DataTable
                        Dim oProcedimientos As New Procedimientos

                        ' _Obtener_Datos fills odtDatos from the _Cat_Dependencias procedure over
                        ' the shared connection. Its outcome is read back from _Exito and
                        ' _Mensaje_Error, so it must be checked before the table is used.
                        oProcedimientos._Obtener_Datos(odtDatos, _Conexion, "_Cat_Dependencias", Nothing, True, Nothing)

                        If oProcedimientos._Exito = Procedimientos.enumExito._Error Then
                            MsgBox(oProcedimientos._Mensaje_Error, MsgBoxStyle.Critical, Me.Text)
                        Else
                            ' Zona_Busqueda names the columns of odtDatos that the search form
                            ' uses, and Cabecera_Busqueda gives their headers by position. The
                            ' empty first header pairs with Id_Dependencia.
                            Dim Zona_Busqueda As String() = {"Id_Dependencia", "Num_Dependencia", "Dependencia"}
                            Dim Cabecera_Busqueda As String() = {"", "Num. ", "Dependencia"}
                            Dim ofrmBusquedas As New frmBusquedas_Combos

                            ofrmBusquedas._Configurar("DEPENDENCIAS", odtDatos, Zona_Busqueda, Cabecera_Busqueda, "Dependencia", 600, 400, 100)
                            ofrmBusquedas.ShowDialog()

                            ' _Ok tells whether the user confirmed a choice. If the user cancels,
                            ' Id_Sucursal stays "0", so this prompt runs again on the next load.
                            If ofrmBusquedas._Ok Then
                                _Usuario.Id_Sucursal = Cabecera_Busqueda(0)
                            End If

                            ofrmBusquedas.Close()
                            ofrmBusquedas.Dispose()
                            ofrmBusquedas = Nothing
                        End If

                        odtDatos = Nothing
                        oProcedimientos = Nothing
                    End If
                Else
                    Me.Close()
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' The administrator profile turns on every catalog entry set up here, both strategic-vision
    ''' entries, and the projects and follow-up buttons. It also opens reports with their summary,
    ''' project-control and export items, tools with dependency change, deleted projects and backup,
    ''' and both mail configuration items.
    ''' </summary>
    Private Sub _Configurar_ADMINISTRADOR()

        mnuP_Catalogos.Visible = True
        mnuCat_Usuarios.Visible = True
        mnuCat_Programas.Visible = True
        mnuCat_DES_EDU.Visible = True
        mnuCat_Dependencias.Visible = True
        mnuCat_Capitulos.Visible = True
        mnuCat_Fuentes_Financiamiento.Visible = True
        mnuCat_Funciones.Visible = True
        mnuVision_Estrategica_PA_2010.Visible = True
        mnuVision_Estrategica_PDI_2018.Visible = True

        tbProyectos.Visible = True

        '//
        '//Para el "Seguimiento y evaluacion"
        '//No se ha definido un botón ó menú
        '//
        tbSeguimiento_Evaluacion.Visible = True

        '//Aparece el monu para "Reportes"
        mnuP_Reportes.Visible = True
        '//Mantenemos la opción de "Proyecto"
        mnuS_Proyecto.Visible = True
        mnuS_Resumen.Visible = True
        '//
        '//Añadimos la opción para el "Control de proyectos"
        '//Exportación
        '//
        mnuResumen_ControlProyectos.Visible = True

        '//Los cambios de "Dependencia" y herramientas
        mnuResumen_Exportacion.Visible = True
        mnuP_Herramientas.Visible = True
        mnuCambiar_Dependencia.Visible = True
        mnuHer_ProyectosEliminados.Visible = True
        mnuHer_Respaldar_Sistema.Visible = True

        '//Activamos todos los menús de "Configuraciones"
        mnuP_Configuraciones.Visible = True
        mnuConfig_Firmas_Correo.Visible = True
        mnuConfig_Asuntos_Correos.Visible = True

    End Sub

    ''' <summary>
    ''' Budget control gets the projects and follow-up buttons, reports limited to the project
    ''' section, and tools with dependency change. It gets no catalogs and no configuration.
    ''' </summary>
    Private Sub _Configurar_CONTROLPRESUPUESTAL()
        tbProyectos.Visible = True

        '//Para el "Seguimiento y evaluacion"
        '//No se ha definido un botón ó menú
        '//
        tbSeguimiento_Evaluacion.Visible = True

        '//Aparece el monu para "Reportes"
        mnuP_Reportes.Visible = True
        '//Mantenemos la opción de "Proyecto"
        mnuS_Proyecto.Visible = True

        mnuP_Herramientas.Visible = True
        mnuCambiar_Dependencia.Visible = True

    End Sub

    ''' <summary>
    ''' Same profile as budget control, minus the dependency-change item under tools.
    ''' </summary>
    Private Sub _Configurar_RESPONSABLE()
        tbProyectos.Visible = True

        '//Para el "Seguimiento y evaluacion"
        '//No se ha definido un botón ó menú
        '//
        tbSeguimiento_Evaluacion.Visible = True

        '//Aparece el monu para "Reportes"
        mnuP_Reportes.Visible = True
        '//Mantenemos la opción de "Proyecto"
        mnuS_Proyecto.Visible = True

        mnuP_Herramientas.Visible = True

    End Sub

    ''' <summary>
    ''' The read-only profile gets the projects button, reports with the project and summary
    ''' sections, and tools. It does not get the follow-up button, and export is hidden explicitly
    ''' so it stays off even if the designer shows it.
    ''' </summary>
    Private Sub _Configurar_CONSULTA()

        tbProyectos.Visible = True

        '//Aparece el monu para "Reportes"
        mnuP_Reportes.Visible = True

        '//Ocultamos la opción de exportar
        '//Desde Reportes ==> Resumen ==>Exportación
        mnuResumen_Exportacion.Visible = False

        '//Mantenemos la opción de "Proyecto"
        mnuS_Proyecto.Visible = True

        '//Activamos el menú de "Resumen"
        mnuS_Resumen.Visible = True

        '//
        '//Herramientas
        '//
        mnuP_Herramientas.Visible = True

    End Sub


#Region "Barra de herramientas"

    ''' <summary>
    ''' Each toolbar handler sends one enumEventos value to _Ejecutar_Evento without any check. The
    ''' active child form's own event handling decides what happens.
    ''' </summary>
    Private Sub tbR_Inicial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbR_Inicial.Click

        _Ejecutar_Evento(enumEventos.R_Inicial)

    End Sub

    Private Sub tbR_Anterior_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbR_Anterior.Click

        _Ejecutar_Evento(enumEventos.R_Anterior)

    End Sub

    Private Sub tbR_Siguiente_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbR_Siguiente.Click

        _Ejecutar_Evento(enumEventos.R_Siguiente)

    End Sub

    Private Sub tbR_Final_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbR_Final.Click

        _Ejecutar_Evento(enumEventos.R_Final)

    End Sub

    Private Sub tbBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbR_Buscar.Click

        _Ejecutar_Evento(enumEventos.Buscar)

    End Sub

    Private Sub tbCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbR_Cerrar.Click

        _Ejecutar_Evento(enumEventos.Cerrar)

    End Sub

    Private Sub tbNuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbR_Nuevo.Click

        _Ejecutar_Evento(enumEventos.Nuevo)

    End Sub

    Private Sub tbModificar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbR_Modificar.Click

        _Ejecutar_Evento(enumEventos.Modificar)

    End Sub

    Private Sub tbGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbR_Guardar.Click

        _Ejecutar_Evento(enumEventos.Guardar)

    End Sub

    Private Sub tbEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbR_Eliminar.Click

        _Ejecutar_Evento(enumEventos.Eliminar)

    End Sub

    Private Sub tbImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbR_Imprimir.Click

        _Ejecutar_Evento(enumEventos.Imprimir)

    End Sub

    Private Sub tbVista_Preliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbR_Vista_Previa.Click

        _Ejecutar_Evento(enumEventos.Vista_Prelimiar)

    End Sub

    Private Sub tbCobrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbR_Cobrar.Click

        _Ejecutar_Evento(enumEventos.Cobrar)

    End Sub

    ''' <summary>
    ''' The Handles clause decides what this runs for, not the method name. It fires for
    ''' tbR_Autorizar and sends Autorizar.
    ''' </summary>
    Private Sub tbActualizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbR_Autorizar.Click

        _Ejecutar_Evento(enumEventos.Autorizar)

    End Sub

    Private Sub tbInicializar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbR_Inicializar.Click

        _Ejecutar_Evento(enumEventos.Inicializar)

    End Sub

    Private Sub tbCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbR_Cancelar.Click

        _Ejecutar_Evento(enumEventos.Cancelar)

    End Sub

#End Region

#Region "Menú"

#Region "Edición"

    ''' <summary>
    ''' Every menu handler from here checks its toolbar twin's Visible first. Hiding a button
    ''' therefore also disables the menu path: with tbR_Nuevo hidden, clicking mnuR_Nuevo does
    ''' nothing.
    ''' </summary>
    Private Sub mnuR_Nuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuR_Nuevo.Click

        If tbR_Nuevo.Visible Then _Ejecutar_Evento(enumEventos.Nuevo)

    End Sub

    Private Sub mnuR_Modificar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuR_Modificar.Click

        If tbR_Modificar.Visible Then _Ejecutar_Evento(enumEventos.Modificar)

    End Sub

    Private Sub mnuR_Guardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuR_Guardar.Click

        If tbR_Guardar.Visible Then _Ejecutar_Evento(enumEventos.Guardar)

    End Sub

    Private Sub mnuR_Eliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuR_Eliminar.Click

        If tbR_Eliminar.Visible Then _Ejecutar_Evento(enumEventos.Eliminar)

    End Sub

#End Region

#Region "Formato"

    Private Sub mnuR_Imprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuR_Imprimir.Click

        If tbR_Imprimir.Visible Then _Ejecutar_Evento(enumEventos.Imprimir)

    End Sub

    Private Sub mnuR_Vista_Preliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuR_Vista_Previa.Click

        If tbR_Vista_Previa.Visible Then _Ejecutar_Evento(enumEventos.Vista_Prelimiar)

    End Sub

#End Region

#Region "Proceso"

    Private Sub mnuR_Autorizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuR_Autorizar.Click

        If tbR_Autorizar.Visible Then _Ejecutar_Evento(enumEventos.Autorizar)

    End Sub

    Private Sub mnuR_Inicializar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuR_Inicializar.Click

        If tbR_Inicializar.Visible Then _Ejecutar_Evento(enumEventos.Inicializar)

    End Sub

    Private Sub mnuR_Cancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuR_Cancelar.Click

        If tbR_Cancelar.Visible Then _Ejecutar_Evento(enumEventos.Cancelar)

    End Sub

    Private Sub mnuSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSalir.Click

        ' Exit closes the main window directly, while mnuR_Cerrar goes through the Cerrar event
        ' for the active child.
        Me.Close()

    End Sub

#End Region

#Region "Buscar"

    Private Sub mnuR_Buscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuR_Buscar.Click

        If tbR_Buscar.Visible Then _Ejecutar_Evento(enumEventos.Buscar)

    End Sub

    Private Sub mnuR_R_Inicial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuR_Inicial.Click

        If tbR_Inicial.Visible Then _Ejecutar_Evento(enumEventos.R_Inicial)

    End Sub

    Private Sub mnuR_Anterior_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuR_Anterior.Click

        If tbR_Anterior.Visible Then _Ejecutar_Evento(enumEventos.R_Anterior)

    End Sub

    Private Sub mnuEditarR_Siguiente_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuR_Siguiente.Click

        If tbR_Siguiente.Visible Then _Ejecutar_Evento(enumEventos.R_Siguiente)

    End Sub

    Private Sub mnuEditarR_Final_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuR_Final.Click

        If tbR_Final.Visible Then _Ejecutar_Evento(enumEventos.R_Final)

    End Sub

#End Region

    Private Sub mnuR_Cerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuR_Cerrar.Click

        If tbR_Cerrar.Visible Then _Ejecutar_Evento(enumEventos.Cerrar)

    End Sub


#Region "Catalogos"

    Private Sub mnuCat_Usuarios_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCat_Usuarios.Click

        ' Existing children are cascaded first, and DoEvents lets that layout repaint before the
        ' new child appears. frmCat_Usuarios is the form's default instance, so repeated clicks
        ' reach the same form rather than a new copy. Its initial configuration is rerun on every
        ' click, before Show.
        If Not IsNothing(Me.ActiveMdiChild) Then LayoutMdi(System.Windows.Forms.MdiLayout.Cascade)

        Application.DoEvents()
        frmCat_Usuarios.MdiParent = Me
        frmCat_Usuarios._Administrador_Eventos(enumEventos.aConfiguracion_Inicial)
        frmCat_Usuarios.Show()
    End Sub

    ''' <summary>
    ''' None of the role methods in this file sets this menu visible, so it appears only if the
    ''' designer shows it. The same holds for colonias, subprogramas and proveedores.
    ''' </summary>
    Private Sub mnuCat_Regiones_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCat_Regiones.Click

        If Not IsNothing(Me.ActiveMdiChild) Then LayoutMdi(System.Windows.Forms.MdiLayout.Cascade)

        Application.DoEvents()
        frmCat_Regiones.MdiParent = Me
        frmCat_Regiones._Administrador_Eventos(enumEventos.aConfiguracion_Inicial)
        frmCat_Regiones.Show()

    End Sub

    Private Sub mnuCat_Colonias_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCat_Colonias.Click

        If Not IsNothing(Me.ActiveMdiChild) Then LayoutMdi(System.Windows.Forms.MdiLayout.Cascade)

        Application.DoEvents()
        frmCat_Colonias.MdiParent = Me
        frmCat_Colonias._Administrador_Eventos(enumEventos.aConfiguracion_Inicial)
        frmCat_Colonias.Show()

    End Sub

    Private Sub mnuCat_Subprogramas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCat_Subprogramas.Click

        If Not IsNothing(Me.ActiveMdiChild) Then LayoutMdi(System.Windows.Forms.MdiLayout.Cascade)

        Application.DoEvents()
        frmCat_Subprogramas.MdiParent = Me
        frmCat_Subprogramas._Administrador_Eventos(enumEventos.aConfiguracion_Inicial)
        frmCat_Subprogramas.Show()

    End Sub

    Private Sub mnuCat_Programas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCat_Programas.Click

        If Not IsNothing(Me.ActiveMdiChild) Then LayoutMdi(System.Windows.Forms.MdiLayout.Cascade)

        Application.DoEvents()
        frmCat_Programas.MdiParent = Me
        frmCat_Programas._Administrador_Eventos(enumEventos.aConfiguracion_Inicial)
        frmCat_Programas.Show()

    End Sub

    Private Sub mnuCat_Fuentes_Financiamiento_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCat_Fuentes_Financiamiento.Click

        If Not IsNothing(Me.ActiveMdiChild) Then LayoutMdi(System.Windows.Forms.MdiLayout.Cascade)

        Application.DoEvents()
        frmCat_Fuentes.MdiParent = Me
        frmCat_Fuentes._Administrador_Eventos(enumEventos.aConfiguracion_Inicial)
        frmCat_Fuentes.Show()

    End Sub

    Private Sub mnuCat_Capitulos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCat_Capitulos.Click

        ' The chapters menu opens frmCat_Cuentas.
        If Not IsNothing(Me.ActiveMdiChild) Then LayoutMdi(System.Windows.Forms.MdiLayout.Cascade)

        Application.DoEvents()
        frmCat_Cuentas.MdiParent = Me
        frmCat_Cuentas._Administrador_Eventos(enumEventos.aConfiguracion_Inicial)
        frmCat_Cuentas.Show()

    End Sub

    Private Sub mnuCat_Proveedores_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCat_Proveedores.Click

        If Not IsNothing(Me.ActiveMdiChild) Then LayoutMdi(System.Windows.Forms.MdiLayout.Cascade)

        Application.DoEvents()
        frmCat_Proveedores.MdiParent = Me
        ' Unlike the other catalogs, this call passes a second argument, False, to
        ' _Administrador_Eventos.
        frmCat_Proveedores._Administrador_Eventos(enumEventos.aConfiguracion_Inicial, False)
        frmCat_Proveedores.Show()

    End Sub

    Private Sub mnuCat_DES_EDU_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCat_DES_EDU.Click

        If Not IsNothing(Me.ActiveMdiChild) Then LayoutMdi(System.Windows.Forms.MdiLayout.Cascade)

        Application.DoEvents()
        frmCat_DES_EDU.MdiParent = Me
        frmCat_DES_EDU._Administrador_Eventos(enumEventos.aConfiguracion_Inicial)
        frmCat_DES_EDU.Show()

    End Sub

    Private Sub mnuCat_Dependencias_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCat_Dependencias.Click

        If Not IsNothing(Me.ActiveMdiChild) Then LayoutMdi(System.Windows.Forms.MdiLayout.Cascade)

        Application.DoEvents()
        frmCat_Dependencias.MdiParent = Me
        frmCat_Dependencias._Administrador_Eventos(enumEventos.aConfiguracion_Inicial)
        frmCat_Dependencias.Show()

    End Sub

    Private Sub mnuVision_Estrategica_PA_2010_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuVision_Estrategica_PA_2010.Click

        ' The PA entry opens frmVision_Estrategica_PA, and the PDI entry below opens
        ' frmVision_Estrategica_PDI.
        If Not IsNothing(Me.ActiveMdiChild) Then LayoutMdi(System.Windows.Forms.MdiLayout.Cascade)

        Application.DoEvents()
        frmVision_Estrategica_PA.MdiParent = Me
        frmVision_Estrategica_PA._Administrador_Eventos(enumEventos.aConfiguracion_Inicial)
        frmVision_Estrategica_PA.Show()

    End Sub

    Private Sub mnuVision_Estrategica_PDI_2018_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuVision_Estrategica_PDI_2018.Click

        If Not IsNothing(Me.ActiveMdiChild) Then LayoutMdi(System.Windows.Forms.MdiLayout.Cascade)

        Application.DoEvents()
        frmVision_Estrategica_PDI.MdiParent = Me
        frmVision_Estrategica_PDI._Administrador_Eventos(enumEventos.aConfiguracion_Inicial)
        frmVision_Estrategica_PDI.Show()

    End Sub

    Private Sub mnuCat_Funciones_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCat_Funciones.Click

        If Not IsNothing(Me.ActiveMdiChild) Then LayoutMdi(System.Windows.Forms.MdiLayout.Cascade)

        Application.DoEvents()
        frmCat_Funciones.MdiParent = Me
        frmCat_Funciones._Administrador_Eventos(enumEventos.aConfiguracion_Inicial)
        frmCat_Funciones.Show()

    End Sub

#End Region

#Region "Reportes"

    Private Sub tbProyectos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbProyectos.Click

        If Not IsNothing(Me.ActiveMdiChild) Then LayoutMdi(System.Windows.Forms.MdiLayout.Cascade)

        Application.DoEvents()
        ' Opens the default instance of frmProyectos. The follow-up button below works only while
        ' that same instance is the active child.
        frmProyectos.MdiParent = Me
        frmProyectos._Administrador_Eventos(enumEventos.aConfiguracion_Inicial)
        frmProyectos.Show()

    End Sub

    Private Sub tbSeguimiento_Evaluacion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbSeguimiento_Evaluacion.Click

        ' Follow-up of the project shown in frmProyectos: its schedule, opened as frmProyectos
        ' opens frmProyectos_Partidas_Resumen.
        If Not TypeOf ActiveMdiChild Is frmProyectos Then Exit Sub
        ' The TypeOf guard means this cast cannot fail. With no child active, or another form
        ' active, the handler returns without doing anything.
        Dim ofrmProyectos As frmProyectos = CType(ActiveMdiChild, frmProyectos)
        Dim ofrmProyectos_Cronograma As New frmProyectos_Cronograma

        ' CInt and CDate parse the text boxes and throw if they are empty or not parseable. Only
        ' month numbers are passed: a project from March to November gives 3 and 11, and the years
        ' are dropped.
        ofrmProyectos_Cronograma._Configurar(CInt(ofrmProyectos.txtId_Proyecto.Text), CDate(ofrmProyectos.txtFecha_Inicial.Text).Month, CDate(ofrmProyectos.txtFecha_Final.Text).Month, ofrmProyectos.txtCosto_Total._Valor)
        ofrmProyectos_Cronograma.ShowDialog()
        ofrmProyectos_Cronograma.Close()
        ofrmProyectos_Cronograma.Dispose()
        ofrmProyectos_Cronograma = Nothing

    End Sub

    Private Sub mnuRPT_Proyecto_Completo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRPT_Proyecto_Completo.Click

        ' Each project report builds a fresh selection dialog, titles it with the menu caption in
        ' upper case, and sets _Reporte to pick the report. The dialog runs modally and is
        ' disposed once it returns.
        Dim ofrmSel_Dep_Sub_Proy As New frmSel_Dep_Sub_Proy

        ofrmSel_Dep_Sub_Proy.Text = mnuRPT_Proyecto_Completo.Text.ToUpper
        ofrmSel_Dep_Sub_Proy.lblReporte.Text = mnuRPT_Proyecto_Completo.Text
        ofrmSel_Dep_Sub_Proy._Reporte = frmSel_Dep_Sub_Proy.enumReporte.aProyecto_Completo

        ofrmSel_Dep_Sub_Proy.ShowDialog()
        ofrmSel_Dep_Sub_Proy.Close()
        ofrmSel_Dep_Sub_Proy.Dispose()
        ofrmSel_Dep_Sub_Proy = Nothing

    End Sub

    Private Sub mnuRPT_Proyecto_Planteamiento_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRPT_Proyecto_Planteamiento.Click

        Dim ofrmSel_Dep_Sub_Proy As New frmSel_Dep_Sub_Proy

        ofrmSel_Dep_Sub_Proy.Text = mnuRPT_Proyecto_Planteamiento.Text.ToUpper
        ofrmSel_Dep_Sub_Proy.lblReporte.Text = mnuRPT_Proyecto_Planteamiento.Text
        ofrmSel_Dep_Sub_Proy._Reporte = frmSel_Dep_Sub_Proy.enumReporte.bPlanteamiento

        ofrmSel_Dep_Sub_Proy.ShowDialog()
        ofrmSel_Dep_Sub_Proy.Close()
        ofrmSel_Dep_Sub_Proy.Dispose()
        ofrmSel_Dep_Sub_Proy = Nothing

    End Sub

    '/////////////////////////////////////////////////////////////////////////////////////////
    '//RELACIÓN Y DESGLOSE DE CÓDIGOS PROGRAMATICOS(CAPITULOS Y PARTIDAS)
    '/////////////////////////////////////////////////////////////////////////////////////////
    Private Sub mnuRPT_Proyecto_Desglose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRPT_Proyecto_Desglose.Click

        ' Same flow as the other project reports, with cDesglose_Programatico as the report kind.
        Dim ofrmSel_Dep_Sub_Proy As New frmSel_Dep_Sub_Proy

        ofrmSel_Dep_Sub_Proy.Text = mnuRPT_Proyecto_Desglose.Text.ToUpper
        ofrmSel_Dep_Sub_Proy.lblReporte.Text = mnuRPT_Proyecto_Desglose.Text
        ofrmSel_Dep_Sub_Proy._Reporte = frmSel_Dep_Sub_Proy.enumReporte.cDesglose_Programatico

        ofrmSel_Dep_Sub_Proy.ShowDialog()
        ofrmSel_Dep_Sub_Proy.Close()
        ofrmSel_Dep_Sub_Proy.Dispose()
        ofrmSel_Dep_Sub_Proy = Nothing

    End Sub

    Private Sub mnuRPT_Proyecto_ResumenCodigos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRPT_Proyecto_ResumenCodigos.Click

        Dim ofrmSel_Dep_Sub_Proy As New frmSel_Dep_Sub_Proy

        ofrmSel_Dep_Sub_Proy.Text = mnuRPT_Proyecto_ResumenCodigos.Text.ToUpper
        ofrmSel_Dep_Sub_Proy.lblReporte.Text = mnuRPT_Proyecto_ResumenCodigos.Text
        ofrmSel_Dep_Sub_Proy._Reporte = frmSel_Dep_Sub_Proy.enumReporte.dResumen_Codigos

        ofrmSel_Dep_Sub_Proy.ShowDialog()
        ofrmSel_Dep_Sub_Proy.Close()
        ofrmSel_Dep_Sub_Proy.Dispose()
        ofrmSel_Dep_Sub_Proy = Nothing

    End Sub
    '////////////////////////////////////////////////////////////////////////////////////////////
    '//CALENDARIO DE METAS Y ACCIONES / PARTIDAS
    '////////////////////////////////////////////////////////////////////////////////////////////
    Private Sub mnuRPT_Proyecto_ResumenPartidas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRPT_Proyecto_ResumenPartidas.Click

        ' Same flow, with eResumen_Partidas selecting the report.
        Dim ofrmSel_Dep_Sub_Proy As New frmSel_Dep_Sub_Proy

        ofrmSel_Dep_Sub_Proy.Text = mnuRPT_Proyecto_ResumenPartidas.Text.ToUpper
        ofrmSel_Dep_Sub_Proy.lblReporte.Text = mnuRPT_Proyecto_ResumenPartidas.Text
        ofrmSel_Dep_Sub_Proy._Reporte = frmSel_Dep_Sub_Proy.enumReporte.eResumen_Partidas

        ofrmSel_Dep_Sub_Proy.ShowDialog()
        ofrmSel_Dep_Sub_Proy.Close()
        ofrmSel_Dep_Sub_Proy.Dispose()
        ofrmSel_Dep_Sub_Proy = Nothing

    End Sub

    Private Sub mnuRPT_Proyecto_MemoriasCalculo_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuRPT_Proyecto_MemoriasCalculo.Click

        ' Same flow, with fMemoria_Calculo selecting the report.
        Dim ofrmSel_Dep_Sub_Proy As New frmSel_Dep_Sub_Proy

        ofrmSel_Dep_Sub_Proy.Text = mnuRPT_Proyecto_MemoriasCalculo.Text.ToUpper
        ofrmSel_Dep_Sub_Proy.lblReporte.Text = mnuRPT_Proyecto_MemoriasCalculo.Text
        ofrmSel_Dep_Sub_Proy._Reporte = frmSel_Dep_Sub_Proy.enumReporte.fMemoria_Calculo

        ofrmSel_Dep_Sub_Proy.ShowDialog()
        ofrmSel_Dep_Sub_Proy.Close()
        ofrmSel_Dep_Sub_Proy.Dispose()
        ofrmSel_Dep_Sub_Proy = Nothing

    End Sub

    Private Sub mnuRPT_Concentrado_DepenFinanProy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRPT_Concentrado_DepenFinanProy.Click

        Dim ofrmMensajes As New frmMensajes

        ofrmMensajes.Text = mnuRPT_Concentrado_DepenFinanProy.Text

        ' The progress form is shown modeless, and DoEvents lets it paint before the query blocks
        ' the UI thread.
        ofrmMensajes.Show()
        Application.DoEvents()

        Dim odtDatos As New DataTable
        Dim oProcedimientos As New Procedimientos

        ' The _Proyectos_Concentrados procedure is filtered by @Id_Gestion, taken from the shared
        ' PA id. Both consolidated reports run this same query and differ only in grouping and
        ' report class.
        oProcedimientos._Obtener_Datos(odtDatos, _Conexion, "_Proyectos_Concentrados", "@Id_Gestion", _POA_VisionEstrategica_PA_Id_Gestion, True, Nothing)

        Dim oGenerar_Busqueda As mdlFunciones.strucGenerar_Busqueda

        If oProcedimientos._Exito = Procedimientos.enumExito._Error Then
            ofrmMensajes.Close()
            ofrmMensajes.Dispose()

            MsgBox(oProcedimientos._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
        Else

            ' Sorting puts rows of the same project and dependency next to each other. The loop
            ' keeps Costo on the first row of each group and zeroes the rest, so totals count a
            ' cost once per dependency. Rows (7,2,500),(7,2,500),(7,4,500) become 500, 0, 500. The
            ' -1 starting values make the first row open a group.
            odtDatos.DefaultView.Sort = "Id_Proyecto, Id_Dependencia"
            Dim Id_Dependecia As Integer = -1, Id_Proyecto As Integer = -1

            For i = 0 To odtDatos.DefaultView.Count - 1
                If Id_Proyecto = odtDatos.DefaultView(i)("Id_Proyecto") And _
                    Id_Dependecia = odtDatos.DefaultView(i)("Id_Dependencia") Then

                    ' Costo is not a sort key, so editing it leaves the view order unchanged and i
                    ' keeps pointing at the intended row.
                    odtDatos.DefaultView(i)("Costo") = 0
                Else
                    Id_Proyecto = CInt(odtDatos.DefaultView(i)("Id_Proyecto"))
                    Id_Dependecia = CInt(odtDatos.DefaultView(i)("Id_Dependencia"))
                End If
            Next
            ' AcceptChanges commits the zeroed values as the table's current, unchanged values
            ' before the report reads them.
            odtDatos.AcceptChanges()

            ofrmMensajes.Close()
            ofrmMensajes.Dispose()

            Dim ords As New rptConcentrado_DepenFinanProy

            ' The omitted argument takes its declared default in __Generar_Reporte.
            __Generar_Reporte(ords, odtDatos, mnuRPT_Concentrado_DepenFinanProy.Text, " ", , oGenerar_Busqueda, Nothing, Nothing, Nothing, Nothing)
        End If

        ' This closing step runs for both outcomes, then drops the reference.
        If Not IsNothing(ofrmMensajes) Then
            ofrmMensajes.Close()
            ofrmMensajes.Dispose()
        End If
        ofrmMensajes = Nothing

    End Sub

    Private Sub mnuRPT_Concentrado_FinanDepenProy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRPT_Concentrado_FinanDepenProy.Click

        Dim ofrmMensajes As New frmMensajes

        ofrmMensajes.Text = mnuRPT_Concentrado_FinanDepenProy.Text

        ofrmMensajes.Show()
        Application.DoEvents()

        Dim odtDatos As New DataTable
        Dim oProcedimientos As New Procedimientos

        oProcedimientos._Obtener_Datos(odtDatos, _Conexion, "_Proyectos_Concentrados", "@Id_Gestion", _POA_VisionEstrategica_PA_Id_Gestion, True, Nothing)

        Dim oGenerar_Busqueda As mdlFunciones.strucGenerar_Busqueda

        If oProcedimientos._Exito = Procedimientos.enumExito._Error Then
            ofrmMensajes.Close()
            ofrmMensajes.Dispose()

            MsgBox(oProcedimientos._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
        Else

            ' Same deduplication as the dependency report, but grouped by project and
            ' Id_Subfuente, and it zeroes Aportacion instead.
            odtDatos.DefaultView.Sort = "Id_Proyecto, Id_Subfuente"
            Dim Id_SubFuente As Integer = -1, Id_Proyecto As Integer = -1

            For i = 0 To odtDatos.DefaultView.Count - 1
                ' Rows with a null Id_Subfuente are skipped: they keep their Aportacion and do not
                ' change the current group.
                If Not IsDBNull(odtDatos.DefaultView(i)("Id_Subfuente")) Then
                    If Id_Proyecto = odtDatos.DefaultView(i)("Id_Proyecto") And _
                        Id_SubFuente = odtDatos.DefaultView(i)("Id_Subfuente") Then

                        ' Two rows for project 7 with subsource 3 and 200 each end up as 200 and
                        ' 0, so the contribution counts once.
                        odtDatos.DefaultView(i)("Aportacion") = 0
                    Else
                        Id_Proyecto = CInt(odtDatos.DefaultView(i)("Id_Proyecto"))
                        Id_SubFuente = CInt(odtDatos.DefaultView(i)("Id_Subfuente"))
                    End If
                End If
            Next
            odtDatos.AcceptChanges()

            ofrmMensajes.Close()
            ofrmMensajes.Dispose()

            ' The report object is created inline, and the table is passed with its edits already
            ' accepted.
            __Generar_Reporte(New rptConcentrado_FinanDepenProy, odtDatos, mnuRPT_Concentrado_FinanDepenProy.Text, " ", , oGenerar_Busqueda, Nothing, Nothing, Nothing, Nothing)
        End If

        If Not IsNothing(ofrmMensajes) Then
            ofrmMensajes.Close()
            ofrmMensajes.Dispose()
        End If
        ofrmMensajes = Nothing

    End Sub

#End Region

#End Region

End Class
