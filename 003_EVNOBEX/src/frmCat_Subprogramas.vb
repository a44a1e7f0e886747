' Runs a form for browsing and maintaining subprogram catalog records, holding one table of rows
' loaded through stored procedures. The parent window sends toolbar and menu actions to
' _Administrador_Eventos, which routes them to navigation, new, modify, save, delete, search,
' print and cancel routines. Those routines share vRs_Datos, the current row index vId_Indice and
' the form status vFormulario_Estatus. The form must receive aConfiguracion_Inicial first, because
' that call binds the text boxes to their columns and loads the table. Every save or delete
' reloads the table and then calls _Consultar to pick the row to show and set the navigation
' buttons.
Imports NorveLor
Imports System.Windows.Forms

Public Class frmCat_Subprogramas

#Region "Variables"
    Private vControles As New Controles
    ''' <summary>
    ''' Five slots, indices 0 to 4, each bound to one control and column in
    ''' _Configuracion_Inicial_Fomulario; save, delete and display all work from this list.
    ''' </summary>
    Private vLista_Controles(4) As Controles.strucControles                 'Objetos del formulario
    ''' <summary>
    ''' Login means read-only browsing; Nuevo and Modificar mean an edit is open, which FormClosing
    ''' and _Guardar check.
    ''' </summary>
    Private vFormulario_Estatus As Controles.enumFormulario_Estatus         'Control del estatus del formulario
    ''' <summary>
    ''' Refilled by _Cargar_Datos after loading and after each successful save or delete; navigation
    ''' reads rows from it by index.
    ''' </summary>
    Private vRs_Datos As DataTable                                          'Registro de datos-cache
    Private vBarra_Herramientas As New Barra_Herramientas                   'Controles de la barra de herramientas global
    ''' <summary>
    ''' Snapshot of the shared toolbar's button states for this form, taken after each event and put
    ''' back on the toolbar when the form is activated again.
    ''' </summary>
    Private vBarra_Herramientas_Configuracion() As Barra_Herramientas.struc_Barra_Herramientas
    Private vMenus() As ToolStripMenuItem                                   'Menus del formulario
    ''' <summary>
    ''' The column _Buscar hands to the search and _Consultar uses to find a row by vId_Valor.
    ''' </summary>
    Private vId_Campo As String = "Num_Subprograma"                         'Nombre del campo id(ej:Matricula)
    Private vId_Valor As String                                             'Valor del campo id(ej: 1050206)
    ''' <summary>
    ''' Stays -1 while no row is shown, including when the reload in _Consultar returns an empty
    ''' table.
    ''' </summary>
    Private vId_Indice As Int32 = -1                                       'Posición actual del registro que se despliega.
    Private vParametros_Consulta() As Procedimientos.strucParametros = Nothing
    Private vProcedimiento_Consultar As String = "_Cat_Subprogramas"
    Private vProcedimiento_Buscar As String = "_Cat_Subprogramas_Buscar"
    Private vProcedimiento_Guardar As String = "_Cat_Subprogramas_Guardar"
    Private vProcedimiento_Modificar As String = "_Cat_Subprogramas_Modificar"
    Private vProcedimiento_Eliminar As String = "_Cat_Subprogramas_Eliminar"

#End Region

#Region "Inicializar Formulario"
    Sub New()
        ' Llamada necesaria para el diseñador.
        InitializeComponent()
        ' The toolbar belongs to the parent window and is shared, so this form turns on every
        ' button it uses as soon as it is built.
        With mdiPrincipal
            .tbR_Nuevo.Visible = True           'Boton Nuevo
            .tbR_Modificar.Visible = True       'Boton Modificar
            .tbR_Guardar.Visible = True         'Boton Guardar
            .tbR_Eliminar.Visible = True        'Boton eliminar
            .tbR_Buscar.Visible = True          'Boton Buscar
            .tbR_Imprimir.Visible = True        'Boton Imprimir
            .tbR_Vista_Previa.Visible = True    'Boton Vista Previa
            .tbR_Cerrar.Visible = True          'Boton Cerrar Estado
            .tbR_Inicial.Visible = True         'Boton Posicionar inicio
            .tbR_Anterior.Visible = True        'Boton Posicionar Anterior
            .tbR_Siguiente.Visible = True       'Botn Posicionar Siguente
            .tbR_Final.Visible = True           'Botn Posicionar final

        End With
    End Sub
#End Region

#Region "Abrir Formulario"
    'Controla la posición del formuario
    Private Sub frmFormulario_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' The toolbar is shared by all child forms, so on activation this form puts back its saved
        ' button states and matches the menus to them.
        vBarra_Herramientas._Aplicar_Estatus(mdiPrincipal.Barra_Acciones, vBarra_Herramientas_Configuracion)
        vBarra_Herramientas._Sincronizar_con_Menu(vBarra_Herramientas_Configuracion, vMenus)
    End Sub
    'Centra la posición del formulario
    Private Sub frmFormulario_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Centers the form on the parent horizontally and places it 100 pixels above vertical
        ' center; for example a parent 800 high and a form 400 high give Top = (800 - 400) / 2 -
        ' 100 = 100.
        Me.Top = ((MdiParent.Height - Me.Height) / 2) - 100
        Me.Left = (MdiParent.Width - Me.Width) / 2

    End Sub
#End Region

#Region "Cerrar Formulario"
    'Controla la salida del formulario
    Private Sub frmFormulario_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Once the form is closed, hides and disables the shared toolbar so it shows no buttons
        ' for this form.
        Dim CFinal As New Barra_Herramientas                                'Referencia a la clase
        CFinal._Aplicar_Visible_Enabled(mdiPrincipal.Barra_Acciones, False, False)
        CFinal = Nothing
    End Sub
    Private Sub frmFormulario_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' In browse state the form closes without a prompt; the toolbar is hidden and its state
        ' saved and synced to the menus.
        If vFormulario_Estatus = Controles.enumFormulario_Estatus.Login Then
            vBarra_Herramientas._Aplicar_Visible_Enabled(mdiPrincipal.Barra_Acciones, False, False)
            vBarra_Herramientas_Configuracion = vBarra_Herramientas._Obtener_Estatus(mdiPrincipal.Barra_Acciones)
            vBarra_Herramientas._Sincronizar_con_Menu(vBarra_Herramientas_Configuracion, vMenus)
        Else
            ' An edit is open, so the user chooses whether to save, keep editing or discard before
            ' the form closes.
            Select Case MsgBox("¿Desea guardar los cambios efectuados...?", MsgBoxStyle.Question + MsgBoxStyle.OkCancel + MsgBoxStyle.AbortRetryIgnore)
                Case MsgBoxResult.Yes                       'Guarda los cambios  
                    _Guardar()
                    'Verifica si los cambios se guardaron
                    If vFormulario_Estatus = Controles.enumFormulario_Estatus.Login Then
                        vBarra_Herramientas._Aplicar_Visible_Enabled(mdiPrincipal.Barra_Acciones, False, False)
                        vBarra_Herramientas_Configuracion = vBarra_Herramientas._Obtener_Estatus(mdiPrincipal.Barra_Acciones)
                        vBarra_Herramientas._Sincronizar_con_Menu(vBarra_Herramientas_Configuracion, vMenus)
                    Else
                        e.Cancel = True
                    End If

                Case MsgBoxResult.Cancel
                    e.Cancel = True
                ' The edit is dropped without saving and the form is allowed to close.
                Case MsgBoxResult.No                        'Regresa al listado del formulario
                    vBarra_Herramientas._Aplicar_Visible_Enabled(mdiPrincipal.Barra_Acciones, False, False)
                    vBarra_Herramientas_Configuracion = vBarra_Herramientas._Obtener_Estatus(mdiPrincipal.Barra_Acciones)
                    vBarra_Herramientas._Sincronizar_con_Menu(vBarra_Herramientas_Configuracion, vMenus)


            End Select
        End If

    End Sub
#End Region

#Region "Teclas de Seleccion"
    Private Sub frmFormulario_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Enter acts like Tab, so the user moves from field to field with Enter.
        If e.KeyData = Keys.Enter Then SendKeys.Send("{TAB}")

    End Sub

    Private Sub frmFormulario_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        ' Escape starts a normal close, so the save prompt in FormClosing still runs while an edit
        ' is open.
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub
#End Region

#Region "Procedimientos Generales"
    ''' <summary>
    ''' Single entry point the parent window calls for each toolbar or menu action.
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
                ' Cerrar cancels an edit: _Consultar goes back to browse state and shows the row
                ' at the current index again, because no branch there moves the index for this
                ' event.
                _Consultar(mdiPrincipal.enumEventos.Cerrar)
            Case mdiPrincipal.enumEventos.Vista_Prelimiar
                _Imprimir_VistaPreliminar(Data_Table.enumImprimir.Vista_Preliminar)
            Case mdiPrincipal.enumEventos.Imprimir
                _Imprimir_VistaPreliminar(Data_Table.enumImprimir.Imprimir)
            Case mdiPrincipal.enumEventos.Buscar
                _Buscar()
        End Select
        ' After any action, the new toolbar state is recorded so Activated can restore it, and the
        ' menus are matched to it.
        vBarra_Herramientas_Configuracion = vBarra_Herramientas._Obtener_Estatus(mdiPrincipal.Barra_Acciones)
        vBarra_Herramientas._Sincronizar_con_Menu(vBarra_Herramientas_Configuracion, vMenus)
    End Sub

#End Region

#Region "Programación Navegación de Datos"
    ''' <summary>
    ''' The first and last moves set all four navigation buttons directly, because their final state
    ''' is known before the move.
    ''' </summary>
    Private Sub _Mover_Registro_al_Inicio()
        mdiPrincipal.tbR_Inicial.Enabled = False
        mdiPrincipal.tbR_Anterior.Enabled = False
        mdiPrincipal.tbR_Siguiente.Enabled = True
        mdiPrincipal.tbR_Final.Enabled = True
        vId_Indice = 0
        vControles._Mostrar_Datos(vLista_Controles, vRs_Datos, vId_Indice)
    End Sub

    ''' <summary>
    ''' The previous move enables every button, then turns off first and previous on reaching row 0;
    ''' for example with 3 rows going from index 2 to 1 leaves all enabled, and going from 1 to 0
    ''' disables both.
    ''' </summary>
    Private Sub _Mover_Registro_Anterior()
        mdiPrincipal.tbR_Inicial.Enabled = True
        mdiPrincipal.tbR_Anterior.Enabled = True
        mdiPrincipal.tbR_Siguiente.Enabled = True
        mdiPrincipal.tbR_Final.Enabled = True
        vId_Indice -= 1
        If vId_Indice = 0 Then
            mdiPrincipal.tbR_Inicial.Enabled = False
            mdiPrincipal.tbR_Anterior.Enabled = False
        End If
        vControles._Mostrar_Datos(vLista_Controles, vRs_Datos, vId_Indice)

    End Sub

    ''' <summary>
    ''' The next move turns off next and last once the index reaches Rows.Count - 1; for example
    ''' with 4 rows moving from index 2 to 3 disables both.
    ''' </summary>
    Private Sub _Mover_Registro_Siguiente()
        mdiPrincipal.tbR_Inicial.Enabled = True
        mdiPrincipal.tbR_Anterior.Enabled = True
        mdiPrincipal.tbR_Siguiente.Enabled = True
        mdiPrincipal.tbR_Final.Enabled = True
        vId_Indice += 1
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
        vId_Indice = vRs_Datos.Rows.Count - 1
        vControles._Mostrar_Datos(vLista_Controles, vRs_Datos, vId_Indice)
    End Sub
#End Region

#Region "Programacion Mantenimiento Registros"
    'Limpia objetos para capturar un nuevo registro
    Private Sub _Nuevo()
        'visualiza la nueva pantalla
        vFormulario_Estatus = Controles.enumFormulario_Estatus.Nuevo
        ' Clears the bound controls for entry; only Save and Close stay enabled on the toolbar, so
        ' the user cannot move to another row while the new record is being entered.
        vControles._Configurar(vLista_Controles, Controles.enumFormulario_Estatus.Nuevo, False, "Nuevo Subprograma", "")
        vBarra_Herramientas._Aplicar_Enabled(mdiPrincipal.Barra_Acciones, False)
        mdiPrincipal.tbR_Guardar.Enabled = True
        mdiPrincipal.tbR_Cerrar.Enabled = True
        ' Stamps the current user's id into the status bar field that is bound to the Modifico
        ' column.
        tsModifico.Text = _Usuario.Id_Usuario
        txtNum_Subprograma.Focus()
    End Sub
    'Modifica los datos
    Private Sub _Modificar()
        'visualiza la nueva pantalla
        vFormulario_Estatus = Controles.enumFormulario_Estatus.Modificar
        ' Same toolbar lockdown as _Nuevo, but the shown row's values stay in place for editing.
        vControles._Configurar(vLista_Controles, Controles.enumFormulario_Estatus.Modificar, False, "Modificar Subprograma", "")
        vBarra_Herramientas._Aplicar_Enabled(mdiPrincipal.Barra_Acciones, False)
        mdiPrincipal.tbR_Guardar.Enabled = True
        mdiPrincipal.tbR_Cerrar.Enabled = True
        tsModifico.Text = _Usuario.Id_Usuario
        txtSubprograma.Focus()
    End Sub
    'Guarda o modifica los datos
    Private Sub _Guardar()
        txtSubprograma.Focus()
        'Verifica si el contenido del campo tiene la longitud requerida
        If txtNum_Subprograma.Text.Trim.Length <> 3 Then
            MsgBox("El Num. de Subprograma debe contener 3 digítos", MsgBoxStyle.Information, Me.Text)
        Else
            Dim vProcedimiento As String = ""
            'Carga el procedimiento para guardar o modificar
            If vFormulario_Estatus = Controles.enumFormulario_Estatus.Nuevo Then
                vProcedimiento = vProcedimiento_Guardar
            ElseIf vFormulario_Estatus = Controles.enumFormulario_Estatus.Modificar Then
                vProcedimiento = vProcedimiento_Modificar
            End If
            Dim Resultado As Boolean = False
            If vProcedimiento <> "" Then
                Resultado = vControles._Guardar_Datos(_Conexion, vProcedimiento, vLista_Controles, Nothing)
                ' Reloading with Buscar makes _Cargar_Datos take vId_Valor from the number box, so
                ' the saved record is found and shown after the refresh.
                If Resultado Then _Cargar_Datos(mdiPrincipal.enumEventos.Buscar)
            End If
        End If
    End Sub
    'Elimina un registro y todo los que dependan de el.
    Private Sub _Eliminar()
        Dim Resultado As Boolean
        tsEstatus.Text = "Eliminar Subprograma"
        If MsgBox("¿Desea eliminar este Subprograma?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, Me.Text) = MsgBoxResult.Yes Then
            ' The delete procedure gets its values from the bound control list, so the row removed
            ' is the one on screen.
            Resultado = vControles._Eliminar_Datos(_Conexion, vProcedimiento_Eliminar, vLista_Controles, Nothing)
            If Resultado Then
                ' The Eliminar reload keeps the same index and only steps back when it is now past
                ' the end; for example deleting the last of 5 rows at index 4 leaves 4 rows and
                ' shows index 3.
                _Cargar_Datos(mdiPrincipal.enumEventos.Eliminar)
                MsgBox("Subprograma eliminado", MsgBoxStyle.Information, Me.Text)
            End If
        End If
        tsEstatus.Text = "Consultar"
    End Sub
    'Permite la vista preliminar o impresion del reporte
    Private Sub _Imprimir_VistaPreliminar(ByVal _Enviar_A As Data_Table.enumImprimir)
        ' Filters the table's default view down to the row on screen so the report covers only
        ' that row, then removes the filter so later reads see all rows again.
        vRs_Datos.DefaultView.RowFilter = "Id_Subprograma='" & txtId_Subprograma.Text & "'"
        Call __Generar_Reporte(New rptCat_Subprogramas, vRs_Datos, Me.Text, "", _Enviar_A, Nothing, Nothing, Nothing, Nothing, Nothing)
        vRs_Datos.DefaultView.RowFilter = ""
    End Sub
    'Carga una búsqueda
    Private Sub _Buscar()
        ' Four column layouts for the search grid: the id, the number, the description and the
        ' academic level.
        Dim vEstilo_Columnas(3) As Data_Grid.struc_Estilo_Columna
        vEstilo_Columnas(0).Agregar_Columna("Id_Subprograma", "Id", True, DataGridViewAutoSizeColumnMode.None, 0, "", DataGridViewContentAlignment.MiddleLeft)
        vEstilo_Columnas(1).Agregar_Columna("Num_Subprograma", "Subprograma", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleCenter)
        vEstilo_Columnas(2).Agregar_Columna("Subprograma", "Descripción", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleLeft)
        vEstilo_Columnas(3).Agregar_Columna("Nivel_Academico", "Nivel Académico", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleLeft)

        Dim vGenerar_Busqueda As New strucGenerar_Busqueda
        vGenerar_Busqueda._Agregar(vId_Campo, 1, True, True, True, True, vEstilo_Columnas)
        vEstilo_Columnas = Nothing
        'Generar la busqueda
        Dim vResultado As String
        ' The search is shown through the report routine; its string result is the chosen value of
        ' vId_Campo.
        vResultado = __Generar_Reporte(New rptCat_Subprogramas, vRs_Datos, Me.Text, "", Data_Table.enumImprimir.Vista_Preliminar, vGenerar_Busqueda, Nothing, Nothing, Nothing, Nothing)
        vGenerar_Busqueda = Nothing
        ' A Nothing or empty result means nothing was chosen, so the row on screen stays as it is.
        If Not IsNothing(vResultado) Then
            vId_Valor = vResultado
            'Carga el registro encontrado
            If vId_Valor <> "" Then
                _Consultar(mdiPrincipal.enumEventos.Buscar)
            End If
        End If
    End Sub
#End Region

#Region "Configuración de Controles"
    Private Sub _Configuracion_Inicial_Fomulario()
        Try
            ' Two menus, File and Edit, are kept in step with the toolbar by
            ' _Sincronizar_con_Menu.
            vMenus = New ToolStripMenuItem(1) {}
            vMenus(0) = mdiPrincipal.mnuP_Archivo
            vMenus(1) = mdiPrincipal.mnuP_Edicion


            'Obtiene la consulta de las tablas
            vLista_Controles(0).Agregar_Control(txtId_Subprograma, True, False, False, "Clave", "Id_Subprograma", "", "", "")
            ' Each entry ties a control to a column by name; these column names are what
            ' _Mostrar_Datos, _Guardar_Datos and _Eliminar_Datos use for this form.
            vLista_Controles(1).Agregar_Control(txtNum_Subprograma, True, True, True, "Subprograma", "Num_Subprograma", "", "", "")
            vLista_Controles(2).Agregar_Control(txtSubprograma, True, True, True, "Descripción", "Subprograma", "", "", "")
            vLista_Controles(3).Agregar_Control(txtNivel_Academico, True, True, True, "Nivel Académico", "Nivel_Academico", "", "", "")
            ' The status bar is bound to Modifico, the column the Nuevo and Modificar routines
            ' fill with the user id.
            vLista_Controles(4).Agregar_Control(Barra_Estado_Local, True, True, False, "No. de Usuario", "Modifico", "", "", "")

            ' Loads the table and shows its first row in browse state.
            _Cargar_Datos(mdiPrincipal.enumEventos.R_Inicial)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, Me.Text)
        End Try

    End Sub

    ''' <summary>
    ''' Puts the form back in browse state and chooses the row to show from the event that caused
    ''' the reload.
    ''' </summary>
    Private Sub _Consultar(ByVal _Posicion As mdiPrincipal.enumEventos)
        vFormulario_Estatus = Controles.enumFormulario_Estatus.Login
        vControles._Configurar(vLista_Controles, Controles.enumFormulario_Estatus.Login, False, "Consultar", "")
        vBarra_Herramientas._Aplicar_Enabled(mdiPrincipal.Barra_Acciones, False)
        ' With an empty table only New can be used and the index goes back to -1.
        If vRs_Datos.Rows.Count = 0 Then
            vId_Indice = -1
            mdiPrincipal.tbR_Nuevo.Enabled = True
        Else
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
                ' Finds the row whose Num_Subprograma equals vId_Valor, as set by a search or by
                ' the number box after a save.
                vId_Indice = vControles._Mover_Registro_xBusqueda(vRs_Datos, vId_Campo, vId_Valor)
            ElseIf _Posicion = mdiPrincipal.enumEventos.Eliminar Then
                If vId_Indice > vRs_Datos.Rows.Count - 1 Then
                    vId_Indice -= 1
                End If
            End If
            ' With exactly one row none of the navigation buttons are turned back on here, since
            ' there is nowhere to move.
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
        vControles._Mostrar_Datos(vLista_Controles, vRs_Datos, vId_Indice)
        ' Shows the row count in the status bar, for example "12 registros".
        tsNo_Registros.Text = vRs_Datos.Rows.Count & " registros"
    End Sub
#End Region

#Region "Procedimientos Generales"
    ''' <summary>
    ''' Reloads the whole table from the query procedure and then passes the event on to _Consultar
    ''' so it can choose the row to show.
    ''' </summary>
    Private Sub _Cargar_Datos(ByVal _Evento As mdiPrincipal.enumEventos)
        Dim vM_Procedimientos As New Procedimientos
        vM_Procedimientos._Obtener_Datos(vRs_Datos, _Conexion, vProcedimiento_Consultar, Nothing, True, Nothing)
        ' On failure the message is shown and the form stays in its current state, so an open edit
        ' is not ended.
        If vM_Procedimientos._Exito = Procedimientos.enumRegresa.Fracaso Then
            MsgBox(vM_Procedimientos._Mensaje_Error, MsgBoxStyle.Information, Me.Text)
        Else
            ' Captures the number now on screen before _Consultar redisplays, so a Buscar reload
            ' can move back to the same record.
            vId_Valor = txtNum_Subprograma.Text
            _Consultar(_Evento)
        End If
        vM_Procedimientos = Nothing
    End Sub

#End Region

End Class
