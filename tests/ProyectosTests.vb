' Jobs 16 and 17: projects from the main window's tbProyectos (frmProyectos and its sub-forms,
' cloning, deleting and restoring through mnuHer_ProyectosEliminados -> frmSel_Proyecto) and the
' project reports of the Reports menu, from the program's start and a real login (Programa),
' through the SQL Server stand-in into MariaDB. Needs `bash stubs/database.sh start`.
' Each test's projects are named "PROYECTO DE PRUEBA ..." and removed for good at its start and end.
Public Class ProyectosTests
    Implements IDisposable

    Private Const Nombre As String = "PROYECTO DE PRUEBA"
    Private Const Subdependencia As Integer = 9901

    ''' <summary>A subdependencia of the seeded dependencia to give the projects.</summary>
    Public Sub New()
        Using Conexion As SqlClient.SqlConnection = BaseDatos.Abrir()
            BaseDatos.Ejecutar(Conexion, "INSERT IGNORE INTO Cat_Subdependencias (Id_Dependencia, Id_Subdependencia, Num_Subdependencia, Subdependencia, " & _
                "Titular, Titular_Cargo, Titular_Correo, Administrador, Administrador_Cargo, Administrador_Correo, Telefonos, Num_Cuenta, Modifico) " & _
                "SELECT MIN(Id_Dependencia), " & Subdependencia & ", '" & Subdependencia & "', 'SUBDEPENDENCIA DE PRUEBA', 'TITULAR DE PRUEBA', 'JEFE', 't@x.mx', 'A', 'AC', 'a@x.mx', '', '', '001' FROM Cat_Dependencias")
        End Using
        Limpiar()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Limpiar()
    End Sub

    ''' <summary>Removes the test's projects for good, as frmSel_Proyecto's Borrar does.</summary>
    Private Shared Sub Limpiar()
        Using Conexion As SqlClient.SqlConnection = BaseDatos.Abrir()
            BaseDatos.Ejecutar(Conexion, "UPDATE Proyectos SET Estatus = 'ELIMINADO' WHERE Proyecto LIKE '" & Nombre & "%'")
            For Each Fila As DataRow In Tabla(Conexion, "SELECT Id_Proyecto FROM Proyectos WHERE Proyecto LIKE '" & Nombre & "%' ORDER BY Id_Proyecto DESC").Rows
                Using Comando As New SqlClient.SqlCommand("_Proyectos_Borrar", Conexion)
                    Comando.CommandType = CommandType.StoredProcedure
                    Comando.Parameters.AddWithValue("@Id_Proyecto", Fila(0))
                    Comando.ExecuteNonQuery()
                End Using
            Next
        End Using
    End Sub

    Private Shared Function Tabla(ByVal Conexion As SqlClient.SqlConnection, ByVal Sql As String) As DataTable
        Dim Resultado As New DataTable
        Using Adaptador As New SqlClient.SqlDataAdapter(Sql, Conexion)
            Adaptador.Fill(Resultado)
        End Using
        Return Resultado
    End Function

    Private Shared Function Consultar(ByVal Sql As String) As DataTable
        Using Conexion As SqlClient.SqlConnection = BaseDatos.Abrir()
            Return Tabla(Conexion, Sql)
        End Using
    End Function

    ''' <summary>Picks the entry whose value (_Valores) is Valor, as a user clicks it.</summary>
    Private Shared Sub Elegir(ByVal Lista As ListBox, ByVal Valores As IList, ByVal Valor As Object)
        For i As Integer = 0 To Valores.Count - 1
            If CStr(Valores(i)) = CStr(Valor) Then Lista.SelectedIndex = i : Exit Sub
        Next
        Throw New InvalidOperationException("No está en la lista: " & CStr(Valor))
    End Sub

    ''' <summary>Clicks a check box as the user does (it toggles, then its Click handler runs).</summary>
    Private Shared Sub Marcar(ByVal Casilla As CheckBox)
        GetType(CheckBox).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(Casilla, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' tbProyectos, then Nuevo; the identification as a user fills it: number, the dependencia and
    ''' subdependencia chosen in frmProyectos_Dependencias (which fills the responsible), model and name.
    ''' </summary>
    Private Shared Function Nuevo(ByVal P As Programa, ByVal Proyecto As String) As EVNOBEX.frmProyectos
        P.Principal.tbProyectos.PerformClick()
        Dim Proyectos As EVNOBEX.frmProyectos = P.Activo(Of EVNOBEX.frmProyectos)()
        P.Principal.tbR_Nuevo.PerformClick()
        Proyectos.txtClave_Presupuestal.Text = "0001"
        Dim Dependencia As Object = Consultar("SELECT Id_Dependencia FROM Cat_Subdependencias WHERE Id_Subdependencia = " & Subdependencia).Rows(0)(0)
        P.Dialogos.Cuando(Of EVNOBEX.frmProyectos_Dependencias)(Sub(d) d.BeginInvoke(Sub()
                                                                                          Elegir(d.lstDependencias, d.lstDependencias._Valores, Dependencia)
                                                                                          Elegir(d.lstSubdependencias, d.lstSubdependencias._Valores, Subdependencia)
                                                                                          d.cmdAgregar.PerformClick()
                                                                                      End Sub))
        Proyectos.cmdDependencias.PerformClick()
        Proyectos.rbModelo_Gestion.Checked = True
        Proyectos.txtProyecto.Text = Proyecto
        Return Proyectos
    End Function

    ''' <summary>A new project saved with the toolbar; its id as the form shows it afterwards.</summary>
    Private Shared Function Guardado(ByVal P As Programa, ByVal Proyecto As String) As EVNOBEX.frmProyectos
        Dim Proyectos As EVNOBEX.frmProyectos = Nuevo(P, Proyecto)
        P.Principal.tbR_Guardar.PerformClick()
        Return Proyectos
    End Function

    <Fact>
    Public Sub Crear_Un_Proyecto_Lo_Guarda_Y_Lo_Muestra()
        Using P As New Programa
            Dim Proyectos As EVNOBEX.frmProyectos = Guardado(P, Nombre & " UNO")

            Assert.Empty(P.Dialogos.Mensajes)
            Dim Fila As DataRow = Consultar("SELECT * FROM Proyectos WHERE Proyecto = '" & Nombre & " UNO'").Rows(0)
            Assert.Equal(Subdependencia & "-" & Today.ToString("yy") & "-0001", Fila("Num_Proyecto"))
            Assert.Equal(Subdependencia, CInt(Fila("Id_Subdependencia")))
            ' The responsible is the subdependencia's head, as the dependencias dialog fills it.
            Assert.Equal(Consultar("SELECT Titular FROM Cat_Subdependencias WHERE Id_Subdependencia = " & Subdependencia).Rows(0)(0), Fila("Responsable"))
            Assert.Equal("001", Fila("Modifico"))
            ' Back to browsing, on the saved project.
            Assert.Equal(CStr(Fila("Id_Proyecto")), Proyectos.txtId_Proyecto.Text)
            Assert.Equal(Fila("Num_Proyecto"), Proyectos.txtNum_Proyecto.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Un_Proyecto_Sin_Nombre_No_Se_Guarda()
        Using P As New Programa
            Nuevo(P, "")
            P.Principal.tbR_Guardar.PerformClick()

            Assert.Single(P.Dialogos.Mensajes)
            Assert.Contains("Nombre del proyecto", P.Dialogos.Mensajes(0))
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
            Dim Estatus As Object = Consultar("SELECT Estatus FROM Proyectos WHERE Id_Proyecto = " & Id).Rows(0)(0)

            P.Dialogos.Respuestas.Enqueue(DialogResult.Yes)
            P.Principal.tbR_Eliminar.PerformClick()
            Assert.Equal("ELIMINADO", Consultar("SELECT Estatus FROM Proyectos WHERE Id_Proyecto = " & Id).Rows(0)(0))

            Dim Listados As Integer = -1
            P.Dialogos.Cuando(Of EVNOBEX.frmSel_Proyecto)(Sub(f) f.BeginInvoke(Sub()
                                                                                  Dim Filas As New List(Of DataGridViewRow)
                                                                                  For Each Fila As DataGridViewRow In f.GridProyectos.Rows
                                                                                      If CStr(Fila.Cells("Id_Proyecto").Value) = Id Then f.GridProyectos.CurrentCell = Fila.Cells("Proyecto")
                                                                                  Next
                                                                                  f.cmdRecuperar.PerformClick()
                                                                                  Listados = f.GridProyectos.Rows.Cast(Of DataGridViewRow).Count(Function(r) CStr(r.Cells("Id_Proyecto").Value) = Id)
                                                                                  f.Close()
                                                                              End Sub))
            P.Principal.mnuHer_ProyectosEliminados.PerformClick()

            Assert.Equal({"¿Desea eliminar este Proyecto?", "Proyecto eliminado", "Proyecto recuperado con éxito"}, P.Dialogos.Mensajes)
            Assert.Equal(0, Listados)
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
            For Each Casilla As CheckBox In {Proyectos.chkIdentificacion, Proyectos.chkAlineacion, Proyectos.chkJustificacion, Proyectos.chkTecnica, Proyectos.chkPresupuestal}
                Marcar(Casilla)
            Next
            Assert.True(Proyectos.cmdClonar.Visible)
            P.Dialogos.Mensajes.Clear()

            Proyectos.cmdClonar.PerformClick()

            Assert.Equal({"¿Desea clonar este proyecto para la gestión actual?", "Proyecto Clonado satisfactoriamente"}, P.Dialogos.Mensajes)
            Dim Copia As DataTable = Consultar("SELECT * FROM Proyectos WHERE Id_Proyecto_Anterior = " & Id)
            Assert.Equal(1, Copia.Rows.Count)
            Assert.Equal(Nombre & " CLONADO", Copia.Rows(0)("Proyecto"))
            ' A number of its own, with the next folio of the year.
            Assert.StartsWith(Subdependencia & "-" & Today.ToString("yy") & "-", CStr(Copia.Rows(0)("Num_Proyecto")))
            Assert.NotEqual(Proyectos.txtNum_Proyecto.Text, Copia.Rows(0)("Num_Proyecto"))
            Assert.Equal(Proyectos.txtFecha_Inicial.Value.Date, CDate(Copia.Rows(0)("Fecha_Inicial")).Date)
            ' The form keeps showing the original.
            Assert.Equal(Subdependencia & "-" & Today.ToString("yy") & "-0001", Proyectos.txtNum_Proyecto.Text)
        End Using
    End Sub

End Class
