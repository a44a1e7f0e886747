' Typed dataset poa_telrelin: a table filled through its TableAdapter from the database stand-in,
' one row changed and written back with TableAdapterManager.UpdateAll, and the change read back.
Public Class DatasetTests

    ' The stand-in's password is the one setting in stubs/database.conf (the same the start writes).
    Private Shared Function Cadena_Conexion() As String
        Dim Carpeta As New IO.DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory)
        Do Until Carpeta Is Nothing OrElse IO.File.Exists(IO.Path.Combine(Carpeta.FullName, "stubs", "database.conf"))
            Carpeta = Carpeta.Parent
        Loop
        Assert.NotNull(Carpeta)
        Dim Password As String = ""
        For Each Linea As String In IO.File.ReadAllLines(IO.Path.Combine(Carpeta.FullName, "stubs", "database.conf"))
            Dim Partes As String() = Linea.Split(New Char() {"="c}, 2)
            If Partes.Length = 2 AndAlso Partes(0).Trim.ToUpper.Contains("PASS") Then Password = Partes(1).Trim.Trim(""""c, "'"c)
        Next
        Return "Data Source=127.0.0.1,1433;Initial Catalog=EVNOBEX;User ID=sa;Password=" & Password
    End Function

    Private Shared Function Ejecutar(ByVal Conexion As SqlClient.SqlConnection, ByVal Sql As String, ByVal Num_Region As String) As Object
        Using Comando As New SqlClient.SqlCommand(Sql, Conexion)
            Comando.Parameters.AddWithValue("@Num_Region", Num_Region)
            Return Comando.ExecuteScalar()
        End Using
    End Function

    <Fact>
    Public Sub Region_Changed_In_The_Dataset_Is_Written_Back_By_UpdateAll()
        Dim Num_Region As String = "Z" & (DateTime.Now.Ticks Mod 10000L).ToString("0000")
        Using Conexion As New SqlClient.SqlConnection(Cadena_Conexion())
            Conexion.Open()
            Ejecutar(Conexion, "INSERT INTO Cat_Regiones (Num_Region, Region, Modifico) VALUES (@Num_Region, 'REGION DE PRUEBA', 'PRU')", Num_Region)
            Try
                Dim Datos As New EVNOBEX.poa_telrelin
                Dim Adaptador As New EVNOBEX.poa_telrelinTableAdapters.Cat_RegionesTableAdapter
                Adaptador.Connection = Conexion
                Adaptador.Fill(Datos.Cat_Regiones)
                Dim Fila As DataRow = Datos.Tables("Cat_Regiones").Select("Num_Region = '" & Num_Region & "'")(0)
                Fila("Region") = "REGION CAMBIADA"

                Dim Manejador As New EVNOBEX.poa_telrelinTableAdapters.TableAdapterManager
                Manejador.Cat_RegionesTableAdapter = Adaptador
                Assert.Equal(1, Manejador.UpdateAll(Datos))

                Assert.False(Datos.HasChanges)
                Assert.Equal("REGION CAMBIADA", Ejecutar(Conexion, "SELECT Region FROM Cat_Regiones WHERE Num_Region = @Num_Region", Num_Region))
            Finally
                Ejecutar(Conexion, "DELETE FROM Cat_Regiones WHERE Num_Region = @Num_Region", Num_Region)
            End Try
        End Using
    End Sub
End Class
