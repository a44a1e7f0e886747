Imports NorveLor
Imports strucParametros = NorveLor.Procedimientos.strucParametros

' NorveLor.Procedimientos, as the program calls it, through Mono's SqlClient, the SQL Server
' stand-in (stubs/TdsServer) and MariaDB. Needs `bash stubs/database.sh start`.
Public Class ProcedimientosTests
    Implements IClassFixture(Of ProcedimientosTests.Tablas_De_Prueba)

    ''' <summary>The tests' own table and procedures (prefix zt_), made once.</summary>
    Public Class Tablas_De_Prueba
        ''' <summary>
        ''' Runs once for the whole test class as its xUnit class fixture, so every test shares this
        ''' table and these procedures. Each DROP ... IF EXISTS lets a rerun replace whatever an
        ''' earlier run left.
        ''' </summary>
        Sub New()
            Using Conexion = BaseDatos.Abrir()
                ' Clave is the primary key. The error test relies on this to get a duplicate-key
                ' failure by inserting the same Clave twice.
                BaseDatos.Ejecutar(Conexion, "DROP TABLE IF EXISTS zt_Proc_Datos; CREATE TABLE zt_Proc_Datos (Clave VARCHAR(10) PRIMARY KEY, Grupo INT, Importe DECIMAL(12,2))")
                BaseDatos.Ejecutar(Conexion, "DROP PROCEDURE IF EXISTS zt_Proc_Eco")
                ' Echoes each argument back as one column of a single row. Nulos is 1 only when
                ' p_Nulo and p_Omitido both arrive as NULL, so one column checks both the
                ' DBNull.Value and the Nothing parameter. The test passes its parameters in the
                ' same order as these arguments.
                BaseDatos.Ejecutar(Conexion, "CREATE PROCEDURE zt_Proc_Eco(p_Nombre VARCHAR(20), p_Texto LONGTEXT, p_Cantidad INT, p_Importe DECIMAL(12,2), p_Factor DOUBLE, p_Activo TINYINT(1), p_Fecha DATETIME, p_Foto LONGBLOB, p_Nulo VARCHAR(5), p_Omitido INT) " & _
                    "SELECT p_Nombre AS Nombre, CHAR_LENGTH(p_Texto) AS Largo_Texto, p_Cantidad AS Cantidad, p_Importe AS Importe, p_Factor AS Factor, p_Activo AS Activo, p_Fecha AS Fecha, p_Foto AS Foto, p_Nulo IS NULL AND p_Omitido IS NULL AS Nulos")
                BaseDatos.Ejecutar(Conexion, "DROP PROCEDURE IF EXISTS zt_Proc_Alta")
                BaseDatos.Ejecutar(Conexion, "CREATE PROCEDURE zt_Proc_Alta(p_Clave VARCHAR(10), p_Grupo INT, p_Importe DECIMAL(12,2)) INSERT INTO zt_Proc_Datos VALUES (p_Clave, p_Grupo, p_Importe)")
                BaseDatos.Ejecutar(Conexion, "DROP PROCEDURE IF EXISTS zt_Proc_Subir")
                ' Adds 1 to every row of the given group, so the affected-row count equals the
                ' number of rows in that group.
                BaseDatos.Ejecutar(Conexion, "CREATE PROCEDURE zt_Proc_Subir(p_Grupo INT) UPDATE zt_Proc_Datos SET Importe = Importe + 1 WHERE Grupo = p_Grupo")
            End Using
        End Sub
    End Class

    ''' <summary>
    ''' Wraps one name/value pair in its own strucParametros. An array of these gives one element
    ''' per parameter of the call.
    ''' </summary>
    Private Shared Function Parametro(ByVal Nombre As String, ByVal Valor As Object) As strucParametros
        Dim p As New strucParametros
        p.Agregar_Parametros(Nombre, Valor)
        Return p
    End Function

    ''' <summary>
    ''' Counts rows by Clave with a plain parameterised command on the given connection, without
    ''' going through Procedimientos. Because Clave is the key, the answer is only 0 or 1.
    ''' </summary>
    Private Shared Function Contar(ByVal Conexion As SqlClient.SqlConnection, ByVal Clave As String) As Integer
        Using Comando As New SqlClient.SqlCommand("SELECT COUNT(*) FROM zt_Proc_Datos WHERE Clave = @Clave", Conexion)
            Comando.Parameters.AddWithValue("@Clave", Clave)
            Return CInt(Comando.ExecuteScalar())
        End Using
    End Function

    <Fact>
    Public Sub Obtener_Datos_De_Un_Procedimiento_Con_Parametros_De_Varios_Tipos()
        Using Conexion = BaseDatos.Abrir()
            Dim Foto(9999) As Byte
            Foto(0) = 7 : Foto(9999) = 9
            ' One parameter per kind of value: non-ASCII text, a 5000-character string, integer,
            ' decimal, double, boolean, a leap-day date, a blob, DBNull.Value and Nothing.
            Dim Parametros() As strucParametros = {Parametro("@Nombre", "Año ñandú"), Parametro("@Texto", New String("x"c, 5000)),
                Parametro("@Cantidad", 42), Parametro("@Importe", 1234.56D), Parametro("@Factor", 0.25R), Parametro("@Activo", True),
                Parametro("@Fecha", New DateTime(2024, 2, 29, 13, 14, 15)), Parametro("@Foto", Foto), Parametro("@Nulo", DBNull.Value),
                Parametro("@Omitido", Nothing)}
            Dim Datos As DataTable = Nothing
            Dim Obj As New Procedimientos
            ' Datos starts as Nothing and is read afterwards, so the call must hand the filled
            ' table back through this argument.
            Obj._Obtener_Datos(Datos, Conexion, "zt_Proc_Eco", Parametros)
            Assert.Equal(Procedimientos.enumExito._Ok, Obj._Exito)
            Assert.Equal(1, Obj._No_Registros_Afectados)
            Dim Fila As DataRow = Datos.Rows(0)
            Assert.Equal("Año ñandú", CStr(Fila("Nombre")))
            ' CHAR_LENGTH counts characters, so 5000 shows the long text arrived whole. The value
            ' comes back as a number, hence CLng.
            Assert.Equal(5000L, CLng(Fila("Largo_Texto")))
            ' IsType checks that the column keeps its .NET type through the round trip, not just
            ' an equal value. The same applies to the checks below.
            Assert.Equal(42, Assert.IsType(Of Integer)(Fila("Cantidad")))
            Assert.Equal(1234.56D, Assert.IsType(Of Decimal)(Fila("Importe")))
            Assert.Equal(0.25R, Assert.IsType(Of Double)(Fila("Factor")))
            Assert.True(Assert.IsType(Of Boolean)(Fila("Activo")))
            Assert.Equal(New DateTime(2024, 2, 29, 13, 14, 15), Assert.IsType(Of DateTime)(Fila("Fecha")))
            Assert.Equal(Foto, CType(Fila("Foto"), Byte()))
            ' The boolean expression p_Nulo IS NULL AND p_Omitido IS NULL comes back numeric, so 1
            ' means both were NULL.
            Assert.Equal(1L, CLng(Fila("Nulos")))
        End Using
    End Sub

    <Fact>
    Public Sub Obtener_Datos_De_Texto_SQL()
        Using Conexion = BaseDatos.Abrir()
            ' Resets group 1 to exactly two known rows, so the count and the first row are
            ' predictable on every run.
            BaseDatos.Ejecutar(Conexion, "DELETE FROM zt_Proc_Datos WHERE Grupo = 1; INSERT INTO zt_Proc_Datos VALUES ('T1', 1, 10.5), ('T2', 1, 2)")
            Dim Datos As DataTable = Nothing
            Dim Obj As New Procedimientos
            ' Here the command is SQL text rather than a procedure name. It is passed with Nothing
            ' for the parameters and False as the last argument.
            Obj._Obtener_Datos(Datos, Conexion, "SELECT Clave, Importe FROM zt_Proc_Datos WHERE Grupo = 1 ORDER BY Clave", Nothing, False)
            Assert.Equal(Procedimientos.enumExito._Ok, Obj._Exito)
            ' For this query the affected count asserted is the number of rows returned, 2.
            Assert.Equal(2, Obj._No_Registros_Afectados)
            Assert.Equal("T1", CStr(Datos.Rows(0)("Clave")))
            ' ORDER BY Clave puts T1 in row 0, so its Importe of 10.5 is the one checked.
            Assert.Equal(10.5D, CDec(Datos.Rows(0)("Importe")))
        End Using
    End Sub

    <Fact>
    Public Sub Actualizar_Datos_Da_El_Numero_De_Filas_Afectadas()
        Using Conexion = BaseDatos.Abrir()
            ' Two rows in group 2 and one in group 3. A count of 2 therefore shows the update
            ' touched only group 2.
            BaseDatos.Ejecutar(Conexion, "DELETE FROM zt_Proc_Datos WHERE Grupo = 2; INSERT INTO zt_Proc_Datos VALUES ('A1', 2, 1), ('A2', 2, 1), ('A3', 3, 1)")
            Dim Obj As New Procedimientos
            ' This overload takes one parameter name and its value directly, without an array.
            Obj._Actualizar_Datos(Conexion, "zt_Proc_Subir", "@Grupo", 2)
            Assert.Equal(Procedimientos.enumExito._Ok, Obj._Exito)
            Assert.Equal(2, Obj._No_Registros_Afectados)
        End Using
    End Sub

    <Fact>
    Public Sub Transaccion_Deshecha_No_Deja_La_Fila_Y_Confirmada_Si()
        Using Conexion = BaseDatos.Abrir()
            BaseDatos.Ejecutar(Conexion, "DELETE FROM zt_Proc_Datos WHERE Clave IN ('R1', 'C1')")
            Dim Obj As New Procedimientos
            ' The transaction is opened on the test's own connection and handed to
            ' _Actualizar_Datos, so the insert runs inside it.
            Dim Transaccion As SqlClient.SqlTransaction = Conexion.BeginTransaction(IsolationLevel.Serializable)
            Obj._Actualizar_Datos(Conexion, "zt_Proc_Alta", {Parametro("@Clave", "R1"), Parametro("@Grupo", 4), Parametro("@Importe", 1D)}, True, Transaccion)
            Assert.Equal(1, Obj._No_Registros_Afectados)
            Transaccion.Rollback()
            ' Counting on the same connection after Rollback shows the insert is gone.
            Assert.Equal(0, Contar(Conexion, "R1"))

            ' A new transaction can be started on the same connection once the first has been
            ' rolled back.
            Transaccion = Conexion.BeginTransaction(IsolationLevel.Serializable)
            Obj._Actualizar_Datos(Conexion, "zt_Proc_Alta", {Parametro("@Clave", "C1"), Parametro("@Grupo", 4), Parametro("@Importe", 1D)}, True, Transaccion)
            Transaccion.Commit()
            Using Otra = BaseDatos.Abrir()
                ' A second connection sees C1, so the commit is visible outside the connection
                ' that made it.
                Assert.Equal(1, Contar(Otra, "C1"))
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub Error_De_MariaDB_Llega_A_Mensaje_Error_Y_Deshace_La_Transaccion()
        Using Conexion = BaseDatos.Abrir()
            ' E1 is inserted beforehand, so the second call inside the transaction collides with
            ' the key.
            BaseDatos.Ejecutar(Conexion, "DELETE FROM zt_Proc_Datos WHERE Clave IN ('E1', 'E2'); INSERT INTO zt_Proc_Datos VALUES ('E1', 5, 1)")
            Dim Obj As New Procedimientos
            Dim Transaccion As SqlClient.SqlTransaction = Conexion.BeginTransaction(IsolationLevel.Serializable)
            ' E2 is inserted successfully inside the transaction, before the failing call.
            Obj._Actualizar_Datos(Conexion, "zt_Proc_Alta", {Parametro("@Clave", "E2"), Parametro("@Grupo", 5), Parametro("@Importe", 1D)}, True, Transaccion)
            Obj._Actualizar_Datos(Conexion, "zt_Proc_Alta", {Parametro("@Clave", "E1"), Parametro("@Grupo", 5), Parametro("@Importe", 1D)}, True, Transaccion)
            Assert.Equal(Procedimientos.enumExito._Error, Obj._Exito)
            Assert.Contains("Duplicate entry 'E1'", Obj._Mensaje_Error)
            ' After the failure the caller's transaction variable must come back as Nothing.
            Assert.Null(Transaccion)
            ' E2 is gone too, so the failure undid the whole transaction, including the insert
            ' that had succeeded.
            Assert.Equal(0, Contar(Conexion, "E2"))
        End Using
    End Sub

End Class
