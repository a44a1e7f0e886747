' Fills Grid_Registros with summary rows from stored procedures, chosen by two radio groups: rbMes
' or rbCapitulo, and an organisational level (rbInstitucion, rbDependencia, rbSubdependencia,
' rbProyecto). Every selection change calls _Consultar_Registros, which runs exactly one query
' routine. Each query routine builds a new vRs_Registros through NorveLor.Procedimientos, binds it
' to the grid and styles its columns through NorveLor.Data_Grid, with a frmMensajes window showing
' progress. The dependency, subdependency and project levels first open
' frmPresupuestos_Resumen_Agrupar modally on the shared tables vRs_Dependencias,
' vRs_Subdependencias and vRs_Proyectos, and each level enables the next only when its table's
' DefaultView has rows. _Configurar_Control_Proyectos sets vControl_Proyectos, which sends every
' later query to the _Control_ routines instead.
Partial Public Class frmPresupuestos_Resumen
    Inherits System.Windows.Forms.Form

#Region "Variables"

#End Region

#Region "Procedimientos"
    ''' <summary>
    ''' Call this before the user picks a grouping. Once vControl_Proyectos is True,
    ''' _Consultar_Registros checks it before rbMes and rbCapitulo, so the _Control_ routines run
    ''' whichever of those is checked.
    ''' </summary>
    Public Sub _Configurar_Control_Proyectos()
        vControl_Proyectos = True

        ' In this mode only the grouping box stays usable; the presentation and detail boxes are
        ' hidden rather than disabled.
        gbPresentacion.Visible = False
        gbDetalle.Visible = False
        ' The grouping options read vRs_Registros, which no query has filled yet here.
        If IsNothing(vRs_Registros) Then vRs_Registros = New DataTable
        ' Enabled here directly because no query has run yet; in normal mode _Mes enables this box
        ' only after a successful query.
        gbAgrupacion.Enabled = True
    End Sub

#End Region

#Region "Eventos"
    ''' <summary>
    ''' CheckedChanged fires both on the button being unchecked and on the one being checked, so the
    ''' Checked test stops a radio switch from querying twice.
    ''' </summary>
    Private Sub rbMes_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbMes.CheckedChanged
        If rbMes.Checked = True Then
            _Consultar_Registros()
        End If
    End Sub

    ''' <summary>
    ''' Same guard as rbMes: only the newly checked button triggers the single re-query.
    ''' </summary>
    Private Sub rbCapitulo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbCapitulo.CheckedChanged
        If rbCapitulo.Checked = True Then
            _Consultar_Registros()
        End If
    End Sub

    ''' <summary>
    ''' The institution level has no sub-selection, so the lower levels are locked and the filter
    ''' button is hidden before querying.
    ''' </summary>
    Private Sub rbInstitucion_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbInstitucion.CheckedChanged
        If rbInstitucion.Checked = True Then
            rbSubdependencia.Enabled = False
            rbProyecto.Enabled = False

            cmdFiltro_Agrupar.Visible = False

            _Consultar_Registros()
        End If
    End Sub

    ''' <summary>
    ''' Dependency level: the user picks dependencies in a modal dialog, then the grid is re-queried
    ''' for that selection. Subdependency becomes available only after this step.
    ''' </summary>
    Private Sub rbDependencia_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbDependencia.CheckedChanged
        If rbDependencia.Checked = True Then
            Dim Formulario As frmPresupuestos_Resumen_Agrupar

            ' Lower levels are locked first because any earlier subdependency or project choice
            ' was tied to the previous dependency selection.
            rbSubdependencia.Enabled = False
            rbProyecto.Enabled = False


            ' vRs_Registros holds a table from the query routines or _Configurar_Control_Proyectos.
            ' Clearing it empties the grid while the selection dialog is open.
            If vRs_Registros.Rows.Count > 0 Then
                vRs_Registros.Rows.Clear()
            End If

            Formulario = New frmPresupuestos_Resumen_Agrupar
            ' All three selection tables go to the dialog together with the level to edit.
            ' _Mes_Dependencias later reads the selection back from vRs_Dependencias by filtering
            ' on OK=True.
            Formulario._Configurar(vRs_Dependencias, vRs_Subdependencias, vRs_Proyectos, frmPresupuestos_Resumen_Agrupar.enumTipo.Dependencia)
            ' ShowDialog blocks until the user closes the dialog, so the query below always sees
            ' the finished selection. Close and Dispose then release the dialog's window
            ' resources.
            Formulario.ShowDialog()
            Formulario.Close()
            Formulario.Dispose()
            Formulario = Nothing


            ' The filter button is labelled with the current level so the user can see which
            ' selection it refers to.
            cmdFiltro_Agrupar.Text = "Dependencias"
            cmdFiltro_Agrupar.Visible = True

            _Consultar_Registros()

            ' When the rbMes branch ran, _Mes_Dependencias leaves RowFilter "OK=True" on this
            ' view, so the count is the number of marked dependencies. For example, 0 marked keeps
            ' rbSubdependencia disabled and 2 marked enables it.
            If vRs_Dependencias.DefaultView.Count > 0 Then
                rbSubdependencia.Enabled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Mirrors the dependency handler one level down. It re-opens the dialog in Subdependencia mode
    ''' and unlocks rbProyecto only when the subdependency view has rows.
    ''' </summary>
    Private Sub rbSubdependencia_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbSubdependencia.CheckedChanged
        If rbSubdependencia.Checked = True Then
            Dim Formulario As frmPresupuestos_Resumen_Agrupar

            ' rbDependencia is left enabled here, because subdependencies are chosen within the
            ' dependency selection made at the previous level.
            rbProyecto.Enabled = False


            If vRs_Registros.Rows.Count > 0 Then
                vRs_Registros.Rows.Clear()
            End If

            Formulario = New frmPresupuestos_Resumen_Agrupar
            ' The dependency table is passed again alongside the subdependency table, so the
            ' dialog has the dependency selection available while editing this level.
            Formulario._Configurar(vRs_Dependencias, vRs_Subdependencias, vRs_Proyectos, frmPresupuestos_Resumen_Agrupar.enumTipo.Subdependencia)
            Formulario.ShowDialog()
            Formulario.Close()
            Formulario.Dispose()
            Formulario = Nothing


            cmdFiltro_Agrupar.Text = "Subdependencias"
            cmdFiltro_Agrupar.Visible = True

            _Consultar_Registros()

            ' The test reads whatever RowFilter the just-run query left on vRs_Subdependencias, so
            ' the enabling follows the query, not the dialog alone.
            If vRs_Subdependencias.DefaultView.Count > 0 Then
                rbProyecto.Enabled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Deepest level: no further radio button is unlocked afterwards. The re-query also consults
    ''' chkFuente and chkCodigos to choose the project variant.
    ''' </summary>
    Private Sub rbProyecto_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbProyecto.CheckedChanged
        If rbProyecto.Checked = True Then
            Dim Formulario As frmPresupuestos_Resumen_Agrupar


            If vRs_Registros.Rows.Count > 0 Then
                vRs_Registros.Rows.Clear()
            End If

            Formulario = New frmPresupuestos_Resumen_Agrupar
            ' Opens the same dialog in Proyecto mode, over the same three tables.
            Formulario._Configurar(vRs_Dependencias, vRs_Subdependencias, vRs_Proyectos, frmPresupuestos_Resumen_Agrupar.enumTipo.Proyecto)
            Formulario.ShowDialog()
            Formulario.Close()
            Formulario.Dispose()
            Formulario = Nothing


            cmdFiltro_Agrupar.Text = "Proyectos"
            cmdFiltro_Agrupar.Visible = True

            ' Runs after the dialog closes, so the project selection is already in place.
            _Consultar_Registros()
        End If
    End Sub


#End Region

#Region "Funciones"
    ''' <summary>
    ''' Single entry point for every refresh. The outer test picks a family of routines and the
    ''' inner tests pick the level. If neither rbMes nor rbCapitulo is checked and control mode is
    ''' off, nothing runs and the grid keeps its current contents.
    ''' </summary>
    Private Sub _Consultar_Registros()
        'Agrupazion
        If vControl_Proyectos = True Then
            ' In control mode the chkFuente and chkCodigos options play no part, and with no level
            ' checked no routine runs.
            If rbInstitucion.Checked = True Then
                _Control_Institucion()

            ElseIf rbDependencia.Checked = True Then
                _Control_Dependencias()

            ElseIf rbSubdependencia.Checked = True Then
                _Control_Subdependencias()

            ElseIf rbProyecto.Checked = True Then
                _Control_Proyectos()
            End If

        ElseIf rbMes.Checked = True Then
            If rbInstitucion.Checked = True Then
                _Mes_Institucion()

            ElseIf rbDependencia.Checked = True Then
                _Mes_Dependencias()

            ElseIf rbSubdependencia.Checked = True Then
                _Mes_Subdependencias()

            ElseIf rbProyecto.Checked = True Then
                ' If both boxes are checked, chkFuente wins because it is tested first. With
                ' neither checked, the plain project routine runs.
                If chkFuente.Checked = True Then
                    _Mes_Proyectos_Fuentes()

                ElseIf chkCodigos.Checked = True Then
                    _Mes_Proyectos_Codigos()

                Else
                    _Mes_Proyectos()
                End If

            Else
                ' No level is checked here, which is the state before the user picks one. The base
                ' _Mes query then fills the grid.
                _Mes()
            End If


        ElseIf rbCapitulo.Checked = True Then
            If rbInstitucion.Checked = True Then
                _Capitulo_Institucion()

            ElseIf rbDependencia.Checked = True Then
                _Capitulo_Dependencias()

            ElseIf rbSubdependencia.Checked = True Then
                _Capitulo_Subdependencias()

            ElseIf rbProyecto.Checked = True Then
                If chkFuente.Checked = True Then
                    _Capitulo_Proyectos_Fuentes()

                ElseIf chkCodigos.Checked = True Then
                    _Capitulo_Proyectos_Codigos()

                Else
                    _Capitulo_Proyectos()
                End If

            Else
                _Capitulo()
            End If

        End If

    End Sub

    ''' <summary>
    ''' Base month query with no level selected. On success it also enables gbAgrupacion so a level
    ''' can be picked. On failure the grid stays unbound and the label reads 0 registros.
    ''' </summary>
    Private Sub _Mes()
        Dim Formulario As frmMensajes = New frmMensajes
        Dim Obj_Datos As NorveLor.Data_Grid
        Dim Estilo_Columnas() As NorveLor.Data_Grid.struc_Estilo_Columna

        Formulario.lblMensaje.Text = "Obteniendo información..."
        ' Show plus DoEvents lets the progress window paint before the query blocks the UI thread.
        ' Without DoEvents the message would not appear until the work finished.
        Formulario.Show()
        Application.DoEvents()

        ' The grid is unbound before vRs_Registros is replaced, so it stops displaying the old
        ' table during the query.
        Grid_Registros.DataSource = Nothing


        vRs_Registros = New DataTable


        Dim Consulta As NorveLor.Procedimientos
        Consulta = New NorveLor.Procedimientos
        ' Passes 0 for @Id_Proyecto. The last argument and the filling of vRs_Registros in place
        ' are handled inside NorveLor.Procedimientos.
        Consulta._Obtener_Datos(vRs_Registros, _Conexion, "_ResumenPresupuestal_xMes_xIdProyecto", "@Id_Proyecto", 0, True)

        ' Results are checked through _Exito and _Mensaje_Error rather than by catching an
        ' exception, and the same pattern is used after every query in this form.
        If Consulta._Exito = False Then
            MsgBox(Consulta._Mensaje_Error, MsgBoxStyle.Critical, Me.Text)
        Else
            ' Marks the freshly loaded rows as Unchanged, so they are not treated as pending
            ' edits.
            vRs_Registros.AcceptChanges()


            Formulario.lblMensaje.Text = "Configurando vista previa..."
            Application.DoEvents()

            Grid_Registros.DataSource = vRs_Registros


            Obj_Datos = New NorveLor.Data_Grid
            ' ReDim 16 gives indexes 0 to 16, that is 17 column styles: three identifying columns,
            ' twelve monthly sums, Programado and Autorizado. Resizing this array and adding an
            ' Agregar_Columna line must go together.
            ReDim Estilo_Columnas(16)
            Estilo_Columnas(0).Agregar_Columna("Dependencia", "Dependencia", True, DataGridViewAutoSizeColumnMode.AllCells, Nothing, , DataGridViewContentAlignment.MiddleLeft)
            Estilo_Columnas(1).Agregar_Columna("Num_Proyecto", "Num. Proy.", True, DataGridViewAutoSizeColumnMode.AllCells, Nothing, , DataGridViewContentAlignment.MiddleCenter)
            Estilo_Columnas(2).Agregar_Columna("Proyecto", "Proyecto", True, DataGridViewAutoSizeColumnMode.AllCells, Nothing, , DataGridViewContentAlignment.MiddleLeft)
            Estilo_Columnas(3).Agregar_Columna("Sum_Enero", "Enero", True, DataGridViewAutoSizeColumnMode.AllCells, Nothing, , DataGridViewContentAlignment.MiddleRight)
            Estilo_Columnas(4).Agregar_Columna("Sum_Febrero", "Febrero", True, DataGridViewAutoSizeColumnMode.AllCells, Nothing, , DataGridViewContentAlignment.MiddleRight)
            Estilo_Columnas(5).Agregar_Columna("Sum_Marzo", "Marzo", True, DataGridViewAutoSizeColumnMode.AllCells, Nothing, , DataGridViewContentAlignment.MiddleRight)
            Estilo_Columnas(6).Agregar_Columna("Sum_Abril", "Abril", True, DataGridViewAutoSizeColumnMode.AllCells, Nothing, , DataGridViewContentAlignment.MiddleRight)
            Estilo_Columnas(7).Agregar_Columna("Sum_Mayo", "Mayo", True, DataGridViewAutoSizeColumnMode.AllCells, Nothing, , DataGridViewContentAlignment.MiddleRight)
            Estilo_Columnas(8).Agregar_Columna("Sum_Junio", "Junio", True, DataGridViewAutoSizeColumnMode.AllCells, Nothing, , DataGridViewContentAlignment.MiddleRight)
            Estilo_Columnas(9).Agregar_Columna("Sum_Julio", "Julio", True, DataGridViewAutoSizeColumnMode.AllCells, Nothing, , DataGridViewContentAlignment.MiddleRight)
            Estilo_Columnas(10).Agregar_Columna("Sum_Agosto", "Agosto", True, DataGridViewAutoSizeColumnMode.AllCells, Nothing, , DataGridViewContentAlignment.MiddleRight)
            Estilo_Columnas(11).Agregar_Columna("Sum_Septiembre", "Septiembre", True, DataGridViewAutoSizeColumnMode.AllCells, Nothing, , DataGridViewContentAlignment.MiddleRight)
            Estilo_Columnas(12).Agregar_Columna("Sum_Octubre", "Octubre", True, DataGridViewAutoSizeColumnMode.AllCells, Nothing, , DataGridViewContentAlignment.MiddleRight)
            Estilo_Columnas(13).Agregar_Columna("Sum_Noviembre", "Noviembre", True, DataGridViewAutoSizeColumnMode.AllCells, Nothing, , DataGridViewContentAlignment.MiddleRight)
            Estilo_Columnas(14).Agregar_Columna("Sum_Diciembre", "Diciembre", True, DataGridViewAutoSizeColumnMode.AllCells, Nothing, , DataGridViewContentAlignment.MiddleRight)
            ' The "c" argument is used here only on the last two columns, while the monthly sums
            ' pass no format.
            Estilo_Columnas(15).Agregar_Columna("Sum_Programado", "Programado", True, DataGridViewAutoSizeColumnMode.AllCells, Nothing, "c", DataGridViewContentAlignment.MiddleRight)
            Estilo_Columnas(16).Agregar_Columna("Autorizado", "Autorizado", True, DataGridViewAutoSizeColumnMode.AllCells, Nothing, "c", DataGridViewContentAlignment.MiddleRight)
            Obj_Datos._Aplicar_Estilo(Grid_Registros, Estilo_Columnas)
            Erase Estilo_Columnas
            Obj_Datos = Nothing


            ' The grouping box is unlocked only after a query has succeeded.
            gbAgrupacion.Enabled = True
        End If


        Formulario.Close()
        Formulario.Dispose()
        Formulario = Nothing

        Consulta = Nothing

        ' Runs on both the success and failure paths, because vRs_Registros was replaced with a
        ' new table before the query and is never Nothing here.
        lblRegistros.Text = vRs_Registros.Rows.Count & " registros"
    End Sub

    ''' <summary>
    ''' Institution level for the cycle held in mdiPrincipal.tsCiclo.Tag. The authorized total comes
    ''' from a second procedure and is written into the first result row before binding.
    ''' </summary>
    Private Sub _Mes_Institucion()
        Dim Formulario As frmMensajes = New frmMensajes
        Dim Obj_Datos As NorveLor.Data_Grid
        Dim Estilo_Columnas() As NorveLor.Data_Grid.struc_Estilo_Columna
        Dim vRs_Auxiliar As DataTable

        Formulario.lblMensaje.Text = "Obteniendo información..."
        Formulario.Show()
        Application.DoEvents()

        Grid_Registros.DataSource = Nothing


        vRs_Registros = New DataTable


        Dim Consulta As NorveLor.Procedimientos
        Consulta = New NorveLor.Procedimientos
        ' The cycle comes from the Tag of the main window's status item, so it is read from that
        ' item when the query runs.
        Consulta._Obtener_Datos(vRs_Registros, _Conexion, "_ResumenPresupuestal_xMes_xInstitucion", "@Ciclo", mdiPrincipal.tsCiclo.Tag, True)

        If Consulta._Exito = False Then
            MsgBox(Consulta._Mensaje_Error, MsgBoxStyle.Critical, Me.Text)
        Else

            'Extrayendo monto autorizado
            If vRs_Registros.Rows.Count > 0 Then
                ' The second query runs only when the first returned rows, because its value needs
                ' a row to go into.
                vRs_Auxiliar = New DataTable
                Consulta._Obtener_Datos(vRs_Auxiliar, _Conexion, "_ResumenPresupuestal_xMes_xInstitucion_Autorizado", "@Ciclo", mdiPrincipal.tsCiclo.Tag, True)

                If Consulta._Exito = False Then
                    MsgBox(Consulta._Mensaje_Error, MsgBoxStyle.Critical, Me.Text)
                Else
                    If vRs_Auxiliar.Rows.Count > 0 Then
                        ' Only row 0 receives Sum_Autorizado. If the second query returns no rows
                        ' or fails, Autorizado keeps whatever the first query returned.
                        vRs_Registros.Rows(0).Item("Autorizado") = vRs_Auxiliar.Rows(0).Item("Sum_Autorizado")
                    End If
                End If

                ' Disposed on both the success and error paths, since it was created before the
                ' second query ran.
                vRs_Auxiliar.Dispose()
                vRs_Auxiliar = Nothing
            End If


            'Aceptando cambios
            vRs_Registros.AcceptChanges()

            Formulario.lblMensaje.Text = "Configurando vista previa..."
            Application.DoEvents()

            Grid_Registros.DataSource = vRs_Registros

            Obj_Datos = New NorveLor.Data_Grid
            ' 16 styles, indexes 0 to 15. Unlike _Mes, every numeric column here, including the
            ' monthly sums, uses the "c" format.
            ReDim Estilo_Columnas(15)
            Estilo_Columnas(0).Agregar_Columna("Institucion", "Institución", True, DataGridViewAutoSizeColumnMode.AllCells, Nothing, , DataGridViewContentAlignment.MiddleLeft)
            Estilo_Columnas(1).Agregar_Columna("Num_Proyectos", "Proyectos", True, DataGridViewAutoSizeColumnMode.AllCells, Nothing, , DataGridViewContentAlignment.MiddleCenter)
            Estilo_Columnas(2).Agregar_Columna("Sum_Enero", "Enero", True, DataGridViewAutoSizeColumnMode.AllCells, Nothing, "c", DataGridViewContentAlignment.MiddleRight)
            Estilo_Columnas(3).Agregar_Columna("Sum_Febrero", "Febrero", True, DataGridViewAutoSizeColumnMode.AllCells, Nothing, "c", DataGridViewContentAlignment.MiddleRight)
            Estilo_Columnas(4).Agregar_Columna("Sum_Marzo", "Marzo", True, DataGridViewAutoSizeColumnMode.AllCells, Nothing, "c", DataGridViewContentAlignment.MiddleRight)
            Estilo_Columnas(5).Agregar_Columna("Sum_Abril", "Abril", True, DataGridViewAutoSizeColumnMode.AllCells, Nothing, "c", DataGridViewContentAlignment.MiddleRight)
            Estilo_Columnas(6).Agregar_Columna("Sum_Mayo", "Mayo", True, DataGridViewAutoSizeColumnMode.AllCells, Nothing, "c", DataGridViewContentAlignment.MiddleRight)
            Estilo_Columnas(7).Agregar_Columna("Sum_Junio", "Junio", True, DataGridViewAutoSizeColumnMode.AllCells, Nothing, "c", DataGridViewContentAlignment.MiddleRight)
            Estilo_Columnas(8).Agregar_Columna("Sum_Julio", "Julio", True, DataGridViewAutoSizeColumnMode.AllCells, Nothing, "c", DataGridViewContentAlignment.MiddleRight)
            Estilo_Columnas(9).Agregar_Columna("Sum_Agosto", "Agosto", True, DataGridViewAutoSizeColumnMode.AllCells, Nothing, "c", DataGridViewContentAlignment.MiddleRight)
            Estilo_Columnas(10).Agregar_Columna("Sum_Septiembre", "Septiembre", True, DataGridViewAutoSizeColumnMode.AllCells, Nothing, "c", DataGridViewContentAlignment.MiddleRight)
            Estilo_Columnas(11).Agregar_Columna("Sum_Octubre", "Octubre", True, DataGridViewAutoSizeColumnMode.AllCells, Nothing, "c", DataGridViewContentAlignment.MiddleRight)
            Estilo_Columnas(12).Agregar_Columna("Sum_Noviembre", "Noviembre", True, DataGridViewAutoSizeColumnMode.AllCells, Nothing, "c", DataGridViewContentAlignment.MiddleRight)
            Estilo_Columnas(13).Agregar_Columna("Sum_Diciembre", "Diciembre", True, DataGridViewAutoSizeColumnMode.AllCells, Nothing, "c", DataGridViewContentAlignment.MiddleRight)
            Estilo_Columnas(14).Agregar_Columna("Sum_Programado", "Programado", True, DataGridViewAutoSizeColumnMode.AllCells, Nothing, "c", DataGridViewContentAlignment.MiddleRight)
            Estilo_Columnas(15).Agregar_Columna("Autorizado", "Autorizado", True, DataGridViewAutoSizeColumnMode.AllCells, Nothing, "c", DataGridViewContentAlignment.MiddleRight)
            Obj_Datos._Aplicar_Estilo(Grid_Registros, Estilo_Columnas)
            Erase Estilo_Columnas
            Obj_Datos = Nothing

        End If

        Formulario.Close()
        Formulario.Dispose()
        Formulario = Nothing

        Consulta = Nothing

        ' The count reflects whatever ended up in vRs_Registros, including 0 when the first query
        ' failed.
        lblRegistros.Text = vRs_Registros.Rows.Count & " registros"
    End Sub

    ''' <summary>
    ''' Dependency level. It runs one query per dependency marked OK in vRs_Dependencias, adds each
    ''' result's authorized total, and merges all results into vRs_Registros. Binding and styling
    ''' run whether or not the queries succeeded, and gbAgrupacion is not changed here.
    ''' </summary>
    Private Sub _Mes_Dependencias()
        Dim Formulario As frmMensajes = New frmMensajes
        Dim vRs_Auxiliar_01 As DataTable
        Dim vRs_Auxiliar_02 As DataTable
        Dim Obj_Datos As NorveLor.Data_Grid
        Dim Estilo_Columnas() As NorveLor.Data_Grid.struc_Estilo_Columna
        Dim Parametros() As NorveLor.Procedimientos.strucParametros
        Dim Consulta As NorveLor.Procedimientos
        Dim Indice As Integer


        Formulario.lblMensaje.Text = "Obteniendo información..."
        Formulario.Show()
        Application.DoEvents()

        Grid_Registros.DataSource = Nothing


        vRs_Registros = New DataTable
        Consulta = New NorveLor.Procedimientos
        ' Two parameters, indexes 0 and 1. The array is re-dimensioned again before each use, so
        ' each call gets fresh values.
        ReDim Parametros(1)


        ' This filter stays on the view after the method returns. rbDependencia_CheckedChanged
        ' relies on it when it counts the view to decide whether to enable rbSubdependencia.
        vRs_Dependencias.DefaultView.RowFilter = "OK=True"
        If vRs_Dependencias.DefaultView.Count = 0 Then
            ReDim Parametros(1)
            ' With nothing marked, a single query runs with 0 for both @Ciclo and @Id_Dependencia,
            ' not the cycle from tsCiclo.Tag.
            Parametros(0).Agregar_Parametros("@Ciclo", 0)
            Parametros(1).Agregar_Parametros("@Id_Dependencia", 0)

            Consulta._Obtener_Datos(vRs_Registros, _Conexion, "_ResumenPresupuestal_xMes_xIdDependencia", Parametros, True)

            If Consulta._Exito = False Then
                MsgBox(Consulta._Mensaje_Error, MsgBoxStyle.Critical, Me.Text)
            End If
        Else
            ' Both tables are created before the loop so the Dispose calls after it always have an
            ' object. vRs_Auxiliar_02, for example, is only re-created inside the loop when a
            ' dependency returns rows.
            vRs_Auxiliar_02 = New DataTable
            vRs_Auxiliar_01 = New DataTable

            ' Indexes the filtered DefaultView, not the table rows. With 3 of 10 dependencies
            ' marked, the loop runs 3 times, over view rows 0 to 2.
            For Indice = 0 To vRs_Dependencias.DefaultView.Count - 1
                ' Progress is shown one-based. For the 3 marked dependencies the window reads 1 /
                ' 3, 2 / 3 and 3 / 3.
                Formulario.lblMensaje.Text = "Obteniendo dependencias..." & vbNewLine & vbNewLine & Indice + 1 & " / " & vRs_Dependencias.DefaultView.Count
                Application.DoEvents()


                ' A new table for each dependency keeps one query's rows and schema out of the
                ' next merge.
                vRs_Auxiliar_01 = New DataTable
                ReDim Parametros(1)
                Parametros(0).Agregar_Parametros("@Ciclo", mdiPrincipal.tsCiclo.Tag)
                ' The current cycle and the marked dependency's Id_Dependencia. The same array is
                ' reused for the authorized query below.
                Parametros(1).Agregar_Parametros("@Id_Dependencia", vRs_Dependencias.DefaultView(Indice).Item("Id_Dependencia"))

                ' If one dependency's query fails, its message is shown and that dependency is
                ' skipped. The loop continues with the rest.
                Consulta._Obtener_Datos(vRs_Auxiliar_01, _Conexion, "_ResumenPresupuestal_xMes_xIdDependencia", Parametros, True)

                If Consulta._Exito = False Then
                    MsgBox(Consulta._Mensaje_Error, MsgBoxStyle.Critical, Me.Text)
                Else
                    If vRs_Auxiliar_01.Rows.Count > 0 Then
                        'Extrayendo monto autorizado
                        vRs_Auxiliar_02 = New DataTable
                        ' Same procedure parameters with the _Autorizado procedure. It runs only
                        ' when the dependency returned rows, so there is a row to write into.
                        Consulta._Obtener_Datos(vRs_Auxiliar_02, _Conexion, "_ResumenPresupuestal_xMes_xIdDependencia_Autorizado", Parametros, True)

                        If Consulta._Exito = False Then
                            MsgBox(Consulta._Mensaje_Error, MsgBoxStyle.Critical, Me.Text)
                        Else
                            If vRs_Auxiliar_02.Rows.Count > 0 Then
                                ' As in the institution routine, only the first row of this
                                ' dependency's result gets Sum_Autorizado. AcceptChanges then
                                ' clears the edit's Modified state before the merge.
                                vRs_Auxiliar_01.Rows(0).Item("Autorizado") = vRs_Auxiliar_02.Rows(0).Item("Sum_Autorizado")

                                'Aceptando cambios
                                vRs_Auxiliar_01.AcceptChanges()
                            End If
                        End If

                    End If

                    ' On the first merge the empty vRs_Registros takes its columns from this
                    ' result, because DataTable.Merge adds missing columns by default. Later
                    ' results are appended, unless a primary key is set, in which case rows with
                    ' matching keys are combined.
                    vRs_Registros.Merge(vRs_Auxiliar_01)
                End If
            Next

            'Aceptando cambios
            vRs_Registros.AcceptChanges()


            ' Only the last per-dependency table is still referenced here, and this disposes that
            ' one.
            vRs_Auxiliar_01.Dispose()
            vRs_Auxiliar_01 = Nothing

            ' This is either the table created before the loop or the last authorized result.
            vRs_Auxiliar_02.Dispose()
            vRs_Auxiliar_02 = Nothing
        End If

        Formulario.lblMensaje.Text = "Configurando vista previa..."
        Application.DoEvents()

        ' Binding happens in both branches, so after a failed query the grid shows an empty table
        ' with the styles still applied.
        Grid_Registros.DataSource = vRs_Registros


        Erase Parametros
        Consulta = Nothing

        Obj_Datos = New NorveLor.Data_Grid
        ' 16 styles, indexes 0 to 15, matching the institution layout but with a Dependencia
        ' column first. This applies to whichever table was bound, even if it has no columns.
        ReDim Estilo_Columnas(15)
        Estilo_Columnas(0).Agregar_Columna("Dependencia", "Dependencia", True, DataGridViewAutoSizeColumnMode.AllCells, Nothing, , DataGridViewContentAlignment.MiddleLeft)
        Estilo_Columnas(1).Agregar_Columna("Num_Proyectos", "Proyectos", True, DataGridViewAutoSizeColumnMode.AllCells, Nothing, , DataGridViewContentAlignment.MiddleCenter)
        Estilo_Columnas(2).Agregar_Columna("Sum_Enero", "Enero", True, DataGridViewAutoSizeColumnMode.AllCells, Nothing, "c", DataGridViewContentAlignment.MiddleRight)
        Estilo_Columnas(3).Agregar_Columna("Sum_Febrero", "Febrero", True, DataGridViewAutoSizeColumnMode.AllCells, Nothing, "c", DataGridViewContentAlignment.MiddleRight)
        Estilo_Columnas(4).Agregar_Columna("Sum_Marzo", "Marzo", True, DataGridViewAutoSizeColumnMode.AllCells, Nothing, "c", DataGridViewContentAlignment.MiddleRight)
        Estilo_Columnas(5).Agregar_Columna("Sum_Abril", "Abril", True, DataGridViewAutoSizeColumnMode.AllCells, Nothing, "c", DataGridViewContentAlignment.MiddleRight)
        Estilo_Columnas(6).Agregar_Columna("Sum_Mayo", "Mayo", True, DataGridViewAutoSizeColumnMode.AllCells, Nothing, "c", DataGridViewContentAlignment.MiddleRight)
        Estilo_Columnas(7).Agregar_Columna("Sum_Junio", "Junio", True, DataGridViewAutoSizeColumnMode.AllCells, Nothing, "c", DataGridViewContentAlignment.MiddleRight)
        Estilo_Columnas(8).Agregar_Columna("Sum_Julio", "Julio", True, DataGridViewAutoSizeColumnMode.AllCells, Nothing, "c", DataGridViewContentAlignment.MiddleRight)
        Estilo_Columnas(9).Agregar_Columna("Sum_Agosto", "Agosto", True, DataGridViewAutoSizeColumnMode.AllCells, Nothing, "c", DataGridViewContentAlignment.MiddleRight)
        Estilo_Columnas(10).Agregar_Columna("Sum_Septiembre", "Septiembre", True, DataGridViewAutoSizeColumnMode.AllCells, Nothing, "c", DataGridViewContentAlignment.MiddleRight)
        Estilo_Columnas(11).Agregar_Columna("Sum_Octubre", "Octubre", True, DataGridViewAutoSizeColumnMode.AllCells, Nothing, "c", DataGridViewContentAlignment.MiddleRight)
        Estilo_Columnas(12).Agregar_Columna("Sum_Noviembre", "Noviembre", True, DataGridViewAutoSizeColumnMode.AllCells, Nothing, "c", DataGridViewContentAlignment.MiddleRight)
        Estilo_Columnas(13).Agregar_Columna("Sum_Diciembre", "Diciembre", True, DataGridViewAutoSizeColumnMode.AllCells, Nothing, "c", DataGridViewContentAlignment.MiddleRight)
        Estilo_Columnas(14).Agregar_Columna("Sum_Programado", "Programado", True, DataGridViewAutoSizeColumnMode.AllCells, Nothing, "c", DataGridViewContentAlignment.MiddleRight)
        Estilo_Columnas(15).Agregar_Columna("Autorizado", "Autorizado", True, DataGridViewAutoSizeColumnMode.AllCells, Nothing, "c", DataGridViewContentAlignment.MiddleRight)
        Obj_Datos._Aplicar_Estilo(Grid_Registros, Estilo_Columnas)
        Erase Estilo_Columnas
        Obj_Datos = Nothing

        ' The progress window closes only after styling, so it stays visible while the grid is
        ' configured.
        Formulario.Close()
        Formulario.Dispose()
        Formulario = Nothing

        ' After the merge the count covers all marked dependencies. For example, 2 dependencies
        ' returning 1 row each show 2 registros.
        lblRegistros.Text = vRs_Registros.Rows.Count & " registros"
    End Sub

#End Region

End Class
