' MDI child form for browsing and editing attribute records of the strategic vision plan, with two
' grids of Objetivos and Retos tied to the attribute on screen. The main window sends toolbar
' actions to _Administrador_Eventos, which calls the matching navigation, edit, print or search
' routine. Those routines share the loaded table vRs_Datos, the row pointer vId_Indice and the
' state vFormulario_Estatus. _Cargar_Datos reloads the table and calls _Consultar, which fixes the
' row pointer and the button states. _Mostrar_Mas_Datos then fills the controls and reloads both
' child grids for the current Id_Atributo.
Imports NorveLor
Public Class frmVision_Estrategica_PDI
    Dim vControles As New Controles
    ''' <summary>
    ''' Four entries, indexes 0 to 3, filled in _Configuracion_Inicial_Fomulario; every save,
    ''' delete, configure and display call passes this same list.
    ''' </summary>
    Dim vLista_Controles(3) As Controles.strucControles

    ''' <summary>
    ''' Only Nuevo and Modificar count as pending edits; FormClosing asks to save unless the state
    ''' is Consultar.
    ''' </summary>
    Dim vFormulario_Estatus As Controles.enumFormulario_Estatus      'Nuevo o Modificar

    ''' <summary>
    ''' Main attribute rows; vId_Indice points into this table's Rows.
    ''' </summary>
    Dim vRs_Datos As DataTable
    ''' <summary>
    ''' Child tables reloaded for each displayed attribute and bound straight to their grids.
    ''' </summary>
    Dim vRs_Objetivos As DataTable
    Dim vRs_Retos As DataTable

    Dim vBarra_Herramientas As New Barra_Herramientas
    Dim vBarra_Herramientas_Configuracion() As Barra_Herramientas.struc_Barra_Herramientas
    Dim vMenus() As ToolStripMenuItem

    'Implementación de los indices de búsqueda
    Dim vId_Campo As String = ("Num_Atributo")
    ''' <summary>
    ''' Num_Atributo value to look up when _Consultar runs with the Buscar position.
    ''' </summary>
    Dim vId_Valor As String
    ''' <summary>
    ''' Row pointer into vRs_Datos; -1 means the table is empty and no record is shown.
    ''' </summary>
    Dim vId_Indice As Integer = -1
    Dim vParametros_Consulta As Procedimientos.strucParametros() = Nothing
    Private vProcedimiento_Consultar As String = ("_Vision_Estrategica_PDI")
    Private vProcedimiento_Buscar As String = ("_Vision_Estrategica_PDI_Buscar")
    Private vProcedimiento_Guardar As String = ("_Vision_Estrategica_PDI_Guardar")
    Private vProcedimiento_Modificar As String = ("_Vision_Estrategica_PDI_Modificar")
    Private vProcedimiento_Eliminar As String = ("_Vision_Estrategica_PDI_Eliminar")


    Public Sub New()
        ' Llamada necesaria para el diseñador.
        InitializeComponent()
        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().

        'Indica los botones que se verán en la barra de herramientas
        mdiPrincipal.tbR_Nuevo.Visible = True
        ' Every record and navigation button is made visible for this form; the Enabled state is
        ' set later by each action.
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

        '+++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
        'Dando el título al formulario
        Me.Text = Me.Text + " " + _POA_VisionEstrategica_PDI
    End Sub

    ''' <summary>
    ''' Restores this form's own toolbar state and menu sync whenever it becomes active, since other
    ''' MDI children share the same toolbar.
    ''' </summary>
    Private Sub frmFormulario_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        'activar los botones para este formulario
        vBarra_Herramientas._Aplicar_Estatus(mdiPrincipal.Barra_Acciones, vBarra_Herramientas_Configuracion)

        vBarra_Herramientas._Sincronizar_con_Menu(vBarra_Herramientas_Configuracion, vMenus)
    End Sub

    Private Sub frmFormulario_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Centers the form in the MDI parent and raises it 100 pixels; e.g. parent 800 high and
        ' form 400 high gives Top = (800-400)/2-100 = 100.
        Me.Top = CInt((MdiParent.Height - Me.Height) / 2 - 100)
        Me.Left = CInt((MdiParent.Width - Me.Width) / 2)
    End Sub

    Private Sub frmFormulario_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Dim vBarra_Herramientas As New Barra_Herramientas
        ' A local instance shadows the field here; both flags are passed as False for the shared
        ' action bar once this form is gone.
        vBarra_Herramientas._Aplicar_Visible_Enabled(mdiPrincipal.Barra_Acciones, False, False)
        vBarra_Herramientas = Nothing
    End Sub

    ''' <summary>
    ''' In Consultar the form closes directly after the toolbar is reset; during an edit the user
    ''' chooses between Yes, No and Cancel.
    ''' </summary>
    Private Sub frmFormulario_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim Opcion As MsgBoxResult
        If vFormulario_Estatus = Controles.enumFormulario_Estatus.Consultar Then
            vBarra_Herramientas._Aplicar_Visible_Enabled(mdiPrincipal.Barra_Acciones, False, False)
            Me.vBarra_Herramientas_Configuracion = vBarra_Herramientas._Obtener_Estatus(mdiPrincipal.Barra_Acciones)
            vBarra_Herramientas._Sincronizar_con_Menu(vBarra_Herramientas_Configuracion, vMenus)
        Else
            Opcion = MsgBox("¿Desea guardar los cambios efectuados...?", vbQuestion + vbYesNoCancel)
            If Opcion = vbYes Then
                Me._Guardar()
                ' _Guardar only returns the state to Consultar when the save worked and
                ' _Cargar_Datos reached _Consultar; otherwise closing is cancelled so the edits
                ' stay on screen.
                If vFormulario_Estatus = Controles.enumFormulario_Estatus.Consultar Then
                    vBarra_Herramientas._Aplicar_Visible_Enabled(mdiPrincipal.Barra_Acciones, False, False)
                    Me.vBarra_Herramientas_Configuracion = vBarra_Herramientas._Obtener_Estatus(mdiPrincipal.Barra_Acciones)
                    vBarra_Herramientas._Sincronizar_con_Menu(vBarra_Herramientas_Configuracion, vMenus)
                Else
                    e.Cancel = True
                End If
            ElseIf Opcion = vbCancel Then
                e.Cancel = True
            ElseIf Opcion = vbNo Then
                vBarra_Herramientas._Aplicar_Visible_Enabled(mdiPrincipal.Barra_Acciones, False, False)
                Me.vBarra_Herramientas_Configuracion = vBarra_Herramientas._Obtener_Estatus(mdiPrincipal.Barra_Acciones)
                vBarra_Herramientas._Sincronizar_con_Menu(vBarra_Herramientas_Configuracion, vMenus)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Enter moves focus to the next control by sending a TAB keystroke.
    ''' </summary>
    Private Sub frmFormulario_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyData = Keys.Enter Then
            SendKeys.Send("{TAB}")
        End If
    End Sub

    Private Sub frmFormulario_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        ' Escape closes the form, which still goes through the save prompt in FormClosing.
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Single entry point for main-window actions. After any action it captures the current toolbar
    ''' state into vBarra_Herramientas_Configuracion, so the Activated handler can restore it later.
    ''' </summary>
    Sub _Administrador_Eventos(ByVal _Evento As mdiPrincipal.enumEventos)
        Select Case _Evento
            Case mdiPrincipal.enumEventos.aConfiguracion_Inicial
                Me._Configuracion_Inicial_Fomulario()
            Case mdiPrincipal.enumEventos.R_Inicial
                Me._Mover_Registro_al_Inicio()
            Case mdiPrincipal.enumEventos.R_Anterior
                Me._Mover_Registro_Anterior()
            Case mdiPrincipal.enumEventos.R_Siguiente
                Me._Mover_Registro_Siguiente()
            Case mdiPrincipal.enumEventos.R_Final
                Me._Mover_Registro_al_Final()
            Case mdiPrincipal.enumEventos.Nuevo
                Me._Nuevo()
            Case mdiPrincipal.enumEventos.Modificar
                Me._Modificar()
            Case mdiPrincipal.enumEventos.Guardar
                Me._Guardar()
            Case mdiPrincipal.enumEventos.Eliminar
                Me._Eliminar()
            Case mdiPrincipal.enumEventos.Cerrar
                ' Cerrar does not close the form; it drops any edit and goes back to viewing,
                ' keeping the current vId_Indice.
                _Consultar(mdiPrincipal.enumEventos.Cerrar)
            Case mdiPrincipal.enumEventos.Vista_Prelimiar
                Me._Imprimir_VistaPreliminar(Data_Table.enumImprimir.Pantalla)
            Case mdiPrincipal.enumEventos.Imprimir
                Me._Imprimir_VistaPreliminar(Data_Table.enumImprimir.Impresora)
            Case mdiPrincipal.enumEventos.Buscar
                Me._Buscar()
        End Select

        ' Runs for every event, including ones no Case matches, so the saved configuration always
        ' reflects the latest button states.
        Me.vBarra_Herramientas_Configuracion = vBarra_Herramientas._Obtener_Estatus(mdiPrincipal.Barra_Acciones)
        vBarra_Herramientas._Sincronizar_con_Menu(vBarra_Herramientas_Configuracion, vMenus)
    End Sub

    ''' <summary>
    ''' Each move routine sets the four navigation buttons for its new position and then redraws;
    ''' the buttons keep the pointer inside 0 to Rows.Count-1.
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
        ' E.g. from index 1 the pointer becomes 0, so First and Previous are disabled.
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
        ' E.g. with 5 rows, moving from index 3 to 4 reaches Count-1, so Next and Last are
        ' disabled.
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
        vId_Indice = vRs_Datos.Rows.Count - 1
        _Mostrar_Mas_Datos()
    End Sub

    ''' <summary>
    ''' Starts a new attribute. The controls are switched to Nuevo mode and only Save and Close stay
    ''' enabled.
    ''' </summary>
    Private Sub _Nuevo()
        Me.vFormulario_Estatus = Controles.enumFormulario_Estatus.Nuevo
        vControles._Configurar(vLista_Controles, Controles.enumFormulario_Estatus.Nuevo, False, "Nuevo Atributo", "")
        vBarra_Herramientas._Aplicar_Enabled(mdiPrincipal.Barra_Acciones, False)
        mdiPrincipal.tbR_Guardar.Enabled = True
        mdiPrincipal.tbR_Cerrar.Enabled = True
        tsModifico.Text = _Usuario.Id_Usuario
        ' Child buttons stay hidden until _Consultar shows them again after a reload with at least
        ' one row.
        cmdObjetivo_Agregar.Visible = False
        cmdObjetivo_Consultar.Visible = False
        cmdObjetivo_Eliminar.Visible = False
        cmdReto_Agregar.Visible = False
        cmdReto_Consultar.Visible = False
        cmdReto_Eliminar.Visible = False

        ' Clears the child tables so the grids bound to them no longer show the previous
        ' attribute's items.
        vRs_Objetivos.Rows.Clear()
        vRs_Retos.Rows.Clear()

        'Habilitar el artributo
        txtNum_Atributo._Solo_Lectura = False

        Me.txtNum_Atributo.Focus()
    End Sub

    Private Sub _Modificar()
        Me.vFormulario_Estatus = Controles.enumFormulario_Estatus.Modificar
        vControles._Configurar(vLista_Controles, Controles.enumFormulario_Estatus.Modificar, False, "Modificar Atributo", "")
        vBarra_Herramientas._Aplicar_Enabled(mdiPrincipal.Barra_Acciones, False)
        mdiPrincipal.tbR_Guardar.Enabled = True
        mdiPrincipal.tbR_Cerrar.Enabled = True
        tsModifico.Text = _Usuario.Id_Usuario
        Me.txtAtributo.Focus()
    End Sub

    ''' <summary>
    ''' The stored procedure is picked from the form state. In Consultar no procedure is chosen and
    ''' nothing is saved.
    ''' </summary>
    Private Sub _Guardar()
        Dim vResultado_SQL As Boolean = False
        Dim vProcedimiento As String = ("")

        If vFormulario_Estatus = Controles.enumFormulario_Estatus.Nuevo Then
            vProcedimiento = vProcedimiento_Guardar
        ElseIf vFormulario_Estatus = Controles.enumFormulario_Estatus.Modificar Then
            vProcedimiento = vProcedimiento_Modificar
        End If

        If vProcedimiento <> ("") Then
            vResultado_SQL = vControles._Guardar_Datos(_Conexion, vProcedimiento, vLista_Controles, Nothing)
            If vResultado_SQL = True Then
                ' Reloads with the Buscar position. _Cargar_Datos copies txtNum_Atributo into
                ' vId_Indice's lookup key, so the saved record is found again and shown.
                _Cargar_Datos(mdiPrincipal.enumEventos.Buscar)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Asks for confirmation, deletes through the shared control list, then reloads with the
    ''' Eliminar position so _Consultar can pull the pointer back if it now points past the end.
    ''' </summary>
    Private Sub _Eliminar()
        Dim vResultado_SQL As Boolean
        tsEstatus.Text = ("Eliminar Atributo")

        If MsgBox("¿Desea eliminar este Atributo?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, Me.Text) = vbYes Then
            vResultado_SQL = vControles._Eliminar_Datos(_Conexion, vProcedimiento_Eliminar, vLista_Controles, Nothing)
            If vResultado_SQL = True Then
                _Cargar_Datos(mdiPrincipal.enumEventos.Eliminar)
                MsgBox("Atributo eliminado", MsgBoxStyle.Information, Me.Text)
            End If
        End If
        ' The status text goes back to Consultar whether or not the delete ran.
        tsEstatus.Text = ("Consultar")
    End Sub

    Private Sub _Imprimir_VistaPreliminar(ByVal _Enviar_A As Data_Table.enumImprimir)
        ' Filters the view to the current Id_Atributo so the report gets one record; any single
        ' quote is doubled so it can't end the filter literal.
        vRs_Datos.DefaultView.RowFilter = ("Id_Atributo='" + txtId_Atributo.Text.Replace("'", "''") + "'")
        '____________________________________________________________
        Dim vReporte As New rptCat_Capitulos
        '____________________________________________________________
        'Bnadera de inicio de impresión
        Call mdlFunciones.__Generar_Reporte(vReporte, vRs_Datos, Me.Text, (""), _Enviar_A, Nothing, Nothing, Nothing, Nothing, Nothing)
        ' Clearing the filter brings back every row for browsing and navigation.
        vRs_Datos.DefaultView.RowFilter = ("")
    End Sub

    ''' <summary>
    ''' Opens a search view over vRs_Datos with two columns, Num_Atributo and Atributo. The value
    ''' returned, if not empty, is looked up in vId_Campo and shown through _Consultar.
    ''' </summary>
    Private Sub _Buscar()
        Dim vBuscar As New mdlFunciones.strucGenerar_Busqueda
        Dim vColumnas(1) As Data_Grid.struc_Estilo_Columna
        Dim vId_Resultado As String

        'Registro a buscar
        vColumnas(0).Agregar_Columna(("Num_Atributo"), ("Atributo"), True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleCenter)
        vColumnas(1).Agregar_Columna("Atributo", ("Descripción"), True, DataGridViewAutoSizeColumnMode.Fill, 0, "", DataGridViewContentAlignment.MiddleLeft)
        vBuscar._Agregar(vId_Campo, 0, True, True, False, True, vColumnas)
        vColumnas = Nothing
        '____________________________________________________________
        Dim vReporte_Busqueda As New rpt_Reporte
        '____________________________________________________________
        vId_Resultado = mdlFunciones.__Generar_Reporte(vReporte_Busqueda, vRs_Datos, Me.Text, (""), Data_Table.enumImprimir.Pantalla, vBuscar, Nothing, Nothing, Nothing, Nothing)
        'se hace porque con ella se genera el reporte
        vBuscar = Nothing

        ' A null result or an empty string means no selection, and the current record stays on
        ' screen.
        If IsNothing(vId_Resultado) = False Then
            vId_Valor = vId_Resultado
            If vId_Valor <> ("") Then
                _Consultar(mdiPrincipal.enumEventos.Buscar)
            End If
        End If

    End Sub

#Region "Funciones Propias"
    ''' <summary>
    ''' One-time setup, run by the aConfiguracion_Inicial event. The controls must be registered
    ''' before _Cargar_Datos, because _Consultar and _Mostrar_Mas_Datos read them through
    ''' vLista_Controles.
    ''' </summary>
    Private Sub _Configuracion_Inicial_Fomulario()
        'declarar la clases donde se van agregar las columnas posteriormente
        Dim vData_Grid As Data_Grid
        'declarar las columnas 
        Dim vColumnas(1) As Data_Grid.struc_Estilo_Columna
        Try
            '__________________________________________________________________________________________________________________________++++=================================================
            'Se define la barra de herramientas,dependiendo de el formulario para poder activar los botones necesarios.
            ReDim vMenus(1)
            ' These two menus are synced with the toolbar in every _Sincronizar_con_Menu call.
            vMenus(0) = mdiPrincipal.mnuP_Archivo
            vMenus(1) = mdiPrincipal.mnuP_Edicion

            '___________________________________________________________________________________________________________________
            'Agrega las caracteristicas que tendra el control dentro del formulario
            vLista_Controles(0).Agregar_Control(txtId_Atributo, True, False, False, "Clave", "Id_Atributo", "", "", "")
            vLista_Controles(1).Agregar_Control(txtNum_Atributo, True, True, True, "Atributo", "Num_Atributo", "", "", "")
            vLista_Controles(2).Agregar_Control(txtAtributo, True, True, True, "Descripción", "Atributo", "", "", "")
            vLista_Controles(3).Agregar_Control(Barra_Estado_Local, True, True, False, "No. de Usuario", "Modifico", "", "", "")

            'mover al registro inicial
            _Cargar_Datos(mdiPrincipal.enumEventos.R_Inicial)

            '.....................................................................................................................

            vData_Grid = New Data_Grid

            'Da formato a los Objetivos
            vColumnas(0).Agregar_Columna(("Num_Objetivo"), ("Clave"), True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleCenter)
            vColumnas(1).Agregar_Columna(("Objetivo"), ("Objetivo"), True, DataGridViewAutoSizeColumnMode.Fill, 0, "", DataGridViewContentAlignment.MiddleLeft)
            ' The same two-entry vColumnas array is refilled for the Retos grid below, so each
            ' grid must be styled before the array is overwritten.
            vData_Grid._Aplicar_Estilo(Grid_Objetivos, vColumnas)
            'Ajusta el texto de la columna
            Grid_Objetivos.Columns(("Objetivo")).DefaultCellStyle.WrapMode = DataGridViewTriState.True

            '.....................................................................................................................
            'Da formato a los Retos
            vColumnas(0).Agregar_Columna(("Num_Reto"), ("Clave"), True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleCenter)
            vColumnas(1).Agregar_Columna(("Reto"), ("Reto"), True, DataGridViewAutoSizeColumnMode.Fill, 0, "", DataGridViewContentAlignment.MiddleLeft)
            vData_Grid._Aplicar_Estilo(Grid_Retos, vColumnas)
            'Ajusta el texto de la columna
            Grid_Retos.Columns(("Reto")).DefaultCellStyle.WrapMode = DataGridViewTriState.True
            '.....................................................................................................................

        Catch ex As Exception
            ' Any setup failure is shown as a message and the form stays open.
            MsgBox(ex.Message, MsgBoxStyle.Critical, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Sets the form to Consultar, works out vId_Indice from the requested position, sets the
    ''' navigation buttons and shows the record.
    ''' </summary>
    Private Sub _Consultar(ByVal _Posicion As mdiPrincipal.enumEventos)
        vFormulario_Estatus = Controles.enumFormulario_Estatus.Consultar
        vControles._Configurar(vLista_Controles, Controles.enumFormulario_Estatus.Consultar, False, "Consultar", "")
        vBarra_Herramientas._Aplicar_Enabled(mdiPrincipal.Barra_Acciones, False)

        ' Empty table: the pointer is set to -1, child buttons are hidden, and only New is enabled
        ' again.
        If vRs_Datos.Rows.Count = 0 Then
            vId_Indice = -1
            mdiPrincipal.tbR_Nuevo.Enabled = True
            cmdObjetivo_Agregar.Visible = False
            cmdObjetivo_Consultar.Visible = False
            cmdObjetivo_Eliminar.Visible = False
            cmdReto_Agregar.Visible = False
            cmdReto_Consultar.Visible = False
            cmdReto_Eliminar.Visible = False
        Else
            cmdObjetivo_Agregar.Visible = True
            cmdObjetivo_Consultar.Visible = True
            cmdObjetivo_Eliminar.Visible = True
            cmdReto_Agregar.Visible = True
            cmdReto_Consultar.Visible = True
            cmdReto_Eliminar.Visible = True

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
                'buscar el registro actual
                vId_Indice = vControles._Mover_Registro_xBusqueda(vRs_Datos, vId_Campo, vId_Valor)
            ElseIf _Posicion = mdiPrincipal.enumEventos.Eliminar Then
                ' After a delete the pointer may be one past the new end; e.g. index 3 with 4
                ' rows, delete, 3 rows left, 3 > 2 so the index becomes 2.
                If vId_Indice > vRs_Datos.Rows.Count - 1 Then
                    vId_Indice = vId_Indice - 1
                End If
            End If

            ' With a single row the navigation buttons are not re-enabled here, so they keep the
            ' state _Aplicar_Enabled set above.
            If vRs_Datos.Rows.Count() > 1 Then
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
        ' Called on the empty path too, with vId_Indice at -1.
        _Mostrar_Mas_Datos()
        tsNo_Registros.Text = vRs_Datos.Rows.Count & (" registros")
    End Sub

    Private Sub _Cargar_Datos(ByVal _Evento As mdiPrincipal.enumEventos)
        Dim vProcedimientos As New Procedimientos()

        ' Reloads the whole attribute table before the position is worked out again.
        vProcedimientos._Obtener_Datos(vRs_Datos, _Conexion, vProcedimiento_Consultar, Nothing, True, Nothing)

        If vProcedimientos._Exito = Procedimientos.enumExito._Error Then
            MsgBox(vProcedimientos._Mensaje_Error, MsgBoxStyle.Information, Me.Text)
        Else
            ' Takes the Num_Atributo on screen before the reload's redraw replaces it, so the
            ' Buscar position can find the same record.
            vId_Valor = txtNum_Atributo.Text
            _Consultar(_Evento)
        End If

        vProcedimientos = Nothing
    End Sub

    Private Sub _Mostrar_Mas_Datos()
        vControles._Mostrar_Datos(vLista_Controles, vRs_Datos, vId_Indice)

        _Cargar_Objetivos()
        _Cargar_Retos()
    End Sub

    ''' <summary>
    ''' Loads the objectives of the attribute shown. On error the grid keeps its previous data
    ''' source.
    ''' </summary>
    Private Sub _Cargar_Objetivos()
        Dim vProcedimientos As New Procedimientos

        vProcedimientos._Obtener_Datos(vRs_Objetivos, _Conexion, _
                                       "_Vision_Estrategica_PDI_Objetivos_Buscar_xIdAtributo", _
                                       "@Id_Atributo", txtId_Atributo.Text, True, Nothing)

        If vProcedimientos._Exito = Procedimientos.enumExito._Error Then
            MsgBox(vProcedimientos._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
        Else
            Grid_Objetivos.DataSource = vRs_Objetivos
        End If

        vProcedimientos = Nothing
    End Sub

    ''' <summary>
    ''' Opens the objectives dialog modally in Guardar mode for the current attribute and reloads
    ''' the grid only when the dialog reports _Ok.
    ''' </summary>
    Private Sub cmdObjetivo_Agregar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdObjetivo_Agregar.Click
        Dim vForm As New frmVision_Estrategica_PDI_Objetivos()

        vForm.Text = txtAtributo.Text
        vForm._Id_Atributo = txtId_Atributo.Text
        vForm._Accion = frmVision_Estrategica_PDI_Objetivos.enumAccion.Guardar

        vForm.ShowDialog()

        If vForm._Ok = True Then
            Call _Cargar_Objetivos()
        End If

        vForm.Close()
        vForm.Dispose()
        vForm = Nothing
    End Sub

    Private Sub cmdObjetivo_Consultar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdObjetivo_Consultar.Click
        Dim vForm As frmVision_Estrategica_PDI_Objetivos

        ' Needs a selected grid row. The dialog is prefilled from that row's Id_Objetivo,
        ' Num_Objetivo and Objetivo cells.
        If IsNothing(Grid_Objetivos.CurrentRow) = False Then

            vForm = New frmVision_Estrategica_PDI_Objetivos()

            vForm.Text = txtAtributo.Text
            vForm._Accion = frmVision_Estrategica_PDI_Objetivos.enumAccion.Consultar
            vForm._Id_Atributo = txtId_Atributo.Text
            vForm._Id_Objetivo = Grid_Objetivos.CurrentRow.Cells(("Id_Objetivo")).Value
            vForm.txtNum_Objetivo.Text = Grid_Objetivos.CurrentRow.Cells(("Num_Objetivo")).Value
            vForm.txtObjetivo.Text = Grid_Objetivos.CurrentRow.Cells(("Objetivo")).Value
            vForm.ShowDialog()

            If vForm._Ok = True Then
                Call _Cargar_Objetivos()
            End If

            vForm.Close()
            vForm.Dispose()
            vForm = Nothing

        End If
    End Sub

    Private Sub cmdObjetivo_Eliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdObjetivo_Eliminar.Click
        Dim vForm As frmVision_Estrategica_PDI_Objetivos

        ' Same prefill as Consultar, but the dialog opens in Eliminar mode; the grid reloads only
        ' if the dialog reports _Ok.
        If IsNothing(Grid_Objetivos.CurrentRow) = False Then

            vForm = New frmVision_Estrategica_PDI_Objetivos()

            vForm.Text = txtAtributo.Text
            vForm._Accion = frmVision_Estrategica_PDI_Objetivos.enumAccion.Eliminar
            vForm._Id_Atributo = txtId_Atributo.Text
            vForm._Id_Objetivo = Grid_Objetivos.CurrentRow.Cells(("Id_Objetivo")).Value
            vForm.txtNum_Objetivo.Text = Grid_Objetivos.CurrentRow.Cells(("Num_Objetivo")).Value
            vForm.txtObjetivo.Text = Grid_Objetivos.CurrentRow.Cells(("Objetivo")).Value
            vForm.ShowDialog()

            If vForm._Ok = True Then
                Call _Cargar_Objetivos()
            End If

            vForm.Close()
            vForm.Dispose()
            vForm = Nothing

        End If
    End Sub

    ''' <summary>
    ''' A double-click on any cell acts like the Consultar button for the current row.
    ''' </summary>
    Private Sub Grid_Objetivos_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Grid_Objetivos.CellDoubleClick
        cmdObjetivo_Consultar_Click(sender, New EventArgs())
    End Sub

    ''' <summary>
    ''' Loads the challenges of the attribute shown. On error the grid keeps its previous data
    ''' source.
    ''' </summary>
    Private Sub _Cargar_Retos()
        Dim vProcedimientos As New Procedimientos

        vProcedimientos._Obtener_Datos(vRs_Retos, _Conexion, _
                                       "_Vision_Estrategica_PDI_Retos_Buscar_xIdAtributo", _
                                       "@Id_Atributo", txtId_Atributo.Text, True, Nothing)

        If vProcedimientos._Exito = Procedimientos.enumExito._Error Then
            MsgBox(vProcedimientos._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
        Else
            Grid_Retos.DataSource = vRs_Retos
        End If

        vProcedimientos = Nothing
    End Sub
    ''' <summary>
    ''' Opens the challenges dialog modally in Guardar mode and reloads the Retos grid when _Ok is
    ''' set.
    ''' </summary>
    Private Sub cmdReto_Agregar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdReto_Agregar.Click
        Dim vForm As New frmVision_Estrategica_PDI_Retos()

        vForm.Text = txtAtributo.Text
        vForm._Id_Atributo = txtId_Atributo.Text
        vForm._Accion = frmVision_Estrategica_PDI_Retos.enumAccion.Guardar

        vForm.ShowDialog()

        If vForm._Ok = True Then
            Call _Cargar_Retos()
        End If

        vForm.Close()
        vForm.Dispose()
        vForm = Nothing
    End Sub

    Private Sub cmdReto_Consultar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdReto_Consultar.Click
        Dim vForm As frmVision_Estrategica_PDI_Retos

        ' Needs a selected Retos row. The dialog is prefilled from its Id_Reto, Num_Reto and Reto
        ' cells.
        If IsNothing(Grid_Retos.CurrentRow) = False Then

            vForm = New frmVision_Estrategica_PDI_Retos()

            vForm.Text = txtAtributo.Text
            vForm._Accion = frmVision_Estrategica_PDI_Retos.enumAccion.Consultar
            vForm._Id_Atributo = txtId_Atributo.Text
            vForm._Id_Reto = Grid_Retos.CurrentRow.Cells(("Id_Reto")).Value
            vForm.txtNum_Reto.Text = Grid_Retos.CurrentRow.Cells(("Num_Reto")).Value
            vForm.txtReto.Text = Grid_Retos.CurrentRow.Cells(("Reto")).Value
            vForm.ShowDialog()

            If vForm._Ok = True Then
                Call _Cargar_Retos()
            End If

            vForm.Close()
            vForm.Dispose()
            vForm = Nothing

        End If
    End Sub

    Private Sub cmdReto_Eliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdReto_Eliminar.Click
        Dim vForm As frmVision_Estrategica_PDI_Retos

        ' Same prefill as the Retos Consultar handler, but the dialog opens in Eliminar mode.
        If IsNothing(Grid_Retos.CurrentRow) = False Then

            vForm = New frmVision_Estrategica_PDI_Retos()

            vForm.Text = txtAtributo.Text
            vForm._Accion = frmVision_Estrategica_PDI_Retos.enumAccion.Eliminar
            vForm._Id_Atributo = txtId_Atributo.Text
            vForm._Id_Reto = Grid_Retos.CurrentRow.Cells(("Id_Reto")).Value
            vForm.txtNum_Reto.Text = Grid_Retos.CurrentRow.Cells(("Num_Reto")).Value
            vForm.txtReto.Text = Grid_Retos.CurrentRow.Cells(("Reto")).Value
            vForm.ShowDialog()

            If vForm._Ok = True Then
                Call _Cargar_Retos()
            End If

            vForm.Close()
            vForm.Dispose()
            vForm = Nothing

        End If
    End Sub

    ''' <summary>
    ''' A double-click on a Retos cell opens the current row in Consultar mode.
    ''' </summary>
    Private Sub Grid_Retos_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Grid_Retos.CellDoubleClick
        cmdReto_Consultar_Click(sender, New EventArgs())
    End Sub

#End Region


End Class
