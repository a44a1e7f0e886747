' Two report loaders for a budget summary form both rebuild the shared table vRs_Registros from
' stored procedures. Each then runs one more query per row to enrich it, binds the table to
' Grid_Registros and styles its columns through Data_Grid. A frmMensajes window shows progress,
' and Application.DoEvents lets it repaint while the synchronous loops run. The first report joins
' each project's funding subsources into one cell and gathers the distinct Subfuente values in
' xFuentes_Lista. The second loads budget rows for the projects marked OK in vRs_Proyectos and
' spreads per-chapter cost sums into columns c1000 to c7000 and Programado.
Imports NorveLor

Partial Public Class frmPresupuestos_Resumen
    Inherits System.Windows.Forms.Form

#Region "Control Institucional"
    ''' <summary>
    ''' Builds the project control report: loads every project, then asks for each project's
    ''' subsources and writes their numbers, one per line, into that row's Fuente cell.
    ''' </summary>
    Private Sub _Control_Institucion()
        Dim _Obj_Datas As Data_Grid
        Dim _Rows_Datas() As Data_Grid.struc_Estilo_Columna

        Dim odtInfo As New frmMensajes
        odtInfo.lblMensaje.Text = "Obteniendo proyectos..."
        odtInfo.Show()
        ' DoEvents is needed here because everything after runs on the UI thread, and the message
        ' window would not paint before the first query blocks.
        Application.DoEvents()

        'Consultamos los proyectos
        Me.Grid_Registros.DataSource = Nothing
        ' A new table replaces whatever the previous report left, and the grid was unbound just
        ' before, so it does not keep showing the old table while this one is built.
        vRs_Registros = New DataTable

        Dim _Sql As New Procedimientos

        _Sql._Obtener_Datos(vRs_Registros, _Conexion, "_Proyectos_Control", , True, )

        ' When the main query fails the message is shown, but execution still falls through to
        ' binding and styling, so the grid shows the table as the query left it.
        If _Sql._Exito = Procedimientos.enumExito._Error Then
            MsgBox(_Sql._Mensaje_Error, vbCritical, Me.Text)
        Else
            ' The subsource list is reset only when the main query succeeds; on failure it keeps
            ' the values from the previous load.
            xFuentes_Lista = New ArrayList

            Dim _Dr As DataTable

            _Dr = New DataTable
            For a As Integer = 0 To vRs_Registros.Rows.Count - 1
                odtInfo.lblMensaje.Text = "Obteniendo fuentes de financiamiento..." & vbNewLine & vbNewLine & (a + 1).ToString & " / " & vRs_Registros.Rows.Count
                Application.DoEvents()

                _Dr = New DataTable
                ' One query runs per project, so load time grows with the number of projects.
                _Sql._Obtener_Datos(_Dr, _Conexion, "_Proyectos_Subfuentes_Buscar_xIdProyecto", "@Id_Proyecto", vRs_Registros.Rows(a).Item("Id_Proyecto"), True, )

                ' A failed subsource query only warns and leaves that project's Fuente as it was;
                ' the loop goes on to the next project.
                If _Sql._Exito = Procedimientos.enumExito._Error Then
                    MsgBox(_Sql._Mensaje_Error, vbExclamation, Me.Text)
                Else
                    If _Dr.Rows.Count > 0 Then
                        For b As Integer = 0 To _Dr.Rows.Count - 1
                            ' Each subsource number is appended followed by a line break; for
                            ' subsources 11 and 25 the cell becomes "11", newline, "25", newline,
                            ' and the Trim below removes the trailing break.
                            vRs_Registros.Rows(a)("Fuente") = vRs_Registros.Rows(a)("Fuente") & _Dr.Rows(b).Item("Num_Subfuente") & vbNewLine

                            ' Contains compares the values with Equals, so a subsource shared by
                            ' several projects is listed once.
                            If Not xFuentes_Lista.Contains(_Dr.Rows(b).Item("Subfuente")) Then xFuentes_Lista.Add(_Dr.Rows(b).Item("Subfuente"))
                        Next
                        vRs_Registros.Rows(a)("Fuente") = vRs_Registros.Rows(a).Item("Fuente").ToString.Trim
                    End If
                End If

                ' Each per-project table is disposed before the next is created.
                _Dr.Dispose()
                _Dr = Nothing
            Next
        End If
        ' Clears the Modified state left by the Fuente edits, so the rows read as unchanged
        ' afterwards.
        vRs_Registros.AcceptChanges()

        _Sql = Nothing

        'Desplegamos los datos
        odtInfo.lblMensaje.Text = "Configurando vista previa..."
        Application.DoEvents()

        Me.Grid_Registros.DataSource = vRs_Registros

        _Obj_Datas = New Data_Grid
        ' ReDim with 15 gives sixteen entries, indices 0 to 15, one per Agregar_Columna call;
        ' adding a column means raising this bound too.
        ReDim _Rows_Datas(15)
        '                                              Nombre_Columna               Texto_Cabecera               Visible   AutoSize_Modo                              Ancho  Formato    Alineacion
        _Rows_Datas(0).Agregar_Columna("Num_Dependencia", "Num. Dependencia", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleCenter)
        _Rows_Datas(1).Agregar_Columna("Dependencia", "Dependencia", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleLeft)
        _Rows_Datas(2).Agregar_Columna("Num_Subdependencia", "Num. Subdependencia", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleCenter)
        _Rows_Datas(3).Agregar_Columna("Subdependencia", "Subdependencia", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleLeft)
        _Rows_Datas(4).Agregar_Columna("Num_Proyecto", "Num. Proy.", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleCenter)
        _Rows_Datas(5).Agregar_Columna("Proyecto", "Proyecto", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleLeft)
        _Rows_Datas(6).Agregar_Columna("Fuente", "Fuentes", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleCenter)
        _Rows_Datas(7).Agregar_Columna("Estatus", "Estatus", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleCenter)
        _Rows_Datas(8).Agregar_Columna("Identificacion", "Identificación", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleCenter)
        _Rows_Datas(9).Agregar_Columna("Alineacion", "Alineación", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleCenter)
        _Rows_Datas(10).Agregar_Columna("Justificacion", "Justificación", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleCenter)
        _Rows_Datas(11).Agregar_Columna("Tecnica", "Técnica", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleCenter)
        _Rows_Datas(12).Agregar_Columna("Presupuestal", "Presupuestal", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleCenter)
        _Rows_Datas(13).Agregar_Columna("Codigo_Presupuestal", "Control Presup.", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleCenter)
        ' "c" is the .NET currency format, rendered with the current culture.
        _Rows_Datas(14).Agregar_Columna("Programado", "Programado", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "c", DataGridViewContentAlignment.MiddleRight)
        _Rows_Datas(15).Agregar_Columna("Autorizado", "Autorizado", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "c", DataGridViewContentAlignment.MiddleRight)
        ' Styling runs after the DataSource assignment, so it works on the columns the binding
        ' created.
        _Obj_Datas._Aplicar_Estilo(Me.Grid_Registros, _Rows_Datas)
        _Rows_Datas = Nothing

        _Obj_Datas = Nothing

        'Cerramos la ventana de mensaje
        odtInfo.Close()
        odtInfo.Dispose()
        odtInfo = Nothing

        ' The count shows the rows actually loaded, including when a query failed.
        Me.lblRegistros.Text = vRs_Registros.Rows.Count.ToString & " registros"
    End Sub
#End Region

#Region "Capitulo, Proyectos y Códigos"
    ''' <summary>
    ''' Builds the chapter/project/code report: loads budget rows for the selected projects, then
    ''' for each row sums costs by chapter into c1000 to c7000 and adds them to Programado.
    ''' </summary>
    Private Sub _Capitulo_Proyectos_Codigos()
        Dim _Obj_Datas As Data_Grid
        Dim _Rows_Datas() As Data_Grid.struc_Estilo_Columna

        Dim odtInfo As New frmMensajes
        odtInfo.lblMensaje.Text = "Obteniendo información..."
        odtInfo.Show()
        Application.DoEvents()

        'Consultamos los proyectos
        Me.Grid_Registros.DataSource = Nothing
        vRs_Registros = New DataTable

        Dim _Dr As DataTable
        Dim _Sql As New Procedimientos
        Dim _Parametros() As Procedimientos.strucParametros

        ' The filter is set on the table's shared DefaultView and stays in place after this method
        ' returns.
        vRs_Proyectos.DefaultView.RowFilter = "OK=True"

        If vRs_Proyectos.DefaultView.Count = 0 Then
            ' With no project marked OK, a single query runs with 0 as the project id.
            _Sql._Obtener_Datos(vRs_Registros, _Conexion, "_ResumenPresupuestal_xCapitulo_xProyecto_xCodigo", "@Id_Proyecto", 0, True, )
            If _Sql._Exito = Procedimientos.enumExito._Error Then MsgBox(_Sql._Mensaje_Error, vbCritical, Me.Text)
        Else
            Dim vRsCods As New DataTable
            For a As Integer = 0 To vRs_Proyectos.DefaultView.Count - 1
                odtInfo.lblMensaje.Text = "Obteniendo proyectos..." & vbNewLine & vbNewLine & (a + 1).ToString & " / " & vRs_Proyectos.DefaultView.Count
                Application.DoEvents()
                vRsCods = New DataTable
                ' With marked projects, each one is queried on its own and its rows are added
                ' below.
                _Sql._Obtener_Datos(vRsCods, _Conexion, "_ResumenPresupuestal_xCapitulo_xProyecto_xCodigo", "@Id_Proyecto", vRs_Proyectos.DefaultView(a)("Id_Proyecto"), True, )
                If _Sql._Exito = Procedimientos.enumExito._Error Then
                    MsgBox(_Sql._Mensaje_Error, vbCritical, Me.Text)
                Else
                    ' Merge appends this project's rows; on the first pass it also copies the
                    ' columns into the still-empty vRs_Registros.
                    vRs_Registros.Merge(vRsCods)
                End If
            Next
            vRs_Registros.AcceptChanges()
            vRsCods.Dispose()
            vRsCods = Nothing
        End If

        _Dr = New DataTable
        ' Six slots, indices 0 to 5, hold the six keys that identify a budget row; the array is
        ' re-created for each row so no values carry over.
        ReDim _Parametros(5)
        For a As Integer = 0 To vRs_Registros.Rows.Count - 1
            odtInfo.lblMensaje.Text = "Obteniendo capítulos..." & vbNewLine & vbNewLine & (a + 1).ToString & " / " & vRs_Registros.Rows.Count
            Application.DoEvents()

            _Dr = New DataTable
            ReDim _Parametros(5)
            _Parametros(0).Agregar_Parametros("@Id_Proyecto", vRs_Registros.Rows(a).Item("Id_Proyecto"))
            _Parametros(1).Agregar_Parametros("@Id_Programa", vRs_Registros.Rows(a).Item("Id_Programa"))
            _Parametros(2).Agregar_Parametros("@Id_Subprograma", vRs_Registros.Rows(a).Item("Id_Subprograma"))
            _Parametros(3).Agregar_Parametros("@Id_Subdependencia", vRs_Registros.Rows(a).Item("Id_Subdependencia"))
            _Parametros(4).Agregar_Parametros("@Id_Partida", vRs_Registros.Rows(a).Item("Id_Partida"))
            _Parametros(5).Agregar_Parametros("@Id_Subfuente", vRs_Registros.Rows(a).Item("Id_Subfuente"))

            ' One summing query runs per result row, keyed by project, program, subprogram,
            ' subdependency, partida and subsource.
            _Sql._Obtener_Datos(_Dr, _Conexion, "_ResumenPresupuestal_xCapituloSumas_IdPy_IdPg_IdSubpg_IdSubdep_IdPar_IdSubf", _Parametros, True, )

            If _Sql._Exito = Procedimientos.enumExito._Error Then
                MsgBox(_Sql._Mensaje_Error, vbExclamation, Me.Text)
            Else
                For b As Integer = 0 To _Dr.Rows.Count - 1
                    ' Capitulo 1 to 7 picks the matching column c1000 to c7000, and the same
                    ' amount also goes into Programado. For example, chapter 2 at 500 and chapter
                    ' 5 at 300 add 500 to c2000, 300 to c5000 and 800 to Programado. Any other
                    ' chapter value is ignored.
                    Select Case _Dr.Rows(b).Item("Capitulo")
                        Case 1
                            ' Sums are added to whatever values the row already held from the
                            ' first query.
                            vRs_Registros.Rows(a)("c1000") += _Dr.Rows(b).Item("Sum_Costo")
                            vRs_Registros.Rows(a)("Programado") += _Dr.Rows(b).Item("Sum_Costo")
                        Case 2
                            vRs_Registros.Rows(a)("c2000") += _Dr.Rows(b).Item("Sum_Costo")
                            vRs_Registros.Rows(a)("Programado") += _Dr.Rows(b).Item("Sum_Costo")
                        Case 3
                            vRs_Registros.Rows(a)("c3000") += _Dr.Rows(b).Item("Sum_Costo")
                            vRs_Registros.Rows(a)("Programado") += _Dr.Rows(b).Item("Sum_Costo")
                        Case 4
                            vRs_Registros.Rows(a)("c4000") += _Dr.Rows(b).Item("Sum_Costo")
                            vRs_Registros.Rows(a)("Programado") += _Dr.Rows(b).Item("Sum_Costo")
                        Case 5
                            vRs_Registros.Rows(a)("c5000") += _Dr.Rows(b).Item("Sum_Costo")
                            vRs_Registros.Rows(a)("Programado") += _Dr.Rows(b).Item("Sum_Costo")
                        Case 6
                            vRs_Registros.Rows(a)("c6000") += _Dr.Rows(b).Item("Sum_Costo")
                            vRs_Registros.Rows(a)("Programado") += _Dr.Rows(b).Item("Sum_Costo")
                        Case 7
                            vRs_Registros.Rows(a)("c7000") += _Dr.Rows(b).Item("Sum_Costo")
                            vRs_Registros.Rows(a)("Programado") += _Dr.Rows(b).Item("Sum_Costo")
                    End Select
                Next
            End If
        Next
        ' Accepts the chapter additions so the rows no longer appear modified.
        vRs_Registros.AcceptChanges()

        'Desplegamos los datos
        odtInfo.lblMensaje.Text = "Configurando vista previa..."
        Application.DoEvents()

        Me.Grid_Registros.DataSource = vRs_Registros

        _Dr.Dispose()
        _Dr = Nothing
        _Sql = Nothing

        _Obj_Datas = New Data_Grid
        ' Thirteen entries, indices 0 to 12, one per column set below.
        ReDim _Rows_Datas(12)
        '                                              Nombre_Columna               Texto_Cabecera               Visible   AutoSize_Modo                              Ancho  Formato    Alineacion
        _Rows_Datas(0).Agregar_Columna("Dependencia", "Dependencia", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleLeft)
        _Rows_Datas(1).Agregar_Columna("Num_Proyecto", "Num. Proy.", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleCenter)
        _Rows_Datas(2).Agregar_Columna("Proyecto", "Proyecto", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleLeft)
        _Rows_Datas(3).Agregar_Columna("Codigo_Presupuestal", "Código presupuestal", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleLeft)
        _Rows_Datas(4).Agregar_Columna("Partida", "Partida", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleLeft)
        _Rows_Datas(5).Agregar_Columna("c1000", "1000", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "c", DataGridViewContentAlignment.MiddleRight)
        _Rows_Datas(6).Agregar_Columna("c2000", "2000", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "c", DataGridViewContentAlignment.MiddleRight)
        _Rows_Datas(7).Agregar_Columna("c3000", "3000", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "c", DataGridViewContentAlignment.MiddleRight)
        _Rows_Datas(8).Agregar_Columna("c4000", "4000", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "c", DataGridViewContentAlignment.MiddleRight)
        _Rows_Datas(9).Agregar_Columna("c5000", "5000", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "c", DataGridViewContentAlignment.MiddleRight)
        _Rows_Datas(10).Agregar_Columna("c6000", "6000", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "c", DataGridViewContentAlignment.MiddleRight)
        _Rows_Datas(11).Agregar_Columna("c7000", "7000", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "c", DataGridViewContentAlignment.MiddleRight)
        _Rows_Datas(12).Agregar_Columna("Programado", "Programado", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "c", DataGridViewContentAlignment.MiddleRight)
        _Obj_Datas._Aplicar_Estilo(Me.Grid_Registros, _Rows_Datas)
        _Rows_Datas = Nothing

        _Obj_Datas = Nothing

        ' The grouping box is enabled only after this report has loaded.
        Me.gbAgrupacion.Enabled = True

        'Cerramos la ventana de mensaje
        odtInfo.Close()
        odtInfo.Dispose()
        odtInfo = Nothing

        ' Reports the number of rows in the merged table.
        Me.lblRegistros.Text = vRs_Registros.Rows.Count.ToString & " registros"
    End Sub
#End Region

End Class
