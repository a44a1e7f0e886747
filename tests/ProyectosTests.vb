Imports System.Reflection

' Job 16: a project created through frmProyectos as the program opens it (tbProyectos of the main
' window, then its Nuevo and Guardar events), through the SQL Server stand-in into MariaDB.
' Needs `bash stubs/database.sh start`. The program's state lives in its Friend module mdl and in
' My.Forms; the test reaches them by reflection, as the start and the login leave them.
Public Class ProyectosTests

    ' Reached by name, so this file builds whichever forms the program's build holds.
    Private Shared ReadOnly Programa As Assembly = Assembly.Load("EVNOBEX")
    Private Const Todos As BindingFlags = BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Static Or BindingFlags.Instance

    Private Shared Sub Asignar(ByVal Campo As String, ByVal Valor As Object)
        Programa.GetType("EVNOBEX.mdl").GetField(Campo, Todos).SetValue(Nothing, Valor)
    End Sub

    ''' <summary>The default instance of a form, as the program's My.Forms gives it.</summary>
    Private Shared Function Forma(ByVal Nombre As String) As Form
        Dim Formas As Object = Programa.GetType("EVNOBEX.My.MyProject").GetProperty("Forms", Todos).GetValue(Nothing, Nothing)
        Return CType(Formas.GetType.GetProperty(Nombre, Todos).GetValue(Formas, Nothing), Form)
    End Function

    Private Shared Function Miembro(ByVal Objeto As Object, ByVal Nombre As String) As Object
        Return Objeto.GetType.GetProperty(Nombre, Todos).GetValue(Objeto, Nothing)
    End Function

    ''' <summary>Sends one of the main window's events (mdiPrincipal.enumEventos) to the form.</summary>
    Private Shared Sub Evento(ByVal Forma As Form, ByVal Nombre As String)
        Dim Valor As Object = [Enum].Parse(Programa.GetType("EVNOBEX.mdiPrincipal+enumEventos"), Nombre)
        Forma.GetType.GetMethod("_Administrador_Eventos", Todos).Invoke(Forma, New Object() {Valor})
    End Sub

    Private Shared Function Escalar(ByVal Conexion As SqlClient.SqlConnection, ByVal Sql As String, ByVal Proyecto As String) As Object
        Using Comando As New SqlClient.SqlCommand(Sql, Conexion)
            Comando.Parameters.AddWithValue("@Proyecto", Proyecto)
            Return Comando.ExecuteScalar()
        End Using
    End Function

    ''' <summary>
    ''' The state the start and the login leave: the open connection, an ADMINISTRADOR of every
    ''' dependencia (sucursal 0) and the current cycle; a subdependencia to give the project.
    ''' </summary>
    Private Shared Function Preparar() As SqlClient.SqlConnection
        Dim Conexion As SqlClient.SqlConnection = BaseDatos.Abrir()
        BaseDatos.Ejecutar(Conexion, "INSERT IGNORE INTO Cat_Subdependencias (Id_Dependencia, Id_Subdependencia, Num_Subdependencia, Subdependencia, " & _
            "Titular, Titular_Cargo, Titular_Correo, Administrador, Administrador_Cargo, Administrador_Correo, Telefonos, Num_Cuenta, Modifico) " & _
            "SELECT MIN(Id_Dependencia), 9901, '9901', 'SUBDEPENDENCIA DE PRUEBA', 'T', 'TC', 't@x.mx', 'A', 'AC', 'a@x.mx', '', '', '001' FROM Cat_Dependencias")
        BaseDatos.Ejecutar(Conexion, "DELETE FROM Proyectos WHERE Proyecto LIKE 'PROYECTO DE PRUEBA%'")
        Asignar("_Conexion", Conexion)
        ' Held as ValueType: an Object variable would hand SetValue a copy of the boxed structure.
        Dim Usuario As ValueType = CType(Activator.CreateInstance(Programa.GetType("EVNOBEX.mdl+strucUsuario")), ValueType)
        For Each Valor As String() In {New String() {"Id_Usuario", "001"}, New String() {"Nick", "ADMIN"}, New String() {"Tipo_Usuario", "ADMINISTRADOR"}, New String() {"Id_Sucursal", "0"}}
            Usuario.GetType.GetField(Valor(0), Todos).SetValue(Usuario, Valor(1))
        Next
        Asignar("_Usuario", Usuario)
        CType(Miembro(Forma("mdiPrincipal"), "tsCiclo"), ToolStripItem).Tag = Today.Year
        Return Conexion
    End Function

    ''' <summary>Opens frmProyectos from the main window's button and starts a new project.</summary>
    Private Shared Function Nuevo_Proyecto() As Form
        CType(Miembro(Forma("mdiPrincipal"), "tbProyectos"), ToolStripButton).PerformClick()
        Dim Proyectos As Form = Forma("frmProyectos")
        Evento(Proyectos, "Nuevo")
        ' What the dependencias dialog leaves in the form for the chosen subdependencia.
        Dim Sub_Dependencias As JaltaRix.ComboBox = CType(Miembro(Proyectos, "cboSubdependencias"), JaltaRix.ComboBox)
        CType(Miembro(Proyectos, "txtDependencia"), Control).Text = "DEPENDENCIA DE PRUEBA"
        Sub_Dependencias.Items.Add("9901-SUBDEPENDENCIA DE PRUEBA")
        Sub_Dependencias._Valores.Add(9901)
        Sub_Dependencias._Extras.Add("9901")
        Sub_Dependencias.SelectedIndex = 0
        CType(Miembro(Proyectos, "rbModelo_Gestion"), RadioButton).Checked = True
        CType(Miembro(Proyectos, "txtResponsable"), Control).Text = "RESPONSABLE DE PRUEBA"
        CType(Miembro(Proyectos, "txtResponsable_Cargo"), Control).Text = "JEFE"
        CType(Miembro(Proyectos, "txtResponsable_Correo"), Control).Text = "responsable@x.mx"
        CType(Miembro(Proyectos, "txtClave_Presupuestal"), Control).Text = "0001"
        ' Leaving the number field builds the project number, as the form does on LostFocus.
        Proyectos.GetType.GetMethod("txtClave_Presupuestal_LostFocus", Todos).Invoke(Proyectos, New Object() {Nothing, EventArgs.Empty})
        Return Proyectos
    End Function

    <Fact>
    Public Sub Crear_Un_Proyecto_Lo_Guarda_Y_Lo_Muestra()
        Using Conexion = Preparar(), Respuestas As New Dialogos
            Dim Proyectos As Form = Nuevo_Proyecto()
            Try
                CType(Miembro(Proyectos, "txtProyecto"), Control).Text = "PROYECTO DE PRUEBA UNO"
                Evento(Proyectos, "Guardar")

                Dim Numero As String = "9901-" & Today.ToString("yy") & "-0001"
                Assert.Empty(Respuestas.Mensajes)
                Assert.Equal(Numero, CStr(Escalar(Conexion, "SELECT Num_Proyecto FROM Proyectos WHERE Proyecto = @Proyecto", "PROYECTO DE PRUEBA UNO")))
                Assert.Equal("001", CStr(Escalar(Conexion, "SELECT Modifico FROM Proyectos WHERE Proyecto = @Proyecto", "PROYECTO DE PRUEBA UNO")))
                Dim Id As Integer = CInt(Escalar(Conexion, "SELECT Id_Proyecto FROM Proyectos WHERE Proyecto = @Proyecto", "PROYECTO DE PRUEBA UNO"))
                ' Back to browsing, on the saved project.
                Assert.Equal(CStr(Id), CType(Miembro(Proyectos, "txtId_Proyecto"), Control).Text)
                Assert.Equal(Numero, CType(Miembro(Proyectos, "txtNum_Proyecto"), Control).Text)
            Finally
                Proyectos.Close()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub Un_Proyecto_Sin_Nombre_No_Se_Guarda()
        Using Conexion = Preparar(), Respuestas As New Dialogos
            Dim Proyectos As Form = Nuevo_Proyecto()
            Try
                Evento(Proyectos, "Guardar")

                Assert.Single(Respuestas.Mensajes)
                Assert.Contains("Nombre del proyecto", Respuestas.Mensajes(0))
                Assert.Equal(0L, CLng(Escalar(Conexion, "SELECT COUNT(*) FROM Proyectos WHERE Responsable = @Proyecto", "RESPONSABLE DE PRUEBA")))
            Finally
                ' Closing with pending changes asks to save them: No discards them.
                Respuestas.Respuestas.Enqueue(DialogResult.No)
                Proyectos.Close()
            End Try
        End Using
    End Sub

End Class
