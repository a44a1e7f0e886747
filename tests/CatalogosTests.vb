' Jobs 4 and 6 to 9: the catalogs of regions (with municipios and localidades), colonias, programs,
' subprograms, funding sources (with subfuentes and their partidas) and chapters / budget lines, each
' opened from its menu of the main window and driven through the action toolbar (_Ejecutar_Evento ->
' the form's _Administrador_Eventos), through the SQL Server stand-in into MariaDB. Needs
' `bash stubs/database.sh start`. Each test uses numbers of its own and deletes its rows. Jobs 8 and 9
' are in Catalogos_Fuentes_CuentasTests.vb.
Partial Public Class CatalogosTests

    ''' <summary>Clicks a toolbar button and lets the form's messages run.</summary>
    Private Shared Sub Pulsar(ByVal Boton As ToolStripItem)
        Boton.PerformClick()
        ' A modal window that the click opens with ShowDialog runs its loop inside PerformClick.
        ' DoEvents then drains what is still queued on the main loop, such as work posted through
        ' BeginInvoke, before the caller asserts.
        Application.DoEvents()
    End Sub

    ' Dialogos runs an action on every window of its type; these run one action per window, in order.
    Private ReadOnly Pendientes As New Dictionary(Of Type, Queue(Of Action(Of Form)))

    ''' <summary>On the next dialog of type T, runs Accion from the dialog's own message loop.</summary>
    Private Sub En_Dialogo(Of T As Form)(ByVal P As Programa, ByVal Accion As Action(Of T))
        ' The first call for a type registers one Cuando handler, bound to the Programa of that
        ' call; later calls for the type only add to its queue. Pendientes is an instance field,
        ' and xUnit builds a new test-class instance per test, so queues start empty in each test.
        If Not Pendientes.ContainsKey(GetType(T)) Then
            Dim Cola As New Queue(Of Action(Of Form))
            Pendientes(GetType(T)) = Cola
            P.Dialogos.Cuando(Of T)(Sub(f)
                                        ' A window of that type with nothing queued is left alone,
                                        ' so windows beyond the queued actions get no answer from
                                        ' here.
                                        If Cola.Count = 0 Then Return
                                        Dim Siguiente As Action(Of Form) = Cola.Dequeue()
                                        ' Dequeued when the window is reported, then run later
                                        ' from the window's own message loop through BeginInvoke.
                                        f.BeginInvoke(Sub() Siguiente(f))
                                    End Sub)
        End If
        ' Stored as Action(Of Form) and cast back to T when it runs. For example, two
        ' En_Dialogo(Of frmCat_Municipios) calls answer the first and the second municipio
        ' windows, in that order.
        Pendientes(GetType(T)).Enqueue(Sub(f) Accion(CType(f, T)))
    End Sub

    ''' <summary>On the next search window, picks the row whose column Campo holds Valor.</summary>
    Private Sub Elegir_En_Busqueda(ByVal P As Programa, ByVal Campo As String, ByVal Valor As String)
        ' Must be queued before the click that opens the search window.
        En_Dialogo(Of EVNOBEX.frmBusquedas_Form)(P, Sub(Busqueda)
                                                        For Each Fila As DataGridViewRow In Busqueda.Grid_Registros.Rows
                                                            ' The last row whose Campo matches becomes current.
                                                            ' With no match, the selection takes the row already
                                                            ' current, and a Campo that is not a column makes
                                                            ' Cells throw.
                                                            If CStr(Fila.Cells(Campo).Value) = Valor Then Busqueda.Grid_Registros.CurrentCell = Fila.Cells(Campo)
                                                        Next
                                                        Busqueda.cmdSeleccionar_Registro.PerformClick()
                                                    End Sub)
    End Sub

    ' ----------------------------------------------------------------------------- Job 6: regions

    <Fact>
    Public Sub Regiones_Con_Municipios_Y_Localidades_Por_La_Barra_De_Acciones()
        ' Deletes localidades, then municipios, then regions, children before parents as the
        ' foreign keys require. The same text runs before the test to clear rows left by an
        ' earlier run, and again in Finally.
        Dim Borrar As String = "DELETE l FROM Cat_Localidades l JOIN Cat_Regiones r ON r.Id_Region = l.Id_Region WHERE r.Num_Region IN ('901','902');" &
                               "DELETE m FROM Cat_Municipios m JOIN Cat_Regiones r ON r.Id_Region = m.Id_Region WHERE r.Num_Region IN ('901','902');" &
                               "DELETE FROM Cat_Regiones WHERE Num_Region IN ('901','902')"
        Ejecutar(Borrar)
        Try
            Using P As New Programa
                P.Principal.mnuCat_Regiones.PerformClick()
                Dim F As EVNOBEX.frmCat_Regiones = P.Activo(Of EVNOBEX.frmCat_Regiones)()

                ' Two regions are added through New and Guardar, and the form ends on the second.
                For Each Region As String() In {New String() {"901", "REGION PRUEBA UNO"}, New String() {"902", "REGION PRUEBA DOS"}}
                    Pulsar(P.Principal.tbR_Nuevo)
                    F.txtNum_Region.Text = Region(0)
                    F.txtRegion.Text = Region(1)
                    Pulsar(P.Principal.tbR_Guardar)
                Next
                Assert.Empty(P.Dialogos.Mensajes)
                Assert.Equal("REGION PRUEBA DOS", F.txtRegion.Text)
                ' CLng on both sides, so Assert.Equal compares two Long values whatever numeric
                ' type COUNT comes back as.
                Assert.Equal(2L, CLng(Escalar("SELECT COUNT(*) FROM Cat_Regiones WHERE Num_Region IN ('901','902')")))

                Pulsar(P.Principal.tbR_Modificar)
                F.txtRegion.Text = "REGION PRUEBA DOS MODIFICADA"
                Pulsar(P.Principal.tbR_Guardar)
                ' The modification reaches the table for number 902.
                Assert.Equal("REGION PRUEBA DOS MODIFICADA", CStr(Escalar("SELECT Region FROM Cat_Regiones WHERE Num_Region = '902'")))

                ' Navigation reaches 901 right before 902, and Siguiente brings 902 back.
                Pulsar(P.Principal.tbR_Anterior)
                Assert.Equal("901", F.txtNum_Region.Text)
                Pulsar(P.Principal.tbR_Siguiente)
                Assert.Equal("902", F.txtNum_Region.Text)

                ' Queued before Buscar, which opens the search window this answer picks from.
                Elegir_En_Busqueda(P, "Num_Region", "901")
                Pulsar(P.Principal.tbR_Buscar)
                Assert.Equal("REGION PRUEBA UNO", F.txtRegion.Text)

                ' A municipio and a localidad of region 901, through their dialogs.
                En_Dialogo(Of EVNOBEX.frmCat_Municipios)(P, Sub(M)
                                                                M.txtNum_Municipio.Text = "01"
                                                                M.txtMunicipio.Text = "MUNICIPIO PRUEBA"
                                                                M.cmdAccion.PerformClick()
                                                            End Sub)
                ' Add opens frmCat_Municipios for the region on screen, and the queued action
                ' fills and saves it.
                F.cmdMunicipio_Agregar.PerformClick()
                Application.DoEvents()
                ' The grid of municipios shows the new one.
                Assert.Equal(1, F.Grid_Municipios.Rows.Count)
                En_Dialogo(Of EVNOBEX.frmCat_Localidades)(P, Sub(L)
                                                                 L.txtNum_Localidad.Text = "001"
                                                                 L.txtLocalidad.Text = "LOCALIDAD PRUEBA"
                                                                 L.cmdAccion.PerformClick()
                                                             End Sub)
                ' Same pattern for the localidad: the queued action fills the dialog that this
                ' button opens.
                F.cmdLocalidades_Agregar.PerformClick()
                Application.DoEvents()
                Assert.Equal(1, F.Grid_Localidades.Rows.Count)
                Assert.Equal("LOCALIDAD PRUEBA", CStr(F.Grid_Localidades.Rows(0).Cells("Localidad").Value))
                Assert.Empty(P.Dialogos.Mensajes)

                ' The municipio opened to see it, then changed; the localidad deleted from its dialog.
                En_Dialogo(Of EVNOBEX.frmCat_Municipios)(P, Sub(M)
                                                                ' cmdAccion is pressed before the name changes and
                                                                ' again after. The grid then shows the new name, so
                                                                ' the second press saved it.
                                                                M.cmdAccion.PerformClick()
                                                                M.txtMunicipio.Text = "MUNICIPIO MODIFICADO"
                                                                M.cmdAccion.PerformClick()
                                                            End Sub)
                F.cmdMunicipio_Consultar.PerformClick()
                Application.DoEvents()
                Assert.Equal("MUNICIPIO MODIFICADO", CStr(F.Grid_Municipios.Rows(0).Cells("Municipio").Value))
                ' Yes answers the confirmation that deleting the localidad raises.
                P.Dialogos.Respuestas.Enqueue(DialogResult.Yes)
                En_Dialogo(Of EVNOBEX.frmCat_Localidades)(P, Sub(L) L.cmdAccion.PerformClick())
                F.cmdLocalidades_Eliminar.PerformClick()
                Application.DoEvents()
                ' The confirmation names the localidad after two line breaks, followed by the done
                ' message.
                Assert.Equal({"¿Eliminar esta Localidad?" & vbCrLf & vbCrLf & "LOCALIDAD PRUEBA", "Localidad eliminado"}, P.Dialogos.Mensajes)
                Assert.Equal(0, F.Grid_Localidades.Rows.Count)
                ' Cleared so that the region's delete messages below are compared as a whole
                ' array.
                P.Dialogos.Mensajes.Clear()

                Pulsar(P.Principal.tbR_Vista_Previa)
                ' Assert.Single also returns the only report, so the preview produced exactly one.
                Dim Reporte As CrystalDecisions.CrystalReports.Engine.ReportDocument = Assert.Single(P.Dialogos.Reportes)
                ' The report's first row is region 901, the record on screen.
                Assert.Equal("REGION PRUEBA UNO", CStr(Reporte.Datos.Rows(0)("Region")))

                ' Region 902 has no municipios: it goes.
                Pulsar(P.Principal.tbR_Final)
                ' Final reaches 902 as the last record.
                Assert.Equal("902", F.txtNum_Region.Text)
                P.Dialogos.Respuestas.Enqueue(DialogResult.Yes)
                Pulsar(P.Principal.tbR_Eliminar)
                Assert.Equal({"¿Desea eliminar esta Región?", "Región eliminada"}, P.Dialogos.Mensajes)
                ' The region row is gone from the table.
                Assert.Equal(0L, CLng(Escalar("SELECT COUNT(*) FROM Cat_Regiones WHERE Num_Region = '902'")))
            End Using
        Finally
            Ejecutar(Borrar)
        End Try
    End Sub

    <Fact>
    Public Sub Regiones_Rechaza_Campo_Vacio_Numero_Repetido_Y_Registros_En_Uso()
        Dim Borrar As String = "DELETE l FROM Cat_Localidades l JOIN Cat_Regiones r ON r.Id_Region = l.Id_Region WHERE r.Num_Region = '903';" &
                               "DELETE m FROM Cat_Municipios m JOIN Cat_Regiones r ON r.Id_Region = m.Id_Region WHERE r.Num_Region = '903';" &
                               "DELETE FROM Cat_Regiones WHERE Num_Region = '903'"
        Ejecutar(Borrar)
        ' Region 903 with one municipio '01' and one localidad '001' under it. Each INSERT ...
        ' SELECT picks up the ids the previous insert generated.
        Ejecutar("INSERT INTO Cat_Regiones (Num_Region, Region, Modifico) VALUES ('903', 'REGION CON MUNICIPIO', '001');" &
                 "INSERT INTO Cat_Municipios (Id_Region, Num_Municipio, Municipio, Modifico) SELECT Id_Region, '01', 'MUNICIPIO', '001' FROM Cat_Regiones WHERE Num_Region = '903';" &
                 "INSERT INTO Cat_Localidades (Id_Region, Id_Municipio, Num_Localidad, Localidad, Modifico) SELECT m.Id_Region, m.Id_Municipio, '001', 'LOCALIDAD', '001' FROM Cat_Municipios m JOIN Cat_Regiones r ON r.Id_Region = m.Id_Region WHERE r.Num_Region = '903'")
        Try
            Using P As New Programa
                P.Principal.mnuCat_Regiones.PerformClick()
                Dim F As EVNOBEX.frmCat_Regiones = P.Activo(Of EVNOBEX.frmCat_Regiones)()

                ' A required field left empty: NorveLor's check names it and nothing is sent.
                Pulsar(P.Principal.tbR_Nuevo)
                F.txtNum_Region.Text = "904"
                Pulsar(P.Principal.tbR_Guardar)
                Assert.Equal({"'Descripción'.- No permite espacios en blanco"}, P.Dialogos.Mensajes)
                ' Guardar stays enabled, so the record can be corrected and saved again without
                ' starting over.
                Assert.True(P.Principal.tbR_Guardar.Enabled)

                ' A number already taken: the procedure's message, and the form stays in edit.
                F.txtNum_Region.Text = "903"
                F.txtRegion.Text = "OTRA REGION"
                Pulsar(P.Principal.tbR_Guardar)
                ' Index 1, after the empty-field message at index 0.
                Assert.StartsWith("Ya existe una región con ese número", P.Dialogos.Mensajes(1))
                ' Still one row numbered 903: the repeat was not inserted.
                Assert.Equal(1L, CLng(Escalar("SELECT COUNT(*) FROM Cat_Regiones WHERE Num_Region = '903'")))
                ' Cerrar drops the rejected new record before the search.
                Pulsar(P.Principal.tbR_Cerrar)

                ' A region that still has municipios stays; so does a municipio with localidades, and
                ' the municipio's form wants its name.
                Elegir_En_Busqueda(P, "Num_Region", "903")
                Pulsar(P.Principal.tbR_Buscar)
                Assert.Equal("REGION CON MUNICIPIO", F.txtRegion.Text)
                En_Dialogo(Of EVNOBEX.frmCat_Municipios)(P, Sub(M)
                                                                M.txtNum_Municipio.Text = "02"
                                                                ' Accion with a number but no name raises the
                                                                ' message, and Cancelar then closes the dialog.
                                                                M.cmdAccion.PerformClick()
                                                                M.cmdCancelar.PerformClick()
                                                            End Sub)
                F.cmdMunicipio_Agregar.PerformClick()
                Application.DoEvents()
                ' Index 2, after the two messages of the save attempts.
                Assert.Equal("Falta especificar el municipio", P.Dialogos.Mensajes(2))
                P.Dialogos.Respuestas.Enqueue(DialogResult.Yes)
                En_Dialogo(Of EVNOBEX.frmCat_Municipios)(P, Sub(M)
                                                                M.cmdAccion.PerformClick()
                                                                M.cmdCancelar.PerformClick()
                                                            End Sub)
                ' Deleting municipio 01, whose localidad still points to it.
                F.cmdMunicipio_Eliminar.PerformClick()
                Application.DoEvents()
                ' Index 4 holds the foreign-key error; index 3, in between, is the message the
                ' queued Yes answers.
                Assert.Contains("FK_Cat_Localidades_Cat_Municipios", P.Dialogos.Mensajes(4))
                Assert.Equal(1, F.Grid_Municipios.Rows.Count)
                ' Removes indexes 2 to 4 and keeps the first two messages, so the region's delete
                ' adds from index 2.
                P.Dialogos.Mensajes.RemoveRange(2, 3)
                P.Dialogos.Respuestas.Enqueue(DialogResult.Yes)
                Pulsar(P.Principal.tbR_Eliminar)
                ' Two more messages, at 2 and 3, with the error at 3 naming the
                ' municipios-to-regions key: 2 kept + 2 new = 4.
                Assert.Equal(4, P.Dialogos.Mensajes.Count)
                Assert.Contains("FK_Cat_Municipios_Cat_Regiones", P.Dialogos.Mensajes(3))
                ' The region with its municipio is still in the table.
                Assert.Equal(1L, CLng(Escalar("SELECT COUNT(*) FROM Cat_Regiones WHERE Num_Region = '903'")))
            End Using
        Finally
            Ejecutar(Borrar)
        End Try
    End Sub

    <Fact>
    Public Sub Colonias_Por_La_Barra_De_Acciones()
        ' Every test colony starts with this prefix, so a single LIKE removes them.
        Dim Borrar As String = "DELETE FROM Cat_Colonias WHERE Colonia LIKE 'COLONIA DE PRUEBA%'"
        Ejecutar(Borrar)
        Try
            Using P As New Programa
                P.Principal.mnuCat_Colonias.PerformClick()
                Dim F As EVNOBEX.frmCat_Colonias = P.Activo(Of EVNOBEX.frmCat_Colonias)()

                ' The id after the largest one, for example 58 when the largest is 57. The first
                ' colony saved below is expected to take it.
                Dim Folio As String = CStr(CLng(Escalar("SELECT IFNULL(MAX(Id_Colonia), 0) + 1 FROM Cat_Colonias")))
                ' Two colonies with their postal codes; the country, state and municipio are the
                ' same for both.
                For Each Colonia As String() In {New String() {"COLONIA DE PRUEBA UNO", "28000"}, New String() {"COLONIA DE PRUEBA DOS", "28010"}}
                    Pulsar(P.Principal.tbR_Nuevo)
                    F.txtPais.Text = "MEXICO"
                    F.txtEstado.Text = "COLIMA"
                    F.txtMunicipio.Text = "COLIMA"
                    F.txtColonia.Text = Colonia(0)
                    F.txtCP.Text = Colonia(1)
                    Pulsar(P.Principal.tbR_Guardar)
                Next
                Assert.Empty(P.Dialogos.Mensajes)
                ' The first colony is found under Folio.
                Assert.Equal("COLONIA DE PRUEBA UNO", CStr(Escalar("SELECT Colonia FROM Cat_Colonias WHERE Id_Colonia = " & Folio)))
                ' The form stays on the last saved colony with every field kept.
                Assert.Equal("COLONIA DE PRUEBA DOS", F.txtColonia.Text)
                Assert.Equal("MEXICO", F.txtPais.Text)

                Pulsar(P.Principal.tbR_Modificar)
                F.txtColonia.Text = "COLONIA DE PRUEBA DOS MODIFICADA"
                Pulsar(P.Principal.tbR_Guardar)
                ' Found by postal code 28010 within the test prefix.
                Assert.Equal("COLONIA DE PRUEBA DOS MODIFICADA", CStr(Escalar("SELECT Colonia FROM Cat_Colonias WHERE CP = '28010' AND Colonia LIKE 'COLONIA DE PRUEBA%'")))

                Pulsar(P.Principal.tbR_Anterior)
                ' The previous record is the first colony, with id Folio.
                Assert.Equal(Folio, F.txtId_Colonia.Text)

                Elegir_En_Busqueda(P, "Colonia", "COLONIA DE PRUEBA DOS MODIFICADA")
                Pulsar(P.Principal.tbR_Buscar)
                ' The search for the modified name brings back its postal code.
                Assert.Equal("28010", F.txtCP.Text)

                Pulsar(P.Principal.tbR_Vista_Previa)
                Dim Reporte As CrystalDecisions.CrystalReports.Engine.ReportDocument = Assert.Single(P.Dialogos.Reportes)
                ' The preview has one row, the current colony.
                Assert.Equal("COLONIA DE PRUEBA DOS MODIFICADA", CStr(Assert.Single(Reporte.Datos.Rows)("Colonia")))

                P.Dialogos.Respuestas.Enqueue(DialogResult.Yes)
                ' Deletes the record on screen, the modified second colony, leaving only the
                ' first.
                Pulsar(P.Principal.tbR_Eliminar)
                Assert.Equal({"¿Desea eliminar este registro?", "Registro eliminado"}, P.Dialogos.Mensajes)

                ' Import from an .xls: there is no Jet provider here, so the code's own message. The
                ' half-built connection's finalizer throws later under Mono; the test host outlives
                ' that by its own config, the program by the same setting in its own.
                Dim Libro As String = IO.Path.Combine(IO.Path.GetTempPath(), "colonias.xls")
                ' An empty file is enough, since only the path reaches the dialog.
                IO.File.WriteAllText(Libro, "")
                ' Runs for every Form, so the title picks out the import dialog. The empty
                ' ComboBox gets the path, and the dialog's AcceptButton is pressed.
                P.Dialogos.Cuando(Of Form)(Sub(Dialogo)
                                               If Dialogo.Text <> "Importar Colonias" Then Return
                                               For Each c As Control In Dialogo.Controls
                                                   If TypeOf c Is ComboBox AndAlso c.Text = "" Then c.Text = Libro
                                               Next
                                               Dialogo.AcceptButton.PerformClick()
                                           End Sub)
                F.cmdImportar.PerformClick()
                ' Index 2, after the two messages of the delete.
                Assert.StartsWith("Error al abrir el Archivo de Excel", P.Dialogos.Mensajes(2))
                Assert.Contains("<legacyUnhandledExceptionPolicy enabled=""1"" />", IO.File.ReadAllText(GetType(EVNOBEX.frmCat_Colonias).Assembly.Location & ".config"))
                ' Only the first colony remains, so the failed import added nothing.
                Assert.Equal(1L, CLng(Escalar("SELECT COUNT(*) FROM Cat_Colonias WHERE Colonia LIKE 'COLONIA DE PRUEBA%'")))
            End Using
        Finally
            Ejecutar(Borrar)
        End Try
    End Sub

    ' ------------------------------------------------- Job 4: the action toolbar and the record menu

    ''' <summary>
    ''' The record menu (mnuR_* of mnuP_Archivo and mnuP_Edicion) runs the same events as the
    ''' toolbar, and follows the toolbar's state after each event; on frmCat_Subprogramas.
    ''' </summary>
    <Fact>
    Public Sub La_Barra_De_Acciones_Y_El_Menu_De_Registros_Llevan_El_Catalogo()
        Dim Borrar As String = "DELETE FROM Cat_Subprogramas WHERE Num_Subprograma IN ('981','982','983')"
        Ejecutar(Borrar)
        ' Two subprograms ensure at least two records, so the first record has a next one.
        Ejecutar("INSERT INTO Cat_Subprogramas (Num_Subprograma, Subprograma, Nivel_Academico, Modifico) VALUES ('981', 'SUBPROGRAMA UNO', 1, '001'), ('982', 'SUBPROGRAMA DOS', 2, '001')")
        ' Every number in the table, ordered, not only the test's own, because navigation moves
        ' over the whole catalog.
        Dim Numeros As New List(Of String)
        Using Conexion As SqlClient.SqlConnection = BaseDatos.Abrir()
            Using Lector As SqlClient.SqlDataReader = New SqlClient.SqlCommand("SELECT Num_Subprograma FROM Cat_Subprogramas ORDER BY Num_Subprograma", Conexion).ExecuteReader()
                While Lector.Read()
                    Numeros.Add(Lector.GetString(0))
                End While
            End Using
        End Using
        ' Kept so that Finally can restore Console.Out even if an assert fails while output is
        ' redirected.
        Dim Salida As IO.TextWriter = Console.Out
        Try
            Using P As New Programa
                Dim M As EVNOBEX.mdiPrincipal = P.Principal
                M.mnuCat_Subprogramas.PerformClick()
                Dim F As EVNOBEX.frmCat_Subprogramas = P.Activo(Of EVNOBEX.frmCat_Subprogramas)()
                ' For six toolbar and menu pairs, Enabled and Available must match; called after
                ' events that change the toolbar.
                Dim Sigue_A_La_Barra As Action = Sub()
                                                     For Each Par As ToolStripItem() In {New ToolStripItem() {M.tbR_Nuevo, M.mnuR_Nuevo}, New ToolStripItem() {M.tbR_Guardar, M.mnuR_Guardar},
                                                                                          New ToolStripItem() {M.tbR_Inicial, M.mnuR_Inicial}, New ToolStripItem() {M.tbR_Siguiente, M.mnuR_Siguiente},
                                                                                          New ToolStripItem() {M.tbR_Eliminar, M.mnuR_Eliminar}, New ToolStripItem() {M.tbR_Cerrar, M.mnuR_Cerrar}}
                                                         Assert.Equal(Par(0).Enabled, Par(1).Enabled)
                                                         Assert.Equal(Par(0).Available, Par(1).Available)
                                                     Next
                                                 End Sub
                ' The catalog opens on the lowest number.
                Assert.Equal(Numeros(0), F.txtNum_Subprograma.Text)
                ' At the first record Inicial is off and Siguiente is on.
                Assert.False(M.mnuR_Inicial.Enabled)
                Assert.True(M.mnuR_Siguiente.Enabled)
                Sigue_A_La_Barra()

                Pulsar(M.mnuR_Final)
                Assert.Equal(Numeros(Numeros.Count - 1), F.txtNum_Subprograma.Text)
                ' At the last record Siguiente is off.
                Assert.False(M.mnuR_Siguiente.Enabled)
                Pulsar(M.mnuR_Inicial)
                ' One step forward from the first record gives Numeros(1).
                Pulsar(M.mnuR_Siguiente)
                Assert.Equal(Numeros(1), F.txtNum_Subprograma.Text)
                Pulsar(M.mnuR_Anterior)
                Assert.Equal(Numeros(0), F.txtNum_Subprograma.Text)

                ' New, then Cerrar: the edit is dropped and the record comes back.
                Pulsar(M.mnuR_Nuevo)
                ' While editing, Nuevo is off and Guardar is on.
                Assert.False(M.mnuR_Nuevo.Enabled)
                Assert.True(M.mnuR_Guardar.Enabled)
                Sigue_A_La_Barra()
                F.txtNum_Subprograma.Text = "983"
                F.txtSubprograma.Text = "SUBPROGRAMA TRES"
                Pulsar(M.mnuR_Cerrar)
                ' Nothing was saved for 983, and the form is back on the first record.
                Assert.Equal(0L, CLng(Escalar("SELECT COUNT(*) FROM Cat_Subprogramas WHERE Num_Subprograma = '983'")))
                Assert.Equal(Numeros(0), F.txtNum_Subprograma.Text)
                Assert.True(M.mnuR_Nuevo.Enabled)

                Pulsar(M.mnuR_Nuevo)
                F.txtNum_Subprograma.Text = "983"
                F.txtSubprograma.Text = "SUBPROGRAMA TRES"
                ' Nivel_Academico is filled this time, and the save goes through.
                F.txtNivel_Academico.Text = "3"
                Pulsar(M.mnuR_Guardar)
                Assert.Equal("SUBPROGRAMA TRES", CStr(Escalar("SELECT Subprograma FROM Cat_Subprogramas WHERE Num_Subprograma = '983'")))
                ' The form stays on the record just saved.
                Assert.Equal("983", F.txtNum_Subprograma.Text)

                Elegir_En_Busqueda(P, "Num_Subprograma", "982")
                Pulsar(M.mnuR_Buscar)
                Assert.Equal("SUBPROGRAMA DOS", F.txtSubprograma.Text)
                Pulsar(M.mnuR_Modificar)
                F.txtSubprograma.Text = "SUBPROGRAMA DOS MODIFICADO"
                Pulsar(M.mnuR_Guardar)
                Assert.Equal("SUBPROGRAMA DOS MODIFICADO", CStr(Escalar("SELECT Subprograma FROM Cat_Subprogramas WHERE Num_Subprograma = '982'")))
                ' The pairs still agree after the save.
                Sigue_A_La_Barra()

                Pulsar(M.mnuR_Vista_Previa)
                Dim Reporte As CrystalDecisions.CrystalReports.Engine.ReportDocument = Assert.Single(P.Dialogos.Reportes)
                ' The preview holds one row, the current subprogram.
                Assert.Equal("SUBPROGRAMA DOS MODIFICADO", CStr(Assert.Single(Reporte.Datos.Rows)("Subprograma")))
                Dim Impreso As New IO.StringWriter
                ' Printing is read from the console, redirected to a StringWriter for this one
                ' click only.
                Console.SetOut(Impreso)
                Pulsar(M.mnuR_Imprimir)
                Console.SetOut(Salida)
                Assert.Contains("SUBPROGRAMA DOS MODIFICADO", Impreso.ToString)

                P.Dialogos.Respuestas.Enqueue(DialogResult.Yes)
                Pulsar(M.mnuR_Eliminar)
                ' The confirmation and the done message, answered by the queued Yes.
                Assert.Equal({"¿Desea eliminar este Subprograma?", "Subprograma eliminado"}, P.Dialogos.Mensajes)
                Assert.Equal(0L, CLng(Escalar("SELECT COUNT(*) FROM Cat_Subprogramas WHERE Num_Subprograma = '982'")))

                ' Closing in the middle of an edit asks first, and Cancel keeps the form open.
                Pulsar(M.mnuR_Nuevo)
                ' Cancel answers the save question that closing during an edit raises.
                P.Dialogos.Respuestas.Enqueue(DialogResult.Cancel)
                F.Close()
                Application.DoEvents()
                ' Index 2, after the two delete messages.
                Assert.Equal("¿Desea guardar los cambios efectuados...?", P.Dialogos.Mensajes(2))
                ' Still the active child, because Cancel stopped the close.
                Assert.Same(F, M.ActiveMdiChild)
                ' Cerrar drops the new record so the next Close asks nothing.
                Pulsar(M.mnuR_Cerrar)

                ' Closed, the catalog hides the toolbar, and the menu entries no longer reach a form.
                F.Close()
                Application.DoEvents()
                ' With the catalog closed, the main window has no active child.
                Assert.Null(M.ActiveMdiChild)
                Assert.False(M.tbR_Nuevo.Available)
                Assert.False(M.mnuR_Nuevo.Available)
                ' The hidden entry adds no message, so the count stays at 3.
                Pulsar(M.mnuR_Nuevo)
                Assert.Equal(3, P.Dialogos.Mensajes.Count)
            End Using
        Finally
            Console.SetOut(Salida)
            Ejecutar(Borrar)
        End Try
    End Sub

    ' ------------------------------------------------------------- Job 7: programs and subprograms

    <Fact>
    Public Sub Programas_Por_La_Barra_De_Acciones()
        ' Deletes the programs first, then the función they reference.
        Dim Borrar As String = "DELETE FROM Cat_Programas WHERE Num_Programa IN ('981','982'); DELETE FROM Cat_Funciones WHERE Funcion = 'FUNCION DE CATALOGOS'"
        Ejecutar(Borrar)
        ' A función of the test's own, so the combo holds a known entry.
        Ejecutar("INSERT INTO Cat_Funciones (Funcion, Modifico) VALUES ('FUNCION DE CATALOGOS', '001')")
        Try
            Using P As New Programa
                P.Principal.mnuCat_Programas.PerformClick()
                Dim F As EVNOBEX.frmCat_Programas = P.Activo(Of EVNOBEX.frmCat_Programas)()

                For Each Programa As String() In {New String() {"981", "PROGRAMA UNO"}, New String() {"982", "PROGRAMA DOS"}}
                    Pulsar(P.Principal.tbR_Nuevo)
                    F.txtNum_Programa.Text = Programa(0)
                    F.txtPrograma.Text = Programa(1)
                    ' IndexOf gives the combo position of the función; if it were missing, -1
                    ' would leave nothing selected.
                    F.cboFuncion.SelectedIndex = F.cboFuncion.Items.IndexOf("FUNCION DE CATALOGOS")
                    Pulsar(P.Principal.tbR_Guardar)
                Next
                Assert.Empty(P.Dialogos.Mensajes)
                Assert.Equal("PROGRAMA DOS", F.txtPrograma.Text)
                ' A new program shows ACTIVO without the test setting it.
                Assert.Equal("ACTIVO", F.cboEstatus.Text)
                ' The join shows program 981 stored with the chosen función's id.
                Assert.Equal("FUNCION DE CATALOGOS", CStr(Escalar("SELECT f.Funcion FROM Cat_Programas p JOIN Cat_Funciones f ON f.Id_Funcion = p.Id_Funcion WHERE p.Num_Programa = '981'")))

                Pulsar(P.Principal.tbR_Modificar)
                F.txtPrograma.Text = "PROGRAMA DOS MODIFICADO"
                Pulsar(P.Principal.tbR_Guardar)
                Assert.Equal("PROGRAMA DOS MODIFICADO", CStr(Escalar("SELECT Programa FROM Cat_Programas WHERE Num_Programa = '982'")))

                Pulsar(P.Principal.tbR_Anterior)
                Assert.Equal("981", F.txtNum_Programa.Text)
                ' Navigation shows the función by name again.
                Assert.Equal("FUNCION DE CATALOGOS", F.cboFuncion.Text)

                Elegir_En_Busqueda(P, "Num_Programa", "982")
                Pulsar(P.Principal.tbR_Buscar)
                Assert.Equal("PROGRAMA DOS MODIFICADO", F.txtPrograma.Text)

                Pulsar(P.Principal.tbR_Vista_Previa)
                Dim Reporte As CrystalDecisions.CrystalReports.Engine.ReportDocument = Assert.Single(P.Dialogos.Reportes)
                ' One row, with the función's name in Funcion.
                Assert.Equal("FUNCION DE CATALOGOS", CStr(Assert.Single(Reporte.Datos.Rows)("Funcion")))

                P.Dialogos.Respuestas.Enqueue(DialogResult.Yes)
                Pulsar(P.Principal.tbR_Eliminar)
                Assert.Equal({"¿Desea eliminar este Programa?", "Programa eliminado"}, P.Dialogos.Mensajes)
                ' Program 982 is gone from the table.
                Assert.Equal(0L, CLng(Escalar("SELECT COUNT(*) FROM Cat_Programas WHERE Num_Programa = '982'")))
            End Using
        Finally
            Ejecutar(Borrar)
        End Try
    End Sub

    <Fact>
    Public Sub Programas_Rechaza_Numero_Mal_Formado_Repetido_Y_Programa_Asignado()
        ' The link to dependencia 1 goes first, then the program, then its función.
        Dim Borrar As String = "DELETE d FROM Cat_Dependencias_Funciones d JOIN Cat_Programas p ON p.Id_Programa = d.Id_Programa WHERE p.Num_Programa = '983';" &
                               "DELETE FROM Cat_Programas WHERE Num_Programa = '983'; DELETE FROM Cat_Funciones WHERE Funcion = 'FUNCION ASIGNADA'"
        Ejecutar(Borrar)
        ' Program 983 is assigned to dependencia 1 through Cat_Dependencias_Funciones, which is
        ' what blocks its deletion below.
        Ejecutar("INSERT INTO Cat_Funciones (Funcion, Modifico) VALUES ('FUNCION ASIGNADA', '001');" &
                 "INSERT INTO Cat_Programas (Num_Programa, Programa, Id_Funcion, Estatus, Modifico) SELECT '983', 'PROGRAMA ASIGNADO', Id_Funcion, 'ACTIVO', '001' FROM Cat_Funciones WHERE Funcion = 'FUNCION ASIGNADA';" &
                 "INSERT INTO Cat_Dependencias_Funciones (Id_Dependencia, Id_Funcion, Id_Programa) SELECT 1, Id_Funcion, Id_Programa FROM Cat_Programas WHERE Num_Programa = '983'")
        Try
            Using P As New Programa
                P.Principal.mnuCat_Programas.PerformClick()
                Dim F As EVNOBEX.frmCat_Programas = P.Activo(Of EVNOBEX.frmCat_Programas)()

                Pulsar(P.Principal.tbR_Nuevo)
                F.txtNum_Programa.Text = "98"
                F.txtPrograma.Text = "PROGRAMA CORTO"
                F.cboFuncion.SelectedIndex = F.cboFuncion.Items.IndexOf("FUNCION ASIGNADA")
                Pulsar(P.Principal.tbR_Guardar)
                ' Two digits fail the three-digit rule, and the form reports it before anything is
                ' saved.
                Assert.Equal({"El Num. de Programa debe contener 3 digítos"}, P.Dialogos.Mensajes)

                F.txtNum_Programa.Text = "983"
                Pulsar(P.Principal.tbR_Guardar)
                Assert.Equal(2, P.Dialogos.Mensajes.Count)
                ' The repeated 983 is reported with the database's own duplicate-key text.
                Assert.Contains("Duplicate entry '983'", P.Dialogos.Mensajes(1))
                ' The form stays in edit after the error.
                Assert.True(P.Principal.tbR_Guardar.Enabled)
                Pulsar(P.Principal.tbR_Cerrar)

                Elegir_En_Busqueda(P, "Num_Programa", "983")
                Pulsar(P.Principal.tbR_Buscar)
                Assert.Equal("PROGRAMA ASIGNADO", F.txtPrograma.Text)
                P.Dialogos.Respuestas.Enqueue(DialogResult.Yes)
                Pulsar(P.Principal.tbR_Eliminar)
                ' Index 3: index 2 is the confirmation answered Yes, then the refusal.
                Assert.StartsWith("El programa está asignado a una dependencia, no se puede eliminar", P.Dialogos.Mensajes(3))
                ' The assigned program is kept.
                Assert.Equal(1L, CLng(Escalar("SELECT COUNT(*) FROM Cat_Programas WHERE Num_Programa = '983'")))
            End Using
        Finally
            Ejecutar(Borrar)
        End Try
    End Sub

    <Fact>
    Public Sub Subprogramas_Rechaza_Numero_Mal_Formado_Repetido_Y_Subprograma_Asignado()
        Dim Borrar As String = "DELETE d FROM Cat_Dependencias_Subprogramas d JOIN Cat_Subprogramas s ON s.Id_Subprograma = d.Id_Subprograma WHERE s.Num_Subprograma = '984';" &
                               "DELETE FROM Cat_Subprogramas WHERE Num_Subprograma = '984'"
        Ejecutar(Borrar)
        ' Subprogram 984 is linked to dependencia 1 through Cat_Dependencias_Subprogramas.
        Ejecutar("INSERT INTO Cat_Subprogramas (Num_Subprograma, Subprograma, Nivel_Academico, Modifico) VALUES ('984', 'SUBPROGRAMA ASIGNADO', 1, '001');" &
                 "INSERT INTO Cat_Dependencias_Subprogramas (Id_Dependencia, Id_Subprograma) SELECT 1, Id_Subprograma FROM Cat_Subprogramas WHERE Num_Subprograma = '984'")
        Try
            Using P As New Programa
                P.Principal.mnuCat_Subprogramas.PerformClick()
                Dim F As EVNOBEX.frmCat_Subprogramas = P.Activo(Of EVNOBEX.frmCat_Subprogramas)()

                Pulsar(P.Principal.tbR_Nuevo)
                ' Four digits fail the same three-digit rule as two digits do for programs.
                F.txtNum_Subprograma.Text = "9841"
                F.txtSubprograma.Text = "SUBPROGRAMA LARGO"
                F.txtNivel_Academico.Text = "1"
                Pulsar(P.Principal.tbR_Guardar)
                Assert.Equal({"El Num. de Subprograma debe contener 3 digítos"}, P.Dialogos.Mensajes)

                F.txtNum_Subprograma.Text = "984"
                Pulsar(P.Principal.tbR_Guardar)
                ' A repeated subprogram number gets a worded message instead of the database's
                ' text.
                Assert.StartsWith("Ya existe un subprograma con ese número", P.Dialogos.Mensajes(1))
                Assert.True(P.Principal.tbR_Guardar.Enabled)
                Pulsar(P.Principal.tbR_Cerrar)

                Elegir_En_Busqueda(P, "Num_Subprograma", "984")
                Pulsar(P.Principal.tbR_Buscar)
                Assert.Equal("SUBPROGRAMA ASIGNADO", F.txtSubprograma.Text)
                P.Dialogos.Respuestas.Enqueue(DialogResult.Yes)
                Pulsar(P.Principal.tbR_Eliminar)
                ' Refused because of the link to dependencia 1; index 2 before it is the
                ' confirmation.
                Assert.StartsWith("El subprograma está asignado a una dependencia, no se puede eliminar", P.Dialogos.Mensajes(3))
                ' The subprogram row stays.
                Assert.Equal(1L, CLng(Escalar("SELECT COUNT(*) FROM Cat_Subprogramas WHERE Num_Subprograma = '984'")))
            End Using
        Finally
            Ejecutar(Borrar)
        End Try
    End Sub

End Class
