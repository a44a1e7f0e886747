''' <summary>
''' Lets the user pick a funding subfuente from a grid, drill down a four-level hierarchy of
''' partidas, and save the chosen partida for the project, objective, meta and actividad handed over
''' in _Configurar. _Configurar must run first: it stores those ids and binds the grid that every
''' later step reads. A change of grid row loads level 1 for that subfuente. Each list's selection
''' clears every list below it and loads the next level from the chosen entry's Num_Partida. Each
''' list keeps three collections in step: display text, _Valores holding Id_Partida, and _Extras
''' holding Num_Partida. Saving checks whether the project already has the partida, runs one of two
''' procedures in a serializable transaction, and sets _Ok.
''' </summary>
Public Class frmProyectos_Partidas_Titulos
    ''' <summary>
    ''' Public flag that turns True only when the save transaction commits; cmdPartida_Guardar_Click
    ''' also reads it to decide whether to close the form.
    ''' </summary>
    Public _Ok As Boolean = False

    '-----------------------------------------------------------------------------------------------
    'Declaración de variables
    '-----------------------------------------------------------------------------------------------
    Dim vId_Proyecto As Integer
    ''' <summary>
    ''' Ids received in _Configurar and sent unchanged to the save procedures; vId_Proyecto is also
    ''' the key of the existence lookup before saving.
    ''' </summary>
    Dim vId_Objetivo_Especifico As Integer
    Dim vId_Meta As Integer
    Dim vId_Actividad As Integer
    Dim vId_Partida As Integer

    '-----------------------------------------------------------------------------------------------
    'Declaración de procedimientos
    '-----------------------------------------------------------------------------------------------
    'Procedimiento: _Configurar
    'Copia las Fuentes de Financiamiento a la forma
    Sub _Configurar(ByVal _Id_Proyecto As Integer, ByVal _Id_Objetivo_Especifico As Integer, ByVal _Id_Meta As Integer, ByVal _Id_Actividad As Integer, ByVal _Id_Partida As Integer, ByRef _vRs_Subfuentes As DataTable)
        ' The table is bound directly to the grid. It must carry Subfuente and Aportacion columns
        ' for the styling below and an Id_Subfuente column, which every query and the save read
        ' from the grid's current row.
        vId_Proyecto = _Id_Proyecto
        vId_Objetivo_Especifico = _Id_Objetivo_Especifico
        vId_Meta = _Id_Meta
        vId_Actividad = _Id_Actividad
        vId_Partida = _Id_Partida
        Me.Grid_Fuentes.DataSource = _vRs_Subfuentes

        ' Two column styles (indexes 0 and 1): Subfuente fills the remaining width and is left
        ' aligned; Aportacion is sized to its cells, formatted with "c" and right aligned.
        Dim _Tabla As New NorveLor.Data_Grid
        Dim _Columnas(1) As NorveLor.Data_Grid.struc_Estilo_Columna
        _Columnas(0).Agregar_Columna("Subfuente", "Subfuente de Financiamiento", True, DataGridViewAutoSizeColumnMode.Fill, 0, "", DataGridViewContentAlignment.MiddleLeft)
        _Columnas(1).Agregar_Columna("Aportacion", "Aportación", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "c", DataGridViewContentAlignment.MiddleRight)
        _Tabla._Aplicar_Estilo(Me.Grid_Fuentes, _Columnas)
        ' Set after the styling call, so long subfuente names wrap inside the Fill column instead
        ' of being cut off.
        Me.Grid_Fuentes.Columns("Subfuente").DefaultCellStyle.WrapMode = DataGridViewTriState.True

        _Columnas = Nothing
        _Tabla = Nothing
    End Sub

    'Evento a seleccionar un capitulo
    Private Sub lstCapitulos_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstCapitulos.SelectedIndexChanged
        'Limpia los controles
        lstNivel_2.Items.Clear()
        ' Clearing all three collections of every lower list keeps text, ids and Num_Partida
        ' aligned, and empties lstPartidas so a partida from the previous capitulo cannot be
        ' saved.
        lstNivel_2._Valores.Clear()
        lstNivel_2._Extras.Clear()
        lstNivel_3.Items.Clear()
        lstNivel_3._Valores.Clear()
        lstNivel_3._Extras.Clear()
        lstPartidas.Items.Clear()
        lstPartidas._Valores.Clear()
        lstPartidas._Extras.Clear()

        ' A deselection stops here and leaves the lower lists empty.
        If lstCapitulos.SelectedIndex > -1 Then 'Si no esta deseleccionado

            'Carga los niveles
            Dim vProcedimientos As New NorveLor.Procedimientos
            Dim _Consulta As New DataTable

            Dim _Parametros(2) As NorveLor.Procedimientos.strucParametros
            ' Level 2 is filtered by the subfuente in the grid's current row and by the chosen
            ' capitulo's Num_Partida, taken from its _Extras entry; selecting the third capitulo
            ' sends the third _Extras value.
            _Parametros(0).Agregar_Parametros("@Id_Subfuente", Grid_Fuentes.CurrentRow.Cells("Id_Subfuente").Value)
            _Parametros(1).Agregar_Parametros("@Nivel", 2)
            _Parametros(2).Agregar_Parametros("@Num_Partida", lstCapitulos._Extra)
            vProcedimientos._Obtener_Datos(_Consulta, _Conexion, "_Cat_Subfuentes_Partidas_Buscar_xIdSubfuente_xNivel_xNumPartida", _Parametros, True, Nothing)
            ' On error only the message is shown; lstNivel_2 stays empty because it was already
            ' cleared above.
            If vProcedimientos._Exito = Procedimientos.enumExito._Error Then
                MsgBox(vProcedimientos._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
            Else
                For _Contador As Integer = 0 To _Consulta.Rows.Count - 1
                    ' Each row adds to the three collections at the same index: text
                    ' "Num_Partida-Partida" (a row with Num_Partida 2100 and Partida "Abc" shows
                    ' "2100-Abc"), Id_Partida into _Valores and Num_Partida into _Extras.
                    lstNivel_2.Items.Add(_Consulta.Rows(_Contador).Item("Num_Partida") & "-" & _Consulta.Rows(_Contador).Item("Partida"))
                    lstNivel_2._Valores.Add(_Consulta.Rows(_Contador).Item("Id_Partida"))
                    lstNivel_2._Extras.Add(_Consulta.Rows(_Contador).Item("Num_Partida"))
                Next
            End If
            ' The rows have already been copied into the list, so the table is no longer needed.
            _Consulta.Dispose()
            _Consulta = Nothing
            _Parametros = Nothing
            vProcedimientos = Nothing
        End If
    End Sub
    'Evento a seleccionar un titulo (nivel 2)
    Private Sub lstNivel_2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstNivel_2.SelectedIndexChanged
        'Limpia los controles
        lstNivel_3.Items.Clear()
        lstNivel_3._Valores.Clear()
        lstNivel_3._Extras.Clear()
        lstPartidas.Items.Clear()
        lstPartidas._Valores.Clear()
        lstPartidas._Extras.Clear()

        ' A deselection leaves lstNivel_3 and lstPartidas empty.
        If lstNivel_2.SelectedIndex > -1 Then 'Si no esta deseleccionado

            'Carga los niveles
            Dim vProcedimientos As New NorveLor.Procedimientos
            Dim _Consulta As New DataTable

            Dim _Parametros(1) As NorveLor.Procedimientos.strucParametros
            ' Levels 3 and 4 use a catalog query with no subfuente parameter, filtered only by
            ' level and the parent's Num_Partida.
            _Parametros(0).Agregar_Parametros("@Nivel", 3)
            _Parametros(1).Agregar_Parametros("@Num_Partida", lstNivel_2._Extra)
            vProcedimientos._Obtener_Datos(_Consulta, _Conexion, "_Cat_Partidas_xNivel_xNumPartida", _Parametros, True, Nothing)
            If vProcedimientos._Exito = Procedimientos.enumExito._Error Then
                MsgBox(vProcedimientos._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
            Else
                ' Same three-collection fill as level 2, so index i of Items, _Valores and _Extras
                ' describes one row.
                For _Contador As Integer = 0 To _Consulta.Rows.Count - 1
                    lstNivel_3.Items.Add(_Consulta.Rows(_Contador).Item("Num_Partida") & "-" & _Consulta.Rows(_Contador).Item("Partida"))
                    lstNivel_3._Valores.Add(_Consulta.Rows(_Contador).Item("Id_Partida"))
                    lstNivel_3._Extras.Add(_Consulta.Rows(_Contador).Item("Num_Partida"))
                Next
            End If
            _Consulta.Dispose()
            _Consulta = Nothing
            _Parametros = Nothing
            vProcedimientos = Nothing
        End If
    End Sub
    'Evento a seleccionar un titulo (nivel 3)
    Private Sub lstNivel_3_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstNivel_3.SelectedIndexChanged
        'Limpia los controles
        lstPartidas.Items.Clear()
        lstPartidas._Valores.Clear()
        lstPartidas._Extras.Clear()

        ' A deselection leaves lstPartidas empty.
        If lstNivel_3.SelectedIndex > -1 Then 'Si no esta deseleccionado

            'Carga los niveles
            Dim vProcedimientos As New NorveLor.Procedimientos
            Dim _Consulta As New DataTable

            Dim _Parametros(1) As NorveLor.Procedimientos.strucParametros
            ' Level 4 results go to lstPartidas, the only list whose selection can be saved.
            _Parametros(0).Agregar_Parametros("@Nivel", 4)
            _Parametros(1).Agregar_Parametros("@Num_Partida", lstNivel_3._Extra)
            vProcedimientos._Obtener_Datos(_Consulta, _Conexion, "_Cat_Partidas_xNivel_xNumPartida", _Parametros, True, Nothing)
            If vProcedimientos._Exito = Procedimientos.enumExito._Error Then
                MsgBox(vProcedimientos._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
            Else
                For _Contador As Integer = 0 To _Consulta.Rows.Count - 1
                    ' lstPartidas._Valores receives Id_Partida, which the save sends as
                    ' @Id_Partida.
                    lstPartidas.Items.Add(_Consulta.Rows(_Contador).Item("Num_Partida") & "-" & _Consulta.Rows(_Contador).Item("Partida"))
                    lstPartidas._Valores.Add(_Consulta.Rows(_Contador).Item("Id_Partida"))
                    lstPartidas._Extras.Add(_Consulta.Rows(_Contador).Item("Num_Partida"))
                Next
            End If
            _Consulta.Dispose()
            _Consulta = Nothing
            _Parametros = Nothing
            vProcedimientos = Nothing
        End If
    End Sub
    Private Sub lstPartidas_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstPartidas.SelectedIndexChanged
        ' The label shows the chosen partida's "Num_Partida-Partida" text and is blanked when
        ' nothing is selected.
        If lstPartidas.SelectedIndex = -1 Then
            lblPartida.Text = ""
        Else
            lblPartida.Text = lstPartidas.SelectedItem.ToString
        End If
    End Sub
    Private Sub cmdPartida_Guardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPartida_Guardar.Click

        'Valida los datos
        If lstPartidas.SelectedIndex = -1 Then
            MsgBox("Seleccione la Partida que desea guardar", MsgBoxStyle.Information, Me.Text)
        ElseIf IsNothing(Grid_Fuentes.CurrentRow) Then
            MsgBox("Seleccione la Subfuente de financiamiento", MsgBoxStyle.Information, Me.Text)
        Else
            'Copia la información en las tablas temporales
            Dim _Consulto_Ok As Boolean = True
            Dim _Debe_Insertar As Boolean = False
            Dim _Tabla_SQL As NorveLor.Procedimientos
            Dim _Tabla_SQL_Param As NorveLor.Procedimientos.strucParametros()
            Dim _Partida As New DataTable

            ' Existence lookup: the project's rows for this partida decide between the two save
            ' procedures.
            _Tabla_SQL = New NorveLor.Procedimientos
            ReDim _Tabla_SQL_Param(1)
            _Tabla_SQL_Param(0).Agregar_Parametros("@Id_Proyecto", vId_Proyecto)
            _Tabla_SQL_Param(1).Agregar_Parametros("@Id_Partida", lstPartidas._Valor)
            _Tabla_SQL._Obtener_Datos(_Partida, _Conexion, "_Proyectos_Partidas_Buscar_xIdProyecto_xIdPartida", _Tabla_SQL_Param, True, Nothing)
            If _Tabla_SQL._Exito = Procedimientos.enumExito._Error Then
                ' A failed lookup sets _Consulto_Ok to False, which skips the save entirely.
                _Consulto_Ok = False
                MsgBox(_Tabla_SQL._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
            Else
                ' No row means the project lacks this partida and the "_conMemoria" procedure is
                ' used; one or more rows take the other procedure.
                If _Partida.Rows.Count = 0 Then
                    _Debe_Insertar = True
                End If
            End If
            ' Only the row count was needed, so the result table is disposed before saving.
            _Partida.Dispose()
            _Partida = Nothing

            If _Consulto_Ok = True Then
                '--------------------------------------------------------------------
                ' Guarda la partida
                ReDim _Tabla_SQL_Param(7)
                ' ReDim without Preserve drops the two lookup parameters and builds eight new ones
                ' (indexes 0 to 7); @Costo is always sent as 0 and @Modifico comes from the
                ' current user's id.
                _Tabla_SQL_Param(0).Agregar_Parametros("@Id_Proyecto", vId_Proyecto)
                _Tabla_SQL_Param(1).Agregar_Parametros("@Id_Objetivo_Especifico", vId_Objetivo_Especifico)
                _Tabla_SQL_Param(2).Agregar_Parametros("@Id_Meta", vId_Meta)
                _Tabla_SQL_Param(3).Agregar_Parametros("@Id_Actividad", vId_Actividad)
                _Tabla_SQL_Param(4).Agregar_Parametros("@Id_Partida", lstPartidas._Valor)
                _Tabla_SQL_Param(5).Agregar_Parametros("@Id_Subfuente", Grid_Fuentes.CurrentRow.Cells("Id_Subfuente").Value)
                _Tabla_SQL_Param(6).Agregar_Parametros("@Costo", 0)
                _Tabla_SQL_Param(7).Agregar_Parametros("@Modifico", _Usuario.Id_Usuario)
                ' The transaction is opened on the shared connection just before the save and
                ' passed into the procedure call so the write runs inside it.
                _Transaccion = _Conexion.BeginTransaction(IsolationLevel.Serializable)
                If _Debe_Insertar = True Then
                    _Tabla_SQL._Actualizar_Datos(_Conexion, "_Proyectos_Partidas_Guardar_Titulo_conMemoria", _Tabla_SQL_Param, True, _Transaccion)
                Else
                    _Tabla_SQL._Actualizar_Datos(_Conexion, "_Proyectos_Partidas_Guardar_Titulo", _Tabla_SQL_Param, True, _Transaccion)
                End If
                ' Commit and _Ok = True happen only when the procedure reports no error; on error
                ' only the message is shown.
                If _Tabla_SQL._Exito = Procedimientos.enumExito._Error Then
                    MsgBox(_Tabla_SQL._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
                Else
                    _Transaccion.Commit()
                    _Ok = True
                End If
                ' The reference is cleared on both paths.
                _Transaccion = Nothing
            End If
            _Tabla_SQL_Param = Nothing
            _Tabla_SQL = Nothing
        End If

        ' The form closes only after a committed save. On a validation message or a failed query or
        ' save it stays open with the user's choices intact. _Ok is never reset to False, so after
        ' one success every later click closes the form.
        If _Ok Then Me.Close()
    End Sub

    Private Sub frmProyectos_Partidas_Titulos_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Only the row's highlight is removed; CurrentRow stays set, so the lists and the save
        ' still use that subfuente.
        If Not IsNothing(Grid_Fuentes.CurrentRow) Then
            Grid_Fuentes.CurrentRow.Selected = False
        End If
    End Sub

    'Evento al cambiar de subfuente
    Private Sub Grid_Fuentes_SelectionChanged(sender As Object, e As EventArgs) Handles Grid_Fuentes.SelectionChanged
        ' With no current row, all four lists and their collections are emptied.
        If IsNothing(Grid_Fuentes.CurrentRow) Then 'Si no hay Subfuentes seleccionadas
            lstCapitulos.Items.Clear()
            lstCapitulos._Valores.Clear()
            lstCapitulos._Extras.Clear()
            lstNivel_2.Items.Clear()
            lstNivel_2._Valores.Clear()
            lstNivel_2._Extras.Clear()
            lstNivel_3.Items.Clear()
            lstNivel_3._Valores.Clear()
            lstNivel_3._Extras.Clear()
            lstPartidas.Items.Clear()
            lstPartidas._Valores.Clear()
            lstPartidas._Extras.Clear()
        Else
            Dim vProcedimientos As New NorveLor.Procedimientos
            Dim _Consulta As New DataTable

            Dim _Parametros(1) As NorveLor.Procedimientos.strucParametros
            ' Level 1 is filtered only by the subfuente in the current row, with @Nivel 1.
            _Parametros(0).Agregar_Parametros("@Id_Subfuente", Grid_Fuentes.CurrentRow.Cells("Id_Subfuente").Value)
            _Parametros(1).Agregar_Parametros("@Nivel", 1)
            vProcedimientos._Obtener_Datos(_Consulta, _Conexion, "_Cat_Subfuentes_Partidas_Buscar_xIdSubfuente_xNivel", _Parametros, True, Nothing)
            If vProcedimientos._Exito = Procedimientos.enumExito._Error Then
                MsgBox(vProcedimientos._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
            Else
                ' The lists are cleared only after a successful query, so on error the previous
                ' subfuente's lists stay on screen.
                lstCapitulos.Items.Clear()
                lstCapitulos._Valores.Clear()
                lstCapitulos._Extras.Clear()
                lstNivel_2.Items.Clear()
                lstNivel_2._Valores.Clear()
                lstNivel_2._Extras.Clear()
                lstNivel_3.Items.Clear()
                lstNivel_3._Valores.Clear()
                lstNivel_3._Extras.Clear()
                lstPartidas.Items.Clear()
                lstPartidas._Valores.Clear()
                lstPartidas._Extras.Clear()
                For _Contador As Integer = 0 To _Consulta.Rows.Count - 1
                    ' Capitulos use the same three-collection layout, so their _Extras supply the
                    ' @Num_Partida for level 2.
                    lstCapitulos.Items.Add(_Consulta.Rows(_Contador).Item("Num_Partida") & "-" & _Consulta.Rows(_Contador).Item("Partida"))
                    lstCapitulos._Valores.Add(_Consulta.Rows(_Contador).Item("Id_Partida"))
                    lstCapitulos._Extras.Add(_Consulta.Rows(_Contador).Item("Num_Partida"))
                Next
            End If
            _Consulta.Dispose()
            _Consulta = Nothing
            vProcedimientos = Nothing
            _Parametros = Nothing
        End If
    End Sub
End Class
