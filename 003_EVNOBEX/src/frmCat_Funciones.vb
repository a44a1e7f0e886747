Imports NorveLor
Imports NorveLor.Data_Table
''' <summary>
''' Catálogo de funciones y sus políticas institucionales. vRs_Datos holds every function and
''' vId_Indice the row shown; each move reloads that function's policies into Grid_Politicas.
''' </summary>
Public Class frmCat_Funciones
    ''' <summary>
    ''' One instance serves every call on vLista_Controles in this form: setting the edit state,
    ''' showing a row, saving, deleting and finding a row by value.
    ''' </summary>
    Private vControles As New Controles
    ''' <summary>
    ''' Three slots, 0 to 2, filled in order by _Configuracion_Inicial_Fomulario.
    ''' </summary>
    Private vLista_Controles(2) As Controles.strucControles
    ''' <summary>
    ''' Set to Nuevo, Modificar or Consultar by the method of the same name. _Guardar picks its
    ''' procedure from it, and FormClosing asks about saving unless it is Consultar.
    ''' </summary>
    Private vFormulario_Estatus As Controles.enumFormulario_Estatus
    ''' <summary>
    ''' Every function, reloaded whole by _Cargar_Datos. vId_Indice is a position in its Rows, and
    ''' printing filters its DefaultView only for the length of the report.
    ''' </summary>
    Private vRs_Datos As DataTable
    ''' <summary>
    ''' Policies of the function shown, fetched again by _Cargar_Politicas on every move and after
    ''' each policy change.
    ''' </summary>
    Private vRs_Politicas As DataTable
    Private vBarra_Herramientas As New Barra_Herramientas
    ''' <summary>
    ''' Snapshot of the shared toolbar, taken after each action and reapplied on Activated. Another
    ''' child form may change the buttons meanwhile.
    ''' </summary>
    Private vBarra_Herramientas_Configuracion() As Barra_Herramientas.struc_Barra_Herramientas
    ''' <summary>
    ''' Holds the Archivo and Edicion menus, set in _Configuracion_Inicial_Fomulario. Until then it
    ''' is Nothing.
    ''' </summary>
    Private vMenus() As ToolStripMenuItem
    ''' <summary>
    ''' The key is numbered by the database, so a saved function is found again by its description.
    ''' </summary>
    Private vId_Campo As String = "Funcion"
    ''' <summary>
    ''' Description that _Consultar looks up when called with Buscar. _Buscar sets it from the
    ''' chosen row, and _Cargar_Datos sets it from txtFuncion before reloading.
    ''' </summary>
    Private vId_Valor As String
    ''' <summary>
    ''' -1 means no current record.
    ''' </summary>
    Private vId_Indice As Integer = -1

    ''' <summary>
    ''' Stored procedures for loading, inserting, updating and deleting functions. _Guardar picks
    ''' between the insert and the update by vFormulario_Estatus.
    ''' </summary>
    Private vProcedimiento_Consultar As String = "_Cat_Funciones"
    Private vProcedimiento_Guardar As String = "_Cat_Funciones_Guardar"
    Private vProcedimiento_Modificar As String = "_Cat_Funciones_Modificar"
    Private vProcedimiento_Eliminar As String = "_Cat_Funciones_Eliminar"

    ''' <summary>
    ''' The constructor only makes the buttons visible. Which ones are enabled is decided later by
    ''' _Consultar, _Nuevo and _Modificar.
    ''' </summary>
    Public Sub New()
        InitializeComponent()

        ' These are buttons on the shared MDI toolbar that this form uses.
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

        'Dando el título al formulario
        Me.Text = Me.Text & " (" & _POA_Funciones_Politicas & ")"
    End Sub

#Region "Eventos"
    ''' <summary>
    ''' Both calls use the snapshot taken in _Administrador_Eventos, so they need that method to
    ''' have run once. Before that the snapshot is Nothing.
    ''' </summary>
    Private Sub frmFormulario_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' The MDI toolbar is shared by every child form, so this form's saved button states are
        ' reapplied whenever it becomes active.
        vBarra_Herramientas._Aplicar_Estatus(mdiPrincipal.Barra_Acciones, vBarra_Herramientas_Configuracion)
        vBarra_Herramientas._Sincronizar_con_Menu(vBarra_Herramientas_Configuracion, vMenus)
    End Sub

    ''' <summary>
    ''' Centres the form in the MDI parent and raises it 100 pixels. With a parent 1000 high and a
    ''' form 400 high, Top is (1000 - 400) / 2 - 100 = 200.
    ''' </summary>
    Private Sub frmFormulario_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Top = (Me.MdiParent.Height - Me.Height) / 2 - 100
        Me.Left = (Me.MdiParent.Width - Me.Width) / 2
    End Sub

    ''' <summary>
    ''' A new local Barra_Herramientas hides and disables every toolbar button once the form is
    ''' gone. The field of the same name is not used here.
    ''' </summary>
    Private Sub frmFormulario_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Dim vBarra_Herramientas As New Barra_Herramientas
        vBarra_Herramientas._Aplicar_Visible_Enabled(mdiPrincipal.Barra_Acciones, False, False)
        vBarra_Herramientas = Nothing
    End Sub

    ''' <summary>
    ''' The toolbar is hidden and its state saved only when the form really closes. A cancelled
    ''' close leaves both as they were.
    ''' </summary>
    Private Sub frmFormulario_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' In Consultar there are no pending changes, so the form closes without asking.
        If vFormulario_Estatus = Controles.enumFormulario_Estatus.Consultar Then
            vBarra_Herramientas._Aplicar_Visible_Enabled(mdiPrincipal.Barra_Acciones, False, False)
            vBarra_Herramientas_Configuracion = vBarra_Herramientas._Obtener_Estatus(mdiPrincipal.Barra_Acciones)
            vBarra_Herramientas._Sincronizar_con_Menu(vBarra_Herramientas_Configuracion, vMenus)
        Else
            ' Yes saves and then closes only if the save returned the form to Consultar. No
            ' discards the changes and closes. Cancel keeps the form open.
            Select Case MsgBox("¿Desea guardar los cambios efectuados...?", MsgBoxStyle.YesNoCancel Or MsgBoxStyle.Question)
                Case MsgBoxResult.Yes : _Guardar()
                    ' A failed check or save leaves the edit state, and closing is cancelled so
                    ' the changes are not lost.
                    If vFormulario_Estatus = Controles.enumFormulario_Estatus.Consultar Then
                        vBarra_Herramientas._Aplicar_Visible_Enabled(mdiPrincipal.Barra_Acciones, False, False)
                        vBarra_Herramientas_Configuracion = vBarra_Herramientas._Obtener_Estatus(mdiPrincipal.Barra_Acciones)
                        vBarra_Herramientas._Sincronizar_con_Menu(vBarra_Herramientas_Configuracion, vMenus)
                    Else
                        e.Cancel = True
                    End If
                Case MsgBoxResult.Cancel : e.Cancel = True
                Case MsgBoxResult.No
                    vBarra_Herramientas._Aplicar_Visible_Enabled(mdiPrincipal.Barra_Acciones, False, False)
                    vBarra_Herramientas_Configuracion = vBarra_Herramientas._Obtener_Estatus(mdiPrincipal.Barra_Acciones)
                    vBarra_Herramientas._Sincronizar_con_Menu(vBarra_Herramientas_Configuracion, vMenus)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Uses And, not AndAlso, so both sides are evaluated. Only an Enter with no modifier keys
    ''' matches KeyData.
    ''' </summary>
    Private Sub frmFormulario_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Enter acts as Tab, except in the multiline policy text.
        If e.KeyData = Keys.Enter And Not txtPolitica.Focused Then SendKeys.Send("{TAB}")
    End Sub
    ''' <summary>
    ''' Escape closes through Me.Close. FormClosing therefore still asks about unsaved changes.
    ''' </summary>
    Private Sub frmFormulario_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub
    ''' <summary>
    ''' Sends each mdiPrincipal event to its method. Cerrar calls _Consultar with a position that
    ''' matches no branch, so vId_Indice keeps its value: the edit is dropped and the same row is
    ''' shown again from the table.
    ''' </summary>
    Public Sub _Administrador_Eventos(ByVal _Evento As mdiPrincipal.enumEventos)
        Select Case _Evento
            Case mdiPrincipal.enumEventos.aConfiguracion_Inicial : _Configuracion_Inicial_Fomulario()
            Case mdiPrincipal.enumEventos.R_Inicial : _Mover_Registro_al_Inicio()
            Case mdiPrincipal.enumEventos.R_Anterior : _Mover_Registro_Anterior()
            Case mdiPrincipal.enumEventos.R_Siguiente : _Mover_Registro_Siguiente()
            Case mdiPrincipal.enumEventos.R_Final : _Mover_Registro_al_Final()
            Case mdiPrincipal.enumEventos.Nuevo : _Nuevo()
            Case mdiPrincipal.enumEventos.Modificar : _Modificar()
            Case mdiPrincipal.enumEventos.Guardar : _Guardar()
            Case mdiPrincipal.enumEventos.Eliminar : _Eliminar()
            Case mdiPrincipal.enumEventos.Cerrar : _Consultar(mdiPrincipal.enumEventos.Cerrar)
            Case mdiPrincipal.enumEventos.Vista_Prelimiar : _Imprimir_VistaPreliminar(enumImprimir.Vista_Preliminar)
            Case mdiPrincipal.enumEventos.Imprimir : _Imprimir_VistaPreliminar(enumImprimir.Imprimir)
            Case mdiPrincipal.enumEventos.Buscar : _Buscar()
        End Select
        ' After every action, read the toolbar state back and mirror it into the Archivo and
        ' Edicion menus.
        vBarra_Herramientas_Configuracion = vBarra_Herramientas._Obtener_Estatus(mdiPrincipal.Barra_Acciones)
        vBarra_Herramientas._Sincronizar_con_Menu(vBarra_Herramientas_Configuracion, vMenus)
    End Sub
#End Region

#Region "REGISTROS"
    ''' <summary>
    ''' The four move methods decide the navigation buttons themselves. Only their disabled state at
    ''' each end keeps vId_Indice between 0 and Rows.Count - 1.
    ''' </summary>
    Private Sub _Mover_Registro_al_Inicio()
        mdiPrincipal.tbR_Inicial.Enabled = False
        mdiPrincipal.tbR_Anterior.Enabled = False
        mdiPrincipal.tbR_Siguiente.Enabled = True
        mdiPrincipal.tbR_Final.Enabled = True
        vId_Indice = 0
        _Mostrar_Mas_Datos()
    End Sub
    ''' <summary>
    ''' Enables every button, then disables the first two when it reaches row 0. With 5 rows, going
    ''' back from index 1 to 0 leaves only Siguiente and Final enabled.
    ''' </summary>
    Private Sub _Mover_Registro_Anterior()
        mdiPrincipal.tbR_Inicial.Enabled = True
        mdiPrincipal.tbR_Anterior.Enabled = True
        mdiPrincipal.tbR_Siguiente.Enabled = True
        mdiPrincipal.tbR_Final.Enabled = True
        vId_Indice = vId_Indice - 1
        If vId_Indice = 0 Then
            mdiPrincipal.tbR_Inicial.Enabled = False
            mdiPrincipal.tbR_Anterior.Enabled = False
        End If
        _Mostrar_Mas_Datos()
    End Sub
    ''' <summary>
    ''' With 5 rows, moving from index 3 to 4 equals Rows.Count - 1, so Siguiente and Final are
    ''' disabled and nothing can step past the end.
    ''' </summary>
    Private Sub _Mover_Registro_Siguiente()
        mdiPrincipal.tbR_Inicial.Enabled = True
        mdiPrincipal.tbR_Anterior.Enabled = True
        mdiPrincipal.tbR_Siguiente.Enabled = True
        mdiPrincipal.tbR_Final.Enabled = True
        vId_Indice = vId_Indice + 1
        If vId_Indice = vRs_Datos.Rows.Count - 1 Then
            mdiPrincipal.tbR_Siguiente.Enabled = False
            mdiPrincipal.tbR_Final.Enabled = False
        End If
        _Mostrar_Mas_Datos()
    End Sub
    ''' <summary>
    ''' Jumps to the last index. With 5 rows that is 4, and only Inicial and Anterior stay enabled.
    ''' </summary>
    Private Sub _Mover_Registro_al_Final()
        mdiPrincipal.tbR_Inicial.Enabled = True
        mdiPrincipal.tbR_Anterior.Enabled = True
        mdiPrincipal.tbR_Siguiente.Enabled = False
        mdiPrincipal.tbR_Final.Enabled = False
        vId_Indice = vRs_Datos.Rows.Count - 1
        _Mostrar_Mas_Datos()
    End Sub
#End Region

#Region "CRUD"
    ''' <summary>
    ''' Disables the whole toolbar and then enables only Guardar and Cerrar. The form can leave
    ''' Nuevo only by saving or by Cerrar, which returns through _Consultar.
    ''' </summary>
    Private Sub _Nuevo()
        vFormulario_Estatus = Controles.enumFormulario_Estatus.Nuevo
        vControles._Configurar(vLista_Controles, Controles.enumFormulario_Estatus.Nuevo, False, "Nueva Función", "")
        vBarra_Herramientas._Aplicar_Enabled(mdiPrincipal.Barra_Acciones, False)
        mdiPrincipal.tbR_Guardar.Enabled = True : mdiPrincipal.tbR_Cerrar.Enabled = True
        ' The current user's id is shown as the one making the change.
        tsModifico.Text = _Usuario.Id_Usuario

        ' A new function has no key yet, so its policies cannot be edited until it is saved.
        Grid_Politicas.DataSource = Nothing
        _Politicas_Visible(False)

        txtFuncion.Focus()
    End Sub
    ''' <summary>
    ''' Unlike _Nuevo it keeps Grid_Politicas bound. The policy boxes and buttons are hidden while
    ''' the function itself is edited.
    ''' </summary>
    Private Sub _Modificar()
        vFormulario_Estatus = Controles.enumFormulario_Estatus.Modificar
        vControles._Configurar(vLista_Controles, Controles.enumFormulario_Estatus.Modificar, False, "Modificar Función", "")
        vBarra_Herramientas._Aplicar_Enabled(mdiPrincipal.Barra_Acciones, False)
        mdiPrincipal.tbR_Guardar.Enabled = True : mdiPrincipal.tbR_Cerrar.Enabled = True
        tsModifico.Text = _Usuario.Id_Usuario
        _Politicas_Visible(False)
        txtFuncion.Focus()
    End Sub
    ''' <summary>
    ''' Only Nuevo and Modificar map to a procedure. In any other state the empty name makes the
    ''' method return without saving.
    ''' </summary>
    Private Sub _Guardar()
        Dim vProcedimiento As String = ""
        If vFormulario_Estatus = Controles.enumFormulario_Estatus.Nuevo Then
            vProcedimiento = vProcedimiento_Guardar
        ElseIf vFormulario_Estatus = Controles.enumFormulario_Estatus.Modificar Then
            vProcedimiento = vProcedimiento_Modificar
        End If

        ' If _Guardar_Datos returns False, nothing is reloaded. vFormulario_Estatus stays in the
        ' edit state, which is what FormClosing checks to cancel a close.
        If vProcedimiento = "" Then Exit Sub

        ' On success the table is reloaded and the typed description is found again.
        If vControles._Guardar_Datos(_Conexion, vProcedimiento, vLista_Controles, Nothing) Then _Cargar_Datos(mdiPrincipal.enumEventos.Buscar)
    End Sub
    ''' <summary>
    ''' The status text shows Eliminar only while the prompt and the delete run, then returns to
    ''' Consultar.
    ''' </summary>
    Private Sub _Eliminar()
        tsEstatus.Text = "Eliminar Función"
        If MsgBox("¿Desea eliminar esta Función?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo, Me.Text) = MsgBoxResult.Yes Then
            If vControles._Eliminar_Datos(_Conexion, vProcedimiento_Eliminar, vLista_Controles, Nothing) Then
                ' Reloads with Eliminar so the index keeps its place. With 3 rows and index 2
                ' deleted, 2 rows remain and the index drops to 1. Deleting the only row leaves an
                ' empty table, and the index becomes -1.
                _Cargar_Datos(mdiPrincipal.enumEventos.Eliminar)
                MsgBox("Función eliminada", MsgBoxStyle.Information, Me.Text)
            End If
        End If
        tsEstatus.Text = "Consultar"
    End Sub
#End Region

#Region "IMPRESIÓN"
    ''' <summary>
    ''' The filter compares Id_Funcion with the key text as a quoted literal, so the report receives
    ''' the table with only the current function visible in its default view.
    ''' </summary>
    Private Sub _Imprimir_VistaPreliminar(ByVal _Enviar_A As Data_Table.enumImprimir)
        ' Print only the current function, then clear the filter so navigation and search see
        ' every row again.
        vRs_Datos.DefaultView.RowFilter = "Id_Funcion='" & txtId_Funcion.Text & "'"

        ' The report receives the whole table. It is the DefaultView filter set above that narrows
        ' it.
        __Generar_Reporte(New rpt_Reporte, vRs_Datos, Text, "", _Enviar_A, Nothing, Nothing, Nothing, Nothing, Nothing)

        vRs_Datos.DefaultView.RowFilter = ""
    End Sub
#End Region

#Region "BUSQUEDA"
    ''' <summary>
    ''' Builds the two columns of the search list: key centred and sized to its cells, description
    ''' filling the remaining width.
    ''' </summary>
    Private Sub _Buscar()
        Dim vColumnas(1) As Data_Grid.struc_Estilo_Columna
        vColumnas(0).Agregar_Columna("Id_Funcion", "Clave", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleCenter)
        vColumnas(1).Agregar_Columna("Funcion", "Función", True, DataGridViewAutoSizeColumnMode.Fill, 0, "", DataGridViewContentAlignment.MiddleLeft)

        Dim vFiltro As mdlFunciones.strucGenerar_Busqueda
        ' The search is keyed on vId_Campo (Funcion), so the value that comes back is a
        ' description, later matched by _Mover_Registro_xBusqueda.
        vFiltro._Agregar(vId_Campo, 1, True, True, True, True, vColumnas)
        Erase vColumnas

        ' The return value is the chosen Funcion. Nothing or an empty string leaves the current
        ' record shown.
        Dim vValores As String = __Generar_Reporte(New rpt_Reporte, vRs_Datos, Me.Text, "", Data_Table.enumImprimir.Vista_Preliminar, vFiltro, Nothing, Nothing, Nothing, Nothing)
        vFiltro = Nothing

        If Not IsNothing(vValores) Then
            vId_Valor = vValores
            If vId_Valor <> "" Then _Consultar(mdiPrincipal.enumEventos.Buscar)
        End If
    End Sub
#End Region

#Region "CONSULTAR"
    ''' <summary>
    ''' The order matters. The menus and the three controls must be registered before _Cargar_Datos,
    ''' because _Consultar and _Mostrar_Datos work on vMenus and vLista_Controles.
    ''' </summary>
    Private Sub _Configuracion_Inicial_Fomulario()
        Try
            ReDim vMenus(1)
            vMenus(0) = mdiPrincipal.mnuP_Archivo : vMenus(1) = mdiPrincipal.mnuP_Edicion

            ' Slot 0 is the key, slot 1 the description, and slot 2 the local status bar tied to
            ' the Modifico field.
            vLista_Controles(0).Agregar_Control(txtId_Funcion, True, False, False, "Clave", "Id_Funcion", "", "", "")
            vLista_Controles(1).Agregar_Control(txtFuncion, True, True, True, "Función", "Funcion", "", "", "")
            vLista_Controles(2).Agregar_Control(Barra_Estado_Local, True, True, False, "No. de Usuario", "Modifico", "", "", "")

            ' The first load shows the first record.
            _Cargar_Datos(mdiPrincipal.enumEventos.R_Inicial)

        Catch ex As Exception
            ' Any failure here is only reported. The form stays open with whatever was loaded
            ' before the error.
            MsgBox(ex.Message, MsgBoxStyle.Critical, Me.Text)
        End Try
    End Sub
    ''' <summary>
    ''' Returns the form to browsing. It disables the whole toolbar and then enables buttons
    ''' according to the row count and the position asked for.
    ''' </summary>
    Private Sub _Consultar(ByVal _Posicion As mdiPrincipal.enumEventos)

        vFormulario_Estatus = Controles.enumFormulario_Estatus.Consultar
        vControles._Configurar(vLista_Controles, Controles.enumFormulario_Estatus.Consultar, False, "Consultar", "")
        vBarra_Herramientas._Aplicar_Enabled(mdiPrincipal.Barra_Acciones, False)
        ' Empty table: index -1 means no current row. Only Nuevo is enabled and _Cargar_Politicas
        ' empties the policy grid.
        If vRs_Datos.Rows.Count = 0 Then
            vId_Indice = -1
            mdiPrincipal.tbR_Nuevo.Enabled = True
            _Politicas_Visible(False)
        Else
            _Politicas_Visible(True)
            mdiPrincipal.tbR_Nuevo.Enabled = True : mdiPrincipal.tbR_Modificar.Enabled = True : mdiPrincipal.tbR_Eliminar.Enabled = True : mdiPrincipal.tbR_Imprimir.Enabled = True
            mdiPrincipal.tbR_Vista_Previa.Enabled = True : mdiPrincipal.tbR_Buscar.Enabled = True
            If _Posicion = mdiPrincipal.enumEventos.R_Inicial Then
                vId_Indice = 0
            ElseIf _Posicion = mdiPrincipal.enumEventos.R_Final Then
                vId_Indice = vRs_Datos.Rows.Count - 1
            ElseIf _Posicion = mdiPrincipal.enumEventos.Buscar Then
                ' Finds the row whose Funcion equals vId_Valor. This is how a just-saved function
                ' or a searched one is shown again.
                vId_Indice = vControles._Mover_Registro_xBusqueda(vRs_Datos, vId_Campo, vId_Valor)
            ElseIf _Posicion = mdiPrincipal.enumEventos.Eliminar Then
                ' After a delete the index keeps its place; if the last row went, step back one.
                If vId_Indice > vRs_Datos.Rows.Count - 1 Then vId_Indice = vId_Indice - 1
            End If
            ' With a single row the four navigation buttons keep the disabled state set above.
            ' With 5 rows and index 2, the middle case enables all four.
            If vRs_Datos.Rows.Count > 1 Then
                If vId_Indice = 0 Then
                    mdiPrincipal.tbR_Inicial.Enabled = False : mdiPrincipal.tbR_Anterior.Enabled = False : mdiPrincipal.tbR_Siguiente.Enabled = True : mdiPrincipal.tbR_Final.Enabled = True
                ElseIf vId_Indice > 0 And vId_Indice < vRs_Datos.Rows.Count - 1 Then
                    mdiPrincipal.tbR_Inicial.Enabled = True : mdiPrincipal.tbR_Anterior.Enabled = True : mdiPrincipal.tbR_Siguiente.Enabled = True : mdiPrincipal.tbR_Final.Enabled = True
                ElseIf vId_Indice = vRs_Datos.Rows.Count - 1 Then
                    mdiPrincipal.tbR_Inicial.Enabled = True : mdiPrincipal.tbR_Anterior.Enabled = True : mdiPrincipal.tbR_Siguiente.Enabled = False : mdiPrincipal.tbR_Final.Enabled = False
                End If
            End If
        End If
        _Mostrar_Mas_Datos()
        tsNo_Registros.Text = vRs_Datos.Rows.Count & " registros"
    End Sub
    ''' <summary>
    ''' Reloads every function. If loading fails, the message is shown and _Consultar is not called,
    ''' so the form stays in its current state.
    ''' </summary>
    Private Sub _Cargar_Datos(ByVal _Evento As mdiPrincipal.enumEventos)

        Dim Obj As New Procedimientos

        Obj._Obtener_Datos(vRs_Datos, _Conexion, vProcedimiento_Consultar, Nothing, True, Nothing)

        If Obj._Exito = Procedimientos.enumExito._Error Then
            MsgBox(Obj._Mensaje_Error, MsgBoxStyle.Information, Me.Text)
        Else
            ' Read before _Consultar fills the controls from the reloaded table.
            vId_Valor = txtFuncion.Text
            _Consultar(_Evento)
        End If

        Obj = Nothing
    End Sub

    ''' <summary>
    ''' The policies load after _Mostrar_Datos, because they read txtId_Funcion, which that call has
    ''' just filled.
    ''' </summary>
    Private Sub _Mostrar_Mas_Datos()
        vControles._Mostrar_Datos(vLista_Controles, vRs_Datos, vId_Indice)
        _Cargar_Politicas()
    End Sub
#End Region

#Region "POLÍTICAS"
    ''' <summary>
    ''' Hides only the editing boxes and buttons. Grid_Politicas stays visible, and its binding is
    ''' handled by the callers.
    ''' </summary>
    Private Sub _Politicas_Visible(ByVal _Visible As Boolean)
        txtNum_Politica.Visible = _Visible
        txtPolitica.Visible = _Visible
        cmdPolitica_Agregar.Visible = _Visible
        cmdPolitica_Modificar.Visible = _Visible
        cmdPolitica_Eliminar.Visible = _Visible
    End Sub

    ''' <summary>
    ''' Clears both boxes first, so a policy picked for another function cannot be saved against
    ''' this one.
    ''' </summary>
    Private Sub _Cargar_Politicas()
        Dim vProcedimientos As New Procedimientos

        txtNum_Politica.Text = ""
        txtPolitica.Text = ""

        If vId_Indice = -1 Then
            Grid_Politicas.DataSource = Nothing
            Exit Sub
        End If

        ' Sends the single @Id_Funcion parameter, taken from the key box that _Mostrar_Datos has
        ' just filled.
        vProcedimientos._Obtener_Datos(vRs_Politicas, _Conexion, _
                                       "_Cat_Politicas_Institucionales_Buscar_xIdFuncion", _
                                       "@Id_Funcion", txtId_Funcion.Text, True, Nothing)

        If vProcedimientos._Exito = Procedimientos.enumExito._Error Then
            MsgBox(vProcedimientos._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
        Else
            ' The column styles are applied again on every load, because a new binding can
            ' regenerate the grid's columns.
            Grid_Politicas.DataSource = vRs_Politicas

            Dim vEstilo_Grid As New Data_Grid
            Dim vEstilo_Columnas(1) As Data_Grid.struc_Estilo_Columna
            vEstilo_Columnas(0).Agregar_Columna("Num_Politica", "Clave", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleCenter)
            vEstilo_Columnas(1).Agregar_Columna("Politica", "Política", True, DataGridViewAutoSizeColumnMode.Fill, 0, "", DataGridViewContentAlignment.MiddleLeft)
            vEstilo_Grid._Aplicar_Estilo(Grid_Politicas, vEstilo_Columnas)
            ' The Politica column wraps its text, so long policies show in full inside the Fill
            ' column.
            Grid_Politicas.Columns("Politica").DefaultCellStyle.WrapMode = DataGridViewTriState.True
            vEstilo_Columnas = Nothing
            vEstilo_Grid = Nothing
        End If

        vProcedimientos = Nothing
    End Sub

    ''' <summary>
    ''' The row chosen in the grid is copied into the two boxes, where it can be changed or removed.
    ''' </summary>
    Private Sub Grid_Politicas_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Grid_Politicas.CellClick
        If Not IsNothing(Grid_Politicas.CurrentRow) Then
            txtNum_Politica.Text = Grid_Politicas.CurrentRow.Cells("Num_Politica").Value.ToString
            txtPolitica.Text = Grid_Politicas.CurrentRow.Cells("Politica").Value.ToString
        End If
    End Sub

    Private Sub cmdPolitica_Agregar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPolitica_Agregar.Click
        ' A new policy has no id yet; 0 tells the save procedure to number it.
        _Guardar_Politica("_Cat_Politicas_Institucionales_Guardar", 0)
    End Sub

    ''' <summary>
    ''' Modificar needs a selected grid row for Id_Politica. The number and text still come from the
    ''' two boxes, so edits made there are what get saved.
    ''' </summary>
    Private Sub cmdPolitica_Modificar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPolitica_Modificar.Click
        If IsNothing(Grid_Politicas.CurrentRow) Then
            MsgBox("Falta seleccionar la Política", MsgBoxStyle.Information, Me.Text)
            Exit Sub
        End If
        ' The cell value is converted to Integer by the _Id_Politica parameter.
        _Guardar_Politica("_Cat_Politicas_Institucionales_Modificar", Grid_Politicas.CurrentRow.Cells("Id_Politica").Value)
    End Sub

    ''' <summary>
    ''' The checks run in order: function, number, text. Focus goes to the first empty box, and
    ''' nothing is sent until all three have values.
    ''' </summary>
    Private Sub _Guardar_Politica(ByVal _Procedimiento As String, ByVal _Id_Politica As Integer)
        If txtId_Funcion.Text.Trim = "" Then
            MsgBox("Falta especificar la Función", MsgBoxStyle.Information, Me.Text)
            Exit Sub
        End If
        If txtNum_Politica.Text.Trim = "" Then
            MsgBox("Falta especificar el Num. de Política", MsgBoxStyle.Information, Me.Text)
            txtNum_Politica.Focus()
            Exit Sub
        End If
        If txtPolitica.Text.Trim = "" Then
            MsgBox("Falta especificar la Política", MsgBoxStyle.Information, Me.Text)
            txtPolitica.Focus()
            Exit Sub
        End If

        ' Five parameters: function key, policy id (0 for a new one), trimmed number and text, and
        ' the current user.
        Dim vProcedimientos As New Procedimientos
        Dim vParametros(4) As Procedimientos.strucParametros
        vParametros(0).Agregar_Parametros("@Id_Funcion", txtId_Funcion.Text)
        vParametros(1).Agregar_Parametros("@Id_Politica", _Id_Politica)
        vParametros(2).Agregar_Parametros("@Num_Politica", txtNum_Politica.Text.Trim)
        vParametros(3).Agregar_Parametros("@Politica", txtPolitica.Text.Trim)
        vParametros(4).Agregar_Parametros("@Modifico", _Usuario.Id_Usuario)

        vProcedimientos._Actualizar_Datos(_Conexion, _Procedimiento, vParametros, True, Nothing)

        If vProcedimientos._Exito = Procedimientos.enumExito._Error Then
            MsgBox(vProcedimientos._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
        Else
            ' Reloading after success also empties the two boxes through _Cargar_Politicas.
            _Cargar_Politicas()
        End If

        vParametros = Nothing
        vProcedimientos = Nothing
    End Sub

    ''' <summary>
    ''' Nothing happens without a selected row. The prompt quotes the policy text before deleting.
    ''' </summary>
    Private Sub cmdPolitica_Eliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPolitica_Eliminar.Click
        If Not IsNothing(Grid_Politicas.CurrentRow) Then
            If MsgBox("Política: " & Grid_Politicas.CurrentRow.Cells("Politica").Value & vbCrLf & vbCrLf & _
                      "¿Eliminar este registro?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, Me.Text) = MsgBoxResult.Yes Then

                Dim vParametros(1) As Procedimientos.strucParametros
                Dim vProcedimientos As New Procedimientos

                ' Both keys come from the grid row itself, not from txtId_Funcion or the edit
                ' boxes.
                vParametros(0).Agregar_Parametros("@Id_Funcion", Grid_Politicas.CurrentRow.Cells("Id_Funcion").Value)
                vParametros(1).Agregar_Parametros("@Id_Politica", Grid_Politicas.CurrentRow.Cells("Id_Politica").Value)

                vProcedimientos._Actualizar_Datos(_Conexion, "_Cat_Politicas_Institucionales_Eliminar", vParametros, True, Nothing)

                If vProcedimientos._Exito = Procedimientos.enumExito._Error Then
                    MsgBox(vProcedimientos._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
                End If

                vParametros = Nothing
                vProcedimientos = Nothing

                ' The grid reloads even when the delete fails, so it always shows what is stored.
                _Cargar_Politicas()
            End If
        End If
    End Sub
#End Region
End Class
