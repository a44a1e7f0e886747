' Builds three monthly budget summaries on the form: by subdependency, by project, and by project
' and funding source. Each result goes into the shared vRs_Registros table, which is then bound to
' Grid_Registros. Each routine shows a frmMensajes progress window, clears the grid binding, and
' filters its selection table's DefaultView to rows with OK=True. With nothing checked it makes a
' single stored-procedure call with id 0; otherwise it makes one call per checked row and merges
' the results. After loading it applies a Data_Grid column-style array to the grid, closes the
' progress window and writes the row count into lblRegistros.
Imports NorveLor

Partial Public Class frmPresupuestos_Resumen
    Inherits System.Windows.Forms.Form

#Region "resumen mes"
#Region "Subdependencia"
    ''' <summary>
    ''' Fills vRs_Registros with the monthly summary per subdependency. With no subdependency
    ''' checked it makes one call with both parameters set to 0. Otherwise, for each checked
    ''' subdependency, it runs the budget query for the current cycle and then an authorized query
    ''' whose Sum_Autorizado replaces the Autorizado value of the budget's first row before that
    ''' budget is merged.
    ''' </summary>
    Private Sub _Mes_Subdependencias()
        Dim I As Integer
        ' The progress window is shown non-modally, so this method keeps running while it is
        ' visible; it is closed and disposed near the end of the method.
        Dim c_Mensajes As New frmMensajes

        Dim Obj_Dependencias As Procedimientos
        Dim Str_Parametros() As Procedimientos.strucParametros

        Dim Obj_DataGrid As Data_Grid
        Dim Estilo_Column() As Data_Grid.struc_Estilo_Columna


        With c_Mensajes
            .lblMensaje.Text = "Obteniendo información..."
            .Show()
            ' DoEvents lets the message window paint before the database calls below hold the UI
            ' thread.
            Application.DoEvents()
        End With

        ' The grid is unbound before vRs_Registros is replaced. The new table has no columns until
        ' the first fill or Merge gives it the schema of a procedure result.
        Grid_Registros.DataSource = Nothing
        vRs_Registros = New DataTable


        Obj_Dependencias = New Procedimientos
        ' ReDim with upper bound 1 yields two elements, indexes 0 and 1, one for each
        ' stored-procedure parameter.
        ReDim Str_Parametros(1)


        'si NO se han activado subdependencias, buscamos los registros de todas
        vRs_Subdependencias.DefaultView.RowFilter = "OK=True"
        ' The RowFilter stays on the DefaultView after this method returns, so other code reading
        ' vRs_Subdependencias.DefaultView sees only checked rows. A count of 0 means no row has OK
        ' set to True.
        If (vRs_Subdependencias.DefaultView.Count = 0) Then
            ReDim Str_Parametros(1)
            ' In this branch both the cycle and the subdependency id are passed as 0. The loop
            ' branch instead passes the cycle from tsCiclo.Tag.
            Str_Parametros(0).Agregar_Parametros("@Ciclo", 0)
            Str_Parametros(1).Agregar_Parametros("@Id_Subdependencia", 0)
            With Obj_Dependencias
                ' In this branch the result is written straight into vRs_Registros, with no merge
                ' step.
                ._Obtener_Datos(vRs_Registros, _Conexion, "_ResumenPresupuestal_xMes_xIdSubdependencia", Str_Parametros)
                If ._Exito = True Then
                    MsgBox(._Mensaje_Error, MsgBoxStyle.Critical, Me.Text)
                End If
            End With
        Else
            Dim Rs_Presupuesto As New DataTable
            Dim Rs_Aut As New DataTable
            For I = 0 To vRs_Subdependencias.DefaultView.Count - 1

                'mensaje, informando la subdependencia a procesar
                c_Mensajes.lblMensaje.Text = "Obteniendo subdependencias..." & vbCrLf & vbCrLf & (I + 1) & " / " & vRs_Subdependencias.DefaultView.Count
                Application.DoEvents()

                'buscamos el presupuesto para la subdependencia en curso

                Rs_Presupuesto = New DataTable
                ' ReDim without Preserve discards the previous array and creates fresh default
                ' elements, so no parameter values carry over from the previous subdependency.
                ReDim Str_Parametros(1)
                Str_Parametros(0).Agregar_Parametros("@Ciclo", mdiPrincipal.tsCiclo.Tag)
                Str_Parametros(1).Agregar_Parametros("@Id_Subdependencia", vRs_Subdependencias.DefaultView(I)("Id_Subdependencia"))
                'True:= esperamos registros
                With Obj_Dependencias
                    ._Obtener_Datos(Rs_Presupuesto, _Conexion, "_ResumenPresupuestal_xMes_xIdSubdependencia", Str_Parametros)
                    ' The table is merged only on the branch where _Exito is not True, even when
                    ' it came back empty. Because vRs_Registros has no primary key, each Merge
                    ' appends rows, and the first Merge also adds the source columns.
                    If ._Exito = True Then
                        MsgBox(._Mensaje_Error, MsgBoxStyle.Critical, Me.Text)
                    Else
                        ' The authorized query reuses the same two parameters (cycle and
                        ' subdependency). It runs only when the budget query returned at least one
                        ' row.
                        If Rs_Presupuesto.Rows.Count > 0 Then
                            'buscamos el autorizado para esta subdependencia
                            Rs_Aut = New DataTable
                            'True:= esperamos registros
                            Obj_Dependencias._Obtener_Datos(Rs_Aut, _Conexion, "_ResumenPresupuestal_xMes_xIdSubdependencia_Autorizado", Str_Parametros)
                            If ._Exito = True Then
                                MsgBox(._Mensaje_Error, MsgBoxStyle.Critical, Me.Text)
                            ElseIf Rs_Aut.Rows.Count > 0 Then
                                ' Only row 0 receives the authorized total; any further rows keep
                                ' the Autorizado value the procedure returned. For example, a
                                ' Sum_Autorizado of 250000 sets
                                ' Rs_Presupuesto.Rows(0)("Autorizado") to 250000. The budget
                                ' result must contain an Autorizado column for this assignment to
                                ' work.
                                Rs_Presupuesto.Rows(0)("Autorizado") = Rs_Aut.Rows(0)("Sum_Autorizado")
                                ' AcceptChanges marks the edited row Unchanged, so it is merged as
                                ' an unchanged row rather than a modified one.
                                Rs_Presupuesto.AcceptChanges()
                            End If
                        End If
                        'end if de si hay presupuesto para la subdependencia en curso


                        vRs_Registros.Merge(Rs_Presupuesto)
                    End If

                End With

            Next
            ' Marks every accumulated row Unchanged before the table is bound to the grid.
            vRs_Registros.AcceptChanges()

            ' These are the table instances from the last iteration; each earlier iteration
            ' replaced its variable with a new DataTable.
            Rs_Presupuesto.Dispose() : Rs_Presupuesto = Nothing
            Rs_Aut.Dispose() : Rs_Aut = Nothing
        End If


        With c_Mensajes
            ' Shown while the binding and column styling below run; DoEvents repaints the label
            ' first.
            .lblMensaje.Text = "Configurando vista previa..."
            Application.DoEvents()
        End With


        'mostramos los datos
        Grid_Registros.DataSource = vRs_Registros

        'liberamos la clase
        Obj_Dependencias = Nothing


        'configuramos el gris

        Obj_DataGrid = New Data_Grid

        ' Upper bound 15 gives 16 entries, indexes 0 through 15. Each entry's first argument is a
        ' result column name (for example Sum_Enero or Autorizado) and the second is its header.
        ' "c" is the .NET currency format string, used for the amount columns; the text columns
        ' get an empty format.
        ReDim Estilo_Column(15)

        Estilo_Column(0).Agregar_Columna("Subdependencia", "Subdependencia", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleLeft)
        Estilo_Column(1).Agregar_Columna("Num_Proyectos", "Proyectos", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleCenter)
        Estilo_Column(2).Agregar_Columna("Sum_Enero", "Enero", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "c", DataGridViewContentAlignment.MiddleRight)
        Estilo_Column(3).Agregar_Columna("Sum_Febrero", "Febrero", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "c", DataGridViewContentAlignment.MiddleRight)
        Estilo_Column(4).Agregar_Columna("Sum_Marzo", "Marzo", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "c", DataGridViewContentAlignment.MiddleRight)
        Estilo_Column(5).Agregar_Columna("Sum_Abril", "Abril", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "c", DataGridViewContentAlignment.MiddleRight)
        Estilo_Column(6).Agregar_Columna("Sum_Mayo", "Mayo", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "c", DataGridViewContentAlignment.MiddleRight)
        Estilo_Column(7).Agregar_Columna("Sum_Junio", "Junio", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "c", DataGridViewContentAlignment.MiddleRight)
        Estilo_Column(8).Agregar_Columna("Sum_Julio", "Julio", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "c", DataGridViewContentAlignment.MiddleRight)
        Estilo_Column(9).Agregar_Columna("Sum_Agosto", "Agosto", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "c", DataGridViewContentAlignment.MiddleRight)
        Estilo_Column(10).Agregar_Columna("Sum_Septiembre", "Septiembre", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "c", DataGridViewContentAlignment.MiddleRight)
        Estilo_Column(11).Agregar_Columna("Sum_Octubre", "Octubre", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "c", DataGridViewContentAlignment.MiddleRight)
        Estilo_Column(12).Agregar_Columna("Sum_Noviembre", "Noviembre", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "c", DataGridViewContentAlignment.MiddleRight)
        Estilo_Column(13).Agregar_Columna("Sum_Diciembre", "Diciembre", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "c", DataGridViewContentAlignment.MiddleRight)
        Estilo_Column(14).Agregar_Columna("Sum_Programado", "Programado", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "c", DataGridViewContentAlignment.MiddleRight)
        Estilo_Column(15).Agregar_Columna("Autorizado", "Autorizado", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "c", DataGridViewContentAlignment.MiddleRight)

        'estilo
        Obj_DataGrid._Aplicar_Estilo(Grid_Registros, Estilo_Column)

        ' The style array and the Data_Grid helper are released once the style has been applied to
        ' Grid_Registros.
        Estilo_Column = Nothing

        Obj_DataGrid = Nothing


        ' Close hides the progress window and Dispose frees its handle; the variable is then
        ' cleared.
        c_Mensajes.Close()
        c_Mensajes.Dispose()
        c_Mensajes = Nothing


        'mostramos los registros encontradoss
        lblRegistros.Text = vRs_Registros.Rows.Count & " registros"
    End Sub
#End Region

#Region "Proyectos"
    ''' <summary>
    ''' Fills vRs_Registros with the monthly summary per project, using the overload of
    ''' _Obtener_Datos that takes a single parameter name and value. It passes no cycle and makes no
    ''' separate authorized query, so Autorizado is whatever the procedure returns.
    ''' </summary>
    Private Sub _Mes_Proyectos()
        Dim I As Integer
        Dim c_Mensajes As New frmMensajes

        Dim Obj_Proyectos As Procedimientos
        Dim Obj_DataGrid As Data_Grid
        Dim Estilo_Column() As Data_Grid.struc_Estilo_Columna

        With c_Mensajes
            .lblMensaje.Text = "Obteniendo información..."
            .Show()
            Application.DoEvents()
        End With

        Grid_Registros.DataSource = Nothing
        vRs_Registros = New DataTable


        Obj_Proyectos = New Procedimientos

        ' Same selection rule as for subdependencies: only rows with OK=True count, and the filter
        ' stays on vRs_Proyectos.DefaultView afterwards.
        vRs_Proyectos.DefaultView.RowFilter = "OK=True"
        If (vRs_Proyectos.DefaultView.Count = 0) Then 'Projects
            With Obj_Proyectos
                ' With no project checked, @Id_Proyecto is 0 and the single result fills
                ' vRs_Registros directly.
                ._Obtener_Datos(vRs_Registros, _Conexion, "_ResumenPresupuestal_xMes_xIdProyecto", "@Id_Proyecto", 0)
                If ._Exito = True Then
                    MsgBox(._Mensaje_Error, MsgBoxStyle.Critical, Me.Text)
                End If
            End With
        Else
            Dim Rs_Proyecto As New DataTable
            For I = 0 To vRs_Proyectos.DefaultView.Count - 1 'Projects

                'mensaje, informando el proyecto a procesar
                c_Mensajes.lblMensaje.Text = "Obteniendo proyectos..." & vbCrLf & vbCrLf & (I + 1) & " / " & vRs_Proyectos.DefaultView.Count
                Application.DoEvents()

                'buscamos el presupuesto para el proyecto en curso

                Rs_Proyecto = New DataTable
                'True:= esperamos registros
                With Obj_Proyectos
                    ' The project id is read from the filtered view at position I. Each result
                    ' table is fresh, so earlier results are not overwritten before they are
                    ' merged.
                    ._Obtener_Datos(Rs_Proyecto, _Conexion, "_ResumenPresupuestal_xMes_xIdProyecto", "@Id_Proyecto", vRs_Proyectos.DefaultView(I)("Id_Proyecto"))
                    If ._Exito = True Then
                        MsgBox(._Mensaje_Error, MsgBoxStyle.Critical, Me.Text)
                    Else
                        ' Appends this project's rows; the first merge also brings the result
                        ' columns into the schema-less vRs_Registros.
                        vRs_Registros.Merge(Rs_Proyecto)
                    End If

                End With

            Next
            ' All merged rows are marked Unchanged before binding.
            vRs_Registros.AcceptChanges()

            Rs_Proyecto.Dispose() : Rs_Proyecto = Nothing
        End If


        With c_Mensajes
            .lblMensaje.Text = "Configurando vista previa..."
            Application.DoEvents()
        End With


        'mostramos los datos
        Grid_Registros.DataSource = vRs_Registros

        'liberamos la clase
        Obj_Proyectos = Nothing


        'configuramos el gris

        Obj_DataGrid = New Data_Grid

        ' Upper bound 16 gives 17 entries. Compared with the subdependency grid, this one adds the
        ' Dependencia, Num_Proyecto and Proyecto text columns in front of the months.
        ReDim Estilo_Column(16)

        Estilo_Column(0).Agregar_Columna("Dependencia", "Dependencia", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleLeft)
        Estilo_Column(1).Agregar_Columna("Num_Proyecto", "Num. Proy.", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleCenter)
        Estilo_Column(2).Agregar_Columna("Proyecto", "Proyecto", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleLeft)
        Estilo_Column(3).Agregar_Columna("Sum_Enero", "Enero", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "c", DataGridViewContentAlignment.MiddleRight)
        Estilo_Column(4).Agregar_Columna("Sum_Febrero", "Febrero", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "c", DataGridViewContentAlignment.MiddleRight)
        Estilo_Column(5).Agregar_Columna("Sum_Marzo", "Marzo", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "c", DataGridViewContentAlignment.MiddleRight)
        Estilo_Column(6).Agregar_Columna("Sum_Abril", "Abril", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "c", DataGridViewContentAlignment.MiddleRight)
        Estilo_Column(7).Agregar_Columna("Sum_Mayo", "Mayo", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "c", DataGridViewContentAlignment.MiddleRight)
        Estilo_Column(8).Agregar_Columna("Sum_Junio", "Junio", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "c", DataGridViewContentAlignment.MiddleRight)
        Estilo_Column(9).Agregar_Columna("Sum_Julio", "Julio", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "c", DataGridViewContentAlignment.MiddleRight)
        Estilo_Column(10).Agregar_Columna("Sum_Agosto", "Agosto", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "c", DataGridViewContentAlignment.MiddleRight)
        Estilo_Column(11).Agregar_Columna("Sum_Septiembre", "Septiembre", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "c", DataGridViewContentAlignment.MiddleRight)
        Estilo_Column(12).Agregar_Columna("Sum_Octubre", "Octubre", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "c", DataGridViewContentAlignment.MiddleRight)
        Estilo_Column(13).Agregar_Columna("Sum_Noviembre", "Noviembre", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "c", DataGridViewContentAlignment.MiddleRight)
        Estilo_Column(14).Agregar_Columna("Sum_Diciembre", "Diciembre", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "c", DataGridViewContentAlignment.MiddleRight)
        Estilo_Column(15).Agregar_Columna("Sum_Programado", "Programado", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "c", DataGridViewContentAlignment.MiddleRight)
        Estilo_Column(16).Agregar_Columna("Autorizado", "Autorizado", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "c", DataGridViewContentAlignment.MiddleRight)

        'estilo
        Obj_DataGrid._Aplicar_Estilo(Grid_Registros, Estilo_Column)

        Estilo_Column = Nothing

        Obj_DataGrid = Nothing


        c_Mensajes.Close()
        c_Mensajes.Dispose()
        c_Mensajes = Nothing


        'mostramos los registros encontradoss
        lblRegistros.Text = vRs_Registros.Rows.Count & " registros"
    End Sub
#End Region

#Region "Fuentes"
    ''' <summary>
    ''' Fills vRs_Registros with the monthly summary per project and funding source. For each
    ''' checked project it reads the project's rows; then, for each row, it looks up the matching
    ''' project/subfuente record and copies that record's Aportacion into the row's Autorizado
    ''' before merging.
    ''' </summary>
    Private Sub _Mes_Proyectos_Fuentes()
        Dim I, K As Integer
        Dim Co_Proyectos, iProyecto As DataTable
        Dim xStr() As Procedimientos.strucParametros
        Dim c_Mensajes As New frmMensajes

        Dim Obj_Proyectos As Procedimientos
        Dim Obj_DataGrid As Data_Grid
        Dim Estilo_Column() As Data_Grid.struc_Estilo_Columna

        With c_Mensajes
            .lblMensaje.Text = "Obteniendo información..."
            .Show()
            Application.DoEvents()
        End With

        Grid_Registros.DataSource = Nothing
        vRs_Registros = New DataTable


        Obj_Proyectos = New Procedimientos

        ' As in the other two routines, the OK=True filter stays on vRs_Proyectos.DefaultView
        ' after this method returns.
        vRs_Proyectos.DefaultView.RowFilter = "OK=True"
        If (vRs_Proyectos.DefaultView.Count = 0) Then 'Projects

            With Obj_Proyectos
                ' With nothing checked, a single call with id 0 fills vRs_Registros, and no
                ' funding-source lookup is made.
                ._Obtener_Datos(vRs_Registros, _Conexion, "_ResumenPresupuestal_xMes_xProyecto_xFuente", "@Id_Proyecto", 0)
                If ._Exito = True Then
                    MsgBox(._Mensaje_Error, MsgBoxStyle.Critical, Me.Text)
                End If
            End With
        Else
            iProyecto = New DataTable
            ' Co_Proyectos is created here so the Dispose after the loop has an object even if no
            ' project row ever reaches the inner lookup.
            Co_Proyectos = New DataTable
            ReDim xStr(1)
            For I = 0 To vRs_Proyectos.DefaultView.Count - 1 'Projects

                'mensaje, informando el proyecto a procesar
                c_Mensajes.lblMensaje.Text = "Obteniendo proyectos..." & vbCrLf & vbCrLf & (I + 1) & " / " & vRs_Proyectos.DefaultView.Count
                ' DoEvents refreshes the "n / total" counter before the next database call blocks.
                Application.DoEvents()

                'buscamos el presupuesto para el proyecto en curso

                iProyecto = New DataTable
                'True:= esperamos registros
                With Obj_Proyectos
                    ._Obtener_Datos(iProyecto, _Conexion, "_ResumenPresupuestal_xMes_xProyecto_xFuente", "@Id_Proyecto", vRs_Proyectos.DefaultView(I)("Id_Proyecto"))
                    If ._Exito = True Then
                        MsgBox(._Mensaje_Error, MsgBoxStyle.Critical, Me.Text)
                    Else
                        'buscamos las fuentes correspondientes al proyecto encontrado
                        For K = 0 To iProyecto.Rows.Count - 1
                            Co_Proyectos = New DataTable
                            ' A fresh two-element array for each row, so the previous row's
                            ' project and subfuente values are not reused.
                            ReDim xStr(1)
                            xStr(0).Agregar_Parametros("@Id_Proyecto", iProyecto.Rows(K)("Id_Proyecto"))
                            ' Each row supplies its own Id_Proyecto and Id_Subfuente; both columns
                            ' must exist in the project result.
                            xStr(1).Agregar_Parametros("@Id_Subfuente", iProyecto.Rows(K)("Id_Subfuente"))
                            With Obj_Proyectos
                                ._Obtener_Datos(Co_Proyectos, _Conexion, "_Proyectos_Subfuentes_Buscar_xIdProyecto_xIdSubfuente", xStr)
                                ' When the lookup returns rows, Aportacion from the first one
                                ' overwrites Autorizado of row K only. For example, a project
                                ' returning two rows for two subfuentes gets each row's own
                                ' Aportacion. The edited rows stay Modified, and Merge carries
                                ' that state across.
                                If ._Exito = True Then
                                    MsgBox(._Mensaje_Error, MsgBoxStyle.Critical, Me.Text)
                                ElseIf Co_Proyectos.Rows.Count > 0 Then
                                    'en el caso que exista una fuente de financiamiento
                                    iProyecto.Rows(K)("Autorizado") = Co_Proyectos.Rows(0)("Aportacion")
                                End If
                            End With
                        Next

                        ' Appended after every row of this project has been processed, so the
                        ' merged copy already holds the Autorizado values.
                        vRs_Registros.Merge(iProyecto)
                    End If

                End With

            Next
            ' Clears the Modified state left by the Autorizado edits above, so every row is
            ' Unchanged before binding.
            vRs_Registros.AcceptChanges()

            ' Releases the last project and lookup tables and the parameter array.
            iProyecto.Dispose() : iProyecto = Nothing
            Co_Proyectos.Dispose() : Co_Proyectos = Nothing
            xStr = Nothing
        End If


        With c_Mensajes
            .lblMensaje.Text = "Configurando vista previa..."
            Application.DoEvents()
        End With


        'mostramos los datos
        Grid_Registros.DataSource = vRs_Registros

        'liberamos la clase
        Obj_Proyectos = Nothing


        'configuramos el gris

        Obj_DataGrid = New Data_Grid

        ' Upper bound 17 gives 18 entries. This grid adds the Subfuente column, shown with the
        ' header "Fuente", after the project columns.
        ReDim Estilo_Column(17)


        Estilo_Column(0).Agregar_Columna("Dependencia", "Dependencia", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleLeft)
        Estilo_Column(1).Agregar_Columna("Num_Proyecto", "Num. Proy.", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleCenter)
        Estilo_Column(2).Agregar_Columna("Proyecto", "Proyecto", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleLeft)
        Estilo_Column(3).Agregar_Columna("Subfuente", "Fuente", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleLeft)
        Estilo_Column(4).Agregar_Columna("Sum_Enero", "Enero", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "c", DataGridViewContentAlignment.MiddleRight)
        Estilo_Column(5).Agregar_Columna("Sum_Febrero", "Febrero", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "c", DataGridViewContentAlignment.MiddleRight)
        Estilo_Column(6).Agregar_Columna("Sum_Marzo", "Marzo", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "c", DataGridViewContentAlignment.MiddleRight)
        Estilo_Column(7).Agregar_Columna("Sum_Abril", "Abril", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "c", DataGridViewContentAlignment.MiddleRight)
        Estilo_Column(8).Agregar_Columna("Sum_Mayo", "Mayo", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "c", DataGridViewContentAlignment.MiddleRight)
        Estilo_Column(9).Agregar_Columna("Sum_Junio", "Junio", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "c", DataGridViewContentAlignment.MiddleRight)
        Estilo_Column(10).Agregar_Columna("Sum_Julio", "Julio", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "c", DataGridViewContentAlignment.MiddleRight)
        Estilo_Column(11).Agregar_Columna("Sum_Agosto", "Agosto", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "c", DataGridViewContentAlignment.MiddleRight)
        Estilo_Column(12).Agregar_Columna("Sum_Septiembre", "Septiembre", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "c", DataGridViewContentAlignment.MiddleRight)
        Estilo_Column(13).Agregar_Columna("Sum_Octubre", "Octubre", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "c", DataGridViewContentAlignment.MiddleRight)
        Estilo_Column(14).Agregar_Columna("Sum_Noviembre", "Noviembre", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "c", DataGridViewContentAlignment.MiddleRight)
        Estilo_Column(15).Agregar_Columna("Sum_Diciembre", "Diciembre", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "c", DataGridViewContentAlignment.MiddleRight)
        Estilo_Column(16).Agregar_Columna("Sum_Programado", "Programado", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "c", DataGridViewContentAlignment.MiddleRight)
        Estilo_Column(17).Agregar_Columna("Autorizado", "Autorizado", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "c", DataGridViewContentAlignment.MiddleRight)

        'estilo
        Obj_DataGrid._Aplicar_Estilo(Grid_Registros, Estilo_Column)

        Estilo_Column = Nothing

        Obj_DataGrid = Nothing


        ' The progress window is closed only after styling, so it stays visible through the whole
        ' load and configuration.
        c_Mensajes.Close()
        c_Mensajes.Dispose()
        c_Mensajes = Nothing


        'mostramos los registros encontradoss
        lblRegistros.Text = vRs_Registros.Rows.Count & " registros"
    End Sub
#End Region
#End Region

End Class
