' Jobs 3 and 5 (and the rest of job 2): the Tools menu (change dependencia, change password, back up,
' reconnect, cycle, deleted projects) and the users catalog, each from the main window of a logged-in
' user (tests/Programa.vb), through the SQL Server stand-in and MariaDB. Needs `bash stubs/database.sh start`.
' frmAcceso_Sucursales is reached by no code of the program, so no test starts it.
Public Class AccesoTests

    ''' <summary>A user of the given type in dependencia 1, its password kept as frmAcceso compares it.</summary>
    Private Shared Sub Usuario(ByVal Id As String, ByVal Nick As String, ByVal Password As String, ByVal Tipo As String)
        ' The connection is separate from the program's and is closed when the Using ends, so the
        ' user row is in the table before a Programa tries to log in with it.
        Using Conexion As SqlClient.SqlConnection = BaseDatos.Abrir()
            ' Removing any row with this Id first lets the test run again after an earlier run
            ' stopped before its Finally, and keeps one row per Id.
            BaseDatos.Ejecutar(Conexion, "DELETE FROM Cat_Usuarios WHERE Id_Usuario = '" & Id & "'")
            ' Clave_Usuario reuses the Id and Id_Dependencia is fixed at 1. Only the Id, type,
            ' nick and password come from the caller; the names, initials, status and Modifico are
            ' the same for every test user.
            Using Comando As New SqlClient.SqlCommand("INSERT INTO Cat_Usuarios (Id_Usuario, Clave_Usuario, Nombre, Paterno, Materno, Iniciales, Tipo_Usuario, Nick, Pass, Id_Dependencia, Fecha_Ingreso, Estatus, Modifico) " &
                                                      "VALUES (@Id, @Id, 'USUARIO', 'DE', 'PRUEBA', 'UDP', @Tipo, @Nick, @Pass, 1, '14/12/2026', 'ACTIVO', '001')", Conexion)
                Comando.Parameters.AddWithValue("@Id", Id)
                Comando.Parameters.AddWithValue("@Tipo", Tipo)
                Comando.Parameters.AddWithValue("@Nick", Nick)
                ' The nick is the second argument of the encryption, so the tests recompute an
                ' expected Pass with the same pair of arguments. For example, ("nueva", "CAMBIO")
                ' is used after a change of password.
                Comando.Parameters.AddWithValue("@Pass", New NorveLor.Utilerias()._Encriptar_Texto(Password, Nick))
                Comando.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ''' <summary>A project of subdependencia 9101 (of dependencia 1) starting in the given year.</summary>
    Friend Shared Sub Proyecto(ByVal Id As Integer, ByVal Nombre As String, ByVal Anio As Integer, ByVal Estatus As String)
        ' Deletes the project and subdependencia 9101, then inserts both again, so projects of
        ' different calls share one subdependencia row. With Id 9102 and Anio 2031, Num_Proyecto
        ' and Clave_Presupuestal are '9102', and the project runs from January 1 to December 31 of
        ' 2031.
        Ejecutar("DELETE FROM Proyectos WHERE Id_Proyecto = " & Id & "; DELETE FROM Cat_Subdependencias WHERE Id_Subdependencia = 9101;" &
            "INSERT INTO Cat_Subdependencias (Id_Dependencia, Id_Subdependencia, Num_Subdependencia, Subdependencia, Titular, Titular_Cargo, Titular_Correo, Administrador, Administrador_Cargo, Administrador_Correo, Telefonos, Num_Cuenta, Modifico) " &
            "VALUES (1, 9101, '9101', 'SUBDEPENDENCIA DE HERRAMIENTAS', '', '', '', '', '', '', '', '9101', '001');" &
            "INSERT INTO Proyectos (Id_Gestion, Id_Proyecto, Num_Proyecto, Clave_Presupuestal, Proyecto, Responsable, Responsable_Cargo, Responsable_Correo, Corresponsable, Corresponsable_Cargo, Corresponsable_Correo, Modelo_Educativo, Modelo_Gestion, Fecha_Inicial, Fecha_Final, Costo, Id_Subdependencia, Cuerpo_Academico, Lineas_Generacion, Situacion_Actual, Situacion_Esperada, Antecedentes, Objetivo_General, Metodologia, Observaciones, Estatus, Modifico) " &
            "VALUES (1, " & Id & ", '" & Id & "', '" & Id & "', '" & Nombre & "', '', '', '', '', '', '', 0, 0, '" & Anio & "-01-01', '" & Anio & "-12-31', 0, 9101, '', '', '', '', '', '', '', '', '" & Estatus & "', '001')")
    End Sub

    ''' <summary>Answers the modal selection list with the row whose search column holds Texto.</summary>
    Private Shared Function Elegir(ByVal Texto As String) As Action(Of EVNOBEX.frmBusquedas_Combos)
        ' BeginInvoke posts the typing and the click to the list's own message queue, so they run
        ' once the modal window's loop is pumping and not inside the callback that reports the
        ' window.
        Return Sub(Lista) Lista.BeginInvoke(Sub()
                                                Lista.txtBuscar.Text = Texto
                                                Lista.cmdAceptar.PerformClick()
                                            End Sub)
    End Function

    ' ---------------------------------------------------------------- job 3: Tools menu

    <Fact>
    Public Sub El_Administrador_Cambia_De_Dependencia()
        ' Dependencia 912 is created with a name of its own that the selection list can find by
        ' text; the Finally deletes it.
        Ejecutar("DELETE FROM Cat_Dependencias WHERE Id_Dependencia = 912;" &
            "INSERT INTO Cat_Dependencias (Id_DES_EDU, Id_Dependencia, Num_Dependencia, Dependencia, Titular, Titular_Cargo, Titular_Correo, Administrador, Administrador_Cargo, Administrador_Correo, Telefonos, Num_Cuenta, Modifico) " &
            "VALUES (1, 912, '912', 'DEPENDENCIA ELEGIDA', '', '', '', '', '', '', '', '912', '001')")
        Try
            Using P As New Programa
                ' Registered before the click, because the menu's selection list must find its
                ' answer waiting when it opens.
                P.Dialogos.Cuando(Elegir("DEPENDENCIA ELEGIDA"))
                ' Checked before the click so that the later 912 comes from the menu and not from
                ' the login.
                Assert.Equal("1", EVNOBEX.mdl._Usuario.Id_Sucursal)

                P.Principal.mnuCambiar_Dependencia.PerformClick()

                ' No message at all: the change asks nothing and reports no error.
                Assert.Empty(P.Dialogos.Mensajes)
                Assert.Equal("912", EVNOBEX.mdl._Usuario.Id_Sucursal)
                ' The main window is enabled again once the list has closed.
                Assert.True(P.Principal.Enabled)
            End Using
        Finally
            Ejecutar("DELETE FROM Cat_Dependencias WHERE Id_Dependencia = 912")
        End Try
    End Sub

    ''' <summary>
    ''' With a child window open, the menu refuses to change dependencia and the user stays in
    ''' dependencia 1.
    ''' </summary>
    <Fact>
    Public Sub Con_Ventanas_Abiertas_No_Cambia_De_Dependencia()
        Using P As New Programa
            ' Help contents opens a window first, which is the condition under which the change is
            ' refused.
            P.Principal.mnuAyuda_Contenido.PerformClick()
            P.Principal.mnuCambiar_Dependencia.PerformClick()

            Assert.Equal({"Cierre todas las ventas, antes de cambiar de Dependencia"}, P.Dialogos.Mensajes)
            ' The refusal leaves the current dependencia as it was.
            Assert.Equal("1", EVNOBEX.mdl._Usuario.Id_Sucursal)
        End Using
    End Sub

    ''' <summary>
    ''' frmPassword_Cambiar from the Tools menu: each try types the current password and the new one,
    ''' then the new one again in frmInput_TextBox; a window a failed try leaves open is closed.
    ''' </summary>
    Private Shared Sub Cambiar_Password(ByVal P As Programa, ByVal ParamArray Intentos As String())
        ' Both handlers share this queue. The password form enqueues each try's new password just
        ' before Aceptar, and the confirmation window dequeues it. An input window that opens with
        ' nothing queued makes Dequeue throw InvalidOperationException.
        Dim Confirmaciones As New Queue(Of String)
        P.Dialogos.Cuando(Of EVNOBEX.frmInput_TextBox)(Sub(f) f.BeginInvoke(Sub()
                                                                                f.txtValor.Text = Confirmaciones.Dequeue
                                                                                f.cmdAceptar.PerformClick()
                                                                            End Sub))
        P.Dialogos.Cuando(Of EVNOBEX.frmPassword_Cambiar)(Sub(f) f.BeginInvoke(Sub()
                                                                                   ' Intentos holds pairs of old and new passwords,
                                                                                   ' taken two at a time. For example, ("otra",
                                                                                   ' "nueva", "vieja", "") gives two tries, at i = 0
                                                                                   ' and i = 2. An odd count makes Intentos(i + 1) run
                                                                                   ' past the end.
                                                                                   For i As Integer = 0 To Intentos.Length - 1 Step 2
                                                                                       f.txtPass_Anterior.Text = Intentos(i)
                                                                                       f.txtPass_Nuevo.Text = Intentos(i + 1)
                                                                                       ' Enqueued before the click, because the
                                                                                       ' confirmation window that this click opens reads
                                                                                       ' from the queue.
                                                                                       Confirmaciones.Enqueue(Intentos(i + 1))
                                                                                       f.cmdAceptar.PerformClick()
                                                                                   Next
                                                                                   If f.Visible Then f.Close()
                                                                               End Sub))
        P.Principal.mnuHer_Cambiar_Password.PerformClick()
    End Sub

    ''' <summary>
    ''' A fresh RESPONSABLE user logs in, changes its password from the Tools menu, and then logs in
    ''' again with the new one.
    ''' </summary>
    <Fact>
    Public Sub Cambia_La_Contrasena_Y_Entra_Con_La_Nueva()
        Usuario("913", "CAMBIO", "vieja", "RESPONSABLE")
        Try
            Using P As New Programa("CAMBIO", "vieja")
                ' The login with the old password must have worked before any change is tried.
                Assert.True(EVNOBEX.mdl._Acceso_Ok)
                Cambiar_Password(P, "vieja", "nueva")

                Assert.Equal({"La Contraseña se cambio con exito"}, P.Dialogos.Mensajes)
                ' The main window is usable again after the password dialogs close.
                Assert.True(P.Principal.Enabled)
            End Using
            ' Read after the first Programa is disposed and compared with the same encryption
            ' Usuario uses, keyed by the nick CAMBIO.
            Assert.Equal(New NorveLor.Utilerias()._Encriptar_Texto("nueva", "CAMBIO"), Escalar("SELECT Pass FROM Cat_Usuarios WHERE Id_Usuario = '913'"))

            ' A second session logs in with the new password. No message and user 913 show that
            ' the login accepts the changed Pass.
            Using P As New Programa("CAMBIO", "nueva")
                Assert.Empty(P.Dialogos.Mensajes)
                Assert.True(EVNOBEX.mdl._Acceso_Ok)
                Assert.Equal("913", EVNOBEX.mdl._Usuario.Id_Usuario)
            End Using
        Finally
            ' Runs even when an assert fails, so the next run can insert user 913 again.
            Ejecutar("DELETE FROM Cat_Usuarios WHERE Id_Usuario = '913'")
        End Try
    End Sub

    ''' <summary>
    ''' Two tries in one form, a wrong old password and then the right one with an empty new
    ''' password; neither may write to the table.
    ''' </summary>
    <Fact>
    Public Sub Una_Contrasena_Anterior_Equivocada_O_Una_Nueva_Vacia_No_Cambian_Nada()
        Usuario("914", "NOCAMBIA", "vieja", "RESPONSABLE")
        ' The stored text before the tries, compared once the session has ended.
        Dim Guardada As Object = Escalar("SELECT Pass FROM Cat_Usuarios WHERE Id_Usuario = '914'")
        Try
            Using P As New Programa("NOCAMBIA", "vieja")
                ' First pair: a wrong old password. Second pair: the correct old password with an
                ' empty new one.
                Cambiar_Password(P, "otra", "nueva", "vieja", "")

                ' One message per failed try, in the order of the tries.
                Assert.Equal({"La contraseña Anterior no es valida; vuelva a intentarlo", "Las Contraseña Actual es incorrecta"}, P.Dialogos.Mensajes)
                Assert.True(P.Principal.Enabled)
            End Using
            ' Pass is identical to what was stored, so neither try reached the update.
            Assert.Equal(Guardada, Escalar("SELECT Pass FROM Cat_Usuarios WHERE Id_Usuario = '914'"))
        Finally
            Ejecutar("DELETE FROM Cat_Usuarios WHERE Id_Usuario = '914'")
        End Try
    End Sub

    ''' <summary>
    ''' From the Tools menu, the backup fails while the Respaldo folder is missing and writes a .bak
    ''' file once the folder exists.
    ''' </summary>
    <Fact>
    Public Sub El_Respaldo_Escribe_El_Archivo_En_La_Carpeta_Respaldo()
        ' The folder ships with the program's build output (copied beside the tests); the test
        ' host, whose folder is Application.StartupPath here, gets its own below.
        Assert.True(IO.Directory.Exists(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Respaldo")))
        Dim Carpeta As String = IO.Path.Combine(Application.StartupPath, "Respaldo")
        ' Deleted with its contents, so the first click meets a missing folder and the later
        ' search can find only this run's file.
        If IO.Directory.Exists(Carpeta) Then IO.Directory.Delete(Carpeta, True)
        Try
            Using P As New Programa
                ' Without the folder the procedure fails and the message points the user there.
                P.Principal.mnuHer_Respaldar_Sistema.PerformClick()
                ' A single message for the failed backup.
                Assert.Single(P.Dialogos.Mensajes)
                Assert.Contains("Verifique que exista la carpeta 'Respaldo'", P.Dialogos.Mensajes(0))

                IO.Directory.CreateDirectory(Carpeta)
                P.Principal.mnuHer_Respaldar_Sistema.PerformClick()
                ' Index 1, right after the failure's message at index 0.
                Assert.Equal("Respaldo de la Base de Datos finalizado", P.Dialogos.Mensajes(1))
            End Using

            ' The name carries today's date, formatted yyyy-MM-dd, between "EVNOBEX(" and ")-". A
            ' run that passes midnight between the backup and this line looks under the wrong day.
            Dim Archivos As String() = IO.Directory.GetFiles(Carpeta, "EVNOBEX(" & Format(Today, "yyyy-MM-dd") & ")-*.bak")
            ' Exactly one file, since the folder was emptied before the test.
            Assert.Single(Archivos)
            ' The backup is SQL text, so it is searched as a plain string.
            Dim Respaldo As String = IO.File.ReadAllText(Archivos(0))
            ' MariaDB keeps the table names in lower case (lower_case_table_names=1).
            Assert.Contains("INSERT INTO `cat_usuarios`", Respaldo)
            ' The administrator's row is in the dump.
            Assert.Contains("'ADMIN'", Respaldo)
        Finally
            If IO.Directory.Exists(Carpeta) Then IO.Directory.Delete(Carpeta, True)
        End Try
    End Sub

    ''' <summary>
    ''' Reconnect reopens the program's shared connection after the test closes it.
    ''' </summary>
    <Fact>
    Public Sub Reconectar_Abre_De_Nuevo_La_Conexion()
        Using P As New Programa
            ' Closed directly on the module's connection, so the menu has something to reopen.
            EVNOBEX.mdl._Conexion.Close()
            P.Principal.mnuHer_Reconectar_BD.PerformClick()

            ' 1 is the numeric value of ConnectionState.Open, the state the message reports.
            Assert.Equal({"Estado de la Conexión: 1"}, P.Dialogos.Mensajes)
            Assert.Equal(ConnectionState.Open, EVNOBEX.mdl._Conexion.State)
        End Using
    End Sub

    ''' <summary>
    ''' The consultation cycle is chosen from a list of project years; the project inserted here,
    ''' starting in 2031, puts that year in the list.
    ''' </summary>
    <Fact>
    Public Sub El_Ciclo_De_Consulta_Se_Elige_De_Los_Anios_De_Los_Proyectos()
        Proyecto(9102, "PROYECTO DEL CICLO", 2031, "NUEVO")
        Try
            Using P As New Programa
                P.Dialogos.Cuando(Of EVNOBEX.frmBusquedas_Combos)(Sub(Lista) Lista.BeginInvoke(Sub()
                                                                                                  ' The row whose first cell is 2031 becomes current.
                                                                                                  ' With no match, Aceptar takes the row that was
                                                                                                  ' already current, and the Tag check fails.
                                                                                                  For Each Fila As DataGridViewRow In Lista.Grid_Registros.Rows
                                                                                                      If CStr(Fila.Cells(0).Value) = "2031" Then Lista.Grid_Registros.CurrentCell = Fila.Cells(0)
                                                                                                  Next
                                                                                                  Lista.cmdAceptar.PerformClick()
                                                                                              End Sub))
                P.Principal.mnuCiclo.PerformClick()

                Assert.Empty(P.Dialogos.Mensajes)
                ' Tag keeps the chosen year, and Text shows it with two spaces on each side of the
                ' arrow.
                Assert.Equal("2031", P.Principal.tsCiclo.Tag)
                Assert.Equal("Ciclo de consulta  ->  2031", P.Principal.tsCiclo.Text)
            End Using
        Finally
            ' The project goes first, then subdependencia 9101 that it points to.
            Ejecutar("DELETE FROM Proyectos WHERE Id_Proyecto = 9102; DELETE FROM Cat_Subdependencias WHERE Id_Subdependencia = 9101")
        End Try
    End Sub

    ''' <summary>
    ''' A project marked ELIMINADO is listed by the deleted-projects window, recovered from it, and
    ''' comes back with status NUEVO.
    ''' </summary>
    <Fact>
    Public Sub Un_Proyecto_Eliminado_Se_Recupera()
        Proyecto(9103, "PROYECTO ELIMINADO", 2031, "ELIMINADO")
        Try
            Using P As New Programa
                ' Starts at -1 so that a window which never opened shows in the failure as -1, not
                ' as an empty list.
                Dim Listados As Integer = -1
                P.Dialogos.Cuando(Of EVNOBEX.frmSel_Proyecto)(Sub(f) f.BeginInvoke(Sub()
                                                                                       f.txtProyectos.Text = "PROYECTO ELIMINADO"
                                                                                       ' Counted after the name filter; only the project
                                                                                       ' just inserted should remain.
                                                                                       Listados = f.GridProyectos.Rows.Count
                                                                                       ' The Proyecto cell of row 0 becomes current, which
                                                                                       ' is the record Recuperar acts on.
                                                                                       f.GridProyectos.CurrentCell = f.GridProyectos.Rows(0).Cells("Proyecto")
                                                                                       f.cmdRecuperar.PerformClick()
                                                                                       ' Closed after the recovery so the menu click can
                                                                                       ' return.
                                                                                       f.Close()
                                                                                   End Sub))
                P.Principal.mnuHer_ProyectosEliminados.PerformClick()

                Assert.Equal(1, Listados)
                Assert.Equal({"Proyecto recuperado con éxito"}, P.Dialogos.Mensajes)
            End Using
            ' The recovery sets the status back to NUEVO in the table.
            Assert.Equal("NUEVO", Escalar("SELECT Estatus FROM Proyectos WHERE Id_Proyecto = 9103"))
        Finally
            Ejecutar("DELETE FROM Proyectos WHERE Id_Proyecto = 9103; DELETE FROM Cat_Subdependencias WHERE Id_Subdependencia = 9101")
        End Try
    End Sub

    ' ---------------------------------------------------------------- job 5: users

    <Fact>
    Public Sub Usuarios_Lista_Alta_Busqueda_Modificacion_Y_Baja_Desde_La_Barra()
        ' A dependencia with the subdependencia's id: the user shows the subdependencia chosen, not it.
        Ejecutar("DELETE FROM Cat_Usuarios WHERE Nick = 'NUEVOUSR'; DELETE FROM Cat_Subdependencias WHERE Id_Subdependencia = 9131; DELETE FROM Cat_Dependencias WHERE Id_Dependencia = 9131;" &
            "INSERT INTO Cat_Dependencias (Id_DES_EDU, Id_Dependencia, Num_Dependencia, Dependencia, Titular, Titular_Cargo, Titular_Correo, Administrador, Administrador_Cargo, Administrador_Correo, Telefonos, Num_Cuenta, Modifico) " &
            "VALUES (1, 9131, '9131', 'DEPENDENCIA DEL MISMO ID', '', '', '', '', '', '', '', '9131', '001');" &
            "INSERT INTO Cat_Subdependencias (Id_Dependencia, Id_Subdependencia, Num_Subdependencia, Subdependencia, Titular, Titular_Cargo, Titular_Correo, Administrador, Administrador_Cargo, Administrador_Correo, Telefonos, Num_Cuenta, Modifico) " &
            "VALUES (1, 9131, '9131', 'SUBDEPENDENCIA DE USUARIOS', '', '', '', '', '', '', '', '9131', '001')")
        ' The table's count before the test is the base for the form's record text: equal to it at
        ' first, one more after the insert, and equal again after the delete.
        Dim Usuarios As Integer = CInt(Escalar("SELECT COUNT(*) FROM Cat_Usuarios"))
        Try
            Using P As New Programa
                ' Answers the selection list that cmdDependencias opens, choosing the
                ' subdependencia by name.
                P.Dialogos.Cuando(Elegir("SUBDEPENDENCIA DE USUARIOS"))
                ' Any frmInput_TextBox the flow opens gets "clave", the password this user is
                ' given.
                P.Dialogos.Cuando(Of EVNOBEX.frmInput_TextBox)(Sub(f) f.BeginInvoke(Sub()
                                                                                        f.txtValor.Text = "clave"
                                                                                        f.cmdAceptar.PerformClick()
                                                                                    End Sub))
                ' Both flags start at the value their asserts reject, so a handler that never ran
                ' fails the test instead of passing.
                Dim Imagen As Boolean = False
                Dim Clave_Listada As Boolean = True
                P.Dialogos.Cuando(Of EVNOBEX.frmBusquedas_Form)(Sub(Busqueda) Busqueda.BeginInvoke(Sub()
                                                                                                     ' Records whether the search offers Password among
                                                                                                     ' its fields; the test expects it not to.
                                                                                                     Clave_Listada = Busqueda.cboCampos.Items.Contains("Password")
                                                                                                     For Each Fila As DataGridViewRow In Busqueda.Grid_Registros.Rows
                                                                                                         ' The new user's row becomes current, found by its
                                                                                                         ' nick.
                                                                                                         If CStr(Fila.Cells("Nick").Value) = "NUEVOUSR" Then Busqueda.Grid_Registros.CurrentCell = Fila.Cells("Nick")
                                                                                                     Next
                                                                                                     Busqueda.cmdSeleccionar_Registro.PerformClick()
                                                                                                 End Sub))
                ' The viewer handler only notes that it opened. OnKeyUp is protected, so Escape is
                ' delivered by reflection.
                P.Dialogos.Cuando(Of EVNOBEX.frmImagenes)(Sub(f) f.BeginInvoke(Sub()
                                                                                   Imagen = True
                                                                                   ' Escape leaves the viewer, as a user does.
                                                                                   GetType(Control).GetMethod("OnKeyUp", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(f, {New KeyEventArgs(Keys.Escape)})
                                                                               End Sub))
                P.Principal.mnuCat_Usuarios.PerformClick()
                Dim Forma As EVNOBEX.frmCat_Usuarios = P.Activo(Of EVNOBEX.frmCat_Usuarios)()
                ' The record count equals the table's count, so the list is not filtered.
                Assert.Equal(Usuarios & " registros", Forma.tsNo_Registros.Text)
                ' The first record shown is the administrator.
                Assert.Equal("ADMIN", Forma.txtNick.Text)
                ' A double click on the photo of a listed user shows it in frmImagenes.
                GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(Forma.Fotografia, {EventArgs.Empty})
                ' The viewer opened, and after Escape the main window is enabled again.
                Assert.True(Imagen)
                Assert.True(P.Principal.Enabled)

                ' New record; then the fields a user needs, with the password box getting the
                ' encrypted text below.
                P.Principal.tbR_Nuevo.PerformClick()
                Forma.txtClave_Usuario.Text = "NU1"
                Forma.txtNombre.Text = "NUEVO"
                Forma.txtPaterno.Text = "USUARIO"
                Forma.txtMaterno.Text = "DE PRUEBA"
                Forma.txtIniciales.Text = "NUP"
                Forma.cboTipos_Usuarios.SelectedItem = "RESPONSABLE"
                Forma.txtNick.Text = "NUEVOUSR"
                ' What the password box keeps when it loses the focus: the password encrypted with the nick.
                Forma.txtPassword.Text = "clave"
                ' _Encriptar is keyed by the nick, so txtNick is filled before this line.
                Forma.txtPassword.Text = Forma.txtPassword._Encriptar(Forma.txtNick.Text)
                ' Opens the selection list answered at the start, which chooses the
                ' subdependencia.
                Forma.cmdDependencias.PerformClick()
                Assert.Equal("SUBDEPENDENCIA DE USUARIOS", Forma.cboDependencias.Text)
                P.Principal.tbR_Guardar.PerformClick()

                ' Saving shows no message.
                Assert.Empty(P.Dialogos.Mensajes)
                Dim Id As String = CStr(Escalar("SELECT Id_Usuario FROM Cat_Usuarios WHERE Nick = 'NUEVOUSR'"))
                ' The subdependencia's id 9131 is what ends up in Id_Dependencia.
                Assert.Equal("9131", CStr(Escalar("SELECT Id_Dependencia FROM Cat_Usuarios WHERE Id_Usuario = '" & Id & "'")))
                ' The stored Pass is the text _Encriptar_Texto gives for "clave" keyed by
                ' "NUEVOUSR", the same form Usuario writes.
                Assert.Equal(New NorveLor.Utilerias()._Encriptar_Texto("clave", "NUEVOUSR"), Escalar("SELECT Pass FROM Cat_Usuarios WHERE Id_Usuario = '" & Id & "'"))
                ' After saving, the form shows the Id the table gave the new user.
                Assert.Equal(Id, Forma.txtId_Usuario.Text)
                Assert.Equal("SUBDEPENDENCIA DE USUARIOS", Forma.cboDependencias.Text)
                ' One record more than at the start.
                Assert.Equal(Usuarios + 1 & " registros", Forma.tsNo_Registros.Text)

                ' Moves to the first record, then back through the search, which selects the saved
                ' user by nick.
                P.Principal.tbR_Inicial.PerformClick()
                Assert.Equal("ADMIN", Forma.txtNick.Text)
                P.Principal.tbR_Buscar.PerformClick()
                Assert.Equal("NUEVOUSR", Forma.txtNick.Text)
                ' The box holds the password decrypted, while PasswordChar keeps it masked on
                ' screen.
                Assert.Equal("clave", Forma.txtPassword.Text)
                ' Neither the search's fields nor the form show the passwords.
                Assert.False(Clave_Listada)
                Assert.Equal("*"c, Forma.txtPassword.PasswordChar)

                ' Only the name changes; the password must come out as it was stored.
                P.Principal.tbR_Modificar.PerformClick()
                Forma.txtNombre.Text = "MODIFICADO"
                P.Principal.tbR_Guardar.PerformClick()
                Assert.Equal("MODIFICADO", Escalar("SELECT Nombre FROM Cat_Usuarios WHERE Id_Usuario = '" & Id & "'"))
                ' The modification leaves Pass as it was.
                Assert.Equal(New NorveLor.Utilerias()._Encriptar_Texto("clave", "NUEVOUSR"), Escalar("SELECT Pass FROM Cat_Usuarios WHERE Id_Usuario = '" & Id & "'"))

                P.Principal.tbR_Vista_Previa.PerformClick()
                ' Lets the preview's pending messages run before Reportes is read.
                Application.DoEvents()
                Assert.Single(P.Dialogos.Reportes)
                ' The preview holds one row, the current user, with the subdependencia's name in
                ' its Dependencia column.
                Assert.Equal(1, P.Dialogos.Reportes(0).Datos.Rows.Count)
                Assert.Equal("NUEVOUSR", P.Dialogos.Reportes(0).Datos.Rows(0)("Nick"))
                Assert.Equal("SUBDEPENDENCIA DE USUARIOS", P.Dialogos.Reportes(0).Datos.Rows(0)("Dependencia"))

                ' Yes answers the delete confirmation that follows.
                P.Dialogos.Respuestas.Enqueue(DialogResult.Yes)
                P.Principal.tbR_Eliminar.PerformClick()
                Assert.Equal({"¿Desea eliminar este registro?", "Registro eliminado"}, P.Dialogos.Mensajes)
                Assert.Equal(0, CInt(Escalar("SELECT COUNT(*) FROM Cat_Usuarios WHERE Id_Usuario = '" & Id & "'")))
                ' The record count is back to the starting number.
                Assert.Equal(Usuarios & " registros", Forma.tsNo_Registros.Text)
            End Using
        Finally
            ' Cleans up by nick, since the Id is not known if the test stopped before reading it.
            Ejecutar("DELETE FROM Cat_Usuarios WHERE Nick = 'NUEVOUSR'; DELETE FROM Cat_Subdependencias WHERE Id_Subdependencia = 9131; DELETE FROM Cat_Dependencias WHERE Id_Dependencia = 9131")
        End Try
    End Sub

    ''' <summary>
    ''' Modificar on the administrator and a save without Clave de Usuario are both refused, and the
    ''' table keeps its number of rows.
    ''' </summary>
    <Fact>
    Public Sub Un_Usuario_Sin_Clave_No_Se_Guarda_Y_El_Administrador_No_Se_Modifica()
        ' Kept as Object and compared with another Escalar result of the same type.
        Dim Usuarios As Object = Escalar("SELECT COUNT(*) FROM Cat_Usuarios")
        Using P As New Programa
            P.Principal.mnuCat_Usuarios.PerformClick()
            Dim Forma As EVNOBEX.frmCat_Usuarios = P.Activo(Of EVNOBEX.frmCat_Usuarios)()
            ' The first record is the administrator, so Modificar is refused with a message.
            P.Principal.tbR_Modificar.PerformClick()

            P.Principal.tbR_Nuevo.PerformClick()
            Forma.txtNombre.Text = "SIN CLAVE"
            ' Only Nombre is filled, so the save stops on the empty Clave de Usuario.
            P.Principal.tbR_Guardar.PerformClick()
            ' Cerrar drops the unsaved new record and returns the form to the listed one.
            P.Principal.tbR_Cerrar.PerformClick()

            ' Back to the listed administrator, whose password the list shows decrypted once.
            Assert.Equal("ADMIN", Forma.txtNick.Text)
            Assert.Equal("admin", Forma.txtPassword.Text)
            ' Two messages in order: the refused modification, then the empty field.
            Assert.Equal({"Este usuario no se puede modificar en esta versión del sistema", "'Clave de Usuario'.- No permite espacios en blanco"}, P.Dialogos.Mensajes)
        End Using
        ' Neither attempt added a row.
        Assert.Equal(Usuarios, Escalar("SELECT COUNT(*) FROM Cat_Usuarios"))
    End Sub

End Class
