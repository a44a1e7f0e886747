' Handles the schedule grid of budget items plus the attachments, beneficiaries and regions lists
' of the project form. When a cell in one of twelve grid columns is edited, it checks the shared
' activity table against reminder rules, totals the month cells into Costo and saves the whole
' item table through _Guardar_Partidas. Both save routines open a serializable transaction on the
' shared _Conexion, keep it in _Transaccion, commit only on success, reload their tables and then
' clear the field. The attachment and beneficiary buttons each open a modal child form, fill it
' from the selected row, configure it with the project id and an action, and reload the list only
' when the child reports _Ok. Grid double-clicks call the button handlers, and region removal runs
' a four-parameter stored procedure after a confirmation.
Option Strict Off
Option Explicit On
Imports NorveLor
Imports NorveLor.Procedimientos

Partial Public Class frmProyectos
    Inherits System.Windows.Forms.Form

    '---------------------------------------------------------------------------------------------

    '---------------------------------------------------------------------------------------------

    Private Sub Grid_Partidas_Crono_CellValueChanged(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles Grid_Partidas_Crono.CellValueChanged
        ' Any exception ends this handler and its message is shown. An empty vRs_Actividad_Cronograma makes
        ' Rows(0) throw, so Costo is not recomputed and nothing is saved.
        Try

            ' Running total of the twelve month cells of the current row; it becomes that row's
            ' Costo.
            Dim E_Total_A_Programar As Double


            If Not IsNothing(Grid_Partidas_Crono.CurrentRow) Then

                ' Only edits in column indexes 10 through 21 (twelve columns) lead to the check,
                ' the recompute and the save; edits in any other column change neither Costo nor
                ' the database.
                If e.ColumnIndex >= 10 And e.ColumnIndex <= 21 Then

                    ' Only the first row of vRs_Actividad_Cronograma is compared, whichever grid
                    ' row is being edited.
                    If vRs_Actividad_Cronograma.Rows(0)("Programada") <> vRs_Actividad_Cronograma.Rows(0)("Cantidad") Then

                        ' vRecordatorio limits the reminders. It starts from 0, so a reminder can
                        ' be shown while it is 0, 1 or 2. Once it reaches 3, any later edit with
                        ' Programada different from Cantidad disables the grid. Execution still
                        ' falls through to the sum and save below.
                        If vRecordatorio < 3 Then

                            If vRs_Actividad_Cronograma.Rows(0)("Programada") > vRs_Actividad_Cronograma.Rows(0)("Cantidad") Then
                                ' The DBNull test reads the activity column two places left of the
                                ' current grid column index, while the zero test reads the same
                                ' index. Because of OrElse, the zero comparison only runs when the
                                ' first value is not DBNull.
                                If IsDBNull(vRs_Actividad_Cronograma.Rows(0)(Grid_Partidas_Crono.CurrentCell.ColumnIndex - 2)) OrElse vRs_Actividad_Cronograma.Rows(0)(Grid_Partidas_Crono.CurrentCell.ColumnIndex) = 0 Then
                                    vRecordatorio = vRecordatorio + 1

                                    MsgBox("Recuerda que debes programar las actividades en los meses correspondientes", vbInformation, Me.Text)
                                End If

                            End If

                        Else

                            Grid_Partidas_Crono.Enabled = False
                            MsgBox("Para continuar es necesario que programe las actividades en los meses correspondientes", vbInformation, Me.Text)

                        End If

                    End If

                    ' DBNull cells are skipped, so they count as zero. For example, Enero 5, Marzo
                    ' 3 and every other month DBNull gives Costo 8. With Option Strict Off the
                    ' additions are late-bound, so a non-numeric cell value throws and is reported
                    ' by the Catch.
                    E_Total_A_Programar = 0
                    If Not IsDBNull(Grid_Partidas_Crono.CurrentRow.Cells("Enero").Value) Then E_Total_A_Programar += Grid_Partidas_Crono.CurrentRow.Cells("Enero").Value
                    If Not IsDBNull(Grid_Partidas_Crono.CurrentRow.Cells("Febrero").Value) Then E_Total_A_Programar += Grid_Partidas_Crono.CurrentRow.Cells("Febrero").Value
                    If Not IsDBNull(Grid_Partidas_Crono.CurrentRow.Cells("Marzo").Value) Then E_Total_A_Programar += Grid_Partidas_Crono.CurrentRow.Cells("Marzo").Value
                    If Not IsDBNull(Grid_Partidas_Crono.CurrentRow.Cells("Abril").Value) Then E_Total_A_Programar += Grid_Partidas_Crono.CurrentRow.Cells("Abril").Value
                    If Not IsDBNull(Grid_Partidas_Crono.CurrentRow.Cells("Mayo").Value) Then E_Total_A_Programar += Grid_Partidas_Crono.CurrentRow.Cells("Mayo").Value
                    If Not IsDBNull(Grid_Partidas_Crono.CurrentRow.Cells("Junio").Value) Then E_Total_A_Programar += Grid_Partidas_Crono.CurrentRow.Cells("Junio").Value
                    If Not IsDBNull(Grid_Partidas_Crono.CurrentRow.Cells("Julio").Value) Then E_Total_A_Programar += Grid_Partidas_Crono.CurrentRow.Cells("Julio").Value
                    If Not IsDBNull(Grid_Partidas_Crono.CurrentRow.Cells("Agosto").Value) Then E_Total_A_Programar += Grid_Partidas_Crono.CurrentRow.Cells("Agosto").Value
                    If Not IsDBNull(Grid_Partidas_Crono.CurrentRow.Cells("Septiembre").Value) Then E_Total_A_Programar += Grid_Partidas_Crono.CurrentRow.Cells("Septiembre").Value
                    If Not IsDBNull(Grid_Partidas_Crono.CurrentRow.Cells("Octubre").Value) Then E_Total_A_Programar += Grid_Partidas_Crono.CurrentRow.Cells("Octubre").Value
                    If Not IsDBNull(Grid_Partidas_Crono.CurrentRow.Cells("Noviembre").Value) Then E_Total_A_Programar += Grid_Partidas_Crono.CurrentRow.Cells("Noviembre").Value
                    If Not IsDBNull(Grid_Partidas_Crono.CurrentRow.Cells("Diciembre").Value) Then E_Total_A_Programar += Grid_Partidas_Crono.CurrentRow.Cells("Diciembre").Value

                    ' Assigning Costo raises CellValueChanged again. The nested call only
                    ' recomputes and saves if Costo's own column index lies within 10–21.
                    Grid_Partidas_Crono.CurrentRow.Cells("Costo").Value = E_Total_A_Programar

                    ' Every qualifying edit writes the entire vRs_Partidas_Cronograma table back
                    ' to the database, not just this row.
                    _Guardar_Partidas()

                End If

            End If

        Catch ex As Exception

            MsgBox(ex.Message, vbExclamation, Me.Text)

        End Try

    End Sub

    ''' <summary>
    ''' Handling DataError keeps the grid from showing its default error dialog. The offending cell
    ''' is replaced with 0, which in turn raises CellValueChanged.
    ''' </summary>
    Private Sub Grid_Partidas_DataError(ByVal sender As Object, ByVal e As DataGridViewDataErrorEventArgs) Handles Grid_Partidas_Crono.DataError

        Grid_Partidas_Crono.Rows(e.RowIndex).Cells(e.ColumnIndex).Value = 0

    End Sub

    ''' <summary>
    ''' Saves every row of vRs_Actividad_Cronograma through "_Proyectos_Actividades_Modificar"
    ''' inside its own transaction, then reloads the activity schedule for the current selection.
    ''' </summary>
    Private Sub _Guardar_Actividades()

        Dim mTabla As Procedimientos

        mTabla = New Procedimientos

        ' The transaction is stored in the form-level _Transaccion so the procedure helper runs
        ' inside it. A commit happens only when the helper does not report _Error.
        _Transaccion = _Conexion.BeginTransaction(IsolationLevel.Serializable)

        mTabla._Actualizar_Datos_Detalle(vRs_Actividad_Cronograma, _Conexion, "_Proyectos_Actividades_Modificar", True, _Transaccion)

        If mTabla._Exito = Procedimientos.enumExito._Error Then

            MsgBox(mTabla._Mensaje_Error, vbExclamation, Me.Text)

        Else

            _Transaccion.Commit()

            ' With no activity selected, or with the table left empty after the save, the schedule
            ' is reloaded with -1 for all four keys. Otherwise it is reloaded by project, specific
            ' objective, goal and activity.
            If cboActividades.SelectedIndex = -1 Then

                _Cargar_Actividad_Cronograma(-1, -1, -1, -1)

            Else

                If vRs_Actividad_Cronograma.Rows.Count = 0 Then
                    _Cargar_Actividad_Cronograma(-1, -1, -1, -1)
                Else
                    _Cargar_Actividad_Cronograma(txtId_Proyecto.Text, cboObjetivos_Especificos._Valor, cboMetas._Valor, cboActividades._Valor)

                End If

            End If

        End If

        ' Clearing the field matters because cmdRegion_Eliminar passes _Transaccion to the helper,
        ' so outside a save it receives Nothing.
        _Transaccion = Nothing

    End Sub

    ''' <summary>
    ''' Same transaction, commit and reload pattern as _Guardar_Actividades, applied to
    ''' vRs_Partidas_Cronograma with "_Proyectos_Partidas_Modificar".
    ''' </summary>
    Private Sub _Guardar_Partidas()

        Dim mTabla As Procedimientos

        mTabla = New Procedimientos

        _Transaccion = _Conexion.BeginTransaction(IsolationLevel.Serializable)

        mTabla._Actualizar_Datos_Detalle(vRs_Partidas_Cronograma, _Conexion, "_Proyectos_Partidas_Modificar", True, _Transaccion)

        If mTabla._Exito = Procedimientos.enumExito._Error Then

            MsgBox(mTabla._Mensaje_Error, vbExclamation, Me.Text)

        Else

            _Transaccion.Commit()

            If cboActividades.SelectedIndex = -1 Then

                _Cargar_Partidas_Cronograma(-1, -1, -1, -1)

            Else

                If vRs_Partidas_Cronograma.Rows.Count = 0 Then
                    _Cargar_Partidas_Cronograma(-1, -1, -1, -1)
                Else
                    _Cargar_Partidas_Cronograma(txtId_Proyecto.Text, cboObjetivos_Especificos._Valor, cboMetas._Valor, cboActividades._Valor)

                End If

            End If

            ' After each successful item save, the funding sources schedule is reloaded by project
            ' id alone.
            _Cargar_Fuentes_Cronograma(txtId_Proyecto.Text)

        End If

        _Transaccion = Nothing

    End Sub

    ''' <summary>
    ''' A new attachment has no id yet, so -1 is passed as the attachment id.
    ''' </summary>
    Private Sub cmdAdjunto_Nuevo_Click(sender As System.Object, e As System.EventArgs) Handles cmdAdjunto_Nuevo.Click

        Dim frmAdjuntos As New frmProyectos_Adjuntos

        frmAdjuntos.lblProyecto.Text = txtProyecto.Text

        frmAdjuntos._Configurar(txtId_Proyecto.Text, -1, frmProyectos_Adjuntos.enumAccion.Nuevo)

        frmAdjuntos.ShowDialog()

        If frmAdjuntos._Ok Then _Cargar_Adjuntos()

        ' A form shown with ShowDialog is hidden rather than disposed when it closes, so Dispose
        ' is what releases it.
        frmAdjuntos.Close()
        frmAdjuntos.Dispose()
        frmAdjuntos = Nothing

    End Sub

    ''' <summary>
    ''' Read-only view: the child is filled from the selected row, and since nothing can change, the
    ''' list is not reloaded afterwards.
    ''' </summary>
    Private Sub cmdAdjunto_Consultar_Click(sender As System.Object, e As System.EventArgs) Handles cmdAdjunto_Consultar.Click

        If IsNothing(Grid_Adjuntos.CurrentRow) Then Exit Sub

        Dim frmAdjuntos As New frmProyectos_Adjuntos

        frmAdjuntos.lblProyecto.Text = txtProyecto.Text
        frmAdjuntos.cboTipo.SelectedItem = Grid_Adjuntos.CurrentRow.Cells("Tipo").Value
        frmAdjuntos.txtNombre.Text = Grid_Adjuntos.CurrentRow.Cells("Nombre").Value
        frmAdjuntos.txtDescripcion.Text = Grid_Adjuntos.CurrentRow.Cells("Descripcion").Value

        Dim mArchivos As New NorveLor.Archivos

        ' An empty extension means the row has no stored file, so the checkbox is cleared and no
        ' preview is shown.
        If (Grid_Adjuntos.CurrentRow.Cells("Adjunto_Extension").Value = "") Then

            frmAdjuntos.chkAdjunto_1.Checked = False
            frmAdjuntos.foto_Adjunto_1.Image = Nothing

        Else

            frmAdjuntos.chkAdjunto_1.Checked = True
            ' The extension goes into the picture box Tag and the raw bytes into _Adjunto_1, so
            ' the child form keeps the file itself, not only its preview.
            frmAdjuntos.foto_Adjunto_1.Tag = Grid_Adjuntos.CurrentRow.Cells("Adjunto_Extension").Value

            frmAdjuntos._Adjunto_1 = Grid_Adjuntos.CurrentRow.Cells("Adjunto").Value

            ' Only the exact lowercase ".jpg" is decoded into an image. Under the default binary
            ' comparison, any other extension, ".JPG" included, shows the centered Apuntes_48
            ' resource icon instead.
            If (Grid_Adjuntos.CurrentRow.Cells("Adjunto_Extension").Value = ".jpg") Then

                frmAdjuntos.foto_Adjunto_1.Image = mArchivos._Bytes_aImagen(Grid_Adjuntos.CurrentRow.Cells("Adjunto").Value)

            Else

                frmAdjuntos.foto_Adjunto_1.Image = My.Resources.Apuntes_48
                frmAdjuntos.foto_Adjunto_1.SizeMode = PictureBoxSizeMode.CenterImage

            End If

        End If

        ' The child receives the attachment's Id_Adjunto along with the project id, so it can
        ' address that specific record.
        frmAdjuntos._Configurar(txtId_Proyecto.Text, Grid_Adjuntos.CurrentRow.Cells("Id_Adjunto").Value, frmProyectos_Adjuntos.enumAccion.Consultar)

        frmAdjuntos.ShowDialog()

        frmAdjuntos.Close()
        frmAdjuntos.Dispose()
        frmAdjuntos = Nothing

    End Sub

    ''' <summary>
    ''' Same prefill as the view handler, but the child opens in Modificar mode and the list is
    ''' reloaded when it reports _Ok.
    ''' </summary>
    Private Sub cmdAdjunto_Modificar_Click(sender As System.Object, e As System.EventArgs) Handles cmdAdjunto_Modificar.Click

        If IsNothing(Grid_Adjuntos.CurrentRow) Then Exit Sub

        Dim frmAdjuntos As New frmProyectos_Adjuntos

        frmAdjuntos.lblProyecto.Text = txtProyecto.Text
        frmAdjuntos.cboTipo.SelectedItem = Grid_Adjuntos.CurrentRow.Cells("Tipo").Value
        frmAdjuntos.txtNombre.Text = Grid_Adjuntos.CurrentRow.Cells("Nombre").Value
        frmAdjuntos.txtDescripcion.Text = Grid_Adjuntos.CurrentRow.Cells("Descripcion").Value

        Dim mArchivos As New NorveLor.Archivos

        If (Grid_Adjuntos.CurrentRow.Cells("Adjunto_Extension").Value = "") Then

            frmAdjuntos.chkAdjunto_1.Checked = False
            frmAdjuntos.foto_Adjunto_1.Image = Nothing

        Else

            frmAdjuntos.chkAdjunto_1.Checked = True
            frmAdjuntos.foto_Adjunto_1.Tag = Grid_Adjuntos.CurrentRow.Cells("Adjunto_Extension").Value

            frmAdjuntos._Adjunto_1 = Grid_Adjuntos.CurrentRow.Cells("Adjunto").Value

            If (Grid_Adjuntos.CurrentRow.Cells("Adjunto_Extension").Value = ".jpg") Then

                frmAdjuntos.foto_Adjunto_1.Image = mArchivos._Bytes_aImagen(Grid_Adjuntos.CurrentRow.Cells("Adjunto").Value)

            Else

                frmAdjuntos.foto_Adjunto_1.Image = My.Resources.Apuntes_48
                frmAdjuntos.foto_Adjunto_1.SizeMode = PictureBoxSizeMode.CenterImage

            End If

        End If

        frmAdjuntos._Configurar(txtId_Proyecto.Text, Grid_Adjuntos.CurrentRow.Cells("Id_Adjunto").Value, frmProyectos_Adjuntos.enumAccion.Modificar)

        frmAdjuntos.ShowDialog()

        If frmAdjuntos._Ok Then _Cargar_Adjuntos()

        frmAdjuntos.Close()
        frmAdjuntos.Dispose()
        frmAdjuntos = Nothing

    End Sub

    ''' <summary>
    ''' The row is prefilled in Eliminar mode as well, so the user sees the attachment's data and
    ''' preview before confirming removal in the child form.
    ''' </summary>
    Private Sub cmdAdjunto_Eliminar_Click(sender As System.Object, e As System.EventArgs) Handles cmdAdjunto_Eliminar.Click

        If IsNothing(Grid_Adjuntos.CurrentRow) Then Exit Sub

        Dim frmAdjuntos As New frmProyectos_Adjuntos

        frmAdjuntos.lblProyecto.Text = txtProyecto.Text
        frmAdjuntos.cboTipo.SelectedItem = Grid_Adjuntos.CurrentRow.Cells("Tipo").Value
        frmAdjuntos.txtNombre.Text = Grid_Adjuntos.CurrentRow.Cells("Nombre").Value
        frmAdjuntos.txtDescripcion.Text = Grid_Adjuntos.CurrentRow.Cells("Descripcion").Value

        Dim mArchivos As New NorveLor.Archivos

        If (Grid_Adjuntos.CurrentRow.Cells("Adjunto_Extension").Value = "") Then

            frmAdjuntos.chkAdjunto_1.Checked = False
            frmAdjuntos.foto_Adjunto_1.Image = Nothing

        Else

            frmAdjuntos.chkAdjunto_1.Checked = True
            frmAdjuntos.foto_Adjunto_1.Tag = Grid_Adjuntos.CurrentRow.Cells("Adjunto_Extension").Value

            frmAdjuntos._Adjunto_1 = Grid_Adjuntos.CurrentRow.Cells("Adjunto").Value

            If (Grid_Adjuntos.CurrentRow.Cells("Adjunto_Extension").Value = ".jpg") Then

                frmAdjuntos.foto_Adjunto_1.Image = mArchivos._Bytes_aImagen(Grid_Adjuntos.CurrentRow.Cells("Adjunto").Value)

            Else

                frmAdjuntos.foto_Adjunto_1.Image = My.Resources.Apuntes_48
                frmAdjuntos.foto_Adjunto_1.SizeMode = PictureBoxSizeMode.CenterImage

            End If

        End If

        frmAdjuntos._Configurar(txtId_Proyecto.Text, Grid_Adjuntos.CurrentRow.Cells("Id_Adjunto").Value, frmProyectos_Adjuntos.enumAccion.Eliminar)

        frmAdjuntos.ShowDialog()

        If frmAdjuntos._Ok Then _Cargar_Adjuntos()

        frmAdjuntos.Close()
        frmAdjuntos.Dispose()
        frmAdjuntos = Nothing

    End Sub

    ''' <summary>
    ''' Any cell double-click opens the read-only view of the current row, and no button visibility
    ''' is checked.
    ''' </summary>
    Private Sub Grid_Adjuntos_CellDoubleClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Grid_Adjuntos.CellDoubleClick

        cmdAdjunto_Consultar_Click(cmdAdjunto_Consultar, New System.EventArgs)

    End Sub

    ''' <summary>
    ''' Opens the beneficiary form in Nuevo mode with only the project name and id set.
    ''' </summary>
    Private Sub cmdBeneficiario_Nuevo_Click(sender As System.Object, e As System.EventArgs) Handles cmdBeneficiario_Nuevo.Click

        Dim mFrmBeneficiarios As New frmProyectos_Beneficiarios

        mFrmBeneficiarios.lblProyecto.Text = txtProyecto.Text

        mFrmBeneficiarios._Configurar(txtId_Proyecto.Text, frmProyectos_Beneficiarios.enumAccion.Nuevo)

        mFrmBeneficiarios.ShowDialog()

        If mFrmBeneficiarios._Ok Then _Cargar_Beneficiarios()

        mFrmBeneficiarios.Close()
        mFrmBeneficiarios.Dispose()
        mFrmBeneficiarios = Nothing

    End Sub

    Private Sub cmdBeneficiario_Modificar_Click(sender As System.Object, e As System.EventArgs) Handles cmdBeneficiario_Modificar.Click

        If IsNothing(Grid_Beneficiarios.CurrentRow) Then Exit Sub

        Dim mFrmBeneficiarios As New frmProyectos_Beneficiarios

        mFrmBeneficiarios.lblProyecto.Text = txtProyecto.Text
        mFrmBeneficiarios.cboBeneficiarios.SelectedItem = Grid_Beneficiarios.CurrentRow.Cells("Beneficiario").Value
        mFrmBeneficiarios.txtDirectos_Hombre.Text = Grid_Beneficiarios.CurrentRow.Cells("Directos_Hombre").Value
        mFrmBeneficiarios.txtDirectos_Mujer.Text = Grid_Beneficiarios.CurrentRow.Cells("Directos_Mujer").Value
        mFrmBeneficiarios.txtIndirectos_Hombre.Text = Grid_Beneficiarios.CurrentRow.Cells("Indirectos_Hombre").Value
        mFrmBeneficiarios.txtIndirectos_Mujer.Text = Grid_Beneficiarios.CurrentRow.Cells("Indirectos_Mujer").Value

        ' Unlike attachments, no record id is passed: the child gets the project id, while the
        ' beneficiary type and the four direct and indirect counts are in the prefilled controls.
        mFrmBeneficiarios._Configurar(txtId_Proyecto.Text, frmProyectos_Beneficiarios.enumAccion.Modificar)

        mFrmBeneficiarios.ShowDialog()

        If mFrmBeneficiarios._Ok Then _Cargar_Beneficiarios()

        mFrmBeneficiarios.Close()
        mFrmBeneficiarios.Dispose()
        mFrmBeneficiarios = Nothing

    End Sub

    Private Sub cmdBeneficiarios_Eliminar_Click(sender As System.Object, e As System.EventArgs) Handles cmdBeneficiario_Eliminar.Click

        If IsNothing(Grid_Beneficiarios.CurrentRow) Then Exit Sub

        Dim mFrmBeneficiarios As New frmProyectos_Beneficiarios

        mFrmBeneficiarios.lblProyecto.Text = txtProyecto.Text
        mFrmBeneficiarios.cboBeneficiarios.SelectedItem = Grid_Beneficiarios.CurrentRow.Cells("Beneficiario").Value
        mFrmBeneficiarios.txtDirectos_Hombre.Text = Grid_Beneficiarios.CurrentRow.Cells("Directos_Hombre").Value
        mFrmBeneficiarios.txtDirectos_Mujer.Text = Grid_Beneficiarios.CurrentRow.Cells("Directos_Mujer").Value
        mFrmBeneficiarios.txtIndirectos_Hombre.Text = Grid_Beneficiarios.CurrentRow.Cells("Indirectos_Hombre").Value
        mFrmBeneficiarios.txtIndirectos_Mujer.Text = Grid_Beneficiarios.CurrentRow.Cells("Indirectos_Mujer").Value

        ' Eliminar uses the same prefill as Modificar, and the list is reloaded only when the
        ' child reports _Ok.
        mFrmBeneficiarios._Configurar(txtId_Proyecto.Text, frmProyectos_Beneficiarios.enumAccion.Eliminar)

        mFrmBeneficiarios.ShowDialog()

        If mFrmBeneficiarios._Ok Then _Cargar_Beneficiarios()

        mFrmBeneficiarios.Close()
        mFrmBeneficiarios.Dispose()
        mFrmBeneficiarios = Nothing

    End Sub

    Private Sub Grid_Beneficiarios_CellDoubleClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Grid_Beneficiarios.CellDoubleClick

        ' Double-click edits only while the Modificar button is visible, so hiding that button
        ' also blocks editing from the grid.
        If (cmdBeneficiario_Modificar.Visible) Then cmdBeneficiario_Modificar_Click(cmdBeneficiario_Modificar, New System.EventArgs)

    End Sub

    ''' <summary>
    ''' The regions form is set up through its _Id_Proyecto property and nothing is prefilled. The
    ''' list is reloaded only when it reports _Ok.
    ''' </summary>
    Private Sub cmdRegion_Nuevo_Click(sender As System.Object, e As System.EventArgs) Handles cmdRegion_Nuevo.Click

        Dim mFrmRegiones As New frmProyectos_Regiones

        mFrmRegiones._Id_Proyecto = txtId_Proyecto.Text
        mFrmRegiones.ShowDialog()

        If mFrmRegiones._Ok Then _Cargar_Regiones()

        mFrmRegiones.Close()
        mFrmRegiones.Dispose()
        mFrmRegiones = Nothing

    End Sub

    Private Sub cmdRegion_Eliminar_Click(sender As System.Object, e As System.EventArgs) Handles cmdRegion_Eliminar.Click

        If IsNothing(Grid_Regiones.CurrentRow) Then Exit Sub

        ' The confirmation shows the three values that, with the project id, identify the row to
        ' delete.
        If MsgBox("Región: " & Grid_Regiones.CurrentRow.Cells("Region").Value & ControlChars.NewLine & _
                  "Municipio: " & Grid_Regiones.CurrentRow.Cells("Municipio").Value & ControlChars.NewLine & _
                  "Localidad: " & Grid_Regiones.CurrentRow.Cells("Localidad").Value & ControlChars.NewLine & _
                  ControlChars.NewLine & _
                  "¿Eliminar región?", vbQuestion + vbYesNo, Me.Text) = vbYes Then

            Dim mMatriz() As strucParametros
            Dim mTabla As New Procedimientos

            ' ReDim with upper bound 3 makes four elements, indexes 0 through 3, one per stored
            ' procedure parameter.
            ReDim mMatriz(3)

            ' The project id comes from the grid row's own Id_Proyecto cell, not from
            ' txtId_Proyecto.
            mMatriz(0).Agregar_Parametros("@Id_Proyecto", Grid_Regiones.CurrentRow.Cells("Id_Proyecto").Value)
            mMatriz(1).Agregar_Parametros("@Region", Grid_Regiones.CurrentRow.Cells("Region").Value)
            mMatriz(2).Agregar_Parametros("@Municipio", Grid_Regiones.CurrentRow.Cells("Municipio").Value)
            mMatriz(3).Agregar_Parametros("@Localidad", Grid_Regiones.CurrentRow.Cells("Localidad").Value)

            ' Runs "_Proyectos_Regiones_Eliminar" keyed by project, region, municipality and
            ' locality, passing the shared _Transaccion field.
            mTabla._Actualizar_Datos(_Conexion, "_Proyectos_Regiones_Eliminar", mMatriz, True, _Transaccion)

            If mTabla._Exito = Procedimientos.enumExito._Error Then

                MsgBox(mTabla._Mensaje_Error, vbExclamation, Me.Text)

            Else

                ' The region list is reloaded only after a successful delete. On error, the
                ' helper's message is shown and the grid keeps its rows.
                _Cargar_Regiones()

            End If

            mMatriz = Nothing
            mTabla = Nothing

        End If

    End Sub

    Private Sub Grid_Regiones_CellDoubleClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Grid_Regiones.CellDoubleClick

        ' Gated on the Eliminar button's visibility. A double-click therefore leads straight to
        ' the delete confirmation, never to an edit.
        If (cmdRegion_Eliminar.Visible) Then cmdRegion_Eliminar_Click(cmdRegion_Eliminar, New System.EventArgs)

    End Sub

End Class
