' Maintains one catalog table through a single MDI child form: records loaded by a stored
' procedure are shown one at a time, and the user can browse, add, change, delete, print and
' search them using the parent's shared toolbar. The parent drives everything through
' _Administrador_Eventos, which sends each event to a private routine and then stores the toolbar
' state and copies it to the menus. _Configuracion_Inicial_Fomulario must run before any other
' event, because it fills vMenus and vLista_Controles and does the first load into vRs_Datos,
' which the navigation and display routines read. The shared state is vRs_Datos (loaded rows),
' vId_Indice (current row) and vFormulario_Estatus (Consulta, Alta or Modificacion), which decides
' both the procedure _Guardar runs and whether closing asks to save.
Imports System
Imports System.Data
Imports System.Windows.Forms
Imports System.Data.DataRow
Imports System.Data.SqlClient
Imports NorveLor

''' <summary>
''' Keeps no toolbar of its own; every button it turns on or off belongs to mdiPrincipal, so the
''' form has to reapply and clear those buttons as it gains focus and closes.
''' </summary>
Public Class frmCat_DES_EDU
    '--------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------'
    '-------------------------------------------------------------------------------------- DECLARACION DE VARIABLES ------------------------------------------------------------------------------'
    '--------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------'
    '------ OBJETOS DE LA CLASE ---------------'
    Dim vControles As New Controles
    ''' <summary>
    ''' Four entries, indexes 0 to 3, filled in _Configuracion_Inicial_Fomulario; each entry binds
    ''' one input control to one column, and every read, write and save goes through this list.
    ''' </summary>
    Dim vLista_Controles(3) As Controles.strucControles
    ''' <summary>
    ''' Set by _Nuevo, _Modificar and _Consultar; _Guardar and FormClosing both branch on it.
    ''' </summary>
    Dim vFormulario_Estatus As Controles.enumFormulario_Estatus
    ''' <summary>
    ''' Stays Nothing until _Cargar_Datos first runs; each reload replaces its contents with the
    ''' full result of the consult procedure.
    ''' </summary>
    Dim vRs_Datos As DataTable
    Dim vBarra_Herramientas As New NorveLor.Barra_Herramientas
    ''' <summary>
    ''' A snapshot of the shared toolbar taken after each event, so that Activated can put this
    ''' form's button state back when it regains focus.
    ''' </summary>
    Dim vBarra_Herramientas_Configuracion() As NorveLor.Barra_Herramientas.struc_Barra_Herramientas
    Dim vMenus() As ToolStripMenuItem
    '------- DEFINICION DE VARIABLES --------------'
    Dim vId_Campo As String = "Num_DES_EDU"
    ''' <summary>
    ''' Holds the value used to find a row by vId_Campo: the choice returned by the search screen,
    ''' or the number typed in txtNum_DES when data is reloaded.
    ''' </summary>
    Dim vId_Valor As String
    ''' <summary>
    ''' Zero-based index into vRs_Datos.Rows; -1 means the table is empty and no row is shown.
    ''' </summary>
    Dim vId_Indice As Integer = -1
    'Scope de parametros para realizar la consulta
    Dim vParametros_Consulta() As Procedimientos.strucParametros = Nothing
    '------- procedimientos --------------'
    Dim vProcedimiento_Consultar As String = "_Cat_DES_EDU"
    Dim vProcedimiento_Buscar As String = "_Cat_DES_EDU_Buscar"
    ''' <summary>
    ''' Only one of these two runs, chosen in _Guardar by vFormulario_Estatus: Alta uses Guardar and
    ''' Modificacion uses Modificar.
    ''' </summary>
    Dim vProcedimiento_Guardar As String = "_Cat_DES_EDU_Guardar"
    Dim vProcedimiento_Modificar As String = "_Cat_DES_EDU_Modificar"
    Dim vProcedimiento_Eliminar As String = "_Cat_DES_EDU_Eliminar"
    '--------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------'
    '-------------------------------------------------------------------------------------- FUNCIONES PROPIAS DEL FORMULARIO ----------------------------------------------------------------------'
    '--------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------'
    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        'CARGA BARRRAS DE HERRAMIENTAS -------'
        mdiPrincipal.tbR_Nuevo.Visible = True
        ' Only visibility is set here; whether each button is enabled is decided later by
        ' _Consultar, the edit routines and the navigation routines.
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
        '----------------------------------------'

    End Sub
    ''' <summary>
    ''' Other child forms use the same toolbar, so this form's saved button state is reapplied every
    ''' time it becomes active, and the menus are synced to match.
    ''' </summary>
    Private Sub frmFormulario_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        '----------------SINCRONIZAR BARRA DE HERRAMIENTAS -----------'
        vBarra_Herramientas._Aplicar_Estatus(mdiPrincipal.Barra_Acciones, vBarra_Herramientas_Configuracion)
        vBarra_Herramientas._Sincronizar_con_Menu(vBarra_Herramientas_Configuracion, vMenus)

    End Sub
    Private Sub frmFormulario_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        '----------- CENTRAR FORMULARIO ----------------'
        Me.Top = (Me.MdiParent.Height - Me.Height) / 2 - 100
        ' Centres the form inside the parent, raised 100 pixels; for example, a parent 1000 high
        ' and a form 400 high give Top = (1000 - 400) / 2 - 100 = 200.
        Me.Left = (Me.MdiParent.Width - Me.Width) / 2

    End Sub
    Private Sub frmFormulario_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        'Desaparecer la barra de herramientas
        Dim vBarra_Local As New Barra_Herramientas

        ' Hides and disables every shared button so the next form does not inherit this form's
        ' state.
        vBarra_Local._Aplicar_Visible_Enabled(mdiPrincipal.Barra_Acciones, False, False)
        vBarra_Local = Nothing
    End Sub
    Private Sub frmFormulario_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        '-------------------VALIDAR ESTATUS DEL FORMULARIO ANTES DE CERRAR ---------------'
        Dim Rpt_Mensaje As MsgBoxResult

        ' In Consulta there is nothing unsaved, so the form closes without asking and only clears
        ' the toolbar.
        If vFormulario_Estatus = Controles.enumFormulario_Estatus.Consulta Then
            vBarra_Herramientas._Aplicar_Visible_Enabled(mdiPrincipal.Barra_Acciones, False, False)
            vBarra_Herramientas_Configuracion = vBarra_Herramientas._Obtener_Estatus(mdiPrincipal.Barra_Acciones)
            vBarra_Herramientas._Sincronizar_con_Menu(vBarra_Herramientas_Configuracion, vMenus)
        Else
            'mostrar el el mensaje de pregunta----------------------------------------------------'
            Rpt_Mensaje = MsgBox("¿Desea guardar los cambios efectuados...?", MsgBoxStyle.Question + MsgBoxStyle.YesNoCancel, Nothing)
            If Rpt_Mensaje = MsgBoxResult.Yes Then
                ' _Guardar reaches Consulta only when the save succeeds, because that path reloads
                ' through _Cargar_Datos and _Consultar; the status check below therefore shows
                ' whether the save worked.
                _Guardar()

                'validar si se guardo----------------------------------------------------------------------------------'
                If vFormulario_Estatus = Controles.enumFormulario_Estatus.Consulta Then
                    'Desaparecer la barra de herramientas
                    vBarra_Herramientas._Aplicar_Visible_Enabled(mdiPrincipal.Barra_Acciones, False, False)
                    vBarra_Herramientas_Configuracion = vBarra_Herramientas._Obtener_Estatus(mdiPrincipal.Barra_Acciones)
                    vBarra_Herramientas._Sincronizar_con_Menu(vBarra_Herramientas_Configuracion, vMenus)
                Else
                    ' The save failed or did not run, so the form stays open with the edits still
                    ' in place.
                    e.Cancel = True
                End If
            ElseIf Rpt_Mensaje = MsgBoxResult.Cancel Then
                ' Cancel keeps the form open in its current edit mode.
                e.Cancel = True
            ElseIf Rpt_Mensaje = MsgBoxResult.No Then
                'Desaparecer la barra de herramientas
                vBarra_Herramientas._Aplicar_Visible_Enabled(mdiPrincipal.Barra_Acciones, False, False)
                ' No discards the edits; the form closes after the toolbar is cleared.
                vBarra_Herramientas_Configuracion = vBarra_Herramientas._Obtener_Estatus(mdiPrincipal.Barra_Acciones)
                vBarra_Herramientas._Sincronizar_con_Menu(vBarra_Herramientas_Configuracion, vMenus)
            End If
        End If

    End Sub
    ''' <summary>
    ''' Pressing Enter moves focus to the next control, as Tab would.
    ''' </summary>
    Private Sub frmFormulario_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        '---------- VALIDAR ENTER = TAB ---------------'
        If e.KeyData = Keys.Enter Then SendKeys.Send("{TAB}")
    End Sub
    ''' <summary>
    ''' Escape goes through the normal close path, so FormClosing still asks about unsaved changes.
    ''' </summary>
    Private Sub frmFormulario_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        '----------- ESCAPE = salir ---------------'
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub
    '--------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------'
    '-------------------------------------------------------------------------------------- FUNCIONES PROPIAS DEL CONTROL -------------------------------------------------------------------------'
    '--------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------'
    Public Sub _Administrador_Eventos(ByVal _Evento As mdiPrincipal.enumEventos)

        Select Case _Evento
            ' Must be the first event the form gets; it builds the control list and does the first
            ' data load.
            Case mdiPrincipal.enumEventos.aConfiguracion_Inicial : _Configuracion_Inicial_Fomulario()
            Case mdiPrincipal.enumEventos.R_Inicial : _Mover_Registro_al_Inicio()
            Case mdiPrincipal.enumEventos.R_Anterior : _Mover_Registro_Anterior()
            Case mdiPrincipal.enumEventos.R_Siguiente : _Mover_Registro_Siguiente()
            Case mdiPrincipal.enumEventos.R_Final : _Mover_Registro_al_Final()
            Case mdiPrincipal.enumEventos.Nuevo : _Nuevo()
            Case mdiPrincipal.enumEventos.Modificar : _Modificar()
            Case mdiPrincipal.enumEventos.Guardar : _Guardar()
            Case mdiPrincipal.enumEventos.Eliminar : _Eliminar()
            ' Cerrar does not close the form; _Consultar redisplays the current row in view mode,
            ' keeping vId_Indice because Cerrar matches none of its positioning branches.
            Case mdiPrincipal.enumEventos.Cerrar : _Consultar(mdiPrincipal.enumEventos.Cerrar)
            Case mdiPrincipal.enumEventos.Vista_Prelimiar : _Imprimir_VistaPreliminar(Data_Table.enumImprimir.Vista_Preliminar)
            Case mdiPrincipal.enumEventos.Imprimir : _Imprimir_VistaPreliminar(Data_Table.enumImprimir.Imprimir)
            Case mdiPrincipal.enumEventos.Buscar : _Buscar()
        End Select

        'Manejar controles------------'
        vBarra_Herramientas_Configuracion = vBarra_Herramientas._Obtener_Estatus(mdiPrincipal.Barra_Acciones)
        vBarra_Herramientas._Sincronizar_con_Menu(vBarra_Herramientas_Configuracion, vMenus)
    End Sub
    ''' <summary>
    ''' Reached only while the navigation buttons are enabled, which _Consultar allows only when
    ''' there is more than one row, so row 0 exists.
    ''' </summary>
    Private Sub _Mover_Registro_al_Inicio()

        '------------------------BARRA DE ACCIONES SUPERIOR--------------------------'
        mdiPrincipal.tbR_Inicial.Enabled = False
        mdiPrincipal.tbR_Anterior.Enabled = False
        mdiPrincipal.tbR_Siguiente.Enabled = True
        mdiPrincipal.tbR_Final.Enabled = True
        '-------------------mostrar resgistro al abrir consulta la primera vez------------'
        vId_Indice = 0
        vControles._Mostrar_Datos(vLista_Controles, vRs_Datos, vId_Indice)

    End Sub
    ''' <summary>
    ''' All four buttons are enabled first, and the two backward buttons are turned off again only
    ''' at row 0; for example, moving from row 1 to row 0 disables Inicial and Anterior.
    ''' </summary>
    Private Sub _Mover_Registro_Anterior()

        '------------------------BARRA DE ACCIONES SUPERIOR--------------------------'
        mdiPrincipal.tbR_Inicial.Enabled = True
        mdiPrincipal.tbR_Anterior.Enabled = True
        mdiPrincipal.tbR_Siguiente.Enabled = True
        mdiPrincipal.tbR_Final.Enabled = True

        '-------------------mostrar resgistro al abrir consulta la primera vez------------'
        vId_Indice = vId_Indice - 1

        If vId_Indice = 0 Then
            mdiPrincipal.tbR_Inicial.Enabled = False
            mdiPrincipal.tbR_Anterior.Enabled = False
        End If

        vControles._Mostrar_Datos(vLista_Controles, vRs_Datos, vId_Indice)
    End Sub
    ''' <summary>
    ''' Same pattern towards the end: with 5 rows, moving from index 3 to 4, which equals Count - 1,
    ''' disables Siguiente and Final.
    ''' </summary>
    Private Sub _Mover_Registro_Siguiente()
        '------------------------BARRA DE ACCIONES SUPERIOR--------------------------'
        mdiPrincipal.tbR_Inicial.Enabled = True
        mdiPrincipal.tbR_Anterior.Enabled = True
        mdiPrincipal.tbR_Siguiente.Enabled = True
        mdiPrincipal.tbR_Final.Enabled = True

        'posiconarme------------------------'
        vId_Indice = vId_Indice + 1

        If vId_Indice = (vRs_Datos.Rows.Count - 1) Then
            mdiPrincipal.tbR_Siguiente.Enabled = False
            mdiPrincipal.tbR_Final.Enabled = False
        End If

        vControles._Mostrar_Datos(vLista_Controles, vRs_Datos, vId_Indice)
    End Sub
    Private Sub _Mover_Registro_al_Final()

        '------------------------BARRA DE ACCIONES SUPEIOR--------------------------'
        mdiPrincipal.tbR_Inicial.Enabled = True
        mdiPrincipal.tbR_Anterior.Enabled = True
        mdiPrincipal.tbR_Siguiente.Enabled = False
        mdiPrincipal.tbR_Final.Enabled = False


        '--------------------mostrar registro al final---------------'
        vId_Indice = vRs_Datos.Rows.Count - 1
        vControles._Mostrar_Datos(vLista_Controles, vRs_Datos, vId_Indice)
    End Sub
    ''' <summary>
    ''' Turns the form into entry mode: every shared button is disabled, and only Guardar and Cerrar
    ''' are turned back on, so the user can only save or leave entry mode.
    ''' </summary>
    Private Sub _Nuevo()

        'Realizar el ciclo de escritura para los usuarios ----------------'
        vFormulario_Estatus = Controles.enumFormulario_Estatus.Alta
        vControles._Configurar(vLista_Controles, Controles.enumFormulario_Estatus.Alta, False, "Nuevo DES_EDU", "")

        'Desactivar controles de navegacion-----------------------'
        vBarra_Herramientas._Aplicar_Enabled(mdiPrincipal.Barra_Acciones, False)

        'activar botones de ediccion------------'
        mdiPrincipal.tbR_Guardar.Enabled = True
        mdiPrincipal.tbR_Cerrar.Enabled = True

        '---------------nombre de quien modifico---------'
        tsModifico.Text = _Usuario.Id_Usuario
        '--------------- valores identificador --------------'
        txtId_DES.Text = 0
        '-------------- posicionarme -------------'
        txtNum_DES.Focus()
    End Sub
    ''' <summary>
    ''' Same as _Nuevo, but it keeps the identifier and values already shown, so the save procedure
    ''' gets the existing key.
    ''' </summary>
    Private Sub _Modificar()

        'Realizar el ciclo de escritura para los usuarios ----------------'
        vFormulario_Estatus = Controles.enumFormulario_Estatus.Modificacion
        vControles._Configurar(vLista_Controles, Controles.enumFormulario_Estatus.Modificacion, False, "Modificar DES_EDU", "")

        'Desactivar controles de navegacion-----------------------'
        vBarra_Herramientas._Aplicar_Enabled(mdiPrincipal.Barra_Acciones, False)

        'activar botones de ediccion------------'
        mdiPrincipal.tbR_Guardar.Enabled = True
        mdiPrincipal.tbR_Cerrar.Enabled = True

        '---------------nombre de quien modifico---------'
        tsModifico.Text = _Usuario.Id_Usuario

        '-------------- posicionarme -------------'
        txtDES.Focus()
    End Sub
    Private Sub _Guardar()

        ' Stays empty when the status is Consulta, so a Guardar event outside edit mode runs no
        ' procedure.
        Dim Procedimiento_Ejecutar As String = ""

        '----------------------------VALIDAR EL PROCEDIMIENTO A EJECUTAR ---------------------'
        If vFormulario_Estatus = Controles.enumFormulario_Estatus.Alta Then
            Procedimiento_Ejecutar = vProcedimiento_Guardar
        ElseIf vFormulario_Estatus = Controles.enumFormulario_Estatus.Modificacion Then
            Procedimiento_Ejecutar = vProcedimiento_Modificar
        End If

        'ejecutar el procedimiento -----------------------'
        If Procedimiento_Ejecutar <> "" Then
            ' On success, the data is reloaded with the Buscar event so that _Consultar finds the
            ' saved record again by its number, which _Cargar_Datos reads from txtNum_DES. On
            ' failure nothing changes and the form stays in edit mode.
            If vControles._Guardar_Datos(_Conexion, Procedimiento_Ejecutar, vLista_Controles, Nothing) Then
                _Cargar_Datos(mdiPrincipal.enumEventos.Buscar)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Deletes the record currently bound to vLista_Controles after the user confirms, then reloads
    ''' the data.
    ''' </summary>
    Private Sub _Eliminar()

        '--- Procedimiento de eliminar un registro -------------------'
        tsEstatus.Text = "Eliminar DES_EDU"

        If MsgBox("¿Desea eliminar este DES_EDU?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, Me.Text) = MsgBoxResult.Yes Then

            If vControles._Eliminar_Datos(_Conexion, vProcedimiento_Eliminar, vLista_Controles, Nothing) Then
                ' Eliminar keeps vId_Indice and moves it back one only if it now points past the
                ' end; for example, deleting index 2 of 3 rows leaves 2 rows, so the index becomes
                ' 1.
                _Cargar_Datos(mdiPrincipal.enumEventos.Eliminar)
                MsgBox("DES_EDU eliminado", MsgBoxStyle.Information, Me.Text)
            End If

        End If

        ' The status text goes back to Consultar whether the user confirmed, declined or the
        ' delete failed.
        tsEstatus.Text = "Consultar"

    End Sub
    Private Sub _Imprimir_VistaPreliminar(ByVal _Enviar_A As Data_Table.enumImprimir)
        '-----------------------procesar la informacion -------------'
        vRs_Datos.DefaultView.RowFilter = "Id_DES_EDU='" & txtId_DES.Text & "'"

        '-------------------------- Definiendo el tamaño del reporte -------------------'
        Dim rptDocumento As New rptCat_DES_EDU
        '-------------------------enviar a generar el reporte -----------------'
        __Generar_Reporte(rptDocumento, vRs_Datos, Me.Text, "", _Enviar_A, Nothing, Nothing, Nothing, Nothing, Nothing)

        '--------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------'
        'Remover filtro de la tabla '---------------------------------'
        vRs_Datos.DefaultView.RowFilter = ""
    End Sub
    ''' <summary>
    ''' Builds a three-column grid description and passes it to __Generar_Reporte, which shows the
    ''' loaded rows for picking and returns the selected value; a non-empty result moves the form to
    ''' that row.
    ''' </summary>
    Private Sub _Buscar()

        'DEclarar estrucutas de datos'
        Dim vEstrucutra_Datos As mdlFunciones.strucGenerar_Busqueda
        '-------------- Crear la estructura de columnas a mostrar -------------'
        Dim vColumnas(2) As Data_Grid.struc_Estilo_Columna
        ' The identifier column has an empty header, the number column sizes to its cells, and the
        ' description fills the remaining width.
        vColumnas(0).Agregar_Columna("Id_DES_EDU", "", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleLeft)
        vColumnas(1).Agregar_Columna("Num_DES_EDU", "Num.", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleLeft)
        vColumnas(2).Agregar_Columna("DES_EDU", "Dependecias de educación superior", True, DataGridViewAutoSizeColumnMode.Fill, 0, "", DataGridViewContentAlignment.MiddleLeft)

        '---------------Procesar la informacion ----------------'
        vEstrucutra_Datos = Nothing
        vEstrucutra_Datos._Agregar(vId_Campo, 1, True, True, True, True, vColumnas)
        vColumnas = Nothing

        'Declarar la variales a utilizar
        Dim vRegresa_Busqueda As String

        '-------------------------- Definiendo el tamaño del reporte -------------------'
        Dim rptDocumento As New rptCat_DES_EDU
        ' The same report generator is used here as for printing, but with a search structure, and
        ' its return value is the user's choice.
        vRegresa_Busqueda = __Generar_Reporte(rptDocumento, vRs_Datos, Me.Text, "", Data_Table.enumImprimir.Vista_Preliminar, vEstrucutra_Datos, Nothing, Nothing, Nothing, Nothing)

        'Verificar si el usuario realizo la seleccion 
        vEstrucutra_Datos = Nothing
        ' Nothing or an empty string means the user picked nothing, so the form stays on the
        ' current record.
        If Not IsNothing(vRegresa_Busqueda) Then
            vId_Valor = vRegresa_Busqueda
            If vId_Valor <> "" Then
                '-----------------------mostrar los resultados encontrados------------'
                _Consultar(mdiPrincipal.enumEventos.Buscar)
            End If
        End If
    End Sub
    Private Sub _Configuracion_Inicial_Fomulario()

        ' Any error during setup or the first load is shown as a message instead of stopping the
        ' form.
        Try
            '-----------------ARMAR LOS MENUS A LOS QUE SE AGREGARA OPCIONES DEL SISTEMA ----------------------------'
            ReDim vMenus(1)
            ' These two menus are kept in sync with the toolbar after every event.
            vMenus(0) = mdiPrincipal.mnuP_Archivo
            vMenus(1) = mdiPrincipal.mnuP_Edicion

            '-------------- TRAER AL FORMULARIO LAS CLAVES DE LOS CONTROLES DE CAPTURA -------------------------------'
            vLista_Controles(0).Agregar_Control(txtId_DES, True, True, False, "Clave", "Id_DES_EDU", "", "", "")
            ' Each entry ties a control to the column it reads and writes (Id_DES_EDU,
            ' Num_DES_EDU, DES_EDU, Modifico); the column names must match the ones the procedures
            ' return.
            vLista_Controles(1).Agregar_Control(txtNum_DES, True, True, True, "Num.", "Num_DES_EDU", "", "", "")
            vLista_Controles(2).Agregar_Control(txtDES, True, True, True, "Dependecia de educación superior", "DES_EDU", "", "", "")
            vLista_Controles(3).Agregar_Control(Barra_Estado_Local, True, True, False, "No. de Usuario", "Modifico", "", "", "")

            '------------------- CARGAR DATOS -----------------------------------------------------'
            _Cargar_Datos(mdiPrincipal.enumEventos.R_Inicial)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, Me.Text)
        End Try
    End Sub
    ''' <summary>
    ''' Returns the form to view mode. It disables every shared button, then turns on only those the
    ''' data allows, sets vId_Indice according to the event that caused the call, and displays that
    ''' row.
    ''' </summary>
    Private Sub _Consultar(ByVal _Posicion As mdiPrincipal.enumEventos)

        'Realizar el ciclo de escritura para los usuarios ----------------'
        vFormulario_Estatus = Controles.enumFormulario_Estatus.Consulta
        vControles._Configurar(vLista_Controles, Controles.enumFormulario_Estatus.Consulta, False, "Consultar", "")

        'Desactivar controles de navegacion-----------------------'
        vBarra_Herramientas._Aplicar_Enabled(mdiPrincipal.Barra_Acciones, False)

        '-------------------------- al cargar el formulario mostrar el primer registro-----------'
        If vRs_Datos.Rows.Count = 0 Then
            ' With no rows only Nuevo is available, and -1 tells _Mostrar_Datos there is no row to
            ' show.
            vId_Indice = -1
            mdiPrincipal.tbR_Nuevo.Enabled = True

        Else
            'Activar controles -----------------'
            mdiPrincipal.tbR_Nuevo.Enabled = True
            ' Edit, delete, print and search need a current record, so they are enabled only when
            ' at least one row exists.
            mdiPrincipal.tbR_Modificar.Enabled = True
            mdiPrincipal.tbR_Eliminar.Enabled = True
            mdiPrincipal.tbR_Imprimir.Enabled = True
            mdiPrincipal.tbR_Vista_Previa.Enabled = True
            mdiPrincipal.tbR_Buscar.Enabled = True

            '---------------- aplicar posiconamiento --------------------'
            If _Posicion = mdiPrincipal.enumEventos.R_Inicial Then
                vId_Indice = 0
            ElseIf _Posicion = mdiPrincipal.enumEventos.R_Final Then
                ' Events that match no branch, such as Cerrar, leave vId_Indice as it was.
                vId_Indice = vRs_Datos.Rows.Count - 1
            ElseIf _Posicion = mdiPrincipal.enumEventos.Buscar Then
                'Moverme el registro -----------------'
                vId_Indice = vControles._Mover_Registro_xBusqueda(vRs_Datos, vId_Campo, vId_Valor)
            ElseIf _Posicion = mdiPrincipal.enumEventos.Eliminar Then

                'Verificar si aun hay registros de lo contrario posicionarme en el anterior-----------'
                If vId_Indice > vRs_Datos.Rows.Count - 1 Then
                    vId_Indice = vId_Indice - 1
                End If

            End If

            'if del registro---------------------------------------'
            If vRs_Datos.Rows.Count > 1 Then
                ' Navigation buttons are set only with more than one row; with exactly one row all
                ' four stay disabled. For example, with 5 rows, index 0 enables only the forward
                ' pair, index 2 enables all four, and index 4 enables only the backward pair.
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

        '--------------- mostrar el registro --------------'
        vControles._Mostrar_Datos(vLista_Controles, vRs_Datos, vId_Indice)
        '--------------- ver el numero de registros----------------'
        tsNo_Registros.Text = vRs_Datos.Rows.Count & " registros"
    End Sub
    ''' <summary>
    ''' Reloads the whole table and then returns to view mode, positioned by the given event.
    ''' </summary>
    Private Sub _Cargar_Datos(ByVal _Evento As mdiPrincipal.enumEventos)

        Dim vProcedimientos As New Procedimientos
        '------------------- traer los titulos registros exixtentes------------'
        vProcedimientos._Obtener_Datos(vRs_Datos, _Conexion, vProcedimiento_Consultar, Nothing, True, Nothing)

        ' On a load error the message is shown and _Consultar is not called, so the form keeps its
        ' current mode and display.
        If vProcedimientos._Exito = Procedimientos.enumExito._Error Then
            MsgBox(vProcedimientos._Mensaje_Error, MsgBoxStyle.Information, Me.Text)
        Else
            ' Captured before _Consultar so that a reload with the Buscar event, as after a save,
            ' can find the row whose Num_DES_EDU matches what was just entered.
            vId_Valor = txtNum_DES.Text
            _Consultar(_Evento)
        End If

        vProcedimientos = Nothing
    End Sub
End Class
