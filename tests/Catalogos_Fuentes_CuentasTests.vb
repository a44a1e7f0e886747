' Jobs 8 and 9 (the rest of CatalogosTests.vb): funding sources with their subfuentes and partidas,
' and the chapters / budget lines tree, through the action toolbar and their dialogs.
Partial Public Class CatalogosTests

    ' ---------------------------------------------------------------- Job 8: funding sources

    Private Const Partidas_De_Prueba As String = "INSERT INTO Cat_Partidas (Num_Partida, Partida, Nivel, Activo, Modifico) VALUES " &
                                                 "('70000', 'CAPITULO DE PRUEBA', 1, 1, '001'), ('71000', 'CONCEPTO DE PRUEBA', 2, 1, '001')"

    ''' <summary>
    ''' Builds the cleanup SQL, deleting from child to parent: subfuente-partida links, then
    ''' subfuentes, then fuentes, then the two test partidas. Deleting a parent first would hit the
    ''' foreign keys, such as FK_Cat_Subfuentes_Cat_Fuentes, which the second test expects to block
    ''' a delete. Numeros goes into each IN (...) as given, so callers pass quoted, comma-separated
    ''' numbers such as "'981','982'".
    ''' </summary>
    Private Shared Function Borrar_Fuentes(ByVal Numeros As String) As String
        Return "DELETE sp FROM Cat_Subfuentes_Partidas sp JOIN Cat_Subfuentes s ON s.Id_Subfuente = sp.Id_Subfuente JOIN Cat_Fuentes f ON f.Id_Fuente = s.Id_Fuente WHERE f.Num_Fuente IN (" & Numeros & ");" &
               "DELETE s FROM Cat_Subfuentes s JOIN Cat_Fuentes f ON f.Id_Fuente = s.Id_Fuente WHERE f.Num_Fuente IN (" & Numeros & ");" &
               "DELETE FROM Cat_Fuentes WHERE Num_Fuente IN (" & Numeros & "); DELETE FROM Cat_Partidas WHERE Num_Partida IN ('70000','71000')"
    End Function

    <Fact>
    Public Sub Fuentes_Con_Subfuentes_Y_Partidas_Por_La_Barra_De_Acciones()
        ' The same cleanup runs before the test and again in Finally. Rows left by an earlier
        ' failed run would otherwise make the first save fail with a duplicate key.
        Dim Borrar As String = Borrar_Fuentes("'981','982'")
        Ejecutar(Borrar)
        ' Seeds chapter 70000 at level 1 and concept 71000 at level 2. The subfuente-partidas
        ' dialog later lists them under those numbers.
        Ejecutar(Partidas_De_Prueba)
        Try
            Using P As New Programa
                P.Principal.mnuCat_Fuentes_Financiamiento.PerformClick()
                Dim F As EVNOBEX.frmCat_Fuentes = P.Activo(Of EVNOBEX.frmCat_Fuentes)()

                ' Each pair is number and name, and both fuentes are saved with Tipo "2". After
                ' the loop the form still shows the last one saved, which the check on txtFuente
                ' relies on.
                For Each Fuente As String() In {New String() {"981", "FUENTE UNO"}, New String() {"982", "FUENTE DOS"}}
                    Pulsar(P.Principal.tbR_Nuevo)
                    F.txtNum_Fuente.Text = Fuente(0)
                    F.txtFuente.Text = Fuente(1)
                    F.txtTipo.Text = "2"
                    Pulsar(P.Principal.tbR_Guardar)
                Next
                ' Neither save may raise a message box. Any validation or database error would
                ' appear in Mensajes.
                Assert.Empty(P.Dialogos.Mensajes)
                Assert.Equal("FUENTE DOS", F.txtFuente.Text)
                ' Reads Tipo back from the table, so it checks what was stored and not only what
                ' the form shows.
                Assert.Equal("2", CStr(Escalar("SELECT Tipo FROM Cat_Fuentes WHERE Num_Fuente = '981'")))

                ' Modificar works on the current record, which is 982 after the loop. The database
                ' check confirms the new name went to that row.
                Pulsar(P.Principal.tbR_Modificar)
                F.txtFuente.Text = "FUENTE DOS MODIFICADA"
                Pulsar(P.Principal.tbR_Guardar)
                Assert.Equal("FUENTE DOS MODIFICADA", CStr(Escalar("SELECT Fuente FROM Cat_Fuentes WHERE Num_Fuente = '982'")))
                ' Moving back with Anterior makes 981 current, so the subfuente and partidas below
                ' belong to 981 and not to 982.
                Pulsar(P.Principal.tbR_Anterior)
                Assert.Equal("981", F.txtNum_Fuente.Text)

                ' A subfuente of 981, then its name changed, then two partidas linked to it.
                En_Dialogo(Of EVNOBEX.frmCat_Subfuentes)(P, Sub(S)
                                                                ' The dialog steps are given to En_Dialogo before
                                                                ' cmdSub_Agregar is clicked. The test cannot act on
                                                                ' a dialog after the click that shows it.
                                                                S.txtNum_Subfuente.Text = "01"
                                                                S.txtSubfuente.Text = "SUBFUENTE UNO"
                                                                S.cmdAccion.PerformClick()
                                                            End Sub)
                F.cmdSub_Agregar.PerformClick()
                ' DoEvents processes pending window messages so the grid is refreshed before its
                ' first row is read.
                Application.DoEvents()
                Assert.Equal("SUBFUENTE UNO", CStr(F.Grid_Subfuentes.Rows(0).Cells("Subfuente").Value))
                En_Dialogo(Of EVNOBEX.frmCat_Subfuentes)(P, Sub(S)
                                                                ' cmdAccion is clicked once before the name is
                                                                ' changed and once after. The grid check below shows
                                                                ' the changed name is the one stored.
                                                                S.cmdAccion.PerformClick()
                                                                S.txtSubfuente.Text = "SUBFUENTE UNO MODIFICADA"
                                                                S.cmdAccion.PerformClick()
                                                            End Sub)
                F.cmdSub_Consultar.PerformClick()
                Application.DoEvents()
                Assert.Equal("SUBFUENTE UNO MODIFICADA", CStr(F.Grid_Subfuentes.Rows(0).Cells("Subfuente").Value))
                En_Dialogo(Of EVNOBEX.frmCat_Subfuentes_Partidas)(P, Sub(S)
                                                                         ' Items are matched by their full "number-name"
                                                                         ' text. IndexOf returns -1 if the text differs at
                                                                         ' all.
                                                                         S.lstCapitulos.SelectedIndex = S.lstCapitulos.Items.IndexOf("70000-CAPITULO DE PRUEBA")
                                                                         ' SetSelected marks the concept in the level-2 list,
                                                                         ' which allows several selections, without clearing
                                                                         ' others.
                                                                         S.lstNivel_2.SetSelected(S.lstNivel_2.Items.IndexOf("71000-CONCEPTO DE PRUEBA"), True)
                                                                         S.cmdPartida_Guardar.PerformClick()
                                                                     End Sub)
                F.cmdPartida_Agregar.PerformClick()
                Application.DoEvents()
                ' Two rows are expected, one for the chapter and one for the concept, and the
                ' concept is the second row.
                Assert.Equal(2, F.Grid_Partidas.Rows.Count)
                Assert.Equal("71000", CStr(F.Grid_Partidas.Rows(1).Cells("Num_Partida").Value))
                Assert.Empty(P.Dialogos.Mensajes)

                ' Loading 982 through the search shows the subfuente grid is reloaded per fuente.
                ' 982 never got a subfuente, so the grid is empty.
                Elegir_En_Busqueda(P, "Num_Fuente", "982")
                Pulsar(P.Principal.tbR_Buscar)
                Assert.Equal("FUENTE DOS MODIFICADA", F.txtFuente.Text)
                Assert.Equal(0, F.Grid_Subfuentes.Rows.Count)

                ' The preview does not open a real window. Its report is collected in
                ' Dialogos.Reportes, and the single data row must carry the modified name.
                Pulsar(P.Principal.tbR_Vista_Previa)
                Dim Reporte As CrystalDecisions.CrystalReports.Engine.ReportDocument = Assert.Single(P.Dialogos.Reportes)
                Assert.Equal("FUENTE DOS MODIFICADA", CStr(Assert.Single(Reporte.Datos.Rows)("Fuente")))

                ' A Yes is queued before Eliminar to answer the confirmation. The two messages are
                ' that question and the notice that follows it.
                P.Dialogos.Respuestas.Enqueue(DialogResult.Yes)
                Pulsar(P.Principal.tbR_Eliminar)
                Assert.Equal({"¿Desea eliminar esta Fuente de Financiamiento?", "Fuente de Financiamiento eliminada"}, P.Dialogos.Mensajes)
                ' Only 982 is deleted here. 981, with its subfuente and partida links, is removed
                ' by the cleanup in Finally.
                Assert.Equal(0L, CLng(Escalar("SELECT COUNT(*) FROM Cat_Fuentes WHERE Num_Fuente = '982'")))
            End Using
        Finally
            Ejecutar(Borrar)
        End Try
    End Sub

    <Fact>
    Public Sub Fuentes_Rechaza_Numero_Repetido_Subfuente_Sin_Nombre_Y_Registros_En_Uso()
        ' Seeds fuente 983 with subfuente 01 linked to chapter 70000. That way a duplicate number,
        ' a subfuente with partidas and a fuente with subfuentes can each be tried. The link uses
        ' a comma join filtered in WHERE, which yields exactly one row.
        Dim Borrar As String = Borrar_Fuentes("'983'")
        Ejecutar(Borrar)
        Ejecutar(Partidas_De_Prueba & ";INSERT INTO Cat_Fuentes (Num_Fuente, Fuente, Tipo, Modifico) VALUES ('983', 'FUENTE EN USO', '1', '001');" &
                 "INSERT INTO Cat_Subfuentes (Id_Fuente, Num_Subfuente, Subfuente, Modifico) SELECT Id_Fuente, '01', 'SUBFUENTE EN USO', '001' FROM Cat_Fuentes WHERE Num_Fuente = '983';" &
                 "INSERT INTO Cat_Subfuentes_Partidas (Id_Subfuente, Id_Partida, Modifico) SELECT s.Id_Subfuente, p.Id_Partida, '001' FROM Cat_Subfuentes s JOIN Cat_Fuentes f ON f.Id_Fuente = s.Id_Fuente, Cat_Partidas p " &
                 "WHERE f.Num_Fuente = '983' AND p.Num_Partida = '70000'")
        Try
            Using P As New Programa
                P.Principal.mnuCat_Fuentes_Financiamiento.PerformClick()
                Dim F As EVNOBEX.frmCat_Fuentes = P.Activo(Of EVNOBEX.frmCat_Fuentes)()

                Pulsar(P.Principal.tbR_Nuevo)
                F.txtNum_Fuente.Text = "983"
                F.txtFuente.Text = "OTRA FUENTE"
                F.txtTipo.Text = "1"
                ' Saving number 983 again fails in the database. The test expects the
                ' duplicate-key text inside the single message.
                Pulsar(P.Principal.tbR_Guardar)
                Assert.Contains("Duplicate entry '983'", Assert.Single(P.Dialogos.Mensajes))
                ' Guardar stays enabled after the failed save, so the form is still in edit mode.
                ' Cerrar then leaves it before the search.
                Assert.True(P.Principal.tbR_Guardar.Enabled)
                Pulsar(P.Principal.tbR_Cerrar)

                Elegir_En_Busqueda(P, "Num_Fuente", "983")
                Pulsar(P.Principal.tbR_Buscar)
                Assert.Equal("FUENTE EN USO", F.txtFuente.Text)

                ' The subfuente's form wants its name; a partida linked twice is let pass (the key error
                ' holds "PRIMARY"); a subfuente with partidas and a fuente with subfuentes stay.
                En_Dialogo(Of EVNOBEX.frmCat_Subfuentes)(P, Sub(S)
                                                                ' The subfuente is given a number but no name.
                                                                ' Mensajes(1) is the refusal, because index 0 still
                                                                ' holds the duplicate-key message.
                                                                S.txtNum_Subfuente.Text = "02"
                                                                S.cmdAccion.PerformClick()
                                                                S.cmdCancelar.PerformClick()
                                                            End Sub)
                F.cmdSub_Agregar.PerformClick()
                Application.DoEvents()
                Assert.Equal("Falta especificar la Fuente", P.Dialogos.Mensajes(1))
                ' The grid keeps the one seeded subfuente, so the refused one was not added.
                Assert.Equal(1, F.Grid_Subfuentes.Rows.Count)

                En_Dialogo(Of EVNOBEX.frmCat_Subfuentes_Partidas)(P, Sub(S)
                                                                         ' Only chapter 70000 is chosen, and it is already
                                                                         ' linked to subfuente 01. The count stays at two
                                                                         ' messages and the grid at one row, so the repeat
                                                                         ' adds neither.
                                                                         S.lstCapitulos.SelectedIndex = S.lstCapitulos.Items.IndexOf("70000-CAPITULO DE PRUEBA")
                                                                         S.cmdPartida_Guardar.PerformClick()
                                                                     End Sub)
                F.cmdPartida_Agregar.PerformClick()
                Application.DoEvents()
                Assert.Equal(2, P.Dialogos.Mensajes.Count)
                Assert.Equal(1, F.Grid_Partidas.Rows.Count)

                ' The queued Yes answers the confirmation. The refusal lands at index 3, after the
                ' two earlier messages and the prompt.
                P.Dialogos.Respuestas.Enqueue(DialogResult.Yes)
                En_Dialogo(Of EVNOBEX.frmCat_Subfuentes)(P, Sub(S)
                                                                S.cmdAccion.PerformClick()
                                                                S.cmdCancelar.PerformClick()
                                                            End Sub)
                F.cmdSub_Eliminar.PerformClick()
                Application.DoEvents()
                Assert.StartsWith("La subfuente tiene partidas asignadas, no se puede eliminar", P.Dialogos.Mensajes(3))

                ' Deleting the fuente while it has a subfuente reaches the database, and the
                ' foreign-key name appears in the message. The count query confirms the subfuente
                ' survived.
                P.Dialogos.Respuestas.Enqueue(DialogResult.Yes)
                Pulsar(P.Principal.tbR_Eliminar)
                Assert.Contains("FK_Cat_Subfuentes_Cat_Fuentes", P.Dialogos.Mensajes(5))
                Assert.Equal(1L, CLng(Escalar("SELECT COUNT(*) FROM Cat_Subfuentes s JOIN Cat_Fuentes f ON f.Id_Fuente = s.Id_Fuente WHERE f.Num_Fuente = '983'")))
            End Using
        Finally
            ' Removes 983 with its subfuente and link, in the order Borrar_Fuentes sets.
            Ejecutar(Borrar)
        End Try
    End Sub

    ' --------------------------------------------------------- Job 9: chapters and budget lines

    Private Const Borrar_Partidas As String = "DELETE FROM Proyectos_Partidas WHERE Id_Proyecto = 9701; DELETE FROM Proyectos WHERE Id_Proyecto = 9701;" &
                                              "DELETE FROM Cat_Subfuentes WHERE Id_Subfuente = 9701; DELETE FROM Cat_Partidas WHERE Num_Partida IN ('70000','71000','72000')"

    ''' <summary>Picks the item of a JaltaRix list that starts with a partida's number.</summary>
    Private Shared Function Indice(ByVal Items As IList, ByVal Num_Partida As String) As Integer
        ' Returns the index of the first item whose text begins with the number. For "70000", the
        ' item "70000-CAPITULO DE PRUEBA" matches. It returns -1 when none does, which leaves a
        ' ComboBox with no selection.
        For i As Integer = 0 To Items.Count - 1
            If CStr(Items(i)).StartsWith(Num_Partida) Then Return i
        Next
        Return -1
    End Function

    <Fact>
    Public Sub Cuentas_Arbol_De_Partidas_Por_La_Barra_De_Acciones()
        ' Nothing is seeded here. Both partidas are created through the dialog, so the cleanup
        ' only removes what a previous run left.
        Ejecutar(Borrar_Partidas)
        Try
            Using P As New Programa
                P.Principal.mnuCat_Capitulos.PerformClick()
                Dim F As EVNOBEX.frmCat_Cuentas = P.Activo(Of EVNOBEX.frmCat_Cuentas)()

                ' A chapter (level 1), then a budget line of level 2 under it.
                En_Dialogo(Of EVNOBEX.frmCat_Cuentas_Ind)(P, Sub(C)
                                                                 ' With no parent chosen in cboPartidas, this first
                                                                 ' partida is created on its own. The steps run when
                                                                 ' tbR_Nuevo shows the dialog.
                                                                 C.cmdPartida_Crear.PerformClick()
                                                                 C.txtNum_Partida.Text = "70000"
                                                                 C.txtDescripcion.Text = "CAPITULO DE PRUEBA"
                                                                 C.cmdAcciones.PerformClick()
                                                             End Sub)
                Pulsar(P.Principal.tbR_Nuevo)
                En_Dialogo(Of EVNOBEX.frmCat_Cuentas_Ind)(P, Sub(C)
                                                                 ' Choosing 70000 in cboPartidas and adding it before
                                                                 ' creating 71000 makes 70000 its parent. The tree
                                                                 ' check below confirms this.
                                                                 C.cboPartidas.SelectedIndex = Indice(C.cboPartidas.Items, "70000")
                                                                 C.cmdPartida_Agregar.PerformClick()
                                                                 C.cmdPartida_Crear.PerformClick()
                                                                 C.txtNum_Partida.Text = "71000"
                                                                 C.txtDescripcion.Text = "CONCEPTO DE PRUEBA"
                                                                 C.cmdAcciones.PerformClick()
                                                             End Sub)
                Pulsar(P.Principal.tbR_Nuevo)
                ' Each of the two saves gives the same message, and nothing else is shown.
                Assert.Equal({"Partida actualizada correctamente", "Partida actualizada correctamente"}, P.Dialogos.Mensajes)
                ' Both new partidas are stored with Activo = 0. Activo becomes 1 only when
                ' chkActivo is checked on a later modify.
                Assert.Equal(2L, CLng(Escalar("SELECT COUNT(*) FROM Cat_Partidas WHERE Num_Partida IN ('70000','71000') AND Activo = 0")))
                ' Find with True searches every level of the tree by node Name. It must match
                ' exactly one node, whose parent is the chapter.
                Dim Nodo As TreeNode = Assert.Single(F.trCuentas.Nodes.Find("71000", True))
                Assert.Equal("70000", Nodo.Parent.Name)

                ' The search finds it and selects its node; its preview gets the rows.
                En_Dialogo(Of EVNOBEX.frmBusquedas_Form)(P, Sub(B)
                                                                ' The preview is requested before a row is chosen,
                                                                ' so the search's report is collected too. Setting
                                                                ' CurrentCell on the 71000 row makes it the record
                                                                ' that cmdSeleccionar_Registro returns.
                                                                B.cmdVista_Preliminar.PerformClick()
                                                                For Each Fila As DataGridViewRow In B.Grid_Registros.Rows
                                                                    If CStr(Fila.Cells("Num_Partida").Value) = "71000" Then B.Grid_Registros.CurrentCell = Fila.Cells("Num_Partida")
                                                                Next
                                                                B.cmdSeleccionar_Registro.PerformClick()
                                                            End Sub)
                Pulsar(P.Principal.tbR_Buscar)
                Assert.Equal("71000", F.trCuentas.SelectedNode.Name)
                Assert.Contains(Assert.Single(P.Dialogos.Reportes).Datos.Rows.Cast(Of DataRow), Function(Fila) CStr(Fila("Partida")) = "CONCEPTO DE PRUEBA")

                ' Modifying changes the description and checks chkActivo. The query checks both in
                ' one row, and the tree keeps 71000 selected afterwards.
                En_Dialogo(Of EVNOBEX.frmCat_Cuentas_Ind)(P, Sub(C)
                                                                 C.txtDescripcion.Text = "CONCEPTO MODIFICADO"
                                                                 C.chkActivo.Checked = True
                                                                 C.cmdAcciones.PerformClick()
                                                             End Sub)
                Pulsar(P.Principal.tbR_Modificar)
                Assert.Equal(1L, CLng(Escalar("SELECT COUNT(*) FROM Cat_Partidas WHERE Num_Partida = '71000' AND Partida = 'CONCEPTO MODIFICADO' AND Activo = 1")))
                Assert.Equal("71000", F.trCuentas.SelectedNode.Name)

                ' The preview of this catalog shows the selected budget line with its parents.
                Dim Vista As EVNOBEX.frmCat_Cuentas_Ind = Nothing
                ' Vista keeps a reference to the dialog so the fields filled for the preview can
                ' be checked after the dialog is closed.
                En_Dialogo(Of EVNOBEX.frmCat_Cuentas_Ind)(P, Sub(C)
                                                                 Vista = C
                                                                 C.Close()
                                                             End Sub)
                Pulsar(P.Principal.tbR_Vista_Previa)
                Assert.Equal("CONCEPTO MODIFICADO", Vista.txtDescripcion.Text)
                ' lstPadres holds one item because 71000 has a single ancestor, chapter 70000.
                Assert.Equal(1, Vista.lstPadres.Items.Count)

                ' Clearing the queue means no earlier queued answer is used by this delete.
                P.Dialogos.Respuestas.Clear()
                En_Dialogo(Of EVNOBEX.frmCat_Cuentas_Ind)(P, Sub(C) C.cmdAcciones.PerformClick())
                Pulsar(P.Principal.tbR_Eliminar)
                ' The delete notice is the fourth message of this test. The row and its tree node
                ' must both be gone.
                Assert.Equal("Partida Eliminada", P.Dialogos.Mensajes(3))
                Assert.Equal(0L, CLng(Escalar("SELECT COUNT(*) FROM Cat_Partidas WHERE Num_Partida = '71000'")))
                Assert.Empty(F.trCuentas.Nodes.Find("71000", True))
            End Using
        Finally
            Ejecutar(Borrar_Partidas)
        End Try
    End Sub

    <Fact>
    Public Sub Cuentas_Rechaza_Partida_Sin_Descripcion_Mal_Numerada_Repetida_Y_En_Un_Proyecto()
        Ejecutar(Borrar_Partidas)
        ' Foreign-key checks are off while seeding, so the subfuente can point to fuente 0 and the
        ' project to ids 0. They are turned back on at the end. Proyectos_Partidas ties 72000 to
        ' project 9701, which must block its delete.
        Ejecutar("SET FOREIGN_KEY_CHECKS = 0;" &
                 "INSERT INTO Cat_Partidas (Num_Partida, Partida, Nivel, Activo, Modifico) VALUES ('70000', 'CAPITULO DE PRUEBA', 1, 1, '001'), ('72000', 'PARTIDA EN PROYECTO', 2, 1, '001');" &
                 "INSERT INTO Cat_Subfuentes (Id_Fuente, Id_Subfuente, Num_Subfuente, Subfuente, Modifico) VALUES (0, 9701, '97', 'SUBFUENTE', '001');" &
                 "INSERT INTO Proyectos (Id_Gestion, Id_Proyecto, Num_Proyecto, Clave_Presupuestal, Proyecto, Responsable, Responsable_Cargo, Responsable_Correo, Corresponsable, Corresponsable_Cargo, Corresponsable_Correo, Modelo_Educativo, Modelo_Gestion, Fecha_Inicial, Fecha_Final, Costo, Id_Subdependencia, Cuerpo_Academico, Lineas_Generacion, Situacion_Actual, Situacion_Esperada, Antecedentes, Objetivo_General, Metodologia, Observaciones, Estatus, Identificacion, Alineacion, Justificacion, Tecnica, Presupuestal, Codigo_Presupuestal, Modifico) VALUES " &
                 "(1, 9701, '9701', '9701', 'PROYECTO CON PARTIDA', '', '', '', '', '', '', 0, 0, '2031-01-01', '2031-12-31', 100, 0, '', '', '', '', '', '', '', '', 'AUTORIZADO', 1, 1, 1, 1, 1, 1, '001');" &
                 "INSERT INTO Proyectos_Partidas (Id_Proyecto, Id_Objetivo_Especifico, Id_Meta, Id_Actividad, Id_Partida, Id_Subfuente, Costo, Modifico) SELECT 9701, 1, 1, 1, Id_Partida, 9701, 100, '001' FROM Cat_Partidas WHERE Num_Partida = '72000';" &
                 "SET FOREIGN_KEY_CHECKS = 1")
        Try
            Using P As New Programa
                P.Principal.mnuCat_Capitulos.PerformClick()
                Dim F As EVNOBEX.frmCat_Cuentas = P.Activo(Of EVNOBEX.frmCat_Cuentas)()

                ' Under chapter 70000: no description, four digits, a number not of level 2, a number
                ' already taken; then the dialog is closed.
                En_Dialogo(Of EVNOBEX.frmCat_Cuentas_Ind)(P, Sub(C)
                                                                 ' One dialog runs four save attempts in a row, each
                                                                 ' changing one field. Each click adds one message,
                                                                 ' in this order: no description, a four-digit
                                                                 ' number, 71100, which is refused under chapter
                                                                 ' 70000, and 72000, which already exists.
                                                                 C.cboPartidas.SelectedIndex = Indice(C.cboPartidas.Items, "70000")
                                                                 C.cmdPartida_Agregar.PerformClick()
                                                                 C.cmdPartida_Crear.PerformClick()
                                                                 C.txtNum_Partida.Text = "7100"
                                                                 C.cmdAcciones.PerformClick()
                                                                 C.txtDescripcion.Text = "CONCEPTO"
                                                                 C.cmdAcciones.PerformClick()
                                                                 C.txtNum_Partida.Text = "71100"
                                                                 C.cmdAcciones.PerformClick()
                                                                 C.txtNum_Partida.Text = "72000"
                                                                 C.cmdAcciones.PerformClick()
                                                                 C.Close()
                                                             End Sub)
                Pulsar(P.Principal.tbR_Nuevo)
                ' Exactly four messages are expected, one per attempt, so no attempt may add a
                ' second message or succeed silently.
                Assert.Equal(4, P.Dialogos.Mensajes.Count)
                Assert.Equal("Falta especificar la descripción de la Partida", P.Dialogos.Mensajes(0))
                Assert.Equal("El número de partida debe de contener 5 caracteres", P.Dialogos.Mensajes(1))
                Assert.Equal("El Num. Partida esta mal escrito", P.Dialogos.Mensajes(2))
                ' The last refusal is a database duplicate-key error, not a check done by the
                ' form.
                Assert.Contains("Duplicate entry '72000'", P.Dialogos.Mensajes(3))

                ' A budget line in a project's budget stays, and the message names the project.
                F.txtCuentas.Text = "72000"
                Application.DoEvents()
                Assert.Equal("72000", F.trCuentas.SelectedNode.Name)
                ' The dialog's action is clicked and the dialog closed, then Eliminar runs. The
                ' refusal lists each project that uses the partida, here 9701 with its name.
                En_Dialogo(Of EVNOBEX.frmCat_Cuentas_Ind)(P, Sub(C)
                                                                 C.cmdAcciones.PerformClick()
                                                                 C.Close()
                                                             End Sub)
                Pulsar(P.Principal.tbR_Eliminar)
                Assert.StartsWith("No se puede eliminar esta Partida." & vbNewLine & "Proyectos:" & vbNewLine & "9701-PROYECTO CON PARTIDA", P.Dialogos.Mensajes(4))
                ' The partida is still present, so the refusal happened before any delete reached
                ' the table.
                Assert.Equal(1L, CLng(Escalar("SELECT COUNT(*) FROM Cat_Partidas WHERE Num_Partida = '72000'")))
            End Using
        Finally
            ' The cleanup also removes the project and subfuente seeded with foreign-key checks
            ' off, children before parents.
            Ejecutar(Borrar_Partidas)
        End Try
    End Sub

End Class
