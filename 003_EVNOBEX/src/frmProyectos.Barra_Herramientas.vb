' Toolbar actions for the projects form: moving between records, opening a new or existing project
' for editing, saving it and deleting it. Navigation moves the shared index vId_Indice over
' vRs_Datos, keeps the mdiPrincipal navigation buttons in step and refreshes the view through
' _Mostrar_Mas_Datos. _Nuevo and _Modificar set vFormulario_Estatus, and _Guardar reads it to
' choose the stored procedure. _Guardar writes the project and its financing subsource rows in one
' serializable transaction. After a save or delete, _Cargar_Datos reloads the form, and a save can
' call _Modificar to reopen editing.
Partial Public Class frmProyectos
    Inherits System.Windows.Forms.Form

#Region "Botones de la barra de herramientas"
    ''' <summary>
    ''' Advances one record: all four navigation buttons are re-enabled first, then the forward pair
    ''' is turned off if the new index is the last row. For example, with 5 rows, moving from index
    ''' 3 to 4 gives 4 = 5 - 1, so Siguiente and Final are disabled.
    ''' </summary>
    Private Sub _Mover_Registro_Siguiente()
        With mdiPrincipal
            .tbR_Inicial.Enabled = True
            .tbR_Anterior.Enabled = True
            .tbR_Siguiente.Enabled = True
            .tbR_Final.Enabled = True
        End With
        vId_Indice += 1
        ' vId_Indice is zero-based, so the last row is Count - 1.
        If vId_Indice = vRs_Datos.Rows.Count - 1 Then
            With mdiPrincipal
                .tbR_Siguiente.Enabled = False
                .tbR_Final.Enabled = False
            End With
        End If
        ' Called only after the index has changed, so the display uses the new position.
        _Mostrar_Mas_Datos()
    End Sub
    ''' <summary>
    ''' Jumps straight to the last row, so the forward buttons are always off and the backward ones
    ''' on; with an empty vRs_Datos the index becomes -1.
    ''' </summary>
    Private Sub _Mover_Registro_al_Final()

        With mdiPrincipal
            .tbR_Inicial.Enabled = True
            .tbR_Anterior.Enabled = True
            .tbR_Siguiente.Enabled = False
            .tbR_Final.Enabled = False
        End With
        vId_Indice = vRs_Datos.Rows.Count - 1
        _Mostrar_Mas_Datos()
    End Sub
    Private Sub _Nuevo()
        ' _Guardar reads this state to choose between the save procedure and the Me.Tag check.
        vFormulario_Estatus = NorveLor.Controles.enumFormulario_Estatus.Nuevo
        vControles._Configurar(vLista_Controles, NorveLor.Controles.enumFormulario_Estatus.Nuevo, False, "Nuevo Proyecto", "")
        With vBarra_Herramientas
            ' The action bar is disabled while editing, leaving Guardar and Cerrar as the enabled
            ' way out.
            ._Aplicar_Enabled(mdiPrincipal.Barra_Acciones, False)
        End With

        With mdiPrincipal
            .tbR_Modificar.Visible = True
            .tbR_Guardar.Visible = True
            .tbR_Guardar.Enabled = True
            .tbR_Cerrar.Enabled = True
        End With
        ' A new project starts with no section validated: each validation checkbox is cleared and
        ' locked, and _Modificar later reads these boxes to block edits.
        chkIdentificacion.Checked = False
        chkIdentificacion.Enabled = False
        gbIdentificacion_1.Enabled = True
        gbIdentificacion_2.Enabled = True

        chkAlineacion.Checked = False
        chkAlineacion.Enabled = False

        chkJustificacion.Checked = False
        chkJustificacion.Enabled = False
        txtAntecedentes.Enabled = True
        txtSituacion_Actual.Enabled = True
        txtSituacion_Esperada.Enabled = True
        txtObservaciones.Enabled = True
        chkTecnica.Checked = False
        chkTecnica.Enabled = False
        txtObjetivo_General.Enabled = True
        txtMetodologia.Enabled = True
        chkPresupuestal.Checked = False
        chkPresupuestal.Enabled = False
        Grid_Actividad_Crono.Enabled = True
        Grid_Partidas_Crono.Enabled = True
        Grid_Sumas_Crono.Enabled = True
        txtResponsable.Text = ""
        txtResponsable_Cargo.Text = ""
        txtResponsable_Correo.Text = ""
        ' Every detail table below is emptied and its add, edit and delete buttons are hidden, so
        ' no child rows from the project shown before carry over into the new one.
        cmdDependencias.Visible = True
        cmdPA_2010_Crear.Visible = False
        cmdPA_2010_Eliminar.Visible = False
        vRs_PA_2010.Rows.Clear()
        cmdPDI2018_Objetivo_Agregar.Visible = False
        cmdPDI2018_Objetivo_Eliminar.Visible = False
        vRS_PDI_2018_Objetivos.Rows.Clear()
        cmdPDI2018_Politica_Agregar.Visible = False
        cmdPDI2018_Politica_Eliminar.Visible = False
        vRS_PDI_2018_Politicas.Rows.Clear()
        cmdObjetivoEsp_Agregar.Visible = False
        cmdObjetivoEsp_Consultar.Visible = False
        cmdObjetivoEsp_Modificar.Visible = False
        cmdObjetivoEsp_Eliminar.Visible = False
        vRs_Objetivos.Rows.Clear()
        cmdMeta_Agregar.Visible = False
        cmdMeta_Consultar.Visible = False
        cmdMeta_Modificar.Visible = False
        cmdMeta_Eliminar.Visible = False
        vRs_Metas.Rows.Clear()
        cmdActividad_Agregar.Visible = False
        cmdActividad_Modificar.Visible = False
        cmdActividad_Consultar.Visible = False
        cmdActividad_Eliminar.Visible = False
        vRs_Actividades.Rows.Clear()

        cmdPartida_Agregar.Visible = False
        cmdPartida_Fuente.Visible = False
        cmdPartida_Eliminar.Visible = False
        vRs_Actividad_Cronograma.Rows.Clear()
        vRs_Partidas_Cronograma.Rows.Clear()
        vRs_Sumas_Cronograma.Rows.Clear()

        cmdAdjunto_Nuevo.Visible = False
        cmdAdjunto_Consultar.Visible = False
        cmdAdjunto_Modificar.Visible = False
        cmdAdjunto_Eliminar.Visible = False
        vRs_Adjuntos.Rows.Clear()
        cmdBeneficiario_Nuevo.Visible = False
        cmdBeneficiario_Modificar.Visible = False
        cmdBeneficiario_Eliminar.Visible = False
        vRs_Beneficiarios.Rows.Clear()
        cmdRegion_Nuevo.Visible = False
        cmdRegion_Eliminar.Visible = False
        vRs_Regiones.Rows.Clear()
        ' The combo's item list and its parallel lists _Valores, _Extras and _Extras_2 are cleared
        ' together, so no subdependency from the previous dependency remains.
        cboSubdependencias.Items.Clear()
        cboSubdependencias._Valores.Clear()
        cboSubdependencias._Extras.Clear()
        cboSubdependencias._Extras_2.Clear()
        txtCosto.Text = 0
        tsModifico.Text = _Usuario.Id_Usuario
        cmdActualizar.Visible = False
        cmdResponsable_Asignar.Visible = False
        txtId_Gestion.Text = _POA_VisionEstrategica_PA_Id_Gestion
        ' Id 0 marks a project with no stored id yet; _Guardar reads back the real id after the
        ' insert.
        txtId_Proyecto.Text = 0
        ' Only administrators get the corresponsable fields writable when creating a project.
        If _Usuario.Tipo_Usuario = "ADMINISTRADOR" Then
            With txtCorresponsable
                ._Solo_Lectura = False
            End With
            With txtCorresponsable_Cargo
                ._Solo_Lectura = False
            End With
            With txtCorresponsable_Correo
                ._Solo_Lectura = False
            End With
        End If
        cmdSubfuente_Agregar.Visible = False
        cmdSubfuente_Eliminar.Visible = False
        cmdSubfuente_Modificar.Visible = False
        vRs_Subfuentes.Rows.Clear()

        Me.Text = ""
        tsMensajes.Text = ""
        cmdDependencias.Focus()
        If TabControl1.SelectedIndex = 0 Then
            Me.ToolTip1.Show("Buscar Dependencias", Me.cmdDependencias, 2000)
        End If
        ' Index 1 is the default status. _Guardar asks for a Num. de Proyecto whenever the status
        ' is not ANTEPROYECTO.
        With cboEstatus
            .SelectedIndex = 1
            ._Solo_Lectura = False
            .Enabled = True
        End With
    End Sub
    ''' <summary>
    ''' Enters edit mode unless the section on the current tab has already been validated. Tabs 0 to
    ''' 4 each map to one checkbox; any other tab has no check and always enters edit mode.
    ''' </summary>
    Private Sub _Modificar()
        ' Despite its name, this flag decides whether editing goes ahead. It stays True unless the
        ' current tab's checkbox is checked, and then only the "already validated" message is
        ' shown.
        Dim _Mostrar_Mensaje As Boolean = True
        Select Case TabControl1.SelectedIndex
            Case 0
                If chkIdentificacion.Checked = True Then
                    _Mostrar_Mensaje = False
                    MsgBox("Los datos de identificación ya estan validaddos", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, Me.Text)
                End If
            Case 1
                If chkAlineacion.Checked = True Then
                    _Mostrar_Mensaje = False
                    MsgBox("Los datos de alineación ya estan validaddos", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, Me.Text)
                End If
            Case 2
                If chkJustificacion.Checked = True Then
                    _Mostrar_Mensaje = False
                    MsgBox("Los datos de justificación ya estan validaddos", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, Me.Text)
                End If
            Case 3
                If chkTecnica.Checked = True Then
                    _Mostrar_Mensaje = False
                    MsgBox("Los datos de la programación técnica ya estan validaddos", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, Me.Text)
                End If

            Case 4
                If chkPresupuestal.Checked = True Then
                    _Mostrar_Mensaje = False
                    MsgBox("Los datos de la programación presupuestal ya estan validaddos", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, Me.Text)
                End If
        End Select

        If _Mostrar_Mensaje = True Then
            vFormulario_Estatus = NorveLor.Controles.enumFormulario_Estatus.Modificar
            vControles._Configurar(vLista_Controles, NorveLor.Controles.enumFormulario_Estatus.Modificar, False, "Modificar Proyecto", "")

            With vBarra_Herramientas
                ._Aplicar_Enabled(mdiPrincipal.Barra_Acciones, False)
            End With

            With mdiPrincipal
                .tbR_Guardar.Enabled = True
                .tbR_Cerrar.Enabled = True
            End With
            cmdDependencias.Visible = True
            ' Administrators and programmers may change the status and add or remove subsources.
            ' Other users get a read-only status and only the modify button for subsources.
            Select Case _Usuario.Tipo_Usuario
                Case "ADMINISTRADOR", "PROGRAMADOR"
                    With cboEstatus
                        ._Solo_Lectura = False
                    End With
                    cmdSubfuente_Agregar.Visible = True
                    cmdSubfuente_Eliminar.Visible = True
                    cmdSubfuente_Modificar.Visible = False
                    With txtCorresponsable
                        ._Solo_Lectura = False
                    End With
                    With txtCorresponsable_Cargo
                        ._Solo_Lectura = False
                    End With
                    With txtCorresponsable_Correo
                        ._Solo_Lectura = False
                    End With
                Case Else
                    With cboEstatus
                        ._Solo_Lectura = True
                    End With
                    cmdSubfuente_Agregar.Visible = False
                    cmdSubfuente_Eliminar.Visible = False
                    cmdSubfuente_Modificar.Visible = True
                    ' Other users cannot add subsources, so when none exist they get one
                    ' placeholder row (Id_Subfuente 0, Num_Subfuente "00000", Aportacion 0) to
                    ' modify. It also makes _Guardar's SUM(Aportacion) run and set the cost to 0.
                    If vRs_Subfuentes.Rows.Count = 0 Then
                        Dim _Fila As DataRow
                        _Fila = vRs_Subfuentes.NewRow
                        _Fila.Item("Id_Proyecto") = txtId_Proyecto.Text
                        _Fila.Item("Id_Subfuente") = 0
                        _Fila.Item("Num_Subfuente") = "00000"
                        _Fila.Item("Subfuente") = "SIN FUENTE DE FINANCIAMIENTO"
                        _Fila.Item("Aportacion") = 0
                        _Fila.Item("Modifico") = _Usuario.Id_Usuario
                        vRs_Subfuentes.Rows.Add(_Fila)
                        _Fila = Nothing
                    End If

            End Select

            ' The validation checkboxes stay locked in edit mode as well as in new mode.
            chkIdentificacion.Enabled = False
            chkAlineacion.Enabled = False
            chkJustificacion.Enabled = False
            chkTecnica.Enabled = False
            chkPresupuestal.Enabled = False
            cmdResponsable_Asignar.Visible = False
            tsModifico.Text = _Usuario.Id_Usuario
            txtProyecto.Focus()
            If TabControl1.SelectedIndex = 0 Then
                Me.ToolTip1.Show("Buscar Dependencias", Me.cmdDependencias, 2000)
            ElseIf TabControl1.SelectedIndex = 3 Then
                Me.ToolTip1.Show("Agregar, Modificar y eliminar Objetivos Especificos", Me.cmdObjetivoEsp_Agregar, 2000)
            End If

        End If
    End Sub
    ''' <summary>
    ''' When _Volver_a_Editar is True, a committed save reopens editing through _Modificar, and a
    ''' failed main save returns to the first tab.
    ''' </summary>
    Private Sub _Guardar(ByVal _Volver_a_Editar As Boolean)
        Me.txtProyecto.Focus()

        ' The execution period must start and end in the same calendar year; otherwise nothing is
        ' saved and the message at the end is shown.
        If txtFecha_Inicial.Value.Year = txtFecha_Final.Value.Year Then
            Dim _Continuar As Boolean = True
            ' The budget key is required for every status except ANTEPROYECTO.
            If cboEstatus.SelectedItem <> "ANTEPROYECTO" Then
                If txtClave_Presupuestal.Text.Trim.Length = 0 Then
                    _Continuar = False
                    MsgBox("Falta especificar el Num. de Proyecto", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, Me.Text)
                End If
            End If

            If _Continuar Then
                Dim _Procedimiento As String = ""

                ' For a new project, each empty required field adds its label to one message, so
                ' the user sees every missing field at once. Tipo de Modelo is required only under
                ' the 2010-2014 vision.
                If vFormulario_Estatus = NorveLor.Controles.enumFormulario_Estatus.Nuevo Then
                    Dim _Validación As String
                    _Validación = "Para continuar es necesario seleccionar los siguientes campos:" & vbNewLine & vbNewLine
                    If txtDependencia.Text = "" Then
                        _Continuar = False
                        _Validación += "Dependencia" & vbNewLine
                    End If

                    If cboSubdependencias.SelectedIndex = -1 Then
                        _Continuar = False
                        _Validación += "Subdependencia" & vbNewLine
                    End If
                    If _POA_VisionEstrategica_PA = "2010-2014" And rbModelo_Educativo.Checked = False And rbModelo_Gestion.Checked = False Then
                        _Continuar = False
                        _Validación += "Tipo de Modelo" & vbNewLine
                    End If
                    If txtProyecto.Text = "" Then
                        _Continuar = False
                        _Validación += "Nombre del proyecto" & vbNewLine
                    End If

                    If txtResponsable.Text = "" Then
                        _Continuar = False
                        _Validación += "Nombre del Responsable" & vbNewLine
                    End If

                    If txtResponsable_Cargo.Text = "" Then
                        _Continuar = False
                        _Validación += "Cargo del Responsable" & vbNewLine
                    End If


                    If txtResponsable_Correo.Text = "" Then
                        _Continuar = False
                        _Validación += "Correo del Responsable" & vbNewLine
                    End If


                    If _Continuar = True Then
                        ' A Tag of 1 sends a save in the new state to the modify procedure. The
                        ' Tag is then cleared, so the next new save uses the insert procedure
                        ' again.
                        If Me.Tag = 1 Then
                            _Procedimiento = vProcedimiento_Modificar
                            Me.Tag = Nothing
                        Else
                            _Procedimiento = vProcedimiento_Guardar
                        End If
                    Else
                        TabControl1.SelectedIndex = 0
                        MsgBox(_Validación, MsgBoxStyle.Information + MsgBoxStyle.OkOnly, Me.Text)
                    End If
                ElseIf vFormulario_Estatus = NorveLor.Controles.enumFormulario_Estatus.Modificar Then

                    _Procedimiento = vProcedimiento_Modificar
                End If

                ' An empty procedure means validation failed or the state was neither Nuevo nor
                ' Modificar; nothing is written to the database.
                If _Procedimiento <> "" Then
                    ' One serializable transaction covers the main record, the id read-back and
                    ' the subsource detail, so they commit together.
                    _Transaccion = _Conexion.BeginTransaction(IsolationLevel.Serializable)

                    ' The project cost is the sum of the subsource contributions. For example,
                    ' rows of 1000 and 250 give 1250. With no rows, the current text is kept.
                    If vRs_Subfuentes.Rows.Count > 0 Then
                        txtCosto.Text = vRs_Subfuentes.Compute("SUM(Aportacion)", "")
                    End If
                    If vControles._Guardar_Datos(_Conexion, _Procedimiento, vLista_Controles, _Transaccion) = True Then
                        If _Procedimiento = vProcedimiento_Guardar Then
                            Dim _Validar As New NorveLor.Procedimientos
                            Dim _Tabla As New DataTable
                            ' The new id is taken as the largest id_proyecto last modified by this
                            ' user, read inside the same transaction. Val turns a non-numeric user
                            ' id into 0. The id is then written into column 0 of every subsource
                            ' row.
                            _Validar._Obtener_Datos(_Tabla, _Conexion, "select max(id_proyecto) as id_proyecto from proyectos where Modifico=" & Val(_Usuario.Id_Usuario).ToString, Nothing, False, _Transaccion)
                            If _Validar._Exito = NorveLor.Procedimientos.enumExito.Ninguno Then
                                For Each _Fila As DataRow In vRs_Subfuentes.Rows
                                    _Fila.Item(0) = _Tabla(0).Item(0)
                                Next
                            Else
                                ' The save is stopped here: the failed read has already rolled
                                ' back the transaction, and the detail save does not run.
                                MsgBox("OCurrió un error al momento de obtener el id del proyecto")
                                Exit Sub
                            End If
                        End If
                        Dim _Validar_2 As New NorveLor.Procedimientos

                        _Validar_2._Actualizar_Datos_Detalle(vRs_Subfuentes, _Conexion, "_Proyectos_Subfuentes_Guardar", True, _Transaccion)
                        ' A Duplicado result from the detail save is reported, and the commit and
                        ' reload are skipped.
                        If _Validar_2._Exito = NorveLor.Procedimientos.enumExito.Duplicado Then
                            MsgBox(_Validar_2._Mensaje_Error, MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, Me.Text)
                        Else

                            _Transaccion.Commit()

                            ' After the commit, the project is searched for again only if its
                            ' start year matches the cycle held in tsCiclo.Tag. Otherwise the user
                            ' is warned and the form loads from the first record.
                            If txtFecha_Inicial.Value.Year = Val(mdiPrincipal.tsCiclo.Tag) Then
                                _Cargar_Datos(mdiPrincipal.enumEventos.Buscar)
                            Else
                                MsgBox("El proyecto modificado no estará disponible para el ciclo de consulta actual, ya que pertenece a otro periodo de ejecución", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, Me.Text)
                                _Cargar_Datos(mdiPrincipal.enumEventos.R_Inicial)
                            End If
                            If _Volver_a_Editar = True Then

                                _Modificar()
                            End If
                        End If
                    Else
                        ' On a failed main save, returning to the first tab puts the user back at
                        ' the identification fields checked above.
                        If _Volver_a_Editar = True Then
                            TabControl1.SelectedIndex = 0
                        End If
                    End If

                    ' The transaction reference is dropped whichever branch ran.
                    _Transaccion = Nothing
                End If
            End If
        Else
            MsgBox("Las fechas del periodo de ejecución no pertenecen al mismo año", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, Me.Text)
        End If
    End Sub
    ''' <summary>
    ''' After the user confirms, this runs _Proyectos_Eliminar for the current id outside any
    ''' transaction. A Duplicado result shows the procedure's message; otherwise the form is
    ''' reloaded with the Eliminar event.
    ''' </summary>
    Private Sub _Eliminar()
        tsEstatus.Text = "Eliminar Proyecto"
        If MsgBox("¿Desea eliminar este Proyecto?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, Me.Text) = MsgBoxResult.Yes Then
            Dim _Validar As New NorveLor.Procedimientos
            _Validar._Actualizar_Datos(_Conexion, "_Proyectos_Eliminar", "@Id_Proyecto", txtId_Proyecto.Text, True, Nothing)
            If _Validar._Exito = NorveLor.Procedimientos.enumExito.Duplicado Then
                MsgBox(_Validar._Mensaje_Error, MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, Me.Text)
            Else
                _Cargar_Datos(mdiPrincipal.enumEventos.Eliminar)
                MsgBox("Proyecto eliminado", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, Me.Text)
            End If

            _Validar = Nothing
        End If
        ' The status text returns to Consultar whether or not the user confirmed.
        tsEstatus.Text = "Consultar"
    End Sub

#End Region

End Class
