' Builds three budget summary views for the form's shared grid: monthly sums per project and
' budget code, sums by chapter per project, and sums by chapter per institution. Each routine
' shows a progress form, unbinds Grid_Registros, replaces the shared vRs_Registros table with rows
' from stored procedures run through NorveLor.Procedimientos over _Conexion, then binds the table,
' styles the columns with NorveLor.Data_Grid and shows the row count in lblRegistros. A failed
' procedure call is reported in a message box, and the routine carries on afterwards instead of
' stopping. The two chapter views enable gbAgrupacion only when their first query succeeds.
Imports System.Data.SqlClient

Partial Public Class frmPresupuestos_Resumen
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Fills the grid with monthly sums per project and budget code, either from one call with
    ''' project id 0 when no project is checked, or from one call per checked project whose results
    ''' are merged together.
    ''' </summary>
    Private Sub _Mes_Proyectos_Codigos()
        Dim frm As New frmMensajes

        frm.lblMensaje.Text = "Obteniendo información..."
        ' DoEvents is called after each label change so the modeless message form repaints while
        ' the UI thread is blocked by the database calls.
        frm.Show()
        Application.DoEvents()

        ' The grid is unbound before vRs_Registros is replaced, so it never stays bound to a table
        ' that is no longer the form's current one.
        Grid_Registros.DataSource = Nothing
        vRs_Registros = New DataTable


        Dim Comp As New NorveLor.Procedimientos
        ' Only rows whose OK column is True stay visible in the default view, and the filter
        ' remains set on vRs_Proyectos after this method returns.
        vRs_Proyectos.DefaultView.RowFilter = "OK=True"

        If vRs_Proyectos.DefaultView.Count = 0 Then
            ' With no project checked, 0 is sent as @Id_Proyecto and the result goes straight into
            ' vRs_Registros.
            Comp._Obtener_Datos(vRs_Registros, _Conexion, "_ResumenPresupuestal_xMes_xProyecto_xCodigo", "@Id_Proyecto", 0, True)
            If Comp._Exito = Procedimientos.enumExito._Error Then MsgBox(Comp._Mensaje_Error, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, Me.Text)
        Else
            Dim Tabla As New DataTable
            ' Each pass uses a fresh table so a failed call cannot leave rows from the previous
            ' project to be merged again; with three checked projects the label reads 1 / 3, 2 /
            ' 3, 3 / 3.
            For i = 0 To vRs_Proyectos.DefaultView.Count - 1
                frm.lblMensaje.Text = "Obteniendo proyectos..." & vbNewLine & vbNewLine & CStr(i + 1) & " / " & vRs_Proyectos.DefaultView.Count
                Application.DoEvents()

                Tabla = New DataTable
                Comp._Obtener_Datos(Tabla, _Conexion, "_ResumenPresupuestal_xMes_xProyecto_xCodigo", "@Id_Proyecto", vRs_Proyectos.DefaultView.Item(i).Item("Id_Proyecto"), True)
                ' An error for one project shows its message and skips only that project's merge;
                ' the loop goes on with the next one.
                If Comp._Exito = Procedimientos.enumExito._Error Then
                    MsgBox(Comp._Mensaje_Error, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, Me.Text)
                Else
                    ' Merge adds this project's rows, and the schema with them, into the combined
                    ' table, so the first successful call defines the columns of vRs_Registros.
                    vRs_Registros.Merge(Tabla)
                End If
            Next
            ' Marks the merged rows as unchanged so the grid shows them as plain loaded data.
            vRs_Registros.AcceptChanges()
            Tabla.Dispose()
            Tabla = Nothing
        End If


        frm.lblMensaje.Text = "Configurando vista previa..."
        Application.DoEvents()

        Grid_Registros.DataSource = vRs_Registros
        Comp = Nothing

        Dim Grid As New NorveLor.Data_Grid
        ' Columnas(17) declares 18 entries, indices 0 to 17, one per column styled below; the
        ' count must match if a column is added or removed.
        Dim Columnas(17) As NorveLor.Data_Grid.struc_Estilo_Columna

        Columnas(0).Agregar_Columna("Dependencia", "Dependencia", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleLeft)
        Columnas(1).Agregar_Columna("Num_Proyecto", "Num. Proy.", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleCenter)
        Columnas(2).Agregar_Columna("Proyecto", "Proyecto", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleLeft)
        Columnas(3).Agregar_Columna("Codigo_Presupuestal", "Código presupuestal", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleLeft)
        Columnas(4).Agregar_Columna("Partida", "Partida", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleLeft)
        ' The twelve month columns and the Programado total use the "c" currency format and right
        ' alignment; the descriptive columns before them use no format.
        Columnas(5).Agregar_Columna("Sum_Enero", "Enero", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "c", DataGridViewContentAlignment.MiddleRight)
        Columnas(6).Agregar_Columna("Sum_Febrero", "Febrero", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "c", DataGridViewContentAlignment.MiddleRight)
        Columnas(7).Agregar_Columna("Sum_Marzo", "Marzo", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "c", DataGridViewContentAlignment.MiddleRight)
        Columnas(8).Agregar_Columna("Sum_Abril", "Abril", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "c", DataGridViewContentAlignment.MiddleRight)
        Columnas(9).Agregar_Columna("Sum_Mayo", "Mayo", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "c", DataGridViewContentAlignment.MiddleRight)
        Columnas(10).Agregar_Columna("Sum_Junio", "Junio", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "c", DataGridViewContentAlignment.MiddleRight)
        Columnas(11).Agregar_Columna("Sum_Julio", "Julio", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "c", DataGridViewContentAlignment.MiddleRight)
        Columnas(12).Agregar_Columna("Sum_Agosto", "Agosto", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "c", DataGridViewContentAlignment.MiddleRight)
        Columnas(13).Agregar_Columna("Sum_Septiembre", "Septiembre", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "c", DataGridViewContentAlignment.MiddleRight)
        Columnas(14).Agregar_Columna("Sum_Octubre", "Octubre", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "c", DataGridViewContentAlignment.MiddleRight)
        Columnas(15).Agregar_Columna("Sum_Noviembre", "Noviembre", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "c", DataGridViewContentAlignment.MiddleRight)
        Columnas(16).Agregar_Columna("Sum_Diciembre", "Diciembre", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "c", DataGridViewContentAlignment.MiddleRight)
        Columnas(17).Agregar_Columna("Sum_Programado", "Programado", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "c", DataGridViewContentAlignment.MiddleRight)


        ' Styling is applied after binding, since it refers to columns by the names that come from
        ' the procedure's result.
        Grid._Aplicar_Estilo(Grid_Registros, Columnas)
        Columnas = Nothing
        Grid = Nothing

        ' The progress form is closed before the count is shown, and this happens on both the
        ' single-call and the per-project path.
        frm.Close()
        frm.Dispose()
        frm = Nothing

        lblRegistros.Text = CStr(vRs_Registros.Rows.Count) & " registros"
    End Sub
    ''' <summary>
    ''' Fills the grid with sums per chapter for each project from a single procedure call.
    ''' </summary>
    Private Sub _Capitulo()
        Dim frm As New frmMensajes

        frm.lblMensaje.Text = "Obteniendo información..."
        frm.Show()
        Application.DoEvents()

        Grid_Registros.DataSource = Nothing
        vRs_Registros = New DataTable

        Dim Comp As New NorveLor.Procedimientos
        ' Project id 0 is always passed here, so this view does not depend on which projects are
        ' checked.
        Comp._Obtener_Datos(vRs_Registros, _Conexion, "_ResumenPresupuestal_xCapitulo_xIdProyecto", "@Id_Proyecto", 0, True)
        ' On error the grid stays unbound and gbAgrupacion is left as it was; the row count below
        ' still reports whatever vRs_Registros holds.
        If Comp._Exito = Procedimientos.enumExito._Error Then
            MsgBox(Comp._Mensaje_Error, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, Me.Text)
        Else
            frm.lblMensaje.Text = "Configurando vista previa..."
            Application.DoEvents()


            Grid_Registros.DataSource = vRs_Registros

            Dim Grid As New NorveLor.Data_Grid
            ' Twelve entries, indices 0 to 11: three descriptive columns, seven chapter columns
            ' c1000 to c7000, then Programado and Autorizado.
            Dim Columnas(11) As NorveLor.Data_Grid.struc_Estilo_Columna

            Columnas(0).Agregar_Columna("Dependencia", "Dependencia", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleLeft)
            Columnas(1).Agregar_Columna("Num_Proyecto", "Num. Proy.", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleCenter)
            Columnas(2).Agregar_Columna("Proyecto", "Proyecto", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleLeft)
            Columnas(3).Agregar_Columna("c1000", "1000", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "c", DataGridViewContentAlignment.MiddleRight)
            Columnas(4).Agregar_Columna("c2000", "2000", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "c", DataGridViewContentAlignment.MiddleRight)
            Columnas(5).Agregar_Columna("c3000", "3000", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "c", DataGridViewContentAlignment.MiddleRight)
            Columnas(6).Agregar_Columna("c4000", "4000", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "c", DataGridViewContentAlignment.MiddleRight)
            Columnas(7).Agregar_Columna("c5000", "5000", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "c", DataGridViewContentAlignment.MiddleRight)
            Columnas(8).Agregar_Columna("c6000", "6000", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "c", DataGridViewContentAlignment.MiddleRight)
            Columnas(9).Agregar_Columna("c7000", "7000", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "c", DataGridViewContentAlignment.MiddleRight)
            Columnas(10).Agregar_Columna("Programado", "Programado", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "c", DataGridViewContentAlignment.MiddleRight)
            Columnas(11).Agregar_Columna("Autorizado", "Autorizado", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "c", DataGridViewContentAlignment.MiddleRight)

            Grid._Aplicar_Estilo(Grid_Registros, Columnas)
            Columnas = Nothing
            Grid = Nothing

            ' Grouping options become available only once a chapter view has loaded without error.
            gbAgrupacion.Enabled = True
        End If

        frm.Close()
        frm.Dispose()
        frm = Nothing
        Comp = Nothing

        lblRegistros.Text = CStr(vRs_Registros.Rows.Count) & " registros"
    End Sub
    ''' <summary>
    ''' Loads one row per institution for the cycle held in mdiPrincipal.tsCiclo.Tag, then adds
    ''' chapter sums into each row's chapter column and its Programado total.
    ''' </summary>
    Private Sub _Capitulo_Institucion()
        Dim frm As New frmMensajes

        frm.lblMensaje.Text = "Obteniendo información..."
        frm.Show()
        Application.DoEvents()

        Grid_Registros.DataSource = Nothing
        vRs_Registros = New DataTable


        Dim Comp As New NorveLor.Procedimientos
        ' The cycle is passed straight from the main window's toolbar tag without conversion.
        Comp._Obtener_Datos(vRs_Registros, _Conexion, "_ResumenPresupuestal_xCapitulo_xInstitucion", "@Ciclo", mdiPrincipal.tsCiclo.Tag, True)
        If Comp._Exito = Procedimientos.enumExito._Error Then
            MsgBox(Comp._Mensaje_Error, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, Me.Text)
        Else
            Dim Tabla As New DataTable
            ' One pass per institution row; the label counts passes, for example 2 / 5 on the
            ' second of five rows.
            For i = 0 To vRs_Registros.Rows.Count - 1
                frm.lblMensaje.Text = "Obteniendo información..." & vbNewLine & vbNewLine & CStr(i + 1) & " / " & vRs_Registros.Rows.Count
                Application.DoEvents()

                Tabla = New DataTable
                ' On each pass the sums procedure is called with the same @Ciclo value as the
                ' first query, and its rows are added to the current institution row.
                Comp._Obtener_Datos(Tabla, _Conexion, "_ResumenPresupuestal_xCapituloSumas", "@Ciclo", mdiPrincipal.tsCiclo.Tag, True)
                If Comp._Exito = Procedimientos.enumExito._Error Then
                    ' A failed sums call is shown as a warning rather than a critical error, and
                    ' that institution row keeps the values it was loaded with.
                    MsgBox(Comp._Mensaje_Error, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, Me.Text)
                Else
                    Dim vCapitulo As Object
                    ' Each sums row adds Sum_Costo to both the matching chapter column and
                    ' Programado; a row with Capitulo 3 and Sum_Costo 500 raises c3000 and
                    ' Programado by 500 each.
                    For z = 0 To Tabla.Rows.Count - 1
                        vCapitulo = Tabla.Rows(z).Item("Capitulo")

                        ' Only chapter values 1 to 7 are matched; any other value adds nothing to
                        ' the row.
                        If vCapitulo = 1 Then
                            vRs_Registros.Rows(i).Item("c1000") = vRs_Registros.Rows(i).Item("c1000") + Tabla.Rows(z).Item("Sum_Costo")
                            vRs_Registros.Rows(i).Item("Programado") = vRs_Registros.Rows(i).Item("Programado") + Tabla.Rows(z).Item("Sum_Costo")

                        ElseIf vCapitulo = 2 Then
                            vRs_Registros.Rows(i).Item("c2000") = vRs_Registros.Rows(i).Item("c2000") + Tabla.Rows(z).Item("Sum_Costo")
                            vRs_Registros.Rows(i).Item("Programado") = vRs_Registros.Rows(i).Item("Programado") + Tabla.Rows(z).Item("Sum_Costo")

                        ElseIf vCapitulo = 3 Then
                            vRs_Registros.Rows(i).Item("c3000") = vRs_Registros.Rows(i).Item("c3000") + Tabla.Rows(z).Item("Sum_Costo")
                            vRs_Registros.Rows(i).Item("Programado") = vRs_Registros.Rows(i).Item("Programado") + Tabla.Rows(z).Item("Sum_Costo")

                        ElseIf vCapitulo = 4 Then
                            vRs_Registros.Rows(i).Item("c4000") = vRs_Registros.Rows(i).Item("c4000") + Tabla.Rows(z).Item("Sum_Costo")
                            vRs_Registros.Rows(i).Item("Programado") = vRs_Registros.Rows(i).Item("Programado") + Tabla.Rows(z).Item("Sum_Costo")

                        ElseIf vCapitulo = 5 Then
                            vRs_Registros.Rows(i).Item("c5000") = vRs_Registros.Rows(i).Item("c5000") + Tabla.Rows(z).Item("Sum_Costo")
                            vRs_Registros.Rows(i).Item("Programado") = vRs_Registros.Rows(i).Item("Programado") + Tabla.Rows(z).Item("Sum_Costo")

                        ElseIf vCapitulo = 6 Then
                            vRs_Registros.Rows(i).Item("c6000") = vRs_Registros.Rows(i).Item("c6000") + Tabla.Rows(z).Item("Sum_Costo")
                            vRs_Registros.Rows(i).Item("Programado") = vRs_Registros.Rows(i).Item("Programado") + Tabla.Rows(z).Item("Sum_Costo")

                        ElseIf vCapitulo = 7 Then
                            vRs_Registros.Rows(i).Item("c7000") = vRs_Registros.Rows(i).Item("c7000") + Tabla.Rows(z).Item("Sum_Costo")
                            vRs_Registros.Rows(i).Item("Programado") = vRs_Registros.Rows(i).Item("Programado") + Tabla.Rows(z).Item("Sum_Costo")
                        End If
                    Next
                End If
            Next
            ' Accepting the edits leaves the summed rows unchanged in state before the grid is
            ' bound.
            vRs_Registros.AcceptChanges()


            frm.lblMensaje.Text = "Configurando vista previa..."
            Application.DoEvents()

            ' Only the table from the last pass is disposed here, since every earlier one was
            ' replaced by a new table inside the loop.
            Grid_Registros.DataSource = vRs_Registros
            Tabla.Dispose()
            Tabla = Nothing

            Dim Grid As New NorveLor.Data_Grid
            ' Eleven entries, indices 0 to 10; the authorized column here is named Sum_Autorizado,
            ' unlike Autorizado in the per-project chapter view.
            Dim Columnas(10) As NorveLor.Data_Grid.struc_Estilo_Columna

            Columnas(0).Agregar_Columna("Institucion", "Institución", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleLeft)
            Columnas(1).Agregar_Columna("Num_Proyectos", "Proyectos", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleCenter)
            Columnas(2).Agregar_Columna("c1000", "1000", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "c", DataGridViewContentAlignment.MiddleRight)
            Columnas(3).Agregar_Columna("c2000", "2000", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "c", DataGridViewContentAlignment.MiddleRight)
            Columnas(4).Agregar_Columna("c3000", "3000", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "c", DataGridViewContentAlignment.MiddleRight)
            Columnas(5).Agregar_Columna("c4000", "4000", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "c", DataGridViewContentAlignment.MiddleRight)
            Columnas(6).Agregar_Columna("c5000", "5000", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "c", DataGridViewContentAlignment.MiddleRight)
            Columnas(7).Agregar_Columna("c6000", "6000", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "c", DataGridViewContentAlignment.MiddleRight)
            Columnas(8).Agregar_Columna("c7000", "7000", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "c", DataGridViewContentAlignment.MiddleRight)
            Columnas(9).Agregar_Columna("Programado", "Programado", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "c", DataGridViewContentAlignment.MiddleRight)
            Columnas(10).Agregar_Columna("Sum_Autorizado", "Autorizado", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "c", DataGridViewContentAlignment.MiddleRight)

            Grid._Aplicar_Estilo(Grid_Registros, Columnas)
            Columnas = Nothing
            Grid = Nothing
            gbAgrupacion.Enabled = True
        End If

        frm.Close()
        frm.Dispose()
        frm = Nothing
        Comp = Nothing

        ' The count is the number of institution rows from the first query, since the summing loop
        ' edits rows without adding any.
        lblRegistros.Text = CStr(vRs_Registros.Rows.Count) & " registros"
    End Sub
End Class
