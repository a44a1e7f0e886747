' Typed dataset poa_telrelin: a table filled through its TableAdapter from the database stand-in,
' one row changed and written back with TableAdapterManager.UpdateAll, and the change read back.
Public Class DatasetTests

    Private Shared Function Ejecutar(ByVal Conexion As SqlClient.SqlConnection, ByVal Sql As String, ByVal Num_Region As String) As Object
        Using Comando As New SqlClient.SqlCommand(Sql, Conexion)
            Comando.Parameters.AddWithValue("@Num_Region", Num_Region)
            Return Comando.ExecuteScalar()
        End Using
    End Function

    <Fact>
    Public Sub Region_Changed_In_The_Dataset_Is_Written_Back_By_UpdateAll()
        ' The key is "Z" plus the last four digits of the tick count; a count ending in 0427 gives
        ' "Z0427".
        Dim Num_Region As String = "Z" & (DateTime.Now.Ticks Mod 10000L).ToString("0000")
        Using Conexion As SqlClient.SqlConnection = BaseDatos.Abrir()
            Ejecutar(Conexion, "INSERT INTO Cat_Regiones (Num_Region, Region, Modifico) VALUES (@Num_Region, 'REGION DE PRUEBA', 'PRU')", Num_Region)
            Try
                Dim Datos As New EVNOBEX.poa_telrelin
                Dim Adaptador As New EVNOBEX.poa_telrelinTableAdapters.Cat_RegionesTableAdapter
                ' The adapter shares the helper's open connection, so the row inserted above is
                ' visible to Fill.
                Adaptador.Connection = Conexion
                Adaptador.Fill(Datos.Cat_Regiones)
                Dim Fila As DataRow = Datos.Tables("Cat_Regiones").Select("Num_Region = '" & Num_Region & "'")(0)
                Fila("Region") = "REGION CAMBIADA"

                Dim Manejador As New EVNOBEX.poa_telrelinTableAdapters.TableAdapterManager
                Manejador.Cat_RegionesTableAdapter = Adaptador
                ' UpdateAll returns the number of rows written: one, the row whose Region changed.
                Assert.Equal(1, Manejador.UpdateAll(Datos))

                ' HasChanges is false because the written changes were accepted in the dataset.
                Assert.False(Datos.HasChanges)
                Assert.Equal("REGION CAMBIADA", Ejecutar(Conexion, "SELECT Region FROM Cat_Regiones WHERE Num_Region = @Num_Region", Num_Region))
            Finally
                Ejecutar(Conexion, "DELETE FROM Cat_Regiones WHERE Num_Region = @Num_Region", Num_Region)
            End Try
        End Using
    End Sub
End Class
