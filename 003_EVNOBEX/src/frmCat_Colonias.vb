''' <summary>
''' Keeps a catalog of colonias (country, state, municipality, colony, postal code) through stored
''' procedures. It shows one row at a time from a DataTable loaded from the server and drives the
''' toolbar of the MDI parent. The parent calls _Administrador_Eventos with an event, and the
''' initial-configuration event must come first: it registers the seven bound controls and loads the
''' data that navigation, printing and search all read. Nuevo and Modificar put the form into an
''' editing state, while Guardar and Eliminar call a procedure, reload the whole table through
''' _Cargar_Datos and return to Consulta through _Consultar, which sets the current index and the
''' toolbar buttons. After each event the toolbar state is read back and mirrored onto the Archivo
''' and Edicion menus, and a separate button imports rows from an Excel range named Datos over OLE
''' DB.
''' </summary>
Public Class frmCat_Colonias

#Region "Declaracion de variables"
    ''' <summary>
    ''' Helper that configures the registered controls for a form state, shows a row of vRs_Datos in
    ''' them, and saves or deletes using their current values.
    ''' </summary>
    Private vControles As New NorveLor.Controles
    ''' <summary>
    ''' Seven entries, indices 0 to 6, filled in _Configuracion_Inicial_Fomulario. Each pairs a
    ''' control with a caption and the column it binds to, and the same array is passed for display,
    ''' save and delete.
    ''' </summary>
    Private vLista_Controles(6) As NorveLor.Controles.strucControles
    ''' <summary>
    ''' Current form state. FormClosing treats any value other than Consulta as having pending edits
    ''' and asks whether to save.
    ''' </summary>
    Private vFormulario_Estatus As NorveLor.Controles.enumFormulario_Estatus

    ''' <summary>
    ''' Filled on every _Cargar_Datos. vId_Indice indexes its Rows, and printing and search are both
    ''' given this same table.
    ''' </summary>
    Private vRs_Datos As DataTable              ' Almacena los datos traidos del servidor para poder editarlos.

    Private vBarra_Herramientas As New NorveLor.Barra_Herramientas
    ''' <summary>
    ''' Snapshot of the toolbar button states, taken after each event and at closing. Activated
    ''' reapplies it, so returning to this form restores the buttons it last recorded.
    ''' </summary>
    Private vBarra_Herramientas_Configuracion() As NorveLor.Barra_Herramientas.struc_Barra_Herramientas
    ''' <summary>
    ''' Menus kept in step with the toolbar. The array is sized in _Configuracion_Inicial_Fomulario,
    ''' so it is Nothing until that event runs.
    ''' </summary>
    Private vMenus() As ToolStripMenuItem

    ''' <summary>
    ''' Key column, used to locate a row after a search and passed as the key field of the search
    ''' definition.
    ''' </summary>
    Private vId_Campo As String = "Id_Colonia"
    ''' <summary>
    ''' Key of the row to show after a search or a save. _Cargar_Datos copies the current key
    ''' textbox into it before reloading.
    ''' </summary>
    Private vId_Valor As String
    ''' <summary>
    ''' Zero-based position of the shown row in vRs_Datos.Rows, set to -1 by _Consultar when the
    ''' table is empty.
    ''' </summary>
    Private vId_Indice As Integer = -1

    Private vParametros_Consulta() As NorveLor.Procedimientos.strucParametros = Nothing

    'Propiedades que almacenan los Procedimientos
    Private vProcedimiento_Consultar As String = "_Cat_Colonias"
    Private vProcedimiento_Buscar As String = "_Cat_Colonias_Buscar"
    Private vProcedimiento_Guardar As String = "_Cat_Colonias_Guardar"
    Private vProcedimiento_Modificar As String = "_Cat_Colonias_Modificar"
    Private vProcedimiento_Eliminar As String = "_Cat_Colonias_Eliminar"
    ''' <summary>
    ''' Returns the next key. It is called when a new capture starts and again in _Guardar just
    ''' before saving, so the key that is saved is the one current at save time.
    ''' </summary>
    Private vProcedimiento_Folio_Sig As String = "_Cat_Colonias_FolioSiguiente"

#End Region

#Region "Administrados de Ventana"
    ''' <summary>
    ''' Makes every record and navigation button of the parent toolbar visible. Which of them are
    ''' enabled is decided later by the event handlers and _Consultar.
    ''' </summary>
    Public Sub New()
        ' Llamada necesaria para el Diseñador
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        mdiPrincipal.tbR_Nuevo.Visible = True                   ' Nuevo
        mdiPrincipal.tbR_Modificar.Visible = True               ' Modificar
        mdiPrincipal.tbR_Guardar.Visible = True                 ' Guardar
        mdiPrincipal.tbR_Eliminar.Visible = True                ' Eliminar
        mdiPrincipal.tbR_Buscar.Visible = True                  ' Buscar
        mdiPrincipal.tbR_Imprimir.Visible = True                ' Imprimir
        mdiPrincipal.tbR_Vista_Previa.Visible = True            ' Vista Prelimiar
        mdiPrincipal.tbR_Cerrar.Visible = True                  ' Cerrar

        mdiPrincipal.tbR_Inicial.Visible = True                 ' R_Inicial
        mdiPrincipal.tbR_Anterior.Visible = True                ' R_Anterior
        mdiPrincipal.tbR_Siguiente.Visible = True               ' R_Siguiente
        mdiPrincipal.tbR_Final.Visible = True                   ' R_Final
    End Sub

    Private Sub frmFormulario_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' The toolbar belongs to the parent, so the saved snapshot is applied to it on activation
        ' and then mirrored onto the menus.
        vBarra_Herramientas._Aplicar_Estatus(mdiPrincipal.Barra_Acciones, vBarra_Herramientas_Configuracion)
        vBarra_Herramientas._Sincronizar_con_Menu(vBarra_Herramientas_Configuracion, vMenus)

    End Sub

    Private Sub frmFormulario_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Centres the form horizontally in the parent and places it 100 pixels above the vertical
        ' centre. Example: parent height 800 and form height 400 give Top = 200 - 100 = 100.
        Me.Top = (Me.MdiParent.Height - Me.Height) / 2 - 100
        Me.Left = (Me.MdiParent.Width - Me.Width) / 2

    End Sub
    Private Sub frmFormulario_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        ' Passes False for both visibility and enablement of the parent's action bar, through a
        ' helper that lives only for this call.
        Dim vNBarra_Herramienta As New NorveLor.Barra_Herramientas

        vNBarra_Herramienta._Aplicar_Visible_Enabled(mdiPrincipal.Barra_Acciones, False, False)
        vNBarra_Herramienta = Nothing

    End Sub

    Private Sub frmFormulario_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        Dim vResultado As MsgBoxResult

        ' Consulta has no pending edits, so closing goes ahead after the toolbar is cleared and
        ' that cleared state is stored and mirrored on the menus.
        If Me.vFormulario_Estatus = NorveLor.Controles.enumFormulario_Estatus.Consulta Then
            vBarra_Herramientas._Aplicar_Visible_Enabled(mdiPrincipal.Barra_Acciones, False, False)
            Me.vBarra_Herramientas_Configuracion = vBarra_Herramientas._Obtener_Estatus(mdiPrincipal.Barra_Acciones)
            vBarra_Herramientas._Sincronizar_con_Menu(vBarra_Herramientas_Configuracion, vMenus)
        Else
            ' Yes saves first, Cancel keeps the form open, and No discards the edits and closes.
            vResultado = MsgBox("¿Desea guardar los cambios efectuados...?", (vbQuestion + vbYesNoCancel + vbDefaultButton1))

            If vResultado = vbYes Then
                Call _Guardar()
                ' _Guardar reaches Consulta only through a successful save and reload
                ' (_Cargar_Datos then _Consultar). A failed save leaves the editing state, so
                ' closing is cancelled and the edits stay on screen.
                If Me.vFormulario_Estatus = NorveLor.Controles.enumFormulario_Estatus.Consulta Then
                    vBarra_Herramientas._Aplicar_Visible_Enabled(mdiPrincipal.Barra_Acciones, False, False)
                    Me.vBarra_Herramientas_Configuracion = vBarra_Herramientas._Obtener_Estatus(mdiPrincipal.Barra_Acciones)
                    vBarra_Herramientas._Sincronizar_con_Menu(vBarra_Herramientas_Configuracion, vMenus)
                Else
                    e.Cancel = True

                End If

            ElseIf vResultado = vbCancel Then
                e.Cancel = True

            ElseIf vResultado = vbNo Then
                vBarra_Herramientas._Aplicar_Visible_Enabled(mdiPrincipal.Barra_Acciones, False, False)
                Me.vBarra_Herramientas_Configuracion = vBarra_Herramientas._Obtener_Estatus(mdiPrincipal.Barra_Acciones)
                vBarra_Herramientas._Sincronizar_con_Menu(vBarra_Herramientas_Configuracion, vMenus)

            End If

        End If

    End Sub

    Private Sub frmFormulario_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        ' Enter moves focus as Tab would. The form only sees keys pressed in its child controls
        ' when KeyPreview is on.
        If e.KeyData = Keys.Enter Then
            SendKeys.Send("{TAB}")
        End If

    End Sub

    Private Sub frmFormulario_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp

        ' Escape closes through the normal path, so FormClosing still asks about saving when the
        ' form is editing.
        If e.KeyCode = Windows.Forms.Keys.Escape Then
            Me.Close()
        End If

    End Sub

    ''' <summary>
    ''' Entry point for the parent's toolbar and menu actions. Cerrar does not close the form: it
    ''' returns to Consulta at the current index, redisplaying that row from vRs_Datos, so unsaved
    ''' edits are dropped.
    ''' </summary>
    Public Sub _Administrador_Eventos(ByVal _Evento As mdiPrincipal.enumEventos)

        Select Case _Evento
            'Estos eventos se programan en todos los Formularios
            Case mdiPrincipal.enumEventos.aConfiguracion_Inicial
                _Configuracion_Inicial_Fomulario()
            Case mdiPrincipal.enumEventos.R_Inicial
                _Mover_Registro_al_Inicio()
            Case mdiPrincipal.enumEventos.R_Anterior
                _Mover_Registro_Anterior()
            Case mdiPrincipal.enumEventos.R_Siguiente
                _Mover_Registro_Siguiente()
            Case mdiPrincipal.enumEventos.R_Final
                _Mover_Registro_al_Final()

                'Estos eventos se programan según el tipo de formulario
            Case mdiPrincipal.enumEventos.Nuevo
                _Nuevo()
            Case mdiPrincipal.enumEventos.Modificar
                _Modificar()
            Case mdiPrincipal.enumEventos.Guardar
                _Guardar()
            Case mdiPrincipal.enumEventos.Eliminar
                _Eliminar()
            Case mdiPrincipal.enumEventos.Cerrar
                Call _Consultar(mdiPrincipal.enumEventos.Cerrar)
            Case mdiPrincipal.enumEventos.Vista_Prelimiar
                Call _Imprimir_VistaPreliminar(NorveLor.Data_Table.enumImprimir.Pantalla)
            Case mdiPrincipal.enumEventos.Imprimir
                Call _Imprimir_VistaPreliminar(NorveLor.Data_Table.enumImprimir.Imprimir)

                'Estos eventos se definen por la naturaleza del Formulario
            Case mdiPrincipal.enumEventos.Buscar
                _Buscar()

            ' Unknown events do nothing here but still reach the snapshot below.
            Case Else
        End Select

        ' Records whatever button state the event left and mirrors it on the menus, so Activated
        ' can restore it later.
        Me.vBarra_Herramientas_Configuracion = vBarra_Herramientas._Obtener_Estatus(mdiPrincipal.Barra_Acciones)
        vBarra_Herramientas._Sincronizar_con_Menu(vBarra_Herramientas_Configuracion, vMenus)

    End Sub

#End Region

#Region "Eventos del Sistema"

#Region "Mover_Registros"
    Private Sub _Mover_Registro_al_Inicio()

        mdiPrincipal.tbR_Inicial.Enabled = False
        mdiPrincipal.tbR_Anterior.Enabled = False
        mdiPrincipal.tbR_Siguiente.Enabled = True
        mdiPrincipal.tbR_Final.Enabled = True

        ' Row 0 has nothing before it, which is why Inicial and Anterior are disabled above.
        vId_Indice = 0
        vControles._Mostrar_Datos(vLista_Controles, vRs_Datos, vId_Indice)

    End Sub

    ''' <summary>
    ''' There is no bounds check here. The index stays at 0 or above only because Anterior is
    ''' disabled at row 0, both here and in _Consultar.
    ''' </summary>
    Private Sub _Mover_Registro_Anterior()

        mdiPrincipal.tbR_Inicial.Enabled = True
        mdiPrincipal.tbR_Anterior.Enabled = True
        mdiPrincipal.tbR_Siguiente.Enabled = True
        mdiPrincipal.tbR_Final.Enabled = True

        vId_Indice -= 1

        ' Example: moving from index 1 to 0 disables Inicial and Anterior again.
        If Me.vId_Indice = 0 Then
            mdiPrincipal.tbR_Inicial.Enabled = False
            mdiPrincipal.tbR_Anterior.Enabled = False
        End If

        vControles._Mostrar_Datos(vLista_Controles, vRs_Datos, vId_Indice)

    End Sub

    ''' <summary>
    ''' There is no bounds check here. The index stays below Rows.Count only because Siguiente is
    ''' disabled at the last row.
    ''' </summary>
    Private Sub _Mover_Registro_Siguiente()

        mdiPrincipal.tbR_Inicial.Enabled = True
        mdiPrincipal.tbR_Anterior.Enabled = True
        mdiPrincipal.tbR_Siguiente.Enabled = True
        mdiPrincipal.tbR_Final.Enabled = True

        vId_Indice += 1

        ' Example with 5 rows: moving from index 3 to 4 reaches Rows.Count - 1 and disables
        ' Siguiente and Final.
        If Me.vId_Indice = vRs_Datos.Rows.Count - 1 Then
            mdiPrincipal.tbR_Siguiente.Enabled = False
            mdiPrincipal.tbR_Final.Enabled = False
        End If

        vControles._Mostrar_Datos(vLista_Controles, vRs_Datos, vId_Indice)

    End Sub

    Private Sub _Mover_Registro_al_Final()

        mdiPrincipal.tbR_Inicial.Enabled = True
        mdiPrincipal.tbR_Anterior.Enabled = True
        mdiPrincipal.tbR_Siguiente.Enabled = False
        mdiPrincipal.tbR_Final.Enabled = False

        ' This is only reachable when Final is enabled, and _Consultar enables it only when there
        ' are at least two rows, so the index here is at least 1.
        vId_Indice = vRs_Datos.Rows.Count - 1
        vControles._Mostrar_Datos(vLista_Controles, vRs_Datos, vId_Indice)

    End Sub

#End Region

#Region "Eventos Basicos del Sistema"

    ''' <summary>
    ''' Puts the form into new capture: the controls are configured with the status text, the whole
    ''' toolbar is disabled, and only Guardar and Cerrar are enabled.
    ''' </summary>
    Private Sub _Nuevo()
        ' Subrutina en la cual se establecen las condiciones para un estado de ventana "Nueva"
        Me.vFormulario_Estatus = NorveLor.Controles.enumFormulario_Estatus.Nueva_Captura

        Me.vControles._Configurar(Me.vLista_Controles, NorveLor.Controles.enumFormulario_Estatus.Nueva_Captura, , "Nueva colonia")
        vBarra_Herramientas._Aplicar_Enabled(mdiPrincipal.Barra_Acciones, False)

        mdiPrincipal.tbR_Guardar.Enabled = True                     ' Guardar
        mdiPrincipal.tbR_Cerrar.Enabled = True                      ' Cerrar

        tsModifico.Text = _Usuario.Id_Usuario                       ' Desplegar la clave de usuario que accede por primera vez.

        Dim vProc As New NorveLor.Procedimientos
        ' Displays the next key. On a folio error the message is shown but the form still stays in
        ' new capture.
        txtId_Colonia.Text = vProc._Obtener_Folio_Siguiente(_Conexion, Me.vProcedimiento_Folio_Sig)
        If vProc._Exito = Procedimientos.enumExito._Error Then
            MsgBox(vProc._Mensaje_Error, vbExclamation, Me.Text)
        End If

        vProc = Nothing

        txtPais.Focus()

    End Sub

    ''' <summary>
    ''' Same toolbar handling as _Nuevo, but keeps the current key and makes no server call.
    ''' </summary>
    Private Sub _Modificar()
        ' Subutina en la cual se establecen las condiciones para un estado de ventana "Modificación"
        Me.vFormulario_Estatus = NorveLor.Controles.enumFormulario_Estatus.Modificar

        Me.vControles._Configurar(Me.vLista_Controles, NorveLor.Controles.enumFormulario_Estatus.Modificar, , "Modificar colonia")
        vBarra_Herramientas._Aplicar_Enabled(mdiPrincipal.Barra_Acciones, False)

        mdiPrincipal.tbR_Guardar.Enabled = True                     ' Guardar
        mdiPrincipal.tbR_Cerrar.Enabled = True                      ' Cerrar

        tsModifico.Text = _Usuario.Id_Usuario                       ' Desplegar la clave de usuario que accede por primera vez.

        Me.txtPais.Focus()

    End Sub

    ''' <summary>
    ''' Chooses the procedure from the form state. In Consulta the name stays empty, so nothing is
    ''' saved and the state does not change.
    ''' </summary>
    Private Sub _Guardar()

        Dim vProcedimiento As String = ""
        If Me.vFormulario_Estatus = NorveLor.Controles.enumFormulario_Estatus.Nueva_Captura Then
            Dim vProc As New NorveLor.Procedimientos
            ' The folio is fetched again here. If that fails, no procedure is chosen, nothing is
            ' saved, and the form stays in new capture.
            txtId_Colonia.Text = vProc._Obtener_Folio_Siguiente(_Conexion, Me.vProcedimiento_Folio_Sig)
            If vProc._Exito = Procedimientos.enumExito._Error Then
                MsgBox(vProc._Mensaje_Error, vbExclamation, Me.Text)
            Else
                vProcedimiento = Me.vProcedimiento_Guardar
            End If
            vProc = Nothing
        ElseIf Me.vFormulario_Estatus = NorveLor.Controles.enumFormulario_Estatus.Modificar Then
            vProcedimiento = Me.vProcedimiento_Modificar
        End If

        If vProcedimiento <> "" Then
            ' On success the table is reloaded with Buscar. _Cargar_Datos copies the key textbox
            ' into vId_Valor, so the row just saved is found and shown again.
            If vControles._Guardar_Datos(_Conexion, vProcedimiento, Me.vLista_Controles) = True Then
                _Cargar_Datos(mdiPrincipal.enumEventos.Buscar)
            End If

        End If
    End Sub

    Private Sub _Eliminar()

        ' The status text is shown during the confirmation and reset to Consultar afterwards,
        ' whether or not the row was deleted.
        Me.tsEstatus.Text = "Eliminar colonia"

        If MsgBox("¿Desea eliminar este registro?", (vbQuestion + vbYesNo), Me.Text) = vbYes Then
            If vControles._Eliminar_Datos(_Conexion, Me.vProcedimiento_Eliminar, Me.vLista_Controles) = True Then
                ' The reload with Eliminar keeps the old index and steps it back only if it now
                ' falls past the end. Example: 5 rows at index 4, after deletion 4 rows, and 4 > 3
                ' gives index 3.
                _Cargar_Datos(mdiPrincipal.enumEventos.Eliminar)
                MsgBox("Registro eliminado", vbInformation, Me.Text)
            End If
        End If
        Me.tsEstatus.Text = "Consultar"

    End Sub

    Private Sub _Imprimir_VistaPreliminar(ByVal _Enviar_A As NorveLor.Data_Table.enumImprimir)

        'Filtro para buscar y cargar un subconjunto de datos que serán los impresos
        Me.vRs_Datos.DefaultView.RowFilter = "Id_Colonia='" & txtId_Colonia.Text.Replace("'", "''") & "'"

        Call __Generar_Reporte(New rptCat_Colonias, vRs_Datos, Me.Text, "", _Enviar_A)

        ' Resets the filter to empty so the view again covers every row.
        Me.vRs_Datos.DefaultView.RowFilter = ""

    End Sub

    ''' <summary>
    ''' Defines five visible grid columns and passes them with the key field to __Generar_Reporte.
    ''' When given a search definition, it returns the chosen key as a string.
    ''' </summary>
    Private Sub _Buscar()
        Dim vColumnas(4) As NorveLor.Data_Grid.struc_Estilo_Columna    ' Definicion de las columnas del Grid       

        'Definicion de las columnas del grid a desplegar en la busqueda
        vColumnas(0).Agregar_Columna("Pais", "Pais", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleLeft)
        vColumnas(1).Agregar_Columna("Estado", "Estado", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleLeft)
        vColumnas(2).Agregar_Columna("Municipio", "Municipio", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleLeft)
        vColumnas(3).Agregar_Columna("Colonia", "Colonia", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleLeft)
        vColumnas(4).Agregar_Columna("CP", "Código Postal", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleLeft)

        Dim _Obj_Busqueda = New mdlFunciones.strucGenerar_Busqueda
        'Asignacion de la estructura de busqueda
        _Obj_Busqueda._Agregar(vId_Campo, 3, True, True, True, True, vColumnas)
        ' The column definitions have already been handed to _Obj_Busqueda, so only this local
        ' reference is cleared.
        vColumnas = Nothing

        Dim vBuscar_A As String = __Generar_Reporte(New rptCat_Colonias, Me.vRs_Datos, Me.Text, "", NorveLor.Data_Table.enumImprimir.Pantalla, _Obj_Busqueda)
        _Obj_Busqueda = Nothing

        ' Both Nothing and an empty key leave the current row and state as they were.
        If IsNothing(vBuscar_A) = False Then
            Me.vId_Valor = vBuscar_A

            If Me.vId_Valor <> "" Then
                _Consultar(mdiPrincipal.enumEventos.Buscar)
            End If

        End If

    End Sub
#End Region

    ''' <summary>
    ''' Order matters here: the controls must be registered before _Cargar_Datos, because _Consultar
    ''' shows the row through vLista_Controles. An exception is reported in a message box and the
    ''' form stays open.
    ''' </summary>
    Private Sub _Configuracion_Inicial_Fomulario()
        ' Subrutina en la cual se establece la configuración con la cual iniciara la interfaz de usuario
        Try
            ' ReDim vMenus(1) makes two slots, one for each menu kept in step with the toolbar.
            ReDim vMenus(1)
            vMenus(0) = mdiPrincipal.mnuP_Archivo
            vMenus(1) = mdiPrincipal.mnuP_Edicion

            Me.vLista_Controles(0).Agregar_Control(Me.txtId_Colonia, True, True, False, "Clave", "Id_Colonia")
            Me.vLista_Controles(1).Agregar_Control(Me.txtPais, True, True, True, "Pais", "Pais")
            Me.vLista_Controles(2).Agregar_Control(Me.txtEstado, True, True, True, "Estado", "Estado")
            Me.vLista_Controles(3).Agregar_Control(Me.txtMunicipio, True, True, True, "Municipio", "Municipio")
            Me.vLista_Controles(4).Agregar_Control(Me.txtColonia, True, True, True, "Colonia", "Colonia")
            Me.vLista_Controles(5).Agregar_Control(Me.txtCP, True, True, True, "Código Postal", "CP")
            ' The seventh entry binds the status bar to the Modifico column.
            Me.vLista_Controles(6).Agregar_Control(Me.Barra_Estado_Local, True, True, False, "No. de Usuario", "Modifico")
            ' The first load shows the first row, through the R_Inicial position in _Consultar.
            _Cargar_Datos(mdiPrincipal.enumEventos.R_Inicial)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, Me.Text)
        End Try

    End Sub

    ''' <summary>
    ''' Returns to Consulta. The whole toolbar is disabled first, then buttons are re-enabled from
    ''' the row count and the position event, which also decides vId_Indice.
    ''' </summary>
    Private Sub _Consultar(ByVal _Posicion As mdiPrincipal.enumEventos)

        Me.vFormulario_Estatus = NorveLor.Controles.enumFormulario_Estatus.Consulta

        Me.vControles._Configurar(Me.vLista_Controles, NorveLor.Controles.enumFormulario_Estatus.Consulta, , "Consultar")
        vBarra_Herramientas._Aplicar_Enabled(mdiPrincipal.Barra_Acciones, False)

        ' Asigna a la variable vId_Indice el valor de la posicion del ultimo
        If vRs_Datos.Rows.Count = 0 Then
            vId_Indice = -1
            mdiPrincipal.tbR_Nuevo.Enabled = True                   ' Nuevo
        Else
            mdiPrincipal.tbR_Nuevo.Enabled = True                   ' Nuevo
            mdiPrincipal.tbR_Modificar.Enabled = True               ' Modificar
            mdiPrincipal.tbR_Eliminar.Enabled = True                ' Eliminar
            mdiPrincipal.tbR_Imprimir.Enabled = True                ' Imprimir
            mdiPrincipal.tbR_Vista_Previa.Enabled = True            ' Vista Prelimiar
            mdiPrincipal.tbR_Buscar.Enabled = True                  ' Buscar

            If _Posicion = mdiPrincipal.enumEventos.R_Inicial Then
                Me.vId_Indice = 0
            ElseIf _Posicion = mdiPrincipal.enumEventos.R_Final Then
                Me.vId_Indice = vRs_Datos.Rows.Count - 1
            ElseIf _Posicion = mdiPrincipal.enumEventos.Buscar Then
                ' Finds the row whose vId_Campo column equals vId_Valor, after a search or a save.
                Me.vId_Indice = vControles._Mover_Registro_xBusqueda(vRs_Datos, Me.vId_Campo, Me.vId_Valor)
            ElseIf _Posicion = mdiPrincipal.enumEventos.Eliminar Then
                ' Other events, Cerrar among them, keep the index as it was. Only a deletion of
                ' the last row moves it back by one.
                If vId_Indice > vRs_Datos.Rows.Count - 1 Then
                    vId_Indice -= 1
                End If
            End If

            ' With a single row the index is 0 and all navigation buttons stay disabled.
            If vRs_Datos.Rows.Count > 1 Then
                If Me.vId_Indice = 0 Then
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

        ' Shows the row at vId_Indice in the registered controls. This also runs on the empty
        ' path, where the index is -1.
        vControles._Mostrar_Datos(vLista_Controles, vRs_Datos, vId_Indice)

        ' Example: a table of 12 rows shows "12 registros".
        Me.tsNo_Registros.Text = vRs_Datos.Rows.Count & " registros"

    End Sub

    ''' <summary>
    ''' Fills vRs_Datos from the consult procedure, then moves to Consulta. On an error only a
    ''' message is shown, so the state, index and toolbar stay as they were.
    ''' </summary>
    Private Sub _Cargar_Datos(ByVal _Evento As mdiPrincipal.enumEventos)

        Dim vProcedimiento As New NorveLor.Procedimientos
        vProcedimiento._Obtener_Datos(vRs_Datos, _Conexion, Me.vProcedimiento_Consultar)
        If vProcedimiento._Exito = Procedimientos.enumExito._Error Then
            MsgBox(vProcedimiento._Mensaje_Error, vbInformation, Me.Text)
        Else
            ' The key is captured before _Consultar, so a Buscar position can find the same row in
            ' the reloaded table.
            Me.vId_Valor = txtId_Colonia.Text
            _Consultar(_Evento)
        End If
        vProcedimiento = Nothing

    End Sub
#End Region

    ''' <summary>
    ''' Imports colonias from an Excel workbook. The dialog leaves FileName empty when cancelled,
    ''' and then only the dialog is disposed.
    ''' </summary>
    Private Sub cmdImportar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImportar.Click
        Dim vOpenFileDialog As OpenFileDialog
        vOpenFileDialog = New OpenFileDialog
        vOpenFileDialog.Title = "Importar Colonias"
        vOpenFileDialog.CheckFileExists = True
        vOpenFileDialog.CheckPathExists = True
        vOpenFileDialog.Filter = "Archivos de Excel (*.xls)|*.xls|Todos los archivos (*.*)|*.*"
        vOpenFileDialog.FilterIndex = 1
        vOpenFileDialog.FileName = ""
        vOpenFileDialog.ShowDialog()

        Dim Arch_Origen As String
        Arch_Origen = vOpenFileDialog.FileName
        If Arch_Origen <> "" Then
            Dim vMensajes As New frmMensajes
            Dim vConexion As System.Data.OleDb.OleDbConnection = Nothing
            Dim vComando As System.Data.OleDb.OleDbCommand = Nothing
            Try
                vMensajes.cmdCancelar.Visible = True
                vMensajes._Deshabilitar = True
                vMensajes.lblMensaje.Text = "Importando Colonias"
                vMensajes.Show()
                System.Windows.Forms.Application.DoEvents()

                vConexion = New System.Data.OleDb.OleDbConnection
                vComando = New System.Data.OleDb.OleDbCommand
                ' The Jet 4.0 provider with Excel 8.0 reads .xls workbooks. With its default
                ' header setting, the first row of the range supplies the column names read below.
                vConexion.ConnectionString = "Data Source=" & Arch_Origen & "; Provider=Microsoft.Jet.OLEDB.4.0; Extended Properties=Excel 8.0;"
                vConexion.Open()

                ' Open throws when it fails, so a bad file normally reaches the Catch rather than
                ' this Else.
                If vConexion.State = ConnectionState.Open Then
                    vComando.CommandText = "Select * FROM Datos"
                    vComando.Connection = vConexion
                    Dim vDatosExcel As OleDb.OleDbDataReader = vComando.ExecuteReader

                    Dim vColonias As Integer = 0
                    Dim vParametros(0) As NorveLor.Procedimientos.strucParametros
                    Dim vProcedimiento As New NorveLor.Procedimientos
                    ' Optional bulk delete before the import. An error is reported, but the rows
                    ' are still imported.
                    If MsgBox("¿Desea eliminar la Colonias actuales de la Base de Datos?", vbQuestion + vbYesNo, Me.Text) = vbYes Then
                        vProcedimiento._Actualizar_Datos(_Conexion, "_Cat_Colonias_Eliminar_Todo")
                        If vProcedimiento._Exito = Procedimientos.enumExito._Error Then
                            MsgBox(vProcedimiento._Mensaje_Error, vbCritical, Me.Text)
                        End If
                    End If

                    While vDatosExcel.Read
                        vColonias += 1

                        ' The label shows the municipality of the current row and the running
                        ' count.
                        vMensajes.lblMensaje.Text = "Importando Información.. " & vbCrLf & _
                                                    "Municipio: " & vDatosExcel("Municipio") & vbCrLf & _
                                                    "Profesores importados: " & vColonias

                        ' vColonias counts rows read, and the cancel check comes before the save.
                        ' Example: cancelling while the 10th row is shown saves 9 rows and reports
                        ' 10.
                        If vMensajes._Cancelar = True Then
                            Exit While
                        End If
                        ' DoEvents lets clicks on the cancel button of frmMensajes be processed
                        ' between rows.
                        System.Windows.Forms.Application.DoEvents()

                        ' ReDim without Preserve gives seven fresh parameter entries for each row.
                        ReDim vParametros(6)
                        ' Each row asks the server for its own next folio, so the import makes one
                        ' folio call per row.
                        vParametros(0).Agregar_Parametros("@Id_Colonia", vProcedimiento._Obtener_Folio_Siguiente(_Conexion, vProcedimiento_Folio_Sig))
                        ' Lowercase accented vowels are replaced by plain ones before uppercasing.
                        ' Example: "Nuevo León" becomes "NUEVO LEON". Already uppercase accented
                        ' vowels keep their accent.
                        vParametros(1).Agregar_Parametros("@Pais", "" & vDatosExcel("Pais").ToString.Replace("á", "a").Replace("é", "e").Replace("í", "i").Replace("ó", "o").Replace("ú", "u").ToUpper)
                        vParametros(2).Agregar_Parametros("@Estado", "" & vDatosExcel("Estado").ToString.Replace("á", "a").Replace("é", "e").Replace("í", "i").Replace("ó", "o").Replace("ú", "u").ToUpper)
                        vParametros(3).Agregar_Parametros("@Municipio", "" & vDatosExcel("Municipio").ToString.Replace("á", "a").Replace("é", "e").Replace("í", "i").Replace("ó", "o").Replace("ú", "u").ToUpper)
                        vParametros(4).Agregar_Parametros("@Colonia", "" & vDatosExcel("Colonia").ToString.Replace("á", "a").Replace("é", "e").Replace("í", "i").Replace("ó", "o").Replace("ú", "u").ToUpper)
                        ' The postal code is taken as read, without accent replacement or
                        ' uppercasing.
                        vParametros(5).Agregar_Parametros("@CP", "" & vDatosExcel("CP"))
                        vParametros(6).Agregar_Parametros("@Modifico", _Usuario.Id_Usuario)

                        ' A row whose folio lookup or save fails is not counted as imported.
                        If vProcedimiento._Exito <> Procedimientos.enumExito._Error Then
                            vProcedimiento._Actualizar_Datos(_Conexion, "_Cat_Colonias_Guardar", vParametros)
                        End If
                        If vProcedimiento._Exito = Procedimientos.enumExito._Error Then
                            vColonias -= 1
                        End If
                    End While
                    ' Close runs FormClosing, which prompts to save if the form was in an editing
                    ' state when the import started.
                    MsgBox("Colonias Importadas = " & vColonias & vbCrLf & vbCrLf & "Vuelva a abrir el Módulo de Colonias", vbInformation, Me.Text)
                    Me.Close()
                Else
                    MsgBox("Error al abrir el Archivo de Excel" & vbCrLf & vbCrLf & _
                           "1.- Verifique que el archivo de Excel tenga las columnas requeridas: " & vbCrLf & _
                           "Pais, Estado, Municipio,Colonia, CP" & vbCrLf & vbCrLf & _
                           "2.- Seleccionar el encabezado, los datos a Importar y Definir un Nombre para los datos a Importar" & vbCrLf & _
                           "      En el Menu de Excel dar click en : 'Insertar' -> 'Nombre' -> 'Definir'" & vbCrLf & _
                           "      Teclear la palabra: Datos y dar click en el botón 'Aceptar'. Guardar el Documento y cerrar Excel", vbInformation, Me.Text)
                End If
                ' This cleanup runs on the normal path. When an exception occurs, the Catch
                ' closes the message window, the command and the connection.
                vMensajes.Close()
                vMensajes.Dispose()
                vMensajes = Nothing

                vComando.Dispose()
                vComando = Nothing

                vConexion.Dispose()
                vConexion = Nothing

                MsgBox("Importación finalizada", vbInformation, Me.Text)
            Catch ex As Exception
                MsgBox("Error al abrir el Archivo de Excel" & vbCrLf & vbCrLf & _
                       "1.- Verifique que el archivo de Excel tenga las columnas requeridas: " & vbCrLf & _
                       "Pais, Estado, Municipio,Colonia, CP" & vbCrLf & vbCrLf & _
                       "2.- Seleccionar el encabezado, los datos a Importar y Definir un Nombre para los datos a Importar" & vbCrLf & _
                       "      En el Menu de Excel dar click en : 'Insertar' -> 'Nombre' -> 'Definir'" & vbCrLf & _
                       "      Teclear la palabra: Datos y dar click en el botón 'Aceptar'. Guardar el Documento y cerrar Excel", vbInformation, Me.Text)

                If IsNothing(vMensajes) = False Then
                    vMensajes.Close()
                    vMensajes.Dispose()
                    vMensajes = Nothing
                End If
                ' The message window is closed only if it still exists. The command and the
                ' connection are disposed if they were created before the failure.
                If IsNothing(vComando) = False Then vComando.Dispose()
                If IsNothing(vConexion) = False Then vConexion.Dispose()
            End Try
        End If
        ' The dialog is disposed whether or not a file was chosen and whether or not the import
        ' failed.
        vOpenFileDialog.Dispose()
        vOpenFileDialog = Nothing
    End Sub

    Private Sub txtEstado_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtEstado.TextChanged
        ' (It set txtPais to Chr of the state's name, which throws for every state typed or shown.)
    End Sub

End Class
