' Event handlers of frmProyectos for the Meta, Actividad and Partida levels of a project. Most
' add, view, edit and delete buttons open a modal child form and pass it the ids of the selected
' grid row or combo values plus an action mode. They reload the affected grid only when the child
' reports _Ok. Selecting a row in Grid_Metas reloads Grid_Actividades, while the Partida buttons
' read their parents from txtId_Proyecto and the combo boxes. Deleting a Partida first queries the
' database to pick one of two delete procedures, which runs in a serializable transaction on the
' shared _Conexion and _Transaccion fields. Editing month cells in Grid_Actividad_Crono recomputes
' and saves the row total, and can enable Grid_Partidas_Crono.
Imports System.Data.SqlClient

Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports NorveLor

Partial Public Class frmProyectos
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Opens frmProyectos_Metas in Eliminar mode with the selected Meta's number and text filled
    ''' in, and leaves the actual removal to that form; nothing happens when Grid_Metas has no
    ''' current row.
    ''' </summary>
    Private Sub cmdMeta_Eliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMeta_Eliminar.Click
        If IsNothing(Grid_Metas.CurrentRow) = False Then
            Dim frmMetas As New frmProyectos_Metas

            frmMetas.txtNum_Meta.Text = Grid_Metas.CurrentRow.Cells("Num_Meta").Value
            frmMetas.txtMeta.Text = Grid_Metas.CurrentRow.Cells("Meta").Value

            frmMetas._Configurar(Grid_Metas.CurrentRow.Cells("Id_Proyecto").Value, Grid_Metas.CurrentRow.Cells("Id_Objetivo_Especifico").Value, Grid_Metas.CurrentRow.Cells("Id_Meta").Value, frmProyectos_Metas.enumAccion.Eliminar)
            frmMetas.ShowDialog()

            ' After a confirmed delete, the Meta list is reloaded using the current row of
            ' Grid_ObjetivosEspecificos rather than the ids of the deleted Meta.
            If frmMetas._Ok = True Then
                _Cargar_Metas(Grid_ObjetivosEspecificos.CurrentRow.Cells("Id_Proyecto").Value, Grid_ObjetivosEspecificos.CurrentRow.Cells("Id_Objetivo_Especifico").Value)
            End If

            ' Close and Dispose run whether or not the dialog succeeded, so each click creates and
            ' releases its own form instance; the other dialog handlers here follow the same
            ' pattern.
            frmMetas.Close()
            frmMetas.Dispose()
            frmMetas = Nothing
        End If
    End Sub

    ''' <summary>
    ''' A double-click reuses the Consultar button's handler, so both paths open the same view of
    ''' the selected Meta.
    ''' </summary>
    Private Sub Grid_Metas_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Grid_Metas.CellDoubleClick
        If IsNothing(Grid_Metas.CurrentRow) = False Then
            cmdMeta_Consultar_Click(cmdMeta_Consultar, New System.EventArgs)
        End If
    End Sub

    ''' <summary>
    ''' Keeps Grid_Actividades in step with the selected Meta by reloading activities for that row's
    ''' project, objective and Meta ids on every selection change. The early exit covers moments
    ''' when the grid has no current row, such as while it is cleared or rebound.
    ''' </summary>
    Private Sub Grid_Metas_SelectionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Grid_Metas.SelectionChanged
        If IsNothing(Grid_Metas.CurrentRow) = True Then Exit Sub

        _Cargar_Actividades(Grid_Metas.CurrentRow.Cells("Id_Proyecto").Value, Grid_Metas.CurrentRow.Cells("Id_Objetivo_Especifico").Value, Grid_Metas.CurrentRow.Cells("Id_Meta").Value)
    End Sub

    ''' <summary>
    ''' Both parent levels must be selected because the new activity takes its three parent ids from
    ''' the current Grid_Metas row; each missing level stops the handler with its own message.
    ''' </summary>
    Private Sub cmdActividad_Agregar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdActividad_Agregar.Click
        If IsNothing(Grid_ObjetivosEspecificos.CurrentRow) = True Then
            MsgBox("Antes de agregar una Actividad debe de seleccionar a que Objetivo Específico pertenecerá", MsgBoxStyle.Information, Me.Text)
            Exit Sub
        End If

        If IsNothing(Grid_Metas.CurrentRow) = True Then
            MsgBox("Antes de agregar una Actividad debe de seleccionar a que Meta pertenecerá", MsgBoxStyle.Information, Me.Text)
            Exit Sub
        End If

        Dim frmActividades As New frmProyectos_Actividades
        ' The suggested number is the Meta number, a dot and the count of activities already
        ' listed plus one; for Meta "2" with three rows in Grid_Actividades it proposes "2.4". It
        ' is only initial text in the dialog.
        frmActividades.txtNum_Actividad.Text = Grid_Metas.CurrentRow.Cells("Num_Meta").Value & "." & (Grid_Actividades.Rows.Count + 1)
        ' Passes 0 as the activity id, since no record exists yet, together with Nuevo mode.
        frmActividades._Configurar(Grid_Metas.CurrentRow.Cells("Id_Proyecto").Value, Grid_Metas.CurrentRow.Cells("Id_Objetivo_Especifico").Value, Grid_Metas.CurrentRow.Cells("Id_Meta").Value, 0, frmProyectos_Actividades.enumAccion.Nuevo)
        frmActividades.ShowDialog()

        ' Only a reported success reloads the list, so a cancelled dialog leaves Grid_Actividades
        ' untouched.
        If frmActividades._Ok = True Then
            _Cargar_Actividades(Grid_Metas.CurrentRow.Cells("Id_Proyecto").Value, Grid_Metas.CurrentRow.Cells("Id_Objetivo_Especifico").Value, Grid_Metas.CurrentRow.Cells("Id_Meta").Value)
        End If

        frmActividades.Close()
        frmActividades.Dispose()
        frmActividades = Nothing
    End Sub

    ''' <summary>
    ''' Fills the dialog's text boxes from the selected activity row, then configures it in
    ''' Consultar mode. The parent ids come from the current Grid_Metas row, whose selection is what
    ''' loaded the activities listed.
    ''' </summary>
    Private Sub cmdActividad_Consultar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdActividad_Consultar.Click
        If IsNothing(Grid_Actividades.CurrentRow) = False Then
            Dim frmActividades As New frmProyectos_Actividades
            frmActividades.txtNum_Actividad.Text = Grid_Actividades.CurrentRow.Cells("Num_Actividad").Value
            frmActividades.txtActividad.Text = Grid_Actividades.CurrentRow.Cells("Actividad").Value
            frmActividades.txtMedida.Text = Grid_Actividades.CurrentRow.Cells("Medida").Value
            frmActividades.txtProgramada.Text = Grid_Actividades.CurrentRow.Cells("Programada").Value
            frmActividades._Configurar(Grid_Metas.CurrentRow.Cells("Id_Proyecto").Value, Grid_Metas.CurrentRow.Cells("Id_Objetivo_Especifico").Value, Grid_Metas.CurrentRow.Cells("Id_Meta").Value, Grid_Actividades.CurrentRow.Cells("Id_Actividad").Value, frmProyectos_Actividades.enumAccion.Consultar)
            frmActividades.ShowDialog()

            ' The view mode also reloads on _Ok, so whatever the child form reports is reflected
            ' in the grid.
            If frmActividades._Ok = True Then
                _Cargar_Actividades(Grid_Metas.CurrentRow.Cells("Id_Proyecto").Value, Grid_Metas.CurrentRow.Cells("Id_Objetivo_Especifico").Value, Grid_Metas.CurrentRow.Cells("Id_Meta").Value)
            End If

            frmActividades.Close()
            frmActividades.Dispose()
            frmActividades = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Same setup as Consultar but in Modificar mode; the text boxes are filled before _Configurar
    ''' runs, so the form already holds the row's current values when it is configured.
    ''' </summary>
    Private Sub cmdActividad_Modificar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdActividad_Modificar.Click
        If IsNothing(Grid_Actividades.CurrentRow) = False Then
            Dim frmActividades As New frmProyectos_Actividades
            frmActividades.txtNum_Actividad.Text = Grid_Actividades.CurrentRow.Cells("Num_Actividad").Value
            frmActividades.txtActividad.Text = Grid_Actividades.CurrentRow.Cells("Actividad").Value
            frmActividades.txtMedida.Text = Grid_Actividades.CurrentRow.Cells("Medida").Value
            frmActividades.txtProgramada.Text = Grid_Actividades.CurrentRow.Cells("Programada").Value
            frmActividades._Configurar(Grid_Metas.CurrentRow.Cells("Id_Proyecto").Value, Grid_Metas.CurrentRow.Cells("Id_Objetivo_Especifico").Value, Grid_Metas.CurrentRow.Cells("Id_Meta").Value, Grid_Actividades.CurrentRow.Cells("Id_Actividad").Value, frmProyectos_Actividades.enumAccion.Modificar)
            frmActividades.ShowDialog()

            If frmActividades._Ok = True Then
                _Cargar_Actividades(Grid_Metas.CurrentRow.Cells("Id_Proyecto").Value, Grid_Metas.CurrentRow.Cells("Id_Objetivo_Especifico").Value, Grid_Metas.CurrentRow.Cells("Id_Meta").Value)
            End If

            frmActividades.Close()
            frmActividades.Dispose()
            frmActividades = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Same setup again in Eliminar mode; the deletion is left to frmProyectos_Actividades, and
    ''' this handler only refreshes Grid_Actividades afterwards.
    ''' </summary>
    Private Sub cmdActividad_Eliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdActividad_Eliminar.Click
        If IsNothing(Grid_Actividades.CurrentRow) = False Then
            Dim frmActividades As New frmProyectos_Actividades

            frmActividades.txtNum_Actividad.Text = Grid_Actividades.CurrentRow.Cells("Num_Actividad").Value
            frmActividades.txtActividad.Text = Grid_Actividades.CurrentRow.Cells("Actividad").Value
            frmActividades.txtMedida.Text = Grid_Actividades.CurrentRow.Cells("Medida").Value
            frmActividades.txtProgramada.Text = Grid_Actividades.CurrentRow.Cells("Programada").Value

            frmActividades._Configurar(Grid_Metas.CurrentRow.Cells("Id_Proyecto").Value, Grid_Metas.CurrentRow.Cells("Id_Objetivo_Especifico").Value, Grid_Metas.CurrentRow.Cells("Id_Meta").Value, Grid_Actividades.CurrentRow.Cells("Id_Actividad").Value, frmProyectos_Actividades.enumAccion.Eliminar)
            frmActividades.ShowDialog()

            If frmActividades._Ok = True Then
                _Cargar_Actividades(Grid_Metas.CurrentRow.Cells("Id_Proyecto").Value, Grid_Metas.CurrentRow.Cells("Id_Objetivo_Especifico").Value, Grid_Metas.CurrentRow.Cells("Id_Meta").Value)
            End If

            frmActividades.Close()
            frmActividades.Dispose()
            frmActividades = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Unlike the activity handlers, Partida creation reads its parents from the
    ''' cboObjetivos_Especificos, cboMetas and cboActividades combos rather than from grids. Each
    ''' combo must have a selection, since a SelectedIndex of -1 means none.
    ''' </summary>
    Private Sub cmdPartida_Agregar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPartida_Agregar.Click
        If cboObjetivos_Especificos.SelectedIndex = -1 Then
            MsgBox("Antes de agregar una Partida debe de seleccionar a que Objetivo Específico pertenecerá", MsgBoxStyle.Information, Me.Text)
            Exit Sub
        End If

        If cboMetas.SelectedIndex = -1 Then
            MsgBox("Antes de agregar una Partida debe de seleccionar a que Meta pertenecerá", MsgBoxStyle.Information, Me.Text)
            Exit Sub
        End If

        If cboActividades.SelectedIndex = -1 Then
            MsgBox("Antes de agregar una Partida debe de seleccionar a que Actividad pertenecerá", MsgBoxStyle.Information, Me.Text)
            Exit Sub
        End If

        Dim frmPartidas_Titulos As New frmProyectos_Partidas_Titulos

        ' Passes the project id text, the three combo values, 0 for the not-yet-created Partida
        ' and the shared vRs_Subfuentes table; the same four parent values drive the reload on
        ' success.
        frmPartidas_Titulos._Configurar(txtId_Proyecto.Text, cboObjetivos_Especificos._Valor, cboMetas._Valor, cboActividades._Valor, 0, vRs_Subfuentes)
        frmPartidas_Titulos.ShowDialog()

        If frmPartidas_Titulos._Ok = True Then
            _Cargar_Partidas_Cronograma(txtId_Proyecto.Text, cboObjetivos_Especificos._Valor, cboMetas._Valor, cboActividades._Valor)
        End If

        frmPartidas_Titulos.Close()
        frmPartidas_Titulos.Dispose()
        frmPartidas_Titulos = Nothing
    End Sub

    ''' <summary>
    ''' Requires a selected Partida row. The subfuentes form receives every id of that row,
    ''' vRs_Subfuentes, and a caption built from Num_Partida and Partida joined by a hyphen, for
    ''' example "5" and "Viáticos" giving "5-Viáticos".
    ''' </summary>
    Private Sub cmdPartida_Fuente_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPartida_Fuente.Click
        If IsNothing(Grid_Partidas_Crono.CurrentRow) = True Then
            MsgBox("Seleccione la Partida", MsgBoxStyle.Information, Me.Text)
            Exit Sub
        End If

        Dim frmPartidas_Subfuentes As New frmProyectos_Partidas_Subfuentes

        With Grid_Partidas_Crono.CurrentRow.Cells
            frmPartidas_Subfuentes._Configurar(.Item("Id_Proyecto").Value, .Item("Id_Objetivo_Especifico").Value, .Item("Id_Meta").Value, _
                                   .Item("Id_Actividad").Value, .Item("Id_Partida").Value, .Item("Num_Partida").Value & "-" & .Item("Partida").Value, vRs_Subfuentes)
        End With

        frmPartidas_Subfuentes.ShowDialog()

        If frmPartidas_Subfuentes._Ok = True Then
            ' Only the project-wide sources schedule is reloaded here; the Partida list itself is
            ' left as it is.
            _Cargar_Fuentes_Cronograma(txtId_Proyecto.Text)
        End If

        frmPartidas_Subfuentes.Close()
        frmPartidas_Subfuentes.Dispose()
        frmPartidas_Subfuentes = Nothing
    End Sub

    ''' <summary>
    ''' A delete can need two confirmations. The first is for the Partida; the second appears when
    ''' the lookup finds exactly one matching row, which routes the delete through the procedure
    ''' that also removes its Memorias.
    ''' </summary>
    Private Sub cmdPartida_Eliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPartida_Eliminar.Click
        If IsNothing(Grid_Partidas_Crono.CurrentRow) = False Then
            If MsgBox("Partida: " & Grid_Partidas_Crono.CurrentRow.Cells("Partida").Value & vbNewLine & vbNewLine & "¿Eliminar esta Partida?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, Me.Text) = MsgBoxResult.Yes Then
                Dim vEliminar As Boolean = True
                Dim vEliminarMemorias As Boolean = False

                Dim Campos() As Procedimientos.strucParametros
                Dim Datos As New Procedimientos
                Dim vRs As New DataTable

                ' strucParametros(1) allocates indices 0 and 1 for the two lookup parameters; the
                ' later (4) allocates the five parameters of the delete call.
                Campos = New Procedimientos.strucParametros(1) {}
                Campos(0).Agregar_Parametros("@Id_Proyecto", Grid_Partidas_Crono.CurrentRow.Cells("Id_Proyecto").Value)
                Campos(1).Agregar_Parametros("@Id_Partida", Grid_Partidas_Crono.CurrentRow.Cells("Id_Partida").Value)

                Datos._Obtener_Datos(vRs, _Conexion, "_Proyectos_Partidas_Buscar_xIdProyecto_xIdPartida", Campos, True, Nothing)

                ' A lookup error cancels the delete. A count of exactly one selects the Memorias
                ' path, while zero or several rows fall through to the plain delete.
                If Datos._Exito = Resultado.Error Then
                    vEliminar = False
                    MsgBox(Datos._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
                ElseIf vRs.Rows.Count = 1 Then
                    vEliminarMemorias = True
                End If

                vRs.Dispose()
                vRs = Nothing

                If vEliminar = True Then
                    Campos = New Procedimientos.strucParametros(4) {}
                    Campos(0).Agregar_Parametros("@Id_Proyecto", Grid_Partidas_Crono.CurrentRow.Cells("Id_Proyecto").Value)
                    Campos(1).Agregar_Parametros("@Id_Objetivo_Especifico", Grid_Partidas_Crono.CurrentRow.Cells("Id_Objetivo_Especifico").Value)
                    Campos(2).Agregar_Parametros("@Id_Meta", Grid_Partidas_Crono.CurrentRow.Cells("Id_Meta").Value)
                    Campos(3).Agregar_Parametros("@Id_Actividad", Grid_Partidas_Crono.CurrentRow.Cells("Id_Actividad").Value)
                    Campos(4).Agregar_Parametros("@Id_Partida", Grid_Partidas_Crono.CurrentRow.Cells("Id_Partida").Value)

                    If vEliminarMemorias = True Then
                        If MsgBox("Se eliminarán las Memorias de esta partida: " & vbNewLine & Grid_Partidas_Crono.CurrentRow.Cells("Partida").Value & vbNewLine & vbNewLine & "¿Eliminar partida?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, Me.Text) = MsgBoxResult.Yes Then
                            ' The transaction begins only after the user agrees. Declining opens
                            ' none and clears vEliminar, which skips the commit block.
                            _Transaccion = _Conexion.BeginTransaction(IsolationLevel.Serializable)
                            Datos._Actualizar_Datos(_Conexion, "_Proyectos_Partidas_Eliminar_conMemorias", Campos, True, _Transaccion)
                        Else
                            vEliminar = False
                        End If
                    Else
                        ' The plain delete uses the same five parameters and the same serializable
                        ' isolation as the Memorias path.
                        _Transaccion = _Conexion.BeginTransaction(IsolationLevel.Serializable)
                        Datos._Actualizar_Datos(_Conexion, "_Proyectos_Partidas_Eliminar", Campos, True, _Transaccion)
                    End If

                    ' Commit and the reload of both the Partidas and the Fuentes schedules happen
                    ' only when the delete procedure reports no error.
                    If vEliminar = True Then
                        If Datos._Exito = Resultado.Error Then
                            MsgBox(Datos._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
                        Else
                            _Transaccion.Commit()

                            _Cargar_Partidas_Cronograma(txtId_Proyecto.Text, cboObjetivos_Especificos._Valor, cboMetas._Valor, cboActividades._Valor)
                            _Cargar_Fuentes_Cronograma(txtId_Proyecto.Text)
                        End If
                    End If

                    ' Clears the shared field so it no longer refers to this transaction once the
                    ' handler ends.
                    _Transaccion = Nothing
                End If

                Campos = Nothing
                Datos = Nothing
            End If
        End If
    End Sub

    Private Sub Grid_Actividad_Crono_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Grid_Actividad_Crono.CellValueChanged
        ' Any exception in this handler is caught and shown in a message; the edit stays in the
        ' grid.
        Try
            If IsNothing(Grid_Actividad_Crono.CurrentRow) = False Then
                ' Only edits in columns 8 through 19 trigger the recalculation. Writing Cantidad
                ' below raises CellValueChanged again, and that nested call does nothing if
                ' Cantidad's column lies outside this range.
                If e.ColumnIndex >= 8 And e.ColumnIndex <= 19 Then
                    ' Adds up the twelve month cells, skipping DBNull ones; for example, Enero 2
                    ' and Marzo 3 with the rest empty give 5, which is written to Cantidad.
                    Dim vCantidad As Integer = 0

                    If IsDBNull(Grid_Actividad_Crono.CurrentRow.Cells("Enero").Value) = False Then vCantidad += Grid_Actividad_Crono.CurrentRow.Cells("Enero").Value
                    If IsDBNull(Grid_Actividad_Crono.CurrentRow.Cells("Febrero").Value) = False Then vCantidad += Grid_Actividad_Crono.CurrentRow.Cells("Febrero").Value
                    If IsDBNull(Grid_Actividad_Crono.CurrentRow.Cells("Marzo").Value) = False Then vCantidad += Grid_Actividad_Crono.CurrentRow.Cells("Marzo").Value
                    If IsDBNull(Grid_Actividad_Crono.CurrentRow.Cells("Abril").Value) = False Then vCantidad += Grid_Actividad_Crono.CurrentRow.Cells("Abril").Value
                    If IsDBNull(Grid_Actividad_Crono.CurrentRow.Cells("Mayo").Value) = False Then vCantidad += Grid_Actividad_Crono.CurrentRow.Cells("Mayo").Value
                    If IsDBNull(Grid_Actividad_Crono.CurrentRow.Cells("Junio").Value) = False Then vCantidad += Grid_Actividad_Crono.CurrentRow.Cells("Junio").Value
                    If IsDBNull(Grid_Actividad_Crono.CurrentRow.Cells("Julio").Value) = False Then vCantidad += Grid_Actividad_Crono.CurrentRow.Cells("Julio").Value
                    If IsDBNull(Grid_Actividad_Crono.CurrentRow.Cells("Agosto").Value) = False Then vCantidad += Grid_Actividad_Crono.CurrentRow.Cells("Agosto").Value
                    If IsDBNull(Grid_Actividad_Crono.CurrentRow.Cells("Septiembre").Value) = False Then vCantidad += Grid_Actividad_Crono.CurrentRow.Cells("Septiembre").Value
                    If IsDBNull(Grid_Actividad_Crono.CurrentRow.Cells("Octubre").Value) = False Then vCantidad += Grid_Actividad_Crono.CurrentRow.Cells("Octubre").Value
                    If IsDBNull(Grid_Actividad_Crono.CurrentRow.Cells("Noviembre").Value) = False Then vCantidad += Grid_Actividad_Crono.CurrentRow.Cells("Noviembre").Value
                    If IsDBNull(Grid_Actividad_Crono.CurrentRow.Cells("Diciembre").Value) = False Then vCantidad += Grid_Actividad_Crono.CurrentRow.Cells("Diciembre").Value
                    Grid_Actividad_Crono.CurrentRow.Cells("Cantidad").Value = vCantidad


                    ' The row is saved before it is checked against Programada, so a total above
                    ' plan is still stored and only triggers an informational message.
                    _Guardar_Actividades()

                    If vCantidad > Grid_Actividad_Crono.CurrentRow.Cells("Programada").Value Then
                        MsgBox("La cantidad de actividades es mayor a lo programado", MsgBoxStyle.Information, Me.Text)
                    End If

                    ' This test reads the first row of vRs_Actividad_Cronograma rather than the
                    ' grid cells. Grid_Partidas_Crono is enabled here but never disabled in this
                    ' handler.
                    If vRs_Actividad_Cronograma.Rows(0)("Programada") = vRs_Actividad_Cronograma.Rows(0)("Cantidad") Then
                        Grid_Partidas_Crono.Enabled = True
                    End If
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Handling DataError suppresses the grid's default error dialog and sets the offending cell to
    ''' 0. For a month column, that write raises CellValueChanged, which recomputes the total with
    ''' the 0.
    ''' </summary>
    Private Sub Grid_Actividad_Crono_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles Grid_Actividad_Crono.DataError
        Grid_Actividad_Crono.Rows(e.RowIndex).Cells(e.ColumnIndex).Value = 0
    End Sub
End Class
