Public Class frmProyectos_Cronograma
    ''' <summary>
    ''' Project id saved by _Configurar; it is handed to the objective and funding loaders and
    ''' passed on to the summary form by the summary button.
    ''' </summary>
    Dim vId_Proyecto As Integer = 0
    Dim vNum_Programa As String = ""
    Dim vNum_Subprograma As String = ""
    Dim vNum_Dependencia As String = ""
    Dim vNum_Proyecto As String = ""
    Dim vNum_Subfuente As String = ""
    ''' <summary>
    ''' Month numbers bounding the schedule: month m gets a column in the schedule, budget-line and
    ''' funding grids only when vMes_Inicial &lt;= m &lt;= vMes_Final. The style arrays in
    ''' _Configurar are sized from their difference, so the sizes match the month blocks only while
    ''' both numbers lie between 1 and 12.
    ''' </summary>
    Dim vMes_Inicial As Integer = 0
    Dim vMes_Final As Integer = 0

    ''' <summary>
    ''' Each table backs one grid and lives as long as the form. Loaders clear rows rather than
    ''' create new tables, so a change higher up leaves no rows of another objective, goal or
    ''' activity visible below it. vRs_Sumas_Cronograma is the exception:
    ''' _Cargar_Partidas_Cronograma replaces it with a fresh schema clone on every successful load.
    ''' </summary>
    Dim vRs_Objetivos As New DataTable
    Dim vRs_Metas As New DataTable
    Dim vRs_Actividades As New DataTable
    Dim vRs_Partidas_Cronograma As New DataTable
    Dim vRs_Sumas_Cronograma As New DataTable
    Dim vRs_Actividad_Cronograma As New DataTable

    ''' <summary>
    ''' Hides the Id_Proyecto column of six grids by name, so each must already have a column of
    ''' that name when the form loads; the selection handlers still read the id from those hidden
    ''' cells.
    ''' </summary>
    Private Sub frmProyectos_Cronograma_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Grid_ObjetivosEspecificos.Columns("Id_Proyecto").Visible = False
        Grid_Metas.Columns("Id_Proyecto").Visible = False
        Grid_Actividades.Columns("Id_Proyecto").Visible = False
        Grid_Partidas_Crono.Columns("Id_Proyecto").Visible = False
        Grid_Actividad_Crono.Columns("Id_Proyecto").Visible = False
        Grid_Sumas_Crono.Columns("Id_Proyecto").Visible = False
    End Sub

    ''' <summary>
    ''' Sets the form up for one project: stores the id and month range, loads the objective, goal
    ''' and activity levels top-down, styles every grid and fills the cost boxes. _Costo_Total is
    ''' displayed as given and used only to compute the amount still to program.
    ''' </summary>
    Public Sub _Configurar(_Id_Proyecto As Integer, _Mes_Inicial As Integer, _MesFinal As Integer, _Costo_Total As Double)
        vId_Proyecto = _Id_Proyecto
        Dim I As Integer
        vMes_Inicial = _Mes_Inicial
        vMes_Final = _MesFinal
        ' An end month before the start month shows every month.
        If vMes_Final < vMes_Inicial Then
            vMes_Inicial = 1
            vMes_Final = 12
        End If

        ' One styling helper and one style array serve all grids; the array is redimensioned for
        ' each section, and each section fills indexes 0 up to the last one it declared before
        ' styling its grid.
        Dim tGrid As New NorveLor.Data_Grid
        Dim vGrid_Estilo(2) As NorveLor.Data_Grid.struc_Estilo_Columna

        '***************************
        '** OBJETIVOS ESPECIFICOS **
        '***************************
        _Cargar_ObjetivosEspecificos(vId_Proyecto)
        ' The objectives are already loaded when their grid is styled; the three entries give the
        ' id, the objective text filling the free width, and the programmed cost in the standard
        ' currency format "c".
        vGrid_Estilo(0).Agregar_Columna("Num_Objetivo_Especifico", "Id", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleCenter)
        vGrid_Estilo(1).Agregar_Columna("Objetivo_Especifico", "Objetivos Especificos", True, DataGridViewAutoSizeColumnMode.Fill, 0, "", DataGridViewContentAlignment.MiddleLeft)
        vGrid_Estilo(2).Agregar_Columna("Costo", "Programado", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "c", DataGridViewContentAlignment.MiddleRight)

        tGrid._Aplicar_Estilo(Grid_ObjetivosEspecificos, vGrid_Estilo)
        ' Long objective texts wrap inside their cells, and the user cannot drag columns into
        ' another order.
        Grid_ObjetivosEspecificos.Columns("Objetivo_Especifico").DefaultCellStyle.WrapMode = DataGridViewTriState.True
        Grid_ObjetivosEspecificos.AllowUserToOrderColumns = False
        ' Loads the goals of the first objective row. With no objectives, -1 ids are sent, so the
        ' goal query still runs and binds its grid but the per-goal cost lookups are skipped.
        ' Example: first row with project 7 and objective 3 calls _Cargar_Metas(7, 3).
        If vRs_Objetivos.Rows.Count = 0 Then _Cargar_Metas(-1, -1) Else _Cargar_Metas(vRs_Objetivos.Rows(0)("Id_Proyecto"), vRs_Objetivos.Rows(0)("Id_Objetivo_Especifico"))

        '***********
        '** METAS **
        '***********
        vGrid_Estilo = Nothing
        ' Three entries for goals: id at a fixed width of 25, goal text filling the rest, and the
        ' programmed cost.
        ReDim vGrid_Estilo(2)
        vGrid_Estilo(0).Agregar_Columna("Num_Meta", "Id", True, DataGridViewAutoSizeColumnMode.None, 25, "", DataGridViewContentAlignment.MiddleCenter)
        vGrid_Estilo(1).Agregar_Columna("Meta", "METAS PROPUESTAS", True, DataGridViewAutoSizeColumnMode.Fill, 0, "", DataGridViewContentAlignment.MiddleLeft)
        vGrid_Estilo(2).Agregar_Columna("Costo", "Programado", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "c", DataGridViewContentAlignment.MiddleRight)

        tGrid._Aplicar_Estilo(Grid_Metas, vGrid_Estilo)
        Grid_Metas.Columns("Meta").DefaultCellStyle.WrapMode = DataGridViewTriState.True
        ' Same cascade one level down: the first goal's project, objective and goal ids pick the
        ' activities, or -1 ids when no goal came back.
        If vRs_Metas.Rows.Count = 0 Then _Cargar_Actividades(-1, -1, -1) Else _Cargar_Actividades(vRs_Metas.Rows(0)("Id_Proyecto"), vRs_Metas.Rows(0)("Id_Objetivo_Especifico"), vRs_Metas.Rows(0)("Id_Meta"))

        '********************
        '** ACTIVIDADES **
        '********************
        vGrid_Estilo = Nothing
        ' Five entries for activities: id, text, unit of measure, the programmed quantity under
        ' the header "#", and cost.
        ReDim vGrid_Estilo(4)
        vGrid_Estilo(0).Agregar_Columna("Num_Actividad", "Id", True, DataGridViewAutoSizeColumnMode.None, 40, "", DataGridViewContentAlignment.MiddleCenter)
        vGrid_Estilo(1).Agregar_Columna("Actividad", "ACTIVIDADES", True, DataGridViewAutoSizeColumnMode.Fill, 0, "", DataGridViewContentAlignment.MiddleLeft)
        vGrid_Estilo(2).Agregar_Columna("Medida", "Unidad de medida", True, DataGridViewAutoSizeColumnMode.None, 200, "", DataGridViewContentAlignment.MiddleLeft)
        vGrid_Estilo(3).Agregar_Columna("Programada", "#", True, DataGridViewAutoSizeColumnMode.None, 30, "", DataGridViewContentAlignment.MiddleLeft)
        vGrid_Estilo(4).Agregar_Columna("Costo", "Programado", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "c", DataGridViewContentAlignment.MiddleRight)

        tGrid._Aplicar_Estilo(Grid_Actividades, vGrid_Estilo)
        Grid_Actividades.Columns("Actividad").DefaultCellStyle.WrapMode = DataGridViewTriState.True
        ' The first activity's four ids pick the row shown in the activity schedule grid; with no
        ' activities, -1 ids are sent instead.
        If vRs_Actividades.Rows.Count = 0 Then _Cargar_Actividad_Cronograma(-1, -1, -1, -1) Else _Cargar_Actividad_Cronograma(vRs_Actividades.Rows(0)("Id_Proyecto"), vRs_Actividades.Rows(0)("Id_Objetivo_Especifico"), vRs_Actividades.Rows(0)("Id_Meta"), vRs_Actividades.Rows(0)("Id_Actividad"))

        '************************************
        '** CRONOGRAMA DE ACTIVIDADES **
        '************************************
        I = 2
        ReDim vGrid_Estilo(vMes_Final - vMes_Inicial + 3)
        vGrid_Estilo(0).Agregar_Columna("Medida", "Unidad de medida", True, DataGridViewAutoSizeColumnMode.Fill, 0, "", DataGridViewContentAlignment.MiddleLeft)
        vGrid_Estilo(1).Agregar_Columna("Programada", "Total", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleCenter)

        ' Each block adds its month at the next free index and advances I, so columns keep
        ' calendar order with no gaps for any range. The twelve blocks recur in the two sections
        ' below with other names and formats; a change to the month test has to be made in all
        ' three.
        If 1 >= vMes_Inicial And 1 <= vMes_Final Then
            vGrid_Estilo(I).Agregar_Columna("Enero", "Enero", False, DataGridViewAutoSizeColumnMode.None, 80, "", DataGridViewContentAlignment.MiddleRight)
            I = I + 1
        End If

        If 2 >= vMes_Inicial And 2 <= vMes_Final Then
            vGrid_Estilo(I).Agregar_Columna("Febrero", "Febrero", False, DataGridViewAutoSizeColumnMode.None, 80, "", DataGridViewContentAlignment.MiddleRight)
            I = I + 1
        End If

        If 3 >= vMes_Inicial And 3 <= vMes_Final Then
            vGrid_Estilo(I).Agregar_Columna("Marzo", "Marzo", False, DataGridViewAutoSizeColumnMode.None, 80, "", DataGridViewContentAlignment.MiddleRight)
            I = I + 1
        End If

        If 4 >= vMes_Inicial And 4 <= vMes_Final Then
            vGrid_Estilo(I).Agregar_Columna("Abril", "Abril", False, DataGridViewAutoSizeColumnMode.None, 80, "", DataGridViewContentAlignment.MiddleRight)
            I = I + 1
        End If

        If 5 >= vMes_Inicial And 5 <= vMes_Final Then
            vGrid_Estilo(I).Agregar_Columna("Mayo", "Mayo", False, DataGridViewAutoSizeColumnMode.None, 80, "", DataGridViewContentAlignment.MiddleRight)
            I = I + 1
        End If

        If 6 >= vMes_Inicial And 6 <= vMes_Final Then
            vGrid_Estilo(I).Agregar_Columna("Junio", "Junio", False, DataGridViewAutoSizeColumnMode.None, 80, "", DataGridViewContentAlignment.MiddleRight)
            I = I + 1
        End If

        If 7 >= vMes_Inicial And 7 <= vMes_Final Then
            vGrid_Estilo(I).Agregar_Columna("Julio", "Julio", False, DataGridViewAutoSizeColumnMode.None, 80, "", DataGridViewContentAlignment.MiddleRight)
            I = I + 1
        End If

        If 8 >= vMes_Inicial And 8 <= vMes_Final Then
            vGrid_Estilo(I).Agregar_Columna("Agosto", "Agosto", False, DataGridViewAutoSizeColumnMode.None, 80, "", DataGridViewContentAlignment.MiddleRight)
            I = I + 1
        End If

        If 9 >= vMes_Inicial And 9 <= vMes_Final Then
            vGrid_Estilo(I).Agregar_Columna("Septiembre", "Septiembre", False, DataGridViewAutoSizeColumnMode.None, 80, "", DataGridViewContentAlignment.MiddleRight)
            I = I + 1
        End If

        If 10 >= vMes_Inicial And 10 <= vMes_Final Then
            vGrid_Estilo(I).Agregar_Columna("Octubre", "Octubre", False, DataGridViewAutoSizeColumnMode.None, 80, "", DataGridViewContentAlignment.MiddleRight)
            I = I + 1
        End If

        If 11 >= vMes_Inicial And 11 <= vMes_Final Then
            vGrid_Estilo(I).Agregar_Columna("Noviembre", "Noviembre", False, DataGridViewAutoSizeColumnMode.None, 80, "", DataGridViewContentAlignment.MiddleRight)
            I = I + 1
        End If

        If 12 >= vMes_Inicial And 12 <= vMes_Final Then
            vGrid_Estilo(I).Agregar_Columna("Diciembre", "Diciembre", False, DataGridViewAutoSizeColumnMode.None, 80, "", DataGridViewContentAlignment.MiddleRight)
            I = I + 1
        End If

        vGrid_Estilo(I).Agregar_Columna("Cantidad", "Programado", True, DataGridViewAutoSizeColumnMode.None, 80, "", System.Windows.Forms.DataGridViewContentAlignment.MiddleRight)
        tGrid._Aplicar_Estilo(Grid_Actividad_Crono, vGrid_Estilo)

        '************************************
        '** CRONOGRAMA DE PARTIDAS/SUMAS **
        '************************************
        If vRs_Actividades.Rows.Count = 0 Then
            ' Budget lines follow the same first-activity-or--1 choice as the activity schedule,
            ' so after setup both lower grids show the same activity.
            _Cargar_Partidas_Cronograma(-1, -1, -1, -1)
        Else
            _Cargar_Partidas_Cronograma(vRs_Actividades.Rows(0)("Id_Proyecto"), vRs_Actividades.Rows(0)("Id_Objetivo_Especifico"), vRs_Actividades.Rows(0)("Id_Meta"), vRs_Actividades.Rows(0)("Id_Actividad"))
        End If
        I = 3
        ReDim vGrid_Estilo(vMes_Final - vMes_Inicial + 4)
        ' Id_Proyecto gets width 0 and no header; the Load handler hides it on this grid and on
        ' the totals grid as well.
        vGrid_Estilo(0).Agregar_Columna("Id_Proyecto", "", True, DataGridViewAutoSizeColumnMode.None, 0, "", DataGridViewContentAlignment.MiddleLeft)
        vGrid_Estilo(1).Agregar_Columna("Num_Partida", "Num", True, DataGridViewAutoSizeColumnMode.None, 40, "", DataGridViewContentAlignment.MiddleCenter)
        vGrid_Estilo(2).Agregar_Columna("Partida", "Partida", True, DataGridViewAutoSizeColumnMode.Fill, 0, "", DataGridViewContentAlignment.MiddleLeft)

        If 1 >= vMes_Inicial And 1 <= vMes_Final Then
            ' Month costs use the currency format "c", unlike the plain quantity columns of the
            ' activity schedule.
            vGrid_Estilo(I).Agregar_Columna("Enero", "Enero", False, DataGridViewAutoSizeColumnMode.None, 80, "c", DataGridViewContentAlignment.MiddleRight)
            I = I + 1
        End If

        If 2 >= vMes_Inicial And 2 <= vMes_Final Then
            vGrid_Estilo(I).Agregar_Columna("Febrero", "Febrero", False, DataGridViewAutoSizeColumnMode.None, 80, "c", DataGridViewContentAlignment.MiddleRight)
            I = I + 1
        End If

        If 3 >= vMes_Inicial And 3 <= vMes_Final Then
            vGrid_Estilo(I).Agregar_Columna("Marzo", "Marzo", False, DataGridViewAutoSizeColumnMode.None, 80, "c", DataGridViewContentAlignment.MiddleRight)
            I = I + 1
        End If

        If 4 >= vMes_Inicial And 4 <= vMes_Final Then
            vGrid_Estilo(I).Agregar_Columna("Abril", "Abril", False, DataGridViewAutoSizeColumnMode.None, 80, "c", DataGridViewContentAlignment.MiddleRight)
            I = I + 1
        End If

        If 5 >= vMes_Inicial And 5 <= vMes_Final Then
            vGrid_Estilo(I).Agregar_Columna("Mayo", "Mayo", False, DataGridViewAutoSizeColumnMode.None, 80, "c", DataGridViewContentAlignment.MiddleRight)
            I = I + 1
        End If

        If 6 >= vMes_Inicial And 6 <= vMes_Final Then
            vGrid_Estilo(I).Agregar_Columna("Junio", "Junio", False, DataGridViewAutoSizeColumnMode.None, 80, "c", DataGridViewContentAlignment.MiddleRight)
            I = I + 1
        End If

        If 7 >= vMes_Inicial And 7 <= vMes_Final Then
            vGrid_Estilo(I).Agregar_Columna("Julio", "Julio", False, DataGridViewAutoSizeColumnMode.None, 80, "c", DataGridViewContentAlignment.MiddleRight)
            I = I + 1
        End If

        If 8 >= vMes_Inicial And 8 <= vMes_Final Then
            vGrid_Estilo(I).Agregar_Columna("Agosto", "Agosto", False, DataGridViewAutoSizeColumnMode.None, 80, "c", DataGridViewContentAlignment.MiddleRight)
            I = I + 1
        End If

        If 9 >= vMes_Inicial And 9 <= vMes_Final Then
            vGrid_Estilo(I).Agregar_Columna("Septiembre", "Septiembre", False, DataGridViewAutoSizeColumnMode.None, 80, "c", DataGridViewContentAlignment.MiddleRight)
            I = I + 1
        End If

        If 10 >= vMes_Inicial And 10 <= vMes_Final Then
            vGrid_Estilo(I).Agregar_Columna("Octubre", "Octubre", False, DataGridViewAutoSizeColumnMode.None, 80, "c", DataGridViewContentAlignment.MiddleRight)
            I = I + 1
        End If

        If 11 >= vMes_Inicial And 11 <= vMes_Final Then
            vGrid_Estilo(I).Agregar_Columna("Noviembre", "Noviembre", False, DataGridViewAutoSizeColumnMode.None, 80, "c", DataGridViewContentAlignment.MiddleRight)
            I = I + 1
        End If

        If 12 >= vMes_Inicial And 12 <= vMes_Final Then
            vGrid_Estilo(I).Agregar_Columna("Diciembre", "Diciembre", False, DataGridViewAutoSizeColumnMode.None, 80, "c", DataGridViewContentAlignment.MiddleRight)
            I = I + 1
        End If

        ' Costo closes the row at the last index, as Cantidad does in the schedule section.
        vGrid_Estilo(I).Agregar_Columna("Costo", "Programado", True, DataGridViewAutoSizeColumnMode.None, 80, "c", DataGridViewContentAlignment.MiddleRight)
        ' The totals grid receives the very same style array; its table is a clone of the
        ' budget-line table, so names match column for column and the TOTAL row lines up under the
        ' months.
        tGrid._Aplicar_Estilo(Grid_Partidas_Crono, vGrid_Estilo)
        tGrid._Aplicar_Estilo(Grid_Sumas_Crono, vGrid_Estilo)

        '*************
        '** FUENTES **
        '*************
        _Cargar_Fuentes(vId_Proyecto)

        ' Funding section: two fixed columns and the months as in the activity schedule, but on
        ' the Sum_-prefixed columns of the funding query. _Cargar_Fuentes has already run and,
        ' unless it failed, set txtProgramado, which the last step relies on.
        I = 2
        ReDim vGrid_Estilo(vMes_Final - vMes_Inicial + 3)
        vGrid_Estilo(0).Agregar_Columna("Num_Subfuente", "Id", True, DataGridViewAutoSizeColumnMode.None, 40, "", DataGridViewContentAlignment.MiddleCenter)
        vGrid_Estilo(1).Agregar_Columna("Subfuente", "Subfuente de financiamiento", True, DataGridViewAutoSizeColumnMode.Fill, 0, "", DataGridViewContentAlignment.MiddleLeft)

        If 1 >= vMes_Inicial And 1 <= vMes_Final Then
            vGrid_Estilo(I).Agregar_Columna("Sum_Enero", "Enero", True, DataGridViewAutoSizeColumnMode.None, 80, "###,###,##0.#0", DataGridViewContentAlignment.MiddleRight)
            I = I + 1
        End If

        If 2 >= vMes_Inicial And 2 <= vMes_Final Then
            vGrid_Estilo(I).Agregar_Columna("Sum_Febrero", "Febrero", True, DataGridViewAutoSizeColumnMode.None, 80, "###,###,##0.#0", DataGridViewContentAlignment.MiddleRight)
            I = I + 1
        End If

        If 3 >= vMes_Inicial And 3 <= vMes_Final Then
            vGrid_Estilo(I).Agregar_Columna("Sum_Marzo", "Marzo", True, DataGridViewAutoSizeColumnMode.None, 80, "###,###,##0.#0", DataGridViewContentAlignment.MiddleRight)
            I = I + 1
        End If

        If 4 >= vMes_Inicial And 4 <= vMes_Final Then
            vGrid_Estilo(I).Agregar_Columna("Sum_Abril", "Abril", True, DataGridViewAutoSizeColumnMode.None, 80, "###,###,##0.#0", DataGridViewContentAlignment.MiddleRight)
            I = I + 1
        End If

        If 5 >= vMes_Inicial And 5 <= vMes_Final Then
            vGrid_Estilo(I).Agregar_Columna("Sum_Mayo", "Mayo", True, DataGridViewAutoSizeColumnMode.None, 80, "###,###,##0.#0", DataGridViewContentAlignment.MiddleRight)
            I = I + 1
        End If

        If 6 >= vMes_Inicial And 6 <= vMes_Final Then
            vGrid_Estilo(I).Agregar_Columna("Sum_Junio", "Junio", True, DataGridViewAutoSizeColumnMode.None, 80, "###,###,##0.#0", DataGridViewContentAlignment.MiddleRight)
            I = I + 1
        End If

        If 7 >= vMes_Inicial And 7 <= vMes_Final Then
            vGrid_Estilo(I).Agregar_Columna("Sum_Julio", "Julio", True, DataGridViewAutoSizeColumnMode.None, 80, "###,###,##0.#0", DataGridViewContentAlignment.MiddleRight)
            I = I + 1
        End If

        If 8 >= vMes_Inicial And 8 <= vMes_Final Then
            vGrid_Estilo(I).Agregar_Columna("Sum_Agosto", "Agosto", True, DataGridViewAutoSizeColumnMode.None, 80, "###,###,##0.#0", DataGridViewContentAlignment.MiddleRight)
            I = I + 1
        End If

        If 9 >= vMes_Inicial And 9 <= vMes_Final Then
            vGrid_Estilo(I).Agregar_Columna("Sum_Septiembre", "Septiembre", True, DataGridViewAutoSizeColumnMode.None, 80, "###,###,##0.#0", DataGridViewContentAlignment.MiddleRight)
            I = I + 1
        End If

        If 10 >= vMes_Inicial And 10 <= vMes_Final Then
            vGrid_Estilo(I).Agregar_Columna("Sum_Octubre", "Octubre", True, DataGridViewAutoSizeColumnMode.None, 80, "###,###,##0.#0", DataGridViewContentAlignment.MiddleRight)
            I = I + 1
        End If

        If 11 >= vMes_Inicial And 11 <= vMes_Final Then
            vGrid_Estilo(I).Agregar_Columna("Sum_Noviembre", "Noviembre", True, DataGridViewAutoSizeColumnMode.None, 80, "###,###,##0.#0", DataGridViewContentAlignment.MiddleRight)
            I = I + 1
        End If

        If 12 >= vMes_Inicial And 12 <= vMes_Final Then
            vGrid_Estilo(I).Agregar_Columna("Sum_Diciembre", "Diciembre", True, DataGridViewAutoSizeColumnMode.None, 80, "###,###,##0.#0", DataGridViewContentAlignment.MiddleRight)
            I = I + 1
        End If

        ' Sum_Costo closes the row at the last index.
        vGrid_Estilo(I).Agregar_Columna("Sum_Costo", "Programado", True, DataGridViewAutoSizeColumnMode.None, 80, "###,###,##0.#0", DataGridViewContentAlignment.MiddleRight)
        tGrid._Aplicar_Estilo(Grid_Fuentes_Crono, vGrid_Estilo)

        '*** LIBERAR MEMORIA ***
        vGrid_Estilo = Nothing
        ' Both helpers are dropped here; nothing later in the form keeps a reference to them.
        tGrid = Nothing

        '***********************************
        '*** DESPLEGAR COSTOS DEL PROYECTO  ***
        '***********************************
        txtCosto_Total.Text = _Costo_Total
        ' The amount left to program is the given total minus what the funding query reported as
        ' programmed, both read back through _Valor. Example: total 150000 and programmed 90000
        ' leave 60000. If the funding query failed, txtProgramado keeps its earlier content.
        txtPor_Programar.Text = txtCosto_Total._Valor - txtProgramado._Valor
    End Sub

    ''' <summary>
    ''' Top of the cascade: empties every table except the funding one, fetches the project's
    ''' objectives, then asks for each objective's programmed cost and writes it into that row's
    ''' Costo column, so the objective query has to return a Costo column. A failing objective query
    ''' shows its message and leaves the grid binding as it was.
    ''' </summary>
    Private Sub _Cargar_ObjetivosEspecificos(_Id_Proyecto As Integer)
        vRs_Objetivos.Rows.Clear()
        vRs_Metas.Rows.Clear()
        vRs_Actividades.Rows.Clear()
        vRs_Actividad_Cronograma.Rows.Clear()

        vRs_Partidas_Cronograma.Rows.Clear()
        vRs_Sumas_Cronograma.Rows.Clear()

        Dim tProy As New NorveLor.Procedimientos
        ' Single-parameter form of _Obtener_Datos: name and value are passed directly instead of a
        ' parameter array.
        tProy._Obtener_Datos(vRs_Objetivos, _Conexion, "_Proyectos_ObjetivosEspecificos_Buscar_xIdProyecto", "@Id_Proyecto", _Id_Proyecto, True)
        If tProy._Exito = Procedimientos.enumExito._Error Then
            MsgBox(tProy._Mensaje_Error, MsgBoxStyle.Exclamation, Text)
        Else
            Dim tRs As New DataTable
            Dim tParam(1) As NorveLor.Procedimientos.strucParametros

            ' One extra query per objective. A cost error shows a message and the loop moves on,
            ' leaving that row's Costo as the objective query returned it; only the first row of a
            ' cost result is read.
            For I = 0 To vRs_Objetivos.Rows.Count - 1
                ReDim tParam(1)
                tParam(0).Agregar_Parametros("@Id_Proyecto", _Id_Proyecto)
                tParam(1).Agregar_Parametros("@Id_Objetivo_Especifico", vRs_Objetivos.Rows(I)("Id_Objetivo_Especifico"))

                tProy._Obtener_Datos(tRs, _Conexion, "_Proyectos_Partidas_Costos_xIdProy_xIdObj", tParam, True)
                If tProy._Exito = Procedimientos.enumExito._Error Then
                    MsgBox(tProy._Mensaje_Error, MsgBoxStyle.Exclamation, Text)
                ElseIf tRs.Rows.Count > 0 Then
                    vRs_Objetivos.Rows(I)("Costo") = tRs.Rows(0)("Programado")
                End If
            Next
            ' AcceptChanges marks the Costo writes as unchanged, so the rows carry the state of
            ' freshly loaded data.
            vRs_Objetivos.AcceptChanges()
            tRs.Dispose()
            tRs = Nothing
            tParam = Nothing
            ' The grid is bound only after every cost has been filled in.
            Grid_ObjetivosEspecificos.DataSource = vRs_Objetivos
        End If
        tProy = Nothing
    End Sub

    ''' <summary>
    ''' Second level: clears goals and every table beneath, fetches one objective's goals and, for a
    ''' real project id, fills each goal's Costo from its own cost query. Called from _Configurar
    ''' and from Grid_ObjetivosEspecificos_SelectionChanged.
    ''' </summary>
    Private Sub _Cargar_Metas(_Id_Proyecto As Integer, _Id_Objetivo_Especifico As Integer)
        vRs_Metas.Rows.Clear()
        vRs_Actividades.Rows.Clear()
        vRs_Actividad_Cronograma.Rows.Clear()

        vRs_Partidas_Cronograma.Rows.Clear()
        vRs_Sumas_Cronograma.Rows.Clear()

        '*** BUSCAR EL COSTO PROGRAMADO POR META ***
        Dim tParam(1) As NorveLor.Procedimientos.strucParametros
        Dim tProy As New NorveLor.Procedimientos
        ReDim tParam(1)
        tParam(0).Agregar_Parametros("@Id_Proyecto", _Id_Proyecto)
        tParam(1).Agregar_Parametros("@Id_Objetivo_Especifico", _Id_Objetivo_Especifico)
        ' The two parameter slots serve the goal query; the array is resized to three for each
        ' per-goal cost query.
        tProy._Obtener_Datos(vRs_Metas, _Conexion, "_Proyectos_Metas_Buscar_xIdProy_xIdObj", tParam, True)

        If tProy._Exito = Procedimientos.enumExito._Error Then
            MsgBox(tProy._Mensaje_Error, MsgBoxStyle.Exclamation, Text)
        Else
            ' -1 is the id sent when the level above is empty; the goal query still runs and
            ' binds, but no cost lookups follow. Example: _Cargar_Metas(-1, -1) makes one database
            ' call instead of one plus one per goal.
            If _Id_Proyecto > -1 Then
                Dim tRs As New DataTable
                For I = 0 To vRs_Metas.Rows.Count - 1
                    ReDim tParam(2)
                    tParam(0).Agregar_Parametros("@Id_Proyecto", _Id_Proyecto)
                    tParam(1).Agregar_Parametros("@Id_Objetivo_Especifico", _Id_Objetivo_Especifico)
                    tParam(2).Agregar_Parametros("@Id_Meta", vRs_Metas.Rows(I)("Id_Meta"))

                    ' Same pattern as the objectives: a failure shows its message and the loop
                    ' continues, and only the first row's Programado is copied.
                    tProy._Obtener_Datos(tRs, _Conexion, "_Proyectos_Partidas_Costos_xIdProy_xIdObj_xIdMeta", tParam, True)
                    If tProy._Exito = Procedimientos.enumExito._Error Then
                        MsgBox(tProy._Mensaje_Error, MsgBoxStyle.Exclamation, Text)
                    ElseIf tRs.Rows.Count > 0 Then
                        vRs_Metas.Rows(I)("Costo") = tRs.Rows(0)("Programado")
                    End If
                Next
                tRs.Dispose()
                tRs = Nothing
                tParam = Nothing
            End If
            ' Bound even when the goal list is empty, so the grid shows the latest query result.
            Grid_Metas.DataSource = vRs_Metas
        End If
        tParam = Nothing
        tProy = Nothing
    End Sub

    ''' <summary>
    ''' Third level: same shape as _Cargar_Metas with the goal id added; clears activities, the
    ''' activity schedule, budget lines and totals before refilling.
    ''' </summary>
    Private Sub _Cargar_Actividades(_Id_Proyecto As Integer, _Id_Objetivo_Especifico As Integer, _Id_Meta As Integer)
        vRs_Actividades.Rows.Clear()
        vRs_Actividad_Cronograma.Rows.Clear()

        vRs_Partidas_Cronograma.Rows.Clear()
        vRs_Sumas_Cronograma.Rows.Clear()

        '*** BUSCAR EL COSTO POR ACTIVIDAD ***
        Dim tParam(2) As NorveLor.Procedimientos.strucParametros
        Dim tProy As New NorveLor.Procedimientos
        ReDim tParam(2)
        tParam(0).Agregar_Parametros("@Id_Proyecto", _Id_Proyecto)
        tParam(1).Agregar_Parametros("@Id_Objetivo_Especifico", _Id_Objetivo_Especifico)
        tParam(2).Agregar_Parametros("@Id_Meta", _Id_Meta)
        tProy._Obtener_Datos(vRs_Actividades, _Conexion, "_Proyectos_Actividades_Buscar_xIdProy_xIdObj_xIdMeta", tParam, True)

        If tProy._Exito = Procedimientos.enumExito._Error Then
            MsgBox(tProy._Mensaje_Error, MsgBoxStyle.Exclamation, Text)
        Else
            ' With a -1 project id no per-activity cost query is made.
            If _Id_Proyecto > -1 Then
                Dim tRs As New DataTable
                For I = 0 To vRs_Actividades.Rows.Count - 1
                    ReDim tParam(3)
                    tParam(0).Agregar_Parametros("@Id_Proyecto", _Id_Proyecto)
                    tParam(1).Agregar_Parametros("@Id_Objetivo_Especifico", _Id_Objetivo_Especifico)
                    tParam(2).Agregar_Parametros("@Id_Meta", _Id_Meta)
                    tParam(3).Agregar_Parametros("@Id_Actividad", vRs_Actividades.Rows(I)("Id_Actividad"))

                    ' Each activity's cost query gets all four ids; the first Programado value
                    ' returned becomes that row's Costo.
                    tProy._Obtener_Datos(tRs, _Conexion, "_Proyectos_Partidas_Costos_xIdProy_xIdObj_xIdMeta_xIdAct", tParam, True)
                    If tProy._Exito = Procedimientos.enumExito._Error Then
                        MsgBox(tProy._Mensaje_Error, MsgBoxStyle.Exclamation, Text)
                    ElseIf tRs.Rows.Count > 0 Then
                        vRs_Actividades.Rows(I)("Costo") = tRs.Rows(0)("Programado")
                    End If
                Next
                tRs.Dispose()
                tRs = Nothing
                tParam = Nothing
            End If
            Grid_Actividades.DataSource = vRs_Actividades
        End If
        tParam = Nothing
        tProy = Nothing
    End Sub

    ''' <summary>
    ''' Loads the activity row whose month quantities the schedule grid edits. It is public and also
    ''' reruns after each save to show what was stored, and it clears only its own table because the
    ''' other levels have their own loaders.
    ''' </summary>
    Public Sub _Cargar_Actividad_Cronograma(_Id_Proyecto As Integer, _Id_Objetivo_Especifico As Integer, _Id_Meta As Integer, _Id_Actividad As Integer)
        vRs_Actividad_Cronograma.Rows.Clear()

        Dim tParam(3) As NorveLor.Procedimientos.strucParametros
        Dim tProy As New NorveLor.Procedimientos
        ReDim tParam(3)
        tParam(0).Agregar_Parametros("@Id_Proyecto", _Id_Proyecto)
        tParam(1).Agregar_Parametros("@Id_Objetivo_Especifico", _Id_Objetivo_Especifico)
        tParam(2).Agregar_Parametros("@Id_Meta", _Id_Meta)
        tParam(3).Agregar_Parametros("@Id_Actividad", _Id_Actividad)

        tProy._Obtener_Datos(vRs_Actividad_Cronograma, _Conexion, "_Proyectos_Actividades_Buscar", tParam, True)
        If tProy._Exito = Procedimientos.enumExito._Error Then
            MsgBox(tProy._Mensaje_Error, MsgBoxStyle.Exclamation, Text)
        Else
            Grid_Actividad_Crono.DataSource = vRs_Actividad_Cronograma
            ' Column 0 is hidden after each binding; the month edit handler identifies columns by
            ' index, so the column order of this procedure's result matters.
            Grid_Actividad_Crono.Columns(0).Visible = False
        End If
        tParam = Nothing
        tProy = Nothing
    End Sub

    ''' <summary>
    ''' Loads one activity's budget lines and derives a one-row totals table from them. Called from
    ''' _Configurar, the activity selection handler and both save methods.
    ''' </summary>
    Private Sub _Cargar_Partidas_Cronograma(_Id_Proyecto As Integer, _Id_Objetivo_Especifico As Integer, _Id_Meta As Integer, _Id_Actividad As Integer)
        vRs_Partidas_Cronograma.Rows.Clear()
        vRs_Sumas_Cronograma.Rows.Clear()

        Dim tParam(3) As NorveLor.Procedimientos.strucParametros
        Dim tProy As New NorveLor.Procedimientos
        ReDim tParam(3)
        tParam(0).Agregar_Parametros("@Id_Proyecto", _Id_Proyecto)
        tParam(1).Agregar_Parametros("@Id_Objetivo_Especifico", _Id_Objetivo_Especifico)
        tParam(2).Agregar_Parametros("@Id_Meta", _Id_Meta)
        tParam(3).Agregar_Parametros("@Id_Actividad", _Id_Actividad)

        tProy._Obtener_Datos(vRs_Partidas_Cronograma, _Conexion, "_Proyectos_Partidas_Buscar_xIdProy_xIdObj_xIdMeta_xIdAct", tParam, True)
        If tProy._Exito = Procedimientos.enumExito._Error Then
            MsgBox(tProy._Mensaje_Error, MsgBoxStyle.Exclamation, Text)
        Else
            ' The budget-line grid is bound before the totals are built, and the totals are built
            ' only when the query succeeded.
            Grid_Partidas_Crono.DataSource = vRs_Partidas_Cronograma

            '*** SACAR LA SUMA ***
            vRs_Sumas_Cronograma = vRs_Partidas_Cronograma.Clone
            ' Clone copies the columns but no rows, giving the totals table exactly the
            ' budget-line schema so it can share its grid style; a new table is built on every
            ' load.
            Dim tRow As DataRow = vRs_Sumas_Cronograma.NewRow
            tRow("Partida") = "TOTAL POR MES"
            ' Each month total is DataTable.Compute over all lines. Example: lines with Enero 1200
            ' and 800 give 2000 in the TOTAL row. With no lines Compute returns DBNull, so the
            ' month cells of the TOTAL row stay empty while the label remains.
            tRow("Enero") = vRs_Partidas_Cronograma.Compute("Sum(Enero)", "")
            tRow("Febrero") = vRs_Partidas_Cronograma.Compute("Sum(Febrero)", "")
            tRow("Marzo") = vRs_Partidas_Cronograma.Compute("Sum(Marzo)", "")
            tRow("Abril") = vRs_Partidas_Cronograma.Compute("Sum(Abril)", "")
            tRow("Mayo") = vRs_Partidas_Cronograma.Compute("Sum(Mayo)", "")
            tRow("Junio") = vRs_Partidas_Cronograma.Compute("Sum(Junio)", "")
            tRow("Julio") = vRs_Partidas_Cronograma.Compute("Sum(Julio)", "")
            tRow("Agosto") = vRs_Partidas_Cronograma.Compute("Sum(Agosto)", "")
            tRow("Septiembre") = vRs_Partidas_Cronograma.Compute("Sum(Septiembre)", "")
            tRow("Octubre") = vRs_Partidas_Cronograma.Compute("Sum(Octubre)", "")
            tRow("Noviembre") = vRs_Partidas_Cronograma.Compute("Sum(Noviembre)", "")
            tRow("Diciembre") = vRs_Partidas_Cronograma.Compute("Sum(Diciembre)", "")
            ' Costo totals the Costo column of every line.
            tRow("Costo") = vRs_Partidas_Cronograma.Compute("Sum(Costo)", "")

            vRs_Sumas_Cronograma.Rows.Add(tRow)
            ' AcceptChanges leaves the totals row in unchanged state; neither save method in this
            ' form sends this table.
            vRs_Sumas_Cronograma.AcceptChanges()

            '*** LIBERAR MEMORIA ***
            tRow = Nothing

            Grid_Sumas_Crono.DataSource = vRs_Sumas_Cronograma
            ' Headers are reset after each binding so the totals row shows no id or description
            ' header and labels its cost column Total.
            Grid_Sumas_Crono.Columns("Num_Partida").HeaderText = ""
            Grid_Sumas_Crono.Columns("Partida").HeaderText = ""
            Grid_Sumas_Crono.Columns("Costo").HeaderText = "Total"
        End If
        tParam = Nothing
        tProy = Nothing
    End Sub

    ''' <summary>
    ''' Loads the per-funding-source monthly sums for the project into a local table and binds it.
    ''' Example: sources with Sum_Costo 40000 and 25000 set txtProgramado to 65000; on error only a
    ''' message is shown.
    ''' </summary>
    Private Sub _Cargar_Fuentes(_Id_Proyecto As Integer)

        Dim tRs As New DataTable
        Dim tProy As New NorveLor.Procedimientos
        tProy._Obtener_Datos(tRs, _Conexion, "_Proyectos_Subfuentes_Sumas_xIdProyecto", "@Id_Proyecto", _Id_Proyecto, True)
        If tProy._Exito = Procedimientos.enumExito._Error Then
            MsgBox(tProy._Mensaje_Error, MsgBoxStyle.Exclamation, Text)
        ElseIf tRs.Rows.Count = 0 Then
            ' With no sources the programmed amount is set to 0 explicitly, since Compute over
            ' zero rows would return DBNull.
            Grid_Fuentes_Crono.DataSource = tRs
            txtProgramado.Text = 0
        Else
            Grid_Fuentes_Crono.DataSource = tRs
            txtProgramado.Text = tRs.Compute("SUM(Sum_Costo)", "")
        End If
        tRs.Dispose()
        tRs = Nothing
        tProy = Nothing
    End Sub

    Private Sub _Guardar_Actividades()
        Dim tProy As New NorveLor.Procedimientos
        ' _Transaccion is begun serializable on the shared connection _Conexion, handed to the
        ' update, committed only on success, and set to Nothing at the end in both outcomes.
        _Transaccion = _Conexion.BeginTransaction(IsolationLevel.Serializable)
        ' The schedule table goes to _Actualizar_Datos_Detalle together with the modify procedure
        ' and the open transaction.
        tProy._Actualizar_Datos_Detalle(vRs_Actividad_Cronograma, _Conexion, "_Proyectos_Actividades_Modificar", True, _Transaccion)

        If tProy._Exito = Procedimientos.enumExito._Error Then
            MsgBox(tProy._Mensaje_Error, vbExclamation, Me.Text)
        Else
            ' After the commit both lower grids are reloaded from the database, so stored values
            ' and the rebuilt totals replace what was typed.
            _Transaccion.Commit()
            '*** CARGAR CRONOGRAMA DE LA ACTIVIDAD ***
            If IsNothing(Grid_Actividades.CurrentRow) Then
                ' Reload target: the current activity row when there is one, else the first
                ' activity, else -1 ids, the same choice _Configurar makes.
                If vRs_Actividades.Rows.Count = 0 Then
                    _Cargar_Actividad_Cronograma(-1, -1, -1, -1)
                Else
                    _Cargar_Actividad_Cronograma(vRs_Actividades.Rows(0)("Id_Proyecto"), vRs_Actividades.Rows(0)("Id_Objetivo_Especifico"), vRs_Actividades.Rows(0)("Id_Meta"), vRs_Actividades.Rows(0)("Id_Actividad"))
                End If
            Else
                _Cargar_Actividad_Cronograma(Grid_Actividades.CurrentRow.Cells("Id_Proyecto").Value, Grid_Actividades.CurrentRow.Cells("Id_Objetivo_Especifico").Value, Grid_Actividades.CurrentRow.Cells("Id_Meta").Value, Grid_Actividades.CurrentRow.Cells("Id_Actividad").Value)
            End If

            '*** CARGAR PARTIDAS DEL PROYECTO ***
            If IsNothing(Grid_Actividades.CurrentRow) Then
                If vRs_Actividades.Rows.Count = 0 Then
                    _Cargar_Partidas_Cronograma(-1, -1, -1, -1)
                Else
                    _Cargar_Partidas_Cronograma(vRs_Actividades.Rows(0)("Id_Proyecto"), vRs_Actividades.Rows(0)("Id_Objetivo_Especifico"), vRs_Actividades.Rows(0)("Id_Meta"), vRs_Actividades.Rows(0)("Id_Actividad"))
                End If
            Else
                _Cargar_Partidas_Cronograma(Grid_Actividades.CurrentRow.Cells("Id_Proyecto").Value, Grid_Actividades.CurrentRow.Cells("Id_Objetivo_Especifico").Value, Grid_Actividades.CurrentRow.Cells("Id_Meta").Value, Grid_Actividades.CurrentRow.Cells("Id_Actividad").Value)
            End If
        End If
        _Transaccion = Nothing
    End Sub

    ''' <summary>
    ''' Counterpart of _Guardar_Actividades for the budget-line table: same transaction handling and
    ''' the same reload of both lower grids, so the TOTAL row is rebuilt from the stored lines after
    ''' each cost edit.
    ''' </summary>
    Private Sub _Guardar_Partidas()
        Dim tProy As New NorveLor.Procedimientos
        _Transaccion = _Conexion.BeginTransaction(IsolationLevel.Serializable)
        ' The budget-line table is sent with its own modify procedure under the open transaction.
        tProy._Actualizar_Datos_Detalle(vRs_Partidas_Cronograma, _Conexion, "_Proyectos_Partidas_Modificar", True, _Transaccion)

        If tProy._Exito = Procedimientos.enumExito._Error Then
            MsgBox(tProy._Mensaje_Error, vbExclamation, Me.Text)
        Else
            _Transaccion.Commit()
            '*** CARGAR CRONOGRAMA DE LA ACTIVIDAD ***
            If IsNothing(Grid_Actividades.CurrentRow) Then
                If vRs_Actividades.Rows.Count = 0 Then
                    _Cargar_Actividad_Cronograma(-1, -1, -1, -1)
                Else
                    _Cargar_Actividad_Cronograma(vRs_Actividades.Rows(0)("Id_Proyecto"), vRs_Actividades.Rows(0)("Id_Objetivo_Especifico"), vRs_Actividades.Rows(0)("Id_Meta"), vRs_Actividades.Rows(0)("Id_Actividad"))
                End If
            Else
                _Cargar_Actividad_Cronograma(Grid_Actividades.CurrentRow.Cells("Id_Proyecto").Value, Grid_Actividades.CurrentRow.Cells("Id_Objetivo_Especifico").Value, Grid_Actividades.CurrentRow.Cells("Id_Meta").Value, Grid_Actividades.CurrentRow.Cells("Id_Actividad").Value)
            End If

            '*** CARGAR PARTIDAS DEL PROYECTO ***
            If IsNothing(Grid_Actividades.CurrentRow) Then
                If vRs_Actividades.Rows.Count = 0 Then
                    _Cargar_Partidas_Cronograma(-1, -1, -1, -1)
                Else
                    _Cargar_Partidas_Cronograma(vRs_Actividades.Rows(0)("Id_Proyecto"), vRs_Actividades.Rows(0)("Id_Objetivo_Especifico"), vRs_Actividades.Rows(0)("Id_Meta"), vRs_Actividades.Rows(0)("Id_Actividad"))
                End If
            Else
                _Cargar_Partidas_Cronograma(Grid_Actividades.CurrentRow.Cells("Id_Proyecto").Value, Grid_Actividades.CurrentRow.Cells("Id_Objetivo_Especifico").Value, Grid_Actividades.CurrentRow.Cells("Id_Meta").Value, Grid_Actividades.CurrentRow.Cells("Id_Actividad").Value)
            End If
        End If
        _Transaccion = Nothing
    End Sub

    ''' <summary>
    ''' Choosing another objective reloads its goals; _Cargar_Metas empties activities, schedule and
    ''' budget lines, which are refilled when a goal row becomes current and
    ''' Grid_Metas_SelectionChanged runs.
    ''' </summary>
    Private Sub Grid_ObjetivosEspecificos_SelectionChanged(sender As System.Object, e As System.EventArgs) Handles Grid_ObjetivosEspecificos.SelectionChanged
        If Not IsNothing(Grid_ObjetivosEspecificos.CurrentRow) Then _Cargar_Metas(Grid_ObjetivosEspecificos.CurrentRow.Cells("Id_Proyecto").Value, Grid_ObjetivosEspecificos.CurrentRow.Cells("Id_Objetivo_Especifico").Value)
    End Sub

    ''' <summary>
    ''' Choosing a goal reloads its activities, using the hidden id cells of the goal row.
    ''' </summary>
    Private Sub Grid_Metas_SelectionChanged(sender As System.Object, e As System.EventArgs) Handles Grid_Metas.SelectionChanged
        If Not IsNothing(Grid_Metas.CurrentRow) Then _Cargar_Actividades(Grid_Metas.CurrentRow.Cells("Id_Proyecto").Value, Grid_Metas.CurrentRow.Cells("Id_Objetivo_Especifico").Value, Grid_Metas.CurrentRow.Cells("Id_Meta").Value)
    End Sub

    ''' <summary>
    ''' Choosing an activity reloads both its schedule row and its budget lines with the same four
    ''' ids, keeping the two lower grids on one activity.
    ''' </summary>
    Private Sub Grid_Actividades_SelectionChanged(sender As System.Object, e As System.EventArgs) Handles Grid_Actividades.SelectionChanged
        If Not IsNothing(Grid_Actividades.CurrentRow) Then
            _Cargar_Actividad_Cronograma(Grid_Actividades.CurrentRow.Cells("Id_Proyecto").Value, Grid_Actividades.CurrentRow.Cells("Id_Objetivo_Especifico").Value, Grid_Actividades.CurrentRow.Cells("Id_Meta").Value, Grid_Actividades.CurrentRow.Cells("Id_Actividad").Value)
            _Cargar_Partidas_Cronograma(Grid_Actividades.CurrentRow.Cells("Id_Proyecto").Value, Grid_Actividades.CurrentRow.Cells("Id_Objetivo_Especifico").Value, Grid_Actividades.CurrentRow.Cells("Id_Meta").Value, Grid_Actividades.CurrentRow.Cells("Id_Actividad").Value)
        End If
    End Sub

    ''' <summary>
    ''' Handles an edit of one month quantity: sums the twelve month cells of the current row,
    ''' writes the sum to Cantidad, saves and reloads, then warns when the sum exceeds Programada.
    ''' Any exception is shown as a message instead of leaving the grid event.
    ''' </summary>
    Private Sub Grid_Actividad_Crono_CellValueChanged(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Grid_Actividad_Crono.CellValueChanged
        Try
            If Not IsNothing(Grid_Actividad_Crono.CurrentRow) Then
                ' Only column indexes 8 to 19, twelve positions, start the work, so they depend on
                ' the column order of the schedule query. Writing Cantidad raises this event
                ' again; the range test keeps that nested call from saving again as long as
                ' Cantidad lies outside it.
                If e.ColumnIndex >= 8 And e.ColumnIndex <= 19 Then
                    ' Empty months (DBNull) count as zero. Example: Enero 2, Marzo 3 and the rest
                    ' empty give 5.
                    Dim tCant As Integer = 0
                    If Not IsDBNull(Grid_Actividad_Crono.CurrentRow.Cells("Enero").Value) Then tCant += Grid_Actividad_Crono.CurrentRow.Cells("Enero").Value
                    If Not IsDBNull(Grid_Actividad_Crono.CurrentRow.Cells("Febrero").Value) Then tCant += Grid_Actividad_Crono.CurrentRow.Cells("Febrero").Value
                    If Not IsDBNull(Grid_Actividad_Crono.CurrentRow.Cells("Marzo").Value) Then tCant += Grid_Actividad_Crono.CurrentRow.Cells("Marzo").Value
                    If Not IsDBNull(Grid_Actividad_Crono.CurrentRow.Cells("Abril").Value) Then tCant += Grid_Actividad_Crono.CurrentRow.Cells("Abril").Value
                    If Not IsDBNull(Grid_Actividad_Crono.CurrentRow.Cells("Mayo").Value) Then tCant += Grid_Actividad_Crono.CurrentRow.Cells("Mayo").Value
                    If Not IsDBNull(Grid_Actividad_Crono.CurrentRow.Cells("Junio").Value) Then tCant += Grid_Actividad_Crono.CurrentRow.Cells("Junio").Value
                    If Not IsDBNull(Grid_Actividad_Crono.CurrentRow.Cells("Julio").Value) Then tCant += Grid_Actividad_Crono.CurrentRow.Cells("Julio").Value
                    If Not IsDBNull(Grid_Actividad_Crono.CurrentRow.Cells("Agosto").Value) Then tCant += Grid_Actividad_Crono.CurrentRow.Cells("Agosto").Value
                    If Not IsDBNull(Grid_Actividad_Crono.CurrentRow.Cells("Septiembre").Value) Then tCant += Grid_Actividad_Crono.CurrentRow.Cells("Septiembre").Value
                    If Not IsDBNull(Grid_Actividad_Crono.CurrentRow.Cells("Octubre").Value) Then tCant += Grid_Actividad_Crono.CurrentRow.Cells("Octubre").Value
                    If Not IsDBNull(Grid_Actividad_Crono.CurrentRow.Cells("Noviembre").Value) Then tCant += Grid_Actividad_Crono.CurrentRow.Cells("Noviembre").Value
                    If Not IsDBNull(Grid_Actividad_Crono.CurrentRow.Cells("Diciembre").Value) Then tCant += Grid_Actividad_Crono.CurrentRow.Cells("Diciembre").Value
                    Grid_Actividad_Crono.CurrentRow.Cells("Cantidad").Value = tCant

                    '*** GUARDAR EL CRONOGRAMA DE LA ACTIVIDAD ***
                    _Guardar_Actividades()

                    ' The comparison runs after the save and reload, so it reads Programada from
                    ' whatever row is current once the grid has been rebound, and the over-plan
                    ' quantity is already stored when the notice appears.
                    If tCant > Grid_Actividad_Crono.CurrentRow.Cells("Programada").Value Then
                        MsgBox("La cantidad de actividades es mayor a lo programado", MsgBoxStyle.Information, Me.Text)
                    End If
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' When the grid cannot accept a typed value, the cell is set to 0; because this handler
    ''' exists, the grid's default error dialog does not appear.
    ''' </summary>
    Private Sub Grid_Actividad_Crono_DataError(sender As System.Object, e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles Grid_Actividad_Crono.DataError
        Grid_Actividad_Crono.Rows(e.RowIndex).Cells(e.ColumnIndex).Value = 0
    End Sub

    ''' <summary>
    ''' Same flow for budget-line costs: indexes 10 to 21 are the twelve month positions of the
    ''' budget-line table, their sum goes to Costo, and _Guardar_Partidas stores the table and
    ''' rebuilds the TOTAL row. No plan comparison is made here.
    ''' </summary>
    Private Sub Grid_Partidas_Crono_CellValueChanged(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Grid_Partidas_Crono.CellValueChanged
        Try
            If Not IsNothing(Grid_Partidas_Crono.CurrentRow) Then
                If e.ColumnIndex >= 10 And e.ColumnIndex <= 21 Then
                    ' Summed as a Double so cents survive. Example: Enero 1500.5 and Junio 499.5
                    ' with the rest empty give a Costo of 2000.
                    Dim tCosto As Double = 0
                    If Not IsDBNull(Grid_Partidas_Crono.CurrentRow.Cells("Enero").Value) Then tCosto += Grid_Partidas_Crono.CurrentRow.Cells("Enero").Value
                    If Not IsDBNull(Grid_Partidas_Crono.CurrentRow.Cells("Febrero").Value) Then tCosto += Grid_Partidas_Crono.CurrentRow.Cells("Febrero").Value
                    If Not IsDBNull(Grid_Partidas_Crono.CurrentRow.Cells("Marzo").Value) Then tCosto += Grid_Partidas_Crono.CurrentRow.Cells("Marzo").Value
                    If Not IsDBNull(Grid_Partidas_Crono.CurrentRow.Cells("Abril").Value) Then tCosto += Grid_Partidas_Crono.CurrentRow.Cells("Abril").Value
                    If Not IsDBNull(Grid_Partidas_Crono.CurrentRow.Cells("Mayo").Value) Then tCosto += Grid_Partidas_Crono.CurrentRow.Cells("Mayo").Value
                    If Not IsDBNull(Grid_Partidas_Crono.CurrentRow.Cells("Junio").Value) Then tCosto += Grid_Partidas_Crono.CurrentRow.Cells("Junio").Value
                    If Not IsDBNull(Grid_Partidas_Crono.CurrentRow.Cells("Julio").Value) Then tCosto += Grid_Partidas_Crono.CurrentRow.Cells("Julio").Value
                    If Not IsDBNull(Grid_Partidas_Crono.CurrentRow.Cells("Agosto").Value) Then tCosto += Grid_Partidas_Crono.CurrentRow.Cells("Agosto").Value
                    If Not IsDBNull(Grid_Partidas_Crono.CurrentRow.Cells("Septiembre").Value) Then tCosto += Grid_Partidas_Crono.CurrentRow.Cells("Septiembre").Value
                    If Not IsDBNull(Grid_Partidas_Crono.CurrentRow.Cells("Octubre").Value) Then tCosto += Grid_Partidas_Crono.CurrentRow.Cells("Octubre").Value
                    If Not IsDBNull(Grid_Partidas_Crono.CurrentRow.Cells("Noviembre").Value) Then tCosto += Grid_Partidas_Crono.CurrentRow.Cells("Noviembre").Value
                    If Not IsDBNull(Grid_Partidas_Crono.CurrentRow.Cells("Diciembre").Value) Then tCosto += Grid_Partidas_Crono.CurrentRow.Cells("Diciembre").Value
                    Grid_Partidas_Crono.CurrentRow.Cells("Costo").Value = tCosto

                    '*** GUARDAR LAS PARTIDAS DE LA ACTIVIDAD ***
                    _Guardar_Partidas()
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Same rule as the schedule grid: a cost the grid cannot accept becomes 0.
    ''' </summary>
    Private Sub Grid_Partidas_DataError(sender As System.Object, e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles Grid_Partidas_Crono.DataError
        Grid_Partidas_Crono.Rows(e.RowIndex).Cells(e.ColumnIndex).Value = 0
    End Sub

    Private Sub cmdPartidas_Resumen_Click(sender As System.Object, e As System.EventArgs) Handles cmdPartidas_Resumen.Click
        ' The summary opens as a modal dialog for this form's project, months and cost. The label
        ' is copied even though it is hidden on this form.
        Dim frm_Pr As New frmProyectos_Partidas_Resumen
        ' The summary form receives the month range as normalized by _Configurar and the total
        ' read back from txtCosto_Total; the two trailing flags are passed as False.
        frm_Pr._Configurar(vId_Proyecto, vMes_Inicial, vMes_Final, txtCosto_Total._Valor, False, False)
        frm_Pr.lblProyecto.Text = lblProyecto.Text
        frm_Pr.ShowDialog()
        ' ShowDialog returns only once the summary is closed; Close and Dispose then release it.
        frm_Pr.Close()
        frm_Pr.Dispose()
        frm_Pr = Nothing
    End Sub

    Private Sub cmdCerrar_Click(sender As System.Object, e As System.EventArgs) Handles cmdCerrar.Click
        ' Closing a dialog keeps the instance, so this instance and its loaded tables stay alive for
        ' the caller.
        Me.Close()
    End Sub

End Class
