' Jobs 16 and 17: projects from the main window's tbProyectos (frmProyectos and its sub-forms,
' cloning, deleting and restoring through mnuHer_ProyectosEliminados -> frmSel_Proyecto) and the
' project reports of the Reports menu, from the program's start and a real login (Programa),
' through the SQL Server stand-in into MariaDB. Needs `bash stubs/database.sh start`.
' Each test's projects are named "PROYECTO DE PRUEBA ..." and removed for good at its start and end.
Public Class ProyectosTests
    Implements IDisposable

    ''' <summary>
    ''' Every project a test creates starts with this text, and Limpiar finds projects by LIKE on
    ''' it. A test project named otherwise would never be removed.
    ''' </summary>
    Private Const Nombre As String = "PROYECTO DE PRUEBA"
    ''' <summary>
    ''' Used both as the Id_Subdependencia and, as text, as Num_Subdependencia of the seeded row.
    ''' The project numbers asserted below begin with it.
    ''' </summary>
    Private Const Subdependencia As Integer = 9901

    ''' <summary>
    ''' A subdependencia of the seeded dependencia to give the projects, and the catalog rows the
    ''' sub-forms offer (unique test values, kept: the projects that use them are removed).
    ''' </summary>
    Public Sub New()
        ' xUnit builds a new instance for each test, so this runs before every test and each
        ' insert must be repeatable.
        Using Conexion As SqlClient.SqlConnection = BaseDatos.Abrir()
            ' INSERT IGNORE and the NOT EXISTS guards below make each statement do nothing when
            ' its row already exists, so repeated runs add no duplicates. The subdependencia hangs
            ' under the lowest Id_Dependencia in Cat_Dependencias.
            BaseDatos.Ejecutar(Conexion, "INSERT IGNORE INTO Cat_Subdependencias (Id_Dependencia, Id_Subdependencia, Num_Subdependencia, Subdependencia, " & _
                "Titular, Titular_Cargo, Titular_Correo, Administrador, Administrador_Cargo, Administrador_Correo, Telefonos, Num_Cuenta, Modifico) " & _
                "SELECT MIN(Id_Dependencia), " & Subdependencia & ", '" & Subdependencia & "', 'SUBDEPENDENCIA DE PRUEBA', 'TITULAR DE PRUEBA', 'JEFE', 't@x.mx', 'A', 'AC', 'a@x.mx', '', '', '001' FROM Cat_Dependencias")
            ' A funding source with two subsources, the four levels of a budget line (the first two
            ' allowed to the first subsource), an indicator, a unit, and a line of action, PDI objective
            ' and policy of a function, for the sub-forms' pickers.
            For Each Sql As String In {
                "INSERT INTO Cat_Fuentes (Num_Fuente, Fuente, Tipo, Modifico) SELECT '99', 'FUENTE DE PRUEBA', 'FED', '001' FROM DUAL WHERE NOT EXISTS (SELECT 1 FROM Cat_Fuentes WHERE Fuente = 'FUENTE DE PRUEBA')",
                "INSERT INTO Cat_Subfuentes (Id_Fuente, Num_Subfuente, Subfuente, Modifico) SELECT Id_Fuente, '99001', 'SUBFUENTE DE PRUEBA', '001' FROM Cat_Fuentes WHERE Fuente = 'FUENTE DE PRUEBA' AND NOT EXISTS (SELECT 1 FROM Cat_Subfuentes WHERE Subfuente = 'SUBFUENTE DE PRUEBA')",
                "INSERT INTO Cat_Subfuentes (Id_Fuente, Num_Subfuente, Subfuente, Modifico) SELECT Id_Fuente, '99002', 'SUBFUENTE DE PRUEBA DOS', '001' FROM Cat_Fuentes WHERE Fuente = 'FUENTE DE PRUEBA' AND NOT EXISTS (SELECT 1 FROM Cat_Subfuentes WHERE Subfuente = 'SUBFUENTE DE PRUEBA DOS')",
                "INSERT IGNORE INTO Cat_Partidas (Num_Partida, Partida, Nivel, Activo, Modifico) VALUES ('90000', 'CAPITULO DE PRUEBA', 1, 1, '001'), ('99000', 'CONCEPTO DE PRUEBA', 2, 1, '001'), ('99900', 'GENERICA DE PRUEBA', 3, 1, '001'), ('99990', 'PARTIDA DE PRUEBA', 4, 1, '001')",
                "INSERT IGNORE INTO Cat_Subfuentes_Partidas (Id_Subfuente, Id_Partida, Modifico) SELECT s.Id_Subfuente, p.Id_Partida, '001' FROM Cat_Subfuentes s, Cat_Partidas p WHERE s.Subfuente = 'SUBFUENTE DE PRUEBA' AND p.Num_Partida IN ('90000', '99000')",
                "INSERT IGNORE INTO cat_indicadores (id_indicador, descripcion) VALUES (9901, 'INDICADOR DE PRUEBA')",
                "INSERT INTO Cat_Medidas (Clasificacion, Medida, Modifico) SELECT 'PRUEBA', 'PIEZAS DE PRUEBA', '001' FROM DUAL WHERE NOT EXISTS (SELECT 1 FROM Cat_Medidas WHERE Medida = 'PIEZAS DE PRUEBA')",
                "INSERT INTO Cat_Funciones (Funcion, Modifico) SELECT 'FUNCION DE PRUEBA', '001' FROM DUAL WHERE NOT EXISTS (SELECT 1 FROM Cat_Funciones WHERE Funcion = 'FUNCION DE PRUEBA')",
                "INSERT INTO Cat_Politicas_Institucionales (Id_Funcion, Num_Politica, Politica, Modifico) SELECT Id_Funcion, '99.1', 'POLITICA DE PRUEBA', '001' FROM Cat_Funciones WHERE Funcion = 'FUNCION DE PRUEBA' AND NOT EXISTS (SELECT 1 FROM Cat_Politicas_Institucionales WHERE Politica = 'POLITICA DE PRUEBA')",
                "INSERT IGNORE INTO Vision_Estrategica_PA (Id_Gestion, Id_Programa, Programa, Id_Funcion, Atributo, Id_Objetivo_Gral, Objetivo_Gral, Modifico) SELECT g.Id_Gestion, 99, 'PROGRAMA DE PRUEBA', f.Id_Funcion, 'A', '99', 'O', '001' FROM Cat_Gestiones g, Cat_Funciones f WHERE f.Funcion = 'FUNCION DE PRUEBA'",
                "INSERT IGNORE INTO Vision_Estrategica_PA_Subprograma (Id_Gestion, Id_Programa, Id_Subprograma, Subprograma, Reto, Objetivo_Especifico, Modifico) SELECT Id_Gestion, 99, '99', 'SUBPROGRAMA DE PRUEBA', 'R', 'O', '001' FROM Cat_Gestiones",
                "INSERT IGNORE INTO Vision_Estrategica_PA_Linea (Id_Gestion, Id_Programa, Id_Subprograma, Id_Linea_Estrategica, Linea_Estrategica, Id_Funcion, Modifico) SELECT g.Id_Gestion, 99, '99', '99.1', 'LINEA DE PRUEBA', f.Id_Funcion, '001' FROM Cat_Gestiones g, Cat_Funciones f WHERE f.Funcion = 'FUNCION DE PRUEBA'",
                "INSERT INTO Cat_Programas (Num_Programa, Programa, Id_Funcion, Estatus, Modifico) SELECT '999', 'PROGRAMA DE PRUEBA', Id_Funcion, 'ACTIVO', '001' FROM Cat_Funciones WHERE Funcion = 'FUNCION DE PRUEBA' AND NOT EXISTS (SELECT 1 FROM Cat_Programas WHERE Num_Programa = '999')",
                "INSERT INTO Cat_Subprogramas (Num_Subprograma, Subprograma, Nivel_Academico, Modifico) SELECT '999', 'SUBPROGRAMA DE PRUEBA', 1, '001' FROM DUAL WHERE NOT EXISTS (SELECT 1 FROM Cat_Subprogramas WHERE Num_Subprograma = '999')",
                "INSERT INTO Vision_Estrategica_PDI (Num_Atributo, Atributo, Modifico) SELECT '99', 'ATRIBUTO DE PRUEBA', '001' FROM DUAL WHERE NOT EXISTS (SELECT 1 FROM Vision_Estrategica_PDI WHERE Atributo = 'ATRIBUTO DE PRUEBA')",
                "INSERT INTO Vision_Estrategica_PDI_Objetivos (Id_Atributo, Num_Objetivo, Objetivo, Modifico) SELECT Id_Atributo, '99.1', 'OBJETIVO PDI DE PRUEBA', '001' FROM Vision_Estrategica_PDI WHERE Atributo = 'ATRIBUTO DE PRUEBA' AND NOT EXISTS (SELECT 1 FROM Vision_Estrategica_PDI_Objetivos WHERE Objetivo = 'OBJETIVO PDI DE PRUEBA')",
                "INSERT INTO Vision_Estrategica_PDI_Retos (Id_Atributo, Num_Reto, Reto, Modifico) SELECT Id_Atributo, 99, 'RETO DE PRUEBA', '001' FROM Vision_Estrategica_PDI WHERE Atributo = 'ATRIBUTO DE PRUEBA' AND NOT EXISTS (SELECT 1 FROM Vision_Estrategica_PDI_Retos WHERE Reto = 'RETO DE PRUEBA')"}
                ' Order matters. Subsources look up the source by name, policies and programs look
                ' up the function, and PDI objectives and challenges look up the attribute, so
                ' each statement needs rows from earlier ones.
                BaseDatos.Ejecutar(Conexion, Sql)
            Next
        End Using
        ' Clears projects left by a run that stopped before its Dispose, so Nuevo's folios and the
        ' count checks start clean.
        Limpiar()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' xUnit disposes the test instance after each test, including failed ones, so its projects
        ' are removed either way.
        Limpiar()
    End Sub

    ''' <summary>Removes the test's projects for good, as frmSel_Proyecto's Borrar does.</summary>
    Private Shared Sub Limpiar()
        Using Conexion As SqlClient.SqlConnection = BaseDatos.Abrir()
            ' Every matching project is first marked ELIMINADO, whatever its state, before each
            ' one is passed to _Proyectos_Borrar.
            BaseDatos.Ejecutar(Conexion, "UPDATE Proyectos SET Estatus = 'ELIMINADO' WHERE Proyecto LIKE '" & Nombre & "%'")
            ' Ids are taken highest first, so later projects are removed before earlier ones. With
            ' no matching project the loop does nothing.
            For Each Fila As DataRow In Tabla(Conexion, "SELECT Id_Proyecto FROM Proyectos WHERE Proyecto LIKE '" & Nombre & "%' ORDER BY Id_Proyecto DESC").Rows
                ' Each id gets its own stored-procedure command. AddWithValue takes its type from
                ' the value read from the table.
                Using Comando As New SqlClient.SqlCommand("_Proyectos_Borrar", Conexion)
                    Comando.CommandType = CommandType.StoredProcedure
                    Comando.Parameters.AddWithValue("@Id_Proyecto", Fila(0))
                    Comando.ExecuteNonQuery()
                End Using
            Next
        End Using
    End Sub

    ''' <summary>
    ''' Fills a new DataTable from an ad-hoc query on the given open connection. It returns an empty
    ''' table when nothing matches, so callers that index Rows(0) then throw.
    ''' </summary>
    Private Shared Function Tabla(ByVal Conexion As SqlClient.SqlConnection, ByVal Sql As String) As DataTable
        Dim Resultado As New DataTable
        Using Adaptador As New SqlClient.SqlDataAdapter(Sql, Conexion)
            Adaptador.Fill(Resultado)
        End Using
        Return Resultado
    End Function

    Private Shared Function Consultar(ByVal Sql As String) As DataTable
        ' Opens its own connection for each query, so it sees only committed data, and closes it
        ' on return.
        Using Conexion As SqlClient.SqlConnection = BaseDatos.Abrir()
            Return Tabla(Conexion, Sql)
        End Using
    End Function

    ''' <summary>Picks the entry whose value (_Valores) is Valor, as a user clicks it.</summary>
    Private Shared Sub Elegir(ByVal Lista As Object, ByVal Valores As IList, ByVal Valor As Object)
        ' Compares values as strings, so an integer id matches whether the list stores it as a
        ' number or as text, e.g. 9901 and "9901". Lista is Object, so SelectedIndex is late-bound
        ' and any list control with that property works.
        For i As Integer = 0 To Valores.Count - 1
            If CStr(Valores(i)) = CStr(Valor) Then Lista.SelectedIndex = i : Exit Sub
        Next
        ' An absent value fails loudly here instead of leaving the previous selection in place.
        Throw New InvalidOperationException("No está en la lista: " & CStr(Valor))
    End Sub

    ''' <summary>Clicks a check box as the user does (it toggles, then its Click handler runs).</summary>
    Private Shared Sub Marcar(ByVal Casilla As CheckBox)
        ' CheckBox has no PerformClick, so the protected OnClick is invoked by reflection. It
        ' toggles Checked and raises Click, as a mouse click does.
        GetType(CheckBox).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(Casilla, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' tbProyectos, then Nuevo; the identification as a user fills it: number (Folio), the dependencia and
    ''' subdependencia chosen in frmProyectos_Dependencias (which fills the responsible and builds the
    ''' project's number from the folio, with no focus needed), model and name.
    ''' </summary>
    Private Shared Function Nuevo(ByVal P As Programa, ByVal Proyecto As String, Optional ByVal Folio As String = "0001") As EVNOBEX.frmProyectos
        ' Activo pumps pending messages and then returns the active MDI child, the frmProyectos
        ' the toolbar button just opened.
        P.Principal.tbProyectos.PerformClick()
        Dim Proyectos As EVNOBEX.frmProyectos = P.Activo(Of EVNOBEX.frmProyectos)()
        ' The toolbar's Nuevo acts on the active child form.
        P.Principal.tbR_Nuevo.PerformClick()
        ' The folio becomes the last part of the project number, e.g. Subdependencia-yy-0001 as
        ' asserted in the first test.
        Proyectos.txtClave_Presupuestal.Text = Folio
        ' Read from the database, so the pick matches whatever dependencia the constructor hung
        ' the subdependencia under.
        Dim Dependencia As Object = Consultar("SELECT Id_Dependencia FROM Cat_Subdependencias WHERE Id_Subdependencia = " & Subdependencia).Rows(0)(0)
        ' Registered before cmdDependencias is clicked, so it is in place when that dialog opens.
        ' BeginInvoke queues the picks to run on the UI thread once the dialog is pumping
        ' messages.
        P.Dialogos.Cuando(Of EVNOBEX.frmProyectos_Dependencias)(Sub(d) d.BeginInvoke(Sub()
                                                                                          Elegir(d.lstDependencias, d.lstDependencias._Valores, Dependencia)
                                                                                          Elegir(d.lstSubdependencias, d.lstSubdependencias._Valores, Subdependencia)
                                                                                          d.cmdAgregar.PerformClick()
                                                                                      End Sub))
        Proyectos.cmdDependencias.PerformClick()
        Proyectos.rbModelo_Gestion.Checked = True
        ' The name is set last. An empty name, as Un_Proyecto_Sin_Nombre_No_Se_Guarda passes, lets
        ' that test check the save refuses it.
        Proyectos.txtProyecto.Text = Proyecto
        Return Proyectos
    End Function

    ''' <summary>A new project saved with the toolbar; its id as the form shows it afterwards.</summary>
    Private Shared Function Guardado(ByVal P As Programa, ByVal Proyecto As String) As EVNOBEX.frmProyectos
        Dim Proyectos As EVNOBEX.frmProyectos = Nuevo(P, Proyecto)
        ' The same form instance is returned, and after the save it shows the saved id.
        P.Principal.tbR_Guardar.PerformClick()
        Return Proyectos
    End Function

    ''' <summary>Answers frmProyectos_Fuentes with the test's source, the next subsource (the first one when none is given) and the next contribution.</summary>
    Private Shared Function Fuente_De_Prueba(ByVal Aportacion As Func(Of String), Optional ByVal Subfuente As Func(Of String) = Nothing) As Action(Of EVNOBEX.frmProyectos_Fuentes)
        ' Returns a handler instead of registering one, so the caller decides when to register it
        ' and what feeds it. Each opening calls Aportacion once and Subfuente once, so passing a
        ' Queue's Dequeue gives each opening the next value.
        Return Sub(d) d.BeginInvoke(Sub()
                                        ' Ids are looked up at each opening because the catalog
                                        ' generates them.
                                        Elegir(d.lstFuentes, d.lstFuentes._Valores, Escalar("SELECT Id_Fuente FROM Cat_Fuentes WHERE Fuente = 'FUENTE DE PRUEBA'"))
                                        ' With no Subfuente function, every opening takes the
                                        ' first test subsource.
                                        Elegir(d.lstSubfuente, d.lstSubfuente._Valores, Escalar("SELECT Id_Subfuente FROM Cat_Subfuentes WHERE Subfuente = '" & If(Subfuente Is Nothing, "SUBFUENTE DE PRUEBA", Subfuente()) & "'"))
                                        d.txtAportacion.Text = Aportacion()
                                        d.cmdAgregar.PerformClick()
                                    End Sub)
    End Function

    ''' <summary>
    ''' A saved project filled through its sub-forms as a user does: its funding (frmProyectos_Fuentes,
    ''' Aportacion), its alignment (frmProyectos_PA_2010, _PDI_2018_Objetivos, _PDI_2018_Politicas), an objective of a program (frmSel_FuncionesProgramasSub), a goal, an activity with its unit (frmProyectos_Medidas), a budget
    ''' line (frmProyectos_Partidas_Titulos) with Mensual in the project's first month and its
    ''' funding (frmProyectos_Partidas_Subfuentes), and a calculation memory of it
    ''' (frmProyectos_Partidas_Resumen -> frmProyectos_Memorias_Detalle); the summary is then
    ''' exported to Excel (the stand-in's CSV, named after the project).
    ''' </summary>
    Private Shared Function Proyecto_Completo(ByVal P As Programa, ByVal Proyecto As String, ByVal Aportacion As Integer, ByVal Mensual As Integer) As EVNOBEX.frmProyectos
        ' Starts from a saved project, so the sub-forms below have an id to attach their rows to.
        Dim Proyectos As EVNOBEX.frmProyectos = Guardado(P, Proyecto)
        ' All handlers are registered up front. Each answers its dialog when a click below opens
        ' it, including the nested dialogs opened from other dialogs.
        With P.Dialogos
            .Cuando(Fuente_De_Prueba(Function() CStr(Aportacion)))
            .Cuando(Of EVNOBEX.frmProyectos_PA_2010)(Sub(d) d.BeginInvoke(Sub()
                                                                             ' Program 99, subprogram "99" and line "99.1" are
                                                                             ' the Vision_Estrategica_PA rows seeded in the
                                                                             ' constructor. The program is given as a number and
                                                                             ' the others as text, which Elegir's string
                                                                             ' comparison accepts alike.
                                                                             Elegir(d.lstProgramas, d.lstProgramas._Valores, 99)
                                                                             Elegir(d.lstSubprogramas, d.lstSubprogramas._Valores, "99")
                                                                             Elegir(d.lstLineas, d.lstLineas._Valores, "99.1")
                                                                             d.cmdAgregar.PerformClick()
                                                                         End Sub))
            .Cuando(Of EVNOBEX.frmProyectos_PDI_2018_Objetivos)(Sub(d) d.BeginInvoke(Sub()
                                                                                        Elegir(d.cboAtributos, d.cboAtributos._Valores, Escalar("SELECT Id_Atributo FROM Vision_Estrategica_PDI WHERE Atributo = 'ATRIBUTO DE PRUEBA'"))
                                                                                        ' Picks the first objective listed for the test
                                                                                        ' attribute by making its cell current.
                                                                                        d.Grid_Objetivos.CurrentCell = d.Grid_Objetivos.Rows(0).Cells("Objetivo")
                                                                                        d.cmdAgregar.PerformClick()
                                                                                    End Sub))
            .Cuando(Of EVNOBEX.frmProyectos_PDI_2018_Politicas)(Sub(d) d.BeginInvoke(Sub()
                                                                                        ' Takes the first policy offered.
                                                                                        d.Grid_Politicas.CurrentCell = d.Grid_Politicas.Rows(0).Cells("Politica")
                                                                                        d.cmdAgregar.PerformClick()
                                                                                    End Sub))
            .Cuando(Of EVNOBEX.frmSel_FuncionesProgramasSub)(Sub(d) d.BeginInvoke(Sub()
                                                                                     ' Picks the test function by id, then the first
                                                                                     ' program listed for it.
                                                                                     Elegir(d.lstFunciones, d.lstFunciones._Valores, Escalar("SELECT Id_Funcion FROM Cat_Funciones WHERE Funcion = 'FUNCION DE PRUEBA'"))
                                                                                     d.lstProgramas.SelectedIndex = 0
                                                                                     ' The typed name and the first grid row together
                                                                                     ' pick the seeded subprogram.
                                                                                     d.txtSubprograma.Text = "SUBPROGRAMA DE PRUEBA"
                                                                                     d.Grid_Subprogramas.CurrentCell = d.Grid_Subprogramas.Rows(0).Cells("Subprograma")
                                                                                     d.cmdAgregar.PerformClick()
                                                                                 End Sub))
            .Cuando(Of EVNOBEX.frmProyectos_ObjetivosEspecificos)(Sub(d) d.BeginInvoke(Sub()
                                                                                          d.txtObjetivo.Text = "OBJETIVO DE PRUEBA"
                                                                                          ' cmdProgramas opens frmSel_FuncionesProgramasSub
                                                                                          ' from inside this dialog, answered by the handler
                                                                                          ' above. Only after that does cmdAccion save the
                                                                                          ' objective.
                                                                                          d.cmdProgramas.PerformClick()
                                                                                          d.cmdAccion.PerformClick()
                                                                                      End Sub))
            .Cuando(Of EVNOBEX.frmProyectos_Metas)(Sub(d) d.BeginInvoke(Sub()
                                                                           d.txtMeta.Text = "META DE PRUEBA"
                                                                           ' Matched by display text. IndexOf returns -1 when
                                                                           ' the text is absent, which clears the selection
                                                                           ' instead of failing.
                                                                           d._cmb_indicador1.SelectedIndex = d._cmb_indicador1.Items.IndexOf("INDICADOR DE PRUEBA")
                                                                           d.cmdAccion.PerformClick()
                                                                       End Sub))
            .Cuando(Of EVNOBEX.frmProyectos_Medidas)(Sub(d) d.BeginInvoke(Sub()
                                                                             d.lstClasificaciones.SelectedIndex = d.lstClasificaciones.Items.IndexOf("PRUEBA")
                                                                             ' Classification first, then the unit by its text.
                                                                             ' The same -1 behaviour applies when a text is
                                                                             ' missing.
                                                                             d.lstMedidas.SelectedIndex = d.lstMedidas.Items.IndexOf("PIEZAS DE PRUEBA")
                                                                             d.cmdAgregar.PerformClick()
                                                                         End Sub))
            .Cuando(Of EVNOBEX.frmProyectos_Actividades)(Sub(d) d.BeginInvoke(Sub()
                                                                                 d.txtActividad.Text = "ACTIVIDAD DE PRUEBA"
                                                                                 ' One programmed unit, the same one later written
                                                                                 ' into the start month of Grid_Actividad_Crono.
                                                                                 ' cmdMedidas opens frmProyectos_Medidas before
                                                                                 ' cmdAccion saves the activity.
                                                                                 d.txtProgramada.Text = "1"
                                                                                 d.cmdMedidas.PerformClick()
                                                                                 d.cmdAccion.PerformClick()
                                                                             End Sub))
            .Cuando(Of EVNOBEX.frmProyectos_Partidas_Titulos)(Sub(d) d.BeginInvoke(Sub()
                                                                                      ' The first funding row, the project's only
                                                                                      ' subsource at this point.
                                                                                      d.Grid_Fuentes.CurrentCell = d.Grid_Fuentes.Rows(0).Cells("Subfuente")
                                                                                      ' Chosen from chapter down to the budget line, in
                                                                                      ' the order of the seeded levels 90000, 99000,
                                                                                      ' 99900, 99990.
                                                                                      Elegir(d.lstCapitulos, d.lstCapitulos._Valores, Escalar("SELECT Id_Partida FROM Cat_Partidas WHERE Num_Partida = '90000'"))
                                                                                      Elegir(d.lstNivel_2, d.lstNivel_2._Valores, Escalar("SELECT Id_Partida FROM Cat_Partidas WHERE Num_Partida = '99000'"))
                                                                                      Elegir(d.lstNivel_3, d.lstNivel_3._Valores, Escalar("SELECT Id_Partida FROM Cat_Partidas WHERE Num_Partida = '99900'"))
                                                                                      Elegir(d.lstPartidas, d.lstPartidas._Valores, Escalar("SELECT Id_Partida FROM Cat_Partidas WHERE Num_Partida = '99990'"))
                                                                                      d.cmdPartida_Guardar.PerformClick()
                                                                                  End Sub))
            .Cuando(Of EVNOBEX.frmProyectos_Partidas_Subfuentes)(Sub(d) d.BeginInvoke(Sub()
                                                                                         ' The budget line is funded from the first subsource
                                                                                         ' row.
                                                                                         d.Grid_Subfuentes.CurrentCell = d.Grid_Subfuentes.Rows(0).Cells("Subfuente")
                                                                                         d.cmdPartida_Guardar.PerformClick()
                                                                                     End Sub))
            .Cuando(Of EVNOBEX.frmProyectos_Memorias_Detalle)(Sub(d) d.BeginInvoke(Sub()
                                                                                      d.txtDescripcion.Text = "MEMORIA DE PRUEBA"
                                                                                      d.txtMedida.Text = "PIEZA"
                                                                                      ' IVA 0% keeps the cost at Cantidad ×
                                                                                      ' Costo_Unitario: 2 × (Mensual / 2) = Mensual, e.g.
                                                                                      ' 2 × 500 = 1000, the Costo_Total asserted later.
                                                                                      ' Mensual / 2 is a Double, and CStr formats it in
                                                                                      ' the current culture.
                                                                                      d.cboIVA.SelectedIndex = d.cboIVA.Items.IndexOf("0%")
                                                                                      d.txtCantidad.Text = "2"
                                                                                      d.txtCosto_Unitario.Text = CStr(Mensual / 2)
                                                                                      d.cmdAccion.PerformClick()
                                                                                  End Sub))
            .Cuando(Of EVNOBEX.frmProyectos_Partidas_Resumen)(Sub(d) d.BeginInvoke(Sub()
                                                                                      ' Makes the first budget line current only if one is
                                                                                      ' listed. It then adds a memory, exports the summary
                                                                                      ' and closes the dialog.
                                                                                      If d.Grid_Partidas.Rows.Count > 0 Then d.Grid_Partidas.CurrentCell = d.Grid_Partidas.Rows(0).Cells("Partida")
                                                                                      d.cmdMemoria_Detalle_Agregar.PerformClick()
                                                                                      ' The export writes the CSV that
                                                                                      ' Un_Proyecto_Se_Llena reads from the temp folder
                                                                                      ' under the project's name.
                                                                                      d.cmdResumen_Exportar.PerformClick()
                                                                                      d.cmdCerrar.PerformClick()
                                                                                  End Sub))
        End With

        ' Identification: the funding, saved with the project.
        P.Principal.tbR_Modificar.PerformClick()
        ' Edit mode is entered before the subsource is added, and Guardar leaves it.
        Proyectos.cmdSubfuente_Agregar.PerformClick()
        P.Principal.tbR_Guardar.PerformClick()
        ' Alignment: a line of action of the PA, an objective of the PDI, a policy of its function.
        Proyectos.TabControl1.SelectedTab = Proyectos.tabAlineaciones
        ' Each of these three clicks opens a dialog answered by a handler registered above.
        Proyectos.cmdPA_2010_Crear.PerformClick()
        Proyectos.cmdPDI2018_Objetivo_Agregar.PerformClick()
        Proyectos.cmdPDI2018_Politica_Agregar.PerformClick()
        ' Technical programming: objective, goal, activity.
        Proyectos.TabControl1.SelectedTab = Proyectos.tabProgramacion_Tecnica
        ' Objective, goal and activity are created in that order, each opening its dialog.
        Proyectos.cmdObjetivoEsp_Agregar.PerformClick()
        Proyectos.cmdMeta_Agregar.PerformClick()
        Proyectos.cmdActividad_Agregar.PerformClick()
        ' Budget programming: the budget line of the activity, its month, its funding, its memory.
        Proyectos.TabControl1.SelectedTab = Proyectos.tabProgramacion_Presupuestal
        ' Selects the first objective, goal and activity, the ones just created, so the budget
        ' line below attaches to them.
        Proyectos.cboObjetivos_Especificos.SelectedIndex = 0
        Proyectos.cboMetas.SelectedIndex = 0
        Proyectos.cboActividades.SelectedIndex = 0
        ' Opens frmProyectos_Partidas_Titulos, answered above.
        Proyectos.cmdPartida_Agregar.PerformClick()
        ' The Spanish month name of the start date, e.g. a start in March gives "marzo".
        ' ProperCase makes it "Marzo", matching the grid columns named like those in the Meses
        ' array of another test.
        Dim Mes As String = New Globalization.CultureInfo("es-MX").DateTimeFormat.GetMonthName(Proyectos.txtFecha_Inicial.Value.Month)
        ' The activity's one programmed unit goes in that month, then the budget line's amount.
        With Proyectos.Grid_Actividad_Crono
            .CurrentCell = .Rows(0).Cells(StrConv(Mes, VbStrConv.ProperCase))
            ' One unit in the start month, matching the "1" typed into txtProgramada.
            .CurrentCell.Value = 1
        End With
        With Proyectos.Grid_Partidas_Crono
            .CurrentCell = .Rows(0).Cells(StrConv(Mes, VbStrConv.ProperCase))
            ' Mensual goes into that month. With Aportacion 1000 and Mensual 1000, Por_Programar
            ' is 0; with Mensual 1500 it is -500, as the exceeded-budget test asserts.
            .CurrentCell.Value = Mensual
        End With
        ' Opens frmProyectos_Partidas_Subfuentes for the line's funding.
        Proyectos.cmdPartida_Fuente.PerformClick()
        ' Opens the summary, whose handler adds the memory, exports and closes.
        Proyectos.cmdPartidas_Resumen.PerformClick()
        Return Proyectos
    End Function


    <Fact>
    Public Sub Crear_Un_Proyecto_Lo_Guarda_Y_Lo_Muestra()
        Using P As New Programa
            Dim Proyectos As EVNOBEX.frmProyectos = Guardado(P, Nombre & " UNO")

            ' No message box appeared during the save.
            Assert.Empty(P.Dialogos.Mensajes)
            Dim Fila As DataRow = Consultar("SELECT * FROM Proyectos WHERE Proyecto = '" & Nombre & " UNO'").Rows(0)
            ' The number is the subdependencia, the current year's last two digits and the folio.
            Assert.Equal(Subdependencia & "-" & Today.ToString("yy") & "-0001", Fila("Num_Proyecto"))
            Assert.Equal(Subdependencia, CInt(Fila("Id_Subdependencia")))
            ' The responsible is the subdependencia's head, as the dependencias dialog fills it.
            Assert.Equal(Consultar("SELECT Titular FROM Cat_Subdependencias WHERE Id_Subdependencia = " & Subdependencia).Rows(0)(0), Fila("Responsable"))
            Assert.Equal("001", Fila("Modifico"))
            ' Back to browsing, on the saved project.
            Assert.Equal(CStr(Fila("Id_Proyecto")), Proyectos.txtId_Proyecto.Text)
            Assert.Equal(Fila("Num_Proyecto"), Proyectos.txtNum_Proyecto.Text)

            ' Its funding: the same source twice is refused and nothing is saved; removing the
            ' second ("−", Yes) saves the first alone; removing that too saves none.
            Dim Aportaciones As New Queue(Of String)({"30000", "100", "30000", "5000"})
            Dim Subfuentes As New Queue(Of String)({"SUBFUENTE DE PRUEBA", "SUBFUENTE DE PRUEBA", "SUBFUENTE DE PRUEBA", "SUBFUENTE DE PRUEBA DOS"})
            P.Dialogos.Cuando(Fuente_De_Prueba(AddressOf Aportaciones.Dequeue, AddressOf Subfuentes.Dequeue))
            ' Builds the string "count sum cost". The LEFT JOIN keeps the project row when it has
            ' no subsources, so COUNT gives 0 and COALESCE gives 0.00. The lambda captures Fila
            ' itself, so after Fila is reassigned it queries the second project.
            Dim Fuentes As Func(Of String) = Function() CStr(Escalar("SELECT CONCAT(COUNT(s.Id_Subfuente), ' ', COALESCE(SUM(s.Aportacion), 0), ' ', MAX(p.Costo)) FROM Proyectos p LEFT JOIN Proyectos_Subfuentes s ON s.Id_Proyecto = p.Id_Proyecto WHERE p.Id_Proyecto = " & Fila("Id_Proyecto")))
            P.Principal.tbR_Modificar.PerformClick()
            Proyectos.cmdSubfuente_Agregar.PerformClick()
            Proyectos.cmdSubfuente_Agregar.PerformClick()
            P.Principal.tbR_Guardar.PerformClick()
            ' Single also requires that exactly one message was shown.
            Assert.Contains("Duplicate entry", P.Dialogos.Mensajes.Single)
            ' The failed save stored nothing, and the cost is still 0.
            Assert.Equal("0 0.00 0.00", Fuentes())
            ' Row 1 is the second, duplicate entry.
            Proyectos.Grid_Subfuentes.CurrentCell = Proyectos.Grid_Subfuentes.Rows(1).Cells("Subfuente")
            ' Yes is queued to answer the removal confirmation.
            P.Dialogos.Respuestas.Enqueue(DialogResult.Yes)
            Proyectos.cmdSubfuente_Eliminar.PerformClick()
            ' The form was still editing after the refused save, so no Modificar is needed before
            ' this save.
            P.Principal.tbR_Guardar.PerformClick()
            ' Only the 30000 contribution remains, and the cost follows it.
            Assert.Equal("1 30000.00 30000.00", Fuentes())
            P.Principal.tbR_Modificar.PerformClick()
            P.Dialogos.Respuestas.Enqueue(DialogResult.Yes)
            Proyectos.cmdSubfuente_Eliminar.PerformClick()
            P.Principal.tbR_Guardar.PerformClick()
            Assert.Equal("0 0.00 0.00", Fuentes())

            ' A new project (a number of its own) given two sources before its first save is saved
            ' with both under its new id, its cost their sum, and shown.
            P.Dialogos.Mensajes.Clear()
            ' Folio 0002 gives this project a number of its own.
            Proyectos = Nuevo(P, Nombre & " FINANCIADO", "0002")
            Proyectos.cmdSubfuente_Agregar.PerformClick()
            Proyectos.cmdSubfuente_Agregar.PerformClick()
            P.Principal.tbR_Guardar.PerformClick()
            Assert.Empty(P.Dialogos.Mensajes)
            Fila = Consultar("SELECT * FROM Proyectos WHERE Proyecto = '" & Nombre & " FINANCIADO'").Rows(0)
            Assert.Equal(Subdependencia & "-" & Today.ToString("yy") & "-0002", Fila("Num_Proyecto"))
            Assert.Equal(CStr(Fila("Id_Proyecto")), Proyectos.txtId_Proyecto.Text)
            ' 30000 + 5000 = 35000, with Costo equal to the sum.
            Assert.Equal("2 35000.00 35000.00", Fuentes())
        End Using
    End Sub

    <Fact>
    Public Sub Un_Proyecto_Que_Termina_Antes_Del_Mes_De_Inicio_Se_Muestra_Con_Los_Doce_Meses()
        Using P As New Programa
            ' November to February of one year: the save takes it (same year); showing it, and its
            ' follow-up schedule, lays out all twelve months.
            Dim Meses() As String = {"Enero", "Febrero", "Marzo", "Abril", "Mayo", "Junio", "Julio", "Agosto", "Septiembre", "Octubre", "Noviembre", "Diciembre"}
            Dim Proyectos As EVNOBEX.frmProyectos = Nuevo(P, Nombre & " FECHAS")
            ' The end date falls in February of the same year, before the November start.
            Proyectos.txtFecha_Inicial.Value = New Date(Today.Year, 11, 1)
            Proyectos.txtFecha_Final.Value = New Date(Today.Year, 2, 1)
            P.Principal.tbR_Guardar.PerformClick()
            Assert.Empty(P.Dialogos.Mensajes)
            Assert.Equal(CStr(Escalar("SELECT Id_Proyecto FROM Proyectos WHERE Proyecto = '" & Nombre & " FECHAS'")), Proyectos.txtId_Proyecto.Text)
            ' On the form itself, every month's column of the schedule is shown.
            Assert.All(Meses, Sub(m) Assert.True(Proyectos.Grid_Actividad_Crono.Columns(m).Visible))

            ' -1 marks the handler as not having run, so a dialog that never opened fails the
            ' check of 12.
            Dim Visibles As Integer = -1
            P.Dialogos.Cuando(Of EVNOBEX.frmProyectos_Cronograma)(Sub(d) d.BeginInvoke(Sub()
                                                                                          ' Counted inside the handler because the dialog is
                                                                                          ' closed right after.
                                                                                          Visibles = Array.FindAll(Meses, Function(m) d.Grid_Actividad_Crono.Columns(m).Visible).Length
                                                                                          d.cmdCerrar.PerformClick()
                                                                                      End Sub))
            ' Opens frmProyectos_Cronograma for the current project.
            P.Principal.tbSeguimiento_Evaluacion.PerformClick()
            Assert.Equal(12, Visibles)
        End Using
    End Sub

    <Fact>
    Public Sub Un_Proyecto_Se_Llena_Con_Sus_Subformularios_Y_Se_Sigue_En_Su_Cronograma()
        Using P As New Programa
            ' Contribution and monthly amount are both 1000, so the whole cost is programmed.
            Dim Proyectos As EVNOBEX.frmProyectos = Proyecto_Completo(P, Nombre & " COMPLETO", 1000, 1000)
            Dim Id As String = Proyectos.txtId_Proyecto.Text

            Assert.Empty(P.Dialogos.Mensajes)
            ' The funding, the project cost, the technical rows and the budget line below were all
            ' stored through the forms.
            Assert.Equal(1000D, CDec(Escalar("SELECT Aportacion FROM Proyectos_Subfuentes WHERE Id_Proyecto = " & Id)))
            Assert.Equal(1000D, CDec(Escalar("SELECT Costo FROM Proyectos WHERE Id_Proyecto = " & Id)))
            Assert.Equal("OBJETIVO DE PRUEBA", Escalar("SELECT Objetivo_Especifico FROM Proyectos_ObjetivosEspecificos WHERE Id_Proyecto = " & Id))
            Assert.Equal("META DE PRUEBA", Escalar("SELECT Meta FROM Proyectos_Metas WHERE Id_Proyecto = " & Id))
            Assert.Equal("PIEZAS DE PRUEBA", Escalar("SELECT Medida FROM Proyectos_Actividades WHERE Id_Proyecto = " & Id))
            Dim Partida As DataRow = Consultar("SELECT p.*, c.Num_Partida FROM Proyectos_Partidas p JOIN Cat_Partidas c ON c.Id_Partida = p.Id_Partida WHERE p.Id_Proyecto = " & Id).Rows(0)
            Assert.Equal("99990", Partida("Num_Partida"))
            Assert.Equal(1000D, CDec(Partida("Costo")))
            ' The budget line is funded by the first test subsource, the Grid_Subfuentes row 0
            ' chosen earlier.
            Assert.Equal(Escalar("SELECT Id_Subfuente FROM Cat_Subfuentes WHERE Subfuente = 'SUBFUENTE DE PRUEBA'"), Partida("Id_Subfuente"))
            ' The memory totals 2 × 500 = 1000.
            Assert.Equal(1000D, CDec(Escalar("SELECT Costo_Total FROM Proyectos_Memorias_Detalle WHERE Id_Proyecto = " & Id)))
            ' The whole cost programmed: nothing left.
            Assert.Equal(0D, CDec(Proyectos.txtPor_Programar._Valor))
            ' The exported summary: titles, the one budget line, then its totals, each under that
            ' line's own value.
            Dim Hoja As String() = IO.File.ReadAllLines(IO.Path.Combine(IO.Path.GetTempPath(), Nombre & " COMPLETO.csv"))
            Dim Linea As String() = Hoja(3).Split(","c), Totales As String() = Hoja(4).Split(","c)
            ' Only non-empty total cells are compared, each with the line's cell in the same
            ' column. With one budget line, every total equals that line's value.
            Assert.All(Enumerable.Range(0, Totales.Length).Where(Function(i) Totales(i) <> ""), Sub(i) Assert.Equal(Linea(i), Totales(i)))

            ' Follow-up (tbSeguimiento_Evaluacion) shows the project's schedule; its Resumen de partidas
            ' shows the project's budget line, to which a memory is added as in the project's own summary.
            Dim Objetivos As Integer = -1, Costo As Decimal = -1
            P.Dialogos.Cuando(Of EVNOBEX.frmProyectos_Cronograma)(Sub(d) d.BeginInvoke(Sub()
                                                                                          Objetivos = d.Grid_ObjetivosEspecificos.Rows.Count
                                                                                          Costo = CDec(d.txtCosto_Total._Valor)
                                                                                          ' Opens the summary, which runs the
                                                                                          ' frmProyectos_Partidas_Resumen handler from
                                                                                          ' Proyecto_Completo again and adds a second memory.
                                                                                          d.cmdPartidas_Resumen.PerformClick()
                                                                                          d.cmdCerrar.PerformClick()
                                                                                      End Sub))
            P.Principal.tbSeguimiento_Evaluacion.PerformClick()
            Assert.Equal(1, Objetivos)
            Assert.Equal(1000D, Costo)
            ' Two memories: one from Proyecto_Completo and one added from the schedule.
            Assert.Equal(2, CInt(Escalar("SELECT COUNT(*) FROM Proyectos_Memorias_Detalle WHERE Id_Proyecto = " & Id)))
        End Using
    End Sub


    <Fact>
    Public Sub Los_Reportes_Del_Proyecto_Llegan_Con_Sus_Filas_Y_Totales()
        Using P As New Programa
            Dim Proyectos As EVNOBEX.frmProyectos = Proyecto_Completo(P, Nombre & " REPORTES", 1000, 1000)
            Dim Id As String = Proyectos.txtId_Proyecto.Text, Numero As String = Proyectos.txtNum_Proyecto.Text
            ' Read from the database, the same dependencia Nuevo chose.
            Dim Dependencia As Object = Escalar("SELECT Id_Dependencia FROM Cat_Subdependencias WHERE Id_Subdependencia = " & Subdependencia)
            ' The project picked in frmSel_Dep_Sub_Proy by dependencia, subdependencia and row, then Imprimir.
            P.Dialogos.Cuando(Of EVNOBEX.frmSel_Dep_Sub_Proy)(Sub(d) d.BeginInvoke(Sub()
                                                                                      Elegir(d.lstDependencias, d.lstDependencias._Valores, Dependencia)
                                                                                      Elegir(d.lstSubdependencias, d.lstSubdependencias._Valores, Subdependencia)
                                                                                      ' Makes this project's row current. Only one row
                                                                                      ' carries its id.
                                                                                      For Each Renglon As DataGridViewRow In d.GridProyectos.Rows
                                                                                          If CStr(Renglon.Cells("Id_Proyecto").Value) = Id Then d.GridProyectos.CurrentCell = Renglon.Cells("Proyecto")
                                                                                      Next
                                                                                      d.cmdImprimir.PerformClick()
                                                                                      ' Closed after printing, so the menu click returns.
                                                                                      d.Close()
                                                                                  End Sub))
            ' For each menu, the reports captured during its click.
            Dim Reportes As New Dictionary(Of ToolStripMenuItem, List(Of CrystalDecisions.CrystalReports.Engine.ReportDocument))
            For Each Menu As ToolStripMenuItem In {P.Principal.mnuRPT_Proyecto_Completo, P.Principal.mnuRPT_Proyecto_Planteamiento, P.Principal.mnuRPT_Proyecto_Desglose,
                                                   P.Principal.mnuRPT_Proyecto_ResumenCodigos, P.Principal.mnuRPT_Proyecto_ResumenPartidas, P.Principal.mnuRPT_Proyecto_MemoriasCalculo,
                                                   P.Principal.mnuRPT_Concentrado_DepenFinanProy, P.Principal.mnuRPT_Concentrado_FinanDepenProy}
                ' Counts the reports before the click. GetRange then takes only the new ones, e.g.
                ' 3 before and 5 after gives GetRange(3, 2).
                Dim Antes As Integer = P.Dialogos.Reportes.Count
                Menu.PerformClick()
                Application.DoEvents()
                Reportes(Menu) = P.Dialogos.Reportes.GetRange(Antes, P.Dialogos.Reportes.Count - Antes)
            Next
            ' The project's row of a report's data (by id, or by number where the data has no id).
            Dim Fila As Func(Of ToolStripMenuItem, Integer, DataRow) = Function(Menu, i) Reportes(Menu)(i).Datos.Select(If(Reportes(Menu)(i).Datos.Columns.Contains("Id_Proyecto"), "Id_Proyecto = " & Id, "Num_Proyecto = '" & Numero & "'")).Single
            With P.Principal
                Assert.Empty(P.Dialogos.Mensajes)
                ' The complete report yields two reports in this order.
                Assert.Equal({"rptProyecto_sinCo", "rptProyectos_conPartidas"}, Reportes(.mnuRPT_Proyecto_Completo).Select(Function(r) r.GetType.Name))
                Assert.Equal(Nombre & " REPORTES", Fila(.mnuRPT_Proyecto_Completo, 0)("Proyecto"))
                Assert.Equal(1000D, CDec(Fila(.mnuRPT_Proyecto_Completo, 0)("Costo")))
                Assert.Equal("99990", Fila(.mnuRPT_Proyecto_Completo, 1)("Num_Partida"))
                Assert.Equal("rptProyecto_sinCo", Reportes(.mnuRPT_Proyecto_Planteamiento).Single.GetType.Name)
                Assert.Equal("OBJETIVO DE PRUEBA", Fila(.mnuRPT_Proyecto_Desglose, 0)("Objetivo_Especifico"))
                Assert.Equal("ACTIVIDAD DE PRUEBA", Fila(.mnuRPT_Proyecto_Desglose, 0)("Actividad"))
                Assert.Equal("SUBFUENTE DE PRUEBA", Fila(.mnuRPT_Proyecto_ResumenCodigos, 0)("Subfuente"))
                Assert.Equal(1000D, CDec(Fila(.mnuRPT_Proyecto_ResumenCodigos, 0)("Sum_Costo")))
                Assert.Equal(1000D, CDec(Fila(.mnuRPT_Proyecto_ResumenPartidas, 0)("Sum_Costo")))
                Assert.Equal("MEMORIA DE PRUEBA", Fila(.mnuRPT_Proyecto_MemoriasCalculo, 0)("Descripcion"))
                Assert.Equal(1000D, CDec(Fila(.mnuRPT_Proyecto_MemoriasCalculo, 0)("Costo_Total")))
                ' With one subsource, both concentrated reports show contribution 1000 and cost
                ' 1000.
                For Each Menu As ToolStripMenuItem In {.mnuRPT_Concentrado_DepenFinanProy, .mnuRPT_Concentrado_FinanDepenProy}
                    Assert.Equal(1000D, CDec(Fila(Menu, 0)("Aportacion")))
                    Assert.Equal(1000D, CDec(Fila(Menu, 0)("Sum_Costo")))
                Next
                ' A second source with a budget line of 500 of its own: each source's row of the
                ' concentrated reports carries that source's programmed amount.
                For Each Sql As String In {
                    "INSERT INTO Proyectos_Subfuentes (Id_Proyecto, Id_Subfuente, Aportacion, Modifico) SELECT " & Id & ", Id_Subfuente, 500, '001' FROM Cat_Subfuentes WHERE Subfuente = 'SUBFUENTE DE PRUEBA DOS'",
                    "INSERT INTO Proyectos_Partidas (Id_Proyecto, Id_Objetivo_Especifico, Id_Meta, Id_Actividad, Id_Partida, Id_Subfuente, Costo, Modifico) SELECT pp.Id_Proyecto, pp.Id_Objetivo_Especifico, pp.Id_Meta, pp.Id_Actividad, c.Id_Partida, s.Id_Subfuente, 500, '001' " &
                        "FROM Proyectos_Partidas pp, Cat_Partidas c, Cat_Subfuentes s WHERE pp.Id_Proyecto = " & Id & " AND c.Num_Partida = '99900' AND s.Subfuente = 'SUBFUENTE DE PRUEBA DOS'"}
                    ' The overload without a connection.
                    BaseDatos.Ejecutar(Sql)
                Next
                For Each Menu As ToolStripMenuItem In {.mnuRPT_Concentrado_DepenFinanProy, .mnuRPT_Concentrado_FinanDepenProy}
                    ' Each report is run again after the inserts, and Last is the one just
                    ' produced.
                    Menu.PerformClick()
                    Application.DoEvents()
                    ' This project's rows ordered by Aportacion descending: the 1000 source first,
                    ' then the 500 source. Each Sum_Costo is that source's own programmed amount.
                    Assert.Equal({1000D, 500D}, P.Dialogos.Reportes.Last.Datos.Select("Id_Proyecto = " & Id, "Aportacion DESC").Select(Function(r) CDec(r("Sum_Costo"))))
                Next
            End With
        End Using
    End Sub

    ''' <summary>A project with no funding source prints its breakdown, with all its cost still to program.</summary>
    <Fact>
    Public Sub El_Desglose_De_Un_Proyecto_Sin_Fuentes_Se_Imprime()
        ' The Finally below removes project 9106 and subdependencia 9101, the ones the picker
        ' chooses.
        AccesoTests.Proyecto(9106, "PROYECTO SIN FUENTES", Today.Year, "NUEVO")
        Try
            ' Cost 1500 with no source, so all of it is still to program.
            BaseDatos.Ejecutar("UPDATE Proyectos SET Costo = 1500 WHERE Id_Proyecto = 9106")
            Using P As New Programa
                ' Closed in Finally: an exception inside BeginInvoke is swallowed and would leave the dialog open.
                P.Dialogos.Cuando(Of EVNOBEX.frmSel_Dep_Sub_Proy)(Sub(d) d.BeginInvoke(Sub()
                                                                                          Try
                                                                                              Elegir(d.lstDependencias, d.lstDependencias._Valores, 1)
                                                                                              Elegir(d.lstSubdependencias, d.lstSubdependencias._Valores, 9101)
                                                                                              ' Row 0, the subdependencia's only project.
                                                                                              d.GridProyectos.CurrentCell = d.GridProyectos.Rows(0).Cells("Proyecto")
                                                                                              d.cmdImprimir.PerformClick()
                                                                                          Finally
                                                                                              d.Close()
                                                                                          End Try
                                                                                      End Sub))
                ' The click opens frmSel_Dep_Sub_Proy, answered above.
                P.Principal.mnuRPT_Proyecto_Desglose.PerformClick()
                Application.DoEvents()
                ' Exactly one report is produced.
                Dim Reporte As CrystalDecisions.CrystalReports.Engine.ReportDocument = Assert.Single(P.Dialogos.Reportes)
                ' Por_Programar carries the full cost, 1500.
                Assert.Contains(Reporte.DataDefinition.ParameterFields, Function(c) c.Name = "Por_Programar" AndAlso CDec(c.Value) = 1500D)
            End Using
        Finally
            ' Runs whether or not the assertions passed.
            BaseDatos.Ejecutar("DELETE FROM Proyectos WHERE Id_Proyecto = 9106; DELETE FROM Cat_Subdependencias WHERE Id_Subdependencia = 9101")
        End Try
    End Sub

    <Fact>
    Public Sub Una_Partida_Mayor_A_Su_Financiamiento_No_Deja_Validar_El_Presupuesto()
        Using P As New Programa
            ' Funding 1000 against a line of 1500 leaves 1000 − 1500 = −500 to program.
            Dim Proyectos As EVNOBEX.frmProyectos = Proyecto_Completo(P, Nombre & " EXCEDIDO", 1000, 1500)
            Assert.Equal(-500D, CDec(Proyectos.txtPor_Programar._Valor))

            ' Validating the budget programming lists what is missing; No leaves it unvalidated.
            P.Dialogos.Respuestas.Enqueue(DialogResult.No)
            Marcar(Proyectos.chkPresupuestal)

            ' The last message lists the missing items, including Por programar.
            Assert.Contains("*   Por programar", P.Dialogos.Mensajes.Last)
            ' The box is unticked again after No.
            Assert.False(Proyectos.chkPresupuestal.Checked)
            ' COALESCE counts a NULL Presupuestal as 0.
            Assert.Equal(0, CInt(Escalar("SELECT COALESCE(Presupuestal, 0) FROM Proyectos WHERE Id_Proyecto = " & Proyectos.txtId_Proyecto.Text)))
        End Using
    End Sub

    <Fact>
    Public Sub Un_Proyecto_Sin_Nombre_No_Se_Guarda()
        Using P As New Programa
            ' An empty project name.
            Nuevo(P, "")
            P.Principal.tbR_Guardar.PerformClick()

            ' Exactly one message, naming the missing field.
            Assert.Single(P.Dialogos.Mensajes)
            Assert.Contains("Nombre del proyecto", P.Dialogos.Mensajes(0))
            ' Limpiar marked earlier test projects ELIMINADO, so any non-deleted row here would
            ' come from this save.
            Assert.Equal(0, Consultar("SELECT * FROM Proyectos WHERE Id_Subdependencia = " & Subdependencia & " AND Estatus <> 'ELIMINADO'").Rows.Count)
            ' Closing with pending changes asks to save them: No discards them.
            P.Dialogos.Predeterminada = DialogResult.No
        End Using
    End Sub

    <Fact>
    Public Sub Eliminar_Un_Proyecto_Y_Restaurarlo()
        Using P As New Programa
            Dim Proyectos As EVNOBEX.frmProyectos = Guardado(P, Nombre & " ELIMINADO")
            Dim Id As String = Proyectos.txtId_Proyecto.Text
            ' The status before deletion, kept to compare after the restore.
            Dim Estatus As Object = Consultar("SELECT Estatus FROM Proyectos WHERE Id_Proyecto = " & Id).Rows(0)(0)

            ' Yes answers the delete confirmation.
            P.Dialogos.Respuestas.Enqueue(DialogResult.Yes)
            P.Principal.tbR_Eliminar.PerformClick()
            Assert.Equal("ELIMINADO", Consultar("SELECT Estatus FROM Proyectos WHERE Id_Proyecto = " & Id).Rows(0)(0))

            Dim Listados As Integer = -1
            P.Dialogos.Cuando(Of EVNOBEX.frmSel_Proyecto)(Sub(f) f.BeginInvoke(Sub()
                                                                                  Dim Filas As New List(Of DataGridViewRow)
                                                                                  For Each Fila As DataGridViewRow In f.GridProyectos.Rows
                                                                                      ' Makes the deleted project's row current.
                                                                                      If CStr(Fila.Cells("Id_Proyecto").Value) = Id Then f.GridProyectos.CurrentCell = Fila.Cells("Proyecto")
                                                                                  Next
                                                                                  f.cmdRecuperar.PerformClick()
                                                                                  ' Counted after the restore. 0 shows the project
                                                                                  ' left the list of deleted ones.
                                                                                  Listados = f.GridProyectos.Rows.Cast(Of DataGridViewRow).Count(Function(r) CStr(r.Cells("Id_Proyecto").Value) = Id)
                                                                                  f.Close()
                                                                              End Sub))
            P.Principal.mnuHer_ProyectosEliminados.PerformClick()

            ' Exactly these three messages, in this order.
            Assert.Equal({"¿Desea eliminar este Proyecto?", "Proyecto eliminado", "Proyecto recuperado con éxito"}, P.Dialogos.Mensajes)
            Assert.Equal(0, Listados)
            ' The restored project is back to the status it had before deletion.
            Assert.Equal(Estatus, Consultar("SELECT Estatus FROM Proyectos WHERE Id_Proyecto = " & Id).Rows(0)(0))
        End Using
    End Sub

    <Fact>
    Public Sub Clonar_Un_Proyecto_Validado()
        Using P As New Programa
            Dim Proyectos As EVNOBEX.frmProyectos = Guardado(P, Nombre & " CLONADO")
            Dim Id As String = Proyectos.txtId_Proyecto.Text
            ' The five sections signed off (answering Yes to the incomplete-data question) offer the clone.
            P.Dialogos.Predeterminada = DialogResult.Yes
            ' All five sign-off boxes, each ticked through Marcar; the button check below confirms
            ' cmdClonar is then visible.
            For Each Casilla As CheckBox In {Proyectos.chkIdentificacion, Proyectos.chkAlineacion, Proyectos.chkJustificacion, Proyectos.chkTecnica, Proyectos.chkPresupuestal}
                Marcar(Casilla)
            Next
            Assert.True(Proyectos.cmdClonar.Visible)
            ' Cleared so only the clone's messages remain.
            P.Dialogos.Mensajes.Clear()

            Proyectos.cmdClonar.PerformClick()

            Assert.Equal({"¿Desea clonar este proyecto para la gestión actual?", "Proyecto Clonado satisfactoriamente"}, P.Dialogos.Mensajes)
            ' The copy is found by Id_Proyecto_Anterior, and exactly one must exist.
            Dim Copia As DataTable = Consultar("SELECT * FROM Proyectos WHERE Id_Proyecto_Anterior = " & Id)
            Assert.Equal(1, Copia.Rows.Count)
            Assert.Equal(Nombre & " CLONADO", Copia.Rows(0)("Proyecto"))
            ' A number of its own, with the next folio of the year.
            Assert.StartsWith(Subdependencia & "-" & Today.ToString("yy") & "-", CStr(Copia.Rows(0)("Num_Proyecto")))
            Assert.NotEqual(Proyectos.txtNum_Proyecto.Text, Copia.Rows(0)("Num_Proyecto"))
            ' The start date is copied.
            Assert.Equal(Proyectos.txtFecha_Inicial.Value.Date, CDate(Copia.Rows(0)("Fecha_Inicial")).Date)
            ' The form keeps showing the original.
            Assert.Equal(Subdependencia & "-" & Today.ToString("yy") & "-0001", Proyectos.txtNum_Proyecto.Text)
        End Using
    End Sub

End Class
