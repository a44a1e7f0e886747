' A help-topic browser that drills down through three grids: themes, then the subthemes of the
' selected theme, then the descriptions of that theme and subtheme. Each level is filled by a
' stored procedure through Procedimientos into a form-level DataTable, which is then bound to its
' grid. A selection change in an upper grid reloads the level below it, and each reload empties
' the lower tables so rows from the previous selection do not remain. The New, Modify and Delete
' buttons open frmAyuda_Ind in the matching mode and reload the lists when it reports success.
' Text boxes narrow each table's default view with escaped LIKE filters.
Imports NorveLor

Public Class frmAyuda

    ''' <summary>
    ''' Each table is shared by its loader, its grid binding, its text filter and the reselection
    ''' loops after an edit.
    ''' </summary>
    Dim vRs_Temas As New DataTable
    Dim vRs_Subtemas As New DataTable
    Dim vRs_Descripciones As New DataTable

    Public Sub New()
        InitializeComponent()
        ' Only themes are loaded here; subthemes and descriptions load when a theme row becomes
        ' current.
        _Cargar_Temas()                                        'Funcionalidad Cargar temas.
    End Sub

    Private Sub _Cargar_Temas()
        Dim oProcedimientos As New Procedimientos

        oProcedimientos._Obtener_Datos(vRs_Temas, _Conexion, "_Ayuda_Temas", Nothing, True, Nothing)

        ' On failure the message is shown and binding is skipped, so the grid keeps whatever it
        ' showed before.
        If oProcedimientos._Exito = clsErrCode.ex_error Then
            MsgBox(oProcedimientos._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
            GoTo Salir
        End If

        ' A theme reload makes both lower levels stale, so their rows are emptied until a new
        ' theme selection refills them.
        If vRs_Descripciones.Rows.Count > 0 Then               'Luego de crear uno, cargado ya se encuentra. Necesita refrescar.
            vRs_Descripciones.Rows.Clear()
        End If

        If vRs_Subtemas.Rows.Count > 0 Then                    'Luego de crear uno, cargado ya se encuentra. Necesita refrescar.
            vRs_Subtemas.Rows.Clear()
        End If

        ' The first column is stretched and wrapped so long theme names stay readable.
        Grid_Temas.DataSource = vRs_Temas

        Grid_Temas.Columns(0).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
        Grid_Temas.Columns(0).DefaultCellStyle.WrapMode = DataGridViewTriState.True

Salir:

        oProcedimientos = Nothing

    End Sub


    ''' <summary>
    ''' An empty _Tema means the theme is taken from the current row of Grid_Temas, which is how the
    ''' selection handler calls it. With no current theme row nothing is loaded.
    ''' </summary>
    Private Sub _Cargar_Subtemas(ByVal _Tema As String)
        Dim Parametros() As Procedimientos.strucParametros = Nothing

        If _Tema = "" Then

            If IsNothing(Grid_Temas.CurrentRow) Then Exit Sub

            ReDim Parametros(0)
            Parametros(0).Agregar_Parametros("@Tema", Grid_Temas.CurrentRow.Cells.Item("Tema").Value)

        Else

            ReDim Parametros(0)
            Parametros(0).Agregar_Parametros("@Tema", _Tema)

        End If

        If IsNothing(Parametros) Then Exit Sub

        Dim oProcedimientos As New Procedimientos

        oProcedimientos._Obtener_Datos(vRs_Subtemas, _Conexion, "_Ayuda_Subtemas_xTema", Parametros, True, Nothing)

        If oProcedimientos._Exito = clsErrCode.ex_error Then
            MsgBox(oProcedimientos._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
            GoTo Salir
        End If

        ' A new subtheme list makes the old descriptions stale. Subthemes are not cleared here
        ' because the fill below replaces them.
        If vRs_Descripciones.Rows.Count > 0 Then               'Luego de crear uno, cargado ya se encuentra. Necesita refrescar.
            vRs_Descripciones.Rows.Clear()
        End If

        Grid_Subtemas.DataSource = vRs_Subtemas

        Grid_Subtemas.Columns(0).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
        Grid_Subtemas.Columns(0).DefaultCellStyle.WrapMode = DataGridViewTriState.True

Salir:

        oProcedimientos = Nothing

    End Sub

    ''' <summary>
    ''' Both values come from the current grid rows when _Tema is empty, which needs a current row
    ''' in both Grid_Temas and Grid_Subtemas. Otherwise the given theme and subtheme are used as
    ''' passed.
    ''' </summary>
    Private Sub _Cargar_Descripciones(ByVal _Tema As String, ByVal _Subtema As String)
        Dim Parametros() As Procedimientos.strucParametros = Nothing

        If _Tema = "" Then

            If IsNothing(Grid_Temas.CurrentRow) Then Exit Sub
            If IsNothing(Grid_Subtemas.CurrentRow) Then Exit Sub

            ReDim Parametros(1)
            Parametros(0).Agregar_Parametros("@Tema", Grid_Temas.CurrentRow.Cells.Item("Tema").Value)
            Parametros(1).Agregar_Parametros("@Subtema", Grid_Subtemas.CurrentRow.Cells.Item("Subtema").Value)

        Else

            ReDim Parametros(1)
            Parametros(0).Agregar_Parametros("@Tema", _Tema)
            Parametros(1).Agregar_Parametros("@Subtema", _Subtema)

        End If

        If IsNothing(Parametros) Then Exit Sub

        Dim oProcedimientos As New Procedimientos

        oProcedimientos._Obtener_Datos(vRs_Descripciones, _Conexion, "_Ayuda_Descripciones_xSubtema_xTema", Parametros, True, Nothing)

        If oProcedimientos._Exito = clsErrCode.ex_error Then
            MsgBox(oProcedimientos._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
            GoTo Salir
        End If


        Grid_Descripcion.DataSource = vRs_Descripciones

        ' The hidden first column stays in the bound row, so its cells can still be read by name;
        ' only the second column is shown, filled and wrapped.
        Grid_Descripcion.Columns(0).Visible = False
        Grid_Descripcion.Columns(1).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
        Grid_Descripcion.Columns(1).DefaultCellStyle.WrapMode = DataGridViewTriState.True

Salir:

        oProcedimientos = Nothing

    End Sub

    ''' <summary>
    ''' These two handlers chain the drill-down: a theme change reloads subthemes, and a subtheme
    ''' change reloads descriptions.
    ''' </summary>
    Private Sub Grid_Temas_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid_Temas.SelectionChanged
        _Cargar_Subtemas("")
    End Sub

    Private Sub Grid_Subtemas_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid_Subtemas.SelectionChanged
        _Cargar_Descripciones("", "")
    End Sub

    ''' <summary>
    ''' The current theme and subtheme, when there are any, prefill the dialog so a new entry
    ''' defaults to the open branch.
    ''' </summary>
    Private Sub cmdNuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNuevo.Click
        Dim ofrm As New frmAyuda_Ind

        ofrm._Accion = frmAyuda_Ind.enumAccion.Nuevo

        If Not IsNothing(Grid_Temas.CurrentRow) Then
            ofrm.txtTema.Text = Grid_Temas.CurrentRow.Cells.Item("Tema").Value
        End If

        If Not IsNothing(Grid_Subtemas.CurrentRow) Then
            ofrm.txtSubtema.Text = Grid_Subtemas.CurrentRow.Cells.Item("Subtema").Value
        End If

        ofrm.ShowDialog()

        If ofrm._Ok = True Then

            _Cargar_Temas()

            ' The grid is bound to the table, so it shows the default view and view index i
            ' matches grid row i. Setting CurrentCell selects the theme whose value equals the
            ' trimmed dialog text, which in turn triggers the subtheme reload. With no match, the
            ' current row stays where the reload left it.
            For i = 0 To vRs_Temas.DefaultView.Count - 1
                If vRs_Temas.DefaultView(i)("Tema") = ofrm.txtTema.Text.Trim Then
                    Grid_Temas.CurrentCell = Grid_Temas.Rows(i).Cells(0)
                    Exit For
                End If
            Next

            ' Called explicitly so subthemes reflect the theme picked above even if the selection
            ' handler did not run.
            _Cargar_Subtemas("")

            For i = 0 To vRs_Subtemas.DefaultView.Count - 1
                If vRs_Subtemas.DefaultView(i)("Subtema") = ofrm.txtSubtema.Text.Trim Then
                    Grid_Subtemas.CurrentCell = Grid_Subtemas.Rows(i).Cells(0)
                    Exit For
                End If
            Next

            _Cargar_Descripciones("", "")

        End If

        ofrm.Close()
        ofrm.Dispose()
        ofrm = Nothing
    End Sub

    ''' <summary>
    ''' A description can be modified only when a row is current at all three levels, because its id
    ''' and all three texts are copied from those rows.
    ''' </summary>
    Private Sub cmdModificar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdModificar.Click

        If IsNothing(Grid_Temas.CurrentRow) Then
            MsgBox("Debe seleccionar el Tema a modificar", MsgBoxStyle.Information, Me.Text)
            Exit Sub
        End If

        If IsNothing(Grid_Subtemas.CurrentRow) Then
            MsgBox("Debe seleccionar el Subtema a modificar", MsgBoxStyle.Information, Me.Text)
            Exit Sub
        End If

        If IsNothing(Grid_Descripcion.CurrentRow) Then
            MsgBox("Debe seleccionar la Descripción a modificar", MsgBoxStyle.Information, Me.Text)
            Exit Sub
        End If

        Dim ofrm As New frmAyuda_Ind

        ofrm._Accion = frmAyuda_Ind.enumAccion.Modificar

        ofrm._Id_Ayuda = Grid_Descripcion.CurrentRow.Cells.Item("Id_Ayuda").Value

        ofrm.txtTema.Text = Grid_Temas.CurrentRow.Cells.Item("Tema").Value
        ofrm.txtSubtema.Text = Grid_Subtemas.CurrentRow.Cells.Item("Subtema").Value
        ofrm.txtDescripcion.Text = Grid_Descripcion.CurrentRow.Cells.Item("Descripcion").Value

        ofrm.ShowDialog()

        ' After a save the lists are reloaded and the edited theme and subtheme are reselected by
        ' their trimmed text, so the new values are found even if they were renamed.
        If ofrm._Ok = True Then

            _Cargar_Temas()

            For i = 0 To vRs_Temas.DefaultView.Count - 1
                If vRs_Temas.DefaultView(i)("Tema") = ofrm.txtTema.Text.Trim Then
                    Grid_Temas.CurrentCell = Grid_Temas.Rows(i).Cells(0)
                    Exit For
                End If
            Next

            _Cargar_Subtemas("")

            For i = 0 To vRs_Subtemas.DefaultView.Count - 1
                If vRs_Subtemas.DefaultView(i)("Subtema") = ofrm.txtSubtema.Text.Trim Then
                    Grid_Subtemas.CurrentCell = Grid_Subtemas.Rows(i).Cells(0)
                    Exit For
                End If
            Next

            _Cargar_Descripciones("", "")

        End If

        ofrm.Close()
        ofrm.Dispose()
        ofrm = Nothing
    End Sub

    ''' <summary>
    ''' Same row checks as Modify. Here the dialog works on the id of the current description row.
    ''' </summary>
    Private Sub cmdEliminar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdEliminar.Click

        If IsNothing(Grid_Temas.CurrentRow) Then
            MsgBox("Debe seleccionar el Tema a modificar", MsgBoxStyle.Information, Me.Text)
            Exit Sub
        End If

        If IsNothing(Grid_Subtemas.CurrentRow) Then
            MsgBox("Debe seleccionar el Subtema a modificar", MsgBoxStyle.Information, Me.Text)
            Exit Sub
        End If

        If IsNothing(Grid_Descripcion.CurrentRow) Then
            MsgBox("Debe seleccionar la Descripción a modificar", MsgBoxStyle.Information, Me.Text)
            Exit Sub
        End If

        Dim ofrm As New frmAyuda_Ind

        ofrm._Accion = frmAyuda_Ind.enumAccion.Eliminar

        ofrm._Id_Ayuda = Grid_Descripcion.CurrentRow.Cells.Item("Id_Ayuda").Value

        ofrm.txtTema.Text = Grid_Temas.CurrentRow.Cells.Item("Tema").Value
        ofrm.txtSubtema.Text = Grid_Subtemas.CurrentRow.Cells.Item("Subtema").Value
        ofrm.txtDescripcion.Text = Grid_Descripcion.CurrentRow.Cells.Item("Descripcion").Value

        ofrm.ShowDialog()

        ' Only themes are reloaded after a delete. That empties the lower tables, so the lower
        ' grids stay empty until a theme selection reloads them.
        If ofrm._Ok = True Then
            _Cargar_Temas()
        End If

        ofrm.Close()
        ofrm.Dispose()
        ofrm = Nothing
    End Sub

    Private Sub txtTemas_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTemas.TextChanged

        ' The text box text goes into a DataView LIKE filter wrapped in % wildcards, so it matches
        ' anywhere in the value. For example, typing 50% gives Tema LIKE '%50[%]%'.
        vRs_Temas.DefaultView.RowFilter = "Tema LIKE '%" & _Escapar_Filtro(txtTemas.Text) & "%'"

    End Sub

    Private Sub txtSubtemas_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSubtemas.TextChanged

        vRs_Subtemas.DefaultView.RowFilter = "Subtema LIKE '%" & _Escapar_Filtro(txtSubtemas.Text) & "%'"

    End Sub

    Private Sub txtDescripciones_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDescripciones.TextChanged

        vRs_Descripciones.DefaultView.RowFilter = "Descripcion LIKE '%" & _Escapar_Filtro(txtDescripciones.Text) & "%'"

    End Sub

    ''' <summary>
    ''' Prepares user text for a DataView LIKE pattern. The wildcards * and % and the brackets are
    ''' each wrapped in brackets so they match literally, and a single quote is doubled so it does
    ''' not end the string literal. For example, O'Ne*l becomes O''Ne[*]l.
    ''' </summary>
    Private Function _Escapar_Filtro(ByVal _Texto As String) As String
        Dim vResultado As New System.Text.StringBuilder

        For Each vCaracter As Char In _Texto
            Select Case vCaracter
                Case "["c, "]"c, "*"c, "%"c
                    vResultado.Append("[").Append(vCaracter).Append("]")
                Case "'"c
                    vResultado.Append("''")
                Case Else
                    vResultado.Append(vCaracter)
            End Select
        Next

        Return vResultado.ToString
    End Function

End Class
