' Jobs 20 and 21: the mail settings (frmConfiguraciones), the mail subjects (frmAsuntos_Correos), a
' project sent by mail (frmCorreo through the mail server stubs/database.sh starts) and the help
' (frmAyuda), each from the main window of a logged-in user (tests/Programa.vb), through the SQL Server
' stand-in and MariaDB. Needs `bash stubs/database.sh start`.
Public Class ConfiguracionTests

    ' ---------------------------------------------------------------- job 20: mail settings and subjects

    <Fact>
    Public Sub La_Configuracion_Del_Correo_Se_Guarda_Y_Se_Lee_De_Nuevo()
        ' The finally block puts the three mail rows back even when an assertion fails. The other
        ' mail test also changes these rows and checks their values, so a leftover sender or port
        ' would change what it finds.
        Try
            Using P As New Programa
                P.Principal.mnuConfig_Firmas_Correo.PerformClick()
                Dim Forma As EVNOBEX.frmConfiguraciones = P.Activo(Of EVNOBEX.frmConfiguraciones)()
                Assert.Equal("127.0.0.1", Forma.txtCorreo_SMTP.Text)

                ' Guardar is pressed with the sender still empty. Mensajes must then hold exactly
                ' that one refusal, which also proves no other message box appeared before it.
                P.Principal.tbR_Modificar.PerformClick()
                P.Principal.tbR_Guardar.PerformClick()
                Assert.Equal({"Falta especificar el correo del Remitente"}, P.Dialogos.Mensajes)

                ' Only sender, password and port are typed. The SMTP box is left as it is, so the
                ' read-back below also checks that an untouched field keeps its stored value.
                Forma.txtCorreo.Text = "poa@institucion.mx"
                Forma.txtCorreo_Pass.Text = "secreto"
                Forma.txtCorreo_Puerto.Text = "465"
                P.Principal.tbR_Guardar.PerformClick()
                ' The index is 1 because Mensajes is never cleared: the refusal from the first
                ' Guardar is still at index 0.
                Assert.Equal("Configuración del correo actualizada", P.Dialogos.Mensajes(1))
                ' Closing and reopening the form makes the next asserts read what was stored, not
                ' the text boxes still on screen.
                Forma.Close()

                P.Principal.mnuConfig_Firmas_Correo.PerformClick()
                Forma = P.Activo(Of EVNOBEX.frmConfiguraciones)()
                Assert.Equal("poa@institucion.mx", Forma.txtCorreo.Text)
                Assert.Equal("secreto", Forma.txtCorreo_Pass.Text)
                Assert.Equal("127.0.0.1", Forma.txtCorreo_SMTP.Text)
                Assert.Equal("465", Forma.txtCorreo_Puerto.Text)
            End Using
            ' The save recorded the port's earlier value, "0", in Valor_Anterior. That is the
            ' value the finally block resets CORREO_PUERTO to, so each run starts from the same
            ' state.
            Assert.Equal("0", Escalar("SELECT Valor_Anterior FROM Configuraciones WHERE Configurar = 'CORREO_PUERTO'"))
        Finally
            ' Valor_Anterior and Fecha_Anterior are cleared along with the values. Without that,
            ' the next run's Valor_Anterior check would depend on what this run left behind.
            Ejecutar("UPDATE Configuraciones SET Valor = '', Valor_Anterior = NULL, Fecha_Anterior = NULL WHERE Configurar IN ('CORREO', 'CORREO_PASS');" &
                "UPDATE Configuraciones SET Valor = '0', Valor_Anterior = NULL, Fecha_Anterior = NULL WHERE Configurar = 'CORREO_PUERTO'")
        End Try
    End Sub

    <Fact>
    Public Sub Un_Asunto_De_Correo_Con_Dos_Destinatarios()
        ' The first 8 hex digits of a new GUID mark this run's subject and addresses. Names from
        ' other runs then never match, and the LIKE in Borrar removes only this run's addresses.
        Dim Marca As String = Guid.NewGuid.ToString("N").Substring(0, 8)
        Dim Asunto As String = "ASUNTO " & Marca
        ' Detail rows are deleted first, found through the join on the subject name. Once the
        ' CorreosAsuntos row is gone, they could no longer be found by name.
        Dim Borrar As String = "DELETE d FROM CorreosAsuntos_Detalle d JOIN CorreosAsuntos a ON a.Id_Asunto = d.Id_Asunto WHERE a.Asunto = '" & Asunto & "';" &
                               "DELETE FROM CorreosAsuntos WHERE Asunto = '" & Asunto & "'; DELETE FROM Correos WHERE Correo LIKE '%" & Marca & "%'"
        ' One address is stored before the program starts, so the address list can find it as an
        ' existing entry. The second address is created through the list itself.
        Ejecutar("INSERT INTO Correos (Correo) VALUES ('registrado" & Marca & "@correo.mx')")
        Try
            Using P As New Programa
                ' BeginInvoke posts the typing and the click to the form's UI thread. They run
                ' after the timer's Revisar call returns, not inside it.
                P.Dialogos.Cuando(Of EVNOBEX.frmInput_MultiTextbox)(Sub(f) f.BeginInvoke(Sub()
                                                                                             f.txtValor.Text = Asunto
                                                                                             f.cmdAceptar.PerformClick()
                                                                                         End Sub))
                ' The address list: an address already kept is chosen, a new one is added from the search text.
                Dim Listas As New Queue(Of Action(Of EVNOBEX.frmBusquedas_Combos))
                ' First opening of the address list: the stored address is searched and exported,
                ' then accepted. Exportar writes the CSV read at the end of the test.
                Listas.Enqueue(Sub(Lista)
                                   Lista.txtBuscar.Text = "registrado" & Marca
                                   Lista.cmdExportar.PerformClick()
                                   Lista.cmdAceptar.PerformClick()
                               End Sub)
                ' Second opening: an address that is not stored yet is typed into the search box
                ' and added with Agregar.
                Listas.Enqueue(Sub(Lista)
                                   Lista.txtBuscar.Text = "nuevo" & Marca & "@correo.mx"
                                   Lista.cmdAgregar.PerformClick()
                               End Sub)
                ' Third opening: the address has no @. The form is expected to refuse it with a
                ' message and add no row.
                Listas.Enqueue(Sub(Lista)
                                   Lista.txtBuscar.Text = "sinarroba" & Marca
                                   Lista.cmdAgregar.PerformClick()
                               End Sub)
                ' Dialogos marks every form it handles, so this action runs once per opening of
                ' the list. Three openings therefore dequeue the three actions in order. A fourth
                ' opening would call Dequeue on an empty queue, which throws
                ' InvalidOperationException.
                P.Dialogos.Cuando(Of EVNOBEX.frmBusquedas_Combos)(Sub(Lista) Lista.BeginInvoke(Sub() Listas.Dequeue.Invoke(Lista)))

                ' cmdAsunto_Nuevo opens the input form answered above. The new subject's position
                ' in the grid is unknown, so the loop finds its row by name.
                P.Principal.mnuConfig_Asuntos_Correos.PerformClick()
                Dim Forma As EVNOBEX.frmAsuntos_Correos = P.Activo(Of EVNOBEX.frmAsuntos_Correos)()
                Forma.cmdAsunto_Nuevo.PerformClick()
                For Each Fila As DataGridViewRow In Forma.Grid_Asuntos.Rows
                    If CStr(Fila.Cells("Asunto").Value) = Asunto Then Forma.Grid_Asuntos.CurrentCell = Fila.Cells("Asunto")
                Next
                ' If no row matched, the current row stays wherever the grid left it and this
                ' assert fails.
                Assert.Equal(Asunto, Forma.Grid_Asuntos.CurrentRow.Cells("Asunto").Value)

                ' Each click opens the address list once and uses up one queued action: stored
                ' address, new address, then the malformed one.
                Forma.cmdCorreo_Agregar.PerformClick()
                Forma.cmdCorreo_Agregar.PerformClick()
                Forma.cmdCorreo_Agregar.PerformClick()

                ' Only the third, malformed address produces a message; the first two add rows
                ' without one.
                Assert.Equal({"Dirección de correo mal escrito" & vbCrLf & vbCrLf & "Falta: @"}, P.Dialogos.Mensajes)
                Dim Correos As New List(Of String)
                For Each Fila As DataGridViewRow In Forma.Grid_Correos.Rows
                    Correos.Add(CStr(Fila.Cells("Correo").Value))
                Next
                ' The new address is expected before the stored one, and the malformed address is
                ' absent.
                Assert.Equal({"nuevo" & Marca & "@correo.mx", "registrado" & Marca & "@correo.mx"}, Correos)
                ' The list's Exportar wrote the address shown to Excel's CSV.
                Assert.Equal({"Correo", "registrado" & Marca & "@correo.mx"}, IO.File.ReadAllLines(IO.Path.Combine(IO.Path.GetTempPath(), "Lista de correos.csv")).Take(2))
            End Using
            ' After the program closes, the database holds exactly two detail rows for the
            ' subject, so the refused address was never linked.
            Assert.Equal(2, CInt(Escalar("SELECT COUNT(*) FROM CorreosAsuntos_Detalle d JOIN CorreosAsuntos a ON a.Id_Asunto = d.Id_Asunto WHERE a.Asunto = '" & Asunto & "'")))
        Finally
            ' Borrar runs whether or not the asserts passed. It removes the subject, its links and
            ' both marked addresses.
            Ejecutar(Borrar)
        End Try
    End Sub

    ' ---------------------------------------------------------------- job 21: help

    <Fact>
    Public Sub Un_Tema_De_Ayuda_Se_Agrega_Y_Se_Elimina()
        ' The GUID suffix makes the theme unique, so the final count and the cleanup touch only
        ' this run's help rows.
        Dim Tema As String = "TEMA " & Guid.NewGuid.ToString("N").Substring(0, 8)
        Try
            Using P As New Programa
                ' frmAyuda_Ind opens twice: first from cmdNuevo to create the entry, then from
                ' cmdEliminar to delete it.
                Dim Ayudas As New Queue(Of Action(Of EVNOBEX.frmAyuda_Ind))
                ' cmdAccion is first pressed with no description, which gives the warning asserted
                ' below. It is pressed again after the description is typed.
                Ayudas.Enqueue(Sub(f)
                                   f.txtTema.Text = Tema
                                   f.txtSubtema.Text = "SUBTEMA"
                                   f.cmdAccion.PerformClick()
                                   f.txtDescripcion.Text = "COMO SE USA"
                                   f.cmdAccion.PerformClick()
                               End Sub)
                Ayudas.Enqueue(Sub(f)
                                   ' The Yes is queued before the click, so the delete
                                   ' confirmation gets Yes instead of the default OK that
                                   ' Predeterminada would press.
                                   P.Dialogos.Respuestas.Enqueue(DialogResult.Yes)
                                   f.cmdAccion.PerformClick()
                               End Sub)
                ' Each opening of frmAyuda_Ind dequeues the next action, posted with BeginInvoke
                ' so it runs after the timer tick.
                P.Dialogos.Cuando(Of EVNOBEX.frmAyuda_Ind)(Sub(f) f.BeginInvoke(Sub() Ayudas.Dequeue.Invoke(f)))

                P.Principal.mnuAyuda_Contenido.PerformClick()
                Dim Forma As EVNOBEX.frmAyuda = P.Activo(Of EVNOBEX.frmAyuda)()
                ' cmdNuevo returns only after the modal form closes. By then the three grids
                ' should be positioned on the new theme, subtopic and description.
                Forma.cmdNuevo.PerformClick()

                Assert.Equal({"Falta especificar la descripción"}, P.Dialogos.Mensajes)
                Assert.Equal(Tema, Forma.Grid_Temas.CurrentRow.Cells("Tema").Value)
                Assert.Equal("SUBTEMA", Forma.Grid_Subtemas.CurrentRow.Cells("Subtema").Value)
                Assert.Equal(1, Forma.Grid_Descripcion.Rows.Count)
                Assert.Equal("COMO SE USA", Forma.Grid_Descripcion.Rows(0).Cells("Descripcion").Value)
                ' The main window must be enabled again once the modal help form has closed.
                Assert.True(P.Principal.Enabled)

                Forma.cmdEliminar.PerformClick()
                ' Messages accumulate across the whole test: the earlier warning, then the
                ' confirmation, then the result.
                Assert.Equal({"Falta especificar la descripción", "¿Eliminar Ayuda?", "Ayuda eliminada"}, P.Dialogos.Mensajes)
            End Using
            ' The count runs after the program has closed, so it reads what the delete left in the
            ' database.
            Assert.Equal(0, CInt(Escalar("SELECT COUNT(*) FROM Ayuda WHERE Tema = '" & Tema & "'")))
        Finally
            ' This removes the theme if the test stopped before cmdEliminar ran.
            Ejecutar("DELETE FROM Ayuda WHERE Tema = '" & Tema & "'")
        End Try
    End Sub

    ' ---------------------------------------------------------------- job 20 (16): a project by mail

    ''' <summary>
    ''' frmCorreo from a project of frmProyectos sends through System.Net.Mail (STARTTLS) to the mail
    ''' server stubs/database.sh starts on 127.0.0.1 (exim4), which keeps each message in a file per
    ''' recipient: the sender's copy with the subject's addresses, and one to the project's own.
    ''' The server is named localhost (127.0.0.1): Mono's TLS (btls) does not match an IP address
    ''' against the certificate, a host name it does.
    ''' </summary>
    <Fact>
    Public Sub Un_Proyecto_Se_Envia_Por_Correo()
        ' Environment variables override the defaults, so the test follows wherever database.sh
        ' put the stubs. The SMTP port keeps the TDS port's offset from 1433: with TDS on 1433 it
        ' is 2525, and with TDS on 1533 it would be 2625.
        Dim Base As String = If(Environment.GetEnvironmentVariable("EVNOBEX_DB_DIR"), "/tmp/evnobex-db")
        Dim Tds As Integer = CInt(If(Environment.GetEnvironmentVariable("EVNOBEX_TDS_PORT"), "1433"))
        Dim Puerto As String = If(Environment.GetEnvironmentVariable("EVNOBEX_SMTP_PORT"), CStr(2525 + Tds - 1433))
        Dim Remitente As String = If(Environment.GetEnvironmentVariable("EVNOBEX_SMTP_USER"), "poa@localhost")
        Dim Clave As String = If(Environment.GetEnvironmentVariable("EVNOBEX_SMTP_PASSWORD"), "Correo.Local.2026")
        Dim Marca As String = Guid.NewGuid.ToString("N").Substring(0, 8)
        Dim Asunto As String = "PROYECTO " & Marca
        ' Copia is linked to the subject; Responsable is the project's own address.
        Dim Copia As String = "copia" & Marca & "@correo.mx", Responsable As String = "responsable" & Marca & "@correo.mx"
        Dim Borrar As String = "DELETE d FROM CorreosAsuntos_Detalle d JOIN CorreosAsuntos a ON a.Id_Asunto = d.Id_Asunto WHERE a.Asunto = '" & Asunto & "';" &
                               "DELETE FROM CorreosAsuntos WHERE Asunto = '" & Asunto & "'; DELETE FROM Correos WHERE Correo = '" & Copia & "';" &
                               "DELETE FROM Proyectos WHERE Id_Proyecto = 9104; DELETE FROM Cat_Subdependencias WHERE Id_Subdependencia = 9101;" &
                               "UPDATE Configuraciones SET Valor = '' WHERE Configurar IN ('CORREO', 'CORREO_PASS'); UPDATE Configuraciones SET Valor = '0' WHERE Configurar = 'CORREO_PUERTO';" &
                               "UPDATE Configuraciones SET Valor = '127.0.0.1' WHERE Configurar = 'CORREO_SMTP'"
        ' Project 9104 is created before the program starts. Borrar also removes subdependencia
        ' 9101 with it.
        AccesoTests.Proyecto(9104, "PROYECTO POR CORREO", Today.Year, "NUEVO")
        ' In one batch this sets the project's responsible address, creates the subject, the copy
        ' address and their link, and points the sender, password, server and port at the local
        ' server.
        Ejecutar("UPDATE Proyectos SET Responsable_Correo = '" & Responsable & "' WHERE Id_Proyecto = 9104;" &
            "INSERT INTO CorreosAsuntos (Asunto) VALUES ('" & Asunto & "'); INSERT INTO Correos (Correo) VALUES ('" & Copia & "');" &
            "INSERT INTO CorreosAsuntos_Detalle (Id_Asunto, Id_Correo) SELECT a.Id_Asunto, c.Id_Correo FROM CorreosAsuntos a, Correos c WHERE a.Asunto = '" & Asunto & "' AND c.Correo = '" & Copia & "';" &
            "UPDATE Configuraciones SET Valor = '" & Remitente & "' WHERE Configurar = 'CORREO'; UPDATE Configuraciones SET Valor = '" & Clave & "' WHERE Configurar = 'CORREO_PASS';" &
            "UPDATE Configuraciones SET Valor = 'localhost' WHERE Configurar = 'CORREO_SMTP'; UPDATE Configuraciones SET Valor = '" & Puerto & "' WHERE Configurar = 'CORREO_PUERTO'")
        Try
            Using P As New Programa
                Dim Destinatarios As New List(Of String)
                ' The prefilled recipients are recorded before anything is changed. Then a subject
                ' is chosen, a message is typed and it is sent. The form is closed only if it is
                ' still showing, so a failed send cannot leave the test waiting on a modal window.
                P.Dialogos.Cuando(Of EVNOBEX.frmCorreo)(Sub(Correo) Correo.BeginInvoke(Sub()
                                                                                           For Each Destinatario As String In Correo.lstDestinatarios.Items
                                                                                               Destinatarios.Add(Destinatario)
                                                                                           Next
                                                                                           Correo.cboAsuntos.SelectedItem = Asunto
                                                                                           Correo.txtMensaje.Text = "Proyecto listo para su revision"
                                                                                           Correo.cmdCorreo.PerformClick()
                                                                                           If Correo.Visible Then Correo.Close()
                                                                                       End Sub))
                P.Principal.tbProyectos.PerformClick()
                Dim Proyectos As EVNOBEX.frmProyectos = P.Activo(Of EVNOBEX.frmProyectos)()
                ' Siguiente is pressed until record 9104 is shown, giving up after 50 steps. The
                ' assert after the loop fails if it was never reached.
                For i As Integer = 1 To 50
                    If Proyectos.txtId_Proyecto.Text = "9104" Then Exit For
                    P.Principal.tbR_Siguiente.PerformClick()
                Next
                Assert.Equal("9104", Proyectos.txtId_Proyecto.Text)
                Proyectos.cmdCorreo.PerformClick()

                ' The recipient list opens with only the project's address. The subject's copy
                ' address is not in it.
                Assert.Equal({Responsable}, Destinatarios)
                Assert.Equal({"Correo enviado correctamente"}, P.Dialogos.Mensajes)
                Assert.True(P.Principal.Enabled)
            End Using

            ' The server delivers each copy on its own, right after taking the message, in no set order.
            Dim Buzon As String = ""
            ' The mailbox file is read up to 100 times, 100 ms apart (about 10 s), until both
            ' envelopes are in it. If they never arrive, the last content read reaches the asserts
            ' and they fail.
            For i As Integer = 1 To 100
                Buzon = IO.File.ReadAllText(IO.Path.Combine(Base, "smtp/buzon"))
                If Buzon.Contains("Envelope-to: " & Responsable) AndAlso Buzon.Contains("Envelope-to: " & Copia) Then Exit For
                Threading.Thread.Sleep(100)
            Next
            ' The first message goes to the sender and the subject's addresses, then one to each typed address.
            Assert.Contains("To: " & Remitente & ", " & Copia, Buzon)
            ' The project's own address gets a message of its own, separate from the sender's
            ' copy.
            Assert.Contains("To: " & Responsable, Buzon)
            For Each Destino As String In {Copia, Responsable}
                Assert.Contains("Envelope-to: " & Destino, Buzon)
            Next
            Assert.Contains("Subject: " & Asunto, Buzon)
            ' The body is matched as the Base64 of its UTF-8 bytes, the form in which it appears
            ' in the stored message.
            Assert.Contains(Convert.ToBase64String(Text.Encoding.UTF8.GetBytes("Proyecto listo para su revision")), Buzon)
        Finally
            ' Borrar runs even after a failed send, so the mail settings never point at this
            ' server afterwards.
            Ejecutar(Borrar)
        End Try
    End Sub

End Class
