' Builds a project control listing in Grid_Registros, keyed either by dependencia or by
' subdependencia. Each method filters its selection table to rows with OK=True. It calls a stored
' procedure once with 0 as the id when nothing is checked, or once per checked row otherwise, and
' merges the results into the form field vRs_Registros. A second pass queries each project's
' subfuentes, writes their numbers into the Fuente column and gathers distinct Subfuente values
' into the form field xFuentes_Lista. The table is then bound to the grid, sixteen column styles
' are applied and lblRegistros shows the row count, while a frmMensajes window reports progress.
Imports NorveLor
Imports System.Data.SqlClient
Imports CrystalDecisions
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource

Partial Public Class frmPresupuestos_Resumen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills vRs_Registros from the checked rows of vRs_Dependencias; all work runs on the UI
    ''' thread, so the progress window is only redrawn at each Application.DoEvents call.
    ''' </summary>
    Private Sub _Control_Dependencias()
        Dim xLeer_Dependencias As DataTable
        Dim vEstilo_Aplicar As Data_Grid.struc_Estilo_Columna()
        Dim oGrid As Data_Grid

        '-Ventana de proceso.-------------
        Dim _Msg As New frmMensajes

        ' The message window is shown before any query and is closed only near the end of the
        ' method, after the grid has been styled.
        _Msg.lblMensaje.Text = "Obteniendo proyectos..."
        _Msg.Show()
        Application.DoEvents()
        '---------------------------------

        Grid_Registros.DataSource = Nothing
        ' The grid is detached first and a new table with no columns is created; its columns come
        ' from what the stored procedure or the first Merge supplies.
        vRs_Registros = New DataTable

        Dim oDatos As New Procedimientos
        Dim vParametros As Procedimientos.strucParametros()

        ' The filter stays on the shared DefaultView after this method returns, so other code
        ' reading vRs_Dependencias.DefaultView sees only checked rows.
        vRs_Dependencias.DefaultView.RowFilter = "OK=True"

        ' With no checked dependencias the procedure is called once with @Id_Dependencia set to 0
        ' and fills vRs_Registros directly; otherwise there is one call per checked row.
        If vRs_Dependencias.DefaultView.Count = 0 Then
            ReDim vParametros(1)

            vParametros(0).Agregar_Parametros("@Id_Dependencia", 0)
            vParametros(1).Agregar_Parametros("@Id_Gestion", _POA_VisionEstrategica_PA_Id_Gestion)

            oDatos._Obtener_Datos(Me.vRs_Registros, _Conexion, "_Proyectos_Control_xIdDependencia", vParametros, True, Nothing)

            ' On failure the message is shown and execution continues with whatever vRs_Registros
            ' holds, so the subfuente pass and grid setup still run.
            If oDatos._Exito = Procedimientos.enumExito._Error Then
                MsgBox(oDatos._Mensaje_Error, MsgBoxStyle.Critical, Me.Text)
            End If
            vParametros = Nothing
        Else

            xLeer_Dependencias = New DataTable

            ' DefaultView.Count reflects the OK=True filter, so the index walks only checked rows;
            ' with three checked rows the label shows 1 / 3, then 2 / 3, then 3 / 3.
            For nDep As Integer = 0 To vRs_Dependencias.DefaultView.Count - 1
                '-Ventana de proceso.-------------
                _Msg.lblMensaje.Text = "Obteniendo dependencias..." & vbCrLf & vbCrLf & CStr(nDep + 1) & " / " & vRs_Dependencias.DefaultView.Count
                Application.DoEvents()
                '---------------------------------

                xLeer_Dependencias = New DataTable

                ' ReDim without Preserve gives a fresh two-element array on each pass, so no
                ' parameter from the previous dependencia is carried over.
                ReDim vParametros(1)

                vParametros(0).Agregar_Parametros("@Id_Dependencia", vRs_Dependencias.DefaultView.Item(nDep).Item("Id_Dependencia"))
                vParametros(1).Agregar_Parametros("@Id_Gestion", _POA_VisionEstrategica_PA_Id_Gestion)

                ' Each call fills its own new DataTable, which keeps one dependencia's results
                ' apart until they are merged.
                oDatos._Obtener_Datos(xLeer_Dependencias, _Conexion, "_Proyectos_Control_xIdDependencia", vParametros, True, Nothing)

                If oDatos._Exito = Procedimientos.enumExito._Error Then
                    MsgBox(oDatos._Mensaje_Error, MsgBoxStyle.Critical, Me.Text)
                Else
                    ' Merge adds any missing columns on the first call, since vRs_Registros starts
                    ' empty, and appends later rows; matching rows are replaced rather than
                    ' appended only if the tables carry a primary key. A dependencia whose call
                    ' fails adds no rows.
                    vRs_Registros.Merge(xLeer_Dependencias)
                End If
                vParametros = Nothing
            Next
            ' Merged rows arrive in the Added state; AcceptChanges marks them Unchanged before the
            ' Fuente column is edited below.
            vRs_Registros.AcceptChanges()

            xLeer_Dependencias.Dispose()
            xLeer_Dependencias = Nothing
        End If

        ' xFuentes_Lista is rebuilt on every call, so it holds only the subfuentes of the projects
        ' now loaded.
        xFuentes_Lista = New ArrayList
        Dim vRs_SubFuentes As New DataTable

        For nR As Integer = 0 To vRs_Registros.Rows.Count - 1
            '-Ventana de proceso.-------------
            _Msg.lblMensaje.Text = "Obteniendo fuentes de financiamiento..." & vbCrLf & vbCrLf & CStr(nR + 1) & " / " & vRs_Registros.Rows.Count
            Application.DoEvents()
            '---------------------------------

            vRs_SubFuentes = New DataTable

            ' One query per project row, so database round trips grow with the row count; every
            ' row needs an Id_Proyecto column.
            oDatos._Obtener_Datos(vRs_SubFuentes, _Conexion, "_Proyectos_Subfuentes_Buscar_xIdProyecto", "@Id_Proyecto", vRs_Registros.Rows(nR).Item("Id_Proyecto"), True, Nothing)

            ' A failed lookup shows a warning and leaves that row's Fuente as the procedure
            ' returned it; the loop goes on with the next project.
            If oDatos._Exito = Procedimientos.enumExito._Error Then
                MsgBox(oDatos._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
            Else
                If vRs_SubFuentes.Rows.Count > 0 Then
                    For nSF As Integer = 0 To vRs_SubFuentes.Rows.Count - 1
                        ' Each Num_Subfuente is appended to the current Fuente value followed by a
                        ' line break. For example, an empty Fuente and subfuentes numbered 2 and 5
                        ' give "2" CRLF "5" CRLF after the loop.
                        vRs_Registros.Rows(nR).Item("Fuente") = vRs_Registros.Rows(nR).Item("Fuente") & vRs_SubFuentes.Rows(nSF).Item("Num_Subfuente") & vbCrLf
                        ' ArrayList.Contains compares with Equals, so a Subfuente value met in
                        ' several projects is stored once, in the order it is first seen.
                        If xFuentes_Lista.Contains(vRs_SubFuentes.Rows(nSF).Item("Subfuente")) = False Then
                            xFuentes_Lista.Add(vRs_SubFuentes.Rows(nSF).Item("Subfuente"))
                        End If
                    Next
                    ' Trim removes the trailing CRLF left by the last append, so the example above
                    ' ends as "2" CRLF "5"; projects with no subfuentes are not touched.
                    vRs_Registros.Rows(nR).Item("Fuente") = vRs_Registros.Rows(nR).Item("Fuente").ToString.Trim
                End If
            End If
        Next
        ' Clears the Modified state set by the Fuente edits, so the bound table shows no pending
        ' changes.
        vRs_Registros.AcceptChanges()
        vRs_SubFuentes.Dispose()
        vRs_SubFuentes = Nothing
        oDatos = Nothing


        '-Actualizando el mensaje de proceso.-------------
        _Msg.lblMensaje.Text = "Configurando vista previa..."
        Application.DoEvents()
        '--------------------------------------------------

        Grid_Registros.DataSource = vRs_Registros

        oGrid = New Data_Grid

        ' An upper bound of 16 - 1 gives indexes 0 to 15, one per Agregar_Columna call below;
        ' adding a column means raising this bound too.
        ReDim vEstilo_Aplicar(16 - 1)

        vEstilo_Aplicar(0).Agregar_Columna("Num_Dependencia", "Num. Dependencia", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleCenter)
        vEstilo_Aplicar(1).Agregar_Columna("Dependencia", "Dependencia", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleLeft)
        vEstilo_Aplicar(2).Agregar_Columna("Num_Subdependencia", "Num. Subdependencia", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleCenter)
        vEstilo_Aplicar(3).Agregar_Columna("Subdependencia", "Subdependencia", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleLeft)
        vEstilo_Aplicar(4).Agregar_Columna("Num_Proyecto", "Num. Proy.", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleCenter)
        vEstilo_Aplicar(5).Agregar_Columna("Proyecto", "Proyecto", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleLeft)
        vEstilo_Aplicar(6).Agregar_Columna("Fuente", "Fuentes", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleCenter)

        vEstilo_Aplicar(7).Agregar_Columna("Estatus", "Estatus", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleCenter)
        vEstilo_Aplicar(8).Agregar_Columna("Identificacion", "Identificación", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleCenter)
        vEstilo_Aplicar(9).Agregar_Columna("Alineacion", "Alineación", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleCenter)
        vEstilo_Aplicar(10).Agregar_Columna("Justificacion", "Justificación", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleCenter)
        vEstilo_Aplicar(11).Agregar_Columna("Tecnica", "Técnica", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleCenter)
        vEstilo_Aplicar(12).Agregar_Columna("Presupuestal", "Presupuestal", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleCenter)
        vEstilo_Aplicar(13).Agregar_Columna("Codigo_Presupuestal", "Control Presup.", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleCenter)


        ' Only these last two entries pass "c" and right alignment; the other fourteen pass an
        ' empty string with centre or left alignment.
        vEstilo_Aplicar(14).Agregar_Columna("Programado", "Programado", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "c", DataGridViewContentAlignment.MiddleRight)
        vEstilo_Aplicar(15).Agregar_Columna("Autorizado", "Autorizado", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "c", DataGridViewContentAlignment.MiddleRight)

        oGrid._Aplicar_Estilo(Grid_Registros, vEstilo_Aplicar)
        vEstilo_Aplicar = Nothing
        oGrid = Nothing

        ' The progress window is closed only here, after the grid has been bound and styled.
        _Msg.Close()
        _Msg.Dispose()
        _Msg = Nothing

        ' The count is taken after both passes, so it includes rows from every successful call.
        lblRegistros.Text = vRs_Registros.Rows.Count & " registros"
    End Sub

    Private Sub _Control_Subdependencias()
        Dim xLeer_Dependencias As DataTable
        Dim vEstilo_Aplicar As Data_Grid.struc_Estilo_Columna()
        Dim oGrid As Data_Grid

        '-Ventana de proceso.-------------
        Dim _Msg As New frmMensajes

        _Msg.lblMensaje.Text = "Obteniendo proyectos..."
        _Msg.Show()
        Application.DoEvents()
        '---------------------------------

        Grid_Registros.DataSource = Nothing
        ' As in the dependencia listing, the grid is detached and a column-less table replaces
        ' vRs_Registros before any query.
        vRs_Registros = New DataTable

        Dim oDatos As New Procedimientos
        Dim vParametros As Procedimientos.strucParametros()

        ' As above, the filter remains on vRs_Subdependencias.DefaultView after the method ends.
        vRs_Subdependencias.DefaultView.RowFilter = "OK=True"

        ' No checked subdependencias means a single call with 0 as @Id_Subdependencia; otherwise
        ' there is one call per checked row, merged below.
        If vRs_Subdependencias.DefaultView.Count = 0 Then
            ReDim vParametros(1)

            vParametros(0).Agregar_Parametros("@Id_Subdependencia", 0)
            vParametros(1).Agregar_Parametros("@Id_Gestion", _POA_VisionEstrategica_PA_Id_Gestion)

            oDatos._Obtener_Datos(Me.vRs_Registros, _Conexion, "_Proyectos_Control_xIdSubdependencia", vParametros, True, Nothing)

            If oDatos._Exito = Procedimientos.enumExito._Error Then
                MsgBox(oDatos._Mensaje_Error, MsgBoxStyle.Critical, Me.Text)
            End If
            vParametros = Nothing
        Else

            ' The variable keeps the name used in the dependencia method but holds the rows of one
            ' subdependencia per pass.
            xLeer_Dependencias = New DataTable

            For nSub As Integer = 0 To vRs_Subdependencias.DefaultView.Count - 1
                '-Ventana de proceso.-------------
                _Msg.lblMensaje.Text = "Obteniendo subdependencias..." & vbCrLf & vbCrLf & CStr(nSub + 1) & " / " & vRs_Subdependencias.DefaultView.Count
                Application.DoEvents()
                '---------------------------------


                xLeer_Dependencias = New DataTable

                ReDim vParametros(1)

                vParametros(0).Agregar_Parametros("@Id_Subdependencia", vRs_Subdependencias.DefaultView.Item(nSub).Item("Id_Subdependencia"))
                vParametros(1).Agregar_Parametros("@Id_Gestion", _POA_VisionEstrategica_PA_Id_Gestion)

                oDatos._Obtener_Datos(xLeer_Dependencias, _Conexion, "_Proyectos_Control_xIdSubdependencia", vParametros, True, Nothing)

                If oDatos._Exito = Procedimientos.enumExito._Error Then
                    MsgBox(oDatos._Mensaje_Error, MsgBoxStyle.Critical, Me.Text)
                Else
                    ' Same merge rule as above: the first merge supplies the columns, and a
                    ' subdependencia whose call fails adds nothing.
                    vRs_Registros.Merge(xLeer_Dependencias)
                End If
                vParametros = Nothing
            Next
            vRs_Registros.AcceptChanges()

            xLeer_Dependencias.Dispose()
            xLeer_Dependencias = Nothing
        End If

        ' Rebuilt here too, so after either method xFuentes_Lista reflects only the current
        ' listing.
        xFuentes_Lista = New ArrayList
        Dim vRs_SubFuentes As New DataTable

        For nR As Integer = 0 To vRs_Registros.Rows.Count - 1
            '-Ventana de proceso.-------------
            _Msg.lblMensaje.Text = "Obteniendo fuentes de financiamiento..." & vbCrLf & vbCrLf & CStr(nR + 1) & " / " & vRs_Registros.Rows.Count
            Application.DoEvents()
            '---------------------------------

            vRs_SubFuentes = New DataTable

            oDatos._Obtener_Datos(vRs_SubFuentes, _Conexion, "_Proyectos_Subfuentes_Buscar_xIdProyecto", "@Id_Proyecto", vRs_Registros.Rows(nR).Item("Id_Proyecto"), True, Nothing)

            If oDatos._Exito = Procedimientos.enumExito._Error Then
                MsgBox(oDatos._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
            Else
                If vRs_SubFuentes.Rows.Count > 0 Then
                    For nSF As Integer = 0 To vRs_SubFuentes.Rows.Count - 1
                        ' Same concatenation as in _Control_Dependencias: numbers joined by CRLF,
                        ' with the trailing break removed after the inner loop.
                        vRs_Registros.Rows(nR).Item("Fuente") = vRs_Registros.Rows(nR).Item("Fuente") & vRs_SubFuentes.Rows(nSF).Item("Num_Subfuente") & vbCrLf
                        If xFuentes_Lista.Contains(vRs_SubFuentes.Rows(nSF).Item("Subfuente")) = False Then
                            xFuentes_Lista.Add(vRs_SubFuentes.Rows(nSF).Item("Subfuente"))
                        End If
                    Next
                    vRs_Registros.Rows(nR).Item("Fuente") = vRs_Registros.Rows(nR).Item("Fuente").ToString.Trim
                End If
            End If
        Next
        vRs_Registros.AcceptChanges()
        vRs_SubFuentes.Dispose()
        vRs_SubFuentes = Nothing
        oDatos = Nothing


        '-Actualizando el mensaje de proceso.-------------
        _Msg.lblMensaje.Text = "Configurando vista previa..."
        Application.DoEvents()
        '--------------------------------------------------

        Grid_Registros.DataSource = vRs_Registros

        oGrid = New Data_Grid

        ' Sixteen styles again, indexes 0 to 15, with the same names as the dependencia listing,
        ' so the grid is styled identically whichever procedure supplied the rows.
        ReDim vEstilo_Aplicar(16 - 1)

        vEstilo_Aplicar(0).Agregar_Columna("Num_Dependencia", "Num. Dependencia", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleCenter)
        vEstilo_Aplicar(1).Agregar_Columna("Dependencia", "Dependencia", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleLeft)
        vEstilo_Aplicar(2).Agregar_Columna("Num_Subdependencia", "Num. Subdependencia", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleCenter)
        vEstilo_Aplicar(3).Agregar_Columna("Subdependencia", "Subdependencia", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleLeft)
        vEstilo_Aplicar(4).Agregar_Columna("Num_Proyecto", "Num. Proy.", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleCenter)
        vEstilo_Aplicar(5).Agregar_Columna("Proyecto", "Proyecto", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleLeft)
        vEstilo_Aplicar(6).Agregar_Columna("Fuente", "Fuentes", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleCenter)

        vEstilo_Aplicar(7).Agregar_Columna("Estatus", "Estatus", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleCenter)
        vEstilo_Aplicar(8).Agregar_Columna("Identificacion", "Identificación", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleCenter)
        vEstilo_Aplicar(9).Agregar_Columna("Alineacion", "Alineación", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleCenter)
        vEstilo_Aplicar(10).Agregar_Columna("Justificacion", "Justificación", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleCenter)
        vEstilo_Aplicar(11).Agregar_Columna("Tecnica", "Técnica", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleCenter)
        vEstilo_Aplicar(12).Agregar_Columna("Presupuestal", "Presupuestal", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleCenter)
        vEstilo_Aplicar(13).Agregar_Columna("Codigo_Presupuestal", "Control Presup.", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleCenter)


        vEstilo_Aplicar(14).Agregar_Columna("Programado", "Programado", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "c", DataGridViewContentAlignment.MiddleRight)
        vEstilo_Aplicar(15).Agregar_Columna("Autorizado", "Autorizado", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "c", DataGridViewContentAlignment.MiddleRight)

        oGrid._Aplicar_Estilo(Grid_Registros, vEstilo_Aplicar)
        vEstilo_Aplicar = Nothing
        oGrid = Nothing

        ' The progress window is closed only after the grid is styled.
        _Msg.Close()
        _Msg.Dispose()
        _Msg = Nothing

        ' Row count after both passes, as in the dependencia listing.
        lblRegistros.Text = vRs_Registros.Rows.Count & " registros"
    End Sub

End Class
