' Maintains the dependency catalog in an MDI child window: it loads every dependency from one
' stored procedure into vRs_Datos, shows the row at vId_Indice through the NorveLor control list,
' and for that row fills three detail grids (subdependencies, functions with programs,
' subprograms) keyed by the text in txtId_Dependencia. The MDI parent's shared toolbar drives the
' form through _Administrador_Eventos, which dispatches to navigation, new, modify, save, delete,
' search and print, then snapshots the toolbar so Activated can restore it. vFormulario_Estatus is
' the shared mode flag: Nuevo or Modificar picks the save procedure and makes closing ask about
' unsaved changes, and _Consultar sets it back to Consultar after every reload. The
' aConfiguracion_Inicial event must fill the control list before other actions, because loading,
' display and saving all go through it.
Imports NorveLor

Public Class frmCat_Dependencias
    Dim vControles As New NorveLor.Controles
    ''' <summary>
    ''' Holds 13 entries (indices 0 to 12), one per bound control, all filled in
    ''' _Configuracion_Inicial_Fomulario and passed whole to _Configurar, _Mostrar_Datos,
    ''' _Guardar_Datos and _Eliminar_Datos.
    ''' </summary>
    Dim vLista_Controles(12) As Controles.strucControles
    ''' <summary>
    ''' Current mode of the form; FormClosing and _Guardar branch on it, and a successful reload
    ''' sets it back to Consultar.
    ''' </summary>
    Dim vFormulario_Estatus As NorveLor.Controles.enumFormulario_Estatus
    ''' <summary>
    ''' Full dependency table reloaded by _Cargar_Datos; vId_Indice is a row position in it.
    ''' </summary>
    Dim vRs_Datos As DataTable
    ''' <summary>
    ''' Kept as a field, unlike the other detail tables, because cboFunciones_SelectedIndexChanged
    ''' filters its DefaultView after _Cargar_Funciones has bound it.
    ''' </summary>
    Dim vRs_Funciones As DataTable

    Dim vBarra_Herramientas As New Barra_Herramientas
    ''' <summary>
    ''' Snapshot of the shared toolbar taken after each handled event, reapplied in Activated so the
    ''' toolbar matches this form when it regains focus.
    ''' </summary>
    Dim vBarra_Herramientas_Configuracion() As Barra_Herramientas.struc_Barra_Herramientas
    Dim vMenus() As ToolStripMenuItem

    ''' <summary>
    ''' Column used to find a record again after a search or a save; vId_Valor holds the value
    ''' looked for in it.
    ''' </summary>
    Dim vId_Campo As String = "Num_Dependencia"
    Dim vId_Valor As String
    ''' <summary>
    ''' Position of the shown row in vRs_Datos; -1 means there is no current row, which _Consultar
    ''' sets when the table is empty.
    ''' </summary>
    Dim vId_Indice As Integer = -1

    Dim vParametros_Consulta() As Procedimientos.strucParametros = Nothing
    Dim vProcedimiento_Consultar As String = "_Cat_Dependencias"
    Dim vProcedimiento_Buscar As String = "_Cat_Dependencias_Buscar"
    Dim vProcedimiento_Guardar As String = "_Cat_Dependencias_Guardar"
    Dim vProcedimiento_Modificar As String = "_Cat_Dependencias_Modificar"
    Dim vProcedimiento_Eliminar As String = "_Cat_Dependencias_Eliminar"

    ''' <summary>
    ''' True means the matching grid still needs its column styling; each loader applies the styling
    ''' once and clears the flag, and _Nuevo sets all three back to True after unbinding the grids.
    ''' </summary>
    Dim vFormato_GridFunciones As Boolean = True
    Dim vFormato_GridSubdependencias As Boolean = True
    Dim vFormato_GridSubprogramas As Boolean = True

    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        With mdiPrincipal
            ' Shows every toolbar button this form answers to in _Administrador_Eventos; which
            ' ones are enabled is decided later by _Consultar, _Nuevo and _Modificar.
            .tbR_Nuevo.Visible = True
            .tbR_Modificar.Visible = True
            .tbR_Guardar.Visible = True
            .tbR_Eliminar.Visible = True

            .tbR_Buscar.Visible = True
            .tbR_Imprimir.Visible = True
            .tbR_Vista_Previa.Visible = True
            .tbR_Cerrar.Visible = True

            .tbR_Inicial.Visible = True
            .tbR_Anterior.Visible = True
            .tbR_Siguiente.Visible = True
            .tbR_Final.Visible = True
        End With

        'Cargar combo
        Dim vRs As New DataTable
        Dim Mis_Procedimientos As New Procedimientos

        ' Combo items read "number-name" while the Id_DES_EDU goes into _Valores in the same
        ' order, so item i and value i describe the same row.
        Mis_Procedimientos._Obtener_Datos(vRs, _Conexion, "_Cat_DES_EDU", Nothing, True, Nothing)
        If Mis_Procedimientos._Exito = Procedimientos.enumExito._Error Then
            MsgBox(Mis_Procedimientos._Mensaje_Error, MsgBoxStyle.Exclamation, Text)
        Else
            For Each Registro As DataRow In vRs.Rows
                cboDES_EDU.Items.Add(Registro("Num_DES_EDU") & "-" & Registro("DES_EDU"))
                cboDES_EDU._Valores.Add(Registro("Id_DES_EDU"))
            Next
        End If


        ' Loads the function list into the same local table used for the first combo.
        Mis_Procedimientos._Obtener_Datos(vRs, _Conexion, "_Cat_Funciones", Nothing, True, Nothing)
        If Mis_Procedimientos._Exito = Procedimientos.enumExito._Error Then
            MsgBox(Mis_Procedimientos._Mensaje_Error, MsgBoxStyle.Exclamation, Text)
        Else
            ' "TODAS" sits at index 0, and both filter routines treat index 0 (like no selection,
            ' -1) as "no filter", so real functions start at index 1.
            cboFunciones.Items.Add("TODAS")
            For Each Registro As DataRow In vRs.Rows
                cboFunciones.Items.Add(Registro("Funcion"))
            Next
        End If

        vRs.Dispose()
        vRs = Nothing

        Mis_Procedimientos = Nothing

    End Sub

    ''' <summary>
    ''' Reapplies this form's saved toolbar state and mirrors it onto the Archivo and Edición menus,
    ''' since the toolbar is shared by the MDI parent.
    ''' </summary>
    Private Sub frmFormulario_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Me.vBarra_Herramientas._Aplicar_Estatus(mdiPrincipal.Barra_Acciones, Me.vBarra_Herramientas_Configuracion)
        vBarra_Herramientas._Sincronizar_con_Menu(vBarra_Herramientas_Configuracion, vMenus)
    End Sub

    Private Sub frmFormulario_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Centers the form on the MDI parent, raised 100 pixels; for a parent 800 high and a form
        ' 400 high, Top = 400 - 200 - 100 = 100, and for widths 1200 and 600, Left = 300.
        Me.Top = Me.MdiParent.Height / 2 - Me.Height / 2 - 100
        Me.Left = Me.MdiParent.Width / 2 - Me.Width / 2

    End Sub

    Private Sub frmFormulario_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Hides and disables every action on the shared toolbar so no button stays active for a
        ' form that is gone.
        Dim mBarra_Herramientas As New Barra_Herramientas

        mBarra_Herramientas._Aplicar_Visible_Enabled(mdiPrincipal.Barra_Acciones, False, False)

        mBarra_Herramientas = Nothing
    End Sub

    Private Sub frmFormulario_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim vRespuesta As MsgBoxResult

        ' In Consultar mode nothing is pending, so the form just clears the toolbar and lets the
        ' close go ahead.
        If vFormulario_Estatus = Controles.enumFormulario_Estatus.Consultar Then
            Me.vBarra_Herramientas._Aplicar_Visible_Enabled(mdiPrincipal.Barra_Acciones, False, False)
            Me.vBarra_Herramientas_Configuracion = Me.vBarra_Herramientas._Obtener_Estatus(mdiPrincipal.Barra_Acciones)
            vBarra_Herramientas._Sincronizar_con_Menu(vBarra_Herramientas_Configuracion, vMenus)
        Else
            vRespuesta = MsgBox("¿Desea guardar los cambios efectuados...?", MsgBoxStyle.Question + MsgBoxStyle.YesNoCancel, Nothing)

            If vRespuesta = MsgBoxResult.Yes Then
                ' _Guardar ends in _Cargar_Datos, which goes through _Consultar and sets the mode
                ' to Consultar only when the save and reload succeed; the mode is checked next to
                ' tell whether the save worked, and a failed save keeps the form open.
                _Guardar()
                If vFormulario_Estatus = Controles.enumFormulario_Estatus.Consultar Then
                    Me.vBarra_Herramientas._Aplicar_Visible_Enabled(mdiPrincipal.Barra_Acciones, False, False)
                    Me.vBarra_Herramientas_Configuracion = Me.vBarra_Herramientas._Obtener_Estatus(mdiPrincipal.Barra_Acciones)
                    vBarra_Herramientas._Sincronizar_con_Menu(vBarra_Herramientas_Configuracion, vMenus)
                Else
                    e.Cancel = True
                End If

            ElseIf vRespuesta = MsgBoxResult.Cancel Then
                e.Cancel = True

            ElseIf vRespuesta = MsgBoxResult.No Then
                Me.vBarra_Herramientas._Aplicar_Visible_Enabled(mdiPrincipal.Barra_Acciones, False, False)
                Me.vBarra_Herramientas_Configuracion = Me.vBarra_Herramientas._Obtener_Estatus(mdiPrincipal.Barra_Acciones)
                vBarra_Herramientas._Sincronizar_con_Menu(vBarra_Herramientas_Configuracion, vMenus)
            End If
        End If
    End Sub

    Private Sub frmFormulario_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' KeyData must equal Enter exactly, so Shift+Enter or Ctrl+Enter does not move focus;
        ' form-level key events reach this handler only when KeyPreview is on.
        If e.KeyData = Keys.Enter Then
            SendKeys.Send("{TAB}")
        End If
    End Sub

    Private Sub frmFormulario_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        ' Uses KeyCode, so Escape closes the form even with modifier keys held, and the close
        ' still passes through FormClosing's unsaved-changes prompt.
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Entry point for the toolbar and menu events; each case runs one action, then the resulting
    ''' enabled state of the toolbar is stored and copied to the menus.
    ''' </summary>
    Public Sub _Administrador_Eventos(ByVal _Evento As mdiPrincipal.enumEventos)
        Select Case _Evento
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
            Case mdiPrincipal.enumEventos.Nuevo
                _Nuevo()
            Case mdiPrincipal.enumEventos.Modificar
                _Modificar()
            Case mdiPrincipal.enumEventos.Guardar
                _Guardar()
            Case mdiPrincipal.enumEventos.Eliminar
                _Eliminar()
            Case mdiPrincipal.enumEventos.Cerrar
                ' Cancelling an edit goes back to Consultar without reloading and without moving
                ' vId_Indice, so the same row is shown again from vRs_Datos.
                _Consultar(mdiPrincipal.enumEventos.Cerrar)
            Case mdiPrincipal.enumEventos.Vista_Prelimiar
                _Imprimir_VistaPreliminar(Data_Table.enumImprimir.Vista_Previa)
            Case mdiPrincipal.enumEventos.Imprimir
                _Imprimir_VistaPreliminar(Data_Table.enumImprimir.Imprimir)
            Case mdiPrincipal.enumEventos.Buscar
                _Buscar()
        End Select

        Me.vBarra_Herramientas_Configuracion = Me.vBarra_Herramientas._Obtener_Estatus(mdiPrincipal.Barra_Acciones)
        vBarra_Herramientas._Sincronizar_con_Menu(vBarra_Herramientas_Configuracion, vMenus)
    End Sub

    ''' <summary>
    ''' The four navigation routines change vId_Indice and the arrow buttons, then redisplay; they
    ''' do no bounds check themselves and rely on the buttons being disabled at the first and last
    ''' rows.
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

        ' Example: at index 1, going back gives 0, so Inicial and Anterior are disabled because no
        ' row comes before.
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

        ' Example with 3 rows: from index 1 the index becomes 2, which equals Count - 1, so
        ' Siguiente and Final are disabled.
        vId_Indice = vId_Indice + 1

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

    Private Sub _Nuevo()
        ' Switches to new-record mode: the controls are set up for entry, and every toolbar action
        ' except Guardar and Cerrar is disabled.
        vFormulario_Estatus = Controles.enumFormulario_Estatus.Nuevo
        vControles._Configurar(vLista_Controles, Controles.enumFormulario_Estatus.Nuevo, False, "Nueva dependencia", "")

        Me.vBarra_Herramientas._Aplicar_Enabled(mdiPrincipal.Barra_Acciones, False)

        mdiPrincipal.tbR_Guardar.Enabled = True
        mdiPrincipal.tbR_Cerrar.Enabled = True

        ' The status bar field is bound at index 12 of the control list to the Modifico column, so
        ' putting the user id here makes it part of the saved record.
        tsModifico.Text = _Usuario.Id_Usuario

        cmdSub_Agregar.Visible = False
        cmdSub_Consultar.Visible = False
        cmdSub_Eliminar.Visible = False

        ' The detail grids belong to an existing dependency, so they are cleared, and their style
        ' flags are reset so the next load styles them again.
        Grid_Subdependencias.DataSource = Nothing
        vFormato_GridSubdependencias = True

        Grid_Funciones.DataSource = Nothing
        vFormato_GridFunciones = True

        Grid_Subprogramas.DataSource = Nothing
        vFormato_GridSubprogramas = True

        ' The detail-edit buttons stay hidden until _Consultar shows them, since the new record
        ' has no Id_Dependencia to attach details to yet.
        cboFunciones.Visible = False
        cmdFuncion_Agregar.Visible = False
        cmdFuncion_Eliminar.Visible = False

        cmdSubprograma_Agregar.Visible = False
        cmdSubprograma_Eliminar.Visible = False
        'Foco
        txtNum_Dependencia.Focus()
    End Sub

    Private Sub _Modificar()
        ' Edit mode keeps the current row and its detail grids; only the controls and the toolbar
        ' change state.
        vFormulario_Estatus = Controles.enumFormulario_Estatus.Modificar
        vControles._Configurar(vLista_Controles, Controles.enumFormulario_Estatus.Modificar, False, "Modificar dependencia", "")

        Me.vBarra_Herramientas._Aplicar_Enabled(mdiPrincipal.Barra_Acciones, False)

        mdiPrincipal.tbR_Guardar.Enabled = True
        mdiPrincipal.tbR_Cerrar.Enabled = True

        tsModifico.Text = _Usuario.Id_Usuario
        'Foco
        txtDependencia.Focus()
    End Sub

    Private Sub _Guardar()
        Dim vProcedimiento_Ejecutar As String = ""

        ' Only Nuevo and Modificar map to a procedure; in any other mode vProcedimiento_Ejecutar
        ' stays empty and nothing is saved.
        If vFormulario_Estatus = Controles.enumFormulario_Estatus.Nuevo Then
            vProcedimiento_Ejecutar = vProcedimiento_Guardar
        ElseIf vFormulario_Estatus = Controles.enumFormulario_Estatus.Modificar Then
            vProcedimiento_Ejecutar = vProcedimiento_Modificar
        End If

        If vProcedimiento_Ejecutar <> "" Then
            If vControles._Guardar_Datos(_Conexion, vProcedimiento_Ejecutar, vLista_Controles, Nothing) = True Then
                ' Reloads with the Buscar event: _Cargar_Datos copies txtNum_Dependencia into
                ' vId_Valor, and _Consultar looks that value up in vId_Campo, so the saved record
                ' becomes the current row.
                _Cargar_Datos(mdiPrincipal.enumEventos.Buscar)
            End If
        End If

    End Sub

    Private Sub _Eliminar()

        tsEstatus.Text = "Eliminar dependencia"
        If MsgBox("¿Desea eliminar esta dependencia?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, Me.Text) = MsgBoxResult.Yes Then
            If vControles._Eliminar_Datos(_Conexion, vProcedimiento_Eliminar, vLista_Controles, Nothing) = True Then
                ' The Eliminar event makes _Consultar keep the index, clamping it if it now points
                ' past the end, so the display moves to a neighbouring row.
                _Cargar_Datos(mdiPrincipal.enumEventos.Eliminar)
                MsgBox("Dependencia eliminada", MsgBoxStyle.Information, Me.Text)
            End If
        End If

        ' Puts the status text back whether the delete ran, was refused or failed.
        tsEstatus.Text = "Consultar"

    End Sub

    Private Sub _Imprimir_VistaPreliminar(ByVal _Enviar_A As Data_Table.enumImprimir)
        ' Limits the table's default view to the current dependency so the report covers one
        ' record; the filter is removed afterwards because _Buscar passes the same table to
        ' __Generar_Reporte and must see every row.
        vRs_Datos.DefaultView.RowFilter = "Id_Dependencia='" & txtId_Dependencia.Text & "'"
        Call __Generar_Reporte(New rptCat_Dependencias, vRs_Datos, Me.Text, "", _Enviar_A, Nothing, Nothing, Nothing, Nothing, Nothing)
        vRs_Datos.DefaultView.RowFilter = ""
    End Sub

    Private Sub _Buscar()
        Dim vBusqueda As mdlFunciones.strucGenerar_Busqueda
        ' Seven columns (indices 0 to 6) set the header text, sizing and alignment of the search
        ' list.
        Dim vColumnas(6) As Data_Grid.struc_Estilo_Columna
        Dim vResultado As String

        vColumnas(0).Agregar_Columna("Id_DES_EDU", "", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleLeft)
        vColumnas(1).Agregar_Columna("DES_EDU", "DES", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleLeft)
        vColumnas(2).Agregar_Columna("Num_Dependencia", "Dependencia", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleCenter)
        vColumnas(3).Agregar_Columna("Dependencia", "Descripción", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleLeft)
        vColumnas(4).Agregar_Columna("Titular", "Titular", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleLeft)
        vColumnas(5).Agregar_Columna("Administrador", "Administrador", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleLeft)
        vColumnas(6).Agregar_Columna("Num_Cuenta", "Cuenta", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleCenter)

        'Generar La Busqueda
        vBusqueda = New mdlFunciones.strucGenerar_Busqueda
        vBusqueda._Agregar(vId_Campo, 2, True, True, True, True, vColumnas)

        vColumnas = Nothing

        'Llamada a la pantalla de busqueda
        vResultado = __Generar_Reporte(New rptCat_Dependencias, vRs_Datos, Me.Text, "", Data_Table.enumImprimir.Vista_Previa, vBusqueda, Nothing, Nothing, Nothing, Nothing)

        vBusqueda = Nothing

        If Not IsNothing(vResultado) Then
            vId_Valor = vResultado
            If vId_Valor <> "" Then
                ' A picked value is located in vRs_Datos by _Mover_Registro_xBusqueda inside
                ' _Consultar; with no pick, the current row stays as it was.
                _Consultar(mdiPrincipal.enumEventos.Buscar)
            End If
        End If
    End Sub

    Private Sub _Configuracion_Inicial_Fomulario()
        Try


            ' The two menus that _Sincronizar_con_Menu keeps matched to the toolbar.
            ReDim vMenus(1)
            vMenus(0) = mdiPrincipal.mnuP_Archivo
            vMenus(1) = mdiPrincipal.mnuP_Edicion

            ' Binds each control to its column; the same order and indices are used for display,
            ' save and delete. The later boolean flags are passed through as given.
            vLista_Controles(0).Agregar_Control(txtId_Dependencia, True, False, False, "Clave", "Id_Dependencia", "", "", "")

            vLista_Controles(1).Agregar_Control(cboDES_EDU, True, True, True, "Id. DES", "Id_DES_EDU", "DES_EDU", "", "")
            vLista_Controles(2).Agregar_Control(txtNum_Dependencia, True, True, True, "Dependencia", "Num_Dependencia", "", "", "")
            vLista_Controles(3).Agregar_Control(txtDependencia, True, True, True, "Descripción", "Dependencia", "", "", "")

            vLista_Controles(4).Agregar_Control(txtTitular, True, True, True, "Titular", "Titular", "", "", "")
            vLista_Controles(5).Agregar_Control(txtTitular_Cargo, True, True, True, "Titular - Cargo", "Titular_Cargo", "", "", "")
            vLista_Controles(6).Agregar_Control(txtTitular_Correo, True, False, True, "Titular - Correo", "Titular_Correo", "", "", "")

            vLista_Controles(7).Agregar_Control(txtAdministrador, True, True, True, "Administrador", "Administrador", "", "", "")
            vLista_Controles(8).Agregar_Control(txtAdministrador_Cargo, True, True, True, "Administrador - Cargo", "Administrador_Cargo", "", "", "")
            vLista_Controles(9).Agregar_Control(txtAdministrador_Correo, True, False, True, "Administrador - Correo", "Administrador_Correo", "", "", "")

            vLista_Controles(10).Agregar_Control(txtTelefonos, True, False, True, "Teléfonos", "Telefonos", "", "", "")
            vLista_Controles(11).Agregar_Control(txtCuenta, True, True, True, "Cuenta Contable", "Num_Cuenta", "", "", "")


            ' The status bar strip is bound to Modifico, which _Nuevo and _Modificar fill with the
            ' current user id.
            vLista_Controles(12).Agregar_Control(Barra_Estado_Local, True, True, False, "No. de Usuario", "Modifico", "", "", "")

            ' First load after binding, shown from the first row; any exception during setup or
            ' loading is shown in a message box instead of being thrown.
            _Cargar_Datos(mdiPrincipal.enumEventos.R_Inicial)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Returns the form to browse mode after a load and picks the row to show from _Posicion:
    ''' first, last, the searched value, or the old index clamped after a delete. Any other event
    ''' leaves vId_Indice unchanged.
    ''' </summary>
    Private Sub _Consultar(ByVal _Posicion As mdiPrincipal.enumEventos)

        vFormulario_Estatus = Controles.enumFormulario_Estatus.Consultar
        vControles._Configurar(vLista_Controles, Controles.enumFormulario_Estatus.Consultar, False, "Consultar", "")

        ' Every action is disabled first and then only the ones valid for the current data are
        ' enabled again, so a stale state from Nuevo or Modificar cannot stay active.
        Me.vBarra_Herramientas._Aplicar_Enabled(mdiPrincipal.Barra_Acciones, False)

        ' An empty table leaves only Nuevo available and sets the index to -1, which
        ' _Mostrar_Mas_Datos treats as "no record".
        If vRs_Datos.Rows.Count = 0 Then
            vId_Indice = -1

            mdiPrincipal.tbR_Nuevo.Enabled = True

            cmdSub_Agregar.Visible = False
            cmdSub_Consultar.Visible = False
            cmdSub_Eliminar.Visible = False
        Else
            cmdSub_Agregar.Visible = True
            cmdSub_Consultar.Visible = True
            cmdSub_Eliminar.Visible = True

            cboFunciones.Visible = True
            cmdFuncion_Agregar.Visible = True
            cmdFuncion_Eliminar.Visible = True

            cmdSubprograma_Agregar.Visible = True
            cmdSubprograma_Eliminar.Visible = True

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
                vId_Indice = vControles._Mover_Registro_xBusqueda(vRs_Datos, vId_Campo, vId_Valor)
            ElseIf _Posicion = mdiPrincipal.enumEventos.Eliminar Then
                ' Example: 5 rows while showing index 4; after the delete there are 4 rows, 4 > 3,
                ' so the index becomes 3. Deleting a middle row keeps the index, which now shows
                ' the next row.
                If vId_Indice > vRs_Datos.Rows.Count - 1 Then vId_Indice = vId_Indice - 1
            End If

            ' With a single row the arrow buttons are not turned back on, so all four stay
            ' disabled from the earlier _Aplicar_Enabled call.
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

        ' Replaces the "n/m registros" text set by _Mostrar_Mas_Datos with just the total.
        tsNo_Registros.Text = vRs_Datos.Rows.Count & " registros"
    End Sub

    ''' <summary>
    ''' Reloads the whole table; on error it only shows the message and skips _Consultar, so the
    ''' mode and the display stay as they were.
    ''' </summary>
    Private Sub _Cargar_Datos(ByVal _Evento As mdiPrincipal.enumEventos)
        Dim Mis_Procedimientos As New Procedimientos

        Mis_Procedimientos._Obtener_Datos(vRs_Datos, _Conexion, vProcedimiento_Consultar, Nothing, True, Nothing)
        If Mis_Procedimientos._Exito = Procedimientos.enumExito._Error Then
            MsgBox(Mis_Procedimientos._Mensaje_Error, MsgBoxStyle.Information, Me.Text)
        Else

            ' Taken before _Consultar so that a Buscar-type reload can find the record just
            ' entered, by its number, in the new table.
            vId_Valor = txtNum_Dependencia.Text
            _Consultar(_Evento)
        End If

        Mis_Procedimientos = Nothing

    End Sub

    Private Sub _Mostrar_Mas_Datos()

        'mostrar el no. de registro
        tsNo_Registros.Text = (vId_Indice + 1).ToString & "/" & vRs_Datos.Rows.Count.ToString & " registros"

        ' Must run before the detail loads, because they read txtId_Dependencia, which
        ' _Mostrar_Datos has just filled for this row.
        vControles._Mostrar_Datos(vLista_Controles, vRs_Datos, vId_Indice)

        _Cargar_Subdependencias()

        _Cargar_Funciones()

        _Cargar_Subprogramas()

        ' OrElse stops the Rows(-1) lookup when there is no current row; a row whose
        ' Id_Dependencia is 0 also cannot be modified or deleted.
        If vId_Indice = -1 OrElse vRs_Datos.Rows(vId_Indice)("Id_Dependencia") = 0 Then
            mdiPrincipal.tbR_Modificar.Enabled = False
            mdiPrincipal.tbR_Eliminar.Enabled = False
        Else
            mdiPrincipal.tbR_Modificar.Enabled = True
            mdiPrincipal.tbR_Eliminar.Enabled = True
        End If
    End Sub

    Private Sub _Cargar_Subdependencias()
        Dim vRs_Subdependencias As New DataTable
        Dim Mis_Procedimientos As New NorveLor.Procedimientos

        ' Queries with the dependency id text as @Id_Dependencia and binds the result; the column
        ' styling runs only on the first successful load while the flag is set.
        Mis_Procedimientos._Obtener_Datos(vRs_Subdependencias, _Conexion, "_Cat_Subdependencias_Buscar_xIdDependencia", "@Id_Dependencia", txtId_Dependencia.Text, True, Nothing)
        If Mis_Procedimientos._Exito = Procedimientos.enumExito._Error Then
            MsgBox(Mis_Procedimientos._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
        Else
            Grid_Subdependencias.DataSource = vRs_Subdependencias

            If vFormato_GridSubdependencias = True Then
                Dim vEstilo_Grid As New Data_Grid
                Dim vEstilo_Columnas(1) As Data_Grid.struc_Estilo_Columna
                vEstilo_Columnas(0).Agregar_Columna("Num_Subdependencia", "Clave", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleCenter)
                vEstilo_Columnas(1).Agregar_Columna("Subdependencia", "Subdependencia", True, DataGridViewAutoSizeColumnMode.Fill, 0, "", DataGridViewContentAlignment.MiddleLeft)

                vEstilo_Grid._Aplicar_Estilo(Grid_Subdependencias, vEstilo_Columnas)

                vEstilo_Columnas = Nothing
                vEstilo_Grid = Nothing

                vFormato_GridSubdependencias = False
            End If
        End If

        vRs_Subdependencias.Dispose()
        vRs_Subdependencias = Nothing

        Mis_Procedimientos = Nothing
    End Sub

    Private Sub _Cargar_Funciones()

        Dim Mis_Procedimientos As New NorveLor.Procedimientos

        ' Same pattern as the subdependencies, but styling waits until the table has at least one
        ' row before clearing its flag, so an empty first result leaves the styling for a later
        ' load.
        Mis_Procedimientos._Obtener_Datos(vRs_Funciones, _Conexion, "_Cat_Dependencias_Funciones_xIdDependencia", "@Id_Dependencia", txtId_Dependencia.Text, True, Nothing)
        If Mis_Procedimientos._Exito = Procedimientos.enumExito._Error Then
            MsgBox(Mis_Procedimientos._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
        Else
            Grid_Funciones.DataSource = vRs_Funciones

            If vRs_Funciones.Rows.Count > 0 And vFormato_GridFunciones = True Then
                Dim vEstilo_Grid As New Data_Grid
                Dim vEstilo_Columnas(2) As Data_Grid.struc_Estilo_Columna

                vEstilo_Columnas(0).Agregar_Columna("Funcion", "Funcion", True, DataGridViewAutoSizeColumnMode.None, 120, "", DataGridViewContentAlignment.MiddleLeft)
                vEstilo_Columnas(1).Agregar_Columna("Num_Programa", "Num.", True, DataGridViewAutoSizeColumnMode.None, 40, "", DataGridViewContentAlignment.MiddleCenter)
                vEstilo_Columnas(2).Agregar_Columna("Programa", "Programa", True, DataGridViewAutoSizeColumnMode.Fill, 0, "", DataGridViewContentAlignment.MiddleLeft)

                vEstilo_Grid._Aplicar_Estilo(Grid_Funciones, vEstilo_Columnas)

                vEstilo_Columnas = Nothing
                vEstilo_Grid = Nothing

                vFormato_GridFunciones = False
            End If
            ' Reapplies the function chosen in cboFunciones to the reloaded data; a single quote
            ' is doubled for the row filter expression, so a name O'X becomes Funcion='O''X'.
            If cboFunciones.SelectedIndex = -1 Then
                vRs_Funciones.DefaultView.RowFilter = ""
            Else
                If cboFunciones.SelectedIndex = 0 Then
                    vRs_Funciones.DefaultView.RowFilter = ""
                Else
                    vRs_Funciones.DefaultView.RowFilter = "Funcion='" & cboFunciones.SelectedItem.ToString.Replace("'", "''") & "'"
                End If
            End If
        End If

        Mis_Procedimientos = Nothing
    End Sub

    Private Sub _Cargar_Subprogramas()

        Dim Mis_Procedimientos As New NorveLor.Procedimientos
        Dim vRs_Subprogramas As New DataTable

        ' Loads the subprograms linked to the current dependency id; the style flag is cleared
        ' once styling has been applied.
        Mis_Procedimientos._Obtener_Datos(vRs_Subprogramas, _Conexion, "_Cat_Dependencias_Subprogramas_xIdDependencia", "@Id_Dependencia", txtId_Dependencia.Text, True, Nothing)
        If Mis_Procedimientos._Exito = Procedimientos.enumExito._Error Then
            MsgBox(Mis_Procedimientos._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
        Else
            Grid_Subprogramas.DataSource = vRs_Subprogramas

            If vRs_Funciones.Rows.Count > 0 And vFormato_GridSubprogramas = True Then
                Dim vEstilo_Grid As New Data_Grid
                Dim vEstilo_Columnas(1) As Data_Grid.struc_Estilo_Columna
                vEstilo_Columnas(0).Agregar_Columna("Num_Subprograma", "Num." & vbCrLf & "Subprograma", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleLeft)
                vEstilo_Columnas(1).Agregar_Columna("Subprograma", "Subprograma", True, DataGridViewAutoSizeColumnMode.Fill, 0, "", DataGridViewContentAlignment.MiddleLeft)

                vEstilo_Grid._Aplicar_Estilo(Grid_Subprogramas, vEstilo_Columnas)

                vEstilo_Columnas = Nothing
                vEstilo_Grid = Nothing

                vFormato_GridSubprogramas = False
            End If
        End If

        vRs_Subprogramas.Dispose()
        vRs_Subprogramas = Nothing

        Mis_Procedimientos = Nothing
    End Sub

    Private Sub cmdSub_Agregar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSub_Agregar.Click
        ' Opens the subdependency form in Guardar mode with the parent's id, account and
        ' administrator fields already filled; the grid is reloaded only when the dialog reports
        ' _Ok.
        Dim vForma As New frmCat_Subdependencias

        vForma.Text = txtDependencia.Text
        vForma._Id_Dependencia = txtId_Dependencia.Text
        vForma.txtCuenta.Text = txtCuenta.Text

        vForma.txtAdministrador.Text = txtAdministrador.Text
        vForma.txtAdministrador_Cargo.Text = txtAdministrador_Cargo.Text
        vForma.txtAdministrador_Correo.Text = txtAdministrador_Correo.Text

        vForma._Accion = frmCat_Subdependencias.enumAccion.Guardar
        vForma.ShowDialog()
        If vForma._Ok = True Then
            _Cargar_Subdependencias()
        End If

        vForma.Close()
        vForma.Dispose()
        vForma = Nothing
    End Sub

    Private Sub cmdSub_Consultar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSub_Consultar.Click
        ' Does nothing when the grid has no current row; otherwise the selected row's cells,
        ' including the hidden Id_Subdependencia, are copied into the child form, which opens in
        ' Consultar mode.
        If Not IsNothing(Grid_Subdependencias.CurrentRow) Then
            Dim vForma As New frmCat_Subdependencias

            vForma.Text = txtDependencia.Text
            vForma._Accion = frmCat_Subdependencias.enumAccion.Consultar
            vForma._Id_Dependencia = txtId_Dependencia.Text
            vForma._Id_Subdependencia = Grid_Subdependencias.CurrentRow.Cells("Id_Subdependencia").Value

            vForma.txtNum_Subdependencia.Text = Grid_Subdependencias.CurrentRow.Cells("Num_Subdependencia").Value
            vForma.txtSubdependencia.Text = Grid_Subdependencias.CurrentRow.Cells("Subdependencia").Value
            vForma.txtTitular.Text = Grid_Subdependencias.CurrentRow.Cells("Titular").Value
            vForma.txtTitular_Cargo.Text = Grid_Subdependencias.CurrentRow.Cells("Titular_Cargo").Value
            vForma.txtTitular_Correo.Text = Grid_Subdependencias.CurrentRow.Cells("Titular_Correo").Value
            vForma.txtAdministrador.Text = Grid_Subdependencias.CurrentRow.Cells("Administrador").Value
            vForma.txtAdministrador_Cargo.Text = Grid_Subdependencias.CurrentRow.Cells("Administrador_Cargo").Value
            vForma.txtAdministrador_Correo.Text = Grid_Subdependencias.CurrentRow.Cells("Administrador_Correo").Value
            vForma.txtTelefonos.Text = Grid_Subdependencias.CurrentRow.Cells("Telefonos").Value
            vForma.txtCuenta.Text = Grid_Subdependencias.CurrentRow.Cells("Num_Cuenta").Value

            vForma.ShowDialog()
            If vForma._Ok = True Then
                _Cargar_Subdependencias()
            End If

            vForma.Close()
            vForma.Dispose()
            vForma = Nothing
        End If
    End Sub

    Private Sub cmdSub_Eliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSub_Eliminar.Click
        ' Same copy of the selected row's cells as Consultar, but the child form opens in Eliminar
        ' mode, and any deletion is done there; this form only reloads on _Ok.
        If Not IsNothing(Grid_Subdependencias.CurrentRow) Then
            Dim vForma As New frmCat_Subdependencias

            vForma.Text = txtDependencia.Text
            vForma._Accion = frmCat_Subdependencias.enumAccion.Eliminar
            vForma._Id_Dependencia = txtId_Dependencia.Text
            vForma._Id_Subdependencia = Grid_Subdependencias.CurrentRow.Cells("Id_Subdependencia").Value

            vForma.txtNum_Subdependencia.Text = Grid_Subdependencias.CurrentRow.Cells("Num_Subdependencia").Value
            vForma.txtSubdependencia.Text = Grid_Subdependencias.CurrentRow.Cells("Subdependencia").Value
            vForma.txtTitular.Text = Grid_Subdependencias.CurrentRow.Cells("Titular").Value
            vForma.txtTitular_Cargo.Text = Grid_Subdependencias.CurrentRow.Cells("Titular_Cargo").Value
            vForma.txtTitular_Correo.Text = Grid_Subdependencias.CurrentRow.Cells("Titular_Correo").Value
            vForma.txtAdministrador.Text = Grid_Subdependencias.CurrentRow.Cells("Administrador").Value
            vForma.txtAdministrador_Cargo.Text = Grid_Subdependencias.CurrentRow.Cells("Administrador_Cargo").Value
            vForma.txtAdministrador_Correo.Text = Grid_Subdependencias.CurrentRow.Cells("Administrador_Correo").Value
            vForma.txtTelefonos.Text = Grid_Subdependencias.CurrentRow.Cells("Telefonos").Value
            vForma.txtCuenta.Text = Grid_Subdependencias.CurrentRow.Cells("Num_Cuenta").Value

            vForma.ShowDialog()
            If vForma._Ok = True Then
                _Cargar_Subdependencias()
            End If

            vForma.Close()
            vForma.Dispose()
            vForma = Nothing
        End If
    End Sub

    Private Sub Grid_Subdependencias_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Grid_Subdependencias.CellDoubleClick
        ' Double-clicking any cell does the same as the Consultar button, including its check for
        ' a current row.
        cmdSub_Consultar_Click(sender, New System.EventArgs)
    End Sub

    Private Sub cmdFuncion_Agregar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFuncion_Agregar.Click
        ' The selector receives the dependency id and does the linking itself; this form only
        ' reloads the function grid when the selector reports _Ok.
        Dim vForma As New frmSel_FuncionesProgramas

        vForma._Id_Dependencia = txtId_Dependencia.Text
        vForma.ShowDialog()

        If vForma._Ok = True Then
            _Cargar_Funciones()
        End If

        vForma.Close()
        vForma.Dispose()
        vForma = Nothing
    End Sub

    Private Sub cmdFuncion_Eliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFuncion_Eliminar.Click
        If Not IsNothing(Grid_Funciones.CurrentRow) Then

            ' The confirmation names both the function and the program so the user can tell apart
            ' rows that share a function.
            If MsgBox("Función: " & Grid_Funciones.CurrentRow.Cells("Funcion").Value & vbCrLf & _
                      "Programa: " & Grid_Funciones.CurrentRow.Cells("Programa").Value & vbCrLf & vbCrLf & _
                      "¿Eliminar este registro?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, Me.Text) = MsgBoxResult.Yes Then

                Dim vParametros(2) As Procedimientos.strucParametros
                Dim Mis_Procedimientos As New Procedimientos

                ' The three ids from the selected row together identify the link to delete.
                vParametros(0).Agregar_Parametros("@Id_Dependencia", Grid_Funciones.CurrentRow.Cells("Id_Dependencia").Value)
                vParametros(1).Agregar_Parametros("@Id_Funcion", Grid_Funciones.CurrentRow.Cells("Id_Funcion").Value)
                vParametros(2).Agregar_Parametros("@Id_Programa", Grid_Funciones.CurrentRow.Cells("Id_Programa").Value)

                Mis_Procedimientos._Actualizar_Datos(_Conexion, "_Cat_Dependencias_Funciones_Eliminar", vParametros, True, Nothing)

                If Mis_Procedimientos._Exito = Procedimientos.enumExito._Error Then
                    MsgBox(Mis_Procedimientos._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)

                End If

                vParametros = Nothing
                Mis_Procedimientos = Nothing

                ' Reloads even after an error so the grid always reflects the database, keeping
                ' the current function filter.
                _Cargar_Funciones()
            End If
        End If
    End Sub

    Private Sub cboFunciones_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cboFunciones.SelectedIndexChanged
        ' Index -1 (no selection) and 0 ("TODAS") both clear the filter; any other item keeps only
        ' rows whose Funcion equals its text, with quotes doubled for the filter expression.
        If cboFunciones.SelectedIndex = -1 Then
            vRs_Funciones.DefaultView.RowFilter = ""
        Else
            If cboFunciones.SelectedIndex = 0 Then
                vRs_Funciones.DefaultView.RowFilter = ""
            Else
                vRs_Funciones.DefaultView.RowFilter = "Funcion='" & cboFunciones.SelectedItem.ToString.Replace("'", "''") & "'"
            End If
        End If

    End Sub

    Private Sub cmdSubprograma_Agregar_Click(sender As System.Object, e As System.EventArgs) Handles cmdSubprograma_Agregar.Click
        ' Like the function selector: the dialog does the linking for the given dependency and the
        ' grid reloads only on _Ok.
        Dim vForma As New frmSel_Subprogramas

        vForma._Id_Dependencia = txtId_Dependencia.Text
        vForma.ShowDialog()

        If vForma._Ok = True Then
            _Cargar_Subprogramas()
        End If

        vForma.Close()
        vForma.Dispose()
        vForma = Nothing
    End Sub

    Private Sub cmdSubprograma_Eliminar_Click(sender As System.Object, e As System.EventArgs) Handles cmdSubprograma_Eliminar.Click
        If Not IsNothing(Grid_Subprogramas.CurrentRow) Then
            If MsgBox("Subprograma: " & Grid_Subprogramas.CurrentRow.Cells("Subprograma").Value & vbCrLf & _
                      vbCrLf & _
                      "¿Eliminar este registro?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, Me.Text) = MsgBoxResult.Yes Then

                Dim vParametros(1) As Procedimientos.strucParametros
                Dim Mis_Procedimientos As New Procedimientos

                ' The dependency id and the subprogram id from the selected row identify the link
                ' to remove.
                vParametros(0).Agregar_Parametros("@Id_Dependencia", Grid_Subprogramas.CurrentRow.Cells("Id_Dependencia").Value)
                vParametros(1).Agregar_Parametros("@Id_Subprograma", Grid_Subprogramas.CurrentRow.Cells("Id_Subprograma").Value)

                Mis_Procedimientos._Actualizar_Datos(_Conexion, "_Cat_Dependencias_Subprogramas_Eliminar", vParametros, True, Nothing)

                If Mis_Procedimientos._Exito = Procedimientos.enumExito._Error Then
                    MsgBox(Mis_Procedimientos._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)

                End If

                vParametros = Nothing
                Mis_Procedimientos = Nothing

                ' Reloads whether or not the delete succeeded, so the grid matches the database.
                _Cargar_Subprogramas()
            End If
        End If
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedIndexChanged
        ' When the tab at index 1 is shown, the first column of the function and subprogram grids
        ' is hidden; the Count check avoids indexing a grid that has no columns yet.
        If TabControl1.SelectedIndex = 1 Then
            If Grid_Funciones.Columns.Count > 0 AndAlso Grid_Funciones.Columns(0).Visible Then
                Grid_Funciones.Columns(0).Visible = False
            End If

            If Grid_Subprogramas.Columns.Count > 0 AndAlso Grid_Subprogramas.Columns(0).Visible Then
                Grid_Subprogramas.Columns(0).Visible = False
            End If
        End If
    End Sub
End Class
