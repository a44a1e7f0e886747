''' <summary>
''' Keeps a supplier catalog form in which every supplier is loaded through a stored procedure into
''' vRs_Datos, and the row at vId_Indice is shown in the controls registered in vLista_Controles.
''' The form moves between the Consulta, Nuevo and Modificar states. Toolbar and menu actions from
''' mdiPrincipal arrive through _Administrador_Eventos, which runs the matching routine. It then
''' snapshots the toolbar state and syncs the Archivo and Edicion menus to it.
''' _Configuracion_Inicial_Fomulario fills the control list and menus and does the first load, which
''' the other routines rely on. After each save or delete, _Cargar_Datos reloads the whole table and
''' _Consultar sets the position and the button states again. When opened to add a supplier, a
''' successful save sets _Ok_NuevoProveedor and closes the form.
''' </summary>
Public Class frmCat_Proveedores
    Dim vControles As New NorveLor.Controles
    ''' <summary>
    ''' The array has upper bound 7, so it holds eight entries, indices 0 to 7, one for each control
    ''' registered in _Configuracion_Inicial_Fomulario.
    ''' </summary>
    Dim vLista_Controles(7) As NorveLor.Controles.strucControles
    ''' <summary>
    ''' Decides which procedure _Guardar runs and whether closing the form asks to save.
    ''' </summary>
    Dim vFormulario_Estatus As NorveLor.Controles.enumFormulario_Estatus

    ''' <summary>
    ''' The result of vProcedimiento_Consultar; every navigation index points into its Rows.
    ''' </summary>
    Dim vRs_Datos As DataTable

    Dim vBarra_Herramientas As New NorveLor.Barra_Herramientas
    ''' <summary>
    ''' The toolbar state taken after each action; Activated applies it again, so moving between MDI
    ''' child forms restores this form's buttons.
    ''' </summary>
    Dim vBarra_Herramientas_Configuracion() As NorveLor.Barra_Herramientas.struc_Barra_Herramientas
    Dim vMenus() As ToolStripMenuItem

    ''' <summary>
    ''' The column that search results are matched against when locating a row.
    ''' </summary>
    Dim vId_Campo As String = "Num_Proveedor"
    ''' <summary>
    ''' The value to look for in vId_Campo. It is set from the search dialog, or from
    ''' txtNum_Proveedor just before a reload.
    ''' </summary>
    Dim vId_Valor As String

    ''' <summary>
    ''' -1 means no row is shown; _Consultar sets it when the table is empty.
    ''' </summary>
    Dim vId_Indice As Integer = -1

    Dim vParametros_Consulta() As NorveLor.Procedimientos.strucParametros = Nothing
    Dim vProcedimiento_Consultar As String = "_Cat_Proveedores"
    Dim vProcedimiento_Buscar As String = "_Cat_Proveedores_Buscar"
    Dim vProcedimiento_Guardar As String = "_Cat_Proveedores_Guardar"
    Dim vProcedimiento_Modificar As String = "_Cat_Proveedores_Modificar"
    Dim vProcedimiento_Eliminar As String = "_Cat_Proveedores_Eliminar"
    Dim vProcedimiento_Folio_Sig As String = "_Cat_Proveedores_FolioSiguiente"

    ''' <summary>
    ''' Read by the caller after closing to learn whether a supplier was added in add-only mode.
    ''' </summary>
    Public _Ok_NuevoProveedor As Boolean = False

    ''' <summary>
    ''' Only makes every record and navigation button visible; their Enabled state is set later by
    ''' _Consultar, _Nuevo and _Modificar.
    ''' </summary>
    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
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
    ''' Puts back this form's saved toolbar state and menu sync whenever it becomes the active form.
    ''' </summary>
    Private Sub frmFormulario_Activated(sender As Object, e As System.EventArgs) Handles Me.Activated

        vBarra_Herramientas._Aplicar_Estatus(mdiPrincipal.Barra_Acciones, vBarra_Herramientas_Configuracion)

        vBarra_Herramientas._Sincronizar_con_Menu(vBarra_Herramientas_Configuracion, vMenus)

    End Sub


    ''' <summary>
    ''' Centers the form horizontally in the MDI parent and raises it 100 pixels. Example: parent
    ''' height 800, form height 300 gives Top = 400 - 150 - 100 = 150.
    ''' </summary>
    Private Sub frmFormulario_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load

        If Not IsNothing(Me.MdiParent) Then
            Me.Top = Me.MdiParent.Height / 2 - Me.Height / 2 - 100
            Me.Left = Me.MdiParent.Width / 2 - Me.Width / 2
        End If

    End Sub


    ''' <summary>
    ''' Uses a fresh Barra_Herramientas instance and passes False for both flags, so the shared
    ''' toolbar is turned off once this form is gone.
    ''' </summary>
    Private Sub frmFormulario_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Dim vBarra_Herramientas As New NorveLor.Barra_Herramientas
        vBarra_Herramientas._Aplicar_Visible_Enabled(mdiPrincipal.Barra_Acciones, False, False)

        vBarra_Herramientas = Nothing
    End Sub


    ''' <summary>
    ''' In Consulta there are no pending edits, so closing only turns the toolbar off and syncs the
    ''' menus. Otherwise the user is asked: Yes saves, Cancel keeps the form open, and No discards
    ''' the edits and closes.
    ''' </summary>
    Private Sub frmFormulario_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim vResultado As MsgBoxResult

        If vFormulario_Estatus = NorveLor.Controles.enumFormulario_Estatus.Consulta Then
            vBarra_Herramientas._Aplicar_Visible_Enabled(mdiPrincipal.Barra_Acciones, False, False)

            vBarra_Herramientas_Configuracion = vBarra_Herramientas._Obtener_Estatus(mdiPrincipal.Barra_Acciones)
            vBarra_Herramientas._Sincronizar_con_Menu(vBarra_Herramientas_Configuracion, vMenus)
        Else
            vResultado = MsgBox("¿Desea guardar los cambios efectuados...?", MsgBoxStyle.YesNoCancel Or MsgBoxStyle.Question, Nothing)

            If vResultado = MsgBoxResult.Yes Then

                _Guardar()

                ' The state is back to Consulta only when _Guardar succeeded, either by its own
                ' assignment or through the reload in _Consultar. A failed save leaves the edit
                ' state, and the close is cancelled so the data is not lost.
                If vFormulario_Estatus = NorveLor.Controles.enumFormulario_Estatus.Consulta Then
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
    ''' Because Enter is sent on as Tab, pressing Enter moves focus to the next control.
    ''' </summary>
    Private Sub frmFormulario_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        'Facilitar el manejo del TAB utilizando el ENTER
        If e.KeyData = Keys.Enter Then SendKeys.Send("{TAB}")
    End Sub


    Private Sub frmFormulario_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Then Me.Close() 'si pulso escape cerrar el formulario
    End Sub


    ''' <summary>
    ''' Sends each toolbar event to its routine. After any event, including ones that match no case,
    ''' the toolbar state is captured and the menus are synced, so menus always match the buttons.
    ''' _NuevoProveedor is used only by aConfiguracion_Inicial.
    ''' </summary>
    Public Sub _Administrador_Eventos(ByVal _Evento As mdiPrincipal.enumEventos, Optional ByVal _NuevoProveedor As Boolean = False)
        Select Case _Evento
            Case mdiPrincipal.enumEventos.aConfiguracion_Inicial
                Call _Configuracion_Inicial_Fomulario(_NuevoProveedor)

            Case mdiPrincipal.enumEventos.R_Inicial
                Call _Mover_Registro_al_Inicio()

            Case mdiPrincipal.enumEventos.R_Anterior
                Call _Mover_Registro_Anterior()

            Case mdiPrincipal.enumEventos.R_Siguiente
                Call _Mover_Registro_Siguiente()

            Case mdiPrincipal.enumEventos.R_Final
                Call _Mover_Registro_al_Final()

            Case mdiPrincipal.enumEventos.Nuevo
                Call _Nuevo()

            Case mdiPrincipal.enumEventos.Modificar
                Call _Modificar()

            Case mdiPrincipal.enumEventos.Guardar
                Call _Guardar()

            Case mdiPrincipal.enumEventos.Eliminar
                Call _Eliminar()

            Case mdiPrincipal.enumEventos.Cerrar
                ' Cerrar leaves editing without saving. In _Consultar it matches no position
                ' branch, so the current vId_Indice is shown again.
                Call _Consultar(mdiPrincipal.enumEventos.Cerrar)

            Case mdiPrincipal.enumEventos.Vista_Prelimiar
                Call _Imprimir_VistaPreliminar(NorveLor.Data_Table.enumImprimir.VistaPreliminar)

            Case mdiPrincipal.enumEventos.Imprimir
                Call _Imprimir_VistaPreliminar(NorveLor.Data_Table.enumImprimir.Imprimir)

            Case mdiPrincipal.enumEventos.Buscar
                Call _Buscar()

        End Select
        vBarra_Herramientas_Configuracion = vBarra_Herramientas._Obtener_Estatus(mdiPrincipal.Barra_Acciones)
        vBarra_Herramientas._Sincronizar_con_Menu(vBarra_Herramientas_Configuracion, vMenus)

    End Sub

#Region "Movimiento por Registros"

    ''' <summary>
    ''' At the first row, back navigation is pointless, so Inicial and Anterior are disabled.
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
    ''' All buttons are enabled first, then first and previous are turned off if the move reached
    ''' index 0. Example: going from index 1 to 0 disables Inicial and Anterior.
    ''' </summary>
    Private Sub _Mover_Registro_Anterior()
        mdiPrincipal.tbR_Inicial.Enabled = True
        mdiPrincipal.tbR_Anterior.Enabled = True
        mdiPrincipal.tbR_Siguiente.Enabled = True
        mdiPrincipal.tbR_Final.Enabled = True

        vId_Indice -= 1

        If vId_Indice = 0 Then mdiPrincipal.tbR_Inicial.Enabled = False : mdiPrincipal.tbR_Anterior.Enabled = False
        vControles._Mostrar_Datos(vLista_Controles, vRs_Datos, vId_Indice)
    End Sub

    ''' <summary>
    ''' The last row is Rows.Count - 1. Example: with 5 rows, moving from 3 to 4 disables Siguiente
    ''' and Final.
    ''' </summary>
    Private Sub _Mover_Registro_Siguiente()

        mdiPrincipal.tbR_Inicial.Enabled = True
        mdiPrincipal.tbR_Anterior.Enabled = True
        mdiPrincipal.tbR_Siguiente.Enabled = True
        mdiPrincipal.tbR_Final.Enabled = True

        vId_Indice += 1

        If vId_Indice = vRs_Datos.Rows.Count - 1 Then mdiPrincipal.tbR_Siguiente.Enabled = False : mdiPrincipal.tbR_Final.Enabled = False
        vControles._Mostrar_Datos(vLista_Controles, vRs_Datos, vId_Indice)

    End Sub

    ''' <summary>
    ''' Jumps to Rows.Count - 1 and disables the forward buttons.
    ''' </summary>
    Private Sub _Mover_Registro_al_Final()

        mdiPrincipal.tbR_Inicial.Enabled = True
        mdiPrincipal.tbR_Anterior.Enabled = True
        mdiPrincipal.tbR_Siguiente.Enabled = False
        mdiPrincipal.tbR_Final.Enabled = False

        vId_Indice = vRs_Datos.Rows.Count - 1

        vControles._Mostrar_Datos(vLista_Controles, vRs_Datos, vId_Indice)

    End Sub
#End Region

#Region "Movimiento de Datos"

    ''' <summary>
    ''' Switches to the new-record state. The whole toolbar is disabled except Guardar and Cerrar,
    ''' so the user can only save or abandon the new supplier.
    ''' </summary>
    Private Sub _Nuevo()

        vFormulario_Estatus = NorveLor.Controles.enumFormulario_Estatus.Nuevo

        vControles._Configurar(vLista_Controles, vFormulario_Estatus, False, "Nuevo Proveedor", "")

        vBarra_Herramientas._Aplicar_Enabled(mdiPrincipal.Barra_Acciones, False)

        mdiPrincipal.tbR_Guardar.Enabled = True
        mdiPrincipal.tbR_Cerrar.Enabled = True

        ' The status strip is registered as control 7, mapped to the Modifico column, so the user
        ' id shown here is saved with the record.
        tsModifico.Text = _Usuario.Id_Usuario

        ' Id_Proveedor 0 marks a record that does not yet exist in the table.
        txtId_Proveedor.Text = 0

        Dim vProcedimientos As New NorveLor.Procedimientos

        ' Takes the next supplier number from the folio procedure, passing "00000" as the last
        ' argument.
        txtNum_Proveedor.Text = vProcedimientos._Obtener_Folio_Siguiente(_Conexion, vProcedimiento_Folio_Sig, Nothing, True, Nothing, "00000")

        vProcedimientos = Nothing

        txtProveedor.Focus()

    End Sub

    ''' <summary>
    ''' Same toolbar handling as _Nuevo, but the shown record's values and id are kept for editing.
    ''' </summary>
    Private Sub _Modificar()

        vFormulario_Estatus = NorveLor.Controles.enumFormulario_Estatus.Modificar

        vControles._Configurar(vLista_Controles, vFormulario_Estatus, False, "Modificar Proveedor", "")

        vBarra_Herramientas._Aplicar_Enabled(mdiPrincipal.Barra_Acciones, False)

        mdiPrincipal.tbR_Guardar.Enabled = True
        mdiPrincipal.tbR_Cerrar.Enabled = True

        tsModifico.Text = _Usuario.Id_Usuario

        txtProveedor.Focus()

    End Sub

    ''' <summary>
    ''' Picks the insert or update procedure from the form state. In Consulta none is chosen and
    ''' nothing is saved.
    ''' </summary>
    Private Sub _Guardar()
        Dim vProcedimiento As String = ""

        If vFormulario_Estatus = NorveLor.Controles.enumFormulario_Estatus.Nuevo Then
            vProcedimiento = vProcedimiento_Guardar
        ElseIf vFormulario_Estatus = NorveLor.Controles.enumFormulario_Estatus.Modificar Then
            vProcedimiento = vProcedimiento_Modificar
        End If

        If vProcedimiento <> "" Then
            If vControles._Guardar_Datos(_Conexion, vProcedimiento, vLista_Controles, Nothing) Then
                ' With no parent control the form serves only to add one supplier: it flags
                ' _Ok_NuevoProveedor for the caller and closes. Setting Consulta first lets the
                ' close skip the save prompt.
                If IsNothing(Me.Parent) Then

                    _Ok_NuevoProveedor = True

                    vFormulario_Estatus = NorveLor.Controles.enumFormulario_Estatus.Consulta

                    Me.Close()
                Else
                    ' Reloading with Buscar makes _Cargar_Datos copy txtNum_Proveedor into
                    ' vId_Valor, so _Consultar returns to the supplier just saved.
                    _Cargar_Datos(mdiPrincipal.enumEventos.Buscar)
                End If

            End If
        End If

    End Sub

    ''' <summary>
    ''' Asks for confirmation, deletes the shown supplier, then reloads with Eliminar so the
    ''' position stays near the deleted row. The status text is reset whether or not anything was
    ''' deleted.
    ''' </summary>
    Private Sub _Eliminar()

        tsEstatus.Text = "Eliminar Proveedor"

        If MsgBox("¿Desea eliminar este Proveedor?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, Me.Text) = MsgBoxResult.Yes Then

            If vControles._Eliminar_Datos(_Conexion, vProcedimiento_Eliminar, vLista_Controles, Nothing) Then

                ' _Consultar keeps the same index unless it now passes the end. Example: with 5
                ' rows at index 4, deleting leaves 4 rows, and the index becomes 3.
                Call _Cargar_Datos(mdiPrincipal.enumEventos.Eliminar)
                MsgBox("Proveedor eliminado", MsgBoxStyle.Information, Me.Text)

            End If

        End If

        tsEstatus.Text = "Consultar"

    End Sub

    Private Sub _Imprimir_VistaPreliminar(ByVal _Enviar_A As NorveLor.Data_Table.enumImprimir)

        'Debido a que el reporte recibe todos los registros devueltos en la consulta, hay que filtrar el DATASET del reporte para obtener un solo registro
        'Verificar los datos que requiere el reporte:
        vRs_Datos.DefaultView.RowFilter = "Id_Proveedor='" & txtId_Proveedor.Text & "'"

        'Crear instancia del REPORTE:
        Dim rptCat_Proveedores As New rptCat_Proveedores
        __Generar_Reporte(rptCat_Proveedores, vRs_Datos, Me.Text, "", _Enviar_A, Nothing, Nothing, Nothing, Nothing, Nothing)

        'quitar el filtro
        vRs_Datos.DefaultView.RowFilter = ""

    End Sub


    ''' <summary>
    ''' Builds six column styles and the search key, then opens the report preview with them. The
    ''' value returned from the preview becomes vId_Valor, and a non-empty value moves the form to
    ''' that supplier.
    ''' </summary>
    Private Sub _Buscar()

        Dim Columnas_ID As mdlFunciones.strucGenerar_Busqueda
        ' Upper bound 5 gives six entries, indices 0 to 5, one for each Agregar_Column call below.
        Dim Estilo_Columnas(5) As NorveLor.Data_Grid.struc_Estilo_Columna
        Estilo_Columnas(0).Agregar_Columna("Id_Proveedor", "", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleLeft)
        Estilo_Columnas(1).Agregar_Columna("Num_Proveedor", "Num. Proveedor", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleLeft)
        Estilo_Columnas(2).Agregar_Columna("Proveedor", "Proveedor", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleLeft)
        Estilo_Columnas(3).Agregar_Columna("Domicilio", "Domicilio", True, DataGridViewAutoSizeColumnMode.Fill, 0, "", DataGridViewContentAlignment.MiddleLeft)
        Estilo_Columnas(4).Agregar_Columna("Contacto", "Contacto", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleLeft)
        Estilo_Columnas(5).Agregar_Columna("Telefono", "Telefono", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleLeft)

        Columnas_ID = Nothing
        With Columnas_ID
            ._Agregar(vId_Campo, 1, True, True, True, True, Estilo_Columnas)
        End With

        Estilo_Columnas = Nothing

        Dim vRegistro_Seleccionado As String = __Generar_Reporte(New rptCat_Proveedores, vRs_Datos, Me.Text, "", NorveLor.Data_Table.enumImprimir.VistaPreliminar, Columnas_ID, Nothing, Nothing, Nothing, Nothing)

        'liberar memoria:
        Columnas_ID = Nothing

        ' A Nothing or empty result leaves the current record on screen.
        If Not IsNothing(vRegistro_Seleccionado) Then

            vId_Valor = vRegistro_Seleccionado

            If vId_Valor <> "" Then
                _Consultar(mdiPrincipal.enumEventos.Buscar)
            End If

        End If

    End Sub

#End Region

    ''' <summary>
    ''' Sets up the form once: two menus to sync, eight data-bound controls, and the first load
    ''' positioned at the first row. In add mode it shows cmdGuardar and opens a new record at once.
    ''' Any exception is shown in a message box instead of being raised.
    ''' </summary>
    Private Sub _Configuracion_Inicial_Fomulario(ByVal _Agregar_Proveedor As Boolean)


        Try
            ReDim vMenus(1)
            vMenus(0) = mdiPrincipal.mnuP_Archivo
            vMenus(1) = mdiPrincipal.mnuP_Edicion

            vLista_Controles(0).Agregar_Control(txtId_Proveedor, True, True, False, "Clave", "Id_Proveedor", "", "", "")
            vLista_Controles(1).Agregar_Control(txtNum_Proveedor, True, True, True, "Num. Proveedor", "Num_Proveedor", "", "", "")
            vLista_Controles(2).Agregar_Control(txtProveedor, True, True, True, "Proveedor", "Proveedor", "", "", "")
            vLista_Controles(3).Agregar_Control(txtRFC, True, False, True, "RFC", "RFC", "", "", "")
            vLista_Controles(4).Agregar_Control(txtDomicilio, True, False, True, "Domicilio", "Domicilio", "", "", "")
            vLista_Controles(5).Agregar_Control(txtContacto, True, False, True, "Contacto", "Contacto", "", "", "")
            vLista_Controles(6).Agregar_Control(txtTelefono, True, False, True, "Telefono", "Telefono", "", "", "")

            ' The status strip is bound to the Modifico column, so _Nuevo and _Modificar can set
            ' the user id through its text.
            vLista_Controles(7).Agregar_Control(Barra_Estado_Local, True, True, False, "No. de Usuario", "Modifico", "", "", "")

            _Cargar_Datos(mdiPrincipal.enumEventos.R_Inicial)

            If _Agregar_Proveedor Then
                cmdGuardar.Visible = True
                _Nuevo()
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, Me.Text)
        End Try

    End Sub


    ''' <summary>
    ''' Returns to view mode and disables the whole toolbar, then enables buttons from the data.
    ''' With no rows only Nuevo is enabled and the index is -1. Otherwise _Posicion picks the row,
    ''' and the navigation buttons follow the index.
    ''' </summary>
    Private Sub _Consultar(ByVal _Posicion As mdiPrincipal.enumEventos)

        vFormulario_Estatus = NorveLor.Controles.enumFormulario_Estatus.Consulta
        vControles._Configurar(vLista_Controles, vFormulario_Estatus, False, "Consultar", "")

        vBarra_Herramientas._Aplicar_Enabled(mdiPrincipal.Barra_Acciones, False)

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
                ' The index comes from searching vRs_Datos for vId_Valor in the Num_Proveedor
                ' column.
                vId_Indice = vControles._Mover_Registro_xBusqueda(vRs_Datos, vId_Campo, vId_Valor)

            ElseIf _Posicion = mdiPrincipal.enumEventos.Eliminar Then
                If vId_Indice > vRs_Datos.Rows.Count - 1 Then
                    vId_Indice -= 1
                End If
            End If

            ' With one row, the navigation buttons are left as the earlier _Aplicar_Enabled call
            ' set them.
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

        ' Shows the row count in the status strip, for example "12 registros".
        tsNo_Registros.Text = vRs_Datos.Rows.Count & " registros"

    End Sub

    ''' <summary>
    ''' Reloads the whole supplier table and then calls _Consultar with the given event. On an error
    ''' result it shows the message and skips _Consultar, so the form state is unchanged.
    ''' </summary>
    Private Sub _Cargar_Datos(ByVal _Evento As mdiPrincipal.enumEventos)
        Dim vProcedimientos As New NorveLor.Procedimientos

        vProcedimientos._Obtener_Datos(vRs_Datos, _Conexion, vProcedimiento_Consultar, Nothing, True, Nothing)

        If vProcedimientos._Exito = NorveLor.Procedimientos.enumResultado._Error Then
            MsgBox(vProcedimientos._Mensaje_Error, MsgBoxStyle.Information, Me.Text)
        Else
            ' Saving the current number first lets a Buscar reload find the same supplier in the
            ' fresh table.
            vId_Valor = txtNum_Proveedor.Text
            _Consultar(_Evento)
        End If
        vProcedimientos = Nothing
    End Sub


    ''' <summary>
    ''' This button is shown only in add mode, where it saves the new supplier.
    ''' </summary>
    Private Sub cmdGuardar_Click(sender As Object, e As EventArgs) Handles cmdGuardar.Click
        _Guardar()
    End Sub
End Class
