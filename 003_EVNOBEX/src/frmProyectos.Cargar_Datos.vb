''' <summary>
''' Loaders of frmProyectos that the other pieces call and none declares, written from their
''' callers in the shape of the catalog forms (frmCat_Fuentes) and of frmProyectos_Cronograma.
''' </summary>
Partial Public Class frmProyectos
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reloads the project list with the procedure and parameters chosen in New, then positions
    ''' the form on the record the event asks for.
    ''' </summary>
    Private Sub _Cargar_Datos(ByVal _Evento As mdiPrincipal.enumEventos)
        Dim vClases_Procedimientos As New NorveLor.Procedimientos

        ' The project list is refilled through the overload without the trailing Boolean that the
        ' detail loaders pass. On failure only the message appears: the position, toolbar and
        ' shown record keep their previous state, because _Consultar is not reached.
        vClases_Procedimientos._Obtener_Datos(vRs_Datos, _Conexion, vProcedimiento_Consultar, vParametros_Consulta)

        If vClases_Procedimientos._Exito = NorveLor.Procedimientos.enumExito._Error Then
            MsgBox(vClases_Procedimientos._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
        Else
            ' Se determina que clave se utilizara en la posicion de datos
            vId_Valor = txtNum_Proyecto.Text

            ' At this point txtNum_Proyecto still shows the record from before the reload.
            ' _Consultar reads vId_Valor only for the Buscar event, where it looks up the row
            ' whose vId_Campo matches that value. Every other event positions by index.
            _Consultar(_Evento)
        End If

        vClases_Procedimientos = Nothing
    End Sub

    ''' <summary>
    ''' Back to browsing: read-only fields, toolbar buttons for the records there are, and the
    ''' record the position asks for.
    ''' </summary>
    Private Sub _Consultar(ByVal _Posicion As mdiPrincipal.enumEventos)
        vFormulario_Estatus = NorveLor.Controles.enumFormulario_Estatus.Inicio
        vControles._Configurar(vLista_Controles, NorveLor.Controles.enumFormulario_Estatus.Consultar, , "Consultar")
        ' Every toolbar action is switched off first, and only the ones that fit the record count
        ' are switched back on below. Any button not named here stays disabled while browsing.
        vBarra_Herramientas._Aplicar_Enabled(mdiPrincipal.Barra_Acciones, False)

        ' The dependency and subsource edit buttons are hidden whenever the form goes back to
        ' browsing.
        cmdDependencias.Visible = False
        cmdSubfuente_Agregar.Visible = False
        cmdSubfuente_Eliminar.Visible = False
        cmdSubfuente_Modificar.Visible = False

        ' With no rows the index becomes -1, so _Mostrar_Mas_Datos exits at once and no detail is
        ' loaded. Only Nuevo is offered.
        If vRs_Datos.Rows.Count = 0 Then
            vId_Indice = -1
            mdiPrincipal.tbR_Nuevo.Enabled = True
        Else
            mdiPrincipal.tbR_Nuevo.Enabled = True
            mdiPrincipal.tbR_Modificar.Enabled = True
            mdiPrincipal.tbR_Eliminar.Enabled = True
            mdiPrincipal.tbR_Imprimir.Enabled = True
            mdiPrincipal.tbR_Vista_Previa.Enabled = True
            mdiPrincipal.tbR_Buscar.Enabled = True
            mdiPrincipal.tbR_Cobrar.Enabled = True

            ' R_Inicial and R_Final jump to the ends. After Eliminar, an index past the shortened
            ' list steps back one: 5 rows at index 4, one deleted, 4 > 3 gives index 3. Other
            ' events keep the current index.
            If _Posicion = mdiPrincipal.enumEventos.R_Inicial Then
                vId_Indice = 0
            ElseIf _Posicion = mdiPrincipal.enumEventos.R_Final Then
                vId_Indice = vRs_Datos.Rows.Count - 1
            ElseIf _Posicion = mdiPrincipal.enumEventos.Buscar Then
                vId_Indice = vControles._Mover_Registro_xBusqueda(vRs_Datos, vId_Campo, vId_Valor)
            ElseIf _Posicion = mdiPrincipal.enumEventos.Eliminar Then
                If vId_Indice > vRs_Datos.Rows.Count - 1 Then vId_Indice -= 1
            End If
            ' Any index still outside 0..Count-1, whatever its source, falls back to the first
            ' row.
            If vId_Indice < 0 Or vId_Indice > vRs_Datos.Rows.Count - 1 Then vId_Indice = 0

            ' With a single row the four navigation buttons stay disabled from the
            ' _Aplicar_Enabled call above. With 3 rows at index 0, Inicial and Anterior are off
            ' while Siguiente and Final are on.
            If vRs_Datos.Rows.Count > 1 Then
                mdiPrincipal.tbR_Inicial.Enabled = vId_Indice > 0
                mdiPrincipal.tbR_Anterior.Enabled = vId_Indice > 0
                mdiPrincipal.tbR_Siguiente.Enabled = vId_Indice < vRs_Datos.Rows.Count - 1
                mdiPrincipal.tbR_Final.Enabled = vId_Indice < vRs_Datos.Rows.Count - 1
            End If
        End If

        _Mostrar_Mas_Datos()

        ' The count is shown even when it is zero.
        tsNo_Registros.Text = vRs_Datos.Rows.Count & " registros"
    End Sub

    ''' <summary>
    ''' Shows the current project and loads every detail of it. The validated sections lock their
    ''' own buttons, as their check boxes do when clicked.
    ''' </summary>
    Private Sub _Mostrar_Mas_Datos()
        ' This guard also covers the -1 index set when the list is empty.
        If vId_Indice < 0 Or vId_Indice > vRs_Datos.Rows.Count - 1 Then Exit Sub

        vControles._Mostrar_Datos(vLista_Controles, vRs_Datos, vId_Indice)
        ' The form title follows the shown record, as number then name.
        Me.Text = txtNum_Proyecto.Text & " " & txtProyecto.Text

        Dim vFila As DataRow = vRs_Datos.Rows(vId_Indice)
        ' Read-only roles never get the add, edit and remove buttons (see New).
        Dim vEditar As Boolean = Not (_Usuario.Tipo_Usuario = "CONTROL_PRESUPUESTAL" Or _Usuario.Tipo_Usuario = "CONSULTA")
        ' Each check box pairs with the flag column at the same index of vCampo, so the two arrays
        ' must stay in the same order and the same length.
        Dim vCheck() As CheckBox = {chkIdentificacion, chkAlineacion, chkJustificacion, chkTecnica, chkPresupuestal}
        Dim vCampo() As String = {"Identificacion", "Alineacion", "Justificacion", "Tecnica", "Presupuestal"}
        For i As Integer = 0 To vCheck.Length - 1
            ' DBNull counts as not validated. AndAlso keeps the DBNull value from being converted
            ' to Boolean.
            vCheck(i).Checked = Not IsDBNull(vFila(vCampo(i))) AndAlso vFila(vCampo(i))
            vCheck(i).Text = IIf(vCheck(i).Checked, "VALIDADO", "POR VALIDAR")
            vCheck(i).ForeColor = IIf(vCheck(i).Checked, Color.Blue, Color.Red)
            ' The check boxes are enabled for every user type here. Their click handlers are what
            ' lock the sections afterwards.
            vCheck(i).Enabled = True
        Next

        ' The identification group boxes are editable only while that section is not validated.
        ' The status combo is always locked while browsing.
        gbIdentificacion_1.Enabled = Not chkIdentificacion.Checked
        gbIdentificacion_2.Enabled = Not chkIdentificacion.Checked
        cboEstatus.Enabled = False

        For Each vBoton As Button In New Button() {cmdPA_2010_Crear, cmdPA_2010_Eliminar, cmdPDI2018_Objetivo_Agregar, cmdPDI2018_Objetivo_Eliminar, cmdPDI2018_Politica_Agregar, cmdPDI2018_Politica_Eliminar}
            ' A button shows only when the user may edit and the section is not validated. A
            ' CONSULTA user never sees it, and an editor loses it once chkAlineacion is checked.
            vBoton.Visible = vEditar And Not chkAlineacion.Checked
        Next
        For Each vBoton As Button In New Button() {cmdBeneficiario_Nuevo, cmdBeneficiario_Modificar, cmdBeneficiario_Eliminar, cmdRegion_Nuevo, cmdRegion_Eliminar}
            vBoton.Visible = vEditar And Not chkJustificacion.Checked
        Next
        txtAntecedentes.Enabled = Not chkJustificacion.Checked
        txtSituacion_Actual.Enabled = Not chkJustificacion.Checked
        txtSituacion_Esperada.Enabled = Not chkJustificacion.Checked
        txtObservaciones.Enabled = Not chkJustificacion.Checked
        For Each vBoton As Button In New Button() {cmdObjetivoEsp_Agregar, cmdObjetivoEsp_Consultar, cmdObjetivoEsp_Modificar, cmdObjetivoEsp_Eliminar, cmdMeta_Agregar, cmdMeta_Consultar, cmdMeta_Modificar, cmdMeta_Eliminar, cmdActividad_Agregar, cmdActividad_Consultar, cmdActividad_Modificar, cmdActividad_Eliminar}
            vBoton.Visible = vEditar And Not chkTecnica.Checked
        Next
        txtObjetivo_General.Enabled = Not chkTecnica.Checked
        txtMetodologia.Enabled = Not chkTecnica.Checked
        For Each vBoton As Button In New Button() {cmdPartida_Agregar, cmdPartida_Eliminar, cmdPartida_Fuente}
            vBoton.Visible = vEditar And Not chkPresupuestal.Checked
        Next
        ' The schedule grids are disabled, not hidden, so validated budget figures stay visible
        ' but cannot be edited.
        Grid_Actividad_Crono.Enabled = Not chkPresupuestal.Checked
        Grid_Partidas_Crono.Enabled = Not chkPresupuestal.Checked
        Grid_Sumas_Crono.Enabled = Not chkPresupuestal.Checked
        For Each vBoton As Button In New Button() {cmdAdjunto_Nuevo, cmdAdjunto_Consultar, cmdAdjunto_Modificar, cmdAdjunto_Eliminar}
            vBoton.Visible = vEditar
        Next
        cmdActualizar.Visible = True
        ' Assigning a responsible user is offered only to ADMINISTRADOR and PROGRAMADOR users.
        cmdResponsable_Asignar.Visible = (_Usuario.Tipo_Usuario = "ADMINISTRADOR" Or _Usuario.Tipo_Usuario = "PROGRAMADOR")
        ' Cloning is offered only when all five sections are validated.
        cmdClonar.Visible = chkIdentificacion.Checked And chkAlineacion.Checked And chkJustificacion.Checked And chkTecnica.Checked And chkPresupuestal.Checked

        ' All these loaders read txtId_Proyecto, which _Mostrar_Datos filled above, so they must
        ' run after it. _Configurar_Cronogramas runs before _Cargar_ObjetivosEspecificos. Its -1
        ' placeholder loads clear the schedule tables, and the objectives load then clears the
        ' goals and activities for the new project.
        _Cargar_Subfuentes()
        _Cargar_PA_2010()
        _Cargar_PDI2018_Objetivos()
        _Cargar_PDI2018_Politicas()
        _Configurar_Cronogramas()
        _Cargar_ObjetivosEspecificos()
        _Cargar_Adjuntos()
        _Cargar_Beneficiarios()
        _Cargar_Regiones()
    End Sub

    Private Sub _Cargar_Subfuentes()
        Dim vProcedimientos As New NorveLor.Procedimientos

        ' Val turns the text box into a number, so an empty box sends 0 rather than failing.
        vProcedimientos._Obtener_Datos(vRs_Subfuentes, _Conexion, "_Proyectos_Subfuentes_Buscar_xIdProyecto", "@Id_Proyecto", Val(txtId_Proyecto.Text), True)
        If vProcedimientos._Exito = NorveLor.Procedimientos.enumExito._Error Then
            MsgBox(vProcedimientos._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
        Else
            Grid_Subfuentes.DataSource = vRs_Subfuentes
        End If

        vProcedimientos = Nothing
    End Sub

    Private Sub _Cargar_PA_2010()
        Dim vProcedimientos As New NorveLor.Procedimientos

        vProcedimientos._Obtener_Datos(vRs_PA_2010, _Conexion, "_Proyectos_PA_2010_Buscar_xIdProyecto", "@Id_Proyecto", Val(txtId_Proyecto.Text), True)
        If vProcedimientos._Exito = NorveLor.Procedimientos.enumExito._Error Then
            MsgBox(vProcedimientos._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
        Else
            Grid_PA_2010.DataSource = vRs_PA_2010
        End If

        vProcedimientos = Nothing
    End Sub

    Private Sub _Cargar_PDI2018_Objetivos()
        Dim vProcedimientos As New NorveLor.Procedimientos

        vProcedimientos._Obtener_Datos(vRS_PDI_2018_Objetivos, _Conexion, "_Proyectos_PDI_2018_Objetivos_Buscar_xIdProyecto", "@Id_Proyecto", Val(txtId_Proyecto.Text), True)
        If vProcedimientos._Exito = NorveLor.Procedimientos.enumExito._Error Then
            MsgBox(vProcedimientos._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
        Else
            Grid_PDI2018_Objetivos.DataSource = vRS_PDI_2018_Objetivos
        End If

        vProcedimientos = Nothing
    End Sub

    Private Sub _Cargar_PDI2018_Politicas()
        Dim vProcedimientos As New NorveLor.Procedimientos

        vProcedimientos._Obtener_Datos(vRS_PDI_2018_Politicas, _Conexion, "_Proyectos_PDI_2018_Politicas_Buscar_xIdProyecto", "@Id_Proyecto", Val(txtId_Proyecto.Text), True)
        If vProcedimientos._Exito = NorveLor.Procedimientos.enumExito._Error Then
            MsgBox(vProcedimientos._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
        Else
            Grid_PDI2018_Politicas.DataSource = vRS_PDI_2018_Politicas
        End If

        vProcedimientos = Nothing
    End Sub

    ''' <summary>
    ''' Fills the objectives grid (with the programmed cost of each, as frmProyectos_Cronograma
    ''' does) and the objectives combo of the budget tab.
    ''' </summary>
    Private Sub _Cargar_ObjetivosEspecificos()
        Dim vProcedimientos As New NorveLor.Procedimientos

        ' Goals and activities are cleared first so the child grids drop the previous project's
        ' rows. The selection is reset before the items are removed.
        vRs_Metas.Rows.Clear()
        vRs_Actividades.Rows.Clear()
        cboObjetivos_Especificos.SelectedIndex = -1
        cboObjetivos_Especificos.Items.Clear()
        ' _Valores is kept parallel to Items: combo entry i maps to the objective id stored at
        ' _Valores(i).
        cboObjetivos_Especificos._Valores.Clear()

        vProcedimientos._Obtener_Datos(vRs_Objetivos, _Conexion, "_Proyectos_ObjetivosEspecificos_Buscar_xIdProyecto", "@Id_Proyecto", Val(txtId_Proyecto.Text), True)
        If vProcedimientos._Exito = NorveLor.Procedimientos.enumExito._Error Then
            MsgBox(vProcedimientos._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
        Else
            Dim vRs_Costo As New DataTable
            ' The two-slot parameter array and the cost table are reused on every pass. Each pass
            ' overwrites both parameters before the call.
            Dim vParametros(1) As NorveLor.Procedimientos.strucParametros

            ' There is one cost query per objective. A failed query shows a message, but the combo
            ' entry is still added, so the combo and _Valores stay aligned with vRs_Objetivos.
            For I As Integer = 0 To vRs_Objetivos.Rows.Count - 1
                vParametros(0).Agregar_Parametros("@Id_Proyecto", Val(txtId_Proyecto.Text))
                vParametros(1).Agregar_Parametros("@Id_Objetivo_Especifico", vRs_Objetivos.Rows(I)("Id_Objetivo_Especifico"))
                vProcedimientos._Obtener_Datos(vRs_Costo, _Conexion, "_Proyectos_Partidas_Costos_xIdProy_xIdObj", vParametros, True)
                If vProcedimientos._Exito = NorveLor.Procedimientos.enumExito._Error Then
                    MsgBox(vProcedimientos._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
                ElseIf vRs_Costo.Rows.Count > 0 Then
                    ' Only the first row's Programado is copied. With no rows, the objective keeps
                    ' the Costo returned by the first query.
                    vRs_Objetivos.Rows(I)("Costo") = vRs_Costo.Rows(0)("Programado")
                End If

                cboObjetivos_Especificos.Items.Add(vRs_Objetivos.Rows(I)("Num_Objetivo_Especifico") & "-" & vRs_Objetivos.Rows(I)("Objetivo_Especifico"))
                cboObjetivos_Especificos._Valores.Add(vRs_Objetivos.Rows(I)("Id_Objetivo_Especifico"))
            Next
            ' After AcceptChanges the rows whose Costo was written above are Unchanged rather than
            ' Modified.
            vRs_Objetivos.AcceptChanges()
            vRs_Costo.Dispose()
            vParametros = Nothing

            Grid_ObjetivosEspecificos.DataSource = vRs_Objetivos
            ' With no objectives the goals grid is bound to the just-emptied vRs_Metas. Otherwise
            ' its binding is left as it was.
            If vRs_Objetivos.Rows.Count = 0 Then Grid_Metas.DataSource = vRs_Metas
        End If

        vProcedimientos = Nothing
    End Sub

    ''' <summary>
    ''' Goals of one objective with the programmed cost of each; -1 ids load only the columns.
    ''' </summary>
    Private Sub _Cargar_Metas(ByVal _Id_Proyecto As Integer, ByVal _Id_Objetivo_Especifico As Integer)
        Dim vProcedimientos As New NorveLor.Procedimientos
        Dim vParametros(1) As NorveLor.Procedimientos.strucParametros

        ' Activities are cleared because they belong to a goal of the previous selection.
        vRs_Actividades.Rows.Clear()

        vParametros(0).Agregar_Parametros("@Id_Proyecto", _Id_Proyecto)
        vParametros(1).Agregar_Parametros("@Id_Objetivo_Especifico", _Id_Objetivo_Especifico)
        vProcedimientos._Obtener_Datos(vRs_Metas, _Conexion, "_Proyectos_Metas_Buscar_xIdProy_xIdObj", vParametros, True)

        If vProcedimientos._Exito = NorveLor.Procedimientos.enumExito._Error Then
            MsgBox(vProcedimientos._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
        Else
            ' The -1 placeholder load skips the per-goal cost lookup, as _Cargar_Actividades does.
            If _Id_Proyecto > -1 Then
                Dim vRs_Costo As New DataTable
                For I As Integer = 0 To vRs_Metas.Rows.Count - 1
                    ' ReDim gives a fresh three-slot array for the goal-level query, replacing the
                    ' two-slot one used for the goal list.
                    ReDim vParametros(2)
                    vParametros(0).Agregar_Parametros("@Id_Proyecto", _Id_Proyecto)
                    vParametros(1).Agregar_Parametros("@Id_Objetivo_Especifico", _Id_Objetivo_Especifico)
                    vParametros(2).Agregar_Parametros("@Id_Meta", vRs_Metas.Rows(I)("Id_Meta"))

                    vProcedimientos._Obtener_Datos(vRs_Costo, _Conexion, "_Proyectos_Partidas_Costos_xIdProy_xIdObj_xIdMeta", vParametros, True)
                    If vProcedimientos._Exito = NorveLor.Procedimientos.enumExito._Error Then
                        MsgBox(vProcedimientos._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
                    ElseIf vRs_Costo.Rows.Count > 0 Then
                        vRs_Metas.Rows(I)("Costo") = vRs_Costo.Rows(0)("Programado")
                    End If
                Next
                ' As with objectives, this clears the Modified state left by the Costo writes, so
                ' the goals table shows no pending changes.
                vRs_Metas.AcceptChanges()
                vRs_Costo.Dispose()
            End If
            Grid_Metas.DataSource = vRs_Metas
        End If

        vParametros = Nothing
        vProcedimientos = Nothing
    End Sub
End Class
