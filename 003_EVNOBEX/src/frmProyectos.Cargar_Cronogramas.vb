' Loads a project's schedule data from stored procedures into the form's shared DataTables and
' binds them to their grids. The data covers activities, each activity's schedule, budget lines
' (partidas) with a monthly totals row, funding sub-sources, attachments, beneficiaries and
' regions. Every loader follows the same pattern: it fills parameters, calls _Obtener_Datos on
' _Conexion, checks _Exito, and on error shows _Mensaje_Error in a message box, otherwise binds
' the grid. _Configurar_Cronogramas first loads every schedule with -1 keys so the grids are
' bound, then shows only the month columns between the start and end dates. The loaders reuse the
' form-level vRs_ tables, so each one clears the rows it owns before refilling them.
Imports System.Data.SqlClient
Imports NorveLor

Partial Public Class frmProyectos
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills vRs_Actividades with the activities of one project, specific objective and goal
    ''' (meta), then overwrites each activity's Costo with the Programado value from a per-activity
    ''' cost query.
    ''' </summary>
    Private Sub _Cargar_Actividades(ByVal _Id_Proyecto As Integer, ByVal _Id_Objetivo_Especifico As Integer, ByVal _Id_Meta As Integer)
        Dim _Tabla_Actividad_Meta As DataTable
        Dim _SQL_Parametros As Procedimientos.strucParametros()
        Dim _Procedimiento As New Procedimientos


        ' The activity schedule, budget lines and totals all depend on the activity list, so all
        ' four tables are emptied here to keep rows from the previous selection off screen.
        vRs_Actividades.Rows.Clear()
        vRs_Actividad_Cronograma.Rows.Clear()
        vRs_Partidas_Cronograma.Rows.Clear()
        vRs_Sumas_Cronograma.Rows.Clear()

        ' ReDim with upper bound 2 gives the three slots filled below, one per key.
        ReDim _SQL_Parametros(2)
        _SQL_Parametros(0).Agregar_Parametros("@Id_Proyecto", _Id_Proyecto)
        _SQL_Parametros(1).Agregar_Parametros("@Id_Objetivo_Especifico", _Id_Objetivo_Especifico)
        _SQL_Parametros(2).Agregar_Parametros("@Id_Meta", _Id_Meta)

        _Procedimiento._Obtener_Datos(vRs_Actividades, _Conexion, "_Proyectos_Actividades_Buscar_xIdProy_xIdObj_xIdMeta", _SQL_Parametros, True)
        If _Procedimiento._Exito = Procedimientos.enumExito._Error Then
            Call MsgBox(_Procedimiento._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
        Else
            ' A project id of -1 skips the per-activity cost lookup, so the grid shows the
            ' activities with the Costo the first query returned.
            If _Id_Proyecto > -1 Then
                _Tabla_Actividad_Meta = New DataTable()
                Dim _Indice As Integer

                For _Indice = 0 To vRs_Actividades.Rows.Count - 1 'Sumas por Actividad
                    ' A fresh four-slot array is built on each pass, because the keys come from
                    ' the current activity row rather than from the arguments.
                    ReDim _SQL_Parametros(3)
                    ' The project key is read from the text box here, not from _Id_Proyecto, so
                    ' the form must hold the project being shown.
                    _SQL_Parametros(0).Agregar_Parametros("@Id_Proyecto", txtId_Proyecto.Text)
                    _SQL_Parametros(1).Agregar_Parametros("@Id_Objetivo_Especifico", vRs_Actividades.Rows(_Indice).Item("Id_Objetivo_Especifico"))
                    _SQL_Parametros(2).Agregar_Parametros("@Id_Meta", vRs_Actividades.Rows(_Indice).Item("Id_Meta"))
                    _SQL_Parametros(3).Agregar_Parametros("@Id_Actividad", vRs_Actividades.Rows(_Indice).Item("Id_Actividad"))

                    ' The same _Tabla_Actividad_Meta is handed to _Obtener_Datos on every pass;
                    ' only its first row is read afterwards.
                    _Procedimiento._Obtener_Datos(_Tabla_Actividad_Meta, _Conexion, "_Proyectos_Partidas_Costos_xIdProy_xIdObj_xIdMeta_xIdAct", _SQL_Parametros, True)
                    ' An error is reported per activity and the loop continues, so one bad
                    ' activity does not stop the others from getting their cost.
                    If _Procedimiento._Exito = Procedimientos.enumExito._Error Then
                        Call MsgBox(_Procedimiento._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
                    Else
                        ' When the cost query returns no rows, Costo keeps whatever the activity
                        ' query loaded.
                        If _Tabla_Actividad_Meta.Rows.Count > 0 Then
                            ' Only row 0 is used: the query is expected to return the activity's
                            ' programmed total as a single row.
                            vRs_Actividades.Rows(_Indice).Item("Costo") = _Tabla_Actividad_Meta.Rows(0).Item("Programado")
                        End If
                    End If
                Next

                _Tabla_Actividad_Meta.Dispose()
                _Tabla_Actividad_Meta = Nothing
                _SQL_Parametros = Nothing
            End If
            ' The grid is bound after the loop, so it shows the costs as already replaced.
            Grid_Actividades.DataSource = vRs_Actividades
        End If

        _SQL_Parametros = Nothing
        _Procedimiento = Nothing
    End Sub

    ''' <summary>
    ''' Loads the schedule row or rows of a single activity into vRs_Actividad_Cronograma and binds
    ''' it to Grid_Actividad_Crono. _Configurar_Cronogramas calls it with -1 for every key.
    ''' </summary>
    Public Sub _Cargar_Actividad_Cronograma(ByVal _Id_Proyecto As Integer, ByVal _Id_Objetivo_Especifico As Integer, ByVal _Id_Meta As Integer, ByVal _Id_Actividad As Integer)
        Dim _SQL_Parametros As Procedimientos.strucParametros()
        Dim _Procedimiento As New Procedimientos

        ' Only the activity-schedule table is cleared; budget lines and totals are left to
        ' _Cargar_Partidas_Cronograma.
        vRs_Actividad_Cronograma.Rows.Clear()

        ReDim _SQL_Parametros(3)
        _SQL_Parametros(0).Agregar_Parametros("@Id_Proyecto", _Id_Proyecto)
        _SQL_Parametros(1).Agregar_Parametros("@Id_Objetivo_Especifico", _Id_Objetivo_Especifico)
        _SQL_Parametros(2).Agregar_Parametros("@Id_Meta", _Id_Meta)
        _SQL_Parametros(3).Agregar_Parametros("@Id_Actividad", _Id_Actividad)

        _Procedimiento._Obtener_Datos(vRs_Actividad_Cronograma, _Conexion, "_Proyectos_Actividades_Buscar", _SQL_Parametros, True)
        If _Procedimiento._Exito = Procedimientos.enumExito._Error Then
            Call MsgBox(_Procedimiento._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
        Else
            Grid_Actividad_Crono.DataSource = vRs_Actividad_Cronograma
        End If

        _SQL_Parametros = Nothing
        _Procedimiento = Nothing
    End Sub

    ''' <summary>
    ''' Loads the budget lines (partidas) of one activity and builds vRs_Sumas_Cronograma, a one-row
    ''' table of monthly and overall totals. That table is bound to Grid_Sumas_Crono beneath the
    ''' lines grid. The user's selected cell survives the reload when that row still exists.
    ''' </summary>
    Private Sub _Cargar_Partidas_Cronograma(ByVal _Id_Proyecto As Integer, ByVal _Id_Objetivo_Especifico As Integer, ByVal _Id_Meta As Integer, ByVal _Id_Actividad As Integer)
        Dim _Renglon_Suma As DataRow
        Dim _SQL_Parametros As Procedimientos.strucParametros()
        Dim _Procedimiento As New Procedimientos

        Dim _Columna As Integer = -1
        Dim _Renglon As Integer = -1

        ' The current cell is captured before the tables are cleared and rebound, which would
        ' otherwise lose the user's position. It stays at -1/-1 when nothing is selected.
        If Not IsNothing(Grid_Partidas_Crono.CurrentCell) Then
            _Renglon = Grid_Partidas_Crono.CurrentCell.RowIndex
            _Columna = Grid_Partidas_Crono.CurrentCell.ColumnIndex
        End If

        vRs_Partidas_Cronograma.Rows.Clear()
        vRs_Sumas_Cronograma.Rows.Clear()

        ReDim _SQL_Parametros(3)
        _SQL_Parametros(0).Agregar_Parametros("@Id_Proyecto", _Id_Proyecto)
        _SQL_Parametros(1).Agregar_Parametros("@Id_Objetivo_Especifico", _Id_Objetivo_Especifico)
        _SQL_Parametros(2).Agregar_Parametros("@Id_Meta", _Id_Meta)
        _SQL_Parametros(3).Agregar_Parametros("@Id_Actividad", _Id_Actividad)

        _Procedimiento._Obtener_Datos(vRs_Partidas_Cronograma, _Conexion, "_Proyectos_Partidas_Buscar_xIdProy_xIdObj_xIdMeta_xIdAct", _SQL_Parametros, True)
        If _Procedimiento._Exito = Procedimientos.enumExito._Error Then
            Call MsgBox(_Procedimiento._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
        Else
            Grid_Partidas_Crono.DataSource = vRs_Partidas_Cronograma

            ' The totals table is replaced with an empty copy of the lines table's schema, so its
            ' columns have the same names and types and each month can be summed into the matching
            ' column.
            vRs_Sumas_Cronograma = vRs_Partidas_Cronograma.Clone
            ' For example, with two lines whose Enero values are 100 and 250, the Enero cell of
            ' this row becomes 350. On a table with no rows, Compute returns DBNull and the cell
            ' is left empty.
            _Renglon_Suma = vRs_Sumas_Cronograma.NewRow
            ' The Partida text cell carries the label, so the row reads as a total in the grid.
            _Renglon_Suma("Partida") = "TOTAL POR MES"
            _Renglon_Suma("Enero") = vRs_Partidas_Cronograma.Compute("Sum(Enero)", "")
            _Renglon_Suma("Febrero") = vRs_Partidas_Cronograma.Compute("Sum(Febrero)", "")
            _Renglon_Suma("Marzo") = vRs_Partidas_Cronograma.Compute("Sum(Marzo)", "")
            _Renglon_Suma("Abril") = vRs_Partidas_Cronograma.Compute("Sum(Abril)", "")
            _Renglon_Suma("Mayo") = vRs_Partidas_Cronograma.Compute("Sum(Mayo)", "")
            _Renglon_Suma("Junio") = vRs_Partidas_Cronograma.Compute("Sum(Junio)", "")
            _Renglon_Suma("Julio") = vRs_Partidas_Cronograma.Compute("Sum(Julio)", "")
            _Renglon_Suma("Agosto") = vRs_Partidas_Cronograma.Compute("Sum(Agosto)", "")
            _Renglon_Suma("Septiembre") = vRs_Partidas_Cronograma.Compute("Sum(Septiembre)", "")
            _Renglon_Suma("Octubre") = vRs_Partidas_Cronograma.Compute("Sum(Octubre)", "")
            _Renglon_Suma("Noviembre") = vRs_Partidas_Cronograma.Compute("Sum(Noviembre)", "")
            _Renglon_Suma("Diciembre") = vRs_Partidas_Cronograma.Compute("Sum(Diciembre)", "")
            _Renglon_Suma("Costo") = vRs_Partidas_Cronograma.Compute("Sum(Costo)", "")
            vRs_Sumas_Cronograma.Rows.Add(_Renglon_Suma)
            ' AcceptChanges marks the total row as unchanged, so it does not count as a pending
            ' insert.
            vRs_Sumas_Cronograma.AcceptChanges()
            _Renglon_Suma = Nothing

            Grid_Sumas_Crono.DataSource = vRs_Sumas_Cronograma
            ' The identifying headers are blanked because this grid only shows one totals row
            ' under the lines grid. Costo is relabelled to Total.
            Grid_Sumas_Crono.Columns("Num_Partida").HeaderText = ""
            Grid_Sumas_Crono.Columns("Partida").HeaderText = ""
            Grid_Sumas_Crono.Columns("Costo").HeaderText = "Total"

            ' The restore applies only when both indexes were captured and the reloaded grid still
            ' has that many rows. For example, with row 5 selected and only 3 rows loaded, the
            ' selection is not restored.
            If _Renglon > -1 And _Columna > -1 And Grid_Partidas_Crono.Rows.Count > _Renglon Then
                Grid_Partidas_Crono.CurrentCell = Grid_Partidas_Crono.Rows.Item(_Renglon).Cells(_Columna)
            End If
        End If

        _SQL_Parametros = Nothing
        _Procedimiento = Nothing
    End Sub

    ''' <summary>
    ''' Loads the per-sub-source schedule sums for a project into a local table bound to
    ''' Grid_Fuentes_Crono. It then derives the programmed amount and the amount still to program
    ''' from the project cost.
    ''' </summary>
    Private Sub _Cargar_Fuentes_Cronograma(ByVal _Id_Proyecto As Integer)
        Dim _Fuentes_Cronograma As New DataTable
        Dim _Procedimiento As New Procedimientos

        ' This overload takes a single parameter name and value instead of a parameter array.
        _Procedimiento._Obtener_Datos(_Fuentes_Cronograma, _Conexion, "_Proyectos_Subfuentes_Sumas_xIdProyecto", "@Id_Proyecto", _Id_Proyecto, True)
        If _Procedimiento._Exito = Procedimientos.enumExito._Error Then
            Call MsgBox(_Procedimiento._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
        Else
            Grid_Fuentes_Crono.DataSource = _Fuentes_Cronograma
            ' Programado starts at 0, so an empty result shows zero rather than a blank box.
            txtProgramado.Text = 0
            If _Fuentes_Cronograma.Rows.Count > 0 Then
                ' Programado is the total of Sum_Costo over every sub-source row.
                txtProgramado.Text = _Fuentes_Cronograma.Compute("SUM(Sum_Costo)", "")
            End If

            ' The total-cost box copies the value of txtCosto.
            txtCosto_Total.Text = txtCosto._Valor
            ' The amount still to program is cost minus programmed. For example, a total of 1,000
            ' with 750 programmed leaves 250; programming more than the cost gives a negative
            ' figure.
            txtPor_Programar.Text = txtCosto_Total._Valor - txtProgramado._Valor
        End If

        ' The local table is disposed even though the grid was bound to it just above.
        _Fuentes_Cronograma.Dispose()
        _Fuentes_Cronograma = Nothing
        _Procedimiento = Nothing
    End Sub

    ''' <summary>
    ''' Binds the three schedule grids with -1 keys, then builds and applies column styles to them.
    ''' Only months between the start-date month and the end-date month get a column. Each grid gets
    ''' two fixed leading columns and one trailing total column.
    ''' </summary>
    Private Sub _Configurar_Cronogramas()
        Dim _Mes_Fin As Integer
        Dim _Mes_Ini As Integer
        Dim _Columna As Integer

        Dim _Grid As New Data_Grid
        Dim _Columnas() As Data_Grid.struc_Estilo_Columna
        Dim _Acceso As Boolean = False

        ' Only the month is used; the years of the two dates are ignored.
        _Mes_Ini = Me.txtFecha_Inicial.Value.Month
        _Mes_Fin = Me.txtFecha_Final.Value.Month
        ' An end month before the start month shows every month.
        If _Mes_Fin < _Mes_Ini Then
            _Mes_Ini = 1
            _Mes_Fin = 12
        End If
        ' The one-slot array here is replaced by each ReDim below before it is used.
        _Columna = 0
        ReDim _Columnas(0)

        ' Each schedule is loaded with -1 for every key, so each grid has a data source before its
        ' columns are styled by name.
        Call _Cargar_Actividad_Cronograma(-1, -1, -1, -1)
        Call _Cargar_Partidas_Cronograma(-1, -1, -1, -1)
        Call _Cargar_Fuentes_Cronograma(-1)

        ' Month columns take _Acceso as their third argument, while the fixed and total columns
        ' always take True. For these two user types, then, month columns get the same setting as
        ' the fixed ones.
        If _Usuario.Tipo_Usuario = "CONTROL_PRESUPUESTAL" Or _Usuario.Tipo_Usuario = "CONSULTA" Then
            _Acceso = True
        Else
            _Acceso = False
        End If

        'Actividades Cronograma
        _Columna = 2
        ' The upper bound allows two fixed columns, one per shown month and one total. For
        ' example, months 3 to 5 give 5-3+3 = 5, so six slots: two fixed, three months and a
        ' total. A full year gives 15 slots.
        ReDim _Columnas(_Mes_Fin - _Mes_Ini + 3)
        _Columnas(0).Agregar_Columna("Medida", "Unidad de medida", True, DataGridViewAutoSizeColumnMode.None, 240, "", DataGridViewContentAlignment.MiddleLeft)
        _Columnas(1).Agregar_Columna("Programada", "Total", True, DataGridViewAutoSizeColumnMode.None, 40, "", DataGridViewContentAlignment.MiddleCenter)

        ' Each month test checks whether that month falls in the start-to-end range. _Columna
        ' advances only when a column is added, so the months fill consecutive slots.
        If 1 >= _Mes_Ini And 1 <= _Mes_Fin Then
            _Columnas(_Columna).Agregar_Columna("Enero", "Enero", _Acceso, DataGridViewAutoSizeColumnMode.None, 80, "", DataGridViewContentAlignment.MiddleRight)
            _Columna = _Columna + 1
        End If
        If 2 >= _Mes_Ini And 2 <= _Mes_Fin Then
            _Columnas(_Columna).Agregar_Columna("Febrero", "Febrero", _Acceso, DataGridViewAutoSizeColumnMode.None, 80, "", DataGridViewContentAlignment.MiddleRight)
            _Columna = _Columna + 1
        End If
        If 3 >= _Mes_Ini And 3 <= _Mes_Fin Then
            _Columnas(_Columna).Agregar_Columna("Marzo", "Marzo", _Acceso, DataGridViewAutoSizeColumnMode.None, 80, "", DataGridViewContentAlignment.MiddleRight)
            _Columna = _Columna + 1
        End If
        If 4 >= _Mes_Ini And 4 <= _Mes_Fin Then
            _Columnas(_Columna).Agregar_Columna("Abril", "Abril", _Acceso, DataGridViewAutoSizeColumnMode.None, 80, "", DataGridViewContentAlignment.MiddleRight)
            _Columna = _Columna + 1
        End If
        If 5 >= _Mes_Ini And 5 <= _Mes_Fin Then
            _Columnas(_Columna).Agregar_Columna("Mayo", "Mayo", _Acceso, DataGridViewAutoSizeColumnMode.None, 80, "", DataGridViewContentAlignment.MiddleRight)
            _Columna = _Columna + 1
        End If
        If 6 >= _Mes_Ini And 6 <= _Mes_Fin Then
            _Columnas(_Columna).Agregar_Columna("Junio", "Junio", _Acceso, DataGridViewAutoSizeColumnMode.None, 80, "", DataGridViewContentAlignment.MiddleRight)
            _Columna = _Columna + 1
        End If
        If 7 >= _Mes_Ini And 7 <= _Mes_Fin Then
            _Columnas(_Columna).Agregar_Columna("Julio", "Julio", _Acceso, DataGridViewAutoSizeColumnMode.None, 80, "", DataGridViewContentAlignment.MiddleRight)
            _Columna = _Columna + 1
        End If
        If 8 >= _Mes_Ini And 8 <= _Mes_Fin Then
            _Columnas(_Columna).Agregar_Columna("Agosto", "Agosto", _Acceso, DataGridViewAutoSizeColumnMode.None, 80, "", DataGridViewContentAlignment.MiddleRight)
            _Columna = _Columna + 1
        End If
        If 9 >= _Mes_Ini And 9 <= _Mes_Fin Then
            _Columnas(_Columna).Agregar_Columna("Septiembre", "Septiembre", _Acceso, DataGridViewAutoSizeColumnMode.None, 80, "", DataGridViewContentAlignment.MiddleRight)
            _Columna = _Columna + 1
        End If
        If 10 >= _Mes_Ini And 10 <= _Mes_Fin Then
            _Columnas(_Columna).Agregar_Columna("Octubre", "Octubre", _Acceso, DataGridViewAutoSizeColumnMode.None, 80, "", DataGridViewContentAlignment.MiddleRight)
            _Columna = _Columna + 1
        End If
        If 11 >= _Mes_Ini And 11 <= _Mes_Fin Then
            _Columnas(_Columna).Agregar_Columna("Noviembre", "Noviembre", _Acceso, DataGridViewAutoSizeColumnMode.None, 80, "", DataGridViewContentAlignment.MiddleRight)
            _Columna = _Columna + 1
        End If
        If 12 >= _Mes_Ini And 12 <= _Mes_Fin Then
            _Columnas(_Columna).Agregar_Columna("Diciembre", "Diciembre", _Acceso, DataGridViewAutoSizeColumnMode.None, 80, "", DataGridViewContentAlignment.MiddleRight)
            _Columna = _Columna + 1
        End If
        ' The trailing total goes in the slot after the last month, which is the array's last
        ' index.
        _Columnas(_Columna).Agregar_Columna("Cantidad", "Programado", True, DataGridViewAutoSizeColumnMode.None, 80, "", DataGridViewContentAlignment.MiddleRight)
        Call _Grid._Aplicar_Estilo(Grid_Actividad_Crono, _Columnas)

        'Partidas Cronograma
        _Columna = 2
        ReDim _Columnas(_Mes_Fin - _Mes_Ini + 3)
        ' The budget-line columns repeat the same month layout but use the "c" currency format,
        ' while the activity grid's month columns have no format.
        _Columnas(0).Agregar_Columna("Num_Partida", "Num", True, DataGridViewAutoSizeColumnMode.None, 40, "", DataGridViewContentAlignment.MiddleCenter)
        _Columnas(1).Agregar_Columna("Partida", "Partida", True, DataGridViewAutoSizeColumnMode.None, 240, "", DataGridViewContentAlignment.MiddleLeft)

        If 1 >= _Mes_Ini And 1 <= _Mes_Fin Then
            ' The month column names must match the Enero to Diciembre columns that
            ' _Cargar_Partidas_Cronograma sums into the totals row.
            _Columnas(_Columna).Agregar_Columna("Enero", "Enero", _Acceso, DataGridViewAutoSizeColumnMode.None, 80, "c", DataGridViewContentAlignment.MiddleRight)
            _Columna = _Columna + 1
        End If
        If 2 >= _Mes_Ini And 2 <= _Mes_Fin Then
            _Columnas(_Columna).Agregar_Columna("Febrero", "Febrero", _Acceso, DataGridViewAutoSizeColumnMode.None, 80, "c", DataGridViewContentAlignment.MiddleRight)
            _Columna = _Columna + 1
        End If
        If 3 >= _Mes_Ini And 3 <= _Mes_Fin Then
            _Columnas(_Columna).Agregar_Columna("Marzo", "Marzo", _Acceso, DataGridViewAutoSizeColumnMode.None, 80, "c", DataGridViewContentAlignment.MiddleRight)
            _Columna = _Columna + 1
        End If
        If 4 >= _Mes_Ini And 4 <= _Mes_Fin Then
            _Columnas(_Columna).Agregar_Columna("Abril", "Abril", _Acceso, DataGridViewAutoSizeColumnMode.None, 80, "c", DataGridViewContentAlignment.MiddleRight)
            _Columna = _Columna + 1
        End If
        If 5 >= _Mes_Ini And 5 <= _Mes_Fin Then
            _Columnas(_Columna).Agregar_Columna("Mayo", "Mayo", _Acceso, DataGridViewAutoSizeColumnMode.None, 80, "c", DataGridViewContentAlignment.MiddleRight)
            _Columna = _Columna + 1
        End If
        If 6 >= _Mes_Ini And 6 <= _Mes_Fin Then
            _Columnas(_Columna).Agregar_Columna("Junio", "Junio", _Acceso, DataGridViewAutoSizeColumnMode.None, 80, "c", DataGridViewContentAlignment.MiddleRight)
            _Columna = _Columna + 1
        End If
        If 7 >= _Mes_Ini And 7 <= _Mes_Fin Then
            _Columnas(_Columna).Agregar_Columna("Julio", "Julio", _Acceso, DataGridViewAutoSizeColumnMode.None, 80, "c", DataGridViewContentAlignment.MiddleRight)
            _Columna = _Columna + 1
        End If
        If 8 >= _Mes_Ini And 8 <= _Mes_Fin Then
            _Columnas(_Columna).Agregar_Columna("Agosto", "Agosto", _Acceso, DataGridViewAutoSizeColumnMode.None, 80, "c", DataGridViewContentAlignment.MiddleRight)
            _Columna = _Columna + 1
        End If
        If 9 >= _Mes_Ini And 9 <= _Mes_Fin Then
            _Columnas(_Columna).Agregar_Columna("Septiembre", "Septiembre", _Acceso, DataGridViewAutoSizeColumnMode.None, 80, "c", DataGridViewContentAlignment.MiddleRight)
            _Columna = _Columna + 1
        End If
        If 10 >= _Mes_Ini And 10 <= _Mes_Fin Then
            _Columnas(_Columna).Agregar_Columna("Octubre", "Octubre", _Acceso, DataGridViewAutoSizeColumnMode.None, 80, "c", DataGridViewContentAlignment.MiddleRight)
            _Columna = _Columna + 1
        End If
        If 11 >= _Mes_Ini And 11 <= _Mes_Fin Then
            _Columnas(_Columna).Agregar_Columna("Noviembre", "Noviembre", _Acceso, DataGridViewAutoSizeColumnMode.None, 80, "c", DataGridViewContentAlignment.MiddleRight)
            _Columna = _Columna + 1
        End If
        If 12 >= _Mes_Ini And 12 <= _Mes_Fin Then
            _Columnas(_Columna).Agregar_Columna("Diciembre", "Diciembre", _Acceso, DataGridViewAutoSizeColumnMode.None, 80, "c", DataGridViewContentAlignment.MiddleRight)
            _Columna = _Columna + 1
        End If
        _Columnas(_Columna).Agregar_Columna("Costo", "Programado", True, DataGridViewAutoSizeColumnMode.None, 80, "c", DataGridViewContentAlignment.MiddleRight)
        Call _Grid._Aplicar_Estilo(Grid_Partidas_Crono, _Columnas)
        ' The totals grid gets the same column set as the lines grid, so its month columns line up
        ' under the budget lines.
        Call _Grid._Aplicar_Estilo(Grid_Sumas_Crono, _Columnas)

        'Fuentes Cronograma
        _Columna = 2
        ReDim _Columnas(_Mes_Fin - _Mes_Ini + 3)
        _Columnas(0).Agregar_Columna("Num_Subfuente", "Id", True, DataGridViewAutoSizeColumnMode.None, 40, "", DataGridViewContentAlignment.MiddleCenter)
        ' The sub-source name column fills the remaining width, so its width argument is 0.
        _Columnas(1).Agregar_Columna("Subfuente", "Subfuente de financiamiento", True, DataGridViewAutoSizeColumnMode.Fill, 0, "", DataGridViewContentAlignment.MiddleLeft)

        If 1 >= _Mes_Ini And 1 <= _Mes_Fin Then
            ' The sub-source columns are the Sum_ fields of the sums query, shown with a
            ' thousands-grouping number format. They take True rather than _Acceso for every user.
            _Columnas(_Columna).Agregar_Columna("Sum_Enero", "Enero", True, DataGridViewAutoSizeColumnMode.None, 80, "###,###,##0.#0", DataGridViewContentAlignment.MiddleRight)
            _Columna += 1
        End If
        If 2 >= _Mes_Ini And 2 <= _Mes_Fin Then
            _Columnas(_Columna).Agregar_Columna("Sum_Febrero", "Febrero", True, DataGridViewAutoSizeColumnMode.None, 80, "###,###,##0.#0", DataGridViewContentAlignment.MiddleRight)
            _Columna += 1
        End If
        If 3 >= _Mes_Ini And 3 <= _Mes_Fin Then
            _Columnas(_Columna).Agregar_Columna("Sum_Marzo", "Marzo", True, DataGridViewAutoSizeColumnMode.None, 80, "###,###,##0.#0", DataGridViewContentAlignment.MiddleRight)
            _Columna += 1
        End If
        If 4 >= _Mes_Ini And 4 <= _Mes_Fin Then
            _Columnas(_Columna).Agregar_Columna("Sum_Abril", "Abril", True, DataGridViewAutoSizeColumnMode.None, 80, "###,###,##0.#0", DataGridViewContentAlignment.MiddleRight)
            _Columna += 1
        End If
        If 5 >= _Mes_Ini And 5 <= _Mes_Fin Then
            _Columnas(_Columna).Agregar_Columna("Sum_Mayo", "Mayo", True, DataGridViewAutoSizeColumnMode.None, 80, "###,###,##0.#0", DataGridViewContentAlignment.MiddleRight)
            _Columna += 1
        End If
        If 6 >= _Mes_Ini And 6 <= _Mes_Fin Then
            _Columnas(_Columna).Agregar_Columna("Sum_Junio", "Junio", True, DataGridViewAutoSizeColumnMode.None, 80, "###,###,##0.#0", DataGridViewContentAlignment.MiddleRight)
            _Columna += 1
        End If
        If 7 >= _Mes_Ini And 7 <= _Mes_Fin Then
            _Columnas(_Columna).Agregar_Columna("Sum_Julio", "Julio", True, DataGridViewAutoSizeColumnMode.None, 80, "###,###,##0.#0", DataGridViewContentAlignment.MiddleRight)
            _Columna += 1
        End If
        If 8 >= _Mes_Ini And 8 <= _Mes_Fin Then
            _Columnas(_Columna).Agregar_Columna("Sum_Agosto", "Agosto", True, DataGridViewAutoSizeColumnMode.None, 80, "###,###,##0.#0", DataGridViewContentAlignment.MiddleRight)
            _Columna += 1
        End If
        If 9 >= _Mes_Ini And 9 <= _Mes_Fin Then
            _Columnas(_Columna).Agregar_Columna("Sum_Septiembre", "Septiembre", True, DataGridViewAutoSizeColumnMode.None, 80, "###,###,##0.#0", DataGridViewContentAlignment.MiddleRight)
            _Columna += 1
        End If
        If 10 >= _Mes_Ini And 10 <= _Mes_Fin Then
            _Columnas(_Columna).Agregar_Columna("Sum_Octubre", "Octubre", True, DataGridViewAutoSizeColumnMode.None, 80, "###,###,##0.#0", DataGridViewContentAlignment.MiddleRight)
            _Columna += 1
        End If
        If 11 >= _Mes_Ini And 11 <= _Mes_Fin Then
            _Columnas(_Columna).Agregar_Columna("Sum_Noviembre", "Noviembre", True, DataGridViewAutoSizeColumnMode.None, 80, "###,###,##0.#0", DataGridViewContentAlignment.MiddleRight)
            _Columna += 1
        End If
        If 12 >= _Mes_Ini And 12 <= _Mes_Fin Then
            _Columnas(_Columna).Agregar_Columna("Sum_Diciembre", "Diciembre", True, DataGridViewAutoSizeColumnMode.None, 80, "###,###,##0.#0", DataGridViewContentAlignment.MiddleRight)
            _Columna += 1
        End If
        ' Sum_Costo is also the column that _Cargar_Fuentes_Cronograma totals into txtProgramado.
        _Columnas(_Columna).Agregar_Columna("Sum_Costo", "Programado", True, DataGridViewAutoSizeColumnMode.None, 80, "###,###,##0.#0", DataGridViewContentAlignment.MiddleRight)
        Call _Grid._Aplicar_Estilo(Grid_Fuentes_Crono, _Columnas)

        _Columnas = Nothing
        _Grid = Nothing
    End Sub

    ''' <summary>
    ''' Loads the project's attachments into vRs_Adjuntos and binds them to Grid_Adjuntos.
    ''' </summary>
    Private Sub _Cargar_Adjuntos()
        Dim _Procedimiento As New Procedimientos

        ' The project key is taken from txtId_Proyecto, so a project must already be loaded in the
        ' form. No Clear is done here; the fill goes into the existing table.
        _Procedimiento._Obtener_Datos(vRs_Adjuntos, _Conexion, "_Proyectos_Adjuntos_Buscar_xIdProyecto", "@Id_Proyecto", txtId_Proyecto.Text, True)
        If _Procedimiento._Exito = Procedimientos.enumExito._Error Then
            Call MsgBox(_Procedimiento._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
        Else
            Grid_Adjuntos.DataSource = vRs_Adjuntos
        End If

        _Procedimiento = Nothing
    End Sub

    ''' <summary>
    ''' Loads the project's beneficiaries into vRs_Beneficiarios and binds them to
    ''' Grid_Beneficiarios, keyed by the id in txtId_Proyecto.
    ''' </summary>
    Private Sub _Cargar_Beneficiarios()
        Dim _Procedimiento As New Procedimientos

        _Procedimiento._Obtener_Datos(vRs_Beneficiarios, _Conexion, "_Proyectos_Beneficiarios_Buscar_xIdProyecto", "@Id_Proyecto", txtId_Proyecto.Text, True)
        If _Procedimiento._Exito = Procedimientos.enumExito._Error Then
            Call MsgBox(_Procedimiento._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
        Else
            Grid_Beneficiarios.DataSource = vRs_Beneficiarios
        End If

        _Procedimiento = Nothing
    End Sub

    ''' <summary>
    ''' Loads the project's regions into vRs_Regiones and binds them to Grid_Regiones, keyed by the
    ''' id in txtId_Proyecto.
    ''' </summary>
    Private Sub _Cargar_Regiones()
        Dim _Procedimiento As New Procedimientos

        _Procedimiento._Obtener_Datos(vRs_Regiones, _Conexion, "_Proyectos_Regiones_Buscar_xIdProyecto", "@Id_Proyecto", txtId_Proyecto.Text, True)
        If _Procedimiento._Exito = Procedimientos.enumExito._Error Then
            Call MsgBox(_Procedimiento._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
        Else
            Grid_Regiones.DataSource = vRs_Regiones
        End If

        _Procedimiento = Nothing
    End Sub
End Class
