' Maintains a catalog of programs, each with a three-character number, a description, a function
' and a status, in a child window that the main MDI window drives through its shared toolbar. The
' main window sends every toolbar or menu action to _Administrador_Eventos, which dispatches to
' navigation, create, edit, save, delete, search or print routines. Data flows from a stored
' procedure into vRs_Datos through _Cargar_Datos, and _Consultar then picks the row to show and
' sets which buttons are enabled. The current row index, the form status and a snapshot of the
' toolbar state are shared by all routines, and Activated uses that snapshot to restore the
' toolbar.
Imports NorveLor
Imports NorveLor.Data_Table
Public Class frmCat_Programas
    Private vControles As New Controles
    ''' <summary>
    ''' Six slots, indices 0 to 5, each filled in _Configuracion_Inicial_Fomulario, binding one
    ''' control to one column for display, save and delete.
    ''' </summary>
    Private vLista_Controles(5) As Controles.strucControles
    ''' <summary>
    ''' Tells close and save whether an edit is pending: Nuevo picks the insert procedure, Modificar
    ''' the update procedure, and Consultar means nothing to save.
    ''' </summary>
    Private vFormulario_Estatus As Controles.enumFormulario_Estatus
    Private vRs_Datos As DataTable
    Private vBarra_Herramientas As New Barra_Herramientas
    ''' <summary>
    ''' Snapshot of the shared toolbar taken after each action, so this form's button state can be
    ''' reapplied when it is activated again.
    ''' </summary>
    Private vBarra_Herramientas_Configuracion() As Barra_Herramientas.struc_Barra_Herramientas
    Private vMenus() As ToolStripMenuItem
    ''' <summary>
    ''' Column used to locate a row after a search or save, matched against vId_Valor.
    ''' </summary>
    Private vId_Campo As String = "Num_Programa"
    Private vId_Valor As String
    ''' <summary>
    ''' Position of the displayed row in vRs_Datos; -1 when the table is empty.
    ''' </summary>
    Private vId_Indice As Integer = -1
    Private vParametros_Consulta() As Procedimientos.strucParametros = Nothing


    Private vProcedimiento_Consultar As String = "_Cat_Programas"
    Private vProcedimiento_Buscar As String = "_Cat_Programas_Buscar"
    Private vProcedimiento_Guardar As String = "_Cat_Programas_Guardar"
    Private vProcedimiento_Modificar As String = "_Cat_Programas_Modificar"
    Private vProcedimiento_Eliminar As String = "_Cat_Programas_Eliminar"

    Public Sub New()
        InitializeComponent()

        ' The action toolbar belongs to the main window, so this form makes all of its buttons
        ' visible when it is created.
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

        ' Text and value lists are filled in step, so index 0 shows and stores the same value;
        ' with this single entry, _Nuevo selects it automatically.
        cboEstatus.Items.Add("ACTIVO")
        cboEstatus._Valores.Add("ACTIVO")

        Dim Obj As New Procedimientos
        Dim vRs_Funciones As New DataTable
        Dim i As Integer

        ' Loads the function list used by cboFuncion before the form is shown; if the call fails,
        ' a message is shown and the combo stays empty.
        Obj._Obtener_Datos(vRs_Funciones, _Conexion, "_Cat_Funciones", Nothing, True, Nothing)

        If Obj._Exito = Procedimientos.EnumResultado.ocurrio_un_error Then
            MsgBox(Obj._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
        Else
            ' Display text comes from Funcion and the stored value from Id_Funcion, added in the
            ' same order so that item i and value i match.
            For i = 0 To vRs_Funciones.Rows.Count - 1
                cboFuncion.Items.Add(vRs_Funciones.Rows(i)("Funcion"))
                cboFuncion._Valores.Add(vRs_Funciones.Rows(i)("Id_Funcion"))
            Next
        End If

        vRs_Funciones.Dispose()
        Obj = Nothing
    End Sub

#Region "Eventos"
    'Este evento se dispara cuando se termina de " Load "
    Private Sub frmFormulario_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Restores this form's saved button states on the shared toolbar and mirrors them onto the
        ' File and Edit menus, since another child window may have changed them.
        vBarra_Herramientas._Aplicar_Estatus(mdiPrincipal.Barra_Acciones, vBarra_Herramientas_Configuracion)
        vBarra_Herramientas._Sincronizar_con_Menu(vBarra_Herramientas_Configuracion, vMenus)
    End Sub

    Private Sub frmFormulario_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Centers the form inside the MDI parent, raised 100 pixels; for example, a parent 800
        ' high and a form 400 high give Top = 200 - 100 = 100.
        Me.Top = (Me.MdiParent.Height - Me.Height) / 2 - 100
        Me.Left = (Me.MdiParent.Width - Me.Width) / 2
    End Sub

    'Cuando una Ventana cierra
    Private Sub frmFormulario_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Dim vBarra_Herramientas As New Barra_Herramientas
        ' Hides and disables the shared toolbar once the form is gone, using a new local helper
        ' instead of the field.
        vBarra_Herramientas._Aplicar_Visible_Enabled(mdiPrincipal.Barra_Acciones, False, False)
        vBarra_Herramientas = Nothing
    End Sub

    'Se dispara cuando el formulario esta activo y se da X en el form
    Private Sub frmFormulario_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' With no pending edit, the window closes at once after the toolbar is hidden and its
        ' state saved.
        If vFormulario_Estatus = Controles.enumFormulario_Estatus.Consultar Then
            vBarra_Herramientas._Aplicar_Visible_Enabled(mdiPrincipal.Barra_Acciones, False, False)
            vBarra_Herramientas_Configuracion = vBarra_Herramientas._Obtener_Estatus(mdiPrincipal.Barra_Acciones)
            vBarra_Herramientas._Sincronizar_con_Menu(vBarra_Herramientas_Configuracion, vMenus)
        Else
            Select Case MsgBox("¿Desea guardar los cambios efectuados...?", MsgBoxStyle.YesNoCancel Or MsgBoxStyle.Question)
                ' A successful _Guardar reloads through _Cargar_Datos and _Consultar, which sets
                ' the status back to Consultar; if the status is still Nuevo or Modificar, the
                ' save failed, so the close is cancelled.
                Case MsgBoxResult.Yes : _Guardar()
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

    Private Sub frmFormulario_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Enter acts as Tab, moving to the next input control.
        If e.KeyData = Keys.Enter Then SendKeys.Send("{TAB}")
    End Sub
    Private Sub frmFormulario_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub
    ''' <summary>
    ''' Single entry point for main-window commands; after any action the resulting toolbar state is
    ''' captured and synced to the menus so Activated can restore it later.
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
            ' Cerrar here cancels the current edit by returning to consult mode; it does not close
            ' the window.
            Case mdiPrincipal.enumEventos.Cerrar : _Consultar(mdiPrincipal.enumEventos.Cerrar)
            Case mdiPrincipal.enumEventos.Vista_Prelimiar : _Imprimir_VistaPreliminar(enumImprimir.Vista_Preliminar)
            Case mdiPrincipal.enumEventos.Imprimir : _Imprimir_VistaPreliminar(enumImprimir.Imprimir)
            Case mdiPrincipal.enumEventos.Buscar : _Buscar()
        End Select
        vBarra_Herramientas_Configuracion = vBarra_Herramientas._Obtener_Estatus(mdiPrincipal.Barra_Acciones)
        vBarra_Herramientas._Sincronizar_con_Menu(vBarra_Herramientas_Configuracion, vMenus)
    End Sub
#End Region

#Region "REGISTROS"
    ''' <summary>
    ''' Each move sets the four navigation buttons for the new position and then redraws the bound
    ''' controls from row vId_Indice.
    ''' </summary>
    Private Sub _Mover_Registro_al_Inicio()
        mdiPrincipal.tbR_Inicial.Enabled = False
        mdiPrincipal.tbR_Anterior.Enabled = False
        mdiPrincipal.tbR_Siguiente.Enabled = True
        mdiPrincipal.tbR_Final.Enabled = True
        vId_Indice = 0
        vControles._Mostrar_Datos(vLista_Controles, vRs_Datos, vId_Indice)
    End Sub
    Private Sub _Mover_Registro_Anterior()
        mdiPrincipal.tbR_Inicial.Enabled = True
        mdiPrincipal.tbR_Anterior.Enabled = True
        mdiPrincipal.tbR_Siguiente.Enabled = True
        mdiPrincipal.tbR_Final.Enabled = True
        ' Going back from index 1 reaches 0, so First and Previous are disabled.
        vId_Indice = vId_Indice - 1
        If vId_Indice = 0 Then
            mdiPrincipal.tbR_Inicial.Enabled = False
            mdiPrincipal.tbR_Anterior.Enabled = False
        End If
        vControles._Mostrar_Datos(vLista_Controles, vRs_Datos, vId_Indice)
    End Sub
    Private Sub _Mover_Registro_Siguiente()
        mdiPrincipal.tbR_Inicial.Enabled = True
        mdiPrincipal.tbR_Anterior.Enabled = True
        mdiPrincipal.tbR_Siguiente.Enabled = True
        mdiPrincipal.tbR_Final.Enabled = True
        vId_Indice = vId_Indice + 1
        ' With 3 rows, moving from index 1 to 2 reaches Count - 1, which disables Next and Last.
        If vId_Indice = vRs_Datos.Rows.Count - 1 Then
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
        ' Last row is Count - 1; for example, 10 rows put the index at 9.
        vId_Indice = vRs_Datos.Rows.Count - 1
        vControles._Mostrar_Datos(vLista_Controles, vRs_Datos, vId_Indice)
    End Sub
#End Region

#Region "CRUD"
    Private Sub _Nuevo()
        vFormulario_Estatus = Controles.enumFormulario_Estatus.Nuevo
        ' Switches the bound controls to entry mode, disables every toolbar button and then
        ' re-enables only Save and Cancel, so navigation is impossible until the edit ends.
        vControles._Configurar(vLista_Controles, Controles.enumFormulario_Estatus.Nuevo, False, "Nuevo Programa", "")
        vBarra_Herramientas._Aplicar_Enabled(mdiPrincipal.Barra_Acciones, False)
        mdiPrincipal.tbR_Guardar.Enabled = True : mdiPrincipal.tbR_Cerrar.Enabled = True
        ' Records the current user's id in the status strip; the Modifico column is bound to the
        ' status bar in slot 5.
        tsModifico.Text = _Usuario.Id_Usuario
        If cboEstatus.Items.Count = 1 Then cboEstatus.SelectedIndex = 0
        txtNum_Programa.Focus()

    End Sub
    Private Sub _Modificar()
        vFormulario_Estatus = Controles.enumFormulario_Estatus.Modificar
        vControles._Configurar(vLista_Controles, Controles.enumFormulario_Estatus.Modificar, False, "Modificar Programa", "")
        vBarra_Herramientas._Aplicar_Enabled(mdiPrincipal.Barra_Acciones, False)
        mdiPrincipal.tbR_Guardar.Enabled = True : mdiPrincipal.tbR_Cerrar.Enabled = True
        tsModifico.Text = _Usuario.Id_Usuario
        ' Focus goes to the description because the program number is not meant to be edited here.
        txtPrograma.Focus()

    End Sub
    Private Sub _Guardar()
        txtPrograma.Focus()

        ' The trimmed number must be exactly three characters long; for example "07" or "1234" is
        ' rejected before any database call.
        If txtNum_Programa.Text.Trim.Length <> 3 Then
            MsgBox("El Num. de Programa debe contener 3 digítos", MsgBoxStyle.Information, Me.Text)
            Exit Sub
        End If

        Dim vProcedimiento As String = ""
        If vFormulario_Estatus = Controles.enumFormulario_Estatus.Nuevo Then
            vProcedimiento = vProcedimiento_Guardar
        ElseIf vFormulario_Estatus = Controles.enumFormulario_Estatus.Modificar Then
            vProcedimiento = vProcedimiento_Modificar
        End If

        ' In consult mode no procedure applies, so pressing Save does nothing.
        If vProcedimiento = "" Then Exit Sub

        ' After a successful save, the data is reloaded with the Buscar event, and _Cargar_Datos
        ' passes the typed number as vId_Valor so the saved record is shown again.
        If vControles._Guardar_Datos(_Conexion, vProcedimiento, vLista_Controles, Nothing) Then _Cargar_Datos(mdiPrincipal.enumEventos.Buscar)

    End Sub
    Private Sub _Eliminar()
        ' The status text shows the delete action only while the confirmation is open; it is reset
        ' to Consultar whatever the outcome.
        tsEstatus.Text = "Eliminar Programa"
        If MsgBox("¿Desea eliminar este Programa?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo, Me.Text) = MsgBoxResult.Yes Then
            If vControles._Eliminar_Datos(_Conexion, vProcedimiento_Eliminar, vLista_Controles, Nothing) Then
                ' Reloading with the Eliminar event keeps the same index unless it now falls past
                ' the end; for example, deleting row 4 of 5 leaves 4 rows, and the index moves
                ' back to 3.
                _Cargar_Datos(mdiPrincipal.enumEventos.Eliminar)
                MsgBox("Programa eliminado", MsgBoxStyle.Information, Me.Text)
            End If
        End If
        tsEstatus.Text = "Consultar"
    End Sub
#End Region

#Region "IMPRESIÓN"
    Private Sub _Imprimir_VistaPreliminar(ByVal _Enviar_A As Data_Table.enumImprimir)
        ' The view is narrowed to the displayed record so that the report prints only that
        ' program.
        vRs_Datos.DefaultView.RowFilter = "Id_Programa='" & txtId_Programa.Text & "'"

        __Generar_Reporte(New rptCat_Programas, vRs_Datos, Text, "", _Enviar_A, Nothing, Nothing, Nothing, Nothing, Nothing)

        ' Clearing the filter afterwards is needed because navigation, search and later prints all
        ' read the full table.
        vRs_Datos.DefaultView.RowFilter = ""

    End Sub
#End Region

#Region "BUSQUEDA"
    Private Sub _Buscar()

        ' Five column definitions for the search grid, indices 0 to 4, in the order they appear.
        Dim vColumnas(4) As Data_Grid.struc_Estilo_Columna
        vColumnas(0).Agregar_Columna("Id_Programa", "Id", True, DataGridViewAutoSizeColumnMode.None, 0, "", DataGridViewContentAlignment.MiddleLeft)
        vColumnas(1).Agregar_Columna("Num_Programa", "Programa", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleCenter)
        vColumnas(2).Agregar_Columna("Programa", "Descripción", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleLeft)
        vColumnas(3).Agregar_Columna("Funcion", "Función", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleLeft)
        vColumnas(4).Agregar_Columna("Estatus", "Estatus", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleCenter)


        Dim vFiltro As mdlFunciones.strucGenerar_Busqueda
        vFiltro._Agregar(vId_Campo, 1, True, True, True, True, vColumnas)
        Erase vColumnas


        ' The same report routine runs in search mode when given a filter, and returns the chosen
        ' value or Nothing if the search was cancelled.
        Dim vValores As String = __Generar_Reporte(New rptCat_Programas, vRs_Datos, Me.Text, "", Data_Table.enumImprimir.Vista_Preliminar, vFiltro, Nothing, Nothing, Nothing, Nothing)
        vFiltro = Nothing

        If Not IsNothing(vValores) Then
            vId_Valor = vValores
            ' An empty choice leaves the current record displayed; otherwise _Consultar locates
            ' the row whose Num_Programa equals the chosen value.
            If vId_Valor <> "" Then _Consultar(mdiPrincipal.enumEventos.Buscar)
        End If

    End Sub

#End Region

#Region "CONSULTAR"
    Private Sub _Configuracion_Inicial_Fomulario()
        Try
            ' Two top-level menus are kept in sync with the toolbar buttons.
            ReDim vMenus(1)
            vMenus(0) = mdiPrincipal.mnuP_Archivo : vMenus(1) = mdiPrincipal.mnuP_Edicion

            ' Each entry binds a control to a column; the function combo also names Funcion as its
            ' display column, and slot 5 writes the user id from the status bar into Modifico.
            vLista_Controles(0).Agregar_Control(txtId_Programa, True, False, False, "Clave", "Id_Programa", "", "", "")
            vLista_Controles(1).Agregar_Control(txtNum_Programa, True, True, True, "Programa", "Num_Programa", "", "", "")
            vLista_Controles(2).Agregar_Control(txtPrograma, True, True, True, "Descripción", "Programa", "", "", "")
            vLista_Controles(3).Agregar_Control(cboFuncion, True, True, True, "Función", "Id_Funcion", "Funcion", "", "")
            vLista_Controles(4).Agregar_Control(cboEstatus, True, True, True, "Estatus", "Estatus", "", "", "")
            vLista_Controles(5).Agregar_Control(Barra_Estado_Local, True, True, False, "No. de Usuario", "Modifico", "", "", "")

            ' First load of the table, positioned on the first row.
            _Cargar_Datos(mdiPrincipal.enumEventos.R_Inicial)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, Me.Text)
        End Try
    End Sub
    Private Sub _Consultar(ByVal _Posicion As mdiPrincipal.enumEventos)

        ' Every path back to browsing passes here, so the form status, control modes and toolbar
        ' are reset in this one place.
        vFormulario_Estatus = Controles.enumFormulario_Estatus.Consultar
        vControles._Configurar(vLista_Controles, Controles.enumFormulario_Estatus.Consultar, False, "Consultar", "")
        vBarra_Herramientas._Aplicar_Enabled(mdiPrincipal.Barra_Acciones, False)
        ' An empty table leaves only New enabled and the index at -1.
        If vRs_Datos.Rows.Count = 0 Then
            vId_Indice = -1
            mdiPrincipal.tbR_Nuevo.Enabled = True
        Else
            mdiPrincipal.tbR_Nuevo.Enabled = True : mdiPrincipal.tbR_Modificar.Enabled = True : mdiPrincipal.tbR_Eliminar.Enabled = True : mdiPrincipal.tbR_Imprimir.Enabled = True
            mdiPrincipal.tbR_Vista_Previa.Enabled = True : mdiPrincipal.tbR_Buscar.Enabled = True
            If _Posicion = mdiPrincipal.enumEventos.R_Inicial Then
                vId_Indice = 0
            ElseIf _Posicion = mdiPrincipal.enumEventos.R_Final Then
                vId_Indice = vRs_Datos.Rows.Count - 1
            ElseIf _Posicion = mdiPrincipal.enumEventos.Buscar Then
                ' The index is looked up by matching vId_Campo against vId_Valor, set by a search
                ' or by _Cargar_Datos from the typed number.
                vId_Indice = vControles._Mover_Registro_xBusqueda(vRs_Datos, vId_Campo, vId_Valor)
            ElseIf _Posicion = mdiPrincipal.enumEventos.Eliminar Then
                If vId_Indice > vRs_Datos.Rows.Count - 1 Then vId_Indice = vId_Indice - 1
            End If
            ' With a single row, the navigation buttons keep the disabled state set above.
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
        vControles._Mostrar_Datos(vLista_Controles, vRs_Datos, vId_Indice)
        ' Shows the row count of the full table, for example "12 registros".
        tsNo_Registros.Text = vRs_Datos.Rows.Count & " registros"
    End Sub
    Private Sub _Cargar_Datos(ByVal _Evento As mdiPrincipal.enumEventos)

        Dim Obj As New Procedimientos

        ' The table is fully reloaded after every save or delete, so the index has to be set again
        ' by _Consultar.
        Obj._Obtener_Datos(vRs_Datos, _Conexion, vProcedimiento_Consultar, Nothing, True, Nothing)

        If Obj._Exito = Procedimientos.EnumResultado.ocurrio_un_error Then
            MsgBox(Obj._Mensaje_Error, MsgBoxStyle.Information, Me.Text)
        Else
            ' The number in the text box is passed on so a Buscar reload can return to the record
            ' just saved; a failed load shows the error and leaves the form in its current mode.
            vId_Valor = txtNum_Programa.Text
            _Consultar(_Evento)
        End If

        Obj = Nothing
    End Sub

#End Region
End Class
