' Sets up and drives the project form: it holds the form's data tables and stored-procedure names,
' picks the query procedure and its parameters from the current user, and links the form to the
' action bar and menus owned by mdiPrincipal. The MDI parent sends bar actions into
' _Administrador_Eventos. That method dispatches to navigation, edit, save, print and search
' routines, then stores the bar state in vBarra_Herramientas_Configuracion and syncs the menus.
' Activated reapplies that stored state whenever the form regains focus. Navigation moves
' vId_Indice and hands off to _Mostrar_Mas_Datos. Closing checks vFormulario_Estatus so pending
' changes are offered for saving first, and FormClosed leaves the shared bar hidden and disabled.
Imports NorveLor.Procedimientos

Partial Public Class frmProyectos
    Inherits System.Windows.Forms.Form

    Private vControles As New NorveLor.Controles
    ''' <summary>
    ''' The upper bound is 34, so the array holds 35 control descriptors.
    ''' </summary>
    Private vLista_Controles(34) As NorveLor.Controles.strucControles
    Private vRs_Datos As New DataTable
    Private vRs_Subfuentes As New DataTable
    Private vRs_PA_2010 As New DataTable
    Private vRS_PDI_2018_Objetivos As New DataTable
    Private vRS_PDI_2018_Politicas As New DataTable
    Private vRs_Objetivos As New DataTable
    Private vRs_Metas As New DataTable
    Private vRs_Actividades As New DataTable
    Private vRs_Adjuntos As New DataTable 'Adjuntos
    Private vRs_Beneficiarios As New DataTable
    Private vRs_Regiones As New DataTable
    Private vRs_Actividad_Cronograma As New DataTable
    Private vRs_Partidas_Cronograma As New DataTable
    Private vRs_Sumas_Cronograma As New DataTable

    Private vBarra_Herramientas As New NorveLor.Barra_Herramientas
    Private vTexto_Busquedas As String

    Private vId_Campo As String = "Num_Proyecto"
    ''' <summary>
    ''' Starts at -1; the navigation routines below set it to 0 or step it by one before calling
    ''' _Mostrar_Mas_Datos.
    ''' </summary>
    Private vId_Indice As Integer = -1

    ''' <summary>
    ''' Default query procedure, kept only when the user's Id_Sucursal is "0"; for every other user
    ''' the constructor replaces it with one of the two search procedures below.
    ''' </summary>
    Private vProcedimiento_Consultar As String = "_Proyectos_TELRELIN_xCiclo"
    Private vProcedimiento_Buscar_xDependencia As String = "_Proyectos_Buscar_xCiclo_xIdDependencia"
    Private vProcedimiento_Buscar_xModifico As String = "_Proyectos_Buscar_xCiclo_xModifico"
    Private vProcedimiento_Guardar As String = "_Proyectos_Guardar"
    Private vProcedimiento_Modificar As String = "_Proyectos_Modificar"
    Private vProcedimiento_Eliminar As String = "_Proyectos_Eliminar"
    Private vRecordatorio As Integer = 0 ' No Grabar (0); Proyectos (1)

    Public Sub New()
        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().

        Select Case _Usuario.Tipo_Usuario
            ' Read-only user types lose every create, modify, save and delete button, both on the
            ' shared bar and on the form's detail sections.
            Case "CONTROL_PRESUPUESTAL", "CONSULTA"
                My.Forms.mdiPrincipal.tbR_Nuevo.Visible = False
                My.Forms.mdiPrincipal.tbR_Modificar.Visible = False
                My.Forms.mdiPrincipal.tbR_Guardar.Visible = False
                My.Forms.mdiPrincipal.tbR_Eliminar.Visible = False

                cmdPA_2010_Crear.Visible = False
                cmdPA_2010_Eliminar.Visible = False

                cmdPDI2018_Objetivo_Agregar.Visible = False
                cmdPDI2018_Objetivo_Eliminar.Visible = False

                cmdPDI2018_Politica_Agregar.Visible = False
                cmdPDI2018_Politica_Eliminar.Visible = False

                cmdBeneficiario_Nuevo.Visible = False
                cmdBeneficiario_Modificar.Visible = False
                cmdBeneficiario_Eliminar.Visible = False

                cmdRegion_Nuevo.Visible = False
                cmdRegion_Eliminar.Visible = False

                cmdObjetivoEsp_Agregar.Visible = False
                cmdObjetivoEsp_Consultar.Visible = False
                cmdObjetivoEsp_Modificar.Visible = False
                cmdObjetivoEsp_Eliminar.Visible = False

                cmdMeta_Agregar.Visible = False
                cmdMeta_Consultar.Visible = False
                cmdMeta_Modificar.Visible = False
                cmdMeta_Eliminar.Visible = False

                cmdActividad_Agregar.Visible = False
                cmdActividad_Consultar.Visible = False
                cmdActividad_Modificar.Visible = False
                cmdActividad_Eliminar.Visible = False

                cmdPartida_Agregar.Visible = False
                cmdPartida_Eliminar.Visible = False
                cmdPartida_Fuente.Visible = False
            ' The bar buttons belong to mdiPrincipal, so their visibility outlives this form;
            ' other user types get them shown explicitly instead of inheriting whatever state was
            ' left before.
            Case Else
                My.Forms.mdiPrincipal.tbR_Nuevo.Visible = True
                My.Forms.mdiPrincipal.tbR_Modificar.Visible = True
                My.Forms.mdiPrincipal.tbR_Guardar.Visible = True
                My.Forms.mdiPrincipal.tbR_Eliminar.Visible = True
        End Select
        ' Navigation, search, print, reload and close are shown for every user type.
        My.Forms.mdiPrincipal.tbR_Buscar.Visible = True
        My.Forms.mdiPrincipal.tbR_Imprimir.Visible = True
        My.Forms.mdiPrincipal.tbR_Vista_Previa.Visible = True
        My.Forms.mdiPrincipal.tbR_Cobrar.Visible = True
        My.Forms.mdiPrincipal.tbR_Cerrar.Visible = True
        My.Forms.mdiPrincipal.tbR_Inicial.Visible = True
        My.Forms.mdiPrincipal.tbR_Anterior.Visible = True
        My.Forms.mdiPrincipal.tbR_Siguiente.Visible = True
        My.Forms.mdiPrincipal.tbR_Final.Visible = True

        ' Each option is added to both Items and _Valores in the same order, so one index refers
        ' to the same value in both lists.
        cboEstatus.Items.Clear()
        cboEstatus.Items.Add("NUEVO")
        cboEstatus._Valores.Add("NUEVO")
        cboEstatus.Items.Add("CONTINUIDAD")
        cboEstatus._Valores.Add("CONTINUIDAD")

        ' With Id_Sucursal "0", ReDim (1) gives two parameters (cycle from tsCiclo.Tag, and
        ' management id) and the default procedure stays. Otherwise ReDim (2) gives three, and the
        ' middle one filters either by the user who modified the record (RESPONSABLE) or by the
        ' user's dependency.
        If _Usuario.Id_Sucursal = "0" Then
            'Mostrar  todo: Modificado Direccion de Planea
            ReDim vParametros_Consulta(1)
            vParametros_Consulta(0).Agregar_Parametros("@Ciclo", My.Forms.mdiPrincipal.tsCiclo.Tag)
            vParametros_Consulta(1).Agregar_Parametros("@Id_Gestion", _POA_VisionEstrategica_PA_Id_Gestion)
        Else
            If _Usuario.Tipo_Usuario = "RESPONSABLE" Then
                ReDim vParametros_Consulta(2)
                vParametros_Consulta(0).Agregar_Parametros("@Ciclo", My.Forms.mdiPrincipal.tsCiclo.Tag)
                vParametros_Consulta(1).Agregar_Parametros("@Modifico", _Usuario.Id_Usuario)
                vParametros_Consulta(2).Agregar_Parametros("@Id_Gestion", _POA_VisionEstrategica_PA_Id_Gestion)
                ' The procedure must match the parameter set: the xModifico procedure takes
                ' @Modifico, and the xDependencia one takes @Id_Dependencia.
                vProcedimiento_Consultar = vProcedimiento_Buscar_xModifico
            Else
                ReDim vParametros_Consulta(2)
                vParametros_Consulta(0).Agregar_Parametros("@Ciclo", My.Forms.mdiPrincipal.tsCiclo.Tag)
                vParametros_Consulta(1).Agregar_Parametros("@Id_Dependencia", _Usuario.Id_Sucursal)
                vParametros_Consulta(2).Agregar_Parametros("@Id_Gestion", _POA_VisionEstrategica_PA_Id_Gestion)
                vProcedimiento_Consultar = vProcedimiento_Buscar_xDependencia
            End If

        End If

        gbAlineacion_1.Text = "Alineación con el Proyecto Académico " & _POA_VisionEstrategica_PA
        gbAlineacion_2.Text = "Alineación con " & _POA_VisionEstrategica_PDI & " (Objetivos)"
        gbAlineacion_3.Text = "Alineación con " & _POA_VisionEstrategica_PDI & " (Políticas)"
        ' Only the 2010-2014 academic project keeps the education and management model radio
        ' buttons. Any other period hides them and labels the button to include challenges.
        If _POA_VisionEstrategica_PA = "2010-2014" Then
            cmdPA_2010_Crear.Text = "Agregar línea de acción estratégica"
        Else
            cmdPA_2010_Crear.Text = "Agregar línea de acción estratégica y/o reto"
            rbModelo_Educativo.Visible = False
            rbModelo_Gestion.Visible = False
        End If

    End Sub
    ''' <summary>
    ''' Reapplies this form's last stored bar state to the bar shared through the MDI parent, then
    ''' mirrors it onto the menus.
    ''' </summary>
    Private Sub frmFormulario_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        vBarra_Herramientas._Aplicar_Estatus(My.Forms.mdiPrincipal.Barra_Acciones, vBarra_Herramientas_Configuracion)
        vBarra_Herramientas._Sincronizar_con_Menu(vBarra_Herramientas_Configuracion, vMenus)

    End Sub
    ''' <summary>
    ''' Hides the Id_Proyecto key column in each detail grid, but only in grids that already have
    ''' rows at load time; a grid that is still empty keeps its columns unchanged.
    ''' </summary>
    Private Sub frmProyectos_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        If Grid_PA_2010.Rows.Count > 0 Then
            Grid_PA_2010.Columns("Id_Proyecto").Visible = False
        End If

        If Grid_PDI2018_Objetivos.Rows.Count > 0 Then
            Grid_PDI2018_Objetivos.Columns("Id_Proyecto").Visible = False
        End If
        If Grid_PDI2018_Politicas.Rows.Count > 0 Then
            Grid_PDI2018_Politicas.Columns("Id_Proyecto").Visible = False
        End If
        If Grid_ObjetivosEspecificos.Rows.Count > 0 Then
            Grid_ObjetivosEspecificos.Columns("Id_Proyecto").Visible = False
        End If
        If Grid_Metas.Rows.Count > 0 Then
            Grid_Metas.Columns("Id_Proyecto").Visible = False
        End If
        If Grid_Actividades.Rows.Count > 0 Then
            Grid_Actividades.Columns("Id_Proyecto").Visible = False
        End If
        If Grid_Partidas_Crono.Rows.Count > 0 Then
            Grid_Partidas_Crono.Columns("Id_Proyecto").Visible = False
        End If
        If Grid_Sumas_Crono.Rows.Count > 0 Then
            Grid_Sumas_Crono.Columns("Id_Proyecto").Visible = False
        End If
        If Grid_Actividad_Crono.Rows.Count > 0 Then
            Grid_Actividad_Crono.Columns("Id_Proyecto").Visible = False
        End If
    End Sub
    ''' <summary>
    ''' A local helper, shadowing the field, hides and disables the shared action bar once the form
    ''' is gone.
    ''' </summary>
    Private Sub frmFormulario_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Dim vBarra_Herramientas As New NorveLor.Barra_Herramientas

        ' Visible (True / False), Habilitado (True / False)
        vBarra_Herramientas._Aplicar_Visible_Enabled(My.Forms.mdiPrincipal.Barra_Acciones, False, False)

        vBarra_Herramientas = Nothing
    End Sub


    Private Sub frmFormulario_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim vRespuesta As MsgBoxResult

        ' In Inicio state nothing is pending, so the bar is hidden, its resulting state is stored
        ' and synced to the menus, and the close proceeds.
        If vFormulario_Estatus = NorveLor.Controles.enumFormulario_Estatus.Inicio Then
            vBarra_Herramientas._Aplicar_Visible_Enabled(My.Forms.mdiPrincipal.Barra_Acciones, False, False)
            vBarra_Herramientas_Configuracion = vBarra_Herramientas._Obtener_Estatus(My.Forms.mdiPrincipal.Barra_Acciones)
            vBarra_Herramientas._Sincronizar_con_Menu(vBarra_Herramientas_Configuracion, vMenus)
        Else
            ' vbOKCancel (1) plus vbAbortRetryIgnore (2) adds up to the Yes/No/Cancel button set
            ' (3), which is why the answers tested are Yes, Cancel and No.
            vRespuesta = MsgBox("¿Desea guardar los cambios efectuados...?", vbQuestion + vbOKCancel + vbAbortRetryIgnore)
            If vRespuesta = MsgBoxResult.Yes Then
                _Guardar(False)
                ' The close goes ahead only if the state is back to Inicio after _Guardar;
                ' otherwise e.Cancel keeps the form open with its edits.
                If vFormulario_Estatus = NorveLor.Controles.enumFormulario_Estatus.Inicio Then
                    vBarra_Herramientas._Aplicar_Visible_Enabled(My.Forms.mdiPrincipal.Barra_Acciones, False, False)
                    vBarra_Herramientas_Configuracion = vBarra_Herramientas._Obtener_Estatus(My.Forms.mdiPrincipal.Barra_Acciones)
                    vBarra_Herramientas._Sincronizar_con_Menu(vBarra_Herramientas_Configuracion, vMenus)
                Else
                    e.Cancel = True
                End If
            ElseIf vRespuesta = MsgBoxResult.Cancel Then
                e.Cancel = True
            ElseIf vRespuesta = MsgBoxResult.No Then
                ' No discards the changes: the bar is reset as in the Inicio case, and the close
                ' is not cancelled.
                vBarra_Herramientas._Aplicar_Visible_Enabled(My.Forms.mdiPrincipal.Barra_Acciones, False, False)
                vBarra_Herramientas_Configuracion = vBarra_Herramientas._Obtener_Estatus(My.Forms.mdiPrincipal.Barra_Acciones)
                vBarra_Herramientas._Sincronizar_con_Menu(vBarra_Herramientas_Configuracion, vMenus)
            End If
        End If
    End Sub
    Private Sub frmFormulario_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Enter is turned into a Tab keystroke, so pressing it moves focus to the next control.
        If e.KeyData = Keys.Enter Then
            System.Windows.Forms.SendKeys.Send("{TAB}")
        End If
    End Sub
    Private Sub frmFormulario_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        ' Escape closes the form, which passes through FormClosing and its save prompt.
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub
    ''' <summary>
    ''' Single entry point for the MDI parent's bar and menu actions; the event value selects one
    ''' routine, and values not listed only refresh the bar snapshot.
    ''' </summary>
    Public Sub _Administrador_Eventos(ByVal _Evento As EVNOBEX.mdiPrincipal.enumEventos)

        Select Case _Evento
            Case EVNOBEX.mdiPrincipal.enumEventos.aConfiguracion_Inicial
                _Configuracion_Inicial_Fomulario()
            Case EVNOBEX.mdiPrincipal.enumEventos.R_Inicial
                _Mover_Registro_al_Inicio()
            Case EVNOBEX.mdiPrincipal.enumEventos.R_Anterior
                _Mover_Registro_Anterior()
            Case EVNOBEX.mdiPrincipal.enumEventos.R_Siguiente
                _Mover_Registro_Siguiente()
            Case EVNOBEX.mdiPrincipal.enumEventos.R_Final
                _Mover_Registro_al_Final()
            Case EVNOBEX.mdiPrincipal.enumEventos.Nuevo
                _Nuevo()
            Case EVNOBEX.mdiPrincipal.enumEventos.Modificar
                _Modificar()
            Case EVNOBEX.mdiPrincipal.enumEventos.Guardar
                _Guardar(False)
            Case EVNOBEX.mdiPrincipal.enumEventos.Eliminar
                _Eliminar()
            Case EVNOBEX.mdiPrincipal.enumEventos.Cerrar
                ' Cerrar is routed to _Consultar with the Cerrar event rather than closing the
                ' form.
                _Consultar(EVNOBEX.mdiPrincipal.enumEventos.Cerrar)
            Case EVNOBEX.mdiPrincipal.enumEventos.Vista_Prelimiar
                _Imprimir_VistaPreliminar(NorveLor.Data_Table.enumImprimir.Vista_Preliminar)
            Case EVNOBEX.mdiPrincipal.enumEventos.Imprimir
                _Imprimir_VistaPreliminar(NorveLor.Data_Table.enumImprimir.Imprimir)
            Case EVNOBEX.mdiPrincipal.enumEventos.Buscar
                _Buscar()
            Case EVNOBEX.mdiPrincipal.enumEventos.Cobrar
                ' Reload reruns _Cargar_Datos with the Buscar event only when nothing is pending,
                ' so a reload cannot replace edits that have not been saved.
                If vFormulario_Estatus = NorveLor.Controles.enumFormulario_Estatus.Inicio Then 'No existen cambios
                    _Cargar_Datos(EVNOBEX.mdiPrincipal.enumEventos.Buscar)
                Else
                    MsgBox("Para recargar todos los proyecto, debe de guardar los cambios realizados", vbInformation, Me.Text)
                End If
        End Select

        ' Whatever the action, the resulting bar state is stored for Activated to reapply later
        ' and is mirrored onto the menus.
        vBarra_Herramientas_Configuracion = vBarra_Herramientas._Obtener_Estatus(My.Forms.mdiPrincipal.Barra_Acciones)
        vBarra_Herramientas._Sincronizar_con_Menu(vBarra_Herramientas_Configuracion, vMenus)
    End Sub

    ''' <summary>
    ''' There is nothing before the first record, so first and previous are disabled while next and
    ''' last stay enabled.
    ''' </summary>
    Private Sub _Mover_Registro_al_Inicio()
        My.Forms.mdiPrincipal.tbR_Inicial.Enabled = False
        My.Forms.mdiPrincipal.tbR_Anterior.Enabled = False
        My.Forms.mdiPrincipal.tbR_Siguiente.Enabled = True
        My.Forms.mdiPrincipal.tbR_Final.Enabled = True

        vId_Indice = 0
        _Mostrar_Mas_Datos()
    End Sub
    Private Sub _Mover_Registro_Anterior()
        My.Forms.mdiPrincipal.tbR_Inicial.Enabled = True
        My.Forms.mdiPrincipal.tbR_Anterior.Enabled = True
        My.Forms.mdiPrincipal.tbR_Siguiente.Enabled = True
        My.Forms.mdiPrincipal.tbR_Final.Enabled = True

        ' All four buttons are enabled first, and first and previous are disabled again if the
        ' step lands on 0. Example: from 3 the index becomes 2 and all four stay enabled; from 1
        ' it becomes 0 and only next and last remain enabled.
        vId_Indice = vId_Indice - 1
        If vId_Indice = 0 Then
            My.Forms.mdiPrincipal.tbR_Inicial.Enabled = False
            My.Forms.mdiPrincipal.tbR_Anterior.Enabled = False
        End If
        _Mostrar_Mas_Datos()
    End Sub

End Class
