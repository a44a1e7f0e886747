' Maintains a four-level chart of accounts (partidas) shown as a tree in an MDI child form.
' _Cargar_Datos fills vRs_Datos from the _Cat_Partidas procedure and rebuilds both the tree and
' the text box's autocomplete list. The parent form's actions reach _Administrador_Eventos, which
' opens frmCat_Cuentas_Ind to view, create, edit or delete an account, and reloads when the dialog
' reports success. The tree and the text box follow each other, and xBuscar_Cuentas stops their
' handlers from feeding back. Toolbar button state is saved after every action and on closing, and
' restored on activation; Option Strict Off lets DataRow values be compared and assigned without
' casts.
Option Strict Off

Imports NorveLor
Imports NorveLor.Data_Table
Imports NorveLor.Data_Grid

Public Class frmCat_Cuentas
    ''' <summary>
    ''' Account rows as returned by the query procedure. Each action filters its DefaultView only
    ''' for a moment and resets RowFilter to an empty string afterward, so later code sees the full
    ''' table.
    ''' </summary>
    Private vRs_Datos As DataTable
    Private vBarra_Herramientas As New Barra_Herramientas
    ''' <summary>
    ''' Snapshot of the shared MDI toolbar's button states for this form. It is taken after each
    ''' action and on closing, and reapplied in Activated, so switching between child forms restores
    ''' this form's own buttons.
    ''' </summary>
    Private vBarra_Herramientas_Configuracion() As Barra_Herramientas.struc_Barra_Herramientas
    ''' <summary>
    ''' Menus kept in step with the toolbar snapshot; filled by _Configuracion_Inicial_Fomulario.
    ''' </summary>
    Private vMenus() As ToolStripMenuItem

    ''' <summary>
    ''' Key column handed to the search grid in _Buscar; the search result is read back as an
    ''' Id_Partida value.
    ''' </summary>
    Private vId_Campo As String = "Id_Partida"
    Private vId_Valor As String
    Private vId_Indice As Integer = -1

    Private vParametros_Consulta() As Procedimientos.strucParametros = Nothing
    ''' <summary>
    ''' Procedure that _Cargar_Datos calls to fetch every account row.
    ''' </summary>
    Private vProcedimiento_Consultar As String = "_Cat_Partidas"
    Private vProcedimiento_Buscar As String = "_Cat_Partidas_Buscar"
    Private vProcedimiento_Guardar As String = "_Cat_Partidas_Guardar"
    Private vProcedimiento_Modificar As String = "_Cat_Partidas_Modificar"
    Private vProcedimiento_Eliminar As String = "_Cat_Partidas_Eliminar"
    Private vProcedimiento_Folio_Sig As String = "_Cat_Partidas_FolioSiguiente"

    ''' <summary>
    ''' Gate for txtCuentas_TextChanged. It is False until the first load finishes, and
    ''' trCuentas_AfterSelect clears it while writing node text into the box, so that write does not
    ''' start a tree search.
    ''' </summary>
    Private xBuscar_Cuentas As Boolean = False

    ''' <summary>
    ''' Makes the shared toolbar's New, Modify, Delete, Search and Preview buttons visible; whether
    ''' they are enabled is decided later by _Cargar_Datos.
    ''' </summary>
    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        With mdiPrincipal
            .tbR_Nuevo.Visible = True
            .tbR_Modificar.Visible = True
            .tbR_Eliminar.Visible = True
            .tbR_Buscar.Visible = True
            .tbR_Vista_Previa.Visible = True
        End With

    End Sub

    ''' <summary>
    ''' Reapplies this form's saved button states to the shared toolbar whenever the form comes to
    ''' the front, then mirrors them into the menus.
    ''' </summary>
    Private Sub frmFormulario_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        With vBarra_Herramientas
            ._Aplicar_Estatus(mdiPrincipal.Barra_Acciones, vBarra_Herramientas_Configuracion)
            ._Sincronizar_con_Menu(vBarra_Herramientas_Configuracion, vMenus)
        End With
    End Sub


    ''' <summary>
    ''' Centers the form horizontally in the MDI parent and places it 100 pixels above vertical
    ''' center; for example, a parent 700 high and a form 400 high give Top = (700 - 400) / 2 - 100
    ''' = 50.
    ''' </summary>
    Private Sub frmFormulario_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Top = (Me.MdiParent.Height - Me.Height) / 2 - 100
        Me.Left = (Me.MdiParent.Width - Me.Width) / 2
    End Sub

    ''' <summary>
    ''' Hides and disables the shared toolbar buttons again after the form is gone, using a separate
    ''' helper instance.
    ''' </summary>
    Private Sub frmFormulario_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Dim xBarra_Herramientas As New Barra_Herramientas

        With xBarra_Herramientas
            ._Aplicar_Visible_Enabled(mdiPrincipal.Barra_Acciones, False, False)
        End With

        xBarra_Herramientas = Nothing
    End Sub

    ''' <summary>
    ''' Turns off the shared toolbar buttons, then records that all-off state as this form's
    ''' snapshot before syncing the menus.
    ''' </summary>
    Private Sub frmFormulario_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        vBarra_Herramientas._Aplicar_Visible_Enabled(mdiPrincipal.Barra_Acciones, False, False)
        vBarra_Herramientas_Configuracion = vBarra_Herramientas._Obtener_Estatus(mdiPrincipal.Barra_Acciones)
        vBarra_Herramientas._Sincronizar_con_Menu(vBarra_Herramientas_Configuracion, vMenus)
    End Sub

    Private Sub frmFormulario_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub

    ''' <summary>
    ''' Runs the operation that matches the event. Then, for every event, including ones no case
    ''' handles, it captures the toolbar's resulting state and syncs the menus, so enablement set by
    ''' _Cargar_Datos or by tree selection is remembered for the next activation. The
    ''' Vista_Prelimiar case opens the read-only detail dialog rather than a report.
    ''' </summary>
    Sub _Administrador_Eventos(ByVal _Evento As mdiPrincipal.enumEventos)
        Select Case _Evento
            Case mdiPrincipal.enumEventos.aConfiguracion_Inicial
                Call _Configuracion_Inicial_Fomulario()
            Case mdiPrincipal.enumEventos.Nuevo
                Call _Nuevo()
            Case mdiPrincipal.enumEventos.Modificar
                Call _Modificar()
            Case mdiPrincipal.enumEventos.Eliminar
                Call _Eliminar()
            Case mdiPrincipal.enumEventos.Vista_Prelimiar
                Call _Consultar()
            Case mdiPrincipal.enumEventos.Imprimir
                Call _Imprimir_VistaPreliminar(Data_Table.enumImprimir.Imprimir)
            Case mdiPrincipal.enumEventos.Buscar
                Call _Buscar()
        End Select

        vBarra_Herramientas_Configuracion = vBarra_Herramientas._Obtener_Estatus(mdiPrincipal.Barra_Acciones)
        vBarra_Herramientas._Sincronizar_con_Menu(vBarra_Herramientas_Configuracion, vMenus)
    End Sub

    ''' <summary>
    ''' Opens the detail dialog read-only for the selected node. A node's Name is its Num_Partida,
    ''' so filtering the view on it yields the matching row; with nothing selected the method does
    ''' nothing.
    ''' </summary>
    Private Sub _Consultar()
        Dim xFrm As frmCat_Cuentas_Ind
        Dim xNod_Padre As TreeNode
        Dim x As Object

        'Buscar elemento
        If Not IsNothing(trCuentas.SelectedNode) Then
            With vRs_Datos.DefaultView
                .RowFilter = "Num_Partida='" & trCuentas.SelectedNode.Name & "'"
                If .Count > 0 Then
                    xFrm = New frmCat_Cuentas_Ind
                    With xFrm
                        .gbSeleccion.Enabled = False
                        .gbCreacion.Enabled = False
                        .cmdPartida_Crear.Visible = False

                        xNod_Padre = trCuentas.SelectedNode.Parent
                        ' Walks up Nivel - 1 ancestors and inserts each at index 0, so the list
                        ' ends up root first: for a level-3 node the level-2 parent goes in, then
                        ' the level-1 root ahead of it. This relies on the node's depth in the
                        ' tree matching the row's Nivel.
                        For x = 1 To (vRs_Datos.DefaultView(0)("Nivel") - 1)
                            .lstPadres._Valores.Insert(0, xNod_Padre.Name)
                            .lstPadres.Items.Insert(0, xNod_Padre.Text)

                            xNod_Padre = xNod_Padre.Parent
                        Next
                        xNod_Padre = Nothing


                        .txtId_Partida.Text = vRs_Datos.DefaultView(0)("Id_Partida")
                        .txtNivel.Text = vRs_Datos.DefaultView(0)("Nivel")
                        .chkActivo.Checked = vRs_Datos.DefaultView(0)("Activo")
                        .txtNum_Partida.Text = vRs_Datos.DefaultView(0)("Num_Partida")
                        .txtDescripcion.Text = vRs_Datos.DefaultView(0)("Partida")
                        ._Accion = frmCat_Cuentas_Ind.enumAccion.Consultar

                        .ShowDialog()

                        .Close()
                        .Dispose()
                    End With
                    xFrm = Nothing
                Else
                    MsgBox("Este Num. de Partida  " & trCuentas.SelectedNode.Name & " no existe", MsgBoxStyle.OkOnly)
                End If
                ' Clears the filter on both branches so later code sees every row again.
                .RowFilter = ""
            End With
        End If
    End Sub

    ''' <summary>
    ''' Opens the dialog in creation mode with the selection group enabled. On success the whole
    ''' tree and autocomplete list are rebuilt, and the current node selection is lost because the
    ''' nodes are cleared.
    ''' </summary>
    Private Sub _Nuevo()
        Dim xFrm As New frmCat_Cuentas_Ind

        With xFrm
            .gbSeleccion.Enabled = True
            .gbCreacion.Enabled = False
            .cmdPartida_Crear.Visible = True
            ._Accion = frmCat_Cuentas_Ind.enumAccion.Nuevo
            .ShowDialog()

            If ._Ok Then
                _Cargar_Datos(mdiPrincipal.enumEventos.Buscar)
            End If

            .Close()
            .Dispose()
        End With
        xFrm = Nothing

    End Sub

    ''' <summary>
    ''' Uses the same lookup and ancestor walk as _Consultar, but enables the editing group and
    ''' shows the action button as Modify.
    ''' </summary>
    Private Sub _Modificar()
        Dim xFrm As frmCat_Cuentas_Ind
        Dim xNod_Padre As TreeNode
        Dim x As Object


        If IsNothing(trCuentas.SelectedNode) Then
            MsgBox("Seleccione una partida para modificarla", MsgBoxStyle.Information, Me.Text)
            Exit Sub
        End If

        'Buscar elemento
        With vRs_Datos.DefaultView
            .RowFilter = "Num_Partida='" & trCuentas.SelectedNode.Name & "'"
            If .Count > 0 Then
                ' Keeps the Num_Partida because the reload clears the tree. Writing it back into
                ' txtCuentas after a successful edit lets TextChanged find the node by key and
                ' select it again.
                Me.Tag = trCuentas.SelectedNode.Name

                xFrm = New frmCat_Cuentas_Ind
                With xFrm
                    .gbSeleccion.Enabled = False
                    .gbCreacion.Enabled = True
                    .cmdPartida_Crear.Visible = False

                    xNod_Padre = trCuentas.SelectedNode.Parent
                    For x = 1 To (vRs_Datos.DefaultView(0)("Nivel") - 1)
                        .lstPadres._Valores.Insert(0, xNod_Padre.Name)
                        .lstPadres.Items.Insert(0, xNod_Padre.Text)

                        xNod_Padre = xNod_Padre.Parent
                    Next
                    xNod_Padre = Nothing

                    .txtId_Partida.Text = vRs_Datos.DefaultView(0)("Id_Partida")
                    .txtNivel.Text = vRs_Datos.DefaultView(0)("Nivel")
                    .chkActivo.Checked = vRs_Datos.DefaultView(0)("Activo")
                    .txtNum_Partida.Text = vRs_Datos.DefaultView(0)("Num_Partida")
                    ' Level-1 numbers are read-only here. _Cargar_Datos finds each level-2 parent
                    ' by a key built from the first digit, so a root's number ties its whole
                    ' subtree together.
                    If vRs_Datos.DefaultView(0)("Nivel") = 1 Then .txtNum_Partida._Solo_Lectura = True
                    .txtDescripcion.Text = vRs_Datos.DefaultView(0)("Partida")

                    ._Accion = frmCat_Cuentas_Ind.enumAccion.Modificar
                    .cmdAcciones.Visible = True
                    .cmdAcciones.Text = "&Modificar"
                    .cmdAcciones.Image = My.Resources.Modificar_16
                    .ShowDialog()

                    If ._Ok Then
                        _Cargar_Datos(mdiPrincipal.enumEventos.Buscar)
                        txtCuentas.Text = Me.Tag
                    End If

                    .Close()
                    .Dispose()
                End With
                xFrm = Nothing
            Else
                MsgBox("Este Num. de Partida  " & trCuentas.SelectedNode.Name & " no existe", MsgBoxStyle.OkOnly)
            End If
            .RowFilter = ""
        End With

    End Sub

    ''' <summary>
    ''' Opens the dialog in delete mode for the selected node. After a successful delete the reload
    ''' leaves no node selected.
    ''' </summary>
    Private Sub _Eliminar()
        Dim xFrm As frmCat_Cuentas_Ind
        Dim xNod_Padre As TreeNode
        Dim x As Object


        If IsNothing(trCuentas.SelectedNode) Then
            MsgBox("Seleccione una partida para modificarla", MsgBoxStyle.Information, Me.Text)
            Exit Sub
        End If

        'Buscar elemento
        With vRs_Datos.DefaultView
            .RowFilter = "Num_Partida='" & trCuentas.SelectedNode.Name & "'"
            If .Count > 0 Then
                xFrm = New frmCat_Cuentas_Ind
                With xFrm
                    .gbSeleccion.Enabled = False
                    .gbCreacion.Enabled = False
                    .cmdPartida_Crear.Visible = False

                    xNod_Padre = trCuentas.SelectedNode.Parent
                    For x = 1 To (vRs_Datos.DefaultView(0)("Nivel") - 1)
                        .lstPadres._Valores.Insert(0, xNod_Padre.Name)
                        .lstPadres.Items.Insert(0, xNod_Padre.Text)

                        xNod_Padre = xNod_Padre.Parent
                    Next
                    xNod_Padre = Nothing

                    .txtId_Partida.Text = vRs_Datos.DefaultView(0)("Id_Partida")
                    .txtNivel.Text = vRs_Datos.DefaultView(0)("Nivel")
                    .chkActivo.Checked = vRs_Datos.DefaultView(0)("Activo")
                    .txtNum_Partida.Text = vRs_Datos.DefaultView(0)("Num_Partida")
                    .txtDescripcion.Text = vRs_Datos.DefaultView(0)("Partida")


                    ._Accion = frmCat_Cuentas_Ind.enumAccion.Eliminar
                    .cmdAcciones.Visible = True
                    .cmdAcciones.Text = "&Eliminar"
                    .cmdAcciones.Image = My.Resources.Modificar_16
                    .ShowDialog()

                    If ._Ok Then
                        _Cargar_Datos(mdiPrincipal.enumEventos.Buscar)
                    End If

                    .Close()
                    .Dispose()
                End With

                xFrm = Nothing
            Else
                MsgBox("Este Num. de Partida  " & trCuentas.SelectedNode.Name & " no existe", MsgBoxStyle.OkOnly)
            End If
            .RowFilter = ""
        End With

    End Sub

    Private Sub _Imprimir_VistaPreliminar(ByVal _Enviar_A As Data_Table.enumImprimir)
        ' When an account is selected, the filter limits the report to it and is cleared once the
        ' report is done.
        If Not IsNothing(trCuentas.SelectedNode) Then vRs_Datos.DefaultView.RowFilter = "Num_Partida='" & trCuentas.SelectedNode.Name & "'"

        Dim xRpt As New rptCat_Partidas
        __Generar_Reporte(xRpt, vRs_Datos, Me.Text, , _Enviar_A)
        vRs_Datos.DefaultView.RowFilter = ""
    End Sub

    ''' <summary>
    ''' Opens the report generator as a searchable grid over all rows. Five columns are described
    ''' with Agregar_Columna, and the grid is keyed on vId_Campo.
    ''' </summary>
    Private Sub _Buscar()
        Dim xReporte As String
        Dim xGrid_Columnas(4) As struc_Estilo_Columna
        Dim xParametro As strucGenerar_Busqueda

        xGrid_Columnas(0).Agregar_Columna("Id_Partida", "", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleLeft)
        xGrid_Columnas(1).Agregar_Columna("Num_Partida", "Num. Partida", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleCenter)
        xGrid_Columnas(2).Agregar_Columna("Partida", "Partida", True, DataGridViewAutoSizeColumnMode.Fill, 0, "", DataGridViewContentAlignment.MiddleLeft)
        xGrid_Columnas(3).Agregar_Columna("Nivel", "Nivel", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleCenter)
        xGrid_Columnas(4).Agregar_Columna("Activo", "Activo", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleCenter)

        xParametro._Agregar(vId_Campo, 0, True, True, True, True, xGrid_Columnas)
        xGrid_Columnas = Nothing

        Dim xRpt As New rptCat_Partidas

        xReporte = __Generar_Reporte(xRpt, vRs_Datos, Me.Text, , , xParametro)
        xParametro = Nothing

        ' A result other than Nothing is taken as the chosen Id_Partida. Its Num_Partida is
        ' written to txtCuentas, where it matches a tree key exactly, so TextChanged selects that
        ' node; if no row matches, the box is cleared instead.
        If Not IsNothing(xReporte) Then
            vRs_Datos.DefaultView.RowFilter = "Id_Partida='" & xReporte & "'"

            If vRs_Datos.DefaultView.Count > 0 Then txtCuentas.Text = vRs_Datos.DefaultView(0)("Num_Partida") Else txtCuentas.Text = ""

            vRs_Datos.DefaultView.RowFilter = ""
        End If
    End Sub

    ''' <summary>
    ''' Runs on the aConfiguracion_Inicial event: registers the two menus to keep in sync with the
    ''' toolbar and performs the first load. Any exception is shown in a message box instead of
    ''' propagating.
    ''' </summary>
    Private Sub _Configuracion_Inicial_Fomulario()
        Try
            'Configuracion de menus
            ReDim vMenus(1)
            vMenus(0) = mdiPrincipal.mnuP_Archivo
            vMenus(1) = mdiPrincipal.mnuP_Edicion

            Call _Cargar_Datos(mdiPrincipal.enumEventos.R_Inicial)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Reloads every account and rebuilds the tree and autocomplete list from scratch. The _Evento
    ''' argument is not read, so every caller gets the same full reload.
    ''' </summary>
    Private Sub _Cargar_Datos(ByVal _Evento As mdiPrincipal.enumEventos)
        Dim xMensaje As New frmMensajes

        xMensaje.lblMensaje.Text = "Validando Partidas..."
        xMensaje.Show()
        ' Lets the progress form paint before the blocking query runs.
        Application.DoEvents()


        Dim xOrden As Integer
        Dim x, q As Integer

        Dim xDatos As New NorveLor.Procedimientos

        'Obtener datos
        xDatos._Obtener_Datos(vRs_Datos, mdl._Conexion, vProcedimiento_Consultar, , True)
        ' On a query error the tree and toolbar are left as they were, while xBuscar_Cuentas is
        ' still set True below.
        If xDatos._Exito = Procedimientos.enumExito._Error Then
            MsgBox(xDatos._Mensaje_Error, MsgBoxStyle.Information, Me.Text)
        Else
            'Deshabilitar opciones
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

            End If

            tsNo_Registros.Text = vRs_Datos.Rows.Count & " registros"
            tsEstatus.Text = "Consultar"

            trCuentas.Nodes.Clear()
            txtCuentas.AutoCompleteCustomSource.Clear()
            xOrden = -1
            trCuentas.BeginUpdate()
            ' Rows must list each parent before its children, because a child whose parent key is
            ' not yet in the tree matches nothing and is not added. A parent key keeps the leading
            ' digits and pads with zeros to five characters: for 12345 at level 4 it is 12300, at
            ' level 3 it is 12000, and at level 2 it is 10000.
            For x = 0 To vRs_Datos.Rows.Count - 1
                If vRs_Datos.Rows(x)("Nivel") = 1 Then
                    trCuentas.Nodes.Add(vRs_Datos.Rows(x)("Num_Partida"), vRs_Datos.Rows(x)("Num_Partida") & "   " & vRs_Datos.Rows(x)("Partida"))

                    txtCuentas.AutoCompleteCustomSource.Add(vRs_Datos.Rows(x)("Num_Partida") & "   " & vRs_Datos.Rows(x)("Partida"))

                Else
                    ' Only the root collection is searched here, so this finds level-2 parents
                    ' directly. Level-3 and level-4 parents sit deeper, so IndexOfKey returns -1
                    ' and the row falls through to the recursive search.
                    Select Case vRs_Datos.Rows(x)("Nivel")
                        Case 2
                            xOrden = trCuentas.Nodes.IndexOfKey(Mid(vRs_Datos.Rows(x)("Num_Partida"), 1, 1) & "0000")
                        Case 3
                            xOrden = trCuentas.Nodes.IndexOfKey(Mid(vRs_Datos.Rows(x)("Num_Partida"), 1, 2) & "000")
                        Case 4
                            xOrden = trCuentas.Nodes.IndexOfKey(Mid(vRs_Datos.Rows(x)("Num_Partida"), 1, 3) & "00")
                    End Select

                    If xOrden > -1 Then
                        trCuentas.Nodes(xOrden).Nodes.Add(vRs_Datos.Rows(x)("Num_Partida"), vRs_Datos.Rows(x)("Num_Partida") & "   " & vRs_Datos.Rows(x)("Partida"))

                        txtCuentas.AutoCompleteCustomSource.Add(vRs_Datos.Rows(x)("Num_Partida") & "   " & vRs_Datos.Rows(x)("Partida"))
                    Else
                        ' Searches every root's subtree for the row's parent key.
                        For q = 0 To trCuentas.Nodes.Count - 1
                            _Nodos_Recorrer(trCuentas.Nodes(q), vRs_Datos.Rows(x))
                        Next
                    End If
                End If
            Next

            trCuentas.EndUpdate()
        End If

        ' Enables text-box searching once a load has run.
        xBuscar_Cuentas = True

        xDatos = Nothing

        xMensaje.Close()
        xMensaje.Dispose()
        xMensaje = Nothing
    End Sub

    ''' <summary>
    ''' Depth-first search for the row's parent. It checks xNodo's direct children for the derived
    ''' parent key; on a match it adds the row there and stops descending this branch, otherwise it
    ''' recurses into each child. IndexOfKey gives -1 when no child has the key.
    ''' </summary>
    Private Sub _Nodos_Recorrer(ByVal xNodo As TreeNode, ByVal xFila As DataRow)
        Dim k As Integer
        Dim xOrden As Integer

        Select Case xFila("Nivel")
            Case 2
                xOrden = xNodo.Nodes.IndexOfKey(Mid(xFila("Num_Partida"), 1, 1) & "0000")
            Case 3
                xOrden = xNodo.Nodes.IndexOfKey(Mid(xFila("Num_Partida"), 1, 2) & "000")
            Case 4
                xOrden = xNodo.Nodes.IndexOfKey(Mid(xFila("Num_Partida"), 1, 3) & "00")
        End Select

        If xOrden > -1 Then
            xNodo.Nodes(xOrden).Nodes.Add(xFila("Num_Partida"), xFila("Num_Partida") & "   " & xFila("Partida"))

            txtCuentas.AutoCompleteCustomSource.Add(xFila("Num_Partida") & "   " & xFila("Partida"))

            Exit Sub
        End If

        For k = 0 To xNodo.Nodes.Count - 1
            _Nodos_Recorrer(xNodo.Nodes(k), xFila)
        Next
    End Sub

    ''' <summary>
    ''' Enter jumps to the node for the typed or autocompleted entry. Autocomplete items are the
    ''' number, three spaces and the description, so the text before the first space is the tree
    ''' key; for example, "12000   Description" searches 12000. Find searches every level.
    ''' </summary>
    Private Sub txtCuentas_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCuentas.KeyDown
        If e.KeyData = Keys.Enter Then
            Dim Position As Integer
            Dim xNodos() As TreeNode

            Position = InStr(txtCuentas.Text, " ")
            If Position = 0 Then
                xNodos = trCuentas.Nodes.Find(txtCuentas.Text, True)
            Else
                xNodos = trCuentas.Nodes.Find(Mid(txtCuentas.Text, 1, Position - 1), True)
            End If

            If Not IsNothing(xNodos) And xNodos.Count > 0 Then
                trCuentas.SelectedNode = xNodos(0)
                trCuentas.Select()
            End If
            xNodos = Nothing
        End If

    End Sub

    ''' <summary>
    ''' Selects a node only when the text is exactly a Num_Partida key, then returns focus to the
    ''' box so typing can continue. Partial text, or text that includes the description, matches
    ''' nothing.
    ''' </summary>
    Private Sub txtCuentas_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCuentas.TextChanged
        If xBuscar_Cuentas Then

            Dim xNodos() As TreeNode = trCuentas.Nodes.Find(txtCuentas.Text, True)
            If Not IsNothing(xNodos) And xNodos.Count > 0 Then
                trCuentas.SelectedNode = xNodos(0)
                trCuentas.Select()
                txtCuentas.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' The Delete toolbar button is enabled only for nodes without children.
    ''' </summary>
    Private Sub trCuentas_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles trCuentas.AfterSelect
        If Not IsNothing(trCuentas.SelectedNode) Then
            If trCuentas.SelectedNode.Nodes.Count = 0 Then
                mdiPrincipal.tbR_Eliminar.Enabled = True
            Else
                mdiPrincipal.tbR_Eliminar.Enabled = False
            End If

            ' When the selection came from the tree rather than from typing, the box shows the
            ' node's full text. The flag is lowered around the write so TextChanged does not
            ' search for that text.
            If Not txtCuentas.Focused Then
                xBuscar_Cuentas = False
                txtCuentas.Text = trCuentas.SelectedNode.Text
                xBuscar_Cuentas = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' A double-click opens the read-only detail view of the clicked account.
    ''' </summary>
    Private Sub trCuentas_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles trCuentas.DoubleClick
        Call _Consultar()
    End Sub


End Class
