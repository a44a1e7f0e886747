' Jobs 4 and 6 to 9: the catalogs of regions (with municipios and localidades), colonias, programs,
' subprograms, funding sources (with subfuentes and their partidas) and chapters / budget lines, each
' opened from its menu of the main window and driven through the action toolbar (_Ejecutar_Evento ->
' the form's _Administrador_Eventos), through the SQL Server stand-in into MariaDB. Needs
' `bash stubs/database.sh start`. Each test uses numbers of its own (9xx) and deletes its rows.
Public Class CatalogosTests

    Private Shared Function Escalar(ByVal Sql As String) As Object
        Using Conexion As SqlClient.SqlConnection = BaseDatos.Abrir()
            Using Comando As New SqlClient.SqlCommand(Sql, Conexion)
                Return Comando.ExecuteScalar()
            End Using
        End Using
    End Function

    Private Shared Sub Ejecutar(ByVal Sql As String)
        Using Conexion As SqlClient.SqlConnection = BaseDatos.Abrir()
            BaseDatos.Ejecutar(Conexion, Sql)
        End Using
    End Sub

    ''' <summary>Clicks a toolbar button and lets the form's messages run.</summary>
    Private Shared Sub Pulsar(ByVal Boton As ToolStripItem)
        Boton.PerformClick()
        Application.DoEvents()
    End Sub

    ''' <summary>On the next search window, picks the row whose column Campo holds Valor.</summary>
    Private Shared Sub Elegir_En_Busqueda(ByVal P As Programa, ByVal Campo As String, ByVal Valor As String)
        P.Dialogos.Cuando(Of EVNOBEX.frmBusquedas_Form)(Sub(Busqueda) Busqueda.BeginInvoke(Sub()
                                                                                             For Each Fila As DataGridViewRow In Busqueda.Grid_Registros.Rows
                                                                                                 If CStr(Fila.Cells(Campo).Value) = Valor Then
                                                                                                     Busqueda.Grid_Registros.CurrentCell = Fila.Cells(Campo)
                                                                                                 End If
                                                                                             Next
                                                                                             Busqueda.cmdSeleccionar_Registro.PerformClick()
                                                                                         End Sub))
    End Sub

    ''' <summary>On the next dialog of type T, runs Accion from its own message loop.</summary>
    Private Shared Sub En_Dialogo(Of T As Form)(ByVal P As Programa, ByVal Accion As Action(Of T))
        P.Dialogos.Cuando(Of T)(Sub(f) f.BeginInvoke(Sub() Accion(f)))
    End Sub

    ' ----------------------------------------------------------------------------- Job 6: regions

    <Fact>
    Public Sub Regiones_Con_Municipios_Y_Localidades_Por_La_Barra_De_Acciones()
        Dim Borrar As String = "DELETE l FROM Cat_Localidades l JOIN Cat_Regiones r ON r.Id_Region = l.Id_Region WHERE r.Num_Region IN ('901','902');" &
                               "DELETE m FROM Cat_Municipios m JOIN Cat_Regiones r ON r.Id_Region = m.Id_Region WHERE r.Num_Region IN ('901','902');" &
                               "DELETE FROM Cat_Regiones WHERE Num_Region IN ('901','902')"
        Ejecutar(Borrar)
        Try
            Using P As New Programa
                P.Principal.mnuCat_Regiones.PerformClick()
                Dim F As EVNOBEX.frmCat_Regiones = P.Activo(Of EVNOBEX.frmCat_Regiones)()

                For Each Region As String() In {New String() {"901", "REGION PRUEBA UNO"}, New String() {"902", "REGION PRUEBA DOS"}}
                    Pulsar(P.Principal.tbR_Nuevo)
                    F.txtNum_Region.Text = Region(0)
                    F.txtRegion.Text = Region(1)
                    Pulsar(P.Principal.tbR_Guardar)
                Next
                Assert.Empty(P.Dialogos.Mensajes)
                Assert.Equal("REGION PRUEBA DOS", F.txtRegion.Text)
                Assert.Equal(2L, CLng(Escalar("SELECT COUNT(*) FROM Cat_Regiones WHERE Num_Region IN ('901','902')")))

                Pulsar(P.Principal.tbR_Modificar)
                F.txtRegion.Text = "REGION PRUEBA DOS MODIFICADA"
                Pulsar(P.Principal.tbR_Guardar)
                Assert.Equal("REGION PRUEBA DOS MODIFICADA", CStr(Escalar("SELECT Region FROM Cat_Regiones WHERE Num_Region = '902'")))

                Pulsar(P.Principal.tbR_Anterior)
                Assert.Equal("901", F.txtNum_Region.Text)
                Pulsar(P.Principal.tbR_Siguiente)
                Assert.Equal("902", F.txtNum_Region.Text)

                Elegir_En_Busqueda(P, "Num_Region", "901")
                Pulsar(P.Principal.tbR_Buscar)
                Assert.Equal("REGION PRUEBA UNO", F.txtRegion.Text)

                ' A municipio and a localidad of region 901, through their dialogs.
                En_Dialogo(Of EVNOBEX.frmCat_Municipios)(P, Sub(M)
                                                                M.txtNum_Municipio.Text = "01"
                                                                M.txtMunicipio.Text = "MUNICIPIO PRUEBA"
                                                                M.cmdAccion.PerformClick()
                                                            End Sub)
                F.cmdMunicipio_Agregar.PerformClick()
                Application.DoEvents()
                Assert.Equal(1, F.Grid_Municipios.Rows.Count)
                En_Dialogo(Of EVNOBEX.frmCat_Localidades)(P, Sub(L)
                                                                 L.txtNum_Localidad.Text = "001"
                                                                 L.txtLocalidad.Text = "LOCALIDAD PRUEBA"
                                                                 L.cmdAccion.PerformClick()
                                                             End Sub)
                F.cmdLocalidades_Agregar.PerformClick()
                Application.DoEvents()
                Assert.Equal(1, F.Grid_Localidades.Rows.Count)
                Assert.Equal("LOCALIDAD PRUEBA", CStr(F.Grid_Localidades.Rows(0).Cells("Localidad").Value))
                Assert.Empty(P.Dialogos.Mensajes)

                Pulsar(P.Principal.tbR_Vista_Previa)
                Dim Reporte As CrystalDecisions.CrystalReports.Engine.ReportDocument = Assert.Single(P.Dialogos.Reportes)
                Assert.Equal("REGION PRUEBA UNO", CStr(Reporte.Datos.Rows(0)("Region")))

                ' Region 902 has no municipios: it goes.
                Pulsar(P.Principal.tbR_Final)
                Assert.Equal("902", F.txtNum_Region.Text)
                P.Dialogos.Respuestas.Enqueue(DialogResult.Yes)
                Pulsar(P.Principal.tbR_Eliminar)
                Assert.Equal({"¿Desea eliminar esta Región?", "Región eliminada"}, P.Dialogos.Mensajes)
                Assert.Equal(0L, CLng(Escalar("SELECT COUNT(*) FROM Cat_Regiones WHERE Num_Region = '902'")))
            End Using
        Finally
            Ejecutar(Borrar)
        End Try
    End Sub

End Class
