' Shows a project's partidas by month with a totals row, programmed and pending cost figures, and
' the memoria (justification plus detail lines) of the selected partida. _Configurar must run
' first: it stores the project and month range, loads vRs_Partidas_Resumen, builds the totals row
' and styles both grids. Selection changes call _Cargar_Memoria, which creates a missing memoria
' before _Cargar_Memoria_Detalle loads its lines. Edit buttons open dialogs seeded from
' vRs_Memorias or the detail grid and reload after _Ok. Exports write to Excel through Office
' interop under the en-US culture. Prints send data or procedure parameters, plus four VAL_
' settings, to Crystal Reports.
Imports NorveLor
Imports NorveLor.Data_Grid.struc_Estilo_Columna
Imports Microsoft.Office.Interop
Imports CrystalDecisions.CrystalReports.Engine
Imports NorveLor.Procedimientos

Public Class frmProyectos_Partidas_Resumen

    ''' <summary>
    ''' Project whose partidas are shown. It is set by _Configurar and reused by every save, print
    ''' and export that is not keyed from a grid row.
    ''' </summary>
    Private vId_Proyecto As Integer = 0
    ''' <summary>
    ''' Inclusive month range (1–12) of the monthly columns shown. _Configurar resets it to 1–12
    ''' when the end precedes the start. It only decides which month columns are styled; the totals
    ''' row always sums every month.
    ''' </summary>
    Private vMes_Inicial As Integer = 0
    Private vMes_Final As Integer = 0

    ''' <summary>
    ''' Partidas as loaded by _Configurar. The table is bound to Grid_Partidas and handed as it is
    ''' to the summary report, so printing shows the data as of the last _Configurar call, not a
    ''' fresh query.
    ''' </summary>
    Private vRs_Partidas_Resumen As New DataTable
    Private vRs_Partidas_Memorias As New DataTable
    ''' <summary>
    ''' Memoria record of the selected partida, refilled by _Cargar_Memoria. The modify, delete and
    ''' print handlers read its row 0, so they rely on it having been loaded for the current
    ''' selection.
    ''' </summary>
    Private vRs_Memorias As New DataTable
    ''' <summary>
    ''' Detail lines bound to Grid_Detalle. The table is cleared at the start of each
    ''' _Cargar_Memoria, so an empty or failed reload leaves the grid empty rather than showing the
    ''' previous partida's lines.
    ''' </summary>
    Private vRs_Memorias_Detalle As New DataTable

    ''' <summary>
    ''' Seeded from the caller in _Configurar and kept in step with chkCodigo_Presupuestal by its
    ''' Click handler, so the caller can read the result after the dialog closes.
    ''' </summary>
    Friend _Validacion_CodigoPresupuestal As Boolean

    ''' <summary>
    ''' Entry point that must run before the form is used. It sets the project and month range,
    ''' applies the validation state to the controls, loads the partidas, and fills both grids and
    ''' the cost boxes. _Costo_Total is the full cost shown in txtCosto_Total. _Validado_100 locks
    ''' the justification and detail edits. When the query fails, only a message is shown: both
    ''' grids stay unbound and the cost boxes keep their previous text.
    ''' </summary>
    Public Sub _Configurar(ByVal _Id_Proyecto As Integer, ByVal _Mes_Inicial As Integer, ByVal _MesFinal As Integer,
                           ByVal _Costo_Total As Double, ByVal _Validado_100 As Boolean, ByVal _Validacion_Codigo_Presupuestal As Boolean)

        ' Values are stored as given; only the reversed-range case below is normalised.
        vId_Proyecto = _Id_Proyecto
        vMes_Inicial = _Mes_Inicial
        vMes_Final = _MesFinal
        ' An end month before the start month shows every month.
        If vMes_Final < vMes_Inicial Then
            vMes_Inicial = 1
            vMes_Final = 12
        End If

        _Validacion_CodigoPresupuestal = _Validacion_Codigo_Presupuestal

        '#### VALIDAR LA CARGA DEL PROYECTO  #################################################################################
        If _Validado_100 Then
            ' A fully validated project hides the buttons that edit the justification and the
            ' detail lines; the memoria add, modify and delete buttons are not touched here. This
            ' is the only place in the form that enables the budget-code checkbox, and only for
            ' ADMINISTRADOR and CONTROL_PRESUPUESTAL users. Its Click handler does nothing while
            ' the box is disabled.
            cmdJustificacion_Modificar.Visible = False
            cmdMemoria_Detalle_Agregar.Visible = False
            cmdMemoria_Detalle_Modificar.Visible = False
            cmdMemoria_Detalle_Eliminar.Visible = False
            Select Case _Usuario.Tipo_Usuario
                Case "ADMINISTRADOR", "CONTROL_PRESUPUESTAL"
                    chkCodigo_Presupuestal.Enabled = True
            End Select
        End If

        '#### VALIDACION DEL CODIGO PRESUPUESTAL  ###########################################################################
        If _Validacion_CodigoPresupuestal Then
            ' Text and colour mirror the flag: blue VALIDADO when true, red POR VALIDAR when
            ' false. The Click handler repeats the same mapping after a successful save.
            chkCodigo_Presupuestal.Text = "VALIDADO"
            chkCodigo_Presupuestal.ForeColor = Color.Blue
            chkCodigo_Presupuestal.Checked = True
        Else
            chkCodigo_Presupuestal.Text = "POR VALIDAR"
            chkCodigo_Presupuestal.ForeColor = Color.Red
            chkCodigo_Presupuestal.Checked = False
        End If

        '#### CONSULTAR LAS PARTIDAS  ########################################################################################
        Dim Rs As New DataTable
        ' One Procedimientos instance serves the query. Its _Exito and _Mensaje_Error report the
        ' outcome of the last call instead of raising an exception, so each step below is guarded
        ' by that check.
        Dim Obj As New Procedimientos

        Obj._Obtener_Datos(vRs_Partidas_Resumen, _Conexion, "_ProyectosPartidas_Resumen_xIdProyecto", "@Id_Proyecto", vId_Proyecto, True, Nothing)
        If Obj._Exito = enum_Error.Sin_Error Then
            Grid_Partidas.DataSource = vRs_Partidas_Resumen

            ' Clone copies only the schema, giving an empty table with the same columns. This lets
            ' the single totals row line up with Grid_Partidas column for column.
            Rs = vRs_Partidas_Resumen.Clone

            Dim Row As DataRow = Rs.NewRow()

            Row("Partida") = "TOTAL POR MES"
            ' Each Compute sums one month over every loaded row, since the empty filter selects
            ' all rows. Over zero rows it returns DBNull, which the cell stores as null. Example:
            ' partidas with Sum_Enero of 1,000 and 2,500 give 3,500 in the totals row.
            Row("Sum_Enero") = vRs_Partidas_Resumen.Compute("Sum(Sum_Enero)", "")
            Row("Sum_Febrero") = vRs_Partidas_Resumen.Compute("Sum(Sum_Febrero)", "")
            Row("Sum_Marzo") = vRs_Partidas_Resumen.Compute("Sum(Sum_Marzo)", "")
            Row("Sum_Abril") = vRs_Partidas_Resumen.Compute("Sum(Sum_Abril)", "")
            Row("Sum_Mayo") = vRs_Partidas_Resumen.Compute("Sum(Sum_Mayo)", "")
            Row("Sum_Junio") = vRs_Partidas_Resumen.Compute("Sum(Sum_Junio)", "")
            Row("Sum_Julio") = vRs_Partidas_Resumen.Compute("Sum(Sum_Julio)", "")
            Row("Sum_Agosto") = vRs_Partidas_Resumen.Compute("Sum(Sum_Agosto)", "")
            Row("Sum_Septiembre") = vRs_Partidas_Resumen.Compute("Sum(Sum_Septiembre)", "")
            Row("Sum_Octubre") = vRs_Partidas_Resumen.Compute("Sum(Sum_Octubre)", "")
            Row("Sum_Noviembre") = vRs_Partidas_Resumen.Compute("Sum(Sum_Noviembre)", "")
            Row("Sum_Diciembre") = vRs_Partidas_Resumen.Compute("Sum(Sum_Diciembre)", "")
            Row("Sum_Costo") = vRs_Partidas_Resumen.Compute("Sum(Sum_Costo)", "")

            Rs.Rows.Add(Row)
            ' AcceptChanges marks the added row as unchanged, so the totals table carries no
            ' pending edits.
            Rs.AcceptChanges()

            Row = Nothing

            Grid_Sumas.DataSource = Rs

            Dim Obj_Data As New Data_Grid

            ' The upper bound equals the number of months shown plus 3. That gives room for the 3
            ' fixed columns, one column per month and Programado, with no spare slot. Example:
            ' months 3–5 give bound 6, with indices 0–2 fixed, 3–5 for Marzo–Mayo and 6 for
            ' Programado. For 1–12 the bound is 15.
            Dim Columnas(Me.vMes_Final - Me.vMes_Inicial + 4) As Data_Grid.struc_Estilo_Columna
            ' Next free slot after the three fixed columns. Each included month takes one slot, so
            ' Programado lands in the last one.
            Dim Col_Actual As Integer = 3

            Columnas(0).Agregar_Columna("Id_Proyecto", "", True, DataGridViewAutoSizeColumnMode.None, 0, "", DataGridViewContentAlignment.MiddleLeft)
            Columnas(1).Agregar_Columna("Num_Partida", "Num", True, DataGridViewAutoSizeColumnMode.None, 40, "", DataGridViewContentAlignment.MiddleCenter)
            Columnas(2).Agregar_Columna("Partida", "Partida", True, DataGridViewAutoSizeColumnMode.Fill, 0, "", DataGridViewContentAlignment.MiddleLeft)

            ' A month is included when it lies within vMes_Inicial..vMes_Final, both ends
            ' inclusive. The format ###,###,##0.#0 groups thousands and shows two decimals, so
            ' 1234.5 becomes 1,234.50 and 0 becomes 0.00.
            If 1 >= Me.vMes_Inicial And 1 <= Me.vMes_Final Then
                Columnas(Col_Actual).Agregar_Columna("Sum_Enero", "Enero", True, DataGridViewAutoSizeColumnMode.None, 80, "###,###,##0.#0", DataGridViewContentAlignment.MiddleRight)
                Col_Actual += 1
            End If
            If 2 >= Me.vMes_Inicial And 2 <= Me.vMes_Final Then
                Columnas(Col_Actual).Agregar_Columna("Sum_Febrero", "Febrero", True, DataGridViewAutoSizeColumnMode.None, 80, "###,###,##0.#0", DataGridViewContentAlignment.MiddleRight)
                Col_Actual += 1
            End If
            If 3 >= Me.vMes_Inicial And 3 <= Me.vMes_Final Then
                Columnas(Col_Actual).Agregar_Columna("Sum_Marzo", "Marzo", True, DataGridViewAutoSizeColumnMode.None, 80, "###,###,##0.#0", DataGridViewContentAlignment.MiddleRight)
                Col_Actual += 1
            End If
            If 4 >= Me.vMes_Inicial And 4 <= Me.vMes_Final Then
                Columnas(Col_Actual).Agregar_Columna("Sum_Abril", "Abril", True, DataGridViewAutoSizeColumnMode.None, 80, "###,###,##0.#0", DataGridViewContentAlignment.MiddleRight)
                Col_Actual += 1
            End If
            If 5 >= Me.vMes_Inicial And 5 <= Me.vMes_Final Then
                Columnas(Col_Actual).Agregar_Columna("Sum_Mayo", "Mayo", True, DataGridViewAutoSizeColumnMode.None, 80, "###,###,##0.#0", DataGridViewContentAlignment.MiddleRight)
                Col_Actual += 1
            End If
            If 6 >= Me.vMes_Inicial And 6 <= Me.vMes_Final Then
                Columnas(Col_Actual).Agregar_Columna("Sum_Junio", "Junio", True, DataGridViewAutoSizeColumnMode.None, 80, "###,###,##0.#0", DataGridViewContentAlignment.MiddleRight)
                Col_Actual += 1
            End If
            If 7 >= Me.vMes_Inicial And 7 <= Me.vMes_Final Then
                Columnas(Col_Actual).Agregar_Columna("Sum_Julio", "Julio", True, DataGridViewAutoSizeColumnMode.None, 80, "###,###,##0.#0", DataGridViewContentAlignment.MiddleRight)
                Col_Actual += 1
            End If
            If 8 >= Me.vMes_Inicial And 8 <= Me.vMes_Final Then
                Columnas(Col_Actual).Agregar_Columna("Sum_Agosto", "Agosto", True, DataGridViewAutoSizeColumnMode.None, 80, "###,###,##0.#0", DataGridViewContentAlignment.MiddleRight)
                Col_Actual += 1
            End If
            If 9 >= Me.vMes_Inicial And 9 <= Me.vMes_Final Then
                Columnas(Col_Actual).Agregar_Columna("Sum_Septiembre", "Septiembre", True, DataGridViewAutoSizeColumnMode.None, 80, "###,###,##0.#0", DataGridViewContentAlignment.MiddleRight)
                Col_Actual += 1
            End If
            If 10 >= Me.vMes_Inicial And 10 <= Me.vMes_Final Then
                Columnas(Col_Actual).Agregar_Columna("Sum_Octubre", "Octubre", True, DataGridViewAutoSizeColumnMode.None, 80, "###,###,##0.#0", DataGridViewContentAlignment.MiddleRight)
                Col_Actual += 1
            End If
            If 11 >= Me.vMes_Inicial And 11 <= Me.vMes_Final Then
                Columnas(Col_Actual).Agregar_Columna("Sum_Noviembre", "Noviembre", True, DataGridViewAutoSizeColumnMode.None, 80, "###,###,##0.#0", DataGridViewContentAlignment.MiddleRight)
                Col_Actual += 1
            End If
            If 12 >= Me.vMes_Inicial And 12 <= Me.vMes_Final Then
                Columnas(Col_Actual).Agregar_Columna("Sum_Diciembre", "Diciembre", True, DataGridViewAutoSizeColumnMode.None, 80, "###,###,##0.#0", DataGridViewContentAlignment.MiddleRight)
                Col_Actual += 1
            End If

            ' Col_Actual now equals the array's upper bound, so Programado fills the final slot.
            Columnas(Col_Actual).Agregar_Columna("Sum_Costo", "Programado", True, DataGridViewAutoSizeColumnMode.None, 80, "###,###,##0.#0", DataGridViewContentAlignment.MiddleRight)

            ' The same style array is applied to both grids, so the totals row shows the same
            ' columns, widths and formats as the partidas above it.
            Obj_Data._Aplicar_Estilo(Grid_Partidas, Columnas)
            Obj_Data._Aplicar_Estilo(Grid_Sumas, Columnas)

            Columnas = Nothing
            Obj_Data = Nothing

            ' The first column of each grid is hidden. The handlers still read Id_Proyecto and
            ' Id_Partida from Grid_Partidas cells by name, so those columns must stay bound.
            Grid_Partidas.Columns(0).Visible = False
            Grid_Sumas.Columns(0).Visible = False


            '##### CARGAR LOS TOTALES DE LA PARTIDA ############################################################################
            txtCosto_Total.Text = _Costo_Total

            ' Rs always holds the one totals row here, so the test that matters is a null
            ' Sum_Costo, which happens when no partidas were loaded. Por programar is the full
            ' cost minus what is programmed. With a cost of 100,000 and 85,000 programmed it shows
            ' 15,000; with no partidas it shows the whole 100,000.
            If Rs.Rows.Count = 0 Or Rs.Rows(0).IsNull("Sum_Costo") Then
                txtProgramado.Text = 0
                txtPor_Programar.Text = txtCosto_Total._Valor - txtProgramado._Valor
            Else
                txtProgramado.Text = Rs.Rows(0)("Sum_Costo")
                txtPor_Programar.Text = txtCosto_Total._Valor - txtProgramado._Valor
            End If

        Else
            MsgBox(Obj._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
        End If

        Rs.Dispose()
        Rs = Nothing

    End Sub

    ''' <summary>
    ''' Loads the memoria of the partida selected in Grid_Partidas, using the Id_Proyecto and
    ''' Id_Partida cells of the current row. When no memoria exists yet, it creates one with an
    ''' empty justification, stamped with the current user, and calls itself to read it back. This
    ''' lets the rest of the form expect vRs_Memorias to hold a row for the selected partida. Once a
    ''' row is found, it shows the justification and loads the detail lines.
    ''' </summary>
    Private Sub _Cargar_Memoria()

        '##### CARGAR LA MEMORIA DE CALCULO #################################################################################
        lblJustificacion.Text = ""
        ' Both displays are reset first. With no selection, or after a query error, nothing from
        ' the previously selected partida stays visible.
        vRs_Memorias_Detalle.Clear()

        If Not IsNothing(Grid_Partidas.CurrentRow) Then

            Dim Parametros() As strucParametros
            Dim Obj As New Procedimientos

            ' New strucParametros(1) {} creates two slots, indices 0 and 1, one for each procedure
            ' parameter.
            Parametros = New strucParametros(1) {}

            Parametros(0).Agregar_Parametros("@Id_Proyecto", Grid_Partidas.CurrentRow.Cells("Id_Proyecto").Value)
            Parametros(1).Agregar_Parametros("@Id_Partida", Grid_Partidas.CurrentRow.Cells("Id_Partida").Value)

            Obj._Obtener_Datos(vRs_Memorias, _Conexion, "_Proyectos_Memorias_Buscar", Parametros, True, Nothing)
            If Obj._Exito = enum_Error.Sin_Error Then

                If vRs_Memorias.Rows.Count = 0 Then

                    ' The save takes four parameters. The project id comes from vId_Proyecto here,
                    ' while the search above read it from the grid row.
                    Parametros = New strucParametros(3) {}

                    Parametros(0).Agregar_Parametros("@Id_Proyecto", vId_Proyecto)
                    Parametros(1).Agregar_Parametros("@Id_Partida", Grid_Partidas.CurrentRow.Cells("Id_Partida").Value)
                    Parametros(2).Agregar_Parametros("@Justificacion", "")
                    Parametros(3).Agregar_Parametros("@Modifico", _Usuario.Id_Usuario)

                    Obj._Actualizar_Datos(_Conexion, "_Proyectos_Memorias_Guardar", Parametros, True, Nothing)
                    If Obj._Exito = enum_Error.Sin_Error Then

                        ' The recursive call repeats the search, so the justification and detail
                        ' come from the stored record rather than from local values.
                        _Cargar_Memoria()

                    Else
                        MsgBox("Error al crear la memoria" & vbNewLine & Obj._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
                    End If

                Else

                    ' Only row 0 is used, matching the single memoria per project and partida that
                    ' the create branch produces.
                    lblJustificacion.Text = vRs_Memorias.Rows(0)("Justificacion")

                    _Cargar_Memoria_Detalle()

                End If
            Else
                MsgBox(Obj._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
            End If

            Parametros = Nothing
            Obj = Nothing
        End If

    End Sub

    ''' <summary>
    ''' Loads the detail lines of the selected partida into vRs_Memorias_Detalle, binds them to
    ''' Grid_Detalle and sets the column layout and button states. It is called by _Cargar_Memoria,
    ''' and also directly after a detail dialog saves, because a detail change does not alter the
    ''' justification.
    ''' </summary>
    Private Sub _Cargar_Memoria_Detalle()

        If Not IsNothing(Grid_Partidas.CurrentRow) Then

            Dim Parametros() As strucParametros
            Dim Obj As New Procedimientos

            Parametros = New strucParametros(1) {}

            Parametros(0).Agregar_Parametros("@Id_Proyecto", Grid_Partidas.CurrentRow.Cells("Id_Proyecto").Value)
            Parametros(1).Agregar_Parametros("@Id_Partida", Grid_Partidas.CurrentRow.Cells("Id_Partida").Value)

            Obj._Obtener_Datos(vRs_Memorias_Detalle, _Conexion, "_Proyectos_Memorias_Detalle_Buscar", Parametros, True, Nothing)
            If Obj._Exito = enum_Error.Sin_Error Then

                Grid_Detalle.DataSource = vRs_Memorias_Detalle
                Grid_Detalle.ReadOnly = True

                ' Columns are styled by position, so these lines depend on the column order
                ' returned by _Proyectos_Memorias_Detalle_Buscar. Columns 0–2 and 11 are hidden,
                ' 10 fills the remaining width, and 6–9 are right-aligned with the "c" format, the
                ' current culture's currency. Reordering the procedure's columns would misplace
                ' these styles.
                Grid_Detalle.Columns(0).Visible = False
                Grid_Detalle.Columns(1).Visible = False
                Grid_Detalle.Columns(2).Visible = False
                Grid_Detalle.Columns(11).Visible = False
                Grid_Detalle.Columns(3).AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
                Grid_Detalle.Columns(4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                Grid_Detalle.Columns(5).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                Grid_Detalle.Columns(6).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                Grid_Detalle.Columns(7).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                Grid_Detalle.Columns(8).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                Grid_Detalle.Columns(9).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                Grid_Detalle.Columns(10).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                Grid_Detalle.Columns(6).DefaultCellStyle.Format = "c"
                Grid_Detalle.Columns(7).DefaultCellStyle.Format = "c"
                Grid_Detalle.Columns(8).DefaultCellStyle.Format = "c"
                Grid_Detalle.Columns(9).DefaultCellStyle.Format = "c"
                Grid_Detalle.Columns(9).HeaderText = "Costo Total"

                '### HABILITAR LOS BOTONES DEL DETALLE DE LA MEMORIA DE CALCULO ################################################
                If vRs_Memorias_Detalle.Rows.Count = 0 Then
                    cmdMemoria_Detalle_Agregar.Enabled = True
                    cmdMemoria_Detalle_Modificar.Enabled = False
                    cmdMemoria_Detalle_Eliminar.Enabled = False
                Else
                    cmdMemoria_Detalle_Agregar.Enabled = True
                    cmdMemoria_Detalle_Modificar.Enabled = True
                    cmdMemoria_Detalle_Eliminar.Enabled = True
                End If

            Else
                MsgBox(Obj._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
            End If

            Parametros = Nothing
        End If

    End Sub

    ''' <summary>
    ''' Exports the rows and visible columns of Grid_Partidas to a new Excel workbook. The project
    ''' name goes in row 1, headers in row 3 and data from row 4, followed by the month totals and a
    ''' record count. A progress form is shown throughout, and DoEvents lets it repaint between
    ''' rows. With no rows, no workbook is created. On success Excel is left open and visible for
    ''' the user.
    ''' </summary>
    Private Sub cmdResumen_Exportar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdResumen_Exportar.Click

        Dim Frm As New frmMensajes
        Dim Fila As Integer
        Dim Columna As Integer
        Dim Cultura As Globalization.CultureInfo

        Frm.Text = "Resumen de partidas"
        Frm.Show()
        Application.DoEvents()

        If Grid_Partidas.Rows.Count > 0 Then '# ====================================================================================

            Dim Excel_App As Excel.Application = Nothing

            Try

                Dim Total_Rows As Integer
                Dim Total_Cols As Integer

                ' ApplicationClass starts Excel through COM interop. The instance stays hidden
                ' until all cells are written.
                Excel_App = New Microsoft.Office.Interop.Excel.ApplicationClass
                ' Total_Cols counts hidden columns too; the loops below skip them by testing
                ' Visible.
                Total_Rows = Grid_Partidas.Rows.Count
                Total_Cols = Grid_Partidas.Columns.Count

                '#### CAMBIAR EL FORMATO DE FECHA DE AMERICANO A INGLES ####################################
                Cultura = System.Threading.Thread.CurrentThread.CurrentCulture
                ' The previous culture is saved first, so both the success path and the catch can
                ' restore it by name.
                System.Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-US")

                '#### CREAR EL ARCHIVO DE EXCEL #############################################################
                Dim xLibro As Excel.Workbook = Excel_App.Workbooks.Add
                xLibro.Windows(1).Caption = lblProyecto.Text
                Dim xHoja As Excel.Worksheet = xLibro.Worksheets(1)
                xHoja.Activate()

                '#### ESTABLECER EL ENCABEZADO DEL REPORTE ##################################################
                Frm.lblMensaje.Text = "Configurando el Resumen de partidas"
                Application.DoEvents()

                xHoja.Cells(1, 1) = "Proyecto.-"
                xHoja.Cells(1, 2) = lblProyecto.Text

                Dim Col_Actual As Integer = 0

                ' Only visible columns get a header, and Col_Actual advances only for them, so
                ' hidden grid columns leave no gaps in the sheet. The data and totals rows use the
                ' same counting, so their values sit under these headers.
                For Columna = 0 To Total_Cols - 1
                    If Grid_Partidas.Columns(Columna).Visible Then
                        Col_Actual += 1
                        xHoja.Cells(3, Col_Actual) = Grid_Partidas.Columns(Columna).HeaderText
                    End If
                Next Columna

                '#### ESTABLECER LAS COLUMNAS DEL  REPORTE ##################################################
                Dim ElementosArray As New ArrayList

                For Fila = 0 To Total_Rows - 1

                    Frm.lblMensaje.Text = "Exportando... " & Fila + 1 & " de " & Total_Rows
                    Application.DoEvents()
                    ' ElementosArray holds one row's values in sheet-column order and is rebuilt
                    ' for each grid row.
                    ElementosArray.Clear()

                    Col_Actual = 0
                    For Columna = 0 To Total_Cols - 1
                        If Grid_Partidas.Columns(Columna).Visible Then
                            Col_Actual += 1
                            Try
                                ' Numeric-looking text gets a leading apostrophe so Excel keeps it
                                ' as text. Byte-array cells are written as the word Foto instead
                                ' of their content. Every other type is passed through unchanged.
                                Select Case Grid_Partidas.Columns(Columna).CellType.ToString
                                    Case "String"
                                        If IsNumeric(Grid_Partidas.Rows(Fila).Cells(Columna).Value) Then
                                            ElementosArray.Add("'" & Grid_Partidas.Rows(Fila).Cells(Columna).Value.ToString)
                                        Else
                                            ElementosArray.Add(Grid_Partidas.Rows(Fila).Cells(Columna).Value.ToString)
                                        End If
                                    Case "Byte[]"
                                        ElementosArray.Add("Foto")
                                    Case Else
                                        ElementosArray.Add(Grid_Partidas.Rows(Fila).Cells(Columna).Value)
                                End Select
                            Catch ex As Exception
                                ' A cell that throws, such as a Nothing value reaching ToString,
                                ' still adds an empty entry. That keeps every later value under
                                ' its own header.
                                ElementosArray.Add("")
                            End Try

                        End If
                    Next Columna

                    ' Blank entries are appended up to the sheet's column count, so the whole-row
                    ' assignment below has a value for the cells to the right of the data.
                    For Columna = Total_Cols To xHoja.Columns.Count
                        ElementosArray.Add("")
                    Next Columna

                    ' Assigning the array to a whole row writes all of its values in one call.
                    ' Grid row 0 goes to sheet row 4, just under the headers in row 3.
                    xHoja.Rows(Fila + 4) = ElementosArray.ToArray
                Next Fila

                ElementosArray = Nothing

                ' After the loop, Fila equals Total_Rows, so Fila + 4 is the first row below the
                ' data. Each total goes under the sheet column of its visible grid column.
                If Grid_Sumas.Rows.Count > 0 Then
                    Col_Actual = 0
                    For Columna = 0 To Total_Cols - 1
                        If Grid_Partidas.Columns(Columna).Visible Then
                            Col_Actual += 1
                            ' Only Sum_ columns get a total. The value is looked up in Grid_Sumas
                            ' by the same column name, so both grids must share those names.
                            If Grid_Partidas.Columns(Columna).Name.StartsWith("Sum_") Then
                                xHoja.Cells(Fila + 4, Col_Actual) = Grid_Sumas.Rows(0).Cells(Grid_Partidas.Columns(Columna).Name).Value
                            End If
                        End If
                    Next Columna
                End If

                ' The count goes one row below the totals. With 10 partidas, the data fills rows
                ' 4–13, the totals go in row 14 and this line in row 15.
                xHoja.Cells(Fila + 5, 1) = "Num. de registros: " & Grid_Partidas.Rows.Count

                ' The simple autoformat covers row 1 through the last data row (Fila + 3), so the
                ' totals and count rows below it stay unformatted. The width uses Total_Cols,
                ' which includes hidden grid columns.
                xHoja.Range(xHoja.Cells(1, 1), xHoja.Cells(Fila + 3, Total_Cols)).AutoFormat(Excel.XlRangeAutoFormat.xlRangeAutoFormatSimple)

                xHoja = Nothing
                xLibro = Nothing

                ' Visible is set last, and the catch tests it to tell whether Excel has already
                ' been handed to the user.
                Excel_App.Visible = True

                '#### REESTABLECER LA CULTURA ###############################################################
                System.Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo(Cultura.Name)

                Cultura = Nothing

            Catch ex As Exception

                ' Excel is quit only while it is still hidden, because the user has no window
                ' through which to close it. Once it is visible, it is left to the user.
                If Not IsNothing(Excel_App) AndAlso Not Excel_App.Visible Then
                    Excel_App.Quit()
                End If
                If Not IsNothing(Cultura) Then
                    System.Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo(Cultura.Name)
                End If

                MsgBox(ex.Message & vbNewLine & vbNewLine & "Contacte con el Administrador del programa", MsgBoxStyle.Critical)

            End Try

        End If '# ============================================================================================================

        Frm.Close()
        Frm.Dispose()
        Frm = Nothing

    End Sub

    ''' <summary>
    ''' Prints the partidas summary as a Crystal Reports preview from the already loaded
    ''' vRs_Partidas_Resumen. The four VAL_ configuration values are passed as report parameters.
    ''' The progress form covers only the configuration query and is closed before the preview
    ''' opens.
    ''' </summary>
    Private Sub cmdResumen_Imprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdResumen_Imprimir.Click

        Dim Frm As New frmMensajes

        Frm.Show()
        Application.DoEvents()

        '# Consultar los datos de la configuraciones de validación ################################################################
        Dim Param_Configuraciones() As strucParametros
        Dim Rs_Configuraciones As New DataTable
        Dim Obj As New Procedimientos
        Dim Fila As Integer
        Dim Config As Object

        Param_Configuraciones = New strucParametros(3) {}

        ' The query is plain SQL text with no parameter array, and every Configurar key that
        ' starts with VAL_ is returned. The False flag differs from the True passed with the
        ' stored-procedure names elsewhere in the file.
        Obj._Obtener_Datos(Rs_Configuraciones, _Conexion, "SELECT * FROM Configuraciones WHERE Configurar LIKE 'VAL_%'", CType(Nothing, strucParametros()), False, Nothing)
        If Obj._Exito = enum_Error.Sin_Error Then

            ' VAL_TECNICA_PUESTO and VAL_TECNICA_NOMBRE fill slots 0 and 1, and VAL_PRESUP_PUESTO
            ' and VAL_PRESUP_NOMBRE fill slots 2 and 3. Any other VAL_ key is ignored. A missing
            ' key leaves its slot unset, and a repeated key overwrites the same slot with the
            ' later row's value.
            For Fila = 0 To Rs_Configuraciones.Rows.Count - 1
                Config = Rs_Configuraciones.Rows(Fila)("Configurar")
                If Config = "VAL_TECNICA_PUESTO" Then
                    ' These report parameter names carry no @ prefix, unlike the stored-procedure
                    ' parameters.
                    Param_Configuraciones(0).Agregar_Parametros("Val_Tecnica_Puesto", Rs_Configuraciones.Rows(Fila)("Valor"))
                ElseIf Config = "VAL_TECNICA_NOMBRE" Then
                    Param_Configuraciones(1).Agregar_Parametros("Val_Tecnica_Nombre", Rs_Configuraciones.Rows(Fila)("Valor"))
                ElseIf Config = "VAL_PRESUP_PUESTO" Then
                    Param_Configuraciones(2).Agregar_Parametros("Val_Presupuestal_Puesto", Rs_Configuraciones.Rows(Fila)("Valor"))
                ElseIf Config = "VAL_PRESUP_NOMBRE" Then
                    Param_Configuraciones(3).Agregar_Parametros("Val_Presupuestal_Nombre", Rs_Configuraciones.Rows(Fila)("Valor"))
                End If
            Next

            ' Closing the progress form here keeps it from sitting over the preview. Setting Frm
            ' to Nothing makes the cleanup at the end skip it.
            Frm.Close()
            Frm.Dispose()
            Frm = Nothing

            '# Imprimir el reporte ################################################################################################
            Dim Parametros() As strucParametros =
                New strucParametros(0) {}

            Parametros(0).Agregar_Parametros("@Id_Proyecto", vId_Proyecto)

            __Generar_Reporte(New rptProyectosPartidas_Resumen, vRs_Partidas_Resumen, "Resumen de partidas", " ", Data_Table.enumImprimir.Vista_Preliminar, Nothing, Param_Configuraciones, Nothing, Nothing, Nothing)

            Parametros = Nothing

        Else
            MsgBox(Obj._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
        End If

        Rs_Configuraciones.Dispose()
        Rs_Configuraciones = Nothing
        Obj = Nothing
        Param_Configuraciones = Nothing

        ' Frm is still set here only when the configuration query failed.
        If Not IsNothing(Frm) Then
            Frm.Close()
            Frm.Dispose()
            Frm = Nothing
        End If

    End Sub

    ''' <summary>
    ''' Exports the per-code summary, queried fresh from _ProyectosPartidas_Codigos_xIdProyecto, to
    ''' a new Excel sheet. Project header data from the first result row goes in rows 1–5, column
    ''' headers in row 7 and one row per code from row 8, followed by per-month totals and a record
    ''' count. Only table columns 2, 4 and 5–17 are written, in that order, as sheet columns 1–15.
    ''' </summary>
    Private Sub cmdCodigos_Exportar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCodigos_Exportar.Click

        Dim Frm As New frmMensajes
        Dim Fila As Integer
        Dim Columna As Integer
        Dim Cultura As Globalization.CultureInfo
        Dim Rs_Codigos_Resumen As New DataTable
        Dim Obj As New Procedimientos

        Frm.Text = "Resumen por códigos programáticos"
        Frm.Show()
        Application.DoEvents()

        '# Consultar el resumen por códigos presupuestales ########################################################################
        Obj._Obtener_Datos(Rs_Codigos_Resumen, _Conexion, "_ProyectosPartidas_Codigos_xIdProyecto", "@Id_Proyecto", vId_Proyecto, True, Nothing)
        If Obj._Exito = enum_Error.Sin_Error Then

            If Rs_Codigos_Resumen.Rows.Count > 0 Then '# ===================================================================================

                Try

                    Dim Excel_App As Excel.Application
                    Dim Total_Rows As Integer
                    Dim Total_Cols As Integer

                    Excel_App = New Microsoft.Office.Interop.Excel.ApplicationClass
                    Total_Rows = Rs_Codigos_Resumen.Rows.Count
                    Total_Cols = Rs_Codigos_Resumen.Columns.Count

                    '#### CAMBIAR EL FORMATO DE FECHA DE AMERICANO A INGLES ####################################
                    Cultura = System.Threading.Thread.CurrentThread.CurrentCulture
                    System.Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-US")

                    '#### CREAR EL ARCHIVO DE EXCEL #############################################################
                    Dim xLibro As Excel.Workbook = Excel_App.Workbooks.Add
                    xLibro.Windows(1).Caption = lblProyecto.Text
                    Dim xHoja As Excel.Worksheet = xLibro.Worksheets(1)
                    xHoja.Activate()

                    '#### ESTABLECER EL ENCABEZADO DEL REPORTE ##################################################
                    Frm.lblMensaje.Text = "Configurando el Resumen de partidas"
                    Application.DoEvents()

                    xHoja.Cells(1, 1) = "Num. Proyecto.-"
                    ' Header values come from row 0 alone, so every row is expected to carry the
                    ' same project data. The Rows.Count check above guarantees that row 0 exists.
                    xHoja.Cells(1, 2) = Rs_Codigos_Resumen.Rows(0)("Num_Proyecto")
                    xHoja.Cells(2, 1) = "Proyecto.-"
                    xHoja.Cells(2, 2) = Rs_Codigos_Resumen.Rows(0)("Proyecto")
                    xHoja.Cells(3, 1) = "Dependencia.-"
                    xHoja.Cells(3, 2) = Rs_Codigos_Resumen.Rows(0)("Dependencia")
                    xHoja.Cells(4, 1) = "Subdependencia"
                    xHoja.Cells(4, 2) = Rs_Codigos_Resumen.Rows(0)("Subdependencia")
                    xHoja.Cells(5, 1) = "Estatus"
                    xHoja.Cells(5, 2) = Rs_Codigos_Resumen.Rows(0)("Estatus")

                    xHoja.Cells(1, 4) = "Fecha inicial.- "
                    xHoja.Cells(1, 5) = Rs_Codigos_Resumen.Rows(0)("Fecha_Inicial")
                    xHoja.Cells(2, 4) = "Fecha final.- "
                    xHoja.Cells(2, 5) = Rs_Codigos_Resumen.Rows(0)("Fecha_Final")
                    xHoja.Cells(3, 4) = "Costo"
                    xHoja.Cells(3, 5) = Rs_Codigos_Resumen.Rows(0)("Costo")

                    Dim Col_Actual As Integer = 0

                    ' Columns are picked by position, so the labels depend on the procedure's
                    ' column order. Index 2 becomes Código presupuestal, 4 the description, 5–16
                    ' the months and 17 the total. Indices 0, 1, 3 and any beyond 17 are skipped.
                    For Columna = 0 To Total_Cols - 1
                        Select Case Columna
                            Case 2
                                Col_Actual += 1
                                xHoja.Cells(7, Col_Actual) = "Código presupuestal"
                            Case 4
                                Col_Actual += 1
                                xHoja.Cells(7, Col_Actual) = "Descripción de la partida"
                            Case 5
                                Col_Actual += 1
                                xHoja.Cells(7, Col_Actual) = "Enero"
                            Case 6
                                Col_Actual += 1
                                xHoja.Cells(7, Col_Actual) = "Febrero"
                            Case 7
                                Col_Actual += 1
                                xHoja.Cells(7, Col_Actual) = "Marzo"
                            Case 8
                                Col_Actual += 1
                                xHoja.Cells(7, Col_Actual) = "Abril"
                            Case 9
                                Col_Actual += 1
                                xHoja.Cells(7, Col_Actual) = "Mayo"
                            Case 10
                                Col_Actual += 1
                                xHoja.Cells(7, Col_Actual) = "Junio"
                            Case 11
                                Col_Actual += 1
                                xHoja.Cells(7, Col_Actual) = "Julio"
                            Case 12
                                Col_Actual += 1
                                xHoja.Cells(7, Col_Actual) = "Agosto"
                            Case 13
                                Col_Actual += 1
                                xHoja.Cells(7, Col_Actual) = "Septiembre"
                            Case 14
                                Col_Actual += 1
                                xHoja.Cells(7, Col_Actual) = "Octubre"
                            Case 15
                                Col_Actual += 1
                                xHoja.Cells(7, Col_Actual) = "Noviembre"
                            Case 16
                                Col_Actual += 1
                                xHoja.Cells(7, Col_Actual) = "Diciembre"
                            Case 17
                                Col_Actual += 1
                                xHoja.Cells(7, Col_Actual) = "Total"
                        End Select

                    Next Columna

                    '#### ESTABLECER LAS COLUMNAS DEL  REPORTE ##################################################
                    Dim ElementosArray As New ArrayList

                    For Fila = 0 To Total_Rows - 1

                        Frm.lblMensaje.Text = "Exportando... " & Fila + 1 & " de " & Total_Rows
                        Application.DoEvents()
                        ElementosArray.Clear()

                        Col_Actual = 0
                        For Columna = 0 To Total_Cols - 1
                            Select Case Columna
                                ' This list must match the header cases above exactly, or values
                                ' would shift under the wrong labels.
                                Case 2, 4, 5, 6, 7, 8, 9, 10, 11, 12, 13, 14, 15, 16, 17
                                    Col_Actual += 1
                                    Try
                                        Select Case Rs_Codigos_Resumen.Columns(Columna).DataType.Name
                                            Case "String"
                                                If IsNumeric(Rs_Codigos_Resumen.Rows(Fila)(Columna)) Then
                                                    ElementosArray.Add("'" & Rs_Codigos_Resumen.Rows(Fila)(Columna).ToString)
                                                Else
                                                    ElementosArray.Add(Rs_Codigos_Resumen.Rows(Fila)(Columna).ToString)
                                                End If
                                            Case "Byte[]"
                                                ElementosArray.Add("Foto")
                                            Case Else
                                                ElementosArray.Add(Rs_Codigos_Resumen.Rows(Fila)(Columna))
                                        End Select
                                    Catch ex As Exception
                                        ElementosArray.Add("")
                                    End Try
                            End Select
                        Next Columna

                        For Columna = Total_Cols To xHoja.Columns.Count
                            ElementosArray.Add("")
                        Next Columna

                        ' Table row 0 goes to sheet row 8, just under the headers in row 7.
                        xHoja.Rows(Fila + 8) = ElementosArray.ToArray
                    Next Fila

                    ElementosArray = Nothing

                    ' After the loop, Fila equals Total_Rows, so Fila + 8 is the first free row.
                    ' Sheet columns 3–14 hold the months and column 15 the total, matching where
                    ' table columns 5–17 land in the write order above. Example: 6 codes fill rows
                    ' 8–13, and the totals go to row 14.
                    xHoja.Cells(Fila + 8, 3) = Rs_Codigos_Resumen.Compute("SUM(Sum_Enero)", "")
                    xHoja.Cells(Fila + 8, 4) = Rs_Codigos_Resumen.Compute("SUM(Sum_Febrero)", "")
                    xHoja.Cells(Fila + 8, 5) = Rs_Codigos_Resumen.Compute("SUM(Sum_Marzo)", "")
                    xHoja.Cells(Fila + 8, 6) = Rs_Codigos_Resumen.Compute("SUM(Sum_Abril)", "")
                    xHoja.Cells(Fila + 8, 7) = Rs_Codigos_Resumen.Compute("SUM(Sum_Mayo)", "")
                    xHoja.Cells(Fila + 8, 8) = Rs_Codigos_Resumen.Compute("SUM(Sum_Junio)", "")
                    xHoja.Cells(Fila + 8, 9) = Rs_Codigos_Resumen.Compute("SUM(Sum_Julio)", "")
                    xHoja.Cells(Fila + 8, 10) = Rs_Codigos_Resumen.Compute("SUM(Sum_Agosto)", "")
                    xHoja.Cells(Fila + 8, 11) = Rs_Codigos_Resumen.Compute("SUM(Sum_Septiembre)", "")
                    xHoja.Cells(Fila + 8, 12) = Rs_Codigos_Resumen.Compute("SUM(Sum_Octubre)", "")
                    xHoja.Cells(Fila + 8, 13) = Rs_Codigos_Resumen.Compute("SUM(Sum_Noviembre)", "")
                    xHoja.Cells(Fila + 8, 14) = Rs_Codigos_Resumen.Compute("SUM(Sum_Diciembre)", "")
                    xHoja.Cells(Fila + 8, 15) = Rs_Codigos_Resumen.Compute("SUM(Sum_Costo)", "")

                    ' The count sits one row below the totals.
                    xHoja.Cells(Fila + 9, 1) = "Num. de registros: " & Rs_Codigos_Resumen.Rows.Count

                    ' The autoformat stops at the last data row (Fila + 7), leaving out the totals
                    ' and count rows.
                    xHoja.Range(xHoja.Cells(1, 1), xHoja.Cells(Fila + 7, Total_Cols)).AutoFormat(Excel.XlRangeAutoFormat.xlRangeAutoFormatSimple)

                    xHoja = Nothing
                    xLibro = Nothing

                    Excel_App.Visible = True

                    '#### REESTABLECER LA CULTURA ###############################################################
                    System.Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo(Cultura.Name)

                    Cultura = Nothing

                Catch ex As Exception

                    MsgBox(ex.Message & vbNewLine & vbNewLine & "Contacte con el Administrador del programa", MsgBoxStyle.Critical)

                End Try

            End If '# ======================================================================================================================

        Else
            MsgBox(Obj._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
        End If

        Rs_Codigos_Resumen.Dispose()
        Rs_Codigos_Resumen = Nothing
        Obj = Nothing

        Frm.Close()
        Frm.Dispose()
        Frm = Nothing

    End Sub

    Private Sub cmdCodigos_Imprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCodigos_Imprimir.Click

        Dim Frm As New frmMensajes

        Frm.Show()
        Application.DoEvents()

        '# Consultar los datos de la configuraciones de validación ################################################################
        Dim Param_Configuraciones() As strucParametros
        Dim Rs_Configuraciones As New DataTable
        Dim Obj As New Procedimientos
        Dim Fila As Integer
        Dim Config As Object

        Param_Configuraciones = New strucParametros(3) {}

        Obj._Obtener_Datos(Rs_Configuraciones, _Conexion, "SELECT * FROM Configuraciones WHERE Configurar LIKE 'VAL_%'", CType(Nothing, strucParametros()), False, Nothing)
        If Obj._Exito = enum_Error.Sin_Error Then

            ' Same slot mapping as in cmdResumen_Imprimir_Click: keys outside the four are
            ' ignored, and repeated keys overwrite their slot.
            For Fila = 0 To Rs_Configuraciones.Rows.Count - 1
                Config = Rs_Configuraciones.Rows(Fila)("Configurar")
                If Config = "VAL_TECNICA_PUESTO" Then
                    Param_Configuraciones(0).Agregar_Parametros("Val_Tecnica_Puesto", Rs_Configuraciones.Rows(Fila)("Valor"))
                ElseIf Config = "VAL_TECNICA_NOMBRE" Then
                    Param_Configuraciones(1).Agregar_Parametros("Val_Tecnica_Nombre", Rs_Configuraciones.Rows(Fila)("Valor"))
                ElseIf Config = "VAL_PRESUP_PUESTO" Then
                    Param_Configuraciones(2).Agregar_Parametros("Val_Presupuestal_Puesto", Rs_Configuraciones.Rows(Fila)("Valor"))
                ElseIf Config = "VAL_PRESUP_NOMBRE" Then
                    Param_Configuraciones(3).Agregar_Parametros("Val_Presupuestal_Nombre", Rs_Configuraciones.Rows(Fila)("Valor"))
                End If
            Next

            Frm.Close()
            Frm.Dispose()
            Frm = Nothing

            '# Imprimir el reporte ################################################################################################
            Dim Parametros() As strucParametros =
                New strucParametros(0) {}

            ' Unlike the summary print, this parameter array is passed on to the report call along
            ' with the procedure name.
            Parametros(0).Agregar_Parametros("@Id_Proyecto", vId_Proyecto)

            __Generar_Reporte(False, False, False, New rptProyectosPartidas_Codigos, "x", "_ProyectosPartidas_Codigos_xIdProyecto", "Resumen por códigos programáticos", " ", Data_Table.enumImprimir.Vista_Preliminar, Nothing, Param_Configuraciones, Parametros, "", Nothing, Nothing)

            Parametros = Nothing

        Else
            MsgBox(Obj._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
        End If

        Rs_Configuraciones.Dispose()
        Rs_Configuraciones = Nothing
        Obj = Nothing
        Param_Configuraciones = Nothing

        If Not IsNothing(Frm) Then
            Frm.Close()
            Frm.Dispose()
            Frm = Nothing
        End If

    End Sub

    ''' <summary>
    ''' The form is only closed, not disposed. The instance and its loaded data remain available to
    ''' the caller.
    ''' </summary>
    Private Sub cmdCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCerrar.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Every change of current row reloads the memoria and its detail lines, so both always follow
    ''' Grid_Partidas. This may also create an empty memoria for a partida that has none yet.
    ''' </summary>
    Private Sub Grid_Partidas_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid_Partidas.SelectionChanged
        _Cargar_Memoria()
    End Sub

    Private Sub cmdMemoria_Anterior_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMemoria_Anterior.Click

    End Sub

    Private Sub cmdMemoria_Siguiente_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMemoria_Siguiente.Click

    End Sub

    ''' <summary>
    ''' Opens the memoria dialog in Guardar mode for the selected partida, with -1 as the memoria id
    ''' because none is assigned yet. The memoria is reloaded only when the dialog reports _Ok.
    ''' </summary>
    Private Sub cmdMemoria_Agregar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMemoria_Agregar.Click

        '##### GUARDAR LA MEMORIA DE CALCULO ################################################################################
        If IsNothing(Grid_Partidas.CurrentRow) Then
            MsgBox("Antes de agregar una Memoria de cálculo debe de seleccionar la Partida", MsgBoxStyle.Information, Me.Text)
            Exit Sub
        End If

        Dim Frm As New frmProyectos_Memorias

        Frm._Configurar(Grid_Partidas.CurrentRow.Cells("Id_Proyecto").Value, Grid_Partidas.CurrentRow.Cells("Id_Partida").Value, _
                        -1, frmProyectos_Memorias.enumAccion.Guardar)
        Frm.lblProyecto.Text = lblProyecto.Text
        Frm.lblPartida.Text = "Partida: " & Grid_Partidas.CurrentRow.Cells("Num_Partida").Value & "-" & Grid_Partidas.CurrentRow.Cells("Partida").Value

        Frm.ShowDialog()

        If Frm._Ok Then
            _Cargar_Memoria()
        End If

        ' A form shown with ShowDialog is not disposed when it closes, so it is disposed
        ' explicitly after its _Ok result has been read.
        Frm.Close()
        Frm.Dispose()
        Frm = Nothing

    End Sub

    ''' <summary>
    ''' Opens the memoria dialog in Modificar mode, prefilled from row 0 of vRs_Memorias, which
    ''' _Cargar_Memoria filled for the current partida. The provider is fixed: the combo gets only
    ''' the current provider, its id goes into _Valores at the matching index, and the search button
    ''' is hidden.
    ''' </summary>
    Private Sub cmdMemoria_Modificar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMemoria_Modificar.Click

        If Not IsNothing(Grid_Partidas.CurrentRow) Then

            Dim Frm As New frmProyectos_Memorias

            Frm.lblProyecto.Text = lblProyecto.Text
            Frm.lblPartida.Text = "Partida: " & Grid_Partidas.CurrentRow.Cells("Num_Partida").Value & "-" & Grid_Partidas.CurrentRow.Cells("Partida").Value

            Frm.cboProveedor.Items.Add(vRs_Memorias.Rows(0)("Proveedor"))
            Frm.cboProveedor._Valores.Add(vRs_Memorias.Rows(0)("Id_Proveedor"))
            Frm.cboProveedor.SelectedIndex = 0
            Frm.cmdProveedor_Buscar.Visible = False

            Frm.txtConcepto.Text = vRs_Memorias.Rows(0)("Concepto")

            Dim Obj As New Archivos

            ' An attachment counts as absent when its type is null or empty. A .jpg attachment is
            ' decoded into a preview image. Any other type shows a generic icon, while the raw
            ' bytes still go to the dialog, with the type kept in the picture's Tag.
            If vRs_Memorias.Rows(0).IsNull("Adjunto_1_Tipo") OrElse vRs_Memorias.Rows(0)("Adjunto_1_Tipo") = "" Then
                Frm.chkAdjunto_1.Checked = False
                Frm.foto_Adjunto_1.Image = Nothing
            Else
                Frm.chkAdjunto_1.Checked = True
                Frm.foto_Adjunto_1.Tag = vRs_Memorias.Rows(0)("Adjunto_1_Tipo")
                Frm._Adjunto_1 = vRs_Memorias.Rows(0)("Adjunto_1")

                If vRs_Memorias.Rows(0)("Adjunto_1_Tipo") = ".jpg" Then
                    Frm.foto_Adjunto_1.Image = Obj._Bytes_aImagen(vRs_Memorias.Rows(0)("Adjunto_1"))
                Else
                    Frm.foto_Adjunto_1.Image = My.Resources.Apuntes_48
                End If

            End If

            If vRs_Memorias.Rows(0).IsNull("Adjunto_2_Tipo") OrElse vRs_Memorias.Rows(0)("Adjunto_2_Tipo") = "" Then
                Frm.chkAdjunto_2.Checked = False
                Frm.foto_Adjunto_2.Image = Nothing
            Else
                Frm.chkAdjunto_2.Checked = True
                Frm.foto_Adjunto_2.Tag = vRs_Memorias.Rows(0)("Adjunto_2_Tipo")
                Frm._Adjunto_2 = vRs_Memorias.Rows(0)("Adjunto_2")

                If vRs_Memorias.Rows(0)("Adjunto_2_Tipo") = ".jpg" Then
                    Frm.foto_Adjunto_2.Image = Obj._Bytes_aImagen(vRs_Memorias.Rows(0)("Adjunto_2"))
                Else
                    Frm.foto_Adjunto_2.Image = My.Resources.Apuntes_48
                End If
            End If

            If vRs_Memorias.Rows(0).IsNull("Adjunto_3_Tipo") OrElse vRs_Memorias.Rows(0)("Adjunto_3_Tipo") = "" Then
                Frm.chkAdjunto_3.Checked = False
                Frm.foto_Adjunto_3.Image = Nothing
            Else
                Frm.chkAdjunto_3.Checked = True
                Frm.foto_Adjunto_3.Tag = vRs_Memorias.Rows(0)("Adjunto_3_Tipo")
                Frm._Adjunto_3 = vRs_Memorias.Rows(0)("Adjunto_3")

                If vRs_Memorias.Rows(0)("Adjunto_3_Tipo") = ".jpg" Then
                    Frm.foto_Adjunto_3.Image = Obj._Bytes_aImagen(vRs_Memorias.Rows(0)("Adjunto_3"))
                Else
                    Frm.foto_Adjunto_3.Image = My.Resources.Apuntes_48
                End If
            End If

            Obj = Nothing


            ' _Configurar receives the ids from the memoria record itself rather than from the
            ' grid row.
            Frm._Configurar(vRs_Memorias.Rows(0)("Id_Proyecto"), vRs_Memorias.Rows(0)("Id_Partida"), _
                            vRs_Memorias.Rows(0)("Id_Memoria"), frmProyectos_Memorias.enumAccion.Modificar)

            Frm.ShowDialog()

            If Frm._Ok Then
                _Cargar_Memoria()
            End If

            Frm.Close()
            Frm.Dispose()
            Frm = Nothing

        End If

    End Sub

    ''' <summary>
    ''' Opens the memoria dialog in Eliminar mode with the same prefill as modify, and reloads the
    ''' memoria on _Ok. Here _Configurar runs before the controls are filled. The provider is chosen
    ''' by setting SelectedItem to its name, so it only shows if the dialog's combo already lists
    ''' that name.
    ''' </summary>
    Private Sub cmdMemoria_Eliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMemoria_Eliminar.Click

        If Not IsNothing(Grid_Partidas.CurrentRow) Then

            Dim Frm As New frmProyectos_Memorias

            Frm._Configurar(vRs_Memorias.Rows(0)("Id_Proyecto"), vRs_Memorias.Rows(0)("Id_Partida"), _
                            vRs_Memorias.Rows(0)("Id_Memoria"), frmProyectos_Memorias.enumAccion.Eliminar)
            Frm.lblProyecto.Text = lblProyecto.Text
            Frm.lblPartida.Text = "Partida: " & Grid_Partidas.CurrentRow.Cells("Num_Partida").Value & "-" & Grid_Partidas.CurrentRow.Cells("Partida").Value
            Frm.cboProveedor.SelectedItem = vRs_Memorias.Rows(0)("Proveedor")
            Frm.txtConcepto.Text = vRs_Memorias.Rows(0)("Concepto")

            Dim Obj As New Archivos

            If vRs_Memorias.Rows(0).IsNull("Adjunto_1_Tipo") OrElse vRs_Memorias.Rows(0)("Adjunto_1_Tipo") = "" Then
                Frm.chkAdjunto_1.Checked = False
                Frm.foto_Adjunto_1.Image = Nothing
            Else
                Frm.chkAdjunto_1.Checked = True
                Frm.foto_Adjunto_1.Tag = vRs_Memorias.Rows(0)("Adjunto_1_Tipo")
                Frm._Adjunto_1 = vRs_Memorias.Rows(0)("Adjunto_1")

                If vRs_Memorias.Rows(0)("Adjunto_1_Tipo") = ".jpg" Then
                    Frm.foto_Adjunto_1.Image = Obj._Bytes_aImagen(vRs_Memorias.Rows(0)("Adjunto_1"))
                Else
                    Frm.foto_Adjunto_1.Image = My.Resources.Apuntes_48
                End If
            End If

            If vRs_Memorias.Rows(0).IsNull("Adjunto_2_Tipo") OrElse vRs_Memorias.Rows(0)("Adjunto_2_Tipo") = "" Then
                Frm.chkAdjunto_2.Checked = False
                Frm.foto_Adjunto_2.Image = Nothing
            Else
                Frm.chkAdjunto_2.Checked = True
                Frm.foto_Adjunto_2.Tag = vRs_Memorias.Rows(0)("Adjunto_2_Tipo")
                Frm._Adjunto_2 = vRs_Memorias.Rows(0)("Adjunto_2")

                If vRs_Memorias.Rows(0)("Adjunto_2_Tipo") = ".jpg" Then
                    Frm.foto_Adjunto_2.Image = Obj._Bytes_aImagen(vRs_Memorias.Rows(0)("Adjunto_2"))
                Else
                    Frm.foto_Adjunto_2.Image = My.Resources.Apuntes_48
                End If
            End If

            If vRs_Memorias.Rows(0).IsNull("Adjunto_3_Tipo") OrElse vRs_Memorias.Rows(0)("Adjunto_3_Tipo") = "" Then
                Frm.chkAdjunto_3.Checked = False
                Frm.foto_Adjunto_3.Image = Nothing
            Else
                Frm.chkAdjunto_3.Checked = True
                Frm.foto_Adjunto_3.Tag = vRs_Memorias.Rows(0)("Adjunto_3_Tipo")
                Frm._Adjunto_3 = vRs_Memorias.Rows(0)("Adjunto_3")

                If vRs_Memorias.Rows(0)("Adjunto_3_Tipo") = ".jpg" Then
                    Frm.foto_Adjunto_3.Image = Obj._Bytes_aImagen(vRs_Memorias.Rows(0)("Adjunto_3"))
                Else
                    Frm.foto_Adjunto_3.Image = My.Resources.Apuntes_48
                End If
            End If

            Obj = Nothing

            Frm.ShowDialog()

            If Frm._Ok Then
                _Cargar_Memoria()
            End If

            Frm.Close()
            Frm.Dispose()
            Frm = Nothing

        End If

    End Sub

    ''' <summary>
    ''' Prints the memoria of the selected partida. Each description gets a running number as a
    ''' prefix. The observations of all lines are joined into one text parameter, numbered with the
    ''' same line numbers so each can be matched to its description.
    ''' </summary>
    Private Sub cmdMemoria_Imprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMemoria_Imprimir.Click

        If IsNothing(Grid_Partidas.CurrentRow) Then
            MsgBox("Seleccione la Partida para imprimir la Memoria de cálculo", MsgBoxStyle.Information, Me.Text)
            Exit Sub
        End If

        Dim Obj As New Procedimientos

        Dim Rs_Memoria As New DataTable
        Dim Parametros(1) As strucParametros

        Parametros(0).Agregar_Parametros("@Id_Proyecto", vRs_Memorias.Rows(0)("Id_Proyecto"))
        Parametros(1).Agregar_Parametros("@Id_Partida", vRs_Memorias.Rows(0)("Id_Partida"))

        Obj._Obtener_Datos(Rs_Memoria, _Conexion, "_Proyectos_Memorias_Reporte", Parametros, True, Nothing)
        If Obj._Exito = enum_Error.Sin_Error Then

            Dim Fila As Integer
            Dim Observaciones As String = ""

            For Fila = 0 To Rs_Memoria.Rows.Count - 1
                ' Only the local report table is changed. Example: lines A, B and C become 1.-  A,
                ' 2.-  B and 3.-  C. If only A and C have observations, the parameter holds 1.-
                ' and 3.- entries, each followed by a line break, so the numbering skips lines
                ' without one.
                Rs_Memoria.Rows(Fila)("Descripcion") = (Fila + 1) & ".-  " & Rs_Memoria.Rows(Fila)("Descripcion")
                If Rs_Memoria.Rows(Fila)("Observaciones") <> "" Then
                    Observaciones &= (Fila + 1) & ".-  " & Rs_Memoria.Rows(Fila)("Observaciones") & vbNewLine
                End If
            Next

            ' The two-slot array used for the query is replaced by a one-slot array that holds the
            ' Observaciones report parameter.
            Parametros = New strucParametros(0) {}
            Parametros(0).Agregar_Parametros("Observaciones", Observaciones)

            __Generar_Reporte(New rptProyectos_Memorias, Rs_Memoria, "MEMORIA DE CÁLCULO", " ", Data_Table.enumImprimir.Vista_Preliminar, Nothing, Parametros, Nothing, Nothing, Nothing)

            Parametros = Nothing
        Else
            MsgBox(Obj._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
        End If

        Rs_Memoria.Dispose()
        Rs_Memoria = Nothing
        Parametros = Nothing
        Obj = Nothing

    End Sub

    ''' <summary>
    ''' Opens the detail dialog in Nuevo mode with -1 as the line number. On _Ok only the detail
    ''' grid is reloaded, because adding a line does not change the justification.
    ''' </summary>
    Private Sub cmdMemoria_Detalle_Agregar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMemoria_Detalle_Agregar.Click

        '##### GUARDAR EL DETALLE DE LA MEMORIA DE CALCULO ##################################################################
        If IsNothing(Grid_Partidas.CurrentRow) Then
            MsgBox("Antes de agregar una Memoria de cálculo debe de seleccionar la Partida", MsgBoxStyle.Information, Me.Text)
            Exit Sub
        End If

        Dim Frm As New frmProyectos_Memorias_Detalle

        Frm._Configurar(Grid_Partidas.CurrentRow.Cells("Id_Proyecto").Value, Grid_Partidas.CurrentRow.Cells("Id_Partida").Value, -1,
                        frmProyectos_Memorias_Detalle.enumAccion.Nuevo)

        Frm.lblProyecto.Text = lblProyecto.Text
        Frm.lblPartida.Text = "Partida: " & Grid_Partidas.CurrentRow.Cells("Num_Partida").Value & "-" & Grid_Partidas.CurrentRow.Cells("Partida").Value

        Frm.ShowDialog()

        If Frm._Ok Then
            _Cargar_Memoria_Detalle()
        End If

        Frm.Close()
        Frm.Dispose()
        Frm = Nothing

    End Sub

    ''' <summary>
    ''' Opens the detail dialog in Modificar mode for the selected detail line, copying its values
    ''' from Grid_Detalle cells by column name. The line is identified by Id_Proyecto, Id_Partida
    ''' and Consecutivo taken from the detail row, not from Grid_Partidas.
    ''' </summary>
    Private Sub cmdMemoria_Detalle_Modificar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMemoria_Detalle_Modificar.Click

        If Not IsNothing(Grid_Partidas.CurrentRow) AndAlso Not IsNothing(Grid_Detalle.CurrentRow) Then

            Dim Frm As New frmProyectos_Memorias_Detalle

            Frm.txtDescripcion.Text = Grid_Detalle.CurrentRow.Cells("Descripcion").Value
            Frm.txtMedida.Text = Grid_Detalle.CurrentRow.Cells("Unidad").Value
            Frm.txtCantidad.Text = Grid_Detalle.CurrentRow.Cells("Cantidad").Value
            Frm.txtCosto_Unitario.Text = Grid_Detalle.CurrentRow.Cells("Costo_Unitario").Value
            Frm.txtSubtotal.Text = Grid_Detalle.CurrentRow.Cells("Subtotal").Value
            Frm.txtIVA.Text = Grid_Detalle.CurrentRow.Cells("IVA").Value
            Frm.txtCosto_Total.Text = Grid_Detalle.CurrentRow.Cells("Costo_Total").Value
            Frm.txtObservaciones.Text = Grid_Detalle.CurrentRow.Cells("Observaciones").Value

            Frm.lblProyecto.Text = lblProyecto.Text
            Frm.lblPartida.Text = "Partida: " & Grid_Partidas.CurrentRow.Cells("Num_Partida").Value & "-" & Grid_Partidas.CurrentRow.Cells("Partida").Value

            Frm._Configurar(Grid_Detalle.CurrentRow.Cells("Id_Proyecto").Value, Grid_Detalle.CurrentRow.Cells("Id_Partida").Value,
                            Grid_Detalle.CurrentRow.Cells("Consecutivo").Value, frmProyectos_Memorias_Detalle.enumAccion.Modificar)

            Frm.ShowDialog()

            If Frm._Ok Then
                _Cargar_Memoria_Detalle()
            End If

            Frm.Close()
            Frm.Dispose()
            Frm = Nothing

        End If

    End Sub

    ''' <summary>
    ''' Uses the same prefill as the modify handler, in Eliminar mode. The detail grid is reloaded
    ''' only when the dialog reports _Ok.
    ''' </summary>
    Private Sub cmdMemoria_Detalle_Eliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMemoria_Detalle_Eliminar.Click

        If Not IsNothing(Grid_Partidas.CurrentRow) AndAlso Not IsNothing(Grid_Detalle.CurrentRow) Then

            Dim Frm As New frmProyectos_Memorias_Detalle

            Frm.txtDescripcion.Text = Grid_Detalle.CurrentRow.Cells("Descripcion").Value
            Frm.txtMedida.Text = Grid_Detalle.CurrentRow.Cells("Unidad").Value
            Frm.txtCantidad.Text = Grid_Detalle.CurrentRow.Cells("Cantidad").Value
            Frm.txtCosto_Unitario.Text = Grid_Detalle.CurrentRow.Cells("Costo_Unitario").Value
            Frm.txtSubtotal.Text = Grid_Detalle.CurrentRow.Cells("Subtotal").Value
            Frm.txtIVA.Text = Grid_Detalle.CurrentRow.Cells("IVA").Value
            Frm.txtCosto_Total.Text = Grid_Detalle.CurrentRow.Cells("Costo_Total").Value
            Frm.txtObservaciones.Text = Grid_Detalle.CurrentRow.Cells("Observaciones").Value

            Frm.lblProyecto.Text = lblProyecto.Text
            Frm.lblPartida.Text = "Partida: " & Grid_Partidas.CurrentRow.Cells("Num_Partida").Value & "-" & Grid_Partidas.CurrentRow.Cells("Partida").Value

            Frm._Configurar(Grid_Detalle.CurrentRow.Cells("Id_Proyecto").Value, Grid_Detalle.CurrentRow.Cells("Id_Partida").Value,
                            Grid_Detalle.CurrentRow.Cells("Consecutivo").Value, frmProyectos_Memorias_Detalle.enumAccion.Eliminar)

            Frm.ShowDialog()

            If Frm._Ok Then
                _Cargar_Memoria_Detalle()
            End If

            Frm.Close()
            Frm.Dispose()
            Frm = Nothing

        End If

    End Sub

    ''' <summary>
    ''' Double-clicking any cell opens the current detail line in Consultar mode, identified the
    ''' same way as in the modify handler. A reload still follows if the dialog reports _Ok.
    ''' </summary>
    Private Sub Grid_Detalle_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Grid_Detalle.CellDoubleClick

        If Not IsNothing(Grid_Partidas.CurrentRow) AndAlso Not IsNothing(Grid_Detalle.CurrentRow) Then

            Dim Frm As New frmProyectos_Memorias_Detalle

            Frm.txtDescripcion.Text = Grid_Detalle.CurrentRow.Cells("Descripcion").Value
            Frm.txtMedida.Text = Grid_Detalle.CurrentRow.Cells("Unidad").Value
            Frm.txtCantidad.Text = Grid_Detalle.CurrentRow.Cells("Cantidad").Value
            Frm.txtCosto_Unitario.Text = Grid_Detalle.CurrentRow.Cells("Costo_Unitario").Value
            Frm.txtSubtotal.Text = Grid_Detalle.CurrentRow.Cells("Subtotal").Value
            Frm.txtIVA.Text = Grid_Detalle.CurrentRow.Cells("IVA").Value
            Frm.txtCosto_Total.Text = Grid_Detalle.CurrentRow.Cells("Costo_Total").Value

            Frm.lblProyecto.Text = lblProyecto.Text
            Frm.lblPartida.Text = "Partida: " & Grid_Partidas.CurrentRow.Cells("Num_Partida").Value & "-" & Grid_Partidas.CurrentRow.Cells("Partida").Value

            Frm._Configurar(Grid_Detalle.CurrentRow.Cells("Id_Proyecto").Value, Grid_Detalle.CurrentRow.Cells("Id_Partida").Value,
                            Grid_Detalle.CurrentRow.Cells("Consecutivo").Value, frmProyectos_Memorias_Detalle.enumAccion.Consultar)

            Frm.ShowDialog()

            If Frm._Ok Then
                _Cargar_Memoria_Detalle()
            End If

            Frm.Close()
            Frm.Dispose()
            Frm = Nothing

        End If

    End Sub

    ''' <summary>
    ''' Saves the budget-code validation flag when the user clicks the checkbox. By the time Click
    ''' is raised, the CheckBox has already toggled Checked, so the value sent is the new state.
    ''' </summary>
    Private Sub chkCodigo_Presupuestal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCodigo_Presupuestal.Click

        ' This Enabled test is what prevents other users from saving. _Configurar is the only code
        ' in this form that enables the box.
        If chkCodigo_Presupuestal.Enabled Then


            '# ACTUALIZAR EL ESTATUS DE LA VALIDACION DEL CODIGO PRESUPUESTAL #######################################################
            Dim Parametros() As strucParametros =
                New strucParametros(1) {}

            Parametros(0).Agregar_Parametros("@Id_Proyecto", vId_Proyecto)
            Parametros(1).Agregar_Parametros("@Codigo_Presupuestal", chkCodigo_Presupuestal.Checked)

            Dim Obj As New Procedimientos

            Obj._Actualizar_Datos(_Conexion, "_Proyectos_Modificar_CodigoPresupuestal", Parametros, True, Nothing)
            If Obj._Exito = enum_Error.Sin_Error Then

                ' The Friend flag is updated only after the database accepts the change, so
                ' callers reading it after the form closes see the saved state.
                _Validacion_CodigoPresupuestal = chkCodigo_Presupuestal.Checked

                If chkCodigo_Presupuestal.Checked Then
                    chkCodigo_Presupuestal.Text = "VALIDADO"
                    chkCodigo_Presupuestal.ForeColor = Color.Blue
                Else
                    chkCodigo_Presupuestal.Text = "POR VALIDAR"
                    chkCodigo_Presupuestal.ForeColor = Color.Red
                End If

            Else
                MsgBox(Obj._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
            End If

            Parametros = Nothing
            Obj = Nothing

        End If

    End Sub

    Private Sub cmdJustificacion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdJustificacion_Modificar.Click

        If IsNothing(Grid_Partidas.CurrentRow) Then
            MsgBox("Seleccione la Partida para modificar la Justificación", MsgBoxStyle.Information, Me.Text)
            Exit Sub
        End If

        Dim Frm As New frmInput_MultiTextbox

        Frm.Text = "JUSTIFICACIÓN"
        Frm.Width = 600
        Frm.Height = 400
        Frm.lblMensaje.Text = "Modificación de la memoria"
        Frm.txtValor.MaxLength = 2000
        Frm.txtValor.Text = lblJustificacion.Text

        Frm.ShowDialog()

        If Frm._Ok Then

            Dim Parametros() As strucParametros
            Dim Obj As New Procedimientos

            Parametros = New strucParametros(3) {}

            Parametros(0).Agregar_Parametros("@Id_Proyecto", vId_Proyecto)
            Parametros(1).Agregar_Parametros("@Id_Partida", Grid_Partidas.CurrentRow.Cells("Id_Partida").Value)
            ' The same trimmed text is sent to the database and later shown in the label, so the
            ' two match.
            Parametros(2).Agregar_Parametros("@Justificacion", Frm.txtValor.Text.Trim)
            Parametros(3).Agregar_Parametros("@Modifico", _Usuario.Id_Usuario)

            Obj._Actualizar_Datos(_Conexion, "_Proyectos_Memorias_Modificar", Parametros, True, Nothing)
            If Obj._Exito = enum_Error.Sin_Error Then

                lblJustificacion.Text = Frm.txtValor.Text.Trim

            Else
                MsgBox("Error al guardar la Justificación de la Partida" & vbNewLine & Obj._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
            End If

            Obj = Nothing
            Parametros = Nothing

        End If


        Frm.Close()
        Frm.Dispose()
        Frm = Nothing

    End Sub

    ''' <summary>
    ''' Shows the current justification in the same dialog, set to read-only. Nothing is saved, and
    ''' no partida selection is required, because the text comes from the label.
    ''' </summary>
    Private Sub cmdJustificacion_Consultar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdJustificacion_Consultar.Click

        Dim Frm As New frmInput_MultiTextbox

        Frm.Text = "JUSTIFICACIÓN"
        Frm.Width = 600
        Frm.Height = 400
        Frm.lblMensaje.Text = "Justificación de la memoria"
        Frm.txtValor.MaxLength = 2000
        Frm.txtValor.Text = lblJustificacion.Text
        Frm.txtValor._Solo_Lectura = True

        Frm.ShowDialog()

        Frm.Close()
        Frm.Dispose()
        Frm = Nothing

    End Sub
End Class
