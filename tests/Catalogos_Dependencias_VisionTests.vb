' Jobs 10 to 15: the catalogs of providers, DES/EDU, dependencias (with subdependencias and the
' functions/programs and subprograms given to one), functions and institutional policies, and the
' strategic visions PA and PDI, each opened from its menu in the main window and driven through the
' action toolbar (_Ejecutar_Evento -> the form's _Administrador_Eventos), through the SQL Server
' stand-in into MariaDB; plus the error paths the forms check. Needs `bash stubs/database.sh start`.
Public Class CatalogosTests2

    ''' <summary>On the search screen, chooses the first row that shows Texto in some cell.</summary>
    Private Shared Sub Elegir(ByVal P As Programa, ByVal Texto As String)
        ' Registers the handler for the next search form, so it has to be called before the
        ' tbR_Buscar click that opens that form. BeginInvoke defers the row picking until the
        ' dialog's own message loop runs it, instead of running it inside the call that raised the
        ' handler.
        P.Dialogos.Cuando(Of EVNOBEX.frmBusquedas_Form)(Sub(Busqueda) Busqueda.BeginInvoke(Sub()
                                                                                                ' Walking the rows from the bottom up makes every
                                                                                                ' match overwrite CurrentCell, so the last
                                                                                                ' assignment is the topmost matching row, and that
                                                                                                ' one stays. For example, with matches in rows 2 and
                                                                                                ' 5, row 5 is set first and row 2 last.
                                                                                                For Each Fila As DataGridViewRow In Busqueda.Grid_Registros.Rows.Cast(Of DataGridViewRow).Reverse
                                                                                                    For Each Celda As DataGridViewCell In Fila.Cells
                                                                                                        ' Appending "" turns a cell whose Value is Nothing
                                                                                                        ' into an empty string before the comparison. The
                                                                                                        ' match is on the whole cell text. Whichever cell
                                                                                                        ' matched, column 1 of that row is the one made
                                                                                                        ' current.
                                                                                                        If CStr(Celda.Value & "") = Texto Then Busqueda.Grid_Registros.CurrentCell = Fila.Cells(1)
                                                                                                    Next
                                                                                                Next
                                                                                                ' The select button is clicked even when nothing
                                                                                                ' matched, and then whatever row was already current
                                                                                                ' is the one returned.
                                                                                                Busqueda.cmdSeleccionar_Registro.PerformClick()
                                                                                            End Sub))
    End Sub

    ''' <summary>The rows the last report shown on screen got.</summary>
    Private Shared Function Filas_Reporte(ByVal P As Programa) As DataTable
        ' Pumps pending messages, so work the preview click queued on the UI thread has run before
        ' the recorded reports are read.
        Application.DoEvents()
        ' The newest report is the last entry. With no report recorded the index is -1 and the
        ' lookup throws, which fails the test.
        Return P.Dialogos.Reportes(P.Dialogos.Reportes.Count - 1).Datos
    End Function

    ''' <summary>
    ''' Takes one provider through the whole toolbar cycle on frmCat_Proveedores: create, edit,
    ''' first/last navigation, search, preview and delete. The table is checked after each write.
    ''' </summary>
    <Fact>
    Public Sub Proveedores_Alta_Cambio_Movimiento_Busqueda_Vista_Previa_Y_Baja()
        ' Eight upper-case hex characters from a new GUID keep the name apart from seeded rows and
        ' earlier runs. Every WHERE Proveedor = filter in this test therefore touches only this
        ' test's row.
        Dim Nombre As String = "PROVEEDOR " & Guid.NewGuid.ToString("N").Substring(0, 8).ToUpper
        Try
            Using P As New Programa
                P.Principal.mnuCat_Proveedores.PerformClick()
                Dim F As EVNOBEX.frmCat_Proveedores = P.Activo(Of EVNOBEX.frmCat_Proveedores)()

                P.Principal.tbR_Nuevo.PerformClick()
                ' The number is read right after Nuevo, before anything is typed, because the form
                ' fills it in itself. Later asserts check that the saved row and the last record
                ' keep that number.
                Dim Numero As String = F.txtNum_Proveedor.Text
                F.txtProveedor.Text = Nombre
                F.txtRFC.Text = "XAXX010101000"
                F.txtDomicilio.Text = "DOMICILIO"
                F.txtContacto.Text = "CONTACTO"
                F.txtTelefono.Text = "555"
                P.Principal.tbR_Guardar.PerformClick()
                ' An empty message list means Guardar raised no validation or database error.
                Assert.Empty(P.Dialogos.Mensajes)
                Assert.Equal(Numero, CStr(Escalar("SELECT Num_Proveedor FROM Cat_Proveedores WHERE Proveedor = '" & Nombre & "'")))
                Assert.Equal(Nombre, F.txtProveedor.Text)

                P.Principal.tbR_Modificar.PerformClick()
                F.txtContacto.Text = "OTRO CONTACTO"
                P.Principal.tbR_Guardar.PerformClick()
                Assert.Equal("OTRO CONTACTO", CStr(Escalar("SELECT Contacto FROM Cat_Proveedores WHERE Proveedor = '" & Nombre & "'")))

                P.Principal.tbR_Inicial.PerformClick()
                Dim Primero As String = F.txtNum_Proveedor.Text
                ' Final is expected to land on the new provider, so its generated number must come
                ' after every other one. Primero is compared again afterwards to show that Inicial
                ' always returns to the same record.
                P.Principal.tbR_Final.PerformClick()
                Assert.Equal(Numero, F.txtNum_Proveedor.Text)
                P.Principal.tbR_Inicial.PerformClick()
                Assert.Equal(Primero, F.txtNum_Proveedor.Text)

                ' The search handler must be in place before tbR_Buscar opens the search form.
                Elegir(P, Nombre)
                P.Principal.tbR_Buscar.PerformClick()
                ' Lets the queued selection run, so the chosen record is loaded into the form
                ' before its fields are checked.
                Application.DoEvents()
                Assert.Equal(Nombre, F.txtProveedor.Text)

                P.Principal.tbR_Vista_Previa.PerformClick()
                Dim Filas As DataTable = Filas_Reporte(P)
                ' Assert.Single shows the preview holds only the record on screen, not the whole
                ' catalog.
                Assert.Equal(Nombre, CStr(Assert.Single(Filas.Rows)("Proveedor")))

                ' The queued Yes answers the delete confirmation. Both the question and the result
                ' notice then appear in Mensajes, in that order.
                P.Dialogos.Respuestas.Enqueue(DialogResult.Yes)
                P.Principal.tbR_Eliminar.PerformClick()
                Assert.Equal({"¿Desea eliminar este Proveedor?", "Proveedor eliminado"}, P.Dialogos.Mensajes)
                Assert.Equal(0, CInt(Escalar("SELECT COUNT(*) FROM Cat_Proveedores WHERE Proveedor = '" & Nombre & "'")))
            End Using
        Finally
            ' Runs even when an assertion failed midway, so an aborted run leaves no provider with
            ' this name behind. After a passing run it deletes nothing.
            Ejecutar("DELETE FROM Cat_Proveedores WHERE Proveedor = '" & Nombre & "'")
        End Try
    End Sub

    ''' <summary>
    ''' Checks that the form blocks two saves, one with an empty name and one with a number that
    ''' already exists, and that neither adds a row.
    ''' </summary>
    <Fact>
    Public Sub Proveedores_Sin_Nombre_O_Con_Numero_Repetido_No_Se_Guardan()
        ' The delete runs first so the seed can be repeated after an aborted run. The seeded row
        ' gives number 99901 an owner before the form tries to reuse it.
        Ejecutar("DELETE FROM Cat_Proveedores WHERE Num_Proveedor = '99901';" &
                 "INSERT INTO Cat_Proveedores (Num_Proveedor, Proveedor, RFC, Domicilio, Contacto, Telefono, Modifico) VALUES ('99901', 'PROVEEDOR EXISTENTE', '', '', '', '', '001')")
        Try
            Using P As New Programa
                P.Principal.mnuCat_Proveedores.PerformClick()
                Dim F As EVNOBEX.frmCat_Proveedores = P.Activo(Of EVNOBEX.frmCat_Proveedores)()
                Dim Antes As Integer = CInt(Escalar("SELECT COUNT(*) FROM Cat_Proveedores"))

                P.Principal.tbR_Nuevo.PerformClick()
                ' Saving straight after Nuevo, with the name still blank, produces the first
                ' message.
                P.Principal.tbR_Guardar.PerformClick()
                F.txtProveedor.Text = "PROVEEDOR REPETIDO"
                ' The name is typed first, so the blank-name check passes and the duplicate-number
                ' check is the one that fires.
                F.txtNum_Proveedor.Text = "99901"
                P.Principal.tbR_Guardar.PerformClick()
                ' Cerrar leaves the pending new record. Exactly two messages in the end shows it
                ' raised no prompt of its own.
                P.Principal.tbR_Cerrar.PerformClick()

                Assert.Equal(2, P.Dialogos.Mensajes.Count)
                Assert.Equal("'Proveedor'.- No permite espacios en blanco", P.Dialogos.Mensajes(0))
                Assert.StartsWith("Ya existe un proveedor con ese número", P.Dialogos.Mensajes(1))
                ' Antes was taken after the seed, so an equal count means neither rejected save
                ' wrote a row.
                Assert.Equal(Antes, CInt(Escalar("SELECT COUNT(*) FROM Cat_Proveedores")))
            End Using
        Finally
            Ejecutar("DELETE FROM Cat_Proveedores WHERE Num_Proveedor = '99901'")
        End Try
    End Sub

    ''' <summary>
    ''' The same cycle as providers, on frmCat_DES_EDU. Here it also steps with Siguiente and
    ''' Anterior and checks each position against the table's own ordering.
    ''' </summary>
    <Fact>
    Public Sub DES_EDU_Alta_Cambio_Movimiento_Busqueda_Vista_Previa_Y_Baja()
        ' "T" plus three hex characters gives a short key that is unlikely to clash with seeded
        ' numbers such as "01".
        Dim Numero As String = "T" & Guid.NewGuid.ToString("N").Substring(0, 3).ToUpper
        Try
            Using P As New Programa
                P.Principal.mnuCat_DES_EDU.PerformClick()
                Dim F As EVNOBEX.frmCat_DES_EDU = P.Activo(Of EVNOBEX.frmCat_DES_EDU)()

                P.Principal.tbR_Nuevo.PerformClick()
                F.txtNum_DES.Text = Numero
                F.txtDES.Text = "DES DE PRUEBA"
                P.Principal.tbR_Guardar.PerformClick()
                Assert.Empty(P.Dialogos.Mensajes)
                Assert.Equal("DES DE PRUEBA", CStr(Escalar("SELECT DES_EDU FROM Cat_DES_EDU WHERE Num_DES_EDU = '" & Numero & "'")))
                Assert.Equal(Numero, F.txtNum_DES.Text)

                P.Principal.tbR_Modificar.PerformClick()
                F.txtDES.Text = "DES MODIFICADA"
                P.Principal.tbR_Guardar.PerformClick()
                Assert.Equal("DES MODIFICADA", CStr(Escalar("SELECT DES_EDU FROM Cat_DES_EDU WHERE Num_DES_EDU = '" & Numero & "'")))

                P.Principal.tbR_Inicial.PerformClick()
                ' Each expected value comes from ordering by Num_DES_EDU, which is the order the
                ' form's navigation is checked against.
                Assert.Equal(CStr(Escalar("SELECT Num_DES_EDU FROM Cat_DES_EDU ORDER BY Num_DES_EDU LIMIT 1")), F.txtNum_DES.Text)
                P.Principal.tbR_Siguiente.PerformClick()
                ' LIMIT 1, 1 skips one row and takes the next, which is the second number in
                ' order. The seeded "01" and this test's key guarantee at least two rows.
                Assert.Equal(CStr(Escalar("SELECT Num_DES_EDU FROM Cat_DES_EDU ORDER BY Num_DES_EDU LIMIT 1, 1")), F.txtNum_DES.Text)
                P.Principal.tbR_Final.PerformClick()
                P.Principal.tbR_Anterior.PerformClick()
                ' Final and then Anterior lands on the second-to-last number, which DESC LIMIT 1,
                ' 1 returns. For example, with 01, 02 and T3F that is 02.
                Assert.Equal(CStr(Escalar("SELECT Num_DES_EDU FROM Cat_DES_EDU ORDER BY Num_DES_EDU DESC LIMIT 1, 1")), F.txtNum_DES.Text)

                Elegir(P, Numero)
                P.Principal.tbR_Buscar.PerformClick()
                Application.DoEvents()
                Assert.Equal("DES MODIFICADA", F.txtDES.Text)

                P.Principal.tbR_Vista_Previa.PerformClick()
                ' Only the record on screen reaches the preview, so the single row carries this
                ' test's number.
                Assert.Equal(Numero, CStr(Assert.Single(Filas_Reporte(P).Rows)("Num_DES_EDU")))

                P.Dialogos.Respuestas.Enqueue(DialogResult.Yes)
                P.Principal.tbR_Eliminar.PerformClick()
                Assert.Equal({"¿Desea eliminar este DES_EDU?", "DES_EDU eliminado"}, P.Dialogos.Mensajes)
                Assert.Equal(0, CInt(Escalar("SELECT COUNT(*) FROM Cat_DES_EDU WHERE Num_DES_EDU = '" & Numero & "'")))
            End Using
        Finally
            Ejecutar("DELETE FROM Cat_DES_EDU WHERE Num_DES_EDU = '" & Numero & "'")
        End Try
    End Sub

    ''' <summary>The seeded DES/EDU 01 holds the seeded dependencia.</summary>
    <Fact>
    Public Sub DES_EDU_Con_Numero_Repetido_O_En_Uso_Se_Rechaza()
        ' Nothing is written when the checks pass, so this test has no Finally cleanup. The seeded
        ' "01" row serves both as the duplicate key and as the record in use.
        Using P As New Programa
            P.Principal.mnuCat_DES_EDU.PerformClick()
            Dim F As EVNOBEX.frmCat_DES_EDU = P.Activo(Of EVNOBEX.frmCat_DES_EDU)()
            Dim Antes As Integer = CInt(Escalar("SELECT COUNT(*) FROM Cat_DES_EDU"))

            P.Principal.tbR_Nuevo.PerformClick()
            ' "01" already belongs to the seeded DES/EDU, so this save is the duplicate case.
            F.txtNum_DES.Text = "01"
            F.txtDES.Text = "DES REPETIDA"
            P.Principal.tbR_Guardar.PerformClick()
            ' Cerrar drops the rejected new record, so the search can load a stored one.
            P.Principal.tbR_Cerrar.PerformClick()

            Elegir(P, "01")
            P.Principal.tbR_Buscar.PerformClick()
            Application.DoEvents()
            P.Dialogos.Respuestas.Enqueue(DialogResult.Yes)
            ' The queued Yes answers the confirmation. The database then refuses the delete
            ' because a dependencia still points at this DES/EDU.
            P.Principal.tbR_Eliminar.PerformClick()

            ' Mensajes(1) is the confirmation question and is not checked. The third message is
            ' the database's foreign-key error passed on to the user.
            Assert.Equal(3, P.Dialogos.Mensajes.Count)
            Assert.StartsWith("Ya existe un DES/EDU con ese número", P.Dialogos.Mensajes(0))
            Assert.Contains("foreign key", P.Dialogos.Mensajes(2))
            Assert.Equal(Antes, CInt(Escalar("SELECT COUNT(*) FROM Cat_DES_EDU")))
            ' The form still shows "01", so the failed delete neither removed the record nor moved
            ' off it.
            Assert.Equal("01", F.txtNum_DES.Text)
        End Using
    End Sub

    ''' <summary>Picks the first item of a combo whose text starts with Texto.</summary>
    Private Shared Sub Seleccionar(ByVal Combo As ComboBox, ByVal Texto As String)
        ' Items are matched by their ToString text, so a prefix such as "01-" selects an entry by
        ' its code, whatever description follows.
        For i As Integer = 0 To Combo.Items.Count - 1
            ' Both statements belong to the single-line If, so the loop stops at the first match
            ' and any later match is never selected.
            If Combo.Items(i).ToString.StartsWith(Texto) Then Combo.SelectedIndex = i : Return
        Next
        ' When no item matches, the test fails at once with the missing text as the message,
        ' instead of saving with the previous selection.
        Throw New ArgumentException(Texto)
    End Sub

    ''' <summary>
    ''' Drives frmCat_Dependencias through the record cycle and then through its child lists: a
    ''' subdependencia, a function's program and a subprogram. All of them are removed before the
    ''' dependencia itself.
    ''' </summary>
    <Fact>
    Public Sub Dependencias_Con_Subdependencias_Funciones_Y_Subprogramas()
        ' Random.Next excludes its upper bound, so the number runs from 90000 to 99998. It is not
        ' guaranteed unique, which is one reason Limpiar also runs before the seed.
        Dim Numero As String = CStr(New Random().Next(90000, 99999))
        ' Rows are deleted children first: the link tables and subdependencias before the
        ' dependencia, and programs before the function they reference. That order keeps foreign
        ' keys from blocking the cleanup.
        Dim Limpiar As String =
            "DELETE FROM Cat_Dependencias_Funciones WHERE Id_Funcion IN (SELECT Id_Funcion FROM Cat_Funciones WHERE Funcion = 'FUNCION DE DEPENDENCIAS');" &
            "DELETE FROM Cat_Dependencias_Subprogramas WHERE Id_Subprograma IN (SELECT Id_Subprograma FROM Cat_Subprogramas WHERE Num_Subprograma = 'Z91');" &
            "DELETE FROM Cat_Subdependencias WHERE Id_Dependencia IN (SELECT Id_Dependencia FROM Cat_Dependencias WHERE Num_Dependencia = '" & Numero & "');" &
            "DELETE FROM Cat_Dependencias WHERE Num_Dependencia = '" & Numero & "';" &
            "DELETE FROM Cat_Programas WHERE Num_Programa = 'Z91'; DELETE FROM Cat_Subprogramas WHERE Num_Subprograma = 'Z91';" &
            "DELETE FROM Cat_Funciones WHERE Funcion = 'FUNCION DE DEPENDENCIAS';"
        ' Seeds a function, one program of it and a subprogram, the last two under the fixed key
        ' Z91, for the tabs to offer later. Running Limpiar first makes the seed repeatable.
        Ejecutar(Limpiar &
            "INSERT INTO Cat_Funciones (Funcion, Modifico) VALUES ('FUNCION DE DEPENDENCIAS', '001');" &
            "INSERT INTO Cat_Programas (Num_Programa, Programa, Id_Funcion, Estatus, Modifico) SELECT 'Z91', 'PROGRAMA DE DEPENDENCIAS', Id_Funcion, 'ACTIVO', '001' FROM Cat_Funciones WHERE Funcion = 'FUNCION DE DEPENDENCIAS';" &
            "INSERT INTO Cat_Subprogramas (Num_Subprograma, Subprograma, Nivel_Academico, Modifico) VALUES ('Z91', 'SUBPROGRAMA DE DEPENDENCIAS', 1, '001')")
        Try
            Using P As New Programa
                P.Principal.mnuCat_Dependencias.PerformClick()
                Dim F As EVNOBEX.frmCat_Dependencias = P.Activo(Of EVNOBEX.frmCat_Dependencias)()

                P.Principal.tbR_Nuevo.PerformClick()
                ' Choosing the "01-" entry is expected to store Id_DES_EDU 1, and the query below
                ' depends on that.
                Seleccionar(F.cboDES_EDU, "01-")
                F.txtNum_Dependencia.Text = Numero
                F.txtDependencia.Text = "DEPENDENCIA " & Numero
                F.txtTitular.Text = "TITULAR"
                F.txtTitular_Cargo.Text = "DIRECTOR"
                F.txtAdministrador.Text = "ADMINISTRADOR"
                F.txtAdministrador_Cargo.Text = "JEFE"
                F.txtCuenta.Text = "123"
                P.Principal.tbR_Guardar.PerformClick()
                Assert.Empty(P.Dialogos.Mensajes)
                ' Filtering on both the number and Id_DES_EDU 1 also shows that the combo
                ' selection was saved.
                Dim Id As String = CStr(Escalar("SELECT Id_Dependencia FROM Cat_Dependencias WHERE Num_Dependencia = '" & Numero & "' AND Id_DES_EDU = 1"))
                Assert.Equal(Id, F.txtId_Dependencia.Text)

                P.Principal.tbR_Modificar.PerformClick()
                F.txtTitular.Text = "OTRO TITULAR"
                P.Principal.tbR_Guardar.PerformClick()
                Assert.Equal("OTRO TITULAR", CStr(Escalar("SELECT Titular FROM Cat_Dependencias WHERE Id_Dependencia = " & Id)))

                P.Principal.tbR_Inicial.PerformClick()
                ' Both sides go through CInt, so the lowest Num_Dependencia in the table and the
                ' text box are compared as numbers, not as text.
                Assert.Equal(CInt(Escalar("SELECT Num_Dependencia FROM Cat_Dependencias ORDER BY Num_Dependencia LIMIT 1")), CInt(F.txtNum_Dependencia.Text))
                P.Principal.tbR_Final.PerformClick()
                Assert.Equal(CInt(Escalar("SELECT Num_Dependencia FROM Cat_Dependencias ORDER BY Num_Dependencia DESC LIMIT 1")), CInt(F.txtNum_Dependencia.Text))

                Elegir(P, Numero)
                P.Principal.tbR_Buscar.PerformClick()
                Application.DoEvents()
                Assert.Equal(Id, F.txtId_Dependencia.Text)

                P.Principal.tbR_Vista_Previa.PerformClick()
                Assert.Equal("OTRO TITULAR", CStr(Assert.Single(Filas_Reporte(P).Rows)("Titular")))

                ' A subdependencia: added, then consulted and changed.
                P.Dialogos.Cuando(Of EVNOBEX.frmCat_Subdependencias)(Sub(S) S.BeginInvoke(Sub()
                                                                                            ' One handler serves both openings. An empty form
                                                                                            ' means Agregar, so the fields are filled. A filled
                                                                                            ' form means Consultar, where the first cmdAccion
                                                                                            ' click switches to editing before the titular is
                                                                                            ' changed.
                                                                                            If S.txtSubdependencia.Text = "" Then
                                                                                                S.txtNum_Subdependencia.Text = "01"
                                                                                                S.txtSubdependencia.Text = "SUBDEPENDENCIA"
                                                                                                S.txtTitular.Text = "TITULAR SUB"
                                                                                            Else
                                                                                                S.cmdAccion.PerformClick()
                                                                                                S.txtTitular.Text = "TITULAR CAMBIADO"
                                                                                            End If
                                                                                            ' In either case, this last cmdAccion click saves.
                                                                                            S.cmdAccion.PerformClick()
                                                                                        End Sub))
                ' cmdSub_Agregar needs a stored dependencia, which is why it comes after the save
                ' and the search.
                F.cmdSub_Agregar.PerformClick()
                ' The administrator was never typed in the subdependencia form, so this checks
                ' that the subdependencia takes the dependencia's administrator.
                Assert.Equal("ADMINISTRADOR", CStr(Escalar("SELECT Administrador FROM Cat_Subdependencias WHERE Id_Dependencia = " & Id & " AND Subdependencia = 'SUBDEPENDENCIA'")))
                Assert.Equal(1, F.Grid_Subdependencias.Rows.Count)
                ' Consultar acts on the grid's current row, so a cell of the only row is made
                ' current first.
                F.Grid_Subdependencias.CurrentCell = F.Grid_Subdependencias.Rows(0).Cells("Subdependencia")
                F.cmdSub_Consultar.PerformClick()
                Assert.Equal("TITULAR CAMBIADO", CStr(Escalar("SELECT Titular FROM Cat_Subdependencias WHERE Id_Dependencia = " & Id)))

                ' A function's program and a subprogram given to the dependencia, on their tab.
                F.TabControl1.SelectedTab = F.tabFunciones
                P.Dialogos.Cuando(Of EVNOBEX.frmSel_FuncionesProgramas)(Sub(S) S.BeginInvoke(Sub()
                                                                                               ' Picks the combo's last entry, which this test
                                                                                               ' expects to be the seeded function (the
                                                                                               ' program-name assert below depends on it).
                                                                                               ' Seleccionar gets that item's full text as the
                                                                                               ' prefix.
                                                                                               Seleccionar(S.cboFunciones, S.cboFunciones.Items(S.cboFunciones.Items.Count - 1).ToString)
                                                                                               ' Ticks the first program listed for that function
                                                                                               ' before adding.
                                                                                               S.lstProgramas.SetItemChecked(0, True)
                                                                                               S.cmdAgregar.PerformClick()
                                                                                           End Sub))
                F.cmdFuncion_Agregar.PerformClick()
                Assert.Equal("PROGRAMA DE DEPENDENCIAS", CStr(Assert.Single(F.Grid_Funciones.Rows.Cast(Of DataGridViewRow)).Cells("Programa").Value))

                P.Dialogos.Cuando(Of EVNOBEX.frmSel_Subprogramas)(Sub(S) S.BeginInvoke(Sub()
                                                                                         ' Typing the name filters the list, so the seeded
                                                                                         ' subprogram is the first row and its OK box is the
                                                                                         ' one ticked.
                                                                                         S.txtSubprograma.Text = "SUBPROGRAMA DE DEPENDENCIAS"
                                                                                         S.Grid_Subprogramas.Rows(0).Cells("OK").Value = True
                                                                                         S.cmdAgregar.PerformClick()
                                                                                     End Sub))
                F.cmdSubprograma_Agregar.PerformClick()
                Assert.Equal("Z91", CStr(Assert.Single(F.Grid_Subprogramas.Rows.Cast(Of DataGridViewRow)).Cells("Num_Subprograma").Value))
                Assert.Empty(P.Dialogos.Mensajes)

                ' Everything taken off again, then the dependencia itself.
                P.Dialogos.Predeterminada = DialogResult.Yes
                ' From here every confirmation gets the default Yes, so no answers have to be
                ' queued. Each removal acts on the current grid row, which is why a cell is made
                ' current before every click.
                F.Grid_Funciones.CurrentCell = F.Grid_Funciones.Rows(0).Cells("Programa")
                F.cmdFuncion_Eliminar.PerformClick()
                F.Grid_Subprogramas.CurrentCell = F.Grid_Subprogramas.Rows(0).Cells("Subprograma")
                F.cmdSubprograma_Eliminar.PerformClick()
                F.TabControl1.SelectedTab = F.tabDatos
                F.Grid_Subdependencias.CurrentCell = F.Grid_Subdependencias.Rows(0).Cells("Subdependencia")
                ' Deleting a subdependencia opens its form again, and cmdAccion there confirms the
                ' removal.
                P.Dialogos.Cuando(Of EVNOBEX.frmCat_Subdependencias)(Sub(S) S.BeginInvoke(Sub() S.cmdAccion.PerformClick()))
                F.cmdSub_Eliminar.PerformClick()
                ' All three child grids have to be empty before the dependencia itself is deleted.
                Assert.Equal(0, F.Grid_Funciones.Rows.Count + F.Grid_Subprogramas.Rows.Count + F.Grid_Subdependencias.Rows.Count)
                P.Principal.tbR_Eliminar.PerformClick()
                Assert.Contains("Subdependencia eliminada", P.Dialogos.Mensajes)
                ' The last message must be the dependencia's own notice. The Contains above only
                ' checks that the subdependencia notice appeared somewhere.
                Assert.Equal("Dependencia eliminada", P.Dialogos.Mensajes(P.Dialogos.Mensajes.Count - 1))
                Assert.Equal(0, CInt(Escalar("SELECT COUNT(*) FROM Cat_Dependencias WHERE Num_Dependencia = '" & Numero & "'")))
            End Using
        Finally
            ' Limpiar is the same script that ran before the test, so leftovers go whether the
            ' test passed or not.
            Ejecutar(Limpiar)
        End Try
    End Sub

    ''' <summary>The seeded dependencia 001 holds the seeded administrator.</summary>
    <Fact>
    Public Sub Dependencias_Con_Numero_Repetido_En_Uso_O_Subdependencia_Sin_Numero_Se_Rechazan()
        ' 91234 is the number of the existing dependencia. Deleting it first keeps the insert from
        ' failing after an aborted run.
        Dim Limpiar As String = "DELETE FROM Cat_Dependencias WHERE Num_Dependencia = '91234';"
        Ejecutar(Limpiar & "INSERT INTO Cat_Dependencias (Id_DES_EDU, Num_Dependencia, Dependencia, Titular, Titular_Cargo, Titular_Correo, Administrador, Administrador_Cargo, Administrador_Correo, Telefonos, Num_Cuenta, Modifico) " &
                 "VALUES (1, '91234', 'DEPENDENCIA EXISTENTE', 'T', 'T', '', 'A', 'A', '', '', '1', '001')")
        Try
            Using P As New Programa
                P.Principal.mnuCat_Dependencias.PerformClick()
                Dim F As EVNOBEX.frmCat_Dependencias = P.Activo(Of EVNOBEX.frmCat_Dependencias)()
                ' Both counts are taken after the seed, so the final comparisons show that the
                ' rejected actions wrote nothing.
                Dim Antes As Integer = CInt(Escalar("SELECT COUNT(*) FROM Cat_Dependencias"))
                Dim Subdependencias As Integer = CInt(Escalar("SELECT COUNT(*) FROM Cat_Subdependencias"))

                P.Principal.tbR_Nuevo.PerformClick()
                Seleccionar(F.cboDES_EDU, "01-")
                F.txtNum_Dependencia.Text = "91234"
                ' Every required text box gets "1", so the repeated number is the only thing wrong
                ' with this save.
                For Each Campo As Control In {F.txtDependencia, F.txtTitular, F.txtTitular_Cargo, F.txtAdministrador, F.txtAdministrador_Cargo, F.txtCuenta}
                    Campo.Text = "1"
                Next
                P.Principal.tbR_Guardar.PerformClick()
                P.Principal.tbR_Cerrar.PerformClick()

                ' Elegir matches whole cell text, so this picks the topmost row with a cell equal
                ' to "DEPENDENCIA".
                Elegir(P, "DEPENDENCIA")
                P.Principal.tbR_Buscar.PerformClick()
                Application.DoEvents()
                P.Dialogos.Respuestas.Enqueue(DialogResult.Yes)
                P.Principal.tbR_Eliminar.PerformClick()

                ' cmdAccion with no number gives the missing-number message. Cancel then closes
                ' the form, since nothing was saved.
                P.Dialogos.Cuando(Of EVNOBEX.frmCat_Subdependencias)(Sub(S) S.BeginInvoke(Sub()
                                                                                            S.cmdAccion.PerformClick()
                                                                                            S.cmdCancelar.PerformClick()
                                                                                        End Sub))
                F.cmdSub_Agregar.PerformClick()

                ' Mensajes(1) is the delete confirmation and is not checked. The others are the
                ' duplicate, in-use and missing-number messages, in the order the actions ran.
                Assert.Equal(4, P.Dialogos.Mensajes.Count)
                Assert.StartsWith("Ya existe una dependencia con ese número", P.Dialogos.Mensajes(0))
                Assert.StartsWith("La dependencia está en uso, no se puede eliminar", P.Dialogos.Mensajes(2))
                Assert.Equal("Falta especificar el Num. de Subdependencia", P.Dialogos.Mensajes(3))
                Assert.Equal(Antes, CInt(Escalar("SELECT COUNT(*) FROM Cat_Dependencias")))
                Assert.Equal(Subdependencias, CInt(Escalar("SELECT COUNT(*) FROM Cat_Subdependencias")))
                ' The main window is enabled again once every dialog is gone.
                Assert.True(P.Principal.Enabled)
            End Using
        Finally
            Ejecutar(Limpiar)
        End Try
    End Sub

    ''' <summary>
    ''' The record cycle for frmCat_Funciones, plus its policies. Policies are edited inline through
    ''' the form's text boxes and grid, not in a dialog.
    ''' </summary>
    <Fact>
    Public Sub Funciones_Y_Sus_Politicas_Institucionales()
        Dim Nombre As String = "FUNCION " & Guid.NewGuid.ToString("N").Substring(0, 8).ToUpper
        ' LIKE with the name as a prefix also removes the row after its rename to Nombre & " B".
        ' The policy is deleted first because it belongs to the function.
        Dim Limpiar As String = "DELETE FROM Cat_Politicas_Institucionales WHERE Num_Politica = 'T.91';" &
                                "DELETE FROM Cat_Funciones WHERE Funcion LIKE '" & Nombre & "%';"
        Try
            Using P As New Programa
                P.Principal.mnuCat_Funciones.PerformClick()
                Dim F As EVNOBEX.frmCat_Funciones = P.Activo(Of EVNOBEX.frmCat_Funciones)()

                P.Principal.tbR_Nuevo.PerformClick()
                F.txtFuncion.Text = Nombre
                P.Principal.tbR_Guardar.PerformClick()
                Assert.Empty(P.Dialogos.Mensajes)
                Dim Id As String = CStr(Escalar("SELECT Id_Funcion FROM Cat_Funciones WHERE Funcion = '" & Nombre & "'"))
                Assert.Equal(Id, F.txtId_Funcion.Text)

                P.Principal.tbR_Modificar.PerformClick()
                F.txtFuncion.Text = Nombre & " B"
                P.Principal.tbR_Guardar.PerformClick()
                Assert.Equal(Nombre & " B", CStr(Escalar("SELECT Funcion FROM Cat_Funciones WHERE Id_Funcion = " & Id)))
                ' The Id stays the same after the rename, so the update edited the row in place.
                Assert.Equal(Id, F.txtId_Funcion.Text)

                P.Principal.tbR_Inicial.PerformClick()
                ' Navigation here follows Id_Funcion, checked against MIN and MAX.
                Assert.Equal(CStr(Escalar("SELECT MIN(Id_Funcion) FROM Cat_Funciones")), F.txtId_Funcion.Text)
                P.Principal.tbR_Final.PerformClick()
                Assert.Equal(CStr(Escalar("SELECT MAX(Id_Funcion) FROM Cat_Funciones")), F.txtId_Funcion.Text)
                P.Principal.tbR_Inicial.PerformClick()

                Elegir(P, Nombre & " B")
                P.Principal.tbR_Buscar.PerformClick()
                Application.DoEvents()
                Assert.Equal(Id, F.txtId_Funcion.Text)

                P.Principal.tbR_Vista_Previa.PerformClick()
                Assert.Equal(Nombre & " B", CStr(Assert.Single(Filas_Reporte(P).Rows)("Funcion")))

                ' A policy of the function: added, changed and taken off.
                F.txtNum_Politica.Text = "T.91"
                F.txtPolitica.Text = "POLITICA"
                ' The policy is added from the number and text typed in the two boxes.
                F.cmdPolitica_Agregar.PerformClick()
                Assert.Equal(1, F.Grid_Politicas.Rows.Count)
                F.Grid_Politicas.CurrentCell = F.Grid_Politicas.Rows(0).Cells("Politica")
                ' What a click on the row copies into the boxes.
                F.txtNum_Politica.Text = CStr(F.Grid_Politicas.CurrentRow.Cells("Num_Politica").Value)
                F.txtPolitica.Text = "POLITICA CAMBIADA"
                ' Modificar identifies the policy by the number in txtNum_Politica, which is why
                ' it was copied above. The query can filter on Id_Funcion alone because the
                ' function has only this policy.
                F.cmdPolitica_Modificar.PerformClick()
                Assert.Equal("POLITICA CAMBIADA", CStr(Escalar("SELECT Politica FROM Cat_Politicas_Institucionales WHERE Id_Funcion = " & Id)))
                ' One Yes answers the policy's confirmation. Another Yes is queued before the
                ' function is deleted.
                P.Dialogos.Respuestas.Enqueue(DialogResult.Yes)
                F.Grid_Politicas.CurrentCell = F.Grid_Politicas.Rows(0).Cells("Politica")
                F.cmdPolitica_Eliminar.PerformClick()
                Assert.Equal(0, F.Grid_Politicas.Rows.Count)

                P.Dialogos.Respuestas.Enqueue(DialogResult.Yes)
                P.Principal.tbR_Eliminar.PerformClick()
                ' Only the last message is checked; the earlier ones are the confirmations and the
                ' policy notice.
                Assert.Equal("Función eliminada", P.Dialogos.Mensajes(P.Dialogos.Mensajes.Count - 1))
                Assert.Equal(0, CInt(Escalar("SELECT COUNT(*) FROM Cat_Funciones WHERE Id_Funcion = " & Id)))
            End Using
        Finally
            Ejecutar(Limpiar)
        End Try
    End Sub

    <Fact>
    Public Sub Funciones_Repetida_En_Uso_O_Politica_Sin_Numero_Se_Rechazan()
        ' Program Z92 references the seeded function, which keeps the function in use.
        Dim Limpiar As String = "DELETE FROM Cat_Programas WHERE Num_Programa = 'Z92'; DELETE FROM Cat_Funciones WHERE Funcion = 'FUNCION EN USO';"
        Ejecutar(Limpiar & "INSERT INTO Cat_Funciones (Funcion, Modifico) VALUES ('FUNCION EN USO', '001');" &
                 "INSERT INTO Cat_Programas (Num_Programa, Programa, Id_Funcion, Estatus, Modifico) SELECT 'Z92', 'PROGRAMA', Id_Funcion, 'ACTIVO', '001' FROM Cat_Funciones WHERE Funcion = 'FUNCION EN USO'")
        Try
            Using P As New Programa
                P.Principal.mnuCat_Funciones.PerformClick()
                Dim F As EVNOBEX.frmCat_Funciones = P.Activo(Of EVNOBEX.frmCat_Funciones)()
                Dim Antes As Integer = CInt(Escalar("SELECT COUNT(*) FROM Cat_Funciones"))

                P.Principal.tbR_Nuevo.PerformClick()
                F.txtFuncion.Text = "FUNCION EN USO"
                ' The name is already taken, so Guardar gives "La Función ya existe".
                P.Principal.tbR_Guardar.PerformClick()
                P.Principal.tbR_Cerrar.PerformClick()

                Elegir(P, "FUNCION EN USO")
                P.Principal.tbR_Buscar.PerformClick()
                Application.DoEvents()
                P.Dialogos.Respuestas.Enqueue(DialogResult.Yes)
                P.Principal.tbR_Eliminar.PerformClick()

                F.txtPolitica.Text = "POLITICA SIN NUMERO"
                ' No number was typed, so the policy is refused with the missing-number message.
                F.cmdPolitica_Agregar.PerformClick()

                ' The four messages are the duplicate, the delete confirmation, the database's
                ' foreign-key error and the missing policy number.
                Assert.Equal(4, P.Dialogos.Mensajes.Count)
                Assert.StartsWith("La Función ya existe", P.Dialogos.Mensajes(0))
                Assert.Contains("foreign key", P.Dialogos.Mensajes(2))
                Assert.Equal("Falta especificar el Num. de Política", P.Dialogos.Mensajes(3))
                Assert.Equal(Antes, CInt(Escalar("SELECT COUNT(*) FROM Cat_Funciones")))
                ' The function is still loaded after the refused delete.
                Assert.Equal("FUNCION EN USO", F.txtFuncion.Text)
            End Using
        Finally
            Ejecutar(Limpiar)
        End Try
    End Sub

    ''' <summary>Each form of type T that opens gets the next of Pasos, run from its own loop.</summary>
    Private Shared Function En_Orden(Of T As Form)(ByVal P As Programa) As Queue(Of Action(Of T))
        ' The returned queue and the registered handler share Pasos, so steps can be enqueued
        ' after this call. Each step must be in place before the click that opens its form,
        ' because Dequeue on an empty queue throws.
        Dim Pasos As New Queue(Of Action(Of T))
        ' BeginInvoke runs the step from the form's message loop, once the dialog is up. Each
        ' opening uses one step, so steps pair with openings in order.
        P.Dialogos.Cuando(Of T)(Sub(Forma) Forma.BeginInvoke(Sub() Pasos.Dequeue()(Forma)))
        Return Pasos
    End Function

    ''' <summary>The text boxes the lines of action and challenges are typed in.</summary>
    Private Shared Function Textos(ByVal P As Programa) As Queue(Of String)
        Dim Cola As New Queue(Of String)
        ' Each multi-text input that opens takes the next string, types it and accepts. As with
        ' En_Orden, an opening with an empty queue throws.
        P.Dialogos.Cuando(Of EVNOBEX.frmInput_MultiTextbox)(Sub(M) M.BeginInvoke(Sub()
                                                                                    M.txtValor.Text = Cola.Dequeue
                                                                                    M.cmdAceptar.PerformClick()
                                                                                End Sub))
        Return Cola
    End Function

    ''' <summary>
    ''' Deletes children first (lines, challenges, subprograms), then programs 91 to 93 of gestion 1
    ''' and the test function. The last statement sets gestion 1 back to 'PA', which the 2010-2014
    ''' test changes.
    ''' </summary>
    Private Const Limpiar_PA As String =
        "DELETE FROM Vision_Estrategica_PA_Linea WHERE Id_Gestion = 1 AND Id_Programa IN (91, 92, 93);" &
        "DELETE FROM Vision_Estrategica_PA_Reto WHERE Id_Gestion = 1 AND Id_Programa IN (91, 92, 93);" &
        "DELETE FROM Vision_Estrategica_PA_Subprograma WHERE Id_Gestion = 1 AND Id_Programa IN (91, 92, 93);" &
        "DELETE FROM Vision_Estrategica_PA WHERE Id_Gestion = 1 AND Id_Programa IN (91, 92, 93);" &
        "DELETE FROM Cat_Funciones WHERE Funcion = 'FUNCION DE VISION';" &
        "UPDATE Cat_Gestiones SET VisionEstrategica_PA = 'PA' WHERE Id_Gestion = 1;"

    Private Shared Sub Preparar_PA(ByVal Sql As String)
        ' The seeded program 92, 'PROGRAMA EXISTENTE', uses the seeded function. Sql is appended
        ' after it, so extra seeds can refer to program 92.
        Ejecutar(Limpiar_PA & "INSERT INTO Cat_Funciones (Funcion, Modifico) VALUES ('FUNCION DE VISION', '001');" &
                 "INSERT INTO Vision_Estrategica_PA (Id_Gestion, Id_Programa, Programa, Id_Funcion, Atributo, Id_Objetivo_Gral, Objetivo_Gral, Modifico) " &
                 "SELECT 1, 92, 'PROGRAMA EXISTENTE', Id_Funcion, 'ATRIBUTO', '92.1', 'OBJETIVO', '001' FROM Cat_Funciones WHERE Funcion = 'FUNCION DE VISION';" & Sql)
    End Sub

    ''' <summary>
    ''' Covers frmVision_Estrategica_PA for gestion 1: a program, then a subprogram with one line of
    ''' action and one challenge, each changed and then removed again.
    ''' </summary>
    <Fact>
    Public Sub Vision_Estrategica_PA_Programa_Subprograma_Lineas_Y_Retos()
        Preparar_PA("")
        Try
            Using P As New Programa
                ' Both handlers are registered before the menu click, so every dialog that opens
                ' finds its handler.
                Dim Lineas As Queue(Of String) = Textos(P)
                Dim Dialogo As Queue(Of Action(Of EVNOBEX.frmVision_Estrategica_PA_Programas)) = En_Orden(Of EVNOBEX.frmVision_Estrategica_PA_Programas)(P)
                P.Principal.mnuVision_Estrategica_PA_2010.PerformClick()
                Dim F As EVNOBEX.frmVision_Estrategica_PA = P.Activo(Of EVNOBEX.frmVision_Estrategica_PA)()

                P.Principal.tbR_Nuevo.PerformClick()
                F.txtId_Programa.Text = "91"
                F.txtPrograma.Text = "PROGRAMA NUEVO"
                Seleccionar(F.cboFunciones, "FUNCION DE VISION")
                F.txtAtributo.Text = "ATRIBUTO"
                F.txtId_Objetivo_Gral.Text = "91.1"
                F.txtObjetivo_Gral.Text = "OBJETIVO GENERAL"
                P.Principal.tbR_Guardar.PerformClick()
                Assert.Empty(P.Dialogos.Mensajes)
                Assert.Equal("PROGRAMA NUEVO", CStr(Escalar("SELECT Programa FROM Vision_Estrategica_PA WHERE Id_Gestion = 1 AND Id_Programa = 91")))
                Assert.Equal("91", F.txtId_Programa.Text)

                P.Principal.tbR_Modificar.PerformClick()
                F.txtPrograma.Text = "PROGRAMA CAMBIADO"
                P.Principal.tbR_Guardar.PerformClick()
                Assert.Equal("PROGRAMA CAMBIADO", CStr(Escalar("SELECT Programa FROM Vision_Estrategica_PA WHERE Id_Gestion = 1 AND Id_Programa = 91")))

                P.Principal.tbR_Inicial.PerformClick()
                ' Inicial gives program 91 and Siguiente the seeded 92, so the test expects
                ' gestion 1 to hold no program below 91.
                Assert.Equal("91", F.txtId_Programa.Text)
                P.Principal.tbR_Siguiente.PerformClick()
                Assert.Equal("PROGRAMA EXISTENTE", F.txtPrograma.Text)
                Elegir(P, "PROGRAMA CAMBIADO")
                P.Principal.tbR_Buscar.PerformClick()
                Application.DoEvents()
                Assert.Equal("91", F.txtId_Programa.Text)

                ' A subprogram: added; then, consulted, given a line of action (changed) and a
                ' challenge, and changed itself.
                Dialogo.Enqueue(Sub(S)
                                    S.txtSubprograma.Text = "SUBPROGRAMA"
                                    S.txtObjetivo_Especifico.Text = "OBJETIVO ESPECIFICO"
                                    S.cmdAccion.PerformClick()
                                End Sub)
                F.cmdSub_Agregar.PerformClick()
                ' The new subprogram's id is the program id plus a sequence number, so the first
                ' subprogram of program 91 gets "91.1".
                Assert.Equal("91.1", CStr(Assert.Single(F.Grid_Subprogramas.Rows.Cast(Of DataGridViewRow)).Cells("Id_Subprograma").Value))

                ' The three text inputs opened below use these in order: add line, add challenge,
                ' modify line.
                Lineas.Enqueue("LINEA") : Lineas.Enqueue("RETO") : Lineas.Enqueue("LINEA CAMBIADA")
                Dialogo.Enqueue(Sub(S)
                                    S.TabControl1.SelectedTab = S.tabLineas
                                    S.cmdLinea_Agregar.PerformClick()
                                    S.Grid_Lineas.CurrentCell = S.Grid_Lineas.Rows(0).Cells("Linea_Estrategica")
                                    S.TabControl1.SelectedTab = S.tabRetos
                                    S.cmdReto_Agregar.PerformClick()
                                    S.TabControl1.SelectedTab = S.tabLineas
                                    ' Relies on the line row made current earlier. The queued
                                    ' "LINEA CAMBIADA" replaces its text.
                                    S.cmdLinea_Modificar.PerformClick()
                                    S.TabControl1.SelectedTab = S.tabSubprograma
                                    ' The first click enters edit mode and the second saves the
                                    ' changed objective.
                                    S.cmdAccion.PerformClick()
                                    S.txtObjetivo_Especifico.Text = "OBJETIVO CAMBIADO"
                                    S.cmdAccion.PerformClick()
                                End Sub)
                F.Grid_Subprogramas.CurrentCell = F.Grid_Subprogramas.Rows(0).Cells("Subprograma")
                F.cmdSub_Consultar.PerformClick()
                Assert.Empty(P.Dialogos.Mensajes)
                ' A line's key extends its subprogram's, so the first line of 91.1 is 91.1.1.
                Assert.Equal("LINEA CAMBIADA", CStr(Escalar("SELECT Linea_Estrategica FROM Vision_Estrategica_PA_Linea WHERE Id_Gestion = 1 AND Id_Programa = 91 AND Id_Subprograma = '91.1' AND Id_Linea_Estrategica = '91.1.1'")))
                Assert.Equal("RETO", CStr(Escalar("SELECT Reto FROM Vision_Estrategica_PA_Reto WHERE Id_Gestion = 1 AND Id_Programa = 91 AND Id_Subprograma = '91.1'")))
                Assert.Equal("OBJETIVO CAMBIADO", CStr(F.Grid_Subprogramas.Rows(0).Cells("Objetivo_Especifico").Value))

                P.Principal.tbR_Vista_Previa.PerformClick()
                Application.DoEvents()
                Assert.Equal("PROGRAMA CAMBIADO", CStr(Assert.Single(Filas_Reporte(P).Rows)("Programa")))

                ' All taken off again: the line and the challenge, the subprogram, the program.
                P.Dialogos.Predeterminada = DialogResult.Yes
                Dialogo.Enqueue(Sub(S)
                                    S.TabControl1.SelectedTab = S.tabLineas
                                    S.Grid_Lineas.CurrentCell = S.Grid_Lineas.Rows(0).Cells("Linea_Estrategica")
                                    S.cmdLinea_Eliminar.PerformClick()
                                    S.TabControl1.SelectedTab = S.tabRetos
                                    S.Grid_Retos.CurrentCell = S.Grid_Retos.Rows(0).Cells("Reto")
                                    S.cmdReto_Eliminar.PerformClick()
                                    S.TabControl1.SelectedTab = S.tabSubprograma
                                    ' Cancel closes the subprogram dialog without saving anything
                                    ' on the subprogram itself.
                                    S.cmdCancelar.PerformClick()
                                End Sub)
                F.cmdSub_Consultar.PerformClick()
                ' Deleting a subprogram opens the dialog again, and cmdAccion there confirms the
                ' deletion.
                Dialogo.Enqueue(Sub(S) S.cmdAccion.PerformClick())
                F.cmdSub_Eliminar.PerformClick()
                Assert.Equal(0, F.Grid_Subprogramas.Rows.Count)
                P.Principal.tbR_Eliminar.PerformClick()
                ' The expected text starts with a space, exactly as the form shows it.
                Assert.Equal(" Vision Estrategica PA eliminada", P.Dialogos.Mensajes(P.Dialogos.Mensajes.Count - 1))
                Assert.Contains("Subprograma eliminado", P.Dialogos.Mensajes)
                Assert.Equal(0, CInt(Escalar("SELECT COUNT(*) FROM Vision_Estrategica_PA WHERE Id_Gestion = 1 AND Id_Programa = 91")))
                ' Both child tables are checked for program 91 in every gestion.
                Assert.Equal(0, CInt(Escalar("SELECT (SELECT COUNT(*) FROM Vision_Estrategica_PA_Linea WHERE Id_Programa = 91) + (SELECT COUNT(*) FROM Vision_Estrategica_PA_Reto WHERE Id_Programa = 91)")))
            End Using
        Finally
            Ejecutar(Limpiar_PA)
        End Try
    End Sub

    <Fact>
    Public Sub Vision_Estrategica_PDI_Atributo_Objetivos_Y_Retos()
        ' "T" plus three hex characters keeps the attribute number apart from seeded ones. The
        ' objective number below is this key plus ".1".
        Dim Numero As String = "T" & Guid.NewGuid.ToString("N").Substring(0, 3).ToUpper
        Dim Limpiar As String = "DELETE FROM Vision_Estrategica_PDI_Objetivos WHERE Num_Objetivo = '" & Numero & ".1';" &
                                "DELETE FROM Vision_Estrategica_PDI_Retos WHERE Id_Atributo IN (SELECT Id_Atributo FROM Vision_Estrategica_PDI WHERE Num_Atributo = '" & Numero & "');" &
                                "DELETE FROM Vision_Estrategica_PDI WHERE Num_Atributo = '" & Numero & "';"
        Try
            Using P As New Programa
                ' One queue per dialog type, so objective steps and challenge steps are used
                ' independently.
                Dim Objetivos As Queue(Of Action(Of EVNOBEX.frmVision_Estrategica_PDI_Objetivos)) = En_Orden(Of EVNOBEX.frmVision_Estrategica_PDI_Objetivos)(P)
                Dim Retos As Queue(Of Action(Of EVNOBEX.frmVision_Estrategica_PDI_Retos)) = En_Orden(Of EVNOBEX.frmVision_Estrategica_PDI_Retos)(P)
                P.Principal.mnuVision_Estrategica_PDI_2018.PerformClick()
                Dim F As EVNOBEX.frmVision_Estrategica_PDI = P.Activo(Of EVNOBEX.frmVision_Estrategica_PDI)()

                P.Principal.tbR_Nuevo.PerformClick()
                F.txtNum_Atributo.Text = Numero
                F.txtAtributo.Text = "ATRIBUTO NUEVO"
                P.Principal.tbR_Guardar.PerformClick()
                Assert.Empty(P.Dialogos.Mensajes)
                Dim Id As String = CStr(Escalar("SELECT Id_Atributo FROM Vision_Estrategica_PDI WHERE Num_Atributo = '" & Numero & "'"))
                Assert.Equal(Id, F.txtId_Atributo.Text)

                P.Principal.tbR_Modificar.PerformClick()
                F.txtAtributo.Text = "ATRIBUTO CAMBIADO"
                P.Principal.tbR_Guardar.PerformClick()
                Assert.Equal("ATRIBUTO CAMBIADO", CStr(Escalar("SELECT Atributo FROM Vision_Estrategica_PDI WHERE Id_Atributo = " & Id)))

                P.Principal.tbR_Inicial.PerformClick()
                Assert.Equal(CStr(Escalar("SELECT Num_Atributo FROM Vision_Estrategica_PDI ORDER BY Num_Atributo LIMIT 1")), F.txtNum_Atributo.Text)
                P.Principal.tbR_Final.PerformClick()
                Assert.Equal(CStr(Escalar("SELECT Num_Atributo FROM Vision_Estrategica_PDI ORDER BY Num_Atributo DESC LIMIT 1")), F.txtNum_Atributo.Text)
                Elegir(P, Numero)
                P.Principal.tbR_Buscar.PerformClick()
                Application.DoEvents()
                Assert.Equal(Id, F.txtId_Atributo.Text)

                P.Principal.tbR_Vista_Previa.PerformClick()
                Assert.Equal("ATRIBUTO CAMBIADO", CStr(Assert.Single(Filas_Reporte(P).Rows)("Atributo")))

                ' An objective and a challenge: each added, then consulted and changed.
                Objetivos.Enqueue(Sub(O)
                                      ' The first opening comes from Agregar: the step fills the
                                      ' fields and saves.
                                      O.txtNum_Objetivo.Text = Numero & ".1"
                                      O.txtObjetivo.Text = "OBJETIVO"
                                      O.cmdAccion.PerformClick()
                                  End Sub)
                Objetivos.Enqueue(Sub(O)
                                      ' The second opening comes from Consultar: the first click
                                      ' enters edit mode and the last one saves.
                                      O.cmdAccion.PerformClick()
                                      O.txtObjetivo.Text = "OBJETIVO CAMBIADO"
                                      O.cmdAccion.PerformClick()
                                  End Sub)
                F.TabControl1.SelectedTab = F.tabObjetivos
                F.cmdObjetivo_Agregar.PerformClick()
                F.Grid_Objetivos.CurrentCell = F.Grid_Objetivos.Rows(0).Cells("Objetivo")
                ' Consultar opens the row made current just above.
                F.cmdObjetivo_Consultar.PerformClick()
                Assert.Equal("OBJETIVO CAMBIADO", CStr(Escalar("SELECT Objetivo FROM Vision_Estrategica_PDI_Objetivos WHERE Id_Atributo = " & Id)))

                Retos.Enqueue(Sub(R)
                                  R.txtNum_Reto.Text = "1"
                                  R.txtReto.Text = "RETO"
                                  R.cmdAccion.PerformClick()
                              End Sub)
                Retos.Enqueue(Sub(R)
                                  R.cmdAccion.PerformClick()
                                  R.txtReto.Text = "RETO CAMBIADO"
                                  R.cmdAccion.PerformClick()
                              End Sub)
                F.TabControl1.SelectedTab = F.tabRetos
                F.cmdReto_Agregar.PerformClick()
                F.Grid_Retos.CurrentCell = F.Grid_Retos.Rows(0).Cells("Reto")
                F.cmdReto_Consultar.PerformClick()
                Assert.Equal("RETO CAMBIADO", CStr(Escalar("SELECT Reto FROM Vision_Estrategica_PDI_Retos WHERE Id_Atributo = " & Id)))
                Assert.Empty(P.Dialogos.Mensajes)

                ' All taken off again.
                P.Dialogos.Predeterminada = DialogResult.Yes
                ' Deleting opens the challenge dialog once more, and cmdAccion there confirms.
                Retos.Enqueue(Sub(R) R.cmdAccion.PerformClick())
                F.Grid_Retos.CurrentCell = F.Grid_Retos.Rows(0).Cells("Reto")
                F.cmdReto_Eliminar.PerformClick()
                Objetivos.Enqueue(Sub(O) O.cmdAccion.PerformClick())
                F.TabControl1.SelectedTab = F.tabObjetivos
                F.Grid_Objetivos.CurrentCell = F.Grid_Objetivos.Rows(0).Cells("Objetivo")
                F.cmdObjetivo_Eliminar.PerformClick()
                Assert.Equal(0, F.Grid_Objetivos.Rows.Count + F.Grid_Retos.Rows.Count)
                P.Principal.tbR_Eliminar.PerformClick()
                ' FindAll keeps only the notices ending in "eliminado", in the order they were
                ' shown, and drops the confirmation questions.
                Assert.Equal({"Reto eliminado", "Objetivo eliminado", "Atributo eliminado"}, P.Dialogos.Mensajes.FindAll(Function(m) m.EndsWith("eliminado")))
                Assert.Equal(0, CInt(Escalar("SELECT COUNT(*) FROM Vision_Estrategica_PDI WHERE Num_Atributo = '" & Numero & "'")))
            End Using
        Finally
            Ejecutar(Limpiar)
        End Try
    End Sub

    <Fact>
    Public Sub Vision_Estrategica_PA_Repetido_En_Uso_O_Incompleto_Se_Rechaza()
        ' Program 92 gets subprogram 92.1 with a single line keyed 92.1.2, so 92.1.1 is unused.
        Preparar_PA("INSERT INTO Vision_Estrategica_PA_Subprograma (Id_Gestion, Id_Programa, Id_Subprograma, Subprograma, Reto, Objetivo_Especifico, Modifico) VALUES (1, 92, '92.1', 'SUBPROGRAMA', '', 'OBJETIVO', '001');" &
                    "INSERT INTO Vision_Estrategica_PA_Linea (Id_Gestion, Id_Programa, Id_Subprograma, Id_Linea_Estrategica, Linea_Estrategica, Id_Funcion, Modifico) VALUES (1, 92, '92.1', '92.1.2', 'LINEA', NULL, '001')")
        Try
            Using P As New Programa
                Dim Lineas As Queue(Of String) = Textos(P)
                Dim Dialogo As Queue(Of Action(Of EVNOBEX.frmVision_Estrategica_PA_Programas)) = En_Orden(Of EVNOBEX.frmVision_Estrategica_PA_Programas)(P)
                P.Principal.mnuVision_Estrategica_PA_2010.PerformClick()
                Dim F As EVNOBEX.frmVision_Estrategica_PA = P.Activo(Of EVNOBEX.frmVision_Estrategica_PA)()

                P.Principal.tbR_Nuevo.PerformClick()
                F.txtId_Programa.Text = "92"
                F.txtPrograma.Text = "PROGRAMA REPETIDO"
                Seleccionar(F.cboFunciones, "FUNCION DE VISION")
                F.txtAtributo.Text = "ATRIBUTO"
                F.txtId_Objetivo_Gral.Text = "92.1"
                F.txtObjetivo_Gral.Text = "OBJETIVO"
                ' Program 92 already exists, so the database rejects the insert and its "Duplicate
                ' entry" text is shown.
                P.Principal.tbR_Guardar.PerformClick()
                P.Principal.tbR_Cerrar.PerformClick()

                Elegir(P, "PROGRAMA EXISTENTE")
                P.Principal.tbR_Buscar.PerformClick()
                Application.DoEvents()
                ' Predeterminada Yes answers this confirmation and every later one.
                P.Dialogos.Predeterminada = DialogResult.Yes
                P.Principal.tbR_Eliminar.PerformClick()

                Dialogo.Enqueue(Sub(S)
                                    ' cmdAccion confirms, but the deletion is refused because the
                                    ' subprogram has a line. Cancel then closes the dialog, which
                                    ' is still open.
                                    S.cmdAccion.PerformClick()
                                    S.cmdCancelar.PerformClick()
                                End Sub)
                F.Grid_Subprogramas.CurrentCell = F.Grid_Subprogramas.Rows(0).Cells("Subprograma")
                F.cmdSub_Eliminar.PerformClick()
                Dialogo.Enqueue(Sub(S)
                                    ' No specific objective was typed, so saving is refused;
                                    ' Cancel closes the dialog.
                                    S.txtSubprograma.Text = "SUBPROGRAMA SIN OBJETIVO"
                                    S.cmdAccion.PerformClick()
                                    S.cmdCancelar.PerformClick()
                                End Sub)
                F.cmdSub_Agregar.PerformClick()
                ' The only line is the subprogram's second: a new one takes the next free key.
                Lineas.Enqueue("LINEA NUEVA")
                Dialogo.Enqueue(Sub(S)
                                    S.TabControl1.SelectedTab = S.tabLineas
                                    S.cmdLinea_Agregar.PerformClick()
                                    ' Closing the dialog directly is enough, because the input
                                    ' already saved the line.
                                    S.Close()
                                End Sub)
                F.cmdSub_Consultar.PerformClick()

                Dim M As List(Of String) = P.Dialogos.Mensajes
                ' Six messages arrive in action order; indices 1 and 3 are not checked.
                Assert.Equal(6, M.Count)
                Assert.StartsWith("Duplicate entry", M(0))
                Assert.StartsWith("El programa tiene subprogramas, no se puede eliminar", M(2))
                Assert.StartsWith("El subprograma tiene líneas de acción o retos, no se puede eliminar", M(4))
                Assert.Equal("Falta especificar el Objetivo Especifico", M(5))
                Assert.Equal("PROGRAMA EXISTENTE", CStr(Escalar("SELECT Programa FROM Vision_Estrategica_PA WHERE Id_Gestion = 1 AND Id_Programa = 92")))
                Assert.Equal(1, CInt(Escalar("SELECT COUNT(*) FROM Vision_Estrategica_PA_Subprograma WHERE Id_Gestion = 1 AND Id_Programa = 92")))
                ' With 92.1.2 the highest existing line, the new one gets 92.1.3. The next key
                ' follows the highest one and does not fill the gap at 92.1.1.
                Assert.Equal("LINEA NUEVA", CStr(Escalar("SELECT Linea_Estrategica FROM Vision_Estrategica_PA_Linea WHERE Id_Gestion = 1 AND Id_Programa = 92 AND Id_Linea_Estrategica = '92.1.3'")))
                Assert.True(P.Principal.Enabled)
            End Using
        Finally
            Ejecutar(Limpiar_PA)
        End Try
    End Sub

    ''' <summary>Gestiones of the PA 2010-2014 give each subprogram its challenge in frmVision_Estrategica_PA_Subprograma.</summary>
    <Fact>
    Public Sub Vision_Estrategica_PA_2010_2014_Subprograma_Con_Reto_Y_Lineas()
        ' After the standard seed, gestion 1 is switched to '2010-2014'. Limpiar_PA sets it back.
        Preparar_PA("UPDATE Cat_Gestiones SET VisionEstrategica_PA = '2010-2014' WHERE Id_Gestion = 1")
        Try
            Using P As New Programa
                Dim Lineas As Queue(Of String) = Textos(P)
                Dim Dialogo As Queue(Of Action(Of EVNOBEX.frmVision_Estrategica_PA_Subprograma)) = En_Orden(Of EVNOBEX.frmVision_Estrategica_PA_Subprograma)(P)
                P.Principal.mnuVision_Estrategica_PA_2010.PerformClick()
                Dim F As EVNOBEX.frmVision_Estrategica_PA = P.Activo(Of EVNOBEX.frmVision_Estrategica_PA)()
                Elegir(P, "PROGRAMA EXISTENTE")
                P.Principal.tbR_Buscar.PerformClick()
                Application.DoEvents()

                Dialogo.Enqueue(Sub(S)
                                    S.txtSubprograma.Text = "SUBPROGRAMA 2010"
                                    S.txtObjetivo_Especifico.Text = "OBJETIVO"
                                    ' The first save has no challenge, which produces "Falta
                                    ' especificar el Reto". The challenge is then typed, and the
                                    ' second click saves.
                                    S.cmdAccion.PerformClick()
                                    S.txtReto.Text = "RETO DEL SUBPROGRAMA"
                                    S.cmdAccion.PerformClick()
                                End Sub)
                F.cmdSub_Agregar.PerformClick()
                ' Because it is the only message, it also shows that the second save succeeded.
                Assert.Equal({"Falta especificar el Reto"}, P.Dialogos.Mensajes)
                Assert.Equal("RETO DEL SUBPROGRAMA", CStr(Assert.Single(F.Grid_Subprogramas.Rows.Cast(Of DataGridViewRow)).Cells("Reto").Value))

                Lineas.Enqueue("LINEA 2010")
                ' The same step adds the line and then deletes it, so the line is read inside the
                ' step and kept in Guardada for the assert after the dialog closes.
                Dim Guardada As String = Nothing
                Dialogo.Enqueue(Sub(S)
                                    S.TabControl1.SelectedTab = S.tabLineas
                                    S.cmdLinea_Agregar.PerformClick()
                                    ' The first line of subprogram 92.1 gets key 92.1.1.
                                    Guardada = CStr(Escalar("SELECT Linea_Estrategica FROM Vision_Estrategica_PA_Linea WHERE Id_Gestion = 1 AND Id_Programa = 92 AND Id_Linea_Estrategica = '92.1.1'"))
                                    S.Grid_Lineas.CurrentCell = S.Grid_Lineas.Rows(0).Cells("Linea_Estrategica")
                                    S.cmdLinea_Eliminar.PerformClick()
                                    S.TabControl1.SelectedTab = S.tabSubprograma
                                    S.cmdCancelar.PerformClick()
                                End Sub)
                P.Dialogos.Predeterminada = DialogResult.Yes
                F.Grid_Subprogramas.CurrentCell = F.Grid_Subprogramas.Rows(0).Cells("Subprograma")
                F.cmdSub_Consultar.PerformClick()
                Assert.Equal("LINEA 2010", Guardada)

                Dialogo.Enqueue(Sub(S) S.cmdAccion.PerformClick())
                F.cmdSub_Eliminar.PerformClick()
                Assert.Equal("Subprograma eliminado", P.Dialogos.Mensajes(P.Dialogos.Mensajes.Count - 1))
                Assert.Equal(0, F.Grid_Subprogramas.Rows.Count)
                ' Once the subprogram is deleted, no line remains for program 92.
                Assert.Equal(0, CInt(Escalar("SELECT COUNT(*) FROM Vision_Estrategica_PA_Linea WHERE Id_Programa = 92")))
            End Using
        Finally
            Ejecutar(Limpiar_PA)
        End Try
    End Sub

    <Fact>
    Public Sub Vision_Estrategica_PDI_Repetido_En_Uso_U_Objetivo_Sin_Numero_Se_Rechaza()
        Dim Limpiar As String = "DELETE FROM Vision_Estrategica_PDI_Objetivos WHERE Num_Objetivo = 'T9Z.1'; DELETE FROM Vision_Estrategica_PDI WHERE Num_Atributo = 'T9Z';"
        ' T9Z gets one objective, so the attribute has a child and deleting it fails.
        Ejecutar(Limpiar & "INSERT INTO Vision_Estrategica_PDI (Num_Atributo, Atributo, Modifico) VALUES ('T9Z', 'ATRIBUTO EN USO', '001');" &
                 "INSERT INTO Vision_Estrategica_PDI_Objetivos (Id_Atributo, Num_Objetivo, Objetivo, Modifico) SELECT Id_Atributo, 'T9Z.1', 'OBJETIVO', '001' FROM Vision_Estrategica_PDI WHERE Num_Atributo = 'T9Z'")
        Try
            Using P As New Programa
                Dim Objetivos As Queue(Of Action(Of EVNOBEX.frmVision_Estrategica_PDI_Objetivos)) = En_Orden(Of EVNOBEX.frmVision_Estrategica_PDI_Objetivos)(P)
                P.Principal.mnuVision_Estrategica_PDI_2018.PerformClick()
                Dim F As EVNOBEX.frmVision_Estrategica_PDI = P.Activo(Of EVNOBEX.frmVision_Estrategica_PDI)()
                Dim Antes As Integer = CInt(Escalar("SELECT COUNT(*) FROM Vision_Estrategica_PDI"))

                P.Principal.tbR_Nuevo.PerformClick()
                F.txtNum_Atributo.Text = "T9Z"
                F.txtAtributo.Text = "ATRIBUTO REPETIDO"
                P.Principal.tbR_Guardar.PerformClick()
                P.Principal.tbR_Cerrar.PerformClick()

                Elegir(P, "T9Z")
                P.Principal.tbR_Buscar.PerformClick()
                Application.DoEvents()
                P.Dialogos.Respuestas.Enqueue(DialogResult.Yes)
                ' The queued Yes answers the confirmation. The delete is then refused with a
                ' foreign-key error.
                P.Principal.tbR_Eliminar.PerformClick()

                Objetivos.Enqueue(Sub(O)
                                      O.txtObjetivo.Text = "OBJETIVO SIN NUMERO"
                                      ' With no objective number, the save is refused; Cancel
                                      ' closes the dialog.
                                      O.cmdAccion.PerformClick()
                                      O.cmdCancelar.PerformClick()
                                  End Sub)
                F.TabControl1.SelectedTab = F.tabObjetivos
                F.cmdObjetivo_Agregar.PerformClick()

                Dim M As List(Of String) = P.Dialogos.Mensajes
                ' The messages are the duplicate, the confirmation, the foreign-key error and the
                ' missing objective number.
                Assert.Equal(4, M.Count)
                Assert.StartsWith("Duplicate entry", M(0))
                Assert.Contains("foreign key", M(2))
                Assert.Equal("Falta especificar el Num. Objetivo", M(3))
                Assert.Equal(Antes, CInt(Escalar("SELECT COUNT(*) FROM Vision_Estrategica_PDI")))
                Assert.Equal("ATRIBUTO EN USO", F.txtAtributo.Text)
                ' The seeded objective is still the only row, so the refused save added nothing.
                Assert.Equal(1, F.Grid_Objetivos.Rows.Count)
            End Using
        Finally
            Ejecutar(Limpiar)
        End Try
    End Sub

End Class
