''' <summary>
''' Shows a selection dialog for dependencias, subdependencias or proyectos, where the user ticks
''' rows in an added Boolean "OK" column. _Configurar loads the table for the chosen level, binds it
''' to Grid_Proyectos and styles its columns. Because the tables are passed ByRef, the caller keeps
''' what was loaded and ticked after the form closes. Each deeper level is queried from the rows
''' visible in the previous level's DefaultView, so Dependencia must be configured before
''' Subdependencia, and Subdependencia before Proyecto, with the same tables passed back each time.
''' All filtering goes through the bound table's single DefaultView.RowFilter, so the selection
''' checkbox and the text box overwrite each other's filter.
''' </summary>
Public Class frmPresupuestos_Resumen_Agrupar
    Public Enum enumTipo
        Dependencia = 0
        Subdependencia = 1
        Proyecto = 2
    End Enum

    ''' <summary>
    ''' Set only by _Configurar; txtFiltro_TextChanged reads it to choose which Num_ and name
    ''' columns to search.
    ''' </summary>
    Private vAgrupar_Por As enumTipo
    Private vCiclo As Integer = 0


    ''' <summary>
    ''' For Subdependencia, _Rs_Dependencias must already hold a table, and for Proyecto,
    ''' _Rs_Subdependencias must, because their DefaultView is read without a Nothing check.
    ''' </summary>
    Friend Sub _Configurar(ByRef _Rs_Dependencias As DataTable, ByRef _Rs_Subdependencias As DataTable, ByRef _Rs_Proyectos As DataTable, ByVal _Agrupar_Por_ As enumTipo)
        vAgrupar_Por = _Agrupar_Por_

        Dim _Dp As New NorveLor.Procedimientos
        ' The progress window stays open for the whole load, and DoEvents lets it paint before the
        ' blocking queries start.
        Dim Frm As New frmMensajes
        Frm.Text = Me.Text
        Frm.Show()
        Application.DoEvents()

        Select Case vAgrupar_Por
            ' Dependencias are queried only when the caller passes Nothing; a table passed back in
            ' is reused with its existing OK ticks.
            Case enumTipo.Dependencia
                '********************************************************************************************************************

                If IsNothing(_Rs_Dependencias) Then
                    Frm.lblMensaje.Text = "Obteniendo dependencias"
                    Application.DoEvents()

                    ' An Id_Sucursal of "0" loads the whole catalogue; any other value searches by
                    ' that id passed as @Id_Dependencia.
                    If _Usuario.Id_Sucursal = "0" Then
                        _Dp._Obtener_Datos(_Rs_Dependencias, _Conexion, "_Cat_Dependencias")
                    Else
                        _Dp._Obtener_Datos(_Rs_Dependencias, _Conexion, "_Cat_Dependencias_Buscar", "@Id_Dependencia", _Usuario.Id_Sucursal)
                    End If

                    ' On failure only a message is shown, and the grid is not bound to a new
                    ' table.
                    If _Dp._Exito = Procedimientos.enumExito._Error Then
                        MsgBox(_Dp._Mensaje_Error, MsgBoxStyle.Critical, Me.Text)
                    Else
                        ' The unbound OK column starts as DBNull in every row, and AcceptChanges
                        ' leaves all rows Unchanged before the user starts ticking.
                        _Rs_Dependencias.Columns.Add("OK", GetType(Boolean))
                        _Rs_Dependencias.AcceptChanges()

                        Grid_Proyectos.DataSource = _Rs_Dependencias

                        _Rs_Dependencias.DefaultView.RowFilter = "Dependencia<>'TELRELIN'"
                    End If
                Else
                    ' Clearing the filter makes every row visible again, including any filtered
                    ' out in an earlier session.
                    _Rs_Dependencias.DefaultView.RowFilter = ""
                    Grid_Proyectos.DataSource = _Rs_Dependencias
                End If

                Dim _Ds As New NorveLor.Data_Grid
                Dim _Rs_Estilo(0 To 2) As NorveLor.Data_Grid.struc_Estilo_Columna

                ' Each level uses the same three-column layout: Num auto-sized to its cells, the
                ' name filling the remaining width, and OK fixed at 30 pixels.
                _Rs_Estilo(0).Agregar_Columna("Num_Dependencia", "Num.", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleCenter)
                _Rs_Estilo(1).Agregar_Columna("Dependencia", "Dependencia", True, DataGridViewAutoSizeColumnMode.Fill, 0, "", DataGridViewContentAlignment.MiddleLeft)
                _Rs_Estilo(2).Agregar_Columna("OK", "OK", False, DataGridViewAutoSizeColumnMode.None, 30, "", DataGridViewContentAlignment.MiddleCenter)

                _Ds._Aplicar_Estilo(Grid_Proyectos, _Rs_Estilo)

                Erase _Rs_Estilo
                _Ds = Nothing

                ' Wrapping lets long names grow the row height instead of being cut off in the
                ' Fill column.
                Grid_Proyectos.Columns("Dependencia").DefaultCellStyle.WrapMode = DataGridViewTriState.True
                Me.Text = "DEPENDENCIAS"

                '********************************************************************************************************************
            Case enumTipo.Subdependencia
                '********************************************************************************************************************

                Frm.lblMensaje.Text = "Obteniendo subdependencias"
                Application.DoEvents()

                Dim _Rs As New DataTable
                ' A new table replaces whatever the caller passed, so earlier subdependencia ticks
                ' are discarded on each call.
                _Rs_Subdependencias = New DataTable

                ' If the dependencias view shows no rows, the loop below runs zero times, and this
                ' single query with @Id_Dependencia 0 fills the list instead.
                If _Rs_Dependencias.DefaultView.Count = 0 Then
                    _Dp._Obtener_Datos(_Rs, _Conexion, "_Cat_Subdependencias_Buscar_xIdDependencia", "@Id_Dependencia", 0)
                    If _Dp._Exito = Procedimientos.enumExito._Error Then
                        MsgBox(_Dp._Mensaje_Error, MsgBoxStyle.Critical, Me.Text)
                    Else
                        _Rs_Subdependencias.Merge(_Rs)
                    End If
                End If

                ' One query runs per visible dependencia. For example, with three ticked rows
                ' under an "(OK=True)" filter, three results are merged. A failed query shows a
                ' message and the loop continues.
                For i = 0 To _Rs_Dependencias.DefaultView.Count - 1
                    _Dp._Obtener_Datos(_Rs, _Conexion, "_Cat_Subdependencias_Buscar_xIdDependencia", "@Id_Dependencia", _Rs_Dependencias.DefaultView.Item(i).Item("Id_Dependencia"))
                    If _Dp._Exito = Procedimientos.enumExito._Error Then
                        MsgBox(_Dp._Mensaje_Error, MsgBoxStyle.Critical, Me.Text)
                    Else
                        _Rs_Subdependencias.Merge(_Rs)
                    End If
                Next


                ' Rows come in through Merge, so they are committed first; the second
                ' AcceptChanges then commits again after the OK column is added.
                _Rs_Subdependencias.AcceptChanges()
                _Rs_Subdependencias.Columns.Add("OK", GetType(Boolean))
                _Rs_Subdependencias.AcceptChanges()

                Grid_Proyectos.DataSource = _Rs_Subdependencias

                ' The filter is set after binding, so the grid opens without that row.
                _Rs_Subdependencias.DefaultView.RowFilter = "Subdependencia<>'TELRELIN'"

                _Rs.Dispose()
                _Rs = Nothing

                Dim _Ds As New NorveLor.Data_Grid
                Dim _Rs_Estilo(0 To 2) As NorveLor.Data_Grid.struc_Estilo_Columna

                _Rs_Estilo(0).Agregar_Columna("Num_Subdependencia", "Num.", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleCenter)
                _Rs_Estilo(1).Agregar_Columna("Subdependencia", "Subdependencia", True, DataGridViewAutoSizeColumnMode.Fill, 0, "", DataGridViewContentAlignment.MiddleLeft)
                _Rs_Estilo(2).Agregar_Columna("OK", "OK", False, DataGridViewAutoSizeColumnMode.None, 30, "", DataGridViewContentAlignment.MiddleCenter)

                _Ds._Aplicar_Estilo(Grid_Proyectos, _Rs_Estilo)

                Erase _Rs_Estilo
                _Ds = Nothing

                Grid_Proyectos.Columns("Subdependencia").DefaultCellStyle.WrapMode = DataGridViewTriState.True
                Me.Text = "SUBDEPENDENCIAS"

                '********************************************************************************************************************
            Case enumTipo.Proyecto
                '********************************************************************************************************************
                Frm.lblMensaje.Text = "Obteniendo proyectos"
                Application.DoEvents()

                Dim _Rs As New DataTable
                Dim _Param(0 To 1) As NorveLor.Procedimientos.strucParametros
                _Rs_Proyectos = New DataTable

                ' This mirrors the dependencia fallback: with no visible subdependencias, one
                ' query with @Ciclo 0 and the current gestión fills the list.
                If _Rs_Subdependencias.DefaultView.Count = 0 Then
                    ReDim _Param(0 To 1)
                    _Param(0).Agregar_Parametros("@Ciclo", 0)
                    _Param(1).Agregar_Parametros("@Id_Gestion", _POA_VisionEstrategica_PA_Id_Gestion)

                    _Dp._Obtener_Datos(_Rs, _Conexion, "_Proyectos_Lista_sinAnteproyecto", _Param)
                    If _Dp._Exito = Procedimientos.enumExito._Error Then
                        MsgBox(_Dp._Mensaje_Error, MsgBoxStyle.Critical, Me.Text)
                    Else
                        _Rs_Proyectos.Merge(_Rs)
                    End If

                End If

                For i = 0 To _Rs_Subdependencias.DefaultView.Count - 1

                    ' The array is resized to three slots on every pass because this query also
                    ' takes @Id_Subdependencia.
                    ReDim _Param(0 To 2)
                    ' The cycle comes from the Tag of the main window's tsCiclo item, not from the
                    ' form's own fields.
                    _Param(0).Agregar_Parametros("@Ciclo", My.Forms.mdiPrincipal.tsCiclo.Tag)
                    _Param(1).Agregar_Parametros("@Id_Subdependencia", _Rs_Subdependencias.DefaultView.Item(i).Item("Id_Subdependencia"))
                    _Param(2).Agregar_Parametros("@Id_Gestion", _POA_VisionEstrategica_PA_Id_Gestion)


                    _Dp._Obtener_Datos(_Rs, _Conexion, "_Proyectos_Lista_xIdSubdependencia_sinAnteproyecto", _Param)
                    If _Dp._Exito = Procedimientos.enumExito._Error Then
                        MsgBox(_Dp._Mensaje_Error, MsgBoxStyle.Critical, Me.Text)
                    Else
                        _Rs_Proyectos.Merge(_Rs)
                    End If

                Next

                _Rs_Proyectos.AcceptChanges()
                _Rs_Proyectos.Columns.Add("OK", GetType(Boolean))
                _Rs_Proyectos.AcceptChanges()

                ' No RowFilter is set here, so every merged proyecto is shown.
                Grid_Proyectos.DataSource = _Rs_Proyectos

                Erase _Param

                Dim _Ds As New NorveLor.Data_Grid
                Dim _Rs_Estilo(0 To 2) As NorveLor.Data_Grid.struc_Estilo_Columna

                _Rs_Estilo(0).Agregar_Columna("Num_Proyecto", "Num.", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleCenter)
                _Rs_Estilo(1).Agregar_Columna("Proyecto", "Proyecto", True, DataGridViewAutoSizeColumnMode.Fill, 0, "", DataGridViewContentAlignment.MiddleLeft)
                _Rs_Estilo(2).Agregar_Columna("OK", "OK", False, DataGridViewAutoSizeColumnMode.None, 30, "", DataGridViewContentAlignment.MiddleCenter)

                _Ds._Aplicar_Estilo(Grid_Proyectos, _Rs_Estilo)

                Erase _Rs_Estilo
                _Ds = Nothing

                Grid_Proyectos.Columns("Proyecto").DefaultCellStyle.WrapMode = DataGridViewTriState.True
                Me.Text = "PROYECTOS"

                '********************************************************************************************************************
        End Select

        ' The progress window closes after whichever branch ran, even if one or more queries
        ' reported an error.
        Frm.Close()
        Frm.Dispose()
        Frm = Nothing
    End Sub

    Private Sub cmdAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAceptar.Click
        ' Closing a dialog keeps the form and its bound table for the caller (hiding it leaves the
        ' main window disabled under Mono).
        Me.Close()
    End Sub

    Private Sub cmdSeleccionar_Todos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSeleccionar_Todos.Click
        ' Grid rows follow the current RowFilter, so only visible rows are ticked. For example, if
        ' a text filter leaves 4 of 40 rows, only those 4 get OK = True.
        For i = 0 To Grid_Proyectos.Rows.Count - 1
            Grid_Proyectos.Rows.Item(i).Cells("OK").Value = True
        Next
        ' Committing keeps the ticks as Unchanged rows, so later AcceptChanges calls in the caller
        ' see no pending edits.
        CType(Grid_Proyectos.DataSource, DataTable).AcceptChanges()
    End Sub

    Private Sub cmdBorrar_Seleccion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBorrar_Seleccion.Click
        If MsgBox("¿Desea borrar la selección de registros?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, Me.Text) = MsgBoxResult.Yes Then
            ' From the last row up: under "Ver seleccionados" each unticked row leaves the grid.
            For i = Grid_Proyectos.Rows.Count - 1 To 0 Step -1
                Grid_Proyectos.Rows.Item(i).Cells("OK").Value = False
            Next
            CType(Grid_Proyectos.DataSource, DataTable).AcceptChanges()
            ' Unchecking raises CheckedChanged, which clears the RowFilter so the full list shows
            ' again.
            chkVer_Seleccion.Checked = False
        End If
    End Sub

    Private Sub chkVer_Seleccion_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkVer_Seleccion.CheckedChanged
        If chkVer_Seleccion.Checked = True Then
            ' Rows whose OK is still DBNull are never ticked and fail this comparison, so they are
            ' hidden just like rows set to False. This replaces any text filter.
            CType(Grid_Proyectos.DataSource, DataTable).DefaultView.RowFilter = "(OK=True)"
        Else
            ' Clearing the filter also drops any text filter, even though txtFiltro still shows
            ' its text.
            CType(Grid_Proyectos.DataSource, DataTable).DefaultView.RowFilter = ""
        End If
    End Sub

    Private Sub txtFiltro_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFiltro.TextChanged
        ' Wildcards and brackets are bracketed so they match literally, e.g. 50% becomes 50[%].
        Dim vFiltro As String = System.Text.RegularExpressions.Regex.Replace(txtFiltro.Text.Trim, "[\[\]\*%]", "[$0]").Replace("'", "''")
        ' Typing 12 on the Dependencia level gives "Num_Dependencia LIKE '%12%' OR Dependencia
        ' LIKE '%12%'". The single quote is doubled so a name like O'Brien stays inside the
        ' literal. An empty box yields '%%', which matches every row with a non-null value. The
        ' new filter replaces the "(OK=True)" filter.
        Select Case vAgrupar_Por
            Case enumTipo.Dependencia
                CType(Grid_Proyectos.DataSource, DataTable).DefaultView.RowFilter = "Num_Dependencia LIKE '%" & vFiltro & "%' OR Dependencia LIKE '%" & vFiltro & "%'"
            Case enumTipo.Subdependencia
                CType(Grid_Proyectos.DataSource, DataTable).DefaultView.RowFilter = "Num_Subdependencia LIKE '%" & vFiltro & "%' OR Subdependencia LIKE '%" & vFiltro & "%'"
            Case enumTipo.Proyecto
                CType(Grid_Proyectos.DataSource, DataTable).DefaultView.RowFilter = "Num_Proyecto LIKE '%" & vFiltro & "%' OR Proyecto LIKE '%" & vFiltro & "%'"
        End Select


    End Sub
End Class
