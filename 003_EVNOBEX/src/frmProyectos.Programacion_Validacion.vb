' Handles the scheduling and validation parts of the project form. Choosing a specific objective
' loads its goals, choosing a goal loads its activities, and choosing an activity reloads the
' schedules, each through a stored procedure run by Procedimientos. Every database call fills a
' parameter array, runs _Obtener_Datos or _Actualizar_Datos, and on _Exito = _Error shows
' _Mensaje_Error and changes nothing else. The row vRs_Datos.Rows(vId_Indice) is the shared
' in-memory copy of the current project, which these handlers read and write (for example
' Codigo_Presupuestal). The section check boxes write their flag to the database, then restyle the
' form and recompute whether cmdClonar is shown.
Imports NorveLor

Imports NorveLor.Procedimientos
Imports System.Data
Imports System.Data.SqlClient
Imports Microsoft.Office.Interop

Partial Public Class frmProyectos
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Opens the item summary dialog as a modal window. It passes the project id, the start and end
    ''' months, the total cost, whether all five sections are validated, and the stored
    ''' Codigo_Presupuestal flag. When the dialog closes, the flag the dialog reports is copied back
    ''' into the current row. Only the month numbers are passed, so a project running from March to
    ''' November sends 3 and 11 and the years are dropped. CInt and CDate throw if the id or date
    ''' boxes are empty or malformed.
    ''' </summary>
    Private Sub cmdPartidas_Resumen_Click(sender As System.Object, e As System.EventArgs) Handles cmdPartidas_Resumen.Click

        Dim mdl_ProyPR As New frmProyectos_Partidas_Resumen
        Dim _Validacion As Boolean

        ' A DBNull flag counts as not validated; any other value is implicitly converted to
        ' Boolean.
        If IsDBNull(vRs_Datos.Rows(vId_Indice).Item("Codigo_Presupuestal")) = True Then
            _Validacion = False
        Else
            _Validacion = vRs_Datos.Rows(vId_Indice).Item("Codigo_Presupuestal")
        End If
        ' Both calls are the same except the fifth argument, which is True only when all five
        ' section check boxes are checked.
        If chkIdentificacion.Checked = True And chkAlineacion.Checked = True And chkJustificacion.Checked = True And chkTecnica.Checked = True And chkPresupuestal.Checked = True Then
            Call mdl_ProyPR._Configurar(CInt(txtId_Proyecto.Text), CDate(txtFecha_Inicial.Text).Month, CDate(txtFecha_Final.Text).Month, txtCosto_Total._Valor, True, _Validacion)
        Else
            Call mdl_ProyPR._Configurar(CInt(txtId_Proyecto.Text), CDate(txtFecha_Inicial.Text).Month, CDate(txtFecha_Final.Text).Month, txtCosto_Total._Valor, False, _Validacion)
        End If
        mdl_ProyPR.lblProyecto.Text = txtProyecto.Text
        Call mdl_ProyPR.ShowDialog()
        ' The flag is written back however the dialog was closed. AcceptChanges is not called, so
        ' the row stays marked as modified until something later accepts it.
        vRs_Datos.Rows(vId_Indice).Item("Codigo_Presupuestal") = mdl_ProyPR._Validacion_CodigoPresupuestal

        ' ShowDialog does not dispose the form on close, so it is closed and disposed here to
        ' release it.
        Call mdl_ProyPR.Close()
        Call mdl_ProyPR.Dispose()
        mdl_ProyPR = Nothing

    End Sub
    ''' <summary>
    ''' First level of the objective → goal → activity cascade. Clearing the objective empties both
    ''' lower lists; selecting one reloads the goals for this project and objective.
    ''' </summary>
    Private Sub cboObjetivos_Especificos_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cboObjetivos_Especificos.SelectedIndexChanged

        If cboObjetivos_Especificos.SelectedIndex = -1 Then
            ' Resetting the goal index before clearing raises cboMetas_SelectedIndexChanged when
            ' the index actually changes. That handler resets the activities, which in turn resets
            ' the schedules.
            cboMetas.SelectedIndex = -1
            cboActividades.Items.Clear()
            cboActividades._Valores.Clear()
            cboMetas.Items.Clear()
            cboMetas._Valores.Clear()
        Else

            Dim _Tabla As New DataTable
            Dim _Obj As New Procedimientos
            ' In VB the bound is the upper index, so this array has two slots, 0 and 1.
            Dim _Parametros(1) As Procedimientos.strucParametros
            Dim Cont As Integer

            Call _Parametros(0).Agregar_Parametros("@Id_Proyecto", txtId_Proyecto.Text)
            Call _Parametros(1).Agregar_Parametros("@Id_Objetivo_Especifico", cboObjetivos_Especificos._Valor)

            Call _Obj._Obtener_Datos(_Tabla, _Conexion, "_Proyectos_Metas_Buscar_xIdProy_xIdObj", _Parametros)

            ' When the query fails, the goal and activity lists keep whatever they held before.
            If _Obj._Exito = Procedimientos.enumExito._Error Then
                Call MsgBox(_Obj._Mensaje_Error, vbExclamation, Me.Text)
            Else

                ' The same reset order as in the empty branch, so the dependent handlers clear the
                ' activities and schedules before the new goals arrive.
                cboMetas.SelectedIndex = -1
                cboActividades.Items.Clear()
                cboActividades._Valores.Clear()
                cboMetas.Items.Clear()
                cboMetas._Valores.Clear()

                ' Items and _Valores each get one entry per row, keeping the display text and the
                ' id at the same index. For example, a row with Num_Meta 2 shows as "2-" followed
                ' by its Meta text, and its Id_Meta is stored at that position.
                For Cont = 0 To _Tabla.Rows.Count - 1
                    cboMetas.Items.Add(_Tabla.Rows(Cont).Item("Num_Meta") & "-" & _Tabla.Rows(Cont).Item("Meta"))
                    cboMetas._Valores.Add(_Tabla.Rows(Cont).Item("Id_Meta"))
                Next Cont

                ' Selecting the first goal raises the goal handler, which loads that goal's
                ' activities and, through them, the schedules. When there are no goals the index
                ' stays -1 and the lower lists remain empty.
                If cboMetas.Items.Count > 0 Then
                    cboMetas.SelectedIndex = 0
                End If


            End If

            Call _Tabla.Dispose()
            _Tabla = Nothing
            _Parametros = Nothing
            _Obj = Nothing

        End If

    End Sub
    ''' <summary>
    ''' Second level of the cascade: loads the activities for the selected project, objective and
    ''' goal, or empties the list when no goal is selected.
    ''' </summary>
    Private Sub cboMetas_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cboMetas.SelectedIndexChanged

        If cboMetas.SelectedIndex = -1 Then
            ' Setting the index to -1 before clearing raises the activity handler, which resets
            ' the three schedule loaders.
            cboActividades.SelectedIndex = -1
            cboActividades.Items.Clear()
            cboActividades._Valores.Clear()
        Else

            Dim _Tabla As New DataTable
            Dim _Obj As New Procedimientos
            ' Three slots, 0 to 2, for project, objective and goal.
            Dim _Parametros(2) As Procedimientos.strucParametros
            Dim Cont As Integer

            Call _Parametros(0).Agregar_Parametros("@Id_Proyecto", txtId_Proyecto.Text)
            Call _Parametros(1).Agregar_Parametros("@Id_Objetivo_Especifico", cboObjetivos_Especificos._Valor)
            Call _Parametros(2).Agregar_Parametros("@Id_Meta", cboMetas._Valor)

            Call _Obj._Obtener_Datos(_Tabla, _Conexion, "_Proyectos_Actividades_Buscar_xIdProy_xIdObj_xIdMeta", _Parametros)

            ' When the query fails, the activity list is left unchanged.
            If _Obj._Exito = Procedimientos.enumExito._Error Then
                Call MsgBox(_Obj._Mensaje_Error, vbExclamation, Me.Text)
            Else

                cboActividades.SelectedIndex = -1
                cboActividades.Items.Clear()
                cboActividades._Valores.Clear()

                ' Display text is "Num_Actividad-Actividad", and Id_Actividad is kept at the
                ' matching index in _Valores.
                For Cont = 0 To _Tabla.Rows.Count - 1
                    cboActividades.Items.Add(_Tabla.Rows(Cont).Item("Num_Actividad") & "-" & _Tabla.Rows(Cont).Item("Actividad"))
                    cboActividades._Valores.Add(_Tabla.Rows(Cont).Item("Id_Actividad"))
                Next Cont

                ' Selecting the first activity raises cboActividades_SelectedIndexChanged, which
                ' loads the activity, item and funding schedules.
                If cboActividades.Items.Count > 0 Then
                    cboActividades.SelectedIndex = 0
                End If


            End If

            Call _Tabla.Dispose()
            _Tabla = Nothing
            _Parametros = Nothing
            _Obj = Nothing

        End If

    End Sub
    ''' <summary>
    ''' Last level of the cascade: refreshes the three schedule views from the selected ids.
    ''' </summary>
    Private Sub cboActividades_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cboActividades.SelectedIndexChanged

        If cboActividades.SelectedIndex = -1 Then
            ' When no activity is selected, -1 is passed in place of every id.
            Call _Cargar_Actividad_Cronograma(-1, -1, -1, -1)
            Call _Cargar_Partidas_Cronograma(-1, -1, -1, -1)
            Call _Cargar_Fuentes_Cronograma(-1)
        Else

            Call _Cargar_Actividad_Cronograma(CInt(txtId_Proyecto.Text), cboObjetivos_Especificos._Valor, cboMetas._Valor, cboActividades._Valor)
            Call _Cargar_Partidas_Cronograma(CInt(txtId_Proyecto.Text), cboObjetivos_Especificos._Valor, cboMetas._Valor, cboActividades._Valor)
            ' The funding schedule is keyed only by the project id, not by the objective, goal or
            ' activity.
            Call _Cargar_Fuentes_Cronograma(CInt(txtId_Proyecto.Text))

        End If

    End Sub

    ''' <summary>
    ''' Re-reads the project from the database and copies each returned column into the shared row,
    ''' then redraws the form from that row.
    ''' </summary>
    Private Sub cmdActualizar_Click(sender As System.Object, e As System.EventArgs) Handles cmdActualizar.Click

        Dim _Tabla As New DataTable
        Dim _Obj As New Procedimientos

        Call _Obj._Obtener_Datos(_Tabla, _Conexion, "_Proyectos_Buscar", "@Id_Proyecto", txtId_Proyecto.Text)

        If _Obj._Exito = Procedimientos.enumExito._Error Then
            Call MsgBox(_Obj._Mensaje_Error, vbExclamation, Me.Text)
        Else

            ' The row is only refreshed when exactly one record comes back. Zero or several rows
            ' leave the form unchanged and show no message.
            If _Tabla.Rows.Count = 1 Then

                vRs_Datos.Rows(vId_Indice).Item("Num_Proyecto") = _Tabla.Rows(0).Item("Num_Proyecto")
                vRs_Datos.Rows(vId_Indice).Item("Clave_Presupuestal") = _Tabla.Rows(0).Item("Clave_Presupuestal")
                vRs_Datos.Rows(vId_Indice).Item("Proyecto") = _Tabla.Rows(0).Item("Proyecto")
                vRs_Datos.Rows(vId_Indice).Item("Responsable") = _Tabla.Rows(0).Item("Responsable")
                vRs_Datos.Rows(vId_Indice).Item("Responsable_Cargo") = _Tabla.Rows(0).Item("Responsable_Cargo")
                vRs_Datos.Rows(vId_Indice).Item("Responsable_Correo") = _Tabla.Rows(0).Item("Responsable_Correo")
                vRs_Datos.Rows(vId_Indice).Item("Corresponsable") = _Tabla.Rows(0).Item("Corresponsable")
                vRs_Datos.Rows(vId_Indice).Item("Corresponsable_Cargo") = _Tabla.Rows(0).Item("Corresponsable_Cargo")
                vRs_Datos.Rows(vId_Indice).Item("Corresponsable_Correo") = _Tabla.Rows(0).Item("Corresponsable_Correo")
                vRs_Datos.Rows(vId_Indice).Item("Modelo_Educativo") = _Tabla.Rows(0).Item("Modelo_Educativo")
                vRs_Datos.Rows(vId_Indice).Item("Modelo_Gestion") = _Tabla.Rows(0).Item("Modelo_Gestion")
                vRs_Datos.Rows(vId_Indice).Item("Fecha_Inicial") = _Tabla.Rows(0).Item("Fecha_Inicial")
                vRs_Datos.Rows(vId_Indice).Item("Fecha_Final") = _Tabla.Rows(0).Item("Fecha_Final")
                vRs_Datos.Rows(vId_Indice).Item("Costo") = _Tabla.Rows(0).Item("Costo")
                vRs_Datos.Rows(vId_Indice).Item("Id_Subdependencia") = _Tabla.Rows(0).Item("Id_Subdependencia")
                vRs_Datos.Rows(vId_Indice).Item("Num_Subdependencia") = _Tabla.Rows(0).Item("Num_Subdependencia")
                vRs_Datos.Rows(vId_Indice).Item("Subdependencia") = _Tabla.Rows(0).Item("Subdependencia")
                vRs_Datos.Rows(vId_Indice).Item("Id_Dependencia") = _Tabla.Rows(0).Item("Id_Dependencia")
                vRs_Datos.Rows(vId_Indice).Item("Dependencia") = _Tabla.Rows(0).Item("Dependencia")
                vRs_Datos.Rows(vId_Indice).Item("Titular") = _Tabla.Rows(0).Item("Titular")
                vRs_Datos.Rows(vId_Indice).Item("Titular_Cargo") = _Tabla.Rows(0).Item("Titular_Cargo")
                vRs_Datos.Rows(vId_Indice).Item("Titular_Correo") = _Tabla.Rows(0).Item("Titular_Correo")
                vRs_Datos.Rows(vId_Indice).Item("Administrador") = _Tabla.Rows(0).Item("Administrador")
                vRs_Datos.Rows(vId_Indice).Item("Administrador_Cargo") = _Tabla.Rows(0).Item("Administrador_Cargo")
                vRs_Datos.Rows(vId_Indice).Item("Administrador_Correo") = _Tabla.Rows(0).Item("Administrador_Correo")
                vRs_Datos.Rows(vId_Indice).Item("Cuerpo_Academico") = _Tabla.Rows(0).Item("Cuerpo_Academico")
                vRs_Datos.Rows(vId_Indice).Item("Lineas_Generacion") = _Tabla.Rows(0).Item("Lineas_Generacion")
                vRs_Datos.Rows(vId_Indice).Item("Situacion_Actual") = _Tabla.Rows(0).Item("Situacion_Actual")
                vRs_Datos.Rows(vId_Indice).Item("Situacion_Esperada") = _Tabla.Rows(0).Item("Situacion_Esperada")
                vRs_Datos.Rows(vId_Indice).Item("Antecedentes") = _Tabla.Rows(0).Item("Antecedentes")
                vRs_Datos.Rows(vId_Indice).Item("Objetivo_General") = _Tabla.Rows(0).Item("Objetivo_General")
                vRs_Datos.Rows(vId_Indice).Item("Metodologia") = _Tabla.Rows(0).Item("Metodologia")
                vRs_Datos.Rows(vId_Indice).Item("Observaciones") = _Tabla.Rows(0).Item("Observaciones")
                vRs_Datos.Rows(vId_Indice).Item("Estatus") = _Tabla.Rows(0).Item("Estatus")
                vRs_Datos.Rows(vId_Indice).Item("Id_Proyecto_Anterior") = _Tabla.Rows(0).Item("Id_Proyecto_Anterior")
                vRs_Datos.Rows(vId_Indice).Item("Modifico") = _Tabla.Rows(0).Item("Modifico")

                ' AcceptChanges applies to the whole table. It marks every pending change in
                ' vRs_Datos as accepted, including flags other handlers wrote without saving.
                Call vRs_Datos.AcceptChanges()

                ' Redisplays the form from the refreshed row, so the form matches the database
                ' values just copied in.
                Call _Mostrar_Mas_Datos()

            End If

        End If

    End Sub

    Private Sub txtClave_Presupuestal_LostFocus(sender As System.Object, e As System.EventArgs) Handles txtClave_Presupuestal.LostFocus

        ' Runs whenever the budget key box loses focus, even if its text did not change.
        Call _Generar_NumProyecto(False)

    End Sub
    ''' <summary>
    ''' Lists users of type RESPONSABLE in a search dialog. When the user confirms, it saves the
    ''' chosen value as the project's Modifico and mirrors it into the shared row.
    ''' </summary>
    Private Sub cmdResponsable_Asignar_Click(sender As System.Object, e As System.EventArgs) Handles cmdResponsable_Asignar.Click

        Dim _Tabla As New DataTable
        Dim Mdl_Busq_Combo As frmBusquedas_Combos
        Dim _CamposOcultos(), _CamponCoincidente() As String
        Dim mdl_Obj As New Procedimientos
        Dim mdl_Parametros() As Procedimientos.strucParametros

        Call mdl_Obj._Obtener_Datos(_Tabla, _Conexion, "_Cat_Usuarios_Buscar_xTipoUsuario", _
                                    "@Tipo_Usuario", "RESPONSABLE")

        If mdl_Obj._Exito = Procedimientos.enumExito._Error Then
            Call MsgBox(mdl_Obj._Mensaje_Error, vbExclamation, Me.Text)
        Else

            Mdl_Busq_Combo = New frmBusquedas_Combos

            _CamposOcultos = New String() {"Id_Usuario", "Nick"}
            ' The code reads element 0 of this array after the dialog closes and treats it as the
            ' chosen value. Because arrays are reference types, _Configurar can fill it; until
            ' then it holds an empty string.
            _CamponCoincidente = New String() {"", "Nick"}
            Call Mdl_Busq_Combo._Configurar("RESPONSABLES", _Tabla, _CamposOcultos, _CamponCoincidente, "Nick", 300, 350, 100)
            Mdl_Busq_Combo.chkCoincidir.Visible = False

            Call Mdl_Busq_Combo.ShowDialog()

            ' Cancelling the dialog skips the update and goes straight to cleanup.
            If Mdl_Busq_Combo._Ok = True Then

                ' Two slots, 0 and 1, for the project id and the selected value.
                ReDim mdl_Parametros(1)

                Call mdl_Parametros(0).Agregar_Parametros("@Id_Proyecto", txtId_Proyecto.Text)
                Call mdl_Parametros(1).Agregar_Parametros("@Modifico", _CamponCoincidente(0))

                ' _Tabla is reused as the output table; its contents are not read after this call.
                Call mdl_Obj._Obtener_Datos(_Tabla, _Conexion, "_Proyectos_AsignarResponsable", mdl_Parametros)

                If mdl_Obj._Exito = Procedimientos.enumExito._Error Then
                    Call MsgBox(mdl_Obj._Mensaje_Error, vbExclamation, Me.Text)
                Else
                    ' Only the in-memory row is updated here, without AcceptChanges, so it stays
                    ' marked as modified.
                    vRs_Datos.Rows(vId_Indice).Item("Modifico") = _CamponCoincidente(0)
                    Call MsgBox("Proyecto asignado correctamente", vbInformation, Me.Text)
                End If

                mdl_Parametros = Nothing

            End If

            Call Mdl_Busq_Combo.Close()
            Call Mdl_Busq_Combo.Dispose()
            Mdl_Busq_Combo = Nothing

        End If

        Call _Tabla.Dispose()
        _Tabla = Nothing

        mdl_Obj = Nothing

    End Sub
    ''' <summary>
    ''' Double-clicking any cell reuses the consult button's logic, passing a fresh EventArgs
    ''' because the handler does not need the cell details.
    ''' </summary>
    Private Sub Grid_Actividades_CellDoubleClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Grid_Actividades.CellDoubleClick

        Call cmdActividad_Consultar_Click(sender, New EventArgs)

    End Sub


    ''' <summary>
    ''' A CheckBox with AutoCheck toggles Checked before raising Click, so Checked already holds the
    ''' state the user is asking for. The completeness check runs only when the stored flag is unset
    ''' or False, that is, when moving toward validated; un-validating skips it.
    ''' </summary>
    Private Sub chkIdentificacion_Click(sender As System.Object, e As System.EventArgs) Handles chkIdentificacion.Click
        Dim Validacion As Boolean = True
        Dim txtCamposIncompletos As String = ""

        If IsDBNull(vRs_Datos.Rows(vId_Indice).Item("Identificacion")) = True _
        OrElse vRs_Datos.Rows(vId_Indice).Item("Identificacion") = False Then

            ' The warnings build up into one text block, one bullet per missing item: ANTEPROYECTO
            ' status, no funding sources, or a zero cost.
            If cboEstatus.SelectedItem.ToString = "ANTEPROYECTO" Then _
            txtCamposIncompletos = "*   Estatus: ANTEPROYECTO" & vbNewLine

            If Grid_Subfuentes.Rows.Count = 0 Then _
           txtCamposIncompletos = txtCamposIncompletos & "*   Fuentes de financiamiento" & vbNewLine

            If txtCosto._Valor = 0 Then txtCamposIncompletos = txtCamposIncompletos & _
                "*   Costo total del proyecto" & vbNewLine


            ' Missing items do not block validation; they only ask for confirmation.
            If txtCamposIncompletos <> "" Then
                If MsgBox("Información incompleta" & vbNewLine & vbNewLine &
                    txtCamposIncompletos & vbNewLine & vbNewLine &
                    "¿Desea validar la Identificación del proyecto?",
                    vbQuestion + vbYesNo, Me.Text) = MsgBoxResult.No Then
                    ' Answering No restores the box and sets Validacion to False, so nothing is
                    ' saved and the form keeps its current look.
                    chkIdentificacion.Checked = False
                    Validacion = False
                End If
            End If

        End If

        If Validacion = True Then

            Dim mdl_Obj As New NorveLor.Procedimientos
            Dim mdl_Parametros(1) As NorveLor.Procedimientos.strucParametros

            Call mdl_Parametros(0).Agregar_Parametros("@Id_Proyecto", txtId_Proyecto.Text)
            Call mdl_Parametros(1).Agregar_Parametros("@Identificacion", chkIdentificacion.Checked)

            ' The database is written before the shared row, so the row changes only after a
            ' successful update.
            Call mdl_Obj._Actualizar_Datos(_Conexion, "_Proyectos_Modificar_Identificacion", mdl_Parametros)

            If mdl_Obj._Exito = Procedimientos.enumExito._Error Then
                Call MsgBox(mdl_Obj._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
            Else

                vRs_Datos.Rows(vId_Indice).Item("Identificacion") = chkIdentificacion.Checked

                If chkIdentificacion.Checked = True Then
                    chkIdentificacion.Text = "VALIDADO"
                    chkIdentificacion.ForeColor = Color.Blue
                    ' A validated identification locks both identification group boxes and the
                    ' status combo against editing.
                    gbIdentificacion_1.Enabled = False
                    gbIdentificacion_2.Enabled = False
                    cboEstatus.Enabled = False
                Else
                    chkIdentificacion.Text = "POR VALIDAR"
                    chkIdentificacion.ForeColor = Color.Red
                    gbIdentificacion_1.Enabled = True
                    gbIdentificacion_2.Enabled = True
                    cboEstatus.Enabled = False

                    ' Un-validating a section also clears the in-memory budget code flag, so the
                    ' next item summary dialog receives False. The database value for that flag is
                    ' not touched here.
                    vRs_Datos.Rows(vId_Indice).Item("Codigo_Presupuestal") = False

                End If

            End If

            mdl_Parametros = Nothing
            mdl_Obj = Nothing

        End If

        ' cmdClonar is hidden first and shown again only when all five section boxes are checked.
        ' This runs even when the save was cancelled or failed.
        cmdClonar.Visible = False
        If chkIdentificacion.Checked = True And _
            chkAlineacion.Checked = True And _
            chkJustificacion.Checked = True And _
            chkTecnica.Checked = True And _
            chkPresupuestal.Checked = True Then

            cmdClonar.Visible = True

        End If

    End Sub
    ''' <summary>
    ''' Same flow as chkIdentificacion_Click, but for the alignment section. Completeness means the
    ''' 2010-2014 academic project grid and both PDI 2018 grids have at least one row.
    ''' </summary>
    Private Sub chkAlineacion_Click(sender As System.Object, e As System.EventArgs) Handles chkAlineacion.Click
        Dim Validacion As Boolean = True
        Dim txtCamposIncompletos As String = ""

        If IsDBNull(vRs_Datos.Rows(vId_Indice).Item("Alineacion")) = True _
        OrElse vRs_Datos.Rows(vId_Indice).Item("Alineacion") = False Then

            ' Each empty grid adds one bullet to the warning, so all three empty produce three
            ' lines.
            If Grid_PA_2010.Rows.Count = 0 Then _
            txtCamposIncompletos = "*   Alineación con el Proyecto Académico 2010-2014" & vbNewLine

            If Grid_PDI2018_Objetivos.Rows.Count = 0 Then _
            txtCamposIncompletos = txtCamposIncompletos & "*   Alineación con PDI 2018 (Objetivos)" & vbNewLine

            If Grid_PDI2018_Politicas.Rows.Count = 0 Then _
            txtCamposIncompletos = txtCamposIncompletos & "*   Alineación con PDI 2018 (Políticas)" & vbNewLine

            If txtCamposIncompletos <> "" Then
                If MsgBox("Información incompleta" & vbNewLine & vbNewLine &
                    txtCamposIncompletos & vbNewLine & vbNewLine &
                    "¿Desea validar la Alineación del proyecto?",
                    vbQuestion + vbYesNo, Me.Text) = MsgBoxResult.No Then

                    ' Answering No restores the box and skips both the database update and the
                    ' restyling.
                    chkAlineacion.Checked = False
                    Validacion = False
                End If
            End If

        End If

        If Validacion = True Then

            Dim mdl_Obj As New NorveLor.Procedimientos
            Dim mdl_Parametros(1) As NorveLor.Procedimientos.strucParametros

            Call mdl_Parametros(0).Agregar_Parametros("@Id_Proyecto", txtId_Proyecto.Text)
            Call mdl_Parametros(1).Agregar_Parametros("@Alineacion", chkAlineacion.Checked)

            ' Saves the new alignment state; the shared row and buttons change only if this call
            ' succeeds.
            Call mdl_Obj._Actualizar_Datos(_Conexion, "_Proyectos_Modificar_Alineacion", mdl_Parametros)

            If mdl_Obj._Exito = Procedimientos.enumExito._Error Then
                Call MsgBox(mdl_Obj._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
            Else

                vRs_Datos.Rows(vId_Indice).Item("Alineacion") = chkAlineacion.Checked

                ' A validated alignment hides all six add and remove buttons of the three
                ' alignment grids. Un-validating shows them again.
                If chkAlineacion.Checked = True Then
                    chkAlineacion.Text = "VALIDADO"
                    chkAlineacion.ForeColor = Color.Blue
                    cmdPA_2010_Crear.Visible = False
                    cmdPA_2010_Eliminar.Visible = False
                    cmdPDI2018_Objetivo_Agregar.Visible = False
                    cmdPDI2018_Objetivo_Eliminar.Visible = False
                    cmdPDI2018_Politica_Agregar.Visible = False
                    cmdPDI2018_Politica_Eliminar.Visible = False
                Else
                    chkAlineacion.Text = "POR VALIDAR"
                    chkAlineacion.ForeColor = Color.Red
                    cmdPA_2010_Crear.Visible = True
                    cmdPA_2010_Eliminar.Visible = True
                    cmdPDI2018_Objetivo_Agregar.Visible = True
                    cmdPDI2018_Objetivo_Eliminar.Visible = True
                    cmdPDI2018_Politica_Agregar.Visible = True
                    cmdPDI2018_Politica_Eliminar.Visible = True

                    ' As with identification, un-validating clears the in-memory budget code flag
                    ' that the item summary dialog receives.
                    vRs_Datos.Rows(vId_Indice).Item("Codigo_Presupuestal") = False

                End If

            End If

            mdl_Parametros = Nothing
            mdl_Obj = Nothing

        End If

        ' Recomputed from all five section boxes, so cloning is offered only while every section
        ' is validated.
        cmdClonar.Visible = False
        If chkIdentificacion.Checked = True And _
            chkAlineacion.Checked = True And _
            chkJustificacion.Checked = True And _
            chkTecnica.Checked = True And _
            chkPresupuestal.Checked = True Then

            cmdClonar.Visible = True

        End If
    End Sub

End Class
