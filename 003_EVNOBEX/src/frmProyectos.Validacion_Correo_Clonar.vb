' Handlers on the project form that mark three review sections (justification, technical
' programming, budget programming) as validated or not, and that prepare an e-mail summary and
' clone a project. Each section checkbox persists its flag through a stored procedure run by
' Procedimientos, then mirrors it into the cached row vRs_Datos.Rows(vId_Indice) and locks or
' unlocks that section's editing controls. Moving a section toward validated first lists missing
' content and asks for confirmation; declining reverts the box and skips the save. After every
' section click, cmdClonar is shown only when all five section checkboxes are checked. Cloning
' temporarily regenerates the project number, sends it with the source id, then restores the
' displayed number.
Imports NorveLor
Imports JaltaRix

Partial Public Class frmProyectos
    Inherits System.Windows.Forms.Form

    '********************************************************************************
    Private Sub chkJustificacion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkJustificacion.Click
        ' Mensaje collects one bullet line per missing item, and mDatos_Completos decides whether
        ' the flag is saved at all.
        Dim Mensaje As String
        Dim mDatos_Completos As Boolean = True

        Mensaje = ""
        ' Content is checked only when the stored flag is null or False, so only a click toward
        ' validated is checked. When the stored flag is already True, the click goes straight to
        ' saving the new Checked value.
        If (IsDBNull(vRs_Datos.Rows(vId_Indice).Item("Justificacion"))) OrElse vRs_Datos.Rows(vId_Indice).Item("Justificacion") = False Then
            ' Trim makes whitespace-only text count as empty.
            If txtAntecedentes.Text.Trim() = "" Then
                Mensaje = "*   Antecedentes del Proyecto" + vbCrLf
            End If
            If txtSituacion_Actual.Text.Trim() = "" Then
                Mensaje += "*   Situación actual" + vbCrLf
            End If
            If txtSituacion_Esperada.Text.Trim() = "" Then
                Mensaje += "*   Situación esperada" + vbCrLf
            End If
            ' An empty grid means no rows were captured for that part of the section.
            If Grid_Beneficiarios.Rows.Count = 0 Then
                Mensaje += "*   Beneficiarios" + vbCrLf
            End If
            If Grid_Regiones.Rows.Count = 0 Then
                Mensaje += "*   Alcance regional del proyecto" + vbCrLf
            End If
            ' Worked case: if only Antecedentes and the regions grid are empty, the prompt lists
            ' those two bullets. Answering Yes leaves mDatos_Completos True, so validation is
            ' saved despite the gaps.
            If Mensaje <> "" Then
                If MsgBox("Información incompleta" + vbCrLf + vbCrLf + Mensaje + vbCrLf + vbCrLf + "¿Desea validar la Justificación del proyecto?", vbYesNo + vbQuestion, Me.Text) = vbNo Then
                    ' Answering No puts the box back to unchecked and skips the database update
                    ' below, so the UI and the cached row stay unvalidated.
                    chkJustificacion.Checked = False
                    mDatos_Completos = False
                End If
            End If
        End If

        ' Reached both when validating and when un-validating; the value saved is whatever
        ' chkJustificacion.Checked holds now.
        If mDatos_Completos Then
            Dim mParametros() As Procedimientos.strucParametros
            Dim Obj_Proyectos As New Procedimientos
            ' Upper bound 1 allocates two parameter slots, indices 0 and 1.
            mParametros = New Procedimientos.strucParametros(1) {}

            mParametros(0).Agregar_Parametros("@Id_Proyecto", Me.txtId_Proyecto.Text)
            mParametros(1).Agregar_Parametros("@Justificacion", chkJustificacion.Checked)
            ' The outcome is read afterwards from _Exito and _Mensaje_Error rather than from a
            ' return value.
            Obj_Proyectos._Actualizar_Datos(_Conexion, "_Proyectos_Modificar_Justificacion", mParametros, True, Nothing)
            '--------------------------------------------------------------------------------------------------------------------------
            If Obj_Proyectos._Exito = Procedimientos.enumExito._Error Then
                ' On error the cached row and the section controls are left as they were.
                MsgBox(Obj_Proyectos._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
            Else
                ' The cache is written only after a successful save, because the check at the top
                ' of the next click reads this cached flag, not the checkbox.
                vRs_Datos.Rows(vId_Indice).Item("Justificacion") = chkJustificacion.Checked
                ' A validated section hides its add, modify and delete buttons and disables its
                ' text boxes, so its content can't change until it is un-validated.
                If chkJustificacion.Checked Then
                    chkJustificacion.Text = "VALIDADO"
                    chkJustificacion.ForeColor = Color.Blue
                    cmdBeneficiario_Nuevo.Visible = False
                    cmdBeneficiario_Modificar.Visible = False
                    cmdBeneficiario_Eliminar.Visible = False
                    cmdRegion_Nuevo.Visible = False
                    cmdRegion_Eliminar.Visible = False
                    txtAntecedentes.Enabled = False
                    txtSituacion_Actual.Enabled = False
                    txtSituacion_Esperada.Enabled = False
                    txtObservaciones.Enabled = False
                Else
                    chkJustificacion.Text = "POR VALIDAR"
                    chkJustificacion.ForeColor = Color.Red
                    cmdBeneficiario_Nuevo.Visible = True
                    cmdBeneficiario_Modificar.Visible = True
                    cmdBeneficiario_Eliminar.Visible = True
                    cmdRegion_Nuevo.Visible = True
                    cmdRegion_Eliminar.Visible = True
                    txtAntecedentes.Enabled = True
                    txtSituacion_Actual.Enabled = True
                    txtSituacion_Esperada.Enabled = True
                    txtObservaciones.Enabled = True
                    ' Un-validating also clears Codigo_Presupuestal, but only in the cached row;
                    ' it is not among the parameters sent.
                    vRs_Datos.Rows(vId_Indice).Item("Codigo_Presupuestal") = False
                End If
            End If
            '-------------------------------------------------------------------------------------------------------------------------
            mParametros = Nothing
            Obj_Proyectos = Nothing
        End If

        'Incluir el botón para clonar el proyecto
        cmdClonar.Visible = False
        ' Re-evaluated on every click, even when the save failed or was declined. The
        ' non-short-circuit And needs all five boxes checked; with chkPresupuestal unchecked, for
        ' example, the clone button stays hidden.
        If (chkIdentificacion.Checked And chkAlineacion.Checked And chkJustificacion.Checked And chkTecnica.Checked And chkPresupuestal.Checked) Then
            cmdClonar.Visible = True
        End If

    End Sub
    '*******************************************************************************
    'Evento: Check (Técnica)
    '*******************************************************************************
    Private Sub chkTecnica_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkTecnica.Click
        Dim Mensaje As String
        Dim mDatos_Completos As Boolean = True

        Mensaje = ""
        ' Same pattern as the justification handler: content is checked only when the stored
        ' Tecnica flag is null or False.
        If IsDBNull(vRs_Datos.Rows(vId_Indice).Item("Tecnica")) OrElse vRs_Datos.Rows(vId_Indice).Item("Tecnica") = False Then
            If txtObjetivo_General.Text.Trim() = "" Then
                Mensaje = "*   Objetivo general del Proyecto" + vbCrLf
            End If
            If txtMetodologia.Text.Trim() = "" Then
                ' This is the same as +=, and it appends to whatever the objective check left.
                Mensaje = Mensaje + "*   Estrategia general del proyecto (Metodología)" + vbCrLf
            End If
            If Grid_ObjetivosEspecificos.Rows.Count = 0 Then
                Mensaje += "*   Objetivos especificos" + vbCrLf
            End If
            If Grid_Metas.Rows.Count = 0 Then
                Mensaje += "*   Metas" + vbCrLf
            End If
            If Grid_Actividades.Rows.Count = 0 Then
                Mensaje += "*   Actividades" + vbCrLf
            End If
            If Mensaje <> "" Then
                ' Yes validates despite the listed gaps; No reverts the box and skips the save.
                If MsgBox("Información incompleta" + vbCrLf + vbCrLf + Mensaje + vbCrLf + vbCrLf + "¿Desea validar la Programación técnica del proyecto?", vbYesNo + vbQuestion, Me.Text) = vbNo Then
                    Me.chkTecnica.Checked = False
                    mDatos_Completos = False
                End If
            End If
        End If

        If mDatos_Completos Then
            Dim mParametros() As Procedimientos.strucParametros
            Dim Obj_Proyectos As New Procedimientos
            mParametros = New Procedimientos.strucParametros(1) {}

            mParametros(0).Agregar_Parametros("@Id_Proyecto", Me.txtId_Proyecto.Text)
            mParametros(1).Agregar_Parametros("@Tecnica", chkTecnica.Checked)
            ' Two parameters: the project id as text and the new Tecnica value.
            Obj_Proyectos._Actualizar_Datos(_Conexion, "_Proyectos_Modificar_Tecnica", mParametros, True, Nothing)
            '--------------------------------------------------------------------------------------------------------------------------
            If Obj_Proyectos._Exito = Procedimientos.enumExito._Error Then
                MsgBox(Obj_Proyectos._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
            Else
                ' Updated only on success, so the next click's check sees the stored state.
                vRs_Datos.Rows(vId_Indice).Item("Tecnica") = chkTecnica.Checked
                If chkTecnica.Checked Then
                    chkTecnica.Text = "VALIDADO"
                    chkTecnica.ForeColor = Color.Blue
                    ' Validating hides every objective, goal and activity button, including the
                    ' consult buttons, and disables both text boxes.
                    cmdObjetivoEsp_Agregar.Visible = False
                    cmdObjetivoEsp_Consultar.Visible = False
                    cmdObjetivoEsp_Modificar.Visible = False
                    cmdObjetivoEsp_Eliminar.Visible = False
                    cmdMeta_Agregar.Visible = False
                    cmdMeta_Consultar.Visible = False
                    cmdMeta_Modificar.Visible = False
                    cmdMeta_Eliminar.Visible = False
                    cmdActividad_Agregar.Visible = False
                    cmdActividad_Consultar.Visible = False
                    cmdActividad_Modificar.Visible = False
                    cmdActividad_Eliminar.Visible = False
                    txtObjetivo_General.Enabled = False
                    txtMetodologia.Enabled = False
                Else
                    chkTecnica.Text = "POR VALIDAR"
                    chkTecnica.ForeColor = Color.Red
                    cmdObjetivoEsp_Agregar.Visible = True
                    cmdObjetivoEsp_Consultar.Visible = True
                    cmdObjetivoEsp_Modificar.Visible = True
                    cmdObjetivoEsp_Eliminar.Visible = True
                    cmdMeta_Agregar.Visible = True
                    cmdMeta_Consultar.Visible = True
                    cmdMeta_Modificar.Visible = True
                    cmdMeta_Eliminar.Visible = True
                    cmdActividad_Agregar.Visible = True
                    cmdActividad_Consultar.Visible = True
                    cmdActividad_Modificar.Visible = True
                    cmdActividad_Eliminar.Visible = True
                    txtObjetivo_General.Enabled = True
                    txtMetodologia.Enabled = True
                    ' Un-validating the technical section also clears Codigo_Presupuestal in the
                    ' cached row only.
                    vRs_Datos.Rows(vId_Indice).Item("Codigo_Presupuestal") = False
                End If
            End If
            '-------------------------------------------------------------------------------------------------------------------------
            mParametros = Nothing
            Obj_Proyectos = Nothing
        End If

        'Incluir el botón para clonar el proyecto
        cmdClonar.Visible = False
        If (chkIdentificacion.Checked And chkAlineacion.Checked And chkJustificacion.Checked And chkTecnica.Checked And chkPresupuestal.Checked) Then
            cmdClonar.Visible = True
        End If

    End Sub
    '*******************************************************************************
    'Evento: Check (Presupuestal)
    '*******************************************************************************
    Private Sub chkPresupuestal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPresupuestal.Click
        Dim Mensaje As String
        Dim mDatos_Completos As Boolean = True

        Mensaje = ""
        ' The budget section is checked only when its stored flag is null or False.
        If IsDBNull(vRs_Datos.Rows(vId_Indice).Item("Presupuestal")) OrElse vRs_Datos.Rows(vId_Indice).Item("Presupuestal") = False Then
            ' The technical flag is read from the cached row, not from chkTecnica, so only a saved
            ' technical validation satisfies this check.
            If IsDBNull(vRs_Datos.Rows(vId_Indice).Item("Tecnica")) OrElse vRs_Datos.Rows(vId_Indice).Item("Tecnica") = False Then
                Mensaje = "*   Validación de la Programación técnica" + vbCrLf
            End If
            ' The amount left to program is rounded to whole units before comparing. Math.Round
            ' uses banker's rounding by default: 0.4 and 0.5 both become 0 and pass, while 12.6
            ' becomes 13 and is listed as missing.
            If Math.Round(txtPor_Programar._Valor, 0) <> 0 Then
                Mensaje += "*   Por programar" + vbCrLf
            End If
            If Mensaje <> "" Then
                ' Yes validates the budget even when the technical section isn't validated or
                ' money remains unprogrammed.
                If MsgBox("Información incompleta" + vbCrLf + vbCrLf + Mensaje + vbCrLf + vbCrLf + "¿Desea validar la Programación presupuestal del proyecto?", vbYesNo + vbQuestion, Me.Text) = vbNo Then
                    Me.chkPresupuestal.Checked = False
                    mDatos_Completos = False
                End If
            End If
        End If

        If mDatos_Completos Then
            Dim mParametros() As Procedimientos.strucParametros
            Dim Obj_Proyectos As New Procedimientos
            mParametros = New Procedimientos.strucParametros(1) {}

            mParametros(0).Agregar_Parametros("@Id_Proyecto", Me.txtId_Proyecto.Text)
            mParametros(1).Agregar_Parametros("@Presupuestal", chkPresupuestal.Checked)
            ' Outcome is reported through _Exito as in the other handlers.
            Obj_Proyectos._Actualizar_Datos(_Conexion, "_Proyectos_Modificar_Presupuestal", mParametros, True, Nothing)
            '--------------------------------------------------------------------------------------------------------------------------
            If Obj_Proyectos._Exito = Procedimientos.enumExito._Error Then
                MsgBox(Obj_Proyectos._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
            Else
                ' The cache is refreshed only after a successful save.
                vRs_Datos.Rows(vId_Indice).Item("Presupuestal") = chkPresupuestal.Checked
                If chkPresupuestal.Checked Then
                    chkPresupuestal.Text = "VALIDADO"
                    chkPresupuestal.ForeColor = Color.Blue
                    ' Validating hides the budget-line buttons and disables the three schedule
                    ' grids, which blocks edits to the programmed amounts.
                    cmdPartida_Agregar.Visible = False
                    cmdPartida_Eliminar.Visible = False
                    cmdPartida_Fuente.Visible = False
                    Grid_Actividad_Crono.Enabled = False
                    Grid_Partidas_Crono.Enabled = False
                    Grid_Sumas_Crono.Enabled = False
                Else
                    chkPresupuestal.Text = "POR VALIDAR"
                    chkPresupuestal.ForeColor = Color.Red
                    cmdPartida_Agregar.Visible = True
                    cmdPartida_Eliminar.Visible = True
                    cmdPartida_Fuente.Visible = True
                    Grid_Actividad_Crono.Enabled = True
                    Grid_Partidas_Crono.Enabled = True
                    Grid_Sumas_Crono.Enabled = True
                    ' Un-validating the budget also clears Codigo_Presupuestal in the cached row.
                    vRs_Datos.Rows(vId_Indice).Item("Codigo_Presupuestal") = False
                End If
            End If
            '-------------------------------------------------------------------------------------------------------------------------
            mParametros = Nothing
            Obj_Proyectos = Nothing
        End If

        'Incluir el botón para clonar el proyecto
        cmdClonar.Visible = False
        ' Same five-way rule as the other handlers decides whether cloning is offered.
        If (chkIdentificacion.Checked And chkAlineacion.Checked And chkJustificacion.Checked And chkTecnica.Checked And chkPresupuestal.Checked) Then
            cmdClonar.Visible = True
        End If

    End Sub
    '*******************************************************************************
    'Evento: Enviar Correo electrónico
    '*******************************************************************************
    Private Sub cmdCorreo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCorreo.Click
        ' Builds the mail dialog from the form's current contents; nothing is saved here.
        Dim vForm As New frmCorreo
        Dim i As Integer

        If Me.txtTitular_Correo.Text.Trim <> "" Then
            ' Each of the four contact addresses is added only if non-blank after trimming.
            ' Duplicates are not removed, so the same address filled in twice appears twice.
            vForm.lstDestinatarios.Items.Add(Me.txtTitular_Correo.Text.Trim)
        End If
        If Me.txtAdministrador_Correo.Text.Trim <> "" Then
            vForm.lstDestinatarios.Items.Add(Me.txtAdministrador_Correo.Text.Trim)
        End If
        If Me.txtResponsable_Correo.Text.Trim <> "" Then
            vForm.lstDestinatarios.Items.Add(Me.txtResponsable_Correo.Text.Trim)
        End If
        If Me.txtCorresponsable_Correo.Text.Trim <> "" Then
            vForm.lstDestinatarios.Items.Add(Me.txtCorresponsable_Correo.Text.Trim)
        End If
        vForm._Num_Proyecto = Me.txtNum_Proyecto.Text
        vForm._Proyecto = Me.txtProyecto.Text
        ' Precondition: a status must be selected, because SelectedItem.ToString on Nothing raises
        ' NullReferenceException.
        vForm._Estatus = Me.cboEstatus.SelectedItem.ToString

        ' Sources are joined with CRLF: rows A, B and C give "A", CRLF, "B", CRLF, "C". With no
        ' rows, _Fuentes is never assigned here.
        If vRs_Subfuentes.Rows.Count > 0 Then
            vForm._Fuentes = vRs_Subfuentes.Rows(0).Item("Subfuente")
            For i = 1 To vRs_Subfuentes.Rows.Count - 1
                vForm._Fuentes = vForm._Fuentes & vbCrLf & vRs_Subfuentes.Rows(i).Item("Subfuente")
            Next
        End If
        If Me.chkIdentificacion.Checked Then
            ' The first line uses = so any earlier _Validado text is replaced. The four lines
            ' after it append, giving five lines that each end in CRLF.
            vForm._Validado = "Identificación =  OK" & vbCrLf
        Else
            vForm._Validado = "Identificación =  En proceso" & vbCrLf
        End If
        If Me.chkAlineacion.Checked Then
            vForm._Validado &= "Alineación = OK" & vbCrLf
        Else
            vForm._Validado &= "Alineación = En proceso" & vbCrLf
        End If
        ' Uses the checkboxes' current state, not the cached flags, so an unsaved toggle is
        ' reported as shown on screen.
        If Me.chkJustificacion.Checked Then
            vForm._Validado &= "Justificación = OK" & vbCrLf
        Else
            vForm._Validado &= "Justificación = En proceso" & vbCrLf
        End If
        If Me.chkTecnica.Checked Then
            vForm._Validado &= "Programación Técnica = OK" & vbCrLf
        Else
            vForm._Validado &= "Programación Técnica = En proceso" & vbCrLf
        End If
        If Me.chkPresupuestal.Checked Then
            vForm._Validado &= "Programación Presupuestal = OK" & vbCrLf
        Else
            vForm._Validado &= "Programación Presupuestal = En proceso" & vbCrLf
        End If
        ' The dialog is modal, so Close and Dispose run only after the user dismisses it.
        vForm.ShowDialog()
        vForm.Close()
        vForm.Dispose()
        vForm = Nothing
    End Sub
    '*******************************************************************************
    'Evento: Generar número de Proyecto
    '*******************************************************************************
    Private Sub txtFecha_Inicial_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFecha_Inicial.LostFocus
        ' Leaving either date field regenerates the project number with False, the same call both
        ' date handlers make.
        _Generar_NumProyecto(False)
    End Sub
    '*******************************************************************************
    'Evento: Generar número de Proyecto
    '*******************************************************************************
    Private Sub txtFecha_Final_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFecha_Final.LostFocus
        _Generar_NumProyecto(False)
    End Sub
    '*******************************************************************************
    'Evento: Clonar Proyecto
    '*******************************************************************************
    Private Sub cmdClonar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClonar.Click
        Dim mNumProyecto As String

        ' Nothing happens unless the user answers Yes.
        If MsgBox("¿Desea clonar este proyecto para la gestión actual?", vbYesNo + vbQuestion, Me.Text) = vbYes Then
            ' The number shown now is kept so it can be put back after the clone.
            mNumProyecto = Me.txtNum_Proyecto.Text
            ' txtNum_Proyecto is read again right after this call, so the number sent for the
            ' clone is whatever this call leaves in the box.
            _Generar_NumProyecto(True)
            Dim mParametros() As Procedimientos.strucParametros
            Dim Obj_Proyectos As New Procedimientos
            ' Upper bound 3 allocates four parameter slots.
            mParametros = New Procedimientos.strucParametros(3) {}

            ' The id sent is the current project's, which identifies the source being cloned.
            mParametros(0).Agregar_Parametros("@Id_Proyecto", Me.txtId_Proyecto.Text)
            mParametros(1).Agregar_Parametros("@NumProyecto", Me.txtNum_Proyecto.Text)
            ' Keeps the first six characters of the start date, so the day and month are expected
            ' to fill that width with their separators. It then appends the current four-digit
            ' year, moving the clone's dates into this year.
            mParametros(2).Agregar_Parametros("@FechaInicial", Mid(Me.txtFecha_Inicial.Text, 1, 6) & Today.Year)
            mParametros(3).Agregar_Parametros("@FechaFinal", Mid(Me.txtFecha_Final.Text, 1, 6) & Today.Year)
            ' Both failure and success end in a message box; the form doesn't reload the cloned
            ' project.
            Obj_Proyectos._Actualizar_Datos(_Conexion, "_Proyectos_Clonar", mParametros, True, Nothing)
            '--------------------------------------------------------------------------------------------------------------------------
            If Obj_Proyectos._Exito = Procedimientos.enumExito._Error Then
                MsgBox(Obj_Proyectos._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
            Else
                MsgBox("Proyecto Clonado satisfactoriamente", MsgBoxStyle.Information, Me.Text)
            End If
            '-------------------------------------------------------------------------------------------------------------------------
            Obj_Proyectos = Nothing
            ' The original number is restored whether or not the clone succeeded, so the form
            ' keeps showing the source project.
            Me.txtNum_Proyecto.Text = mNumProyecto
        End If
    End Sub

End Class
