' Produces the two printed reports for the project shown on the form and runs the project search.
' The print routine loads indicator, line-item, configuration and per-subfunding-source data
' through Procedimientos._Obtener_Datos, then calls __Generar_Reporte twice, passing the same
' send-to value both times. The first call prints the project statement from vRs_Datos, filtered
' to the current Id_Proyecto, with six subreports. The second prints the programmatic-budget
' breakdown with one subreport. The search routine describes the result-grid columns, passes them
' with vRs_Datos to __Generar_Reporte, and reloads the form through _Consultar when a key comes
' back.
Imports NorveLor
Imports NorveLor.Procedimientos
Imports NorveLor.Mensaje
Imports NorveLor.Data_Grid
Imports NorveLor.Data_Table
Imports CrystalDecisions.CrystalReports.Engine

Imports System.Data.SqlClient

Imports Microsoft.Office.Interop
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports

Partial Public Class frmProyectos
    Inherits System.Windows.Forms.Form

#Region ""

#Region ""
    ''' <summary>
    ''' _Enviar_A is passed unchanged to both __Generar_Reporte calls. Both reports read the project
    ''' key from txtId_Proyecto.Text, so a project must be loaded first.
    ''' </summary>
    Private Sub _Imprimir_VistaPreliminar(ByVal _Enviar_A As enumImprimir)
        Dim _Tabla_Auxiliar As New DataTable
        Dim _Tabla_Auxiliar_2 As New DataTable
        Dim _Tabla_Auxiliar_3 As DataTable
        Dim vProcedimiento As New Procedimientos

        vProcedimiento._Obtener_Datos(_Tabla_Auxiliar,
                                      _Conexion,
                                      "Select * from vsProyectos_Metas_indicadores where Id_Proyecto=" & Val(txtId_Proyecto.Text), Nothing, False)

        vProcedimiento._Obtener_Datos(_Tabla_Auxiliar_2, _Conexion, _
                                      "_Proyectos_conPartidas", "@Id_Proyecto", txtId_Proyecto.Text)

        ' The success flag is read only here, after the stored-procedure call, before either table
        ' is used.
        If vProcedimiento._Exito = Procedimientos.enumExito._Error Then
            MsgBox(vProcedimiento._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
        Else
            Dim _Subfuentes As String = ""
            Dim _Parametros() As strucParametros
            Dim _SubReportes() As struc_SubReportes = New struc_SubReportes(5) {}
            Dim _Tabla_3 As DataTable
            Dim _Valor_Campo As Object
            Dim _Fila As Integer
            Dim _Columna As Integer

            ' Joins every Subfuente value with a trailing newline. For example, rows "A" and "B"
            ' give "A" newline "B" newline. An empty vRs_Subfuentes gives an empty string.
            For _Fila = 0 To vRs_Subfuentes.Rows.Count - 1
                _Subfuentes &= vRs_Subfuentes.Rows(_Fila)("Subfuente") & vbNewLine
            Next

            ' The array holds six slots (indices 0 to 5), and each slot pairs a data table with
            ' the subreport file it feeds. Only the indicator table comes from this method; the
            ' other five are form fields.
            _SubReportes(0).Agregar_Parametros(vRs_PA_2010, "rptProyectos_conPA2010.rpt")
            _SubReportes(1).Agregar_Parametros(vRS_PDI_2018_Objetivos, "rptProyectos_conPDI2018_Objetivos.rpt")
            _SubReportes(2).Agregar_Parametros(vRS_PDI_2018_Politicas, "rptProyectos_conPDI2018_Politicas.rpt")
            _SubReportes(3).Agregar_Parametros(_Tabla_Auxiliar, "rptProyecto_indicadores.rpt")
            _SubReportes(4).Agregar_Parametros(vRs_Beneficiarios, "rptProyectos_conBeneficiarios.rpt")
            _SubReportes(5).Agregar_Parametros(vRs_Regiones, "rptProyectos_conRegiones.rpt")

            ' There are five slots. Slot 0 holds the subfuente text, and slots 1 to 4 are filled
            ' from Configuraciones. A key missing from that table leaves its slot at the
            ' structure's default value.
            ReDim _Parametros(4)
            _Parametros(0).Agregar_Parametros("Subfuentes", _Subfuentes)

            _Tabla_3 = New DataTable
            vProcedimiento._Obtener_Datos(_Tabla_3,
                                          _Conexion,
                                          "SELECT * FROM Configuraciones WHERE Configurar LIKE 'VAL_%'", Nothing, False)
            ' On a failed configuration query the message is shown but the first report still
            ' prints, with slots 1 to 4 left unset.
            If vProcedimiento._Exito = Procedimientos.enumExito._Error Then
                MsgBox(vProcedimiento._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
            Else
                For _Columna = 0 To _Tabla_3.Rows.Count - 1
                    _Valor_Campo = _Tabla_3.Rows(_Columna)("Configurar")

                    If _Valor_Campo = "VAL_TECNICA_PUESTO" Then
                        _Parametros(1).Agregar_Parametros("Val_Tecnica_Puesto", _Tabla_3.Rows(_Columna)("Valor"))
                    ElseIf _Valor_Campo = "VAL_TECNICA_NOMBRE" Then
                        _Parametros(2).Agregar_Parametros("Val_Tecnica_Nombre", _Tabla_3.Rows(_Columna)("Valor"))
                    ElseIf _Valor_Campo = "VAL_PRESUP_PUESTO" Then
                        _Parametros(3).Agregar_Parametros("Val_Presupuestal_Puesto", _Tabla_3.Rows(_Columna)("Valor"))
                    ElseIf _Valor_Campo = "VAL_PRESUP_NOMBRE" Then
                        _Parametros(4).Agregar_Parametros("Val_Presupuestal_Nombre", _Tabla_3.Rows(_Columna)("Valor"))
                    End If
                Next
            End If

            ' The filter limits the first report to the current project's rows. It is cleared
            ' again once both reports have been generated.
            vRs_Datos.DefaultView.RowFilter = "Id_Proyecto='" & txtId_Proyecto.Text & "'"

            ' A blank or whitespace-only co-responsible field selects the rptProyecto_sinCo
            ' layout; otherwise rptProyecto is used.
            If txtCorresponsable.Text.Trim = "" Then
                __Generar_Reporte(New rptProyecto_sinCo, vRs_Datos, "Planteamiento del Proyecto", " ", _Enviar_A,
                                  Nothing, _Parametros, Nothing, Nothing, _SubReportes)
            Else
                __Generar_Reporte(New rptProyecto, vRs_Datos, "Planteamiento del Proyecto", " ", _Enviar_A,
                                  Nothing, _Parametros, Nothing, Nothing, _SubReportes)
            End If
            ' The parameter array is replaced for the second report, while _Tabla_3 is kept and
            ' read again further on. For that reason it is disposed only after this block.
            _Parametros = Nothing
            _Tabla_Auxiliar_3 = New DataTable
            vProcedimiento._Obtener_Datos(_Tabla_Auxiliar_3, _Conexion, "_Proyectos_Subfuentes_Sumas_xIdProyecto", "@Id_Proyecto", txtId_Proyecto.Text)
            If vProcedimiento._Exito = Procedimientos.enumExito._Error Then
                MsgBox(vProcedimiento._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
            Else
                ReDim _Parametros(10)
                _Parametros(0).Agregar_Parametros("Total", txtCosto._Valor)

                ' SUM over a table with no rows, or with only null Sum_Costo values, returns
                ' DBNull. In that case nothing counts as programmed and the whole cost is still to
                ' be programmed.
                If IsDBNull(_Tabla_Auxiliar_3.Compute("SUM(Sum_Costo)", "")) Then
                    _Parametros(1).Agregar_Parametros("Programado", 0)
                    _Parametros(2).Agregar_Parametros("Por_Programar", txtCosto._Valor)
                Else
                    ' Example: a cost of 100000 with subfuente sums of 60000 gives Programado
                    ' 60000 and Por_Programar 40000. Compute runs twice, once for each value.
                    _Parametros(1).Agregar_Parametros("Programado", _Tabla_Auxiliar_3.Compute("SUM(Sum_Costo)", ""))
                    _Parametros(2).Agregar_Parametros("Por_Programar", txtCosto._Valor - _Tabla_Auxiliar_3.Compute("SUM(Sum_Costo)", ""))
                End If

                _Parametros(3).Agregar_Parametros("Administrativo", txtAdministrador.Text)
                _Parametros(4).Agregar_Parametros("Administrativo_Cargo", txtAdministrador_Cargo.Text)
                _Parametros(5).Agregar_Parametros("Titular", txtTitular.Text)
                _Parametros(6).Agregar_Parametros("Titular_Cargo", txtTitular_Cargo.Text)

                ' The same four configuration values as the first report, now placed in slots 7 to
                ' 10 of the eleven-slot array.
                For _Fila = 0 To _Tabla_3.Rows.Count - 1
                    _Valor_Campo = _Tabla_3.Rows(_Fila)("Configurar")

                    If _Valor_Campo = "VAL_TECNICA_PUESTO" Then
                        _Parametros(7).Agregar_Parametros("Val_Tecnica_Puesto", _Tabla_3.Rows(_Fila)("Valor"))
                    ElseIf _Valor_Campo = "VAL_TECNICA_NOMBRE" Then
                        _Parametros(8).Agregar_Parametros("Val_Tecnica_Nombre", _Tabla_3.Rows(_Fila)("Valor"))
                    ElseIf _Valor_Campo = "VAL_PRESUP_PUESTO" Then
                        _Parametros(9).Agregar_Parametros("Val_Presupuestal_Puesto", _Tabla_3.Rows(_Fila)("Valor"))
                    ElseIf _Valor_Campo = "VAL_PRESUP_NOMBRE" Then
                        _Parametros(10).Agregar_Parametros("Val_Presupuestal_Nombre", _Tabla_3.Rows(_Fila)("Valor"))
                    End If
                Next

                ' ReDim without Preserve leaves a single empty slot, so the six subreports of the
                ' first report are dropped.
                ReDim _SubReportes(0)

                _SubReportes(0).Agregar_Parametros(_Tabla_Auxiliar_3, "rptProyectos_conSubfuentes.rpt")

                ' This report is fed from the stored-procedure result rather than from vRs_Datos,
                ' with the subfuente sums as its only subreport.
                __Generar_Reporte(New rptProyectos_conPartidas, _Tabla_Auxiliar_2, "Desglose programático-presupuestal",
                                  " ", _Enviar_A, Nothing, _Parametros, Nothing, Nothing, _SubReportes)
                _Tabla_Auxiliar_3.Dispose()
                _Tabla_Auxiliar_3 = Nothing
                _Parametros = Nothing
            End If

            _Tabla_3.Dispose()
            _Tabla_3 = Nothing

            _SubReportes = Nothing

            vRs_Datos.DefaultView.RowFilter = ""
        End If

        _Tabla_Auxiliar_2.Dispose()
        _Tabla_Auxiliar_2 = Nothing
        vProcedimiento = Nothing
    End Sub
#End Region

    Private Sub _Buscar()
        Dim _Buscar_A As strucGenerar_Busqueda
        ' Six column descriptors. Each gives the field name, header, a flag, autosize mode, a
        ' number, a format string and alignment. Id_Proyecto gets an empty header and no
        ' autosizing. Costo uses the .NET "c" currency format and is right-aligned.
        Dim _Configurar_Columnas(5) As struc_Estilo_Columna
        Dim _Id_Valor As String

        _Configurar_Columnas(0).Agregar_Columna("Id_Proyecto", "", True, DataGridViewAutoSizeColumnMode.None, 0, "", DataGridViewContentAlignment.MiddleLeft)
        _Configurar_Columnas(1).Agregar_Columna("Num_Proyecto",  "Num. Proyecto", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleCenter)
        _Configurar_Columnas(2).Agregar_Columna("Proyecto",      "Proyecto", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleLeft)
        _Configurar_Columnas(3).Agregar_Columna("Subdependencia","Subdependencia", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleLeft)
        _Configurar_Columnas(4).Agregar_Columna("Costo",         "Costo", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "c", DataGridViewContentAlignment.MiddleRight)
        _Configurar_Columnas(5).Agregar_Columna("Estatus",       "Estatus", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "", DataGridViewContentAlignment.MiddleLeft)

        With _Buscar_A
            ' vId_Campo and the column list go into the search descriptor. The flags and 0 are
            ' passed as given.
            ._Agregar(vId_Campo, 0, True, True, True, True, _Configurar_Columnas)
        End With

        _Configurar_Columnas = Nothing

        ' The print routine is reused here: the search descriptor goes in the slot the print calls
        ' leave as Nothing, 0 is the send-to value, and the returned string is taken as the
        ' selected key.
        _Id_Valor = __Generar_Reporte(New rptCat_Proyectos, vRs_Datos, Me.Text, "", 0, _Buscar_A, Nothing, Nothing, Nothing, Nothing)

        _Buscar_A = Nothing

        ' A Nothing result leaves vId_Valor untouched. An empty string overwrites vId_Valor but
        ' does not trigger a reload, so only a non-empty key reloads the form through _Consultar
        ' with the Buscar event.
        If Not IsNothing(_Id_Valor) Then
            vId_Valor = _Id_Valor

            If vId_Valor <> "" Then
                _Consultar(mdiPrincipal.enumEventos.Buscar)
            End If
        End If

    End Sub

#End Region
End Class
