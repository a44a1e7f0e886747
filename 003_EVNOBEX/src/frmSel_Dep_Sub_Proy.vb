''' <summary>
''' Lets the user narrow down from a dependency to a sub-dependency to a project, then prints one of
''' six project reports for the chosen project. The constructor fills the dependency list. Choosing
''' a dependency reloads the sub-dependency list. Choosing a sub-dependency refills the shared
''' vRs_Proyectos table, which is bound to the grid and filtered by the search box through its
''' DefaultView. The Friend field _Reporte decides which builder cmdImprimir_Click runs. Each
''' builder reads Id_Proyecto from the grid's current row, queries the database through
''' Procedimientos and hands tables, report parameters and subreports to
''' mdlFunciones.__Generar_Reporte, showing any failed query's error in a message box.
''' </summary>
Public Class frmSel_Dep_Sub_Proy

    ''' <summary>
    ''' Chooses the report that cmdImprimir_Click builds. Its default value 0 matches none of the
    ''' enum members, so until it is set to 1 to 6, pressing print does nothing.
    ''' </summary>
    Friend _Reporte As enumReporte

    ''' <summary>
    ''' Members after the first are numbered implicitly in order, so bPlanteamiento is 2 and
    ''' fMemoria_Calculo is 6; the letter prefixes keep them sorted in that same order.
    ''' </summary>
    Public Enum enumReporte
        aProyecto_Completo = 1
        bPlanteamiento
        cDesglose_Programatico
        dResumen_Codigos
        eResumen_Partidas
        fMemoria_Calculo
    End Enum

    ''' <summary>
    ''' Shared by the sub-dependency handler that fills it, the grid that shows it, the search box
    ''' that filters its DefaultView and both list handlers that empty it. Its rows are cleared
    ''' rather than replacing the table, so the grid binding and any RowFilter stay attached to the
    ''' same object.
    ''' </summary>
    Dim vRs_Proyectos As New DataTable

    ''' <summary>
    ''' Fills lstDependencias once when the form is created; lstSubdependencias and the project grid
    ''' stay empty until the user picks a dependency.
    ''' </summary>
    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        Dim vRs As New DataTable
        Dim Consulta_sql As New NorveLor.Procedimientos

        ' Id_Sucursal is compared as the string "0". That value loads the whole dependency
        ' catalogue; any other value loads only the dependency whose id equals the user's
        ' Id_Sucursal.
        If _Usuario.Id_Sucursal = "0" Then
            Consulta_sql._Obtener_Datos(vRs, _Conexion, "_Cat_Dependencias")
        Else
            Consulta_sql._Obtener_Datos(vRs, _Conexion, "_Cat_Dependencias_Buscar", "@Id_Dependencia", _Usuario.Id_Sucursal)
        End If

        ' On a failed query the list is left empty and only the message is shown; the table is
        ' still disposed below.
        If Consulta_sql._Exito = Procedimientos.enumExito._Error Then
            MsgBox(Consulta_sql._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
        Else

            For I As Integer = 0 To vRs.Rows.Count - 1

                ' Display text joins number and name with a hyphen, e.g. Num_Dependencia 12 and
                ' Dependencia "X" show as "12-X".
                Me.lstDependencias.Items.Add(vRs.Rows(I).Item("Num_Dependencia") & "-" & vRs.Rows(I).Item("Dependencia"))
                ' _Valores is filled in step with Items, so entry i of _Valores holds the
                ' Id_Dependencia of the item shown at index i; the two must always be added and
                ' cleared together.
                Me.lstDependencias._Valores.Add(vRs.Rows(I).Item("Id_Dependencia"))

            Next

        End If

        vRs.Dispose()
        vRs = Nothing

        Consulta_sql = Nothing

    End Sub

    ''' <summary>
    ''' Resets everything below the dependency level before loading, so a grid or sub-dependency
    ''' list from the previous dependency never stays on screen next to the new choice.
    ''' </summary>
    Private Sub lstDependencias_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lstDependencias.SelectedIndexChanged

        ' Empties the project table in place, which also empties the grid bound to it.
        If vRs_Proyectos.Rows.Count > 0 Then

            vRs_Proyectos.Rows.Clear()

        End If

        ' Items and _Valores are cleared together to keep their indexes paired.
        Me.lstSubdependencias.Items.Clear()
        Me.lstSubdependencias._Valores.Clear()

        ' SelectedIndex is -1 when nothing is selected, in which case the sub-dependency list is
        ' simply left empty.
        If Me.lstDependencias.SelectedIndex > -1 Then

            Dim vRs As New DataTable
            Dim Consulta_sql As New NorveLor.Procedimientos

            ' A _Valor of 0 loads the full sub-dependency catalogue instead of the ones under one
            ' dependency.
            If Me.lstDependencias._Valor = 0 Then
                Consulta_sql._Obtener_Datos(vRs, _Conexion, "_Cat_Subdependencias")
            Else
                Consulta_sql._Obtener_Datos(vRs, _Conexion, "_Cat_Subdependencias_Buscar_xIdDependencia", "@Id_Dependencia", Me.lstDependencias._Valor)
            End If

            If Consulta_sql._Exito = Procedimientos.enumExito._Error Then
                MsgBox(Consulta_sql._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
            Else

                For I As Integer = 0 To vRs.Rows.Count - 1

                    Me.lstSubdependencias.Items.Add(vRs.Rows(I).Item("Num_Subdependencia") & "-" & vRs.Rows(I).Item("Subdependencia"))
                    Me.lstSubdependencias._Valores.Add(vRs.Rows(I).Item("Id_Subdependencia"))

                Next

            End If

            vRs.Dispose()
            vRs = Nothing

            Consulta_sql = Nothing

        End If

    End Sub

    ''' <summary>
    ''' Despite its name, this handles lstSubdependencias. It refills vRs_Proyectos with one of
    ''' three queries, binds it to the grid and styles the two visible columns.
    ''' </summary>
    Private Sub lstProgramas_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lstSubdependencias.SelectedIndexChanged

        ' Clears old project rows first, so a failed query below leaves the grid empty instead of
        ' showing the previous sub-dependency's projects.
        If vRs_Proyectos.Rows.Count > 0 Then

            vRs_Proyectos.Rows.Clear()

        End If

        If (Me.lstSubdependencias.SelectedIndex > -1) Then

            Dim Consulta_sql As New NorveLor.Procedimientos

            ' A _Valor of 0 is tested before the user type, so every user, including a
            ' RESPONSABLE, gets the full project list for the cycle in that case.
            If Me.lstSubdependencias._Valor = 0 Then

                ' VB array bounds are inclusive, so (1) gives the two slots @Ciclo and
                ' @Id_Gestion.
                Dim _Tabla_Parametros(1) As NorveLor.Procedimientos.strucParametros

                ' The cycle is taken from the Tag of the main window's tsCiclo item.
                _Tabla_Parametros(0).Agregar_Parametros("@Ciclo", mdiPrincipal.tsCiclo.Tag)
                _Tabla_Parametros(1).Agregar_Parametros("@Id_Gestion", _POA_VisionEstrategica_PA_Id_Gestion)

                Consulta_sql._Obtener_Datos(vRs_Proyectos, _Conexion, "_Proyectos_Lista", _Tabla_Parametros)

            ElseIf _Usuario.Tipo_Usuario = "RESPONSABLE" Then

                ' For a RESPONSABLE user the query also receives the user's Id_Usuario as
                ' @Modifico, in a four-slot array indexed 0 to 3.
                Dim _Tabla_Parametros(3) As NorveLor.Procedimientos.strucParametros

                _Tabla_Parametros(0).Agregar_Parametros("@Ciclo", mdiPrincipal.tsCiclo.Tag)
                _Tabla_Parametros(1).Agregar_Parametros("@Id_Subdependencia", Me.lstSubdependencias._Valor)
                _Tabla_Parametros(2).Agregar_Parametros("@Modifico", _Usuario.Id_Usuario)
                _Tabla_Parametros(3).Agregar_Parametros("@Id_Gestion", _POA_VisionEstrategica_PA_Id_Gestion)

                Consulta_sql._Obtener_Datos(vRs_Proyectos, _Conexion, "_Proyectos_Lista_xIdSubdependencia_xModifico", _Tabla_Parametros)

                _Tabla_Parametros = Nothing

            Else
                ' Any other user type gets the projects of the chosen sub-dependency for the cycle
                ' and gestion, without the @Modifico parameter.
                Dim _Tabla_Parametros(2) As NorveLor.Procedimientos.strucParametros

                _Tabla_Parametros(0).Agregar_Parametros("@Ciclo", mdiPrincipal.tsCiclo.Tag)
                _Tabla_Parametros(1).Agregar_Parametros("@Id_Subdependencia", Me.lstSubdependencias._Valor)
                _Tabla_Parametros(2).Agregar_Parametros("@Id_Gestion", _POA_VisionEstrategica_PA_Id_Gestion)

                Consulta_sql._Obtener_Datos(vRs_Proyectos, _Conexion, "_Proyectos_Lista_xIdSubdependencia", _Tabla_Parametros)

                _Tabla_Parametros = Nothing
            End If

            ' Leaves before binding or styling, so a failed query keeps the grid as the earlier
            ' Clear left it.
            If Consulta_sql._Exito = Procedimientos.enumExito._Error Then

                MsgBox(Consulta_sql._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
                Exit Sub
            End If

            ' Binding again to the same table is harmless. Every builder later reads the
            ' Id_Proyecto cell of the current row, so each project query must return an
            ' Id_Proyecto column.
            Me.GridProyectos.DataSource = vRs_Proyectos

            Dim _Grid As New NorveLor.Data_Grid
            ' Two style entries: Num_Proyecto sizes to its cell contents and Proyecto fills the
            ' remaining width, aligned middle-left.
            Dim _Estilo_Columnas(1) As NorveLor.Data_Grid.struc_Estilo_Columna

            _Estilo_Columnas(0).Agregar_Columna("Num_Proyecto", "Num. Proyecto", True, DataGridViewAutoSizeColumnMode.AllCells)
            _Estilo_Columnas(1).Agregar_Columna("Proyecto", "Proyecto", True, DataGridViewAutoSizeColumnMode.Fill, , , DataGridViewContentAlignment.MiddleLeft)

            _Grid._Aplicar_Estilo(Me.GridProyectos, _Estilo_Columnas)

            _Estilo_Columnas = Nothing
            _Grid = Nothing

            Consulta_sql = Nothing

        End If

    End Sub

    Private Sub txtSubprograma_TextChanged(sender As Object, e As EventArgs) Handles txtProyectos.TextChanged

        ' A grid bound to a DataTable shows that table's DefaultView, so setting RowFilter here
        ' filters the grid directly without rebinding.
        Dim view As DataView = vRs_Proyectos.DefaultView
        Dim _Buscar As String = System.Text.RegularExpressions.Regex.Replace(Me.txtProyectos.Text.Trim, "[\[\]\*%]", "[$0]").Replace("'", "''")
        ' Bracketing wildcards and brackets makes them match literally, e.g. 50% becomes 50[%], and
        ' doubling the single quote keeps the typed text inside the filter's string literal. An
        ' empty box gives LIKE '%%' on both columns, which leaves the list unfiltered. The filter
        ' stays on the table's DefaultView, so it still applies after the table is refilled for
        ' another sub-department.
        view.RowFilter = "Num_Proyecto LIKE '%" & _Buscar & "%'  OR Proyecto LIKE '%" & _Buscar & "%'"

    End Sub

    ''' <summary>
    ''' Has no Case Else, so a _Reporte value outside 1 to 6 leaves the click without effect.
    ''' </summary>
    Private Sub cmdImprimir_Click(sender As Object, e As EventArgs) Handles cmdImprimir.Click

        Select Case _Reporte

            Case enumReporte.aProyecto_Completo

                _Proyecto_Completo()

            Case enumReporte.bPlanteamiento

                _Planteamiento_Proyecto()

            Case enumReporte.cDesglose_Programatico

                _Desgloce_Programatico()

            Case enumReporte.dResumen_Codigos

                _Resumen_Codigos()

            Case enumReporte.eResumen_Partidas

                _Resumen_Partidas()

            Case enumReporte.fMemoria_Calculo

                _Memorias_Calculo()

        End Select

    End Sub

    Private Sub _Proyecto_Completo()

        ' CurrentRow is Nothing when the grid has no rows or no current cell, e.g. before any
        ' sub-dependency has been chosen.
        If IsNothing(Me.GridProyectos.CurrentRow) Then

            MsgBox("Seleccione el proyecto a consultar", MsgBoxStyle.Information, Me.Text)

            Exit Sub
        End If

        Dim Consulta_sql As New NorveLor.Procedimientos
        Dim vParametros(0) As NorveLor.Procedimientos.strucParametros

        ' Reads the id from a grid cell named Id_Proyecto, so that column must exist in
        ' vRs_Proyectos even if it isn't one of the two styled columns.
        vParametros(0).Agregar_Parametros("@Id_Proyecto", Me.GridProyectos.CurrentRow.Cells("Id_Proyecto").Value)

        Dim vRs_Subfuentes As New DataTable

        Consulta_sql._Obtener_Datos(vRs_Subfuentes, _Conexion, "_Proyectos_Subfuentes_Buscar_xIdProyecto", vParametros)

        If Consulta_sql._Exito = Procedimientos.enumExito._Error Then

            MsgBox(Consulta_sql._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)

            Exit Sub
        End If

        ' Builds one text block of sub-source names, each followed by CRLF, e.g. rows A and B give
        ' "A" CRLF "B" CRLF. With no rows it stays the empty string.
        Dim _Subfuentes As String = ""
        Dim i As Integer

        For i = 0 To vRs_Subfuentes.Rows.Count - 1

            _Subfuentes = _Subfuentes & vRs_Subfuentes.Rows(i).Item("Subfuente") & vbCrLf

        Next

        ' Obtenemos los PAs que impactan al proyecto
        Dim vRs_PA_Impacto As New DataTable

        ' Each lookup below is checked at once, and the first failure ends the method before any
        ' report is printed.
        Consulta_sql._Obtener_Datos(vRs_PA_Impacto, _Conexion, "_Proyectos_PA_2010_Buscar_xIdProyecto", vParametros)

        If Consulta_sql._Exito = Procedimientos.enumExito._Error Then

            MsgBox(Consulta_sql._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)

            Exit Sub
        End If

        ' Obtenemos los PDI_2018_Objetivos que impactan al proyecto
        Dim vRs_PDI_2018_Obj_Impacto As New DataTable

        Consulta_sql._Obtener_Datos(vRs_PDI_2018_Obj_Impacto, _Conexion, "_Proyectos_PDI_2018_Objetivos_Buscar_xIdProyecto", vParametros)

        If Consulta_sql._Exito = Procedimientos.enumExito._Error Then

            MsgBox(Consulta_sql._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)

            Exit Sub
        End If

        ' Obtenemos los PDI_2018_Politicas que impactan al proyecto
        Dim vRs_PDI_2018_Pol_Impacto As New DataTable

        Consulta_sql._Obtener_Datos(vRs_PDI_2018_Pol_Impacto, _Conexion, "_Proyectos_PDI_2018_Politicas_Buscar_xIdProyecto", vParametros)

        If Consulta_sql._Exito = Procedimientos.enumExito._Error Then

            MsgBox(Consulta_sql._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)

            Exit Sub
        End If

        Dim vRs_Beneficiarios As New DataTable

        Consulta_sql._Obtener_Datos(vRs_Beneficiarios, _Conexion, "_Proyectos_Beneficiarios_Buscar_xIdProyecto", vParametros)

        If Consulta_sql._Exito = Procedimientos.enumExito._Error Then

            MsgBox(Consulta_sql._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)

            Exit Sub
        End If

        Dim vRs_Regiones_Impacto As New DataTable

        Consulta_sql._Obtener_Datos(vRs_Regiones_Impacto, _Conexion, "_Proyectos_Regiones_Buscar_xIdProyecto", vParametros)

        If Consulta_sql._Exito = Procedimientos.enumExito._Error Then

            MsgBox(Consulta_sql._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)

            Exit Sub
        End If

        Dim vRs As New DataTable

        Consulta_sql._Obtener_Datos(vRs, _Conexion, "_Proyectos_Buscar", vParametros)

        If Consulta_sql._Exito = Procedimientos.enumExito._Error Then

            MsgBox(Consulta_sql._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)

            Exit Sub
        End If

        ' Listado de PA al que impacta el proyecto
        Dim _Tabla_SubReportes(4) As NorveLor.Data_Table.struc_SubReportes
        ' The subreport table pairs each data table with a .rpt file name; the five slots are
        ' filled in order 0 to 4.
        _Tabla_SubReportes(0).Agregar_Parametros(vRs_PA_Impacto, "rptProyectos_conPA2010.rpt")

        ' Listado de PDI_2018_Objetivos al que impacta el proyecto
        _Tabla_SubReportes(1).Agregar_Parametros(vRs_PDI_2018_Obj_Impacto, "rptProyectos_conPDI2018_Objetivos.rpt")

        ' Listado de PDI_2018_Politicas al que impacta el proyecto
        _Tabla_SubReportes(2).Agregar_Parametros(vRs_PDI_2018_Pol_Impacto, "rptProyectos_conPDI2018_Politicas.rpt")

        ' Listado de beneficiarios del proyecto
        _Tabla_SubReportes(3).Agregar_Parametros(vRs_Beneficiarios, "rptProyectos_conBeneficiarios.rpt")

        ' Listado de Regiones al que impacta el proyecto
        _Tabla_SubReportes(4).Agregar_Parametros(vRs_Regiones_Impacto, "rptProyectos_conRegiones.rpt")

        Dim vRs_Configuraciones As New DataTable
        ' Five report parameters: slot 0 holds the joined sub-source text and slots 1 to 4 take
        ' the four VAL_ configuration values. A slot whose key is missing from Configuraciones is
        ' left unfilled.
        Dim _Tabla_Parametros(4) As NorveLor.Procedimientos.strucParametros

        _Tabla_Parametros(0).Agregar_Parametros("Subfuentes", _Subfuentes)

        ' Passes literal SQL text with no parameter array instead of a stored-procedure name. It
        ' loads every Configuraciones row whose Configurar starts with VAL_.
        Consulta_sql._Obtener_Datos(vRs_Configuraciones, _Conexion, "SELECT * FROM Configuraciones WHERE Configurar LIKE 'VAL_%'", Nothing, False)

        ' Declared without a type, so it is Object and the comparisons below are late-bound.
        Dim _Configurar

        ' A failure here only shows the message; printing still goes ahead with slots 1 to 4 left
        ' unfilled.
        If Consulta_sql._Exito = Procedimientos.enumExito._Error Then
            MsgBox(Consulta_sql._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
        Else

            For i = 0 To vRs_Configuraciones.Rows.Count - 1
                _Configurar = vRs_Configuraciones.Rows(i).Item("Configurar")

                ' Each known key maps to a fixed slot and parameter name; other VAL_ keys are
                ' skipped.
                If _Configurar = "VAL_TECNICA_PUESTO" Then
                    _Tabla_Parametros(1).Agregar_Parametros("Val_Tecnica_Puesto", vRs_Configuraciones.Rows(i).Item("Valor"))
                ElseIf _Configurar = "VAL_TECNICA_NOMBRE" Then
                    _Tabla_Parametros(2).Agregar_Parametros("Val_Tecnica_Nombre", vRs_Configuraciones.Rows(i).Item("Valor"))
                ElseIf _Configurar = "VAL_PRESUP_PUESTO" Then
                    _Tabla_Parametros(3).Agregar_Parametros("Val_Presupuestal_Puesto", vRs_Configuraciones.Rows(i).Item("Valor"))
                ElseIf _Configurar = "VAL_PRESUP_NOMBRE" Then
                    _Tabla_Parametros(4).Agregar_Parametros("Val_Presupuestal_Nombre", vRs_Configuraciones.Rows(i).Item("Valor"))
                End If

            Next

        End If

        Dim _Generar_Busqueda As New mdlFunciones.strucGenerar_Busqueda

        ' A Corresponsable that is blank after Trim, e.g. "  ", selects the rptProyecto_sinCo
        ' layout. Any other value, or an empty result, uses rptProyecto. The title here is fixed
        ' text rather than lblReporte.
        If vRs.Rows.Count > 0 AndAlso vRs.Rows(0).Item("Corresponsable").ToString.Trim = "" Then
            ' Mandamos imprimir: PLANTEAMIENTO
            mdlFunciones.__Generar_Reporte(New rptProyecto_sinCo(), vRs, "Planteamiento del proyecto", " ",
                                           Nothing, _Generar_Busqueda, _Tabla_Parametros, , , _Tabla_SubReportes)
        Else
            ' Mandamos imprimir: PLANTEAMIENTO
            mdlFunciones.__Generar_Reporte(New rptProyecto(), vRs, "Planteamiento del proyecto", " ",
                                           Nothing, _Generar_Busqueda, _Tabla_Parametros, , , _Tabla_SubReportes)
        End If

        _Tabla_Parametros = Nothing


        ' The second report's data is fetched only after the first report has already been
        ' generated, so a failure from here on leaves the first report produced and the second one
        ' not.
        Dim vRs_Partidas As New DataTable

        Consulta_sql._Obtener_Datos(vRs_Partidas, _Conexion, "_Proyectos_conPartidas", vParametros)

        If Consulta_sql._Exito = Procedimientos.enumExito._Error Then

            MsgBox(Consulta_sql._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)

            Exit Sub
        End If

        Dim vRs_Subfuentes_Sum As New DataTable

        Consulta_sql._Obtener_Datos(vRs_Subfuentes_Sum, _Conexion, "_Proyectos_Subfuentes_Sumas_xIdProyecto", vParametros)

        If Consulta_sql._Exito = Procedimientos.enumExito._Error Then
            MsgBox(Consulta_sql._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
            Exit Sub
        End If


        ' Guards the reads of vRs.Rows(0) below; an empty result ends the method with a message
        ' naming the grid's project.
        If vRs.Rows.Count = 0 Then
            MsgBox("Error al obtener el proyecto: " & Me.GridProyectos.CurrentRow.Cells("Proyecto").Value)
            Exit Sub
        End If

        ' ReDim without Preserve discards the earlier five-slot array and gives eleven empty
        ' slots, 0 to 10.
        ReDim _Tabla_Parametros(10)
        _Tabla_Parametros(0).Agregar_Parametros("Total", vRs.Rows(0).Item("Costo"))
        ' Compute with an empty filter sums Sum_Costo over all rows and returns DBNull when there
        ' are none; Programado is passed through as it comes.
        _Tabla_Parametros(1).Agregar_Parametros("Programado", vRs_Subfuentes_Sum.Compute("SUM(Sum_Costo)", ""))
        ' Outstanding amount is Val(Costo) minus the summed Sum_Costo, with DBNull turned into 0.
        ' E.g. Costo 1000 with sums 300 and 200 gives 500; with no sub-source rows it gives 1000 -
        ' 0 = 1000.
        _Tabla_Parametros(2).Agregar_Parametros("Por_Programar", Val(vRs.Rows(0).Item("Costo")) - _Sin_Nulo(vRs_Subfuentes_Sum.Compute("SUM(Sum_Costo)", "")))
        _Tabla_Parametros(3).Agregar_Parametros("Administrativo", vRs.Rows(0).Item("Administrador"))
        _Tabla_Parametros(4).Agregar_Parametros("Administrativo_Cargo", vRs.Rows(0).Item("Administrador_Cargo"))
        _Tabla_Parametros(5).Agregar_Parametros("Titular", vRs.Rows(0).Item("Titular"))
        _Tabla_Parametros(6).Agregar_Parametros("Titular_Cargo", vRs.Rows(0).Item("Titular_Cargo"))

        ' Reuses the configuration rows loaded for the first report, moving the same four values
        ' into slots 7 to 10.
        For i = 0 To vRs_Configuraciones.Rows.Count - 1
            _Configurar = vRs_Configuraciones.Rows(i).Item("Configurar")

            If _Configurar = "VAL_TECNICA_PUESTO" Then
                _Tabla_Parametros(7).Agregar_Parametros("Val_Tecnica_Puesto", vRs_Configuraciones.Rows(i).Item("Valor"))
            ElseIf _Configurar = "VAL_TECNICA_NOMBRE" Then
                _Tabla_Parametros(8).Agregar_Parametros("Val_Tecnica_Nombre", vRs_Configuraciones.Rows(i).Item("Valor"))
            ElseIf _Configurar = "VAL_PRESUP_PUESTO" Then
                _Tabla_Parametros(9).Agregar_Parametros("Val_Presupuestal_Puesto", vRs_Configuraciones.Rows(i).Item("Valor"))
            ElseIf _Configurar = "VAL_PRESUP_NOMBRE" Then
                _Tabla_Parametros(10).Agregar_Parametros("Val_Presupuestal_Nombre", vRs_Configuraciones.Rows(i).Item("Valor"))
            End If

        Next

        ' Replaces the five-entry subreport array with a one-entry array holding only the
        ' sub-source summary.
        _Tabla_SubReportes = New NorveLor.Data_Table.struc_SubReportes(0) {}
        _Tabla_SubReportes(0).Agregar_Parametros(vRs_Subfuentes_Sum, "rptProyectos_conSubfuentes.rpt")

        ' Mandamos imprimir: PARTIDAS
        mdlFunciones.__Generar_Reporte(New rptProyectos_conPartidas(), vRs_Partidas, "Desglose programático-presupuestal", " ",
                                        Nothing, _Generar_Busqueda, _Tabla_Parametros, , , _Tabla_SubReportes)

        _Tabla_Parametros = Nothing
        _Tabla_SubReportes = Nothing

        vRs_Configuraciones.Dispose()
        vRs_Configuraciones = Nothing

        vRs_Partidas.Dispose()
        vRs_Partidas = Nothing

        vRs.Dispose()
        vRs = Nothing

        vRs_Regiones_Impacto.Dispose()
        vRs_Regiones_Impacto = Nothing

        vRs_Beneficiarios.Dispose()
        vRs_Beneficiarios = Nothing

        vRs_PDI_2018_Pol_Impacto.Dispose()
        vRs_PDI_2018_Pol_Impacto = Nothing

        vRs_PDI_2018_Obj_Impacto.Dispose()
        vRs_PDI_2018_Obj_Impacto = Nothing

        vRs_PA_Impacto.Dispose()
        vRs_PA_Impacto = Nothing

        vRs_Subfuentes.Dispose()
        vRs_Subfuentes = Nothing

        Consulta_sql = Nothing

        vParametros = Nothing

    End Sub

    ''' <summary>
    ''' Same steps as the first half of _Proyecto_Completo, but the title comes from lblReporte and
    ''' only the statement report is printed.
    ''' </summary>
    Private Sub _Planteamiento_Proyecto()

        If IsNothing(Me.GridProyectos.CurrentRow) Then

            MsgBox("Seleccione el proyecto a consultar", MsgBoxStyle.Information, Me.Text)

            Exit Sub
        End If

        Dim Consulta_sql As New NorveLor.Procedimientos
        Dim vParametros(0) As NorveLor.Procedimientos.strucParametros

        vParametros(0).Agregar_Parametros("@Id_Proyecto", Me.GridProyectos.CurrentRow.Cells("Id_Proyecto").Value)

        Dim vRs_Subfuentes As New DataTable

        Consulta_sql._Obtener_Datos(vRs_Subfuentes, _Conexion, "_Proyectos_Subfuentes_Buscar_xIdProyecto", vParametros)

        If Consulta_sql._Exito = Procedimientos.enumExito._Error Then

            MsgBox(Consulta_sql._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)

            Exit Sub
        End If

        Dim _Subfuentes As String = ""
        Dim i As Integer

        For i = 0 To vRs_Subfuentes.Rows.Count - 1

            _Subfuentes = _Subfuentes & vRs_Subfuentes.Rows(i).Item("Subfuente") & vbCrLf

        Next

        ' Obtenemos los PAs que impactan al proyecto
        Dim vRs_PA_Impacto As New DataTable

        Consulta_sql._Obtener_Datos(vRs_PA_Impacto, _Conexion, "_Proyectos_PA_2010_Buscar_xIdProyecto", vParametros)

        If Consulta_sql._Exito = Procedimientos.enumExito._Error Then

            MsgBox(Consulta_sql._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)

            Exit Sub
        End If

        ' Obtenemos los PDI_2018_Objetivos que impactan al proyecto
        Dim vRs_PDI_2018_Obj_Impacto As New DataTable

        Consulta_sql._Obtener_Datos(vRs_PDI_2018_Obj_Impacto, _Conexion, "_Proyectos_PDI_2018_Objetivos_Buscar_xIdProyecto", vParametros)

        If Consulta_sql._Exito = Procedimientos.enumExito._Error Then

            MsgBox(Consulta_sql._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)

            Exit Sub
        End If

        ' Obtenemos los PDI_2018_Politicas que impactan al proyecto
        Dim vRs_PDI_2018_Pol_Impacto As New DataTable

        Consulta_sql._Obtener_Datos(vRs_PDI_2018_Pol_Impacto, _Conexion, "_Proyectos_PDI_2018_Politicas_Buscar_xIdProyecto", vParametros)

        If Consulta_sql._Exito = Procedimientos.enumExito._Error Then

            MsgBox(Consulta_sql._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)

            Exit Sub
        End If

        Dim vRs_Beneficiarios As New DataTable

        Consulta_sql._Obtener_Datos(vRs_Beneficiarios, _Conexion, "_Proyectos_Beneficiarios_Buscar_xIdProyecto", vParametros)

        If Consulta_sql._Exito = Procedimientos.enumExito._Error Then

            MsgBox(Consulta_sql._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)

            Exit Sub
        End If

        Dim vRs_Regiones_Impacto As New DataTable

        Consulta_sql._Obtener_Datos(vRs_Regiones_Impacto, _Conexion, "_Proyectos_Regiones_Buscar_xIdProyecto", vParametros)

        If Consulta_sql._Exito = Procedimientos.enumExito._Error Then

            MsgBox(Consulta_sql._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)

            Exit Sub
        End If

        Dim vRs As New DataTable

        Consulta_sql._Obtener_Datos(vRs, _Conexion, "_Proyectos_Buscar", vParametros)

        If Consulta_sql._Exito = Procedimientos.enumExito._Error Then

            MsgBox(Consulta_sql._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)

            Exit Sub
        End If

        ' Listado de PA al que impacta el proyecto
        Dim _Tabla_SubReportes(4) As NorveLor.Data_Table.struc_SubReportes
        _Tabla_SubReportes(0).Agregar_Parametros(vRs_PA_Impacto, "rptProyectos_conPA2010.rpt")

        ' Listado de PDI_2018_Objetivos al que impacta el proyecto
        _Tabla_SubReportes(1).Agregar_Parametros(vRs_PDI_2018_Obj_Impacto, "rptProyectos_conPDI2018_Objetivos.rpt")

        ' Listado de PDI_2018_Politicas al que impacta el proyecto
        _Tabla_SubReportes(2).Agregar_Parametros(vRs_PDI_2018_Pol_Impacto, "rptProyectos_conPDI2018_Politicas.rpt")

        ' Listado de beneficiarios del proyecto
        _Tabla_SubReportes(3).Agregar_Parametros(vRs_Beneficiarios, "rptProyectos_conBeneficiarios.rpt")

        ' Listado de Regiones al que impacta el proyecto
        _Tabla_SubReportes(4).Agregar_Parametros(vRs_Regiones_Impacto, "rptProyectos_conRegiones.rpt")

        Dim vRs_Configuraciones As New DataTable
        Dim _Tabla_Parametros(4) As NorveLor.Procedimientos.strucParametros

        _Tabla_Parametros(0).Agregar_Parametros("Subfuentes", _Subfuentes)

        ' A failure here only shows the message and still prints, with slots 1 to 4 unfilled.
        Consulta_sql._Obtener_Datos(vRs_Configuraciones, _Conexion, "SELECT * FROM Configuraciones WHERE Configurar LIKE 'VAL_%'", Nothing, False)

        If Consulta_sql._Exito = Procedimientos.enumExito._Error Then
            MsgBox(Consulta_sql._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
        Else

            Dim _Configurar

            For i = 0 To vRs_Configuraciones.Rows.Count - 1
                _Configurar = vRs_Configuraciones.Rows(i).Item("Configurar")

                If _Configurar = "VAL_TECNICA_PUESTO" Then
                    _Tabla_Parametros(1).Agregar_Parametros("Val_Tecnica_Puesto", vRs_Configuraciones.Rows(i).Item("Valor"))
                ElseIf _Configurar = "VAL_TECNICA_NOMBRE" Then
                    _Tabla_Parametros(2).Agregar_Parametros("Val_Tecnica_Nombre", vRs_Configuraciones.Rows(i).Item("Valor"))
                ElseIf _Configurar = "VAL_PRESUP_PUESTO" Then
                    _Tabla_Parametros(3).Agregar_Parametros("Val_Presupuestal_Puesto", vRs_Configuraciones.Rows(i).Item("Valor"))
                ElseIf _Configurar = "VAL_PRESUP_NOMBRE" Then
                    _Tabla_Parametros(4).Agregar_Parametros("Val_Presupuestal_Nombre", vRs_Configuraciones.Rows(i).Item("Valor"))
                End If

            Next

        End If

        vRs_Configuraciones.Dispose()
        vRs_Configuraciones = Nothing

        Dim _Generar_Busqueda As New mdlFunciones.strucGenerar_Busqueda

        ' Same layout choice as in _Proyecto_Completo: a blank Corresponsable after Trim selects
        ' rptProyecto_sinCo.
        If vRs.Rows.Count > 0 AndAlso vRs.Rows(0).Item("Corresponsable").ToString.Trim = "" Then
            ' Mandamos imprimir: PLANTEAMIENTO
            mdlFunciones.__Generar_Reporte(New rptProyecto_sinCo(), vRs, Me.lblReporte.Text, " ",
                                       Nothing, _Generar_Busqueda, _Tabla_Parametros, , , _Tabla_SubReportes)

        Else
            ' Mandamos imprimir: PLANTEAMIENTO
            mdlFunciones.__Generar_Reporte(New rptProyecto(), vRs, Me.lblReporte.Text, " ",
                                       Nothing, _Generar_Busqueda, _Tabla_Parametros, , , _Tabla_SubReportes)

        End If

        _Tabla_SubReportes = Nothing
        _Tabla_Parametros = Nothing

        vRs.Dispose()
        vRs = Nothing

        vRs_Regiones_Impacto.Dispose()
        vRs_Regiones_Impacto = Nothing

        vRs_Beneficiarios.Dispose()
        vRs_Beneficiarios = Nothing

        vRs_PDI_2018_Pol_Impacto.Dispose()
        vRs_PDI_2018_Pol_Impacto = Nothing

        vRs_PDI_2018_Obj_Impacto.Dispose()
        vRs_PDI_2018_Obj_Impacto = Nothing

        vRs_PA_Impacto.Dispose()
        vRs_PA_Impacto = Nothing

        vRs_Subfuentes.Dispose()
        vRs_Subfuentes = Nothing

        Consulta_sql = Nothing

        vParametros = Nothing

    End Sub

    ''' <summary>
    ''' Prints only the programmatic-budget breakdown, with the same eleven parameters and
    ''' sub-source subreport as the second half of _Proyecto_Completo, titled from lblReporte.
    ''' </summary>
    Private Sub _Desgloce_Programatico()

        If IsNothing(Me.GridProyectos.CurrentRow) Then

            MsgBox("Seleccione el proyecto a consultar", MsgBoxStyle.Information, Me.Text)

            Exit Sub
        End If

        Dim Consulta_sql As New NorveLor.Procedimientos
        Dim vParametros(0) As NorveLor.Procedimientos.strucParametros

        vParametros(0).Agregar_Parametros("@Id_Proyecto", Me.GridProyectos.CurrentRow.Cells("Id_Proyecto").Value)

        Dim vRs_Partidas As New DataTable

        Consulta_sql._Obtener_Datos(vRs_Partidas, _Conexion, "_Proyectos_conPartidas", vParametros)

        If Consulta_sql._Exito = Procedimientos.enumExito._Error Then

            MsgBox(Consulta_sql._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)

            Exit Sub
        End If

        Dim vRs_Subfuentes_Sum As New DataTable

        Consulta_sql._Obtener_Datos(vRs_Subfuentes_Sum, _Conexion, "_Proyectos_Subfuentes_Sumas_xIdProyecto", vParametros)

        If Consulta_sql._Exito = Procedimientos.enumExito._Error Then
            MsgBox(Consulta_sql._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
            Exit Sub
        End If

        Dim vRs As New DataTable

        ' The project row supplies Costo, Administrador, Titular and their posts; the code reads
        ' Rows(0) below.
        Consulta_sql._Obtener_Datos(vRs, _Conexion, "_Proyectos_Buscar", vParametros)

        If Consulta_sql._Exito = Procedimientos.enumExito._Error Then
            MsgBox(Consulta_sql._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
            Exit Sub
        End If


        ' Slots 0 to 6 hold project figures and names and slots 7 to 10 hold the configuration
        ' values; the same layout is used in _Proyecto_Completo.
        Dim _Tabla_Parametros(10) As NorveLor.Procedimientos.strucParametros

        _Tabla_Parametros(0).Agregar_Parametros("Total", vRs.Rows(0).Item("Costo"))
        ' Sums Sum_Costo over every sub-source row; with no rows this gives DBNull, which
        ' _Sin_Nulo turns into 0 for the subtraction on the next line.
        _Tabla_Parametros(1).Agregar_Parametros("Programado", vRs_Subfuentes_Sum.Compute("SUM(Sum_Costo)", ""))
        _Tabla_Parametros(2).Agregar_Parametros("Por_Programar", Val(vRs.Rows(0).Item("Costo")) - _Sin_Nulo(vRs_Subfuentes_Sum.Compute("SUM(Sum_Costo)", "")))
        _Tabla_Parametros(3).Agregar_Parametros("Administrativo", vRs.Rows(0).Item("Administrador"))
        _Tabla_Parametros(4).Agregar_Parametros("Administrativo_Cargo", vRs.Rows(0).Item("Administrador_Cargo"))
        _Tabla_Parametros(5).Agregar_Parametros("Titular", vRs.Rows(0).Item("Titular"))
        _Tabla_Parametros(6).Agregar_Parametros("Titular_Cargo", vRs.Rows(0).Item("Titular_Cargo"))


        Dim vRs_Configuraciones As New DataTable

        Consulta_sql._Obtener_Datos(vRs_Configuraciones, _Conexion, "SELECT * FROM Configuraciones WHERE Configurar LIKE 'VAL_%'", Nothing, False)

        ' A configuration failure shows the message but still prints, with slots 7 to 10 unfilled.
        If Consulta_sql._Exito = Procedimientos.enumExito._Error Then
            MsgBox(Consulta_sql._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
        Else

            Dim _Configurar

            For i As Integer = 0 To vRs_Configuraciones.Rows.Count - 1
                _Configurar = vRs_Configuraciones.Rows(i).Item("Configurar")

                If _Configurar = "VAL_TECNICA_PUESTO" Then
                    _Tabla_Parametros(7).Agregar_Parametros("Val_Tecnica_Puesto", vRs_Configuraciones.Rows(i).Item("Valor"))
                ElseIf _Configurar = "VAL_TECNICA_NOMBRE" Then
                    _Tabla_Parametros(8).Agregar_Parametros("Val_Tecnica_Nombre", vRs_Configuraciones.Rows(i).Item("Valor"))
                ElseIf _Configurar = "VAL_PRESUP_PUESTO" Then
                    _Tabla_Parametros(9).Agregar_Parametros("Val_Presupuestal_Puesto", vRs_Configuraciones.Rows(i).Item("Valor"))
                ElseIf _Configurar = "VAL_PRESUP_NOMBRE" Then
                    _Tabla_Parametros(10).Agregar_Parametros("Val_Presupuestal_Nombre", vRs_Configuraciones.Rows(i).Item("Valor"))
                End If

            Next

        End If

        vRs_Configuraciones.Dispose()
        vRs_Configuraciones = Nothing

        ' A single subreport: the per-sub-source sums, matched to rptProyectos_conSubfuentes.rpt.
        Dim _Tabla_SubReportes(0) As NorveLor.Data_Table.struc_SubReportes

        _Tabla_SubReportes(0).Agregar_Parametros(vRs_Subfuentes_Sum, "rptProyectos_conSubfuentes.rpt")

        Dim _Generar_Busqueda As New mdlFunciones.strucGenerar_Busqueda

        ' Mandamos imprimir: PARTIDAS
        mdlFunciones.__Generar_Reporte(New rptProyectos_conPartidas(), vRs_Partidas, Me.lblReporte.Text, " ",
                                        Nothing, _Generar_Busqueda, _Tabla_Parametros, , , _Tabla_SubReportes)

        _Tabla_Parametros = Nothing
        _Tabla_SubReportes = Nothing

        vRs_Partidas.Dispose()
        vRs_Partidas = Nothing

        vRs.Dispose()
        vRs = Nothing

        vRs_Subfuentes_Sum.Dispose()
        vRs_Subfuentes_Sum = Nothing

        Consulta_sql = Nothing

        vParametros = Nothing


    End Sub

    ''' <summary>
    ''' Unlike the builders above, this one hands __Generar_Reporte a stored-procedure name and its
    ''' parameter array instead of a filled table. The four configuration values go as report
    ''' parameters.
    ''' </summary>
    Private Sub _Resumen_Codigos()

        If IsNothing(Me.GridProyectos.CurrentRow) Then

            MsgBox("Seleccione el proyecto a consultar", MsgBoxStyle.Information, Me.Text)

            Exit Sub
        End If

        Dim Consulta_sql As New NorveLor.Procedimientos
        Dim vRs_Configuraciones As New DataTable
        ' Four slots, 0 to 3, one for each VAL_ key handled in the loop below.
        Dim vParametros(3) As NorveLor.Procedimientos.strucParametros

        Consulta_sql._Obtener_Datos(vRs_Configuraciones, _Conexion, "SELECT * FROM Configuraciones WHERE Configurar LIKE 'VAL_%'", Nothing, False)

        ' A configuration failure ends the method here, unlike the earlier builders, which print
        ' anyway.
        If Consulta_sql._Exito = Procedimientos.enumExito._Error Then
            MsgBox(Consulta_sql._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
            Exit Sub
        End If

        Dim _Configurar
        For i As Integer = 0 To vRs_Configuraciones.Rows.Count - 1
            _Configurar = vRs_Configuraciones.Rows(i).Item("Configurar")

            If _Configurar = "VAL_TECNICA_PUESTO" Then
                vParametros(0).Agregar_Parametros("Val_Tecnica_Puesto", vRs_Configuraciones.Rows(i).Item("Valor"))
            ElseIf _Configurar = "VAL_TECNICA_NOMBRE" Then
                vParametros(1).Agregar_Parametros("Val_Tecnica_Nombre", vRs_Configuraciones.Rows(i).Item("Valor"))
            ElseIf _Configurar = "VAL_PRESUP_PUESTO" Then
                vParametros(2).Agregar_Parametros("Val_Presupuestal_Puesto", vRs_Configuraciones.Rows(i).Item("Valor"))
            ElseIf _Configurar = "VAL_PRESUP_NOMBRE" Then
                vParametros(3).Agregar_Parametros("Val_Presupuestal_Nombre", vRs_Configuraciones.Rows(i).Item("Valor"))
            End If

        Next

        ' The procedure parameters are kept apart from the report parameters; this array holds
        ' only @Id_Proyecto.
        Dim _Parametros(0) As NorveLor.Procedimientos.strucParametros

        _Parametros(0).Agregar_Parametros("@Id_Proyecto", Me.GridProyectos.CurrentRow.Cells("Id_Proyecto").Value)

        ' Passes the report object, the procedure _ProyectosPartidas_Codigos_xIdProyecto, the
        ' lblReporte title, the four configuration values and the @Id_Proyecto array.
        mdlFunciones.__Generar_Reporte(False, False, False,
                                       New rptProyectosPartidas_Codigos(), "", "_ProyectosPartidas_Codigos_xIdProyecto", Me.lblReporte.Text, " ",
                                       0, Nothing, vParametros, _Parametros, "")

        _Parametros = Nothing

        vRs_Configuraciones.Dispose()
        vRs_Configuraciones = Nothing

        vParametros = Nothing
        Consulta_sql = Nothing

    End Sub

    ''' <summary>
    ''' Same steps as _Resumen_Codigos, with its own report class and procedure, and "x" rather than
    ''' "" as the fifth argument to __Generar_Reporte.
    ''' </summary>
    Private Sub _Resumen_Partidas()

        If IsNothing(Me.GridProyectos.CurrentRow) Then

            MsgBox("Seleccione el proyecto a consultar", MsgBoxStyle.Information, Me.Text)

            Exit Sub
        End If

        Dim Consulta_sql As New NorveLor.Procedimientos
        Dim vRs_Configuraciones As New DataTable
        Dim vParametros(3) As NorveLor.Procedimientos.strucParametros

        Consulta_sql._Obtener_Datos(vRs_Configuraciones, _Conexion, "SELECT * FROM Configuraciones WHERE Configurar LIKE 'VAL_%'", Nothing, False)

        If Consulta_sql._Exito = Procedimientos.enumExito._Error Then
            MsgBox(Consulta_sql._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
            Exit Sub
        End If

        Dim _Configurar
        For i As Integer = 0 To vRs_Configuraciones.Rows.Count - 1
            _Configurar = vRs_Configuraciones.Rows(i).Item("Configurar")

            If _Configurar = "VAL_TECNICA_PUESTO" Then
                vParametros(0).Agregar_Parametros("Val_Tecnica_Puesto", vRs_Configuraciones.Rows(i).Item("Valor"))
            ElseIf _Configurar = "VAL_TECNICA_NOMBRE" Then
                vParametros(1).Agregar_Parametros("Val_Tecnica_Nombre", vRs_Configuraciones.Rows(i).Item("Valor"))
            ElseIf _Configurar = "VAL_PRESUP_PUESTO" Then
                vParametros(2).Agregar_Parametros("Val_Presupuestal_Puesto", vRs_Configuraciones.Rows(i).Item("Valor"))
            ElseIf _Configurar = "VAL_PRESUP_NOMBRE" Then
                vParametros(3).Agregar_Parametros("Val_Presupuestal_Nombre", vRs_Configuraciones.Rows(i).Item("Valor"))
            End If

        Next

        Dim _Parametros(0) As NorveLor.Procedimientos.strucParametros

        _Parametros(0).Agregar_Parametros("@Id_Proyecto", Me.GridProyectos.CurrentRow.Cells("Id_Proyecto").Value)

        mdlFunciones.__Generar_Reporte(False, False, False,
                                       New rptProyectosPartidas_Resumen(), "x", "_ProyectosPartidas_Resumen_xIdProyecto", Me.lblReporte.Text, " ",
                                       0, Nothing, vParametros, _Parametros, "")

        _Parametros = Nothing

        vRs_Configuraciones.Dispose()
        vRs_Configuraciones = Nothing

        vParametros = Nothing
        Consulta_sql = Nothing

    End Sub

    Private Sub _Memorias_Calculo()

        If IsNothing(Me.GridProyectos.CurrentRow) Then

            MsgBox("Seleccione el proyecto a consultar", MsgBoxStyle.Information, Me.Text)

            Exit Sub
        End If

        Dim Consulta_sql As New NorveLor.Procedimientos
        Dim _Parametros(0) As NorveLor.Procedimientos.strucParametros

        _Parametros(0).Agregar_Parametros("@Id_Proyecto", Me.GridProyectos.CurrentRow.Cells("Id_Proyecto").Value)

        mdlFunciones.__Generar_Reporte(False, False, False,
                                       New rptProyectos_Memorias_xProyecto(), "x", "_Proyectos_Memorias_Reporte_xIdProyecto", Me.lblReporte.Text, " ",
                                       0, Nothing, Nothing, _Parametros, "")

        _Parametros = Nothing

        Consulta_sql = Nothing

    End Sub

    ''' <summary>
    ''' Turns DBNull into 0 and returns any other value unchanged, e.g. the result of
    ''' Compute("SUM(...)") over an empty table, so the subtraction in the breakdown builders gets a
    ''' number.
    ''' </summary>
    Private Function _Sin_Nulo(ByVal Valor As Object) As Object
        If IsDBNull(Valor) Then Return 0
        Return Valor
    End Function
End Class
