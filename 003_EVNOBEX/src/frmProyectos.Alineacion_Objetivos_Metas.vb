' Partial of frmProyectos that gates movement between the form's tabs and manages the project's
' alignment lines, PDI 2018 objectives and policies, specific objectives and goals. The tab-change
' handler sends the user back when earlier tabs are incomplete: first the funding sources, then at
' least one row in each alignment grid. Add, consult, modify and some delete buttons open modal
' child dialogs seeded with the project id and the selected grid row, and reload the matching grid
' through a _Cargar_ routine only when the dialog reports _Ok. The other deletes call a stored
' procedure through NorveLor.Procedimientos and reload on success. Selecting a specific objective
' reloads the goals grid for that objective.
Partial Public Class frmProyectos
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs after the new tab is already shown, so rejecting a move means assigning SelectedIndex
    ''' back. In WinForms that assignment raises this event again, and the nested call for the lower
    ''' index passes these checks.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        Dim vRow As DataRow
        Dim vObj_Procedimientos As NorveLor.Procedimientos

        ' The first gate has priority over everything else. With no funding source rows, any tab
        ' past the first sends the user back to tab 0. For example, clicking tab 2 with an empty
        ' vRs_Subfuentes shows the message and selects tab 0.
        If vRs_Subfuentes.Rows.Count = 0 And TabControl1.SelectedIndex > 0 Then
            TabControl1.SelectedIndex = 0
            MsgBox("Es obligatorio seleccionar la fuente de financiamiento del proyecto", MsgBoxStyle.Information, Me.Text)
        Else
            ' The remaining checks split on the form status. Only the Modificando branch shows the
            ' tooltip and may auto-save the project.
            If vFormulario_Estatus = NorveLor.Controles.enumFormulario_Estatus.Modificando Then
                If TabControl1.SelectedIndex = 0 Then ToolTip1.Show("Buscar Dependencias", cmdDependencias, 1500)

                ' A project whose id field still reads 0 is saved through _Guardar(True) as soon
                ' as the user leaves the first tab, before any later tab is used.
                If txtId_Proyecto.Text = 0 And TabControl1.SelectedIndex > 0 Then _Guardar(True)

                ' Tabs 2 and above need at least one row in each of the three alignment grids.
                ' Because of Or, one empty grid is enough to send the user to tab 1. For example,
                ' 2 lines, 1 objective and 0 policies returns to tab 1.
                If TabControl1.SelectedIndex > 1 Then
                    If Grid_PA_2010.Rows.Count = 0 Or Grid_PDI2018_Objetivos.Rows.Count = 0 Or Grid_PDI2018_Politicas.Rows.Count = 0 Then
                        TabControl1.SelectedIndex = 1
                        MsgBox("Es obligatorio seleccionar al menos una Línea de acción, un Objetivo y una Política para continuar con la programación del proyecto", MsgBoxStyle.Information, Me.Text)
                    End If
                End If
            Else
                ' The same alignment gate applies when the form is not in Modificando status.
                If TabControl1.SelectedIndex > 1 Then
                    If Grid_PA_2010.Rows.Count = 0 Or Grid_PDI2018_Objetivos.Rows.Count = 0 Or Grid_PDI2018_Politicas.Rows.Count = 0 Then
                        TabControl1.SelectedIndex = 1
                        MsgBox("Es obligatorio seleccionar al menos una Línea de acción, un Objetivo y una Política para continuar con la programación del proyecto", MsgBoxStyle.Information, Me.Text)
                    End If
                End If

                If TabControl1.SelectedIndex = 3 And vRs_Subfuentes.Rows.Count = 0 Then
                    vRow = vRs_Subfuentes.NewRow
                    vRow("Id_Proyecto") = txtId_Proyecto.Text
                    vRow("Id_Subfuente") = 0
                    vRow("Num_Subfuente") = "00000"
                    vRow("Subfuente") = "SIN FUENTE DE FINANCIAMIENTO"
                    vRow("Aportacion") = 0
                    vRow("Modifico") = _Usuario.Id_Usuario
                    vRs_Subfuentes.Rows.Add(vRow)
                    vRow = Nothing

                    vObj_Procedimientos = New NorveLor.Procedimientos
                    vObj_Procedimientos._Actualizar_Datos_Detalle(vRs_Subfuentes, _Conexion, "_Proyectos_Subfuentes_Guardar", True, _Transaccion)
                    If vObj_Procedimientos._Exito = Procedimientos.enumExito._Error Then
                        MsgBox(vObj_Procedimientos._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
                    Else
                        _Cargar_Subfuentes()
                    End If
                    vObj_Procedimientos = Nothing
                End If
            End If

            ' Reads SelectedIndex again after any gate has reset it. A rejected move therefore
            ' lands on tab 0 or 1 and matches no case.
            Select Case TabControl1.SelectedIndex
                Case 3
                    ' A grid's Columns lookup by name returns Nothing until that column exists,
                    ' for example before the grid is bound. Each check keeps hiding Id_Proyecto
                    ' from failing.
                    If Grid_ObjetivosEspecificos.Columns("Id_Proyecto") IsNot Nothing Then
                        If Grid_ObjetivosEspecificos.Columns("Id_Proyecto").Visible Then Grid_ObjetivosEspecificos.Columns("Id_Proyecto").Visible = False
                    End If
                    If Grid_Metas.Columns("Id_Proyecto") IsNot Nothing Then
                        If Grid_Metas.Columns("Id_Proyecto").Visible Then Grid_Metas.Columns("Id_Proyecto").Visible = False
                    End If
                    If Grid_Actividades.Columns("Id_Proyecto") IsNot Nothing Then
                        If Grid_Actividades.Columns("Id_Proyecto").Visible Then Grid_Actividades.Columns("Id_Proyecto").Visible = False

                    End If
                ' On the schedule tab the project-id columns are hidden. Outside Modificando, the
                ' first specific objective is selected in the combo whenever it has entries.
                Case 4
                    If Grid_Partidas_Crono.Columns("Id_Proyecto") IsNot Nothing Then
                        If Grid_Partidas_Crono.Columns("Id_Proyecto").Visible Then Grid_Partidas_Crono.Columns("Id_Proyecto").Visible = False
                    End If
                    If Grid_Sumas_Crono.Columns("Id_Proyecto") IsNot Nothing Then
                        If Grid_Sumas_Crono.Columns("Id_Proyecto").Visible Then Grid_Sumas_Crono.Columns("Id_Proyecto").Visible = False
                    End If
                    If Grid_Actividad_Crono.Columns("Id_Proyecto") IsNot Nothing Then
                        If Grid_Actividad_Crono.Columns("Id_Proyecto").Visible Then Grid_Actividad_Crono.Columns("Id_Proyecto").Visible = False
                    End If

                    If vFormulario_Estatus <> NorveLor.Controles.enumFormulario_Estatus.Modificando Then
                        If cboObjetivos_Especificos.Items.Count > 0 Then cboObjetivos_Especificos.SelectedIndex = 0
                    End If
            End Select

            ' Reads the toolbar state from the MDI parent's action bar and mirrors it onto vMenus
            ' after every tab change that passed the gates.
            vBarra_Herramientas_Configuracion = vBarra_Herramientas._Obtener_Estatus(mdiPrincipal.Barra_Acciones)
            vBarra_Herramientas._Sincronizar_con_Menu(vBarra_Herramientas_Configuracion, vMenus)
        End If
    End Sub

    ''' <summary>
    ''' Both branches pass the project id to the PA 2010 dialog and reload the grid only when the
    ''' dialog reports _Ok. A form shown with ShowDialog is not disposed when it closes, so Close
    ''' and Dispose release it here.
    ''' </summary>
    Private Sub cmdPA_2010_Crear_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdPA_2010_Crear.Click
        If _POA_VisionEstrategica_PA = "2010-2014" Then
            Dim FRMPROY_PA As New frmProyectos_PA_2010
            FRMPROY_PA._Id_Proyecto = txtId_Proyecto.Text
            FRMPROY_PA.ShowDialog()
            If FRMPROY_PA._Ok Then
                _Cargar_PA_2010()
            End If
            FRMPROY_PA.Close()
            FRMPROY_PA.Dispose()
            FRMPROY_PA = Nothing
        Else
            Dim FRMPROY_PA As New frmProyectos_PA_2010
            FRMPROY_PA._Id_Proyecto = txtId_Proyecto.Text
            FRMPROY_PA.ShowDialog()
            If FRMPROY_PA._Ok Then
                _Cargar_PA_2010()
            End If
            FRMPROY_PA.Close()
            FRMPROY_PA.Dispose()
            FRMPROY_PA = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Deletes the selected alignment line after a Yes/No prompt that shows its id and name.
    ''' Answering No, or having no current row, leaves everything unchanged.
    ''' </summary>
    Private Sub cmdPA_2010_Eliminar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdPA_2010_Eliminar.Click
        Dim vParametros() As NorveLor.Procedimientos.strucParametros
        Dim vObj_Procedimientos As New NorveLor.Procedimientos

        If IsNothing(Grid_PA_2010.CurrentRow) Then Exit Sub
        If MsgBox("¿Eliminar esta Línea de Acción?" & vbCrLf & vbCrLf & Grid_PA_2010.CurrentRow.Cells("Id_Linea_Estrategica").Value & "-" & Grid_PA_2010.CurrentRow.Cells("Linea_Estrategica").Value, MsgBoxStyle.YesNo + MsgBoxStyle.Question, Me.Text) = MsgBoxResult.No Then
            Exit Sub
        End If

        ' ReDim with upper bound 2 creates three slots, one per stored procedure parameter.
        ReDim vParametros(2)
        ' The row is identified by project, strategic line and Tipo together, all read from the
        ' grid's current row.
        vParametros(0).Agregar_Parametros("@Id_Proyecto", Grid_PA_2010.CurrentRow.Cells("Id_Proyecto").Value)
        vParametros(1).Agregar_Parametros("@Id_Linea_Estrategica", Grid_PA_2010.CurrentRow.Cells("Id_Linea_Estrategica").Value)
        vParametros(2).Agregar_Parametros("@Tipo", Grid_PA_2010.CurrentRow.Cells("Tipo").Value)

        vObj_Procedimientos._Actualizar_Datos(_Conexion, "_Proyectos_PA_2010_Eliminar", vParametros, True, Nothing)

        ' On failure the procedure object's error text is shown and the grid keeps its rows. On
        ' success the grid is reloaded from the database.
        If vObj_Procedimientos._Exito = Procedimientos.enumExito._Error Then
            MsgBox(vObj_Procedimientos._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
        Else
            _Cargar_PA_2010()
        End If

        vParametros = Nothing
        vObj_Procedimientos = Nothing
    End Sub

    ''' <summary>
    ''' Opens the PDI 2018 objectives dialog for this project and reloads the objectives grid only
    ''' when the dialog reports _Ok.
    ''' </summary>
    Private Sub cmdPDI2018_Objetivo_Agregar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdPDI2018_Objetivo_Agregar.Click
        Dim FRMPROY_PDI As New frmProyectos_PDI_2018_Objetivos
        FRMPROY_PDI._Id_Proyecto = txtId_Proyecto.Text
        FRMPROY_PDI.ShowDialog()
        If FRMPROY_PDI._Ok Then
            _Cargar_PDI2018_Objetivos()
        End If
        FRMPROY_PDI.Close()
        FRMPROY_PDI.Dispose()
        FRMPROY_PDI = Nothing
    End Sub

    ''' <summary>
    ''' Deletes the selected PDI 2018 objective after confirmation. The procedure receives the
    ''' project, objective and Id_Reto of the current row.
    ''' </summary>
    Private Sub cmdPDI2018_Objetivo_Eliminar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdPDI2018_Objetivo_Eliminar.Click
        Dim vParametros() As NorveLor.Procedimientos.strucParametros
        Dim vObj_Procedimientos As New NorveLor.Procedimientos

        If IsNothing(Grid_PDI2018_Objetivos.CurrentRow) Then Exit Sub
        If MsgBox("¿Eliminar este Objetivo?" & vbCrLf & vbCrLf & Grid_PDI2018_Objetivos.CurrentRow.Cells("Num_Objetivo").Value & "-" & Grid_PDI2018_Objetivos.CurrentRow.Cells("Objetivo").Value, MsgBoxStyle.YesNo + MsgBoxStyle.Question, Me.Text) = MsgBoxResult.No Then
            Exit Sub
        End If

        ReDim vParametros(2)
        vParametros(0).Agregar_Parametros("@Id_Proyecto", Grid_PDI2018_Objetivos.CurrentRow.Cells("Id_Proyecto").Value)
        vParametros(1).Agregar_Parametros("@Id_Objetivo", Grid_PDI2018_Objetivos.CurrentRow.Cells("Id_Objetivo").Value)
        vParametros(2).Agregar_Parametros("@Id_Reto", Grid_PDI2018_Objetivos.CurrentRow.Cells("Id_Reto").Value)

        vObj_Procedimientos._Actualizar_Datos(_Conexion, "_Proyectos_PDI_2018_Objetivos_Eliminar", vParametros, True, Nothing)

        If vObj_Procedimientos._Exito = Procedimientos.enumExito._Error Then
            MsgBox(vObj_Procedimientos._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
        Else
            _Cargar_PDI2018_Objetivos()
        End If

        vParametros = Nothing
        vObj_Procedimientos = Nothing
    End Sub

    ''' <summary>
    ''' A policy depends on the selected alignment line, because that row's Id_Funcion is passed to
    ''' the dialog. An empty grid and a grid with no current row each get their own message.
    ''' </summary>
    Private Sub cmdPDI2018_Politica_Agregar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdPDI2018_Politica_Agregar.Click
        If Grid_PA_2010.Rows.Count = 0 Then
            MsgBox("Antes debe de agregar una Alineación con el Proyecto Académico 2010-2014", MsgBoxStyle.Information, Me.Text)
        ElseIf IsNothing(Grid_PA_2010.CurrentRow) Then
            MsgBox("Antes debe de seleccionar una Alineación con el Proyecto Académico 2010-2014", MsgBoxStyle.Information, Me.Text)
        Else
            Dim FRMPROY_PDI As New frmProyectos_PDI_2018_Politicas
            FRMPROY_PDI._Configurar(txtId_Proyecto.Text, Grid_PA_2010.CurrentRow.Cells("Id_Funcion").Value)
            FRMPROY_PDI.ShowDialog()
            If FRMPROY_PDI._Ok Then
                _Cargar_PDI2018_Politicas()
            End If
            FRMPROY_PDI.Close()
            FRMPROY_PDI.Dispose()
            FRMPROY_PDI = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Deletes the selected policy after confirmation. Only two keys are sent, so ReDim with upper
    ''' bound 1 makes two slots.
    ''' </summary>
    Private Sub cmdPDI2018_Politica_Eliminar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdPDI2018_Politica_Eliminar.Click
        Dim vParametros() As NorveLor.Procedimientos.strucParametros
        Dim vObj_Procedimientos As New NorveLor.Procedimientos

        If IsNothing(Grid_PDI2018_Politicas.CurrentRow) Then Exit Sub
        If MsgBox("¿Eliminar esta Política Institucional?" & vbCrLf & vbCrLf & Grid_PDI2018_Politicas.CurrentRow.Cells("Num_Politica").Value & "-" & Grid_PDI2018_Politicas.CurrentRow.Cells("Politica").Value, MsgBoxStyle.YesNo + MsgBoxStyle.Question, Me.Text) = MsgBoxResult.No Then
            Exit Sub
        End If

        ReDim vParametros(1)
        vParametros(0).Agregar_Parametros("@Id_Proyecto", Grid_PDI2018_Politicas.CurrentRow.Cells("Id_Proyecto").Value)
        vParametros(1).Agregar_Parametros("@Id_Politica", Grid_PDI2018_Politicas.CurrentRow.Cells("Id_Politica").Value)

        vObj_Procedimientos._Actualizar_Datos(_Conexion, "_Proyectos_PDI_2018_Politicas_Eliminar", vParametros, True, Nothing)

        If vObj_Procedimientos._Exito = Procedimientos.enumExito._Error Then
            MsgBox(vObj_Procedimientos._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
        Else
            _Cargar_PDI2018_Politicas()
        End If

        vParametros = Nothing
        vObj_Procedimientos = Nothing
    End Sub

    ''' <summary>
    ''' Proposes the next sequential number for a new specific objective: with 3 rows loaded in
    ''' vRs_Objetivos the dialog starts at 4. The id 0 with Nuevo marks a record not yet stored.
    ''' </summary>
    Private Sub cmdObjetivoEsp_Agregar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdObjetivoEsp_Agregar.Click
        Dim FRMPROY_OBJ As New frmProyectos_ObjetivosEspecificos
        FRMPROY_OBJ.txtNum_Objetivo.Text = vRs_Objetivos.Rows.Count + 1
        FRMPROY_OBJ._Configurar(txtId_Proyecto.Text, 0, frmProyectos_ObjetivosEspecificos.enumAccion.Nuevo)
        FRMPROY_OBJ.ShowDialog()
        If FRMPROY_OBJ._Ok Then
            _Cargar_ObjetivosEspecificos()
        End If
        FRMPROY_OBJ.Close()
        FRMPROY_OBJ.Dispose()
        FRMPROY_OBJ = Nothing
    End Sub

    ''' <summary>
    ''' Prefills the dialog from the selected row. Text fields carry the program and subprogram
    ''' names and their Tag properties carry the ids. No reload follows, because Consultar mode is
    ''' not checked for _Ok.
    ''' </summary>
    Private Sub cmdObjetivoEsp_Consultar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdObjetivoEsp_Consultar.Click
        If Not IsNothing(Grid_ObjetivosEspecificos.CurrentRow) Then
            Dim FRMPROY_OBJ As New frmProyectos_ObjetivosEspecificos
            FRMPROY_OBJ.txtNum_Objetivo.Text = Grid_ObjetivosEspecificos.CurrentRow.Cells("Num_Objetivo_Especifico").Value
            FRMPROY_OBJ.txtObjetivo.Text = Grid_ObjetivosEspecificos.CurrentRow.Cells("Objetivo_Especifico").Value
            FRMPROY_OBJ.txtPrograma.Text = Grid_ObjetivosEspecificos.CurrentRow.Cells("Programa").Value
            FRMPROY_OBJ.txtPrograma.Tag = Grid_ObjetivosEspecificos.CurrentRow.Cells("Id_Programa").Value
            FRMPROY_OBJ.txtSubprograma.Text = Grid_ObjetivosEspecificos.CurrentRow.Cells("Subprograma").Value
            FRMPROY_OBJ.txtSubprograma.Tag = Grid_ObjetivosEspecificos.CurrentRow.Cells("Id_Subprograma").Value
            FRMPROY_OBJ._Configurar(txtId_Proyecto.Text, Grid_ObjetivosEspecificos.CurrentRow.Cells("Id_Objetivo_Especifico").Value, frmProyectos_ObjetivosEspecificos.enumAccion.Consultar)
            FRMPROY_OBJ.ShowDialog()

            FRMPROY_OBJ.Close()
            FRMPROY_OBJ.Dispose()
            FRMPROY_OBJ = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Shares the prefill with consult, but opens the dialog in Modificar mode and reloads the
    ''' objectives when it returns _Ok.
    ''' </summary>
    Private Sub cmdObjetivoEsp_Modificar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdObjetivoEsp_Modificar.Click
        If IsNothing(Grid_ObjetivosEspecificos.CurrentRow) Then Exit Sub
        If IsNothing(Grid_ObjetivosEspecificos.CurrentRow) Then Exit Sub

        Dim FRMPROY_OBJ As New frmProyectos_ObjetivosEspecificos
        FRMPROY_OBJ.txtNum_Objetivo.Text = Grid_ObjetivosEspecificos.CurrentRow.Cells("Num_Objetivo_Especifico").Value
        FRMPROY_OBJ.txtObjetivo.Text = Grid_ObjetivosEspecificos.CurrentRow.Cells("Objetivo_Especifico").Value
        FRMPROY_OBJ.txtPrograma.Text = Grid_ObjetivosEspecificos.CurrentRow.Cells("Programa").Value
        FRMPROY_OBJ.txtPrograma.Tag = Grid_ObjetivosEspecificos.CurrentRow.Cells("Id_Programa").Value
        FRMPROY_OBJ.txtSubprograma.Text = Grid_ObjetivosEspecificos.CurrentRow.Cells("Subprograma").Value
        FRMPROY_OBJ.txtSubprograma.Tag = Grid_ObjetivosEspecificos.CurrentRow.Cells("Id_Subprograma").Value
        FRMPROY_OBJ._Configurar(txtId_Proyecto.Text, Grid_ObjetivosEspecificos.CurrentRow.Cells("Id_Objetivo_Especifico").Value, frmProyectos_ObjetivosEspecificos.enumAccion.Modificar)
        FRMPROY_OBJ.ShowDialog()
        If FRMPROY_OBJ._Ok Then
            _Cargar_ObjetivosEspecificos()
        End If
        FRMPROY_OBJ.Close()
        FRMPROY_OBJ.Dispose()
        FRMPROY_OBJ = Nothing
    End Sub

    ''' <summary>
    ''' Deletion of a specific objective runs through the dialog in Eliminar mode, not through a
    ''' stored procedure call here. The grid reloads only on _Ok.
    ''' </summary>
    Private Sub cmdObjetivoEsp_Eliminar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdObjetivoEsp_Eliminar.Click
        If Not IsNothing(Grid_ObjetivosEspecificos.CurrentRow) Then
            Dim FRMPROY_OBJ As New frmProyectos_ObjetivosEspecificos
            FRMPROY_OBJ.txtNum_Objetivo.Text = Grid_ObjetivosEspecificos.CurrentRow.Cells("Num_Objetivo_Especifico").Value
            FRMPROY_OBJ.txtObjetivo.Text = Grid_ObjetivosEspecificos.CurrentRow.Cells("Objetivo_Especifico").Value
            FRMPROY_OBJ.txtPrograma.Text = Grid_ObjetivosEspecificos.CurrentRow.Cells("Programa").Value
            FRMPROY_OBJ.txtPrograma.Tag = Grid_ObjetivosEspecificos.CurrentRow.Cells("Id_Programa").Value
            FRMPROY_OBJ.txtSubprograma.Text = Grid_ObjetivosEspecificos.CurrentRow.Cells("Subprograma").Value
            FRMPROY_OBJ.txtSubprograma.Tag = Grid_ObjetivosEspecificos.CurrentRow.Cells("Id_Subprograma").Value
            FRMPROY_OBJ._Configurar(txtId_Proyecto.Text, Grid_ObjetivosEspecificos.CurrentRow.Cells("Id_Objetivo_Especifico").Value, frmProyectos_ObjetivosEspecificos.enumAccion.Eliminar)
            FRMPROY_OBJ.ShowDialog()
            If FRMPROY_OBJ._Ok Then
                _Cargar_ObjetivosEspecificos()
            End If
            FRMPROY_OBJ.Close()
            FRMPROY_OBJ.Dispose()
            FRMPROY_OBJ = Nothing
        End If
    End Sub

    ''' <summary>
    ''' A double-click on any cell reuses the consult handler, passing the consult button as sender.
    ''' </summary>
    Private Sub Grid_ObjetivosEspecificos_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Grid_ObjetivosEspecificos.CellDoubleClick
        If Not IsNothing(Grid_ObjetivosEspecificos.CurrentRow) Then
            cmdObjetivoEsp_Consultar_Click(cmdObjetivoEsp_Consultar, New System.EventArgs)
        End If
    End Sub

    ''' <summary>
    ''' Keeps the goals grid tied to the current objective: each selection change reloads goals
    ''' using that row's project and objective ids.
    ''' </summary>
    Private Sub Grid_ObjetivosEspecificos_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid_ObjetivosEspecificos.SelectionChanged
        If IsNothing(Grid_ObjetivosEspecificos.CurrentRow) Then Exit Sub
        _Cargar_Metas(Grid_ObjetivosEspecificos.CurrentRow.Cells("Id_Proyecto").Value, Grid_ObjetivosEspecificos.CurrentRow.Cells("Id_Objetivo_Especifico").Value)
    End Sub

    ''' <summary>
    ''' A goal needs a selected specific objective, whose ids become its parent keys.
    ''' </summary>
    Private Sub cmdMeta_Agregar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdMeta_Agregar.Click
        If IsNothing(Grid_ObjetivosEspecificos.CurrentRow) Then
            MsgBox("Antes de agregar una Meta debe de seleccionar a que Objetivo Específico pertenecerá", MsgBoxStyle.Information, Me.Text)
        Else
            Dim FRMPROY_META As New frmProyectos_Metas
            ' Concatenation binds looser than addition, so Count + 1 is computed first. For
            ' objective 2 with 3 goals shown, the proposed number is "2.4".
            FRMPROY_META.txtNum_Meta.Text = Grid_ObjetivosEspecificos.CurrentRow.Cells("Num_Objetivo_Especifico").Value & "." & Grid_Metas.Rows.Count + 1
            ' Passes -1 as the goal id together with Nuevo, since no goal record exists yet.
            FRMPROY_META._Configurar(Grid_ObjetivosEspecificos.CurrentRow.Cells("Id_Proyecto").Value, Grid_ObjetivosEspecificos.CurrentRow.Cells("Id_Objetivo_Especifico").Value, -1, frmProyectos_Metas.enumAccion.Nuevo)
            FRMPROY_META.ShowDialog()
            If FRMPROY_META._Ok Then
                _Cargar_Metas(txtId_Proyecto.Text, Grid_ObjetivosEspecificos.CurrentRow.Cells("Id_Objetivo_Especifico").Value)
            End If
            FRMPROY_META.Close()
            FRMPROY_META.Dispose()
            FRMPROY_META = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Opens the selected goal read-only with its number, text and its project, objective and goal
    ''' ids. Nothing is reloaded afterwards.
    ''' </summary>
    Private Sub cmdMeta_Consultar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdMeta_Consultar.Click
        If Not IsNothing(Grid_Metas.CurrentRow) Then
            Dim FRMPROY_META As New frmProyectos_Metas
            FRMPROY_META.txtNum_Meta.Text = Grid_Metas.CurrentRow.Cells("Num_Meta").Value
            FRMPROY_META.txtMeta.Text = Grid_Metas.CurrentRow.Cells("Meta").Value
            FRMPROY_META._Configurar(Grid_Metas.CurrentRow.Cells("Id_Proyecto").Value, Grid_Metas.CurrentRow.Cells("Id_Objetivo_Especifico").Value, Grid_Metas.CurrentRow.Cells("Id_Meta").Value, frmProyectos_Metas.enumAccion.Consultar)
            FRMPROY_META.ShowDialog()
            FRMPROY_META.Close()
            FRMPROY_META.Dispose()
            FRMPROY_META = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Opens the selected goal for editing, taking all three ids from the goals grid row.
    ''' </summary>
    Private Sub cmdMeta_Modificar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdMeta_Modificar.Click
        If Not IsNothing(Grid_Metas.CurrentRow) Then
            Dim FRMPROY_META As New frmProyectos_Metas
            FRMPROY_META.txtNum_Meta.Text = Grid_Metas.CurrentRow.Cells("Num_Meta").Value
            FRMPROY_META.txtMeta.Text = Grid_Metas.CurrentRow.Cells("Meta").Value
            FRMPROY_META._Configurar(Grid_Metas.CurrentRow.Cells("Id_Proyecto").Value, Grid_Metas.CurrentRow.Cells("Id_Objetivo_Especifico").Value, Grid_Metas.CurrentRow.Cells("Id_Meta").Value, frmProyectos_Metas.enumAccion.Modificar)
            FRMPROY_META.ShowDialog()
            If FRMPROY_META._Ok Then
                ' The reload is keyed by the current objective row, not the goal row. Any
                ' exception during it is caught and ignored, so the dialog below is still closed
                ' and disposed.
                Try
                    _Cargar_Metas(Grid_ObjetivosEspecificos.CurrentRow.Cells("Id_Proyecto").Value, Grid_ObjetivosEspecificos.CurrentRow.Cells("Id_Objetivo_Especifico").Value)
                Catch Ex As Exception

                End Try
            End If
            FRMPROY_META.Close()
            FRMPROY_META.Dispose()
            FRMPROY_META = Nothing
        End If
    End Sub
End Class
