Imports NorveLor

' Rest of frmPresupuestos_Resumen written for what the five pieces call and none declares: the
' chapter summaries by dependencia, subdependencia and project (with its funding sources), the
' project control of chosen projects, and the handlers of the buttons and detail boxes. Each routine
' follows its sibling in the pieces (_Mes_Dependencias, _Mes_Subdependencias, _Mes_Proyectos,
' _Mes_Proyectos_Fuentes, _Capitulo, _Control_Subdependencias).
Partial Public Class frmPresupuestos_Resumen
    Inherits System.Windows.Forms.Form

#Region "Capitulo"
    Private Sub _Capitulo_Dependencias()
        _Capitulo_xId(vRs_Dependencias, "Dependencia")
    End Sub

    Private Sub _Capitulo_Subdependencias()
        _Capitulo_xId(vRs_Subdependencias, "Subdependencia")
    End Sub

    ''' <summary>
    ''' The chapter summary of the chosen dependencias or subdependencias (Nivel names which), one call
    ''' each; as in _Mes_Dependencias, all of them in one call with zeros when none is chosen.
    ''' </summary>
    Private Sub _Capitulo_xId(ByVal vRs_Elegidos As DataTable, ByVal Nivel As String)
        ' A progress window shown without blocking. The Application.DoEvents calls repaint it
        ' between the slow queries.
        Dim Formulario As frmMensajes = New frmMensajes
        Dim vRs_Auxiliar As DataTable
        Dim Parametros() As Procedimientos.strucParametros
        Dim Consulta As New Procedimientos
        ' The procedure name comes from Nivel. For example, "Subdependencia" gives
        ' "_ResumenPresupuestal_xCapitulo_xIdSubdependencia", so each caller's Nivel has to match
        ' a procedure and a column that exist.
        Dim Procedimiento As String = "_ResumenPresupuestal_xCapitulo_xId" & Nivel

        Formulario.lblMensaje.Text = "Obteniendo información..."
        Formulario.Show()
        Application.DoEvents()

        ' The grid is unbound before vRs_Registros is replaced, so it never shows the old table
        ' while the new one fills.
        Grid_Registros.DataSource = Nothing
        vRs_Registros = New DataTable

        ' The OK=True filter stays on the table's view after this method. Later code that reads
        ' DefaultView.Count, such as cmdFiltro_Agrupar_Click, therefore counts the chosen rows
        ' only.
        vRs_Elegidos.DefaultView.RowFilter = "OK=True"
        If vRs_Elegidos.DefaultView.Count = 0 Then
            ReDim Parametros(1)
            ' The single call for no selection sends 0 for both parameters. It does not read the
            ' cycle from tsCiclo.Tag, which the per-item calls do use.
            Parametros(0).Agregar_Parametros("@Ciclo", 0)
            Parametros(1).Agregar_Parametros("@Id_" & Nivel, 0)

            Consulta._Obtener_Datos(vRs_Registros, _Conexion, Procedimiento, Parametros, True)
            If Consulta._Exito = Procedimientos.enumExito._Error Then MsgBox(Consulta._Mensaje_Error, MsgBoxStyle.Critical, Me.Text)
        Else
            vRs_Auxiliar = New DataTable
            For Indice As Integer = 0 To vRs_Elegidos.DefaultView.Count - 1
                ' Shows the position, for example "Obteniendo dependencias... 2 / 5".
                Formulario.lblMensaje.Text = "Obteniendo " & Nivel.ToLower & "s..." & vbNewLine & vbNewLine & Indice + 1 & " / " & vRs_Elegidos.DefaultView.Count
                Application.DoEvents()

                vRs_Auxiliar = New DataTable
                ReDim Parametros(1)
                Parametros(0).Agregar_Parametros("@Ciclo", mdiPrincipal.tsCiclo.Tag)
                Parametros(1).Agregar_Parametros("@Id_" & Nivel, vRs_Elegidos.DefaultView(Indice).Item("Id_" & Nivel))

                ' A failed call shows its error and the loop goes on, so the summary leaves that
                ' item out instead of stopping.
                Consulta._Obtener_Datos(vRs_Auxiliar, _Conexion, Procedimiento, Parametros, True)
                If Consulta._Exito = Procedimientos.enumExito._Error Then
                    MsgBox(Consulta._Mensaje_Error, MsgBoxStyle.Critical, Me.Text)
                Else
                    ' The first successful merge also brings the columns into the empty
                    ' vRs_Registros. If every call fails, the table stays with no columns and no
                    ' rows.
                    vRs_Registros.Merge(vRs_Auxiliar)
                End If
            Next
            ' Marks the merged rows as unchanged, so the bound table starts with no pending
            ' changes.
            vRs_Registros.AcceptChanges()

            vRs_Auxiliar.Dispose()
            vRs_Auxiliar = Nothing
        End If

        Formulario.lblMensaje.Text = "Configurando vista previa..."
        Application.DoEvents()

        Grid_Registros.DataSource = vRs_Registros
        Erase Parametros
        Consulta = Nothing

        ' The column name and the header are both Nivel, for example "Dependencia".
        _Estilo_Capitulos(Nivel, Nivel)

        Formulario.Close()
        Formulario.Dispose()
        Formulario = Nothing

        lblRegistros.Text = vRs_Registros.Rows.Count & " registros"
    End Sub

    Private Sub _Capitulo_Proyectos()
        Dim Formulario As frmMensajes = New frmMensajes
        Dim vRs_Auxiliar As DataTable
        Dim Consulta As New Procedimientos

        Formulario.lblMensaje.Text = "Obteniendo información..."
        Formulario.Show()
        Application.DoEvents()

        Grid_Registros.DataSource = Nothing
        vRs_Registros = New DataTable

        ' As in _Mes_Proyectos: the chosen projects one by one, or all of them with @Id_Proyecto 0.
        vRs_Proyectos.DefaultView.RowFilter = "OK=True"
        If vRs_Proyectos.DefaultView.Count = 0 Then
            Consulta._Obtener_Datos(vRs_Registros, _Conexion, "_ResumenPresupuestal_xCapitulo_xIdProyecto", "@Id_Proyecto", 0, True)
            If Consulta._Exito = Procedimientos.enumExito._Error Then MsgBox(Consulta._Mensaje_Error, MsgBoxStyle.Critical, Me.Text)
        Else
            vRs_Auxiliar = New DataTable
            For Indice As Integer = 0 To vRs_Proyectos.DefaultView.Count - 1
                Formulario.lblMensaje.Text = "Obteniendo proyectos..." & vbNewLine & vbNewLine & Indice + 1 & " / " & vRs_Proyectos.DefaultView.Count
                Application.DoEvents()

                vRs_Auxiliar = New DataTable
                Consulta._Obtener_Datos(vRs_Auxiliar, _Conexion, "_ResumenPresupuestal_xCapitulo_xIdProyecto", "@Id_Proyecto", vRs_Proyectos.DefaultView(Indice).Item("Id_Proyecto"), True)
                If Consulta._Exito = Procedimientos.enumExito._Error Then
                    MsgBox(Consulta._Mensaje_Error, MsgBoxStyle.Critical, Me.Text)
                Else
                    vRs_Registros.Merge(vRs_Auxiliar)
                End If
            Next
            vRs_Registros.AcceptChanges()

            vRs_Auxiliar.Dispose()
            vRs_Auxiliar = Nothing
        End If

        Formulario.lblMensaje.Text = "Configurando vista previa..."
        Application.DoEvents()

        Grid_Registros.DataSource = vRs_Registros
        Consulta = Nothing

        _Estilo_Capitulos("Proyecto", "Proyecto")

        Formulario.Close()
        Formulario.Dispose()
        Formulario = Nothing

        lblRegistros.Text = vRs_Registros.Rows.Count & " registros"
    End Sub

    ''' <summary>
    ''' The chapter summary per project and funding source. As in _Mes_Proyectos_Fuentes, each row of
    ''' a chosen project takes as Autorizado the Aportacion registered for its project and subfuente.
    ''' </summary>
    Private Sub _Capitulo_Proyectos_Fuentes()
        Dim Formulario As frmMensajes = New frmMensajes
        Dim vRs_Auxiliar, vRs_Fuente As DataTable
        Dim Parametros() As Procedimientos.strucParametros
        Dim Consulta As New Procedimientos

        Formulario.lblMensaje.Text = "Obteniendo información..."
        Formulario.Show()
        Application.DoEvents()

        Grid_Registros.DataSource = Nothing
        vRs_Registros = New DataTable

        vRs_Proyectos.DefaultView.RowFilter = "OK=True"
        If vRs_Proyectos.DefaultView.Count = 0 Then
            ' With no selection, the rows are shown as the procedure returns them. The Autorizado
            ' replacement below applies only to chosen projects.
            Consulta._Obtener_Datos(vRs_Registros, _Conexion, "_ResumenPresupuestal_xCapitulo_xProyecto_xFuente", "@Id_Proyecto", 0, True)
            If Consulta._Exito = Procedimientos.enumExito._Error Then MsgBox(Consulta._Mensaje_Error, MsgBoxStyle.Critical, Me.Text)
        Else
            vRs_Auxiliar = New DataTable
            vRs_Fuente = New DataTable
            For Indice As Integer = 0 To vRs_Proyectos.DefaultView.Count - 1
                Formulario.lblMensaje.Text = "Obteniendo proyectos..." & vbNewLine & vbNewLine & Indice + 1 & " / " & vRs_Proyectos.DefaultView.Count
                Application.DoEvents()

                vRs_Auxiliar = New DataTable
                Consulta._Obtener_Datos(vRs_Auxiliar, _Conexion, "_ResumenPresupuestal_xCapitulo_xProyecto_xFuente", "@Id_Proyecto", vRs_Proyectos.DefaultView(Indice).Item("Id_Proyecto"), True)
                If Consulta._Exito = Procedimientos.enumExito._Error Then
                    MsgBox(Consulta._Mensaje_Error, MsgBoxStyle.Critical, Me.Text)
                Else
                    ' One extra query per result row. For example, 3 chosen projects with 4 rows
                    ' each make 3 + 12 calls.
                    For Fila As Integer = 0 To vRs_Auxiliar.Rows.Count - 1
                        vRs_Fuente = New DataTable
                        ReDim Parametros(1)
                        Parametros(0).Agregar_Parametros("@Id_Proyecto", vRs_Auxiliar.Rows(Fila).Item("Id_Proyecto"))
                        Parametros(1).Agregar_Parametros("@Id_Subfuente", vRs_Auxiliar.Rows(Fila).Item("Id_Subfuente"))

                        Consulta._Obtener_Datos(vRs_Fuente, _Conexion, "_Proyectos_Subfuentes_Buscar_xIdProyecto_xIdSubfuente", Parametros, True)
                        If Consulta._Exito = Procedimientos.enumExito._Error Then
                            MsgBox(Consulta._Mensaje_Error, MsgBoxStyle.Critical, Me.Text)
                        ElseIf vRs_Fuente.Rows.Count > 0 Then
                            ' Only the first matching Aportacion is used. When no row is found or
                            ' the query fails, Autorizado keeps the value the summary procedure
                            ' returned.
                            vRs_Auxiliar.Rows(Fila).Item("Autorizado") = vRs_Fuente.Rows(0).Item("Aportacion")
                        End If
                    Next

                    ' The rows are merged after Autorizado has been replaced, so the new values
                    ' are what the grid and the report show.
                    vRs_Registros.Merge(vRs_Auxiliar)
                End If
            Next
            vRs_Registros.AcceptChanges()

            vRs_Auxiliar.Dispose()
            vRs_Auxiliar = Nothing
            vRs_Fuente.Dispose()
            vRs_Fuente = Nothing
        End If

        Formulario.lblMensaje.Text = "Configurando vista previa..."
        Application.DoEvents()

        Grid_Registros.DataSource = vRs_Registros
        Consulta = Nothing

        ' Passing True adds the Subfuente column after the project.
        _Estilo_Capitulos("Proyecto", "Proyecto", True)

        Formulario.Close()
        Formulario.Dispose()
        Formulario = Nothing

        lblRegistros.Text = vRs_Registros.Rows.Count & " registros"
    End Sub

    ''' <summary>
    ''' The columns of the chapter summaries: the grouping (a dependencia or subdependencia with its
    ''' number of projects, or a project as in _Capitulo, with its source when Fuente is set), then
    ''' the chapters 1000 to 7000, Programado and Autorizado.
    ''' </summary>
    Private Sub _Estilo_Capitulos(ByVal Columna As String, ByVal Titulo As String, Optional ByVal Fuente As Boolean = False)
        ' One Estilo value is refilled by each Agregar_Columna call and added to the list. The
        ' order of the list is the order of the grid's columns, and the project, grouping and
        ' source columns come first.
        Dim Obj_Datos As New Data_Grid
        Dim Estilo_Columnas As New List(Of Data_Grid.struc_Estilo_Columna)
        Dim Estilo As New Data_Grid.struc_Estilo_Columna

        ' For projects, Titulo is not used: the dependencia, number and name columns are fixed.
        If Columna = "Proyecto" Then
            Estilo.Agregar_Columna("Dependencia", "Dependencia", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleLeft) : Estilo_Columnas.Add(Estilo)
            Estilo.Agregar_Columna("Num_Proyecto", "Num. Proy.", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleCenter) : Estilo_Columnas.Add(Estilo)
            Estilo.Agregar_Columna("Proyecto", "Proyecto", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleLeft) : Estilo_Columnas.Add(Estilo)
            If Fuente = True Then
                Estilo.Agregar_Columna("Subfuente", "Fuente", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleLeft) : Estilo_Columnas.Add(Estilo)
            End If
        Else
            Estilo.Agregar_Columna(Columna, Titulo, True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleLeft) : Estilo_Columnas.Add(Estilo)
            Estilo.Agregar_Columna("Num_Proyectos", "Proyectos", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleCenter) : Estilo_Columnas.Add(Estilo)
        End If
        For Capitulo As Integer = 1 To 7
            ' Capitulo 3, for example, gives the column "c3000" with the header "3000". The format
            ' "c" shows amounts as currency and aligns them right.
            Estilo.Agregar_Columna("c" & Capitulo & "000", Capitulo & "000", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "c", DataGridViewContentAlignment.MiddleRight) : Estilo_Columnas.Add(Estilo)
        Next
        Estilo.Agregar_Columna("Programado", "Programado", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "c", DataGridViewContentAlignment.MiddleRight) : Estilo_Columnas.Add(Estilo)
        Estilo.Agregar_Columna("Autorizado", "Autorizado", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "c", DataGridViewContentAlignment.MiddleRight) : Estilo_Columnas.Add(Estilo)

        Obj_Datos._Aplicar_Estilo(Grid_Registros, Estilo_Columnas.ToArray)
        Obj_Datos = Nothing
    End Sub
#End Region

#Region "Control"
    ''' <summary>
    ''' Project control of the chosen projects, as _Control_Subdependencias does for subdependencias:
    ''' the projects with their review columns and totals, their funding sources joined into Fuente.
    ''' </summary>
    Private Sub _Control_Proyectos()
        ' The same flow as the chapter summaries, with two extra steps: every result row then gets
        ' its funding sources, and xFuentes_Lista collects their distinct names for
        ' cmdImprimir_Click.
        Dim vRs_Auxiliar As DataTable
        Dim vParametros As Procedimientos.strucParametros()
        Dim oDatos As New Procedimientos
        Dim _Msg As New frmMensajes

        _Msg.lblMensaje.Text = "Obteniendo proyectos..."
        _Msg.Show()
        Application.DoEvents()

        Grid_Registros.DataSource = Nothing
        vRs_Registros = New DataTable

        vRs_Proyectos.DefaultView.RowFilter = "OK=True"
        If vRs_Proyectos.DefaultView.Count = 0 Then
            ReDim vParametros(1)
            vParametros(0).Agregar_Parametros("@Id_Proyecto", 0)
            ' Both paths send the same @Id_Gestion from _POA_VisionEstrategica_PA_Id_Gestion. Only
            ' the project id changes.
            vParametros(1).Agregar_Parametros("@Id_Gestion", _POA_VisionEstrategica_PA_Id_Gestion)

            oDatos._Obtener_Datos(vRs_Registros, _Conexion, "_Proyectos_Control_xIdProyecto", vParametros, True, Nothing)
            If oDatos._Exito = Procedimientos.enumExito._Error Then MsgBox(oDatos._Mensaje_Error, MsgBoxStyle.Critical, Me.Text)
        Else
            vRs_Auxiliar = New DataTable
            For nProy As Integer = 0 To vRs_Proyectos.DefaultView.Count - 1
                _Msg.lblMensaje.Text = "Obteniendo proyectos..." & vbCrLf & vbCrLf & CStr(nProy + 1) & " / " & vRs_Proyectos.DefaultView.Count
                Application.DoEvents()

                vRs_Auxiliar = New DataTable
                ReDim vParametros(1)
                vParametros(0).Agregar_Parametros("@Id_Proyecto", vRs_Proyectos.DefaultView.Item(nProy).Item("Id_Proyecto"))
                vParametros(1).Agregar_Parametros("@Id_Gestion", _POA_VisionEstrategica_PA_Id_Gestion)

                oDatos._Obtener_Datos(vRs_Auxiliar, _Conexion, "_Proyectos_Control_xIdProyecto", vParametros, True, Nothing)
                If oDatos._Exito = Procedimientos.enumExito._Error Then
                    MsgBox(oDatos._Mensaje_Error, MsgBoxStyle.Critical, Me.Text)
                Else
                    vRs_Registros.Merge(vRs_Auxiliar)
                End If
            Next
            vRs_Registros.AcceptChanges()

            vRs_Auxiliar.Dispose()
            vRs_Auxiliar = Nothing
        End If

        ' The list is reset on every run, so it holds only the sources of the projects shown now.
        xFuentes_Lista = New ArrayList
        Dim vRs_SubFuentes As New DataTable

        For nR As Integer = 0 To vRs_Registros.Rows.Count - 1
            _Msg.lblMensaje.Text = "Obteniendo fuentes de financiamiento..." & vbCrLf & vbCrLf & CStr(nR + 1) & " / " & vRs_Registros.Rows.Count
            Application.DoEvents()

            vRs_SubFuentes = New DataTable
            ' One query per result row, whether or not the projects were chosen.
            oDatos._Obtener_Datos(vRs_SubFuentes, _Conexion, "_Proyectos_Subfuentes_Buscar_xIdProyecto", "@Id_Proyecto", vRs_Registros.Rows(nR).Item("Id_Proyecto"), True, Nothing)

            If oDatos._Exito = Procedimientos.enumExito._Error Then
                MsgBox(oDatos._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
            ElseIf vRs_SubFuentes.Rows.Count > 0 Then
                For nSF As Integer = 0 To vRs_SubFuentes.Rows.Count - 1
                    ' Each Num_Subfuente is appended to the cell followed by a line break. For
                    ' example, sources "01" and "03" give "01", break, "03", break; the trim below
                    ' then removes the last break.
                    vRs_Registros.Rows(nR).Item("Fuente") = vRs_Registros.Rows(nR).Item("Fuente") & vRs_SubFuentes.Rows(nSF).Item("Num_Subfuente") & vbCrLf
                    ' ArrayList.Contains compares with Equals, so a source shared by several
                    ' projects appears in the list once.
                    If xFuentes_Lista.Contains(vRs_SubFuentes.Rows(nSF).Item("Subfuente")) = False Then
                        xFuentes_Lista.Add(vRs_SubFuentes.Rows(nSF).Item("Subfuente"))
                    End If
                Next
                vRs_Registros.Rows(nR).Item("Fuente") = vRs_Registros.Rows(nR).Item("Fuente").ToString.Trim
            End If
        Next
        ' Marks the Fuente edits as unchanged before the table is bound.
        vRs_Registros.AcceptChanges()
        vRs_SubFuentes.Dispose()
        vRs_SubFuentes = Nothing
        oDatos = Nothing

        _Msg.lblMensaje.Text = "Configurando vista previa..."
        Application.DoEvents()

        Grid_Registros.DataSource = vRs_Registros

        Dim oGrid As New Data_Grid
        ' Sixteen slots, indices 0 to 15, in the order the columns are shown.
        Dim vEstilo_Aplicar(15) As Data_Grid.struc_Estilo_Columna

        vEstilo_Aplicar(0).Agregar_Columna("Num_Dependencia", "Num. Dependencia", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleCenter)
        vEstilo_Aplicar(1).Agregar_Columna("Dependencia", "Dependencia", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleLeft)
        vEstilo_Aplicar(2).Agregar_Columna("Num_Subdependencia", "Num. Subdependencia", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleCenter)
        vEstilo_Aplicar(3).Agregar_Columna("Subdependencia", "Subdependencia", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleLeft)
        vEstilo_Aplicar(4).Agregar_Columna("Num_Proyecto", "Num. Proy.", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleCenter)
        vEstilo_Aplicar(5).Agregar_Columna("Proyecto", "Proyecto", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleLeft)
        vEstilo_Aplicar(6).Agregar_Columna("Fuente", "Fuentes", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleCenter)
        vEstilo_Aplicar(7).Agregar_Columna("Estatus", "Estatus", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleCenter)
        vEstilo_Aplicar(8).Agregar_Columna("Identificacion", "Identificación", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleCenter)
        vEstilo_Aplicar(9).Agregar_Columna("Alineacion", "Alineación", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleCenter)
        vEstilo_Aplicar(10).Agregar_Columna("Justificacion", "Justificación", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleCenter)
        vEstilo_Aplicar(11).Agregar_Columna("Tecnica", "Técnica", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleCenter)
        vEstilo_Aplicar(12).Agregar_Columna("Presupuestal", "Presupuestal", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleCenter)
        vEstilo_Aplicar(13).Agregar_Columna("Codigo_Presupuestal", "Control Presup.", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleCenter)
        vEstilo_Aplicar(14).Agregar_Columna("Programado", "Programado", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "c", DataGridViewContentAlignment.MiddleRight)
        vEstilo_Aplicar(15).Agregar_Columna("Autorizado", "Autorizado", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "c", DataGridViewContentAlignment.MiddleRight)

        oGrid._Aplicar_Estilo(Grid_Registros, vEstilo_Aplicar)
        vEstilo_Aplicar = Nothing
        oGrid = Nothing

        _Msg.Close()
        _Msg.Dispose()
        _Msg = Nothing

        lblRegistros.Text = vRs_Registros.Rows.Count & " registros"
    End Sub
#End Region

#Region "Eventos"
    ''' <summary>
    ''' The detail boxes change only the project grouping (_Consultar_Registros reads them there), so
    ''' switching one queries again when projects are shown.
    ''' </summary>
    Private Sub chkDetalle_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCodigos.CheckedChanged, chkFuente.CheckedChanged
        ' Only the project grouping is affected by these boxes, so the dependencia and
        ' subdependencia views are not queried again.
        If rbProyecto.Checked = True Then
            _Consultar_Registros()
        End If
    End Sub

    ''' <summary>
    ''' Opens the selection of the grouping shown (its text names it) again, then queries with the
    ''' new selection, and opens the next level as the radio buttons do.
    ''' </summary>
    Private Sub cmdFiltro_Agrupar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFiltro_Agrupar.Click
        Dim Formulario As frmPresupuestos_Resumen_Agrupar
        Dim Tipo As frmPresupuestos_Resumen_Agrupar.enumTipo

        If rbDependencia.Checked = True Then
            Tipo = frmPresupuestos_Resumen_Agrupar.enumTipo.Dependencia
        ElseIf rbSubdependencia.Checked = True Then
            Tipo = frmPresupuestos_Resumen_Agrupar.enumTipo.Subdependencia
        Else
            Tipo = frmPresupuestos_Resumen_Agrupar.enumTipo.Proyecto
        End If

        ' The old rows are cleared before the dialog opens, so the grid does not keep showing the
        ' previous selection.
        If vRs_Registros.Rows.Count > 0 Then
            vRs_Registros.Rows.Clear()
        End If

        Formulario = New frmPresupuestos_Resumen_Agrupar
        ' The dialog works on the same three tables. The queries that follow filter them by
        ' OK=True, so the new selection reaches the queries through those tables.
        Formulario._Configurar(vRs_Dependencias, vRs_Subdependencias, vRs_Proyectos, Tipo)
        Formulario.ShowDialog()
        Formulario.Close()
        Formulario.Dispose()
        Formulario = Nothing

        _Consultar_Registros()

        If Tipo = frmPresupuestos_Resumen_Agrupar.enumTipo.Dependencia Then
            ' The count is the view's count, which under the OK=True filter left by the queries is
            ' the number of chosen items. The next level is enabled only when at least one was
            ' chosen.
            rbSubdependencia.Enabled = (vRs_Dependencias.DefaultView.Count > 0)
        ElseIf Tipo = frmPresupuestos_Resumen_Agrupar.enumTipo.Subdependencia Then
            rbProyecto.Enabled = (vRs_Subdependencias.DefaultView.Count > 0)
        End If
    End Sub

    ''' <summary>
    ''' Exports the summary as shown (its visible columns and headers) to Excel, as the search screen
    ''' exports its grid.
    ''' </summary>
    Private Sub cmdExportar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExportar.Click
        ' Nothing is exported when the grid has no rows.
        If Grid_Registros.Rows.Count > 0 Then
            Dim Obj_Datos As New Data_Grid
            Obj_Datos._Exportar_A_Excel(Grid_Registros, Me.Text, Me)
            Obj_Datos = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Prints the summary shown: its rows go to the report, with the grouping as subtitle and, in
    ''' project control, the funding sources gathered in xFuentes_Lista. The user picks screen or
    ''' printer.
    ''' </summary>
    Private Sub cmdImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImprimir.Click
        If Grid_Registros.Rows.Count > 0 Then
            Dim Parametros(1) As Procedimientos.strucParametros
            Dim Agrupacion As String = "Institución"

            ' With no grouping option checked, the subtitle stays "Institución". Otherwise it is
            ' the text of the grouping button.
            If rbDependencia.Checked = True Or rbSubdependencia.Checked = True Or rbProyecto.Checked = True Then
                Agrupacion = cmdFiltro_Agrupar.Text
            End If
            Parametros(0).Agregar_Parametros("Subtitulo_01", Agrupacion)
            ' xFuentes_Lista is set only by _Control_Proyectos, so it is Nothing until that runs
            ' and is then sent as "". For example, sources A and B are sent as A, a line break,
            ' then B.
            Parametros(1).Agregar_Parametros("Fuentes", If(IsNothing(xFuentes_Lista), "", String.Join(vbNewLine, xFuentes_Lista.ToArray)))

            Dim Obj_Reporte As New Data_Table
            ' The report is built from vRs_Registros, not from the grid. Rows that are in the
            ' table but hidden in the grid are therefore printed too.
            Obj_Reporte._Imprimir_A_CrystalReports(vRs_Registros, New rptPresupuestos_Resumen, Me.Text, Data_Table.enumImprimir.Preguntar, Parametros)
            Obj_Reporte = Nothing
        End If
    End Sub
#End Region

End Class
