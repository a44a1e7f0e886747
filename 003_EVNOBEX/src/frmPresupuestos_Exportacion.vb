''' <summary>
''' Lets the user pick projects from a grid and export their budget codes as one table. The
''' constructor loads the projects for the current gestion into vRs_Proyectos and adds an OK column
''' that marks selection. The radio buttons, the "see selection" check box and the search box each
''' rewrite the same DefaultView.RowFilter, and the grid shows that view. The select-all and clear
''' buttons set OK on the rows currently shown. Export filters the view to marked rows, queries
''' codes per project, merges the results and passes them to _Exportar_A_Excel.
''' </summary>
Public Class frmPresupuestos_Exportacion

    ' ********************************************************************************************************
    '
    ' Nombre de la Aplicación:  SUAPOA ( Sistema Unificado de Administración del Plan Operativo Anual)
    '
    ' Nombre del módulo:        frmPresupuestos_Exportacion (frmPresupuestos_Exportacion.vb)
    ' Descripción:              Permite Exportar los códigos presupuestales de acuerdo con los proyectos solicitados.
    '
    ' ********************************************************************************************************

    Dim vRs_Proyectos As New DataTable

    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        Dim _Frm As New frmMensajes

        _Frm.lblMensaje.Text = "Obteniendo Proyectos"
        _Frm.Show()
        ' DoEvents lets the message form paint before the blocking query runs.
        System.Windows.Forms.Application.DoEvents()

        Dim _Obj As New NorveLor.Procedimientos

        ' Fills vRs_Proyectos by calling the stored procedure _Proyectos_Presupuestos with the
        ' current gestion id as @Id_Gestion.
        _Obj._Obtener_Datos(Me.vRs_Proyectos, _Conexion, "_Proyectos_Presupuestos", "@Id_Gestion", _POA_VisionEstrategica_PA_Id_Gestion, True, Nothing)

        If _Obj._Exito = True Then
            MsgBox(_Obj._Mensaje_Error, MsgBoxStyle.Critical, Me.Text)

        Else
            ' The added OK column starts as DBNull in every row, so the "OK=True" filters and
            ' counts skip rows until they are marked.
            Me.vRs_Proyectos.Columns.Add("OK", GetType(System.Boolean))
            ' Commits the schema change so the table starts with no pending row changes.
            Me.vRs_Proyectos.AcceptChanges()

            Me.Grid_Proyectos.DataSource = Me.vRs_Proyectos

            With New NorveLor.Data_Grid
                Dim vEstilo_Columna(5) As NorveLor.Data_Grid.struc_Estilo_Columna
                vEstilo_Columna(0).Agregar_Columna("Dependencia", "Dependencia", True, DataGridViewAutoSizeColumnMode.None, 250, "", DataGridViewContentAlignment.MiddleLeft)
                vEstilo_Columna(1).Agregar_Columna("Subdependencia", "Subdependencia", True, DataGridViewAutoSizeColumnMode.None, 250, "", DataGridViewContentAlignment.MiddleLeft)
                vEstilo_Columna(2).Agregar_Columna("Num_Proyecto", "Num. Proyecto", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleCenter)
                vEstilo_Columna(3).Agregar_Columna("Proyecto", "Proyecto", True, DataGridViewAutoSizeColumnMode.Fill, 0, "", DataGridViewContentAlignment.MiddleLeft)
                vEstilo_Columna(4).Agregar_Columna("Estatus", "Estatus", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleLeft)
                vEstilo_Columna(5).Agregar_Columna("OK", "OK", False, DataGridViewAutoSizeColumnMode.None, 30, "", DataGridViewContentAlignment.MiddleCenter)
                ._Aplicar_Estilo(Me.Grid_Proyectos, vEstilo_Columna)
                vEstilo_Columna = Nothing
            End With

            Me.rbValidados.Checked = True
            ' Hides the first column returned by the query, which has no style entry above.
            Me.Grid_Proyectos.Columns(0).Visible = False
            Me.Grid_Proyectos.Columns("Dependencia").DefaultCellStyle.WrapMode = DataGridViewTriState.True
            Me.Grid_Proyectos.Columns("Subdependencia").DefaultCellStyle.WrapMode = DataGridViewTriState.True
            Me.Grid_Proyectos.Columns("Proyecto").DefaultCellStyle.WrapMode = DataGridViewTriState.True

        End If

        _Frm.Close()
        _Frm.Dispose()
        _Frm = Nothing

        ' Counts every loaded row, whatever filter is active.
        Me.lblRegistros.Text = Me.vRs_Proyectos.Rows.Count & " proyectos"

    End Sub

    ''' <summary>
    ''' Switching options fires both radio handlers, one unchecking and one checking, so the filter
    ''' is rebuilt twice.
    ''' </summary>
    Private Sub rbValidados_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbValidados.CheckedChanged
        _Checar_Opciones()

    End Sub

    Private Sub rbTodos_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbTodos.CheckedChanged
        _Checar_Opciones()

    End Sub

    Private Sub chkVer_Seleccion_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkVer_Seleccion.CheckedChanged
        _Checar_Opciones()
        ' Compute runs over the whole table, not the filtered view; with 40 projects and 3 marked
        ' the label reads "40 proyectos" and "3 seleccionados".
        Me.lblRegistros.Text = Me.vRs_Proyectos.Rows.Count & " proyectos" & vbCrLf & Me.vRs_Proyectos.Compute("COUNT(Id_Proyecto)", "OK=True") & " seleccionados"

    End Sub

    Private Sub cmdBorrar_Seleccion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBorrar_Seleccion.Click
        If MsgBox("¿Desea borrar la selección de proyectos?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, Me.Text) = MsgBoxResult.Yes Then
            ' Only the rows visible under the current filter are unmarked, from the last up, since
            ' under "Ver seleccionados" each unmarked row leaves the grid.
            For vCont As Integer = Me.Grid_Proyectos.Rows.Count - 1 To 0 Step -1
                Me.Grid_Proyectos.Rows(vCont).Cells("OK").Value = False
            Next
            ' Commits the cleared marks before the filter is reapplied.
            Me.vRs_Proyectos.AcceptChanges()

            _Checar_Opciones()

        End If
    End Sub

    ''' <summary>
    ''' Builds the view filter from two controls, giving four cases: validated rows require the five
    ''' flags Identificacion, Alineacion, Justificacion, Tecnica and Presupuestal to be True, and
    ''' "see selection" adds OK=True. With neither option set, the filter is empty and all rows
    ''' show.
    ''' </summary>
    Private Sub _Checar_Opciones()
        If Me.chkVer_Seleccion.Checked = True Then
            If Me.rbValidados.Checked = True Then
                Me.vRs_Proyectos.DefaultView.RowFilter = "(Identificacion = TRUE) AND (Alineacion = TRUE) AND (Justificacion = TRUE) AND (Tecnica = TRUE) AND (Presupuestal = TRUE) AND (OK=True)"
            Else
                Me.vRs_Proyectos.DefaultView.RowFilter = "(OK=True)"
            End If
        Else
            If Me.rbValidados.Checked = True Then
                Me.vRs_Proyectos.DefaultView.RowFilter = "(Identificacion = TRUE) AND (Alineacion = TRUE) AND (Justificacion = TRUE) AND (Tecnica = TRUE) AND (Presupuestal = TRUE)"
            Else
                Me.vRs_Proyectos.DefaultView.RowFilter = ""
            End If
        End If

    End Sub

    Private Sub txtBusqueda_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBusqueda.TextChanged
        ' Wildcards and brackets are bracketed so LIKE matches them literally, e.g. 50% becomes
        ' 50[%], and quotes are doubled so the text stays inside the RowFilter literal, e.g. O'NEIL
        ' becomes O''NEIL.
        Dim vTexto As String = System.Text.RegularExpressions.Regex.Replace(Me.txtBusqueda.Text.Trim, "[\[\]\*%]", "[$0]").Replace("'", "''")
        ' Replaces whatever filter _Checar_Opciones set, so while searching, the validated and
        ' selected conditions do not apply. A row shows if any of the five text columns contains
        ' the typed text.
        Me.vRs_Proyectos.DefaultView.RowFilter = "Num_Proyecto LIKE '%" & vTexto & "%' OR Proyecto LIKE '%" & vTexto & "%' OR Dependencia LIKE '%" & vTexto & "%' OR Subdependencia LIKE '%" & vTexto & "%' OR Estatus LIKE '%" & vTexto & "%'"

    End Sub

    Private Sub cmdSeleccionar_Todos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSeleccionar_Todos.Click
        ' Marks only the rows visible in the grid under the current filter or search.
        For vCont As Integer = 0 To Me.Grid_Proyectos.Rows.Count - 1
            Me.Grid_Proyectos.Rows(vCont).Cells("OK").Value = True
        Next
        ' Commits the marks so they persist before the filter is rebuilt.
        Me.vRs_Proyectos.AcceptChanges()

        _Checar_Opciones()

    End Sub

    Private Sub Grid_Proyectos_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid_Proyectos.SelectionChanged
        ' Refreshes the totals with the same whole-table count used by the check box handler.
        Me.lblRegistros.Text = Me.vRs_Proyectos.Rows.Count & " proyectos" & vbCrLf & Me.vRs_Proyectos.Compute("COUNT(Id_Proyecto)", "OK=True") & " seleccionados"

    End Sub

    Private Sub cmdExportar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExportar.Click
        Dim vRs As New DataTable
        Dim _Rs As New DataTable
        Dim _Obj As New NorveLor.Procedimientos
        Dim _Frm As New frmMensajes

        _Frm._Deshabilitar = True
        _Frm.lblMensaje.Text = "Generando reporte..."
        _Frm.Show()
        System.Windows.Forms.Application.DoEvents()

        ' Leaves the view filtered to marked rows after export; the radio and check box filter is
        ' not reapplied here.
        Me.vRs_Proyectos.DefaultView.RowFilter = "OK=True"

        For vCont As Integer = 0 To Me.vRs_Proyectos.DefaultView.Count - 1
            ' Progress text shows position and total, such as "2 / 5", then the project name.
            _Frm.lblMensaje.Text = (vCont + 1) & " / " & Me.vRs_Proyectos.DefaultView.Count & vbCrLf & Me.vRs_Proyectos.DefaultView.Item(vCont).Item("Proyecto")
            System.Windows.Forms.Application.DoEvents()

            ' Queries the codes of one project by its Id_Proyecto, reusing vRs for each call.
            _Obj._Obtener_Datos(vRs, _Conexion, "_ResumenPresupuestal_Codigos_Exportacion", "@Id_Proyecto", Me.vRs_Proyectos.DefaultView.Item(vCont).Item("Id_Proyecto"), True, Nothing)
            If _Obj._Exito = True Then
                MsgBox(_Obj._Mensaje_Error, MsgBoxStyle.OkOnly)

            Else
                If vRs.Rows.Count > 0 Then
                    ' Merge copies vRs into _Rs; on the first merge the empty _Rs also takes its
                    ' columns from vRs.
                    _Rs.Merge(vRs)
                End If

            End If

        Next
        _Rs.AcceptChanges()

        _Obj = Nothing
        vRs.Dispose()
        vRs = Nothing

        _Frm.Close()
        _Frm.Dispose()
        _Frm = Nothing

        ' When no marked project returned codes, only a message is shown and nothing is exported.
        If _Rs.Rows.Count = 0 Then
            MsgBox("No existen proyectos para la exportación", MsgBoxStyle.Information, Me.Text)

        Else
            With New NorveLor.Data_Table
                ' Hands the merged table to _Exportar_A_Excel with the title "Presupuestos" and
                ' this form.
                ._Exportar_A_Excel(_Rs, "Presupuestos", Me)
            End With

        End If

        _Rs.Dispose()
        _Rs = Nothing

    End Sub

End Class
