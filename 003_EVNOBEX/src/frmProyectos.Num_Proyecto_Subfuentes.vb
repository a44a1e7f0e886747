' Builds the project number shown on the projects form and keeps the project's list of funding
' subsources in step with the database. The number is made of the selected subdependency's _Extra
' code, the last two digits of a year and a four-digit folio. The folio comes from the
' "_Proyectos_FolioSiguiente" procedure, from the budget-key text box, or from the end of the
' current number. Choosing a dependency refills the subdependency combo and the contact fields,
' then rebuilds the number. Adding, modifying and deleting subsources update the shared
' vRs_Subfuentes table, and after each change txtCosto is recomputed as the sum of Aportacion.
Imports NorveLor
Imports EXCEL = Microsoft.Office.Interop.Excel
Imports System.Data.SqlClient

Partial Public Class frmProyectos
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' With _Clonar true, the folio is always fetched for the current calendar year, and that
    ''' year's digits are used. With _Clonar false, the year comes from txtFecha_Inicial. In the
    ''' Nuevo state, any status other than ANTEPROYECTO copies the budget key as the folio, and
    ''' ANTEPROYECTO fetches the next folio. In other states, a non-ANTEPROYECTO status needs a
    ''' 4-character key, and ANTEPROYECTO keeps the folio already in the number.
    ''' </summary>
    Private Sub _Generar_NumProyecto(ByVal _Clonar As Boolean)
        Dim vRs_Folio_Siguiente As DataTable
        Dim vFolio_Siguiente As String = ""
        Dim vProcedimientos As Procedimientos

        If _Clonar Then

            vRs_Folio_Siguiente = New DataTable
            vProcedimientos = New Procedimientos
            vProcedimientos._Obtener_Datos(vRs_Folio_Siguiente, _Conexion, "_Proyectos_FolioSiguiente", "@Ejercicio", Today.Year)
            ' On a procedure error only the message is shown. vFolio_Siguiente stays empty, so the
            ' number is still written with nothing after its last dash.
            If vProcedimientos._Exito = enumEstatus.ConErrores Then
                MsgBox(vProcedimientos._Mensaje_Error, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, Me.Text)
            Else
                ' An empty result and a null Folio_Siguiente are treated alike: both start
                ' numbering at "0001".
                If vRs_Folio_Siguiente.Rows.Count = 0 Then
                    vFolio_Siguiente = "0001"
                Else
                    If vRs_Folio_Siguiente.Rows(0).IsNull("Folio_Siguiente") Then
                        vFolio_Siguiente = "0001"
                    Else
                        ' Val then Format pads to four digits, so a returned 7 becomes "0007". A
                        ' value above 9999 keeps all its digits, for example 12345 stays "12345".
                        vFolio_Siguiente = Format(Val(vRs_Folio_Siguiente.Rows(0)("Folio_Siguiente")), "0000")
                    End If
                End If
            End If
            ' Mid(year, 3, 2) takes the year's last two digits. With _Extra "ABC", a year ending
            ' in 31 and folio "0007", the number is "ABC-31-0007".
            txtNum_Proyecto.Text = cboSubdependencias._Extra & "-" & Mid(Today.Year, 3, 2) & "-" & vFolio_Siguiente

        Else

            If vFormulario_Estatus = Controles.enumFormulario_Estatus.Nuevo Then
                If cboEstatus.SelectedItem <> "ANTEPROYECTO" Then
                    ' In the Nuevo state the budget-key text is taken as it is, with no length
                    ' check, unlike the branch for existing records below.
                    vFolio_Siguiente = txtClave_Presupuestal.Text
                Else
                    vRs_Folio_Siguiente = New DataTable
                    vProcedimientos = New Procedimientos
                    ' The folio is requested for the year of the project's start date, not today's
                    ' year, so it matches the year digits written below.
                    vProcedimientos._Obtener_Datos(vRs_Folio_Siguiente, _Conexion, "_Proyectos_FolioSiguiente", "@Ejercicio", txtFecha_Inicial.Value.Year)
                    If vProcedimientos._Exito = enumEstatus.ConErrores Then
                        MsgBox(vProcedimientos._Mensaje_Error, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, Me.Text)
                    Else
                        If vRs_Folio_Siguiente.Rows.Count = 0 Then
                            vFolio_Siguiente = "0001"
                        Else
                            If vRs_Folio_Siguiente.Rows(0).IsNull("Folio_Siguiente") Then
                                vFolio_Siguiente = "0001"
                            Else
                                vFolio_Siguiente = Format(Val(vRs_Folio_Siguiente.Rows(0)("Folio_Siguiente")), "0000")
                            End If
                        End If
                    End If
                End If
            Else
                If cboEstatus.SelectedItem <> "ANTEPROYECTO" Then
                    ' The length is tested on the trimmed text, but the untrimmed text is what
                    ' gets copied into the folio.
                    If Me.txtClave_Presupuestal.Text.Trim.Length = 4 Then
                        vFolio_Siguiente = Me.txtClave_Presupuestal.Text
                    Else
                        MsgBox("El Num. Proyecto anterior debe de contener 4 caracteres numéricos", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, Me.Text)
                        ' "0000" is used as the folio so a number is still produced after the
                        ' message.
                        vFolio_Siguiente = "0000"
                    End If

                Else
                    ' Mid starting at TextLength-3 returns the last four characters. For
                    ' "ABC-31-0007" (length 11) it starts at position 8 and yields "0007", so the
                    ' existing folio is kept while the prefix and year are rebuilt.
                    vFolio_Siguiente = Mid(txtNum_Proyecto.Text, txtNum_Proyecto.TextLength - 3)
                End If
            End If

            txtNum_Proyecto.Text = cboSubdependencias._Extra & "-" & Mid(txtFecha_Inicial.Value.Year, 3, 2) & "-" & vFolio_Siguiente
        End If
    End Sub

    ''' <summary>
    ''' The button and budget-key visibility rules apply only outside the Inicio state; the caption
    ''' change at the end runs in every state.
    ''' </summary>
    Private Sub cboEstatus_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboEstatus.SelectedIndexChanged

        If vFormulario_Estatus <> Controles.enumFormulario_Estatus.Inicio Then
            ' Both branches show Add and Delete and hide Modify. Only a real status selection
            ' (index above 0) also unlocks txtCosto and shows the search hint for 3000 ms.
            If cboEstatus.SelectedIndex <= 0 Then
                cmdSubfuente_Agregar.Visible = True
                cmdSubfuente_Eliminar.Visible = True
                cmdSubfuente_Modificar.Visible = False
            Else
                cmdSubfuente_Agregar.Visible = True
                cmdSubfuente_Eliminar.Visible = True
                cmdSubfuente_Modificar.Visible = False
                txtCosto._Solo_Lectura = False
                ToolTip1.Show("Buscar fuente de financiamiento", cmdSubfuente_Agregar, 3000)
            End If
            ' The budget-key fields are visible for every status except ANTEPROYECTO. These are
            ' the same statuses for which _Generar_NumProyecto reads txtClave_Presupuestal.
            If cboEstatus.Text <> "ANTEPROYECTO" Then
                lblClave_Presupuestal.Visible = True
                txtClave_Presupuestal.Visible = True
            Else
                lblClave_Presupuestal.Visible = False
                txtClave_Presupuestal.Visible = False
            End If
        End If

        ' Guarded because SelectedItem is Nothing at index -1. Statuses other than NUEVO and
        ' CONTINUIDAD leave the caption as it was.
        If cboEstatus.SelectedIndex > -1 Then
            Select Case cboEstatus.SelectedItem.ToString
                Case "NUEVO"
                    lblClave_Presupuestal.Text = "Num. proyecto"
                Case "CONTINUIDAD"
                    lblClave_Presupuestal.Text = "Proyecto anterior"
            End Select
        End If


    End Sub

    ''' <summary>
    ''' Opens the dependency picker modally. On confirmation it loads the chosen dependency and
    ''' subdependency and their contacts, then rebuilds the project number from the new
    ''' subdependency.
    ''' </summary>
    Private Sub cmdDependencias_Click(sender As Object, e As EventArgs) Handles cmdDependencias.Click
        Dim vForm As frmProyectos_Dependencias

        vForm = New frmProyectos_Dependencias
        vForm.ShowDialog()

        If vForm._Ok Then
            txtDependencia.Text = ""
            ' Items, _Valores and _Extras are parallel lists, so all three are cleared and then
            ' added to together to keep their indexes aligned.
            cboSubdependencias.Items.Clear()
            cboSubdependencias._Valores.Clear()
            cboSubdependencias._Extras.Clear()

            txtDependencia.Text = vForm.lstDependencias.SelectedItem.ToString

            cboSubdependencias.Items.Add(vForm.lstSubdependencias.SelectedItem.ToString)
            cboSubdependencias._Valores.Add(vForm.lstSubdependencias._Valor)
            cboSubdependencias._Extras.Add(vForm.lstSubdependencias._Extra)
            ' Selecting index 0 makes cboSubdependencias._Valor and _Extra refer to the new entry;
            ' both the subdependency query and the number prefix rely on this.
            cboSubdependencias.SelectedIndex = 0

            'Buscar dependencia
            Dim vRs_Consulta As New DataTable
            Dim vProcedimientos As New Procedimientos

            ' The titular and administrator fields are only overwritten when a row is found;
            ' otherwise they keep their previous contents.
            vProcedimientos._Obtener_Datos(vRs_Consulta, _Conexion, "_Cat_Dependencias_Buscar", "@Id_Dependencia", vForm.lstDependencias._Valor)
            If vProcedimientos._Exito = enumEstatus.ConErrores Then
                MsgBox(vProcedimientos._Mensaje_Error, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, Me.Text)
            Else
                If vRs_Consulta.Rows.Count > 0 Then

                    Me.txtTitular.Text = vRs_Consulta.Rows(0)("Titular")
                    Me.txtTitular_Cargo.Text = vRs_Consulta.Rows(0)("Titular_Cargo")
                    Me.txtTitular_Correo.Text = vRs_Consulta.Rows(0)("Titular_Correo")
                    Me.txtAdministrador.Text = vRs_Consulta.Rows(0)("Administrador")
                    Me.txtAdministrador_Cargo.Text = vRs_Consulta.Rows(0)("Administrador_Cargo")
                    Me.txtAdministrador_Correo.Text = vRs_Consulta.Rows(0)("Administrador_Correo")

                End If
            End If

            ' A bound of 1 gives two parameter slots, indexes 0 and 1.
            Dim vParametros(1) As Procedimientos.strucParametros
            vParametros(0).Agregar_Parametros("@Id_Dependencia", vForm.lstDependencias._Valor)
            vParametros(1).Agregar_Parametros("@Id_Subdependencia", cboSubdependencias._Valor)
            ' This must run after the dependency lookup. When no subdependency row comes back, the
            ' responsible fields are copied from the titular fields filled just above.
            vProcedimientos._Obtener_Datos(vRs_Consulta, _Conexion, "_Cat_Subdependencias_Buscar", vParametros)
            If vProcedimientos._Exito = enumEstatus.ConErrores Then
                MsgBox(vProcedimientos._Mensaje_Error, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, Me.Text)
            Else
                If vRs_Consulta.Rows.Count = 0 Then
                    Me.txtResponsable.Text = Me.txtTitular.Text
                    Me.txtResponsable_Cargo.Text = Me.txtTitular_Cargo.Text
                    Me.txtResponsable_Correo.Text = Me.txtTitular_Correo.Text
                Else
                    Me.txtResponsable.Text = vRs_Consulta.Rows(0)("Titular")
                    Me.txtResponsable_Cargo.Text = vRs_Consulta.Rows(0)("Titular_Cargo")
                    Me.txtResponsable_Correo.Text = vRs_Consulta.Rows(0)("Titular_Correo")
                End If
            End If
            vParametros = Nothing
            vProcedimientos = Nothing

            vRs_Consulta.Dispose()
            vRs_Consulta = Nothing
        End If
        ' The picker is closed and disposed whether it was confirmed or cancelled.
        vForm.Close()
        vForm.Dispose()
        vForm = Nothing


        ' After a cancel with an empty combo the number is cleared; otherwise it is rebuilt
        ' without cloning.
        If cboSubdependencias.SelectedIndex > -1 Then
            _Generar_NumProyecto(False)
        Else
            Me.txtNum_Proyecto.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Opens the subsource picker and, on confirmation, appends a row to vRs_Subfuentes and
    ''' recomputes the total cost.
    ''' </summary>
    Private Sub cmdSubfuente_Agregar_Click(sender As Object, e As EventArgs) Handles cmdSubfuente_Agregar.Click
        Dim vForm As frmProyectos_Fuentes
        Dim vProcedimientos As Procedimientos
        Dim vRegistro As DataRow

        vForm = New frmProyectos_Fuentes
        vProcedimientos = New Procedimientos

        ' Only when the table holds exactly 1000 rows are the form's controls saved in a
        ' serializable transaction. The project id is then reread and the query parameters rebuilt
        ' before the picker opens.
        If vRs_Subfuentes.Rows.Count = 1000 Then
            _Transaccion = _Conexion.BeginTransaction(IsolationLevel.Serializable)

            ' An empty control at index 7 is given "@" before the save.
            If vLista_Controles(7).Control.Text = "" Then
                vLista_Controles(7).Control.Text = "@"
            End If

            vControles._Guardar_Datos(_Conexion, vProcedimiento_Guardar, vLista_Controles, _Transaccion)
            _Transaccion.Commit()

            ReDim vParametros_Consulta(1)
            vParametros_Consulta(0).Agregar_Parametros("@Modifico", _Usuario.Id_Usuario)
            vParametros_Consulta(1).Agregar_Parametros("@Id_Gestion", _POA_VisionEstrategica_PA_Id_Gestion)
            vProcedimientos._Obtener_Datos(vRs_Datos, _Conexion, "_Proyectos_Buscar_xModifico", vParametros_Consulta)
            ' Column index 1 of the last row returned by "_Proyectos_Buscar_xModifico" becomes the
            ' project id used for the new subsource row.
            txtId_Proyecto.Text = vRs_Datos.Rows(vRs_Datos.Rows.Count - 1)(1)
            tsModifico.Text = _Usuario.Id_Usuario

            Me.Tag = 1
            ' Three cases: Id_Sucursal "0" filters by cycle and management only and keeps the
            ' current query procedure. RESPONSABLE users filter by who modified the record.
            ' Everyone else filters by their Id_Sucursal as the dependency.
            If _Usuario.Id_Sucursal = "0" Then
                ReDim vParametros_Consulta(1)
                vParametros_Consulta(0).Agregar_Parametros("@Ciclo", mdiPrincipal.tsCiclo.Tag)
                vParametros_Consulta(1).Agregar_Parametros("@Id_Gestion", _POA_VisionEstrategica_PA_Id_Gestion)
            ElseIf _Usuario.Tipo_Usuario = "RESPONSABLE" Then
                ReDim vParametros_Consulta(2)
                vParametros_Consulta(0).Agregar_Parametros("@Ciclo", mdiPrincipal.tsCiclo.Tag)
                vParametros_Consulta(1).Agregar_Parametros("@Modifico", _Usuario.Id_Usuario)
                vParametros_Consulta(2).Agregar_Parametros("@Id_Gestion", _POA_VisionEstrategica_PA_Id_Gestion)
                vProcedimiento_Consultar = vProcedimiento_Buscar_xModifico
            Else
                ReDim vParametros_Consulta(2)
                vParametros_Consulta(0).Agregar_Parametros("@Ciclo", mdiPrincipal.tsCiclo.Tag)
                vParametros_Consulta(1).Agregar_Parametros("@Id_Dependencia", _Usuario.Id_Sucursal)
                vParametros_Consulta(2).Agregar_Parametros("@Id_Gestion", _POA_VisionEstrategica_PA_Id_Gestion)
                vProcedimiento_Consultar = vProcedimiento_Buscar_xDependencia
            End If

        End If

        vForm.ShowDialog()

        vForm.Text = txtId_Proyecto.Text
        If vForm._Ok Then

            ' An empty table is reloaded through _Cargar_Subfuentes before the new row is added to
            ' it.
            If vRs_Subfuentes.Rows.Count = 0 Then
                _Cargar_Subfuentes()
            End If

            vRegistro = vRs_Subfuentes.NewRow
            vRegistro("Id_Proyecto") = Me.txtId_Proyecto.Text
            vRegistro("Id_Subfuente") = vForm.lstSubfuente._Valor
            ' Num_Subfuente takes the picker list's _Extra and Id_Subfuente its _Valor, so both
            ' codes of the chosen item are kept.
            vRegistro("Num_Subfuente") = vForm.lstSubfuente._Extra
            vRegistro("Subfuente") = vForm.lstSubfuente.SelectedItem.ToString
            vRegistro("Aportacion") = vForm.txtAportacion._Valor
            vRegistro("Modifico") = _Usuario.Id_Usuario
            vRs_Subfuentes.Rows.Add(vRegistro)
            vRegistro = Nothing

            ' Compute sums every row, including the one just added, so rows of 100 and 250 give a
            ' cost of 350.
            txtCosto.Text = vRs_Subfuentes.Compute("SUM(Aportacion)", "")

        End If
        vForm.Close()
        vForm.Dispose()
        vForm = Nothing
    End Sub

    ''' <summary>
    ''' A two-button choice dialog decides the action. _Boton 1 edits the selected row's amount; any
    ''' other button replaces its funding source.
    ''' </summary>
    Private Sub cmdSubfuente_Modificar_Click(sender As Object, e As EventArgs) Handles cmdSubfuente_Modificar.Click
        Dim vForm As frmDesiciones

        If IsNothing(Grid_Subfuentes.CurrentRow) Then

            MsgBox("Seleccione una Fuente de financiamiento", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, Me.Text)

        Else

            vForm = New frmDesiciones
            vForm.Text = "Modificar fuente"
            vForm.lblMensaje.Text = Me.txtProyecto.Text
            vForm.cmdBoton_1.Text = "Aportación"
            vForm.cmdBoton_1.Image = My.Resources.Signo_16
            vForm.cmdBoton_2.Text = "Fuente de financiamiento"
            vForm.cmdBoton_2.Image = My.Resources.Recargar_16
            vForm.cmdBoton_2.ImageAlign = ContentAlignment.TopLeft
            vForm.ShowDialog()

            If vForm._Ok Then
                If vForm._Boton = 1 Then
                    Dim vAportacion As Double = 0
                    Dim vCosto_Fuente As Double = 0

                    ' Val turns the InputBox text into a number. A cancelled box returns an empty
                    ' string, and non-numeric text also becomes 0, so both are skipped by the
                    ' check below.
                    vAportacion = Val(InputBox(Grid_Subfuentes.CurrentRow.Cells("Subfuente").Value,
                                        "Modificar la Aportacion de la fuente de financiamiento",
                                        Grid_Subfuentes.CurrentRow.Cells("Aportacion").Value))

                    If vAportacion > 0 Then

                        Dim vProcedimientos As New Procedimientos
                        Dim vParametros(3) As Procedimientos.strucParametros

                        vParametros(0).Agregar_Parametros("@Id_Proyecto", Grid_Subfuentes.CurrentRow.Cells("Id_Proyecto").Value)
                        vParametros(1).Agregar_Parametros("@Id_Subfuente", Grid_Subfuentes.CurrentRow.Cells("Id_Subfuente").Value)
                        vParametros(2).Agregar_Parametros("@Aportacion", vAportacion)

                        ' The cell is updated and accepted before Compute, so the total sent
                        ' includes the new amount. Rows of 100 and 250 with 250 changed to 300
                        ' send Costo_Total 400.
                        Grid_Subfuentes.CurrentRow.Cells("Aportacion").Value = vAportacion
                        vRs_Subfuentes.AcceptChanges()

                        vCosto_Fuente = vRs_Subfuentes.Compute("SUM(Aportacion)", "")
                        vParametros(3).Agregar_Parametros("@Costo_Total", vCosto_Fuente)

                        vProcedimientos._Actualizar_Datos(_Conexion, "_Proyectos_Subfuentes_Modificar_Aportacion", vParametros)
                        If vProcedimientos._Exito = enumEstatus.ConErrores Then
                            ' On failure the subsources are reloaded through _Cargar_Subfuentes
                            ' before the error is shown, replacing the locally edited amount.
                            _Cargar_Subfuentes()
                            MsgBox(vProcedimientos._Mensaje_Error, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, Me.Text)
                        Else
                            Me.txtCosto.Text = vCosto_Fuente
                            ' The project's row at vId_Indice in vRs_Datos gets the new cost, and
                            ' the change is accepted so it is not pending.
                            vRs_Datos.Rows(vId_Indice)("Costo") = txtCosto._Valor
                            vRs_Datos.AcceptChanges()
                        End If

                        vParametros = Nothing
                        vProcedimientos = Nothing
                    End If

                Else
                    ' The same picker used for adding is reused with the amount field hidden, so
                    ' only the source changes and the amount stays with the row.
                    Dim vForm_Subfuente As New frmProyectos_Fuentes

                    vForm_Subfuente.txtAportacion.Visible = False
                    vForm_Subfuente.Label25.Visible = False
                    vForm_Subfuente.cmdAgregar.Text = "Cambiar fuente de financimiento"

                    vForm_Subfuente.ShowDialog()
                    If vForm_Subfuente._Ok Then
                        Dim vProcedimientos As New Procedimientos
                        Dim vParametros(2) As Procedimientos.strucParametros

                        vParametros(0).Agregar_Parametros("@Id_Proyecto", Grid_Subfuentes.CurrentRow.Cells("Id_Proyecto").Value)
                        vParametros(1).Agregar_Parametros("@Id_Subfuente_Anterior", Grid_Subfuentes.CurrentRow.Cells("Id_Subfuente").Value)
                        vParametros(2).Agregar_Parametros("@Id_Subfuente_Nueva", vForm_Subfuente.lstSubfuente._Valor)

                        ' Both the old and the new subsource ids are sent so the procedure can
                        ' replace one with the other for this project.
                        vProcedimientos._Actualizar_Datos(_Conexion, "_Proyectos_Subfuentes_Modificar_Fuente", vParametros)
                        If vProcedimientos._Exito = enumEstatus.ConErrores Then
                            MsgBox(vProcedimientos._Mensaje_Error, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, Me.Text)
                        Else
                            _Cargar_Subfuentes()
                            'Habilitar calendario de ejecución
                            If Me.cboActividades.SelectedIndex = -1 Then
                                _Cargar_Fuentes_Cronograma(-1)
                            Else
                                _Cargar_Fuentes_Cronograma(txtId_Proyecto.Text)
                            End If

                            MsgBox("Fuente de financiamiento actualizada correctamente", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, Me.Text)
                        End If

                        vParametros = Nothing
                        vProcedimientos = Nothing
                    End If
                    vForm_Subfuente.Close()
                    vForm_Subfuente.Dispose()
                    vForm_Subfuente = Nothing
                End If
            End If

        End If

    End Sub


    ''' <summary>
    ''' Deletion is refused while the subsource still has budget items (partidas) assigned;
    ''' otherwise the row is removed from the bound table and the cost is recomputed.
    ''' </summary>
    Private Sub cmdSubfuente_Eliminar_Click(sender As Object, e As EventArgs) Handles cmdSubfuente_Eliminar.Click

        If IsNothing(Grid_Subfuentes.CurrentRow) Then

            MsgBox("Seleccione una Fuente de financiamiento", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, Me.Text)

        Else

            If MsgBox("¿Eliminar esta Fuente de financiamiento?" & vbNewLine & vbNewLine &
                      Me.Grid_Subfuentes.CurrentRow.Cells("Subfuente").Value, MsgBoxStyle.Question + MsgBoxStyle.YesNo, Me.Text) = MsgBoxResult.Yes Then

                Dim vProcedimientos As Procedimientos
                ' This local table hides the form-level vRs_Datos, so the partidas query does not
                ' overwrite the project data used elsewhere.
                Dim vRs_Datos As New DataTable
                Dim vParametros(1) As Procedimientos.strucParametros

                vProcedimientos = New Procedimientos
                vParametros(0).Agregar_Parametros("@Id_Proyecto", Grid_Subfuentes.CurrentRow.Cells("Id_Proyecto").Value)
                vParametros(1).Agregar_Parametros("@Id_Subfuente", Grid_Subfuentes.CurrentRow.Cells("Id_Subfuente").Value)

                vProcedimientos._Obtener_Datos(vRs_Datos, _Conexion, "_Proyectos_Partidas_Buscar_xIdProyecto_xIdSubfuente", vParametros)
                If vProcedimientos._Exito = enumEstatus.ConErrores Then
                    MsgBox(vProcedimientos._Mensaje_Error, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, Me.Text)
                Else
                    If vRs_Datos.Rows.Count > 0 Then
                        Dim vMensaje As String

                        vMensaje = "Esta Fuente de financiamiento tiene Partidas asignadas: " & vbNewLine & vbNewLine
                        ' Each linked item is listed on its own line as "Num_Partida-Partida".
                        For Cont As Integer = 0 To vRs_Datos.Rows.Count - 1
                            vMensaje = vMensaje & vRs_Datos.Rows(Cont)("Num_Partida") &
                                        "-" & vRs_Datos.Rows(Cont)("Partida") & vbNewLine
                        Next

                        MsgBox(vMensaje & vbNewLine & vbNewLine &
                               "Modifique la relación con las partidas antes de eliminar esta subfuente de financiamiento",
                               MsgBoxStyle.Information + MsgBoxStyle.OkOnly, Me.Text)
                    Else
                        ' The row is removed through the grid's bound DataRowView, so the grid and
                        ' vRs_Subfuentes change together.
                        CType(Me.Grid_Subfuentes.CurrentRow.DataBoundItem, DataRowView).Delete()
                        ' Accepting right after the deletion makes the removal final in the
                        ' table, so no Deleted row is left behind.
                        Me.vRs_Subfuentes.AcceptChanges()
                        ' Compute's SUM over no rows returns DBNull, so an empty table sets the
                        ' cost to 0 directly.
                        If vRs_Subfuentes.Rows.Count = 0 Then
                            txtCosto.Text = 0
                        Else
                            txtCosto.Text = vRs_Subfuentes.Compute("SUM(Aportacion)", "")
                        End If
                    End If
                End If

                vRs_Datos.Dispose()
                vRs_Datos = Nothing
                vParametros = Nothing
                vProcedimientos = Nothing
            End If
        End If
    End Sub

End Class
