' Maintains a catalog of funding sources inside an MDI parent. All rows are loaded from a stored
' procedure into vRs_Datos, and one row at a time is shown through the bound control list at
' position vId_Indice. For the shown source, the form loads its subsources, and for the selected
' subsource it loads its items (partidas). The parent's toolbar and menus drive the form through
' _Administrador_Eventos, which dispatches to navigation, insert, modify, save, delete, search and
' print handlers, then copies the resulting toolbar state into the menus. vFormulario_Estatus
' records whether the form is consulting, inserting or modifying, and saving or deleting reloads
' the table and returns it to consult mode. The aConfiguracion_Inicial event must arrive first,
' because it fills the control list, the menu array and the data tables the other handlers read.
Imports NorveLor
Imports NorveLor.Procedimientos


Public Class frmCat_Fuentes
    ' ------------------------------------------------------------------------------------------
    ' --- Declaracion de variables de uso generico
    ' ------------------------------------------------------------------------------------------
    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Makes the twelve record buttons of the parent's toolbar visible when the form is
        ' created; which of them are enabled is decided later by _Consultar, the navigation
        ' methods and the edit methods.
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

    End Sub
    ' -- Variables que ocupa el formulario
    Private vControles As New Controles()
    ''' <summary>
    ''' Five entries, indices 0 to 4, filled in _Configuracion_Inicial_Fomulario; the Controles
    ''' helper shows, saves and deletes data through this list, so its order and size must match the
    ''' registrations there.
    ''' </summary>
    Private vLista_Controles(4) As Controles.strucControles
    ''' <summary>
    ''' Current mode of the form: consult, insert or modify; FormClosing and _Guardar branch on it,
    ''' and only _Consultar sets it back to consult.
    ''' </summary>
    Private vFormulario_Estatus As Controles.enumFormulario_Estatus
    ''' <summary>
    ''' vRs_Datos holds every source row; vRs_Subfuentes and vRs_Partidas hold the detail rows for
    ''' the shown source and the selected subsource, and they are bound directly as the grids' data
    ''' sources.
    ''' </summary>
    Private vRs_Datos, vRs_Subfuentes, vRs_Partidas As DataTable

    Private vBarra_Herramientas As New Barra_Herramientas
    ''' <summary>
    ''' Snapshot of this form's toolbar state, taken after every event and reapplied on Activated,
    ''' so switching between MDI children restores the buttons this form had.
    ''' </summary>
    Private vBarra_Herramientas_Configuracion() As Barra_Herramientas.struc_Barra_Herramientas
    Private vMenus() As ToolStripMenuItem

    ' --- Nombre del campo llave, con este valor se realizaran todas las operacione de busqueda
    Private vId_Campo As String = "Num_Fuente"
    ''' <summary>
    ''' Key value to locate after a reload or a search; it is compared against the vId_Campo column
    ''' of vRs_Datos.
    ''' </summary>
    Private vId_Valor As String
    ''' <summary>
    ''' Zero-based row of vRs_Datos currently shown; -1 means no row, as when the table is empty.
    ''' </summary>
    Private vId_Indice As Integer = -1

    ' -- Variable que almacena los parametros de consulta
    Private vParametros_Consulta() As strucParametros = Nothing

    ''' <summary>
    ''' Stored procedure names for the catalog operations, passed to the Procedimientos and
    ''' Controles helpers.
    ''' </summary>
    Private vProcedimiento_Consultar As String = "_Cat_Fuentes"
    Private vProcedimiento_Buscar As String = "_Cat_Fuentes_Buscar"
    Private vProcedimiento_Guardar As String = "_Cat_Fuentes_Guardar"
    Private vProcedimiento_Modificar As String = "_Cat_Fuentes_Modificar"
    Private vProcedimiento_Eliminar As String = "_Cat_Fuentes_Eliminar"

    ''' <summary>
    ''' Reapplies the saved toolbar snapshot to the shared toolbar when this form regains focus,
    ''' then mirrors the same snapshot onto the File and Edit menus.
    ''' </summary>
    Private Sub frmFormulario_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        vBarra_Herramientas._Aplicar_Estatus(mdiPrincipal.Barra_Acciones, vBarra_Herramientas_Configuracion)

        vBarra_Herramientas._Sincronizar_con_Menu(vBarra_Herramientas_Configuracion, vMenus)
    End Sub
    Private Sub frmFormulario_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Centers the form horizontally and places it 100 pixels above vertical center; for
        ' example, a parent 800 high and a form 400 high gives Top = (800 - 400) / 2 - 100 = 100.
        Me.Top = (Me.MdiParent.Height - Me.Height) / 2 - 100
        Me.Left = (Me.MdiParent.Width - Me.Width) / 2
    End Sub
    Private Sub frmFormulario_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Uses a fresh local helper instead of the field to hide and disable the shared toolbar
        ' buttons once the form has closed.
        Dim vBarra_Herramientas As Barra_Herramientas = New Barra_Herramientas

        'Establece botones de la barra de herramientas
        vBarra_Herramientas._Aplicar_Visible_Enabled(mdiPrincipal.Barra_Acciones, False, False)

        vBarra_Herramientas = Nothing
    End Sub
    ''' <summary>
    ''' In consult mode the form closes freely. Otherwise the user chooses: Yes saves and allows
    ''' closing only if the save succeeded, Cancel keeps the form open, and No discards the edits
    ''' and closes.
    ''' </summary>
    Private Sub frmFormulario_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim Button As MsgBoxResult

        If vFormulario_Estatus = Controles.enumFormulario_Estatus.Consultar Then

            'Establece botones de la barra de herramientas
            vBarra_Herramientas._Aplicar_Visible_Enabled(mdiPrincipal.Barra_Acciones, False, False)

            vBarra_Herramientas_Configuracion = vBarra_Herramientas._Obtener_Estatus(mdiPrincipal.Barra_Acciones)

            vBarra_Herramientas._Sincronizar_con_Menu(vBarra_Herramientas_Configuracion, vMenus)
        Else
            Button = MsgBox("¿Desea guardar los cambios efectuados...?", MsgBoxStyle.ApplicationModal + MsgBoxStyle.YesNoCancel + MsgBoxStyle.Question)

            If Button = MsgBoxResult.Yes Then

                _Guardar()


                ' _Guardar reaches consult mode only through a successful save and reload, so a
                ' status still in insert or modify means the save failed, and closing is cancelled
                ' to keep the user's edits.
                If vFormulario_Estatus = Controles.enumFormulario_Estatus.Consultar Then
                    ' Establece botones de la barra de herramientas
                    vBarra_Herramientas._Aplicar_Visible_Enabled(mdiPrincipal.Barra_Acciones, False, False)

                    vBarra_Herramientas_Configuracion = vBarra_Herramientas._Obtener_Estatus(mdiPrincipal.Barra_Acciones)

                    vBarra_Herramientas._Sincronizar_con_Menu(vBarra_Herramientas_Configuracion, vMenus)
                Else
                    e.Cancel = True
                End If
                
            ElseIf Button = MsgBoxResult.Cancel Then
                e.Cancel = True
            ElseIf Button = MsgBoxResult.No Then
                ' Establece botones de la barra de herramientas
                vBarra_Herramientas._Aplicar_Visible_Enabled(mdiPrincipal.Barra_Acciones, False, False)

                vBarra_Herramientas_Configuracion = vBarra_Herramientas._Obtener_Estatus(mdiPrincipal.Barra_Acciones)

                vBarra_Herramientas._Sincronizar_con_Menu(vBarra_Herramientas_Configuracion, vMenus)
            End If
        End If

    End Sub
    Private Sub frmFormulario_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Enter moves focus to the next control by sending a Tab keystroke.
        If e.KeyData = Keys.Enter Then
            SendKeys.Send("{TAB}")
        End If
    End Sub
    Private Sub frmFormulario_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        ' Escape closes through the normal path, so FormClosing still asks about unsaved edits.
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub
    ''' <summary>
    ''' Single entry point for the parent's toolbar and menu commands. Whatever handler runs, the
    ''' final toolbar state is then captured and copied to the menus, so each handler only needs to
    ''' set buttons.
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
                ' For this form, Cerrar means leaving edit mode: _Consultar keeps vId_Indice
                ' unchanged for this event and redisplays that row from vRs_Datos, dropping
                ' unsaved edits without querying again.
                _Consultar(mdiPrincipal.enumEventos.Cerrar)

            Case mdiPrincipal.enumEventos.Vista_Prelimiar
                _Imprimir_VistaPreliminar(Data_Table.enumImprimir.Pantalla)

            Case mdiPrincipal.enumEventos.Imprimir
                _Imprimir_VistaPreliminar(Data_Table.enumImprimir.Impresora)

            Case mdiPrincipal.enumEventos.Buscar
                _Buscar()

        End Select

        vBarra_Herramientas_Configuracion = vBarra_Herramientas._Obtener_Estatus(mdiPrincipal.Barra_Acciones)

        vBarra_Herramientas._Sincronizar_con_Menu(vBarra_Herramientas_Configuracion, vMenus)
    End Sub
    ''' <summary>
    ''' The navigation methods adjust vId_Indice and the arrow buttons. Bounds are kept by disabling
    ''' buttons at the ends rather than by checks here.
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


        ' Example: from index 1 the index becomes 0, so First and Previous are disabled again.
        vId_Indice -= 1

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

        vId_Indice += 1

        ' Example: with 5 rows, moving from index 3 to 4 reaches Count - 1, so Next and Last are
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
    ''' Switches to insert mode: Controles prepares the bound controls for a new entry, and only
    ''' Save and Close stay enabled. The detail buttons are hidden and the detail tables emptied,
    ''' because a new source has no subsources yet.
    ''' </summary>
    Private Sub _Nuevo()
        Dim _Continuar As Boolean

        vFormulario_Estatus = Controles.enumFormulario_Estatus.Insertar

        vControles._Configurar(vLista_Controles, Controles.enumFormulario_Estatus.Insertar, _Continuar, "Nueva Fuente")


        vBarra_Herramientas._Aplicar_Enabled(mdiPrincipal.Barra_Acciones, False)

        mdiPrincipal.tbR_Guardar.Enabled = True
        mdiPrincipal.tbR_Cerrar.Enabled = True

        ' Shows the current user's id as the modifier of the record being edited.
        tsModifico.Text = _Usuario.Id_Usuario

        cmdSub_Agregar.Visible = False
        cmdSub_Consultar.Visible = False
        cmdSub_Eliminar.Visible = False
        ' Clears the rows in place, which requires vRs_Subfuentes and vRs_Partidas to have been
        ' filled by an earlier display.
        vRs_Subfuentes.Rows.Clear()

        cmdPartida_Agregar.Visible = False
        cmdPartida_Eliminar.Visible = False
        vRs_Partidas.Rows.Clear()


        txtNum_Fuente.Focus()
    End Sub
    ''' <summary>
    ''' Switches to modify mode on the shown row: it keeps the control values and detail buttons,
    ''' leaves only Save and Close enabled, and stamps the current user as modifier.
    ''' </summary>
    Private Sub _Modificar()
        Dim _Continuar As Boolean

        vFormulario_Estatus = Controles.enumFormulario_Estatus.Modificar

        ' Establece botones de la barra de herramientas
        vControles._Configurar(vLista_Controles, Controles.enumFormulario_Estatus.Modificar, _Continuar, "Modificar Fuente")

        ' Establece botones de la barra de herramientas
        vBarra_Herramientas._Aplicar_Enabled(mdiPrincipal.Barra_Acciones, False)

        mdiPrincipal.tbR_Guardar.Enabled = True
        mdiPrincipal.tbR_Cerrar.Enabled = True

        tsModifico.Text = _Usuario.Id_Usuario

        txtFuente.Focus()

    End Sub
    ''' <summary>
    ''' Picks the insert or modify procedure by mode; in consult mode nothing is saved. After a
    ''' successful save, all rows are reloaded with the Buscar event, so _Consultar finds the saved
    ''' row by its Num_Fuente and returns the form to consult mode.
    ''' </summary>
    Private Sub _Guardar()
        Dim _Procedimiento As String = ""

        If vFormulario_Estatus = Controles.enumFormulario_Estatus.Insertar Then
            _Procedimiento = vProcedimiento_Guardar
        ElseIf vFormulario_Estatus = Controles.enumFormulario_Estatus.Modificar Then
            _Procedimiento = vProcedimiento_Modificar
        End If

        If _Procedimiento <> "" Then
            If vControles._Guardar_Datos(_Conexion, _Procedimiento, vLista_Controles) Then
                ' Cargamos los datos generales de la fuente
                _Cargar_Datos(mdiPrincipal.enumEventos.Buscar)
            End If
        End If

    End Sub
    ''' <summary>
    ''' Asks for confirmation, deletes through Controles, then reloads with the Eliminar event so
    ''' the same index shows the row that followed. Example: with 3 rows, deleting index 2 leaves 2
    ''' rows; 2 &gt; 1, so the index steps back to 1.
    ''' </summary>
    Private Sub _Eliminar()
        tsEstatus.Text = "Eliminar Fuente de Financiamiento"

        If MsgBox("¿Desea eliminar esta Fuente de Financiamiento?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, Me.Text) = MsgBoxResult.Yes Then
            If vControles._Eliminar_Datos(_Conexion, vProcedimiento_Eliminar, vLista_Controles) Then
                _Cargar_Datos(mdiPrincipal.enumEventos.Eliminar)

                MsgBox("Fuente de Financiamiento eliminada", MsgBoxStyle.Information, Me.Text)
            End If
        End If

        ' The status text returns to Consultar whether or not the user confirmed.
        tsEstatus.Text = "Consultar"
    End Sub
    ''' <summary>
    ''' Prints or previews the shown source, with its subsources as a subreport. The default view of
    ''' vRs_Datos is filtered to the current Id_Fuente only for the report call, and the filter is
    ''' cleared afterward so the full table is seen again.
    ''' </summary>
    Private Sub _Imprimir_VistaPreliminar(ByVal _Enviar_A As Data_Table.enumImprimir)
        'Generamos el formato a la matriz de fuentes
        Dim vSubReportes(0) As Data_Table.struc_SubReportes

        ' The subreport takes the subsource grid's current table, so it matches what the grid
        ' displays.
        vSubReportes(0).Agregar_Parametros(CType(Grid_Subfuentes.DataSource, DataTable), "rptCat_Subfuentes.rpt")

        vRs_Datos.DefaultView.RowFilter = "Id_Fuente='" & txtId_Fuente.Text & "'"

        Dim _Reporte As New rptCat_Fuentes

        __Generar_Reporte(_Reporte, vRs_Datos, Text, "", _Enviar_A, Nothing, Nothing, Nothing, Nothing, vSubReportes)

        vRs_Datos.DefaultView.RowFilter = ""

        'Liberamos el arreglo de subreportes
        vSubReportes = Nothing
    End Sub
    ''' <summary>
    ''' Opens a search over vRs_Datos through __Generar_Reporte, passing a three-column result
    ''' layout and the key field. A non-Nothing, non-empty return is taken as the chosen Num_Fuente,
    ''' and _Consultar then positions on that row.
    ''' </summary>
    Private Sub _Buscar()
        Dim _Clave As String
        'Para ubicar la posicion del registro y centrarlo en el grid de resultados
        Dim vColumnas(2) As Data_Grid.struc_Estilo_Columna

        vColumnas(0).Agregar_Columna("Id_Fuente", "", True, DataGridViewAutoSizeColumnMode.NotSet, 0, "", DataGridViewContentAlignment.MiddleLeft)
        vColumnas(1).Agregar_Columna("Num_Fuente", "Fuente", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleCenter)
        vColumnas(2).Agregar_Columna("Fuente", "Descripción", True, DataGridViewAutoSizeColumnMode.Fill, 0, "", DataGridViewContentAlignment.MiddleLeft)

        Dim vClaves As New strucGenerar_Busqueda
        With vClaves
            ._Agregar(vId_Campo, 0, True, True, True, True, vColumnas)
        End With
        vColumnas = Nothing


        ' The call returns the selected key as a string, or Nothing; both the Nothing check and
        ' the empty-string check below must pass before repositioning.
        _Clave = __Generar_Reporte(New rptCat_Fuentes, vRs_Datos, Text, "", Data_Table.enumImprimir.Pantalla, vClaves)

        vClaves = Nothing


        If Not IsNothing(_Clave) Then
            vId_Valor = _Clave

            If vId_Valor <> "" Then
                _Consultar(mdiPrincipal.enumEventos.Buscar)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Runs once on aConfiguracion_Inicial. It registers the menus and the five bound controls,
    ''' loads the catalog positioned on the first row, and then styles both grids. Any exception is
    ''' shown in a message box rather than propagated.
    ''' </summary>
    Private Sub _Configuracion_Inicial_Fomulario()
        Try
            ' Two menus, File and Edit, are synchronized with the toolbar after each event.
            ReDim vMenus(1)
            vMenus(0) = mdiPrincipal.mnuP_Archivo
            vMenus(1) = mdiPrincipal.mnuP_Edicion

            ' Each entry pairs a control with a caption and a column of vRs_Datos. The boolean
            ' flags differ for the Id_Fuente key and for the modifier field, and their meaning is
            ' defined in Controles.
            vLista_Controles(0).Agregar_Control(txtId_Fuente, True, False, False, "Clave", "Id_Fuente")
            vLista_Controles(1).Agregar_Control(txtNum_Fuente, True, True, True, "Fuente", "Num_Fuente")
            vLista_Controles(2).Agregar_Control(txtFuente, True, True, True, "Descripción", "Fuente")
            vLista_Controles(3).Agregar_Control(txtTipo, True, True, True, "Tipo de Financiamiento", "Tipo")

            ' The local status bar is bound to the Modifico column, which holds the user number of
            ' the last modification.
            vLista_Controles(4).Agregar_Control(Barra_Estado_Local, True, True, False, "No. de Usuario", "Modifico")

            ' Cargamos los datos generales
            _Cargar_Datos(mdiPrincipal.enumEventos.R_Inicial)


            'Formateamos las grids
            Dim vClase_Grid As Data_Grid = New Data_Grid
            ' Two column styles for the subsource grid; the array is then resized to one for the
            ' items grid.
            Dim vColumnas(1) As NorveLor.Data_Grid.struc_Estilo_Columna

            vColumnas(0).Agregar_Columna("Num_Subfuente", "Fuente", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleCenter)
            vColumnas(1).Agregar_Columna("Subfuente", "Descripción", True, DataGridViewAutoSizeColumnMode.Fill, 0, "", DataGridViewContentAlignment.MiddleLeft)

            vClase_Grid._Aplicar_Estilo(Grid_Subfuentes, vColumnas)

            ReDim vColumnas(0)

            vColumnas(0).Agregar_Columna("Num_Partida", "Partida", True, DataGridViewAutoSizeColumnMode.Fill, 0, "", DataGridViewContentAlignment.MiddleCenter)

            vClase_Grid._Aplicar_Estilo(Grid_Partidas, vColumnas)

            'Liberamos los objetos
            vColumnas = Nothing
            vClase_Grid = Nothing

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, Me.Text)
        End Try
    End Sub
    ''' <summary>
    ''' Puts the form in consult mode, leaves all toolbar buttons disabled, and re-enables only
    ''' those valid for the data. vId_Indice is then set from the triggering event: first row, last
    ''' row, row found by key, or after a delete one step back if it passed the end. Any other event
    ''' keeps the current index.
    ''' </summary>
    Private Sub _Consultar(ByVal _Posicion As mdiPrincipal.enumEventos)
    
        vFormulario_Estatus = Controles.enumFormulario_Estatus.Consultar

        ' Establece botones de la barra de herramientas
        vControles._Configurar(vLista_Controles, Controles.enumFormulario_Estatus.Consultar, , "Consultar")

        ' Establece botones de la barra de herramientas
        vBarra_Herramientas._Aplicar_Enabled(mdiPrincipal.Barra_Acciones, False)


        ' With no rows the index becomes -1, only New is enabled, and the detail buttons are
        ' hidden.
        If vRs_Datos.Rows.Count = 0 Then
            vId_Indice = -1
            mdiPrincipal.tbR_Nuevo.Enabled = True
            cmdSub_Agregar.Visible = False
            cmdSub_Consultar.Visible = False
            cmdSub_Eliminar.Visible = False
            cmdPartida_Agregar.Visible = False
            cmdPartida_Eliminar.Visible = False
        Else
            cmdSub_Agregar.Visible = True
            cmdSub_Consultar.Visible = True
            cmdSub_Eliminar.Visible = True
            cmdPartida_Agregar.Visible = True
            cmdPartida_Eliminar.Visible = True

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
                ' Controles searches the vId_Campo column for vId_Valor and returns the matching
                ' row index.
                vId_Indice = vControles._Mover_Registro_xBusqueda(vRs_Datos, vId_Campo, vId_Valor)

            ElseIf _Posicion = mdiPrincipal.enumEventos.Eliminar Then
                If vId_Indice > vRs_Datos.Rows.Count - 1 Then
                    vId_Indice -= 1
                End If
            End If

            ' With exactly one row none of these branches run, so all four navigation buttons stay
            ' disabled.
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

        'Desplegamos los datos generales y las subfuentes
        _Mostrar_Mas_Datos()

        ' Barra de estado
        tsNo_Registros.Text = vRs_Datos.Rows.Count & " registros"
    End Sub
    ''' <summary>
    ''' Queries the whole catalog again into vRs_Datos. On error a message is shown and
    ''' vFormulario_Estatus is left unchanged, which FormClosing relies on to detect a failed save.
    ''' </summary>
    Private Sub _Cargar_Datos(ByVal _Evento As mdiPrincipal.enumEventos)
        Dim vClases_Procedimientos As New Procedimientos

        vClases_Procedimientos._Obtener_Datos(vRs_Datos, _Conexion, vProcedimiento_Consultar)

        If vClases_Procedimientos._Exito = enumResultado.Error Then
            MsgBox(vClases_Procedimientos._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
        Else
            ' Se determina que clave se utilizara en la posiscionde datos
            vId_Valor = txtNum_Fuente.Text

            ' Consulta el estatus del formualrio
            _Consultar(_Evento)
        End If

        vClases_Procedimientos = Nothing
    End Sub
    ''' <summary>
    ''' Shows row vId_Indice in the bound controls, then loads the subsources for that source and
    ''' the items for the selected subsource; this order matters because each load reads what the
    ''' previous step put on screen.
    ''' </summary>
    Private Sub _Mostrar_Mas_Datos()

        'Desplegamos los datos generales de la fuente
        vControles._Mostrar_Datos(vLista_Controles, vRs_Datos, vId_Indice)

        _Cargar_Subfuentes()

        _Cargar_Partidas()
    End Sub
    Private Sub _Cargar_Subfuentes()
        Dim vClases_Procedimientos As New Procedimientos

        ' Filters by txtId_Fuente.Text, so _Mostrar_Datos must already have filled that box for
        ' the current row.
        vClases_Procedimientos._Obtener_Datos(vRs_Subfuentes, _
                                              _Conexion, _
                                              "_Cat_Subfuentes_Buscar_xIdFuente", _
                                              "@Id_Fuente", _
                                              txtId_Fuente.Text)

        If vClases_Procedimientos._Exito = enumResultado.Error Then
            MsgBox(vClases_Procedimientos._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
        Else
            Grid_Subfuentes.DataSource = vRs_Subfuentes
        End If

        vClases_Procedimientos = Nothing
    End Sub
    ''' <summary>
    ''' Reloads the items grid for the subsource in the grid's current row.
    ''' </summary>
    Private Sub _Cargar_Partidas()
        Dim vClases_Procedimientos As New Procedimientos

        'Si la grid de subfuentes esta vacia
        If IsNothing(Grid_Subfuentes.CurrentRow) Then
            ' Without a current subsource, the query still runs with an id of 0, so the items grid
            ' is rebound rather than left showing the previous subsource's items.
            vClases_Procedimientos._Obtener_Datos(vRs_Partidas, _
                                      _Conexion, _
                                      "_Cat_Subfuentes_Partidas_Buscar_xIdSubfuente", _
                                      "@Id_Subfuente", _
                                      0)
        Else

            vClases_Procedimientos._Obtener_Datos(vRs_Partidas, _
                                                  _Conexion, _
                                                  "_Cat_Subfuentes_Partidas_Buscar_xIdSubfuente", _
                                                  "@Id_Subfuente", _
                                                  Grid_Subfuentes.CurrentRow.Cells("Id_Subfuente").Value)
        End If

        If vClases_Procedimientos._Exito = enumResultado.Error Then
            MsgBox(vClases_Procedimientos._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
        Else
            Grid_Partidas.DataSource = vRs_Partidas
        End If

        vClases_Procedimientos = Nothing

    End Sub

    ''' <summary>
    ''' Opens the subsource dialog in add mode for the shown source; the subsource list is reloaded
    ''' only when the dialog reports _Ok.
    ''' </summary>
    Private Sub cmdSub_Agregar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSub_Agregar.Click
        Dim vForm As New frmCat_Subfuentes

        vForm.Text = txtFuente.Text
        vForm._Id_Fuente = txtId_Fuente.Text
        vForm._Accion = frmCat_Subfuentes.enumAccion.Guardar

        vForm.ShowDialog()

        If vForm._Ok = True Then
            _Cargar_Subfuentes()
        End If
        ' A form shown with ShowDialog is hidden rather than disposed when it closes, so it is
        ' closed and disposed explicitly here.
        vForm.Close()
        vForm.Dispose()
        vForm = Nothing
    End Sub
    ''' <summary>
    ''' Opens the subsource dialog in consult mode, prefilled from the selected grid row; it does
    ''' nothing when the grid has no current row.
    ''' </summary>
    Private Sub cmdSub_Consultar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSub_Consultar.Click
        If Not IsNothing(Grid_Subfuentes.CurrentRow) Then

            Dim vForm As New frmCat_Subfuentes

            vForm.Text = txtFuente.Text
            vForm._Accion = frmCat_Subfuentes.enumAccion.Consultar
            vForm._Id_Fuente = txtId_Fuente.Text
            vForm._Id_Subfuente = Grid_Subfuentes.CurrentRow.Cells("Id_Subfuente").Value

            vForm.txtNum_Subfuente.Text = Grid_Subfuentes.CurrentRow.Cells("Num_Subfuente").Value
            vForm.txtSubfuente.Text = Grid_Subfuentes.CurrentRow.Cells("Subfuente").Value

            vForm.ShowDialog()

            If vForm._Ok = True Then
                _Cargar_Subfuentes()
            End If

            vForm.Close()
            vForm.Dispose()
            vForm = Nothing
        End If
    End Sub
    ''' <summary>
    ''' Same flow as consulting, but the dialog is opened in delete mode; any confirmation and the
    ''' deletion itself happen inside frmCat_Subfuentes.
    ''' </summary>
    Private Sub cmdSub_Eliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSub_Eliminar.Click
        
        If Not IsNothing(Grid_Subfuentes.CurrentRow) Then

            Dim vForm As New frmCat_Subfuentes

            vForm.Text = txtFuente.Text
            vForm._Accion = frmCat_Subfuentes.enumAccion.Eliminar
            vForm._Id_Fuente = txtId_Fuente.Text
            vForm._Id_Subfuente = Grid_Subfuentes.CurrentRow.Cells("Id_Subfuente").Value

            vForm.txtNum_Subfuente.Text = Grid_Subfuentes.CurrentRow.Cells("Num_Subfuente").Value
            vForm.txtSubfuente.Text = Grid_Subfuentes.CurrentRow.Cells("Subfuente").Value

            vForm.ShowDialog()

            If vForm._Ok = True Then
                _Cargar_Subfuentes()
            End If

            vForm.Close()
            vForm.Dispose()
            vForm = Nothing
        End If
    End Sub
    Private Sub Grid_Subfuentes_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Grid_Subfuentes.CellDoubleClick
        ' A double-click on any cell reuses the consult path for the current row.
        cmdSub_Consultar_Click(sender, New EventArgs)
    End Sub


    ''' <summary>
    ''' Opens the items dialog for the selected subsource, using that subsource's name as the title;
    ''' the items are reloaded only when the dialog reports _Ok.
    ''' </summary>
    Private Sub cmdPartida_Agregar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPartida_Agregar.Click
        If Not IsNothing(Grid_Subfuentes.CurrentRow) Then

            Dim vForm As New frmCat_Subfuentes_Partidas

            vForm._Id_Subfuente = Grid_Subfuentes.CurrentRow.Cells("Id_Subfuente").Value
            vForm.Text = Grid_Subfuentes.CurrentRow.Cells("Subfuente").Value
            vForm.ShowDialog()

            If vForm._Ok = True Then
                _Cargar_Partidas()
            End If

            vForm.Close()
            vForm.Dispose()
            vForm = Nothing
        End If
    End Sub
    ''' <summary>
    ''' Deletes every selected item of the current subsource, one stored procedure call per row. A
    ''' failing row shows its error and the loop continues, and then the items grid is reloaded.
    ''' </summary>
    Private Sub cmdPartida_Eliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPartida_Eliminar.Click
        If Not IsNothing(Grid_Partidas.CurrentRow) Then

            If MsgBox("¿Desea eliminar las partidas seleccionadas?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, Text) = MsgBoxResult.Yes Then

                Dim vClase_Procedimientos As New Procedimientos
                Dim vParametros(2) As strucParametros

                For _Elemento As Integer = 0 To Grid_Partidas.SelectedRows.Count - 1
                    ' Each iteration replaces the array with a fresh two-element one holding only
                    ' this row's parameters.
                    ReDim vParametros(1)

                    vParametros(0).Agregar_Parametros("@Id_Subfuente", Grid_Subfuentes.CurrentRow.Cells("Id_Subfuente").Value)
                    ' Example: with three rows selected, the procedure runs three times with the
                    ' same Id_Subfuente and each row's Id_Partida.
                    vParametros(1).Agregar_Parametros("@Id_Partida", Grid_Partidas.SelectedRows(_Elemento).Cells("Id_Partida").Value)

                    vClase_Procedimientos._Actualizar_Datos(_Conexion, "_Cat_Subfuentes_Partidas_Eliminar", vParametros)

                    If vClase_Procedimientos._Exito = enumResultado.Error Then
                        MsgBox(vClase_Procedimientos._Mensaje_Error, MsgBoxStyle.Exclamation, Text)
                    End If
                Next

                'Actualizamos la grid de partidas
                _Cargar_Partidas()

                MsgBox("Partida eliminada correctamente", MsgBoxStyle.Information, Text)


                vParametros = Nothing
                vClase_Procedimientos = Nothing
            End If
        End If
    End Sub

    Private Sub Grid_Subfuentes_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid_Subfuentes.SelectionChanged
        ' Each change of the selected subsource reloads its items, keeping the items grid in step
        ' with the subsource grid.
        _Cargar_Partidas()
    End Sub
End Class
