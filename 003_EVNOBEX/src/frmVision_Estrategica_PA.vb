' Edits, one record at a time, the program records that a stored procedure returns for the current
' Id_Gestion, and shows the subprogram rows of the record on screen. The main window drives the
' form through _Administrador_Eventos, which sends each toolbar event to a navigation, add,
' modify, save, delete, search or print routine and then saves a snapshot of the toolbar state.
' vRs_Datos holds all loaded rows, vId_Indice the row shown and vFormulario_Estatus whether the
' form is reading, adding or modifying. _Consultar returns to reading, picks the index and sets
' the buttons; _Mostrar_Mas_Datos copies that row into the controls of vLista_Controles and
' reloads the subprogram grid. The initial-configuration event has to run before the others,
' because it fills the control list, the menu array and the grid columns they use.
Imports System.Data.SqlClient
Imports System.Data
Imports CrystalDecisions.CrystalReports.Engine
Imports NorveLor
Imports NorveLor.Procedimientos

Public Class frmVision_Estrategica_PA

    ''' <summary>
    ''' Shared helper that takes vLista_Controles to set control state, show a row, save the
    ''' controls through a procedure and find a row by key.
    ''' </summary>
    Private vControles As New NorveLor.Controles()
    ''' <summary>
    ''' Eight entries, indexes 0 to 7, each filled by _Configuracion_Inicial_Fomulario. Each one
    ''' links a control to a column name, so _Mostrar_Datos, _Configurar and _Guardar_Datos all read
    ''' and write the same set of fields.
    ''' </summary>
    Private vLista_Controles(7) As NorveLor.Controles.strucControles
    ''' <summary>
    ''' Decides which procedure _Guardar calls and whether closing the form asks to save. _Nuevo
    ''' sets it to Agregando, _Modificar to Modificando and _Consultar back to Leyendo.
    ''' </summary>
    Private vFormulario_Estatus As NorveLor.Controles.enumFormulario_Estatus
    ''' <summary>
    ''' Every program row for the current gestión, reloaded by _Cargar_Datos; vId_Indice indexes
    ''' into it.
    ''' </summary>
    Private vRs_Datos As DataTable
    ''' <summary>
    ''' Subprogram rows of the program shown, bound to Grid_Subprogramas by _Cargar_Subprograma.
    ''' </summary>
    Private vRs_Subprograma As DataTable
    Private vBarra_Herramientas As New NorveLor.Barra_Herramientas()
    ''' <summary>
    ''' Snapshot of the toolbar buttons' state, taken after each event and on closing, and put back
    ''' when the form is activated again.
    ''' </summary>
    Private vBarra_Herramientas_Configuracion() As NorveLor.Barra_Herramientas.struc_Barra_Herramientas
    Private vMenus() As ToolStripMenuItem

    ''' <summary>
    ''' Column that _Mover_Registro_xBusqueda matches against vId_Valor to find a row after a search
    ''' or a save.
    ''' </summary>
    Private vId_Campo As String = "Id_Programa"
    ''' <summary>
    ''' Key value to locate on the next _Consultar with the Buscar position; it is set from the
    ''' search result or from txtId_Programa before a reload.
    ''' </summary>
    Private vId_Valor As String
    ''' <summary>
    ''' Index of the row shown in vRs_Datos; -1 means no row, which _Consultar sets when the query
    ''' returns nothing.
    ''' </summary>
    Private vId_Indice As Integer = -1
    Private vParametros_Consulta() As Procedimientos.strucParametros = Nothing
    Private vProcedimiento_Consultar As String = "_Vision_Estrategica_PA_xIdGestion"
    ''' <summary>
    ''' Insert procedure that _Guardar uses while adding.
    ''' </summary>
    Private vProcedimiento_Guardar As String = "_Vision_Estrategica_PA_Guardar"
    ''' <summary>
    ''' Update procedure that _Guardar uses while modifying.
    ''' </summary>
    Private vProcedimiento_Modificar As String = "_Vision_Estrategica_PA_Modificar"
    Private vProcedimiento_Eliminar As String = "_Vision_Estrategica_PA_Eliminar"
    Private vProcedimiento_Buscar As String = "_Vision_Estrategica_PA_Buscar"

    ''' <summary>
    ''' Shows every button on the main window's toolbar and fills the function combo from
    ''' _Cat_Funciones before the user sees the form.
    ''' </summary>
    Public Sub New()

        InitializeComponent()

        mdiPrincipal.tbR_Nuevo.Visible = True
        mdiPrincipal.tbR_Modificar.Visible = True
        mdiPrincipal.tbR_Guardar.Visible = True
        mdiPrincipal.tbR_Eliminar.Visible = True
        mdiPrincipal.tbR_Buscar.Visible = True
        mdiPrincipal.tbR_Imprimir.Visible = True
        mdiPrincipal.tbR_Vista_Previa.Visible = True
        mdiPrincipal.tbR_Cerrar.Visible = True

        mdiPrincipal.tbR_Inicial.Visible = True
        mdiPrincipal.tbR_Anterior.Visible = True
        mdiPrincipal.tbR_Siguiente.Visible = True
        mdiPrincipal.tbR_Final.Visible = True

        Dim vRs_Funciones As New DataTable()
        Dim vProcedimientos As New Procedimientos()

        ' Rows come from the _Cat_Funciones procedure; only the Funcion and Id_Funcion columns are
        ' read below.
        vProcedimientos._Obtener_Datos(vRs_Funciones, _Conexion, "_Cat_Funciones")

        ' If the query fails, the message is shown and the combo stays empty, but the form still
        ' opens.
        If vProcedimientos._Exito = Procedimientos.enumExito._Error Then
            MsgBox(vProcedimientos._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
        Else
            ' Items and _Valores are filled in the same order, so the combo's visible text at
            ' index i pairs with the Id_Funcion at index i; entry 3 of vLista_Controles saves
            ' Id_Funcion from the combo.
            For Fila As Integer = 0 To vRs_Funciones.Rows.Count - 1 Step 1
                cboFunciones.Items.Add(vRs_Funciones.Rows(Fila).Item("Funcion"))
                cboFunciones._Valores.Add(vRs_Funciones.Rows(Fila).Item("Id_Funcion"))
            Next
        End If

        vProcedimientos = Nothing
        vRs_Funciones.Dispose()
        vRs_Funciones = Nothing

        ' The title and labels take their text from shared values, so the same form shows
        ' different captions depending on those values.
        Me.Text = Me.Text + " " + _POA_VisionEstrategica_PA
        lblPrograma.Text = _POA_VisionEstrategica_PA_Programas
        lblSubprogramas.Text = _POA_VisionEstrategica_PA_SubProgramas
    End Sub
    ''' <summary>
    ''' The toolbar belongs to the main window, so on reactivation the saved snapshot is applied
    ''' again and the File and Edit menus are synced to it.
    ''' </summary>
    Private Sub frmFormulario_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        vBarra_Herramientas._Aplicar_Estatus(mdiPrincipal.Barra_Acciones, vBarra_Herramientas_Configuracion)
        vBarra_Herramientas._Sincronizar_con_Menu(vBarra_Herramientas_Configuracion, vMenus)
    End Sub
    ''' <summary>
    ''' Hides and disables every toolbar button once the form is gone, with a new helper instance,
    ''' since the form's own helper is being torn down.
    ''' </summary>
    Private Sub frmFormulario_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Dim _Barra_Herramientas As New NorveLor.Barra_Herramientas()
        _Barra_Herramientas._Aplicar_Visible_Enabled(mdiPrincipal.Barra_Acciones, False, False)
        _Barra_Herramientas = Nothing
    End Sub
    ''' <summary>
    ''' In reading state the form closes at once. In adding or modifying state the user chooses: Yes
    ''' saves and closes only if the save left the form reading, No discards and closes, Cancel
    ''' keeps the form open.
    ''' </summary>
    Private Sub frmFormulario_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim vResultado As MsgBoxResult

        If vFormulario_Estatus = NorveLor.Controles.enumFormulario_Estatus.Leyendo Then
            vBarra_Herramientas._Aplicar_Visible_Enabled(mdiPrincipal.Barra_Acciones, False, False)
            vBarra_Herramientas_Configuracion = vBarra_Herramientas._Obtener_Estatus(mdiPrincipal.Barra_Acciones)
            vBarra_Herramientas._Sincronizar_con_Menu(vBarra_Herramientas_Configuracion, vMenus)
        Else
            ' This prompt passes no title argument, unlike the form's other message boxes.
            vResultado = MsgBox("¿Desea guardar los cambios efectuados...?", MsgBoxStyle.YesNoCancel Or MsgBoxStyle.Question)
            If vResultado = MsgBoxResult.Yes Then
                _Guardar()
                ' _Guardar sets the state back to Leyendo only when _Guardar_Datos returns True
                ' and the reload succeeds, so a failed save keeps the form open with the user's
                ' edits.
                If vFormulario_Estatus = NorveLor.Controles.enumFormulario_Estatus.Leyendo Then
                    vBarra_Herramientas._Aplicar_Visible_Enabled(mdiPrincipal.Barra_Acciones, False, False)
                    vBarra_Herramientas_Configuracion = vBarra_Herramientas._Obtener_Estatus(mdiPrincipal.Barra_Acciones)
                    vBarra_Herramientas._Sincronizar_con_Menu(vBarra_Herramientas_Configuracion, vMenus)
                Else
                    e.Cancel = True
                End If
            ElseIf vResultado = MsgBoxResult.Cancel Then
                e.Cancel = True
            ElseIf vResultado = MsgBoxResult.No Then
                vBarra_Herramientas._Aplicar_Visible_Enabled(mdiPrincipal.Barra_Acciones, False, False)
                vBarra_Herramientas_Configuracion = vBarra_Herramientas._Obtener_Estatus(mdiPrincipal.Barra_Acciones)
                vBarra_Herramientas._Sincronizar_con_Menu(vBarra_Herramientas_Configuracion, vMenus)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Turns Enter into Tab so that Enter moves focus to the next control.
    ''' </summary>
    Private Sub frmFormulario_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyData = Keys.Enter Then SendKeys.Send("{TAB}")
    End Sub
    Private Sub frmFormulario_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        ' Escape closes the form through the normal FormClosing path, so unsaved edits still get
        ' the save prompt.
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub
    ''' <summary>
    ''' Entry point the main window calls for each toolbar or menu event. After the routine runs,
    ''' the toolbar state is captured and mirrored to the menus whatever the event was.
    ''' </summary>
    Public Sub _Administrador_Eventos(ByVal _Evento As mdiPrincipal.enumEventos)
        Select Case _Evento

            'Configuracion Inicial del Formulario'
            Case mdiPrincipal.enumEventos.aConfiguracion_Inicial
                _Configuracion_Inicial_Fomulario()
                'Mover al Primer Registro
            Case mdiPrincipal.enumEventos.R_Inicial
                _Mover_Registro_al_Inicio()
                'Mover al Registro Anterior
            Case mdiPrincipal.enumEventos.R_Anterior
                _Mover_Registro_Anterior()
                'Mover al Registro Siguiente
            Case mdiPrincipal.enumEventos.R_Siguiente
                _Mover_Registro_Siguiente()
                'Mover al Ultimo Registro
            Case mdiPrincipal.enumEventos.R_Final
                _Mover_Registro_al_Final()
                'Nuevo
            Case mdiPrincipal.enumEventos.Nuevo
                _Nuevo()
                'Modificar
            Case mdiPrincipal.enumEventos.Modificar
                _Modificar()
                'Guardar
            Case mdiPrincipal.enumEventos.Guardar
                _Guardar()
                'Eliminar
            Case mdiPrincipal.enumEventos.Eliminar
                _Eliminar()
                'Cerrar
            Case mdiPrincipal.enumEventos.Cerrar
                ' Cerrar here cancels the edit in progress: _Consultar returns to reading, and
                ' since no position branch matches Cerrar, vId_Indice is kept and the same row is
                ' shown again from vRs_Datos, dropping unsaved changes from the controls.
                _Consultar(mdiPrincipal.enumEventos.Cerrar)
                'Vista_Preliminar
            Case mdiPrincipal.enumEventos.Vista_Prelimiar
                _Imprimir_VistaPreliminar(Data_Table.enumImprimir.Vista_Previa)
                'Imprimir
            Case mdiPrincipal.enumEventos.Imprimir
                _Imprimir_VistaPreliminar(Data_Table.enumImprimir.Imprimir)
                'Buscar
            Case mdiPrincipal.enumEventos.Buscar
                _Buscar()
        End Select

        ' Capturing the state here lets frmFormulario_Activated restore exactly these buttons when
        ' the user comes back from another child form.
        vBarra_Herramientas_Configuracion = vBarra_Herramientas._Obtener_Estatus(mdiPrincipal.Barra_Acciones)
        vBarra_Herramientas._Sincronizar_con_Menu(vBarra_Herramientas_Configuracion, vMenus)
    End Sub
    ''' <summary>
    ''' Each move routine sets the four navigation buttons from the new index and then redisplays,
    ''' leaving the other toolbar buttons as they are.
    ''' </summary>
    Private Sub _Mover_Registro_al_Inicio()
        mdiPrincipal.tbR_Inicial.Enabled = False
        mdiPrincipal.tbR_Anterior.Enabled = False
        mdiPrincipal.tbR_Siguiente.Enabled = True
        mdiPrincipal.tbR_Final.Enabled = True

        vId_Indice = 0
        _Mostrar_Mas_Datos()
    End Sub
    Private Sub _Mover_Registro_Anterior()
        mdiPrincipal.tbR_Inicial.Enabled = True
        mdiPrincipal.tbR_Anterior.Enabled = True
        mdiPrincipal.tbR_Siguiente.Enabled = True
        mdiPrincipal.tbR_Final.Enabled = True


        ' Only the first-row case disables First and Previous; for example, moving back from index
        ' 1 gives 0 and both turn off.
        vId_Indice = vId_Indice - 1
        If vId_Indice = 0 Then
            mdiPrincipal.tbR_Inicial.Enabled = False
            mdiPrincipal.tbR_Anterior.Enabled = False
        End If
        _Mostrar_Mas_Datos()
    End Sub
    Private Sub _Mover_Registro_Siguiente()
        mdiPrincipal.tbR_Inicial.Enabled = True
        mdiPrincipal.tbR_Anterior.Enabled = True
        mdiPrincipal.tbR_Siguiente.Enabled = True
        mdiPrincipal.tbR_Final.Enabled = True

        vId_Indice = vId_Indice + 1
        ' With 3 rows, moving from index 1 to 2 reaches Count - 1 = 2, so Next and Last turn off.
        If vId_Indice = vRs_Datos.Rows.Count - 1 Then
            mdiPrincipal.tbR_Siguiente.Enabled = False
            mdiPrincipal.tbR_Final.Enabled = False
        End If
        _Mostrar_Mas_Datos()
    End Sub
    Private Sub _Mover_Registro_al_Final()
        mdiPrincipal.tbR_Inicial.Enabled = True
        mdiPrincipal.tbR_Anterior.Enabled = True
        mdiPrincipal.tbR_Siguiente.Enabled = False
        mdiPrincipal.tbR_Final.Enabled = False

        ' Jumps to the last row; with 5 rows the index becomes 4.
        vId_Indice = vRs_Datos.Rows.Count - 1
        _Mostrar_Mas_Datos()
    End Sub
    ''' <summary>
    ''' Prepares a blank record. All toolbar buttons are disabled except Save and Close, the
    ''' subprogram buttons are hidden and the subprogram rows are cleared, because the new program
    ''' has no saved key to attach subprograms to yet.
    ''' </summary>
    Private Sub _Nuevo()
        'Preparar Formulario'
        vFormulario_Estatus = NorveLor.Controles.enumFormulario_Estatus.Agregando
        vControles._Configurar(vLista_Controles, NorveLor.Controles.enumFormulario_Estatus.Agregando, False, "Nueva Vision Estrategica PA")

        'Herramientas'
        vBarra_Herramientas._Aplicar_Enabled(mdiPrincipal.Barra_Acciones, False)
        mdiPrincipal.tbR_Guardar.Enabled = True

        mdiPrincipal.tbR_Cerrar.Enabled = True
        ' The gestión key and the user id are filled in by code, not typed: entry 0 of
        ' vLista_Controles saves Id_Gestion from txtId_Gestion, and entry 7 saves Modifico from
        ' the status bar, which is where tsModifico sits.
        txtId_Gestion.Text = _POA_VisionEstrategica_PA_Id_Gestion
        tsModifico.Text = _Usuario.Id_Usuario

        cmdSub_Agregar.Visible = False
        cmdSub_Eliminar.Visible = False
        cmdSub_Consultar.Visible = False

        vRs_Subprograma.Rows.Clear()

        'Preparar para usuario'
        txtId_Programa._Solo_Lectura = False
        txtId_Programa.Focus()

    End Sub
    ''' <summary>
    ''' Unlike _Nuevo, it leaves txtId_Programa's _Solo_Lectura as it is and puts focus on the
    ''' program name, so the row keeps the key that the update procedure receives.
    ''' </summary>
    Private Sub _Modificar()
        'Preparar Formulario'
        vFormulario_Estatus = NorveLor.Controles.enumFormulario_Estatus.Modificando
        vControles._Configurar(vLista_Controles, NorveLor.Controles.enumFormulario_Estatus.Modificando, False, "Modificar Vision Estrategica PA")

        'Herramientas'
        vBarra_Herramientas._Aplicar_Enabled(mdiPrincipal.Barra_Acciones, False)
        mdiPrincipal.tbR_Guardar.Enabled = True
        mdiPrincipal.tbR_Cerrar.Enabled = True
        tsModifico.Text = _Usuario.Id_Usuario

        txtPrograma.Focus()
    End Sub
    ''' <summary>
    ''' In reading state no procedure is chosen and nothing is saved. On success the data is
    ''' reloaded with the Buscar position, and _Cargar_Datos copies txtId_Programa into vId_Valor,
    ''' so the saved program is the row shown afterwards.
    ''' </summary>
    Private Sub _Guardar()
        Dim vProcedimiento As String = ""
        If vFormulario_Estatus = NorveLor.Controles.enumFormulario_Estatus.Agregando Then
            vProcedimiento = vProcedimiento_Guardar
        ElseIf vFormulario_Estatus = NorveLor.Controles.enumFormulario_Estatus.Modificando Then
            vProcedimiento = vProcedimiento_Modificar
        End If

        If vProcedimiento <> "" Then
            If vControles._Guardar_Datos(_Conexion, vProcedimiento, vLista_Controles) Then
                _Cargar_Datos(mdiPrincipal.enumEventos.Buscar)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Deletes the program shown, keyed by the current gestión and txtId_Programa. On success it
    ''' reloads with the Eliminar position, so the index stays put or steps back if it fell past the
    ''' end.
    ''' </summary>
    Private Sub _Eliminar()
        tsEstatus.Text = "Eliminar Vision Estrategica PA"
        If MsgBox("¿Desea eliminar esta  Vision Estrategica PA?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, Me.Text) = MsgBoxResult.Yes Then
            Dim vProcedimientos As New Procedimientos()
            Dim vParametros(1) As Procedimientos.strucParametros
            vParametros(0).Agregar_Parametros("@Id_Gestion", _POA_VisionEstrategica_PA_Id_Gestion)
            vParametros(1).Agregar_Parametros("@Id_Programa", txtId_Programa.Text)
            ' The procedure name is written as a literal here and matches vProcedimiento_Eliminar.
            vProcedimientos._Actualizar_Datos(_Conexion, "_Vision_Estrategica_PA_Eliminar", vParametros)

            If vProcedimientos._Exito = Procedimientos.enumExito._Error Then
                MsgBox(vProcedimientos._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
            Else
                _Cargar_Datos(mdiPrincipal.enumEventos.Eliminar)
                MsgBox(" Vision Estrategica PA eliminada", MsgBoxStyle.Information, Me.Text)
            End If

            vProcedimientos = Nothing
            vParametros = Nothing
        End If
        tsEstatus.Text = "Consultar"
    End Sub
    ''' <summary>
    ''' Prints or previews the current program with its subprograms as a subreport. The row filter
    ''' keeps only the shown program while the report is made and is then cleared, so navigation
    ''' sees every row again.
    ''' </summary>
    Private Sub _Imprimir_VistaPreliminar(ByVal _Enviar_A As Data_Table.enumImprimir)
        Dim vSubReportes(0) As Data_Table.struc_SubReportes
        vSubReportes(0).Agregar_Parametros(vRs_Subprograma, "rptVision_Estrategica_PA_Programas.rpt")
        ' Single quotes are doubled for the RowFilter expression; a key such as O'A becomes
        ' 'O''A'.
        vRs_Datos.DefaultView.RowFilter = "Id_Programa='" + Replace(txtId_Programa.Text, "'", "''") + "'"
        __Generar_Reporte(New rptVision_Estrategica_PA(), vRs_Datos, Me.Text,, _Enviar_A, ,,, , vSubReportes)
        vRs_Datos.DefaultView.RowFilter = ""
        vSubReportes = Nothing
    End Sub
    ''' <summary>
    ''' Opens a list report of all rows with five display columns through __Generar_Reporte, which
    ''' returns the chosen key. The form moves to that row only when the value is neither Nothing
    ''' nor empty, so cancelling the list leaves the current row as it was.
    ''' </summary>
    Private Sub _Buscar()


        'Estructura de Columnas a mostrar en la Busqueda'
        Dim vColumnas(4) As Data_Grid.struc_Estilo_Columna
        vColumnas(0).Agregar_Columna("Id_Programa", "Clave", True, DataGridViewAutoSizeColumnMode.None, 45, , DataGridViewContentAlignment.MiddleCenter)
        vColumnas(1).Agregar_Columna("Programa", "Programa", True, DataGridViewAutoSizeColumnMode.AllCells, 0, , DataGridViewContentAlignment.MiddleLeft)
        vColumnas(2).Agregar_Columna("Funcion", "Función", True, DataGridViewAutoSizeColumnMode.AllCells, 0, , DataGridViewContentAlignment.MiddleLeft)
        vColumnas(3).Agregar_Columna("Atributo", "Atributo", True, DataGridViewAutoSizeColumnMode.Fill, 0, , DataGridViewContentAlignment.MiddleLeft)
        vColumnas(4).Agregar_Columna("Objetivo_Gral", "Objetivo General", True, DataGridViewAutoSizeColumnMode.AllCells, 0, , DataGridViewContentAlignment.MiddleLeft)

        Dim vComponentes As New mdlFunciones.strucGenerar_Busqueda()
        ' Registers vId_Campo, the Id_Programa column, as the field whose value the search
        ' returns, with the column layout above.
        vComponentes._Agregar(vId_Campo, 0, True, True, True, True, vColumnas)

        'Asignar Estructura al Grid de Resultados con los Campos que desea Mostrar'
        'Crear y Rellenar Tabla de Resultados'
        vColumnas = Nothing

        Dim vValor_Encontrado As String
        vValor_Encontrado = mdlFunciones.__Generar_Reporte(New rptVision_Estrategica_PA_Lista(), vRs_Datos, Me.Text,, Data_Table.enumImprimir.Vista_Previa, vComponentes)

        'Ya que tenga las componentes, destruir el contenedor de la Forma'
        vComponentes = Nothing

        If Not IsNothing(vValor_Encontrado) Then
            vId_Valor = vValor_Encontrado
            If vId_Valor <> "" Then
                _Consultar(mdiPrincipal.enumEventos.Buscar)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets up the form once: menus for toolbar syncing, the control-to-column map, the first data
    ''' load and the subprogram grid columns. The control list is filled before _Cargar_Datos
    ''' because the load shows the first row through that list.
    ''' </summary>
    Private Sub _Configuracion_Inicial_Fomulario()
        Try
            'Inicializar el Contenedor de los Botones de la Barra Superior'
            ReDim vMenus(1)
            vMenus(0) = mdiPrincipal.mnuP_Archivo
            vMenus(1) = mdiPrincipal.mnuP_Edicion

            ' Agregar_Control is given the control, four further arguments (a caption and the
            ' column it maps to among them), and for the combo a display column as well.
            vLista_Controles(0).Agregar_Control(Me.txtId_Gestion, True, True, False, "Gestion", "Id_Gestion",,,)
            'Vision Estrategica del PA'
            vLista_Controles(1).Agregar_Control(Me.txtId_Programa, True, True, False, "Clave", "Id_Programa",,,)
            vLista_Controles(2).Agregar_Control(Me.txtPrograma, True, True, True, "Programa", "Programa",,,)
            vLista_Controles(3).Agregar_Control(Me.cboFunciones, True, True, True, "Función", "Id_Funcion", "Funcion",,)
            vLista_Controles(4).Agregar_Control(Me.txtAtributo, True, True, True, "Atributo", "Atributo",,,)
            vLista_Controles(5).Agregar_Control(Me.txtId_Objetivo_Gral, True, True, True, "Id_Objetivo_Gral", "Id_Objetivo_Gral",,,)
            vLista_Controles(6).Agregar_Control(Me.txtObjetivo_Gral, True, True, True, "Objetivo_Gral", "Objetivo_Gral",,,)
            vLista_Controles(7).Agregar_Control(Me.Barra_Estado_Local, True, True, False, "No. de Usuario", "Modifico",,,)

            'Llenado del grid'
            _Cargar_Datos(mdiPrincipal.enumEventos.R_Inicial)

            'Estructura de datos de los Controles a Mostrar'
            Dim vGrid As New NorveLor.Data_Grid()
            Dim vColumnas(3) As NorveLor.Data_Grid.struc_Estilo_Columna


            ' The grid layout depends on this exact string: equal to "2010-2014" gives four
            ' columns with Reto; any other value gives three, and ReDim shrinks the array to
            ' match.
            If _POA_VisionEstrategica_PA = "2010-2014" Then
                vColumnas(0).Agregar_Columna("Id_Subprograma", "Id.", True, DataGridViewAutoSizeColumnMode.AllCells, 0, , DataGridViewContentAlignment.MiddleCenter)
                vColumnas(1).Agregar_Columna("Subprograma", _POA_VisionEstrategica_PA_SubProgramas, True, DataGridViewAutoSizeColumnMode.None, 200, , DataGridViewContentAlignment.MiddleLeft)
                vColumnas(2).Agregar_Columna("Reto", "Reto", True, DataGridViewAutoSizeColumnMode.Fill, , , DataGridViewContentAlignment.MiddleLeft)
                vColumnas(3).Agregar_Columna("Objetivo_Especifico", "Objetivo Especifico", True, DataGridViewAutoSizeColumnMode.Fill, , , DataGridViewContentAlignment.MiddleLeft)

            Else
                ReDim vColumnas(2)
                vColumnas(0).Agregar_Columna("Id_Subprograma", "Id.", True, DataGridViewAutoSizeColumnMode.AllCells, 0, , DataGridViewContentAlignment.MiddleCenter)
                vColumnas(1).Agregar_Columna("Subprograma", _POA_VisionEstrategica_PA_SubProgramas, True, DataGridViewAutoSizeColumnMode.None, 200, , DataGridViewContentAlignment.MiddleLeft)
                vColumnas(2).Agregar_Columna("Objetivo_Especifico", "Objetivo Especifico", True, DataGridViewAutoSizeColumnMode.Fill, , , DataGridViewContentAlignment.MiddleLeft)
            End If
            'Aplicar las Columnas al Grid'
            vGrid._Aplicar_Estilo(Grid_Subprogramas, vColumnas)
            vColumnas = Nothing
            vGrid = Nothing

            ' Long texts in these columns wrap inside their cells instead of being cut off.
            Grid_Subprogramas.Columns("Subprograma").DefaultCellStyle.WrapMode = DataGridViewTriState.True
            Grid_Subprogramas.Columns("Reto").DefaultCellStyle.WrapMode = DataGridViewTriState.True
            Grid_Subprogramas.Columns("Objetivo_Especifico").DefaultCellStyle.WrapMode = DataGridViewTriState.True

        Catch ex As System.Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, Me.Text)
        End Try
    End Sub
    ''' <summary>
    ''' Puts the form in reading state and picks the row to show from _Posicion. With no rows only
    ''' New is enabled. With one row the navigation buttons stay disabled, since the Count &gt; 1
    ''' block is skipped.
    ''' </summary>
    Private Sub _Consultar(ByVal _Posicion As mdiPrincipal.enumEventos)

        'Habilitar Formulario'
        vFormulario_Estatus = NorveLor.Controles.enumFormulario_Estatus.Leyendo
        vControles._Configurar(vLista_Controles, NorveLor.Controles.enumFormulario_Estatus.Leyendo, False, "Consultar")

        'Herramientas'
        vBarra_Herramientas._Aplicar_Enabled(mdiPrincipal.Barra_Acciones, False)

        'Evaluar si se puede Navegar entre los Registros'
        If vRs_Datos.Rows.Count = 0 Then
            ' -1 marks no row; _Mostrar_Mas_Datos is still called below with this index.
            vId_Indice = -1
            mdiPrincipal.tbR_Nuevo.Enabled = True

            cmdSub_Agregar.Visible = False
            cmdSub_Eliminar.Visible = False

        Else
            cmdSub_Agregar.Visible = True
            cmdSub_Eliminar.Visible = True
            cmdSub_Consultar.Visible = True

            mdiPrincipal.tbR_Nuevo.Enabled = True
            mdiPrincipal.tbR_Modificar.Enabled = True
            mdiPrincipal.tbR_Eliminar.Enabled = True
            mdiPrincipal.tbR_Imprimir.Enabled = True
            mdiPrincipal.tbR_Vista_Previa.Enabled = True
            mdiPrincipal.tbR_Buscar.Enabled = True

            If _Posicion = mdiPrincipal.enumEventos.R_Inicial Then
                vId_Indice = 0
            ElseIf _Posicion = mdiPrincipal.enumEventos.R_Final Then
                vId_Indice = vRs_Datos.Rows.Count - 1
            ElseIf _Posicion = mdiPrincipal.enumEventos.Buscar Then
                ' Finds the row whose Id_Programa equals vId_Valor, used after a search and after
                ' a save.
                vId_Indice = vControles._Mover_Registro_xBusqueda(vRs_Datos, vId_Campo, vId_Valor)
            ElseIf _Posicion = mdiPrincipal.enumEventos.Eliminar Then
                ' After a delete the same index now points at the next row; if the last row was
                ' deleted, for example index 4 of what are now 4 rows, it steps back to 3.
                If vId_Indice > vRs_Datos.Rows.Count - 1 Then vId_Indice = vId_Indice - 1
            End If

            ' The three branches cover first, middle and last positions; an index outside 0 to
            ' Count - 1 matches none of them and leaves navigation disabled.
            If vRs_Datos.Rows.Count > 1 Then
                If vId_Indice = 0 Then
                    mdiPrincipal.tbR_Inicial.Enabled = False
                    mdiPrincipal.tbR_Anterior.Enabled = False
                    mdiPrincipal.tbR_Siguiente.Enabled = True
                    mdiPrincipal.tbR_Final.Enabled = True
                ElseIf vId_Indice > 0 And vId_Indice < vRs_Datos.Rows.Count - 1 Then
                    mdiPrincipal.tbR_Inicial.Enabled = True
                    mdiPrincipal.tbR_Anterior.Enabled = True
                    mdiPrincipal.tbR_Siguiente.Enabled = True
                    mdiPrincipal.tbR_Final.Enabled = True
                ElseIf vId_Indice = vRs_Datos.Rows.Count - 1 Then
                    mdiPrincipal.tbR_Inicial.Enabled = True
                    mdiPrincipal.tbR_Anterior.Enabled = True
                    mdiPrincipal.tbR_Siguiente.Enabled = False
                    mdiPrincipal.tbR_Final.Enabled = False
                End If
            End If
        End If

        _Mostrar_Mas_Datos()
        ' The count shown is the number of rows in vRs_Datos.
        tsNo_Registros.Text = vRs_Datos.Rows.Count & " registros"
    End Sub
    ''' <summary>
    ''' Reloads vRs_Datos for the current gestión and shows the row that _Evento selects.
    ''' txtId_Programa is copied to vId_Valor first, so the Buscar position finds the record that
    ''' was on screen.
    ''' </summary>
    Private Sub _Cargar_Datos(ByVal _Evento As mdiPrincipal.enumEventos)

        Dim vProcedimientos As New Procedimientos()

        'SP Consulta #1'
        vProcedimientos._Obtener_Datos(vRs_Datos, _Conexion, vProcedimiento_Consultar, "@Id_Gestion", _POA_VisionEstrategica_PA_Id_Gestion)
        ' On a failed query the form keeps its previous state and rows, and _Consultar is not
        ' called.
        If vProcedimientos._Exito = Procedimientos.enumExito._Error Then
            MsgBox(vProcedimientos._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
        Else
            vId_Valor = txtId_Programa.Text
            _Consultar(_Evento)
        End If

        vProcedimientos = Nothing
    End Sub
    ''' <summary>
    ''' Loads the subprograms of the program shown, keyed by gestión and the current txtId_Programa
    ''' text, and binds them to the grid. On failure the grid keeps its old rows.
    ''' </summary>
    Private Sub _Cargar_Subprograma()

        Dim vProcedimientos As New Procedimientos()

        'SP Consulta #1'
        Dim Params(1) As strucParametros
        Params(0).Agregar_Parametros("@Id_Gestion", _POA_VisionEstrategica_PA_Id_Gestion)
        Params(1).Agregar_Parametros("@Id_Programa", txtId_Programa.Text)
        vProcedimientos._Obtener_Datos(vRs_Subprograma, _Conexion, "_Vision_Estrategica_PA_Subprograma_Buscar_xIdPrograma", Params)
        If vProcedimientos._Exito = Procedimientos.enumExito._Error Then
            MsgBox(vProcedimientos._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
        Else
            Grid_Subprogramas.DataSource = vRs_Subprograma
        End If

        vProcedimientos = Nothing
        Params = Nothing
    End Sub
    ''' <summary>
    ''' Order matters: the controls are filled first so that txtId_Programa holds the key of the new
    ''' row before the subprogram query reads it.
    ''' </summary>
    Private Sub _Mostrar_Mas_Datos()
        vControles._Mostrar_Datos(vLista_Controles, vRs_Datos, vId_Indice)
        _Cargar_Subprograma()
    End Sub
    ''' <summary>
    ''' Opens the add dialog for a subprogram of the shown program. The "2010-2014" value picks the
    ''' dialog with the Reto field; otherwise the other dialog is used. The grid is reloaded only if
    ''' the dialog reports _Ok.
    ''' </summary>
    Private Sub cmdSub_Agregar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSub_Agregar.Click
        If _POA_VisionEstrategica_PA = "2010-2014" Then
            Dim _Frm_Vision_Estrategica_PA_Subprograma As New frmVision_Estrategica_PA_Subprograma()
            _Frm_Vision_Estrategica_PA_Subprograma.txtId_Programa.Text = txtId_Programa.Text
            _Frm_Vision_Estrategica_PA_Subprograma.lblPrograma.Text = txtId_Programa.Text + "-" + txtPrograma.Text
            _Frm_Vision_Estrategica_PA_Subprograma.lblPrograma.Tag = _Frm_Vision_Estrategica_PA_Subprograma.lblPrograma.Text

            ' The suggested subprogram key is the program key, a dot, and the grid row count plus
            ' one; program 3 with 2 rows gets 3.3.
            _Frm_Vision_Estrategica_PA_Subprograma.txtId_Subprograma.Text = txtId_Programa.Text & "." & (Grid_Subprogramas.Rows.Count + 1)
            'Agregar'
            _Frm_Vision_Estrategica_PA_Subprograma._Accion = frmVision_Estrategica_PA_Subprograma.enumAccion.Guardar

            _Frm_Vision_Estrategica_PA_Subprograma.ShowDialog()

            If _Frm_Vision_Estrategica_PA_Subprograma._Ok Then
                _Cargar_Subprograma()
            End If

            ' ShowDialog does not dispose the form, so it is disposed here after its _Ok result
            ' has been read.
            _Frm_Vision_Estrategica_PA_Subprograma.Close()
            _Frm_Vision_Estrategica_PA_Subprograma.Dispose()
            _Frm_Vision_Estrategica_PA_Subprograma = Nothing
        Else

            Dim _Frm_Vision_Estrategica_PA_Programas As New frmVision_Estrategica_PA_Programas()
            _Frm_Vision_Estrategica_PA_Programas.txtId_Programa.Text = txtId_Programa.Text
            _Frm_Vision_Estrategica_PA_Programas.lblDimension.Text = txtId_Programa.Text + "-" + txtPrograma.Text
            _Frm_Vision_Estrategica_PA_Programas.lblDimension.Tag = _Frm_Vision_Estrategica_PA_Programas.lblDimension.Text

            _Frm_Vision_Estrategica_PA_Programas.txtId_Subprograma.Text = txtId_Programa.Text & "." & (Grid_Subprogramas.Rows.Count + 1)
            'Agregar'
            _Frm_Vision_Estrategica_PA_Programas._Accion = frmVision_Estrategica_PA_Programas.enumAccion.Guardar

            _Frm_Vision_Estrategica_PA_Programas.ShowDialog()

            If _Frm_Vision_Estrategica_PA_Programas._Ok Then
                _Cargar_Subprograma()
            End If

            _Frm_Vision_Estrategica_PA_Programas.Close()
            _Frm_Vision_Estrategica_PA_Programas.Dispose()
            _Frm_Vision_Estrategica_PA_Programas = Nothing

        End If
    End Sub

    ''' <summary>
    ''' Opens the selected subprogram in view mode, copying its cells into the dialog. Nothing
    ''' happens when no grid row is current, and the grid is reloaded if the dialog reports _Ok.
    ''' </summary>
    Private Sub cmdSub_Consultar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSub_Consultar.Click
        If Not IsNothing(Grid_Subprogramas.CurrentRow) Then
            If _POA_VisionEstrategica_PA = "2010-2014" Then
                Dim _Frm_Vision_Estrategica_PA_Subprograma As New frmVision_Estrategica_PA_Subprograma()
                _Frm_Vision_Estrategica_PA_Subprograma.txtId_Programa.Text = txtId_Programa.Text
                _Frm_Vision_Estrategica_PA_Subprograma.lblPrograma.Text = txtId_Programa.Text + "-" + txtPrograma.Text
                _Frm_Vision_Estrategica_PA_Subprograma.lblPrograma.Tag = _Frm_Vision_Estrategica_PA_Subprograma.lblPrograma.Text

                'Consultar'
                _Frm_Vision_Estrategica_PA_Subprograma._Accion = frmVision_Estrategica_PA_Subprograma.enumAccion.Consultar
                ' Cell values are assigned straight to Text, so these columns have to be present
                ' in vRs_Subprograma under these names.
                _Frm_Vision_Estrategica_PA_Subprograma.txtId_Subprograma.Text = Grid_Subprogramas.CurrentRow.Cells.Item("Id_Subprograma").Value
                _Frm_Vision_Estrategica_PA_Subprograma.txtSubprograma.Text = Grid_Subprogramas.CurrentRow.Cells.Item("Subprograma").Value
                _Frm_Vision_Estrategica_PA_Subprograma.txtReto.Text = Grid_Subprogramas.CurrentRow.Cells.Item("Reto").Value
                _Frm_Vision_Estrategica_PA_Subprograma.txtObjetivo_Especifico.Text = Grid_Subprogramas.CurrentRow.Cells.Item("Objetivo_Especifico").Value

                _Frm_Vision_Estrategica_PA_Subprograma.ShowDialog()

                If _Frm_Vision_Estrategica_PA_Subprograma._Ok Then
                    _Cargar_Subprograma()
                End If

                _Frm_Vision_Estrategica_PA_Subprograma.Close()
                _Frm_Vision_Estrategica_PA_Subprograma.Dispose()
                _Frm_Vision_Estrategica_PA_Subprograma = Nothing
            Else
                Dim _Frm_Vision_Estrategica_PA_Programas As New frmVision_Estrategica_PA_Programas()
                _Frm_Vision_Estrategica_PA_Programas.txtId_Programa.Text = txtId_Programa.Text
                _Frm_Vision_Estrategica_PA_Programas.lblDimension.Text = txtId_Programa.Text + "-" + txtPrograma.Text
                _Frm_Vision_Estrategica_PA_Programas.lblDimension.Tag = _Frm_Vision_Estrategica_PA_Programas.lblDimension.Text

                'Consultar'
                _Frm_Vision_Estrategica_PA_Programas._Accion = frmVision_Estrategica_PA_Programas.enumAccion.Consultar
                ' This dialog has no Reto field, matching the three-column grid used when the
                ' value differs from "2010-2014".
                _Frm_Vision_Estrategica_PA_Programas.txtId_Subprograma.Text = Grid_Subprogramas.CurrentRow.Cells.Item("Id_Subprograma").Value
                _Frm_Vision_Estrategica_PA_Programas.txtSubprograma.Text = Grid_Subprogramas.CurrentRow.Cells.Item("Subprograma").Value
                _Frm_Vision_Estrategica_PA_Programas.txtObjetivo_Especifico.Text = Grid_Subprogramas.CurrentRow.Cells.Item("Objetivo_Especifico").Value

                _Frm_Vision_Estrategica_PA_Programas.ShowDialog()

                If _Frm_Vision_Estrategica_PA_Programas._Ok Then
                    _Cargar_Subprograma()
                End If

                _Frm_Vision_Estrategica_PA_Programas.Close()
                _Frm_Vision_Estrategica_PA_Programas.Dispose()
                _Frm_Vision_Estrategica_PA_Programas = Nothing
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same flow as view mode, but the dialog opens in Eliminar mode, so removing the subprogram
    ''' happens in the dialog and this form only refreshes the grid when _Ok is set.
    ''' </summary>
    Private Sub cmdSub_Eliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSub_Eliminar.Click
        If Not IsNothing(Grid_Subprogramas.CurrentRow) Then
            If _POA_VisionEstrategica_PA = "2010-2014" Then
                Dim _Frm_Vision_Estrategica_PA_Subprograma As New frmVision_Estrategica_PA_Subprograma()
                _Frm_Vision_Estrategica_PA_Subprograma.txtId_Programa.Text = txtId_Programa.Text
                _Frm_Vision_Estrategica_PA_Subprograma.lblPrograma.Text = txtId_Programa.Text + "-" + txtPrograma.Text
                _Frm_Vision_Estrategica_PA_Subprograma.lblPrograma.Tag = _Frm_Vision_Estrategica_PA_Subprograma.lblPrograma.Text

                'Eliminar'
                _Frm_Vision_Estrategica_PA_Subprograma._Accion = frmVision_Estrategica_PA_Subprograma.enumAccion.Eliminar
                _Frm_Vision_Estrategica_PA_Subprograma.txtId_Subprograma.Text = Grid_Subprogramas.CurrentRow.Cells.Item("Id_Subprograma").Value
                _Frm_Vision_Estrategica_PA_Subprograma.txtSubprograma.Text = Grid_Subprogramas.CurrentRow.Cells.Item("Subprograma").Value
                _Frm_Vision_Estrategica_PA_Subprograma.txtReto.Text = Grid_Subprogramas.CurrentRow.Cells.Item("Reto").Value
                _Frm_Vision_Estrategica_PA_Subprograma.txtObjetivo_Especifico.Text = Grid_Subprogramas.CurrentRow.Cells.Item("Objetivo_Especifico").Value

                _Frm_Vision_Estrategica_PA_Subprograma.ShowDialog()

                If _Frm_Vision_Estrategica_PA_Subprograma._Ok Then
                    _Cargar_Subprograma()
                End If

                _Frm_Vision_Estrategica_PA_Subprograma.Close()
                _Frm_Vision_Estrategica_PA_Subprograma.Dispose()
                _Frm_Vision_Estrategica_PA_Subprograma = Nothing
            Else
                Dim _Frm_Vision_Estrategica_PA_Programas As New frmVision_Estrategica_PA_Programas()
                _Frm_Vision_Estrategica_PA_Programas.txtId_Programa.Text = txtId_Programa.Text
                _Frm_Vision_Estrategica_PA_Programas.lblDimension.Text = txtId_Programa.Text + "-" + txtPrograma.Text
                _Frm_Vision_Estrategica_PA_Programas.lblDimension.Tag = _Frm_Vision_Estrategica_PA_Programas.lblDimension.Text

                'Eliminar'
                _Frm_Vision_Estrategica_PA_Programas._Accion = frmVision_Estrategica_PA_Programas.enumAccion.Eliminar
                _Frm_Vision_Estrategica_PA_Programas.txtId_Subprograma.Text = Grid_Subprogramas.CurrentRow.Cells.Item("Id_Subprograma").Value
                _Frm_Vision_Estrategica_PA_Programas.txtSubprograma.Text = Grid_Subprogramas.CurrentRow.Cells.Item("Subprograma").Value
                _Frm_Vision_Estrategica_PA_Programas.txtObjetivo_Especifico.Text = Grid_Subprogramas.CurrentRow.Cells.Item("Objetivo_Especifico").Value

                _Frm_Vision_Estrategica_PA_Programas.ShowDialog()

                If _Frm_Vision_Estrategica_PA_Programas._Ok Then
                    _Cargar_Subprograma()
                End If

                _Frm_Vision_Estrategica_PA_Programas.Close()
                _Frm_Vision_Estrategica_PA_Programas.Dispose()
                _Frm_Vision_Estrategica_PA_Programas = Nothing
            End If
        End If
    End Sub

    ''' <summary>
    ''' While adding, the general objective key follows the program key with ".1"; program 4 gives
    ''' 4.1. When modifying, the key is left as loaded.
    ''' </summary>
    Private Sub txtId_Programa_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtId_Programa.LostFocus
        If vFormulario_Estatus = NorveLor.Controles.enumFormulario_Estatus.Agregando Then
            txtId_Objetivo_Gral.Text = txtId_Programa.Text + ".1"
        End If
    End Sub
    ''' <summary>
    ''' A double-click on any cell acts like the view button, on the grid's current row.
    ''' </summary>
    Private Sub Grid_Subprogramas_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Grid_Subprogramas.CellDoubleClick
        cmdSub_Consultar_Click(sender, New EventArgs())
    End Sub
End Class
