' Keeps a catalog of regions in an MDI child window, with grids for each region's municipalities
' and for the localities of the selected municipality. The main window's toolbar sends every
' action through _Administrador_Eventos, which dispatches to navigation, add, edit, save, delete,
' print and search routines and then copies the toolbar state onto the File and Edit menus. All
' regions are read into vRs_Datos by a stored procedure, and vId_Indice picks the row shown. Each
' display also reloads the two child grids. vFormulario_Estatus records whether the form is
' browsing, adding or editing; this decides which save procedure runs and whether closing asks to
' save. The other routines rely on the aConfiguracion_Inicial event having already registered the
' bound controls and loaded the data.
Option Explicit On

Imports System.Windows.Forms
Imports System.Drawing.Color
Imports NorveLor

Public Class frmCat_Regiones
    Private vControles As New Controles
    ''' <summary>
    ''' Descriptors of the controls bound to region columns, filled in
    ''' _Configuracion_Inicial_Fomulario; _Configurar, _Mostrar_Datos, _Guardar_Datos and
    ''' _Eliminar_Datos all work from this list.
    ''' </summary>
    Private vLista_Controles(4) As Controles.strucControles
    ''' <summary>
    ''' Current mode: Inactivo while browsing, Nuevo or Modificar while editing; _Guardar chooses
    ''' its procedure from it and FormClosing prompts only when it is not Inactivo.
    ''' </summary>
    Private vFormulario_Estatus As Controles.enumFormulario_Estatus
    ''' <summary>
    ''' vRs_Datos holds every region; vRs_Municipios and vRs_Localidades are refilled for the
    ''' current region and municipality and bound to the two grids.
    ''' </summary>
    Private vRs_Datos, vRs_Municipios, vRs_Localidades As DataTable           'Almacena todos los datos que provienen del select
    Private vBarra_Herramientas As New Barra_Herramientas
    ''' <summary>
    ''' Snapshot of the shared toolbar's button states, read back after each action and reapplied
    ''' when this form is activated again.
    ''' </summary>
    Private vBarra_Herramientas_Configuracion() As Barra_Herramientas.struc_Barra_Herramientas
    Private vMenus() As ToolStripMenuItem
    ''' <summary>
    ''' Column used to locate a record after a search or a save, compared against vId_Valor.
    ''' </summary>
    Private vId_Campo As String = "Num_Region"
    Private vId_Valor As String
    ''' <summary>
    ''' Row of vRs_Datos on display; -1 when the table has no rows.
    ''' </summary>
    Private vId_Indice As Integer = -1
    'Propiedades para Procedimientos almacenados
    Private vParametros_Consulta() As Procedimientos.strucParametros = Nothing
    ''' <summary>
    ''' Stored procedure names for reading, searching, inserting, updating and deleting regions.
    ''' </summary>
    Private vProcedimiento_Consultar As String = "_Cat_Regiones"
    Private vProcedimiento_Buscar As String = "_Cat_Regiones_Buscar"
    Private vProcedimiento_Guardar As String = "_Cat_Regiones_Guardar"
    Private vProcedimiento_Modificar As String = "_Cat_Regiones_Modificar"
    Private vProcedimiento_Eliminar As String = "_Cat_Regiones_Eliminar"

    ''' <summary>
    ''' Makes all of the main toolbar's record buttons visible; whether each is enabled is set later
    ''' by _Consultar and the navigation routines.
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
    End Sub

    ''' <summary>
    ''' The toolbar belongs to mdiPrincipal, so on activation this form's saved button states are
    ''' reapplied to it and mirrored onto the menus.
    ''' </summary>
    Private Sub frmFormulario_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        vBarra_Herramientas._Aplicar_Estatus(mdiPrincipal.Barra_Acciones, vBarra_Herramientas_Configuracion)
        vBarra_Herramientas._Sincronizar_con_Menu(vBarra_Herramientas_Configuracion, vMenus)
    End Sub
    Private Sub frmFormulario_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Centers the form horizontally in the MDI parent and raises it 100 pixels above vertical
        ' center; e.g. parent height 800 and form height 400 give Top = (800-400)/2-100 = 100.
        Me.Top = CInt(((Me.MdiParent.Height - Me.Height) / 2) - 100)
        Me.Left = CInt((Me.MdiParent.Width - Me.Width) / 2)
    End Sub
    ''' <summary>
    ''' Hides and disables every button on the shared toolbar once the form is gone.
    ''' </summary>
    Private Sub frmFormulario_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Dim _Barra_Herramientas As New Barra_Herramientas
        _Barra_Herramientas._Aplicar_Visible_Enabled(mdiPrincipal.Barra_Acciones, False, False)
        _Barra_Herramientas = Nothing
    End Sub
    ''' <summary>
    ''' When browsing, the form closes without asking; otherwise Yes saves and closes only if the
    ''' save brought the form back to Inactivo, Cancel keeps it open, and No discards the edits and
    ''' closes.
    ''' </summary>
    Private Sub frmFormulario_FormClosing(ByVal sender As Object, _
                                          ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim _Resultado As MsgBoxResult
        If Me.vFormulario_Estatus = Controles.enumFormulario_Estatus.Inactivo Then
            vBarra_Herramientas._Aplicar_Visible_Enabled(mdiPrincipal.Barra_Acciones, False, False)
            vBarra_Herramientas_Configuracion = vBarra_Herramientas._Obtener_Estatus(mdiPrincipal.Barra_Acciones)
            vBarra_Herramientas._Sincronizar_con_Menu(vBarra_Herramientas_Configuracion, vMenus)
        Else
            _Resultado = MsgBox("¿Desea guardar los cambios efectuados...?", MsgBoxStyle.Question + MsgBoxStyle.YesNoCancel)
            If _Resultado = vbYes Then
                Me._Guardar()
                ' The mode only returns to Inactivo when _Guardar_Datos succeeded and the reload
                ' reached _Consultar, so a failed save leaves the mode as it was and the close is
                ' cancelled.
                If Me.vFormulario_Estatus = Controles.enumFormulario_Estatus.Inactivo Then
                    vBarra_Herramientas._Aplicar_Visible_Enabled(mdiPrincipal.Barra_Acciones, False, False)
                    vBarra_Herramientas_Configuracion = vBarra_Herramientas._Obtener_Estatus(mdiPrincipal.Barra_Acciones)
                    vBarra_Herramientas._Sincronizar_con_Menu(vBarra_Herramientas_Configuracion, vMenus)
                Else
                    e.Cancel = True
                End If
            ElseIf _Resultado = vbCancel Then
                e.Cancel = True
            ElseIf _Resultado = vbNo Then
                vBarra_Herramientas._Aplicar_Visible_Enabled(mdiPrincipal.Barra_Acciones, False, False)
                vBarra_Herramientas_Configuracion = vBarra_Herramientas._Obtener_Estatus(mdiPrincipal.Barra_Acciones)
                vBarra_Herramientas._Sincronizar_con_Menu(vBarra_Herramientas_Configuracion, vMenus)
            End If
        End If
    End Sub
    Private Sub frmFormulario_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Enter moves focus to the next control, as Tab would.
        If e.KeyData = Keys.Enter Then
            System.Windows.Forms.SendKeys.Send("{TAB}")
        End If
    End Sub
    Private Sub frmFormulario_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        ' Escape closes the form, which still goes through the save prompt in FormClosing.
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub
    ''' <summary>
    ''' Single entry point for toolbar actions. Cerrar does not close the window: it calls
    ''' _Consultar, which leaves edit mode and returns to browsing. vId_Indice is unchanged, because
    ''' Cerrar matches none of _Consultar's positioning branches.
    ''' </summary>
    Public Sub _Administrador_Eventos(ByVal _Evento As mdiPrincipal.enumEventos)
        Select Case _Evento
            Case mdiPrincipal.enumEventos.aConfiguracion_Inicial
                Call Me._Configuracion_Inicial_Fomulario()
            Case mdiPrincipal.enumEventos.R_Inicial
                Call Me._Mover_Registro_al_Inicio()
            Case mdiPrincipal.enumEventos.R_Anterior
                Call Me._Mover_Registro_Anterior()
            Case mdiPrincipal.enumEventos.R_Siguiente
                Call Me._Mover_Registro_Siguiente()
            Case mdiPrincipal.enumEventos.R_Final
                Call Me._Mover_Registro_al_Final()
            Case mdiPrincipal.enumEventos.Nuevo
                Call Me._Nuevo()
            Case mdiPrincipal.enumEventos.Modificar
                Call Me._Modificar()
            Case mdiPrincipal.enumEventos.Guardar
                Call Me._Guardar()
            Case mdiPrincipal.enumEventos.Eliminar
                Call Me._Eliminar()
            Case mdiPrincipal.enumEventos.Cerrar
                Call Me._Consultar(mdiPrincipal.enumEventos.Cerrar)
            Case mdiPrincipal.enumEventos.Vista_Prelimiar
                Call Me._Imprimir_VistaPreliminar(Data_Table.enumImprimir.Vista_Previa)
            Case mdiPrincipal.enumEventos.Imprimir
                Call Me._Imprimir_VistaPreliminar(Data_Table.enumImprimir.Impresora)
            Case mdiPrincipal.enumEventos.Buscar
                Call Me._Buscar()
        End Select
        'Sincronizar barra de herramientas con los menús
        vBarra_Herramientas_Configuracion = vBarra_Herramientas._Obtener_Estatus(mdiPrincipal.Barra_Acciones)
        vBarra_Herramientas._Sincronizar_con_Menu(vBarra_Herramientas_Configuracion, vMenus)
    End Sub
    ''' <summary>
    ''' Each navigation routine sets the four navigation buttons, moves vId_Indice and redisplays;
    ''' disabling the buttons at each end is what keeps the index within the table.
    ''' </summary>
    Private Sub _Mover_Registro_al_Inicio()
        mdiPrincipal.tbR_Inicial.Enabled = False
        mdiPrincipal.tbR_Anterior.Enabled = False
        mdiPrincipal.tbR_Siguiente.Enabled = True
        mdiPrincipal.tbR_Final.Enabled = True
        vId_Indice = 0
        Call Me._Mostrar_Mas_Datos()
    End Sub
    Private Sub _Mover_Registro_Anterior()
        mdiPrincipal.tbR_Inicial.Enabled = True
        mdiPrincipal.tbR_Anterior.Enabled = True
        mdiPrincipal.tbR_Siguiente.Enabled = True
        mdiPrincipal.tbR_Final.Enabled = True
        vId_Indice -= 1
        ' e.g. with 3 rows, stepping back from index 1 gives 0, so First and Previous are turned
        ' off.
        If vId_Indice = 0 Then
            mdiPrincipal.tbR_Inicial.Enabled = False
            mdiPrincipal.tbR_Anterior.Enabled = False
        End If
        Call Me._Mostrar_Mas_Datos()
    End Sub
    Private Sub _Mover_Registro_Siguiente()
        mdiPrincipal.tbR_Inicial.Enabled = True
        mdiPrincipal.tbR_Anterior.Enabled = True
        mdiPrincipal.tbR_Siguiente.Enabled = True
        mdiPrincipal.tbR_Final.Enabled = True
        vId_Indice += 1
        ' e.g. with 5 rows, stepping from index 3 gives 4 = Count-1, so Next and Last are turned
        ' off.
        If vId_Indice = vRs_Datos.Rows.Count - 1 Then
            mdiPrincipal.tbR_Siguiente.Enabled = False
            mdiPrincipal.tbR_Final.Enabled = False
        End If
        Call Me._Mostrar_Mas_Datos()
    End Sub
    Private Sub _Mover_Registro_al_Final()
        mdiPrincipal.tbR_Inicial.Enabled = True
        mdiPrincipal.tbR_Anterior.Enabled = True
        mdiPrincipal.tbR_Siguiente.Enabled = False
        mdiPrincipal.tbR_Final.Enabled = False
        vId_Indice = vRs_Datos.Rows.Count - 1
        Call Me._Mostrar_Mas_Datos()
    End Sub
    ''' <summary>
    ''' Enters add mode: every toolbar button is disabled except Save and Close, and the modifier
    ''' field gets the current user's id. The municipality and locality buttons, which read
    ''' txtId_Region, are hidden until _Consultar shows a saved region again.
    ''' </summary>
    Private Sub _Nuevo()
        Me.vFormulario_Estatus = Controles.enumFormulario_Estatus.Nuevo
        Me.vControles._Configurar(Me.vLista_Controles, Controles.enumFormulario_Estatus.Nuevo, False, "Nueva Fuente")
        vBarra_Herramientas._Aplicar_Enabled(mdiPrincipal.Barra_Acciones, False)
        'Activar solo guardar,cerrar 
        mdiPrincipal.tbR_Guardar.Enabled = True
        mdiPrincipal.tbR_Cerrar.Enabled = True
        tsModifico.Text = _Usuario.Id_Usuario
        cmdMunicipio_Agregar.Visible = False
        cmdMunicipio_Consultar.Visible = False
        cmdMunicipio_Eliminar.Visible = False
        cmdLocalidades_Agregar.Visible = False
        cmdLocalidades_Consultar.Visible = False
        cmdLocalidades_Eliminar.Visible = False

        ' Rows are cleared but the tables stay bound, so both grids show empty while a new region
        ' is entered.
        Me.vRs_Municipios.Rows.Clear()
        Me.vRs_Localidades.Rows.Clear()
        txtNum_Region.Focus()
    End Sub
    ''' <summary>
    ''' Enters edit mode with only Save and Close enabled; unlike _Nuevo, the child grids and their
    ''' buttons are left as they are.
    ''' </summary>
    Private Sub _Modificar()
        Me.vFormulario_Estatus = Controles.enumFormulario_Estatus.Modificar
        Me.vControles._Configurar(Me.vLista_Controles, Controles.enumFormulario_Estatus.Modificar, _
                                  False, "Modificar Fuente")
        vBarra_Herramientas._Aplicar_Enabled(mdiPrincipal.Barra_Acciones, False)
        'Activar solo guardar,cerrar 
        mdiPrincipal.tbR_Guardar.Enabled = True
        mdiPrincipal.tbR_Cerrar.Enabled = True
        tsModifico.Text = _Usuario.Id_Usuario
        txtRegion.Focus()
    End Sub
    ''' <summary>
    ''' The procedure depends on the mode, and nothing is saved when browsing. On success the reload
    ''' uses Buscar: _Cargar_Datos copies txtNum_Region into vId_Valor, so e.g. saving region number
    ''' 7 reopens on the row whose Num_Region is 7.
    ''' </summary>
    Private Sub _Guardar()
        Dim vProcedimiento As String = ""
        If Me.vFormulario_Estatus = Controles.enumFormulario_Estatus.Nuevo Then
            vProcedimiento = Me.vProcedimiento_Guardar
        ElseIf Me.vFormulario_Estatus = Controles.enumFormulario_Estatus.Modificar Then
            vProcedimiento = Me.vProcedimiento_Modificar
        End If
        If vProcedimiento <> "" Then
            If Me.vControles._Guardar_Datos(mdl._Conexion, vProcedimiento, vLista_Controles) Then
                Me._Cargar_Datos(mdiPrincipal.enumEventos.Buscar)
            End If
        End If
    End Sub
    Private Sub _Eliminar()
        tsEstatus.Text = "Eliminar región"
        If MsgBox("¿Desea eliminar esta Región?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, Me.Text) = vbYes Then
            ' After a delete, reloading with Eliminar keeps the same index, stepping back one if
            ' the deleted row was last; e.g. deleting index 3 of 4 rows leaves 3 rows and index 2.
            If Me.vControles._Eliminar_Datos(mdl._Conexion, vProcedimiento_Eliminar, Me.vLista_Controles) Then
                Me._Cargar_Datos(mdiPrincipal.enumEventos.Eliminar)
                MsgBox("Región eliminada", MsgBoxStyle.Information, Me.Text)
            End If
        End If
        tsEstatus.Text = "Consultar"
    End Sub
    ''' <summary>
    ''' The municipality grid's table is passed as a subreport.
    ''' </summary>
    Private Sub _Imprimir_VistaPreliminar(ByVal _Enviar_A As Data_Table.enumImprimir)
        Dim _SubReportes(0) As Data_Table.struc_SubReportes
        _SubReportes(0).Agregar_Parametros(CType(Grid_Municipios.DataSource, DataTable), "rptCat_Municipios.rpt")
        ' vRs_Datos is filtered to the shown Id_Region for the report and the filter is cleared
        ' afterwards, so later calls that pass this table see every row.
        Me.vRs_Datos.DefaultView.RowFilter = "Id_Region='" & txtId_Region.Text & "'"
        Call __Generar_Reporte(New rptCat_Regiones, vRs_Datos, Me.Text, "", _Enviar_A, Nothing, Nothing, Nothing, Nothing, _SubReportes)
        Me.vRs_Datos.DefaultView.RowFilter = ""
        _SubReportes = Nothing
    End Sub
    ''' <summary>
    ''' Uses __Generar_Reporte with a strucGenerar_Busqueda to show a lookup list of regions. Its
    ''' return value is matched against the Num_Region column. Nothing or an empty string leaves the
    ''' current record as it is; otherwise _Consultar moves to the matching row.
    ''' </summary>
    Private Sub _Buscar()
        Dim vpos As New strucGenerar_Busqueda
        Dim _Estilo(2) As Data_Grid.struc_Estilo_Columna
        Dim _Valor As String


        ' Lookup columns: the key with an empty header, the number centered, and the name filling
        ' the remaining width.
        _Estilo(0).Agregar_Columna("Id_Region", "", True, DataGridViewAutoSizeColumnMode.NotSet)
        _Estilo(1).Agregar_Columna("Num_Region", "Num.", True, DataGridViewAutoSizeColumnMode.AllCells, , , DataGridViewContentAlignment.MiddleCenter)
        _Estilo(2).Agregar_Columna("Region", "Regiión", True, DataGridViewAutoSizeColumnMode.Fill)

        vpos._Agregar(Me.vId_Campo, 1, True, True, True, True, _Estilo)
        _Estilo = Nothing
        _Valor = __Generar_Reporte(New rptCat_Regiones, Me.vRs_Datos, Me.Text, "", Data_Table.enumImprimir.Vista_Previa, vpos, Nothing, Nothing, Nothing, Nothing)
        vpos = New strucGenerar_Busqueda
        If Not IsNothing(_Valor) Then
            Me.vId_Valor = _Valor
            If Me.vId_Valor <> "" Then
                Call Me._Consultar(mdiPrincipal.enumEventos.Buscar)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Registers the File and Edit menus for syncing and binds four controls to the Id_Region,
    ''' Num_Region, Region and Modifico columns. It then loads the data at the first record and
    ''' styles both child grids. Any exception is shown in a message box, and configuration stops at
    ''' that point.
    ''' </summary>
    Private Sub _Configuracion_Inicial_Fomulario()
        Try
            ReDim Me.vMenus(1)
            Me.vMenus(0) = mdiPrincipal.mnuP_Archivo
            Me.vMenus(1) = mdiPrincipal.mnuP_Edicion

            Call Me.vLista_Controles(0).Agregar_Control(txtId_Region, True, False, False, "Clave", "Id_Region")
            Call Me.vLista_Controles(1).Agregar_Control(txtNum_Region, True, True, True, "Fuente", "Num_Region")
            Call Me.vLista_Controles(2).Agregar_Control(txtRegion, True, True, True, "Descripción", "Region")
            Call Me.vLista_Controles(3).Agregar_Control(Me.Barra_Estado_Local, True, True, False, "No. de Usuario", "Modifico")

            ' Goes through _Cargar_Datos and _Consultar(R_Inicial), so the first region and its
            ' child grids are shown before the grid styles are applied.
            Call Me._Cargar_Datos(mdiPrincipal.enumEventos.R_Inicial)

            Dim _Grid As New Data_Grid
            Dim _Estilo(1) As Data_Grid.struc_Estilo_Columna

            ' The same two-element style array is filled first for municipalities, then refilled
            ' for localities.
            _Estilo(0).Agregar_Columna("Num_Municipio", "Num.", True, DataGridViewAutoSizeColumnMode.AllCells, , , DataGridViewContentAlignment.MiddleCenter)
            _Estilo(1).Agregar_Columna("Municipio", "Municipio", True, DataGridViewAutoSizeColumnMode.Fill)
            _Grid._Aplicar_Estilo(Me.Grid_Municipios, _Estilo)

            _Estilo(0).Agregar_Columna("Num_Localidad", "Num.", True, DataGridViewAutoSizeColumnMode.AllCells, , , DataGridViewContentAlignment.MiddleCenter)
            _Estilo(1).Agregar_Columna("Localidad", "Localidad", True, DataGridViewAutoSizeColumnMode.Fill)
            _Grid._Aplicar_Estilo(Me.Grid_Localidades, _Estilo)
            _Estilo = Nothing
            _Grid = Nothing
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, Me.Text)
        End Try
    End Sub
    ''' <summary>
    ''' Returns the form to browsing. All toolbar buttons are disabled first and then re-enabled
    ''' according to the data. With no rows, only New stays enabled and the index becomes -1.
    ''' Otherwise _Posicion selects the row; events other than R_Inicial, R_Final, Buscar and
    ''' Eliminar keep the current index.
    ''' </summary>
    Private Sub _Consultar(ByVal _Posicion As mdiPrincipal.enumEventos)
        Me.vFormulario_Estatus = Controles.enumFormulario_Estatus.Inactivo
        Me.vControles._Configurar(Me.vLista_Controles, Controles.enumFormulario_Estatus.Inactivo, False, "Consultar")
        vBarra_Herramientas._Aplicar_Enabled(mdiPrincipal.Barra_Acciones, False)

        If Me.vRs_Datos.Rows.Count = 0 Then
            Me.vId_Indice = -1
            mdiPrincipal.tbR_Nuevo.Enabled = True
            cmdMunicipio_Agregar.Visible = False
            cmdMunicipio_Consultar.Visible = False
            cmdMunicipio_Eliminar.Visible = False
            cmdLocalidades_Agregar.Visible = False
            cmdLocalidades_Consultar.Visible = False
            cmdLocalidades_Eliminar.Visible = False
        Else
            cmdMunicipio_Agregar.Visible = True
            cmdMunicipio_Consultar.Visible = True
            cmdMunicipio_Eliminar.Visible = True
            cmdLocalidades_Agregar.Visible = True
            cmdLocalidades_Consultar.Visible = True
            cmdLocalidades_Eliminar.Visible = True
            'Activar barra de herramientas
            mdiPrincipal.tbR_Nuevo.Enabled = True
            mdiPrincipal.tbR_Modificar.Enabled = True
            mdiPrincipal.tbR_Eliminar.Enabled = True
            mdiPrincipal.tbR_Imprimir.Enabled = True
            mdiPrincipal.tbR_Vista_Previa.Enabled = True
            mdiPrincipal.tbR_Buscar.Enabled = True
            If _Posicion = mdiPrincipal.enumEventos.R_Inicial Then
                vId_Indice = 0
            ElseIf _Posicion = mdiPrincipal.enumEventos.R_Final Then
                vId_Indice = Me.vRs_Datos.Rows.Count - 1
            ElseIf _Posicion = mdiPrincipal.enumEventos.Buscar Then
                ' Row index of the record whose Num_Region equals vId_Valor, as found by
                ' _Mover_Registro_xBusqueda.
                Me.vId_Indice = Me.vControles._Mover_Registro_xBusqueda(vRs_Datos, vId_Campo, vId_Valor)
            ElseIf _Posicion = mdiPrincipal.enumEventos.Eliminar Then
                ' Only needed when the deleted row was the last one; e.g. index 4 with 4 rows left
                ' becomes 3.
                If Me.vId_Indice > Me.vRs_Datos.Rows.Count - 1 Then
                    Me.vId_Indice -= 1
                End If
            End If
            ' With exactly one row, the four navigation buttons stay disabled from
            ' _Aplicar_Enabled above; e.g. 5 rows at index 2 enables all four.
            If Me.vRs_Datos.Rows.Count > 1 Then 'si hay mas de un registro
                If vId_Indice = 0 Then
                    mdiPrincipal.tbR_Inicial.Enabled = False
                    mdiPrincipal.tbR_Anterior.Enabled = False
                    mdiPrincipal.tbR_Siguiente.Enabled = True
                    mdiPrincipal.tbR_Final.Enabled = True
                ElseIf vId_Indice > 0 And vId_Indice < Me.vRs_Datos.Rows.Count - 1 Then
                    mdiPrincipal.tbR_Inicial.Enabled = True
                    mdiPrincipal.tbR_Anterior.Enabled = True
                    mdiPrincipal.tbR_Siguiente.Enabled = True
                    mdiPrincipal.tbR_Final.Enabled = True
                ElseIf vId_Indice = Me.vRs_Datos.Rows.Count - 1 Then
                    mdiPrincipal.tbR_Inicial.Enabled = True
                    mdiPrincipal.tbR_Anterior.Enabled = True
                    mdiPrincipal.tbR_Siguiente.Enabled = False
                    mdiPrincipal.tbR_Final.Enabled = False
                End If
            End If
        End If
        ' Displays the row at vId_Indice (also when it is -1 for an empty table) and shows the
        ' count, e.g. "5 registros".
        Call Me._Mostrar_Mas_Datos()
        tsNo_Registros.Text = CStr(Me.vRs_Datos.Rows.Count) & " registros"
    End Sub
    ''' <summary>
    ''' Rereads every region into vRs_Datos. On error, the message is shown and neither mode nor
    ''' display changes, which FormClosing relies on to keep an unsaved form open.
    ''' </summary>
    Private Sub _Cargar_Datos(ByVal _Evento As mdiPrincipal.enumEventos)
        Dim vProcedimientos As New Procedimientos
        With vProcedimientos
            Call ._Obtener_Datos(Me.vRs_Datos, mdl._Conexion, vProcedimiento_Consultar, Nothing, True, Nothing)
            If ._Exito = Procedimientos.enumExito._Error Then
                MsgBox(._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
            Else
                ' The number box still holds what was entered or shown, so a Buscar reload can
                ' find that record again.
                Me.vId_Valor = txtNum_Region.Text
                Call Me._Consultar(_Evento)
            End If
        End With
        vProcedimientos = Nothing
    End Sub
    ''' <summary>
    ''' Order matters: _Mostrar_Datos fills txtId_Region, which the municipality query reads, and
    ''' the locality query then reads the municipality grid's current row.
    ''' </summary>
    Private Sub _Mostrar_Mas_Datos()
        Call Me.vControles._Mostrar_Datos(vLista_Controles, vRs_Datos, vId_Indice)
        Call Me._Cargar_Municipios()
        Call Me._Cargar_Localidades()
    End Sub

    Private Sub _Cargar_Municipios()
        Dim vProcedimientos As New Procedimientos
        With vProcedimientos
            ' Municipalities of the region whose key is in txtId_Region, bound to the grid only
            ' when the query succeeds.
            Call ._Obtener_Datos(Me.vRs_Municipios, mdl._Conexion, "_Cat_Municipios_Buscar_xIdRegion", "@Id_Region", txtId_Region.Text, True, Nothing)
            If ._Exito = Procedimientos.enumExito._Error Then
                MsgBox(._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
            Else
                Grid_Municipios.DataSource = Me.vRs_Municipios
            End If
        End With
        vProcedimientos = Nothing
    End Sub

    ''' <summary>
    ''' Opens the municipality dialog in add mode for this region. CInt needs txtId_Region to hold a
    ''' number. The grid is reloaded only if the dialog reports _Ok, which is read before the dialog
    ''' is closed and disposed.
    ''' </summary>
    Private Sub cmdMunicipio_Agregar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdMunicipio_Agregar.Click
        Dim frm As New frmCat_Municipios
        frm.Text = txtRegion.Text
        frm._Id_Region = CInt(txtId_Region.Text)
        frm._Accion = frmCat_Municipios.enumAccion.Guardar
        frm.ShowDialog()
        If frm._Ok Then
            Call Me._Cargar_Municipios()
        End If
        frm.Close()
        frm.Dispose()
        frm = Nothing
    End Sub

    ''' <summary>
    ''' Needs a selected municipality; the dialog is given the ids plus the row's number and name so
    ''' it opens filled in.
    ''' </summary>
    Private Sub cmdMunicipio_Consultar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdMunicipio_Consultar.Click
        If Not IsNothing(Grid_Municipios.CurrentRow) Then
            Dim frm As New frmCat_Municipios
            frm.Text = txtRegion.Text
            frm._Accion = frmCat_Municipios.enumAccion.Consultar
            frm._Id_Region = CInt(txtId_Region.Text)
            frm._Id_Municipio = CInt(Grid_Municipios.CurrentRow.Cells("Id_Municipio").Value)
            frm.txtNum_Municipio.Text = CStr(Grid_Municipios.CurrentRow.Cells("Num_Municipio").Value)
            frm.txtMunicipio.Text = CStr(Grid_Municipios.CurrentRow.Cells("Municipio").Value)
            frm.ShowDialog()
            If frm._Ok Then
                Call Me._Cargar_Municipios()
            End If
            frm.Close()
            frm.Dispose()
            frm = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Same as consulting, but the dialog opens in delete mode; the grid is reloaded only when it
    ''' reports _Ok.
    ''' </summary>
    Private Sub cmdMunicipio_Eliminar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdMunicipio_Eliminar.Click
        If Not IsNothing(Grid_Municipios.CurrentRow) Then
            Dim frm As New frmCat_Municipios
            frm.Text = txtRegion.Text
            frm._Accion = frmCat_Municipios.enumAccion.Eliminar
            frm._Id_Region = CInt(txtId_Region.Text)
            frm._Id_Municipio = CInt(Grid_Municipios.CurrentRow.Cells("Id_Municipio").Value)
            frm.txtNum_Municipio.Text = CStr(Grid_Municipios.CurrentRow.Cells("Num_Municipio").Value)
            frm.txtMunicipio.Text = CStr(Grid_Municipios.CurrentRow.Cells("Municipio").Value)
            frm.ShowDialog()
            If frm._Ok Then
                Call Me._Cargar_Municipios()
            End If
            frm.Close()
            frm.Dispose()
            frm = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Double-clicking a municipality opens it as if the consult button were pressed, so the
    ''' selected-row check still applies.
    ''' </summary>
    Private Sub Grid_Municipios_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Grid_Municipios.CellDoubleClick
        Call Me.cmdMunicipio_Consultar_Click(sender, New System.EventArgs)
    End Sub
    Private Sub _Cargar_Localidades()
        Dim vProcedimientos As New Procedimientos
        Dim _Parametros(1) As Procedimientos.strucParametros
        _Parametros(0).Agregar_Parametros("@Id_Region", txtId_Region.Text)
        If IsNothing(Grid_Municipios.CurrentRow) Then
            _Parametros(1).Agregar_Parametros("@Id_Municipio", 0)
        Else
            _Parametros(1).Agregar_Parametros("@Id_Municipio", Grid_Municipios.CurrentRow.Cells("Id_Municipio").Value)
        End If
        With vProcedimientos
            Call ._Obtener_Datos(Me.vRs_Localidades, mdl._Conexion, "_Cat_Localidades_Buscar_xIdRegion_xIdMunicipio", _Parametros, True, Nothing)
            If ._Exito = Procedimientos.enumExito._Error Then
                MsgBox(._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
            Else
                Grid_Localidades.DataSource = Me.vRs_Localidades
            End If
        End With
        vProcedimientos = Nothing
        _Parametros = Nothing
    End Sub

    ''' <summary>
    ''' A municipality must be selected first; the dialog title shows the region and the
    ''' municipality joined by " -&gt; ".
    ''' </summary>
    Private Sub cmdLocalidades_Agregar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdLocalidades_Agregar.Click
        If IsNothing(Grid_Municipios.CurrentRow) Then
            MsgBox("Seleccione el municipio", MsgBoxStyle.Information, Me.Text)
        Else
            Dim frm As New frmCat_Localidades
            frm.Text = txtRegion.Text & " -> " & Grid_Municipios.CurrentRow.Cells("Municipio").Value
            frm._Id_Region = CInt(txtId_Region.Text)
            frm._Id_Municipio = CInt(Grid_Municipios.CurrentRow.Cells("Id_Municipio").Value)
            frm._Accion = frmCat_Localidades.enumAccion.Guardar
            frm.ShowDialog()
            If frm._Ok Then
                Call Me._Cargar_Localidades()
            End If
            frm.Close()
            frm.Dispose()
            frm = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Needs both a selected municipality and a selected locality; the dialog gets all three ids
    ''' and the locality's number and name.
    ''' </summary>
    Private Sub cmdLocalidades_Consultar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdLocalidades_Consultar.Click
        If IsNothing(Grid_Municipios.CurrentRow) Then
            MsgBox("Selecciones el municipio", MsgBoxStyle.Information, Me.Text)
        ElseIf IsNothing(Grid_Localidades.CurrentRow) Then
            MsgBox("Seleccione la localidad", MsgBoxStyle.Information, Me.Text)
        Else
            Dim frm As New frmCat_Localidades
            frm.Text = txtRegion.Text
            frm._Accion = frmCat_Localidades.enumAccion.Consultar
            frm._Id_Region = CInt(txtId_Region.Text)
            frm._Id_Municipio = CInt(Grid_Municipios.CurrentRow.Cells("Id_Municipio").Value)
            frm._Id_Localidad = CInt(Grid_Localidades.CurrentRow.Cells("Id_Localidad").Value)
            frm.txtNum_Localidad.Text = CStr(Grid_Localidades.CurrentRow.Cells("Num_Localidad").Value)
            frm.txtLocalidad.Text = CStr(Grid_Localidades.CurrentRow.Cells("Localidad").Value)
            frm.ShowDialog()
            If frm._Ok Then
                Call Me._Cargar_Localidades()
            End If
            frm.Close()
            frm.Dispose()
            frm = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Same checks as consulting, with the dialog opened in delete mode; the localities are
    ''' reloaded only when it reports _Ok.
    ''' </summary>
    Private Sub cmdLocalidades_Eliminar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdLocalidades_Eliminar.Click
        If IsNothing(Grid_Municipios.CurrentRow) Then
            MsgBox("Selecciones el municipio", MsgBoxStyle.Information, Me.Text)
        ElseIf IsNothing(Grid_Localidades.CurrentRow) Then
            MsgBox("Seleccione la localidad", MsgBoxStyle.Information, Me.Text)
        Else
            Dim frm As New frmCat_Localidades
            frm.Text = txtRegion.Text
            frm._Accion = frmCat_Localidades.enumAccion.Eliminar
            frm._Id_Region = CInt(txtId_Region.Text)
            frm._Id_Municipio = CInt(Grid_Municipios.CurrentRow.Cells("Id_Municipio").Value)
            frm._Id_Localidad = CInt(Grid_Localidades.CurrentRow.Cells("Id_Localidad").Value)
            frm.txtNum_Localidad.Text = CStr(Grid_Localidades.CurrentRow.Cells("Num_Localidad").Value)
            frm.txtLocalidad.Text = CStr(Grid_Localidades.CurrentRow.Cells("Localidad").Value)
            frm.ShowDialog()
            If frm._Ok Then
                Call Me._Cargar_Localidades()
            End If
            frm.Close()
            frm.Dispose()
            frm = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Double-clicking a locality opens it as the consult button would, with the same selection
    ''' checks.
    ''' </summary>
    Private Sub Grid_Localidades_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Grid_Localidades.CellDoubleClick
        Call Me.cmdLocalidades_Consultar_Click(sender, New System.EventArgs)
    End Sub

    ''' <summary>
    ''' Keeps the locality grid in step with the municipality currently selected.
    ''' </summary>
    Private Sub Grid_Municipios_SelectionChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Grid_Municipios.SelectionChanged
        Call Me._Cargar_Localidades()
    End Sub
End Class
