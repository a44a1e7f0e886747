' Shows a DataTable in a grid as a search dialog and narrows it with row filters built from a
' chosen field, an operator and a typed value. _Configuracion_Busqueda must run first: it keeps
' the table, report and options, binds the grid, and fills the field, operator and
' column-visibility lists. Each change to the value box rebuilds DefaultView.RowFilter through
' _Aplicar_Filtros, which joins the stored terms in arrayFiltros (kept parallel to lstFiltros)
' with the term being typed, and Insert or the add button stores that term. Choosing a record
' writes the id column's value to _Registro_Seleccionado and closes the form, while the other
' buttons hand the table or grid to print and export helpers.
Imports CrystalDecisions.CrystalReports.Engine

Public Class frmBusquedas_Form
    'Variables de manipulacion de la info.
    Private vRs_Datos As DataTable
    Private vReporte As ReportDocument
    ''' <summary>
    ''' Name of the grid column whose value in the current row becomes _Registro_Seleccionado when a
    ''' record is chosen.
    ''' </summary>
    Private vId_Campo As String
    ''' <summary>
    ''' Index into cboCampos to preselect at setup; -1 means no field is preselected, which hides
    ''' the progress bar and sends focus to the field list on activation instead of the value box.
    ''' </summary>
    Private vNo_Campo_Ordenar As Int32
    ''' <summary>
    ''' When true, choosing a field sorts the view by it and loads that field's distinct values into
    ''' cboValores.
    ''' </summary>
    Private vOrdenar As Boolean
    Private vSucursal As String

    ''' <summary>
    ''' Optional column styles; when Nothing every table column is offered under its own name,
    ''' otherwise only entries with a non-empty Texto are offered.
    ''' </summary>
    Private vGrid_Formato() As NorveLor.Data_Grid.struc_Estilo_Columna

    'Validacion de los permisos
    Private vParametros_RPT() As NorveLor.Procedimientos.strucParametros

    'Variables de manipulacion de impresion.
    Private vImpresora As String
    Private vImpresora_Margenes() As NorveLor.Data_Table.struc_Impresion_Margenes

    'Varibles para resultado de seleccion
    Public _Registro_Seleccionado As String
    ''' <summary>
    ''' Kept parallel to lstFiltros item for item: each stored term and each " AND "/" OR "
    ''' connector sits at the same index in both lists, and _Aplicar_Filtros concatenates these
    ''' entries in order. Example: list items "A", "Y", "B" pair with "A", " AND ", "B", giving the
    ''' filter "A AND B".
    ''' </summary>
    Private arrayFiltros As New System.Collections.ArrayList

    ''' <summary>
    ''' Stores the references passed in, enables the select, print, preview and export buttons as
    ''' asked, binds the grid and loads the field and operator lists. Any exception is shown in a
    ''' message box instead of being thrown.
    ''' </summary>
    Public Sub _Configuracion_Busqueda(ByRef _Rs_Datos As DataTable, _
                                       ByRef _Reporte As ReportDocument, _
                                       ByVal _Id_Campo As String, _
                                       ByVal _No_Campo_Ordenar As Integer, _
                                       ByVal _Ordenar As Boolean, _
                                       ByVal _Seleccionar As Boolean, _
                                       ByVal _Imprimir As Boolean, _
                                       ByVal _Exportar As Boolean, _
                                       ByVal _Sucursal As String, _
                                       Optional ByVal _Grid_Formato() As NorveLor.Data_Grid.struc_Estilo_Columna = Nothing, _
                                       Optional ByVal _Parametros_RPT() As NorveLor.Procedimientos.strucParametros = Nothing, _
                                       Optional ByVal _Impresora As String = Nothing, _
                                       Optional ByVal _Impresora_Margenes() As NorveLor.Data_Table.struc_Impresion_Margenes = Nothing)
        Try
            vRs_Datos = _Rs_Datos 'Paso de datos a variables locales
            vReporte = _Reporte
            vId_Campo = _Id_Campo
            vNo_Campo_Ordenar = _No_Campo_Ordenar
            vOrdenar = _Ordenar

            cmdSeleccionar_Registro.Enabled = _Seleccionar
            cmdImprimir_Registro.Enabled = _Imprimir
            cmdVista_Preliminar.Enabled = _Imprimir
            cmdExportar_Registro.Enabled = _Exportar

            vSucursal = _Sucursal
            vGrid_Formato = _Grid_Formato
            vParametros_RPT = _Parametros_RPT
            vImpresora = _Impresora
            vImpresora_Margenes = _Impresora_Margenes

            ' With no table the method returns here, so the field and operator lists stay empty.
            If IsNothing(vRs_Datos) Then
                MsgBox("No existen datos para mostrar", MsgBoxStyle.Exclamation, Me.Text)
                Exit Sub
            Else
                tsRegistros_Encontrados.Text = CType(vRs_Datos.DefaultView.Count, String) + "  Registros encontrados"
                Grid_Registros.DataSource = vRs_Datos
            End If

            If IsNothing(vGrid_Formato) Then 'Si el grid no es formateado
                Dim vMiembro As Integer
                cboCampos.Items.Clear()
                cboCampos._Valores.Clear()
                cboCampos._Extras.Clear()

                ' Each column feeds three parallel lists in cboCampos: display text, the column
                ' name in _Valores, and the grid column's value type name in _Extras, which
                ' _Aplicar_Filtros uses to decide how to write the value.
                For vMiembro = 0 To vRs_Datos.Columns.Count - 1
                    cboCampos.Items.Add(vRs_Datos.Columns(vMiembro).ColumnName)
                    cboCampos._Valores.Add(vRs_Datos.Columns(vMiembro).ColumnName)
                    ' The type is read from the grid column of the same name, so this relies on
                    ' the grid having created a column for each table column when it was bound.
                    cboCampos._Extras.Add(Me.Grid_Registros.Columns(vRs_Datos.Columns(vMiembro).ColumnName).ValueType.Name)

                    chkCampos.Items.Add(vRs_Datos.Columns(vMiembro).ColumnName)
                Next vMiembro
            Else 'Si se formateo el grid
                Dim Data_Grid As New NorveLor.Data_Grid
                Data_Grid._Aplicar_Estilo(Me.Grid_Registros, vGrid_Formato)
                Data_Grid = Nothing

                Dim vMiembro As Integer
                cboCampos.Items.Clear()
                cboCampos._Valores.Clear()
                cboCampos._Extras.Clear()

                ' Entries with an empty Texto are skipped, so cboCampos and chkCampos indices
                ' count only labeled entries, not positions in vGrid_Formato.
                For vMiembro = 0 To vGrid_Formato.Length - 1
                    If vGrid_Formato(vMiembro).Texto <> "" Then
                        cboCampos.Items.Add(vGrid_Formato(vMiembro).Texto)
                        cboCampos._Valores.Add(vGrid_Formato(vMiembro).Campo)
                        cboCampos._Extras.Add(Me.Grid_Registros.Columns(vGrid_Formato(vMiembro).Campo).ValueType.Name)

                        chkCampos.Items.Add(vGrid_Formato(vMiembro).Texto)
                    End If
                Next vMiembro
            End If

            ' Setting this raises chkMostrar_Todos_CheckedChanged, which shows every listed column
            ' and checks each item in chkCampos.
            chkMostrar_Todos.Checked = True

            ' All three Like entries share the value "like"; _Aplicar_Filtros tells them apart by
            ' their displayed text to decide where the % wildcards go.
            cboOperadores.Items.Add("Like")
            cboOperadores._Valores.Add("like")
            cboOperadores.Items.Add("Like Derecha")
            cboOperadores._Valores.Add("like")
            cboOperadores.Items.Add("Like Izquierda")
            cboOperadores._Valores.Add("like")
            cboOperadores.Items.Add("Igual")
            cboOperadores._Valores.Add("=")
            cboOperadores.Items.Add("Diferente")
            cboOperadores._Valores.Add("<>")
            cboOperadores.Items.Add("Mayor que")
            cboOperadores._Valores.Add(">")
            cboOperadores.Items.Add("Mayor o Igual que")
            cboOperadores._Valores.Add(">=")
            cboOperadores.Items.Add("Menor que")
            cboOperadores._Valores.Add("<")
            cboOperadores.Items.Add("Menor o Igual que")
            cboOperadores._Valores.Add("<=")
            ' Setting the index raises cboOperadores_SelectedIndexChanged, which runs
            ' _Aplicar_Filtros while the value box is still empty, so only stored filters apply.
            cboOperadores.SelectedIndex = 0 'Establecimiento de operador defecto

            ' Any other value selects that field, which raises cboCampos_SelectedIndexChanged and,
            ' when vOrdenar is set, sorts the view and loads its values.
            If vNo_Campo_Ordenar = -1 Then
                tsBarra_Progreso.Visible = False
            Else
                cboCampos.SelectedIndex = vNo_Campo_Ordenar
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, Me.Text)
        End Try
    End Sub

    '------------------------------------------------------ Procedimiento para establecer el tamamño de las columnas del GridView
    Private Sub frmFormulario_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        ' Runs on every activation, but only once the grid has a current row. Unformatted grids
        ' fit their columns to the displayed cells; formatted grids hide the first column when the
        ' first style has no label. Focus then goes to the field list when no field was
        ' preselected, otherwise to the value box.
        If Not IsNothing(Grid_Registros.CurrentRow) Then
            If IsNothing(vGrid_Formato) Then 'Si el grid no es formateado
                Grid_Registros.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.DisplayedCells)
            Else
                If vGrid_Formato(0).Texto = "" Then
                    Grid_Registros.Columns(0).Visible = False
                End If
            End If
            If vNo_Campo_Ordenar = -1 Then
                cboCampos.Focus()
            Else
                cboValores.Focus()
            End If
        End If
    End Sub

    Private Sub frmFormulario_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp
        ' Escape closes without touching _Registro_Seleccionado, so the caller reads whatever it
        ' already held.
        If e.KeyData = Keys.Escape Then
            Me.Close()
        End If
    End Sub

#Region "Smail Fai T-T"
    '------------------------------------------------------ Procedimiento para manipular los filtros
    Private Sub lstFiltros_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lstFiltros.KeyUp
        If e.KeyCode = Keys.Delete AndAlso lstFiltros.SelectedIndex > -1 Then
            _Eliminar_Filtro()
        End If
    End Sub

    '------------------------------------------------------ Procedimiento para manipular los terminos 'Y' 'O' de la consulta
    Private Sub lstFiltros_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstFiltros.DoubleClick
        Dim SQL_Filtro As String = ""
        ' Double-clicking a connector swaps it between Y (AND) and O (OR) in both lists at the
        ' same index and reapplies the filter; double-clicking a term does nothing.
        If lstFiltros.SelectedItem = "Y" Then
            lstFiltros.Items(lstFiltros.SelectedIndex) = "O"
            arrayFiltros(lstFiltros.SelectedIndex) = " OR "
            _Aplicar_Filtros(False)
        ElseIf lstFiltros.SelectedItem = "O" Then
            lstFiltros.Items(lstFiltros.SelectedIndex) = "Y"
            arrayFiltros(lstFiltros.SelectedIndex) = " AND "
            _Aplicar_Filtros(False)
        End If
    End Sub
#End Region

    '------------------------------------------------------ Procedimiento para el cambio de operador
    Private Sub cboOperadores_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboOperadores.SelectedIndexChanged
        ' Changing the operator rebuilds the live term right away without storing it.
        _Aplicar_Filtros(False)
    End Sub

    '------------------------------------------------------ Procedimiento para manipular el filtrado de datos
    Private Sub cboValores_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboValores.KeyUp
        ' F5 with exactly one remaining row selects it directly; with several, focus moves to the
        ' grid so the user can pick one. Insert with a non-blank value stores the current term as
        ' a filter.
        If e.KeyData = Keys.F5 Then 'Acciones al presionar la tecla F5
            If Grid_Registros.Rows.Count = 1 Then 'Si solo hay un solo registro
                _Mostrar_Registro()
            ElseIf Grid_Registros.Rows.Count > 1 Then 'Si hay mas de un registro
                Grid_Registros.Focus()
            End If
        ElseIf e.KeyData = Keys.Insert And Not cboValores.Text.Trim = "" Then
            _Aplicar_Filtros(True)
        End If
    End Sub

    Private Sub cboValores_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboValores.TextChanged
        ' Every keystroke refilters the view with the stored terms plus the term being typed.
        _Aplicar_Filtros(False)
    End Sub

    '------------------------------------------------------ Procedimiento para recuperar los datos del grid a filtrar
    Private Sub cboCampos_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboCampos.SelectedIndexChanged
        Try
            Dim vCad_Aux As String
            Dim vMiembro As Integer

            'Mostramos el combo para ordernar la lista
            cboValores.Items.Clear()
            cboValores._Valores.Clear()
            cboValores.Text = ""
            _Aplicar_Filtros(False)

            If cboCampos.SelectedIndex > -1 Then
                ' Both combos stay disabled while values load, because DoEvents below lets the
                ' form handle input in the middle of the loop; they are enabled again afterwards.
                cboCampos.Enabled = False
                cboValores.Enabled = False

                If vOrdenar Then
                    ' Sorting by the column name from _Valores puts the values in ascending order;
                    ' the grid shows the same view, so its rows are reordered too.
                    vRs_Datos.DefaultView.Sort = cboCampos._Valor & " ASC" 'Colocamos en orden al DataView

                    tsBarra_Progreso.Minimum = 0
                    tsBarra_Progreso.Maximum = 0
                    ' Maximum stays 0 for an empty view; with 5 rows the bar runs from 0 to 4,
                    ' matching vMiembro.
                    If vRs_Datos.DefaultView.Count > 0 Then
                        tsBarra_Progreso.Maximum = vRs_Datos.DefaultView.Count - 1 'Establecemos maximo de barra de progreso
                    End If
                    tsBarra_Progreso.Visible = True
                    ' The loop walks the view after the stored filters, so the list holds only
                    ' values from rows those filters keep, each added once.
                    For vMiembro = 0 To vRs_Datos.DefaultView.Count - 1
                        vCad_Aux = "" & vRs_Datos.DefaultView(vMiembro).Item(cboCampos._Valor)
                        If Not cboValores.Items.Contains(vCad_Aux) Then 'Si no se encuentra el valor lo agrego
                            cboValores.Items.Add(vCad_Aux)
                        End If
                        tsBarra_Progreso.Value = vMiembro
                        System.Windows.Forms.Application.DoEvents()
                    Next vMiembro
                    tsBarra_Progreso.Visible = False
                End If
                ' Boolean fields limit the value box to its list items; other types allow free
                ' text.
                If cboCampos._Extra = "Boolean" Then 'Si El tipo de datos es Booleano
                    cboValores.DropDownStyle = ComboBoxStyle.DropDownList
                Else
                    cboValores.DropDownStyle = ComboBoxStyle.DropDown
                End If
                cboCampos.Enabled = True
                cboValores.Enabled = True
                ' Clears the selection so no value is applied until the user picks or types one.
                cboValores.SelectedIndex = -1
            Else
                tsBarra_Progreso.Visible = False
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, Me.Text)
        End Try
    End Sub

    '------------------------------------------------------ Procedimiento para el control de filtros de datos
    Private Sub cmdEliminar_Filtro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEliminar_Filtro.Click
        If lstFiltros.SelectedIndex > -1 Then
            _Eliminar_Filtro() 'Se borra el filtro de la lista
        End If
    End Sub

    Private Sub cmdAgregar_Filtro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAgregar_Filtro.Click
        ' Same blank-value guard as the Insert key in cboValores_KeyUp.
        If Not cboValores.Text.Trim = "" Then
            _Aplicar_Filtros(True)
        End If
    End Sub

    Private Sub chkCampos_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkCampos.SelectedIndexChanged
        Dim vMiembro As Integer
        ' The clicked item is matched to cboCampos by display text, and the parallel _Valores
        ' entry names the grid column to show or hide; with repeated labels the first match wins.
        ' The all-columns box becomes indeterminate to mark a partial selection.
        For vMiembro = 0 To cboCampos.Items.Count - 1
            If cboCampos.Items(vMiembro) = chkCampos.SelectedItem Then 'Se verifica la posicion del combo de campos
                Grid_Registros.Columns.Item(cboCampos._Valores(vMiembro)).Visible = chkCampos.GetItemChecked(chkCampos.SelectedIndex)
                chkMostrar_Todos.CheckState = CheckState.Indeterminate
                Exit For
            End If
        Next vMiembro
    End Sub

    Private Sub chkMostrar_Todos_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkMostrar_Todos.CheckedChanged
        ' Indeterminate means a single column was toggled, so nothing is forced; otherwise every
        ' listed column and checkbox follows the box. chkCampos and cboCampos share indices
        ' because setup filled them in the same loop.
        If chkMostrar_Todos.CheckState <> CheckState.Indeterminate Then
            Dim vMiembro As Integer
            For vMiembro = 0 To cboCampos.Items.Count - 1
                Grid_Registros.Columns.Item(cboCampos._Valores(vMiembro)).Visible = chkMostrar_Todos.Checked
                chkCampos.SetItemChecked(vMiembro, chkMostrar_Todos.Checked)
            Next vMiembro
        End If
    End Sub

    '------------------------------------------------------ Procedimiento para mostrar un estado en especifico
    Private Sub cmdSeleccionar_Registro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSeleccionar_Registro.Click
        _Mostrar_Registro()
    End Sub

    Private Sub cmdImprimir_Registro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImprimir_Registro.Click
        ' Printing and preview go through the same helper and differ only in the enumImprimir
        ' value.
        _VistaPreliminar_Imprimir(NorveLor.Data_Table.enumImprimir.Imprimir)
    End Sub

    Private Sub cmdVista_Preliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVista_Preliminar.Click
        _VistaPreliminar_Imprimir(NorveLor.Data_Table.enumImprimir.VistaPreliminar)
    End Sub

    Private Sub cmdExportar_Registro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExportar_Registro.Click
        ' Export runs only when the grid has rows; the helper gets the grid, the form title and
        ' the form.
        If Grid_Registros.Rows.Count > 0 Then
            Dim Data_Grid As New NorveLor.Data_Grid
            Data_Grid._Exportar_A_Excel(Grid_Registros, Me.Text, Me)
            Data_Grid = Nothing
        End If
    End Sub

    Private Sub DataGridView1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid_Registros.LostFocus
        ' The current row is highlighted only while the grid has focus; GotFocus below restores
        ' it.
        If Not IsNothing(Grid_Registros.CurrentRow) Then
            Grid_Registros.CurrentRow.Selected = False
        End If
    End Sub

    Private Sub DataGridView1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid_Registros.GotFocus
        If Not IsNothing(Grid_Registros.CurrentRow) Then
            Grid_Registros.CurrentRow.Selected = True
        End If
    End Sub

    Private Sub DataGridView1_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Grid_Registros.CellDoubleClick
        _Mostrar_Registro()
    End Sub

    Private Sub DataGridView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Grid_Registros.KeyDown
        ' Enter chooses the current record. F1 adds up the selected cells and shows the total; a
        ' cell whose value cannot convert to Double ends the loop in the message box instead.
        If e.KeyData = Keys.Enter Then
            _Mostrar_Registro()
        ElseIf e.KeyCode = Keys.F1 Then
            Try
                Dim Suma As Double = 0
                Dim vPos As Integer
                For vPos = 0 To Grid_Registros.SelectedCells.Count - 1
                    Suma += Grid_Registros.SelectedCells(vPos).Value
                Next vPos
                MsgBox("Suma: " & Suma, MsgBoxStyle.Information, Me.Text)
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Information, Me.Text)
            End Try
        End If
    End Sub

    Private Sub _Mostrar_Registro()
        ' Nothing happens unless the grid has rows and the select button is enabled, so a dialog
        ' opened without _Seleccionar never returns a record.
        If Grid_Registros.Rows.Count > 0 Then
            If cmdSeleccionar_Registro.Enabled Then
                If IsNothing(Grid_Registros.CurrentRow) Then
                    ' With no current row, the second cell of the first row is made current, which
                    ' needs the grid to have at least two columns.
                    Grid_Registros.CurrentCell = Grid_Registros.Rows(0).Cells(1)
                End If

                ' The id is read by column name, so vId_Campo must name a grid column.
                _Registro_Seleccionado = CType(Grid_Registros.CurrentRow.Cells(vId_Campo).Value, String)
                ' Closing a dialog shown with ShowDialog keeps the instance, so the caller can still
                ' read _Registro_Seleccionado from it (hiding it instead leaves the other windows
                ' disabled under Mono).
                Me.Close()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Builds the row filter as the stored terms, then " AND ", then the live term. With
    ''' _Agregar_Filtro true, a non-empty live term is also appended to both lists, with a Y
    ''' connector first when terms already exist. Example: stored "Nombre like '%ana%'", field Edad,
    ''' operator Mayor que, value 30 gives "Nombre like '%ana%' AND Edad&gt;30".
    ''' </summary>
    Private Sub _Aplicar_Filtros(ByVal _Agregar_Filtro As Boolean)
        Try
            Dim SQL_Filtro As String = ""
            Dim vMiembro As Integer
            Dim Termino_ScQ, Termino_ScE As String

            Termino_ScQ = ""
            Termino_ScE = ""

            If lstFiltros.Items.Count > 0 Then
                ' Indexes arrayFiltros with lstFiltros' count, which relies on the two lists
                ' staying the same length.
                For vMiembro = 0 To lstFiltros.Items.Count - 1
                    SQL_Filtro &= arrayFiltros(vMiembro)
                Next vMiembro
                Termino_ScE = " AND "
            End If

            ' With no value or no operator, only the stored terms apply.
            If cboValores.Text <> "" And cboOperadores.SelectedIndex > -1 Then
                'Filtros donde componen el query
                Select Case cboCampos._Extra
                    Case "String" 'Si el campo es una cadena
                        ' String values shorter than 2 characters apply only the stored filters.
                        ' The method then exits early, after refreshing the record count label.
                        If cboValores.Text.Length < 2 Then
                            vRs_Datos.DefaultView.RowFilter = SQL_Filtro
                            tsRegistros_Encontrados.Text = "(" + CType(vRs_Datos.DefaultView.Count, String) + "  Registros encontrados)"
                            Exit Sub
                        End If
                        ' Example: Like Derecha with "ab" on Nombre gives Nombre like 'ab%'; Like
                        ' Izquierda gives Nombre like '%ab'.
                        If cboOperadores._Valor = "like" Then
                            ' Wildcards and brackets are bracketed so they match literally (50%
                            ' becomes 50[%]), and single quotes are doubled so the typed value
                            ' stays inside the filter expression's string literal.
                            Dim vTexto As String = System.Text.RegularExpressions.Regex.Replace(cboValores.Text.Trim, "[\[\]\*%]", "[$0]").Replace("'", "''")
                            Select Case cboOperadores.SelectedItem
                                Case "Like"
                                    Termino_ScQ = cboCampos._Valores(cboCampos.SelectedIndex) & " " & cboOperadores._Valor & " '%" & vTexto & "%'"
                                Case "Like Derecha"
                                    Termino_ScQ = cboCampos._Valores(cboCampos.SelectedIndex) & " " & cboOperadores._Valor & " '" & vTexto & "%'"
                                Case "Like Izquierda"
                                    Termino_ScQ = cboCampos._Valores(cboCampos.SelectedIndex) & " " & cboOperadores._Valor & " '%" & vTexto & "'"
                            End Select
                        Else
                            ' Other operators compare against the quoted value with quotes
                            ' doubled, e.g. Nombre='O''Brien'.
                            Termino_ScQ = cboCampos._Valores(cboCampos.SelectedIndex) & cboOperadores._Valor & "'" & cboValores.Text.Trim.Replace("'", "''") & "'"
                        End If
                    Case "Decimal", "Int32", "Double" 'Si el campo es numerico (Numero)
                        ' Like variants become equality for numbers. The value goes in unquoted,
                        ' so text that is not a number makes the RowFilter assignment fail and the
                        ' error is shown in the message box.
                        If cboOperadores._Valor = "like" Then
                            Termino_ScQ = cboCampos._Valores(cboCampos.SelectedIndex) & "=" & cboValores.Text.Trim
                        Else
                            Termino_ScQ = cboCampos._Valores(cboCampos.SelectedIndex) & cboOperadores._Valor & cboValores.Text.Trim
                        End If
                    Case "DateTime" 'Si el campo es una fecha
                        ' A value that is not a date builds no term and drops the connector. A
                        ' valid date is turned back into text before being quoted.
                        If IsDate(cboValores.Text) Then
                            If cboOperadores._Valor = "like" Then
                                Termino_ScQ = cboCampos._Valores(cboCampos.SelectedIndex) & "='" & CDate(cboValores.Text) & "'"
                            Else
                                Termino_ScQ = cboCampos._Valores(cboCampos.SelectedIndex) & cboOperadores._Valor & "'" & CDate(cboValores.Text) & "'"
                            End If
                        Else
                            Termino_ScE = ""
                        End If
                    Case "Boolean" 'Si el campo es una valor binario
                        ' The Boolean value is inserted as typed, e.g. Activo=True.
                        Termino_ScQ = cboCampos._Valores(cboCampos.SelectedIndex) & "=" & cboValores.Text.Trim
                End Select
                ' With no live term built, the connector is dropped and nothing is added.
                If Termino_ScQ = "" Then Termino_ScE = ""

                ' Storing the term clears the value box, whose TextChanged reruns this method with
                ' the term already stored; both runs produce the same expression, "A" plus " AND "
                ' plus "B".
                If _Agregar_Filtro And Termino_ScQ <> "" Then
                    If Termino_ScE <> "" Then
                        lstFiltros.Items.Add("Y")
                        arrayFiltros.Add(" AND ")
                    End If
                    lstFiltros.Items.Add(Termino_ScQ)
                    arrayFiltros.Add(Termino_ScQ)

                    cboValores.Text = ""
                    cboCampos.Focus()
                End If
            Else
                Termino_ScE = ""
            End If

            ' The filter is reassigned only when the expression changes, so repeated calls with
            ' the same text leave the view as it is.
            If vRs_Datos.DefaultView.RowFilter <> SQL_Filtro + Termino_ScE + Termino_ScQ Then
                vRs_Datos.DefaultView.RowFilter = SQL_Filtro + Termino_ScE + Termino_ScQ
            End If

            tsRegistros_Encontrados.Text = "(" + CType(vRs_Datos.DefaultView.Count, String) + "  Registros encontrados)"
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, Me.Text)
        End Try
    End Sub

    '------------------------------------------------------ Procedimiento para filtro de datos (Eliminar filtro)
    Private Sub _Eliminar_Filtro()
        ' Keeps both lists alternating between terms and connectors. A single item is simply
        ' removed. With more items, only a term can be removed, and one neighbouring connector
        ' goes with it: the one after it, or the one before if it was last. Example: in
        ' "A","Y","B", removing A also removes the Y now at index 0, leaving "B"; removing B
        ' removes index 1, leaving "A".
        Dim vMiembro As Integer
        If lstFiltros.Items.Count = 1 Then
            vMiembro = lstFiltros.SelectedIndex
            lstFiltros.Items.RemoveAt(vMiembro)
            arrayFiltros.RemoveAt(vMiembro)
            _Aplicar_Filtros(False)
        ElseIf lstFiltros.Items.Count > 1 AndAlso (lstFiltros.SelectedItem <> "Y" And lstFiltros.SelectedItem <> "O") Then
            vMiembro = lstFiltros.SelectedIndex
            lstFiltros.Items.RemoveAt(vMiembro)
            arrayFiltros.RemoveAt(vMiembro)
            If vMiembro < lstFiltros.Items.Count Then
                lstFiltros.Items.RemoveAt(vMiembro)
                arrayFiltros.RemoveAt(vMiembro)
            Else
                lstFiltros.Items.RemoveAt(vMiembro - 1)
                arrayFiltros.RemoveAt(vMiembro - 1)
            End If
            _Aplicar_Filtros(False)
        End If
    End Sub

    ''' <summary>
    ''' Manda el reporte a pantalla o impresora con los registros que deja el filtro de la busqueda.
    ''' </summary>
    Private Sub _VistaPreliminar_Imprimir(ByVal _Imprimir_A As NorveLor.Data_Table.enumImprimir)
        ' The helper receives the whole table, the report, the form title, the print mode, the
        ' report parameters and the printer settings given at setup.
        Dim _Data_Table As New NorveLor.Data_Table
        _Data_Table._Imprimir_A_CrystalReports(vRs_Datos, vReporte, Me.Text, _Imprimir_A, vParametros_RPT, vImpresora, vImpresora_Margenes)
        _Data_Table = Nothing
    End Sub

    'Procedimiento que muestra la ayuda dela busqueda
    Private Sub cmdAyuda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAyuda.Click
        ' Help text for the filter buttons and for choosing the columns to export.
        MsgBox("1.- Puede agregar filtros a su busqueda, por medio de los botones Mas y Menos" _
               + vbCrLf + "2.- Para exportar a excel puede selecionar las columnas necesarias en la pestaña de: 'Columnas visibles para exportar'", MsgBoxStyle.Information, Me.Text)
    End Sub
End Class
